' Drives keyboard data entry on the product form. KeyDown handlers move focus from field to field
' on Enter and the arrow keys. KeyPress handlers keep the numeric boxes to digits, period and
' Backspace, and SelectedIndexChanged handlers refill dataset tables from the year and month
' combos. In add-product and sale-return mode, Enter steps through invoice number, product ID,
' name, company, model, details, serial choice, quantity, barcode, an optional serial number,
' price, date, vendor, vendor invoice and warranty. Entering an invoice number reads its customer
' from SaleInvoice and rebinds the vendor combo, while the grid handlers load the row an arrow key
' is about to reach through the form's Display, Edit and Load methods. Form fields such as
' prodOrder, prodGridClick, custID, custName, prodId and invoiceID carry state between these
' handlers and those methods.
Imports System.Data.OleDb
Imports System.Drawing.Printing
Imports System.Management

Partial Public Class addproductForm
    Inherits System.Windows.Forms.Form

#Region "Sale Product Correction"
    ''' <summary>
    ''' The fill uses whatever the year combo shows at that moment, so the year must be chosen
    ''' before the month. ChangeComboBoxIndex in the KeyDown handlers below also raises this event
    ''' whenever it changes the selection.
    ''' </summary>
    Private Sub comboBoxWrntyMonth_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles comboBoxWrntyMonth.SelectedIndexChanged
        SaleInvoiceIDTableAdapter1.FillByYearMonth(DbRalviNexDataSet.SaleInvoiceID, comboBoxWrntyYear.Text, comboBoxWrntyMonth.Text)
    End Sub

#End Region

#Region "Purchase Return"
    ''' <summary>
    ''' Choosing a year alone already narrows PurchaseReturn to that year; the month handler then
    ''' narrows it further using the text of both combos.
    ''' </summary>
    Private Sub comboBoxPrRetYear_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles comboBoxPrRetYear.SelectedIndexChanged
        PurchaseReturnTableAdapter.FillByYear(DbRalviNexDataSet.PurchaseReturn, comboBoxPrRetYear.Text)
    End Sub

    Private Sub comboBoxPrRetMonth_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles comboBoxPrRetMonth.SelectedIndexChanged
        PurchaseReturnTableAdapter.FillByYearMonth(DbRalviNexDataSet.PurchaseReturn, comboBoxPrRetYear.Text, comboBoxPrRetMonth.Text)
    End Sub
#End Region

#Region "Sale and Purchase Return Code"

    ''' <summary>
    ''' Index 0 is the add-product mode and every other index is sale return. prodOrder is cleared
    ''' on every switch, so a flag set by an invoice lookup does not carry into the new mode.
    ''' </summary>
    Private Sub comboBoxProdMode_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles comboBoxProdMode.SelectedIndexChanged
        prodOrder = False
        If comboBoxProdMode.SelectedIndex = 0 Then
            pnlInvoice.Visible = False
            ' Rebinding to BindingSource1 restores the vendor list, because the invoice lookup in
            ' fldInvoiceNum_KeyPress may have bound this combo to CustomersBindingSource instead.
            fldVendorID.DataSource = BindingSource1
            fldVendorID.DisplayMember = "CompanyName"
            fldVendorID.ValueMember = "CID"
            fldVendorID.Refresh()
            lblVendor.Text = "Vendor Name"
            fldVendorID.Enabled = True
            fldVendorInvoiceNo.Enabled = True
            lblHead.Text = "Add New Product"
            dgvProducts.Enabled = True
            dgvProdDetails.Enabled = True
            dgvProducts.BackgroundColor = Color.FromName("ButtonHighlight")
            dgvProdDetails.BackgroundColor = Color.FromName("ButtonHighlight")
            dgvProducts.RowsDefaultCellStyle.BackColor = Color.FromName("ButtonHighlight")
            dgvProdDetails.RowsDefaultCellStyle.BackColor = Color.FromName("ButtonHighlight")
        Else
            ' Sale return starts from an existing invoice, so the invoice panel is shown and the
            ' product grids and vendor choice are locked and greyed.
            pnlInvoice.Visible = True
            fldVendorID.Enabled = False
            lblHead.Text = "Sale Return"
            dgvProducts.Enabled = False
            dgvProdDetails.Enabled = False
            dgvProducts.BackgroundColor = Color.Gainsboro
            dgvProdDetails.BackgroundColor = Color.Gainsboro
            dgvProducts.RowsDefaultCellStyle.BackColor = Color.Gainsboro
            dgvProdDetails.RowsDefaultCellStyle.BackColor = Color.Gainsboro
        End If
    End Sub

    Private Sub comboBoxProdID_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles comboBoxProdID.SelectedIndexChanged
        ' Under On Error Resume Next, text that Convert.ToInt32 cannot read, such as "12.5" (which
        ' the key filter lets through), raises an error that is passed over. The
        ' DisplaySoldProdInfo statement is then skipped and the handler simply ends.
        On Error Resume Next
        If fldInvoiceNum.Text <> "" Then
            ' Both flags are set to True before DisplaySoldProdInfo runs. In this file, prodOrder
            ' is reset only by comboBoxProdMode_SelectedIndexChanged, and invoiceProductInfo is
            ' not reset at all.
            prodOrder = True
            invoiceProductInfo = True
            Me.DisplaySoldProdInfo(comboBoxProdID.Text, Convert.ToInt32(fldInvoiceNum.Text))
        End If
    End Sub

    ''' <summary>
    ''' FindString returns the index of the first item that starts with the typed text, ignoring
    ''' case, or -1 when none does; assigning -1 clears the selection. When the index actually
    ''' changes, SelectedIndexChanged fires, so the KeyDown callers can trigger the table refills
    ''' above. Example: with items "Purchase" and "Sale", the text "sa" gives 1.
    ''' </summary>
    Private Function ChangeComboBoxIndex(ByVal comboBox As ComboBox) As Integer
        Dim y As Integer
        y = comboBox.FindString(comboBox.Text)
        comboBox.SelectedIndex = y
        Return y
    End Function

    ''' <summary>
    ''' Returns the index of the grid's current row; when the grid has no current row, CurrentRow is
    ''' Nothing and reading Index throws.
    ''' </summary>
    Private Function ChangeGridViewIndex(ByVal gridView As DataGridView) As Integer
        Dim y As Integer
        y = gridView.CurrentRow.Index
        Return y
    End Function

    ''' <summary>
    ''' The selection is synced to the typed text before the key is tested, so typing a prefix and
    ''' pressing Enter acts on the matching mode. Index 1 opens the invoice panel and moves to the
    ''' invoice number, and index 0 hides the panel and starts at the product name. A -1 (no match)
    ''' only clears the selection.
    ''' </summary>
    Private Sub comboBoxProdMode_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles comboBoxProdMode.KeyDown
        Dim y As Integer
        y = ChangeComboBoxIndex(comboBoxProdMode)

        If e.KeyCode = Keys.Enter And y = 1 Then
            pnlInvoice.Visible = True
            fldInvoiceNum.Select()
        ElseIf e.KeyCode = Keys.Enter And y = 0 Then
            pnlInvoice.Visible = False
            fldProductName.Select()
        End If
    End Sub

    ''' <summary>
    ''' Down and Right go on to the product ID combo and Up returns to the mode combo; any other key
    ''' is left to normal text editing.
    ''' </summary>
    Private Sub fldInvoiceNum_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles fldInvoiceNum.KeyDown
        If (e.KeyCode = Keys.Down Or e.KeyCode = Keys.Right) Then
            comboBoxProdID.Select()
        ElseIf (e.KeyCode = Keys.Up) Then
            comboBoxProdMode.Select()
        End If
    End Sub

    ''' <summary>
    ''' Every character outside the accepted set is marked Handled, so the text box drops it. Enter
    ''' (character 13) is dropped from the text too, but it still reaches the lookup below.
    ''' </summary>
    Private Sub fldInvoiceNum_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles fldInvoiceNum.KeyPress
        Dim z As Integer
        If (Char.IsDigit(e.KeyChar) Or e.KeyChar = Convert.ToChar(46)) Then 'Handles integers and period
            z = 1
        ElseIf e.KeyChar = Convert.ToChar(Keys.Back) Then ' handles backspace
            z = 1
        Else
            z = 0
        End If

        If z <> 0 Then
            e.Handled = False
        Else
            e.Handled = True
        End If

        ' to check what to do with enter'
        If e.KeyChar = Chr(13) Then
            If fldInvoiceNum.Text <> "" Then
                Dim invoiceID As Integer
                ' The period passes the key filter, so text like "12.5" fails Integer.TryParse and
                ' the handler stops before any lookup.
                If Not Integer.TryParse(fldInvoiceNum.Text, invoiceID) Then Exit Sub
                ' Loads the invoice's product rows into InvoiceProductID before the customer is
                ' read.
                Me.InvoiceProductIDTableAdapter.Fill(Me.DbRalviNexDataSet.InvoiceProductID, invoiceID)

                Dim sqlCmd1 As New OleDbCommand
                Dim sqlConn1 As New OleDbConnection(My.Settings.dbRalviNexConnectionString)
                Dim sqlRead As OleDbDataReader

                sqlCmd1.Connection = sqlConn1
                sqlConn1.Open()
                ' Reads the invoice's customer from SaleInvoice over a separate OleDb connection
                ' built from the application's connection setting; the reader and connection are
                ' closed after the loop.
                Dim sqlExec As String = "SELECT CustomerID, CustomerName FROM SaleInvoice WHERE InvoiceID = " & invoiceID
                sqlCmd1.CommandText = sqlExec
                sqlRead = sqlCmd1.ExecuteReader()
                ' If several rows match, the last one read wins. If none match, custID is 0 and
                ' custName is empty.
                custID = 0
                custName = ""
                Do While sqlRead.Read
                    custID = Convert.ToInt32(sqlRead(0).ToString())
                    custName = sqlRead(1).ToString()
                Loop
                sqlRead.Close()
                sqlConn1.Close()

                ' The customer ID range picks the list the vendor combo binds to. IDs 1001 to 1999
                ' are found in BindingSource1 by CID, and IDs above 2000 in CustomersBindingSource
                ' by CustomerID. Example: 1500 binds BindingSource1 and selects CID 1500, while
                ' 2500 binds CustomersBindingSource. IDs 1 to 1000, exactly 2000, and negative IDs
                ' match no branch and leave the combo as it was.
                If custID > 1000 And custID < 2000 Then
                    fldVendorID.DataSource = BindingSource1
                    fldVendorID.DisplayMember = "CompanyName"
                    fldVendorID.ValueMember = "CID"
                    fldVendorID.Refresh()
                    lblVendor.Text = "Customer Name"
                    fldVendorInvoiceNo.Enabled = True
                    fldVendorID.SelectedValue = custID
                ElseIf custID > 2000 Then
                    fldVendorID.DataSource = CustomersBindingSource
                    fldVendorID.DisplayMember = "Name"
                    fldVendorID.ValueMember = "CustomerID"
                    fldVendorID.Refresh()
                    lblVendor.Text = "Customer Name"
                    fldVendorInvoiceNo.Enabled = True
                    fldVendorID.SelectedValue = custID
                ElseIf custID = 0 Then
                    fldVendorID.DropDownStyle = ComboBoxStyle.DropDown
                    fldVendorID.Text = custName
                End If

            End If
        End If

    End Sub

    ''' <summary>
    ''' Up and Down sync the selection to the typed text and open the list. Because e.Handled stays
    ''' False, the combo still applies its own arrow-key movement afterwards.
    ''' </summary>
    Private Sub comboBoxProdID_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles comboBoxProdID.KeyDown
        If e.KeyCode = Keys.Enter Then
            fldProductName.Select()
        ElseIf e.KeyCode = Keys.Down Or e.KeyCode = Keys.Up Then
            Dim y As Integer
            y = ChangeComboBoxIndex(comboBoxProdID)
            comboBoxProdID.DroppedDown = True
        ElseIf (e.KeyCode = Keys.Left) Then
            fldInvoiceNum.Select()
        End If
    End Sub

    ''' <summary>
    ''' Follows the same pattern as the product ID combo, except that Left returns to the mode combo
    ''' rather than to the product ID.
    ''' </summary>
    Private Sub fldProductName_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles fldProductName.KeyDown
        If e.KeyCode = Keys.Enter Then
            fldProductCompany.Select()
        ElseIf e.KeyCode = Keys.Down Or e.KeyCode = Keys.Up Then
            Dim y As Integer
            y = ChangeComboBoxIndex(fldProductName)
            fldProductName.DroppedDown = True
        ElseIf (e.KeyCode = Keys.Left) Then
            comboBoxProdMode.Select()
        End If
    End Sub

    Private Sub fldProductCompany_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles fldProductCompany.KeyDown
        If e.KeyCode = Keys.Enter Then
            fldProductModel.Select()
        ElseIf e.KeyCode = Keys.Down Or e.KeyCode = Keys.Up Then
            Dim y As Integer
            y = ChangeComboBoxIndex(fldProductCompany)
            fldProductCompany.DroppedDown = True
        ElseIf (e.KeyCode = Keys.Left) Then
            fldProductName.Select()
        End If
    End Sub

    ''' <summary>
    ''' Unlike the combos before it, this one opens its list on Up or Down without first syncing the
    ''' selection to the typed text.
    ''' </summary>
    Private Sub fldProductModel_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles fldProductModel.KeyDown
        If e.KeyCode = Keys.Enter Then
            fldOtherDetails.Select()
        ElseIf e.KeyCode = Keys.Down Or e.KeyCode = Keys.Up Then
            fldProductModel.DroppedDown = True
        ElseIf (e.KeyCode = Keys.Left) Then
            fldProductCompany.Select()
        End If
    End Sub

    Private Sub fldOtherDetails_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles fldOtherDetails.KeyDown
        If e.KeyCode = Keys.Enter Then
            rbtnSerial2.Select()
        ElseIf (e.KeyCode = Keys.Left) Then
            fldProductModel.Select()
        End If
    End Sub

    ''' <summary>
    ''' Right crosses to rbtnSerial, and Enter on either radio button goes to quantity. Whichever
    ''' button ends up checked decides the step after the barcode.
    ''' </summary>
    Private Sub rbtnSerial2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles rbtnSerial2.KeyDown
        If e.KeyCode = Keys.Enter Then
            fldQuantity.Select()
        ElseIf (e.KeyCode = Keys.Right) Then
            rbtnSerial.Select()
        ElseIf (e.KeyCode = Keys.Up) Then
            fldOtherDetails.Select()
        End If
    End Sub

    Private Sub rbtnSerial_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles rbtnSerial.KeyDown
        If e.KeyCode = Keys.Enter Then
            fldQuantity.Select()
        ElseIf (e.KeyCode = Keys.Left Or e.KeyCode = Keys.Up) Then
            rbtnSerial2.Select()
        End If
    End Sub

    ''' <summary>
    ''' Up goes back to rbtnSerial, the second radio button in the chain.
    ''' </summary>
    Private Sub fldQuantity_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles fldQuantity.KeyDown
        If e.KeyCode = Keys.Enter Then
            fldBarcode.Select()
        ElseIf (e.KeyCode = Keys.Up) Then
            rbtnSerial.Select()
        End If
    End Sub

    ''' <summary>
    ''' Uses the same filter as the invoice number: digits, period and Backspace pass, and anything
    ''' else is dropped.
    ''' </summary>
    Private Sub fldQuantity_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles fldQuantity.KeyPress
        Dim q As Integer
        If (Char.IsDigit(e.KeyChar) Or e.KeyChar = Convert.ToChar(46)) Then 'Handles integers and period
            q = 1
        ElseIf e.KeyChar = Convert.ToChar(Keys.Back) Then ' handles backspace
            q = 1
        Else
            q = 0
        End If

        If q <> 0 Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' With rbtnSerial checked, Enter goes to the serial number; with rbtnSerial2 checked it skips
    ''' straight to the purchase price. With neither checked, focus stays here.
    ''' </summary>
    Private Sub fldBarcode_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles fldBarcode.KeyDown
        If e.KeyCode = Keys.Enter Then
            If rbtnSerial.Checked = True Then
                fldSerialNo.Select()
            ElseIf rbtnSerial2.Checked = True Then
                fldPurchasePrice.Select()
            End If
        ElseIf (e.KeyCode = Keys.Up) Then
            fldQuantity.Select()
        End If
    End Sub

    Private Sub fldSerialNo_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles fldSerialNo.KeyDown
        If e.KeyCode = Keys.Enter Then
            fldPurchasePrice.Select()
        ElseIf (e.KeyCode = Keys.Up) Then
            fldBarcode.Select()
        End If
    End Sub

    ''' <summary>
    ''' Any edit that leaves text in the box starts Timer1, whose tick appends one space; clearing
    ''' the field does not start it.
    ''' </summary>
    Private Sub fldSerialNo_TextChanged(sender As System.Object, e As System.EventArgs) Handles fldSerialNo.TextChanged
        If fldSerialNo.Text <> "" Then
            Timer1.Start()
        End If
    End Sub

    ''' <summary>
    ''' Down moves forward here as well as Enter, unlike the earlier text boxes, where only Enter
    ''' does.
    ''' </summary>
    Private Sub fldPurchasePrice_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles fldPurchasePrice.KeyDown
        On Error Resume Next
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Down Then
            fldDatetime.Select()
        ElseIf (e.KeyCode = Keys.Up) Then
            fldSerialNo.Select()
        End If
    End Sub

    ''' <summary>
    ''' Uses the same filter as quantity, so a price can include a decimal point.
    ''' </summary>
    Private Sub fldPurchasePrice_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles fldPurchasePrice.KeyPress
        Dim q As Integer
        If (Char.IsDigit(e.KeyChar) Or e.KeyChar = Convert.ToChar(46)) Then 'Handles integers and period
            q = 1
        ElseIf e.KeyChar = Convert.ToChar(Keys.Back) Then ' handles backspace
            q = 1
        Else
            q = 0
        End If

        If q <> 0 Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    Private Sub fldDatetime_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles fldDatetime.KeyDown
        If e.KeyCode = Keys.Enter Then
            fldVendorID.Select()
        ElseIf (e.KeyCode = Keys.Up) Then
            fldPurchasePrice.Select()
        End If
    End Sub

    ''' <summary>
    ''' The selection is synced to the typed text on every key. If the list holds exactly one item,
    ''' Enter selects it even when FindString returned -1. Only Down opens the list here; Up is left
    ''' to the combo.
    ''' </summary>
    Private Sub fldVendorID_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles fldVendorID.KeyDown
        Dim y As Integer
        y = ChangeComboBoxIndex(fldVendorID)

        If e.KeyCode = Keys.Enter Then
            If fldVendorID.Items.Count = 1 Then
                fldVendorID.SelectedIndex = 0
            End If
            fldVendorInvoiceNo.Select()
        ElseIf e.KeyCode = Keys.Down Then
            fldVendorID.DroppedDown = True
        ElseIf (e.KeyCode = Keys.Left) Then
            fldDatetime.Select()
        End If
    End Sub

    ''' <summary>
    ''' Enter moves on to the warranty combo and Up goes back to the vendor combo.
    ''' </summary>
    Private Sub fldVendorInvoiceNo_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles fldVendorInvoiceNo.KeyDown
        If e.KeyCode = Keys.Enter Then
            comboBoxWrnty.Select()
        ElseIf (e.KeyCode = Keys.Up) Then
            fldVendorID.Select()
        End If
    End Sub

    ''' <summary>
    ''' Index 0 leads to the warranty type and index 1 jumps to addRecord. The Enter-with-0 test
    ''' runs first. The arrow branch recomputes the index, which matches the first call because the
    ''' combo has not moved yet when KeyDown fires.
    ''' </summary>
    Private Sub comboBoxWrnty_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles comboBoxWrnty.KeyDown
        Dim y As Integer
        y = ChangeComboBoxIndex(comboBoxWrnty)

        If e.KeyCode = Keys.Enter And y = 0 Then
            comboBoxWrntyType.Select()
        ElseIf e.KeyCode = Keys.Down Or e.KeyCode = Keys.Up Then
            y = ChangeComboBoxIndex(comboBoxWrnty)
        ElseIf e.KeyCode = Keys.Enter And y = 1 Then
            addRecord.Select()
        ElseIf (e.KeyCode = Keys.Left) Then
            fldVendorInvoiceNo.Select()
        End If

    End Sub

    ''' <summary>
    ''' Sending "{tab}" passes focus to whichever control follows in the form's tab order.
    ''' </summary>
    Private Sub comboBoxWrntyType_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles comboBoxWrntyType.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            SendKeys.Send("{tab}")
        ElseIf e.KeyCode = Keys.Down Or e.KeyCode = Keys.Up Then
            Dim y As Integer
            y = ChangeComboBoxIndex(comboBoxWrntyType)
        ElseIf (e.KeyCode = Keys.Left) Then
            comboBoxWrnty.Select()
        End If
    End Sub

    ''' <summary>
    ''' KeyDown fires before the grid moves its current cell, so Down and Up compute the row the
    ''' cursor is about to reach (current row plus or minus one) and load it ahead. Example: on row
    ''' 3, Down reads the product ID from row 4's first cell and passes row 4 to EditProduct. Any
    ''' key other than PageUp or PageDown reloads the current row.
    ''' </summary>
    Private Sub dgvProducts_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dgvProducts.KeyDown
        Dim prodID As Integer
        Dim numRow As Integer
        Try
            If e.KeyCode = Keys.Down Then
                numRow = dgvProducts.CurrentCell.RowIndex + 1
                ' On the last row with Down, or on row 0 with Up, the index is out of range. The
                ' exception lands in the empty Catch and nothing is loaded.
                prodID = Convert.ToInt32(dgvProducts.Rows.Item(numRow).Cells.Item(0).Value)
                ' prodGridClick is True only while EditProduct and LoadProductDetails run, and it
                ' is cleared as soon as they return.
                prodGridClick = True
                Me.EditProduct(numRow)
                Me.LoadProductDetails(prodID)
                prodGridClick = False
            ElseIf e.KeyCode = Keys.Up Then
                numRow = dgvProducts.CurrentCell.RowIndex - 1
                prodID = Convert.ToInt32(dgvProducts.Rows.Item(numRow).Cells.Item(0).Value)
                prodGridClick = True
                Me.EditProduct(numRow)
                Me.LoadProductDetails(prodID)
                prodGridClick = False
            ElseIf e.KeyCode = Keys.PageDown Then
                dgvProdDetails.Select()
            ElseIf e.KeyCode = Keys.PageUp Then
                comboBoxWrnty.Select()
            Else
                numRow = dgvProducts.CurrentCell.RowIndex
                prodID = Convert.ToInt32(dgvProducts.Rows.Item(numRow).Cells.Item(0).Value)
                prodGridClick = True
                Me.EditProduct(numRow)
                Me.LoadProductDetails(prodID)
                prodGridClick = False
            End If
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' The product row is dgvProducts' first selected row, and the detail row is the one the arrow
    ''' is about to reach; both go to EditProductSpecs. With no selected product row, Item(0) throws
    ''' and the empty Catch skips the load.
    ''' </summary>
    Private Sub dgvProdDetails_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dgvProdDetails.KeyDown
        Dim numRow As Integer
        Dim specID As Integer
        Dim prodNumRow As Integer
        Try
            If e.KeyCode = Keys.Down Then
                prodNumRow = dgvProducts.SelectedRows.Item(0).Index
                specID = dgvProdDetails.CurrentCell.RowIndex + 1
                prodGridClick = True
                Me.EditProductSpecs(prodNumRow, specID)
                prodGridClick = False
            ElseIf e.KeyCode = Keys.Up Then
                prodNumRow = dgvProducts.SelectedRows.Item(0).Index
                specID = dgvProdDetails.CurrentCell.RowIndex - 1
                prodGridClick = True
                Me.EditProductSpecs(prodNumRow, specID)
                prodGridClick = False
            ElseIf e.KeyCode = Keys.PageUp Then
                dgvProducts.Select()
            End If
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Appending the space raises TextChanged, which calls Timer1.Start again. Stop runs after
    ''' that, so the timer ends with one space added per tick. Passing the text length as the start
    ''' moves the caret past the new space.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As System.EventArgs) Handles Timer1.Tick
        fldSerialNo.Text += " "
        fldSerialNo.Select(fldSerialNo.TextLength, fldSerialNo.TextLength)
        Timer1.Stop()
    End Sub
