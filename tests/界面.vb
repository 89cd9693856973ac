' Test helper: runs the program's forms on one UI thread, as the program itself does (its default
' form instances belong to the thread that made them), and answers the modal windows that a job
' opens: message boxes and file dialogs.
Imports System.IO
Imports System.Reflection
Imports System.Threading

Module 界面
    Private 代理 As Control
    Private Const 私有 As BindingFlags = BindingFlags.NonPublic Or BindingFlags.Instance

    ''' <summary>The working directory of the tests; its folder C: stands in for drive C:.</summary>
    Public ReadOnly 工作目录 As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "工作目录")

    Public ReadOnly Property 主 As 主界面
        Get
            Return Global.卧加坐标计算.My.MyProject.Forms.主界面
        End Get
    End Property

    Public ReadOnly Property 结果 As 计算结果
        Get
            Return Global.卧加坐标计算.My.MyProject.Forms.计算结果
        End Get
    End Property

    Public ReadOnly Property 智能 As 智能计算
        Get
            Return Global.卧加坐标计算.My.MyProject.Forms.智能计算
        End Get
    End Property

    ''' <summary>The program's folder, where it writes its NC programs.</summary>
    Public ReadOnly Property 程序目录 As String
        Get
            Return Global.卧加坐标计算.My.MyProject.Application.Info.DirectoryPath
        End Get
    End Property

    ''' <summary>
    ''' Runs 动作 on the UI thread. Each modal window it opens gets the next answer in turn: a
    ''' DialogResult (a file dialog too may be cancelled so), or a path typed into a file dialog; past
    ''' the last answer, OK. Returns the texts of the message boxes.
    ''' </summary>
    Public Function 运行(ByVal 动作 As Action, ByVal ParamArray 回答() As Object) As List(Of String)
        启动()
        Dim 消息 As New List(Of String)
        Dim 错误 As Exception = Nothing
        代理.Invoke(New MethodInvoker(
            Sub()
                Dim 已答 As New HashSet(Of Form)
                Dim 序号 As Integer = 0
                Dim 计时 As New System.Windows.Forms.Timer With {.Interval = 20}
                AddHandler 计时.Tick,
                    Sub()
                        For Each 窗 As Form In Application.OpenForms.Cast(Of Form).ToArray()
                            If Not 窗.Modal OrElse Not 已答.Add(窗) Then Continue For
                            Dim 答 As Object = If(序号 < 回答.Length, 回答(序号), DialogResult.OK)
                            序号 += 1
                            Dim 文本 As FieldInfo = 窗.GetType().GetField("msgbox_text", 私有)
                            If 文本 IsNot Nothing Then 消息.Add(文本.GetValue(窗))
                            If TypeOf 答 Is DialogResult Then
                                窗.DialogResult = 答
                            Else
                                ' A file dialog: the path is typed into its file name box and its Open or Save button is clicked.
                                Dim 对话框 As FileDialog = 窗.GetType().GetField("owner", 私有).GetValue(窗)
                                GetType(FileDialog).GetField("fileNameComboBox", 私有).GetValue(对话框).Text = 答
                                GetType(FileDialog).GetField("openSaveButton", 私有).GetValue(对话框).PerformClick()
                            End If
                        Next
                    End Sub
                计时.Start()
                Try
                    动作()
                Catch ex As Exception
                    错误 = ex
                Finally
                    计时.Dispose()
                    ' The fonts of the windows closed here are finalized now, while this thread waits:
                    ' libgdiplus crashes when the finalizer frees a font as this thread makes another.
                    GC.Collect()
                    GC.WaitForPendingFinalizers()
                End Try
            End Sub))
        If 错误 IsNot Nothing Then Throw New Exception(错误.Message, 错误)
        Return 消息
    End Function

    ''' <summary>
    ''' Closes every window and starts 主界面 anew, as a new start of the program: the row lists are
    ''' emptied and its Load runs. Returns the messages of the start.
    ''' </summary>
    Public Function 启动主界面() As List(Of String)
        运行(Sub()
               For Each 窗 As Form In Application.OpenForms.Cast(Of Form).ToArray()
                   窗.Close()
               Next
               For Each 表 As ArrayList In {序列1, 角text1, 轴X1, 轴Y1, 轴Z1, 坐标G1}
                   表.Clear()
               Next
           End Sub)
        Return 运行(Sub() 主.Show())
    End Function

    ''' <summary>Begins behind the licence check: 主界面 as an activated start leaves it.</summary>
    Public Sub 已激活()
        运行(Sub()
               主.计算.Enabled = True
               主.计算未激活.Visible = False
               主.坐标数.Enabled = True
               主.坐标数.Text = 10
           End Sub)
    End Sub

    Private Sub 启动()
        If 代理 IsNot Nothing Then Return
        If Directory.Exists(工作目录) Then Directory.Delete(工作目录, True)
        Directory.CreateDirectory(Path.Combine(工作目录, "C:"))
        Environment.CurrentDirectory = 工作目录
        Dim 就绪 As New ManualResetEvent(False)
        Dim 线程 As New Thread(
            Sub()
                Dim 控件 As New Control()
                控件.CreateControl()
                Dim 句柄 As IntPtr = 控件.Handle
                代理 = 控件
                就绪.Set()
                Application.Run()
            End Sub)
        线程.SetApartmentState(ApartmentState.STA)
        线程.IsBackground = True
        线程.Start()
        就绪.WaitOne()
        ' The UI thread ends before the tests' AppDomain unloads, which would otherwise wait on it.
        AddHandler AppDomain.CurrentDomain.DomainUnload, Sub() 代理.Invoke(New MethodInvoker(AddressOf Application.ExitThread))
    End Sub
End Module
