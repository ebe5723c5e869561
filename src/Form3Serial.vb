''' <summary>
''' Shows the stored license in three read-only fields if it passes the full check, or lets the user
''' enter three parts to check and save. On every close, it re-checks the license and sets Form1's
''' demo flag and label to match.
''' </summary>
Public Class Form3Serial

    Private Sub Form3Serial_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        '------------------------------------------------------
        '--- Here we look if the License is OK
        Dim LicenseCheck As New License

        ' A license that passes the complete check cannot be edited or re-submitted, because the
        ' fields are locked and the button is disabled.
        If LicenseCheck.CompleteCheckLicense = True Then

            TBS1.Text = LicenseCheck.LicensePrefix
            TBS2.Text = LicenseCheck.LicenseDigits
            TBS3.Text = LicenseCheck.LicenseChecksum

            TBS1.ReadOnly = True
            TBS2.ReadOnly = True
            TBS3.ReadOnly = True
            ButtonFunction1.Enabled = False
        End If

    End Sub

    Private Sub Form3Serial_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        '------------------------------------------------------
        '--- Here we look at the License
        Dim LicenseCheck As New License

        ' The license is re-read here rather than trusted from earlier, so a license saved by
        ' ButtonFunction1 in this session ends demo mode.
        If LicenseCheck.CompleteCheckLicense = False Then
            Form1.DemoVersion = True
        Else
            Form1.DemoVersion = False
        End If
        Form1.LabelDemo.Visible = Form1.DemoVersion

    End Sub

    Private Sub ButtonExit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonExit.Click
        Me.Close()
    End Sub

    Private Sub ButtonFunction1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonFunction1.Click

        Dim LicenseCheck As New License

        If LicenseCheck.CheckLicense(TBS1.Text, TBS2.Text, TBS3.Text) Then
            ' Only three parts that CheckLicense accepts are written; on failure nothing is
            ' stored.
            LicenseCheck.WriteLicense(TBS1.Text, TBS2.Text, TBS3.Text)
            MessageBox.Show("License OK!", "ProductID")
        Else
            MessageBox.Show("License ERROR!" & vbCrLf & "Software in Demo Mode", "ProductID")
        End If

        ' Closing in both outcomes triggers the Closing handler, which updates the demo flag.
        Me.Close()
    End Sub
End Class
