''' <summary>
''' Partial half of the image-holding form; adds no behaviour to its designer-built controls.
''' </summary>
Public Class 图片资源页
    Private Sub 明记正常图标_Paint(sender As Object, e As PaintEventArgs) Handles 明记图标.Paint

    End Sub
End Class
