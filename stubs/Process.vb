' Stand-in for System.Diagnostics.Process.Start, compiled in only where the build is not on
' Windows. Under Mono, Process.Start(address) with a web or mailto address always throws
' Win32Exception "Cannot find the specified file", so the address goes to xdg-open instead.
' Form1's Process.Start calls bind to this class of the root namespace before
' System.Diagnostics.Process. Process.Start(fileName, arguments) is handed on unchanged.
Public Class Process

    Public Shared Function Start(ByVal address As String) As System.Diagnostics.Process
        Return System.Diagnostics.Process.Start("xdg-open", address)
    End Function

    Public Shared Function Start(ByVal fileName As String, ByVal arguments As String) As System.Diagnostics.Process
        Return System.Diagnostics.Process.Start(fileName, arguments)
    End Function
End Class
