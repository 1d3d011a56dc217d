Imports System.Drawing

''' <summary>
''' Weigh and Scan address on the main window, against the scale stand-in (stubs/scale: weight 263,
''' port /dev/ttyUSB9, with mono run under its LD_PRELOAD library) and the camera, imager and OCR
''' stand-ins (the picture stubs/camera/address.png).
''' </summary>
Public Class DevicesTests
    ''' <summary>The logged-in main window, on its Ship page.</summary>
    Private Shared Function ShipPage() As frmMain
        Dim main = Session.Main()
        UI.Run(Sub() main.TabControl1.SelectedIndex = 0)
        Return main
    End Function

    Private Shared Sub UseScale(port As String)
        ' The shared connection is closed and cleared so the next Weigh opens one on the port and
        ' settings set below.
        If com IsNot Nothing Then com.closecon()
        com = Nothing
        With Global.priteNex.My.MySettings.Default
            .scale_Port = port
            .scale_BPS = "9600"
            .scale_Parity = "0"
            .scale_DB = "8"
            .scale_SB = "1"
            .scale_CR = "True"
            .scale_LF = "False"
        End With
    End Sub

    <Fact>
    Public Sub WeighPutsTheScalesWeightInPoundsAndOunces()
        Dim main = ShipPage()
        UI.Run(Sub()
                   UseScale("/dev/ttyUSB9")
                   main.txtLbs.Text = ""
                   main.txtOzs.Text = ""
                   main.cmdWeigh.PerformClick()
                   ' The reading comes back from the serial port after the click, so it is
                   ' awaited; on failure the status text says why.
                   Assert.True(UI.WaitFor(Function() main.txtLbs.Text <> ""), "no weight; status: " & main.tsStatus.Text)
                   Assert.Equal("2", main.txtLbs.Text)
                   Assert.Equal("11", main.txtOzs.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub WeighOnAPortThatIsNotThereSaysTheComPortIsClosedUntilTheScaleIsPluggedIn()
        Dim main = ShipPage()
        ' A listed port name with no device behind it, as an unplugged scale leaves it.
        Process.Start("ln", "-sfn /dev/pts/unplugged /dev/ttyUSB8").WaitForExit()
        Try
            UI.Run(Sub()
                       UseScale("/dev/ttyUSB8")
                       main.cmdWeigh.PerformClick()
                       Assert.True(UI.WaitFor(Function() main.tsStatus.Text = "COM port is closed. Please select a COM port"), main.tsStatus.Text)
                   End Sub)
            ' The scale is plugged in under that name; the next Weigh reads it.
            Process.Start("sh", "-c ""ln -sfn $(readlink /dev/ttyUSB9) /dev/ttyUSB8""").WaitForExit()
            UI.Run(Sub()
                       main.txtLbs.Text = ""
                       main.cmdWeigh.PerformClick()
                       Assert.True(UI.WaitFor(Function() main.txtLbs.Text <> ""), "no weight; status: " & main.tsStatus.Text)
                       Assert.Equal("11", main.txtOzs.Text)
                   End Sub)
        Finally
            ' Removed in Finally so a failed assertion leaves no link behind.
            Process.Start("rm", "-f /dev/ttyUSB8").WaitForExit()
        End Try
    End Sub

    <Theory>
    <InlineData(True)>
    <InlineData(False)>
    Public Sub ScanAddressReadsThePictureIntoTheRecipientBoxes(useCam As Boolean)
        Dim main = ShipPage()
        UI.Run(Sub()
                   ' Each case runs the scan once through the camera path and once without it.
                   Global.priteNex.My.MySettings.Default.useCam = useCam
                   For Each box In {main.txtCompany, main.txtAdd1, main.txtCity, main.txtState, main.txtZip}
                       box.Text = ""
                   Next
                   ' Only the first webcam window is driven; any later one is skipped.
                   Dim scanned As Boolean = False
                   UI.OnDialog = Sub(f)
                                     Dim cam = TryCast(f, webcam)
                                     If cam Is Nothing OrElse scanned Then Exit Sub
                                     scanned = True
                                     cam.startButton.PerformClick()
                                     ' The window is closed only once the picture's text has been
                                     ' read.
                                     UI.WaitFor(Function() cam.address.raw <> "")
                                     cam.Close()
                                 End Sub
                   Try
                       main.cmdScan.PerformClick()
                   Finally
                       UI.OnDialog = Nothing
                   End Try
                   Assert.Equal("Jane Doe", main.txtCompany.Text)
                   Assert.Equal("742 Evergreen Terrace", main.txtAdd1.Text)
                   Assert.Equal("Springfield", main.txtCity.Text)
                   Assert.Equal("IL", main.txtState.Text)
                   Assert.Equal("62704", main.txtZip.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub CroppingClearsTheBackgroundAndKeepsADarkMark()
        UI.Run(Sub()
                   ' A 4 × 4 white picture with one black pixel at (2, 2): the white corner must
                   ' come back fully transparent (alpha 0), and the black pixel unchanged.
                   Dim img As New Bitmap(4, 4)
                   Using g = Graphics.FromImage(img)
                       g.Clear(Color.White)
                   End Using
                   img.SetPixel(2, 2, Color.Black)
                   Dim cropped As Bitmap = New webcam().croptotopleft(img)
                   Assert.Equal(0, cropped.GetPixel(0, 0).A)
                   Assert.Equal(Color.Black.ToArgb, cropped.GetPixel(2, 2).ToArgb)
               End Sub)
    End Sub
End Class
