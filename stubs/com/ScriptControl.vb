' Stand-in for the COM server MSScriptControl.ScriptControl (Microsoft Script Control), which
' 主界面.Eval creates for 复合运算. Only the members the program calls: Language, and Eval, which
' hands the arithmetic on to System.Data's DataTable.Compute; a bad expression throws.
Imports System.Data
Imports System.Runtime.InteropServices

<ProgId("MSScriptControl.ScriptControl")>
Public Class ScriptControl
    Public Property Language As String

    Public Function Eval(ByVal Expression As String) As Object
        Return New DataTable().Compute(Expression, Nothing)
    End Function
End Class
