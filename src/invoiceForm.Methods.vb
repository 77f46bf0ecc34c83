' Helper methods for the invoice form that reset its state, keep two scratch tables in the OleDb
' database, and build and price the invoice grid. An item is added in steps. AddItemFromCombos
' resolves a product ID from the combo selections and decides whether the product is serialized.
' It then settles the stock count, and barcode() inserts or increments that product's row in
' temProductDetails before refilling the grid. UpdatePrice later checks sell prices and the serial
' numbers held in TempProdDetail2, then recomputes row and bill totals. The methods pass values
' through shared form fields such as productID, isSerialized, prodPresent, quantity and total, so
' each call relies on the earlier calls that set them. ClearFields empties both scratch tables and
' resets every field for a new invoice.
Partial Public Class invoiceForm
    Inherits System.Windows.Forms.Form


    '******************************************************************************
    ' Clear all variables to be used at the beginning
    '******************************************************************************
    Private Sub ClearVariables()
        ' Zeroing quantity means a stock test reads as out of stock until GetQuantity or the
        ' present-item path assigns it again.
        total = 0.0
        discount = 0.0
        newTotal = 0.0
        cash = 0.0
        quantity = 0.0
        itemTotal = 0.0
        productID = 0
        gridQuantity = 0
        checkedRows = 0
        prodNotAvailable = False
        prodPresent = False
        newCustomer = False
        invCustName = False
        selectAll = False
        ' UpdatePrice sets isValid and saveInvoice again only after it recalculates, so clearing
        ' them here forces a fresh calculation for the next invoice.
        isValid = False
        saveInvoice = False
        serialsDontMatch = False
        grid1Valid = False
    End Sub
    '****************************************************************************


    '*****************************************************************************
    ' Calls the ClearVariables() sub
    ' Also clears all fields (TextBoxes and ComboBoxes)
    '****************************************************************************
    Private Sub ClearFields()
        'Clear all variables
        ClearVariables()

        'Clear all fields
        fldCashReceived.BackColor = Color.FromName("InactiveBorder")
        fldCustomerName.Text = ""
        fldCity.Text = ""
        fldContactNo.Text = ""
        fldCashReceived.Text = ""
        ' When rbtnCustReg is checked, the cash field starts at "0.00" instead of blank.
        If rbtnCustReg.Checked Then fldCashReceived.Text = "0.00"
        fldTotalAmount.Text = "0.00"
        fldNewTotal.Text = "0.00"
        fldDisAmount.Text = "0.00"
        fldBalance.Text = "0.00"
        ' A bound ListBox's Items collection cannot be cleared while DataSource is set, so the
        ' DataSource is set to Nothing first.
        fldProductCompany.DataSource = Nothing
        fldProductModel.DataSource = Nothing
        listBoxProdSpecs.DataSource = Nothing
        listBoxProdSpecs.Items.Clear()
        lblQuantity.Visible = False
        lblDiscount.Visible = False
        lblNewTotal.Visible = False
        ' The scratch tables are emptied in the database first, so the refill below loads an empty
        ' temProductDetails and the invoice grid shows no rows.
        tableRemove()           'Clears the temProductDetails table
        ProdDetails2Remove()

        Me.TemProductDetailsTableAdapter.Fill(Me.DbRalviNexDataSet.temProductDetails)
        Me.ProductNameTableAdapter.Fill(Me.DbRalviNexDataSet.ProductName)

        ' Clear grids
        listBoxProdSpecs.DataSource = Nothing
        ' barcode() and DisplaySerials rebind this grid to ProductIdentityBindingSource when
        ' serials are needed again.
        DataGridView2.DataSource = Nothing

        DataGridView1.Refresh()
        DataGridView2.Refresh()
        listBoxProdSpecs.Refresh()
    End Sub
    '******************************************************************************


    '*******************************************************************************
    ' This method removes the check mark from the different size menu items
    ' The code for the particular selection is done outside this method in the 
    ' respective menu item click event handlers.
    '******************************************************************************
    Private Sub UncheckToolMenuItems()
        FullPageToolStripMenuItem.Checked = False
        HalfPageToolStripMenuItem.Checked = False
        ReceiptToolStripMenuItem.Checked = False
        BlankHalfPageToolStripMenuItem.Checked = False
    End Sub
    '******************************************************************************


    '******************************************************************************
    Private Sub ChangeInvoiceSize(ByVal invSize As String)
        ' Stores the chosen size on the CompanyInfo row with CompanyID 1, which is the only row
        ' this update touches; a Nothing argument is stored as an empty string.
        Dim command As New OleDb.OleDbCommand
        Dim conn As New OleDb.OleDbConnection(My.Settings.dbRalviNexConnectionString)
        command.Connection = conn
        conn.Open()
        Dim selectCommand As String = "UPDATE CompanyInfo SET InvoiceSize = ? WHERE CompanyID = 1"
        command.CommandText = selectCommand
        ' OleDb binds "?" placeholders by position, so the parameter name here is only a label.
        command.Parameters.AddWithValue("InvoiceSize", If(invSize, String.Empty))
        command.ExecuteNonQuery()
        conn.Close()
    End Sub
    '******************************************************************************


    '******************************************************************************
    Private Sub GetQuantity(ByVal prodNumber As Integer)
        ' Writes the available stock for prodNumber into the form field quantity. isSerialized
        ' must be set before the call because it picks the query.
        Dim sqlStatement As String
        Dim conn As OleDb.OleDbConnection
        Dim command As OleDb.OleDbCommand
        Dim reader As OleDb.OleDbDataReader

        Try
            conn = New OleDb.OleDbConnection(My.Settings.dbRalviNexConnectionString)
            command = New OleDb.OleDbCommand
            command.Connection = conn
            conn.Open()

            ' Serialized stock is the count of ProductIdentity rows with Status false; other stock
            ' is the sum of Orders.Quantity for the product.
            If isSerialized Then
                sqlStatement = "SELECT COUNT(ProductID) AS Quantity FROM ProductIdentity WHERE ProductID = " & prodNumber & " AND Status = false"
            ElseIf isSerialized = False Then
                sqlStatement = "SELECT SUM(Quantity) AS Quantity FROM Orders WHERE ProductID = " & prodNumber
            End If

            command.CommandText = sqlStatement
            reader = command.ExecuteReader
            ' Both aggregates return one row. A SUM over no orders gives DBNull, whose ToString is
            ' empty; Convert.ToInt32 then throws, the empty Catch swallows it, and quantity keeps
            ' its earlier value.
            While reader.Read
                If reader.HasRows Then
                    quantity = Convert.ToInt32(reader.Item(0).ToString())
                End If
            End While
            reader.Close()
            conn.Close()
        Catch ex As Exception
        End Try
    End Sub
    '******************************************************************************


    '******************************************************************************
    Private Sub tableRemove()
        ' Empties temProductDetails, the table behind the invoice grid. Any error is shown in a
        ' message box.
        Try
            Dim conn As New OleDb.OleDbConnection(My.Settings.dbRalviNexConnectionString)
            conn.Open()
            Dim rd As OleDb.OleDbDataReader
            Dim sqlStatement As String = "DELETE * FROM temProductDetails"
            Dim cmd As New OleDb.OleDbCommand(sqlStatement, conn)
            ' The DELETE runs through ExecuteReader; the reader is kept only to be closed
            ' afterwards.
            rd = cmd.ExecuteReader
            conn.Close()
            cmd.Dispose()
            rd.Close()
        Catch ex As Exception
            MsgBox(ex.ToString, MsgBoxStyle.Exclamation, "Ixrodor - Point of Sale")
        End Try
    End Sub
    '***********************************************************************


    '*******************************************************************************
    Private Sub ProdDetails2Remove()
            ' Empties TempProdDetail2, the table of serial numbers picked for the invoice that
            ' UpdatePrice counts and DisplaySerials ticks.
            Try
                Dim conn As New OleDb.OleDbConnection(My.Settings.dbRalviNexConnectionString)
                conn.Open()
                Dim rd As OleDb.OleDbDataReader
                Dim sqlStatement As String = "DELETE * FROM TempProdDetail2"
                Dim cmd As New OleDb.OleDbCommand(sqlStatement, conn)
                rd = cmd.ExecuteReader
                conn.Close()
                cmd.Dispose()
                rd.Close()
            Catch ex As Exception
                MsgBox(ex.ToString, MsgBoxStyle.Exclamation, "Ixrodor - Point of Sale")
            End Try

    End Sub
    '********************************************************************************


    '*******************************************************************************
    Private Sub barcode()
        Try
            ' Binding first lets the FillBy or FillBySerial call below populate visible rows.
            DataGridView2.DataSource = ProductIdentityBindingSource

            Dim conn As New OleDb.OleDbConnection(My.Settings.dbRalviNexConnectionString)
            conn.Open()
            Dim cmd As OleDb.OleDbCommand
            Dim rd As OleDb.OleDbDataReader
            Dim sqlStatement As String

            ' A product already on the invoice gets one more unit. The right-hand side uses the
            ' old Quantity, so with SalePrice 250 and Quantity 2 the row becomes Quantity 3 and
            ' ItemTotal 750.
            If prodPresent Then
                sqlStatement = "update temProductDetails set Quantity = Quantity+1, ItemTotal = (SalePrice * (Quantity+1)) where cstr(ProductID) = '" & productID & "'"
            Else
                ' A new product is copied from ProductDetails joined to Orders. The highest
                ' purchase price among orders still in stock goes into UnitPrice, and the quantity
                ' starts at 1. GROUP BY folds several orders into one row, and if no order has
                ' Quantity greater than 0, nothing is inserted.
                sqlStatement = "insert into temProductDetails (ProductID, ProdBarcode, ProductName, ProductCompany, ProductModel, OtherDetails, UnitPrice, Quantity, IsSerialized) " & _
                               " Select ProductDetails.ProductID, ProductDetails.ProdBarcode, ProductDetails.ProductName, ProductDetails.ProductCompany, ProductDetails.ProductModel, ProductDetails.OtherDetails, MAX(Orders.PurchasePrice) as PurchasePrice, 1, Orders.IsSerialized from (ProductDetails INNER JOIN Orders ON ProductDetails.ProductID = Orders.ProductID)" & _
                               " where ProductDetails.ProductID = " & productID & " AND Quantity>0 GROUP BY ProductDetails.ProductID, ProductDetails.ProdBarcode, ProductDetails.ProductName, ProductDetails.ProductCompany, ProductDetails.ProductModel, ProductDetails.OtherDetails, Orders.IsSerialized"
            End If
            cmd = New OleDb.OleDbCommand(sqlStatement, conn)
            cmd.ExecuteNonQuery()
            conn.Close()

            ' Reads that same maximum purchase price into itemTotal.
            sqlStatement = "select MAX(PurchasePrice) from Orders where ProductID = " & productID & " AND Quantity>0"
            cmd = New OleDb.OleDbCommand(sqlStatement, conn)
            conn.Open()
            rd = cmd.ExecuteReader
            While rd.Read
                If rd.HasRows Then
                    itemTotal = Convert.ToInt32(rd.Item(0).ToString())
                End If
            End While
            rd.Close()
            conn.Close()

            ' Refilling the dataset makes the grid show the inserted or incremented row.
            Me.TemProductDetailsTableAdapter.Fill(Me.DbRalviNexDataSet.temProductDetails)

            DataGridView1.ClearSelection()

            ' Serialized products fill the serial grid by the field prodId; other products fill it
            ' by productID.
            If isSerialized Then
                Me.ProductIdentityTableAdapter.FillBySerial(Me.DbRalviNexDataSet.ProductIdentity, prodId)
            Else
                Me.ProductIdentityTableAdapter.FillBy(Me.DbRalviNexDataSet.ProductIdentity, productID)
            End If

            'Reset
            dataEntry.Text = ""
            isSerialized = False
            isValid = False

        Catch ex As Exception
        End Try
    End Sub
    '********************************************************************************


    '********************************************************************************
    Private Function ReturnInvoiceNo() As Integer
        ' Returns the next invoice number: 1 while SaleInvoice is empty or when an error is
        ' reported, otherwise MAX(InvoiceID)+1. For example, stored IDs 1 to 41 give 42.
        Dim retInvoiceNo As Integer = 1
        Try
            Dim conn As New OleDb.OleDbConnection(My.Settings.dbRalviNexConnectionString)
            conn.Open()
            Dim str As String = "SELECT InvoiceID FROM SaleInvoice"
            Dim cmd3 As New OleDb.OleDbCommand(str, conn)
            Dim rd As OleDb.OleDbDataReader = cmd3.ExecuteReader

            ' The first Read only proves that a row exists; the loop exits after that single pass.
            While rd.Read
                If rd.HasRows Then
                    str = "SELECT MAX(InvoiceID)+1 FROM SaleInvoice"
                    Dim cmd2 As New OleDb.OleDbCommand(str, conn)
                    ' ExecuteScalar returns an Object, which is converted implicitly to Integer.
                    retInvoiceNo = cmd2.ExecuteScalar
                    Exit While
                End If
            End While
            conn.Close()
            cmd3.Dispose()

        Catch ex As Exception
            MsgBox(ex.ToString, MsgBoxStyle.Exclamation, "Ixrodor - Point of Sale")
        End Try

        Return retInvoiceNo
    End Function
    '********************************************************************************


    '********************************************************************************
    Private Sub AddItemFromCombos()
        ' Entry point for adding the product chosen in the name, company, model and specs
        ' controls. It ends by calling barcode() when stock allows.
        Try
            Dim command As New OleDb.OleDbCommand
            Dim reader As OleDb.OleDbDataReader
            isSerialized = False

            Dim conn As New OleDb.OleDbConnection(My.Settings.dbRalviNexConnectionString)

            command.Connection = conn
            conn.Open()
            ' All four columns must match exactly. The AddWithValue calls follow the order of the
            ' "?" placeholders because binding is positional.
            Dim commandString As String = "SELECT ProductID FROM ProductDetails WHERE ProductName = ? AND ProductCompany = ? AND ProductModel = ? AND OtherDetails = ?"
            command.CommandText = commandString
            command.Parameters.AddWithValue("ProductName", fldProductName.Text)
            command.Parameters.AddWithValue("ProductCompany", fldProductCompany.Text)
            command.Parameters.AddWithValue("ProductModel", fldProductModel.Text)
            command.Parameters.AddWithValue("OtherDetails", listBoxProdSpecs.Text)
            reader = command.ExecuteReader
            ' If several products match, the last ID read wins. If none match, the user is told
            ' and the method returns before any stock check.
            If reader.HasRows Then
                While reader.Read
                    productID = Convert.ToInt32(reader.Item(0).ToString())
                End While
            Else
                MsgBox("Product does not exist!", MsgBoxStyle.Exclamation, "Ixrodor - Point of Sale")
                Exit Sub
            End If
            reader.Close()
            ' The same command object is reused, and the next query has no placeholders, so the
            ' old parameters are removed.
            command.Parameters.Clear()

            ' A product counts as serialized if it has any ProductIdentity row, whatever its
            ' Status.
            Dim sqlStatement3 As String = "SELECT SerialNo FROM ProductIdentity WHERE ProductID = " & productID
            command.CommandText = sqlStatement3
            reader = command.ExecuteReader
            While reader.Read
                If reader.HasRows Then
                    isSerialized = True
                    Exit While
                End If
            End While
            reader.Close()

            conn.Close()

            If DataGridView1.Rows.Count > 0 Then
                ' Cell 1 of the invoice grid holds the ProductID and cell 8 holds the invoiced
                ' quantity. Exit For keeps prodPresent true on a match; otherwise each
                ' non-matching row sets it false.
                For Each row As DataGridViewRow In DataGridView1.Rows

                    If row.Cells(1).Value = productID.ToString Then
                        prodPresent = True
                        gridQuantity = row.Cells(8).Value       'Get the quantity selected in the invoice for the selected item
                        Exit For
                    Else
                        prodPresent = False
                    End If
                Next
            End If

            If prodPresent Then
                CheckQuantity(gridQuantity)         'Check quantity for items already present in Invoice Grid
            Else
                GetQuantity(productID)              'Else get from Orders
            End If

            ' Only a stock of exactly zero blocks the addition. A stock of 3, for example, lets
            ' the item through, and the label then reads "2 remaining in Stock".
            If quantity = 0 Then
                prodNotAvailable = True
                MsgBox("Product " & productID & " out of Stock!", MsgBoxStyle.Exclamation, "Ixrodor - Point of Sale")
            Else
                prodNotAvailable = False
            End If

            If prodNotAvailable = False Then
                lblQuantity.Visible = True
                lblQuantity.ForeColor = Color.Red
                barcode()
                ' One is subtracted because barcode() has just added a unit to the invoice.
                lblQuantity.Text = quantity - 1 & " remaining in Stock"
                ' Zeroing the shown total makes UpdatePrice's comparison of the grid sum against
                ' fldTotalAmount differ for any priced row, which forces a recalculation.
                total = 0
                fldTotalAmount.Text = total.ToString
            End If
        Catch ex As Exception
            MsgBox(ex.ToString, MsgBoxStyle.Exclamation, "Ixrodor - Point of Sale")
        End Try
    End Sub
    '********************************************************************************


    '*********************************************************************************
    Private Sub UpdatePrice()
        ' Checks prices and serial selections, then recomputes cell 9 of each row and the bill
        ' total. saveInvoice stays false if the method exits early.
        Try
            saveInvoice = False

            If Not DataGridView1.Rows.Count = 0 Then

                For Each row As DataGridViewRow In DataGridView1.Rows

                    ' An empty sell price in cell 7 on any row stops the method before any
                    ' database work.
                    If row.Cells(7).Value = "" Then
                        MsgBox("Sell prices can't be empty!", MsgBoxStyle.Information, "Ixrodor - Point of Sale")
                        Exit Sub
                    End If
                Next

                If grid1Valid Then
                    serialsDontMatch = False
                    Dim conn As New OleDb.OleDbConnection(My.Settings.dbRalviNexConnectionString)
                    Dim cmd As New OleDb.OleDbCommand
                    cmd.Connection = conn
                    conn.Open()
                    Dim quantityChosen, sumReturned As Integer

                    For Each row As DataGridViewRow In DataGridView1.Rows
                        sumReturned = 0
                        ' Each row re-derives isSerialized with the same rule that
                        ' AddItemFromCombos uses.
                        Dim sqlStatement As String = "SELECT SerialNo FROM ProductIdentity WHERE ProductID = " & Convert.ToInt32(row.Cells(1).Value)
                        cmd.CommandText = sqlStatement
                        Dim rd As OleDb.OleDbDataReader = cmd.ExecuteReader
                        If rd.HasRows Then
                            isSerialized = True
                        Else
                            isSerialized = False
                        End If
                        rd.Close()

                        If isSerialized Then
                            ' For a serialized row whose cell 10 is true, the serials picked in
                            ' TempProdDetail2 must equal the quantity in cell 8. For example, a
                            ' quantity of 3 with 2 serials picked shows the message and exits.
                            If row.Cells(10).Value = True Then
                                quantityChosen = Convert.ToInt32(row.Cells(8).Value)
                                sqlStatement = "SELECT COUNT(SerialNo) as Quantity FROM TempProdDetail2 WHERE ProductID = " & Convert.ToInt32(row.Cells(1).Value)
                                cmd.CommandText = sqlStatement
                                rd = cmd.ExecuteReader
                                While rd.Read
                                    If quantityChosen <> Convert.ToInt32(rd.Item(0).ToString()) Then
                                        serialsDontMatch = True
                                        MsgBox("Product serial numbers selected don't match the quantity provided!", MsgBoxStyle.Information, "Ixrodor - Point of Sale")
                                        Exit Sub
                                    Else
                                        sumReturned = sumReturned + Convert.ToInt32(rd.Item(0).ToString())
                                    End If
                                End While
                                rd.Close()
                            End If

                            ' A mismatch that survives the reader loop stops the scan with
                            ' serialsDontMatch set, and the message below reports it.
                            If quantityChosen = sumReturned Then
                                serialsDontMatch = False
                            Else
                                serialsDontMatch = True
                                Exit For
                            End If

                        End If
                    Next
                    conn.Close()

                    If serialsDontMatch = False Then
                        Dim salePriceSum As Double = 0.0
                        Dim totalAmt As Double = Convert.ToDouble(fldTotalAmount.Text)

                        For Each row As DataGridViewRow In DataGridView1.Rows
                            salePriceSum = salePriceSum + Convert.ToDouble(row.Cells(7).Value) * Convert.ToDouble(row.Cells(8).Value)
                        Next

                        ' Equal sums are taken to mean nothing changed since the last calculation.
                        ' For example, rows priced 100×2 and 50×1 total 250, and if the field
                        ' already reads 250 the rows are not recomputed. The comparison is exact
                        ' Double equality.
                        If salePriceSum = totalAmt Then
                            dontUpdatePrice = True
                        Else
                            dontUpdatePrice = False
                            total = 0
                        End If

                        If dontUpdatePrice = False Then
                            For Each row As DataGridViewRow In DataGridView1.Rows

                                If row.Cells(1).RowIndex < DataGridView1.Rows.Count Then
                                    If IsDBNull(row.Cells(7).Value) Then
                                        MsgBox("Please set Sale Price of product(s)!", MsgBoxStyle.Information, "Ixrodor - Point of Sale")
                                    Else
                                        ' Cell 9 gets price times quantity, for example 120 × 3 =
                                        ' 360, and total accumulates the rows.
                                        row.Cells(9).Value = Convert.ToDouble(row.Cells(7).Value) * Convert.ToDouble(row.Cells(8).Value)        'Total per row
                                        total = total + Convert.ToDouble(row.Cells(9).Value)                    'Total bill amount
                                    End If
                                End If

                            Next
                            fldTotalAmount.Text = total.ToString
                            ' Marking the totals as updated makes a second call with no changes
                            ' report "already updated"; isValid records that the totals are
                            ' current.
                            dontUpdatePrice = True
                            isValid = True

                        Else
                            MsgBox("Values are already updated!", MsgBoxStyle.Exclamation, "Ixrodor - Point of Sale")
                        End If
                    Else
                        MsgBox("Product serial numbers selected don't match the quantity provided!", MsgBoxStyle.Information, "Ixrodor - Point of Sale")
                    End If
                    ' Reached whenever grid1Valid held and no early Exit Sub ran.
                    saveInvoice = True

                Else
                    MsgBox("Please enter correct Sell prices of items!", MsgBoxStyle.Information, "Ixrodor - Point of Sale")
                End If

                ' The discount is reset, and both totals are reformatted to two decimals, for
                ' example 360 becomes "360.00".
                fldDisAmount.Text = "0.00"
                fldTotalAmount.Text = Format(CDbl(fldTotalAmount.Text), "#0.00")
                fldNewTotal.Text = Format(CDbl(fldNewTotal.Text), "#0.00")

            Else
                MsgBox("Please add items to calculate prices!", MsgBoxStyle.Exclamation, "Ixrodor - Point of Sale")
            End If

        Catch ex As Exception
            MsgBox(ex.ToString, MsgBoxStyle.Exclamation, "Ixrodor - Point of Sale")
        End Try
    End Sub
    '******************************************************************************


    '********************************************************************************
    Private Sub DisplaySerials()
        'It also displays the serial numbers that are already selected on the invoice in the second grid
        Dim conn As OleDb.OleDbConnection
        ' Shows the serials of the invoice row under the cursor in the second grid and ticks those
        ' already picked in TempProdDetail2. It does nothing when the invoice grid is empty.
        Dim cmd As OleDb.OleDbCommand
        Dim reader As OleDb.OleDbDataReader
        If DataGridView1.RowCount > 0 Then
            DataGridView2.DataSource = ProductIdentityBindingSource
            ' Cell 1 of the current invoice row supplies the ProductID that filters
            ' ProductIdentity.
            Me.ProductIdentityTableAdapter.FillBy(Me.DbRalviNexDataSet.ProductIdentity, Convert.ToInt32(DataGridView1.CurrentRow.Cells(1).Value))
            ' Scrolls the serial grid back to its left edge after the refill.
            DataGridView2.HorizontalScrollingOffset = 0
            conn = New OleDb.OleDbConnection(My.Settings.dbRalviNexConnectionString)
            conn.Open()
            Dim serial As String
            Dim sqlSatement As String = "SELECT SerialNo FROM TempProdDetail2 WHERE ProductID = " & Convert.ToInt32(DataGridView1.CurrentRow.Cells(1).Value)
            cmd = New OleDb.OleDbCommand(sqlSatement, conn)
            reader = cmd.ExecuteReader
            While reader.Read
                serial = reader.Item(0).ToString()
                ' Cell 1 of the serial grid holds the serial number and cell 0 is its check box;
                ' every row whose serial matches is ticked.
                For Each serialrow As DataGridViewRow In DataGridView2.Rows
                    If serialrow.Cells(1).Value.Equals(serial) Then
                        serialrow.Cells(0).Value = True
                    End If
                Next
            End While
        End If
    End Sub
    '********************************************************************************
End Class
