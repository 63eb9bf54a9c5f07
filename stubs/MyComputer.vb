' Stand-in for My.Computer.FileSystem, compiled in only where the build is not on Windows.
' Under Mono, My.Computer.FileSystem.DeleteFile(file, UIOption, RecycleOption) deletes a
' directory of that name and throws DirectoryNotFoundException; the shared
' Microsoft.VisualBasic.FileIO.FileSystem deletes the file. Every My.Computer.FileSystem call
' of Form1 goes there.
Namespace My
    Partial Friend Class MyComputer

        Public Shadows ReadOnly Property FileSystem As Microsoft.VisualBasic.FileIO.FileSystem
            Get
                Return New Microsoft.VisualBasic.FileIO.FileSystem()
            End Get
        End Property
    End Class
End Namespace
