' A data-entry form that takes its title, four captions and a starting user value from Form1, and
' keeps date and time labels updated on a timer. Enter moves focus forward through the four text
' boxes and the vbESC key moves it back. Enter in the last box, or Button1, passes Form1's button
' caption, the shown date and time and the four box values to SaveValues2xls, then clears boxes 2
' to 4 for the next record.
Option Explicit On

Public Class Form2_Data

    Private Sub Form2_Data_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The title reuses Form1.Button1's caption, which is also the first argument of every
        ' save.
        Me.Text = Form1.Button1.Text
        ' Fills the labels at once so they aren't blank until the first tick; saves record these
        ' label texts rather than reading the clock again.
        UpdateTime(LabelDate, LabelTime)
        Label1.Text = Form1.LabelInput1
        Label2.Text = Form1.LabelInput2
        Label3.Text = Form1.LabelInput3
        Label4.Text = Form1.LabelInput4
        If Form1.DemoVersion Then
            LabelDemo.Visible = True
        End If
        TextBox1.Text = Form1.GB_User
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        UpdateTime(LabelDate, LabelTime)
    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        SaveValues2xls(Form1.Button1.Text, LabelDate.Text, LabelTime.Text, TextBox1.Text, TextBox2.Text, TextBox3.Text, TextBox4.Text)
        ' Only boxes 2 to 4 are cleared, so the TextBox1 value carries over to the next record.
        TextBox2.Text = ""
        TextBox3.Text = ""
        TextBox4.Text = ""
        TextBox2.Focus()
    End Sub

    Private Sub TB_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.GotFocus, TextBox2.GotFocus, TextBox3.GotFocus, TextBox4.GotFocus
        CType(sender, TextBox).BackColor = Color.Yellow
    End Sub
    Private Sub TB_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.Validated, TextBox2.Validated, TextBox3.Validated, TextBox4.Validated
        ' The white is reset on Validated, so a box whose validation is cancelled keeps its yellow
        ' highlight.
        CType(sender, TextBox).BackColor = Color.White
    End Sub
    Private Sub TextBox1_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox1.KeyPress
        Select Case e.KeyChar
            Case Chr(Keys.Enter)
                TextBox2.Focus()
            Case Form1.vbESC
                ' vbESC in the first box closes the form, while in later boxes it only steps back
                ' one box.
                Me.Close()
        End Select
    End Sub
    Private Sub TextBox2_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox2.KeyPress

        Select Case e.KeyChar
            Case Chr(Keys.Enter)
                TextBox3.Focus()
            Case Form1.vbESC
                TextBox1.Focus()
        End Select
    End Sub
    Private Sub TextBox3_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox3.KeyPress
        Select Case e.KeyChar
            Case Chr(Keys.Enter)
                TextBox4.Focus()
            Case Form1.vbESC
                TextBox2.Focus()
        End Select
    End Sub
    Private Sub TextBox4_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox4.KeyPress
        Select Case e.KeyChar
            Case Chr(Keys.Enter)
                ' This is the same save-and-clear sequence as Button1_Click, so a change to one
                ' should be made to both.
                SaveValues2xls(Form1.Button1.Text, LabelDate.Text, LabelTime.Text, TextBox1.Text, TextBox2.Text, TextBox3.Text, TextBox4.Text)
                TextBox2.Text = ""
                TextBox3.Text = ""
                TextBox4.Text = ""
                TextBox2.Focus()
            Case Form1.vbESC
                TextBox3.Focus()
        End Select
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
End Class
