' Stands in for the rendering extensions of Microsoft.Reporting.WinForms.LocalReport.Render ("PDF", "Word",
' "Excel"): the report name, its parameters and the rows of each data source, written as a PDF 1.4 file of
' text lines (Helvetica, as many pages as the rows need), as RTF (which Word and LibreOffice open as .doc) and
' as Excel 2003 XML (SpreadsheetML, which Excel and LibreOffice open as .xls).
Imports System.Collections
Imports System.Collections.Generic
Imports System.ComponentModel
Imports System.Globalization
Imports System.IO
Imports System.Linq
Imports System.Text
Imports System.Windows.Forms
Imports System.Xml

Namespace Global.Microsoft.Reporting.WinForms

    Friend Module ReportRenderer

        ' One data source read as rows of values under its columns.
        Private Class Table
            Public ReadOnly Columns As New List(Of PropertyDescriptor)
            Public ReadOnly Rows As New List(Of Object())
        End Class

        Private Function ReadTables(report As LocalReport) As List(Of Table)
            Dim tables As New List(Of Table)
            ' Every data source is written, in the order it was added and whatever its Name. The
            ' real LocalReport uses only the sources named by the report definition's datasets,
            ' and it fails when one of those has not been supplied.
            For Each source As ReportDataSource In report.DataSources
                Dim table As New Table()
                ' A DataTable gives its DataView; a BindingSource or DataView is itself the list.
                Dim list As IEnumerable = TryCast(ListBindingHelper.GetList(source.Value), IEnumerable)
                If list IsNot Nothing Then
                    For Each column As PropertyDescriptor In ListBindingHelper.GetListItemProperties(list)
                        ' Relations to child tables are lists, not columns.
                        If Not GetType(IList).IsAssignableFrom(column.PropertyType) Then table.Columns.Add(column)
                    Next
                    For Each item As Object In list
                        table.Rows.Add(table.Columns.Select(Function(c) c.GetValue(item)).ToArray())
                    Next
                End If
                If table.Columns.Count > 0 Then tables.Add(table)
            Next
            Return tables
        End Function

        Private Function Text(value As Object) As String
            If value Is Nothing OrElse IsDBNull(value) Then Return ""
            Return Convert.ToString(value)
        End Function

        ' The report name, then one line per parameter.
        Private Function HeaderLines(report As LocalReport) As List(Of String)
            Dim lines As New List(Of String) From {report.ReportName}
            For Each p As ReportParameter In report.Parameters
                lines.Add(p.Name & ": " & p.Value)
            Next
            Return lines
        End Function

        ' Widest text of each column in characters, plus two for the gap.
        Private Function CharWidths(table As Table) As Integer()
            Return Enumerable.Range(0, table.Columns.Count).Select(
                Function(i) Math.Max(table.Columns(i).Name.Length,
                                     table.Rows.Select(Function(r) Text(r(i)).Length).DefaultIfEmpty(0).Max()) + 2).ToArray()
        End Function

