Imports System.Collections.Concurrent
Imports System.Reflection
Imports System.Threading
Imports 文件管理器.My

''' <summary>
''' Runs every test on one thread of its own, since the program's forms are default instances of
''' that thread, and starts the program as its own start does.
''' </summary>
Module 界面
    Private ReadOnly 队列 As New BlockingCollection(Of Action)
    Private ReadOnly 线程 As Thread = 开线程()

    Private Function 开线程() As Thread
        Dim t As New Thread(Sub()
                                For Each 动作 As Action In 队列.GetConsumingEnumerable()
                                    动作()
                                Next
                            End Sub) With {.IsBackground = True}
        t.SetApartmentState(ApartmentState.STA)
        t.Start()
        Return t
    End Function

    Public Sub 运行(ByVal 测试 As Action)
        Dim 错误 As Exception = Nothing
        Dim 完成 As New ManualResetEventSlim()
        队列.Add(Sub()
                   Try
                       测试()
                   Catch ex As Exception
                       错误 = ex
                   End Try
                   完成.Set()
               End Sub)
        ' A dialog that nothing answers would hold the thread: the test fails instead of hanging.
        If Not 完成.Wait(TimeSpan.FromSeconds(60)) Then Throw New TimeoutException("the test did not finish; a dialog may be open")
        If 错误 IsNot Nothing Then Throw New Exception(错误.Message, 错误)
    End Sub

    ReadOnly Property 设置文件夹 As String
        Get
            Return Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments), "文件管理器X")
        End Get
    End Property

    ''' <summary>
    ''' Closes every page, and opens 主页 the way the program starts: on no settings, or on those that
    ''' the test before left where 保留配置.
    ''' </summary>
    Public Sub 启动(Optional ByVal 保留配置 As Boolean = False)
        With MyProject.Forms
            .主页 = Nothing
            .菜单页 = Nothing
            .备用页 = Nothing
            .用户选择页 = Nothing
            .用户设置页 = Nothing
            .程序设置页 = Nothing
            .个性装扮页 = Nothing
            .分类图标选择页 = Nothing
        End With
        If Not 保留配置 AndAlso Directory.Exists(设置文件夹) Then Directory.Delete(设置文件夹, True)
        公共模块.当前用户ID = 1
        MyProject.Forms.主页.Show()
        等待()
    End Sub

    ''' <summary>Lets the browser's queued load events run.</summary>
    Public ReadOnly Property 页 As MyProject.MyForms
        Get
            Return MyProject.Forms
        End Get
    End Property

    ''' <summary>A folder tree of its own for one test: 名称 are its subfolders, then one file f.txt.</summary>
    Public Function 新建目录树(ByVal ParamArray 名称() As String) As String
        ' Under HOME, which the test command makes new, so the file dialogs list only the test's own files.
        Dim 根 As String = Directory.CreateDirectory(Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.Personal), "树" & Guid.NewGuid().ToString("N"))).FullName
        For Each n As String In 名称
            Directory.CreateDirectory(Path.Combine(根, n))
        Next
        File.WriteAllBytes(Path.Combine(根, "f.txt"), New Byte(2099) {})
        Return 根
    End Function

    ''' <summary>A path as the program shows it in its address box.</summary>
    Public Function 地址(ByVal 路径 As String) As String
        Return 路径.Replace("/", "\")
    End Function

    Public Sub 等待()
        For i As Integer = 1 To 5
            Application.DoEvents()
        Next
    End Sub

    ''' <summary>A click as the mouse gives it: a check box or radio button changes, then Click.</summary>
    Public Sub 点击(ByVal 控件 As Control)
        引发(控件, "OnClick", EventArgs.Empty)
    End Sub

    ''' <summary>Calls a non-public method, such as the On... method that raises an event.</summary>
    Public Sub 引发(ByVal 对象 As Object, ByVal 方法 As String, ByVal ParamArray 参数() As Object)
        Dim 类型 As Type = 对象.GetType()
        Dim 找到 As MethodInfo = Nothing
        Do While 找到 Is Nothing
            找到 = 类型.GetMethods(BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.DeclaredOnly).FirstOrDefault(Function(m) m.Name = 方法 AndAlso m.GetParameters().Length = 参数.Length)
            类型 = 类型.BaseType
        Loop
        找到.Invoke(对象, 参数)
    End Sub

    ''' <summary>
    ''' Does 动作, answering the modal dialogs it opens, in turn, by clicking the button whose text is
    ''' the next of 按钮. Returns each message box's text, or each other dialog's title.
    ''' </summary>
    Public Function 应答(ByVal 动作 As Action, ByVal ParamArray 按钮() As String) As List(Of String)
        Dim 已有 As New List(Of Form)(Application.OpenForms.Cast(Of Form))
        Dim 文字 As New List(Of String)
        Dim 计时 As New Windows.Forms.Timer With {.Interval = 100}
        AddHandler 计时.Tick, Sub()
                                Dim 对话框 As Form = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(f) Not 已有.Contains(f) AndAlso f.Visible)
                                If 对话框 Is Nothing OrElse 文字.Count = 按钮.Length Then Return
                                已有.Add(对话框)
                                Dim 字段 As FieldInfo = 对话框.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                                文字.Add(If(字段 Is Nothing, 对话框.Text, CStr(字段.GetValue(对话框))))
                                Dim 所有按钮 As List(Of Button) = 所有控件(对话框).OfType(Of Button).ToList()
                                Dim 目标 As Button = 所有按钮.FirstOrDefault(Function(b) b.Text.Replace("&", "") = 按钮(文字.Count - 1))
                                If 目标 Is Nothing Then
                                    对话框.Close()
                                    Throw New InvalidOperationException("no button " & 按钮(文字.Count - 1) & " in " & String.Join("|", 所有按钮.Select(Function(b) b.Text)))
                                End If
                                目标.PerformClick()
                            End Sub
        计时.Start()
        动作()
        计时.Dispose()
        Return 文字
    End Function

    Public Function 所有控件(ByVal 父 As Control) As IEnumerable(Of Control)
        Return 父.Controls.Cast(Of Control).SelectMany(Function(c) {c}.Concat(所有控件(c)))
    End Function
End Module
