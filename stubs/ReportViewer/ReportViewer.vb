' Plain stand-in for the Microsoft ReportViewer control (Microsoft.Reporting.WinForms) with only the members
' this program calls. There is no report layout engine and no .rdlc file is read: the viewer shows, and Render
' writes, a plain table built from the data sources and parameters handed over (title, "name: value" per
' parameter, then per data source its name, a header line of column names and one line per row).
Namespace Microsoft.Reporting.WinForms

    Public Class ReportViewer
        Inherits UserControl

        Private ReadOnly box As New TextBox With {.Multiline = True, .ReadOnly = True, .ScrollBars = ScrollBars.Both,
            .WordWrap = False, .Dock = DockStyle.Fill, .Font = New Font(FontFamily.GenericMonospace, 9.0!)}

        Public ReadOnly Property LocalReport As New LocalReport
        ''' <summary>
        ''' Kept but never read: RefreshReport fills the text box at once, so no wait control is
        ''' shown after any delay.
        ''' </summary>
        Public Property WaitControlDisplayAfter As Integer

        Public Sub New()
            Controls.Add(box)
        End Sub

        Public Sub RefreshReport()
            box.Text = String.Join(vbCrLf, LocalReport.BuildLines().Select(Function(s) Report.AsText(s)))
        End Sub
    End Class

    ''' <summary>
    ''' Has none of the real Warning's members, such as Code, Message and Severity, and Render
    ''' always returns an empty array of them.
    ''' </summary>
    Public Class Warning
    End Class

    Public MustInherit Class Report
        Friend MustOverride Function BuildLines() As List(Of String)

        ' Lines hold cells separated by tabs, subreport lines start with one tab a level.
        Friend Shared Function AsText(s As String) As String
            Dim t = s.TrimStart(ControlChars.Tab)
            Return New String(" "c, 4 * (s.Length - t.Length)) & t.Replace(vbTab, " | ")
        End Function

        Public Function Render(format As String, deviceInfo As String, ByRef mimeType As String, ByRef encoding As String,
                               ByRef fileNameExtension As String, ByRef streams As String(), ByRef warnings As Warning()) As Byte()
            Dim lines = BuildLines()
            streams = New String() {}
            warnings = New Warning() {}
            Select Case format.ToUpperInvariant()
                Case "PDF"
                    mimeType = "application/pdf" : encoding = Nothing : fileNameExtension = "pdf"
                    Return Pdf(lines.Select(Function(s) AsText(s)).ToList())
                Case "EXCEL"
                    ' The real EXCEL format gives a binary workbook of type
                    ' application/vnd.ms-excel. Here the bytes are a UTF-8 byte order mark
                    ' followed by the raw tab-separated lines, with subreport lines still led by
                    ' their tabs, under an xls extension.
                    mimeType = "text/tab-separated-values" : encoding = "utf-8" : fileNameExtension = "xls"
                    Return New UTF8Encoding(True).GetPreamble().Concat(System.Text.Encoding.UTF8.GetBytes(String.Join(vbCrLf, lines))).ToArray()
                Case "WORD"
                    ' The real WORD format gives a binary document of type application/msword.
                    ' Here it is plain UTF-8 text laid out as on screen, under a doc extension.
                    mimeType = "text/plain" : encoding = "utf-8" : fileNameExtension = "doc"
                    Return New UTF8Encoding(True).GetPreamble().Concat(System.Text.Encoding.UTF8.GetBytes(String.Join(vbCrLf, lines.Select(Function(s) AsText(s))))).ToArray()
            End Select
            Throw New NotSupportedException("Render format " & format)
        End Function

        ' A minimal PDF: A4 landscape pages of 52 lines, Helvetica 8 pt, WinAnsi text; long lines are wrapped.
        Private Shared Function Pdf(lines As List(Of String)) As Byte()
            Const PerPage = 52, Width = 150
            Dim enc = System.Text.Encoding.GetEncoding(1252)
            Dim wrapped As New List(Of String)
            For Each s In lines
                Do While s.Length > Width
                    wrapped.Add(s.Substring(0, Width))
                    s = "        " & s.Substring(Width)
                Loop
                wrapped.Add(s)
            Next
            Dim pages = Math.Max(1, (wrapped.Count + PerPage - 1) \ PerPage)
            Dim objs As New List(Of String) From {
                "<< /Type /Catalog /Pages 2 0 R >>",
                "<< /Type /Pages /Kids [" & String.Join(" ", Enumerable.Range(0, pages).Select(Function(i) (4 + 2 * i) & " 0 R")) & "] /Count " & pages & " >>",
                "<< /Type /Font /Subtype /Type1 /BaseFont /Helvetica /Encoding /WinAnsiEncoding >>"}
            For i = 0 To pages - 1
                Dim sb As New StringBuilder("BT /F1 8 Tf 10 TL 36 559 Td" & vbLf)
                For Each s In wrapped.Skip(i * PerPage).Take(PerPage)
                    sb.Append("(" & s.Replace("\", "\\").Replace("(", "\(").Replace(")", "\)") & ") Tj T*" & vbLf)
                Next
                sb.Append("ET")
                objs.Add("<< /Type /Page /Parent 2 0 R /MediaBox [0 0 842 595] /Resources << /Font << /F1 3 0 R >> >> /Contents " & (5 + 2 * i) & " 0 R >>")
                objs.Add("<< /Length " & enc.GetByteCount(sb.ToString()) & " >>" & vbLf & "stream" & vbLf & sb.ToString() & vbLf & "endstream")
            Next
            Dim ms As New MemoryStream, offsets As New List(Of Long)
            Dim w = Sub(s As String)
                        Dim b = enc.GetBytes(s)
                        ms.Write(b, 0, b.Length)
                    End Sub
            w("%PDF-1.4" & vbLf)
            For n = 0 To objs.Count - 1
                offsets.Add(ms.Position)
                w((n + 1) & " 0 obj" & vbLf & objs(n) & vbLf & "endobj" & vbLf)
            Next
            Dim xref = ms.Position
            w("xref" & vbLf & "0 " & (objs.Count + 1) & vbLf & "0000000000 65535 f " & vbLf)
            For Each o In offsets
                w(o.ToString("0000000000") & " 00000 n " & vbLf)
            Next
            w("trailer" & vbLf & "<< /Size " & (objs.Count + 1) & " /Root 1 0 R >>" & vbLf & "startxref" & vbLf & xref & vbLf & "%%EOF" & vbLf)
            Return ms.ToArray()
        End Function
    End Class

    Public Class LocalReport
        Inherits Report

        Private ReadOnly params As New List(Of ReportParameter)
        Public ReadOnly Property DataSources As New ReportDataSourceCollection
        Public Property ReportEmbeddedResource As String
        Public Property DisplayName As String
        Public Property EnableExternalImages As Boolean
        Public Event SubreportProcessing(sender As Object, e As SubreportProcessingEventArgs)

        Public Sub SetParameters(parameters As IEnumerable(Of ReportParameter))
            For Each p In parameters
                params.RemoveAll(Function(q) q.Name = p.Name)
                params.Add(p)
            Next
        End Sub

        Friend Overrides Function BuildLines() As List(Of String)
            ' Without a DisplayName the title is the report's name, e.g. "Ns.Projekttabelle.rdlc" gives "Projekttabelle".
            Dim title = If(String.IsNullOrEmpty(DisplayName), Path.GetFileNameWithoutExtension(If(ReportEmbeddedResource, "")).Split("."c).Last(), DisplayName)
            Dim lines As New List(Of String) From {title}
            lines.AddRange(params.Select(Function(p) p.Name & ": " & p.Value))
            ' Subreports belong to the reports (those given parameters), not to the plain table exports.
            Dim withSubreports = params.Count > 0 AndAlso SubreportProcessingEvent IsNot Nothing
            For Each ds In DataSources.Where(Function(d) d.Value IsNot Nothing)
                AddTable(lines, ds, "", Nothing, withSubreports)
            Next
            Return lines
        End Function

        ' Adds a source's header and rows; for a subreport (parent given) only the rows related to the parent row.
        Private Sub AddTable(lines As List(Of String), ds As ReportDataSource, indent As String, parent As DataRow, withSubreports As Boolean)
            Dim props = ListBindingHelper.GetListItemProperties(ds.Value).Cast(Of PropertyDescriptor)().Where(
                Function(p) p.PropertyType Is GetType(String) OrElse Not GetType(IEnumerable).IsAssignableFrom(p.PropertyType)).ToList()
            lines.Add("")
            lines.Add(indent & "[" & ds.Name & "]")
            lines.Add(indent & String.Join(vbTab, props.Select(Function(p) p.Name)))
            For Each item In CType(ListBindingHelper.GetList(ds.Value), IEnumerable)
                Dim row = If(TypeOf item Is DataRowView, CType(item, DataRowView).Row, Nothing)
                If parent IsNot Nothing AndAlso row IsNot Nothing AndAlso Not Related(parent, row) Then Continue For
                lines.Add(indent & String.Join(vbTab, props.Select(Function(p) Convert.ToString(p.GetValue(item)).Replace(vbCr, " ").Replace(vbLf, " ").Replace(vbTab, " "))))
                If withSubreports AndAlso row IsNot Nothing Then Subreport(lines, row, indent & vbTab)
            Next
        End Sub

        ' Raises SubreportProcessing for one row, asking for the tables related to its table, and adds what the handler gave.
        Private Sub Subreport(lines As List(Of String), row As DataRow, indent As String)
            Dim names = row.Table.ChildRelations.Cast(Of DataRelation)().Select(Function(r) r.ChildTable.TableName).Concat(
                row.Table.ParentRelations.Cast(Of DataRelation)().Select(Function(r) r.ParentTable.TableName)).ToList()
            If names.Count = 0 Then Return
            ' Raised once for each data row that has related tables, with those tables' names as
            ' DataSourceNames. The real report raises it once for each subreport instance in the
            ' layout, naming that subreport's own data sets and passing its path and parameters,
            ' which these arguments lack.
            Dim e As New SubreportProcessingEventArgs(names)
            RaiseEvent SubreportProcessing(Me, e)
            For Each ds In e.DataSources.Where(Function(d) d.Value IsNot Nothing)
                AddTable(lines, ds, indent, row, False)
            Next
        End Sub

        ' True when row (from any data set) matches parent by a relation of the parent's table, or no relation links them.
        Private Shared Function Related(parent As DataRow, row As DataRow) As Boolean
            Dim name = row.Table.TableName
            For Each r As DataRelation In parent.Table.ChildRelations
                If r.ChildTable.TableName = name Then Return Enumerable.Range(0, r.ParentColumns.Length).All(Function(i) Equals(parent(r.ParentColumns(i).ColumnName), row(r.ChildColumns(i).ColumnName)))
            Next
            For Each r As DataRelation In parent.Table.ParentRelations
                If r.ParentTable.TableName = name Then Return Enumerable.Range(0, r.ChildColumns.Length).All(Function(i) Equals(parent(r.ChildColumns(i).ColumnName), row(r.ParentColumns(i).ColumnName)))
            Next
            Return True
        End Function
    End Class

    Public Class ReportDataSource
        Public Property Name As String
        ' A DataTable, a BindingSource or any other list.
        Public Property Value As Object

        Public Sub New(Optional name As String = Nothing)
            Me.Name = name
        End Sub
    End Class

    Public Class ReportDataSourceCollection
        Inherits System.Collections.ObjectModel.Collection(Of ReportDataSource)
    End Class

    Public Class ReportParameter
        Friend ReadOnly Name As String, Value As String

        Public Sub New(name As String, value As String)
            Me.Name = name
            Me.Value = value
        End Sub
    End Class

    Public Class SubreportProcessingEventArgs
        Inherits EventArgs

        Public ReadOnly Property DataSourceNames As IList(Of String)
        Public ReadOnly Property DataSources As New ReportDataSourceCollection

        Friend Sub New(names As IList(Of String))
            DataSourceNames = names
        End Sub
    End Class

End Namespace