#Region "PDF"
        Private Const PdfMargin As Single = 40

        Private Class PdfPages
            Public ReadOnly Width, Height As Single
            Public ReadOnly Pages As New List(Of StringBuilder)
            Private y As Single

            Public Sub New(width As Single, height As Single)
                Me.Width = width
                Me.Height = height
            End Sub

            ' Baseline of the next line of this font size, on a new page when the current one is full.
            Public Function NextLine(size As Single) As Single
                y -= size * 1.4F
                If Pages.Count = 0 OrElse y < PdfMargin Then
                    Pages.Add(New StringBuilder())
                    y = Height - PdfMargin - size
                End If
                Return y
            End Function

            Public Sub Write(x As Single, y As Single, size As Single, bold As Boolean, s As String)
                Pages(Pages.Count - 1).AppendFormat(CultureInfo.InvariantCulture, "BT /{0} {1:0.##} Tf {2:0.##} {3:0.##} Td ({4}) Tj ET" & vbLf,
                                                    If(bold, "F2", "F1"), size, x, y, PdfString(s))
            End Sub
        End Class

        ' Text as a PDF string literal; the page content is written in Windows-1252, which is the fonts'
        ' WinAnsiEncoding (characters outside it become "?").
        Private ReadOnly WinAnsi As Encoding = Encoding.GetEncoding(1252)

        Private Function PdfString(s As String) As String
            Dim sb As New StringBuilder()
            For Each ch As Char In s
                Select Case ch
                    Case "\"c, "("c, ")"c
                        sb.Append("\"c).Append(ch)
                    Case Is < " "c
                        sb.Append(" "c)
                    Case Else
                        sb.Append(ch)
                End Select
            Next
            Return sb.ToString()
        End Function

        Public Function ToPdf(report As LocalReport) As Byte()
            Dim tables As List(Of Table) = ReadTables(report)
            ' Table text is at most 9 pt; a table too wide for A4 portrait at 6 pt turns the pages to landscape.
            Dim widest As Integer = tables.Select(Function(t) CharWidths(t).Sum()).DefaultIfEmpty(1).Max()
            Dim landscape As Boolean = (595 - 2 * PdfMargin) / (widest * 0.6F) < 6
            ' Pages here are A4 (595 by 842 points), turned to landscape by table width. The real
            ' PDF renderer takes page size and margins from the report definition.
            Dim doc As New PdfPages(If(landscape, 842, 595), If(landscape, 595, 842))

            Dim first As Boolean = True
            For Each line As String In HeaderLines(report)
                Dim size As Single = If(first, 14, 10)
                doc.Write(PdfMargin, doc.NextLine(size), size, first, line)
                first = False
            Next

            For Each table As Table In tables
                Dim widths As Integer() = CharWidths(table)
                Dim size As Single = Math.Max(4, Math.Min(9, (doc.Width - 2 * PdfMargin) / (widths.Sum() * 0.6F)))
                Dim xs(widths.Length - 1) As Single
                For i As Integer = 1 To widths.Length - 1
                    xs(i) = xs(i - 1) + widths(i - 1) * size * 0.6F
                Next
                Dim header As Object() = table.Columns.Select(Function(c) CObj(c.Name)).ToArray()
                doc.NextLine(size)
                Dim rows As New List(Of Object()) From {header}
                rows.AddRange(table.Rows)
                For Each row As Object() In rows
                    Dim pageCount As Integer = doc.Pages.Count
                    Dim y As Single = doc.NextLine(size)
                    If doc.Pages.Count <> pageCount AndAlso row IsNot header Then
                        ' The column names are repeated at the top of each new page.
                        For i As Integer = 0 To header.Length - 1
                            doc.Write(PdfMargin + xs(i), y, size, True, Text(header(i)))
                        Next
                        y = doc.NextLine(size)
                    End If
                    For i As Integer = 0 To row.Length - 1
                        doc.Write(PdfMargin + xs(i), y, size, row Is header, Text(row(i)))
                    Next
                Next
            Next

            Using out As New MemoryStream()
                Dim offsets As New List(Of Long)
                Dim write = Sub(s As String)
                                Dim bytes As Byte() = WinAnsi.GetBytes(s)
                                out.Write(bytes, 0, bytes.Length)
                            End Sub
                Dim obj = Sub(body As String)
                              offsets.Add(out.Position)
                              write(offsets.Count & " 0 obj" & vbLf & body & vbLf & "endobj" & vbLf)
                          End Sub
                Dim n As Integer = doc.Pages.Count
                write("%PDF-1.4" & vbLf)
                obj("<< /Type /Catalog /Pages 2 0 R >>")
                obj("<< /Type /Pages /Kids [" & String.Join(" ", Enumerable.Range(0, n).Select(Function(i) (5 + 2 * i) & " 0 R")) & "] /Count " & n & " >>")
                obj("<< /Type /Font /Subtype /Type1 /BaseFont /Helvetica /Encoding /WinAnsiEncoding >>")
                obj("<< /Type /Font /Subtype /Type1 /BaseFont /Helvetica-Bold /Encoding /WinAnsiEncoding >>")
                For i As Integer = 0 To n - 1
                    Dim content As String = doc.Pages(i).ToString()
                    obj(String.Format(CultureInfo.InvariantCulture, "<< /Type /Page /Parent 2 0 R /MediaBox [0 0 {0} {1}] " &
                                      "/Resources << /Font << /F1 3 0 R /F2 4 0 R >> >> /Contents {2} 0 R >>", doc.Width, doc.Height, 6 + 2 * i))
                    obj("<< /Length " & WinAnsi.GetByteCount(content) & " >>" & vbLf & "stream" & vbLf & content & vbLf & "endstream")
                Next
                Dim xref As Long = out.Position
                write("xref" & vbLf & "0 " & (offsets.Count + 1) & vbLf & "0000000000 65535 f " & vbLf)
                For Each offset As Long In offsets
                    write(offset.ToString("0000000000") & " 00000 n " & vbLf)
                Next
                write("trailer" & vbLf & "<< /Size " & (offsets.Count + 1) & " /Root 1 0 R >>" & vbLf & "startxref" & vbLf & xref & vbLf & "%%EOF" & vbLf)
                Return out.ToArray()
            End Using
        End Function
#End Region

#Region "Word (RTF)"
        Private Function RtfText(s As String) As String
            Dim sb As New StringBuilder()
            For Each ch As Char In s
                Select Case ch
                    Case "\"c, "{"c, "}"c
                        sb.Append("\"c).Append(ch)
                    Case ControlChars.Lf
                        sb.Append("\line ")
                    Case ControlChars.Cr
                    Case ControlChars.Tab
                        sb.Append("\tab ")
                    Case Else
                        If AscW(ch) > 127 Then
                            sb.Append("\u").Append(CShort(AscW(ch) - If(AscW(ch) > 32767, 65536, 0))).Append("?"c)
                        Else
                            sb.Append(ch)
                        End If
                End Select
            Next
            Return sb.ToString()
        End Function

        Public Function ToRtf(report As LocalReport) As Byte()
            Dim rtf As New StringBuilder("{\rtf1\ansi\deff0{\fonttbl{\f0\fswiss Arial;}}\f0\fs20" & vbCrLf)
            Dim first As Boolean = True
            For Each line As String In HeaderLines(report)
                rtf.Append(If(first, "{\b\fs28 ", "{")).Append(RtfText(line)).Append("}\par" & vbCrLf)
                first = False
            Next
            For Each table As Table In ReadTables(report)
                rtf.Append("\par" & vbCrLf)
                ' Cell edges in twips, shared out over 16 cm by the width of each column's text.
                Dim widths As Integer() = CharWidths(table)
                Dim rowStart As New StringBuilder("\trowd\trgaph60")
                Dim edge As Integer = 0
                For Each w As Integer In widths
                    edge += CInt(9072 * w / widths.Sum())
                    rowStart.Append("\cellx").Append(edge)
                Next
                rowStart.Append("\pard\intbl ")
                rtf.Append(rowStart)
                For Each column As PropertyDescriptor In table.Columns
                    rtf.Append("{\b ").Append(RtfText(column.Name)).Append("}\cell ")
                Next
                rtf.Append("\row" & vbCrLf)
                For Each row As Object() In table.Rows
                    rtf.Append(rowStart)
                    For Each value As Object In row
                        rtf.Append(RtfText(Text(value))).Append("\cell ")
                    Next
                    rtf.Append("\row" & vbCrLf)
                Next
                rtf.Append("\pard" & vbCrLf)
            Next
            rtf.Append("}")
            Return Encoding.ASCII.GetBytes(rtf.ToString())
        End Function
#End Region

#Region "Excel (SpreadsheetML 2003)"
        Private Const SS As String = "urn:schemas-microsoft-com:office:spreadsheet"

        Private Sub WriteCell(xml As XmlWriter, value As Object, bold As Boolean)
            xml.WriteStartElement("", "Cell", SS)
            If bold Then xml.WriteAttributeString("ss", "StyleID", SS, "b")
            If value IsNot Nothing AndAlso Not IsDBNull(value) Then
                Dim code As TypeCode = Type.GetTypeCode(value.GetType())
                Dim number As Boolean = code >= TypeCode.SByte AndAlso code <= TypeCode.Decimal
                xml.WriteStartElement("", "Data", SS)
                xml.WriteAttributeString("ss", "Type", SS, If(number, "Number", "String"))
                xml.WriteString(If(number, Convert.ToString(value, CultureInfo.InvariantCulture), Convert.ToString(value)))
                xml.WriteEndElement()
            End If
            xml.WriteEndElement()
        End Sub

        Public Function ToSpreadsheetXml(report As LocalReport) As Byte()
            Using out As New MemoryStream()
                Using xml As XmlWriter = XmlWriter.Create(out, New XmlWriterSettings With {.Encoding = New UTF8Encoding(False), .Indent = True})
                    xml.WriteStartDocument()
                    xml.WriteProcessingInstruction("mso-application", "progid=""Excel.Sheet""")
                    xml.WriteStartElement("", "Workbook", SS)
                    xml.WriteAttributeString("xmlns", "ss", Nothing, SS)
                    xml.WriteStartElement("", "Styles", SS)
                    xml.WriteStartElement("", "Style", SS)
                    xml.WriteAttributeString("ss", "ID", SS, "b")
                    xml.WriteStartElement("", "Font", SS)
                    xml.WriteAttributeString("ss", "Bold", SS, "1")
                    xml.WriteEndElement()
                    xml.WriteEndElement()
                    xml.WriteEndElement()
                    xml.WriteStartElement("", "Worksheet", SS)
                    xml.WriteAttributeString("ss", "Name", SS, If(report.ReportName = "", "Sheet1", report.ReportName))
                    xml.WriteStartElement("", "Table", SS)
                    Dim first As Boolean = True
                    For Each line As String In HeaderLines(report)
                        xml.WriteStartElement("", "Row", SS)
                        WriteCell(xml, line, first)
                        xml.WriteEndElement()
                        first = False
                    Next
                    For Each table As Table In ReadTables(report)
                        xml.WriteStartElement("", "Row", SS)
                        xml.WriteEndElement()
                        xml.WriteStartElement("", "Row", SS)
                        For Each column As PropertyDescriptor In table.Columns
                            WriteCell(xml, column.Name, True)
                        Next
                        xml.WriteEndElement()
                        For Each row As Object() In table.Rows
                            xml.WriteStartElement("", "Row", SS)
                            For Each value As Object In row
                                WriteCell(xml, value, False)
                            Next
                            xml.WriteEndElement()
                        Next
                    Next
                    xml.WriteEndDocument()
                End Using
                Return out.ToArray()
            End Using
        End Function
#End Region

    End Module

End Namespace
