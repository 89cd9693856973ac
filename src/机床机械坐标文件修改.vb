Option Compare Text
Public Class 机床机械坐标文件修改
    Private Sub 机床机械坐标文件修改_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Under Mono a grid that shows only its new row answers the first machine filled in by starting
        ' a new row in the list and then misses the machines after it: it has no new row while filling.
        机床数据表.AllowUserToAddRows = False
        JixiebuchangTableAdapter.Fill(Me.机床机械坐标参考OLEDB12DataSet.jixiebuchang)
        机床数据表.AllowUserToAddRows = True
    End Sub

    ''' <summary>
    ''' Machines added, changed or deleted in the grid are written back to the data file.
    ''' </summary>
    Private Sub 保存_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 保存.Click
        Me.Validate()
        JixiebuchangBindingSource.EndEdit()
        ' The grid keeps an empty new row in the list, which EndEdit adds to the table; a machine
        ' without a name is not kept.
        For Each 空行 As DataRow In Me.机床机械坐标参考OLEDB12DataSet.jixiebuchang.Select("[机床名] IS NULL")
            空行.Delete()
        Next
        JixiebuchangTableAdapter.Update(Me.机床机械坐标参考OLEDB12DataSet.jixiebuchang)
        MsgBox("机床数据已经保存")
    End Sub
End Class
