' Lets the user activate the program. It shows the machine serial copied from the main form and
' accepts a typed or pasted code. It then writes that code to a fixed file and closes the main
' form.
Option Compare Text
Public Class 激活窗
    Private Sub 激活窗_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        电脑序列号.Text = My.Forms.主界面.电脑序列号.Text
        ' The main form's calculate control being enabled is taken as the already-activated state,
        ' so submitting is hidden.
        If My.Forms.主界面.计算.Enabled Then
            激活码.Text = "已激活"
            Button1.Visible = False
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Rejects the untouched placeholder text; Option Compare Text makes this match ignore
        ' case.
        If 激活码.Text = "激活码" Then MsgBox("请不要乱激活") : Exit Sub
        '文件中写入数据
        FileOpen(1, "C:\卧加坐标计算密码2", OpenMode.Output)
        PrintLine(1, 激活码.Text)
        FileClose(1)

        MsgBox("激活成功,请重新打开")
        My.Forms.主界面.Close()
        Exit Sub

    End Sub

    Private Sub Command1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Command1.Click
        CreateObject("wscript.shell").run("http://blog.example/activation")
    End Sub

    Private Sub 复制_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 复制.Click
        Clipboard.SetText(电脑序列号.Text)
        MsgBox("已经复制")
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        激活码.Text = Clipboard.GetText
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        My.Forms.内容说明.Show()
        ' Index 5 selects the sixth entry of the explanation list.
        My.Forms.内容说明.说明选项.SelectedIndex = 5
    End Sub
End Class
