' Main window of a folder browser built around an embedded WebBrowser. The category buttons at the
' top list a folder's subfolders into one of three overlapping button panels, and any folder
' button navigates the browser to the path held in its Tag. After each navigation,
' DocumentCompleted rebuilds the breadcrumb buttons, the back, forward and up states, and the
' folder and file counts from the loaded path. On load, the INI paths are first derived from the
' current user id. Then the program INI and the user INI are read by PerformClick on 加载配置 and
' 加载用户配置, in that order, because the program INI may replace the user id and with it the user INI
' path. Close, minimize, tray and menu handlers decide whether the form hides or the application
' exits.
Imports System.ComponentModel
Imports System.IO
Imports Microsoft.VisualBasic.FileIO


Partial Public Class 主页
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Handles message &amp;H210 before default processing: a WParam of &amp;H2020B goes forward
    ''' and &amp;H1020B goes back, each only while the matching toolbar button is enabled, so this
    ''' input follows the same history state that DocumentCompleted sets on the buttons. Every
    ''' message, handled or not, still reaches MyBase.WndProc.
    ''' </summary>
    Protected Overrides Sub WndProc(ByRef m As System.Windows.Forms.Message)
        If (m.Msg = &H210) Then
            If (m.WParam.ToInt32 = &H2020B) Then
                If (B前进.Enabled) Then
                    Web浏览器.GoForward()
                End If
            ElseIf (m.WParam.ToInt32 = &H1020B) Then
                If (B后退.Enabled) Then
                    Web浏览器.GoBack()
                End If
            End If
        End If
        MyBase.WndProc(m)
    End Sub


    Private Sub 主页_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


        Me.SetStyle(0, True)

        ' Paths are built from the current user id before any INI is read; 加载配置 may then change
        ' that id and rebuild the two user paths, which is why it must run before 加载用户配置.
        INI文件夹 = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\文件管理器X\"
        当前用户INI文件夹 = INI文件夹 & "User\" & 当前用户ID & "\"
        用户配置INI文件 = 当前用户INI文件夹 & "User.INI"
        软件配置INI文件 = INI文件夹 & "Install.INI"

        ' The form takes the size of the BGM框架 panel; the Resize handler keeps to the same rule.
        Me.Size = BGM框架.Size


        Me.CenterToScreen()

        公共声明()

        加载配置.PerformClick()

        加载用户配置.PerformClick()
        ' All three folder-button panels sit at the same origin and overlap, so only the one
        ' brought to front in 目录1_Click is seen.
        DB容器10个.Left = 0
        DB容器10个.Top = 0

        DB容器15个.Left = 0
        DB容器15个.Top = 0

        DB容器20个.Left = 0
        DB容器20个.Top = 0

        目录1.PerformClick()

        托盘图标.Icon = Me.Icon

        备用页.版本Label.Text = "当前版本：" & 当前版本Label.Text

        FileIcon.ListViewSetImageList(搜索结果容列表)

        焦点.Focus()

    End Sub

    Private Sub 主页_Resize(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Resize
        ' Maximizing is undone at once and the size snapped back, so the form keeps the panel's
        ' size.
        If Me.WindowState = FormWindowState.Maximized Then

            Me.WindowState = FormWindowState.Normal


        End If


        Me.Size = BGM框架.Size

    End Sub

    '切换目录按钮点击事件
    Private Sub 目录1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 目录1.Click, 目录2.Click, 目录3.Click, 目录4.Click, 目录5.Click, 目录6.Click, 目录7.Click, 目录8.Click

        Try
            ' The previously highlighted category button loses its background image before the
            ' clicked one gains the highlight, so only one top button is marked at a time.
            If 需要清除的上侧按钮 IsNot Nothing Then
                需要清除的上侧按钮.BackgroundImage = Nothing
            End If

            需要清除的上侧按钮 = CType(sender, Button)

            sender.BackgroundImage = 投影底图.BackgroundImage


            Dim i As Integer


            Dim t As String
            t = sender.TAG


            Dim 功能按钮() As Button = Nothing

            ' The home button keeps the category path in its Tag so B主页_Click can return here.
            B主页.Tag = sender.TAG
            B当前目录.Text = sender.TEXT
            B主页.Text = sender.TEXT



            '上一步对左侧文件夹进行隐藏处理，如果有文件夹，下一步显示出来
            For i = 0 To UBound(左侧文件夹)
                左侧文件夹(i).Text = ""
                左侧文件夹(i).Enabled = False
                左侧文件夹(i).Visible = True

            Next

            ' Like the loop above, this blanks each slot and disables it while leaving it visible,
            ' so slots that get no folder below show as empty buttons whichever panel was used
            ' before.
            For i = 0 To UBound(左侧文件夹10)
                左侧文件夹10(i).Text = ""
                左侧文件夹10(i).Enabled = False
                左侧文件夹10(i).Visible = True
            Next

            For i = 0 To UBound(左侧文件夹15)
                左侧文件夹15(i).Text = ""
                左侧文件夹15(i).Enabled = False
                左侧文件夹15(i).Visible = True
            Next


            ' Only an existing category path is browsed; otherwise a message shows the path and
            ' the button sets stay blank.
            If Directory.Exists(sender.tag) Then

                Web浏览器.Navigate(t)

                Dim 可见文件夹数 As Integer
                可见文件夹数 = 0
                Dim 当前目录文件夹() As String
                当前目录文件夹 = Directory.GetDirectories(t)


                ' The first pass only counts folders that will get a button: with hidden folders
                ' shown the count is the total, otherwise each folder without the Hidden attribute
                ' adds one. An empty folder gives 0, since UBound of an empty array is -1 and the
                ' loop does not run.
                For i = 0 To UBound(当前目录文件夹)
                    Dim 当前目录文件夹信息 As New DirectoryInfo(当前目录文件夹(i))

                    '可见文件夹数
                    '： 如果设置了显示隐藏文件夹，那当前目录中有多少文件夹
                    If 程序设置页.加载隐藏文件夹.Checked = True Then

                        可见文件夹数 = 当前目录文件夹.Length

                    Else


                        If 当前目录文件夹信息.Attributes And FileAttributes.Hidden Then

                        Else


                            可见文件夹数 = 可见文件夹数 + 1

                        End If


                    End If

                Next

                ' The count picks the panel: 0 to 10 folders use 左侧文件夹10, 11 to 15 use 左侧文件夹15,
                ' and 16 or more use 左侧文件夹; for example, 12 visible folders bring DB容器15个 to the
                ' front.
                If 可见文件夹数 < 11 Then
                    功能按钮 = 左侧文件夹10
                    DB容器10个.BringToFront()

                ElseIf 可见文件夹数 < 16 Then

                    功能按钮 = 左侧文件夹15
                    DB容器15个.BringToFront()


                Else

                    功能按钮 = 左侧文件夹
                    DB容器20个.BringToFront()
                End If

                ' Buttons are indexed by the number of folders shown so far, so hidden folders use
                ' up no slot.
                Dim 按钮序号 As Integer = 0
                For i = 0 To UBound(当前目录文件夹)
                    Dim 当前目录文件夹信息 As New DirectoryInfo(当前目录文件夹(i))

                    If 程序设置页.加载隐藏文件夹.Checked = True Then

                        功能按钮(按钮序号).Text = 当前目录文件夹信息.Name
                        功能按钮(按钮序号).Tag = 当前目录文件夹(i)

                        功能按钮(按钮序号).Visible = True

                        功能按钮(按钮序号).Enabled = True
                        按钮序号 += 1


                    Else
                        ' A hidden folder only blanks the current slot and does not advance 按钮序号,
                        ' so the next visible folder is written into that same slot.
                        If 当前目录文件夹信息.Attributes And FileAttributes.Hidden Then

                            功能按钮(按钮序号).Enabled = False
                            功能按钮(按钮序号).Visible = False
                            功能按钮(按钮序号).Text = ""
                        Else

                            功能按钮(按钮序号).Text = 当前目录文件夹信息.Name
                            功能按钮(按钮序号).Tag = 当前目录文件夹(i)

                            功能按钮(按钮序号).Visible = True

                            功能按钮(按钮序号).Enabled = True
                            按钮序号 += 1
                        End If


                    End If
                    ' Once every slot of the chosen set is filled the loop stops, so folders past
                    ' the last index get no button.
                    If 按钮序号 > UBound(功能按钮) Then Exit For


                Next

            Else

                MsgBox(sender.TAG & vbCrLf & "文件夹不存在，请检查或重新设置！", MsgBoxStyle.Information)

            End If


        Catch ex As Exception

            状态信息.Text = "发生了一个错误：" & Space(5) & ex.Message
        End Try


    End Sub

    ''' <summary>
    ''' Shared handler for the folder buttons, the extra buttons and the breadcrumb buttons: each
    ''' carries a full path in its Tag, and a missing folder gives a message instead of navigating.
    ''' </summary>
    Private Sub DB0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DB0.Click, DB1.Click, DB2.Click, DB3.Click, DB4.Click, DB5.Click, DB6.Click, DB7.Click, DB8.Click, DB9.Click, DB10.Click, DB11.Click, DB12.Click, DB13.Click, DB14.Click, DB15.Click, DB16.Click, DB17.Click, DB18.Click, DB19.Click, Button1.Click, Button2.Click, Button3.Click, Button4.Click, Button5.Click, Button6.Click, Button7.Click, Button8.Click, Button9.Click, Button10.Click, Button22.Click, Button23.Click, Button24.Click, Button25.Click, Button26.Click, Button27.Click, Button28.Click, Button29.Click, Button30.Click, Button31.Click, Button32.Click, Button33.Click, Button34.Click, Button35.Click, Button36.Click, B地址分割1.Click, B地址分割2.Click, B地址分割3.Click, B地址分割4.Click, B地址分割5.Click, B地址分割6.Click, B地址分割7.Click, B地址分割8.Click, B地址分割0.Click, B地址分割9.Click, B地址分割10.Click


        If Directory.Exists(sender.tag) Then

            Web浏览器.Navigate(sender.Tag)


        Else
            MsgBox("文件夹不存在，请检查或刷新此项！", MsgBoxStyle.Information)

        End If

    End Sub


    ''' <summary>
    ''' Opening a new window is cancelled; the browser's status text is shown and then navigated to
    ''' in this same control.
    ''' </summary>
    Private Sub Web浏览器_NewWindow(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Web浏览器.NewWindow

        Dim l As String = CType(sender, WebBrowser).StatusText
        e.Cancel = True
        MsgBox(l)
        Web浏览器.Navigate(l)

    End Sub

    Private Sub Web浏览器_DocumentCompleted(ByVal sender As Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles Web浏览器.DocumentCompleted


        Dim x As String


        x = Web浏览器.Url.LocalPath

        Try

            x = Replace(x, "file:///", "")

            x = Replace(x, "/", "\")

            B地址.Text = x
            Dim s, s2 As String
            ' A trailing backslash is cut so Split does not yield an empty last segment; an empty
            ' path makes Substring throw, which the outer Catch reports in the status text.
            s = x.Substring(x.Count - 1, 1)

            If s = "\" Then
                s2 = x.Substring(0, x.Count - 1)

            Else
                s2 = x

            End If

            Dim d() As String
            d = Split(s2, "\")


            Dim i, k, 最大索引 As Integer
            Dim directories(), files() As String


            ' The breadcrumb holds at most UBound(地址分割)+1 buttons, so deeper paths show only their
            ' first segments.
            If UBound(d) > UBound(地址分割) Then
                最大索引 = UBound(地址分割)

            Else
                最大索引 = UBound(d)

            End If

            '对地址分割按钮的显示隐藏状态清空
            For i = 0 To UBound(地址分割)
                地址分割(i).Visible = False
                地址分割(i).Width = 1
            Next

            '依次显示地址分割按钮，并设置预存内容
            For i = 0 To 最大索引
                ' Each button's Tag is the path up to and including its segment. For C:\Users\A\
                ' the split gives C:, Users and A, and the Tags become C:\, C:\Users and
                ' C:\Users\A; only the drive gets a trailing backslash so it names the root.
                Dim m As String
                m = d(0)

                If i = 0 Then m = m & "\"

                For k = 1 To i

                    m = m & "\" & d(k)

                Next

                地址分割(i).Visible = True
                地址分割(i).Text = d(i)
                地址分割(i).Tag = m

            Next

            ' Back and forward buttons mirror the browser history after every load, and WndProc
            ' checks them before moving.
            If Web浏览器.CanGoBack Then
                B后退.Enabled = True

            Else
                B后退.Enabled = False
            End If

            If Web浏览器.CanGoForward Then
                B前进.Enabled = True

            Else
                B前进.Enabled = False

            End If

            Try

                Dim g As String

                ' For a root path GetParent returns Nothing and ToString then throws, so the Catch
                ' is the branch that disables B上一级; any other path enables it.
                g = Directory.GetParent(x).ToString


                If g Is Nothing Then

                Else
                    B上一级.Enabled = True

                End If

            Catch ex As Exception
                B上一级.Enabled = False
            End Try


            ' Listing errors, such as a location that is not a folder, land in the outer Catch and
            ' replace the status text with the message.
            directories = Directory.GetDirectories(x)
            files = Directory.GetFiles(x)

            状态信息.Text = ""
            ' Comparing Length with Nothing compares it with 0, so each part of the status appears
            ' only for a non-zero count; for 3 folders and 0 files the text is "3 个文件夹" followed
            ' by five spaces.
            If Not directories.Length = Nothing Then
                状态信息.Text = directories.Length & " 个文件夹" & Space(5)
            End If

            If Not files.Length = Nothing Then
                状态信息.Text = 状态信息.Text & files.Length & " 个文件"
            End If

            ' The view setting is pushed into the shell view through late binding after each load;
            ' with neither option checked the view is left as it is.
            If 程序设置页.文件夹视图1.Checked = True Then
                Web浏览器.ActiveXInstance.Document.CurrentViewMode = 2

            ElseIf 程序设置页.文件夹视图2.Checked = True Then
                Web浏览器.ActiveXInstance.Document.CurrentViewMode = 4
            End If


        Catch ex As Exception

            状态信息.Text = "发生了一个错误：" & Space(5) & ex.Message
        End Try


    End Sub

    Private Sub B主页_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B主页.Click
        ' Unlike the folder buttons, a missing home path is ignored without a message.
        If Directory.Exists(sender.tag) Then

            Web浏览器.Navigate(sender.TAG)
        End If

    End Sub

    Private Sub B后退_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B后退.Click

        Web浏览器.GoBack()

    End Sub

    Private Sub B前进_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B前进.Click

        Web浏览器.GoForward()

    End Sub

    Private Sub B刷新_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B刷新.Click
        ' Navigates to whatever the address box holds, so a path typed into it opens here, and an
        ' unchanged path reloads the current folder.
        Web浏览器.Navigate(B地址.Text)


    End Sub

    Private Sub B上一级_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B上一级.Click

        Try

            Dim g As String

            ' Parent of the shown path; a root path makes ToString throw and the empty Catch skips
            ' navigation.
            g = Directory.GetParent(B地址.Text).ToString


            If g Is Nothing Then

            Else
                Web浏览器.Navigate(g)

            End If

        Catch ex As Exception

        End Try

        ' The button is disabled after every click; DocumentCompleted enables it again when the
        ' new folder has a parent.
        B上一级.Enabled = False
    End Sub

    Private Sub B关闭_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B关闭.Click


        ' With 关闭时0 checked the window only hides and can be restored from the tray icon;
        ' otherwise the whole application exits.
        If 程序设置页.关闭时0.Checked = True Then
            Me.Hide()

        Else

            Application.Exit()
        End If

    End Sub

    Private Sub B关闭_DragOver(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles B关闭.DragOver

    End Sub

    ''' <summary>
    ''' Focus from any of these buttons is handed on to 焦点, so they do not keep it.
    ''' </summary>
    Private Sub B关闭_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles B关闭.GotFocus, B最小化.GotFocus, B设置.GotFocus, B个性装扮.GotFocus, DB0.GotFocus, DB1.GotFocus, DB2.GotFocus, DB3.GotFocus, DB4.GotFocus, DB5.GotFocus, DB6.GotFocus, DB7.GotFocus, DB8.GotFocus, DB9.GotFocus, B上一级.GotFocus, B主页.GotFocus, B后退.GotFocus, B前进.GotFocus, B刷新.GotFocus, DB10.GotFocus, DB11.GotFocus, DB12.GotFocus, DB13.GotFocus, DB14.GotFocus, DB15.GotFocus, DB16.GotFocus, DB17.GotFocus, DB18.GotFocus, DB19.GotFocus, Button1.GotFocus, Button2.GotFocus, Button3.GotFocus, Button4.GotFocus, Button5.GotFocus, Button6.GotFocus, Button7.GotFocus, Button8.GotFocus, Button9.GotFocus, Button10.GotFocus, Button22.GotFocus, Button23.GotFocus, Button24.GotFocus, Button25.GotFocus, Button26.GotFocus, Button27.GotFocus, Button28.GotFocus, Button29.GotFocus, Button30.GotFocus, Button31.GotFocus, Button32.GotFocus, Button33.GotFocus, Button34.GotFocus, Button35.GotFocus, Button36.GotFocus, 目录1.GotFocus, 目录2.GotFocus, 目录3.GotFocus, 目录4.GotFocus, 目录5.GotFocus, 目录6.GotFocus, 目录7.GotFocus, 目录8.GotFocus


        焦点.Focus()

    End Sub

    Private Sub B最小化_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B最小化.Click

        Me.WindowState = FormWindowState.Minimized

    End Sub

    Private Sub 焦点_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 焦点.Click


    End Sub

    Private Sub 加载配置_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 加载配置.Click

        Dim 值 As String
        ' Each switch in the program INI is applied only when its value is 1, or a known view
        ' value, so missing keys leave the controls as they are.
        If File.Exists(软件配置INI文件) Then

            '读取软件配置INI，获取上一次登录的用户
            值 = 读取INI("用户", "ID", "", 软件配置INI文件)
            ' An empty ID keeps the id and paths set in 主页_Load.
            If Not 值 = "" Then
                当前用户ID = CInt(值)
                当前用户INI文件夹 = INI文件夹 & "User\" & 当前用户ID & "\"
                用户配置INI文件 = 当前用户INI文件夹 & "User.INI"
            End If

            值 = 读取INI("个性装扮", "类型", "", 软件配置INI文件)
            ' Skin type 0 reads an ARGB integer for the frame colour; type 1 loads a picture from
            ' a path, only if that file exists.
            If 值 = "0" Then
                Dim SE As String
                SE = 读取INI("个性装扮", "色彩", "", 软件配置INI文件)

                BGM框架.BackColor = Color.FromArgb(CInt(SE))
            ElseIf 值 = "1" Then
                Dim PIC As String
                PIC = 读取INI("个性装扮", "图片", "", 软件配置INI文件)
                If File.Exists(PIC) Then
                    BGM框架.BackgroundImage = 读取图片(PIC)
                End If
            End If

            值 = 读取INI("常规", "窗口置顶", "", 软件配置INI文件)
            If 值 = "1" Then
                Me.TopMost = True
                程序设置页.窗口置顶.Checked = True
            End If

            值 = 读取INI("常规", "打赏", "", 软件配置INI文件)
            If 值 = "1" Then
                B打赏.Visible = False
                备用页.打赏开关.Checked = True
            End If

            值 = 读取INI("常规", "开机启动", "", 软件配置INI文件)
            If 值 = "1" Then
                程序设置页.开机启动.Checked = True
                Dim Regkey As Microsoft.Win32.RegistryKey
                ' CreateSubKey opens the Run key, creating it if needed, and the executable path
                ' is written only when the stored value differs. If anything fails, the key is
                ' closed, the option unchecked and 0 written back, so the next start does not try
                ' again.
                Regkey = My.Computer.Registry.CurrentUser.CreateSubKey("Software\Microsoft\Windows\CurrentVersion\Run")

                Try
                    Dim 启动项路径 As String

                    启动项路径 = Regkey.GetValue("文件管理器X")
                    If 启动项路径 <> Application.ExecutablePath Then Regkey.SetValue("文件管理器X", Application.ExecutablePath)

                    Regkey.Close()


                Catch ex As Exception
                    Regkey.Close()
                    程序设置页.开机启动.Checked = False
                    写入INI("常规", "开机启动", "0", 软件配置INI文件)


                End Try

            End If

            值 = 读取INI("常规", "加载隐藏文件夹", "", 软件配置INI文件)
            If 值 = "1" Then
                程序设置页.加载隐藏文件夹.Checked = True
            End If

            值 = 读取INI("常规", "文件夹视图", "", 软件配置INI文件)
            ' Stored values 2 and 4 match the CurrentViewMode values that DocumentCompleted
            ' applies for 文件夹视图1 and 文件夹视图2.
            If 值 = "2" Then
                程序设置页.文件夹视图1.Checked = True

            ElseIf 值 = "4" Then
                程序设置页.文件夹视图2.Checked = True
            ElseIf 值 = "0" Then
                程序设置页.文件夹视图0.Checked = True
            End If


            值 = 读取INI("常规", "关闭时", "", 软件配置INI文件)
            If 值 = "1" Then
                程序设置页.关闭时1.Checked = True
            End If


        Else

            ' With no program INI nothing is read; only the current user's folder, and with it the
            ' INI folder, is created.
            Directory.CreateDirectory(当前用户INI文件夹)

        End If


    End Sub

    Private Sub BGM头像_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BGM头像.Click
        用户设置页.Show()
        用户设置页.BringToFront()
    End Sub

    ''' <summary>
    ''' Pressing on the title releases mouse capture and sends a move system command with HTCAPTION,
    ''' so dragging the title moves the whole form.
    ''' </summary>
    Private Sub BGM标题_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles BGM标题.MouseDown

        移动窗体ReleaseCapture()
        移动窗体SendMessage(Me.Handle, WM_SYSCOMMAND, SC_MOVE + HTCAPTION, 0)

    End Sub

    Private Sub BGM标题_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BGM标题.Click


    End Sub

    Private Sub 目录设置ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 目录设置ToolStripMenuItem.Click
        用户设置页.Show()
    End Sub

    ''' <summary>
    ''' The menu form opens with its top-left corner at the cursor.
    ''' </summary>
    Private Sub B设置_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B设置.Click

        菜单页.Show()
        菜单页.Top = MousePosition.Y
        菜单页.Left = MousePosition.X


    End Sub

    Private Sub 切换用户ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 切换用户ToolStripMenuItem.Click

        用户选择页.Show()

        用户选择页.BringToFront()

    End Sub

    Private Sub 通用设置ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 通用设置ToolStripMenuItem.Click


        程序设置页.Show()

        程序设置页.BringToFront()

    End Sub


    Private Sub 加载用户配置_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 加载用户配置.Click


        Dim 值 As String

        Dim p As String

        Dim i As Integer
        ' If the user INI exists it is loaded; if not, a default is written and loaded again.
        If File.Exists(用户配置INI文件) Then


            ' The six user slots 1 to 6 are read from their own folders whatever the current user
            ' is; a missing avatar file falls back to the default image and a missing name gives
            ' empty text.
            For i = 1 To 6

                p = INI文件夹 & "User\" & i & "\User.INI"

                值 = 读取INI("用户", "头像", "", p)
                If File.Exists(值) Then
                    PIC(i).Image = 读取图片(值)
                Else
                    PIC(i).Image = 用户设置页.默认头像.Image()
                End If


                值 = 读取INI("用户", "Name", "", p)
                TNAME(i).Text = 值

            Next

            值 = 读取INI("用户", "Name", "", 用户配置INI文件)
            BGM用户名.Text = 值
            用户设置页.用户名.Text = 值
            用户选择页.当前用户Label.Text = "当前用户：" & 值

            值 = 读取INI("用户", "头像", "", 用户配置INI文件)
            If File.Exists(值) Then
                BGM头像.Image = 读取图片(值)
                用户设置页.用户头像.Image = BGM头像.Image
            Else
                BGM头像.Image = 用户设置页.默认头像.Image
                用户设置页.用户头像.Image = BGM头像.Image
            End If


            Try

                ' Each of the eight categories is an INI section named by its number, holding 启用,
                ' 名称, 地址 and 图标. Any exception ends the loop silently, leaving later categories as
                ' they were.
                For i = 1 To 8

                    值 = 读取INI(i, "启用", "", 用户配置INI文件)

                    If 值 = "1" Then

                        分类启用(i).Checked = True

                        上侧文件夹(i).Visible = True

                    Else

                        分类启用(i).Checked = False

                        上侧文件夹(i).Visible = False

                    End If


                    分类名称(i).Text = 读取INI(i, "名称", "", 用户配置INI文件)
                    上侧文件夹(i).Text = 分类名称(i).Text

                    分类地址(i).Text = 读取INI(i, "地址", "", 用户配置INI文件)
                    上侧文件夹(i).Tag = 分类地址(i).Text

                    上侧文件夹图标(i) = Val(读取INI(i, "图标", "", 用户配置INI文件))

                    Dim j As Integer
                    ' The icon id is matched against the Tag of the 25 candidates 0 to 24; Val
                    ' turns a missing value into 0, so such a category takes the icon tagged 0,
                    ' and an id with no match keeps the previous image.
                    For j = 0 To 24

                        If 上侧文件夹图标(i) = 分类图标ID(j).Tag Then
                            上侧文件夹(i).Image = 分类图标ID(j).Image
                            分类图标(i).Image = 分类图标ID(j).Image
                        End If

                    Next


                Next


            Catch ex As Exception

            End Try

        Else

            ' The default user gets one enabled category, 目录1, pointing at the startup folder with
            ' icon 0; the repeated click then takes the loading branch once these writes have
            ' created the file.
            Directory.CreateDirectory(当前用户INI文件夹)

            写入INI("用户", "Name", "User" & 当前用户ID, 用户配置INI文件)

            写入INI("1", "启用", "1", 用户配置INI文件)
            写入INI("1", "名称", "目录1", 用户配置INI文件)
            写入INI("1", "地址", Application.StartupPath, 用户配置INI文件)
            写入INI("1", "图标", "0", 用户配置INI文件)

            加载用户配置.PerformClick()

        End If

    End Sub


    ''' <summary>
    ''' Deactivating the form also moves focus to 焦点.
    ''' </summary>
    Private Sub 主页_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Deactivate

        焦点.Focus()

    End Sub

    Private Sub 托盘图标_MouseDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 托盘图标.MouseDoubleClick


    End Sub

    Private Sub 托盘图标_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 托盘图标.MouseDown


        ' The left button restores and shows the form; any other button opens the menu with its
        ' bottom-right corner at the cursor.
        If e.Button = Windows.Forms.MouseButtons.Left Then


            Me.WindowState = FormWindowState.Normal

            Me.Show()

        Else
            菜单页.Show()
            菜单页.Left = System.Windows.Forms.Control.MousePosition.X - 菜单页.Width

            菜单页.Top = System.Windows.Forms.Control.MousePosition.Y - 菜单页.Height

        End If

    End Sub

    Private Sub 退出ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 退出ToolStripMenuItem.Click

        ' Exiting from the menu asks for confirmation; the close button does not.
        If MsgBox("确定要退出文件管理吗？", MsgBoxStyle.YesNo + MsgBoxStyle.Information, "退出") = MsgBoxResult.Yes Then
            Application.Exit()

        End If

    End Sub

    Private Sub B打赏_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B打赏.Click

        备用页.Show()
        备用页.TabControl1.SelectTab(0)


    End Sub

    Private Sub B个性装扮_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B个性装扮.Click

        个性装扮页.Show()

    End Sub

    Private Sub B地址显示切换_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B地址显示切换.Click, B地址栏容器.Click

        ' Tag 0 means the breadcrumb is showing: the text box is widened over the container, shown
        ' and focused, and the toggle is kept on top so it can be clicked again; Tag 1 reverses
        ' this.
        If B地址显示切换.Tag = 0 Then

            B地址显示切换.Tag = 1
            B地址.Width = B地址栏容器.Width
            B地址.Visible = True
            B地址.BringToFront()
            B地址.Focus()

            B地址显示切换.BringToFront()

        Else
            B地址.Visible = False
            B地址显示切换.Tag = 0
            B地址.SendToBack()


        End If

    End Sub

    Private Sub B地址_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B地址.Click


    End Sub

    ''' <summary>
    ''' Losing focus always falls back to the breadcrumb, so the Tag is reset here too; otherwise
    ''' the next toggle click would only hide a box that is already hidden.
    ''' </summary>
    Private Sub B地址_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B地址.LostFocus

        B地址显示切换.Tag = 0
        B地址.SendToBack()
        B地址.Visible = False

    End Sub

    ''' <summary>
    ''' The results panel is shown by moving it to x = 3 and bringing it in front of the folder
    ''' view.
    ''' </summary>
    Private Sub B开始搜索_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B开始搜索.Click
        搜索结果容器.Left = 3

        搜索结果容器.BringToFront()


    End Sub

    Private Sub B搜索框容器_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B搜索框容器.Click
        B搜索内容.Focus()
    End Sub
End Class
