Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq

Public Class frmMain

    Public Sub updatestatus(msg As String)
        tsStatus.Text = msg
    End Sub

    Private Sub cmdWeigh_Click(sender As Object, e As EventArgs) Handles cmdWeigh.Click
        If com Is Nothing Then
            com = New comscale
            ' The scale raises its events on the serial port's thread.
            AddHandler com.scalereadounces, Sub(lbs As Double, ozs As Double) BeginInvoke(Sub()
                                                                                               txtLbs.Text = lbs
                                                                                               txtOzs.Text = ozs
                                                                                           End Sub)
            AddHandler com.errmsg, Sub(msg As String) BeginInvoke(Sub() updatestatus(msg))
        End If
        com.port = My.Settings.scale_Port
        com.baud = My.Settings.scale_BPS
        com.parity = My.Settings.scale_Parity
        com.databits = My.Settings.scale_DB
        com.stopbits = My.Settings.scale_SB
        com.transmit()
    End Sub

End Class
