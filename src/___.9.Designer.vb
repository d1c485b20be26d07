Partial Class 设置页
    Inherits System.Windows.Forms.Form

End Class
