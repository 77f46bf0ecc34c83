' Stands in for the Microsoft.Reporting.WinForms.ReportViewer control (the WinForms report viewer): after
' RefreshReport it shows the report's name and parameters in a header and the rows of its first data source
' in a read-only grid. The properties the designers set are kept.
Imports System.Data
Imports System.Drawing
Imports System.Linq
Imports System.Windows.Forms

Namespace Global.Microsoft.Reporting.WinForms

    Public Class ReportViewer
        Inherits UserControl

        Private ReadOnly header As New Label()
        Private ReadOnly grid As New DataGridView()

        Public ReadOnly Property LocalReport As New LocalReport()
        Public Property DocumentMapWidth As Integer
        Public Property IsDocumentMapWidthFixed As Boolean
        Public Property PageCountMode As PageCountMode
        Public Property ZoomMode As ZoomMode
        Public ReadOnly Property DisplayMode As DisplayMode

        Public Sub New()
            header.Dock = DockStyle.Top
            header.Height = 44
            header.Padding = New Padding(4)
            header.Font = New Font(Font, FontStyle.Bold)
            grid.Dock = DockStyle.Fill
            grid.ReadOnly = True
            grid.AllowUserToAddRows = False
            grid.AllowUserToDeleteRows = False
            grid.RowHeadersVisible = False
            AddHandler grid.DataBindingComplete, Sub() ShowImages()
            Controls.Add(grid)
            Controls.Add(header)
        End Sub

        ' Mono's grid makes text columns of image data: the report shows them as pictures, rows grown to fit.
        Private Sub ShowImages()
            Dim table As DataTable = TryCast(grid.DataSource, DataTable)
            For Each c As DataGridViewColumn In grid.Columns.Cast(Of DataGridViewColumn)().ToList()
                If table IsNot Nothing AndAlso table.Columns.Contains(c.DataPropertyName) AndAlso
                        GetType(Image).IsAssignableFrom(table.Columns(c.DataPropertyName).DataType) Then
                    grid.Columns.Insert(c.Index, New DataGridViewImageColumn With {.DataPropertyName = c.DataPropertyName, .HeaderText = c.HeaderText})
                    grid.Columns.Remove(c)
                End If
            Next
            grid.AutoResizeColumns()
            grid.AutoResizeRows()
        End Sub

        Public Sub SetDisplayMode(mode As DisplayMode)
            _DisplayMode = mode
        End Sub

        Public Sub RefreshReport()
            header.Text = LocalReport.ReportName & vbCrLf &
                String.Join("    ", LocalReport.Parameters.Select(Function(p) p.Name & ": " & p.Value))
            grid.DataSource = If(LocalReport.DataSources.Count > 0, LocalReport.DataSources(0).Value, Nothing)
        End Sub
    End Class

End Namespace
