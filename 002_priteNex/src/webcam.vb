Imports System.Text
Imports System.IO
Imports AForge.Video.DirectShow
Imports System.Net

Public Class webcam
    Public address As New types.capAddress
    Private videoDevices As AForge.Video.DirectShow.FilterInfoCollection
    Dim stopwatch As Stopwatch
    Dim pic As Drawing.Bitmap
    Dim tess As Emgu.CV.OCR.Tesseract
    Private m_bSuccessOpen As Boolean
    '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    Private imgCapturedImage As Image 'Image Mode captured output image
    Private m_arScanners() As Scanner
    Private m_xml As XmlReader
    Private m_bIgnoreIndexChange As Boolean
    Private m_nNumberOfTypes As Short
    Private m_arScannerTypes() As Short
    Private m_arSelectedTypes() As Boolean
    Private m_nTotalScanners As Integer
    Private Shared m_arParamsList() As UShort
    Private Shared m_arViewFindParamsList() As UShort
    Private m_nRsmAttributeCount As Integer
    Private m_nResultLineCount As Long
    Private m_nArTotalScannersInType() As Integer
    Private m_docCapMsg As New types.DocCapMessage
    '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    Private m_wavFile() As Byte
    Dim VideoCaptureSource As VideoCaptureDevice

    Public Sub New()
        InitializeComponent()
        AddHandler Load, AddressOf webcam_Load
    End Sub

    ' The camera is listed, or the imager opened with its events wired; the watcher looks for the
    ' text OnImageEvent writes (addresscaptured.txt, in the current folder).
    Private Sub webcam_Load(ByVal sender As Object, ByVal e As EventArgs)
        fsw.Path = My.Computer.FileSystem.CurrentDirectory
        If My.Settings.useCam Then
            videoDevices = New AForge.Video.DirectShow.FilterInfoCollection(FilterCategory.VideoInputDevice)
            If videoDevices.Count = 0 Then cbowebcam.Items.Add("No Video Devices")
        Else
            m_arScanners = New Scanner(254) {}
            m_arSelectedTypes = New Boolean(9) {}
            m_arScannerTypes = New Short(9) {}
            m_nArTotalScannersInType = New Integer(5) {}
            m_xml = New XmlReader
            performGetScanner()
        End If
    End Sub

    Public Sub startcapturing()
        Try
            If cbowebcam.SelectedItem <> "No Video Devices" Then
                If VideoSourcePlayer1.IsRunning Then
                    VideoSourcePlayer1.SignalToStop()
                    VideoSourcePlayer1.WaitForStop()
                End If
                VideoCaptureSource = New VideoCaptureDevice(videoDevices(cbowebcam.SelectedIndex).MonikerString)
                VideoSourcePlayer1.VideoSource = VideoCaptureSource
                VideoSourcePlayer1.Start()
                Dim bframe As Image
                bframe = VideoSourcePlayer1.GetCurrentVideoFrame
                Do While bframe Is Nothing
                    bframe = VideoSourcePlayer1.GetCurrentVideoFrame
                    Application.DoEvents()
                Loop
                bframe = Sharpen(bframe, 5)
                imgtodispl = bframe.Clone
                pbxImageVideo.Image = imgtodispl
                StopCameras()
                address.img = CType(pbxImageVideo.Image, Bitmap)
            End If
        Catch ex As Exception
            Debug.WriteLine(ex.Message)
        End Try
    End Sub

    Private Sub StartCameras()
        stopwatch = Nothing
        timer.Start()
    End Sub

    ''' stop camera
    Private Sub StopCameras()
        Try
            VideoCaptureSource.Stop()
        Catch ex As Exception

        End Try
    End Sub
    Private Sub timer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles timer.Tick
    End Sub
    Private Sub webcam_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs) Handles MyBase.FormClosing
        StopCameras()
    End Sub

    Private Sub OnScannerNotification(ByVal notificationType As Short, ByRef pScannerData As String)
        Try
            Select Case notificationType
                Case 2
                    UpdateResults("Scanner Notification : Image Mode")
                Case 3
                    UpdateResults("Scanner Notification : Video Mode")
                Case 1
                    UpdateResults("Scanner Notification : Barcode Mode")
                Case 13
                    UpdateResults("Scanner Notification : Device Enabled")
                Case 14
                    UpdateResults("Scanner Notification : Device Disabled")
            End Select
            UpdateOutXml(pScannerData)
        Catch ex As Exception
        End Try
    End Sub
    Private Sub OnPNPEvent(ByVal eventType As Short, ByRef ppnpData As String)
        Dim scnTmp() As Scanner
        Try
            UpdateOutXml(ppnpData)
            Dim strScannerID As String = String.Empty
            m_xml.ReadXmlString_AttachDetachMulti(ppnpData, scnTmp, strScannerID)
            For Each scnr As Scanner In scnTmp
                If (scnr Is Nothing) Then
                    Continue For
                End If
                If ((0 = eventType) AndAlso strScannerID.Equals("1")) OrElse ((1 = eventType) AndAlso (strScannerID.Equals("0"))) Then
                    Dim bFound As Integer = 0
                    If (0 = m_nTotalScanners) Then
                        bFound = 1
                    End If
                    For j As Integer = 0 To m_nTotalScanners - 1
                        bFound = 1
                        Dim scn As Scanner = CType(m_arScanners.GetValue(j), Scanner)
                        If (scn.SCANNERID = scnr.SCANNERID) Then
                            bFound = 2
                            If ((0 = eventType)) Then
                                ' Case already taken care of while looking for match in scanner array
                            ElseIf ((1 = eventType)) Then
                                UpdateResults("Scanner Detached Event fired")
                                scn.ClearValues()
                                If (j < (m_nTotalScanners - 1)) Then
                                    For k As Integer = j To (m_nTotalScanners - 1)
                                        If (k = (m_nTotalScanners - 1)) Then
                                            m_arScanners.SetValue(scn, k)
                                        Else
                                            Dim scn_temp As Scanner = CType(m_arScanners.GetValue(k + 1), Scanner)
                                            m_arScanners.SetValue(scn_temp, k)
                                        End If
                                    Next
                                Else
                                    m_arScanners.SetValue(scn, j)
                                End If
                                m_nTotalScanners -= 1
                            End If
                            Exit For
                        End If
                    Next
                    If (1 = bFound) Then
                        UpdateResults("Scanner Attached Event fired")
                        FillDeviceProperties(scnr)
                        m_arScanners.SetValue(scnr, m_nTotalScanners)
                        m_nTotalScanners += 1
                    End If
                End If
            Next
        Catch ex As Exception
        End Try
    End Sub
    Private Sub FillDeviceProperties(ByVal scnTmp As Scanner)
        Dim sInXml As String
        Dim sOutXml As String = ""
        Dim nStatus As Integer = 1
        sInXml = "<inArgs><scannerID>" & scnTmp.SCANNERID & "</scannerID><cmdArgs><arg-xml><attrib_list>20004</attrib_list></arg-xml></cmdArgs></inArgs>"
        Me.ExecCmd(5001, sInXml, sOutXml, nStatus)
        If (0 = nStatus) Then
            scnTmp.SCANNERFIRMWARE = m_xml.GetAttribXMLValue(sOutXml)
        End If
        sInXml = "<inArgs><scannerID>" & scnTmp.SCANNERID & "</scannerID><cmdArgs><arg-xml><attrib_list>535</attrib_list></arg-xml></cmdArgs></inArgs>"
        Me.ExecCmd(5001, sInXml, sOutXml, nStatus)
        If (0 = nStatus) Then
            scnTmp.SCANNERMNFDATE = m_xml.GetAttribXMLValue(sOutXml)
        End If
    End Sub
    Private Sub FillRsmList_Attributes(ByVal scanr As Scanner)

        If (scanr Is Nothing) Then Exit Sub
        For i As Integer = 0 To 999
        Next

    End Sub

    Private Sub FillRsmList_Attribute(ByVal scanr As Scanner, ByVal nIndex As Integer)
        If (scanr Is Nothing) Then Exit Sub
        If (nIndex < 1000) Then
        End If
    End Sub
    Private Sub FillRsmList_Numbers(ByVal nAttrCount As Integer, ByVal scanr As Scanner)
        If (scanr Is Nothing) Then Exit Sub
        m_nRsmAttributeCount = nAttrCount
        For counter As Integer = 0 To nAttrCount - 1
        Next
    End Sub
    Private Sub OnCommandResponseEvent(ByVal status As Short, ByRef prspData As String)
        Try
            UpdateResults("CommandResponse Event fired")
            UpdateOutXml(prspData)
            Dim commandOpcode As Integer = -1
            Dim nAttrCount As Integer = 0
            Dim scnr As Scanner = Nothing
            Dim nIndex As Integer = -1
            m_xml.ReadXmlString_RsmAttr(prspData, m_arScanners, scnr, nIndex, nAttrCount, commandOpcode)
            Select Case commandOpcode
                Case 5000
                    FillRsmList_Numbers(nAttrCount, scnr)
                    UpdateResults("RSM_ATTR_GETALL Event")
                Case 5001
                    FillRsmList_Attributes(scnr)
                    UpdateResults("RSM_ATTR_GET Event")
                Case 5002
                    FillRsmList_Attribute(scnr, nIndex)
                    UpdateResults("RSM_ATTR_GETNEXT Event")
            End Select
        Catch ex As Exception
        End Try
    End Sub
    Private Sub OnScanRMDEvent(ByVal eventType As Short, ByRef prmdData As String)
        Try
            Dim nMaxFWDownloadTime As Integer = 0
            Dim nProgress As Integer = 0
            Dim nStatus As Integer = 0
            Dim sStatus As String = String.Empty
            Dim scannerId As String = String.Empty
            UpdateOutXml(prmdData)

            Select Case eventType
                Case 11
                    ' Firmware update session started
                    m_xml.ReadXmlString_FW(prmdData, nMaxFWDownloadTime, nProgress, sStatus, scannerId)
                    If (Me.GetSelectedScannerID.Equals(scannerId)) Then
                        UpdateResults("ScanRMD Event fired - SCANNER_UF_SESS_START Max = " + nMaxFWDownloadTime.ToString())
                    End If
                Case 12
                    ' Firmware download started
                    m_xml.ReadXmlString_FW(prmdData, nMaxFWDownloadTime, nProgress, sStatus, scannerId)
                    If (Me.GetSelectedScannerID.Equals(scannerId)) Then
                        UpdateResults("ScanRMD Event fired - SCANNER_UF_DL_START")
                    End If
                Case 13
                    ' Firmware download in progress. 
                    ' To get % progress, nProgress/nMaxFWDownloadTime * 100
                    m_xml.ReadXmlString_FW(prmdData, nMaxFWDownloadTime, nProgress, sStatus, scannerId)
                    If (Me.GetSelectedScannerID.Equals(scannerId)) Then
                    End If
                Case 14
                    ' Firmware download completed.
                    m_xml.ReadXmlString_FW(prmdData, nStatus, nProgress, sStatus, scannerId)
                    If (Me.GetSelectedScannerID.Equals(scannerId)) Then
                        UpdateResults("ScanRMD Event fired - SCANNER_UF_DL_END")
                    End If
                Case 15
                    ' Firmware update session completed.
                    m_xml.ReadXmlString_FW(prmdData, nStatus, nProgress, sStatus, scannerId)
                    If (Me.GetSelectedScannerID.Equals(scannerId)) Then
                        UpdateResults("ScanRMD Event fired - SCANNER_UF_SESS_END")
                    End If
                Case 16
                    ' Firmware update status.
                    m_xml.ReadXmlString_FW(prmdData, nStatus, nProgress, sStatus, scannerId)
                    UpdateResults(Convert.ToString("ScanRMD Event fired - SCANNER_UF_STATUS ") & sStatus)
            End Select

        Catch ex As Exception
            Dim w As String = ex.Message
        End Try
    End Sub

    Private Sub OnIOEvent(ByVal type As Short, ByVal data As Byte)
        Try
            UpdateResults("IO Event fired")
        Catch ex As Exception
        End Try
    End Sub
    Private Sub On_BinaryDataEvent(ByVal eventType As Short, ByVal size As Integer, ByVal dataFormat As Short, ByRef sfBinaryData As Object, ByRef pScannerData As String)
        Dim imgbin As Array = sfBinaryData
        Dim asize As Long = imgbin.LongLength
        Dim bytedata As Byte() = New Byte(asize - 1) {}
        imgbin.CopyTo(bytedata, 0)
        If dataFormat = 181 Then
            m_docCapMsg.ParseMessage(New types.UnknownBulkEventArg(bytedata))
        ElseIf dataFormat = 105 Then
            m_docCapMsg.ParseMessage(New types.DecodeData(types.DecodeData.CodeTypes.SignatureCapture, bytedata))
        End If

    End Sub
    Private Sub OnDocCapDecode(ByVal sender As Object, ByVal e As EventArgs)
        Dim dc As types.DecodeData = TryCast(e, types.DecodeData)
    End Sub
    Private Sub OnDocCapImage(ByVal sender As Object, ByVal e As types.DocCapImageArgs)
        Try
            Dim strmdc As New MemoryStream(e.ImgData)
            Dim imgDc As New Bitmap(strmdc)
            strmdc.Dispose()
        Catch ex As Exception
            Throw New Exception("Unable to convert raw bytes to bitmap")
        End Try
    End Sub

    Private Structure pcount
        Public name As String
        Public count As Integer
    End Structure

    Private Function ColorsMatch(ByVal background As Color, ByVal temp As Color) As Boolean
        Dim tolerance As Integer = 50
        Dim x, y, z As Integer
        Dim X2, Y2, Z2 As Integer
        x = temp.R
        y = temp.G
        z = temp.B
        X2 = background.R
        Y2 = background.G
        Z2 = background.B

        If ((((Math.Abs(x - X2) < tolerance) AndAlso (Math.Abs(y - Y2) < tolerance)) AndAlso (Math.Abs(z - Z2) < tolerance))) Then
            Return True
        Else
            Return False
        End If
    End Function

    Public Function croptotopleft(ByVal img As Image) As Image
        Dim pos As Integer
        Dim bytes As Byte()
        Dim chars As Char()
        Dim uni As New System.Text.UnicodeEncoding
        Dim cpfile As New System.IO.MemoryStream
        img.Save(Application.StartupPath & "\testimage.png")
        Dim nimg As Bitmap = New Bitmap(img.Width + 1, img.Height + 1)
        Dim count As Integer = 0
        Dim back As Color = CType(img, Bitmap).GetPixel(1, 1)
        Dim Strucpcount() As pcount


        For lcv1 As Integer = 0 To img.Height - 1
            For lcv2 As Integer = 0 To img.Width - 1
                Dim ctemp As Color = CType(img, Bitmap).GetPixel(lcv2, lcv1)
                If ColorsMatch(back, ctemp) Then
                    Dim ctx As New Color

                    ctx = Color.Transparent
                    nimg.SetPixel(lcv2, lcv1, ctx)
                Else
                    nimg.SetPixel(lcv2, lcv1, ctemp)
                End If
            Next
        Next
        nimg.Save(Application.StartupPath & "\antialias.png")
        Return nimg
    End Function

    Private imgtodispl As Bitmap
    Dim msgtodisplay As String

    Public Sub capfromvideo(ByVal sender As Object, ByVal e As AForge.Video.NewFrameEventArgs)
        pbxImageVideo.Image = e.Frame
        Dim sframe As Image = CType(pbxImageVideo.Image.Clone, Image)
        sframe = Sharpen(sframe, 5)
        imgtodispl = sframe.Clone
        tesdecode(pbxImageVideo.Image)
    End Sub

    Public Sub tesdecode(ByVal img As Object)
        Try
            tess = New Emgu.CV.OCR.Tesseract(Application.StartupPath & "\tessdata", "eng", Emgu.CV.OCR.OcrEngineMode.Default)
            Dim bitmp As Bitmap = imgtodispl
            Dim image1 As New Emgu.CV.Image(Of Emgu.CV.Structure.Bgr, Byte)(bitmp)
            tess.SetImage(image1)
            tess.Recognize()
            Dim layout As Emgu.CV.OCR.PageIterator = tess.AnalyseLayout(False)
            image1.Dispose()
            Dim streader As String = tess.GetUTF8Text
            If streader.Trim = "" Then streader = "FAILED" & vbNewLine & "FAILED" & vbNewLine & "FAILED" & vbNewLine & "FAILED"
            Try
                TextBox1.Text = streader
            Catch ex As Exception
                Debug.WriteLine(ex.Message)
                address.raw = "FAILED"
                tess.Dispose()
                Exit Sub
            End Try

            If address.sname <> "" Then
                tess.Dispose()
                Exit Sub
            End If
            address.sname = ""
            address.address = ""
            address.city = ""
            address.state = ""
            address.zip = ""
            address.img = CType(pbxImageVideo.Image, Bitmap)
            Try
                Try
                    Dim addstring As String() = TextBox1.Text.Split({vbCrLf, vbLf}, StringSplitOptions.None)
                    Dim sub1 As Short = 0
                    If addstring.Length > 2 Then
                        If addstring(0).Contains("""") Then
                            sub1 = 2
                        Else
                            If addstring(0).Contains("||") Or addstring(0).Contains("\\") Or addstring(0).Contains("//") Then sub1 = 1
                        End If
                        address.sname = addstring(sub1)
                        address.address = addstring(sub1 + 1)
                        If addstring(sub1 + 2).Contains(",") Then
                            Try
                                address.city = addstring(sub1 + 2).Substring(0, addstring(sub1 + 2).IndexOf(","))
                                address.state = addstring(sub1 + 2).Substring(addstring(sub1 + 2).IndexOf(",") + 1)
                                address.zip = address.state.Trim.Split(" ").GetValue(1).ToString.PadRight(5, " ").Substring(0, 5)
                                address.state = address.state.Trim.Split(" ").GetValue(0)
                            Catch ex As Exception
                            End Try
                        Else
                            Try
                                address.city = addstring(sub1 + 2)
                                address.city = address.city.Split(" ").GetValue(0)
                                address.state = addstring(sub1 + 2).Substring(addstring(sub1 + 2).IndexOf(" ") + 1)
                                address.zip = address.state.Trim.Split(" ").GetValue(1).ToString.PadRight(5, " ").Substring(0, 5)
                                address.state = address.state.Trim.Split(" ").GetValue(0)
                            Catch ex As Exception
                            End Try

                        End If
                        TextBox1.Text = address.sname & vbNewLine & address.address & vbNewLine & address.city & "," & address.state & " " & address.zip
                    End If
                Catch ex As Exception
                    TextBox1.Text = address.sname & vbNewLine & address.address & vbNewLine & address.city & "," & address.state & " " & address.zip & vbNewLine & "Captured from :" & TextBox1.Text
                End Try
                address.raw = TextBox1.Text

            Catch ex As Exception

            End Try
            tess.Dispose()
        Catch ex As Exception

        End Try
    End Sub

    Public Sub setscannertoimageonly()
        Dim outXml As String = ""
        Dim status As Integer = 1
        Dim sinxml As String = "<inArgs>" & "<scannerID>" & 1 & "</scannerID>" & "<cmdArgs>" & "<arg-string>XUA-45001-9</arg-string>" & "<arg-bool>FALSE</arg-bool>" & "<arg-bool>TRUE</arg-bool>" & "</cmdArgs>" & "</inArgs>"
        Try
            ExecCmd(6200, sinxml, outXml, status)
            DisplayResult(status, "SET IMAGE MODE")
        Catch ex As Exception

        End Try
        Try
            sinxml = "<inArgs>" & "<scannerID>" & 1 & "</scannerID>" & "<cmdArgs>" & "<arg-xml>" & "<attrib_list>"
            sinxml = sinxml & "<attribute>" & "<id>" & 161 & "</id>" & "<datatype>F</datatype>" & "<value>True</value>" & "</attribute>"
            sinxml = sinxml & "<attribute>" & "<id>" & 160 & "</id>" & "<datatype>F</datatype>" & "<value>True</value>" & "</attribute>"
            sinxml = sinxml & "</attrib_list>" & "</arg-xml>" & "</cmdArgs>" & "</inArgs>"
            ExecCmd(5004, sinxml, outXml, status)
            DisplayResult(status, "SET OCR ON")

        Catch ex As Exception

        End Try
    End Sub
    Public Sub upres(ByVal strOut As String)
        Try
            txtstatus.Text = strOut & Convert.ToString("        ") & vbNewLine & Me.txtstatus.Text
        Catch ex As Exception
            Debug.Write(strOut)
        End Try

    End Sub
    Public Event setresult(ByVal val As String)
    Private Sub OnImageEvent(ByVal eventType As Short, ByVal size As Integer, ByVal imageFormat As Short, ByRef sfimageData As Object, ByRef pScannerData As String)
        Try
            If (eventType = 1) Then
                Dim imgArr As Array = sfimageData
                Dim asize As Long = imgArr.LongLength
                Dim bytedata As Byte() = New Byte(asize - 1) {}
                imgArr.CopyTo(bytedata, 0)
                Dim strm As New MemoryStream
                strm.Write(bytedata, 0, bytedata.Length)
                Dim img As Image = Image.FromStream(strm)
                img = Sharpen(img, 5)
                Me.imgCapturedImage = img
                Me.pbxImageVideo.Image = img
                UpdateResults("Image Event fired")
                UpdateOutXml(pScannerData)
                updateimage(img)
                Try
                    tess = New Emgu.CV.OCR.Tesseract(Application.StartupPath & "\tessdata", "eng", Emgu.CV.OCR.OcrEngineMode.Default)
                    Dim bitmp As Bitmap = imgtodispl
                    Dim image1 As New Emgu.CV.Image(Of Emgu.CV.Structure.Bgr, Byte)(bitmp)
                    tess.SetImage(image1)
                    tess.Recognize()
                    image1.Dispose()
                    Dim streader As String = tess.GetUTF8Text
                    If streader.Trim = "" Then streader = "FAILED" & vbNewLine & "FAILED" & vbNewLine & "FAILED" & vbNewLine & "FAILED"
                    My.Computer.FileSystem.WriteAllText("addresscaptured.txt", streader, False)
                    tess.Dispose()
                Catch ex As Exception
                    MsgBox("Error initializing tessdata:" & vbNewLine & ex.Message)
                End Try
                SetImageType(img)
            Else
                Dim progress As Integer = 0
                Dim maxProgress As Integer = 0
                Dim temp As String = String.Empty
                Dim scannerId As String = String.Empty
                m_xml.ReadXmlString_FW(pScannerData, progress, maxProgress, temp, scannerId)
                UpdateResults("Image Event fired - Progress " + progress.ToString + ":" + maxProgress.ToString)
                UpdateOutXml(pScannerData)
            End If
        Catch ex As Exception
            Debug.Print(ex.Message)
            address.raw = "FAILED"
        End Try
    End Sub
    Private Sub SetImageType(ByVal img As Image)
    End Sub
    Private Sub OnVideoEvent(ByVal eventType As Short, ByVal size As Integer, ByRef sfvideoData As Object, ByRef pScannerData As String)
        Try
            Dim imgArr As Array = sfvideoData
            Dim asize As Long = imgArr.LongLength
            Dim bytedata() As Byte = New Byte(size - 1) {}
            imgArr.CopyTo(bytedata, 0)
            Dim strm As New MemoryStream
            strm.Write(bytedata, 0, bytedata.Length)
            Dim img As Image = Image.FromStream(strm)
            pbxImageVideo.Image = img
            UpdateOutXml(pScannerData)
        Catch ex As Exception
        End Try
    End Sub

    Public m_pCoreScanner As CoreScanner.CCoreScanner

    Private Sub performGetScanner()
        FilterScannerList()

        MakeConnectCtrl()
        registerForEvents()

    End Sub
    Private Function IsMotoConnected()
        Return m_bSuccessOpen
    End Function
    Private Function GetRegUnregIDs(ByVal nEvents As Integer) As String

        Dim sRetStr As String = ""
        nEvents = 6
        sRetStr = (1).ToString
        sRetStr = sRetStr & "," & (2).ToString
        sRetStr = sRetStr & "," & (4).ToString
        sRetStr = sRetStr & "," & (8).ToString
        sRetStr = sRetStr & "," & (16).ToString
        sRetStr = sRetStr & "," & (32).ToString
        Return sRetStr
    End Function
    Private Sub registerForEvents()
        If IsMotoConnected() Then
            Dim nEvents As Integer = 6
            Dim sEvents As String = GetRegUnregIDs(nEvents)
            Dim sInXml As String = Convert.ToString("<inArgs><cmdArgs><arg-int>" & nEvents & "</arg-int><arg-int>") & sEvents & "</arg-int></cmdArgs></inArgs>"
            Dim sOutXml As String = ""
            Dim nStatus As Integer = 1
            ExecCmd(1001, sInXml, sOutXml, nStatus)
            Me.DisplayResult(nStatus, "REGISTER_FOR_EVENTS")
        End If
    End Sub
    Private Sub ExecCmd(ByVal opCode As Integer, ByRef inXml As String, ByRef outXml As String, ByRef status As Integer)
        outXml = ""
        status = 1

        If Me.m_bSuccessOpen = True Then
            Try
                m_pCoreScanner.ExecCommand(opCode, inXml, outXml, status)
            Catch ex As Exception
                Me.DisplayResult(status, "EXEC_COMMAND")
                Me.UpdateResults("..." + ex.Message.ToString)
            End Try
        End If

    End Sub
#Region "private methods"

    Private Sub UpdateOutXml(ByVal strOut As String)
        Debug.Print(strOut)
    End Sub

    Private Sub InitScannersCount()
        For j As Integer = 0 To 5
            m_nArTotalScannersInType(j) = 0
        Next j
    End Sub

    Private Sub FilterScannerList()


        For k As Integer = 0 To 9
            m_arSelectedTypes(k) = False
        Next k

        m_arSelectedTypes(0) = True
        m_arSelectedTypes(1) = True

    End Sub

    ' copies from selected list into a array
    Private Sub GetSelectedScannerTypes()
        m_nNumberOfTypes = 0
        Dim nIndex As Integer = 0
        For i As Integer = 0 To 9
            If m_arSelectedTypes(i) Then
                m_nNumberOfTypes += 1
                Select Case (i + 1)
                    Case 1
                        nIndex += 1
                        m_arScannerTypes(nIndex) = 1
                        Exit Sub
                    Case 2
                        nIndex += 1
                        m_arScannerTypes(nIndex) = 2
                    Case 3
                        nIndex += 1
                        m_arScannerTypes(nIndex) = 3
                    Case 7
                        nIndex += 1
                        m_arScannerTypes(nIndex) = 7
                    Case 4
                        nIndex += 1
                        m_arScannerTypes(nIndex) = 4
                    Case 5
                        nIndex += 1
                        m_arScannerTypes(nIndex) = 5
                    Case 6
                        nIndex += 1
                        m_arScannerTypes(nIndex) = 6
                    Case 8
                        nIndex += 1
                        m_arScannerTypes(nIndex) = 8
                End Select
            End If
        Next i
    End Sub
#End Region
    Private Sub testconnect()
        Dim ds As Short
        Dim ms As Integer
        Dim intar(1) As Short
        intar(0) = 1
        ds = 1
        Dim ccscan As New CoreScanner.CCoreScanner
        ccscan.Open(0, intar, ds, ms)
        Debug.Print(ms)
    End Sub

    Private Sub Disconnect()
        If Me.m_bSuccessOpen Then
            Dim nAppHandle As Integer = 0
            Dim nStatus As Integer = 1
            Try
                Me.m_pCoreScanner.Close(nAppHandle, nStatus)
                Me.DisplayResult(nStatus, "CLOSE")
                If nStatus = 0 Then
                    m_bSuccessOpen = False
                    m_nTotalScanners = 0
                    InitScannersCount()
                End If
            Catch ex As Exception
                MessageBox.Show("CLOSE Error - " + ex.Message, "Scanner Multi-Interface Test Utility", MessageBoxButtons.OK, MessageBoxIcon.[Error])
            End Try
        End If
    End Sub

    Private Sub MakeConnectCtrl()
        Connect()
    End Sub

    ' Opens the imager for the selected scanner types and wires its events.
    Private Sub Connect()
        If m_bSuccessOpen Then Exit Sub
        Dim nStatus As Integer = 1
        GetSelectedScannerTypes()
        Try
            m_pCoreScanner = New CoreScanner.CCoreScanner
            m_pCoreScanner.Open(0, m_arScannerTypes, m_nNumberOfTypes, nStatus)
        Catch ex As Exception
            UpdateResults("OPEN Error - " + ex.Message)
        End Try
        DisplayResult(nStatus, "OPEN")
        If nStatus <> 0 Then Exit Sub
        m_bSuccessOpen = True
        AddHandler m_pCoreScanner.ImageEvent, AddressOf OnImageEvent
        AddHandler m_pCoreScanner.VideoEvent, AddressOf OnVideoEvent
        AddHandler m_pCoreScanner.PNPEvent, AddressOf OnPNPEvent
        AddHandler m_pCoreScanner.ScanRMDEvent, AddressOf OnScanRMDEvent
        AddHandler m_pCoreScanner.CommandResponseEvent, AddressOf OnCommandResponseEvent
        AddHandler m_pCoreScanner.IOEvent, AddressOf OnIOEvent
        AddHandler m_pCoreScanner.ScannerNotificationEvent, AddressOf OnScannerNotification
        AddHandler m_pCoreScanner.BinaryDataEvent, AddressOf On_BinaryDataEvent
        AddHandler m_docCapMsg.DecodeEvent, AddressOf OnDocCapDecode
        AddHandler m_docCapMsg.ImageEvent, AddressOf OnDocCapImage
    End Sub

    ' Used to test KBE configuration retrieval
    Public Sub GetLanguageConfigInfo()
        Dim outXml As String = String.Empty
        Dim inXml As String = "<inArgs></inArgs>"
        Dim nStatus As Integer = 1
        Try
            Call m_pCoreScanner.ExecCommand(6302, inXml, outXml, nStatus)
            Dim xmlDoc As New System.Xml.XmlDocument
            xmlDoc.LoadXml(outXml)
            Dim keyenumstate As String = xmlDoc.DocumentElement.GetElementsByTagName("KeyEnumState").Item(0).InnerText
            Dim keyenumlocale As String = xmlDoc.DocumentElement.GetElementsByTagName("KeyEnumLocale").Item(0).InnerText
        Catch ex As Exception

        End Try
        DisplayResult(nStatus, "KEYBOARD_EMULATOR_GET_CONFIG")
    End Sub

    ' displays output for todos in screen
    Private Sub DisplayResult(ByVal status As Integer)
        Select Case (status)
            Case 0
                UpdateResults("Command success.")
                Exit Select
            Case 10
                UpdateResults("Command failed. Device is locked by another application.")
                Exit Select
            Case Else
                UpdateResults("Command failed. Error:" + status.ToString())
                Exit Select
        End Select
    End Sub

    ' displays output for todos in screen
    Private Sub DisplayResult(ByVal status As Integer, ByVal strCmd As String)
        Select Case (status)
            Case 0
                UpdateResults(strCmd + Convert.ToString(" - Command success."))
                Exit Select
            Case 10
                UpdateResults(strCmd + Convert.ToString(" - Command failed. Device is locked by another application."))
                Exit Select
            Case Else
                UpdateResults(strCmd + Convert.ToString(" - Command failed. Error:") + status.ToString())
                Exit Select
        End Select
    End Sub

    Private Sub updateimage(ByVal img As Bitmap)
        imgtodispl = img
        Dim updimg As New pushimg(AddressOf upimg)
        Me.pbxImageVideo.Invoke(updimg, img)
    End Sub
    Private Delegate Sub pushimg(ByVal img As Bitmap)

    Private Delegate Sub pushtext(ByVal msg As String)

    Private Sub UpdateResults(ByVal strOut As String)
        Try
            msgtodisplay = strOut
            Dim updat As New pushtext(AddressOf upres)
            Me.pbxImageVideo.Invoke(updat, strOut)
        Catch ex As Exception

        End Try

    End Sub

    Private Sub upimg(ByVal img As Bitmap)

    End Sub

    Private Sub startButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles startButton.Click
        getimagefrombox()
    End Sub
    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Timer1.Tick
        Try

        Catch ex As Exception
        End Try
    End Sub
    Private Function IsScannerSelected() As Boolean
        ' for sample only
        Return True
    End Function


    Private Function IsMotoConnectedWithScanners() As Boolean
        Return (Me.m_bSuccessOpen AndAlso (0 < m_nTotalScanners) AndAlso IsScannerSelected())

    End Function
    Private Function GetSelectedScannerID() As String
        ' for sample only
        Return "1"
    End Function
    Private Function GetScannerIDXml() As String
        Dim tmp As String = ""

        tmp = "<inArgs>" & "<scannerID>" & "1" & "</scannerID>" & "</inArgs>"

        Return tmp
    End Function
    Private Function GetOnlyScannerIDXml() As String
        Dim tmp As String = ""

        tmp = "" & "<scannerID>" & "1" & "</scannerID>" & ""

        Return tmp
    End Function

    Public Sub getimagefrombox()
        If My.Settings.useCam = False Then
            Dim outXml As String = ""
            Dim status As Integer = 1
            Dim sInXml As String = "<inArgs>" & GetOnlyScannerIDXml() & "<cmdArgs>" & "<arg-xml>" & "<attrib_list>" & "<attribute>" & "<id>" & 304UI & "</id>" & "<datatype>B</datatype>" & "<value>" & 4UI & "</value>" & "</attribute>" & "</attrib_list>" & "</arg-xml>" & "</cmdArgs>" & "</inArgs>"
            ExecCmd(2016, sInXml, outXml, status)
            If 0 <> status Then
                address.raw = "FAILED"
            End If
            DisplayResult(status, "SET_PARAMETERS")

            sInXml = GetScannerIDXml()
            ExecCmd(3000, sInXml, outXml, status)
            If 0 <> status Then
                address.raw = "FAILED"
            End If
            DisplayResult(status, "SET_IMAGE_MODE")

            ExecCmd(2011, sInXml, outXml, status)
            If 0 <> status Then
                address.raw = "FAILED"
            End If
        Else
            videoDevices = New AForge.Video.DirectShow.FilterInfoCollection(FilterCategory.VideoInputDevice)
            If videoDevices.Count = 0 Then
                cbowebcam.Items.Add("No Webcam Device Detected")
                address.raw = "FAILED"
                Exit Sub
            End If
            For Each device As FilterInfo In videoDevices
                cbowebcam.Items.Add(device.Name)
            Next
            cbowebcam.SelectedIndex = 0
            startButton.Hide()
            startcapturing()
            StopCameras()
            ' A capture that failed leaves no picture.
            address.raw = IIf(address.img Is Nothing, "FAILED", "Done")
        End If
    End Sub

    Public Shared Function Sharpen(ByVal image As Image, ByVal strength As Double) As Bitmap
        Using bmp As Bitmap = TryCast(image, Bitmap)
            If bmp IsNot Nothing Then
                'make a copy of the bitmap
                Dim temp As Bitmap = TryCast(bmp.Clone(), Bitmap)

                Dim w As Integer = image.Width, h As Integer = image.Height
                Dim OGFilter As Double(,) = New Double(,) {{-1, -1, -1, -1, -1}, {-1, 2, 2, 2, -1}, {-1, 2, 16, 2, -1}, {-1, 2, 2, 2, -1}, {-1, -1, -1, -1, -1}}

                Dim factor As Double = 1.0 - strength
                Dim bias As Double = strength / 16

                Dim c As Color(,) = New Color(image.Width - 1, image.Height - 1) {}

                ' GDI locks
                If temp IsNot Nothing Then
                    Dim bmData = temp.LockBits(New Rectangle(0, 0, w, h), Imaging.ImageLockMode.ReadWrite, Imaging.PixelFormat.Format24bppRgb)
                    ' GDI+ still lies to us - the return format is BGR, NOT RGB.
                    Dim byteData As Integer = bmData.Stride * h
                    Dim p As Byte() = New Byte(byteData - 1) {}
                    Runtime.InteropServices.Marshal.Copy(bmData.Scan0, p, 0, byteData)
                    Dim index As Integer
                    Dim lcvx, lcvy As Integer, i, j As Integer
                    Dim RGB0, RGB1, RGB2 As Double
                    Dim x, y As Integer

                    For lcvx = 2 To w - 2 - 1
                        For lcvy = 2 To h - 2 - 1
                            RGB0 = 0.0
                            RGB1 = 0.0
                            RGB2 = 0.0
                            For i = 0 To 4
                                For j = 0 To 4
                                    x = ((lcvx - 2 + i + w) Mod w)
                                    y = ((lcvy - 2 + j + h) Mod h)
                                    index = y * bmData.Stride + 3 * x
                                    RGB0 += CDbl(p(index + 2)) * OGFilter(i, j)
                                    RGB1 += CDbl(p(index + 1)) * OGFilter(i, j)
                                    RGB2 += CDbl(p(index + 0)) * OGFilter(i, j)
                                Next j
                                index = lcvy * bmData.Stride + 3 * lcvx
                                Dim r As Integer = Math.Min(Math.Max(CInt(bias * RGB0 + factor * p(index + 2)), 0), 255)
                                Dim g As Integer = Math.Min(Math.Max(CInt(bias * RGB1 + factor * p(index + 1)), 0), 255)
                                Dim b As Integer = Math.Min(Math.Max(CInt(bias * RGB2 + factor * p(index + 0)), 0), 255)
                                c(lcvx, lcvy) = Color.FromArgb(r, g, b)
                            Next i
                        Next lcvy
                    Next lcvx

                    For lcvx = 2 To w - 2 - 1
                        For lcvy = 2 To h - 2 - 1
                            index = lcvy * bmData.Stride + 3 * lcvx
                            p(index + 2) = c(lcvx, lcvy).R
                            p(index + 1) = c(lcvx, lcvy).G
                            p(index + 0) = c(lcvx, lcvy).B
                        Next lcvy
                    Next lcvx

                    Runtime.InteropServices.Marshal.Copy(p, 0, bmData.Scan0, byteData)
                    temp.UnlockBits(bmData)

                End If
                Return temp
            End If
        End Using
        Return Nothing
    End Function
    Public Function translate(ByVal img As Image, ByVal red As Single, ByVal green As Single, ByVal blue As Single, Optional ByVal alpha As Single = 0) As Boolean
        Dim r_88 As Single = red / 255
        Dim g_88 As Single = green / 255
        Dim b_88 As Single = blue / 255
        Dim a_88 As Single = alpha / 255

        ' increase RGB elements resulting colours are above 1.0
        Dim cm As New Imaging.ColorMatrix(New Single()() _
        {
            New Single() {1, 0, 0, 0, 0},
            New Single() {0, 1, 0, 0, 0},
            New Single() {0, 0, 1, 0, 0},
            New Single() {0, 0, 0, 1, 0},
            New Single() {r_88, g_88, b_88, a_88, 1}
        })

        Return draw_adjusted_image(img, cm)
    End Function
    Private Function draw_adjusted_image(ByVal img As Image, ByVal cm As Imaging.ColorMatrix) As Boolean
        Try
            Dim img_bitmap As New Bitmap(img)
            Dim slide_attributes As New Imaging.ImageAttributes()

            Dim rect As New Rectangle(0, 0, img.Width, img.Height)

            Dim myGraphics = Graphics.FromImage(img)

            slide_attributes.SetColorMatrix(cm)
            myGraphics.DrawImage(img_bitmap, rect, 0, 0, img.Width, img.Height, GraphicsUnit.Pixel, slide_attributes)
            myGraphics.Dispose()

            Return True
        Catch
            Return False
        End Try
    End Function
    Public Function grayscale(ByVal img As Image) As Boolean

        ' change color matrix to grayscale exponents
        Dim cm As New Imaging.ColorMatrix(New Single()() _
        {
            New Single() {0.299, 0.299, 0.299, 0, 0},
            New Single() {0.587, 0.587, 0.587, 0, 0},
            New Single() {0.114, 0.114, 0.114, 0, 0},
            New Single() {0, 0, 0, 1, 0},
            New Single() {0, 0, 0, 0, 1}
        })

        Return draw_adjusted_image(img, cm)
    End Function

    Private Sub btnGetScanners_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        performGetScanner()
    End Sub

    Private Sub fsw_Changed(ByVal sender As Object, ByVal e As System.IO.FileSystemEventArgs) Handles fsw.Changed
        Try
            TextBox1.Text = My.Computer.FileSystem.ReadAllText("addresscaptured.txt")
        Catch ex As Exception
            Debug.WriteLine(ex.Message)
            address.raw = "FAILED"
            Exit Sub
        End Try

        If address.sname <> "" Then Exit Sub
        address.sname = ""
        address.address = ""
        address.city = ""
        address.state = ""
        address.zip = ""
        address.img = CType(pbxImageVideo.Image, Bitmap)
        address.raw = TextBox1.Text
        Try
            Try
                Dim addstring As String() = TextBox1.Text.Split({vbCrLf, vbLf}, StringSplitOptions.None)
                Dim sub1 As Short = 0
                If addstring.Length > 2 Then
                    If addstring(0).Contains("""") Then
                        sub1 = 2
                    Else
                        If addstring(0).Contains("||") Or addstring(0).Contains("\\") Or addstring(0).Contains("//") Then sub1 = 1
                    End If
                    address.sname = addstring(sub1)
                    address.address = addstring(sub1 + 1)
                    If addstring(sub1 + 2).Contains(",") Then
                        address.city = addstring(sub1 + 2).Substring(0, addstring(sub1 + 2).IndexOf(","))
                        address.state = addstring(sub1 + 2).Substring(addstring(sub1 + 2).IndexOf(",") + 1)
                        address.zip = address.state.Trim.Split(" ").GetValue(1).ToString.PadRight(5, " ").Substring(0, 5)
                        address.state = address.state.Trim.Split(" ").GetValue(0)
                    Else
                        address.city = addstring(sub1 + 2)
                        address.city = address.city.Split(" ").GetValue(0)
                        address.state = addstring(sub1 + 2).Substring(addstring(sub1 + 2).IndexOf(" ") + 1)
                        address.zip = address.state.Trim.Split(" ").GetValue(1).ToString.PadRight(5, " ").Substring(0, 5)
                        address.state = address.state.Trim.Split(" ").GetValue(0)

                    End If
                    TextBox1.Text = address.sname & vbNewLine & address.address & vbNewLine & address.city & "," & address.state & " " & address.zip
                End If
            Catch ex As Exception
                TextBox1.Text = address.sname & vbNewLine & address.address & vbNewLine & address.city & "," & address.state & " " & address.zip & vbNewLine & "Captured from :" & TextBox1.Text
            End Try

        Catch ex As Exception

        End Try
    End Sub

    Private Sub cbowebcam_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbowebcam.SelectedIndexChanged
        startcapturing()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        startcapturing()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Try
            Dim wb As WebClient = New WebClient
            wb.DownloadFile("https://downloads.example/drivers/moto32.exe", Application.StartupPath & "\moto.exe")
            wb.Dispose()
            Shell(Application.StartupPath & "\" & "moto.exe", AppWinStyle.NormalFocus)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Try
            Dim wb As WebClient = New WebClient
            wb.DownloadFile("https://downloads.example/drivers/moto64.exe", Application.StartupPath & "\moto.exe")
            wb.Dispose()
            Shell(Application.StartupPath & "\" & "moto.exe", AppWinStyle.NormalFocus)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub VideoSourcePlayer1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VideoSourcePlayer1.Click

    End Sub
End Class
