''' <summary>An imager attached through CoreScanner: its ID, firmware and date of manufacture.</summary>
Public Class Scanner
    Public SCANNERID As String = ""
    Public SCANNERFIRMWARE As String = ""
    Public SCANNERMNFDATE As String = ""

    Public Sub ClearValues()
        SCANNERID = ""
        SCANNERFIRMWARE = ""
        SCANNERMNFDATE = ""
    End Sub
End Class
