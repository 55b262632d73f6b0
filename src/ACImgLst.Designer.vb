Partial Class ACImgLst
    Inherits System.Windows.Forms.PictureBox

    Public components As System.ComponentModel.IContainer

    Private Sub InitializeComponent()
        'ACImgLst
    End Sub

End Class
