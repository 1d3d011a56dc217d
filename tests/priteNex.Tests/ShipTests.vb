Imports Newtonsoft.Json.Linq

''' <summary>
''' Login and the ship page (rates, ship and print, void, reprint) through the program's own
''' handlers against the Panda stand-in and the port-9100 printer stand-in.
''' </summary>
Public Class ShipTests
    ''' <summary>
    ''' Fills the ship page with one recipient and a 2 lb 8 oz, 10×8×4 package. Clearing lstPackages
    ''' leaves the text boxes as the only package, which is why the rates request built from it has
    ''' an empty packages array.
    ''' </summary>
    Friend Shared Sub FillRecipient(f As frmMain)
        f.TabControl1.SelectedIndex = 0
        f.txtCompany.Text = "Acme Testing" : f.txtAttn.Text = "Dana Reyes" : f.txtAdd1.Text = "55 Water St"
        f.txtAdd2.Text = "" : f.txtAdd3.Text = "" : f.txtCity.Text = "Boston" : f.txtState.Text = "MA" : f.txtZip.Text = "02109"
        f.txtCountry.Text = "US" : f.txtPhone.Text = "6175550100" : f.txtEmail.Text = "dana@acme.example"
        f.txtLbs.Text = "2" : f.txtOzs.Text = "8" : f.txtLength.Text = "10" : f.txtWidth.Text = "8" : f.txtHeight.Text = "4"
        f.txtPackageID.Text = "T-1"
        f.lstPackages.Items.Clear()
    End Sub

    ''' <summary>Rates, picks the first USPS service and ships; returns the tracking number.</summary>
    Friend Shared Function ShipOne(f As frmMain) As String
        ' The clicks run on the UI thread, so they go through the program's own handlers and any
        ' message box is answered.
        UI.Run(Sub()
                   ' On the settings tab's fourth page the printer path is set to localhost, so
                   ' the label goes to the local port-9100 printer whose output PrinterText reads.
                   f.TabControl1.SelectedIndex = 3
                   f.tcSettings.SelectedIndex = 3
                   f.txtpathToPrinter.Text = "localhost"
                   FillRecipient(f)
                   f.cmdRates.PerformClick()
                   ' First throws when no USPS row was rated, and UI.Run turns that into a test
                   ' failure.
                   f.lstRates.Items.Cast(Of ListViewItem).First(Function(i) i.Text = "USPS").Selected = True
                   ' Cleared so that the returned text can only be the number this ship wrote.
                   f.txtTracking.Text = ""
                   f.cmdShip.PerformClick()
               End Sub)
        Return f.txtTracking.Text
    End Function

    <Fact>
    Public Sub GoodLoginShowsTheMainWindowAndAWrongPasswordIsRefused()
        Dim f = Session.Main()
        Assert.Equal("100245", profile("AC_BASE").ToString)
        UI.Messages.Clear()
        UI.Run(Sub()
                   ' The main window is closed first, so a visible myapp afterwards could only
                   ' come from the refused login.
                   f.Close()
                   Dim login As New LoginForm1
                   login.Show()
                   login.PasswordTextBox.Text = "wrong"
                   login.OK.PerformClick()
                   login.Close()
               End Sub)
        Assert.False(myapp.Visible)
        ' Messages keeps caption and text joined by ": ", so this is a whole box: the caption
        ' Login Failed with its text.
        Assert.Contains("Login Failed: Invalid username or password", UI.Messages)
    End Sub

    <Fact>
    Public Sub RatesAreListedForAPackage()
        Dim f = Session.Main()
        UI.Run(Sub()
                   FillRecipient(f)
                   f.cmdRates.PerformClick()
               End Sub)
        ' SubItems(2) holds the rate's amount, and a USPS row priced above zero must exist.
        Assert.Contains(f.lstRates.Items.Cast(Of ListViewItem), Function(i) i.Text = "USPS" AndAlso CDbl(i.SubItems(2).Text) > 0)
    End Sub

    <Fact>
    Public Sub ShipPrintsTheLabelAndReprintAndVoidAnswerForIt()
        Dim f = Session.Main()
        ' printer.out accumulates over every test, so only the output past this length belongs to
        ' this ship.
        Dim before = PrinterText().Length
        Dim tracking = ShipOne(f)
        Assert.NotEqual("", tracking)
        ' The label reaches the printer file a while after the click, so the loop waits up to 20
        ' seconds for text holding this tracking number.
        Assert.True(UI.WaitFor(Function() PrinterText().Substring(before).Contains(tracking)), "the printer got no label")
        Dim label = PrinterText().Substring(before)
        Assert.Contains("Acme Testing", label)
        Assert.Contains("55 Water St", label)
        UI.Messages.Clear()
        UI.Run(Sub() f.cmdReprint.PerformClick())
        ' A reprint appends the same label again. If the first label was 600 characters, the new
        ' output must reach 1200.
        Assert.True(UI.WaitFor(Function() PrinterText().Substring(before).Length >= 2 * label.Length), "the reprint did not reach the printer")
        UI.Run(Sub()
                   ' The label is voided twice: the first box reports the voided label and the
                   ' second that it was already voided. Messages was cleared before the reprint,
                   ' so these indexes assume the reprint shows no box.
                   f.cmdVoid.PerformClick()
                   f.cmdVoid.PerformClick()
               End Sub)
        Assert.StartsWith("Void: Label " & tracking & " voided", UI.Messages(0))
        Assert.Contains("already voided", UI.Messages(1))
    End Sub

    <Fact>
    Public Sub TheSpoolerRouteTakesALabelAfterAnEarlierOneEnded()
        ' There is no assertion: the test passes when writing to the spooler named labels, ending,
        ' and writing again raises no exception.
        Dim zp As New ZebraLabels.ZebraPrint With {.server = "labels"}
        zp.Write("^XA^XZ")
        zp.EndWrite()
        zp.Write("^XA^XZ")
    End Sub

    <Fact>
    Public Sub RatesRequestCarriesTheKeysOfItsBranches()
        Dim f = Session.Main()
        ' plain is built from the defaults, other with every branch switched on, and from with the
        ' alternate address in use.
        Dim plain As JObject = Nothing, other As JObject = Nothing, from As JObject = Nothing
        UI.Run(Sub()
                   FillRecipient(f)
                   ' Each settings page is selected before its boxes are filled. Page 0 holds the
                   ' main company, page 1 the alternate company, and page 2 the FedEx production
                   ' and test accounts.
                   f.TabControl1.SelectedIndex = 3
                   f.tcSettings.SelectedIndex = 0
                   f.txtCComp.Text = "Main Dock"
                   f.tcSettings.SelectedIndex = 1
                   f.txtalt_company.Text = "Alternate Dock"
                   f.tcSettings.SelectedIndex = 2
                   f.txtfdxAccount.Text = "FDX-PROD"
                   f.txtfdxAccountTest.Text = "FDX-TEST"
                   f.TabControl1.SelectedIndex = 0
                   My.Settings.useSurePost = False
                   My.Settings.eHubEmail = ""
                   ' The first request is production, from the main address, with SurePost off, no
                   ' eHub account and no listed packages.
                   plain = JObject.Parse(getRatesRequestJSON())
                   f.tsTest.Checked = True
                   f.chkAlternate.Checked = True
                   My.Settings.useSurePost = True
                   My.Settings.eHubEmail = "hub@example.com"
                   ' The package's Tag is the JSON entry that goes into the request's packages
                   ' array, so its pounds of 3 is read back below.
                   f.lstPackages.Items.Add(New ListViewItem("p") With {.Tag = "{""pounds"":""3"",""ounces"":""0""}"})
                   other = JObject.Parse(getRatesRequestJSON())
                   from = JObject.Parse(fromaddress())
                   ' Every switch is put back, so later tests build requests from the defaults.
                   f.tsTest.Checked = False
                   f.chkAlternate.Checked = False
                   My.Settings.useSurePost = False
                   My.Settings.eHubEmail = ""
               End Sub)
        Assert.Equal("FDX-PROD", plain("fdx_acct").ToString)
        Assert.Equal("Main Dock", plain("fromcompany").ToString)
        Assert.Null(plain("surepost"))
        Assert.Null(plain("ehub_account"))
        ' Line breaks are stripped so the empty array compares equal however JArray formats it.
        Assert.Equal("[]", plain("packages").ToString.Replace(vbCrLf, "").Replace(vbLf, ""))
        Assert.Equal("FDX-TEST", other("fdx_acct").ToString)
        ' Test mode gives prod false together with the test FedEx account.
        Assert.False(CBool(other("prod")))
        Assert.Equal("Alternate Dock", other("fromcompany").ToString)
        Assert.True(CBool(other("surepost")))
        Assert.Equal("hub@example.com", other("ehub_account").ToString)
        Assert.Equal("3", JArray.Parse(other("packages").ToString)(0)("pounds").ToString)
        ' fromaddress nests the alternate sender under alt.
        Assert.Equal("Alternate Dock", from("alt")("company").ToString)
    End Sub
End Class
