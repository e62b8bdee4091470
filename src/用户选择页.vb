''' <summary>
''' Lets the user pick one of six user profiles and switch the program to that profile. A pick
''' stores the clicked link's Tag in the shared 当前用户ID, points the user INI paths at that ID's
''' folder, has the main form reload its settings, saves the ID to the program INI, and highlights
''' the chosen panel.
''' </summary>
Public Class 用户选择页

    Private Sub 用户选择页_Load(sender As Object, e As EventArgs) Handles Me.Load
        Icon = 主页.Icon
        Me.Size = BGM.Size
        Me.CenterToScreen()
        当前用户显示处理.PerformClick()
    End Sub

    Private Sub 标题Tile_MouseDown(sender As Object, e As MouseEventArgs) Handles 标题Tile.MouseDown, 标题栏.MouseDown
        移动窗体ReleaseCapture()
        移动窗体SendMessage(Me.Handle, WM_SYSCOMMAND, SC_MOVE + HTCAPTION, 0)
    End Sub

    Private Sub 标题最大化_Click(sender As Object, e As EventArgs) Handles 标题最大化.Click
    End Sub

    Private Sub 关闭_Click(sender As Object, e As EventArgs) Handles 关闭.Click
        ' Hiding keeps this form instance for later reuse.
        Me.Hide()
    End Sub

    Private Sub 标题最小化_Click(sender As Object, e As EventArgs) Handles 标题最小化.Click
        WindowState = FormWindowState.Minimized
    End Sub

    Private Sub UserOpen1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles UserOpen1.LinkClicked, UserOpen2.LinkClicked, UserOpen3.LinkClicked, UserOpen4.LinkClicked, UserOpen5.LinkClicked, UserOpen6.LinkClicked
        当前用户ID = sender.TAG

        Dim 用户名 As String = "用户1"

        Select Case sender.TAG
            Case 1
                用户名 = User1.Text
            Case 2
                用户名 = User2.Text
            Case 3
                用户名 = User3.Text
            Case 4
                用户名 = User4.Text
            Case 5
                用户名 = User5.Text
            Case 6
                用户名 = User6.Text
        End Select

        当前用户Label.Text = "当前用户：" & 用户名
        当前用户INI文件夹 = INI文件夹 & "User\" & 当前用户ID & "\"
        用户配置INI文件 = 当前用户INI文件夹 & "User.INI"

        主页.加载用户配置.PerformClick()

        写入INI("用户", "ID", 当前用户ID, 软件配置INI文件)
        当前用户显示处理.PerformClick()
        Hide()
    End Sub

    Private Sub 当前用户显示处理_Click(sender As Object, e As EventArgs) Handles 当前用户显示处理.Click
        Dim User(6) As Panel
        User(1) = 用户Panel1
        User(2) = 用户Panel2
        User(3) = 用户Panel3
        User(4) = 用户Panel4
        User(5) = 用户Panel5
        User(6) = 用户Panel6

        For I = 1 To 6
            ' Resetting all six panels first leaves only the current user's panel beige.
            User(I).BackColor = Color.FromArgb(255, 255, 255)
        Next
        User(当前用户ID).BackColor = Color.FromArgb(245, 245, 220)
    End Sub
End Class
