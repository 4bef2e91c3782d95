' Stand-in for the desktop's opener (xdg-open), which Mono's Process.Start runs for a folder, a
' document or a web address. The start command puts this folder first on PATH; the one-line
' script xdg-open here runs this program, which records what it was asked to open in the host
' stand-ins' log ($HOST_STANDINS_LOG, else host-standins.log in the current folder).
Module Opener
    Function Main(args As String()) As Integer
        Dim path = If(Environment.GetEnvironmentVariable("HOST_STANDINS_LOG"), "host-standins.log")
        File.AppendAllText(path, Date.Now.ToString("yyyy-MM-dd HH:mm:ss") & vbTab & "Shell" & vbTab & "Open" & vbTab & String.Join(" ", args) & Environment.NewLine)
        Return 0
    End Function
End Module
