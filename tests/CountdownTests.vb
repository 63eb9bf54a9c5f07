''' <summary>
''' Checks the countdown that Button2 starts, driving the target fields through Target and the
''' message loop through Pump. A target too close is refused with an "Error" box, a valid one ends
''' in one call of the shutdown program found first on PATH, Button6 aborts it, and the last minute
''' swaps the two tray icons. Each check reads what was called from shutdown.log in the scratch
''' directory.
''' </summary>
Public Class CountdownTests

    ''' <summary>
    ''' xUnit builds a new instance for each test, so every test gets its own empty working
    ''' directory and shutdown.log starts absent.
    ''' </summary>
    Public Sub New()
        Scratch()
    End Sub

    <Fact>
    Public Sub Confirm_FiveSecondsOrLessAway_ShowsTheErrorAndStartsNoCountdown()
        ' A target four seconds ahead must be refused: Answer clicks Confirm, replies OK to the
        ' box it raises, and returns its caption, and Timer2 must stay off.
        Run(Sub(form)
                Target(form, Date.Now.AddSeconds(4))
                Assert.Equal("Error", Answer(DialogResult.OK, AddressOf form.Button2.PerformClick))
                Assert.False(form.Timer2.Enabled)
            End Sub)
    End Sub

    <Fact>
    Public Sub Confirm_EndsInOneCallOfShutdownForTheChosenAction()
        ' Each row gives the radio button, the force box and the expected arguments; force adds a
        ' leading "-f", and log off passes "-l" alone.
        Expect(Function(form) form.rdoShutdown, False, "-s", "-t", "1", "-c", "Scheduled Shutdown in progress by SUPREME SHUTDOWN SCHEDULER")
        Expect(Function(form) form.rdoShutdown, True, "-f", "-s", "-t", "1", "-c", "Scheduled Shutdown in progress by SUPREME SHUTDOWN SCHEDULER")
        Expect(Function(form) form.rdoLogOff, False, "-l")
        Expect(Function(form) form.rdoRestart, False, "-r", "-t", "1", "-c", "Scheduled Restart in progress by SUPREME SHUTDOWN SCHEDULER")
        Expect(Function(form) form.rdoRestart, True, "-f", "-r", "-t", "1", "-c", "Scheduled Restart in progress by SUPREME SHUTDOWN SCHEDULER")
    End Sub

    Private Sub Expect(ByVal action As Func(Of Form1, RadioButton), ByVal force As Boolean, ByVal ParamArray arguments As String())
        ' All five Expect calls share the one working directory made by the constructor, so the
        ' previous call's log is removed first.
        IO.File.Delete("shutdown.log")
        Run(Sub(form)
                action(form).Checked = True
                form.chkforce.Checked = force
                Target(form, Date.Now.AddSeconds(7))
                form.Button2.PerformClick()
                ' Waits up to 9 seconds for the first logged line, then 1.5 seconds more, so a
                ' second call would appear as an extra line and fail the single-element
                ' comparison.
                Pump(9000, Function() Logged("shutdown").Length > 0)
                Pump(1500)
                Assert.Equal({String.Join(vbTab, arguments)}, Logged("shutdown"))
            End Sub)
    End Sub

    <Fact>
    Public Sub Abort_DuringTheCountdown_CallsNothing()
        Run(Sub(form)
                Target(form, Date.Now.AddSeconds(7))
                form.Button2.PerformClick()
                Pump(1000)
                ' Aborts one second in, well before the seven-second target; the 8 seconds pumped
                ' after it pass that target, so any late call would be logged.
                form.Button6.PerformClick()
                Pump(8000)
                Assert.Empty(Logged("shutdown"))
            End Sub)
    End Sub

    <Fact>
    Public Sub LastMinute_Icon1AndIcon2TakeTurnsWithTheTip()
        Run(Sub(form)
                Target(form, Date.Now.AddSeconds(70))
                form.Button2.PerformClick()
                Pump(1500)
                ' With 70 seconds left the countdown is not yet in its last minute, so Timer3
                ' stays off.
                Assert.False(form.Timer3.Enabled)
                form.Button6.PerformClick()
                Target(form, Date.Now.AddSeconds(30))
                form.Button2.PerformClick()
                Dim turns As New List(Of String)
                ' Records each change in the visible pair as "icon1 icon2"; done always returns
                ' False, so the full 5 seconds run and at least one swap from icon2 to icon1 must
                ' appear.
                Pump(5000, Function()
                               Dim showing = form.icon1.Visible & " " & form.icon2.Visible
                               If turns.Count = 0 OrElse turns.Last() <> showing Then turns.Add(showing)
                               Return False
                           End Function)
                Assert.True(form.Timer3.Enabled)
                Assert.Contains("False True>True False", String.Join(">", turns))
                Assert.Equal("Scheduled Shutdown within 60 seconds", form.icon1.Text)
                Assert.Equal("Scheduled Shutdown within 60 seconds", form.icon2.Text)
                form.Button6.PerformClick()
            End Sub)
    End Sub
End Class
