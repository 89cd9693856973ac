' Option Compare Text makes string comparisons in this file ignore case. At load, the form builds
' a machine code from the C: volume serial and the Windows install date and puts it in 电脑序列号. It
' then creates ten rows of a label and text boxes inside 框6 and keeps them in the lists 序列1,
' 角text1, 轴X1, 轴Y1, 轴Z1 and 坐标G1, so row i is index i in every list. Load refuses a clock set
' earlier than 更新日期, then fires the 计算使用期限 and 验证激活 buttons. The 坐标号 buttons shift the numbers in
' the first 坐标现个数 boxes of 坐标G1 and keep them consecutive.
Option Compare Text
Imports Microsoft.Win32
Partial Public Class 主界面
    Inherits System.Windows.Forms.Form

    Private Sub 主界面_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        '-------------------
        '生成首个序列号进行比对
        Dim VOLUMESERIALNUMBER As Long
        Dim lngMaxFileNameLength As Integer
        Dim lngFileSystemFlags As Integer
        Dim strVOLUMENAME As String
        Dim strFileSystemNAME As String
        ' Declared as Object so the registry value can be added with late-bound arithmetic below,
        ' whatever type GetValue returns.
        Dim InstallDate As Object
        Dim localmachine As RegistryKey = Registry.LocalMachine
        Dim RegKey As RegistryKey
        RegKey = localmachine.OpenSubKey("SOFTWARE\Microsoft\Windows NT\CurrentVersion", True)
        InstallDate = RegKey.GetValue("InstallDate")
        strVOLUMENAME = New String(Chr(0), 255)
        strFileSystemNAME = New String(Chr(0), 255)
        ' GetVolumeInformation fills VOLUMESERIALNUMBER for drive C:. The machine code is that
        ' serial doubled plus InstallDate, so it changes when either the volume or the Windows
        ' installation changes.
        GetVolumeInformation("c:\", strVOLUMENAME, 256, VOLUMESERIALNUMBER, lngMaxFileNameLength, lngFileSystemFlags, strFileSystemNAME, 256)
        电脑序列号.Text = VOLUMESERIALNUMBER * 2 + InstallDate


        '窗体上的控件初始化------------------------------------------
        Dim lab As Label
        Dim 角text As TextBox
        Dim 轴X As TextBox
        Dim 轴Y As TextBox
        Dim 轴Z As TextBox
        Dim 坐标G As TextBox

        坐标数.Text = 10

        ' Each pass adds one row to 框6 and to the six lists. With Option Strict off, 1 +
        ' i.ToString adds numerically, so the labels and 坐标G boxes read 1 to 10, while "" +
        ' i.ToString concatenates and gives 0 to 9 until the first four angles are overwritten
        ' below. Green and blue drop by 10 per row, so row 9 is (255, 165, 110). TabIndex blocks
        ' of ten (17, 27, 37, 47, 57) make Tab run down one column before moving to the next.
        For i = 0 To 9
            'lab标签，角text角度文本，轴X，轴Y，轴Z，坐标G累计个数
            lab = New Label
            角text = New TextBox
            轴X = New TextBox
            轴Y = New TextBox
            轴Z = New TextBox
            坐标G = New TextBox

            框6.Controls.Add(lab)
            序列1.Add(lab)
            序列1(i).Font = New Font("宋体", 13)
            序列1(i).top = i * (序列1(i).height + 8) + 31
            序列1(i).left = -1
            序列1(i).autosize = True
            序列1(i).text = 1 + i.ToString

            框6.Controls.Add(角text)
            角text1.Add(角text)
            角text1(i).Font = New Font("宋体", 13)
            角text1(i).width = 70
            角text1(i).textalign = HorizontalAlignment.Center
            角text1(i).top = i * (角text1(i).height + 4) + 30
            角text1(i).left = 25
            角text.TabIndex = 17 + i
            角text1(i).text = "" + i.ToString
            角text1(i).BackColor = Color.FromArgb(255, 255 - i * 10, 200 - i * 10)

            框6.Controls.Add(轴X)
            轴X1.Add(轴X)
            轴X1(i).Font = New Font("宋体", 13)
            轴X1(i).width = 90
            轴X1(i).textalign = HorizontalAlignment.Center
            轴X1(i).top = i * (轴X1(i).height + 4) + 30
            轴X1(i).left = 110
            轴X.TabIndex = 27 + i
            轴X1(i).text = "0"
            轴X1(i).BackColor = Color.FromArgb(255, 255 - i * 10, 200 - i * 10)

            框6.Controls.Add(轴Y)
            轴Y1.Add(轴Y)
            轴Y1(i).Font = New Font("宋体", 13)
            轴Y1(i).width = 90
            轴Y1(i).textalign = HorizontalAlignment.Center
            轴Y1(i).top = i * (轴Y1(i).height + 4) + 30
            轴Y1(i).left = 220
            轴Y.TabIndex = 37 + i
            轴Y1(i).text = "0"
            轴Y1(i).BackColor = Color.FromArgb(255, 255 - i * 10, 200 - i * 10)


            框6.Controls.Add(轴Z)
            轴Z1.Add(轴Z)
            轴Z1(i).Font = New Font("宋体", 13)
            轴Z1(i).width = 90
            轴Z1(i).textalign = HorizontalAlignment.Center
            轴Z1(i).top = i * (轴Z1(i).height + 4) + 30
            轴Z1(i).left = 330
            轴Z.TabIndex = 47 + i
            轴Z1(i).text = "0"
            轴Z1(i).BackColor = Color.FromArgb(255, 255 - i * 10, 200 - i * 10)


            框6.Controls.Add(坐标G)
            坐标G1.Add(坐标G)
            坐标G1(i).Font = New Font("宋体", 13)
            坐标G1(i).width = 40
            坐标G1(i).textalign = HorizontalAlignment.Center
            坐标G1(i).top = i * (坐标G1(i).height + 4) + 30
            坐标G1(i).left = 432
            坐标G.TabIndex = 57 + i
            坐标G1(i).text = 1 + i.ToString
            坐标G1(i).BackColor = Color.FromArgb(255, 255 - i * 10, 200 - i * 10)

        Next


        角text1(0).text = "0"
        角text1(1).text = "90"
        角text1(2).text = "180"
        角text1(3).text = "270"

        ' CDate throws unless 更新日期 holds a parsable date.
        If Now() < CDate(更新日期.Text) Then
            MsgBox("系统时间对不上，请修改当前正确时间。")
            Me.Close()
        End If

        计算使用期限.PerformClick()
        验证激活.PerformClick()

        '窗体上的控件初始化------------------------------------------
    End Sub

    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub


    ''' <summary>
    ''' 坐标现个数.Text is converted to the loop bound, so only that many rows change. Each text is added
    ''' to numerically, so 3 becomes 4.
    ''' </summary>
    Private Sub 坐标号加1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 坐标号加1.Click
        For i As Integer = 0 To 坐标现个数.Text - 1
            坐标G1(i).text = 1 + 坐标G1(i).text
        Next

    End Sub

    Private Sub 坐标号减1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 坐标号减1.Click
        ' 1 is the floor: when the first box is 1 or less nothing changes. For example, 2,3,4
        ' become 1,2,3 and a second press leaves them as they are.
        If 坐标G1(0).text <= 1 Then
            Exit Sub
        Else
            For i As Integer = 0 To 坐标现个数.Text - 1
                坐标G1(i).text = -1 + 坐标G1(i).text
            Next
        End If
    End Sub

    Private Sub 坐标号加5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 坐标号加5.Click
        For i As Integer = 0 To 坐标现个数.Text - 1
            坐标G1(i).text = 5 + 坐标G1(i).text
        Next
    End Sub

    Private Sub 坐标号减5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 坐标号减5.Click
        ' A step of 5 that would bring the first number to 1 or below renumbers from 1 instead. A
        ' first value of 6 gives 1 and resets; a first value of 7 gives 2, so every box drops by
        ' 5.
        If 坐标G1(0).text - 5 <= 1 Then
            Me.坐标号复原.PerformClick()
        Else

            For i As Integer = 0 To 坐标现个数.Text - 1
                坐标G1(i).text = -5 + 坐标G1(i).text
            Next

        End If
    End Sub

    ''' <summary>
    ''' Gives the first 坐标现个数 boxes 1, 2, 3 and so on, the same values load set.
    ''' </summary>
    Private Sub 坐标号复原_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 坐标号复原.Click
        For i As Integer = 0 To 坐标现个数.Text - 1
            坐标G1(i).text = i + 1
        Next
    End Sub
End Class
