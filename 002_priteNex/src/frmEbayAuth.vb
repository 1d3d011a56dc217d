''' <summary>
''' Form whose browser, once a page with ACCEPT.PHP in its URL (any case) loads, keeps that page
''' body's HTML as the token and closes with OK only if it starts with "v^", otherwise Cancel.
''' </summary>
Public Class frmEbayAuth

    ''' <summary>
    ''' Read by the caller after the dialog closes; may hold an exception message rather than a
    ''' token.
    ''' </summary>
    Public mytoken As String

    Private Sub WebBrowser1_DocumentCompleted(sender As Object, e As WebBrowserDocumentCompletedEventArgs) Handles WebBrowser1.DocumentCompleted
        If WebBrowser1.Url.ToString.ToUpper.Contains("ACCEPT.PHP") Then
            Dim htmlString As String = WebBrowser1.Document.Body.InnerHtml

            Try

                mytoken = htmlString

                ' Case-sensitive check on the raw HTML, so leading whitespace or markup gives
                ' Cancel.
                If mytoken.StartsWith("v^") Then
                    Me.DialogResult = DialogResult.OK
                Else
                    Me.DialogResult = DialogResult.Cancel
                End If
            Catch ex As Exception
                ' Callers must check DialogResult before using mytoken.
                mytoken = ex.Message
                Me.DialogResult = DialogResult.Cancel
            End Try
        End If
    End Sub

    Private Sub frmEbayAuth_Load(sender As Object, e As EventArgs) Handles MyBase.Load
    End Sub
End Class
