Partial Class 主界面
    Inherits System.Windows.Forms.Form

    Public WithEvents 打开工具 As System.Windows.Forms.OpenFileDialog
    Public WithEvents 保存工具 As System.Windows.Forms.SaveFileDialog
    ''' <summary>
    ''' Enabled at design time with a 500 ms interval, so Tick fires twice a second from form
    ''' creation on.
    ''' </summary>
    Private WithEvents Timer1 As System.Windows.Forms.Timer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(主界面))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Z偏移 = New System.Windows.Forms.TextBox()
        Me.X偏移 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.可选工作台长度 = New System.Windows.Forms.ComboBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.对刀点补偿 = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.修改机床数据 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Y轴补偿2 = New System.Windows.Forms.TextBox()
        Me.Y轴补偿1 = New System.Windows.Forms.TextBox()
        Me.JixiebuchangBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.机床机械坐标参考OLEDB12DataSet = New 卧加坐标计算.机床机械坐标参考OLEDB12DataSet()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.机床数据组 = New System.Windows.Forms.ComboBox()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.X轴补偿 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Tab1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.坐标号复原 = New System.Windows.Forms.Button()
        Me.坐标号减5 = New System.Windows.Forms.Button()
        Me.坐标号加1 = New System.Windows.Forms.Button()
        Me.坐标号减1 = New System.Windows.Forms.Button()
        Me.坐标号加5 = New System.Windows.Forms.Button()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.坐标现个数 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.确定个数 = New System.Windows.Forms.Button()
        Me.需要个数 = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.TabControl2 = New System.Windows.Forms.TabControl()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.均布确定 = New System.Windows.Forms.Button()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.均布起始角度 = New System.Windows.Forms.TextBox()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.规律确定 = New System.Windows.Forms.Button()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.规律个数3 = New System.Windows.Forms.TextBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.规律间距3 = New System.Windows.Forms.TextBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.规律起始角度3 = New System.Windows.Forms.TextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.规律个数2 = New System.Windows.Forms.TextBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.规律间距2 = New System.Windows.Forms.TextBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.规律起始角度2 = New System.Windows.Forms.TextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.规律个数1 = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.规律间距1 = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.规律起始角度1 = New System.Windows.Forms.TextBox()
        Me.复合运算 = New System.Windows.Forms.CheckBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.坐标数 = New System.Windows.Forms.ComboBox()
        Me.计算未激活 = New System.Windows.Forms.Button()
        Me.计算 = New System.Windows.Forms.Button()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.框6 = New System.Windows.Forms.Panel()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.安装日期 = New System.Windows.Forms.TextBox()
        Me.Z向同1 = New System.Windows.Forms.Button()
        Me.Y向同1 = New System.Windows.Forms.Button()
        Me.X向同1 = New System.Windows.Forms.Button()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.更新日期 = New System.Windows.Forms.Label()
        Me.当前时间 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.QQ空间地址 = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.电脑序列号 = New System.Windows.Forms.TextBox()
        Me.验证激活 = New System.Windows.Forms.Button()
        Me.计算使用期限 = New System.Windows.Forms.Button()
        Me.使用期限 = New System.Windows.Forms.TextBox()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.备注 = New System.Windows.Forms.TextBox()
        Me.激活 = New System.Windows.Forms.Button()
        Me.Command1 = New System.Windows.Forms.Button()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.读旧数据选择 = New System.Windows.Forms.CheckBox()
        Me.读取 = New System.Windows.Forms.Button()
        Me.保存 = New System.Windows.Forms.Button()
        Me.文件名 = New System.Windows.Forms.TextBox()
        Me.读取旧数据 = New System.Windows.Forms.Button()
        Me.打开工具 = New System.Windows.Forms.OpenFileDialog()
        Me.保存工具 = New System.Windows.Forms.SaveFileDialog()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.JixiebuchangTableAdapter = New 卧加坐标计算.机床机械坐标参考OLEDB12DataSetTableAdapters.jixiebuchangTableAdapter()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.JixiebuchangBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.机床机械坐标参考OLEDB12DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        Me.Tab1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabControl2.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.框6.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Button2)
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Controls.Add(Me.Z偏移)
        Me.Panel1.Controls.Add(Me.X偏移)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Location = New System.Drawing.Point(2, 3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(432, 67)
        Me.Panel1.TabIndex = 2
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(362, 33)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(61, 29)
        Me.Button2.TabIndex = 8
        Me.Button2.TabStop = False
        Me.Button2.Text = "内容说明"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(289, 33)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(67, 29)
        Me.Button1.TabIndex = 7
        Me.Button1.TabStop = False
        Me.Button1.Text = "智能计算"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Z偏移
        '
        Me.Z偏移.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Z偏移.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Z偏移.Location = New System.Drawing.Point(195, 37)
        Me.Z偏移.Name = "Z偏移"
        Me.Z偏移.Size = New System.Drawing.Size(88, 26)
        Me.Z偏移.TabIndex = 1
        Me.Z偏移.Text = "0.000001"
        '
        'X偏移
        '
        Me.X偏移.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.X偏移.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.X偏移.Location = New System.Drawing.Point(54, 37)
        Me.X偏移.Name = "X偏移"
        Me.X偏移.Size = New System.Drawing.Size(91, 26)
        Me.X偏移.TabIndex = 0
        Me.X偏移.Text = "0"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label3.Location = New System.Drawing.Point(151, 37)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(48, 16)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Z偏移"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Red
        Me.Label1.Location = New System.Drawing.Point(3, 2)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(424, 35)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "①回转中心（工件中心）：在工作台0度时相对工作台中心的偏移量【有正负】【必填】"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label2.Location = New System.Drawing.Point(9, 38)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(48, 16)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "X偏移"
        '
        'Panel2
        '
        Me.Panel2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.可选工作台长度)
        Me.Panel2.Controls.Add(Me.Button3)
        Me.Panel2.Controls.Add(Me.对刀点补偿)
        Me.Panel2.Controls.Add(Me.Label5)
        Me.Panel2.Location = New System.Drawing.Point(2, 73)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(432, 62)
        Me.Panel2.TabIndex = 3
        '
        '可选工作台长度
        '
        Me.可选工作台长度.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.可选工作台长度.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.可选工作台长度.FormattingEnabled = True
        Me.可选工作台长度.Items.AddRange(New Object() {"400", "500", "630", "800", "1000", "对刀点在工作台中心"})
        Me.可选工作台长度.Location = New System.Drawing.Point(143, 29)
        Me.可选工作台长度.Name = "可选工作台长度"
        Me.可选工作台长度.Size = New System.Drawing.Size(184, 24)
        Me.可选工作台长度.TabIndex = 9
        Me.可选工作台长度.Text = "可选工作台长度"
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(362, 3)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(61, 29)
        Me.Button3.TabIndex = 8
        Me.Button3.TabStop = False
        Me.Button3.Text = "内容说明"
        Me.Button3.UseVisualStyleBackColor = True
        '
        '对刀点补偿
        '
        Me.对刀点补偿.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.对刀点补偿.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.对刀点补偿.Location = New System.Drawing.Point(14, 27)
        Me.对刀点补偿.Name = "对刀点补偿"
        Me.对刀点补偿.Size = New System.Drawing.Size(105, 26)
        Me.对刀点补偿.TabIndex = 2
        Me.对刀点补偿.Text = "0"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Red
        Me.Label5.Location = New System.Drawing.Point(3, 2)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(160, 16)
        Me.Label5.TabIndex = 2
        Me.Label5.Text = "②对刀点补偿（Z轴）"
        '
        'Panel3
        '
        Me.Panel3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.修改机床数据)
        Me.Panel3.Controls.Add(Me.Button6)
        Me.Panel3.Controls.Add(Me.Y轴补偿2)
        Me.Panel3.Controls.Add(Me.Y轴补偿1)
        Me.Panel3.Controls.Add(Me.Label8)
        Me.Panel3.Controls.Add(Me.Label7)
        Me.Panel3.Controls.Add(Me.Label6)
        Me.Panel3.Controls.Add(Me.机床数据组)
        Me.Panel3.Controls.Add(Me.Button4)
        Me.Panel3.Controls.Add(Me.X轴补偿)
        Me.Panel3.Controls.Add(Me.Label4)
        Me.Panel3.Location = New System.Drawing.Point(2, 141)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(432, 132)
        Me.Panel3.TabIndex = 4
        '
        '修改机床数据
        '
        Me.修改机床数据.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.修改机床数据.Location = New System.Drawing.Point(231, 97)
        Me.修改机床数据.Name = "修改机床数据"
        Me.修改机床数据.Size = New System.Drawing.Size(192, 29)
        Me.修改机床数据.TabIndex = 17
        Me.修改机床数据.TabStop = False
        Me.修改机床数据.Text = "修改 机床数据(可用)"
        Me.修改机床数据.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button6.Location = New System.Drawing.Point(231, 66)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(192, 29)
        Me.Button6.TabIndex = 16
        Me.Button6.TabStop = False
        Me.Button6.Text = "加载 机床数据"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Y轴补偿2
        '
        Me.Y轴补偿2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Y轴补偿2.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Y轴补偿2.Location = New System.Drawing.Point(111, 101)
        Me.Y轴补偿2.Name = "Y轴补偿2"
        Me.Y轴补偿2.Size = New System.Drawing.Size(91, 26)
        Me.Y轴补偿2.TabIndex = 5
        Me.Y轴补偿2.Text = "0"
        '
        'Y轴补偿1
        '
        Me.Y轴补偿1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Y轴补偿1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.JixiebuchangBindingSource, "Y轴", True))
        Me.Y轴补偿1.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Y轴补偿1.Location = New System.Drawing.Point(111, 70)
        Me.Y轴补偿1.Name = "Y轴补偿1"
        Me.Y轴补偿1.Size = New System.Drawing.Size(91, 26)
        Me.Y轴补偿1.TabIndex = 4
        Me.Y轴补偿1.Text = "0"
        '
        'JixiebuchangBindingSource
        '
        Me.JixiebuchangBindingSource.DataMember = "jixiebuchang"
        Me.JixiebuchangBindingSource.DataSource = Me.机床机械坐标参考OLEDB12DataSet
        '
        '机床机械坐标参考OLEDB12DataSet
        '
        Me.机床机械坐标参考OLEDB12DataSet.DataSetName = "机床机械坐标参考OLEDB12DataSet"
        Me.机床机械坐标参考OLEDB12DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label8.Location = New System.Drawing.Point(9, 103)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(96, 16)
        Me.Label8.TabIndex = 12
        Me.Label8.Text = "补偿2：工装"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label7.Location = New System.Drawing.Point(9, 80)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(96, 16)
        Me.Label7.TabIndex = 11
        Me.Label7.Text = "补偿1：机械"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Red
        Me.Label6.Location = New System.Drawing.Point(3, 56)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(96, 16)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "④Y轴补偿："
        '
        '机床数据组
        '
        Me.机床数据组.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.机床数据组.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.机床数据组.FormattingEnabled = True
        Me.机床数据组.Location = New System.Drawing.Point(231, 38)
        Me.机床数据组.Name = "机床数据组"
        Me.机床数据组.Size = New System.Drawing.Size(192, 24)
        Me.机床数据组.TabIndex = 9
        Me.机床数据组.TabStop = False
        Me.机床数据组.Text = "选择 机床数据"
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(362, 3)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(61, 29)
        Me.Button4.TabIndex = 8
        Me.Button4.TabStop = False
        Me.Button4.Text = "内容说明"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'X轴补偿
        '
        Me.X轴补偿.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.X轴补偿.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.JixiebuchangBindingSource, "X轴", True))
        Me.X轴补偿.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.X轴补偿.Location = New System.Drawing.Point(14, 27)
        Me.X轴补偿.Name = "X轴补偿"
        Me.X轴补偿.Size = New System.Drawing.Size(105, 26)
        Me.X轴补偿.TabIndex = 3
        Me.X轴补偿.Text = "0"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Red
        Me.Label4.Location = New System.Drawing.Point(3, 2)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(312, 16)
        Me.Label4.TabIndex = 2
        Me.Label4.Text = "③X轴补偿：机械0点相对工作台中心的距离"
        '
        'Panel4
        '
        Me.Panel4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.Tab1)
        Me.Panel4.Controls.Add(Me.复合运算)
        Me.Panel4.Controls.Add(Me.GroupBox2)
        Me.Panel4.Controls.Add(Me.计算未激活)
        Me.Panel4.Controls.Add(Me.计算)
        Me.Panel4.Controls.Add(Me.Button11)
        Me.Panel4.Controls.Add(Me.框6)
        Me.Panel4.Controls.Add(Me.Label25)
        Me.Panel4.Controls.Add(Me.Label9)
        Me.Panel4.Location = New System.Drawing.Point(440, 3)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(518, 521)
        Me.Panel4.TabIndex = 5
        '
        'Tab1
        '
        Me.Tab1.Controls.Add(Me.TabPage1)
        Me.Tab1.Controls.Add(Me.TabPage2)
        Me.Tab1.Controls.Add(Me.TabPage3)
        Me.Tab1.Location = New System.Drawing.Point(257, 3)
        Me.Tab1.Name = "Tab1"
        Me.Tab1.SelectedIndex = 0
        Me.Tab1.Size = New System.Drawing.Size(256, 159)
        Me.Tab1.TabIndex = 24
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.Silver
        Me.TabPage1.Controls.Add(Me.坐标号复原)
        Me.TabPage1.Controls.Add(Me.坐标号减5)
        Me.TabPage1.Controls.Add(Me.坐标号加1)
        Me.TabPage1.Controls.Add(Me.坐标号减1)
        Me.TabPage1.Controls.Add(Me.坐标号加5)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(248, 133)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "坐标号"
        '
        '坐标号复原
        '
        Me.坐标号复原.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.坐标号复原.Font = New System.Drawing.Font("微软雅黑", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.坐标号复原.Location = New System.Drawing.Point(146, 48)
        Me.坐标号复原.Name = "坐标号复原"
        Me.坐标号复原.Size = New System.Drawing.Size(86, 50)
        Me.坐标号复原.TabIndex = 13
        Me.坐标号复原.TabStop = False
        Me.坐标号复原.Text = "复原"
        Me.坐标号复原.UseVisualStyleBackColor = False
        '
        '坐标号减5
        '
        Me.坐标号减5.Font = New System.Drawing.Font("微软雅黑", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.坐标号减5.Location = New System.Drawing.Point(6, 76)
        Me.坐标号减5.Name = "坐标号减5"
        Me.坐标号减5.Size = New System.Drawing.Size(59, 42)
        Me.坐标号减5.TabIndex = 9
        Me.坐标号减5.TabStop = False
        Me.坐标号减5.Text = "-5"
        Me.坐标号减5.UseVisualStyleBackColor = True
        '
        '坐标号加1
        '
        Me.坐标号加1.Font = New System.Drawing.Font("微软雅黑", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.坐标号加1.Location = New System.Drawing.Point(71, 21)
        Me.坐标号加1.Name = "坐标号加1"
        Me.坐标号加1.Size = New System.Drawing.Size(59, 42)
        Me.坐标号加1.TabIndex = 12
        Me.坐标号加1.TabStop = False
        Me.坐标号加1.Text = "+1"
        Me.坐标号加1.UseVisualStyleBackColor = True
        '
        '坐标号减1
        '
        Me.坐标号减1.Font = New System.Drawing.Font("微软雅黑", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.坐标号减1.Location = New System.Drawing.Point(6, 21)
        Me.坐标号减1.Name = "坐标号减1"
        Me.坐标号减1.Size = New System.Drawing.Size(59, 42)
        Me.坐标号减1.TabIndex = 10
        Me.坐标号减1.TabStop = False
        Me.坐标号减1.Text = "-1"
        Me.坐标号减1.UseVisualStyleBackColor = True
        '
        '坐标号加5
        '
        Me.坐标号加5.Font = New System.Drawing.Font("微软雅黑", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.坐标号加5.Location = New System.Drawing.Point(71, 76)
        Me.坐标号加5.Name = "坐标号加5"
        Me.坐标号加5.Size = New System.Drawing.Size(59, 42)
        Me.坐标号加5.TabIndex = 11
        Me.坐标号加5.TabStop = False
        Me.坐标号加5.Text = "+5"
        Me.坐标号加5.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.AutoScroll = True
        Me.TabPage2.Controls.Add(Me.坐标现个数)
        Me.TabPage2.Controls.Add(Me.Label17)
        Me.TabPage2.Controls.Add(Me.确定个数)
        Me.TabPage2.Controls.Add(Me.需要个数)
        Me.TabPage2.Controls.Add(Me.Label16)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(248, 133)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "坐标扩展"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        '坐标现个数
        '
        Me.坐标现个数.AutoSize = True
        Me.坐标现个数.Font = New System.Drawing.Font("宋体", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.坐标现个数.Location = New System.Drawing.Point(40, 75)
        Me.坐标现个数.Name = "坐标现个数"
        Me.坐标现个数.Size = New System.Drawing.Size(29, 19)
        Me.坐标现个数.TabIndex = 29
        Me.坐标现个数.Text = "10"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("宋体", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label17.Location = New System.Drawing.Point(6, 75)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(28, 19)
        Me.Label17.TabIndex = 28
        Me.Label17.Text = "现"
        '
        '确定个数
        '
        Me.确定个数.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.确定个数.Location = New System.Drawing.Point(96, 72)
        Me.确定个数.Name = "确定个数"
        Me.确定个数.Size = New System.Drawing.Size(79, 29)
        Me.确定个数.TabIndex = 27
        Me.确定个数.TabStop = False
        Me.确定个数.Text = "确定 个数"
        Me.确定个数.UseVisualStyleBackColor = False
        '
        '需要个数
        '
        Me.需要个数.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.需要个数.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.需要个数.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.需要个数.Location = New System.Drawing.Point(107, 23)
        Me.需要个数.Name = "需要个数"
        Me.需要个数.Size = New System.Drawing.Size(68, 26)
        Me.需要个数.TabIndex = 26
        Me.需要个数.Text = "10"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("微软雅黑", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label16.Location = New System.Drawing.Point(2, 21)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(88, 26)
        Me.Label16.TabIndex = 25
        Me.Label16.Text = "需要个数"
        '
        'TabPage3
        '
        Me.TabPage3.AutoScroll = True
        Me.TabPage3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TabPage3.Controls.Add(Me.TabControl2)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(248, 133)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "角度扩展"
        '
        'TabControl2
        '
        Me.TabControl2.Controls.Add(Me.TabPage4)
        Me.TabControl2.Controls.Add(Me.TabPage5)
        Me.TabControl2.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TabControl2.Location = New System.Drawing.Point(5, 6)
        Me.TabControl2.Name = "TabControl2"
        Me.TabControl2.SelectedIndex = 0
        Me.TabControl2.Size = New System.Drawing.Size(237, 125)
        Me.TabControl2.TabIndex = 0
        '
        'TabPage4
        '
        Me.TabPage4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TabPage4.Controls.Add(Me.均布确定)
        Me.TabPage4.Controls.Add(Me.Label18)
        Me.TabPage4.Controls.Add(Me.均布起始角度)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(229, 99)
        Me.TabPage4.TabIndex = 0
        Me.TabPage4.Text = "均布"
        '
        '均布确定
        '
        Me.均布确定.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.均布确定.Font = New System.Drawing.Font("微软雅黑", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.均布确定.Location = New System.Drawing.Point(23, 55)
        Me.均布确定.Name = "均布确定"
        Me.均布确定.Size = New System.Drawing.Size(95, 38)
        Me.均布确定.TabIndex = 21
        Me.均布确定.TabStop = False
        Me.均布确定.Text = "确定"
        Me.均布确定.UseVisualStyleBackColor = False
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(6, 19)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(53, 12)
        Me.Label18.TabIndex = 1
        Me.Label18.Text = "起始角度"
        '
        '均布起始角度
        '
        Me.均布起始角度.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.均布起始角度.Location = New System.Drawing.Point(65, 17)
        Me.均布起始角度.Name = "均布起始角度"
        Me.均布起始角度.Size = New System.Drawing.Size(69, 21)
        Me.均布起始角度.TabIndex = 0
        Me.均布起始角度.Text = "0"
        '
        'TabPage5
        '
        Me.TabPage5.AutoScroll = True
        Me.TabPage5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TabPage5.Controls.Add(Me.规律确定)
        Me.TabPage5.Controls.Add(Me.Label32)
        Me.TabPage5.Controls.Add(Me.规律个数3)
        Me.TabPage5.Controls.Add(Me.Label33)
        Me.TabPage5.Controls.Add(Me.Label34)
        Me.TabPage5.Controls.Add(Me.规律间距3)
        Me.TabPage5.Controls.Add(Me.Label35)
        Me.TabPage5.Controls.Add(Me.规律起始角度3)
        Me.TabPage5.Controls.Add(Me.Label28)
        Me.TabPage5.Controls.Add(Me.规律个数2)
        Me.TabPage5.Controls.Add(Me.Label29)
        Me.TabPage5.Controls.Add(Me.Label30)
        Me.TabPage5.Controls.Add(Me.规律间距2)
        Me.TabPage5.Controls.Add(Me.Label31)
        Me.TabPage5.Controls.Add(Me.规律起始角度2)
        Me.TabPage5.Controls.Add(Me.Label27)
        Me.TabPage5.Controls.Add(Me.规律个数1)
        Me.TabPage5.Controls.Add(Me.Label26)
        Me.TabPage5.Controls.Add(Me.Label20)
        Me.TabPage5.Controls.Add(Me.规律间距1)
        Me.TabPage5.Controls.Add(Me.Label19)
        Me.TabPage5.Controls.Add(Me.规律起始角度1)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(229, 99)
        Me.TabPage5.TabIndex = 1
        Me.TabPage5.Text = "规律"
        '
        '规律确定
        '
        Me.规律确定.AutoSize = True
        Me.规律确定.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.规律确定.BackColor = System.Drawing.Color.Yellow
        Me.规律确定.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.规律确定.Location = New System.Drawing.Point(149, 0)
        Me.规律确定.Name = "规律确定"
        Me.规律确定.Size = New System.Drawing.Size(50, 26)
        Me.规律确定.TabIndex = 22
        Me.规律确定.TabStop = False
        Me.规律确定.Text = "确定"
        Me.规律确定.UseVisualStyleBackColor = False
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(114, 145)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(29, 12)
        Me.Label32.TabIndex = 20
        Me.Label32.Text = "个数"
        '
        '规律个数3
        '
        Me.规律个数3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.规律个数3.Location = New System.Drawing.Point(149, 140)
        Me.规律个数3.Name = "规律个数3"
        Me.规律个数3.Size = New System.Drawing.Size(36, 21)
        Me.规律个数3.TabIndex = 19
        Me.规律个数3.Text = "0"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(3, 115)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(17, 12)
        Me.Label33.TabIndex = 18
        Me.Label33.Text = "③"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(22, 145)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(29, 12)
        Me.Label34.TabIndex = 16
        Me.Label34.Text = "间距"
        '
        '规律间距3
        '
        Me.规律间距3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.规律间距3.Location = New System.Drawing.Point(57, 140)
        Me.规律间距3.Name = "规律间距3"
        Me.规律间距3.Size = New System.Drawing.Size(53, 21)
        Me.规律间距3.TabIndex = 14
        Me.规律间距3.Text = "0"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(22, 115)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(53, 12)
        Me.Label35.TabIndex = 17
        Me.Label35.Text = "起始角度"
        '
        '规律起始角度3
        '
        Me.规律起始角度3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.规律起始角度3.Location = New System.Drawing.Point(81, 113)
        Me.规律起始角度3.Name = "规律起始角度3"
        Me.规律起始角度3.Size = New System.Drawing.Size(53, 21)
        Me.规律起始角度3.TabIndex = 15
        Me.规律起始角度3.Text = "0"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(114, 90)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(29, 12)
        Me.Label28.TabIndex = 13
        Me.Label28.Text = "个数"
        '
        '规律个数2
        '
        Me.规律个数2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.规律个数2.Location = New System.Drawing.Point(149, 85)
        Me.规律个数2.Name = "规律个数2"
        Me.规律个数2.Size = New System.Drawing.Size(36, 21)
        Me.规律个数2.TabIndex = 12
        Me.规律个数2.Text = "0"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(3, 60)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(17, 12)
        Me.Label29.TabIndex = 11
        Me.Label29.Text = "②"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(22, 90)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(29, 12)
        Me.Label30.TabIndex = 9
        Me.Label30.Text = "间距"
        '
        '规律间距2
        '
        Me.规律间距2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.规律间距2.Location = New System.Drawing.Point(57, 85)
        Me.规律间距2.Name = "规律间距2"
        Me.规律间距2.Size = New System.Drawing.Size(53, 21)
        Me.规律间距2.TabIndex = 7
        Me.规律间距2.Text = "0"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(22, 60)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(53, 12)
        Me.Label31.TabIndex = 10
        Me.Label31.Text = "起始角度"
        '
        '规律起始角度2
        '
        Me.规律起始角度2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.规律起始角度2.Location = New System.Drawing.Point(81, 58)
        Me.规律起始角度2.Name = "规律起始角度2"
        Me.规律起始角度2.Size = New System.Drawing.Size(53, 21)
        Me.规律起始角度2.TabIndex = 8
        Me.规律起始角度2.Text = "0"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(114, 35)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(29, 12)
        Me.Label27.TabIndex = 6
        Me.Label27.Text = "个数"
        '
        '规律个数1
        '
        Me.规律个数1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.规律个数1.Location = New System.Drawing.Point(149, 30)
        Me.规律个数1.Name = "规律个数1"
        Me.规律个数1.Size = New System.Drawing.Size(36, 21)
        Me.规律个数1.TabIndex = 5
        Me.规律个数1.Text = "0"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(3, 5)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(17, 12)
        Me.Label26.TabIndex = 4
        Me.Label26.Text = "①"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(22, 35)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(29, 12)
        Me.Label20.TabIndex = 3
        Me.Label20.Text = "间距"
        '
        '规律间距1
        '
        Me.规律间距1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.规律间距1.Location = New System.Drawing.Point(57, 30)
        Me.规律间距1.Name = "规律间距1"
        Me.规律间距1.Size = New System.Drawing.Size(53, 21)
        Me.规律间距1.TabIndex = 2
        Me.规律间距1.Text = "0"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(22, 5)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(53, 12)
        Me.Label19.TabIndex = 3
        Me.Label19.Text = "起始角度"
        '
        '规律起始角度1
        '
        Me.规律起始角度1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.规律起始角度1.Location = New System.Drawing.Point(81, 3)
        Me.规律起始角度1.Name = "规律起始角度1"
        Me.规律起始角度1.Size = New System.Drawing.Size(53, 21)
        Me.规律起始角度1.TabIndex = 2
        Me.规律起始角度1.Text = "0"
        '
        '复合运算
        '
        Me.复合运算.AutoSize = True
        Me.复合运算.FlatAppearance.BorderSize = 3
        Me.复合运算.Font = New System.Drawing.Font("宋体", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.复合运算.ForeColor = System.Drawing.Color.Purple
        Me.复合运算.Location = New System.Drawing.Point(23, 46)
        Me.复合运算.Name = "复合运算"
        Me.复合运算.Size = New System.Drawing.Size(112, 24)
        Me.复合运算.TabIndex = 40
        Me.复合运算.Text = "复合运算"
        Me.复合运算.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.坐标数)
        Me.GroupBox2.Location = New System.Drawing.Point(152, 109)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(92, 47)
        Me.GroupBox2.TabIndex = 14
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "坐标数量"
        '
        '坐标数
        '
        Me.坐标数.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.坐标数.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.坐标数.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.坐标数.FormatString = "N0"
        Me.坐标数.FormattingEnabled = True
        Me.坐标数.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10"})
        Me.坐标数.Location = New System.Drawing.Point(17, 17)
        Me.坐标数.Name = "坐标数"
        Me.坐标数.Size = New System.Drawing.Size(57, 24)
        Me.坐标数.TabIndex = 6
        Me.坐标数.TabStop = False
        Me.坐标数.Text = "10"
        '
        '计算未激活
        '
        Me.计算未激活.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.计算未激活.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.计算未激活.Location = New System.Drawing.Point(23, 91)
        Me.计算未激活.Name = "计算未激活"
        Me.计算未激活.Size = New System.Drawing.Size(103, 32)
        Me.计算未激活.TabIndex = 39
        Me.计算未激活.Text = "计算 未激活"
        Me.计算未激活.UseVisualStyleBackColor = False
        Me.计算未激活.Visible = False
        '
        '计算
        '
        Me.计算.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.计算.Enabled = False
        Me.计算.Font = New System.Drawing.Font("微软雅黑", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.计算.Location = New System.Drawing.Point(6, 76)
        Me.计算.Name = "计算"
        Me.计算.Size = New System.Drawing.Size(140, 60)
        Me.计算.TabIndex = 38
        Me.计算.Text = "计    算"
        Me.计算.UseVisualStyleBackColor = False
        '
        'Button11
        '
        Me.Button11.Location = New System.Drawing.Point(164, 46)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(61, 29)
        Me.Button11.TabIndex = 20
        Me.Button11.TabStop = False
        Me.Button11.Text = "内容说明"
        Me.Button11.UseVisualStyleBackColor = True
        '
        '框6
        '
        Me.框6.AutoScroll = True
        Me.框6.Controls.Add(Me.GroupBox1)
        Me.框6.Controls.Add(Me.Z向同1)
        Me.框6.Controls.Add(Me.Y向同1)
        Me.框6.Controls.Add(Me.X向同1)
        Me.框6.Controls.Add(Me.Label24)
        Me.框6.Controls.Add(Me.Label23)
        Me.框6.Controls.Add(Me.Label22)
        Me.框6.Controls.Add(Me.Label21)
        Me.框6.Controls.Add(Me.Label10)
        Me.框6.Location = New System.Drawing.Point(6, 165)
        Me.框6.Name = "框6"
        Me.框6.Size = New System.Drawing.Size(507, 346)
        Me.框6.TabIndex = 37
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Button5)
        Me.GroupBox1.Controls.Add(Me.安装日期)
        Me.GroupBox1.Location = New System.Drawing.Point(169, 81)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(176, 116)
        Me.GroupBox1.TabIndex = 27
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "GroupBox1"
        Me.GroupBox1.Visible = False
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(39, 29)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(80, 23)
        Me.Button5.TabIndex = 1
        Me.Button5.Text = "Button5"
        Me.Button5.UseVisualStyleBackColor = True
        '
        '安装日期
        '
        Me.安装日期.Location = New System.Drawing.Point(49, 77)
        Me.安装日期.Name = "安装日期"
        Me.安装日期.Size = New System.Drawing.Size(90, 21)
        Me.安装日期.TabIndex = 0
        '
        'Z向同1
        '
        Me.Z向同1.AutoSize = True
        Me.Z向同1.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Z向同1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Z向同1.Location = New System.Drawing.Point(389, 2)
        Me.Z向同1.Name = "Z向同1"
        Me.Z向同1.Size = New System.Drawing.Size(37, 27)
        Me.Z向同1.TabIndex = 26
        Me.Z向同1.TabStop = False
        Me.Z向同1.Text = "同1"
        Me.Z向同1.UseVisualStyleBackColor = True
        '
        'Y向同1
        '
        Me.Y向同1.AutoSize = True
        Me.Y向同1.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Y向同1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Y向同1.Location = New System.Drawing.Point(283, 2)
        Me.Y向同1.Name = "Y向同1"
        Me.Y向同1.Size = New System.Drawing.Size(37, 27)
        Me.Y向同1.TabIndex = 25
        Me.Y向同1.TabStop = False
        Me.Y向同1.Text = "同1"
        Me.Y向同1.UseVisualStyleBackColor = True
        '
        'X向同1
        '
        Me.X向同1.AutoSize = True
        Me.X向同1.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.X向同1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.X向同1.Location = New System.Drawing.Point(172, 2)
        Me.X向同1.Name = "X向同1"
        Me.X向同1.Size = New System.Drawing.Size(37, 27)
        Me.X向同1.TabIndex = 24
        Me.X向同1.TabStop = False
        Me.X向同1.Text = "同1"
        Me.X向同1.UseVisualStyleBackColor = True
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("微软雅黑", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label24.Location = New System.Drawing.Point(432, 3)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(69, 26)
        Me.Label24.TabIndex = 23
        Me.Label24.Text = "坐标号"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("微软雅黑", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label23.Location = New System.Drawing.Point(132, 0)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(44, 26)
        Me.Label23.TabIndex = 22
        Me.Label23.Text = "X向"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("微软雅黑", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label22.Location = New System.Drawing.Point(246, 0)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(43, 26)
        Me.Label22.TabIndex = 21
        Me.Label22.Text = "Y向"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("微软雅黑", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label21.Location = New System.Drawing.Point(349, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(43, 26)
        Me.Label21.TabIndex = 20
        Me.Label21.Text = "Z向"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("微软雅黑", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label10.Location = New System.Drawing.Point(35, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(50, 26)
        Me.Label10.TabIndex = 19
        Me.Label10.Text = "角度"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.Red
        Me.Label25.Location = New System.Drawing.Point(20, 22)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(216, 16)
        Me.Label25.TabIndex = 35
        Me.Label25.Text = "【结合图纸】【结果有正负】"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Red
        Me.Label9.Location = New System.Drawing.Point(3, 2)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(240, 16)
        Me.Label9.TabIndex = 2
        Me.Label9.Text = "⑤工件中心 到 编程0点 的距离 "
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.更新日期)
        Me.GroupBox5.Controls.Add(Me.当前时间)
        Me.GroupBox5.Controls.Add(Me.Label14)
        Me.GroupBox5.Controls.Add(Me.TextBox2)
        Me.GroupBox5.Controls.Add(Me.Label13)
        Me.GroupBox5.Controls.Add(Me.QQ空间地址)
        Me.GroupBox5.Controls.Add(Me.Label12)
        Me.GroupBox5.Controls.Add(Me.Label11)
        Me.GroupBox5.Controls.Add(Me.电脑序列号)
        Me.GroupBox5.Controls.Add(Me.验证激活)
        Me.GroupBox5.Controls.Add(Me.计算使用期限)
        Me.GroupBox5.Controls.Add(Me.使用期限)
        Me.GroupBox5.Location = New System.Drawing.Point(6, 3)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(204, 146)
        Me.GroupBox5.TabIndex = 24
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "版本："
        '
        '更新日期
        '
        Me.更新日期.AutoSize = True
        Me.更新日期.Location = New System.Drawing.Point(40, 0)
        Me.更新日期.Name = "更新日期"
        Me.更新日期.Size = New System.Drawing.Size(65, 12)
        Me.更新日期.TabIndex = 29
        Me.更新日期.Text = "2016-11-21"
        '
        '当前时间
        '
        Me.当前时间.AutoSize = True
        Me.当前时间.Location = New System.Drawing.Point(43, 125)
        Me.当前时间.Name = "当前时间"
        Me.当前时间.Size = New System.Drawing.Size(53, 12)
        Me.当前时间.TabIndex = 8
        Me.当前时间.Text = "北京时间"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(6, 22)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(41, 12)
        Me.Label14.TabIndex = 14
        Me.Label14.Text = "作者："
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(59, 19)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ReadOnly = True
        Me.TextBox2.Size = New System.Drawing.Size(134, 21)
        Me.TextBox2.TabIndex = 13
        Me.TextBox2.TabStop = False
        Me.TextBox2.Text = "王 志 远"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(6, 47)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(53, 12)
        Me.Label13.TabIndex = 12
        Me.Label13.Text = "QQ空间："
        '
        'QQ空间地址
        '
        Me.QQ空间地址.Font = New System.Drawing.Font("宋体", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.QQ空间地址.Location = New System.Drawing.Point(59, 44)
        Me.QQ空间地址.Name = "QQ空间地址"
        Me.QQ空间地址.ReadOnly = True
        Me.QQ空间地址.Size = New System.Drawing.Size(134, 19)
        Me.QQ空间地址.TabIndex = 11
        Me.QQ空间地址.TabStop = False
        Me.QQ空间地址.Text = "http://blog.example/author/blog"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(6, 96)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(41, 12)
        Me.Label12.TabIndex = 10
        Me.Label12.Text = "期限："
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(6, 72)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(53, 12)
        Me.Label11.TabIndex = 9
        Me.Label11.Text = "序列号："
        '
        '电脑序列号
        '
        Me.电脑序列号.Location = New System.Drawing.Point(59, 69)
        Me.电脑序列号.Name = "电脑序列号"
        Me.电脑序列号.ReadOnly = True
        Me.电脑序列号.Size = New System.Drawing.Size(134, 21)
        Me.电脑序列号.TabIndex = 8
        Me.电脑序列号.TabStop = False
        Me.电脑序列号.Text = "序列号"
        '
        '验证激活
        '
        Me.验证激活.Location = New System.Drawing.Point(6, 172)
        Me.验证激活.Name = "验证激活"
        Me.验证激活.Size = New System.Drawing.Size(67, 38)
        Me.验证激活.TabIndex = 7
        Me.验证激活.TabStop = False
        Me.验证激活.Text = "验证激活"
        Me.验证激活.UseVisualStyleBackColor = True
        '
        '计算使用期限
        '
        Me.计算使用期限.Location = New System.Drawing.Point(99, 175)
        Me.计算使用期限.Name = "计算使用期限"
        Me.计算使用期限.Size = New System.Drawing.Size(91, 33)
        Me.计算使用期限.TabIndex = 6
        Me.计算使用期限.TabStop = False
        Me.计算使用期限.Text = "计算使用期限"
        Me.计算使用期限.UseVisualStyleBackColor = True
        '
        '使用期限
        '
        Me.使用期限.Location = New System.Drawing.Point(59, 93)
        Me.使用期限.Name = "使用期限"
        Me.使用期限.ReadOnly = True
        Me.使用期限.Size = New System.Drawing.Size(134, 21)
        Me.使用期限.TabIndex = 5
        Me.使用期限.TabStop = False
        Me.使用期限.Text = "1/1/2017"
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel5.Controls.Add(Me.Button8)
        Me.Panel5.Controls.Add(Me.Button7)
        Me.Panel5.Controls.Add(Me.GroupBox3)
        Me.Panel5.Controls.Add(Me.激活)
        Me.Panel5.Controls.Add(Me.Command1)
        Me.Panel5.Controls.Add(Me.GroupBox5)
        Me.Panel5.Controls.Add(Me.GroupBox4)
        Me.Panel5.Location = New System.Drawing.Point(2, 279)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(432, 245)
        Me.Panel5.TabIndex = 6
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.Red
        Me.Button7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button7.Font = New System.Drawing.Font("宋体", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button7.Location = New System.Drawing.Point(111, 155)
        Me.Button7.Name = "Button7"
        Me.Button7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button7.Size = New System.Drawing.Size(99, 37)
        Me.Button7.TabIndex = 28
        Me.Button7.TabStop = False
        Me.Button7.Text = "Q群咨询"
        Me.Button7.UseVisualStyleBackColor = False
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.备注)
        Me.GroupBox3.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.GroupBox3.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox3.Location = New System.Drawing.Point(216, 91)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(207, 122)
        Me.GroupBox3.TabIndex = 20
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "备注"
        '
        '备注
        '
        Me.备注.AcceptsReturn = True
        Me.备注.Location = New System.Drawing.Point(15, 18)
        Me.备注.Multiline = True
        Me.备注.Name = "备注"
        Me.备注.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.备注.Size = New System.Drawing.Size(178, 98)
        Me.备注.TabIndex = 0
        Me.备注.TabStop = False
        '
        '激活
        '
        Me.激活.BackColor = System.Drawing.Color.Red
        Me.激活.Cursor = System.Windows.Forms.Cursors.Default
        Me.激活.Font = New System.Drawing.Font("宋体", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.激活.ForeColor = System.Drawing.SystemColors.ControlText
        Me.激活.Location = New System.Drawing.Point(6, 198)
        Me.激活.Name = "激活"
        Me.激活.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.激活.Size = New System.Drawing.Size(99, 40)
        Me.激活.TabIndex = 27
        Me.激活.TabStop = False
        Me.激活.Text = "激 活"
        Me.激活.UseVisualStyleBackColor = False
        '
        'Command1
        '
        Me.Command1.BackColor = System.Drawing.Color.Red
        Me.Command1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command1.Font = New System.Drawing.Font("宋体", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Command1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command1.Location = New System.Drawing.Point(6, 155)
        Me.Command1.Name = "Command1"
        Me.Command1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command1.Size = New System.Drawing.Size(99, 37)
        Me.Command1.TabIndex = 26
        Me.Command1.TabStop = False
        Me.Command1.Text = "更新反馈"
        Me.Command1.UseVisualStyleBackColor = False
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.读旧数据选择)
        Me.GroupBox4.Controls.Add(Me.读取)
        Me.GroupBox4.Controls.Add(Me.保存)
        Me.GroupBox4.Controls.Add(Me.文件名)
        Me.GroupBox4.Controls.Add(Me.读取旧数据)
        Me.GroupBox4.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.GroupBox4.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox4.Location = New System.Drawing.Point(216, 5)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(207, 82)
        Me.GroupBox4.TabIndex = 21
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "保存与读取数据"
        '
        '读旧数据选择
        '
        Me.读旧数据选择.AutoSize = True
        Me.读旧数据选择.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.读旧数据选择.ForeColor = System.Drawing.Color.Purple
        Me.读旧数据选择.Location = New System.Drawing.Point(135, 0)
        Me.读旧数据选择.Name = "读旧数据选择"
        Me.读旧数据选择.Size = New System.Drawing.Size(72, 16)
        Me.读旧数据选择.TabIndex = 11
        Me.读旧数据选择.Text = "V1版数据"
        Me.读旧数据选择.UseVisualStyleBackColor = True
        '
        '读取
        '
        Me.读取.Location = New System.Drawing.Point(111, 51)
        Me.读取.Name = "读取"
        Me.读取.Size = New System.Drawing.Size(61, 29)
        Me.读取.TabIndex = 10
        Me.读取.TabStop = False
        Me.读取.Text = "读取"
        Me.读取.UseVisualStyleBackColor = True
        '
        '保存
        '
        Me.保存.Location = New System.Drawing.Point(26, 51)
        Me.保存.Name = "保存"
        Me.保存.Size = New System.Drawing.Size(61, 29)
        Me.保存.TabIndex = 9
        Me.保存.TabStop = False
        Me.保存.Text = "保存"
        Me.保存.UseVisualStyleBackColor = True
        '
        '文件名
        '
        Me.文件名.Location = New System.Drawing.Point(15, 22)
        Me.文件名.Name = "文件名"
        Me.文件名.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.文件名.Size = New System.Drawing.Size(178, 23)
        Me.文件名.TabIndex = 0
        Me.文件名.TabStop = False
        Me.文件名.Text = "文件名"
        Me.文件名.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '读取旧数据
        '
        Me.读取旧数据.Location = New System.Drawing.Point(103, 51)
        Me.读取旧数据.Name = "读取旧数据"
        Me.读取旧数据.Size = New System.Drawing.Size(90, 29)
        Me.读取旧数据.TabIndex = 12
        Me.读取旧数据.TabStop = False
        Me.读取旧数据.Text = "读V1版数据"
        Me.读取旧数据.UseVisualStyleBackColor = True
        Me.读取旧数据.Visible = False
        '
        '打开工具
        '
        Me.打开工具.FileName = "OpenFileDialog1"
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 500
        '
        'JixiebuchangTableAdapter
        '
        Me.JixiebuchangTableAdapter.ClearBeforeFill = False
        '
        'Button8
        '
        Me.Button8.BackColor = System.Drawing.Color.Red
        Me.Button8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button8.Font = New System.Drawing.Font("宋体", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button8.Location = New System.Drawing.Point(111, 198)
        Me.Button8.Name = "Button8"
        Me.Button8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button8.Size = New System.Drawing.Size(99, 37)
        Me.Button8.TabIndex = 29
        Me.Button8.TabStop = False
        Me.Button8.Text = "有偿服务"
        Me.Button8.UseVisualStyleBackColor = False
        '
        '主界面
        '
        Me.AcceptButton = Me.计算
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.Silver
        Me.ClientSize = New System.Drawing.Size(960, 529)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "主界面"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "卧加坐标自动计算V2"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.JixiebuchangBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.机床机械坐标参考OLEDB12DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Tab1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabControl2.ResumeLayout(False)
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.框6.ResumeLayout(False)
        Me.框6.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
