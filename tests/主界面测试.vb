Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class 主界面测试
    <Fact>
    Public Sub 启动_十行且未激活()
        ' Without an activation file in the working directory's C: folder, the start raises
        ' exactly this one message box.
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

    ''' <summary>
    ''' Rows are kept as untyped ArrayLists of controls, so the items are cast back to Control. This
    ''' returns the Text of the first 个数 rows, in row order.
    ''' </summary>
    Private Function 列(ByVal 表 As ArrayList, ByVal 个数 As Integer) As String()
        Return 表.Cast(Of Control).Take(个数).Select(Function(c) c.Text).ToArray()
    End Function

    <Fact>
    Public Sub 坐标号_加减与复原()
        启动主界面()
        已激活()
        运行(Sub()
               主.坐标号加1.PerformClick()
               ' Each click shifts every row number by one, so 1..10 becomes 2..11.
               Assert.Equal({"2", "3"}, 列(坐标G1, 2))
               Assert.Equal("11", 坐标G1(9).Text)
               主.坐标号减1.PerformClick()
               主.坐标号减1.PerformClick()
               ' Decrementing stops at 1. From 2, the first click gives 1 and the second leaves it
               ' at 1, so the rows read 1, 2 again.
               Assert.Equal({"1", "2"}, 列(坐标G1, 2))
               主.坐标号加5.PerformClick()
               主.坐标号加5.PerformClick()
               Assert.Equal({"11", "12"}, 列(坐标G1, 2))
               主.坐标号减5.PerformClick()
               ' Steps of five go 1 → 6 → 11 upward and 11 → 6 → 1 downward. 减5 at 6 lands exactly
               ' on 1.
               Assert.Equal({"6", "7"}, 列(坐标G1, 2))
               主.坐标号减5.PerformClick()
               Assert.Equal({"1", "2"}, 列(坐标G1, 2))
               主.坐标号加1.PerformClick()
               主.坐标号复原.PerformClick()
               ' 复原 drops any shift and renumbers all ten rows from 1.
               Assert.Equal({"1", "2", "3", "4", "5", "6", "7", "8", "9", "10"}, 列(坐标G1, 10))
           End Sub)
    End Sub

    <Fact>
    Public Sub 坐标扩展_增加行且最多200()
        启动主界面()
        已激活()
        运行(Sub()
               主.Tab1.SelectedIndex = 1
               主.需要个数.Text = "12"
               主.确定个数.PerformClick()
               ' Confirming 12 on the second tab appends two rows. 序列1 and 坐标G1 continue the
               ' numbering, and both count boxes show the new total.
               Assert.Equal(12, 轴X1.Count)
               Assert.Equal({"12", "12"}, {主.坐标现个数.Text, 主.坐标数.Text})
               Assert.Equal({"11", "12"}, {序列1(10).Text, 坐标G1(11).Text})
               主.需要个数.Text = "15"
               主.确定个数.PerformClick()
               Assert.Equal(15, 轴X1.Count)
               Assert.Equal({"15", "15"}, {序列1(14).Text, 坐标G1(14).Text})
               ' Growing from 12 to 15 keeps the existing rows and stacks the new ones below them,
               ' so each new row sits lower on the form.
               Assert.True(轴X1(14).Top > 轴X1(13).Top)
           End Sub)
        启动主界面()
        已激活()
        运行(Sub()
               主.Tab1.SelectedIndex = 1
               主.需要个数.Text = "250"
               主.确定个数.PerformClick()
               ' A request above 200 is clamped: asking for 250 leaves exactly 200 rows.
               Assert.Equal(200, 轴X1.Count)
               Assert.Equal("200", 主.坐标现个数.Text)
           End Sub)
    End Sub

    <Fact>
    Public Sub 角度扩展_均布与规律()
        启动主界面()
        已激活()
        运行(Sub()
               主.Tab1.SelectedIndex = 2
               主.坐标数.Text = "8"
               主.均布起始角度.Text = "10"
               主.均布确定.PerformClick()
               ' 均布 spreads 坐标数 angles evenly from the start angle. With 8 angles the step is 360
               ' / 8 = 45, giving 10, 55, ... 325.
               Assert.Equal({"10", "55", "100", "145", "190", "235", "280", "325", "8"}, 列(角text1, 9))
               主.坐标数.Text = "10"
               主.TabControl2.SelectedIndex = 1
               主.规律起始角度1.Text = "0" : 主.规律间距1.Text = "90" : 主.规律个数1.Text = "2"
               主.规律起始角度2.Text = "30" : 主.规律间距2.Text = "10" : 主.规律个数2.Text = "3"
               主.规律起始角度3.Text = "300" : 主.规律间距3.Text = "5" : 主.规律个数3.Text = "1"
               主.规律确定.PerformClick()
               ' 规律 fills its runs one after another: 2 angles from 0 in steps of 90, 3 from 30 in
               ' steps of 10, and 1 at 300. Only six rows change, so row 7 keeps the 280 left by
               ' the 均布 run.
               Assert.Equal({"0", "90", "30", "40", "50", "300", "280"}, 列(角text1, 7))
           End Sub)
        Dim 消息 = 运行(Sub()
                          主.规律个数3.Text = "6"
                          主.规律确定.PerformClick()
                      End Sub)
        ' With 规律个数3 at 6 the runs total 2 + 3 + 6 = 11. That differs from 坐标数 10, so the sum is
        ' reported and nothing is accepted.
        Assert.Equal({"角度个数与实际坐标数有出路，规律个数=11"}, 消息)
    End Sub

    <Fact>
    Public Sub 同1_确定复制第一行_取消不变()
        启动主界面()
        已激活()
        运行(Sub()
               轴X1(0).Text = "12.5" : 轴Y1(0).Text = "-3" : 轴Z1(0).Text = "7"
               主.X向同1.PerformClick()
               主.Y向同1.PerformClick()
           End Sub)
        运行(Sub() 主.Z向同1.PerformClick(), DialogResult.Cancel)
        运行(Sub()
               ' Confirming the X and Y buttons copies row 1 into all ten rows. The cancelled Z
               ' button leaves every row after the first at 0.
               Assert.All(列(轴X1, 10), Sub(x) Assert.Equal("12.5", x))
               Assert.All(列(轴Y1, 10), Sub(y) Assert.Equal("-3", y))
               Assert.Equal({"7", "0", "0"}, 列(轴Z1, 3))
           End Sub)
    End Sub

    <Fact>
    Public Sub 可选工作台长度_对刀点补偿()
        启动主界面()
        运行(Sub()
               主.可选工作台长度.Text = "800"
               ' A table length gives half of it as 对刀点补偿 (800 → 400), and the centre option gives
               ' 0.
               Assert.Equal("400", 主.对刀点补偿.Text)
               主.可选工作台长度.Text = "对刀点在工作台中心"
               Assert.Equal("0", 主.对刀点补偿.Text)
           End Sub)
    End Sub

    <Fact>
    Public Sub 序列号与QQ空间_点击复制_当前时间走动()
        启动主界面()
        ' OnMouseDown is protected, so it is called through reflection to simulate a left click on
        ' a label.
        Dim 按下 As MethodInfo = GetType(Control).GetMethod("OnMouseDown", BindingFlags.NonPublic Or BindingFlags.Instance)
        Dim 消息 = 运行(Sub()
                          按下.Invoke(主.电脑序列号, {New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0)})
                          Assert.Equal(主.电脑序列号.Text, Clipboard.GetText())
                          按下.Invoke(主.QQ空间地址, {New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0)})
                          Assert.Equal("http://blog.example/author/blog", Clipboard.GetText())
                      End Sub)
        ' Each click copies its text to the clipboard and confirms with one message box, in click
        ' order.
        Assert.Equal({"序列号已经复制", "网址已经复制"}, 消息)
        运行(Sub()
               Dim 时限 = Date.Now.AddSeconds(5)
               ' The clock label shows 北京时间 until its first tick. Messages are pumped for up to
               ' five seconds so that tick can run.
               While 主.当前时间.Text = "北京时间" AndAlso Date.Now < 时限
                   Application.DoEvents()
               End While
               Assert.InRange(CDate(主.当前时间.Text), Date.Now.AddSeconds(-5), Date.Now)
           End Sub)
    End Sub
End Class
