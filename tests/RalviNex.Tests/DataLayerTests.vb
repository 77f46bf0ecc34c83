Imports System.Data.Common
Imports System.Globalization
Imports System.Reflection
Imports RalviNex.dbRalviNexDataSetTableAdapters

' The data layer: the rules the report forms read through the typed TableAdapters.
' Rows are written with the program's own statements (the form and line are named at each one)
' through the program's OleDb, named here through RalviNex.exe because System.Data has the same names.
Module DataLayerDb

    Private ReadOnly ProgramOleDb As Assembly = GetType(RalviNex.dbRalviNexDataSet).Assembly

    ' Runs one statement on its own connection, parameters by position; returns "select @@Identity".
    Function Exec(ByVal sql As String, ParamArray values() As Object) As Integer
        Dim conType As Type = ProgramOleDb.GetType("System.Data.OleDb.OleDbConnection")
        Using con As DbConnection = CType(Activator.CreateInstance(conType, "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=|DataDirectory|\dbRalviNex.accdb"), DbConnection)
            con.Open()
            Dim cmd As Object = Activator.CreateInstance(ProgramOleDb.GetType("System.Data.OleDb.OleDbCommand"), sql, con)
            For Each v In values
                cmd.Parameters.AddWithValue("?", v)
            Next
            cmd.ExecuteNonQuery()
            cmd.Parameters.Clear()
            cmd.CommandText = "select @@Identity"
            Return Convert.ToInt32(cmd.ExecuteScalar())
        End Using
    End Function

    ' The rows of a table as "a b c|a b c", the given columns only (typed tables taken as Object:
    ' their base class lives in System.Data.DataSetExtensions, which this project does not reference).
    Function Rows(ByVal typedTable As Object, ParamArray cols() As String) As String
        Dim table As DataTable = DirectCast(typedTable, DataTable)
        Return String.Join("|", table.Rows.Cast(Of DataRow)().Select(Function(r) String.Join(" ", cols.Select(Function(c) Convert.ToString(r(c), CultureInfo.InvariantCulture)))))
    End Function

    ' invoiceForm.LoadAndInsert.vb:67 (the invoice header); the balance is what the form shows.
    Function Sale(ByVal at As Date, ByVal name As String, ByVal customerID As Integer, ByVal total As Double, ByVal disAmount As Double, ByVal cash As Double) As Integer
        Return Exec("INSERT INTO SaleInvoice (InvoiceDate, CustomerName, CustomerID, City, ContactNo, Narration, TotalAmount, Discount, CashReceived, Balance)" & _
                    " VALUES ('" & at & "', ?, " & customerID & ", ?, ?, ?, " & _
                    total & ", " & disAmount & ", " & cash & ", " & (total - disAmount - cash) & ")", name, "Town", "555", "Sale")
    End Function

    ' DepositForm.vb:73 (a customer pays in).
    Sub Deposit(ByVal at As Date, ByVal name As String, ByVal customerID As Integer, ByVal amount As Double)
        Exec("INSERT INTO SaleInvoice (InvoiceDate, CustomerName, CustomerID, Narration, TotalAmount, Discount, CashReceived, Balance, IsDeposit) " & _
             " VALUES (?, ?, ?, ?, 0, 0, ?, 0-?, true)", CStr(at), name, customerID, "Deposit", amount, amount)
    End Sub

    ' addproductForm.ControlEvents.vb:69 (product), addproductForm.LoadSelectAndSave.vb:348 and :423 (a batch without warranty and its ledger debit).
    Function Purchase(ByVal name As String, ByVal company As String, ByVal at As Date, ByVal price As Double, ByVal quantity As Double, ByVal vendorID As Integer) As Integer()
        Dim prodID As Integer = Exec("insert into ProductDetails (ProductName, ProductCompany, ProductModel, OtherDetails) values(@ProductName, @ProductCompany, @ProductModel, @OtherDetails)", name, company, "M", "")
        Dim orderID As Integer = Exec("INSERT INTO Orders (ProductID, VendorID, VendorInvoiceNo, PurchaseDate, PurchasePrice, Quantity," & _
                        " Warranty, IsSerialized, OriginalQty) VALUES (" & prodID & " , " & vendorID & ", ?, '" & at & "', " & price & _
                        ", " & quantity & ", false, false, " & quantity & ")", "V")
        Exec("INSERT INTO Ledger (VendorName, VenderID, LedgerDate, Narration, Debit, Credit, OrderID) " & _
             " VALUES (?, " & vendorID & ", '" & at & "', ?, " & quantity * price & ", 0, " & orderID & ")", "Alpha", "Pur: " & prodID)
        Return {prodID, orderID}
    End Function

    ' invoiceForm.LoadAndInsert.vb:219 and :224: the batch is lowered and the invoice line written.
    Sub SellFrom(ByVal invoiceID As Integer, ByVal at As Date, ByVal batch As Integer(), ByVal have As Integer, ByVal qty As Integer)
        Exec("UPDATE Orders SET Quantity = " & have - qty & " WHERE ProductID = " & batch(0) & " AND OrderID = " & batch(1))
        Exec("insert into BridgeProductInvoice (ProductID, InvoiceID, OrderID, Quantity, SaleDate, SalePrice, UserID) values (" & batch(0) & ", " & invoiceID _
             & ", " & batch(1) & ", " & qty & ", '" & at & "', " & 20 & ", " & 1 & ")")
    End Sub

    ' A shop: Dell laptops in two batches, HP laptops, mice, one cable; three invoices and a deposit.
    ' Purchases are entered out of date order.
    Function Shop() As Integer()
        FreshDataDirectory()
        Dim dell1 = Purchase("Laptop", "Dell", #1/10/2024 9:00:00 AM#, 1000, 5, 1001)
        Dim mouse = Purchase("Mouse", "Logitech", #6/1/2023 10:00:00 AM#, 10, 50, 1001)
        Dim hp = Purchase("Laptop", "HP", #2/1/2024 11:00:00 AM#, 800, 2, 1001)
        Dim cable = Purchase("Cable", "Generic", #1/5/2024 8:00:00 AM#, 2, 1, 1001)
        Dim dell2 = Exec("INSERT INTO Orders (ProductID, VendorID, VendorInvoiceNo, PurchaseDate, PurchasePrice, Quantity," & _
                        " Warranty, IsSerialized, OriginalQty) VALUES (" & dell1(0) & " , " & 1001 & ", ?, '" & #2/2/2024# & "', " & 1100 & _
                        ", " & 3 & ", false, false, " & 3 & ")", "V")
        Dim march = Sale(#3/5/2024 10:15:00 AM#, "Joe", 0, 40, 0, 40)
        SellFrom(march, #3/5/2024 10:15:00 AM#, dell1, 5, 2)
        Dim dec = Sale(#12/31/2023 4:00:00 PM#, "Ann", 0, 100, 0, 100)
        SellFrom(dec, #12/31/2023 4:00:00 PM#, mouse, 50, 5)
        Dim april = Sale(#4/2/2024 9:30:00 AM#, "Max", 0, 20, 0, 20)
        SellFrom(april, #4/2/2024 9:30:00 AM#, cable, 1, 1)
        Deposit(#3/6/2024 9:00:00 AM#, "Bob", 2001, 500)
        Return {march, dec, april}
    End Function

End Module

' SalesAndCredit (yearly) and SalesHourly and their Credit twins: sums of invoice headers,
' deposits left out; credit means a registered customer (ID above the "- Cash Sale -" 2000).
Public Class SalesSumTests

    Private Sub Sales()
        FreshDataDirectory()
        Sale(#3/5/2024 10:15:00 AM#, "Walk In", 0, 30, 0, 30)
        Sale(#3/5/2024 2:40:00 PM#, "Bob", 2001, 1500, 50, 0)
        Sale(#3/20/2024 11:05:00 AM#, "Walk In", 0, 1415, 15, 1400)
        Sale(#4/2/2024 9:30:00 AM#, "Carol", 2002, 1200, 0, 0)
        Sale(#12/31/2023 4:00:00 PM#, "Bob", 2001, 45, 0, 0)
        Sale(#3/5/2024 10:50:00 AM#, "Walk In", 0, 15, 0, 20)
        Sale(#3/20/2024 5:10:00 PM#, "- Cash Sale -", 2000, 5, 0, 0)
        Deposit(#3/5/2024 2:10:00 PM#, "Bob", 2001, 500)
    End Sub

    <Fact>
    Sub YearlySumsByMonthInCalendarOrder()
        Sales()
        Dim t As New RalviNex.dbRalviNexDataSet.SalesAndCreditDataTable()
        Dim year As Integer = 2024
        Call New SalesAndCreditTableAdapter().FillByYear(t, year)
        Assert.Equal("March 2965 1450 65 1450|April 1200 0 0 1200", Rows(t, "Months", "Total", "AmountReceived", "DiscountGiven", "Bal"))
        Call New SalesAndCreditTableAdapter().FillCreditByYear(t, year)
        Assert.Equal("March 1500 0 50 1450|April 1200 0 0 1200", Rows(t, "Months", "Total", "AmountReceived", "DiscountGiven", "Bal"))
    End Sub

    <Fact>
    Sub HourlySumsByHourOfTheDay()
        Sales()
        Dim t As New RalviNex.dbRalviNexDataSet.SalesHourlyDataTable()
        Call New SalesHourlyTableAdapter().Fill(t, "2024", "March", "05")
        Assert.Equal("10 45 50 0 -5|14 1500 0 50 1450", Rows(t, "Hour", "Total", "AmountReceived", "DiscountGiven", "Balance"))
        Dim c As New RalviNex.dbRalviNexDataSet.CreditHourlyDataTable()
        Call New CreditHourlyTableAdapter().Fill(c, "2024", "March", "05")
        Assert.Equal("14 1500 0 50 1450", Rows(c, "Hour", "Total", "AmountReceived", "Discount", "Bal"))
    End Sub

End Class

' The "- Cash Sale -" and "- Cash Purchase -" rows of a fresh database: in the full lists the sale and
' purchase forms pick from, not in the lists of registered parties.
Public Class PseudoRowTests

    <Fact>
    Sub CashRowsOnlyInTheFullLists()
        FreshDataDirectory()
        Exec("INSERT INTO Customers (CustomerID, Name, Contact, FaxNo, Website, City, AccountNo) VALUES (@CustomerID, @Name, @Telephone, " & _
             "@Fax, @Website, @City, @AccountNo)", 2001, "Zubair", "", "", "", "", "")    ' venderForm.vb:500
        Exec("INSERT INTO Customers (CustomerID, Name, Contact, FaxNo, Website, City, AccountNo) VALUES (@CustomerID, @Name, @Telephone, " & _
             "@Fax, @Website, @City, @AccountNo)", 2002, "Ahmed", "", "", "", "", "")
        Exec("INSERT INTO VendorInfo (CID, CompanyName, fldAccountNo, fldOwnerName, fldOwnerMobile, fldCity, fldTel, fldFax, " & _
             "fldWeb) VALUES (@CID, @CompanyName, @AccountNo, @Owner, @OwnerMobile, @City, @Telephone, @Fax, @Website)", 1001, "Zeta", "", "", "", "", "", "", "")    ' venderForm.vb:89
        Dim ds As New RalviNex.dbRalviNexDataSet()
        Dim customers As New CustomersTableAdapter()
        customers.Fill(ds.Customers)
        Assert.Equal("2000 - Cash Sale -|2001 Zubair|2002 Ahmed", Rows(ds.Customers, "CustomerID", "Name"))
        customers.FillBy(ds.Customers)
        Assert.Equal("2002 Ahmed|2001 Zubair", Rows(ds.Customers, "CustomerID", "Name"))
        Dim vendors As New VendorInfoTableAdapter()
        vendors.Fill(ds.VendorInfo)
        Assert.Equal("1000 - Cash Purchase -|1001 Zeta", Rows(ds.VendorInfo, "CID", "CompanyName"))
        vendors.FillBy(ds.VendorInfo)
        Assert.Equal("1001 Zeta", Rows(ds.VendorInfo, "CID", "CompanyName"))
    End Sub

End Class

' Inventory (items in stock per product) and StockbyProduct (batches in stock, the stock value report).
Public Class StockQuantityTests

    <Fact>
    Sub StockIsWhatPurchasesLeftAfterSales()
        Shop()
        Dim ds As New RalviNex.dbRalviNexDataSet()
        Call New InventoryTableAdapter().Fill(ds.Inventory)
        Assert.Equal("Laptop Dell 6|Laptop HP 2|Mouse Logitech 45", Rows(ds.Inventory, "ProductName", "ProductCompany", "Quantity"))
        Call New StockbyProductTableAdapter().Fill(ds.StockbyProduct)
        Assert.Equal("Dell 10/01/2024 3 1000|Dell 02/02/2024 3 1100|HP 01/02/2024 2 800|Logitech 01/06/2023 45 10",
                     Rows(ds.StockbyProduct, "ProductCompany", "PurchaseDate", "Quantity", "PurchasePrice"))
    End Sub

End Class
