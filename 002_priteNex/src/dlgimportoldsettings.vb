''' <summary>
''' Lets the user choose an older per-user settings file and copy its values into the current
''' application settings. On load it scans the local application data folder for matching product
''' and version folders. Each user.config not accessed within the last minute is listed with its
''' access time and size, and the recently touched one is remembered as the current file. If exactly
''' one older file is found, it is selected and imported at once. OK backs up the current file,
''' copies every setting element of the chosen file into My.Settings and saves.
''' </summary>
Public Class dlgimportoldsettings
    Dim currentfile As String = ""
    Private Sub OK_Button_Click(sender As Object, e As EventArgs) Handles OK_Button.Click
        ' Importing needs both the current file found during load and a chosen row; otherwise the
        ' dialog just closes with OK.
        If currentfile <> "" And ListView1.SelectedItems.Count > 0 Then
            ' Keeps a copy of the live settings before they are overwritten; an existing backup is
            ' replaced.
            FileCopy(currentfile, currentfile & ".backup")
            Dim doc = New Xml.XmlDocument
            Dim lvi = ListView1.SelectedItems(0)
            doc.Load(lvi.Tag)
            Dim root As Xml.XmlElement = doc.DocumentElement
            Dim usersettings = root("userSettings")("priteNex.My.MySettings")

            ' Each child is a setting element whose name attribute gives the setting and whose
            ' inner text gives the stored value.
            For Each node As Xml.XmlElement In usersettings.ChildNodes

                Try
                    ' Text that reads as a boolean is first stored as a Boolean; if the setting's
                    ' type rejects that, it falls back to the raw string.
                    If node.InnerText = "False" Or node.InnerText = "True" Then
                        Try
                            My.Settings.Item(node.Attributes("name").Value) = (node.InnerText = "True")
                        Catch ex As Exception
                            My.Settings.Item(node.Attributes("name").Value) = node.InnerText
                        End Try
                    Else
                        ' Other text is tried as a string first, then as a Decimal for numeric
                        ' settings.
                        Try
                            My.Settings.Item(node.Attributes("name").Value) = node.InnerText
                        Catch ex As Exception
                            My.Settings.Item(node.Attributes("name").Value) = CDec(node.InnerText)
                        End Try

                    End If

                Catch ex As Exception

                End Try
            Next
            My.Settings.Save()
        End If
        Me.DialogResult = DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(sender As Object, e As EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub dlgimportoldsettings_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim userpath As String = Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData) & "\zenverix_consulting\"
        Dim path As String = Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData) & "\zenverix_consulting\"
        Dim match As String = ""
        Dim di As New IO.DirectoryInfo(userpath)
        ' Saving before the scan writes the current settings file now, so the one-minute access
        ' check below can tell it apart from older copies.
        My.Settings.company = My.Settings.company
        My.Settings.Save()
        Dim aryDirs As IO.DirectoryInfo() = If(di.Exists, di.GetDirectories("panda*"), New IO.DirectoryInfo() {})
        For Each dir As Object In aryDirs
            match += path & dir.Name

            Dim aryDir As IO.DirectoryInfo() = dir.GetDirectories("1.0*")
            For Each subdir In aryDir
                Dim fileInf As IO.FileInfo() = subdir.GetFiles("user.config")
                For Each fileInfo In fileInf
                    ' A file accessed within the last minute is taken to be the running program's
                    ' own file; for example, one read two minutes ago is listed, and one read
                    ' thirty seconds ago becomes currentfile.
                    If DateDiff(DateInterval.Minute, fileInfo.LastAccessTime, Now) > 1 Then
                        Dim lvi = New ListViewItem(fileInfo.LastAccessTime)
                        lvi.SubItems.Add(fileInfo.Length)
                        lvi.Tag = fileInfo.FullName
                        ListView1.Items.Add(lvi)
                    Else
                        currentfile = fileInfo.FullName
                    End If
                Next
            Next
        Next
        ' With a single candidate there is nothing to choose, so the import runs without waiting
        ' for the user.
        If ListView1.Items.Count = 1 Then
            ListView1.Items(0).Selected = True
            OK_Button_Click(Nothing, Nothing)
        End If

    End Sub

    Private Sub Label1_Click(sender As Object, e As EventArgs) Handles Label1.Click

    End Sub
End Class
