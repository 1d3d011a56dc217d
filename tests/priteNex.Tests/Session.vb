''' <summary>
''' Test helper: the logged-in program, reached as its user reaches it, through LoginForm1's own OK
''' handler against the Panda stand-in (account shipper / ship123 in stubs/servers/data/panda.json).
''' </summary>
Public Module Session
    Public Function Main() As frmMain
        UI.Run(Sub()
                   If myapp IsNot Nothing AndAlso Not myapp.IsDisposed AndAlso myapp.Visible Then Exit Sub
                   Dim f As New LoginForm1
                   f.Show()
                   f.UsernameTextBox.Text = "shipper"
                   f.PasswordTextBox.Text = "ship123"
                   f.OK.PerformClick()
               End Sub)
        Assert.True(myapp IsNot Nothing AndAlso myapp.Visible, "login to the Panda stand-in failed: " & String.Join(" | ", UI.Messages))
        Return myapp
    End Function
End Module

Public Module RunFolder
    ''' <summary>A file of the stand-in server's run folder (stubs/servers/start.sh).</summary>
    Public Function RunFile(name As String) As String
        Return IO.Path.Combine(If(Environment.GetEnvironmentVariable("STUBS_RUN_DIR"), "/tmp/stubs-run"), name)
    End Function

    ''' <summary>Puts a stand-in's data file in the run folder back as the repository holds it.</summary>
    Public Sub ResetRunData(file As String)
        Dim dir As String = AppDomain.CurrentDomain.BaseDirectory
        Do Until IO.Directory.Exists(IO.Path.Combine(dir, "stubs", "servers", "data"))
            dir = IO.Path.GetDirectoryName(dir.TrimEnd("/"c))
        Loop
        IO.File.Copy(IO.Path.Combine(dir, "stubs", "servers", "data", file), RunFile(file), True)
    End Sub

    ''' <summary>What the port-9100 label printer stand-in has received.</summary>
    Public Function PrinterText() As String
        Return If(IO.File.Exists(RunFile("printer.out")), IO.File.ReadAllText(RunFile("printer.out")), "")
    End Function
End Module

Namespace My
    ''' <summary>My.Settings in tests: the program's settings, as its own code reads them.</summary>
    <HideModuleName>
    Friend Module ProgramSettings
        Friend ReadOnly Property Settings As Global.priteNex.My.MySettings
            Get
                Return Global.priteNex.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
