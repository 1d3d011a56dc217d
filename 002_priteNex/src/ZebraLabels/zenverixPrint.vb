Namespace ZebraLabels
    ''' <summary>
    ''' Raw printing through the system's spooler: the text goes to the named printer as it is, with
    ''' no driver rendering, as label printers take ZPL or EPL. The spooler here is CUPS (lp -o raw).
    ''' </summary>
    Public Class zenverixPrint
        Public Function SendStringToPrinter(ByVal szPrinterName As String, ByVal szString As String) As Boolean
            Try
                Dim lp As New Process
                lp.StartInfo = New ProcessStartInfo("lp", "-d """ & szPrinterName & """ -o raw") With {.UseShellExecute = False, .RedirectStandardInput = True}
                lp.Start()
                lp.StandardInput.Write(szString)
                lp.StandardInput.Close()
                lp.WaitForExit()
                Return lp.ExitCode = 0
            Catch ex As Exception
                Return False
            End Try
        End Function
    End Class
End Namespace
