' Stand-in for the one member of System.Diagnostics.Process that the form calls,
' Process.Start(link), built into the program only off Windows. On Debian's Mono,
' Process.Start with a fivem:// or https:// link throws Win32Exception ("Cannot
' find the specified file") before it runs xdg-open. This class hands the link to
' xdg-open, which opens it with the handler that the desktop registers for its
' scheme, and waits for it to finish, as Mono means to.
Public Class Process

    Public Shared Sub Start(fileName As String)
        System.Diagnostics.Process.Start(New ProcessStartInfo("xdg-open", """" & fileName & """") With {.UseShellExecute = False}).WaitForExit()
    End Sub
End Class
