' Stands in for Microsoft.Office.Interop.Excel (Excel driven through COM; there is no COM here): the
' Application, Workbooks, Workbook, Worksheet, Range and Font members that ExportReport.ExportReportToExcel
' calls. Cells are kept in memory; Workbook.SaveAs writes them as an Excel 2003 XML workbook
' (SpreadsheetML), which Excel and LibreOffice open.
Imports System.Collections.Generic
Imports System.Globalization
Imports System.IO
Imports System.Linq
Imports System.Text
Imports System.Xml

Namespace Global.Microsoft.Office.Interop.Excel

    Public Class Application
        ''' <summary>
        ''' Both alert settings are stored but never read, so SaveAs overwrites an existing file
        ''' without asking, where Excel with DisplayAlerts True asks first.
        ''' </summary>
        Public Property AlertBeforeOverwriting As Boolean = True
        Public Property DisplayAlerts As Boolean = True
        Public ReadOnly Property Workbooks As New Workbooks()

        Public ReadOnly Property ActiveWorkbook As Workbook
            Get
                Return Workbooks.Active
            End Get
        End Property

        ''' <summary>
        ''' Quit only forgets the open workbooks, saving nothing and asking nothing, where Excel
        ''' with DisplayAlerts True would offer to save changed workbooks before closing.
        ''' </summary>
        Public Sub Quit()
            Workbooks.Close()
        End Sub
    End Class

    Public Class Workbooks
        Private ReadOnly open As New List(Of Workbook)

        Friend ReadOnly Property Active As Workbook
            Get
                Return open.LastOrDefault()
            End Get
        End Property

        ' A new workbook with one empty sheet becomes the active workbook.
        Public Function Add() As Workbook
            Dim book As New Workbook()
            open.Add(book)
            Return book
        End Function

        Public Sub Close()
            open.Clear()
        End Sub
    End Class

    Public Class Workbook
        Public ReadOnly Property ActiveSheet As New Worksheet()

        ' Excel adds its own extension to a name without one.
        Public Sub SaveAs(Filename As Object)
            Dim path As String = CStr(Filename)
            If IO.Path.GetExtension(path) = "" Then path &= ".xls"
            File.WriteAllBytes(path, ActiveSheet.ToSpreadsheetXml())
        End Sub
    End Class

    Public Class Worksheet
        Friend ReadOnly CellsByPosition As New Dictionary(Of Tuple(Of Integer, Integer), Range)
        Friend ReadOnly ColumnWidths As New Dictionary(Of Integer, Double)

        ' Cells(row, column) is the default property of this range of the whole sheet.
        Public ReadOnly Property Cells As Range
            Get
                Return New Range(Me, 0, 0)
            End Get
        End Property

        Public ReadOnly Property Columns As Range
            Get
                Return New Range(Me, 0, 0)
            End Get
        End Property

        Friend Function Cell(row As Integer, column As Integer) As Range
            Dim key As Tuple(Of Integer, Integer) = Tuple.Create(row, column)
            If Not CellsByPosition.ContainsKey(key) Then CellsByPosition(key) = New Range(Me, row, column)
            Return CellsByPosition(key)
        End Function

        Private Const SS As String = "urn:schemas-microsoft-com:office:spreadsheet"

        Friend Function ToSpreadsheetXml() As Byte()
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
                    xml.WriteAttributeString("ss", "Name", SS, "Sheet1")
                    xml.WriteStartElement("", "Table", SS)
                    For Each width In ColumnWidths.OrderBy(Function(w) w.Key)
                        xml.WriteStartElement("", "Column", SS)
                        xml.WriteAttributeString("ss", "Index", SS, CStr(width.Key))
                        xml.WriteAttributeString("ss", "Width", SS, width.Value.ToString(CultureInfo.InvariantCulture))
                        xml.WriteEndElement()
                    Next
                    For Each row In CellsByPosition.Values.Where(Function(c) c.Value IsNot Nothing).GroupBy(Function(c) c.Row).OrderBy(Function(r) r.Key)
                        xml.WriteStartElement("", "Row", SS)
                        xml.WriteAttributeString("ss", "Index", SS, CStr(row.Key))
                        For Each c As Range In row.OrderBy(Function(r) r.Column)
                            Dim code As TypeCode = Type.GetTypeCode(c.Value.GetType())
                            ' Only the numeric type codes from SByte to Decimal become Number
                            ' cells, so a Boolean or DateTime value is written as text, whereas
                            ' Excel keeps such values as a logical value or a date.
                            Dim number As Boolean = code >= TypeCode.SByte AndAlso code <= TypeCode.Decimal
                            xml.WriteStartElement("", "Cell", SS)
                            xml.WriteAttributeString("ss", "Index", SS, CStr(c.Column))
                            If CBool(c.Font.Bold) Then xml.WriteAttributeString("ss", "StyleID", SS, "b")
                            xml.WriteStartElement("", "Data", SS)
                            xml.WriteAttributeString("ss", "Type", SS, If(number, "Number", "String"))
                            xml.WriteString(If(number, Convert.ToString(c.Value, CultureInfo.InvariantCulture), Convert.ToString(c.Value)))
                            xml.WriteEndElement()
                            xml.WriteEndElement()
                        Next
                        xml.WriteEndElement()
                    Next
                    xml.WriteEndDocument()
                End Using
                Return out.ToArray()
            End Using
        End Function
    End Class

    ' A single cell (Row and Column from 1) or, with 0 and 0, the whole sheet.
    Public Class Range
        Private ReadOnly sheet As Worksheet
        Friend ReadOnly Row, Column As Integer

        Friend Sub New(sheet As Worksheet, row As Integer, column As Integer)
            Me.sheet = sheet
            Me.Row = row
            Me.Column = column
        End Sub

        Default Public Property Item(RowIndex As Object, ColumnIndex As Object) As Object
            Get
                Return sheet.Cell(Row + CInt(RowIndex) - If(Row = 0, 0, 1), Column + CInt(ColumnIndex) - If(Column = 0, 0, 1))
            End Get
            Set(value As Object)
                DirectCast(Item(RowIndex, ColumnIndex), Range).Value = value
            End Set
        End Property

        Public Property Value As Object
        Public ReadOnly Property Font As New Font()

        ' Widens the columns of this range (all columns for the whole sheet) to their longest text.
        Public Sub AutoFit()
            For Each c As Range In sheet.CellsByPosition.Values.Where(Function(r) r.Value IsNot Nothing AndAlso (Column = 0 OrElse r.Column = Column))
                Dim width As Double = Convert.ToString(c.Value).Length * 6 + 10
                Dim current As Double
                ' Width is estimated at 6 points per character plus 10, so "abc" gives 28. A
                ' column is only ever widened, whereas Excel measures the rendered text and can
                ' also narrow it.
                If Not sheet.ColumnWidths.TryGetValue(c.Column, current) OrElse current < width Then sheet.ColumnWidths(c.Column) = width
            Next
        End Sub
    End Class

    Public Class Font
        Public Property Bold As Object = False
    End Class

End Namespace
