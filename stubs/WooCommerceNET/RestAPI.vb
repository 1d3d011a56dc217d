' Stands in for WooCommerceNET.RestAPI (the WooCommerceNET library is not served by NuGet here):
' the store's REST address and keys, and the HTTP call the WCObjects make. Over https the key and
' secret go in a Basic Authorization header (or, when authorizedHeader is False, in the query as
' consumer_key/consumer_secret); over http the query carries OAuth 1.0a parameters signed with
' HMAC-SHA256 under secret & "&". A call runs when it is made and hands back a finished Task; an
' HTTP error faults the Task with an exception whose message is the store's reply.
Imports System.IO
Imports System.Net
Imports System.Security.Cryptography
Imports System.Text
Imports Newtonsoft.Json

Public Class RestAPI
    Private ReadOnly wc_url As String
    Private ReadOnly wc_key As String
    Private ReadOnly wc_secret As String
    Private ReadOnly wc_header As Boolean

    Public Sub New(url As String, key As String, secret As String, Optional authorizedHeader As Boolean = True)
        wc_url = If(url.EndsWith("/"), url, url & "/")
        wc_key = key
        wc_secret = secret
        wc_header = authorizedHeader
    End Sub

    ''' <summary>GET of an endpoint under the address; the Task holds the reply's JSON text.</summary>
    Public Function GetRestful(endpoint As String, Optional parms As Dictionary(Of String, String) = Nothing) As Task(Of String)
        Return Run(Function() Send("GET", endpoint, Nothing, parms))
    End Function

    Friend Shared ReadOnly JsonSettings As New JsonSerializerSettings With {
        .NullValueHandling = NullValueHandling.Ignore, .DateParseHandling = DateParseHandling.None}

    Friend Function Send(Of T)(method As String, endpoint As String, body As Object, parms As Dictionary(Of String, String)) As T
        Return JsonConvert.DeserializeObject(Of T)(Send(method, endpoint, body, parms), JsonSettings)
    End Function

    Friend Shared Function Run(Of T)(call_ As Func(Of T)) As Task(Of T)
        Try
            Return Task.FromResult(call_())
        Catch ex As Exception
            Dim failed As New TaskCompletionSource(Of T)
            failed.SetException(ex)
            Return failed.Task
        End Try
    End Function

    Private Function Send(method As String, endpoint As String, body As Object, parms As Dictionary(Of String, String)) As String
        Dim query As New SortedDictionary(Of String, String)(StringComparer.Ordinal)
        If parms IsNot Nothing Then
            For Each p In parms
                query(p.Key) = p.Value
            Next
        End If
        Dim url As String = wc_url & endpoint
        Dim https As Boolean = url.StartsWith("https:", StringComparison.OrdinalIgnoreCase)
        If https AndAlso Not wc_header Then
            query("consumer_key") = wc_key
            query("consumer_secret") = wc_secret
        ElseIf Not https Then
            query("oauth_consumer_key") = wc_key
            query("oauth_nonce") = Guid.NewGuid().ToString("N")
            query("oauth_signature_method") = "HMAC-SHA256"
            query("oauth_timestamp") = CLng((DateTime.UtcNow - New DateTime(1970, 1, 1)).TotalSeconds).ToString()
            Dim basestring As String = method & "&" & Uri.EscapeDataString(url) & "&" & Uri.EscapeDataString(QueryString(query))
            Using h As New HMACSHA256(Encoding.UTF8.GetBytes(wc_secret & "&"))
                query("oauth_signature") = Convert.ToBase64String(h.ComputeHash(Encoding.UTF8.GetBytes(basestring)))
            End Using
        End If
        If query.Count > 0 Then url &= "?" & QueryString(query)

        Dim request As HttpWebRequest = CType(WebRequest.Create(url), HttpWebRequest)
        request.Method = method
        request.Accept = "application/json"
        If https AndAlso wc_header Then
            request.Headers(HttpRequestHeader.Authorization) = "Basic " & Convert.ToBase64String(Encoding.UTF8.GetBytes(wc_key & ":" & wc_secret))
        End If
        If body IsNot Nothing Then
            Dim bytes As Byte() = Encoding.UTF8.GetBytes(JsonConvert.SerializeObject(body, JsonSettings))
            request.ContentType = "application/json"
            Using s As Stream = request.GetRequestStream()
                s.Write(bytes, 0, bytes.Length)
            End Using
        End If
        Try
            Using response As WebResponse = request.GetResponse(), reader As New StreamReader(response.GetResponseStream(), Encoding.UTF8)
                Return reader.ReadToEnd()
            End Using
        Catch ex As WebException When ex.Response IsNot Nothing
            Using reader As New StreamReader(ex.Response.GetResponseStream(), Encoding.UTF8)
                Throw New Exception(reader.ReadToEnd(), ex)
            End Using
        End Try
    End Function

    Private Shared Function QueryString(query As SortedDictionary(Of String, String)) As String
        Return String.Join("&", query.Select(Function(p) Uri.EscapeDataString(p.Key) & "=" & Uri.EscapeDataString(p.Value)))
    End Function
End Class
