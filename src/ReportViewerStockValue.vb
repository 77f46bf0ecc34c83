' Shows stock rows in a grid, computes each row's value and a grand total, and lets the user
' filter by product, company or both through two combo boxes. On load the three tables are filled,
' a "- Select All -" row is put first in the product and company tables, and any change in either
' box reloads the stock table through the matching filtered fill and recomputes the total. Grid
' painting hides repeated values in the first two columns so runs of equal rows read as one group.
' Print exports a .doc file and opens it; closing the form shuts that opened program and deletes
' the file whose path is first in PubVar.listReportPath.
Imports System.IO

Public Class ReportViewerStockValue

    ''' <summary>
    ''' Holds the program started by btnPrint_Click to show the exported file; it stays Nothing
    ''' until then, and CloseFile shuts it.
    ''' </summary>
    Private MyProcess As Process

    ''' <summary>
    ''' Writes column 4 times column 5 into column 6 of every grid row and sums those products, e.g.
    ''' 3 and 2.5 give 7.5 in the row and add 7.5 to the total; each Load* method calls it after
    ''' refilling the table.
    ''' </summary>
    Private Sub GetTotalStockValue()
        Dim totalValue As Double = 0.0

        For Each dr As DataGridViewRow In dgvInventory.Rows
            dr.Cells(6).Value = Convert.ToDouble(dr.Cells(4).Value) * Convert.ToDouble(dr.Cells(5).Value)
            totalValue += Convert.ToDouble(dr.Cells(6).Value)
        Next

        ' With this format and invariant culture, 12345.6 shows as "12,345.60" and 5 shows as
        ' "5.00".
        lblAmount.Text = totalValue.ToString("#,0.00", Globalization.CultureInfo.InvariantCulture)
    End Sub

    ''' <summary>
    ''' Asks the report program to close its main window, waits up to one second for it to exit,
    ''' then releases the Process object; the empty Catch absorbs any exception, including the one
    ''' raised when no report was opened and MyProcess is Nothing.
    ''' </summary>
    Private Sub CloseFile()
        Try
            MyProcess.CloseMainWindow()
            MyProcess.WaitForExit(1000)
            MyProcess.Close()
            MyProcess.Dispose()
        Catch ex As Exception

        Finally

        End Try
    End Sub

    ''' <summary>
    ''' Acts only on the first path in the list, and only when the list is non-empty and the file
    ''' exists; any error from File.Delete is swallowed.
    ''' </summary>
    Private Sub DeleteFile()
        Try
            If PubVar.listReportPath.Count > 0 Then
                If File.Exists(PubVar.listReportPath(0)) Then
                    File.Delete(PubVar.listReportPath(0))
                End If
            End If

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' FindString returns the first item that starts with the typed text, ignoring case, or -1 when
    ''' none does; setting SelectedIndex to that value selects the item or clears the selection, and
    ''' a change raises SelectedIndexChanged, which reloads the grid.
    ''' </summary>
    Private Sub ChangeComboboxIndex(ByVal comboBox As ComboBox)
        Dim index As Integer = comboBox.FindString(comboBox.Text)
        comboBox.SelectedIndex = index
    End Sub

    Private Sub ReportViewerStockValue_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        LoginReport.Show()

        ' The lookup tables are filled first so the "Select All" rows below go ahead of the real
        ' rows.
        ProductNameTableAdapter.Fill(DbRalviNexDataSet.ProductName)
        StockbyProductTableAdapter.Fill(DbRalviNexDataSet.StockbyProduct)
        ProductCompanyTableAdapter.Fill(DbRalviNexDataSet.ProductCompany)

        GetTotalStockValue()

        'STEP 4: Add "All" value in combobox 
        Dim newBrandRow As DataRow
        ' The two tables order their columns differently: here column 0 takes the display text and
        ' column 1 a zero key, while ProductName below takes the key first.
        newBrandRow = DbRalviNexDataSet.Tables("ProductCompany").NewRow()
        newBrandRow(0) = "- Select All -"
        newBrandRow(1) = 0
        DbRalviNexDataSet.Tables("ProductCompany").Rows.InsertAt(newBrandRow, 0)

        newBrandRow = DbRalviNexDataSet.Tables("ProductName").NewRow()
        newBrandRow(0) = 0
        newBrandRow(1) = "- Select All -"
        DbRalviNexDataSet.Tables("ProductName").Rows.InsertAt(newBrandRow, 0)

        ' Index 0 is the inserted "Select All" row; a change raises the SelectedIndexChanged
        ' handlers, which with both boxes on "Select All" call LoadStock.
        comboBoxProduct.SelectedIndex = 0
        comboBoxCompany.SelectedIndex = 0

        LoadStock()
        comboBoxProduct.Select()
        ' The headers of the two computed-value columns are right-aligned with zero padding.
        dgvInventory.Columns(5).HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        dgvInventory.Columns(5).HeaderCell.Style.Padding = New Padding(0, 0, 0, 0)

        dgvInventory.Columns(6).HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        dgvInventory.Columns(6).HeaderCell.Style.Padding = New Padding(0, 0, 0, 0)

    End Sub

    Private Sub ReportViewerStockValue_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        Me.Dispose()
        CloseFile()
        DeleteFile()
    End Sub
#Region "Button Click"
    ''' <summary>
    ''' Reset refills the unfiltered table but leaves both combo boxes on their current items.
    ''' </summary>
    Private Sub btnReset_Click(sender As Object, e As EventArgs) Handles btnReset.Click
        LoadStock()
    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Dispose()
        CloseFile()
        DeleteFile()
    End Sub

