''' <summary>
''' Checks what the main window shows and how it moves between views: the date, clock and
''' chosen-time labels filled on load, the day suffix, the seconds-left status label and its colour,
''' the tutorial dialog, the exit confirmation, and hiding to the tray on minimise with restore from
''' either tray icon.
''' </summary>
Public Class MainWindowTests

    Public Sub New()
        Scratch()
    End Sub

    <Fact>
    Public Sub Load_ShowsMonthDaySuffixClockDateAndChosenTime()
        Run(Sub(form)
                ' The month name is compared in en-US, so the label is expected in English
                ' whatever the machine's culture.
                Assert.Equal(New Globalization.CultureInfo("en-US").DateTimeFormat.GetMonthName(Today.Month), form.Label10.Text)
                Dim suffix = "th"
                ' Days 1, 21 and 31 take "st", 2 and 22 "nd", 3 and 23 "rd"; all others, 11 to 13
                ' among them, take "th".
                Select Case Today.Day
                    Case 1, 21, 31 : suffix = "st"
                    Case 2, 22 : suffix = "nd"
                    Case 3, 23 : suffix = "rd"
                End Select
                Assert.Equal(suffix, form.Label7.Text)
                ' Parses the clock label and allows up to 2 seconds of drift from the current time
                ' of day.
                Assert.InRange(Math.Abs((CDate(form.Label1.Text) - TimeOfDay).TotalSeconds), 0, 2)
                Assert.Equal(Today, CDate(form.Label9.Text))
                form.nudHour.Value = 14 : form.nudMin.Value = 5 : form.nudSec.Value = 7
                Pump(100)
                ' 14:05:07 must read "2:05:07 pm": twelve-hour clock, lowercase suffix, minutes
                ' and seconds padded to two digits, hour not.
                Assert.Equal("2:05:07 pm", form.Label15.Text)
                form.nudHour.Value = 9 : form.nudMin.Value = 30 : form.nudSec.Value = 45
                Pump(100)
                Assert.Equal("9:30:45 am", form.Label15.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub DaySuffix_FollowsEnglishOrdinals()
        Run(Sub(form)
                ' Widening the field to 1 to 31 lets every listed day be set whatever the current
                ' month's length.
                form.nudDay.Minimum = 1
                form.nudDay.Maximum = 31
                For Each day In {"1st", "2nd", "3rd", "4th", "11th", "12th", "13th", "20th", "21st", "22nd", "23rd", "24th", "30th", "31st"}
                    ' Val reads only the leading digits, so "21st" gives 21.
                    form.nudDay.Value = Val(day)
                    Assert.Equal(day, form.nudDay.Value & form.Label7.Text)
                Next
            End Sub)
    End Sub

    <Fact>
    Public Sub Target_EachFieldMovesTheCountdownByItsSeconds_AndThePastIsRed()
        Run(Sub(form)
                ' Weights are the seconds in one unit of each field, so one step of nudHour should
                ' move the seconds left by 3600.
                Dim fields = {form.nudSec, form.nudMin, form.nudHour, form.nudDay}
                Dim weights = {1, 60, 3600, 86400}
                For i = 0 To 3
                    Dim field = fields(i)
                    ' Steps up unless the field is already at its maximum, then down.
                    Dim stepBy = If(field.Value < field.Maximum, 1, -1)
                    If field.Value + stepBy < field.Minimum Then Continue For 'the last day of the month can't move
                    ' Val of a label such as "125 secs" gives 125.
                    Dim before = Val(form.ToolStripStatusLabel2.Text)
                    field.Value += stepBy
                    Pump(50)
                    ' One second less is allowed, since the clock may tick between the two
                    ' readings.
                    Assert.InRange(Val(form.ToolStripStatusLabel2.Text) - before, stepBy * weights(i) - 1, stepBy * weights(i))
                    Assert.EndsWith(" secs", form.ToolStripStatusLabel2.Text)
                Next
                Target(form, Date.Now.AddSeconds(-30))
                ' A target 30 seconds in the past turns the label red; one in the future turns it
                ' back to black.
                Assert.Equal(Color.Red, form.ToolStripStatusLabel2.ForeColor)
                Target(form, Date.Now.AddSeconds(30))
                Assert.Equal(Color.Black, form.ToolStripStatusLabel2.ForeColor)
            End Sub)
    End Sub

    <Fact>
    Public Sub ProgramHelp_OpensTheTutorial_AndOkClosesIt()
        Run(Sub(form)
                form.ProgramHelpToolStripMenuItem.PerformClick()
                Pump(200)
                ' Single fails unless exactly one tutorial is open.
                Dim tutorial = Application.OpenForms.OfType(Of Dialog1)().Single()
                Assert.True(tutorial.Visible)
                Assert.Contains("Confirm", tutorial.Label1.Text)
                tutorial.OK_Button.PerformClick()
                Pump(200)
                Assert.Empty(Application.OpenForms.OfType(Of Dialog1)())
            End Sub)
    End Sub

    <Fact>
    Public Sub Exit_AnsweredNo_KeepsTheWindow()
        Run(Sub(form)
                Assert.Equal("Confirm Exiting", Answer(DialogResult.No, AddressOf form.Button1.PerformClick))
                Pump(100)
                Assert.True(form.Visible)
            End Sub)
    End Sub

    <Fact>
    Public Sub Minimise_HidesToTheTray_AndADoubleClickOnEitherIconRestores()
        Run(Sub(form)
                form.WindowState = FormWindowState.Minimized 'as the title bar's button asks the window manager
                ' Allows the Resize handling time to hide the window and show icon1.
                Pump(1000)
                Assert.False(form.Visible)
                Assert.True(form.icon1.Visible)
                DoubleClick(form.icon1)
                Restored(form)
                form.WindowState = FormWindowState.Minimized
                Pump(1000)
                form.icon1.Visible = False 'the last minute's blink left icon2 showing
                form.icon2.Visible = True
                DoubleClick(form.icon2)
                Restored(form)
            End Sub)
    End Sub

    Private Sub Restored(ByVal form As Form1)
        Assert.True(form.Visible)
        Assert.Equal(FormWindowState.Normal, form.WindowState)
        ' After a restore neither tray icon may stay visible.
        Assert.False(form.icon1.Visible Or form.icon2.Visible)
    End Sub

    Private Sub DoubleClick(ByVal icon As NotifyIcon)
        ' NotifyIcon has no public way to raise a double click, so reflection calls its protected
        ' OnMouseDoubleClick with a left-button, two-click event.
        icon.GetType().GetMethod("OnMouseDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(icon, {New MouseEventArgs(MouseButtons.Left, 2, 0, 0, 0)})
        Pump(1000)
    End Sub
End Class
