Imports System.IO
Imports System.Net
Imports System.Text
Imports System.Text.RegularExpressions
Imports Newtonsoft.Json.Linq
Public Class shopifyClient
    Dim shopifysite As String
    Dim shopifykey As String
    Dim shopifysecret As String
    Dim shopifypass As String
    Dim shopifytoken As String
    Dim lastresponseheaders As String
    Private Shared ReadOnly plusPtn As New Regex("\+")
    Private Shared ReadOnly exlamationPoint As New Regex("\!")
    Private Shared ReadOnly asteriskPtn As New Regex("\*")
    Private Shared ReadOnly pct7EPtn As New Regex("%7[e|E]")
    Private Shared ReadOnly pctSingleQuotePtn As New Regex("'")
    Private Shared ReadOnly pct2FPtn As New Regex("%2[f|F]")
    Public Property myowner As Windows.Forms.IWin32Window
    Public callcount As Integer = 0
    Public Sub New(site As String, key As String, pass As String, secret As String)
        shopifykey = key
        shopifysite = site
        shopifypass = pass
        shopifysecret = secret

    End Sub
    Public Overloads Function getordersbydate(dte As Date)
        ' The query starts five days before the given date. For example, the 10th gives
        ' created_at_min on the 5th, in sortable "s" format without offset.
        dte = dte.AddDays(-5)
        Dim s As String = callshopify("GET", "admin/orders.json?status=open&created_at_min=" & dte.ToString("s"), "")
        Dim rtn As ecommerce = Nothing

        Try
            Dim json As JObject = json_decode(s)
            ' Error bodies from callshopify reach here, so an "errors" key is shown to the user
            ' and the function returns Nothing.
            If json("errors") IsNot Nothing Then
                MsgBox(json("errors"))
                Return Nothing
            End If

            rtn = New ecommerce(json("orders").Count - 1)
            For k As Integer = 0 To rtn.records.Count - 1
                Dim msg As JObject = CType(json("orders")(k), JObject)
                ' Each order is parsed in its own Try, so one malformed order is logged and its
                ' slot left unset while the rest still load.
                Try
                    Dim r As ecommerce.record = New ecommerce.record()
                    r.email = msg("email").ToString()
                    r.source = "Shopify"
                    r.orderid = msg("id").ToString()
                    r.orderdate = msg("created_at").ToString()
                    r.status = msg("financial_status").ToString()
                    ' A missing customer or default_address is swallowed. Address fields read
                    ' before the failure keep their values and later ones stay unset.
                    Try
                        Dim z As JObject = CType(msg("customer")("default_address"), JObject)
                        r.attn = z("name").ToString()
                        r.address1 = z("address1").ToString()
                        ' A missing address2 falls back to an empty string instead of abandoning
                        ' the whole address.
                        Try
                            r.address2 = z("address2").ToString()
                        Catch ex As Exception
                            r.address2 = ""
                        End Try

                        r.city = z("city").ToString()
                        r.state = z("province_code").ToString()
                        r.zip = z("zip").ToString()
                        ' A missing phone falls back to an empty string instead of abandoning the
                        ' whole address.
                        Try
                            r.phone = z("phone").ToString()
                        Catch ex As Exception
                            r.phone = ""
                        End Try
                    Catch ex As Exception

                    End Try


                    r.total = CDbl(msg("total_price").ToString())
                    ' If any line item fails, itemdetails is not assigned, but numberitems keeps
                    ' the quantities summed so far.
                    Try
                        r.numberitems = 0
                        Dim dtl(msg("line_items").Count - 1) As ecommerce.details
                        Dim kdtl As Integer = 0
                        For Each c As JObject In msg("line_items")
                            dtl(kdtl) = New ecommerce.details
                            ' An empty SKU falls back to product_id. IIf evaluates both arguments,
                            ' so product_id is read even when a SKU exists.
                            dtl(kdtl).sku = CType(IIf(c("sku").ToString() = "", c("product_id").ToString(), c("sku").ToString()), String)
                            dtl(kdtl).desc = c("name").ToString()
                            dtl(kdtl).price = c("price").ToString()
                            ' This is the line item's own id, which updatetracking sends back as
                            ' the fulfilled line item.
                            dtl(kdtl).prodid = c("id").ToString()
                            dtl(kdtl).ozs = CDbl(c("grams").ToString()) / 28.3495
                            ' Quantities are summed across lines, so lines with quantities 3 and 2
                            ' give 5.
                            r.numberitems += CDbl(c("quantity").ToString())
                            kdtl += 1
                        Next
                        r.itemdetails = dtl
                    Catch ex As Exception

                    End Try


                    rtn.records(k) = r
                Catch ex As Exception
                    logit("Amazon.GetOrders" & ex.Message)
                End Try
            Next

        Catch ex As Exception
            logit("Amazon.GetOrders" & ex.Message)
        End Try

        Return rtn
    End Function
    ''' <summary>
    ''' Posts
    ''' {"fulfillment":{"tracking_number":...,"tracking_company":...,"line_items":[{"id":...}]}}.
    ''' The response is not examined.
    ''' </summary>
    Public Function updatetracking(r As ecommerce.record, tracking As String, carrier As String, method As String)
        Dim records As JObject = New JObject()
        Dim fulfillment As JObject = New JObject()
        fulfillment.Add("tracking_number", tracking) ' tracking info to update
        fulfillment.Add("tracking_company", carrier)
        Dim fulfommentItems As JArray = New JArray()
        ' Every line item of the record is included. r.itemdetails must not be Nothing, or the
        ' loop throws.
        For Each ids As ecommerce.details In r.itemdetails ' culls the product ids into the fulfillment parameter for the line items.
            Dim lineItemRecord As JObject = New JObject()
            lineItemRecord.Add("id", ids.prodid)
            fulfommentItems.Add(lineItemRecord)
        Next
        fulfillment.Add("line_items", fulfommentItems)
        records.Add("fulfillment", fulfillment)
        Dim s As String = callshopify("POST", "admin/orders/" & r.orderid & "/fulfillments.json", records.ToString)
    End Function
    Public Function UrlEncode(ByVal value As String, ByVal path As Boolean) As String
        Try
            ' Some method like HttpUtility.UrlEncode nor Server.UrlEncode convert correctly
            ' They convert the space into a + wich is wrong, + should be %20
            ' This only happens with non-ASCII characters.
            value = Uri.EscapeDataString(value)
        Catch ex As NotSupportedException
            ' Callers see a SystemException that wraps the original NotSupportedException.
            Throw New SystemException("Unsupported encoding", ex)
        End Try

        ' There are some chars that aren"t replaced with UrlEncode
        value = value.Replace(asteriskPtn.ToString(), "%2A")
        value = value.Replace(pct7EPtn.ToString(), "~")
        ' The single quote isn"t converted when it is using as apostrophe, but is when used as quote.
        ' It is better encode it always because can be a hack attempt when invalid quotes are used
        value = value.Replace(pctSingleQuotePtn.ToString(), "%27")

        ' not converted
        value = value.Replace(exlamationPoint.ToString(), "%21")
        ' Parentheses are encoded explicitly, so "a(b)" becomes "a%28b%29".
        value = value.Replace("(", "%28")
        value = value.Replace(")", "%29")

        If path Then
            ' Only when the string can be a path the slash should be conserved
            value = value.Replace(pct2FPtn.ToString(), "/")
        End If

        Return value
    End Function
    ''' <summary>
    ''' Only scope and redirect_uri are escaped. Site and key are inserted as given, so they must
    ''' not contain '&amp;', '?' or spaces. The redirect_uri is added only when it is non-empty.
    ''' </summary>
    Public Function getAuthorizeUrl(scope As String, redir As String)
        Dim au As String = "http://" + shopifysite + "/admin/oauth/authorize?client_id=" + shopifykey + "&scope=" + UrlEncode(scope, False)
        If redir <> "" Then
            au += "&redirect_uri=" + UrlEncode(redir, False)
        End If
        Return au
    End Function
    Public Sub IEbrowserFix()
        Try
            ' There are a couple of versions for the <meta> tag which sets the Internet Explorer rendering Mode and so which Javascript version to use. 
            '  From MSDN In the META elements, the most recent use of the visible X-UA-Compatible META element is: <META HTTP-EQUIV="X-UA-Compatible" CONTENT="IE=edge">. 
            ' Alternatively, one can set the page to render in a specific Mode by taking it out of Standards mode using: <META HTTP-EQUIV="X-UA-Compatible" CONTENT="IE=5">. 
            ' The 5 in the above example can be replaced with 7, 8, 9, 10, 11 or Edge and the page will render in the Compatibility View for the given version of the browser. 
            Dim is64bit = Environment.Is64BitOperatingSystem
            Dim keyName As String = ""
            ' A 64-bit OS uses the Wow6432Node view, whose settings apply to 32-bit processes.
            ' Writing under LocalMachine needs administrator rights, and a failure surfaces
            ' through the catch message below.
            If is64bit Then
                keyName = "SOFTWARE\Wow6432Node\Microsoft\Internet Explorer\MAIN\FeatureControl\FEATURE_BROWSER_EMULATION"
            Else
                keyName = "SOFTWARE\Microsoft\Internet Explorer\MAIN\FeatureControl\FEATURE_BROWSER_EMULATION"
            End If
            ' The key is opened read-only first and created only when it is missing.
            Dim regKey As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.LocalMachine.OpenSubKey(keyName, False)
            If regKey Is Nothing Then
                regKey = Microsoft.Win32.Registry.LocalMachine.CreateSubKey(keyName)
            End If
            If regKey IsNot Nothing Then
                ' Argument 0 is the path of the running executable, so the registry value is named
                ' after its file name, e.g. "app.exe".
                Dim path As String = Environment.GetCommandLineArgs()(0)
                Dim DemoExeName As String = IO.Path.GetFileName(path)

                ' When no subkey named after the executable exists, MyAppKey becomes the feature
                ' key itself, opened writable, and the value named after the executable is written
                ' there.
                Dim MyAppKey As Microsoft.Win32.RegistryKey = regKey.OpenSubKey(DemoExeName)
                If MyAppKey Is Nothing Then
                    regKey = Microsoft.Win32.Registry.LocalMachine.OpenSubKey(keyName, True)
                    MyAppKey = Microsoft.Win32.Registry.LocalMachine.CreateSubKey(keyName, Microsoft.Win32.RegistryKeyPermissionCheck.ReadWriteSubTree)
                End If
                Dim osVer As Version = Environment.OSVersion.Version
                ' The values select IE9, IE10 and IE8 emulation. Without an application manifest,
                ' later Windows versions also report 6.2, so they take the Win8 branch.
                If osVer.Major = 6 And osVer.Minor = 1 Then 'for Win7
                    MyAppKey.SetValue(DemoExeName, 9000, Microsoft.Win32.RegistryValueKind.DWord)
                ElseIf osVer.Major = 6 And osVer.Minor = 2 Then 'for Win8
                    MyAppKey.SetValue(DemoExeName, 10000, Microsoft.Win32.RegistryValueKind.DWord)
                ElseIf osVer.Major = 5 And osVer.Minor = 1 Then 'for WinXP
                    MyAppKey.SetValue(DemoExeName, 8000, Microsoft.Win32.RegistryValueKind.DWord)
                Else
                    ' An unsupported version only gets a message. No value is written, but
                    ' MyAppKey is still closed.
                    MessageBox.Show("Your Operating System is not supported!" & Chr(13) + Chr(10) & "Please Contact support")
                End If
                MyAppKey.Close()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message & Chr(13) + Chr(10) & "You need to run as Administrator to alter the registry")
        End Try
    End Sub
    ''' <summary>
    ''' Returns True when GetResponse succeeds and the body decodes. GetResponse throws for 4xx and
    ''' 5xx statuses, so those, like any other exception, show a message and return False.
    ''' </summary>
    Public Function requestAccess() As Boolean
        ' Foundational lessons in working with Tls
        ' Before anybody starts using Tls, you should understand the following things:
        '
        '1) A Tls connection starts out unencrypted, and stays that way until encryption is established.
        '2) When a client connects to a server, the client sends a "ClientHello" message to the server that lists the capabilities that the client will support.
        '3) The server determines which encryption scheme that will be used and responds in a "SeverHello" message.
        '4) From that point on the client or the server can ask for a renegotiation of encryption parameters.
        '5) A client certificate may need to be furnished in the client hello message or sent when requested by a renegotiation.
        '6) Server certificates are required by default and must be validated by the client.
        '6a) Bad certificates can be accepted by the client using the ServicePointManager.ServerCertificateValidationCallback delegate.
        '7) Starting a conversation with a server using http will silently fail if the connection is later encrypted with https.
        '8) Closing the StreamReader.ReadToEnd stream will close the underlying NetworkStream and terminate the connection.
        ' Tls/Ssl Preliminary actions.
        ' *** Do not clear the client certificate cache as this disables Session Resumption Handshake protocol during Tls negotiations.
        '     Calling HttpWebRequest.ClientCertificates.Add automatically caches the certificate. The certificate is identified by the Url.
        '     Setting ServicePointManager.CheckCertificateRevocationList to True All revocation lists will be checked for accessed hosts.
        '     Setting ServicePointManager.SecurityProtocol To SecurityProtocolType.Tls will Not attempt a connection using Ssl3.
        '     Setting ServicePointManager.Expect100Continue To True establishes an encrypted connection so a certificate can be sent to the server.
        '          Specifying "Expect100Continue:False" in the web.config file is required for the "Ftp over SSL/TLS" called "Explicit" mode.
        '     *** IMPORTANT WARNING ***
        '     Adding a handler to the ServicePointManager.ServerCertificateValidationCallback Is akin to disabling certificate validation.
        '     *** IMPORTANT WARNING ***
        ServicePointManager.SecurityProtocol = SecurityProtocolType.Tls Or SecurityProtocolType.Tls12
        ServicePointManager.Expect100Continue = True
        ServicePointManager.ServerCertificateValidationCallback = Function(a, b, c, d) d = System.Net.Security.SslPolicyErrors.None
        Dim test1 = HttpWebRequest.Create("https://" + shopifysite + "/admin/api/2022-07/orders.json?status=any")
        test1.ContentType = "application/Json"
        ' The key is sent as the access token header, the same as in callshopify.
        test1.Headers.Add("X-Shopify-Access-Token", shopifykey)
        test1.Method = "GET"
        Try
            Dim r As HttpWebResponse = CType(test1.GetResponse(), HttpWebResponse)
            Dim s As String = Nothing
            Using stream As Stream = r.GetResponseStream()
                Dim receive As New StreamReader(stream)
                s = receive.ReadToEnd()
                receive.Close()
            End Using
            Dim json = json_decode(s)
            Return True
        Catch ex As Exception

            MsgBox("An error Ocurred:" & ex.Message)
            Return False
        End Try
    End Function
    Public Function getAccessToken(Optional code As String = "TEMP_TOKEN")
        ' step2
        Dim url As String = "https://" + shopifysite + "/admin/oauth/access_token"
        ' callshopify sends its body as JSON.
        Dim params As String = New JObject(New JProperty("client_id", shopifykey), New JProperty("client_secret", shopifypass), New JProperty("code", code)).ToString
        Dim s As String = callshopify("POST", "admin/oauth/access_token", params)
        Dim json As JObject = CType(Newtonsoft.Json.JsonConvert.DeserializeObject(s), JObject)
        ' On success the token is stored in shopifytoken and returned. Otherwise, with no reply
        ' too, "" is returned and the stored token is unchanged.
        If json IsNot Nothing AndAlso json("access_token") IsNot Nothing Then
            shopifytoken = json("access_token").ToString
            Return json("access_token").ToString
        Else
            Return ""
        End If
    End Function
    ''' <summary>
    ''' The call-limit header has the form "made/limit". For "32/40", callsMade gives "32",
    ''' callLimit gives "40", and callsLeft gives 8.
    ''' </summary>
    Public Function callsMade()
        Return shopApiCallLimitParam(0)
    End Function
    Public Function callLimit()
        Return shopApiCallLimitParam(1)
    End Function

    Public Function callsLeft(response_headers)
        Return callLimit() - callsMade()
    End Function

    Private Function GetCredential(ByVal url As String) As CredentialCache
        Dim cc As New CredentialCache()
        cc.Add(New Uri(url), "Basic", New NetworkCredential(shopifykey, shopifysecret))
        Return cc
    End Function
    Private Function alwaysallow()
        Return True
    End Function
    ''' <summary>
    ''' Returns the response body on success, the error body on an HTTP error status, and "" on
    ''' other request failures. If an exception escapes the inner handler, the function returns
    ''' Nothing.
    ''' </summary>
    Public Function callshopify(method As String, action As String, parms As String)
        Try
            Dim s As String = ""

            Try
                ServicePointManager.SecurityProtocol = SecurityProtocolType.Tls Or SecurityProtocolType.Tls12
                ServicePointManager.Expect100Continue = True
                ServicePointManager.ServerCertificateValidationCallback = Function(a, b, c, d) d = System.Net.Security.SslPolicyErrors.None
                Dim url As String = "https://" + shopifysite + "/" + action
                Dim request As HttpWebRequest = HttpWebRequest.Create(url)
                request.Headers.Add("X-Shopify-Access-Token", shopifykey)
                request.ContentType = "application/json"
                request.Method = method
                ' ToUpper lets "post" or "put" also send a body. For GET, parms is ignored.
                If (method.ToUpper() = "POST") Or (method.ToUpper() = "PUT") Then
                    ' The body must be written before GetResponse, because the request is sent
                    ' once the request stream is opened. Headers and method are set above for that
                    ' reason.
                    Dim byteMessage = New UTF8Encoding().GetBytes(parms)
                    Dim requestStream As Stream = request.GetRequestStream()
                    requestStream.Write(byteMessage, 0, byteMessage.Length)
                    requestStream.Close()
                End If

                Dim response As HttpWebResponse = CType(request.GetResponse(), HttpWebResponse)
                Dim receiveStream As Stream = response.GetResponseStream()
                Dim readStream As New StreamReader(receiveStream, System.Text.Encoding.UTF8)

                s = readStream.ReadToEnd()
                readStream.Close()
                response.Close()
                Return s
            Catch ex As WebException
                ' Only protocol errors carry a server response. Timeouts and connection failures
                ' leave s empty.
                If ex.Status = System.Net.WebExceptionStatus.ProtocolError Then
                    Using rs As WebResponse = ex.Response
                        Dim hrs As HttpWebResponse = CType(rs, HttpWebResponse)
                        Console.WriteLine(hrs.StatusCode)
                        Try
                            For i = 0 To rs.Headers.Count - 1
                                Console.WriteLine(rs.Headers.GetKey(i) & "=" & rs.Headers.GetValues(i)(0))
                            Next
                        Catch ex1 As Exception

                        End Try

                        Try
                            Using sr2 As New StreamReader(rs.GetResponseStream())
                                ' The error body is kept in s, so callers receive the server's
                                ' error JSON instead of an empty string.
                                s = sr2.ReadToEnd()
                                Console.WriteLine(sr2.ReadToEnd() & "Status Description = " & hrs.StatusDescription)
                            End Using
                        Catch
                            Console.WriteLine("Exception")
                        End Try

                    End Using
                End If
            Catch ex2 As Exception
                Console.WriteLine(ex2.Message)
            End Try

            Return s
        Catch ex As Exception
            Console.WriteLine(ex.Message)
        End Try
    End Function
    ''' <summary>
    ''' Throws if lastresponseheaders is Nothing. index 0 selects the part before '/', and index 1
    ''' the part after it.
    ''' </summary>
    Private Function shopApiCallLimitParam(ByVal index)
        If Nothing Is lastresponseheaders Then
            Throw New Exception("Cannot be called before an API call.")
        End If
        Dim params As String() = lastresponseheaders("http_x_shopify_shop_api_call_limit").ToString().Split("/"c)
        Return params(index)
    End Function

