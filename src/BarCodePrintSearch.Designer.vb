<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class BarCodePrintSearch
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(BarCodePrintSearch))
        Dim DataGridViewCellStyle37 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle38 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.ProductDetails2BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DbRalviNexDataSet = New RalviNex.dbRalviNexDataSet()
        Me.ProductIDBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.btnReset = New System.Windows.Forms.Button()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ProductIDTableAdapter1 = New RalviNex.dbRalviNexDataSetTableAdapters.ProductIDTableAdapter()
        Me.ProductDetails2TableAdapter = New RalviNex.dbRalviNexDataSetTableAdapters.ProductDetails2TableAdapter()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.dgvProdDetails = New System.Windows.Forms.DataGridView()
        Me.comboBoxProdId = New System.Windows.Forms.ComboBox()
        Me.btnGenBarCode = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtQuantity = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.ProductIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OrderID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProductNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProductCompanyDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProductModelDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OtherDetailsDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Quantity = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PurchaseDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PurchasePrice = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProductDetails2BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DbRalviNexDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProductIDBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        CType(Me.dgvProdDetails, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(608, 446)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(370, 114)
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'ProductDetails2BindingSource
        '
        Me.ProductDetails2BindingSource.DataMember = "ProductDetails2"
        Me.ProductDetails2BindingSource.DataSource = Me.DbRalviNexDataSet
        '
        'DbRalviNexDataSet
        '
        Me.DbRalviNexDataSet.DataSetName = "dbRalviNexDataSet"
        Me.DbRalviNexDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ProductIDBindingSource
        '
        Me.ProductIDBindingSource.DataMember = "ProductID"
        Me.ProductIDBindingSource.DataSource = Me.DbRalviNexDataSet
        '
        'Panel3
        '
        Me.Panel3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel3.BackColor = System.Drawing.Color.SteelBlue
        Me.Panel3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Panel3.Controls.Add(Me.Label56)
        Me.Panel3.Controls.Add(Me.Label62)
        Me.Panel3.Controls.Add(Me.btnClose)
        Me.Panel3.Controls.Add(Me.btnReset)
        Me.Panel3.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Panel3.Location = New System.Drawing.Point(-1, -2)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(995, 78)
        Me.Panel3.TabIndex = 75
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.Location = New System.Drawing.Point(14, 61)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(51, 17)
        Me.Label56.TabIndex = 156
        Me.Label56.Text = "Refresh"
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.Location = New System.Drawing.Point(92, 61)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(37, 17)
        Me.Label62.TabIndex = 155
        Me.Label62.Text = "Close"
        '
        'btnClose
        '
        Me.btnClose.BackgroundImage = CType(resources.GetObject("btnClose.BackgroundImage"), System.Drawing.Image)
        Me.btnClose.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnClose.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnClose.FlatAppearance.BorderSize = 0
        Me.btnClose.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Lavender
        Me.btnClose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnClose.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClose.Location = New System.Drawing.Point(80, 5)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(55, 55)
        Me.btnClose.TabIndex = 6
        Me.btnClose.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'btnReset
        '
        Me.btnReset.BackgroundImage = CType(resources.GetObject("btnReset.BackgroundImage"), System.Drawing.Image)
        Me.btnReset.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnReset.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnReset.FlatAppearance.BorderSize = 0
        Me.btnReset.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Lavender
        Me.btnReset.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnReset.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnReset.Location = New System.Drawing.Point(10, 5)
        Me.btnReset.Name = "btnReset"
        Me.btnReset.Size = New System.Drawing.Size(55, 55)
        Me.btnReset.TabIndex = 5
        Me.btnReset.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnReset.UseVisualStyleBackColor = True
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Segoe UI Semibold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.Label12.Location = New System.Drawing.Point(604, 410)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(185, 21)
        Me.Label12.TabIndex = 76
        Me.Label12.Text = "Last Generated Barcode"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Segoe UI Semibold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.Label4.Location = New System.Drawing.Point(8, 87)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(117, 21)
        Me.Label4.TabIndex = 77
        Me.Label4.Text = "Select Product"
        '
        'ProductIDTableAdapter1
        '
        Me.ProductIDTableAdapter1.ClearBeforeFill = True
        '
        'ProductDetails2TableAdapter
        '
        Me.ProductDetails2TableAdapter.ClearBeforeFill = True
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(15, 441)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(101, 14)
        Me.Label9.TabIndex = 83
        Me.Label9.Text = "Barcodes to print"
        '
        'dgvProdDetails
        '
        Me.dgvProdDetails.AllowUserToAddRows = False
        DataGridViewCellStyle37.BackColor = System.Drawing.Color.WhiteSmoke
        Me.dgvProdDetails.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle37
        Me.dgvProdDetails.AutoGenerateColumns = False
        Me.dgvProdDetails.BackgroundColor = System.Drawing.SystemColors.ButtonHighlight
        Me.dgvProdDetails.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dgvProdDetails.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        Me.dgvProdDetails.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle38.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle38.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle38.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle38.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle38.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle38.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle38.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvProdDetails.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle38
        Me.dgvProdDetails.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvProdDetails.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ProductIDDataGridViewTextBoxColumn, Me.OrderID, Me.ProductNameDataGridViewTextBoxColumn, Me.ProductCompanyDataGridViewTextBoxColumn, Me.ProductModelDataGridViewTextBoxColumn, Me.OtherDetailsDataGridViewTextBoxColumn, Me.Quantity, Me.PurchaseDate, Me.PurchasePrice})
        Me.dgvProdDetails.DataSource = Me.ProductDetails2BindingSource
        Me.dgvProdDetails.Location = New System.Drawing.Point(12, 201)
        Me.dgvProdDetails.Name = "dgvProdDetails"
        Me.dgvProdDetails.ReadOnly = True
        Me.dgvProdDetails.RowHeadersVisible = False
        Me.dgvProdDetails.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvProdDetails.Size = New System.Drawing.Size(966, 195)
        Me.dgvProdDetails.TabIndex = 81
        Me.dgvProdDetails.TabStop = False
        '
        'comboBoxProdId
        '
        Me.comboBoxProdId.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.comboBoxProdId.DataSource = Me.ProductIDBindingSource
        Me.comboBoxProdId.DisplayMember = "ProductID"
        Me.comboBoxProdId.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comboBoxProdId.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.comboBoxProdId.FormattingEnabled = True
        Me.comboBoxProdId.Location = New System.Drawing.Point(122, 128)
        Me.comboBoxProdId.Name = "comboBoxProdId"
        Me.comboBoxProdId.Size = New System.Drawing.Size(108, 21)
        Me.comboBoxProdId.TabIndex = 1
        Me.comboBoxProdId.ValueMember = "ProductID"
        '
        'btnGenBarCode
        '
        Me.btnGenBarCode.BackColor = System.Drawing.Color.LightGray
        Me.btnGenBarCode.FlatAppearance.BorderSize = 0
        Me.btnGenBarCode.FlatAppearance.MouseDownBackColor = System.Drawing.Color.WhiteSmoke
        Me.btnGenBarCode.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.btnGenBarCode.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnGenBarCode.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnGenBarCode.ForeColor = System.Drawing.SystemColors.WindowFrame
        Me.btnGenBarCode.Location = New System.Drawing.Point(18, 466)
        Me.btnGenBarCode.Name = "btnGenBarCode"
        Me.btnGenBarCode.Size = New System.Drawing.Size(212, 25)
        Me.btnGenBarCode.TabIndex = 3
        Me.btnGenBarCode.Text = "Generate Barcodes"
        Me.btnGenBarCode.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(15, 130)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(66, 14)
        Me.Label1.TabIndex = 78
        Me.Label1.Text = "Product ID"
        '
        'txtQuantity
        '
        Me.txtQuantity.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.txtQuantity.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtQuantity.Location = New System.Drawing.Point(122, 440)
        Me.txtQuantity.MaxLength = 255
        Me.txtQuantity.Name = "txtQuantity"
        Me.txtQuantity.Size = New System.Drawing.Size(108, 20)
        Me.txtQuantity.TabIndex = 84
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Segoe UI Semibold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.Label2.Location = New System.Drawing.Point(8, 165)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(164, 21)
        Me.Label2.TabIndex = 85
        Me.Label2.Text = "Select Product Order"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Segoe UI Semibold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.Label3.Location = New System.Drawing.Point(8, 410)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(193, 21)
        Me.Label3.TabIndex = 86
        Me.Label3.Text = "Specify barcode quantity"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Segoe UI Semibold", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.Label5.Location = New System.Drawing.Point(199, 412)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(198, 19)
        Me.Label5.TabIndex = 87
        Me.Label5.Text = "(only non-serialized products)"
        '
        'ProductIDDataGridViewTextBoxColumn
        '
        Me.ProductIDDataGridViewTextBoxColumn.DataPropertyName = "ProductID"
        Me.ProductIDDataGridViewTextBoxColumn.HeaderText = "ID"
        Me.ProductIDDataGridViewTextBoxColumn.Name = "ProductIDDataGridViewTextBoxColumn"
        Me.ProductIDDataGridViewTextBoxColumn.ReadOnly = True
        Me.ProductIDDataGridViewTextBoxColumn.Width = 50
        '
        'OrderID
        '
        Me.OrderID.DataPropertyName = "OrderID"
        Me.OrderID.HeaderText = "Order"
        Me.OrderID.Name = "OrderID"
        Me.OrderID.ReadOnly = True
        Me.OrderID.Width = 50
        '
        'ProductNameDataGridViewTextBoxColumn
        '
        Me.ProductNameDataGridViewTextBoxColumn.DataPropertyName = "ProductName"
        Me.ProductNameDataGridViewTextBoxColumn.HeaderText = "Product"
        Me.ProductNameDataGridViewTextBoxColumn.Name = "ProductNameDataGridViewTextBoxColumn"
        Me.ProductNameDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ProductCompanyDataGridViewTextBoxColumn
        '
        Me.ProductCompanyDataGridViewTextBoxColumn.DataPropertyName = "ProductCompany"
        Me.ProductCompanyDataGridViewTextBoxColumn.HeaderText = "Manufacturer"
        Me.ProductCompanyDataGridViewTextBoxColumn.Name = "ProductCompanyDataGridViewTextBoxColumn"
        Me.ProductCompanyDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ProductModelDataGridViewTextBoxColumn
        '
        Me.ProductModelDataGridViewTextBoxColumn.DataPropertyName = "ProductModel"
        Me.ProductModelDataGridViewTextBoxColumn.HeaderText = "Model"
        Me.ProductModelDataGridViewTextBoxColumn.Name = "ProductModelDataGridViewTextBoxColumn"
        Me.ProductModelDataGridViewTextBoxColumn.ReadOnly = True
        '
        'OtherDetailsDataGridViewTextBoxColumn
        '
        Me.OtherDetailsDataGridViewTextBoxColumn.DataPropertyName = "OtherDetails"
        Me.OtherDetailsDataGridViewTextBoxColumn.HeaderText = "Other Details"
        Me.OtherDetailsDataGridViewTextBoxColumn.Name = "OtherDetailsDataGridViewTextBoxColumn"
        Me.OtherDetailsDataGridViewTextBoxColumn.ReadOnly = True
        Me.OtherDetailsDataGridViewTextBoxColumn.Width = 250
        '
        'Quantity
        '
        Me.Quantity.DataPropertyName = "Quantity"
        Me.Quantity.HeaderText = "Quantity"
        Me.Quantity.Name = "Quantity"
        Me.Quantity.ReadOnly = True
        '
        'PurchaseDate
        '
        Me.PurchaseDate.DataPropertyName = "PurchaseDate"
        Me.PurchaseDate.HeaderText = "Purchased"
        Me.PurchaseDate.Name = "PurchaseDate"
        Me.PurchaseDate.ReadOnly = True
        '
        'PurchasePrice
        '
        Me.PurchasePrice.DataPropertyName = "PurchasePrice"
        Me.PurchasePrice.HeaderText = "Price"
        Me.PurchasePrice.Name = "PurchasePrice"
        Me.PurchasePrice.ReadOnly = True
        '
        'BarCodePrintSearch
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.ClientSize = New System.Drawing.Size(994, 572)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtQuantity)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.dgvProdDetails)
        Me.Controls.Add(Me.comboBoxProdId)
        Me.Controls.Add(Me.btnGenBarCode)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.PictureBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "BarCodePrintSearch"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Print Barcode(s)"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProductDetails2BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DbRalviNexDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProductIDBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.dgvProdDetails, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents btnReset As System.Windows.Forms.Button
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents ProductIDTableAdapter1 As RalviNex.dbRalviNexDataSetTableAdapters.ProductIDTableAdapter
    Friend WithEvents DbRalviNexDataSet As RalviNex.dbRalviNexDataSet
    Friend WithEvents ProductIDBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ProductDetails2BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ProductDetails2TableAdapter As RalviNex.dbRalviNexDataSetTableAdapters.ProductDetails2TableAdapter
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents dgvProdDetails As System.Windows.Forms.DataGridView
    Friend WithEvents comboBoxProdId As System.Windows.Forms.ComboBox
    Friend WithEvents btnGenBarCode As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents txtQuantity As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents ProductIDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OrderID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ProductNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ProductCompanyDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ProductModelDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OtherDetailsDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Quantity As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PurchaseDate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PurchasePrice As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
