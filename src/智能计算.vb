Option Compare Text
Public Class 智能计算
    ''' <summary>
    ''' Shows the values kept in Module1, so what 读取 read back appears here.
    ''' </summary>
    Private Sub 智能计算_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        方法1X.Text = 智能计算1X
        方法1Z.Text = 智能计算1Z
        方法2X.Text = 智能计算2X
        方法2Z.Text = 智能计算2Z
        方法2长.Text = 智能计算2长
        方法2销.Text = 智能计算2销
        方法3角度.Text = 智能计算3角度
        方法3X.Text = 智能计算3X
        方法3Z.Text = 智能计算3Z
    End Sub

    ''' <summary>
    ''' Each method gives the machine coordinates of the workpiece center at a table angle. A field
    ''' that is not a number raises a conversion error before anything is written or stored.
    ''' </summary>
    Private Sub 方法计算_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 方法1计算.Click, 方法2计算.Click, 方法3计算.Click
        On Error GoTo 出错
        If sender Is 方法1计算 Then
            写入偏移(方法1X.Text, 方法1Z.Text, 0)
            智能计算1X = 方法1X.Text
            智能计算1Z = 方法1Z.Text
        ElseIf sender Is 方法2计算 Then
            ' The workpiece lies against the pin on the side that the sign of its length tells: its
            ' center is the pin center plus half the pin diameter and half its length, both on that side.
            写入偏移(方法2X.Text + Math.Sign(CDbl(方法2长.Text)) * 方法2销.Text / 2 + 方法2长.Text / 2, 方法2Z.Text, 0)
            智能计算2X = 方法2X.Text
            智能计算2Z = 方法2Z.Text
            智能计算2长 = 方法2长.Text
            智能计算2销 = 方法2销.Text
        Else
            写入偏移(方法3X.Text, 方法3Z.Text, 方法3角度.Text)
            智能计算3角度 = 方法3角度.Text
            智能计算3X = 方法3X.Text
            智能计算3Z = 方法3Z.Text
        End If
        Exit Sub
出错:
        MsgBox("内容可能填写错误，请检查：可能含有数字以外的字符")
    End Sub

    ''' <summary>
    ''' The inverse of 计算结果.计算_Click: a row's X = B - X轴补偿 and Z = C - 对刀点补偿, with B and C
    ''' the offset (X偏移, Z偏移) turned by the table angle. So B and C are taken back from the
    ''' measured center and turned back by the angle; at 0 degrees they are the offsets themselves.
    ''' </summary>
    Private Sub 写入偏移(ByVal X As Double, ByVal Z As Double, ByVal 角度 As Double)
        Dim 弧度 As Double = 角度 * Math.PI / 180
        Dim B As Double = X + 主界面.X轴补偿.Text
        Dim C As Double = Z + 主界面.对刀点补偿.Text
        主界面.X偏移.Text = Format(B * Math.Cos(弧度) + C * Math.Sin(弧度), "###0.0000")
        主界面.Z偏移.Text = Format(C * Math.Cos(弧度) - B * Math.Sin(弧度), "###0.0000")
    End Sub
End Class
