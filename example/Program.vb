''' <summary>
''' Builds three image-list controls from a bitmap and icon name, which default to Logo.bmp and
''' DD.ico when no arguments are given. It lays the controls out left to right, sizes the form
''' around them and runs it.
''' </summary>
Module Program

    Sub Main(ByVal args As String())
        Dim imgName As String = If(args.Length > 0, args(0), "Logo.bmp")
        Dim icoName As String = If(args.Length > 1, args(1), "DD.ico")
        Dim ac As New ImgLst.ACImgLst()
        Dim m As New ImgLst.MImgLst()
        Dim tt As New ImgLst.TTImgLst()
        ac.Image = ac.LoadImg(imgName)
        m.Image = m.LoadImg(imgName)
        tt.Image = tt.LoadImg(imgName)
        m.Left = ac.Right
        tt.Left = m.Right
        Dim form As New Form()
        form.Controls.AddRange(New Control() {ac, m, tt})
        ' The width reaches the last control's right edge, and the height comes from tt alone.
        form.ClientSize = New Size(tt.Right, tt.Bottom)
        form.Icon = ac.LoadIco(icoName)
        Application.Run(form)
    End Sub

End Module
