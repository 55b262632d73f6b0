Partial Class TTImgLst
    Inherits System.Windows.Forms.PictureBox

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Private Sub InitializeComponent()

    End Sub
    Public components As System.ComponentModel.IContainer

End Class
