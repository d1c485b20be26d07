''' <summary>
''' 按给定列的日期文本排序 ListView，新的在前。
''' </summary>
Public Class ListView排序时间类型倒序
    Implements IComparer

    Private ReadOnly 列 As Integer

    Public Sub New(ByVal 列号 As Integer)
        列 = 列号
    End Sub

    Public Function Compare(ByVal x As Object, ByVal y As Object) As Integer Implements IComparer.Compare
        ' y is compared before x, which reverses the order so that later dates come first. Every
        ' compared cell must parse with CDate, or the sort throws.
        Return Date.Compare(CDate(CType(y, ListViewItem).SubItems(列).Text), CDate(CType(x, ListViewItem).SubItems(列).Text))
    End Function
End Class
