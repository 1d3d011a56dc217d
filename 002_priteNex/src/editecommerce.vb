' Edits, tests and deletes one e-commerce store connection held as JSON in My.Settings.ecommerce:
' an object keyed by store type, each key holding an array of store objects that carry a Name.
' Load parses that setting into allec, and every save or delete handler changes allec and writes
' all of it back. The public fields edittype and currentstore are only read and reset in this
' class, so they must be set before a save or delete runs. Each test button calls its platform
' class and counts any call that does not throw as a success. After that it either raises the save
' button or saves at once.
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq

Public Class editecommerce

    ''' <summary>
    ''' Picks which If branch in Button2_Click builds the new entry, for example "Amazon" or
    ''' "Kodak". It also names the allec array that entry is added to, so it must match a key that
    ''' already holds an array.
    ''' </summary>
    Public edittype As String
    ''' <summary>
    ''' Holds "Type~Name". Split on "~", the first part selects the allec array and the second part
    ''' is compared with each entry's Name.
    ''' </summary>
    Public currentstore As String

    ''' <summary>
    ''' Parsed copy of My.Settings.ecommerce that all handlers share. Each change is saved by
    ''' serialising the whole object back into the setting.
    ''' </summary>
    Private allec As JObject

    ''' <summary>
    ''' Amazon test. The returned orders are discarded, and reaching the MsgBox is the only sign of
    ''' success. The store is not saved here; Button2 is raised so the user can click it to save.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        Try
            Dim amz As New priteNex.amazon()
            Dim myorders As priteNex.ecommerce = amz.getorders(txtAmazonKey.Text, txtMWSAuth.Text, Now, "Pending,PartiallyShipped,Unshipped", True)
            MsgBox("Successfully connected the account!" + vbCrLf + "Click save to Save the Store")
            Button2.BringToFront()
        Catch ex As Exception
            MsgBox("There was an error connecting to Amazon" + vbCrLf + "Please check your credentials")
        End Try

    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click

        Try
            ' BigCommerce test. As with Amazon, success means no exception, and saving waits for
            ' the user to click Button2.
            Dim bigc As New clsbigCommerce(txtBCUrl.Text, txtBCKey.Text)
            Dim myorders As priteNex.ecommerce = bigc.getorders(txtBCusername.Text, CStr(Now))
            MsgBox("Successfully connected the account!" + vbCrLf + "Click save to Save the Store")
            Button2.BringToFront()
        Catch ex As Exception
            MsgBox("There was an error connecting to Big Commerce" + vbCrLf + "Please check your credentials")
        End Try

    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click

        Try
            Dim shopify As New shopifyClient(txtShopDomain.Text.Trim, txtShopKey.Text.Trim, txtShopSecret.Text.Trim, txtShopSecret.Text.Trim)
            ' A False result shows no message and leaves Button2 where it is. Only an exception
            ' reaches the error message.
            If shopify.requestAccess() = True Then
                MsgBox("Successfully connected the account!" + vbCrLf + "Click save to Save the Store")
                Button2.BringToFront()
            End If
        Catch ex As Exception
            MsgBox("There was an error connecting to Shopify" + vbCrLf + "Please check your credentials")
        End Try

    End Sub



    Private Sub editecommerce_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' The setting must hold a JSON object at its root, because the untyped result is assigned
        ' to a JObject.
        allec = JsonConvert.DeserializeObject(My.Settings.ecommerce)

    End Sub

    ''' <summary>
    ''' Saves by removing the old entry and then appending a rebuilt one. An edited store therefore
    ''' moves to the end of its type's array.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click

        Dim nms As String() = currentstore.Split("~")
        Dim cstores As JArray = allec(nms(0))
        ' A missing type key gives carr = 0, so the loop never reads nms(1). This is why
        ' currentstore = "" passes through without error.
        Dim carr As Integer = If(cstores Is Nothing, 0, cstores.Count)
        For s As Integer = 0 To carr - 1
            ' This local shadows the currentstore field inside the loop, so here it means the JSON
            ' entry, not the "Type~Name" string.
            Dim currentstore As JObject = cstores(s)
            If CStr(currentstore.Item("Name")) = nms(1) Then
                Try
                    ' Remove takes the token out of its parent array. Exit For follows because the
                    ' later indices shift down by one. With duplicate names, only the first match
                    ' is removed.
                    allec(nms(0))(s).Remove()
                Catch ex As Exception
                    'nop
                End Try
                Exit For
            End If
        Next
        ' The removal is saved before the new entry is built. If edittype matches no branch below,
        ' the store stays removed in settings.
        My.Settings.ecommerce = allec.ToString
        My.Settings.Save()
        If edittype = "NetSuite" Then
            Dim newns As New JObject()
            newns.Add("Type", "NetSuite")
            newns.Add("Name", txtNsName.Text)
            newns.Add("Key", txtNsAppId.Text)
            newns.Add("Email", txtNsEmail.Text)
            newns.Add("Password", txtNsPassword.Text)
            newns.Add("Account", txtNsAccount.Text)
            newns.Add("AppId", txtNsAppId.Text)
            ' Every branch sets lastcall to one day before the save. For example, a save at noon
            ' on the 10th stores noon on the 9th.
            newns.Add("lastcall", Now.AddDays(-1))
            ' If allec has no "NetSuite" key, DirectCast yields Nothing and Add throws. The same
            ' holds for each type's key below.
            DirectCast(allec.Item("NetSuite"), JArray).Add(newns)
            pnlAmz.Hide()
        End If

        If edittype = "Amazon" Then
            Dim newns As New JObject()
            newns.Add("Type", "Amazon")
            newns.Add("Name", txtAmzName.Text)
            newns.Add("Key", txtAmazonKey.Text)
            newns.Add("Token", txtMWSAuth.Text)
            newns.Add("lastcall", Now.AddDays(-1))
            DirectCast(allec.Item("Amazon"), JArray).Add(newns)
            pnlAmz.Hide()
        End If

        If edittype = "BigCommerce" Then
            Dim newns As New JObject()
            newns.Add("Type", "BigCommerce")
            newns.Add("Name", txtBcName.Text)
            newns.Add("Key", txtBCKey.Text)
            newns.Add("url", txtBCUrl.Text)
            newns.Add("user", txtBCusername.Text)
            newns.Add("lastcall", Now.AddDays(-1))
            DirectCast(allec.Item("BigCommerce"), JArray).Add(newns)
            pnlBigCommerce.Hide()
        End If

        If edittype = "Shopify" Then
            Dim newns As New JObject()
            newns.Add("Type", "Shopify")
            newns.Add("Name", txtshopname.Text)
            newns.Add("Key", txtShopKey.Text)
            newns.Add("Domain", txtShopDomain.Text)
            newns.Add("Pass", txtShopSecret.Text)
            newns.Add("Secret", txtShopSecret.Text)
            newns.Add("lastcall", Now.AddDays(-1))
            DirectCast(allec.Item("Shopify"), JArray).Add(newns)
            pnlShopify.Hide()
        End If

        If edittype = "Volusion" Then
            Dim newns As New JObject()
            newns.Add("Type", "Volusion")
            newns.Add("Name", txtVolusionName.Text)
            newns.Add("Email", txtVolusionEmail.Text)
            newns.Add("Site", txtVolusionSite.Text)
            newns.Add("Password", txtVolusionPassword.Text)
            newns.Add("lastcall", Now.AddDays(-1))
            DirectCast(allec.Item("Volusion"), JArray).Add(newns)
            pnlVolusion.Hide()
        End If

        If edittype = "Ebay" Then
            Dim newns As New JObject()
            newns.Add("Type", "Ebay")
            newns.Add("Name", txtEbaySeller.Text)
            ' The token comes from the Tag set by cmdAuthEbay_Click, not from any text box.
            newns.Add("Token", txtEbaySeller.Tag)
            newns.Add("lastcall", Now.AddDays(-1))
            DirectCast(allec.Item("Ebay"), JArray).Add(newns)
            pnlVolusion.Hide()
        End If

        If edittype = "Magento" Then
            Dim newns As New JObject()
            newns.Add("Type", "Magento")
            newns.Add("Name", txtmagentoname.Text)
            newns.Add("User", txtMagentouser.Text)
            newns.Add("Url", txtMagentoUrl.Text)
            newns.Add("Key", txtMagentoKey.Text)
            newns.Add("lastcall", Now.AddDays(-1))
            DirectCast(allec.Item("Magento"), JArray).Add(newns)
            pnlMagento.Hide()
        End If

        If edittype = "WooCommerce" Then
            Dim newns As New JObject()
            newns.Add("Type", "WooCommerce")
            newns.Add("Name", txtWooName.Text)
            newns.Add("Secret", txtWooSecret.Text)
            newns.Add("Site", txtWooSite.Text)
            newns.Add("Url", txtWooSite.Text)
            newns.Add("Key", txtWooKey.Text)
            newns.Add("lastcall", Now.AddDays(-1))
            DirectCast(allec.Item("WooCommerce"), JArray).Add(newns)
            pnlWooCommerce.Hide()
        End If

        If edittype = "veraCore" Then
            Dim newns As New JObject()
            newns.Add("Type", "veraCore")
            newns.Add("Name", txtVeraCoreName.Text)
            newns.Add("Secret", txtVeraCorePassword.Text)
            newns.Add("Site", txtVeraCoreRHU.Text)
            newns.Add("Key", txtVeraCoreUser.Text)
            newns.Add("lastcall", Now.AddDays(-1))
            DirectCast(allec.Item("veraCore"), JArray).Add(newns)
            pnlVeraCore.Hide()
        End If

        If edittype = "Kodak" Then
            Dim newns As New JObject()
            newns.Add("Type", "Kodak")
            newns.Add("Name", txtKodakName.Text)
            newns.Add("Secret", txtKodakPass.Text)
            newns.Add("Site", txtKodakUrl.Text)
            newns.Add("Key", txtKodakUser.Text)
            newns.Add("lastcall", Now.AddDays(-1))
            DirectCast(allec.Item("Kodak"), JArray).Add(newns)
            pnlKodak.Hide()
        End If

        My.Settings.ecommerce = allec.ToString
        My.Settings.Save()
        ' After this reset, another Save finds no entry to replace, because allec("") has no
        ' array.
        currentstore = ""
        edittype = ""
        MsgBox("Changes have been saved")


    End Sub

    ''' <summary>
    ''' NetSuite test. On success it calls Button2_Click straight away, so the store is saved
    ''' without a second click. The handler ignores its Nothing arguments.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click

        Try
            Dim netsuite As New priteNex.netsuite(txtNsAccount.Text)
            netsuite.appid = txtNsAppId.Text
            netsuite.email = txtNsEmail.Text
            netsuite.password = txtNsPassword.Text
            netsuite.account = txtNsAccount.Text
            If netsuite.test(CStr(Now)) Then
                MsgBox("Successfully connected the account!" + vbCrLf + "Click save to Save the Store")
                Button2_Click(Nothing, Nothing)
            Else
                MsgBox("Connection failed with no specific error.")
            End If
        Catch ex As Exception
            ' Unlike the Amazon, BigCommerce and Shopify tests, this message includes the
            ' exception text.
            MsgBox("There was an error connecting to Net Suite" + vbCrLf + ex.Message + vbCrLf + "Please check your credentials")
        End Try


    End Sub

    ''' <summary>
    ''' Shared delete handler. It does not use edittype, so the Volusion, eBay and VeraCore delete
    ''' buttons reuse it, and the store to remove comes only from currentstore.
    ''' </summary>
    Private Sub cmdDeleteNs_Click(sender As Object, e As EventArgs) Handles cmdDeleteNs.Click

        Dim nms As String() = currentstore.Split("~")
        Dim cstores As JArray = allec(nms(0))
        Dim carr As Integer = If(cstores Is Nothing, 0, cstores.Count)
        For s As Integer = 0 To carr - 1
            Dim currentstore As JObject = cstores(s)
            If CStr(currentstore.Item("Name")) = nms(1) Then
                Try
                    allec(nms(0))(s).Remove()
                Catch ex As Exception
                    'nop
                End Try
                Exit For
            End If
        Next
        My.Settings.ecommerce = allec.ToString
        My.Settings.Save()
        ' Exit For after Close matters because closing a form removes it from
        ' Application.OpenForms, and continuing the enumeration would fail on the changed
        ' collection.
        For Each frm As Form In Application.OpenForms()
            If frm.Name = "frmecommerce" Then
                frm.Close()
                Exit For
            End If
        Next

    End Sub

    Private Sub cmdVolusionTest_Click(sender As Object, e As EventArgs) Handles cmdVolusionTest.Click

        Dim vol As New volusion()
        vol.email = txtVolusionEmail.Text
        vol.password = txtVolusionPassword.Text
        vol.site = txtVolusionSite.Text

        Try
            ' Reading records.Length makes a Nothing result throw too, so both kinds of failure
            ' reach the Catch. The count starts one year before now.
            Dim chk As Integer = vol.count(CStr(Now.AddYears(-1))).records.Length
            MsgBox("Successfully Connected to volusion")
            Button2_Click(Nothing, Nothing)
        Catch ex As Exception
            MsgBox("Test failed with:" + ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' eBay sign-in. The OAuth URL from clsEbay is loaded into the dialog's browser. The dialog's
    ''' mytoken is then exchanged for the token kept in txtEbaySeller.Tag.
    ''' </summary>
    Private Sub cmdAuthEbay_Click(sender As Object, e As EventArgs) Handles cmdAuthEbay.Click

        Dim ebayauth As New priteNex.frmEbayAuth()
        Dim ebayclass As New priteNex.clsEbay()
        Dim token As String = ""

        Dim aurl As String = CStr(ebayclass.getoauth())
        ebayauth.WebBrowser1.Navigate(aurl)
        Dim tokenresult As DialogResult = ebayauth.ShowDialog(Me)

        If tokenresult = Windows.Forms.DialogResult.OK Then
            token = ebayauth.mytoken
            txtEbaySeller.Tag = ebayclass.getauttoken(token)
            ebayauth.Close()
            ebayauth.Dispose()
            MsgBox("You are now connected to Ebay")
            Button2_Click(Nothing, Nothing)
        Else
            ' When the dialog is not closed with OK, mytoken is shown as the message text instead
            ' of being exchanged.
            token = ebayauth.mytoken
            ebayauth.Close()
            ebayauth.Dispose()
            MsgBox(token + vbCrLf + "Please try again")
        End If

    End Sub

    Private Sub cmdVolusionDelete_Click(sender As Object, e As EventArgs) Handles cmdVolusionDelete.Click

        ' Delegates to the shared handler, which removes the store named by currentstore.
        cmdDeleteNs_Click(sender, e)

    End Sub

    Private Sub cmdDeleteEbay_Click(sender As Object, e As EventArgs) Handles cmdDeleteEbay.Click

        cmdDeleteNs_Click(sender, e)

    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click

        Try
            Dim mage As New priteNex.magento()
            ' The Magento result is unused. Fetching orders with status "Processing" only proves
            ' that the URL, user and key work.
            Dim stuff = mage.getorders(txtMagentoUrl.Text, "Processing", txtMagentouser.Text, txtMagentoKey.Text)
            MsgBox("Successfully connected to your store")
            Button2_Click(Nothing, Nothing)
        Catch ex As Exception
            MsgBox("Failed to connect to the store" + vbCrLf + ex.Message)
        End Try

    End Sub

    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click

        Dim woo As New priteNex.woocommerce
        woo.key = txtWooKey.Text
        woo.secret = txtWooSecret.Text
        woo.site = txtWooSite.Text
        Try
            ' WooCommerce test. Any exception message is shown as it is, and success saves at once
            ' through Button2_Click.
            Dim orders As priteNex.ecommerce = woo.count(Now.ToString)
            MsgBox("Successfully integrated with WooCommerce")
            Button2_Click(Nothing, Nothing)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub cmdTestVeraCore_Click(sender As Object, e As EventArgs) Handles cmdTestVeraCore.Click

        Dim vera As New priteNex.veraCore
        vera.key = txtVeraCoreUser.Text
        vera.secret = txtVeraCorePassword.Text
        vera.site = txtVeraCoreRHU.Text
        Try
            ' VeraCore test, built the same way as the WooCommerce one, using the user, password
            ' and RHU fields as key, secret and site.
            Dim orders As priteNex.ecommerce = vera.count(Now.ToString)
            MsgBox("Successfully integrated with VeraCore")
            Button2_Click(Nothing, Nothing)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try


    End Sub

    Private Sub cmdDeleteVeraCore_Click(sender As Object, e As EventArgs) Handles cmdDeleteVeraCore.Click

        cmdDeleteNs_Click(sender, e)

    End Sub

    Private Sub cmdKodakTest_Click(sender As Object, e As EventArgs) Handles cmdKodakTest.Click


        Dim kodak As New priteNex.clsKodak()
        kodak.key = txtKodakUser.Text
        kodak.secret = txtKodakPass.Text
        kodak.site = txtKodakUrl.Text
        Try
            ' The Kodak count comes back as a Short and is not used. Only reaching the next line
            ' counts as success.
            Dim orders As Short = kodak.count(Now.ToString)
            MsgBox("Successfully integrated with Kodak")
            Button2_Click(Nothing, Nothing)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

End Class
