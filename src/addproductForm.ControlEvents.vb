' Runs an inventory form with five tabs: adding or editing products, sold items, sale returns,
' purchase returns and warranty claims. Handlers read the form's controls and write through
' parameterized OleDb commands on connections built from the connection string in My.Settings.
' They then refill typed dataset tables through table adapters, so the grids and combo boxes show
' the new rows. Form-level variables carry state between handlers: grid clicks set prodId and
' invoiceID, which the add, serial and warranty code read later. prodOrder, editProd and wrntyStat
' are read here but never assigned in these handlers. The selected tab index decides which grid
' the search and reset buttons act on.
Imports System.Data.OleDb

Partial Public Class addproductForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Validates the required fields, then takes one of three routes: update an existing product,
    ''' insert a new ProductDetails row followed by its order, or record an order for a product that
    ''' already exists, optionally with a sale return. After any database attempt, successful or
    ''' not, the lookups are refilled and the fields cleared.
    ''' </summary>
    Private Sub addRecord_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles addRecord.Click
        ' And, not AndAlso, so all twelve comparisons are evaluated. Each field must be neither
        ' empty nor exactly one space, so a value of two spaces still passes. The serial and
        ' barcode fields are not part of this check.
        Dim validateReq As Boolean = (fldProductCompany.Text <> "" And fldProductModel.Text <> "" And fldProductName.Text <> "" And fldOtherDetails.Text <> "" And fldQuantity.Text <> "" And fldPurchasePrice.Text <> "" And fldProductCompany.Text <> " " And fldProductModel.Text <> " " And fldProductName.Text <> " " And fldPurchasePrice.Text <> " " And fldQuantity.Text <> " " And fldOtherDetails.Text <> " ")
        If validateReq = True Then
            lblValidation.Visible = False
            ' Copied into form-level fields before the branch, so the edit path and the insert
            ' parameters below read the same values.
            product = fldProductName.Text
            productCompany = fldProductCompany.Text
            productModel = fldProductModel.Text
            productSpecs = fldOtherDetails.Text
            ' In edit mode the product is updated by prodOrderID and the handler returns at once.
            ' It skips the serial and warranty checks and the refresh and clearing steps at the
            ' end.
            If editProd = True Then
                CheckProductDetails()
                UpdateProductByFields(prodOrderID)
                Exit Sub
            Else
            Dim proceed, verifyNo, verifyWrnty As Boolean
            Dim serial As String
            If rbtnSerial.Checked = True Then
                serial = fldSerialNo.Text
                ' Serials are separated by spaces, and RemoveEmptyEntries makes repeated spaces
                ' count once, so "A1  B2 C3" yields three serials. sec is form-level, so the split
                ' list outlives this handler.
                sec = serial.Split(New Char() {" "c}, StringSplitOptions.RemoveEmptyEntries)
                verifyNo = True
                Dim reqQty As Integer
                ' Serialized stock needs exactly one serial per unit. Quantity "3" with "A1 B2 C3"
                ' proceeds, while "A1 B2" does not. A quantity that is not a whole number also
                ' blocks.
                If Integer.TryParse(fldQuantity.Text, reqQty) AndAlso sec.Length = reqQty Then
                    proceed = True
                Else
                    proceed = False
                End If
            ElseIf rbtnSerial2.Checked = True Then
                ' Non-serialized items skip the serial count entirely.
                proceed = True
            End If
            verifyWrnty = True
            If (comboBoxWrnty.SelectedIndex = 0) Then
                If (comboBoxWrntyType.Text = "") Then
                    proceed = False
                    verifyWrnty = False
                End If
            End If
            If (rbtnSerial.Checked = True Or rbtnSerial2.Checked = True) Then
                If proceed = True Then
                    ' One command object is reused for every statement. Attaching the connection
                    ' to it lets the Finally block close it through dbCon.Connection even after an
                    ' exception.
                    Dim dbCon As New OleDbCommand
                    Try
                        Dim conn As New OleDbConnection(My.Settings.dbRalviNexConnectionString)
                        dbCon.Connection = conn
                        ' CheckProductDetails runs before prodOrder is read. prodOrder False
                        ' creates a new product; True adds an order or return to an existing one.
                        CheckProductDetails()
                        If prodOrder = False Then
                            Dim sql, getId As String
                            Dim tempId As Integer
                            ' The barcode is optional, so there are two INSERT texts. OleDb binds
                            ' parameters by position, not by name, so @ProdBarcode is added first
                            ' to match its place in the statement.
                            If (fldBarcode.Text <> "") Then
                                sql = "insert into ProductDetails (ProdBarcode, ProductName, ProductCompany, ProductModel, OtherDetails ) values(@ProdBarcode, @ProductName, @ProductCompany, @ProductModel, @OtherDetails)"
                                dbCon.Parameters.AddWithValue("@ProdBarcode", fldBarcode.Text)
                            Else
                                sql = "insert into ProductDetails (ProductName, ProductCompany, ProductModel, OtherDetails) values(@ProductName, @ProductCompany, @ProductModel, @OtherDetails)"
                            End If
                            dbCon.Parameters.AddWithValue("@ProductName", product)
                            dbCon.Parameters.AddWithValue("@ProductCompany", productCompany)
                            dbCon.Parameters.AddWithValue("@ProductModel", productModel)
                            dbCon.Parameters.AddWithValue("@OtherDetails", productSpecs)
                            getId = "select @@Identity"
                            conn.Open()
                            dbCon.CommandText = sql
                            dbCon.ExecuteNonQuery()
                            ' Cleared so the identity query doesn't carry the insert's five or six
                            ' parameters.
                            dbCon.Parameters.Clear()
                            dbCon.CommandText = getId
                            ' ExecuteScalar returns an Object, which is converted implicitly to
                            ' the Integer tempId.
                            tempId = dbCon.ExecuteScalar
                            conn.Close()
                            ' The new row's ID goes to InsertOrders, so the order links to the
                            ' product just inserted rather than to prodId.
                            InsertOrders(tempId)
                            MsgBox("Item included in inventory", MsgBoxStyle.Information, "Ixrodor - Point of Sale")
                            ProductDetailsTableAdapter.Fill(DbRalviNexDataSet.ProductDetails)
                            ProductDetails2TableAdapter.Fill(DbRalviNexDataSet.ProductDetails2, prodId)
                        Else
                            ' Mode index 1 writes a SaleReturn row before the order; index 0 only
                            ' inserts the order. The amount comes from the purchase price field. A
                            ' non-numeric product ID, invoice number, price or quantity throws in
                            ' Convert and jumps to Catch, so InsertOrders is then not reached.
                            If (comboBoxProdMode.SelectedIndex = 1) Then
                                Dim sqlRet As String = "INSERT INTO SaleReturn (ProductID, InvoiceID, ReturnDate, AmountReturned, Quantity, SerialNo) VALUES (@ProductID, @InvoiceID, @ReturnDate, @AmountReturned, @Quantity, @SerialNo)"
                                dbCon.CommandText = sqlRet
                                dbCon.Parameters.AddWithValue("@ProductID", Convert.ToInt32(comboBoxProdID.Text))
                                dbCon.Parameters.AddWithValue("@InvoiceID", Convert.ToInt32(fldInvoiceNum.Text))
                                ' The date parameter is given OleDbType.Date explicitly rather
                                ' than letting AddWithValue infer a type from the picker's
                                ' DateTime.
                                dbCon.Parameters.Add("@ReturnDate", OleDbType.Date).Value = fldDatetime.Value
                                dbCon.Parameters.AddWithValue("@AmountReturned", Convert.ToDouble(fldPurchasePrice.Text))
                                dbCon.Parameters.AddWithValue("@Quantity", Convert.ToInt32(fldQuantity.Text))
                                dbCon.Parameters.AddWithValue("@SerialNo", fldSerialNo.Text)
                                conn.Open()
                                dbCon.ExecuteNonQuery()
                                conn.Close()
                            End If
                            ' For an existing product the order is recorded against the form-level
                            ' prodId, so prodId must already identify that product.
                            InsertOrders(prodId)
                            If (comboBoxProdMode.SelectedIndex = 0) Then
                                MsgBox("Item order included in inventory", MsgBoxStyle.Information, "Ixrodor - Point of Sale")
                            Else
                                MsgBox("Item returned and included in inventory", MsgBoxStyle.Information, "Ixrodor - Point of Sale")
                            End If
                        End If
                    Catch ex As Exception
                        ' Shows the full exception text. The refresh and clearing steps after End
                        ' Try still run, so the form resets even when nothing was saved.
                        MsgBox(ex.ToString, MsgBoxStyle.Exclamation, "Ixrodor - Point of Sale")
                    Finally
                        ' Runs on every path. Closing an OleDbConnection that is already closed
                        ' raises no error, so the earlier Close calls don't conflict with this
                        ' one.
                        If dbCon.Connection IsNot Nothing Then dbCon.Connection.Close()
                    End Try
                    ProductDetails2TableAdapter.Fill(DbRalviNexDataSet.ProductDetails2, prodId)
                    ' Each lookup table is cleared before its Fill, so the refill holds only
                    ' current rows instead of adding to those already loaded.
                    DbRalviNexDataSet.ProductCompany.Clear()
                    ProductCompanyTableAdapter.Fill(DbRalviNexDataSet.ProductCompany)
                    fldProductCompany.Refresh()
                    DbRalviNexDataSet.ProductName.Clear()
                    ProductNameTableAdapter.Fill(DbRalviNexDataSet.ProductName)
                    fldProductName.Refresh()
                    ClearFields()
                    fldProductName.Select()
                Else
                    ' proceed is False here for one of two reasons, and verifyWrnty tells them
                    ' apart. If both the warranty type and the serial count fail, the warranty
                    ' message wins.
                    If verifyWrnty = False Then
                        MsgBox("Please specify Warranty period!", MsgBoxStyle.Exclamation, "Ixrodor - Point of Sale")
                        comboBoxWrntyType.Select()
                    Else
                        MsgBox("Number of Serials provided doesn't match the Quantity entered!", MsgBoxStyle.Exclamation, "Ixrodor - Point of Sale")
                        fldSerialNo.Select()
                    End If
                End If
            Else
                MsgBox("Please specify whether the product is Serialized or Non-Serialized!", MsgBoxStyle.Exclamation, "Ixrodor - Point of Sale")
            End If
            End If
        Else
            ' A failed required-field check only shows the label. No message box appears and
            ' nothing is saved.
            lblValidation.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Clears the fields and grid selection of the current tab only, then reloads that tab's
    ''' tables. The product tab reloads InvoiceProductID with the argument 0.
    ''' </summary>
    Private Sub btnReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReset.Click
        If TabControl1.SelectedIndex = 0 Then
            ClearFields()
            dgvProducts.ClearSelection()
            dgvProdDetails.ClearSelection()
            ProductDetailsTableAdapter.Fill(DbRalviNexDataSet.ProductDetails)
            InvoiceProductIDTableAdapter.Fill(DbRalviNexDataSet.InvoiceProductID, 0)
        ElseIf TabControl1.SelectedIndex = 1 Then
            ClearSoldFields()
            dgvSoldProd.ClearSelection()
            SoldInvoiceIDTableAdapter.Fill(DbRalviNexDataSet.SoldInvoiceID)
            SoldProductsTableAdapter.Fill(DbRalviNexDataSet.SoldProducts)
        ElseIf TabControl1.SelectedIndex = 2 Then
            ClearRetFields()
            dgvSaleReturnProd.ClearSelection()
            ReturnedInvoiceIDTableAdapter.Fill(DbRalviNexDataSet.ReturnedInvoiceID)
            SaleReturnTableAdapter.Fill(DbRalviNexDataSet.SaleReturn)
        ElseIf TabControl1.SelectedIndex = 3 Then
            ClearPrRetFields()
            dgvPurchaseRetProd.ClearSelection()
            PurchaseReturnTableAdapter.Fill(DbRalviNexDataSet.PurchaseReturn)
        ElseIf TabControl1.SelectedIndex = 4 Then
            ClearWarrantyFields()
            dgvWrntyProd.ClearSelection()
            SaleInvoiceIDTableAdapter1.Fill(DbRalviNexDataSet.SaleInvoiceID)
            ' The warranty tab reloads through FillBy with no invoice argument, whereas choosing
            ' an invoice in comboBoxInvNum uses Fill with that invoice number.
            ProductWarrantyTableAdapter.FillBy(DbRalviNexDataSet.ProductWarranty)
        End If
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' Disposes rather than hides, so the form and its controls are released at once.
        Me.Dispose()
    End Sub

    Private Sub dgvProducts_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvProducts.CellClick
        Try
            ' The row check avoids acting on an empty grid. Any exception from SelectProduct is
            ' shown to the user.
            If dgvProducts.RowCount > 0 Then
                SelectProduct()
            End If
        Catch ex As Exception
            MsgBox(ex.ToString, MsgBoxStyle.Exclamation, "Ixrodor - Point of Sale")
        End Try
    End Sub

    'Select product to edit or delete from inventory
    Private Sub dgvProdDetails_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvProdDetails.CellClick
        ' Unlike the other product grid, errors here are swallowed with no message.
        Try
            If dgvProdDetails.RowCount > 0 Then
                SelectProductDetails()
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub dgvSoldProd_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvSoldProd.CellClick
        Try
            If dgvSoldProd.RowCount > 0 Then
                invoiceProductInfo = False
                dgvSoldProd.CurrentRow.Selected = True
                gvRowIndex = dgvSoldProd.CurrentRow.Index
                ' Column 0 holds the product ID and column 5 the invoice ID. Both go into
                ' form-level fields that later handlers reuse. An empty cell converts to "" and
                ' Convert.ToInt32 throws, which the Catch reports.
                prodId = Convert.ToInt32(dgvSoldProd.Rows(gvRowIndex).Cells(0).Value.ToString)
                invoiceID = Convert.ToInt32(dgvSoldProd.Rows(gvRowIndex).Cells(5).Value.ToString)
                DisplaySoldProdInfo(prodId, invoiceID)
                ' DisplaySerial needs both IDs, so it runs only after they are assigned above.
                DisplaySerial(prodId, invoiceID, fldProdSerial)
            End If
        Catch ex As Exception
            MsgBox(ex.ToString, MsgBoxStyle.Exclamation, "Ixrodor - Point of Sale")
        End Try
    End Sub

    Private Sub dgvSaleReturnProd_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvSaleReturnProd.CellClick
        ' There is no Try in this handler or the next one, so an exception from DisplayRetProdInfo
        ' or DisplayPurchaseRetProdInfo is not caught here.
        If dgvSaleReturnProd.RowCount > 0 Then
            dgvSaleReturnProd.CurrentRow.Selected = True
            Dim gRowIndex As Integer = dgvSaleReturnProd.CurrentRow.Index
            DisplayRetProdInfo(gRowIndex)
        End If
    End Sub

    Private Sub dgvPurchaseRetProd_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvPurchaseRetProd.CellClick
        If dgvPurchaseRetProd.RowCount > 0 Then
            dgvPurchaseRetProd.CurrentRow.Selected = True
            Dim gRowIndex As Integer = dgvPurchaseRetProd.CurrentRow.Index
            DisplayPurchaseRetProdInfo(gRowIndex)
        End If
    End Sub

    Private Sub dgvWrntyProd_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvWrntyProd.CellClick
        If dgvWrntyProd.RowCount > 0 Then
            dgvWrntyProd.CurrentRow.Selected = True
            ' Only the product ID comes from the row. The invoice ID is read from fldWrInvoiceId
            ' after DisplayWrntyProdInfo runs. If that text is not numeric, invoiceID keeps its
            ' previous value, so DisplaySerial can receive an invoice from an earlier selection.
            prodId = Convert.ToInt32(dgvWrntyProd.CurrentRow.Cells(0).Value.ToString)
            DisplayWrntyProdInfo(prodId)
            If IsNumeric(fldWrInvoiceId.Text) Then
                invoiceID = Convert.ToInt32(fldWrInvoiceId.Text)
            End If
            DisplaySerial(prodId, invoiceID, fldWrBarcode)
        End If
    End Sub

    Private Sub fldProdSearch_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles fldProdSearch.KeyPress
        ' Enter (character 13) triggers the same tab-based search as the button. Tab 3 has an
        ' empty branch, so nothing happens there.
        If e.KeyChar = Chr(13) Then
            If Not fldProdSearch.Text = "" Then
                If TabControl1.SelectedIndex = 0 Then
                    CheckItem(dgvProducts)
                ElseIf TabControl1.SelectedIndex = 1 Then
                    CheckItem(dgvSoldProd)
                ElseIf TabControl1.SelectedIndex = 2 Then
                    CheckItem(dgvSaleReturnProd)
                ElseIf TabControl1.SelectedIndex = 3 Then
                ElseIf TabControl1.SelectedIndex = 4 Then
                    CheckItem(dgvWrntyProd)
                    Dim wrSearchId As Integer
                    ' TryParse guards the conversion, so text such as "12A" still runs CheckItem
                    ' but then shows the message instead of throwing.
                    If Integer.TryParse(fldProdSearch.Text, wrSearchId) Then
                        DisplayWrntyProdInfo(wrSearchId)
                    Else
                        MsgBox("Please enter a valid Product ID or Serial No.!", MsgBoxStyle.Exclamation, "Ixrodor - Point of Sale")
                    End If
                End If
            Else
                MsgBox("Enter Product ID to continue!", MsgBoxStyle.Exclamation, "Ixrodor - Point of Sale")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same routing as the Enter key. Here the Try covers every tab, so any exception, not only a
    ''' bad number, shows the "valid Product ID" message.
    ''' </summary>
    Private Sub btnSearchProd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearchProd.Click
        If Not fldProdSearch.Text = "" Then
            Try
                If TabControl1.SelectedIndex = 0 Then
                    CheckItem(dgvProducts)
                ElseIf TabControl1.SelectedIndex = 1 Then
                    CheckItem(dgvSoldProd)
                ElseIf TabControl1.SelectedIndex = 2 Then
                    CheckItem(dgvSaleReturnProd)
                ElseIf TabControl1.SelectedIndex = 3 Then
                ElseIf TabControl1.SelectedIndex = 4 Then
                    CheckItem(dgvWrntyProd)
                    DisplayWrntyProdInfo(Convert.ToInt32(fldProdSearch.Text))
                End If
            Catch ex As Exception
                MsgBox("Please enter a valid Product ID or Serial No.!", MsgBoxStyle.Exclamation, "Ixrodor - Point of Sale")
            End Try
        Else
            MsgBox("Enter Product ID to continue!", MsgBoxStyle.Exclamation, "Ixrodor - Point of Sale")
        End If
    End Sub

    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedIndexChanged
        ' Every tab change turns off the warranty quantity limit until checkWrQty is set again.
        ' invoiceFlag is set only on tabs 0 and 1; the other tabs leave its previous value.
        checkWrQty = False
        If TabControl1.SelectedIndex = 0 Then
            invoiceFlag = False
            pnlSearchProd.Visible = True
        ElseIf TabControl1.SelectedIndex = 1 Then
            invoiceFlag = True
            pnlSearchProd.Visible = False
        ElseIf TabControl1.SelectedIndex = 2 Then
            pnlSearchProd.Visible = False
        ElseIf TabControl1.SelectedIndex = 3 Then
            pnlSearchProd.Visible = False
        ElseIf TabControl1.SelectedIndex = 4 Then
            pnlSearchProd.Visible = False
        End If
    End Sub

