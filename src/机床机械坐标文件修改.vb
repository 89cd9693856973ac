Option Compare Text
Public Class 机床机械坐标文件修改
    Private Sub 机床机械坐标文件修改_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Under Mono the grid's own new row misses the machines filled in after it, and a machine typed
        ' into it is lost again (or ends the program) at Tab: an empty row of the table stands in for it.
        机床数据表.AllowUserToAddRows = False
        JixiebuchangTableAdapter.Fill(Me.机床机械坐标参考OLEDB12DataSet.jixiebuchang)
        Me.机床机械坐标参考OLEDB12DataSet.jixiebuchang.Rows.Add()
    End Sub

    ''' <summary>
    ''' A value typed into the empty last row makes it a machine; a new empty row follows it.
    ''' </summary>
    Private Sub 机床数据表_CellEndEdit(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles 机床数据表.CellEndEdit
        If e.RowIndex = 机床数据表.Rows.Count - 1 AndAlso Convert.ToString(机床数据表.Rows(e.RowIndex).Cells(e.ColumnIndex).Value) <> "" Then
            Me.机床机械坐标参考OLEDB12DataSet.jixiebuchang.Rows.Add()
        End If
    End Sub

    ''' <summary>
    ''' Machines added, changed or deleted in the grid are written back to the data file.
    ''' </summary>
    Private Sub 保存_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 保存.Click
        Me.Validate()
        JixiebuchangBindingSource.EndEdit()
        ' A machine without a name (the empty last row among them; under Mono a cell left empty holds "")
        ' is not kept.
        For Each 空行 As DataRow In Me.机床机械坐标参考OLEDB12DataSet.jixiebuchang.Select("[机床名] IS NULL OR [机床名] = ''")
            空行.Delete()
        Next
        JixiebuchangTableAdapter.Update(Me.机床机械坐标参考OLEDB12DataSet.jixiebuchang)
        Me.机床机械坐标参考OLEDB12DataSet.jixiebuchang.Rows.Add()
        MsgBox("机床数据已经保存")
    End Sub
End Class
