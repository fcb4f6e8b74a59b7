' Stand-in for System.Diagnostics.Process.Start(String): Debian's Mono 6.8 fails to hand a link or
' a file to its opener ("Cannot find the specified file"), so the link goes to xdg-open, as Mono
' would hand it. Only Start, the member the program calls.
Namespace Global.System.Diagnostics
    Friend NotInheritable Class Process
        Public Shared Sub Start(fileName As String)
            Dim arranque As New ProcessStartInfo("xdg-open", """" & fileName.Replace("\", "\\").Replace("""", "\""") & """") With {.UseShellExecute = False}
            GetType(ProcessStartInfo).Assembly.GetType("System.Diagnostics.Process").GetMethod("Start", {GetType(ProcessStartInfo)}).Invoke(Nothing, {arranque})
        End Sub
    End Class
End Namespace
