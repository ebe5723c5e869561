<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' Runs the forms under Xvfb in demo mode, with the data, ini and licence files in a temporary folder.
Public Class ReptimeTests
    Implements IDisposable

    ''' <summary>
    ''' A fresh random folder per test instance keeps each test's files apart, and Dispose removes
    ''' it.
    ''' </summary>
    Private ReadOnly TempDir As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())

    Public Sub New()
        Directory.CreateDirectory(TempDir)
        ' Form1's file paths are pointed into the temporary folder before any form opens, so the
        ' tests never read or write the real files.
        Form1.DateiName = Path.Combine(TempDir, "ReptimeData.xls")
        Form1.FileIniDatei = Path.Combine(TempDir, "ReptimeData.ini")
        Form1.FileSerialNo = Path.Combine(TempDir, "AesProgC923")
        ' Resetting to False lets the startup test show that the start itself switches to demo
        ' mode.
        Form1.DemoVersion = False
        ' Dropping the default instance makes the next access create a new Form1, so its Load runs
        ' again for each test.
        MyProject.Forms.Form1 = Nothing
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' The form is dropped before the folder is deleted, so no open window still refers to the
        ' deleted files.
        MyProject.Forms.Form1 = Nothing
        Directory.Delete(TempDir, True)
    End Sub

    ''' <summary>
    ''' Showing the default instance raises its Load, the step the startup tests check.
    ''' </summary>
    Private Function ShowMain() As Form1
        MyProject.Forms.Form1.Show()
        Return MyProject.Forms.Form1
    End Function

    <Fact>
    Public Sub StartWithoutIniShowsDefaultsAndDemo()
        ' No ini file exists here, so the captions and labels come from UiText and the demo label
        ' shows.
        Dim main = ShowMain()
        Assert.Equal({UiText.t_button1, UiText.t_button2, UiText.t_button3},
                     {main.Button1.Text, main.Button2.Text, main.Button3.Text})
        Assert.Equal(UiText.t_label4, Form1.LabelInput4)
        Assert.Equal(Date.Today.ToString("dd.MM.yyyy"), main.LabelDate.Text)
        Assert.True(main.LabelDemo.Visible)
        Assert.True(Form1.DemoVersion)
    End Sub

    <Fact>
    Public Sub StartWithIniReadsCaptionsLabelsAndUser()
        ' The value is everything after the first ": ", so "Go: now" keeps its colon; "Button3
        ' Stop" has no ": " and leaves Button3 showing "t_button3".
        File.WriteAllLines(Form1.FileIniDatei, {"Button1: Go: now", "Button3 Stop",
                                                "Label1: Name", "User: AB"})
        Dim main = ShowMain()
        Assert.Equal("Go: now", main.Button1.Text)
        Assert.Equal("t_button3", main.Button3.Text)
        Assert.Equal("Name", Form1.LabelInput1)
        Assert.Equal("AB", Form1.GB_User)
    End Sub

    <Fact>
    Public Sub DailyStartAndEndAppendDemoRows()
        Dim main = ShowMain()
        ' In demo mode each row is caption, date, time, empty, "Demo", empty, "00", so the "7"
        ' given for Daily End is not written.
        SaveValues2xls(main.Button2.Text, main.LabelDate.Text, main.LabelTime.Text, "", "", "", "")
        SaveValues2xls(main.Button3.Text, main.LabelDate.Text, main.LabelTime.Text, "", "", "", "7")
        Dim stamp = main.LabelDate.Text & vbTab & main.LabelTime.Text
        Assert.Equal({"Daily Start" & vbTab & stamp & vbTab & vbTab & "Demo" & vbTab & vbTab & "00",
                      "Daily End" & vbTab & stamp & vbTab & vbTab & "Demo" & vbTab & vbTab & "00"},
                     File.ReadAllLines(Form1.DateiName))
    End Sub

    <Fact>
    Public Sub InputDataSavesRowAndClearsFields()
        ShowMain()
        Dim input As New Form2_Data
        input.Show()
        Dim user = input.TextBox1.Text
        Assert.Equal(Form1.GB_User, user)
        input.TextBox2.Text = "P1"
        input.TextBox3.Text = "Note"
        ' The value 12 is not saved: the demo row holds "00", and the project is stored as
        ' "DemoP1".
        input.TextBox4.Text = "12"
        input.Button1.PerformClick()
        Assert.Equal({"Input Data", input.LabelDate.Text, input.LabelTime.Text, user, "DemoP1", "Note", "00"},
                     File.ReadAllLines(Form1.DateiName).Single().Split(CChar(vbTab)))
        ' After saving, only the user field keeps its text.
        Assert.Equal({user, "", "", ""}, {input.TextBox1.Text, input.TextBox2.Text, input.TextBox3.Text, input.TextBox4.Text})
        input.Close()
    End Sub

    <Fact>
    Public Sub SetupSaveWritesIniAndUpdatesCaptions()
        Dim main = ShowMain()
        Dim setup As New Form3Setup
        setup.Show()
        ' The setup form opens with the main window's current captions.
        Assert.Equal("Daily Start", setup.TextBox2.Text)
        setup.TextBox2.Text = "Begin"
        setup.TextBox4.Text = "Worker"
        setup.TextBox8.Text = "ZZ"
        setup.ButtonFunction1.PerformClick()
        ' Untouched fields are written back with their default texts.
        Assert.Equal({"Button1: Input Data", "Button2: Begin", "Button3: Daily End", "Label1: Worker",
                      "Label2: Location", "Label3: Miles", "Label4: Metering", "User: ZZ"},
                     File.ReadAllLines(Form1.FileIniDatei))
        Assert.Equal("Begin", main.Button2.Text)
        Assert.Equal("Worker", Form1.LabelInput1)
        Assert.Equal("ZZ", Form1.GB_User)
    End Sub

    <Fact>
    Public Sub CheckLicenseRejectsEachFault()
        Dim license As New Module1.License
        ' Each of these eight triples must be rejected.
        Assert.False(license.CheckLicense("C9AB1", "111112", "AB07CDEFG"))
        Assert.False(license.CheckLicense("C9AB", "11112", "AB07CDEFG"))
        Assert.False(license.CheckLicense("C9AB", "111112", "AB07CDEF"))
        Assert.False(license.CheckLicense("D9AB", "111112", "AB07CDEFG"))
        Assert.False(license.CheckLicense("C9AB", "11111X", "AB07CDEFG"))
        Assert.False(license.CheckLicense("C9AB", "000000", "AB00CDEFG"))
        Assert.False(license.CheckLicense("C9AB", "111111", "AB06CDEFG"))
        Assert.False(license.CheckLicense("C9AB", "111112", "AB14CDEFG"))
    End Sub

    <Fact>
    Public Sub LicenseFileRoundTripsAndStaysDemo()
        Dim license As New Module1.License
        ' With no licence file the full check fails.
        Assert.False(license.CompleteCheckLicense())
        license.WriteLicense("C9AB", "111111", "AB06CDEFG")
        Dim stored As New Module1.License
        Assert.True(stored.ReadLicense())
        Assert.Equal({"C9AB", "111111", "AB06CDEFG"}, {stored.LicensePrefix, stored.LicenseDigits, stored.LicenseChecksum})
        ' A stored licence that fails CheckLicense still leaves the program in demo mode.
        Assert.False(stored.CompleteCheckLicense())
        ' A file not in the layout WriteLicense produced must make ReadLicense fail.
        File.WriteAllText(Form1.FileSerialNo, "5ghz6C9AB5ghz6")
        Assert.False(stored.ReadLicense())
    End Sub
End Class
