Imports System.Reflection

' The sale invoice (invoiceForm), its edit form and the invoice preview, on products and purchase orders
' written as addproductForm.InsertOrders writes them.
Public Class SalesTests
    Implements IDisposable

    ' Mouse (2): orders of 3 and 5, no serials. Keyboard (3): one order of 4. Laptop (1): serials SN1, SN2.
    Private Shared Sub Stock()
        FreshDataDirectory()
        Call New RalviNex.MyFunctions().GetCompanyName()     ' the program creates its database
        For Each p In {"'111','Laptop','Dell','Inspiron','8GB'", "'222','Mouse','Logitech','M100','USB'", "'333','Keyboard','HP','K1','USB'"}
            Sql("INSERT INTO ProductDetails (ProdBarcode, ProductName, ProductCompany, ProductModel, OtherDetails) VALUES (" & p & ")")
        Next
        For Each o In {"1, 500, 2, 1", "2, 5, 3, 0", "2, 6, 5, 0", "3, 9, 4, 0"}
            Dim v = o.Split(","c)
            Sql("INSERT INTO Orders (ProductID, VendorID, VendorInvoiceNo, PurchaseDate, PurchasePrice, Quantity, Warranty, IsSerialized, OriginalQty) " &
                "VALUES (" & v(0) & ", 0, 'V', '2025-01-10 10:00:00', " & v(1) & ", " & v(2) & ", 0, " & v(3) & ", " & v(2) & ")")
        Next
        Sql("INSERT INTO ProductIdentity (ProductID, OrderID, SerialNo) VALUES (1, 1, 'SN1'), (1, 1, 'SN2')")
    End Sub

    Private Shared Sub Run(ByVal target As Object, ByVal name As String, ParamArray args() As Object)
        target.GetType().GetMethod(name, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(target, args)
    End Sub

    Private Shared Function Field(ByVal target As Object, ByVal name As String) As Object
        Return target.GetType().GetField("_" & name, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(target)
    End Function

    ' What the price cell's validation (DataGridView1_CellValueChanged) sets when a price is typed.
    Private Shared Sub PricesTyped(ByVal f As RalviNex.invoiceForm)
        f.GetType().GetField("grid1Valid", BindingFlags.NonPublic Or BindingFlags.Instance).SetValue(f, True)
    End Sub

    ' Types a code into the item entry box and presses Enter.
    Private Shared Sub Scan(ByVal f As RalviNex.invoiceForm, ByVal code As String)
        Dim box As TextBox = Field(f, "dataEntry")
        box.Text = code
        Run(f, "dataEntry_KeyPress", box, New KeyPressEventArgs(ChrW(13)))
    End Sub

    ' Closes each message box shortly after it opens and counts it.
    Private Shared dismisser As Timer

    ' Stops the closing after each test, so that it does not take another test's message boxes
    Public Sub Dispose() Implements IDisposable.Dispose
        If dismisser IsNot Nothing Then dismisser.Dispose()
        dismisser = Nothing
    End Sub

    Private Shared Function DismissMessages() As List(Of String)
        Dim seen As New List(Of String)
        If dismisser IsNot Nothing Then dismisser.Dispose()
        Dim t As New Timer With {.Interval = 200}
        dismisser = t
        AddHandler t.Tick, Sub()
                               For Each w As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                   If w.Modal Then
                                       seen.Add(String.Join(" ", w.Controls.Cast(Of Control)().Select(Function(c) c.Text)))
                                       w.Close()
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
        Dim f As New RalviNex.invoiceForm()
        f.Show()
        Application.DoEvents()
        CType(Field(f, "fldCustomerName"), ComboBox).Text = "Walk In"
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
        CType(Field(f, "fldDisAmount"), TextBox).Text = "5"
        CType(Field(f, "fldCashReceived"), TextBox).Text = "50"
        Assert.Equal("5.00", CType(Field(f, "fldBalance"), TextBox).Text)
        CType(Field(f, "btnSave"), Button).PerformClick()
        f.Dispose()

        Assert.Single(messages)         ' "Invoice No. '1' Saved"
        Assert.Equal("0|4|3", String.Join("|", {2, 3, 4}.Select(Function(id) Sql("SELECT Quantity FROM Orders WHERE OrderID = ?", id).ToString)))
        Assert.Equal(3L, Sql("SELECT COUNT(*) FROM BridgeProductInvoice WHERE InvoiceID = 1"))
        Assert.Equal(5.0, Sql("SELECT Balance FROM SaleInvoice WHERE InvoiceID = 1"))
    End Sub

    <Fact>
    Sub ScannedSerialIsSoldAndItsOrderRecounted()
        Stock()
        Dim messages = DismissMessages()
        Dim f As New RalviNex.invoiceForm()
        f.Show()
        Application.DoEvents()
        CType(Field(f, "fldCustomerName"), ComboBox).Text = "Walk In"
        Scan(f, "SN2")
        Assert.Equal(1, f.DataGridView1.Rows.Count)
        Sql("INSERT INTO TempProdDetail2 (ProductID, OrderID, SerialNo) VALUES (1, 1, 'SN2')")   ' the serial picked in the list
        f.DataGridView1.Rows(0).Cells(7).Value = "700"
        PricesTyped(f)
        CType(Field(f, "btnUpdatePrice"), Button).PerformClick()
        CType(Field(f, "fldCashReceived"), TextBox).Text = "700"
        CType(Field(f, "btnSave"), Button).PerformClick()
        f.Dispose()

        Assert.Equal(True, Sql("SELECT Status FROM ProductIdentity WHERE SerialNo = 'SN2'"))
        Assert.Equal(False, Sql("SELECT Status FROM ProductIdentity WHERE SerialNo = 'SN1'"))
        Assert.Equal(1L, Sql("SELECT Quantity FROM Orders WHERE OrderID = 1"))
    End Sub

    <Fact>
    Sub QuantityAboveStockAndUnknownCodeAddNothing()
        Stock()
        Dim messages = DismissMessages()
        Dim f As New RalviNex.invoiceForm()
        f.Show()
        Application.DoEvents()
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
        Assert.IsNotType(Of DBNull)(Sql("SELECT updatedDate FROM SaleInvoice WHERE InvoiceID = 1"))
        For Each w As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If TypeOf w Is RalviNex.ReportViewer Then w.Dispose()
        Next
        e.Dispose()
        RalviNex.PubVar.invNumber = 0
    End Sub

End Class
