' Shows credit sales for a chosen year, month or day in one grid and chart, either as money totals
' per period or as a list of credit invoices. The year, month and day combo boxes and the Sales
' and Invoice radio buttons pick which Load method refills the typed data set and remaps the grid
' columns. Each Load method clears six view flags and sets its own one, and the print and export
' buttons read those flags to choose the table and report layout. Printing opens the exported file
' in an external process held in MyProcess, which is closed and its file deleted when the form
' closes. A numeric search opens ReportViewer for one non-deposit invoice.
Imports System.Data.OleDb

Imports System.IO
Public Class ReportViewerCredit
    ''' <summary>
    ''' Process that opened the last printed report. CloseFile closes it when the form closes. It
    ''' stays Nothing until the first print.
    ''' </summary>
    Dim MyProcess As Process

    ''' <summary>
    ''' View flags for the three credit total views. Together with the three invoice flags below,
    ''' they record which Load method ran last.
    ''' </summary>
    Dim saleYearly As Boolean
    Dim saleMonthly As Boolean
    Dim saleDaily As Boolean

    ''' <summary>
    ''' View flags for the three invoice list views. The print and export handlers test them only
    ''' after the three total flags.
    ''' </summary>
    Dim saleInvYearly As Boolean
    Dim saleInvMonthly As Boolean
    Dim saleInvDaily As Boolean

    ''' <summary>
    ''' Each Load method calls this and then sets its own flag, so after any load exactly one of the
    ''' six flags is True. Before the first load all six are False, and then the export handlers
    ''' match no branch and write nothing.
    ''' </summary>
    Private Sub MakeBoolVariableFalse()
        'reset all
        saleYearly = False
        saleMonthly = False
        saleDaily = False
        saleInvDaily = False
        saleInvMonthly = False
        saleInvYearly = False
    End Sub
    ''' <summary>
    ''' Layout for the total views, where columns 1 to 3 hold N2-formatted amounts. The right
    ''' padding of 20 keeps the figures clear of the cell edge.
    ''' </summary>
    Private Sub SetGridCellAlignmentToRight()
        dgvSales.Columns(1).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        dgvSales.Columns(1).DefaultCellStyle.Padding = New Padding(5, 5, 20, 5)
        dgvSales.Columns(2).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        dgvSales.Columns(2).DefaultCellStyle.Padding = New Padding(5, 5, 20, 5)
        dgvSales.Columns(3).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        dgvSales.Columns(3).DefaultCellStyle.Padding = New Padding(5, 5, 20, 5)

        dgvSales.Columns(5).Visible = False 'hide date column back from being hidden in sales and credit view

        ' The loop right-aligns the headers of columns 1 to 5. That includes the hidden column 5
        ' and column 4, whose cells keep their own alignment because only columns 1 to 3 have
        ' their cell style changed.
        For intCol As Integer = 1 To 5
            dgvSales.Columns(intCol).HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        Next
    End Sub
    ''' <summary>
    ''' Layout for the invoice views. It undoes the wider right padding that the total views set on
    ''' columns 1 to 3, so dates, names and contact numbers sit at the left.
    ''' </summary>
    Private Sub SetGridCellAlignmentToLeft()
        dgvSales.Columns(1).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
        dgvSales.Columns(1).DefaultCellStyle.Padding = New Padding(5, 5, 5, 5)
        dgvSales.Columns(2).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
        dgvSales.Columns(2).DefaultCellStyle.Padding = New Padding(5, 5, 5, 5)
        dgvSales.Columns(3).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
        dgvSales.Columns(3).DefaultCellStyle.Padding = New Padding(5, 5, 5, 5)
        ' The invoice views bind Discount to column 5, which the sales views hide.
        dgvSales.Columns(5).Visible = True

        ' Only headers 1 to 3 go back to the left. Headers 4 and 5 keep whatever alignment an
        ' earlier total view gave them.
        For intCol As Integer = 1 To 3
            dgvSales.Columns(intCol).HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleLeft
        Next
    End Sub
    ''' <summary>
    ''' Asks the opened report to close its main window, then waits up to 1000 ms for it to exit
    ''' before releasing the handle. When nothing was printed MyProcess is Nothing, and the
    ''' resulting exception is absorbed by the Catch.
    ''' </summary>
    Private Sub CloseFile()
        Try
            MyProcess.CloseMainWindow()
            MyProcess.WaitForExit(1000)
            MyProcess.Close()
            MyProcess.Dispose()
        Catch ex As Exception
            'do nothing
        Finally

        End Try


    End Sub
    ''' <summary>
    ''' Removes only the first path in PubVar.listReportPath, and only if that file still exists.
    ''' Any error, such as the file still being open in the viewer, is ignored and the file is left
    ''' in place.
    ''' </summary>
    Private Sub DeleteFile()
        Try
            If PubVar.listReportPath.Count > 0 Then
                If (File.Exists(PubVar.listReportPath.Item(0))) Then
                    File.Delete(PubVar.listReportPath.Item(0))
                End If
            End If

        Catch ex As Exception
            'do nothing
        End Try

    End Sub
    ''' <summary>
    ''' Fills SalesAndCredit with one row per month for the given year and binds the grid to it. The
    ''' chart is not touched here, so each caller rebinds it to BindingSource1 with the "Months" and
    ''' "DiscountGiven" members.
    ''' </summary>
    Private Sub LoadYearlyCredits(ByVal year As String)
        SalesAndCreditTableAdapter.FillCreditByYear(Me.dbRalviNexDataSet.SalesAndCredit, year)
        dgvSales.DataSource = SalesAndCreditBindingSource

        ' Columns are renamed only when the query returns rows. On an empty year the grid keeps
        ' the headers and formats of the previous view.
        If dgvSales.RowCount > 0 Then
            dgvSales.Columns(0).DataPropertyName = "Months"
            dgvSales.Columns(0).HeaderText = "Month"
            dgvSales.Columns(1).DataPropertyName = "Total"
            dgvSales.Columns(1).HeaderText = "Total Amount"
            dgvSales.Columns(1).DefaultCellStyle.Format = "N2"
            dgvSales.Columns(2).DataPropertyName = "AmountReceived"
            dgvSales.Columns(2).HeaderText = "Received Amount"
            dgvSales.Columns(2).DefaultCellStyle.Format = "N2"
            dgvSales.Columns(3).DataPropertyName = "DiscountGiven"
            dgvSales.Columns(3).HeaderText = "Discount"
            dgvSales.Columns(3).DefaultCellStyle.Format = "N2"
            dgvSales.Columns(4).DataPropertyName = "Bal"
            dgvSales.Columns(4).HeaderText = "Balance"

            SetGridCellAlignmentToRight()
        End If


        ' The label is taken from the year combo box, not from the year argument.
        lblAmount.Text = comboBoxYear.Text

        MakeBoolVariableFalse()
        saleYearly = True
    End Sub

    ''' <summary>
    ''' The year and month are passed to the query as the combo box texts. The day box is not used,
    ''' so a selected day is ignored here.
    ''' </summary>
    Private Sub LoadMonthlyCredits()
        CreditMonthlyTableAdapter.Fill(Me.dbRalviNexDataSet.CreditMonthly, comboBoxYear.Text, comboBoxMonth.Text)
        dgvSales.DataSource = CreditMonthlyBindingSource

        If dgvSales.RowCount > 0 Then
            dgvSales.Columns(0).DataPropertyName = "Day"
            dgvSales.Columns(0).HeaderText = "Day"
            dgvSales.Columns(1).DataPropertyName = "Total"
            dgvSales.Columns(1).HeaderText = "Total Amount"
            dgvSales.Columns(1).DefaultCellStyle.Format = "N2"
            dgvSales.Columns(2).DataPropertyName = "AmountReceived"
            dgvSales.Columns(2).HeaderText = "Received Amount"
            dgvSales.Columns(2).DefaultCellStyle.Format = "N2"
            dgvSales.Columns(3).DataPropertyName = "Discount"
            dgvSales.Columns(3).HeaderText = "Discount"
            dgvSales.Columns(3).DefaultCellStyle.Format = "N2"
            dgvSales.Columns(4).DataPropertyName = "Bal"
            dgvSales.Columns(4).HeaderText = "Balance"

            SetGridCellAlignmentToRight()
        End If

        ' All four series share the day as their X value. Each Y value maps one money column:
        ' Total, AmountReceived, Discount, Bal. This follows the same order as grid columns 1 to
        ' 4.
        For s As Integer = 0 To 3
            Chart1.Series(s).XValueMember = "Day"
        Next
        Chart1.Series(0).YValueMembers = "Total"
        Chart1.Series(1).YValueMembers = "AmountReceived"
        Chart1.Series(2).YValueMembers = "Discount"
        Chart1.Series(3).YValueMembers = "Bal"
        ' Setting DataSource and then calling DataBind copies the current rows into the chart.
        ' Rows filled later do not appear until the next DataBind.
        Chart1.DataSource = CreditMonthlyBindingSource
        Chart1.DataBind()

        lblAmount.Text = comboBoxMonth.Text + " " + comboBoxYear.Text

        MakeBoolVariableFalse()
        saleMonthly = True
    End Sub
    ''' <summary>
    ''' Same layout as the monthly view, with one row per hour of the chosen day. Year, month and
    ''' day all come from the combo box texts.
    ''' </summary>
    Private Sub LoadDailyCredits()
        CreditHourlyTableAdapter.Fill(Me.dbRalviNexDataSet.CreditHourly, comboBoxYear.Text, comboBoxMonth.Text, comboBoxDay.Text)
        dgvSales.DataSource = CreditHourlyBindingSource

        If dgvSales.RowCount > 0 Then
            dgvSales.Columns(0).DataPropertyName = "Hour"
            dgvSales.Columns(0).HeaderText = "Time"
            dgvSales.Columns(1).DataPropertyName = "Total"
            dgvSales.Columns(1).HeaderText = "Total Amount"
            dgvSales.Columns(1).DefaultCellStyle.Format = "N2"
            dgvSales.Columns(2).DataPropertyName = "AmountReceived"
            dgvSales.Columns(2).HeaderText = "Received Amount"
            dgvSales.Columns(2).DefaultCellStyle.Format = "N2"
            dgvSales.Columns(3).DataPropertyName = "Discount"
            dgvSales.Columns(3).HeaderText = "Discount"
            dgvSales.Columns(3).DefaultCellStyle.Format = "N2"
            dgvSales.Columns(4).DataPropertyName = "Bal"
            dgvSales.Columns(4).HeaderText = "Balance"

            SetGridCellAlignmentToRight()
        End If

        For s As Integer = 0 To 3
            Chart1.Series(s).XValueMember = "Hour"
        Next
        Chart1.Series(0).YValueMembers = "Total"
        Chart1.Series(1).YValueMembers = "AmountReceived"
        Chart1.Series(2).YValueMembers = "Discount"
        Chart1.Series(3).YValueMembers = "Bal"
        Chart1.DataSource = CreditHourlyBindingSource
        Chart1.DataBind()

        lblAmount.Text = comboBoxDay.Text + " " + comboBoxMonth.Text + " " + comboBoxYear.Text

        MakeBoolVariableFalse()
        saleDaily = True
    End Sub

    ''' <summary>
    ''' Lists credit invoices for a year in SaleInvoice. It uses all six grid columns, with Discount
    ''' in column 5, which SetGridCellAlignmentToLeft makes visible.
    ''' </summary>
    Private Sub LoadYearlyCreditInvoices(ByVal year As String)
        SaleInvoiceTableAdapter.FillYearlyCredInvoices(Me.dbRalviNexDataSet.SaleInvoice, year)
        dgvSales.DataSource = SaleInvoiceBindingSource

        If dgvSales.RowCount > 0 Then
            dgvSales.Columns(0).DataPropertyName = "InvoiceID"
            dgvSales.Columns(0).HeaderText = "Invoice #"
            dgvSales.Columns(1).DataPropertyName = "Date"
            dgvSales.Columns(1).HeaderText = "Date"
            dgvSales.Columns(2).DataPropertyName = "CustomerName"
            dgvSales.Columns(2).HeaderText = "Customer"
            dgvSales.Columns(3).DataPropertyName = "ContactNo"
            dgvSales.Columns(3).HeaderText = "Contact No"
            dgvSales.Columns(4).DataPropertyName = "TotalAmount"
            dgvSales.Columns(4).HeaderText = "Total Amount"
            dgvSales.Columns(5).DataPropertyName = "Discount"
            dgvSales.Columns(5).HeaderText = "Discount"

            SetGridCellAlignmentToLeft()
            ' The label is updated only when rows came back. An empty year leaves the previous
            ' period in the label while the grid shows no rows.
            lblAmount.Text = comboBoxYear.Text
        End If


        MakeBoolVariableFalse()
        saleInvYearly = True
    End Sub

    ''' <summary>
    ''' The monthly list reuses the SaleInvoice table and binding source of the yearly list. After
    ''' this fill that table holds only the chosen month's invoices.
    ''' </summary>
    Private Sub LoadMonthlyCreditInvoices()
        SaleInvoiceTableAdapter.FillMonthlyCredInvoices(Me.dbRalviNexDataSet.SaleInvoice, comboBoxYear.Text, comboBoxMonth.Text)
        dgvSales.DataSource = SaleInvoiceBindingSource

        If dgvSales.RowCount > 0 Then
            dgvSales.Columns(0).DataPropertyName = "InvoiceID"
            dgvSales.Columns(0).HeaderText = "Invoice #"
            dgvSales.Columns(1).DataPropertyName = "Date"
            dgvSales.Columns(1).HeaderText = "Date"
            dgvSales.Columns(2).DataPropertyName = "CustomerName"
            dgvSales.Columns(2).HeaderText = "Customer"
            dgvSales.Columns(3).DataPropertyName = "ContactNo"
            dgvSales.Columns(3).HeaderText = "Contact No"
            dgvSales.Columns(4).DataPropertyName = "TotalAmount"
            dgvSales.Columns(4).HeaderText = "Total Amount"
            dgvSales.Columns(5).DataPropertyName = "Discount"
            dgvSales.Columns(5).HeaderText = "Discount"

            SetGridCellAlignmentToLeft()
            lblAmount.Text = comboBoxMonth.Text + " " + comboBoxYear.Text
        End If

        MakeBoolVariableFalse()
        saleInvMonthly = True
    End Sub
    ''' <summary>
    ''' The daily list uses its own table, where column 1 is bound to "Time" instead of "Date".
    ''' </summary>
    Private Sub LoadDailyCreditInvoices()
        SaleCreditInvoiceDailyTableAdapter.FillBy(Me.dbRalviNexDataSet.SaleCreditInvoiceDaily, comboBoxYear.Text, comboBoxMonth.Text, comboBoxDay.Text)
        dgvSales.DataSource = SaleCreditInvoiceDailyBindingSource

        If dgvSales.RowCount > 0 Then
            dgvSales.Columns(0).DataPropertyName = "InvoiceID"
            dgvSales.Columns(0).HeaderText = "Invoice #"
            dgvSales.Columns(1).DataPropertyName = "Time"
            dgvSales.Columns(1).HeaderText = "Time"
            dgvSales.Columns(2).DataPropertyName = "CustomerName"
            dgvSales.Columns(2).HeaderText = "Customer"
            dgvSales.Columns(3).DataPropertyName = "ContactNo"
            dgvSales.Columns(3).HeaderText = "Contact No"
            dgvSales.Columns(4).DataPropertyName = "TotalAmount"
            dgvSales.Columns(4).HeaderText = "Total Amount"
            dgvSales.Columns(5).DataPropertyName = "Discount"
            dgvSales.Columns(5).HeaderText = "Discount"

            SetGridCellAlignmentToLeft()
            lblAmount.Text = comboBoxDay.Text + " " + comboBoxMonth.Text + " " + comboBoxYear.Text
        End If

        MakeBoolVariableFalse()
        saleInvDaily = True
    End Sub
    ''' <summary>
    ''' Looks up a typed invoice number and, if it exists and is not a deposit, hands it to
    ''' ReportViewer. Any database or parse error is shown in a message box by the Catch.
    ''' </summary>
    Private Sub SearchInvoice()
        Try
            ' IsNumeric also accepts text that Integer.Parse rejects, such as "12.5" or a number
            ' above 2147483647. Parse then throws before the connection opens and its message is
            ' shown.
            If txtSearch.Text <> "" And IsNumeric(txtSearch.Text) = True Then
                Dim invFound As Boolean 'let's check if invoice number input has a data in database
                ' For example, "42" passes both checks and becomes 42. "12.5" passes IsNumeric but
                ' makes Parse throw.
                Dim invoiceID As Integer = Integer.Parse(txtSearch.Text)
                Dim myConn As New OleDbConnection(My.Settings.dbRalviNexConnectionString)
                myConn.Open()
                ' The ? is an OleDb positional placeholder. The value is bound by its position in
                ' Parameters, so the "@InvoiceID" name does not affect the match.
                Dim cmd As String = "SELECT InvoiceID FROM SaleInvoice WHERE IsDeposit = false AND InvoiceID = ?"

                Dim myCmd As New OleDbCommand(cmd, myConn)
                myCmd.Parameters.AddWithValue("@InvoiceID", invoiceID)
                Dim dReader As OleDbDataReader
                dReader = myCmd.ExecuteReader

                ' HasRows is True whenever Read has just returned a row. So invFound ends True
                ' exactly when the query matched at least one row, and keeps its default False
                ' otherwise.
                While dReader.Read
                    If dReader.HasRows Then
                        invFound = True
                    End If
                End While
                dReader.Close()
                myConn.Close()
                If invFound = True Then
                    ' invNumber is set before Show, so ReportViewer has the number when it opens.
                    PubVar.invNumber = Integer.Parse(txtSearch.Text)
                    ReportViewer.Show()
                Else
                    MsgBox("Invoice " + txtSearch.Text + " doesn't exists!", MsgBoxStyle.Exclamation, "Ixrodor - Point of Sale")
                End If
            Else
                MsgBox("Please enter a valid invoice number to continue!", MsgBoxStyle.Exclamation, "Ixrodor - Point of Sale")
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Ixrodor - Point of Sale")
        End Try
    End Sub

    ''' <summary>
    ''' FindString does a case-insensitive prefix match from the top and returns -1 when nothing
    ''' matches, which clears the selection. The day box is matched exactly after padding to two
    ''' digits, so typing "1" picks "01". This runs from KeyDown, before the pressed key reaches
    ''' Text, so it matches what was typed up to that key. A changed index raises
    ''' SelectedIndexChanged and reloads the grid.
    ''' </summary>
    Private Sub ChangeComboboxIndex(ByVal comboBox As ComboBox)
        Dim index As Integer = comboBox.FindString(comboBox.Text)
        If comboBox Is comboBoxDay Then index = comboBox.FindStringExact(comboBox.Text.PadLeft(2, "0"c))
        comboBox.SelectedIndex = index
    End Sub
    ''' <summary>
    ''' Fills the year list, selects its first entry if there is one, and shows the current year's
    ''' credit invoices. Date.Today.Year is converted to a String for the year parameter. The label
    ''' still takes the combo box text, which is the first year GetYears returned.
    ''' </summary>
    Private Sub ReportViewerCredit_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.GetYearsTableAdapter.Fill(Me.dbRalviNexDataSet.GetYears)
        If comboBoxYear.Items.Count > 0 Then comboBoxYear.SelectedIndex = 0
        comboBoxYear.Select()

        LoadYearlyCreditInvoices(Date.Today.Year)
    End Sub
    ''' <summary>
    ''' CloseFile runs before DeleteFile so the viewer process gets a chance to release the report
    ''' file before the delete is tried.
    ''' </summary>
    Private Sub ReportViewerCredit_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        Me.Dispose()
        CloseFile()
        DeleteFile()
    End Sub

    Private Sub comboBoxYear_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles comboBoxYear.SelectedIndexChanged
        ' Any runtime error in this handler is skipped and execution continues with the next
        ' statement. A failed load therefore raises no message.
        On Error Resume Next
        'sales
        If rbtnSales.Checked = True And comboBoxMonth.Text <> "" Then
            LoadMonthlyCredits()
        ElseIf rbtnSales.Checked = True And comboBoxMonth.Text = "" Then
            LoadYearlyCredits(comboBoxYear.Text)
            'rebind chart
            Chart1.DataSource = BindingSource1

            For s As Integer = 0 To 3
                Chart1.Series(s).XValueMember = "Months"
            Next
            Chart1.Series(0).YValueMembers = "Total"
            Chart1.Series(1).YValueMembers = "AmountReceived"
            Chart1.Series(2).YValueMembers = "DiscountGiven"
            Chart1.Series(3).YValueMembers = "Bal"
            Chart1.DataBind()
        End If

        'invoice
        If rbtnInvoice.Checked = True And comboBoxMonth.Text <> "" Then
            ' When an invoice view is shown, the chart keeps the last totals data bound to it.
            LoadMonthlyCreditInvoices()
        ElseIf rbtnInvoice.Checked = True And comboBoxMonth.Text = "" Then
            LoadYearlyCreditInvoices(comboBoxYear.Text)
        End If
    End Sub

    ''' <summary>
    ''' A month change reloads the monthly view for the checked radio button. If neither is checked,
    ''' nothing reloads.
    ''' </summary>
    Private Sub comboBoxMonth_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles comboBoxMonth.SelectedIndexChanged
        If rbtnSales.Checked = True Then
            LoadMonthlyCredits()
        End If
        If rbtnInvoice.Checked = True Then
            LoadMonthlyCreditInvoices()
        End If
    End Sub

    ''' <summary>
    ''' A day change reloads the daily view using the current year and month texts.
    ''' </summary>
    Private Sub comboBoxDay_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles comboBoxDay.SelectedIndexChanged
        If rbtnSales.Checked = True Then
            LoadDailyCredits()
        End If
        If rbtnInvoice.Checked = True Then
            LoadDailyCreditInvoices()
        End If
    End Sub

    ''' <summary>
    ''' This runs both when rbtnSales is checked and when it is unchecked, because Checked is not
    ''' tested. Switching to Invoice therefore also reloads a totals view, and the flags end up
    ''' matching whichever handler ran last.
    ''' </summary>
    Private Sub rbtnSales_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles rbtnSales.CheckedChanged
        If comboBoxMonth.Text <> "" And comboBoxDay.Text <> "" Then
            LoadDailyCredits()
        ElseIf comboBoxMonth.Text <> "" And comboBoxDay.Text = "" Then
            LoadMonthlyCredits()
        Else
            ' This branch also covers a day that is set with no month, which falls back to the
            ' yearly totals.
            LoadYearlyCredits(comboBoxYear.Text)
            'rebind chart
            Chart1.DataSource = BindingSource1

            For s As Integer = 0 To 3
                Chart1.Series(s).XValueMember = "Months"
            Next
            Chart1.Series(0).YValueMembers = "Total"
            Chart1.Series(1).YValueMembers = "AmountReceived"
            Chart1.Series(2).YValueMembers = "DiscountGiven"
            Chart1.Series(3).YValueMembers = "Bal"
            Chart1.DataBind()
        End If
    End Sub

    ''' <summary>
    ''' Picks the finest invoice view the combo boxes allow: day needs both month and day, and month
    ''' needs month only.
    ''' </summary>
    Private Sub rbtnInvoice_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles rbtnInvoice.CheckedChanged
        If comboBoxMonth.Text <> "" And comboBoxDay.Text <> "" Then
            LoadDailyCreditInvoices()
        ElseIf comboBoxMonth.Text <> "" And comboBoxDay.Text = "" Then
            LoadMonthlyCreditInvoices()
        Else
            LoadYearlyCreditInvoices(comboBoxYear.Text)
        End If
    End Sub

    ''' <summary>
    ''' Shows the current year's invoices, then clears month, day and search. The year combo box and
    ''' radio buttons keep their current values.
    ''' </summary>
    Private Sub btnReset_Click(sender As System.Object, e As System.EventArgs) Handles btnReset.Click
        LoadYearlyCreditInvoices(Date.Today.Year)

        comboBoxMonth.Text = ""
        comboBoxDay.Text = ""
        txtSearch.Text = ""

        'rebind
        Chart1.DataSource = BindingSource1

        For s As Integer = 0 To 3
            Chart1.Series(s).XValueMember = "Months"
        Next
        Chart1.Series(0).YValueMembers = "Total"
        Chart1.Series(1).YValueMembers = "AmountReceived"
        Chart1.Series(2).YValueMembers = "DiscountGiven"
        Chart1.Series(3).YValueMembers = "Bal"
        Chart1.DataBind()

    End Sub

    ''' <summary>
    ''' Same close sequence as FormClosing: dispose the form, close the opened report, delete its
    ''' file.
    ''' </summary>
    Private Sub btnClose_Click(sender As System.Object, e As System.EventArgs) Handles btnClose.Click
        Me.Dispose()
        CloseFile()
        DeleteFile()
    End Sub

    Private Sub btnSearch_Click(sender As System.Object, e As System.EventArgs) Handles btnSearch.Click
        SearchInvoice()
    End Sub
    Private Sub txtSearch_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtSearch.KeyPress
        ' Chr(13) is the carriage return that the Enter key produces in KeyPress, so Enter in the
        ' search box runs the same search as the button.
        If CStr(e.KeyChar) = Chr(13) Then 'check if enter has been pressed, then call function
            SearchInvoice()
        End If
    End Sub

    ''' <summary>
    ''' Exports the current view through PrintReport and then opens the file at
    ''' PubVar.listReportPath item 0. If that list is empty, Item(0) throws.
    ''' </summary>
    Private Sub btnPrint_Click(sender As System.Object, e As System.EventArgs) Handles btnPrint.Click
        If dgvSales.RowCount = 0 Then
            MsgBox("No data available! Cannot generate report", MsgBoxStyle.Exclamation, "Ixrodor - Point of Sale")
        Else
            Dim exportReportObjSales As New ExportReport
            ' Branches are tried in order, but after any Load method exactly one flag is True, so
            ' only the branch for the last view runs.
            If saleYearly = True Then
                '.Net(salesview)
                exportReportObjSales.PrintReport(Me.dbRalviNexDataSet.SalesAndCredit, "iPOS - Cash Credit Yearly", "SalesReportYearly", "Word", "MS Word Document", ".doc")

            ElseIf saleMonthly = True Then
                exportReportObjSales.PrintReport(Me.dbRalviNexDataSet.CreditMonthly, "iPOS - Cash Credit Monthly", "SalesReportMonthly", "Word", "MS Word Document", ".doc")

            ElseIf saleDaily = True Then
                exportReportObjSales.PrintReport(Me.dbRalviNexDataSet.CreditHourly, "iPOS - Cash Credit Daily", "SalesReportDaily", "Word", "MS Word Document", ".doc")


                'invoice
            ElseIf saleInvYearly = True Then
                exportReportObjSales.PrintReport(Me.dbRalviNexDataSet.SaleInvoice, "iPOS - Cash Credit Invoices Yearly", "SalesInvoicesReport", "Word", "MS Word Document", ".doc")

            ElseIf saleInvMonthly = True Then
                exportReportObjSales.PrintReport(Me.dbRalviNexDataSet.SaleInvoice, "iPOS - Cash Credit Invoices Monthly", "SalesInvoicesReport", "Word", "MS Word Document", ".doc")

            ElseIf saleInvDaily = True Then
                exportReportObjSales.PrintReport(Me.dbRalviNexDataSet.SaleCreditInvoiceDaily, "iPOS - Cash Credit Invoices Daily", "SalesInvoiceReportDaily", "Word", "MS Word Document", ".doc")

            End If
            ' Only the newest process is kept. An earlier report window is no longer tracked by
            ' CloseFile once it is replaced here.
            If MyProcess IsNot Nothing Then MyProcess.Dispose()
            MyProcess = New Process()

            MyProcess.StartInfo.CreateNoWindow = False
            ' The "open" verb goes through the shell, so the file opens in whatever program is
            ' registered for its extension.
            MyProcess.StartInfo.Verb = "open"
            MyProcess.StartInfo.FileName = PubVar.listReportPath.Item(0)
            MyProcess.Start()
        End If
    End Sub

    ''' <summary>
    ''' All three export buttons call ExportReportToPdf with the same tables and report names. Only
    ''' the last three arguments, which give the format name, description and extension, differ
    ''' between them.
    ''' </summary>
    Private Sub btnToExcel_Click(sender As System.Object, e As System.EventArgs) Handles btnToExcel.Click
        If dgvSales.RowCount = 0 Then
            MsgBox("No data available! Cannot generate report", MsgBoxStyle.Exclamation, "Ixrodor - Point of Sale")
        Else
            Dim exportReportObjSales As New ExportReport
            If saleYearly = True Then
                '.Net(salesview)
                exportReportObjSales.ExportReportToPdf(Me.dbRalviNexDataSet.SalesAndCredit, "iPOS - Cash Credit Yearly", "SalesReportYearly", "Excel", "MS Excel Worksheet", ".xls")

            ElseIf saleMonthly = True Then
                exportReportObjSales.ExportReportToPdf(Me.dbRalviNexDataSet.CreditMonthly, "iPOS - Cash Credit Monthly", "SalesReportMonthly", "Excel", "MS Excel Worksheet", ".xls")

            ElseIf saleDaily = True Then
                exportReportObjSales.ExportReportToPdf(Me.dbRalviNexDataSet.CreditHourly, "iPOS - Cash Credit Daily", "SalesReportDaily", "Excel", "MS Excel Worksheet", ".xls")

                'invoice
            ElseIf saleInvYearly = True Then
                ' The yearly and monthly invoice branches pass the same SaleInvoice table and
                ' report name and differ only in the title. The table holds whichever period was
                ' filled last.
                exportReportObjSales.ExportReportToPdf(Me.dbRalviNexDataSet.SaleInvoice, "iPOS - Cash Credit Invoices Yearly", "SalesInvoicesReport", "Excel", "MS Excel Worksheet", ".xls")

            ElseIf saleInvMonthly = True Then
                exportReportObjSales.ExportReportToPdf(Me.dbRalviNexDataSet.SaleInvoice, "iPOS - Cash Credit Invoices Monthly", "SalesInvoicesReport", "Excel", "MS Excel Worksheet", ".xls")

            ElseIf saleInvDaily = True Then
                exportReportObjSales.ExportReportToPdf(Me.dbRalviNexDataSet.SaleCreditInvoiceDaily, "iPOS - Cash Credit Invoices Daily", "SalesInvoiceReportDaily", "Excel", "MS Excel Worksheet", ".xls")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same choice of table and report as the print button, passed with the Word format arguments.
    ''' </summary>
    Private Sub btnToWord_Click(sender As System.Object, e As System.EventArgs) Handles btnToWord.Click
        If dgvSales.RowCount = 0 Then
            MsgBox("No data available! Cannot generate report", MsgBoxStyle.Exclamation, "Ixrodor - Point of Sale")
        Else
            Dim exportReportObjSales As New ExportReport
            If saleYearly = True Then
                '.Net(salesview)
                exportReportObjSales.ExportReportToPdf(Me.dbRalviNexDataSet.SalesAndCredit, "iPOS - Cash Credit Yearly", "SalesReportYearly", "Word", "MS Word Document", ".doc")

            ElseIf saleMonthly = True Then
                exportReportObjSales.ExportReportToPdf(Me.dbRalviNexDataSet.CreditMonthly, "iPOS - Cash Credit Monthly", "SalesReportMonthly", "Word", "MS Word Document", ".doc")

            ElseIf saleDaily = True Then
                exportReportObjSales.ExportReportToPdf(Me.dbRalviNexDataSet.CreditHourly, "iPOS - Cash Credit Daily", "SalesReportDaily", "Word", "MS Word Document", ".doc")

                'invoice
            ElseIf saleInvYearly = True Then
                exportReportObjSales.ExportReportToPdf(Me.dbRalviNexDataSet.SaleInvoice, "iPOS - Cash Credit Invoices Yearly", "SalesInvoicesReport", "Word", "MS Word Document", ".doc")

            ElseIf saleInvMonthly = True Then
                exportReportObjSales.ExportReportToPdf(Me.dbRalviNexDataSet.SaleInvoice, "iPOS - Cash Credit Invoices Monthly", "SalesInvoicesReport", "Word", "MS Word Document", ".doc")

            ElseIf saleInvDaily = True Then
                exportReportObjSales.ExportReportToPdf(Me.dbRalviNexDataSet.SaleCreditInvoiceDaily, "iPOS - Cash Credit Invoices Daily", "SalesInvoiceReportDaily", "Word", "MS Word Document", ".doc")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same choice of table and report, passed with the PDF format arguments.
    ''' </summary>
    Private Sub btnToPdf_Click(sender As System.Object, e As System.EventArgs) Handles btnToPdf.Click
        If dgvSales.RowCount = 0 Then
            MsgBox("No data available! Cannot generate report", MsgBoxStyle.Exclamation, "Ixrodor - Point of Sale")
        Else
            Dim exportReportObjSales As New ExportReport
            If saleYearly = True Then
                '.Net(salesview)
                exportReportObjSales.ExportReportToPdf(Me.dbRalviNexDataSet.SalesAndCredit, "iPOS - Cash Credit Yearly", "SalesReportYearly", "PDF", "PDF Document", ".pdf")

            ElseIf saleMonthly = True Then
                exportReportObjSales.ExportReportToPdf(Me.dbRalviNexDataSet.CreditMonthly, "iPOS - Cash Credit Monthly", "SalesReportMonthly", "PDF", "PDF Document", ".pdf")

            ElseIf saleDaily = True Then
                exportReportObjSales.ExportReportToPdf(Me.dbRalviNexDataSet.CreditHourly, "iPOS - Cash Credit Daily", "SalesReportDaily", "PDF", "PDF Document", ".pdf")

                'invoice
            ElseIf saleInvYearly = True Then
                exportReportObjSales.ExportReportToPdf(Me.dbRalviNexDataSet.SaleInvoice, "iPOS - Cash Credit Invoices Yearly", "SalesInvoicesReport", "PDF", "PDF Document", ".pdf")

            ElseIf saleInvMonthly = True Then
                exportReportObjSales.ExportReportToPdf(Me.dbRalviNexDataSet.SaleInvoice, "iPOS - Cash Credit Invoices Monthly", "SalesInvoicesReport", "PDF", "PDF Document", ".pdf")

            ElseIf saleInvDaily = True Then
                exportReportObjSales.ExportReportToPdf(Me.dbRalviNexDataSet.SaleCreditInvoiceDaily, "iPOS - Cash Credit Invoices Daily", "SalesInvoiceReportDaily", "PDF", "PDF Document", ".pdf")
            End If
        End If
    End Sub


    ''' <summary>
    ''' ChangeComboboxIndex runs on every key, including Enter and the arrows, before focus moves
    ''' on. Enter or Right steps from year to month.
    ''' </summary>
    Private Sub comboBoxYear_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles comboBoxYear.KeyDown
        ChangeComboboxIndex(comboBoxYear)
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            comboBoxMonth.Select()
        End If
    End Sub

    ''' <summary>
    ''' Enter or Right moves on to the day box, and Left goes back to the year box.
    ''' </summary>
    Private Sub comboBoxMonth_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles comboBoxMonth.KeyDown
        ChangeComboboxIndex(comboBoxMonth)
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            comboBoxDay.Select()
        ElseIf e.KeyCode = Keys.Left Then
            comboBoxYear.Select()
        End If
    End Sub

    ''' <summary>
    ''' After the day box, Enter or Right moves focus to the Sales radio button, and Left goes back
    ''' to the month box.
    ''' </summary>
    Private Sub comboBoxDay_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles comboBoxDay.KeyDown
        ChangeComboboxIndex(comboBoxDay)
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            rbtnSales.Select()
        ElseIf e.KeyCode = Keys.Left Then
            comboBoxMonth.Select()
        End If
    End Sub

    ''' <summary>
    ''' The radio buttons use Up rather than Left to step back, which keeps Left free for the
    ''' buttons' own arrow handling.
    ''' </summary>
    Private Sub rbtnSales_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles rbtnSales.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            rbtnInvoice.Select()
        ElseIf e.KeyCode = Keys.Up Then
            comboBoxDay.Select()
        End If
    End Sub

    ''' <summary>
    ''' Enter or Right moves from Invoice to the search box, and Up goes back to Sales.
    ''' </summary>
    Private Sub rbtnInvoice_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles rbtnInvoice.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            txtSearch.Select()
        ElseIf e.KeyCode = Keys.Up Then
            rbtnSales.Select()
        End If
    End Sub

    ''' <summary>
    ''' Up or Left leaves the search box for the Invoice radio button. Right is left to move the
    ''' text cursor.
    ''' </summary>
    Private Sub txtSearch_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles txtSearch.KeyDown
        If e.KeyCode = Keys.Up Or e.KeyCode = Keys.Left Then
            rbtnInvoice.Select()
        End If
    End Sub
    ' The views rename the bound columns after binding; Mono's grid rebinds only when its DataSource is set.
    Private Sub dgvSales_ColumnDataPropertyNameChanged(sender As Object, e As DataGridViewColumnEventArgs) Handles dgvSales.ColumnDataPropertyNameChanged
        ' Each column rename in a Load method raises this event. LoadYearlyCreditInvoices can
        ' rename up to six columns, so the grid may be rebound up to six times in one load.
        Dim source As Object = dgvSales.DataSource
        dgvSales.DataSource = Nothing
        dgvSales.DataSource = source
    End Sub
End Class
