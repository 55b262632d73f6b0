Imports Xunit

Public Class ControlTests

    ' Size of the image file in src/Resources that the library embeds under this name.
    Private Shared Function FileSize(ByVal name As String) As Size
        Dim path As String = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", "..", "..", "src", "Resources", name)
        If name.EndsWith(".ico") Then Return New Icon(path).Size
        Return Image.FromFile(path).Size
    End Function

    <Fact>
    Public Sub ACImgLstLoadsEmbeddedBitmapAndIcon()
        Using control As New ACImgLst()
            Assert.Equal(FileSize("Logo.bmp"), control.LoadImg("Logo.bmp").Size)
            Assert.Equal(FileSize("DD.ico"), control.LoadIco("DD.ico").Size)
        End Using
    End Sub

    <Fact>
    Public Sub MImgLstLoadsEmbeddedBitmapAndIcon()
        Using control As New MImgLst()
            Assert.Equal(FileSize("emo_smile.bmp"), control.LoadImg("emo_smile.bmp").Size)
            Assert.Equal(FileSize("DDR.ico"), control.LoadIco("DDR.ico").Size)
        End Using
    End Sub

    <Fact>
    Public Sub TTImgLstLoadsEmbeddedBitmapAndIcon()
        Using control As New TTImgLst()
            Assert.Equal(FileSize("open.bmp"), control.LoadImg("open.bmp").Size)
            Assert.Equal(FileSize("DD.ico"), control.LoadIco("DD.ico").Size)
        End Using
    End Sub

    <Fact>
    Public Sub LoadImgNeedsExactFileName()
        Using ac As New ACImgLst(), m As New MImgLst(), tt As New TTImgLst()
            For Each name In {"Logo", "logo.bmp"}
                Assert.Throws(Of ArgumentException)(Function() ac.LoadImg(name))
                Assert.Throws(Of ArgumentException)(Function() m.LoadImg(name))
                Assert.Throws(Of ArgumentException)(Function() tt.LoadImg(name))
            Next
        End Using
    End Sub

End Class