End Class

Class ShopifyCurlException
    Inherits Exception

End Class

Class ShopifyApiException
    Inherits Exception

    Protected method As String
    Protected path As String
    Protected params As String
    Protected response_headers As Dictionary(Of String, String)
    Protected response As Dictionary(Of String, String)

    ''' <summary>
    ''' Stores the request and response details and returns the JSON of the whole object. Entries
    ''' are concatenated only when the response has an "errors" key; otherwise the object is logged.
    ''' </summary>
    Public Function __construct(ByVal method As String, ByVal path As String, ByVal params As String, ByVal response_headers As Dictionary(Of String, String), ByVal response As Dictionary(Of String, String))
        Me.method = method
        Me.path = path
        Me.params = params
        Me.response_headers = response_headers
        Me.response = response
        Dim s As String = ""
        If response("errors") IsNot Nothing Then

            For Each kvp As KeyValuePair(Of String, String) In response
                s &= kvp.Key & ":" & Newtonsoft.Json.JsonConvert.SerializeObject(kvp.Value) & vbCrLf
            Next
        Else
            logit("ShopifyError:" & Newtonsoft.Json.JsonConvert.SerializeObject(Me))
        End If
        Return Newtonsoft.Json.JsonConvert.SerializeObject(Me)
    End Function

    Public Function getMethod()
        Return method
    End Function

    Public Function getPath()
        Return path
    End Function

    Public Function getParams()
        Return params
    End Function

    Public Function getResponseHeaders()
        Return response_headers
    End Function

    Public Function getResponse()
        Return response
    End Function
End Class
