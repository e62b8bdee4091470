''' <summary>
''' Lets the user pick an icon for the category picture box held in 公共模块.需要更改的分类图标, and hides on
''' picking or losing focus, so it can be shown again.
''' </summary>
Public Class 分类图标选择页
    Private Sub 分类图标选择页_Load(sender As Object, e As EventArgs) Handles Me.Load
        Me.Size = BGM.Size
    End Sub
    Private Sub 分类图标选择页_Deactivate(sender As Object, e As EventArgs) Handles Me.Deactivate
        Me.Hide()
    End Sub

    Private Sub 图标0_Click(sender As Object, e As EventArgs) Handles 图标9.Click, 图标8.Click, 图标7.Click, 图标6.Click, 图标5.Click, 图标4.Click, 图标3.Click, 图标24.Click, 图标23.Click, 图标22.Click, 图标21.Click, 图标20.Click, 图标2.Click, 图标19.Click, 图标18.Click, 图标17.Click, 图标16.Click, 图标15.Click, 图标14.Click, 图标13.Click, 图标12.Click, 图标11.Click, 图标10.Click, 图标1.Click, 图标0.Click
        公共模块.需要更改的分类图标.Image = sender.IMAGE
        公共模块.上侧文件夹(需要更改的分类图标.Tag).Image = sender.IMAGE
        公共模块.上侧文件夹图标(需要更改的分类图标.Tag) = sender.TAG
        公共模块.写入INI(需要更改的分类图标.Tag, "图标", sender.TAG, 公共模块.用户配置INI文件)
        Me.Hide()
    End Sub
End Class
