' Saves and loads the main form's coordinate settings as line-based text files through file number
' 1, and also handles several helper buttons and display events. Saving writes a fixed sequence:
' the remark, seven setting lines, five lines for each of entries 0 to 9, a count line, a
' calculator-values line, five extension lines and five padding lines. Loading reads that sequence
' back in the same order, so any change to one side must be made on the other. A second loader
' reads an older layout grouped by field. Option Compare Text makes string comparisons here, such
' as the 可选工作台长度 check, case-insensitive.
Option Compare Text
Partial Public Class 主界面
    Inherits System.Windows.Forms.Form

    Private Sub 保存_Click(sender As Object, e As EventArgs) Handles 保存.Click
        保存工具.FileName = 文件名.Text
        保存工具.Filter = "默认保存目录为【坐标数据】请手动创建|*"
        保存工具.InitialDirectory = My.Application.Info.DirectoryPath & "\坐标数据"
        ' Any error during saving jumps to the end of the sub, which shows a message and closes file 1.
        On Error GoTo 有错误
        Dim a As Integer
        If 保存工具.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
            Exit Sub
        End If
        ' File number 1 is also used by both loaders; they run on separate clicks, so the handles
        ' never overlap.
        FileOpen(1, 保存工具.FileName, OpenMode.Output)

        ' vbNewLine (CRLF) is replaced before lone LF; the reverse order would leave a stray CR
        ' before each marker. Loading turns every "@+@" back into vbNewLine, so a lone LF comes
        ' back as CRLF.
        PrintLine(1, Replace(Replace(备注.Text, vbNewLine, "@+@"), vbLf, "@+@"))
        PrintLine(1, X偏移.Text)
        PrintLine(1, Z偏移.Text)
        PrintLine(1, 对刀点补偿.Text)
        PrintLine(1, X轴补偿.Text)
        PrintLine(1, Y轴补偿1.Text)
        PrintLine(1, Y轴补偿2.Text)
        PrintLine(1, 机床数据组.Text)

        ' Each entry takes five lines in angle, X, Y, Z, G order, which is the order 读取_Click
        ' reads them.
        For a = 0 To 9
            PrintLine(1, 角text1(a).text)
            PrintLine(1, 轴X1(a).text)
            PrintLine(1, 轴Y1(a).text)
            PrintLine(1, 轴Z1(a).text)
            PrintLine(1, 坐标G1(a).text)
        Next a

        ' Only the first two fields are read back; the extra pipes are padding.
        PrintLine(1, 坐标数.Text & "|" & 坐标现个数.Text & "|||||||||")
        ' Nine values, each followed by "|", which the loader reads as fields 0 to 8.
        PrintLine(1, 智能计算1X & "|" & 智能计算1Z & "|" & 智能计算2X & "|" & 智能计算2Z & "|" & 智能计算2长 & "|" & 智能计算2销 & "|" & 智能计算3角度 & "|" & 智能计算3X & "|" & 智能计算3Z & "|")

        ' The text is converted to a number implicitly; non-numeric text raises an error and jumps
        ' to 有错误. Example: with 12 entries, a runs from 10 to 11 and each extension line holds two
        ' fields, such as "5|7|".
        If 坐标现个数.Text > 10 Then
            Dim 扩展角度 As String = Nothing
            Dim 扩展坐标G As String = Nothing
            Dim 扩展轴X As String = Nothing
            Dim 扩展轴Y As String = Nothing
            Dim 扩展轴Z As String = Nothing
            For a = 10 To 坐标现个数.Text - 1
                扩展角度 = 扩展角度 + 角text1(a).text + "|"
                扩展轴X = 扩展轴X + 轴X1(a).text + "|"
                扩展轴Y = 扩展轴Y + 轴Y1(a).text + "|"
                扩展轴Z = 扩展轴Z + 轴Z1(a).text + "|"
                扩展坐标G = 扩展坐标G + 坐标G1(a).text + "|"
            Next

            PrintLine(1, 扩展角度)
            PrintLine(1, 扩展轴X)
            PrintLine(1, 扩展轴Y)
            PrintLine(1, 扩展轴Z)
            PrintLine(1, 扩展坐标G)

        Else
            ' Five placeholder lines keep the layout fixed, so the loader always finds five
            ' extension lines. Their fields are ignored because the count is at most 10.
            PrintLine(1, "坐标扩展数据|||||||||")
            PrintLine(1, "坐标扩展数据|||||||||")
            PrintLine(1, "坐标扩展数据|||||||||")
            PrintLine(1, "坐标扩展数据|||||||||")
            PrintLine(1, "坐标扩展数据|||||||||")
        End If

        ' Trailing padding lines that 读取_Click does not read.
        For a = 0 To 4
            PrintLine(1, "|||||||||")
        Next

        FileClose(1)
        ' Keeps only the last path segment, so 文件名 shows the bare file name.
        Dim 解开文件名() As String = Split(保存工具.FileName, "\")
        文件名.Text = 解开文件名(UBound(解开文件名))
        Exit Sub
有错误:
        ' Reached on any save error after the dialog. The file is closed so that file number 1 is
        ' free for the next save or load.
        MsgBox("保存的文件有问题")
        FileClose(1)
    End Sub

    Private Sub 读取_Click(sender As Object, e As EventArgs) Handles 读取.Click


        Dim a As Integer

        打开工具.FileName = ""
        打开工具.Filter = "文件|*"
        打开工具.InitialDirectory = My.Application.Info.DirectoryPath & "\坐标数据"

        ' Errors up to and including the dialog jump to 失效, which just ends the sub. After the
        ' file opens, errors go to 有错误, which also closes the file.
        On Error GoTo 失效
        If 打开工具.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
            Exit Sub
        End If

        On Error GoTo 有错误
        FileOpen(1, 打开工具.FileName, OpenMode.Input, OpenAccess.Read)
        备注.Text = Replace(LineInput(1), "@+@", vbNewLine)
        X偏移.Text = LineInput(1)
        Z偏移.Text = LineInput(1)
        对刀点补偿.Text = LineInput(1)
        X轴补偿.Text = LineInput(1)
        Y轴补偿1.Text = LineInput(1)
        Y轴补偿2.Text = LineInput(1)
        机床数据组.Text = LineInput(1)

        For a = 0 To 9
            角text1(a).text = LineInput(1)
            轴X1(a).text = LineInput(1)
            轴Y1(a).text = LineInput(1)
            轴Z1(a).text = LineInput(1)
            坐标G1(a).text = LineInput(1)
        Next a

        ' Only fields 0 and 1 are used; the loader depends on the count line coming right after
        ' the 50 entry lines.
        Dim 解读坐标数() As String = Split(LineInput(1), "|")
        坐标数.Text = 解读坐标数(0)
        坐标现个数.Text = 解读坐标数(1)

        Dim 解开工具() As String = Split(LineInput(1), "|")
        智能计算1X = 解开工具(0)
        智能计算1Z = 解开工具(1)
        智能计算2X = 解开工具(2)
        智能计算2Z = 解开工具(3)
        智能计算2长 = 解开工具(4)
        智能计算2销 = 解开工具(5)
        智能计算3角度 = 解开工具(6)
        智能计算3X = 解开工具(7)
        智能计算3Z = 解开工具(8)

        ' This must run before the extension lines are applied, so that 确定个数 has acted on 需要个数
        ' before entries 10 and up are written. 确定个数 resets the angles of entries 0 to 3, so the
        ' file's angles are put back.
        If 坐标现个数.Text > 10 Then
            需要个数.Text = 坐标现个数.Text
            Tab1.SelectedIndex = 1
            Dim 读到的角度() As String = {角text1(0).text, 角text1(1).text, 角text1(2).text, 角text1(3).text}
            ' Extension entries 10 and up are filled only after this click, which acts on the 需要个数
            ' value set just above.
            Me.确定个数.PerformClick()
            For a = 0 To 3
                角text1(a).text = 读到的角度(a)
            Next
        End If
        解开工具 = Split(LineInput(1), "|")
        ' Field a-10 feeds entry a. Example: count 12 and line "5|7|" give entry 10 = "5" and
        ' entry 11 = "7". The empty field after the trailing "|" is never indexed.
        If 坐标现个数.Text > 10 Then
            For a = 10 To 坐标现个数.Text - 1
                角text1(a).text = 解开工具(a - 10)
            Next
        End If

        解开工具 = Split(LineInput(1), "|")
        If 坐标现个数.Text > 10 Then
            For a = 10 To 坐标现个数.Text - 1
                轴X1(a).text = 解开工具(a - 10)
            Next
        End If

        解开工具 = Split(LineInput(1), "|")
        If 坐标现个数.Text > 10 Then
            For a = 10 To 坐标现个数.Text - 1
                轴Y1(a).text = 解开工具(a - 10)
            Next
        End If

        解开工具 = Split(LineInput(1), "|")
        If 坐标现个数.Text > 10 Then
            For a = 10 To 坐标现个数.Text - 1
                轴Z1(a).text = 解开工具(a - 10)
            Next
        End If

        解开工具 = Split(LineInput(1), "|")
        If 坐标现个数.Text > 10 Then
            For a = 10 To 坐标现个数.Text - 1
                坐标G1(a).text = 解开工具(a - 10)
            Next
        End If

        ' The five padding lines are left unread; closing the file discards them.
        FileClose(1)
        文件名.Text = 打开工具.SafeFileName

        Exit Sub
有错误:
        MsgBox("打开的文件有问题")
        FileClose(1)
失效:
    End Sub

    Private Sub QQ空间地址_MouseDown(sender As Object, e As MouseEventArgs) Handles QQ空间地址.MouseDown
        ' Copies the shown text on any mouse button press, not only a click.
        Clipboard.SetText(QQ空间地址.Text)
        MsgBox("网址已经复制", , "注意")
    End Sub


    Private Sub 修改机床数据_Click(sender As Object, e As EventArgs) Handles 修改机床数据.Click
        机床机械坐标文件修改.Show()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        智能计算.Show()
    End Sub

    ''' <summary>
    ''' Setting TopMost to True then False brings 计算结果 in front of other windows without keeping it
    ''' on top. Both counts are then set to 1. 计算 is enabled only for the PerformClick, because a
    ''' disabled button ignores PerformClick. It and the five buttons are then left disabled.
    ''' </summary>
    Private Sub 计算未激活_Click(sender As Object, e As EventArgs) Handles 计算未激活.Click
        计算结果.TopMost = True
        计算结果.TopMost = False
        计算结果.Show()
        坐标数.Text = 1
        坐标现个数.Text = 1
        计算结果.计算.Enabled = True
        计算结果.计算.PerformClick()
        计算结果.计算.Enabled = False
        计算结果.Button1.Enabled = False
        计算结果.Button2.Enabled = False
        计算结果.Button3.Enabled = False
        计算结果.Button4.Enabled = False
        计算结果.Button5.Enabled = False
    End Sub

    ''' <summary>
    ''' Shows the current date and time on every tick, in the default string format.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        当前时间.Text = Date.Now
    End Sub

    ''' <summary>
    ''' Buttons 2, 3, 4, 11 and 7 share one help form and differ only in the tab index they select
    ''' (0 to 4).
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        内容说明.Show()
        内容说明.说明选项.SelectedIndex = 0
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        内容说明.Show()
        内容说明.说明选项.SelectedIndex = 1
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        内容说明.Show()
        内容说明.说明选项.SelectedIndex = 2
    End Sub

    Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.Click
        内容说明.Show()
        内容说明.说明选项.SelectedIndex = 3
    End Sub

    Private Sub 可选工作台长度_SelectedIndexChanged(sender As Object, e As EventArgs) Handles 可选工作台长度.SelectedIndexChanged
        ' Any other entry is taken as a table length and halved; for example "800" gives 400.
        ' Non-numeric text other than this one option throws, and this handler has no error trap.
        If 可选工作台长度.Text = "对刀点在工作台中心" Then
            对刀点补偿.Text = "0"
        Else
            对刀点补偿.Text = 可选工作台长度.Text / 2
        End If

    End Sub

    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        内容说明.Show()
        内容说明.说明选项.SelectedIndex = 4
    End Sub

    Private Sub 读旧数据选择_CheckedChanged(sender As Object, e As EventArgs) Handles 读旧数据选择.CheckedChanged
        ' The two loaders share one position; only one is visible at a time, depending on the
        ' checkbox.
        If 读旧数据选择.Checked = False Then
            读取旧数据.Visible = False
            读取.Visible = True
        End If

        If 读旧数据选择.Checked = True Then
            读取旧数据.Visible = True
            读取.Visible = False
        End If
    End Sub

    Private Sub 读取旧数据_Click(sender As Object, e As EventArgs) Handles 读取旧数据.Click
        ' The older layout starts with the tool-point compensation. Each field then has its own
        ' block of ten lines, followed by the count and finally the remark. 坐标现个数, 机床数据组 and the
        ' calculator values are not read.
        MsgBox("即将打开旧版本的数据，请仔细检查")
        打开工具.FileName = ""
        打开工具.Filter = "文件|*"
        打开工具.InitialDirectory = My.Application.Info.DirectoryPath

        Dim a As Single
        If 打开工具.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
            Exit Sub
        End If

        On Error GoTo 有错误
        ' Unlike 读取_Click, a dialog error here is not trapped, because On Error is set only after
        ' the dialog.
        FileOpen(1, 打开工具.FileName, OpenMode.Input, OpenAccess.Read)
        对刀点补偿.Text = LineInput(1)
        X偏移.Text = LineInput(1)
        Z偏移.Text = LineInput(1)
        X轴补偿.Text = LineInput(1)
        Y轴补偿1.Text = LineInput(1)
        Y轴补偿2.Text = LineInput(1)
        For a = 0 To 9
            角text1(a).text = LineInput(1)
        Next

        For a = 0 To 9
            轴X1(a).text = LineInput(1)
        Next

        For a = 0 To 9
            轴Y1(a).text = LineInput(1)
        Next

        For a = 0 To 9
            轴Z1(a).text = LineInput(1)
        Next

        For a = 0 To 9
            坐标G1(a).text = LineInput(1)
        Next
        坐标数.Text = LineInput(1)
        备注.Text = Replace(LineInput(1), "@+@", vbNewLine)
        FileClose(1)
        文件名.Text = 打开工具.SafeFileName
        Exit Sub
有错误:
        MsgBox("打开的文件有问题")
        FileClose(1)
    End Sub

    Private Sub JixiebuchangBindingSource_CurrentChanged(sender As Object, e As EventArgs) Handles JixiebuchangBindingSource.CurrentChanged

    End Sub

    Private Sub Panel4_Paint(sender As Object, e As PaintEventArgs) Handles Panel4.Paint

    End Sub

    Private Sub QQ空间地址_TextChanged(sender As Object, e As EventArgs) Handles QQ空间地址.TextChanged

    End Sub

    Private Sub 电脑序列号_MouseDown(sender As Object, e As MouseEventArgs) Handles 电脑序列号.MouseDown

        ' Copies the serial text to the clipboard on mouse down and confirms with a message.
        Clipboard.SetText(电脑序列号.Text)
        MsgBox("序列号已经复制", , "注意")
    End Sub
End Class
