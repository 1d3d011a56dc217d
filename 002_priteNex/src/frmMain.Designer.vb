<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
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
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.tsTest = New System.Windows.Forms.ToolStripButton()
        Me.tsHelp = New System.Windows.Forms.ToolStripButton()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.tsStatus = New System.Windows.Forms.ToolStripStatusLabel()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.tpShip = New System.Windows.Forms.TabPage()
        Me.tpHistory = New System.Windows.Forms.TabPage()
        Me.tpAccount = New System.Windows.Forms.TabPage()
        Me.tpSettings = New System.Windows.Forms.TabPage()
        Me.grpTo = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtCompany = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtAttn = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtAdd1 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtAdd2 = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtAdd3 = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtCity = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtState = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtZip = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtCountry = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txtPhone = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txtEmail = New System.Windows.Forms.TextBox()
        Me.cmdAddressBook = New System.Windows.Forms.Button()
        Me.cmdSaveRecipient = New System.Windows.Forms.Button()
        Me.cmdScan = New System.Windows.Forms.Button()
        Me.grpPackage = New System.Windows.Forms.GroupBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txtLbs = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.txtOzs = New System.Windows.Forms.TextBox()
        Me.cmdWeigh = New System.Windows.Forms.Button()
        Me.cboPackageType = New System.Windows.Forms.ComboBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.txtLength = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.txtWidth = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.txtHeight = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.txtPackageID = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.txtmAmount = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.dteShipped = New System.Windows.Forms.DateTimePicker()
        Me.cmdAddPackage = New System.Windows.Forms.Button()
        Me.lstPackages = New System.Windows.Forms.ListView()
        Me.colPkgWeight = New System.Windows.Forms.ColumnHeader()
        Me.colPkgSize = New System.Windows.Forms.ColumnHeader()
        Me.colPkgID = New System.Windows.Forms.ColumnHeader()
        Me.grpOptions = New System.Windows.Forms.GroupBox()
        Me.chkAlternate = New System.Windows.Forms.CheckBox()
        Me.chkIrreg = New System.Windows.Forms.CheckBox()
        Me.chkUpsRes = New System.Windows.Forms.CheckBox()
        Me.chkUpsAddHandle = New System.Windows.Forms.CheckBox()
        Me.chkUpsSatDel = New System.Windows.Forms.CheckBox()
        Me.chkUpsSatPickup = New System.Windows.Forms.CheckBox()
        Me.chkUpsAdultsig = New System.Windows.Forms.CheckBox()
        Me.chksigcon = New System.Windows.Forms.CheckBox()
        Me.chkCertifiedMail = New System.Windows.Forms.CheckBox()
        Me.cmdRates = New System.Windows.Forms.Button()
        Me.lstRates = New System.Windows.Forms.ListView()
        Me.colCarrier = New System.Windows.Forms.ColumnHeader()
        Me.colService = New System.Windows.Forms.ColumnHeader()
        Me.colPrice = New System.Windows.Forms.ColumnHeader()
        Me.cmdShip = New System.Windows.Forms.Button()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.txtTracking = New System.Windows.Forms.TextBox()
        Me.cmdVoid = New System.Windows.Forms.Button()
        Me.cmdReprint = New System.Windows.Forms.Button()
        Me.cmdImport = New System.Windows.Forms.Button()
        Me.cmdHistory = New System.Windows.Forms.Button()
        Me.dgvHistory = New System.Windows.Forms.DataGridView()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.txtFundAmount = New System.Windows.Forms.TextBox()
        Me.cmdFund = New System.Windows.Forms.Button()
        Me.lblBalance = New System.Windows.Forms.Label()
        Me.tcSettings = New System.Windows.Forms.TabControl()
        Me.tpSender = New System.Windows.Forms.TabPage()
        Me.tpAltSender = New System.Windows.Forms.TabPage()
        Me.tpCarriers = New System.Windows.Forms.TabPage()
        Me.tpDevices = New System.Windows.Forms.TabPage()
        Me.tpDatabase = New System.Windows.Forms.TabPage()
        Me.tpStores = New System.Windows.Forms.TabPage()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.txtCComp = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.txtCAttn = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.txtCAdd1 = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.txtCAdd2 = New System.Windows.Forms.TextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.txtCCity = New System.Windows.Forms.TextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.txtCState = New System.Windows.Forms.TextBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.txtCZip = New System.Windows.Forms.TextBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.txtCPhone = New System.Windows.Forms.TextBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.txtCEmail = New System.Windows.Forms.TextBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.txtCCountry = New System.Windows.Forms.TextBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.txtalt_company = New System.Windows.Forms.TextBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.txtalt_attn = New System.Windows.Forms.TextBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.txtalt_address1 = New System.Windows.Forms.TextBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.txtalt_address2 = New System.Windows.Forms.TextBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.txtalt_city = New System.Windows.Forms.TextBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.txtalt_state = New System.Windows.Forms.TextBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.txtalt_zip = New System.Windows.Forms.TextBox()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.txtAltCountry = New System.Windows.Forms.TextBox()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.txtfdxAccount = New System.Windows.Forms.TextBox()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.txtfdxMeter = New System.Windows.Forms.TextBox()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.txtfdxKey = New System.Windows.Forms.TextBox()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.txtfdxPass = New System.Windows.Forms.TextBox()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.txtfdx_sm_hubid = New System.Windows.Forms.TextBox()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.txtfdxAccountTest = New System.Windows.Forms.TextBox()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.txtfdxMeterTest = New System.Windows.Forms.TextBox()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.txtfdxKeyTest = New System.Windows.Forms.TextBox()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.txtfdxPassTest = New System.Windows.Forms.TextBox()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.txtfdxSmartPostIdTest = New System.Windows.Forms.TextBox()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.txtupsAccount = New System.Windows.Forms.TextBox()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.txtupsKey = New System.Windows.Forms.TextBox()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.txtupsPass = New System.Windows.Forms.TextBox()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.txtsmartpostaccount = New System.Windows.Forms.TextBox()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.txtupsDapKey = New System.Windows.Forms.TextBox()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.txtupsDapPass = New System.Windows.Forms.TextBox()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.txteHubEmail = New System.Windows.Forms.TextBox()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.txteHubPassword = New System.Windows.Forms.TextBox()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.txtezPostKey = New System.Windows.Forms.TextBox()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.txtezPostKeyTest = New System.Windows.Forms.TextBox()
        Me.chkuseSurePost = New System.Windows.Forms.CheckBox()
        Me.cmdRegUps = New System.Windows.Forms.Button()
        Me.cmdRegUpsDAP = New System.Windows.Forms.Button()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.txtscale_Port = New System.Windows.Forms.TextBox()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.txtscale_BPS = New System.Windows.Forms.TextBox()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.txtscale_Parity = New System.Windows.Forms.TextBox()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.txtscale_DB = New System.Windows.Forms.TextBox()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.txtscale_SB = New System.Windows.Forms.TextBox()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.txtscale_CR = New System.Windows.Forms.TextBox()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.txtscale_LF = New System.Windows.Forms.TextBox()
        Me.chkuseCam = New System.Windows.Forms.CheckBox()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.txtpathToPrinter = New System.Windows.Forms.TextBox()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.txtprintername = New System.Windows.Forms.TextBox()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.txtreportPrinter = New System.Windows.Forms.TextBox()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.txtDSNName = New System.Windows.Forms.TextBox()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.txtUserName = New System.Windows.Forms.TextBox()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.txtPassword = New System.Windows.Forms.TextBox()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.txtServerName = New System.Windows.Forms.TextBox()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.txtsql_pull = New System.Windows.Forms.TextBox()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.txtsql_PL = New System.Windows.Forms.TextBox()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.txtPLid = New System.Windows.Forms.TextBox()
        Me.cmdMapLookup = New System.Windows.Forms.Button()
        Me.cmdMapPL = New System.Windows.Forms.Button()
        Me.cmdPrintPL = New System.Windows.Forms.Button()
        Me.cmdStores = New System.Windows.Forms.Button()
        CType(Me.dgvHistory, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.tpShip.SuspendLayout()
        Me.tpHistory.SuspendLayout()
        Me.tpAccount.SuspendLayout()
        Me.tpSettings.SuspendLayout()
        Me.grpTo.SuspendLayout()
        Me.grpPackage.SuspendLayout()
        Me.grpOptions.SuspendLayout()
        Me.tcSettings.SuspendLayout()
        Me.tpSender.SuspendLayout()
        Me.tpAltSender.SuspendLayout()
        Me.tpCarriers.SuspendLayout()
        Me.tpDevices.SuspendLayout()
        Me.tpDatabase.SuspendLayout()
        Me.tpStores.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsTest, Me.tsHelp})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Size = New System.Drawing.Size(1000, 25)
        Me.ToolStrip1.TabIndex = 1
        Me.ToolStrip1.Name = "ToolStrip1"
        '
        'tsTest
        '
        Me.tsTest.CheckOnClick = True
        Me.tsTest.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tsTest.Size = New System.Drawing.Size(63, 22)
        Me.tsTest.Text = "Test mode"
        Me.tsTest.Name = "tsTest"
        '
        'tsHelp
        '
        Me.tsHelp.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tsHelp.Size = New System.Drawing.Size(36, 22)
        Me.tsHelp.Text = "Help"
        Me.tsHelp.Name = "tsHelp"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsStatus})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 658)
        Me.StatusStrip1.Size = New System.Drawing.Size(1000, 22)
        Me.StatusStrip1.TabIndex = 2
        Me.StatusStrip1.Name = "StatusStrip1"
        '
        'tsStatus
        '
        Me.tsStatus.Size = New System.Drawing.Size(0, 17)
        Me.tsStatus.Name = "tsStatus"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.tpShip)
        Me.TabControl1.Controls.Add(Me.tpHistory)
        Me.TabControl1.Controls.Add(Me.tpAccount)
        Me.TabControl1.Controls.Add(Me.tpSettings)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(0, 25)
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1000, 633)
        Me.TabControl1.TabIndex = 0
        Me.TabControl1.Name = "TabControl1"
        '
        'tpShip
        '
        Me.tpShip.Controls.Add(Me.grpTo)
        Me.tpShip.Controls.Add(Me.grpPackage)
        Me.tpShip.Controls.Add(Me.grpOptions)
        Me.tpShip.Controls.Add(Me.cmdRates)
        Me.tpShip.Controls.Add(Me.lstRates)
        Me.tpShip.Controls.Add(Me.cmdShip)
        Me.tpShip.Controls.Add(Me.Label21)
        Me.tpShip.Controls.Add(Me.txtTracking)
        Me.tpShip.Controls.Add(Me.cmdVoid)
        Me.tpShip.Controls.Add(Me.cmdReprint)
        Me.tpShip.Controls.Add(Me.cmdImport)
        Me.tpShip.Location = New System.Drawing.Point(4, 22)
        Me.tpShip.Padding = New System.Windows.Forms.Padding(3)
        Me.tpShip.Size = New System.Drawing.Size(992, 607)
        Me.tpShip.TabIndex = 0
        Me.tpShip.Text = "Ship"
        Me.tpShip.UseVisualStyleBackColor = True
        Me.tpShip.Name = "tpShip"
        '
        'tpHistory
        '
        Me.tpHistory.Controls.Add(Me.cmdHistory)
        Me.tpHistory.Controls.Add(Me.dgvHistory)
        Me.tpHistory.Location = New System.Drawing.Point(4, 22)
        Me.tpHistory.Padding = New System.Windows.Forms.Padding(3)
        Me.tpHistory.Size = New System.Drawing.Size(992, 607)
        Me.tpHistory.TabIndex = 1
        Me.tpHistory.Text = "History"
        Me.tpHistory.UseVisualStyleBackColor = True
        Me.tpHistory.Name = "tpHistory"
        '
        'tpAccount
        '
        Me.tpAccount.Controls.Add(Me.Label22)
        Me.tpAccount.Controls.Add(Me.txtFundAmount)
        Me.tpAccount.Controls.Add(Me.cmdFund)
        Me.tpAccount.Controls.Add(Me.lblBalance)
        Me.tpAccount.Location = New System.Drawing.Point(4, 22)
        Me.tpAccount.Padding = New System.Windows.Forms.Padding(3)
        Me.tpAccount.Size = New System.Drawing.Size(992, 607)
        Me.tpAccount.TabIndex = 2
        Me.tpAccount.Text = "Account"
        Me.tpAccount.UseVisualStyleBackColor = True
        Me.tpAccount.Name = "tpAccount"
        '
        'tpSettings
        '
        Me.tpSettings.Controls.Add(Me.tcSettings)
        Me.tpSettings.Location = New System.Drawing.Point(4, 22)
        Me.tpSettings.Padding = New System.Windows.Forms.Padding(3)
        Me.tpSettings.Size = New System.Drawing.Size(992, 607)
        Me.tpSettings.TabIndex = 3
        Me.tpSettings.Text = "Settings"
        Me.tpSettings.UseVisualStyleBackColor = True
        Me.tpSettings.Name = "tpSettings"
        '
        'grpTo
        '
        Me.grpTo.Controls.Add(Me.Label1)
        Me.grpTo.Controls.Add(Me.txtCompany)
        Me.grpTo.Controls.Add(Me.Label2)
        Me.grpTo.Controls.Add(Me.txtAttn)
        Me.grpTo.Controls.Add(Me.Label3)
        Me.grpTo.Controls.Add(Me.txtAdd1)
        Me.grpTo.Controls.Add(Me.Label4)
        Me.grpTo.Controls.Add(Me.txtAdd2)
        Me.grpTo.Controls.Add(Me.Label5)
        Me.grpTo.Controls.Add(Me.txtAdd3)
        Me.grpTo.Controls.Add(Me.Label6)
        Me.grpTo.Controls.Add(Me.txtCity)
        Me.grpTo.Controls.Add(Me.Label7)
        Me.grpTo.Controls.Add(Me.txtState)
        Me.grpTo.Controls.Add(Me.Label8)
        Me.grpTo.Controls.Add(Me.txtZip)
        Me.grpTo.Controls.Add(Me.Label9)
        Me.grpTo.Controls.Add(Me.txtCountry)
        Me.grpTo.Controls.Add(Me.Label10)
        Me.grpTo.Controls.Add(Me.txtPhone)
        Me.grpTo.Controls.Add(Me.Label11)
        Me.grpTo.Controls.Add(Me.txtEmail)
        Me.grpTo.Controls.Add(Me.cmdAddressBook)
        Me.grpTo.Controls.Add(Me.cmdSaveRecipient)
        Me.grpTo.Controls.Add(Me.cmdScan)
        Me.grpTo.Location = New System.Drawing.Point(8, 6)
        Me.grpTo.Size = New System.Drawing.Size(320, 372)
        Me.grpTo.Text = "Recipient"
        Me.grpTo.Name = "grpTo"
        Me.grpTo.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(8, 21)
        Me.Label1.Size = New System.Drawing.Size(95, 13)
        Me.Label1.Text = "Company"
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 0
        '
        'txtCompany
        '
        Me.txtCompany.Multiline = True
        Me.txtCompany.Location = New System.Drawing.Point(108, 18)
        Me.txtCompany.Size = New System.Drawing.Size(200, 36)
        Me.txtCompany.Name = "txtCompany"
        Me.txtCompany.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(8, 63)
        Me.Label2.Size = New System.Drawing.Size(95, 13)
        Me.Label2.Text = "Attention"
        Me.Label2.Name = "Label2"
        Me.Label2.TabIndex = 2
        '
        'txtAttn
        '
        Me.txtAttn.Location = New System.Drawing.Point(108, 60)
        Me.txtAttn.Size = New System.Drawing.Size(200, 20)
        Me.txtAttn.Name = "txtAttn"
        Me.txtAttn.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(8, 89)
        Me.Label3.Size = New System.Drawing.Size(95, 13)
        Me.Label3.Text = "Address 1"
        Me.Label3.Name = "Label3"
        Me.Label3.TabIndex = 4
        '
        'txtAdd1
        '
        Me.txtAdd1.Location = New System.Drawing.Point(108, 86)
        Me.txtAdd1.Size = New System.Drawing.Size(200, 20)
        Me.txtAdd1.Name = "txtAdd1"
        Me.txtAdd1.TabIndex = 5
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(8, 115)
        Me.Label4.Size = New System.Drawing.Size(95, 13)
        Me.Label4.Text = "Address 2"
        Me.Label4.Name = "Label4"
        Me.Label4.TabIndex = 6
        '
        'txtAdd2
        '
        Me.txtAdd2.Location = New System.Drawing.Point(108, 112)
        Me.txtAdd2.Size = New System.Drawing.Size(200, 20)
        Me.txtAdd2.Name = "txtAdd2"
        Me.txtAdd2.TabIndex = 7
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(8, 141)
        Me.Label5.Size = New System.Drawing.Size(95, 13)
        Me.Label5.Text = "Address 3"
        Me.Label5.Name = "Label5"
        Me.Label5.TabIndex = 8
        '
        'txtAdd3
        '
        Me.txtAdd3.Location = New System.Drawing.Point(108, 138)
        Me.txtAdd3.Size = New System.Drawing.Size(200, 20)
        Me.txtAdd3.Name = "txtAdd3"
        Me.txtAdd3.TabIndex = 9
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(8, 167)
        Me.Label6.Size = New System.Drawing.Size(95, 13)
        Me.Label6.Text = "City"
        Me.Label6.Name = "Label6"
        Me.Label6.TabIndex = 10
        '
        'txtCity
        '
        Me.txtCity.Location = New System.Drawing.Point(108, 164)
        Me.txtCity.Size = New System.Drawing.Size(200, 20)
        Me.txtCity.Name = "txtCity"
        Me.txtCity.TabIndex = 11
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(8, 193)
        Me.Label7.Size = New System.Drawing.Size(95, 13)
        Me.Label7.Text = "State"
        Me.Label7.Name = "Label7"
        Me.Label7.TabIndex = 12
        '
        'txtState
        '
        Me.txtState.Location = New System.Drawing.Point(108, 190)
        Me.txtState.Size = New System.Drawing.Size(200, 20)
        Me.txtState.Name = "txtState"
        Me.txtState.TabIndex = 13
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(8, 219)
        Me.Label8.Size = New System.Drawing.Size(95, 13)
        Me.Label8.Text = "Zip"
        Me.Label8.Name = "Label8"
        Me.Label8.TabIndex = 14
        '
        'txtZip
        '
        Me.txtZip.Location = New System.Drawing.Point(108, 216)
        Me.txtZip.Size = New System.Drawing.Size(200, 20)
        Me.txtZip.Name = "txtZip"
        Me.txtZip.TabIndex = 15
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(8, 245)
        Me.Label9.Size = New System.Drawing.Size(95, 13)
        Me.Label9.Text = "Country"
        Me.Label9.Name = "Label9"
        Me.Label9.TabIndex = 16
        '
        'txtCountry
        '
        Me.txtCountry.Location = New System.Drawing.Point(108, 242)
        Me.txtCountry.Size = New System.Drawing.Size(200, 20)
        Me.txtCountry.Name = "txtCountry"
        Me.txtCountry.TabIndex = 17
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(8, 271)
        Me.Label10.Size = New System.Drawing.Size(95, 13)
        Me.Label10.Text = "Phone"
        Me.Label10.Name = "Label10"
        Me.Label10.TabIndex = 18
        '
        'txtPhone
        '
        Me.txtPhone.Location = New System.Drawing.Point(108, 268)
        Me.txtPhone.Size = New System.Drawing.Size(200, 20)
        Me.txtPhone.Name = "txtPhone"
        Me.txtPhone.TabIndex = 19
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(8, 297)
        Me.Label11.Size = New System.Drawing.Size(95, 13)
        Me.Label11.Text = "Email"
        Me.Label11.Name = "Label11"
        Me.Label11.TabIndex = 20
        '
        'txtEmail
        '
        Me.txtEmail.Location = New System.Drawing.Point(108, 294)
        Me.txtEmail.Size = New System.Drawing.Size(200, 20)
        Me.txtEmail.Name = "txtEmail"
        Me.txtEmail.TabIndex = 21
        '
        'cmdAddressBook
        '
        Me.cmdAddressBook.Location = New System.Drawing.Point(8, 324)
        Me.cmdAddressBook.Size = New System.Drawing.Size(95, 25)
        Me.cmdAddressBook.Text = "Address book"
        Me.cmdAddressBook.UseVisualStyleBackColor = True
        Me.cmdAddressBook.Name = "cmdAddressBook"
        Me.cmdAddressBook.TabIndex = 22
        '
        'cmdSaveRecipient
        '
        Me.cmdSaveRecipient.Location = New System.Drawing.Point(108, 324)
        Me.cmdSaveRecipient.Size = New System.Drawing.Size(100, 25)
        Me.cmdSaveRecipient.Text = "Save recipient"
        Me.cmdSaveRecipient.UseVisualStyleBackColor = True
        Me.cmdSaveRecipient.Name = "cmdSaveRecipient"
        Me.cmdSaveRecipient.TabIndex = 23
        '
        'cmdScan
        '
        Me.cmdScan.Location = New System.Drawing.Point(213, 324)
        Me.cmdScan.Size = New System.Drawing.Size(95, 25)
        Me.cmdScan.Text = "Scan address"
        Me.cmdScan.UseVisualStyleBackColor = True
        Me.cmdScan.Name = "cmdScan"
        Me.cmdScan.TabIndex = 24
        '
        'grpPackage
        '
        Me.grpPackage.Controls.Add(Me.Label12)
        Me.grpPackage.Controls.Add(Me.txtLbs)
        Me.grpPackage.Controls.Add(Me.Label13)
        Me.grpPackage.Controls.Add(Me.txtOzs)
        Me.grpPackage.Controls.Add(Me.cmdWeigh)
        Me.grpPackage.Controls.Add(Me.cboPackageType)
        Me.grpPackage.Controls.Add(Me.Label14)
        Me.grpPackage.Controls.Add(Me.Label15)
        Me.grpPackage.Controls.Add(Me.txtLength)
        Me.grpPackage.Controls.Add(Me.Label16)
        Me.grpPackage.Controls.Add(Me.txtWidth)
        Me.grpPackage.Controls.Add(Me.Label17)
        Me.grpPackage.Controls.Add(Me.txtHeight)
        Me.grpPackage.Controls.Add(Me.Label18)
        Me.grpPackage.Controls.Add(Me.txtPackageID)
        Me.grpPackage.Controls.Add(Me.Label19)
        Me.grpPackage.Controls.Add(Me.txtmAmount)
        Me.grpPackage.Controls.Add(Me.Label20)
        Me.grpPackage.Controls.Add(Me.dteShipped)
        Me.grpPackage.Controls.Add(Me.cmdAddPackage)
        Me.grpPackage.Controls.Add(Me.lstPackages)
        Me.grpPackage.Location = New System.Drawing.Point(336, 6)
        Me.grpPackage.Size = New System.Drawing.Size(320, 372)
        Me.grpPackage.Text = "Package"
        Me.grpPackage.Name = "grpPackage"
        Me.grpPackage.TabIndex = 1
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(8, 21)
        Me.Label12.Size = New System.Drawing.Size(70, 13)
        Me.Label12.Text = "Pounds"
        Me.Label12.Name = "Label12"
        Me.Label12.TabIndex = 0
        '
        'txtLbs
        '
        Me.txtLbs.Location = New System.Drawing.Point(83, 18)
        Me.txtLbs.Size = New System.Drawing.Size(60, 20)
        Me.txtLbs.Name = "txtLbs"
        Me.txtLbs.TabIndex = 1
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(8, 47)
        Me.Label13.Size = New System.Drawing.Size(70, 13)
        Me.Label13.Text = "Ounces"
        Me.Label13.Name = "Label13"
        Me.Label13.TabIndex = 2
        '
        'txtOzs
        '
        Me.txtOzs.Location = New System.Drawing.Point(83, 44)
        Me.txtOzs.Size = New System.Drawing.Size(60, 20)
        Me.txtOzs.Name = "txtOzs"
        Me.txtOzs.TabIndex = 3
        '
        'cmdWeigh
        '
        Me.cmdWeigh.Location = New System.Drawing.Point(150, 30)
        Me.cmdWeigh.Size = New System.Drawing.Size(70, 25)
        Me.cmdWeigh.Text = "Weigh"
        Me.cmdWeigh.UseVisualStyleBackColor = True
        Me.cmdWeigh.Name = "cmdWeigh"
        Me.cmdWeigh.TabIndex = 4
        '
        'cboPackageType
        '
        Me.cboPackageType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPackageType.FormattingEnabled = True
        Me.cboPackageType.Location = New System.Drawing.Point(83, 70)
        Me.cboPackageType.Size = New System.Drawing.Size(225, 21)
        Me.cboPackageType.Name = "cboPackageType"
        Me.cboPackageType.TabIndex = 5
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(8, 73)
        Me.Label14.Size = New System.Drawing.Size(70, 13)
        Me.Label14.Text = "Package type"
        Me.Label14.Name = "Label14"
        Me.Label14.TabIndex = 6
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(8, 99)
        Me.Label15.Size = New System.Drawing.Size(70, 13)
        Me.Label15.Text = "Length"
        Me.Label15.Name = "Label15"
        Me.Label15.TabIndex = 7
        '
        'txtLength
        '
        Me.txtLength.Location = New System.Drawing.Point(83, 96)
        Me.txtLength.Size = New System.Drawing.Size(60, 20)
        Me.txtLength.Name = "txtLength"
        Me.txtLength.TabIndex = 8
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(8, 125)
        Me.Label16.Size = New System.Drawing.Size(70, 13)
        Me.Label16.Text = "Width"
        Me.Label16.Name = "Label16"
        Me.Label16.TabIndex = 9
        '
        'txtWidth
        '
        Me.txtWidth.Location = New System.Drawing.Point(83, 122)
        Me.txtWidth.Size = New System.Drawing.Size(60, 20)
        Me.txtWidth.Name = "txtWidth"
        Me.txtWidth.TabIndex = 10
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(8, 151)
        Me.Label17.Size = New System.Drawing.Size(70, 13)
        Me.Label17.Text = "Height"
        Me.Label17.Name = "Label17"
        Me.Label17.TabIndex = 11
        '
        'txtHeight
        '
        Me.txtHeight.Location = New System.Drawing.Point(83, 148)
        Me.txtHeight.Size = New System.Drawing.Size(60, 20)
        Me.txtHeight.Name = "txtHeight"
        Me.txtHeight.TabIndex = 12
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(8, 177)
        Me.Label18.Size = New System.Drawing.Size(70, 13)
        Me.Label18.Text = "Package ID"
        Me.Label18.Name = "Label18"
        Me.Label18.TabIndex = 13
        '
        'txtPackageID
        '
        Me.txtPackageID.Location = New System.Drawing.Point(83, 174)
        Me.txtPackageID.Size = New System.Drawing.Size(150, 20)
        Me.txtPackageID.Name = "txtPackageID"
        Me.txtPackageID.TabIndex = 14
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(8, 203)
        Me.Label19.Size = New System.Drawing.Size(70, 13)
        Me.Label19.Text = "Insurance"
        Me.Label19.Name = "Label19"
        Me.Label19.TabIndex = 15
        '
        'txtmAmount
        '
        Me.txtmAmount.Location = New System.Drawing.Point(83, 200)
        Me.txtmAmount.Size = New System.Drawing.Size(80, 20)
        Me.txtmAmount.Name = "txtmAmount"
        Me.txtmAmount.TabIndex = 16
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(8, 229)
        Me.Label20.Size = New System.Drawing.Size(70, 13)
        Me.Label20.Text = "Ship date"
        Me.Label20.Name = "Label20"
        Me.Label20.TabIndex = 17
        '
        'dteShipped
        '
        Me.dteShipped.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.dteShipped.Location = New System.Drawing.Point(83, 226)
        Me.dteShipped.Size = New System.Drawing.Size(120, 20)
        Me.dteShipped.Name = "dteShipped"
        Me.dteShipped.TabIndex = 18
        '
        'cmdAddPackage
        '
        Me.cmdAddPackage.Location = New System.Drawing.Point(208, 226)
        Me.cmdAddPackage.Size = New System.Drawing.Size(100, 25)
        Me.cmdAddPackage.Text = "Add package"
        Me.cmdAddPackage.UseVisualStyleBackColor = True
        Me.cmdAddPackage.Name = "cmdAddPackage"
        Me.cmdAddPackage.TabIndex = 19
        '
        'lstPackages
        '
        Me.lstPackages.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.colPkgWeight, Me.colPkgSize, Me.colPkgID})
        Me.lstPackages.FullRowSelect = True
        Me.lstPackages.HideSelection = False
        Me.lstPackages.Location = New System.Drawing.Point(8, 256)
        Me.lstPackages.Size = New System.Drawing.Size(300, 108)
        Me.lstPackages.UseCompatibleStateImageBehavior = False
        Me.lstPackages.View = System.Windows.Forms.View.Details
        Me.lstPackages.Name = "lstPackages"
        Me.lstPackages.TabIndex = 20
        '
        'colPkgWeight
        '
        Me.colPkgWeight.Text = "Weight"
        Me.colPkgWeight.Width = 80
        '
        'colPkgSize
        '
        Me.colPkgSize.Text = "L x W x H"
        Me.colPkgSize.Width = 110
        '
        'colPkgID
        '
        Me.colPkgID.Text = "Package ID"
        Me.colPkgID.Width = 100
        '
        'grpOptions
        '
        Me.grpOptions.Controls.Add(Me.chkAlternate)
        Me.grpOptions.Controls.Add(Me.chkIrreg)
        Me.grpOptions.Controls.Add(Me.chkUpsRes)
        Me.grpOptions.Controls.Add(Me.chkUpsAddHandle)
        Me.grpOptions.Controls.Add(Me.chkUpsSatDel)
        Me.grpOptions.Controls.Add(Me.chkUpsSatPickup)
        Me.grpOptions.Controls.Add(Me.chkUpsAdultsig)
        Me.grpOptions.Controls.Add(Me.chksigcon)
        Me.grpOptions.Controls.Add(Me.chkCertifiedMail)
        Me.grpOptions.Location = New System.Drawing.Point(664, 6)
        Me.grpOptions.Size = New System.Drawing.Size(318, 200)
        Me.grpOptions.Text = "Options"
        Me.grpOptions.Name = "grpOptions"
        Me.grpOptions.TabIndex = 2
        '
        'chkAlternate
        '
        Me.chkAlternate.AutoSize = True
        Me.chkAlternate.Location = New System.Drawing.Point(10, 18)
        Me.chkAlternate.Size = New System.Drawing.Size(200, 17)
        Me.chkAlternate.Text = "Ship from the alternate sender"
        Me.chkAlternate.UseVisualStyleBackColor = True
        Me.chkAlternate.Name = "chkAlternate"
        Me.chkAlternate.TabIndex = 0
        '
        'chkIrreg
        '
        Me.chkIrreg.AutoSize = True
        Me.chkIrreg.Location = New System.Drawing.Point(10, 38)
        Me.chkIrreg.Size = New System.Drawing.Size(200, 17)
        Me.chkIrreg.Text = "Irregular package"
        Me.chkIrreg.UseVisualStyleBackColor = True
        Me.chkIrreg.Name = "chkIrreg"
        Me.chkIrreg.TabIndex = 1
        '
        'chkUpsRes
        '
        Me.chkUpsRes.AutoSize = True
        Me.chkUpsRes.Location = New System.Drawing.Point(10, 58)
        Me.chkUpsRes.Size = New System.Drawing.Size(200, 17)
        Me.chkUpsRes.Text = "Residential"
        Me.chkUpsRes.UseVisualStyleBackColor = True
        Me.chkUpsRes.Name = "chkUpsRes"
        Me.chkUpsRes.TabIndex = 2
        '
        'chkUpsAddHandle
        '
        Me.chkUpsAddHandle.AutoSize = True
        Me.chkUpsAddHandle.Location = New System.Drawing.Point(10, 78)
        Me.chkUpsAddHandle.Size = New System.Drawing.Size(200, 17)
        Me.chkUpsAddHandle.Text = "Additional handling"
        Me.chkUpsAddHandle.UseVisualStyleBackColor = True
        Me.chkUpsAddHandle.Name = "chkUpsAddHandle"
        Me.chkUpsAddHandle.TabIndex = 3
        '
        'chkUpsSatDel
        '
        Me.chkUpsSatDel.AutoSize = True
        Me.chkUpsSatDel.Location = New System.Drawing.Point(10, 98)
        Me.chkUpsSatDel.Size = New System.Drawing.Size(200, 17)
        Me.chkUpsSatDel.Text = "Saturday delivery"
        Me.chkUpsSatDel.UseVisualStyleBackColor = True
        Me.chkUpsSatDel.Name = "chkUpsSatDel"
        Me.chkUpsSatDel.TabIndex = 4
        '
        'chkUpsSatPickup
        '
        Me.chkUpsSatPickup.AutoSize = True
        Me.chkUpsSatPickup.Location = New System.Drawing.Point(10, 118)
        Me.chkUpsSatPickup.Size = New System.Drawing.Size(200, 17)
        Me.chkUpsSatPickup.Text = "Saturday pickup"
        Me.chkUpsSatPickup.UseVisualStyleBackColor = True
        Me.chkUpsSatPickup.Name = "chkUpsSatPickup"
        Me.chkUpsSatPickup.TabIndex = 5
        '
        'chkUpsAdultsig
        '
        Me.chkUpsAdultsig.AutoSize = True
        Me.chkUpsAdultsig.Location = New System.Drawing.Point(10, 138)
        Me.chkUpsAdultsig.Size = New System.Drawing.Size(200, 17)
        Me.chkUpsAdultsig.Text = "Adult signature"
        Me.chkUpsAdultsig.UseVisualStyleBackColor = True
        Me.chkUpsAdultsig.Name = "chkUpsAdultsig"
        Me.chkUpsAdultsig.TabIndex = 6
        '
        'chksigcon
        '
        Me.chksigcon.AutoSize = True
        Me.chksigcon.Location = New System.Drawing.Point(10, 158)
        Me.chksigcon.Size = New System.Drawing.Size(200, 17)
        Me.chksigcon.Text = "Signature confirmation"
        Me.chksigcon.UseVisualStyleBackColor = True
        Me.chksigcon.Name = "chksigcon"
        Me.chksigcon.TabIndex = 7
        '
        'chkCertifiedMail
        '
        Me.chkCertifiedMail.AutoSize = True
        Me.chkCertifiedMail.Location = New System.Drawing.Point(10, 178)
        Me.chkCertifiedMail.Size = New System.Drawing.Size(200, 17)
        Me.chkCertifiedMail.Text = "Certified mail"
        Me.chkCertifiedMail.UseVisualStyleBackColor = True
        Me.chkCertifiedMail.Name = "chkCertifiedMail"
        Me.chkCertifiedMail.TabIndex = 8
        '
        'cmdRates
        '
        Me.cmdRates.Location = New System.Drawing.Point(664, 212)
        Me.cmdRates.Size = New System.Drawing.Size(90, 25)
        Me.cmdRates.Text = "Rates"
        Me.cmdRates.UseVisualStyleBackColor = True
        Me.cmdRates.Name = "cmdRates"
        Me.cmdRates.TabIndex = 3
        '
        'lstRates
        '
        Me.lstRates.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.colCarrier, Me.colService, Me.colPrice})
        Me.lstRates.FullRowSelect = True
        Me.lstRates.HideSelection = False
        Me.lstRates.MultiSelect = False
        Me.lstRates.Location = New System.Drawing.Point(664, 242)
        Me.lstRates.Size = New System.Drawing.Size(318, 136)
        Me.lstRates.UseCompatibleStateImageBehavior = False
        Me.lstRates.View = System.Windows.Forms.View.Details
        Me.lstRates.Name = "lstRates"
        Me.lstRates.TabIndex = 4
        '
        'colCarrier
        '
        Me.colCarrier.Text = "Carrier"
        Me.colCarrier.Width = 80
        '
        'colService
        '
        Me.colService.Text = "Service"
        Me.colService.Width = 160
        '
        'colPrice
        '
        Me.colPrice.Text = "Price"
        Me.colPrice.Width = 60
        '
        'cmdShip
        '
        Me.cmdShip.Location = New System.Drawing.Point(8, 390)
        Me.cmdShip.Size = New System.Drawing.Size(90, 25)
        Me.cmdShip.Text = "Ship"
        Me.cmdShip.UseVisualStyleBackColor = True
        Me.cmdShip.Name = "cmdShip"
        Me.cmdShip.TabIndex = 5
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(110, 396)
        Me.Label21.Size = New System.Drawing.Size(50, 13)
        Me.Label21.Text = "Tracking"
        Me.Label21.Name = "Label21"
        Me.Label21.TabIndex = 6
        '
        'txtTracking
        '
        Me.txtTracking.Location = New System.Drawing.Point(165, 392)
        Me.txtTracking.Size = New System.Drawing.Size(220, 20)
        Me.txtTracking.Name = "txtTracking"
        Me.txtTracking.TabIndex = 7
        '
        'cmdVoid
        '
        Me.cmdVoid.Location = New System.Drawing.Point(392, 390)
        Me.cmdVoid.Size = New System.Drawing.Size(80, 25)
        Me.cmdVoid.Text = "Void"
        Me.cmdVoid.UseVisualStyleBackColor = True
        Me.cmdVoid.Name = "cmdVoid"
        Me.cmdVoid.TabIndex = 8
        '
        'cmdReprint
        '
        Me.cmdReprint.Location = New System.Drawing.Point(478, 390)
        Me.cmdReprint.Size = New System.Drawing.Size(80, 25)
        Me.cmdReprint.Text = "Reprint"
        Me.cmdReprint.UseVisualStyleBackColor = True
        Me.cmdReprint.Name = "cmdReprint"
        Me.cmdReprint.TabIndex = 9
        '
        'cmdImport
        '
        Me.cmdImport.Location = New System.Drawing.Point(664, 390)
        Me.cmdImport.Size = New System.Drawing.Size(110, 25)
        Me.cmdImport.Text = "Import file"
        Me.cmdImport.UseVisualStyleBackColor = True
        Me.cmdImport.Name = "cmdImport"
        Me.cmdImport.TabIndex = 10
        '
        'cmdHistory
        '
        Me.cmdHistory.Location = New System.Drawing.Point(8, 8)
        Me.cmdHistory.Size = New System.Drawing.Size(110, 25)
        Me.cmdHistory.Text = "Show history"
        Me.cmdHistory.UseVisualStyleBackColor = True
        Me.cmdHistory.Name = "cmdHistory"
        Me.cmdHistory.TabIndex = 0
        '
        'dgvHistory
        '
        Me.dgvHistory.AllowUserToAddRows = False
        Me.dgvHistory.AllowUserToDeleteRows = False
        Me.dgvHistory.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvHistory.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvHistory.Location = New System.Drawing.Point(8, 40)
        Me.dgvHistory.MultiSelect = False
        Me.dgvHistory.ReadOnly = True
        Me.dgvHistory.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvHistory.Size = New System.Drawing.Size(974, 560)
        Me.dgvHistory.Name = "dgvHistory"
        Me.dgvHistory.TabIndex = 1
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(8, 15)
        Me.Label22.Size = New System.Drawing.Size(60, 13)
        Me.Label22.Text = "Amount"
        Me.Label22.Name = "Label22"
        Me.Label22.TabIndex = 0
        '
        'txtFundAmount
        '
        Me.txtFundAmount.Location = New System.Drawing.Point(73, 12)
        Me.txtFundAmount.Size = New System.Drawing.Size(90, 20)
        Me.txtFundAmount.Name = "txtFundAmount"
        Me.txtFundAmount.TabIndex = 1
        '
        'cmdFund
        '
        Me.cmdFund.Location = New System.Drawing.Point(170, 10)
        Me.cmdFund.Size = New System.Drawing.Size(90, 25)
        Me.cmdFund.Text = "Add funds"
        Me.cmdFund.UseVisualStyleBackColor = True
        Me.cmdFund.Name = "cmdFund"
        Me.cmdFund.TabIndex = 2
        '
        'lblBalance
        '
        Me.lblBalance.AutoSize = True
        Me.lblBalance.Location = New System.Drawing.Point(8, 44)
        Me.lblBalance.Size = New System.Drawing.Size(60, 13)
        Me.lblBalance.Text = "Balance:"
        Me.lblBalance.Name = "lblBalance"
        Me.lblBalance.TabIndex = 3
        '
        'tcSettings
        '
        Me.tcSettings.Controls.Add(Me.tpSender)
        Me.tcSettings.Controls.Add(Me.tpAltSender)
        Me.tcSettings.Controls.Add(Me.tpCarriers)
        Me.tcSettings.Controls.Add(Me.tpDevices)
        Me.tcSettings.Controls.Add(Me.tpDatabase)
        Me.tcSettings.Controls.Add(Me.tpStores)
        Me.tcSettings.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tcSettings.Location = New System.Drawing.Point(3, 3)
        Me.tcSettings.SelectedIndex = 0
        Me.tcSettings.Size = New System.Drawing.Size(986, 601)
        Me.tcSettings.Name = "tcSettings"
        Me.tcSettings.TabIndex = 0
        '
        'tpSender
        '
        Me.tpSender.Controls.Add(Me.Label23)
        Me.tpSender.Controls.Add(Me.txtCComp)
        Me.tpSender.Controls.Add(Me.Label24)
        Me.tpSender.Controls.Add(Me.txtCAttn)
        Me.tpSender.Controls.Add(Me.Label25)
        Me.tpSender.Controls.Add(Me.txtCAdd1)
        Me.tpSender.Controls.Add(Me.Label26)
        Me.tpSender.Controls.Add(Me.txtCAdd2)
        Me.tpSender.Controls.Add(Me.Label27)
        Me.tpSender.Controls.Add(Me.txtCCity)
        Me.tpSender.Controls.Add(Me.Label28)
        Me.tpSender.Controls.Add(Me.txtCState)
        Me.tpSender.Controls.Add(Me.Label29)
        Me.tpSender.Controls.Add(Me.txtCZip)
        Me.tpSender.Controls.Add(Me.Label30)
        Me.tpSender.Controls.Add(Me.txtCPhone)
        Me.tpSender.Controls.Add(Me.Label31)
        Me.tpSender.Controls.Add(Me.txtCEmail)
        Me.tpSender.Controls.Add(Me.Label32)
        Me.tpSender.Controls.Add(Me.txtCCountry)
        Me.tpSender.Location = New System.Drawing.Point(4, 22)
        Me.tpSender.Padding = New System.Windows.Forms.Padding(3)
        Me.tpSender.Size = New System.Drawing.Size(978, 575)
        Me.tpSender.TabIndex = 0
        Me.tpSender.Text = "Sender"
        Me.tpSender.UseVisualStyleBackColor = True
        Me.tpSender.Name = "tpSender"
        '
        'tpAltSender
        '
        Me.tpAltSender.Controls.Add(Me.Label33)
        Me.tpAltSender.Controls.Add(Me.txtalt_company)
        Me.tpAltSender.Controls.Add(Me.Label34)
        Me.tpAltSender.Controls.Add(Me.txtalt_attn)
        Me.tpAltSender.Controls.Add(Me.Label35)
        Me.tpAltSender.Controls.Add(Me.txtalt_address1)
        Me.tpAltSender.Controls.Add(Me.Label36)
        Me.tpAltSender.Controls.Add(Me.txtalt_address2)
        Me.tpAltSender.Controls.Add(Me.Label37)
        Me.tpAltSender.Controls.Add(Me.txtalt_city)
        Me.tpAltSender.Controls.Add(Me.Label38)
        Me.tpAltSender.Controls.Add(Me.txtalt_state)
        Me.tpAltSender.Controls.Add(Me.Label39)
        Me.tpAltSender.Controls.Add(Me.txtalt_zip)
        Me.tpAltSender.Controls.Add(Me.Label40)
        Me.tpAltSender.Controls.Add(Me.txtAltCountry)
        Me.tpAltSender.Location = New System.Drawing.Point(4, 22)
        Me.tpAltSender.Padding = New System.Windows.Forms.Padding(3)
        Me.tpAltSender.Size = New System.Drawing.Size(978, 575)
        Me.tpAltSender.TabIndex = 1
        Me.tpAltSender.Text = "Alternate sender"
        Me.tpAltSender.UseVisualStyleBackColor = True
        Me.tpAltSender.Name = "tpAltSender"
        '
        'tpCarriers
        '
        Me.tpCarriers.Controls.Add(Me.Label41)
        Me.tpCarriers.Controls.Add(Me.txtfdxAccount)
        Me.tpCarriers.Controls.Add(Me.Label42)
        Me.tpCarriers.Controls.Add(Me.txtfdxMeter)
        Me.tpCarriers.Controls.Add(Me.Label43)
        Me.tpCarriers.Controls.Add(Me.txtfdxKey)
        Me.tpCarriers.Controls.Add(Me.Label44)
        Me.tpCarriers.Controls.Add(Me.txtfdxPass)
        Me.tpCarriers.Controls.Add(Me.Label45)
        Me.tpCarriers.Controls.Add(Me.txtfdx_sm_hubid)
        Me.tpCarriers.Controls.Add(Me.Label46)
        Me.tpCarriers.Controls.Add(Me.txtfdxAccountTest)
        Me.tpCarriers.Controls.Add(Me.Label47)
        Me.tpCarriers.Controls.Add(Me.txtfdxMeterTest)
        Me.tpCarriers.Controls.Add(Me.Label48)
        Me.tpCarriers.Controls.Add(Me.txtfdxKeyTest)
        Me.tpCarriers.Controls.Add(Me.Label49)
        Me.tpCarriers.Controls.Add(Me.txtfdxPassTest)
        Me.tpCarriers.Controls.Add(Me.Label50)
        Me.tpCarriers.Controls.Add(Me.txtfdxSmartPostIdTest)
        Me.tpCarriers.Controls.Add(Me.Label51)
        Me.tpCarriers.Controls.Add(Me.txtupsAccount)
        Me.tpCarriers.Controls.Add(Me.Label52)
        Me.tpCarriers.Controls.Add(Me.txtupsKey)
        Me.tpCarriers.Controls.Add(Me.Label53)
        Me.tpCarriers.Controls.Add(Me.txtupsPass)
        Me.tpCarriers.Controls.Add(Me.Label54)
        Me.tpCarriers.Controls.Add(Me.txtsmartpostaccount)
        Me.tpCarriers.Controls.Add(Me.Label55)
        Me.tpCarriers.Controls.Add(Me.txtupsDapKey)
        Me.tpCarriers.Controls.Add(Me.Label56)
        Me.tpCarriers.Controls.Add(Me.txtupsDapPass)
        Me.tpCarriers.Controls.Add(Me.Label57)
        Me.tpCarriers.Controls.Add(Me.txteHubEmail)
        Me.tpCarriers.Controls.Add(Me.Label58)
        Me.tpCarriers.Controls.Add(Me.txteHubPassword)
        Me.tpCarriers.Controls.Add(Me.Label59)
        Me.tpCarriers.Controls.Add(Me.txtezPostKey)
        Me.tpCarriers.Controls.Add(Me.Label60)
        Me.tpCarriers.Controls.Add(Me.txtezPostKeyTest)
        Me.tpCarriers.Controls.Add(Me.chkuseSurePost)
        Me.tpCarriers.Controls.Add(Me.cmdRegUps)
        Me.tpCarriers.Controls.Add(Me.cmdRegUpsDAP)
        Me.tpCarriers.Location = New System.Drawing.Point(4, 22)
        Me.tpCarriers.Padding = New System.Windows.Forms.Padding(3)
        Me.tpCarriers.Size = New System.Drawing.Size(978, 575)
        Me.tpCarriers.TabIndex = 2
        Me.tpCarriers.Text = "Carriers"
        Me.tpCarriers.UseVisualStyleBackColor = True
        Me.tpCarriers.Name = "tpCarriers"
        '
        'tpDevices
        '
        Me.tpDevices.Controls.Add(Me.Label61)
        Me.tpDevices.Controls.Add(Me.txtscale_Port)
        Me.tpDevices.Controls.Add(Me.Label62)
        Me.tpDevices.Controls.Add(Me.txtscale_BPS)
        Me.tpDevices.Controls.Add(Me.Label63)
        Me.tpDevices.Controls.Add(Me.txtscale_Parity)
        Me.tpDevices.Controls.Add(Me.Label64)
        Me.tpDevices.Controls.Add(Me.txtscale_DB)
        Me.tpDevices.Controls.Add(Me.Label65)
        Me.tpDevices.Controls.Add(Me.txtscale_SB)
        Me.tpDevices.Controls.Add(Me.Label66)
        Me.tpDevices.Controls.Add(Me.txtscale_CR)
        Me.tpDevices.Controls.Add(Me.Label67)
        Me.tpDevices.Controls.Add(Me.txtscale_LF)
        Me.tpDevices.Controls.Add(Me.chkuseCam)
        Me.tpDevices.Controls.Add(Me.Label68)
        Me.tpDevices.Controls.Add(Me.txtpathToPrinter)
        Me.tpDevices.Controls.Add(Me.Label69)
        Me.tpDevices.Controls.Add(Me.txtprintername)
        Me.tpDevices.Controls.Add(Me.Label70)
        Me.tpDevices.Controls.Add(Me.txtreportPrinter)
        Me.tpDevices.Location = New System.Drawing.Point(4, 22)
        Me.tpDevices.Padding = New System.Windows.Forms.Padding(3)
        Me.tpDevices.Size = New System.Drawing.Size(978, 575)
        Me.tpDevices.TabIndex = 3
        Me.tpDevices.Text = "Scale and printer"
        Me.tpDevices.UseVisualStyleBackColor = True
        Me.tpDevices.Name = "tpDevices"
        '
        'tpDatabase
        '
        Me.tpDatabase.Controls.Add(Me.Label71)
        Me.tpDatabase.Controls.Add(Me.txtDSNName)
        Me.tpDatabase.Controls.Add(Me.Label72)
        Me.tpDatabase.Controls.Add(Me.txtUserName)
        Me.tpDatabase.Controls.Add(Me.Label73)
        Me.tpDatabase.Controls.Add(Me.txtPassword)
        Me.tpDatabase.Controls.Add(Me.Label74)
        Me.tpDatabase.Controls.Add(Me.txtServerName)
        Me.tpDatabase.Controls.Add(Me.Label75)
        Me.tpDatabase.Controls.Add(Me.txtsql_pull)
        Me.tpDatabase.Controls.Add(Me.Label76)
        Me.tpDatabase.Controls.Add(Me.txtsql_PL)
        Me.tpDatabase.Controls.Add(Me.Label77)
        Me.tpDatabase.Controls.Add(Me.txtPLid)
        Me.tpDatabase.Controls.Add(Me.cmdMapLookup)
        Me.tpDatabase.Controls.Add(Me.cmdMapPL)
        Me.tpDatabase.Controls.Add(Me.cmdPrintPL)
        Me.tpDatabase.Location = New System.Drawing.Point(4, 22)
        Me.tpDatabase.Padding = New System.Windows.Forms.Padding(3)
        Me.tpDatabase.Size = New System.Drawing.Size(978, 575)
        Me.tpDatabase.TabIndex = 4
        Me.tpDatabase.Text = "Database"
        Me.tpDatabase.UseVisualStyleBackColor = True
        Me.tpDatabase.Name = "tpDatabase"
        '
        'tpStores
        '
        Me.tpStores.Controls.Add(Me.cmdStores)
        Me.tpStores.Location = New System.Drawing.Point(4, 22)
        Me.tpStores.Padding = New System.Windows.Forms.Padding(3)
        Me.tpStores.Size = New System.Drawing.Size(978, 575)
        Me.tpStores.TabIndex = 5
        Me.tpStores.Text = "Stores"
        Me.tpStores.UseVisualStyleBackColor = True
        Me.tpStores.Name = "tpStores"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(10, 13)
        Me.Label23.Size = New System.Drawing.Size(95, 13)
        Me.Label23.Text = "Company"
        Me.Label23.Name = "Label23"
        Me.Label23.TabIndex = 0
        '
        'txtCComp
        '
        Me.txtCComp.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.priteNex.My.MySettings.Default, "company", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtCComp.Location = New System.Drawing.Point(110, 10)
        Me.txtCComp.Size = New System.Drawing.Size(190, 20)
        Me.txtCComp.Text = Global.priteNex.My.MySettings.Default.company
        Me.txtCComp.Name = "txtCComp"
        Me.txtCComp.TabIndex = 1
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(10, 39)
        Me.Label24.Size = New System.Drawing.Size(95, 13)
        Me.Label24.Text = "Attention"
        Me.Label24.Name = "Label24"
        Me.Label24.TabIndex = 2
        '
        'txtCAttn
        '
        Me.txtCAttn.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.priteNex.My.MySettings.Default, "attn", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtCAttn.Location = New System.Drawing.Point(110, 36)
        Me.txtCAttn.Size = New System.Drawing.Size(190, 20)
        Me.txtCAttn.Text = Global.priteNex.My.MySettings.Default.attn
        Me.txtCAttn.Name = "txtCAttn"
        Me.txtCAttn.TabIndex = 3
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(10, 65)
        Me.Label25.Size = New System.Drawing.Size(95, 13)
        Me.Label25.Text = "Address 1"
        Me.Label25.Name = "Label25"
        Me.Label25.TabIndex = 4
        '
        'txtCAdd1
        '
        Me.txtCAdd1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.priteNex.My.MySettings.Default, "add1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtCAdd1.Location = New System.Drawing.Point(110, 62)
        Me.txtCAdd1.Size = New System.Drawing.Size(190, 20)
        Me.txtCAdd1.Text = Global.priteNex.My.MySettings.Default.add1
        Me.txtCAdd1.Name = "txtCAdd1"
        Me.txtCAdd1.TabIndex = 5
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(10, 91)
        Me.Label26.Size = New System.Drawing.Size(95, 13)
        Me.Label26.Text = "Address 2"
        Me.Label26.Name = "Label26"
        Me.Label26.TabIndex = 6
        '
        'txtCAdd2
        '
        Me.txtCAdd2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.priteNex.My.MySettings.Default, "add2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtCAdd2.Location = New System.Drawing.Point(110, 88)
        Me.txtCAdd2.Size = New System.Drawing.Size(190, 20)
        Me.txtCAdd2.Text = Global.priteNex.My.MySettings.Default.add2
        Me.txtCAdd2.Name = "txtCAdd2"
        Me.txtCAdd2.TabIndex = 7
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(10, 117)
        Me.Label27.Size = New System.Drawing.Size(95, 13)
        Me.Label27.Text = "City"
        Me.Label27.Name = "Label27"
        Me.Label27.TabIndex = 8
        '
        'txtCCity
        '
        Me.txtCCity.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.priteNex.My.MySettings.Default, "city", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtCCity.Location = New System.Drawing.Point(110, 114)
        Me.txtCCity.Size = New System.Drawing.Size(190, 20)
        Me.txtCCity.Text = Global.priteNex.My.MySettings.Default.city
        Me.txtCCity.Name = "txtCCity"
        Me.txtCCity.TabIndex = 9
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(10, 143)
        Me.Label28.Size = New System.Drawing.Size(95, 13)
        Me.Label28.Text = "State"
        Me.Label28.Name = "Label28"
        Me.Label28.TabIndex = 10
        '
        'txtCState
        '
        Me.txtCState.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.priteNex.My.MySettings.Default, "state", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtCState.Location = New System.Drawing.Point(110, 140)
        Me.txtCState.Size = New System.Drawing.Size(190, 20)
        Me.txtCState.Text = Global.priteNex.My.MySettings.Default.state
        Me.txtCState.Name = "txtCState"
        Me.txtCState.TabIndex = 11
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(10, 169)
        Me.Label29.Size = New System.Drawing.Size(95, 13)
        Me.Label29.Text = "Zip"
        Me.Label29.Name = "Label29"
        Me.Label29.TabIndex = 12
        '
        'txtCZip
        '
        Me.txtCZip.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.priteNex.My.MySettings.Default, "zip", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtCZip.Location = New System.Drawing.Point(110, 166)
        Me.txtCZip.Size = New System.Drawing.Size(190, 20)
        Me.txtCZip.Text = Global.priteNex.My.MySettings.Default.zip
        Me.txtCZip.Name = "txtCZip"
        Me.txtCZip.TabIndex = 13
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(10, 195)
        Me.Label30.Size = New System.Drawing.Size(95, 13)
        Me.Label30.Text = "Phone"
        Me.Label30.Name = "Label30"
        Me.Label30.TabIndex = 14
        '
        'txtCPhone
        '
        Me.txtCPhone.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.priteNex.My.MySettings.Default, "Phone", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtCPhone.Location = New System.Drawing.Point(110, 192)
        Me.txtCPhone.Size = New System.Drawing.Size(190, 20)
        Me.txtCPhone.Text = Global.priteNex.My.MySettings.Default.Phone
        Me.txtCPhone.Name = "txtCPhone"
        Me.txtCPhone.TabIndex = 15
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(10, 221)
        Me.Label31.Size = New System.Drawing.Size(95, 13)
        Me.Label31.Text = "Email"
        Me.Label31.Name = "Label31"
        Me.Label31.TabIndex = 16
        '
        'txtCEmail
        '
        Me.txtCEmail.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.priteNex.My.MySettings.Default, "email", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtCEmail.Location = New System.Drawing.Point(110, 218)
        Me.txtCEmail.Size = New System.Drawing.Size(190, 20)
        Me.txtCEmail.Text = Global.priteNex.My.MySettings.Default.email
        Me.txtCEmail.Name = "txtCEmail"
        Me.txtCEmail.TabIndex = 17
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(10, 247)
        Me.Label32.Size = New System.Drawing.Size(95, 13)
        Me.Label32.Text = "Country"
        Me.Label32.Name = "Label32"
        Me.Label32.TabIndex = 18
        '
        'txtCCountry
        '
        Me.txtCCountry.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.priteNex.My.MySettings.Default, "country", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtCCountry.Location = New System.Drawing.Point(110, 244)
        Me.txtCCountry.Size = New System.Drawing.Size(190, 20)
        Me.txtCCountry.Text = Global.priteNex.My.MySettings.Default.country
        Me.txtCCountry.Name = "txtCCountry"
        Me.txtCCountry.TabIndex = 19
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(10, 13)
        Me.Label33.Size = New System.Drawing.Size(95, 13)
        Me.Label33.Text = "Company"
        Me.Label33.Name = "Label33"
        Me.Label33.TabIndex = 0
        '
        'txtalt_company
        '
        Me.txtalt_company.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.priteNex.My.MySettings.Default, "altcompany", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtalt_company.Location = New System.Drawing.Point(110, 10)
        Me.txtalt_company.Size = New System.Drawing.Size(190, 20)
        Me.txtalt_company.Text = Global.priteNex.My.MySettings.Default.altcompany
        Me.txtalt_company.Name = "txtalt_company"
        Me.txtalt_company.TabIndex = 1
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(10, 39)
        Me.Label34.Size = New System.Drawing.Size(95, 13)
        Me.Label34.Text = "Attention"
        Me.Label34.Name = "Label34"
        Me.Label34.TabIndex = 2
        '
        'txtalt_attn
        '
        Me.txtalt_attn.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.priteNex.My.MySettings.Default, "altattn", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtalt_attn.Location = New System.Drawing.Point(110, 36)
        Me.txtalt_attn.Size = New System.Drawing.Size(190, 20)
        Me.txtalt_attn.Text = Global.priteNex.My.MySettings.Default.altattn
        Me.txtalt_attn.Name = "txtalt_attn"
        Me.txtalt_attn.TabIndex = 3
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(10, 65)
        Me.Label35.Size = New System.Drawing.Size(95, 13)
        Me.Label35.Text = "Address 1"
        Me.Label35.Name = "Label35"
        Me.Label35.TabIndex = 4
        '
        'txtalt_address1
        '
        Me.txtalt_address1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.priteNex.My.MySettings.Default, "altaddress1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtalt_address1.Location = New System.Drawing.Point(110, 62)
        Me.txtalt_address1.Size = New System.Drawing.Size(190, 20)
        Me.txtalt_address1.Text = Global.priteNex.My.MySettings.Default.altaddress1
        Me.txtalt_address1.Name = "txtalt_address1"
        Me.txtalt_address1.TabIndex = 5
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(10, 91)
        Me.Label36.Size = New System.Drawing.Size(95, 13)
        Me.Label36.Text = "Address 2"
        Me.Label36.Name = "Label36"
        Me.Label36.TabIndex = 6
        '
        'txtalt_address2
        '
        Me.txtalt_address2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.priteNex.My.MySettings.Default, "altaddress2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtalt_address2.Location = New System.Drawing.Point(110, 88)
        Me.txtalt_address2.Size = New System.Drawing.Size(190, 20)
        Me.txtalt_address2.Text = Global.priteNex.My.MySettings.Default.altaddress2
        Me.txtalt_address2.Name = "txtalt_address2"
        Me.txtalt_address2.TabIndex = 7
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(10, 117)
        Me.Label37.Size = New System.Drawing.Size(95, 13)
        Me.Label37.Text = "City"
        Me.Label37.Name = "Label37"
        Me.Label37.TabIndex = 8
        '
        'txtalt_city
        '
        Me.txtalt_city.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.priteNex.My.MySettings.Default, "altcity", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtalt_city.Location = New System.Drawing.Point(110, 114)
        Me.txtalt_city.Size = New System.Drawing.Size(190, 20)
        Me.txtalt_city.Text = Global.priteNex.My.MySettings.Default.altcity
        Me.txtalt_city.Name = "txtalt_city"
        Me.txtalt_city.TabIndex = 9
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(10, 143)
        Me.Label38.Size = New System.Drawing.Size(95, 13)
        Me.Label38.Text = "State"
        Me.Label38.Name = "Label38"
        Me.Label38.TabIndex = 10
        '
        'txtalt_state
        '
        Me.txtalt_state.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.priteNex.My.MySettings.Default, "altstate", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtalt_state.Location = New System.Drawing.Point(110, 140)
        Me.txtalt_state.Size = New System.Drawing.Size(190, 20)
        Me.txtalt_state.Text = Global.priteNex.My.MySettings.Default.altstate
        Me.txtalt_state.Name = "txtalt_state"
        Me.txtalt_state.TabIndex = 11
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(10, 169)
        Me.Label39.Size = New System.Drawing.Size(95, 13)
        Me.Label39.Text = "Zip"
        Me.Label39.Name = "Label39"
        Me.Label39.TabIndex = 12
        '
        'txtalt_zip
        '
        Me.txtalt_zip.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.priteNex.My.MySettings.Default, "altzip", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtalt_zip.Location = New System.Drawing.Point(110, 166)
        Me.txtalt_zip.Size = New System.Drawing.Size(190, 20)
        Me.txtalt_zip.Text = Global.priteNex.My.MySettings.Default.altzip
        Me.txtalt_zip.Name = "txtalt_zip"
        Me.txtalt_zip.TabIndex = 13
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(10, 195)
        Me.Label40.Size = New System.Drawing.Size(95, 13)
        Me.Label40.Text = "Country"
        Me.Label40.Name = "Label40"
        Me.Label40.TabIndex = 14
        '
        'txtAltCountry
        '
        Me.txtAltCountry.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.priteNex.My.MySettings.Default, "altCountry", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtAltCountry.Location = New System.Drawing.Point(110, 192)
        Me.txtAltCountry.Size = New System.Drawing.Size(190, 20)
        Me.txtAltCountry.Text = Global.priteNex.My.MySettings.Default.altCountry
        Me.txtAltCountry.Name = "txtAltCountry"
        Me.txtAltCountry.TabIndex = 15
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(10, 13)
        Me.Label41.Size = New System.Drawing.Size(130, 13)
        Me.Label41.Text = "FedEx account"
        Me.Label41.Name = "Label41"
        Me.Label41.TabIndex = 0
        '
        'txtfdxAccount
        '
        Me.txtfdxAccount.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.priteNex.My.MySettings.Default, "fdxAccount", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtfdxAccount.Location = New System.Drawing.Point(145, 10)
        Me.txtfdxAccount.Size = New System.Drawing.Size(170, 20)
        Me.txtfdxAccount.Text = Global.priteNex.My.MySettings.Default.fdxAccount
        Me.txtfdxAccount.Name = "txtfdxAccount"
        Me.txtfdxAccount.TabIndex = 1
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(10, 39)
        Me.Label42.Size = New System.Drawing.Size(130, 13)
        Me.Label42.Text = "FedEx meter"
        Me.Label42.Name = "Label42"
        Me.Label42.TabIndex = 2
        '
        'txtfdxMeter
        '
        Me.txtfdxMeter.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.priteNex.My.MySettings.Default, "fdxMeter", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtfdxMeter.Location = New System.Drawing.Point(145, 36)
        Me.txtfdxMeter.Size = New System.Drawing.Size(170, 20)
        Me.txtfdxMeter.Text = Global.priteNex.My.MySettings.Default.fdxMeter
        Me.txtfdxMeter.Name = "txtfdxMeter"
        Me.txtfdxMeter.TabIndex = 3
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(10, 65)
        Me.Label43.Size = New System.Drawing.Size(130, 13)
        Me.Label43.Text = "FedEx key"
        Me.Label43.Name = "Label43"
        Me.Label43.TabIndex = 4
        '
        'txtfdxKey
        '
        Me.txtfdxKey.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.priteNex.My.MySettings.Default, "fdxKey", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtfdxKey.Location = New System.Drawing.Point(145, 62)
        Me.txtfdxKey.Size = New System.Drawing.Size(170, 20)
        Me.txtfdxKey.Text = Global.priteNex.My.MySettings.Default.fdxKey
        Me.txtfdxKey.Name = "txtfdxKey"
        Me.txtfdxKey.TabIndex = 5
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(10, 91)
        Me.Label44.Size = New System.Drawing.Size(130, 13)
        Me.Label44.Text = "FedEx password"
        Me.Label44.Name = "Label44"
        Me.Label44.TabIndex = 6
        '
        'txtfdxPass
        '
        Me.txtfdxPass.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.priteNex.My.MySettings.Default, "fdxPass", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtfdxPass.Location = New System.Drawing.Point(145, 88)
        Me.txtfdxPass.Size = New System.Drawing.Size(170, 20)
        Me.txtfdxPass.Text = Global.priteNex.My.MySettings.Default.fdxPass
        Me.txtfdxPass.Name = "txtfdxPass"
        Me.txtfdxPass.TabIndex = 7
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(10, 117)
        Me.Label45.Size = New System.Drawing.Size(130, 13)
        Me.Label45.Text = "FedEx SmartPost hub"
        Me.Label45.Name = "Label45"
        Me.Label45.TabIndex = 8
        '
        'txtfdx_sm_hubid
        '
        Me.txtfdx_sm_hubid.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.priteNex.My.MySettings.Default, "fdx_sm_hubid", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtfdx_sm_hubid.Location = New System.Drawing.Point(145, 114)
        Me.txtfdx_sm_hubid.Size = New System.Drawing.Size(170, 20)
        Me.txtfdx_sm_hubid.Text = Global.priteNex.My.MySettings.Default.fdx_sm_hubid
        Me.txtfdx_sm_hubid.Name = "txtfdx_sm_hubid"
        Me.txtfdx_sm_hubid.TabIndex = 9
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(10, 143)
        Me.Label46.Size = New System.Drawing.Size(130, 13)
        Me.Label46.Text = "FedEx test account"
        Me.Label46.Name = "Label46"
        Me.Label46.TabIndex = 10
        '
        'txtfdxAccountTest
        '
        Me.txtfdxAccountTest.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.priteNex.My.MySettings.Default, "fdxAccountTest", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtfdxAccountTest.Location = New System.Drawing.Point(145, 140)
        Me.txtfdxAccountTest.Size = New System.Drawing.Size(170, 20)
        Me.txtfdxAccountTest.Text = Global.priteNex.My.MySettings.Default.fdxAccountTest
        Me.txtfdxAccountTest.Name = "txtfdxAccountTest"
        Me.txtfdxAccountTest.TabIndex = 11
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(10, 169)
        Me.Label47.Size = New System.Drawing.Size(130, 13)
        Me.Label47.Text = "FedEx test meter"
        Me.Label47.Name = "Label47"
        Me.Label47.TabIndex = 12
        '
        'txtfdxMeterTest
        '
        Me.txtfdxMeterTest.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.priteNex.My.MySettings.Default, "fdxMeterTest", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtfdxMeterTest.Location = New System.Drawing.Point(145, 166)
        Me.txtfdxMeterTest.Size = New System.Drawing.Size(170, 20)
        Me.txtfdxMeterTest.Text = Global.priteNex.My.MySettings.Default.fdxMeterTest
        Me.txtfdxMeterTest.Name = "txtfdxMeterTest"
        Me.txtfdxMeterTest.TabIndex = 13
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(10, 195)
        Me.Label48.Size = New System.Drawing.Size(130, 13)
        Me.Label48.Text = "FedEx test key"
        Me.Label48.Name = "Label48"
        Me.Label48.TabIndex = 14
        '
        'txtfdxKeyTest
        '
        Me.txtfdxKeyTest.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.priteNex.My.MySettings.Default, "fdxKeyTest", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtfdxKeyTest.Location = New System.Drawing.Point(145, 192)
        Me.txtfdxKeyTest.Size = New System.Drawing.Size(170, 20)
        Me.txtfdxKeyTest.Text = Global.priteNex.My.MySettings.Default.fdxKeyTest
        Me.txtfdxKeyTest.Name = "txtfdxKeyTest"
        Me.txtfdxKeyTest.TabIndex = 15
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(10, 221)
        Me.Label49.Size = New System.Drawing.Size(130, 13)
        Me.Label49.Text = "FedEx test password"
        Me.Label49.Name = "Label49"
        Me.Label49.TabIndex = 16
        '
        'txtfdxPassTest
        '
        Me.txtfdxPassTest.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.priteNex.My.MySettings.Default, "fdxPassTest", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtfdxPassTest.Location = New System.Drawing.Point(145, 218)
        Me.txtfdxPassTest.Size = New System.Drawing.Size(170, 20)
        Me.txtfdxPassTest.Text = Global.priteNex.My.MySettings.Default.fdxPassTest
        Me.txtfdxPassTest.Name = "txtfdxPassTest"
        Me.txtfdxPassTest.TabIndex = 17
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(10, 247)
        Me.Label50.Size = New System.Drawing.Size(130, 13)
        Me.Label50.Text = "FedEx test SmartPost hub"
        Me.Label50.Name = "Label50"
        Me.Label50.TabIndex = 18
        '
        'txtfdxSmartPostIdTest
        '
        Me.txtfdxSmartPostIdTest.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.priteNex.My.MySettings.Default, "fdxSmartPostIdTest", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtfdxSmartPostIdTest.Location = New System.Drawing.Point(145, 244)
        Me.txtfdxSmartPostIdTest.Size = New System.Drawing.Size(170, 20)
        Me.txtfdxSmartPostIdTest.Text = Global.priteNex.My.MySettings.Default.fdxSmartPostIdTest
        Me.txtfdxSmartPostIdTest.Name = "txtfdxSmartPostIdTest"
        Me.txtfdxSmartPostIdTest.TabIndex = 19
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(330, 13)
        Me.Label51.Size = New System.Drawing.Size(110, 13)
        Me.Label51.Text = "UPS account"
        Me.Label51.Name = "Label51"
        Me.Label51.TabIndex = 20
        '
        'txtupsAccount
        '
        Me.txtupsAccount.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.priteNex.My.MySettings.Default, "upsAccount", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtupsAccount.Location = New System.Drawing.Point(445, 10)
        Me.txtupsAccount.Size = New System.Drawing.Size(170, 20)
        Me.txtupsAccount.Text = Global.priteNex.My.MySettings.Default.upsAccount
        Me.txtupsAccount.Name = "txtupsAccount"
        Me.txtupsAccount.TabIndex = 21
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Location = New System.Drawing.Point(330, 39)
        Me.Label52.Size = New System.Drawing.Size(110, 13)
        Me.Label52.Text = "UPS access key"
        Me.Label52.Name = "Label52"
        Me.Label52.TabIndex = 22
        '
        'txtupsKey
        '
        Me.txtupsKey.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.priteNex.My.MySettings.Default, "upsKey", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtupsKey.Location = New System.Drawing.Point(445, 36)
        Me.txtupsKey.Size = New System.Drawing.Size(170, 20)
        Me.txtupsKey.Text = Global.priteNex.My.MySettings.Default.upsKey
        Me.txtupsKey.Name = "txtupsKey"
        Me.txtupsKey.TabIndex = 23
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Location = New System.Drawing.Point(330, 65)
        Me.Label53.Size = New System.Drawing.Size(110, 13)
        Me.Label53.Text = "UPS password"
        Me.Label53.Name = "Label53"
        Me.Label53.TabIndex = 24
        '
        'txtupsPass
        '
        Me.txtupsPass.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.priteNex.My.MySettings.Default, "upsPass", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtupsPass.Location = New System.Drawing.Point(445, 62)
        Me.txtupsPass.Size = New System.Drawing.Size(170, 20)
        Me.txtupsPass.Text = Global.priteNex.My.MySettings.Default.upsPass
        Me.txtupsPass.Name = "txtupsPass"
        Me.txtupsPass.TabIndex = 25
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Location = New System.Drawing.Point(330, 91)
        Me.Label54.Size = New System.Drawing.Size(110, 13)
        Me.Label54.Text = "SmartPost account"
        Me.Label54.Name = "Label54"
        Me.Label54.TabIndex = 26
        '
        'txtsmartpostaccount
        '
        Me.txtsmartpostaccount.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.priteNex.My.MySettings.Default, "smartpostaccount", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtsmartpostaccount.Location = New System.Drawing.Point(445, 88)
        Me.txtsmartpostaccount.Size = New System.Drawing.Size(170, 20)
        Me.txtsmartpostaccount.Text = Global.priteNex.My.MySettings.Default.smartpostaccount
        Me.txtsmartpostaccount.Name = "txtsmartpostaccount"
        Me.txtsmartpostaccount.TabIndex = 27
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Location = New System.Drawing.Point(330, 117)
        Me.Label55.Size = New System.Drawing.Size(110, 13)
        Me.Label55.Text = "UPS DAP user"
        Me.Label55.Name = "Label55"
        Me.Label55.TabIndex = 28
        '
        'txtupsDapKey
        '
        Me.txtupsDapKey.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.priteNex.My.MySettings.Default, "upsDapKey", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtupsDapKey.Location = New System.Drawing.Point(445, 114)
        Me.txtupsDapKey.Size = New System.Drawing.Size(170, 20)
        Me.txtupsDapKey.Text = Global.priteNex.My.MySettings.Default.upsDapKey
        Me.txtupsDapKey.Name = "txtupsDapKey"
        Me.txtupsDapKey.TabIndex = 29
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Location = New System.Drawing.Point(330, 143)
        Me.Label56.Size = New System.Drawing.Size(110, 13)
        Me.Label56.Text = "UPS DAP password"
        Me.Label56.Name = "Label56"
        Me.Label56.TabIndex = 30
        '
        'txtupsDapPass
        '
        Me.txtupsDapPass.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.priteNex.My.MySettings.Default, "upsDapPass", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtupsDapPass.Location = New System.Drawing.Point(445, 140)
        Me.txtupsDapPass.Size = New System.Drawing.Size(170, 20)
        Me.txtupsDapPass.Text = Global.priteNex.My.MySettings.Default.upsDapPass
        Me.txtupsDapPass.Name = "txtupsDapPass"
        Me.txtupsDapPass.TabIndex = 31
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Location = New System.Drawing.Point(330, 169)
        Me.Label57.Size = New System.Drawing.Size(110, 13)
        Me.Label57.Text = "eHub email"
        Me.Label57.Name = "Label57"
        Me.Label57.TabIndex = 32
        '
        'txteHubEmail
        '
        Me.txteHubEmail.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.priteNex.My.MySettings.Default, "eHubEmail", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txteHubEmail.Location = New System.Drawing.Point(445, 166)
        Me.txteHubEmail.Size = New System.Drawing.Size(170, 20)
        Me.txteHubEmail.Text = Global.priteNex.My.MySettings.Default.eHubEmail
        Me.txteHubEmail.Name = "txteHubEmail"
        Me.txteHubEmail.TabIndex = 33
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Location = New System.Drawing.Point(330, 195)
        Me.Label58.Size = New System.Drawing.Size(110, 13)
        Me.Label58.Text = "eHub password"
        Me.Label58.Name = "Label58"
        Me.Label58.TabIndex = 34
        '
        'txteHubPassword
        '
        Me.txteHubPassword.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.priteNex.My.MySettings.Default, "eHubPassword", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txteHubPassword.Location = New System.Drawing.Point(445, 192)
        Me.txteHubPassword.Size = New System.Drawing.Size(170, 20)
        Me.txteHubPassword.Text = Global.priteNex.My.MySettings.Default.eHubPassword
        Me.txteHubPassword.Name = "txteHubPassword"
        Me.txteHubPassword.TabIndex = 35
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Location = New System.Drawing.Point(330, 221)
        Me.Label59.Size = New System.Drawing.Size(110, 13)
        Me.Label59.Text = "EasyPost key"
        Me.Label59.Name = "Label59"
        Me.Label59.TabIndex = 36
        '
        'txtezPostKey
        '
        Me.txtezPostKey.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.priteNex.My.MySettings.Default, "ezPostKey", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtezPostKey.Location = New System.Drawing.Point(445, 218)
        Me.txtezPostKey.Size = New System.Drawing.Size(170, 20)
        Me.txtezPostKey.Text = Global.priteNex.My.MySettings.Default.ezPostKey
        Me.txtezPostKey.Name = "txtezPostKey"
        Me.txtezPostKey.TabIndex = 37
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Location = New System.Drawing.Point(330, 247)
        Me.Label60.Size = New System.Drawing.Size(110, 13)
        Me.Label60.Text = "EasyPost test key"
        Me.Label60.Name = "Label60"
        Me.Label60.TabIndex = 38
        '
        'txtezPostKeyTest
        '
        Me.txtezPostKeyTest.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.priteNex.My.MySettings.Default, "ezPostKeyTest", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtezPostKeyTest.Location = New System.Drawing.Point(445, 244)
        Me.txtezPostKeyTest.Size = New System.Drawing.Size(170, 20)
        Me.txtezPostKeyTest.Text = Global.priteNex.My.MySettings.Default.ezPostKeyTest
        Me.txtezPostKeyTest.Name = "txtezPostKeyTest"
        Me.txtezPostKeyTest.TabIndex = 39
        '
        'chkuseSurePost
        '
        Me.chkuseSurePost.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Global.priteNex.My.MySettings.Default, "useSurePost", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.chkuseSurePost.AutoSize = True
        Me.chkuseSurePost.Location = New System.Drawing.Point(330, 270)
        Me.chkuseSurePost.Size = New System.Drawing.Size(200, 17)
        Me.chkuseSurePost.Text = "Use SurePost"
        Me.chkuseSurePost.UseVisualStyleBackColor = True
        Me.chkuseSurePost.Checked = Global.priteNex.My.MySettings.Default.useSurePost
        Me.chkuseSurePost.Name = "chkuseSurePost"
        Me.chkuseSurePost.TabIndex = 40
        '
        'cmdRegUps
        '
        Me.cmdRegUps.Location = New System.Drawing.Point(330, 296)
        Me.cmdRegUps.Size = New System.Drawing.Size(120, 25)
        Me.cmdRegUps.Text = "Register UPS"
        Me.cmdRegUps.UseVisualStyleBackColor = True
        Me.cmdRegUps.Name = "cmdRegUps"
        Me.cmdRegUps.TabIndex = 41
        '
        'cmdRegUpsDAP
        '
        Me.cmdRegUpsDAP.Location = New System.Drawing.Point(460, 296)
        Me.cmdRegUpsDAP.Size = New System.Drawing.Size(120, 25)
        Me.cmdRegUpsDAP.Text = "Register UPS DAP"
        Me.cmdRegUpsDAP.UseVisualStyleBackColor = True
        Me.cmdRegUpsDAP.Name = "cmdRegUpsDAP"
        Me.cmdRegUpsDAP.TabIndex = 42
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Location = New System.Drawing.Point(10, 13)
        Me.Label61.Size = New System.Drawing.Size(95, 13)
        Me.Label61.Text = "Scale port"
        Me.Label61.Name = "Label61"
        Me.Label61.TabIndex = 0
        '
        'txtscale_Port
        '
        Me.txtscale_Port.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.priteNex.My.MySettings.Default, "scale_Port", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtscale_Port.Location = New System.Drawing.Point(110, 10)
        Me.txtscale_Port.Size = New System.Drawing.Size(190, 20)
        Me.txtscale_Port.Text = Global.priteNex.My.MySettings.Default.scale_Port
        Me.txtscale_Port.Name = "txtscale_Port"
        Me.txtscale_Port.TabIndex = 1
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Location = New System.Drawing.Point(10, 39)
        Me.Label62.Size = New System.Drawing.Size(95, 13)
        Me.Label62.Text = "Baud rate"
        Me.Label62.Name = "Label62"
        Me.Label62.TabIndex = 2
        '
        'txtscale_BPS
        '
        Me.txtscale_BPS.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.priteNex.My.MySettings.Default, "scale_BPS", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtscale_BPS.Location = New System.Drawing.Point(110, 36)
        Me.txtscale_BPS.Size = New System.Drawing.Size(190, 20)
        Me.txtscale_BPS.Text = Global.priteNex.My.MySettings.Default.scale_BPS
        Me.txtscale_BPS.Name = "txtscale_BPS"
        Me.txtscale_BPS.TabIndex = 3
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Location = New System.Drawing.Point(10, 65)
        Me.Label63.Size = New System.Drawing.Size(95, 13)
        Me.Label63.Text = "Parity"
        Me.Label63.Name = "Label63"
        Me.Label63.TabIndex = 4
        '
        'txtscale_Parity
        '
        Me.txtscale_Parity.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.priteNex.My.MySettings.Default, "scale_Parity", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtscale_Parity.Location = New System.Drawing.Point(110, 62)
        Me.txtscale_Parity.Size = New System.Drawing.Size(190, 20)
        Me.txtscale_Parity.Text = Global.priteNex.My.MySettings.Default.scale_Parity
        Me.txtscale_Parity.Name = "txtscale_Parity"
        Me.txtscale_Parity.TabIndex = 5
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Location = New System.Drawing.Point(10, 91)
        Me.Label64.Size = New System.Drawing.Size(95, 13)
        Me.Label64.Text = "Data bits"
        Me.Label64.Name = "Label64"
        Me.Label64.TabIndex = 6
        '
        'txtscale_DB
        '
        Me.txtscale_DB.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.priteNex.My.MySettings.Default, "scale_DB", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtscale_DB.Location = New System.Drawing.Point(110, 88)
        Me.txtscale_DB.Size = New System.Drawing.Size(190, 20)
        Me.txtscale_DB.Text = Global.priteNex.My.MySettings.Default.scale_DB
        Me.txtscale_DB.Name = "txtscale_DB"
        Me.txtscale_DB.TabIndex = 7
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Location = New System.Drawing.Point(10, 117)
        Me.Label65.Size = New System.Drawing.Size(95, 13)
        Me.Label65.Text = "Stop bits"
        Me.Label65.Name = "Label65"
        Me.Label65.TabIndex = 8
        '
        'txtscale_SB
        '
        Me.txtscale_SB.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.priteNex.My.MySettings.Default, "scale_SB", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtscale_SB.Location = New System.Drawing.Point(110, 114)
        Me.txtscale_SB.Size = New System.Drawing.Size(190, 20)
        Me.txtscale_SB.Text = Global.priteNex.My.MySettings.Default.scale_SB
        Me.txtscale_SB.Name = "txtscale_SB"
        Me.txtscale_SB.TabIndex = 9
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Location = New System.Drawing.Point(10, 143)
        Me.Label66.Size = New System.Drawing.Size(95, 13)
        Me.Label66.Text = "Send CR"
        Me.Label66.Name = "Label66"
        Me.Label66.TabIndex = 10
        '
        'txtscale_CR
        '
        Me.txtscale_CR.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.priteNex.My.MySettings.Default, "scale_CR", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtscale_CR.Location = New System.Drawing.Point(110, 140)
        Me.txtscale_CR.Size = New System.Drawing.Size(190, 20)
        Me.txtscale_CR.Text = Global.priteNex.My.MySettings.Default.scale_CR
        Me.txtscale_CR.Name = "txtscale_CR"
        Me.txtscale_CR.TabIndex = 11
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Location = New System.Drawing.Point(10, 169)
        Me.Label67.Size = New System.Drawing.Size(95, 13)
        Me.Label67.Text = "Send LF"
        Me.Label67.Name = "Label67"
        Me.Label67.TabIndex = 12
        '
        'txtscale_LF
        '
        Me.txtscale_LF.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.priteNex.My.MySettings.Default, "scale_LF", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtscale_LF.Location = New System.Drawing.Point(110, 166)
        Me.txtscale_LF.Size = New System.Drawing.Size(190, 20)
        Me.txtscale_LF.Text = Global.priteNex.My.MySettings.Default.scale_LF
        Me.txtscale_LF.Name = "txtscale_LF"
        Me.txtscale_LF.TabIndex = 13
        '
        'chkuseCam
        '
        Me.chkuseCam.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Global.priteNex.My.MySettings.Default, "useCam", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.chkuseCam.AutoSize = True
        Me.chkuseCam.Location = New System.Drawing.Point(10, 192)
        Me.chkuseCam.Size = New System.Drawing.Size(200, 17)
        Me.chkuseCam.Text = "Scan with a camera"
        Me.chkuseCam.UseVisualStyleBackColor = True
        Me.chkuseCam.Checked = Global.priteNex.My.MySettings.Default.useCam
        Me.chkuseCam.Name = "chkuseCam"
        Me.chkuseCam.TabIndex = 14
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Location = New System.Drawing.Point(330, 13)
        Me.Label68.Size = New System.Drawing.Size(110, 13)
        Me.Label68.Text = "Label printer host"
        Me.Label68.Name = "Label68"
        Me.Label68.TabIndex = 15
        '
        'txtpathToPrinter
        '
        Me.txtpathToPrinter.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.priteNex.My.MySettings.Default, "pathToPrinter", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtpathToPrinter.Location = New System.Drawing.Point(445, 10)
        Me.txtpathToPrinter.Size = New System.Drawing.Size(190, 20)
        Me.txtpathToPrinter.Text = Global.priteNex.My.MySettings.Default.pathToPrinter
        Me.txtpathToPrinter.Name = "txtpathToPrinter"
        Me.txtpathToPrinter.TabIndex = 16
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Location = New System.Drawing.Point(330, 39)
        Me.Label69.Size = New System.Drawing.Size(110, 13)
        Me.Label69.Text = "Label printer name"
        Me.Label69.Name = "Label69"
        Me.Label69.TabIndex = 17
        '
        'txtprintername
        '
        Me.txtprintername.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.priteNex.My.MySettings.Default, "printername", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtprintername.Location = New System.Drawing.Point(445, 36)
        Me.txtprintername.Size = New System.Drawing.Size(190, 20)
        Me.txtprintername.Text = Global.priteNex.My.MySettings.Default.printername
        Me.txtprintername.Name = "txtprintername"
        Me.txtprintername.TabIndex = 18
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Location = New System.Drawing.Point(330, 65)
        Me.Label70.Size = New System.Drawing.Size(110, 13)
        Me.Label70.Text = "Report printer"
        Me.Label70.Name = "Label70"
        Me.Label70.TabIndex = 19
        '
        'txtreportPrinter
        '
        Me.txtreportPrinter.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.priteNex.My.MySettings.Default, "reportPrinter", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtreportPrinter.Location = New System.Drawing.Point(445, 62)
        Me.txtreportPrinter.Size = New System.Drawing.Size(190, 20)
        Me.txtreportPrinter.Text = Global.priteNex.My.MySettings.Default.reportPrinter
        Me.txtreportPrinter.Name = "txtreportPrinter"
        Me.txtreportPrinter.TabIndex = 20
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Location = New System.Drawing.Point(10, 13)
        Me.Label71.Size = New System.Drawing.Size(95, 13)
        Me.Label71.Text = "DSN"
        Me.Label71.Name = "Label71"
        Me.Label71.TabIndex = 0
        '
        'txtDSNName
        '
        Me.txtDSNName.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.priteNex.My.MySettings.Default, "dsn", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtDSNName.Location = New System.Drawing.Point(110, 10)
        Me.txtDSNName.Size = New System.Drawing.Size(190, 20)
        Me.txtDSNName.Text = Global.priteNex.My.MySettings.Default.dsn
        Me.txtDSNName.Name = "txtDSNName"
        Me.txtDSNName.TabIndex = 1
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Location = New System.Drawing.Point(10, 39)
        Me.Label72.Size = New System.Drawing.Size(95, 13)
        Me.Label72.Text = "User"
        Me.Label72.Name = "Label72"
        Me.Label72.TabIndex = 2
        '
        'txtUserName
        '
        Me.txtUserName.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.priteNex.My.MySettings.Default, "sql_uid", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtUserName.Location = New System.Drawing.Point(110, 36)
        Me.txtUserName.Size = New System.Drawing.Size(190, 20)
        Me.txtUserName.Text = Global.priteNex.My.MySettings.Default.sql_uid
        Me.txtUserName.Name = "txtUserName"
        Me.txtUserName.TabIndex = 3
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Location = New System.Drawing.Point(10, 65)
        Me.Label73.Size = New System.Drawing.Size(95, 13)
        Me.Label73.Text = "Password"
        Me.Label73.Name = "Label73"
        Me.Label73.TabIndex = 4
        '
        'txtPassword
        '
        Me.txtPassword.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.priteNex.My.MySettings.Default, "sql_pwd", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtPassword.Location = New System.Drawing.Point(110, 62)
        Me.txtPassword.Size = New System.Drawing.Size(190, 20)
        Me.txtPassword.Text = Global.priteNex.My.MySettings.Default.sql_pwd
        Me.txtPassword.Name = "txtPassword"
        Me.txtPassword.TabIndex = 5
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Location = New System.Drawing.Point(10, 91)
        Me.Label74.Size = New System.Drawing.Size(95, 13)
        Me.Label74.Text = "SQL server"
        Me.Label74.Name = "Label74"
        Me.Label74.TabIndex = 6
        '
        'txtServerName
        '
        Me.txtServerName.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.priteNex.My.MySettings.Default, "sqlserver", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtServerName.Location = New System.Drawing.Point(110, 88)
        Me.txtServerName.Size = New System.Drawing.Size(190, 20)
        Me.txtServerName.Text = Global.priteNex.My.MySettings.Default.sqlserver
        Me.txtServerName.Name = "txtServerName"
        Me.txtServerName.TabIndex = 7
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.Location = New System.Drawing.Point(10, 117)
        Me.Label75.Size = New System.Drawing.Size(95, 13)
        Me.Label75.Text = "Lookup query"
        Me.Label75.Name = "Label75"
        Me.Label75.TabIndex = 8
        '
        'txtsql_pull
        '
        Me.txtsql_pull.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.priteNex.My.MySettings.Default, "sql_pull", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtsql_pull.Multiline = True
        Me.txtsql_pull.Location = New System.Drawing.Point(110, 114)
        Me.txtsql_pull.Size = New System.Drawing.Size(500, 60)
        Me.txtsql_pull.Text = Global.priteNex.My.MySettings.Default.sql_pull
        Me.txtsql_pull.Name = "txtsql_pull"
        Me.txtsql_pull.TabIndex = 9
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Location = New System.Drawing.Point(10, 183)
        Me.Label76.Size = New System.Drawing.Size(95, 13)
        Me.Label76.Text = "Packing list query"
        Me.Label76.Name = "Label76"
        Me.Label76.TabIndex = 10
        '
        'txtsql_PL
        '
        Me.txtsql_PL.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.priteNex.My.MySettings.Default, "sql_PL", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtsql_PL.Multiline = True
        Me.txtsql_PL.Location = New System.Drawing.Point(110, 180)
        Me.txtsql_PL.Size = New System.Drawing.Size(500, 60)
        Me.txtsql_PL.Text = Global.priteNex.My.MySettings.Default.sql_PL
        Me.txtsql_PL.Name = "txtsql_PL"
        Me.txtsql_PL.TabIndex = 11
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Location = New System.Drawing.Point(10, 249)
        Me.Label77.Size = New System.Drawing.Size(95, 13)
        Me.Label77.Text = "Package id"
        Me.Label77.Name = "Label77"
        Me.Label77.TabIndex = 12
        '
        'txtPLid
        '
        Me.txtPLid.Location = New System.Drawing.Point(110, 246)
        Me.txtPLid.Size = New System.Drawing.Size(150, 20)
        Me.txtPLid.Name = "txtPLid"
        Me.txtPLid.TabIndex = 13
        '
        'cmdMapLookup
        '
        Me.cmdMapLookup.Location = New System.Drawing.Point(10, 276)
        Me.cmdMapLookup.Size = New System.Drawing.Size(140, 25)
        Me.cmdMapLookup.Text = "Map lookup columns"
        Me.cmdMapLookup.UseVisualStyleBackColor = True
        Me.cmdMapLookup.Name = "cmdMapLookup"
        Me.cmdMapLookup.TabIndex = 14
        '
        'cmdMapPL
        '
        Me.cmdMapPL.Location = New System.Drawing.Point(160, 276)
        Me.cmdMapPL.Size = New System.Drawing.Size(140, 25)
        Me.cmdMapPL.Text = "Map packing list"
        Me.cmdMapPL.UseVisualStyleBackColor = True
        Me.cmdMapPL.Name = "cmdMapPL"
        Me.cmdMapPL.TabIndex = 15
        '
        'cmdPrintPL
        '
        Me.cmdPrintPL.Location = New System.Drawing.Point(310, 276)
        Me.cmdPrintPL.Size = New System.Drawing.Size(140, 25)
        Me.cmdPrintPL.Text = "Print packing list"
        Me.cmdPrintPL.UseVisualStyleBackColor = True
        Me.cmdPrintPL.Name = "cmdPrintPL"
        Me.cmdPrintPL.TabIndex = 16
        '
        'cmdStores
        '
        Me.cmdStores.Location = New System.Drawing.Point(10, 10)
        Me.cmdStores.Size = New System.Drawing.Size(110, 25)
        Me.cmdStores.Text = "Stores"
        Me.cmdStores.UseVisualStyleBackColor = True
        Me.cmdStores.Name = "cmdStores"
        Me.cmdStores.TabIndex = 0
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1000, 680)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Name = "frmMain"
        Me.Text = "priteNex"
        CType(Me.dgvHistory, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tpStores.ResumeLayout(False)
        Me.tpStores.PerformLayout()
        Me.tpDatabase.ResumeLayout(False)
        Me.tpDatabase.PerformLayout()
        Me.tpDevices.ResumeLayout(False)
        Me.tpDevices.PerformLayout()
        Me.tpCarriers.ResumeLayout(False)
        Me.tpCarriers.PerformLayout()
        Me.tpAltSender.ResumeLayout(False)
        Me.tpAltSender.PerformLayout()
        Me.tpSender.ResumeLayout(False)
        Me.tpSender.PerformLayout()
        Me.tcSettings.ResumeLayout(False)
        Me.grpOptions.ResumeLayout(False)
        Me.grpOptions.PerformLayout()
        Me.grpPackage.ResumeLayout(False)
        Me.grpPackage.PerformLayout()
        Me.grpTo.ResumeLayout(False)
        Me.grpTo.PerformLayout()
        Me.tpSettings.ResumeLayout(False)
        Me.tpSettings.PerformLayout()
        Me.tpAccount.ResumeLayout(False)
        Me.tpAccount.PerformLayout()
        Me.tpHistory.ResumeLayout(False)
        Me.tpHistory.PerformLayout()
        Me.tpShip.ResumeLayout(False)
        Me.tpShip.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents tsTest As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsHelp As System.Windows.Forms.ToolStripButton
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents tsStatus As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents tpShip As System.Windows.Forms.TabPage
    Friend WithEvents tpHistory As System.Windows.Forms.TabPage
    Friend WithEvents tpAccount As System.Windows.Forms.TabPage
    Friend WithEvents tpSettings As System.Windows.Forms.TabPage
    Friend WithEvents grpTo As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtCompany As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtAttn As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtAdd1 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtAdd2 As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtAdd3 As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtCity As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtState As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtZip As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtCountry As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txtPhone As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txtEmail As System.Windows.Forms.TextBox
    Friend WithEvents cmdAddressBook As System.Windows.Forms.Button
    Friend WithEvents cmdSaveRecipient As System.Windows.Forms.Button
    Friend WithEvents cmdScan As System.Windows.Forms.Button
    Friend WithEvents grpPackage As System.Windows.Forms.GroupBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents txtLbs As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents txtOzs As System.Windows.Forms.TextBox
    Friend WithEvents cmdWeigh As System.Windows.Forms.Button
    Friend WithEvents cboPackageType As System.Windows.Forms.ComboBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents txtLength As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents txtWidth As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents txtHeight As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents txtPackageID As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents txtmAmount As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents dteShipped As System.Windows.Forms.DateTimePicker
    Friend WithEvents cmdAddPackage As System.Windows.Forms.Button
    Friend WithEvents lstPackages As System.Windows.Forms.ListView
    Friend WithEvents colPkgWeight As System.Windows.Forms.ColumnHeader
    Friend WithEvents colPkgSize As System.Windows.Forms.ColumnHeader
    Friend WithEvents colPkgID As System.Windows.Forms.ColumnHeader
    Friend WithEvents grpOptions As System.Windows.Forms.GroupBox
    Friend WithEvents chkAlternate As System.Windows.Forms.CheckBox
    Friend WithEvents chkIrreg As System.Windows.Forms.CheckBox
    Friend WithEvents chkUpsRes As System.Windows.Forms.CheckBox
    Friend WithEvents chkUpsAddHandle As System.Windows.Forms.CheckBox
    Friend WithEvents chkUpsSatDel As System.Windows.Forms.CheckBox
    Friend WithEvents chkUpsSatPickup As System.Windows.Forms.CheckBox
    Friend WithEvents chkUpsAdultsig As System.Windows.Forms.CheckBox
    Friend WithEvents chksigcon As System.Windows.Forms.CheckBox
    Friend WithEvents chkCertifiedMail As System.Windows.Forms.CheckBox
    Friend WithEvents cmdRates As System.Windows.Forms.Button
    Friend WithEvents lstRates As System.Windows.Forms.ListView
    Friend WithEvents colCarrier As System.Windows.Forms.ColumnHeader
    Friend WithEvents colService As System.Windows.Forms.ColumnHeader
    Friend WithEvents colPrice As System.Windows.Forms.ColumnHeader
    Friend WithEvents cmdShip As System.Windows.Forms.Button
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents txtTracking As System.Windows.Forms.TextBox
    Friend WithEvents cmdVoid As System.Windows.Forms.Button
    Friend WithEvents cmdReprint As System.Windows.Forms.Button
    Friend WithEvents cmdImport As System.Windows.Forms.Button
    Friend WithEvents cmdHistory As System.Windows.Forms.Button
    Friend WithEvents dgvHistory As System.Windows.Forms.DataGridView
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents txtFundAmount As System.Windows.Forms.TextBox
    Friend WithEvents cmdFund As System.Windows.Forms.Button
    Friend WithEvents lblBalance As System.Windows.Forms.Label
    Friend WithEvents tcSettings As System.Windows.Forms.TabControl
    Friend WithEvents tpSender As System.Windows.Forms.TabPage
    Friend WithEvents tpAltSender As System.Windows.Forms.TabPage
    Friend WithEvents tpCarriers As System.Windows.Forms.TabPage
    Friend WithEvents tpDevices As System.Windows.Forms.TabPage
    Friend WithEvents tpDatabase As System.Windows.Forms.TabPage
    Friend WithEvents tpStores As System.Windows.Forms.TabPage
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents txtCComp As System.Windows.Forms.TextBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents txtCAttn As System.Windows.Forms.TextBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents txtCAdd1 As System.Windows.Forms.TextBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents txtCAdd2 As System.Windows.Forms.TextBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents txtCCity As System.Windows.Forms.TextBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents txtCState As System.Windows.Forms.TextBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents txtCZip As System.Windows.Forms.TextBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents txtCPhone As System.Windows.Forms.TextBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents txtCEmail As System.Windows.Forms.TextBox
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents txtCCountry As System.Windows.Forms.TextBox
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents txtalt_company As System.Windows.Forms.TextBox
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents txtalt_attn As System.Windows.Forms.TextBox
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents txtalt_address1 As System.Windows.Forms.TextBox
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents txtalt_address2 As System.Windows.Forms.TextBox
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents txtalt_city As System.Windows.Forms.TextBox
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents txtalt_state As System.Windows.Forms.TextBox
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents txtalt_zip As System.Windows.Forms.TextBox
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents txtAltCountry As System.Windows.Forms.TextBox
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents txtfdxAccount As System.Windows.Forms.TextBox
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents txtfdxMeter As System.Windows.Forms.TextBox
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents txtfdxKey As System.Windows.Forms.TextBox
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents txtfdxPass As System.Windows.Forms.TextBox
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents txtfdx_sm_hubid As System.Windows.Forms.TextBox
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents txtfdxAccountTest As System.Windows.Forms.TextBox
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents txtfdxMeterTest As System.Windows.Forms.TextBox
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents txtfdxKeyTest As System.Windows.Forms.TextBox
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents txtfdxPassTest As System.Windows.Forms.TextBox
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents txtfdxSmartPostIdTest As System.Windows.Forms.TextBox
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents txtupsAccount As System.Windows.Forms.TextBox
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents txtupsKey As System.Windows.Forms.TextBox
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents txtupsPass As System.Windows.Forms.TextBox
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents txtsmartpostaccount As System.Windows.Forms.TextBox
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents txtupsDapKey As System.Windows.Forms.TextBox
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents txtupsDapPass As System.Windows.Forms.TextBox
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents txteHubEmail As System.Windows.Forms.TextBox
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents txteHubPassword As System.Windows.Forms.TextBox
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents txtezPostKey As System.Windows.Forms.TextBox
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents txtezPostKeyTest As System.Windows.Forms.TextBox
    Friend WithEvents chkuseSurePost As System.Windows.Forms.CheckBox
    Friend WithEvents cmdRegUps As System.Windows.Forms.Button
    Friend WithEvents cmdRegUpsDAP As System.Windows.Forms.Button
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents txtscale_Port As System.Windows.Forms.TextBox
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents txtscale_BPS As System.Windows.Forms.TextBox
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents txtscale_Parity As System.Windows.Forms.TextBox
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents txtscale_DB As System.Windows.Forms.TextBox
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents txtscale_SB As System.Windows.Forms.TextBox
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents txtscale_CR As System.Windows.Forms.TextBox
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents txtscale_LF As System.Windows.Forms.TextBox
    Friend WithEvents chkuseCam As System.Windows.Forms.CheckBox
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents txtpathToPrinter As System.Windows.Forms.TextBox
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents txtprintername As System.Windows.Forms.TextBox
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents txtreportPrinter As System.Windows.Forms.TextBox
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents txtDSNName As System.Windows.Forms.TextBox
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents txtUserName As System.Windows.Forms.TextBox
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents txtPassword As System.Windows.Forms.TextBox
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents txtServerName As System.Windows.Forms.TextBox
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents txtsql_pull As System.Windows.Forms.TextBox
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents txtsql_PL As System.Windows.Forms.TextBox
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents txtPLid As System.Windows.Forms.TextBox
    Friend WithEvents cmdMapLookup As System.Windows.Forms.Button
    Friend WithEvents cmdMapPL As System.Windows.Forms.Button
    Friend WithEvents cmdPrintPL As System.Windows.Forms.Button
    Friend WithEvents cmdStores As System.Windows.Forms.Button
End Class
