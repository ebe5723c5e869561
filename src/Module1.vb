''' <summary>
''' Records timestamped entries, loads settings and handles a license file, all through shared state
''' on Form1. SaveValues2xls appends one tab-separated line per call to the file named by
''' Form1.DateiName. ReadFromIni copies "key:value" lines from the settings file into Form1's button
''' captions and text fields. In License, CompleteCheckLicense runs the full check: the license file
''' must exist, ReadLicense fills the three public fields, and CheckLicense validates them.
''' WriteLicense writes those fields in the fixed layout that ReadLicense's offsets expect.
''' </summary>
Module Module1


  ''' <summary>
  ''' The date is shown as dd.MM.yyyy and the time uses the system's TimeString format.
  ''' </summary>
  Public Sub UpdateTime(ByVal xDate As System.Windows.Forms.Label, ByVal xTime As System.Windows.Forms.Label)
    ' Zeigt akt. Zeit
    xDate.Text = Date.Now.Date.ToString("dd.MM.yyyy")
    xTime.Text = TimeString
  End Sub

  ''' <summary>
  ''' Each call appends exactly one line of seven tab-separated fields, with no header and no
  ''' escaping, so a value containing a tab or line break shifts the columns.
  ''' </summary>
  Public Sub SaveValues2xls(ByVal myId As String, ByVal myDate As String, ByVal mytime As String, _
                            ByVal myF1 As String, ByVal myF2 As String, ByVal myF3 As String, ByVal myF4 As String)

    ' Speichert die Daten in eine cvs-Datei 
    ' ======================================
    Dim myStreamoutput As IO.StreamWriter
    ' In demo mode the project gets a "Demo" prefix and the last field is forced to "00", whatever
    ' the caller passed.
    If Form1.DemoVersion Then
      myF2 = "Demo" & myF2
      myF4 = "00"
    End If
    Try
      ' If the open fails, the error is shown and nothing is written.
      myStreamoutput = New IO.StreamWriter(Form1.DateiName, True) 'Datei anhängen APPEND = TRUE
    Catch ex As Exception
      MessageBox.Show(ex.Message)
      Exit Sub
    End Try

    myStreamoutput.Write(myId & vbTab)      ' ID
    myStreamoutput.Write(myDate & vbTab)  ' Datum
    myStreamoutput.Write(mytime & vbTab)    ' Zeit
    myStreamoutput.Write(myF1 & vbTab)      ' Start/Stopp
    myStreamoutput.Write(myF2 & vbTab)      ' Projekt
    myStreamoutput.Write(myF3 & vbTab)      ' Kommentar
    myStreamoutput.WriteLine(myF4)           ' Identifier = rechnen
    myStreamoutput.Close()
  End Sub


  Public Sub ReadFromIni()
    ' Liest die Einsrellungen aus ini-Datei 
    ' ======================================

    Dim myFileName As String = Form1.FileIniDatei
    ' A missing or unreadable settings file leaves Form1's current values unchanged.
    If Not System.IO.File.Exists(myFileName) Then Exit Sub

    Dim myPos As Short
    Dim myKey As String
    Dim myText As String
    Dim myStoredText As String                 'Hold the text stored in the file.
    Dim myStreamInput As IO.StreamReader
    Try
      myStreamInput = New IO.StreamReader(myFileName)
    Catch ex As Exception
      Exit Sub
    End Try

    While myStreamInput.Peek() > -1
      myStoredText = myStreamInput.ReadLine()
      ' Only the first colon splits the line, so values may contain colons.
      myPos = CShort(myStoredText.IndexOf(":"))
      ' A line with no colon gives -1 and a line starting with a colon gives 0, so both are
      ' skipped, as are unknown keys.
      If myPos > 0 Then
        myKey = myStoredText.Substring(0, myPos)
        myText = myStoredText.Substring(myPos + 1)
        Select Case myKey
          Case "Button1" : Form1.Button1.Text = myText.Trim(" "c)
          Case "Button2" : Form1.Button2.Text = myText.Trim(" "c)
          Case "Button3" : Form1.Button3.Text = myText.Trim(" "c)
          Case "Label1" : Form1.LabelInput1 = myText.Trim(" "c)
          Case "Label2" : Form1.LabelInput2 = myText.Trim(" "c)
          Case "Label3" : Form1.LabelInput3 = myText.Trim(" "c)
          Case "Label4" : Form1.LabelInput4 = myText.Trim(" "c)
          Case "User" : Form1.GB_User = myText.Trim(" "c)
        End Select
      End If
    End While
    myStreamInput.Close()

  End Sub

  Public Class License

    Public LicensePrefix As String
    Public LicenseDigits As String
    Public LicenseChecksum As String

    ''' <summary>
    ''' The checks run in order and stop at the first failure: the file exists, it reads, then its
    ''' content validates.
    ''' </summary>
    Public Function CompleteCheckLicense() As Boolean
      If Not System.IO.File.Exists(Form1.FileSerialNo) Then
        Return False
      End If

      If Not ReadLicense() Then
        Return False
      End If

      If CheckLicense(LicensePrefix, LicenseDigits, LicenseChecksum) Then
        Return True
      End If

      Return False

    End Function


    Public Function CheckLicense(ByVal myV1 As String, ByVal myV2 As String, ByVal myV3 As String) As Boolean
      ' Licence-Daten werden geprüft
      ' ============================

      If myV1.Length <> 4 Then Return False
      If myV2.Length <> 6 Then Return False
      If myV3.Length <> 9 Then Return False

      Try

        Dim myCheck As Integer
        Dim mySUM As Integer
        Dim myDiv As Integer

        ' The first two characters of the prefix, uppercased, must equal Form1.FileSerialNoDigits.
        If myV1.ToUpper.Substring(0, 2) <> Form1.FileSerialNoDigits Then
          ' Konstante für Seriennummer
          Return False
        End If

        '  LicenseDigits ==> SUM 
        mySUM = 0
        For i As Integer = 0 To 5
          ' A non-digit character throws, and the Catch turns that into False.
          myCheck = System.Convert.ToInt32(Decimal.Parse(myV2.Substring(i, 1)))
          mySUM += myCheck
        Next

        If mySUM = 0 Then Return False

        ' Example: for digits "123456" the sum is 21, and 21 Mod 7 = 0, so the checksum characters
        ' at index 2 and 3 must be "21".
        myDiv = mySUM Mod 7
        If myDiv = 0 Then
          ' SUM LicenseDigits = LicenseChecksum
          myCheck = System.Convert.ToInt32(Decimal.Parse(myV3.Substring(2, 2)))
          If mySUM = myCheck Then Return True
        End If

      Catch ex As Exception
        Return False
      End Try

      Return False
    End Function

    Public Sub WriteLicense(ByVal myV1 As String, ByVal myV2 As String, ByVal myV3 As String)
      ' Lizenz in Datei schreiben 
      ' =========================

      Dim myFileOutput As IO.StreamWriter
      Try
        ' Without the append flag this overwrites any existing license file.
        myFileOutput = New IO.StreamWriter(Form1.FileSerialNo)
      Catch ex As Exception
        MessageBox.Show(ex.Message)
        Return
      End Try

      ' The 5-character separator comes before each field, so the prefix starts at 5, the digits
      ' at 14 (5+4+5) and the checksum at 25 (20+5), which matches ReadLicense.
      Dim mys As String = "5ghz6"
      myFileOutput.Write(mys)
      myFileOutput.Write(myV1)

      myFileOutput.Write(mys)
      myFileOutput.Write(myV2)

      myFileOutput.Write(mys)
      myFileOutput.WriteLine(myV3)

      myFileOutput.Close()

    End Sub

    Public Function ReadLicense() As Boolean
      ' Liest die Lizenz-File aus... 
      ' ============================

      Dim myFileInput As IO.StreamReader
      Try
        myFileInput = New IO.StreamReader(Form1.FileSerialNo, System.Text.Encoding.GetEncoding(1252))
      Catch ex As Exception
        MessageBox.Show(ex.Message, "ERROR")
        Return False
      End Try

      Try

        Dim myText As String

        ' Only the first line is read: an empty file returns False, and a line too short for the
        ' offsets throws and returns False.
        While myFileInput.Peek() > -1
          myText = myFileInput.ReadLine()
          LicensePrefix = myText.Substring(5, 4)
          LicenseDigits = myText.Substring(14, 6)
          LicenseChecksum = myText.Substring(25, 9)

          myFileInput.Close()
          Return True

        End While

      Catch ex As Exception
        myFileInput.Close()
        Return False
      End Try

      myFileInput.Close()
      Return False

    End Function


  End Class


End Module
