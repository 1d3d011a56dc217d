' Fetches deliveries from a remote REST adapter over HTTPS with Basic authentication, turns them
' into ecommerce records, and posts tracking details back. callserver is the one transport. It
' joins site, svcurl and an action name, sends the parameter string as the body, and returns the
' reply text, which getorders parses with Json.NET. count and getorder are built on getorders, and
' updatetracking calls callserver directly. key, secret and site are read each time a request or
' record is built, so they must be set before any call.
Imports System.IO
Imports System.Net

Public Class clsKodak
    ''' <summary>
    ''' key and secret become the Basic user name and password of every request. getorders also
    ''' copies them, with site, into each record's account object.
    ''' </summary>
    Public key As String = ""
    Public secret As String = ""
    Public user As String = ""
    Public site As String = "https://d-bpi.kodak.com"
    Private svcurl As String = "/RESTAdapter/"

    ''' <summary>
    ''' The cache holds one Basic credential tied to the exact request URL, so it is offered for
    ''' Basic challenges on that address; a new cache is built for every request.
    ''' </summary>
    Private Function GetCredential(ByVal url As String) As CredentialCache
        Dim credentialCache As CredentialCache = New CredentialCache
        credentialCache.Add(New Uri(url), "Basic", New NetworkCredential(key, secret))
        Return credentialCache
    End Function
    Private Function callserver(ByVal method As String, action As String, parms As String) As Object
        Try
            Dim response As HttpWebResponse
            Dim l_content As String = ""
            Dim receiveStream As Stream
            Try
                ' These ServicePointManager settings are process-wide, so every later HTTP
                ' connection in the application also allows TLS 1.0 and 1.2 and uses Expect:
                ' 100-continue.
                ServicePointManager.SecurityProtocol = SecurityProtocolType.Tls Or SecurityProtocolType.Tls12
                ServicePointManager.Expect100Continue = True

                Dim l_url As String = site & svcurl & (action)
                Dim request As HttpWebRequest = CType(WebRequest.Create(l_url), HttpWebRequest)
                request.Credentials = GetCredential(l_url)
                request.ContentType = "application/json"
                request.Method = method
                If method.ToUpper = "POST" Or method.ToUpper = "PUT" Then
                    Dim requestWriter As Byte() = (New System.Text.UTF8Encoding).GetBytes(parms)

                    Dim postreqstream As System.IO.Stream = request.GetRequestStream
                    postreqstream.Write(requestWriter, 0, requestWriter.Length)
                    postreqstream.Close()
                    response = request.GetResponse
                    receiveStream = response.GetResponseStream()           ' Pipes the stream to a higher level stream reader with the required encoding format. 
                    Dim sr As StreamReader = New StreamReader(receiveStream, System.Text.Encoding.UTF8)
                    l_content = sr.ReadToEnd()
                    sr.Close()
                    response.Close()
                    Return l_content

                End If
                ' Every method other than POST or PUT ends up here, including the GET passed by
                ' getorders. WebClient.UploadString sends parms as a POST body, and the
                ' HttpWebRequest built above is left unused.
                Dim wc As New WebClient
                wc.Credentials = GetCredential(l_url)
                l_content = wc.UploadString(l_url, parms)
                Return l_content
            Catch webEx As WebException
                ' On an HTTP error status, the status and headers are written to the console. The
                ' WebException then reaches the caller, for an HTTP error as for a network failure.
                If (webEx.Status = WebExceptionStatus.ProtocolError) Then
                    response = webEx.Response
                    Using response

                        Dim httpResponse As HttpWebResponse = response
                        Console.WriteLine(CType(httpResponse.StatusCode, Integer))

                        Try
                            For i = 0 To response.Headers.Count - 1
                                Console.WriteLine(response.Headers.GetKey(i) + "=" + response.Headers.GetValues(i)(0))
                            Next
                        Catch e As Exception
                        End Try

                        Try
                            Using sr As StreamReader = New StreamReader(response.GetResponseStream())
                                Console.WriteLine("PArms=" + parms)
                                ' The body lands in l_content, but the Throw further down means it
                                ' is never returned to the caller.
                                l_content = sr.ReadToEnd()
                                Console.WriteLine(sr.ReadToEnd() + "Status Description = " + httpResponse.StatusDescription)

                            End Using
                        Catch e As Exception
                            Console.WriteLine("Exception")
                        End Try
                    End Using
                End If
                Throw
            Catch e As Exception
                ' Any non-web failure is only printed, and the function then returns l_content,
                ' which is normally still the empty string.
                Console.WriteLine(e.Message)
            End Try
            Return l_content
        Catch ex As WebException
            Throw
        Catch ex As Exception
            Console.WriteLine(ex.Message)
        End Try
    End Function
    ''' <summary>
    ''' Counts the filled slots of the record array from a getorders call with no delivery number.
    ''' Because getorders fills slots from index 0, an empty result gives 0.
    ''' </summary>
    Public Function count(tm As String) As Int16
        Dim c As ecommerce = getorders()
        Dim n As Int16 = 0
        For Each r In c.records
            If Not r Is Nothing Then n += 1
        Next
        Return n
    End Function
    ''' <summary>
    ''' With no argument, the delivery number sent is empty. If the first DeliveryExtract element is
    ''' of type String, an empty ecommerce is returned. Otherwise each element becomes one record,
    ''' and an element that fails to map is dropped without stopping the rest.
    ''' </summary>
    Public Function getorders(Optional deliverynumber As String = "") As Object
        Dim res = callserver("GET", "IO114DeliveryExtract", "{'Delivery':'" & deliverynumber & "'}")
        Dim jcontent As Newtonsoft.Json.Linq.JObject = Newtonsoft.Json.Linq.JObject.Parse(res)

        Dim cret As New priteNex.ecommerce(False)
        If jcontent("MT_IO0114_DeliveryExtract")("DeliveryExtract")(0).Type.ToString.Equals("String") Then
            Return New priteNex.ecommerce(False)
        Else
            For Each i As Newtonsoft.Json.Linq.JObject In jcontent("MT_IO0114_DeliveryExtract")("DeliveryExtract")
                Try
                    ' records(0) is read here, so records must hold a slot on entry. The array
                    ' grows by one only once slot 0 is filled, which keeps the last slot free: the
                    ' first delivery goes to index 0, and the second goes to index 1 after a grow
                    ' to length 2.
                    If Not cret.records(0) Is Nothing Then
                        ReDim Preserve cret.records(cret.records.Length)
                    End If
                    Dim rd As New ecommerce.record
                    rd.account = New Newtonsoft.Json.Linq.JObject
                    rd.account.Add("Key", key)
                    rd.account.Add("Secret", secret)
                    rd.account.Add("Site", site)
                    ' Json.NET tokens are converted to the String fields here, and a missing
                    ' property yields Nothing rather than an error.
                    rd.orderid = i("DeliveryNumber")
                    rd.company = i("ShipToName1")
                    rd.attn = i("ShipToName2")
                    rd.orderdate = Now()

                    rd.address1 = i("ShipToStreet")
                    rd.address2 = ""
                    rd.city = i("ShipToCity")
                    rd.state = i("ShipToState")
                    rd.zip = i("ShipToPostalCode")
                    rd.country = i("ShipToCountry")

                    Dim itm(0) As ecommerce.details
                    Dim k As Integer = 0

                    If Not i("DeliveryItem") Is Nothing Then
                        ' Individual order
                        If i("DeliveryItem").Type = Newtonsoft.Json.Linq.JTokenType.Array Then
                            For Each odr As Newtonsoft.Json.Linq.JObject In i("DeliveryItem").Children
                                ' Items use the same grow-by-one rule as records: slot 0 is filled
                                ' first, then each further element adds one slot and k points at
                                ' it, so three items give indexes 0, 1 and 2.
                                If Not itm(0) Is Nothing Then ReDim Preserve itm(itm.Length)
                                k = itm.Length - 1
                                itm(k) = New ecommerce.details
                                Try
                                    ' Every item overwrites comments, so the last item's
                                    ' CustomerPONumber is the one kept.
                                    rd.comments = odr("CustomerPONumber")
                                Catch ex As Exception
                                End Try
                                Try
                                    itm(k).prodid = odr("ItemNumber")
                                Catch ex As Exception
                                End Try
                                Try
                                    itm(k).sku = odr("MaterialNumber")
                                Catch ex As Exception
                                    itm(k).sku = ""
                                End Try
                                Try
                                    ' Quantity, price and weight are fixed at 1, 0 and 0 for every
                                    ' item, whatever the reply holds.
                                    itm(k).qty = 1
                                Catch ex As Exception
                                End Try
                                Try
                                    itm(k).desc = odr("MaterialDescription")
                                Catch ex As Exception
                                End Try
                                Try
                                    itm(k).price = 0
                                Catch ex As Exception
                                End Try
                                itm(k).ozs = 0

                            Next
                        Else

                            ' Are records dynamic?
                            For Each Str As Newtonsoft.Json.Linq.JProperty In i("DeliveryItem")

                                ' A single DeliveryItem object is walked property by property. k
                                ' stays 0, so every matched property fills the one details entry,
                                ' and the first CustomerPONumber wins.
                                If itm(k) Is Nothing Then itm(k) = New ecommerce.details
                                Try
                                    If Str.Name = "CustomerPONumber" And rd.comments Is Nothing Then rd.comments = Str.Value
                                Catch ex As Exception
                                End Try
                                Try
                                    If Str.Name = "ItemNumber" Then itm(k).prodid = Str.Value
                                Catch ex As Exception
                                End Try
                                Try
                                    If Str.Name = "MaterialNumber" Then itm(k).sku = Str.Value
                                Catch ex As Exception
                                    itm(k).sku = ""
                                End Try
                                Try
                                    itm(k).qty = 1
                                Catch ex As Exception
                                End Try
                                Try
                                    If Str.Name = "MaterialDescription" Then itm(k).desc = Str.Value
                                Catch ex As Exception
                                End Try
                                Try
                                    itm(k).price = 0
                                Catch ex As Exception
                                End Try
                                itm(k).ozs = 0
                            Next
                        End If
                        ' itemdetails is assigned only when DeliveryItem exists; otherwise it is
                        ' left unset.
                        rd.itemdetails = itm
                    End If

                    rd.addressid = "1"
                    rd.source = "Kodak"
                    rd.status = "Active"
                    cret.records(cret.records.Length - 1) = rd
                Catch ex As Exception
                    ' If mapping fails after the array grew, the empty last slot is trimmed, so
                    ' length 3 with slot 2 still Nothing becomes length 2. A failure on the first
                    ' record leaves slot 0 empty, which count and getorder treat as no orders.
                    If cret.records.Length > 1 AndAlso cret.records(cret.records.Length - 1) Is Nothing Then ReDim Preserve cret.records(cret.records.Length - 2)
                End Try
            Next
            Return cret
        End If
    End Function
    ''' <summary>
    ''' Looks up one delivery and returns only its first record. If it is not found, getorders is
    ''' called with no number until it comes back empty, and then the number is tried once more
    ''' before Nothing is returned.
    ''' </summary>
    Public Function getorder(id As String) As Object
        Dim c As New priteNex.ecommerce(False)
        Dim secondtime As Int16 = 0
        Do
            c = getorders(id)
            If Not c.records(0) Is Nothing Then
                modMain.myapp.updatestatus("Pulling kodak " + id)
                Return c.records(0)
            Else
                ' secondtime limits the retry to one, so the outer loop exits on the second miss.
                If secondtime <> 0 Then Exit Do
                secondtime += 1
                Do
                    modMain.myapp.updatestatus("clearing orders from kodak " & Now)
                    ' This inner loop repeats the unfiltered fetch for as long as it still yields
                    ' a first record.
                    c = getorders()
                Loop While Not c.records(0) Is Nothing
            End If
        Loop
        Return Nothing
    End Function
    Public Function updatetracking(orderid As String, tracking As String, carrier As String, method As String) As Object
        ' The four arguments become the id, tracking, carrier and method properties of a
        ' single-quoted JSON-style body, inserted as they are.
        Dim pm As String = "{'id':'" + orderid + "','tracking':'" + tracking + "','carrier':'" + carrier + "','method':'" + method + "'}"
        Dim content = callserver("POST", "IO114DeliveryTracking", pm)
        ' An HTTP error or a network failure reaches the caller as a WebException; False is
        ' returned when an empty reply comes back.
        Return Not String.IsNullOrEmpty(CStr(content))
    End Function
End Class
