Imports System.Reflection

' The sale invoice (invoiceForm), its edit form and the invoice preview, on products and purchase orders
' written as addproductForm.InsertOrders writes them.
Public Class SalesTests
    Implements IDisposable

    ' Mouse (2): orders of 3 and 5, no serials. Keyboard (3): one order of 4. Laptop (1): serials SN1, SN2.
    Private Shared Sub Stock()
        FreshDataDirectory()
        ' Call lets a method run on a New expression as a statement, which Visual Basic does not
        ' allow to begin with New.
        Call New RalviNex.MyFunctions().GetCompanyName()     ' the program creates its database
        ' Products get IDs 1, 2 and 3 in this order: Laptop, Mouse, Keyboard.
        For Each p In {"'111','Laptop','Dell','Inspiron','8GB'", "'222','Mouse','Logitech','M100','USB'", "'333','Keyboard','HP','K1','USB'"}
            Sql("INSERT INTO ProductDetails (ProdBarcode, ProductName, ProductCompany, ProductModel, OtherDetails) VALUES (" & p & ")")
        Next
        ' Each string is ProductID, price, quantity and serialized flag, giving orders 1 to 4: 2
        ' Laptops at 500 (serialized), 3 Mice at 5, 5 Mice at 6, and 4 Keyboards at 9. OriginalQty
        ' starts equal to Quantity.
        For Each o In {"1, 500, 2, 1", "2, 5, 3, 0", "2, 6, 5, 0", "3, 9, 4, 0"}
            Dim v = o.Split(","c)
            Sql("INSERT INTO Orders (ProductID, VendorID, VendorInvoiceNo, PurchaseDate, PurchasePrice, Quantity, Warranty, IsSerialized, OriginalQty) " &
                "VALUES (" & v(0) & ", 0, 'V', '2025-01-10 10:00:00', " & v(1) & ", " & v(2) & ", 0, " & v(3) & ", " & v(2) & ")")
        Next
        Sql("INSERT INTO ProductIdentity (ProductID, OrderID, SerialNo) VALUES (1, 1, 'SN1'), (1, 1, 'SN2')")
    End Sub

    ''' <summary>
    ''' Calls a private instance method by name, here event handlers, with args passed as sender and
    ''' event data.
    ''' </summary>
    Private Shared Sub Run(ByVal target As Object, ByVal name As String, ParamArray args() As Object)
        target.GetType().GetMethod(name, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(target, args)
    End Sub

    Private Shared Function Field(ByVal target As Object, ByVal name As String) As Object
        ' Reads the private field behind a WithEvents control, which Visual Basic names with a
        ' leading underscore.
        Return target.GetType().GetField("_" & name, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(target)
    End Function

    ' What the price cell's validation (DataGridView1_CellValueChanged) sets when a price is typed.
    Private Shared Sub PricesTyped(ByVal f As RalviNex.invoiceForm)
        f.GetType().GetField("grid1Valid", BindingFlags.NonPublic Or BindingFlags.Instance).SetValue(f, True)
    End Sub

    ' Types a code into the item entry box and presses Enter.
    Private Shared Sub Scan(ByVal f As RalviNex.invoiceForm, ByVal code As String)
        ' ChrW(13) is the Enter key, and the key handler is called directly with the box as its
        ' sender.
        Dim box As TextBox = Field(f, "dataEntry")
        box.Text = code
        Run(f, "dataEntry_KeyPress", box, New KeyPressEventArgs(ChrW(13)))
    End Sub

    Private Shared Function OpenInvoiceForm() As RalviNex.invoiceForm
        Dim f As New RalviNex.invoiceForm()
        f.Show()
        ' Lets messages queued while the form was shown run before the test drives it.
        Application.DoEvents()
        Return f
    End Function

    ' Closes each message box shortly after it opens (answering Yes where it asks) and counts it.
    Private Shared dismisser As Timer

    ' Stops the closing after each test, so that it does not take another test's message boxes
    Public Sub Dispose() Implements IDisposable.Dispose
        ' xUnit disposes the test class after each test, so the shared timer stops before the next
        ' test starts.
        If dismisser IsNot Nothing Then dismisser.Dispose()
        dismisser = Nothing
    End Sub

    Private Shared Function DismissMessages() As List(Of String)
        Dim seen As New List(Of String)
        ' A second call in the same test replaces the earlier timer, so only one timer closes
        ' boxes at a time.
        If dismisser IsNot Nothing Then dismisser.Dispose()
        Dim t As New Timer With {.Interval = 200}
        dismisser = t
        AddHandler t.Tick, Sub()
                               ' The timer ticks on the UI thread, including during a message
                               ' box's own loop, so it can close the box that a click is waiting
                               ' on.
                               For Each w As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                   If w.Modal Then
                                       ' Modal forms without the message-text field add Nothing to
                                       ' the list. The "&" is removed from button captions because
                                       ' it marks a keyboard shortcut.
                                       seen.Add(CStr(w.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)?.GetValue(w)))
                                       Dim yes = w.Controls.OfType(Of Button)().FirstOrDefault(Function(b) b.Text.Replace("&", "") = "Yes")
                                       If yes IsNot Nothing Then yes.PerformClick() Else w.Close()
                                   End If
                               Next
                           End Sub
        t.Start()
        Return seen
    End Function

    <Fact>
    Sub WalkInSaleTakesStockAcrossOrdersAndKeepsTheBalance()
        Stock()
        Dim messages = DismissMessages()
        Dim f = OpenInvoiceForm()
        CType(Field(f, "fldCustomerName"), ComboBox).Text = "Walk In"
        ' Four Mouse scans by barcode and one Keyboard scan by product ID. Mice priced 10 and the
        ' Keyboard 20 give 4 × 10 + 20 = 60.
        For i = 1 To 4
            Scan(f, "222")              ' barcode
        Next
        Scan(f, "3")                     ' product ID, added last
        For Each r As DataGridViewRow In f.DataGridView1.Rows
            r.Cells(7).Value = If(CInt(r.Cells(1).Value) = 2, "10", "20")
        Next
        PricesTyped(f)
        CType(Field(f, "btnUpdatePrice"), Button).PerformClick()
        Assert.Equal("60.00", CType(Field(f, "fldTotalAmount"), TextBox).Text)
        ' 60 less a discount of 5 and 50 received leaves 5; with the discount cleared, 60 − 50 =
        ' 10.
        CType(Field(f, "fldDisAmount"), TextBox).Text = "5"
        CType(Field(f, "fldCashReceived"), TextBox).Text = "50"
        Assert.Equal("5.00", CType(Field(f, "fldBalance"), TextBox).Text)
        CType(Field(f, "fldDisAmount"), TextBox).Text = ""          ' discount taken back, then given again
        Assert.Equal("10.00", CType(Field(f, "fldBalance"), TextBox).Text)
        CType(Field(f, "fldDisAmount"), TextBox).Text = "5"
        CType(Field(f, "btnSave"), Button).PerformClick()
        f.Dispose()

        Assert.Single(messages)         ' "Invoice No. '1' Saved"
        ' The four Mice empty order 2 (3 units), take one from order 3 (5 → 4), and the Keyboard
        ' takes order 4 from 4 to 3. That is three invoice lines.
        Assert.Equal("0|4|3", String.Join("|", {2, 3, 4}.Select(Function(id) Sql("SELECT Quantity FROM Orders WHERE OrderID = ?", id).ToString)))
        Assert.Equal(3L, Sql("SELECT COUNT(*) FROM BridgeProductInvoice WHERE InvoiceID = 1"))
        Assert.Equal(5.0, Sql("SELECT Balance FROM SaleInvoice WHERE InvoiceID = 1"))
    End Sub

    ' Keyboard orders of 4, 1 and 3. Seven sold take 4, 1 and 2, leaving 1; a save that the database stops
    ' midway leaves nothing behind.
    <Fact>
    Sub SaleTakesStockFromThreeOrdersOrNothingAtAll()
        Stock()
        ' Keyboard orders 5 and 6 are dated after order 4, giving 4 + 1 + 3 = 8 in stock.
        Sql("INSERT INTO Orders (OrderID, ProductID, PurchaseDate, PurchasePrice, Quantity, OriginalQty) VALUES (5, 3, '2025-01-11 10:00:00', 9, 1, 1), (6, 3, '2025-01-12 10:00:00', 9, 3, 3)")
        ' This SQLite trigger makes every invoice line insert fail with the text 'disk full', so
        ' the first save stops partway through.
        Sql("CREATE TRIGGER NoLines BEFORE INSERT ON BridgeProductInvoice BEGIN SELECT RAISE(ABORT, 'disk full'); END")
        Dim messages = DismissMessages()
        Dim f = OpenInvoiceForm()
        ' The same form saves twice, first with the trigger and then after dropping it.
        For Each stopped In {True, False}
            If Not stopped Then Sql("DROP TRIGGER NoLines")
            CType(Field(f, "fldCustomerName"), ComboBox).Text = "Walk In"
            For i = 1 To 7
                Scan(f, "333")
            Next
            ' The seven Keyboard scans fill the one row priced here; 7 × 10 = 70 is paid in full.
            f.DataGridView1.Rows(0).Cells(7).Value = "10"
            PricesTyped(f)
            CType(Field(f, "btnUpdatePrice"), Button).PerformClick()
            CType(Field(f, "fldCashReceived"), TextBox).Text = "70"
            CType(Field(f, "btnSave"), Button).PerformClick()
            If stopped Then
                GC.Collect()            ' the failed save leaves its connection open
                GC.WaitForPendingFinalizers()
                ' The failure is shown, and neither the invoice nor the change to order 4's stock
                ' is kept.
                Assert.Contains("disk full", messages.Last())
                Assert.Equal(0L, Sql("SELECT COUNT(*) FROM SaleInvoice"))
                Assert.Equal(4L, Sql("SELECT Quantity FROM Orders WHERE OrderID = 4"))
            End If
        Next
        f.Dispose()
        ' Seven sold take order 4's 4, order 5's 1 and 2 of order 6's 3, leaving 0, 0 and 1.
        Assert.Equal("0|0|1", String.Join("|", {4, 5, 6}.Select(Function(id) Sql("SELECT Quantity FROM Orders WHERE OrderID = ?", id).ToString)))
        Assert.Equal("4|1|2", String.Join("|", {4, 5, 6}.Select(Function(id) Sql("SELECT Quantity FROM BridgeProductInvoice WHERE OrderID = ?", id).ToString)))
    End Sub

    <Fact>
    Sub ScannedSerialIsSoldAndItsOrderRecounted()
        Stock()
        Dim messages = DismissMessages()
        Dim f = OpenInvoiceForm()
        CType(Field(f, "fldCustomerName"), ComboBox).Text = "Walk In"
        ' Scanning a serial number adds one Laptop row.
        Scan(f, "SN2")
        Assert.Equal(1, f.DataGridView1.Rows.Count)
        Sql("INSERT INTO TempProdDetail2 (ProductID, OrderID, SerialNo) VALUES (1, 1, 'SN2')")   ' the serial picked in the list
        f.DataGridView1.Rows(0).Cells(7).Value = "700"
        PricesTyped(f)
        CType(Field(f, "btnUpdatePrice"), Button).PerformClick()
        CType(Field(f, "fldCashReceived"), TextBox).Text = "700"
        CType(Field(f, "btnSave"), Button).PerformClick()
        f.Dispose()

        ' Only SN2 is marked sold, and order 1 drops from 2 to 1.
        Assert.Equal(True, Sql("SELECT Status FROM ProductIdentity WHERE SerialNo = 'SN2'"))
        Assert.Equal(False, Sql("SELECT Status FROM ProductIdentity WHERE SerialNo = 'SN1'"))
        Assert.Equal(1L, Sql("SELECT Quantity FROM Orders WHERE OrderID = 1"))
    End Sub

    <Fact>
    Sub QuantityAboveStockAndUnknownCodeAddNothing()
        Stock()
        Dim messages = DismissMessages()
        Dim f = OpenInvoiceForm()
        ' An unknown code and a fifth Keyboard scan (only 4 in stock) each add nothing and show a
        ' message. That leaves one row with quantity 4.
        Scan(f, "NOSUCH")
        For i = 1 To 5
            Scan(f, "3")
        Next
        f.Dispose()
        Assert.Equal(4L, Sql("SELECT Quantity FROM temProductDetails WHERE ProductID = 3"))
        Assert.Equal(1L, Sql("SELECT COUNT(*) FROM temProductDetails"))
        Assert.Equal(2, messages.Count)  ' "Product does not exist!", "Product 3 out of Stock!"
    End Sub

    <Fact>
    Sub EditedInvoiceIsTheOneThePreviewShows()
        Stock()
        Sql("INSERT INTO SaleInvoice (InvoiceID, InvoiceDate, CustomerName, TotalAmount, CashReceived, Balance) VALUES (1, '2025-02-01 10:00:00', 'A', 10, 5, 5), (2, '2025-02-01 11:00:00', 'B', 20, 20, 0)")
        Sql("INSERT INTO BridgeProductInvoice (ProductID, InvoiceID, OrderID, Quantity, SaleDate, SalePrice) VALUES (2, 1, 2, 1, '2025-02-01 10:00:00', 10), (2, 2, 2, 2, '2025-02-01 11:00:00', 10)")
        ' invNumber is set to the other invoice first, so the assert below shows that printing
        ' invoice 1 changed it.
        RalviNex.PubVar.invNumber = 2
        Dim messages = DismissMessages()
        Dim e As New RalviNex.editinvoiceForm()
        e.Show()
        CType(Field(e, "fldInvoiceNo"), TextBox).Text = "1"
        CType(Field(e, "displayButton"), Button).PerformClick()
        CType(Field(e, "fldCashReceived"), TextBox).Text = "5"
        CType(Field(e, "btnPrint"), Button).PerformClick()
        Application.DoEvents()
        Assert.Equal(1, RalviNex.PubVar.invNumber)
        ' The print also writes an updated date for invoice 1.
        Assert.IsNotType(Of DBNull)(Sql("SELECT updatedDate FROM SaleInvoice WHERE InvoiceID = 1"))
        For Each w As Form In Application.OpenForms.Cast(Of Form)().ToList()
            ' Only the report viewers that the print opened are closed here.
            If TypeOf w Is RalviNex.ReportViewer Then w.Dispose()
        Next
        e.Dispose()
        ' invNumber is shared by all tests, so it is set back to 0.
        RalviNex.PubVar.invNumber = 0
    End Sub

    ' A quantity edited in the grid is checked against that row's stock: the Mouse (8 in stock) takes 4 and
    ' refuses 9, though the serialized Laptop (2 serials) was added after it.
    <Fact>
    Sub EditedQuantityIsCheckedAgainstItsOwnProduct()
        Stock()
        Dim messages = DismissMessages()
        Dim f = OpenInvoiceForm()
        Scan(f, "222")
        Scan(f, "111")
        ' The Mouse row is found by product ID, not by row position.
        Dim mouse = f.DataGridView1.Rows.Cast(Of DataGridViewRow)().Single(Function(r) CInt(r.Cells(1).Value) = 2)
        For Each qty In {"4", "9"}
            ' Each edit runs the cell's click handler first, as a user's click would, then sets
            ' the quantity in column 8.
            f.DataGridView1.CurrentCell = mouse.Cells(8)
            Run(f, "DataGridView1_CellClick", f.DataGridView1, New DataGridViewCellEventArgs(8, mouse.Index))
            mouse.Cells(8).Value = qty
            Application.DoEvents()
        Next
        f.Dispose()
        GC.Collect()                    ' the stock check leaves its connection open
        GC.WaitForPendingFinalizers()
        Assert.Single(messages)         ' "Item out of stock!" for 9
        Assert.Contains("Item out of stock!", messages(0))
        ' 4 of the 8 Mice (3 + 5) is accepted, and 9 is refused, so the temp row keeps 4.
        Assert.Equal(4L, Sql("SELECT Quantity FROM temProductDetails WHERE ProductID = 2"))
    End Sub

    ' A sale after a deposit made from the invoice form: the deposit takes invoice 1, the sale and its lines 2.
    <Fact>
    Sub SaleAfterADepositSharesItsNumberWithItsLines()
        Stock()
        Sql("INSERT INTO Customers (CustomerID, Name) VALUES (2001, 'Bilal')")
        Dim messages = DismissMessages()
        Dim f = OpenInvoiceForm()
        CType(Field(f, "btnDeposit"), Button).PerformClick()
        ' The deposit form is found among the open forms by its name.
        Dim deposit As Form = Application.OpenForms.Cast(Of Form)().Single(Function(w) w.Name = "DepositForm")
        CType(Field(deposit, "fldAmount"), TextBox).Text = "300"
        CType(Field(deposit, "fldNarration"), TextBox).Text = "Advance"
        CType(Field(deposit, "chkPayCash"), CheckBox).Checked = True
        CType(Field(deposit, "BtnSavee"), Button).PerformClick()
        deposit.Dispose()
        Application.DoEvents()
        CType(Field(f, "fldCustomerName"), ComboBox).Text = "Walk In"
        Scan(f, "3")
        f.DataGridView1.Rows(0).Cells(7).Value = "20"
        PricesTyped(f)
        CType(Field(f, "btnUpdatePrice"), Button).PerformClick()
        CType(Field(f, "fldCashReceived"), TextBox).Text = "20"
        CType(Field(f, "btnSave"), Button).PerformClick()
        f.Dispose()

        ' The deposit paid in cash takes invoice 1 with a balance of 300. The Keyboard sale of 20,
        ' paid in full, and its line both use invoice 2.
        Assert.Equal(True, Sql("SELECT IsDeposit FROM SaleInvoice WHERE InvoiceID = 1"))
        Assert.Equal(300.0, Sql("SELECT Balance FROM SaleInvoice WHERE InvoiceID = 1"))    ' cash paid to the customer
        Assert.Equal("Walk In", Sql("SELECT CustomerName FROM SaleInvoice WHERE InvoiceID = 2"))
        Assert.Equal(2L, Sql("SELECT InvoiceID FROM BridgeProductInvoice WHERE ProductID = 3"))
        Assert.Contains("Invoice No. '2' Saved", messages.Last())
    End Sub

    ' Two credit sales in a row to a registered customer, Credit Sale staying checked: the first save leaves
    ' Received at 0.00, so the second saves too.
    <Fact>
    Sub SecondCreditSaleInARowIsSaved()
        Stock()
        Sql("INSERT INTO Customers (CustomerID, Name) VALUES (2001, 'Bilal')")
        DismissMessages()
        Dim f = OpenInvoiceForm()
        ' Registered-customer mode; the customer is chosen again on each pass.
        CType(Field(f, "rbtnCustReg"), RadioButton).Checked = True
        For Each price In {"20", "10"}
            CType(Field(f, "fldCustomerName"), ComboBox).SelectedValue = 2001
            Scan(f, "3")
            f.DataGridView1.Rows(0).Cells(7).Value = price
            PricesTyped(f)
            CType(Field(f, "btnUpdatePrice"), Button).PerformClick()
            CType(Field(f, "btnSave"), Button).PerformClick()
        Next
        f.Dispose()
        ' Each credit sale, with nothing received, keeps its whole price as the balance: 20, then
        ' 10.
        Assert.Equal("20|10", String.Join("|", {1, 2}.Select(Function(id) Sql("SELECT Balance FROM SaleInvoice WHERE InvoiceID = ? AND CustomerID = 2001", id).ToString)))
    End Sub

    ' Invoice 1 on account to Bilal: Laptop 2 x 66000 (SN1, SN2) and Mouse 1500, total 133500, discount 500,
    ' nothing received; the edit form shows it.
    Private Shared Function EditCreditInvoice() As RalviNex.editinvoiceForm
        Stock()
        ' 2 × 66000 + 1500 = 133500; less the 500 discount, 133000 is owed.
        Sql("INSERT INTO SaleInvoice (InvoiceID, InvoiceDate, CustomerName, CustomerID, TotalAmount, Discount, CashReceived, Balance) VALUES (1, '2025-02-01 10:00:00', 'Bilal', 2001, 133500, 500, 0, 133000)")
        Sql("INSERT INTO BridgeProductInvoice (ProductID, InvoiceID, OrderID, Quantity, SaleDate, SalePrice) VALUES (1, 1, 1, 2, '2025-02-01 10:00:00', 66000), (2, 1, 2, 1, '2025-02-01 10:00:00', 1500)")
        ' Both serials are marked sold on invoice 1, and order 2 loses the Mouse sold.
        Sql("UPDATE ProductIdentity SET InvoiceNo = 1, Status = 1")
        Sql("UPDATE Orders SET Quantity = Quantity - 1 WHERE OrderID = 2")
        Dim e As New RalviNex.editinvoiceForm()
        e.Show()
        CType(Field(e, "fldInvoiceNo"), TextBox).Text = "1"
        CType(Field(e, "displayButton"), Button).PerformClick()
        Return e
    End Function

    <Fact>
    Sub CashReceivedOnAnUnpaidInvoiceIsSaved()
        Dim messages = DismissMessages()
        Dim e = EditCreditInvoice()
        CType(Field(e, "fldCashReceived"), TextBox).Text = "50000"
        CType(Field(e, "btnSave"), Button).PerformClick()
        e.Dispose()
        Assert.Equal(50000.0, Sql("SELECT CashReceived FROM SaleInvoice WHERE InvoiceID = 1"))
        ' 133000 − 50000 received leaves 83000.
        Assert.Equal(83000.0, Sql("SELECT Balance FROM SaleInvoice WHERE InvoiceID = 1"))
    End Sub

    ' A number with no invoice keeps none of the amounts shown before it, and a save that the database
    ' refuses is reported.
    <Fact>
    Sub EditFormShowsNoOldAmountsAndReportsAFailedSave()
        Dim messages = DismissMessages()
        Dim e = EditCreditInvoice()
        CType(Field(e, "fldInvoiceNo"), TextBox).Text = "7"
        CType(Field(e, "displayButton"), Button).PerformClick()
        ' Invoice 7 does not exist, so the name clears and the balance reads 0.00.
        Assert.Equal("", CType(Field(e, "fldCustomerName"), TextBox).Text)
        Assert.Equal("0.00", CType(Field(e, "fldBalance"), TextBox).Text)

        CType(Field(e, "fldInvoiceNo"), TextBox).Text = "1"
        CType(Field(e, "displayButton"), Button).PerformClick()
        ' The trigger makes any update of SaleInvoice fail with 'disk full'.
        Sql("CREATE TRIGGER NoSave BEFORE UPDATE ON SaleInvoice BEGIN SELECT RAISE(ABORT, 'disk full'); END")
        CType(Field(e, "fldCashReceived"), TextBox).Text = "50000"
        ' Earlier messages are cleared so that Assert.Single checks only the save's message.
        ' Assert.Single returns that message for the text check.
        messages.Clear()
        CType(Field(e, "btnSave"), Button).PerformClick()
        e.Dispose()
        Assert.Contains("disk full", Assert.Single(messages))
    End Sub

    ' Removing one serial takes its price off the total once, the discount stays, and the next save keeps that total.
    <Fact>
    Sub RemovingOneSerialLowersTheTotalByItsPrice()
        Dim messages = DismissMessages()
        Dim e = EditCreditInvoice()
        Dim items As DataGridView = Field(e, "DataGridView1")
        Dim laptop = items.Rows.Cast(Of DataGridViewRow)().Single(Function(r) CInt(r.Cells(1).Value) = 1)
        items.CurrentCell = laptop.Cells(1)
        ' Clicking the Laptop row loads its serials into the serial grid.
        Run(e, "DataGridView1_CellClick", items, New DataGridViewCellEventArgs(1, laptop.Index))
        Dim serials As DataGridView = Field(e, "dgvSerial")
        Dim sn2 = serials.Rows.Cast(Of DataGridViewRow)().Single(Function(r) CStr(r.Cells(1).Value) = "SN2")
        serials.CurrentCell = sn2.Cells(0)
        Run(e, "dgvSerial_CellClick", serials, New DataGridViewCellEventArgs(0, sn2.Index))
        ' Ticking SN2's check box marks it for removal.
        sn2.Cells(0).Value = True
        CType(Field(e, "btnRemove"), Button).PerformClick()
        ' 133500 − 66000 = 67500, and with the 500 discount kept, 67000 is owed. SN2 is back in
        ' stock.
        Assert.Equal(67500.0, Sql("SELECT TotalAmount FROM SaleInvoice WHERE InvoiceID = 1"))
        Assert.Equal(67000.0, Sql("SELECT Balance FROM SaleInvoice WHERE InvoiceID = 1"))
        Assert.Equal(False, Sql("SELECT Status FROM ProductIdentity WHERE SerialNo = 'SN2'"))

        CType(Field(e, "fldCashReceived"), TextBox).Text = "1000"
        CType(Field(e, "btnSave"), Button).PerformClick()
        e.Dispose()
        ' Saving with 1000 received keeps the lowered total of 67500.
        Assert.Equal(67500.0, Sql("SELECT TotalAmount FROM SaleInvoice WHERE InvoiceID = 1"))
    End Sub

End Class
