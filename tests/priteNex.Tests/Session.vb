''' <summary>
''' Test helper: the logged-in program, reached as its user reaches it, through LoginForm1's own OK
''' handler against the Panda stand-in (account shipper / ship123 in stubs/servers/data/panda.json).
''' </summary>
Public Module Session
    Public Function Main() As frmMain
        UI.Run(Sub()
                   If myapp IsNot Nothing AndAlso Not myapp.IsDisposed AndAlso myapp.Visible Then Exit Sub
                   Global.priteNex.My.MySettings.Default.username = "shipper"
                   Global.priteNex.My.MySettings.Default.password = "ship123"
                   Dim f As New LoginForm1
                   f.Show()
                   f.OK.PerformClick()
               End Sub)
        Assert.True(myapp IsNot Nothing AndAlso myapp.Visible, "login to the Panda stand-in failed: " & String.Join(" | ", UI.Messages))
        Return myapp
    End Function
End Module
