' Runs the product and order entry form. On load it fills the typed dataset's tables through their
' table adapters and prepares the grids and combo boxes, and it refills part of that data each
' time the form is activated. The name and company combo handlers refilter the product details
' while the shared prodGridClick flag is False. SelectProduct and SelectProductDetails set that
' flag while they copy a grid row into the fields, so their changes do not trigger those
' refilters. CheckProductDetails adds missing companies and product names to their lookup tables,
' and InsertOrders saves an order with its serial numbers, invoice and ledger rows, either as a
' purchase or as a sale return depending on comboBoxProdMode.
Imports System.Data.OleDb
Imports System.ComponentModel

Partial Public Class addproductForm
    Inherits System.Windows.Forms.Form

#Region "Form Load Event"

    ''' <summary>
    ''' Removes every data binding from the product, invoice and vendor fields so they can be bound
    ''' again: WinForms throws if a second binding is added for a property that is already bound.
    ''' </summary>
    Private Sub ClearFieldBinding()
        Me.txtProdComp.DataBindings.Clear()
        Me.txtBarcode.DataBindings.Clear()
        Me.txtProdId.DataBindings.Clear()
        Me.txtProdModel.DataBindings.Clear()
        Me.txtProdName.DataBindings.Clear()
        Me.txtProdPurchsDate.DataBindings.Clear()
        Me.txtProdPurchsPrice.DataBindings.Clear()
        Me.fldProdSerial.DataBindings.Clear()

        Me.txtInvCust.DataBindings.Clear()
        Me.txtInvCustCity.DataBindings.Clear()
        Me.txtInvCustCont.DataBindings.Clear()
        Me.txtInvDate.DataBindings.Clear()
        Me.txtInvNum.DataBindings.Clear()
        Me.txtInvProdSalePrice.DataBindings.Clear()
        Me.txtInvTotal.DataBindings.Clear()

        Me.txtVendor.DataBindings.Clear()
        Me.txtVendorCity.DataBindings.Clear()
        Me.txtVendorContact.DataBindings.Clear()
        Me.txtVendorFax.DataBindings.Clear()
        Me.txtVendorInvNum.DataBindings.Clear()
        Me.txtVendorOwner.DataBindings.Clear()
        Me.txtVendorTel.DataBindings.Clear()
        Me.txtVendorWebsite.DataBindings.Clear()
    End Sub

    Private Sub addproductForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        code = New MyFunctions().GetCode()
        ' When GetCode returns either of these two values, serialized entry is turned off, the
        ' non-serialized option is forced on, and the tab at index 4 is removed from TabControl1.
        If code = "2354211" Or code = "2654211" Then
            rbtnSerial.Enabled = False
            rbtnSerial2.Checked = True
            TabControl1.TabPages.RemoveAt(4)
        End If
        Me.VendorInfoTableAdapter.Fill(Me.DbRalviNexDataSet.VendorInfo)
        Me.PurchaseReturnTableAdapter.Fill(Me.DbRalviNexDataSet.PurchaseReturn)
        Me.CustomersTableAdapter.Fill(Me.DbRalviNexDataSet.Customers)
        Me.GetYearsTableAdapter.Fill(Me.DbRalviNexDataSet.GetYears)
        ' Each year combo gets its first entry selected right after the GetYears table is filled,
        ' but only when it has items, because setting SelectedIndex to 0 on an empty ComboBox
        ' throws.
        For Each yearBox As ComboBox In {comboBoxYearSold, comboBoxRetYear, comboBoxPrRetYear, comboBoxWrntyYear}
            If yearBox.Items.Count > 0 Then yearBox.SelectedIndex = 0
        Next
        Me.ReturnedInvoiceIDTableAdapter.Fill(Me.DbRalviNexDataSet.ReturnedInvoiceID)
        Me.SoldInvoiceIDTableAdapter.Fill(Me.DbRalviNexDataSet.SoldInvoiceID)

        ' Constraints are turned off before this fill, so rows that break the dataset's keys or
        ' relations load without a ConstraintException. ClearBeforeFill empties SaleInvoiceID
        ' first, so repeated fills do not pile up duplicate rows.
        Me.DbRalviNexDataSet.EnforceConstraints = False
        Me.SaleInvoiceIDTableAdapter1.ClearBeforeFill = True
        Me.SaleInvoiceIDTableAdapter1.Fill(Me.DbRalviNexDataSet.SaleInvoiceID)

        Me.SoldProductsTableAdapter.Fill(Me.DbRalviNexDataSet.SoldProducts)
        Me.ProductWarrantyTableAdapter.FillBy(Me.DbRalviNexDataSet.ProductWarranty)
        Me.ProductCompanyTableAdapter.Fill(Me.DbRalviNexDataSet.ProductCompany)
        Me.ProductNameTableAdapter.Fill(Me.DbRalviNexDataSet.ProductName)
        Me.ProductDetailsTableAdapter.Fill(Me.DbRalviNexDataSet.ProductDetails)
        Me.SaleReturnTableAdapter.Fill(Me.DbRalviNexDataSet.SaleReturn)
        Me.InvoiceProductIDTableAdapter.Fill(Me.DbRalviNexDataSet.InvoiceProductID, 0)
        ' Column 0 is the column SelectProduct reads as the product ID, so sorting it in
        ' descending order puts the highest ID at the top.
        dgvProducts.Sort(dgvProducts.Columns(0), ListSortDirection.Descending)
        dgvProducts.Refresh()
        dgvProducts.ClearSelection()
        dgvProdDetails.ClearSelection()
        dgvSoldProd.ClearSelection()
        dgvWrntyProd.ClearSelection()
        dgvSaleReturnProd.ClearSelection()
        dgvPurchaseRetProd.ClearSelection()
        ' The model list stays unbound until a company is chosen while a product name is set;
        ' fldProductCompany_SelectedIndexChanged then binds it to BindingSource6.
        fldProductModel.DataSource = Nothing
        ' GetProdId is called for its effect on the shared prodId field, which is then shown in
        ' fldProductID.
        GetProdId()
        fldProductID.Text = prodId.ToString
        fldProductName.Select()
        Me.comboBoxWrntyType.SelectedIndex = 0
        Me.comboBoxWrnty.SelectedIndex = 0

        ' saleReturn and warrantyClaim are one-shot flags. Each is reset after it is read, so a
        ' later load starts in purchase mode (index 0) on the default tab.
        If saleReturn = True Then
            comboBoxProdMode.SelectedIndex = 1
            saleReturn = False
        Else
            comboBoxProdMode.SelectedIndex = 0
        End If

        If warrantyClaim = True Then
            TabControl1.SelectedIndex = 4
            warrantyClaim = False
        End If
    End Sub

