Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq

''' <summary>
''' Runs a shipping desk from one form. A rate quote fills lstRates, and the selected row's carrier
''' and service feed both single labels (cmdShip) and batch labels (importfile). txtTracking then
''' holds the tracking number that void and reprint act on; a double-click on a history row can also
''' fill it. Each web call sends a JSON string through myws and parses the JSON reply, and failures
''' appear in message boxes. Scale readings and scanned addresses are only written into text boxes,
''' while packing-list lookup, mapping and printing go to a database through pulldata or getplData.
''' </summary>
Public Class frmMain
    ''' <summary>
    ''' Package types offered in cboPackageType: the custom types named through addMts.
    ''' </summary>
    Private packagetypes As New List(Of mailtype)

    ''' <summary>
    ''' Handlers running on other threads reach this through BeginInvoke, as cmdWeigh does, since it
    ''' writes straight to a control.
    ''' </summary>
    Public Sub updatestatus(msg As String)
        tsStatus.Text = msg
    End Sub

    ''' <summary>
    ''' The account fields sent with history, fund and address book requests.
    ''' </summary>
    Private Function accountjson() As JObject
        ' A new object is built on every call, so cmdFund can add its amount without that field
        ' reaching the history or address book requests.
        Dim j As New JObject
        j.Add("username", My.Settings.username)
        j.Add("password", My.Settings.password)
        j.Add("accountid", profile.GetValue("AC_BASE"))
        Return j
    End Function

    ''' <summary>
    ''' Sends label text to the label printer: raw TCP to port 9100 of the printer host when one is
    ''' set, else through the spooler to the named printer.
    ''' </summary>
    Private Sub printlabel(label As String)
        ' The same object type serves both branches: server holds a host in one and a printer name
        ' in the other, chosen only by whether pathToPrinter is empty.
        Dim zp As New ZebraLabels.ZebraPrint
        If My.Settings.pathToPrinter <> "" Then
            zp.server = My.Settings.pathToPrinter
            zp.data = label
            zp.exec()
        Else
            zp.server = My.Settings.printername
            zp.Write(label)
            zp.EndWrite()
        End If
    End Sub

    Private Sub cmdRates_Click(sender As Object, e As EventArgs) Handles cmdRates.Click
        ' Clearing comes before the call, so a failed quote leaves no stale rows that cmdShip
        ' could ship against.
        lstRates.Items.Clear()
        Try
            Dim reply As JObject = JObject.Parse(myws.getRates(getRatesRequestJSON()))
            ' A normal reply is the bare carrier map, so the mere presence of a success key is
            ' treated as an error reply.
            If reply("success") IsNot Nothing Then
                MsgBox(reply("message").ToString, MsgBoxStyle.Exclamation, "Rates")
                Exit Sub
            End If
            ' Carrier -> service -> price, the shape of classofmails; a price may be a number or text.
            For Each carrier As JProperty In reply.Properties
                For Each service As JProperty In carrier.Value.Children(Of JProperty)()
                    Dim li As New ListViewItem(carrier.Name)
                    li.SubItems.Add(service.Name)
                    ' CDbl accepts a numeric token or numeric text, so "7.5" shows as 7.50.
                    ' Non-numeric text throws into the catch below, and any rows added before it
                    ' stay in the list.
                    li.SubItems.Add(CDbl(service.Value).ToString("0.00"))
                    lstRates.Items.Add(li)
                Next
            Next
            updatestatus(lstRates.Items.Count & " services")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Rates")
        End Try
    End Sub

    Private Sub cmdShip_Click(sender As Object, e As EventArgs) Handles cmdShip.Click
        ' Carrier and service come only from the selected rates row, so shipping requires a quote
        ' first.
        If lstRates.SelectedItems.Count = 0 Then
            MsgBox("Get the rates and pick a service first.", MsgBoxStyle.Exclamation, "Ship")
            Exit Sub
        End If
        Dim carrier As String = lstRates.SelectedItems(0).Text
        Dim service As String = lstRates.SelectedItems(0).SubItems(1).Text
        Try
            ' The label request starts from the same rates request and then adds addresses and the
            ' chosen service. The label therefore matches the quote only if the form has not
            ' changed since.
            Dim req As JObject = JObject.Parse(getRatesRequestJSON())
            req.Add("from", json_decode(fromaddress()))
            req.Add("to", json_decode(toaddress()))
            req.Add("carrier", carrier)
            req.Add("service", service)
            ' ToUpper makes the carrier match case-insensitive. DAP data is added only when the
            ' UPS DAP key is set.
            If carrier.ToUpper.Contains("UPS") AndAlso My.Settings.upsDapKey <> "" Then addDap(req)
            Dim reply As JObject = JObject.Parse(myws.createLabel(req.ToString))
            If reply("success").ToString <> "true" Then
                MsgBox(reply("message").ToString, MsgBoxStyle.Exclamation, "Ship")
                Exit Sub
            End If
            ' Keeping the number in txtTracking is what lets void and reprint act on this shipment
            ' afterwards.
            txtTracking.Text = reply("tracking").ToString
            printlabel(reply("label").ToString)
            updatestatus("Shipped " & txtTracking.Text & ", cost " & reply("cost").ToString)
            ' A recipient taken from a store order gets its tracking number sent back to that store.
            If frmecommerce.currentorder IsNot Nothing Then
                ' Clearing currentorder after the update stops a later, unrelated shipment from
                ' being posted to the same store order.
                Call New ecommerce().updatetracking(frmecommerce.currentorder, txtTracking.Text, carrier, service)
                frmecommerce.currentorder = Nothing
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Ship")
        End Try
    End Sub

    Private Sub cmdVoid_Click(sender As Object, e As EventArgs) Handles cmdVoid.Click
        Try
            ' Void acts on whatever text is in txtTracking, whether it came from a shipment, the
            ' history grid or the keyboard. IIf picks the icon from the reply's success value.
            Dim reply As JObject = JObject.Parse(myws.void(getvoidreq(txtTracking.Text)))
            MsgBox(reply("message").ToString, IIf(reply("success").ToString = "true", MsgBoxStyle.Information, MsgBoxStyle.Exclamation), "Void")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Void")
        End Try
    End Sub

    Private Sub cmdReprint_Click(sender As Object, e As EventArgs) Handles cmdReprint.Click
        Try
            Dim reply As JObject = JObject.Parse(myws.reprint(txtTracking.Text))
            If reply("success").ToString = "true" Then
                printlabel(reply("label").ToString)
                updatestatus("Reprinted " & txtTracking.Text)
            Else
                MsgBox(reply("message").ToString, MsgBoxStyle.Exclamation, "Reprint")
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Reprint")
        End Try
    End Sub

    Private Sub cmdHistory_Click(sender As Object, e As EventArgs) Handles cmdHistory.Click
        Try
            ' The reply is read as a DataSet, and only its first table is shown.
            Dim ds As DataSet = JsonConvert.DeserializeObject(Of DataSet)(myws.shipHistory(accountjson().ToString))
            dgvHistory.DataSource = ds.Tables(0)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "History")
        End Try
    End Sub

    Private Sub dgvHistory_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgvHistory.CellDoubleClick
        ' A RowIndex of -1 means the header was double-clicked, which has no tracking value.
        If e.RowIndex < 0 Then Exit Sub
        ' This depends on the history table having a column named tracking.
        txtTracking.Text = dgvHistory.Rows(e.RowIndex).Cells("tracking").FormattedValue
        TabControl1.SelectedIndex = 0
    End Sub

    Private Sub cmdFund_Click(sender As Object, e As EventArgs) Handles cmdFund.Click
        Try
            Dim req As JObject = accountjson()
            ' The amount goes out as the raw text typed, with no numeric check here.
            req.Add("amount", txtFundAmount.Text)
            Dim reply As JObject = JObject.Parse(myws.fund(req.ToString))
            If reply("success").ToString = "true" Then
                lblBalance.Text = "Balance: " & reply("balance").ToString
            Else
                MsgBox(reply("message").ToString, MsgBoxStyle.Exclamation, "Fund")
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Fund")
        End Try
    End Sub

    Private Sub cmdAddressBook_Click(sender As Object, e As EventArgs) Handles cmdAddressBook.Click
        Try
            Dim book As New frmaddressbook
            ' ds is set before ShowDialog so the dialog already has the data when it opens.
            book.ds = JsonConvert.DeserializeObject(Of DataSet)(myws.addressBook(accountjson().ToString))
            book.ShowDialog(Me)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Address book")
        End Try
    End Sub

    Private Sub cmdSaveRecipient_Click(sender As Object, e As EventArgs) Handles cmdSaveRecipient.Click
        Try
            myws.addtoaddressBook(toaddress())
            updatestatus("Recipient saved to the address book")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Address book")
        End Try
    End Sub

    Private Sub cmdAddPackage_Click(sender As Object, e As EventArgs) Handles cmdAddPackage.Click
        ' Val reads the leading number and gives 0 for text, so "12in" becomes 12 and "abc"
        ' becomes 0.
        Dim l As Double = Val(txtLength.Text), w As Double = Val(txtWidth.Text), h As Double = Val(txtHeight.Text)
        ' The prompt appears only when no saved type has exactly these three dimensions and the
        ' prompt is not turned off. For example, 12 x 10 x 8 against a saved 12 x 10 x 6 still
        ' prompts.
        If Not packagetypes.Exists(Function(m) m.length = l AndAlso m.width = w AndAlso m.height = h) AndAlso Not My.Settings.dontshowcustombox Then
            Dim custom As New addMts
            If custom.ShowDialog(Me) = DialogResult.OK AndAlso custom.txtCustomName.Text <> "" Then
                ' The type and the combo entry are appended together, which keeps list index and
                ' combo index aligned for cboPackageType_SelectedIndexChanged.
                packagetypes.Add(New mailtype("Custom", custom.txtCustomName.Text, 0, l, w, h, 0, custom.txtCustomName.Text, False, False, True, ""))
                cboPackageType.Items.Add(custom.txtCustomName.Text)
            End If
        End If
        Dim pkg As New JObject
        pkg.Add("pounds", txtLbs.Text)
        pkg.Add("ounces", txtOzs.Text)
        pkg.Add("length", txtLength.Text)
        pkg.Add("width", txtWidth.Text)
        pkg.Add("height", txtHeight.Text)
        pkg.Add("packageid", txtPackageID.Text)
        Dim li As New ListViewItem(txtLbs.Text & " lb " & txtOzs.Text & " oz")
        li.SubItems.Add(txtLength.Text & " x " & txtWidth.Text & " x " & txtHeight.Text)
        li.SubItems.Add(txtPackageID.Text)
        ' The package's compact JSON rides on the list item's Tag, so the row carries its own
        ' request data.
        li.Tag = pkg.ToString(Formatting.None)
        lstPackages.Items.Add(li)
    End Sub

    Private Sub cboPackageType_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboPackageType.SelectedIndexChanged
        If cboPackageType.SelectedIndex < 0 Then Exit Sub
        ' This relies on packagetypes and the combo items sharing the same order.
        Dim m As mailtype = packagetypes(cboPackageType.SelectedIndex)
        txtLength.Text = m.length
        txtWidth.Text = m.width
        txtHeight.Text = m.height
    End Sub

    Private Sub cmdImport_Click(sender As Object, e As EventArgs) Handles cmdImport.Click
        Dim ofd As New OpenFileDialog With {.Filter = "CSV files (*.csv)|*.csv|All files (*.*)|*.*"}
        If ofd.ShowDialog(Me) = DialogResult.OK Then importfile(ofd.FileName)
    End Sub

    ''' <summary>
    ''' Batch labels: each row of the file, mapped by the import_* settings, becomes one createLabel
    ''' request for the service picked in the rates list (the cheapest when none is picked).
    ''' </summary>
    Friend Sub importfile(path As String)
        ' A Nothing table ends the import with no request sent.
        Dim dt As DataTable = ReadCSV(path)
        If dt Is Nothing Then Exit Sub
        ' A blank mapping setting or a column missing from the file gives "", so unmapped fields
        ' go out empty instead of throwing.
        Dim col = Function(r As DataRow, name As String) If(name <> "" AndAlso dt.Columns.Contains(name), r(name).ToString.Trim, "")
        Dim rows As New JArray
        For Each r As DataRow In dt.Rows
            Dim req As JObject = JObject.Parse(getRatesRequestJSON())
            With My.Settings
                req("id") = col(r, .import_packageid)
                ' The id is echoed in each result, and it labels that row in the log.
                req("packageid") = req("id")
                req("pounds") = col(r, .import_lbs)
                req("ounces") = col(r, .import_ozs)
                req("length") = col(r, .import_length)
                req("width") = col(r, .import_width)
                req("height") = col(r, .import_height)
                ' packages is set to the text "[]", not a JSON array.
                req("packages") = "[]"
                Dim toaddr As New JObject
                toaddr.Add("company", col(r, .import_company))
                toaddr.Add("attn", col(r, .import_attn))
                toaddr.Add("address1", col(r, .import_add1))
                toaddr.Add("address2", col(r, .import_add2))
                toaddr.Add("address3", col(r, .import_add3))
                toaddr.Add("city", col(r, .import_city))
                toaddr.Add("state", col(r, .import_state))
                toaddr.Add("zip", col(r, .import_zip))
                toaddr.Add("country", col(r, .import_country))
                toaddr.Add("phone", col(r, .import_phone))
                toaddr.Add("email", col(r, .import_email))
                req.Add("to", toaddr)
            End With
            ' Every row ships from the same sender address.
            req.Add("from", json_decode(fromaddress()))
            ' The selection is read again for each row, so every row gets the same carrier and
            ' service.
            If lstRates.SelectedItems.Count > 0 Then
                req.Add("carrier", lstRates.SelectedItems(0).Text)
                req.Add("service", lstRates.SelectedItems(0).SubItems(1).Text)
            End If
            rows.Add(req)
        Next
        Try
            Dim log As New frmlog
            log.Show()
            ' The whole batch goes in one call. The reply must be an array of objects, one per
            ' request, each logged as it is read.
            For Each res As JObject In JArray.Parse(myws.createLabels(rows.ToString))
                ' Trim drops the joining space when one part is empty, so an empty tracking number
                ' with message "bad zip" logs as "bad zip".
                log.addline(res("id").ToString, res("success").ToString, (res("tracking").ToString & " " & res("message").ToString).Trim)
            Next
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Import")
        End Try
    End Sub

    Private Sub tsHelp_Click(sender As Object, e As EventArgs) Handles tsHelp.Click
        Dim help As New frmbrowser
        help.Show()
    End Sub

    ''' <summary>
    ''' Runs the lookup query (sql_pull) on the connection getplData uses: SqlClient to the SQL server
    ''' when no DSN is set, else ODBC through the DSN. @ID goes in as a parameter.
    ''' </summary>
    Private Function pulldata(id As String) As DataSet
        Dim ds As New DataSet
        Try
            ' An empty DSN box selects SqlClient. Otherwise ODBC is used, and Uid/PWD are added
            ' only when a user name is entered.
            If txtDSNName.Text = "" Then
                Using conn As New SqlClient.SqlConnection("user id=""" & txtUserName.Text & """;password=" & txtPassword.Text & ";data source=""" & txtServerName.Text & """;persist security info=False")
                    Dim cmd As New SqlClient.SqlCommand(My.Settings.sql_pull, conn)
                    ' The parameter is added only when the query text names @ID, so queries
                    ' without it still run.
                    If My.Settings.sql_pull.Contains("@ID") Then cmd.Parameters.AddWithValue("@ID", id)
                    Dim da As New SqlClient.SqlDataAdapter(cmd)
                    da.Fill(ds)
                End Using
            Else
                Using conn As New Odbc.OdbcConnection("DSN=" & txtDSNName.Text & IIf(txtUserName.Text <> "", ";Uid=" & txtUserName.Text & ";PWD=" & txtPassword.Text, ""))
                    ' ODBC takes positional ? markers, so @ID is replaced. addidparams receives
                    ' the original text, still holding @ID, along with the id.
                    Dim cmd As New Odbc.OdbcCommand(My.Settings.sql_pull.Replace("@ID", "?"), conn)
                    addidparams(cmd, My.Settings.sql_pull, id)
                    Dim da As New Odbc.OdbcDataAdapter(cmd)
                    da.Fill(ds)
                End Using
            End If
            Return ds
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Database")
            ' Nothing signals failure after the message is shown, and cmdMapLookup checks for it
            ' before opening the map.
            Return Nothing
        End Try
    End Function

    Private Sub cmdMapLookup_Click(sender As Object, e As EventArgs) Handles cmdMapLookup.Click
        Dim ds As DataSet = pulldata(txtPLid.Text)
        If ds Is Nothing Then Exit Sub
        Dim map As New frmMap
        map.ds = ds
        map.ShowDialog(Me)
    End Sub

    Private Sub cmdMapPL_Click(sender As Object, e As EventArgs) Handles cmdMapPL.Click
        Dim dt As DataTable = getplData(txtPLid.Text)
        If dt Is Nothing Then Exit Sub
        Dim map As New frmPlMapping
        ' The mapping form gets the DataSet that owns the table, not the table itself.
        map.ds = dt.DataSet
        map.ShowDialog(Me)
    End Sub

    Private Sub cmdPrintPL_Click(sender As Object, e As EventArgs) Handles cmdPrintPL.Click
        Dim dt As DataTable = getplData(txtPLid.Text)
        If dt Is Nothing Then Exit Sub
        Try
            Dim pl As New crQBPL
            pl.SetDataSource(dt)
            pl.PrintOptions.PrinterName = My.Settings.reportPrinter
            ' One copy, not collated, and pages 0 to 0, which Crystal Reports treats as every
            ' page.
            pl.PrintToPrinter(1, False, 0, 0)
            updatestatus("Packing list " & txtPLid.Text & " printed")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Packing list")
        End Try
    End Sub

    Private Sub cmdWeigh_Click(sender As Object, e As EventArgs) Handles cmdWeigh.Click
        ' Handlers are attached only when the scale object is first created; attaching them on
        ' every click would stack them and update the boxes repeatedly.
        If com Is Nothing Then
            com = New comscale
            ' The scale raises its events on the serial port's thread.
            AddHandler com.scalereadounces, Sub(lbs As Double, ozs As Double) BeginInvoke(Sub()
                                                                                               txtLbs.Text = lbs
                                                                                               txtOzs.Text = ozs
                                                                                           End Sub)
            AddHandler com.errmsg, Sub(msg As String) BeginInvoke(Sub() updatestatus(msg))
        End If
        ' Port settings are applied again on every click, so changes to the scale settings take
        ' effect without a restart.
        com.port = My.Settings.scale_Port
        com.baud = My.Settings.scale_BPS
        com.parity = My.Settings.scale_Parity
        com.databits = My.Settings.scale_DB
        com.stopbits = My.Settings.scale_SB
        com.transmit()
    End Sub

    Private Sub cmdScan_Click(sender As Object, e As EventArgs) Handles cmdScan.Click
        ' Using disposes the camera form once its address fields have been read.
        Using cam As New webcam
            cam.ShowDialog(Me)
            ' The camera path leaves only the picture (raw "Done"): it is read here.
            If cam.address.raw = "Done" Then cam.tesdecode(cam.address.img)
            ' An empty sname means nothing was recognised, and the address boxes keep their
            ' current text.
            If cam.address.sname <> "" Then
                txtCompany.Text = cam.address.sname
                txtAdd1.Text = cam.address.address
                txtCity.Text = cam.address.city
                txtState.Text = cam.address.state
                txtZip.Text = cam.address.zip
            End If
        End Using
    End Sub

    Private Sub cmdStores_Click(sender As Object, e As EventArgs) Handles cmdStores.Click
        ' One store window is reused while open and recreated once it has been closed and
        ' disposed.
        If myecommerce Is Nothing OrElse myecommerce.IsDisposed Then myecommerce = New frmecommerce
        myecommerce.Show()
        myecommerce.Activate()
    End Sub

    Private Sub cmdRegUps_Click(sender As Object, e As EventArgs) Handles cmdRegUps.Click
        ' The UPS registration forms are modal, so the main form waits until they close.
        Dim reg As New frmRegUps
        reg.ShowDialog(Me)
    End Sub

    Private Sub cmdRegUpsDAP_Click(sender As Object, e As EventArgs) Handles cmdRegUpsDAP.Click
        Dim reg As New frmRegUpsDAP
        reg.ShowDialog(Me)
    End Sub

End Class
