' Builds and edits a grid of coordinate rows inside 框6, each row being a number label plus angle,
' X, Y, Z and G boxes. 创建动态组 appends rows and stores every control in the module's parallel lists,
' so index i in each list is row i. The click handlers read 坐标现个数 as the number of rows to touch
' and write through those lists. Text and numbers are mixed through implicit conversion, so
' non-numeric entries raise conversion errors.
Option Compare Text

Partial Public Class 主界面
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Creates a new late-bound script control on each call; the script result is converted to
    ''' Double on return.
    ''' </summary>
    Public Function Eval(ByVal Expressions As String) As Double
        Dim vbscript As Object = CreateObject("MSScriptControl.ScriptControl")
        vbscript.Language = "vbscript"
        Return vbscript.Eval(Expressions)
    End Function
    ''' <summary>
    ''' Existing rows keep their values, and each top is computed from the row index, so new rows
    ''' line up below old ones. Afterwards it always resets the first four angles to 0, 90, 180 and
    ''' 270, which needs at least four rows.
    ''' </summary>
    Public Function 创建动态组()
        Dim i As Integer
        ' Starts at the first row that does not exist yet, so each list holds exactly i entries when
        ' row i is added; index i then addresses the control just created. Counts that need no new
        ' rows add none.
        For i = 序列1.Count To 需要个数.Text - 1
            ' Labels step by height plus 8, while boxes step by height plus 4. In the text 1 + i
            ' the + does numeric addition, so row 0 shows 1.
            Dim lab As Label = New Label()
            Dim 角text As TextBox = New TextBox()
            Dim 轴X As TextBox = New TextBox()
            Dim 轴Y As TextBox = New TextBox()
            Dim 轴Z As TextBox = New TextBox()
            Dim 坐标G As TextBox = New TextBox()
            框6.Controls.Add(lab)
            序列1.Add(lab)
            序列1(i).Font = New Font("宋体", 13)
            序列1(i).top = i * (序列1(i).height + 8) + 31
            序列1(i).left = -1
            序列1(i).autosize = True
            序列1(i).text = 1 + i.ToString
            框6.Controls.Add(角text)
            角text1.Add(角text)
            角text1(i).Font = New Font("宋体", 13)
            角text1(i).width = 70
            角text1(i).textalign = HorizontalAlignment.Center
            角text1(i).top = i * (角text1(i).height + 4) + 30
            角text1(i).left = 25
            角text.TabIndex = 17 + i
            角text1(i).text = "" & i.ToString()
            框6.Controls.Add(轴X)
            轴X1.Add(轴X)
            轴X1(i).Font = New Font("宋体", 13)
            轴X1(i).width = 90
            轴X1(i).textalign = HorizontalAlignment.Center
            轴X1(i).top = i * (轴X1(i).height + 4) + 30
            轴X1(i).left = 110
            轴X.TabIndex = 27 + i
            轴X1(i).text = "0"
            框6.Controls.Add(轴Y)
            轴Y1.Add(轴Y)
            轴Y1(i).Font = New Font("宋体", 13)
            轴Y1(i).width = 90
            轴Y1(i).textalign = HorizontalAlignment.Center
            轴Y1(i).top = i * (轴Y1(i).height + 4) + 30
            轴Y1(i).left = 220
            轴Y.TabIndex = 37 + i
            轴Y1(i).text = "0"
            框6.Controls.Add(轴Z)
            轴Z1.Add(轴Z)
            轴Z1(i).Font = New Font("宋体", 13)
            轴Z1(i).width = 90
            轴Z1(i).textalign = HorizontalAlignment.Center
            轴Z1(i).top = i * (轴Z1(i).height + 4) + 30
            轴Z1(i).left = 330
            轴Z.TabIndex = 47 + i
            轴Z1(i).text = "0"
            框6.Controls.Add(坐标G)
            坐标G1.Add(坐标G)
            坐标G1(i).Font = New Font("宋体", 13)
            坐标G1(i).width = 40
            坐标G1(i).textalign = HorizontalAlignment.Center
            坐标G1(i).top = i * (坐标G1(i).height + 4) + 30
            坐标G1(i).left = 432
            坐标G.TabIndex = 57 + i
            坐标G1(i).text = 1 + i.ToString()
        Next
        角text1(0).text = "0"
        角text1(1).text = "90"
        角text1(2).text = "180"
        角text1(3).text = "270"
    End Function


    ''' <summary>
    ''' The notice appears on every change, whether the box is being checked or cleared.
    ''' </summary>
    Private Sub 复合运算_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 复合运算.CheckedChanged
        MsgBox("选中后，可以自动在单个输入框里进行加减乘除运算（角度和坐标号除外）,            【 64位操作系统暂时不支持！！】")
    End Sub

    ''' <summary>
    ''' The text is compared to 200 numerically and capped there; the new count is then made current
    ''' in both the label and the selector.
    ''' </summary>
    Private Sub 确定个数_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 确定个数.Click
        If 需要个数.Text > 200 Then 需要个数.Text = 200
        创建动态组()
        坐标现个数.Text = 需要个数.Text
        坐标数.Text = 需要个数.Text
    End Sub

    ''' <summary>
    ''' The other handlers index rows up to this count, so it must not exceed the rows already
    ''' built.
    ''' </summary>
    Private Sub 坐标数_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 坐标数.SelectedIndexChanged
        坐标现个数.Text = 坐标数.Text
    End Sub

    ''' <summary>
    ''' Spreads the angles over a full turn from the start angle: with 8 rows and a start of 15, a
    ''' is 45 and row 1 gets 60.
    ''' </summary>
    Private Sub 均布确定_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 均布确定.Click
        Dim i As Integer
        Dim a As Single
        a = 360 / 坐标现个数.Text
        For i = 0 To 坐标现个数.Text - 1
            角text1(i).text = a * i + 均布起始角度.Text
        Next
    End Sub

    Private Sub 规律确定_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 规律确定.Click
        Dim i As Integer
        Dim a记录 As Integer
        ' Multiplying by 1 makes the first term numeric so that each + adds: counts 2, 3 and 1
        ' give 6, whereas two bare strings would concatenate.
        a记录 = 1 * 规律个数1.Text + 规律个数2.Text + 规律个数3.Text
        If (坐标现个数.Text < a记录) Then
            MsgBox("角度个数与实际坐标数有出路，规律个数=" & a记录)
            Exit Sub
        End If
        ' Fills three consecutive runs, each offset restarting at zero: counts 2, 3, 1 with starts
        ' 0, 100, 300 and steps 30, 20, 0 give 0, 30, then 100, 120, 140, then 300.
        For i = 0 To 规律个数1.Text - 1
            角text1(i).text = 规律间距1.Text * i + 规律起始角度1.Text
        Next i
        For i = 规律个数1.Text To 规律个数1.Text - 1 + 规律个数2.Text
            角text1(i).text = 规律间距2.Text * (i - 规律个数1.Text) + 规律起始角度2.Text
        Next i
        For i = 1 * 规律个数1.Text + 规律个数2.Text To (规律个数1.Text - 1 + 规律个数2.Text + 规律个数3.Text)
            角text1(i).text = 规律间距3.Text * (i - 规律个数1.Text - 规律个数2.Text) + 规律起始角度3.Text
        Next i

    End Sub

    Private Sub X向同1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles X向同1.Click
        Dim i As Integer
        ' Cancel leaves every row unchanged.
        Select Case MsgBox("所有 X向 值  全部和第一个相同", MsgBoxStyle.OKCancel, "提示")
            Case MsgBoxResult.Cancel
                Exit Sub
        End Select
        ' Rows 1 to count minus 1 take row 0's text as is; rows beyond the count keep theirs.
        For i = 1 To 坐标现个数.Text - 1
            轴X1(i).text = 轴X1(0).text
        Next
    End Sub

    Private Sub Y向同1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Y向同1.Click
        Dim i As Integer
        Select Case MsgBox("所有 Y向 值  全部和第一个相同", MsgBoxStyle.OKCancel, "提示")
            Case MsgBoxResult.Cancel
                Exit Sub
        End Select
        For i = 1 To 坐标现个数.Text - 1
            轴Y1(i).text = 轴Y1(0).text
        Next
    End Sub

    Private Sub Z向同1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Z向同1.Click
        Dim i As Integer
        Select Case MsgBox("所有 Z向 值  全部和第一个相同", MsgBoxStyle.OKCancel, "提示")
            Case MsgBoxResult.Cancel
                Exit Sub
        End Select
        For i = 1 To 坐标现个数.Text - 1
            轴Z1(i).text = 轴Z1(0).text
        Next
    End Sub

    ''' <summary>
    ''' Shows the raw registry value with no date conversion; a missing value yields the
    ''' empty-string default.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        安装日期.Text = My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\Windows NT\CurrentVersion", "InstallDate", String.Empty)
    End Sub
    ''' <summary>
    ''' Preselects the seventh entry after the form is shown.
    ''' </summary>
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        内容说明.Show()
        内容说明.说明选项.SelectedIndex = 6
    End Sub
End Class
