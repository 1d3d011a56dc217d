Imports System.Globalization
Imports System.IO
Imports System.Net
Imports System.Text
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq

Namespace BigCommerce.RestApi.Core
    ''' <summary>
    ''' Client for a store's v2 REST API at {url}/api/v2, signed in with Basic user:key. Replies are
    ''' JSON; an empty list comes back as 204 with no body. A refusal is thrown with the store's
    ''' message.
    ''' </summary>
    Public Class BigCommerceRestApi
        Private ReadOnly apikey As String
        Private ReadOnly apiuser As String
        Private ReadOnly apiurl As String

        ''' <summary>
        ''' Sub-resources such as order.products arrive as {url, resource} links, which the model's
        ''' link arrays can't take: such members are skipped and the rest of the object is read.
        ''' </summary>
        Private Shared ReadOnly settings As New JsonSerializerSettings With {
            .DateParseHandling = DateParseHandling.None,
            .Error = Sub(sender, args) args.ErrorContext.Handled = True}

        Public Sub New(key As String, user As String, url As String)
            apikey = key
            apiuser = user
            apiurl = url.TrimEnd("/"c)
            If Not apiurl.EndsWith("/api/v2") Then apiurl &= "/api/v2"
        End Sub

        ''' <summary>All orders created between the two times, read 250 to a page.</summary>
        Public Function GetOrdersByDateRange(from As Date, [to] As Date) As List(Of order)
            Dim orders As New List(Of order)
            Dim page As Integer = 1
            Do
                Dim batch As List(Of order) = callapi(Of List(Of order))("GET", "/orders?min_date_created=" & iso(from) & "&max_date_created=" & iso([to]) & "&limit=250&page=" & page, Nothing)
                If batch Is Nothing Then Exit Do
                orders.AddRange(batch)
                If batch.Count < 250 Then Exit Do
                page += 1
            Loop
            Return orders
        End Function

        ''' <summary>The order's shipping addresses.</summary>
        Public Function GetAddresses(orderId As String) As List(Of Address)
            Return If(callapi(Of List(Of Address))("GET", "/orders/" & orderId & "/shipping_addresses", Nothing), New List(Of Address))
        End Function

        ''' <summary>The order's product lines.</summary>
        Public Function GetProducts(orderId As String) As List(Of Product)
            Return If(callapi(Of List(Of Product))("GET", "/orders/" & orderId & "/products", Nothing), New List(Of Product))
        End Function

        ''' <summary>
        ''' Creates a shipment of the record's lines (prodid, qty) to its shipping address
        ''' (addressid) with the tracking number and provider.
        ''' </summary>
        Public Sub setTracking(orderId As String, carrier As String, tracking As String, r As ecommerce.record)
            Dim items As New JArray
            For Each d As ecommerce.details In r.itemdetails
                If d IsNot Nothing Then items.Add(New JObject(New JProperty("order_product_id", CInt(d.prodid)), New JProperty("quantity", CInt(Val(d.qty)))))
            Next
            Dim shipment As New JObject(New JProperty("order_address_id", CInt(r.addressid)),
                                        New JProperty("tracking_number", tracking),
                                        New JProperty("shipping_provider", carrier),
                                        New JProperty("items", items))
            callapi(Of JObject)("POST", "/orders/" & orderId & "/shipments", shipment.ToString)
        End Sub

        Private Shared Function iso(d As Date) As String
            Return Uri.EscapeDataString(d.ToString("yyyy-MM-dd'T'HH:mm:sszzz", CultureInfo.InvariantCulture))
        End Function

        Private Function callapi(Of T)(method As String, path As String, body As String) As T
            Dim request As HttpWebRequest = WebRequest.Create(apiurl & path)
            request.Method = method
            request.Accept = "application/json"
            request.Headers.Add("Authorization", "Basic " & Convert.ToBase64String(Encoding.UTF8.GetBytes(apiuser & ":" & apikey)))
            If body IsNot Nothing Then
                Dim bytes As Byte() = Encoding.UTF8.GetBytes(body)
                request.ContentType = "application/json"
                Using s As Stream = request.GetRequestStream()
                    s.Write(bytes, 0, bytes.Length)
                End Using
            End If
            Dim text As String
            Try
                Using response As WebResponse = request.GetResponse(), reader As New StreamReader(response.GetResponseStream(), Encoding.UTF8)
                    text = reader.ReadToEnd()
                End Using
            Catch ex As WebException When ex.Response IsNot Nothing
                Using reader As New StreamReader(ex.Response.GetResponseStream(), Encoding.UTF8)
                    text = reader.ReadToEnd()
                End Using
                Dim message As String = ex.Message
                Try
                    message = JArray.Parse(text)(0)("message").ToString
                Catch
                End Try
                Throw New Exception("BigCommerce: " & message, ex)
            End Try
            If text.Trim = "" Then Return Nothing
            Return JsonConvert.DeserializeObject(Of T)(text, settings)
        End Function
    End Class
End Namespace
