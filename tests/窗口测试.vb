Imports System.IO

Public Class 窗口测试
    ''' <summary>
    ''' Default instance of the help window, which every help button shares.
    ''' </summary>
    Private ReadOnly Property 说明 As 内容说明
        Get
            Return Global.卧加坐标计算.My.MyProject.Forms.内容说明
        End Get
    End Property

    <Fact>
    Public Sub 内容说明_各按钮打开对应页()
        启动主界面()
        运行(Sub()
               ' Each pair is a 主界面 button and the 说明选项 page it must show. Page 5 is opened only
               ' from the activation window.
               For Each 按钮页 In {(主.Button2, 0), (主.Button3, 1), (主.Button4, 2), (主.Button11, 3), (主.Button7, 4), (主.Button8, 6)}
                   按钮页.Item1.PerformClick()
                   Assert.True(说明.Visible)
                   Assert.Equal(按钮页.Item2, 说明.说明选项.SelectedIndex)
               Next
               主.激活.PerformClick()
               Global.卧加坐标计算.My.MyProject.Forms.激活窗.Button3.PerformClick()
               Assert.Equal(5, 说明.说明选项.SelectedIndex)
               Assert.NotNull(说明.二维码.Image)
           End Sub)
    End Sub

    ''' <summary>Opens 智能计算 from 主界面 with X轴补偿 5 and 对刀点补偿 400, then 填写 types and clicks.</summary>
    Private Function 智能计算(ByVal 填写 As Action) As List(Of String)
        启动主界面()
        Return 运行(Sub()
                      主.X轴补偿.Text = "5"
                      主.对刀点补偿.Text = "400"
                      主.Button1.PerformClick()
                      填写()
                  End Sub)
    End Function

    ''' <summary>
    ''' Reads both offsets on the UI thread, which owns the controls.
    ''' </summary>
    Private Function 偏移() As String()
        Dim 值 As String() = Nothing
        运行(Sub() 值 = {主.X偏移.Text, 主.Z偏移.Text})
        Return 值
    End Function

    <Fact>
    Public Sub 智能计算_方法1()
        智能计算(Sub()
                 智能.方法1X.Text = "-100"
                 智能.方法1Z.Text = "-360"
                 智能.方法1计算.PerformClick()
             End Sub)
        ' Method 1 adds X轴补偿 to X and 对刀点补偿 to Z: -100 + 5 = -95 and -360 + 400 = 40.
        Assert.Equal({"-95.0000", "40.0000"}, 偏移())
        ' The entered values are also kept in the module fields 智能计算1X and 智能计算1Z.
        Assert.Equal({"-100", "-360"}, {智能计算1X, 智能计算1Z})
    End Sub

    <Fact>
    Public Sub 智能计算_方法2()
        智能计算(Sub()
                 智能.方法2X.Text = "-200"
                 智能.方法2Z.Text = "-350"
                 智能.方法2长.Text = "-100"
                 智能.方法2销.Text = "20"
                 智能.方法2计算.PerformClick()
             End Sub)
        ' Z偏移 again adds 对刀点补偿: -350 + 400 = 50.
        Assert.Equal({"-255.0000", "50.0000"}, 偏移())
    End Sub

    <Fact>
    Public Sub 智能计算_方法3()
        智能计算(Sub()
                 智能.方法3角度.Text = "90"
                 智能.方法3X.Text = "-45"
                 智能.方法3Z.Text = "-370"
                 智能.方法3计算.PerformClick()
             End Sub)
        ' At 90° the roles swap: X偏移 30 is -370 + 400, and Z偏移 40 is 45 - 5.
        Assert.Equal({"30.0000", "40.0000"}, 偏移())
    End Sub

    <Fact>
    Public Sub 智能计算_非数字不改动()
        智能计算1X = "7"
        Dim 消息 = 智能计算(Sub()
                             智能.方法1X.Text = "1O0"
                             智能.方法1计算.PerformClick()
                         End Sub)
        Assert.Equal({"内容可能填写错误，请检查：可能含有数字以外的字符"}, 消息)
        ' The offsets keep their start values and the stored field keeps 7, so the refused input
        ' wrote nothing.
        Assert.Equal({"0", "0.000001"}, 偏移())
        Assert.Equal("7", 智能计算1X)
    End Sub

    <Fact>
    Public Sub 激活_写入激活码_乱激活被拒_重启仍未激活()
        Dim 激活文件 = Path.Combine(工作目录, "C:", "卧加坐标计算密码2")
        启动主界面()
        Dim 激活窗 As 激活窗 = Nothing
        Dim 主窗 As 主界面 = Nothing
        运行(Sub()
               主窗 = 主
               主.激活.PerformClick()
               激活窗 = Global.卧加坐标计算.My.MyProject.Forms.激活窗
               Assert.Equal("1479686400", 激活窗.电脑序列号.Text)
           End Sub)
        Assert.Equal({"请不要乱激活"}, 运行(Sub()
                                          激活窗.激活码.Text = "激活码"
                                          激活窗.Button1.PerformClick()
                                      End Sub))
        ' A rejected code writes no activation file.
        Assert.False(File.Exists(激活文件))
        Dim 消息 = 运行(Sub()
                          激活窗.激活码.Text = "FGAAX"
                          激活窗.Button1.PerformClick()
                          ' Accepting a code disposes 主界面 before the message box is answered.
                          Assert.True(主窗.IsDisposed)
                      End Sub)
        Assert.Equal({"激活成功,请重新打开"}, 消息)
        Try
            Assert.Equal({"FGAAX"}, File.ReadAllLines(激活文件))
            ' A restart with that file present still shows the licence message and leaves 计算
            ' disabled.
            Assert.Equal({"对不起，您没有使用权,激活请点左下角红色按钮."}, 启动主界面())
            运行(Sub() Assert.False(主.计算.Enabled))
        Finally
            ' Deleting the file lets later tests start unactivated.
            File.Delete(激活文件)
        End Try
    End Sub
End Class
