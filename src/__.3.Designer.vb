Partial Class 主页
    Inherits System.Windows.Forms.Form

End Class
