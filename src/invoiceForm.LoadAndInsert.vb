' Saves a sale or purchase-return invoice from the form's product grid to an OleDb database, and
' prepares the form when it loads. InvoiceInsert runs inside one transaction. It writes the
' SaleInvoice header first. Then, for each grid row, it either marks the chosen serial numbers as
' sold and recounts that batch's stock from the unsold serials, or deducts the row quantity from
' Orders batches one batch at a time. Along the way it writes BridgeProductInvoice rows and, in
' return mode, PurchaseReturn and Ledger rows. Index 1 of comboBoxProdMode selects return mode and
' index 0 selects sale mode. The load handler fills the lookup tables and reloads the grid through
' LoadGridView. It also sets the print-size and mode choices from PubVar.
Imports System.Data.OleDb

Partial Public Class invoiceForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Insert Invoice in the database
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub InvoiceInsert()
        ' Every statement runs in one transaction, so a failure partway undoes the earlier inserts
        ' and stock updates.
        Dim transaction As OleDbTransaction = Nothing
        ' Nothing is written unless isValid is true. Any exception from converting form text to
        ' numbers, or from the database, goes to the Catch below.
        Try
            ' qty holds the stock of the batch last read and ordId that batch's OrderID. Both are
            ' declared once, so they carry over from one grid row to the next.
            Dim qty, ordId As Integer
            Dim reader As OleDbDataReader
            ' isMatch is set when a pass of the batch loop below empties a batch without covering
            ' the rest of the row's quantity.
            Dim isMatch As Boolean = False
            Dim connection As New OleDbConnection(My.Settings.dbRalviNexConnectionString)
            Dim command As New OleDbCommand
            Dim sql As String
            command.Connection = connection
            connection.Open()

            If isValid = True Then
                ' Every later statement must run under this transaction, which is why each command
                ' created further down has it assigned again.
                transaction = connection.BeginTransaction()
                command.Transaction = transaction
                ' Read again: a deposit saved since the form loaded has taken the number shown.
                fldInvoiceNo.Text = ReturnInvoiceNo()

                Dim descriptio As String = ""
                Dim customerID As Integer = 0
                Dim disAmount As Double = 0
                Dim total As Double = 0

                ' The narration prefix follows the mode: index 1 is purchase return and index 0 is
                ' sale.
                If Me.comboBoxProdMode.SelectedIndex = 1 Then
                    descriptio = "PurRet: "
                Else
                    descriptio = "Sale: "
                End If
                descriptio = descriptio & "Inv. #" & fldInvoiceNo.Text & " "

                ' One narration covers all rows. For example, it starts "Sale: Inv. #15 " and then
                ' adds, for each row, cell 2, cell 4 and "Qty. " with cell 8, joined by " + ".
                For Each row As DataGridViewRow In DataGridView1.Rows
                    descriptio = descriptio & row.Cells(2).Value.ToString & " " & row.Cells(4).Value.ToString & " Qty. " & row.Cells(8).Value.ToString
                    If row.Index < DataGridView1.Rows.Count Then
                        descriptio = descriptio & " + "
                    End If
                Next

                ' customerID stays 0 for walk-in customers. total becomes the CashReceived column:
                ' 0 for a registered customer in sale mode, the new total for a registered
                ' customer in return mode, and the cash-received field otherwise.
                If rbtnCustReg.Checked = True And Me.comboBoxProdMode.SelectedIndex = 0 Then
                    customerID = Convert.ToInt32(Me.fldCustomerName.SelectedValue)
                    total = 0
                ElseIf rbtnCustReg.Checked = True And Me.comboBoxProdMode.SelectedIndex = 1 Then
                    customerID = Convert.ToInt32(Me.fldCustomerName.SelectedValue)
                    total = Convert.ToDouble(Me.fldNewTotal.Text)
                Else
                    total = Convert.ToDouble(Me.fldCashReceived.Text)
                End If
                ' The discount stays 0 when the field is empty or a single space. Any other text
                ' must parse as a number, or the whole save fails and rolls back.
                If (Me.fldDisAmount.Text <> "") And (Me.fldDisAmount.Text <> " ") Then
                    disAmount = Convert.ToDouble(Me.fldDisAmount.Text)
                End If

                ' OleDb binds ? placeholders by position, not by name, so the AddWithValue calls
                ' below must stay in the order CustomerName, City, ContactNo, Narration.
                sql = "INSERT INTO SaleInvoice (InvoiceDate, CustomerName, CustomerID, City, ContactNo, Narration, TotalAmount, Discount, CashReceived, Balance)" & _
                      " VALUES ('" & fldInvoiceDate.Value & "', ?, " & customerID & ", ?, ?, ?, " & _
                      Convert.ToDouble(fldTotalAmount.Text) & ", " & disAmount & ", " & total & ", " & Convert.ToDouble(fldBalance.Text) & ")"

                command.CommandText = sql
                command.Parameters.AddWithValue("@CustomerName", fldCustomerName.Text)
                command.Parameters.AddWithValue("@City", fldCity.Text)
                command.Parameters.AddWithValue("@ContactNo", fldContactNo.Text)
                command.Parameters.AddWithValue("@Narration", descriptio)
                command.ExecuteNonQuery()
                ' The same command object is reused for the next statements, so its parameters are
                ' cleared to stop them binding to later placeholders.
                command.Parameters.Clear()

                newCustomer = False

                If DataGridView1.Rows.Count <> 0 Then
                    For Each r As DataGridViewRow In DataGridView1.Rows
                        If r.Cells(1).RowIndex < DataGridView1.Rows.Count Then
                            isSerialized = False
                            ' Any ProductIdentity row for this product marks it as serialized.
                            ' That switches stock handling from deducting quantities to flagging
                            ' individual serials.
                            sql = "SELECT * FROM ProductIdentity WHERE ProductID = " & Convert.ToInt32(r.Cells(1).Value)
                            command.CommandText = sql
                            reader = command.ExecuteReader
                            While reader.Read
                                If reader.HasRows Then
                                    isSerialized = True
                                    Exit While
                                End If
                            End While
                            reader.Close()
                            If isSerialized Then
                                ' Update Identity and get OrderID to deduct from
                                sql = "SELECT ProductID, OrderID, SerialNo FROM TempProdDetail2 WHERE ProductID = " & Convert.ToInt32(r.Cells(1).Value)
                                ' Each TempProdDetail2 row for this product supplies one serial
                                ' number and the OrderID it belongs to, and each row is processed
                                ' in turn.
                                command.CommandText = sql
                                reader = command.ExecuteReader
                                While reader.Read
                                    ' Status = false in the WHERE clause means a serial already
                                    ' marked true keeps its earlier InvoiceNo.
                                    sql = "UPDATE ProductIdentity SET InvoiceNo = " & Convert.ToInt32(fldInvoiceNo.Text) & ", Status = true WHERE SerialNo = ? AND Status = false"
                                    ' The reader is still open on the previous command, so the
                                    ' update runs on a new command bound to the same connection
                                    ' and transaction.
                                    command = New OleDbCommand(sql, connection)
                                    command.Transaction = transaction
                                    command.Parameters.AddWithValue("@SerialNo", reader.Item(2).ToString)
                                    command.ExecuteNonQuery()
                                    command.Parameters.Clear()
                                    prodId = Convert.ToInt32(reader.Item(0).ToString)
                                    ordId = Convert.ToInt32(reader.Item(1).ToString)
                                    ' In return mode each serial adds a PurchaseReturn row of
                                    ' quantity 1, using cell 7 as the amount, plus a Ledger row
                                    ' flagged PurchaseReturn that credits fldNewTotal.
                                    If comboBoxProdMode.SelectedIndex = 1 Then
                                        sql = "INSERT INTO PurchaseReturn (ProductID, OrderID, AmountReturned, ReturnDate, Quantity, SerialNo) VALUES (" & prodId & ", " & ordId & ", " & Convert.ToInt32(r.Cells(7).Value) & ", '" & fldInvoiceDate.Value & "', 1, ?)"
                                        command.CommandText = sql
                                        command.Parameters.AddWithValue("@SerialNo", reader.Item(2).ToString)
                                        command.ExecuteNonQuery()
                                        command.Parameters.Clear()

                                        descriptio = "PurRet: Inv. " & fldInvoiceNo.Text & " " & r.Cells(2).Value.ToString & " " & r.Cells(4).Value.ToString

                                        sql = "INSERT INTO Ledger (VendorName, VenderID, LedgerDate, Narration, Debit, Credit, PurchaseReturn) VALUES (?, " _
                                    & customerID & ", '" & fldInvoiceDate.Value & "', ?, " _
                                    & "0, " & Convert.ToDouble(fldNewTotal.Text) & ", true)"

                                        command.CommandText = sql
                                        command.Parameters.AddWithValue("@VendorName", fldCustomerName.Text)
                                        command.Parameters.AddWithValue("@Narration", descriptio)
                                        command.ExecuteNonQuery()
                                        command.Parameters.Clear()
                                    End If

                                    ' Stock for a serialized batch is recounted rather than
                                    ' decremented. Orders.Quantity becomes the number of this
                                    ' product's serials in that order still at Status false; for
                                    ' example, 5 serials with 2 now marked sold set Quantity to 3.
                                    sql = "SELECT COUNT(ProductID) FROM ProductIdentity WHERE ProductID = " & prodId & " AND OrderID = " & ordId & " AND Status = false"
                                    command.CommandText = sql
                                    Dim reader2 As OleDbDataReader = command.ExecuteReader
                                    While reader2.Read
                                        qty = Convert.ToInt32(reader2.Item(0).ToString)

                                        sql = "UPDATE Orders SET Quantity = " & qty & " WHERE ProductID = " & prodId & " AND OrderID = " & ordId
                                        command = New OleDbCommand(sql, connection)
                                        command.Transaction = transaction
                                        command.ExecuteNonQuery()
                                    End While
                                    reader2.Close()
                                End While
                                reader.Close()

                                ' This runs once per grid row, after all its serials are handled.
                                ' It uses the prodId and ordId of the last serial read, the grid
                                ' quantity from cell 8 and cell 7 as SalePrice.
                                sql = "INSERT INTO BridgeProductInvoice (ProductID, InvoiceID, OrderID, Quantity, SaleDate, SalePrice, UserID) VALUES (" & prodId & ", " & Convert.ToInt32(fldInvoiceNo.Text) _
                                      & ", " & ordId & ", " & Convert.ToInt32(r.Cells(8).Value) & ", '" & fldInvoiceDate.Value & "', " & Convert.ToInt32(r.Cells(7).Value) & ", " & PubVar.userID & ")"
                                command.CommandText = sql
                                command.ExecuteNonQuery()

                            Else
                                ' Get OrderID to deduct from
                                sql = "SELECT MIN(OrderID) AS MinOrderID FROM Orders WHERE ProductID = " & Convert.ToInt32(r.Cells(1).Value) & " AND Quantity>0 GROUP BY OrderID"
                                ' Looks for a batch of this product that still has stock; only the
                                ' first row returned is used.
                                command.CommandText = sql
                                reader = command.ExecuteReader
                                While reader.Read
                                    ordId = Convert.ToInt32(reader.Item(0).ToString)
                                    Exit While
                                End While
                                reader.Close()

                                ' qty becomes the stock left in the chosen batch.
                                sql = "SELECT Quantity FROM Orders WHERE OrderID = " & ordId & " AND Quantity>0"
                                command.CommandText = sql
                                reader = command.ExecuteReader
                                While reader.Read
                                    qty = Convert.ToInt32(reader.Item(0).ToString)
                                End While
                                reader.Close()

                                If comboBoxProdMode.SelectedIndex = 1 Then
                                    ' Return mode records the whole grid quantity against this
                                    ' first batch and credits the vendor's ledger with
                                    ' fldNewTotal.
                                    sql = "INSERT INTO PurchaseReturn (ProductID, OrderID, AmountReturned, ReturnDate, Quantity) VALUES (" & Convert.ToInt32(r.Cells(1).Value) & ", " & ordId & ", " & Convert.ToInt32(r.Cells(7).Value) & ", '" & fldInvoiceDate.Value & "', " & Convert.ToInt32(r.Cells(8).Value) & ")"
                                    command.CommandText = sql
                                    command.ExecuteNonQuery()

                                    descriptio = "PurRet: Inv. " & fldInvoiceNo.Text & " " & r.Cells(2).Value.ToString & " " & r.Cells(4).Value.ToString

                                    sql = "INSERT INTO Ledger (VendorName, VenderID, LedgerDate, Narration, Debit, Credit) VALUES (?, " _
                                & customerID & ", '" & fldInvoiceDate.Value & "', ?, " _
                                & "0, " & Convert.ToDouble(fldNewTotal.Text) & ")"

                                    command.CommandText = sql
                                    command.Parameters.AddWithValue("@VendorName", fldCustomerName.Text)
                                    command.Parameters.AddWithValue("@Narration", descriptio)
                                    command.ExecuteNonQuery()
                                    command.Parameters.Clear()
                                End If

                                ' When a single batch covers the row, its stock is reduced and one
                                ' bridge row is written. For example, a batch stock of 10 and a
                                ' grid quantity of 4 leave 6.
                                If qty >= Convert.ToInt32(r.Cells(8).Value) Then
                                    ' Update with difference
                                    sql = "UPDATE Orders SET Quantity = " & qty - Convert.ToInt32(r.Cells(8).Value) & " WHERE ProductID = " & Convert.ToInt32(r.Cells(1).Value) _
                                            & " AND OrderID = " & ordId
                                    command.CommandText = sql
                                    command.ExecuteNonQuery()

                                    sql = "insert into BridgeProductInvoice (ProductID, InvoiceID, OrderID, Quantity, SaleDate, SalePrice, UserID) values (" & Convert.ToInt32(r.Cells(1).Value) & ", " & Convert.ToInt32(fldInvoiceNo.Text) _
                                            & ", " & ordId & ", " & Convert.ToInt32(r.Cells(8).Value) & ", '" & fldInvoiceDate.Value & "', " & Convert.ToInt32(r.Cells(7).Value) & ", " & PubVar.userID & ")"
                                    command.CommandText = sql
                                    command.ExecuteNonQuery()
                                ElseIf qty < Convert.ToInt32(r.Cells(8).Value) Then
                                    ' Update with 0 and loop for more items
                                    While (True)
                                        sql = "UPDATE Orders SET Quantity = 0 WHERE ProductID = " & Convert.ToInt32(r.Cells(1).Value) _
                                            & " AND OrderID = " & ordId
                                        command.CommandText = sql
                                        command.ExecuteNonQuery()

                                        sql = "insert into BridgeProductInvoice (ProductID, InvoiceID, OrderID, Quantity, SaleDate, SalePrice, UserID) values (" & Convert.ToInt32(r.Cells(1).Value) & ", " & Convert.ToInt32(fldInvoiceNo.Text) _
                                            & ", " & ordId & ", " & qty & ", '" & fldInvoiceDate.Value & "', " & Convert.ToInt32(r.Cells(7).Value) & ", " & PubVar.userID & ")"
                                        command.CommandText = sql
                                        command.ExecuteNonQuery()

                                        ' Without an initialiser it keeps its value from the pass
                                        ' before, which isMatch says emptied a batch too.
                                        Dim neededQty As Integer
                                        ' On the first pass this subtracts from the grid quantity;
                                        ' after a pass that emptied a batch, it subtracts from the
                                        ' amount still needed.
                                        neededQty = If(isMatch, neededQty, Convert.ToInt32(r.Cells(8).Value)) - qty

                                        'Loop for Other Orders
                                        sql = "SELECT MIN(OrderID) AS MinOrderID FROM Orders WHERE ProductID = " & Convert.ToInt32(r.Cells(1).Value) & " AND Quantity>0"
                                        command.CommandText = sql
                                        reader = command.ExecuteReader
                                        While reader.Read
                                            ordId = Convert.ToInt32(reader.Item(0).ToString)
                                            Exit While
                                        End While
                                        reader.Close()

                                        sql = "SELECT Quantity FROM Orders WHERE OrderID = " & ordId & " AND Quantity>0"
                                        command.CommandText = sql
                                        reader = command.ExecuteReader
                                        While reader.Read
                                            qty = Convert.ToInt32(reader.Item(0).ToString)
                                        End While
                                        reader.Close()

                                        ' if Available Qty is more than needed Qty
                                        If qty >= neededQty Then
                                            ' Only the remainder still needed is recorded against
                                            ' this batch, and this branch ends the loop.
                                            sql = "insert into BridgeProductInvoice (ProductID, InvoiceID, OrderID, Quantity, SaleDate, SalePrice, UserID) values (" & Convert.ToInt32(r.Cells(1).Value) & ", " & Convert.ToInt32(fldInvoiceNo.Text) _
                                                    & ", " & ordId & ", " & neededQty & ", '" & fldInvoiceDate.Value & "', " & Convert.ToInt32(r.Cells(7).Value) & ", " & PubVar.userID & ")"
                                            command.CommandText = sql
                                            command.ExecuteNonQuery()

                                            ' isMatch is true only after a pass that emptied a
                                            ' batch. The batch keeps qty minus neededQty either
                                            ' way, and the flag is cleared.
                                            If isMatch Then
                                                sql = "UPDATE Orders SET Quantity = " & qty - neededQty & " WHERE ProductID = " & Convert.ToInt32(r.Cells(1).Value) _
                                                        & " AND OrderID = " & ordId
                                                isMatch = False
                                            Else
                                                sql = "UPDATE Orders SET Quantity = " & qty - neededQty & " WHERE ProductID = " & Convert.ToInt32(r.Cells(1).Value) _
                                                        & " AND OrderID = " & ordId
                                            End If
                                            command.CommandText = sql
                                            command.ExecuteNonQuery()

                                            Exit While

                                        Else
                                            ' Here the batch is only zeroed. Its bridge row, for
                                            ' its full qty, is written at the top of the next
                                            ' pass, which also zeroes it again.
                                            sql = "UPDATE Orders SET Quantity = 0 WHERE ProductID = " & Convert.ToInt32(r.Cells(1).Value) _
                                                 & " AND OrderID = " & ordId
                                            command.CommandText = sql
                                            command.ExecuteNonQuery()

                                            isMatch = True
                                        End If
                                    End While
                                End If
                            End If
                        End If
                    Next
                End If
                ' The commit happens only after every grid row has gone through. The message then
                ' shows the invoice number that was saved.
                transaction.Commit()
                connection.Close()
                MsgBox("Invoice No. '" & fldInvoiceNo.Text & "' Saved" & Environment.NewLine _
                           & "Customer Name: " & fldCustomerName.Text, MsgBoxStyle.Information Or MsgBoxStyle.OkOnly, "Ixrodor - Point of Sale")
            Else
            End If
        Catch ex As Exception
            ' Every failure ends here with the full exception text, and the work already done is
            ' undone.
            If transaction IsNot Nothing Then transaction.Rollback()
            MsgBox(ex.ToString(), MsgBoxStyle.Exclamation Or MsgBoxStyle.OkOnly, "Ixrodor - Point of Sale")
        End Try
    End Sub

    ''' <summary>
    ''' Reload the gridview and sort the table by product name
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub LoadGridView()
        ' Reloads temProductDetails from the database, then sorts the grid descending on its
        ' second column so the highest values come first.
        Me.TemProductDetailsTableAdapter.Fill(Me.DbRalviNexDataSet.temProductDetails)
        Me.DataGridView1.Sort(Me.DataGridView1.Columns(1), System.ComponentModel.ListSortDirection.Descending)

        Me.DataGridView1.Refresh()
        Me.DataGridView2.Refresh()
    End Sub

    ''' <summary>
    ''' Check for the available quantity against the requested quantity
    ''' </summary>
    ''' <param name="gridQuantity"> Quantity of Product entered at the time of sale</param>
    ''' <remarks></remarks>
    Private Sub CheckQuantity(ByVal gridQuantity As Integer)
        Try
            ' GetQuantity runs for the form's productID before the subtraction, so quantity ends
            ' as whatever GetQuantity left in it minus gridQuantity. Any failure is shown in a
            ' message and is not passed on.
            GetQuantity(productID)
            quantity = quantity - gridQuantity
        Catch ex As Exception
            MsgBox(ex.ToString(), MsgBoxStyle.Exclamation Or MsgBoxStyle.OkOnly, "Ixrodor - Point of Sale")
        End Try
    End Sub

    ' Function to change ComboBox's Index programmaticaly
    ''' <summary>
    ''' Change the SelectedIndex of ComboBox
    ''' </summary>
    ''' <param name="comboBox">ComboBox to change Index</param>
    ''' <returns>Returns the ComboBox Index the was selected</returns>
    ''' <remarks></remarks>
    Private Function ChangeComboBoxIndex(ByVal comboBox As ComboBox) As Integer
        ' FindString returns the first item that begins with the typed text, ignoring case, or -1
        ' when none does. Setting SelectedIndex to -1 clears the selection, and that same index is
        ' returned.
        Dim i As Integer = comboBox.FindString(comboBox.Text)
        comboBox.SelectedIndex = i
        Return i
    End Function

    Private Sub invoiceForm_Activated(sender As Object, e As System.EventArgs) Handles Me.Activated
        ' Refills the customer list every time the form is activated, so customers saved in other
        ' windows appear in the name box.
        Me.CustomersTableAdapter.FillBy(Me.DbRalviNexDataSet.Customers)
    End Sub

    Private Sub invoiceForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Column 6 is hidden from view, but its values stay in the grid.
        DataGridView1.Columns(6).Visible() = False
        Me.VendorInfoTableAdapter.Fill(Me.DbRalviNexDataSet.VendorInfo)
        Me.ProductNameTableAdapter.Fill(Me.DbRalviNexDataSet.ProductName)
        Me.CustomersTableAdapter.FillBy(Me.DbRalviNexDataSet.Customers)
        ' With ClearBeforeFill on, later fills of ProductIdentity replace its rows instead of
        ' adding to them.
        Me.ProductIdentityTableAdapter.ClearBeforeFill = True
        ' The invoice number shown when the form loads; InvoiceInsert reads it again and converts
        ' this label text to an integer.
        fldInvoiceNo.Text = ReturnInvoiceNo()
        dataEntry.Select()

        ' tableRemove and ProdDetails2Remove are called only when their temporary tables still
        ' hold rows, and both run before the grid is reloaded.
        If DbRalviNexDataSet.temProductDetails.Rows.Count > 0 Then
            tableRemove()
        End If
        If DbRalviNexDataSet.TempProdDetail2.Rows.Count > 0 Then
            ProdDetails2Remove()
        End If
        ' Setting DataSource to Nothing unbinds the customer box from the customer list filled
        ' above.
        fldCustomerName.DataSource = Nothing
        LoadGridView()

        ' The saved invoice size ticks the matching print menu item; any other value leaves all
        ' four unticked.
        Dim strinvoiceSize As String = PubVar.GetInvoiceSize()
        If strinvoiceSize = "Full Page" Then
            FullPageToolStripMenuItem.Checked = True
        ElseIf strinvoiceSize = "Half Page" Then
            HalfPageToolStripMenuItem.Checked = True
        ElseIf strinvoiceSize = "Receipt" Then
            ReceiptToolStripMenuItem.Checked = True
        ElseIf strinvoiceSize = "Blank Half Page" Then
            BlankHalfPageToolStripMenuItem.Checked = True
        End If

        ' PubVar.purchaseReturn is a one-shot request. It opens the form in return mode and is
        ' then reset, so the next opening starts in sale mode.
        If PubVar.purchaseReturn Then
            comboBoxProdMode.SelectedIndex = 1
            PubVar.purchaseReturn = False
        Else
            comboBoxProdMode.SelectedIndex = 0
        End If
    End Sub
End Class
