''' <summary>
''' Works as a pop-up menu sized to its background: most buttons show another page and then hide the
''' menu, and losing focus hides it too.
''' </summary>
Public Class 菜单页
    Private Sub 菜单页_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        '开始界面加载
        Me.Size = BGM.Size '窗体大小变为BGM大小
    End Sub

    ''' <summary>
    ''' Hiding on deactivation dismisses the menu whenever another window gets focus.
    ''' </summary>
    Private Sub 菜单页_Deactivate(sender As Object, e As EventArgs) Handles MyBase.Deactivate
        Me.Hide()
    End Sub

    Private Sub BGM_Paint(sender As Object, e As PaintEventArgs) Handles BGM.Paint

    End Sub

    Private Sub B关于_Click(sender As Object, e As EventArgs) Handles B关于.Click
        备用页.Show()
        备用页.TabControl1.SelectTab(1)
        Me.Hide()
    End Sub

    Private Sub B切换用户_Click(sender As Object, e As EventArgs) Handles B切换用户.Click
        用户选择页.Show()
        Me.Hide()
    End Sub

    Private Sub B程序设置_Click(sender As Object, e As EventArgs) Handles B程序设置.Click
        程序设置页.Show()
        Me.Hide()
    End Sub

    Private Sub B退出_Click(sender As Object, e As EventArgs) Handles B退出.Click
        Me.Hide()
        ' The menu is hidden before the prompt, so answering No leaves it hidden.
        If MsgBox("确定要退出文件管理吗？", vbYesNo + vbInformation, "退出") = MsgBoxResult.Yes Then
            Application.Exit()
        End If
    End Sub

    Private Sub B用户设置_Click(sender As Object, e As EventArgs) Handles B用户设置.Click
        用户设置页.Show()
        Me.Hide()
    End Sub
End Class