#Region "Warranty Status Date View"
    ''' <summary>
    ''' Each status handler first calls DisableDateFields and DisableDateChecks, then enables only
    ''' the date for that status. For example, Sent enables the claim date and shows the
    ''' received-date checkbox. The If makes the handler act only when its button becomes checked,
    ''' not when it is cleared.
    ''' </summary>
    Private Sub rbtnStatNotSent_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnStatNotSent.CheckedChanged
        If rbtnStatNotSent.Checked Then
            DisableDateFields()
            DisableDateChecks()
        End If
    End Sub

    Private Sub rbtnStatSent_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnStatSent.CheckedChanged
        If rbtnStatSent.Checked Then
            DisableDateFields()
            DisableDateChecks()
            fldWrClaimDate.Enabled = True
            chkRecvdDate.Visible = True
        End If
    End Sub

    Private Sub rbtnStatRecvd_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnStatRecvd.CheckedChanged
        If rbtnStatRecvd.Checked Then
            DisableDateFields()
            DisableDateChecks()
            fldWrRcvdDate.Enabled = True
            chkDelDate.Visible = True
        End If
    End Sub

    Private Sub rbtnStatDelvrd_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnStatDelvrd.CheckedChanged
        If rbtnStatDelvrd.Checked Then
            DisableDateFields()
            DisableDateChecks()
            fldWrDelDate.Enabled = True
        End If
    End Sub
