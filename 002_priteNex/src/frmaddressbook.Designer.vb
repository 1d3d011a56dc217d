<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmaddressbook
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
        Me.dgaddresses = New System.Windows.Forms.DataGridView()
        CType(Me.dgaddresses, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dgaddresses
        '
        Me.dgaddresses.AllowUserToAddRows = False
        Me.dgaddresses.AllowUserToDeleteRows = False
        Me.dgaddresses.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgaddresses.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgaddresses.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.dgaddresses.Location = New System.Drawing.Point(0, 0)
        Me.dgaddresses.MultiSelect = False
        Me.dgaddresses.Name = "dgaddresses"
        Me.dgaddresses.ReadOnly = True
        Me.dgaddresses.RowTemplate.Height = 28
        Me.dgaddresses.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgaddresses.Size = New System.Drawing.Size(908, 409)
        Me.dgaddresses.TabIndex = 0
        '
        'frmaddressbook
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(908, 409)
        Me.Controls.Add(Me.dgaddresses)
        Me.Name = "frmaddressbook"
        Me.Text = "Address Book"
        CType(Me.dgaddresses, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents dgaddresses As DataGridView
End Class
