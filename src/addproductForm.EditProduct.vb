' Edits an existing product and one of its purchase orders. EditProduct and EditProductSpecs copy
' the selected rows of dgvProducts and dgvProdDetails into the form's fields and load any serial
' numbers still marked unsold. UpdateProductByFields, given the order ID, writes the edited values
' back to the ProductDetails, Orders, ProductIdentity and Ledger tables over one OLE DB
' connection, then refills both grids and restores their scroll positions. Form-level fields such
' as prodId, sec, prodWarranty, editProd, gvRowIndex and gvRowIndex2 carry state between these
' methods. GetProdId and ReturnProductId compute prodId as one more than the highest stored
' product ID.
Partial Public Class addproductForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Disables all four delivery-status radio buttons together; EnableRadioBtns re-enables the
    ''' same four.
    ''' </summary>
    Private Sub DisableRadioBtns()
        rbtnStatDelvrd.Enabled = False
        rbtnStatNotSent.Enabled = False
        rbtnStatRecvd.Enabled = False
        rbtnStatSent.Enabled = False
    End Sub

    Private Sub EnableRadioBtns()
        rbtnStatDelvrd.Enabled = True
        rbtnStatNotSent.Enabled = True
        rbtnStatRecvd.Enabled = True
        rbtnStatSent.Enabled = True
    End Sub

    ''' <summary>
    ''' The adapter's parameterized Fill loads into the data set's ProductDetails2 table the rows
    ''' its query returns for product ID prod.
    ''' </summary>
    Private Sub LoadProductDetails(ByVal prod As Integer)
        ProductDetails2TableAdapter.Fill(DbRalviNexDataSet.ProductDetails2, prod)
    End Sub

    ''' <summary>
    ''' Looks up the serialized flag for the product held in the form field prodId, not for the row
    ''' at gvRowIndex. It then copies the first six cells of that grid row into the edit fields.
    ''' </summary>
    Private Sub EditProduct(ByVal gvRowIndex As Integer)
        Try
            Dim cmd As New OleDb.OleDbCommand
            Dim dbCon As New OleDb.OleDbConnection(My.Settings.dbRalviNexConnectionString)
            dbCon.Open()
            cmd.Connection = dbCon
            Dim hasSerials As Boolean

            ' ExecuteScalar returns only the first column of the first matching row, so when the
            ' product has several orders the first one returned decides the mode. With no matching
            ' order, Nothing converts to False.
            Dim sql = "SELECT IsSerialized FROM Orders WHERE ProductID = @ProductID"
            cmd.CommandText = sql
            cmd.Parameters.AddWithValue("@ProductID", CInt(prodId))
            hasSerials = cmd.ExecuteScalar
            dbCon.Close()

            ' Checks the matching serial mode and disables the opposite radio button, so this view
            ' cannot switch between serialized and non-serialized.
            If hasSerials Then
                rbtnSerial.Checked = True
                rbtnSerial2.Enabled = False
            Else
                rbtnSerial2.Checked = True
                rbtnSerial.Enabled = False
            End If

            ' Assumes the product grid's column order is ID, barcode, name, company, model and
            ' other details, in cells 0 to 5.
            fldProductID.Text = dgvProducts.Rows(gvRowIndex).Cells(0).Value.ToString
            fldBarcode.Text = dgvProducts.Rows(gvRowIndex).Cells(1).Value.ToString
            fldProductName.Text = dgvProducts.Rows(gvRowIndex).Cells(2).Value.ToString
            fldProductCompany.Text = dgvProducts.Rows(gvRowIndex).Cells(3).Value.ToString
            fldProductModel.Text = dgvProducts.Rows(gvRowIndex).Cells(4).Value.ToString
            fldOtherDetails.Text = dgvProducts.Rows(gvRowIndex).Cells(5).Value.ToString

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' index selects the row in dgvProducts and index2 the row in dgvProdDetails. It sets editProd,
    ''' relabels the add button to "Update", and fills the product, order, warranty and serial
    ''' fields from those two rows.
    ''' </summary>
    Private Sub EditProductSpecs(ByVal index As Integer, ByVal index2 As Integer)
        Try
            editProd = True
            rbtnSerial.Enabled = True
            rbtnSerial2.Enabled = True
            addRecord.Text = "Update"
            lblHead.Text = "Edit Product Info"
            fldProductID.Text = dgvProducts.Rows(index).Cells(0).Value.ToString
            fldBarcode.Text = dgvProducts.Rows(index).Cells(1).Value.ToString
            fldProductName.Text = dgvProducts.Rows(index).Cells(2).Value.ToString
            fldProductCompany.Text = dgvProducts.Rows(index).Cells(3).Value.ToString
            fldProductModel.Text = dgvProducts.Rows(index).Cells(4).Value.ToString
            fldOtherDetails.Text = dgvProducts.Rows(index).Cells(5).Value.ToString
            ' The order grid is read positionally. Cells 0 and 1 are ProductID and OrderID, used
            ' in the serial query below. Cells 2 to 6 are vendor ID, invoice number, purchase
            ' date, price and quantity; cell 7 is the warranty flag and cell 8 the warranty type.
            fldVendorID.SelectedValue = Convert.ToInt32(dgvProdDetails.Rows(index2).Cells(2).Value.ToString)
            fldVendorInvoiceNo.Text = dgvProdDetails.Rows(index2).Cells(3).Value.ToString
            fldDatetime.Value = CDate(dgvProdDetails.Rows(index2).Cells(4).Value.ToString)
            fldPurchasePrice.Text = dgvProdDetails.Rows(index2).Cells(5).Value.ToString
            fldQuantity.Text = dgvProdDetails.Rows(index2).Cells(6).Value.ToString


            Dim wrntyBool As Boolean = Convert.ToBoolean((dgvProdDetails.Rows(index2).Cells(7).Value))
            If wrntyBool Then
                ' Index 0 is the warranty choice and index 1 the no-warranty choice.
                ' UpdateProductByFields later reads the combo's Text and treats only "Yes" as a
                ' warranty.
                comboBoxWrnty.SelectedIndex = 0
                ' Clears the text first so that assigning SelectedText leaves exactly the stored
                ' warranty type in the edit box.
                comboBoxWrntyType.Text = ""
                comboBoxWrntyType.SelectedText = dgvProdDetails.Rows(index2).Cells(8).Value.ToString
            Else
                comboBoxWrnty.SelectedIndex = 1
            End If

            Dim cmd As New OleDb.OleDbCommand
            Dim dbCon As New OleDb.OleDbConnection(My.Settings.dbRalviNexConnectionString)
            dbCon.Open()
            cmd.Connection = dbCon
            ' Defaults to non-serialized with an empty serial box. The reader loop below switches
            ' to serialized as soon as one unsold serial row is found.
            rbtnSerial.Checked = False
            rbtnSerial2.Checked = True
            fldSerialNo.Text = ""

            ' Only rows with Status = False are loaded, ordered by IdentificationID.
            ' UpdateProductByFields reads the rows in the same order, so the box lists serials in
            ' the order their identity IDs will be updated.
            Dim sql = "SELECT SerialNo FROM ProductIdentity WHERE ProductID = @ProductID AND OrderID = @OrderID AND Status = False ORDER BY IdentificationID"
            cmd.CommandText = sql
            cmd.Parameters.AddWithValue("@ProductID", Convert.ToInt32((dgvProdDetails.Rows(index2).Cells(0).Value)))
            cmd.Parameters.AddWithValue("@OrderID", Convert.ToInt32((dgvProdDetails.Rows(index2).Cells(1).Value)))

            Dim reader As OleDb.OleDbDataReader = cmd.ExecuteReader
            While reader.Read
                ' Serials are joined with a trailing space, for example "A1 B2 ". The later split
                ' on spaces with RemoveEmptyEntries turns this back into {"A1", "B2"}.
                fldSerialNo.Text += reader(0).ToString + " "
                rbtnSerial.Checked = True
                rbtnSerial2.Checked = False
            End While
            reader.Close()

            dbCon.Close()

            ' Normalises the price to two decimals, so "12.5" becomes "12.50". The text is parsed
            ' with the current culture.
            fldPurchasePrice.Text = Format(CType(fldPurchasePrice.Text, Double), "#0.00")

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' ordId is the order being edited. The serialized branch reconciles ProductIdentity rows with
    ''' the serials typed in, then updates ProductDetails, Orders and each serial. The
    ''' non-serialized branch updates only ProductDetails and Orders. In both cases the Ledger row
    ''' for the order is rewritten, and the grids are refilled afterwards.
    ''' </summary>
    Private Sub UpdateProductByFields(ByVal ordId As Integer)
        Try
            Dim u As Double
            Dim pNarration, query, updateQuery As String

            Dim cmd As New OleDb.OleDbCommand
            Dim dbCon As New OleDb.OleDbConnection(My.Settings.dbRalviNexConnectionString)
            cmd.Connection = dbCon

            ' Only the exact text "Yes" counts as a warranty; any other text, including empty, is
            ' treated as no warranty.
            If comboBoxWrnty.Text = "Yes" Then
                prodWarranty = True
            Else
                prodWarranty = False
            End If
            If rbtnSerial.Checked Then
                Dim serialList As String
                serialList = fldSerialNo.Text
                ' Fills the shared field sec with the serials typed in. Runs of spaces are
                ' ignored, so "A1  B2 " yields two entries.
                sec = serialList.Split(New Char() {" "c}, StringSplitOptions.RemoveEmptyEntries)
            End If
            dbCon.Open()

            If rbtnSerial.Checked Then
                ' The serial count must equal the quantity; otherwise only a message is shown for
                ' this branch. The Ledger update after the If block still runs either way.
                If sec.Length = Convert.ToInt32(fldQuantity.Text) Then
                    Dim reader As OleDb.OleDbDataReader
                    Dim identity As New ArrayList
                    Dim serial As New ArrayList
                    Dim diff As New ArrayList

                    ' Collects the identity IDs of the order's unsold serial rows in ascending
                    ' order. They are later paired by position with the entries of sec.
                    query = "SELECT IdentificationID FROM ProductIdentity WHERE ProductID = " & Convert.ToInt32(fldProductID.Text) & " AND OrderID = " & ordId & " AND Status = false ORDER BY IdentificationID"
                    cmd.CommandText = query
                    reader = cmd.ExecuteReader
                    While reader.Read
                        identity.Add(Convert.ToInt32(reader(0).ToString))
                    End While
                    reader.Close()

                    ' Fewer stored rows than typed serials: inserts each typed serial not already
                    ' stored, then rereads the IDs. Example: stored {A, B} and typed {A, B, C}
                    ' give diff {C}, so one row is inserted and identity ends with three IDs.
                    If identity.Count < sec.Length Then

                        identity.Clear()

                        query = "SELECT SerialNo FROM ProductIdentity WHERE ProductID = " & Convert.ToInt32(fldProductID.Text) & " AND OrderID = " & ordId & " AND Status = false ORDER BY IdentificationID"
                        cmd.CommandText = query
                        reader = cmd.ExecuteReader
                        While reader.Read
                            serial.Add(reader(0).ToString)
                        End While
                        reader.Close()

                        Dim s As String
                        For Each s In sec
                            If Not serial.Contains(s) Then
                                diff.Add(s)
                            End If
                        Next

                        For Each s In diff
                            query = "INSERT INTO ProductIdentity(ProductID, OrderID, SerialNo) VALUES(" & Convert.ToInt32(fldProductID.Text) & ", " & ordId & ", @SerialNo)"
                            cmd.CommandText = query
                            cmd.Parameters.AddWithValue("@SerialNo", s)
                            cmd.ExecuteNonQuery()
                            cmd.Parameters.Clear()
                        Next

                        query = "SELECT IdentificationID FROM ProductIdentity WHERE ProductID = " & Convert.ToInt32(fldProductID.Text) & " AND OrderID = " & ordId & " AND Status = false ORDER BY IdentificationID"
                        cmd.CommandText = query
                        reader = cmd.ExecuteReader
                        While reader.Read
                            identity.Add(Convert.ToInt32(reader(0).ToString))
                        End While
                        reader.Close()

                    ElseIf identity.Count > sec.Length Then

                        identity.Clear()

                        query = "SELECT SerialNo FROM ProductIdentity WHERE ProductID = " & Convert.ToInt32(fldProductID.Text) & " AND OrderID = " & ordId & " AND Status = false ORDER BY IdentificationID"
                        cmd.CommandText = query
                        reader = cmd.ExecuteReader
                        While reader.Read
                            serial.Add(reader(0).ToString)
                        End While
                        reader.Close()

                        Dim sr As String
                        For Each sr In serial
                            If Not sec.Contains(sr) Then
                                diff.Add(sr)
                            End If
                        Next

                        Dim s As String
                        For Each s In diff
                            query = "DELETE FROM ProductIdentity WHERE ProductID = " & Convert.ToInt32(fldProductID.Text) & " AND OrderID = " & ordId & " AND SerialNo = @SerialNo"
                            cmd.CommandText = query
                            cmd.Parameters.AddWithValue("@SerialNo", s)
                            cmd.ExecuteNonQuery()
                            cmd.Parameters.Clear()
                        Next

                        query = "SELECT IdentificationID FROM ProductIdentity WHERE ProductID = " & Convert.ToInt32(fldProductID.Text) & " AND OrderID = " & ordId & " AND Status = false ORDER BY IdentificationID"
                        cmd.CommandText = query
                        reader = cmd.ExecuteReader
                        While reader.Read
                            identity.Add(Convert.ToInt32(reader(0).ToString))
                        End While
                        reader.Close()
                    End If

                    ' This branch takes name, company, model and details from the form fields
                    ' product, productCompany, productModel and productSpecs rather than from the
                    ' text boxes. Any of these that is Nothing is written as an empty string.
                    updateQuery = "UPDATE ProductDetails set ProdBarcode = @ProdBarcode, " & "ProductName = @ProductName, ProductCompany = @ProductCompany, ProductModel = @ProductModel, " & _
                            "OtherDetails = @OtherDetails WHERE ProductID = " & Convert.ToInt32(fldProductID.Text)

                    cmd.CommandText = updateQuery
                    cmd.Parameters.AddWithValue("@ProdBarcode", fldBarcode.Text)
                    cmd.Parameters.AddWithValue("@ProductName", If(product, ""))
                    cmd.Parameters.AddWithValue("@ProductCompany", If(productCompany, ""))
                    cmd.Parameters.AddWithValue("@ProductModel", If(productModel, ""))
                    cmd.Parameters.AddWithValue("@OtherDetails", If(productSpecs, ""))
                    cmd.ExecuteNonQuery()
                    cmd.Parameters.Clear()

                    ' OLE DB binds parameters by position, so AddWithValue must follow the order
                    ' of the placeholders: VendorInvoiceNo, then WarrantyType. The date, price,
                    ' quantity and IDs are concatenated into the SQL text, and this branch always
                    ' sets IsSerialized to true.
                    If prodWarranty = True Then
                        updateQuery = "UPDATE Orders SET VendorID = " & _
                                          Convert.ToInt32(fldVendorID.SelectedValue) & _
                                          ", VendorInvoiceNo = @VendorInvoiceNo" & _
                                          ", PurchaseDate = '" & fldDatetime.Value & _
                                          "', PurchasePrice = " & Convert.ToDouble(fldPurchasePrice.Text) & _
                                          ", Quantity = " & Convert.ToInt32(fldQuantity.Text) & _
                                          ", Warranty = True, WarrantyType = @WarrantyType" & _
                                          ", IsSerialized = true" & _
                                          " WHERE OrderID = " & ordId & _
                                          " AND ProductID = " & Convert.ToInt32(fldProductID.Text)
                        cmd.Parameters.AddWithValue("@VendorInvoiceNo", fldVendorInvoiceNo.Text)
                        cmd.Parameters.AddWithValue("@WarrantyType", comboBoxWrntyType.Text)
                    ElseIf prodWarranty = False Then
                        updateQuery = "UPDATE Orders SET VendorID = " & _
                                          Convert.ToInt32(fldVendorID.SelectedValue) & _
                                          ", VendorInvoiceNo = @VendorInvoiceNo" & _
                                          ", PurchaseDate = '" & fldDatetime.Value & _
                                          "', PurchasePrice = " & Convert.ToDouble(fldPurchasePrice.Text) & _
                                          ", Quantity = " & Convert.ToInt32(fldQuantity.Text) & _
                                          ", Warranty = False, WarrantyType = ''" & _
                                          ", IsSerialized = true" & _
                                            " WHERE OrderID = " & ordId & _
                                            " AND ProductID = " & Convert.ToInt32(fldProductID.Text)
                        cmd.Parameters.AddWithValue("@VendorInvoiceNo", fldVendorInvoiceNo.Text)
                    End If
                    cmd.CommandText = updateQuery
                    cmd.ExecuteNonQuery()
                    cmd.Parameters.Clear()

                    ' Overwrites serials by position: identity(i) receives sec(i). This requires
                    ' identity to hold at least sec.Length IDs; otherwise the index throws and the
                    ' Catch reports it after the earlier statements have already run.
                    For i As Integer = 0 To sec.Length - 1
                        updateQuery = "UPDATE ProductIdentity SET SerialNo = @SerialNo WHERE IdentificationID = " & _
                            Convert.ToInt32((identity(i)))
                        cmd.CommandText = updateQuery
                        cmd.Parameters.AddWithValue("@SerialNo", sec(i).ToString)
                        cmd.ExecuteNonQuery()
                        cmd.Parameters.Clear()
                    Next
                Else
                    MsgBox("Number of Serials provided doesn't match the Quantity entered!", MsgBoxStyle.Exclamation, "Ixrodor - Point of Sale")
                End If

            ElseIf rbtnSerial2.Checked Then
                ' The non-serialized branch leaves the barcode and any ProductIdentity rows
                ' unchanged. It reads name, company, model and details directly from the text
                ' boxes.
                updateQuery = "UPDATE ProductDetails set ProductName = @ProductName, " & "ProductCompany = @ProductCompany, ProductModel = @ProductModel, " & _
                            "OtherDetails = @OtherDetails WHERE ProductID = " & Convert.ToInt32(fldProductID.Text)
                cmd.CommandText = updateQuery
                cmd.Parameters.AddWithValue("@ProductName", fldProductName.Text)
                cmd.Parameters.AddWithValue("@ProductCompany", fldProductCompany.Text)
                cmd.Parameters.AddWithValue("@ProductModel", fldProductModel.Text)
                cmd.Parameters.AddWithValue("@OtherDetails", fldOtherDetails.Text)
                cmd.ExecuteNonQuery()
                cmd.Parameters.Clear()

                If prodWarranty = True Then
                    updateQuery = "UPDATE Orders SET VendorID = " & _
                                      Convert.ToInt32(fldVendorID.SelectedValue) & _
                                      ", VendorInvoiceNo = @VendorInvoiceNo" & _
                                      ", PurchaseDate = '" & fldDatetime.Value & _
                                      "', PurchasePrice = " & Convert.ToDouble(fldPurchasePrice.Text) & _
                                      ", Quantity = " & Convert.ToInt32(fldQuantity.Text) & _
                                      ", Warranty = True, WarrantyType = @WarrantyType" & _
                                      ", IsSerialized = false" & _
                                      " WHERE OrderID = " & ordId & " AND ProductID = " & Convert.ToInt32(fldProductID.Text)
                    cmd.Parameters.AddWithValue("@VendorInvoiceNo", fldVendorInvoiceNo.Text)
                    cmd.Parameters.AddWithValue("@WarrantyType", comboBoxWrntyType.Text)
                ElseIf prodWarranty = False Then
                    updateQuery = "UPDATE Orders SET VendorID = " & _
                                      Convert.ToInt32(fldVendorID.SelectedValue) & _
                                      ", VendorInvoiceNo = @VendorInvoiceNo" & _
                                      ", PurchaseDate = '" & fldDatetime.Value & _
                                      "', PurchasePrice = " & Convert.ToDouble(fldPurchasePrice.Text) & _
                                      ", Quantity = " & Convert.ToInt32(fldQuantity.Text) & _
                                      ", Warranty = False, WarrantyType = ''" & _
                                      ", IsSerialized = false" & _
                                      " WHERE OrderID = " & ordId & _
                                      " AND ProductID = " & Convert.ToInt32(fldProductID.Text)
                    cmd.Parameters.AddWithValue("@VendorInvoiceNo", fldVendorInvoiceNo.Text)
                End If
                cmd.CommandText = updateQuery
                cmd.ExecuteNonQuery()
                cmd.Parameters.Clear()
            End If

            ' The ledger debit is quantity times price; for example, 3 and 12.50 give 37.5. The
            ' narration reads like "Pur: Name Company Model Qty. 3".
            u = Convert.ToDouble(fldQuantity.Text) * Convert.ToDouble(fldPurchasePrice.Text)
            pNarration = "Pur: " & fldProductName.Text & " " & fldProductCompany.Text & " " & fldProductModel.Text & " Qty. " & fldQuantity.Text

            ' The Ledger row is matched by OrderID alone and stores the combo's display text as
            ' the vendor name. The column is spelled VenderID in the SQL.
            updateQuery = "UPDATE Ledger SET" & " VenderID = " & Convert.ToInt32(fldVendorID.SelectedValue) & ", VendorName = @VendorName, LedgerDate = '" & fldDatetime.Value & "', Narration = @Narration" & _
                ", Debit = " & u & " WHERE OrderID = " & ordId
            cmd.CommandText = updateQuery
            cmd.Parameters.AddWithValue("@VendorName", fldVendorID.Text)
            cmd.Parameters.AddWithValue("@Narration", pNarration)
            cmd.ExecuteNonQuery()
            cmd.Parameters.Clear()

            dbCon.Close()
            dbCon.Dispose()

            MsgBox("Product information has been updated", MsgBoxStyle.Information, "Ixrodor - Point of Sale")
            ' Refills both tables; the details table is filtered by prodId. The scroll positions
            ' are then restored from gvRowIndex and gvRowIndex2, which must still be valid row
            ' indexes after the refill.
            ProductDetailsTableAdapter.Fill(DbRalviNexDataSet.ProductDetails)
            ProductDetails2TableAdapter.Fill(DbRalviNexDataSet.ProductDetails2, CInt(prodId))
            dgvProducts.FirstDisplayedScrollingRowIndex = gvRowIndex
            dgvProdDetails.FirstDisplayedScrollingRowIndex = gvRowIndex2

        Catch ex As Exception
            ' Statements run before the failure are not rolled back, because no transaction wraps
            ' them.
            MsgBox(ex.ToString, MsgBoxStyle.Exclamation, "Ixrodor - Point of Sale")
        End Try
    End Sub

    ''' <summary>
    ''' Sets prodId to one more than the highest stored ProductID when the product grid has rows, or
    ''' to 1 when it is empty.
    ''' </summary>
    Private Sub GetProdId()
        If dgvProducts.Rows.Count > 0 Then
            prodId = Convert.ToInt32(ReturnProductId)
        Else
            prodId = 1
        End If
    End Sub

    ''' <summary>
    ''' Starts from 1 and returns MAX(ProductID)+1 when ProductDetails has at least one row; for
    ''' example, stored IDs 1, 2 and 7 give 8. After any exception it shows the message and returns
    ''' the value held so far.
    ''' </summary>
    Private Function ReturnProductId() As Integer
        Dim temp As Integer
        Try
            Dim dbCon As New OleDb.OleDbConnection(My.Settings.dbRalviNexConnectionString)
            dbCon.Open()
            temp = 1
            Dim sql = "SELECT ProductID FROM ProductDetails"
            Dim findProductIdNext As New OleDb.OleDbCommand(sql, dbCon)
            Dim reader As OleDb.OleDbDataReader = findProductIdNext.ExecuteReader
            While reader.Read
                ' Once Read has returned True, HasRows is true, and Exit While stops the loop, so
                ' the MAX query runs at most once.
                If reader.HasRows Then
                    sql = "SELECT MAX(ProductID)+1 FROM ProductDetails"
                    Dim FindPro_IdNext As New OleDb.OleDbCommand(sql, dbCon)
                    temp = FindPro_IdNext.ExecuteScalar
                    Exit While
                End If
            End While
            reader.Close()
            dbCon.Close()
        Catch ex As Exception
            MsgBox(ex.ToString, MsgBoxStyle.Exclamation, "Ixrodor - Point of Sale")
        End Try
        Return temp
    End Function
End Class
