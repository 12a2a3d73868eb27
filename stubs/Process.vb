' Stand-in for System.Diagnostics.Process, compiled into the program only where the build is not
' on Windows: Mono 6 no longer hands an address to the desktop's browser. Start hands an address
' (it holds "://") to xdg-open, and starts anything else as the program it names.

Namespace Global.System.Diagnostics

    Public Class Process

        Public Shared Sub Start(ByVal fileName As String, Optional ByVal arguments As String = "")
            Dim info As New ProcessStartInfo(fileName, arguments) With {.UseShellExecute = False}
            If fileName.Contains("://") Then info = New ProcessStartInfo("xdg-open", """" & fileName & """") With {.UseShellExecute = False}
            GetType(ProcessStartInfo).Assembly.GetType("System.Diagnostics.Process").GetMethod("Start", {GetType(ProcessStartInfo)}).Invoke(Nothing, {info})
        End Sub

    End Class

End Namespace
