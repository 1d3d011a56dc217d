''' <summary>
''' Form that maps columns of a supplied DataSet onto packing-list fields and stores the choices in
''' application settings. The caller assigns ds before the form loads. Load fills each combo whose
''' name starts with "Combo" or "cbo" with column names, restores the saved mapping and sets
''' mappingLoaded. Save writes settings only when that load finished; otherwise it just closes, so
''' unloaded combo text never overwrites a stored mapping.
''' </summary>
Public Class frmPlMapping
    ''' <summary>
    ''' Only the first table's columns are offered; if ds is Nothing, nothing loads.
    ''' </summary>
    Public ds As System.Data.DataSet

    Private mappingLoaded As Boolean

    Private Sub cndSave_Click(sender As Object, e As EventArgs) Handles cndSave.Click
        If Not mappingLoaded Then
            Me.Close()
            Return
        End If
        With My.Settings
            .map_PLDesc = cboPLDesc.Text
            .map_PLQty = cboPlQty.Text
            .map_PLSKU = cboPLSku.Text
            ' Only RadioButton2's state is stored, as pl_onerow.
            .pl_onerow = RadioButton2.Checked

            .map_PLSKU1 = cboplsku1.Text
            .map_PLSKU2 = cboplsku2.Text
            .map_PLSKU3 = cboplsku3.Text
            .map_PLSKU4 = cboplsku4.Text
            .map_PLSKU5 = cboplsku5.Text
            .map_plsku6 = cboplsku6.Text
            .map_plsku7 = cboplsku7.Text
            .map_plsku8 = cboplsku8.Text
            .map_plsku9 = cboplsku9.Text
            .map_plsku10 = cboplsku10.Text
            .map_plsku11 = cboplsku11.Text
            .map_plsku12 = cboplsku12.Text
            .map_plsku13 = cboplsku13.Text
            .map_plsku14 = cboplsku14.Text
            .map_plsku15 = cboplsku15.Text
            .map_PLPieceCount = cbopc_count.Text

        End With
        My.Settings.Save()
        Me.Close()
    End Sub

    Private Sub frmPlMapping_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' Any failure here is ignored and the form keeps its default icon.
            Me.Icon = myapp.Icon
        Catch ex As Exception

        End Try


        ' With no packing-list SQL configured, the combos stay empty and mappingLoaded stays
        ' False.
        If My.Settings.sql_PL <> "" Then
            If Not ds Is Nothing Then
                Dim dt As DataTable = ds.Tables(0)
                For Each c As Control In Me.Controls
                    ' Every control with one of these prefixes must be a ComboBox, or CType
                    ' throws.
                    If c.Name.StartsWith("Combo") Or c.Name.StartsWith("cbo") Then
                        ' The blank first entry lets a field be left unmapped.
                        CType(c, ComboBox).Items.Add("")
                    End If
                Next
                ' Columns go in the outer loop, so each combo lists them in table order: columns
                ' SKU, Qty give "", SKU, Qty.
                For Each dc As DataColumn In dt.Columns
                    For Each c As Control In Me.Controls
                        If c.Name.StartsWith("Combo") Or c.Name.StartsWith("cbo") Then
                            CType(c, ComboBox).Items.Add(dc.ColumnName)
                        End If
                    Next
                Next
                With My.Settings
                    ' Setting Text shows a saved name even if that column is no longer in the
                    ' table.
                    cboPLDesc.Text = .map_PLDesc
                    cboPlQty.Text = .map_PLQty
                    cboPLSku.Text = .map_PLSKU
                    RadioButton2.Checked = .pl_onerow

                    cboplsku1.Text = .map_PLSKU1
                    cboplsku2.Text = .map_PLSKU2
                    cboplsku3.Text = .map_PLSKU3
                    cboplsku4.Text = .map_PLSKU4
                    cboplsku5.Text = .map_PLSKU5
                    cboplsku6.Text = .map_plsku6
                    cboplsku7.Text = .map_plsku7
                    cboplsku8.Text = .map_plsku8
                    cboplsku9.Text = .map_plsku9
                    cboplsku10.Text = .map_plsku10
                    cboplsku11.Text = .map_plsku11
                    cboplsku12.Text = .map_plsku12
                    cboplsku13.Text = .map_plsku13
                    cboplsku14.Text = .map_plsku14
                    cboplsku15.Text = .map_plsku15
                    cbopc_count.Text = .map_PLPieceCount
                End With
                mappingLoaded = True
            End If
        Else
            MsgBox("You need to set up a database connection in settings")

        End If

    End Sub
End Class
