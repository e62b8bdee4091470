''' <summary>
''' A secondary form that takes state from 主页: its icon, the browser version shown on load, and the
''' visibility of 主页.B打赏, which the 打赏开关 toggle sets and saves to the settings INI. Dragging either
''' title control moves the window, and closing only hides the form, so its instance and control
''' state remain.
''' </summary>
Public Class 备用页

    Private Sub 备用页_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = 主页.Icon
        ' The size is set before CenterToScreen so that centering uses the final size.
        Me.Size = Me.BGM.Size
        Me.CenterToScreen()
        ' If reading the version throws, the error is swallowed and the label keeps its
        ' design-time text.
        Try
            IEVERLabel.Text = "IE版本：" & 主页.Web浏览器.Version.ToString
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Releasing mouse capture first lets the SC_MOVE plus HTCAPTION system command start a native
    ''' window drag.
    ''' </summary>
    Private Sub 标题Tile_MouseDown(sender As Object, e As MouseEventArgs) Handles 标题Tile.MouseDown, 标题栏.MouseDown
        移动窗体ReleaseCapture()
        移动窗体SendMessage(Me.Handle, WM_SYSCOMMAND, SC_MOVE + HTCAPTION, 0)
    End Sub

    Private Sub 标题最大化_Click(sender As Object, e As EventArgs) Handles 标题最大化.Click

    End Sub

    Private Sub 关闭_Click(sender As Object, e As EventArgs) Handles 关闭.Click
        Me.Hide()
    End Sub

    Private Sub 标题最小化_Click(sender As Object, e As EventArgs) Handles 标题最小化.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub

    Private Sub 打赏开关_CheckedChanged(sender As Object, e As EventArgs) Handles 打赏开关.CheckedChanged

    End Sub

    Private Sub 打赏开关_Click(sender As Object, e As EventArgs) Handles 打赏开关.Click
        ' A checked toggle stores 1 in Tag and hides 主页.B打赏; unchecked stores 0 and shows it. Tag
        ' is then written to key 打赏 in section 常规.
        If sender.Checked = True Then
            sender.tag = 1
            主页.B打赏.Visible = False
        Else
            sender.tag = 0
            主页.B打赏.Visible = True
        End If
        写入INI("常规", "打赏", CStr(sender.tag), 软件配置INI文件)
    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        System.Diagnostics.Process.Start("xdg-open", "http://filemanager.example/")
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' This returns the tab control to its first tab, index 0.
        Me.TabControl1.SelectTab(0)
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        System.Diagnostics.Process.Start("xdg-open", "http://filemanager.example/?id=10")
    End Sub
End Class
