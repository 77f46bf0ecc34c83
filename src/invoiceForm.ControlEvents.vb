' Handles the invoice form's point-of-sale events: scanning a product into the sale, keeping cash,
' discount and balance in step, removing rows, choosing serial numbers, and filling in customer
' details. dataEntry_KeyPress matches the typed text against ProductDetails and ProductIdentity
' and sets the form-level productID and isSerialized. It then calls CheckQuantity or GetQuantity
' to set quantity, and barcode() when stock is left. The cash, discount and total handlers all
' read and write the shared total, newTotal, discount and cash fields and rewrite fldBalance, so
' setting one box's text can fire another handler. A click in DataGridView1 sets gridClickUpdate,
' and only then does the next CellValueChanged validate an edited price or quantity.
Imports System.Data.OleDb
Partial Public Class invoiceForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on every key but does work only on Enter. The text is tried as a ProductID, then as a
    ''' barcode, then as a serial number, in that order, and the result is left in productID and
    ''' isSerialized for the quantity and grid steps that follow.
    ''' </summary>
    Private Sub dataEntry_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles dataEntry.KeyPress
        Dim con As OleDbConnection = Nothing
        Try
            If e.KeyChar = vbCr Then
                If dataEntry.Text <> "" Then
                    prodId = dataEntry.Text
                    Dim productNo As Integer = 0
                    Dim SerialNoExists As Boolean = False
                    isSerialized = False

                    ' The connection stays open through all three lookups and is closed on each
                    ' way out, including the Catch block.
                    con = New OleDbConnection(My.Settings.dbRalviNexConnectionString)
                    Dim cmd As New OleDbCommand
                    Dim query As String
                    cmd.Connection = con
                    con.Open()

                    ' Check if Product exists
                    query = "SELECT ProductID FROM ProductDetails WHERE CStr(ProductID) = ? OR ProdBarcode = ? OR ProductID IN (SELECT ProductID FROM ProductIdentity WHERE SerialNo = ?)"
                    cmd.CommandText = query
                    ' OleDb placeholders are positional, so the same value is added once for each
                    ' of the three "?" marks, in order.
                    cmd.Parameters.AddWithValue("?", prodId)
                    cmd.Parameters.AddWithValue("?", prodId)
                    cmd.Parameters.AddWithValue("?", prodId)
                    Dim dreader As OleDbDataReader = cmd.ExecuteReader
                    ' The typed text must match an existing ProductID, barcode or serial before the
                    ' barcode and serial lookups run; otherwise the method stops here.
                    If Not dreader.HasRows Then
                        MsgBox("Product does not exist!", MsgBoxStyle.Exclamation, "Ixrodor - Point of Sale")
                        dreader.Close()
                        con.Close()
                        Exit Sub
                    End If
                    dreader.Close()
                    ' Index 2 is removed before index 1 so both indexes stay valid. This leaves
                    ' only the first parameter, which matches the single placeholder in the
                    ' barcode query.
                    cmd.Parameters.RemoveAt(2)
                    cmd.Parameters.RemoveAt(1)
                    query = "select ProductID from ProductDetails where ProdBarcode = ?"
                    cmd.CommandText = query
                    dreader = cmd.ExecuteReader
                    ' If several products share the barcode, the last row read sets productNo.
                    ' SerialNoExists becomes True whenever the text matched a barcode.
                    While dreader.Read

                        If (dreader.HasRows) Then
                            productNo = Convert.ToInt32(dreader(0).ToString())
                            SerialNoExists = True
                        End If
                    End While
                    dreader.Close()
                    ' For a barcode match, the query looks for any unsold (Status = false) serial
                    ' of that product. The integer productNo is built into the SQL, so the
                    ' parameter is cleared. Otherwise the one remaining parameter fills the
                    ' SerialNo placeholder, so the text is treated as a serial number.
                    If SerialNoExists = True Then
                        query = "select ProductID from ProductIdentity where ProductID = " & productNo & " AND Status = false"
                        cmd.Parameters.Clear()
                    Else
                        query = "select ProductID from ProductIdentity where SerialNo = ? AND Status = false"
                    End If
                    cmd.CommandText = query
                    ' When no row matches, ExecuteScalar returns Nothing and Convert.ToInt32 turns
                    ' it into 0.
                    Dim proId As Integer = Convert.ToInt32(cmd.ExecuteScalar)

                    ' A result of 0 means no unsold serial was found. productID then falls back to
                    ' the barcode's product or to the typed text itself. For example, if barcode
                    ' 5012 maps to product 42 and it has no free serials, productID becomes 42 and
                    ' isSerialized stays False.
                    If proId = 0 Then
                        If SerialNoExists = True Then
                            productID = productNo
                        Else
                            productID = prodId
                        End If

                    End If
                    ' Capture Product ID
                    dreader = cmd.ExecuteReader
                    While dreader.Read
                        If (dreader.HasRows) Then
                            productID = Convert.ToInt32(dreader.Item("ProductID").ToString())
                            isSerialized = True
                        End If
                    End While
                    dreader.Close()
                    con.Close()

                    ' Check if Product already exists in Grid1, so add requested Qty.
                    If DataGridView1.Rows.Count > 0 Then
                        For Each row As DataGridViewRow In DataGridView1.Rows()
                            If row.Cells(1).Value = productID.ToString Then
                                prodPresent = True
                                gridQuantity = row.Cells(8).Value
                                Exit For
                            Else
                                prodPresent = False
                            End If
                        Next

                    End If

                    ' Capture Quantity
                    If prodPresent = True Then
                        CheckQuantity(gridQuantity)
                    Else
                        GetQuantity(productID)
                    End If

                    'If Quantity reaches 0, execute Product Not Available calls
                    If quantity = 0 Then
                        prodNotAvailable = True
                        MsgBox("Product " & productID & " out of Stock!", MsgBoxStyle.Exclamation, "Ixrodor - Point of Sale")
                    Else
                        prodNotAvailable = False
                    End If

                    If prodNotAvailable = False Then
                        lblQuantity.Visible = True
                        lblQuantity.ForeColor = Drawing.Color.Black
                        barcode()
                        ' Shows the stock left after this item. For example, a quantity of 5 shows
                        ' "4 remaining in Stock". The subtraction binds tighter than &, so it runs
                        ' before the text is joined.
                        lblQuantity.Text = quantity - 1 & " remaining in Stock"
                        ' Clear Total to overcome summation bug
                        total = 0
                        ' Writing fldTotalAmount fires fldTotalAmount_TextChanged, which copies
                        ' the value into fldNewTotal.
                        fldTotalAmount.Text = total.ToString
                    End If
                Else
                    ' Enter on an empty box stays silent right after an out-of-stock scan, and
                    ' prompts for input otherwise.
                    If prodNotAvailable = True Then
                        Exit Sub
                    Else
                        MsgBox("Please enter a valid Product ID or Serial Number to continue!", MsgBoxStyle.Exclamation, "Ixrodor - Point of Sale")
                    End If
                End If
            End If
        Catch ex As Exception
            ' Any failure in the lookups or conversions closes the connection and shows the same
            ' prompt used for empty input.
            If con IsNot Nothing Then con.Close()
            MsgBox("Please enter a valid Product ID or Serial Number to continue!", MsgBoxStyle.Exclamation, "Ixrodor - Point of Sale")
        End Try
    End Sub

    ''' <summary>
    ''' Works out the balance as the amount due minus the cash received. The amount due is newTotal
    ''' when it is non-zero and total otherwise. The cash box turns Tomato whenever cash differs
    ''' from the amount due. For example, with total 500, no discount and cash 600, the balance is
    ''' -100.00 and the box turns Tomato.
    ''' </summary>
    Private Sub fldCashReceived_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles fldCashReceived.TextChanged
        ' With On Error Resume Next, a non-numeric entry that makes CDbl or Convert throw skips to
        ' the next statement instead of leaving the handler.
        On Error Resume Next
        If fldDisAmount.Text = "" Then
            ' An empty discount box is set to 0. This assignment fires fldDisAmount_TextChanged.
            fldDisAmount.Text = 0
        End If
        If fldCashReceived.Text = "" Or CDbl(fldCashReceived.Text) = 0 Then
            fldCashReceived.BackColor() = Color.Tomato
            ' An empty or zero cash entry counts as no payment, so the balance shows the full
            ' amount due.
            cash = 0

            ' Changes the value of Balance textbox based on whether discount is/is not applied
            If fldDisAmount.Text = "" Or CDbl(fldDisAmount.Text) = 0 Then
                fldBalance.Text = total.ToString
            Else
                fldBalance.Text = newTotal.ToString
            End If
        Else
            fldCashReceived.BackColor = Color.FromName("InactiveBorder")
            cash = Convert.ToDouble(fldCashReceived.Text)

            ' Adds functionality for setting the background and keeps account of balance
            ' based on discount values and if statement for newTotal != 0 is introduced to manage
            ' dataflow during postEditDataLoad
            If newTotal <> 0 Then
                fldBalance.Text = newTotal - cash
                If cash < newTotal Or cash > newTotal Then
                    fldCashReceived.BackColor = Color.Tomato
                Else
                    fldCashReceived.BackColor = Color.FromName("InactiveBorder")
                End If
            Else
                If newTotal = 0 Then
                    fldBalance.Text = total - cash
                    If cash < total Or cash > total Then
                        fldCashReceived.BackColor = Color.Tomato
                    Else
                        fldCashReceived.BackColor = Color.FromName("InactiveBorder")
                    End If
                End If
            End If
        End If

        ' Every path ends by showing the balance with two decimals, so -100 becomes "-100.00".
        fldBalance.Text = Format(CDbl(fldBalance.Text), "#0.00")
    End Sub

    ''' <summary>
    ''' Saves only when the customer name and cash boxes are neither empty nor a single space and
    ''' saveInvoice is True. And evaluates every operand, not just up to the first False one. After
    ''' InvoiceInsert, the form is cleared and the next invoice number is shown.
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        If fldCustomerName.Text <> "" And fldCashReceived.Text <> "" And fldCustomerName.Text <> " " And fldCashReceived.Text <> " " And saveInvoice = True Then
            InvoiceInsert()

            ClearFields()
            fldInvoiceNo.Text = ReturnInvoiceNo()
        Else
            MsgBox("Please enter values in required fields!", MsgBoxStyle.Exclamation, "Ixrodor - Point of Sale")
        End If
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        ' PointToClient turns the screen cursor position into button coordinates, so the print
        ' menu opens where the button was clicked.
        menuPrint.Show(btnPrint, btnPrint.PointToClient(Cursor.Position), ToolStripDropDownDirection.BelowRight)
    End Sub

    Private Sub btnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit.Click
        Dim checkInv As New MyFunctions
        ' The edit form opens only when CheckInvoice reports at least one invoice to edit.
        If checkInv.CheckInvoice = True Then
            editinvoiceForm.Show()
        Else
            MsgBox("There are no Invoices to edit! Create an Invoice first", MsgBoxStyle.Information, "Ixrodor - Point of Sale")
        End If
    End Sub

    Private Sub btnAddCustomer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddCustomer.Click
        ' PubVar.loadCustomers is set before venderForm is shown.
        PubVar.loadCustomers = True
        venderForm.Show()
    End Sub

    Private Sub btnReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReset.Click
        Dim resultPressed As Integer
        resultPressed = MessageBox.Show("Are you sure you want to reset all data?", "Ixrodor - Point of Sale", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        If resultPressed = DialogResult.Yes Then
            ' resetClick is True only while this ClearFields call runs, and is reset right after
            ' it.
            resetClick = True
            ClearFields()
            resetClick = False
        End If
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' The temporary tables are emptied before Dispose closes the form.
        tableRemove()
        ProdDetails2Remove()
        Me.Dispose()
    End Sub

    ' Event Handler for Textbox that displays Total values after each row add operation and updates
    ' the new total field used for the discount calculation
    Private Sub fldTotalAmount_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles fldTotalAmount.TextChanged
        ' An empty total is ignored, so fldNewTotal keeps its last value.
        If fldTotalAmount.Text <> "" Then
            fldNewTotal.Text = fldTotalAmount.Text
        End If
    End Sub

    ''' <summary>
    ''' Works in two passes over DataGridView1, where column 0 is the row's checkbox. The first pass
    ''' only counts checked rows, to refuse an empty selection before asking. After the user
    ''' confirms, the second pass deletes each checked row from temProductDetails and from the grid,
    ''' and takes its column 7 value off the total.
    ''' </summary>
    Private Sub btnRemove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRemove.Click
        Try
            selectAll = False
            Dim resultPressed As Integer
            Dim selectCheck As Integer
            Dim selectClick As Integer = 0 ' Integer variable to operate messagebox

            selectCheck = 0
            For selectCheck = DataGridView1.Rows.Count - 1 To 0 Step -1
                If DataGridView1.Rows(selectCheck).Cells(0).Value = True Then
                    selectClick += 1
                Else
                End If
            Next
            If selectClick > 0 Then
            Else
                MessageBox.Show("Please select an Item to Remove!", "Ixrodor - Point of sale", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Exit Sub
            End If

            resultPressed = 0
            selectCheck = 0
            resultPressed = MessageBox.Show("Are you sure you want to remove the selected Item(s)?", "Ixrodor - Point of sale", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If resultPressed = DialogResult.Yes Then
                Dim con As New OleDbConnection(My.Settings.dbRalviNexConnectionString)
                Dim selectCount As Integer = 0
                selectCheck = DataGridView1.Rows.Count - 1
                ' Rows are walked from last to first because RemoveAt shifts the rows after it up.
                ' If rows 1 and 3 are checked, row 3 goes first, and index 1 still points at the
                ' original row 1.
                While selectCheck >= 0

                    If selectAll = True Then
                        DataGridView1.Rows.RemoveAt(selectCheck)
                        DbRalviNexDataSet.temProductDetails.Clear()
                        DataGridView1.Sort(DataGridView1.Columns(1), System.ComponentModel.ListSortDirection.Descending)
                        DataGridView1.Refresh()
                    Else
                        If DataGridView1.Rows(selectCheck).Cells(0).Value = True Then
                            ' Only a positive column 7 value is subtracted. It is converted to
                            ' Int32 before being taken off total.
                            If Convert.ToInt32(DataGridView1.Rows(selectCheck).Cells(7).Value) > 0 Then
                                total -= Convert.ToInt32(DataGridView1.Rows(selectCheck).Cells(7).Value)
                                fldTotalAmount.Text = total.ToString
                            End If

                            Dim rowProductId As Integer = DataGridView1.Rows(selectCheck).Cells(1).Value.ToString
                            con.Open()
                            ' The delete matches on ProductID, so every temProductDetails row with
                            ' that ID is removed. OleDb ignores the @ProdID name and binds by
                            ' position.
                            Dim query As String = "delete from temProductDetails where ProductID = @ProdID"
                            Dim cmd As New OleDb.OleDbCommand(query, con)
                            cmd.Parameters.AddWithValue("@ProdID", rowProductId)
                            cmd.ExecuteNonQuery()
                            con.Close()
                            DataGridView1.Rows.RemoveAt(selectCheck)
                            ProdDetails2Remove()
                            ' After the delete, temProductDetails is refilled from the database
                            ' and DataGridView2 is emptied, so the removed product's serials are
                            ' no longer shown.
                            TemProductDetailsTableAdapter.Fill(DbRalviNexDataSet.temProductDetails)
                            DataGridView2.DataSource = Nothing
                            DataGridView2.Refresh()
                            selectCount += 1
                            isValid = False
                        End If
                    End If
                    selectCheck -= 1
                End While
                ' selectCount counts only rows actually removed in the second pass.
                If selectCount < 1 Then ' if user clicks yes but doesn't select any item
                    MessageBox.Show("You did not select any Item", "Ixrodor - Point of sale", MessageBoxButtons.OK, MessageBoxIcon.Question)
                End If
            ElseIf resultPressed = DialogResult.None Then
            End If
        Catch ex As Exception
            ' Shows the full exception text, including the stack trace.
            MsgBox(ex.ToString, MsgBoxStyle.Exclamation, "Ixrodor - Point of Sale")
        End Try
    End Sub

    ''' <summary>
    ''' A positive discount makes newTotal = total - discount. Otherwise newTotal is reset to total
    ''' and the box to 0. The balance is then newTotal minus the cash received. For example, total
    ''' 1000, discount 150 and cash 900 give newTotal 850.00 and balance -50.00.
    ''' </summary>
    Private Sub fldDisAmount_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles fldDisAmount.TextChanged
        ' A non-numeric discount or an empty cash box makes a conversion throw. Execution carries
        ' on at the next statement.
        On Error Resume Next
        If fldDisAmount.Text <> "" AndAlso Convert.ToDouble(fldDisAmount.Text) > 0 Then
            discount = Convert.ToDouble(fldDisAmount.Text)
            newTotal = total - discount
        Else
            ' Code block to bring newTotal back to total if discount is taken back to 0
            If Convert.ToDouble(fldDisAmount.Text) = 0 Or fldDisAmount.Text = "" Then
                ' The Double 0.00 is written as the text "0".
                fldDisAmount.Text = 0.00
                newTotal = total
                discount = 0
            End If
        End If

        fldNewTotal.Text = newTotal.ToString
        ' fldNewTotal is set first and then reformatted to two decimals, so both boxes end up
        ' shown with two decimals.
        fldBalance.Text = (newTotal - Convert.ToDouble(fldCashReceived.Text))
        fldNewTotal.Text = Format(CDbl(fldNewTotal.Text), "#0.00")
        fldBalance.Text = Format(CDbl(fldBalance.Text), "#0.00")
    End Sub

    Private Sub btnUpdatePrice_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpdatePrice.Click
        UpdatePrice()
    End Sub

    ''' <summary>
    ''' Ticks or unticks a serial number for the product selected in DataGridView1. Column 0 is the
    ''' tick box and column 1 the serial number. Unticking deletes that serial from TempProdDetail2.
    ''' Ticking copies its unsold ProductIdentity row into TempProdDetail2, but only while the
    ''' ticked count stays within the quantity in column 8 of the selected product row. For example,
    ''' with quantity 2 and two serials already ticked, a third click is reverted and a message is
    ''' shown.
    ''' </summary>
    Private Sub DataGridView2_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView2.CellClick
        Try
            ' The ticked count is rebuilt from zero on every click.
            checkedRows = 0
            If DataGridView2.RowCount > 0 And DataGridView1.SelectedRows.Count > 0 Then
                Dim con As New OleDbConnection(My.Settings.dbRalviNexConnectionString)
                Dim cmd As New OleDbCommand
                Dim query As String
                cmd.Connection = con
                con.Open()
                ' temporarily store purchased serial no in TempProdDetail2 table
                If DataGridView2.CurrentRow.Cells(0).Value = True Then
                    DataGridView2.CurrentRow.Cells(0).Value = False
                    checkedRows -= 1
                    query = "DELETE * FROM TempProdDetail2 WHERE SerialNo = ?"
                    cmd.CommandText = query
                    cmd.Parameters.AddWithValue("?", DataGridView2.CurrentRow.Cells(1).Value.ToString)
                    cmd.ExecuteNonQuery()
                    con.Close()
                    Exit Sub
                End If
                DataGridView2.CurrentRow.Cells(0).Value = True

                ' The count is taken after the current row is ticked, so it includes this click.
                For Each row As DataGridViewRow In DataGridView2.Rows
                    If Convert.ToBoolean(row.Cells(0).Value) Then
                        checkedRows += 1
                    End If
                Next row
                If checkedRows = 0 Then
                    MsgBox("Please select serial numbers of purchased products to continue!", MsgBoxStyle.Information, "Ixrodor - Point of Sale")
                Else
                    If checkedRows <= Convert.ToInt32(DataGridView1.SelectedRows(0).Cells(8).Value) Then
                        ' INSERT ... SELECT copies the row only while Status is false, so a serial
                        ' already sold adds nothing.
                        query = "INSERT INTO TempProdDetail2(ProductID, OrderID, SerialNo) SELECT ProductID, OrderID, SerialNo FROM ProductIdentity WHERE SerialNo = ? AND Status = false"
                        cmd.CommandText = query
                        cmd.Parameters.AddWithValue("?", DataGridView2.CurrentRow.Cells(1).Value.ToString)
                        cmd.ExecuteNonQuery()
                        con.Close()
                        cmd.Dispose()
                    Else
                        DataGridView2.CurrentRow.Cells(0).Value = False
                        con.Close()
                        MsgBox("You cannot select more products than the quantity specified!", MsgBoxStyle.Information, "Ixrodor - Point of Sale")
                    End If
                End If
            Else
                MsgBox("Please select Product first then select Serial number(s)!", MsgBoxStyle.Information, "Ixrodor - Point of Sale")
            End If
        Catch ex As Exception
            MsgBox(ex.ToString, MsgBoxStyle.Exclamation, "Ixrodor - Point of Sale")
        End Try
    End Sub

    ''' <summary>
    ''' Fills in contact number and city only for a registered customer. Mode index 0 reads from
    ''' Customers and index 1 from VendorInfo. A found record locks both boxes. In any other case,
    ''' or when no record matches, the boxes stay empty and editable.
    ''' </summary>
    Private Sub fldCustomerName_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles fldCustomerName.SelectedIndexChanged
        ' If SelectedValue cannot be converted or the query fails, execution moves on to the next
        ' statement instead of raising an error.
        On Error Resume Next
        invCustName = False
        fldContactNo.Enabled = True
        fldCity.Enabled = True
        fldContactNo.Text = ""
        fldCity.Text = ""
        Dim partyID As Integer
        Dim cmd As New OleDbCommand
        Dim con As New OleDbConnection(My.Settings.dbRalviNexConnectionString)
        cmd = New OleDbCommand
        cmd.Connection = con
        con.Open()
        Dim query As String

        If comboBoxProdMode.SelectedIndex = 0 And rbtnCustReg.Checked = True Then
            partyID = Convert.ToInt32(fldCustomerName.SelectedValue)
            ' partyID is an Integer, so only a number is joined into the SQL.
            query = "SELECT Contact, City FROM Customers WHERE CustomerID = " & partyID
            cmd.CommandText = query
            Dim dreader As OleDbDataReader = cmd.ExecuteReader
            While dreader.Read
                fldContactNo.Text = dreader.Item(0).ToString
                fldCity.Text = dreader.Item(1).ToString
                fldContactNo.Enabled = False
                fldCity.Enabled = False
                ' Only the first matching row is used.
                Exit While
            End While
            dreader.Close()
            con.Close()
        ElseIf comboBoxProdMode.SelectedIndex = 1 And rbtnCustReg.Checked = True Then
            partyID = Convert.ToInt32(fldCustomerName.SelectedValue)
            query = "SELECT fldOwnerMobile, fldCity FROM VendorInfo WHERE CID = " & partyID
            cmd.CommandText = query
            Dim dreader As OleDbDataReader = cmd.ExecuteReader
            While dreader.Read
                fldContactNo.Text = dreader.Item(0).ToString
                fldCity.Text = dreader.Item(1).ToString
                fldContactNo.Enabled = False
                fldCity.Enabled = False
                Exit While
            End While
            dreader.Close()
            con.Close()
        Else
            con.Close()
        End If
    End Sub

    Private Sub btnDeposit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDeposit.Click
        Dim eligible As Boolean
        Dim checkCustDeposit As New OleDbConnection(My.Settings.dbRalviNexConnectionString)
        checkCustDeposit.Open()
        ' Any row in Customers makes the sale deposit form available. The rows are read only to
        ' set this flag.
        Dim query As String = "SELECT CustomerID FROM Customers"
        Dim cmd As New OleDbCommand(query, checkCustDeposit)
        Dim dReader As OleDbDataReader = cmd.ExecuteReader
        While dReader.Read
            If dReader.HasRows Then
                eligible = True
            End If
        End While
        dReader.Close()
        checkCustDeposit.Close()
        If eligible = True Then
            ' PubVar.saleDeposit is set before DepositForm is shown and focused.
            PubVar.saleDeposit = True
            DepositForm.Show()
            DepositForm.Select()
        Else
            MsgBox("Please add Customers first to maintain their ledgers!", MsgBoxStyle.Exclamation, "Ixrodor - Point of Sale")
        End If
    End Sub

    Private Sub DataGridView1_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        ' Setting gridClickUpdate lets the next CellValueChanged validate the edit. DisplaySerials
        ' then runs for the clicked row.
        gridClickUpdate = True
        DisplaySerials()
    End Sub

    Private Sub fldCustomerName_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles fldCustomerName.TextChanged
    End Sub

    ' Validates unit price and quantity edits in the grid and stores the new quantity
    Private Sub DataGridView1_CellValueChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellValueChanged
        Dim quant As Double = Nothing
        ' The flag is cleared at once, so only the first value change after a click is checked.
        ' Changes made by code, or later edits with no click in between, pass through unchecked.
        If gridClickUpdate = True Then
            gridClickUpdate = False
            If DataGridView1.RowCount > 0 Then
                ' Column 7 (unit price) must be numeric and not negative, so zero is accepted.
                ' Column 8 (quantity) must be numeric and greater than zero.
                If DataGridView1.CurrentCell.ColumnIndex = 7 Then
                    Try
                        If IsNumeric(DataGridView1.CurrentCell.Value) Then
                            DataGridView1.CurrentCell.ErrorText = Nothing
                            grid1Valid = True
                            quant = Convert.ToDouble(DataGridView1.CurrentCell.Value)
                            If quant < 0 Then
                                MsgBox("Please enter a positive amount!", MsgBoxStyle.Exclamation, "Ixrodor - Point of Sale")
                                DataGridView1.CurrentCell.ErrorText = "Enter correct amount"
                                grid1Valid = False
                            Else
                                DataGridView1.CurrentCell.ErrorText = Nothing
                                grid1Valid = True
                            End If
                        Else
                            MsgBox("Please enter a numeric value!", MsgBoxStyle.Exclamation, "Ixrodor - Point of Sale")
                            DataGridView1.CurrentCell.ErrorText = "Enter correct amount"
                            grid1Valid = False
                        End If

                    Catch ex As Exception
                        DataGridView1.CurrentCell.ErrorText = "Enter correct amount"
                        grid1Valid = False
                    End Try
                End If

                If DataGridView1.CurrentCell.ColumnIndex = 8 Then

                    Try

                        If IsNumeric(DataGridView1.CurrentCell.Value) Then
                            DataGridView1.CurrentCell.ErrorText = Nothing
                            grid1Valid = True
                            quant = Convert.ToDouble(DataGridView1.CurrentCell.Value)
                            If quant < 0 Or quant = 0 Then
                                MsgBox("Please enter a positive amount!", MsgBoxStyle.Exclamation, "Ixrodor - Point of Sale")
                                DataGridView1.CurrentCell.ErrorText = "Enter correct amount"
                                grid1Valid = False
                            Else
                                ' The stock checked is the edited row's product, not the last one added.
                                productID = Convert.ToInt32(DataGridView1.CurrentRow.Cells(1).Value)
                                ' Column 10 holds whether the row's product is serialized. It is
                                ' set before CheckQuantity runs.
                                isSerialized = DataGridView1.CurrentRow.Cells(10).Value
                                ' CheckQuantity gets the new quantity. A resulting quantity below
                                ' 0 is reported as out of stock. Otherwise the new quantity is
                                ' written to temProductDetails.
                                CheckQuantity(Convert.ToInt32(DataGridView1.CurrentRow.Cells(8).Value))
                                If quantity >= 0 Then
                                    DataGridView1.CurrentCell.ErrorText = Nothing
                                    grid1Valid = True
                                    Dim updateQty As New OleDb.OleDbConnection(My.Settings.dbRalviNexConnectionString)
                                    updateQty.Open()
                                    ' Both values are converted to Int32 before being joined, so
                                    ' only integers go into the SQL text.
                                    Dim updateQuant As String = "UPDATE temProductDetails SET Quantity = " & Convert.ToInt32(DataGridView1.CurrentRow.Cells(8).Value) & " WHERE ProductID = " & Convert.ToInt32(DataGridView1.CurrentRow.Cells(1).Value)
                                    Dim cmd1 As New OleDb.OleDbCommand(updateQuant, updateQty)
                                    cmd1.ExecuteNonQuery()
                                    updateQty.Close()
                                Else
                                    MsgBox("Item out of stock!", MsgBoxStyle.Exclamation, "Ixrodor - Point of Sale")
                                    DataGridView1.CurrentCell.ErrorText = "Item out of stock"
                                    grid1Valid = False
                                End If
                            End If
                        Else
                            MsgBox("Please enter a numeric value greater than 0!", MsgBoxStyle.Exclamation, "Ixrodor - Point of Sale")
                            DataGridView1.CurrentCell.ErrorText = "Enter correct amount"
                            grid1Valid = False
                        End If

                    Catch ex As Exception
                        MsgBox("Please enter a numeric value greater than 0!", MsgBoxStyle.Exclamation, "Ixrodor - Point of Sale")
                        DataGridView1.CurrentCell.ErrorText = "Enter correct amount"
                        grid1Valid = False
                    End Try
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Handling this event stops the grid's own error dialog from showing, so only this message
    ''' appears when a value cannot be stored in a cell.
    ''' </summary>
    Private Sub DataGridView1_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles DataGridView1.DataError

        MsgBox("Please enter a numeric value greater than 0!", MsgBoxStyle.Exclamation, "Ixrodor - Point of Sale")
    End Sub

    Private Sub DataGridView1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles DataGridView1.KeyPress
        ' KeyPress carries characters, so digits, the decimal point and the backspace character
        ' are let through.
        If Char.IsDigit(e.KeyChar) OrElse e.KeyChar = "."c OrElse e.KeyChar = ControlChars.Back Then
            e.Handled = False
        Else
            ' Setting Handled to True discards the character, so letters and the minus sign never
            ' reach the grid.
            e.Handled = True
        End If
    End Sub
End Class
