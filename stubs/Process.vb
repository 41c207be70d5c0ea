''' <summary>
''' Stand-in for Process.Start on Mono, not the program's own code. Debian's Mono (6.8) finds
''' xdg-open for a URL in its shell-execute and then does not run it, so the links end in
''' Win32Exception. This hands the URL to xdg-open itself, which opens the desktop's browser.
''' </summary>
Friend Class Process
    Public Shared Function Start(ByVal fileName As String) As System.Diagnostics.Process
        Return System.Diagnostics.Process.Start("xdg-open", fileName)
    End Function
End Class
