Partial Public Class MImgLst
Inherits System.Windows.Forms.PictureBox

	Public Sub New()
		MyBase.New()

		'This call is required by the Windows Form Designer.
		InitializeComponent()

		'Add any initialization after the InitializeComponent() call

	End Sub

Public Function LoadImg(ByVal ImgName AS String) As Bitmap
      ' ImgName needs its file extension; an unknown name yields no resource stream and fails
      ' here.
      return New Bitmap(GetType(MImgLst).Assembly.GetManifestResourceStream("ImgLst." + ImgName))
End Function

Public Function LoadIco(ByVal ImgName AS String) As Icon
      ' Same resource name rule as LoadImg.
      return New Icon(GetType(MImgLst).Assembly.GetManifestResourceStream("ImgLst." + ImgName))
End Function

End Class
