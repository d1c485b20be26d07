Partial Class 复盘管理页
    Inherits System.Windows.Forms.Form

End Class
