<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 智能计算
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
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.方法1X = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.方法1Z = New System.Windows.Forms.TextBox()
        Me.方法1计算 = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.方法2X = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.方法2Z = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.方法2长 = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.方法2销 = New System.Windows.Forms.TextBox()
        Me.方法2计算 = New System.Windows.Forms.Button()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.方法3角度 = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.方法3X = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.方法3Z = New System.Windows.Forms.TextBox()
        Me.方法3计算 = New System.Windows.Forms.Button()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.方法1X)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.方法1Z)
        Me.GroupBox1.Controls.Add(Me.方法1计算)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(400, 120)
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "方法1：工作台0度，量取工件中心的机械坐标"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(8, 28)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "X"
        '
        '方法1X
        '
        Me.方法1X.Location = New System.Drawing.Point(170, 24)
        Me.方法1X.Name = "方法1X"
        Me.方法1X.Size = New System.Drawing.Size(100, 26)
        Me.方法1X.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(8, 58)
        Me.Label2.Name = "Label2"
        Me.Label2.Text = "Z"
        '
        '方法1Z
        '
        Me.方法1Z.Location = New System.Drawing.Point(170, 54)
        Me.方法1Z.Name = "方法1Z"
        Me.方法1Z.Size = New System.Drawing.Size(100, 26)
        Me.方法1Z.TabIndex = 2
        '
        '方法1计算
        '
        Me.方法1计算.Location = New System.Drawing.Point(170, 84)
        Me.方法1计算.Name = "方法1计算"
        Me.方法1计算.Size = New System.Drawing.Size(100, 29)
        Me.方法1计算.TabIndex = 3
        Me.方法1计算.Text = "计算"
        Me.方法1计算.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.方法2X)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.方法2Z)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.方法2长)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.方法2销)
        Me.GroupBox2.Controls.Add(Me.方法2计算)
        Me.GroupBox2.Location = New System.Drawing.Point(8, 136)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(400, 180)
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "方法2：工作台0度，工件靠定位销"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(8, 28)
        Me.Label3.Name = "Label3"
        Me.Label3.Text = "销中心 X"
        '
        '方法2X
        '
        Me.方法2X.Location = New System.Drawing.Point(170, 24)
        Me.方法2X.Name = "方法2X"
        Me.方法2X.Size = New System.Drawing.Size(100, 26)
        Me.方法2X.TabIndex = 4
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(8, 58)
        Me.Label4.Name = "Label4"
        Me.Label4.Text = "销中心 Z"
        '
        '方法2Z
        '
        Me.方法2Z.Location = New System.Drawing.Point(170, 54)
        Me.方法2Z.Name = "方法2Z"
        Me.方法2Z.Size = New System.Drawing.Size(100, 26)
        Me.方法2Z.TabIndex = 5
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(8, 88)
        Me.Label5.Name = "Label5"
        Me.Label5.Text = "工件X向长(有正负)"
        '
        '方法2长
        '
        Me.方法2长.Location = New System.Drawing.Point(170, 84)
        Me.方法2长.Name = "方法2长"
        Me.方法2长.Size = New System.Drawing.Size(100, 26)
        Me.方法2长.TabIndex = 6
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(8, 118)
        Me.Label6.Name = "Label6"
        Me.Label6.Text = "销直径"
        '
        '方法2销
        '
        Me.方法2销.Location = New System.Drawing.Point(170, 114)
        Me.方法2销.Name = "方法2销"
        Me.方法2销.Size = New System.Drawing.Size(100, 26)
        Me.方法2销.TabIndex = 7
        '
        '方法2计算
        '
        Me.方法2计算.Location = New System.Drawing.Point(170, 144)
        Me.方法2计算.Name = "方法2计算"
        Me.方法2计算.Size = New System.Drawing.Size(100, 29)
        Me.方法2计算.TabIndex = 8
        Me.方法2计算.Text = "计算"
        Me.方法2计算.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label7)
        Me.GroupBox3.Controls.Add(Me.方法3角度)
        Me.GroupBox3.Controls.Add(Me.Label8)
        Me.GroupBox3.Controls.Add(Me.方法3X)
        Me.GroupBox3.Controls.Add(Me.Label9)
        Me.GroupBox3.Controls.Add(Me.方法3Z)
        Me.GroupBox3.Controls.Add(Me.方法3计算)
        Me.GroupBox3.Location = New System.Drawing.Point(8, 324)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(400, 150)
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "方法3：任意角度，量取工件中心的机械坐标"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(8, 28)
        Me.Label7.Name = "Label7"
        Me.Label7.Text = "工作台角度"
        '
        '方法3角度
        '
        Me.方法3角度.Location = New System.Drawing.Point(170, 24)
        Me.方法3角度.Name = "方法3角度"
        Me.方法3角度.Size = New System.Drawing.Size(100, 26)
        Me.方法3角度.TabIndex = 9
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(8, 58)
        Me.Label8.Name = "Label8"
        Me.Label8.Text = "X"
        '
        '方法3X
        '
        Me.方法3X.Location = New System.Drawing.Point(170, 54)
        Me.方法3X.Name = "方法3X"
        Me.方法3X.Size = New System.Drawing.Size(100, 26)
        Me.方法3X.TabIndex = 10
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(8, 88)
        Me.Label9.Name = "Label9"
        Me.Label9.Text = "Z"
        '
        '方法3Z
        '
        Me.方法3Z.Location = New System.Drawing.Point(170, 84)
        Me.方法3Z.Name = "方法3Z"
        Me.方法3Z.Size = New System.Drawing.Size(100, 26)
        Me.方法3Z.TabIndex = 11
        '
        '方法3计算
        '
        Me.方法3计算.Location = New System.Drawing.Point(170, 114)
        Me.方法3计算.Name = "方法3计算"
        Me.方法3计算.Size = New System.Drawing.Size(100, 29)
        Me.方法3计算.TabIndex = 12
        Me.方法3计算.Text = "计算"
        Me.方法3计算.UseVisualStyleBackColor = True
        '
        '智能计算
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(416, 482)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox3)
        Me.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Name = "智能计算"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "智能计算 X偏移 Z偏移"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents 方法1X As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents 方法1Z As System.Windows.Forms.TextBox
    Friend WithEvents 方法1计算 As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents 方法2X As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents 方法2Z As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents 方法2长 As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents 方法2销 As System.Windows.Forms.TextBox
    Friend WithEvents 方法2计算 As System.Windows.Forms.Button
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents 方法3角度 As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents 方法3X As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents 方法3Z As System.Windows.Forms.TextBox
    Friend WithEvents 方法3计算 As System.Windows.Forms.Button
End Class
