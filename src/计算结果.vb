' Shows a results grid that turns each group's angle and axis values into corrected X, Y and Z
' values and writes them out as machine program text. Load builds one row of read-only boxes per
' group counted by 主界面.坐标现个数 inside 框6, and the ArrayLists keep those controls in row order so
' later handlers can index a row by K or i. 计算 fills the rows from the matching 1-series controls
' and the main form's compensation fields. The export buttons read only the 2-series boxes, so
' they write the initial zeros until 计算 has run. Every export shares 保存路径函数 and the flag 判断过程结束 to
' pick a path or abandon saving.
Option Compare Text
Public Class 计算结果
    ''' <summary>
    ''' Each list holds one column; entry i in every list is the control for row i, added by Load in
    ''' the same order.
    ''' </summary>
    Public 序列2 As New ArrayList
    Public 角text2 As New ArrayList
    Public 轴X2 As New ArrayList
    Public 轴Y2 As New ArrayList
    Public 轴Z2 As New ArrayList
    Public 坐标G2 As New ArrayList

    ''' <summary>
    ''' 临时文件 is the path actually opened, 临时文件名 the name shown in the closing message, and 临时路径 the
    ''' default path in the program folder.
    ''' </summary>
    Public 临时文件, 临时文件名, 临时路径 As String

    ''' <summary>
    ''' Set True only when the save dialog is cancelled; every export checks it right after choosing
    ''' a path and stops.
    ''' </summary>
    Private 判断过程结束 As Boolean

    ''' <summary>
    ''' On OK both 临时文件名 and 临时文件 become the full chosen path, so the later message shows the whole
    ''' path; on cancel only the flag changes. It returns no value, so callers read 判断过程结束 instead.
    ''' </summary>
    Public Function 保存路径函数() As String
        判断过程结束 = False '自定保存路径是，如果点取消按钮，就不继续运行程序
        保存工具.FileName = 临时文件名
        保存工具.Filter = "请选择保存目录|*"
        保存工具.InitialDirectory = My.Application.Info.DirectoryPath
        If 保存工具.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
            判断过程结束 = True
        Else
            临时文件名 = 保存工具.FileName
            临时文件 = 保存工具.FileName
        End If
    End Function

    ''' <summary>
    ''' Builds rows 0 to count minus one, and a count of 0 builds nothing. Columns sit at fixed
    ''' lefts 25, 110, 220, 330 and 432, with the label at -1. Each row's top is i times (control
    ''' height plus a gap) plus 30, so the rows stack without overlapping.
    ''' </summary>
    Private Sub 计算结果_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim i As Integer = 0
        For i = 0 To 主界面.坐标现个数.Text - 1 '现个数也是原来组数
            Dim lab As New Label
            Dim text主盘 As New TextBox
            Dim textX As New TextBox
            Dim textY As New TextBox
            Dim textZ As New TextBox
            Dim text坐标号 As New TextBox

            框6.Controls.Add(lab)
            序列2.Add(lab)
            序列2(i).Font = New Font("宋体", 13)
            序列2(i).top = i * (序列2(i).height + 8) + 31 '设置步距


            序列2(i).left = -1

            序列2(i).autosize = True '自动调整文字大小
            ' Rows are numbered from 1: in 1 + i.ToString, VB converts the string back to a
            ' number, so i = 2 shows 3.
            lab.TabIndex = i
            序列2(i).text = 1 + i.ToString


            框6.Controls.Add(text主盘)
            角text2.Add(text主盘)
            角text2(i).Font = New Font("宋体", 13)
            角text2(i).width = 70
            角text2(i).textalign = HorizontalAlignment.Center
            '左边=第一开始空出的  第二高度的 设一排k个变宽一格
            角text2(i).top = i * (角text2(i).height + 4) + 30
            角text2(i).left = 25
            text主盘.TabIndex = i
            角text2(i).text = "0"
            角text2(i).readonly = True


            框6.Controls.Add(textX)
            轴X2.Add(textX)

            轴X2(i).Font = New Font("宋体", 13)
            轴X2(i).width = 90
            轴X2(i).textalign = HorizontalAlignment.Center
            '左边=第一开始空出的  第二高度的 设一排k个变宽一格
            轴X2(i).top = i * (轴X2(i).height + 4) + 30
            轴X2(i).left = 110
            textX.TabIndex = i
            轴X2(i).text = "0"
            轴X2(i).readonly = True

            框6.Controls.Add(textY)
            轴Y2.Add(textY)

            轴Y2(i).Font = New Font("宋体", 13)
            轴Y2(i).width = 90
            轴Y2(i).textalign = HorizontalAlignment.Center
            '左边=第一开始空出的  第二高度的 设一排k个变宽一格
            轴Y2(i).top = i * (轴Y2(i).height + 4) + 30
            轴Y2(i).left = 220
            textY.TabIndex = i
            轴Y2(i).text = "0"
            轴Y2(i).readonly = True


            框6.Controls.Add(textZ)
            轴Z2.Add(textZ)

            轴Z2(i).Font = New Font("宋体", 13)
            轴Z2(i).width = 90
            轴Z2(i).textalign = HorizontalAlignment.Center
            '左边=第一开始空出的  第二高度的 设一排k个变宽一格
            轴Z2(i).top = i * (轴Z2(i).height + 4) + 30
            轴Z2(i).left = 330
            textZ.TabIndex = i
            轴Z2(i).text = "0"
            轴Z2(i).readonly = True


            框6.Controls.Add(text坐标号)
            坐标G2.Add(text坐标号)

            坐标G2(i).Font = New Font("宋体", 13)
            坐标G2(i).width = 40
            坐标G2(i).textalign = HorizontalAlignment.Center
            '左边=第一开始空出的  第二高度的 设一排k个变宽一格
            坐标G2(i).top = i * (坐标G2(i).height + 4) + 30
            坐标G2(i).left = 432

            text坐标号.TabIndex = i
            坐标G2(i).text = "0"
            坐标G2(i).readonly = True
        Next i
    End Sub

    ''' <summary>
    ''' Rotates the offset point (X0, Z0) by each row's angle and adds the result to that row's X
    ''' and Z values, minus the compensations. Y only gets the difference of the two Y compensations
    ''' added.
    ''' </summary>
    Private Sub 计算_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 计算.Click
        Dim B, C As Single
        On Error GoTo 出错
        Dim A, Y, K As Single
        Dim Z, X0, Z0, 角度 As Single
        Z0 = 主界面.Z偏移.Text
        X0 = 主界面.X偏移.Text
        Y = 主界面.坐标现个数.Text - 1 '原来和现在可以不一样
        ' Any non-numeric field raises a conversion error here or below. That jumps to 出错, which
        ' shows the message and closes the form.
        ' With Z0 = 0, X0 / Z0 is ±infinity and Atan gives ±90°; with X0 = 0 too, A is 0.
        A = If(X0 = 0, 0, X0 / Z0)
        ' Sign of Z0, -1 for negative Z0, else +1. Atan alone only covers ±90°, so the radius keeps
        ' Z0's sign to rebuild points with negative Z0.
        Dim 符号 As Single = If(Z0 < 0, -1, 1)

        角度 = Format(Math.Atan(A) * 180 / Math.PI, "###0.000000")
        ' Signed radius. For example, X0 = 3 and Z0 = -4 give 角度 = -36.869898 and Z = -5.
        Z = Format(Math.Sqrt(X0 * X0 + Z0 * Z0) * 符号, "###0.000000")
        For K = 0 To Y
            角text2(K).Text = 角text1(K).text
            ' B and C place the rotated point. With X0 = 3 and Z0 = 4 (Z = 5, 角度 = 36.869898), a
            ' row angle of 0 gives B = 3 and C = 4, and an angle of 90 gives B = -4 and C = 3.
            ' With Z0 = -4, an angle of 0 gives B = 3 and C = -4, which is the original point.
            ' Format rounds the value to seven decimals before it is stored back as a Single.
            B = Format(Z * Math.Sin((角度 - 角text2(K).Text) * Math.PI / 180), "###0.0000000")
            C = Format(Z * Math.Cos((角度 - 角text2(K).Text) * Math.PI / 180), "###0.0000000")
            轴X2(K).text = Format(轴X1(K).Text * 1 + B - 主界面.X轴补偿.Text, "###0.0000")
            轴Z2(K).Text = Format(轴Z1(K).Text * 1 + C - 主界面.对刀点补偿.Text, "###0.0000")
            轴Y2(K).Text = Format(主界面.Y轴补偿2.Text * 1 - 主界面.Y轴补偿1.Text + 轴Y1(K).Text, "###0.0000")
            坐标G2(K).Text = 坐标G1(K).Text
        Next K
        ' The summary boxes show the sign, the base angle, the signed radius, and B and C of the
        ' last row computed; with a count of 0 the loop is skipped and B and C stay 0.
        Text1.Text = 符号


        Text2.Text = 角度
        Text3.Text = Z
        Text4.Text = B
        Text5.Text = C
        Exit Sub
