''' <summary>
''' Reads the XML that CoreScanner's commands and events carry: outArgs with a scannerID and an
''' arg-xml part (scanners, attributes, progress).
''' </summary>
Public Class XmlReader

    ''' <summary>
    ''' A plug-and-play event: the scanners it names (each a scanner element) and its status.
    ''' </summary>
    Public Sub ReadXmlString_AttachDetachMulti(ByVal strXml As String, ByRef arScanner() As Scanner, ByRef sStatus As String)
        Dim doc As XElement = XElement.Parse(strXml)
        arScanner = (From s In doc.Descendants("scanner")
                     Select New Scanner With {.SCANNERID = Text(s, "scannerID"), .SCANNERFIRMWARE = Text(s, "firmware"), .SCANNERMNFDATE = Text(s, "mnfdate")}).ToArray()
        sStatus = Text(doc, "status")
    End Sub

    ''' <summary>The value of the first attribute in an attribute reply, or "".</summary>
    Public Function GetAttribXMLValue(ByVal strXml As String) As String
        Return Text(XElement.Parse(strXml), "value")
    End Function

    ''' <summary>
    ''' A command response: its opcode, the scanner it came from (one of arScanners), the number of
    ''' attributes and the ID of the first.
    ''' </summary>
    Public Sub ReadXmlString_RsmAttr(ByVal strXml As String, ByVal arScanners() As Scanner, ByRef scanr As Scanner, ByRef nIndex As Integer, ByRef nAttrCount As Integer, ByRef nOpCode As Integer)
        Dim doc As XElement = XElement.Parse(strXml)
        Dim id As String = Text(doc, "scannerID")
        nOpCode = Val(Text(doc, "opcode"))
        scanr = Nothing
        If arScanners IsNot Nothing Then scanr = arScanners.FirstOrDefault(Function(s) s IsNot Nothing AndAlso s.SCANNERID = id)
        nAttrCount = doc.Descendants("attribute").Count()
        nIndex = If(nAttrCount > 0, CInt(Val(Text(doc.Descendants("attribute").First(), "id"))), -1)
    End Sub

    ''' <summary>A firmware or image progress event: its maximum, progress, status and scanner.</summary>
    Public Sub ReadXmlString_FW(ByVal strXml As String, ByRef nMax As Integer, ByRef nProgress As Integer, ByRef sStatus As String, ByRef scannerID As String)
        Dim doc As XElement = XElement.Parse(strXml)
        nMax = Val(Text(doc, "maxcount"))
        nProgress = Val(Text(doc, "progress"))
        sStatus = Text(doc, "status")
        scannerID = Text(doc, "scannerID")
    End Sub

    Private Shared Function Text(ByVal parent As XElement, ByVal name As String) As String
        Dim e As XElement = parent.Descendants(name).FirstOrDefault()
        Return If(e Is Nothing, "", e.Value)
    End Function
End Class
