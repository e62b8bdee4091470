''' <summary>
''' A settings form for eight category rows and the current user's name and avatar. Each row has an
''' address box, a name box, an enable checkbox and an icon. Every edit is copied into the matching
''' 上侧文件夹 element, picked by the sender's Tag, and saved through 写入INI to 用户配置INI文件. Name boxes are
''' edited in a floating panel, 修改提示框: a double-click stores the target in 需要更改的TEXT, and the
''' confirm button writes the text back, which raises TextChanged and so saves it. 修改提示框显示 keeps the
''' panel open while the pointer is over the confirm button.
''' </summary>
Public Class 用户设置页
    Private 需要更改的TEXT As TextBox
    Private 修改提示框显示 As Boolean = False '用来标记是否在修改提示框中
    ''' <summary>
    ''' The sender's Tag is both the index into 上侧文件夹 and the INI section name, so every address
    ''' box's Tag must serve as both. Each keystroke rewrites the INI.
    ''' </summary>
    Private Sub 分类地址1_TextChanged(sender As Object, e As EventArgs) Handles 分类地址5.TextChanged, 分类地址4.TextChanged, 分类地址8.TextChanged, 分类地址7.TextChanged, 分类地址6.TextChanged, 分类地址3.TextChanged, 分类地址2.TextChanged, 分类地址1.TextChanged
        上侧文件夹(sender.TAG).Tag = sender.TEXT  '将上侧文件夹标签设置为当前文件夹的目录
        写入INI(sender.TAG, "地址", sender.Text, 用户配置INI文件)
    End Sub

    Private Sub 分类地址1_MouseDoubleClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles 分类地址8.MouseDoubleClick, 分类地址7.MouseDoubleClick, 分类地址6.MouseDoubleClick, 分类地址5.MouseDoubleClick, 分类地址4.MouseDoubleClick, 分类地址3.MouseDoubleClick, 分类地址2.MouseDoubleClick, 分类地址1.MouseDoubleClick
        修改提示框.Visible = False
        ' Setting the address text raises the TextChanged handler above, which saves it. The name
        ' box then gets the folder's last path part, so C:\Music\Rock gives "Rock", and that
        ' change is saved too.
        If 选择文件夹.ShowDialog() = DialogResult.OK Then
            sender.TEXT = 选择文件夹.SelectedPath '文本框地址为所选目录
            Dim DIR As New System.IO.DirectoryInfo(选择文件夹.SelectedPath)
            分类名称(sender.TAG).Text = DIR.Name ' 将地址最下面目录的名称替换到文件名里面
        End If
    End Sub
    ''' <summary>
    ''' The name box is the caption of the matching 上侧文件夹 element and is stored under the INI key
    ''' "名称".
    ''' </summary>
    Private Sub 分类名称1_TextChanged(sender As Object, e As EventArgs) Handles 分类名称8.TextChanged, 分类名称7.TextChanged, 分类名称6.TextChanged, 分类名称5.TextChanged, 分类名称4.TextChanged, 分类名称3.TextChanged, 分类名称2.TextChanged, 分类名称1.TextChanged
        上侧文件夹(sender.TAG).Text = sender.TEXT   '将上侧文件夹的标题栏设置为文本框内容
        写入INI(sender.TAG, "名称", sender.Text, 用户配置INI文件)

    End Sub

    ''' <summary>
    ''' This also handles 用户名. The panel goes at the pointer's screen position minus the form's
    ''' top-left corner: a pointer at (500,300) on a form at (200,100) puts the panel at Left 300,
    ''' Top 200.
    ''' </summary>
    Private Sub 分类名称1_MouseDoubleClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles 分类名称8.MouseDoubleClick, 分类名称7.MouseDoubleClick, 分类名称6.MouseDoubleClick, 分类名称5.MouseDoubleClick, 分类名称4.MouseDoubleClick, 分类名称3.MouseDoubleClick, 分类名称2.MouseDoubleClick, 分类名称1.MouseDoubleClick, 用户名.MouseDoubleClick
        需要更改的TEXT = sender
        修改提示内容Label.Text = "当前正在修改：" & sender.NAME
        修改提示框.Visible = True
        修改提示框.BringToFront()
        修改提示框.Top = Control.MousePosition.Y - Me.Top
        修改提示框.Left = Control.MousePosition.X - Me.Left
        修改的内容TextBox.Text = sender.TEXT
        修改的内容TextBox.Focus()
    End Sub


    Private Sub 启用1_Click(sender As System.Object, e As System.EventArgs) Handles 启用8.Click, 启用7.Click, 启用6.Click, 启用5.Click, 启用4.Click, 启用3.Click, 启用2.Click, 启用1.Click
        修改提示框.Visible = False
        ' The checked state sets the folder's visibility and stores "1" or "0" under the key "启用".
        If sender.CHECKED = True Then
            上侧文件夹(sender.TAG).Visible = True
            写入INI(sender.TAG, "启用", "1", 用户配置INI文件)
        Else
            上侧文件夹(sender.TAG).Visible = False
            写入INI(sender.TAG, "启用", "0", 用户配置INI文件)
        End If
    End Sub

    ''' <summary>
    ''' 需要更改的分类图标 is shared with 分类图标选择页, which opens at the pointer.
    ''' </summary>
    Private Sub 分类图标1_Click(sender As Object, e As EventArgs) Handles 分类图标5.Click, 分类图标4.Click, 分类图标3.Click, 分类图标2.Click, 分类图标8.Click, 分类图标7.Click, 分类图标6.Click, 分类图标1.Click
        修改提示框.Visible = False
        需要更改的分类图标 = sender
        分类图标选择页.Show()
        分类图标选择页.Left = MousePosition.X
        分类图标选择页.Top = MousePosition.Y
    End Sub

    Private Sub 用户设置页_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = 主页.Icon
        标题Tile.Text = Me.Text
        Me.Size = BGM.Size
        Me.CenterToScreen()

    End Sub


    ''' <summary>
    ''' Releasing capture and then sending the move system command lets this custom title bar drag
    ''' the window.
    ''' </summary>
    Private Sub 标题Tile_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles 标题栏.MouseDown, 标题Tile.MouseDown
        修改提示框.Visible = False
        移动窗体ReleaseCapture()
        移动窗体SendMessage(Me.Handle, WM_SYSCOMMAND, SC_MOVE + HTCAPTION, 0)
    End Sub

    Private Sub 关闭_Click(sender As System.Object, e As System.EventArgs) Handles 关闭.Click
        ' Hiding rather than closing keeps this form instance and its controls for the next time
        ' it is shown.
        Me.Hide()
    End Sub


    Private Sub 标题最小化_Click(sender As System.Object, e As System.EventArgs) Handles 标题最小化.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub

    Private Sub 用户头像_Click(sender As System.Object, e As System.EventArgs) Handles 用户头像.Click
        修改提示框.Visible = False
        选择文件.Filter = "头像图片(*.gif;*.jpg;*.png)|*.gif;*.jpg;*.png"
        If 选择文件.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' The image is read first, so a bad file throws before the display or the INI is touched.
            Try
                用户头像.Image = 读取图片(选择文件.FileName)
                主页.BGM头像.Image = 用户头像.Image
                ' One image object is shared by this form, the main page and the current user's
                ' PIC entry. The INI stores only the file path.
                PIC(当前用户ID).Image = 用户头像.Image
                写入INI("用户", "头像", 选择文件.FileName, 用户配置INI文件)
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    Private Sub 用户名_TextChanged(sender As System.Object, e As System.EventArgs) Handles 用户名.TextChanged
        主页.BGM用户名.Text = sender.TEXT
        用户选择页.当前用户Label.Text = "当前用户：" & sender.TEXT
        ' The name goes to the main page, the user picker and the current user's TNAME entry, then
        ' to the "用户" section.
        TNAME(当前用户ID).Text = sender.TEXT
        写入INI("用户", "Name", sender.Text, 用户配置INI文件)
    End Sub
    Private Sub 切换用户_Click(sender As System.Object, e As System.EventArgs) Handles 切换用户.Click
        用户选择页.Show()
        用户选择页.BringToFront()

    End Sub


    ''' <summary>
    ''' Assigning the text raises that box's own TextChanged handler, which updates the display and
    ''' the INI.
    ''' </summary>
    Private Sub 修改内容确认按钮_Click(sender As Object, e As EventArgs) Handles 修改内容确认按钮.Click
        需要更改的TEXT.Text = 修改的内容TextBox.Text
        修改提示框.Visible = False
    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        程序设置页.Show()
    End Sub

    Private Sub 修改的内容TextBox_TextChanged(sender As System.Object, e As System.EventArgs) Handles 修改的内容TextBox.TextChanged

    End Sub

    Private Sub 修改的内容TextBox_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles 修改的内容TextBox.KeyDown
        ' Enter works the same as clicking the confirm button.
        If e.KeyCode = Keys.Enter Then
            修改内容确认按钮.PerformClick()
        End If
    End Sub

    Private Sub 修改的内容TextBox_LostFocus(sender As Object, e As EventArgs) Handles 修改的内容TextBox.LostFocus
        ' Clicking the confirm button takes focus from this box. The hover flag stops the panel
        ' from hiding before the click reaches the button.
        If 修改提示框显示 = False Then
            修改提示框.Visible = False
        End If
    End Sub

    Private Sub 修改内容确认按钮_MouseHover(sender As Object, e As EventArgs) Handles 修改内容确认按钮.MouseHover
        修改提示框显示 = True
    End Sub

    Private Sub 修改内容确认按钮_MouseLeave(sender As Object, e As EventArgs) Handles 修改内容确认按钮.MouseLeave
        修改提示框显示 = False
    End Sub

    Private Sub B_确定_Click(sender As System.Object, e As System.EventArgs) Handles B_确定.Click
        Me.Hide()
    End Sub
End Class
