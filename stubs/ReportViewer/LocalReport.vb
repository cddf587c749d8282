' Stand-in for LocalReport and its companions in Microsoft.Reporting.WinForms, which no registry
' here serves. It reads no report layout (.rdlc): its content is the report's parameters and the
' rows of each data source, as lines of text, which the viewer shows and Render writes as a PDF.
Imports System.ComponentModel
Imports System.IO
Imports System.Text

Public Delegate Function CreateStreamCallback(ByVal name As String, ByVal extension As String, ByVal encoding As Encoding, ByVal mimeType As String, ByVal willSeek As Boolean) As Stream

Public Class ReportDataSource
    Public Sub New()
    End Sub

    Public Sub New(ByVal name As String, ByVal dataSourceValue As Object)
        Me.Name = name
        Me.Value = dataSourceValue
    End Sub

    Public Property Name As String
    ''' <summary>A BindingSource, DataTable or other list of rows.</summary>
    Public Property Value As Object
End Class

Public Class ReportParameter
    Public Sub New(ByVal name As String, ByVal value As String)
        Me.Name = name
        Me.Value = value
    End Sub

    Public ReadOnly Property Name As String
    Friend ReadOnly Property Value As String
End Class

''' <summary>A rendering warning; this stand-in raises none.</summary>
Public Class Warning
End Class