#End Region

#Region "ComboBox Load"
    ''' <summary>
    ''' Each Load* method refills the same StockbyProduct table with a differently filtered query,
    ''' passing the combo box Text as the filter value, then recomputes the total.
    ''' </summary>
    Private Sub LoadStockByCompany()
        StockbyProductTableAdapter.FillByCompany(DbRalviNexDataSet.StockbyProduct, comboBoxCompany.Text)
        GetTotalStockValue()
    End Sub

    Protected Sub LoadStockByProduct()
        StockbyProductTableAdapter.FillByProduct(DbRalviNexDataSet.StockbyProduct, comboBoxProduct.Text)
        GetTotalStockValue()
    End Sub

    Private Sub LoadStockByProdCompany()
        StockbyProductTableAdapter.FillByProdComp(DbRalviNexDataSet.StockbyProduct, comboBoxCompany.Text, comboBoxProduct.Text)
        GetTotalStockValue()
    End Sub

    Private Sub LoadStock()
        StockbyProductTableAdapter.Fill(DbRalviNexDataSet.StockbyProduct)
        GetTotalStockValue()
    End Sub

#End Region

    ''' <summary>
    ''' The four branches cover every pairing of the two boxes being on "- Select All -" or not, so
    ''' exactly one load runs per change; e.g. company "X" with product "- Select All -" filters by
    ''' company only.
    ''' </summary>
    Private Sub comboBoxBrand_SelectedIndexChanged(sender As Object, e As EventArgs) Handles comboBoxCompany.SelectedIndexChanged

        If comboBoxCompany.Text <> "- Select All -" And comboBoxProduct.Text <> "- Select All -" Then
            LoadStockByProdCompany()

        ElseIf comboBoxCompany.Text <> "- Select All -" And comboBoxProduct.Text = "- Select All -" Then
            LoadStockByCompany()

        ElseIf comboBoxCompany.Text = "- Select All -" And comboBoxProduct.Text <> "- Select All -" Then
            LoadStockByProduct()

        ElseIf comboBoxCompany.Text = "- Select All -" And comboBoxProduct.Text = "- Select All -" Then

            LoadStock()

        End If
    End Sub

    ''' <summary>
    ''' Same decision as the company handler with the middle branches swapped; the result depends
    ''' only on the two texts, not on which box changed.
    ''' </summary>
    Private Sub comboBoxProduct_SelectedIndexChanged(sender As Object, e As EventArgs) Handles comboBoxProduct.SelectedIndexChanged
        If comboBoxCompany.Text <> "- Select All -" And comboBoxProduct.Text <> "- Select All -" Then
            LoadStockByProdCompany()

        ElseIf comboBoxCompany.Text = "- Select All -" And comboBoxProduct.Text <> "- Select All -" Then
            LoadStockByProduct()

        ElseIf comboBoxCompany.Text <> "- Select All -" And comboBoxProduct.Text = "- Select All -" Then
            LoadStockByCompany()

        ElseIf comboBoxCompany.Text = "- Select All -" And comboBoxProduct.Text = "- Select All -" Then

            LoadStock()

        End If
    End Sub

    ''' <summary>
    ''' Treats a cell as a repeat of the one directly above when Object.Equals holds, including both
    ''' being Nothing, or when both are non-null with equal ToString text, so an Integer 5 and a
    ''' String "5" count as equal. rowIndex must be at least 1, which both grid handlers ensure.
    ''' </summary>
    Private Function IsRepeatedCellValue(rowIndex As Integer, colIndex As Integer) As Boolean
        Dim currentCell As DataGridViewCell = dgvInventory.Rows(rowIndex).Cells(colIndex)
        Dim previousCell As DataGridViewCell = dgvInventory.Rows(rowIndex - 1).Cells(colIndex)

        If Not Object.Equals(currentCell.Value, previousCell.Value) AndAlso (currentCell.Value Is Nothing OrElse previousCell.Value Is Nothing OrElse currentCell.Value.ToString <> previousCell.Value.ToString) Then
            Return False
        Else
            Return True
        End If
    End Function

