' Wires the invoice form's controls together. Product name, company and model combos cascade: each
' selection reloads the next combo from a table adapter, filtered by the texts chosen so far, and
' the model's choice fills the specs list. The mode combo and the two radio buttons decide whether
' the customer combo is free text (walk-in) or bound to customers or vendors, and whether cash
' received can be edited. Menu handlers print or resize the invoice. The KeyDown handlers chain
' focus from customer fields through product combos, specs, both grids, discount and cash to Save.
' While resetClick is True, the name and company handlers skip their reloads.
Partial Public Class invoiceForm
    Inherits System.Windows.Forms.Form

#Region "Item Combos"
#Region "Methods to load Combo Items"
    Private Sub fldProductName_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles fldProductName.SelectedIndexChanged
        If resetClick = False Then
            Me.fldProductCompany.DataSource = Me.ProductCompanyBindingSource
            Me.fldProductCompany.ValueMember = "NIC"
            Me.fldProductCompany.DisplayMember = "ProductCompany"
            ' The combo is bound before FillBy, so the rows for the chosen product name show up in
            ' it as soon as the table is filled.
            Me.ProductCompanyTableAdapter.FillBy(Me.DbRalviNexDataSet.ProductCompany, fldProductName.Text)
        End If
    End Sub
    Private Sub fldProductCompany_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles fldProductCompany.SelectedIndexChanged
        If resetClick = False Then
            Me.fldProductModel.DataSource = Me.ProductModelsBindingSource
            Me.fldProductModel.ValueMember = "MID"
            Me.fldProductModel.DisplayMember = "ProductModel"
            ' Models are filtered by the product name and company texts together, so the same
            ' model name under another company is not listed.
            Me.ProductModelsTableAdapter.FillBy(Me.DbRalviNexDataSet.ProductModels, fldProductName.Text, fldProductCompany.Text)
        End If
    End Sub
    ''' <summary>
    ''' Unlike the two handlers above, this one has no resetClick check and always reloads the specs
    ''' list.
    ''' </summary>
    Private Sub fldProductModel_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles fldProductModel.SelectedIndexChanged
        Me.listBoxProdSpecs.DataSource = Me.ProductSpecsBindingSource
        Me.listBoxProdSpecs.DisplayMember = "OtherDetails"
        Me.ProductSpecsTableAdapter.FillBy(Me.DbRalviNexDataSet.ProductSpecs, fldProductName.Text, fldProductCompany.Text, fldProductModel.Text)

    End Sub
#End Region 'Methods to load Combo Items

