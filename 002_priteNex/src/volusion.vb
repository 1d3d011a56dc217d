' Reads orders from a storefront's XML web service and writes shipment tracking back to it,
' turning each order into an ecommerce record with line items. Each request URL is built from a
' template by replacing @SITE, @USER, @PASS and, where present, @ID with site, email, password and
' an id, so those public fields must be set first. callserver performs the GET and parses the
' reply as XML; count, test, getorders and getorder all rely on it. updatetracking instead uploads
' an XML body to the import template. Reading failures mostly leave a field unset, but a few
' required elements abort the whole call.
Imports System.Xml
Imports System.Net
Imports System.Text
Imports Newtonsoft.Json.Linq
Public Class volusion

    ''' <summary>
    ''' Template listing orders whose OrderStatus is New; count, test and getorders use it, so
    ''' getorders only ever sees new orders.
    ''' </summary>
    Dim ordersurl As String = "https://@SITE/net/WebService.aspx?Login=@USER&EncryptedPassword=@PASS&API_Name=Generic\Orders&SELECT_Columns=*&WHERE_Column=o.OrderStatus&WHERE_Value=New"

    Dim orderurl As String = "https://@SITE/net/WebService.aspx?Login=@USER&EncryptedPassword=@PASS&API_Name=Generic\Orders&SELECT_Columns=*&WHERE_Column=o.OrderId&WHERE_Value=@ID"

    ''' <summary>
    ''' Template selecting one customer by CustomerID; getorders uses it to fetch each order's email
    ''' address.
    ''' </summary>
    Dim customerurl As String = "https://@SITE/net/WebService.aspx?Login=@USER&EncryptedPassword=@PASS&API_Name=Generic\Customers&SELECT_Columns=*&WHERE_Column=CustomerID&WHERE_Value=@ID"

    ''' <summary>
    ''' Import endpoint used by updatetracking; the tracking XML travels in the request body rather
    ''' than in the query string.
    ''' </summary>
    Dim trackingurl As String = "https://@SITE/net/WebService.aspx?Login=@USER&EncryptedPassword=@PASS&Import=Insert-Update"

    ''' <summary>
    ''' Login values substituted into every template; password is placed in the EncryptedPassword
    ''' query parameter exactly as given.
    ''' </summary>
    Public email, password, site As String


    ''' <summary>
    ''' Downloads the reply as bytes, decodes them as UTF-8 and loads them into an XmlDocument.
    ''' Network errors and malformed XML throw to the caller, and nothing is retried.
    ''' </summary>
    Private Function callserver(ByVal url As String) As XmlDocument

        Dim content As String
        Using wclient As WebClient = New WebClient
            content = System.Text.Encoding.UTF8.GetString(wclient.DownloadData(url))
        End Using

        Dim doc As XmlDocument = New XmlDocument
        doc.LoadXml(content)

        Return doc

    End Function
    ''' <summary>
    ''' Returns an ecommerce sized from the number of xmldata/Orders elements whose OrderStatus is
    ''' New, without mapping any order. tm is parsed, so an unparseable value throws, but the
    ''' resulting date is not used.
    ''' </summary>
    Public Function count(tm As String) As ecommerce

        Dim orderurl As String = ordersurl.Replace("@SITE", site).Replace("@USER", email).Replace("@PASS", password)

        Dim start As Date = Date.Parse(tm)

        Dim doc As XmlDocument = callserver(orderurl)

        ' The count minus one is passed: 3 matching orders give New ecommerce(2), and none gives
        ' New ecommerce(-1).
        Dim odr As ecommerce = New ecommerce(doc.SelectNodes("xmldata/Orders[OrderStatus = 'New']").Count - 1)

        Return odr

    End Function
    ''' <summary>
    ''' Reports whether the order list can be fetched and parsed: True when no exception occurs, and
    ''' False on any exception.
    ''' </summary>
    Public Function test()
        Try
            Dim orderurl As String = ordersurl.Replace("@SITE", site).Replace("@USER", email).Replace("@PASS", password)
            Dim doc As XmlDocument = callserver(orderurl)
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Posts one tracking entry and marks the order shipped. It returns True when the upload does
    ''' not throw; otherwise it logs the message and returns False.
    ''' </summary>
    Public Function updatetracking(r As ecommerce.record, tracking As String, carrier As String, method As String)

        Try
            Dim or_id As String = r.orderid
            Dim track As String = "<?xml version=""1.0"" encoding=""utf-8"" ?><xmldata><TrackingNumbers><gateway>@CARRIER</gateway> <MarkOrderShipped>true</MarkOrderShipped> <OrderID>@ORDER</OrderID>  <TrackingNumber>@TRACKING</TrackingNumber> </TrackingNumbers></xmldata>"
            ' Values are inserted with plain Replace and no XML escaping, so a carrier, order id
            ' or tracking text containing characters such as & or < yields an invalid body.
            track = track.Replace("@CARRIER", carrier).Replace("@ORDER", or_id).Replace("@TRACKING", tracking)

            Dim updateurl As String = trackingurl.Replace("@SITE", site).Replace("@USER", email).Replace("@PASS", password)

            Using updateClient As WebClient = New WebClient
                ' WebClient.UploadData sends the body with its default method, POST. The reply is
                ' not inspected, so any response that does not throw counts as success.
                updateClient.UploadData(updateurl, Encoding.UTF8.GetBytes(track))
            End Using

            Return True

        Catch ex As Exception
            logit("Uopdating Tracking:" & ex.Message)
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Maps every order in the New-status list into a record, making one customer lookup per order.
    ''' tm is parsed but not otherwise used, so an unparseable value throws before any request is
    ''' made.
    ''' </summary>
    Public Function getorders(tm As String) As ecommerce

        Dim orderurl As String = ordersurl.Replace("@SITE", site).Replace("@USER", email).Replace("@PASS", password)

        Dim start As Date = Date.Parse(tm)

        Dim doc As XmlDocument = callserver(orderurl)

        Dim odr As ecommerce = New ecommerce(0)

        ' Each child of the root element is treated as an order; a child that is not an element
        ' would fail the cast.
        For Each xml_Order As XmlElement In doc.DocumentElement.ChildNodes

            ' OrderDate is required: a missing element or an unparseable date throws and aborts
            ' the whole list.
            Dim oDate As Date = Date.Parse(xml_Order("OrderDate").InnerText)

            ' When slot 0 is still Nothing, the first order fills it; each later order grows the
            ' array by one before being written at the last index.
            If Not odr.records(0) Is Nothing Then ReDim Preserve odr.records(odr.records.Length)

            odr.records(odr.records.Length - 1) = New ecommerce.record

            odr.records(odr.records.Length - 1).account = New JObject
            odr.records(odr.records.Length - 1).account.Add("Email", email)
            odr.records(odr.records.Length - 1).account.Add("Password", password)
            odr.records(odr.records.Length - 1).account.Add("Site", site)

            odr.records(odr.records.Length - 1).orderid = xml_Order("OrderID").InnerText


            ' Email comes from a second request per order. Any failure there is written to the
            ' console and leaves email unset, but the order is still kept.
            Try
                Dim customerid As String = xml_Order("CustomerID").InnerText
                Dim cusurl As String = customerurl.Replace("@SITE", site).Replace("@USER", email).Replace("@PASS", password).Replace("@ID", customerid)

                Dim custab As XmlDocument = callserver(cusurl)

                odr.records(odr.records.Length - 1).email = custab.DocumentElement("Customers")("EmailAddress").InnerText
            Catch ex As Exception
                Console.WriteLine(ex.Message)
            End Try


            ' Each optional field sits in its own Try because indexing a missing element returns
            ' Nothing, and reading InnerText then throws; a missing element just leaves that field
            ' unset.
            Try
                odr.records(odr.records.Length - 1).attn = xml_Order("ShipFirstName").InnerText & " " & xml_Order("ShipLastName").InnerText
            Catch ex As Exception

            End Try
            Try
                odr.records(odr.records.Length - 1).orderdate = oDate
            Catch ex As Exception

            End Try
            Try
                odr.records(odr.records.Length - 1).company = xml_Order("ShipCompanyName").InnerText
            Catch ex As Exception

            End Try
            Try
                ' attn falls back to company when it is Nothing or empty, since for strings
                ' Nothing = "" is True. If both name elements exist but are blank, attn is a
                ' single space and no fallback happens.
                If odr.records(odr.records.Length - 1).attn = "" Then odr.records(odr.records.Length - 1).attn = odr.records(odr.records.Length - 1).company
            Catch ex As Exception

            End Try
            ' A missing ShipAddress1 stores a fixed placeholder text instead of leaving the field
            ' unset.
            Try
                odr.records(odr.records.Length - 1).address1 = xml_Order("ShipAddress1").InnerText
            Catch ex As Exception
                odr.records(odr.records.Length - 1).address1 = "NO ADDRESS ON ORDER"
            End Try
            Try
                odr.records(odr.records.Length - 1).address2 = xml_Order("ShipAddress2").InnerText
            Catch ex As Exception

            End Try
            Try
                odr.records(odr.records.Length - 1).address3 = xml_Order("ShipAddress3").InnerText
            Catch ex As Exception

            End Try
            ' ShipCity is not guarded, so an order without it throws out of the method and no
            ' records are returned.
            odr.records(odr.records.Length - 1).city = xml_Order("ShipCity").InnerText
            Try
                odr.records(odr.records.Length - 1).state = xml_Order("ShipState").InnerText
            Catch ex As Exception

            End Try
            Try
                odr.records(odr.records.Length - 1).zip = xml_Order("ShipPostalCode").InnerText
            Catch ex As Exception

            End Try

            ' Items start with one empty slot. The first OrderDetails child fills it and each
            ' further one grows the array, so three detail nodes give indexes 0-2; an order
            ' without details keeps one Nothing entry.
            ReDim odr.records(odr.records.Length - 1).itemdetails(0)

            For Each cnode As XmlElement In xml_Order.ChildNodes
                If cnode.Name = "OrderDetails" Then
                    If Not odr.records(odr.records.Length - 1).itemdetails(0) Is Nothing Then ReDim Preserve odr.records(odr.records.Length - 1).itemdetails(odr.records(odr.records.Length - 1).itemdetails.Length)
                    Dim i As Integer = odr.records(odr.records.Length - 1).itemdetails.Length - 1

                    odr.records(odr.records.Length - 1).itemdetails(i) = New ecommerce.details
                    Try
                        odr.records(odr.records.Length - 1).itemdetails(i).prodid = cnode("ProductID").InnerText
                    Catch ex As Exception

                    End Try
                    Try
                        odr.records(odr.records.Length - 1).itemdetails(i).sku = cnode("ProductCode").InnerText
                    Catch ex As Exception
                        ' sku falls back to ProductID when ProductCode is missing; if ProductID is
                        ' also missing, this fallback throws out of the method.
                        odr.records(odr.records.Length - 1).itemdetails(i).sku = cnode("ProductID").InnerText
                    End Try
                    Try
                        odr.records(odr.records.Length - 1).itemdetails(i).qty = cnode("Quantity").InnerText
                    Catch ex As Exception

                    End Try

                    Try
                        odr.records(odr.records.Length - 1).itemdetails(i).desc = cnode("ProductName").InnerText
                    Catch ex As Exception

                    End Try
                    Try
                        odr.records(odr.records.Length - 1).itemdetails(i).price = cnode("ProductPrice").InnerText
                    Catch ex As Exception

                    End Try
                    ' ProductWeight is read unguarded, so a detail without it aborts the whole
                    ' call.
                    odr.records(odr.records.Length - 1).itemdetails(i).ozs = cnode("ProductWeight").InnerText

                End If
            Next

            odr.records(odr.records.Length - 1).itemdetails = odr.records(odr.records.Length - 1).itemdetails

            odr.records(odr.records.Length - 1).addressid = "1"
            odr.records(odr.records.Length - 1).source = "Volusion"
            ' OrderStatus is read unguarded, like ShipCity.
            odr.records(odr.records.Length - 1).status = xml_Order("OrderStatus").InnerText

        Next

        Return odr
    End Function

    ''' <summary>
    ''' Fetches one order by id and maps it the same way getorders does, but without the customer
    ''' email lookup. Returns Nothing when the reply's root has a Success child.
    ''' </summary>
    Public Function getorder(OrderId As String) As ecommerce.record

        ' Me.orderurl refers to the field, while the local variable of the same name holds the
        ' filled-in URL.
        Dim orderurl As String = Me.orderurl.Replace("@SITE", site).Replace("@USER", email).Replace("@PASS", password).Replace("@ID", OrderId)

        Dim doc As XmlDocument = callserver(orderurl)

        ' A Success element under the root is taken to mean the reply carries no order data.
        If Not doc.DocumentElement("Success") Is Nothing Then
            Return Nothing
        End If

        Dim odr As ecommerce = New ecommerce(0)

        For Each xml_Order As XmlElement In doc.DocumentElement.ChildNodes

            Dim oDate As Date = Date.Parse(xml_Order("OrderDate").InnerText)

            ' Unlike getorders, this grows the array unconditionally, so the record goes to the
            ' index after the constructor's last slot. The return inside the loop reads that last
            ' index.
            ReDim Preserve odr.records(odr.records.Length)

            odr.records(odr.records.Length - 1) = New ecommerce.record

            odr.records(odr.records.Length - 1).account = New JObject
            odr.records(odr.records.Length - 1).account.Add("Email", email)
            odr.records(odr.records.Length - 1).account.Add("Password", password)
            odr.records(odr.records.Length - 1).account.Add("Site", site)

            odr.records(odr.records.Length - 1).orderid = xml_Order("OrderID").InnerText


            Try
                odr.records(odr.records.Length - 1).attn = xml_Order("ShipFirstName").InnerText & " " & xml_Order("ShipLastName").InnerText
            Catch ex As Exception

            End Try
            Try
                odr.records(odr.records.Length - 1).orderdate = oDate
            Catch ex As Exception

            End Try
            Try
                odr.records(odr.records.Length - 1).company = xml_Order("ShipCompanyName").InnerText
            Catch ex As Exception

            End Try
            Try
                If odr.records(odr.records.Length - 1).attn = "" Then odr.records(odr.records.Length - 1).attn = odr.records(odr.records.Length - 1).company
            Catch ex As Exception

            End Try
            Try
                odr.records(odr.records.Length - 1).address1 = xml_Order("ShipAddress1").InnerText
            Catch ex As Exception
                odr.records(odr.records.Length - 1).address1 = "NO ADDRESS ON ORDER"
            End Try
            Try
                odr.records(odr.records.Length - 1).address2 = xml_Order("ShipAddress2").InnerText
            Catch ex As Exception

            End Try
            Try
                odr.records(odr.records.Length - 1).address3 = xml_Order("ShipAddress3").InnerText
            Catch ex As Exception

            End Try
            odr.records(odr.records.Length - 1).city = xml_Order("ShipCity").InnerText
            Try
                odr.records(odr.records.Length - 1).state = xml_Order("ShipState").InnerText
            Catch ex As Exception

            End Try
            Try
                odr.records(odr.records.Length - 1).zip = xml_Order("ShipPostalCode").InnerText
            Catch ex As Exception

            End Try

            ReDim odr.records(odr.records.Length - 1).itemdetails(0)

            For Each cnode As XmlElement In xml_Order.ChildNodes
                If cnode.Name = "OrderDetails" Then
                    If Not odr.records(odr.records.Length - 1).itemdetails(0) Is Nothing Then ReDim Preserve odr.records(odr.records.Length - 1).itemdetails(odr.records(odr.records.Length - 1).itemdetails.Length)
                    Dim i As Integer = odr.records(odr.records.Length - 1).itemdetails.Length - 1

                    odr.records(odr.records.Length - 1).itemdetails(i) = New ecommerce.details
                    Try
                        odr.records(odr.records.Length - 1).itemdetails(i).prodid = cnode("ProductID").InnerText
                    Catch ex As Exception

                    End Try
                    Try
                        odr.records(odr.records.Length - 1).itemdetails(i).sku = cnode("ProductCode").InnerText
                    Catch ex As Exception
                        odr.records(odr.records.Length - 1).itemdetails(i).sku = cnode("ProductID").InnerText
                    End Try
                    Try
                        odr.records(odr.records.Length - 1).itemdetails(i).qty = cnode("Quantity").InnerText
                    Catch ex As Exception

                    End Try

                    Try
                        odr.records(odr.records.Length - 1).itemdetails(i).desc = cnode("ProductName").InnerText
                    Catch ex As Exception

                    End Try
                    Try
                        odr.records(odr.records.Length - 1).itemdetails(i).price = cnode("ProductPrice").InnerText
                    Catch ex As Exception

                    End Try
                    ' ProductWeight is unguarded here too, so a missing element aborts the lookup.
                    odr.records(odr.records.Length - 1).itemdetails(i).ozs = cnode("ProductWeight").InnerText

                End If
            Next

            odr.records(odr.records.Length - 1).itemdetails = odr.records(odr.records.Length - 1).itemdetails

            odr.records(odr.records.Length - 1).addressid = "1"
            odr.records(odr.records.Length - 1).source = "Volusion"
            odr.records(odr.records.Length - 1).status = xml_Order("OrderStatus").InnerText


            ' Returns after the first order element, so only one order is mapped even if the reply
            ' lists more.
            Return odr.records(odr.records.Length - 1)
        Next

        ' Reached only when the root has no child elements; it returns slot 0 as New ecommerce(0)
        ' left it.
        Return odr.records(0)

    End Function

End Class
