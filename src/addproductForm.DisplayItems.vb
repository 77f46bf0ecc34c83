' Fills the form's detail panels for a product picked on one of four tabs, reading either from the
' OleDb database or from rows already loaded in the grids. CheckItem searches a grid for the text
' in fldProdSearch and selects and scrolls to the first match. It stores that row's index and ids
' in form-level fields, then hands off to the display routine for the active tab.
' DisplaySoldProdInfo and DisplaySerial both read ProductIdentity: the first decides whether the
' product is serialized and picks one of two join queries, and the second lists the serial numbers
' and locks or unlocks the quantity field. DisplayWrntyProdInfo finds the sale invoice through the
' current warranty row's bridge id and sets the status and date controls. Database errors are
' shown in message boxes, while the two return routines ignore any error.
Imports System.Runtime.InteropServices
Imports System.Data.OleDb
Imports Microsoft.Reporting.WinForms

Partial Public Class addproductForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills either the invoice-entry fields (fld*) or the sold-product panel (txt*) from one
    ''' invoice line, as chosen by invoiceProductInfo. The connection and reader start as Nothing so
    ''' the Finally block can test them even when opening fails.
    ''' </summary>
    Private Sub DisplaySoldProdInfo(ByVal prodID As String, ByVal invoiceID As Integer)
        Dim cmd As OleDbCommand
        Dim cmd1 As OleDbCommand
        Dim conn As OleDbConnection = Nothing
        Dim reader As OleDbDataReader = Nothing
        Dim sel As String
        Dim cid As String
        Dim vendID As String
        Try
            ' Cleared first, so a product and invoice pair with no matching rows leaves the fields
            ' empty instead of showing the previous item.
            ClearSoldFields()
            conn = New OleDbConnection(My.Settings.dbRalviNexConnectionString)
            conn.Open()
            ' isSerialized is a form field that other code reads, so it is reset here; otherwise a
            ' serialized product looked up earlier would send a plain product down the serial
            ' query.
            isSerialized = False
            ' Outside invoice mode with an empty product combo, the string parameter is set to 0,
            ' so both queries look up product "0".
            If invoiceFlag = False And comboBoxProdID.Text = "" Then
                prodID = 0
            End If
            ' Any ProductIdentity row for the product marks it serialized, whatever invoice that
            ' row belongs to.
            sel = "SELECT SerialNo FROM ProductIdentity WHERE ProductID = ?"
            cmd1 = New OleDbCommand(sel, conn)
            cmd1.Parameters.AddWithValue("@ProductID", prodID)
            reader = cmd1.ExecuteReader
            ' One row is enough, so the loop stops after the first row sets the flag.
            While reader.Read
                If (reader.HasRows) Then
                    isSerialized = True
                    Exit While
                End If
            End While
            ' Closed before the next command runs, because an ADO.NET connection allows only one
            ' open data reader at a time.
            reader.Close()
            If isSerialized = True Then
                ' Serial query: ProductIdentity is joined on both OrderID and ProductID, and
                ' SaleInvoice is matched against both ProductIdentity.InvoiceNo and the bridge
                ' row. This gives one row per serial number sold on this invoice and adds the
                ' SerialNo column. invoiceID is an Integer joined into the text, and the product
                ' id goes in the single positional parameter.
                sel = "SELECT ProductDetails.ProductID, ProductDetails.ProdBarcode, " _
                    & "ProductDetails.ProductName, ProductDetails.ProductCompany," _
                    & " ProductDetails.ProductModel, ProductDetails.OtherDetails, " _
                    & "Orders.VendorID, Orders.VendorInvoiceNo, Orders.PurchaseDate, " _
                    & "Orders.PurchasePrice, Orders.Warranty, Orders.WarrantyType, " _
                    & "VendorInfo.CID, VendorInfo.CompanyName, VendorInfo.fldAccountNo, " _
                    & "VendorInfo.fldOwnerName, VendorInfo.fldOwnerMobile, VendorInfo.fldCity, " _
                    & "VendorInfo.fldFax, VendorInfo.fldTel, VendorInfo.fldWeb, " _
                    & "ProductIdentity.SerialNo, " _
                    & "BridgeProductInvoice.SaleDate, BridgeProductInvoice.SalePrice, " _
                    & "BridgeProductInvoice.Quantity, " _
                    & "SaleInvoice.InvoiceID, SaleInvoice.InvoiceDate, SaleInvoice.CustomerName," _
                    & " SaleInvoice.City, SaleInvoice.ContactNo, SaleInvoice.TotalAmount," _
                    & " BridgeProductInvoice.BridgeID, Customers.CustomerID, Customers.Name," _
                    & " Customers.Contact, Customers.FaxNo, Customers.City AS VendCity," _
                    & " Customers.Website " _
                    & "FROM (((((ProductDetails" _
                    & " INNER JOIN Orders ON ProductDetails.ProductID" _
                    & " = Orders.ProductID)" _
                    & " INNER JOIN ProductIdentity ON " _
                    & "(Orders.OrderID = ProductIdentity.OrderID) AND " _
                    & "(ProductDetails.ProductID = ProductIdentity.ProductID))" _
                    & " LEFT JOIN VendorInfo ON Orders.VendorID = VendorInfo.CID)" _
                    & " LEFT JOIN Customers ON Orders.VendorID = Customers.CustomerID)" _
                    & " INNER JOIN BridgeProductInvoice ON " _
                    & "(Orders.OrderID = BridgeProductInvoice.OrderID) AND " _
                    & "(ProductDetails.ProductID = BridgeProductInvoice.ProductID))" _
                    & " INNER JOIN SaleInvoice ON " _
                    & "(ProductIdentity.InvoiceNo = SaleInvoice.InvoiceID) AND " _
                    & "(BridgeProductInvoice.InvoiceID = SaleInvoice.InvoiceID) " _
                    & " WHERE ProductIdentity.InvoiceNo = " & invoiceID _
                    & " AND ProductIdentity.ProductID = ?"
            Else
                ' Non-serial query: same columns without ProductIdentity and SerialNo, so one row
                ' per bridge line for this product on this invoice. VendorInfo and Customers are
                ' both left-joined on Orders.VendorID, so one side or both may come back null.
                sel = "SELECT ProductDetails.ProductID, ProductDetails.ProdBarcode, " _
                    & "ProductDetails.ProductName, ProductDetails.ProductCompany," _
                    & " ProductDetails.ProductModel, ProductDetails.OtherDetails, " _
                    & "Orders.VendorID, Orders.VendorInvoiceNo, Orders.PurchaseDate, " _
                    & "Orders.PurchasePrice, Orders.Warranty, Orders.WarrantyType, " _
                    & "VendorInfo.CID, VendorInfo.CompanyName, VendorInfo.fldAccountNo, " _
                    & "VendorInfo.fldOwnerName, VendorInfo.fldOwnerMobile, VendorInfo.fldCity, " _
                    & "VendorInfo.fldFax, VendorInfo.fldTel, VendorInfo.fldWeb, " _
                    & "BridgeProductInvoice.SaleDate, BridgeProductInvoice.SalePrice, " _
                    & "BridgeProductInvoice.Quantity, " _
                    & "SaleInvoice.InvoiceID, SaleInvoice.InvoiceDate, SaleInvoice.CustomerName," _
                    & " SaleInvoice.City, SaleInvoice.ContactNo, SaleInvoice.TotalAmount," _
                    & " BridgeProductInvoice.BridgeID, Customers.CustomerID, Customers.Name," _
                    & " Customers.Contact, Customers.FaxNo, Customers.City AS VendCity," _
                    & " Customers.Website " _
                    & "FROM ((((ProductDetails " _
                    & " INNER JOIN Orders ON ProductDetails.ProductID" _
                    & " = Orders.ProductID)" _
                    & " LEFT JOIN VendorInfo ON Orders.VendorID = VendorInfo.CID)" _
                    & " LEFT JOIN Customers ON Orders.VendorID = Customers.CustomerID)" _
                    & " INNER JOIN BridgeProductInvoice ON " _
                    & "(ProductDetails.ProductID = BridgeProductInvoice.ProductID) AND " _
                    & "(Orders.OrderID = BridgeProductInvoice.OrderID))" _
                    & " INNER JOIN SaleInvoice ON " _
                    & "BridgeProductInvoice.InvoiceID = SaleInvoice.InvoiceID" _
                    & " WHERE BridgeProductInvoice.InvoiceID = " & invoiceID _
                    & " AND BridgeProductInvoice.ProductID = ?"
            End If

            ' OleDb binds parameters by position, so the name given here is ignored and prodID
            ' fills the only ?.
            cmd = New OleDbCommand(sel, conn)
            cmd.Parameters.AddWithValue("@ProductID", prodID)
            reader = cmd.ExecuteReader
            ' Every matching row overwrites the same controls, so the last row read is what stays
            ' shown. For a serialized product sold several times on one invoice, that means the
            ' last serial returned.
            While reader.Read
                If (reader.HasRows) Then
                    If invoiceProductInfo = True Then
                        fldProductCompany.Text = reader.Item("ProductCompany").ToString()
                        fldBarcode.Text = reader.Item("ProdBarcode").ToString()
                        fldProductID.Text = reader.Item("ProductID").ToString()
                        fldProductModel.Text = reader.Item("ProductModel").ToString()
                        fldProductName.Text = reader.Item("ProductName").ToString()
                        fldOtherDetails.Text = reader.Item("OtherDetails").ToString()
                        ' The date picker is set to the current time, not to any date from the
                        ' row.
                        fldDatetime.Value = System.DateTime.Now
                        ' The Double is turned back into text here and reformatted further down;
                        ' for example, a SalePrice of 1500 becomes "1500" and then "1500.00".
                        fldSalePrice.Text = Convert.ToDouble(reader.Item("SalePrice").ToString())
                        fldQuantity.Text = reader.Item("Quantity").ToString()
                        ' Index 0 means warranty and index 1 means none. A null Warranty cannot be
                        ' converted to Boolean, so it throws and ends in the Catch.
                        If (Convert.ToBoolean(reader.Item("Warranty"))) Then
                            comboBoxWrnty.SelectedIndex = 0
                        Else
                            comboBoxWrnty.SelectedIndex = 1
                        End If
                        ' Emptied first so the previous product's warranty type is not left in the
                        ' combo when the new value is blank.
                        comboBoxWrntyType.Text = ""
                        comboBoxWrntyType.Text = reader.Item("WarrantyType").ToString()
                        ' SerialNo exists only in the serial query's result, so reading it for a
                        ' plain product would throw.
                        If (isSerialized = True) Then
                            fldSerialNo.Text = reader.Item("SerialNo").ToString()
                            rbtnSerial.Checked = True
                        Else
                            fldSerialNo.Text = ""
                            rbtnSerial2.Checked = True
                        End If
                        fldSalePrice.Text = Format(CDbl(fldSalePrice.Text), "#0.00")
                    Else
                        txtProdComp.Text = reader.Item("ProductCompany").ToString()
                        txtBarcode.Text = reader.Item("ProdBarcode").ToString()
                        txtProdId.Text = reader.Item("ProductID").ToString()
                        txtProdModel.Text = reader.Item("ProductModel").ToString()
                        txtProdName.Text = reader.Item("ProductName").ToString()
                        ' Purchase and sale dates are shown as day/month/year text in this panel.
                        txtProdPurchsDate.Text = Convert.ToDateTime(reader.Item("PurchaseDate").ToString()).ToString("dd/MM/yyyy")
                        txtProdPurchsPrice.Text = Convert.ToDouble(reader.Item("PurchasePrice").ToString())
                        txtInvCust.Text = reader.Item("CustomerName").ToString()
                        txtInvCustCity.Text = reader.Item("City").ToString()
                        txtInvCustCont.Text = reader.Item("ContactNo").ToString()
                        txtInvDate.Text = Convert.ToDateTime(reader.Item("SaleDate").ToString()).ToString("dd/MM/yyyy")
                        txtInvNum.Text = reader.Item("InvoiceID").ToString()
                        txtInvProdSalePrice.Text = Convert.ToDouble(reader.Item("SalePrice").ToString())
                        txtInvTotal.Text = Convert.ToDouble(reader.Item("TotalAmount").ToString())
                        ' Each left join yields an empty string when it finds no match. An empty
                        ' CID means the vendor id matched only a Customers record, and an empty
                        ' CustomerID means it matched only VendorInfo. If both are empty, both
                        ' blocks run and the VendorInfo values (all empty) win. If both are
                        ' present, neither block runs.
                        cid = reader.Item("CID").ToString()
                        vendID = reader.Item("CustomerID").ToString()
                        If cid = "" Then
                            txtVendor.Text = reader.Item("Name").ToString()
                            txtVendorCity.Text = reader.Item("VendCity").ToString()
                            txtVendorContact.Text = reader.Item("Contact").ToString()
                            txtVendorInvNum.Text = reader.Item("VendorInvoiceNo").ToString()
                            txtVendorFax.Text = reader.Item("FaxNo").ToString()
                            txtVendorWebsite.Text = reader.Item("Website").ToString()
                        End If
                        If vendID = "" Then
                            txtVendor.Text = reader.Item("CompanyName").ToString()
                            txtVendorCity.Text = reader.Item("fldCity").ToString()
                            txtVendorContact.Text = reader.Item("fldOwnerMobile").ToString()
                            txtVendorFax.Text = reader.Item("fldFax").ToString()
                            txtVendorInvNum.Text = reader.Item("VendorInvoiceNo").ToString()
                            txtVendorOwner.Text = reader.Item("fldOwnerName").ToString()
                            txtVendorTel.Text = reader.Item("fldTel").ToString()
                            txtVendorWebsite.Text = reader.Item("fldWeb").ToString()
                        End If
                        ' The three amounts are reformatted to two decimals; for example, a
                        ' TotalAmount of 2499.5 is shown as "2499.50".
                        txtInvProdSalePrice.Text = Format(CDbl(txtInvProdSalePrice.Text), "#0.00")
                        txtInvTotal.Text = Format(CDbl(txtInvTotal.Text), "#0.00")
                        txtProdPurchsPrice.Text = Format(CDbl(txtProdPurchsPrice.Text), "#0.00")
                    End If
                End If
            End While
            ' Closed here on success and again in Finally; calling Close on an already closed
            ' reader or connection has no effect.
            reader.Close()
            conn.Close()
        Catch ex As Exception
            ' The full exception text, including the stack trace, is shown to the user.
            MsgBox(ex.ToString, vbExclamation, "Ixrodor - Point of Sale")
        Finally
            If reader IsNot Nothing Then reader.Close()
            If conn IsNot Nothing Then conn.Close()
        End Try

    End Sub

    ''' <summary>
    ''' Loads every serial number recorded for this product on this invoice into the given combo. It
    ''' then makes the warranty quantity field editable only when there are none. Both ids are
    ''' Integers joined straight into the SQL text.
    ''' </summary>
    Private Sub DisplaySerial(ByVal prodId As Integer, invoiceID As Integer, ByVal comboBox As ComboBox)
        Dim cmd As OleDbCommand
        Dim conn As OleDbConnection
        Dim reader As OleDbDataReader
        Dim sel As String
        Dim list As List(Of String)
        Try
            list = New List(Of String)
            conn = New OleDbConnection(My.Settings.dbRalviNexConnectionString)
            conn.Open()
            sel = "SELECT SerialNo FROM ProductIdentity " _
            & " WHERE InvoiceNo=" & invoiceID _
            & " AND ProductID = " & prodId
            cmd = New OleDbCommand(sel, conn)
            reader = cmd.ExecuteReader
            list.Clear()
            list.RemoveRange(0, list.Count())
            While reader.Read
                If (reader.HasRows) Then
                    list.Add(reader.Item("SerialNo").ToString())
                End If
            End While
            ' Text is blanked before binding. Binding a non-empty list selects its first item, so
            ' Text stays "" only when no serials were found.
            comboBox.Text = ""
            comboBox.DataSource = list
            comboBox.Refresh()
            conn.Close()
            reader.Close()
            ' With no serials, the product is counted by quantity and fldWrQty is editable; with
            ' serials, the field is disabled and greyed.
            If comboBox.Text = "" Then
                fldWrQty.Enabled = True
                fldWrQty.BackColor = Color.FromName("InactiveBorder")
            Else
                fldWrQty.Enabled = False
                fldWrQty.BackColor = System.Drawing.Color.Gainsboro
            End If
        Catch ex As Exception
            MsgBox(ex.ToString, vbExclamation, "Ixrodor - Point of Sale")
        End Try
    End Sub

    ''' <summary>
    ''' Loads the warranty panel for the product in the current row of dgvWrntyProd. It first looks
    ''' up the sale invoice through that row's bridge id, then reads product, purchase, sale and
    ''' warranty data for that invoice and product.
    ''' </summary>
    Private Sub DisplayWrntyProdInfo(ByVal prodID As String)
        Dim invID As Integer
        Dim bidID As Integer
        Dim cmd As OleDbCommand
        Dim conn As OleDbConnection = Nothing
        Dim reader As OleDbDataReader = Nothing
        Dim sel As String

        Try
            ' Cell 7 is the BridgeID. Going through Double accepts text such as "12.0" before CInt
            ' rounds it to an Integer.
            bidID = CInt(Convert.ToDouble(dgvWrntyProd.CurrentRow.Cells(7).Value))
            cmd = New OleDbCommand()
            conn = New OleDbConnection(My.Settings.dbRalviNexConnectionString)
            conn.Open()
            cmd.Connection = conn

            ' If no bridge row matches, invID stays 0 and the second query returns nothing. If
            ' several rows match, the last one read wins.
            sel = "SELECT InvoiceID FROM BridgeProductInvoice WHERE BridgeID = " & bidID
            cmd.CommandText = sel
            reader = cmd.ExecuteReader
            While reader.Read()
                invID = Convert.ToInt32(reader.Item(0).ToString())
            End While
            reader.Close()
            ' The Warranty table is left-joined, so a product that was never claimed still returns
            ' a row, with empty claim dates and status. The rows are filtered by invoice and
            ' product, not by the bridge id, so every line of this product on the invoice is read
            ' and the last one wins.
            sel = "SELECT ProductDetails.ProductID, ProductDetails.ProductName," _
                & " ProductDetails.ProductCompany," _
                    & " ProductDetails.ProductModel, " _
                    & "ProductDetails.OtherDetails," _
                    & " Orders.OrderID, Orders.PurchaseDate, " _
                    & "SaleInvoice.InvoiceDate, SaleInvoice.CustomerName," _
                    & " SaleInvoice.City, SaleInvoice.ContactNo, " _
                    & "Warranty.ClaimDate, Warranty.RecievedDate," _
                    & " Warranty.DeliveredDate, Warranty.WarrantyStatus, Orders.VendorID," _
                    & " Orders.VendorInvoiceNo, SaleInvoice.InvoiceID," _
                    & " BridgeProductInvoice.Quantity" _
                    & " FROM (((Orders INNER JOIN ProductDetails" _
                    & " ON Orders.ProductID = ProductDetails.ProductID)" _
                    & " INNER JOIN (SaleInvoice INNER JOIN BridgeProductInvoice ON" _
                    & " SaleInvoice.InvoiceID = BridgeProductInvoice.InvoiceID) ON" _
                    & " Orders.OrderID = BridgeProductInvoice.OrderID) LEFT OUTER JOIN" _
                    & " Warranty ON BridgeProductInvoice.BridgeID = Warranty.BridgeID) " _
                    & " WHERE (BridgeProductInvoice.InvoiceID = @InvoiceID)" _
                    & " AND (BridgeProductInvoice.ProductID = @ProductID) "
            ' The same command is reused. The first query had no parameters, so the two added
            ' below are its only ones.
            cmd.CommandText = sel
            ' OleDb ignores the @ names and binds by order, so @InvoiceID must be added before
            ' @ProductID to match their order in the WHERE clause.
            cmd.Parameters.AddWithValue("@InvoiceID", invID)
            cmd.Parameters.AddWithValue("@ProductID", prodID)
            reader = cmd.ExecuteReader
            Dim ordID As Integer
            While reader.Read()
                If (reader.HasRows) Then
                    ordID = Convert.ToInt32(reader.Item("OrderID").ToString())
                    fldWrProdId.Text = reader.Item("ProductID").ToString()
                    ' The vendor is chosen by matching the combo's value member to VendorID as a
                    ' string. If nothing matches, the combo's selection is not set to this vendor.
                    fldWrVendor.SelectedValue = reader.Item("VendorID").ToString()
                    fldWrVendInv.Text = reader.Item("VendorInvoiceNo").ToString()
                    fldWrPurchsDate.Text = Convert.ToDateTime(reader.Item("PurchaseDate").ToString()).ToString("dd/MM/yyyy")
                    fldWrCustName.Text = reader.Item("CustomerName").ToString()
                    fldWrCustCity.Text = reader.Item("City").ToString()
                    fldWrCustCont.Text = reader.Item("ContactNo").ToString()
                    fldWrSaleDate.Text = Convert.ToDateTime(reader.Item("InvoiceDate").ToString()).ToString("dd/MM/yyyy")
                    fldWrInvoiceId.Text = reader.Item("InvoiceID").ToString()
                    ' These are form fields, so the warranty update code elsewhere sees the
                    ' quantity, dates and status of the last row loaded here.
                    wrntyQty = Convert.ToInt32(reader.Item("Quantity").ToString())
                    sentDate = reader.Item("ClaimDate").ToString()
                    recvDate = reader.Item("RecievedDate").ToString()
                    delDate = reader.Item("DeliveredDate").ToString()
                    wrntyStat = reader.Item("WarrantyStatus").ToString()
                    ' Mono's DateTimePicker reads Text only in its own format, so the dates are set as Value.
                    ' Only the date texts survive these three blocks. Each Else calls
                    ' DisableDateFields, so any field enabled in an earlier block is disabled
                    ' again, and the final enabled state comes from the status block below.
                    If sentDate <> "" And recvDate = "" And delDate = "" Then
                        DefaultDate()
                        DisableDateFields()
                        ' CDate parses the stored date text using the current culture.
                        fldWrClaimDate.Value = CDate(sentDate)
                        fldWrRcvdDate.Enabled = True
                    Else
                        DisableDateFields()
                    End If
                    If sentDate <> "" And recvDate <> "" And delDate = "" Then
                        DefaultDate()
                        DisableDateFields()
                        fldWrClaimDate.Value = CDate(sentDate)
                        fldWrRcvdDate.Value = CDate(recvDate)
                        fldWrDelDate.Enabled = True
                    Else
                        DisableDateFields()
                    End If
                    If sentDate <> "" And recvDate <> "" And delDate <> "" Then
                        DefaultDate()
                        DisableDateFields()
                        fldWrClaimDate.Value = CDate(sentDate)
                        fldWrRcvdDate.Value = CDate(recvDate)
                        fldWrDelDate.Value = CDate(delDate)
                    Else
                        DisableDateFields()
                    End If
                    ' The status decides the final state. An empty status or "Not Sent" leaves
                    ' only the claim date editable and labels the button "Claim Warranty". "Sent"
                    ' enables the received date, and "Received" enables the delivered date.
                    ' "Delivered" leaves every date disabled and does not change the button text.
                    ' An unknown status matches no branch, so the date fields stay disabled as the
                    ' blocks above left them.
                    If wrntyStat = "" Or wrntyStat = "Not Sent" Then
                        DisableRadioBtns()
                        rbtnStatNotSent.Checked = True
                        DisableDateFields()
                        fldWrClaimDate.Enabled = True
                        btnUpdateWarranty.Text = "Claim Warranty"
                    ElseIf wrntyStat = "Sent" Then
                        DisableRadioBtns()
                        rbtnStatSent.Enabled = True
                        rbtnStatSent.Checked = True
                        DisableDateFields()
                        fldWrRcvdDate.Enabled = True
                        btnUpdateWarranty.Text = "Update Status"
                    ElseIf wrntyStat = "Received" Then
                        DisableRadioBtns()
                        rbtnStatRecvd.Enabled = True
                        rbtnStatRecvd.Checked = True
                        DisableDateFields()
                        fldWrDelDate.Enabled = True
                        btnUpdateWarranty.Text = "Update Status"
                    ElseIf wrntyStat = "Delivered" Then
                        DisableRadioBtns()
                        rbtnStatDelvrd.Enabled = True
                        rbtnStatDelvrd.Checked = True
                        DisableDateFields()
                    End If
                End If
            End While
            reader.Close()
            conn.Close()
            ' Set only when loading finished without an exception.
            checkWrQty = True
        Catch ex As Exception
            MsgBox(ex.ToString, vbExclamation, "Ixrodor - Point of Sale")
        Finally
            If reader IsNot Nothing Then reader.Close()
            If conn IsNot Nothing Then conn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Copies one row of dgvSaleReturnProd into the sale-return fields by fixed column position: 0
    ''' id, 1 product, 2 company, 3 model, 4 sale date, 5 sale price, 6 invoice, 7 return date, 8
    ''' amount, 9 quantity, 10 serial, 11 customer.
    ''' </summary>
    Private Sub DisplayRetProdInfo(ByVal gvRowIndex As Integer)
        Try
            ' A cell whose Value is Nothing throws at ToString. The empty Catch then stops the
            ' copy there, so later fields keep their previous values and no message is shown.
            txtRetAmount.Text = dgvSaleReturnProd.Rows(gvRowIndex).Cells(8).Value.ToString()
            txtRetComp.Text = dgvSaleReturnProd.Rows(gvRowIndex).Cells(2).Value.ToString()
            txtRetInvNum.Text = dgvSaleReturnProd.Rows(gvRowIndex).Cells(6).Value.ToString()
            txtRetModel.Text = dgvSaleReturnProd.Rows(gvRowIndex).Cells(3).Value.ToString()
            txtRetProd.Text = dgvSaleReturnProd.Rows(gvRowIndex).Cells(1).Value.ToString()
            txtRetProdID.Text = dgvSaleReturnProd.Rows(gvRowIndex).Cells(0).Value.ToString()
            txtRetQty.Text = dgvSaleReturnProd.Rows(gvRowIndex).Cells(9).Value.ToString()
            txtRetSerial.Text = dgvSaleReturnProd.Rows(gvRowIndex).Cells(10).Value.ToString()
            ' The cell text is converted to a Date by implicit conversion using the current
            ' culture. Text that cannot be parsed throws and ends the copy, as above.
            txtRetRetDate.Value = dgvSaleReturnProd.Rows(gvRowIndex).Cells(7).Value.ToString()
            txtRetSaleDate.Value = dgvSaleReturnProd.Rows(gvRowIndex).Cells(4).Value.ToString()
            txtRetSalePrice.Text = dgvSaleReturnProd.Rows(gvRowIndex).Cells(5).Value.ToString()
            txtCustName.Text = dgvSaleReturnProd.Rows(gvRowIndex).Cells(11).Value.ToString()

            ' Prices are reformatted after copying; for example, "350" becomes "350.00".
            ' Non-numeric text throws and is ignored by the empty Catch.
            txtRetSalePrice.Text = Format(CDbl(txtRetSalePrice.Text), "#0.00")
            txtRetAmount.Text = Format(CDbl(txtRetAmount.Text), "#0.00")
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Copies one row of dgvPurchaseRetProd into the purchase-return fields. This grid has its own
    ''' column order: 0 id, 1 product, 2 company, 3 model, 4 purchase date, 5 price, 6 return date,
    ''' 7 amount, 8 purchase invoice, 9 vendor, 10 quantity, 11 serial.
    ''' </summary>
    Private Sub DisplayPurchaseRetProdInfo(ByVal gvRowIndex As Integer)
        Try
            fldPrRetCompany.Text = dgvPurchaseRetProd.Rows(gvRowIndex).Cells(2).Value.ToString()
            fldPrRetModel.Text = dgvPurchaseRetProd.Rows(gvRowIndex).Cells(3).Value.ToString()
            fldPrRetProd.Text = dgvPurchaseRetProd.Rows(gvRowIndex).Cells(1).Value.ToString()
            fldPrRetProdId.Text = dgvPurchaseRetProd.Rows(gvRowIndex).Cells(0).Value.ToString()
            ' As in the sale-return copy, date text is converted implicitly, and any failure
            ' leaves the remaining fields unchanged with no message.
            fldPrRetPurDate.Value = dgvPurchaseRetProd.Rows(gvRowIndex).Cells(4).Value.ToString()
            fldPrRetPurInv.Text = dgvPurchaseRetProd.Rows(gvRowIndex).Cells(8).Value.ToString()
            fldPrRetPurPrice.Text = dgvPurchaseRetProd.Rows(gvRowIndex).Cells(5).Value.ToString()
            fldPrRetQty.Text = dgvPurchaseRetProd.Rows(gvRowIndex).Cells(10).Value.ToString()
            fldPrRetRetAmount.Text = dgvPurchaseRetProd.Rows(gvRowIndex).Cells(7).Value.ToString()
            fldPrRetRetDate.Value = dgvPurchaseRetProd.Rows(gvRowIndex).Cells(6).Value.ToString()
            fldPrRetSerial.Text = dgvPurchaseRetProd.Rows(gvRowIndex).Cells(11).Value.ToString()
            fldPrRetVendor.Text = dgvPurchaseRetProd.Rows(gvRowIndex).Cells(9).Value.ToString()
            fldPrRetPurPrice.Text = Format(CDbl(fldPrRetPurPrice.Text), "#0.00")
            fldPrRetRetAmount.Text = Format(CDbl(fldPrRetRetAmount.Text), "#0.00")
        Catch ex As Exception
        End Try

    End Sub

    Private Sub DisplayInvoiceProduct()

    End Sub

    ''' <summary>
    ''' Finds the first row in gv matching the search text, selects it and scrolls to it, then shows
    ''' its details for the active tab. Which columns are compared depends on the tab: 0 and 1
    ''' always match exactly, and on tab 0 columns 2 to 5 match ignoring case.
    ''' </summary>
    Private Sub CheckItem(ByVal gv As DataGridView)
        Dim pID As String = fldProdSearch.Text
        Dim row As DataGridViewRow
        Try
            ' prodPresent is a form field, reset so a hit from an earlier search is not reused.
            prodPresent = False
            For Each row In gv.Rows
                If TabControl1.SelectedIndex = 0 Then
                    ' Or evaluates every operand, so every compared cell is converted to text. An
                    ' empty cell in any of them throws and ends the search with the message in the
                    ' Catch.
                    If row.Cells(0).Value.ToString().Equals(pID) _
                    Or row.Cells(1).Value.ToString().Equals(pID) _
                    Or row.Cells(2).Value.ToString().ToUpper().Equals(pID.ToUpper()) _
                    Or row.Cells(3).Value.ToString().ToUpper().Equals(pID.ToUpper()) _
                    Or row.Cells(4).Value.ToString().ToUpper().Equals(pID.ToUpper()) _
                    Or row.Cells(5).Value.ToString().ToUpper().Equals(pID.ToUpper()) Then
                        gv.ClearSelection()
                        gvRowIndex = row.Index
                        row.Selected = True
                        ' SelectProduct reads the grid's current row, so the match is made current.
                        gv.CurrentCell = row.Cells(0)
                        gvRowIndex2 = 0
                        ' Scrolls the grid so the matched row is the first one displayed.
                        gv.FirstDisplayedScrollingRowIndex = gvRowIndex
                        prodPresent = True
                        Exit For
                    End If
                ElseIf TabControl1.SelectedIndex = 1 Then
                    If row.Cells(0).Value.ToString().Equals(pID) Then
                        gv.ClearSelection()
                        gvRowIndex = row.Index
                        row.Selected = True
                        gv.FirstDisplayedScrollingRowIndex = gvRowIndex
                        prodPresent = True
                        ' Cell 0 is the product id and cell 5 the invoice id. They go into form
                        ' fields that the sold-product display below reads; a non-numeric value
                        ' throws and reaches the Catch.
                        prodId = Convert.ToInt32(row.Cells(0).Value)
                        invoiceID = Convert.ToInt32(row.Cells(5).Value)
                        Exit For
                    End If
                ElseIf TabControl1.SelectedIndex = 2 Then
                    ' Matches on column 0 or column 10 exactly. gvRowIndex is what
                    ' DisplayRetProdInfo uses, so the current cell is not moved on this tab.
                    If row.Cells(0).Value.ToString().Equals(pID) Or row.Cells(10).Value.ToString().Equals(pID) Then
                        gv.ClearSelection()
                        gvRowIndex = row.Index
                        row.Selected = True
                        gv.FirstDisplayedScrollingRowIndex = gvRowIndex
                        prodPresent = True
                        Exit For
                    End If
                ElseIf TabControl1.SelectedIndex = 3 Then
                    If row.Cells(0).Value.ToString().Equals(pID) Or row.Cells(10).Value.ToString().Equals(pID) Then
                        ' DisplayWrntyProdInfo reads dgvWrntyProd.CurrentRow. Setting the current
                        ' cell also changes the selection, so it is done before ClearSelection,
                        ' and the row is selected again afterwards.
                        gv.CurrentCell = row.Cells(0)
                        gv.ClearSelection()
                        gvRowIndex = row.Index
                        row.Selected = True
                        gv.FirstDisplayedScrollingRowIndex = gvRowIndex
                        prodPresent = True
                        prodId = Convert.ToInt32(row.Cells(0).Value)
                        Exit For
                    End If
                End If
            Next

            ' Each tab has its own display path. Tab 0 tests dgvProducts and dgvProdDetails rather
            ' than gv before selecting the product and its details.
            If prodPresent = True Then
                If TabControl1.SelectedIndex = 0 Then
                    If dgvProducts.RowCount() > 0 Then
                        SelectProduct()
                        If dgvProdDetails.RowCount() > 0 Then
                            SelectProductDetails()
                        End If
                    End If
                ElseIf TabControl1.SelectedIndex = 1 Then
                    ' prodId is an Integer and is converted implicitly to the String parameter.
                    DisplaySoldProdInfo(prodId, invoiceID)
                    ' Fills fldProdSerial for the same product and invoice, which also sets
                    ' whether fldWrQty can be edited.
                    DisplaySerial(prodId, invoiceID, fldProdSerial)
                ElseIf TabControl1.SelectedIndex = 2 Then
                    DisplayRetProdInfo(gvRowIndex)
                ElseIf TabControl1.SelectedIndex = 3 Then
                    DisplayWrntyProdInfo(prodId.ToString())
                End If
            ElseIf prodPresent = False Then
                ' Reached whenever the loop found no match, including when the grid has no rows.
                MsgBox("Item " & pID & " not present!", vbExclamation, "Ixrodor - Point of Sale")
            End If
        Catch ex As Exception
            ' Any exception from the search or the tab 0 selection lands here, such as an empty
            ' compared cell or a non-numeric id, and only this generic message is shown.
            MsgBox("Please enter a valid Product ID or Serial No.!", vbExclamation, "Ixrodor - Point of Sale")
        End Try

    End Sub


End Class
