Imports System.Globalization
Imports System.IO
Imports System.Net
Imports System.Security.Cryptography
Imports System.Text
Imports System.Xml.Linq

''' <summary>
''' Client for Amazon Marketplace Web Service: open orders through the Orders API and tracking
''' through an order-fulfillment feed. The seller's id and MWS auth token come from the store entry;
''' the developer's access key and secret sign every request.
''' </summary>
Public Class amazon
    ''' <summary>
    ''' The host is part of the string that callmws signs as well as of the URL, so both take it
    ''' from this one constant.
    ''' </summary>
    Private Const mwshost As String = "mws.amazonservices.com"
    ''' <summary>
    ''' Sent as AWSAccessKeyId with every call; the secret below is used only as the HMAC key and is
    ''' never sent.
    ''' </summary>
    Private Const accesskey As String = "YOUR_MWS_ACCESS_KEY"
    Private Const secretkey As String = "YOUR_MWS_SECRET_KEY"
    ''' <summary>
    ''' The one marketplace id, sent as MarketplaceId.Id.1 for ListOrders and as
    ''' MarketplaceIdList.Id.1 for SubmitFeed.
    ''' </summary>
    Private Const marketplace As String = "ATVPDKIKX0DER"
    ''' <summary>
    ''' Orders replies put their elements in this namespace, and text uses it unless told otherwise,
    ''' which is why feed replies pass feedsns.
    ''' </summary>
    Private Shared ReadOnly ordersns As XNamespace = "https://mws.amazonservices.com/Orders/2013-09-01"
    Private Shared ReadOnly feedsns As XNamespace = "http://mws.amazonaws.com/doc/2009-01-01/"

    ''' <summary>
    ''' Lists the orders created after since whose status is one of the comma-separated statuses.
    ''' With flag set, each order's lines are fetched too (ListOrderItems). Amazon refuses a start
    ''' later than two minutes before the request, so such a start is moved back to that.
    ''' </summary>
    Public Function getorders(key As String, token As String, since As Date, statuses As String, flag As Boolean) As ecommerce
        ' Now is local time, so since is taken as local; ToUniversalTime below also treats a value
        ' of unspecified kind as local.
        If since > Now.AddMinutes(-2) Then since = Now.AddMinutes(-2)
        ' Ordinal order is the byte order that signature version 2 sorts parameters in:
        ' MWSAuthToken sorts before MarketplaceId.Id.1 because W (0x57) comes before a (0x61),
        ' which a culture-aware comparer would reverse.
        Dim parms As New SortedDictionary(Of String, String)(StringComparer.Ordinal)
        parms("Action") = "ListOrders"
        parms("MarketplaceId.Id.1") = marketplace
        parms("CreatedAfter") = since.ToUniversalTime.ToString("yyyy-MM-dd'T'HH:mm:ss'Z'", CultureInfo.InvariantCulture)
        Dim n As Integer = 1
        ' Statuses are numbered from 1 and blanks are skipped, so " Pending, ,Unshipped" gives
        ' Status.1=Pending and Status.2=Unshipped, and an empty string sends no status filter.
        For Each st As String In statuses.Split(","c)
            If st.Trim <> "" Then
                parms("OrderStatus.Status." & n) = st.Trim
                n += 1
            End If
        Next

        Dim found As New List(Of ecommerce.record)
        ' Each pass reads one page, and later pages come by NextToken until a result carries none.
        Do
            Dim reply As XElement = callmws("/Orders/2013-09-01", "2013-09-01", key, token, parms, Nothing)
            ' The result is taken as the reply's first child whatever the action, so one loop
            ' reads both ListOrders and ListOrdersByNextToken pages; a reply with no child element
            ' makes First throw.
            Dim result As XElement = reply.Elements().First()
            For Each o As XElement In result.Descendants(ordersns + "Order")
                Dim r As New ecommerce.record
                Dim ship As XElement = o.Element(ordersns + "ShippingAddress")
                r.sellerid = key
                r.source = "Amazon"
                ' Id, date and status are read with .Value, so they must be present; the optional
                ' fields go through text, which gives "" when an element is absent.
                r.orderid = o.Element(ordersns + "AmazonOrderId").Value
                r.orderdate = o.Element(ordersns + "PurchaseDate").Value
                r.status = o.Element(ordersns + "OrderStatus").Value
                r.email = text(o, "BuyerEmail")
                ' Without a ShippingAddress the address fields keep whatever a new record starts
                ' with.
                If ship IsNot Nothing Then
                    r.attn = text(ship, "Name")
                    r.address1 = text(ship, "AddressLine1")
                    r.address2 = text(ship, "AddressLine2")
                    r.address3 = text(ship, "AddressLine3")
                    r.city = text(ship, "City")
                    r.state = text(ship, "StateOrRegion")
                    r.zip = text(ship, "PostalCode")
                    r.country = text(ship, "CountryCode")
                    r.phone = text(ship, "Phone")
                End If
                If o.Element(ordersns + "OrderTotal") IsNot Nothing Then
                    ' Val reads the leading number with a dot as the decimal point whatever the
                    ' culture, so "19.99" gives 19.99 and a missing amount gives 0.
                    r.total = Val(text(o.Element(ordersns + "OrderTotal"), "Amount"))
                End If
                ' numberitems counts only the units still unshipped, not the units ordered.
                r.numberitems = Val(text(o, "NumberOfItemsUnshipped"))
                ' One ListOrderItems call is made per order, while the page is still being read.
                If flag Then r.itemdetails = getitems(key, token, r.orderid)
                found.Add(r)
            Next
            Dim nexttoken As String = text(result, "NextToken")
            If nexttoken = "" Then Exit Do
            ' A new dictionary drops CreatedAfter, the marketplace and the statuses, so the token
            ' call sends only Action and NextToken plus what callmws adds.
            parms = New SortedDictionary(Of String, String)(StringComparer.Ordinal)
            parms("Action") = "ListOrdersByNextToken"
            parms("NextToken") = nexttoken
        Loop

        Dim orders As New ecommerce
        orders.records = found.ToArray
        Return orders
    End Function

    ''' <summary>The lines of one order; prodid is Amazon's order item id, which the feed names.</summary>
    Private Function getitems(key As String, token As String, orderid As String) As ecommerce.details()
        Dim parms As New SortedDictionary(Of String, String)(StringComparer.Ordinal)
        parms("Action") = "ListOrderItems"
        parms("AmazonOrderId") = orderid
        Dim reply As XElement = callmws("/Orders/2013-09-01", "2013-09-01", key, token, parms, Nothing)
        Dim items As New List(Of ecommerce.details)
        ' Descendants finds item elements in the Orders namespace at any depth under the reply.
        For Each i As XElement In reply.Descendants(ordersns + "OrderItem")
            Dim d As New ecommerce.details
            ' updatetracking sends prodid as AmazonOrderItemCode, so it has to hold this id and
            ' not the SKU.
            d.prodid = text(i, "OrderItemId")
            d.sku = text(i, "SellerSKU")
            d.desc = text(i, "Title")
            d.qty = text(i, "QuantityOrdered")
            ' price stays text, unlike the order total, and is left unset when ItemPrice is
            ' absent.
            If i.Element(ordersns + "ItemPrice") IsNot Nothing Then d.price = text(i.Element(ordersns + "ItemPrice"), "Amount")
            items.Add(d)
        Next
        Return items.ToArray
    End Function

    ''' <summary>
    ''' Submits an order-fulfillment feed for the order: carrier, method and tracking number, and
    ''' each of its lines with its quantity. The store entry in r.account gives Key and Token.
    ''' </summary>
    Public Sub updatetracking(r As ecommerce.record, tracking As String, carrier As String, method As String)
        ' The same key goes out as Merchant from callmws and as MerchantIdentifier in the feed
        ' header.
        Dim key As String = r.account("Key").ToString
        Dim token As String = r.account("Token").ToString
        Dim fulfillment As New XElement("OrderFulfillment",
            New XElement("AmazonOrderID", r.orderid),
            New XElement("FulfillmentDate", DateTime.UtcNow.ToString("yyyy-MM-dd'T'HH:mm:ss'Z'", CultureInfo.InvariantCulture)),
            New XElement("FulfillmentData",
                New XElement("CarrierName", carrier),
                New XElement("ShippingMethod", method),
                New XElement("ShipperTrackingNumber", tracking)))
        ' Lines with no prodid are skipped, and if none remain the fulfillment carries no Item
        ' elements.
        If r.itemdetails IsNot Nothing Then
            For Each d As ecommerce.details In r.itemdetails
                If d IsNot Nothing AndAlso d.prodid <> "" Then
                    fulfillment.Add(New XElement("Item", New XElement("AmazonOrderItemCode", d.prodid), New XElement("Quantity", d.qty)))
                End If
            Next
        End If
        Dim feed As New XDocument(New XDeclaration("1.0", "utf-8", Nothing),
            New XElement("AmazonEnvelope",
                New XElement("Header", New XElement("DocumentVersion", "1.01"), New XElement("MerchantIdentifier", key)),
                New XElement("MessageType", "OrderFulfillment"),
                New XElement("Message", New XElement("MessageID", "1"), fulfillment)))

        Dim parms As New SortedDictionary(Of String, String)(StringComparer.Ordinal)
        parms("Action") = "SubmitFeed"
        parms("FeedType") = "_POST_ORDER_FULFILLMENT_DATA_"
        parms("MarketplaceIdList.Id.1") = marketplace
        ' XDocument.ToString leaves out the declaration, so it is put in front by hand to send a
        ' complete XML document.
        Dim reply As XElement = callmws("/", "2009-01-01", key, token, parms, feed.Declaration.ToString & feed.ToString)
        ' Feed replies are in feedsns, so it is passed to text; First throws if the reply has no
        ' FeedSubmissionInfo.
        logit("Amazon feed " & text(reply.Descendants(feedsns + "FeedSubmissionInfo").First, "FeedSubmissionId", feedsns) & " sent for " & r.orderid)
    End Sub

    ''' <summary>
    ''' Signs the parameters (signature version 2, HmacSHA256) and posts them: in the body, or in
    ''' the query when a feed is the body. An error reply is thrown with Amazon's code and message.
    ''' </summary>
    Private Function callmws(path As String, version As String, key As String, token As String, parms As SortedDictionary(Of String, String), feed As String) As XElement
        ' These keys are written into the caller's dictionary and overwrite earlier values, so
        ' each call signs a fresh Timestamp.
        parms("AWSAccessKeyId") = accesskey
        ' The Feeds API names the seller Merchant; the Orders API names it SellerId.
        parms(If(path = "/", "Merchant", "SellerId")) = key
        parms("MWSAuthToken") = token
        parms("SignatureMethod") = "HmacSHA256"
        parms("SignatureVersion") = "2"
        parms("Timestamp") = DateTime.UtcNow.ToString("yyyy-MM-dd'T'HH:mm:ss'Z'", CultureInfo.InvariantCulture)
        parms("Version") = version
        ' EscapeDataString encodes a space as %20 and leaves only unreserved characters bare, as
        ' signature version 2 asks; the string that is signed is the same one that is sent, so the
        ' two can't differ.
        Dim query As String = String.Join("&", parms.Select(Function(p) Uri.EscapeDataString(p.Key) & "=" & Uri.EscapeDataString(p.Value)))
        Dim signature As String
        Using h As New HMACSHA256(Encoding.UTF8.GetBytes(secretkey))
            ' The signed text is method, host, path and query joined by line feeds, e.g. POST,
            ' then mws.amazonservices.com, then /Orders/2013-09-01, then the sorted query.
            signature = Convert.ToBase64String(h.ComputeHash(Encoding.UTF8.GetBytes("POST" & vbLf & mwshost & vbLf & path & vbLf & query)))
        End Using
        ' The signature is added after signing and is escaped, because Base64 can contain +, / and
        ' =.
        query &= "&Signature=" & Uri.EscapeDataString(signature)

        Dim body As Byte()
        Dim request As HttpWebRequest
        ' Without a feed the parameters form the body; with one they move to the query string and
        ' the feed becomes the body.
        If feed Is Nothing Then
            request = WebRequest.Create("https://" & mwshost & path)
            request.ContentType = "application/x-www-form-urlencoded; charset=utf-8"
            body = Encoding.UTF8.GetBytes(query)
        Else
            request = WebRequest.Create("https://" & mwshost & path & "?" & query)
            request.ContentType = "text/xml"
            body = Encoding.UTF8.GetBytes(feed)
            ' Content-MD5 is the Base64 MD5 of exactly the bytes written below.
            Using md5 As MD5 = MD5.Create()
                request.Headers.Add("Content-MD5", Convert.ToBase64String(md5.ComputeHash(body)))
            End Using
        End If
        request.Method = "POST"
        Using s As Stream = request.GetRequestStream()
            s.Write(body, 0, body.Length)
        End Using
        Try
            Using response As WebResponse = request.GetResponse(), reader As New StreamReader(response.GetResponseStream(), Encoding.UTF8)
                Return XElement.Parse(reader.ReadToEnd())
            End Using
        Catch ex As WebException When ex.Response IsNot Nothing
            Dim reply As String
            Using reader As New StreamReader(ex.Response.GetResponseStream(), Encoding.UTF8)
                reply = reader.ReadToEnd()
            End Using
            Dim err As XElement = Nothing
            Try
                ' The error is matched by local name so it is found in either API's namespace; a
                ' body that isn't XML leaves err as Nothing.
                err = XElement.Parse(reply).Descendants().FirstOrDefault(Function(x) x.Name.LocalName = "Error")
            Catch
            End Try
            If err Is Nothing Then Throw New Exception("Amazon MWS: " & ex.Message, ex)
            ' Code and Message are read in the Error element's own namespace, not in the default
            ' ordersns.
            Throw New Exception("Amazon MWS: " & text(err, "Code", err.Name.Namespace) & ": " & text(err, "Message", err.Name.Namespace), ex)
        End Try
    End Function

    Private Shared Function text(parent As XElement, name As String, Optional ns As XNamespace = Nothing) As String
        ' Element looks at direct children only, and a ns of Nothing selects ordersns.
        Dim el As XElement = parent.Element(If(ns, ordersns) + name)
        Return If(el Is Nothing, "", el.Value)
    End Function
End Class
