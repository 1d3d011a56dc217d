' Runs a three-tab registration wizard through zenverixForUps. Loading shows the agreement text
' and hides the later tabs, and accepting the agreement opens the details tab. Submitting checks
' the required fields, sends the request and reads credentials from the XML reply. It then opens
' the last tab, where settings are saved and the dialog closes with OK.
Imports System.Xml

Public Class frmRegUps
    Private Sub frmRegUps_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim zenverix As New ctl_ups.zenverixForUps
        Dim lic As String = zenverix.getLicenseAgreement()

        rtAgreement.Text = lic
        Me.tcUps.TabPages(1).Visible = False
        Me.tcUps.TabPages(2).Visible = False
    End Sub

    Private Sub cmdNextS1_Click(sender As Object, e As EventArgs) Handles cmdNextS1.Click
        ' The details tab opens only when the agreement box is ticked; otherwise the click does
        ' nothing.
        If chkAgree.Checked = True Then
            Me.tcUps.TabPages(1).Visible = True
            Me.tcUps.SelectedIndex = 1
        End If
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Dim zenverix As New ctl_ups.zenverixForUps
        Dim xml As New XmlDocument

        ' Only these four fields are required; the others are sent even when empty.
        If txtAccountNumber.Text = "" Then
            MsgBox("Account number is required")
            Exit Sub
        End If

        If txtControllerid.Text = "" Then
            MsgBox("Controller id is required")
            Exit Sub
        End If
        If txtInvAMOUNT.Text = "" Then
            MsgBox("Invoice Amount is required")
            Exit Sub
        End If
        If txtInvDate.Text = "" Then
            MsgBox("Invoice Date is required")
            Exit Sub
        End If
        Dim ret As Object
        ' The displayed agreement text is sent along with the form fields.
        ret = zenverix.sendLicenseRequest(txtCompany.Text, txtWebSite.Text, txtAccountNumber.Text, txtAddress1.Text, txtCity.Text, txtState.Text, txtZip.Text, txtContact.Text, txtTitle.Text, txtEmail.Text, txtPhone.Text, rtAgreement.Text, txtControllerid.Text, txtInvNbr.Text, txtInvAMOUNT.Text, txtInvDate.Text)
        Try

            xml = New XmlDocument
            xml.LoadXml(ret.ToString)
        Catch ex As Exception
            ' A non-XML result is taken to be the error text that sendLicenseRequest returns
            ' instead of throwing.
            MsgBox(ret, MsgBoxStyle.Critical)
            Exit Sub
        End Try
        ' The reply must hold UserName and PassCode elements; the first match of each fills its
        ' box.
        txtupsPass.Text = xml.GetElementsByTagName("UserName").Item(0).InnerText
        txtupskey.Text = xml.GetElementsByTagName("PassCode").Item(0).InnerText
        My.Settings.Save()
        Me.tcUps.TabPages(2).Visible = True
        Me.tcUps.SelectedIndex = 2
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        My.Settings.Save()
        ' Setting DialogResult closes a modally shown form and reports OK to the caller.
        Me.DialogResult = DialogResult.OK

    End Sub

    Private Sub tcUps_SelectedIndexChanged(sender As Object, e As EventArgs) Handles tcUps.SelectedIndexChanged

    End Sub
End Class