Public Class LocalReport
    Private ReadOnly mParameters As New Dictionary(Of String, String)

    Public ReadOnly Property DataSources As New ObjectModel.Collection(Of ReportDataSource)
    Public Property ReportEmbeddedResource As String

    ''' <summary>Sets the given parameters; one of the same name is replaced.</summary>
    Public Sub SetParameters(ByVal parameters As IEnumerable(Of ReportParameter))
        For Each p As ReportParameter In parameters
            mParameters(p.Name) = p.Value
        Next
    End Sub

    ''' <summary>
    ''' Renders "PDF" only: asks createStream for a stream with the extension "pdf" and writes the
    ''' report's content to it as a PDF document. The stream is left open for the caller.
    ''' </summary>
    Public Sub Render(ByVal format As String, ByVal deviceInfo As String, ByVal createStream As CreateStreamCallback, ByRef warnings As Warning())
        If Not String.Equals(format, "PDF", StringComparison.OrdinalIgnoreCase) Then Throw New NotSupportedException("This report renders PDF only.")
        Dim pdf As Byte() = PdfDocument(ContentLines())
        Dim stream As Stream = createStream(ReportEmbeddedResource, "pdf", Nothing, "application/pdf", False)
        stream.Write(pdf, 0, pdf.Length)
        stream.Flush()
        warnings = New Warning() {}
    End Sub

    ''' <summary>
    ''' The report as text: its name, its parameters, then each data source's rows: one row as
    ''' "column: value" lines, more rows as a table.
    ''' </summary>
    Friend Function ContentLines() As List(Of String)
        Dim lines As New List(Of String)
        lines.Add("Report: " & ReportEmbeddedResource)
        For Each p As KeyValuePair(Of String, String) In mParameters
            ' A value of several lines goes on indented lines.
            Dim valueLines As String() = (p.Key & ": " & p.Value).Split({vbCr(0), vbLf(0)}, StringSplitOptions.RemoveEmptyEntries)
            lines.Add(valueLines(0))
            lines.AddRange(valueLines.Skip(1).Select(Function(l) "    " & l))
        Next
        For Each ds As ReportDataSource In DataSources
            lines.Add("")
            lines.Add(ds.Name)
            lines.Add(New String("="c, ds.Name.Length))

            Dim rows As IList = TryCast(ListBindingHelper.GetList(ds.Value), IList)
            Dim columns As New List(Of PropertyDescriptor)
            For Each p As PropertyDescriptor In ListBindingHelper.GetListItemProperties(ds.Value)
                ' Images (byte arrays) and related child lists are not shown.
                If p.PropertyType Is GetType(String) OrElse Not GetType(IEnumerable).IsAssignableFrom(p.PropertyType) Then columns.Add(p)
            Next
            If rows Is Nothing OrElse rows.Count = 0 Then
                lines.Add("(no rows)")
                Continue For
            End If

            Dim cells As New List(Of String())
            For Each row As Object In rows
                cells.Add(columns.Select(Function(c) CellText(c.GetValue(row))).ToArray())
            Next

            If rows.Count = 1 Then
                For i As Integer = 0 To columns.Count - 1
                    lines.Add(columns(i).Name & ": " & cells(0)(i))
                Next
                Continue For
            End If

            ' A last row holds the sums of the fractional number columns (amounts, hours).
            Dim numeric(columns.Count - 1) As Boolean
            Dim sums(columns.Count - 1) As String
            For i As Integer = 0 To columns.Count - 1
                Dim c As PropertyDescriptor = columns(i)
                Dim code As TypeCode = Type.GetTypeCode(If(Nullable.GetUnderlyingType(c.PropertyType), c.PropertyType))
                numeric(i) = code >= TypeCode.SByte AndAlso code <= TypeCode.Decimal
                If code >= TypeCode.Single AndAlso code <= TypeCode.Decimal Then
                    sums(i) = CellText(rows.Cast(Of Object)().Sum(Function(row) If(TypeOf c.GetValue(row) Is DBNull, 0.0, Convert.ToDouble(c.GetValue(row)))))
                End If
            Next
            Dim hasSums As Boolean = sums.Any(Function(v) v IsNot Nothing)
            If hasSums Then
                If sums(0) Is Nothing Then sums(0) = "Sum"
                cells.Add(sums.Select(Function(v) If(v, "")).ToArray())
            End If

            Const maxWidth As Integer = 30
            Dim widths(columns.Count - 1) As Integer
            For i As Integer = 0 To columns.Count - 1
                Dim col As Integer = i
                widths(i) = Math.Min(maxWidth, Math.Max(columns(i).Name.Length, cells.Max(Function(r) r(col).Length)))
            Next
            Dim rule As String = String.Join("  ", widths.Select(Function(w) New String("-"c, w)))
            lines.Add(String.Join("  ", columns.Select(Function(c, i) Fit(c.Name, widths(i), numeric(i)))).TrimEnd())
            lines.Add(rule)
            For k As Integer = 0 To cells.Count - 1
                If hasSums AndAlso k = cells.Count - 1 Then lines.Add(rule)
                lines.Add(String.Join("  ", cells(k).Select(Function(v, i) Fit(v, widths(i), numeric(i)))).TrimEnd())
            Next
        Next
        Return lines
    End Function

    Private Shared Function CellText(ByVal value As Object) As String
        If value Is Nothing OrElse TypeOf value Is DBNull Then Return ""
        If TypeOf value Is Double OrElse TypeOf value Is Single OrElse TypeOf value Is Decimal Then Return Convert.ToDouble(value).ToString("0.00")
        If TypeOf value Is Date Then
            Dim d As Date = CDate(value)
            If d.TimeOfDay = TimeSpan.Zero Then Return d.ToShortDateString()
            Return d.ToString("g")
        End If
        Return String.Join(" / ", value.ToString().Replace(vbTab, " ").Split({vbCr(0), vbLf(0)}, StringSplitOptions.RemoveEmptyEntries))
    End Function

    Private Shared Function Fit(ByVal s As String, ByVal width As Integer, ByVal alignRight As Boolean) As String
        If s.Length > width Then Return s.Substring(0, width - 1) & "~"
        If alignRight Then Return s.PadLeft(width)
        Return s.PadRight(width)
    End Function

    ''' <summary>
    ''' A plain PDF 1.4 document of the lines in Courier on A4 pages; a line too long for the page
    ''' goes on over the next lines.
    ''' </summary>
    Private Shared Function PdfDocument(ByVal lines As List(Of String)) As Byte()
        Const lineWidth As Integer = 95
        Const linesPerPage As Integer = 68
        Dim printLines As New List(Of String)
        For Each l As String In lines
            Do While l.Length > lineWidth
                printLines.Add(l.Substring(0, lineWidth))
                l = "  " & l.Substring(lineWidth)
            Loop
            printLines.Add(l)
        Next
        Dim pageCount As Integer = Math.Max(1, (printLines.Count + linesPerPage - 1) \ linesPerPage)

        ' Objects: 1 catalog, 2 page tree, 3 font, then a page and its content stream per page.
        Dim objects As New List(Of String)
        objects.Add("<< /Type /Catalog /Pages 2 0 R >>")
        objects.Add("<< /Type /Pages /Kids [" & String.Join(" ", Enumerable.Range(0, pageCount).Select(Function(p) (4 + 2 * p).ToString() & " 0 R")) & "] /Count " & pageCount & " >>")
        objects.Add("<< /Type /Font /Subtype /Type1 /BaseFont /Courier /Encoding /WinAnsiEncoding >>")
        Dim enc As Encoding = Encoding.GetEncoding(1252)
        For p As Integer = 0 To pageCount - 1
            objects.Add("<< /Type /Page /Parent 2 0 R /MediaBox [0 0 595 842] /Resources << /Font << /F1 3 0 R >> >> /Contents " & (5 + 2 * p) & " 0 R >>")
            Dim content As New StringBuilder("BT /F1 9 Tf 11 TL 40 800 Td" & vbLf)
            For Each l As String In printLines.Skip(p * linesPerPage).Take(linesPerPage)
                content.Append("(" & l.Replace("\", "\\").Replace("(", "\(").Replace(")", "\)") & ") Tj T*" & vbLf)
            Next
            content.Append("ET")
            objects.Add("<< /Length " & enc.GetByteCount(content.ToString()) & " >>" & vbLf & "stream" & vbLf & content.ToString() & vbLf & "endstream")
        Next

        Using ms As New MemoryStream
            Dim put As Action(Of String) = Sub(s)
                                               Dim b As Byte() = enc.GetBytes(s)
                                               ms.Write(b, 0, b.Length)
                                           End Sub
            put("%PDF-1.4" & vbLf)
            Dim offsets As New List(Of Long)
            For i As Integer = 0 To objects.Count - 1
                offsets.Add(ms.Position)
                put((i + 1) & " 0 obj" & vbLf & objects(i) & vbLf & "endobj" & vbLf)
            Next
            Dim xref As Long = ms.Position
            put("xref" & vbLf & "0 " & (objects.Count + 1) & vbLf & "0000000000 65535 f " & vbLf)
            For Each o As Long In offsets
                put(o.ToString("D10") & " 00000 n " & vbLf)
            Next
            put("trailer" & vbLf & "<< /Size " & (objects.Count + 1) & " /Root 1 0 R >>" & vbLf & "startxref" & vbLf & xref & vbLf & "%%EOF" & vbLf)
            Return ms.ToArray()
        End Using
    End Function

End Class
