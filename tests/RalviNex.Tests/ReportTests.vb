Imports System.Reflection

' The report jobs: the accounts viewer as the report menu opens it, the sales viewer's month, a party's ledger
' between two dates; then the rules the viewers rest on (Reports' temp tables, profit sums) and the print file
' that each viewer opens.
Public Class ReportTests

    Private Shared Function Member(ByVal target As Object, ByVal name As String) As Object
        Return target.GetType().GetProperty(name, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public).GetValue(target, Nothing)
    End Function

    ' A credit sale of 600 to a registered customer, a cash sale paid in full, and a purchase of 2000
    ' on account from a vendor who was later paid 500.
    Private Shared Sub SalesAndPurchases()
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
            Dim grid As DataGridView = Member(viewer, "dgvAccRpt")
            Assert.Equal(1, grid.RowCount)
            Assert.Equal("Acme Supply", grid.Rows(0).Cells(1).Value)
            Assert.Equal("1,500.00", CType(Member(viewer, "lblAmount"), Label).Text)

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
            CType(Member(viewer, "comboBoxMonth"), ComboBox).SelectedItem = "March"
            Dim grid As DataGridView = Member(viewer, "dgvSales")
            Assert.Equal(2, grid.RowCount)
            Assert.Equal(600.0, Convert.ToDouble(grid.Rows(0).Cells(1).Value))
            Assert.Equal(30.0, Convert.ToDouble(grid.Rows(1).Cells(2).Value))
        Finally
            viewer.Dispose()
        End Try
    End Sub

    ' A party's ledger between two dates starts from the balance of its entries before the first date.
    <Fact>
    Sub PartyLedgerOpensWithTheBalanceBeforeItsFirstDate()
        SalesAndPurchases()
        Sql("INSERT INTO VendorInfo (CID, CompanyName) VALUES (1001, 'Acme Supply')")
        Dim viewer As New RalviNex.ReportViewerLedger()
        viewer.Show()
        Try
            CType(Member(viewer, "rbtnPurchaseLedger"), RadioButton).Checked = True
            CType(Member(viewer, "ComboBox1"), ComboBox).SelectedValue = 1001
            CType(Member(viewer, "fldStartDate"), DateTimePicker).Value = New Date(2026, 3, 2)
            CType(Member(viewer, "fldEndDate"), DateTimePicker).Value = New Date(2026, 3, 31)
            CType(Member(viewer, "btnShowLedger"), Button).PerformClick()
            Assert.Equal(2000.0, Sql("SELECT Balance FROM TempLedger WHERE Narration = 'Opening Balance'"))
            Assert.Equal(1500.0, Sql("SELECT Balance FROM TempLedger WHERE Narration = 'Paid'"))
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
        rep.MakeProfitReportYearly("2026")
        Assert.Equal(1L, Sql("SELECT COUNT(*) FROM temProfitLoss"))
        Assert.Equal("March", Sql("SELECT ProfitMonth FROM temProfitLoss"))
        Assert.Equal(200L, Sql("SELECT SalesProfit FROM temProfitLoss"))
        Assert.Equal(140L, Sql("SELECT Expenses FROM temProfitLoss"))
        Assert.Equal(60L, Sql("SELECT FinalProfit FROM temProfitLoss"))

        rep.MakeProfitReportMonthly("2026", "March")
        Assert.Equal(160L, Sql("SELECT FinalProfit FROM temProfitLoss WHERE ProfitDay = '05'"))
    End Sub

    <Fact>
    Sub EachPrintOpensTheFileItJustWrote()
        SalesAndPurchases()
        Dim temp As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData), "Ixrodor IT Solution/Ixrodor Point of Sale/Temp")
        Directory.CreateDirectory(temp)
        Dim table As New DataTable()
        table.Columns.Add("PartyName")
        table.Rows.Add("Acme Supply")
        RalviNex.PubVar.listReportPath.Clear()
        Dim exp As New RalviNex.ExportReport()
        exp.PrintReport(table, "test - first report", "PayableAmountReport", "Word", "MS Word Document", ".doc")
        exp.PrintReport(table, "test - second report", "PayableAmountReport", "Word", "MS Word Document", ".doc")
        Assert.Equal(1, RalviNex.PubVar.listReportPath.Count)
        Dim printed As String = RalviNex.PubVar.listReportPath(0)
        Assert.Contains("test - second report", printed)
        Assert.Contains("Acme Supply", File.ReadAllText(printed))
        For Each f In Directory.GetFiles(temp, "test - *")
            File.Delete(f)
        Next
    End Sub

End Class
