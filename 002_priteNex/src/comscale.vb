' Drives a scale over a serial port. transmit opens a port when none is open, sends a W command
' with the configured line ending, and leaves the reply to Receiver. Each reply goes out twice
' through events: as a hex dump in scalereadstring, and as pounds and ounces in scalereadounces.
' Progress and failures are reported through errmsg. The port settings strings must hold numbers
' before transmit, since it converts them with CInt when opening a port.
Imports System.IO.Ports

Public Class comscale
    ''' <summary>
    ''' SpaceCount is a field, so the dump's grouping carries on from one reception to the next
    ''' instead of restarting.
    ''' </summary>
    Dim SpaceCount As Byte = 0

    Dim LookUpTable As String = "0123456789ABCDEF"
    Dim RXArray(0 To 2048 - 1) As Char
    Dim RXCnt As Integer

    Public WithEvents comm As SerialPort

    Public port As String
    Public baud As String
    Public parity As String
    Public databits As String
    Public stopbits As String
    Public Event errmsg(message As String)
    Public Event scalereadstring(stringdata As String)

    Public Event scalereadounces(lbs As Double, ozs As Double)
    Sub closecon()
        Try
            comm.Close()
        Catch ex As Exception

        End Try
    End Sub
    Sub transmit()
        Try

            RaiseEvent errmsg("Transmitting port:" + port + " baud:" + baud + " parity:" + parity + " databits:" + databits + " stopbits:" + stopbits)
            ' A port is searched for when none is held or the one held is closed, and only the
            ' saved scale_Port name is tried. A successful open is written back to the settings.
            If comm Is Nothing OrElse Not comm.IsOpen Then

                ' Find the port if it no longer exists (Windows 10)
                Dim portnames As String() = System.IO.Ports.SerialPort.GetPortNames()
                For Each s As String In portnames
                    If s = My.Settings.scale_Port Then

                        RaiseEvent errmsg("Trying " + s)
                        ' Try to open this port
                        Try
                            ' CInt turns the setting strings into numbers that become the Parity
                            ' and StopBits enum values; a conversion or open failure is swallowed
                            ' here.
                            comm = New SerialPort(s, CInt(baud), CInt(parity), CInt(databits), CInt(stopbits))
                            comm.Open()
                        Catch ex As Exception
                        End Try
                        If comm.IsOpen Then
                            My.Settings.scale_Port = s
                            My.Settings.Save()
                            Exit For
                        End If
                    End If
                Next

            End If
            RaiseEvent errmsg("Opening")
            RaiseEvent errmsg(comm.IsOpen)
            If comm.IsOpen Then
                RaiseEvent errmsg("Opened")
                ' Settings
                Dim crlf As String = IIf(My.Settings.scale_CR, vbCr, "") & IIf(My.Settings.scale_LF, vbLf, "")
                comm.Write("W" + crlf)
                ' Mono's SerialPort never raises DataReceived: there, the reply is waited for and received here.
                If Type.GetType("Mono.Runtime") IsNot Nothing Then Task.Run(Sub()
                                                                                Dim waited As Integer = 0
                                                                                Do While comm.BytesToRead = 0 AndAlso waited < 2000
                                                                                    Threading.Thread.Sleep(20)
                                                                                    waited += 20
                                                                                Loop
                                                                                If comm.BytesToRead > 0 Then Receiver(comm, Nothing)
                                                                            End Sub)
                RaiseEvent errmsg("sent crlf:")

            Else
                RaiseEvent errmsg("COM port is closed. Please select a COM port")

            End If
        Catch ex As Exception
            RaiseEvent errmsg(ex.Message + "  ")

        Finally
        End Try
    End Sub

    ''' <summary>
    ''' Each outer pass drains the bytes available now, raises scalereadstring with their hex dump,
    ''' then tries to decode a weight. It repeats while more bytes have arrived.
    ''' </summary>
    Friend Sub Receiver(sender As Object, e As SerialDataReceivedEventArgs) Handles comm.DataReceived

        Dim RXByte As Byte

        Try
            RaiseEvent errmsg("Received")
            Do
                RXCnt = 0
                Dim RXBytes As New List(Of Byte)
                Do
                    ' ReadByte blocks until a byte comes. BytesToRead is an Integer used as a
                    ' Boolean, so any count above 0 keeps the loop going.
                    RXByte = comm.ReadByte()
                    RXBytes.Add(RXByte)

                    ' Each byte is written as two hex digits, high nibble first, then a space, so
                    ' byte 0x3A becomes 3, A, space.
                    RXArray(RXCnt) = LookUpTable(RXByte >> 4)
                    RXCnt += 1
                    RXArray(RXCnt) = LookUpTable(RXByte And &HF)
                    RXCnt += 1
                    RXArray(RXCnt) = " "c
                    RXCnt += 1
                    ' After every 4th byte two extra spaces are added. After every 32nd byte a CR
                    ' LF is added instead, because the SpaceCount = 0 test comes first.
                    SpaceCount = CByte((SpaceCount + 1) And 31)
                    If SpaceCount = 0 Then
                        RXArray(RXCnt) = vbCr
                        RXCnt += 1
                        RXArray(RXCnt) = vbLf
                        RXCnt += 1
                    ElseIf (SpaceCount And &H3) = 0 Then
                        RXArray(RXCnt) = " "c
                        RXCnt += 1
                        RXArray(RXCnt) = " "c
                        RXCnt += 1
                    End If
                Loop While comm.BytesToRead

                RaiseEvent scalereadstring(New String(RXArray, 0, RXCnt))
                Try
                    ' Bytes 4 and 5 form a little-endian count, which is divided by 100 and
                    ' multiplied by 16. For example, 0x5E and 0x01 give 94 + 256 = 350, so 3.5
                    ' times 16 gives 56 ounces in all.
                    Dim d As Double = Convert.ToDouble(RXBytes(4) + RXBytes(5) * 256) / 100 * 16
                    Dim l As Double = Math.Floor(d / 16)

                    ' Whole pounds come from rounding the total over 16 down, and the leftover
                    ' ounces are rounded up: 56 gives 3 pounds and 8 ounces, while a remainder of
                    ' 8.2 would give 9.
                    Dim o As Double = Math.Ceiling(d Mod 16)
                    RaiseEvent scalereadounces(l, o)
                Catch ex As Exception
                    ' A reply shorter than six bytes fails the indexing above and is reported here
                    ' with its hex dump.
                    RaiseEvent errmsg(ex.Message + "  retreiving weight . Data:" + New String(RXArray, 0, RXCnt))

                End Try

            Loop While comm.BytesToRead
        Catch ex As Exception
            RaiseEvent errmsg(ex.Message + "  Data Received . Data:" + New String(RXArray, 0, RXCnt))
        End Try
        RaiseEvent errmsg("Left Received")
    End Sub
End Class
