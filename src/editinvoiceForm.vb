' Loads one saved, non-deposit sale invoice by its number, lets the user record a further cash
' payment or remove items, and writes the results back to the OLE DB database. ShowInvoiceData
' fills the fields and the item grid. The TextChanged handlers of the total, new total and cash
' boxes then keep the on-screen balance in step with the class fields total, discount,
' cashReceived, cashRemaining and newTotal. SaveData writes the date, total, balance and received
' amount to saleInvoice, and btnPrint_Click does the same before opening the report.
' btnRemove_Click removes checked product rows or checked serials; the flags set by the two
' CellClick handlers choose the path, and serial removal uses the IDs recorded when a product row
' was last clicked, so a product row must be clicked first.
Imports System.Data.OleDb
Public Class editinvoiceForm

    ''' <summary>
    ''' Stored invoice amount before discount, as read from SaleInvoice.TotalAmount; the removal
    ''' paths reread it from the database and afterwards replace it with newTotal.
    ''' </summary>
    Dim total As Double
    Dim discount As Double
    Dim customerID As String
    Dim customerName As String
    ''' <summary>
    ''' Amount still owed, total - discount - cashReceived; a negative value means more has been
    ''' received than the discounted total.
    ''' </summary>
    Dim cashRemaining As Double
    ''' <summary>
    ''' Cash already recorded on the invoice when it was loaded; the cash box's TextChanged handler
    ''' adds the typed amount to this value, not to the previous keystroke's result.
    ''' </summary>
    Dim cashReceived As Double
    Dim newBalance As Double
    Dim tempBalance As Double
    Dim selectAll As Boolean
    Dim isRegCustomer As Boolean
    Dim totalSmaller As Boolean
    ''' <summary>
    ''' btnRemove_Click tests prodGrid before serialGrid, so if both were True the product path
    ''' would run.
    ''' </summary>
    Dim prodGrid As Boolean
    Dim serialGrid As Boolean
    ''' <summary>
    ''' prodID, OrdrID and invoiceID identify the BridgeProductInvoice row of the clicked product;
    ''' DataGridView1_CellClick sets them, and serial removal relies on them still holding those
    ''' values.
    ''' </summary>
    Dim prodID As Integer
    Dim OrdrID As Integer
    Dim invoiceID As Integer
    Dim qty As Integer
    Dim itemPrice As Integer
    Dim totalAmount As Integer
    ''' <summary>
    ''' Means total less discount after fldTotalAmount changes, but total less the removed price
    ''' inside btnRemove_Click; being an Integer, it loses any fraction.
    ''' </summary>
    Dim newTotal As Integer
    Dim serial As String

    ''' <summary>
    ''' Empties the temProductDetails table with one statement run through ExecuteReader although it
    ''' returns no rows; any database error is shown in a message box rather than thrown.
    ''' </summary>
    Private Sub tableRemove()

        Try
            Dim cn As OleDbConnection
            Dim cmd As OleDbCommand
            Dim rdr As OleDbDataReader
            Dim sqlcmd As String

            cn = New OleDbConnection(My.Settings.dbRalviNexConnectionString)
            cn.Open()
            sqlcmd = "delete * from temProductDetails"
            cmd = New OleDbCommand(sqlcmd, cn)
            rdr = cmd.ExecuteReader
            cn.Close()
            cmd.Dispose()
            rdr.Close()

        Catch ex As Exception
            MsgBox(ex.ToString, MsgBoxStyle.Exclamation, "Ixrodor - Point of Sale")
        End Try

    End Sub

    ''' <summary>
    ''' Resets every amount and ID field and blanks the form for another invoice number; customerID,
    ''' customerName, isRegCustomer and serialGrid keep their values.
    ''' </summary>
    Private Sub ClearFields()
        total = 0
        discount = 0
        cashRemaining = 0
        cashReceived = 0
        newBalance = 0
        tempBalance = 0
        prodID = 0
        OrdrID = 0
        invoiceID = 0
        qty = 0
        itemPrice = 0
        totalAmount = 0
        newTotal = 0
        selectAll = False
        totalSmaller = False
        ' Keeps the two grid flags opposite after a reset, so exactly one removal path is active.
        prodGrid = Not (serialGrid)
        serial = ""
        fldBalance.Text = ""
        fldCashReceived.Text = ""
        fldCity.Text = ""
        fldContactNo.Text = ""
        fldCustomerName.Text = ""
        fldDisAmount.Text = ""
        fldInvDate.Text = ""
        fldInvoiceNo.Text = ""
        fldNewTotal.Text = ""
        fldReceived.Text = ""
        fldTotalAmount.Text = ""
        lblInvNum.Text = "00"
        fldCashReceived.BackColor = Color.FromName("InactiveBorder")
        ' Both grid tables are refilled with 0 as the key, replacing the rows of the invoice shown
        ' before.
        InvoiceLeftJoinTableAdapter1.Fill(Me.DbRalviNexDataSet.InvoiceLeftJoin, 0)
        ProductIdentityTableAdapter1.FillBy(Me.DbRalviNexDataSet.ProductIdentity, 0)
    End Sub

    ''' <summary>
    ''' Writes the shown invoice's date, total, balance bal and received amount to saleInvoice. The
    ''' CashReceived value is taken from the fldReceived box, which the cash box's TextChanged
    ''' handler keeps as the earlier received amount plus the typed one. Nothing is written when the
    ''' cash box is empty: an enabled empty box gets a prompt, and a disabled one, meaning nothing
    ''' is owed, returns without a message.
    ''' </summary>
    Private Sub SaveData(ByVal bal As Double, ByVal recvd As Double)
        Try
            Dim cn As OleDbConnection
            Dim cmd As OleDbCommand
            Dim cmd1 As OleDbCommand

            cmd = New OleDbCommand
            cmd1 = New OleDbCommand
            cn = New OleDbConnection(My.Settings.dbRalviNexConnectionString)
            cn.Open()
            cmd.Connection = cn

            If Not fldCashReceived.Text = "" Then
                ' Amounts are joined into the SQL text and only the invoice number is a parameter.
                ' For total 1500, balance 250 and 1150 received, the row stores TotalAmount 1500,
                ' Balance 250 and CashReceived 1150.
                cmd.CommandText = "update saleInvoice set updatedDate = '" & fldInvDate.Value & "', TotalAmount = " & total & ", Balance = " & bal & ", CashReceived = " & Convert.ToDouble(fldReceived.Text) & " where InvoiceID = @InvoiceID"
                cmd.Parameters.AddWithValue("@InvoiceID", fldInvoiceNo.Text)
                cmd.ExecuteNonQuery()
                MsgBox("Invoice No. " & fldInvoiceNo.Text & " has been updated", MsgBoxStyle.Information, "Ixrodor - Point of Sale")
                cn.Close()
                cmd1.Dispose()
            ElseIf fldCashReceived.Text = "" And fldCashReceived.Enabled = True Then
                MsgBox("Please enter an amount in Cash Received field!", MsgBoxStyle.Exclamation, "Ixrodor - Point of Sale")
            ElseIf fldCashReceived.Text = "" And fldCashReceived.Enabled = False Then
            End If

        Catch ex As Exception
            MsgBox(ex.ToString, MsgBoxStyle.Exclamation, "Ixrodor - Point of Sale")
        End Try

    End Sub

    ''' <summary>
    ''' Loads the invoice typed in fldInvoiceNo, accepting only numeric text, and rebuilds every
    ''' amount box from the stored total, discount and received cash. The query excludes deposit
    ''' invoices, so their numbers are reported as not existing.
    ''' </summary>
    Private Sub ShowInvoiceData()
        Try
            If fldInvoiceNo.Text <> "" And IsNumeric(fldInvoiceNo.Text) Then
                Dim cmd As OleDbCommand
                Dim cn As OleDbConnection
                Dim rdr As OleDbDataReader
                Dim sqlcmd As String

                ' The item grid is filled before the header query, so it shows this number's items
                ' even when the header lookup below finds no invoice.
                Me.InvoiceLeftJoinTableAdapter1.Fill(Me.DbRalviNexDataSet.InvoiceLeftJoin, CInt(fldInvoiceNo.Text))

                cmd = New OleDbCommand
                cn = New OleDbConnection(My.Settings.dbRalviNexConnectionString)
                cn.Open()
                cmd.Connection = cn
                sqlcmd = "SELECT * FROM SaleInvoice WHERE InvoiceID = @InvoiceID AND IsDeposit = false"
                cmd.CommandText = sqlcmd
                cmd.Parameters.AddWithValue("@InvoiceID", fldInvoiceNo.Text)
                rdr = cmd.ExecuteReader

                If rdr.HasRows = True Then
                    ' If several rows match, the last one read sets the fields.
                    Do While rdr.Read
                        customerID = rdr.Item("CustomerID").ToString
                        lblInvNum.Text = rdr.Item("InvoiceID").ToString
                        fldInvDate.Value = rdr.Item("InvoiceDate").ToString
                        fldCustomerName.Text = rdr.Item("CustomerName").ToString
                        fldContactNo.Text = rdr.Item("ContactNo").ToString
                        fldCity.Text = rdr.Item("City").ToString
                        ' The Double fields take the text by implicit conversion; a null column
                        ' yields an empty string, whose conversion throws into the Catch below.
                        total = rdr.Item("TotalAmount").ToString
                        discount = rdr.Item("Discount").ToString
                        cashReceived = rdr.Item("CashReceived").ToString
                    Loop
                Else
                    MsgBox("Invoice No. " & fldInvoiceNo.Text & " doesn't exists!", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Ixrodor - Point of Sale")
                    ' The amounts of an invoice shown before are not kept under this number.
                    ClearFields()
                End If
                rdr.Close()
                cn.Close()
                ' For total 1500, discount 100 and 1000 received, 400 remains. A missing invoice
                ' has all three at 0 after ClearFields, so 0 remains.
                cashRemaining = total - discount - cashReceived
                customerName = fldCustomerName.Text
                ' Setting this box raises fldTotalAmount_TextChanged, which sets newTotal and the
                ' new total box, and that raises fldNewTotal_TextChanged, which sets the balance
                ' box; the next lines then overwrite those boxes from the fields.
                fldTotalAmount.Text = total.ToString
                fldNewTotal.Text = total - discount
                fldDisAmount.Text = discount.ToString
                fldReceived.Text = cashReceived.ToString
                fldBalance.Text = cashRemaining.ToString
                ' A zero balance locks the cash box. A positive balance (still owed) or a negative
                ' one (overpaid, cash to return) leaves it open with the normal colour.
                If cashRemaining = 0 Then
                    fldCashReceived.Enabled = False
                    fldCashReceived.BackColor = Color.Gainsboro
                ElseIf cashRemaining < 0 Then
                    fldCashReceived.Enabled = True
                    fldCashReceived.BackColor = Color.FromName("InactiveBorder")
                ElseIf cashRemaining > 0 Then
                    fldCashReceived.Enabled = True
                    fldCashReceived.BackColor = Color.FromName("InactiveBorder")
                End If
                ' The boxes were set from raw numbers, so each is reformatted with two decimals,
                ' e.g. 1400 becomes 1400.00.
                fldTotalAmount.Text = Format(CDbl(fldTotalAmount.Text), "#0.00")
                fldNewTotal.Text = Format(CDbl(fldNewTotal.Text), "#0.00")
                fldDisAmount.Text = Format(CDbl(fldDisAmount.Text), "#0.00")
                fldReceived.Text = Format(CDbl(fldReceived.Text), "#0.00")
                fldBalance.Text = Format(CDbl(fldBalance.Text), "#0.00")
            Else
                MessageBox.Show("Please enter a valid Invoice number to update!", "Ixrodor - Point of Sale", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
        Catch ex As Exception
            MsgBox(ex.ToString, MsgBoxStyle.Exclamation, "Ixrodor - Point of Sale")
        End Try
    End Sub

    ''' <summary>
    ''' Fills the dataset's SaleInvoice table when the form opens; the invoice itself is loaded only
    ''' on request.
    ''' </summary>
    Private Sub invoiceForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.SaleInvoiceTableAdapter.Fill(Me.DbRalviNexDataSet.SaleInvoice)
    End Sub

    Private Sub displayButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles displayButton.Click
        ShowInvoiceData()
    End Sub

    ''' <summary>
    ''' Enter in the invoice box loads the invoice; On Error Resume Next drops any error that
    ''' escapes ShowInvoiceData.
    ''' </summary>
    Private Sub fldInvoiceNo_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles fldInvoiceNo.KeyPress
        On Error Resume Next
        If e.KeyChar = Chr(13) Then
            ShowInvoiceData()
        End If
    End Sub

    ''' <summary>
    ''' Saves only a numeric, positive cash amount, so an empty box, as when nothing is owed, stops
    ''' the save with the numeric prompt. The balance passed on is the one the cash box's
    ''' TextChanged handler already computed; for example, 400 owed and 150 typed gives 250.
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click

        If IsNumeric(fldCashReceived.Text) Then
            Dim cash As Double
            Dim bal As Double

            cash = Convert.ToDouble(fldCashReceived.Text)
            bal = Convert.ToDouble(fldBalance.Text)
            If cash > 0 Then
                SaveData(bal, cash)
            Else
                MsgBox("Please enter correct Amount to continue!", MsgBoxStyle.Information, "Ixrodor - Point of Sale")
            End If
        Else
            MsgBox("Please enter a numeric value!", MsgBoxStyle.Information, "Ixrodor - Point of Sale")
        End If

    End Sub

    ''' <summary>
    ''' Runs the same checks and save as btnSave_Click, then passes the invoice number to the report
    ''' through PubVar.invNumber and shows ReportViewer.
    ''' </summary>
    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        If IsNumeric(fldCashReceived.Text) Then
            Dim cash As Double
            Dim bal As Double

            cash = Convert.ToDouble(fldCashReceived.Text)
            bal = Convert.ToDouble(fldBalance.Text)
            If cash > 0 Then
                SaveData(bal, cash)
                ' Uses whatever text is in the invoice box at this moment.
                PubVar.invNumber = Convert.ToInt32(fldInvoiceNo.Text)
                ReportViewer.Show()
            Else
                MsgBox("Please enter correct Amount to continue!", MsgBoxStyle.Information, "Ixrodor - Point of Sale")
            End If
        Else
            MsgBox("Please enter a numeric value!", MsgBoxStyle.Information, "Ixrodor - Point of Sale")
        End If
    End Sub

    Private Sub btnReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReset.Click
        ClearFields()
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' Disposing the form closes it.
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Each keystroke recomputes from cashReceived and cashRemaining as loaded, so typing 3 and
    ''' then 30 gives the result for 30, not 33. Fields change while a balance remains or
    ''' cashReceived &gt; cashRemaining. On Error Resume Next skips any line that fails, such as
    ''' formatting an empty box.
    ''' </summary>
    Private Sub fldCashReceived_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles fldCashReceived.TextChanged
        On Error Resume Next
        Dim newDis As Double
        Dim dis As Double
        If IsNumeric(fldCashReceived.Text) Then
            dis = Convert.ToDouble(fldCashReceived.Text)
            ' Recomputes only when money is owed or more was received than is owed; with a zero
            ' balance the box is disabled anyway.
            If cashReceived > cashRemaining Or cashRemaining > 0 Then
                ' Overpaid case: for cashRemaining -200, typing 50 gives a balance of 200 - 50 =
                ' 150, the cash still to return.
                If cashRemaining < 0 Then
                    newDis = Math.Abs(cashRemaining) - dis
                ElseIf dis < 1 Then
                    newDis = cashRemaining
                Else
                    ' For 400 owed, typing 150 gives 250.
                    newDis = cashRemaining - dis
                End If
                fldBalance.Text = newDis
                ' newTotal here is total - discount from fldTotalAmount_TextChanged. For total
                ' 1500, discount 100 and 1600 received, 1600 > 1400 and the balance is -200, so
                ' typing 50 shows 1550 received; in the other case the amount is added, 1000 + 150
                ' = 1150.
                If cashReceived > newTotal And cashRemaining < 0 Then
                    fldReceived.Text = cashReceived - dis
                Else
                    fldReceived.Text = cashReceived + dis
                End If
            End If
            ' All five amount boxes are reformatted to two decimals after each numeric keystroke.
            fldTotalAmount.Text = Format(CDbl(fldTotalAmount.Text), "#0.00")
            fldNewTotal.Text = Format(CDbl(fldNewTotal.Text), "#0.00")
            fldDisAmount.Text = Format(CDbl(fldDisAmount.Text), "#0.00")
            fldReceived.Text = Format(CDbl(fldReceived.Text), "#0.00")
            fldBalance.Text = Format(CDbl(fldBalance.Text), "#0.00")
        End If
    End Sub

    ''' <summary>
    ''' Recomputes from the fields, not from the box text, so any change to this box gives newTotal
    ''' = total - discount; 1500 and 100 give 1400. Integer storage rounds a fractional result to a
    ''' whole number. Setting the new total box raises fldNewTotal_TextChanged in turn.
    ''' </summary>
    Private Sub fldTotalAmount_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles fldTotalAmount.TextChanged
        newTotal = (total - discount)
        fldNewTotal.Text = newTotal
        fldNewTotal.Text = Format(CDbl(fldNewTotal.Text), "#0.00")
    End Sub

    ''' <summary>
    ''' The balance is the discounted total less cash already received, e.g. 1400 - 1000 = 400; any
    ''' amount typed in the cash box is not included.
    ''' </summary>
    Private Sub fldNewTotal_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles fldNewTotal.TextChanged
        fldBalance.Text = newTotal - cashReceived
        fldBalance.Text = Format(CDbl(fldBalance.Text), "#0.00")
    End Sub

    ''' <summary>
    ''' Removes checked items from the invoice, either whole product rows (prodGrid) or single
    ''' serials (serialGrid), after counting the checked boxes and asking for confirmation. Each
    ''' removal updates BridgeProductInvoice, returns stock to Orders, frees serials in
    ''' ProductIdentity and rewrites SaleInvoice's total and balance before the row leaves the grid.
    ''' An error stops the loop and shows a message, and statements already run stay applied.
    ''' </summary>
    Private Sub btnRemove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRemove.Click
        Try
            Dim cn As OleDbConnection
            Dim cmd As OleDbCommand
            Dim rdr As OleDbDataReader
            Dim i As Integer
            Dim j As Integer
            Dim dltConfirm As Integer
            Dim totStep As Integer
            Dim sqlcmd As String
            Dim deleteOne As Boolean

            selectAll = False
            i = 0
            j = 0
            totStep = 0

            ' The first pass only counts checked rows, so nothing changes when none are checked.
            If prodGrid Then
                i = DataGridView1.Rows.Count - 1
                Do While i >= 0
                    If DataGridView1.Rows.Item(i).Cells("chkColumn").Value = True Then
                        totStep = totStep + 1
                    Else
                    End If
                    i = i - 1
                Loop

                If totStep > 0 Then

                Else
                    MessageBox.Show("Please select any Item to remove", "Ixrodor - Point of Sale", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Exit Sub
                End If

                totStep = 0
                i = 0
                dltConfirm = MessageBox.Show("Items removed once couldn't be added again to the Invoice!" & Environment.NewLine & "Are you sure you want to remove the selected Item(s)?", "Ixrodor - Point of Sale", MessageBoxButtons.YesNo, MessageBoxIcon.Question)

                If dltConfirm = vbYes Then
                    cn = New OleDbConnection(My.Settings.dbRalviNexConnectionString)
                    ' Rows are walked from last to first, so RemoveAt(i) never shifts a row not
                    ' yet visited.
                    i = DataGridView1.Rows.Count - 1

                    Do While i >= 0
                        ' IDs are read for every row, checked or not; the Integer fields take the
                        ' converted text.
                        prodID = DataGridView1.Rows.Item(i).Cells(1).Value.ToString
                        OrdrID = DataGridView1.Rows.Item(i).Cells(2).Value.ToString
                        invoiceID = Convert.ToInt32(fldInvoiceNo.Text)
                        deleteOne = False
                        If selectAll = True Then
                            DataGridView1.Rows.RemoveAt(i)
                            DbRalviNexDataSet.temProductDetails.Clear()
                            DataGridView1.Sort(Me.DataGridView1.Columns.Item(0), ComponentModel.ListSortDirection.Descending)
                            DataGridView1.Refresh()
                        ElseIf DataGridView1.Rows.Item(i).Cells("chkColumn").Value = True Then
                            ' Deducts the row's column 8 amount for display only; total is reread
                            ' from the database further down.
                            total = total - Convert.ToInt32(DataGridView1.Rows.Item(i).Cells(8).Value)
                            fldTotalAmount.Text = total.ToString
                            cn.Open()
                            sqlcmd = "SELECT * FROM ProductIdentity WHERE ProductID = @ProductID"
                            cmd = New OleDbCommand(sqlcmd, cn)
                            cmd.Parameters.AddWithValue("@ProductID", prodID)
                            rdr = cmd.ExecuteReader
                            ' deleteOne becomes True when ProductIdentity has any row for this
                            ' product, which means its serials must be freed.
                            Do While rdr.Read
                                If rdr.HasRows = True Then
                                    deleteOne = True
                                    Exit Do
                                End If
                            Loop
                            rdr.Close()
                            DataGridView1.Rows.RemoveAt(i)
                            dgvSerial.DataSource = Nothing
                            dgvSerial.Refresh()
                            ' Quantity and unit price are read before the bridge row is deleted,
                            ' because the stock return and totals need them.
                            sqlcmd = "SELECT Quantity, SalePrice FROM BridgeProductInvoice WHERE InvoiceID = " & invoiceID & " AND ProductID = " & prodID & " AND OrderID = " & OrdrID
                            cmd.CommandText = sqlcmd
                            rdr = cmd.ExecuteReader
                            Do While rdr.Read
                                qty = Convert.ToInt32(rdr.Item(0).ToString)
                                itemPrice = Convert.ToInt32(rdr.Item(1).ToString)
                            Loop
                            rdr.Close()
                            sqlcmd = "DELETE FROM BridgeProductInvoice WHERE InvoiceID = " & invoiceID & " AND ProductID = " & prodID & " AND OrderID = " & OrdrID
                            cmd.CommandText = sqlcmd
                            cmd.ExecuteNonQuery()
                            ' The whole removed quantity goes back to the order's stock; qty 2
                            ' adds 2.
                            sqlcmd = "UPDATE Orders SET Quantity = Quantity+" & qty & " WHERE OrderID = " & OrdrID
                            cmd.CommandText = sqlcmd
                            cmd.ExecuteNonQuery()
                            If deleteOne = True Then
                                sqlcmd = "UPDATE ProductIdentity SET InvoiceNo = 0, Status = false WHERE InvoiceNo = " & invoiceID & " AND ProductID =  " & prodID & " AND OrderID = " & OrdrID
                                cmd.CommandText = sqlcmd
                                cmd.ExecuteNonQuery()
                            End If
                            sqlcmd = "SELECT TotalAmount, Discount FROM SaleInvoice WHERE InvoiceID = " & invoiceID
                            cmd.CommandText = sqlcmd
                            rdr = cmd.ExecuteReader
                            Do While rdr.Read
                                total = Convert.ToInt32(rdr.Item(0).ToString)
                                discount = Convert.ToInt32(rdr.Item(1).ToString)
                            Loop
                            rdr.Close()
                            ' For qty 2 at 250, stored total 1500, discount 100 and 400 owed:
                            ' newTotal is 1000, cashRemaining is -100, and the new total box shows
                            ' 900, so 1000 received leaves 100 to return.
                            cashRemaining = cashRemaining - (itemPrice * qty)
                            newTotal = total - (itemPrice * qty)
                            sqlcmd = "UPDATE SaleInvoice SET updatedDate = '" & fldInvDate.Value & "', TotalAmount = " & newTotal & ", Balance = " & cashRemaining & " WHERE InvoiceID =  " & invoiceID
                            cmd.CommandText = sqlcmd
                            cmd.ExecuteNonQuery()
                            fldTotalAmount.Text = newTotal.ToString
                            fldNewTotal.Text = newTotal - discount
                            fldBalance.Text = cashRemaining
                            ' The connection is opened and closed once per checked row.
                            cn.Close()
                            j = j + 1
                        End If
                        i = i - 1
                    Loop
                Else

                End If
            ElseIf serialGrid Then
                ' In serial mode, checkbox column 0 of dgvSerial marks the serials to return, one
                ' unit each.
                i = dgvSerial.Rows.Count - 1
                Do While i >= 0
                    If dgvSerial.Rows.Item(i).Cells(0).Value = True Then
                        totStep = totStep + 1
                    Else
                    End If
                    i = i - 1
                Loop

                If totStep > 0 Then

                Else
                    MessageBox.Show("Please select any Item to remove", "Ixrodor - Point of Sale", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Exit Sub
                End If

                totStep = 0
                i = 0

                dltConfirm = MessageBox.Show("Items removed once couldn't be added again to the Invoice!" & Environment.NewLine & "Are you sure you want to remove the selected Item(s)?", "Ixrodor - Point of Sale", MessageBoxButtons.YesNo, MessageBoxIcon.Question)

                If dltConfirm = vbYes Then
                    Dim cnProI As OleDbConnection
                    Dim cmdProI As OleDbCommand
                    Dim rdrProi As OleDbDataReader

                    cnProI = New OleDbConnection(My.Settings.dbRalviNexConnectionString)
                    ' Walked backwards for the same reason as the product grid.
                    i = dgvSerial.Rows.Count - 1
                    Do While i >= 0
                        If selectAll = True Then
                            dgvSerial.Rows.RemoveAt(i)
                            DbRalviNexDataSet.temProductDetails.Clear()
                            dgvSerial.Sort(Me.DataGridView1.Columns.Item(0), ComponentModel.ListSortDirection.Descending)
                            dgvSerial.Refresh()
                        ElseIf dgvSerial.Rows.Item(i).Cells(0).Value = True Then
                            ' The serial from column 1 is the only parameter; the product, order
                            ' and invoice IDs come from the last product row clicked.
                            serial = dgvSerial.Rows.Item(i).Cells(1).Value.ToString
                            cnProI.Open()
                            sqlcmd = "UPDATE ProductIdentity SET InvoiceNo = 0, Status = false WHERE InvoiceNo = " & invoiceID & " AND ProductID = " & prodID & " AND OrderID = " & OrdrID & " AND SerialNo = @SerialNo"
                            cmdProI = New OleDbCommand(sqlcmd, cnProI)
                            cmdProI.Parameters.AddWithValue("@SerialNo", serial)
                            cmdProI.ExecuteNonQuery()
                            cmdProI.Parameters.Clear()
                            ' Each serial lowers the bridge quantity by one, and the new quantity
                            ' is read back so that a row reaching 0 is deleted, e.g. 1 becomes 0
                            ' and the row goes.
                            sqlcmd = "UPDATE BridgeProductInvoice SET Quantity = Quantity-1 WHERE InvoiceID = " & invoiceID & " AND ProductID = " & prodID & " AND OrderID = " & OrdrID
                            cmdProI.CommandText = sqlcmd
                            cmdProI.ExecuteNonQuery()
                            sqlcmd = "SELECT Quantity, SalePrice FROM BridgeProductInvoice WHERE InvoiceID = " & invoiceID & " AND ProductID = " & prodID & " AND OrderID = " & OrdrID
                            cmdProI.CommandText = sqlcmd
                            rdrProi = cmdProI.ExecuteReader
                            Do While rdrProi.Read
                                qty = Convert.ToInt32(rdrProi.Item(0).ToString)
                                itemPrice = Convert.ToInt32(rdrProi.Item(1).ToString)
                            Loop
                            rdrProi.Close()

                            If qty = 0 Then
                                sqlcmd = "DELETE FROM BridgeProductInvoice WHERE InvoiceID = " & invoiceID & " AND ProductID = " & prodID & " AND OrderID = " & OrdrID
                                cmdProI.CommandText = sqlcmd
                                cmdProI.ExecuteNonQuery()
                            End If
                            ' One unit goes back to the order's stock for each serial.
                            sqlcmd = "UPDATE Orders SET Quantity = Quantity+1 WHERE OrderID = " & OrdrID
                            cmdProI.CommandText = sqlcmd
                            cmdProI.Parameters.AddWithValue("@OrderID", OrdrID)
                            cmdProI.ExecuteNonQuery()
                            sqlcmd = "SELECT TotalAmount, Discount FROM SaleInvoice WHERE InvoiceID = " & invoiceID
                            cmdProI.CommandText = sqlcmd
                            rdrProi = cmdProI.ExecuteReader
                            Do While rdrProi.Read
                                total = Convert.ToInt32(rdrProi.Item(0).ToString)
                                discount = Convert.ToInt32(rdrProi.Item(1).ToString)
                            Loop
                            rdrProi.Close()
                            ' The stored total is before discount. For example, total 1500, discount
                            ' 100 and price 250 give 1250. With 1000 received, the balance is
                            ' 1250 - 100 - 1000 = 150. The total box is set first: its TextChanged
                            ' handler recomputes newTotal from the stored total.
                            fldTotalAmount.Text = (total - itemPrice).ToString
                            newTotal = total - itemPrice
                            cashRemaining = newTotal - discount - cashReceived
                            sqlcmd = "UPDATE SaleInvoice SET updatedDate = '" & fldInvDate.Value & "', TotalAmount = " & newTotal & ", Balance = " & cashRemaining & " WHERE InvoiceID = " & invoiceID
                            cmdProI.CommandText = sqlcmd
                            cmdProI.ExecuteNonQuery()
                            fldNewTotal.Text = newTotal - discount
                            fldBalance.Text = cashRemaining
                            cnProI.Close()
                            ' The grid row is removed only after the database updates, and the
                            ' item grid is then refilled to show the reduced quantity.
                            dgvSerial.Rows.RemoveAt(i)
                            j = j + 1
                            InvoiceLeftJoinTableAdapter1.Fill(Me.DbRalviNexDataSet.InvoiceLeftJoin, invoiceID)
                        End If
                        i = i - 1
                    Loop
                Else

                End If
            Else


            End If
            ' After either path, total holds the reduced amount before discount, so later box
            ' changes recompute from it.
            total = newTotal
            ' Compares the received cash with the new discounted total: 1000 received against 900
            ' sets the label to Cash Returned, against 1300 to Cash Received, and both cases leave
            ' the cash box open.
            If cashReceived > (newTotal - discount) Then
                totalSmaller = True
                lblCashStat.Text = "Cash Returned"
                fldCashReceived.Enabled = True
            ElseIf cashReceived < (newTotal - discount) Then
                totalSmaller = False
                lblCashStat.Text = "Cash Received"
                fldCashReceived.Enabled = True
            ElseIf cashReceived = newTotal Then
                fldCashReceived.Enabled = False
            End If

        Catch ex As Exception
            MsgBox(ex.ToString, MsgBoxStyle.Exclamation, "Ixrodor - Point of Sale")
        End Try
    End Sub

    ''' <summary>
    ''' Any click on a product row records its product, order and column 8 price values and the
    ''' invoice number, and loads into dgvSerial that product's serials for the invoice in
    ''' lblInvNum. A click on the checkbox column is toggled here and mirrored onto the serials.
    ''' </summary>
    Private Sub DataGridView1_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        If DataGridView1.RowCount > 0 Then
            ' Product mode is the default and stays unless the product has serials and is being
            ' unchecked.
            prodGrid = True
            serialGrid = False
            prodID = Convert.ToInt32(DataGridView1.CurrentRow.Cells(1).Value)
            OrdrID = Convert.ToInt32(DataGridView1.CurrentRow.Cells(2).Value)
            itemPrice = Convert.ToInt32(DataGridView1.CurrentRow.Cells(8).Value)
            invoiceID = Convert.ToInt32(fldInvoiceNo.Text)
            dgvSerial.DataSource = Me.ProductIdentityBindingSource
            Me.ProductIdentityTableAdapter1.FillBy1(Me.DbRalviNexDataSet.ProductIdentity, Convert.ToInt32(DataGridView1.CurrentRow.Cells(1).Value.ToString), Convert.ToInt32(lblInvNum.Text))
            If DataGridView1.CurrentCell.ColumnIndex = 0 Then
                ' Unchecking a product that has serials switches to serial mode: the serial
                ' checkboxes become editable and all start unchecked, so single serials can be
                ' picked.
                If DataGridView1.CurrentCell.Value = True Then
                    DataGridView1.CurrentCell.Value = False
                    If dgvSerial.RowCount > 0 Then
                        dgvSerial.Columns.Item(0).ReadOnly = False
                        prodGrid = False
                        serialGrid = True
                        For Each objRow As DataGridViewRow In dgvSerial.Rows
                            objRow.Cells(0).Value = False
                        Next
                    End If
                ElseIf DataGridView1.CurrentCell.Value = False Then
                    ' Checking a product that has serials selects every serial and locks their
                    ' checkboxes, so the whole product row is removed.
                    DataGridView1.CurrentCell.Value = True
                    If dgvSerial.RowCount > 0 Then
                        dgvSerial.Columns.Item(0).ReadOnly = True
                        prodGrid = True
                        serialGrid = False
                        For Each objRow As DataGridViewRow In dgvSerial.Rows
                            objRow.Cells(0).Value = True
                        Next
                    End If
                End If
            End If
        Else

        End If
    End Sub

    ''' <summary>
    ''' Only a click on the editable checkbox column counts as serial selection; any other click
    ''' returns to product mode. When the grid holds a single serial, that serial and the product
    ''' row whose column 1 matches the serial's column 2 are toggled together.
    ''' </summary>
    Private Sub dgvSerial_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvSerial.CellClick
        If dgvSerial.RowCount > 0 Then
            If dgvSerial.CurrentCell.ColumnIndex = 0 And dgvSerial.Columns.Item(0).ReadOnly = False Then
                prodGrid = False
                serialGrid = True
                If dgvSerial.RowCount = 1 Then
                    For Each objRow As DataGridViewRow In DataGridView1.Rows
                        If Convert.ToInt32(objRow.Cells(1).Value) = Convert.ToInt32(dgvSerial.CurrentRow.Cells(2).Value) Then
                            If dgvSerial.CurrentCell.Value = True Then
                                dgvSerial.CurrentCell.Value = False
                                objRow.Cells(0).Value = False
                            ElseIf dgvSerial.CurrentCell.Value = False Then
                                dgvSerial.CurrentCell.Value = True
                                objRow.Cells(0).Value = True
                            End If
                        End If
                    Next
                End If
            Else
                prodGrid = True
                serialGrid = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Enter moves focus to the cash box; the KeyPress handler loads the invoice separately.
    ''' </summary>
    Private Sub fldInvoiceNo_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles fldInvoiceNo.KeyDown
        If e.KeyCode = Keys.Enter Then
            fldCashReceived.Select()
        End If
    End Sub

    ''' <summary>
    ''' Down and Up arrows move from the Display button to the cash box or the invoice box.
    ''' </summary>
    Private Sub displayButton_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles displayButton.KeyDown
        If e.KeyCode = Keys.Down Then
            fldCashReceived.Select()
        ElseIf e.KeyCode = Keys.Up Then
            fldInvoiceNo.Select()
        End If
    End Sub

    ''' <summary>
    ''' Down sends Tab to move to the next control in tab order; Up returns to the invoice box.
    ''' </summary>
    Private Sub fldCashReceived_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles fldCashReceived.KeyDown
        On Error Resume Next
        If e.KeyCode = Keys.Down Then
            SendKeys.Send("{tab}")
        ElseIf e.KeyCode = Keys.Up Then
            fldInvoiceNo.Select()
        End If
    End Sub

    ''' <summary>
    ''' Up returns from the Save button to the cash box.
    ''' </summary>
    Private Sub btnSave_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles btnSave.KeyDown
        If e.KeyCode = Keys.Up Then
            fldCashReceived.Select()
        End If
    End Sub

    ''' <summary>
    ''' Lets through only digits, the decimal point (character 46) and Backspace, so a minus sign
    ''' can't be typed; text such as 1.2.3 can still be entered, and IsNumeric rejects it in the
    ''' handlers.
    ''' </summary>
    Private Sub fldCashReceived_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles fldCashReceived.KeyPress
        Dim AllowChar As Boolean

        AllowChar = Char.IsDigit(e.KeyChar) OrElse e.KeyChar = Convert.ToChar(46)
        If AllowChar OrElse e.KeyChar = Convert.ToChar(Keys.Back) Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

End Class
