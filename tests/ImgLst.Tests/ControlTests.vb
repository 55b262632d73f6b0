Imports Xunit

''' <summary>
''' Checks that each control's LoadImg and LoadIco return embedded images whose sizes equal those of
''' the matching files on disk. This holds for subclasses declared here as well. It also checks
''' My.Resources and that LoadImg rejects names that are not exact. The expected sizes come from
''' reading the source files, so the tests depend on the repository layout around the build output.
''' </summary>
Public Class ControlTests

    ' Size of the image file in src/Resources that the library embeds under this name.
    Private Shared Function FileSize(ByVal name As String) As Size
        ' The five parent steps assume the test's base directory sits five levels below the
        ' repository root, for example tests/ImgLst.Tests/bin/<config>/<framework>.
        Dim path As String = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", "..", "..", "src", "Resources", name)
        ' An icon file is read through Icon, so both sides of the comparison report an Icon's
        ' size.
        If name.EndsWith(".ico") Then Return New Icon(path).Size
        Return Image.FromFile(path).Size
    End Function

    ' A control's LoadImg and LoadIco return the embedded bitmap and icon of these file names.
    Private Shared Sub AssertLoads(ByVal loadImg As Func(Of String, Bitmap), ByVal loadIco As Func(Of String, Icon), ByVal bmpName As String, ByVal icoName As String)
        ' Only dimensions are compared, so any image of equal size passes.
        Assert.Equal(FileSize(bmpName), loadImg(bmpName).Size)
        Assert.Equal(FileSize(icoName), loadIco(icoName).Size)
    End Sub

    <Fact>
    Public Sub ACImgLstLoadsEmbeddedBitmapAndIcon()
        Using control As New ACImgLst()
            AssertLoads(AddressOf control.LoadImg, AddressOf control.LoadIco, "Logo.bmp", "DD.ico")
        End Using
    End Sub

    <Fact>
    Public Sub MImgLstLoadsEmbeddedBitmapAndIcon()
        Using control As New MImgLst()
            AssertLoads(AddressOf control.LoadImg, AddressOf control.LoadIco, "emo_smile.bmp", "DDR.ico")
        End Using
    End Sub

    <Fact>
    Public Sub TTImgLstLoadsEmbeddedBitmapAndIcon()
        Using control As New TTImgLst()
            AssertLoads(AddressOf control.LoadImg, AddressOf control.LoadIco, "open.bmp", "DD.ico")
        End Using
    End Sub

    Private Class DerivedACImgLst
        Inherits ACImgLst
    End Class

    Private Class DerivedMImgLst
        Inherits MImgLst
    End Class

    Private Class DerivedTTImgLst
        Inherits TTImgLst
    End Class

    ' A control derived in another assembly still reads the library's own images.
    <Fact>
    Public Sub DerivedControlsLoadLibraryImages()
        ' Each derived control is asked for Logo.bmp and DD.ico, names that the base controls' own
        ' tests do not all use.
        Using ac As New DerivedACImgLst(), m As New DerivedMImgLst(), tt As New DerivedTTImgLst()
            AssertLoads(AddressOf ac.LoadImg, AddressOf ac.LoadIco, "Logo.bmp", "DD.ico")
            AssertLoads(AddressOf m.LoadImg, AddressOf m.LoadIco, "Logo.bmp", "DD.ico")
            AssertLoads(AddressOf tt.LoadImg, AddressOf tt.LoadIco, "Logo.bmp", "DD.ico")
        End Using
    End Sub

    ' My.Resources reads the same images through the compiled resource ImgLst.Resources.
    <Fact>
    Public Sub MyResourcesReturnsTypedImages()
        Assert.Equal(FileSize("Logo.bmp"), Global.ImgLst.My.Resources.Logo.Size)
        Assert.Equal(FileSize("DD.ico"), Global.ImgLst.My.Resources.DD.Size)
    End Sub

    <Fact>
    Public Sub LoadImgNeedsExactFileName()
        Using ac As New ACImgLst(), m As New MImgLst(), tt As New TTImgLst()
            ' The first name lacks the extension and the second differs only in case. Both must
            ' throw, which shows lookup is exact and case-sensitive.
            For Each name In {"Logo", "logo.bmp"}
                Assert.Throws(Of ArgumentException)(Function() ac.LoadImg(name))
                Assert.Throws(Of ArgumentException)(Function() m.LoadImg(name))
                Assert.Throws(Of ArgumentException)(Function() tt.LoadImg(name))
            Next
        End Using
    End Sub

End Class
