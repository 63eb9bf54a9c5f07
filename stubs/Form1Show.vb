' Stand-in for Form.Show on Form1, compiled in only where the build is not on Windows. Under
' Mono, Show on a form hidden while minimised raises Resize while it is still minimised, and
' Form1_Resize then hides it again: the window comes back with Visible False, its menus dead.
' Show here leaves Form1_Resize out of that one call.
Partial Class Form1

    Public Shadows Sub Show()
        RemoveHandler Resize, AddressOf Form1_Resize
        MyBase.Show()
        AddHandler Resize, AddressOf Form1_Resize
    End Sub
End Class
