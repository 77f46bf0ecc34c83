' Stands in for Microsoft.Reporting.WinForms.LocalReport, ReportDataSource, ReportParameter and the
' enums DisplayMode, ZoomMode and PageCountMode (the Report Viewer's local report processing). No report
' definition (.rdlc) is read: a report is its name (taken from ReportEmbeddedResource), its parameters and
' the rows of its data sources, and Render gives those in the plainest form of each export format
' (ReportRenderer.vb).
Imports System.Collections.Generic
Imports System.Collections.ObjectModel
Imports System.Linq

Namespace Global.Microsoft.Reporting.WinForms

    Public Enum DisplayMode
        Normal
        PrintLayout
    End Enum

    Public Enum ZoomMode
        FullPage
        PageWidth
        Percent
    End Enum

    Public Enum PageCountMode
        Estimate
        Actual
    End Enum

    Public Class ReportDataSource
        ' Value is a DataTable, DataView, BindingSource or any other list that can be bound.
        Public Property Name As String
        Public Property Value As Object

        Public Sub New()
        End Sub

        Public Sub New(name As String, value As Object)
            Me.Name = name
            Me.Value = value
        End Sub
    End Class

    Public Class ReportParameter
        Public ReadOnly Property Name As String
        Public ReadOnly Property Value As String

        Public Sub New(name As String, value As String)
            Me.Name = name
            Me.Value = value
        End Sub
    End Class

    Public Class LocalReport
        Public Property ReportEmbeddedResource As String
        Public Property EnableExternalImages As Boolean
        Public Property EnableHyperlinks As Boolean
        Public ReadOnly Property DataSources As New Collection(Of ReportDataSource)
        Friend ReadOnly Parameters As New List(Of ReportParameter)

        ' A later value of a parameter replaces the earlier one.
        Public Sub SetParameters(parameter As ReportParameter)
            Parameters.RemoveAll(Function(p) p.Name = parameter.Name)
            Parameters.Add(parameter)
        End Sub

        ' Nothing is cached between renderings: Render and the viewer read the data sources each time.
        Public Sub Refresh()
        End Sub

        ' "RalviNex.invoiceReportHalfPage.rdlc" gives "invoiceReportHalfPage".
        Friend ReadOnly Property ReportName As String
            Get
                Dim name As String = If(ReportEmbeddedResource, "")
                If name.EndsWith(".rdlc", StringComparison.OrdinalIgnoreCase) Then name = name.Substring(0, name.Length - 5)
                Return name.Substring(name.LastIndexOf("."c) + 1)
            End Get
        End Property

        Public Function Render(format As String) As Byte()
            Select Case format.ToUpperInvariant()
                Case "PDF"
                    Return ReportRenderer.ToPdf(Me)
                Case "WORD"
                    Return ReportRenderer.ToRtf(Me)
                Case "EXCEL"
                    Return ReportRenderer.ToSpreadsheetXml(Me)
            End Select
            Throw New ArgumentException("The rendering format '" & format & "' is not supported.", "format")
        End Function
    End Class

End Namespace
