' A form that shows either accounts payable or accounts receivable in a grid, with the sum of the
' grid's third column as a total. The two radio buttons choose which view is loaded, and the
' export buttons send the matching dataset table to ExportReport with a format, filter and
' extension. Printing runs on a background worker. The worker writes a Word document and opens the
' first path in PubVar.listReportPath in a new process. Closing the form closes that process and
' deletes that same file, so the print, close and delete steps share MyProcess and the path list.
Imports Microsoft.Reporting.WinForms
Imports System.IO
Public Class ReportViewerAccounts
    ''' <summary>
    ''' A single Reports instance, shared by every loader, exporter and the print worker.
    ''' </summary>
    Dim obReports As New Reports
    ''' <summary>
    ''' Set only by bWorker_DoWork. It stays Nothing until the first print, and CloseFile uses it.
    ''' </summary>
    Dim MyProcess As Process
    ''' <summary>
    ''' Calls MakePayableAmountReport before filling the Payble table, then binds the grid and sums
    ''' cell index 2 of each row. For example, rows holding 100 and 250.5 give 350.5, shown as
    ''' "350.50".
    ''' </summary>
    Private Sub LoadAmountPayableReport()
        Dim total As Double = 0
        obReports.MakePayableAmountReport()
        PaybleTableAdapter.Fill(Me.DbRalviNexDataSet.Payble)
        dgvAccRpt.DataSource = PaybleBindingSource
        dgvAccRpt.ClearSelection()
        lblHead.Text = "Total Payable Amount: "
        ' Places the amount after the header text. The receivable view uses x 216 because its
        ' header is longer.
        lblAmount.Location = New Point(185, 87)
        If dgvAccRpt.RowCount > 0 Then
            For Each row As DataGridViewRow In dgvAccRpt.Rows
                total += Convert.ToDouble(row.Cells(2).Value)
            Next
        End If
        ' With the invariant culture the separators stay comma and dot whatever the machine
        ' locale; 1234.5 shows as "1,234.50" and 5 as "5.00".
        lblAmount.Text = total.ToString("#,0.00", System.Globalization.CultureInfo.InvariantCulture)
    End Sub
    ''' <summary>
    ''' Same steps as the payable loader, but with the Recieveable table, its binding source and its
    ''' own header and label position.
    ''' </summary>
    Private Sub LoadAmountRecieveableReport()
        Dim total As Double = 0
        obReports.MakeReceivableAmountReport()
        RecieveableTableAdapter.Fill(Me.DbRalviNexDataSet.Recieveable)
        dgvAccRpt.DataSource = RecieveableBindingSource
        dgvAccRpt.ClearSelection()
        lblHead.Text = "Total Recieveable Amount: "
        lblAmount.Location = New Point(216, 87)

        If dgvAccRpt.RowCount > 0 Then
            For Each row As DataGridViewRow In dgvAccRpt.Rows
                total += Convert.ToDouble(row.Cells(2).Value)
            Next
        End If
        lblAmount.Text = total.ToString("#,0.00", System.Globalization.CultureInfo.InvariantCulture)
    End Sub
    ''' <summary>
    ''' Does not refill the table adapter, so the export uses whatever the Payble table holds from
    ''' the last load. The format, filter and extension arguments are passed through unchanged, such
    ''' as "Excel", "MS Excel Worksheet" and ".xls" from btnToExcel.
    ''' </summary>
    Private Sub ExportPayableReport(ByVal rdlcName As String, ByVal reportFormat As String, ByVal reportFilter As String, ByVal reportExt As String)

        obReports.MakePayableAmountReport()

        Dim oExportReport As New ExportReport
        Dim reportTitle As String = Nothing
        reportTitle = "iPOS - Accounts Payable"

        oExportReport.ExportReportToPdf(Me.DbRalviNexDataSet.Payble, reportTitle, rdlcName, _
         reportFormat, reportFilter, reportExt)
    End Sub
    ''' <summary>
    ''' Receivable counterpart of ExportPayableReport. It exports the Recieveable table as last
    ''' filled.
    ''' </summary>
    Private Sub ExportReceiveableReport(ByVal rdlcName As String, ByVal reportFormat As String, ByVal reportFilter As String, ByVal reportExt As String)
        obReports.MakeReceivableAmountReport()
        Dim oExportReport As New ExportReport
        Dim reportTitle As String = Nothing
        reportTitle = "iPOS - Accounts Receiveable"


        oExportReport.ExportReportToPdf(Me.DbRalviNexDataSet.Recieveable, reportTitle, rdlcName, _
         reportFormat, reportFilter, reportExt)
    End Sub


    ''' <summary>
    ''' If nothing was printed, MyProcess is Nothing. The resulting exception, like any other
    ''' failure here, is swallowed by the empty Catch.
    ''' </summary>
    Private Sub CloseFile()
        Try

            ' Asks the opened process to close its main window, then gives it up to one second to
            ' exit.
            MyProcess.CloseMainWindow()
            MyProcess.WaitForExit(1000)
            MyProcess.Close()
            MyProcess.Dispose()



        Catch ex As Exception
        Finally

        End Try

    End Sub

    ''' <summary>
    ''' Deletes only the first path in the list, which is the file the print worker opened. A
    ''' missing list entry or a failed delete is silently ignored.
    ''' </summary>
    Private Sub DeleteFile()
        Try


            If PubVar.listReportPath.Count > 0 Then
                If System.IO.File.Exists(PubVar.listReportPath.Item(0)) Then
                    System.IO.File.Delete(PubVar.listReportPath.Item(0))

                End If
            End If

        Catch ex As Exception

        End Try
        
    End Sub


    ''' <summary>
    ''' Column index 2 is the same amount column that the loaders sum.
    ''' </summary>
    Private Sub ReportViewerPayable_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        dgvAccRpt.Columns(2).HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        dgvAccRpt.Columns(2).HeaderCell.Style.Padding = New Padding(0, 0, 0, 0)

        LoadAmountPayableReport()
        rbtnPayable.Select()
    End Sub

    ''' <summary>
    ''' CloseFile runs before DeleteFile so the document's viewer is asked to exit before its file
    ''' is deleted.
    ''' </summary>
    Private Sub ReportViewerAccounts_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Me.Dispose()
        CloseFile()
        DeleteFile()

    End Sub
    Private Sub btnReset_Click(sender As System.Object, e As System.EventArgs) Handles btnReset.Click
        dgvAccRpt.ClearSelection()
    End Sub
    ''' <summary>
    ''' Same shutdown sequence as FormClosing: dispose, close the opened process, delete the printed
    ''' file.
    ''' </summary>
    Private Sub btnClose_Click(sender As System.Object, e As System.EventArgs) Handles btnClose.Click

        Me.Dispose()
        CloseFile()
        DeleteFile()
    End Sub

    ''' <summary>
    ''' CheckedChanged fires for both the button being checked and the one being unchecked, so each
    ''' switch runs both loaders.
    ''' </summary>
    Private Sub rbtnPayable_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles rbtnPayable.CheckedChanged
        LoadAmountPayableReport()
       
    End Sub
    Private Sub rbtnRecieveable_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles rbtnRecieveable.CheckedChanged
        LoadAmountRecieveableReport()
    End Sub
    ''' <summary>
    ''' The empty-grid check stops an export with no rows. The radio buttons then choose which table
    ''' and report name are exported.
    ''' </summary>
    Private Sub btnToExcel_Click(sender As System.Object, e As System.EventArgs) Handles btnToExcel.Click
        If dgvAccRpt.RowCount = 0 Then
            MsgBox("No data available! Cannot generate report", MsgBoxStyle.Exclamation, "Ixrodor - Point of Sale")
            Exit Sub
        End If
        If rbtnPayable.Checked Then
            ExportPayableReport("PayableAmountReport", "Excel", "MS Excel Worksheet", ".xls")
        ElseIf rbtnRecieveable.Checked Then
            ExportReceiveableReport("RecieveableAmountReport", "Excel", "MS Excel Worksheet", ".xls")

        End If
    End Sub

    Private Sub btnToWord_Click(sender As System.Object, e As System.EventArgs) Handles btnToWord.Click
        If dgvAccRpt.RowCount = 0 Then
            MsgBox("No data available! Cannot generate report", MsgBoxStyle.Exclamation, "Ixrodor - Point of Sale")
            Exit Sub
        End If
        If rbtnPayable.Checked Then
            ExportPayableReport("PayableAmountReport", "Word", "MS Word Document", ".doc")
        ElseIf rbtnRecieveable.Checked Then
            ExportReceiveableReport("RecieveableAmountReport", "Word", "MS Word Document", ".doc")

        End If
    End Sub
    Private Sub btnToPdf_Click(sender As System.Object, e As System.EventArgs) Handles btnToPdf.Click
        If dgvAccRpt.RowCount = 0 Then
            MsgBox("No data available! Cannot generate report", MsgBoxStyle.Exclamation, "Ixrodor - Point of Sale")
            Exit Sub
        End If
        If rbtnPayable.Checked Then
            ExportPayableReport("PayableAmountReport", "PDF", "PDF Document", ".pdf")
        ElseIf rbtnRecieveable.Checked Then
            ExportReceiveableReport("RecieveableAmountReport", "PDF", "PDF Document", ".pdf")
        End If
    End Sub

    Private Sub btnPrint_Click(sender As System.Object, e As System.EventArgs) Handles btnPrint.Click
        If dgvAccRpt.RowCount = 0 Then
            MsgBox("No data available! Cannot generate report", MsgBoxStyle.Exclamation, "Ixrodor - Point of Sale")
            Exit Sub
        End If
        ' RunWorkerAsync throws if the worker is already running, so a second click during a print
        ' is ignored.
        If bWorker.IsBusy = False Then
            bWorker.RunWorkerAsync()
        End If
    End Sub

    ''' <summary>
    ''' Runs off the UI thread. The path list is cleared before PrintReport so that Item(0)
    ''' afterwards is the path that this print added. Output is always Word format with ".doc",
    ''' whatever the export buttons use.
    ''' </summary>
    Private Sub bWorker_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bWorker.DoWork
        If rbtnPayable.Checked Then
            PubVar.listReportPath.Clear()
            obReports.MakePayableAmountReport()
            Dim oExportReport As New ExportReport
            Dim reportTitle As String = Nothing
            reportTitle = "iPOS - Accounts Payable"

            oExportReport.PrintReport(Me.DbRalviNexDataSet.Payble, reportTitle, "PayableAmountReport", _
             "Word", "MS Word Document", ".doc")
        ElseIf rbtnRecieveable.Checked Then
            PubVar.listReportPath.Clear()
            obReports.MakeReceivableAmountReport()
            Dim oExportReport As New ExportReport
            Dim reportTitle As String = Nothing
            reportTitle = "iPOS - Accounts Receieveable"

            oExportReport.PrintReport(Me.DbRalviNexDataSet.Recieveable, reportTitle, "RecieveableAmountReport", _
             "Word", "MS Word Document", ".doc")

        End If

        ' If neither button is checked, Item(0) throws here on the worker thread, and the
        ' completion handler reports it.
        If Me.MyProcess IsNot Nothing Then Me.MyProcess.Dispose()
        Me.MyProcess = New Process

        ' The "open" verb with a document path as FileName has the shell start the application
        ' registered for that file type.
        With MyProcess
            .StartInfo.CreateNoWindow = False
            .StartInfo.Verb = "open"
            .StartInfo.FileName = PubVar.listReportPath.Item(0)
            .Start()
        End With
    End Sub

    ''' <summary>
    ''' Runs back on the UI thread and shows any exception thrown in DoWork, including a failed
    ''' Item(0) lookup.
    ''' </summary>
    Private Sub bWorker_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bWorker.RunWorkerCompleted
        If e.Error IsNot Nothing Then
            MsgBox("Cannot print report! " & e.Error.Message, MsgBoxStyle.Exclamation, "Ixrodor - Point of Sale")
        End If
    End Sub

    ''' <summary>
    ''' Highlights the row under the pointer. For the header row, RowIndex is -1, so Rows(-1) throws
    ''' and the empty Catch skips the highlight.
    ''' </summary>
    Private Sub dgvAccRpt_CellMouseEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvAccRpt.CellMouseEnter
        Try

            dgvAccRpt.Rows(e.RowIndex).DefaultCellStyle.BackColor = Color.LightBlue
            Me.Cursor = Cursors.Hand

        Catch ex As Exception

        End Try

    End Sub

    Private Sub dgvAccRpt_CellMouseLeave(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvAccRpt.CellMouseLeave

        Try

            Me.Cursor = Cursors.Arrow
            ' Restores the alternating stripe: row 4 returns to AliceBlue and row 3 to White. A
            ' header RowIndex of -1 again lands in the Catch.
            If dgvAccRpt.Rows(e.RowIndex).Index Mod 2 = 0 Then
                dgvAccRpt.Rows(e.RowIndex).DefaultCellStyle.BackColor = Color.AliceBlue
            Else
                dgvAccRpt.Rows(e.RowIndex).DefaultCellStyle.BackColor = Color.White
            End If
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Down or Right moves focus from Payable to Receivable, and Up or Left in the next handler
    ''' moves it back.
    ''' </summary>
    Private Sub rbtnPayable_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles rbtnPayable.KeyDown
        If e.KeyCode = Keys.Down Or e.KeyCode = Keys.Right Then
            rbtnRecieveable.Select()

        End If
    End Sub

    Private Sub rbtnRecieveable_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles rbtnRecieveable.KeyDown
        If e.KeyCode = Keys.Up Or e.KeyCode = Keys.Left Then
            rbtnPayable.Select()

        End If
    End Sub


End Class
