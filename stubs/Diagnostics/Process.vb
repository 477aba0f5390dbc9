' Stand-in for one member of the framework, built into the program: under Debian's Mono 6.8,
' Process.Start of a file, a folder or a web address throws Win32Exception, though xdg-open is
' installed. Where the system has no shell to open a document (not Windows), this hands the path
' or address to xdg-open, with the path's separators made this system's. On Windows it is the
' framework's own call.
Friend Class Process

    Public Shared Function Start(ByVal fileName As String) As System.Diagnostics.Process
        If Environment.OSVersion.Platform = PlatformID.Win32NT Then Return System.Diagnostics.Process.Start(fileName)
        Dim opener As New ProcessStartInfo("xdg-open", """" & fileName.Replace("\"c, IO.Path.DirectorySeparatorChar) & """")
        opener.UseShellExecute = False
        Return System.Diagnostics.Process.Start(opener)
    End Function
End Class
