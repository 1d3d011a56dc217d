''' <summary>
''' Lets the user choose which column of a loaded table feeds each shipping field, and keeps those
''' choices in the user's settings. The caller sets ds before showing the form. On load, every combo
''' box gets a blank entry plus the first table's column names, and each box shows its saved
''' mapping. The button copies each box back into its setting and saves, but only when the same
''' conditions that filled the lists still hold.
''' </summary>
Public Class frmMap
    ''' <summary>
    ''' Must be assigned before the form is shown. Only its first table is read, and when it is
    ''' Nothing, loading and saving of mappings are both skipped.
    ''' </summary>
    Public ds As DataSet
    Private Sub frmMap_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try

            ' Any failure to set the icon is swallowed so the form still opens.
            Me.Icon = myapp.Icon


        Catch ex As Exception

        End Try


        ' An empty pull setting means no database connection is configured, so nothing is filled
        ' and the user is told to set one up.
        If My.Settings.sql_pull <> "" Then
            If Not ds Is Nothing Then


                Dim dt As DataTable = ds.Tables(0)
                For Each c As Control In Me.Controls
                    ' Boxes are found by name prefix, so a box not named Combo or cbo gets no
                    ' choices. The blank first entry lets a field be left unmapped.
                    If c.Name.StartsWith("Combo") Or c.Name.StartsWith("cbo") Then
                        DirectCast(c, ComboBox).Items.Add("")
                    End If
                Next
                ' Column names are added to every box in column order, so a table with columns Id
                ' and Zip gives each box the entries blank, Id, Zip.
                For Each dc As DataColumn In dt.Columns

                    For Each c As Control In Me.Controls
                        If c.Name.StartsWith("Combo") Or c.Name.StartsWith("cbo") Then
                            DirectCast(c, ComboBox).Items.Add(dc.ColumnName)
                        End If
                    Next

                Next


                ' Restores each saved column name into its box. txtClientUSA is a text box, so its
                ' value is free text rather than a column choice.
                With My.Settings
                    cboPackageid.Text = .map_packageid
                    cboAdd1.Text = .map_add1
                    cboAdd2.Text = .map_add2
                    cboAdd3.Text = .map_add3
                    cboCity.Text = .map_city
                    cboState.Text = .map_state
                    cboZip.Text = .map_zip
                    cboCost.Text = .map_cost
                    cboEmailAddress.Text = .map_email
                    cboCountry.Text = .map_country
                    cboProv.Text = .map_prov
                    cboDesc.Text = .map_desc
                    cboQty.Text = .map_qty
                    cboVal.Text = .map_val
                    cboCountryOrig.Text = .map_coo
                    txtClientUSA.Text = .map_dbusa
                    cboPounds.Text = .map_lbs
                    cboOunces.Text = .map_ozs
                    cboClassOfMail.Text = .map_class
                    cboDeliverConf.Text = .map_delconf
                    cboCompany.Text = .map_company

                    cboAttention.Text = .map_attn
                    cboRef1.Text = .map_ref1
                    cboRef2.Text = .map_ref2
                    cboRef3.Text = .map_ref3
                    cboRef4.Text = .map_ref4
                    cboRef5.Text = .map_ref5
                    cboPhone.Text = .map_phone

                    cboLength.Text = .map_len
                    cboWidth.Text = .map_width
                    cboHeight.Text = .map_height
                    cboAttention.Text = .map_attn
                End With
            End If
        Else
            MsgBox("You need to set up a database connection in settings")
        End If
    End Sub

    ''' <summary>
    ''' When the lists were filled, writes every mapping back to the user's settings and saves them; then closes the form.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Same test as on load: if the lists were never filled, the boxes hold no real choices, so
        ' saved mappings are left as they are.
        If My.Settings.sql_pull = "" OrElse ds Is Nothing Then
            Me.Close()
            Exit Sub
        End If
        With My.Settings
            .map_packageid = cboPackageid.Text
            .map_add1 = cboAdd1.Text
            .map_add2 = cboAdd2.Text
            .map_add3 = cboAdd3.Text
            .map_city = cboCity.Text
            .map_state = cboState.Text
            .map_zip = cboZip.Text
            .map_cost = cboCost.Text
            .map_email = cboEmailAddress.Text
            .map_country = cboCountry.Text
            .map_prov = cboProv.Text
            .map_desc = cboDesc.Text
            .map_qty = cboQty.Text
            .map_val = cboVal.Text
            .map_coo = cboCountryOrig.Text
            .map_dbusa = txtClientUSA.Text
            .map_lbs = cboPounds.Text
            .map_ozs = cboOunces.Text
            .map_class = cboClassOfMail.Text
            .map_company = cboCompany.Text
            .map_attn = cboAttention.Text
            .map_ref1 = cboRef1.Text
            .map_ref2 = cboRef2.Text
            .map_ref3 = cboRef3.Text
            .map_ref4 = cboRef4.Text
            .map_ref5 = cboRef5.Text
            .map_phone = cboPhone.Text
            .map_len = cboLength.Text
            .map_width = cboWidth.Text
            .map_height = cboHeight.Text
            .map_delconf = cboDeliverConf.Text
            ' Persists the user-scoped values so the mappings survive a restart. Without it, they
            ' last only for this session.
            .Save()
        End With
        Me.Close()
    End Sub

    Private Sub cboPLSku_SelectedIndexChanged(sender As Object, e As EventArgs)

    End Sub
End Class
