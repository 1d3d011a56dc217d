''' <summary>
''' UPS registration: frmMain's Register UPS / Register UPS DAP open frmRegUps / frmRegUpsDAP,
''' which talk to the UPS, Panda and rates database stand-ins (stubs/servers).
''' </summary>
Public Class UpsTests
    <Fact>
    Public Sub RegisterUpsShowsTheAgreementOnLoad()
        Dim shown As String = Nothing
        ' The script reads the agreement box as the dialog stands after loading, before any click.
        OnDialog(Of frmRegUps)(Function(m) m.cmdRegUps, Sub(f) shown = f.rtAgreement.Text)
        Assert.Contains("ACCESS LICENSE AGREEMENT", shown)
    End Sub

    <Fact>
    Public Sub DapRegistrationWithPickupAddressClosesTheForm()
        ' The messages seen are joined into the failure text, so a refused registration shows why.
        Assert.True(RegisterDap("12 Harbor Rd"), "the form stayed open: " & String.Join(" | ", UI.Messages))
        Assert.Contains(UI.Messages, Function(x) x.Contains("Your Dap Account is setup!"))
    End Sub

    <Fact>
    Public Sub DapRegistrationWithoutPickupAddressShowsTheServiceError()
        ' An empty address line leaves the form open and shows the service's error.
        Assert.False(RegisterDap(""))
        Assert.Contains(UI.Messages, Function(x) x.Contains("The pickup address is incomplete: address required"))
    End Sub

    <Fact>
    Public Sub RegistrationEndsOnTheFinishPageAndCloseSavesTheUpsUser()
        Dim page As Integer, user As String = Nothing, key As String = Nothing
        OnDialog(Of frmRegUps)(Function(m) m.cmdRegUps,
                               Sub(f)
                                   ' Agreeing and clicking Next leads to the details page, and
                                   ' Button2 submits it.
                                   f.chkAgree.Checked = True
                                   f.cmdNextS1.PerformClick()
                                   f.txtContact.Text = "Pat Shipper" : f.txtTitle.Text = "Owner" : f.txtCompany.Text = "Example Goods"
                                   f.txtAddress1.Text = "12 Harbor Rd" : f.txtCity.Text = "Portland" : f.txtState.Text = "ME" : f.txtZip.Text = "04101"
                                   f.txtPhone.Text = "207-555-0100" : f.txtEmail.Text = "pat@example.com" : f.txtWebSite.Text = "www.example.com"
                                   f.txtAccountNumber.Text = "A1B2C3" : f.txtControllerid.Text = "CTRL9"
                                   f.txtInvNbr.Text = "INV100" : f.txtInvAMOUNT.Text = "125.40" : f.txtInvDate.Text = "20261201"
                                   f.Button2.PerformClick()
                                   ' Page 2 of tcUps is the finish page, whose boxes hold the new
                                   ' user id and key.
                                   page = f.tcUps.SelectedIndex
                                   user = f.txtupsPass.Text : key = f.txtupskey.Text
                                   ' Button1 closes from the finish page, and the asserts below
                                   ' expect both values in My.Settings afterwards.
                                   f.Button1.PerformClick()
                               End Sub)
        ' Any message box during the run would mean an error on the way.
        Assert.Empty(UI.Messages)
        Assert.Equal(2, page)
        ' The user sp_createuser stored in the rates database stand-in, read back through sp_getuser.
        Dim stored = Newtonsoft.Json.Linq.JArray.Parse(IO.File.ReadAllText(RunFile("rates-db.json"))).Last
        Assert.Equal("Example Goods", CStr(stored("company")))
        Assert.Equal(CStr(stored("userid")), user)
        Assert.Equal(CStr(stored("license")), key)
        Assert.Equal(user, My.Settings.upsPass)
        Assert.Equal(key, My.Settings.upsKey)
    End Sub

    ''' <summary>Fills frmRegUpsDAP with a pickup address line and clicks Get Access; True when the form closed.</summary>
    Private Shared Function RegisterDap(address As String) As Boolean
        Dim closed As Boolean
        OnDialog(Of frmRegUpsDAP)(Function(m) m.cmdRegUpsDAP,
                                  Sub(f)
                                      Dim closing As Boolean
                                      ' The handler is added before Get Access, and closed is read
                                      ' before the helper's own Close, so only a close started by
                                      ' Button2 counts.
                                      AddHandler f.FormClosing, Sub() closing = True
                                      f.chkAgree.Checked = True
                                      f.cmdNextS1.PerformClick()
                                      f.txtContact.Text = "Pat Shipper" : f.txtCompany.Text = "Example Goods" : f.txtAddress1.Text = address
                                      f.txtCity.Text = "Portland" : f.txtState.Text = "ME" : f.txtZip.Text = "04101" : f.txtEmail.Text = "pat@example.com"
                                      f.Button2.PerformClick()
                                      closed = closing
                                  End Sub)
        Return closed
    End Function

    ''' <summary>
    ''' Clicks a button of frmMain's Carriers page and runs script once on the dialog it opens, from the
    ''' dialog's own message loop (so the message boxes it shows are answered); then closes the dialog.
    ''' </summary>
    Private Shared Sub OnDialog(Of T As Form)(button As Func(Of frmMain, Button), script As Action(Of T))
        ' Logs in before UI.Run, since Session.Main makes its own UI.Run call.
        Dim m = Session.Main()
        Dim failure As Exception = Nothing
        UI.Run(Sub()
                   UI.Messages.Clear()
                   ' The Carriers page holds the registration buttons.
                   m.TabControl1.SelectedTab = m.tpSettings
                   m.tcSettings.SelectedTab = m.tpCarriers
                   ' started keeps the script to one run on the first dialog of type T, since
                   ' Attend offers each modal form on every tick.
                   Dim started = False
                   UI.OnDialog = Sub(f)
                                     If started OrElse Not TypeOf f Is T Then Exit Sub
                                     started = True
                                     ' Posted with BeginInvoke so the script runs inside the
                                     ' dialog's own modal loop, where Attend's timer still answers
                                     ' its message boxes.
                                     f.BeginInvoke(Sub()
                                                       Try
                                                           script(CType(f, T))
                                                       Catch ex As Exception
                                                           failure = ex
                                                       End Try
                                                       ' The dialog is closed even when the script threw,
                                                       ' so the button click can return.
                                                       f.Close()
                                                   End Sub)
                                 End Sub
                   Try
                       ' The click returns only after the modal dialog has closed.
                       button(m).PerformClick()
                   Finally
                       ' Cleared in Finally so that no later dialog is handled by this script.
                       UI.OnDialog = Nothing
                   End Try
                   Assert.True(started, "no " & GetType(T).Name & " dialog opened")
               End Sub)
        ' An exception from the script is raised on the test thread, wrapped in the same way as
        ' UI.Run's.
        If failure IsNot Nothing Then Throw New Reflection.TargetInvocationException(failure)
    End Sub
End Class
