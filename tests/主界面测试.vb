<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class 主界面测试
    <Fact>
    Public Sub 启动_十行且未激活()
        Dim 消息 = 启动主界面()
        Assert.Equal({"对不起，您没有使用权,激活请点左下角红色按钮."}, 消息)
        运行(Sub()
               Assert.Equal("1479686400", 主.电脑序列号.Text)
               Assert.Equal(10, 角text1.Count)
               Assert.Equal({"0", "90", "180", "270"}, {角text1(0).Text, 角text1(1).Text, 角text1(2).Text, 角text1(3).Text})
               Assert.Equal("1", 坐标G1(0).Text)
               Assert.Equal("10", 坐标G1(9).Text)
               Assert.False(主.计算.Enabled)
               Assert.True(主.计算未激活.Visible)
               Assert.Equal("1", 主.坐标数.Text)
           End Sub)
    End Sub
End Class
