Public Class TTImgLst

    Public Sub New()
        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call
    End Sub

    Public Function LoadImg(ByVal ImgName As String) As Bitmap
        ' Resource names are "ImgLst." plus the case-sensitive file name, such as
        ' "ImgLst.open.bmp"; an unknown name finds no resource and fails here.
        Return New Bitmap(GetType(TTImgLst).Assembly.GetManifestResourceStream("ImgLst." & ImgName))
    End Function

    Public Function LoadIco(ByVal ImgName As String) As Icon
        ' Same naming rule as LoadImg, so ImgName must include the extension.
        Return New Icon(GetType(TTImgLst).Assembly.GetManifestResourceStream("ImgLst." & ImgName))
    End Function


End Class
