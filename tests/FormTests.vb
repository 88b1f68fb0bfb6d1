' Drives the program's own forms, through the default instances Form1 uses. Needs a display.
Public Class FormTests
    Implements IDisposable

    ''' <summary>
    ''' Base address; each expected form address is this plus the path listed in its test.
    ''' </summary>
    Private Const Site As String = "https://attendance.example/"
    ''' <summary>
    ''' These are the same default instances Form1 uses, so forms shown here are the ones its
    ''' buttons and timer show and close.
    ''' </summary>
    Private ReadOnly Forms As WindowsApplication1.My.MyProject.MyForms = WindowsApplication1.My.MyProject.Forms

    ' The names of the open forms, in order.
    Private Function OpenFormNames() As String
        ' Sorting by name makes the result independent of opening order, e.g. Form1 and Form3 open
        ' gives "Form1 Form3".
        Return String.Join(" ", From form In Application.OpenForms.Cast(Of Form)() Order By form.Name Select form.Name)
    End Function

    Private Function Address(name As String) As String
        ' Each form writes its address into TextBox1 on load, so this reads what was navigated to;
        ' it fails if the named form is not open.
        Return Application.OpenForms(name).Controls("TextBox1").Text
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        ' ToList copies the collection first, because each Close removes a form from OpenForms
        ' during the loop.
        For Each form In Application.OpenForms.Cast(Of Form)().ToList()
            form.Close()
        Next
    End Sub

    <Fact>
    Public Sub Form1StandsBottomRightAndShowsTheClock()
        Forms.Form1.Show()
        ' Form1 must place itself so its right and bottom edges meet the primary screen's edges.
        Assert.Equal(Screen.PrimaryScreen.Bounds.Width - Forms.Form1.Width, Forms.Form1.Left)
        Assert.Equal(Screen.PrimaryScreen.Bounds.Height - Forms.Form1.Height, Forms.Form1.Top)
        ' Pumps messages for roughly half a second so Form1's timer has a chance to update Label1
        ' before the check.
        For i = 1 To 50
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Next
        Assert.Matches("^\d{1,2}:\d\d:\d\d$", Forms.Form1.Label1.Text)
    End Sub

    <Fact>
    Public Sub EachStepButtonShowsItsFormAndClosesTheOtherThree()
        Forms.Form1.Show()
        Dim cases = {(Forms.Form1.Button1, "Form2", "finger/finger_ho/get_data.php"),
                     (Forms.Form1.Button2, "Form3", "finger/finger_ho/send_data.php"),
                     (Forms.Form1.Button3, "Form4", "finger/finger_ho/hitung.php"),
                     (Forms.Form1.Button4, "Form5", "finger/finger_klinik/hitung.php")}
        For Each c In cases
            ' All four step forms are opened before each click, so the assertion shows the click
            ' closed the other three.
            Forms.Form2.Show() : Forms.Form3.Show() : Forms.Form4.Show() : Forms.Form5.Show()
            c.Item1.PerformClick()
            Assert.Equal("Form1 " & c.Item2, OpenFormNames())
            Assert.Equal(Site & c.Item3, Address(c.Item2))
        Next
    End Sub

    <Fact>
    Public Sub GetPaketShowsForm6AndSendPaketSwapsItForForm7()
        Forms.Form1.Show()
        Forms.Form1.Button5.PerformClick()
        Assert.Equal("Form1 Form6", OpenFormNames())
        Assert.Equal(Site & "paket/get_paket.php", Address("Form6"))
        Forms.Form1.Button6.PerformClick()
        Assert.Equal("Form1 Form7", OpenFormNames())
        Assert.Equal(Site & "paket/send_paket.php", Address("Form7"))
    End Sub

    ' Moves the clock through libfaketime's file and fires Form1's own Timer1 tick at each time.
    <Fact>
    Public Sub TheTimerRunsTheAttendanceAndPaketSchedules()
        Dim clock = Environment.GetEnvironmentVariable("FAKETIME_TIMESTAMP_FILE")
        ' OnTick is not public on Timer, so reflection is used to raise Tick at once instead of
        ' waiting for the interval.
        Dim tick = GetType(Timer).GetMethod("OnTick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        Forms.Form1.Show()
        Try
            For Each s In {"10:00:00 Form2", "10:00:01 Form2", "10:15:00 Form3", "10:35:00 Form4", "10:50:00 Form5",
                           "11:10:00 Form8", "11:25:00", "11:27:00 Form6", "11:42:00 Form7", "11:57:00"}
                Dim time = s.Split(" "c)(0)
                ' Writing this file sets the time that libfaketime reports to the process, so the
                ' next tick reads it.
                IO.File.WriteAllText(clock, "2026-12-16 " & time)
                tick.Invoke(Forms.Form1.Timer1, {EventArgs.Empty})
                Assert.Equal(time, Forms.Form1.Label1.Text)
                ' Mid(s, 10) takes what follows the time; for "11:25:00" it is empty, so only
                ' "Form1" is expected open.
                Assert.Equal(("Form1 " & Mid(s, 10)).Trim(), OpenFormNames())
                If time = "11:10:00" Then Assert.Equal(Site & "finger/finger_klinik/send_data.php", Address("Form8"))
            Next
        Finally
            ' "+0" gives libfaketime no offset, so later tests see the real clock even if an
            ' assertion failed.
            IO.File.WriteAllText(clock, "+0")
        End Try
    End Sub
End Class
