<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMap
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
        Me.cboHeight = New System.Windows.Forms.ComboBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.cboWidth = New System.Windows.Forms.ComboBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.cboLength = New System.Windows.Forms.ComboBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.cboRef5 = New System.Windows.Forms.ComboBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.cboRef4 = New System.Windows.Forms.ComboBox()
        Me.cboRef3 = New System.Windows.Forms.ComboBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.cboRef2 = New System.Windows.Forms.ComboBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.cboRef1 = New System.Windows.Forms.ComboBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.cboClassOfMail = New System.Windows.Forms.ComboBox()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.lblEmailAddress = New System.Windows.Forms.Label()
        Me.cboOunces = New System.Windows.Forms.ComboBox()
        Me.cboPounds = New System.Windows.Forms.ComboBox()
        Me.cboEmailAddress = New System.Windows.Forms.ComboBox()
        Me.cboCountryOrig = New System.Windows.Forms.ComboBox()
        Me.cboVal = New System.Windows.Forms.ComboBox()
        Me.cboQty = New System.Windows.Forms.ComboBox()
        Me.cboDesc = New System.Windows.Forms.ComboBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.cboCountry = New System.Windows.Forms.ComboBox()
        Me.cboCost = New System.Windows.Forms.ComboBox()
        Me.cboAttention = New System.Windows.Forms.ComboBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.cboCompany = New System.Windows.Forms.ComboBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.cboPackageid = New System.Windows.Forms.ComboBox()
        Me.cboZip = New System.Windows.Forms.ComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.cboState = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.cboCity = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.cboAdd2 = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.cboAdd1 = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cboProv = New System.Windows.Forms.ComboBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.cboPhone = New System.Windows.Forms.ComboBox()
        Me.cboDeliverConf = New System.Windows.Forms.ComboBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.cboAdd3 = New System.Windows.Forms.ComboBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.txtClientUSA = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'cboHeight
        '
        Me.cboHeight.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboHeight.Location = New System.Drawing.Point(433, 270)
        Me.cboHeight.Name = "cboHeight"
        Me.cboHeight.Size = New System.Drawing.Size(192, 21)
        Me.cboHeight.TabIndex = 141
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(329, 270)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(88, 21)
        Me.Label16.TabIndex = 176
        Me.Label16.Text = "Height"
        '
        'cboWidth
        '
        Me.cboWidth.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboWidth.Location = New System.Drawing.Point(433, 249)
        Me.cboWidth.Name = "cboWidth"
        Me.cboWidth.Size = New System.Drawing.Size(192, 21)
        Me.cboWidth.TabIndex = 140
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(329, 249)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(88, 21)
        Me.Label15.TabIndex = 175
        Me.Label15.Text = "Width"
        '
        'cboLength
        '
        Me.cboLength.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboLength.Location = New System.Drawing.Point(433, 228)
        Me.cboLength.Name = "cboLength"
        Me.cboLength.Size = New System.Drawing.Size(192, 21)
        Me.cboLength.TabIndex = 139
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(329, 228)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(88, 21)
        Me.Label14.TabIndex = 174
        Me.Label14.Text = "Length"
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(329, 39)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(100, 21)
        Me.Label7.TabIndex = 173
        Me.Label7.Text = "Reference 5"
        '
        'cboRef5
        '
        Me.cboRef5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboRef5.Location = New System.Drawing.Point(433, 39)
        Me.cboRef5.Name = "cboRef5"
        Me.cboRef5.Size = New System.Drawing.Size(192, 21)
        Me.cboRef5.TabIndex = 171
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(329, 14)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(80, 23)
        Me.Label8.TabIndex = 172
        Me.Label8.Text = "Reference 4"
        '
        'cboRef4
        '
        Me.cboRef4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboRef4.Location = New System.Drawing.Point(433, 14)
        Me.cboRef4.Name = "cboRef4"
        Me.cboRef4.Size = New System.Drawing.Size(192, 21)
        Me.cboRef4.TabIndex = 169
        '
        'cboRef3
        '
        Me.cboRef3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboRef3.FormattingEnabled = True
        Me.cboRef3.Location = New System.Drawing.Point(120, 314)
        Me.cboRef3.Name = "cboRef3"
        Me.cboRef3.Size = New System.Drawing.Size(192, 21)
        Me.cboRef3.TabIndex = 168
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(16, 318)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(66, 13)
        Me.Label9.TabIndex = 170
        Me.Label9.Text = "Reference 3"
        '
        'cboRef2
        '
        Me.cboRef2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboRef2.FormattingEnabled = True
        Me.cboRef2.Location = New System.Drawing.Point(120, 293)
        Me.cboRef2.Name = "cboRef2"
        Me.cboRef2.Size = New System.Drawing.Size(192, 21)
        Me.cboRef2.TabIndex = 166
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(16, 295)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(66, 13)
        Me.Label12.TabIndex = 167
        Me.Label12.Text = "Reference 2"
        '
        'cboRef1
        '
        Me.cboRef1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboRef1.FormattingEnabled = True
        Me.cboRef1.Location = New System.Drawing.Point(120, 272)
        Me.cboRef1.Name = "cboRef1"
        Me.cboRef1.Size = New System.Drawing.Size(192, 21)
        Me.cboRef1.TabIndex = 165
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(16, 272)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(66, 13)
        Me.Label13.TabIndex = 164
        Me.Label13.Text = "Reference 1"
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(12, 10)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(105, 32)
        Me.Label6.TabIndex = 163
        Me.Label6.Text = "Customer Code (PackageID)"
        '
        'cboClassOfMail
        '
        Me.cboClassOfMail.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboClassOfMail.Location = New System.Drawing.Point(433, 291)
        Me.cboClassOfMail.Name = "cboClassOfMail"
        Me.cboClassOfMail.Size = New System.Drawing.Size(192, 21)
        Me.cboClassOfMail.TabIndex = 142
        '
        'Label51
        '
        Me.Label51.Location = New System.Drawing.Point(329, 291)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(88, 21)
        Me.Label51.TabIndex = 161
        Me.Label51.Text = "Class Of Mail"
        '
        'lblEmailAddress
        '
        Me.lblEmailAddress.Location = New System.Drawing.Point(16, 230)
        Me.lblEmailAddress.Name = "lblEmailAddress"
        Me.lblEmailAddress.Size = New System.Drawing.Size(100, 21)
        Me.lblEmailAddress.TabIndex = 158
        Me.lblEmailAddress.Text = "Email Address"
        '
        'cboOunces
        '
        Me.cboOunces.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboOunces.Location = New System.Drawing.Point(433, 207)
        Me.cboOunces.Name = "cboOunces"
        Me.cboOunces.Size = New System.Drawing.Size(192, 21)
        Me.cboOunces.TabIndex = 138
        '
        'cboPounds
        '
        Me.cboPounds.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPounds.Location = New System.Drawing.Point(433, 186)
        Me.cboPounds.Name = "cboPounds"
        Me.cboPounds.Size = New System.Drawing.Size(192, 21)
        Me.cboPounds.TabIndex = 137
        '
        'cboEmailAddress
        '
        Me.cboEmailAddress.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboEmailAddress.Location = New System.Drawing.Point(120, 230)
        Me.cboEmailAddress.Name = "cboEmailAddress"
        Me.cboEmailAddress.Size = New System.Drawing.Size(192, 21)
        Me.cboEmailAddress.TabIndex = 128
        '
        'cboCountryOrig
        '
        Me.cboCountryOrig.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCountryOrig.Location = New System.Drawing.Point(433, 165)
        Me.cboCountryOrig.Name = "cboCountryOrig"
        Me.cboCountryOrig.Size = New System.Drawing.Size(192, 21)
        Me.cboCountryOrig.TabIndex = 135
        '
        'cboVal
        '
        Me.cboVal.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboVal.Location = New System.Drawing.Point(433, 144)
        Me.cboVal.Name = "cboVal"
        Me.cboVal.Size = New System.Drawing.Size(192, 21)
        Me.cboVal.TabIndex = 134
        '
        'cboQty
        '
        Me.cboQty.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboQty.Location = New System.Drawing.Point(433, 123)
        Me.cboQty.Name = "cboQty"
        Me.cboQty.Size = New System.Drawing.Size(192, 21)
        Me.cboQty.TabIndex = 132
        '
        'cboDesc
        '
        Me.cboDesc.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboDesc.Location = New System.Drawing.Point(433, 102)
        Me.cboDesc.Name = "cboDesc"
        Me.cboDesc.Size = New System.Drawing.Size(192, 21)
        Me.cboDesc.TabIndex = 131
        '
        'Label37
        '
        Me.Label37.Location = New System.Drawing.Point(329, 207)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(88, 21)
        Me.Label37.TabIndex = 157
        Me.Label37.Text = "Ounces"
        '
        'Label36
        '
        Me.Label36.Location = New System.Drawing.Point(329, 189)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(88, 21)
        Me.Label36.TabIndex = 156
        Me.Label36.Text = "Pounds"
        '
        'Label35
        '
        Me.Label35.Location = New System.Drawing.Point(329, 333)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(88, 21)
        Me.Label35.TabIndex = 155
        Me.Label35.Text = "Del Con True Value"
        '
        'Label34
        '
        Me.Label34.Location = New System.Drawing.Point(329, 167)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(96, 21)
        Me.Label34.TabIndex = 154
        Me.Label34.Text = "Country Of Origin"
        '
        'Label33
        '
        Me.Label33.Location = New System.Drawing.Point(329, 149)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(88, 21)
        Me.Label33.TabIndex = 153
        Me.Label33.Text = "Value"
        '
        'Label32
        '
        Me.Label32.Location = New System.Drawing.Point(329, 131)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(88, 21)
        Me.Label32.TabIndex = 152
        Me.Label32.Text = "Quantity"
        '
        'Label31
        '
        Me.Label31.Location = New System.Drawing.Point(329, 107)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(88, 21)
        Me.Label31.TabIndex = 151
        Me.Label31.Text = "Description"
        '
        'Label30
        '
        Me.Label30.Location = New System.Drawing.Point(329, 84)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(80, 21)
        Me.Label30.TabIndex = 150
        Me.Label30.Text = "Providence"
        '
        'Label29
        '
        Me.Label29.Location = New System.Drawing.Point(329, 61)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(80, 21)
        Me.Label29.TabIndex = 149
        Me.Label29.Text = "Country"
        '
        'Label25
        '
        Me.Label25.Location = New System.Drawing.Point(16, 206)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(80, 21)
        Me.Label25.TabIndex = 148
        Me.Label25.Text = "Cost Center"
        '
        'cboCountry
        '
        Me.cboCountry.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCountry.Location = New System.Drawing.Point(433, 60)
        Me.cboCountry.Name = "cboCountry"
        Me.cboCountry.Size = New System.Drawing.Size(192, 21)
        Me.cboCountry.TabIndex = 129
        '
        'cboCost
        '
        Me.cboCost.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCost.Location = New System.Drawing.Point(120, 209)
        Me.cboCost.Name = "cboCost"
        Me.cboCost.Size = New System.Drawing.Size(192, 21)
        Me.cboCost.TabIndex = 127
        '
        'cboAttention
        '
        Me.cboAttention.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboAttention.FormattingEnabled = True
        Me.cboAttention.Location = New System.Drawing.Point(120, 62)
        Me.cboAttention.Name = "cboAttention"
        Me.cboAttention.Size = New System.Drawing.Size(192, 21)
        Me.cboAttention.TabIndex = 117
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(16, 67)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(49, 13)
        Me.Label10.TabIndex = 133
        Me.Label10.Text = "Attention"
        '
        'cboCompany
        '
        Me.cboCompany.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCompany.FormattingEnabled = True
        Me.cboCompany.Location = New System.Drawing.Point(120, 41)
        Me.cboCompany.Name = "cboCompany"
        Me.cboCompany.Size = New System.Drawing.Size(192, 21)
        Me.cboCompany.TabIndex = 116
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(16, 20)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(51, 13)
        Me.Label11.TabIndex = 130
        Me.Label11.Text = "Company"
        '
        'cboPackageid
        '
        Me.cboPackageid.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPackageid.FormattingEnabled = True
        Me.cboPackageid.Location = New System.Drawing.Point(120, 12)
        Me.cboPackageid.Name = "cboPackageid"
        Me.cboPackageid.Size = New System.Drawing.Size(192, 21)
        Me.cboPackageid.TabIndex = 114
        '
        'cboZip
        '
        Me.cboZip.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboZip.FormattingEnabled = True
        Me.cboZip.Location = New System.Drawing.Point(120, 188)
        Me.cboZip.Name = "cboZip"
        Me.cboZip.Size = New System.Drawing.Size(192, 21)
        Me.cboZip.TabIndex = 125
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(16, 187)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(22, 13)
        Me.Label5.TabIndex = 126
        Me.Label5.Text = "Zip"
        '
        'cboState
        '
        Me.cboState.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboState.FormattingEnabled = True
        Me.cboState.Location = New System.Drawing.Point(120, 167)
        Me.cboState.Name = "cboState"
        Me.cboState.Size = New System.Drawing.Size(192, 21)
        Me.cboState.TabIndex = 123
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(16, 170)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(32, 13)
        Me.Label4.TabIndex = 124
        Me.Label4.Text = "State"
        '
        'cboCity
        '
        Me.cboCity.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCity.FormattingEnabled = True
        Me.cboCity.Location = New System.Drawing.Point(120, 146)
        Me.cboCity.Name = "cboCity"
        Me.cboCity.Size = New System.Drawing.Size(192, 21)
        Me.cboCity.TabIndex = 122
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(16, 152)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(24, 13)
        Me.Label3.TabIndex = 120
        Me.Label3.Text = "City"
        '
        'cboAdd2
        '
        Me.cboAdd2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboAdd2.FormattingEnabled = True
        Me.cboAdd2.Location = New System.Drawing.Point(120, 104)
        Me.cboAdd2.Name = "cboAdd2"
        Me.cboAdd2.Size = New System.Drawing.Size(192, 21)
        Me.cboAdd2.TabIndex = 121
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(16, 110)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(54, 13)
        Me.Label2.TabIndex = 118
        Me.Label2.Text = "Address 2"
        '
        'cboAdd1
        '
        Me.cboAdd1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboAdd1.FormattingEnabled = True
        Me.cboAdd1.Location = New System.Drawing.Point(120, 83)
        Me.cboAdd1.Name = "cboAdd1"
        Me.cboAdd1.Size = New System.Drawing.Size(192, 21)
        Me.cboAdd1.TabIndex = 119
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(16, 89)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(54, 13)
        Me.Label1.TabIndex = 115
        Me.Label1.Text = "Address 1"
        '
        'cboProv
        '
        Me.cboProv.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboProv.Location = New System.Drawing.Point(433, 81)
        Me.cboProv.Name = "cboProv"
        Me.cboProv.Size = New System.Drawing.Size(192, 21)
        Me.cboProv.TabIndex = 177
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(633, 361)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 178
        Me.Button1.Text = "Save"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(15, 251)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(100, 21)
        Me.Label17.TabIndex = 180
        Me.Label17.Text = "Phone"
        '
        'cboPhone
        '
        Me.cboPhone.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPhone.Location = New System.Drawing.Point(120, 251)
        Me.cboPhone.Name = "cboPhone"
        Me.cboPhone.Size = New System.Drawing.Size(192, 21)
        Me.cboPhone.TabIndex = 179
        '
        'cboDeliverConf
        '
        Me.cboDeliverConf.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboDeliverConf.Location = New System.Drawing.Point(433, 312)
        Me.cboDeliverConf.Name = "cboDeliverConf"
        Me.cboDeliverConf.Size = New System.Drawing.Size(192, 21)
        Me.cboDeliverConf.TabIndex = 181
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(329, 312)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(88, 21)
        Me.Label18.TabIndex = 182
        Me.Label18.Text = "Delivery Conf"
        '
        'cboAdd3
        '
        Me.cboAdd3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboAdd3.FormattingEnabled = True
        Me.cboAdd3.Location = New System.Drawing.Point(120, 125)
        Me.cboAdd3.Name = "cboAdd3"
        Me.cboAdd3.Size = New System.Drawing.Size(192, 21)
        Me.cboAdd3.TabIndex = 184
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(15, 131)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(54, 13)
        Me.Label19.TabIndex = 183
        Me.Label19.Text = "Address 3"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(16, 47)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(51, 13)
        Me.Label20.TabIndex = 185
        Me.Label20.Text = "Company"
        '
        'txtClientUSA
        '
        Me.txtClientUSA.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "map_delconftrue", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtClientUSA.Location = New System.Drawing.Point(433, 333)
        Me.txtClientUSA.Name = "txtClientUSA"
        Me.txtClientUSA.Size = New System.Drawing.Size(192, 20)
        Me.txtClientUSA.TabIndex = 136
        Me.txtClientUSA.Text = My.MySettings.Default.map_delconftrue
        '
        'frmMap
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(720, 394)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.cboAdd3)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.cboDeliverConf)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.cboPhone)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.cboProv)
        Me.Controls.Add(Me.cboHeight)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.cboWidth)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.cboLength)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.cboRef5)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.cboRef4)
        Me.Controls.Add(Me.cboRef3)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.cboRef2)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.cboRef1)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.cboClassOfMail)
        Me.Controls.Add(Me.Label51)
        Me.Controls.Add(Me.lblEmailAddress)
        Me.Controls.Add(Me.txtClientUSA)
        Me.Controls.Add(Me.cboOunces)
        Me.Controls.Add(Me.cboPounds)
        Me.Controls.Add(Me.cboEmailAddress)
        Me.Controls.Add(Me.cboCountryOrig)
        Me.Controls.Add(Me.cboVal)
        Me.Controls.Add(Me.cboQty)
        Me.Controls.Add(Me.cboDesc)
        Me.Controls.Add(Me.Label37)
        Me.Controls.Add(Me.Label36)
        Me.Controls.Add(Me.Label35)
        Me.Controls.Add(Me.Label34)
        Me.Controls.Add(Me.Label33)
        Me.Controls.Add(Me.Label32)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.cboCountry)
        Me.Controls.Add(Me.cboCost)
        Me.Controls.Add(Me.cboAttention)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.cboCompany)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.cboPackageid)
        Me.Controls.Add(Me.cboZip)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.cboState)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.cboCity)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.cboAdd2)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.cboAdd1)
        Me.Controls.Add(Me.Label1)
        Me.Name = "frmMap"
        Me.Text = "frmMap"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cboHeight As System.Windows.Forms.ComboBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents cboWidth As System.Windows.Forms.ComboBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents cboLength As System.Windows.Forms.ComboBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents cboRef5 As System.Windows.Forms.ComboBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents cboRef4 As System.Windows.Forms.ComboBox
    Friend WithEvents cboRef3 As System.Windows.Forms.ComboBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents cboRef2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents cboRef1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents cboClassOfMail As System.Windows.Forms.ComboBox
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents lblEmailAddress As System.Windows.Forms.Label
    Friend WithEvents txtClientUSA As System.Windows.Forms.TextBox
    Friend WithEvents cboOunces As System.Windows.Forms.ComboBox
    Friend WithEvents cboPounds As System.Windows.Forms.ComboBox
    Friend WithEvents cboEmailAddress As System.Windows.Forms.ComboBox
    Friend WithEvents cboCountryOrig As System.Windows.Forms.ComboBox
    Friend WithEvents cboVal As System.Windows.Forms.ComboBox
    Friend WithEvents cboQty As System.Windows.Forms.ComboBox
    Friend WithEvents cboDesc As System.Windows.Forms.ComboBox
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents cboCountry As System.Windows.Forms.ComboBox
    Friend WithEvents cboCost As System.Windows.Forms.ComboBox
    Friend WithEvents cboAttention As System.Windows.Forms.ComboBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents cboCompany As System.Windows.Forms.ComboBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents cboPackageid As System.Windows.Forms.ComboBox
    Friend WithEvents cboZip As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents cboState As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents cboCity As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cboAdd2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cboAdd1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cboProv As System.Windows.Forms.ComboBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents cboPhone As System.Windows.Forms.ComboBox
    Friend WithEvents cboDeliverConf As System.Windows.Forms.ComboBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents cboAdd3 As System.Windows.Forms.ComboBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
End Class
