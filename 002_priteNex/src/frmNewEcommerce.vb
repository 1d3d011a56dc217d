' Lets the user test credentials for one of several store platforms, then save a store entry into
' the JSON kept in My.Settings.ecommerce. Each test button builds the matching client from the
' textboxes and makes one call. The call's result is thrown away, so any exception means the test
' failed. The save button picks a branch from TabControl1.SelectedIndex and appends a JObject with
' Type, Name, credentials and a lastcall timestamp to that platform's array, then saves and
' closes. The eBay token reaches the save branch through txtEbaySeller.Tag, which Button3_Click
' fills after the authorization dialog.
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq
Public Class frmNewEcommerce

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Success here only means getorders threw no exception; the returned order data is not
        ' looked at.
        Try
            Dim amz As New amazon
            Dim order As ecommerce = amz.getorders(txtAmazonKey.Text, txtMWSAuth.Text, Now, "pending", True)
            MsgBox("Successfully connected the account!" & vbNewLine & "Click save to add the Store")
        Catch ex As Exception
            MsgBox("There was an error connecting to Amazon" & vbNewLine & "Please check your credentials")
        End Try
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Try
            ' The client gets the URL and key in its constructor, while the username goes to
            ' getorders; the same fields are stored as url, Key and user on save.
            Dim bc As New priteNex.clsbigCommerce(txtBCUrl.Text, txtBCKey.Text)
            Dim order As ecommerce = bc.getorders(txtBCusername.Text, Now)
            MsgBox("Successfully connected the account!" & vbNewLine & "Click save to add the Store")
        Catch ex As Exception
            MsgBox("There was an error connecting to Big Commerce" & vbNewLine & "Please check your credentials")
        End Try
    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        Try
            ' Domain, key and secret are trimmed before the connection test, so stray spaces typed
            ' into the boxes do not affect it.
            Dim shopify As New shopifyClient(txtShopDomain.Text.Trim, txtShopKey.Text.Trim, txtShopSecret.Text.Trim, txtShopSecret.Text.Trim)
            shopify.myowner = Me
            ' A False result from requestAccess gets its own message, apart from exceptions; in
            ' both cases the form stays open and nothing is saved.
            Dim check As Boolean = shopify.requestAccess
            If check = False Then
                MsgBox("Please check the Admin key and site domain and try again.")
                Exit Sub
            End If
            MsgBox("Successfully connected the account!" & vbNewLine & "Click save to add the Store")
        Catch ex As Exception
            MsgBox("There was an error connecting to Shopify" & vbNewLine & "Please check your credentials")
        End Try
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        'ecommerce
        Dim bskt As JObject = JsonConvert.DeserializeObject(My.Settings.ecommerce)
        ' Tab order fixes the store type, from 0 for the first tab to 9. If the index is outside
        ' those cases, the settings are written back unchanged and the form still closes.
        Select Case TabControl1.SelectedIndex
            Case 0
                If txtAmzName.Text = "" Then
                    MsgBox("A name is required")
                    Exit Sub
                End If
                Dim parm1 As New JObject
                parm1.Add("Type", "Amazon")
                parm1.Add("Name", txtAmzName.Text)
                parm1.Add("Key", txtAmazonKey.Text)
                parm1.Add("Token", txtMWSAuth.Text)
                ' Saving at 14:00 stores 14:00 on the previous day, so lastcall is always 24 hours
                ' before the save time.
                parm1.Add("lastcall", Now.AddDays(-1))
                CType(bskt.GetValue("Amazon"), JArray).Add(parm1)
            Case 1
                If txtBcName.Text = "" Then
                    MsgBox("A name is required")
                    Exit Sub
                End If
                Dim parm1 As New JObject
                parm1.Add("Type", "BigCommerce")
                parm1.Add("Name", txtBcName.Text)
                parm1.Add("Key", txtBCKey.Text)
                parm1.Add("url", txtBCUrl.Text)
                parm1.Add("user", txtBCusername.Text)
                parm1.Add("lastcall", Now.AddDays(-1))
                CType(bskt.GetValue("BigCommerce"), JArray).Add(parm1)
            Case 2
                If txtshopname.Text = "" Then
                    MsgBox("A name is required")
                    Exit Sub
                End If
                Dim parm1 As New JObject
                parm1.Add("Type", "Shopify")
                parm1.Add("Name", txtshopname.Text)
                parm1.Add("Key", txtShopKey.Text)
                parm1.Add("Domain", txtShopDomain.Text)
                parm1.Add("Pass", txtShopSecret.Text)
                parm1.Add("Secret", txtShopSecret.Text)
                parm1.Add("lastcall", Now.AddDays(-1))
                'Add Rates here
                Try
                    Dim connection As New shopifyClient(txtShopDomain.Text, txtShopKey.Text, txtShopSecret.Text, txtShopSecret.Text)
                    addRatesToSite(modMain.profile.GetValue("AC_BASE"), connection)
                Catch
                End Try

                CType(bskt.GetValue("Shopify"), JArray).Add(parm1)
            Case 3 'Netsuite'
                If txtNsEmail.Text = "" Then
                    MsgBox("An Email is required")
                    Exit Sub
                End If
                Dim parm1 As New JObject
                parm1.Add("Type", "NetSuite")
                parm1.Add("Name", txtNsName.Text)
                parm1.Add("Email", txtNsEmail.Text)
                parm1.Add("Password", txtNsPassword.Text)
                parm1.Add("Account", txtNsAccount.Text)
                parm1.Add("AppId", txtNsAppId.Text)
                parm1.Add("lastcall", Now.AddDays(-1))
                ' When the NetSuite key is missing, GetValue returns Nothing and the Add throws.
                ' The catch then creates the array and adds the entry. This branch checks only for
                ' an email, not a name.
                Try
                    CType(bskt.GetValue("NetSuite"), JArray).Add(parm1)
                Catch ex As Exception
                    bskt.Add("NetSuite", New JArray)
                    CType(bskt.GetValue("NetSuite"), JArray).Add(parm1)
                End Try
            Case 4
                If txtVolusionName.Text = "" Then
                    MsgBox("A name is required")
                    Exit Sub
                End If
                Dim parm1 As New JObject
                parm1.Add("Type", "Volusion")
                parm1.Add("Name", txtVolusionName.Text)
                parm1.Add("Email", txtVolusionEmail.Text)
                parm1.Add("Password", txtVolusionPassword.Text)
                parm1.Add("Site", txtVolusionSite.Text)
                parm1.Add("lastcall", Now.AddDays(-1))
                ' Creating the array on first use means older settings without this key still
                ' work.
                If bskt.GetValue("Volusion") Is Nothing Then
                    bskt.Add("Volusion", New JArray)
                End If
                CType(bskt.GetValue("Volusion"), JArray).Add(parm1)
            Case 5
                If txtEbaySeller.Text = "" Then
                    MsgBox("A name is required")
                    Exit Sub
                End If
                Dim parm1 As New JObject
                parm1.Add("Type", "Ebay")
                parm1.Add("Name", txtEbaySeller.Text)
                ' Without a token the method exits before anything is written, and the partly
                ' built parm1 is discarded.
                If txtEbaySeller.Tag Is Nothing Then
                    MsgBox("Please authorize the Ebay account first")
                    Exit Sub
                End If
                ' The Tag holds whatever getauttoken returned when the authorization dialog closed
                ' with OK.
                parm1.Add("Token", txtEbaySeller.Tag.ToString)
                parm1.Add("lastcall", Now.AddDays(-1))
                If bskt.GetValue("Ebay") Is Nothing Then
                    bskt.Add("Ebay", New JArray)
                End If
                CType(bskt.GetValue("Ebay"), JArray).Add(parm1)
            Case 6
                If txtmagentoname.Text = "" Then
                    MsgBox("A name is required")
                    Exit Sub
                End If
                Dim parm1 As New JObject
                parm1.Add("Type", "Magento")
                parm1.Add("Name", txtmagentoname.Text)
                parm1.Add("Url", txtMagentoUrl.Text)
                parm1.Add("User", txtMagentouser.Text)
                parm1.Add("Key", txtMagentoKey.Text)
                parm1.Add("lastcall", Now.AddDays(-1))
                If bskt.GetValue("Magento") Is Nothing Then
                    bskt.Add("Magento", New JArray)
                End If
                CType(bskt.GetValue("Magento"), JArray).Add(parm1)
            Case 7
                If txtWooName.Text = "" Then
                    MsgBox("A name is required")
                    Exit Sub
                End If
                Dim parm1 As New JObject
                parm1.Add("Type", "WooCommerce")
                parm1.Add("Name", txtWooName.Text)
                parm1.Add("Site", txtWooSite.Text)
                parm1.Add("Secret", txtWooSecret.Text)
                parm1.Add("Key", txtWooKey.Text)
                parm1.Add("lastcall", Now.AddDays(-1))
                If bskt.GetValue("WooCommerce") Is Nothing Then
                    bskt.Add("WooCommerce", New JArray)
                End If
                CType(bskt.GetValue("WooCommerce"), JArray).Add(parm1)
            Case 8 'VeraCore
                If txtVeraCoreName.Text = "" Then
                    MsgBox("Store Name  is required")
                    Exit Sub
                End If
                Dim parm1 As New JObject
                parm1.Add("Type", "veraCore")
                parm1.Add("Name", txtVeraCoreName.Text)
                ' The RHU value is stored as Site, the password as Secret and the username as Key.
                parm1.Add("Site", txtVeraCoreRHU.Text)
                parm1.Add("Secret", txtVeraCoreSecret.Text)
                parm1.Add("Key", txtVeraCoreUser.Text)
                parm1.Add("lastcall", Now.AddDays(-1))
                If bskt.GetValue("veraCore") Is Nothing Then
                    bskt.Add("veraCore", New JArray)
                End If
                CType(bskt.GetValue("veraCore"), JArray).Add(parm1)
            Case 9 'kodak
                If txtKodakName.Text = "" Then
                    MsgBox("Store Name  is required")
                    Exit Sub
                End If
                Dim parm1 As New JObject
                parm1.Add("Type", "Kodak")
                parm1.Add("Name", txtKodakName.Text)
                parm1.Add("Site", txtKodakUrl.Text)
                parm1.Add("Secret", txtKodakPass.Text)
                parm1.Add("Key", txtKodakUser.Text)
                parm1.Add("lastcall", Now.AddDays(-1))
                If bskt.GetValue("Kodak") Is Nothing Then
                    bskt.Add("Kodak", New JArray)
                End If
                CType(bskt.GetValue("Kodak"), JArray).Add(parm1)
        End Select
        ' The whole object is written back as a string and persisted. This runs only when no
        ' branch exited early for a missing field.
        My.Settings.ecommerce = bskt.ToString
        My.Settings.Save()

        Me.Close()
    End Sub

    ''' <summary>
    ''' Registers a carrier service on the shop through callshopify and logs any failure. Network
    ''' errors, a response that is not JSON, or a response with no carrier_service.id all end in the
    ''' catch. The catch logs the stack trace and message and returns 0.
    ''' </summary>
    Public Function addRatesToSite(id As String, sc As shopifyClient) As Integer
        'Setup their shipping   
        Dim myRates As String
        ' The id is joined into the callback URL's query string by string concatenation, and
        ' service_discovery is set to true in the request body.
        myRates = "{
  ""carrier_service"": {
    ""name"": ""Shipping Rates"",
    ""callback_url"": ""https://rates.example/ShopifyRates/?id=" & id & """,
    ""service_discovery"": true
  }
    }"
        Try
            Dim returnbody As String = sc.callshopify("POST", "/admin/api/2019-10/carrier_services.json", myRates)
            'Good allow to go back
            Dim returnjson As JObject = JObject.Parse(returnbody)
            ' Reading carrier_service.id makes a response without that field throw, so such a
            ' response counts as a failure.
            Dim rateid As String = returnjson("carrier_service")("id").ToString
        Catch ex As Exception
            logit(ex.StackTrace & ex.Message)
            Return 0
        End Try
    End Function

    Private Sub cmdNsTest_Click(sender As Object, e As EventArgs) Handles cmdNsTest.Click
        Try
            ' The account is passed both to the constructor and to the account property, along
            ' with appid, email and password, before one getorders call tests the login.
            Dim bc As New priteNex.netsuite(txtNsAccount.Text)
            bc.appid = txtNsAppId.Text
            bc.email = txtNsEmail.Text
            bc.password = txtNsPassword.Text
            bc.account = txtNsAccount.Text
            Dim order As ecommerce = bc.getorders(Now)
            MsgBox("Successfully connected the account!" & vbNewLine & "Click save to Save the Store")
        Catch ex As Exception
            MsgBox("There was an error connecting to NetSuite" & vbNewLine & "Please check your credentials")
        End Try
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' The properties are set outside the Try, so only the count call and what follows it are
        ' covered by the error message.
        Dim volusion As New volusion
        volusion.email = txtVolusionEmail.Text
        volusion.password = txtVolusionPassword.Text
        volusion.site = txtVolusionSite.Text
        Try
            ' Counts records from the past year. Reading records.Length also throws when the
            ' result or its records array is Nothing, which is shown as a test failure.
            Dim orders As Integer = volusion.count(Now.AddYears(-1)).records.Length
            MsgBox("Successfully Connected to volusion")
        Catch ex As Exception
            MsgBox("Test failed with:" & ex.Message)
        End Try

    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        ' The URL from getoauth is loaded into the dialog's browser, and the dialog is shown
        ' modally; the dialog sets mytoken.
        Dim ebayauth As New frmEbayAuth
        Dim ebay As New clsEbay
        Dim mycode As String = ""
        Dim muurl As String = ebay.getoauth
        ebayauth.WebBrowser1.Navigate(muurl)
        Dim check As DialogResult = ebayauth.ShowDialog(Me)
        ' With OK, mytoken is exchanged for a token through getauttoken and kept on the Tag until
        ' save. Otherwise mytoken is shown in the message. The dialog is closed and disposed on
        ' both paths.
        If check = Windows.Forms.DialogResult.OK Then
            mycode = ebayauth.mytoken
            txtEbaySeller.Tag = ebay.getauttoken(mycode)

            ebayauth.Close()
            ebayauth.Dispose()
            MsgBox("You are now connected to Ebay")
        Else
            mycode = ebayauth.mytoken
            ebayauth.Close()
            ebayauth.Dispose()
            MsgBox(mycode & vbNewLine & "Please try again")
        End If
    End Sub

    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        Try
            Dim mag As New magento
            ' The test asks for orders in the Processing state; a failure shows the exception
            ' message to the user.
            Dim orders = mag.getorders(txtMagentoUrl.Text, "Processing", txtMagentouser.Text, txtMagentoKey.Text)
            MsgBox("Successfully connected to your store")
        Catch ex As Exception
            MsgBox("Failed to connect to the store" & vbNewLine & ex.Message)
        End Try
    End Sub

    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click

        ' Key, secret and site are copied from the boxes before the test, matching the Key, Secret
        ' and Site fields the save branch stores.
        Dim oWooCom As New woocommerce
        oWooCom.key = txtWooKey.Text
        oWooCom.secret = txtWooSecret.Text
        oWooCom.site = txtWooSite.Text
        Try
            ' Now.ToString formats the date in the current culture, and count receives that text
            ' as it is.
            Dim mydata As ecommerce = oWooCom.count(Now.ToString)
            MsgBox("Successfully integrated with WooCommerce")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub cmdVeraCoreTest_Click(sender As Object, e As EventArgs) Handles cmdVeraCoreTest.Click
        ' The user goes to key, the password to secret and the RHU value to site, the same mapping
        ' the save branch uses.
        Dim oVeraCore As New veraCore
        oVeraCore.key = txtVeraCoreUser.Text
        oVeraCore.secret = txtVeraCoreSecret.Text
        oVeraCore.site = txtVeraCoreRHU.Text
        Try
            Dim mydata As ecommerce = oVeraCore.count(Now.ToString)
            MsgBox("Successfully integrated with VeraCore")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub cmdKodakTest_Click(sender As Object, e As EventArgs) Handles cmdKodakTest.Click
        ' The user, password and URL go to key, secret and site, the same mapping as the Kodak
        ' save branch.
        Dim oKodak As New clsKodak
        oKodak.key = txtKodakUser.Text
        oKodak.secret = txtKodakPass.Text
        oKodak.site = txtKodakUrl.Text
        Try
            ' The count result is converted to Int16, so a count that cannot be converted throws
            ' and is reported like a failed connection.
            Dim mydata As Int16 = oKodak.count(Now.ToString)
            MsgBox("Successfully integrated with Kodak")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
