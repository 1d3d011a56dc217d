' Wraps the WooCommerceNET client to read processing orders from a WooCommerce store and to mark
' an order as shipped. Each public method starts with callserver, which picks the legacy wc-api
' client or the v2 wp-json client from the site field. The methods then tell the two clients apart
' at run time by trying a cast to the legacy WCObject. List calls page through results 100 at a
' time and poll each task with DoEvents until it ends. Orders are copied into ecommerce records
' that carry the account's key, secret and site, so these fields must be set before any call.
Imports WooCommerceNET
Imports WooCommerceNET.WooCommerce.v2
Public Class woocommerce
    Public key As String = ""
    Public secret As String = ""
    Public user As String = ""
    Public site As String = ""
    Private Function callserver(ByVal method As String, ByVal action As String, ByVal parms As String)
        Dim target As String
        ' The trailing slash is appended to the site field itself, so after the first call the
        ' stored value, and the value copied into records, ends with a slash.
        If Not site.EndsWith("/") Then
            site &= "/"
        End If
        If site.Contains("wc-api") Then
            target = site
        Else
            target = site & "wp-json/wc/v2/"
        End If
        Dim restAPI As New WooCommerceNET.RestAPI(target, key, secret, True)
        If site.Contains("wc-api") Then
            Dim wc As New WooCommerceNET.WooCommerce.Legacy.WCObject(restAPI)
            callserver = wc
        Else
            Dim wc As New WooCommerceNET.WooCommerce.v2.WCObject(restAPI)
            callserver = wc
        End If

    End Function
    ''' <summary>
    ''' Totals the processing orders across all pages. Any page whose size is not 100 ends the loop,
    ''' so 250 orders take pages of 100, 100 and 50 for a total of 250, while exactly 200 orders
    ''' need a third, empty page. Both counters are Short, so the page number and the total stay
    ''' within 32,767.
    ''' </summary>
    Public Function count(ByVal tm As String)
        Dim restAPI = callserver("GET", "orders", "")
        Dim three As Short = 1
        Dim jr As Short = 0
        While True
            Dim option0 As New Dictionary(Of String, String)
            option0.Add("status", "processing")
            option0.Add("per_page", "100")
            option0.Add("page", three)
            Dim json As Object
            Try
                ' This assignment throws InvalidCastException when callserver returned a v2
                ' object, and the catch then fetches the same page through the late-bound v2
                ' Order.GetAll.
                Dim wc As WooCommerceNET.WooCommerce.Legacy.WCObject = restAPI
                json = wc.GetOrders(option0)
            Catch ex As Exception
                json = restAPI.Order.GetAll(option0)
            End Try

            ' GetOrders and GetAll return tasks, and this loop pumps the Windows Forms message
            ' queue until the task ends. Reading Result on a faulted task then throws out of the
            ' method.
            While Not (json.IsCompleted Or json.IsFaulted)
                Application.DoEvents()
            End While
            jr += json.Result.count

            If json.Result.count <> 100 Then
                Exit While
            End If
            three += 1
        End While
        ' The total is handed to the ecommerce constructor rather than returned as a number.
        Dim fred As New ecommerce(jr)
        Return fred
    End Function
    ''' <summary>
    ''' Fetches every processing order page by page, using the same cast test as count to choose the
    ''' legacy or v2 call and recording the choice in legacy. It maps each order into an
    ''' ecommerce.record appended to one result object.
    ''' </summary>
    Public Function getorders()
        Dim pagecount As Short = 1
        Dim mainclass As New ecommerce(0)
        Dim legacy As Boolean
        Dim restAPI = callserver("GET", "orders", "")
        While True
            Dim option0 As New Dictionary(Of String, String)
            option0.Add("status", "processing")
            option0.Add("per_page", "100")
            option0.Add("page", pagecount)
            Dim json As Object
            Try
                Dim wc As WooCommerceNET.WooCommerce.Legacy.WCObject = restAPI
                json = wc.GetOrders(option0)
                legacy = True
            Catch ex As Exception
                json = restAPI.Order.GetAll(option0)
                legacy = False
            End Try

            While Not (json.IsCompleted Or json.IsFaulted)
                Application.DoEvents()
            End While

            For Each dp In json.Result
                Dim orderdate As Date
                Try
                    ' v2 orders expose date_created and legacy ones expose created_at. A
                    ' late-bound read of a missing member throws, which sends the parse to the
                    ' other name.
                    orderdate = DateTime.Parse(dp.date_created)
                Catch ex As Exception
                    orderdate = DateTime.Parse(dp.created_at)
                End Try
                ' records grows one slot at a time. The first order fills an empty slot 0, and
                ' each later order enlarges the array by one, since ReDim takes an upper bound,
                ' and is written at the last index after mapping.
                If Not mainclass.records(0) Is Nothing Then
                    ReDim Preserve mainclass.records(mainclass.records.Length)
                End If
                Dim rcd = New ecommerce.record
                ' Each record carries the key, secret and normalized site it came from.
                rcd.account = New Newtonsoft.Json.Linq.JObject
                rcd.account.Add("Key", key)
                rcd.account.Add("Secret", secret)
                rcd.account.Add("Site", site)
                ' Legacy orders keep addresses in billing_address and shipping_address, and v2
                ' orders keep them in billing and shipping. attn joins the first and last name
                ' with a space.
                If legacy Then
                    rcd.orderid = dp.id
                    rcd.email = dp.billing_address.email
                    rcd.company = dp.shipping_address.company
                    rcd.attn = dp.shipping_address.first_name & " " & dp.shipping_address.last_name
                    rcd.orderdate = orderdate
                    rcd.address1 = dp.shipping_address.address_1
                    rcd.address2 = dp.shipping_address.address_2
                    rcd.city = dp.shipping_address.city
                    rcd.state = dp.shipping_address.state
                    rcd.zip = dp.shipping_address.postcode
                    rcd.country = dp.shipping_address.country
                    ' The phone is read through a typed cast. If the cast or the read fails, phone
                    ' stays unset and the order is still kept.
                    Try
                        Dim order As WooCommerceNET.WooCommerce.Legacy.Order = dp
                        rcd.phone = order.billing_address.phone
                    Catch ex As Exception
                    End Try
                Else
                    rcd.orderid = dp.id
                    rcd.email = dp.billing.email
                    rcd.company = dp.shipping.company
                    rcd.attn = dp.shipping.first_name & " " & dp.shipping.last_name
                    rcd.orderdate = orderdate
                    rcd.address1 = dp.shipping.address_1
                    rcd.address2 = dp.shipping.address_2
                    rcd.city = dp.shipping.city
                    rcd.state = dp.shipping.state
                    rcd.zip = dp.shipping.postcode
                    rcd.country = dp.shipping.country
                    Try
                        Dim order As WooCommerceNET.WooCommerce.v2.Order = dp
                        rcd.phone = order.billing.phone
                    Catch ex As Exception
                    End Try
                End If

                ' The upper bound is count minus 1, giving exactly one slot per line item, and no
                ' line items gives an empty array. The grow check inside each loop only adds slots
                ' if more items are enumerated than were counted.
                Dim details(dp.line_items.count - 1) As ecommerce.details
                Dim i As Integer = 0
                If legacy = False Then
                    For Each det In dp.line_items
                        Dim det2 As WooCommerceNET.WooCommerce.v2.OrderLineItem = det
                        If i >= details.Length Then
                            ReDim Preserve details(details.Length)
                        End If
                        details(i) = New ecommerce.details
                        ' Each field is copied in its own Try, so a failing conversion leaves just
                        ' that field at its default. sku falls back to an empty string.
                        Try
                            details(i).prodid = det2.product_id
                        Catch ex As Exception
                        End Try
                        Try
                            details(i).sku = det2.sku
                        Catch ex As Exception
                            details(i).sku = ""
                        End Try
                        Try
                            details(i).qty = det2.quantity
                        Catch ex As Exception
                        End Try
                        Try
                            details(i).desc = det2.name
                        Catch ex As Exception
                        End Try
                        Try
                            details(i).price = det2.price
                        Catch ex As Exception
                        End Try
                        details(i).ozs = 0
                        i += 1
                    Next
                Else
                    For Each det In dp.line_items
                        Dim det2 As WooCommerceNET.WooCommerce.Legacy.LineItem = det
                        If i >= details.Length Then
                            ReDim Preserve details(details.Length)
                        End If
                        details(i) = New ecommerce.details
                        Try
                            details(i).prodid = det2.product_id
                        Catch ex As Exception
                        End Try
                        Try
                            details(i).sku = det2.sku
                        Catch ex As Exception
                            details(i).sku = ""
                        End Try
                        Try
                            details(i).qty = det2.quantity
                        Catch ex As Exception
                        End Try
                        Try
                            details(i).desc = det2.name
                        Catch ex As Exception
                        End Try
                        Try
                            details(i).price = det2.price
                        Catch ex As Exception
                        End Try
                        details(i).ozs = 0
                        i += 1
                    Next
                End If

                rcd.itemdetails = details
                ' addressid and source get the same fixed values for every WooCommerce record.
                rcd.addressid = "1"
                rcd.source = "WooCommerce"
                rcd.status = dp.status
                mainclass.records(mainclass.records.Length - 1) = rcd
            Next

            ' As in count, a page of other than 100 orders ends the paging.
            If json.Result.count <> 100 Then
                Exit While
            End If
            pagecount += 1
        End While
        Return mainclass
    End Function
    ''' <summary>
    ''' Fetches one order by id with a raw GET through the client's API object, blocking on Result
    ''' instead of polling. It parses the JSON text with json_decode and reads only v2 field names
    ''' such as date_created, billing and shipping. The returned object holds a single record.
    ''' </summary>
    Public Function getorder(id As String)
        Dim restAPI As String = callserver("GET", "orders/" & id, "").API.GetRestful("orders/" & id).Result
        Dim mainclass = modMain.json_decode(restAPI)
        Dim ecom As New ecommerce(0)
        Dim orderdate As Date
        orderdate = DateTime.Parse(mainclass("date_created"))
        ' ecom.records follows the same one-slot growth rule as in getorders.
        If Not ecom.records(0) Is Nothing Then
            ReDim Preserve ecom.records(ecom.records.Length)
        End If
        Dim rcd = New ecommerce.record
        rcd.account = New Newtonsoft.Json.Linq.JObject
        rcd.account.Add("Key", key)
        rcd.account.Add("Secret", secret)
        rcd.account.Add("Site", site)
        rcd.orderid = mainclass("id").ToString
        rcd.email = mainclass("billing")("email").ToString
        rcd.company = mainclass("shipping")("company").ToString
        rcd.attn = mainclass("shipping")("first_name").ToString & " " & mainclass("shipping")("last_name").ToString
        rcd.orderdate = orderdate
        rcd.address1 = mainclass("shipping")("address_1").ToString
        rcd.address2 = mainclass("shipping")("address_2").ToString
        rcd.city = mainclass("shipping")("city").ToString
        rcd.state = mainclass("shipping")("state").ToString
        rcd.zip = mainclass("shipping")("postcode").ToString
        rcd.country = mainclass("shipping")("country").ToString

        ' details starts with one slot. The first line item fills it and each later item adds a
        ' slot, so two items give a length of 2, and an order with no line items keeps one empty
        ' slot.
        Dim details(0) As ecommerce.details
        Dim i As Integer = 0
        For Each det As Newtonsoft.Json.Linq.JObject In mainclass("line_items")
            If Not details(0) Is Nothing Then
                ReDim Preserve details(details.Length)
            End If
            details(i) = New ecommerce.details
            ' Indexing a missing key yields Nothing, and its ToString throws, so each Try leaves
            ' that one field unset.
            Try
                details(i).prodid = det("product_id").ToString
            Catch ex As Exception
            End Try
            Try
                details(i).sku = det("sku").ToString
            Catch ex As Exception
                details(i).sku = det("sku").ToString
            End Try
            Try
                details(i).qty = det("quantity").ToString
            Catch ex As Exception
            End Try
            Try
                details(i).desc = det("name").ToString
            Catch ex As Exception
            End Try
            Try
                details(i).price = det("price").ToString
            Catch ex As Exception
            End Try
            details(i).ozs = 0
            i += 1
        Next
        rcd.itemdetails = details
        rcd.addressid = "1"
        rcd.source = "WooCommerce"
        rcd.status = mainclass("status").ToString
        ecom.records(ecom.records.Length - 1) = rcd
        Return ecom
    End Function
    ''' <summary>
    ''' Marks an order completed and adds a note with the tracking number. It chooses the legacy or
    ''' v2 calls by the same cast test used elsewhere and returns True once the update task ends.
    ''' </summary>
    Public Function updatetracking(orderid As String, tracking As String)
        Dim restAPI = callserver("GET", "orders", "")
        Dim wc As WooCommerceNET.WooCommerce.Legacy.WCObject
        Dim legacy As Boolean = False
        Dim json
        ' Only the cast decides the branch. wc is set only when the cast succeeds, and only the
        ' legacy branch uses it.
        Try
            wc = restAPI
            legacy = True
        Catch ex As Exception
            legacy = False
        End Try
        If legacy Then
            Dim order As New WooCommerceNET.WooCommerce.Legacy.Order
            order.status = "completed"
            Dim note As New WooCommerceNET.WooCommerce.Legacy.Order_Note
            note.note = "order has shipped with tracking #" & tracking
            ' The note post is started without waiting on it; only the status update task is
            ' polled below.
            wc.PostOrderNote(orderid, note, Nothing)
            json = wc.UpdateOrder(orderid, order, Nothing)
            ' Polling also stops on cancellation, so the loop ends for every final task state.
            While Not json.IsCompleted And Not json.IsFaulted And Not json.IsCanceled
                Application.DoEvents()
            End While
        Else
            Dim order As New WooCommerceNET.WooCommerce.v2.Order
            order.status = "completed"
            Dim note As New WooCommerceNET.WooCommerce.v2.OrderNote
            note.note = "order has shipped with tracking #" & tracking
            ' Notes.Add takes the note before the order id. As in the legacy branch, only the
            ' Update task is waited on.
            restAPI.Order.Notes.Add(note, orderid)
            json = restAPI.Order.Update(orderid, order)
            While Not json.IsCompleted And Not json.IsFaulted And Not json.IsCanceled
                Application.DoEvents()
            End While
        End If
        ' Debug.WriteLine runs only when DEBUG is defined. Reading Result first makes a faulted
        ' update throw here in every build, and otherwise the method returns True.
        Dim result = json.Result
        Debug.WriteLine(result)
        Return True
    End Function
End Class
