Imports System.Reflection
Imports Newtonsoft.Json.Linq

''' <summary>
''' History, fund, address book, packages and batch labels through frmMain's own handlers against
''' the Panda stand-in.
''' </summary>
Public Class AccountTests
    <Fact>
    Public Sub HistoryListsALabelMadeBeforeAndItsRowGivesTheTracking()
        Dim f = Session.Main()
        ' The tracking number of the label just made is the key the history row is found by and
        ' the value the double-click must bring back.
        Dim tracking = ShipTests.ShipOne(f)
        UI.Run(Sub()
                   ' Emptied first, so the check at the end shows the double-click filled the box
                   ' and not an earlier test.
                   f.txtTracking.Text = ""
                   f.TabControl1.SelectedIndex = 1
                   f.cmdHistory.PerformClick()
                   Dim row = f.dgvHistory.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells("tracking").Value = tracking)
                   ' The handler is private, so reflection calls it as a double-click on column 0
                   ' of the matching row would.
                   f.GetType().GetMethod("dgvHistory_CellDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f, {f.dgvHistory, New DataGridViewCellEventArgs(0, row.Index)})
               End Sub)
        Assert.Equal(tracking, f.txtTracking.Text)
        ' Picking a history row switches back to the first page as well as filling the tracking
        ' box.
        Assert.Equal(0, f.TabControl1.SelectedIndex)
    End Sub

    <Fact>
    Public Sub FundRaisesTheBalanceAndAZeroAmountIsRefused()
        Dim f = Session.Main()
        Dim first = "", second = ""
        ' Cleared so the Contains check below sees only this test's messages.
        UI.Messages.Clear()
        UI.Run(Sub()
                   f.TabControl1.SelectedIndex = 2
                   f.txtFundAmount.Text = "10"
                   f.cmdFund.PerformClick()
                   first = f.lblBalance.Text
                   f.cmdFund.PerformClick()
                   second = f.lblBalance.Text
                   f.txtFundAmount.Text = "0"
                   f.cmdFund.PerformClick()
               End Sub)
        ' With "Balance: 25.00" read first, the second click must show 35.00; both labels lose
        ' their "Balance: " prefix and are compared to 2 decimal places.
        Assert.Equal(CDbl(first.Replace("Balance: ", "")) + 10, CDbl(second.Replace("Balance: ", "")), 2)
        ' The refused zero amount must leave the balance as the second click set it.
        Assert.Equal(second, f.lblBalance.Text)
        Assert.Contains("Fund: The amount must be a number greater than zero", UI.Messages)
    End Sub

    <Fact>
    Public Sub ASavedRecipientIsOfferedByTheAddressBookAndItsPickFillsTheRecipient()
        Dim f = Session.Main()
        UI.Run(Sub()
                   ShipTests.FillRecipient(f)
                   ' The ticks make the company name unique to this run, so First below finds this
                   ' saved row and not one saved by an earlier run.
                   f.txtCompany.Text = "Harbor Books " & Now.Ticks
                   f.cmdSaveRecipient.PerformClick()
               End Sub)
        Dim company = f.txtCompany.Text
        ' The hook is handed each dialog shown; only the address book is answered, by selecting
        ' the saved row and raising its protected OnDoubleClick as a user's double-click would.
        UI.OnDialog = Sub(d)
                          Dim book = TryCast(d, frmaddressbook)
                          If book Is Nothing Then Exit Sub
                          Dim row = book.dgaddresses.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells("Company Name").Value = company)
                          book.dgaddresses.CurrentCell = row.Cells(0)
                          GetType(Control).GetMethod("OnDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(book.dgaddresses, {EventArgs.Empty})
                      End Sub
        Try
            UI.Run(Sub()
                       ' Emptied so the checks below show the values came from the picked address.
                       f.txtCompany.Text = "" : f.txtAdd1.Text = "" : f.txtZip.Text = ""
                       f.cmdAddressBook.PerformClick()
                   End Sub)
        Finally
            ' Reset in Finally so a failure here leaves no hook answering later tests' dialogs.
            UI.OnDialog = Nothing
        End Try
        Assert.Equal(company, f.txtCompany.Text)
        ' Only the company was overwritten before saving, so these two values are the ones
        ' FillRecipient put in.
        Assert.Equal("55 Water St", f.txtAdd1.Text)
        Assert.Equal("02109", f.txtZip.Text)
        Assert.NotEqual("", f.cmdAddressBook.Tag)
    End Sub

    <Fact>
    Public Sub APackageAddedHoldsItsJsonAndIsSentWithRatesAndNewDimensionsBecomeAType()
        Dim f = Session.Main()
        Dim request As JObject = Nothing
        ' New dimensions open the dialog that names them as a package type; it is answered with
        ' "Shoe box".
        UI.OnDialog = Sub(d)
                          Dim custom = TryCast(d, addMts)
                          If custom Is Nothing Then Exit Sub
                          custom.txtCustomName.Text = "Shoe box"
                          custom.Button1.PerformClick()
                      End Sub
        Try
            UI.Run(Sub()
                       ' Turned off so the naming dialog is offered at all.
                       My.Settings.dontshowcustombox = False
                       ShipTests.FillRecipient(f)
                       f.txtLength.Text = "13" : f.txtWidth.Text = "7" : f.txtHeight.Text = "5" : f.txtLbs.Text = "1" : f.txtOzs.Text = "12"
                       f.cmdAddPackage.PerformClick()
                       ' With the sizes emptied, choosing the named type must fill them back in,
                       ' as checked at the end (13 and 5).
                       f.txtLength.Text = "" : f.txtWidth.Text = "" : f.txtHeight.Text = ""
                       f.cboPackageType.SelectedItem = "Shoe box"
                       ' The rates request body is read while the form still holds the added
                       ' package.
                       request = JObject.Parse(getRatesRequestJSON())
                   End Sub)
        Finally
            UI.OnDialog = Nothing
        End Try
        Dim sent = JArray.Parse(request("packages").ToString)
        ' Only the added package is sent, not a second one built from the fields.
        Assert.Single(sent)
        Assert.True(JToken.DeepEquals(JObject.Parse(f.lstPackages.Items(0).Tag), sent(0)))
        ' Ounces go out as entered, "12", not as the whole weight in ounces, 1 × 16 + 12 = 28.
        Assert.Equal("12", sent(0)("ounces").ToString)
        Assert.Equal("13", f.txtLength.Text)
        Assert.Equal("5", f.txtHeight.Text)
    End Sub

    <Fact>
    Public Sub ACsvFileGivesOneLogLinePerRow()
        Dim f = Session.Main()
        Dim path = IO.Path.GetTempFileName()
        ' The second row's name is quoted around a comma, and the third row's street is empty.
        IO.File.WriteAllText(path, "Order,Name,Street,Town,ST,Postal,Lbs" & vbCrLf &
                                   "B-1,""Smith, Jones & Co"",1 Main St,Albany,NY,12207,1" & vbCrLf &
                                   "B-2,No Street Inc,,Troy,NY,12180,2" & vbCrLf)
        UI.OnDialog = Sub(d)
                          Dim map = TryCast(d, frmimportmap)
                          If map Is Nothing Then Exit Sub
                          map.cboPackageid.Text = "Order" : map.cboCompany.Text = "Name" : map.cboAdd1.Text = "Street"
                          map.cboCity.Text = "Town" : map.cboState.Text = "ST" : map.cboZip.Text = "Postal" : map.cboPounds.Text = "Lbs"
                          ' Address3 is a column the import adds when the file lacks one, so it
                          ' can be mapped though the file has none.
                          map.cboAdd3.Text = "Address3"
                          map.Button1.PerformClick()
                      End Sub
        Dim log As frmlog = Nothing
        Try
            UI.Run(Sub()
                       ShipTests.FillRecipient(f)
                       f.lstRates.Items.Clear()
                       f.importfile(path)
                       ' The log window of this import is taken to be the last one opened.
                       log = Application.OpenForms.OfType(Of frmlog).Last()
                   End Sub)
        Finally
            UI.OnDialog = Nothing
        End Try
        Dim lines = log.ListView1.Items.Cast(Of ListViewItem).ToList()
        Assert.Equal(2, lines.Count)
        ' The log lists rows in reverse of the file: B-2, whose street is empty, comes first with
        ' "false", and B-1 second with "true".
        Assert.Equal({"B-2", "false"}, {lines(0).Text, lines(0).SubItems(1).Text})
        Assert.Equal({"B-1", "true"}, {lines(1).Text, lines(1).SubItems(1).Text})
        ' Closed so later lookups of the last open log window don't find this one.
        UI.Run(Sub() log.Close())
    End Sub

    <Fact>
    Public Sub ReadCsvSplitsRowsOnTheLineBreakKeepsQuotedCommasAndAddsAddress3()
        ' The hook reads this variable when a dialog opens, so changing it before the third read
        ' makes that map dialog cancel.
        Dim answer = DialogResult.OK
        UI.OnDialog = Sub(d) If TypeOf d Is frmimportmap Then d.DialogResult = answer
        Dim path = IO.Path.GetTempFileName()
        Dim lf As DataTable = Nothing, crlf As DataTable = Nothing, cancelled As DataTable = Nothing
        Try
            UI.Run(Sub()
                       ' Line feeds only, with a quoted field holding a comma.
                       IO.File.WriteAllText(path, "id,company" & vbLf & "1,""A, B"" Ltd" & vbLf & "2,C" & vbLf)
                       lf = ReadCSV(path)
                       IO.File.WriteAllText(path, "id,company,Address3" & vbCrLf & "1,D,Unit 4" & vbCrLf)
                       crlf = ReadCSV(path)
                       answer = DialogResult.Cancel
                       cancelled = ReadCSV(path)
                   End Sub)
        Finally
            UI.OnDialog = Nothing
        End Try
        Assert.Equal(2, lf.Rows.Count)
        ' Address3 is added after the file's own columns when the file has none.
        Assert.Equal({"id", "company", "Address3"}, lf.Columns.Cast(Of DataColumn).Select(Function(c) c.ColumnName))
        ' The quoted field stays one field, losing its comma and quotes: "A, B" Ltd becomes A B
        ' Ltd.
        Assert.Equal("A B Ltd", lf.Rows(0)("company"))
        Assert.Equal("2", lf.Rows(1)("id"))
        Assert.Equal(1, crlf.Rows.Count)
        ' A file that already has Address3 keeps three columns, with no second Address3.
        Assert.Equal(3, crlf.Columns.Count)
        Assert.Equal("Unit 4", crlf.Rows(0)("Address3"))
        ' Cancelling the map dialog gives Nothing instead of a table.
        Assert.Null(cancelled)
    End Sub

    <Fact>
    Public Sub HelpOpensTheHelpWindow()
        Dim f = Session.Main()
        UI.Run(Sub() f.tsHelp.PerformClick())
        ' LastOrDefault gives Nothing when no help window opened, so the assertion fails with a
        ' plain message.
        Dim help = Application.OpenForms.OfType(Of frmbrowser).LastOrDefault()
        Assert.NotNull(help)
        UI.Run(Sub() help.Close())
    End Sub
End Class
