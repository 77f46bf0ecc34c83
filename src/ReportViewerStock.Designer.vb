<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ReportViewerStock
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ReportViewerStock))
        Dim dgvInventory_Print As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim dgvInventory_ColumnHeader As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim QuantityDataGridViewTextBoxColumn_Cell As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.InventoryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dbRalviNexDataSet = New RalviNex.dbRalviNexDataSet()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.comboBoxProduct = New System.Windows.Forms.ComboBox()
        Me.ProductNameBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label7 = New System.Windows.Forms.Label()
        Me.comboBoxCompany = New System.Windows.Forms.ComboBox()
        Me.ProductCompanyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.btnClose = New System.Windows.Forms.Button()
        Me.btnReset = New System.Windows.Forms.Button()
        Me.ProductModelsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ProductCompanyTableAdapter = New RalviNex.dbRalviNexDataSetTableAdapters.ProductCompanyTableAdapter()
        Me.ProductNameTableAdapter = New RalviNex.dbRalviNexDataSetTableAdapters.ProductNameTableAdapter()
        Me.ProductModelsTableAdapter = New RalviNex.dbRalviNexDataSetTableAdapters.ProductModelsTableAdapter()
        Me.InventoryTableAdapter = New RalviNex.dbRalviNexDataSetTableAdapters.InventoryTableAdapter()
        Me.TableAdapterManager = New RalviNex.dbRalviNexDataSetTableAdapters.TableAdapterManager()
        Me.lblHead = New System.Windows.Forms.Label()
        Me.lblAmount = New System.Windows.Forms.Label()
        Me.btnToWord = New System.Windows.Forms.Button()
        Me.btnPrint = New System.Windows.Forms.Button()
        Me.btnToPdf = New System.Windows.Forms.Button()
        Me.btnToExcel = New System.Windows.Forms.Button()
        Me.dgvInventory = New System.Windows.Forms.DataGridView()
        Me.ProductNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProductCompanyDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProductModelDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OtherDetailsDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.QuantityDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.InventoryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dbRalviNexDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.ProductNameBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProductCompanyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProductModelsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvInventory, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'InventoryBindingSource
        '
        Me.InventoryBindingSource.DataMember = "Inventory"
        Me.InventoryBindingSource.DataSource = Me.dbRalviNexDataSet
        '
        'dbRalviNexDataSet
        '
        Me.dbRalviNexDataSet.DataSetName = "dbRalviNexDataSet"
        Me.dbRalviNexDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Panel2
        '
        Me.Panel2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel2.BackColor = System.Drawing.Color.SteelBlue
        Me.Panel2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Panel2.Controls.Add(Me.Label56)
        Me.Panel2.Controls.Add(Me.Label62)
        Me.Panel2.Controls.Add(Me.GroupBox1)
        Me.Panel2.Controls.Add(Me.btnClose)
        Me.Panel2.Controls.Add(Me.btnReset)
        Me.Panel2.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(995, 78)
        Me.Panel2.TabIndex = 64
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.Location = New System.Drawing.Point(11, 58)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(51, 17)
        Me.Label56.TabIndex = 156
        Me.Label56.Text = "Refresh"
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.Location = New System.Drawing.Point(89, 58)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(37, 17)
        Me.Label62.TabIndex = 155
        Me.Label62.Text = "Close"
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.comboBoxProduct)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.comboBoxCompany)
        Me.GroupBox1.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.GroupBox1.Location = New System.Drawing.Point(716, 2)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(274, 72)
        Me.GroupBox1.TabIndex = 74
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Browse Report"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.AliceBlue
        Me.Label6.Location = New System.Drawing.Point(137, 25)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(39, 14)
        Me.Label6.TabIndex = 4
        Me.Label6.Text = "Brand"
        '
        'comboBoxProduct
        '
        Me.comboBoxProduct.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.comboBoxProduct.DataSource = Me.ProductNameBindingSource
        Me.comboBoxProduct.DisplayMember = "ProductName"
        Me.comboBoxProduct.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comboBoxProduct.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.comboBoxProduct.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.comboBoxProduct.FormattingEnabled = True
        Me.comboBoxProduct.IntegralHeight = False
        Me.comboBoxProduct.Location = New System.Drawing.Point(6, 42)
        Me.comboBoxProduct.MaxDropDownItems = 15
        Me.comboBoxProduct.Name = "comboBoxProduct"
        Me.comboBoxProduct.Size = New System.Drawing.Size(128, 24)
        Me.comboBoxProduct.TabIndex = 2
        Me.comboBoxProduct.ValueMember = "NID"
        '
        'ProductNameBindingSource
        '
        Me.ProductNameBindingSource.DataMember = "ProductName"
        Me.ProductNameBindingSource.DataSource = Me.dbRalviNexDataSet
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.AliceBlue
        Me.Label7.Location = New System.Drawing.Point(4, 25)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(47, 14)
        Me.Label7.TabIndex = 4
        Me.Label7.Text = "Product"
        '
        'comboBoxCompany
        '
        Me.comboBoxCompany.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.comboBoxCompany.DataSource = Me.ProductCompanyBindingSource
        Me.comboBoxCompany.DisplayMember = "ProductCompany"
        Me.comboBoxCompany.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comboBoxCompany.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.comboBoxCompany.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.comboBoxCompany.FormattingEnabled = True
        Me.comboBoxCompany.IntegralHeight = False
        Me.comboBoxCompany.Location = New System.Drawing.Point(140, 42)
        Me.comboBoxCompany.MaxDropDownItems = 15
        Me.comboBoxCompany.Name = "comboBoxCompany"
        Me.comboBoxCompany.Size = New System.Drawing.Size(128, 24)
        Me.comboBoxCompany.TabIndex = 1
        Me.comboBoxCompany.ValueMember = "NIC"
        '
        'ProductCompanyBindingSource
        '
        Me.ProductCompanyBindingSource.DataMember = "ProductCompany"
        Me.ProductCompanyBindingSource.DataSource = Me.dbRalviNexDataSet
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
        Me.btnClose.Location = New System.Drawing.Point(77, 3)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(55, 55)
        Me.btnClose.TabIndex = 4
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
        Me.btnReset.Location = New System.Drawing.Point(7, 3)
        Me.btnReset.Name = "btnReset"
        Me.btnReset.Size = New System.Drawing.Size(55, 55)
        Me.btnReset.TabIndex = 3
        Me.btnReset.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnReset.UseVisualStyleBackColor = True
        '
        'ProductModelsBindingSource
        '
        Me.ProductModelsBindingSource.DataMember = "ProductModels"
        Me.ProductModelsBindingSource.DataSource = Me.dbRalviNexDataSet
        '
        'ProductCompanyTableAdapter
        '
        Me.ProductCompanyTableAdapter.ClearBeforeFill = True
        '
        'ProductNameTableAdapter
        '
        Me.ProductNameTableAdapter.ClearBeforeFill = True
        '
        'ProductModelsTableAdapter
        '
        Me.ProductModelsTableAdapter.ClearBeforeFill = True
        '
        'InventoryTableAdapter
        '
        Me.InventoryTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.BarcodeTableAdapter = Nothing
        Me.TableAdapterManager.CompanyInfoTableAdapter = Nothing
        Me.TableAdapterManager.CustomersTableAdapter = Nothing
        Me.TableAdapterManager.ExpenseTypeTableAdapter = Nothing
        Me.TableAdapterManager.InvoiceProductIDTableAdapter = Nothing
        Me.TableAdapterManager.ProductIdentityTableAdapter = Nothing
        Me.TableAdapterManager.ProductIDTableAdapter = Nothing
        Me.TableAdapterManager.ProductNameTableAdapter = Me.ProductNameTableAdapter
        Me.TableAdapterManager.ProfitLossTableAdapter = Nothing
        Me.TableAdapterManager.SaleCreditInvoiceDailyTableAdapter = Nothing
        Me.TableAdapterManager.SaleInvoiceIDTableAdapter = Nothing
        Me.TableAdapterManager.SoldInvoiceIDTableAdapter = Nothing
        Me.TableAdapterManager.TempLedgerTableAdapter = Nothing
        Me.TableAdapterManager.TempProdDetail2TableAdapter = Nothing
        Me.TableAdapterManager.temProductDetailsTableAdapter = Nothing
        Me.TableAdapterManager.TempSaleLedgerTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = RalviNex.dbRalviNexDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.UserInfoTableAdapter = Nothing
        Me.TableAdapterManager.VendorInfoTableAdapter = Nothing
        '
        'lblHead
        '
        Me.lblHead.AutoSize = True
        Me.lblHead.Font = New System.Drawing.Font("Segoe UI Semibold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHead.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.lblHead.Location = New System.Drawing.Point(12, 94)
        Me.lblHead.Name = "lblHead"
        Me.lblHead.Size = New System.Drawing.Size(98, 21)
        Me.lblHead.TabIndex = 166
        Me.lblHead.Text = "Total Items: "
        '
        'lblAmount
        '
        Me.lblAmount.AutoSize = True
        Me.lblAmount.Font = New System.Drawing.Font("Segoe UI", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAmount.ForeColor = System.Drawing.Color.MediumSeaGreen
        Me.lblAmount.Location = New System.Drawing.Point(105, 88)
        Me.lblAmount.Name = "lblAmount"
        Me.lblAmount.Size = New System.Drawing.Size(90, 30)
        Me.lblAmount.TabIndex = 165
        Me.lblAmount.Text = "Amount"
        '
        'btnToWord
        '
        Me.btnToWord.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnToWord.BackColor = System.Drawing.Color.Transparent
        Me.btnToWord.BackgroundImage = CType(resources.GetObject("btnToWord.BackgroundImage"), System.Drawing.Image)
        Me.btnToWord.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnToWord.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnToWord.FlatAppearance.BorderSize = 0
        Me.btnToWord.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SteelBlue
        Me.btnToWord.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightSteelBlue
        Me.btnToWord.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnToWord.Font = New System.Drawing.Font("Calibri", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnToWord.Location = New System.Drawing.Point(808, 87)
        Me.btnToWord.Name = "btnToWord"
        Me.btnToWord.Size = New System.Drawing.Size(80, 28)
        Me.btnToWord.TabIndex = 163
        Me.btnToWord.Text = "To Word"
        Me.btnToWord.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnToWord.UseVisualStyleBackColor = False
        '
        'btnPrint
        '
        Me.btnPrint.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrint.BackColor = System.Drawing.Color.Transparent
        Me.btnPrint.BackgroundImage = CType(resources.GetObject("btnPrint.BackgroundImage"), System.Drawing.Image)
        Me.btnPrint.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnPrint.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnPrint.FlatAppearance.BorderSize = 0
        Me.btnPrint.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Chocolate
        Me.btnPrint.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SandyBrown
        Me.btnPrint.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPrint.Font = New System.Drawing.Font("Calibri", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPrint.Location = New System.Drawing.Point(620, 87)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(80, 28)
        Me.btnPrint.TabIndex = 161
        Me.btnPrint.Text = "Print"
        Me.btnPrint.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnPrint.UseVisualStyleBackColor = False
        '
        'btnToPdf
        '
        Me.btnToPdf.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnToPdf.BackColor = System.Drawing.Color.Transparent
        Me.btnToPdf.BackgroundImage = CType(resources.GetObject("btnToPdf.BackgroundImage"), System.Drawing.Image)
        Me.btnToPdf.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnToPdf.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnToPdf.FlatAppearance.BorderSize = 0
        Me.btnToPdf.FlatAppearance.MouseDownBackColor = System.Drawing.Color.IndianRed
        Me.btnToPdf.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightCoral
        Me.btnToPdf.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnToPdf.Font = New System.Drawing.Font("Calibri", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnToPdf.Location = New System.Drawing.Point(902, 87)
        Me.btnToPdf.Name = "btnToPdf"
        Me.btnToPdf.Size = New System.Drawing.Size(80, 28)
        Me.btnToPdf.TabIndex = 164
        Me.btnToPdf.Text = "To PDF"
        Me.btnToPdf.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnToPdf.UseVisualStyleBackColor = False
        '
        'btnToExcel
        '
        Me.btnToExcel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnToExcel.BackColor = System.Drawing.Color.Transparent
        Me.btnToExcel.BackgroundImage = CType(resources.GetObject("btnToExcel.BackgroundImage"), System.Drawing.Image)
        Me.btnToExcel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnToExcel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnToExcel.FlatAppearance.BorderSize = 0
        Me.btnToExcel.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SeaGreen
        Me.btnToExcel.FlatAppearance.MouseOverBackColor = System.Drawing.Color.MediumAquamarine
        Me.btnToExcel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnToExcel.Font = New System.Drawing.Font("Calibri", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnToExcel.Location = New System.Drawing.Point(714, 87)
        Me.btnToExcel.Name = "btnToExcel"
        Me.btnToExcel.Size = New System.Drawing.Size(80, 28)
        Me.btnToExcel.TabIndex = 162
        Me.btnToExcel.Text = "To Excel"
        Me.btnToExcel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnToExcel.UseVisualStyleBackColor = False
        '
        'dgvInventory
        '
        Me.dgvInventory.AllowUserToAddRows = False
        Me.dgvInventory.AllowUserToDeleteRows = False
        Me.dgvInventory.AllowUserToResizeRows = False
        dgvInventory_Print.BackColor = System.Drawing.Color.White
        dgvInventory_Print.SelectionBackColor = System.Drawing.Color.White
        dgvInventory_Print.SelectionForeColor = System.Drawing.Color.Black
        Me.dgvInventory.AlternatingRowsDefaultCellStyle = dgvInventory_Print
        Me.dgvInventory.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvInventory.AutoGenerateColumns = False
        Me.dgvInventory.BackgroundColor = System.Drawing.SystemColors.ButtonHighlight
        Me.dgvInventory.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgvInventory.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        dgvInventory_ColumnHeader.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        dgvInventory_ColumnHeader.BackColor = System.Drawing.Color.LightBlue
        dgvInventory_ColumnHeader.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        dgvInventory_ColumnHeader.ForeColor = System.Drawing.Color.SteelBlue
        dgvInventory_ColumnHeader.SelectionBackColor = System.Drawing.Color.Lavender
        dgvInventory_ColumnHeader.SelectionForeColor = System.Drawing.SystemColors.ControlText
        dgvInventory_ColumnHeader.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvInventory.ColumnHeadersDefaultCellStyle = dgvInventory_ColumnHeader
        Me.dgvInventory.ColumnHeadersHeight = 30
        Me.dgvInventory.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dgvInventory.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ProductNameDataGridViewTextBoxColumn, Me.ProductCompanyDataGridViewTextBoxColumn, Me.ProductModelDataGridViewTextBoxColumn, Me.OtherDetailsDataGridViewTextBoxColumn, Me.QuantityDataGridViewTextBoxColumn})
        Me.dgvInventory.DataSource = Me.InventoryBindingSource
        Me.dgvInventory.GridColor = System.Drawing.Color.LightSteelBlue
        Me.dgvInventory.Location = New System.Drawing.Point(13, 121)
        Me.dgvInventory.MultiSelect = False
        Me.dgvInventory.Name = "dgvInventory"
        Me.dgvInventory.ReadOnly = True
        Me.dgvInventory.RowHeadersVisible = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.AliceBlue
        DataGridViewCellStyle1.Padding = New System.Windows.Forms.Padding(5)
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.AliceBlue
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.Black
        Me.dgvInventory.RowsDefaultCellStyle = DataGridViewCellStyle1
        Me.dgvInventory.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dgvInventory.RowTemplate.Height = 30
        Me.dgvInventory.Size = New System.Drawing.Size(968, 538)
        Me.dgvInventory.TabIndex = 167
        Me.dgvInventory.TabStop = False
        '
        'ProductNameDataGridViewTextBoxColumn
        '
        Me.ProductNameDataGridViewTextBoxColumn.DataPropertyName = "ProductName"
        Me.ProductNameDataGridViewTextBoxColumn.HeaderText = "Product"
        Me.ProductNameDataGridViewTextBoxColumn.Name = "ProductNameDataGridViewTextBoxColumn"
        Me.ProductNameDataGridViewTextBoxColumn.ReadOnly = True
        Me.ProductNameDataGridViewTextBoxColumn.Width = 170
        '
        'ProductCompanyDataGridViewTextBoxColumn
        '
        Me.ProductCompanyDataGridViewTextBoxColumn.DataPropertyName = "ProductCompany"
        Me.ProductCompanyDataGridViewTextBoxColumn.HeaderText = "Manufacturer"
        Me.ProductCompanyDataGridViewTextBoxColumn.Name = "ProductCompanyDataGridViewTextBoxColumn"
        Me.ProductCompanyDataGridViewTextBoxColumn.ReadOnly = True
        Me.ProductCompanyDataGridViewTextBoxColumn.Width = 170
        '
        'ProductModelDataGridViewTextBoxColumn
        '
        Me.ProductModelDataGridViewTextBoxColumn.DataPropertyName = "ProductModel"
        Me.ProductModelDataGridViewTextBoxColumn.HeaderText = "Model"
        Me.ProductModelDataGridViewTextBoxColumn.Name = "ProductModelDataGridViewTextBoxColumn"
        Me.ProductModelDataGridViewTextBoxColumn.ReadOnly = True
        Me.ProductModelDataGridViewTextBoxColumn.Width = 170
        '
        'OtherDetailsDataGridViewTextBoxColumn
        '
        Me.OtherDetailsDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.OtherDetailsDataGridViewTextBoxColumn.DataPropertyName = "OtherDetails"
        Me.OtherDetailsDataGridViewTextBoxColumn.HeaderText = "Specifications"
        Me.OtherDetailsDataGridViewTextBoxColumn.Name = "OtherDetailsDataGridViewTextBoxColumn"
        Me.OtherDetailsDataGridViewTextBoxColumn.ReadOnly = True
        '
        'QuantityDataGridViewTextBoxColumn
        '
        Me.QuantityDataGridViewTextBoxColumn.DataPropertyName = "Quantity"
        QuantityDataGridViewTextBoxColumn_Cell.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.QuantityDataGridViewTextBoxColumn.DefaultCellStyle = QuantityDataGridViewTextBoxColumn_Cell
        Me.QuantityDataGridViewTextBoxColumn.HeaderText = "Qty."
        Me.QuantityDataGridViewTextBoxColumn.Name = "QuantityDataGridViewTextBoxColumn"
        Me.QuantityDataGridViewTextBoxColumn.ReadOnly = True
        Me.QuantityDataGridViewTextBoxColumn.Width = 50
        '
        'ReportViewerStock
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.ClientSize = New System.Drawing.Size(994, 671)
        Me.Controls.Add(Me.dgvInventory)
        Me.Controls.Add(Me.lblHead)
        Me.Controls.Add(Me.lblAmount)
        Me.Controls.Add(Me.btnToWord)
        Me.Controls.Add(Me.btnPrint)
        Me.Controls.Add(Me.btnToPdf)
        Me.Controls.Add(Me.btnToExcel)
        Me.Controls.Add(Me.Panel2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "ReportViewerStock"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ixrodor Point of Sale - Product Stock"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.InventoryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dbRalviNexDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.ProductNameBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProductCompanyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProductModelsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvInventory, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents dbRalviNexDataSet As RalviNex.dbRalviNexDataSet
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents btnReset As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents comboBoxProduct As System.Windows.Forms.ComboBox
    Friend WithEvents comboBoxCompany As System.Windows.Forms.ComboBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents ProductCompanyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ProductCompanyTableAdapter As RalviNex.dbRalviNexDataSetTableAdapters.ProductCompanyTableAdapter
    Friend WithEvents ProductNameBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ProductNameTableAdapter As RalviNex.dbRalviNexDataSetTableAdapters.ProductNameTableAdapter
    Friend WithEvents ProductModelsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ProductModelsTableAdapter As RalviNex.dbRalviNexDataSetTableAdapters.ProductModelsTableAdapter
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents InventoryBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents InventoryTableAdapter As RalviNex.dbRalviNexDataSetTableAdapters.InventoryTableAdapter
    Friend WithEvents TableAdapterManager As RalviNex.dbRalviNexDataSetTableAdapters.TableAdapterManager
    Friend WithEvents lblHead As System.Windows.Forms.Label
    Friend WithEvents lblAmount As System.Windows.Forms.Label
    Friend WithEvents btnToWord As System.Windows.Forms.Button
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents btnToPdf As System.Windows.Forms.Button
    Friend WithEvents btnToExcel As System.Windows.Forms.Button
    Friend WithEvents dgvInventory As System.Windows.Forms.DataGridView
    Friend WithEvents ProductNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ProductCompanyDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ProductModelDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OtherDetailsDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents QuantityDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn

End Class
