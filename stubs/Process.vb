''' <summary>
''' Stand-in for Mono's shell execute, compiled in only off Windows. Mono hands a URL given to
''' System.Diagnostics.Process.Start to no program at all, so Form1's Process.Start binds here
''' instead and runs the desktop's URL opener, xdg-open, found on PATH.
''' </summary>
Public Class Process

    ''' <summary>
    ''' Runs xdg-open with the address as its one argument and waits for it to end. Returns Nothing,
    ''' as the Framework does when the shell opens a URL.
    ''' </summary>
    Public Shared Function Start(fileName As String) As System.Diagnostics.Process
        Dim info As New ProcessStartInfo("xdg-open", """" & fileName & """")
        info.UseShellExecute = False
        Using opener As System.Diagnostics.Process = System.Diagnostics.Process.Start(info)
            opener.WaitForExit()
        End Using
        Return Nothing
    End Function
End Class
