Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq

Public Class frmMain

    Public Sub updatestatus(msg As String)
        tsStatus.Text = msg
    End Sub

End Class
