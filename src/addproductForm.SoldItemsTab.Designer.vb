Partial Class addproductForm
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        '
        'PurchasePriceDataGridViewTextBoxColumn
        '
        Me.PurchasePriceDataGridViewTextBoxColumn.ReadOnly = True
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "Quantity"
        Me.DataGridViewTextBoxColumn15.HeaderText = "Quantity"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.ReadOnly = True
        '
        'WarrantyDataGridViewCheckBoxColumn
        '
        Me.WarrantyDataGridViewCheckBoxColumn.DataPropertyName = "Warranty"
        Me.WarrantyDataGridViewCheckBoxColumn.HeaderText = "Warranty"
        Me.WarrantyDataGridViewCheckBoxColumn.Name = "WarrantyDataGridViewCheckBoxColumn"
        Me.WarrantyDataGridViewCheckBoxColumn.ReadOnly = True
        '
        'WarrantyTypeDataGridViewTextBoxColumn
        '
        Me.WarrantyTypeDataGridViewTextBoxColumn.DataPropertyName = "WarrantyType"
        Me.WarrantyTypeDataGridViewTextBoxColumn.HeaderText = "Wty. Type"
        Me.WarrantyTypeDataGridViewTextBoxColumn.Name = "WarrantyTypeDataGridViewTextBoxColumn"
        Me.WarrantyTypeDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ProductDetails2BindingSource
        '
        Me.ProductDetails2BindingSource.DataMember = "ProductDetails2"
        Me.ProductDetails2BindingSource.DataSource = Me.DbRalviNexDataSet
        '
        'fldBarcode
        '
        Me.fldBarcode.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.fldBarcode.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.fldBarcode.Location = New System.Drawing.Point(436, 96)
        Me.fldBarcode.MaxLength = 255
        Me.fldBarcode.Name = "fldBarcode"
        Me.fldBarcode.Size = New System.Drawing.Size(180, 22)
        Me.fldBarcode.TabIndex = 15
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.Location = New System.Drawing.Point(328, 101)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(51, 14)
        Me.Label50.TabIndex = 157
        Me.Label50.Text = "Barcode"
        '
        'dgvProducts
        '
        Me.dgvProducts.AllowUserToAddRows = False
        Me.dgvProducts.AllowUserToDeleteRows = False
        Me.dgvProducts.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvProducts.AutoGenerateColumns = False
        Me.dgvProducts.BackgroundColor = System.Drawing.SystemColors.ButtonHighlight
        Me.dgvProducts.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dgvProducts.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        Me.dgvProducts.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.CornflowerBlue
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvProducts.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.dgvProducts.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvProducts.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn16, Me.ProdBarcodeDataGridViewTextBoxColumn, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn20})
        Me.dgvProducts.DataSource = Me.BindingSource2
        Me.dgvProducts.Location = New System.Drawing.Point(6, 209)
        Me.dgvProducts.Name = "dgvProducts"
        Me.dgvProducts.ReadOnly = True
        Me.dgvProducts.RowHeadersVisible = False
        Me.dgvProducts.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvProducts.Size = New System.Drawing.Size(973, 180)
        Me.dgvProducts.TabIndex = 166
        Me.dgvProducts.TabStop = False
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "ProductID"
        Me.DataGridViewTextBoxColumn16.HeaderText = "Product ID"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.ReadOnly = True
        Me.DataGridViewTextBoxColumn16.Width = 90
        '
        'ProdBarcodeDataGridViewTextBoxColumn
        '
        Me.ProdBarcodeDataGridViewTextBoxColumn.DataPropertyName = "ProdBarcode"
        Me.ProdBarcodeDataGridViewTextBoxColumn.HeaderText = "Barcode"
        Me.ProdBarcodeDataGridViewTextBoxColumn.Name = "ProdBarcodeDataGridViewTextBoxColumn"
        Me.ProdBarcodeDataGridViewTextBoxColumn.ReadOnly = True
        Me.ProdBarcodeDataGridViewTextBoxColumn.Width = 110
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "ProductName"
        Me.DataGridViewTextBoxColumn17.HeaderText = "Product"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.ReadOnly = True
        Me.DataGridViewTextBoxColumn17.Width = 150
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "ProductCompany"
        Me.DataGridViewTextBoxColumn18.HeaderText = "Manufacturer"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        Me.DataGridViewTextBoxColumn18.ReadOnly = True
        Me.DataGridViewTextBoxColumn18.Width = 150
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "ProductModel"
        Me.DataGridViewTextBoxColumn19.HeaderText = "Model"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        Me.DataGridViewTextBoxColumn19.ReadOnly = True
        Me.DataGridViewTextBoxColumn19.Width = 150
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "OtherDetails"
        Me.DataGridViewTextBoxColumn20.HeaderText = "Specifications"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        Me.DataGridViewTextBoxColumn20.ReadOnly = True
        Me.DataGridViewTextBoxColumn20.Width = 300
        '
        'BindingSource2
        '
        Me.BindingSource2.DataMember = "ProductDetails"
        Me.BindingSource2.DataSource = Me.DbRalviNexDataSet
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.Location = New System.Drawing.Point(328, 73)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(54, 14)
        Me.Label63.TabIndex = 162
        Me.Label63.Text = "Quantity"
        '
        'comboBoxWrntyType
        '
        Me.comboBoxWrntyType.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.comboBoxWrntyType.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.comboBoxWrntyType.FormattingEnabled = True
        Me.comboBoxWrntyType.Items.AddRange(New Object() {"3 months", "6 months", "1 year Int.", "1 year Local", "1 year card", "Checking"})
        Me.comboBoxWrntyType.Location = New System.Drawing.Point(839, 126)
        Me.comboBoxWrntyType.MaxLength = 100
        Me.comboBoxWrntyType.Name = "comboBoxWrntyType"
        Me.comboBoxWrntyType.Size = New System.Drawing.Size(118, 22)
        Me.comboBoxWrntyType.TabIndex = 22
        '
        'comboBoxWrnty
        '
        Me.comboBoxWrnty.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.comboBoxWrnty.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comboBoxWrnty.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.comboBoxWrnty.FormattingEnabled = True
        Me.comboBoxWrnty.Items.AddRange(New Object() {"Yes", "No"})
        Me.comboBoxWrnty.Location = New System.Drawing.Point(777, 126)
        Me.comboBoxWrnty.MaxLength = 10
        Me.comboBoxWrnty.Name = "comboBoxWrnty"
        Me.comboBoxWrnty.Size = New System.Drawing.Size(56, 22)
        Me.comboBoxWrnty.TabIndex = 21
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.Location = New System.Drawing.Point(654, 129)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(57, 14)
        Me.Label61.TabIndex = 159
        Me.Label61.Text = "Warranty"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Segoe UI Semibold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.Label23.Location = New System.Drawing.Point(8, 183)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(97, 21)
        Me.Label23.TabIndex = 155
        Me.Label23.Text = "Product List"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label19.Location = New System.Drawing.Point(960, 72)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(13, 17)
        Me.Label19.TabIndex = 152
        Me.Label19.Text = "*"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label21.Location = New System.Drawing.Point(960, 46)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(13, 17)
        Me.Label21.TabIndex = 150
        Me.Label21.Text = "*"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label17.Location = New System.Drawing.Point(621, 155)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(13, 17)
        Me.Label17.TabIndex = 148
        Me.Label17.Text = "*"
        '
        'lblChkSerial
        '
        Me.lblChkSerial.AutoSize = True
        Me.lblChkSerial.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblChkSerial.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblChkSerial.Location = New System.Drawing.Point(621, 126)
        Me.lblChkSerial.Name = "lblChkSerial"
        Me.lblChkSerial.Size = New System.Drawing.Size(13, 17)
        Me.lblChkSerial.TabIndex = 147
        Me.lblChkSerial.Text = "*"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label14.Location = New System.Drawing.Point(295, 99)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(13, 17)
        Me.Label14.TabIndex = 146
        Me.Label14.Text = "*"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label13.Location = New System.Drawing.Point(295, 129)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(13, 17)
        Me.Label13.TabIndex = 145
        Me.Label13.Text = "*"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label15.Location = New System.Drawing.Point(295, 70)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(13, 17)
        Me.Label15.TabIndex = 144
        Me.Label15.Text = "*"
        '
        'lblValidation
        '
        Me.lblValidation.AutoSize = True
        Me.lblValidation.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblValidation.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblValidation.Location = New System.Drawing.Point(726, 184)
        Me.lblValidation.Name = "lblValidation"
        Me.lblValidation.Size = New System.Drawing.Size(236, 18)
        Me.lblValidation.TabIndex = 143
        Me.lblValidation.Text = "* Please Enter required information !"
        Me.lblValidation.Visible = False
        '
        'fldOtherDetails
        '
        Me.fldOtherDetails.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.fldOtherDetails.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.fldOtherDetails.Location = New System.Drawing.Point(112, 152)
        Me.fldOtherDetails.MaxLength = 255
        Me.fldOtherDetails.Name = "fldOtherDetails"
        Me.fldOtherDetails.Size = New System.Drawing.Size(180, 22)
        Me.fldOtherDetails.TabIndex = 11
        '
        'addRecord
        '
        Me.addRecord.BackColor = System.Drawing.Color.LightGray
        Me.addRecord.FlatAppearance.BorderSize = 0
        Me.addRecord.FlatAppearance.MouseDownBackColor = System.Drawing.Color.WhiteSmoke
        Me.addRecord.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.addRecord.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.addRecord.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.addRecord.ForeColor = System.Drawing.SystemColors.WindowFrame
        Me.addRecord.Location = New System.Drawing.Point(777, 152)
        Me.addRecord.Name = "addRecord"
        Me.addRecord.Size = New System.Drawing.Size(180, 25)
        Me.addRecord.TabIndex = 23
        Me.addRecord.Text = "Add"
        Me.addRecord.UseVisualStyleBackColor = False
        '
        'fldProductModel
        '
        Me.fldProductModel.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.fldProductModel.DataSource = Me.BindingSource6
        Me.fldProductModel.DisplayMember = "ProductModel"
        Me.fldProductModel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.fldProductModel.FormattingEnabled = True
        Me.fldProductModel.IntegralHeight = False
        Me.fldProductModel.Location = New System.Drawing.Point(112, 124)
        Me.fldProductModel.MaxDropDownItems = 10
        Me.fldProductModel.MaxLength = 255
        Me.fldProductModel.Name = "fldProductModel"
        Me.fldProductModel.Size = New System.Drawing.Size(180, 22)
        Me.fldProductModel.TabIndex = 10
        '
        'BindingSource6
        '
        Me.BindingSource6.DataMember = "ProductModels"
        Me.BindingSource6.DataSource = Me.DbRalviNexDataSetBindingSource
        '
        'DbRalviNexDataSetBindingSource
        '
        Me.DbRalviNexDataSetBindingSource.DataSource = Me.DbRalviNexDataSet
        Me.DbRalviNexDataSetBindingSource.Position = 0
        '
        'fldProductCompany
        '
        Me.fldProductCompany.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.fldProductCompany.DataSource = Me.BindingSource5
        Me.fldProductCompany.DisplayMember = "ProductCompany"
        Me.fldProductCompany.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.fldProductCompany.FormattingEnabled = True
        Me.fldProductCompany.IntegralHeight = False
        Me.fldProductCompany.Location = New System.Drawing.Point(112, 96)
        Me.fldProductCompany.MaxDropDownItems = 10
        Me.fldProductCompany.MaxLength = 255
        Me.fldProductCompany.Name = "fldProductCompany"
        Me.fldProductCompany.Size = New System.Drawing.Size(180, 22)
        Me.fldProductCompany.TabIndex = 9
        '
        'BindingSource5
        '
        Me.BindingSource5.DataMember = "ProductCompany"
        Me.BindingSource5.DataSource = Me.DbRalviNexDataSetBindingSource
        '
        'fldProductName
        '
        Me.fldProductName.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.fldProductName.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.fldProductName.DataSource = Me.BindingSource4
        Me.fldProductName.DisplayMember = "ProductName"
        Me.fldProductName.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.fldProductName.FormattingEnabled = True
        Me.fldProductName.IntegralHeight = False
        Me.fldProductName.Location = New System.Drawing.Point(112, 68)
        Me.fldProductName.MaxDropDownItems = 10
        Me.fldProductName.MaxLength = 255
        Me.fldProductName.Name = "fldProductName"
        Me.fldProductName.Size = New System.Drawing.Size(180, 22)
        Me.fldProductName.TabIndex = 8
        Me.fldProductName.ValueMember = "NID"
        '
        'BindingSource4
        '
        Me.BindingSource4.DataMember = "ProductName"
        Me.BindingSource4.DataSource = Me.DbRalviNexDataSetBindingSource
        '
        'fldSerialNo
        '
        Me.fldSerialNo.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.fldSerialNo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.fldSerialNo.Location = New System.Drawing.Point(436, 124)
        Me.fldSerialNo.MaxLength = 5000
        Me.fldSerialNo.Name = "fldSerialNo"
        Me.fldSerialNo.Size = New System.Drawing.Size(180, 22)
        Me.fldSerialNo.TabIndex = 16
        '
        'fldVendorID
        '
        Me.fldVendorID.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.fldVendorID.DataSource = Me.BindingSource1
        Me.fldVendorID.DisplayMember = "CompanyName"
        Me.fldVendorID.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.fldVendorID.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.fldVendorID.FormattingEnabled = True
        Me.fldVendorID.IntegralHeight = False
        Me.fldVendorID.Location = New System.Drawing.Point(777, 70)
        Me.fldVendorID.MaxDropDownItems = 10
        Me.fldVendorID.MaxLength = 255
        Me.fldVendorID.Name = "fldVendorID"
        Me.fldVendorID.Size = New System.Drawing.Size(180, 22)
        Me.fldVendorID.TabIndex = 19
        Me.fldVendorID.ValueMember = "CID"
        '
        'BindingSource1
        '
        Me.BindingSource1.DataMember = "VendorInfo"
        Me.BindingSource1.DataSource = Me.DbRalviNexDataSet
        '
        'fldProductID
        '
        Me.fldProductID.AutoSize = True
        Me.fldProductID.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fldProductID.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldProductID.Location = New System.Drawing.Point(109, 44)
        Me.fldProductID.Name = "fldProductID"
        Me.fldProductID.Size = New System.Drawing.Size(21, 14)
        Me.fldProductID.TabIndex = 142
        Me.fldProductID.Text = "00"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(14, 156)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(80, 14)
        Me.Label11.TabIndex = 134
        Me.Label11.Text = "Specifications"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(14, 128)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(39, 14)
        Me.Label6.TabIndex = 141
        Me.Label6.Text = "Model"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(14, 100)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(79, 14)
        Me.Label5.TabIndex = 140
        Me.Label5.Text = "Manufacturer"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(328, 156)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(86, 14)
        Me.Label9.TabIndex = 132
        Me.Label9.Text = "Purchase Price"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(14, 72)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(50, 14)
        Me.Label4.TabIndex = 139
        Me.Label4.Text = "Product"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(654, 46)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(86, 14)
        Me.Label8.TabIndex = 131
        Me.Label8.Text = "Purchase Date"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(328, 128)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(63, 14)
        Me.Label7.TabIndex = 130
        Me.Label7.Text = "Serial Nos."
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(654, 102)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(103, 14)
        Me.Label3.TabIndex = 138
        Me.Label3.Text = "Vendor Invoice #"
        '
        'lblVendor
        '
        Me.lblVendor.AutoSize = True
        Me.lblVendor.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVendor.Location = New System.Drawing.Point(654, 74)
        Me.lblVendor.Name = "lblVendor"
        Me.lblVendor.Size = New System.Drawing.Size(82, 14)
        Me.lblVendor.TabIndex = 137
        Me.lblVendor.Text = "Vendor Name"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(15, 44)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(66, 14)
        Me.Label1.TabIndex = 136
        Me.Label1.Text = "Product ID"
        '
        'lblHead
        '
        Me.lblHead.AutoSize = True
        Me.lblHead.Font = New System.Drawing.Font("Segoe UI Semibold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHead.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.lblHead.Location = New System.Drawing.Point(8, 12)
        Me.lblHead.Name = "lblHead"
        Me.lblHead.Size = New System.Drawing.Size(140, 21)
        Me.lblHead.TabIndex = 135
        Me.lblHead.Text = "Add New Product"
        '
        'TabPage2
        '
        Me.TabPage2.AutoScroll = True
        Me.TabPage2.Controls.Add(Me.GroupBox1)
        Me.TabPage2.Controls.Add(Me.Label74)
        Me.TabPage2.Controls.Add(Me.fldProdSerial)
        Me.TabPage2.Controls.Add(Me.dgvSoldProd)
        Me.TabPage2.Controls.Add(Me.txtInvNum)
        Me.TabPage2.Controls.Add(Me.Label51)
        Me.TabPage2.Controls.Add(Me.Label48)
        Me.TabPage2.Controls.Add(Me.txtVendorCity)
        Me.TabPage2.Controls.Add(Me.txtVendorWebsite)
        Me.TabPage2.Controls.Add(Me.Label49)
        Me.TabPage2.Controls.Add(Me.Label47)
        Me.TabPage2.Controls.Add(Me.Label46)
        Me.TabPage2.Controls.Add(Me.txtProdPurchsPrice)
        Me.TabPage2.Controls.Add(Me.txtProdPurchsDate)
        Me.TabPage2.Controls.Add(Me.Label32)
        Me.TabPage2.Controls.Add(Me.Label33)
        Me.TabPage2.Controls.Add(Me.Label26)
        Me.TabPage2.Controls.Add(Me.txtVendorContact)
        Me.TabPage2.Controls.Add(Me.txtVendorFax)
        Me.TabPage2.Controls.Add(Me.txtVendorTel)
        Me.TabPage2.Controls.Add(Me.txtVendorOwner)
        Me.TabPage2.Controls.Add(Me.txtVendor)
        Me.TabPage2.Controls.Add(Me.txtVendorInvNum)
        Me.TabPage2.Controls.Add(Me.Label27)
        Me.TabPage2.Controls.Add(Me.Label28)
        Me.TabPage2.Controls.Add(Me.Label29)
        Me.TabPage2.Controls.Add(Me.Label30)
        Me.TabPage2.Controls.Add(Me.Label31)
        Me.TabPage2.Controls.Add(Me.Label25)
        Me.TabPage2.Controls.Add(Me.txtInvCust)
        Me.TabPage2.Controls.Add(Me.txtInvCustCity)
        Me.TabPage2.Controls.Add(Me.txtInvCustCont)
        Me.TabPage2.Controls.Add(Me.txtInvTotal)
        Me.TabPage2.Controls.Add(Me.txtProdName)
        Me.TabPage2.Controls.Add(Me.txtProdModel)
        Me.TabPage2.Controls.Add(Me.txtProdComp)
        Me.TabPage2.Controls.Add(Me.txtProdId)
        Me.TabPage2.Controls.Add(Me.Label24)
        Me.TabPage2.Controls.Add(Me.txtBarcode)
        Me.TabPage2.Controls.Add(Me.txtInvProdSalePrice)
        Me.TabPage2.Controls.Add(Me.txtInvDate)
        Me.TabPage2.Controls.Add(Me.Label34)
        Me.TabPage2.Controls.Add(Me.Label35)
        Me.TabPage2.Controls.Add(Me.Label36)
        Me.TabPage2.Controls.Add(Me.Label37)
        Me.TabPage2.Controls.Add(Me.Label38)
        Me.TabPage2.Controls.Add(Me.Label39)
        Me.TabPage2.Controls.Add(Me.Label40)
        Me.TabPage2.Controls.Add(Me.Label41)
        Me.TabPage2.Controls.Add(Me.Label42)
        Me.TabPage2.Controls.Add(Me.Label43)
        Me.TabPage2.Controls.Add(Me.Label44)
        Me.TabPage2.Controls.Add(Me.Label45)
        Me.TabPage2.ImageIndex = 1
        Me.TabPage2.Location = New System.Drawing.Point(4, 29)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(986, 557)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "  Sold Items"
        Me.TabPage2.ToolTipText = "View sold products"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label78)
        Me.GroupBox1.Controls.Add(Me.Label90)
        Me.GroupBox1.Controls.Add(Me.Label85)
        Me.GroupBox1.Controls.Add(Me.comboBoxInvNumSold)
        Me.GroupBox1.Controls.Add(Me.comboBoxMonthSold)
        Me.GroupBox1.Controls.Add(Me.comboBoxYearSold)
        Me.GroupBox1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(11, 7)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(294, 64)
        Me.GroupBox1.TabIndex = 240
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Search Products"
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label78.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label78.Location = New System.Drawing.Point(189, 18)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(52, 14)
        Me.Label78.TabIndex = 242
        Me.Label78.Text = "Invoices"
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label90.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label90.Location = New System.Drawing.Point(84, 18)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(42, 14)
        Me.Label90.TabIndex = 241
        Me.Label90.Text = "Month"
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label85.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label85.Location = New System.Drawing.Point(6, 18)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(30, 14)
        Me.Label85.TabIndex = 240
        Me.Label85.Text = "Year"
        '
        'comboBoxInvNumSold
        '
        Me.comboBoxInvNumSold.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.comboBoxInvNumSold.DataSource = Me.SoldInvoiceIDBindingSource
        Me.comboBoxInvNumSold.DisplayMember = "InvoiceID"
        Me.comboBoxInvNumSold.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comboBoxInvNumSold.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.comboBoxInvNumSold.FormattingEnabled = True
        Me.comboBoxInvNumSold.IntegralHeight = False
        Me.comboBoxInvNumSold.Location = New System.Drawing.Point(192, 36)
        Me.comboBoxInvNumSold.MaxDropDownItems = 10
        Me.comboBoxInvNumSold.Name = "comboBoxInvNumSold"
        Me.comboBoxInvNumSold.Size = New System.Drawing.Size(95, 21)
        Me.comboBoxInvNumSold.TabIndex = 4
        Me.comboBoxInvNumSold.ValueMember = "InvoiceID"
        '
        'SoldInvoiceIDBindingSource
        '
        Me.SoldInvoiceIDBindingSource.DataMember = "SoldInvoiceID"
        Me.SoldInvoiceIDBindingSource.DataSource = Me.DbRalviNexDataSet
        '
        'comboBoxMonthSold
        '
        Me.comboBoxMonthSold.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.comboBoxMonthSold.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.comboBoxMonthSold.FormattingEnabled = True
        Me.comboBoxMonthSold.Items.AddRange(New Object() {"January", "February", "March", "April", "May", "June", "July", "August", "September", "October", "November", "December"})
        Me.comboBoxMonthSold.Location = New System.Drawing.Point(87, 36)
        Me.comboBoxMonthSold.Name = "comboBoxMonthSold"
        Me.comboBoxMonthSold.Size = New System.Drawing.Size(99, 21)
        Me.comboBoxMonthSold.TabIndex = 239
        '
        'comboBoxYearSold
        '
        Me.comboBoxYearSold.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.comboBoxYearSold.DataSource = Me.GetYearsBindingSource
        Me.comboBoxYearSold.DisplayMember = "Year"
        Me.comboBoxYearSold.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comboBoxYearSold.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.comboBoxYearSold.FormattingEnabled = True
        Me.comboBoxYearSold.Location = New System.Drawing.Point(6, 36)
        Me.comboBoxYearSold.Name = "comboBoxYearSold"
        Me.comboBoxYearSold.Size = New System.Drawing.Size(75, 21)
        Me.comboBoxYearSold.TabIndex = 238
        '
        'GetYearsBindingSource
        '
        Me.GetYearsBindingSource.DataMember = "GetYears"
        Me.GetYearsBindingSource.DataSource = Me.DbRalviNexDataSet
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Font = New System.Drawing.Font("Segoe UI Semibold", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label74.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.Label74.Location = New System.Drawing.Point(98, 346)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(145, 19)
        Me.Label74.TabIndex = 224
        Me.Label74.Text = "- Click to view details"
        '
        'fldProdSerial
        '
        Me.fldProdSerial.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.fldProdSerial.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.fldProdSerial.FormattingEnabled = True
        Me.fldProdSerial.Location = New System.Drawing.Point(131, 220)
        Me.fldProdSerial.Name = "fldProdSerial"
        Me.fldProdSerial.Size = New System.Drawing.Size(180, 22)
        Me.fldProdSerial.TabIndex = 223
        Me.fldProdSerial.TabStop = False
        '
        'dgvSoldProd
        '
        Me.dgvSoldProd.AllowUserToAddRows = False
        Me.dgvSoldProd.AllowUserToDeleteRows = False
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.dgvSoldProd.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle5
        Me.dgvSoldProd.AutoGenerateColumns = False
        Me.dgvSoldProd.BackgroundColor = System.Drawing.SystemColors.ButtonHighlight
        Me.dgvSoldProd.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dgvSoldProd.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        Me.dgvSoldProd.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.ControlLight
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvSoldProd.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle6
        Me.dgvSoldProd.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvSoldProd.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn21, Me.DataGridViewTextBoxColumn23, Me.DataGridViewTextBoxColumn24, Me.DataGridViewTextBoxColumn25, Me.DataGridViewTextBoxColumn26, Me.DataGridViewTextBoxColumn27, Me.DataGridViewTextBoxColumn37, Me.DataGridViewTextBoxColumn38, Me.DataGridViewTextBoxColumn39, Me.Warranty, Me.DataGridViewTextBoxColumn33, Me.OrderID})
        Me.dgvSoldProd.DataSource = Me.SoldProductsBindingSource
        Me.dgvSoldProd.Location = New System.Drawing.Point(3, 373)
        Me.dgvSoldProd.Name = "dgvSoldProd"
        Me.dgvSoldProd.ReadOnly = True
        Me.dgvSoldProd.RowHeadersVisible = False
        Me.dgvSoldProd.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvSoldProd.Size = New System.Drawing.Size(980, 180)
        Me.dgvSoldProd.TabIndex = 5
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "ProductID"
        Me.DataGridViewTextBoxColumn21.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        Me.DataGridViewTextBoxColumn21.ReadOnly = True
        Me.DataGridViewTextBoxColumn21.Width = 50
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.DataPropertyName = "ProductName"
        Me.DataGridViewTextBoxColumn23.HeaderText = "Product"
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        Me.DataGridViewTextBoxColumn23.ReadOnly = True
        '
        'DataGridViewTextBoxColumn24
        '
        Me.DataGridViewTextBoxColumn24.DataPropertyName = "ProductCompany"
        Me.DataGridViewTextBoxColumn24.HeaderText = "Manufacturer"
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        Me.DataGridViewTextBoxColumn24.ReadOnly = True
        '
        'DataGridViewTextBoxColumn25
        '
        Me.DataGridViewTextBoxColumn25.DataPropertyName = "ProductModel"
        Me.DataGridViewTextBoxColumn25.HeaderText = "Model"
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        Me.DataGridViewTextBoxColumn25.ReadOnly = True
        '
        'DataGridViewTextBoxColumn26
        '
        Me.DataGridViewTextBoxColumn26.DataPropertyName = "OtherDetails"
        Me.DataGridViewTextBoxColumn26.HeaderText = "Specifications"
        Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        Me.DataGridViewTextBoxColumn26.ReadOnly = True
        Me.DataGridViewTextBoxColumn26.Width = 250
        '
        'DataGridViewTextBoxColumn27
        '
        Me.DataGridViewTextBoxColumn27.DataPropertyName = "InvoiceID"
        Me.DataGridViewTextBoxColumn27.HeaderText = "Inv #"
        Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        Me.DataGridViewTextBoxColumn27.ReadOnly = True
        Me.DataGridViewTextBoxColumn27.Width = 70
        '
        'DataGridViewTextBoxColumn37
        '
        Me.DataGridViewTextBoxColumn37.DataPropertyName = "Quantity"
        Me.DataGridViewTextBoxColumn37.HeaderText = "Qty"
        Me.DataGridViewTextBoxColumn37.Name = "DataGridViewTextBoxColumn37"
        Me.DataGridViewTextBoxColumn37.ReadOnly = True
        Me.DataGridViewTextBoxColumn37.Width = 50
        '
        'DataGridViewTextBoxColumn38
        '
        Me.DataGridViewTextBoxColumn38.DataPropertyName = "SaleDate"
        Me.DataGridViewTextBoxColumn38.HeaderText = "Sale Date"
        Me.DataGridViewTextBoxColumn38.Name = "DataGridViewTextBoxColumn38"
        Me.DataGridViewTextBoxColumn38.ReadOnly = True
        '
        'DataGridViewTextBoxColumn39
        '
        Me.DataGridViewTextBoxColumn39.DataPropertyName = "SalePrice"
        Me.DataGridViewTextBoxColumn39.HeaderText = "Sale Price"
        Me.DataGridViewTextBoxColumn39.Name = "DataGridViewTextBoxColumn39"
        Me.DataGridViewTextBoxColumn39.ReadOnly = True
        '
        'Warranty
        '
        Me.Warranty.DataPropertyName = "Warranty"
        Me.Warranty.HeaderText = "Wty"
        Me.Warranty.Name = "Warranty"
        Me.Warranty.ReadOnly = True
        Me.Warranty.Width = 50
        '
        'DataGridViewTextBoxColumn33
        '
        Me.DataGridViewTextBoxColumn33.DataPropertyName = "BridgeID"
        Me.DataGridViewTextBoxColumn33.HeaderText = "BrID"
        Me.DataGridViewTextBoxColumn33.Name = "DataGridViewTextBoxColumn33"
        Me.DataGridViewTextBoxColumn33.ReadOnly = True
        Me.DataGridViewTextBoxColumn33.Width = 50
        '
        'OrderID
        '
        Me.OrderID.DataPropertyName = "OrderID"
        Me.OrderID.HeaderText = "OrID"
        Me.OrderID.Name = "OrderID"
        Me.OrderID.ReadOnly = True
        Me.OrderID.Width = 50
        '
        'SoldProductsBindingSource
        '
        Me.SoldProductsBindingSource.DataMember = "SoldProducts"
        Me.SoldProductsBindingSource.DataSource = Me.DbRalviNexDataSet
        '
        'txtInvNum
        '
        Me.txtInvNum.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.txtInvNum.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtInvNum.Location = New System.Drawing.Point(457, 108)
        Me.txtInvNum.Name = "txtInvNum"
        Me.txtInvNum.ReadOnly = True
        Me.txtInvNum.Size = New System.Drawing.Size(180, 22)
        Me.txtInvNum.TabIndex = 222
        Me.txtInvNum.TabStop = False
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.Location = New System.Drawing.Point(349, 112)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(59, 14)
        Me.Label51.TabIndex = 221
        Me.Label51.Text = "Invoice #"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.Location = New System.Drawing.Point(677, 309)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(27, 14)
        Me.Label48.TabIndex = 220
        Me.Label48.Text = "City"
        '
        'txtVendorCity
        '
        Me.txtVendorCity.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.txtVendorCity.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtVendorCity.Location = New System.Drawing.Point(785, 305)
        Me.txtVendorCity.Name = "txtVendorCity"
        Me.txtVendorCity.ReadOnly = True
        Me.txtVendorCity.Size = New System.Drawing.Size(180, 22)
        Me.txtVendorCity.TabIndex = 219
        Me.txtVendorCity.TabStop = False
        '
        'txtVendorWebsite
        '
        Me.txtVendorWebsite.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.txtVendorWebsite.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtVendorWebsite.Location = New System.Drawing.Point(785, 277)
        Me.txtVendorWebsite.Name = "txtVendorWebsite"
        Me.txtVendorWebsite.ReadOnly = True
        Me.txtVendorWebsite.Size = New System.Drawing.Size(180, 22)
        Me.txtVendorWebsite.TabIndex = 218
        Me.txtVendorWebsite.TabStop = False
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.Location = New System.Drawing.Point(677, 281)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(52, 14)
        Me.Label49.TabIndex = 217
        Me.Label49.Text = "Website"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font("Segoe UI Semibold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.Label47.Location = New System.Drawing.Point(665, 80)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(154, 21)
        Me.Label47.TabIndex = 216
        Me.Label47.Text = "Vendor Information"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("Segoe UI Semibold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.Label46.Location = New System.Drawing.Point(338, 80)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(131, 21)
        Me.Label46.TabIndex = 215
        Me.Label46.Text = "Sale Information"
        '
        'txtProdPurchsPrice
        '
        Me.txtProdPurchsPrice.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.txtProdPurchsPrice.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtProdPurchsPrice.Location = New System.Drawing.Point(131, 304)
        Me.txtProdPurchsPrice.Name = "txtProdPurchsPrice"
        Me.txtProdPurchsPrice.ReadOnly = True
        Me.txtProdPurchsPrice.Size = New System.Drawing.Size(180, 22)
        Me.txtProdPurchsPrice.TabIndex = 212
        Me.txtProdPurchsPrice.TabStop = False
        '
        'txtProdPurchsDate
        '
        Me.txtProdPurchsDate.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.txtProdPurchsDate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtProdPurchsDate.Location = New System.Drawing.Point(131, 276)
        Me.txtProdPurchsDate.Name = "txtProdPurchsDate"
        Me.txtProdPurchsDate.ReadOnly = True
        Me.txtProdPurchsDate.Size = New System.Drawing.Size(180, 22)
        Me.txtProdPurchsDate.TabIndex = 211
        Me.txtProdPurchsDate.TabStop = False
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(21, 306)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(86, 14)
        Me.Label32.TabIndex = 214
        Me.Label32.Text = "Purchase Price"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(21, 278)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(86, 14)
        Me.Label33.TabIndex = 213
        Me.Label33.Text = "Purchase Date"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(677, 253)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(25, 14)
        Me.Label26.TabIndex = 210
        Me.Label26.Text = "Fax"
        '
        'txtVendorContact
        '
        Me.txtVendorContact.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.txtVendorContact.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtVendorContact.Location = New System.Drawing.Point(785, 193)
        Me.txtVendorContact.Name = "txtVendorContact"
        Me.txtVendorContact.ReadOnly = True
        Me.txtVendorContact.Size = New System.Drawing.Size(180, 22)
        Me.txtVendorContact.TabIndex = 207
        Me.txtVendorContact.TabStop = False
        '
        'txtVendorFax
        '
        Me.txtVendorFax.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.txtVendorFax.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtVendorFax.Location = New System.Drawing.Point(785, 249)
        Me.txtVendorFax.Name = "txtVendorFax"
        Me.txtVendorFax.ReadOnly = True
        Me.txtVendorFax.Size = New System.Drawing.Size(180, 22)
        Me.txtVendorFax.TabIndex = 209
        Me.txtVendorFax.TabStop = False
        '
        'txtVendorTel
        '
        Me.txtVendorTel.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.txtVendorTel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtVendorTel.Location = New System.Drawing.Point(785, 221)
        Me.txtVendorTel.Name = "txtVendorTel"
        Me.txtVendorTel.ReadOnly = True
        Me.txtVendorTel.Size = New System.Drawing.Size(180, 22)
        Me.txtVendorTel.TabIndex = 208
        Me.txtVendorTel.TabStop = False
        '
        'txtVendorOwner
        '
        Me.txtVendorOwner.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.txtVendorOwner.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtVendorOwner.Location = New System.Drawing.Point(785, 165)
        Me.txtVendorOwner.Name = "txtVendorOwner"
        Me.txtVendorOwner.ReadOnly = True
        Me.txtVendorOwner.Size = New System.Drawing.Size(180, 22)
        Me.txtVendorOwner.TabIndex = 206
        Me.txtVendorOwner.TabStop = False
        '
        'txtVendor
        '
        Me.txtVendor.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.txtVendor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtVendor.Location = New System.Drawing.Point(785, 137)
        Me.txtVendor.Name = "txtVendor"
        Me.txtVendor.ReadOnly = True
        Me.txtVendor.Size = New System.Drawing.Size(180, 22)
        Me.txtVendor.TabIndex = 200
        Me.txtVendor.TabStop = False
        '
        'txtVendorInvNum
        '
        Me.txtVendorInvNum.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.txtVendorInvNum.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtVendorInvNum.Location = New System.Drawing.Point(785, 109)
        Me.txtVendorInvNum.Name = "txtVendorInvNum"
        Me.txtVendorInvNum.ReadOnly = True
        Me.txtVendorInvNum.Size = New System.Drawing.Size(180, 22)
        Me.txtVendorInvNum.TabIndex = 199
        Me.txtVendorInvNum.TabStop = False
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(677, 141)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(47, 14)
        Me.Label27.TabIndex = 203
        Me.Label27.Text = "Vendor"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(677, 113)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(59, 14)
        Me.Label28.TabIndex = 202
        Me.Label28.Text = "Invoice #"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(677, 169)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(44, 14)
        Me.Label29.TabIndex = 201
        Me.Label29.Text = "Owner"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(677, 225)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(66, 14)
        Me.Label30.TabIndex = 205
        Me.Label30.Text = "Telephone"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(677, 197)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(63, 14)
        Me.Label31.TabIndex = 204
        Me.Label31.Text = "Contact #"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(351, 282)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(27, 14)
        Me.Label25.TabIndex = 198
        Me.Label25.Text = "City"
        '
        'txtInvCust
        '
        Me.txtInvCust.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.txtInvCust.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtInvCust.Location = New System.Drawing.Point(457, 220)
        Me.txtInvCust.Name = "txtInvCust"
        Me.txtInvCust.ReadOnly = True
        Me.txtInvCust.Size = New System.Drawing.Size(180, 22)
        Me.txtInvCust.TabIndex = 195
        Me.txtInvCust.TabStop = False
        '
        'txtInvCustCity
        '
        Me.txtInvCustCity.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.txtInvCustCity.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    End Sub

End Class
