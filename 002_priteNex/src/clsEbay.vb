Imports System.IO
Imports System.Net
Imports System.Text
Imports Newtonsoft.Json.Linq

''' <summary>
''' eBay's OAuth sign-in for a seller: the address that the authorization window opens, and the
''' exchange of the code that the accept page shows for the seller's token.
''' </summary>
Public Class clsEbay
    Private Const appid As String = "YOUR_EBAY_APP_ID"
    Private Const certid As String = "YOUR_EBAY_CERT_ID"
    Private Const runame As String = "YOUR_EBAY_RUNAME"
    Private Const scope As String = "https://api.ebay.com/oauth/api_scope https://api.ebay.com/oauth/api_scope/sell.fulfillment"

    ''' <summary>The sign-in page; after consent eBay sends the browser to the accept page with the code.</summary>
    Public Function getoauth() As String
        Return "https://auth.ebay.com/oauth2/authorize?client_id=" & Uri.EscapeDataString(appid) & "&response_type=code&redirect_uri=" & Uri.EscapeDataString(runame) & "&scope=" & Uri.EscapeDataString(scope)
    End Function

    ''' <summary>
    ''' Exchanges the sign-in code for the seller's tokens and returns the refresh token, which
    ''' lasts about 18 months (access tokens last two hours). A refusal is thrown with eBay's text.
    ''' </summary>
    Public Function getauttoken(code As String) As String
        Dim request As HttpWebRequest = WebRequest.Create("https://api.ebay.com/identity/v1/oauth2/token")
        request.Method = "POST"
        request.ContentType = "application/x-www-form-urlencoded"
        request.Headers.Add("Authorization", "Basic " & Convert.ToBase64String(Encoding.UTF8.GetBytes(appid & ":" & certid)))
        Dim body As Byte() = Encoding.UTF8.GetBytes("grant_type=authorization_code&code=" & Uri.EscapeDataString(code.Trim) & "&redirect_uri=" & Uri.EscapeDataString(runame))
        Using s As Stream = request.GetRequestStream()
            s.Write(body, 0, body.Length)
        End Using
        Dim reply As JObject
        Try
            Using response As WebResponse = request.GetResponse(), reader As New StreamReader(response.GetResponseStream(), Encoding.UTF8)
                reply = JObject.Parse(reader.ReadToEnd())
            End Using
        Catch ex As WebException When ex.Response IsNot Nothing
            Using reader As New StreamReader(ex.Response.GetResponseStream(), Encoding.UTF8)
                reply = JObject.Parse(reader.ReadToEnd())
            End Using
            Throw New Exception("eBay: " & reply("error").ToString & ": " & reply("error_description").ToString, ex)
        End Try
        Return reply("refresh_token").ToString
    End Function
End Class
