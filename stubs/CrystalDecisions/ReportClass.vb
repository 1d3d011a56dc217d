' Stand-in for Crystal Reports' report engine (CrystalDecisions.CrystalReports.Engine), a renderer that
' can't be had here: only the members priteNex's crQBPL overrides and its print calls. The report's layout
' (the embedded .rpt) is not read: PrintToPrinter prints the data source's rows as plain text, sent raw to
' TCP port 9100 of the host that PrintOptions.PrinterName names, as a network printer receives it.
Namespace CrystalDecisions.CrystalReports.Engine

    Public Class ReportClass
        Private dataSource As DataTable

        Public Overridable Property ResourceName As String

        Public Overridable Property NewGenerator As Boolean

        Public Overridable Property FullResourceName As String

        Public ReadOnly Property ReportDefinition As New ReportDefinition

        Public ReadOnly Property PrintOptions As New PrintOptions

        Public Sub SetDataSource(dataTable As DataTable)
            dataSource = dataTable
        End Sub

        ''' <summary>Prints nCopies copies of the report's one text page; the page range is not used.</summary>
        Public Sub PrintToPrinter(nCopies As Integer, collated As Boolean, startPageN As Integer, endPageN As Integer)
            If dataSource Is Nothing Then Throw New InvalidOperationException("The report has no data source.")
            If String.IsNullOrEmpty(PrintOptions.PrinterName) Then Throw New InvalidOperationException("No printer is set for the report.")
            Dim page = System.Text.Encoding.UTF8.GetBytes(Render())
            Using printer As New System.Net.Sockets.TcpClient(PrintOptions.PrinterName, 9100)
                Dim stream = printer.GetStream()
                For copy = 1 To Math.Max(nCopies, 1)
                    stream.Write(page, 0, page.Length)
                Next
            End Using
        End Sub

        ''' <summary>The report name, a header line of column names, one line per row, then a form feed.</summary>
        Private Function Render() As String
            Dim cols = dataSource.Columns.Cast(Of DataColumn)().ToList()
            Dim widths = cols.Select(Function(c) dataSource.Rows.Cast(Of DataRow)().
                                         Select(Function(r) Convert.ToString(r(c)).Length).
                                         DefaultIfEmpty(0).Max()).ToList()
            Dim out As New System.Text.StringBuilder
            out.Append(IO.Path.GetFileNameWithoutExtension(If(ResourceName, ""))).Append(vbCrLf).Append(vbCrLf)
            Dim line = Function(cells As IEnumerable(Of String)) String.Join("  ", cells).TrimEnd() & vbCrLf
            out.Append(line(cols.Select(Function(c, i) c.ColumnName.PadRight(Math.Max(widths(i), c.ColumnName.Length)))))
            For Each row As DataRow In dataSource.Rows
                out.Append(line(cols.Select(Function(c, i) Convert.ToString(row(c)).PadRight(Math.Max(widths(i), c.ColumnName.Length)))))
            Next
            Return out.Append(vbFormFeed).ToString()
        End Function
    End Class

    Public Class ReportDefinition
        Public ReadOnly Property Sections As New List(Of Section) From {
            New Section("ReportHeaderSection1"), New Section("PageHeaderSection1"), New Section("DetailSection1"),
            New Section("ReportFooterSection1"), New Section("PageFooterSection1")}
    End Class

    Public Class Section
        Public Sub New(name As String)
            Me.Name = name
        End Sub

        Public ReadOnly Property Name As String
    End Class

    Public Class PrintOptions
        Public Property PrinterName As String
    End Class
End Namespace