#End Region

#Region "Sale Return Code"

    ''' <summary>
    ''' Each key first syncs the selection to the typed text; Enter or Right then moves on to the
    ''' month.
    ''' </summary>
    Private Sub comboBoxYearSold_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles comboBoxYearSold.KeyDown
        ChangeComboBoxIndex(comboBoxYearSold)

        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            comboBoxMonthSold.Select()
        End If
    End Sub

    Private Sub comboBoxMonthSold_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles comboBoxMonthSold.KeyDown
        ChangeComboBoxIndex(comboBoxMonthSold)

        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            comboBoxInvNumSold.Select()
        ElseIf e.KeyCode = Keys.Left Then
            comboBoxYearSold.Select()
        End If
    End Sub

    ''' <summary>
    ''' Enter or Right moves into the sold-products grid, whose arrow handler loads each row.
    ''' </summary>
    Private Sub comboBoxInvNumSold_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles comboBoxInvNumSold.KeyDown
        ChangeComboBoxIndex(comboBoxInvNumSold)

        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            dgvSoldProd.Select()
        ElseIf e.KeyCode = Keys.Left Then
            comboBoxMonthSold.Select()
        End If
    End Sub

    ''' <summary>
    ''' For the row about to become current, column 0 holds the product ID and column 5 the invoice
    ''' ID. Both are stored in the form fields prodId and invoiceID before the info and serial
    ''' displays are filled. Example: Up on row 2 reads row 1. An out-of-range row, or an empty cell
    ''' whose Value is Nothing, throws into the empty Catch.
    ''' </summary>
    Private Sub dgvSoldProd_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dgvSoldProd.KeyDown
        Dim numRow As Integer
        Try
            If e.KeyCode = Keys.Down Then
                numRow = dgvSoldProd.CurrentCell.RowIndex + 1
                prodId = Convert.ToInt32((dgvSoldProd.Rows.Item(numRow).Cells.Item(0).Value.ToString()))
                invoiceID = Convert.ToInt32((dgvSoldProd.Rows.Item(numRow).Cells.Item(5).Value.ToString()))
                Call DisplaySoldProdInfo(prodId, invoiceID)
                Call DisplaySerial(prodId, invoiceID, fldProdSerial)
            ElseIf e.KeyCode = Keys.Up Then
                numRow = dgvSoldProd.CurrentCell.RowIndex - 1
                prodId = Convert.ToInt32((dgvSoldProd.Rows.Item(numRow).Cells.Item(0).Value.ToString()))
                invoiceID = Convert.ToInt32((dgvSoldProd.Rows.Item(numRow).Cells.Item(5).Value.ToString()))
                Call DisplaySoldProdInfo(prodId, invoiceID)
                Call DisplaySerial(prodId, invoiceID, fldProdSerial)
            ElseIf e.KeyCode = Keys.PageUp Then
                comboBoxInvNumSold.Select()
            End If
        Catch ex As Exception

        End Try

    End Sub

    Private Sub comboBoxRetYear_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles comboBoxRetYear.KeyDown
        ChangeComboBoxIndex(comboBoxRetYear)

        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            comboBoxRetMonth.Select()
        End If
    End Sub

    Private Sub comboBoxRetMonth_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles comboBoxRetMonth.KeyDown
        ChangeComboBoxIndex(comboBoxRetMonth)

        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            comboBoxInvNumRet.Select()
        ElseIf e.KeyCode = Keys.Left Then
            comboBoxRetYear.Select()
        End If
    End Sub

    ''' <summary>
    ''' No forward key is handled here; only Left returns to the month.
    ''' </summary>
    Private Sub comboBoxInvNumRet_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles comboBoxInvNumRet.KeyDown
        ChangeComboBoxIndex(comboBoxInvNumRet)

        If e.KeyCode = Keys.Left Then
            comboBoxRetMonth.Select()
        End If
    End Sub

    ''' <summary>
    ''' DisplayRetProdInfo receives the index of the row the arrow is about to reach, not an ID read
    ''' from the row.
    ''' </summary>
    Private Sub dgvSaleReturnProd_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dgvSaleReturnProd.KeyDown
        Dim numRow As Integer
        Try
            If e.KeyCode = Keys.Down Then
                numRow = dgvSaleReturnProd.CurrentCell.RowIndex + 1
                Call DisplayRetProdInfo(numRow)
            ElseIf e.KeyCode = Keys.Up Then
                numRow = dgvSaleReturnProd.CurrentCell.RowIndex - 1
                Call DisplayRetProdInfo(numRow)
            ElseIf e.KeyCode = Keys.PageUp Then
                comboBoxInvNumRet.Select()
            End If
        Catch ex As Exception

        End Try

    End Sub
