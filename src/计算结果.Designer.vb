<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 计算结果
    Inherits System.Windows.Forms.Form

    'Form 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。  
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(计算结果))
        Me.框6 = New System.Windows.Forms.Panel()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Text4 = New System.Windows.Forms.TextBox()
        Me.Text5 = New System.Windows.Forms.TextBox()
        Me.Text6 = New System.Windows.Forms.TextBox()
        Me.Text3 = New System.Windows.Forms.TextBox()
        Me.Text2 = New System.Windows.Forms.TextBox()
        Me.Text1 = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.计算 = New System.Windows.Forms.Button()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.关闭 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.程序生成向导 = New System.Windows.Forms.GroupBox()
        Me.程序尾 = New System.Windows.Forms.TextBox()
        Me.程序头 = New System.Windows.Forms.TextBox()
        Me.DIY程序 = New System.Windows.Forms.Button()
        Me.Command10 = New System.Windows.Forms.Button()
        Me.X前缀 = New System.Windows.Forms.TextBox()
        Me.Y前缀 = New System.Windows.Forms.TextBox()
        Me.Z前缀 = New System.Windows.Forms.TextBox()
        Me.X后缀 = New System.Windows.Forms.TextBox()
        Me.Y后缀 = New System.Windows.Forms.TextBox()
        Me.Z后缀 = New System.Windows.Forms.TextBox()
        Me.Frame8 = New System.Windows.Forms.GroupBox()
        Me.DIY名 = New System.Windows.Forms.TextBox()
        Me.打开变量 = New System.Windows.Forms.Button()
        Me.保存变量 = New System.Windows.Forms.Button()
        Me._Label2_5 = New System.Windows.Forms.Label()
        Me._Label2_4 = New System.Windows.Forms.Label()
        Me._Label2_0 = New System.Windows.Forms.Label()
        Me._Label2_1 = New System.Windows.Forms.Label()
        Me._Label2_2 = New System.Windows.Forms.Label()
        Me._Label2_3 = New System.Windows.Forms.Label()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.保存工具 = New System.Windows.Forms.SaveFileDialog()
        Me.打开工具 = New System.Windows.Forms.OpenFileDialog()
        Me.打印 = New System.Windows.Forms.Button()
        Me.打印设置 = New System.Windows.Forms.PageSetupDialog()
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.PreviewPrint = New System.Windows.Forms.PrintPreviewDialog()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.选择目录 = New System.Windows.Forms.CheckBox()
        Me.框6.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.程序生成向导.SuspendLayout()
        Me.Frame8.SuspendLayout()
        Me.SuspendLayout()
        '
        '框6
        '
        Me.框6.AutoScroll = True
        Me.框6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.框6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.框6.Controls.Add(Me.Label24)
        Me.框6.Controls.Add(Me.Panel1)
        Me.框6.Controls.Add(Me.Label23)
        Me.框6.Controls.Add(Me.Label22)
        Me.框6.Controls.Add(Me.Label21)
        Me.框6.Controls.Add(Me.Label10)
        Me.框6.Location = New System.Drawing.Point(8, 54)
        Me.框6.Name = "框6"
        Me.框6.Size = New System.Drawing.Size(517, 348)
        Me.框6.TabIndex = 6
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("微软雅黑", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label24.Location = New System.Drawing.Point(418, 4)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(69, 26)
        Me.Label24.TabIndex = 18
        Me.Label24.Text = "坐标号"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.PictureBox2)
        Me.Panel1.Controls.Add(Me.Text4)
        Me.Panel1.Controls.Add(Me.Text5)
        Me.Panel1.Controls.Add(Me.Text6)
        Me.Panel1.Controls.Add(Me.Text3)
        Me.Panel1.Controls.Add(Me.Text2)
        Me.Panel1.Controls.Add(Me.Text1)
        Me.Panel1.Location = New System.Drawing.Point(219, 34)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(247, 287)
        Me.Panel1.TabIndex = 45
        Me.Panel1.Visible = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Location = New System.Drawing.Point(37, 9)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(202, 186)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox2.TabIndex = 85
        Me.PictureBox2.TabStop = False
        '
        'Text4
        '
        Me.Text4.Location = New System.Drawing.Point(8, 173)
        Me.Text4.Name = "Text4"
        Me.Text4.Size = New System.Drawing.Size(87, 21)
        Me.Text4.TabIndex = 50
        '
        'Text5
        '
        Me.Text5.Location = New System.Drawing.Point(8, 217)
        Me.Text5.Name = "Text5"
        Me.Text5.Size = New System.Drawing.Size(87, 21)
        Me.Text5.TabIndex = 49
        '
        'Text6
        '
        Me.Text6.Location = New System.Drawing.Point(8, 244)
        Me.Text6.Name = "Text6"
        Me.Text6.Size = New System.Drawing.Size(87, 21)
        Me.Text6.TabIndex = 48
        '
        'Text3
        '
        Me.Text3.Location = New System.Drawing.Point(8, 132)
        Me.Text3.Name = "Text3"
        Me.Text3.Size = New System.Drawing.Size(87, 21)
        Me.Text3.TabIndex = 47
        '
        'Text2
        '
        Me.Text2.Location = New System.Drawing.Point(8, 88)
        Me.Text2.Name = "Text2"
        Me.Text2.Size = New System.Drawing.Size(87, 21)
        Me.Text2.TabIndex = 46
        '
        'Text1
        '
        Me.Text1.Location = New System.Drawing.Point(8, 35)
        Me.Text1.Name = "Text1"
        Me.Text1.Size = New System.Drawing.Size(87, 21)
        Me.Text1.TabIndex = 45
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("微软雅黑", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label23.Location = New System.Drawing.Point(129, 2)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(44, 26)
        Me.Label23.TabIndex = 17
        Me.Label23.Text = "X向"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("微软雅黑", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label22.Location = New System.Drawing.Point(251, 2)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(43, 26)
        Me.Label22.TabIndex = 16
        Me.Label22.Text = "Y向"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("微软雅黑", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label21.Location = New System.Drawing.Point(356, 4)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(43, 26)
        Me.Label21.TabIndex = 15
        Me.Label21.Text = "Z向"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("微软雅黑", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label10.Location = New System.Drawing.Point(36, 4)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(50, 26)
        Me.Label10.TabIndex = 4
        Me.Label10.Text = "角度"
        '
        '计算
        '
        Me.计算.Location = New System.Drawing.Point(8, 408)
        Me.计算.Name = "计算"
        Me.计算.Size = New System.Drawing.Size(38, 40)
        Me.计算.TabIndex = 36
        Me.计算.TabStop = False
        Me.计算.Text = "自动计算"
        Me.计算.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("宋体", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Red
        Me.Label9.Location = New System.Drawing.Point(0, 3)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(212, 48)
        Me.Label9.TabIndex = 37
        Me.Label9.Text = "计算结果"
        '
        '关闭
        '
        Me.关闭.AutoEllipsis = True
        Me.关闭.AutoSize = True
        Me.关闭.BackColor = System.Drawing.Color.Yellow
        Me.关闭.Cursor = System.Windows.Forms.Cursors.Hand
        Me.关闭.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.关闭.Font = New System.Drawing.Font("微软雅黑", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.关闭.Location = New System.Drawing.Point(252, 1)
        Me.关闭.Name = "关闭"
        Me.关闭.Size = New System.Drawing.Size(224, 50)
        Me.关闭.TabIndex = 38
        Me.关闭.Text = "关   闭   窗   口"
        Me.关闭.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button1.Location = New System.Drawing.Point(531, 4)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(126, 37)
        Me.Button1.TabIndex = 46
        Me.Button1.Text = "生 成 Fanuc"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button2.Location = New System.Drawing.Point(663, 4)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(126, 37)
        Me.Button2.TabIndex = 47
        Me.Button2.Text = "生  成 OKUMA"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.AutoSize = True
        Me.Button3.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button3.Location = New System.Drawing.Point(531, 47)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(126, 37)
        Me.Button3.TabIndex = 48
        Me.Button3.Text = "生  成 Mazak"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button4.Location = New System.Drawing.Point(663, 47)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(126, 37)
        Me.Button4.TabIndex = 49
        Me.Button4.Text = "生  成 新代"
        Me.Button4.UseVisualStyleBackColor = True
        '
        '程序生成向导
        '
        Me.程序生成向导.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.程序生成向导.Controls.Add(Me.程序尾)
        Me.程序生成向导.Controls.Add(Me.程序头)
        Me.程序生成向导.Controls.Add(Me.DIY程序)
        Me.程序生成向导.Controls.Add(Me.Command10)
        Me.程序生成向导.Controls.Add(Me.X前缀)
        Me.程序生成向导.Controls.Add(Me.Y前缀)
        Me.程序生成向导.Controls.Add(Me.Z前缀)
        Me.程序生成向导.Controls.Add(Me.X后缀)
        Me.程序生成向导.Controls.Add(Me.Y后缀)
        Me.程序生成向导.Controls.Add(Me.Z后缀)
        Me.程序生成向导.Controls.Add(Me.Frame8)
        Me.程序生成向导.Controls.Add(Me._Label2_5)
        Me.程序生成向导.Controls.Add(Me._Label2_4)
        Me.程序生成向导.Controls.Add(Me._Label2_0)
        Me.程序生成向导.Controls.Add(Me._Label2_1)
        Me.程序生成向导.Controls.Add(Me._Label2_2)
        Me.程序生成向导.Controls.Add(Me._Label2_3)
        Me.程序生成向导.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.程序生成向导.ForeColor = System.Drawing.SystemColors.ControlText
        Me.程序生成向导.Location = New System.Drawing.Point(531, 132)
        Me.程序生成向导.Name = "程序生成向导"
        Me.程序生成向导.Padding = New System.Windows.Forms.Padding(0)
        Me.程序生成向导.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.程序生成向导.Size = New System.Drawing.Size(257, 316)
        Me.程序生成向导.TabIndex = 84
        Me.程序生成向导.TabStop = False
        Me.程序生成向导.Text = "DIY 程序生成"
        Me.程序生成向导.Visible = False
        '
        '程序尾
        '
        Me.程序尾.AcceptsReturn = True
        Me.程序尾.BackColor = System.Drawing.SystemColors.Window
        Me.程序尾.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.程序尾.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.程序尾.ForeColor = System.Drawing.SystemColors.WindowText
        Me.程序尾.Location = New System.Drawing.Point(80, 152)
        Me.程序尾.MaxLength = 0
        Me.程序尾.Name = "程序尾"
        Me.程序尾.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.程序尾.Size = New System.Drawing.Size(161, 26)
        Me.程序尾.TabIndex = 103
        Me.程序尾.Text = "M30"
        '
        '程序头
        '
        Me.程序头.AcceptsReturn = True
        Me.程序头.BackColor = System.Drawing.SystemColors.Window
        Me.程序头.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.程序头.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.程序头.ForeColor = System.Drawing.SystemColors.WindowText
        Me.程序头.Location = New System.Drawing.Point(80, 24)
        Me.程序头.MaxLength = 0
        Me.程序头.Name = "程序头"
        Me.程序头.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.程序头.Size = New System.Drawing.Size(161, 26)
        Me.程序头.TabIndex = 102
        Me.程序头.Text = "%O8888"
        '
        'DIY程序
        '
        Me.DIY程序.BackColor = System.Drawing.SystemColors.Control
        Me.DIY程序.Cursor = System.Windows.Forms.Cursors.Default
        Me.DIY程序.Font = New System.Drawing.Font("宋体", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.DIY程序.ForeColor = System.Drawing.SystemColors.ControlText
        Me.DIY程序.Location = New System.Drawing.Point(16, 271)
        Me.DIY程序.Name = "DIY程序"
        Me.DIY程序.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DIY程序.Size = New System.Drawing.Size(146, 42)
        Me.DIY程序.TabIndex = 99
        Me.DIY程序.Text = "生 成 程 序"
        Me.DIY程序.UseVisualStyleBackColor = False
        '
        'Command10
        '
        Me.Command10.BackColor = System.Drawing.SystemColors.Control
        Me.Command10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command10.Font = New System.Drawing.Font("宋体", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Command10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command10.Location = New System.Drawing.Point(170, 271)
        Me.Command10.Name = "Command10"
        Me.Command10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command10.Size = New System.Drawing.Size(71, 42)
        Me.Command10.TabIndex = 98
        Me.Command10.Text = "帮助"
        Me.Command10.UseVisualStyleBackColor = False
        '
        'X前缀
        '
        Me.X前缀.AcceptsReturn = True
        Me.X前缀.BackColor = System.Drawing.SystemColors.Window
        Me.X前缀.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.X前缀.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.X前缀.ForeColor = System.Drawing.SystemColors.WindowText
        Me.X前缀.Location = New System.Drawing.Point(40, 56)
        Me.X前缀.MaxLength = 0
        Me.X前缀.Name = "X前缀"
        Me.X前缀.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.X前缀.Size = New System.Drawing.Size(81, 26)
        Me.X前缀.TabIndex = 93
        Me.X前缀.Text = "前缀"
        '
        'Y前缀
        '
        Me.Y前缀.AcceptsReturn = True
        Me.Y前缀.BackColor = System.Drawing.SystemColors.Window
        Me.Y前缀.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Y前缀.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Y前缀.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Y前缀.Location = New System.Drawing.Point(40, 88)
        Me.Y前缀.MaxLength = 0
        Me.Y前缀.Name = "Y前缀"
        Me.Y前缀.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Y前缀.Size = New System.Drawing.Size(81, 26)
        Me.Y前缀.TabIndex = 92
        Me.Y前缀.Text = "前缀"
        '
        'Z前缀
        '
        Me.Z前缀.AcceptsReturn = True
        Me.Z前缀.BackColor = System.Drawing.SystemColors.Window
        Me.Z前缀.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Z前缀.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Z前缀.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Z前缀.Location = New System.Drawing.Point(40, 120)
        Me.Z前缀.MaxLength = 0
        Me.Z前缀.Name = "Z前缀"
        Me.Z前缀.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Z前缀.Size = New System.Drawing.Size(81, 26)
        Me.Z前缀.TabIndex = 91
        Me.Z前缀.Text = "前缀"
        '
        'X后缀
        '
        Me.X后缀.AcceptsReturn = True
        Me.X后缀.BackColor = System.Drawing.SystemColors.Window
        Me.X后缀.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.X后缀.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.X后缀.ForeColor = System.Drawing.SystemColors.WindowText
        Me.X后缀.Location = New System.Drawing.Point(160, 56)
        Me.X后缀.MaxLength = 0
        Me.X后缀.Name = "X后缀"
        Me.X后缀.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.X后缀.Size = New System.Drawing.Size(81, 26)
        Me.X后缀.TabIndex = 90
        Me.X后缀.Text = "后缀="
        '
        'Y后缀
        '
        Me.Y后缀.AcceptsReturn = True
        Me.Y后缀.BackColor = System.Drawing.SystemColors.Window
        Me.Y后缀.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Y后缀.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Y后缀.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Y后缀.Location = New System.Drawing.Point(160, 88)
        Me.Y后缀.MaxLength = 0
        Me.Y后缀.Name = "Y后缀"
        Me.Y后缀.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Y后缀.Size = New System.Drawing.Size(81, 26)
        Me.Y后缀.TabIndex = 89
        Me.Y后缀.Text = "后缀="
        '
        'Z后缀
        '
        Me.Z后缀.AcceptsReturn = True
        Me.Z后缀.BackColor = System.Drawing.SystemColors.Window
        Me.Z后缀.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Z后缀.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Z后缀.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Z后缀.Location = New System.Drawing.Point(160, 120)
        Me.Z后缀.MaxLength = 0
        Me.Z后缀.Name = "Z后缀"
        Me.Z后缀.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Z后缀.Size = New System.Drawing.Size(81, 26)
        Me.Z后缀.TabIndex = 88
        Me.Z后缀.Text = "后缀="
        '
        'Frame8
        '
        Me.Frame8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Frame8.Controls.Add(Me.DIY名)
        Me.Frame8.Controls.Add(Me.打开变量)
        Me.Frame8.Controls.Add(Me.保存变量)
        Me.Frame8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Frame8.Location = New System.Drawing.Point(16, 184)
        Me.Frame8.Name = "Frame8"
        Me.Frame8.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame8.Size = New System.Drawing.Size(225, 81)
        Me.Frame8.TabIndex = 84
        Me.Frame8.TabStop = False
        Me.Frame8.Text = "【系统名】 系统 变量"
        '
        'DIY名
        '
        Me.DIY名.AcceptsReturn = True
        Me.DIY名.BackColor = System.Drawing.SystemColors.Window
        Me.DIY名.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.DIY名.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.DIY名.ForeColor = System.Drawing.SystemColors.WindowText
        Me.DIY名.Location = New System.Drawing.Point(16, 48)
        Me.DIY名.MaxLength = 0
        Me.DIY名.Name = "DIY名"
        Me.DIY名.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DIY名.Size = New System.Drawing.Size(177, 26)
        Me.DIY名.TabIndex = 87
        Me.DIY名.Text = "DIY 文件名"
        '
        '打开变量
        '
        Me.打开变量.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.打开变量.Cursor = System.Windows.Forms.Cursors.Default
        Me.打开变量.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.打开变量.ForeColor = System.Drawing.SystemColors.ControlText
        Me.打开变量.Location = New System.Drawing.Point(16, 16)
        Me.打开变量.Name = "打开变量"
        Me.打开变量.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.打开变量.Size = New System.Drawing.Size(81, 25)
        Me.打开变量.TabIndex = 86
        Me.打开变量.Text = "打开"
        Me.打开变量.UseVisualStyleBackColor = False
        '
        '保存变量
        '
        Me.保存变量.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.保存变量.Cursor = System.Windows.Forms.Cursors.Default
        Me.保存变量.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.保存变量.ForeColor = System.Drawing.SystemColors.ControlText
        Me.保存变量.Location = New System.Drawing.Point(112, 16)
        Me.保存变量.Name = "保存变量"
        Me.保存变量.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.保存变量.Size = New System.Drawing.Size(81, 25)
        Me.保存变量.TabIndex = 85
        Me.保存变量.Text = "保存"
        Me.保存变量.UseVisualStyleBackColor = False
        '
        '_Label2_5
        '
        Me._Label2_5.BackColor = System.Drawing.Color.Transparent
        Me._Label2_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_5.Font = New System.Drawing.Font("宋体", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me._Label2_5.ForeColor = System.Drawing.Color.Red
        Me._Label2_5.Location = New System.Drawing.Point(8, 24)
        Me._Label2_5.Name = "_Label2_5"
        Me._Label2_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_5.Size = New System.Drawing.Size(73, 25)
        Me._Label2_5.TabIndex = 101
        Me._Label2_5.Text = "程序头"
        '
        '_Label2_4
        '
        Me._Label2_4.BackColor = System.Drawing.Color.Transparent
        Me._Label2_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_4.Font = New System.Drawing.Font("宋体", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me._Label2_4.ForeColor = System.Drawing.Color.Red
        Me._Label2_4.Location = New System.Drawing.Point(8, 152)
        Me._Label2_4.Name = "_Label2_4"
        Me._Label2_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_4.Size = New System.Drawing.Size(73, 25)
        Me._Label2_4.TabIndex = 100
        Me._Label2_4.Text = "程序尾"
        '
        '_Label2_0
        '
        Me._Label2_0.BackColor = System.Drawing.Color.Transparent
        Me._Label2_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_0.Font = New System.Drawing.Font("宋体", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me._Label2_0.ForeColor = System.Drawing.Color.Red
        Me._Label2_0.Location = New System.Drawing.Point(8, 56)
        Me._Label2_0.Name = "_Label2_0"
        Me._Label2_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_0.Size = New System.Drawing.Size(33, 25)
        Me._Label2_0.TabIndex = 97
        Me._Label2_0.Text = "X轴"
        '
        '_Label2_1
        '
        Me._Label2_1.BackColor = System.Drawing.Color.Transparent
        Me._Label2_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_1.Font = New System.Drawing.Font("宋体", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me._Label2_1.ForeColor = System.Drawing.Color.Red
        Me._Label2_1.Location = New System.Drawing.Point(8, 120)
        Me._Label2_1.Name = "_Label2_1"
        Me._Label2_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_1.Size = New System.Drawing.Size(33, 25)
        Me._Label2_1.TabIndex = 96
        Me._Label2_1.Text = "Z轴"
        '
        '_Label2_2
        '
        Me._Label2_2.BackColor = System.Drawing.Color.Transparent
        Me._Label2_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_2.Font = New System.Drawing.Font("宋体", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me._Label2_2.ForeColor = System.Drawing.Color.Red
        Me._Label2_2.Location = New System.Drawing.Point(8, 88)
        Me._Label2_2.Name = "_Label2_2"
        Me._Label2_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_2.Size = New System.Drawing.Size(33, 25)
        Me._Label2_2.TabIndex = 95
        Me._Label2_2.Text = "Y轴"
        '
        '_Label2_3
        '
        Me._Label2_3.BackColor = System.Drawing.Color.Transparent
        Me._Label2_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_3.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me._Label2_3.ForeColor = System.Drawing.Color.Red
        Me._Label2_3.Location = New System.Drawing.Point(128, 56)
        Me._Label2_3.Name = "_Label2_3"
        Me._Label2_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_3.Size = New System.Drawing.Size(25, 81)
        Me._Label2_3.TabIndex = 94
        Me._Label2_3.Text = "加坐标序号"
        '
        'Button5
        '
        Me.Button5.Font = New System.Drawing.Font("微软雅黑", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button5.Location = New System.Drawing.Point(531, 89)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(126, 37)
        Me.Button5.TabIndex = 85
        Me.Button5.Text = "自定义 生成"
        Me.Button5.UseVisualStyleBackColor = True
        '
        '打开工具
        '
        Me.打开工具.FileName = "OpenFileDialog1"
        '
        '打印
        '
        Me.打印.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.打印.Cursor = System.Windows.Forms.Cursors.Default
        Me.打印.Font = New System.Drawing.Font("微软雅黑", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.打印.ForeColor = System.Drawing.SystemColors.ControlText
        Me.打印.Location = New System.Drawing.Point(405, 407)
        Me.打印.Name = "打印"
        Me.打印.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.打印.Size = New System.Drawing.Size(104, 41)
        Me.打印.TabIndex = 86
        Me.打印.TabStop = False
        Me.打印.Text = "打印"
        Me.打印.UseVisualStyleBackColor = False
        '
        'PrintDialog1
        '
        Me.PrintDialog1.Document = Me.PrintDocument1
        Me.PrintDialog1.UseEXDialog = True
        '
        'PreviewPrint
        '
        Me.PreviewPrint.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.PreviewPrint.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.PreviewPrint.ClientSize = New System.Drawing.Size(400, 300)
        Me.PreviewPrint.Document = Me.PrintDocument1
        Me.PreviewPrint.Enabled = True
        Me.PreviewPrint.Icon = CType(resources.GetObject("PreviewPrint.Icon"), System.Drawing.Icon)
        Me.PreviewPrint.Name = "PreviewPrint"
        Me.PreviewPrint.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Red
        Me.Label1.Location = New System.Drawing.Point(55, 432)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(344, 16)
        Me.Label1.TabIndex = 87
        Me.Label1.Text = "但各计算机状况不同，不保证计算结果完全正确"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Red
        Me.Label2.Location = New System.Drawing.Point(55, 408)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(232, 16)
        Me.Label2.TabIndex = 88
        Me.Label2.Text = "已经多人验证计算，结果未出错"
        '
        '选择目录
        '
        Me.选择目录.AutoSize = True
        Me.选择目录.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.选择目录.CheckAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.选择目录.Font = New System.Drawing.Font("宋体", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.选择目录.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.选择目录.Location = New System.Drawing.Point(672, 98)
        Me.选择目录.Name = "选择目录"
        Me.选择目录.Size = New System.Drawing.Size(108, 23)
        Me.选择目录.TabIndex = 89
        Me.选择目录.Text = "选择目录"
        Me.选择目录.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.选择目录.UseVisualStyleBackColor = False
        '
        '计算结果
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = System.Drawing.Color.White
        Me.CancelButton = Me.关闭
        Me.ClientSize = New System.Drawing.Size(791, 454)
        Me.ControlBox = False
        Me.Controls.Add(Me.选择目录)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.打印)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.程序生成向导)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.计算)
        Me.Controls.Add(Me.关闭)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.框6)
        Me.Name = "计算结果"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "计算结果"
        Me.TopMost = True
        Me.框6.ResumeLayout(False)
        Me.框6.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.程序生成向导.ResumeLayout(False)
        Me.程序生成向导.PerformLayout()
        Me.Frame8.ResumeLayout(False)
        Me.Frame8.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents 框6 As System.Windows.Forms.Panel
    Friend WithEvents 计算 As System.Windows.Forms.Button
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents 关闭 As System.Windows.Forms.Button
    Friend WithEvents Text4 As System.Windows.Forms.TextBox
    Friend WithEvents Text5 As System.Windows.Forms.TextBox
    Friend WithEvents Text6 As System.Windows.Forms.TextBox
    Friend WithEvents Text3 As System.Windows.Forms.TextBox
    Friend WithEvents Text2 As System.Windows.Forms.TextBox
    Friend WithEvents Text1 As System.Windows.Forms.TextBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Public WithEvents 程序生成向导 As System.Windows.Forms.GroupBox
    Public WithEvents 程序尾 As System.Windows.Forms.TextBox
    Public WithEvents 程序头 As System.Windows.Forms.TextBox
    Public WithEvents DIY程序 As System.Windows.Forms.Button
    Public WithEvents Command10 As System.Windows.Forms.Button
    Public WithEvents X前缀 As System.Windows.Forms.TextBox
    Public WithEvents Y前缀 As System.Windows.Forms.TextBox
    Public WithEvents Z前缀 As System.Windows.Forms.TextBox
    Public WithEvents X后缀 As System.Windows.Forms.TextBox
    Public WithEvents Y后缀 As System.Windows.Forms.TextBox
    Public WithEvents Z后缀 As System.Windows.Forms.TextBox
    Public WithEvents Frame8 As System.Windows.Forms.GroupBox
    Public WithEvents DIY名 As System.Windows.Forms.TextBox
    Public WithEvents 打开变量 As System.Windows.Forms.Button
    Public WithEvents 保存变量 As System.Windows.Forms.Button
    Public WithEvents _Label2_5 As System.Windows.Forms.Label
    Public WithEvents _Label2_4 As System.Windows.Forms.Label
    Public WithEvents _Label2_0 As System.Windows.Forms.Label
    Public WithEvents _Label2_1 As System.Windows.Forms.Label
    Public WithEvents _Label2_2 As System.Windows.Forms.Label
    Public WithEvents _Label2_3 As System.Windows.Forms.Label
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents 保存工具 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents 打开工具 As System.Windows.Forms.OpenFileDialog
    Public WithEvents 打印 As System.Windows.Forms.Button
    Friend WithEvents 打印设置 As System.Windows.Forms.PageSetupDialog
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PreviewPrint As System.Windows.Forms.PrintPreviewDialog
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents 选择目录 As System.Windows.Forms.CheckBox
End Class
