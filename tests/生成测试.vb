Imports System.IO

Public Class 生成测试
    ''' <summary>Two rows, 0° and 90°, from X偏移 30 and Z偏移 40, shown in 计算结果.</summary>
    Private Sub 计算两行()
        启动主界面()
        已激活()
        运行(Sub()
               主.坐标数.Text = "2"
               主.X偏移.Text = "30"
               主.Z偏移.Text = "40"
               主.计算.PerformClick()
           End Sub)
    End Sub

    ''' <summary>
    ''' Clicks the button on the UI thread, and 回答 answers any dialogs it opens in turn. The texts
    ''' of the message boxes come back.
    ''' </summary>
    Private Function 生成(ByVal 按钮 As Func(Of Button), ByVal ParamArray 回答() As Object) As List(Of String)
        Return 运行(Sub() 按钮().PerformClick(), 回答)
    End Function

    <Fact>
    Public Sub 生成_四种系统的程序()
        计算两行()
        ' Button1 writes O1234 into the program's folder: one line per axis and row, between a
        ' header and M30%. Row 2, at 90°, has X -40 and Z 30.
        Dim 消息 = 生成(Function() 结果.Button1)
        Assert.Equal({"保存的数据，在本软件同个文件夹里!【文件名：O1234】"}, 消息)
        Assert.Equal({"%O1234", "(X)[#_WZP1[1]]=30.0000", "(Y)[#_WZP1[2]]=0.0000", "(Z)[#_WZP1[3]]=40.0000",
                      "(X)[#_WZP2[1]]=-40.0000", "(Y)[#_WZP2[2]]=0.0000", "(Z)[#_WZP2[3]]=30.0000", "M30%"},
                     File.ReadAllLines(Path.Combine(程序目录, "O1234")))
        生成(Function() 结果.Button2)
        ' Every system writes the same six values, each with its own variable naming and ending.
        Assert.Equal({"(X)VZOFX[1]=30.0000", "(Y)VZOFY[1]=0.0000", "(Z)VZOFZ[1]=40.0000",
                      "(X)VZOFX[2]=-40.0000", "(Y)VZOFY[2]=0.0000", "(Z)VZOFZ[2]=30.0000", "M30"},
                     File.ReadAllLines(Path.Combine(程序目录, "OKUMA.MIN")))
        生成(Function() 结果.Button3)
        Assert.Equal({"(X)#[70000+[1-1]*20+1]=30.0000", "(Y)#[70000+[1-1]*20+2]=0.0000", "(Z)#[70000+[1-1]*20+3]=40.0000",
                      "(X)#[70000+[2-1]*20+1]=-40.0000", "(Y)#[70000+[2-1]*20+2]=0.0000", "(Z)#[70000+[2-1]*20+3]=30.0000", "M30"},
                     File.ReadAllLines(Path.Combine(程序目录, "mazak.EIA")))
        生成(Function() 结果.Button4)
        Assert.Equal({"%@MACRO", "#[20020+(1-1)*20+1]=30.0000; // X", "#[20020+(1-1)*20+2]=0.0000; // Y", "#[20020+(1-1)*20+3]=40.0000; // Z",
                      "#[20020+(2-1)*20+1]=-40.0000; // X", "#[20020+(2-1)*20+2]=0.0000; // Y", "#[20020+(2-1)*20+3]=30.0000; // Z", "M30;"},
                     File.ReadAllLines(Path.Combine(程序目录, "XinDai.NC")))
    End Sub

    <Fact>
    Public Sub 选择目录_选定与取消()
        计算两行()
        ' With 选择目录 checked, a save dialog opens and the file goes where the answer points.
        Dim 文件 = Path.Combine(工作目录, "选定的O1234")
        运行(Sub() 结果.选择目录.Checked = True)
        生成(Function() 结果.Button1, 文件)
        Assert.Equal("%O1234", File.ReadLines(文件).First())
        Dim 默认 = Path.Combine(程序目录, "OKUMA.MIN")
        ' The default file is deleted first, so its absence proves the cancelled save wrote
        ' nothing there.
        File.Delete(默认)
        Assert.Empty(生成(Function() 结果.Button2, DialogResult.Cancel))
        Assert.False(File.Exists(默认))
    End Sub

    <Fact>
    Public Sub 自定义_生成程序()
        计算两行()
        运行(Sub()
               结果.Button5.PerformClick()
               结果.DIY名.Text = "DIY测试"
               结果.程序头.Text = "%O5555"
               结果.X前缀.Text = "X"
               结果.X后缀.Text = "="
               结果.Y前缀.Text = "Y"
               结果.Z前缀.Text = "Z"
               结果.程序尾.Text = "M99"
           End Sub)
        生成(Function() 结果.DIY程序)
        ' A line is 前缀, row number, 后缀 and value. X后缀 was set to =, which gives X1=30.0000. Y and
        ' Z keep the default 后缀 text 后缀=, which gives Y1后缀=0.0000.
        Assert.Equal({"%O5555", "X1=30.0000", "Y1后缀=0.0000", "Z1后缀=40.0000", "X2=-40.0000", "Y2后缀=0.0000", "Z2后缀=30.0000", "M99"},
                     File.ReadAllLines(Path.Combine(程序目录, "DIY测试")))
    End Sub

    <Fact>
    Public Sub 自定义_模板保存与打开()
        计算两行()
        Dim 模板 = Path.Combine(工作目录, "系统模板")
        运行(Sub()
               结果.Button5.PerformClick()
               结果.程序头.Text = "%O7777"
               结果.Z后缀.Text = "]="
           End Sub)
        生成(Function() 结果.保存变量, 模板)
        ' The template has eight lines: the header, then 前缀 and 后缀 for each of X, Y and Z, then
        ' the tail, which is still the default M30.
        Assert.Equal({"%O7777", "前缀", "后缀=", "前缀", "后缀=", "前缀", "]=", "M30"}, File.ReadAllLines(模板))
        运行(Sub()
               结果.程序头.Text = ""
               结果.Z后缀.Text = ""
           End Sub)
        生成(Function() 结果.打开变量, 模板)
        运行(Sub() Assert.Equal({"%O7777", "]="}, {结果.程序头.Text, 结果.Z后缀.Text}))
        Dim 短 = Path.Combine(工作目录, "短模板")
        File.WriteAllLines(短, {"%O1", "X"})
        ' A two-line template is too short to fill the fields, so it is refused with one message
        ' box.
        Assert.Equal({"打开的文件有问题"}, 生成(Function() 结果.打开变量, 短))
    End Sub
End Class
