Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq

Public Class LoginForm1

    ''' <summary>
    ''' Builds a new main form and service client, optionally routes the client through a proxy,
    ''' sends the stored user name and password as compact JSON, and on success stores the first
    ''' profile, shows the main form and closes this one.
    ''' </summary>
    Private Sub OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK.Click
        myapp = New frmMain()
        Dim strResult As String
        myws = New panda.shipping()
        ' setpandaenv returns the client it configures, so its result replaces myws.
        myws = setpandaenv(myws)
        Dim jsonloginparam As New JObject
        Me.Cursor = Cursors.WaitCursor
        ' The proxy is set only when the box is checked; otherwise the client keeps its default
        ' proxy handling.
        If chkProxy.Checked = True Then


            myWebProxy = New System.Net.WebProxy
            If chkNetLogin.Checked = True Then
                mycred = New System.Net.NetworkCredential
                ' The default credentials of the current user replace the NetworkCredential
                ' created on the line above.
                mycred = System.Net.CredentialCache.DefaultCredentials()
                myWebProxy.Credentials = mycred
            Else
                ' An empty user name attaches no credentials to the proxy.
                If txtProxyUID.Text <> "" Then
                    mycred = New System.Net.NetworkCredential(txtProxyUID.Text, txtProxyPwd.Text)
                    myWebProxy.Credentials = mycred
                End If
            End If
            myWebProxy.BypassProxyOnLocal = True
            If txtPort.Text <> "" Then
                If Not txtAddress.Text.ToUpper.StartsWith("HTTP") Then
                    txtAddress.Text = "http://" & txtAddress.Text
                End If
                myWebProxy.Address = New Uri(txtAddress.Text & ":" & txtPort.Text)
            End If
            myws.Proxy = myWebProxy
        End If

        jsonloginparam.Add("username", My.MySettings.Default.username)
        jsonloginparam.Add("password", My.MySettings.Default.password)
        ' Timeout is in milliseconds, so 35 seconds.
        myws.Timeout = 35000
        Try
            strResult = myws.login(jsonloginparam.ToString(Formatting.None))
        Catch ex As Exception
            MsgBox("There was a problem connecting to the Panda plus server. Please try again later", MsgBoxStyle.Critical)
            Me.Cursor = Cursors.Default
            Exit Sub
        End Try

        ' Wrapping the string in a JValue and passing its Value to DeserializeObject parses the
        ' raw JSON text, which is then treated as a JObject.
        Dim jsonresult As JValue = New JValue(strResult)
        Dim jsonObject As JObject = JsonConvert.DeserializeObject(jsonresult.Value)


        If jsonObject("success") = "true" Then
            ' Only the first element of the profile array is kept.
            profile = jsonObject("profile")(0)
            Try
                ' Visits the settings tab and each of its pages, then returns both tab controls to
                ' their first page; any exception here is ignored so the main form still opens.
                myapp.TabControl1.SelectedIndex = 3
                For X As Int16 = 0 To myapp.tcSettings.TabCount
                    Try
                        myapp.tcSettings.SelectedIndex = X
                    Catch ex As Exception

                    End Try

                Next
                myapp.tcSettings.SelectedIndex = 0
                myapp.TabControl1.SelectedIndex = 0
            Catch ex As Exception

            End Try

            myapp.Show()
            Me.Close()
        Else
            ' The error text comes from error.message; this form stays open for another try.
            MsgBox(jsonObject("error")("message").Value(Of String)(), MsgBoxStyle.Critical, "Login Failed")
        End If
        Me.Cursor = Cursors.Default

    End Sub

    Private Sub Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' On load, settings are migrated, the current user is given full control of the startup folder
    ''' if no rule names them, and the server version is checked.
    ''' </summary>
    Private Sub LoginForm1_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            ' Upgrade carries over settings from a previous application version; any failure is
            ' ignored.
            My.Settings.Upgrade()
        Catch ex As Exception

        End Try


        Try
            Dim targetDirectory As String
            targetDirectory = Application.StartupPath
            Dim userName As String = System.Environment.UserName
            Dim directoryInfo As New IO.DirectoryInfo(targetDirectory)
            Dim dirSecurity As Security.AccessControl.DirectorySecurity = directoryInfo.GetAccessControl()
            Dim accountSID As New Security.Principal.NTAccount(userName)
            Dim hasAccessRule As Boolean = False
            Dim collection As Security.AccessControl.AuthorizationRuleCollection


            collection = directoryInfo.GetAccessControl(Security.AccessControl.AccessControlSections.Access).GetAccessRules(True, True, accountSID.GetType())
            For Each fsr As Security.AccessControl.AccessRule In collection
                If fsr.IdentityReference.Value = System.Environment.UserDomainName & "\" & userName Then
                    hasAccessRule = True
                End If
            Next

            ' The new rule inherits to subfolders and files; if reading or writing permissions
            ' fails, the instructions are shown and the version check is skipped.
            If Not hasAccessRule Then
                dirSecurity.AddAccessRule(
                    New Security.AccessControl.FileSystemAccessRule(
                        userName,
                        Security.AccessControl.FileSystemRights.FullControl,
                        Security.AccessControl.InheritanceFlags.ContainerInherit Or Security.AccessControl.InheritanceFlags.ObjectInherit,
                        Security.AccessControl.PropagationFlags.None,
                        Security.AccessControl.AccessControlType.Allow
                    )
                )
                directoryInfo.SetAccessControl(dirSecurity)
            End If
        Catch ex As Exception
            MsgBox("Error setting folder permisions. Please close the application." & vbCrLf &
                   "right click the application icon and click on properties" & vbCrLf &
                   "Click the compatability tab and check the run as admninistrator check box" & vbCrLf &
                   "the start the application again.")
            Exit Sub
        End Try
        Try
            Dim ver As String = Application.ProductVersion
            Dim vnow As Double
            Dim vavail As Double
            Dim wc As New System.Net.WebClient
            Dim curver As String = System.Text.Encoding.ASCII.GetString(wc.DownloadData("http://updates.postage-app.example/panda/currentversion.txt"))
            Double.TryParse(ver, vnow)
            Double.TryParse(curver, vavail)
            Dim v1() As String = ver.Split(".")
            Dim v2() As String = curver.Split(".")
            ' Compares major, then minor: local 2.3 against server 2.4 offers an update, while 3.0
            ' against 2.9 does not; a download or parse error is silently ignored.
            If (CInt(v2(0)) > CInt(v1(0))) Or (CInt(v2(0)) = CInt(v1(0)) And CInt(v2(1)) > CInt(v1(1))) Then
                If MsgBox("The current file version is " & curver & vbCrLf & "It is newer than your version." & vbCrLf & "Do you want to update?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then

                    ' Runs the update handler directly, with no sender or event data.
                    Button2_Click(Nothing, Nothing)
                End If
            End If
        Catch ex As Exception

        End Try

    End Sub

    Private Sub chkProxy_CheckedChanged(sender As Object, e As EventArgs) Handles chkProxy.CheckedChanged

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim dlg As New dlgimportoldsettings
        dlg.ShowDialog(Me)
        If dlg.DialogResult = DialogResult.OK Then
            ' Stops the current in-memory settings from being saved on exit before the restart.
            My.Application.SaveMySettingsOnExit = False
            MsgBox("Restarting the application to apply the change")
            Application.Restart()
        End If
    End Sub

    <System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.NoInlining Or System.Runtime.CompilerServices.MethodImplOptions.NoOptimization)>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Try
            Dim wc As New System.Net.WebClient

            ' Dir returns an empty string when the file is missing, so the updater is downloaded
            ' only when not already in the startup folder.
            If Dir(Application.StartupPath & "\updater.exe") = "" Then
                wc.DownloadFile("https://www.vendor-downloads.example/updater.exe", Application.StartupPath & "\updater.exe")
            End If
            ' The updater gets the update base address with this executable's file name appended,
            ' then this process is ended at once.
            Shell(Application.StartupPath & "\updater.exe https://updates.postage-app.example/panda/" & Application.ExecutablePath.Replace(Application.StartupPath & "\", ""), AppWinStyle.NormalFocus)
            System.Diagnostics.Process.GetCurrentProcess().Kill()
            Application.Exit()

        Catch ex As Exception
            ' Any download or launch error is shown as its message.
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
