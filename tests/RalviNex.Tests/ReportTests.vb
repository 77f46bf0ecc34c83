Imports System.Reflection

' The report jobs: the accounts viewer as the report menu opens it, the sales viewer's month, a party's ledger
' between two dates, the credit report, expenses by year, stock value behind the report login, warranty claims by
' status, the general ledgers; then the rules the viewers rest on (Reports' temp tables, profit sums) and the print file
' that each viewer opens.
Public Class ReportTests

    ''' <summary>
    ''' Reads a property, not a field: a WithEvents control in Visual Basic is a property of its own
    ''' name, public or not. An unknown name gives Nothing from GetProperty and the call then
    ''' throws.
    ''' </summary>
    Private Shared Function Member(ByVal target As Object, ByVal name As String) As Object
        Return target.GetType().GetProperty(name, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public).GetValue(target, Nothing)
    End Function

    Private Shared Function Opened(ByVal name As String) As Form
        Application.DoEvents()
        Return Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Name = name AndAlso Not f.IsDisposed)
    End Function

    ' A credit sale of 600 to a registered customer, a cash sale paid in full, and a purchase of 2000
    ' on account from a vendor who was later paid 500.
    Private Shared Sub SalesAndPurchases()
        ' Worked figures used below: the vendor is billed 2000 and paid 500, so 1500 is payable.
        ' The credit sale leaves 600 receivable, and the walk-in sale (customer 0) leaves nothing.
        ' Ten units bought at 200 are worth 2000, and two sold at 300 give a margin of 2 × (300 −
        ' 200) = 200.
        FreshDataDirectory()
        RalviNex.PubVar.GetInvoiceSize()    ' the program's first use creates the database
        Sql("INSERT INTO SaleInvoice (InvoiceID, InvoiceDate, CustomerID, CustomerName, TotalAmount, Discount, CashReceived, Balance) VALUES (1, '2026-03-05 10:00:00', 2001, 'Bilal Traders', 600, 0, 0, 600)")
        Sql("INSERT INTO SaleInvoice (InvoiceID, InvoiceDate, CustomerID, CustomerName, TotalAmount, Discount, CashReceived, Balance) VALUES (2, '2026-03-06 10:00:00', 0, 'Walkin Ali', 30, 0, 30, 0)")
        Sql("INSERT INTO Orders (OrderID, ProductID, VendorID, VendorInvoiceNo, PurchaseDate, PurchasePrice, Quantity, OriginalQty) VALUES (1, 1, 1001, 'V1', '2026-03-01 10:00:00', 200, 10, 10)")
        Sql("INSERT INTO Ledger (VendorName, VenderID, LedgerDate, Narration, Debit, Credit, OrderID) VALUES ('Acme Supply', 1001, '2026-03-01 10:00:00', 'Pur', 2000, 0, 1)")
        Sql("INSERT INTO Ledger (VendorName, VenderID, LedgerDate, Narration, Debit, Credit, OrderID) VALUES ('Acme Supply', 1001, '2026-03-02 10:00:00', 'Paid', 0, 500, 0)")
        Sql("INSERT INTO BridgeProductInvoice (ProductID, InvoiceID, OrderID, Quantity, SaleDate, SalePrice) VALUES (1, 1, 1, 2, '2026-03-05 10:00:00', 300)")
    End Sub

    <Fact>
    Sub AccountsViewerShowsPayablesThenReceivables()
        SalesAndPurchases()
        Dim viewer As New RalviNex.ReportViewerAccounts()
        viewer.Show()
        Try
            ' The viewer opens on payables: one row for the vendor, 2000 − 500 = 1,500.00.
            Dim grid As DataGridView = Member(viewer, "dgvAccRpt")
            Assert.Equal(1, grid.RowCount)
            Assert.Equal("Acme Supply", grid.Rows(0).Cells(1).Value)
            Assert.Equal("1,500.00", CType(Member(viewer, "lblAmount"), Label).Text)

            ' Checking the radio button reloads the same grid. Only the credit customer appears,
            ' because the walk-in sale has a balance of 0.
            CType(Member(viewer, "rbtnRecieveable"), RadioButton).Checked = True
            Assert.Equal(1, grid.RowCount)
            Assert.Equal("Bilal Traders", grid.Rows(0).Cells(1).Value)
            Assert.Equal("600.00", CType(Member(viewer, "lblAmount"), Label).Text)
        Finally
            viewer.Dispose()
        End Try
    End Sub

    <Fact>
    Sub SalesViewerMonthShowsItsDays()
        SalesAndPurchases()
        Dim viewer As New RalviNex.ReportViewerSales()
        viewer.Show()
        Try
            ' Choosing March loads one row per day with a sale. The first row carries the 600
            ' credit sale of the 5th in column 1, and the second carries the 30 cash sale of the
            ' 6th in column 2.
            CType(Member(viewer, "comboBoxMonth"), ComboBox).SelectedItem = "March"
            Dim grid As DataGridView = Member(viewer, "dgvSales")
            Assert.Equal(2, grid.RowCount)
            Assert.Equal(600.0, Convert.ToDouble(grid.Rows(0).Cells(1).Value))
            Assert.Equal(30.0, Convert.ToDouble(grid.Rows(1).Cells(2).Value))
        Finally
            viewer.Dispose()
        End Try
    End Sub

    ' A party's ledger between two dates starts from the balance of its entries before the first date. Its last
    ' date, picked at any hour, takes that whole day and nothing of the day after.
    <Fact>
    Sub PartyLedgerOpensWithTheBalanceBeforeItsFirstDate()
        SalesAndPurchases()
        ' The party boxes take their values from these tables, so setting SelectedValue to 1001 or
        ' 2001 needs these rows.
        Sql("INSERT INTO VendorInfo (CID, CompanyName) VALUES (1001, 'Acme Supply')")
        Sql("INSERT INTO Customers (CustomerID, Name) VALUES (2001, 'Bilal Traders')")
        Dim viewer As New RalviNex.ReportViewerLedger()
        viewer.Show()
        Try
            CType(Member(viewer, "rbtnPurchaseLedger"), RadioButton).Checked = True
            CType(Member(viewer, "ComboBox1"), ComboBox).SelectedValue = 1001
            CType(Member(viewer, "fldStartDate"), DateTimePicker).Value = New Date(2026, 3, 2)
            CType(Member(viewer, "fldEndDate"), DateTimePicker).Value = New Date(2026, 3, 31)
            CType(Member(viewer, "btnShowLedger"), Button).PerformClick()
            ' Only the 2000 debit of 1 March lies before the 2 March start, so it becomes the
            ' opening balance; the 500 payment then brings the balance to 1500.
            Assert.Equal(2000.0, Sql("SELECT Balance FROM TempLedger WHERE Narration = 'Opening Balance'"))
            Assert.Equal(1500.0, Sql("SELECT Balance FROM TempLedger WHERE Narration = 'Paid'"))

            ' An end of 09:00 on 2 March still takes the 10:00 payment of that day.
            CType(Member(viewer, "fldEndDate"), DateTimePicker).Value = New Date(2026, 3, 2, 9, 0, 0)
            CType(Member(viewer, "btnShowLedger"), Button).PerformClick()
            Assert.Equal(1500.0, Sql("SELECT Balance FROM TempLedger WHERE Narration = 'Paid'"))    ' paid at 10:00
            CType(Member(viewer, "rbtnSaleLedger"), RadioButton).Checked = True
            CType(Member(viewer, "ComboBox1"), ComboBox).SelectedValue = 2001
            CType(Member(viewer, "fldEndDate"), DateTimePicker).Value = New Date(2026, 3, 4, 12, 0, 0)
            CType(Member(viewer, "btnShowLedger"), Button).PerformClick()
            ' The start date stays at 2 March and the end is 4 March at noon, so the 5 March
            ' invoice is left out.
            Assert.Equal(1L, Sql("SELECT COUNT(*) FROM TempSaleLedger"))     ' the opening balance; invoice 1 is of 5 March
        Finally
            viewer.Dispose()
        End Try
    End Sub

    <Fact>
    Sub PayableAndReceivableTablesTakeEachSideOfTheBalances()
        SalesAndPurchases()
        ' A customer who paid more than owed is owed money back; a vendor paid more than billed owes it.
        Sql("INSERT INTO SaleInvoice (InvoiceDate, CustomerID, CustomerName, TotalAmount, CashReceived) VALUES ('2026-03-07 10:00:00', 2002, 'Over Payer', 100, 150)")
        Sql("INSERT INTO Ledger (VendorName, VenderID, LedgerDate, Debit, Credit) VALUES ('Prepaid Co', 1002, '2026-03-07 10:00:00', 0, 80)")
        Dim rep As New RalviNex.Reports()
        rep.MakePayableAmountReport()
        rep.MakeReceivableAmountReport()
        ' Each table holds one row from each side. Payable has the vendor's 2000 − 500 = 1500 and
        ' the over-paying customer's 100 − 150 = −50. Receivable has the credit customer's 600 and
        ' the prepaid vendor's 0 − 80 = −80.
        Assert.Equal(2L, Sql("SELECT COUNT(*) FROM TempPayable"))
        Assert.Equal(1500.0, Sql("SELECT AmountRem FROM TempPayable WHERE PartyName = 'Acme Supply'"))
        Assert.Equal(-50.0, Sql("SELECT AmountRem FROM TempPayable WHERE PartyName = 'Over Payer'"))
        Assert.Equal(2L, Sql("SELECT COUNT(*) FROM TempReceiveable"))
        Assert.Equal(600.0, Sql("SELECT AmountRem FROM TempReceiveable WHERE PartyName = 'Bilal Traders'"))
        Assert.Equal(-80.0, Sql("SELECT AmountRem FROM TempReceiveable WHERE PartyName = 'Prepaid Co'"))
        ' Made again, each table is rebuilt, not added to.
        rep.MakeReceivableAmountReport()
        Assert.Equal(2L, Sql("SELECT COUNT(*) FROM TempReceiveable"))
    End Sub

    <Fact>
    Sub ProfitIsSaleMarginLessTheMonthsExpenses()
        SalesAndPurchases()
        Sql("INSERT INTO Expenses (ExpenseType, ExDate, Amount) VALUES ('Rent', '2026-03-01 09:00:00', 100)")
        Sql("INSERT INTO Expenses (ExpenseType, ExDate, Amount) VALUES ('Power', '2026-03-05 09:00:00', 40)")
        Sql("INSERT INTO Expenses (ExpenseType, ExDate, Amount) VALUES ('Rent', '2025-03-01 09:00:00', 999)")
        Dim rep As New RalviNex.Reports()
        ' March 2026 expenses are 100 + 40 = 140, and the 2025 rent is left out. The sale margin
        ' is 2 × (300 − 200) = 200, so the final profit is 200 − 140 = 60, read back as whole
        ' numbers.
        rep.MakeProfitReportYearly("2026")
        Assert.Equal(1L, Sql("SELECT COUNT(*) FROM temProfitLoss"))
        Assert.Equal("March", Sql("SELECT ProfitMonth FROM temProfitLoss"))
        Assert.Equal(200L, Sql("SELECT SalesProfit FROM temProfitLoss"))
        Assert.Equal(140L, Sql("SELECT Expenses FROM temProfitLoss"))
        Assert.Equal(60L, Sql("SELECT FinalProfit FROM temProfitLoss"))

        ' Day 05 has the whole 200 margin less the 40 spent that day: 160.
        rep.MakeProfitReportMonthly("2026", "March")
        Assert.Equal(160L, Sql("SELECT FinalProfit FROM temProfitLoss WHERE ProfitDay = '05'"))

        ' An amount with cents stops neither report.
        Sql("INSERT INTO Expenses (ExpenseType, ExDate, Amount) VALUES ('Tea', '2026-03-05 09:30:00', 2.5)")
        ' CloseMessageBoxesDuring gives Nothing when no box appeared, so Null here means no error
        ' box was shown.
        Assert.Null(CloseMessageBoxesDuring(Sub() rep.MakeProfitReportYearly("2026")))
        Assert.Null(CloseMessageBoxesDuring(Sub() rep.MakeProfitReportMonthly("2026", "March")))
        Assert.Equal(2L, Sql("SELECT COUNT(*) FROM temProfitLoss"))        ' days 01 and 05
    End Sub

    <Fact>
    Sub EachPrintOpensTheFileItJustWrote()
        SalesAndPurchases()
        Dim temp As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData), "Ixrodor IT Solution/Ixrodor Point of Sale/Temp")
        Directory.CreateDirectory(temp)
        Dim table As New DataTable()
        table.Columns.Add("PartyName")
        table.Rows.Add("Acme Supply")
        ' Emptying the shared list first makes the count below reflect only these two prints.
        RalviNex.PubVar.listReportPath.Clear()
        Dim exp As New RalviNex.ExportReport()
        exp.PrintReport(table, "test - first report", "PayableAmountReport", "Word", "MS Word Document", ".doc")
        exp.PrintReport(table, "test - second report", "PayableAmountReport", "Word", "MS Word Document", ".doc")
        ' Two prints leave one path, and it is the second file's, so each print replaces the
        ' list's entry instead of adding one. The file holds the table's row.
        Assert.Equal(1, RalviNex.PubVar.listReportPath.Count)
        Dim printed As String = RalviNex.PubVar.listReportPath(0)
        Assert.Contains("test - second report", printed)
        Assert.Contains("Acme Supply", File.ReadAllText(printed))
        ' Only the files these prints named are removed from the shared Temp folder.
        For Each f In Directory.GetFiles(temp, "test - *")
            File.Delete(f)
        Next
    End Sub

    ' The credit report takes registered customers only: March's invoice list, then March's totals by day, then
    ' the list again with its Discount column.
    <Fact>
    Sub CreditViewerShowsRegisteredCustomersMonth()
        SalesAndPurchases()
        Dim viewer As New RalviNex.ReportViewerCredit()
        viewer.Show()
        Try
            Dim grid As DataGridView = Member(viewer, "dgvSales")
            CType(Member(viewer, "comboBoxMonth"), ComboBox).SelectedItem = "March"
            ' Only the registered customer's invoice is listed: ID 1 in column 0 and the customer
            ' name in column 2. The walk-in sale to customer 0 is not listed.
            Assert.Equal(1, grid.RowCount)
            Assert.Equal(1, Convert.ToInt32(grid.Rows(0).Cells(0).Value))
            Assert.Equal("Bilal Traders", grid.Rows(0).Cells(2).Value)

            ' The daily view for March has one day, "05", with the 600 total in column 4.
            CType(Member(viewer, "rbtnSales"), RadioButton).Checked = True
            Assert.Equal(1, grid.RowCount)
            Assert.Equal("05", grid.Rows(0).Cells(0).Value)
            Assert.Equal(600.0, Convert.ToDouble(grid.Rows(0).Cells(4).Value))

            CType(Member(viewer, "rbtnInvoice"), RadioButton).Checked = True
            Assert.True(grid.Columns(5).Visible)                ' Discount again
        Finally
            viewer.Dispose()
        End Try
    End Sub

    <Fact>
    Sub ExpensesViewerTotalsTheChosenYear()
        SalesAndPurchases()
        Sql("INSERT INTO Expenses (ExpenseType, ExDate, Amount) VALUES ('Rent', '2025-01-01 09:00:00', 350)")
        Sql("INSERT INTO Expenses (ExpenseType, ExDate, Amount) VALUES ('Power', '2025-02-03 09:00:00', 75.5)")
        Sql("INSERT INTO Expenses (ExpenseType, ExDate, Amount) VALUES ('Rent', '2026-01-01 09:00:00', 400)")
        Dim viewer As New RalviNex.ReportViewerExpenses()
        viewer.Show()
        Try
            Dim year As ComboBox = Member(viewer, "comboBoxYear")
            ' FindStringExact returns −1 when the year is not listed, which would leave nothing
            ' selected. For 2025 the rows are 350 + 75.5 = 425.50, and the 2026 rent is left out.
            year.SelectedIndex = year.FindStringExact("2025")
            Assert.Equal(2, CType(Member(viewer, "dgvExpenses"), DataGridView).RowCount)
            Assert.Equal("425.50", CType(Member(viewer, "lblAmount"), Label).Text)
        Finally
            viewer.Dispose()
        End Try
    End Sub

    ' The year viewers open on this year, shown in their Year box (the newest of the list), so a month alone or a
    ' change of view keeps to it; on a new database, with no years yet, they open with the box empty.
    <Fact>
    Sub YearViewersOpenOnThisYear()
        FreshDataDirectory()
        RalviNex.PubVar.GetInvoiceSize()    ' the program's first use creates the database
        Dim viewers As Func(Of Form()) = Function() {New RalviNex.ReportViewerSales(), New RalviNex.ReportViewerCredit(), New RalviNex.ReportViewerExpenses(), New RalviNex.ReportViewerProfitLoss()}
        ' On a database with no sales or expenses, each viewer's Year box starts empty.
        Dim opened As Form() = viewers()
        Try
            For Each v In opened
                v.Show()
                Assert.Equal("", CType(Member(v, "comboBoxYear"), ComboBox).Text)
            Next
            ' Each of these strings is 2 January at 10:00, of this year and of last year, so both
            ' years have one invoice and one expense.
            Dim thisYear As String = Date.Today.ToString("yyyy-01-02 10:00:00")
            Dim lastYear As String = Date.Today.AddYears(-1).ToString("yyyy-01-02 10:00:00")
            Sql("INSERT INTO SaleInvoice (InvoiceID, InvoiceDate, CustomerID, CustomerName, TotalAmount, Balance) VALUES (1, ?, 2001, 'Bilal Traders', 600, 600), (2, ?, 2001, 'Bilal Traders', 70, 70)", thisYear, lastYear)
            Sql("INSERT INTO Expenses (ExpenseType, ExDate, Amount) VALUES ('Rent', ?, 400), ('Rent', ?, 350)", thisYear, lastYear)
            ' New viewers are made because the year list is read as a viewer opens; the first set
            ' would not see the rows just added.
            opened = viewers()
            For Each v In opened
                v.Show()
                Assert.Equal(Date.Today.Year.ToString(), CType(Member(v, "comboBoxYear"), ComboBox).Text)
            Next
            Dim sales As DataGridView = Member(opened(0), "dgvSales")
            CType(Member(opened(0), "comboBoxMonth"), ComboBox).SelectedItem = "January"
            ' Only this year's January invoice of 600 appears, not last year's 70.
            Assert.Equal(1, sales.RowCount)
            Assert.Equal(600.0, Convert.ToDouble(sales.Rows(0).Cells(1).Value))
            Dim credit As DataGridView = Member(opened(1), "dgvSales")
            Assert.Equal(1, credit.RowCount)
            Assert.Equal(1, Convert.ToInt32(credit.Rows(0).Cells(0).Value))
            ' Switching to daily totals and back to the invoice list still shows invoice 1 only,
            ' so a change of view keeps the year.
            CType(Member(opened(1), "rbtnSales"), RadioButton).Checked = True
            CType(Member(opened(1), "rbtnInvoice"), RadioButton).Checked = True
            Assert.Equal(1, Convert.ToInt32(credit.Rows(0).Cells(0).Value))
            ' The expenses total is this year's 400, not last year's 350.
            Assert.Equal("400.00", CType(Member(opened(2), "lblAmount"), Label).Text)
        Finally
            ' ToList copies the open forms first, because disposing a form changes OpenForms while
            ' it is being looped over.
            For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                f.Dispose()
            Next
        End Try
    End Sub

    ' Stock value opens from the report menu only after the report login; a wrong password keeps it shut.
    <Fact>
    Sub StockValueOpensBehindTheReportLogin()
        SalesAndPurchases()
        Sql("INSERT INTO ProductDetails (ProductID, ProductName, ProductCompany, ProductModel) VALUES (1, 'Laptop', 'Dell', 'X1')")
        Dim menu As New RalviNex.ReportMenu()
        menu.Show()
        Try
            ' The click opens the report login form, not the viewer.
            CType(Member(menu, "btnStockValue"), Button).PerformClick()
            Dim login As Form = Opened("LoginReport")
            Member(login, "txtLoginID").Text = "admin"
            Member(login, "txtPassword").Text = "wrong"
            ' The wrong password shows its message box and leaves the viewer unopened.
            Assert.Equal("Invalid Login ID or Password!", ClickAndCloseMessageBoxes(Member(login, "btnLogin")))
            Assert.Null(Opened("ReportViewerStockValue"))

            Member(login, "txtPassword").Text = "admin"
            CType(Member(login, "btnLogin"), Button).PerformClick()
            Dim viewer As Form = Opened("ReportViewerStockValue")
            ' One product row, worth the ten units on order 1 at 200: 2,000.00.
            Assert.Equal(1, CType(Member(viewer, "dgvInventory"), DataGridView).RowCount)
            Assert.Equal("2,000.00", CType(Member(viewer, "lblAmount"), Label).Text)
        Finally
            For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                f.Dispose()
            Next
        End Try
    End Sub

    <Fact>
    Sub WarrantyViewerListsClaimsByStatus()
        SalesAndPurchases()
        Sql("INSERT INTO ProductDetails (ProductID, ProductName, ProductCompany, ProductModel) VALUES (1, 'Laptop', 'Dell', 'X1')")
        Sql("INSERT INTO Warranty (ProductID, BridgeID, ClaimDate, WarrantyStatus, Quantity) VALUES (1, 1, '2026-03-10 10:00:00', 'Sent', 1)")
        Sql("INSERT INTO Warranty (ProductID, BridgeID, ClaimDate, RecievedDate, WarrantyStatus, Quantity) VALUES (1, 1, '2026-03-11 10:00:00', '2026-03-20 10:00:00', 'Received', 1)")
        Dim viewer As New RalviNex.ReportViewerWarranty()
        viewer.Show()
        Try
            Dim grid As DataGridView = Member(viewer, "dgvInventory")
            Dim status As ComboBox = Member(viewer, "comboBoxWrntyStat")
            ' With no status chosen both claims are shown. "Received" narrows the grid to the one
            ' claim with that status, and "View all" brings both back.
            Assert.Equal(2, grid.RowCount)
            status.SelectedItem = "Received"
            Assert.Equal(1, grid.RowCount)
            Assert.Equal("Received", grid.Rows(0).Cells(1).Value)
            status.SelectedItem = "View all"
            Assert.Equal(2, grid.RowCount)
        Finally
            viewer.Dispose()
        End Try
    End Sub

    ' The general ledgers: every sale invoice, then every vendor ledger entry, each under its party.
    <Fact>
    Sub LedgerViewerShowsGeneralSaleThenPurchaseLedger()
        SalesAndPurchases()
        Sql("INSERT INTO VendorInfo (CID, CompanyName) VALUES (1001, 'Acme Supply')")
        Dim viewer As New RalviNex.ReportViewerLedger()
        viewer.Show()
        Try
            Dim grid As DataGridView = Member(viewer, "dgvLedger")
            CType(Member(viewer, "rbtnSaleLedger"), RadioButton).Checked = True
            ' The general sale ledger has one row per invoice: the credit customer 2001 first,
            ' then the walk-in sale.
            Assert.Equal(2, grid.RowCount)
            Assert.Equal(2001, Convert.ToInt32(grid.Rows(0).Cells(0).Value))
            Assert.Equal("Walkin Ali", grid.Rows(1).Cells(1).Value)

            CType(Member(viewer, "rbtnPurchaseLedger"), RadioButton).Checked = True
            ' Both vendor ledger entries are listed under vendor 1001. The payment keeps its 500
            ' credit in TempLedger.
            Assert.Equal(2, grid.RowCount)
            Assert.Equal(1001, Convert.ToInt32(grid.Rows(0).Cells(0).Value))
            Assert.Equal("Acme Supply", grid.Rows(1).Cells(1).Value)
            Assert.Equal(500.0, Sql("SELECT Credit FROM TempLedger WHERE Narration = 'Paid'"))
        Finally
            viewer.Dispose()
        End Try
    End Sub

End Class
