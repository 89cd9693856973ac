Imports System.IO

Public Class 复合运算测试
    ''' <summary>
    ''' With 复合运算 on, offsets and row cells may hold arithmetic. X偏移 10+20 makes 30, so row 1 at 0°
    ''' gives 30. Row 2 at 90° gives -40 + 2*(3+4) = -26.
    ''' </summary>
    <Fact>
    Public Sub 复合运算_算式与数字结果相同且字段复原()
        启动主界面()
        已激活()
        运行(Sub()
               主.复合运算.Checked = True
               主.X偏移.Text = "10+20"
               主.Z偏移.Text = "40"
               轴X1(1).Text = "2*(3+4)"
           End Sub)
        运行(Sub() 主.计算.PerformClick())
        运行(Sub()
               Assert.Equal("30.0000", 结果.轴X2(0).Text)
               Assert.Equal("-26.0000", 结果.轴X2(1).Text)
               ' After the computation the typed expression is put back into X偏移.
               Assert.Equal("10+20", 主.X偏移.Text)
               结果.关闭.PerformClick()
           End Sub)
    End Sub

    <Fact>
    Public Sub 复合运算_非法字符()
        启动主界面()
        已激活()
        运行(Sub() 主.复合运算.Checked = True)
        Dim 消息 = 运行(Sub()
                          主.X偏移.Text = "1+a"
                          主.计算.PerformClick()
                      End Sub)
        ' A letter in an expression raises this text in the first message box.
        Assert.Equal("复合运算时，其中一项里有非法字符", 消息(0))
    End Sub

    <Fact>
    Public Sub 更新反馈与索取激活码_交给系统打开()
        Dim 目录 = Path.Combine(工作目录, "opener")
        Dim 记录 = Path.Combine(目录, "opened.txt")
        Directory.CreateDirectory(目录)
        ' A fake xdg-open placed first on PATH appends its argument to opened.txt, so the pages
        ' are recorded instead of opened.
        File.WriteAllText(Path.Combine(目录, "xdg-open"), "#!/bin/sh" & vbLf & "echo ""$1"" >> """ & 记录 & """" & vbLf)
        Process.Start("chmod", "+x """ & Path.Combine(目录, "xdg-open") & """").WaitForExit()
        Environment.SetEnvironmentVariable("PATH", 目录 & ":" & Environment.GetEnvironmentVariable("PATH"))
        启动主界面()
        运行(Sub() 主.Command1.PerformClick())
        运行(Sub()
               主.激活.PerformClick()
               Global.卧加坐标计算.My.MyProject.Forms.激活窗.Command1.PerformClick()
           End Sub)
        Dim 时限 = Date.Now.AddSeconds(10)
        ' The opener runs as a separate process that nothing waits on, so the log is polled for up
        ' to ten seconds until both lines exist.
        While (Not File.Exists(记录) OrElse File.ReadAllLines(记录).Length < 2) AndAlso Date.Now < 时限
            Threading.Thread.Sleep(100)
        End While
        Assert.Equal({"http://blog.example/posts/1001", "http://blog.example/activation"}, File.ReadAllLines(记录))
    End Sub
End Class
