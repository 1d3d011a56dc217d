''' <summary>
''' Walks the user through a tabbed sign-up form. On load it shows the license agreement text and
''' hides the second and third tabs. Button2 fills a fixed JSON template with the pickup text boxes
''' and sends it through myws.getDAPuid. An empty reply counts as success and closes the form. Any
''' other reply, or an exception, is shown as an error.
''' </summary>
Public Class frmRegUpsDAP


    Private Sub frmRegUps_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim zenverix As New ctl_ups.zenverixForUps
        Dim agree As String = zenverix.getLicenseAgreement
        rtAgreement.Text = agree
        ' Later tabs stay hidden until cmdNextS1 reveals the second one. Nothing here ever shows
        ' the third tab.
        tcUps.TabPages(1).Visible = False
        tcUps.TabPages(2).Visible = False

    End Sub

    Private Sub cmdNextS1_Click(sender As Object, e As EventArgs) Handles cmdNextS1.Click
        ' If the agreement box is unchecked, the click does nothing, so the user cannot get past
        ' the agreement.
        If chkAgree.Checked Then
            tcUps.TabPages(1).Visible = True
            tcUps.SelectedIndex = 1
        End If
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Dim jResp = New Newtonsoft.Json.Linq.JObject
        Dim j = " {
         accountcharacteristics:{
         customertype:01,
         reasoncode:01,
         industrycode:2000,
         employee_range:03,
         },
         shipmentcharacteristics:{
         air:5, //number of shipment on average per type
         ground:5,
         intl:5
         },
         user:{
         email:'email@user.com'         },
         billing:
         {
             contact:'Sample Contact',
             company:'Example Shipping Co',
             address:'100 Example St',
             address2:'',
             city:'Springfield',
             state:'NY',
             country:'US',
             zip:'12345',
             phone:'5555550100'
         },
         pickup:
         {
             contact:'Shipper',
             company:'',
             address:'',
             address2:'',
             city:'',
             state:'',
             country:'',
             zip:'',
             phone:'',
             email:'',
             option:'08'
         }
         }"

        ' Account, shipment and billing values come only from the template. Pickup country and
        ' option keep their template values too.
        jResp = Newtonsoft.Json.JsonConvert.DeserializeObject(j)
        jResp.Item("pickup").Item("company") = txtCompany.Text
        jResp.Item("pickup").Item("contact") = txtContact.Text
        jResp.Item("pickup").Item("address") = txtAddress1.Text
        jResp.Item("pickup").Item("address2") = txtAddress2.Text
        jResp.Item("pickup").Item("city") = txtCity.Text
        jResp.Item("pickup").Item("state") = txtState.Text
        jResp.Item("pickup").Item("zip") = txtZip.Text
        ' Adds an agreement key that the template lacks, holding the full agreement text.
        jResp.Item("pickup").Item("agreement") = rtAgreement.Text
        jResp.Item("pickup").Item("phone") = txtPhone.Text
        jResp.Item("pickup").Item("email") = txtEmail.Text

        ' The same email goes into both the user and the pickup sections.
        jResp.Item("user").Item("email") = txtEmail.Text

        jResp.Add("profile", profile)
        jResp.Add("istest", False)

        Try
            Dim x As String = myws.getDAPuid(jResp.ToString)
            ' A non-empty reply is treated as an error message.
            If x.ToString <> "" Then
                MsgBox(x, MsgBoxStyle.Critical)
            Else
                MsgBox("Your Dap Account is setup!")
                Me.Close()
            End If


        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)

        End Try

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        My.Settings.Save()
        ' Setting DialogResult closes the form when it was shown modally.
        Me.DialogResult = DialogResult.OK
    End Sub

    Private Sub tcUps_SelectedIndexChanged(sender As Object, e As EventArgs) Handles tcUps.SelectedIndexChanged

    End Sub
End Class
