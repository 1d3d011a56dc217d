' Stand-in for CoreScanner.CCoreScanner, the Zebra imager SDK's scanner object (a COM server that
' needs Windows and the imager). It has one imager, scanner ID 1, present when the picture of a
' printed address (address.png beside this assembly) is there. Commands come through ExecCommand with
' XML arguments; a capture in image mode raises ImageEvent with the picture's bytes. Events reach the
' thread that opened it (through its SynchronizationContext) after the command has returned.
Imports System.IO
Imports System.Threading
Imports System.Xml.Linq

Namespace CoreScanner

    Public Class CCoreScanner
        ' Opcodes, by what the program sends them for.
        Private Const REGISTER_FOR_EVENTS As Integer = 1001
        Private Const CAPTURE As Integer = 2011
        Private Const SET_PARAMETERS As Integer = 2016
        Private Const SET_IMAGE_MODE As Integer = 3000
        Private Const ATTRIBUTE_GET As Integer = 5001
        Private Const ATTRIBUTE_SET As Integer = 5004
        Private Const STATUS_SUCCESS As Integer = 0
        Private Const STATUS_FAILURE As Integer = 1
        Private Const IMAGE_COMPLETE As Short = 1
        Private Const NOTIFY_IMAGE_MODE As Short = 2
        Private Const FORMAT_PNG As Short = 4
        Private Const SCANNER_ID As String = "1"

        Private ReadOnly picture As String = Path.Combine(Path.GetDirectoryName(New Uri(GetType(CCoreScanner).Assembly.CodeBase).LocalPath), "address.png")
        Private ReadOnly attributes As New Dictionary(Of String, String) From {{"20004", "STANDIN-1"}, {"535", "02Jan24"}}
        Private opened As Boolean
        Private imageMode As Boolean
        Private context As SynchronizationContext

        Public Event ImageEvent(eventType As Short, size As Integer, imageFormat As Short, ByRef sfimageData As Object, ByRef pScannerData As String)
        Public Event VideoEvent(eventType As Short, size As Integer, ByRef sfvideoData As Object, ByRef pScannerData As String)
        Public Event PNPEvent(eventType As Short, ByRef ppnpData As String)
        Public Event ScanRMDEvent(eventType As Short, ByRef prmdData As String)
        Public Event CommandResponseEvent(status As Short, ByRef prspData As String)
        Public Event IOEvent(type As Short, data As Byte)
        Public Event ScannerNotificationEvent(notificationType As Short, ByRef pScannerData As String)
        Public Event BinaryDataEvent(eventType As Short, size As Integer, dataFormat As Short, ByRef sfBinaryData As Object, ByRef pScannerData As String)

        ''' <summary>
        ''' Only the array's presence and the stated length are checked; appHandle and the scanner
        ''' types are ignored. The real CoreScanner Open uses those types to choose which kinds of
        ''' scanner it opens.
        ''' </summary>
        Public Sub Open(appHandle As Integer, sfScannerTypesArray As Short(), lengthOfScannerTypesArray As Short, ByRef status As Integer)
            If lengthOfScannerTypesArray < 1 OrElse sfScannerTypesArray Is Nothing OrElse Not File.Exists(picture) Then
                status = STATUS_FAILURE
                Exit Sub
            End If
            opened = True
            context = SynchronizationContext.Current
            status = STATUS_SUCCESS
        End Sub

        Public Sub Close(appHandle As Integer, ByRef status As Integer)
            opened = False
            imageMode = False
            status = STATUS_SUCCESS
        End Sub

        Public Sub ExecCommand(opcode As Integer, ByRef inXml As String, ByRef outXml As String, ByRef status As Integer)
            outXml = ""
            status = STATUS_FAILURE
            If Not opened Then Exit Sub
            Dim args As XElement
            Try
                args = XElement.Parse(inXml)
            Catch ex As Xml.XmlException
                Exit Sub
            End Try
            If opcode <> REGISTER_FOR_EVENTS AndAlso args.Element("scannerID")?.Value <> SCANNER_ID Then Exit Sub
            Select Case opcode
                ' The event list in inXml is not read, so image and notification events are raised
                ' whether or not they were subscribed. The real CoreScanner sends only the event
                ' types registered with this opcode.
                Case REGISTER_FOR_EVENTS
                Case SET_PARAMETERS, ATTRIBUTE_SET
                    For Each a As XElement In args.Descendants("attribute")
                        attributes(a.Element("id").Value) = a.Element("value").Value
                    Next
                Case ATTRIBUTE_GET
                    Dim list As New XElement("attrib_list")
                    For Each id As String In args.Descendants("attrib_list").First().Value.Split(","c)
                        If attributes.ContainsKey(id.Trim()) Then
                            list.Add(New XElement("attribute", New XElement("id", id.Trim()), New XElement("value", attributes(id.Trim()))))
                        End If
                    Next
                    outXml = New XElement("outArgs", New XElement("scannerID", SCANNER_ID), New XElement("arg-xml", list)).ToString()
                Case SET_IMAGE_MODE
                    imageMode = True
                    Raise(Sub() RaiseEvent ScannerNotificationEvent(NOTIFY_IMAGE_MODE, ScannerXml()))
                Case CAPTURE
                    If Not imageMode Then Exit Sub
                    Dim data As Byte() = File.ReadAllBytes(picture)
                    Raise(Sub() RaiseEvent ImageEvent(IMAGE_COMPLETE, data.Length, FORMAT_PNG, CObj(data), ScannerXml()))
                Case Else
                    Exit Sub
            End Select
            status = STATUS_SUCCESS
        End Sub

        Private Shared Function ScannerXml() As String
            Return New XElement("outArgs", New XElement("scannerID", SCANNER_ID)).ToString()
        End Function

        Private Sub Raise(deliver As Action)
            If context IsNot Nothing Then
                context.Post(Sub(state) deliver(), Nothing)
            Else
                ThreadPool.QueueUserWorkItem(Sub(state) deliver())
            End If
        End Sub
    End Class

End Namespace
