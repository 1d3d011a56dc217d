<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmecommerce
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
        Me.lstStores = New System.Windows.Forms.ListView()
        Me.colType = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.colName = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.colLastcall = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.cmdAdd = New System.Windows.Forms.Button()
        Me.cmdEdit = New System.Windows.Forms.Button()
        Me.cmdDownload = New System.Windows.Forms.Button()
        Me.pnlEdit = New System.Windows.Forms.Panel()
        Me.lstOrders = New System.Windows.Forms.ListView()
        Me.colStore = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.colOrder = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.colDate = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.colAttn = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.colCompany = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.colCity = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.colState = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.colStatus = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.cmdUseOrder = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtFindOrder = New System.Windows.Forms.TextBox()
        Me.cmdFindOrder = New System.Windows.Forms.Button()
        Me.cmdExport = New System.Windows.Forms.Button()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.SuspendLayout()
        '
        'lstStores
        '
        Me.lstStores.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.colType, Me.colName, Me.colLastcall})
        Me.lstStores.FullRowSelect = True
        Me.lstStores.HideSelection = False
        Me.lstStores.Location = New System.Drawing.Point(12, 12)
        Me.lstStores.MultiSelect = False
        Me.lstStores.Name = "lstStores"
        Me.lstStores.Size = New System.Drawing.Size(410, 200)
        Me.lstStores.TabIndex = 0
        Me.lstStores.UseCompatibleStateImageBehavior = False
        Me.lstStores.View = System.Windows.Forms.View.Details
        '
        'colType
        '
        Me.colType.Text = "Type"
        Me.colType.Width = 90
        '
        'colName
        '
        Me.colName.Text = "Store"
        Me.colName.Width = 150
        '
        'colLastcall
        '
        Me.colLastcall.Text = "Last download"
        Me.colLastcall.Width = 150
        '
        'cmdAdd
        '
        Me.cmdAdd.Location = New System.Drawing.Point(12, 218)
        Me.cmdAdd.Name = "cmdAdd"
        Me.cmdAdd.Size = New System.Drawing.Size(75, 25)
        Me.cmdAdd.TabIndex = 1
        Me.cmdAdd.Text = "Add"
        Me.cmdAdd.UseVisualStyleBackColor = True
        '
        'cmdEdit
        '
        Me.cmdEdit.Location = New System.Drawing.Point(93, 218)
        Me.cmdEdit.Name = "cmdEdit"
        Me.cmdEdit.Size = New System.Drawing.Size(75, 25)
        Me.cmdEdit.TabIndex = 2
        Me.cmdEdit.Text = "Edit"
        Me.cmdEdit.UseVisualStyleBackColor = True
        '
        'cmdDownload
        '
        Me.cmdDownload.Location = New System.Drawing.Point(302, 218)
        Me.cmdDownload.Name = "cmdDownload"
        Me.cmdDownload.Size = New System.Drawing.Size(120, 25)
        Me.cmdDownload.TabIndex = 3
        Me.cmdDownload.Text = "Download orders"
        Me.cmdDownload.UseVisualStyleBackColor = True
        '
        'pnlEdit
        '
        Me.pnlEdit.AutoScroll = True
        Me.pnlEdit.Location = New System.Drawing.Point(432, 12)
        Me.pnlEdit.Name = "pnlEdit"
        Me.pnlEdit.Size = New System.Drawing.Size(540, 231)
        Me.pnlEdit.TabIndex = 4
        '
        'lstOrders
        '
        Me.lstOrders.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.colStore, Me.colOrder, Me.colDate, Me.colAttn, Me.colCompany, Me.colCity, Me.colState, Me.colStatus})
        Me.lstOrders.FullRowSelect = True
        Me.lstOrders.HideSelection = False
        Me.lstOrders.Location = New System.Drawing.Point(12, 256)
        Me.lstOrders.Name = "lstOrders"
        Me.lstOrders.Size = New System.Drawing.Size(960, 300)
        Me.lstOrders.TabIndex = 5
        Me.lstOrders.UseCompatibleStateImageBehavior = False
        Me.lstOrders.View = System.Windows.Forms.View.Details
        '
        'colStore
        '
        Me.colStore.Text = "Store"
        Me.colStore.Width = 100
        '
        'colOrder
        '
        Me.colOrder.Text = "Order"
        Me.colOrder.Width = 140
        '
        'colDate
        '
        Me.colDate.Text = "Date"
        Me.colDate.Width = 140
        '
        'colAttn
        '
        Me.colAttn.Text = "Name"
        Me.colAttn.Width = 140
        '
        'colCompany
        '
        Me.colCompany.Text = "Company"
        Me.colCompany.Width = 140
        '
        'colCity
        '
        Me.colCity.Text = "City"
        Me.colCity.Width = 110
        '
        'colState
        '
        Me.colState.Text = "State"
        Me.colState.Width = 50
        '
        'colStatus
        '
        Me.colStatus.Text = "Status"
        Me.colStatus.Width = 110
        '
        'cmdUseOrder
        '
        Me.cmdUseOrder.Location = New System.Drawing.Point(12, 564)
        Me.cmdUseOrder.Name = "cmdUseOrder"
        Me.cmdUseOrder.Size = New System.Drawing.Size(90, 25)
        Me.cmdUseOrder.TabIndex = 6
        Me.cmdUseOrder.Text = "Use order"
        Me.cmdUseOrder.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(130, 570)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(47, 13)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "Order ID"
        '
        'txtFindOrder
        '
        Me.txtFindOrder.Location = New System.Drawing.Point(183, 567)
        Me.txtFindOrder.Name = "txtFindOrder"
        Me.txtFindOrder.Size = New System.Drawing.Size(160, 20)
        Me.txtFindOrder.TabIndex = 8
        '
        'cmdFindOrder
        '
        Me.cmdFindOrder.Location = New System.Drawing.Point(349, 564)
        Me.cmdFindOrder.Name = "cmdFindOrder"
        Me.cmdFindOrder.Size = New System.Drawing.Size(90, 25)
        Me.cmdFindOrder.TabIndex = 9
        Me.cmdFindOrder.Text = "Find order"
        Me.cmdFindOrder.UseVisualStyleBackColor = True
        '
        'cmdExport
        '
        Me.cmdExport.Location = New System.Drawing.Point(882, 564)
        Me.cmdExport.Name = "cmdExport"
        Me.cmdExport.Size = New System.Drawing.Size(90, 25)
        Me.cmdExport.TabIndex = 10
        Me.cmdExport.Text = "Export"
        Me.cmdExport.UseVisualStyleBackColor = True
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.DefaultExt = "csv"
        Me.SaveFileDialog1.Filter = "CSV files (*.csv)|*.csv|All files (*.*)|*.*"
        '
        'frmecommerce
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(984, 601)
        Me.Controls.Add(Me.cmdExport)
        Me.Controls.Add(Me.cmdFindOrder)
        Me.Controls.Add(Me.txtFindOrder)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.cmdUseOrder)
        Me.Controls.Add(Me.lstOrders)
        Me.Controls.Add(Me.pnlEdit)
        Me.Controls.Add(Me.cmdDownload)
        Me.Controls.Add(Me.cmdEdit)
        Me.Controls.Add(Me.cmdAdd)
        Me.Controls.Add(Me.lstStores)
        Me.Name = "frmecommerce"
        Me.Text = "Stores"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents lstStores As ListView
    Friend WithEvents colType As ColumnHeader
    Friend WithEvents colName As ColumnHeader
    Friend WithEvents colLastcall As ColumnHeader
    Friend WithEvents cmdAdd As Button
    Friend WithEvents cmdEdit As Button
    Friend WithEvents cmdDownload As Button
    Friend WithEvents pnlEdit As Panel
    Friend WithEvents lstOrders As ListView
    Friend WithEvents colStore As ColumnHeader
    Friend WithEvents colOrder As ColumnHeader
    Friend WithEvents colDate As ColumnHeader
    Friend WithEvents colAttn As ColumnHeader
    Friend WithEvents colCompany As ColumnHeader
    Friend WithEvents colCity As ColumnHeader
    Friend WithEvents colState As ColumnHeader
    Friend WithEvents colStatus As ColumnHeader
    Friend WithEvents cmdUseOrder As Button
    Friend WithEvents Label1 As Label
    Friend WithEvents txtFindOrder As TextBox
    Friend WithEvents cmdFindOrder As Button
    Friend WithEvents cmdExport As Button
    Friend WithEvents SaveFileDialog1 As SaveFileDialog
End Class
