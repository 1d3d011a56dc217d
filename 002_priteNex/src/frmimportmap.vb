''' <summary>
''' Lets the user match columns of an imported table to shipping and address fields, and remembers
''' those choices in My.Settings. On load, when ds is set, each top-level control named with "Combo"
''' or "cbo" gets a blank entry and then every column name of the first table. Any previously saved
''' mapping is then put back into the boxes. Button1 copies each box's text back into the settings,
''' saves them and closes with DialogResult.OK, so ds must be set before the form loads for the
''' lists to fill.
''' </summary>
Public Class frmimportmap
    ''' <summary>
    ''' Set by the caller before the form is shown; only its first table is read, and when it is
    ''' Nothing the lists and saved choices are not loaded.
    ''' </summary>
    Public ds As DataSet


    Private Sub frmimportmap_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If (ds IsNot Nothing) Then
            Dim dt As DataTable = ds.Tables(0)

            Try
                For Each ctrl As Control In Me.Controls
                    If ctrl.Name.StartsWith("Combo") Or ctrl.Name.StartsWith("cbo") Then
                        ' The blank entry is added before any column name, so it comes first and
                        ' lets a field be left without a column.
                        CType(ctrl, ComboBox).Items.Add("")
                    End If
                Next
            Catch ex As Exception
                Debug.WriteLine((ex).Message)
            End Try
            ' add column names from the data table to combo boxes
            For Each col As DataColumn In dt.Columns
                ' Each column gets its own Try, so an error while adding one column is written to
                ' Debug and the next column is still tried.
                Try
                    For Each ctrl As Control In Me.Controls
                        If ctrl.Name.StartsWith("Combo") Or ctrl.Name.StartsWith("cbo") Then
                            CType(ctrl, ComboBox).Items.Add(col.ColumnName)
                        End If
                    Next

                Catch ex As Exception
                    Debug.WriteLine((ex).Message)
                End Try
            Next

            ' A non-empty package id marks that a mapping was saved before; for example, an empty
            ' import_packageid skips this block and every box keeps its blank text.
            If Not My.Settings.import_packageid = "" Then
                With My.Settings
                    cboPackageid.Text = .import_packageid
                    cboAdd1.Text = .import_add1
                    cboAdd2.Text = .import_add2
                    cboAdd3.Text = .import_add3
                    cboCity.Text = .import_city
                    cboState.Text = .import_state
                    cboZip.Text = .import_zip
                    cboCost.Text = .import_costcenter
                    cboEmailAddress.Text = .import_email
                    cboCountry.Text = .import_country
                    cboProv.Text = .import_province
                    cboDesc.Text = .import_desc
                    cboQty.Text = .import_qty
                    cboVal.Text = .import_val
                    cboCountryOrig.Text = .import_coo
                    ' A text box, not in the combo lists, so it takes its value only from the
                    ' saved setting.
                    txtClientUSA.Text = .import_delcontruefalse
                    cboPounds.Text = .import_lbs
                    cboOunces.Text = .import_ozs
                    cboClassOfMail.Text = .import_com
                    cboDeliverConf.Text = .import_dc
                    cboCompany.Text = .import_company
                    cboAttention.Text = .import_attn
                    cboRef1.Text = .import_ref1
                    cboRef2.Text = .import_ref2
                    cboRef3.Text = .import_ref3
                    cboRef4.Text = .import_ref4
                    cboRef5.Text = .import_ref5
                    cboPhone.Text = .import_phone
                    cboLength.Text = .import_length
                    cboWidth.Text = .import_width
                    cboHeight.Text = .import_height
                    cboAttention.Text = .import_attn
                End With
            End If

        End If
    End Sub

    Private Sub Button1_Click_1(sender As Object, e As EventArgs) Handles Button1.Click
        With My.Settings
            .import_packageid = cboPackageid.Text
            .import_add1 = cboAdd1.Text
            .import_add2 = cboAdd2.Text
            .import_add3 = cboAdd3.Text
            .import_city = cboCity.Text
            .import_state = cboState.Text
            .import_zip = cboZip.Text
            .import_costcenter = cboCost.Text
            .import_email = cboEmailAddress.Text
            .import_country = cboCountry.Text
            .import_province = cboProv.Text
            .import_desc = cboDesc.Text
            .import_qty = cboQty.Text
            .import_val = cboVal.Text
            .import_coo = cboCountryOrig.Text
            .import_delcontruefalse = txtClientUSA.Text
            .import_lbs = cboPounds.Text
            .import_ozs = cboOunces.Text
            .import_com = cboClassOfMail.Text
            .import_company = cboCompany.Text
            .import_attn = cboAttention.Text
            .import_ref1 = cboRef1.Text
            .import_ref2 = cboRef2.Text
            .import_ref3 = cboRef3.Text
            .import_ref4 = cboRef4.Text
            .import_ref5 = cboRef5.Text
            .import_phone = cboPhone.Text
            .import_length = cboLength.Text
            .import_width = cboWidth.Text
            .import_height = cboHeight.Text
            .import_dc = cboDeliverConf.Text
            ' Saving persists the mapping, so the load handler can restore it the next time the
            ' form opens.
            .Save()
        End With

        ' OK tells the caller the mapping was stored.
        DialogResult = DialogResult.OK
        Close()
    End Sub
End Class