#End Region

    ''' <summary>
    ''' On every activation the form refills the party list for the current mode: vendors in
    ''' purchase mode (index 0), customers otherwise. It also refills the returns, sold products,
    ''' details, warranty and model tables, so the grids show changes made while the form was
    ''' inactive.
    ''' </summary>
    Private Sub addproductForm_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        If comboBoxProdMode.SelectedIndex = 0 Then
            Me.VendorInfoTableAdapter.Fill(Me.DbRalviNexDataSet.VendorInfo)
        Else
            Me.CustomersTableAdapter.Fill(Me.DbRalviNexDataSet.Customers)
        End If
        Me.ReturnedInvoiceIDTableAdapter.Fill(Me.DbRalviNexDataSet.ReturnedInvoiceID)
        Me.SoldProductsTableAdapter.Fill(Me.DbRalviNexDataSet.SoldProducts)
        Me.SaleReturnTableAdapter.Fill(Me.DbRalviNexDataSet.SaleReturn)
        Me.ProductDetailsTableAdapter.Fill(Me.DbRalviNexDataSet.ProductDetails)
        Me.ProductWarrantyTableAdapter.FillBy(Me.DbRalviNexDataSet.ProductWarranty)
        Me.ProductModelsTableAdapter.Fill(Me.DbRalviNexDataSet.ProductModels)
    End Sub

