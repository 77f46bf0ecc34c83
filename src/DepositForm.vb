Imports System
Imports system.Data.OleDb
Imports System.Drawing.Printing
Imports Microsoft.Reporting.WinForms
Public Class DepositForm

    '"Used to ppen this form from SaleInvoiceForm and BillForm."
    Private saleDeposit As Boolean 'True:open from salesInvoiceForm
    ''' <summary>
    ''' Set to True in DepositForm_Load once the Customers table returns a row, and never reset
    ''' afterwards.
    ''' </summary>
    Private loadCustomers As Boolean
    ''' <summary>
    ''' Set to True in DepositForm_Load once the VendorInfo table returns a row, and never reset
    ''' afterwards.
    ''' </summary>
    Private loadVendors As Boolean

    ''' <summary>
    ''' Empties the entry fields and resets the date to now; both Save and Reset use it.
    ''' </summary>
    Private Sub ClearFields()
        fldName.Text = ""
        fldAmount.Text = ""
        fldNarration.Text = ""
        fldDate.Value = System.DateTime.Now
    End Sub

    '"Fill combobox with vendor data from table VendorInfo in db."
    Private Sub DisplayVendors()
        ' Refills the VendorInfo table of the data set before fldName is pointed at
        ' VendorInfoBindingSource, so the combo shows current rows. CID becomes SelectedValue,
        ' which InsertDeposit reads as the vendor ID.
        VendorInfoTableAdapter.Fill(DbRalviNexDataSet.VendorInfo)

        fldName.DataSource = VendorInfoBindingSource
        fldName.DisplayMember = "CompanyName"
        fldName.ValueMember = "CID"
        lblPayee.Text = "Vendor"
        chkPayCash.Text = "Receive cash from Vendor"

    End Sub

    '"Fill combobox with customer data from table customer in db."
    Private Sub DisplayCustomers()
        ' Same pattern as DisplayVendors, but CustomerID becomes SelectedValue. The checkbox text
        ' changes here, but InsertDeposit reads chkPayCash only in the customer branch.
        CustomersTableAdapter.FillBy(DbRalviNexDataSet.Customers)
        fldName.DataSource = CustomersBindingSource
        fldName.DisplayMember = "Name"
        fldName.ValueMember = "CustomerID"
        lblPayee.Text = "Customer"
        chkPayCash.Text = "Pay cash to Customer"

    End Sub

    '"Insert values in Ledger table in db."
    Private Sub InsertDeposit()
        ' Stays 0 when the vendor branch sees "- Cash Purchase -", so such Ledger rows carry ID 0.
        Dim custID As Integer = 0

        Dim conn As System.Data.OleDb.OleDbConnection = Nothing
        Try
            Dim sql As String
            Dim cmd As System.Data.OleDb.OleDbCommand
            conn = New System.Data.OleDb.OleDbConnection(My.Settings.dbRalviNexConnectionString)

            conn.Open()

            If fldNarration.Text <> "" And fldAmount.Text <> "" And fldNarration.Text <> " " And fldAmount.Text <> " " Then

                ' The radio button, not saleDeposit, picks the target table, so a user can switch
                ' between customer and vendor after load.
                If rbtnCust.Checked = True Then

                    custID = Convert.ToInt32(fldName.SelectedValue)

                    If chkPayCash.Checked = True Then
                        ' Checked puts the amount in TotalAmount with CashReceived 0; unchecked
                        ' does the reverse. Balance is TotalAmount less CashReceived, so 500 gives
                        ' 500 or -500.
                        sql = "INSERT INTO SaleInvoice (InvoiceDate, CustomerName, CustomerID, Narration, TotalAmount, Discount, CashReceived, Balance, IsDeposit) " & _
                            " VALUES (?, ?, ?, ?, ?, 0, 0, ?, true)"
                    Else
                        sql = "INSERT INTO SaleInvoice (InvoiceDate, CustomerName, CustomerID, Narration, TotalAmount, Discount, CashReceived, Balance, IsDeposit) " & _
                            " VALUES (?, ?, ?, ?, 0, 0, ?, 0-?, true)"
                    End If

                    cmd = New System.Data.OleDb.OleDbCommand(sql, conn)
                    ' OleDb binds "?" placeholders by position, so these six adds must follow the
                    ' placeholder order. Both SQL variants take exactly six values, with the
                    ' amount used twice. The date is passed as its string form.
                    cmd.Parameters.AddWithValue("?", CStr(fldDate.Value))
                    cmd.Parameters.AddWithValue("?", fldName.Text)
                    cmd.Parameters.AddWithValue("?", custID)
                    cmd.Parameters.AddWithValue("?", fldNarration.Text)
                    cmd.Parameters.AddWithValue("?", Convert.ToDouble(fldAmount.Text))
                    cmd.Parameters.AddWithValue("?", Convert.ToDouble(fldAmount.Text))

                Else
                    If fldName.Text <> "- Cash Purchase -" Then
                        custID = Convert.ToInt32(fldName.SelectedValue)
                    End If
                    ' Vendor deposits always post the amount to Credit with Debit 0; chkPayCash is
                    ' ignored here.
                    sql = "INSERT INTO Ledger (VendorName, VenderID, LedgerDate, Narration, Debit, Credit) " & _
                    "VALUES (?, ?, ?, ?, 0, ?)"
                    cmd = New System.Data.OleDb.OleDbCommand(sql, conn)
                    cmd.Parameters.AddWithValue("?", fldName.Text)
                    cmd.Parameters.AddWithValue("?", custID)
                    cmd.Parameters.AddWithValue("?", CStr(fldDate.Value))
                    cmd.Parameters.AddWithValue("?", fldNarration.Text)
                    cmd.Parameters.AddWithValue("?", Convert.ToDouble(fldAmount.Text))
                End If
                cmd.ExecuteNonQuery()
                ' The Finally block closes the connection again; Close on an already closed
                ' connection does nothing.
                conn.Close()
                ClearFields()
                MsgBox("Cash Deposited to Party Ledger!", vbInformation, "Ixrodor - Point of Sale")
            Else
                MsgBox("Please enter values in fields!", vbInformation, "Ixrodor - Point of Sale")
            End If
        Catch ex As Exception
            MsgBox(ex.ToString, vbExclamation, "Ixrodor - Point of Sale")
        Finally
            If conn IsNot Nothing Then conn.Close()
        End Try
    End Sub

    Private Sub DepositForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' This connection is opened and closed in either branch, but only if no exception occurs
        ' before Close.
        Dim objCon As New OleDbConnection(My.Settings.dbRalviNexConnectionString)
        Dim objDataReader As OleDbDataReader
        Dim objCmdSelect As OleDbCommand
        Dim strSelect As String

        ' The customer branch runs only when saleDeposit is True; any other value checks vendors
        ' instead.
        saleDeposit = PubVar.saleDeposit 'True:open from salesInvoiceForm
        Try
            If saleDeposit = True Then 'check rbCust CheckedChanged event

                objCon.Open()

                'check if there exist records in Customers table
                strSelect = "SELECT CustomerID FROM Customers"
                objCmdSelect = New OleDbCommand(strSelect, objCon)

                objDataReader = objCmdSelect.ExecuteReader()

                ' HasRows is always True once Read succeeds, so the loop stops on the first row.
                ' With zero rows, loadCustomers stays False.
                Do While objDataReader.Read()
                    If objDataReader.HasRows Then
                        loadCustomers = True  'cust exists
                        Exit Do
                    End If
                Loop

                objDataReader.Close()
                objCon.Close()
                'check if there exist records in Customers table ends here

                If loadCustomers = True Then
                    ' Checking the radio button raises rbtnCust_CheckedChanged, which fills the
                    ' combo. If no customer exists, nothing is bound.
                    rbtnCust.Checked = True
                End If

            Else
                objCon.Open()

                'check if there exist records in VendorInfo table
                strSelect = "SELECT CID FROM VendorInfo"
                objCmdSelect = New OleDbCommand(strSelect, objCon)

                objDataReader = objCmdSelect.ExecuteReader()
                Do While objDataReader.Read()
                    If objDataReader.HasRows Then
                        loadVendors = True  'vndrs exists
                        Exit Do
                    End If
                Loop

                objDataReader.Close()
                objCon.Close()
                'check if there exist records in VendorInfo table ends here

                If loadVendors = True Then
                    rbtnVendor.Checked = True  'display vendors from vendorInfo table
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.ToString, vbExclamation, "Ixrodor - Point of Sale")
        End Try

    End Sub

    ''' <summary>
    ''' Runs on any change of Checked, including when the button becomes unchecked, so
    ''' DisplayCustomers can run more than once.
    ''' </summary>
    Private Sub rbtnCust_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnCust.CheckedChanged
        DisplayCustomers()
    End Sub

    ''' <summary>
    ''' Like rbtnCust_CheckedChanged, this also fires when the button is unchecked.
    ''' </summary>
    Private Sub rbtnVendor_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnVendor.CheckedChanged
        DisplayVendors()
    End Sub

    Private Sub BtnSavee_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSavee.Click
        InsertDeposit()
    End Sub

    Private Sub btnReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReset.Click
        ClearFields()
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' Disposing the form closes it.
        Me.Dispose()
    End Sub

    Private Sub fldName_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles fldName.KeyDown
        Dim index As Integer

        ' KeyDown fires before the pressed character reaches the text. The match therefore uses
        ' the text typed so far, and a miss returns -1, which clears the selection.
        index = fldName.FindString(fldName.Text)
        fldName.SelectedIndex = index

        If e.KeyCode = Keys.Enter Then
            fldDate.Select()
        End If

    End Sub

    Private Sub fldDate_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles fldDate.KeyDown
        If e.KeyCode = Keys.Enter Then
            fldNarration.Select()
        ElseIf e.KeyCode = Keys.Up Then
            fldName.Select()
        End If
    End Sub

    Private Sub fldNarration_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles fldNarration.KeyDown
        If e.KeyCode = Keys.Enter Then
            fldAmount.Select()
        ElseIf e.KeyCode = Keys.Up Then
            fldDate.Select()
        End If
    End Sub

    Private Sub fldAmount_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles fldAmount.KeyDown
        ' Swallows any error that SendKeys raises.
        On Error Resume Next

        If e.KeyCode = Keys.Enter Then
            ' Sends Tab, so focus moves to the next control in tab order rather than to a named
            ' field.
            SendKeys.Send("{tab}")
        ElseIf e.KeyCode = Keys.Up Then
            fldNarration.Select()
        End If
    End Sub

    Private Sub fldAmount_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles fldAmount.KeyPress
        ' Keys.Delete converts to character 46, the period, so a decimal point is accepted.
        ' Keys.Back converts to the backspace character. Pasted text is not filtered by this
        ' handler.
        If (Char.IsDigit(e.KeyChar) OrElse e.KeyChar = Convert.ToChar(Keys.Delete)) OrElse e.KeyChar = Convert.ToChar(Keys.Back) Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    Private Sub BtnSavee_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles BtnSavee.KeyDown
        ' Up from Save returns to the amount field, ending the backward chain that runs Amount,
        ' Narration, Date, Name.
        If e.KeyCode = Keys.Up Then
            fldAmount.Select()
        End If
    End Sub

End Class
