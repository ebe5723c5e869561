''' <summary>
''' Holds the default English captions and the main window of a time-recording app. On load the
''' window fills its date and time labels, then calls ReadFromIni when the INI file exists or
''' applies the UiText defaults otherwise, and then runs the license check. A timer keeps the date
''' and time labels current. The start and end buttons pass their own caption plus the shown date
''' and time to SaveValues2xls and confirm with a message. The other button and the menu items open
''' modal dialogs.
''' </summary>
Public Class UiText
    Public Const t_button1 As String = "Input Data"
    Public Const t_button2 As String = "Daily Start"
    Public Const t_button3 As String = "Daily End"
    Public Const t_label1 As String = "User"
    Public Const t_label2 As String = "Location"
    Public Const t_label3 As String = "Miles"
    Public Const t_label4 As String = "Metering"
    Public Const t_labelzeitgespeichert As String = "Timestamp Saved!"
End Class
Public Class Form1
    Inherits System.Windows.Forms.Form
    ' Name der Dateien
    Public Shared DemoVersion As Boolean = False
    Public Shared DateiName As String = "ReptimeData.xls"
    Public Shared FileIniDatei As String = "/temp/ReptimeData.ini"

    Public Shared vbESC As Char = Chr(Keys.Escape)
    Public Shared FileSerialNo As String = "/windows/AesProgC923"
    Public Shared FileSerialNoDigits As String = "C9"
    Public Shared GB_User As String = "HC"

    ''' <summary>
    ''' These are Shared, so the whole process has one set of field captions. Form1_Load sets them
    ''' from UiText only when no INI file exists; otherwise their values depend on ReadFromIni.
    ''' </summary>
    Public Shared LabelInput1 As String
    Public Shared LabelInput2 As String
    Public Shared LabelInput3 As String
    Public Shared LabelInput4 As String
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        UpdateTime(LabelDate, LabelTime)
        If (System.IO.File.Exists(FileIniDatei)) Then
            ReadFromIni()
        Else
            Button1.Text = UiText.t_button1
            Button2.Text = UiText.t_button2
            Button3.Text = UiText.t_button3
            LabelInput1 = UiText.t_label1
            LabelInput2 = UiText.t_label2
            LabelInput3 = UiText.t_label3
            LabelInput4 = UiText.t_label4
        End If
        Dim objLicense As New Module1.License
        ' The license check runs after the captions are set, so a failed check keeps those
        ' captions and only adds the demo flag and the visible demo label.
        If (objLicense.CompleteCheckLicense() = False) Then
            DemoVersion = True
            LabelDemo.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' The labels are refreshed on every tick, so Button2 and Button3 save the date and time
    ''' currently on screen, accurate only to the timer interval.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        UpdateTime(LabelDate, LabelTime)
    End Sub
    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim frm_Input As New Form2_Data
        ' ShowDialog blocks until the data form closes, so no other main-window action can run in
        ' the meantime.
        frm_Input.ShowDialog()
    End Sub
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        ' The button caption becomes the record's type text, so a caption read from the INI file
        ' changes what is saved. The last four fields stay empty for this marker.
        SaveValues2xls(Button2.Text, LabelDate.Text, LabelTime.Text, "", "", "", "")
        MessageBox.Show(Button2.Text + " OK! " +
                        UiText.t_labelzeitgespeichert)
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

        ' This works the same way as Button2, but uses the end-of-day caption.
        SaveValues2xls(Button3.Text, LabelDate.Text, LabelTime.Text, "", "", "", "")
        MessageBox.Show(Button3.Text + " OK! " +
                         UiText.t_labelzeitgespeichert)
    End Sub

    Private Sub MenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem1.Click
        Dim Setup As New Form3Setup
        Setup.ShowDialog()
    End Sub

    Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2.Click
        Dim frmSerial As New Form3Serial
        frmSerial.ShowDialog()
    End Sub

    Private Sub MenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem3.Click
        MessageBox.Show("Reptime Basis Win CE. (c) Sample Soft www.samplesoft.example",
                        "Info",
                        MessageBoxButtons.OK,
                        MessageBoxIcon.Information,
                        MessageBoxDefaultButton.Button1)
    End Sub

End Class
