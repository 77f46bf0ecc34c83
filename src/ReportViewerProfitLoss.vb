' Displays a profit-and-loss grid for a whole year or for one month of a year, and lets the user
' print or export it. Each filter change first calls a MakeProfitReport method on obReports, then
' refills the ProfitLoss table through its adapter, then recomputes the total label, and that
' order is kept in every handler. The grid's formatting and painting events blank and merge
' repeated first-column values so grouped rows read as one block. The print and export buttons
' pass the filled table to ExportReport, choosing the monthly or yearly report layout by whether a
' month is entered; printing opens the file at PubVar.listReportPath(0) in MyProcess, which
' closing the form shuts down before deleting that file.
Imports Microsoft.Reporting.WinForms
Imports System.IO
Imports System.Globalization


Public Class ReportViewerProfitLoss
    Dim result

    Private averageVar As String
    Private obReports As Reports = New Reports
    ''' <summary>
    ''' Holds the process started by btnPrint_Click and is Nothing until a print has happened; in
    ''' that case CloseFile's calls throw and its Catch swallows the error.
    ''' </summary>
    Dim MyProcess As Process

    ''' <summary>
    ''' Every exception here, including a missing or already exited process, is ignored, so closing
    ''' the form always goes on to DeleteFile.
    ''' </summary>
    Private Sub CloseFile()
        Try
            ' Asks the opened document to close its main window, then gives it up to 1000 ms to
            ' exit.
            MyProcess.CloseMainWindow()
            MyProcess.WaitForExit(1000)
            ' Close and Dispose only release this form's handle, so a document that ignores the
            ' close request within the 1000 ms keeps running.
            MyProcess.Close()
            MyProcess.Dispose()
        Catch ex As Exception
        Finally

        End Try
    End Sub

    ''' <summary>
    ''' Deletes only the first entry of PubVar.listReportPath, the same path btnPrint_Click opens;
    ''' an empty list or a missing file is skipped, and a failed delete, such as on a file still
    ''' locked by its viewer, is ignored.
    ''' </summary>
    Private Sub DeleteFile()
        Try
            If PubVar.listReportPath.Count > 0 Then
                If File.Exists(PubVar.listReportPath.Item(0)) Then
                    File.Delete(PubVar.listReportPath.Item(0))
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub LoadProfitLoss()
        Try

        Catch ex As Exception
            MsgBox(ex.ToString, MsgBoxStyle.Exclamation, "Ixrodor - Point of Sale")
        End Try
    End Sub

    Private Sub CalculateTotalProfit()                                  'calculates the total net profit
        Dim profit As Double = 0

        For Each Row As DataGridViewRow In dgvProfitLoss.Rows
            profit = profit + Convert.ToDouble(Row.Cells(4).Value)
        Next

        ' The invariant culture fixes a comma group separator and a dot decimal point whatever the
        ' machine's regional settings are.
        lblAmount.Text = profit.ToString("#,0.00", CultureInfo.InvariantCulture)

        ' Only a strictly positive total is green, so a total of exactly 0 shows red like a loss.
        If profit > 0 Then
            lblAmount.ForeColor = Color.MediumSeaGreen
        Else
            lblAmount.ForeColor = Color.Red

        End If
    End Sub

    ''' <summary>
    ''' Compares a cell with the one directly above it, so rowIndex must be at least 1, which both
    ''' grid event handlers check first. It returns False only when the loose = comparison fails and
    ''' the values are also not equal as strings or one of them is Nothing, so "January" under
    ''' "January" returns True.
    ''' </summary>
    Private Function IsRepeatedCellValue(ByVal rowIndex As Integer, ByVal colIndex As Integer) As Boolean
        Dim value As DataGridViewCell = dgvProfitLoss.Rows(rowIndex).Cells(colIndex)
        Dim prevValue As DataGridViewCell = dgvProfitLoss.Rows((rowIndex - 1)).Cells(colIndex)

        If Not (value.Value = prevValue.Value) AndAlso ((value.Value Is Nothing) OrElse (prevValue.Value Is Nothing) OrElse (value.Value.ToString <> prevValue.Value.ToString)) Then
            Return False
        End If

        Return True
    End Function

    ''' <summary>
    ''' FindString gives the first item starting with the typed text, ignoring case, or -1, which
    ''' clears the selection; a changed SelectedIndex raises SelectedIndexChanged, so typing can
    ''' reload the report.
    ''' </summary>
    Private Sub ChangeComboboxIndex(ByVal comboBox As ComboBox)
        Dim FoundIndex As Integer = comboBox.FindString(comboBox.Text)
        comboBox.SelectedIndex = FoundIndex
    End Sub

    Private Sub ReportViewerProfitLoss_Load(sender As Object, e As EventArgs) Handles Me.Load
        LoginReport.Show()

        ' Filling the years list and setting index 0 raises comboBoxYear_SelectedIndexChanged; the
        ' calls after it then build and load the report for the current calendar year.
        Me.GetYearsTableAdapter.Fill(Me.dbRalviNexDataSet.GetYears)
        If comboBoxYear.Items.Count > 0 Then comboBoxYear.SelectedIndex = 0

        obReports.MakeProfitReportYearly(Date.Today.Year.ToString)

        Me.ProfitLossTableAdapter.Fill(Me.dbRalviNexDataSet.ProfitLoss)

        CalculateTotalProfit()                                                  'calculates the total profit
        ' Column 1 is hidden in the yearly view and shown only in the monthly view, and each
        ' handler below sets it the same way.
        dgvProfitLoss.Columns(1).Visible = False
        comboBoxYear.Select()

        'SETS THE HEADER TEXT'S APPEARANCE 
        For i As Integer = 2 To 4 Step 1
            ' Columns 2 to 4 get right-aligned headers with no padding.
            dgvProfitLoss.Columns(i).HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
            dgvProfitLoss.Columns(i).HeaderCell.Style.Padding = New Padding(0, 0, 0, 0)
        Next

    End Sub

    Private Sub ReportViewerProfitLoss_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Closing releases the opened document, then removes the file written for it.
        Dispose()
        CloseFile()
        DeleteFile()
    End Sub


    Private Sub comboBoxYear_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles comboBoxYear.SelectedIndexChanged

        ' An empty year does nothing. With a month entered, the monthly report for that year and
        ' month is loaded; otherwise the yearly one is.
        If comboBoxYear.Text <> "" Then
            If comboBoxMonth.Text <> "" Then
                obReports.MakeProfitReportMonthly(comboBoxYear.Text, comboBoxMonth.Text)
                ' The Fill must come after the Make call so the grid shows the new period, and the
                ' total must come after the Fill or it sums the old rows.
                Me.ProfitLossTableAdapter.Fill(Me.dbRalviNexDataSet.ProfitLoss)

                dgvProfitLoss.Columns(1).Visible = True
                CalculateTotalProfit()
            Else
                obReports.MakeProfitReportYearly(comboBoxYear.Text)
                Me.ProfitLossTableAdapter.Fill(Me.dbRalviNexDataSet.ProfitLoss)
                dgvProfitLoss.Columns(1).Visible = False
                CalculateTotalProfit()

            End If
        End If
    End Sub

    Private Sub comboBoxMonth_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles comboBoxMonth.SelectedIndexChanged
        ' Reloads the monthly view only when a year is present; the month text is passed as it
        ' stands.
        If comboBoxYear.Text <> "" Then
            obReports.MakeProfitReportMonthly(comboBoxYear.Text, comboBoxMonth.Text)
            Me.ProfitLossTableAdapter.Fill(Me.dbRalviNexDataSet.ProfitLoss)
            CalculateTotalProfit()
            dgvProfitLoss.Columns(1).Visible = True
        End If
    End Sub

    Private Sub btnReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReset.Click
        ' Clears the month and shows the yearly report for the current calendar year; the year
        ' combobox is left as it was.
        comboBoxMonth.Text = ""

        obReports.MakeProfitReportYearly(Date.Today.Year)
        Me.ProfitLossTableAdapter.Fill(Me.dbRalviNexDataSet.ProfitLoss)
        CalculateTotalProfit()
        dgvProfitLoss.Columns(1).Visible = False

    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Dispose()
        CloseFile()
        DeleteFile()
    End Sub

    Private Sub dgvProfitLoss_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles dgvProfitLoss.CellFormatting
        ' Skips row 0 and header cells (index -1), because IsRepeatedCellValue reads the row
        ' above.
        If (e.RowIndex < 1) OrElse (e.ColumnIndex < 0) Then                     'avoids the first row
            Return
        End If

        ' Only column 0 is blanked, so rows "Jan", "Jan", "Feb" display "Jan", "", "Feb"; since
        ' And does not short-circuit, the repeat check also runs for every other column.
        If ((e.ColumnIndex = 0) And IsRepeatedCellValue(e.RowIndex, e.ColumnIndex)) Then         'erase repeated cells values
            e.Value = String.Empty
            e.FormattingApplied = True
        End If
    End Sub

    Private Sub dgvProfitLoss_CellPainting(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellPaintingEventArgs) Handles dgvProfitLoss.CellPainting
        ' The bottom border is removed on every cell, header and row 0 included, before the early
        ' return, so row separators come only from the top borders set below.
        e.AdvancedBorderStyle.Bottom = DataGridViewAdvancedCellBorderStyle.None

        If (e.RowIndex < 1) OrElse (e.ColumnIndex < 0) Then                     'avoids the first row
            Return
        End If

        ' A repeated column 0 value loses its top border and is shaded AliceBlue, so a run of
        ' equal values looks like one merged cell; every other cell gets a single top border.
        If ((e.ColumnIndex = 0) And IsRepeatedCellValue(e.RowIndex, e.ColumnIndex)) Then        'changes background color with "alternating color"
            e.AdvancedBorderStyle.Top = DataGridViewAdvancedCellBorderStyle.None
            e.CellStyle.BackColor = Color.AliceBlue
        Else
            e.AdvancedBorderStyle.Top = DataGridViewAdvancedCellBorderStyle.Single

        End If
    End Sub


    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        ' An empty grid stops here, so no empty report is written or opened.
        If dgvProfitLoss.RowCount = 0 Then
            MsgBox("No data available! Cannot generate report", MsgBoxStyle.Exclamation, "Ixrodor - Point of Sale")
            Exit Sub
        End If

        Dim printReport As ExportReport = New ExportReport

        If comboBoxMonth.Text <> "" Then
            Dim reportTitle As String = "iPOS - Expenses Monthly"
            ' The last three arguments give the output format name, its description and the file
            ' extension.
            printReport.PrintReport(dbRalviNexDataSet.ProfitLoss, reportTitle, "ProfitLossReportMonthly", "Word", "MS Word Document", ".doc")
        Else
            Dim reportTitle As String = "iPOS - Expenses Yearly"
            printReport.PrintReport(dbRalviNexDataSet.ProfitLoss, reportTitle, "ProfitLossReportYearly", "Word", "MS Word Document", ".doc")
        End If

        ' Only the old handle is released before it is replaced; a document opened by an earlier
        ' print stays open.
        If MyProcess IsNot Nothing Then MyProcess.Dispose()
        MyProcess = New Process
        MyProcess.StartInfo.CreateNoWindow = False
        ' The "open" verb has the shell launch the default application for the file's extension,
        ' using the first path in PubVar.listReportPath.
        MyProcess.StartInfo.Verb = "open"
        MyProcess.StartInfo.FileName = PubVar.listReportPath.Item(0)

        MyProcess.Start()

    End Sub

    Private Sub btnToExcel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnToExcel.Click
        If dgvProfitLoss.RowCount = 0 Then
            MsgBox("No data available! Cannot generate report", MsgBoxStyle.Exclamation, "Ixrodor - Point of Sale")
            Exit Sub
        End If
        ' Same month or year branch as printing, exported with the spreadsheet format and the .xls
        ' extension.
        Dim printReport As ExportReport = New ExportReport()

        If comboBoxMonth.Text <> "" Then
            Dim reportTitle As String = "iPOS - Expenses Monthly"
            printReport.ExportReportToPdf(dbRalviNexDataSet.ProfitLoss, reportTitle, "ProfitLossReportMonthly", "Excel", "MS Excel Worksheet", ".xls")
        Else
            Dim reportTitle As String = "iPOS - Expenses Yearly"
            printReport.ExportReportToPdf(dbRalviNexDataSet.ProfitLoss, reportTitle, "ProfitLossReportYearly", "Excel", "MS Excel Worksheet", ".xls")
        End If

    End Sub

    Private Sub btnToWord_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnToWord.Click
        If dgvProfitLoss.RowCount = 0 Then
            MsgBox("No data available! Cannot generate report", MsgBoxStyle.Exclamation, "Ixrodor - Point of Sale")
            Exit Sub
        End If
        ' Same branch as above, exported in the word-processor format with the .doc extension.
        Dim printReport As ExportReport = New ExportReport()

        If comboBoxMonth.Text <> "" Then
            Dim reportTitle As String = "iPOS - Expenses Monthly"
            printReport.ExportReportToPdf(dbRalviNexDataSet.ProfitLoss, reportTitle, "ProfitLossReportMonthly", "Word", "MS Word Document", ".doc")
        Else
            Dim reportTitle As String = "iPOS - Expenses Yearly"
            printReport.ExportReportToPdf(dbRalviNexDataSet.ProfitLoss, reportTitle, "ProfitLossReportYearly", "Word", "MS Word Document", ".doc")
        End If

    End Sub

    Private Sub btnToPdf_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnToPdf.Click
        If dgvProfitLoss.RowCount = 0 Then
            MsgBox("No data available! Cannot generate report", MsgBoxStyle.Exclamation, "Ixrodor - Point of Sale")
            Exit Sub
        End If
        ' Same branch as above, exported as PDF.
        Dim printReport As ExportReport = New ExportReport()

        If comboBoxMonth.Text <> "" Then
            Dim reportTitle As String = "iPOS - Expenses Monthly"
            printReport.ExportReportToPdf(dbRalviNexDataSet.ProfitLoss, reportTitle, "ProfitLossReportMonthly", "PDF", "PDF Document", ".pdf")
        Else
            Dim reportTitle As String = "iPOS - Expenses Yearly"
            printReport.ExportReportToPdf(dbRalviNexDataSet.ProfitLoss, reportTitle, "ProfitLossReportYearly", "PDF", "PDF Document", ".pdf")
        End If

    End Sub

    Private Sub comboBoxYear_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles comboBoxYear.KeyDown
        ' KeyDown fires before the pressed key's character reaches Text, so the match uses the
        ' text typed so far; Enter or Right then moves focus to the month box.
        ChangeComboboxIndex(comboBoxYear)
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            comboBoxMonth.Select()
        End If
    End Sub

    Private Sub comboBoxMonth_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles comboBoxMonth.KeyDown
        ' The month box matches its text the same way, and Left moves focus back to the year box.
        ChangeComboboxIndex(comboBoxMonth)
        If e.KeyCode = Keys.Left Then
            comboBoxYear.Select()
        End If
    End Sub

End Class
