''' <summary>
''' Checks 计算 end to end: the offsets and compensations on 主界面 are combined with each row's angle
''' and values, and the results appear in 计算结果 with four decimals. Bad input raises one message box.
''' That covers a Z偏移 of 0, a 坐标数 larger than the row count and a non-numeric cell. Where the test
''' checks for it, no result window opens. The unactivated path computes only one row and disables
''' every program generator.
''' </summary>
Public Class 计算测试
    ''' <summary>X偏移 30, Z偏移 40: a 90° row gets B -40 and C 30, as 计算结果.计算_Click says.</summary>
    <Fact>
    Public Sub 计算_每行坐标()
        启动主界面()
        已激活()
        运行(Sub()
               主.X偏移.Text = "30"
               主.Z偏移.Text = "40"
               主.对刀点补偿.Text = "400"
               主.X轴补偿.Text = "5"
               主.Y轴补偿1.Text = "2"
               主.Y轴补偿2.Text = "7"
               轴X1(1).Text = "10"
               轴Y1(1).Text = "1"
               轴Z1(1).Text = "20"
               主.计算.PerformClick()
               Assert.Equal(10, 结果.轴X2.Count)
               ' At angle 0, X is 30 - 5 = 25, Y is 0 + 7 - 2 = 5, and Z is 40 - 400 = -360.
               Assert.Equal({"0", "25.0000", "5.0000", "-360.0000", "1"}, 行(0))
               ' At angle 90, X is -40 + 10 - 5 = -35, Y is 1 + 5 = 6, and Z is 30 + 20 - 400 =
               ' -350.
               Assert.Equal({"90", "-35.0000", "6.0000", "-350.0000", "2"}, 行(1))
               ' At angle 180, X is -30 - 5 = -35 and Z is -40 - 400 = -440.
               Assert.Equal({"180", "-35.0000", "5.0000", "-440.0000", "3"}, 行(2))
               结果.关闭.PerformClick()
           End Sub)
    End Sub

    Private Function 行(ByVal i As Integer) As String()
        Return {结果.角text2(i).Text, 结果.轴X2(i).Text, 结果.轴Y2(i).Text, 结果.轴Z2(i).Text, 结果.坐标G2(i).Text}
    End Function

    <Fact>
    Public Sub 计算_Z偏移为0时更正()
        启动主界面()
        已激活()
        Dim 消息 = 运行(Sub()
                          主.Z偏移.Text = "0"
                          主.计算.PerformClick()
                          ' The 0 is replaced by 0.00001, and the computation stops without
                          ' opening a result window.
                          Assert.Equal("0.00001", 主.Z偏移.Text)
                          Assert.Empty(Application.OpenForms.OfType(Of 计算结果)())
                      End Sub)
        Assert.Equal({"【项目一】Z偏移 不能为 0 , 将自动更正"}, 消息)
    End Sub

    <Fact>
    Public Sub 计算_坐标数超过行数()
        启动主界面()
        已激活()
        Dim 消息 = 运行(Sub()
                          主.坐标数.Text = "11"
                          主.计算.PerformClick()
                      End Sub)
        ' 11 is more than the ten rows on the form, so it is refused.
        Assert.Equal({"【项目5】坐标数 有误"}, 消息)
    End Sub

    <Fact>
    Public Sub 计算_行里有非数字()
        启动主界面()
        已激活()
        Dim 消息 = 运行(Sub()
                          轴Z1(2).Text = "2x"
                          主.计算.PerformClick()
                          Assert.Empty(Application.OpenForms.OfType(Of 计算结果)())
                      End Sub)
        Assert.Equal({"内容可能填写错误，请检查：可能含有数字以外的字符"}, 消息)
    End Sub

    <Fact>
    Public Sub 计算未激活_只算一行且不能生成()
        启动主界面()
        运行(Sub()
               主.X偏移.Text = "30"
               主.Z偏移.Text = "40"
               主.计算未激活.PerformClick()
               Assert.Equal(1, 结果.轴X2.Count)
               Assert.Equal("30.0000", 结果.轴X2(0).Text)
               Assert.Equal("40.0000", 结果.轴Z2(0).Text)
               Assert.False(结果.Button1.Enabled Or 结果.Button2.Enabled Or 结果.Button3.Enabled Or 结果.Button4.Enabled Or 结果.Button5.Enabled)
               结果.关闭.PerformClick()
               ' Z偏移 0 is not corrected on this path: the point lies on the X axis, or at the center.
               主.Z偏移.Text = "0"
               For Each X In {"30", "0"}
                   主.X偏移.Text = X
                   主.计算未激活.PerformClick()
                   Assert.Equal({X & ".0000", "0.0000"}, {结果.轴X2(0).Text, 结果.轴Z2(0).Text})
                   结果.关闭.PerformClick()
               Next
           End Sub)
    End Sub
End Class
