''' <summary>
''' On load, the browser opens the fixed address placed in the text box, and the form moves to the
''' primary screen's bottom-right corner.
''' </summary>
Public Class Form8

    Private Sub Form8_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        TextBox1.Text = "https://attendance.example/finger/finger_klinik/send_data.php"
        WebBrowser1.Navigate(TextBox1.Text)

        Me.Top = Screen.PrimaryScreen.Bounds.Height - Me.Height
        Me.Left = Screen.PrimaryScreen.Bounds.Width - Me.Width
    End Sub
End Class
