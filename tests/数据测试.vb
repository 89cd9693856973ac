Imports System.IO

Public Class 数据测试
    <Fact>
    Public Sub 保存与读取_十二行多行备注与智能计算值()
        Dim 文件 = Path.Combine(工作目录, "数据12")
        启动主界面()
        已激活()
        运行(Sub()
               主.Button1.PerformClick()
               ' These are nine inputs for the three 智能计算 methods. Each 计算 stores its inputs, and
               ' 保存 writes them into the data file.
               Dim 值 = {"-100", "-360", "-200", "-350", "100", "20", "90", "-40", "30"}
               Dim 框 = {智能.方法1X, 智能.方法1Z, 智能.方法2X, 智能.方法2Z, 智能.方法2长, 智能.方法2销, 智能.方法3角度, 智能.方法3X, 智能.方法3Z}
               For i = 0 To 8
                   框(i).Text = 值(i)
               Next
               智能.方法1计算.PerformClick()
               智能.方法2计算.PerformClick()
               智能.方法3计算.PerformClick()
               智能.Close()
               主.Tab1.SelectedIndex = 1
               主.需要个数.Text = "12"
               主.确定个数.PerformClick()
               主.备注.Text = "第一行" & vbLf & "第二行"
               主.Y轴补偿2.Text = "7"
               轴X1(1).Text = "2.5"
               角text1(1).Text = "45"
               角text1(11).Text = "330"
               轴Z1(11).Text = "-7"
               坐标G1(11).Text = "20"
           End Sub)
        运行(Sub() 主.保存.PerformClick(), 文件)
        启动主界面()
        已激活()
        ' The 智能计算 fields of Module1 are zeroed, so any values seen after 读取 can only have come
        ' from the file.
        For Each 字段 In GetType(主界面).Assembly.GetType("卧加坐标计算.Module1").GetFields().Where(Function(f) f.Name.StartsWith("智能计算"))
            字段.SetValue(Nothing, 0)
        Next
        运行(Sub() 主.读取.PerformClick(), 文件)
        运行(Sub()
               ' A note typed with a bare line feed comes back with CR LF line breaks.
               Assert.Equal("第一行" & vbNewLine & "第二行", 主.备注.Text)
               ' 30.0000 and 40.0000 are the offsets the 智能计算 runs left before saving. 文件名 shows
               ' the file's own name.
               Assert.Equal({"30.0000", "40.0000", "7", "12", "数据12"}, {主.X偏移.Text, 主.Z偏移.Text, 主.Y轴补偿2.Text, 主.坐标现个数.Text, 主.文件名.Text})
               Assert.Equal(12, 轴X1.Count)
               ' Rows past the default ten, such as index 11, are saved and restored along with
               ' their angle, Z and G values.
               Assert.Equal({"2.5", "45", "330", "-7", "20"}, {轴X1(1).Text, 角text1(1).Text, 角text1(11).Text, 轴Z1(11).Text, 坐标G1(11).Text})
               主.Button1.PerformClick()
               ' Reopening 智能计算 shows all nine inputs restored from the file.
               Assert.Equal({"-100", "-360", "-200", "-350", "100", "20", "90", "-40", "30"},
                            {智能.方法1X.Text, 智能.方法1Z.Text, 智能.方法2X.Text, 智能.方法2Z.Text, 智能.方法2长.Text, 智能.方法2销.Text, 智能.方法3角度.Text, 智能.方法3X.Text, 智能.方法3Z.Text})
               智能.Close()
           End Sub)
    End Sub

    ''' <summary>A file whose count is damaged leaves 坐标现个数 non-numeric; 保存 then fails after it opened file 1.</summary>
    <Fact>
    Public Sub 保存_出错时提示并关闭文件()
        Dim 文件 = Path.Combine(工作目录, "数据10")
        Dim 坏文件 = Path.Combine(工作目录, "数据坏")
        启动主界面()
        已激活()
        运行(Sub() 主.保存.PerformClick(), 文件)
        ' Only the count line, which starts 10|10|, is damaged: its second field becomes x.
        File.WriteAllLines(坏文件, File.ReadAllLines(文件).Select(Function(l) If(l.StartsWith("10|10|"), "10|x|", l)))
        ' Each failing step raises exactly one message box.
        Assert.Equal({"打开的文件有问题"}, 运行(Sub() 主.读取.PerformClick(), 坏文件))
        Assert.Equal({"保存的文件有问题"}, 运行(Sub() 主.保存.PerformClick(), Path.Combine(工作目录, "数据存")))
        ' An empty list means the good file now reads without any message box, and the row count
        ' returns to 10.
        Assert.Empty(运行(Sub() 主.读取.PerformClick(), 文件))
        运行(Sub() Assert.Equal("10", 主.坐标现个数.Text))
    End Sub

    <Fact>
    Public Sub 读V1版数据()
        Dim 文件 = Path.Combine(工作目录, "V1数据")
        ' This builds an old-format file with six header values, then 10 angles (i * 36), then 10
        ' X, 10 Y and 10 Z values. Next come 10 G numbers (21 to 30), then 坐标数, then a note whose
        ' line breaks are written as @+@.
        Dim 行 As New List(Of String) From {"200", "30", "40", "5", "2", "7"}
        For Each 列 In {"角", "X", "Y", "Z"}
            For i = 0 To 9
                行.Add(If(列 = "角", i * 36, i))
            Next
        Next
        For i = 0 To 9
            行.Add(i + 21)
        Next
        行.AddRange({"8", "旧备注@+@第二行"})
        File.WriteAllLines(文件, 行)
        启动主界面()
        已激活()
        运行(Sub() 主.读旧数据选择.Checked = True)
        ' The first answer closes the warning box, and the path then goes into the file dialog.
        Dim 消息 = 运行(Sub() 主.读取旧数据.PerformClick(), DialogResult.OK, 文件)
        Assert.Equal({"即将打开旧版本的数据，请仔细检查"}, 消息)
        运行(Sub()
               Assert.Equal({"200", "30", "40", "5", "2", "7"}, {主.对刀点补偿.Text, 主.X偏移.Text, 主.Z偏移.Text, 主.X轴补偿.Text, 主.Y轴补偿1.Text, 主.Y轴补偿2.Text})
               ' Row 10 gets angle 9 * 36 = 324, X, Y and Z of 9, and G of 9 + 21 = 30.
               Assert.Equal({"324", "9", "9", "9", "30"}, {角text1(9).Text, 轴X1(9).Text, 轴Y1(9).Text, 轴Z1(9).Text, 坐标G1(9).Text})
               Assert.Equal({"8", "旧备注" & vbNewLine & "第二行", "V1数据"}, {主.坐标数.Text, 主.备注.Text, 主.文件名.Text})
           End Sub)
    End Sub

    ''' <summary>
    ''' The machine table lives in this XML file beside the program. Tests that write to it restore
    ''' its bytes afterwards.
    ''' </summary>
    Private ReadOnly 数据文件 As String = Path.Combine(程序目录, "机床机械坐标参考.xml")

    Private ReadOnly Property 修改窗 As 机床机械坐标文件修改
        Get
            Return Global.卧加坐标计算.My.MyProject.Forms.机床机械坐标文件修改
        End Get
    End Property

    ''' <summary>
    ''' Each row becomes its values joined by |, so whole tables compare as string arrays.
    ''' </summary>
    Private Function 机床表(ByVal 表 As DataTable) As String()
        Return 表.Rows.Cast(Of DataRow).Select(Function(r) String.Join("|", r.ItemArray)).ToArray()
    End Function

    ''' <summary>
    ''' The grid version includes the grid's empty new row, which shows as ||.
    ''' </summary>
    Private Function 网格表(ByVal 网格 As DataGridView) As String()
        Return 网格.Rows.Cast(Of DataGridViewRow).Select(Function(r) String.Join("|", r.Cells.Cast(Of DataGridViewCell).Select(Function(c) c.Value))).ToArray()
    End Function

    <Fact>
    Public Sub 机床数据_添加保存后加载并选择()
        ' The bytes are kept so the Finally block can put back the original table whatever the
        ' test did.
        Dim 原文 = File.ReadAllBytes(数据文件)
        Try
            Dim 数据 As New 机床机械坐标参考OLEDB12DataSet
            数据.jixiebuchang.Rows.Add("卧加A", 1.5, -2)
            ' 卧加A is written through the table adapter before the form opens, so the grid starts
            ' with that row.
            Call New 机床机械坐标参考OLEDB12DataSetTableAdapters.jixiebuchangTableAdapter().Update(数据.jixiebuchang)
            启动主界面()
            Dim 消息 = 运行(Sub()
                              主.修改机床数据.PerformClick()
                              Dim 网格 = 修改窗.机床数据表
                              网格.CurrentCell = 网格.Rows(1).Cells(0)
                              For Each 值 In {"卧加B", "-300", "12.25", ""}
                                  网格.BeginEdit(True)
                                  网格.EditingControl.Text = 值
                                  ' ProcessTabKey is protected, so it is invoked through
                                  ' reflection. Each Tab commits the cell and moves on. After
                                  ' three cells the empty fourth value lands in the next row,
                                  ' which stays blank.
                                  GetType(DataGridView).GetMethod("ProcessTabKey", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(网格, {Keys.Tab})
                              Next
                              Assert.Equal({"卧加A|1.5|-2", "卧加B|-300|12.25", "||"}, 网格表(网格))
                              修改窗.保存.PerformClick()
                              ' Saving leaves the grid unchanged.
                              Assert.Equal({"卧加A|1.5|-2", "卧加B|-300|12.25", "||"}, 网格表(网格))
                              修改窗.Close()
                          End Sub)
            Assert.Equal({"机床数据已经保存"}, 消息)
            运行(Sub()
                   主.Button6.PerformClick()
                   ' Button6 loads the machine names into 机床数据组 in table order.
                   Assert.Equal({"卧加A", "卧加B"}, 主.机床数据组.Items.Cast(Of DataRowView).Select(Function(r) r("机床名")).ToArray())
                   主.机床数据组.SelectedIndex = 1
                   ' Selecting a machine copies its two values into X轴补偿 and Y轴补偿1.
                   Assert.Equal({"-300", "12.25"}, {主.X轴补偿.Text, 主.Y轴补偿1.Text})
                   主.机床数据组.SelectedIndex = 0
                   Assert.Equal({"1.5", "-2"}, {主.X轴补偿.Text, 主.Y轴补偿1.Text})
               End Sub)
        Finally
            File.WriteAllBytes(数据文件, 原文)
        End Try
    End Sub

    <Fact>
    Public Sub 机床数据_修改与删除后保存()
        Dim 原文 = File.ReadAllBytes(数据文件)
        Try
            Dim 数据 As New 机床机械坐标参考OLEDB12DataSet
            数据.jixiebuchang.Rows.Add("卧加A", 1.5, -2)
            数据.jixiebuchang.Rows.Add("卧加B", -300, 12.25)
            Dim 适配器 As New 机床机械坐标参考OLEDB12DataSetTableAdapters.jixiebuchangTableAdapter
            适配器.Update(数据.jixiebuchang)
            启动主界面()
            运行(Sub()
                   主.修改机床数据.PerformClick()
                   Dim 网格 = 修改窗.机床数据表
                   Assert.Equal({"卧加A|1.5|-2", "卧加B|-300|12.25", "||"}, 网格表(网格))
                   网格.Rows(0).Cells(1).Value = 3.5
                   网格.Rows(1).Selected = True
                   ' With row 2 selected, the protected delete-key handler removes it, just as
                   ' pressing Delete would.
                   GetType(DataGridView).GetMethod("ProcessDeleteKey", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(网格, {Keys.Delete})
                   修改窗.保存.PerformClick()
                   修改窗.Close()
               End Sub)
            适配器.Fill(数据.jixiebuchang)
            ' Refilling from the file after 保存 shows the edit kept and the deleted row gone.
            Assert.Equal({"卧加A|3.5|-2"}, 机床表(数据.jixiebuchang))
        Finally
            File.WriteAllBytes(数据文件, 原文)
        End Try
    End Sub
End Class
