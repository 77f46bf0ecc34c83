' Stands in for the Microsoft.Reporting.WinForms.ReportViewer control (the WinForms report viewer): after
' RefreshReport it shows the report's name and parameters in a header and the rows of its first data source
' in a read-only grid. With external images enabled, a parameter that names a local image file is drawn as
' that picture instead. The properties the designers set are kept.
Imports System.Data
Imports System.Drawing
Imports System.IO
Imports System.Linq
Imports System.Windows.Forms

Namespace Global.Microsoft.Reporting.WinForms

    Public Class ReportViewer
        Inherits UserControl

        Private ReadOnly header As New Label()
        Private ReadOnly grid As New DataGridView()
        Private ReadOnly picture As New PictureBox()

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
            picture.Dock = DockStyle.Top
            picture.SizeMode = PictureBoxSizeMode.Zoom
            picture.Visible = False
            Controls.Add(grid)
            Controls.Add(picture)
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

        ' The picture of a file URI or path, or Nothing when it names no readable image.
        Private Shared Function LoadImage(value As String) As Image
            Dim uri As Uri = Nothing
            If Not Uri.TryCreate(value, UriKind.Absolute, uri) OrElse Not uri.IsFile OrElse Not File.Exists(uri.LocalPath) Then Return Nothing
            Try
                Return Image.FromStream(New MemoryStream(File.ReadAllBytes(uri.LocalPath)))
            Catch ex As ArgumentException
                Return Nothing
            End Try
        End Function

        Public Sub RefreshReport()
            Dim images = LocalReport.Parameters.ToDictionary(Function(p) p, Function(p) If(LocalReport.EnableExternalImages, LoadImage(p.Value), Nothing))
            header.Text = LocalReport.ReportName & vbCrLf &
                String.Join("    ", LocalReport.Parameters.Where(Function(p) images(p) Is Nothing).Select(Function(p) p.Name & ": " & p.Value))
            picture.Image = images.Values.FirstOrDefault(Function(i) i IsNot Nothing)
            picture.Height = If(picture.Image Is Nothing, 0, Math.Min(picture.Image.Height, 120))
            picture.Visible = picture.Image IsNot Nothing
            grid.DataSource = If(LocalReport.DataSources.Count > 0, LocalReport.DataSources(0).Value, Nothing)
        End Sub
    End Class

End Namespace
