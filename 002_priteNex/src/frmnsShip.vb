Public Class frmnsShip
    ''' <summary>
    ''' Lists the lines of one NetSuite sales order, one row per line with the item name in the
    ''' second column, all selected. The form stays open while the label is made:
    ''' netsuite.FulfillSalesOrder finds it by name, fulfils the selected rows and closes it.
    ''' </summary>
    Public Sub showorder(ns As netsuite, orderid As String)
        lstalldetails.Items.Clear()
        For Each d As ecommerce.details In ns.getOrderDetails(orderid)
            Dim LI As ListViewItem = New ListViewItem(d.prodid)
            LI.SubItems.Add(d.desc)
            LI.SubItems.Add(d.qty)
            LI.Selected = True
            lstalldetails.Items.Add(LI)
        Next
    End Sub

    Private Sub frmnsShip_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            Me.Icon = myapp.Icon
        Catch ex As Exception

        End Try
    End Sub
End Class