出错:
        ' Clicking 关闭 runs 删除动态组 before the form closes.
        MsgBox("内容可能填写错误，请检查：可能含有数字以外的字符")
        关闭.PerformClick()
    End Sub

    Private Sub 关闭_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 关闭.Click
        删除动态组()
        Me.Close()
    End Sub


    ''' <summary>
    ''' Removes the row controls by index from 0 to 主界面.坐标现个数 minus one, so that count must still
    ''' match the number of rows Load built. The ArrayLists keep their entries afterwards.
    ''' </summary>
    Public Function 删除动态组()
        Dim i As Integer = 0
        For i = 0 To 主界面.坐标现个数.Text - 1 '现个数也是原来组数
            框6.Controls.Remove(序列2(i))
            框6.Controls.Remove(角text2(i))
            框6.Controls.Remove(轴X2(i))
            框6.Controls.Remove(轴Y2(i))
            框6.Controls.Remove(轴Z2(i))
            框6.Controls.Remove(坐标G2(i))
        Next i
    End Function

    ''' <summary>
    ''' Writes one three-line block per row, X then Y then Z, each keyed by the row's 坐标G2 text;
    ''' OpenMode.Output replaces any existing file. Example: a row with G2 = 54 and X = 12.3456
    ''' writes (X)[#_WZP54[1]]=12.3456.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim Y As Single : Y = 主界面.坐标现个数.Text - 1
        临时文件名 = "O1234"
        临时路径 = My.Application.Info.DirectoryPath & "\" & 临时文件名
        临时文件 = 临时路径
        ' Without 选择目录 the file goes to the program folder under the fixed name, and the flag is
        ' cleared here so an earlier cancel does not block this save.
        If 选择目录.Checked Then
            保存路径函数()
        Else
            临时文件 = 临时路径
            判断过程结束 = False
        End If
        If 判断过程结束 Then Exit Sub '判断是否抛弃保存路径设置

        ' File number 1 is used by every file handler on this form; each one closes it before
        ' returning.
        FileOpen(1, 临时文件, OpenMode.Output)
        PrintLine(1, "%O1234")
        For i = 0 To Y
            PrintLine(1, "(X)[#_WZP" & 坐标G2(i).text & "[1]]=" & 轴X2(i).text)
            PrintLine(1, "(Y)[#_WZP" & 坐标G2(i).text & "[2]]=" & 轴Y2(i).text)
            PrintLine(1, "(Z)[#_WZP" & 坐标G2(i).text & "[3]]=" & 轴Z2(i).text)
        Next i
        PrintLine(1, "M30%")
        FileClose(1)
        MsgBox("保存的数据，在本软件同个文件夹里!【文件名：" & 临时文件名 & "】")
    End Sub

    ''' <summary>
    ''' Same flow as Button1, but with no header line and a plain M30 trailer.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim Y As Single : Y = 主界面.坐标现个数.Text - 1
        临时文件名 = "OKUMA.MIN"
        临时路径 = My.Application.Info.DirectoryPath & "\" & 临时文件名
        If 选择目录.Checked Then
            保存路径函数()
        Else
            临时文件 = 临时路径
            判断过程结束 = False
        End If
        If 判断过程结束 Then Exit Sub '判断是否抛弃保存路径设置
        FileOpen(1, 临时文件, OpenMode.Output)
        For i = 0 To Y
            PrintLine(1, "(X)VZOFX[" & 坐标G2(i).text & "]=" & 轴X2(i).text)
            PrintLine(1, "(Y)VZOFY[" & 坐标G2(i).text & "]=" & 轴Y2(i).text)
            PrintLine(1, "(Z)VZOFZ[" & 坐标G2(i).text & "]=" & 轴Z2(i).text)
        Next i
        PrintLine(1, "M30")
        FileClose(1)
        MsgBox("保存的数据，在本软件同个文件夹里!【文件名：" & 临时文件名 & "】")
    End Sub

    ''' <summary>
    ''' Same flow; the bracketed index expression is written as text with the row's 坐标G2 value
    ''' placed inside it.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim Y As Single : Y = 主界面.坐标现个数.Text - 1
        临时文件名 = "mazak.EIA"
        临时路径 = My.Application.Info.DirectoryPath & "\" & 临时文件名
        If 选择目录.Checked Then
            保存路径函数()
        Else
            临时文件 = 临时路径
            判断过程结束 = False
        End If
        If 判断过程结束 Then Exit Sub '判断是否抛弃保存路径设置

        FileOpen(1, 临时文件, OpenMode.Output)
        For i = 0 To Y
            PrintLine(1, "(X)#[70000+[" & 坐标G2(i).text & "-1]*20+1]=" & 轴X2(i).text)
            PrintLine(1, "(Y)#[70000+[" & 坐标G2(i).text & "-1]*20+2]=" & 轴Y2(i).text)
            PrintLine(1, "(Z)#[70000+[" & 坐标G2(i).text & "-1]*20+3]=" & 轴Z2(i).text)
        Next i
        PrintLine(1, "M30")
        FileClose(1)
        MsgBox("保存的数据，在本软件同个文件夹里!【文件名：" & 临时文件名 & "】")
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Dim Y As Single : Y = 主界面.坐标现个数.Text - 1
        临时文件名 = "XinDai.NC"
        临时路径 = My.Application.Info.DirectoryPath & "\" & 临时文件名
        If 选择目录.Checked Then
            保存路径函数()
        Else
            临时文件 = 临时路径
            判断过程结束 = False
        End If
        If 判断过程结束 Then Exit Sub '判断是否抛弃保存路径设置

        FileOpen(1, 临时文件, OpenMode.Output)
        PrintLine(1, "%@MACRO")
        For i = 0 To Y
            PrintLine(1, "#[20020+(" & 坐标G2(i).text & "-1)*20+1]=" & 轴X2(i).text & "; // X")
            PrintLine(1, "#[20020+(" & 坐标G2(i).text & "-1)*20+2]=" & 轴Y2(i).text & "; // Y")
            PrintLine(1, "#[20020+(" & 坐标G2(i).text & "-1)*20+3]=" & 轴Z2(i).text & "; // Z")
        Next i
        PrintLine(1, "M30;")
        FileClose(1)
        MsgBox("保存的数据，在本软件同个文件夹里!【文件名：" & 临时文件名 & "】")
    End Sub

    ''' <summary>
    ''' Each line is built as prefix, row number, suffix and value, between the 程序头 and 程序尾 lines.
    ''' Example: with X前缀 "#A", X后缀 "=", G2 = 54 and X = 12.3456, it writes #A54=12.3456. The
    ''' message does not name the file.
    ''' </summary>
    Private Sub DIY程序_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DIY程序.Click
        Dim Y As Single : Y = 主界面.坐标现个数.Text - 1
        临时文件名 = DIY名.Text
        临时路径 = My.Application.Info.DirectoryPath & "\" & 临时文件名
        If 选择目录.Checked Then
            保存路径函数()
        Else
            临时文件 = 临时路径
            判断过程结束 = False
        End If
        If 判断过程结束 Then Exit Sub '判断是否抛弃保存路径设置

        FileOpen(1, 临时文件, OpenMode.Output)
        PrintLine(1, 程序头.Text)
        For i = 0 To Y
            PrintLine(1, X前缀.Text & 坐标G2(i).text & X后缀.Text & 轴X2(i).text)
            PrintLine(1, Y前缀.Text & 坐标G2(i).text & Y后缀.Text & 轴Y2(i).text)
            PrintLine(1, Z前缀.Text & 坐标G2(i).text & Z后缀.Text & 轴Z2(i).text)
        Next i
        PrintLine(1, 程序尾.Text)
        FileClose(1)
        MsgBox("保存的数据，在本软件同个文件夹里!【文件名：自定义名称】")
    End Sub

    ''' <summary>
    ''' Stores the template as eight lines in a fixed order. 打开变量 reads them back in the same order,
    ''' so the two must change together.
    ''' </summary>
    Private Sub 保存变量_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 保存变量.Click
        Dim 保存后变量() As String
        保存工具.FileName = DIY名.Text
        保存工具.Filter = "默认保存目录为【系统名】请手动创建|*"
        保存工具.InitialDirectory = My.Application.Info.DirectoryPath & "\系统名"
        ' Any error here, such as a missing 系统名 folder, skips to the end, which shows a message
        ' and closes file 1.
        On Error GoTo 放弃保存系统
        If 保存工具.ShowDialog() = Windows.Forms.DialogResult.Cancel Then Exit Sub
        FileOpen(1, 保存工具.FileName, OpenMode.Output)
        PrintLine(1, 程序头.Text)
        PrintLine(1, X前缀.Text)
        PrintLine(1, X后缀.Text)
        PrintLine(1, Y前缀.Text)
        PrintLine(1, Y后缀.Text)
        PrintLine(1, Z前缀.Text)
        PrintLine(1, Z后缀.Text)
        PrintLine(1, 程序尾.Text)
        FileClose(1)

        保存后变量 = Split(保存工具.FileName, "\")
        ' Keeps only the text after the last backslash, the file name, as the new DIY名.
        DIY名.Text = 保存后变量(UBound(保存后变量))
        Exit Sub
放弃保存系统:
        MsgBox("保存的文件有问题")
        FileClose(1)


    End Sub

    ''' <summary>
    ''' Two error targets. 失效 covers the dialog and just ends; 放弃 covers reading. A file with fewer
    ''' than eight lines raises an error at LineInput and goes to 放弃, and the boxes already read
    ''' stay changed. 放弃 then falls through to 失效 and ends.
    ''' </summary>
    Private Sub 打开变量_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 打开变量.Click
        打开工具.FileName = ""
        打开工具.Filter = "文件|*"
        打开工具.InitialDirectory = My.Application.Info.DirectoryPath & "\系统名"
        On Error GoTo 失效
        If 打开工具.ShowDialog() = Windows.Forms.DialogResult.Cancel Then Exit Sub

        On Error GoTo 放弃

        FileOpen(1, 打开工具.FileName, OpenMode.Input, OpenAccess.Read)
        程序头.Text = LineInput(1)
        X前缀.Text = LineInput(1)
        X后缀.Text = LineInput(1)
        Y前缀.Text = LineInput(1)
        Y后缀.Text = LineInput(1)
        Z前缀.Text = LineInput(1)
        Z后缀.Text = LineInput(1)
        程序尾.Text = LineInput(1)
        FileClose(1)

        ' SafeFileName has no folder part, matching what 保存变量 puts into DIY名.
        DIY名.Text = 打开工具.SafeFileName
        Exit Sub
放弃:
        MsgBox("打开的文件有问题")
        FileClose(1)
失效:
    End Sub

    ''' <summary>
    ''' Shows or hides the template panel on each click.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        If 程序生成向导.Visible = True Then
            程序生成向导.Visible = False
        Else
            程序生成向导.Visible = True
        End If
    End Sub

    Private Sub 打印_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 打印.Click
        Dim 页设置 As New System.Drawing.Printing.PageSettings
        ' Alt+PrintScreen copies the active window to the clipboard, and that image is what
        ' PrintGraphics later prints.
        SendKeys.SendWait("%{PRTSC}") '截屏并放到系统的剪切板
        PictureBox2.Image = Clipboard.GetImage '图片放到框
        Try
            打印设置.PageSettings = 页设置
            If 打印设置.ShowDialog() = Windows.Forms.DialogResult.Cancel Then Exit Sub
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        Try
            PrintDocument1.DefaultPageSettings = 页设置 '使用默认页设置
            If PrintDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then Exit Sub      '显示“打印”对话框
            ' Removing the handler before adding it keeps exactly one PrintGraphics subscription
            ' however often 打印 is clicked. Without this, each click would add another handler and
            ' the page would be drawn again.
            RemoveHandler PrintDocument1.PrintPage, AddressOf PrintGraphics
            AddHandler PrintDocument1.PrintPage, AddressOf PrintGraphics 'Show graphics on page
            PrintDocument1.Print()           '打印
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Scales the captured image to the page's visible area and ends the job after one page.
    ''' </summary>
    Private Sub PrintGraphics(ByVal sender As Object, ByVal ev As System.Drawing.Printing.PrintPageEventArgs)
        ev.Graphics.DrawImage(PictureBox2.Image, ev.Graphics.VisibleClipBounds)
        ev.HasMorePages = False
    End Sub
End Class
