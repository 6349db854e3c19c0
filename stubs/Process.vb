' Stand-in for Process.Start(url), compiled only when the build is not on Windows (see
' src/earncalc.vbproj). Mono's Process.Start(url) fails with "Cannot find the specified file", so
' this class in the program's root namespace takes the calls of Form1.vb and hands the URL to
' xdg-open, which opens it in the desktop's browser (or the one that BROWSER names).
Friend Class Process
    Public Shared Sub Start(ByVal url As String)
        System.Diagnostics.Process.Start("xdg-open", url)
    End Sub
End Class
