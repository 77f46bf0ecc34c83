Imports System.Reflection

' Stock jobs: products and purchase orders (addproductForm) and barcode labels (BarCodePrintSearch), through the
' forms' own handlers on a fresh database.
Public Class StockTests

    ' A form's designer field (Friend WithEvents property) by name.
    Private Shared Function Ctl(ByVal form As Form, ByVal name As String) As Object
        ' Visual Basic exposes each WithEvents control field as a property, which is why
        ' GetProperty finds it; the result is Object and callers convert it by assignment or
        ' CType, and a wrong name makes GetProperty return Nothing so GetValue throws.
        Return form.GetType().GetProperty(name, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public).GetValue(form)
    End Function

    ' Closes every message box the program shows while it runs (they are modal and would block the test).
    Private Shared Function DismissMessageBoxes() As Timer
        ' Any form whose type name contains MessageBox is closed every 200 ms; the timer ticks on
        ' the UI thread inside the modal loop, so the click that raised the box returns, and
        ' callers must Stop it.
        Dim t As New Timer With {.Interval = 200}
        AddHandler t.Tick, Sub()
                               For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                   If f.GetType().Name.Contains("MessageBox") Then f.Close()
                               Next
                           End Sub
        t.Start()
        Return t
    End Function

    ' The forms leave some connections open (readers not closed): let them go before reading the file.
    Private Shared Sub ReleaseConnections()
        ' Collect only queues the finalizers of unreachable connections; WaitForPendingFinalizers
        ' lets them run, so the database file is released before the test queries it.
        GC.Collect()
        GC.WaitForPendingFinalizers()
    End Sub

    ' Runs one of the form's private handlers or helpers.
    Private Shared Sub Run(ByVal form As Form, ByVal name As String, ParamArray args() As Object)
        ' The handlers are private, hence NonPublic, and an exception thrown inside one reaches
        ' the test wrapped in a TargetInvocationException.
        form.GetType().GetMethod(name, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(form, args)
    End Sub

    ' Clicks a row of one of the form's grids as a user would: the row becomes current, then its CellClick handler runs.
    Private Shared Sub ClickRow(ByVal form As Form, ByVal grid As String, ByVal row As Integer)
        Dim gv As DataGridView = Ctl(form, grid)
        ' The row is made current first so that a handler reading CurrentRow sees it; the event
        ' arguments then name column 0 of that row.
        gv.CurrentCell = gv.Rows(row).Cells(0)
        Run(form, grid & "_CellClick", gv, New DataGridViewCellEventArgs(0, row))
    End Sub

    ' Picks an item of a combo by its text; its SelectedIndexChanged handler runs for it.
    Private Shared Sub Pick(ByVal form As Form, ByVal combo As String, ByVal text As String)
        Dim c As ComboBox = Ctl(form, combo)
        ' FindStringExact gives -1 when no item has that text, which clears the selection; the
        ' handler is then invoked directly with the combo as sender.
        c.SelectedIndex = c.FindStringExact(text)
        Run(form, combo & "_SelectedIndexChanged", c, EventArgs.Empty)
    End Sub

    ' Laptop (1, serials SN1 and SN2, bought 2025-03-01 at 500) of which SN1 was sold on invoice 1 to John at 700,
    ' as the invoice form writes a sale.
    Private Shared Sub SoldLaptop()
        FreshDataDirectory()
        ' Reading the company name makes the program create its tables, so the inserts below have
        ' somewhere to go.
        Call New RalviNex.MyFunctions().GetCompanyName()     ' the program creates its database
        Sql("INSERT INTO ProductDetails (ProductName, ProductCompany, ProductModel, OtherDetails) VALUES ('Laptop', 'Dell', 'XPS13', '16GB')")
        ' OriginalQty 2 with Quantity 1 is the state after one of the two units was sold.
        Sql("INSERT INTO Orders (ProductID, VendorID, VendorInvoiceNo, PurchaseDate, PurchasePrice, Quantity, Warranty, WarrantyType, IsSerialized, OriginalQty) " &
            "VALUES (1, 0, 'V1', '2025-03-01 10:00:00', 500, 1, 1, '1 year Int.', 1, 2)")
        ' SN1 is marked sold on invoice 1 with Status 1; SN2 is still in stock with Status 0 and
        ' invoice 0.
        Sql("INSERT INTO ProductIdentity (ProductID, OrderID, SerialNo, InvoiceNo, Status) VALUES (1, 1, 'SN1', 1, 1), (1, 1, 'SN2', 0, 0)")
        Sql("INSERT INTO SaleInvoice (InvoiceDate, CustomerName, Narration, TotalAmount, CashReceived) VALUES ('2025-03-10 10:00:00', 'John', 'Sale', 700, 700)")
        ' The bridge row ties the product and order 1 to invoice 1 for one unit at 700; later
        ' tests find it as BridgeID 1.
        Sql("INSERT INTO BridgeProductInvoice (ProductID, InvoiceID, OrderID, Quantity, SaleDate, SalePrice) VALUES (1, 1, 1, 1, '2025-03-10 10:00:00', 700)")
    End Sub

    Private Shared Function OpenProductForm() As Form
        Dim form As New RalviNex.addproductForm()
        ' Show and DoEvents let Load fill the grids and pickers before the test touches them.
        form.Show()
        Application.DoEvents()
        Return form
    End Function

    Private Shared Sub EnterProduct(ByVal form As Form, ByVal name As String, ByVal qty As String, ByVal serials As String)
        CType(Ctl(form, "fldProductName"), ComboBox).Text = name
        CType(Ctl(form, "fldProductCompany"), ComboBox).Text = "Dell"
        CType(Ctl(form, "fldProductModel"), ComboBox).Text = "XPS13"
        CType(Ctl(form, "fldOtherDetails"), TextBox).Text = "16GB"
        ' With no serials rbtnSerial2, the non-serialized choice, is checked; with serials
        ' rbtnSerial is checked and the serials go into fldSerialNo separated by spaces.
        CType(Ctl(form, If(serials Is Nothing, "rbtnSerial2", "rbtnSerial")), RadioButton).Checked = True
        CType(Ctl(form, "fldQuantity"), TextBox).Text = qty
        CType(Ctl(form, "fldSerialNo"), TextBox).Text = If(serials, "")
        ' Every order entered here costs 250 per unit.
        CType(Ctl(form, "fldPurchasePrice"), TextBox).Text = "250"
        ' The warranty boxes are left as the form shows them.
    End Sub

    <Fact>
    Sub AddSerializedProductWithItsFirstOrder()
        FreshDataDirectory()
        Dim form As Form = OpenProductForm()
        ' The timer is started before the click so that a box shown by the save cannot block it.
        Dim t As Timer = DismissMessageBoxes()
        EnterProduct(form, "Laptop", "2", "SN1 SN2")
        CType(Ctl(form, "addRecord"), Button).PerformClick()
        t.Stop()
        ' The form is disposed and its connections are released before the database is read.
        form.Dispose()
        ReleaseConnections()

        Assert.Equal("Laptop", Sql("SELECT ProductName FROM ProductDetails"))
        Assert.Equal(2L, Sql("SELECT Quantity FROM Orders WHERE ProductID = 1"))
        Assert.True(CBool(Sql("SELECT IsSerialized FROM Orders WHERE ProductID = 1")))
        ' group_concat over an ordered subquery gives SN1,SN2 whatever the insert order was.
        Assert.Equal("SN1,SN2", Sql("SELECT group_concat(SerialNo) FROM (SELECT SerialNo FROM ProductIdentity WHERE OrderID = 1 ORDER BY SerialNo)"))
        ' The ledger debit is quantity times price: 2 × 250 = 500.
        Assert.Equal(500.0, Convert.ToDouble(Sql("SELECT Debit FROM Ledger WHERE OrderID = 1")))
    End Sub

    <Fact>
    Sub MissingNameOrWrongSerialCountSavesNothing()
        FreshDataDirectory()
        Dim form As Form = OpenProductForm()
        Dim t As Timer = DismissMessageBoxes()
        EnterProduct(form, "", "2", Nothing)
        CType(Ctl(form, "addRecord"), Button).PerformClick()
        ' An empty name leaves the validation label showing.
        Assert.True(CType(Ctl(form, "lblValidation"), Label).Visible)

        ' Two serials for a quantity of 3 do not match, so this save is refused too and neither
        ' table gets a row.
        EnterProduct(form, "Laptop", "3", "SN1 SN2")
        CType(Ctl(form, "addRecord"), Button).PerformClick()
        t.Stop()
        form.Dispose()
        ReleaseConnections()
        Assert.Equal(0L, Sql("SELECT COUNT(*) FROM ProductDetails"))
        Assert.Equal(0L, Sql("SELECT COUNT(*) FROM Orders"))
    End Sub

    <Fact>
    Sub BarcodeLabelsForANonSerializedOrder()
        FreshDataDirectory()
        Dim form As Form = OpenProductForm()
        Dim t As Timer = DismissMessageBoxes()
        ' Four non-serialized units become product 1; the message-box timer keeps running across
        ' both forms.
        EnterProduct(form, "Cable", "4", Nothing)
        CType(Ctl(form, "addRecord"), Button).PerformClick()
        form.Dispose()

        Dim labels As New RalviNex.BarCodePrintSearch()
        labels.Show()
        Application.DoEvents()
        ' Three labels are asked for, so the Barcode table gets three rows for product 1 with
        ' SerialNum 1, each naming an image file in imgs.
        CType(Ctl(labels, "txtQuantity"), TextBox).Text = "3"
        CType(Ctl(labels, "btnGenBarCode"), Button).PerformClick()
        t.Stop()
        ReleaseConnections()

        Assert.Equal(3L, Sql("SELECT COUNT(*) FROM Barcode WHERE PID = 1 AND SerialNum = '1'"))
        Dim file As String = CStr(Sql("SELECT imgs FROM Barcode LIMIT 1"))
        ' The image path is also kept in PubVar.listBarcodePath; closing the label form deletes
        ' the file and leaves a BarCodeRV form open, which is disposed at the end.
        Assert.Contains(file, RalviNex.PubVar.listBarcodePath)
        CType(Ctl(labels, "btnClose"), Button).PerformClick()
        Assert.False(IO.File.Exists(file))
        Dim viewer As Form = Application.OpenForms.Cast(Of Form)().Single(Function(f) TypeOf f Is RalviNex.BarCodeRV)
        viewer.Dispose()
    End Sub

    <Fact>
    Sub EditAProductAndItsOrder()
        FreshDataDirectory()
        Dim form As Form = OpenProductForm()
        Dim t As Timer = DismissMessageBoxes()
        EnterProduct(form, "Laptop", "2", "SN1 SN2")
        CType(Ctl(form, "addRecord"), Button).PerformClick()
        Dim names As ComboBox = Ctl(form, "fldProductName")
        ' After the first save the product picker lists the new name.
        Assert.Equal("Laptop", names.GetItemText(names.Items(0)))      ' the product picker lists the names
        ' Clicking the product row and then its order row puts the form into edit mode, which the
        ' button shows by reading Update.
        ClickRow(form, "dgvProducts", 0)
        ClickRow(form, "dgvProdDetails", 0)
        Assert.Equal("Update", CType(Ctl(form, "addRecord"), Button).Text)
        CType(Ctl(form, "fldOtherDetails"), TextBox).Text = "32GB"
        CType(Ctl(form, "fldPurchasePrice"), TextBox).Text = "520"
        ' SN2 is swapped for SN3 while SN1 is kept.
        CType(Ctl(form, "fldSerialNo"), TextBox).Text = "SN1 SN3"
        CType(Ctl(form, "addRecord"), Button).PerformClick()
        t.Stop()
        form.Dispose()
        ReleaseConnections()

        Assert.Equal("32GB", Sql("SELECT OtherDetails FROM ProductDetails WHERE ProductID = 1"))
        Assert.Equal(520.0, Convert.ToDouble(Sql("SELECT PurchasePrice FROM Orders WHERE OrderID = 1")))
        Assert.Equal("SN1,SN3", Sql("SELECT group_concat(SerialNo) FROM (SELECT SerialNo FROM ProductIdentity WHERE OrderID = 1 ORDER BY SerialNo)"))
        ' The ledger debit follows the new price: 2 × 520 = 1040.
        Assert.Equal(1040.0, Convert.ToDouble(Sql("SELECT Debit FROM Ledger WHERE OrderID = 1")))
    End Sub

    ' The returned serial goes back into stock under the returned product, in a new order; the customer is paid back
    ' in the ledger (a debit and a credit of the return amount).
    <Fact>
    Sub SaleReturnPutsTheItemBackInStock()
        SoldLaptop()
        Dim form As Form = OpenProductForm()
        Dim t As Timer = DismissMessageBoxes()
        ' Index 1 of the mode picker is the sale-return mode that this test drives.
        CType(Ctl(form, "comboBoxProdMode"), ComboBox).SelectedIndex = 1
        Dim invoice As TextBox = Ctl(form, "fldInvoiceNum")
        invoice.Text = "1"
        ' Enter (character 13) in the invoice box loads the items of invoice 1; picking product 1
        ' then fills in its sold serial SN1.
        Run(form, "fldInvoiceNum_KeyPress", invoice, New KeyPressEventArgs(ChrW(13)))
        Pick(form, "comboBoxProdID", "1")
        Assert.Equal("SN1", CType(Ctl(form, "fldSerialNo"), TextBox).Text.Trim())
        ' The price box carries the amount paid back, here 650 against the sale's 700.
        CType(Ctl(form, "fldPurchasePrice"), TextBox).Text = "650"
        CType(Ctl(form, "addRecord"), Button).PerformClick()
        t.Stop()
        form.Dispose()
        ReleaseConnections()

        Assert.Equal(650.0, Convert.ToDouble(Sql("SELECT AmountReturned FROM SaleReturn WHERE ProductID = 1 AND InvoiceID = 1")))
        ' The return adds a second order of one unit, so the orders of product 1 total 2 again;
        ' SN1 is back in stock with Status 0, and order 2 has a debit and a credit of 650 each.
        Assert.Equal(2L, Sql("SELECT SUM(Quantity) FROM Orders WHERE ProductID = 1"))
        Assert.Equal(1L, Sql("SELECT ProductID FROM ProductIdentity WHERE SerialNo = 'SN1' AND Status = 0"))
        Assert.Equal(650.0, Convert.ToDouble(Sql("SELECT SUM(Debit) FROM Ledger WHERE OrderID = 2")))
        Assert.Equal(650.0, Convert.ToDouble(Sql("SELECT SUM(Credit) FROM Ledger WHERE OrderID = 2")))
    End Sub

    <Fact>
    Sub LookUpSoldItemsAndBrowseSaleAndPurchaseReturns()
        SoldLaptop()
        ' A sale return of SN1 and a purchase return of SN2 are written directly, and the extra
        ' invoice in a later year makes that year the newest one in the lists.
        Sql("INSERT INTO SaleReturn (ProductID, InvoiceID, ReturnDate, AmountReturned, Quantity, SerialNo) VALUES (1, 1, '2025-03-11 10:00:00', 650, 1, 'SN1')")
        Sql("INSERT INTO PurchaseReturn (ProductID, OrderID, AmountReturned, ReturnDate, Quantity, SerialNo) VALUES (1, 1, 480, '2025-03-12 10:00:00', 1, 'SN2')")
        Sql("INSERT INTO SaleInvoice (InvoiceDate, CustomerName, TotalAmount, CashReceived) VALUES ('2026-01-05 10:00:00', 'Jim', 90, 90)")
        Dim form As Form = OpenProductForm()
        Dim t As Timer = DismissMessageBoxes()
        Dim tabs As TabControl = Ctl(form, "TabControl1")

        tabs.SelectedIndex = 1
        ' Each Year box opens on the newest year of its list.
        Dim years As String = String.Join("|", {"comboBoxYearSold", "comboBoxRetYear", "comboBoxPrRetYear", "comboBoxWrntyYear"}.Select(Function(n) CType(Ctl(form, n), ComboBox).Text))
        ' Year, then month, then invoice number narrow the sold-items grid down to the one sale.
        Pick(form, "comboBoxYearSold", "2025")
        Pick(form, "comboBoxMonthSold", "March")
        Pick(form, "comboBoxInvNumSold", "1")
        Assert.Equal(1, CType(Ctl(form, "dgvSoldProd"), DataGridView).RowCount)
        ClickRow(form, "dgvSoldProd", 0)
        Assert.Equal("Laptop", CType(Ctl(form, "txtProdName"), TextBox).Text)
        Assert.Equal("John", CType(Ctl(form, "txtInvCust"), TextBox).Text)
        Assert.Equal("SN1", CType(Ctl(form, "fldProdSerial"), ComboBox).Text)

        tabs.SelectedIndex = 2
        Pick(form, "comboBoxRetYear", "2025")
        Pick(form, "comboBoxRetMonth", "March")
        Pick(form, "comboBoxInvNumRet", "1")
        ClickRow(form, "dgvSaleReturnProd", 0)
        ' Amounts come back formatted with two decimals.
        Assert.Equal("650.00", CType(Ctl(form, "txtRetAmount"), TextBox).Text)
        Assert.Equal("SN1", CType(Ctl(form, "txtRetSerial"), TextBox).Text)

        tabs.SelectedIndex = 3
        Pick(form, "comboBoxPrRetYear", "2025")
        Pick(form, "comboBoxPrRetMonth", "March")
        ClickRow(form, "dgvPurchaseRetProd", 0)
        Assert.Equal("480.00", CType(Ctl(form, "fldPrRetRetAmount"), TextBox).Text)
        Assert.Equal("SN2", CType(Ctl(form, "fldPrRetSerial"), TextBox).Text)
        t.Stop()
        form.Dispose()
        ' All four Year boxes had opened on the newest year found in the data.
        Assert.Equal("2026|2026|2026|2026", years)
    End Sub

    ' The item is clicked in the grid before each press of the warranty button, which moves the claim one step: Sent,
    ' Received, Delivered; a delivered claim stays so. With no item chosen nothing is claimed.
    <Fact>
    Sub WarrantyClaimIsSentReceivedAndDelivered()
        SoldLaptop()
        Dim form As Form = OpenProductForm()
        Dim t As Timer = DismissMessageBoxes()
        ' Tab 4 is the warranty tab; a press of the button before any item is clicked stores no
        ' claim.
        CType(Ctl(form, "TabControl1"), TabControl).SelectedIndex = 4
        Dim update As Button = Ctl(form, "btnUpdateWarranty")
        update.PerformClick()
        ReleaseConnections()
        Assert.Equal(0L, Sql("SELECT COUNT(*) FROM Warranty"))

        ' shown(i) is the status radio the form shows after the item is clicked and stored(i) is
        ' what the press then saves: at i = 0 it shows Not Sent and stores Sent, and from i = 2 on
        ' it stays Delivered.
        Dim shown() As String = {"rbtnStatNotSent", "rbtnStatSent", "rbtnStatRecvd", "rbtnStatDelvrd"}
        Dim stored() As String = {"Sent", "Received", "Delivered", "Delivered"}
        For i = 0 To 3
            ClickRow(form, "dgvWrntyProd", 0)
            Assert.True(CType(Ctl(form, shown(i)), RadioButton).Checked)
            update.PerformClick()
            ReleaseConnections()
            Assert.Equal(stored(i), Sql("SELECT WarrantyStatus FROM Warranty WHERE BridgeID = 1 AND SerialNo = 'SN1'"))
        Next
        t.Stop()
        ' The claim date box holds today's date.
        Assert.Equal(Date.Today, CType(Ctl(form, "fldWrClaimDate"), DateTimePicker).Value.Date)
        form.Dispose()
        ReleaseConnections()
        ' Four presses keep a single Warranty row, and the sold line in BridgeProductInvoice is
        ' marked as claimed.
        Assert.Equal(1L, Sql("SELECT COUNT(*) FROM Warranty"))
        Assert.True(CBool(Sql("SELECT WarrantyClaimed FROM BridgeProductInvoice WHERE BridgeID = 1")))
    End Sub

    <Fact>
    Sub SearchShowsTheFoundProduct()
        SoldLaptop()
        ' A second product, with an order of 4 non-serialized units, gives the search a row it
        ' must not pick.
        Sql("INSERT INTO ProductDetails (ProductName, ProductCompany, ProductModel, OtherDetails) VALUES ('Cable', 'HP', 'C1', 'USB')")
        Sql("INSERT INTO Orders (ProductID, VendorID, PurchaseDate, PurchasePrice, Quantity, Warranty, IsSerialized, OriginalQty) VALUES (2, 0, '2025-03-01 10:00:00', 5, 4, 0, 0, 4)")
        Dim form As Form = OpenProductForm()
        Dim t As Timer = DismissMessageBoxes()
        Dim search As TextBox = Ctl(form, "fldProdSearch")
        ' Lowercase text still finds the product, and the form shows its ID, its name and its only
        ' in-stock serial, SN2, since SN1 was sold.
        search.Text = "laptop"
        CType(Ctl(form, "btnSearchProd"), Button).PerformClick()
        Assert.Equal("1", CType(Ctl(form, "fldProductID"), Label).Text)
        Assert.Equal("Laptop", CType(Ctl(form, "fldProductName"), ComboBox).Text)
        Assert.Equal("SN2", CType(Ctl(form, "fldSerialNo"), TextBox).Text.Trim())

        ' A search with no match leaves the shown product as it was.
        search.Text = "Tablet"
        CType(Ctl(form, "btnSearchProd"), Button).PerformClick()
        Assert.Equal("Laptop", CType(Ctl(form, "fldProductName"), ComboBox).Text)
        t.Stop()
        form.Dispose()
    End Sub

End Class
