'Stand-in: Process.Start(url) fails under Mono, so the program's unqualified Process.Start(url) comes here
'and hands the address to xdg-open, which opens it in the default browser.
Public Class Process
    Inherits System.Diagnostics.Process

    Public Shared Shadows Function Start(ByVal url As String) As System.Diagnostics.Process
        Return System.Diagnostics.Process.Start("xdg-open", url)
    End Function
End Class
