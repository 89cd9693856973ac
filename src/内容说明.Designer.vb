<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 内容说明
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
        Me.说明选项 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.TabPage7 = New System.Windows.Forms.TabPage()
        Me.说明1 = New System.Windows.Forms.TextBox()
        Me.说明2 = New System.Windows.Forms.TextBox()
        Me.说明3 = New System.Windows.Forms.TextBox()
        Me.说明4 = New System.Windows.Forms.TextBox()
        Me.二维码 = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.说明6 = New System.Windows.Forms.TextBox()
        Me.说明7 = New System.Windows.Forms.TextBox()
        Me.说明选项.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        CType(Me.二维码, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        '说明选项
        '
        Me.说明选项.Controls.Add(Me.TabPage1)
        Me.说明选项.Controls.Add(Me.TabPage2)
        Me.说明选项.Controls.Add(Me.TabPage3)
        Me.说明选项.Controls.Add(Me.TabPage4)
        Me.说明选项.Controls.Add(Me.TabPage5)
        Me.说明选项.Controls.Add(Me.TabPage6)
        Me.说明选项.Controls.Add(Me.TabPage7)
        Me.说明选项.Dock = System.Windows.Forms.DockStyle.Fill
        Me.说明选项.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.说明选项.Location = New System.Drawing.Point(0, 0)
        Me.说明选项.Name = "说明选项"
        Me.说明选项.SelectedIndex = 0
        Me.说明选项.Size = New System.Drawing.Size(520, 360)
        Me.说明选项.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.说明1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 26)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(512, 330)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "① 偏移"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        '说明1
        '
        Me.说明1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.说明1.Location = New System.Drawing.Point(0, 0)
        Me.说明1.Multiline = True
        Me.说明1.Name = "说明1"
        Me.说明1.ReadOnly = True
        Me.说明1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.说明1.Size = New System.Drawing.Size(512, 330)
        Me.说明1.TabIndex = 0
        Me.说明1.Text = "①回转中心（工件中心）的偏移量" & vbCrLf & vbCrLf & "工作台在0度时，工件中心相对工作台中心的偏移量，分 X偏移 和 Z偏移 两项，有正负，必须填写。" & vbCrLf & vbCrLf & "Z偏移 不能为 0：为 0 时点【计算】会提示，并自动更正为 0.00001。" & vbCrLf & vbCrLf & "不方便直接量取时，可以点【智能计算】，由测量的机械坐标算出。"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.说明2)
        Me.TabPage2.Location = New System.Drawing.Point(4, 26)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(512, 330)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "② 对刀点"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        '说明2
        '
        Me.说明2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.说明2.Location = New System.Drawing.Point(0, 0)
        Me.说明2.Multiline = True
        Me.说明2.Name = "说明2"
        Me.说明2.ReadOnly = True
        Me.说明2.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.说明2.Size = New System.Drawing.Size(512, 330)
        Me.说明2.TabIndex = 0
        Me.说明2.Text = "②对刀点补偿（Z轴）" & vbCrLf & vbCrLf & "Z向对刀点相对工作台中心的距离，计算结果的 Z 值会减去此值。" & vbCrLf & vbCrLf & "在【可选工作台长度】里选择工作台长度，自动填入长度的一半，例如 800 填入 400。" & vbCrLf & vbCrLf & "对刀点在工作台中心时，选择【对刀点在工作台中心】，填入 0。"
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.说明3)
        Me.TabPage3.Location = New System.Drawing.Point(4, 26)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(512, 330)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "③④ 补偿"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        '说明3
        '
        Me.说明3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.说明3.Location = New System.Drawing.Point(0, 0)
        Me.说明3.Multiline = True
        Me.说明3.Name = "说明3"
        Me.说明3.ReadOnly = True
        Me.说明3.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.说明3.Size = New System.Drawing.Size(512, 330)
        Me.说明3.TabIndex = 0
        Me.说明3.Text = "③X轴补偿：机械0点相对工作台中心的距离，计算结果的 X 值会减去此值。" & vbCrLf & vbCrLf & "④Y轴补偿：补偿1 为机械补偿，补偿2 为工装补偿，计算结果的 Y 值 = 补偿2 - 补偿1 + 该行的 Y向 值。" & vbCrLf & vbCrLf & "【加载 机床数据】读出保存过的机床，在【选择 机床数据】里选中机床，自动填入 X轴补偿 和 Y轴补偿 的补偿1。" & vbCrLf & vbCrLf & "【修改 机床数据】可以添加、修改、删除机床，改完点【保存】。"
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.说明4)
        Me.TabPage4.Location = New System.Drawing.Point(4, 26)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(512, 330)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "⑤ 坐标"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        '说明4
        '
        Me.说明4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.说明4.Location = New System.Drawing.Point(0, 0)
        Me.说明4.Multiline = True
        Me.说明4.Name = "说明4"
        Me.说明4.ReadOnly = True
        Me.说明4.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.说明4.Size = New System.Drawing.Size(512, 330)
        Me.说明4.TabIndex = 0
        Me.说明4.Text = "⑤工件中心 到 编程0点 的距离" & vbCrLf & vbCrLf & "每行一个坐标：角度 为工作台转角；X向、Y向、Z向 为该角度下工件中心到编程0点的距离（结合图纸，有正负）；坐标号 为写入机床的工件坐标号。" & vbCrLf & vbCrLf & "坐标号：+1、-1、+5、-5 把全部坐标号一起加减，复原 恢复为 1、2、3……" & vbCrLf & "坐标扩展：填写需要个数，点【确定 个数】增加行，最多 200 个。" & vbCrLf & "角度扩展：均布 从起始角度把 360 度平均分给全部坐标；规律 分三组，每组填起始角度、间距和个数。" & vbCrLf & "同1：X向、Y向 或 Z向 全部和第一个相同。" & vbCrLf & "复合运算：选中后，可以在输入框里填写加减乘除算式（角度和坐标号除外）。" & vbCrLf & "计算：显示计算结果，并可生成程序；未激活时只能用【计算 未激活】算第一个坐标，不能生成程序。" & vbCrLf & "保存 / 读取：把全部数据保存为文件，或从文件读回；旧版本的数据先选中 V1版数据，再点【读V1版数据】。"
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.Label1)
        Me.TabPage5.Controls.Add(Me.二维码)
        Me.TabPage5.Location = New System.Drawing.Point(4, 26)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(512, 330)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "Q群咨询"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        '二维码
        '
        Me.二维码.Image = Global.卧加坐标计算.My.Resources.Resources.QQ群二维码
        Me.二维码.Location = New System.Drawing.Point(16, 16)
        Me.二维码.Name = "二维码"
        Me.二维码.Size = New System.Drawing.Size(160, 160)
        Me.二维码.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.二维码.TabIndex = 0
        Me.二维码.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(16, 192)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(264, 16)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "扫描二维码加入QQ群，咨询使用中的问题。"
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.说明6)
        Me.TabPage6.Location = New System.Drawing.Point(4, 26)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Size = New System.Drawing.Size(512, 330)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "激活不成功"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        '说明6
        '
        Me.说明6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.说明6.Location = New System.Drawing.Point(0, 0)
        Me.说明6.Multiline = True
        Me.说明6.Name = "说明6"
        Me.说明6.ReadOnly = True
        Me.说明6.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.说明6.Size = New System.Drawing.Size(512, 330)
        Me.说明6.TabIndex = 0
        Me.说明6.Text = "激活步骤：" & vbCrLf & vbCrLf & "1. 在激活窗里点【复制】，复制序列号；" & vbCrLf & "2. 点【索取激活码】，把序列号发给作者，索取激活码；" & vbCrLf & "3. 复制收到的激活码，点【粘贴 到下面】；" & vbCrLf & "4. 点【激活】，然后重新打开软件。" & vbCrLf & vbCrLf & "注意：电脑的系统时间必须正确，否则无法激活。"
        '
        'TabPage7
        '
        Me.TabPage7.Controls.Add(Me.说明7)
        Me.TabPage7.Location = New System.Drawing.Point(4, 26)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Size = New System.Drawing.Size(512, 330)
        Me.TabPage7.TabIndex = 6
        Me.TabPage7.Text = "有偿服务"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        '说明7
        '
        Me.说明7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.说明7.Location = New System.Drawing.Point(0, 0)
        Me.说明7.Multiline = True
        Me.说明7.Name = "说明7"
        Me.说明7.ReadOnly = True
        Me.说明7.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.说明7.Size = New System.Drawing.Size(512, 330)
        Me.说明7.TabIndex = 0
        Me.说明7.Text = "需要定制功能或其他有偿服务，请通过主界面上的 QQ空间 或 Q群 联系作者。"
        '
        '内容说明
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(520, 360)
        Me.Controls.Add(Me.说明选项)
        Me.Name = "内容说明"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "内容说明"
        Me.说明选项.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage6.PerformLayout()
        Me.TabPage7.ResumeLayout(False)
        Me.TabPage7.PerformLayout()
        CType(Me.二维码, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents 说明选项 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage7 As System.Windows.Forms.TabPage
    Friend WithEvents 说明1 As System.Windows.Forms.TextBox
    Friend WithEvents 说明2 As System.Windows.Forms.TextBox
    Friend WithEvents 说明3 As System.Windows.Forms.TextBox
    Friend WithEvents 说明4 As System.Windows.Forms.TextBox
    Friend WithEvents 二维码 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents 说明6 As System.Windows.Forms.TextBox
    Friend WithEvents 说明7 As System.Windows.Forms.TextBox
End Class
