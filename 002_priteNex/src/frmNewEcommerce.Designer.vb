Imports System.ComponentModel

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmNewEcommerce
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmNewEcommerce))
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.txtAmzName = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtMWSAuth = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtAmazonKey = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.txtBcName = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtBCKey = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtBCUrl = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtBCusername = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.txtshopname = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.txtShopKey = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txtShopDomain = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txtShopSecret = New System.Windows.Forms.TextBox()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.txtNsAppId = New System.Windows.Forms.TextBox()
        Me.txtNsName = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.txtNsEmail = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txtNsPassword = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.txtNsAccount = New System.Windows.Forms.TextBox()
        Me.cmdNsTest = New System.Windows.Forms.Button()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.txtVolusionSite = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.txtVolusionName = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.txtVolusionPassword = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.txtVolusionEmail = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.txtEbaySeller = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.TabPage7 = New System.Windows.Forms.TabPage()
        Me.txtmagentoname = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.txtMagentoKey = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.txtMagentoUrl = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.txtMagentouser = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.TabPage8 = New System.Windows.Forms.TabPage()
        Me.txtWooName = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.txtWooSecret = New System.Windows.Forms.TextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.txtWooSite = New System.Windows.Forms.TextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.txtWooKey = New System.Windows.Forms.TextBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.TabPage9 = New System.Windows.Forms.TabPage()
        Me.txtVeraCoreName = New System.Windows.Forms.TextBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.txtVeraCoreRHU = New System.Windows.Forms.TextBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.txtVeraCoreSecret = New System.Windows.Forms.TextBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.txtVeraCoreUser = New System.Windows.Forms.TextBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.cmdVeraCoreTest = New System.Windows.Forms.Button()
        Me.TabPage10 = New System.Windows.Forms.TabPage()
        Me.txtKodakUrl = New System.Windows.Forms.TextBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.cmdKodakTest = New System.Windows.Forms.Button()
        Me.txtKodakName = New System.Windows.Forms.TextBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.txtKodakPass = New System.Windows.Forms.TextBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.txtKodakUser = New System.Windows.Forms.TextBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.Button5 = New System.Windows.Forms.Button()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        Me.TabPage8.SuspendLayout()
        Me.TabPage9.SuspendLayout()
        Me.TabPage10.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Controls.Add(Me.TabPage7)
        Me.TabControl1.Controls.Add(Me.TabPage8)
        Me.TabControl1.Controls.Add(Me.TabPage9)
        Me.TabControl1.Controls.Add(Me.TabPage10)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.ImageList = Me.ImageList1
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(826, 169)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.Button1)
        Me.TabPage1.Controls.Add(Me.txtAmzName)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.txtMWSAuth)
        Me.TabPage1.Controls.Add(Me.Label6)
        Me.TabPage1.Controls.Add(Me.txtAmazonKey)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.ImageIndex = 0
        Me.TabPage1.Location = New System.Drawing.Point(4, 23)
        Me.TabPage1.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.TabPage1.Size = New System.Drawing.Size(818, 142)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Amazon"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(205, 79)
        Me.Button1.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(72, 25)
        Me.Button1.TabIndex = 3
        Me.Button1.Text = "Test"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'txtAmzName
        '
        Me.txtAmzName.Location = New System.Drawing.Point(81, 9)
        Me.txtAmzName.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.txtAmzName.Name = "txtAmzName"
        Me.txtAmzName.Size = New System.Drawing.Size(197, 20)
        Me.txtAmzName.TabIndex = 0
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(8, 14)
        Me.Label2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(63, 13)
        Me.Label2.TabIndex = 21
        Me.Label2.Text = "Store Name"
        '
        'txtMWSAuth
        '
        Me.txtMWSAuth.Location = New System.Drawing.Point(81, 51)
        Me.txtMWSAuth.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.txtMWSAuth.Name = "txtMWSAuth"
        Me.txtMWSAuth.Size = New System.Drawing.Size(197, 20)
        Me.txtMWSAuth.TabIndex = 2
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(8, 56)
        Me.Label6.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(62, 13)
        Me.Label6.TabIndex = 19
        Me.Label6.Text = "MWS Auth:"
        '
        'txtAmazonKey
        '
        Me.txtAmazonKey.Location = New System.Drawing.Point(81, 30)
        Me.txtAmazonKey.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.txtAmazonKey.Name = "txtAmazonKey"
        Me.txtAmazonKey.Size = New System.Drawing.Size(197, 20)
        Me.txtAmazonKey.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(8, 34)
        Me.Label1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(69, 13)
        Me.Label1.TabIndex = 17
        Me.Label1.Text = "Amazon Key:"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.txtBcName)
        Me.TabPage2.Controls.Add(Me.Label3)
        Me.TabPage2.Controls.Add(Me.txtBCKey)
        Me.TabPage2.Controls.Add(Me.Label5)
        Me.TabPage2.Controls.Add(Me.txtBCUrl)
        Me.TabPage2.Controls.Add(Me.Label9)
        Me.TabPage2.Controls.Add(Me.txtBCusername)
        Me.TabPage2.Controls.Add(Me.Label8)
        Me.TabPage2.Controls.Add(Me.Button4)
        Me.TabPage2.ImageIndex = 1
        Me.TabPage2.Location = New System.Drawing.Point(4, 23)
        Me.TabPage2.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.TabPage2.Size = New System.Drawing.Size(818, 142)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Big Commerce"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'txtBcName
        '
        Me.txtBcName.Location = New System.Drawing.Point(85, 9)
        Me.txtBcName.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.txtBcName.Name = "txtBcName"
        Me.txtBcName.Size = New System.Drawing.Size(197, 20)
        Me.txtBcName.TabIndex = 0
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 14)
        Me.Label3.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(63, 13)
        Me.Label3.TabIndex = 39
        Me.Label3.Text = "Store Name"
        '
        'txtBCKey
        '
        Me.txtBCKey.Location = New System.Drawing.Point(85, 53)
        Me.txtBCKey.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.txtBCKey.Name = "txtBCKey"
        Me.txtBCKey.Size = New System.Drawing.Size(245, 20)
        Me.txtBCKey.TabIndex = 2
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(12, 57)
        Me.Label5.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(25, 13)
        Me.Label5.TabIndex = 37
        Me.Label5.Text = "Key"
        '
        'txtBCUrl
        '
        Me.txtBCUrl.Location = New System.Drawing.Point(85, 73)
        Me.txtBCUrl.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.txtBCUrl.Name = "txtBCUrl"
        Me.txtBCUrl.Size = New System.Drawing.Size(338, 20)
        Me.txtBCUrl.TabIndex = 3
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(12, 78)
        Me.Label9.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(20, 13)
        Me.Label9.TabIndex = 33
        Me.Label9.Text = "Url"
        '
        'txtBCusername
        '
        Me.txtBCusername.Location = New System.Drawing.Point(85, 30)
        Me.txtBCusername.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.txtBCusername.Name = "txtBCusername"
        Me.txtBCusername.Size = New System.Drawing.Size(165, 20)
        Me.txtBCusername.TabIndex = 1
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(12, 34)
        Me.Label8.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(57, 13)
        Me.Label8.TabIndex = 34
        Me.Label8.Text = "UserName"
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(349, 94)
        Me.Button4.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(72, 25)
        Me.Button4.TabIndex = 4
        Me.Button4.Text = "Test"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.txtshopname)
        Me.TabPage3.Controls.Add(Me.Label4)
        Me.TabPage3.Controls.Add(Me.Label14)
        Me.TabPage3.Controls.Add(Me.txtShopKey)
        Me.TabPage3.Controls.Add(Me.Label10)
        Me.TabPage3.Controls.Add(Me.txtShopDomain)
        Me.TabPage3.Controls.Add(Me.Label12)
        Me.TabPage3.Controls.Add(Me.txtShopSecret)
        Me.TabPage3.Controls.Add(Me.Button6)
        Me.TabPage3.ImageIndex = 2
        Me.TabPage3.Location = New System.Drawing.Point(4, 23)
        Me.TabPage3.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.TabPage3.Size = New System.Drawing.Size(818, 142)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Shopify"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'txtshopname
        '
        Me.txtshopname.Location = New System.Drawing.Point(77, 10)
        Me.txtshopname.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.txtshopname.Name = "txtshopname"
        Me.txtshopname.Size = New System.Drawing.Size(197, 20)
        Me.txtshopname.TabIndex = 0
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(5, 14)
        Me.Label4.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(63, 13)
        Me.Label4.TabIndex = 33
        Me.Label4.Text = "Store Name"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(30, 79)
        Me.Label14.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(53, 13)
        Me.Label14.TabIndex = 32
        Me.Label14.Text = "Password"
        Me.Label14.Visible = False
        '
        'txtShopKey
        '
        Me.txtShopKey.Location = New System.Drawing.Point(77, 53)
        Me.txtShopKey.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.txtShopKey.Name = "txtShopKey"
        Me.txtShopKey.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtShopKey.Size = New System.Drawing.Size(273, 20)
        Me.txtShopKey.TabIndex = 2
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(11, 56)
        Me.Label10.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(57, 13)
        Me.Label10.TabIndex = 30
        Me.Label10.Text = "Admin Key"
        '
        'txtShopDomain
        '
        Me.txtShopDomain.Location = New System.Drawing.Point(77, 31)
        Me.txtShopDomain.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.txtShopDomain.Name = "txtShopDomain"
        Me.txtShopDomain.Size = New System.Drawing.Size(273, 20)
        Me.txtShopDomain.TabIndex = 1
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(25, 34)
        Me.Label12.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(43, 13)
        Me.Label12.TabIndex = 27
        Me.Label12.Text = "Domain"
        '
        'txtShopSecret
        '
        Me.txtShopSecret.Location = New System.Drawing.Point(77, 74)
        Me.txtShopSecret.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.txtShopSecret.Name = "txtShopSecret"
        Me.txtShopSecret.Size = New System.Drawing.Size(273, 20)
        Me.txtShopSecret.TabIndex = 3
        Me.txtShopSecret.Visible = False
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(277, 95)
        Me.Button6.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(72, 25)
        Me.Button6.TabIndex = 4
        Me.Button6.Text = "Test"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.Label17)
        Me.TabPage4.Controls.Add(Me.txtNsAppId)
        Me.TabPage4.Controls.Add(Me.txtNsName)
        Me.TabPage4.Controls.Add(Me.Label16)
        Me.TabPage4.Controls.Add(Me.txtNsEmail)
        Me.TabPage4.Controls.Add(Me.Label7)
        Me.TabPage4.Controls.Add(Me.Label11)
        Me.TabPage4.Controls.Add(Me.txtNsPassword)
        Me.TabPage4.Controls.Add(Me.Label15)
        Me.TabPage4.Controls.Add(Me.txtNsAccount)
        Me.TabPage4.Controls.Add(Me.cmdNsTest)
        Me.TabPage4.ImageIndex = 3
        Me.TabPage4.Location = New System.Drawing.Point(4, 23)
        Me.TabPage4.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.TabPage4.Size = New System.Drawing.Size(818, 142)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "NetSuite"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(19, 101)
        Me.Label17.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(35, 13)
        Me.Label17.TabIndex = 47
        Me.Label17.Text = "AppId"
        '
        'txtNsAppId
        '
        Me.txtNsAppId.Location = New System.Drawing.Point(57, 97)
        Me.txtNsAppId.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.txtNsAppId.Name = "txtNsAppId"
        Me.txtNsAppId.Size = New System.Drawing.Size(273, 20)
        Me.txtNsAppId.TabIndex = 4
        '
        'txtNsName
        '
        Me.txtNsName.Location = New System.Drawing.Point(57, 12)
        Me.txtNsName.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.txtNsName.Name = "txtNsName"
        Me.txtNsName.Size = New System.Drawing.Size(197, 20)
        Me.txtNsName.TabIndex = 0
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(19, 14)
        Me.Label16.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(35, 13)
        Me.Label16.TabIndex = 44
        Me.Label16.Text = "Name"
        '
        'txtNsEmail
        '
        Me.txtNsEmail.Location = New System.Drawing.Point(57, 32)
        Me.txtNsEmail.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.txtNsEmail.Name = "txtNsEmail"
        Me.txtNsEmail.Size = New System.Drawing.Size(197, 20)
        Me.txtNsEmail.TabIndex = 1
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(21, 36)
        Me.Label7.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(32, 13)
        Me.Label7.TabIndex = 42
        Me.Label7.Text = "Email"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(8, 77)
        Me.Label11.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(47, 13)
        Me.Label11.TabIndex = 41
        Me.Label11.Text = "Account"
        '
        'txtNsPassword
        '
        Me.txtNsPassword.Location = New System.Drawing.Point(57, 53)
        Me.txtNsPassword.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.txtNsPassword.Name = "txtNsPassword"
        Me.txtNsPassword.Size = New System.Drawing.Size(273, 20)
        Me.txtNsPassword.TabIndex = 2
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(1, 55)
        Me.Label15.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(53, 13)
        Me.Label15.TabIndex = 36
        Me.Label15.Text = "Password"
        '
        'txtNsAccount
        '
        Me.txtNsAccount.Location = New System.Drawing.Point(57, 73)
        Me.txtNsAccount.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.txtNsAccount.Name = "txtNsAccount"
        Me.txtNsAccount.Size = New System.Drawing.Size(273, 20)
        Me.txtNsAccount.TabIndex = 3
        '
        'cmdNsTest
        '
        Me.cmdNsTest.Location = New System.Drawing.Point(353, 120)
        Me.cmdNsTest.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.cmdNsTest.Name = "cmdNsTest"
        Me.cmdNsTest.Size = New System.Drawing.Size(72, 25)
        Me.cmdNsTest.TabIndex = 5
        Me.cmdNsTest.Text = "Test"
        Me.cmdNsTest.UseVisualStyleBackColor = True
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.txtVolusionSite)
        Me.TabPage5.Controls.Add(Me.Label20)
        Me.TabPage5.Controls.Add(Me.Button2)
        Me.TabPage5.Controls.Add(Me.txtVolusionName)
        Me.TabPage5.Controls.Add(Me.Label13)
        Me.TabPage5.Controls.Add(Me.txtVolusionPassword)
        Me.TabPage5.Controls.Add(Me.Label18)
        Me.TabPage5.Controls.Add(Me.txtVolusionEmail)
        Me.TabPage5.Controls.Add(Me.Label19)
        Me.TabPage5.ImageIndex = 4
        Me.TabPage5.Location = New System.Drawing.Point(4, 23)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(818, 142)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "Volusion"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'txtVolusionSite
        '
        Me.txtVolusionSite.Location = New System.Drawing.Point(81, 71)
        Me.txtVolusionSite.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.txtVolusionSite.Name = "txtVolusionSite"
        Me.txtVolusionSite.Size = New System.Drawing.Size(197, 20)
        Me.txtVolusionSite.TabIndex = 3
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(8, 77)
        Me.Label20.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(28, 13)
        Me.Label20.TabIndex = 31
        Me.Label20.Text = "Site:"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(206, 112)
        Me.Button2.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(72, 25)
        Me.Button2.TabIndex = 4
        Me.Button2.Text = "Test"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'txtVolusionName
        '
        Me.txtVolusionName.Location = New System.Drawing.Point(81, 5)
        Me.txtVolusionName.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.txtVolusionName.Name = "txtVolusionName"
        Me.txtVolusionName.Size = New System.Drawing.Size(197, 20)
        Me.txtVolusionName.TabIndex = 0
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(8, 10)
        Me.Label13.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(63, 13)
        Me.Label13.TabIndex = 28
        Me.Label13.Text = "Store Name"
        '
        'txtVolusionPassword
        '
        Me.txtVolusionPassword.Location = New System.Drawing.Point(81, 47)
        Me.txtVolusionPassword.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.txtVolusionPassword.Name = "txtVolusionPassword"
        Me.txtVolusionPassword.Size = New System.Drawing.Size(197, 20)
        Me.txtVolusionPassword.TabIndex = 2
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(8, 52)
        Me.Label18.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(56, 13)
        Me.Label18.TabIndex = 26
        Me.Label18.Text = "Password:"
        '
        'txtVolusionEmail
        '
        Me.txtVolusionEmail.Location = New System.Drawing.Point(81, 26)
        Me.txtVolusionEmail.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.txtVolusionEmail.Name = "txtVolusionEmail"
        Me.txtVolusionEmail.Size = New System.Drawing.Size(197, 20)
        Me.txtVolusionEmail.TabIndex = 1
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(8, 30)
        Me.Label19.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(35, 13)
        Me.Label19.TabIndex = 24
        Me.Label19.Text = "Email:"
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.Button3)
        Me.TabPage6.Controls.Add(Me.txtEbaySeller)
        Me.TabPage6.Controls.Add(Me.Label21)
        Me.TabPage6.ImageIndex = 5
        Me.TabPage6.Location = New System.Drawing.Point(4, 23)
        Me.TabPage6.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.TabPage6.Size = New System.Drawing.Size(818, 142)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "Ebay"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(259, 5)
        Me.Button3.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(65, 26)
        Me.Button3.TabIndex = 2
        Me.Button3.Text = "Authorize"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'txtEbaySeller
        '
        Me.txtEbaySeller.Location = New System.Drawing.Point(73, 14)
        Me.txtEbaySeller.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.txtEbaySeller.Name = "txtEbaySeller"
        Me.txtEbaySeller.Size = New System.Drawing.Size(182, 20)
        Me.txtEbaySeller.TabIndex = 1
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(7, 14)
        Me.Label21.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(64, 13)
        Me.Label21.TabIndex = 0
        Me.Label21.Text = "Seller Name"
        '
        'TabPage7
        '
        Me.TabPage7.Controls.Add(Me.txtmagentoname)
        Me.TabPage7.Controls.Add(Me.Label22)
        Me.TabPage7.Controls.Add(Me.txtMagentoKey)
        Me.TabPage7.Controls.Add(Me.Label23)
        Me.TabPage7.Controls.Add(Me.txtMagentoUrl)
        Me.TabPage7.Controls.Add(Me.Label24)
        Me.TabPage7.Controls.Add(Me.txtMagentouser)
        Me.TabPage7.Controls.Add(Me.Label25)
        Me.TabPage7.Controls.Add(Me.Button7)
        Me.TabPage7.ImageIndex = 6
        Me.TabPage7.Location = New System.Drawing.Point(4, 23)
        Me.TabPage7.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Padding = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.TabPage7.Size = New System.Drawing.Size(818, 142)
        Me.TabPage7.TabIndex = 6
        Me.TabPage7.Text = "Magento"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'txtmagentoname
        '
        Me.txtmagentoname.Location = New System.Drawing.Point(83, 18)
        Me.txtmagentoname.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.txtmagentoname.Name = "txtmagentoname"
        Me.txtmagentoname.Size = New System.Drawing.Size(197, 20)
        Me.txtmagentoname.TabIndex = 49
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(10, 21)
        Me.Label22.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(63, 13)
        Me.Label22.TabIndex = 57
        Me.Label22.Text = "Store Name"
        '
        'txtMagentoKey
        '
        Me.txtMagentoKey.Location = New System.Drawing.Point(83, 60)
        Me.txtMagentoKey.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.txtMagentoKey.Name = "txtMagentoKey"
        Me.txtMagentoKey.Size = New System.Drawing.Size(245, 20)
        Me.txtMagentoKey.TabIndex = 51
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(10, 65)
        Me.Label23.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(25, 13)
        Me.Label23.TabIndex = 56
        Me.Label23.Text = "Key"
        '
        'txtMagentoUrl
        '
        Me.txtMagentoUrl.Location = New System.Drawing.Point(129, 82)
        Me.txtMagentoUrl.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.txtMagentoUrl.Name = "txtMagentoUrl"
        Me.txtMagentoUrl.Size = New System.Drawing.Size(291, 20)
        Me.txtMagentoUrl.TabIndex = 52
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(10, 86)
        Me.Label24.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(124, 13)
        Me.Label24.TabIndex = 54
        Me.Label24.Text = "Url(W/http:// or https://)"
        '
        'txtMagentouser
        '
        Me.txtMagentouser.Location = New System.Drawing.Point(83, 39)
        Me.txtMagentouser.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.txtMagentouser.Name = "txtMagentouser"
        Me.txtMagentouser.Size = New System.Drawing.Size(165, 20)
        Me.txtMagentouser.TabIndex = 50
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(10, 43)
        Me.Label25.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(57, 13)
        Me.Label25.TabIndex = 55
        Me.Label25.Text = "UserName"
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(347, 103)
        Me.Button7.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(72, 25)
        Me.Button7.TabIndex = 53
        Me.Button7.Text = "Test"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'TabPage8
        '
        Me.TabPage8.Controls.Add(Me.txtWooName)
        Me.TabPage8.Controls.Add(Me.Label26)
        Me.TabPage8.Controls.Add(Me.txtWooSecret)
        Me.TabPage8.Controls.Add(Me.Label27)
        Me.TabPage8.Controls.Add(Me.txtWooSite)
        Me.TabPage8.Controls.Add(Me.Label28)
        Me.TabPage8.Controls.Add(Me.txtWooKey)
        Me.TabPage8.Controls.Add(Me.Label29)
        Me.TabPage8.Controls.Add(Me.Button8)
        Me.TabPage8.ImageKey = "woocommerce-vector-logo.jpg"
        Me.TabPage8.Location = New System.Drawing.Point(4, 23)
        Me.TabPage8.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Padding = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.TabPage8.Size = New System.Drawing.Size(818, 142)
        Me.TabPage8.TabIndex = 7
        Me.TabPage8.Text = "WooCommerce"
        Me.TabPage8.UseVisualStyleBackColor = True
        '
        'txtWooName
        '
        Me.txtWooName.Location = New System.Drawing.Point(81, 16)
        Me.txtWooName.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.txtWooName.Name = "txtWooName"
        Me.txtWooName.Size = New System.Drawing.Size(197, 20)
        Me.txtWooName.TabIndex = 58
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(8, 19)
        Me.Label26.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(63, 13)
        Me.Label26.TabIndex = 66
        Me.Label26.Text = "Store Name"
        '
        'txtWooSecret
        '
        Me.txtWooSecret.Location = New System.Drawing.Point(81, 58)
        Me.txtWooSecret.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.txtWooSecret.Name = "txtWooSecret"
        Me.txtWooSecret.Size = New System.Drawing.Size(338, 20)
        Me.txtWooSecret.TabIndex = 60
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(8, 62)
        Me.Label27.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(38, 13)
        Me.Label27.TabIndex = 65
        Me.Label27.Text = "Secret"
        '
        'txtWooSite
        '
        Me.txtWooSite.Location = New System.Drawing.Point(127, 79)
        Me.txtWooSite.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.txtWooSite.Name = "txtWooSite"
        Me.txtWooSite.Size = New System.Drawing.Size(291, 20)
        Me.txtWooSite.TabIndex = 61
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(8, 84)
        Me.Label28.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(124, 13)
        Me.Label28.TabIndex = 63
        Me.Label28.Text = "Url(W/http:// or https://)"
        '
        'txtWooKey
        '
        Me.txtWooKey.Location = New System.Drawing.Point(81, 36)
        Me.txtWooKey.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.txtWooKey.Name = "txtWooKey"
        Me.txtWooKey.Size = New System.Drawing.Size(338, 20)
        Me.txtWooKey.TabIndex = 59
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(8, 40)
        Me.Label29.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(25, 13)
        Me.Label29.TabIndex = 64
        Me.Label29.Text = "Key"
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(346, 100)
        Me.Button8.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(72, 25)
        Me.Button8.TabIndex = 62
        Me.Button8.Text = "Test"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'TabPage9
        '
        Me.TabPage9.Controls.Add(Me.txtVeraCoreName)
        Me.TabPage9.Controls.Add(Me.Label32)
        Me.TabPage9.Controls.Add(Me.txtVeraCoreRHU)
        Me.TabPage9.Controls.Add(Me.Label30)
        Me.TabPage9.Controls.Add(Me.txtVeraCoreSecret)
        Me.TabPage9.Controls.Add(Me.Label31)
        Me.TabPage9.Controls.Add(Me.txtVeraCoreUser)
        Me.TabPage9.Controls.Add(Me.Label33)
        Me.TabPage9.Controls.Add(Me.cmdVeraCoreTest)
        Me.TabPage9.ImageIndex = 8
        Me.TabPage9.Location = New System.Drawing.Point(4, 23)
        Me.TabPage9.Margin = New System.Windows.Forms.Padding(2)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Padding = New System.Windows.Forms.Padding(2)
        Me.TabPage9.Size = New System.Drawing.Size(818, 142)
        Me.TabPage9.TabIndex = 8
        Me.TabPage9.Text = "VeraCore"
        Me.TabPage9.ToolTipText = "Vera Core"
        Me.TabPage9.UseVisualStyleBackColor = True
        '
        'txtVeraCoreName
        '
        Me.txtVeraCoreName.Location = New System.Drawing.Point(87, 11)
        Me.txtVeraCoreName.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.txtVeraCoreName.Name = "txtVeraCoreName"
        Me.txtVeraCoreName.Size = New System.Drawing.Size(197, 20)
        Me.txtVeraCoreName.TabIndex = 0
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(13, 14)
        Me.Label32.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(63, 13)
        Me.Label32.TabIndex = 77
        Me.Label32.Text = "Store Name"
        '
        'txtVeraCoreRHU
        '
        Me.txtVeraCoreRHU.Location = New System.Drawing.Point(87, 72)
        Me.txtVeraCoreRHU.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.txtVeraCoreRHU.Name = "txtVeraCoreRHU"
        Me.txtVeraCoreRHU.Size = New System.Drawing.Size(197, 20)
        Me.txtVeraCoreRHU.TabIndex = 3
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(13, 75)
        Me.Label30.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(70, 13)
        Me.Label30.TabIndex = 75
        Me.Label30.Text = "RHU(rhu999)"
        '
        'txtVeraCoreSecret
        '
        Me.txtVeraCoreSecret.Location = New System.Drawing.Point(87, 52)
        Me.txtVeraCoreSecret.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.txtVeraCoreSecret.Name = "txtVeraCoreSecret"
        Me.txtVeraCoreSecret.Size = New System.Drawing.Size(338, 20)
        Me.txtVeraCoreSecret.TabIndex = 2
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(13, 57)
        Me.Label31.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(53, 13)
        Me.Label31.TabIndex = 74
        Me.Label31.Text = "Password"
        '
        'txtVeraCoreUser
        '
        Me.txtVeraCoreUser.Location = New System.Drawing.Point(87, 31)
        Me.txtVeraCoreUser.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.txtVeraCoreUser.Name = "txtVeraCoreUser"
        Me.txtVeraCoreUser.Size = New System.Drawing.Size(338, 20)
        Me.txtVeraCoreUser.TabIndex = 1
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(13, 34)
        Me.Label33.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(55, 13)
        Me.Label33.TabIndex = 73
        Me.Label33.Text = "Username"
        '
        'cmdVeraCoreTest
        '
        Me.cmdVeraCoreTest.Location = New System.Drawing.Point(351, 96)
        Me.cmdVeraCoreTest.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.cmdVeraCoreTest.Name = "cmdVeraCoreTest"
        Me.cmdVeraCoreTest.Size = New System.Drawing.Size(72, 25)
        Me.cmdVeraCoreTest.TabIndex = 4
        Me.cmdVeraCoreTest.Text = "Test"
        Me.cmdVeraCoreTest.UseVisualStyleBackColor = True
        '
        'TabPage10
        '
        Me.TabPage10.Controls.Add(Me.txtKodakUrl)
        Me.TabPage10.Controls.Add(Me.Label34)
        Me.TabPage10.Controls.Add(Me.cmdKodakTest)
        Me.TabPage10.Controls.Add(Me.txtKodakName)
        Me.TabPage10.Controls.Add(Me.Label35)
        Me.TabPage10.Controls.Add(Me.txtKodakPass)
        Me.TabPage10.Controls.Add(Me.Label36)
        Me.TabPage10.Controls.Add(Me.txtKodakUser)
        Me.TabPage10.Controls.Add(Me.Label37)
        Me.TabPage10.ImageIndex = 9
        Me.TabPage10.Location = New System.Drawing.Point(4, 23)
        Me.TabPage10.Name = "TabPage10"
        Me.TabPage10.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage10.Size = New System.Drawing.Size(818, 142)
        Me.TabPage10.TabIndex = 9
        Me.TabPage10.Text = "Kodak"
        Me.TabPage10.UseVisualStyleBackColor = True
        '
        'txtKodakUrl
        '
        Me.txtKodakUrl.Location = New System.Drawing.Point(81, 71)
        Me.txtKodakUrl.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.txtKodakUrl.Name = "txtKodakUrl"
        Me.txtKodakUrl.Size = New System.Drawing.Size(197, 20)
        Me.txtKodakUrl.TabIndex = 32
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(8, 77)
        Me.Label34.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(53, 13)
        Me.Label34.TabIndex = 31
        Me.Label34.Text = "Site URL:"
        '
        'cmdKodakTest
        '
        Me.cmdKodakTest.Location = New System.Drawing.Point(206, 112)
        Me.cmdKodakTest.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.cmdKodakTest.Name = "cmdKodakTest"
        Me.cmdKodakTest.Size = New System.Drawing.Size(72, 25)
        Me.cmdKodakTest.TabIndex = 30
        Me.cmdKodakTest.Text = "Test"
        Me.cmdKodakTest.UseVisualStyleBackColor = True
        '
        'txtKodakName
        '
        Me.txtKodakName.Location = New System.Drawing.Point(81, 5)
        Me.txtKodakName.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.txtKodakName.Name = "txtKodakName"
        Me.txtKodakName.Size = New System.Drawing.Size(197, 20)
        Me.txtKodakName.TabIndex = 29
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(8, 10)
        Me.Label35.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(63, 13)
        Me.Label35.TabIndex = 28
        Me.Label35.Text = "Store Name"
        '
        'txtKodakPass
        '
        Me.txtKodakPass.Location = New System.Drawing.Point(81, 47)
        Me.txtKodakPass.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.txtKodakPass.Name = "txtKodakPass"
        Me.txtKodakPass.Size = New System.Drawing.Size(197, 20)
        Me.txtKodakPass.TabIndex = 27
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(8, 52)
        Me.Label36.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(56, 13)
        Me.Label36.TabIndex = 26
        Me.Label36.Text = "Password:"
        '
        'txtKodakUser
        '
        Me.txtKodakUser.Location = New System.Drawing.Point(81, 26)
        Me.txtKodakUser.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.txtKodakUser.Name = "txtKodakUser"
        Me.txtKodakUser.Size = New System.Drawing.Size(197, 20)
        Me.txtKodakUser.TabIndex = 25
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(8, 30)
        Me.Label37.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(63, 13)
        Me.Label37.TabIndex = 24
        Me.Label37.Text = "User Name:"
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "favicon.ico")
        Me.ImageList1.Images.SetKeyName(1, "bigcommerce.ico")
        Me.ImageList1.Images.SetKeyName(2, "shopify.png")
        Me.ImageList1.Images.SetKeyName(3, "nsfavicon.ico")
        Me.ImageList1.Images.SetKeyName(4, "volusion.jpg")
        Me.ImageList1.Images.SetKeyName(5, "if_ebay_11011.png")
        Me.ImageList1.Images.SetKeyName(6, "magentoicon.png")
        Me.ImageList1.Images.SetKeyName(7, "woocommerce-vector-logo.jpg")
        Me.ImageList1.Images.SetKeyName(8, "faviconveracore.png")
        Me.ImageList1.Images.SetKeyName(9, "kodak.png")
        '
        'Button5
        '
        Me.Button5.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Button5.Location = New System.Drawing.Point(0, 169)
        Me.Button5.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(826, 38)
        Me.Button5.TabIndex = 26
        Me.Button5.Text = "Save"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'frmNewEcommerce
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(826, 207)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Button5)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.Name = "frmNewEcommerce"
        Me.Text = "New Ecommerce"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage6.PerformLayout()
        Me.TabPage7.ResumeLayout(False)
        Me.TabPage7.PerformLayout()
        Me.TabPage8.ResumeLayout(False)
        Me.TabPage8.PerformLayout()
        Me.TabPage9.ResumeLayout(False)
        Me.TabPage9.PerformLayout()
        Me.TabPage10.ResumeLayout(False)
        Me.TabPage10.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents TabControl1 As TabControl
    Friend WithEvents TabPage1 As TabPage
    Friend WithEvents TabPage2 As TabPage
    Friend WithEvents TabPage3 As TabPage
    Friend WithEvents ImageList1 As ImageList
    Friend WithEvents Button1 As Button
    Friend WithEvents txtAmzName As TextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents txtMWSAuth As TextBox
    Friend WithEvents Label6 As Label
    Friend WithEvents txtAmazonKey As TextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents Button4 As Button
    Friend WithEvents Button5 As Button
    Friend WithEvents Button6 As Button
    Friend WithEvents txtBcName As TextBox
    Friend WithEvents Label3 As Label
    Friend WithEvents txtBCKey As TextBox
    Friend WithEvents Label5 As Label
    Friend WithEvents txtBCUrl As TextBox
    Friend WithEvents Label9 As Label
    Friend WithEvents txtBCusername As TextBox
    Friend WithEvents Label8 As Label
    Friend WithEvents txtshopname As TextBox
    Friend WithEvents Label4 As Label
    Friend WithEvents Label14 As Label
    Friend WithEvents txtShopKey As TextBox
    Friend WithEvents Label10 As Label
    Friend WithEvents txtShopDomain As TextBox
    Friend WithEvents Label12 As Label
    Friend WithEvents txtShopSecret As TextBox
    Friend WithEvents TabPage4 As TabPage
    Friend WithEvents txtNsEmail As TextBox
    Friend WithEvents Label7 As Label
    Friend WithEvents Label11 As Label
    Friend WithEvents txtNsPassword As TextBox
    Friend WithEvents Label15 As Label
    Friend WithEvents txtNsAccount As TextBox
    Friend WithEvents cmdNsTest As Button
    Friend WithEvents Label17 As Label
    Friend WithEvents txtNsAppId As TextBox
    Friend WithEvents txtNsName As TextBox
    Friend WithEvents Label16 As Label
    Friend WithEvents TabPage5 As TabPage
    Friend WithEvents txtVolusionSite As TextBox
    Friend WithEvents Label20 As Label
    Friend WithEvents Button2 As Button
    Friend WithEvents txtVolusionName As TextBox
    Friend WithEvents Label13 As Label
    Friend WithEvents txtVolusionPassword As TextBox
    Friend WithEvents Label18 As Label
    Friend WithEvents txtVolusionEmail As TextBox
    Friend WithEvents Label19 As Label
    Friend WithEvents TabPage6 As TabPage
    Friend WithEvents Button3 As Button
    Friend WithEvents txtEbaySeller As TextBox
    Friend WithEvents Label21 As Label
    Friend WithEvents TabPage7 As TabPage
    Friend WithEvents txtmagentoname As TextBox
    Friend WithEvents Label22 As Label
    Friend WithEvents txtMagentoKey As TextBox
    Friend WithEvents Label23 As Label
    Friend WithEvents txtMagentoUrl As TextBox
    Friend WithEvents Label24 As Label
    Friend WithEvents txtMagentouser As TextBox
    Friend WithEvents Label25 As Label
    Friend WithEvents Button7 As Button
    Friend WithEvents TabPage8 As TabPage
    Friend WithEvents txtWooName As TextBox
    Friend WithEvents Label26 As Label
    Friend WithEvents txtWooSecret As TextBox
    Friend WithEvents Label27 As Label
    Friend WithEvents txtWooSite As TextBox
    Friend WithEvents Label28 As Label
    Friend WithEvents txtWooKey As TextBox
    Friend WithEvents Label29 As Label
    Friend WithEvents Button8 As Button
    Friend WithEvents TabPage9 As TabPage
    Friend WithEvents txtVeraCoreRHU As TextBox
    Friend WithEvents Label30 As Label
    Friend WithEvents txtVeraCoreSecret As TextBox
    Friend WithEvents Label31 As Label
    Friend WithEvents txtVeraCoreUser As TextBox
    Friend WithEvents Label33 As Label
    Friend WithEvents cmdVeraCoreTest As Button
    Friend WithEvents txtVeraCoreName As TextBox
    Friend WithEvents Label32 As Label
    Friend WithEvents TabPage10 As TabPage
    Friend WithEvents txtKodakUrl As TextBox
    Friend WithEvents Label34 As Label
    Friend WithEvents cmdKodakTest As Button
    Friend WithEvents txtKodakName As TextBox
    Friend WithEvents Label35 As Label
    Friend WithEvents txtKodakPass As TextBox
    Friend WithEvents Label36 As Label
    Friend WithEvents txtKodakUser As TextBox
    Friend WithEvents Label37 As Label
End Class
