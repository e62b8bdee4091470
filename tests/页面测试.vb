''' <summary>Jobs 8 to 14: the window, the menu and the settings, profile, skin and about pages.</summary>
Public Class 页面测试

    ''' <summary>
    ''' Reads a program-wide key from Install.INI; a missing key gives an empty string.
    ''' </summary>
    Private Shared Function 软件配置(ByVal 节 As String, ByVal 键 As String) As String
        Return 读取INI(节, 键, "", Path.Combine(设置文件夹, "Install.INI"))
    End Function

    <Fact>
    Sub 窗口_关闭到托盘或退出_不能最大化_托盘图标()
        运行(Sub()
               启动()
               Dim 主页 As 文件管理器.主页 = 页.主页
               页.备用页.Show()
               点击(主页.B关闭)
               ' By default 关闭 only hides 主页 and leaves the other pages open.
               Assert.False(主页.Visible)
               Assert.True(页.备用页.Visible)
               引发(主页, "托盘图标_MouseDown", 主页.托盘图标, New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0))
               Assert.True(主页.Visible)
               主页.Close()
               ' Closing the form is turned into hiding: 主页 is not disposed and its tray icon
               ' stays.
               Assert.False(主页.IsDisposed)
               Assert.False(主页.Visible)
               Assert.True(主页.托盘图标.Visible)
               引发(主页, "托盘图标_MouseDown", 主页.托盘图标, New MouseEventArgs(MouseButtons.Right, 1, 0, 0, 0))
               Assert.True(页.菜单页.Visible)
               引发(主页, "托盘图标_MouseDown", 主页.托盘图标, New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0))

               主页.WindowState = FormWindowState.Maximized
               ' Maximising is undone at once, and the window keeps the size of BGM框架.
               Assert.Equal(FormWindowState.Normal, 主页.WindowState)
               Assert.Equal(主页.BGM框架.Size, 主页.Size)

               ' Exiting closes every page, where hiding leaves the others open.
               页.备用页.Show()
               页.程序设置页.关闭时1.Checked = True
               点击(主页.B关闭)
               Assert.False(主页.Visible OrElse 页.备用页.Visible)
               ' With 关闭时1 checked, 关闭 exits: both forms hide and the tray icon goes away.
               Assert.False(主页.托盘图标.Visible)
           End Sub)
    End Sub

    ''' <summary>True when 控件 is seen whole: inside the client area of each control that holds it.</summary>
    Private Shared Function 看得见(ByVal 控件 As Control) As Boolean
        ' Bounds are relative to the parent, so they are turned into screen coordinates through
        ' the parent before being compared with each ancestor's client area.
        Dim 区域 As Rectangle = 控件.Parent.RectangleToScreen(控件.Bounds)
        Dim 父 As Control = 控件.Parent
        Do While 父 IsNot Nothing
            If Not 父.RectangleToScreen(父.ClientRectangle).Contains(区域) Then Return False
            父 = 父.Parent
        Loop
        Return True
    End Function

    <Fact>
    Sub 状态栏和第八个标签行在窗口之内()
        运行(Sub()
               启动()
               ' The status line of 主页 and the eighth tab row of 用户设置页 must not be cut off by an
               ' edge.
               Assert.True(看得见(页.主页.状态信息))
               页.用户设置页.Show()
               等待()
               Assert.True(看得见(页.用户设置页.启用8))
           End Sub)
    End Sub

    <Fact>
    Sub 菜单页打开各页_退出要先答是()
        运行(Sub()
               启动()
               点击(页.主页.B设置)
               Dim 菜单 As 文件管理器.菜单页 = 页.菜单页
               Assert.True(菜单.Visible)
               点击(菜单.B关于)
               Assert.True(页.备用页.Visible)
               ' 关于 opens 备用页 on its second tab and hides the menu.
               Assert.Equal(1, 页.备用页.TabControl1.SelectedIndex)
               Assert.False(菜单.Visible)
               点击(菜单.B切换用户)
               Assert.True(页.用户选择页.Visible)
               点击(菜单.B程序设置)
               Assert.True(页.程序设置页.Visible)
               点击(菜单.B用户设置)
               Assert.True(页.用户设置页.Visible)

               Dim 主页 As 文件管理器.主页 = 页.主页
               ' 退出 asks first: No leaves both forms open, and Yes hides 主页 and 备用页.
               Assert.Contains("确定要退出", 应答(Sub() 点击(菜单.B退出), "No").Single())
               Assert.True(主页.Visible AndAlso 页.备用页.Visible)
               应答(Sub() 点击(菜单.B退出), "Yes")
               Assert.False(主页.Visible OrElse 页.备用页.Visible)
           End Sub)
    End Sub

    <Fact>
    Sub 程序设置存入Install_INI并在下次启动读回()
        运行(Sub()
               启动()
               Dim 设置 As 文件管理器.程序设置页 = 页.程序设置页
               点击(设置.窗口置顶)
               ' 窗口置顶 takes effect on 主页 at once.
               Assert.True(页.主页.TopMost)
               点击(设置.文件夹视图2)
               点击(设置.关闭时1)
               点击(设置.加载隐藏文件夹)
               点击(设置.开机启动)
               ' Each click writes to Install.INI at once; 文件夹视图2 is stored as 4, not 2.
               Assert.Equal({"1", "4", "1", "1", "1"}, {"窗口置顶", "文件夹视图", "关闭时", "加载隐藏文件夹", "开机启动"}.Select(Function(k) 软件配置("常规", k)))
               Dim 启动项 As String = "Software\Microsoft\Windows\CurrentVersion\Run"
               ' 开机启动 puts the executable path in the current user's Run key under the name
               ' 文件管理器X.
               Assert.Equal(Application.ExecutablePath, Microsoft.Win32.Registry.CurrentUser.OpenSubKey(启动项).GetValue("文件管理器X"))

               启动(保留配置:=True)
               设置 = 页.程序设置页
               Assert.True(页.主页.TopMost)
               ' After the restart, each option's control is checked again from Install.INI.
               Assert.True(设置.窗口置顶.Checked AndAlso 设置.文件夹视图2.Checked AndAlso 设置.关闭时1.Checked AndAlso 设置.加载隐藏文件夹.Checked AndAlso 设置.开机启动.Checked)

               点击(设置.窗口置顶)
               点击(设置.开机启动)
               Assert.False(页.主页.TopMost)
               Assert.Equal("0", 软件配置("常规", "开机启动"))
               ' Turning it off stores 0 and removes the Run value.
               Assert.Null(Microsoft.Win32.Registry.CurrentUser.OpenSubKey(启动项).GetValue("文件管理器X"))
               ' A Run value removed outside the program still lets the option be turned off.
               点击(设置.开机启动)
               Microsoft.Win32.Registry.CurrentUser.OpenSubKey(启动项, True).DeleteValue("文件管理器X")
               点击(设置.开机启动)
               ' The option turns off and stores 0 even though its Run value is already gone.
               Assert.Equal("0", 软件配置("常规", "开机启动"))
               启动(保留配置:=True)
               ' TopMost being off survives the restart.
               Assert.False(页.主页.TopMost)
           End Sub)
    End Sub
End Class
