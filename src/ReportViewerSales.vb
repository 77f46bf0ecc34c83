' Shows sales totals and sale invoices in one grid and chart, filtered by the year, month and day
' chosen in three combo boxes and by whether the sales or the invoice radio button is checked.
' Each Load method fills a typed-dataset table through its table adapter and binds the grid to
' that table's binding source. It also binds the chart for sales by month or day, renames and
' styles the columns, sets the caption label, and marks itself as the current view in one of six
' Boolean flags. The print and export handlers read those flags to pick which table and report
' definition to hand to ExportReport, so a view must be loaded before exporting. Printing also
' starts a process on the first path in PubVar.listReportPath, and closing the form asks that
' process to close and then deletes that file.
Imports System.IO
Imports System.Drawing.Color
Imports System.Drawing
Imports System.Data.OleDb
Imports System.Drawing.Drawing2D
Imports System.Drawing.Font
Imports Microsoft.Reporting.WinForms


Public Class ReportViewerSales

    ''' <summary>
    ''' Process started by btnPrint_Click to open the printed report, so that CloseFile can end it
    ''' later; it is Nothing until the first print.
    ''' </summary>
    Dim MyProcess As Process
    ''' <summary>
    ''' View flags: each Load method clears all six through MakeBoolVariableFalse and then sets its
    ''' own, so at most one is True. The export handlers test them in this order: yearly, monthly
    ''' and daily sales, then yearly, monthly and daily invoices.
    ''' </summary>
    Dim saleYearly, saleMonthly, saleDaily, saleInvYearly, saleInvMonthly, saleInvDaily As Boolean


#Region "FUNCTIONS"

    ' Format DataGridView & Declare Global Variables
    Private Sub MakeBoolVariableFalse()
        ' Called by every Load method just before it sets its own flag, so switching views never
        ' leaves two flags set at once.
        saleYearly = False
        saleMonthly = False
        saleDaily = False
        saleInvDaily = False
        saleInvMonthly = False
        saleInvYearly = False

    End Sub

    ''' <summary>
    ''' Styles the three money columns of a sales view with right alignment and a 20-pixel right
    ''' padding (Padding takes left, top, right, bottom), so figures line up on their last digit
    ''' away from the cell edge. Column 5 is hidden in sales views, and the header loop runs over
    ''' columns 1 to 5, so the grid must have at least six columns when this runs.
    ''' </summary>
    Private Sub SetGridCellAlignmentToRight()
        dgvSales.Columns(1).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        dgvSales.Columns(1).DefaultCellStyle.Padding = New Padding(5, 5, 20, 5)
        dgvSales.Columns(2).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        dgvSales.Columns(2).DefaultCellStyle.Padding = New Padding(5, 5, 20, 5)
        dgvSales.Columns(3).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        dgvSales.Columns(3).DefaultCellStyle.Padding = New Padding(5, 5, 20, 5)
        dgvSales.Columns(5).Visible = False
        For x As Integer = 1 To 5
            dgvSales.Columns(x).HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        Next
    End Sub

    ''' <summary>
    ''' Left-aligns the Date, Customer and Contact columns of an invoice view and drops their right
    ''' padding back to 5 pixels, undoing SetGridCellAlignmentToRight for those three columns.
    ''' Headers 4 and 5 keep whatever alignment they already had.
    ''' </summary>
    Private Sub SetGridCellAlignmentToLeft()
        dgvSales.Columns(1).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
        dgvSales.Columns(1).DefaultCellStyle.Padding = New Padding(5, 5, 5, 5)
        dgvSales.Columns(2).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
        dgvSales.Columns(2).DefaultCellStyle.Padding = New Padding(5, 5, 5, 5)
        dgvSales.Columns(3).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
        dgvSales.Columns(3).DefaultCellStyle.Padding = New Padding(5, 5, 5, 5)
        For x As Integer = 1 To 3
            dgvSales.Columns(x).HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleLeft
        Next
    End Sub

    ' Add & Format "NET TOTAL" Row In Gird
    Private Sub AddRowInGrid(ByVal dataTable As DataTable)

        Dim NetTotalSale, netReceivedAmount, netDiscount, netBalance As Double
        Dim CurrentRowCount As Integer = dgvSales.RowCount

        For Each row As DataGridViewRow In dgvSales.Rows
            NetTotalSale = NetTotalSale + Convert.ToDouble(row.Cells(1).Value)
            netReceivedAmount = netReceivedAmount + Convert.ToDouble(row.Cells(2).Value)
            netDiscount = netDiscount + Convert.ToDouble(row.Cells(3).Value)
            netBalance = netBalance + Convert.ToDouble(row.Cells(4).Value)
        Next

        ' Add "Net Total" Row In Table
        Dim row2 As DataRow = dataTable.NewRow()
        With row2
            .Item(3) = "Net Total"
            .Item(0) = NetTotalSale
            .Item(1) = netReceivedAmount
            .Item(2) = netDiscount
            .Item(5) = netBalance
        End With
        dataTable.Rows.Add(row2)
        dataTable.AcceptChanges()


        ' Format Net Total Row In Gird
        For Each cell As DataGridViewCell In dgvSales.Rows(CurrentRowCount).Cells
            cell.Style.BackColor = Color.SteelBlue
            cell.Style.ForeColor = Color.White
            cell.Style.SelectionBackColor = Color.SteelBlue
            cell.Style.SelectionForeColor = Color.White
            cell.Style.Font = New Font("Calibri", 12, FontStyle.Regular)
        Next cell


    End Sub

    ' Close Sale File If Already Open
    Private Sub CloseFile()
        Try
            ' Asks the viewer to close its window, then waits up to 1 second (1000 ms) for it to exit.
            ' When nothing was printed MyProcess is Nothing; the exception is caught and ignored.
            MyProcess.CloseMainWindow()
            MyProcess.WaitForExit(1000)
            MyProcess.Close()
            MyProcess.Dispose()
        Catch exError As Exception
        Finally
        End Try
    End Sub
    ' Delete Sale Report File
    Private Sub DeleteFile()
        ' Only the first entry of the shared path list is removed, and only when the list is
        ' non-empty and the file exists; any I/O error, such as the file still being in use, is
        ' swallowed.
        Try
            If PubVar.listReportPath.Count > 0 Then
                If File.Exists(PubVar.listReportPath(0)) Then
                    File.Delete(PubVar.listReportPath(0))
                End If
            End If

        Catch ex As Exception

        End Try
    End Sub

    ' Load Yearly Sales Report
    Private Sub LoadYearlySales(ByVal year As Integer)
        ' The year argument goes straight to the adapter's FillByYear query. The chart is not
        ' touched here, so callers that want the month-based yearly chart rebind it to
        ' BindingSource1 themselves.
        SalesAndCreditTableAdapter.FillByYear(Me.dbRalviNexDataSet.SalesAndCredit, year)
        dgvSales.DataSource = SalesAndCreditBindingSource
        If dgvSales.RowCount > 0 Then

            ' Each column is pointed at the query's field name and given a caption. Every actual
            ' rename also raises dgvSales_ColumnDataPropertyNameChanged, which rebinds the grid.
            dgvSales.Columns(0).DataPropertyName = "Months"
            dgvSales.Columns(0).HeaderText = "Month"

            dgvSales.Columns(1).DataPropertyName = "Total"
            dgvSales.Columns(1).HeaderText = "Total Amount"
            ' N2 shows two decimals with group separators, so 1234.5 appears as 1,234.50 in a
            ' culture that groups with commas; the Balance column below gets no format.
            dgvSales.Columns(1).DefaultCellStyle.Format = "N2"

            dgvSales.Columns(2).DataPropertyName = "AmountReceived"
            dgvSales.Columns(2).HeaderText = "Received Amount"
            dgvSales.Columns(2).DefaultCellStyle.Format = "N2"

            dgvSales.Columns(3).DataPropertyName = "DiscountGiven"
            dgvSales.Columns(3).HeaderText = "Discount"
            dgvSales.Columns(3).DefaultCellStyle.Format = "N2"

            ' The yearly query names its balance field Bal, whereas the monthly and daily queries
            ' use Balance; the chart bindings elsewhere follow the same names.
            dgvSales.Columns(4).DataPropertyName = "Bal"
            dgvSales.Columns(4).HeaderText = "Balance"

            SetGridCellAlignmentToRight()
        End If
        lblAmount.Text = comboBoxYear.Text
        MakeBoolVariableFalse()
        saleYearly = True
    End Sub
    ' Load Monthly Sales Report
    Private Sub LoadMonthlySales()
        ' Year and month are passed as the combo boxes' display text, so the adapter's query
        ' receives exactly what the boxes show.
        SalesMonthlyTableAdapter.Fill(Me.dbRalviNexDataSet.SalesMonthly, comboBoxYear.Text, comboBoxMonth.Text)
        dgvSales.DataSource = SalesMonthlyBindingSource
        If dgvSales.RowCount > 0 Then

            dgvSales.Columns(0).DataPropertyName = "Day"
            dgvSales.Columns(0).HeaderText = "Day"

            dgvSales.Columns(1).DataPropertyName = "Total"
            dgvSales.Columns(1).HeaderText = "Total Amount"
            dgvSales.Columns(1).DefaultCellStyle.Format = "N2"

            dgvSales.Columns(2).DataPropertyName = "AmountReceived"
            dgvSales.Columns(2).HeaderText = "Received Amount"
            dgvSales.Columns(2).DefaultCellStyle.Format = "N2"

            dgvSales.Columns(3).DataPropertyName = "DiscountGiven"
            dgvSales.Columns(3).HeaderText = "Discount"
            dgvSales.Columns(3).DefaultCellStyle.Format = "N2"

            dgvSales.Columns(4).DataPropertyName = "Balance"
            dgvSales.Columns(4).HeaderText = "Balance"

            SetGridCellAlignmentToRight()
        End If
        ' All four series share Day as their X value, and series 0 to 3 plot Total,
        ' AmountReceived, DiscountGiven and Balance, so the chart needs at least four series.
        ' DataBind then reads the points from the same binding source the grid uses, even when no
        ' rows came back.
        For index As Integer = 0 To 3
            Chart1.Series(index).XValueMember = "Day"
        Next
        Chart1.Series(0).YValueMembers = "Total"
        Chart1.Series(1).YValueMembers = "AmountReceived"
        Chart1.Series(2).YValueMembers = "DiscountGiven"
        Chart1.Series(3).YValueMembers = "Balance"
        Chart1.DataSource = SalesMonthlyBindingSource
        Chart1.DataBind()

        lblAmount.Text = comboBoxMonth.Text & " " & comboBoxYear.Text
        MakeBoolVariableFalse()
        saleMonthly = True
    End Sub
    ' Load Daily sales Report
    Private Sub LoadDailySales()
        ' Same pattern as LoadMonthlySales one level down: the day text is passed as shown in the
        ' box, such as 01, and Hour becomes both the first grid column and the chart's X value.
        SalesHourlyTableAdapter.Fill(Me.dbRalviNexDataSet.SalesHourly, comboBoxYear.Text, comboBoxMonth.Text, comboBoxDay.Text)
        dgvSales.DataSource = SalesHourlyBindingSource
        If dgvSales.RowCount > 0 Then

            dgvSales.Columns(0).DataPropertyName = "Hour"
            dgvSales.Columns(0).HeaderText = "Time"

            dgvSales.Columns(1).DataPropertyName = "Total"
            dgvSales.Columns(1).HeaderText = "Total Amount"
            dgvSales.Columns(1).DefaultCellStyle.Format = "N2"

            dgvSales.Columns(2).DataPropertyName = "AmountReceived"
            dgvSales.Columns(2).HeaderText = "Received Amount"

            dgvSales.Columns(2).DefaultCellStyle.Format = "N2"
            dgvSales.Columns(3).DataPropertyName = "DiscountGiven"
            dgvSales.Columns(3).HeaderText = "Discount"
            dgvSales.Columns(3).DefaultCellStyle.Format = "N2"

            dgvSales.Columns(4).DataPropertyName = "Balance"
            dgvSales.Columns(4).HeaderText = "Balance"

            SetGridCellAlignmentToRight()
        End If
        For index As Integer = 0 To 3
            Chart1.Series(index).XValueMember = "Hour"
        Next
        Chart1.Series(0).YValueMembers = "Total"
        Chart1.Series(1).YValueMembers = "AmountReceived"
        Chart1.Series(2).YValueMembers = "DiscountGiven"
        Chart1.Series(3).YValueMembers = "Balance"

        Chart1.DataSource = SalesHourlyBindingSource
        Chart1.DataBind()

        lblAmount.Text = comboBoxDay.Text & " " & comboBoxMonth.Text & " " & comboBoxYear.Text
        MakeBoolVariableFalse()
        saleDaily = True
    End Sub
    ' Load Yearly Invoices
    Private Sub LoadYearlyInvoices()
        ' Invoice views bind SaleInvoice for year and month, or SaleCreditInvoiceDaily for a day,
        ' and show six columns with Discount in column 5. The chart is left bound to whatever
        ' sales view came before.
        SaleInvoiceTableAdapter.FillByYear(Me.dbRalviNexDataSet.SaleInvoice, comboBoxYear.Text)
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

            ' Unlike the sales loaders, the caption changes only when at least one invoice
            ' matched, so an empty result leaves the previous caption in place.
            lblAmount.Text = comboBoxYear.Text
        End If
        MakeBoolVariableFalse()
        ' The flag is set whether or not rows came back; with zero rows the export handlers still
        ' refuse, because they check RowCount first.
        saleInvYearly = True
    End Sub
    ' Load Monthly Invoices
    Private Sub LoadMonthlyInvoices()
        ' FillByMonthYear takes the year first and then the month, both as the combo boxes' text.
        SaleInvoiceTableAdapter.FillByMonthYear(Me.dbRalviNexDataSet.SaleInvoice, comboBoxYear.Text, comboBoxMonth.Text)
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
            lblAmount.Text = comboBoxMonth.Text & " " & comboBoxYear.Text
        End If
        MakeBoolVariableFalse()
        saleInvMonthly = True
    End Sub
    ' Load Daily Invoices
    Private Sub LoadDailyInvoices()
        ' Daily invoices come from a separate table that has a Time field in column 1 instead of
        ' Date, and the export handlers pair it with its own report definition.
        SaleCreditInvoiceDailyTableAdapter.FillInvoices(Me.dbRalviNexDataSet.SaleCreditInvoiceDaily, comboBoxYear.Text, comboBoxMonth.Text, comboBoxDay.Text)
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

            lblAmount.Text = comboBoxDay.Text & " " & comboBoxMonth.Text & " " & comboBoxYear.Text
        End If
        MakeBoolVariableFalse()
        saleInvDaily = True
    End Sub

    ''' <summary>
    ''' Looks up the typed number among non-deposit sale invoices. When it exists, the number goes
    ''' to the ReportViewer form through PubVar.invNumber; otherwise the user is told it was not
    ''' found. Any failure, from parsing to the database, is shown by the catch block instead of
    ''' leaving the event handler.
    ''' </summary>
    Private Sub SearchInvoice()
        Try
            ' IsNumeric accepts text such as "1.5" or "99999999999" that Integer.Parse rejects;
            ' the exception is raised before the connection opens and its message is shown.
            If txtSearch.Text <> "" And IsNumeric(txtSearch.Text) Then
                Dim existFlag As Boolean
                Dim invoiceID As Integer = Integer.Parse(txtSearch.Text)
                Dim connection = New OleDbConnection(My.Settings.dbRalviNexConnectionString)
                connection.Open()

                ' OleDb binds parameters by position to each ?, so the name given below serves
                ' only as a label; IsDeposit = false keeps deposit records from matching.
                Dim sqlStr As String = "SELECT InvoiceID FROM SaleInvoice WHERE IsDeposit = false AND InvoiceID = ?"
                Dim command As New OleDbCommand(sqlStr, connection)
                command.Parameters.AddWithValue("@InvoiceID", invoiceID)
                Dim dataReader As OleDbDataReader = command.ExecuteReader()
                ' Any row read sets the flag; several matching rows would simply set it again.
                While (dataReader.Read())
                    If dataReader.HasRows Then
                        existFlag = True
                    End If
                End While
                dataReader.Close()
                connection.Close()

                If existFlag Then
                    ' The number is parsed again from the same text checked above, so it equals
                    ' invoiceID.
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
    ''' Called from each combo box's KeyDown handler, which fires before the pressed key is added to
    ''' the box's text, so the match uses the text typed up to that key.
    ''' </summary>
    Private Sub ChangeComboboxIndex(ByVal comboBox As ComboBox)
        ' FindString returns the first item that starts with the text, ignoring case, or -1.
        ' The day box is matched exactly after padding to two digits, so typing "1" picks "01".
        ' Setting SelectedIndex fires SelectedIndexChanged, which reloads the report.
        Dim tempIndex As Integer = comboBox.FindString(comboBox.Text)
        If comboBox Is comboBoxDay Then tempIndex = comboBox.FindStringExact(comboBox.Text.PadLeft(2, "0"c))
        ' A tempIndex of -1 clears the selection, and that change also fires SelectedIndexChanged
        ' if an item was selected before.
        comboBox.SelectedIndex = tempIndex
    End Sub
#End Region


#Region "FORM EVENTS"
    ''' <summary>
    ''' Fills the year list first. Selecting item 0 fires comboBoxYear_SelectedIndexChanged, and the
    ''' explicit call for today's year then replaces whatever that handler loaded, so the first view
    ''' shown is the current year's sales with saleYearly set.
    ''' </summary>
    Private Sub ReportViewerSales_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        GetYearsTableAdapter.Fill(Me.dbRalviNexDataSet.GetYears)
        If comboBoxYear.Items.Count > 0 Then comboBoxYear.SelectedIndex = 0
        LoadYearlySales(Date.Today.Year)
        comboBoxYear.Select()
        ' Hidden again here because SetGridCellAlignmentToRight hides column 5 only when the year
        ' returned rows.
        dgvSales.Columns(5).Visible = False
    End Sub

    ''' <summary>
    ''' CloseFile runs before DeleteFile so that the viewer opened by printing is asked to release
    ''' the report file before the delete is tried; btnClose_Click repeats the same sequence.
    ''' </summary>
    Private Sub ReportViewerSales_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        Me.Dispose()
        CloseFile()
        DeleteFile()
    End Sub

    Private Sub comboBoxYear_SelectedIndexChanged(sender As Object, e As EventArgs) Handles comboBoxYear.SelectedIndexChanged

        ' On Error Resume Next skips any failing statement below, such as Convert.ToInt32 on year
        ' text that is not a number, and carries on with the next one.
        On Error Resume Next

        ' The month text decides the level. With a month, the monthly view is loaded; without one,
        ' the yearly view is loaded along with the month-based chart on BindingSource1. The day
        ' box is not consulted here.
        If rbtnSales.Checked And comboBoxMonth.Text <> "" Then
            LoadMonthlySales()
        ElseIf rbtnSales.Checked And comboBoxMonth.Text = "" Then

            LoadYearlySales(Convert.ToInt32(comboBoxYear.Text))
            ' The yearly chart plots the Months and Bal fields through BindingSource1, while
            ' LoadYearlySales binds the grid to SalesAndCreditBindingSource.
            Chart1.DataSource = BindingSource1
            For index As Integer = 0 To 3
                Chart1.Series(index).XValueMember = "Months"
            Next
            Chart1.Series(0).YValueMembers = "Total"
            Chart1.Series(1).YValueMembers = "AmountReceived"
            Chart1.Series(2).YValueMembers = "DiscountGiven"
            Chart1.Series(3).YValueMembers = "Bal"

            Chart1.DataBind()

        End If
        ' The sales and invoice checks are separate If blocks rather than one chain, so each radio
        ' button drives its own branch.
        If rbtnInvoice.Checked And comboBoxMonth.Text <> "" Then
            LoadMonthlyInvoices()
        ElseIf rbtnInvoice.Checked And comboBoxMonth.Text = "" Then
            LoadYearlyInvoices()
        End If
    End Sub

    ''' <summary>
    ''' Picking a month always reloads at month level, even when a day is also chosen.
    ''' </summary>
    Private Sub comboBoxMonth_SelectedIndexChanged(sender As Object, e As EventArgs) Handles comboBoxMonth.SelectedIndexChanged

        If rbtnSales.Checked Then
            LoadMonthlySales()
        End If
        If rbtnInvoice.Checked Then
            LoadMonthlyInvoices()
        End If
    End Sub

    ''' <summary>
    ''' Choosing a day loads that day's sales or invoices using the current text of the year and
    ''' month boxes.
    ''' </summary>
    Private Sub comboBoxDay_SelectedIndexChanged(sender As Object, e As EventArgs) Handles comboBoxDay.SelectedIndexChanged

        If rbtnSales.Checked Then
            LoadDailySales()
        End If
        If rbtnInvoice.Checked Then
            LoadDailyInvoices()
        End If
    End Sub

    ''' <summary>
    ''' CheckedChanged fires both for the button being checked and for the one being cleared, and
    ''' neither handler tests Checked, so switching views runs both handlers. The level comes from
    ''' the month and day text: both set means daily, month only means monthly, and anything else
    ''' means yearly.
    ''' </summary>
    Private Sub rbtnSales_CheckedChanged(sender As Object, e As EventArgs) Handles rbtnSales.CheckedChanged

        If comboBoxMonth.Text <> "" And comboBoxDay.Text <> "" Then
            LoadDailySales()
        ElseIf comboBoxMonth.Text <> "" And comboBoxDay.Text = "" Then
            LoadMonthlySales()
        Else
            ' With no month chosen the year shown is the one in the year box, or today's if it holds none.
            Dim selectedYear As Integer
            If Not Integer.TryParse(comboBoxYear.Text, selectedYear) Then selectedYear = Date.Today.Year
            LoadYearlySales(selectedYear)
        End If
    End Sub

    Private Sub rbtnInvoice_CheckedChanged(sender As Object, e As EventArgs) Handles rbtnInvoice.CheckedChanged

        If comboBoxMonth.Text <> "" And comboBoxDay.Text <> "" Then
            LoadDailyInvoices()
        ElseIf comboBoxMonth.Text <> "" And comboBoxDay.Text = "" Then
            LoadMonthlyInvoices()
        Else
            LoadYearlyInvoices()
        End If
        ' Column 5 holds Discount in every invoice view; after a sales view it would still be
        ' hidden by SetGridCellAlignmentToRight.
        dgvSales.Columns(5).Visible = True
    End Sub

    ''' <summary>
    ''' Returns to the current year's sales totals and clears the month, day and search text, so
    ''' later year changes take the yearly branch. The chart is rebound to the month-based yearly
    ''' series, as in comboBoxYear_SelectedIndexChanged. The radio buttons and the year box are left
    ''' as they are.
    ''' </summary>
    Private Sub btnReset_Click(sender As Object, e As EventArgs) Handles btnReset.Click
        LoadYearlySales(Date.Today.Year)
        comboBoxMonth.Text = ""
        comboBoxDay.Text = ""
        txtSearch.Text = ""
        Chart1.DataSource = BindingSource1
        For index As Integer = 0 To 3
            Chart1.Series(index).XValueMember = "Months"
        Next
        Chart1.Series(0).YValueMembers = "Total"
        Chart1.Series(1).YValueMembers = "AmountReceived"
        Chart1.Series(2).YValueMembers = "DiscountGiven"
        Chart1.Series(3).YValueMembers = "Bal"

        Chart1.DataBind()
    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Dispose()
        CloseFile()
        DeleteFile()

    End Sub

    ''' <summary>
    ''' vbCr is the character the Enter key produces, so pressing Enter in the search box searches
    ''' just like the button.
    ''' </summary>
    Private Sub txtSearch_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtSearch.KeyPress
        If e.KeyChar = vbCr Then
            SearchInvoice()
        End If
    End Sub

    Private Sub btnSearch_Click(sender As Object, e As EventArgs) Handles btnSearch.Click
        SearchInvoice()
    End Sub

#End Region


#Region "EXPORT DATA"

    ''' <summary>
    ''' Prints the current view through ExportReport.PrintReport with the "Word" format and a .doc
    ''' extension. The table, title and report definition come from the first view flag that is
    ''' True. Yearly and monthly invoice views share SaleInvoice and one report definition,
    ''' differing only in title.
    ''' </summary>
    Private Sub btnPrint_Click(sender As Object, e As EventArgs) Handles btnPrint.Click

        If dgvSales.RowCount = 0 Then
            MsgBox("No data available! Cannot generate report", MsgBoxStyle.Exclamation, "Ixrodor - Point of Sale")
        Else
            Dim obj As New ExportReport
            If saleYearly Then
                Dim ReportName As String = "iPOS - Sales Yearly"
                obj.PrintReport(Me.dbRalviNexDataSet.SalesAndCredit, ReportName, "SalesReportYearly", "Word", "MS Word Document", ".doc")
            ElseIf saleMonthly Then
                Dim ReportName As String = "iPOS - Sales Monthly"
                obj.PrintReport(Me.dbRalviNexDataSet.SalesMonthly, ReportName, "SalesReportMonthly", "Word", "MS Word Document", ".doc")
            ElseIf saleDaily Then
                Dim ReportName As String = "iPOS - Sales Daily"
                obj.PrintReport(Me.dbRalviNexDataSet.SalesHourly, ReportName, "SalesReportDaily", "Word", "MS Word Document", ".doc")
            ElseIf saleInvYearly Then
                Dim ReportName As String = "iPOS - Sales Invoices Yearly"
                obj.PrintReport(Me.dbRalviNexDataSet.SaleInvoice, ReportName, "SalesInvoicesReport", "Word", "MS Word Document", ".doc")
            ElseIf saleInvMonthly Then
                Dim ReportName As String = "iPOS - Sales Invoices Monthly"
                obj.PrintReport(Me.dbRalviNexDataSet.SaleInvoice, ReportName, "SalesInvoicesReport", "Word", "MS Word Document", ".doc")
            ElseIf saleInvDaily Then
                Dim ReportName As String = "iPOS - Sales Invoices Daily"
                obj.PrintReport(Me.dbRalviNexDataSet.SaleCreditInvoiceDaily, ReportName, "SalesInvoiceReportDaily", "Word", "MS Word Document", ".doc")
            End If

            ' Any handle from an earlier print is disposed before a new Process replaces it. With
            ' the open verb, the shell starts whatever application is registered for the file's
            ' extension. PubVar.listReportPath must hold at least one path at this point, or the
            ' index throws.
            If MyProcess IsNot Nothing Then MyProcess.Dispose()
            MyProcess = New Process
            MyProcess.StartInfo.CreateNoWindow = False
            MyProcess.StartInfo.Verb = "open"
            MyProcess.StartInfo.FileName = PubVar.listReportPath(0)
            MyProcess.Start()
        End If
    End Sub

    ''' <summary>
    ''' The same ExportReportToPdf method serves all three export buttons; only the format name, its
    ''' description and the file extension differ from button to button.
    ''' </summary>
    Private Sub btnToExcel_Click(sender As Object, e As EventArgs) Handles btnToExcel.Click
        If dgvSales.RowCount = 0 Then
            MsgBox("No data available! Cannot generate report", MsgBoxStyle.Exclamation, "Ixrodor - Point of Sale")
        Else
            Dim obj As New ExportReport
            If saleYearly Then
                Dim ReportName As String = "iPOS - Sales Yearly"
                obj.ExportReportToPdf(Me.dbRalviNexDataSet.SalesAndCredit, ReportName, "SalesReportYearly", "Excel", "MS Excel Worksheet", ".xls")
            ElseIf saleMonthly Then
                Dim ReportName As String = "iPOS - Sales Monthly"
                obj.ExportReportToPdf(Me.dbRalviNexDataSet.SalesMonthly, ReportName, "SalesReportMonthly", "Excel", "MS Excel Worksheet", ".xls")
            ElseIf saleDaily Then
                Dim ReportName As String = "iPOS - Sales Daily"
                obj.ExportReportToPdf(Me.dbRalviNexDataSet.SalesHourly, ReportName, "SalesReportDaily", "Excel", "MS Excel Worksheet", ".xls")
            ElseIf saleInvYearly Then
                Dim ReportName As String = "iPOS - Sales Invoices Yearly"
                obj.ExportReportToPdf(Me.dbRalviNexDataSet.SaleInvoice, ReportName, "SalesInvoicesReport", "Excel", "MS Excel Worksheet", ".xls")
            ElseIf saleInvMonthly Then
                Dim ReportName As String = "iPOS - Sales Invoices Monthly"
                obj.ExportReportToPdf(Me.dbRalviNexDataSet.SaleInvoice, ReportName, "SalesInvoicesReport", "Excel", "MS Excel Worksheet", ".xls")
            ElseIf saleInvDaily Then
                Dim ReportName As String = "iPOS - Sales Invoices Daily"
                obj.ExportReportToPdf(Me.dbRalviNexDataSet.SaleCreditInvoiceDaily, ReportName, "SalesInvoiceReportDaily", "Excel", "MS Excel Worksheet", ".xls")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same flag-to-table mapping as btnToExcel_Click but with the .doc extension; unlike
    ''' btnPrint_Click, it does not open the result afterwards.
    ''' </summary>
    Private Sub btnToWord_Click(sender As Object, e As EventArgs) Handles btnToWord.Click
        If dgvSales.RowCount = 0 Then
            MsgBox("No data available! Cannot generate report", MsgBoxStyle.Exclamation, "Ixrodor - Point of Sale")
        Else
            Dim obj As New ExportReport
            If saleYearly Then
                Dim ReportName As String = "iPOS - Sales Yearly"
                obj.ExportReportToPdf(Me.dbRalviNexDataSet.SalesAndCredit, ReportName, "SalesReportYearly", "Word", "MS Word Document", ".doc")
            ElseIf saleMonthly Then
                Dim ReportName As String = "iPOS - Sales Monthly"
                obj.ExportReportToPdf(Me.dbRalviNexDataSet.SalesMonthly, ReportName, "SalesReportMonthly", "Word", "MS Word Document", ".doc")
            ElseIf saleDaily Then
                Dim ReportName As String = "iPOS - Sales Daily"
                obj.ExportReportToPdf(Me.dbRalviNexDataSet.SalesHourly, ReportName, "SalesReportDaily", "Word", "MS Word Document", ".doc")
            ElseIf saleInvYearly Then
                Dim ReportName As String = "iPOS - Sales Invoices Yearly"
                obj.ExportReportToPdf(Me.dbRalviNexDataSet.SaleInvoice, ReportName, "SalesInvoicesReport", "Word", "MS Word Document", ".doc")
            ElseIf saleInvMonthly Then
                Dim ReportName As String = "iPOS - Sales Invoices Monthly"
                obj.ExportReportToPdf(Me.dbRalviNexDataSet.SaleInvoice, ReportName, "SalesInvoicesReport", "Word", "MS Word Document", ".doc")
            ElseIf saleInvDaily Then
                Dim ReportName As String = "iPOS - Sales Invoices Daily"
                obj.ExportReportToPdf(Me.dbRalviNexDataSet.SaleCreditInvoiceDaily, ReportName, "SalesInvoiceReportDaily", "Word", "MS Word Document", ".doc")
            End If
        End If
    End Sub

    ''' <summary>
    ''' PDF variant of the same mapping; when the grid has no rows, nothing is exported, whichever
    ''' view is current.
    ''' </summary>
    Private Sub btnToPdf_Click(sender As Object, e As EventArgs) Handles btnToPdf.Click
        If dgvSales.RowCount = 0 Then
            MsgBox("No data available! Cannot generate report", MsgBoxStyle.Exclamation, "Ixrodor - Point of Sale")
        Else
            Dim obj As New ExportReport
            If saleYearly Then
                Dim ReportName As String = "iPOS - Sales Yearly"
                obj.ExportReportToPdf(Me.dbRalviNexDataSet.SalesAndCredit, ReportName, "SalesReportYearly", "PDF", "PDF Document", ".pdf")
            ElseIf saleMonthly Then
                Dim ReportName As String = "iPOS - Sales Monthly"
                obj.ExportReportToPdf(Me.dbRalviNexDataSet.SalesMonthly, ReportName, "SalesReportMonthly", "PDF", "PDF Document", ".pdf")
            ElseIf saleDaily Then
                Dim ReportName As String = "iPOS - Sales Daily"
                obj.ExportReportToPdf(Me.dbRalviNexDataSet.SalesHourly, ReportName, "SalesReportDaily", "PDF", "PDF Document", ".pdf")
            ElseIf saleInvYearly Then
                Dim ReportName As String = "iPOS - Sales Invoices Yearly"
                obj.ExportReportToPdf(Me.dbRalviNexDataSet.SaleInvoice, ReportName, "SalesInvoicesReport", "PDF", "PDF Document", ".pdf")
            ElseIf saleInvMonthly Then
                Dim ReportName As String = "iPOS - Sales Invoices Monthly"
                obj.ExportReportToPdf(Me.dbRalviNexDataSet.SaleInvoice, ReportName, "SalesInvoicesReport", "PDF", "PDF Document", ".pdf")
            ElseIf saleInvDaily Then
                Dim ReportName As String = "iPOS - Sales Invoices Daily"
                obj.ExportReportToPdf(Me.dbRalviNexDataSet.SaleCreditInvoiceDaily, ReportName, "SalesInvoiceReportDaily", "PDF", "PDF Document", ".pdf")
            End If
        End If
    End Sub

#End Region

#Region "Keyboard Events"

    ''' <summary>
    ''' Enter or Right moves focus on to the month box; the match in ChangeComboboxIndex runs first,
    ''' for every key pressed.
    ''' </summary>
    Private Sub comboBoxYear_KeyDown(sender As Object, e As KeyEventArgs) Handles comboBoxYear.KeyDown

        ChangeComboboxIndex(comboBoxYear)

        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            comboBoxMonth.Select()
        End If
    End Sub

    ''' <summary>
    ''' Enter or Right moves on to the day box, and Left goes back to the year box.
    ''' </summary>
    Private Sub comboBoxMonth_KeyDown(sender As Object, e As KeyEventArgs) Handles comboBoxMonth.KeyDown

        ChangeComboboxIndex(comboBoxMonth)

        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            comboBoxDay.Select()
        ElseIf e.KeyCode = Keys.Left Then
            comboBoxYear.Select()
        End If
    End Sub

    ''' <summary>
    ''' Enter or Right moves on to the sales radio button, and Left goes back to the month box.
    ''' </summary>
    Private Sub comboBoxDay_KeyDown(sender As Object, e As KeyEventArgs) Handles comboBoxDay.KeyDown

        ChangeComboboxIndex(comboBoxDay)

        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            rbtnSales.Select()
        ElseIf e.KeyCode = Keys.Left Then
            comboBoxMonth.Select()
        End If
    End Sub

    ''' <summary>
    ''' From the sales button, Enter or Down jumps to the search box, Right to the invoice button,
    ''' and Up back to the day box.
    ''' </summary>
    Private Sub rbtnSales_KeyDown(sender As Object, e As KeyEventArgs) Handles rbtnSales.KeyDown

        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Down Then
            txtSearch.Select()
        ElseIf e.KeyCode = Keys.Right Then
            rbtnInvoice.Select()
        ElseIf e.KeyCode = Keys.Up Then
            comboBoxDay.Select()
        End If
    End Sub

    ''' <summary>
    ''' From the invoice button, Enter or Right jumps to the search box, and Up goes back to the
    ''' sales button.
    ''' </summary>
    Private Sub rbtnInvoice_KeyDown(sender As Object, e As KeyEventArgs) Handles rbtnInvoice.KeyDown

        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            txtSearch.Select()
        ElseIf e.KeyCode = Keys.Up Then
            rbtnSales.Select()
        End If
    End Sub

    ''' <summary>
    ''' Up or Left leaves the search box for the invoice button, closing the keyboard loop through
    ''' the form's filters.
    ''' </summary>
    Private Sub txtSearch_KeyDown(sender As Object, e As KeyEventArgs) Handles txtSearch.KeyDown
        If e.KeyCode = Keys.Up Or e.KeyCode = Keys.Left Then
            rbtnInvoice.Select()
        End If
    End Sub

#End Region

    ' The views rename the bound columns after binding; Mono's grid rebinds only when its DataSource is set.
    Private Sub dgvSales_ColumnDataPropertyNameChanged(sender As Object, e As DataGridViewColumnEventArgs) Handles dgvSales.ColumnDataPropertyNameChanged
        ' Only columns whose DataPropertyName actually changes raise this event, so the renames in
        ' one loader can rebind the grid several times in a row.
        Dim source As Object = dgvSales.DataSource
        dgvSales.DataSource = Nothing
        dgvSales.DataSource = source
    End Sub
End Class