#End Region

    Private Sub fldWrQty_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles fldWrQty.KeyPress
        ' Setting Handled to True drops the keystroke. Only characters passing this test reach the
        ' box.
        If Char.IsDigit(e.KeyChar) OrElse e.KeyChar = Convert.ToChar(Keys.Delete) OrElse e.KeyChar = Convert.ToChar(Keys.Back) Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    Private Sub fldWrQty_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles fldWrQty.TextChanged
        On Error Resume Next
        ' Under On Error Resume Next, text that can't convert, such as an empty box after
        ' Backspace, leaves compareQty at 0, so the box is reset to "1". With checkWrQty True and
        ' wrntyQty 2, typing 5 shows the message and resets to "1". Setting Text raises
        ' TextChanged again, which then sees 1 and stops.
        Dim compareQty As Integer = Convert.ToInt32(fldWrQty.Text)
        If checkWrQty = True And compareQty > wrntyQty Then
            MsgBox("Please specify correct quantity according to Sale invoice!", MsgBoxStyle.Exclamation, "Ixrodor- Point of Sale")
            fldWrQty.Text = "1"
        ElseIf compareQty = 0 Then
            fldWrQty.Text = "1"
        End If
    End Sub

    ''' <summary>
    ''' Moves the selected warranty forward one step, chosen by wrntyStat. Empty or "Not Sent"
    ''' inserts a claim, "Sent" records the received date, "Received" records the delivery date, and
    ''' "Delivered" only adjusts the controls. wrntyStat is not changed in this handler.
    ''' </summary>
    Private Sub btnUpdateWarranty_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpdateWarranty.Click
        Dim dbCon As OleDbConnection = Nothing
        Try
            If fldWrProdId.Text = "" Then
                MsgBox("Select Item to Update warranty!", MsgBoxStyle.Exclamation, "Ixrodor- Point of Sale")
                Exit Sub
            End If
            ' BridgeID comes from column 7 of the current warranty row. If no row is current,
            ' CurrentRow is Nothing and the resulting exception goes to the Catch.
            Dim bridgeID As Integer = Convert.ToInt32(dgvWrntyProd.CurrentRow.Cells(7).Value)
            dbCon = New OleDbConnection(My.Settings.dbRalviNexConnectionString)
            dbCon.Open()
            ' Setting Checked fires the status handlers above, which toggle the date fields again.
            ' The stored status is the radio button's Text, so the later comparisons with "Sent"
            ' and "Received" match only if those texts are exactly these words.
            If wrntyStat = "" Or wrntyStat = "Not Sent" Then
                rbtnStatNotSent.Checked = True
                DisableDateFields()
                fldWrClaimDate.Enabled = True
                ' The claim is two statements with no transaction. The bridge row is flagged
                ' first, so if the Warranty insert then fails, the flag stays set with no Warranty
                ' row.
                Dim wrnty As String = "UPDATE BridgeProductInvoice SET WarrantyClaimed = true WHERE BridgeID = @BridgeID"
                Dim wrntyCmd As New OleDbCommand(wrnty, dbCon)
                wrntyCmd.Parameters.AddWithValue("@BridgeID", Convert.ToInt32(dgvWrntyProd.CurrentRow.Cells(7).Value.ToString))
                wrntyCmd.ExecuteNonQuery()
                Dim sql As String = "INSERT INTO Warranty (ProductID, BridgeID, ClaimDate, WarrantyStatus, Quantity, SerialNo) VALUES (@ProductID, @BridgeID, @ClaimDate, @WarrantyStatus, @Quantity, @SerialNo)"
                wrntyCmd.CommandText = sql
                ' Without clearing, the reused command would keep the first @BridgeID and shift
                ' the positional binding of every new parameter.
                wrntyCmd.Parameters.Clear()
                wrntyCmd.Parameters.AddWithValue("@ProductID", Convert.ToInt32(prodId))
                wrntyCmd.Parameters.AddWithValue("@BridgeID", bridgeID)
                wrntyCmd.Parameters.Add("@ClaimDate", OleDbType.Date).Value = fldWrClaimDate.Value
                wrntyCmd.Parameters.AddWithValue("@WarrantyStatus", rbtnStatSent.Text)
                wrntyCmd.Parameters.AddWithValue("@Quantity", Convert.ToInt32(fldWrQty.Text))
                wrntyCmd.Parameters.AddWithValue("@SerialNo", fldWrBarcode.Text)
                wrntyCmd.ExecuteNonQuery()
                MsgBox("Product claimed for warranty!", MsgBoxStyle.Information, "Ixrodor - Point of Sale")
            ElseIf wrntyStat = "Sent" Then
                DisableRadioBtns()
                rbtnStatSent.Enabled = True
                rbtnStatSent.Checked = True
                DisableDateFields()
                fldWrRcvdDate.Enabled = True
                ' Matches on product, bridge and serial. An update that matches no row raises no
                ' error, and the success message still appears.
                Dim sql As String = "UPDATE Warranty SET RecievedDate = @RecievedDate, WarrantyStatus = @WarrantyStatus WHERE ProductID = @ProductID AND BridgeID = @BridgeID AND SerialNo = @SerialNo"
                Dim wrntyCmd As New OleDbCommand(sql, dbCon)
                wrntyCmd.Parameters.Add("@RecievedDate", OleDbType.Date).Value = fldWrRcvdDate.Value
                wrntyCmd.Parameters.AddWithValue("@WarrantyStatus", rbtnStatRecvd.Text)
                wrntyCmd.Parameters.AddWithValue("@ProductID", Convert.ToInt32(prodId))
                wrntyCmd.Parameters.AddWithValue("@BridgeID", bridgeID)
                wrntyCmd.Parameters.AddWithValue("@SerialNo", fldWrBarcode.Text)
                wrntyCmd.ExecuteNonQuery()
                MsgBox("Product received from warranty claim!", MsgBoxStyle.Information, "Ixrodor - Point of Sale")
            ElseIf wrntyStat = "Received" Then
                DisableRadioBtns()
                rbtnStatRecvd.Enabled = True
                rbtnStatRecvd.Checked = True
                DisableDateFields()
                fldWrDelDate.Enabled = True
                Dim sql As String = "UPDATE Warranty SET DeliveredDate = @DeliveredDate, WarrantyStatus = @WarrantyStatus WHERE ProductID = @ProductID AND BridgeID = @BridgeID AND SerialNo = @SerialNo"
                Dim wrntyCmd As New OleDbCommand(sql, dbCon)
                wrntyCmd.Parameters.Add("@DeliveredDate", OleDbType.Date).Value = fldWrDelDate.Value
                wrntyCmd.Parameters.AddWithValue("@WarrantyStatus", rbtnStatDelvrd.Text)
                wrntyCmd.Parameters.AddWithValue("@ProductID", Convert.ToInt32(prodId))
                wrntyCmd.Parameters.AddWithValue("@BridgeID", bridgeID)
                wrntyCmd.Parameters.AddWithValue("@SerialNo", fldWrBarcode.Text)
                wrntyCmd.ExecuteNonQuery()
                MsgBox("Product delivered back to user!", MsgBoxStyle.Information, "Ixrodor - Point of Sale")
            ElseIf wrntyStat = "Delivered" Then
                DisableRadioBtns()
                rbtnStatDelvrd.Enabled = True
                rbtnStatDelvrd.Checked = True
                DisableDateFields()
            End If
            ' Closed here and again in Finally; the second Close does nothing.
            dbCon.Close()
        Catch ex As Exception
            MsgBox(ex.ToString, MsgBoxStyle.Exclamation, "Ixrodor - Point of Sale")
        Finally
            If dbCon IsNot Nothing Then dbCon.Close()
        End Try
    End Sub

    Private Sub comboBoxWrnty_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles comboBoxWrnty.SelectedIndexChanged
        ' Index 0 enables the warranty type and preselects its first entry, so the empty-type
        ' check in addRecord_Click normally passes. Index 1 disables the type but leaves its text
        ' as it was.
        If comboBoxWrnty.SelectedIndex = 0 Then
            comboBoxWrntyType.Enabled = True
            comboBoxWrntyType.SelectedIndex = 0
        ElseIf comboBoxWrnty.SelectedIndex = 1 Then
            comboBoxWrntyType.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' This handler doesn't test Checked, so it also runs when rbtnSerial is cleared, and likewise
    ''' for rbtnSerial2.
    ''' </summary>
    Private Sub rbtnSerial_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnSerial.CheckedChanged
        fldSerialNo.Enabled = True
        lblChkSerial.Visible = True
        fldSerialNo.BackColor = Color.FromName("InactiveBorder")
    End Sub

    Private Sub rbtnSerial2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnSerial2.CheckedChanged
        fldSerialNo.Enabled = False
        lblChkSerial.Visible = False
        fldSerialNo.BackColor = Color.Gainsboro
    End Sub

    'Check Warranty Detail
    Private Sub comboBoxInvNum_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles comboBoxInvNum.SelectedIndexChanged
        ' Errors are ignored. The fields are cleared, then the warranty grid is filled using the
        ' invoice combo's text.
        On Error Resume Next
        ClearWarrantyFields()
        ProductWarrantyTableAdapter.Fill(DbRalviNexDataSet.ProductWarranty, comboBoxInvNum.Text)
    End Sub

    Private Sub btnDeposit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDeposit.Click
        ' The flag is set before Show, so it is already in place when DepositForm opens.
        saleDeposit = False
        DepositForm.Show()
    End Sub

    Private Sub btnAddVendor_Click(sender As System.Object, e As System.EventArgs) Handles btnAddVendor.Click
        ' loadCustomers is likewise set before the vendor form is shown.
        loadCustomers = False
        venderForm.Show()
    End Sub

    Private Sub comboBoxInvNumSold_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles comboBoxInvNumSold.SelectedIndexChanged
        On Error Resume Next
        ' If SelectedValue can't be converted, On Error Resume Next skips the fill with no
        ' message.
        SoldProductsTableAdapter.FillByInvId(DbRalviNexDataSet.SoldProducts, Convert.ToInt32(comboBoxInvNumSold.SelectedValue))
    End Sub

    Private Sub comboBoxInvNumRet_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles comboBoxInvNumRet.SelectedIndexChanged
        ' There is no error handling here. When SelectedValue is Nothing, Convert.ToInt32 returns
        ' 0 and the fill runs with invoice 0; a non-numeric value throws out of the handler.
        Dim tmpId As Integer = Convert.ToInt32(comboBoxInvNumRet.SelectedValue)
        SaleReturnTableAdapter.FillByInv(DbRalviNexDataSet.SaleReturn, tmpId)
    End Sub

    Private Sub comboBoxYearSold_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles comboBoxYearSold.SelectedIndexChanged
        ' The year is passed as combo text, so an empty selection passes an empty string to
        ' FillByYear.
        SoldInvoiceIDTableAdapter.FillByYear(DbRalviNexDataSet.SoldInvoiceID, comboBoxYearSold.Text)
    End Sub

    Private Sub comboBoxMonthSold_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles comboBoxMonthSold.SelectedIndexChanged
        ' The month filter is combined with the current year text. Choosing a month before a year
        ' passes an empty year.
        SoldInvoiceIDTableAdapter.FillByYearMonth(DbRalviNexDataSet.SoldInvoiceID, comboBoxYearSold.Text, comboBoxMonthSold.Text)
    End Sub

    Private Sub comboBoxRetYear_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles comboBoxRetYear.SelectedIndexChanged
        ' Same year-only filtering as the sold tab, applied to returned invoices.
        ReturnedInvoiceIDTableAdapter.FillByYear(DbRalviNexDataSet.ReturnedInvoiceID, comboBoxRetYear.Text)
    End Sub

    Private Sub comboBoxRetMonth_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles comboBoxRetMonth.SelectedIndexChanged
        ' Pairs the return month with the current return-year text, so the year should be chosen
        ' first.
        ReturnedInvoiceIDTableAdapter.FillByYearMonth(DbRalviNexDataSet.ReturnedInvoiceID, comboBoxRetYear.Text, comboBoxRetMonth.Text)
    End Sub

    Private Sub comboBoxWrntyYear_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles comboBoxWrntyYear.SelectedIndexChanged
        ' Filters the warranty tab's invoice list by the chosen year text.
        SaleInvoiceIDTableAdapter1.FillByYear(DbRalviNexDataSet.SaleInvoiceID, comboBoxWrntyYear.Text)
    End Sub

End Class