#Region "Datagridview"
    Private Sub dgvInventory_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles dgvInventory.CellFormatting

        ' The header row (-1) and row 0 have no row above them to compare with.
        If e.RowIndex < 1 Then
            Return
        End If

        ' Only the first two columns are merged; a repeated value is shown as an empty string
        ' while the cell's stored value stays as it was.
        If e.ColumnIndex = 0 Or e.ColumnIndex = 1 Then

            If IsRepeatedCellValue(e.RowIndex, e.ColumnIndex) Then
                e.Value = String.Empty
                e.FormattingApplied = True
            End If
        End If
    End Sub

    Private Sub dgvInventory_CellPainting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellPaintingEventArgs) Handles dgvInventory.CellPainting

        ' Every cell, headers included, loses its bottom border; in columns 0 and 1 the line
        ' between rows then comes only from the top border chosen below.
        e.AdvancedBorderStyle.Bottom = DataGridViewAdvancedCellBorderStyle.None

        ' ColumnIndex -1 is the row header cell, which keeps its normal drawing.
        If e.RowIndex < 1 OrElse e.ColumnIndex < 0 Then
            Return
        End If

        If e.ColumnIndex = 0 Or e.ColumnIndex = 1 Then

            ' A repeated cell drops its top border and is shaded AliceBlue so it joins the cell
            ' above; a new value gets a single top line that starts the next group.
            If IsRepeatedCellValue(e.RowIndex, e.ColumnIndex) Then
                e.AdvancedBorderStyle.Top = DataGridViewAdvancedCellBorderStyle.None
                e.CellStyle.BackColor = Color.AliceBlue
            Else
                e.AdvancedBorderStyle.Top = DataGridViewAdvancedCellBorderStyle.Single
            End If
        End If
    End Sub
#End Region

