' Stand-in for System.Diagnostics.Process, compiled only off Windows. Mono's shell-execute
' finds xdg-open on PATH but never runs it, so Process.Start of an address fails there. This
' class, in the program's root namespace, is what Form1's calls bind to: it hands the address
' to xdg-open itself and waits for it to exit, as Mono's shell-execute does.
Public Class Process
    Public Shared Sub Start(fileName As String)
        Dim startInfo As New Global.System.Diagnostics.ProcessStartInfo("xdg-open", "'" + fileName.Replace("'", "'\''") + "'")
        startInfo.UseShellExecute = False
        Using opener = Global.System.Diagnostics.Process.Start(startInfo)
            opener.WaitForExit()
        End Using
    End Sub
End Class
