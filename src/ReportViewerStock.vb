' Shows inventory rows in a grid that can be filtered by the product and company combo boxes, with
' the summed quantity displayed below it, and exports or prints that list. Each change of combo
' selection picks one of four table-adapter fills on the shared Inventory table, and each fill
' then recalculates the total. The grid looks merged where Product, Manufacturer or Model repeats
' the row above, because those cells are formatted and painted differently. Printing starts a
' viewer on the first path in PubVar.listReportPath, and closing the form asks that viewer to
' close before the file is deleted.
Imports System.IO
Public Class ReportViewerStock
    ''' <summary>
    ''' Viewer process started by btnPrint_Click; it stays Nothing until the first print and is
    ''' released by CloseFile.
    ''' </summary>
    Private MyProcess As Diagnostics.Process

    Private Sub CloseFile()
        Try
            ' Asks the opened viewer to close, then waits up to 1000 ms for it. If nothing was
            ' printed, MyProcess is Nothing and the exception is swallowed.
            MyProcess.CloseMainWindow()
            MyProcess.WaitForExit(1000)
            ' Close and Dispose run whether or not the viewer exited within the wait.
            MyProcess.Close()
            MyProcess.Dispose()
        Catch ex As Exception
        Finally

        End Try
    End Sub
    ''' <summary>
    ''' Only the first entry of PubVar.listReportPath is deleted; an empty list or missing file does
    ''' nothing, and any error, such as the file still being held by the viewer, is swallowed.
    ''' </summary>
    Private Sub DeleteFile()
        Try
            If PubVar.listReportPath.Count > 0 Then
                If System.IO.File.Exists(PubVar.listReportPath(0)) = True Then
                    System.IO.File.Delete(PubVar.listReportPath(0))
                End If
            End If
        Catch ex As Exception
        Finally

        End Try
    End Sub
    ''' <summary>
    ''' Sums column index 4 over every grid row; a Nothing value counts as 0, so quantities 3, 5 and
    ''' 2 show "10".
    ''' </summary>
    Private Sub CalculateTotalItems()
        Dim tAmount As Integer
        For Each dgv As DataGridViewRow In dgvInventory.Rows
            tAmount += Convert.ToInt32(dgv.Cells(4).Value)
        Next
        lblAmount.Text = tAmount.ToString
    End Sub
    Private Sub LoadStock()
        Me.InventoryTableAdapter.Fill(Me.dbRalviNexDataSet.Inventory)
        CalculateTotalItems()
    End Sub
    Private Sub LoadStockByCompany()
        ' Filters by whatever text the company combo holds, typed or selected.
        Me.InventoryTableAdapter.FillByCompany(Me.dbRalviNexDataSet.Inventory, comboBoxCompany.Text)
        CalculateTotalItems()
    End Sub
    Private Sub LoadStockByProduct()
        Me.InventoryTableAdapter.FillByProduct(Me.dbRalviNexDataSet.Inventory, comboBoxProduct.Text)
        CalculateTotalItems()
    End Sub
    Private Sub LoadStockByProdCompany()
        ' Arguments go in company-then-product order.
        Me.InventoryTableAdapter.FillByProdComp(Me.dbRalviNexDataSet.Inventory, comboBoxCompany.Text, comboBoxProduct.Text)
        CalculateTotalItems()
    End Sub
    'For merging recurring cells
    Private Function IsRepeatedCellValue(ByVal rowIndex As Integer, ByVal colIndex As Integer) As Boolean
        ' Callers must pass rowIndex of at least 1, since the row above is read; both grid
        ' handlers skip rows below 1.
        Dim currentCell As DataGridViewCell = Me.dgvInventory.Rows(rowIndex).Cells(colIndex)
        Dim previousCell As DataGridViewCell = Me.dgvInventory.Rows(rowIndex - 1).Cells(colIndex)

        ' Values match by Object.Equals or by equal ToString text, so an integer 5 and the string
        ' "5" count as repeated.
        If Object.Equals(currentCell.Value, previousCell.Value) OrElse (currentCell.Value IsNot Nothing AndAlso previousCell.Value IsNot Nothing AndAlso currentCell.Value.ToString = previousCell.Value.ToString) Then
            Return True
        End If
        Return False
    End Function
    Private Sub ChangeComboboxIndex(ByVal comboBox As ComboBox)
        ' FindString matches the typed text as a prefix; with no match it returns -1, which clears
        ' the selection. Changing SelectedIndex can raise SelectedIndexChanged, which reloads the
        ' grid.
        Dim i As Integer = comboBox.FindString(comboBox.Text)
        comboBox.SelectedIndex = i
    End Sub

    Private Sub ProductByStock_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Load all products
        Me.InventoryTableAdapter.Fill(Me.dbRalviNexDataSet.Inventory)
        Me.ProductModelsTableAdapter.Fill(Me.dbRalviNexDataSet.ProductModels)
        Me.ProductNameTableAdapter.Fill(Me.dbRalviNexDataSet.ProductName)
        Me.ProductCompanyTableAdapter.Fill(Me.dbRalviNexDataSet.ProductCompany)
        'load SelectALL to 1st index for productCompany
        Dim newRow As DataRow = Me.dbRalviNexDataSet.Tables("ProductCompany").NewRow
        newRow.Item(0) = "- Select All -"
        newRow.Item(1) = 0
        Me.dbRalviNexDataSet.Tables("ProductCompany").Rows.InsertAt(newRow, 0)
        'load SelectALL to 1st index for productName
        newRow = Me.dbRalviNexDataSet.Tables("ProductName").NewRow
        newRow.Item(0) = 0
        newRow.Item(1) = "- Select All -"
        Me.dbRalviNexDataSet.Tables("ProductName").Rows.InsertAt(newRow, 0)
        ' Each assignment can raise SelectedIndexChanged, and once both combos show "- Select All
        ' -" the handlers call LoadStock.
        comboBoxProduct.SelectedIndex = 0
        comboBoxCompany.SelectedIndex = 0

        comboBoxProduct.Select()
    End Sub

    Private Sub ReportViewerStock_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        Me.Dispose()
        ' CloseFile runs before DeleteFile so the viewer has up to a second to let go of the
        ' report file before deletion is tried.
        CloseFile()
        DeleteFile()
    End Sub
    Private Sub btnReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReset.Click
        LoadStock()
        ' Clearing the text after the reload leaves neither combo on "- Select All -", so the next
        ' selection is treated as a filter.
        comboBoxCompany.Text = ""
        comboBoxProduct.Text = ""
    End Sub
    Private Sub comboBoxCompany_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles comboBoxCompany.SelectedIndexChanged
        ' The four branches cover each combination of the two combos being on "- Select All -" or
        ' not; any other text, empty included, is a filter value. For example, company "X" with
        ' product "- Select All -" calls LoadStockByCompany.
        If comboBoxCompany.Text <> "- Select All -" And comboBoxProduct.Text <> "- Select All -" Then
            Me.LoadStockByProdCompany()
        ElseIf comboBoxCompany.Text <> "- Select All -" And comboBoxProduct.Text = "- Select All -" Then
            Me.LoadStockByCompany()
        ElseIf comboBoxCompany.Text = "- Select All -" And comboBoxProduct.Text <> "- Select All -" Then
            Me.LoadStockByProduct()
        ElseIf comboBoxCompany.Text = "- Select All -" And comboBoxProduct.Text = "- Select All -" Then
            Me.LoadStock()
        End If
    End Sub

    Private Sub comboBoxProduct_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles comboBoxProduct.SelectedIndexChanged
        ' Same decision table as the company handler, only with its middle branches in the other
        ' order.
        If comboBoxCompany.Text <> "- Select All -" And comboBoxProduct.Text <> "- Select All -" Then
            Me.LoadStockByProdCompany()
        ElseIf comboBoxCompany.Text = "- Select All -" And comboBoxProduct.Text <> "- Select All -" Then
            Me.LoadStockByProduct()
        ElseIf comboBoxCompany.Text <> "- Select All -" And comboBoxProduct.Text = "- Select All -" Then
            Me.LoadStockByCompany()
        ElseIf comboBoxCompany.Text = "- Select All -" And comboBoxProduct.Text = "- Select All -" Then
            Me.LoadStock()
        End If
    End Sub
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Dispose()
        ' Same close order as FormClosing.
        CloseFile()
        DeleteFile()
    End Sub
    Private Sub dgvInventory_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles dgvInventory.CellFormatting
        ' The header row (-1) and row 0 have no row above to compare with. Only Product,
        ' Manufacturer and Model (columns 0 to 2) are blanked when equal to the row above, which
        ' makes adjacent duplicates look merged.
        If e.RowIndex < 1 Then
        ElseIf e.ColumnIndex = 0 Or e.ColumnIndex = 1 Or e.ColumnIndex = 2 Then
            If Me.IsRepeatedCellValue(e.RowIndex, e.ColumnIndex) Then
                e.Value = String.Empty
                e.FormattingApplied = True
            End If
        End If
    End Sub
    Private Sub dgvInventory_CellPainting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellPaintingEventArgs) Handles dgvInventory.CellPainting
        ' Bottom borders are always removed, and a cell's top border is drawn only where its value
        ' differs from the row above, so a run of repeats reads as one shaded block. Header and
        ' row 0 keep their default top border.
        e.AdvancedBorderStyle.Bottom = DataGridViewAdvancedCellBorderStyle.None

        If e.RowIndex < 1 OrElse e.ColumnIndex < 0 Then
        ElseIf e.ColumnIndex = 0 Or e.ColumnIndex = 1 Or e.ColumnIndex = 2 Then
            If Me.IsRepeatedCellValue(e.RowIndex, e.ColumnIndex) Then
                e.AdvancedBorderStyle.Top = DataGridViewAdvancedCellBorderStyle.None
                e.CellStyle.BackColor = Color.AliceBlue
            Else
                e.AdvancedBorderStyle.Top = DataGridViewAdvancedCellBorderStyle.Single
            End If
        End If
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        ' An empty grid stops here with a message, so no report is built.
        If dgvInventory.RowCount = 0 Then
            MsgBox("No data available! Cannot generate report", MsgBoxStyle.Exclamation, "Ixrodor - Point of Sale")
            Exit Sub
        Else
            Dim rp As New ExportReport
            Dim sTitle As String = "iPOS - Inventory"
            ' Passes the Inventory table as currently filtered.
            rp.PrintReport(Me.dbRalviNexDataSet.Inventory, sTitle, "StockByProduct", "Word", "MS Word Document", ".doc")
            ' Only the previous process object is disposed here; an earlier viewer window is not
            ' closed.
            If MyProcess IsNot Nothing Then MyProcess.Dispose()
            MyProcess = New Diagnostics.Process
            MyProcess.StartInfo.CreateNoWindow = False
            MyProcess.StartInfo.Verb = "open"
            ' Starts the file at PubVar.listReportPath(0) with the "open" verb.
            MyProcess.StartInfo.FileName = PubVar.listReportPath(0)
            MyProcess.Start()
        End If
    End Sub

    Private Sub btnToExcel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnToExcel.Click
        If dgvInventory.RowCount = 0 Then
            MsgBox("No data available! Cannot generate report", MsgBoxStyle.Exclamation, "Ixrodor - Point of Sale")
            Exit Sub
        Else
            Dim rp As New ExportReport
            Dim sTitle As String = "iPOS - Inventory"
            ' The three export handlers differ only in the format name, description and extension
            ' passed; this one passes "Excel" and ".xls".
            rp.ExportReportToPdf(Me.dbRalviNexDataSet.Inventory, sTitle, "StockByProduct", "Excel", "MS Excel Worksheet", ".xls")
        End If
    End Sub

    Private Sub btnToWord_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnToWord.Click
        If dgvInventory.RowCount = 0 Then
            MsgBox("No data available! Cannot generate report", MsgBoxStyle.Exclamation, "Ixrodor - Point of Sale")
            Exit Sub
        Else
            Dim rp As New ExportReport
            Dim sTitle As String = "iPOS - Inventory"
            rp.ExportReportToPdf(Me.dbRalviNexDataSet.Inventory, sTitle, "StockByProduct", "Word", "MS Word Document", ".doc")
        End If
    End Sub

    Private Sub btnToPdf_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnToPdf.Click
        If dgvInventory.RowCount = 0 Then
            MsgBox("No data available! Cannot generate report", MsgBoxStyle.Exclamation, "Ixrodor - Point of Sale")
            Exit Sub
        Else
            Dim rp As New ExportReport
            Dim sTitle As String = "iPOS - Inventory"
            rp.ExportReportToPdf(Me.dbRalviNexDataSet.Inventory, sTitle, "StockByProduct", "PDF", "PDF Document", ".pdf")
        End If
    End Sub

    Private Sub comboBoxProduct_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles comboBoxProduct.KeyDown
        ' Runs on every key before the key is handled, so typed text is resolved to an item first.
        ' Enter or Right moves focus to company, and Down opens the list.
        ChangeComboboxIndex(comboBoxProduct)
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            comboBoxCompany.Select()
        ElseIf e.KeyCode = Keys.Down Then
            comboBoxProduct.DroppedDown = True
        End If
    End Sub

    Private Sub comboBoxCompany_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles comboBoxCompany.KeyDown
        ChangeComboboxIndex(comboBoxCompany)
        ' Left returns focus to the product combo, mirroring Right on that combo.
        If e.KeyCode = Keys.Left Then
            comboBoxProduct.Select()
        ElseIf e.KeyCode = Keys.Down Then
            comboBoxCompany.DroppedDown = True
        End If
    End Sub
End Class
