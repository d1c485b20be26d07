''' <summary>
''' 标记面板：由暗记棋子（类型 1）或设置页的自定义标记（类型 2）在鼠标处打开，点选一个标记图标。
''' </summary>
Public Class 标记面板页

    ''' <summary>
    ''' Sizes the form to the BGM control, so the panel is exactly as large as its background.
    ''' </summary>
    Private Sub 标记面板页_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Size = Me.BGM.Size
    End Sub

    ''' <summary>
    ''' Hides as soon as the panel loses activation, so clicking anywhere else closes it.
    ''' </summary>
    Private Sub 标记面板页_Deactivate(sender As Object, e As EventArgs) Handles Me.Deactivate
        Me.Hide()
    End Sub

    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click, PictureBox2.Click, PictureBox3.Click, PictureBox4.Click, PictureBox5.Click, PictureBox6.Click, PictureBox7.Click, PictureBox8.Click, PictureBox9.Click, PictureBox10.Click, PictureBox11.Click, PictureBox12.Click, PictureBox13.Click, PictureBox14.Click, PictureBox15.Click, PictureBox16.Click, PictureBox17.Click, PictureBox18.Click, PictureBox19.Click
        ' Position of the clicked picture box within 标记页图标; -1 if it is not in that array.
        Dim 标记 As Integer = Array.IndexOf(标记页图标, sender)
        标记选中的棋子.Image = sender.Image
        ' Type 2 also stores the choice in the slot's Tag and in CustomBJ.ini, keyed by the slot's
        ' index, which 设置页 reads back when it loads.
        If 调用标记面板页的类型 = 2 Then
            标记选中的棋子.Tag = 标记
            WriteINI("", Array.IndexOf(自定义标记图标, 标记选中的棋子), 标记, Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\四国军棋记棋器\CustomBJ.ini")
        End If
        Me.Hide()
    End Sub
End Class
