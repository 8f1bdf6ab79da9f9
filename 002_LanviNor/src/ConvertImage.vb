Imports System
Imports System.Drawing
Imports stdole
Imports System.Windows.Forms

''' <summary>
''' Represents a class that translates from System.Drawing.Image -> stdole.IPictureDisp
''' </summary>
Friend Class ConvertImage
    Inherits AxHost
    Public Sub New()
        MyBase.New(vbGuidOfStdOlePicture)
    End Sub
    ''' <summary>
    ''' Convert bitmap and active picture object
    ''' </summary>
    ''' <param name="image">The image</param>
    ''' <returns>The converted IPictureDisp object</returns>
    Public Shared Function Convert(ByVal Image As Image) As stdole.IPictureDisp
        Return CType(GetIPictureFromPicture(Image), stdole.IPictureDisp)
    End Function
    Private Const vbGuidOfStdOlePicture As String = "59EE46BA-677D-4d20-BF10-8D8067CB8B32"
End Class
