<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmRegUps
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.tcUps = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.rtAgreement = New System.Windows.Forms.RichTextBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.cmdNextS1 = New System.Windows.Forms.Button()
        Me.chkAgree = New System.Windows.Forms.CheckBox()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.txtInvDate = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.txtInvAMOUNT = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.txtInvNbr = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.txtControllerid = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.chkCallMe = New System.Windows.Forms.CheckBox()
        Me.txtAccountNumber = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.txtEmail = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txtWebSite = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txtPhone = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txtCountry = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtZip = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtState = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtCity = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtAddress2 = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtAddress1 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtCompany = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtTitle = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtContact = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.txtupsPass = New System.Windows.Forms.TextBox()
        Me.txtupskey = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.tcUps.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'tcUps
        '
        Me.tcUps.Controls.Add(Me.TabPage1)
        Me.tcUps.Controls.Add(Me.TabPage2)
        Me.tcUps.Controls.Add(Me.TabPage3)
        Me.tcUps.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tcUps.Location = New System.Drawing.Point(0, 0)
        Me.tcUps.Name = "tcUps"
        Me.tcUps.SelectedIndex = 0
        Me.tcUps.Size = New System.Drawing.Size(845, 630)
        Me.tcUps.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.rtAgreement)
        Me.TabPage1.Controls.Add(Me.Panel1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 29)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(837, 597)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "User Agreement"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'rtAgreement
        '
        Me.rtAgreement.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rtAgreement.Location = New System.Drawing.Point(3, 3)
        Me.rtAgreement.Name = "rtAgreement"
        Me.rtAgreement.Size = New System.Drawing.Size(831, 491)
        Me.rtAgreement.TabIndex = 0
        Me.rtAgreement.Text = ""
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.cmdNextS1)
        Me.Panel1.Controls.Add(Me.chkAgree)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(3, 494)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(831, 100)
        Me.Panel1.TabIndex = 1
        '
        'cmdNextS1
        '
        Me.cmdNextS1.Location = New System.Drawing.Point(699, 36)
        Me.cmdNextS1.Name = "cmdNextS1"
        Me.cmdNextS1.Size = New System.Drawing.Size(100, 43)
        Me.cmdNextS1.TabIndex = 1
        Me.cmdNextS1.Text = "Next"
        Me.cmdNextS1.UseVisualStyleBackColor = True
        '
        'chkAgree
        '
        Me.chkAgree.AutoSize = True
        Me.chkAgree.Location = New System.Drawing.Point(59, 47)
        Me.chkAgree.Name = "chkAgree"
        Me.chkAgree.Size = New System.Drawing.Size(87, 24)
        Me.chkAgree.TabIndex = 0
        Me.chkAgree.Text = "I Agree"
        Me.chkAgree.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.Label22)
        Me.TabPage2.Controls.Add(Me.txtInvDate)
        Me.TabPage2.Controls.Add(Me.Label21)
        Me.TabPage2.Controls.Add(Me.txtInvAMOUNT)
        Me.TabPage2.Controls.Add(Me.Label20)
        Me.TabPage2.Controls.Add(Me.txtInvNbr)
        Me.TabPage2.Controls.Add(Me.Label19)
        Me.TabPage2.Controls.Add(Me.txtControllerid)
        Me.TabPage2.Controls.Add(Me.Label18)
        Me.TabPage2.Controls.Add(Me.Label14)
        Me.TabPage2.Controls.Add(Me.chkCallMe)
        Me.TabPage2.Controls.Add(Me.txtAccountNumber)
        Me.TabPage2.Controls.Add(Me.Label13)
        Me.TabPage2.Controls.Add(Me.txtEmail)
        Me.TabPage2.Controls.Add(Me.Label12)
        Me.TabPage2.Controls.Add(Me.txtWebSite)
        Me.TabPage2.Controls.Add(Me.Label11)
        Me.TabPage2.Controls.Add(Me.txtPhone)
        Me.TabPage2.Controls.Add(Me.Label10)
        Me.TabPage2.Controls.Add(Me.txtCountry)
        Me.TabPage2.Controls.Add(Me.Label9)
        Me.TabPage2.Controls.Add(Me.txtZip)
        Me.TabPage2.Controls.Add(Me.Label8)
        Me.TabPage2.Controls.Add(Me.txtState)
        Me.TabPage2.Controls.Add(Me.Label7)
        Me.TabPage2.Controls.Add(Me.txtCity)
        Me.TabPage2.Controls.Add(Me.Label6)
        Me.TabPage2.Controls.Add(Me.txtAddress2)
        Me.TabPage2.Controls.Add(Me.Label5)
        Me.TabPage2.Controls.Add(Me.txtAddress1)
        Me.TabPage2.Controls.Add(Me.Label4)
        Me.TabPage2.Controls.Add(Me.txtCompany)
        Me.TabPage2.Controls.Add(Me.Label3)
        Me.TabPage2.Controls.Add(Me.txtTitle)
        Me.TabPage2.Controls.Add(Me.Label2)
        Me.TabPage2.Controls.Add(Me.txtContact)
        Me.TabPage2.Controls.Add(Me.Label1)
        Me.TabPage2.Controls.Add(Me.Panel3)
        Me.TabPage2.Location = New System.Drawing.Point(4, 29)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(837, 597)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Shipper Information"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'txtInvDate
        '
        Me.txtInvDate.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtInvDate.Location = New System.Drawing.Point(611, 380)
        Me.txtInvDate.Name = "txtInvDate"
        Me.txtInvDate.Size = New System.Drawing.Size(143, 26)
        Me.txtInvDate.TabIndex = 15
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(430, 380)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(180, 20)
        Me.Label21.TabIndex = 36
        Me.Label21.Text = "Invoice Date(yyyyMMdd)"
        '
        'txtInvAMOUNT
        '
        Me.txtInvAMOUNT.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtInvAMOUNT.Location = New System.Drawing.Point(611, 351)
        Me.txtInvAMOUNT.Name = "txtInvAMOUNT"
        Me.txtInvAMOUNT.Size = New System.Drawing.Size(143, 26)
        Me.txtInvAMOUNT.TabIndex = 14
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(430, 351)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(119, 20)
        Me.Label20.TabIndex = 34
        Me.Label20.Text = "Invoice Amount"
        '
        'txtInvNbr
        '
        Me.txtInvNbr.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtInvNbr.Location = New System.Drawing.Point(186, 383)
        Me.txtInvNbr.Name = "txtInvNbr"
        Me.txtInvNbr.Size = New System.Drawing.Size(143, 26)
        Me.txtInvNbr.TabIndex = 13
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(5, 383)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(119, 20)
        Me.Label19.TabIndex = 32
        Me.Label19.Text = "Invoice Number"
        '
        'txtControllerid
        '
        Me.txtControllerid.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtControllerid.Location = New System.Drawing.Point(186, 351)
        Me.txtControllerid.Name = "txtControllerid"
        Me.txtControllerid.Size = New System.Drawing.Size(143, 26)
        Me.txtControllerid.TabIndex = 12
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(5, 351)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(95, 20)
        Me.Label18.TabIndex = 30
        Me.Label18.Text = "Controller Id"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(209, 438)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(333, 20)
        Me.Label14.TabIndex = 29
        Me.Label14.Text = "To Open a UPS Account call 1-800 PICK-UPS"
        '
        'chkCallMe
        '
        Me.chkCallMe.AutoSize = True
        Me.chkCallMe.Location = New System.Drawing.Point(81, 468)
        Me.chkCallMe.Name = "chkCallMe"
        Me.chkCallMe.Size = New System.Drawing.Size(628, 24)
        Me.chkCallMe.TabIndex = 16
        Me.chkCallMe.Text = "I would like a UPS sales representative to contact me about opening a UPS Account" &
    ""
        Me.chkCallMe.UseVisualStyleBackColor = True
        '
        'txtAccountNumber
        '
        Me.txtAccountNumber.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtAccountNumber.Location = New System.Drawing.Point(611, 295)
        Me.txtAccountNumber.Name = "txtAccountNumber"
        Me.txtAccountNumber.Size = New System.Drawing.Size(143, 26)
        Me.txtAccountNumber.TabIndex = 11
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(430, 295)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(165, 20)
        Me.Label13.TabIndex = 26
        Me.Label13.Text = "UPS Account Number"
        '
        'txtEmail
        '
        Me.txtEmail.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtEmail.Location = New System.Drawing.Point(158, 295)
        Me.txtEmail.Name = "txtEmail"
        Me.txtEmail.Size = New System.Drawing.Size(250, 26)
        Me.txtEmail.TabIndex = 10
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(9, 295)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(111, 20)
        Me.Label12.TabIndex = 24
        Me.Label12.Text = "Email Address"
        '
        'txtWebSite
        '
        Me.txtWebSite.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtWebSite.Location = New System.Drawing.Point(158, 263)
        Me.txtWebSite.Name = "txtWebSite"
        Me.txtWebSite.Size = New System.Drawing.Size(250, 26)
        Me.txtWebSite.TabIndex = 9
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(9, 263)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(74, 20)
        Me.Label11.TabIndex = 22
        Me.Label11.Text = "Web Site"
        '
        'txtPhone
        '
        Me.txtPhone.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtPhone.Location = New System.Drawing.Point(158, 231)
        Me.txtPhone.Name = "txtPhone"
        Me.txtPhone.Size = New System.Drawing.Size(250, 26)
        Me.txtPhone.TabIndex = 8
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(9, 231)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(55, 20)
        Me.Label10.TabIndex = 20
        Me.Label10.Text = "Phone"
        '
        'txtCountry
        '
        Me.txtCountry.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCountry.Location = New System.Drawing.Point(158, 199)
        Me.txtCountry.Name = "txtCountry"
        Me.txtCountry.ReadOnly = True
        Me.txtCountry.Size = New System.Drawing.Size(250, 26)
        Me.txtCountry.TabIndex = 19
        Me.txtCountry.Text = "US"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(9, 199)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(64, 20)
        Me.Label9.TabIndex = 18
        Me.Label9.Text = "Country"
        '
        'txtZip
        '
        Me.txtZip.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtZip.Location = New System.Drawing.Point(654, 167)
        Me.txtZip.MaxLength = 5
        Me.txtZip.Name = "txtZip"
        Me.txtZip.Size = New System.Drawing.Size(100, 26)
        Me.txtZip.TabIndex = 7
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(591, 173)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(31, 20)
        Me.Label8.TabIndex = 16
        Me.Label8.Text = "Zip"
        '
        'txtState
        '
        Me.txtState.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtState.Location = New System.Drawing.Point(475, 167)
        Me.txtState.MaxLength = 2
        Me.txtState.Name = "txtState"
        Me.txtState.Size = New System.Drawing.Size(67, 26)
        Me.txtState.TabIndex = 6
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(412, 173)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(48, 20)
        Me.Label7.TabIndex = 14
        Me.Label7.Text = "State"
        '
        'txtCity
        '
        Me.txtCity.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCity.Location = New System.Drawing.Point(158, 167)
        Me.txtCity.Name = "txtCity"
        Me.txtCity.Size = New System.Drawing.Size(250, 26)
        Me.txtCity.TabIndex = 5
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(9, 173)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(35, 20)
        Me.Label6.TabIndex = 12
        Me.Label6.Text = "City"
        '
        'txtAddress2
        '
        Me.txtAddress2.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtAddress2.Location = New System.Drawing.Point(158, 135)
        Me.txtAddress2.Name = "txtAddress2"
        Me.txtAddress2.Size = New System.Drawing.Size(250, 26)
        Me.txtAddress2.TabIndex = 4
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(9, 135)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(115, 20)
        Me.Label5.TabIndex = 10
        Me.Label5.Text = "Address Line 2"
        '
        'txtAddress1
        '
        Me.txtAddress1.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtAddress1.Location = New System.Drawing.Point(158, 103)
        Me.txtAddress1.Name = "txtAddress1"
        Me.txtAddress1.Size = New System.Drawing.Size(250, 26)
        Me.txtAddress1.TabIndex = 3
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(9, 103)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(109, 20)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "Address line 1"
        '
        'txtCompany
        '
        Me.txtCompany.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCompany.Location = New System.Drawing.Point(158, 71)
        Me.txtCompany.Name = "txtCompany"
        Me.txtCompany.Size = New System.Drawing.Size(250, 26)
        Me.txtCompany.TabIndex = 2
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(9, 71)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(76, 20)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "Company"
        '
        'txtTitle
        '
        Me.txtTitle.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtTitle.Location = New System.Drawing.Point(158, 39)
        Me.txtTitle.Name = "txtTitle"
        Me.txtTitle.Size = New System.Drawing.Size(250, 26)
        Me.txtTitle.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(9, 39)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(38, 20)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Title"
        '
        'txtContact
        '
        Me.txtContact.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtContact.Location = New System.Drawing.Point(158, 7)
        Me.txtContact.Name = "txtContact"
        Me.txtContact.Size = New System.Drawing.Size(250, 26)
        Me.txtContact.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(9, 7)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(111, 20)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Contact Name"
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.Button2)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel3.Location = New System.Drawing.Point(3, 511)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(831, 83)
        Me.Panel3.TabIndex = 1
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(677, 18)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(131, 41)
        Me.Button2.TabIndex = 0
        Me.Button2.Text = "Get Access"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.Label17)
        Me.TabPage3.Controls.Add(Me.Label15)
        Me.TabPage3.Controls.Add(Me.Label16)
        Me.TabPage3.Controls.Add(Me.Panel2)
        Me.TabPage3.Controls.Add(Me.txtupsPass)
        Me.TabPage3.Controls.Add(Me.txtupskey)
        Me.TabPage3.Location = New System.Drawing.Point(4, 29)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(837, 597)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Finish"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(117, 120)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(625, 40)
        Me.Label17.TabIndex = 10
        Me.Label17.Text = "The above information will be stored within this panda postage instalation. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Please copy and paste the information into a docum" &
    "ent for you to store for safe keeping"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(146, 65)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(44, 20)
        Me.Label15.TabIndex = 8
        Me.Label15.Text = "Pass"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(146, 33)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(35, 20)
        Me.Label16.TabIndex = 6
        Me.Label16.Text = "Key"
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.Button1)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel2.Location = New System.Drawing.Point(0, 514)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(837, 83)
        Me.Panel2.TabIndex = 0
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(706, 28)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(109, 41)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "Close"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'txtupsPass
        '
        Me.txtupsPass.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.txtupsPass.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "upsPass", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtupsPass.Location = New System.Drawing.Point(295, 65)
        Me.txtupsPass.Name = "txtupsPass"
        Me.txtupsPass.Size = New System.Drawing.Size(250, 26)
        Me.txtupsPass.TabIndex = 9
        Me.txtupsPass.Text = My.MySettings.Default.upsPass
        '
        'txtupskey
        '
        Me.txtupskey.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtupskey.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "upsKey", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtupskey.Location = New System.Drawing.Point(295, 33)
        Me.txtupskey.Name = "txtupskey"
        Me.txtupskey.Size = New System.Drawing.Size(250, 26)
        Me.txtupskey.TabIndex = 7
        Me.txtupskey.Text = My.MySettings.Default.upsKey
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(429, 17)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(370, 58)
        Me.Label22.TabIndex = 37
        Me.Label22.Text = "This is the Ship From address " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "for this Account"
        '
        'frmRegUps
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(845, 630)
        Me.Controls.Add(Me.tcUps)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "frmRegUps"
        Me.Text = "Register Account With UPS"
        Me.tcUps.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents tcUps As TabControl
    Friend WithEvents TabPage1 As TabPage
    Friend WithEvents rtAgreement As RichTextBox
    Friend WithEvents Panel1 As Panel
    Friend WithEvents cmdNextS1 As Button
    Friend WithEvents chkAgree As CheckBox
    Friend WithEvents TabPage2 As TabPage
    Friend WithEvents TabPage3 As TabPage
    Friend WithEvents Panel3 As Panel
    Friend WithEvents Button2 As Button
    Friend WithEvents Panel2 As Panel
    Friend WithEvents Button1 As Button
    Friend WithEvents Label14 As Label
    Friend WithEvents chkCallMe As CheckBox
    Friend WithEvents txtAccountNumber As TextBox
    Friend WithEvents Label13 As Label
    Friend WithEvents txtEmail As TextBox
    Friend WithEvents Label12 As Label
    Friend WithEvents txtWebSite As TextBox
    Friend WithEvents Label11 As Label
    Friend WithEvents txtPhone As TextBox
    Friend WithEvents Label10 As Label
    Friend WithEvents txtCountry As TextBox
    Friend WithEvents Label9 As Label
    Friend WithEvents txtZip As TextBox
    Friend WithEvents Label8 As Label
    Friend WithEvents txtState As TextBox
    Friend WithEvents Label7 As Label
    Friend WithEvents txtCity As TextBox
    Friend WithEvents Label6 As Label
    Friend WithEvents txtAddress2 As TextBox
    Friend WithEvents Label5 As Label
    Friend WithEvents txtAddress1 As TextBox
    Friend WithEvents Label4 As Label
    Friend WithEvents txtCompany As TextBox
    Friend WithEvents Label3 As Label
    Friend WithEvents txtTitle As TextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents txtContact As TextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents txtupsPass As TextBox
    Friend WithEvents Label15 As Label
    Friend WithEvents txtupskey As TextBox
    Friend WithEvents Label16 As Label
    Friend WithEvents Label17 As Label
    Friend WithEvents txtInvDate As TextBox
    Friend WithEvents Label21 As Label
    Friend WithEvents txtInvAMOUNT As TextBox
    Friend WithEvents Label20 As Label
    Friend WithEvents txtInvNbr As TextBox
    Friend WithEvents Label19 As Label
    Friend WithEvents txtControllerid As TextBox
    Friend WithEvents Label18 As Label
    Friend WithEvents Label22 As Label

    ' Get Access fills the Finish page's boxes before that page is first shown, and a binding writes
    ' a box's text to its setting only once the box is created: these write it as it changes.
    Private Sub txtupsPass_TextChanged(sender As Object, e As EventArgs) Handles txtupsPass.TextChanged
        My.Settings.upsPass = txtupsPass.Text
    End Sub

    Private Sub txtupskey_TextChanged(sender As Object, e As EventArgs) Handles txtupskey.TextChanged
        My.Settings.upsKey = txtupskey.Text
    End Sub
End Class
