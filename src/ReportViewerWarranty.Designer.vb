<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ReportViewerWarranty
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ReportViewerWarranty))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.grpBoxBrwsBrand = New System.Windows.Forms.GroupBox()
        Me.comboBoxWrntyStat = New System.Windows.Forms.ComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.btnReset = New System.Windows.Forms.Button()
        Me.lblHead = New System.Windows.Forms.Label()
        Me.lblAmount = New System.Windows.Forms.Label()
        Me.btnToWord = New System.Windows.Forms.Button()
        Me.btnPrint = New System.Windows.Forms.Button()
        Me.btnToPdf = New System.Windows.Forms.Button()
        Me.btnToExcel = New System.Windows.Forms.Button()
        Me.dgvInventory = New System.Windows.Forms.DataGridView()
        Me.ProdWrntyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dbRalviNexDataSet = New RalviNex.dbRalviNexDataSet()
        Me.ProdWrntyTableAdapter = New RalviNex.dbRalviNexDataSetTableAdapters.ProdWrntyTableAdapter()
        Me.ProductIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.WarrantyStatus = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProductNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProductCompanyDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProductModelDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OtherDetailsDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SerialNoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SentDateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ReceivedDateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DeliveredDateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.WarrantyTypeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.InvoiceIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SaleDateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Panel2.SuspendLayout()
        Me.grpBoxBrwsBrand.SuspendLayout()
        CType(Me.dgvInventory, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProdWrntyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dbRalviNexDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel2
        '
        Me.Panel2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel2.BackColor = System.Drawing.Color.SteelBlue
        Me.Panel2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Panel2.Controls.Add(Me.Label56)
        Me.Panel2.Controls.Add(Me.Label62)
        Me.Panel2.Controls.Add(Me.grpBoxBrwsBrand)
        Me.Panel2.Controls.Add(Me.btnClose)
        Me.Panel2.Controls.Add(Me.btnReset)
        Me.Panel2.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Panel2.Location = New System.Drawing.Point(-1, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(995, 78)
        Me.Panel2.TabIndex = 66
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.Location = New System.Drawing.Point(13, 61)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(51, 17)
        Me.Label56.TabIndex = 156
        Me.Label56.Text = "Refresh"
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.Location = New System.Drawing.Point(91, 61)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(37, 17)
        Me.Label62.TabIndex = 155
        Me.Label62.Text = "Close"
        '
        'grpBoxBrwsBrand
        '
        Me.grpBoxBrwsBrand.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpBoxBrwsBrand.Controls.Add(Me.comboBoxWrntyStat)
        Me.grpBoxBrwsBrand.Controls.Add(Me.Label6)
        Me.grpBoxBrwsBrand.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpBoxBrwsBrand.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.grpBoxBrwsBrand.Location = New System.Drawing.Point(842, 4)
        Me.grpBoxBrwsBrand.Name = "grpBoxBrwsBrand"
        Me.grpBoxBrwsBrand.Size = New System.Drawing.Size(148, 69)
        Me.grpBoxBrwsBrand.TabIndex = 74
        Me.grpBoxBrwsBrand.TabStop = False
        Me.grpBoxBrwsBrand.Text = "Browse Report"
        '
        'comboBoxWrntyStat
        '
        Me.comboBoxWrntyStat.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.comboBoxWrntyStat.DisplayMember = "ProductCompany"
        Me.comboBoxWrntyStat.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comboBoxWrntyStat.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.comboBoxWrntyStat.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.comboBoxWrntyStat.FormattingEnabled = True
        Me.comboBoxWrntyStat.Items.AddRange(New Object() {"Sent", "Received", "Delivered", "View all"})
        Me.comboBoxWrntyStat.Location = New System.Drawing.Point(10, 39)
        Me.comboBoxWrntyStat.Name = "comboBoxWrntyStat"
        Me.comboBoxWrntyStat.Size = New System.Drawing.Size(128, 24)
        Me.comboBoxWrntyStat.TabIndex = 0
        Me.comboBoxWrntyStat.ValueMember = "ProductCompany"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.AliceBlue
        Me.Label6.Location = New System.Drawing.Point(6, 22)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(93, 14)
        Me.Label6.TabIndex = 4
        Me.Label6.Text = "Warranty Status"
        '
        'btnClose
        '
        Me.btnClose.BackgroundImage = CType(resources.GetObject("btnClose.BackgroundImage"), System.Drawing.Image)
        Me.btnClose.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnClose.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnClose.FlatAppearance.BorderSize = 0
        Me.btnClose.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightSteelBlue
        Me.btnClose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnClose.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClose.Location = New System.Drawing.Point(79, 4)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(55, 55)
        Me.btnClose.TabIndex = 2
        Me.btnClose.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'btnReset
        '
        Me.btnReset.BackgroundImage = CType(resources.GetObject("btnReset.BackgroundImage"), System.Drawing.Image)
        Me.btnReset.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnReset.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnReset.FlatAppearance.BorderSize = 0
        Me.btnReset.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightSteelBlue
        Me.btnReset.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnReset.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnReset.Location = New System.Drawing.Point(9, 4)
        Me.btnReset.Name = "btnReset"
        Me.btnReset.Size = New System.Drawing.Size(55, 55)
        Me.btnReset.TabIndex = 1
        Me.btnReset.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnReset.UseVisualStyleBackColor = True
        '
        'lblHead
        '
        Me.lblHead.AutoSize = True
        Me.lblHead.Font = New System.Drawing.Font("Segoe UI Semibold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHead.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.lblHead.Location = New System.Drawing.Point(12, 94)
        Me.lblHead.Name = "lblHead"
        Me.lblHead.Size = New System.Drawing.Size(141, 21)
        Me.lblHead.TabIndex = 178
        Me.lblHead.Text = "Total Stock Value: "
        '
        'lblAmount
        '
        Me.lblAmount.AutoSize = True
        Me.lblAmount.Font = New System.Drawing.Font("Segoe UI", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAmount.ForeColor = System.Drawing.Color.MediumSeaGreen
        Me.lblAmount.Location = New System.Drawing.Point(149, 87)
        Me.lblAmount.Name = "lblAmount"
        Me.lblAmount.Size = New System.Drawing.Size(90, 30)
        Me.lblAmount.TabIndex = 177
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
        Me.btnToWord.TabIndex = 175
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
        Me.btnPrint.TabIndex = 173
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
        Me.btnToPdf.TabIndex = 176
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
        Me.btnToExcel.TabIndex = 174
        Me.btnToExcel.Text = "To Excel"
        Me.btnToExcel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnToExcel.UseVisualStyleBackColor = False
        '
        'dgvInventory
        '
        Me.dgvInventory.AllowUserToAddRows = False
        Me.dgvInventory.AllowUserToDeleteRows = False
        Me.dgvInventory.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.Black
        Me.dgvInventory.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.dgvInventory.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvInventory.AutoGenerateColumns = False
        Me.dgvInventory.BackgroundColor = System.Drawing.SystemColors.ButtonHighlight
        Me.dgvInventory.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgvInventory.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.LightBlue
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.SteelBlue
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.Lavender
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvInventory.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.dgvInventory.ColumnHeadersHeight = 30
        Me.dgvInventory.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dgvInventory.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ProductIDDataGridViewTextBoxColumn, Me.WarrantyStatus, Me.ProductNameDataGridViewTextBoxColumn, Me.ProductCompanyDataGridViewTextBoxColumn, Me.ProductModelDataGridViewTextBoxColumn, Me.OtherDetailsDataGridViewTextBoxColumn, Me.SerialNoDataGridViewTextBoxColumn, Me.SentDateDataGridViewTextBoxColumn, Me.ReceivedDateDataGridViewTextBoxColumn, Me.DeliveredDateDataGridViewTextBoxColumn, Me.WarrantyTypeDataGridViewTextBoxColumn, Me.InvoiceIDDataGridViewTextBoxColumn, Me.SaleDateDataGridViewTextBoxColumn})
        Me.dgvInventory.DataSource = Me.ProdWrntyBindingSource
        Me.dgvInventory.GridColor = System.Drawing.Color.LightSteelBlue
        Me.dgvInventory.Location = New System.Drawing.Point(13, 121)
        Me.dgvInventory.MultiSelect = False
        Me.dgvInventory.Name = "dgvInventory"
        Me.dgvInventory.ReadOnly = True
        Me.dgvInventory.RowHeadersVisible = False
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.AliceBlue
        DataGridViewCellStyle3.Padding = New System.Windows.Forms.Padding(5)
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.AliceBlue
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.Color.Black
        Me.dgvInventory.RowsDefaultCellStyle = DataGridViewCellStyle3
        Me.dgvInventory.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dgvInventory.RowTemplate.Height = 30
        Me.dgvInventory.Size = New System.Drawing.Size(968, 538)
        Me.dgvInventory.TabIndex = 179
        Me.dgvInventory.TabStop = False
        '
        'ProdWrntyBindingSource
        '
        Me.ProdWrntyBindingSource.DataMember = "ProdWrnty"
        Me.ProdWrntyBindingSource.DataSource = Me.dbRalviNexDataSet
        '
        'dbRalviNexDataSet
        '
        Me.dbRalviNexDataSet.DataSetName = "dbRalviNexDataSet"
        Me.dbRalviNexDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ProdWrntyTableAdapter
        '
        Me.ProdWrntyTableAdapter.ClearBeforeFill = True
        '
        'ProductIDDataGridViewTextBoxColumn
        '
        Me.ProductIDDataGridViewTextBoxColumn.DataPropertyName = "ProductID"
        Me.ProductIDDataGridViewTextBoxColumn.HeaderText = "ID"
        Me.ProductIDDataGridViewTextBoxColumn.Name = "ProductIDDataGridViewTextBoxColumn"
        Me.ProductIDDataGridViewTextBoxColumn.ReadOnly = True
        Me.ProductIDDataGridViewTextBoxColumn.Width = 70
        '
        'WarrantyStatus
        '
        Me.WarrantyStatus.DataPropertyName = "WarrantyStatus"
        Me.WarrantyStatus.HeaderText = "Status"
        Me.WarrantyStatus.Name = "WarrantyStatus"
        Me.WarrantyStatus.ReadOnly = True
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
        Me.OtherDetailsDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.OtherDetailsDataGridViewTextBoxColumn.DataPropertyName = "OtherDetails"
        Me.OtherDetailsDataGridViewTextBoxColumn.HeaderText = "Specifications"
        Me.OtherDetailsDataGridViewTextBoxColumn.Name = "OtherDetailsDataGridViewTextBoxColumn"
        Me.OtherDetailsDataGridViewTextBoxColumn.ReadOnly = True
        '
        'SerialNoDataGridViewTextBoxColumn
        '
        Me.SerialNoDataGridViewTextBoxColumn.DataPropertyName = "SerialNo"
        Me.SerialNoDataGridViewTextBoxColumn.HeaderText = "Serial #"
        Me.SerialNoDataGridViewTextBoxColumn.Name = "SerialNoDataGridViewTextBoxColumn"
        Me.SerialNoDataGridViewTextBoxColumn.ReadOnly = True
        '
        'SentDateDataGridViewTextBoxColumn
        '
        Me.SentDateDataGridViewTextBoxColumn.DataPropertyName = "SentDate"
        Me.SentDateDataGridViewTextBoxColumn.HeaderText = "Claim Date"
        Me.SentDateDataGridViewTextBoxColumn.Name = "SentDateDataGridViewTextBoxColumn"
        Me.SentDateDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ReceivedDateDataGridViewTextBoxColumn
        '
        Me.ReceivedDateDataGridViewTextBoxColumn.DataPropertyName = "ReceivedDate"
        Me.ReceivedDateDataGridViewTextBoxColumn.HeaderText = "Rec. Date"
        Me.ReceivedDateDataGridViewTextBoxColumn.Name = "ReceivedDateDataGridViewTextBoxColumn"
        Me.ReceivedDateDataGridViewTextBoxColumn.ReadOnly = True
        '
        'DeliveredDateDataGridViewTextBoxColumn
        '
        Me.DeliveredDateDataGridViewTextBoxColumn.DataPropertyName = "DeliveredDate"
        Me.DeliveredDateDataGridViewTextBoxColumn.HeaderText = "Del. Date"
        Me.DeliveredDateDataGridViewTextBoxColumn.Name = "DeliveredDateDataGridViewTextBoxColumn"
        Me.DeliveredDateDataGridViewTextBoxColumn.ReadOnly = True
        '
        'WarrantyTypeDataGridViewTextBoxColumn
        '
        Me.WarrantyTypeDataGridViewTextBoxColumn.DataPropertyName = "WarrantyType"
        Me.WarrantyTypeDataGridViewTextBoxColumn.HeaderText = "Warranty"
        Me.WarrantyTypeDataGridViewTextBoxColumn.Name = "WarrantyTypeDataGridViewTextBoxColumn"
        Me.WarrantyTypeDataGridViewTextBoxColumn.ReadOnly = True
        '
        'InvoiceIDDataGridViewTextBoxColumn
        '
        Me.InvoiceIDDataGridViewTextBoxColumn.DataPropertyName = "InvoiceID"
        Me.InvoiceIDDataGridViewTextBoxColumn.HeaderText = "Invoice ID"
        Me.InvoiceIDDataGridViewTextBoxColumn.Name = "InvoiceIDDataGridViewTextBoxColumn"
        Me.InvoiceIDDataGridViewTextBoxColumn.ReadOnly = True
        '
        'SaleDateDataGridViewTextBoxColumn
        '
        Me.SaleDateDataGridViewTextBoxColumn.DataPropertyName = "SaleDate"
        Me.SaleDateDataGridViewTextBoxColumn.HeaderText = "Sale Date"
        Me.SaleDateDataGridViewTextBoxColumn.Name = "SaleDateDataGridViewTextBoxColumn"
        Me.SaleDateDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ReportViewerWarranty
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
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
        Me.Name = "ReportViewerWarranty"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ixrodor Point of Sale - Product Warranty Report"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.grpBoxBrwsBrand.ResumeLayout(False)
        Me.grpBoxBrwsBrand.PerformLayout()
        CType(Me.dgvInventory, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProdWrntyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dbRalviNexDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents btnReset As System.Windows.Forms.Button
    Friend WithEvents ProdWrntyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dbRalviNexDataSet As RalviNex.dbRalviNexDataSet
    Friend WithEvents ProdWrntyTableAdapter As RalviNex.dbRalviNexDataSetTableAdapters.ProdWrntyTableAdapter
    Friend WithEvents grpBoxBrwsBrand As System.Windows.Forms.GroupBox
    Friend WithEvents comboBoxWrntyStat As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents lblHead As System.Windows.Forms.Label
    Friend WithEvents lblAmount As System.Windows.Forms.Label
    Friend WithEvents btnToWord As System.Windows.Forms.Button
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents btnToPdf As System.Windows.Forms.Button
    Friend WithEvents btnToExcel As System.Windows.Forms.Button
    Friend WithEvents dgvInventory As System.Windows.Forms.DataGridView
    Friend WithEvents ProductIDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents WarrantyStatus As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ProductNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ProductCompanyDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ProductModelDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OtherDetailsDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SerialNoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SentDateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ReceivedDateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DeliveredDateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents WarrantyTypeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents InvoiceIDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SaleDateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