#End Region 'Item Combos

    ''' <summary>
    ''' Index 0 is walk-in customer mode and index 1 is vendor mode. rbtnChecked is set to False
    ''' here and back to True only by the walk-in radio handler.
    ''' </summary>
    Private Sub comboBoxProdMode_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles comboBoxProdMode.SelectedIndexChanged
        rbtnChecked = False
        If comboBoxProdMode.SelectedIndex = 0 Then
            ' Checking the walk-in button runs its CheckedChanged handler only if the button was
            ' not already checked.
            rbtnCustWalkin.Checked = True
        ElseIf comboBoxProdMode.SelectedIndex = 1 Then
            ' Bound and filled here, because rbtnCustReg_CheckedChanged does not run if the button
            ' was already checked.
            fldCustomerName.DataSource = VendorInfoBindingSource
            fldCustomerName.ValueMember = "CID"
            fldCustomerName.DisplayMember = "CompanyName"
            Me.VendorInfoTableAdapter.FillBy(Me.DbRalviNexDataSet.VendorInfo)
            fldCustomerName.Refresh()

            lblCustVendor.Text = "Vendor"
            rbtnCustReg.Checked = True
        End If
    End Sub
    Private Sub btnAddItem_Click(sender As System.Object, e As System.EventArgs) Handles btnAddItem.Click
        AddItemFromCombos()
    End Sub
    Private Sub fldCashReceived_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles fldCashReceived.KeyPress
        ' Setting e.Handled to True drops the keystroke. For example, "5", "." and Backspace reach
        ' the box, but "a" or "-" never appear.
        If Char.IsDigit(e.KeyChar) OrElse e.KeyChar = Convert.ToChar(Keys.Back) OrElse e.KeyChar = Convert.ToChar(".") Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Uses the same digits, period and Backspace filter as fldCashReceived_KeyPress.
    ''' </summary>
    Private Sub fldDisAmount_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles fldDisAmount.KeyPress
        If Char.IsDigit(e.KeyChar) OrElse e.KeyChar = Convert.ToChar(Keys.Back) OrElse e.KeyChar = Convert.ToChar(".") Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' Toggles the column at index 6 (the seventh column), so the grid's column order must keep
    ''' that column at this position.
    ''' </summary>
    Private Sub PictureBox1_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox1.Click
        If Me.DataGridView1.Columns.Item(6).Visible = True Then
            Me.DataGridView1.Columns.Item(6).Visible = False
        Else
            Me.DataGridView1.Columns.Item(6).Visible = True
        End If

    End Sub


    ''' <summary>
    ''' Walk-in mode: the customer combo is unbound so a name can be typed freely. Both branches
    ''' clear the DataSource, and only the label text depends on the mode.
    ''' </summary>
    Private Sub rbtnCustWalkin_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles rbtnCustWalkin.CheckedChanged

        rbtnChecked = True

        If Me.comboBoxProdMode.SelectedIndex = 0 Then
            Me.fldCustomerName.DataSource = Nothing
            Me.fldCustomerName.Refresh()
            lblCustVendor.Text = "Customer"
        Else
            Me.fldCustomerName.DataSource = Nothing
            Me.fldCustomerName.Refresh()
            lblCustVendor.Text = "Vendor"
        End If

        ' DropDown style allows free text, unlike the DropDownList style set for registered
        ' customers.
        fldCustomerName.DropDownStyle = ComboBoxStyle.DropDown

        Me.fldCashReceived.Text = ""
        Me.fldCashReceived.Enabled = True
        fldCashReceived.BackColor = Color.FromName("InactiveBorder")
    End Sub

    ''' <summary>
    ''' This handler does not test Checked, so it also runs when the button becomes unchecked. It
    ''' binds customers in mode 0 and vendors otherwise.
    ''' </summary>
    Private Sub rbtnCustReg_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles rbtnCustReg.CheckedChanged

        If Me.comboBoxProdMode.SelectedIndex = 0 Then

            Me.fldCustomerName.DataSource = Me.CustomersBindingSource
            Me.fldCustomerName.ValueMember = "CustomerID"
            Me.fldCustomerName.DisplayMember = "Name"
            Me.CustomersTableAdapter.FillBy(Me.DbRalviNexDataSet.Customers)
            fldCustomerName.Refresh()
            lblCustVendor.Text = "Customer"
        Else
            Me.fldCustomerName.DataSource = Me.VendorInfoBindingSource
            Me.fldCustomerName.ValueMember = "CID"
            Me.fldCustomerName.DisplayMember = "CompanyName"
            Me.VendorInfoTableAdapter.FillBy(Me.DbRalviNexDataSet.VendorInfo)
            fldCustomerName.Refresh()
            lblCustVendor.Text = "Vendor"
        End If
        ' DropDownList limits the entry to names loaded from the table.
        fldCustomerName.DropDownStyle = ComboBoxStyle.DropDownList

        ' Registered buyers pay nothing in cash here, so cash received is fixed at "0.00" and
        ' locked.
        Me.fldCashReceived.Text = "0.00"
        Me.fldCashReceived.Enabled = False
        fldCashReceived.BackColor = Color.Tomato

    End Sub

    ''' <summary>
    ''' Printing needs CheckInvoice to pass. A complete form is saved first, then the report is
    ''' shown. An incomplete form shows the report without saving.
    ''' </summary>
    Private Sub PrintInvoiceToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles PrintInvoiceToolStripMenuItem.Click
        Dim printfunc As MyFunctions = New MyFunctions

        If printfunc.CheckInvoice Then
            ' Uses And rather than AndAlso, so every check runs. Only "" and a single space count
            ' as blank, so a value of two spaces passes.
            If fldCustomerName.Text <> "" And fldCashReceived.Text <> "" And fldCustomerName.Text <> " " And fldCashReceived.Text <> " " And DataGridView1.Rows.Count > 0 Then

                InvoiceInsert()
                ClearFields()
                ' ClearFields runs before this parse, so it must leave fldInvoiceNo holding a
                ' number, or Integer.Parse throws. The report reads the number of the invoice just
                ' saved from PubVar.invNumber.
                PubVar.invNumber = Integer.Parse(Me.fldInvoiceNo.Text)

                Call ReportViewer.Show()
                ' The next invoice number is fetched only after the report is shown, so the report
                ' still sees the saved number.
                Me.fldInvoiceNo.Text = ReturnInvoiceNo()
            Else
                Call ReportViewer.Show()
            End If
        Else
            MsgBox("There are no Invoices to print! Create an Invoice first", MsgBoxStyle.Information, "Ixrodor - Point of Sale")
        End If
    End Sub

    Private Sub FullPageToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FullPageToolStripMenuItem.Click
        ' The menu item's Text is passed as the size key, so renaming the item changes what
        ' ChangeInvoiceSize receives. All items are unchecked before this one is checked, so they
        ' behave like a radio group.
        ChangeInvoiceSize(FullPageToolStripMenuItem.Text)
        UncheckToolMenuItems()
        FullPageToolStripMenuItem.Checked = True
    End Sub

    Private Sub HalfPageToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles HalfPageToolStripMenuItem.Click
        ChangeInvoiceSize(HalfPageToolStripMenuItem.Text)
        UncheckToolMenuItems()
        HalfPageToolStripMenuItem.Checked = True
    End Sub

    Private Sub ReceiptToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ReceiptToolStripMenuItem.Click
        ChangeInvoiceSize(ReceiptToolStripMenuItem.Text)
        UncheckToolMenuItems()
        ReceiptToolStripMenuItem.Checked = True
    End Sub

    Private Sub BlankHalfPageToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BlankHalfPageToolStripMenuItem.Click
        ChangeInvoiceSize(BlankHalfPageToolStripMenuItem.Text)
        UncheckToolMenuItems()
        BlankHalfPageToolStripMenuItem.Checked = True
    End Sub

#Region "Invoice Controls Keypress Handlers"
    ''' <summary>
    ''' Enter skips to dataEntry when the contact number box is disabled. Up and Down step the
    ''' selection through ChangeComboBoxIndex and keep the list open.
    ''' </summary>
    Private Sub fldCustomerName_KeyDown(sender As Object, e As KeyEventArgs) Handles fldCustomerName.KeyDown
        If e.KeyCode = Keys.Enter Then
            If fldContactNo.Enabled = True Then
                fldContactNo.Select()
            Else
                dataEntry.Select()
            End If
        ElseIf e.KeyCode = Keys.Up Or e.KeyCode = Keys.Down Then
            ChangeComboBoxIndex(fldCustomerName)
            fldCustomerName.DroppedDown = True
        End If
    End Sub

    Private Sub fldContactNo_KeyDown(sender As Object, e As KeyEventArgs) Handles fldContactNo.KeyDown
        If e.KeyCode = Keys.Enter Then
            fldCity.Select()
        ElseIf e.KeyCode = Keys.Up Then
            fldCustomerName.Select()
        End If
    End Sub
    Private Sub fldCity_KeyDown(sender As Object, e As KeyEventArgs) Handles fldCity.KeyDown
        If e.KeyCode = Keys.Enter Then
            dataEntry.Select()
        ElseIf e.KeyCode = Keys.Up Then
            fldContactNo.Select()
        End If
    End Sub

    ''' <summary>
    ''' Going up lands on fldCity when it is enabled and otherwise jumps straight back to the
    ''' customer name.
    ''' </summary>
    Private Sub dataEntry_KeyDown(sender As Object, e As KeyEventArgs) Handles dataEntry.KeyDown
        If e.KeyCode = Keys.Down Then
            fldProductName.Select()
        ElseIf e.KeyCode = Keys.Up Then
            If fldCity.Enabled Then
                fldCity.Focus()
            Else
                fldCustomerName.Select()
            End If
        End If
    End Sub

    ''' <summary>
    ''' ChangeComboBoxIndex and the dropdown run on every key, Enter and Left included, before the
    ''' key itself is checked.
    ''' </summary>
    Private Sub fldProductName_KeyDown(sender As Object, e As KeyEventArgs) Handles fldProductName.KeyDown
        ChangeComboBoxIndex(fldProductName)

        fldProductName.DroppedDown = True
        If e.KeyCode = Keys.Enter Then
            ' With a single product the companies are filled directly, reusing only the FillBy
            ' from fldProductName_SelectedIndexChanged without rebinding the company combo.
            If fldProductName.Items.Count = 1 Then
                Me.ProductCompanyTableAdapter.FillBy(Me.DbRalviNexDataSet.ProductCompany, fldProductName.Text)
            End If
            fldProductCompany.Select()
        ElseIf e.KeyCode = Keys.Left Then
            dataEntry.Select()
        End If
    End Sub

    Private Sub fldProductCompany_KeyDown(sender As Object, e As KeyEventArgs) Handles fldProductCompany.KeyDown
        ChangeComboBoxIndex(fldProductCompany)

        fldProductCompany.DroppedDown = True
        If e.KeyCode = Keys.Enter Then
            ' With a single company, Enter fills the models directly using the same name and
            ' company filter as the SelectedIndexChanged handler.
            If fldProductCompany.Items.Count = 1 Then
                Me.ProductModelsTableAdapter.FillBy(Me.DbRalviNexDataSet.ProductModels, fldProductName.Text, fldProductCompany.Text)
            End If
            fldProductModel.Select()
        ElseIf e.KeyCode = Keys.Left Then
            fldProductName.Select()
        End If
    End Sub

    Private Sub fldProductModel_KeyDown(sender As Object, e As KeyEventArgs) Handles fldProductModel.KeyDown
        ChangeComboBoxIndex(fldProductModel)

        fldProductModel.DroppedDown = True
        If e.KeyCode = Keys.Enter Then
            ' With a single model, Enter binds and fills the specs list the same way
            ' fldProductModel_SelectedIndexChanged does.
            If fldProductModel.Items.Count = 1 Then
                Me.listBoxProdSpecs.DataSource = Me.ProductSpecsBindingSource
                Me.listBoxProdSpecs.DisplayMember = "OtherDetails"
                Me.ProductSpecsTableAdapter.FillBy(Me.DbRalviNexDataSet.ProductSpecs, fldProductName.Text, fldProductCompany.Text, fldProductModel.Text)
            End If
            listBoxProdSpecs.Select()
        ElseIf e.KeyCode = Keys.Left Then
            fldProductCompany.Select()
        End If
    End Sub

    ''' <summary>
    ''' Enter adds the current combo selection as an invoice item, the same action as btnAddItem.
    ''' Right moves to the items grid and Left goes back to the model combo.
    ''' </summary>
    Private Sub listBoxProdSpecs_KeyDown(sender As Object, e As KeyEventArgs) Handles listBoxProdSpecs.KeyDown
        If e.KeyCode = Keys.Enter Then
            AddItemFromCombos()
        ElseIf e.KeyCode = Keys.Right Then
            DataGridView1.Select()
        ElseIf e.KeyCode = Keys.Left Then
            fldProductModel.Select()
        End If
    End Sub

    Private Sub DataGridView1_KeyDown(sender As Object, e As KeyEventArgs) Handles DataGridView1.KeyDown

        ' DisplaySerials runs on every key pressed in the grid, before the key is checked.
        DisplaySerials()

        If e.KeyCode = Keys.S Then
            DataGridView2.Select()
        ElseIf e.KeyCode = Keys.PageDown Then
            listBoxProdSpecs.Select()
        End If
    End Sub

    ''' <summary>
    ''' U updates the price. S toggles the check cell in column 0: DBNull becomes True, True becomes
    ''' False and False becomes True. CurrentRow is checked for Nothing only on the S path.
    ''' </summary>
    Private Sub DataGridView2_KeyDown(sender As Object, e As KeyEventArgs) Handles DataGridView2.KeyDown
        If e.KeyCode = Keys.U Then
            UpdatePrice()
        ElseIf e.KeyCode = Keys.S AndAlso DataGridView2.CurrentRow IsNot Nothing Then
            If IsDBNull(DataGridView2.CurrentRow.Cells(0).Value) Then
                DataGridView2.CurrentRow.Cells(0).Value = True
            ElseIf DataGridView2.CurrentRow.Cells(0).Value Then
                DataGridView2.CurrentRow.Cells(0).Value = False
            ElseIf Not DataGridView2.CurrentRow.Cells(0).Value Then
                DataGridView2.CurrentRow.Cells(0).Value = True
            End If
        ElseIf e.KeyCode = Keys.PageDown Then
            fldDisAmount.Select()
        ElseIf e.KeyCode = Keys.PageUp Then
            DataGridView1.Select()
        End If
    End Sub

    Private Sub fldDisAmount_KeyDown(sender As Object, e As KeyEventArgs) Handles fldDisAmount.KeyDown
        ' With On Error Resume Next, an error while moving focus is ignored and the key press
        ' simply ends.
        On Error Resume Next

        If e.KeyCode = Keys.Enter Then
            fldCashReceived.Select()
        ElseIf e.KeyCode = Keys.Up Then
            DataGridView2.Focus()
        End If

    End Sub

    Private Sub fldCashReceived_KeyDown(sender As Object, e As KeyEventArgs) Handles fldCashReceived.KeyDown
        On Error Resume Next

        ' Enter and Down both move to the Save button, and Up returns to the discount box.
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Down Then
            btnSave.Focus()
        ElseIf e.KeyCode = Keys.Up Then
            fldDisAmount.Select()
        End If
    End Sub
#End Region ' Invoice Controls Keypress Handlers

End Class
