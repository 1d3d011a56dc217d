' Stand-in for Emgu.CV's Image class and its Bgr colour type (Emgu CV wraps native OpenCV): an image
' holds a copy of the bitmap it was made from.
Imports System.Drawing

Namespace Emgu.CV

    Public Class Image(Of TColor, TDepth)
        Implements IDisposable

        Private picture As Bitmap

        Public Sub New(bmp As Bitmap)
            picture = New Bitmap(bmp)
        End Sub

        Public ReadOnly Property Bitmap As Bitmap
            Get
                Return picture
            End Get
        End Property

        Public Sub Dispose() Implements IDisposable.Dispose
            If picture IsNot Nothing Then picture.Dispose()
            picture = Nothing
        End Sub
    End Class

End Namespace

Namespace Emgu.CV.Structure

    ''' <summary>A colour in blue, green, red order.</summary>
    Public Structure Bgr
        Public Blue As Double
        Public Green As Double
        Public Red As Double
    End Structure

End Namespace
