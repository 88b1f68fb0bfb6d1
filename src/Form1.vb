''' <summary>
''' Runs a timed sequence of forms: each timer tick writes the clock to Label1, and when that text
''' equals a scheduled time, it closes the previous step's form and shows the next. Four daily runs
''' step through Form2, Form3, Form4, Form5 and Form8, then close Form8, and one more run steps from
''' Form6 to Form7. The buttons switch the same forms by hand.
''' </summary>
Public Class Form1
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' The "H" pattern drops the hour's leading zero, so "10:00:00" matches at ten o'clock.
        ' Each check below needs a tick during that exact second, and a second with no tick skips
        ' its step.
        Label1.Text = Format(Now, "H:mm:ss")
        ' All scheduled times are distinct, so at most one branch across these If blocks fires per
        ' tick.
        If Label1.Text = "21:25:00" Then
            Form2.Show()
        ElseIf Label1.Text = "21:45:00" Then
            Form2.Close()
            Form3.Show()
        ElseIf Label1.Text = "22:15:00" Then
            Form3.Close()
            Form4.Show()
        ElseIf Label1.Text = "22:30:00" Then
            Form4.Close()
            Form5.Show()
        ElseIf Label1.Text = "22:43:00" Then
            Form5.Close()
            Form8.Show()
        ElseIf Label1.Text = "22:59:00" Then
            Form8.Close()
        End If
        ' The 10:00 run ends at 11:25, and the Form6 run fills 11:27 to 11:57, before the 12:00
        ' run begins.
        If Label1.Text = "10:00:00" Then
            Form2.Show()
        ElseIf Label1.Text = "10:15:00" Then
            Form2.Close()
            Form3.Show()
        ElseIf Label1.Text = "10:35:00" Then
            Form3.Close()
            Form4.Show()
        ElseIf Label1.Text = "10:50:00" Then
            Form4.Close()
            Form5.Show()
        ElseIf Label1.Text = "11:10:00" Then
            Form5.Close()
            Form8.Show()
        ElseIf Label1.Text = "11:25:00" Then
            Form8.Close()
        End If
        If Label1.Text = "12:00:00" Then
            Form2.Show()
        ElseIf Label1.Text = "12:15:00" Then
            Form2.Close()
            Form3.Show()
        ElseIf Label1.Text = "12:35:00" Then
            Form3.Close()
            Form4.Show()
        ElseIf Label1.Text = "12:50:00" Then
            Form4.Close()
            Form5.Show()
        ElseIf Label1.Text = "13:10:00" Then
            Form5.Close()
            Form8.Show()
        ElseIf Label1.Text = "13:25:00" Then
            Form8.Close()
        End If
        If Label1.Text = "15:00:00" Then
            Form2.Show()
        ElseIf Label1.Text = "15:15:00" Then
            Form2.Close()
            Form3.Show()
        ElseIf Label1.Text = "15:35:00" Then
            Form3.Close()
            Form4.Show()
        ElseIf Label1.Text = "15:50:00" Then
            Form4.Close()
            Form5.Show()
        ElseIf Label1.Text = "16:10:00" Then
            Form5.Close()
            Form8.Show()
        ElseIf Label1.Text = "16:25:00" Then
            Form8.Close()
        End If
        If Label1.Text = "11:27:00" Then
            Form6.Show()
        ElseIf Label1.Text = "11:42:00" Then
            Form6.Close()
            Form7.Show()
        ElseIf Label1.Text = "11:57:00" Then
            Form7.Close()
        End If
    End Sub

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Uses the full screen bounds, not the working area, to sit flush with the bottom-right
        ' corner.
        Me.Top = Screen.PrimaryScreen.Bounds.Height - Me.Height
        Me.Left = Screen.PrimaryScreen.Bounds.Width - Me.Width
        ' The timer starts only after the form has been positioned.
        Timer1.Start()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Each of Button1 to Button4 shows one of Form2 to Form5 and closes the other three. Form8
        ' is left as it is.
        Form2.Show()
        Form3.Close()
        Form4.Close()
        Form5.Close()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Form3.Show()
        Form2.Close()
        Form4.Close()
        Form5.Close()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Form2.Close()
        Form3.Close()
        Form4.Show()
        Form5.Close()
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Form2.Close()
        Form3.Close()
        Form4.Close()
        Form5.Show()
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        Form6.Show()

    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        Form6.Close()
        Form7.Show()
    End Sub
End Class
