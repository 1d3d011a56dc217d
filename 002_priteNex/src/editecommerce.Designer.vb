<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class editecommerce
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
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
        Me.pnlAmz = New System.Windows.Forms.Panel()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.txtAmzName = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtMWSAuth = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtAmazonKey = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.pnlBigCommerce = New System.Windows.Forms.Panel()
        Me.txtBcName = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtBCKey = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtBCUrl = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtBCusername = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.pnlShopify = New System.Windows.Forms.Panel()
        Me.txtshopname = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.txtShopKey = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txtShopDomain = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txtShopSecret = New System.Windows.Forms.TextBox()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.pnlNetSuite = New System.Windows.Forms.Panel()
        Me.cmdDeleteNs = New System.Windows.Forms.Button()
        Me.txtNsName = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txtNsPassword = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.txtNsEmail = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.txtNsAccount = New System.Windows.Forms.TextBox()
        Me.txtNsAppId = New System.Windows.Forms.TextBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.pnlVolusion = New System.Windows.Forms.Panel()
        Me.cmdVolusionDelete = New System.Windows.Forms.Button()
        Me.txtVolusionName = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.txtVolusionPassword = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.txtVolusionEmail = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.txtVolusionSite = New System.Windows.Forms.TextBox()
        Me.cmdVolusionTest = New System.Windows.Forms.Button()
        Me.pnlEbay = New System.Windows.Forms.Panel()
        Me.cmdDeleteEbay = New System.Windows.Forms.Button()
        Me.txtEbaySeller = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.cmdAuthEbay = New System.Windows.Forms.Button()
        Me.pnlMagento = New System.Windows.Forms.Panel()
        Me.txtmagentoname = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.txtMagentoKey = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.txtMagentoUrl = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.txtMagentouser = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.pnlWooCommerce = New System.Windows.Forms.Panel()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.txtWooName = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.txtWooSecret = New System.Windows.Forms.TextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.txtWooSite = New System.Windows.Forms.TextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.txtWooKey = New System.Windows.Forms.TextBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.pnlVeraCore = New System.Windows.Forms.Panel()
        Me.cmdDeleteVeraCore = New System.Windows.Forms.Button()
        Me.txtVeraCoreName = New System.Windows.Forms.TextBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.txtVeraCorePassword = New System.Windows.Forms.TextBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.txtVeraCoreRHU = New System.Windows.Forms.TextBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.txtVeraCoreUser = New System.Windows.Forms.TextBox()
        Me.label99 = New System.Windows.Forms.Label()
        Me.cmdTestVeraCore = New System.Windows.Forms.Button()
        Me.pnlKodak = New System.Windows.Forms.Panel()
        Me.txtKodakName = New System.Windows.Forms.TextBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.txtKodakPass = New System.Windows.Forms.TextBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.txtKodakUrl = New System.Windows.Forms.TextBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.txtKodakUser = New System.Windows.Forms.TextBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.cmdKodakTest = New System.Windows.Forms.Button()
        Me.pnlAmz.SuspendLayout()
        Me.pnlBigCommerce.SuspendLayout()
        Me.pnlShopify.SuspendLayout()
        Me.pnlNetSuite.SuspendLayout()
        Me.pnlVolusion.SuspendLayout()
        Me.pnlEbay.SuspendLayout()
        Me.pnlMagento.SuspendLayout()
        Me.pnlWooCommerce.SuspendLayout()
        Me.pnlVeraCore.SuspendLayout()
        Me.pnlKodak.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlAmz
        '
        Me.pnlAmz.Controls.Add(Me.Button1)
        Me.pnlAmz.Controls.Add(Me.txtAmzName)
        Me.pnlAmz.Controls.Add(Me.Label2)
        Me.pnlAmz.Controls.Add(Me.txtMWSAuth)
        Me.pnlAmz.Controls.Add(Me.Label6)
        Me.pnlAmz.Controls.Add(Me.txtAmazonKey)
        Me.pnlAmz.Controls.Add(Me.Label1)
        Me.pnlAmz.Location = New System.Drawing.Point(2, 1)
        Me.pnlAmz.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.pnlAmz.Name = "pnlAmz"
        Me.pnlAmz.Size = New System.Drawing.Size(430, 104)
        Me.pnlAmz.TabIndex = 0
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(356, 65)
        Me.Button1.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(72, 25)
        Me.Button1.TabIndex = 4
        Me.Button1.Text = "Test"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'txtAmzName
        '
        Me.txtAmzName.Location = New System.Drawing.Point(77, 1)
        Me.txtAmzName.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.txtAmzName.Name = "txtAmzName"
        Me.txtAmzName.Size = New System.Drawing.Size(197, 20)
        Me.txtAmzName.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(5, 6)
        Me.Label2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(63, 13)
        Me.Label2.TabIndex = 28
        Me.Label2.Text = "Store Name"
        '
        'txtMWSAuth
        '
        Me.txtMWSAuth.Location = New System.Drawing.Point(77, 44)
        Me.txtMWSAuth.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.txtMWSAuth.Name = "txtMWSAuth"
        Me.txtMWSAuth.Size = New System.Drawing.Size(352, 20)
        Me.txtMWSAuth.TabIndex = 3
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(5, 49)
        Me.Label6.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(62, 13)
        Me.Label6.TabIndex = 26
        Me.Label6.Text = "MWS Auth:"
        '
        'txtAmazonKey
        '
        Me.txtAmazonKey.Location = New System.Drawing.Point(77, 23)
        Me.txtAmazonKey.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.txtAmazonKey.Name = "txtAmazonKey"
        Me.txtAmazonKey.Size = New System.Drawing.Size(197, 20)
        Me.txtAmazonKey.TabIndex = 2
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(5, 27)
        Me.Label1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(69, 13)
        Me.Label1.TabIndex = 24
        Me.Label1.Text = "Amazon Key:"
        '
        'pnlBigCommerce
        '
        Me.pnlBigCommerce.Controls.Add(Me.txtBcName)
        Me.pnlBigCommerce.Controls.Add(Me.Label3)
        Me.pnlBigCommerce.Controls.Add(Me.txtBCKey)
        Me.pnlBigCommerce.Controls.Add(Me.Label5)
        Me.pnlBigCommerce.Controls.Add(Me.txtBCUrl)
        Me.pnlBigCommerce.Controls.Add(Me.Label9)
        Me.pnlBigCommerce.Controls.Add(Me.txtBCusername)
        Me.pnlBigCommerce.Controls.Add(Me.Label8)
        Me.pnlBigCommerce.Controls.Add(Me.Button4)
        Me.pnlBigCommerce.Location = New System.Drawing.Point(2, 110)
        Me.pnlBigCommerce.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.pnlBigCommerce.Name = "pnlBigCommerce"
        Me.pnlBigCommerce.Size = New System.Drawing.Size(428, 125)
        Me.pnlBigCommerce.TabIndex = 1
        '
        'txtBcName
        '
        Me.txtBcName.Location = New System.Drawing.Point(82, 8)
        Me.txtBcName.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.txtBcName.Name = "txtBcName"
        Me.txtBcName.Size = New System.Drawing.Size(197, 20)
        Me.txtBcName.TabIndex = 5
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(9, 12)
        Me.Label3.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(63, 13)
        Me.Label3.TabIndex = 48
        Me.Label3.Text = "Store Name"
        '
        'txtBCKey
        '
        Me.txtBCKey.Location = New System.Drawing.Point(82, 51)
        Me.txtBCKey.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.txtBCKey.Name = "txtBCKey"
        Me.txtBCKey.Size = New System.Drawing.Size(245, 20)
        Me.txtBCKey.TabIndex = 7
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(9, 55)
        Me.Label5.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(25, 13)
        Me.Label5.TabIndex = 46
        Me.Label5.Text = "Key"
        '
        'txtBCUrl
        '
        Me.txtBCUrl.Location = New System.Drawing.Point(82, 72)
        Me.txtBCUrl.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.txtBCUrl.Name = "txtBCUrl"
        Me.txtBCUrl.Size = New System.Drawing.Size(338, 20)
        Me.txtBCUrl.TabIndex = 8
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(9, 77)
        Me.Label9.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(20, 13)
        Me.Label9.TabIndex = 42
        Me.Label9.Text = "Url"
        '
        'txtBCusername
        '
        Me.txtBCusername.Location = New System.Drawing.Point(82, 29)
        Me.txtBCusername.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.txtBCusername.Name = "txtBCusername"
        Me.txtBCusername.Size = New System.Drawing.Size(165, 20)
        Me.txtBCusername.TabIndex = 6
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(9, 33)
        Me.Label8.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(57, 13)
        Me.Label8.TabIndex = 43
        Me.Label8.Text = "UserName"
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(347, 92)
        Me.Button4.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(72, 25)
        Me.Button4.TabIndex = 9
        Me.Button4.Text = "Test"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'pnlShopify
        '
        Me.pnlShopify.Controls.Add(Me.txtshopname)
        Me.pnlShopify.Controls.Add(Me.Label4)
        Me.pnlShopify.Controls.Add(Me.Label14)
        Me.pnlShopify.Controls.Add(Me.txtShopKey)
        Me.pnlShopify.Controls.Add(Me.Label10)
        Me.pnlShopify.Controls.Add(Me.txtShopDomain)
        Me.pnlShopify.Controls.Add(Me.Label12)
        Me.pnlShopify.Controls.Add(Me.txtShopSecret)
        Me.pnlShopify.Controls.Add(Me.Button6)
        Me.pnlShopify.Location = New System.Drawing.Point(2, 239)
        Me.pnlShopify.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.pnlShopify.Name = "pnlShopify"
        Me.pnlShopify.Size = New System.Drawing.Size(430, 148)
        Me.pnlShopify.TabIndex = 2
        '
        'txtshopname
        '
        Me.txtshopname.Location = New System.Drawing.Point(77, 1)
        Me.txtshopname.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.txtshopname.Name = "txtshopname"
        Me.txtshopname.Size = New System.Drawing.Size(197, 20)
        Me.txtshopname.TabIndex = 10
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(5, 6)
        Me.Label4.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(63, 13)
        Me.Label4.TabIndex = 42
        Me.Label4.Text = "Store Name"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(13, 69)
        Me.Label14.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(53, 13)
        Me.Label14.TabIndex = 41
        Me.Label14.Text = "Password"
        Me.Label14.Visible = False
        '
        'txtShopKey
        '
        Me.txtShopKey.Location = New System.Drawing.Point(115, 45)
        Me.txtShopKey.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.txtShopKey.Name = "txtShopKey"
        Me.txtShopKey.Size = New System.Drawing.Size(305, 20)
        Me.txtShopKey.TabIndex = 12
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(44, 49)
        Me.Label10.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(57, 13)
        Me.Label10.TabIndex = 39
        Me.Label10.Text = "Admin Key"
        '
        'txtShopDomain
        '
        Me.txtShopDomain.Location = New System.Drawing.Point(115, 23)
        Me.txtShopDomain.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.txtShopDomain.Name = "txtShopDomain"
        Me.txtShopDomain.Size = New System.Drawing.Size(305, 20)
        Me.txtShopDomain.TabIndex = 11
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(9, 26)
        Me.Label12.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(110, 13)
        Me.Label12.TabIndex = 36
        Me.Label12.Text = "Domain(NO HTTP(S))"
        '
        'txtShopSecret
        '
        Me.txtShopSecret.Location = New System.Drawing.Point(115, 66)
        Me.txtShopSecret.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.txtShopSecret.Name = "txtShopSecret"
        Me.txtShopSecret.Size = New System.Drawing.Size(305, 20)
        Me.txtShopSecret.TabIndex = 13
        Me.txtShopSecret.Visible = False
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(347, 87)
        Me.Button6.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(72, 25)
        Me.Button6.TabIndex = 14
        Me.Button6.Text = "Test"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(449, 4)
        Me.Button2.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(65, 27)
        Me.Button2.TabIndex = 21
        Me.Button2.Text = "Save"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'pnlNetSuite
        '
        Me.pnlNetSuite.Controls.Add(Me.cmdDeleteNs)
        Me.pnlNetSuite.Controls.Add(Me.txtNsName)
        Me.pnlNetSuite.Controls.Add(Me.Label7)
        Me.pnlNetSuite.Controls.Add(Me.Label16)
        Me.pnlNetSuite.Controls.Add(Me.Label11)
        Me.pnlNetSuite.Controls.Add(Me.txtNsPassword)
        Me.pnlNetSuite.Controls.Add(Me.Label13)
        Me.pnlNetSuite.Controls.Add(Me.txtNsEmail)
        Me.pnlNetSuite.Controls.Add(Me.Label15)
        Me.pnlNetSuite.Controls.Add(Me.txtNsAccount)
        Me.pnlNetSuite.Controls.Add(Me.txtNsAppId)
        Me.pnlNetSuite.Controls.Add(Me.Button3)
        Me.pnlNetSuite.Location = New System.Drawing.Point(2, 390)
        Me.pnlNetSuite.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.pnlNetSuite.Name = "pnlNetSuite"
        Me.pnlNetSuite.Size = New System.Drawing.Size(430, 148)
        Me.pnlNetSuite.TabIndex = 44
        '
        'cmdDeleteNs
        '
        Me.cmdDeleteNs.Location = New System.Drawing.Point(252, 121)
        Me.cmdDeleteNs.Name = "cmdDeleteNs"
        Me.cmdDeleteNs.Size = New System.Drawing.Size(75, 23)
        Me.cmdDeleteNs.TabIndex = 44
        Me.cmdDeleteNs.Text = "Delete"
        Me.cmdDeleteNs.UseVisualStyleBackColor = True
        '
        'txtNsName
        '
        Me.txtNsName.Location = New System.Drawing.Point(77, 1)
        Me.txtNsName.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.txtNsName.Name = "txtNsName"
        Me.txtNsName.Size = New System.Drawing.Size(197, 20)
        Me.txtNsName.TabIndex = 15
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(39, 6)
        Me.Label7.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(35, 13)
        Me.Label7.TabIndex = 42
        Me.Label7.Text = "Name"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(14, 91)
        Me.Label16.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(61, 13)
        Me.Label16.TabIndex = 41
        Me.Label16.Text = "Account ID"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(38, 71)
        Me.Label11.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(35, 13)
        Me.Label11.TabIndex = 41
        Me.Label11.Text = "AppId"
        '
        'txtNsPassword
        '
        Me.txtNsPassword.Location = New System.Drawing.Point(77, 45)
        Me.txtNsPassword.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.txtNsPassword.Name = "txtNsPassword"
        Me.txtNsPassword.Size = New System.Drawing.Size(343, 20)
        Me.txtNsPassword.TabIndex = 17
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(21, 49)
        Me.Label13.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(53, 13)
        Me.Label13.TabIndex = 39
        Me.Label13.Text = "Password"
        '
        'txtNsEmail
        '
        Me.txtNsEmail.Location = New System.Drawing.Point(77, 23)
        Me.txtNsEmail.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.txtNsEmail.Name = "txtNsEmail"
        Me.txtNsEmail.Size = New System.Drawing.Size(343, 20)
        Me.txtNsEmail.TabIndex = 16
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(41, 26)
        Me.Label15.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(32, 13)
        Me.Label15.TabIndex = 36
        Me.Label15.Text = "Email"
        '
        'txtNsAccount
        '
        Me.txtNsAccount.Location = New System.Drawing.Point(77, 87)
        Me.txtNsAccount.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.txtNsAccount.Name = "txtNsAccount"
        Me.txtNsAccount.Size = New System.Drawing.Size(343, 20)
        Me.txtNsAccount.TabIndex = 19
        '
        'txtNsAppId
        '
        Me.txtNsAppId.Location = New System.Drawing.Point(77, 66)
        Me.txtNsAppId.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.txtNsAppId.Name = "txtNsAppId"
        Me.txtNsAppId.Size = New System.Drawing.Size(343, 20)
        Me.txtNsAppId.TabIndex = 18
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(347, 121)
        Me.Button3.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(72, 25)
        Me.Button3.TabIndex = 20
        Me.Button3.Text = "Test"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'pnlVolusion
        '
        Me.pnlVolusion.Controls.Add(Me.cmdVolusionDelete)
        Me.pnlVolusion.Controls.Add(Me.txtVolusionName)
        Me.pnlVolusion.Controls.Add(Me.Label17)
        Me.pnlVolusion.Controls.Add(Me.Label19)
        Me.pnlVolusion.Controls.Add(Me.txtVolusionPassword)
        Me.pnlVolusion.Controls.Add(Me.Label20)
        Me.pnlVolusion.Controls.Add(Me.txtVolusionEmail)
        Me.pnlVolusion.Controls.Add(Me.Label21)
        Me.pnlVolusion.Controls.Add(Me.txtVolusionSite)
        Me.pnlVolusion.Controls.Add(Me.cmdVolusionTest)
        Me.pnlVolusion.Location = New System.Drawing.Point(0, 546)
        Me.pnlVolusion.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.pnlVolusion.Name = "pnlVolusion"
        Me.pnlVolusion.Size = New System.Drawing.Size(430, 148)
        Me.pnlVolusion.TabIndex = 45
        '
        'cmdVolusionDelete
        '
        Me.cmdVolusionDelete.Location = New System.Drawing.Point(252, 121)
        Me.cmdVolusionDelete.Name = "cmdVolusionDelete"
        Me.cmdVolusionDelete.Size = New System.Drawing.Size(75, 23)
        Me.cmdVolusionDelete.TabIndex = 44
        Me.cmdVolusionDelete.Text = "Delete"
        Me.cmdVolusionDelete.UseVisualStyleBackColor = True
        '
        'txtVolusionName
        '
        Me.txtVolusionName.Location = New System.Drawing.Point(77, 1)
        Me.txtVolusionName.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.txtVolusionName.Name = "txtVolusionName"
        Me.txtVolusionName.Size = New System.Drawing.Size(197, 20)
        Me.txtVolusionName.TabIndex = 43
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(39, 6)
        Me.Label17.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(35, 13)
        Me.Label17.TabIndex = 42
        Me.Label17.Text = "Name"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(38, 71)
        Me.Label19.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(25, 13)
        Me.Label19.TabIndex = 41
        Me.Label19.Text = "Site"
        '
        'txtVolusionPassword
        '
        Me.txtVolusionPassword.Location = New System.Drawing.Point(77, 45)
        Me.txtVolusionPassword.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.txtVolusionPassword.Name = "txtVolusionPassword"
        Me.txtVolusionPassword.Size = New System.Drawing.Size(343, 20)
        Me.txtVolusionPassword.TabIndex = 40
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(21, 49)
        Me.Label20.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(53, 13)
        Me.Label20.TabIndex = 39
        Me.Label20.Text = "Password"
        '
        'txtVolusionEmail
        '
        Me.txtVolusionEmail.Location = New System.Drawing.Point(77, 23)
        Me.txtVolusionEmail.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.txtVolusionEmail.Name = "txtVolusionEmail"
        Me.txtVolusionEmail.Size = New System.Drawing.Size(343, 20)
        Me.txtVolusionEmail.TabIndex = 37
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(41, 26)
        Me.Label21.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(32, 13)
        Me.Label21.TabIndex = 36
        Me.Label21.Text = "Email"
        '
        'txtVolusionSite
        '
        Me.txtVolusionSite.Location = New System.Drawing.Point(77, 66)
        Me.txtVolusionSite.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.txtVolusionSite.Name = "txtVolusionSite"
        Me.txtVolusionSite.Size = New System.Drawing.Size(343, 20)
        Me.txtVolusionSite.TabIndex = 38
        '
        'cmdVolusionTest
        '
        Me.cmdVolusionTest.Location = New System.Drawing.Point(347, 121)
        Me.cmdVolusionTest.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.cmdVolusionTest.Name = "cmdVolusionTest"
        Me.cmdVolusionTest.Size = New System.Drawing.Size(72, 25)
        Me.cmdVolusionTest.TabIndex = 35
        Me.cmdVolusionTest.Text = "Test"
        Me.cmdVolusionTest.UseVisualStyleBackColor = True
        '
        'pnlEbay
        '
        Me.pnlEbay.Controls.Add(Me.cmdDeleteEbay)
        Me.pnlEbay.Controls.Add(Me.txtEbaySeller)
        Me.pnlEbay.Controls.Add(Me.Label18)
        Me.pnlEbay.Controls.Add(Me.cmdAuthEbay)
        Me.pnlEbay.Location = New System.Drawing.Point(0, 697)
        Me.pnlEbay.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.pnlEbay.Name = "pnlEbay"
        Me.pnlEbay.Size = New System.Drawing.Size(430, 84)
        Me.pnlEbay.TabIndex = 46
        '
        'cmdDeleteEbay
        '
        Me.cmdDeleteEbay.Location = New System.Drawing.Point(254, 53)
        Me.cmdDeleteEbay.Name = "cmdDeleteEbay"
        Me.cmdDeleteEbay.Size = New System.Drawing.Size(75, 23)
        Me.cmdDeleteEbay.TabIndex = 44
        Me.cmdDeleteEbay.Text = "Delete"
        Me.cmdDeleteEbay.UseVisualStyleBackColor = True
        '
        'txtEbaySeller
        '
        Me.txtEbaySeller.Location = New System.Drawing.Point(77, 1)
        Me.txtEbaySeller.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.txtEbaySeller.Name = "txtEbaySeller"
        Me.txtEbaySeller.Size = New System.Drawing.Size(197, 20)
        Me.txtEbaySeller.TabIndex = 43
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(39, 6)
        Me.Label18.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(33, 13)
        Me.Label18.TabIndex = 42
        Me.Label18.Text = "Seller"
        '
        'cmdAuthEbay
        '
        Me.cmdAuthEbay.Location = New System.Drawing.Point(347, 51)
        Me.cmdAuthEbay.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.cmdAuthEbay.Name = "cmdAuthEbay"
        Me.cmdAuthEbay.Size = New System.Drawing.Size(72, 25)
        Me.cmdAuthEbay.TabIndex = 35
        Me.cmdAuthEbay.Text = "Authorize"
        Me.cmdAuthEbay.UseVisualStyleBackColor = True
        '
        'pnlMagento
        '
        Me.pnlMagento.Controls.Add(Me.txtmagentoname)
        Me.pnlMagento.Controls.Add(Me.Label22)
        Me.pnlMagento.Controls.Add(Me.txtMagentoKey)
        Me.pnlMagento.Controls.Add(Me.Label23)
        Me.pnlMagento.Controls.Add(Me.txtMagentoUrl)
        Me.pnlMagento.Controls.Add(Me.Label24)
        Me.pnlMagento.Controls.Add(Me.txtMagentouser)
        Me.pnlMagento.Controls.Add(Me.Label25)
        Me.pnlMagento.Controls.Add(Me.Button5)
        Me.pnlMagento.Location = New System.Drawing.Point(2, 784)
        Me.pnlMagento.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.pnlMagento.Name = "pnlMagento"
        Me.pnlMagento.Size = New System.Drawing.Size(428, 125)
        Me.pnlMagento.TabIndex = 47
        '
        'txtmagentoname
        '
        Me.txtmagentoname.Location = New System.Drawing.Point(82, 8)
        Me.txtmagentoname.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.txtmagentoname.Name = "txtmagentoname"
        Me.txtmagentoname.Size = New System.Drawing.Size(197, 20)
        Me.txtmagentoname.TabIndex = 5
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(9, 12)
        Me.Label22.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(63, 13)
        Me.Label22.TabIndex = 48
        Me.Label22.Text = "Store Name"
        '
        'txtMagentoKey
        '
        Me.txtMagentoKey.Location = New System.Drawing.Point(82, 51)
        Me.txtMagentoKey.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.txtMagentoKey.Name = "txtMagentoKey"
        Me.txtMagentoKey.Size = New System.Drawing.Size(335, 20)
        Me.txtMagentoKey.TabIndex = 7
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(9, 55)
        Me.Label23.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(25, 13)
        Me.Label23.TabIndex = 46
        Me.Label23.Text = "Key"
        '
        'txtMagentoUrl
        '
        Me.txtMagentoUrl.Location = New System.Drawing.Point(128, 72)
        Me.txtMagentoUrl.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.txtMagentoUrl.Name = "txtMagentoUrl"
        Me.txtMagentoUrl.Size = New System.Drawing.Size(291, 20)
        Me.txtMagentoUrl.TabIndex = 8
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(9, 77)
        Me.Label24.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(124, 13)
        Me.Label24.TabIndex = 42
        Me.Label24.Text = "Url(W/http:// or https://)"
        '
        'txtMagentouser
        '
        Me.txtMagentouser.Location = New System.Drawing.Point(82, 29)
        Me.txtMagentouser.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.txtMagentouser.Name = "txtMagentouser"
        Me.txtMagentouser.Size = New System.Drawing.Size(335, 20)
        Me.txtMagentouser.TabIndex = 6
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(9, 33)
        Me.Label25.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(57, 13)
        Me.Label25.TabIndex = 43
        Me.Label25.Text = "UserName"
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(347, 92)
        Me.Button5.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(72, 25)
        Me.Button5.TabIndex = 9
        Me.Button5.Text = "Test"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'pnlWooCommerce
        '
        Me.pnlWooCommerce.Controls.Add(Me.Label33)
        Me.pnlWooCommerce.Controls.Add(Me.txtWooName)
        Me.pnlWooCommerce.Controls.Add(Me.Label26)
        Me.pnlWooCommerce.Controls.Add(Me.txtWooSecret)
        Me.pnlWooCommerce.Controls.Add(Me.Label27)
        Me.pnlWooCommerce.Controls.Add(Me.txtWooSite)
        Me.pnlWooCommerce.Controls.Add(Me.Label28)
        Me.pnlWooCommerce.Controls.Add(Me.txtWooKey)
        Me.pnlWooCommerce.Controls.Add(Me.Label29)
        Me.pnlWooCommerce.Controls.Add(Me.Button7)
        Me.pnlWooCommerce.Location = New System.Drawing.Point(1, 913)
        Me.pnlWooCommerce.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.pnlWooCommerce.Name = "pnlWooCommerce"
        Me.pnlWooCommerce.Size = New System.Drawing.Size(428, 125)
        Me.pnlWooCommerce.TabIndex = 48
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(15, 93)
        Me.Label33.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(226, 13)
        Me.Label33.TabIndex = 49
        Me.Label33.Text = "For legacy api use yourdomain.com/wc-api/v3"
        '
        'txtWooName
        '
        Me.txtWooName.Location = New System.Drawing.Point(82, 8)
        Me.txtWooName.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.txtWooName.Name = "txtWooName"
        Me.txtWooName.Size = New System.Drawing.Size(197, 20)
        Me.txtWooName.TabIndex = 5
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(9, 12)
        Me.Label26.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(63, 13)
        Me.Label26.TabIndex = 48
        Me.Label26.Text = "Store Name"
        '
        'txtWooSecret
        '
        Me.txtWooSecret.Location = New System.Drawing.Point(82, 51)
        Me.txtWooSecret.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.txtWooSecret.Name = "txtWooSecret"
        Me.txtWooSecret.Size = New System.Drawing.Size(336, 20)
        Me.txtWooSecret.TabIndex = 7
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(9, 55)
        Me.Label27.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(38, 13)
        Me.Label27.TabIndex = 46
        Me.Label27.Text = "Secret"
        '
        'txtWooSite
        '
        Me.txtWooSite.Location = New System.Drawing.Point(128, 72)
        Me.txtWooSite.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.txtWooSite.Name = "txtWooSite"
        Me.txtWooSite.Size = New System.Drawing.Size(291, 20)
        Me.txtWooSite.TabIndex = 8
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(9, 77)
        Me.Label28.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(124, 13)
        Me.Label28.TabIndex = 42
        Me.Label28.Text = "Url(W/http:// or https://)"
        '
        'txtWooKey
        '
        Me.txtWooKey.Location = New System.Drawing.Point(82, 29)
        Me.txtWooKey.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.txtWooKey.Name = "txtWooKey"
        Me.txtWooKey.Size = New System.Drawing.Size(336, 20)
        Me.txtWooKey.TabIndex = 6
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(9, 33)
        Me.Label29.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(25, 13)
        Me.Label29.TabIndex = 43
        Me.Label29.Text = "Key"
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(347, 92)
        Me.Button7.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(72, 25)
        Me.Button7.TabIndex = 9
        Me.Button7.Text = "Test"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'pnlVeraCore
        '
        Me.pnlVeraCore.Controls.Add(Me.cmdDeleteVeraCore)
        Me.pnlVeraCore.Controls.Add(Me.txtVeraCoreName)
        Me.pnlVeraCore.Controls.Add(Me.Label30)
        Me.pnlVeraCore.Controls.Add(Me.txtVeraCorePassword)
        Me.pnlVeraCore.Controls.Add(Me.Label31)
        Me.pnlVeraCore.Controls.Add(Me.txtVeraCoreRHU)
        Me.pnlVeraCore.Controls.Add(Me.Label32)
        Me.pnlVeraCore.Controls.Add(Me.txtVeraCoreUser)
        Me.pnlVeraCore.Controls.Add(Me.label99)
        Me.pnlVeraCore.Controls.Add(Me.cmdTestVeraCore)
        Me.pnlVeraCore.Location = New System.Drawing.Point(1, 1040)
        Me.pnlVeraCore.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.pnlVeraCore.Name = "pnlVeraCore"
        Me.pnlVeraCore.Size = New System.Drawing.Size(428, 125)
        Me.pnlVeraCore.TabIndex = 49
        '
        'cmdDeleteVeraCore
        '
        Me.cmdDeleteVeraCore.Location = New System.Drawing.Point(253, 92)
        Me.cmdDeleteVeraCore.Name = "cmdDeleteVeraCore"
        Me.cmdDeleteVeraCore.Size = New System.Drawing.Size(75, 23)
        Me.cmdDeleteVeraCore.TabIndex = 49
        Me.cmdDeleteVeraCore.Text = "Delete"
        Me.cmdDeleteVeraCore.UseVisualStyleBackColor = True
        '
        'txtVeraCoreName
        '
        Me.txtVeraCoreName.Location = New System.Drawing.Point(82, 8)
        Me.txtVeraCoreName.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.txtVeraCoreName.Name = "txtVeraCoreName"
        Me.txtVeraCoreName.Size = New System.Drawing.Size(197, 20)
        Me.txtVeraCoreName.TabIndex = 5
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(9, 12)
        Me.Label30.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(63, 13)
        Me.Label30.TabIndex = 48
        Me.Label30.Text = "Store Name"
        '
        'txtVeraCorePassword
        '
        Me.txtVeraCorePassword.Location = New System.Drawing.Point(82, 51)
        Me.txtVeraCorePassword.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.txtVeraCorePassword.Name = "txtVeraCorePassword"
        Me.txtVeraCorePassword.Size = New System.Drawing.Size(336, 20)
        Me.txtVeraCorePassword.TabIndex = 7
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(9, 55)
        Me.Label31.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(53, 13)
        Me.Label31.TabIndex = 46
        Me.Label31.Text = "Password"
        '
        'txtVeraCoreRHU
        '
        Me.txtVeraCoreRHU.Location = New System.Drawing.Point(128, 72)
        Me.txtVeraCoreRHU.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.txtVeraCoreRHU.Name = "txtVeraCoreRHU"
        Me.txtVeraCoreRHU.Size = New System.Drawing.Size(291, 20)
        Me.txtVeraCoreRHU.TabIndex = 8
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(9, 77)
        Me.Label32.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(70, 13)
        Me.Label32.TabIndex = 42
        Me.Label32.Text = "RHU(rhu999)"
        '
        'txtVeraCoreUser
        '
        Me.txtVeraCoreUser.Location = New System.Drawing.Point(82, 29)
        Me.txtVeraCoreUser.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.txtVeraCoreUser.Name = "txtVeraCoreUser"
        Me.txtVeraCoreUser.Size = New System.Drawing.Size(336, 20)
        Me.txtVeraCoreUser.TabIndex = 6
        '
        'label99
        '
        Me.label99.AutoSize = True
        Me.label99.Location = New System.Drawing.Point(9, 33)
        Me.label99.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.label99.Name = "label99"
        Me.label99.Size = New System.Drawing.Size(29, 13)
        Me.label99.TabIndex = 43
        Me.label99.Text = "User"
        '
        'cmdTestVeraCore
        '
        Me.cmdTestVeraCore.Location = New System.Drawing.Point(347, 92)
        Me.cmdTestVeraCore.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.cmdTestVeraCore.Name = "cmdTestVeraCore"
        Me.cmdTestVeraCore.Size = New System.Drawing.Size(72, 25)
        Me.cmdTestVeraCore.TabIndex = 9
        Me.cmdTestVeraCore.Text = "Test"
        Me.cmdTestVeraCore.UseVisualStyleBackColor = True
        '
        'pnlKodak
        '
        Me.pnlKodak.Controls.Add(Me.txtKodakName)
        Me.pnlKodak.Controls.Add(Me.Label34)
        Me.pnlKodak.Controls.Add(Me.txtKodakPass)
        Me.pnlKodak.Controls.Add(Me.Label35)
        Me.pnlKodak.Controls.Add(Me.txtKodakUrl)
        Me.pnlKodak.Controls.Add(Me.Label36)
        Me.pnlKodak.Controls.Add(Me.txtKodakUser)
        Me.pnlKodak.Controls.Add(Me.Label37)
        Me.pnlKodak.Controls.Add(Me.cmdKodakTest)
        Me.pnlKodak.Location = New System.Drawing.Point(2, 1167)
        Me.pnlKodak.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.pnlKodak.Name = "pnlKodak"
        Me.pnlKodak.Size = New System.Drawing.Size(428, 125)
        Me.pnlKodak.TabIndex = 50
        '
        'txtKodakName
        '
        Me.txtKodakName.Location = New System.Drawing.Point(82, 8)
        Me.txtKodakName.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.txtKodakName.Name = "txtKodakName"
        Me.txtKodakName.Size = New System.Drawing.Size(197, 20)
        Me.txtKodakName.TabIndex = 5
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(9, 12)
        Me.Label34.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(63, 13)
        Me.Label34.TabIndex = 48
        Me.Label34.Text = "Store Name"
        '
        'txtKodakPass
        '
        Me.txtKodakPass.Location = New System.Drawing.Point(82, 51)
        Me.txtKodakPass.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.txtKodakPass.Name = "txtKodakPass"
        Me.txtKodakPass.Size = New System.Drawing.Size(335, 20)
        Me.txtKodakPass.TabIndex = 7
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(9, 55)
        Me.Label35.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(53, 13)
        Me.Label35.TabIndex = 46
        Me.Label35.Text = "Password"
        '
        'txtKodakUrl
        '
        Me.txtKodakUrl.Location = New System.Drawing.Point(128, 72)
        Me.txtKodakUrl.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.txtKodakUrl.Name = "txtKodakUrl"
        Me.txtKodakUrl.Size = New System.Drawing.Size(291, 20)
        Me.txtKodakUrl.TabIndex = 8
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(9, 77)
        Me.Label36.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(124, 13)
        Me.Label36.TabIndex = 42
        Me.Label36.Text = "Url(W/http:// or https://)"
        '
        'txtKodakUser
        '
        Me.txtKodakUser.Location = New System.Drawing.Point(82, 29)
        Me.txtKodakUser.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.txtKodakUser.Name = "txtKodakUser"
        Me.txtKodakUser.Size = New System.Drawing.Size(335, 20)
        Me.txtKodakUser.TabIndex = 6
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(9, 33)
        Me.Label37.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(57, 13)
        Me.Label37.TabIndex = 43
        Me.Label37.Text = "UserName"
        '
        'cmdKodakTest
        '
        Me.cmdKodakTest.Location = New System.Drawing.Point(347, 92)
        Me.cmdKodakTest.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.cmdKodakTest.Name = "cmdKodakTest"
        Me.cmdKodakTest.Size = New System.Drawing.Size(72, 25)
        Me.cmdKodakTest.TabIndex = 9
        Me.cmdKodakTest.Text = "Test"
        Me.cmdKodakTest.UseVisualStyleBackColor = True
        '
        'editecommerce
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.pnlKodak)
        Me.Controls.Add(Me.pnlVeraCore)
        Me.Controls.Add(Me.pnlWooCommerce)
        Me.Controls.Add(Me.pnlMagento)
        Me.Controls.Add(Me.pnlEbay)
        Me.Controls.Add(Me.pnlVolusion)
        Me.Controls.Add(Me.pnlNetSuite)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.pnlShopify)
        Me.Controls.Add(Me.pnlBigCommerce)
        Me.Controls.Add(Me.pnlAmz)
        Me.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.Name = "editecommerce"
        Me.Size = New System.Drawing.Size(568, 1343)
        Me.pnlAmz.ResumeLayout(False)
        Me.pnlAmz.PerformLayout()
        Me.pnlBigCommerce.ResumeLayout(False)
        Me.pnlBigCommerce.PerformLayout()
        Me.pnlShopify.ResumeLayout(False)
        Me.pnlShopify.PerformLayout()
        Me.pnlNetSuite.ResumeLayout(False)
        Me.pnlNetSuite.PerformLayout()
        Me.pnlVolusion.ResumeLayout(False)
        Me.pnlVolusion.PerformLayout()
        Me.pnlEbay.ResumeLayout(False)
        Me.pnlEbay.PerformLayout()
        Me.pnlMagento.ResumeLayout(False)
        Me.pnlMagento.PerformLayout()
        Me.pnlWooCommerce.ResumeLayout(False)
        Me.pnlWooCommerce.PerformLayout()
        Me.pnlVeraCore.ResumeLayout(False)
        Me.pnlVeraCore.PerformLayout()
        Me.pnlKodak.ResumeLayout(False)
        Me.pnlKodak.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents pnlAmz As Panel
    Friend WithEvents Button1 As Button
    Friend WithEvents txtAmzName As TextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents txtMWSAuth As TextBox
    Friend WithEvents Label6 As Label
    Friend WithEvents txtAmazonKey As TextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents pnlBigCommerce As Panel
    Friend WithEvents txtBcName As TextBox
    Friend WithEvents Label3 As Label
    Friend WithEvents txtBCKey As TextBox
    Friend WithEvents Label5 As Label
    Friend WithEvents txtBCUrl As TextBox
    Friend WithEvents Label9 As Label
    Friend WithEvents txtBCusername As TextBox
    Friend WithEvents Label8 As Label
    Friend WithEvents Button4 As Button
    Friend WithEvents pnlShopify As Panel
    Friend WithEvents txtshopname As TextBox
    Friend WithEvents Label4 As Label
    Friend WithEvents Label14 As Label
    Friend WithEvents txtShopKey As TextBox
    Friend WithEvents Label10 As Label
    Friend WithEvents txtShopDomain As TextBox
    Friend WithEvents Label12 As Label
    Friend WithEvents txtShopSecret As TextBox
    Friend WithEvents Button6 As Button
    Friend WithEvents Button2 As Button
    Friend WithEvents pnlNetSuite As Panel
    Friend WithEvents txtNsName As TextBox
    Friend WithEvents Label7 As Label
    Friend WithEvents Label11 As Label
    Friend WithEvents txtNsPassword As TextBox
    Friend WithEvents Label13 As Label
    Friend WithEvents txtNsEmail As TextBox
    Friend WithEvents Label15 As Label
    Friend WithEvents txtNsAppId As TextBox
    Friend WithEvents Button3 As Button
    Friend WithEvents Label16 As Label
    Friend WithEvents txtNsAccount As TextBox
    Friend WithEvents cmdDeleteNs As Button
    Friend WithEvents pnlVolusion As Panel
    Friend WithEvents cmdVolusionDelete As Button
    Friend WithEvents txtVolusionName As TextBox
    Friend WithEvents Label17 As Label
    Friend WithEvents Label19 As Label
    Friend WithEvents txtVolusionPassword As TextBox
    Friend WithEvents Label20 As Label
    Friend WithEvents txtVolusionEmail As TextBox
    Friend WithEvents Label21 As Label
    Friend WithEvents txtVolusionSite As TextBox
    Friend WithEvents cmdVolusionTest As Button
    Friend WithEvents pnlEbay As Panel
    Friend WithEvents cmdDeleteEbay As Button
    Friend WithEvents txtEbaySeller As TextBox
    Friend WithEvents Label18 As Label
    Friend WithEvents cmdAuthEbay As Button
    Friend WithEvents pnlMagento As Panel
    Friend WithEvents txtmagentoname As TextBox
    Friend WithEvents Label22 As Label
    Friend WithEvents txtMagentoKey As TextBox
    Friend WithEvents Label23 As Label
    Friend WithEvents txtMagentoUrl As TextBox
    Friend WithEvents Label24 As Label
    Friend WithEvents txtMagentouser As TextBox
    Friend WithEvents Label25 As Label
    Friend WithEvents Button5 As Button
    Friend WithEvents pnlWooCommerce As Panel
    Friend WithEvents txtWooName As TextBox
    Friend WithEvents Label26 As Label
    Friend WithEvents txtWooSecret As TextBox
    Friend WithEvents Label27 As Label
    Friend WithEvents txtWooSite As TextBox
    Friend WithEvents Label28 As Label
    Friend WithEvents txtWooKey As TextBox
    Friend WithEvents Label29 As Label
    Friend WithEvents Button7 As Button
    Friend WithEvents pnlVeraCore As Panel
    Friend WithEvents txtVeraCoreName As TextBox
    Friend WithEvents Label30 As Label
    Friend WithEvents txtVeraCorePassword As TextBox
    Friend WithEvents Label31 As Label
    Friend WithEvents txtVeraCoreRHU As TextBox
    Friend WithEvents Label32 As Label
    Friend WithEvents txtVeraCoreUser As TextBox
    Friend WithEvents label99 As Label
    Friend WithEvents cmdTestVeraCore As Button
    Friend WithEvents cmdDeleteVeraCore As Button
    Friend WithEvents Label33 As Label
    Friend WithEvents pnlKodak As Panel
    Friend WithEvents txtKodakName As TextBox
    Friend WithEvents Label34 As Label
    Friend WithEvents txtKodakPass As TextBox
    Friend WithEvents Label35 As Label
    Friend WithEvents txtKodakUrl As TextBox
    Friend WithEvents Label36 As Label
    Friend WithEvents txtKodakUser As TextBox
    Friend WithEvents Label37 As Label
    Friend WithEvents cmdKodakTest As Button
End Class
