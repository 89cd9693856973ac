Option Compare Text

Partial Public Class 主界面
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reads the activation file's three lines and maps the first back to digits and separators. It
    ''' removes a number derived from the other two and the serial, then requires the expiry in
    ''' field 1 to be a date whose year equals line two and whose month equals line three. It then
    ''' checks today against a day recorded in a second file. Any failure goes to cuowu.
    ''' </summary>
    Private Sub 计算使用期限_Click(sender As Object, e As EventArgs) Handles 计算使用期限.Click
        Dim 返回解密结果 As String
        Dim result() As String
        Dim 使用期限文件 As String
        Dim 读取到的时间 As Date
        Dim 文件名 As String
        Dim 比较时间 As Date
        Dim 密码 As String

        返回解密结果 = ""
        文件名 = "C:\卧加坐标计算密码2"
        ' Dir returns an empty string when the file is missing, so a missing activation file is
        ' denied straight away.
        If Dir(文件名, FileAttribute.Normal) = "" Then
            GoTo cuowu
        End If

        Try
            FileOpen(1, 文件名, OpenMode.Input, OpenAccess.Read)

            返回解密结果 = LineInput(1)
            ' These two lines feed both the derived number below and the year and month checks.
            Dim 随机数3 As String = LineInput(1)
            Dim 时间3 As String = LineInput(1)
            FileClose(1)

            密码 = Replace(返回解密结果, "I", "-")
            密码 = Replace(密码, "H", "|")
            密码 = Replace(密码, "K", ".")
            密码 = Replace(密码, "DD", "9")
            密码 = Replace(密码, "Z", "8")
            密码 = Replace(密码, "C", "7")
            密码 = Replace(密码, "Y", "6")
            密码 = Replace(密码, "B", "5")
            密码 = Replace(密码, "X", "4")
            密码 = Replace(密码, "AA", "3")
            密码 = Replace(密码, "G", "2")
            密码 = Replace(密码, "F", "1")
            密码 = Replace(密码, "EE", "0")

            Dim 替换数3 As Double = 随机数3 * 随机数3 * 时间3 + 电脑序列号.Text
            密码 = Replace(密码, 替换数3, "/")

            ' If there is no "|" in the text, result(1) raises an error, which the Catch below
            ' turns into a denial.
            result = Split(密码, "|")  '分割 result(0)ID码  result(1)日期时间
            使用期限.Text = result(1)
            ' Each failed check sets 使用期限 to 0 before denying.
            If IsDate(使用期限.Text) = False Then
                使用期限.Text = 0
                GoTo cuowu
            End If
            If DateAndTime.Year(使用期限.Text) <> 随机数3 Then
                使用期限.Text = 0
                GoTo cuowu
            End If
            If DateAndTime.Month(使用期限.Text) <> 时间3 Then
                使用期限.Text = 0
                GoTo cuowu
            End If
        Catch
            ' Also runs when an index or conversion fails after the file was already closed.
            FileClose(1) '可能文件不存在，则跳转到此
            GoTo cuowu
        Finally

        End Try

        '时间系统尝试获取
        Dim Windows目录文件目录 As String
        Dim Windows目录文件 As String
        Windows目录文件目录 = "C:\Windows\date"
        ' This file holds the last day the program passed this check. It is created with today's
        ' date if missing.
        Windows目录文件 = "C:\Windows\date\wjzbjs.dat"
        比较时间 = 使用期限.Text

        Try
            If Dir(Windows目录文件, FileAttribute.Normal) = "" Then
                '文件不存在则创建
                If Dir(Windows目录文件目录, FileAttribute.Directory) = "" Then
                    MkDir(Windows目录文件目录)
                End If
' The inner Catch jumps back here, so an unreadable recorded date is overwritten with today.
L4:
                FileOpen(1, Windows目录文件, OpenMode.Output, OpenAccess.Default)
                PrintLine(1, Today)
                FileClose(1)      ' 关闭文件。
                If Today > 比较时间 Then
                    MsgBox("软件已过期.1")
                    GoTo cuowu
                End If
            Else
                '文件存在则读取
                Try
                    FileOpen(1, Windows目录文件, OpenMode.Input, OpenAccess.Default) ' 打开文件以便输入。
                    使用期限文件 = LineInput(1)
                    读取到的时间 = 使用期限文件
                    FileClose(1)      ' 关闭文件。

                Catch
                    FileClose(1)      ' 关闭文件。
                    GoTo L4
                End Try

                ' A recorded day later than today means the clock went back. End stops the whole
                ' program, not just this form.
                If Today < 读取到的时间 Then  '系统时间在其之前
                    MsgBox("系统时间有问题，可能不准确修改过系统时间")
                    End
                End If

                ' Even on expiry, the recorded day is moved to today before use is denied.
                If Today > 比较时间 Then
                    FileOpen(1, Windows目录文件, OpenMode.Output, OpenAccess.Default)
                    PrintLine(1, Today)
                    FileClose(1)      ' 关闭文件。
                    MsgBox("软件已过期.2")
                    GoTo cuowu
                End If
                ' Each passing run moves the recorded day forward, so a later clock rollback is
                ' caught.
                FileOpen(1, Windows目录文件, OpenMode.Output, OpenAccess.Default)
                PrintLine(1, Today)
                FileClose(1)      ' 关闭文件。
            End If
        Catch exception As Exception
            ' Any error in this block, such as no right to create the folder, ends the program
            ' after showing Err.Number.
            MsgBox("对不起，读取文件失败：【1】请用最高权限打开【2】可能功能被杀毒软件限制")
            MsgBox("报警号err.number " & Err.Number)
            End
        End Try

        ' 计算 is enabled only after every check passes.
        Me.计算.Enabled = True
        Exit Sub