#End Region

#Region "Purchase Return Code"
    ''' <summary>
    ''' When the synced selection changes, comboBoxPrRetYear_SelectedIndexChanged refills
    ''' PurchaseReturn for that year before focus moves to the month.
    ''' </summary>
    Private Sub comboBoxPrRetYear_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles comboBoxPrRetYear.KeyDown
        ChangeComboBoxIndex(comboBoxPrRetYear)

        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            comboBoxPrRetMonth.Select()
        End If
    End Sub

    ''' <summary>
    ''' The month combo ends this chain; syncing it refills PurchaseReturn by year and month, and
    ''' Left steps back to the year.
    ''' </summary>
    Private Sub comboBoxPrRetMonth_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles comboBoxPrRetMonth.KeyDown
        ChangeComboBoxIndex(comboBoxPrRetMonth)

        If e.KeyCode = Keys.Left Then
            comboBoxPrRetYear.Select()
        End If
    End Sub

    ''' <summary>
    ''' Passes the anticipated row index to DisplayPurchaseRetProdInfo; PageUp returns to the month
    ''' combo.
    ''' </summary>
    Private Sub dgvPurchaseRetProd_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dgvPurchaseRetProd.KeyDown
        Dim numRow As Integer
        Try
            If e.KeyCode = Keys.Down Then
                numRow = dgvPurchaseRetProd.CurrentCell.RowIndex + 1
                Call DisplayPurchaseRetProdInfo(numRow)
            ElseIf e.KeyCode = Keys.Up Then
                numRow = dgvPurchaseRetProd.CurrentCell.RowIndex - 1
                Call DisplayPurchaseRetProdInfo(numRow)
            ElseIf e.KeyCode = Keys.PageUp Then
                comboBoxPrRetMonth.Select()
            End If
        Catch ex As Exception

        End Try

    End Sub
