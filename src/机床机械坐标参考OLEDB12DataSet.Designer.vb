' The machine data. It was the table jixiebuchang of an Access database read through OLE DB (ACE 12);
' that engine can't be had under Mono, so jixiebuchangTableAdapter keeps the table in the data file
' 机床机械坐标参考.xml (DataSet XML) beside the program.
Option Compare Text

<Global.System.ComponentModel.DesignerCategoryAttribute("code")> _
Partial Public Class 机床机械坐标参考OLEDB12DataSet
    Inherits Global.System.Data.DataSet

    Public ReadOnly Property jixiebuchang As DataTable

    Public Sub New()
        Me.DataSetName = "机床机械坐标参考OLEDB12DataSet"
        jixiebuchang = New DataTable("jixiebuchang")
        jixiebuchang.Columns.Add("机床名", GetType(String))
        jixiebuchang.Columns.Add("X轴", GetType(Double))
        jixiebuchang.Columns.Add("Y轴", GetType(Double))
        Me.Tables.Add(jixiebuchang)
    End Sub
End Class

Namespace 机床机械坐标参考OLEDB12DataSetTableAdapters

    <Global.System.ComponentModel.DesignerCategoryAttribute("code")> _
    Partial Public Class jixiebuchangTableAdapter
        Inherits Global.System.ComponentModel.Component

        Public Property ClearBeforeFill As Boolean = True

        Private ReadOnly Property 数据文件 As String
            Get
                Return My.Application.Info.DirectoryPath & "\机床机械坐标参考.xml"
            End Get
        End Property

        Public Function Fill(ByVal dataTable As DataTable) As Integer
            If ClearBeforeFill Then dataTable.Clear()
            Dim 原行数 As Integer = dataTable.Rows.Count
            dataTable.ReadXml(数据文件)
            dataTable.AcceptChanges()
            Return dataTable.Rows.Count - 原行数
        End Function

        Public Function Update(ByVal dataTable As DataTable) As Integer
            Dim 改动 As DataTable = dataTable.GetChanges()
            dataTable.WriteXml(数据文件, XmlWriteMode.WriteSchema)
            dataTable.AcceptChanges()
            If 改动 Is Nothing Then Return 0
            Return 改动.Rows.Count
        End Function
    End Class
End Namespace
