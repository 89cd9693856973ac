Option Compare Text
''' <summary>
''' 主界面 calls Show on it and picks a tab by setting 说明选项.SelectedIndex.
''' </summary>
Public Class 内容说明
End Class
