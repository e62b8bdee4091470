''' <summary>
''' A settings window for the main form's background frame: preset colour buttons, a colour picker
''' or an image file. Each choice is applied at once and saved to the INI file, where 类型 "0" means a
''' colour stored in 色彩 and "1" means an image path stored in 图片.
''' </summary>
Public Class 个性装扮页

    Private Sub 个性装扮页_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Size = BGM.Size
        Me.Icon = 主页.Icon
        Me.CenterToScreen()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

    End Sub

    Private Sub 标题最大化_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 标题最大化.Click
        Me.WindowState = FormWindowState.Maximized
    End Sub

    Private Sub 关闭_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 关闭.Click
        ' Hides instead of closing, so the same form instance and its state can be shown again.
        Me.Hide()
    End Sub

    Private Sub 标题最小化_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 标题最小化.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub

    ''' <summary>
    ''' Releasing mouse capture and then sending a system move command lets the user drag the window
    ''' by the tile or the title bar.
    ''' </summary>
    Private Sub 标题Tile_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 标题Tile.MouseDown, 标题栏.MouseDown
        移动窗体ReleaseCapture()
        移动窗体SendMessage(Me.Handle, WM_SYSCOMMAND, SC_MOVE + HTCAPTION, 0)
    End Sub

    ''' <summary>
    ''' All ten swatch buttons share this handler, and the clicked button's own BackColor is the
    ''' colour chosen. The image is cleared so the colour shows through.
    ''' </summary>
    Private Sub B1_Click(sender As System.Object, e As System.EventArgs) Handles B1.Click, B9.Click, B8.Click, B7.Click, B6.Click, B5.Click, B4.Click, B3.Click, B2.Click, B10.Click
        主页.BGM框架.BackgroundImage = Nothing
        主页.BGM框架.BackColor = sender.BACKCOLOR
        写入INI("个性装扮", "类型", "0", 软件配置INI文件)
        写入INI("个性装扮", "色彩", sender.BACKCOLOR.ToArgb, 软件配置INI文件)
    End Sub

    Private Sub 自定义色彩_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles 自定义色彩.LinkClicked
        If 选择颜色.ShowDialog = Windows.Forms.DialogResult.OK Then
            主页.BGM框架.BackgroundImage = Nothing
            主页.BGM框架.BackColor = 选择颜色.Color
            写入INI("个性装扮", "类型", "0", 软件配置INI文件)
            写入INI("个性装扮", "色彩", 选择颜色.Color.ToArgb, 软件配置INI文件)
        End If
    End Sub

    Private Sub 自定义图片_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles 自定义图片.LinkClicked
        If 选择图片.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' The INI writes come after the image loads, so if loading throws, the saved settings
            ' stay as they were.
            Try
                主页.BGM框架.BackgroundImage = 读取图片(选择图片.FileName)
                写入INI("个性装扮", "类型", "1", 软件配置INI文件)
                写入INI("个性装扮", "图片", 选择图片.FileName, 软件配置INI文件)
            Catch ex As Exception

            End Try
        End If
    End Sub
End Class
