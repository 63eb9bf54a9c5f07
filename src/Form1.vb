''' <summary>
''' Main window. It holds the target day and time, counts down in seconds, runs shutdown.exe when
''' the count ends, and stores start-up choices as files on disk.
''' </summary>
Public Class Form1
    'Main Class
    '----------
    'When button1 is clicked, program exits
    'When button2 is clicked, program checks for to see the difference between current time and schedualed time. The program must be any number above 5 seconds, any less it will show an error message and reject the request
    'Main Class Ends

    Dim time As Integer 'Sets the amount of times required by Timer3 and it's process about icons
    Dim at As Integer 'Sets the amount of times for an action to be made to the current time variable in Timer2's action

    Dim blinks As Integer 'sets the time for Timer3's actions
    Dim min As Boolean 'sets the boolean value for the minamization process of the application Dialog1

    'Timer1's variables, they are used to check if a process has occured and convert it to seconds
    Dim nhour As Integer
    Dim nsec As Integer
    Dim nday As Integer
    Dim nmin As Integer
    Dim ntotal As Integer
    Dim shour As Integer
    Dim ssec As Integer
    Dim sday As Integer
    Dim smin As Integer
    Dim stotal As Integer
    Dim diff As Integer 'This variable is used to check the differences in time between the User Scheduled time and the current time

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        'Sets the label displaying the current month
        If Today.Month = 1 Then Label10.Text = "January"
        If Today.Month = 2 Then Label10.Text = "February"
        If Today.Month = 3 Then Label10.Text = "March"
        If Today.Month = 4 Then Label10.Text = "April"
        If Today.Month = 5 Then Label10.Text = "May"
        If Today.Month = 6 Then Label10.Text = "June"
        If Today.Month = 7 Then Label10.Text = "July"
        If Today.Month = 8 Then Label10.Text = "August"
        If Today.Month = 9 Then Label10.Text = "September"
        If Today.Month = 10 Then Label10.Text = "October"
        If Today.Month = 11 Then Label10.Text = "November"
        If Today.Month = 12 Then Label10.Text = "December"
        min = False
        Panel2.Visible = False

        'Checks to see if file minamize.txt exists, if does, it does not bring the program into focus as Form1 is hidden, else it will bring itsself into focus
        Select Case My.Computer.FileSystem.FileExists("C:\Program Files\ObroNo\Supreme Shutdown Scheduler v1.1\minamize.txt")
            ' The form is designed to open Minimized, so the Normal state below is what shows it
            ' when the marker file is absent.
            Case True
                Me.Hide() 'Hides Form1
            Case False
                Me.WindowState = FormWindowState.Normal 'Sets the form's window to be active
        End Select

        'Sets the Nud's values to that of the current time when that first step of the wizard is opened, loaded or reset.
        nudHour.Value = Hour(TimeOfDay)
        nudMin.Value = Minute(TimeOfDay)
        nudSec.Value = Second(TimeOfDay)

        'Sets the button colors
        Button1.BackColor = Color.LightBlue
        Button2.BackColor = Color.LightBlue
        Button6.BackColor = Color.LightBlue

        Panel1.Visible = False

        'Sets the values of which the user may select from 1 to the total days in the current month
        'The value of which the user selects will have nothing less then that of the current day either.

        nudDay.Maximum = DateTime.DaysInMonth(Date.Today.Year, Date.Today.Month)
        nudDay.Value = DateTime.Now.Day
        nudDay.Minimum = DateTime.Now.Day
        If nudDay.Value = 1 Then Label7.Text = "st"
        If nudDay.Value = 2 Then Label7.Text = "nd"
        If nudDay.Value = 3 Then Label7.Text = "rd"
        If nudDay.Value > 3 And nudDay.Value < 21 Then Label7.Text = "th"
        If nudDay.Value = 21 Then Label7.Text = "st"
        If nudDay.Value = 22 Then Label7.Text = "nd"
        If nudDay.Value = 23 Then Label7.Text = "rd"
        If nudDay.Value > 23 And nudDay.Value < 31 Then Label7.Text = "th"
        If nudDay.Value = 31 Then Label7.Text = "st"
    End Sub

    Private Sub icon1_MouseDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles icon1.MouseDoubleClick
        'Double clicking the icon brings the program into focus and hides the icon
        Me.Show()
        Me.WindowState = FormWindowState.Normal
        icon1.Visible = False
    End Sub

    Private Sub Form1_Resize(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Resize
        'When Form1 is minamized, a icon is visible and the program goes out of focus
        If Me.WindowState = FormWindowState.Minimized Then
            icon1.Visible = True
            ' Hiding the form drops its taskbar button, and the tray icon is then the way back.
            Me.Hide()
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        'Starts Timer2 if differene is more then 5 seconds else it will not start anything and display an error message
        If diff > 5 Then
            at = 0
            Timer2.Enabled = True
            time = diff
        Else
            MessageBox.Show("Time till shutdown must be more than 5 seconds", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
        ToolStripStatusLabel2.ForeColor = Color.Green
        ToolStripStatusLabel3.ForeColor = Color.Green
    End Sub

    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        'Checks the Time variable agains the time variable which adds 1 to itself every second, if at equals to time then a specificed process occurs as in shutdown, force shutdown etc.
        at = at + 1

        ' at passes time only once, so the action is launched on a single tick. Timer2 keeps
        ' running afterwards.
        If at = time Then
            ' The forced restart test must come before the plain restart test, which would
            ' otherwise catch both cases. Log off ignores the Force box. -t 1 gives a one-second
            ' delay and -c supplies the message Windows displays.
            If rdoShutdown.Checked = True And chkforce.Checked = False Then
                Process.Start("shutdown", " -s -t 1 -c ""Scheduled Shutdown in progress by SUPREME SHUTDOWN SCHEDULER"" ")
            ElseIf rdoShutdown.Checked = True And chkforce.Checked = True Then
                Process.Start("shutdown", " -f -s -t 1 -c ""Scheduled Shutdown in progress by SUPREME SHUTDOWN SCHEDULER""")
            ElseIf rdoLogOff.Checked = True Then
                Process.Start("shutdown", " -l")
            ElseIf rdoRestart.Checked = True And chkforce.Checked = True Then
                Process.Start("shutdown", " -f -r -t 1 -c ""Scheduled Restart in progress by SUPREME SHUTDOWN SCHEDULER""")
            ElseIf rdoRestart.Checked = True Then
                Process.Start("shutdown", " -r -t 1 -c ""Scheduled Restart in progress by SUPREME SHUTDOWN SCHEDULER""")
            End If
        End If

        ' Once fewer than 60 seconds remain, Timer3 is switched on and stays on. A countdown
        ' shorter than a minute blinks from the first tick.
        If time - at < 60 Then
            Timer3.Enabled = True
        End If
    End Sub

    Private Sub icon2_MouseDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles icon2.MouseDoubleClick
        'Double clicking the icon brings the program into focus and hides the icon
        Me.Show()
        Me.WindowState = FormWindowState.Normal
        icon2.Visible = False
    End Sub

    Private Sub Timer3_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer3.Tick
        'When Timer3 ticks, it will show icon 1 and icon 2 switches when it ticks
        blinks = blinks + 1
        ' Odd and even ticks of the one-second Timer3 swap which tray icon is visible, which makes
        ' the icon blink.
        If blinks Mod 2 = 0 Then
            icon1.Visible = False
            icon2.Visible = True
        Else
            icon2.Visible = False
            icon1.Visible = True
        End If
        icon1.Text = "Scheduled Shutdown within 60 seconds"
        icon2.Text = "Scheduled Shutdown within 60 seconds"
        'The icons changed tips to display as such "Scheduled Shutdown within 60 seconds"
    End Sub


    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        'Displays message for exiting and executes the exiting unless the user decides not to use the application
        DialogResult = MessageBox.Show("Are You sure you want to Exit Supreme Shutdown Scheduler?", "Confirm Exiting", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        If DialogResult = Windows.Forms.DialogResult.Yes Then
            End
        End If
    End Sub

    Private Sub Button1_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.MouseHover
        'Changes the background color of button1 when cursor hovers on item
        Button1.BackColor = Color.LimeGreen
    End Sub

    Private Sub Button2_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.MouseHover
        ' Val reads the leading number of text such as "45 secs" and stops at the space, so "-3
        ' secs" gives -3.
        If Val(ToolStripStatusLabel2.Text) < 6 Then
            Button2.BackColor = Color.Red
            'Changes the background color of button2 when cursor hovers on item, sets to red if the time difference is less then 6 seconds
        Else
            Button2.BackColor = Color.LimeGreen
            'Changes the background color of button2 when cursor hovers on item, sets to green if the time difference is more then 6 seconds
        End If
    End Sub

    Private Sub Button1_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.MouseLeave
        Button1.BackColor = Color.LightBlue
        '(Color Changes) Original color reset as user moves cursor off item
    End Sub

    Private Sub Button2_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.MouseLeave
        Button2.BackColor = Color.LightBlue
        '(Color Changes) Original color reset as user moves cursor off item
    End Sub

    Private Sub InfoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InfoToolStripMenuItem.Click
        'When info within the options tool strip menu item is clicked, displays infomation about the program
        Panel1.Visible = True
        Panel2.Visible = False
        Button6.Visible = False
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        'Closes info dialog when clicked with can be clicked within panel 1
        Panel1.Visible = False
        Button6.Visible = True
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        'Apply button
        'Choose either True of False depending on the checkbox checked status which used for determining whether to execute a certain task or not
        'Checks if the checkbox is checked, if it is, it creates file minamize.txt under directory C:\Program Files\ObroNo\Supreme Shutdown Scheduler v1.1
        'If the file/folder path already exists, it rewrites the file as to keep programs files and setting up tidy.
        If CheckBox1.Checked = True Then
            DialogResult = MessageBox.Show("Enabeling minimised start-up will create a file in the programs folder!" + vbNewLine + "Do you wish to continue?", "Do you wish to continue?", MessageBoxButtons.YesNo, MessageBoxIcon.Warning)
            If DialogResult = Windows.Forms.DialogResult.Yes Then
                Select Case My.Computer.FileSystem.FileExists("C:\Program Files\ObroNo\Supreme Shutdown Scheduler v1.1")
                    Case True
                        ' An empty file is enough, because Form1_Load and the settings panel only
                        ' test whether it exists.
                        My.Computer.FileSystem.WriteAllText("C:\Program Files\ObroNo\Supreme Shutdown Scheduler v1.1\minamize.txt", String.Empty, False)
                    Case False
                        My.Computer.FileSystem.CreateDirectory("C:\Program Files\ObroNo\Supreme Shutdown Scheduler v1.1")
                        My.Computer.FileSystem.WriteAllText("C:\Program Files\ObroNo\Supreme Shutdown Scheduler v1.1\minamize.txt", String.Empty, False)
                End Select
            End If
        End If
        If CheckBox1.Checked = False Then
            Select Case My.Computer.FileSystem.FileExists("C:\Program Files\ObroNo\Supreme Shutdown Scheduler v1.1\minamize.txt")
                'Checks if the file to begin with the program mimamized exists, if deletion is successfull, a msg appears to indicate to the user
                'that minamized load has been disabed and is no longer active
                Case True
                    My.Computer.FileSystem.DeleteFile("C:\Program Files\ObroNo\Supreme Shutdown Scheduler v1.1\minamize.txt", Microsoft.VisualBasic.FileIO.UIOption.OnlyErrorDialogs, Microsoft.VisualBasic.FileIO.RecycleOption.DeletePermanently)
                    MessageBox.Show("Minimised start-up is now disabled", "Minimised start-up disabled", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End Select
        End If
        ' The copy runs only when the shortcut is missing, because CopyFile without overwrite
        ' throws if the destination already exists.
        If RadioButton1.Checked = True Then 'Checks if the startup radio button is selected, if true, it will execute text
            Select Case My.Computer.FileSystem.FileExists("C:\Documents and Settings\All Users\Start Menu\Programs\Startup\thing.lnk")
                Case False
                    My.Computer.FileSystem.CopyFile("C:\Program Files\Supreme Shutdown\Supreme Shutdown v1.1\supreme shutdown.lnk", "C:\Documents and Settings\All Users\Start Menu\Programs\Startup\thing.lnk")
            End Select
            'Copys the shortcut file to the startup folder, for all users
        End If
        ' No is checked by default, so Apply with Yes never chosen removes an existing startup
        ' shortcut. The shortcut goes to the Recycle Bin, while the marker file above is deleted
        ' permanently.
        If RadioButton2.Checked = True Then
            Select Case My.Computer.FileSystem.FileExists("C:\Documents and Settings\All Users\Start Menu\Programs\Startup\thing.lnk")
                Case True
                    My.Computer.FileSystem.DeleteFile("C:\Documents and Settings\All Users\Start Menu\Programs\Startup\thing.lnk", Microsoft.VisualBasic.FileIO.UIOption.OnlyErrorDialogs, Microsoft.VisualBasic.FileIO.RecycleOption.SendToRecycleBin)
            End Select
            'Deletes the shortcut from the startup folder, for all users
        End If
    End Sub

    Private Sub SettingsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SettingsToolStripMenuItem.Click
        'Brings settings panel into focus and makes information to be non invisible
        Panel2.Visible = True
        Panel2.BringToFront()
        Panel1.Visible = False
        Button6.Visible = False
        ' The checkbox is set from the marker file so that Apply, which deletes the file when the
        ' box is clear, keeps the saved choice.
        If My.Computer.FileSystem.FileExists("C:\Program Files\ObroNo\Supreme Shutdown Scheduler v1.1\minamize.txt") = True Then
            min = True
            CheckBox1.Checked = True
        End If
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        'Closes the settings dialog
        Panel2.Visible = False
        Button6.Visible = True
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        'Sets the Label displaying the current time to that of its current time variable
        Label1.Text = TimeOfDay

        'Sets the Label displaying the current date to that of its current name variable
        Label9.Text = Date.Now.Date


        'Ensures that the colon form's to display time is always there and another 0 is there if needed
        If nudHour.Value > 11 Then
            ' Minutes and seconds below 10 get a leading zero, so hour 14, minute 5, second 7
            ' shows as "2:05:07 pm".
            If nudMin.Value <= 9 And nudSec.Value <= 9 Then
                Label15.Text = (nudHour.Value - 12) & ":" & 0 & nudMin.Value & ":" & 0 & nudSec.Value & " pm"
            ElseIf nudMin.Value <= 9 Then
                Label15.Text = (nudHour.Value - 12) & ":" & 0 & nudMin.Value & ":" & nudSec.Value & " pm"
            ElseIf nudSec.Value <= 9 Then
                Label15.Text = (nudHour.Value - 12) & ":" & nudMin.Value & ":" & 0 & nudSec.Value & " pm"
            Else
                Label15.Text = (nudHour.Value - 12) & ":" & nudMin.Value & ":" & nudSec.Value & " pm"
            End If
        End If
        'Ensures that the colon form's to display time is always there and another 0 if needed(For AM time, 1 - 11 hours)
        If nudHour.Value < 12 Then
            If nudMin.Value <= 9 And nudSec.Value <= 9 Then
                Label15.Text = nudHour.Value & ":" & 0 & nudMin.Value & ":" & 0 & nudSec.Value & " am"
            ElseIf nudMin.Value <= 9 Then
                Label15.Text = nudHour.Value & ":" & 0 & nudMin.Value & ":" & nudSec.Value & " am"
            ElseIf nudSec.Value <= 9 Then
                Label15.Text = nudHour.Value & ":" & nudMin.Value & ":" & 0 & nudSec.Value & " am"
            Else
                Label15.Text = nudHour.Value & ":" & nudMin.Value & ":" & nudSec.Value & " am"
            End If
        End If
        ' Hour 12 and hour 0 show as 12 in the 12-hour form, so noon shows as "12:00:00 pm".
        If nudHour.Value Mod 12 = 0 Then Label15.Text = 12 & Mid(Label15.Text, 2)
        'Sets the current time variables value to that of second + hour + minute
        'Result will be the time gotten in seconds only
        nsec = (Date.Now.Second)
        ' Both the current moment and the target are reduced to seconds counted from the start of
        ' the month, so only day of month, hour, minute and second take part. Example: the 5th at
        ' 14:30:15 gives 5*86400 + 14*3600 + 30*60 + 15 = 484215.
        nday = (Date.Now.Day * 86400)
        nhour = (Date.Now.Hour * 3600)
        nmin = (Date.Now.Minute * 60)
        ntotal = nsec + nday + nhour + nmin


        ssec = Convert.ToInt32(nudSec.Value)
        smin = Convert.ToInt32(nudMin.Value * 60)
        shour = Convert.ToInt32(nudHour.Value * 3600)
        ' The largest day, 31, gives 2678400 seconds, well inside Integer range.
        sday = Convert.ToInt32(nudDay.Value * 86400)
        stotal = ssec + shour + sday + smin
        'Will Always Occur
        '---------------
        diff = stotal - ntotal
        ToolStripStatusLabel2.Text = diff & " secs" 'Should be no '-' minus sign infront of this value
        ' 45 seconds shows as "or 0.8 mins" because 0.75 is rounded to one optional decimal place.
        ToolStripStatusLabel3.Text = "or " & Format(diff / 60, "0.#") & " mins" ' ^

        'If there is a negative value, it will not occur, unless it is a restart/shutdown
        '-----------------------------------------------------------------------------------

        If diff < 0 Then
            ToolStripStatusLabel2.ForeColor = Color.Red
            ToolStripStatusLabel3.ForeColor = Color.Red
        ElseIf Not Timer2.Enabled Then
            ToolStripStatusLabel2.ForeColor = Color.Black
            ToolStripStatusLabel3.ForeColor = Color.Black
        End If

    End Sub

    Private Sub Button6_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.MouseHover
        Button6.BackColor = Color.LimeGreen
        '(Color Changes) Changes Color when hovered over
    End Sub

    Private Sub Button6_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.MouseLeave
        Button6.BackColor = Color.LightBlue
        '(Color Changes) Original color reset as user moves cursor off item
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        'When clicked timer2 and Timer3 are disable=d and form1 is refreshed
        Timer2.Enabled = False
        Timer3.Enabled = False
        Me.Refresh()
    End Sub

    Private Sub OnlineHelpToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OnlineHelpToolStripMenuItem.Click
        Process.Start("http://www.timer-app.example") 'Opens the home page
    End Sub

    Private Sub ReportABugToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReportABugToolStripMenuItem.Click
        Process.Start("mailto:feedback@timer-app.example")
    End Sub

    Private Sub ComplimentToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComplimentToolStripMenuItem.Click
        Process.Start("mailto:feedback@timer-app.example")
    End Sub

    Private Sub MeVersionToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MeVersionToolStripMenuItem.Click
        Process.Start("mailto:feedback@timer-app.example")
    End Sub

    Private Sub NtVersionToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NtVersionToolStripMenuItem.Click
        Process.Start("mailto:feedback@timer-app.example")
    End Sub

    Private Sub nudDay_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudDay.ValueChanged
        ' Suffix shown after the day number: for example, 22 gives "nd" and 31 gives "st".
        If nudDay.Value = 1 Then Label7.Text = "st"
        If nudDay.Value = 2 Then Label7.Text = "nd"
        If nudDay.Value = 3 Then Label7.Text = "rd"
        If nudDay.Value > 3 And nudDay.Value < 21 Then Label7.Text = "th"
        If nudDay.Value = 21 Then Label7.Text = "st"
        If nudDay.Value = 22 Then Label7.Text = "nd"
        If nudDay.Value = 23 Then Label7.Text = "rd"
        If nudDay.Value > 23 And nudDay.Value < 31 Then Label7.Text = "th"
        If nudDay.Value = 31 Then Label7.Text = "st"
    End Sub

    Private Sub ProgramHelpToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ProgramHelpToolStripMenuItem.Click
        Dialog1.Show() 'Opens the Tutorial
    End Sub

    Private Sub DonateViaPayPalToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DonateViaPayPalToolStripMenuItem.Click
        Process.Start("https://www.paypal.com/cgi-bin/webscr?cmd=_xclick&business=feedback%40timer-app%2eexample&item_name=Timer%20App&amount=3%2e00&no_shipping=0&no_note=1&tax=0&currency_code=AUD&lc=AU&bn=PP%2dDonationsBF&charset=UTF%2d8") 'Opens the PayPal Donation page
    End Sub

    Private Sub GoToObroNoWebsiteToDonateToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GoToObroNoWebsiteToDonateToolStripMenuItem.Click
        Process.Start("http://www.timer-app.example") 'Opens the home page
    End Sub
End Class
