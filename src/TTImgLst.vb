Public Class TTImgLst

    Public Sub New()
        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call
    End Sub

    Public Function LoadImg(ByVal ImgName As String) As Bitmap
        Dim stream As System.IO.Stream
        ' Resource names are "ImgLst." plus the case-sensitive file name, such as
        ' "ImgLst.open.bmp"; unknown names return Nothing.
        stream = GetType(TTImgLst).Assembly.GetManifestResourceStream("ImgLst." & ImgName)
        Return New Bitmap(stream)
    End Function

    Public Function LoadIco(ByVal ImgName As String) As Icon
        Dim stream As System.IO.Stream
        ' Same naming rule as LoadImg, so ImgName must include the extension.
        stream = GetType(TTImgLst).Assembly.GetManifestResourceStream("ImgLst." & ImgName)
        Return New Icon(stream)
    End Function


End Class
