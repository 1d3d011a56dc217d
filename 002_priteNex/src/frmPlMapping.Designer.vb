<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPlMapping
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
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.cndSave = New System.Windows.Forms.Button()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.cboplsku8 = New System.Windows.Forms.ComboBox()
        Me.cboplsku7 = New System.Windows.Forms.ComboBox()
        Me.cboplsku6 = New System.Windows.Forms.ComboBox()
        Me.cbopc_count = New System.Windows.Forms.ComboBox()
        Me.cboplsku5 = New System.Windows.Forms.ComboBox()
        Me.cboplsku4 = New System.Windows.Forms.ComboBox()
        Me.cboplsku3 = New System.Windows.Forms.ComboBox()
        Me.cboplsku2 = New System.Windows.Forms.ComboBox()
        Me.cboplsku1 = New System.Windows.Forms.ComboBox()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.cboPLDesc = New System.Windows.Forms.ComboBox()
        Me.cboPLSku = New System.Windows.Forms.ComboBox()
        Me.cboPlQty = New System.Windows.Forms.ComboBox()
        Me.cboplsku15 = New System.Windows.Forms.ComboBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.cboplsku14 = New System.Windows.Forms.ComboBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.cboplsku13 = New System.Windows.Forms.ComboBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.cboplsku12 = New System.Windows.Forms.ComboBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.cboplsku11 = New System.Windows.Forms.ComboBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.cboplsku10 = New System.Windows.Forms.ComboBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.cboplsku9 = New System.Windows.Forms.ComboBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(25, 86)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(60, 13)
        Me.Label24.TabIndex = 198
        Me.Label24.Text = "Description"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(25, 61)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(29, 13)
        Me.Label23.TabIndex = 196
        Me.Label23.Text = "SKU"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(25, 34)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(23, 13)
        Me.Label22.TabIndex = 194
        Me.Label22.Text = "Qty"
        '
        'cndSave
        '
        Me.cndSave.Location = New System.Drawing.Point(447, 569)
        Me.cndSave.Name = "cndSave"
        Me.cndSave.Size = New System.Drawing.Size(75, 23)
        Me.cndSave.TabIndex = 200
        Me.cndSave.Text = "Save"
        Me.cndSave.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Location = New System.Drawing.Point(13, 13)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(167, 17)
        Me.RadioButton1.TabIndex = 201
        Me.RadioButton1.Text = "Your Items are in multiple rows"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(25, 156)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(38, 13)
        Me.Label1.TabIndex = 203
        Me.Label1.Text = "SKU 1"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(25, 183)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(38, 13)
        Me.Label2.TabIndex = 205
        Me.Label2.Text = "SKU 2"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(25, 210)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(38, 13)
        Me.Label3.TabIndex = 207
        Me.Label3.Text = "SKU 3"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(25, 237)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(38, 13)
        Me.Label4.TabIndex = 209
        Me.Label4.Text = "SKU 4"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(25, 264)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(38, 13)
        Me.Label5.TabIndex = 211
        Me.Label5.Text = "SKU 5"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(25, 560)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(65, 13)
        Me.Label6.TabIndex = 213
        Me.Label6.Text = "Piece Count"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(25, 291)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(38, 13)
        Me.Label7.TabIndex = 215
        Me.Label7.Text = "SKU 6"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(25, 318)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(38, 13)
        Me.Label8.TabIndex = 217
        Me.Label8.Text = "SKU 7"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(25, 345)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(38, 13)
        Me.Label9.TabIndex = 219
        Me.Label9.Text = "SKU 8"
        '
        'cboplsku8
        '
        Me.cboplsku8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboplsku8.Location = New System.Drawing.Point(127, 339)
        Me.cboplsku8.Name = "cboplsku8"
        Me.cboplsku8.Size = New System.Drawing.Size(192, 21)
        Me.cboplsku8.TabIndex = 220
        '
        'cboplsku7
        '
        Me.cboplsku7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboplsku7.Location = New System.Drawing.Point(127, 312)
        Me.cboplsku7.Name = "cboplsku7"
        Me.cboplsku7.Size = New System.Drawing.Size(192, 21)
        Me.cboplsku7.TabIndex = 218
        '
        'cboplsku6
        '
        Me.cboplsku6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboplsku6.Location = New System.Drawing.Point(127, 285)
        Me.cboplsku6.Name = "cboplsku6"
        Me.cboplsku6.Size = New System.Drawing.Size(192, 21)
        Me.cboplsku6.TabIndex = 216
        '
        'cbopc_count
        '
        Me.cbopc_count.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbopc_count.Location = New System.Drawing.Point(127, 554)
        Me.cbopc_count.Name = "cbopc_count"
        Me.cbopc_count.Size = New System.Drawing.Size(192, 21)
        Me.cbopc_count.TabIndex = 214
        '
        'cboplsku5
        '
        Me.cboplsku5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboplsku5.Location = New System.Drawing.Point(127, 258)
        Me.cboplsku5.Name = "cboplsku5"
        Me.cboplsku5.Size = New System.Drawing.Size(192, 21)
        Me.cboplsku5.TabIndex = 212
        '
        'cboplsku4
        '
        Me.cboplsku4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboplsku4.Location = New System.Drawing.Point(127, 231)
        Me.cboplsku4.Name = "cboplsku4"
        Me.cboplsku4.Size = New System.Drawing.Size(192, 21)
        Me.cboplsku4.TabIndex = 210
        '
        'cboplsku3
        '
        Me.cboplsku3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboplsku3.Location = New System.Drawing.Point(127, 204)
        Me.cboplsku3.Name = "cboplsku3"
        Me.cboplsku3.Size = New System.Drawing.Size(192, 21)
        Me.cboplsku3.TabIndex = 208
        '
        'cboplsku2
        '
        Me.cboplsku2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboplsku2.Location = New System.Drawing.Point(127, 177)
        Me.cboplsku2.Name = "cboplsku2"
        Me.cboplsku2.Size = New System.Drawing.Size(192, 21)
        Me.cboplsku2.TabIndex = 206
        '
        'cboplsku1
        '
        Me.cboplsku1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboplsku1.Location = New System.Drawing.Point(127, 150)
        Me.cboplsku1.Name = "cboplsku1"
        Me.cboplsku1.Size = New System.Drawing.Size(192, 21)
        Me.cboplsku1.TabIndex = 204
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Checked = Global.priteNex.My.MySettings.Default.pl_onerow
        Me.RadioButton2.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Global.priteNex.My.MySettings.Default, "pl_onerow", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.RadioButton2.Location = New System.Drawing.Point(13, 115)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(169, 17)
        Me.RadioButton2.TabIndex = 202
        Me.RadioButton2.TabStop = True
        Me.RadioButton2.Text = "Your Items are in multiple fields"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'cboPLDesc
        '
        Me.cboPLDesc.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPLDesc.Location = New System.Drawing.Point(127, 76)
        Me.cboPLDesc.Name = "cboPLDesc"
        Me.cboPLDesc.Size = New System.Drawing.Size(192, 21)
        Me.cboPLDesc.TabIndex = 199
        '
        'cboPLSku
        '
        Me.cboPLSku.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPLSku.Location = New System.Drawing.Point(127, 55)
        Me.cboPLSku.Name = "cboPLSku"
        Me.cboPLSku.Size = New System.Drawing.Size(192, 21)
        Me.cboPLSku.TabIndex = 197
        '
        'cboPlQty
        '
        Me.cboPlQty.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPlQty.Location = New System.Drawing.Point(127, 34)
        Me.cboPlQty.Name = "cboPlQty"
        Me.cboPlQty.Size = New System.Drawing.Size(192, 21)
        Me.cboPlQty.TabIndex = 195
        '
        'cboplsku15
        '
        Me.cboplsku15.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboplsku15.Location = New System.Drawing.Point(127, 526)
        Me.cboplsku15.Name = "cboplsku15"
        Me.cboplsku15.Size = New System.Drawing.Size(192, 21)
        Me.cboplsku15.TabIndex = 234
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(25, 532)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(44, 13)
        Me.Label10.TabIndex = 233
        Me.Label10.Text = "SKU 15"
        '
        'cboplsku14
        '
        Me.cboplsku14.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboplsku14.Location = New System.Drawing.Point(127, 499)
        Me.cboplsku14.Name = "cboplsku14"
        Me.cboplsku14.Size = New System.Drawing.Size(192, 21)
        Me.cboplsku14.TabIndex = 232
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(25, 505)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(44, 13)
        Me.Label11.TabIndex = 231
        Me.Label11.Text = "SKU 14"
        '
        'cboplsku13
        '
        Me.cboplsku13.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboplsku13.Location = New System.Drawing.Point(127, 472)
        Me.cboplsku13.Name = "cboplsku13"
        Me.cboplsku13.Size = New System.Drawing.Size(192, 21)
        Me.cboplsku13.TabIndex = 230
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(25, 478)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(44, 13)
        Me.Label12.TabIndex = 229
        Me.Label12.Text = "SKU 13"
        '
        'cboplsku12
        '
        Me.cboplsku12.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboplsku12.Location = New System.Drawing.Point(127, 445)
        Me.cboplsku12.Name = "cboplsku12"
        Me.cboplsku12.Size = New System.Drawing.Size(192, 21)
        Me.cboplsku12.TabIndex = 228
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(25, 451)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(44, 13)
        Me.Label13.TabIndex = 227
        Me.Label13.Text = "SKU 12"
        '
        'cboplsku11
        '
        Me.cboplsku11.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboplsku11.Location = New System.Drawing.Point(127, 418)
        Me.cboplsku11.Name = "cboplsku11"
        Me.cboplsku11.Size = New System.Drawing.Size(192, 21)
        Me.cboplsku11.TabIndex = 226
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(25, 424)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(44, 13)
        Me.Label14.TabIndex = 225
        Me.Label14.Text = "SKU 11"
        '
        'cboplsku10
        '
        Me.cboplsku10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboplsku10.Location = New System.Drawing.Point(127, 391)
        Me.cboplsku10.Name = "cboplsku10"
        Me.cboplsku10.Size = New System.Drawing.Size(192, 21)
        Me.cboplsku10.TabIndex = 224
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(25, 397)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(44, 13)
        Me.Label15.TabIndex = 223
        Me.Label15.Text = "SKU 10"
        '
        'cboplsku9
        '
        Me.cboplsku9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboplsku9.Location = New System.Drawing.Point(127, 364)
        Me.cboplsku9.Name = "cboplsku9"
        Me.cboplsku9.Size = New System.Drawing.Size(192, 21)
        Me.cboplsku9.TabIndex = 222
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(25, 370)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(38, 13)
        Me.Label16.TabIndex = 221
        Me.Label16.Text = "SKU 9"
        '
        'frmPlMapping
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(534, 615)
        Me.Controls.Add(Me.cboplsku15)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.cboplsku14)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.cboplsku13)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.cboplsku12)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.cboplsku11)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.cboplsku10)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.cboplsku9)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.cboplsku8)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.cboplsku7)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.cboplsku6)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.cbopc_count)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.cboplsku5)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.cboplsku4)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.cboplsku3)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.cboplsku2)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.cboplsku1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.RadioButton2)
        Me.Controls.Add(Me.RadioButton1)
        Me.Controls.Add(Me.cndSave)
        Me.Controls.Add(Me.cboPLDesc)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.cboPLSku)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.cboPlQty)
        Me.Controls.Add(Me.Label22)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmPlMapping"
        Me.ShowIcon = False
        Me.Text = "Packing List Fields"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cboPLDesc As System.Windows.Forms.ComboBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents cboPLSku As System.Windows.Forms.ComboBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents cboPlQty As System.Windows.Forms.ComboBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents cndSave As System.Windows.Forms.Button
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents cboplsku1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cboplsku2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cboplsku3 As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cboplsku4 As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents cboplsku5 As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents cbopc_count As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents cboplsku6 As System.Windows.Forms.ComboBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents cboplsku7 As System.Windows.Forms.ComboBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents cboplsku8 As System.Windows.Forms.ComboBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents cboplsku15 As System.Windows.Forms.ComboBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents cboplsku14 As System.Windows.Forms.ComboBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents cboplsku13 As System.Windows.Forms.ComboBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents cboplsku12 As System.Windows.Forms.ComboBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents cboplsku11 As System.Windows.Forms.ComboBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents cboplsku10 As System.Windows.Forms.ComboBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents cboplsku9 As System.Windows.Forms.ComboBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
End Class
