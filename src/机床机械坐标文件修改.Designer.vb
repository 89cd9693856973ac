<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 机床机械坐标文件修改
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
        Me.components = New System.ComponentModel.Container()
        Me.机床数据表 = New System.Windows.Forms.DataGridView()
        Me.JixiebuchangBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.机床机械坐标参考OLEDB12DataSet = New 卧加坐标计算.机床机械坐标参考OLEDB12DataSet()
        Me.JixiebuchangTableAdapter = New 卧加坐标计算.机床机械坐标参考OLEDB12DataSetTableAdapters.jixiebuchangTableAdapter()
        Me.保存 = New System.Windows.Forms.Button()
        CType(Me.机床数据表, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.JixiebuchangBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.机床机械坐标参考OLEDB12DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        '机床数据表
        '
        Me.机床数据表.DataSource = Me.JixiebuchangBindingSource
        Me.机床数据表.Location = New System.Drawing.Point(8, 8)
        Me.机床数据表.Name = "机床数据表"
        Me.机床数据表.Size = New System.Drawing.Size(400, 260)
        Me.机床数据表.TabIndex = 0
        '
        'JixiebuchangBindingSource
        '
        Me.JixiebuchangBindingSource.DataMember = "jixiebuchang"
        Me.JixiebuchangBindingSource.DataSource = Me.机床机械坐标参考OLEDB12DataSet
        '
        '机床机械坐标参考OLEDB12DataSet
        '
        Me.机床机械坐标参考OLEDB12DataSet.DataSetName = "机床机械坐标参考OLEDB12DataSet"
        '
        '保存
        '
        Me.保存.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.保存.Location = New System.Drawing.Point(300, 276)
        Me.保存.Name = "保存"
        Me.保存.Size = New System.Drawing.Size(108, 32)
        Me.保存.TabIndex = 1
        Me.保存.Text = "保存"
        Me.保存.UseVisualStyleBackColor = True
        '
        '机床机械坐标文件修改
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(416, 316)
        Me.Controls.Add(Me.保存)
        Me.Controls.Add(Me.机床数据表)
        Me.Name = "机床机械坐标文件修改"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "修改 机床数据"
        CType(Me.机床数据表, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.JixiebuchangBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.机床机械坐标参考OLEDB12DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents 机床数据表 As System.Windows.Forms.DataGridView
    Friend WithEvents JixiebuchangBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents 机床机械坐标参考OLEDB12DataSet As 卧加坐标计算.机床机械坐标参考OLEDB12DataSet
    Friend WithEvents JixiebuchangTableAdapter As 卧加坐标计算.机床机械坐标参考OLEDB12DataSetTableAdapters.jixiebuchangTableAdapter
    Friend WithEvents 保存 As System.Windows.Forms.Button
End Class
