' Shows one year's expenses in a grid, totals the third column and visually merges cells that
' repeat the value directly above them. The load, reset and year-combo paths all go through
' LoadYearlyExpenses, which fills the ExpenseYearly table and then recomputes the total. Print
' writes a Word report through ExportReport and opens the first path in PubVar.listReportPath in a
' process kept in MyProcess. Closing the form asks that process to close and then deletes the same
' file. The export buttons hand the same table to ExportReport with a format name, description and
' extension.
Imports System.Globalization
Imports System.IO
Public Class ReportViewerExpenses
    ''' <summary>
    ''' Holds the viewer started by Print; the next Print or CloseFile releases it.
    ''' </summary>
    Dim MyProcess As Process

    Private Sub CalculateTotalExpenses()
        Dim total As Double = 0
        ' Sums column 2 of every grid row; a Nothing value converts to 0, so an empty grid shows
        ' 0.00.
        For Each row As DataGridViewRow In dgvExpenses.Rows
            total = total + Convert.ToDouble(row.Cells(2).Value)
        Next
        ' Invariant culture keeps comma grouping and a dot decimal on any machine: 1234.5 shows as
        ' 1,234.50 and 5 as 5.00.
        lblAmount.Text = total.ToString("#,0.00", CultureInfo.InvariantCulture)
    End Sub

    Private Sub LoadYearlyExpenses(ByVal year As String)
        ExpenseYearlyTableAdapter.FillByYear(Me.dbRalviNexDataSet.ExpenseYearly, year)
        ' Runs after the fill because the total reads the grid rows, not the table.
        CalculateTotalExpenses()
    End Sub

    ''' <summary>
    ''' Compares a cell with the one directly above it, so callers must pass rowIndex of at least 1.
    ''' Values match if Object.Equals holds or if both are non-Nothing with equal text, so a boxed
    ''' Integer 5 and the String "5" both give "5" and return True.
    ''' </summary>
    Private Function IsRepeatedCellValue(ByVal rowIndex As Integer, ByVal colIndex As Integer) As Boolean
        Dim current As DataGridViewCell = dgvExpenses.Rows(rowIndex).Cells(colIndex)
        Dim above As DataGridViewCell = dgvExpenses.Rows(rowIndex - 1).Cells(colIndex)

        If Object.Equals(current.Value, above.Value) OrElse (Not current.Value Is Nothing AndAlso Not above.Value Is Nothing AndAlso _
                current.Value.ToString() = above.Value.ToString()) Then
            Return True
        Else
            Return False
        End If
    End Function

    Private Sub CloseFile()
        Try
            ' Asks the viewer opened by Print to close, then waits up to one second. MyProcess is
            ' Nothing if Print was never used, and the resulting exception is swallowed here.
            MyProcess.CloseMainWindow()
            MyProcess.WaitForExit(1000)
            MyProcess.Close()
            MyProcess.Dispose()
        Catch ex As Exception
        Finally
        End Try
    End Sub

    ''' <summary>
    ''' Removes only the first report path, the file Print opened; an empty list or a missing file
    ''' does nothing, and any IO error, such as the file still being open, is swallowed.
    ''' </summary>
    Private Sub DeleteFile()
        Try
            If PubVar.listReportPath.Count > 0 Then
                If File.Exists(PubVar.listReportPath(0)) Then File.Delete(PubVar.listReportPath(0))
            End If
        Catch ex As Exception
        End Try

    End Sub

    Private Sub ReportViewerReceiveable_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        GetExpenseYearsTableAdapter.Fill(Me.dbRalviNexDataSet.GetExpenseYears)
        ' Selecting index 0 raises SelectedIndexChanged and loads that year, but the next line
        ' then loads the current year, so the grid starts on the current year whatever year the
        ' combo box shows.
        If comboBoxYear.Items.Count > 0 Then comboBoxYear.SelectedIndex = 0
        LoadYearlyExpenses(Date.Now.Year.ToString())
        comboBoxYear.Select()

        ' Right align header
        dgvExpenses.Columns(2).HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        dgvExpenses.Columns(2).HeaderCell.Style.Padding = New Padding(0, 0, 0, 0)
    End Sub

    Private Sub ReportViewerExpenses_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        Me.Dispose()
        ' The viewer is asked to close before the delete so the report file is released first.
        CloseFile()
        DeleteFile()
    End Sub

    Private Sub btnClose_Click(sender As System.Object, e As System.EventArgs) Handles btnClose.Click
        Me.Dispose()
        CloseFile()
        DeleteFile()
    End Sub

    Private Sub btnReset_Click(sender As System.Object, e As System.EventArgs) Handles btnReset.Click
        ' Reloads the current year but leaves the combo box selection unchanged.
        LoadYearlyExpenses(Date.Now.Year.ToString())
    End Sub

    Private Sub comboBoxYear_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles comboBoxYear.SelectedIndexChanged
        LoadYearlyExpenses(comboBoxYear.Text)
    End Sub

    Private Sub dgvExpenses_CellFormatting(sender As System.Object, e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles dgvExpenses.CellFormatting
        ' Header cells use row or column -1, and row 0 has no row above it, so it always shows its
        ' value.
        If e.RowIndex < 1 OrElse e.ColumnIndex < 0 Then Return
        ' Repeated values are blanked only on display; the cell value and the total stay
        ' unchanged.
        If IsRepeatedCellValue(e.RowIndex, e.ColumnIndex) Then
            e.Value = String.Empty
            e.FormattingApplied = True
        End If
    End Sub

    Private Sub dgvExpenses_CellPainting(sender As System.Object, e As System.Windows.Forms.DataGridViewCellPaintingEventArgs) Handles dgvExpenses.CellPainting
        ' Bottom borders are dropped on every cell, headers and row 0 included, so rows are
        ' separated only by the top borders set below.
        e.AdvancedBorderStyle.Bottom = DataGridViewAdvancedCellBorderStyle.None

        If e.RowIndex < 1 OrElse e.ColumnIndex < 0 Then Return

        ' A repeated cell loses its top border and gets a light fill, so a run of equal values
        ' reads as one merged block.
        If Me.IsRepeatedCellValue(e.RowIndex, e.ColumnIndex) Then
            e.AdvancedBorderStyle.Top = DataGridViewAdvancedCellBorderStyle.None
            e.CellStyle.BackColor = Color.AliceBlue
        Else
            e.AdvancedBorderStyle.Top = DataGridViewAdvancedCellBorderStyle.Single
        End If

    End Sub

    Private Sub comboBoxYear_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles comboBoxYear.KeyDown
        ' FindString returns the first item starting with the typed text, e.g. "20" picks the
        ' first year beginning with 20; with no match it returns -1, which clears the selection.
        Dim index = comboBoxYear.FindString(comboBoxYear.Text)
        comboBoxYear.SelectedIndex = index

        If (e.KeyCode = Windows.Forms.Keys.Down) Then
            comboBoxYear.DroppedDown = True
        End If
    End Sub

    Private Sub btnPrint_Click(sender As System.Object, e As System.EventArgs) Handles btnPrint.Click
        Dim expRep As ExportReport
        Dim subTitle As String

        If dgvExpenses.RowCount = 0 Then
            MsgBox("No data available! Cannot generate report", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Ixrodor - Point of Sale")
            Exit Sub
        End If

        expRep = New ExportReport
        subTitle = "iPOS - Expenses"
        expRep.PrintReport(Me.dbRalviNexDataSet.ExpenseYearly, subTitle, "ExpenseReportMonthly", "Word", "MS Word Document", ".doc")

        ' Disposes the previous viewer's process object before replacing it, so repeated prints
        ' keep only one.
        If MyProcess IsNot Nothing Then MyProcess.Dispose()
        MyProcess = New System.Diagnostics.Process()
        MyProcess.StartInfo.CreateNoWindow = False
        MyProcess.StartInfo.Verb = "open"
        ' Opens the first report path, the same file DeleteFile removes when the form closes.
        MyProcess.StartInfo.FileName = PubVar.listReportPath.Item(0)
        MyProcess.Start()
    End Sub

    Private Sub btnToExcel_Click(sender As System.Object, e As System.EventArgs) Handles btnToExcel.Click
        Dim expRep As ExportReport
        Dim subTitle As String

        If dgvExpenses.RowCount = 0 Then
            MsgBox("No data available! Cannot generate report", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Ixrodor - Point of Sale")
            Exit Sub
        End If

        expRep = New ExportReport
        subTitle = "iPOS - Expenses"
        ' Excel, Word and PDF exports all call ExportReportToPdf and differ only in format name,
        ' description and extension.
        expRep.ExportReportToPdf(Me.dbRalviNexDataSet.ExpenseYearly, subTitle, "ExpenseReportMonthly", "Excel", "MS Excel Worksheet", ".xls")
    End Sub

    Private Sub btnToWord_Click(sender As System.Object, e As System.EventArgs) Handles btnToWord.Click
        Dim expRep As ExportReport
        Dim subTitle As String

        If dgvExpenses.RowCount = 0 Then
            MsgBox("No data available! Cannot generate report", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Ixrodor - Point of Sale")
            Exit Sub
        End If

        expRep = New ExportReport
        subTitle = "iPOS - Expenses"
        expRep.ExportReportToPdf(Me.dbRalviNexDataSet.ExpenseYearly, subTitle, "ExpenseReportMonthly", "Word", "MS Word Document", ".doc")
    End Sub

    Private Sub btnToPdf_Click(sender As System.Object, e As System.EventArgs) Handles btnToPdf.Click
        Dim expRep As ExportReport
        Dim subTitle As String

        If dgvExpenses.RowCount = 0 Then
            MsgBox("No data available! Cannot generate report", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Ixrodor - Point of Sale")
            Exit Sub
        End If

        expRep = New ExportReport
        subTitle = "iPOS - Expenses"
        expRep.ExportReportToPdf(Me.dbRalviNexDataSet.ExpenseYearly, subTitle, "ExpenseReportMonthly", "PDF", "PDF Document", ".pdf")
    End Sub
End Class
