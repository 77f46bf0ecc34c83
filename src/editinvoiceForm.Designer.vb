<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class editinvoiceForm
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(editinvoiceForm))
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.chkColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.ProductIDgrid = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OrderID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProductNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProductCompanyDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProductModelDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OtherDetailsDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Quantity = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SalePrice = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.InvoiceLeftJoinBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DbRalviNexDataSet = New RalviNex.dbRalviNexDataSet()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.displayButton = New System.Windows.Forms.Button()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.btnPrint = New System.Windows.Forms.Button()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.btnReset = New System.Windows.Forms.Button()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.fldCity = New System.Windows.Forms.TextBox()
        Me.fldCustomerName = New System.Windows.Forms.TextBox()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lblInvNum = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.fldNewTotal = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.fldDisAmount = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.fldBalance = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.fldTotalAmount = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.fldReceived = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.btnRemove = New System.Windows.Forms.Button()
        Me.lblCashStat = New System.Windows.Forms.Label()
        Me.fldCashReceived = New System.Windows.Forms.TextBox()
        Me.fldInvoiceNo = New System.Windows.Forms.TextBox()
        Me.fldInvDate = New System.Windows.Forms.DateTimePicker()
        Me.dgvSerial = New System.Windows.Forms.DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProductIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OrderIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProductIdentityBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.fldContactNo = New System.Windows.Forms.TextBox()
        Me.TemProductDetailsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SaleInvoiceBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SaleInvoiceTableAdapter = New RalviNex.dbRalviNexDataSetTableAdapters.SaleInvoiceTableAdapter()
        Me.ProductIdentityTableAdapter1 = New RalviNex.dbRalviNexDataSetTableAdapters.ProductIdentityTableAdapter()
        Me.InvoiceLeftJoinTableAdapter1 = New RalviNex.dbRalviNexDataSetTableAdapters.InvoiceLeftJoinTableAdapter()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InvoiceLeftJoinBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DbRalviNexDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.Panel5.SuspendLayout()
        CType(Me.dgvSerial, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProductIdentityBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TemProductDetailsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SaleInvoiceBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.GhostWhite
        Me.DataGridView1.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridView1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.BackgroundColor = System.Drawing.SystemColors.ButtonHighlight
        Me.DataGridView1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView1.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        Me.DataGridView1.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[None]
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.chkColumn, Me.ProductIDgrid, Me.OrderID, Me.ProductNameDataGridViewTextBoxColumn, Me.ProductCompanyDataGridViewTextBoxColumn, Me.ProductModelDataGridViewTextBoxColumn, Me.OtherDetailsDataGridViewTextBoxColumn, Me.Quantity, Me.SalePrice})
        Me.DataGridView1.DataSource = Me.InvoiceLeftJoinBindingSource
        Me.DataGridView1.Location = New System.Drawing.Point(13, 392)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridView1.RowTemplate.DefaultCellStyle.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(836, 276)
        Me.DataGridView1.TabIndex = 100
        Me.DataGridView1.TabStop = False
        '
        'chkColumn
        '
        Me.chkColumn.FalseValue = "0"
        Me.chkColumn.HeaderText = ""
        Me.chkColumn.Name = "chkColumn"
        Me.chkColumn.ReadOnly = True
        Me.chkColumn.TrueValue = "1"
        Me.chkColumn.Width = 50
        '
        'ProductIDgrid
        '
        Me.ProductIDgrid.DataPropertyName = "ProductID"
        Me.ProductIDgrid.HeaderText = "ID"
        Me.ProductIDgrid.Name = "ProductIDgrid"
        Me.ProductIDgrid.ReadOnly = True
        Me.ProductIDgrid.Width = 50
        '
        'OrderID
        '
        Me.OrderID.DataPropertyName = "OrderID"
        Me.OrderID.HeaderText = "OID"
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
        Me.OtherDetailsDataGridViewTextBoxColumn.HeaderText = "Specifications"
        Me.OtherDetailsDataGridViewTextBoxColumn.Name = "OtherDetailsDataGridViewTextBoxColumn"
        Me.OtherDetailsDataGridViewTextBoxColumn.ReadOnly = True
        Me.OtherDetailsDataGridViewTextBoxColumn.Width = 220
        '
        'Quantity
        '
        Me.Quantity.DataPropertyName = "Quantity"
        Me.Quantity.HeaderText = "Qty."
        Me.Quantity.Name = "Quantity"
        Me.Quantity.ReadOnly = True
        Me.Quantity.Width = 50
        '
        'SalePrice
        '
        Me.SalePrice.DataPropertyName = "ItemPrice"
        Me.SalePrice.HeaderText = "Price"
        Me.SalePrice.Name = "SalePrice"
        Me.SalePrice.ReadOnly = True
        '
        'InvoiceLeftJoinBindingSource
        '
        Me.InvoiceLeftJoinBindingSource.DataMember = "InvoiceLeftJoin"
        Me.InvoiceLeftJoinBindingSource.DataSource = Me.DbRalviNexDataSet
        '
        'DbRalviNexDataSet
        '
        Me.DbRalviNexDataSet.DataSetName = "dbRalviNexDataSet"
        Me.DbRalviNexDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(29, 121)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(59, 14)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Invoice #"
        '
        'displayButton
        '
        Me.displayButton.BackColor = System.Drawing.Color.LightGray
        Me.displayButton.FlatAppearance.BorderSize = 0
        Me.displayButton.FlatAppearance.MouseDownBackColor = System.Drawing.Color.WhiteSmoke
        Me.displayButton.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.displayButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.displayButton.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.displayButton.ForeColor = System.Drawing.SystemColors.WindowFrame
        Me.displayButton.Location = New System.Drawing.Point(110, 146)
        Me.displayButton.Name = "displayButton"
        Me.displayButton.Size = New System.Drawing.Size(285, 25)
        Me.displayButton.TabIndex = 2
        Me.displayButton.Text = "Show Invoice Details"
        Me.displayButton.UseVisualStyleBackColor = False
        '
        'Panel2
        '
        Me.Panel2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel2.BackColor = System.Drawing.Color.SteelBlue
        Me.Panel2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Panel2.Controls.Add(Me.Label30)
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Controls.Add(Me.Label7)
        Me.Panel2.Controls.Add(Me.btnPrint)
        Me.Panel2.Controls.Add(Me.btnClose)
        Me.Panel2.Controls.Add(Me.btnReset)
        Me.Panel2.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Panel2.Location = New System.Drawing.Point(-1, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(996, 78)
        Me.Panel2.TabIndex = 64
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(10, 60)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(78, 17)
        Me.Label30.TabIndex = 155
        Me.Label30.Text = "Print Invoice"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(100, 60)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(51, 17)
        Me.Label2.TabIndex = 154
        Me.Label2.Text = "Refresh"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(176, 60)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(37, 17)
        Me.Label7.TabIndex = 153
        Me.Label7.Text = "Close"
        '
        'btnPrint
        '
        Me.btnPrint.BackgroundImage = My.Resources.Resources.print_icon
        Me.btnPrint.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnPrint.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnPrint.FlatAppearance.BorderSize = 0
        Me.btnPrint.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Lavender
        Me.btnPrint.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPrint.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPrint.Location = New System.Drawing.Point(20, 3)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(55, 55)
        Me.btnPrint.TabIndex = 5
        Me.btnPrint.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnPrint.UseVisualStyleBackColor = True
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
        Me.btnClose.Location = New System.Drawing.Point(164, 4)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(55, 55)
        Me.btnClose.TabIndex = 7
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
        Me.btnReset.Location = New System.Drawing.Point(94, 4)
        Me.btnReset.Name = "btnReset"
        Me.btnReset.Size = New System.Drawing.Size(55, 55)
        Me.btnReset.TabIndex = 6
        Me.btnReset.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnReset.UseVisualStyleBackColor = True
        '
        'btnSave
        '
        Me.btnSave.BackgroundImage = My.Resources.Resources.save1
        Me.btnSave.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnSave.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSave.FlatAppearance.BorderSize = 0
        Me.btnSave.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Lavender
        Me.btnSave.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSave.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSave.Location = New System.Drawing.Point(879, 272)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(55, 55)
        Me.btnSave.TabIndex = 4
        Me.btnSave.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'Label15
        '
        Me.Label15.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.SteelBlue
        Me.Label15.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.Label15.Location = New System.Drawing.Point(14, 179)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(46, 19)
        Me.Label15.TabIndex = 80
        Me.Label15.Text = "Party"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(29, 240)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(52, 17)
        Me.Label6.TabIndex = 76
        Me.Label6.Text = "Contact"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(29, 270)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(29, 17)
        Me.Label5.TabIndex = 75
        Me.Label5.Text = "City"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(29, 211)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(42, 17)
        Me.Label4.TabIndex = 74
        Me.Label4.Text = "Name"
        '
        'fldCity
        '
        Me.fldCity.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.fldCity.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.fldCity.Enabled = False
        Me.fldCity.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fldCity.Location = New System.Drawing.Point(110, 265)
        Me.fldCity.Name = "fldCity"
        Me.fldCity.Size = New System.Drawing.Size(285, 24)
        Me.fldCity.TabIndex = 79
        Me.fldCity.TabStop = False
        '
        'fldCustomerName
        '
        Me.fldCustomerName.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.fldCustomerName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.fldCustomerName.Enabled = False
        Me.fldCustomerName.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fldCustomerName.Location = New System.Drawing.Point(110, 207)
        Me.fldCustomerName.Name = "fldCustomerName"
        Me.fldCustomerName.Size = New System.Drawing.Size(285, 24)
        Me.fldCustomerName.TabIndex = 77
        Me.fldCustomerName.TabStop = False
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.SteelBlue
        Me.Panel3.Location = New System.Drawing.Point(13, 176)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(400, 25)
        Me.Panel3.TabIndex = 81
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(459, 120)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(58, 17)
        Me.Label3.TabIndex = 82
        Me.Label3.Text = "Invoice #"
        '
        'lblInvNum
        '
        Me.lblInvNum.AutoSize = True
        Me.lblInvNum.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInvNum.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblInvNum.Location = New System.Drawing.Point(574, 119)
        Me.lblInvNum.Name = "lblInvNum"
        Me.lblInvNum.Size = New System.Drawing.Size(25, 19)
        Me.lblInvNum.TabIndex = 83
        Me.lblInvNum.Text = "00"
        '
        'Label10
        '
        Me.Label10.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.SteelBlue
        Me.Label10.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.Label10.Location = New System.Drawing.Point(14, 89)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(58, 19)
        Me.Label10.TabIndex = 86
        Me.Label10.Text = "Invoice"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(459, 151)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(36, 17)
        Me.Label11.TabIndex = 84
        Me.Label11.Text = "Date"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.SteelBlue
        Me.Panel1.Location = New System.Drawing.Point(13, 86)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(969, 25)
        Me.Panel1.TabIndex = 87
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(550, 272)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(25, 17)
        Me.Label27.TabIndex = 119
        Me.Label27.Text = "Rs."
        '
        'fldNewTotal
        '
        Me.fldNewTotal.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.fldNewTotal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.fldNewTotal.Enabled = False
        Me.fldNewTotal.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fldNewTotal.Location = New System.Drawing.Point(578, 267)
        Me.fldNewTotal.Name = "fldNewTotal"
        Me.fldNewTotal.Size = New System.Drawing.Size(141, 24)
        Me.fldNewTotal.TabIndex = 118
        Me.fldNewTotal.TabStop = False
        Me.fldNewTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(550, 242)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(25, 17)
        Me.Label25.TabIndex = 117
        Me.Label25.Text = "Rs."
        '
        'fldDisAmount
        '
        Me.fldDisAmount.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.fldDisAmount.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.fldDisAmount.Enabled = False
        Me.fldDisAmount.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fldDisAmount.Location = New System.Drawing.Point(578, 237)
        Me.fldDisAmount.Name = "fldDisAmount"
        Me.fldDisAmount.Size = New System.Drawing.Size(141, 24)
        Me.fldDisAmount.TabIndex = 94
        Me.fldDisAmount.TabStop = False
        Me.fldDisAmount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label20
        '
        Me.Label20.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.SteelBlue
        Me.Label20.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.Label20.Location = New System.Drawing.Point(448, 179)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(70, 19)
        Me.Label20.TabIndex = 110
        Me.Label20.Text = "Payment"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(550, 212)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(25, 17)
        Me.Label18.TabIndex = 108
        Me.Label18.Text = "Rs."
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(550, 331)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(25, 17)
        Me.Label17.TabIndex = 107
        Me.Label17.Text = "Rs."
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(550, 301)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(25, 17)
        Me.Label16.TabIndex = 106
        Me.Label16.Text = "Rs."
        '
        'fldBalance
        '
        Me.fldBalance.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.fldBalance.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.fldBalance.Enabled = False
        Me.fldBalance.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fldBalance.Location = New System.Drawing.Point(578, 326)
        Me.fldBalance.Name = "fldBalance"
        Me.fldBalance.Size = New System.Drawing.Size(141, 24)
        Me.fldBalance.TabIndex = 104
        Me.fldBalance.TabStop = False
        Me.fldBalance.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(459, 332)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(53, 17)
        Me.Label13.TabIndex = 105
        Me.Label13.Text = "Balance"
        '
        'fldTotalAmount
        '
        Me.fldTotalAmount.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.fldTotalAmount.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.fldTotalAmount.Enabled = False
        Me.fldTotalAmount.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fldTotalAmount.Location = New System.Drawing.Point(578, 207)
        Me.fldTotalAmount.Name = "fldTotalAmount"
        Me.fldTotalAmount.Size = New System.Drawing.Size(141, 24)
        Me.fldTotalAmount.TabIndex = 100
        Me.fldTotalAmount.TabStop = False
        Me.fldTotalAmount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(459, 212)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(84, 17)
        Me.Label14.TabIndex = 99
        Me.Label14.Text = "Total Amount"
        '
        'fldReceived
        '
        Me.fldReceived.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.fldReceived.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.fldReceived.Enabled = False
        Me.fldReceived.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fldReceived.Location = New System.Drawing.Point(578, 296)
        Me.fldReceived.Name = "fldReceived"
        Me.fldReceived.Size = New System.Drawing.Size(141, 24)
        Me.fldReceived.TabIndex = 95
        Me.fldReceived.TabStop = False
        Me.fldReceived.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(459, 302)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(59, 17)
        Me.Label21.TabIndex = 98
        Me.Label21.Text = "Received"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(459, 272)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(87, 17)
        Me.Label26.TabIndex = 97
        Me.Label26.Text = "After discount"
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.SteelBlue
        Me.Panel4.Location = New System.Drawing.Point(447, 176)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(535, 25)
        Me.Panel4.TabIndex = 111
        '
        'Label28
        '
        Me.Label28.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label28.AutoSize = True
        Me.Label28.BackColor = System.Drawing.Color.SteelBlue
        Me.Label28.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.Label28.Location = New System.Drawing.Point(15, 362)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(131, 19)
        Me.Label28.TabIndex = 121
        Me.Label28.Text = "Purchased Item(s)"
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.SteelBlue
        Me.Panel5.Controls.Add(Me.btnRemove)
        Me.Panel5.Location = New System.Drawing.Point(13, 357)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(969, 30)
        Me.Panel5.TabIndex = 122
        '
        'btnRemove
        '
        Me.btnRemove.BackColor = System.Drawing.Color.AliceBlue
        Me.btnRemove.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.btnRemove.FlatAppearance.BorderSize = 0
        Me.btnRemove.FlatAppearance.MouseDownBackColor = System.Drawing.Color.GhostWhite
        Me.btnRemove.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Lavender
        Me.btnRemove.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnRemove.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRemove.ForeColor = System.Drawing.SystemColors.WindowFrame
        Me.btnRemove.Location = New System.Drawing.Point(844, 5)
        Me.btnRemove.Name = "btnRemove"
        Me.btnRemove.Size = New System.Drawing.Size(120, 20)
        Me.btnRemove.TabIndex = 9
        Me.btnRemove.Text = "Remove items"
        Me.btnRemove.UseVisualStyleBackColor = False
        '
        'lblCashStat
        '
        Me.lblCashStat.AutoSize = True
        Me.lblCashStat.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCashStat.Location = New System.Drawing.Point(733, 242)
        Me.lblCashStat.Name = "lblCashStat"
        Me.lblCashStat.Size = New System.Drawing.Size(85, 14)
        Me.lblCashStat.TabIndex = 20
        Me.lblCashStat.Text = "Cash Received"
        '
        'fldCashReceived
        '
        Me.fldCashReceived.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.fldCashReceived.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.fldCashReceived.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fldCashReceived.Location = New System.Drawing.Point(851, 237)
        Me.fldCashReceived.MaxLength = 12
        Me.fldCashReceived.Name = "fldCashReceived"
        Me.fldCashReceived.Size = New System.Drawing.Size(120, 24)
        Me.fldCashReceived.TabIndex = 3
        Me.fldCashReceived.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'fldInvoiceNo
        '
        Me.fldInvoiceNo.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.fldInvoiceNo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.fldInvoiceNo.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fldInvoiceNo.Location = New System.Drawing.Point(110, 116)
        Me.fldInvoiceNo.MaxLength = 20
        Me.fldInvoiceNo.Name = "fldInvoiceNo"
        Me.fldInvoiceNo.Size = New System.Drawing.Size(285, 24)
        Me.fldInvoiceNo.TabIndex = 1
        '
        'fldInvDate
        '
        Me.fldInvDate.CalendarMonthBackground = System.Drawing.SystemColors.InactiveBorder
        Me.fldInvDate.CustomFormat = "dd/MM/yyyy"
        Me.fldInvDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fldInvDate.Location = New System.Drawing.Point(578, 147)
        Me.fldInvDate.Name = "fldInvDate"
        Me.fldInvDate.Size = New System.Drawing.Size(393, 24)
        Me.fldInvDate.TabIndex = 124
        Me.fldInvDate.TabStop = False
        '
        'dgvSerial
        '
        Me.dgvSerial.AllowUserToAddRows = False
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.dgvSerial.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle5
        Me.dgvSerial.AutoGenerateColumns = False
        Me.dgvSerial.BackgroundColor = System.Drawing.SystemColors.ButtonHighlight
        Me.dgvSerial.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dgvSerial.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        Me.dgvSerial.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[None]
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvSerial.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle6
        Me.dgvSerial.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvSerial.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.DataGridViewTextBoxColumn1, Me.ProductIDDataGridViewTextBoxColumn, Me.OrderIDDataGridViewTextBoxColumn})
        Me.dgvSerial.DataSource = Me.ProductIdentityBindingSource
        Me.dgvSerial.Location = New System.Drawing.Point(851, 391)
        Me.dgvSerial.Name = "dgvSerial"
        Me.dgvSerial.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[None]
        Me.dgvSerial.RowHeadersVisible = False
        Me.dgvSerial.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvSerial.Size = New System.Drawing.Size(131, 276)
        Me.dgvSerial.TabIndex = 126
        Me.dgvSerial.TabStop = False
        '
        'Column1
        '
        Me.Column1.FalseValue = "0"
        Me.Column1.HeaderText = ""
        Me.Column1.Name = "Column1"
        Me.Column1.TrueValue = "1"
        Me.Column1.Width = 40
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "SerialNo"
        Me.DataGridViewTextBoxColumn1.HeaderText = "SerialNo"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        '
        'ProductIDDataGridViewTextBoxColumn
        '
        Me.ProductIDDataGridViewTextBoxColumn.DataPropertyName = "ProductID"
        Me.ProductIDDataGridViewTextBoxColumn.HeaderText = "ProductID"
        Me.ProductIDDataGridViewTextBoxColumn.Name = "ProductIDDataGridViewTextBoxColumn"
        Me.ProductIDDataGridViewTextBoxColumn.ReadOnly = True
        '
        'OrderIDDataGridViewTextBoxColumn
        '
        Me.OrderIDDataGridViewTextBoxColumn.DataPropertyName = "OrderID"
        Me.OrderIDDataGridViewTextBoxColumn.HeaderText = "OrderID"
        Me.OrderIDDataGridViewTextBoxColumn.Name = "OrderIDDataGridViewTextBoxColumn"
        Me.OrderIDDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ProductIdentityBindingSource
        '
        Me.ProductIdentityBindingSource.DataMember = "ProductIdentity"
        Me.ProductIdentityBindingSource.DataSource = Me.DbRalviNexDataSet
        '
        'fldContactNo
        '
        Me.fldContactNo.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.fldContactNo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.fldContactNo.Enabled = False
        Me.fldContactNo.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fldContactNo.Location = New System.Drawing.Point(110, 236)
        Me.fldContactNo.Name = "fldContactNo"
        Me.fldContactNo.Size = New System.Drawing.Size(285, 24)
        Me.fldContactNo.TabIndex = 127
        Me.fldContactNo.TabStop = False
        '
        'TemProductDetailsBindingSource
        '
        Me.TemProductDetailsBindingSource.DataMember = "temProductDetails"
        Me.TemProductDetailsBindingSource.DataSource = Me.DbRalviNexDataSet
        '
        'SaleInvoiceBindingSource
        '
        Me.SaleInvoiceBindingSource.DataMember = "SaleInvoice"
        Me.SaleInvoiceBindingSource.DataSource = Me.DbRalviNexDataSet
        '
        'SaleInvoiceTableAdapter
        '
        Me.SaleInvoiceTableAdapter.ClearBeforeFill = True
        '
        'ProductIdentityTableAdapter1
        '
        Me.ProductIdentityTableAdapter1.ClearBeforeFill = True
        '
        'InvoiceLeftJoinTableAdapter1
        '
        Me.InvoiceLeftJoinTableAdapter1.ClearBeforeFill = True
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(871, 329)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(77, 17)
        Me.Label8.TabIndex = 148
        Me.Label8.Text = "Save Invoice"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(459, 242)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(57, 17)
        Me.Label9.TabIndex = 149
        Me.Label9.Text = "Discount"
        '
        'editinvoiceForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.ClientSize = New System.Drawing.Size(994, 671)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.fldContactNo)
        Me.Controls.Add(Me.dgvSerial)
        Me.Controls.Add(Me.fldInvDate)
        Me.Controls.Add(Me.fldInvoiceNo)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.fldCashReceived)
        Me.Controls.Add(Me.lblInvNum)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.displayButton)
        Me.Controls.Add(Me.fldNewTotal)
        Me.Controls.Add(Me.lblCashStat)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.fldDisAmount)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.fldBalance)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.fldTotalAmount)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.fldReceived)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.fldCity)
        Me.Controls.Add(Me.fldCustomerName)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.DataGridView1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "editinvoiceForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ixrodor Point of Sale - Edit Invoice"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InvoiceLeftJoinBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DbRalviNexDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        CType(Me.dgvSerial, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProductIdentityBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TemProductDetailsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SaleInvoiceBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents DbRalviNexDataSet As RalviNex.dbRalviNexDataSet
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TemProductDetailsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SaleInvoiceBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SaleInvoiceTableAdapter As RalviNex.dbRalviNexDataSetTableAdapters.SaleInvoiceTableAdapter
    Friend WithEvents displayButton As System.Windows.Forms.Button
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents btnReset As System.Windows.Forms.Button
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents fldCity As System.Windows.Forms.TextBox
    Friend WithEvents fldCustomerName As System.Windows.Forms.TextBox
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lblInvNum As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents fldNewTotal As System.Windows.Forms.TextBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents fldDisAmount As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents fldBalance As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents fldTotalAmount As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents fldReceived As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents lblCashStat As System.Windows.Forms.Label
    Friend WithEvents fldCashReceived As System.Windows.Forms.TextBox
    Friend WithEvents fldInvoiceNo As System.Windows.Forms.TextBox
    Friend WithEvents fldInvDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents btnRemove As System.Windows.Forms.Button
    Friend WithEvents ProductSerialNoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SalePriceDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgvSerial As System.Windows.Forms.DataGridView
    Friend WithEvents ProductIdentityBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ProductIdentityTableAdapter1 As RalviNex.dbRalviNexDataSetTableAdapters.ProductIdentityTableAdapter
    Friend WithEvents InvoiceLeftJoinTableAdapter1 As RalviNex.dbRalviNexDataSetTableAdapters.InvoiceLeftJoinTableAdapter
    Friend WithEvents InvoiceLeftJoinBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents fldContactNo As System.Windows.Forms.TextBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ProductIDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OrderIDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents chkColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents ProductIDgrid As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OrderID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ProductNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ProductCompanyDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ProductModelDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OtherDetailsDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Quantity As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SalePrice As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label9 As System.Windows.Forms.Label
End Class
