' Stand-in for xdg-open, the desktop's opener of web and mailto: addresses. Mono's Process.Start of
' an address runs xdg-open; this program only appends each address it is given, one a line, to the
' file named by XDG_OPEN_LOG (default: xdg-open.log in the user's home folder).
Module Program

    Function Main(args As String()) As Integer
        Dim log As String = Environment.GetEnvironmentVariable("XDG_OPEN_LOG")
        If String.IsNullOrEmpty(log) Then
            log = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile), "xdg-open.log")
        End If
        File.AppendAllText(log, String.Join(" ", args) & Environment.NewLine)
        Return 0
    End Function

End Module
