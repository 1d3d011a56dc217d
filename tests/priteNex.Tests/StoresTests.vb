Imports System.Text.RegularExpressions
Imports Newtonsoft.Json.Linq

''' <summary>
''' Stores and orders: a store added and tested in frmNewEcommerce, its orders downloaded in
''' frmecommerce, one used for the recipient and its tracking pushed to the store, each against the
''' store's stand-in (stubs/servers/modules).
''' </summary>
Public Class StoresTests
    ''' <summary>A fresh store window on the given stores, opened from the settings page's Stores button.</summary>
    Private Shared Function OpenStores(f As frmMain, stores As String) As frmecommerce
        ' Closing the previous window makes cmdStores open a new one, which is then read back
        ' through myecommerce.
        If myecommerce IsNot Nothing Then myecommerce.Close()
        ' The stores setting maps each store type to an array of its entries, and the new window
        ' lists what is set here.
        My.Settings.ecommerce = stores
        f.TabControl1.SelectedIndex = 3
        f.tcSettings.SelectedTab = f.tpStores
        ' The click is expected to assign myecommerce, which is returned as the click leaves it.
        f.cmdStores.PerformClick()
        Return myecommerce
    End Function

    ''' <summary>
    ''' Each row gives the store type, its tab in frmNewEcommerce, the tab's Test button, and the
    ''' boxes as name=value pairs joined by "|". It then gives the store's data file, the order ids
    ''' expected after a download, and whether the shipped tracking number should reach that file
    ''' (not for Volusion).
    ''' </summary>
    <Theory>
    <InlineData("Amazon", 0, "Button1", "txtAmzName=Candles|txtAmazonKey=A2SELLER7QX4|txtMWSAuth=amzn.mws.4ea38b7b-f563-7709-4bae-87aeaEXAMPLE", "amazon.json", "112-3345566-7788990 112-3345566-7788991 112-3345566-7788992", True)>
    <InlineData("BigCommerce", 1, "Button4", "txtBcName=Bakery|txtBCKey=a3f9c21be07d4e6b|txtBCUrl=https://localhost|txtBCusername=shipping-app", "bigcommerce.json", "118", True)>
    <InlineData("Shopify", 2, "Button6", "txtshopname=Mugs|txtShopKey=shpat_7d1e64c0a95b|txtShopDomain=localhost", "shopify.json", "5102451001 5102451002", True)>
    <InlineData("Volusion", 4, "Button2", "txtVolusionName=Soaps|txtVolusionEmail=owner@volusion-shop.example|txtVolusionPassword=A3065EE4B8A1BC5C|txtVolusionSite=localhost", "volusion.json", "3301 3302", False)>
    <InlineData("WooCommerce", 7, "Button8", "txtWooName=Prints|txtWooSite=https://localhost|txtWooKey=ck_4b7e1f09c2d3a8e5|txtWooSecret=cs_91d0a7f3e6b24c18", "woocommerce.json", "727 728", True)>
    <InlineData("NetSuite", 3, "cmdNsTest", "txtNsName=Harbor Line|txtNsEmail=shipping@harborline.example|txtNsPassword=Tide-Pack-2207|txtNsAccount=TSTDRV2207311|txtNsAppId=7A1C3E52-94B0-4D6F-8E21-5C0B9F3D6A74", "netsuite.json", "8841 8847", True)>
    <InlineData("Magento", 6, "Button7", "txtmagentoname=Kitchen|txtMagentoUrl=https://localhost|txtMagentouser=shipapi|txtMagentoKey=mage-key-4411", "magento.json", "100000051 100000052", True)>
    <InlineData("veraCore", 8, "cmdVeraCoreTest", "txtVeraCoreName=Warehouse|txtVeraCoreRHU=rhu244|txtVeraCoreUser=wh-shipper|txtVeraCoreSecret=vc-pass-907", "veracore.json", "PKG-70411 PKG-70418", True)>
    <InlineData("Kodak", 9, "cmdKodakTest", "txtKodakName=Photo supplies|txtKodakUrl=https://localhost|txtKodakUser=PARTNER_SHIP01|txtKodakPass=kd-Partner-2291", "kodak.json", "0081234503 0081234504", True)>
    Public Sub StoreIsAddedDownloadedUsedAndGetsTheTracking(type As String, tab As Integer, testButton As String, boxes As String, file As String, orders As String, tracks As Boolean)
        Dim f = Session.Main()
        ResetRunData(file)
        ' File.Delete does nothing when ec_orders.json is absent, so this works whether or not an
        ' earlier run left the file.
        IO.File.Delete(IO.Path.Combine(Application.StartupPath, "ec_orders.json"))
        Dim stores As frmecommerce = Nothing
        UI.Messages.Clear()
        ' Attend calls this for every modal form on every 100 ms tick, so the same dialog comes
        ' back many times. Setting Tag marks it as handled, and forms of other types are skipped.
        UI.OnDialog = Sub(dlg)
                          Dim add = TryCast(dlg, frmNewEcommerce)
                          If add Is Nothing OrElse add.Tag IsNot Nothing Then Exit Sub
                          add.Tag = type
                          ' Posted, so that the Test button's message box is answered like any other.
                          add.BeginInvoke(Sub()
                                              add.TabControl1.SelectedIndex = tab
                                              ' A pair such as txtBcName=Bakery sets the box
                                              ' txtBcName, searched through nested tab pages, to
                                              ' Bakery.
                                              For Each box In boxes.Split("|"c)
                                                  add.Controls.Find(box.Split("="c)(0), True)(0).Text = box.Split("="c)(1)
                                              Next
                                              Try
                                                  ' The Test button runs first, then Button5 saves;
                                                  ' the Successfully message checked later is among
                                                  ' the boxes these raise.
                                                  CType(add.Controls.Find(testButton, True)(0), Button).PerformClick()
                                                  add.Button5.PerformClick()
                                              Finally
                                                  ' Closing here lets cmdAdd's modal call return even
                                                  ' when a click throws; otherwise the UI.Run below
                                                  ' would never end.
                                                  If add.Visible Then add.Close()
                                              End Try
                                          End Sub)
                      End Sub
        Try
            UI.Run(Sub()
                       stores = OpenStores(f, "")
                       stores.cmdAdd.PerformClick()
                   End Sub)
        Finally
            ' Cleared in Finally so that no later test's dialog is filled by this script.
            UI.OnDialog = Nothing
        End Try
        Assert.Contains(UI.Messages, Function(m) m.Contains("Successfully"))
        ' The saved entry is found by the first box's value, for example Bakery under BigCommerce.
        Assert.Contains(JObject.Parse(My.Settings.ecommerce)(type), Function(s) s("Name").ToString = boxes.Split("|"c)(0).Split("="c)(1))

        UI.Run(Sub() stores.cmdDownload.PerformClick())
        ' Column 0 holds the store type and column 1 the order id.
        Dim listed = stores.lstOrders.Items.Cast(Of ListViewItem).Where(Function(i) i.Text = type).ToList()
        ' Both sides are sorted because the row order is not fixed, so rows listed as 8847, 8841
        ' still match "8841 8847".
        Assert.Equal(orders.Split(" "c).OrderBy(Function(id) id), listed.Select(Function(i) i.SubItems(1).Text).OrderBy(Function(id) id))
        Assert.All(listed, Sub(i) Assert.NotNull(New ecommerce().findorder(i.SubItems(1).Text)))
        ' Names come through as the store sent them (Volusion's hold a letter outside ASCII).
        Assert.DoesNotContain(listed, Function(i) i.SubItems(3).Text.Contains("?"))

        ' The row's Tag is the order record itself, compared by reference below.
        Dim r As ecommerce.record = listed(0).Tag
        UI.Run(Sub()
                   listed(0).Selected = True
                   ' Using the order copies its address into the main window and makes it
                   ' frmecommerce.currentorder.
                   stores.cmdUseOrder.PerformClick()
               End Sub)
        Assert.NotEqual("", f.txtAdd1.Text)
        Assert.Equal(r.address1, f.txtAdd1.Text)
        Assert.Equal(r.zip, f.txtZip.Text)
        Assert.Same(r, frmecommerce.currentorder)

        ' A label shipped to that recipient sends its tracking number to the store.
        UI.Run(Sub()
                   f.TabControl1.SelectedIndex = 0
                   f.txtLbs.Text = "1" : f.txtOzs.Text = "0"
                   f.cmdRates.PerformClick()
                   ' Any first rate will do here, since only the tracking push is under test.
                   f.lstRates.Items(0).Selected = True
                   f.txtTracking.Text = ""
                   f.cmdShip.PerformClick()
               End Sub)
        Assert.NotEqual("", f.txtTracking.Text)
        ' After the ship, currentorder is Nothing again.
        Assert.Null(frmecommerce.currentorder)
        ' tracks says whether the store's data file must now hold the tracking number; for
        ' Volusion it must not.
        Assert.Equal(tracks, IO.File.ReadAllText(RunFile(file)).Contains(f.txtTracking.Text))
    End Sub

    <Fact>
    Public Sub ALegacyWooCommerceOrderKeepsItsItemsAndGetsTheTrackingNote()
        ResetRunData("woocommerce.json")
        ' The client is built directly on the legacy wc-api/v3 address instead of through the
        ' store window.
        Dim woo As New woocommerce With {.key = "ck_4b7e1f09c2d3a8e5", .secret = "cs_91d0a7f3e6b24c18", .site = "https://localhost/wc-api/v3"}
        Dim r As ecommerce.record = Nothing
        ' The result of getorders is cast to ecommerce to reach records, and order 727 must keep
        ' both items' SKUs in order.
        UI.Run(Sub() r = CType(woo.getorders(), ecommerce).records.First(Function(o) o.orderid = "727"))
        Assert.Equal({"PRN-A4", "FRM-A4"}, r.itemdetails.Select(Function(d) d.sku))
        UI.Run(Sub() Call New ecommerce().updatetracking(r, "1Z999AA10123456784", "UPS", "Ground"))
        ' The note is written a while after the call, so the file is polled for up to five
        ' seconds.
        Assert.True(UI.WaitFor(Function() IO.File.ReadAllText(RunFile("woocommerce.json")).Contains("tracking #1Z999AA10123456784"), 5))
    End Sub

    <Fact>
    Public Sub AStoreSavedByItsTestCanBeSavedAgain()
        Dim f = Session.Main()
        ResetRunData("kodak.json")
        UI.Messages.Clear()
        UI.Run(Sub()
                   ' JObject.Parse accepts single quotes, so the entry reads as an ordinary Kodak
                   ' store.
                   Dim stores = OpenStores(f, "{'Kodak':[{'Name':'Photo supplies','Site':'https://localhost','Key':'PARTNER_SHIP01','Secret':'kd-Partner-2291'}]}")
                   stores.lstStores.Items(0).Selected = True
                   stores.cmdEdit.PerformClick()
                   ' Edit places the editecommerce control first in pnlEdit.
                   Dim ed = CType(stores.pnlEdit.Controls(0), editecommerce)
                   ed.cmdKodakTest.PerformClick()
                   ed.Button2.PerformClick()
               End Sub)
        ' Both the Test button and the save report saved changes, yet the list still holds one
        ' Kodak entry: the second save replaced the entry rather than adding one.
        Assert.Equal(2, UI.Messages.Where(Function(m) m.Contains("Changes have been saved")).Count)
        Assert.Single(JObject.Parse(My.Settings.ecommerce)("Kodak"))
    End Sub

    <Fact>
    Public Sub AnEbayStoreIsNotSavedBeforeItsAccountIsAuthorized()
        My.Settings.ecommerce = "{}"
        UI.Messages.Clear()
        UI.Run(Sub()
                   Dim add As New frmNewEcommerce
                   add.Show()
                   ' Tab 5 is the eBay page. Saving with only a seller name and no authorization
                   ' must be refused.
                   add.TabControl1.SelectedIndex = 5
                   add.txtEbaySeller.Text = "vintage_finds_22"
                   add.Button5.PerformClick()
                   add.Close()
               End Sub)
        Assert.Contains(UI.Messages, Function(m) m.Contains("Please authorize the Ebay account first"))
        ' The stores setting stays exactly as it was set, with nothing added.
        Assert.Equal("{}", My.Settings.ecommerce)
    End Sub

    <Fact>
    Public Sub AnExportedOrderKeepsACommaInItsCompanyInOneColumn()
        Dim r As New ecommerce.record With {.company = "Harbor Supply, Inc.", .attn = "Dan Brooks", .orderid = "3302"}
        ' The company's comma would split it across columns, so getcsv quotes it, while the
        ' contact name without a comma stays unquoted.
        Assert.StartsWith("""Harbor Supply, Inc."",Dan Brooks,", r.getcsv())
    End Sub

    <Theory>
    <InlineData("Amazon", "{'Name':'Candles','Key':'A2SELLER7QX4','Token':'amzn.mws.wrong'}", "AccessDenied: Access denied")>
    <InlineData("BigCommerce", "{'Name':'Bakery','Key':'wrong','url':'https://localhost','user':'shipping-app'}", "No valid credentials were found in this request")>
    <InlineData("Shopify", "{'Name':'Mugs','Key':'shpat_wrong','Domain':'localhost','Pass':'','Secret':''}", "[API] Invalid API key or access token")>
    <InlineData("Volusion", "{'Name':'Soaps','Email':'owner@volusion-shop.example','Password':'wrong','Site':'localhost'}", "(403) Forbidden")>
    <InlineData("WooCommerce", "{'Name':'Prints','Site':'https://localhost','Key':'ck_4b7e1f09c2d3a8e5','Secret':'cs_wrong'}", "Consumer secret is invalid.")>
    <InlineData("Kodak", "{'Name':'Photo supplies','Site':'https://localhost','Key':'PARTNER_SHIP01','Secret':'wrong'}", "(401) Unauthorized")>
    Public Sub AStoreWithAWrongKeyIsRefused(type As String, entry As String, refusal As String)
        Dim f = Session.Main()
        Dim store = JObject.Parse(entry)
        ' The entry gets a lastcall one day back and is wrapped as {type:[entry]} for the stores
        ' window.
        store("lastcall") = Now.AddDays(-1)
        UI.Messages.Clear()
        UI.Run(Sub()
                   OpenStores(f, New JObject(New JProperty(type, New JArray(store))).ToString).cmdDownload.PerformClick()
               End Sub)
        ' The message must carry the service's own refusal, such as (401) Unauthorized for Kodak.
        Assert.Contains(UI.Messages, Function(m) m.Contains(refusal))
    End Sub

    <Fact>
    Public Sub EbaySignInCodeIsExchangedForTheSellersTokenOnce()
        Dim ebay As New clsEbay
        ' The browser's part: the sign-in page's form, posted with the seller's id and password,
        ' ends on the accept page, whose body is the code.
        Dim web As New Net.WebClient
        Dim form As New Specialized.NameValueCollection
        ' The sign-in page's name/value inputs are copied with HTML entities decoded, and then the
        ' seller's id and password are added.
        For Each m As Match In Regex.Matches(web.DownloadString(ebay.getoauth()), "name=""(\w+)"" value=""([^""]*)""")
            form.Add(m.Groups(1).Value, Net.WebUtility.HtmlDecode(m.Groups(2).Value))
        Next
        form.Add("userid", "vintage_finds_22")
        form.Add("pass", "ebay-pass-4471")
        Dim page As String = Text.Encoding.UTF8.GetString(web.UploadValues("https://auth.ebay.com/oauth2/authorize", form))
        ' The regex needs the body on one line, since "." does not match a line break, and the
        ' code is HTML-decoded back.
        Dim code As String = Net.WebUtility.HtmlDecode(Regex.Match(page, "<body>(.*)</body>").Groups(1).Value)
        Assert.StartsWith("v^", code)

        Assert.StartsWith("v^1.1", ebay.getauttoken(code))
        ' A second exchange of the same code must fail with invalid_grant, because a code works
        ' only once.
        Assert.Contains("invalid_grant", Assert.ThrowsAny(Of Exception)(Function() ebay.getauttoken(code)).Message)
    End Sub
End Class
