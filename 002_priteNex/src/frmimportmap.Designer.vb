<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmimportmap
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
        Me.Label20 = New System.Windows.Forms.Label()
        Me.cboAdd3 = New System.Windows.Forms.ComboBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.cboDeliverConf = New System.Windows.Forms.ComboBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.cboPhone = New System.Windows.Forms.ComboBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.cboProv = New System.Windows.Forms.ComboBox()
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
        Me.txtClientUSA = New System.Windows.Forms.TextBox()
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
        Me.SuspendLayout()
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(16, 65)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(51, 13)
        Me.Label20.TabIndex = 249
        Me.Label20.Text = "Company"
        '
        'cboAdd3
        '
        Me.cboAdd3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboAdd3.FormattingEnabled = True
        Me.cboAdd3.Location = New System.Drawing.Point(120, 143)
        Me.cboAdd3.Name = "cboAdd3"
        Me.cboAdd3.Size = New System.Drawing.Size(192, 21)
        Me.cboAdd3.TabIndex = 248
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(15, 149)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(54, 13)
        Me.Label19.TabIndex = 247
        Me.Label19.Text = "Address 3"
        '
        'cboDeliverConf
        '
        Me.cboDeliverConf.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboDeliverConf.Location = New System.Drawing.Point(433, 330)
        Me.cboDeliverConf.Name = "cboDeliverConf"
        Me.cboDeliverConf.Size = New System.Drawing.Size(192, 21)
        Me.cboDeliverConf.TabIndex = 245
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(329, 330)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(88, 21)
        Me.Label18.TabIndex = 246
        Me.Label18.Text = "Delivery Conf"
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(15, 269)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(100, 21)
        Me.Label17.TabIndex = 244
        Me.Label17.Text = "Phone"
        '
        'cboPhone
        '
        Me.cboPhone.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPhone.Location = New System.Drawing.Point(120, 269)
        Me.cboPhone.Name = "cboPhone"
        Me.cboPhone.Size = New System.Drawing.Size(192, 21)
        Me.cboPhone.TabIndex = 243
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(633, 351)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 242
        Me.Button1.Text = "Save"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'cboProv
        '
        Me.cboProv.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboProv.Location = New System.Drawing.Point(433, 99)
        Me.cboProv.Name = "cboProv"
        Me.cboProv.Size = New System.Drawing.Size(192, 21)
        Me.cboProv.TabIndex = 241
        '
        'cboHeight
        '
        Me.cboHeight.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboHeight.Location = New System.Drawing.Point(433, 288)
        Me.cboHeight.Name = "cboHeight"
        Me.cboHeight.Size = New System.Drawing.Size(192, 21)
        Me.cboHeight.TabIndex = 213
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(329, 288)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(88, 21)
        Me.Label16.TabIndex = 240
        Me.Label16.Text = "Height"
        '
        'cboWidth
        '
        Me.cboWidth.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboWidth.Location = New System.Drawing.Point(433, 267)
        Me.cboWidth.Name = "cboWidth"
        Me.cboWidth.Size = New System.Drawing.Size(192, 21)
        Me.cboWidth.TabIndex = 212
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(329, 267)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(88, 21)
        Me.Label15.TabIndex = 239
        Me.Label15.Text = "Width"
        '
        'cboLength
        '
        Me.cboLength.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboLength.Location = New System.Drawing.Point(433, 246)
        Me.cboLength.Name = "cboLength"
        Me.cboLength.Size = New System.Drawing.Size(192, 21)
        Me.cboLength.TabIndex = 211
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(329, 246)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(88, 21)
        Me.Label14.TabIndex = 238
        Me.Label14.Text = "Length"
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(329, 57)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(100, 21)
        Me.Label7.TabIndex = 237
        Me.Label7.Text = "Reference 5"
        '
        'cboRef5
        '
        Me.cboRef5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboRef5.Location = New System.Drawing.Point(433, 57)
        Me.cboRef5.Name = "cboRef5"
        Me.cboRef5.Size = New System.Drawing.Size(192, 21)
        Me.cboRef5.TabIndex = 235
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(329, 32)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(80, 23)
        Me.Label8.TabIndex = 236
        Me.Label8.Text = "Reference 4"
        '
        'cboRef4
        '
        Me.cboRef4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboRef4.Location = New System.Drawing.Point(433, 32)
        Me.cboRef4.Name = "cboRef4"
        Me.cboRef4.Size = New System.Drawing.Size(192, 21)
        Me.cboRef4.TabIndex = 233
        '
        'cboRef3
        '
        Me.cboRef3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboRef3.FormattingEnabled = True
        Me.cboRef3.Location = New System.Drawing.Point(120, 332)
        Me.cboRef3.Name = "cboRef3"
        Me.cboRef3.Size = New System.Drawing.Size(192, 21)
        Me.cboRef3.TabIndex = 232
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(16, 336)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(66, 13)
        Me.Label9.TabIndex = 234
        Me.Label9.Text = "Reference 3"
        '
        'cboRef2
        '
        Me.cboRef2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboRef2.FormattingEnabled = True
        Me.cboRef2.Location = New System.Drawing.Point(120, 311)
        Me.cboRef2.Name = "cboRef2"
        Me.cboRef2.Size = New System.Drawing.Size(192, 21)
        Me.cboRef2.TabIndex = 230
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(16, 313)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(66, 13)
        Me.Label12.TabIndex = 231
        Me.Label12.Text = "Reference 2"
        '
        'cboRef1
        '
        Me.cboRef1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboRef1.FormattingEnabled = True
        Me.cboRef1.Location = New System.Drawing.Point(120, 290)
        Me.cboRef1.Name = "cboRef1"
        Me.cboRef1.Size = New System.Drawing.Size(192, 21)
        Me.cboRef1.TabIndex = 229
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(16, 290)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(66, 13)
        Me.Label13.TabIndex = 228
        Me.Label13.Text = "Reference 1"
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(12, 28)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(105, 32)
        Me.Label6.TabIndex = 227
        Me.Label6.Text = "Customer Code (PackageID)"
        '
        'cboClassOfMail
        '
        Me.cboClassOfMail.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboClassOfMail.Location = New System.Drawing.Point(433, 309)
        Me.cboClassOfMail.Name = "cboClassOfMail"
        Me.cboClassOfMail.Size = New System.Drawing.Size(192, 21)
        Me.cboClassOfMail.TabIndex = 214
        '
        'Label51
        '
        Me.Label51.Location = New System.Drawing.Point(329, 309)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(88, 21)
        Me.Label51.TabIndex = 226
        Me.Label51.Text = "Class Of Mail"
        '
        'lblEmailAddress
        '
        Me.lblEmailAddress.Location = New System.Drawing.Point(16, 248)
        Me.lblEmailAddress.Name = "lblEmailAddress"
        Me.lblEmailAddress.Size = New System.Drawing.Size(100, 21)
        Me.lblEmailAddress.TabIndex = 225
        Me.lblEmailAddress.Text = "Email Address"
        '
        'txtClientUSA
        '
        Me.txtClientUSA.Location = New System.Drawing.Point(433, 351)
        Me.txtClientUSA.Name = "txtClientUSA"
        Me.txtClientUSA.Size = New System.Drawing.Size(192, 20)
        Me.txtClientUSA.TabIndex = 208
        Me.txtClientUSA.Text = My.MySettings.Default.import_delcontruefalse
        '
        'cboOunces
        '
        Me.cboOunces.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboOunces.Location = New System.Drawing.Point(433, 225)
        Me.cboOunces.Name = "cboOunces"
        Me.cboOunces.Size = New System.Drawing.Size(192, 21)
        Me.cboOunces.TabIndex = 210
        '
        'cboPounds
        '
        Me.cboPounds.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPounds.Location = New System.Drawing.Point(433, 204)
        Me.cboPounds.Name = "cboPounds"
        Me.cboPounds.Size = New System.Drawing.Size(192, 21)
        Me.cboPounds.TabIndex = 209
        '
        'cboEmailAddress
        '
        Me.cboEmailAddress.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboEmailAddress.Location = New System.Drawing.Point(120, 248)
        Me.cboEmailAddress.Name = "cboEmailAddress"
        Me.cboEmailAddress.Size = New System.Drawing.Size(192, 21)
        Me.cboEmailAddress.TabIndex = 200
        '
        'cboCountryOrig
        '
        Me.cboCountryOrig.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCountryOrig.Location = New System.Drawing.Point(433, 183)
        Me.cboCountryOrig.Name = "cboCountryOrig"
        Me.cboCountryOrig.Size = New System.Drawing.Size(192, 21)
        Me.cboCountryOrig.TabIndex = 207
        '
        'cboVal
        '
        Me.cboVal.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboVal.Location = New System.Drawing.Point(433, 162)
        Me.cboVal.Name = "cboVal"
        Me.cboVal.Size = New System.Drawing.Size(192, 21)
        Me.cboVal.TabIndex = 206
        '
        'cboQty
        '
        Me.cboQty.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboQty.Location = New System.Drawing.Point(433, 141)
        Me.cboQty.Name = "cboQty"
        Me.cboQty.Size = New System.Drawing.Size(192, 21)
        Me.cboQty.TabIndex = 204
        '
        'cboDesc
        '
        Me.cboDesc.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboDesc.Location = New System.Drawing.Point(433, 120)
        Me.cboDesc.Name = "cboDesc"
        Me.cboDesc.Size = New System.Drawing.Size(192, 21)
        Me.cboDesc.TabIndex = 203
        '
        'Label37
        '
        Me.Label37.Location = New System.Drawing.Point(329, 225)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(88, 21)
        Me.Label37.TabIndex = 224
        Me.Label37.Text = "Ounces"
        '
        'Label36
        '
        Me.Label36.Location = New System.Drawing.Point(329, 207)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(88, 21)
        Me.Label36.TabIndex = 223
        Me.Label36.Text = "Pounds"
        '
        'Label35
        '
        Me.Label35.Location = New System.Drawing.Point(329, 351)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(88, 21)
        Me.Label35.TabIndex = 222
        Me.Label35.Text = "Del Con True Value"
        '
        'Label34
        '
        Me.Label34.Location = New System.Drawing.Point(329, 185)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(96, 21)
        Me.Label34.TabIndex = 221
        Me.Label34.Text = "Country Of Origin"
        '
        'Label33
        '
        Me.Label33.Location = New System.Drawing.Point(329, 167)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(88, 21)
        Me.Label33.TabIndex = 220
        Me.Label33.Text = "Value"
        '
        'Label32
        '
        Me.Label32.Location = New System.Drawing.Point(329, 149)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(88, 21)
        Me.Label32.TabIndex = 219
        Me.Label32.Text = "Quantity"
        '
        'Label31
        '
        Me.Label31.Location = New System.Drawing.Point(329, 125)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(88, 21)
        Me.Label31.TabIndex = 218
        Me.Label31.Text = "Description"
        '
        'Label30
        '
        Me.Label30.Location = New System.Drawing.Point(329, 102)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(80, 21)
        Me.Label30.TabIndex = 217
        Me.Label30.Text = "Providence"
        '
        'Label29
        '
        Me.Label29.Location = New System.Drawing.Point(329, 79)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(80, 21)
        Me.Label29.TabIndex = 216
        Me.Label29.Text = "Country"
        '
        'Label25
        '
        Me.Label25.Location = New System.Drawing.Point(16, 224)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(80, 21)
        Me.Label25.TabIndex = 215
        Me.Label25.Text = "Cost Center"
        '
        'cboCountry
        '
        Me.cboCountry.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCountry.Location = New System.Drawing.Point(433, 78)
        Me.cboCountry.Name = "cboCountry"
        Me.cboCountry.Size = New System.Drawing.Size(192, 21)
        Me.cboCountry.TabIndex = 201
        '
        'cboCost
        '
        Me.cboCost.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCost.Location = New System.Drawing.Point(120, 227)
        Me.cboCost.Name = "cboCost"
        Me.cboCost.Size = New System.Drawing.Size(192, 21)
        Me.cboCost.TabIndex = 199
        '
        'cboAttention
        '
        Me.cboAttention.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboAttention.FormattingEnabled = True
        Me.cboAttention.Location = New System.Drawing.Point(120, 80)
        Me.cboAttention.Name = "cboAttention"
        Me.cboAttention.Size = New System.Drawing.Size(192, 21)
        Me.cboAttention.TabIndex = 189
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(16, 85)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(49, 13)
        Me.Label10.TabIndex = 205
        Me.Label10.Text = "Attention"
        '
        'cboCompany
        '
        Me.cboCompany.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCompany.FormattingEnabled = True
        Me.cboCompany.Location = New System.Drawing.Point(120, 59)
        Me.cboCompany.Name = "cboCompany"
        Me.cboCompany.Size = New System.Drawing.Size(192, 21)
        Me.cboCompany.TabIndex = 188
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(16, 38)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(51, 13)
        Me.Label11.TabIndex = 202
        Me.Label11.Text = "Company"
        '
        'cboPackageid
        '
        Me.cboPackageid.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPackageid.FormattingEnabled = True
        Me.cboPackageid.Location = New System.Drawing.Point(120, 30)
        Me.cboPackageid.Name = "cboPackageid"
        Me.cboPackageid.Size = New System.Drawing.Size(192, 21)
        Me.cboPackageid.TabIndex = 186
        '
        'cboZip
        '
        Me.cboZip.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboZip.FormattingEnabled = True
        Me.cboZip.Location = New System.Drawing.Point(120, 206)
        Me.cboZip.Name = "cboZip"
        Me.cboZip.Size = New System.Drawing.Size(192, 21)
        Me.cboZip.TabIndex = 197
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(16, 205)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(22, 13)
        Me.Label5.TabIndex = 198
        Me.Label5.Text = "Zip"
        '
        'cboState
        '
        Me.cboState.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboState.FormattingEnabled = True
        Me.cboState.Location = New System.Drawing.Point(120, 185)
        Me.cboState.Name = "cboState"
        Me.cboState.Size = New System.Drawing.Size(192, 21)
        Me.cboState.TabIndex = 195
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(16, 188)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(32, 13)
        Me.Label4.TabIndex = 196
        Me.Label4.Text = "State"
        '
        'cboCity
        '
        Me.cboCity.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCity.FormattingEnabled = True
        Me.cboCity.Location = New System.Drawing.Point(120, 164)
        Me.cboCity.Name = "cboCity"
        Me.cboCity.Size = New System.Drawing.Size(192, 21)
        Me.cboCity.TabIndex = 194
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(16, 170)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(24, 13)
        Me.Label3.TabIndex = 192
        Me.Label3.Text = "City"
        '
        'cboAdd2
        '
        Me.cboAdd2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboAdd2.FormattingEnabled = True
        Me.cboAdd2.Location = New System.Drawing.Point(120, 122)
        Me.cboAdd2.Name = "cboAdd2"
        Me.cboAdd2.Size = New System.Drawing.Size(192, 21)
        Me.cboAdd2.TabIndex = 193
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(16, 128)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(54, 13)
        Me.Label2.TabIndex = 190
        Me.Label2.Text = "Address 2"
        '
        'cboAdd1
        '
        Me.cboAdd1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboAdd1.FormattingEnabled = True
        Me.cboAdd1.Location = New System.Drawing.Point(120, 101)
        Me.cboAdd1.Name = "cboAdd1"
        Me.cboAdd1.Size = New System.Drawing.Size(192, 21)
        Me.cboAdd1.TabIndex = 191
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(16, 107)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(54, 13)
        Me.Label1.TabIndex = 187
        Me.Label1.Text = "Address 1"
        '
        'frmimportmap
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(720, 403)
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
        Me.Name = "frmimportmap"
        Me.Text = "Import File Mapping"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label20 As Label
    Friend WithEvents cboAdd3 As ComboBox
    Friend WithEvents Label19 As Label
    Friend WithEvents cboDeliverConf As ComboBox
    Friend WithEvents Label18 As Label
    Friend WithEvents Label17 As Label
    Friend WithEvents cboPhone As ComboBox
    Friend WithEvents Button1 As Button
    Friend WithEvents cboProv As ComboBox
    Friend WithEvents cboHeight As ComboBox
    Friend WithEvents Label16 As Label
    Friend WithEvents cboWidth As ComboBox
    Friend WithEvents Label15 As Label
    Friend WithEvents cboLength As ComboBox
    Friend WithEvents Label14 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents cboRef5 As ComboBox
    Friend WithEvents Label8 As Label
    Friend WithEvents cboRef4 As ComboBox
    Friend WithEvents cboRef3 As ComboBox
    Friend WithEvents Label9 As Label
    Friend WithEvents cboRef2 As ComboBox
    Friend WithEvents Label12 As Label
    Friend WithEvents cboRef1 As ComboBox
    Friend WithEvents Label13 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents cboClassOfMail As ComboBox
    Friend WithEvents Label51 As Label
    Friend WithEvents lblEmailAddress As Label
    Friend WithEvents txtClientUSA As TextBox
    Friend WithEvents cboOunces As ComboBox
    Friend WithEvents cboPounds As ComboBox
    Friend WithEvents cboEmailAddress As ComboBox
    Friend WithEvents cboCountryOrig As ComboBox
    Friend WithEvents cboVal As ComboBox
    Friend WithEvents cboQty As ComboBox
    Friend WithEvents cboDesc As ComboBox
    Friend WithEvents Label37 As Label
    Friend WithEvents Label36 As Label
    Friend WithEvents Label35 As Label
    Friend WithEvents Label34 As Label
    Friend WithEvents Label33 As Label
    Friend WithEvents Label32 As Label
    Friend WithEvents Label31 As Label
    Friend WithEvents Label30 As Label
    Friend WithEvents Label29 As Label
    Friend WithEvents Label25 As Label
    Friend WithEvents cboCountry As ComboBox
    Friend WithEvents cboCost As ComboBox
    Friend WithEvents cboAttention As ComboBox
    Friend WithEvents Label10 As Label
    Friend WithEvents cboCompany As ComboBox
    Friend WithEvents Label11 As Label
    Friend WithEvents cboPackageid As ComboBox
    Friend WithEvents cboZip As ComboBox
    Friend WithEvents Label5 As Label
    Friend WithEvents cboState As ComboBox
    Friend WithEvents Label4 As Label
    Friend WithEvents cboCity As ComboBox
    Friend WithEvents Label3 As Label
    Friend WithEvents cboAdd2 As ComboBox
    Friend WithEvents Label2 As Label
    Friend WithEvents cboAdd1 As ComboBox
    Friend WithEvents Label1 As Label
End Class
