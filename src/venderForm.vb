' Maintains vendor and customer records through a two-tab form, where each tab pairs a grid bound
' to a typed dataset table with entry text boxes and an Add/Update button. Clicking a grid row
' copies its cells into the boxes and sets an edit flag, so the button then runs an UPDATE on that
' row's id instead of an INSERT. The clear routines drop the flag and fetch the next free id for
' the ID box. Each insert or update opens its own OleDb connection and then refills the table
' adapter so the grid shows the change. Renaming a record also rewrites the name stored in Ledger
' and SaleInvoice rows that carry its id.
Imports System.Data.OleDb
Public Class venderForm
    ''' <summary>
    ''' Grid index of the vendor row last chosen by a cell click; UpdateVendorByFields reads the CID
    ''' to update from this row, not from the ID box.
    ''' </summary>
    Private gvRowIndex As Integer
    ''' <summary>
    ''' True while the vendor fields hold an existing row, which makes the Add button run an update;
    ''' ClearFields sets it back to False.
    ''' </summary>
    Private editVndr As Boolean
    ''' <summary>
    ''' Only ever set to True by CheckVendor, so the Add button handler resets it to False before
    ''' each check.
    ''' </summary>
    Private vendorExists As Boolean
    Private editCust As Boolean
    ''' <summary>
    ''' Customer-tab counterpart of gvRowIndex, set by a customer cell click and read by
    ''' UpdateCustomerByFields.
    ''' </summary>
    Private gvRowIndex2 As Integer
    ''' <summary>
    ''' Only ever set to True by CheckCustomer; the customer Add handler resets it before each
    ''' check.
    ''' </summary>
    Private customerExist As Boolean

    ''' <summary>
    ''' Returns the id for the next vendor as the highest CID plus one, or 1001 when VendorInfo has
    ''' no rows. For example, with CIDs 1001 and 1005 stored it returns 1006. On a database error it
    ''' shows the exception text and still returns 1001.
    ''' </summary>
    Private Function ReturnNewVendorID() As Integer
        Dim ID As Integer = 1001
        Try
            Dim conInfo As New OleDbConnection(My.Settings.dbRalviNexConnectionString)
            conInfo.Open()

            Dim cmdVendorrInfo As OleDbCommand
            Dim strVendoInfor As String

            strVendoInfor = "SELECT CID FROM VendorInfo"
            cmdVendorrInfo = New OleDbCommand(strVendoInfor, conInfo)
            Dim dr As OleDbDataReader = cmdVendorrInfo.ExecuteReader()
            ' The first Read only tests whether any row exists: with an empty table the loop body
            ' never runs and ID keeps 1001, otherwise the MAX query runs once and the loop exits.
            While dr.Read()
                If dr.HasRows Then
                    strVendoInfor = "SELECT MAX(CID)+1 FROM VendorInfo"
                    Dim cmdID As New OleDbCommand(strVendoInfor, conInfo)
                    ' The scalar query runs on the same connection while the reader is still open.
                    ID = CInt(cmdID.ExecuteScalar)
                    Exit While
                End If
            End While
            conInfo.Close()
            cmdVendorrInfo.Dispose()
        Catch ex As Exception
            MsgBox(ex.ToString, MsgBoxStyle.Exclamation, "Corvano - Point of Sale")
        End Try
        Return ID
    End Function

    ''' <summary>
    ''' Scans every CompanyName and reports whether one equals the name typed in txtVendorName,
    ''' ignoring case, so "Delta" matches a stored "DELTA". Leading or trailing spaces are compared
    ''' as typed. It reports through the vendorExists field, which the caller must clear first;
    ''' after an error it returns whatever value that field already held.
    ''' </summary>
    Private Function CheckVendor() As Boolean
        Try
            Dim conInfo As New OleDbConnection(My.Settings.dbRalviNexConnectionString)
            conInfo.Open()

            Dim cmdVendorrInfo As OleDbCommand
            Dim strVendoInfor As String

            strVendoInfor = "SELECT CompanyName FROM VendorInfo"
            cmdVendorrInfo = New OleDbCommand(strVendoInfor, conInfo)
            Dim dr As OleDbDataReader = cmdVendorrInfo.ExecuteReader()
            While dr.Read()
                If dr(0).ToString.ToUpper = txtVendorName.Text.ToUpper Then
                    vendorExists = True
                    Exit While
                End If
            End While
            conInfo.Close()
            cmdVendorrInfo.Dispose()
        Catch ex As Exception
            MsgBox(ex.ToString, MsgBoxStyle.Exclamation, "Corvano - Point of Sale")
        End Try
        Return vendorExists
    End Function

    ''' <summary>
    ''' Inserts the form's vendor fields as a new VendorInfo row using the id shown in fldVendorID.
    ''' If that text is not a whole number, Convert.ToInt32 throws, the catch shows the message, and
    ''' nothing is inserted. On success ClearFields fetches the next id, which is now one higher,
    ''' and the grid is refilled from the database.
    ''' </summary>
    Private Sub AddVendor()
        Try
            lblValidation.Visible = False

            Dim com As New OleDbCommand
            Dim con As New OleDbConnection(My.Settings.dbRalviNexConnectionString)
            con.Open()
            com.Connection = con

            Dim str As String
            ' OleDb binds parameters by position, so the AddWithValue calls below must follow the
            ' column order of this VALUES list, not the placeholder names.
            str = "INSERT INTO VendorInfo (CID, CompanyName, fldAccountNo, fldOwnerName, fldOwnerMobile, fldCity, fldTel, fldFax, " & _
                "fldWeb) VALUES (@CID, @CompanyName, @AccountNo, @Owner, @OwnerMobile, @City, @Telephone, @Fax, @Website)"
            com.CommandText = str

            com.Parameters.AddWithValue("@CID", Convert.ToInt32(fldVendorID.Text))
            com.Parameters.AddWithValue("@CompanyName", txtVendorName.Text)
            com.Parameters.AddWithValue("@AccountNo", txtAccountNo.Text)
            com.Parameters.AddWithValue("@Owner", txtOwnerName.Text)
            com.Parameters.AddWithValue("@OwnerMobile", txtOwnerCont.Text)
            com.Parameters.AddWithValue("@City", txtCity.Text)
            com.Parameters.AddWithValue("@Telephone", txtContact.Text)
            com.Parameters.AddWithValue("@Fax", txtFaxNo.Text)
            com.Parameters.AddWithValue("@Website", txtWebsite.Text)

            com.ExecuteNonQuery()
            con.Close()
            con.Dispose()
            MsgBox("Vendor " & txtVendorName.Text & " has been registered successfully", MsgBoxStyle.Information, "Corvano - Point of Sale")
            ClearFields()
            VendorInfoTableAdapter.Fill(DbRalviNexDataSet.VendorInfo)
        Catch ex As Exception
            MsgBox(ex.ToString, MsgBoxStyle.Exclamation, "Corvano - Point of Sale")
        End Try
    End Sub

    ''' <summary>
    ''' Loads the vendor at grid row gvRowIndex into the text boxes and switches the tab to update
    ''' mode. The parameter hides the field of the same name, so the field is left unchanged here.
    ''' The Cash Purchase test reads the grid's current row, while the values come from the given
    ''' row; that row is left unloaded and the fields are cleared instead. An index outside the grid
    ''' makes Rows throw, and the empty catch leaves the form as it was.
    ''' </summary>
    Private Sub EditVendor(ByVal gvRowIndex As Integer)
        Try
            If dgvVendor.CurrentRow.Cells(1).Value.ToString.Equals("- Cash Purchase -") = False Then

                editVndr = True
                btnAddVendor.Text = "Update"
                lblHead.Text = "Update Vendor Info"

                ' Assumes grid columns in this order: CID, company, owner, owner mobile, account
                ' number, telephone, fax, city, web.
                fldVendorID.Text = dgvVendor.Rows(gvRowIndex).Cells(0).Value.ToString()
                txtVendorName.Text = dgvVendor.Rows(gvRowIndex).Cells(1).Value.ToString()
                txtOwnerName.Text = dgvVendor.Rows(gvRowIndex).Cells(2).Value.ToString()
                txtOwnerCont.Text = dgvVendor.Rows(gvRowIndex).Cells(3).Value.ToString()
                txtAccountNo.Text = dgvVendor.Rows(gvRowIndex).Cells(4).Value.ToString()
                txtContact.Text = dgvVendor.Rows(gvRowIndex).Cells(5).Value.ToString()
                txtFaxNo.Text = dgvVendor.Rows(gvRowIndex).Cells(6).Value.ToString()
                txtCity.Text = dgvVendor.Rows(gvRowIndex).Cells(7).Value.ToString()
                txtWebsite.Text = dgvVendor.Rows(gvRowIndex).Cells(8).Value.ToString()

            Else : ClearFields()
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Resets the vendor tab to add mode: it queries the database for the next free id, drops the
    ''' edit flag, and blanks every entry box.
    ''' </summary>
    Private Sub ClearFields()
        fldVendorID.Text = ReturnNewVendorID()
        editVndr = False
        lblValidation.Visible = False
        btnAddVendor.Text = "Add"
        lblHead.Text = "Add Vendor"
        txtVendorName.Text = ""
        txtAccountNo.Text = ""
        txtOwnerName.Text = ""
        txtOwnerCont.Text = ""
        txtCity.Text = ""
        txtContact.Text = ""
        txtFaxNo.Text = ""
        txtWebsite.Text = ""
    End Sub

    ''' <summary>
    ''' Writes the text boxes back to the VendorInfo row whose CID is in grid row gvRowIndex, then
    ''' copies the new company name into Ledger.VendorName and SaleInvoice.CustomerName rows that
    ''' carry the same id. Because the id comes from the last clicked row, moving through the grid
    ''' with the arrow keys changes the boxes but not which record gets updated.
    ''' </summary>
    Private Sub UpdateVendorByFields()
        Try
            Dim cid As Integer = Convert.ToInt32(dgvVendor.Rows(gvRowIndex).Cells(0).Value.ToString)
            Dim com As New OleDbCommand
            Dim con As New OleDbConnection(My.Settings.dbRalviNexConnectionString)
            con.Open()
            com.Connection = con
            Dim str As String

            ' @Cid is last here and is added last below, matching OleDb's positional binding.
            str = "UPDATE VendorInfo SET CompanyName = @CompanyName, fldAccountNo = @AccountNo, fldOwnerName = @Owner, fldOwnerMobile = @OwnerMobile, " & _
                "fldCity = @City, fldTel = @Telephone, fldFax = @Fax, " & _
                "fldWeb = @Website where CID = @Cid"
            com.CommandText = str
            com.Parameters.AddWithValue("@CompanyName", txtVendorName.Text)
            com.Parameters.AddWithValue("@AccountNo", txtAccountNo.Text)
            com.Parameters.AddWithValue("@Owner", txtOwnerName.Text)
            com.Parameters.AddWithValue("@OwnerMobile", txtOwnerCont.Text)
            com.Parameters.AddWithValue("@City", txtCity.Text)
            com.Parameters.AddWithValue("@Telephone", txtContact.Text)
            com.Parameters.AddWithValue("@Fax", txtFaxNo.Text)
            com.Parameters.AddWithValue("@Website", txtWebsite.Text)
            com.Parameters.AddWithValue("@Cid", cid)
            com.ExecuteNonQuery()

            str = "UPDATE Ledger SET VendorName = @VendorName WHERE VenderID = @Cid"
            com.CommandText = str
            ' The command is reused for each statement, so the old parameters are cleared first;
            ' otherwise the earlier nine values would still be bound ahead of the new ones.
            com.Parameters.Clear()
            com.Parameters.AddWithValue("@VendorName", txtVendorName.Text)
            com.Parameters.AddWithValue("@Cid", cid)
            com.ExecuteNonQuery()

            str = "UPDATE SaleInvoice SET CustomerName = @CustomerName WHERE CustomerID = @Cid"
            com.CommandText = str
            com.Parameters.Clear()
            com.Parameters.AddWithValue("@CustomerName", txtVendorName.Text)
            com.Parameters.AddWithValue("@Cid", cid)
            com.ExecuteNonQuery()

            con.Close()
            con.Dispose()

            ' The refill rebuilds the grid rows, so the edited row is selected again by index
            ' before the fields are cleared.
            VendorInfoTableAdapter.Fill(DbRalviNexDataSet.VendorInfo)
            dgvVendor.ClearSelection()
            dgvVendor.Rows(gvRowIndex).Selected = True
            MsgBox("Vendor information has been updated", MsgBoxStyle.Information, "Corvano - Point of Sale")
            ClearFields()
            btnAddVendor.Text = "Add"
        Catch ex As Exception
            MsgBox(ex.ToString, MsgBoxStyle.Exclamation, "Corvano - Point of Sale")
        End Try
    End Sub

    ''' <summary>
    ''' Fills both grids and puts the next vendor and customer ids in the ID boxes before the form
    ''' is shown. The PubVar.loadCustomers flag decides whether the form opens on the customer tab
    ''' or on the vendor tab with focus in the name box.
    ''' </summary>
    Private Sub venderForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        VendorInfoTableAdapter.Fill(DbRalviNexDataSet.VendorInfo)
        CustomersTableAdapter.Fill(DbRalviNexDataSet.Customers)
        fldVendorID.Text = ReturnNewVendorID()
        fldCustomerID.Text = ReturnNewCustomerID()

        If PubVar.loadCustomers = True Then
            TabControl1.SelectedIndex = 1
        Else : TabControl1.SelectedIndex = 0
            txtVendorName.Select()
        End If
    End Sub

    ''' <summary>
    ''' Puts focus in the first entry box of whichever tab became active.
    ''' </summary>
    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedIndexChanged
        If TabControl1.SelectedIndex = 0 Then
            txtVendorName.Select()
        Else : txtCustomerName.Select()
        End If
    End Sub

    ''' <summary>
    ''' Reset only clears the tab that is showing, so unsaved edits on the other tab remain.
    ''' </summary>
    Private Sub btnReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReset.Click
        If TabControl1.SelectedIndex = 0 Then
            ClearFields()
        Else : ClearFieldsCust()
        End If
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Saves the vendor tab: it updates the loaded row when editVndr is set, otherwise it inserts
    ''' after checking that the name is not already used. Name, account number, owner, owner mobile
    ''' and telephone are required; only an empty value or a single space counts as missing, so two
    ''' spaces pass. Fax, city and website may be blank.
    ''' </summary>
    Private Sub btnAddVendor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddVendor.Click
        If (txtVendorName.Text <> "") And (txtAccountNo.Text <> "") And (txtOwnerName.Text <> "") And (txtOwnerCont.Text <> "") And (txtContact.Text <> "") And _
            (txtVendorName.Text <> " ") And (txtAccountNo.Text <> " ") And (txtOwnerName.Text <> " ") And (txtOwnerCont.Text <> " ") And (txtContact.Text <> " ") Then
            If editVndr = True Then
                lblValidation.Visible = False
                UpdateVendorByFields()
                txtVendorName.Select()
            Else
                ' Cleared here because CheckVendor can only set it to True, and a True left over
                ' from an earlier check would block this insert.
                vendorExists = False
                If CheckVendor() = False Then
                    AddVendor()
                    txtVendorName.Select()
                Else : MsgBox("Vendor " & txtVendorName.Text & " is already registered!", MsgBoxStyle.Exclamation, "Corvano - Point of Sale")
                End If
            End If
        Else : lblValidation.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Clicking a real vendor row records its index and loads it for editing; clicking the "- Cash
    ''' Purchase -" row clears the fields instead, so that row is never opened in update mode.
    ''' </summary>
    Private Sub dgvVendor_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvVendor.CellClick
        If dgvVendor.RowCount > 0 AndAlso dgvVendor.CurrentRow.Cells(1).Value.ToString.Equals("- Cash Purchase -") = False Then
            gvRowIndex = dgvVendor.CurrentRow.Index
            EditVendor(gvRowIndex)
        ElseIf dgvVendor.RowCount > 0 AndAlso dgvVendor.CurrentRow.Cells(1).Value.ToString.Equals("- Cash Purchase -") = True Then
            ClearFields()
        End If
    End Sub

    ''' <summary>
    ''' Enter moves down the entry boxes in this order: name, owner, owner mobile, account,
    ''' telephone, fax, city, website; Up in each handler below goes back one step.
    ''' </summary>
    Private Sub txtVendorName_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtVendorName.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtOwnerName.Select()
        End If
    End Sub

    Private Sub txtOwnerName_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtOwnerName.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtOwnerCont.Select()
        ElseIf e.KeyCode = Keys.Up Then
            txtVendorName.Select()
        End If
    End Sub

    Private Sub txtOwnerCont_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtOwnerCont.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtAccountNo.Select()
        ElseIf e.KeyCode = Keys.Up Then
            txtOwnerName.Select()
        End If
    End Sub

    Private Sub txtAccountNo_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtAccountNo.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtContact.Select()
        ElseIf e.KeyCode = Keys.Up Then
            txtOwnerCont.Select()
        End If
    End Sub

    Private Sub txtContact_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtContact.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtFaxNo.Select()
        ElseIf e.KeyCode = Keys.Up Then
            txtAccountNo.Select()
        End If
    End Sub

    Private Sub txtFaxNo_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtFaxNo.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtCity.Select()
        ElseIf e.KeyCode = Keys.Up Then
            txtContact.Select()
        End If
    End Sub

    Private Sub txtCity_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtCity.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtWebsite.Select()
        ElseIf e.KeyCode = Keys.Up Then
            txtFaxNo.Select()
        End If
    End Sub

    Private Sub txtWebsite_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtWebsite.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' From the last box, a Tab keystroke is sent so focus moves on by tab order instead of
            ' to a fixed control.
            SendKeys.Send("{tab}")
        ElseIf e.KeyCode = Keys.Up Then
            txtCity.Select()
        End If
    End Sub

    ''' <summary>
    ''' Enter on the button moves focus into the grid, and Up returns to the website box.
    ''' </summary>
    Private Sub btnAddVendor_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles btnAddVendor.KeyDown
        If e.KeyCode = Keys.Enter Then
            dgvVendor.Select()
        ElseIf e.KeyCode = Keys.Up Then
            txtWebsite.Select()
        End If
    End Sub

    ''' <summary>
    ''' The grid's KeyDown runs before the grid moves its current cell, so current index plus or
    ''' minus one is the row the arrow key is about to select, and that row is loaded into the
    ''' fields. At the first or last row that index is outside the grid, EditVendor's own catch
    ''' swallows the error, and the fields stay as they were. PageUp jumps back to the website box.
    ''' </summary>
    Private Sub dgvVendor_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dgvVendor.KeyDown
        Try
            If e.KeyCode = Keys.Down Then
                Dim nextIndex As Integer = dgvVendor.CurrentCell.RowIndex + 1
                EditVendor(nextIndex)
            ElseIf e.KeyCode = Keys.Up Then
                Dim nextIndex As Integer = dgvVendor.CurrentCell.RowIndex - 1
                EditVendor(nextIndex)
            ElseIf e.KeyCode = Keys.PageUp Then
                txtWebsite.Select()
            End If
        Catch ex As Exception
        End Try
    End Sub

    '----------------------------------Customer Form-------------------------------------
    Private Sub ClearFieldsCust()
        fldCustomerID.Text = ReturnNewCustomerID()
        editCust = False
        lblValidationCust.Visible = False
        btnAddCustomer.Text = "Add"
        lblCustHead.Text = "Add Customer"
        txtCustomerName.Text = ""
        txtCustAcc.Text = ""
        txtCustContact.Text = ""
        txtCustCity.Text = ""
        txtCustFax.Text = ""
        txtCustEmail.Text = ""
    End Sub

    ''' <summary>
    ''' Same scheme as ReturnNewVendorID over Customers.CustomerID, starting at 2001; for example, a
    ''' highest stored id of 2007 gives 2008.
    ''' </summary>
    Private Function ReturnNewCustomerID() As Integer
        Dim ID As Integer = 2001
        Try
            Dim conInfo As New OleDbConnection(My.Settings.dbRalviNexConnectionString)
            conInfo.Open()

            Dim cmdCustomerInfo As OleDbCommand
            Dim strCustomerInfo As String

            strCustomerInfo = "SELECT CustomerID FROM Customers"
            cmdCustomerInfo = New OleDbCommand(strCustomerInfo, conInfo)
            Dim dr As OleDbDataReader = cmdCustomerInfo.ExecuteReader()
            While dr.Read()
                If dr.HasRows Then
                    strCustomerInfo = "SELECT MAX(CustomerID)+1 from Customers"
                    Dim cmdID As New OleDbCommand(strCustomerInfo, conInfo)
                    ID = CInt(cmdID.ExecuteScalar)
                    Exit While
                End If
            End While
            dr.Close()
            conInfo.Close()
        Catch ex As Exception
            MsgBox(ex.ToString, MsgBoxStyle.Exclamation, "Corvano - Point of Sale")
        End Try
        Return ID
    End Function

    ''' <summary>
    ''' Reports through customerExist whether any stored customer Name equals txtCustomerName
    ''' ignoring case; the caller must reset the field to False first.
    ''' </summary>
    Private Function CheckCustomer() As Boolean
        Try
            Dim conInfo As New OleDbConnection(My.Settings.dbRalviNexConnectionString)
            conInfo.Open()

            Dim cmdCustomerInfo As OleDbCommand
            Dim strCustomerInfo As String

            strCustomerInfo = "SELECT Name FROM Customers"
            cmdCustomerInfo = New OleDbCommand(strCustomerInfo, conInfo)
            Dim dr As OleDbDataReader = cmdCustomerInfo.ExecuteReader()
            While dr.Read()
                If dr(0).ToString.ToUpper = txtCustomerName.Text.ToUpper Then
                    customerExist = True
                    Exit While
                End If
            End While
            conInfo.Close()
            cmdCustomerInfo.Dispose()
        Catch ex As Exception
            MsgBox(ex.ToString, MsgBoxStyle.Exclamation, "Corvano - Point of Sale")
        End Try
        Return customerExist
    End Function

    ''' <summary>
    ''' Loads customer row gvRowIndex into the boxes and sets update mode, with columns read in the
    ''' order id, name, account, contact, fax, city, email. Unlike EditVendor it makes no cash-row
    ''' check, so callers filter the "- Cash Sale -" row. A bad index is swallowed and leaves the
    ''' boxes unchanged.
    ''' </summary>
    Private Sub EditCustomer(ByVal gvRowIndex As Integer)
        Try
            editCust = True
            btnAddCustomer.Text = "Update"
            lblCustHead.Text = "Update Customer Info"

            fldCustomerID.Text = dgvCustomers.Rows(gvRowIndex).Cells(0).Value.ToString()
            txtCustomerName.Text = dgvCustomers.Rows(gvRowIndex).Cells(1).Value.ToString()
            txtCustAcc.Text = dgvCustomers.Rows(gvRowIndex).Cells(2).Value.ToString()
            txtCustContact.Text = dgvCustomers.Rows(gvRowIndex).Cells(3).Value.ToString()
            txtCustFax.Text = dgvCustomers.Rows(gvRowIndex).Cells(4).Value.ToString()
            txtCustCity.Text = dgvCustomers.Rows(gvRowIndex).Cells(5).Value.ToString()
            txtCustEmail.Text = dgvCustomers.Rows(gvRowIndex).Cells(6).Value.ToString()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Inserts a new Customers row with the id from fldCustomerID, then clears the tab, which moves
    ''' the id on by one, and refills the grid. The email box is stored in the Website column.
    ''' </summary>
    Private Sub AddCustomer()
        Try
            lblValidation.Visible = False

            Dim com As New OleDbCommand
            Dim con As New OleDbConnection(My.Settings.dbRalviNexConnectionString)
            con.Open()
            com.Connection = con

            Dim str As String
            ' Values are bound by position, so the AddWithValue order below follows this VALUES
            ' list.
            str = "INSERT INTO Customers (CustomerID, Name, Contact, FaxNo, Website, City, AccountNo) VALUES (@CustomerID, @Name, @Telephone, " & _
                "@Fax, @Website, @City, @AccountNo)"
            com.CommandText = str

            com.Parameters.AddWithValue("@CustomerID", Convert.ToInt32(fldCustomerID.Text))
            com.Parameters.AddWithValue("@Name", txtCustomerName.Text)
            com.Parameters.AddWithValue("@Telephone", txtCustContact.Text)
            com.Parameters.AddWithValue("@Fax", txtCustFax.Text)
            com.Parameters.AddWithValue("@Website", txtCustEmail.Text)
            com.Parameters.AddWithValue("@City", txtCustCity.Text)
            com.Parameters.AddWithValue("@AccountNo", txtCustAcc.Text)

            com.ExecuteNonQuery()
            con.Close()
            con.Dispose()
            MsgBox("Customer " & txtCustomerName.Text & " has been registered successfully", MsgBoxStyle.Information, "Corvano - Point of Sale")
            ClearFieldsCust()
            CustomersTableAdapter.Fill(DbRalviNexDataSet.Customers)

            txtCustomerName.Select()
        Catch ex As Exception
            MsgBox(ex.ToString, MsgBoxStyle.Exclamation, "Corvano - Point of Sale")
        End Try
    End Sub

    ''' <summary>
    ''' Updates the Customers row whose id is in grid row gvRowIndex2, then writes the new name into
    ''' SaleInvoice.CustomerName and Ledger.VendorName rows that carry the same id. The parameter
    ''' list is cleared before each later statement because the command object is reused.
    ''' </summary>
    Private Sub UpdateCustomerByFields()
        Try
            Dim cid As Integer = Convert.ToInt32(dgvCustomers.Rows(gvRowIndex2).Cells(0).Value.ToString)
            Dim com As New OleDbCommand
            Dim con As New OleDbConnection(My.Settings.dbRalviNexConnectionString)
            con.Open()
            com.Connection = con
            Dim str As String

            str = "UPDATE Customers SET Name = @Name, Contact = @Telephone, FaxNo = @Fax, Website = @Website, City = @City, AccountNo = @AccountNo WHERE CustomerID =" & _
                " @Cid"
            com.CommandText = str
            com.Parameters.AddWithValue("@Name", txtCustomerName.Text)
            com.Parameters.AddWithValue("@Telephone", txtCustContact.Text)
            com.Parameters.AddWithValue("@Fax", txtCustFax.Text)
            com.Parameters.AddWithValue("@Website", txtCustEmail.Text)
            com.Parameters.AddWithValue("@City", txtCustCity.Text)
            com.Parameters.AddWithValue("@AccountNo", txtCustAcc.Text)
            com.Parameters.AddWithValue("@Cid", cid)
            com.ExecuteNonQuery()

            str = "UPDATE SaleInvoice SET CustomerName = @CustomerName WHERE CustomerID = @Cid"
            com.CommandText = str
            com.Parameters.Clear()
            com.Parameters.AddWithValue("@CustomerName", txtCustomerName.Text)
            com.Parameters.AddWithValue("@Cid", cid)
            com.ExecuteNonQuery()

            str = "UPDATE Ledger SET VendorName = @VendorName WHERE VenderID = @Cid"
            com.CommandText = str
            com.Parameters.Clear()
            com.Parameters.AddWithValue("@VendorName", txtCustomerName.Text)
            com.Parameters.AddWithValue("@Cid", cid)
            com.ExecuteNonQuery()

            con.Close()
            con.Dispose()

            ' After the refill the edited row is selected again by its old index, then the boxes
            ' are cleared for a new entry.
            CustomersTableAdapter.Fill(DbRalviNexDataSet.Customers)
            dgvCustomers.ClearSelection()
            dgvCustomers.Rows(gvRowIndex2).Selected = True
            MsgBox("Customer information has been updated!", MsgBoxStyle.Information, "Corvano - Point of Sale")
            ClearFieldsCust()
            btnAddCustomer.Text = "Add"
            txtCustomerName.Select()
        Catch ex As Exception
            MsgBox(ex.ToString, MsgBoxStyle.Exclamation, "Corvano - Point of Sale")
        End Try
    End Sub

    ''' <summary>
    ''' Saves the customer tab, updating when editCust is set and otherwise inserting only when
    ''' CheckCustomer finds no matching name. Only name and contact are required, and as on the
    ''' vendor tab only an empty value or a single space is treated as missing.
    ''' </summary>
    Private Sub btnAddCustomer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddCustomer.Click
        If (txtCustomerName.Text <> " ") And (txtCustContact.Text <> " ") And (txtCustomerName.Text <> "") And _
            (txtCustContact.Text <> "") Then
            If editCust = True Then
                lblValidationCust.Visible = False
                UpdateCustomerByFields()
            Else
                customerExist = False
                If CheckCustomer() = False Then
                    AddCustomer()
                Else : MsgBox("Customer " & txtCustomerName.Text & " is already registered!", MsgBoxStyle.Exclamation, "Corvano - Point of Sale")
                End If
            End If
        Else : lblValidationCust.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' A click on any customer row except "- Cash Sale -" records its index and loads it for
    ''' editing; clicking the cash row clears the boxes.
    ''' </summary>
    Private Sub dgvCustomers_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvCustomers.CellClick
        If dgvCustomers.RowCount > 0 AndAlso dgvCustomers.CurrentRow.Cells(1).Value.ToString.Equals("- Cash Sale -") = False Then
            gvRowIndex2 = dgvCustomers.CurrentRow.Index
            EditCustomer(gvRowIndex2)
        ElseIf dgvCustomers.RowCount > 0 AndAlso dgvCustomers.CurrentRow.Cells(1).Value.ToString.Equals("- Cash Sale -") = True Then
            ClearFieldsCust()
        End If
    End Sub

    ''' <summary>
    ''' Enter steps through name, contact, account, fax, city and email; Up in each handler below
    ''' returns to the previous box.
    ''' </summary>
    Private Sub txtCustomerName_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtCustomerName.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtCustContact.Select()
        End If
    End Sub

    Private Sub txtCustContact_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtCustContact.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtCustAcc.Select()
        ElseIf e.KeyCode = Keys.Up Then
            txtCustomerName.Select()
        End If
    End Sub

    Private Sub txtCustAcc_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtCustAcc.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtCustFax.Select()
        ElseIf e.KeyCode = Keys.Up Then
            txtCustContact.Select()
        End If
    End Sub

    Private Sub txtCustFax_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtCustFax.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtCustCity.Select()
        ElseIf e.KeyCode = Keys.Up Then
            txtCustAcc.Select()
        End If
    End Sub

    Private Sub txtCustCity_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtCustCity.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtCustEmail.Select()
        ElseIf e.KeyCode = Keys.Up Then
            txtCustFax.Select()
        End If
    End Sub

    Private Sub txtCustEmail_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtCustEmail.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        ElseIf e.KeyCode = Keys.Up Then
            txtCustCity.Select()
        End If
    End Sub

    Private Sub btnAddCustomer_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles btnAddCustomer.KeyDown
        ' Here Down, not Enter, moves focus into the grid.
        If e.KeyCode = Keys.Down Then
            dgvCustomers.Select()
        ElseIf e.KeyCode = Keys.Up Then
            txtCustEmail.Select()
        End If
    End Sub

    ''' <summary>
    ''' As with the vendor grid, Up and Down load the row the grid is about to move to, and the edge
    ''' cases are swallowed. The cash-row test reads the row being left, so when the current row is
    ''' "- Cash Sale -", any key clears the boxes instead of loading the neighbour.
    ''' </summary>
    Private Sub dgvCustomers_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dgvCustomers.KeyDown
        Try
            If dgvCustomers.CurrentRow.Cells(1).Value.ToString.Equals("- Cash Sale -") = False Then
                If e.KeyCode = Keys.Down Then
                    Dim nextIndex As Integer = dgvCustomers.CurrentCell.RowIndex + 1
                    EditCustomer(nextIndex)
                ElseIf e.KeyCode = Keys.Up Then
                    Dim nextIndex As Integer = dgvCustomers.CurrentCell.RowIndex - 1
                    EditCustomer(nextIndex)
                ElseIf e.KeyCode = Keys.PageUp Then
                    txtCustEmail.Select()
                End If
            Else : ClearFieldsCust()
            End If
        Catch ex As Exception
        End Try
    End Sub

End Class
