Partial Class addproductForm
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim DataGridViewCellStyle61 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        txtInvCustCity.Location = New System.Drawing.Point(457, 276)
        txtInvCustCity.Name = "txtInvCustCity"
        txtInvCustCity.ReadOnly = True
        txtInvCustCity.Size = New System.Drawing.Size(180, 22)
        txtInvCustCity.TabIndex = 197
        txtInvCustCity.TabStop = False
        '
        'txtInvCustCont
        '
        Me.txtInvCustCont.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.txtInvCustCont.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtInvCustCont.Location = New System.Drawing.Point(457, 248)
        Me.txtInvCustCont.Name = "txtInvCustCont"
        Me.txtInvCustCont.ReadOnly = True
        Me.txtInvCustCont.Size = New System.Drawing.Size(180, 22)
        Me.txtInvCustCont.TabIndex = 196
        Me.txtInvCustCont.TabStop = False
        '
        'txtInvTotal
        '
        Me.txtInvTotal.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.txtInvTotal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtInvTotal.Location = New System.Drawing.Point(457, 192)
        Me.txtInvTotal.Name = "txtInvTotal"
        Me.txtInvTotal.ReadOnly = True
        Me.txtInvTotal.Size = New System.Drawing.Size(180, 22)
        Me.txtInvTotal.TabIndex = 194
        Me.txtInvTotal.TabStop = False
        '
        'txtProdName
        '
        Me.txtProdName.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.txtProdName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtProdName.Location = New System.Drawing.Point(131, 136)
        Me.txtProdName.Name = "txtProdName"
        Me.txtProdName.ReadOnly = True
        Me.txtProdName.Size = New System.Drawing.Size(180, 22)
        Me.txtProdName.TabIndex = 191
        Me.txtProdName.TabStop = False
        '
        'txtProdModel
        '
        Me.txtProdModel.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.txtProdModel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtProdModel.Location = New System.Drawing.Point(131, 192)
        Me.txtProdModel.Name = "txtProdModel"
        Me.txtProdModel.ReadOnly = True
        Me.txtProdModel.Size = New System.Drawing.Size(180, 22)
        Me.txtProdModel.TabIndex = 193
        Me.txtProdModel.TabStop = False
        '
        'txtProdComp
        '
        Me.txtProdComp.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.txtProdComp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtProdComp.Location = New System.Drawing.Point(131, 164)
        Me.txtProdComp.Name = "txtProdComp"
        Me.txtProdComp.ReadOnly = True
        Me.txtProdComp.Size = New System.Drawing.Size(180, 22)
        Me.txtProdComp.TabIndex = 192
        Me.txtProdComp.TabStop = False
        '
        'txtProdId
        '
        Me.txtProdId.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.txtProdId.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtProdId.Location = New System.Drawing.Point(131, 108)
        Me.txtProdId.Name = "txtProdId"
        Me.txtProdId.ReadOnly = True
        Me.txtProdId.Size = New System.Drawing.Size(180, 22)
        Me.txtProdId.TabIndex = 190
        Me.txtProdId.TabStop = False
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Segoe UI Semibold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.Label24.Location = New System.Drawing.Point(6, 344)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(97, 21)
        Me.Label24.TabIndex = 189
        Me.Label24.Text = "Product List"
        '
        'txtBarcode
        '
        Me.txtBarcode.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.txtBarcode.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtBarcode.Location = New System.Drawing.Point(131, 248)
        Me.txtBarcode.Name = "txtBarcode"
        Me.txtBarcode.ReadOnly = True
        Me.txtBarcode.Size = New System.Drawing.Size(180, 22)
        Me.txtBarcode.TabIndex = 160
        Me.txtBarcode.TabStop = False
        '
        'txtInvProdSalePrice
        '
        Me.txtInvProdSalePrice.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.txtInvProdSalePrice.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtInvProdSalePrice.Location = New System.Drawing.Point(457, 164)
        Me.txtInvProdSalePrice.Name = "txtInvProdSalePrice"
        Me.txtInvProdSalePrice.ReadOnly = True
        Me.txtInvProdSalePrice.Size = New System.Drawing.Size(180, 22)
        Me.txtInvProdSalePrice.TabIndex = 162
        Me.txtInvProdSalePrice.TabStop = False
        '
        'txtInvDate
        '
        Me.txtInvDate.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.txtInvDate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtInvDate.Location = New System.Drawing.Point(457, 136)
        Me.txtInvDate.Name = "txtInvDate"
        Me.txtInvDate.ReadOnly = True
        Me.txtInvDate.Size = New System.Drawing.Size(180, 22)
        Me.txtInvDate.TabIndex = 161
        Me.txtInvDate.TabStop = False
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(21, 250)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(51, 14)
        Me.Label34.TabIndex = 171
        Me.Label34.Text = "Barcode"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(21, 196)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(39, 14)
        Me.Label35.TabIndex = 178
        Me.Label35.Text = "Model"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(349, 168)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(63, 14)
        Me.Label36.TabIndex = 170
        Me.Label36.Text = "Item Price"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(21, 168)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(79, 14)
        Me.Label37.TabIndex = 177
        Me.Label37.Text = "Manufacturer"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(349, 140)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(33, 14)
        Me.Label38.TabIndex = 169
        Me.Label38.Text = "Date"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(21, 140)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(50, 14)
        Me.Label39.TabIndex = 176
        Me.Label39.Text = "Product"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(349, 196)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(78, 14)
        Me.Label40.TabIndex = 168
        Me.Label40.Text = "Invoice Total"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.Location = New System.Drawing.Point(21, 223)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(48, 14)
        Me.Label41.TabIndex = 167
        Me.Label41.Text = "Serial #"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.Location = New System.Drawing.Point(349, 252)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(63, 14)
        Me.Label42.TabIndex = 175
        Me.Label42.Text = "Contact #"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.Location = New System.Drawing.Point(349, 224)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(94, 14)
        Me.Label43.TabIndex = 174
        Me.Label43.Text = "Customer Name"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.Location = New System.Drawing.Point(21, 112)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(66, 14)
        Me.Label44.TabIndex = 173
        Me.Label44.Text = "Product ID"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Segoe UI Semibold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.Label45.Location = New System.Drawing.Point(8, 80)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(159, 21)
        Me.Label45.TabIndex = 172
        Me.Label45.Text = "Product Information"
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.txtRetQty)
        Me.TabPage4.Controls.Add(Me.Label102)
        Me.TabPage4.Controls.Add(Me.Label101)
        Me.TabPage4.Controls.Add(Me.txtCustName)
        Me.TabPage4.Controls.Add(Me.GroupBox3)
        Me.TabPage4.Controls.Add(Me.txtRetSaleDate)
        Me.TabPage4.Controls.Add(Me.txtRetRetDate)
        Me.TabPage4.Controls.Add(Me.Label93)
        Me.TabPage4.Controls.Add(Me.txtRetComp)
        Me.TabPage4.Controls.Add(Me.Label81)
        Me.TabPage4.Controls.Add(Me.txtRetProdID)
        Me.TabPage4.Controls.Add(Me.txtRetModel)
        Me.TabPage4.Controls.Add(Me.Label83)
        Me.TabPage4.Controls.Add(Me.txtRetSalePrice)
        Me.TabPage4.Controls.Add(Me.txtRetAmount)
        Me.TabPage4.Controls.Add(Me.txtRetSerial)
        Me.TabPage4.Controls.Add(Me.Label84)
        Me.TabPage4.Controls.Add(Me.txtRetInvNum)
        Me.TabPage4.Controls.Add(Me.lblRetQty)
        Me.TabPage4.Controls.Add(Me.Label86)
        Me.TabPage4.Controls.Add(Me.Label87)
        Me.TabPage4.Controls.Add(Me.Label88)
        Me.TabPage4.Controls.Add(Me.txtRetProd)
        Me.TabPage4.Controls.Add(Me.Label89)
        Me.TabPage4.Controls.Add(Me.Label91)
        Me.TabPage4.Controls.Add(Me.Label92)
        Me.TabPage4.Controls.Add(Me.Label79)
        Me.TabPage4.Controls.Add(Me.dgvSaleReturnProd)
        Me.TabPage4.Controls.Add(Me.Label80)
        Me.TabPage4.ImageIndex = 2
        Me.TabPage4.Location = New System.Drawing.Point(4, 29)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(986, 557)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "  Sales Ret."
        Me.TabPage4.ToolTipText = "View Sale returned products"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'txtRetQty
        '
        Me.txtRetQty.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.txtRetQty.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtRetQty.Location = New System.Drawing.Point(772, 201)
        Me.txtRetQty.MaxLength = 255
        Me.txtRetQty.Name = "txtRetQty"
        Me.txtRetQty.ReadOnly = True
        Me.txtRetQty.Size = New System.Drawing.Size(180, 22)
        Me.txtRetQty.TabIndex = 273
        Me.txtRetQty.TabStop = False
        '
        'Label102
        '
        Me.Label102.AutoSize = True
        Me.Label102.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label102.Location = New System.Drawing.Point(674, 206)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(54, 14)
        Me.Label102.TabIndex = 272
        Me.Label102.Text = "Quantity"
        '
        'Label101
        '
        Me.Label101.AutoSize = True
        Me.Label101.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label101.Location = New System.Drawing.Point(360, 205)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(59, 14)
        Me.Label101.TabIndex = 271
        Me.Label101.Text = "Customer"
        '
        'txtCustName
        '
        Me.txtCustName.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.txtCustName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCustName.Location = New System.Drawing.Point(454, 201)
        Me.txtCustName.MaxLength = 255
        Me.txtCustName.Name = "txtCustName"
        Me.txtCustName.ReadOnly = True
        Me.txtCustName.Size = New System.Drawing.Size(180, 22)
        Me.txtCustName.TabIndex = 270
        Me.txtCustName.TabStop = False
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.comboBoxInvNumRet)
        Me.GroupBox3.Controls.Add(Me.Label94)
        Me.GroupBox3.Controls.Add(Me.Label95)
        Me.GroupBox3.Controls.Add(Me.Label96)
        Me.GroupBox3.Controls.Add(Me.comboBoxRetMonth)
        Me.GroupBox3.Controls.Add(Me.comboBoxRetYear)
        Me.GroupBox3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(11, 7)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(294, 64)
        Me.GroupBox3.TabIndex = 269
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Search Products"
        '
        'comboBoxInvNumRet
        '
        Me.comboBoxInvNumRet.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.comboBoxInvNumRet.DataSource = Me.ReturnedInvoiceIDBindingSource
        Me.comboBoxInvNumRet.DisplayMember = "InvoiceID"
        Me.comboBoxInvNumRet.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comboBoxInvNumRet.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.comboBoxInvNumRet.FormattingEnabled = True
        Me.comboBoxInvNumRet.IntegralHeight = False
        Me.comboBoxInvNumRet.Location = New System.Drawing.Point(191, 36)
        Me.comboBoxInvNumRet.MaxDropDownItems = 10
        Me.comboBoxInvNumRet.Name = "comboBoxInvNumRet"
        Me.comboBoxInvNumRet.Size = New System.Drawing.Size(96, 21)
        Me.comboBoxInvNumRet.TabIndex = 4
        Me.comboBoxInvNumRet.ValueMember = "InvoiceID"
        '
        'ReturnedInvoiceIDBindingSource
        '
        Me.ReturnedInvoiceIDBindingSource.DataMember = "ReturnedInvoiceID"
        Me.ReturnedInvoiceIDBindingSource.DataSource = Me.DbRalviNexDataSet
        '
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label94.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label94.Location = New System.Drawing.Point(189, 18)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(52, 14)
        Me.Label94.TabIndex = 242
        Me.Label94.Text = "Invoices"
        '
        'Label95
        '
        Me.Label95.AutoSize = True
        Me.Label95.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label95.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label95.Location = New System.Drawing.Point(84, 18)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(42, 14)
        Me.Label95.TabIndex = 241
        Me.Label95.Text = "Month"
        '
        'Label96
        '
        Me.Label96.AutoSize = True
        Me.Label96.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label96.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label96.Location = New System.Drawing.Point(6, 18)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(30, 14)
        Me.Label96.TabIndex = 240
        Me.Label96.Text = "Year"
        '
        'comboBoxRetMonth
        '
        Me.comboBoxRetMonth.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.comboBoxRetMonth.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.comboBoxRetMonth.FormattingEnabled = True
        Me.comboBoxRetMonth.Items.AddRange(New Object() {"January", "February", "March", "April", "May", "June", "July", "August", "September", "October", "November", "December"})
        Me.comboBoxRetMonth.Location = New System.Drawing.Point(87, 36)
        Me.comboBoxRetMonth.Name = "comboBoxRetMonth"
        Me.comboBoxRetMonth.Size = New System.Drawing.Size(99, 21)
        Me.comboBoxRetMonth.TabIndex = 239
        '
        'comboBoxRetYear
        '
        Me.comboBoxRetYear.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.comboBoxRetYear.DataSource = Me.GetYearsBindingSource
        Me.comboBoxRetYear.DisplayMember = "Year"
        Me.comboBoxRetYear.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comboBoxRetYear.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.comboBoxRetYear.FormattingEnabled = True
        Me.comboBoxRetYear.Location = New System.Drawing.Point(6, 36)
        Me.comboBoxRetYear.Name = "comboBoxRetYear"
        Me.comboBoxRetYear.Size = New System.Drawing.Size(75, 21)
        Me.comboBoxRetYear.TabIndex = 238
        '
        'txtRetSaleDate
        '
        Me.txtRetSaleDate.CustomFormat = "dd/MM/yyyy"
        Me.txtRetSaleDate.Enabled = False
        Me.txtRetSaleDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.txtRetSaleDate.Location = New System.Drawing.Point(454, 117)
        Me.txtRetSaleDate.Name = "txtRetSaleDate"
        Me.txtRetSaleDate.Size = New System.Drawing.Size(180, 22)
        Me.txtRetSaleDate.TabIndex = 268
        Me.txtRetSaleDate.TabStop = False
        '
        'txtRetRetDate
        '
        Me.txtRetRetDate.CustomFormat = "dd/MM/yyyy"
        Me.txtRetRetDate.Enabled = False
        Me.txtRetRetDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.txtRetRetDate.Location = New System.Drawing.Point(772, 116)
        Me.txtRetRetDate.Name = "txtRetRetDate"
        Me.txtRetRetDate.Size = New System.Drawing.Size(180, 22)
        Me.txtRetRetDate.TabIndex = 266
        Me.txtRetRetDate.TabStop = False
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label93.Location = New System.Drawing.Point(674, 121)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(74, 14)
        Me.Label93.TabIndex = 267
        Me.Label93.Text = "Return Date"
        '
        'txtRetComp
        '
        Me.txtRetComp.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.txtRetComp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtRetComp.Location = New System.Drawing.Point(138, 173)
        Me.txtRetComp.MaxLength = 255
        Me.txtRetComp.Name = "txtRetComp"
        Me.txtRetComp.ReadOnly = True
        Me.txtRetComp.Size = New System.Drawing.Size(180, 22)
        Me.txtRetComp.TabIndex = 265
        Me.txtRetComp.TabStop = False
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label81.Location = New System.Drawing.Point(34, 177)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(79, 14)
        Me.Label81.TabIndex = 264
        Me.Label81.Text = "Manufacturer"
        '
        'txtRetProdID
        '
        Me.txtRetProdID.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.txtRetProdID.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtRetProdID.Location = New System.Drawing.Point(138, 117)
        Me.txtRetProdID.MaxLength = 255
        Me.txtRetProdID.Name = "txtRetProdID"
        Me.txtRetProdID.ReadOnly = True
        Me.txtRetProdID.Size = New System.Drawing.Size(180, 22)
        Me.txtRetProdID.TabIndex = 262
        Me.txtRetProdID.TabStop = False
        '
        'txtRetModel
        '
        Me.txtRetModel.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.txtRetModel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtRetModel.Location = New System.Drawing.Point(138, 201)
        Me.txtRetModel.MaxLength = 255
        Me.txtRetModel.Name = "txtRetModel"
        Me.txtRetModel.ReadOnly = True
        Me.txtRetModel.Size = New System.Drawing.Size(180, 22)
        Me.txtRetModel.TabIndex = 261
        Me.txtRetModel.TabStop = False
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label83.Location = New System.Drawing.Point(34, 205)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(39, 14)
        Me.Label83.TabIndex = 260
        Me.Label83.Text = "Model"
        '
        'txtRetSalePrice
        '
        Me.txtRetSalePrice.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.txtRetSalePrice.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtRetSalePrice.Location = New System.Drawing.Point(454, 145)
        Me.txtRetSalePrice.MaxLength = 255
        Me.txtRetSalePrice.Name = "txtRetSalePrice"
        Me.txtRetSalePrice.ReadOnly = True
        Me.txtRetSalePrice.Size = New System.Drawing.Size(180, 22)
        Me.txtRetSalePrice.TabIndex = 259
        Me.txtRetSalePrice.TabStop = False
        '
        'txtRetAmount
        '
        Me.txtRetAmount.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.txtRetAmount.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtRetAmount.Location = New System.Drawing.Point(772, 144)
        Me.txtRetAmount.MaxLength = 255
        Me.txtRetAmount.Name = "txtRetAmount"
        Me.txtRetAmount.ReadOnly = True
        Me.txtRetAmount.Size = New System.Drawing.Size(180, 22)
        Me.txtRetAmount.TabIndex = 258
        Me.txtRetAmount.TabStop = False
        '
        'txtRetSerial
        '
        Me.txtRetSerial.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.txtRetSerial.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtRetSerial.Location = New System.Drawing.Point(772, 172)
        Me.txtRetSerial.MaxLength = 255
        Me.txtRetSerial.Name = "txtRetSerial"
        Me.txtRetSerial.ReadOnly = True
        Me.txtRetSerial.Size = New System.Drawing.Size(180, 22)
        Me.txtRetSerial.TabIndex = 257
        Me.txtRetSerial.TabStop = False
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label84.Location = New System.Drawing.Point(360, 177)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(59, 14)
        Me.Label84.TabIndex = 256
        Me.Label84.Text = "Invoice #"
        '
        'txtRetInvNum
        '
        Me.txtRetInvNum.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.txtRetInvNum.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtRetInvNum.Location = New System.Drawing.Point(454, 173)
        Me.txtRetInvNum.MaxLength = 255
        Me.txtRetInvNum.Name = "txtRetInvNum"
        Me.txtRetInvNum.ReadOnly = True
        Me.txtRetInvNum.Size = New System.Drawing.Size(180, 22)
        Me.txtRetInvNum.TabIndex = 252
        Me.txtRetInvNum.TabStop = False
        '
        'lblRetQty
        '
        Me.lblRetQty.AutoSize = True
        Me.lblRetQty.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRetQty.Location = New System.Drawing.Point(674, 177)
        Me.lblRetQty.Name = "lblRetQty"
        Me.lblRetQty.Size = New System.Drawing.Size(48, 14)
        Me.lblRetQty.TabIndex = 255
        Me.lblRetQty.Text = "Serial #"
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label86.Location = New System.Drawing.Point(674, 149)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(92, 14)
        Me.Label86.TabIndex = 254
        Me.Label86.Text = "Return Amount"
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label87.Location = New System.Drawing.Point(360, 149)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(59, 14)
        Me.Label87.TabIndex = 253
        Me.Label87.Text = "Sale Price"
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label88.Location = New System.Drawing.Point(34, 149)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(50, 14)
        Me.Label88.TabIndex = 249
        Me.Label88.Text = "Product"
        '
        'txtRetProd
        '
        Me.txtRetProd.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.txtRetProd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtRetProd.Location = New System.Drawing.Point(138, 145)
        Me.txtRetProd.MaxLength = 255
        Me.txtRetProd.Name = "txtRetProd"
        Me.txtRetProd.ReadOnly = True
        Me.txtRetProd.Size = New System.Drawing.Size(180, 22)
        Me.txtRetProd.TabIndex = 244
        Me.txtRetProd.TabStop = False
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label89.Location = New System.Drawing.Point(360, 121)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(59, 14)
        Me.Label89.TabIndex = 248
        Me.Label89.Text = "Sale Date"
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label91.Location = New System.Drawing.Point(34, 121)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(66, 14)
        Me.Label91.TabIndex = 246
        Me.Label91.Text = "Product ID"
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.Font = New System.Drawing.Font("Segoe UI Semibold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label92.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.Label92.Location = New System.Drawing.Point(8, 80)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(140, 21)
        Me.Label92.TabIndex = 245
        Me.Label92.Text = "Returned Product"
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.Font = New System.Drawing.Font("Segoe UI Semibold", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label79.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.Label79.Location = New System.Drawing.Point(106, 243)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(145, 19)
        Me.Label79.TabIndex = 242
        Me.Label79.Text = "- Click to view details"
        '
        'dgvSaleReturnProd
        '
        Me.dgvSaleReturnProd.AllowUserToAddRows = False
        Me.dgvSaleReturnProd.AllowUserToDeleteRows = False
        DataGridViewCellStyle61.BackColor = System.Drawing.Color.GhostWhite
        Me.dgvSaleReturnProd.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle61
        Me.dgvSaleReturnProd.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvSaleReturnProd.AutoGenerateColumns = False
        Me.dgvSaleReturnProd.BackgroundColor = System.Drawing.SystemColors.ButtonHighlight
        Me.dgvSaleReturnProd.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dgvSaleReturnProd.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.RaisedHorizontal
        Me.dgvSaleReturnProd.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.dgvSaleReturnProd.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvSaleReturnProd.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn34, Me.DataGridViewTextBoxColumn35, Me.DataGridViewTextBoxColumn40, Me.DataGridViewTextBoxColumn41, Me.DataGridViewTextBoxColumn42, Me.SalePriceDataGridViewTextBoxColumn, Me.InvoiceIDDataGridViewTextBoxColumn, Me.ReturnDateDataGridViewTextBoxColumn, Me.AmountReturnedDataGridViewTextBoxColumn, Me.DataGridViewTextBoxColumn43, Me.SerialNoDataGridViewTextBoxColumn, Me.CustomerName, Me.ContactNo})
        Me.dgvSaleReturnProd.DataSource = Me.SaleReturnBindingSource
        Me.dgvSaleReturnProd.Location = New System.Drawing.Point(3, 272)
        Me.dgvSaleReturnProd.Name = "dgvSaleReturnProd"
        Me.dgvSaleReturnProd.ReadOnly = True
        Me.dgvSaleReturnProd.RowHeadersVisible = False
        Me.dgvSaleReturnProd.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dgvSaleReturnProd.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvSaleReturnProd.Size = New System.Drawing.Size(980, 282)
        Me.dgvSaleReturnProd.TabIndex = 241
        Me.dgvSaleReturnProd.TabStop = False
        '
        'DataGridViewTextBoxColumn34
        '
        Me.DataGridViewTextBoxColumn34.DataPropertyName = "ProductID"
        Me.DataGridViewTextBoxColumn34.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn34.Name = "DataGridViewTextBoxColumn34"
        Me.DataGridViewTextBoxColumn34.ReadOnly = True
        Me.DataGridViewTextBoxColumn34.Width = 50
        '
        'DataGridViewTextBoxColumn35
        '
        Me.DataGridViewTextBoxColumn35.DataPropertyName = "ProductName"
        Me.DataGridViewTextBoxColumn35.HeaderText = "Product"
        Me.DataGridViewTextBoxColumn35.Name = "DataGridViewTextBoxColumn35"
        Me.DataGridViewTextBoxColumn35.ReadOnly = True
        '
        'DataGridViewTextBoxColumn40
        '
        Me.DataGridViewTextBoxColumn40.DataPropertyName = "ProductCompany"
        Me.DataGridViewTextBoxColumn40.HeaderText = "Manufacturer"
        Me.DataGridViewTextBoxColumn40.Name = "DataGridViewTextBoxColumn40"
        Me.DataGridViewTextBoxColumn40.ReadOnly = True
        '
        'DataGridViewTextBoxColumn41
        '
        Me.DataGridViewTextBoxColumn41.DataPropertyName = "ProductModel"
        Me.DataGridViewTextBoxColumn41.HeaderText = "Model"
        Me.DataGridViewTextBoxColumn41.Name = "DataGridViewTextBoxColumn41"
        Me.DataGridViewTextBoxColumn41.ReadOnly = True
        '
        'DataGridViewTextBoxColumn42
        '
        Me.DataGridViewTextBoxColumn42.DataPropertyName = "SaleDate"
        Me.DataGridViewTextBoxColumn42.HeaderText = "Sale Date"
        Me.DataGridViewTextBoxColumn42.Name = "DataGridViewTextBoxColumn42"
        Me.DataGridViewTextBoxColumn42.ReadOnly = True
        '
        'SalePriceDataGridViewTextBoxColumn
        '
        Me.SalePriceDataGridViewTextBoxColumn.DataPropertyName = "SalePrice"
        Me.SalePriceDataGridViewTextBoxColumn.HeaderText = "Sale Price"
        Me.SalePriceDataGridViewTextBoxColumn.Name = "SalePriceDataGridViewTextBoxColumn"
        Me.SalePriceDataGridViewTextBoxColumn.ReadOnly = True
        '
        'InvoiceIDDataGridViewTextBoxColumn
        '
        Me.InvoiceIDDataGridViewTextBoxColumn.DataPropertyName = "InvoiceID"
        Me.InvoiceIDDataGridViewTextBoxColumn.HeaderText = "Inv #"
        Me.InvoiceIDDataGridViewTextBoxColumn.Name = "InvoiceIDDataGridViewTextBoxColumn"
        Me.InvoiceIDDataGridViewTextBoxColumn.ReadOnly = True
        Me.InvoiceIDDataGridViewTextBoxColumn.Width = 60
        '
        'ReturnDateDataGridViewTextBoxColumn
        '
        Me.ReturnDateDataGridViewTextBoxColumn.DataPropertyName = "ReturnDate"
        Me.ReturnDateDataGridViewTextBoxColumn.HeaderText = "Return Date"
        Me.ReturnDateDataGridViewTextBoxColumn.Name = "ReturnDateDataGridViewTextBoxColumn"
        Me.ReturnDateDataGridViewTextBoxColumn.ReadOnly = True
        '
        'AmountReturnedDataGridViewTextBoxColumn
        '
        Me.AmountReturnedDataGridViewTextBoxColumn.DataPropertyName = "AmountReturned"
        Me.AmountReturnedDataGridViewTextBoxColumn.HeaderText = "Amount Ret."
        Me.AmountReturnedDataGridViewTextBoxColumn.Name = "AmountReturnedDataGridViewTextBoxColumn"
        Me.AmountReturnedDataGridViewTextBoxColumn.ReadOnly = True
        Me.AmountReturnedDataGridViewTextBoxColumn.Width = 110
        '
        'DataGridViewTextBoxColumn43
        '
        Me.DataGridViewTextBoxColumn43.DataPropertyName = "Quantity"
        Me.DataGridViewTextBoxColumn43.HeaderText = "Qty"
        Me.DataGridViewTextBoxColumn43.Name = "DataGridViewTextBoxColumn43"
        Me.DataGridViewTextBoxColumn43.ReadOnly = True
        Me.DataGridViewTextBoxColumn43.Width = 50
        '
        'SerialNoDataGridViewTextBoxColumn
        '
        Me.SerialNoDataGridViewTextBoxColumn.DataPropertyName = "SerialNo"
        Me.SerialNoDataGridViewTextBoxColumn.HeaderText = "Serial #"
        Me.SerialNoDataGridViewTextBoxColumn.Name = "SerialNoDataGridViewTextBoxColumn"
        Me.SerialNoDataGridViewTextBoxColumn.ReadOnly = True
        '
        'CustomerName
        '
        Me.CustomerName.DataPropertyName = "CustomerName"
        Me.CustomerName.HeaderText = "CustomerName"
        Me.CustomerName.Name = "CustomerName"
        Me.CustomerName.ReadOnly = True
        '
        'ContactNo
        '
        Me.ContactNo.DataPropertyName = "ContactNo"
        Me.ContactNo.HeaderText = "ContactNo"
        Me.ContactNo.Name = "ContactNo"
        Me.ContactNo.ReadOnly = True
        '
        'SaleReturnBindingSource
        '
        Me.SaleReturnBindingSource.DataMember = "SaleReturn"
        Me.SaleReturnBindingSource.DataSource = Me.DbRalviNexDataSet
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.Font = New System.Drawing.Font("Segoe UI Semibold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label80.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.Label80.Location = New System.Drawing.Point(8, 241)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(97, 21)
        Me.Label80.TabIndex = 240
        Me.Label80.Text = "Product List"
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.fldPrRetQty)
        Me.TabPage5.Controls.Add(Me.Label118)
        Me.TabPage5.Controls.Add(Me.Label2)
        Me.TabPage5.Controls.Add(Me.fldPrRetVendor)
        Me.TabPage5.Controls.Add(Me.GroupBox5)
        Me.TabPage5.Controls.Add(Me.fldPrRetPurDate)
        Me.TabPage5.Controls.Add(Me.fldPrRetRetDate)
        Me.TabPage5.Controls.Add(Me.Label105)
        Me.TabPage5.Controls.Add(Me.fldPrRetCompany)
        Me.TabPage5.Controls.Add(Me.Label106)
        Me.TabPage5.Controls.Add(Me.fldPrRetProdId)
        Me.TabPage5.Controls.Add(Me.fldPrRetModel)
        Me.TabPage5.Controls.Add(Me.Label107)
        Me.TabPage5.Controls.Add(Me.fldPrRetPurPrice)
        Me.TabPage5.Controls.Add(Me.fldPrRetRetAmount)
        Me.TabPage5.Controls.Add(Me.fldPrRetSerial)
        Me.TabPage5.Controls.Add(Me.Label108)
        Me.TabPage5.Controls.Add(Me.fldPrRetPurInv)
        Me.TabPage5.Controls.Add(Me.Label109)
        Me.TabPage5.Controls.Add(Me.Label110)
        Me.TabPage5.Controls.Add(Me.Label111)
        Me.TabPage5.Controls.Add(Me.Label112)
        Me.TabPage5.Controls.Add(Me.fldPrRetProd)
        Me.TabPage5.Controls.Add(Me.Label113)
        Me.TabPage5.Controls.Add(Me.Label114)
        Me.TabPage5.Controls.Add(Me.Label115)
        Me.TabPage5.Controls.Add(Me.Label116)
        Me.TabPage5.Controls.Add(Me.dgvPurchaseRetProd)
        Me.TabPage5.Controls.Add(Me.Label117)
        Me.TabPage5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TabPage5.ImageIndex = 3
        Me.TabPage5.Location = New System.Drawing.Point(4, 29)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(986, 557)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "  Purchases Ret."
        Me.TabPage5.ToolTipText = "View Purchase returned products"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'fldPrRetQty
        '
        Me.fldPrRetQty.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.fldPrRetQty.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.fldPrRetQty.Location = New System.Drawing.Point(772, 200)
        Me.fldPrRetQty.MaxLength = 255
        Me.fldPrRetQty.Name = "fldPrRetQty"
        Me.fldPrRetQty.ReadOnly = True
        Me.fldPrRetQty.Size = New System.Drawing.Size(180, 22)
        Me.fldPrRetQty.TabIndex = 300
        Me.fldPrRetQty.TabStop = False
        '
        'Label118
        '
        Me.Label118.AutoSize = True
        Me.Label118.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label118.Location = New System.Drawing.Point(674, 205)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(54, 14)
        Me.Label118.TabIndex = 299
        Me.Label118.Text = "Quantity"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(360, 205)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(47, 14)
        Me.Label2.TabIndex = 298
        Me.Label2.Text = "Vendor"
        '
        'fldPrRetVendor
        '
        Me.fldPrRetVendor.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.fldPrRetVendor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.fldPrRetVendor.Location = New System.Drawing.Point(454, 201)
        Me.fldPrRetVendor.MaxLength = 255
        Me.fldPrRetVendor.Name = "fldPrRetVendor"
        Me.fldPrRetVendor.ReadOnly = True
        Me.fldPrRetVendor.Size = New System.Drawing.Size(180, 22)
        Me.fldPrRetVendor.TabIndex = 297
        Me.fldPrRetVendor.TabStop = False
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Label103)
        Me.GroupBox5.Controls.Add(Me.Label104)
        Me.GroupBox5.Controls.Add(Me.comboBoxPrRetMonth)
        Me.GroupBox5.Controls.Add(Me.comboBoxPrRetYear)
        Me.GroupBox5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox5.Location = New System.Drawing.Point(11, 7)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(194, 64)
        Me.GroupBox5.TabIndex = 296
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Search Products"
        '
        'Label103
        '
        Me.Label103.AutoSize = True
        Me.Label103.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label103.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label103.Location = New System.Drawing.Point(84, 18)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(42, 14)
        Me.Label103.TabIndex = 241
        Me.Label103.Text = "Month"
        '
        'Label104
        '
        Me.Label104.AutoSize = True
        Me.Label104.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label104.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label104.Location = New System.Drawing.Point(6, 18)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(30, 14)
        Me.Label104.TabIndex = 240
        Me.Label104.Text = "Year"
        '
        'comboBoxPrRetMonth
        '
        Me.comboBoxPrRetMonth.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.comboBoxPrRetMonth.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.comboBoxPrRetMonth.FormattingEnabled = True
        Me.comboBoxPrRetMonth.Items.AddRange(New Object() {"January", "February", "March", "April", "May", "June", "July", "August", "September", "October", "November", "December"})
        Me.comboBoxPrRetMonth.Location = New System.Drawing.Point(87, 36)
        Me.comboBoxPrRetMonth.Name = "comboBoxPrRetMonth"
        Me.comboBoxPrRetMonth.Size = New System.Drawing.Size(99, 21)
        Me.comboBoxPrRetMonth.TabIndex = 239
        '
        'comboBoxPrRetYear
        '
        Me.comboBoxPrRetYear.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.comboBoxPrRetYear.DataSource = Me.GetYearsBindingSource
        Me.comboBoxPrRetYear.DisplayMember = "Year"
        Me.comboBoxPrRetYear.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comboBoxPrRetYear.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.comboBoxPrRetYear.FormattingEnabled = True
        Me.comboBoxPrRetYear.Location = New System.Drawing.Point(6, 36)
        Me.comboBoxPrRetYear.Name = "comboBoxPrRetYear"
        Me.comboBoxPrRetYear.Size = New System.Drawing.Size(75, 21)
        Me.comboBoxPrRetYear.TabIndex = 238
        '
        'fldPrRetPurDate
        '
        Me.fldPrRetPurDate.CustomFormat = "dd/MM/yyyy"
        Me.fldPrRetPurDate.Enabled = False
        Me.fldPrRetPurDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.fldPrRetPurDate.Location = New System.Drawing.Point(454, 117)
        Me.fldPrRetPurDate.Name = "fldPrRetPurDate"
        Me.fldPrRetPurDate.Size = New System.Drawing.Size(180, 22)
        Me.fldPrRetPurDate.TabIndex = 295
        Me.fldPrRetPurDate.TabStop = False
        '
        'fldPrRetRetDate
        '
        Me.fldPrRetRetDate.CustomFormat = "dd/MM/yyyy"
        Me.fldPrRetRetDate.Enabled = False
        Me.fldPrRetRetDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.fldPrRetRetDate.Location = New System.Drawing.Point(772, 116)
        Me.fldPrRetRetDate.Name = "fldPrRetRetDate"
        Me.fldPrRetRetDate.Size = New System.Drawing.Size(180, 22)
        Me.fldPrRetRetDate.TabIndex = 293
        Me.fldPrRetRetDate.TabStop = False
        '
        'Label105
        '
        Me.Label105.AutoSize = True
        Me.Label105.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label105.Location = New System.Drawing.Point(674, 121)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(74, 14)
        Me.Label105.TabIndex = 294
        Me.Label105.Text = "Return Date"
        '
        'fldPrRetCompany
        '
        Me.fldPrRetCompany.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.fldPrRetCompany.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.fldPrRetCompany.Location = New System.Drawing.Point(138, 173)
        Me.fldPrRetCompany.MaxLength = 255
        Me.fldPrRetCompany.Name = "fldPrRetCompany"
        Me.fldPrRetCompany.ReadOnly = True
        Me.fldPrRetCompany.Size = New System.Drawing.Size(180, 22)
        Me.fldPrRetCompany.TabIndex = 292
        Me.fldPrRetCompany.TabStop = False
        '
        'Label106
        '
        Me.Label106.AutoSize = True
        Me.Label106.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label106.Location = New System.Drawing.Point(34, 177)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(79, 14)
        Me.Label106.TabIndex = 291
        Me.Label106.Text = "Manufacturer"
        '
        'fldPrRetProdId
        '
        Me.fldPrRetProdId.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.fldPrRetProdId.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.fldPrRetProdId.Location = New System.Drawing.Point(138, 117)
        Me.fldPrRetProdId.MaxLength = 255
        Me.fldPrRetProdId.Name = "fldPrRetProdId"
        Me.fldPrRetProdId.ReadOnly = True
        Me.fldPrRetProdId.Size = New System.Drawing.Size(180, 22)
        Me.fldPrRetProdId.TabIndex = 290
        Me.fldPrRetProdId.TabStop = False
        '
        'fldPrRetModel
        '
        Me.fldPrRetModel.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.fldPrRetModel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.fldPrRetModel.Location = New System.Drawing.Point(138, 201)
        Me.fldPrRetModel.MaxLength = 255
        Me.fldPrRetModel.Name = "fldPrRetModel"
        Me.fldPrRetModel.ReadOnly = True
        Me.fldPrRetModel.Size = New System.Drawing.Size(180, 22)
        Me.fldPrRetModel.TabIndex = 289
        Me.fldPrRetModel.TabStop = False
        '
        'Label107
        '
        Me.Label107.AutoSize = True
        Me.Label107.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label107.Location = New System.Drawing.Point(34, 205)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(39, 14)
        Me.Label107.TabIndex = 288
        Me.Label107.Text = "Model"
        '
        'fldPrRetPurPrice
        '
        Me.fldPrRetPurPrice.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.fldPrRetPurPrice.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.fldPrRetPurPrice.Location = New System.Drawing.Point(454, 145)
        Me.fldPrRetPurPrice.MaxLength = 255
        Me.fldPrRetPurPrice.Name = "fldPrRetPurPrice"
        Me.fldPrRetPurPrice.ReadOnly = True
        Me.fldPrRetPurPrice.Size = New System.Drawing.Size(180, 22)
        Me.fldPrRetPurPrice.TabIndex = 287
        Me.fldPrRetPurPrice.TabStop = False
        '
        'fldPrRetRetAmount
        '
        Me.fldPrRetRetAmount.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.fldPrRetRetAmount.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.fldPrRetRetAmount.Location = New System.Drawing.Point(772, 144)
        Me.fldPrRetRetAmount.MaxLength = 255
        Me.fldPrRetRetAmount.Name = "fldPrRetRetAmount"
        Me.fldPrRetRetAmount.ReadOnly = True
        Me.fldPrRetRetAmount.Size = New System.Drawing.Size(180, 22)
        Me.fldPrRetRetAmount.TabIndex = 286
        Me.fldPrRetRetAmount.TabStop = False
        '
        'fldPrRetSerial
        '
        Me.fldPrRetSerial.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.fldPrRetSerial.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.fldPrRetSerial.Location = New System.Drawing.Point(772, 172)
        Me.fldPrRetSerial.MaxLength = 255
        Me.fldPrRetSerial.Name = "fldPrRetSerial"
        Me.fldPrRetSerial.ReadOnly = True
        Me.fldPrRetSerial.Size = New System.Drawing.Size(180, 22)
        Me.fldPrRetSerial.TabIndex = 285
        Me.fldPrRetSerial.TabStop = False
        '
        'Label108
        '
        Me.Label108.AutoSize = True
        Me.Label108.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label108.Location = New System.Drawing.Point(360, 177)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(81, 14)
        Me.Label108.TabIndex = 284
        Me.Label108.Text = "Vendor Inv #"
        '
        'fldPrRetPurInv
        '
        Me.fldPrRetPurInv.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.fldPrRetPurInv.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.fldPrRetPurInv.Location = New System.Drawing.Point(454, 173)
        Me.fldPrRetPurInv.MaxLength = 255
        Me.fldPrRetPurInv.Name = "fldPrRetPurInv"
        Me.fldPrRetPurInv.ReadOnly = True
        Me.fldPrRetPurInv.Size = New System.Drawing.Size(180, 22)
        Me.fldPrRetPurInv.TabIndex = 280
        Me.fldPrRetPurInv.TabStop = False
        '
        'Label109
        '
        Me.Label109.AutoSize = True
        Me.Label109.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label109.Location = New System.Drawing.Point(674, 177)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(48, 14)
        Me.Label109.TabIndex = 283
        Me.Label109.Text = "Serial #"
        '
        'Label110
        '
        Me.Label110.AutoSize = True
        Me.Label110.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    End Sub

End Class
