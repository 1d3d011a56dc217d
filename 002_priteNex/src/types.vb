Imports System.IO

Namespace types

    ''' <summary>
    ''' A recipient captured by webcam: the address lines read from the picture, the text they were
    ''' read from (or "Done"/"FAILED") and the picture.
    ''' </summary>
    Public Class capAddress
        Public sname As String = ""
        Public address As String = ""
        Public city As String = ""
        Public state As String = ""
        Public zip As String = ""
        Public raw As String = ""
        Public img As Bitmap
    End Class

    ''' <summary>Bulk data the imager sent in a format not otherwise known.</summary>
    Public Class UnknownBulkEventArg
        Inherits EventArgs

        Public ReadOnly Data As Byte()

        Public Sub New(data As Byte())
            Me.Data = data
        End Sub
    End Class

    ''' <summary>Data the imager decoded, with its code type.</summary>
    Public Class DecodeData
        Inherits EventArgs

        Public Enum CodeTypes
            SignatureCapture
        End Enum

        Public ReadOnly CodeType As CodeTypes
        Public ReadOnly Data As Byte()

        Public Sub New(codeType As CodeTypes, data As Byte())
            Me.CodeType = codeType
            Me.Data = data
        End Sub
    End Class

    ''' <summary>An image captured with a document.</summary>
    Public Class DocCapImageArgs
        Inherits EventArgs

        Public ReadOnly ImgData As Byte()

        Public Sub New(imgData As Byte())
            Me.ImgData = imgData
        End Sub
    End Class

    ''' <summary>
    ''' Sorts the imager's document-capture data: decoded data is passed on as a decode, bulk data
    ''' as the captured image.
    ''' </summary>
    Public Class DocCapMessage
        Public Event DecodeEvent As EventHandler
        Public Event ImageEvent As EventHandler(Of DocCapImageArgs)

        Public Sub ParseMessage(e As EventArgs)
            If TypeOf e Is UnknownBulkEventArg Then
                RaiseEvent ImageEvent(Me, New DocCapImageArgs(CType(e, UnknownBulkEventArg).Data))
            Else
                RaiseEvent DecodeEvent(Me, e)
            End If
        End Sub
    End Class

End Namespace
