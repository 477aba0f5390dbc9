' Stand-in for two members of Visual Basic's run-time library, built into the program: under Mono,
' My.Computer.FileSystem.FileExists and DirectoryExists answer False for a relative path with
' backslashes, such as the stop flag C:\Alrotro\PFStop.sni, though the same path is written and
' deleted. These two ask with the full path; every other member is the library's own.
Namespace My

    Partial Friend Class MyComputer

        Private ReadOnly fullPathFileSystem As New FullPathFileSystem

        Public Shadows ReadOnly Property FileSystem() As FullPathFileSystem
            Get
                Return fullPathFileSystem
            End Get
        End Property
    End Class

    Friend Class FullPathFileSystem
        Inherits Microsoft.VisualBasic.FileIO.FileSystem

        Public Shared Shadows Function FileExists(ByVal file As String) As Boolean
            If String.IsNullOrEmpty(file) Then Return False
            Return Microsoft.VisualBasic.FileIO.FileSystem.FileExists(IO.Path.GetFullPath(file))
        End Function

        Public Shared Shadows Function DirectoryExists(ByVal directory As String) As Boolean
            If String.IsNullOrEmpty(directory) Then Return False
            Return Microsoft.VisualBasic.FileIO.FileSystem.DirectoryExists(IO.Path.GetFullPath(directory))
        End Function
    End Class
End Namespace
