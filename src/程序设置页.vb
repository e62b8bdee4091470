''' <summary>
''' Settings window where each option stores its state in the clicked control's Tag and saves it
''' with 写入INI under the 常规 section of 软件配置INI文件, one key per option. Some handlers also apply the
''' change right away: topmost on 主页, the view mode of 主页's embedded browser, and the current user's
''' Run registry key for startup. Closing hides the form instead of disposing it, so the control
''' states remain as the user left them.
''' </summary>
Public Class 程序设置页

    Private Sub 程序设置页_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Icon = 主页.Icon
        ' The form takes its size from the BGM control before centering, so centering uses the
        ' final size.
        Size = Me.BGM.Size
        CenterToScreen()


    End Sub

    ''' <summary>
    ''' Releasing mouse capture first lets the WM_SYSCOMMAND move (SC_MOVE + HTCAPTION) take over,
    ''' so the borderless window can be dragged by its title bar.
    ''' </summary>
    Private Sub 标题Tile_MouseDown(sender As Object, e As MouseEventArgs) Handles 标题栏.MouseDown, 标题Tile.MouseDown
        移动窗体ReleaseCapture()
        移动窗体SendMessage(Handle, WM_SYSCOMMAND, SC_MOVE + HTCAPTION, 0)
    End Sub

    Private Sub 标题最大化_Click(sender As Object, e As EventArgs) Handles 标题最大化.Click


    End Sub

    Private Sub 关闭_Click(sender As Object, e As EventArgs) Handles 关闭.Click
        ' Hide keeps this instance alive, so showing it again shows the same checked states.
        Me.Hide()
    End Sub


    Private Sub 标题最小化_Click(sender As Object, e As EventArgs) Handles 标题最小化.Click
        Me.WindowState = FormWindowState.Minimized

    End Sub

    Private Sub 窗口置顶_Click(sender As Object, e As EventArgs) Handles 窗口置顶.Click
        If sender.Checked = True Then
            sender.tag = 1
        Else
            sender.tag = 0

        End If
        主页.TopMost = sender.tag
        Me.BringToFront()
        写入INI("常规", "窗口置顶", sender.tag, 软件配置INI文件)

    End Sub

    Private Sub 文件夹视图0_CheckedChanged(sender As Object, e As EventArgs) Handles 文件夹视图0.CheckedChanged

    End Sub

    Private Sub 文件夹视图1_Click(sender As Object, e As EventArgs) Handles 文件夹视图0.Click, 文件夹视图2.Click, 文件夹视图1.Click
        Try
            主页.Web浏览器.ActiveXInstance.Document.CurrentViewMode = sender.TAG
        Catch ex As Exception

        End Try
        写入INI("常规", "文件夹视图", sender.tag, 软件配置INI文件)

    End Sub

    Private Sub 关闭时0_Click(sender As Object, e As EventArgs) Handles 关闭时0.Click, 关闭时1.Click
        If 关闭时0.Checked Then

            '最小化到系统托盘
        End If
        写入INI("常规", "关闭时", sender.tag, 软件配置INI文件)


    End Sub

    Private Sub 窗口置顶_CheckedChanged(sender As Object, e As EventArgs) Handles 窗口置顶.CheckedChanged

    End Sub

    Private Sub 加载隐藏文件夹_Click(sender As Object, e As EventArgs) Handles 加载隐藏文件夹.Click
        If sender.Checked = True Then
            sender.tag = 1
        Else
            sender.tag = 0

        End If
        写入INI("常规", "加载隐藏文件夹", sender.tag, 软件配置INI文件)

    End Sub

    Private Sub 开机启动_CheckedChanged(sender As Object, e As EventArgs) Handles 开机启动.CheckedChanged


    End Sub

    Private Sub 开机启动_Click(sender As Object, e As EventArgs) Handles 开机启动.Click

        Dim 注册表项目 As Microsoft.Win32.RegistryKey
        '注册表位置HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Run
        '路径
        注册表项目 = My.Computer.Registry.CurrentUser.CreateSubKey("Software\Microsoft\Windows\CurrentVersion\Run")
        If sender.Checked = True Then
            sender.tag = 1
            注册表项目.SetValue("文件管理器X", Application.ExecutablePath)
            Dim 启动项路径 As String = 注册表项目.GetValue("文件管理器X") '代码检测键是否存在，不存在为空
            ' The value is read back, and if it does not match the executable path the write is
            ' treated as failed: the box is unchecked and no INI entry is written.
            If 启动项路径 <> Application.ExecutablePath Then
                MsgBox("创建开机启动项失败！", vbExclamation)
                sender.Checked = False
                注册表项目.Close()
                Exit Sub
            End If

        Else
            sender.tag = 0
            注册表项目.DeleteValue("文件管理器X", False)
        End If
        注册表项目.Close()
        写入INI("常规", "开机启动", sender.tag, 软件配置INI文件)

    End Sub
End Class
