' Logs entries as three-column list rows, newest at the top, and takes the main form's icon on
' load.
Imports System.Windows.Forms

Public Class frmlog
    Function addline(id As String, success As String, desc As String)
        Try

            Dim LI As ListViewItem = New ListViewItem(id)
            LI.SubItems.Add(success)
            LI.SubItems.Add(desc)
            ' Index 0 puts the newest entry first.
            ListView1.Items.Insert(0, LI)
            ListView1.Refresh
            ' Processes pending messages so the row paints even while the caller keeps the UI
            ' thread busy.
            Application.DoEvents()
        Catch ex As Exception

        End Try
    End Function

    Private Sub frmlog_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = frmMain.Icon

    End Sub
End Class
