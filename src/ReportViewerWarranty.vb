''' <summary>
''' Shows warranty records from the ProdWrnty table in a grid and hands the loaded table to
''' ExportReport to print or export it. All rows are loaded when the form opens, on Reset and when
''' "View all" is chosen; any other status in comboBoxWrntyStat refills the table with only that
''' status. Print opens the file at the first entry of PubVar.listReportPath in a tracked process.
''' Closing the form ends that process and deletes that file.
''' </summary>
Public Class ReportViewerWarranty

    ''' <summary>
    ''' Process started by Print. It stays Nothing until Print has run once.
    ''' </summary>
    Dim MyProcess As Process

    Private Sub LoadWarrantyStock()
        ' Refills the table with rows whose status matches the combo box's current text, replacing
        ' whatever was loaded before.
        Me.ProdWrntyTableAdapter.FillByStatus(Me.dbRalviNexDataSet.ProdWrnty, Me.comboBoxWrntyStat.Text)
    End Sub
    Private Sub LoadWarrantyStockAll()
        Me.ProdWrntyTableAdapter.Fill(Me.dbRalviNexDataSet.ProdWrnty)
    End Sub

    ''' <summary>
    ''' Asks the viewer window to close, waits at most one second for it to exit, then releases the
    ''' process handle. Any exception is swallowed, including the one raised when Print never ran
    ''' and MyProcess is Nothing.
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
    ''' Removes only the file at index 0 of the shared path list. It does nothing when the list is
    ''' empty or that file is already gone, and it ignores I/O errors.
    ''' </summary>
    Private Sub DeleteFile()
        Try
            If PubVar.listReportPath.Count > 0 Then
                If System.IO.File.Exists(PubVar.listReportPath(0)) Then
                    System.IO.File.Delete(PubVar.listReportPath(0))
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub ReportViewerWarranty_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        LoadWarrantyStockAll()
        Me.comboBoxWrntyStat.Select()
    End Sub

    Private Sub ReportViewerWarranty_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Closing by the window button and by btnClose runs the same three steps.
        Me.Dispose()
        CloseFile()
        DeleteFile()
    End Sub

    Private Sub btnReset_Click(sender As System.Object, e As System.EventArgs) Handles btnReset.Click
        LoadWarrantyStockAll()
        ' Changing SelectedIndex raises SelectedIndexChanged, which reloads the table from that
        ' item's text.
        comboBoxWrntyStat.SelectedIndex = 3
    End Sub

    Private Sub btnClose_Click(sender As System.Object, e As System.EventArgs) Handles btnClose.Click
        Me.Dispose()
        CloseFile()
        DeleteFile()
    End Sub

    Private Sub comboBoxBrand_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles comboBoxWrntyStat.SelectedIndexChanged
        ' The comparison is exact and case-sensitive, so only the literal "View all" loads every
        ' row.
        If Me.comboBoxWrntyStat.Text = "View all" Then
            LoadWarrantyStockAll()
        Else

            LoadWarrantyStock()
        End If
    End Sub

    Private Sub comboBoxBrand_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles comboBoxWrntyStat.KeyDown
        ' FindString returns the first item whose text starts with the typed text, or -1 if none
        ' does. For example, typing "Ex" selects the first item beginning with "Ex", and -1 clears
        ' the selection.
        Dim indexFound As Integer = Me.comboBoxWrntyStat.FindString(Me.comboBoxWrntyStat.Text)
        Me.comboBoxWrntyStat.SelectedIndex = indexFound

    End Sub

    Private Sub btnPrint_Click(sender As System.Object, e As System.EventArgs) Handles btnPrint.Click
        ' An empty grid stops the report from being made at all.
        If dgvInventory.RowCount = 0 Then
            MsgBox("No data available! Cannot generate report", MsgBoxStyle.Exclamation, "Ixrodor - Point of Sale")
        Else
            'PRINT REPORT
            Dim expRep As New ExportReport()
            Dim fName As String = "iPOS - Warranty"
            expRep.PrintReport(Me.dbRalviNexDataSet.ProdWrnty, fName, "WarrantyReport", "Word", "MS Word Document", ".doc")
            ' Releases the handle of any earlier viewer before starting a new one, so only the
            ' latest viewer is tracked.
            If MyProcess IsNot Nothing Then MyProcess.Dispose()
            MyProcess = New Process()
            MyProcess.StartInfo.CreateNoWindow = False
            MyProcess.StartInfo.Verb = "open"
            ' Opens the report with the "open" verb, using the application associated with its
            ' file type.
            MyProcess.StartInfo.FileName = PubVar.listReportPath(0)
            MyProcess.Start()
        End If
    End Sub

    Private Sub btnToExcel_Click(sender As System.Object, e As System.EventArgs) Handles btnToExcel.Click
        If dgvInventory.RowCount = 0 Then
            MsgBox("No data available! Cannot generate report", MsgBoxStyle.Exclamation, "Ixrodor - Point of Sale")
        Else
            Dim expRep As New ExportReport()
            Dim fName As String = "iPOS - Warranty"
            ' The format, its description and its extension are what select the output type here.
            expRep.ExportReportToPdf(Me.dbRalviNexDataSet.ProdWrnty, fName, "WarrantyReport", "Excel", "MS Excel Worksheet", ".xls")

        End If
    End Sub
    Private Sub btnToWord_Click(sender As System.Object, e As System.EventArgs) Handles btnToWord.Click
        If dgvInventory.RowCount = 0 Then
            MsgBox("No data available! Cannot generate report", MsgBoxStyle.Exclamation, "Ixrodor - Point of Sale")
        Else
            Dim expRep As New ExportReport()
            Dim fName As String = "iPOS - Warranty"
            expRep.ExportReportToPdf(Me.dbRalviNexDataSet.ProdWrnty, fName, "WarrantyReport", "Word", "MS Word Document", ".doc")

        End If
    End Sub

    Private Sub btnToPdf_Click(sender As System.Object, e As System.EventArgs) Handles btnToPdf.Click
        If dgvInventory.RowCount = 0 Then
            MsgBox("No data available! Cannot generate report", MsgBoxStyle.Exclamation, "Ixrodor - Point of Sale")
        Else
            Dim expRep As New ExportReport()
            Dim fName As String = "iPOS - Warranty"
            ' Same flow as the Word and Excel exports, with PDF arguments.
            expRep.ExportReportToPdf(Me.dbRalviNexDataSet.ProdWrnty, fName, "WarrantyReport", "PDF", "PDF Document", ".pdf")

        End If
    End Sub

End Class
