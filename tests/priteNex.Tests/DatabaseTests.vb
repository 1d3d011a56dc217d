''' <summary>
''' The database starts of the settings page against the local MariaDB orders database, reached
''' through its ODBC DSN as the program reaches a user's database (stubs/setup.sh).
''' </summary>
Public Class DatabaseTests
    Friend Shared Sub UseLocalDatabase(f As frmMain)
        f.TabControl1.SelectedIndex = 3
        f.tcSettings.SelectedIndex = 4
        f.txtDSNName.Text = "orders" : f.txtUserName.Text = "orders" : f.txtPassword.Text = "orders-pass"
        f.txtsql_pull.Text = "select packageid, company, address, city, state, zip from orders where packageid = @ID"
        f.txtsql_PL.Text = "select sku, description, quantity from orders where packageid = '@ID' order by line"
    End Sub

    <Fact>
    Public Sub MapLookupOffersTheQueryColumnsAndSavesAMapping()
        Dim f = Session.Main()
        Dim offered As New List(Of String)
        ' Records the columns the map dialog offers, then maps company and zip and saves.
        UI.OnDialog = Sub(d)
                          Dim map = TryCast(d, frmMap)
                          If map Is Nothing Then Exit Sub
                          offered.AddRange(map.cboCompany.Items.Cast(Of String))
                          map.cboCompany.Text = "company"
                          map.cboZip.Text = "zip"
                          map.Button1.PerformClick()
                      End Sub
        Try
            UI.Run(Sub()
                       UseLocalDatabase(f)
                       f.txtPLid.Text = "1001"
                       f.cmdMapLookup.PerformClick()
                   End Sub)
        Finally
            UI.OnDialog = Nothing
        End Try
        ' A blank choice comes first, then the pull query's select list in its order.
        Assert.Equal({"", "packageid", "company", "address", "city", "state", "zip"}, offered)
        Assert.Equal("company", My.Settings.map_company)
        Assert.Equal("zip", My.Settings.map_zip)
    End Sub

    <Fact>
    Public Sub PackingListDataHoldsTheLinesOfOnePackageAndAQuotedIdMatches()
        Dim f = Session.Main()
        Dim plain As DataTable = Nothing, quoted As DataTable = Nothing, unquotedQuery As DataTable = Nothing
        UI.Run(Sub()
                   UseLocalDatabase(f)
                   plain = getplData("1001")
                   ' The apostrophe in this id has to work inside the quoted '@ID' of the
                   ' packing-list query.
                   quoted = getplData("O'BRIEN-1003")
                   ' A query that leaves @ID unquoted gets the id as a value too.
                   f.txtsql_PL.Text = "select sku, description, quantity from orders where packageid = @ID order by line"
                   unquotedQuery = getplData("O'BRIEN-1003")
               End Sub)
        ' On Nothing, the failure message carries the messages the program showed.
        Assert.True(plain IsNot Nothing, String.Join(" | ", UI.Messages))
        Assert.Equal(3, plain.Rows.Count)
        Assert.Equal(3, quoted.Rows.Count)
        Assert.True(unquotedQuery IsNot Nothing, String.Join(" | ", UI.Messages))
        Assert.Equal(3, unquotedQuery.Rows.Count)
        Assert.Equal({"sku", "description", "quantity"}, plain.Columns.Cast(Of DataColumn).Select(Function(c) c.ColumnName))
    End Sub

    <Fact>
    Public Sub PrintedPackingListHoldsThePackageLines()
        Dim f = Session.Main()
        ' The printer text builds up over tests, so only what comes after this length is checked.
        Dim before = PrinterText().Length
        UI.Run(Sub()
                   UseLocalDatabase(f)
                   f.txtPLid.Text = "O'BRIEN-1003"
                   ' The report printer box is on settings tab 3, so that tab is shown to set it
                   ' and tab 4 is shown again to print.
                   f.tcSettings.SelectedIndex = 3
                   f.txtreportPrinter.Text = "localhost"
                   f.tcSettings.SelectedIndex = 4
                   f.cmdPrintPL.PerformClick()
               End Sub)
        ' The print reaches the printer after the click returns, so its text is awaited.
        Assert.True(UI.WaitFor(Function() PrinterText().Length > before), "the printer got no packing list")
        Dim printed = PrinterText().Substring(before)
        For Each r As DataRow In getplData("O'BRIEN-1003").Rows
            Assert.Contains(r("sku").ToString, printed)
        Next
        ' The first sku of package 1001 must be absent, so the list holds only the asked package.
        Assert.DoesNotContain(getplData("1001").Rows(0)("sku").ToString, printed)
    End Sub
End Class
