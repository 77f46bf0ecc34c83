Imports System.Reflection

' Stock jobs: products and purchase orders (addproductForm) and barcode labels (BarCodePrintSearch), through the
' forms' own handlers on a fresh database.
Public Class StockTests

    ' A form's designer field (Friend WithEvents property) by name.
    Private Shared Function Ctl(ByVal form As Form, ByVal name As String) As Object
        Return form.GetType().GetProperty(name, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public).GetValue(form)
    End Function

    ' Closes every message box the program shows while it runs (they are modal and would block the test).
    Private Shared Function DismissMessageBoxes() As Timer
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
        GC.Collect()
        GC.WaitForPendingFinalizers()
    End Sub

    Private Shared Function OpenProductForm() As Form
        Dim form As New RalviNex.addproductForm()
        form.Show()
        Application.DoEvents()
        Return form
    End Function

    Private Shared Sub EnterProduct(ByVal form As Form, ByVal name As String, ByVal qty As String, ByVal serials As String)
        CType(Ctl(form, "fldProductName"), ComboBox).Text = name
        CType(Ctl(form, "fldProductCompany"), ComboBox).Text = "Dell"
        CType(Ctl(form, "fldProductModel"), ComboBox).Text = "XPS13"
        CType(Ctl(form, "fldOtherDetails"), TextBox).Text = "16GB"
        CType(Ctl(form, If(serials Is Nothing, "rbtnSerial2", "rbtnSerial")), RadioButton).Checked = True
        CType(Ctl(form, "fldQuantity"), TextBox).Text = qty
        CType(Ctl(form, "fldSerialNo"), TextBox).Text = If(serials, "")
        CType(Ctl(form, "fldPurchasePrice"), TextBox).Text = "250"
        CType(Ctl(form, "comboBoxWrnty"), ComboBox).SelectedIndex = 1
    End Sub

    <Fact>
    Sub AddSerializedProductWithItsFirstOrder()
        FreshDataDirectory()
        Dim form As Form = OpenProductForm()
        Dim t As Timer = DismissMessageBoxes()
        EnterProduct(form, "Laptop", "2", "SN1 SN2")
        CType(Ctl(form, "addRecord"), Button).PerformClick()
        t.Stop()
        form.Dispose()
        ReleaseConnections()

        Assert.Equal("Laptop", Sql("SELECT ProductName FROM ProductDetails"))
        Assert.Equal(2L, Sql("SELECT Quantity FROM Orders WHERE ProductID = 1"))
        Assert.True(CBool(Sql("SELECT IsSerialized FROM Orders WHERE ProductID = 1")))
        Assert.Equal("SN1,SN2", Sql("SELECT group_concat(SerialNo) FROM (SELECT SerialNo FROM ProductIdentity WHERE OrderID = 1 ORDER BY SerialNo)"))
        Assert.Equal(500.0, Convert.ToDouble(Sql("SELECT Debit FROM Ledger WHERE OrderID = 1")))
    End Sub

    <Fact>
    Sub MissingNameOrWrongSerialCountSavesNothing()
        FreshDataDirectory()
        Dim form As Form = OpenProductForm()
        Dim t As Timer = DismissMessageBoxes()
        EnterProduct(form, "", "2", Nothing)
        CType(Ctl(form, "addRecord"), Button).PerformClick()
        Assert.True(CType(Ctl(form, "lblValidation"), Label).Visible)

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
        EnterProduct(form, "Cable", "4", Nothing)
        CType(Ctl(form, "addRecord"), Button).PerformClick()
        form.Dispose()

        Dim labels As New RalviNex.BarCodePrintSearch()
        labels.Show()
        Application.DoEvents()
        CType(Ctl(labels, "txtQuantity"), TextBox).Text = "3"
        CType(Ctl(labels, "btnGenBarCode"), Button).PerformClick()
        t.Stop()
        ReleaseConnections()

        Assert.Equal(3L, Sql("SELECT COUNT(*) FROM Barcode WHERE PID = 1 AND SerialNum = '1'"))
        Dim file As String = CStr(Sql("SELECT imgs FROM Barcode LIMIT 1"))
        Assert.Contains(file, RalviNex.PubVar.listBarcodePath)
        Using label As New System.Drawing.Bitmap(file)
            Assert.True(label.Width >= 180)
        End Using
        CType(Ctl(labels, "btnClose"), Button).PerformClick()
        Assert.False(IO.File.Exists(file))
        Dim viewer As Form = Application.OpenForms.Cast(Of Form)().Single(Function(f) TypeOf f Is RalviNex.BarCodeRV)
        viewer.Dispose()
    End Sub

End Class
