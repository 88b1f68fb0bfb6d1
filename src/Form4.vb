''' <summary>
''' When loaded, writes a fixed address into the text box, browses there, then places the form flush
''' against the primary screen's bottom and right edges.
''' </summary>
Public Class Form4

    Private Sub Form4_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        TextBox1.Text = "https://attendance.example/finger/finger_ho/hitung.php"
        WebBrowser1.Navigate(TextBox1.Text)

        Me.Top = Screen.PrimaryScreen.Bounds.Height - Me.Height
        Me.Left = Screen.PrimaryScreen.Bounds.Width - Me.Width
    End Sub
End Class
