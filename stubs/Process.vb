' Stand-in, built only off Windows, for the one member of System.Diagnostics.Process that Form1
' calls: Start(url), which hands a web address to the default browser. Mono cannot hand a URL to
' the shell, so this passes it to xdg-open (Debian's xdg-utils), which opens the default browser.
Public Class Process

    Public Shared Function Start(url As String) As System.Diagnostics.Process

        Return System.Diagnostics.Process.Start(New System.Diagnostics.ProcessStartInfo("xdg-open", """" & url & """") With {.UseShellExecute = False})

    End Function

End Class