#Region "ComboBox Selected Index Changed Event"
    Private Sub fldProductName_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles fldProductName.SelectedIndexChanged
        Try
            ' prodGridClick is True while a grid row is being copied into the fields, so those
            ' programmatic changes skip the refilter. Otherwise the details are filtered by name
            ' and company together, or by name alone when no company is set.
            If prodGridClick = False Then
                If fldProductCompany.Text <> "" Then
                    Me.ProductDetailsTableAdapter.FillByProductCompany(Me.DbRalviNexDataSet.ProductDetails, fldProductName.Text, fldProductCompany.Text)
                Else
                    Me.ProductDetailsTableAdapter.FillByProduct(Me.DbRalviNexDataSet.ProductDetails, fldProductName.Text)
                End If
                prodGridClick = False
            End If
        Catch
        End Try
    End Sub
    Private Sub fldProductCompany_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles fldProductCompany.SelectedIndexChanged
        Try
            ' When a product name is also set, the model combo is bound and the models for that
            ' name and company pair are loaded. When no name is set, only the details are filtered
            ' by company and the model list keeps its previous contents.
            If prodGridClick = False Then
                If fldProductName.Text <> "" Then
                    Me.fldProductModel.DataSource = Me.BindingSource6
                    Me.fldProductModel.DisplayMember = "ProductModel"
                    Me.ProductDetailsTableAdapter.FillByProductCompany(Me.DbRalviNexDataSet.ProductDetails, fldProductName.Text, fldProductCompany.Text)
                    Me.ProductModelsTableAdapter.FillBy(Me.DbRalviNexDataSet.ProductModels, fldProductName.Text, fldProductCompany.Text)
                Else
                    Me.ProductDetailsTableAdapter.FillByCompany(Me.DbRalviNexDataSet.ProductDetails, fldProductCompany.Text)
                End If
                prodGridClick = False
            End If
        Catch
        End Try
    End Sub

