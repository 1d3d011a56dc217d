' Sends raw label text to a printer by one of three routes: a TCP connection to port 9100, a Win32
' file handle opened on a path beginning with "\\127", or the zenverixPrint helper. exec uses only
' the TCP route and the server and data fields. The file route expects StartWrite or StartWrite1
' first, then Write or WriteBytes, then EndWrite. Write and EndWrite choose their route from the
' server field, not from the path given to StartWrite.
Imports System.IO
Imports Microsoft.Win32.SafeHandles
Imports System.Runtime.InteropServices

Namespace ZebraLabels
 Public Class ZebraPrint
    ''' <summary>
    ''' Handles the non-share route in Write and is replaced by a new instance in EndWrite.
    ''' </summary>
    Dim zenverix As New zenverixPrint
    Const GENERIC_WRITE As Int32 = &H4000_0000
    Const OPEN_EXISTING As Int32 = 3
    Private Structure SECURITY_ATTRIBUTES
        Private nLength As Integer
        Private lpSecurityDescriptor As Integer
        Private bInheritHandle As Integer
    End Structure

    Private Declare Function CreateFile Lib "kernel32" Alias "CreateFileA" (ByVal _
    lpFileName As String, ByVal dwDesiredAccess As Integer, ByVal dwShareMode As _
    Integer, ByRef lpSecurityAttributes As SECURITY_ATTRIBUTES, ByVal _
    dwCreationDisposition As Integer, ByVal dwFlagsAndAttributes As Integer, ByVal _
    hTemplateFile As Integer) As SafeFileHandle

    Private _SafeFileHandle As SafeFileHandle
    Private _fileWriter As StreamWriter
    Private _outFile As FileStream

    Public server, printer As String
    ''' <summary>
    ''' exec encodes this text as ASCII, so any character outside ASCII is sent as "?".
    ''' </summary>
    Public data As String
    Public sfile As Byte()

    Public ws1 As System.Net.Sockets.TcpClient
    Public ws As System.Net.Sockets.NetworkStream


    Public Sub exec()
        Try


            ' The client and stream are kept in fields, so repeated exec calls reuse one
            ' connection instead of opening a new one each time.
            If ws1 Is Nothing Then
                ws1 = New System.Net.Sockets.TcpClient(server, 9100)
            End If
            If ws1.Connected = False Then
                ws1.Connect(server, 9100)
            End If

            If ws Is Nothing Then
                ws = ws1.GetStream
            End If
            ' The write completes before this returns, so a failure reaches the handler below.
            ws.Write(System.Text.ASCIIEncoding.ASCII.GetBytes(data), 0, System.Text.ASCIIEncoding.ASCII.GetBytes(data).Length)

        Catch ex As Exception
            ' Errors are shown to the user and not rethrown, so the caller cannot tell that the
            ' send failed.
            MsgBox("Failed in tcp pool wrote data to the logfile:" & ex.Message)

        End Try

    End Sub

    Public Sub StartWrite(printerPath As String)
        ' Any other path returns at once and leaves the writer fields as they were.
        If printerPath.StartsWith("\\127") = False Then Exit Sub


        Dim attributes As New SECURITY_ATTRIBUTES
        ' With one retry, CreateFile is attempted at most twice before the warning appears.
        Dim retry As Int16 = 0
ReTryInit:
        _SafeFileHandle = CreateFile(printerPath, GENERIC_WRITE, 0, attributes, 2,
  0, 0)
        Try
            ' If CreateFile returned an invalid handle, this constructor throws, which triggers
            ' the retry.
            _outFile = New FileStream(_SafeFileHandle, FileAccess.Write)
            _fileWriter = New StreamWriter(_outFile)
        Catch ex As Exception
            If retry = 0 Then
                retry += 1
                GoTo ReTryInit
            Else
                MessageBox.Show("Can not find printer.", _
                                "Warning", MessageBoxButtons.OK, _
                                MessageBoxIcon.Error, _
                                MessageBoxDefaultButton.Button1)
            End If

        End Try
    End Sub

    ''' <summary>
    ''' Unlike StartWrite, this accepts any path, opens it only if it already exists, and does not
    ''' retry.
    ''' </summary>
    Public Sub StartWrite1(printerPath As String)

        Dim attributes As New SECURITY_ATTRIBUTES

        _SafeFileHandle = CreateFile(printerPath, GENERIC_WRITE, 0, attributes, OPEN_EXISTING,
  0, 0)
        Try
            _outFile = New FileStream(_SafeFileHandle, FileAccess.Write)
            _fileWriter = New StreamWriter(_outFile)
        Catch ex As Exception
            MessageBox.Show("Can not find printer.", _
                            "Warning", MessageBoxButtons.OK, _
                            MessageBoxIcon.Error, _
                            MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    ''' <summary>
    ''' WriteLine adds a line terminator after each line on the share route.
    ''' </summary>
    Public Sub Write(rawLine As String)
        If server.StartsWith("\\127") Then
            If _fileWriter IsNot Nothing Then
                _fileWriter.WriteLine(rawLine)
            End If
        Else

            zenverix.SendStringToPrinter(server, rawLine)
        End If
    End Sub
    ''' <summary>
    ''' Writes only on the file route, whatever server holds, and is silently ignored if no writer
    ''' was opened.
    ''' </summary>
    Public Sub WriteBytes(RawData As Byte())

        If _fileWriter IsNot Nothing Then
            ' This bypasses the StreamWriter buffer, so text from earlier Write calls is
            ' flushed first.
            _fileWriter.Flush()
            _fileWriter.BaseStream.Write(RawData, 0, RawData.Length)
        End If

    End Sub

    Public Sub EndWrite()
        If server.StartsWith("\\127") Then
            If _fileWriter IsNot Nothing Then
                _fileWriter.Flush()
                _fileWriter.Close()
                _outFile.Close()
            End If
            ' The handle is closed even when the writer was never created.
            _SafeFileHandle.Close()
            _SafeFileHandle.Dispose()
        Else
            ' A fresh helper serves the next Write on the non-share route.
            zenverix = New zenverixPrint
        End If
    End Sub

End Class
End Namespace
