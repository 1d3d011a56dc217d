''' <summary>
''' Displays the first table of a caller-supplied DataSet in a grid and lets the user pick a contact
''' by double-clicking. The chosen row's columns are copied into myapp's address text boxes, its
''' ContactID goes into cmdAddressBook's Tag, and the form closes.
''' </summary>
Public Class frmaddressbook
    ''' <summary>
    ''' Must be set before the form loads; if it is Nothing or has no tables, the grid stays
    ''' unbound.
    ''' </summary>
    Public ds As DataSet

    Private Sub frmaddressbook_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Icon = myapp.Icon
        Try
            dgaddresses.DataSource = ds.Tables(0)
        Catch ex As Exception

        End Try

    End Sub

    Private Sub dgaddresses_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgaddresses.CellContentClick

    End Sub

    Private Sub dgaddresses_DoubleClick(sender As Object, e As EventArgs) Handles dgaddresses.DoubleClick
        Try
            ' With no row selected this throws, so nothing is copied and the form stays open.
            Dim x As DataGridViewRow = dgaddresses.SelectedRows(0)
            myapp.txtCompany.Text = x.Cells("Company Name").FormattedValue
            myapp.txtAttn.Text = x.Cells("Contact Name").FormattedValue
            myapp.txtAdd1.Text = x.Cells("Address1").FormattedValue
            myapp.txtAdd2.Text = x.Cells("Address2").FormattedValue
            myapp.txtCity.Text = x.Cells("City").FormattedValue
            myapp.txtState.Text = x.Cells("State").FormattedValue
            myapp.txtZip.Text = x.Cells("Zip Code").FormattedValue
            myapp.txtCountry.Text = x.Cells("Country").FormattedValue
            myapp.txtPhone.Text = x.Cells("Phone").FormattedValue
            myapp.txtEmail.Text = x.Cells("Email").FormattedValue
            myapp.cmdAddressBook.Tag = x.Cells("ContactID").FormattedValue
            Close()
        Catch ex As Exception

        End Try

    End Sub

    Private Sub dgaddresses_MouseDoubleClick(sender As Object, e As MouseEventArgs) Handles dgaddresses.MouseDoubleClick

    End Sub
End Class