#Region "Generate Report"
    ''' <summary>
    ''' Exports the current StockbyProduct table as a .doc file, then opens the first path in
    ''' PubVar.listReportPath with the shell "open" verb; that path must exist after PrintReport,
    ''' and CloseFile and DeleteFile later act on this process and file.
    ''' </summary>
    Private Sub btnPrint_Click(ByVal sender As System.Object, _
            ByVal e As System.EventArgs) Handles btnPrint.Click
        ' A RowCount of 0 means the filters matched nothing, so no empty report is produced.
        If dgvInventory.RowCount = 0 Then
            MsgBox("No data available! Cannot generate report", MsgBoxStyle.Exclamation, "Ixrodor - Point of Sale")
            Exit Sub
        End If

        Dim expReport As New ExportReport
        Dim header As String
        Dim format As String

        header = "iPOS - Stock Value"
        format = ".doc"
        expReport.PrintReport(DbRalviNexDataSet.StockbyProduct, header, "StockPosition", "Word", "MS Word Document", format)

        ' The previous Process object, if any, is released before being replaced; the program it
        ' started is not closed here.
        If MyProcess IsNot Nothing Then MyProcess.Dispose()
        MyProcess = New Process
        MyProcess.StartInfo.CreateNoWindow = False
        MyProcess.StartInfo.Verb = "open"
        MyProcess.StartInfo.FileName = PubVar.listReportPath(0)
        MyProcess.Start()
    End Sub

    ''' <summary>
    ''' The three export buttons differ only in the format name, description and extension they pass
    ''' to ExportReportToPdf; none of them opens the result.
    ''' </summary>
    Private Sub btnToExcel_Click(sender As Object, e As EventArgs) Handles btnToExcel.Click
        If dgvInventory.RowCount = 0 Then
            MsgBox("No data available! Cannot generate report", MsgBoxStyle.Exclamation, "Ixrodor - Point of Sale")
            Exit Sub
        End If

        Dim expReport As New ExportReport
        Dim header As String
        Dim format As String

        header = "iPOS - Stock Value"
        format = ".xls"
        expReport.ExportReportToPdf(DbRalviNexDataSet.StockbyProduct, header, "StockPosition", "Excel", "MS Excel Worksheet", format)
    End Sub

    Private Sub btnToWord_Click(sender As Object, e As EventArgs) Handles btnToWord.Click
        If dgvInventory.RowCount = 0 Then
            MsgBox("No data available! Cannot generate report", MsgBoxStyle.Exclamation, "Ixrodor - Point of Sale")
            Exit Sub
        End If

        Dim expReport As New ExportReport
        Dim header As String
        Dim format As String

        header = "iPOS - Stock Value"
        format = ".doc"
        expReport.ExportReportToPdf(DbRalviNexDataSet.StockbyProduct, header, "StockPosition", "Word", "MS Word Document", format)
    End Sub

    Private Sub btnToPdf_Click(sender As Object, e As EventArgs) Handles btnToPdf.Click
        If dgvInventory.RowCount = 0 Then
            MsgBox("No data available! Cannot generate report", MsgBoxStyle.Exclamation, "Ixrodor - Point of Sale")
            Exit Sub
        End If

        Dim expReport As New ExportReport
        Dim header As String
        Dim format As String

        header = "iPOS - Stock Value"
        format = ".pdf"
        expReport.ExportReportToPdf(DbRalviNexDataSet.StockbyProduct, header, "StockPosition", "PDF", "PDF Document", format)
    End Sub
#End Region

    Private Sub comboBoxProduct_KeyDown(sender As Object, e As KeyEventArgs) Handles comboBoxProduct.KeyDown
        ' Each key press first resyncs the product box to its typed text before navigation.
        ChangeComboboxIndex(comboBoxProduct)
        ' Enter or Right moves focus to the company box and Down opens the product list; other
        ' keys only trigger the resync above.
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            comboBoxCompany.Select()

        ElseIf e.KeyCode = Keys.Down Then
            comboBoxProduct.DroppedDown = True
        End If
    End Sub

    Private Sub comboBoxBrand_KeyDown(sender As Object, e As KeyEventArgs) Handles comboBoxCompany.KeyDown
        ' Mirrors the product box: Left returns focus to the product box and Down opens the
        ' company list.
        ChangeComboboxIndex(comboBoxCompany)
        If e.KeyCode = Keys.Left Then
            comboBoxProduct.Select()

        ElseIf e.KeyCode = Keys.Down Then
            comboBoxCompany.DroppedDown = True
        End If
    End Sub
End Class