#End Region

    ''' <summary>
    ''' Makes sure the shared productCompany and product values exist in their lookup tables. Each
    ''' check reads every row and compares in upper case, so "abc" matches a stored "ABC" and
    ''' nothing is inserted. prodComp and prodName stay True when a match is found. The connection
    ''' is opened before the Try block, so an open failure reaches the caller, and the Finally block
    ''' closes it in every other case.
    ''' </summary>
    Private Sub CheckProductDetails()
        Dim readRec As OleDbDataReader
        Dim CustCmd As OleDbCommand
        Dim con As New OleDbConnection(My.Settings.dbRalviNexConnectionString)
        prodName = False
        prodComp = False
        Dim strCustSql As String
        con.Open()
        Try

        strCustSql = "SELECT ProductCompany FROM ProductCompany"
        CustCmd = New OleDbCommand(strCustSql, con)
        readRec = CustCmd.ExecuteReader

        While readRec.Read
            If readRec(0).ToString.ToUpper = productCompany.ToUpper Then
                prodComp = True
                Exit While
            End If
        End While
        ' The reader must be closed before the insert or the next query runs, because an OLE DB
        ' connection allows only one open data reader.
        readRec.Close()
        If prodComp = False Then
            strCustSql = "insert into ProductCompany(ProductCompany) values (?)"
            CustCmd = New OleDbCommand(strCustSql, con)
            CustCmd.Parameters.AddWithValue("?", productCompany)
            CustCmd.ExecuteNonQuery()
        End If

        strCustSql = "SELECT ProductName FROM ProductName"
        CustCmd = New OleDbCommand(strCustSql, con)
        readRec = CustCmd.ExecuteReader

        While readRec.Read
            If readRec(0).ToString.ToUpper = product.ToUpper Then
                prodName = True
                Exit While
            End If
        End While
        readRec.Close()
        If prodName = False Then
            strCustSql = "insert into ProductName (ProductName) values (?)"
            CustCmd = New OleDbCommand(strCustSql, con)
            CustCmd.Parameters.AddWithValue("?", product)
            CustCmd.ExecuteNonQuery()
        End If
        Finally
            con.Close()
        End Try
    End Sub

#Region "Select/Edit Row in DataGridViews"

    ''' <summary>
    ''' Copies the current dgvProducts row into the edit fields, loads that product's order details,
    ''' and switches the form to "Add Order" with empty order-specific fields. The quantity shown is
    ''' the sum of column 6 across the detail rows; for example, rows of 3 and 2 give 5.
    ''' </summary>
    Private Sub SelectProduct()
        rbtnSerial.Enabled = True
        rbtnSerial2.Enabled = True
        invoiceProductInfo = False
        ' Set True so the combo handlers ignore the field changes made by EditProduct and
        ' LoadProductDetails. It is set back to False before the quantity sum.
        prodGridClick = True
        Dim i As Integer = 0
        ' A current row is required. With none, CurrentRow is Nothing and this line throws.
        dgvProducts.CurrentRow.Selected = True
        gvRowIndex = dgvProducts.CurrentRow.Index
        prodId = Convert.ToInt32(dgvProducts.Rows(gvRowIndex).Cells(0).Value.ToString)

        EditProduct(gvRowIndex)
        LoadProductDetails(prodId)
        dgvProdDetails.ClearSelection()
        prodOrder = True
        editProd = False

        fldSerialNo.Text = ""
        fldPurchasePrice.Text = ""
        fldDatetime.Text = ""
        fldVendorInvoiceNo.Text = ""
        Me.addRecord.Text = "Add"
        Me.lblHead.Text = "Add Order"
        ' Index 1 selects the branches of InsertOrders that write Warranty as false with no
        ' WarrantyType.
        Me.comboBoxWrnty.SelectedIndex = 1
        prodGridClick = False

        For Each row As DataGridViewRow In dgvProdDetails.Rows
            i = i + Convert.ToInt32(row.Cells(6).Value)
        Next row
        fldQuantity.Text = i.ToString
    End Sub

    ''' <summary>
    ''' Reads the order ID from column 1 of the details grid and passes the gvRowIndex kept from the
    ''' last SelectProduct, so a product row must be selected first. It sets editProd and forces
    ''' purchase mode (index 0).
    ''' </summary>
    Private Sub SelectProductDetails()
        invoiceProductInfo = False
        prodGridClick = True
        dgvProdDetails.CurrentRow.Selected = True
        prodOrderID = Convert.ToInt32(dgvProdDetails.CurrentRow.Cells(1).Value.ToString)
        gvRowIndex2 = dgvProdDetails.CurrentRow.Index
        editProd = True
        EditProductSpecs(gvRowIndex, gvRowIndex2)
        comboBoxProdMode.SelectedIndex = 0
        prodGridClick = False
    End Sub
#End Region

#Region "Save Product Orders to DataBase"

    ''' <summary>
    ''' Picks one of eight INSERT statements from three choices. The checked radio button sets
    ''' IsSerialized. Warranty index 0 writes Warranty true plus a WarrantyType placeholder, and
    ''' index 1 writes false. Mode 1 (sale return) takes the product from comboBoxProdID instead of
    ''' prodID. The new order's ID is then read and reused for the serial, invoice and ledger rows.
    ''' </summary>
    Private Sub InsertOrders(ByVal prodID As Integer)
        Dim con As New OleDbConnection(My.Settings.dbRalviNexConnectionString)
        Try
            Dim cmd As OleDbCommand
            Dim strSql As String
            Dim strQuery As String
            Dim partyId As Integer
            Dim Total As Double
            Dim narration As String
            Dim OrderID As Integer

            ' partyId is 0 for the "- Cash Purchase -" entry, and also in return mode when custID
            ' is below 1000. For example, custID 850 in return mode gives 0. Otherwise the
            ' selected vendor or customer value is used.
            If fldVendorID.Text = "- Cash Purchase -" Then
                partyId = 0
            Else
                If (comboBoxProdMode.SelectedIndex = 1 And custID < 1000) Then
                    partyId = 0
                Else
                    partyId = Convert.ToInt32(fldVendorID.SelectedValue)
                End If
            End If
            custName = fldVendorID.Text
            ' The same quantity is written to both Quantity and OriginalQty, so every new order
            ' starts with the two equal.
            Dim quantity As Double = Convert.ToDouble(fldQuantity.Text)
            If rbtnSerial.Checked = True Then
                If comboBoxWrnty.SelectedIndex = 0 Then
                    If comboBoxProdMode.SelectedIndex = 1 Then
                        strSql = "INSERT INTO Orders (ProductID, VendorID, VendorInvoiceNo, PurchaseDate, PurchasePrice, Quantity," &
                                    " Warranty, WarrantyType, IsSerialized, OriginalQty) VALUES (" &
                                    Convert.ToInt32(comboBoxProdID.Text) & " , " & partyId & ", ?, '" & fldDatetime.Value & "', " & Convert.ToDouble(fldPurchasePrice.Text) &
                                    ", " & quantity & ", true, ?, true, " & quantity & ")"
                    Else
                        strSql = "INSERT INTO Orders (ProductID, VendorID, VendorInvoiceNo, PurchaseDate, PurchasePrice, Quantity," &
                        " Warranty, WarrantyType, IsSerialized, OriginalQty) VALUES (" &
                        prodID & " , " & partyId & ", ?, '" & fldDatetime.Value & "', " & Convert.ToDouble(fldPurchasePrice.Text) &
                        ", " & quantity & ", true, ?, true, " & quantity & ")"
                    End If
                ElseIf comboBoxWrnty.SelectedIndex = 1 Then
                    If comboBoxProdMode.SelectedIndex = 1 Then
                        strSql = "INSERT INTO Orders (ProductID, VendorID, VendorInvoiceNo, PurchaseDate, PurchasePrice, Quantity," &
                                    " Warranty, IsSerialized, OriginalQty) VALUES (" &
                                    Convert.ToInt32(comboBoxProdID.Text) & " , " & partyId & ", ?, '" & fldDatetime.Value & "', " & Convert.ToDouble(fldPurchasePrice.Text) &
                                    ", " & quantity & ", false, true, " & quantity & ")"
                    Else
                        strSql = "INSERT INTO Orders (ProductID, VendorID, VendorInvoiceNo, PurchaseDate, PurchasePrice, Quantity," &
                        " Warranty, IsSerialized, OriginalQty) VALUES (" &
                        prodID & " , " & partyId & ", ?, '" & fldDatetime.Value & "', " & Convert.ToDouble(fldPurchasePrice.Text) &
                        ", " & quantity & ", false, true, " & quantity & ")"
                    End If
                End If
            ElseIf rbtnSerial2.Checked = True Then
                If comboBoxWrnty.SelectedIndex = 0 Then
                    If comboBoxProdMode.SelectedIndex = 1 Then
                        strSql = "INSERT INTO Orders (ProductID, VendorID, VendorInvoiceNo, PurchaseDate, PurchasePrice, Quantity," &
                        " Warranty, WarrantyType, IsSerialized, OriginalQty) VALUES (" &
                        Convert.ToInt32(comboBoxProdID.Text) & " , " & partyId & ", ?, '" & fldDatetime.Value & "', " & Convert.ToDouble(fldPurchasePrice.Text) &
                        ", " & quantity & ", true, ?, false, " & quantity & ")"
                    Else
                        strSql = "INSERT INTO Orders (ProductID, VendorID, VendorInvoiceNo, PurchaseDate, PurchasePrice, Quantity," &
                        " Warranty, WarrantyType, IsSerialized, OriginalQty) VALUES (" &
                        prodID & " , " & partyId & ", ?, '" & fldDatetime.Value & "', " & Convert.ToDouble(fldPurchasePrice.Text) &
                        ", " & quantity & ", true, ?, false, " & quantity & ")"
                    End If
                ElseIf comboBoxWrnty.SelectedIndex = 1 Then
                    If comboBoxProdMode.SelectedIndex = 1 Then
                        strSql = "INSERT INTO Orders (ProductID, VendorID, VendorInvoiceNo, PurchaseDate, PurchasePrice, Quantity," &
                        " Warranty, IsSerialized, OriginalQty) VALUES (" &
                        Convert.ToInt32(comboBoxProdID.Text) & " , " & partyId & ", ?, '" & fldDatetime.Value & "', " & Convert.ToDouble(fldPurchasePrice.Text) &
                        ", " & quantity & ", false, false, " & quantity & ")"
                    Else
                        strSql = "INSERT INTO Orders (ProductID, VendorID, VendorInvoiceNo, PurchaseDate, PurchasePrice, Quantity," &
                        " Warranty, IsSerialized, OriginalQty) VALUES (" &
                        prodID & " , " & partyId & ", ?, '" & fldDatetime.Value & "', " & Convert.ToDouble(fldPurchasePrice.Text) &
                        ", " & quantity & ", false, false, " & quantity & ")"
                    End If
                End If
            End If

            strQuery = "select @@Identity"
            cmd = New OleDbCommand(strSql, con)
            ' OLE DB matches parameters by position, not by name. The vendor invoice number fills
            ' the first "?", and the warranty type is added only for index 0, the only branches
            ' whose SQL has a second "?".
            cmd.Parameters.AddWithValue("?", fldVendorInvoiceNo.Text)
            If comboBoxWrnty.SelectedIndex = 0 Then
                cmd.Parameters.AddWithValue("?", comboBoxWrntyType.Text)
            End If
            con.Open()

            cmd.ExecuteNonQuery()
            ' The parameters are cleared because "select @@Identity" has no placeholders.
            ' @@Identity returns the last autonumber on this connection, so it has to run on the
            ' same open connection right after the insert.
            cmd.Parameters.Clear()
            cmd.CommandText = strQuery
            OrderID = cmd.ExecuteScalar()

            If rbtnSerial.Checked = True Then
                ' Writes one ProductIdentity row per entry in sec, each linked to the new OrderID and, like the
                ' order, to the product of comboBoxProdID in return mode.
                ' An empty sec writes none.
                For i = 0 To sec.Length - 1
                    strSql = "INSERT INTO ProductIdentity (ProductID, OrderID, SerialNo) VALUES (" & If(comboBoxProdMode.SelectedIndex = 1, Convert.ToInt32(comboBoxProdID.Text), prodID) & ", " & OrderID & ", ?)"
                    cmd = New OleDbCommand(strSql, con)
                    cmd.Parameters.AddWithValue("?", sec(i).ToString)
                    cmd.ExecuteNonQuery()
                Next i
            End If

            ' Total is quantity times unit price; for example, 4 × 250 gives 1000. It is used for
            ' both the invoice rows and the ledger rows below.
            Total = Convert.ToDouble(fldQuantity.Text) * Convert.ToDouble(fldPurchasePrice.Text)

            ' The narration records name, company, model and quantity, prefixed "Pur: " for a
            ' purchase or "SalRet: " for a return; a return also adds the serial number.
            If comboBoxProdMode.SelectedIndex = 0 Then
                narration = "Pur: " & fldProductName.Text & " " & fldProductCompany.Text & " " & fldProductModel.Text & " Qty. " & fldQuantity.Text
            ElseIf comboBoxProdMode.SelectedIndex = 1 Then
                narration = "SalRet: " & fldProductName.Text & " " & fldProductCompany.Text & " " & fldProductModel.Text & " Qty. " & fldQuantity.Text & " Serial# " & fldSerialNo.Text

                ' A return writes a SaleInvoice row flagged SaleReturn, with TotalAmount 0 and
                ' Total as CashReceived. For a cash party (partyId 0), a second row records Total
                ' as TotalAmount with 0 received.
                strSql = "INSERT INTO SaleInvoice (InvoiceDate, CustomerName, CustomerID, Narration, TotalAmount, CashReceived, IsDeposit, SaleReturn) " &
                " VALUES ('" & fldDatetime.Value & "', ?, " & partyId & ", ?, " &
                       0 & ", " & Total & ", true, true)"
                cmd.CommandText = strSql
                cmd.Parameters.Clear()
                cmd.Parameters.AddWithValue("?", custName)
                cmd.Parameters.AddWithValue("?", narration)
                cmd.ExecuteNonQuery()

                If partyId = 0 Then

                    strSql = "INSERT INTO SaleInvoice (InvoiceDate, CustomerName, CustomerID, Narration, TotalAmount, CashReceived, IsDeposit) " &
                                " VALUES ('" & fldDatetime.Value & "', ?, " & partyId & ", ?, " & Total &
                           ", 0, true)"
                    cmd.CommandText = strSql
                    cmd.Parameters.Clear()
                    cmd.Parameters.AddWithValue("?", custName)
                    cmd.Parameters.AddWithValue("?", narration)
                    cmd.ExecuteNonQuery()
                End If
            End If

            ' Debits the party with Total, linked to OrderID. If(narration, "") covers a mode
            ' index other than 0 or 1, where narration is never assigned.
            strSql = "INSERT INTO Ledger (VendorName, VenderID, LedgerDate, Narration, Debit, Credit, OrderID) " &
            " VALUES (?, " & partyId & ", '" & fldDatetime.Value & "', ?, " &
                   Total & ", 0, " & OrderID & ")"
            cmd.CommandText = strSql
            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("?", custName)
            cmd.Parameters.AddWithValue("?", If(narration, ""))
            cmd.ExecuteNonQuery()

            ' In return mode a matching credit for the same Total is added, so this party's two
            ' ledger rows net to zero: for 1000, the debit of 1000 minus the credit of 1000 gives
            ' 0.
            If comboBoxProdMode.SelectedIndex = 1 Then
                narration = "Cash paid to Customer"
                strSql = "INSERT INTO Ledger (VendorName, VenderID, LedgerDate, Narration, Debit, Credit, OrderID) " &
            " VALUES (?, " & partyId & ", '" & fldDatetime.Value & "', ?, " &
                   0 & ", " & Total & ", " & OrderID & ")"
                cmd.CommandText = strSql
                cmd.Parameters.Clear()
                cmd.Parameters.AddWithValue("?", custName)
                cmd.Parameters.AddWithValue("?", narration)
                cmd.ExecuteNonQuery()
            End If

            ' Closing here and again in Finally does no harm, because Close on an already closed
            ' OleDbConnection does nothing.
            con.Close()
            cmd.Dispose()
        Catch ex As Exception
            ' Any failure is shown with its full exception text. Rows inserted before the failure
            ' stay in the database, because the inserts run without a transaction.
            MsgBox(ex.ToString, MsgBoxStyle.Exclamation, "Ixrodor - Point of Sale")
        Finally
            con.Close()
        End Try
    End Sub
#End Region

End Class
