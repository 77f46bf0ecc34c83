Partial Class invoiceForm
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(invoiceForm))
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.fldInvoiceNo = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.fldInvoiceDate = New System.Windows.Forms.DateTimePicker()
        Me.fldCity = New System.Windows.Forms.TextBox()
        Me.dataEntry = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.lblNewTotal = New System.Windows.Forms.Label()
        Me.lblDiscount = New System.Windows.Forms.Label()
        Me.fldTotalAmount = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.pnlInvoice = New System.Windows.Forms.Panel()
        Me.comboBoxProdMode = New System.Windows.Forms.ComboBox()
        Me.Label100 = New System.Windows.Forms.Label()
        Me.btnEdit = New System.Windows.Forms.Button()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.btnDeposit = New System.Windows.Forms.Button()
        Me.btnAddCustomer = New System.Windows.Forms.Button()
        Me.btnPrint = New System.Windows.Forms.Button()
        Me.menuPrint = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.PrintInvoiceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ChangeInvoiceSizeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FullPageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HalfPageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReceiptToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BlankHalfPageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.btnReset = New System.Windows.Forms.Button()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.fldBalance = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.rbtnCustReg = New System.Windows.Forms.RadioButton()
        Me.rbtnCustWalkin = New System.Windows.Forms.RadioButton()
        Me.lblCustVendor = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.btnRemove = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.btnUpdatePrice = New System.Windows.Forms.Button()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.fldNewTotal = New System.Windows.Forms.TextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.chkColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.ProductIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProductNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProductCompanyDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProductModelDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OtherDetailsDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProductSerialNoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SalePriceDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.ProductIDDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProductNameDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProductCompanyDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProductModelDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OtherDetailsDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SalePriceDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.QuantityDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ItemTotalDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn1 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.TemProductDetailsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DbRalviNexDataSet = New RalviNex.dbRalviNexDataSet()
        Me.DataGridView2 = New System.Windows.Forms.DataGridView()
        Me.Column2 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProductIDDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProductIdentityBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ProductDetails2TableAdapter = New RalviNex.dbRalviNexDataSetTableAdapters.ProductDetails2TableAdapter()
        Me.ProductIdentityTableAdapter = New RalviNex.dbRalviNexDataSetTableAdapters.ProductIdentityTableAdapter()
        Me.TemProductDetailsTableAdapter = New RalviNex.dbRalviNexDataSetTableAdapters.temProductDetailsTableAdapter()
        Me.fldCustomerName = New System.Windows.Forms.ComboBox()
        Me.CustomersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CustomersTableAdapter = New RalviNex.dbRalviNexDataSetTableAdapters.CustomersTableAdapter()
        Me.SerialNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.fldContactNo = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.ProductDetails2BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TempProdDetail2TableAdapter1 = New RalviNex.dbRalviNexDataSetTableAdapters.TempProdDetail2TableAdapter()
        Me.fldProductModel = New System.Windows.Forms.ComboBox()
        Me.ProductModelsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.fldProductCompany = New System.Windows.Forms.ComboBox()
        Me.ProductCompanyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.fldProductName = New System.Windows.Forms.ComboBox()
        Me.ProductNameBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.listBoxProdSpecs = New System.Windows.Forms.ListBox()
        Me.ProductSpecsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.ProductNameTableAdapter = New RalviNex.dbRalviNexDataSetTableAdapters.ProductNameTableAdapter()
        Me.ProductCompanyTableAdapter = New RalviNex.dbRalviNexDataSetTableAdapters.ProductCompanyTableAdapter()
        Me.ProductModelsTableAdapter = New RalviNex.dbRalviNexDataSetTableAdapters.ProductModelsTableAdapter()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.lblQuantity = New System.Windows.Forms.Label()
        Me.ProductSpecsTableAdapter = New RalviNex.dbRalviNexDataSetTableAdapters.ProductSpecsTableAdapter()
        Me.VendorInfoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.VendorInfoTableAdapter = New RalviNex.dbRalviNexDataSetTableAdapters.VendorInfoTableAdapter()
        Me.btnAddItem = New System.Windows.Forms.Button()
        Me.fldCashReceived = New System.Windows.Forms.TextBox()
        Me.fldDisAmount = New System.Windows.Forms.TextBox()
        Me.Panel2.SuspendLayout()
        Me.pnlInvoice.SuspendLayout()
        Me.menuPrint.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel5.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel6.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TemProductDetailsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DbRalviNexDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProductIdentityBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CustomersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProductDetails2BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProductModelsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProductCompanyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProductNameBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProductSpecsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VendorInfoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(522, 121)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(58, 17)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Invoice #"
        '
        'fldInvoiceNo
        '
        Me.fldInvoiceNo.AutoSize = True
        Me.fldInvoiceNo.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fldInvoiceNo.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldInvoiceNo.Location = New System.Drawing.Point(637, 118)
        Me.fldInvoiceNo.Name = "fldInvoiceNo"
        Me.fldInvoiceNo.Size = New System.Drawing.Size(25, 19)
        Me.fldInvoiceNo.TabIndex = 1
        Me.fldInvoiceNo.Text = "00"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(522, 150)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(36, 17)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Date"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(30, 121)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(42, 17)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "Name"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(243, 150)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(29, 17)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "City"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(30, 150)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(52, 17)
        Me.Label6.TabIndex = 5
        Me.Label6.Text = "Contact"
        '
        'fldInvoiceDate
        '
        Me.fldInvoiceDate.CalendarMonthBackground = System.Drawing.SystemColors.InactiveBorder
        Me.fldInvoiceDate.CustomFormat = "dd/MM/yyyy"
        Me.fldInvoiceDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fldInvoiceDate.Location = New System.Drawing.Point(641, 143)
        Me.fldInvoiceDate.Name = "fldInvoiceDate"
        Me.fldInvoiceDate.Size = New System.Drawing.Size(318, 24)
        Me.fldInvoiceDate.TabIndex = 4
        '
        'fldCity
        '
        Me.fldCity.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.fldCity.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.fldCity.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fldCity.Location = New System.Drawing.Point(285, 144)
        Me.fldCity.MaxLength = 50
        Me.fldCity.Name = "fldCity"
        Me.fldCity.Size = New System.Drawing.Size(120, 23)
        Me.fldCity.TabIndex = 2
        '
        'dataEntry
        '
        Me.dataEntry.AcceptsReturn = True
        Me.dataEntry.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.dataEntry.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.dataEntry.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dataEntry.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.dataEntry.Location = New System.Drawing.Point(115, 203)
        Me.dataEntry.Name = "dataEntry"
        Me.dataEntry.Size = New System.Drawing.Size(204, 24)
        Me.dataEntry.TabIndex = 3
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(30, 208)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(80, 17)
        Me.Label7.TabIndex = 15
        Me.Label7.Text = "ID/Sr./Bcode"
        '
        'lblNewTotal
        '
        Me.lblNewTotal.AutoSize = True
        Me.lblNewTotal.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNewTotal.Location = New System.Drawing.Point(640, 235)
        Me.lblNewTotal.Name = "lblNewTotal"
        Me.lblNewTotal.Size = New System.Drawing.Size(0, 19)
        Me.lblNewTotal.TabIndex = 26
        '
        'lblDiscount
        '
        Me.lblDiscount.AutoSize = True
        Me.lblDiscount.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDiscount.Location = New System.Drawing.Point(800, 234)
        Me.lblDiscount.Name = "lblDiscount"
        Me.lblDiscount.Size = New System.Drawing.Size(0, 19)
        Me.lblDiscount.TabIndex = 25
        '
        'fldTotalAmount
        '
        Me.fldTotalAmount.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.fldTotalAmount.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.fldTotalAmount.Enabled = False
        Me.fldTotalAmount.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fldTotalAmount.Location = New System.Drawing.Point(641, 203)
        Me.fldTotalAmount.Name = "fldTotalAmount"
        Me.fldTotalAmount.Size = New System.Drawing.Size(194, 24)
        Me.fldTotalAmount.TabIndex = 20
        Me.fldTotalAmount.TabStop = False
        Me.fldTotalAmount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(517, 208)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(84, 17)
        Me.Label11.TabIndex = 19
        Me.Label11.Text = "Total Amount"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(517, 238)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(57, 17)
        Me.Label8.TabIndex = 17
        Me.Label8.Text = "Discount"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(517, 298)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(59, 17)
        Me.Label2.TabIndex = 18
        Me.Label2.Text = "Received"
        '
        'Panel2
        '
        Me.Panel2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel2.BackColor = System.Drawing.Color.SteelBlue
        Me.Panel2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Panel2.Controls.Add(Me.Label9)
        Me.Panel2.Controls.Add(Me.pnlInvoice)
        Me.Panel2.Controls.Add(Me.btnEdit)
        Me.Panel2.Controls.Add(Me.Label30)
        Me.Panel2.Controls.Add(Me.Label29)
        Me.Panel2.Controls.Add(Me.Label28)
        Me.Panel2.Controls.Add(Me.Label26)
        Me.Panel2.Controls.Add(Me.Label24)
        Me.Panel2.Controls.Add(Me.btnDeposit)
        Me.Panel2.Controls.Add(Me.btnAddCustomer)
        Me.Panel2.Controls.Add(Me.btnPrint)
        Me.Panel2.Controls.Add(Me.btnClose)
        Me.Panel2.Controls.Add(Me.btnReset)
        Me.Panel2.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(994, 78)
        Me.Panel2.TabIndex = 63
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(93, 61)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(73, 17)
        Me.Label9.TabIndex = 161
        Me.Label9.Text = "Edit Invoice"
        '
        'pnlInvoice
        '
        Me.pnlInvoice.Controls.Add(Me.comboBoxProdMode)
        Me.pnlInvoice.Controls.Add(Me.Label100)
        Me.pnlInvoice.Location = New System.Drawing.Point(374, 48)
        Me.pnlInvoice.Name = "pnlInvoice"
        Me.pnlInvoice.Size = New System.Drawing.Size(251, 27)
        Me.pnlInvoice.TabIndex = 182
        '
        'comboBoxProdMode
        '
        Me.comboBoxProdMode.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.comboBoxProdMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comboBoxProdMode.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.comboBoxProdMode.FormattingEnabled = True
        Me.comboBoxProdMode.Items.AddRange(New Object() {"Sale", "Purchase Return"})
        Me.comboBoxProdMode.Location = New System.Drawing.Point(121, 1)
        Me.comboBoxProdMode.MaxLength = 255
        Me.comboBoxProdMode.Name = "comboBoxProdMode"
        Me.comboBoxProdMode.Size = New System.Drawing.Size(118, 23)
        Me.comboBoxProdMode.TabIndex = 181
        '
        'Label100
        '
        Me.Label100.AutoSize = True
        Me.Label100.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label100.Location = New System.Drawing.Point(1, 6)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(105, 14)
        Me.Label100.TabIndex = 180
        Me.Label100.Text = "Transaction mode"
        '
        'btnEdit
        '
        Me.btnEdit.BackgroundImage = My.Resources.Resources.invoice
        Me.btnEdit.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnEdit.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnEdit.FlatAppearance.BorderSize = 0
        Me.btnEdit.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Lavender
        Me.btnEdit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnEdit.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnEdit.Location = New System.Drawing.Point(100, 3)
        Me.btnEdit.Name = "btnEdit"
        Me.btnEdit.Size = New System.Drawing.Size(55, 55)
        Me.btnEdit.TabIndex = 160
        Me.btnEdit.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnEdit.UseVisualStyleBackColor = True
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(9, 61)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(78, 17)
        Me.Label30.TabIndex = 152
        Me.Label30.Text = "Print Invoice"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(868, 61)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(113, 17)
        Me.Label29.TabIndex = 151
        Me.Label29.Text = "Customer Deposits"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(184, 61)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(51, 17)
        Me.Label28.TabIndex = 150
        Me.Label28.Text = "Refresh"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(261, 61)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(37, 17)
        Me.Label26.TabIndex = 149
        Me.Label26.Text = "Close"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(771, 61)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(87, 17)
        Me.Label24.TabIndex = 148
        Me.Label24.Text = "Add Customer"
        '
        'btnDeposit
        '
        Me.btnDeposit.BackgroundImage = My.Resources.Resources.cash_icon
        Me.btnDeposit.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnDeposit.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnDeposit.FlatAppearance.BorderSize = 0
        Me.btnDeposit.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Lavender
        Me.btnDeposit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDeposit.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDeposit.Location = New System.Drawing.Point(895, 3)
        Me.btnDeposit.Name = "btnDeposit"
        Me.btnDeposit.Size = New System.Drawing.Size(55, 55)
        Me.btnDeposit.TabIndex = 17
        Me.btnDeposit.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnDeposit.UseVisualStyleBackColor = True
        '
        'btnAddCustomer
        '
        Me.btnAddCustomer.BackgroundImage = My.Resources.Resources._2_0021
        Me.btnAddCustomer.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnAddCustomer.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnAddCustomer.FlatAppearance.BorderSize = 0
        Me.btnAddCustomer.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Lavender
        Me.btnAddCustomer.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAddCustomer.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAddCustomer.Location = New System.Drawing.Point(785, 3)
        Me.btnAddCustomer.Name = "btnAddCustomer"
        Me.btnAddCustomer.Size = New System.Drawing.Size(55, 55)
        Me.btnAddCustomer.TabIndex = 16
        Me.btnAddCustomer.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnAddCustomer.UseVisualStyleBackColor = True
        '
        'btnPrint
        '
        Me.btnPrint.BackgroundImage = My.Resources.Resources.print_icon
        Me.btnPrint.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnPrint.ContextMenuStrip = Me.menuPrint
        Me.btnPrint.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnPrint.FlatAppearance.BorderSize = 0
        Me.btnPrint.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Lavender
        Me.btnPrint.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPrint.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPrint.Location = New System.Drawing.Point(19, 3)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(55, 55)
        Me.btnPrint.TabIndex = 13
        Me.btnPrint.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnPrint.UseVisualStyleBackColor = True
        '
        'menuPrint
        '
        Me.menuPrint.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PrintInvoiceToolStripMenuItem, Me.ChangeInvoiceSizeToolStripMenuItem})
        Me.menuPrint.Name = "menuPrint"
        Me.menuPrint.Size = New System.Drawing.Size(153, 52)
        '
        'PrintInvoiceToolStripMenuItem
        '
        Me.PrintInvoiceToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.PrintInvoiceToolStripMenuItem.Image = CType(resources.GetObject("PrintInvoiceToolStripMenuItem.Image"), System.Drawing.Image)
        Me.PrintInvoiceToolStripMenuItem.Name = "PrintInvoiceToolStripMenuItem"
        Me.PrintInvoiceToolStripMenuItem.Size = New System.Drawing.Size(152, 24)
        Me.PrintInvoiceToolStripMenuItem.Text = "Print Invoice"
        '
        'ChangeInvoiceSizeToolStripMenuItem
        '
        Me.ChangeInvoiceSizeToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FullPageToolStripMenuItem, Me.HalfPageToolStripMenuItem, Me.ReceiptToolStripMenuItem, Me.BlankHalfPageToolStripMenuItem})
        Me.ChangeInvoiceSizeToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.ChangeInvoiceSizeToolStripMenuItem.Image = CType(resources.GetObject("ChangeInvoiceSizeToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ChangeInvoiceSizeToolStripMenuItem.Name = "ChangeInvoiceSizeToolStripMenuItem"
        Me.ChangeInvoiceSizeToolStripMenuItem.Size = New System.Drawing.Size(152, 24)
        Me.ChangeInvoiceSizeToolStripMenuItem.Text = "Invoice size"
        '
        'FullPageToolStripMenuItem
        '
        Me.FullPageToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.FullPageToolStripMenuItem.Name = "FullPageToolStripMenuItem"
        Me.FullPageToolStripMenuItem.Size = New System.Drawing.Size(159, 22)
        Me.FullPageToolStripMenuItem.Text = "Full Page"
        '
        'HalfPageToolStripMenuItem
        '
        Me.HalfPageToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.HalfPageToolStripMenuItem.Name = "HalfPageToolStripMenuItem"
        Me.HalfPageToolStripMenuItem.Size = New System.Drawing.Size(159, 22)
        Me.HalfPageToolStripMenuItem.Text = "Half Page"
        '
        'ReceiptToolStripMenuItem
        '
        Me.ReceiptToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ReceiptToolStripMenuItem.Name = "ReceiptToolStripMenuItem"
        Me.ReceiptToolStripMenuItem.Size = New System.Drawing.Size(159, 22)
        Me.ReceiptToolStripMenuItem.Text = "Receipt"
        '
        'BlankHalfPageToolStripMenuItem
        '
        Me.BlankHalfPageToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.BlankHalfPageToolStripMenuItem.Name = "BlankHalfPageToolStripMenuItem"
        Me.BlankHalfPageToolStripMenuItem.Size = New System.Drawing.Size(159, 22)
        Me.BlankHalfPageToolStripMenuItem.Text = "Blank Half Page"
        '
        'btnClose
        '
        Me.btnClose.BackgroundImage = CType(resources.GetObject("btnClose.BackgroundImage"), System.Drawing.Image)
        Me.btnClose.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnClose.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnClose.FlatAppearance.BorderSize = 0
        Me.btnClose.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Lavender
        Me.btnClose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnClose.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClose.Location = New System.Drawing.Point(252, 3)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(55, 55)
        Me.btnClose.TabIndex = 15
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
        Me.btnReset.Location = New System.Drawing.Point(179, 3)
        Me.btnReset.Name = "btnReset"
        Me.btnReset.Size = New System.Drawing.Size(55, 55)
        Me.btnReset.TabIndex = 14
        Me.btnReset.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnReset.UseVisualStyleBackColor = True
        '
        'btnSave
        '
        Me.btnSave.BackColor = System.Drawing.SystemColors.Control
        Me.btnSave.BackgroundImage = My.Resources.Resources.save1
        Me.btnSave.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnSave.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSave.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Lavender
        Me.btnSave.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSave.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSave.Location = New System.Drawing.Point(899, 243)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(55, 55)
        Me.btnSave.TabIndex = 12
        Me.btnSave.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnSave.UseVisualStyleBackColor = False
        '
        'fldBalance
        '
        Me.fldBalance.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.fldBalance.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.fldBalance.Enabled = False
        Me.fldBalance.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fldBalance.Location = New System.Drawing.Point(641, 323)
        Me.fldBalance.Name = "fldBalance"
        Me.fldBalance.Size = New System.Drawing.Size(194, 24)
        Me.fldBalance.TabIndex = 65
        Me.fldBalance.TabStop = False
        Me.fldBalance.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(517, 328)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(53, 17)
        Me.Label10.TabIndex = 66
        Me.Label10.Text = "Balance"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(613, 297)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(25, 17)
        Me.Label16.TabIndex = 67
        Me.Label16.Text = "Rs."
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(613, 327)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(25, 17)
        Me.Label17.TabIndex = 68
        Me.Label17.Text = "Rs."
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(613, 208)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(25, 17)
        Me.Label18.TabIndex = 69
        Me.Label18.Text = "Rs."
        '
        'Label20
        '
        Me.Label20.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.SteelBlue
        Me.Label20.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.Label20.Location = New System.Drawing.Point(3, 2)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(70, 19)
        Me.Label20.TabIndex = 71
        Me.Label20.Text = "Payment"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.SteelBlue
        Me.Panel1.Controls.Add(Me.Label32)
        Me.Panel1.Location = New System.Drawing.Point(494, 84)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(490, 25)
        Me.Panel1.TabIndex = 72
        '
        'Label32
        '
        Me.Label32.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label32.AutoSize = True
        Me.Label32.BackColor = System.Drawing.Color.SteelBlue
        Me.Label32.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.Label32.Location = New System.Drawing.Point(3, 2)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(58, 19)
        Me.Label32.TabIndex = 148
        Me.Label32.Text = "Invoice"
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.SteelBlue
        Me.Panel3.Controls.Add(Me.rbtnCustReg)
        Me.Panel3.Controls.Add(Me.rbtnCustWalkin)
        Me.Panel3.Location = New System.Drawing.Point(7, 84)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(470, 25)
        Me.Panel3.TabIndex = 73
        '
        'rbtnCustReg
        '
        Me.rbtnCustReg.AutoSize = True
        Me.rbtnCustReg.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.rbtnCustReg.Location = New System.Drawing.Point(217, 2)
        Me.rbtnCustReg.Name = "rbtnCustReg"
        Me.rbtnCustReg.Size = New System.Drawing.Size(86, 21)
        Me.rbtnCustReg.TabIndex = 1
        Me.rbtnCustReg.Text = "Credit Sale"
        Me.rbtnCustReg.UseVisualStyleBackColor = True
        '
        'rbtnCustWalkin
        '
        Me.rbtnCustWalkin.AutoSize = True
        Me.rbtnCustWalkin.Checked = True
        Me.rbtnCustWalkin.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.rbtnCustWalkin.Location = New System.Drawing.Point(108, 2)
        Me.rbtnCustWalkin.Name = "rbtnCustWalkin"
        Me.rbtnCustWalkin.Size = New System.Drawing.Size(78, 21)
        Me.rbtnCustWalkin.TabIndex = 0
        Me.rbtnCustWalkin.TabStop = True
        Me.rbtnCustWalkin.Text = "Cash Sale"
        Me.rbtnCustWalkin.UseVisualStyleBackColor = True
        '
        'lblCustVendor
        '
        Me.lblCustVendor.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblCustVendor.AutoSize = True
        Me.lblCustVendor.BackColor = System.Drawing.Color.SteelBlue
        Me.lblCustVendor.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCustVendor.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.lblCustVendor.Location = New System.Drawing.Point(8, 87)
        Me.lblCustVendor.Name = "lblCustVendor"
        Me.lblCustVendor.Size = New System.Drawing.Size(74, 19)
        Me.lblCustVendor.TabIndex = 64
        Me.lblCustVendor.Text = "Customer"
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.SteelBlue
        Me.Panel4.Controls.Add(Me.Label20)
        Me.Panel4.Location = New System.Drawing.Point(494, 173)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(490, 25)
        Me.Panel4.TabIndex = 74
        '
        'Label21
        '
        Me.Label21.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.Color.SteelBlue
        Me.Label21.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.Label21.Location = New System.Drawing.Point(0, 5)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(131, 19)
        Me.Label21.TabIndex = 75
        Me.Label21.Text = "Purchased Item(s)"
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.SteelBlue
        Me.Panel5.Controls.Add(Me.btnRemove)
        Me.Panel5.Controls.Add(Me.PictureBox1)
        Me.Panel5.Controls.Add(Me.Label31)
        Me.Panel5.Controls.Add(Me.btnUpdatePrice)
        Me.Panel5.Controls.Add(Me.Label21)
        Me.Panel5.Location = New System.Drawing.Point(8, 357)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(976, 30)
        Me.Panel5.TabIndex = 7
        '
        'btnRemove
        '
        Me.btnRemove.BackColor = System.Drawing.Color.AliceBlue
        Me.btnRemove.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.btnRemove.FlatAppearance.BorderSize = 0
        Me.btnRemove.FlatAppearance.MouseDownBackColor = System.Drawing.Color.GhostWhite
        Me.btnRemove.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Lavender
        Me.btnRemove.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnRemove.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRemove.ForeColor = System.Drawing.Color.Maroon
        Me.btnRemove.Location = New System.Drawing.Point(155, 4)
        Me.btnRemove.Name = "btnRemove"
        Me.btnRemove.Size = New System.Drawing.Size(120, 23)
        Me.btnRemove.TabIndex = 149
        Me.btnRemove.Text = "Remove Items"
        Me.btnRemove.UseVisualStyleBackColor = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImage = My.Resources.Resources.arrow_up_2_down
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox1.Image = My.Resources.Resources.arrow_up_2_down
        Me.PictureBox1.Location = New System.Drawing.Point(525, 4)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(25, 25)
        Me.PictureBox1.TabIndex = 148
        Me.PictureBox1.TabStop = False
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label31.Location = New System.Drawing.Point(342, 11)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(173, 14)
        Me.Label31.TabIndex = 148
        Me.Label31.Text = "Enter Sale price in this column"
        '
        'btnUpdatePrice
        '
        Me.btnUpdatePrice.BackColor = System.Drawing.Color.AliceBlue
        Me.btnUpdatePrice.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.btnUpdatePrice.FlatAppearance.BorderSize = 0
        Me.btnUpdatePrice.FlatAppearance.MouseDownBackColor = System.Drawing.Color.GhostWhite
        Me.btnUpdatePrice.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Lavender
        Me.btnUpdatePrice.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnUpdatePrice.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnUpdatePrice.ForeColor = System.Drawing.Color.Maroon
        Me.btnUpdatePrice.Location = New System.Drawing.Point(707, 4)
        Me.btnUpdatePrice.Name = "btnUpdatePrice"
        Me.btnUpdatePrice.Size = New System.Drawing.Size(120, 23)
        Me.btnUpdatePrice.TabIndex = 8
        Me.btnUpdatePrice.Text = "Calculate"
        Me.btnUpdatePrice.UseVisualStyleBackColor = False
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.SteelBlue
        Me.Panel6.Controls.Add(Me.Label33)
        Me.Panel6.Controls.Add(Me.Label23)
        Me.Panel6.Location = New System.Drawing.Point(7, 173)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(470, 25)
        Me.Panel6.TabIndex = 78
        '
        'Label33
        '
        Me.Label33.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label33.AutoSize = True
        Me.Label33.BackColor = System.Drawing.Color.SteelBlue
        Me.Label33.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.Label33.Location = New System.Drawing.Point(1, 3)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(81, 19)
        Me.Label33.TabIndex = 148
        Me.Label33.Text = "Item entry"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label23.Location = New System.Drawing.Point(105, 7)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(237, 14)
        Me.Label23.TabIndex = 79
        Me.Label23.Text = "Enter Product ID, Serial number or Barcode"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(613, 238)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(25, 17)
        Me.Label25.TabIndex = 83
        Me.Label25.Text = "Rs."
        '
        'fldNewTotal
        '
        Me.fldNewTotal.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.fldNewTotal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.fldNewTotal.Enabled = False
        Me.fldNewTotal.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fldNewTotal.Location = New System.Drawing.Point(641, 263)
        Me.fldNewTotal.Name = "fldNewTotal"
        Me.fldNewTotal.Size = New System.Drawing.Size(194, 24)
        Me.fldNewTotal.TabIndex = 88
        Me.fldNewTotal.TabStop = False
        Me.fldNewTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(613, 268)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(25, 17)
        Me.Label27.TabIndex = 89
        Me.Label27.Text = "Rs."
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(517, 268)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(87, 17)
        Me.Label19.TabIndex = 104
        Me.Label19.Text = "After discount"
        '
        'chkColumn
        '
        Me.chkColumn.FalseValue = "0"
        Me.chkColumn.HeaderText = "Remove"
        Me.chkColumn.Name = "chkColumn"
        Me.chkColumn.TrueValue = "1"
        Me.chkColumn.Width = 50
        '
        'ProductIDDataGridViewTextBoxColumn
        '
        Me.ProductIDDataGridViewTextBoxColumn.DataPropertyName = "ProductID"
        Me.ProductIDDataGridViewTextBoxColumn.HeaderText = "ID"
        Me.ProductIDDataGridViewTextBoxColumn.Name = "ProductIDDataGridViewTextBoxColumn"
        '
        'ProductNameDataGridViewTextBoxColumn
        '
        Me.ProductNameDataGridViewTextBoxColumn.DataPropertyName = "ProductName"
        Me.ProductNameDataGridViewTextBoxColumn.HeaderText = "Product"
        Me.ProductNameDataGridViewTextBoxColumn.Name = "ProductNameDataGridViewTextBoxColumn"
        '
        'ProductCompanyDataGridViewTextBoxColumn
        '
        Me.ProductCompanyDataGridViewTextBoxColumn.DataPropertyName = "ProductCompany"
        Me.ProductCompanyDataGridViewTextBoxColumn.HeaderText = "Manufacturer"
        Me.ProductCompanyDataGridViewTextBoxColumn.Name = "ProductCompanyDataGridViewTextBoxColumn"
        '
        'ProductModelDataGridViewTextBoxColumn
        '
        Me.ProductModelDataGridViewTextBoxColumn.DataPropertyName = "ProductModel"
        Me.ProductModelDataGridViewTextBoxColumn.HeaderText = "Model"
        Me.ProductModelDataGridViewTextBoxColumn.Name = "ProductModelDataGridViewTextBoxColumn"
        '
        'OtherDetailsDataGridViewTextBoxColumn
        '
        Me.OtherDetailsDataGridViewTextBoxColumn.DataPropertyName = "OtherDetails"
        Me.OtherDetailsDataGridViewTextBoxColumn.HeaderText = "Other Details"
        Me.OtherDetailsDataGridViewTextBoxColumn.Name = "OtherDetailsDataGridViewTextBoxColumn"
        Me.OtherDetailsDataGridViewTextBoxColumn.Width = 260
        '
        'ProductSerialNoDataGridViewTextBoxColumn
        '
        Me.ProductSerialNoDataGridViewTextBoxColumn.DataPropertyName = "Quantity"
        Me.ProductSerialNoDataGridViewTextBoxColumn.HeaderText = "Qty"
        Me.ProductSerialNoDataGridViewTextBoxColumn.Name = "ProductSerialNoDataGridViewTextBoxColumn"
        Me.ProductSerialNoDataGridViewTextBoxColumn.Width = 50
        '
        'SalePriceDataGridViewTextBoxColumn
        '
        Me.SalePriceDataGridViewTextBoxColumn.DataPropertyName = "SalePrice"
        Me.SalePriceDataGridViewTextBoxColumn.HeaderText = "Unit Price"
        Me.SalePriceDataGridViewTextBoxColumn.Name = "SalePriceDataGridViewTextBoxColumn"
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.BackgroundColor = System.Drawing.SystemColors.ButtonHighlight
        Me.DataGridView1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView1.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        Me.DataGridView1.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.ProductIDDataGridViewTextBoxColumn1, Me.ProductNameDataGridViewTextBoxColumn1, Me.ProductCompanyDataGridViewTextBoxColumn1, Me.ProductModelDataGridViewTextBoxColumn1, Me.OtherDetailsDataGridViewTextBoxColumn1, Me.SalePriceDataGridViewTextBoxColumn1, Me.Column3, Me.QuantityDataGridViewTextBoxColumn, Me.ItemTotalDataGridViewTextBoxColumn, Me.DataGridViewCheckBoxColumn1})
        Me.DataGridView1.DataSource = Me.TemProductDetailsBindingSource
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.CornflowerBlue
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView1.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridView1.Location = New System.Drawing.Point(8, 387)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(852, 282)
        Me.DataGridView1.TabIndex = 5
        '
        'Column1
        '
        Me.Column1.FalseValue = "0"
        Me.Column1.HeaderText = "X"
        Me.Column1.Name = "Column1"
        Me.Column1.TrueValue = "1"
        Me.Column1.Width = 40
        '
        'ProductIDDataGridViewTextBoxColumn1
        '
        Me.ProductIDDataGridViewTextBoxColumn1.DataPropertyName = "ProductID"
        Me.ProductIDDataGridViewTextBoxColumn1.HeaderText = "ID"
        Me.ProductIDDataGridViewTextBoxColumn1.Name = "ProductIDDataGridViewTextBoxColumn1"
        Me.ProductIDDataGridViewTextBoxColumn1.ReadOnly = True
        Me.ProductIDDataGridViewTextBoxColumn1.Width = 40
        '
        'ProductNameDataGridViewTextBoxColumn1
        '
        Me.ProductNameDataGridViewTextBoxColumn1.DataPropertyName = "ProductName"
        Me.ProductNameDataGridViewTextBoxColumn1.HeaderText = "Product"
        Me.ProductNameDataGridViewTextBoxColumn1.Name = "ProductNameDataGridViewTextBoxColumn1"
        Me.ProductNameDataGridViewTextBoxColumn1.ReadOnly = True
        Me.ProductNameDataGridViewTextBoxColumn1.Width = 80
        '
        'ProductCompanyDataGridViewTextBoxColumn1
        '
        Me.ProductCompanyDataGridViewTextBoxColumn1.DataPropertyName = "ProductCompany"
        Me.ProductCompanyDataGridViewTextBoxColumn1.HeaderText = "Manufacturer"
        Me.ProductCompanyDataGridViewTextBoxColumn1.Name = "ProductCompanyDataGridViewTextBoxColumn1"
        Me.ProductCompanyDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'ProductModelDataGridViewTextBoxColumn1
        '
        Me.ProductModelDataGridViewTextBoxColumn1.DataPropertyName = "ProductModel"
        Me.ProductModelDataGridViewTextBoxColumn1.HeaderText = "Model"
        Me.ProductModelDataGridViewTextBoxColumn1.Name = "ProductModelDataGridViewTextBoxColumn1"
        Me.ProductModelDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'OtherDetailsDataGridViewTextBoxColumn1
        '
        Me.OtherDetailsDataGridViewTextBoxColumn1.DataPropertyName = "OtherDetails"
        Me.OtherDetailsDataGridViewTextBoxColumn1.HeaderText = "Specifications"
        Me.OtherDetailsDataGridViewTextBoxColumn1.Name = "OtherDetailsDataGridViewTextBoxColumn1"
        Me.OtherDetailsDataGridViewTextBoxColumn1.ReadOnly = True
        Me.OtherDetailsDataGridViewTextBoxColumn1.Width = 150
        '
        'SalePriceDataGridViewTextBoxColumn1
        '
        Me.SalePriceDataGridViewTextBoxColumn1.DataPropertyName = "UnitPrice"
        Me.SalePriceDataGridViewTextBoxColumn1.HeaderText = "Unit Price"
        Me.SalePriceDataGridViewTextBoxColumn1.Name = "SalePriceDataGridViewTextBoxColumn1"
        Me.SalePriceDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'Column3
        '
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Column3.DefaultCellStyle = DataGridViewCellStyle3
        Me.Column3.HeaderText = "Sale Price"
        Me.Column3.MaxInputLength = 7
        Me.Column3.Name = "Column3"
        Me.Column3.ToolTipText = "Enter Sale price here"
        '
        'QuantityDataGridViewTextBoxColumn
        '
        Me.QuantityDataGridViewTextBoxColumn.DataPropertyName = "Quantity"
        Me.QuantityDataGridViewTextBoxColumn.HeaderText = "Qty"
        Me.QuantityDataGridViewTextBoxColumn.MaxInputLength = 3
        Me.QuantityDataGridViewTextBoxColumn.Name = "QuantityDataGridViewTextBoxColumn"
        Me.QuantityDataGridViewTextBoxColumn.Width = 40
        '
        'ItemTotalDataGridViewTextBoxColumn
        '
        Me.ItemTotalDataGridViewTextBoxColumn.HeaderText = "Item Total"
        Me.ItemTotalDataGridViewTextBoxColumn.Name = "ItemTotalDataGridViewTextBoxColumn"
        Me.ItemTotalDataGridViewTextBoxColumn.ReadOnly = True
        '
        'DataGridViewCheckBoxColumn1
        '
        Me.DataGridViewCheckBoxColumn1.DataPropertyName = "IsSerialized"
        Me.DataGridViewCheckBoxColumn1.HeaderText = "Sr."
        Me.DataGridViewCheckBoxColumn1.Name = "DataGridViewCheckBoxColumn1"
        Me.DataGridViewCheckBoxColumn1.Width = 40
        '
        'TemProductDetailsBindingSource
        '
        Me.TemProductDetailsBindingSource.DataMember = "temProductDetails"
        Me.TemProductDetailsBindingSource.DataSource = Me.DbRalviNexDataSet
        '
        'DbRalviNexDataSet
        '
        Me.DbRalviNexDataSet.DataSetName = "dbRalviNexDataSet"
        Me.DbRalviNexDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DataGridView2
        '
        Me.DataGridView2.AllowUserToAddRows = False
        Me.DataGridView2.AllowUserToDeleteRows = False
        Me.DataGridView2.AllowUserToOrderColumns = True
        Me.DataGridView2.AutoGenerateColumns = False
        Me.DataGridView2.BackgroundColor = System.Drawing.SystemColors.ButtonHighlight
        Me.DataGridView2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView2.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        Me.DataGridView2.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column2, Me.DataGridViewTextBoxColumn1, Me.ProductIDDataGridViewTextBoxColumn2})
        Me.DataGridView2.DataSource = Me.ProductIdentityBindingSource
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.Color.CornflowerBlue
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView2.DefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridView2.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        Me.DataGridView2.Location = New System.Drawing.Point(862, 387)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.ReadOnly = True
        Me.DataGridView2.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView2.RowHeadersVisible = False
        Me.DataGridView2.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView2.Size = New System.Drawing.Size(121, 281)
        Me.DataGridView2.TabIndex = 6
        '
        'Column2
        '
        Me.Column2.FalseValue = "0"
        Me.Column2.HeaderText = "O"
        Me.Column2.Name = "Column2"
        Me.Column2.ReadOnly = True
        Me.Column2.TrueValue = "1"
        Me.Column2.Width = 40
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "SerialNo"
        Me.DataGridViewTextBoxColumn1.HeaderText = "SerialNo"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        '
        'ProductIDDataGridViewTextBoxColumn2
        '
        Me.ProductIDDataGridViewTextBoxColumn2.DataPropertyName = "ProductID"
        Me.ProductIDDataGridViewTextBoxColumn2.HeaderText = "ProductID"
        Me.ProductIDDataGridViewTextBoxColumn2.Name = "ProductIDDataGridViewTextBoxColumn2"
        Me.ProductIDDataGridViewTextBoxColumn2.ReadOnly = True
        '
        'ProductIdentityBindingSource
        '
        Me.ProductIdentityBindingSource.DataMember = "ProductIdentity"
        Me.ProductIdentityBindingSource.DataSource = Me.DbRalviNexDataSet
        '
        'ProductDetails2TableAdapter
        '
        Me.ProductDetails2TableAdapter.ClearBeforeFill = True
        '
        'ProductIdentityTableAdapter
        '
        Me.ProductIdentityTableAdapter.ClearBeforeFill = True
        '
        'TemProductDetailsTableAdapter
        '
        Me.TemProductDetailsTableAdapter.ClearBeforeFill = True
        '
        'fldCustomerName
        '
        Me.fldCustomerName.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.fldCustomerName.DataSource = Me.CustomersBindingSource
        Me.fldCustomerName.DisplayMember = "Name"
        Me.fldCustomerName.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.fldCustomerName.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fldCustomerName.FormattingEnabled = True
        Me.fldCustomerName.IntegralHeight = False
        Me.fldCustomerName.Location = New System.Drawing.Point(115, 117)
        Me.fldCustomerName.MaxDropDownItems = 10
        Me.fldCustomerName.MaxLength = 100
        Me.fldCustomerName.Name = "fldCustomerName"
        Me.fldCustomerName.Size = New System.Drawing.Size(290, 24)
        Me.fldCustomerName.TabIndex = 0
        Me.fldCustomerName.ValueMember = "CustomerID"
        '
        'CustomersBindingSource
        '
        Me.CustomersBindingSource.DataMember = "Customers"
        Me.CustomersBindingSource.DataSource = Me.DbRalviNexDataSet
        '
        'CustomersTableAdapter
        '
        Me.CustomersTableAdapter.ClearBeforeFill = True
        '
        'SerialNo
        '
        Me.SerialNo.DataPropertyName = "SerialNo"
        Me.SerialNo.HeaderText = "SerialNo"
        Me.SerialNo.Name = "SerialNo"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label12.Location = New System.Drawing.Point(406, 119)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(13, 17)
        Me.Label12.TabIndex = 145
        Me.Label12.Text = "*"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label13.Location = New System.Drawing.Point(841, 297)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(13, 17)
        Me.Label13.TabIndex = 146
        Me.Label13.Text = "*"
        '
        'fldContactNo
        '
        Me.fldContactNo.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.fldContactNo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.fldContactNo.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fldContactNo.Location = New System.Drawing.Point(115, 144)
        Me.fldContactNo.MaxLength = 50
        Me.fldContactNo.Name = "fldContactNo"
        Me.fldContactNo.Size = New System.Drawing.Size(120, 23)
        Me.fldContactNo.TabIndex = 1
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(888, 300)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(77, 17)
        Me.Label14.TabIndex = 147
        Me.Label14.Text = "Save Invoice"
        '
        'ProductDetails2BindingSource
        '
        Me.ProductDetails2BindingSource.DataMember = "ProductDetails2"
        Me.ProductDetails2BindingSource.DataSource = Me.DbRalviNexDataSet
        '
        'TempProdDetail2TableAdapter1
        '
        Me.TempProdDetail2TableAdapter1.ClearBeforeFill = True
        '
        'fldProductModel
        '
        Me.fldProductModel.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.fldProductModel.DataSource = Me.ProductModelsBindingSource
        Me.fldProductModel.DisplayMember = "ProductModel"
        Me.fldProductModel.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.fldProductModel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.fldProductModel.FormattingEnabled = True
        Me.fldProductModel.IntegralHeight = False
        Me.fldProductModel.Location = New System.Drawing.Point(325, 256)
        Me.fldProductModel.MaxDropDownItems = 10
        Me.fldProductModel.MaxLength = 255
        Me.fldProductModel.Name = "fldProductModel"
        Me.fldProductModel.Size = New System.Drawing.Size(140, 23)
        Me.fldProductModel.TabIndex = 150
        Me.fldProductModel.ValueMember = "MID"
        '
        'ProductModelsBindingSource
        '
        Me.ProductModelsBindingSource.DataMember = "ProductModels"
        Me.ProductModelsBindingSource.DataSource = Me.DbRalviNexDataSet
        '
        'fldProductCompany
        '
        Me.fldProductCompany.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.fldProductCompany.DataSource = Me.ProductCompanyBindingSource
        Me.fldProductCompany.DisplayMember = "ProductCompany"
        Me.fldProductCompany.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.fldProductCompany.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.fldProductCompany.FormattingEnabled = True
        Me.fldProductCompany.IntegralHeight = False
        Me.fldProductCompany.Location = New System.Drawing.Point(179, 256)
        Me.fldProductCompany.MaxDropDownItems = 10
        Me.fldProductCompany.MaxLength = 255
        Me.fldProductCompany.Name = "fldProductCompany"
        Me.fldProductCompany.Size = New System.Drawing.Size(140, 23)
        Me.fldProductCompany.TabIndex = 149
        Me.fldProductCompany.ValueMember = "NIC"
        '
        'ProductCompanyBindingSource
        '
        Me.ProductCompanyBindingSource.DataMember = "ProductCompany"
        Me.ProductCompanyBindingSource.DataSource = Me.DbRalviNexDataSet
        '
        'fldProductName
        '
        Me.fldProductName.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.fldProductName.DataSource = Me.ProductNameBindingSource
        Me.fldProductName.DisplayMember = "ProductName"
        Me.fldProductName.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.fldProductName.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.fldProductName.FormattingEnabled = True
        Me.fldProductName.IntegralHeight = False
        Me.fldProductName.Location = New System.Drawing.Point(33, 256)
        Me.fldProductName.MaxDropDownItems = 10
        Me.fldProductName.MaxLength = 255
        Me.fldProductName.Name = "fldProductName"
        Me.fldProductName.Size = New System.Drawing.Size(140, 23)
        Me.fldProductName.TabIndex = 148
        Me.fldProductName.ValueMember = "NID"
        '
        'ProductNameBindingSource
        '
        Me.ProductNameBindingSource.DataMember = "ProductName"
        Me.ProductNameBindingSource.DataSource = Me.DbRalviNexDataSet
        '
        'listBoxProdSpecs
        '
        Me.listBoxProdSpecs.DataSource = Me.ProductSpecsBindingSource
        Me.listBoxProdSpecs.DisplayMember = "OtherDetails"
        Me.listBoxProdSpecs.FormattingEnabled = True
        Me.listBoxProdSpecs.ItemHeight = 15
        Me.listBoxProdSpecs.Location = New System.Drawing.Point(33, 301)
        Me.listBoxProdSpecs.Name = "listBoxProdSpecs"
        Me.listBoxProdSpecs.Size = New System.Drawing.Size(372, 49)
        Me.listBoxProdSpecs.TabIndex = 151
        '
        'ProductSpecsBindingSource
        '
        Me.ProductSpecsBindingSource.DataMember = "ProductSpecs"
        Me.ProductSpecsBindingSource.DataSource = Me.DbRalviNexDataSet
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(30, 239)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(47, 14)
        Me.Label22.TabIndex = 152
        Me.Label22.Text = "Product"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(176, 238)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(39, 14)
        Me.Label34.TabIndex = 153
        Me.Label34.Text = "Brand"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(322, 238)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(42, 14)
        Me.Label35.TabIndex = 154
        Me.Label35.Text = "Model"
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
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(30, 285)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(81, 14)
        Me.Label36.TabIndex = 155
        Me.Label36.Text = "Specifications"
        '
        'lblQuantity
        '
        Me.lblQuantity.AutoSize = True
        Me.lblQuantity.ForeColor = System.Drawing.Color.Red
        Me.lblQuantity.Location = New System.Drawing.Point(325, 208)
        Me.lblQuantity.Name = "lblQuantity"
        Me.lblQuantity.Size = New System.Drawing.Size(0, 17)
        Me.lblQuantity.TabIndex = 156
        '
        'ProductSpecsTableAdapter
        '
        Me.ProductSpecsTableAdapter.ClearBeforeFill = True
        '
        'VendorInfoBindingSource
        '
        Me.VendorInfoBindingSource.DataMember = "VendorInfo"
        Me.VendorInfoBindingSource.DataSource = Me.DbRalviNexDataSet
        '
        'VendorInfoTableAdapter
        '
        Me.VendorInfoTableAdapter.ClearBeforeFill = True
        '
        'btnAddItem
        '
        Me.btnAddItem.BackgroundImage = My.Resources.Resources.add_to_cart_dark_s
        Me.btnAddItem.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnAddItem.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnAddItem.FlatAppearance.BorderSize = 0
        Me.btnAddItem.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Lavender
        Me.btnAddItem.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAddItem.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAddItem.Location = New System.Drawing.Point(411, 302)
        Me.btnAddItem.Name = "btnAddItem"
        Me.btnAddItem.Size = New System.Drawing.Size(54, 48)
        Me.btnAddItem.TabIndex = 157
        Me.btnAddItem.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnAddItem.UseVisualStyleBackColor = True
        '
        'fldCashReceived
        '
        Me.fldCashReceived.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.fldCashReceived.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.fldCashReceived.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fldCashReceived.Location = New System.Drawing.Point(641, 293)
        Me.fldCashReceived.Name = "fldCashReceived"
        Me.fldCashReceived.Size = New System.Drawing.Size(194, 24)
        Me.fldCashReceived.TabIndex = 158
        Me.fldCashReceived.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'fldDisAmount
        '
        Me.fldDisAmount.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.fldDisAmount.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.fldDisAmount.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fldDisAmount.Location = New System.Drawing.Point(641, 233)
        Me.fldDisAmount.Name = "fldDisAmount"
        Me.fldDisAmount.Size = New System.Drawing.Size(194, 24)
        Me.fldDisAmount.TabIndex = 159
        Me.fldDisAmount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'invoiceForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.CancelButton = Me.btnClose
        Me.ClientSize = New System.Drawing.Size(994, 671)
        Me.Controls.Add(Me.fldDisAmount)
        Me.Controls.Add(Me.fldCashReceived)
        Me.Controls.Add(Me.btnAddItem)
        Me.Controls.Add(Me.lblQuantity)
        Me.Controls.Add(Me.Label36)
        Me.Controls.Add(Me.Label35)
        Me.Controls.Add(Me.Label34)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.listBoxProdSpecs)
        Me.Controls.Add(Me.fldProductName)
        Me.Controls.Add(Me.fldProductModel)
        Me.Controls.Add(Me.fldProductCompany)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.fldContactNo)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.fldCustomerName)
        Me.Controls.Add(Me.DataGridView2)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Me.dataEntry)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.fldInvoiceDate)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.fldInvoiceNo)
        Me.Controls.Add(Me.fldNewTotal)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.fldBalance)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.lblCustVendor)
        Me.Controls.Add(Me.lblNewTotal)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.lblDiscount)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.fldCity)
        Me.Controls.Add(Me.fldTotalAmount)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel4)
        Me.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "invoiceForm"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ixrodor Point of Sale - Create Invoice"
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.pnlInvoice.ResumeLayout(False)
        Me.pnlInvoice.PerformLayout()
        Me.menuPrint.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TemProductDetailsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DbRalviNexDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProductIdentityBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CustomersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProductDetails2BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProductModelsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProductCompanyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProductNameBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProductSpecsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VendorInfoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
