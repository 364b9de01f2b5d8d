' Stand-in for Visual Basic's Shell, compiled in only off Windows (see WindowsApplication1.vbproj):
' Mono's Shell does not turn a Windows path such as Setup\Setup.bat into a path of this system.
' It starts the named program without the shell and without waiting, and returns its process id.
Friend Module ShellStandIn

    Friend Function Shell(ByVal PathName As String, ByVal Style As AppWinStyle) As Integer
        Dim info As New ProcessStartInfo(PathName.Replace("\"c, IO.Path.DirectorySeparatorChar))
        info.UseShellExecute = False
        Return System.Diagnostics.Process.Start(info).Id
    End Function

End Module
