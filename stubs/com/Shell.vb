' Stand-in for the COM server WScript.Shell (Windows Script Host), which 更新反馈 and 索取激活码
' create to open a web page. Only the member the program calls: Run, which hands the URL to the
' system's opener, xdg-open (Mono's own shell execute does not open URLs).
Imports System.Diagnostics
Imports System.Runtime.InteropServices

<ProgId("WScript.Shell")>
Public Class Shell
    Public Function Run(ByVal Command As String) As Integer
        Process.Start(New ProcessStartInfo("xdg-open", """" & Command & """") With {.UseShellExecute = False})
        Return 0
    End Function
End Class
