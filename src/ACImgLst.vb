Option Strict Off
Option Explicit On

Imports System
Imports System.Drawing
Imports System.ComponentModel
Imports System.Windows.Forms

Public Class ACImgLst
    Inherits System.Windows.Forms.PictureBox

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Public Function LoadImg(ByVal ImgName As String) As Bitmap
        ' Lookup is case-sensitive and prefixed, so "Logo.bmp" reads "ImgLst.Logo.bmp";
        ' GetType(ACImgLst) makes a subclass search this library, not its own.
        Return New System.Drawing.Bitmap(GetType(ACImgLst).Assembly.GetManifestResourceStream("ImgLst." + ImgName))
    End Function

    Public Function LoadIco(ByVal ImgName As String) As Icon
        ' Same naming rule as LoadImg applies to icon resources.
        Return New System.Drawing.Icon(GetType(ACImgLst).Assembly.GetManifestResourceStream("ImgLst." + ImgName))
    End Function

End Class
