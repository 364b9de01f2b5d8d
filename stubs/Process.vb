' Stand-in for Process.Start(String), compiled in only off Windows (see WindowsApplication1.vbproj):
' Mono 6 on Linux hands a web address to no opener. This hands it to xdg-open, the desktop's opener;
' when xdg-open can't be started, the Win32Exception reaches the caller unchanged.
Friend Class Process

    Friend Shared Function Start(ByVal fileName As String) As System.Diagnostics.Process
        Dim info As New ProcessStartInfo("xdg-open", """" & fileName & """")
        info.UseShellExecute = False
        Return System.Diagnostics.Process.Start(info)
    End Function

End Class
