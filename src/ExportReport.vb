Imports System.IO
Imports Microsoft.Reporting.WinForms
Imports Microsoft.Office.Interop
Imports System.Runtime.InteropServices.Marshal


Public Class ExportReport
    ''' <summary>
    ''' Holds the LocalReport most recently built by ExportReportToPdf or PrintReport, and each of
    ''' those calls replaces it with a new instance.
    ''' </summary>
    Public report As LocalReport

    ''' <summary>
    ''' Fills a new Excel workbook through COM interop and saves it where the user chooses. The
    ''' title goes in cell A1, the column names in row 3, and the data rows from row 4 down.
    ''' </summary>
    Public Sub ExportReportToExcel(datatable As DataTable, reportName As String)


        Dim saveDialog As New SaveFileDialog()
        saveDialog.Filter = "MS Excel worksheet *.xlsx|"
        saveDialog.Title = "Export to MS Excel worksheet"
        saveDialog.FileName = reportName + " - " + DateTime.Now.ToString("dd MMM yyyy")

        ' A cancelled dialog only disposes it. A confirmed but empty file name falls through to
        ' the warning message instead of exporting.
        If saveDialog.ShowDialog() = DialogResult.Cancel Then
            saveDialog.Dispose()
        ElseIf saveDialog.FileName <> "" Then
            Dim filePath As String = saveDialog.FileName
            Dim xlBook As Excel.Workbook
            Dim xlSht As Excel.Worksheet
            Dim App As Excel.Application = New Excel.Application()

            ' Turning off alerts lets SaveAs overwrite an existing file without prompting the
            ' user.
            App.AlertBeforeOverwriting = False
            App.DisplayAlerts = False

            xlBook = App.Workbooks.Add

            ' The active sheet of the workbook just added is its default first sheet, so every
            ' write below targets that sheet.
            xlSht = App.ActiveWorkbook.ActiveSheet
            xlSht.Cells(1, 1) = reportName + " - " + DateTime.Now.ToString("dd MMM yyyy")

            For i As Integer = 0 To datatable.Columns.Count - 1
                xlSht.Cells(3, i + 1) = datatable.Columns(i).ToString()
                xlSht.Cells(3, i + 1).Font.Bold = False
            Next

            ' rowIndex is 1-based, so DataTable row rowIndex-1 lands on sheet row rowIndex+3. For
            ' example, DataTable row 0 goes to sheet row 4, directly under the header row.
            For rowIndex As Integer = 1 To datatable.Rows.Count
                For i As Integer = 0 To datatable.Columns.Count - 1
                    xlSht.Cells(rowIndex + 3, i + 1) = datatable.Rows(rowIndex - 1)(i).ToString()
                Next
            Next


            ' AutoFit runs after all values are written, so the column widths match the final
            ' content.
            xlSht.Columns.AutoFit()
            xlBook.SaveAs(filePath)
            ' Closes the workbook and then quits the Excel instance created above.
            App.Workbooks.Close()
            App.Quit()

            MsgBox("Report exported to Excel worksheet!", MsgBoxStyle.Information, "Ixrodor - Point of Sale")
        Else
            MsgBox("Please give a File name for Worksheet!", MsgBoxStyle.Exclamation, "Ixrodor - Point of Sale")
        End If
    End Sub

    ''' <summary>
    ''' Builds a LocalReport from an embedded RDLC and binds the table as "DataSet1" with
    ''' CompanyName and Date parameters. It then renders the report in rdlcFormat, which need not be
    ''' PDF, to a file the user picks.
    ''' </summary>
    Public Sub ExportReportToPdf(datatable As DataTable, reportName As String, rdlcName As String, rdlcFormat As String, sfdFilter As String, sfdExt As String)

        Dim RDdatabaseName As String = "Demo"
        Dim RDdatasetName As String = "DataSet1"
        Dim parameterCompanyName As ReportParameter
        Dim parameterDate As ReportParameter


        report = New LocalReport()
        ' Empties the shared path list that PrintReport fills, so no stale print path survives an
        ' export.
        PubVar.listReportPath.Clear()

        ' The company name falls back to "Demo" when GetCompanyName returns an empty string.
        If New MyFunctions().GetCompanyName() <> "" Then
            RDdatabaseName = New MyFunctions().GetCompanyName()
        End If

        parameterCompanyName = New ReportParameter("CompanyName", RDdatabaseName)
        parameterDate = New ReportParameter("Date", Date.Today)

        Dim reportDataSource As New ReportDataSource(RDdatasetName, datatable)

        ' The resource name must match the embedded RDLC's full name, built from the prefix,
        ' rdlcName and ".rdlc".
        report.ReportEmbeddedResource = "RalviNex." + rdlcName + ".rdlc"
        report.DataSources.Clear()
        report.DataSources.Add(reportDataSource)
        report.SetParameters(parameterCompanyName)
        report.SetParameters(parameterDate)

        'Export report to PDF
        Dim saveDialog As New SaveFileDialog()
        Dim filepath As String
        ' For example, sfdFilter "PDF" and sfdExt ".pdf" give the filter text "PDF (*.pdf)|" and a
        ' file name ending in ".pdf".
        saveDialog.Filter = sfdFilter + " (*" + sfdExt + ")|"
        saveDialog.Title = "Save as " + sfdFilter
        saveDialog.FileName = reportName + " - " + DateTime.Now.ToString("dd MMM yyyy") + sfdExt

        filepath = saveDialog.FileName

        If saveDialog.ShowDialog() = DialogResult.Cancel Then
            saveDialog.Dispose()
        ElseIf saveDialog.FileName <> "" Then
            ' The report is rendered only after the user confirms a path, so a cancelled dialog
            ' does no rendering work.
            Dim bytes As Byte() = report.Render(rdlcFormat)

            ' FileMode.Create truncates any existing file at this path before the rendered bytes
            ' are written.
            Using stream As New FileStream(saveDialog.FileName, FileMode.Create, FileAccess.ReadWrite, IO.FileShare.Delete)
                stream.Write(bytes, 0, bytes.Length)
                System.IO.File.SetAttributes(saveDialog.FileName, IO.FileAttributes.Normal)
                stream.Close()
                stream.Dispose()
            End Using

            MsgBox("Report saved as " + sfdFilter, MsgBoxStyle.Information, "Ixrodor - Point of Sale")
        Else
            MsgBox("Please give a File name!", MsgBoxStyle.Exclamation, "Ixrodor - Point of Sale")
        End If
    End Sub

    ''' <summary>
    ''' Renders the report like ExportReportToPdf but without a dialog. It writes the file into a
    ''' temp folder and publishes that single path in PubVar.listReportPath for later use.
    ''' </summary>
    Public Sub PrintReport(datatable As DataTable, reportName As String, rdlcName As String, rdlcFormat As String, sfdFilter As String, sfdExt As String)
        Dim bytes As Byte()
        Dim RDdatabaseName As String = "Demo"
        Dim RDdatasetName As String = "DataSet1"
        Dim parameterCompanyName As ReportParameter
        Dim parameterDate As ReportParameter
        Dim filepath As String

        report = New LocalReport()
        If New MyFunctions().GetCompanyName() <> "" Then
            RDdatabaseName = New MyFunctions().GetCompanyName()
        End If

        parameterCompanyName = New ReportParameter("CompanyName", RDdatabaseName)
        parameterDate = New ReportParameter("Date", Date.Today)

        Dim reportDataSource As New ReportDataSource(RDdatasetName, datatable)

        report.ReportEmbeddedResource = "RalviNex." + rdlcName + ".rdlc"
        report.DataSources.Clear()
        report.DataSources.Add(reportDataSource)
        report.SetParameters(parameterCompanyName)
        report.SetParameters(parameterDate)

        bytes = report.Render(rdlcFormat)

        ' Under a debugger the file goes to a temp folder beside the executable. Otherwise it goes
        ' to the shared application-data Temp folder.
        If Debugger.IsAttached Then
            filepath = Application.StartupPath + "\temp\"
        Else
            filepath = Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData)
            filepath = Path.Combine(filepath, "Ixrodor IT Solution\Ixrodor Point of Sale\Temp\")
        End If

        filepath = filepath + reportName + " - " + Date.Today.ToString("dd MMM yyy") + sfdExt

        ' Deleting first means a same-named file left from an earlier call today is replaced.
        If File.Exists(filepath) Then
            File.Delete(filepath)
        End If

        Using stream As New IO.FileStream(filepath, FileMode.Create, FileAccess.ReadWrite, FileShare.Delete)
            stream.Write(bytes, 0, bytes.Length)
            System.IO.File.SetAttributes(filepath, IO.FileAttributes.Normal)
            stream.Close()
            stream.Dispose()
        End Using

        ' After this the list always holds exactly one entry, the file just written.
        PubVar.listReportPath.Clear()
        PubVar.listReportPath.Add(filepath)

    End Sub
End Class
