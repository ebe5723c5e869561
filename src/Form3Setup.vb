Public Class Form3Setup

    Private Sub Form3Setup_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        '------------------------------------------------------
        '--- Shows the current captions, labels and user
        TextBox1.Text = Form1.Button1.Text
        TextBox2.Text = Form1.Button2.Text
        TextBox3.Text = Form1.Button3.Text
        TextBox4.Text = Form1.LabelInput1
        TextBox5.Text = Form1.LabelInput2
        TextBox6.Text = Form1.LabelInput3
        TextBox7.Text = Form1.LabelInput4
        TextBox8.Text = Form1.GB_User
    End Sub

    Private Sub ButtonExit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonExit.Click
        Me.Close()
    End Sub

    Private Sub ButtonFunction1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonFunction1.Click
        ' Writes the ini file anew, one "Key: value" line a key, as ReadFromIni reads them.
        Dim myFileOutput As IO.StreamWriter
        Try
            myFileOutput = New IO.StreamWriter(Form1.FileIniDatei)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            Return
        End Try

        myFileOutput.WriteLine("Button1: " & TextBox1.Text)
        myFileOutput.WriteLine("Button2: " & TextBox2.Text)
        myFileOutput.WriteLine("Button3: " & TextBox3.Text)
        myFileOutput.WriteLine("Label1: " & TextBox4.Text)
        myFileOutput.WriteLine("Label2: " & TextBox5.Text)
        myFileOutput.WriteLine("Label3: " & TextBox6.Text)
        myFileOutput.WriteLine("Label4: " & TextBox7.Text)
        myFileOutput.WriteLine("User: " & TextBox8.Text)
        myFileOutput.Close()

        ' The main window and the input form take the new texts at once.
        ReadFromIni()
        Me.Close()
    End Sub
End Class
