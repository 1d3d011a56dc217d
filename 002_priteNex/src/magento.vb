' Connects to a Magento store through its SOAP v2 API. count, getorders and updateshipping each
' point a MagentoService at the site's /api/v2_soap/ path and log in with the user and key to get
' a session id. They pass that id to every later call and end the session when done. count and
' getorders ask the server for orders whose status equals mstate, and getorders also fetches each
' order's full info and maps its address, totals and item lines into ecommerce records.
' updateshipping creates a shipment for one order and attaches a tracking number to it.
Imports priteNex.expressWeb
Imports priteNex.magentoweb
Imports WooCommerceNET.WooCommerce.v2
Imports System.Data.SqlClient

Public Class magento
    ''' <summary>
    ''' Returns an ecommerce built from the last index of the matching order list, not the count
    ''' itself, so 3 matching orders give ecommerce(2).
    ''' </summary>
    Public Function count(msite As String, mstate As String, user As String, key As String) As ecommerce
        Dim service As New magentoweb.MagentoService
        service.Url = msite & "/api/v2_soap/"
        service.AllowAutoRedirect = True
        Dim filteritems As New magentoweb.filters
        Dim theFilter As New magentoweb.filters
        Dim filters(0) As magentoweb.complexFilter
        Dim status(0) As magentoweb.associativeEntity
        filters(0) = New magentoweb.complexFilter
        ' The server-side filter is status eq mstate, so only orders in that state come back from
        ' salesOrderList.
        filters(0).key = "status"
        status(0) = New magentoweb.associativeEntity
        status(0).key = "eq"
        status(0).value = mstate
        filters(0).value = status(0)
        filteritems.complex_filter = filters
        filteritems.filter = status
        theFilter.complex_filter = filters
        ' Lets the UI handle pending messages before the blocking network calls that follow.
        Application.DoEvents()
        Dim SessionID As String
        ' A login failure is logged with its real message, then replaced, so callers only ever see
        ' "Authentication Failed".
        Try
            SessionID = service.login(user, key)  'login with our account
        Catch ex As Exception
            logit("Magento:" & ex.Message)
            Throw New Exception("Authentication Failed")
        End Try

        Dim orders As salesOrderListEntity() = service.salesOrderList(SessionID, theFilter)
        ' The session is ended at once because count needs nothing beyond the order list.
        service.endSession(SessionID)
        Dim abc As New ecommerce(orders.Count - 1)
        Return abc
    End Function
    Public Function getorders(msite As String, mstate As String, user As String, key As String)
        Dim service As New magentoweb.MagentoService
        service.Url = msite & "/api/v2_soap/"
        service.AllowAutoRedirect = True
        Dim filteritems As New magentoweb.filters
        Dim theFilter As New magentoweb.filters
        Dim filters(0) As magentoweb.complexFilter
        Dim status(0) As magentoweb.associativeEntity
        filters(0) = New magentoweb.complexFilter
        filters(0).key = "status"
        status(0) = New magentoweb.associativeEntity
        status(0).key = "eq"
        status(0).value = mstate
        filters(0).value = status(0)
        filteritems.complex_filter = filters
        filteritems.filter = status
        theFilter.complex_filter = filters
        Application.DoEvents()
        Dim SessionID As String
        Try
            SessionID = service.login(user, key)  'login with our account
        Catch ex As Exception
            logit("Magento:" & ex.Message)
            Throw New Exception("Authentication Failed")
        End Try

        Dim orders As salesOrderListEntity() = service.salesOrderList(SessionID, theFilter)
        ' Slots are sized from the full order list, but c advances only for orders that pass the
        ' status check and map without error, so trailing slots can stay empty.
        Dim themagento As New ecommerce(orders.Count - 1)
        ' One JObject with the site, key, user and type is shared by reference by every record, so
        ' changing it changes them all.
        Dim act As New Newtonsoft.Json.Linq.JObject
        act.Add("Url", msite)
        act.Add("Key", key)
        act.Add("User", user)
        act.Add("Type", "Magento")
        Dim c As Integer = 0
        For Each order In orders
            Dim rec As New ecommerce.record
            rec.source = "Magento"
            rec.account = act
            rec.sellerid = user
            rec.orderid = order.increment_id
            rec.orderdate = order.created_at
            rec.status = order.status
            ' The full order info is fetched for every listed order, even one the status check
            ' below then skips.
            Dim extra As salesOrderEntity = service.salesOrderInfo(SessionID, order.increment_id)
            Dim o = order.increment_id
            ' Compares ignoring case, so "Pending" and "pending" both match.
            If order.status.ToLower = mstate.ToLower Then
                Try
                    Dim address As salesOrderAddressEntity
                    ' Billing is used only if reading shipping_address throws; a Nothing shipping
                    ' address fails at address.company, and the outer Catch skips the whole order.
                    Try
                        address = extra.shipping_address
                    Catch ex As Exception
                        address = extra.billing_address
                    End Try
                    rec.company = address.company
                    rec.attn = address.firstname & " " & address.lastname
                    ' Street lines are split on line feeds, with a missing line caught and left as
                    ' "", so "12 Main St" + vbLf + "Suite 4" gives address1 "12 Main St", address2
                    ' "Suite 4" and address3 "".
                    Dim lines = address.street.Split(vbLf)
                    rec.address1 = lines(0)
                    Try
                        rec.address2 = lines(1)
                    Catch ex2 As Exception
                        rec.address2 = ""
                    End Try
                    Try
                        rec.address3 = lines(2)
                    Catch ex3 As Exception
                        rec.address3 = ""
                    End Try
                    rec.city = address.city
                    rec.state = address.region
                    rec.zip = address.postcode
                    rec.country = address.country_id
                    rec.total = order.total_invoiced
                    rec.numberitems = order.total_qty_ordered
                    Dim lll As salesOrderEntity
                    Try
                        lll = service.salesOrderInfo(SessionID, order.increment_id)
                    Catch ex As Exception
                    End Try
                    Dim extra2 As salesOrderEntity = lll
                    Dim theitems As salesOrderItemEntity() = extra.items
                    Dim desc As String = ""
                    Dim ozs As Double = 0
                    ' In VB the bound is the last index, so 2 items give slots 0 to 2 and the last
                    ' slot stays Nothing.
                    Dim details(extra.items.Count) As ecommerce.details
                    Dim des As Integer = 0
                    For Each item In theitems
                        ' A failing item leaves its slot partly filled, but des still advances, so
                        ' slots keep the order's item order.
                        Try
                            details(des) = New ecommerce.details
                            details(des).desc = item.name
                            details(des).sku = item.sku
                            details(des).ozs = item.row_weight
                            details(des).prodid = item.item_id
                            details(des).price = item.row_total
                            details(des).qty = item.qty_ordered
                        Catch ex As Exception
                        End Try
                        des += 1
                    Next
                    rec.itemdetails = details
                    ' The record is stored only after all mapping succeeded, and any error above
                    ' drops the order silently.
                    themagento.records(c) = rec
                    c += 1
                Catch ex As Exception
                End Try
            End If
        Next
        ' The session is ended only after the loop because every salesOrderInfo call inside it
        ' uses it.
        service.endSession(SessionID)
        Return themagento
    End Function
    Public Function getorder(msite As String, mstate As String, user As String, key As String, orderid As String) As ecommerce.record
        Return Nothing
    End Function
    Public Function updateshipping(msite As String, mstate As String, user As String, key As String, orderid As String, tracking As String, carrier As String, method As String)
        Dim service As New magentoweb.MagentoService
        service.Url = msite & "/api/v2_soap/"
        service.AllowAutoRedirect = True
        Application.DoEvents()
        Dim SessionID As String
        Try
            SessionID = service.login(user, key)  'login with our account
        Catch ex As Exception
            logit("Magento:" & ex.Message)
            Throw New Exception("Authentication Failed")
        End Try

        ' No item lines: Magento ships every item still to ship. Its carrier codes are lower case
        ' (ups, usps, fedex, dhl, custom); the method is the title shown with the tracking number.
        Dim noitems(-1) As orderItemIdQty
        ' The shipment id returned here identifies the shipment that the tracking number is
        ' attached to next.
        Dim shipmentid As String = service.salesOrderShipmentCreate(SessionID, orderid, noitems, "", 0, 0)
        service.salesOrderShipmentAddTrack(SessionID, shipmentid, carrier.ToLower, method, tracking)
        service.endSession(SessionID)
        ' The function declares no return type, so the shipment id comes back to the caller as an
        ' Object.
        Return shipmentid
    End Function
End Class
