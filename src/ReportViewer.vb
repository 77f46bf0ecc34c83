' Shows a sale invoice as a local RDLC report, choosing the layout from the configured invoice
' size. On load it shows the invoice in invNumber, or the highest invoice ID in SaleInvoice when
' invNumber is not positive, and then sets the logo and note report parameters. A search, from the
' button or the Enter key, parses the typed number and checks that a non-deposit invoice with that
' ID exists before reloading. reportSize is assigned only in Load and is reused by every later
' search.
Imports Microsoft.Reporting.WinForms
Imports System.Data.OleDb
Imports System.IO

Public Class ReportViewer

    ''' <summary>
    ''' Integer.TryParse in ShowInvoice writes into this field, so text that is not a number resets
    ''' it to 0.
    ''' </summary>
    Dim invId As Integer
    ''' <summary>
    ''' Written only by CheckInvoices, and always equal to that function's last result.
    ''' </summary>
    Dim loadReport As Boolean
    ''' <summary>
    ''' If reportSize matches none of the four layout names, reportName keeps its earlier value,
    ''' which is Nothing on the first load.
    ''' </summary>
    Dim reportName, reportSize As String

    '//Get Last Invoice No.
    Private Function ReturnInvoiceNo() As Integer

        Dim objcmd As OleDbCommand
        Dim objDR As OleDbDataReader
        Dim strSQL As String
        Dim invID As Integer = 0

        ' Any failure is swallowed here, so the caller then gets 0 as the invoice number.
        Try
            Dim con As New OleDbConnection(My.Settings.dbRalviNexConnectionString)
            con.Open()

            strSQL = "select max(invoiceid) from saleinvoice"

            objcmd = New OleDbCommand(strSQL, con)
            objDR = objcmd.ExecuteReader()
            ' max() returns one row even on an empty table.
            If objDR.HasRows Then

                While objDR.Read()
                    ' max() returns one row even on an empty table; its NULL is skipped, so
                    ' invID stays 0.
                    If Not IsDBNull(objDR(0)) Then invID = Convert.ToInt32(objDR(0).ToString)
                End While
            End If

            objDR.Close()
            con.Close()

        Catch ex As Exception

        End Try

        Return invID

    End Function

    Private Function CheckInvoices(ByVal invID As Integer) As Boolean
        Dim strSQL As String
        Dim objcmd As OleDbCommand
        Dim objDR As OleDbDataReader

        Dim con As New OleDbConnection(My.Settings.dbRalviNexConnectionString)
        con.Open()

        ' Deposit invoices are treated as missing, so a search rejects them. OleDb binds ? by
        ' position, so the parameter name has no effect. There is no Try here, so a database error
        ' reaches the caller.
        strSQL = "SELECT InvoiceID FROM SaleInvoice WHERE IsDeposit = false AND InvoiceID = ?"
        objcmd = New OleDbCommand(strSQL, con)
        objcmd.Parameters.AddWithValue("?", invID)
        objDR = objcmd.ExecuteReader()

        If objDR.HasRows Then
            loadReport = True
        Else
            loadReport = False
        End If

        objDR.Close()
        con.Close()

        Return loadReport

    End Function

    '//Get Data from DB
    Private Sub LoadReportByInvId(ByVal invId As Integer)

        If reportSize = "Full Page" Then
            reportName = "RalviNex.invoiceReportFullPage.rdlc"

        ElseIf reportSize = "Half Page" Then
            reportName = "RalviNex.invoiceReportHalfPage.rdlc"

        ElseIf reportSize = "Receipt" Then
            reportName = "RalviNex.invoiceReportReceipt.rdlc"

        ElseIf reportSize = "Blank Half Page" Then
            reportName = "RalviNex.invoiceReportHalfPageBlank.rdlc"

        End If

        ReportViewer1.LocalReport.ReportEmbeddedResource = reportName

        Dim reportAdapter = New RalviNex.dbRalviNexDataSetTableAdapters.InvoiceReceiptTableAdapter
        Dim reportDataTable = New RalviNex.dbRalviNexDataSet.InvoiceReceiptDataTable

        reportAdapter.FillByInvId(reportDataTable, invId)

        ' "DataSet1" must match the dataset name declared in every RDLC layout above.
        Dim rptReportDataSource = New ReportDataSource("DataSet1", CType(reportDataTable, DataTable))

        ' Clearing first stops repeated searches from stacking up data sources.
        ReportViewer1.LocalReport.DataSources.Clear()
        ReportViewer1.LocalReport.DataSources.Add(rptReportDataSource)

        ReportViewer1.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)

        ReportViewer1.ZoomMode = ZoomMode.FullPage

        ReportViewer1.LocalReport.Refresh()
        ReportViewer1.RefreshReport()

    End Sub

    Private Sub ShowInvoice()

        ' And evaluates both sides, but empty text also fails TryParse. For example, "12a" sets
        ' invId to 0 and leaves the sub without a message.
        If SearchInvoice.Text <> "" And Integer.TryParse(SearchInvoice.Text, invId) Then

            If CheckInvoices(invId) = True Then
                LoadReportByInvId(invId)
            Else
                MsgBox("Invoice No. " & SearchInvoice.Text & " doesn't exist!", vbExclamation + vbOKOnly, "Ixrodor - Point of Sale")
            End If
        Else
            Exit Sub
        End If

    End Sub

    Private Sub ReportViewer_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim invFooter As String
        Dim InvNote As String = " "

        reportSize = GetInvoiceSize()
        SearchInvoice.Select()

        ' invNumber is read before any search, so a positive value decides the first invoice
        ' shown.
        If invNumber > 0 Then
            invId = Convert.ToInt32(invNumber)
            LoadReportByInvId(invId)
        Else
            LoadReportByInvId(ReturnInvoiceNo())
        End If

        ReportViewer1.LocalReport.EnableExternalImages = True

        'if blank half page is chosen for invoice size, do not show company logo.
        If reportSize <> "Blank Half Page" Then
            Dim p As ReportParameter

            ' With a debugger attached the logo is read from the img folder beside the executable;
            ' otherwise it comes from the shared application-data folder.
            If System.Diagnostics.Debugger.IsAttached Then
                invFooter = New System.Uri(Application.StartupPath & "\img\CompanyLogo.png").AbsoluteUri
            Else
                'for deployment
                Dim cmnAppData As String = System.Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData)
                Dim dataDirectory As String = System.IO.Path.Combine(cmnAppData, "Ixrodor IT Solution\Ixrodor Point of Sale\Data\")
                invFooter = New System.Uri(dataDirectory & "CompanyLogo.png").AbsoluteUri
            End If

            p = New ReportParameter("Parameter1", invFooter)

            ReportViewer1.LocalReport.SetParameters(p)
        End If


        ' When GetInvoiceNote returns an empty string, Note stays a single space.
        If New MyFunctions().GetInvoiceNote() <> "" Then
            InvNote = New MyFunctions().GetInvoiceNote()
        End If

        Dim f As ReportParameter
        f = New ReportParameter("Note", InvNote)

        ReportViewer1.LocalReport.SetParameters(f)

        ' LoadReportByInvId has already rendered once, but the parameters set after it need this
        ' second refresh to appear.
        ReportViewer1.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)

        ReportViewer1.ZoomMode = ZoomMode.FullPage

        ReportViewer1.RefreshReport()

    End Sub

    Private Sub btnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch.Click
        ShowInvoice()
    End Sub

    Private Sub SearchInvoice_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles SearchInvoice.KeyPress
        ' Errors raised inside ShowInvoice are ignored here, and execution resumes after the call.
        On Error Resume Next

        If e.KeyChar = vbCr Then
            ShowInvoice()

        End If

    End Sub

    Private Sub btnReset_Click(sender As System.Object, e As System.EventArgs) Handles btnReset.Click
        SearchInvoice.Text = ""
    End Sub

    Private Sub btnClose_Click(sender As System.Object, e As System.EventArgs) Handles btnClose.Click
        ' Disposing the form closes it along with its report viewer.
        Dispose()
    End Sub
End Class
