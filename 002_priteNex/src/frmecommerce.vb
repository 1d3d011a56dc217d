Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq

''' <summary>
''' The store window: the stores kept in My.Settings.ecommerce, their orders, and the order whose
''' address goes into the main window's recipient boxes.
''' </summary>
Public Class frmecommerce

    ''' <summary>
    ''' The store order last put into the main window's recipient boxes. Ship pushes the label's
    ''' tracking number to its store through ecommerce.updatetracking.
    ''' </summary>
    Public Shared currentorder As ecommerce.record

    ''' <summary>
    ''' These names are the top-level keys of the ecommerce setting and the first column of the
    ''' store list. cmdEdit_Click, getorders, getorder and storeclass compare them case-sensitively
    ''' in Select Case, so a type must be spelled the same in every place, including the lower-case
    ''' v of "veraCore".
    ''' </summary>
    Private Shared ReadOnly storetypes As String() = {"Amazon", "BigCommerce", "Shopify", "NetSuite", "Volusion", "Ebay", "Magento", "WooCommerce", "veraCore", "Kodak"}

    Private Sub frmecommerce_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' myapp can be Nothing at this point, so the icon is copied only when the main window
        ' exists.
        If myapp IsNot Nothing Then Me.Icon = myapp.Icon
        ' frmNewEcommerce adds to the array of the store's type, so each type starts with one.
        If My.Settings.ecommerce = "" Then
            ' Builds {"Amazon": [], "BigCommerce": [], ...} with one empty array per type. This
            ' happens only when the setting is empty; a saved setting that lacks some type is left
            ' as it is.
            Dim seed As New JObject
            For Each t As String In storetypes
                seed.Add(t, New JArray)
            Next
            ' The handler is attached only after this assignment, so the write raises no refresh
            ' and liststores is called directly below.
            My.Settings.ecommerce = seed.ToString
            My.Settings.Save()
        End If
        liststores()
        ' My.Settings outlives this form, so FormClosed removes the handler again; otherwise a
        ' closed window would still be rebuilt on every settings change.
        AddHandler My.Settings.PropertyChanged, AddressOf settingchanged
    End Sub

    ''' <summary>The store forms save the setting themselves; the list follows it.</summary>
    Private Sub settingchanged(sender As Object, e As ComponentModel.PropertyChangedEventArgs)
        ' Any write of the ecommerce setting rebuilds the list, including cmdDownload_Click's own
        ' save, which is how new lastcall values reach the third column.
        If e.PropertyName = "ecommerce" Then liststores()
    End Sub

    Private Sub frmecommerce_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        RemoveHandler My.Settings.PropertyChanged, AddressOf settingchanged
        ' Cleared only when the shared reference still points at this instance, so a newer window
        ' stored there is left alone.
        If myecommerce Is Me Then myecommerce = Nothing
    End Sub

    Private Sub liststores()
        ' The list is rebuilt from the setting text each time, so any selection in lstStores is
        ' lost on every change.
        lstStores.Items.Clear()
        ' Without a target type, the parse of a JSON object yields a JObject; a setting that is
        ' not a JSON object fails at this assignment.
        Dim stores As JObject = JsonConvert.DeserializeObject(My.Settings.ecommerce)
        For Each t As JProperty In stores.Properties
            ' Each element of a type's array is cast to JObject, so an entry that is not an object
            ' throws here.
            For Each store As JObject In t.Value
                ' The columns are type, Name and lastcall; a missing key shows as an empty cell
                ' because field returns "".
                Dim item As New ListViewItem({t.Name, field(store, "Name"), field(store, "lastcall")})
                ' The parsed entry rides in Tag. cmdEdit_Click and cmdFindOrder_Click read it back
                ' from there as the store's settings.
                item.Tag = store
                lstStores.Items.Add(item)
            Next
        Next
    End Sub

    Private Shared Function field(store As JObject, name As String) As String
        ' Returns "" for both a Nothing entry and an absent key, so callers never have to test for
        ' Nothing themselves.
        If store Is Nothing OrElse store(name) Is Nothing Then Return ""
        Return store(name).ToString
    End Function

    Private Sub cmdAdd_Click(sender As Object, e As EventArgs) Handles cmdAdd.Click
        ' Modal. The list refreshes through settingchanged once the new store is saved, not
        ' through any code after ShowDialog.
        Dim add As New frmNewEcommerce
        add.ShowDialog(Me)
    End Sub

    ''' <summary>Shows editecommerce with the selected store's entry, on the panel of its type.</summary>
    Private Sub cmdEdit_Click(sender As Object, e As EventArgs) Handles cmdEdit.Click
        ' With no store selected, Edit does nothing.
        If lstStores.SelectedItems.Count = 0 Then Exit Sub
        Dim type As String = lstStores.SelectedItems(0).Text
        Dim store As JObject = lstStores.SelectedItems(0).Tag
        Dim ed As New editecommerce
        ed.edittype = type
        ' The key has the form type~Name; for example, a Shopify entry named Main becomes
        ' "Shopify~Main".
        ed.currentstore = type & "~" & field(store, "Name")
        Dim pnl As Panel = Nothing
        Select Case type
            Case "Amazon"
                pnl = ed.pnlAmz
                ed.txtAmzName.Text = field(store, "Name")
                ed.txtAmazonKey.Text = field(store, "Key")
                ed.txtMWSAuth.Text = field(store, "Token")
            Case "BigCommerce"
                pnl = ed.pnlBigCommerce
                ed.txtBcName.Text = field(store, "Name")
                ed.txtBCKey.Text = field(store, "Key")
                ed.txtBCUrl.Text = field(store, "url")
                ed.txtBCusername.Text = field(store, "user")
            Case "Shopify"
                pnl = ed.pnlShopify
                ed.txtshopname.Text = field(store, "Name")
                ed.txtShopKey.Text = field(store, "Key")
                ed.txtShopDomain.Text = field(store, "Domain")
                ed.txtShopSecret.Text = field(store, "Secret")
            Case "NetSuite"
                pnl = ed.pnlNetSuite
                ed.txtNsName.Text = field(store, "Name")
                ed.txtNsEmail.Text = field(store, "Email")
                ed.txtNsPassword.Text = field(store, "Password")
                ed.txtNsAccount.Text = field(store, "Account")
                ed.txtNsAppId.Text = field(store, "AppId")
            Case "Volusion"
                pnl = ed.pnlVolusion
                ed.txtVolusionName.Text = field(store, "Name")
                ed.txtVolusionEmail.Text = field(store, "Email")
                ed.txtVolusionPassword.Text = field(store, "Password")
                ed.txtVolusionSite.Text = field(store, "Site")
            Case "Ebay"
                pnl = ed.pnlEbay
                ' An eBay entry shows only its seller name.
                ed.txtEbaySeller.Text = field(store, "Name")
                ' The token goes into the seller box's Tag, so it travels with the editor without
                ' being shown.
                ed.txtEbaySeller.Tag = field(store, "Token")
            Case "Magento"
                pnl = ed.pnlMagento
                ed.txtmagentoname.Text = field(store, "Name")
                ed.txtMagentoUrl.Text = field(store, "Url")
                ed.txtMagentouser.Text = field(store, "User")
                ed.txtMagentoKey.Text = field(store, "Key")
            Case "WooCommerce"
                pnl = ed.pnlWooCommerce
                ed.txtWooName.Text = field(store, "Name")
                ed.txtWooSite.Text = field(store, "Site")
                ed.txtWooSecret.Text = field(store, "Secret")
                ed.txtWooKey.Text = field(store, "Key")
            Case "veraCore"
                pnl = ed.pnlVeraCore
                ed.txtVeraCoreName.Text = field(store, "Name")
                ' veraCore reuses the Site, Secret and Key slots used by WooCommerce: the RHU box
                ' gets Site, the password box Secret and the user box Key. storeclass reads the
                ' same keys back.
                ed.txtVeraCoreRHU.Text = field(store, "Site")
                ed.txtVeraCorePassword.Text = field(store, "Secret")
                ed.txtVeraCoreUser.Text = field(store, "Key")
            Case "Kodak"
                pnl = ed.pnlKodak
                ed.txtKodakName.Text = field(store, "Name")
                ' Kodak follows the same Site/Secret/Key mapping as veraCore.
                ed.txtKodakUrl.Text = field(store, "Site")
                ed.txtKodakPass.Text = field(store, "Secret")
                ed.txtKodakUser.Text = field(store, "Key")
        End Select
        ' A type not handled above leaves pnl as Nothing, and the editor is then never shown.
        If pnl Is Nothing Then Exit Sub
        For Each c As Control In ed.Controls
            ' Only the chosen panel stays visible; every other Panel directly on the editor is
            ' hidden.
            If TypeOf c Is Panel Then c.Visible = c Is pnl
        Next
        ' Moves the panel to the editor's top-left corner, so the size worked out next fits it.
        pnl.Location = New Point(2, 1)
        ' Width runs to Button2's right edge plus 4 and height to the panel's bottom plus 4. For
        ' example, a panel ending at y=300 gives a 304-pixel-high editor.
        ed.Size = New Size(ed.Button2.Right + 4, pnl.Bottom + 4)
        For Each old As Control In pnlEdit.Controls
            old.Dispose()
        Next
        ' Empties pnlEdit so that it holds only the new editor.
        pnlEdit.Controls.Clear()
        pnlEdit.Controls.Add(ed)
    End Sub

    ''' <summary>
    ''' Downloads the orders of every store through its type's class, keeps each in ec_orders.json
    ''' and lists it. A record gets its store entry and type where the class leaves them unset; a
    ''' store whose download went through gets a new lastcall.
    ''' </summary>
    Private Sub cmdDownload_Click(sender As Object, e As EventArgs) Handles cmdDownload.Click
        ' This is a fresh parse, separate from the objects in the list Tags. The lastcall values
        ' set below go into this copy, which is saved as a whole at the end.
        Dim stores As JObject = JsonConvert.DeserializeObject(My.Settings.ecommerce)
        Dim failed As New List(Of String)
        ' The download runs on the UI thread, so the window does not respond until every store has
        ' been tried.
        Cursor = Cursors.WaitCursor
        For Each t As JProperty In stores.Properties
            For Each store As JObject In t.Value
                ' Each store has its own Try, so one failing store does not stop the others. A
                ' failed store skips the lastcall update and keeps its old date for the next run.
                Try
                    Dim orders As ecommerce = getorders(t.Name, store)
                    ' getorders returns Nothing for eBay and for any unlisted type; these are
                    ' skipped without a new lastcall.
                    If orders Is Nothing Then Continue For
                    For Each r As ecommerce.record In orders.records
                        If r Is Nothing Then Continue For
                        ' The store entry is kept in the record so that useorder can later rebuild
                        ' the store's class, as it does for NetSuite.
                        If r.account Is Nothing Then r.account = store
                        If r.source Is Nothing Then r.source = t.Name
                        ' Saved before listing, so the order is also found by cmdFindOrder_Click's
                        ' local search later.
                        r.save()
                        listorder(r)
                    Next
                    ' Stored as a Date value in the entry; getorders reads it back with CDate on
                    ' the next download.
                    store("lastcall") = Now
                Catch ex As Exception
                    ' A WooCommerce refusal reaches here inside the Task's AggregateException.
                    failed.Add(t.Name & " " & field(store, "Name") & ": " & If(TypeOf ex Is AggregateException, ex.InnerException, ex).Message)
                End Try
            Next
        Next
        Cursor = Cursors.Default
        ' Saved even when every store failed, since the stores that succeeded still need their new
        ' lastcall. The write also triggers settingchanged and so liststores.
        My.Settings.ecommerce = stores.ToString
        My.Settings.Save()
        If failed.Count > 0 Then MsgBox("Orders could not be downloaded from" & vbNewLine & String.Join(vbNewLine, failed))
    End Sub

    ''' <summary>The store's orders since its lastcall, or Nothing for a type with no order code (eBay).</summary>
    Private Function getorders(type As String, store As JObject) As ecommerce
        ' Converted before the type is checked, so every type needs a lastcall that CDate accepts.
        ' This includes types that never use it; a bad value throws into cmdDownload_Click's
        ' Catch.
        Dim lastcall As Date = CDate(store("lastcall"))
        Select Case type
            Case "Amazon"
                ' Amazon is asked only for orders in the Unshipped and PartiallyShipped states
                ' since lastcall.
                Return New amazon().getorders(field(store, "Key"), field(store, "Token"), lastcall, "Unshipped,PartiallyShipped", True)
            Case "BigCommerce"
                ' BigCommerce gets lastcall as text in the current culture's date format.
                Return New clsbigCommerce(field(store, "url"), field(store, "Key")).getorders(field(store, "user"), CStr(lastcall))
            Case "Shopify"
                ' Entries that lack Pass or any other key pass "" to the client.
                Return New shopifyClient(field(store, "Domain"), field(store, "Key"), field(store, "Pass"), field(store, "Secret")).getordersbydate(lastcall)
            Case "NetSuite"
                ' NetSuite is given the current time, not lastcall.
                Return storeclass(type, store).getorders(CStr(Now))
            Case "Volusion"
                Return storeclass(type, store).getorders(CStr(lastcall))
            Case "Magento"
                ' Magento is asked for orders in the Processing state, with no date limit.
                Return New magento().getorders(field(store, "Url"), "Processing", field(store, "User"), field(store, "Key"))
            Case "WooCommerce", "veraCore", "Kodak"
                ' These three types take no argument; the object from storeclass already carries
                ' the store's credentials.
                Return storeclass(type, store).getorders()
        End Select
        Return Nothing
    End Function

    ''' <summary>One order from the store by its id, for the types whose class can look one up.</summary>
    Private Function getorder(type As String, store As JObject, id As String) As ecommerce.record
        Select Case type
            ' For these types the class's lookup already returns a single record.
            Case "NetSuite", "Volusion", "veraCore", "Kodak"
                Return storeclass(type, store).getorder(id)
            Case "Magento"
                Return New magento().getorder(field(store, "Url"), "Processing", field(store, "User"), field(store, "Key"), id)
            Case "WooCommerce"
                ' WooCommerce's lookup returns a whole order set, of which the first record is
                ' taken. An empty set throws, and cmdFindOrder_Click reports this as a failed
                ' lookup.
                Return storeclass(type, store).getorder(id).records(0)
        End Select
        ' Amazon, BigCommerce, Shopify and eBay cannot be searched by id; Nothing here leads to
        ' the "not found" message.
        Return Nothing
    End Function

    ''' <summary>The class of a store type that keeps the store's account in its fields, set up for the entry.</summary>
    Private Shared Function storeclass(type As String, store As JObject) As Object
        ' The return type is Object, so calls such as getorders and getorder on the result are
        ' resolved at run time.
        Select Case type
            Case "NetSuite"
                ' The NetSuite account number goes both to the constructor and to the account
                ' field.
                Return New netsuite(field(store, "Account")) With {.appid = field(store, "AppId"), .email = field(store, "Email"), .password = field(store, "Password"), .account = field(store, "Account")}
            Case "Volusion"
                Return New volusion With {.email = field(store, "Email"), .password = field(store, "Password"), .site = field(store, "Site")}
            Case "WooCommerce"
                Return New woocommerce With {.key = field(store, "Key"), .secret = field(store, "Secret"), .site = field(store, "Site")}
            Case "veraCore"
                Return New veraCore With {.key = field(store, "Key"), .secret = field(store, "Secret"), .site = field(store, "Site")}
            Case "Kodak"
                Return New clsKodak With {.key = field(store, "Key"), .secret = field(store, "Secret"), .site = field(store, "Site")}
        End Select
        ' Only the five types above have a class here; callers use storeclass only for those
        ' types.
        Return Nothing
    End Function

    Private Function listorder(r As ecommerce.record) As ListViewItem
        ' The key source~orderid, for example "Shopify~1001", makes a downloaded order replace its
        ' earlier row. Two stores of one type with the same order id share a key.
        Dim key As String = r.source & "~" & r.orderid
        If lstOrders.Items.ContainsKey(key) Then lstOrders.Items.RemoveByKey(key)
        Dim item As New ListViewItem({r.source, r.orderid, r.orderdate, r.attn, r.company, r.city, r.state, r.status})
        item.Name = key
        item.Tag = r
        lstOrders.Items.Add(item)
        ' Returned so that cmdFindOrder_Click can select and scroll to the row.
        Return item
    End Function

    Private Sub cmdUseOrder_Click(sender As Object, e As EventArgs) Handles cmdUseOrder.Click, lstOrders.DoubleClick
        If lstOrders.SelectedItems.Count = 0 Then Exit Sub
        ' Tag holds the ecommerce.record that listorder stored.
        useorder(lstOrders.SelectedItems(0).Tag)
    End Sub

    ''' <summary>
    ''' Puts the order's address into the recipient boxes and remembers it for Ship. A NetSuite
    ''' order also opens frmnsShip with its lines, all picked, for the fulfilment.
    ''' </summary>
    Private Sub useorder(r As ecommerce.record)
        myapp.txtCompany.Text = r.company
        myapp.txtAttn.Text = r.attn
        myapp.txtAdd1.Text = r.address1
        myapp.txtAdd2.Text = r.address2
        myapp.txtAdd3.Text = r.address3
        myapp.txtCity.Text = r.city
        myapp.txtState.Text = r.state
        myapp.txtZip.Text = r.zip
        ' An empty country keeps whatever the country box already held.
        If r.country <> "" Then myapp.txtCountry.Text = r.country
        myapp.txtPhone.Text = r.phone
        myapp.txtEmail.Text = r.email
        ' Kept in the shared field so that Ship can send this order's tracking number back to its
        ' store.
        currentorder = r
        myapp.updatestatus("Shipping " & r.source & " order " & r.orderid)
        ' Switches the main window to its first tab, where the recipient boxes were just filled.
        myapp.TabControl1.SelectedIndex = 0
        myapp.Activate()
        ' Compared in lower case, so the source matches whether it is stored as "NetSuite" or
        ' "netsuite".
        If r.source.ToLower = "netsuite" Then
            Dim pick As New frmnsShip
            ' The NetSuite class is rebuilt from the store entry kept in the record, so r.account
            ' must be that entry. The lines are loaded before the form is shown.
            pick.showorder(storeclass("NetSuite", r.account), r.orderid)
            pick.Show()
        End If
    End Sub

    ''' <summary>Finds the order in ec_orders.json, else asks the selected store for it.</summary>
    Private Sub cmdFindOrder_Click(sender As Object, e As EventArgs) Handles cmdFindOrder.Click
        ' Surrounding spaces are ignored, and an empty box does nothing.
        Dim id As String = txtFindOrder.Text.Trim
        If id = "" Then Exit Sub
        ' The locally saved orders are searched first; a store is contacted only when the order is
        ' not there.
        Dim r As ecommerce.record = New ecommerce().findorder(id)
        If r Is Nothing Then
            If lstStores.SelectedItems.Count = 0 Then
                MsgBox("Order " & id & " is not among the downloaded orders." & vbNewLine & "Select a store to look it up there.")
                Exit Sub
            End If
            Dim type As String = lstStores.SelectedItems(0).Text
            Dim store As JObject = lstStores.SelectedItems(0).Tag
            Try
                ' Lookup errors are caught here, so a failing store shows a message instead of
                ' ending the click handler.
                r = getorder(type, store, id)
            Catch ex As Exception
                MsgBox("Looking up order " & id & " failed:" & vbNewLine & ex.Message)
                Exit Sub
            End Try
            ' A record without an orderid counts as not found, as does Nothing.
            If r Is Nothing OrElse r.orderid Is Nothing Then
                MsgBox("Order " & id & " was not found in " & type & " " & field(store, "Name"))
                Exit Sub
            End If
            ' Filled in the same way as in cmdDownload_Click, so a looked-up order is saved and
            ' listed like a downloaded one.
            If r.account Is Nothing Then r.account = store
            If r.source Is Nothing Then r.source = type
            r.save()
        End If
        ' listorder replaces any row with the same key. The earlier selection is cleared so that
        ' only this order ends up selected.
        Dim item As ListViewItem = listorder(r)
        lstOrders.SelectedItems.Clear()
        item.Selected = True
        item.EnsureVisible()
    End Sub

    Private Sub cmdExport_Click(sender As Object, e As EventArgs) Handles cmdExport.Click
        If lstOrders.SelectedItems.Count = 0 Then
            MsgBox("Select the orders to export")
            Exit Sub
        End If
        If SaveFileDialog1.ShowDialog(Me) <> DialogResult.OK Then Exit Sub
        Dim lines As New List(Of String)
        ' Only the selected rows are exported, one getcsv line per record, in selection order and
        ' with no header row.
        For Each item As ListViewItem In lstOrders.SelectedItems
            lines.Add(CType(item.Tag, ecommerce.record).getcsv())
        Next
        ' WriteAllLines replaces an existing file rather than appending to it.
        IO.File.WriteAllLines(SaveFileDialog1.FileName, lines)
        MsgBox(lines.Count & " orders exported to " & SaveFileDialog1.FileName)
    End Sub
End Class
