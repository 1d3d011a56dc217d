' Stand-in for Emgu.CV.OCR (Emgu CV's wrapper of the Tesseract OCR library): the text is read by
' Debian's tesseract command (packages tesseract-ocr, tesseract-ocr-eng).
Imports System.Diagnostics
Imports System.Drawing.Imaging
Imports System.IO

Namespace Emgu.CV.OCR

    Public Enum OcrEngineMode
        [Default]
    End Enum

    ''' <summary>The page layout AnalyseLayout gives; the program reads nothing from it.</summary>
    Public Class PageIterator
    End Class

    Public Class Tesseract
        Implements IDisposable

        Private ReadOnly dataPath As String
        Private ReadOnly language As String
        Private picture As Drawing.Bitmap
        Private text As String = ""

        ''' <summary>dataPath is the folder of the language data; when it isn't there, tesseract's own is used.</summary>
        Public Sub New(dataPath As String, language As String, mode As OcrEngineMode)
            Me.dataPath = dataPath
            Me.language = language
        End Sub

        Public Sub SetImage(Of TColor, TDepth)(image As Image(Of TColor, TDepth))
            If picture IsNot Nothing Then picture.Dispose()
            picture = New Drawing.Bitmap(image.Bitmap)
            text = ""
        End Sub

        ''' <summary>Reads the image's text with the tesseract command.</summary>
        Public Sub Recognize()
            If picture Is Nothing Then Throw New InvalidOperationException("No image set")
            Dim file As String = Path.Combine(Path.GetTempPath(), "ocr-" & Guid.NewGuid().ToString("N") & ".png")
            picture.Save(file, ImageFormat.Png)
            Try
                Dim args As String = """" & file & """ stdout -l " & language
                If Directory.Exists(dataPath) Then args &= " --tessdata-dir """ & dataPath & """"
                Dim start As New ProcessStartInfo("tesseract", args) With {
                    .UseShellExecute = False, .RedirectStandardOutput = True, .RedirectStandardError = True}
                Using p As Process = Process.Start(start)
                    Dim errors = p.StandardError.ReadToEndAsync()
                    Dim read As String = p.StandardOutput.ReadToEnd()
                    p.WaitForExit()
                    If p.ExitCode <> 0 Then Throw New InvalidOperationException("tesseract: " & errors.Result)
                    text = read
                End Using
            Finally
                IO.File.Delete(file)
            End Try
        End Sub

        Public Function AnalyseLayout(detectOrientation As Boolean) As PageIterator
            Return New PageIterator
        End Function

        ''' <summary>The text read by Recognize, in lines separated by line feeds.</summary>
        Public Function GetUTF8Text() As String
            Return text
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
            If picture IsNot Nothing Then picture.Dispose()
            picture = Nothing
        End Sub
    End Class

End Namespace