#End Region

#Region "Warranty Claim Code"
    ''' <summary>
    ''' The year is synced first because the month's SelectedIndexChanged reads the year combo's
    ''' text when it fills SaleInvoiceID.
    ''' </summary>
    Private Sub comboBoxWrntyYear_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles comboBoxWrntyYear.KeyDown
        ChangeComboBoxIndex(comboBoxWrntyYear)

        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            comboBoxWrntyMonth.Select()
        End If
    End Sub

    Private Sub comboBoxWrntyMonth_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles comboBoxWrntyMonth.KeyDown
        ChangeComboBoxIndex(comboBoxWrntyMonth)

        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            comboBoxInvNum.Select()
        ElseIf e.KeyCode = Keys.Left Then
            comboBoxWrntyYear.Select()
        End If
    End Sub

    ''' <summary>
    ''' Enter or Right goes on to the claim date, the first of three date fields.
    ''' </summary>
    Private Sub comboBoxInvNum_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles comboBoxInvNum.KeyDown
        ChangeComboBoxIndex(comboBoxInvNum)

        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            fldWrClaimDate.Select()
        ElseIf e.KeyCode = Keys.Left Then
            comboBoxWrntyMonth.Select()
        End If
    End Sub

    Private Sub fldWrClaimDate_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles fldWrClaimDate.KeyDown
        If e.KeyCode = Keys.Enter Then
            fldWrRcvdDate.Select()
        ElseIf e.KeyCode = Keys.Up Then
            comboBoxInvNum.Select()
        End If
    End Sub

    Private Sub fldWrRcvdDate_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles fldWrRcvdDate.KeyDown
        If e.KeyCode = Keys.Enter Then
            fldWrDelDate.Select()
        ElseIf e.KeyCode = Keys.Up Then
            fldWrClaimDate.Select()
        End If
    End Sub

    ''' <summary>
    ''' Enter tabs onward to the next control in tab order; btnUpdateWarranty's Up key returns here.
    ''' </summary>
    Private Sub fldWrDelDate_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles fldWrDelDate.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        ElseIf e.KeyCode = Keys.Up Then
            fldWrRcvdDate.Select()
        End If
    End Sub

    ''' <summary>
    ''' Down enters the warranty product grid and Up returns to the delivery date.
    ''' </summary>
    Private Sub btnUpdateWarranty_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles btnUpdateWarranty.KeyDown
        If e.KeyCode = Keys.Down Then
            dgvWrntyProd.Select()
        ElseIf e.KeyCode = Keys.Up Then
            fldWrDelDate.Select()
        End If
    End Sub

    ''' <summary>
    ''' The product ID comes from column 0 of the row the arrow is about to reach and is passed to
    ''' DisplayWrntyProdInfo. Up and Down use separate variables but follow the same steps, and
    ''' PageUp returns to the delivery date.
    ''' </summary>
    Private Sub dgvWrntyProd_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dgvWrntyProd.KeyDown
        Dim numRow As Integer
        Dim prodID As Integer
        Dim numRowLast As Integer
        Dim prodIDLast As Integer

        Try
            If e.KeyCode = Keys.Down Then
                numRow = dgvWrntyProd.CurrentCell.RowIndex + 1
                prodID = Convert.ToInt32(dgvWrntyProd.Rows.Item(numRow).Cells(0).Value.ToString())
                Call DisplayWrntyProdInfo(prodID)
            ElseIf e.KeyCode = Keys.Up Then
                numRowLast = dgvWrntyProd.CurrentCell.RowIndex - 1
                prodIDLast = Convert.ToInt32(dgvWrntyProd.Rows.Item(numRowLast).Cells(0).Value.ToString())
                Call DisplayWrntyProdInfo(prodIDLast)
            ElseIf e.KeyCode = Keys.PageUp Then
                fldWrDelDate.Select()
            End If
        Catch ex As Exception

        End Try

    End Sub

#End Region

End Class
