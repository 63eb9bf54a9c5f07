Imports System.IO

Public Class PanelTests

    ''' <summary>
    ''' Outside Windows the backslashes are no separators, so each of these names one file in the
    ''' scratch working directory.
    ''' </summary>
    Private Const Marker = "C:\Program Files\ObroNo\Supreme Shutdown Scheduler v1.1\minamize.txt"
    Private Const Installed = "C:\Program Files\Supreme Shutdown\Supreme Shutdown v1.1\supreme shutdown.lnk"
    Private Const Startup = "C:\Documents and Settings\All Users\Start Menu\Programs\Startup\thing.lnk"

    Public Sub New()
        Scratch()
    End Sub

    <Fact>
    Public Sub Settings_OpensAboveTheMainControls_AndOkReturns()
        Run(Sub(form)
                form.SettingsToolStripMenuItem.PerformClick()
                Assert.True(form.Panel2.Visible)
                ' Child index 0 puts the panel first in z-order, drawn above the other controls.
                Assert.Equal(0, form.Controls.GetChildIndex(form.Panel2))
                Assert.False(form.Button6.Visible)
                form.Button5.PerformClick()
                Assert.False(form.Panel2.Visible)
                Assert.True(form.Button6.Visible)
            End Sub)
    End Sub

    <Fact>
    Public Sub StartInTray_ApplyWritesTheMarker_TheNextStartHides_AndClearingDeletesIt()
        Run(Sub(form)
                form.SettingsToolStripMenuItem.PerformClick()
                Assert.False(form.CheckBox1.Checked)
                form.CheckBox1.Checked = True
                ' Applying with No must leave no marker, and with Yes must write it.
                Answer(DialogResult.No, AddressOf form.Button4.PerformClick)
                Assert.False(File.Exists(Marker))
                Answer(DialogResult.Yes, AddressOf form.Button4.PerformClick)
                Assert.True(File.Exists(Marker))
            End Sub)
        ' A second Form1 in the same directory finds the marker and starts hidden.
        Run(Sub(form)
                Assert.False(form.Visible)
                ' This Show is the one the Form1Show stub shadows, keeping Form1_Resize from
                ' hiding the form again.
                form.Show() 'as from the tray icon
                form.SettingsToolStripMenuItem.PerformClick()
                Assert.True(form.CheckBox1.Checked)
                form.CheckBox1.Checked = False
                ' Unticking and applying removes the marker and answers a box with this caption.
                Assert.Equal("Minimised start-up disabled", Answer(DialogResult.OK, AddressOf form.Button4.PerformClick))
                Assert.False(File.Exists(Marker))
            End Sub)
    End Sub

    <Fact>
    Public Sub StartOnStartup_YesCopiesTheInstalledShortcut_AndNoRemovesTheCopy()
        ' Puts the file the form copies from into the scratch directory, taken from stubs/ under
        ' the same name.
        File.Copy(Path.Combine(Stubs, Installed), Installed)
        Run(Sub(form)
                form.SettingsToolStripMenuItem.PerformClick()
                form.RadioButton1.Checked = True
                form.Button4.PerformClick()
                ' Choosing start on start-up copies the shortcut, so both files must hold the same
                ' text.
                Assert.Equal(File.ReadAllText(Installed), File.ReadAllText(Startup))
                form.RadioButton2.Checked = True
                form.Button4.PerformClick()
                ' RadioButton2 removes the copy again.
                Assert.False(File.Exists(Startup))
            End Sub)
    End Sub

    <Fact>
    Public Sub Info_ShowsItsPanelOverTheMainControls_AndOkReturns()
        Run(Sub(form)
                form.InfoToolStripMenuItem.PerformClick()
                Assert.True(form.Panel1.Visible)
                Assert.Equal(0, form.Controls.GetChildIndex(form.Panel1))
                ' Checks only fragments of the info text, so the rest of the labels can change
                ' freely.
                Assert.Contains("Creator", form.Label11.Text)
                Assert.Contains("shuts down", form.Label13.Text)
                Assert.False(form.Button6.Visible)
                form.Button3.PerformClick()
                Assert.False(form.Panel1.Visible)
                Assert.True(form.Button6.Visible)
            End Sub)
    End Sub
End Class