cuowu:
        MsgBox("对不起，您没有使用权,激活请点左下角红色按钮.")
        Me.计算.Enabled = False
        Me.计算未激活.Visible = True

        Me.坐标数.Text = 1
        ' Setting 判断过程结束 makes 验证激活_Click return at once, so this denial stands.
        Me.坐标数.Enabled = False

        判断过程结束 = True
    End Sub

    ''' <summary>
    ''' With 复合运算 checked, each field is evaluated as an expression before 计算结果 runs. Only the six
    ''' offset fields get their typed text back afterwards. The row fields keep their evaluated
    ''' values.
    ''' </summary>
    Private Sub 计算_Click(sender As Object, e As EventArgs) Handles 计算.Click
        '考虑到已经编辑好的坐标，如果在其基础上再修改偏移量是不合理的，所以 复合运算已经撤消了，
        '现在复合运算 是专用于 当编辑好初始6位或9位基本值后，用于快速运算到其他项的。--意思就是运算时不需要连续运算，只计算1次即可
        Dim 原X偏移, 原Z偏移, 原对刀点补偿, 原X轴补偿, 原Y轴补偿1, 原Y轴补偿2 As String
        Dim i As Integer

        ' Eval creates a new script control on every call.
        If 复合运算.Checked Then
            Try
                'TextBox.text不是变量，必须先保存为变量备份，否则在后面计算中破坏后就不能恢复了，用此保存的初始值再处理也不好用
                '原X偏移 = Me.X偏移.Text是不行的，原X偏移才是变量，而Me.X偏移.Text 是text的内容，可以赋值给原X偏移,但反过来原X偏移不代表Me.X偏移.Text
                原X偏移 = X偏移.Text
                原Z偏移 = Z偏移.Text
                原对刀点补偿 = 对刀点补偿.Text
                原X轴补偿 = X轴补偿.Text
                原Y轴补偿1 = Y轴补偿1.Text
                原Y轴补偿2 = Y轴补偿2.Text

                '算式是文本样式，计算前先转换成算式才可计算值
                Me.X偏移.Text = Eval(Me.X偏移.Text)
                Me.Z偏移.Text = Eval(Me.Z偏移.Text)
                Me.对刀点补偿.Text = Eval(Me.对刀点补偿.Text)
                Me.X轴补偿.Text = Eval(Me.X轴补偿.Text)
                Me.Y轴补偿1.Text = Eval(Me.Y轴补偿1.Text)
                Me.Y轴补偿2.Text = Eval(Me.Y轴补偿2.Text)

                ' For example, a row X of "10+5" becomes 15 and stays 15.
                For i = 0 To 坐标现个数.Text - 1
                    '算式是文本样式，计算前先转换成算式才可计算值
                    轴X1(i).text = Eval(轴X1(i).text)
                    轴Y1(i).text = Eval(轴Y1(i).text)
                    轴Z1(i).text = Eval(轴Z1(i).text)
                Next i

            Catch
                ' Going to 还原 restores all six fields, including any that were already evaluated.
                MsgBox("复合运算时，其中一项里有非法字符")
                GoTo 还原
            End Try
        End If

        ' 原Z偏移 takes the corrected value, so 还原 keeps 0.00001. The calculation is skipped this
        ' time.
        If Z偏移.Text = 0 Then
            MsgBox("【项目一】Z偏移 不能为 0 , 将自动更正")
            Z偏移.Text = "0.00001"
            原Z偏移 = Z偏移.Text
            GoTo 还原
        End If
        ' 坐标数 must lie between 0 and 坐标现个数.
        If Val(坐标数.Text) > Val(坐标现个数.Text) Or 坐标数.Text < 0 Then
            MsgBox("【项目5】坐标数 有误")
            GoTo 还原
        End If
        计算结果.TopMost = True
        计算结果.TopMost = False
        计算结果.Show()
        计算结果.计算.PerformClick()

还原:
        ' Without 复合运算, the 原 variables are never set, and this block does not run.
        If 复合运算.Checked Then
            '全部再还原成数字了，以便下次运算
            Me.X偏移.Text = 原X偏移
            Me.Z偏移.Text = 原Z偏移
            Me.对刀点补偿.Text = 原对刀点补偿
            Me.X轴补偿.Text = 原X轴补偿
            Me.Y轴补偿1.Text = 原Y轴补偿1
            Me.Y轴补偿2.Text = 原Y轴补偿2
        End If
    End Sub

    ''' <summary>
    ''' Accepts only when the text of serial*3.14+2 equals field 0 of the mapped file and field 2 is
    ''' a date no later than now.
    ''' </summary>
    Private Sub 验证激活_Click(sender As Object, e As EventArgs) Handles 验证激活.Click
        If 判断过程结束 Then
            Exit Sub
        End If

        Dim 电脑序列号密码 As String
        电脑序列号密码 = 电脑序列号.Text * 3.14 + 2

        Dim 磁盘激活密码 As String
        Dim 读到的内容 As String
        磁盘激活密码 = ""

        Dim 文件名 As String
        Dim result() As String
        Dim 比较时间 As Date
        Dim 年份日期 As Date
        文件名 = "C:\卧加坐标计算密码2"
        ' With no file, 磁盘激活密码 stays empty and 比较时间 keeps Date's default.
        If Dir(文件名, FileAttribute.Normal) <> "" Then
            Try
                FileOpen(1, 文件名, OpenMode.Input, OpenAccess.Read)

                磁盘激活密码 = LineInput(1)
                Dim 随机数2 As String = LineInput(1)
                Dim 时间2 As String = LineInput(1)
                FileClose(1)

                读到的内容 = Replace(磁盘激活密码, "I", "-")
                读到的内容 = Replace(读到的内容, "H", "|")
                读到的内容 = Replace(读到的内容, "K", ".")
                读到的内容 = Replace(读到的内容, "DD", "9")
                读到的内容 = Replace(读到的内容, "Z", "8")
                读到的内容 = Replace(读到的内容, "C", "7")
                读到的内容 = Replace(读到的内容, "Y", "6")
                读到的内容 = Replace(读到的内容, "B", "5")
                读到的内容 = Replace(读到的内容, "X", "4")
                读到的内容 = Replace(读到的内容, "AA", "3")
                读到的内容 = Replace(读到的内容, "G", "2")
                读到的内容 = Replace(读到的内容, "F", "1")
                读到的内容 = Replace(读到的内容, "EE", "0")

                ' This is the same derived number as in 计算使用期限_Click, with the operands in the
                ' other order.
                Dim 替换数2 As Double = 电脑序列号.Text + 随机数2 * 随机数2 * 时间2
                读到的内容 = Replace(读到的内容, 替换数2, "/")
                result = Split(读到的内容, "|")  '分割 result(0)ID码  result(1)日期时间
                磁盘激活密码 = result(0)
                比较时间 = result(2)
            Catch
                ' An error leaves the values read so far. 比较时间 stays at its default if field 2 was
                ' not reached.
                FileClose(1) '可能文件不存在，则跳转到此
            Finally

            End Try
        End If

        '验证磁盘密码有读取到的密码，用两个密码比较判断激活是否正确，正确则往下进行
        If Now < 比较时间 Then
            MsgBox("1:系统时间比激活码早，请修改正确时间。")
            Me.Close()
        End If
        ' 年份日期 is never assigned, so equality means no date was read from the file.
        If 比较时间 = 年份日期 Then
            MsgBox("2:软件比较新，请换激活码。")
            Me.Close()
        End If

        ' The Double is compared as text, so the stored field must match its exact string form.
        If 电脑序列号密码 <> 磁盘激活密码 Then
            MsgBox("对不起，您没有使用权,激活请点左下角红色按钮")
            Me.计算.Enabled = False
            Me.计算未激活.Visible = True

            Me.坐标数.Text = 1
            Me.坐标数.Enabled = False
            Exit Sub
        End If

        Me.计算.Enabled = True
    End Sub

    ''' <summary>
    ''' The shell's run opens the address with the system's default handler.
    ''' </summary>
    Private Sub Command1_Click(sender As Object, e As EventArgs) Handles Command1.Click
        ' vb 打开网址
        CreateObject("wscript.shell").run("http://blog.example/posts/1001")
    End Sub

    Private Sub 激活_Click(sender As Object, e As EventArgs) Handles 激活.Click
        激活窗.Show()
    End Sub

    Private Sub 机床数据组_SelectedIndexChanged(sender As Object, e As EventArgs) Handles 机床数据组.SelectedIndexChanged
    End Sub

    ''' <summary>
    ''' The button is disabled after one fill, so the machine list is not loaded twice.
    ''' </summary>
    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        机床数据组.DataSource = JixiebuchangBindingSource
        机床数据组.DisplayMember = "机床名"
        ' Fill loads the machine rows that 机床数据组 shows through the binding source.
        JixiebuchangTableAdapter.Fill(Me.机床机械坐标参考OLEDB12DataSet.jixiebuchang)

        Button6.Enabled = False
    End Sub
End Class
