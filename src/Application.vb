Namespace My
    Partial Friend Class MyApplication
        ''' <summary>
        ''' Makes the default instance of 主页 the application's main form at startup.
        ''' </summary>
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.文件管理器.主页
        End Sub
    End Class
End Namespace
