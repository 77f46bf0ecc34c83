Partial Class addproductForm
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(addproductForm))
        Dim DataGridViewCellStyle62 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle63 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Label110.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label110.Location = New System.Drawing.Point(674, 149)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(92, 14)
        Me.Label110.TabIndex = 282
        Me.Label110.Text = "Return Amount"
        '
        'Label111
        '
        Me.Label111.AutoSize = True
        Me.Label111.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label111.Location = New System.Drawing.Point(360, 149)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(86, 14)
        Me.Label111.TabIndex = 281
        Me.Label111.Text = "Purchase Price"
        '
        'Label112
        '
        Me.Label112.AutoSize = True
        Me.Label112.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label112.Location = New System.Drawing.Point(34, 149)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(50, 14)
        Me.Label112.TabIndex = 279
        Me.Label112.Text = "Product"
        '
        'fldPrRetProd
        '
        Me.fldPrRetProd.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.fldPrRetProd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.fldPrRetProd.Location = New System.Drawing.Point(138, 145)
        Me.fldPrRetProd.MaxLength = 255
        Me.fldPrRetProd.Name = "fldPrRetProd"
        Me.fldPrRetProd.ReadOnly = True
        Me.fldPrRetProd.Size = New System.Drawing.Size(180, 22)
        Me.fldPrRetProd.TabIndex = 278
        Me.fldPrRetProd.TabStop = False
        '
        'Label113
        '
        Me.Label113.AutoSize = True
        Me.Label113.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label113.Location = New System.Drawing.Point(360, 121)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(86, 14)
        Me.Label113.TabIndex = 277
        Me.Label113.Text = "Purchase Date"
        '
        'Label114
        '
        Me.Label114.AutoSize = True
        Me.Label114.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label114.Location = New System.Drawing.Point(34, 121)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(66, 14)
        Me.Label114.TabIndex = 276
        Me.Label114.Text = "Product ID"
        '
        'Label115
        '
        Me.Label115.AutoSize = True
        Me.Label115.Font = New System.Drawing.Font("Segoe UI Semibold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label115.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.Label115.Location = New System.Drawing.Point(8, 80)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(140, 21)
        Me.Label115.TabIndex = 275
        Me.Label115.Text = "Returned Product"
        '
        'Label116
        '
        Me.Label116.AutoSize = True
        Me.Label116.Font = New System.Drawing.Font("Segoe UI Semibold", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label116.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.Label116.Location = New System.Drawing.Point(106, 243)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(145, 19)
        Me.Label116.TabIndex = 274
        Me.Label116.Text = "- Click to view details"
        '
        'dgvPurchaseRetProd
        '
        Me.dgvPurchaseRetProd.AllowUserToAddRows = False
        Me.dgvPurchaseRetProd.AllowUserToDeleteRows = False
        DataGridViewCellStyle62.BackColor = System.Drawing.Color.GhostWhite
        Me.dgvPurchaseRetProd.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle62
        Me.dgvPurchaseRetProd.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvPurchaseRetProd.AutoGenerateColumns = False
        Me.dgvPurchaseRetProd.BackgroundColor = System.Drawing.SystemColors.ButtonHighlight
        Me.dgvPurchaseRetProd.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dgvPurchaseRetProd.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.RaisedHorizontal
        Me.dgvPurchaseRetProd.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.dgvPurchaseRetProd.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvPurchaseRetProd.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn44, Me.DataGridViewTextBoxColumn45, Me.DataGridViewTextBoxColumn46, Me.DataGridViewTextBoxColumn47, Me.DataGridViewTextBoxColumn49, Me.PurchasePriceDataGridViewTextBoxColumn2, Me.ReturnDateDataGridViewTextBoxColumn1, Me.AmountReturnedDataGridViewTextBoxColumn1, Me.VendorInvoiceNoDataGridViewTextBoxColumn1, Me.CompanyNameDataGridViewTextBoxColumn, Me.DataGridViewTextBoxColumn50, Me.SerialNoDataGridViewTextBoxColumn1})
        Me.dgvPurchaseRetProd.DataSource = Me.PurchaseReturnBindingSource
        Me.dgvPurchaseRetProd.Location = New System.Drawing.Point(3, 272)
        Me.dgvPurchaseRetProd.Name = "dgvPurchaseRetProd"
        Me.dgvPurchaseRetProd.ReadOnly = True
        Me.dgvPurchaseRetProd.RowHeadersVisible = False
        Me.dgvPurchaseRetProd.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dgvPurchaseRetProd.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvPurchaseRetProd.Size = New System.Drawing.Size(980, 282)
        Me.dgvPurchaseRetProd.TabIndex = 273
        Me.dgvPurchaseRetProd.TabStop = False
        '
        'DataGridViewTextBoxColumn44
        '
        Me.DataGridViewTextBoxColumn44.DataPropertyName = "ProductID"
        Me.DataGridViewTextBoxColumn44.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn44.Name = "DataGridViewTextBoxColumn44"
        Me.DataGridViewTextBoxColumn44.ReadOnly = True
        Me.DataGridViewTextBoxColumn44.Width = 50
        '
        'DataGridViewTextBoxColumn45
        '
        Me.DataGridViewTextBoxColumn45.DataPropertyName = "ProductName"
        Me.DataGridViewTextBoxColumn45.HeaderText = "Product"
        Me.DataGridViewTextBoxColumn45.Name = "DataGridViewTextBoxColumn45"
        Me.DataGridViewTextBoxColumn45.ReadOnly = True
        '
        'DataGridViewTextBoxColumn46
        '
        Me.DataGridViewTextBoxColumn46.DataPropertyName = "ProductCompany"
        Me.DataGridViewTextBoxColumn46.HeaderText = "Manufacturer"
        Me.DataGridViewTextBoxColumn46.Name = "DataGridViewTextBoxColumn46"
        Me.DataGridViewTextBoxColumn46.ReadOnly = True
        '
        'DataGridViewTextBoxColumn47
        '
        Me.DataGridViewTextBoxColumn47.DataPropertyName = "ProductModel"
        Me.DataGridViewTextBoxColumn47.HeaderText = "Model"
        Me.DataGridViewTextBoxColumn47.Name = "DataGridViewTextBoxColumn47"
        Me.DataGridViewTextBoxColumn47.ReadOnly = True
        '
        'DataGridViewTextBoxColumn49
        '
        Me.DataGridViewTextBoxColumn49.DataPropertyName = "PurchaseDate"
        Me.DataGridViewTextBoxColumn49.HeaderText = "Purchase Date"
        Me.DataGridViewTextBoxColumn49.Name = "DataGridViewTextBoxColumn49"
        Me.DataGridViewTextBoxColumn49.ReadOnly = True
        '
        'PurchasePriceDataGridViewTextBoxColumn2
        '
        Me.PurchasePriceDataGridViewTextBoxColumn2.DataPropertyName = "PurchasePrice"
        Me.PurchasePriceDataGridViewTextBoxColumn2.HeaderText = "Purchase Price"
        Me.PurchasePriceDataGridViewTextBoxColumn2.Name = "PurchasePriceDataGridViewTextBoxColumn2"
        Me.PurchasePriceDataGridViewTextBoxColumn2.ReadOnly = True
        '
        'ReturnDateDataGridViewTextBoxColumn1
        '
        Me.ReturnDateDataGridViewTextBoxColumn1.DataPropertyName = "ReturnDate"
        Me.ReturnDateDataGridViewTextBoxColumn1.HeaderText = "Return Date"
        Me.ReturnDateDataGridViewTextBoxColumn1.Name = "ReturnDateDataGridViewTextBoxColumn1"
        Me.ReturnDateDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'AmountReturnedDataGridViewTextBoxColumn1
        '
        Me.AmountReturnedDataGridViewTextBoxColumn1.DataPropertyName = "AmountReturned"
        Me.AmountReturnedDataGridViewTextBoxColumn1.HeaderText = "Amount Returned"
        Me.AmountReturnedDataGridViewTextBoxColumn1.Name = "AmountReturnedDataGridViewTextBoxColumn1"
        Me.AmountReturnedDataGridViewTextBoxColumn1.ReadOnly = True
        Me.AmountReturnedDataGridViewTextBoxColumn1.Width = 110
        '
        'VendorInvoiceNoDataGridViewTextBoxColumn1
        '
        Me.VendorInvoiceNoDataGridViewTextBoxColumn1.DataPropertyName = "VendorInvoiceNo"
        Me.VendorInvoiceNoDataGridViewTextBoxColumn1.HeaderText = "Vndr. Inv #"
        Me.VendorInvoiceNoDataGridViewTextBoxColumn1.Name = "VendorInvoiceNoDataGridViewTextBoxColumn1"
        Me.VendorInvoiceNoDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'CompanyNameDataGridViewTextBoxColumn
        '
        Me.CompanyNameDataGridViewTextBoxColumn.DataPropertyName = "CompanyName"
        Me.CompanyNameDataGridViewTextBoxColumn.HeaderText = "Vendor"
        Me.CompanyNameDataGridViewTextBoxColumn.Name = "CompanyNameDataGridViewTextBoxColumn"
        Me.CompanyNameDataGridViewTextBoxColumn.ReadOnly = True
        '
        'DataGridViewTextBoxColumn50
        '
        Me.DataGridViewTextBoxColumn50.DataPropertyName = "Quantity"
        Me.DataGridViewTextBoxColumn50.HeaderText = "Qty"
        Me.DataGridViewTextBoxColumn50.Name = "DataGridViewTextBoxColumn50"
        Me.DataGridViewTextBoxColumn50.ReadOnly = True
        Me.DataGridViewTextBoxColumn50.Width = 50
        '
        'SerialNoDataGridViewTextBoxColumn1
        '
        Me.SerialNoDataGridViewTextBoxColumn1.DataPropertyName = "SerialNo"
        Me.SerialNoDataGridViewTextBoxColumn1.HeaderText = "Serial #"
        Me.SerialNoDataGridViewTextBoxColumn1.Name = "SerialNoDataGridViewTextBoxColumn1"
        Me.SerialNoDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'PurchaseReturnBindingSource
        '
        Me.PurchaseReturnBindingSource.DataMember = "PurchaseReturn"
        Me.PurchaseReturnBindingSource.DataSource = Me.DbRalviNexDataSet
        '
        'Label117
        '
        Me.Label117.AutoSize = True
        Me.Label117.Font = New System.Drawing.Font("Segoe UI Semibold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label117.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.Label117.Location = New System.Drawing.Point(8, 241)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(97, 21)
        Me.Label117.TabIndex = 272
        Me.Label117.Text = "Product List"
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.GroupBox4)
        Me.TabPage3.Controls.Add(Me.Label52)
        Me.TabPage3.Controls.Add(Me.Label22)
        Me.TabPage3.Controls.Add(Me.fldWrProdId)
        Me.TabPage3.Controls.Add(Me.Label54)
        Me.TabPage3.Controls.Add(Me.fldWrBarcode)
        Me.TabPage3.Controls.Add(Me.Label18)
        Me.TabPage3.Controls.Add(Me.fldWrQty)
        Me.TabPage3.Controls.Add(Me.Label57)
        Me.TabPage3.Controls.Add(Me.fldWrVendor)
        Me.TabPage3.Controls.Add(Me.Label58)
        Me.TabPage3.Controls.Add(Me.fldWrVendInv)
        Me.TabPage3.Controls.Add(Me.Label59)
        Me.TabPage3.Controls.Add(Me.fldWrPurchsDate)
        Me.TabPage3.Controls.Add(Me.Label60)
        Me.TabPage3.Controls.Add(Me.fldWrInvoiceId)
        Me.TabPage3.Controls.Add(Me.Label66)
        Me.TabPage3.Controls.Add(Me.fldWrSaleDate)
        Me.TabPage3.Controls.Add(Me.Label69)
        Me.TabPage3.Controls.Add(Me.fldWrCustName)
        Me.TabPage3.Controls.Add(Me.Label70)
        Me.TabPage3.Controls.Add(Me.fldWrCustCont)
        Me.TabPage3.Controls.Add(Me.Label71)
        Me.TabPage3.Controls.Add(Me.fldWrCustCity)
        Me.TabPage3.Controls.Add(Me.GroupBox2)
        Me.TabPage3.Controls.Add(Me.Label73)
        Me.TabPage3.Controls.Add(Me.fldWrClaimDate)
        Me.TabPage3.Controls.Add(Me.chkSentDate)
        Me.TabPage3.Controls.Add(Me.Label75)
        Me.TabPage3.Controls.Add(Me.fldWrRcvdDate)
        Me.TabPage3.Controls.Add(Me.chkRecvdDate)
        Me.TabPage3.Controls.Add(Me.Label76)
        Me.TabPage3.Controls.Add(Me.fldWrDelDate)
        Me.TabPage3.Controls.Add(Me.chkDelDate)
        Me.TabPage3.Controls.Add(Me.btnUpdateWarranty)
        Me.TabPage3.Controls.Add(Me.Label77)
        Me.TabPage3.Controls.Add(Me.Label53)
        Me.TabPage3.Controls.Add(Me.dgvWrntyProd)
        Me.TabPage3.ImageIndex = 4
        Me.TabPage3.Location = New System.Drawing.Point(4, 29)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(986, 557)
        Me.TabPage3.TabIndex = 5
        Me.TabPage3.Text = "  Warranty"
        Me.TabPage3.ToolTipText = "Claim warranty of sold products"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label82)
        Me.GroupBox4.Controls.Add(Me.Label97)
        Me.GroupBox4.Controls.Add(Me.Label98)
        Me.GroupBox4.Controls.Add(Me.comboBoxWrntyYear)
        Me.GroupBox4.Controls.Add(Me.comboBoxWrntyMonth)
        Me.GroupBox4.Controls.Add(Me.comboBoxInvNum)
        Me.GroupBox4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.Location = New System.Drawing.Point(11, 7)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(294, 64)
        Me.GroupBox4.TabIndex = 0
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Search Products"
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label82.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label82.Location = New System.Drawing.Point(6, 18)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(30, 13)
        Me.Label82.TabIndex = 240
        Me.Label82.Text = "Year"
        '
        'Label97
        '
        Me.Label97.AutoSize = True
        Me.Label97.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label97.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label97.Location = New System.Drawing.Point(84, 18)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(42, 13)
        Me.Label97.TabIndex = 241
        Me.Label97.Text = "Month"
        '
        'Label98
        '
        Me.Label98.AutoSize = True
        Me.Label98.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label98.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label98.Location = New System.Drawing.Point(189, 18)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(52, 13)
        Me.Label98.TabIndex = 242
        Me.Label98.Text = "Invoice #"
        '
        'comboBoxWrntyYear
        '
        Me.comboBoxWrntyYear.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.comboBoxWrntyYear.DataSource = Me.GetYearsBindingSource
        Me.comboBoxWrntyYear.DisplayMember = "Year"
        Me.comboBoxWrntyYear.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comboBoxWrntyYear.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.comboBoxWrntyYear.FormattingEnabled = True
        Me.comboBoxWrntyYear.Location = New System.Drawing.Point(6, 36)
        Me.comboBoxWrntyYear.Name = "comboBoxWrntyYear"
        Me.comboBoxWrntyYear.Size = New System.Drawing.Size(75, 21)
        Me.comboBoxWrntyYear.TabIndex = 1
        '
        'comboBoxWrntyMonth
        '
        Me.comboBoxWrntyMonth.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.comboBoxWrntyMonth.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.comboBoxWrntyMonth.FormattingEnabled = True
        Me.comboBoxWrntyMonth.Items.AddRange(New Object() {"January", "February", "March", "April", "May", "June", "July", "August", "September", "October", "November", "December"})
        Me.comboBoxWrntyMonth.Location = New System.Drawing.Point(87, 36)
        Me.comboBoxWrntyMonth.Name = "comboBoxWrntyMonth"
        Me.comboBoxWrntyMonth.Size = New System.Drawing.Size(99, 21)
        Me.comboBoxWrntyMonth.TabIndex = 2
        '
        'comboBoxInvNum
        '
        Me.comboBoxInvNum.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.comboBoxInvNum.DataSource = Me.SaleInvoiceIDBindingSource
        Me.comboBoxInvNum.DisplayMember = "InvoiceID"
        Me.comboBoxInvNum.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comboBoxInvNum.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.comboBoxInvNum.FormattingEnabled = True
        Me.comboBoxInvNum.Location = New System.Drawing.Point(191, 36)
        Me.comboBoxInvNum.Name = "comboBoxInvNum"
        Me.comboBoxInvNum.Size = New System.Drawing.Size(96, 21)
        Me.comboBoxInvNum.TabIndex = 3
        Me.comboBoxInvNum.ValueMember = "InvoiceID"
        '
        'SaleInvoiceIDBindingSource
        '
        Me.SaleInvoiceIDBindingSource.DataMember = "SaleInvoiceID"
        Me.SaleInvoiceIDBindingSource.DataSource = Me.DbRalviNexDataSet
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font("Segoe UI Semibold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.Label52.Location = New System.Drawing.Point(8, 80)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(110, 21)
        Me.Label52.TabIndex = 300
        Me.Label52.Text = "Sold Product"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(34, 121)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(66, 14)
        Me.Label22.TabIndex = 301
        Me.Label22.Text = "Product ID"
        '
        'fldWrProdId
        '
        Me.fldWrProdId.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.fldWrProdId.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.fldWrProdId.Location = New System.Drawing.Point(138, 117)
        Me.fldWrProdId.MaxLength = 255
        Me.fldWrProdId.Name = "fldWrProdId"
        Me.fldWrProdId.ReadOnly = True
        Me.fldWrProdId.Size = New System.Drawing.Size(180, 22)
        Me.fldWrProdId.TabIndex = 302
        Me.fldWrProdId.TabStop = False
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.Location = New System.Drawing.Point(34, 149)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(48, 14)
        Me.Label54.TabIndex = 303
        Me.Label54.Text = "Serial #"
        '
        'fldWrBarcode
        '
        Me.fldWrBarcode.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.fldWrBarcode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.fldWrBarcode.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.fldWrBarcode.FormattingEnabled = True
        Me.fldWrBarcode.Location = New System.Drawing.Point(138, 145)
        Me.fldWrBarcode.Name = "fldWrBarcode"
        Me.fldWrBarcode.Size = New System.Drawing.Size(180, 22)
        Me.fldWrBarcode.TabIndex = 4
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(34, 177)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(54, 14)
        Me.Label18.TabIndex = 304
        Me.Label18.Text = "Quantity"
        '
        'fldWrQty
        '
        Me.fldWrQty.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.fldWrQty.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.fldWrQty.Location = New System.Drawing.Point(138, 173)
        Me.fldWrQty.MaxLength = 255
        Me.fldWrQty.Name = "fldWrQty"
        Me.fldWrQty.Size = New System.Drawing.Size(180, 22)
        Me.fldWrQty.TabIndex = 5
        Me.fldWrQty.Text = "1"
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.Location = New System.Drawing.Point(34, 205)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(47, 14)
        Me.Label57.TabIndex = 305
        Me.Label57.Text = "Vendor"
        '
        'fldWrVendor
        '
        Me.fldWrVendor.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.fldWrVendor.DataSource = Me.BindingSource1
        Me.fldWrVendor.DisplayMember = "CompanyName"
        Me.fldWrVendor.Enabled = False
        Me.fldWrVendor.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.fldWrVendor.FormattingEnabled = True
        Me.fldWrVendor.Location = New System.Drawing.Point(138, 201)
        Me.fldWrVendor.Name = "fldWrVendor"
        Me.fldWrVendor.Size = New System.Drawing.Size(180, 22)
        Me.fldWrVendor.TabIndex = 306
        Me.fldWrVendor.TabStop = False
        Me.fldWrVendor.ValueMember = "CID"
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.Location = New System.Drawing.Point(34, 233)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(81, 14)
        Me.Label58.TabIndex = 307
        Me.Label58.Text = "Vendor Inv #"
        '
        'fldWrVendInv
        '
        Me.fldWrVendInv.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.fldWrVendInv.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.fldWrVendInv.Location = New System.Drawing.Point(138, 229)
        Me.fldWrVendInv.MaxLength = 255
        Me.fldWrVendInv.Name = "fldWrVendInv"
        Me.fldWrVendInv.ReadOnly = True
        Me.fldWrVendInv.Size = New System.Drawing.Size(180, 22)
        Me.fldWrVendInv.TabIndex = 308
        Me.fldWrVendInv.TabStop = False
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.Location = New System.Drawing.Point(34, 261)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(86, 14)
        Me.Label59.TabIndex = 309
        Me.Label59.Text = "Purchase Date"
        '
        'fldWrPurchsDate
        '
        Me.fldWrPurchsDate.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.fldWrPurchsDate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.fldWrPurchsDate.Location = New System.Drawing.Point(138, 257)
        Me.fldWrPurchsDate.MaxLength = 255
        Me.fldWrPurchsDate.Name = "fldWrPurchsDate"
        Me.fldWrPurchsDate.ReadOnly = True
        Me.fldWrPurchsDate.Size = New System.Drawing.Size(180, 22)
        Me.fldWrPurchsDate.TabIndex = 310
        Me.fldWrPurchsDate.TabStop = False
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.Location = New System.Drawing.Point(360, 121)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(59, 14)
        Me.Label60.TabIndex = 311
        Me.Label60.Text = "Invoice #"
        '
        'fldWrInvoiceId
        '
        Me.fldWrInvoiceId.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.fldWrInvoiceId.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.fldWrInvoiceId.Location = New System.Drawing.Point(454, 117)
        Me.fldWrInvoiceId.MaxLength = 255
        Me.fldWrInvoiceId.Name = "fldWrInvoiceId"
        Me.fldWrInvoiceId.ReadOnly = True
        Me.fldWrInvoiceId.Size = New System.Drawing.Size(180, 22)
        Me.fldWrInvoiceId.TabIndex = 312
        Me.fldWrInvoiceId.TabStop = False
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.Location = New System.Drawing.Point(360, 149)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(59, 14)
        Me.Label66.TabIndex = 313
        Me.Label66.Text = "Sale Date"
        '
        'fldWrSaleDate
        '
        Me.fldWrSaleDate.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.fldWrSaleDate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.fldWrSaleDate.Location = New System.Drawing.Point(454, 145)
        Me.fldWrSaleDate.MaxLength = 255
        Me.fldWrSaleDate.Name = "fldWrSaleDate"
        Me.fldWrSaleDate.ReadOnly = True
        Me.fldWrSaleDate.Size = New System.Drawing.Size(180, 22)
        Me.fldWrSaleDate.TabIndex = 314
        Me.fldWrSaleDate.TabStop = False
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.Location = New System.Drawing.Point(360, 177)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(59, 14)
        Me.Label69.TabIndex = 315
        Me.Label69.Text = "Customer"
        '
        'fldWrCustName
        '
        Me.fldWrCustName.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.fldWrCustName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.fldWrCustName.Location = New System.Drawing.Point(454, 173)
        Me.fldWrCustName.MaxLength = 255
        Me.fldWrCustName.Name = "fldWrCustName"
        Me.fldWrCustName.ReadOnly = True
        Me.fldWrCustName.Size = New System.Drawing.Size(180, 22)
        Me.fldWrCustName.TabIndex = 316
        Me.fldWrCustName.TabStop = False
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label70.Location = New System.Drawing.Point(360, 205)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(63, 14)
        Me.Label70.TabIndex = 317
        Me.Label70.Text = "Contact #"
        '
        'fldWrCustCont
        '
        Me.fldWrCustCont.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.fldWrCustCont.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.fldWrCustCont.Location = New System.Drawing.Point(454, 201)
        Me.fldWrCustCont.MaxLength = 255
        Me.fldWrCustCont.Name = "fldWrCustCont"
        Me.fldWrCustCont.ReadOnly = True
        Me.fldWrCustCont.Size = New System.Drawing.Size(180, 22)
        Me.fldWrCustCont.TabIndex = 318
        Me.fldWrCustCont.TabStop = False
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.Location = New System.Drawing.Point(360, 233)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(27, 14)
        Me.Label71.TabIndex = 319
        Me.Label71.Text = "City"
        '
        'fldWrCustCity
        '
        Me.fldWrCustCity.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.fldWrCustCity.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.fldWrCustCity.Location = New System.Drawing.Point(454, 229)
        Me.fldWrCustCity.MaxLength = 255
        Me.fldWrCustCity.Name = "fldWrCustCity"
        Me.fldWrCustCity.ReadOnly = True
        Me.fldWrCustCity.Size = New System.Drawing.Size(180, 22)
        Me.fldWrCustCity.TabIndex = 320
        Me.fldWrCustCity.TabStop = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.rbtnStatNotSent)
        Me.GroupBox2.Controls.Add(Me.rbtnStatSent)
        Me.GroupBox2.Controls.Add(Me.rbtnStatRecvd)
        Me.GroupBox2.Controls.Add(Me.rbtnStatDelvrd)
        Me.GroupBox2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(674, 72)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(290, 40)
        Me.GroupBox2.TabIndex = 321
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Warranty Status"
        '
        'rbtnStatNotSent
        '
        Me.rbtnStatNotSent.AutoSize = True
        Me.rbtnStatNotSent.Enabled = False
        Me.rbtnStatNotSent.Location = New System.Drawing.Point(6, 16)
        Me.rbtnStatNotSent.Name = "rbtnStatNotSent"
        Me.rbtnStatNotSent.Size = New System.Drawing.Size(68, 18)
        Me.rbtnStatNotSent.TabIndex = 0
        Me.rbtnStatNotSent.TabStop = True
        Me.rbtnStatNotSent.Text = "Not Sent"
        Me.rbtnStatNotSent.UseVisualStyleBackColor = True
        '
        'rbtnStatSent
        '
        Me.rbtnStatSent.AutoSize = True
        Me.rbtnStatSent.Enabled = False
        Me.rbtnStatSent.Location = New System.Drawing.Point(80, 16)
        Me.rbtnStatSent.Name = "rbtnStatSent"
        Me.rbtnStatSent.Size = New System.Drawing.Size(46, 18)
        Me.rbtnStatSent.TabIndex = 1
        Me.rbtnStatSent.TabStop = True
        Me.rbtnStatSent.Text = "Sent"
        Me.rbtnStatSent.UseVisualStyleBackColor = True
        '
        'rbtnStatRecvd
        '
        Me.rbtnStatRecvd.AutoSize = True
        Me.rbtnStatRecvd.Enabled = False
        Me.rbtnStatRecvd.Location = New System.Drawing.Point(132, 16)
        Me.rbtnStatRecvd.Name = "rbtnStatRecvd"
        Me.rbtnStatRecvd.Size = New System.Drawing.Size(70, 18)
        Me.rbtnStatRecvd.TabIndex = 2
        Me.rbtnStatRecvd.TabStop = True
        Me.rbtnStatRecvd.Text = "Received"
        Me.rbtnStatRecvd.UseVisualStyleBackColor = True
        '
        'rbtnStatDelvrd
        '
        Me.rbtnStatDelvrd.AutoSize = True
        Me.rbtnStatDelvrd.Enabled = False
        Me.rbtnStatDelvrd.Location = New System.Drawing.Point(208, 16)
        Me.rbtnStatDelvrd.Name = "rbtnStatDelvrd"
        Me.rbtnStatDelvrd.Size = New System.Drawing.Size(74, 18)
        Me.rbtnStatDelvrd.TabIndex = 3
        Me.rbtnStatDelvrd.TabStop = True
        Me.rbtnStatDelvrd.Text = "Delivered"
        Me.rbtnStatDelvrd.UseVisualStyleBackColor = True
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label73.Location = New System.Drawing.Point(674, 121)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(69, 14)
        Me.Label73.TabIndex = 322
        Me.Label73.Text = "Claim Date"
        '
        'fldWrClaimDate
        '
        Me.fldWrClaimDate.CustomFormat = "dd/MM/yyyy"
        Me.fldWrClaimDate.Enabled = False
        Me.fldWrClaimDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.fldWrClaimDate.Location = New System.Drawing.Point(772, 117)
        Me.fldWrClaimDate.Name = "fldWrClaimDate"
        Me.fldWrClaimDate.Size = New System.Drawing.Size(180, 22)
        Me.fldWrClaimDate.TabIndex = 6
        '
        'chkSentDate
        '
        Me.chkSentDate.AutoSize = True
        Me.chkSentDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkSentDate.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.chkSentDate.Location = New System.Drawing.Point(955, 119)
        Me.chkSentDate.Name = "chkSentDate"
        Me.chkSentDate.Size = New System.Drawing.Size(13, 17)
        Me.chkSentDate.TabIndex = 323
        Me.chkSentDate.Text = "*"
        Me.chkSentDate.Visible = False
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label75.Location = New System.Drawing.Point(674, 149)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(88, 14)
        Me.Label75.TabIndex = 324
        Me.Label75.Text = "Received Date"
        '
        'fldWrRcvdDate
        '
        Me.fldWrRcvdDate.CustomFormat = "dd/MM/yyyy"
        Me.fldWrRcvdDate.Enabled = False
        Me.fldWrRcvdDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.fldWrRcvdDate.Location = New System.Drawing.Point(772, 145)
        Me.fldWrRcvdDate.Name = "fldWrRcvdDate"
        Me.fldWrRcvdDate.Size = New System.Drawing.Size(180, 22)
        Me.fldWrRcvdDate.TabIndex = 7
        '
        'chkRecvdDate
        '
        Me.chkRecvdDate.AutoSize = True
        Me.chkRecvdDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkRecvdDate.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.chkRecvdDate.Location = New System.Drawing.Point(955, 147)
        Me.chkRecvdDate.Name = "chkRecvdDate"
        Me.chkRecvdDate.Size = New System.Drawing.Size(13, 17)
        Me.chkRecvdDate.TabIndex = 325
        Me.chkRecvdDate.Text = "*"
        Me.chkRecvdDate.Visible = False
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label76.Location = New System.Drawing.Point(674, 177)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(91, 14)
        Me.Label76.TabIndex = 326
        Me.Label76.Text = "Delivered Date"
        '
        'fldWrDelDate
        '
        Me.fldWrDelDate.CustomFormat = "dd/MM/yyyy"
        Me.fldWrDelDate.Enabled = False
        Me.fldWrDelDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.fldWrDelDate.Location = New System.Drawing.Point(772, 173)
        Me.fldWrDelDate.Name = "fldWrDelDate"
        Me.fldWrDelDate.Size = New System.Drawing.Size(180, 22)
        Me.fldWrDelDate.TabIndex = 8
        '
        'chkDelDate
        '
        Me.chkDelDate.AutoSize = True
        Me.chkDelDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDelDate.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.chkDelDate.Location = New System.Drawing.Point(955, 175)
        Me.chkDelDate.Name = "chkDelDate"
        Me.chkDelDate.Size = New System.Drawing.Size(13, 17)
        Me.chkDelDate.TabIndex = 327
        Me.chkDelDate.Text = "*"
        Me.chkDelDate.Visible = False
        '
        'btnUpdateWarranty
        '
        Me.btnUpdateWarranty.BackColor = System.Drawing.Color.SteelBlue
        Me.btnUpdateWarranty.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnUpdateWarranty.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnUpdateWarranty.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btnUpdateWarranty.Location = New System.Drawing.Point(772, 205)
        Me.btnUpdateWarranty.Name = "btnUpdateWarranty"
        Me.btnUpdateWarranty.Size = New System.Drawing.Size(180, 30)
        Me.btnUpdateWarranty.TabIndex = 9
        Me.btnUpdateWarranty.Text = "Claim Warranty"
        Me.btnUpdateWarranty.UseVisualStyleBackColor = False
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Font = New System.Drawing.Font("Segoe UI Semibold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label77.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.Label77.Location = New System.Drawing.Point(8, 295)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(97, 21)
        Me.Label77.TabIndex = 328
        Me.Label77.Text = "Product List"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font("Segoe UI Semibold", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.Label53.Location = New System.Drawing.Point(106, 297)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(230, 19)
        Me.Label53.TabIndex = 329
        Me.Label53.Text = "- Click to claim / update warranty"
        '
        'dgvWrntyProd
        '
        Me.dgvWrntyProd.AllowUserToAddRows = False
        Me.dgvWrntyProd.AllowUserToDeleteRows = False
        DataGridViewCellStyle63.BackColor = System.Drawing.Color.GhostWhite
        Me.dgvWrntyProd.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle63
        Me.dgvWrntyProd.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvWrntyProd.AutoGenerateColumns = False
        Me.dgvWrntyProd.BackgroundColor = System.Drawing.SystemColors.ButtonHighlight
        Me.dgvWrntyProd.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dgvWrntyProd.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.RaisedHorizontal
        Me.dgvWrntyProd.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.dgvWrntyProd.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvWrntyProd.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn28, Me.DataGridViewTextBoxColumn29, Me.DataGridViewTextBoxColumn30, Me.DataGridViewTextBoxColumn31, Me.DataGridViewTextBoxColumn32, Me.Warrenty, Me.SaleDate, Me.BridgeID})
        Me.dgvWrntyProd.DataSource = Me.BindingSource3
        Me.dgvWrntyProd.Location = New System.Drawing.Point(3, 322)
        Me.dgvWrntyProd.Name = "dgvWrntyProd"
        Me.dgvWrntyProd.ReadOnly = True
        Me.dgvWrntyProd.RowHeadersVisible = False
        Me.dgvWrntyProd.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dgvWrntyProd.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvWrntyProd.Size = New System.Drawing.Size(980, 232)
        Me.dgvWrntyProd.TabIndex = 10
        Me.dgvWrntyProd.TabStop = False
        '
        'DataGridViewTextBoxColumn28
        '
        Me.DataGridViewTextBoxColumn28.DataPropertyName = "ProductID"
        Me.DataGridViewTextBoxColumn28.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28"
        Me.DataGridViewTextBoxColumn28.ReadOnly = True
        Me.DataGridViewTextBoxColumn28.Width = 50
        '
        'DataGridViewTextBoxColumn29
        '
        Me.DataGridViewTextBoxColumn29.DataPropertyName = "ProductName"
        Me.DataGridViewTextBoxColumn29.HeaderText = "Product"
        Me.DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29"
        Me.DataGridViewTextBoxColumn29.ReadOnly = True
        Me.DataGridViewTextBoxColumn29.Width = 150
        '
        'DataGridViewTextBoxColumn30
        '
        Me.DataGridViewTextBoxColumn30.DataPropertyName = "ProductCompany"
        Me.DataGridViewTextBoxColumn30.HeaderText = "Manufacturer"
        Me.DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30"
        Me.DataGridViewTextBoxColumn30.ReadOnly = True
        Me.DataGridViewTextBoxColumn30.Width = 150
        '
        'DataGridViewTextBoxColumn31
        '
        Me.DataGridViewTextBoxColumn31.DataPropertyName = "ProductModel"
        Me.DataGridViewTextBoxColumn31.HeaderText = "Model"
        Me.DataGridViewTextBoxColumn31.Name = "DataGridViewTextBoxColumn31"
        Me.DataGridViewTextBoxColumn31.ReadOnly = True
        Me.DataGridViewTextBoxColumn31.Width = 150
        '
        'DataGridViewTextBoxColumn32
        '
        Me.DataGridViewTextBoxColumn32.DataPropertyName = "OtherDetails"
        Me.DataGridViewTextBoxColumn32.HeaderText = "Specifications"
        Me.DataGridViewTextBoxColumn32.Name = "DataGridViewTextBoxColumn32"
        Me.DataGridViewTextBoxColumn32.ReadOnly = True
        Me.DataGridViewTextBoxColumn32.Width = 250
        '
        'Warrenty
        '
        Me.Warrenty.DataPropertyName = "Warranty"
        Me.Warrenty.HeaderText = "Wty"
        Me.Warrenty.Name = "Warrenty"
        Me.Warrenty.ReadOnly = True
        Me.Warrenty.Width = 50
        '
        'SaleDate
        '
        Me.SaleDate.DataPropertyName = "SaleDate"
        Me.SaleDate.HeaderText = "Sale Date"
        Me.SaleDate.Name = "SaleDate"
        Me.SaleDate.ReadOnly = True
        '
        'BridgeID
        '
        Me.BridgeID.DataPropertyName = "BridgeID"
        Me.BridgeID.HeaderText = "BrID"
        Me.BridgeID.Name = "BridgeID"
        Me.BridgeID.ReadOnly = True
        Me.BridgeID.Width = 50
        '
        'BindingSource3
        '
        Me.BindingSource3.DataMember = "ProductWarranty"
        Me.BindingSource3.DataSource = Me.DbRalviNexDataSet
        '
        'ImageList1
        '
        Me.ImageList1.ColorDepth = System.Windows.Forms.ColorDepth.Depth32Bit
        Me.ImageList1.ImageSize = New System.Drawing.Size(16, 16)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.Add("add_items.png", CType(resources.GetObject("ImageList1.Images0"), System.Drawing.Image))
        Me.ImageList1.Images.Add("sold_items.png", CType(resources.GetObject("ImageList1.Images1"), System.Drawing.Image))
        Me.ImageList1.Images.Add("sale_return.png", CType(resources.GetObject("ImageList1.Images2"), System.Drawing.Image))
        Me.ImageList1.Images.Add("purchase_return.png", CType(resources.GetObject("ImageList1.Images3"), System.Drawing.Image))
        Me.ImageList1.Images.Add("warranty.png", CType(resources.GetObject("ImageList1.Images4"), System.Drawing.Image))
        '
        'VendorIDDataGridViewTextBoxColumn
        '
        Me.VendorIDDataGridViewTextBoxColumn.DataPropertyName = "VendorID"
        Me.VendorIDDataGridViewTextBoxColumn.HeaderText = "Vendor"
        Me.VendorIDDataGridViewTextBoxColumn.Name = "VendorIDDataGridViewTextBoxColumn"
        Me.VendorIDDataGridViewTextBoxColumn.ReadOnly = True
        '
        'VenderInvoiceNoDataGridViewTextBoxColumn
        '
        Me.VenderInvoiceNoDataGridViewTextBoxColumn.DataPropertyName = "VenderInvoiceNo"
        Me.VenderInvoiceNoDataGridViewTextBoxColumn.HeaderText = "Vndr. Inv #"
        Me.VenderInvoiceNoDataGridViewTextBoxColumn.Name = "VenderInvoiceNoDataGridViewTextBoxColumn"
        Me.VenderInvoiceNoDataGridViewTextBoxColumn.ReadOnly = True
        '
        'SalesInvoiceNoDataGridViewTextBoxColumn
        '
        Me.SalesInvoiceNoDataGridViewTextBoxColumn.DataPropertyName = "SalesInvoiceNo"
        Me.SalesInvoiceNoDataGridViewTextBoxColumn.HeaderText = "Sale Inv #"
        Me.SalesInvoiceNoDataGridViewTextBoxColumn.Name = "SalesInvoiceNoDataGridViewTextBoxColumn"
        Me.SalesInvoiceNoDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ProductDetailsTableAdapter
        '
        Me.ProductDetailsTableAdapter.ClearBeforeFill = True
        '
        'ProductNameTableAdapter
        '
        Me.ProductNameTableAdapter.ClearBeforeFill = True
        '
        'ProductCompanyTableAdapter
        '
        Me.ProductCompanyTableAdapter.ClearBeforeFill = True
        '
        'ProductModelsTableAdapter
        '
        Me.ProductModelsTableAdapter.ClearBeforeFill = True
        '
        'ProductWarrantyTableAdapter
        '
        Me.ProductWarrantyTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.CustomersTableAdapter = Me.CustomersTableAdapter
        Me.TableAdapterManager.InvoiceProductIDTableAdapter = Me.InvoiceProductIDTableAdapter
        Me.TableAdapterManager.ProductNameTableAdapter = Me.ProductNameTableAdapter
        Me.TableAdapterManager.SaleInvoiceIDTableAdapter = Me.SaleInvoiceIDTableAdapter1
        Me.TableAdapterManager.SoldInvoiceIDTableAdapter = Me.SoldInvoiceIDTableAdapter
        Me.TableAdapterManager.VendorInfoTableAdapter = Me.VendorInfoTableAdapter
        Me.TableAdapterManager.UpdateOrder = RalviNex.dbRalviNexDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'SoldProductsTableAdapter
        '
        Me.SoldProductsTableAdapter.ClearBeforeFill = True
        '
        'SaleInvoiceIDTableAdapter1
        '
        Me.SaleInvoiceIDTableAdapter1.ClearBeforeFill = True
        '
        'ProductDetails2TableAdapter
        '
        Me.ProductDetails2TableAdapter.ClearBeforeFill = True
        '
        'SoldInvoiceIDTableAdapter
        '
        Me.SoldInvoiceIDTableAdapter.ClearBeforeFill = True
        '
        'SaleReturnTableAdapter
        '
        Me.SaleReturnTableAdapter.ClearBeforeFill = True
        '
        'ReturnedInvoiceIDTableAdapter
        '
        Me.ReturnedInvoiceIDTableAdapter.ClearBeforeFill = True
        '
        'GetYearsTableAdapter
        '
        Me.GetYearsTableAdapter.ClearBeforeFill = True
        '
        'CustomersBindingSource
        '
        Me.CustomersBindingSource.DataMember = "Customers"
        Me.CustomersBindingSource.DataSource = Me.DbRalviNexDataSet
        'Under Mono a BindingSource drops its DataMember when its DataSource is set to a BindingSource that is
        'still initializing (part 2 sets DataMember, then DataSource), so the picker lists name their tables again
        Me.BindingSource4.DataMember = "ProductName"
        Me.BindingSource5.DataMember = "ProductCompany"
        Me.BindingSource6.DataMember = "ProductModels"
        '
        'CustomersTableAdapter
        '
        Me.CustomersTableAdapter.ClearBeforeFill = True
        '
        'Timer1
        '
        Me.Timer1.Interval = 500
        '
        'PurchaseReturnTableAdapter
        '
        Me.PurchaseReturnTableAdapter.ClearBeforeFill = True
        '
        'InvoiceProductIDTableAdapter
        '
        Me.InvoiceProductIDTableAdapter.ClearBeforeFill = True
        '
        'VendorInfoTableAdapter
        '
        Me.VendorInfoTableAdapter.ClearBeforeFill = True
        '
        'addproductForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.ClientSize = New System.Drawing.Size(994, 671)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Panel2)
        Me.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "addproductForm"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ixrodor Point of Sale - Products and Purchases"
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.pnlSearchProd.ResumeLayout(False)
        Me.pnlSearchProd.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.pnlInvoice.ResumeLayout(False)
        Me.pnlInvoice.PerformLayout()
        CType(Me.InvoiceProductIDBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DbRalviNexDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvProdDetails, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProductDetails2BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvProducts, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DbRalviNexDataSetBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.SoldInvoiceIDBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GetYearsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvSoldProd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SoldProductsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.ReturnedInvoiceIDBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvSaleReturnProd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SaleReturnBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        CType(Me.dgvPurchaseRetProd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PurchaseReturnBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.SaleInvoiceIDBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.dgvWrntyProd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CustomersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
