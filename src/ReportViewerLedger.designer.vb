<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ReportViewerLedger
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ReportViewerLedger))
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Label56 = New System.Windows.Forms.Label
        Me.Label62 = New System.Windows.Forms.Label
        Me.rbtnSaleLedger = New System.Windows.Forms.RadioButton
        Me.rbtnPurchaseLedger = New System.Windows.Forms.RadioButton
        Me.grpBoxSrchInv = New System.Windows.Forms.GroupBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.CustomersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DbRalviNexDataSet = New RalviNex.dbRalviNexDataSet
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.fldStartDate = New System.Windows.Forms.DateTimePicker
        Me.btnShowLedger = New System.Windows.Forms.Button
        Me.fldEndDate = New System.Windows.Forms.DateTimePicker
        Me.btnClose = New System.Windows.Forms.Button
        Me.btnReset = New System.Windows.Forms.Button
        Me.CustomersTableAdapter = New RalviNex.dbRalviNexDataSetTableAdapters.CustomersTableAdapter
        Me.TempSaleLedgerTableAdapter = New RalviNex.dbRalviNexDataSetTableAdapters.TempSaleLedgerTableAdapter
        Me.lblHead = New System.Windows.Forms.Label
        Me.lblAmount = New System.Windows.Forms.Label
        Me.btnToWord = New System.Windows.Forms.Button
        Me.btnPrint = New System.Windows.Forms.Button
        Me.btnToPdf = New System.Windows.Forms.Button
        Me.btnToExcel = New System.Windows.Forms.Button
        Me.dgvLedger = New System.Windows.Forms.DataGridView
        Me.CustomerIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CustomerNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.LedDateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NarrationDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DebitDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CreditDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Balance = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TempSaleLedgerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TempLedgerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TempLedgerTableAdapter = New RalviNex.dbRalviNexDataSetTableAdapters.TempLedgerTableAdapter
        Me.VendorInfoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.VendorInfoTableAdapter = New RalviNex.dbRalviNexDataSetTableAdapters.VendorInfoTableAdapter
        Me.Panel2.SuspendLayout()
        Me.grpBoxSrchInv.SuspendLayout()
        CType(Me.CustomersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DbRalviNexDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvLedger, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TempSaleLedgerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TempLedgerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VendorInfoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.Panel2.Controls.Add(Me.rbtnSaleLedger)
        Me.Panel2.Controls.Add(Me.rbtnPurchaseLedger)
        Me.Panel2.Controls.Add(Me.grpBoxSrchInv)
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
        Me.Label56.Location = New System.Drawing.Point(13, 59)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(51, 17)
        Me.Label56.TabIndex = 156
        Me.Label56.Text = "Refresh"
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.Location = New System.Drawing.Point(91, 59)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(37, 17)
        Me.Label62.TabIndex = 155
        Me.Label62.Text = "Close"
        '
        'rbtnSaleLedger
        '
        Me.rbtnSaleLedger.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbtnSaleLedger.AutoSize = True
        Me.rbtnSaleLedger.BackColor = System.Drawing.Color.LightSteelBlue
        Me.rbtnSaleLedger.Checked = True
        Me.rbtnSaleLedger.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rbtnSaleLedger.FlatAppearance.BorderSize = 0
        Me.rbtnSaleLedger.FlatAppearance.CheckedBackColor = System.Drawing.Color.AliceBlue
        Me.rbtnSaleLedger.FlatAppearance.MouseDownBackColor = System.Drawing.Color.WhiteSmoke
        Me.rbtnSaleLedger.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightBlue
        Me.rbtnSaleLedger.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbtnSaleLedger.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbtnSaleLedger.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.rbtnSaleLedger.Location = New System.Drawing.Point(208, 40)
        Me.rbtnSaleLedger.Name = "rbtnSaleLedger"
        Me.rbtnSaleLedger.Size = New System.Drawing.Size(89, 28)
        Me.rbtnSaleLedger.TabIndex = 1
        Me.rbtnSaleLedger.TabStop = True
        Me.rbtnSaleLedger.Text = "Sale Ledger"
        Me.rbtnSaleLedger.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbtnSaleLedger.UseVisualStyleBackColor = False
        '
        'rbtnPurchaseLedger
        '
        Me.rbtnPurchaseLedger.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbtnPurchaseLedger.AutoSize = True
        Me.rbtnPurchaseLedger.BackColor = System.Drawing.Color.LightSteelBlue
        Me.rbtnPurchaseLedger.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rbtnPurchaseLedger.FlatAppearance.BorderSize = 0
        Me.rbtnPurchaseLedger.FlatAppearance.CheckedBackColor = System.Drawing.Color.AliceBlue
        Me.rbtnPurchaseLedger.FlatAppearance.MouseDownBackColor = System.Drawing.Color.WhiteSmoke
        Me.rbtnPurchaseLedger.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightBlue
        Me.rbtnPurchaseLedger.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbtnPurchaseLedger.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbtnPurchaseLedger.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.rbtnPurchaseLedger.Location = New System.Drawing.Point(299, 40)
        Me.rbtnPurchaseLedger.Name = "rbtnPurchaseLedger"
        Me.rbtnPurchaseLedger.Size = New System.Drawing.Size(119, 28)
        Me.rbtnPurchaseLedger.TabIndex = 2
        Me.rbtnPurchaseLedger.TabStop = True
        Me.rbtnPurchaseLedger.Text = "Purchase Ledger"
        Me.rbtnPurchaseLedger.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbtnPurchaseLedger.UseVisualStyleBackColor = False
        '
        'grpBoxSrchInv
        '
        Me.grpBoxSrchInv.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpBoxSrchInv.Controls.Add(Me.Label1)
        Me.grpBoxSrchInv.Controls.Add(Me.ComboBox1)
        Me.grpBoxSrchInv.Controls.Add(Me.Label7)
        Me.grpBoxSrchInv.Controls.Add(Me.Label5)
        Me.grpBoxSrchInv.Controls.Add(Me.fldStartDate)
        Me.grpBoxSrchInv.Controls.Add(Me.btnShowLedger)
        Me.grpBoxSrchInv.Controls.Add(Me.fldEndDate)
        Me.grpBoxSrchInv.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpBoxSrchInv.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.grpBoxSrchInv.Location = New System.Drawing.Point(492, 2)
        Me.grpBoxSrchInv.Name = "grpBoxSrchInv"
        Me.grpBoxSrchInv.Size = New System.Drawing.Size(496, 72)
        Me.grpBoxSrchInv.TabIndex = 75
        Me.grpBoxSrchInv.TabStop = False
        Me.grpBoxSrchInv.Text = "Select Customer and Date"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.AliceBlue
        Me.Label1.Location = New System.Drawing.Point(5, 23)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(58, 14)
        Me.Label1.TabIndex = 17
        Me.Label1.Text = "Customer"
        '
        'ComboBox1
        '
        Me.ComboBox1.DataSource = Me.CustomersBindingSource
        Me.ComboBox1.DisplayMember = "Name"
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(6, 39)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(169, 26)
        Me.ComboBox1.TabIndex = 3
        Me.ComboBox1.ValueMember = "CustomerID"
        '
        'CustomersBindingSource
        '
        Me.CustomersBindingSource.DataMember = "Customers"
        Me.CustomersBindingSource.DataSource = Me.DbRalviNexDataSet
        '
        'DbRalviNexDataSet
        '
        Me.DbRalviNexDataSet.DataSetName = "dbRalviNexDataSet"
        Me.DbRalviNexDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.AliceBlue
        Me.Label7.Location = New System.Drawing.Point(180, 23)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(34, 14)
        Me.Label7.TabIndex = 15
        Me.Label7.Text = "From"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.AliceBlue
        Me.Label5.Location = New System.Drawing.Point(290, 23)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(19, 14)
        Me.Label5.TabIndex = 14
        Me.Label5.Text = "To"
        '
        'fldStartDate
        '
        Me.fldStartDate.CustomFormat = "dd/MM/yyyy"
        Me.fldStartDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.fldStartDate.Location = New System.Drawing.Point(181, 40)
        Me.fldStartDate.Name = "fldStartDate"
        Me.fldStartDate.Size = New System.Drawing.Size(106, 25)
        Me.fldStartDate.TabIndex = 4
        '
        'btnShowLedger
        '
        Me.btnShowLedger.BackColor = System.Drawing.Color.LightGray
        Me.btnShowLedger.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnShowLedger.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnShowLedger.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.btnShowLedger.FlatAppearance.BorderSize = 0
        Me.btnShowLedger.FlatAppearance.MouseDownBackColor = System.Drawing.Color.WhiteSmoke
        Me.btnShowLedger.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.btnShowLedger.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnShowLedger.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnShowLedger.ForeColor = System.Drawing.SystemColors.WindowFrame
        Me.btnShowLedger.Location = New System.Drawing.Point(410, 39)
        Me.btnShowLedger.Name = "btnShowLedger"
        Me.btnShowLedger.Size = New System.Drawing.Size(80, 27)
        Me.btnShowLedger.TabIndex = 6
        Me.btnShowLedger.Text = "Show"
        Me.btnShowLedger.UseVisualStyleBackColor = False
        '
        'fldEndDate
        '
        Me.fldEndDate.CustomFormat = "dd/MM/yyyy"
        Me.fldEndDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.fldEndDate.Location = New System.Drawing.Point(293, 40)
        Me.fldEndDate.Name = "fldEndDate"
        Me.fldEndDate.Size = New System.Drawing.Size(110, 25)
        Me.fldEndDate.TabIndex = 5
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
        Me.btnClose.Location = New System.Drawing.Point(78, 4)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(55, 55)
        Me.btnClose.TabIndex = 8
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
        Me.btnReset.Location = New System.Drawing.Point(8, 4)
        Me.btnReset.Name = "btnReset"
        Me.btnReset.Size = New System.Drawing.Size(55, 55)
        Me.btnReset.TabIndex = 7
        Me.btnReset.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnReset.UseVisualStyleBackColor = True
        '
        'CustomersTableAdapter
        '
        Me.CustomersTableAdapter.ClearBeforeFill = True
        '
        'TempSaleLedgerTableAdapter
        '
        Me.TempSaleLedgerTableAdapter.ClearBeforeFill = True
        '
        'lblHead
        '
        Me.lblHead.AutoSize = True
        Me.lblHead.Font = New System.Drawing.Font("Segoe UI Semibold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHead.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.lblHead.Location = New System.Drawing.Point(12, 94)
        Me.lblHead.Name = "lblHead"
        Me.lblHead.Size = New System.Drawing.Size(106, 21)
        Me.lblHead.TabIndex = 142
        Me.lblHead.Text = "Sale Ledger -"
        '
        'lblAmount
        '
        Me.lblAmount.AutoSize = True
        Me.lblAmount.Font = New System.Drawing.Font("Segoe UI Semibold", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAmount.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.lblAmount.Location = New System.Drawing.Point(113, 92)
        Me.lblAmount.Name = "lblAmount"
        Me.lblAmount.Size = New System.Drawing.Size(78, 25)
        Me.lblAmount.TabIndex = 141
        Me.lblAmount.Text = "General"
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
        Me.btnToWord.TabIndex = 139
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
        Me.btnPrint.TabIndex = 137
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
        Me.btnToPdf.TabIndex = 140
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
        Me.btnToExcel.TabIndex = 138
        Me.btnToExcel.Text = "To Excel"
        Me.btnToExcel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnToExcel.UseVisualStyleBackColor = False
        '
        'dgvLedger
        '
        Me.dgvLedger.AllowUserToAddRows = False
        Me.dgvLedger.AllowUserToDeleteRows = False
        DataGridViewCellStyle16.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle16.SelectionBackColor = System.Drawing.Color.LightBlue
        DataGridViewCellStyle16.SelectionForeColor = System.Drawing.Color.Black
        Me.dgvLedger.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle16
        Me.dgvLedger.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvLedger.AutoGenerateColumns = False
        Me.dgvLedger.BackgroundColor = System.Drawing.SystemColors.ButtonHighlight
        Me.dgvLedger.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgvLedger.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.LightBlue
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.SteelBlue
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.Lavender
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvLedger.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.dgvLedger.ColumnHeadersHeight = 30
        Me.dgvLedger.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dgvLedger.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CustomerIDDataGridViewTextBoxColumn, Me.CustomerNameDataGridViewTextBoxColumn, Me.LedDateDataGridViewTextBoxColumn, Me.NarrationDataGridViewTextBoxColumn, Me.DebitDataGridViewTextBoxColumn, Me.CreditDataGridViewTextBoxColumn, Me.Balance})
        Me.dgvLedger.DataSource = Me.TempSaleLedgerBindingSource
        Me.dgvLedger.GridColor = System.Drawing.Color.LightSteelBlue
        Me.dgvLedger.Location = New System.Drawing.Point(13, 121)
        Me.dgvLedger.MultiSelect = False
        Me.dgvLedger.Name = "dgvLedger"
        Me.dgvLedger.ReadOnly = True
        Me.dgvLedger.RowHeadersVisible = False
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.AliceBlue
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.LightBlue
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.Black
        Me.dgvLedger.RowsDefaultCellStyle = DataGridViewCellStyle2
        Me.dgvLedger.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dgvLedger.RowTemplate.Height = 30
        Me.dgvLedger.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvLedger.Size = New System.Drawing.Size(968, 538)
        Me.dgvLedger.TabIndex = 143
        Me.dgvLedger.TabStop = False
        '
        'CustomerIDDataGridViewTextBoxColumn
        '
        Me.CustomerIDDataGridViewTextBoxColumn.DataPropertyName = "CustomerID"
        DataGridViewCellStyle3.Padding = New System.Windows.Forms.Padding(5)
        Me.CustomerIDDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle3
        Me.CustomerIDDataGridViewTextBoxColumn.HeaderText = "Party ID"
        Me.CustomerIDDataGridViewTextBoxColumn.Name = "CustomerIDDataGridViewTextBoxColumn"
        Me.CustomerIDDataGridViewTextBoxColumn.ReadOnly = True
        Me.CustomerIDDataGridViewTextBoxColumn.Width = 80
        '
        'CustomerNameDataGridViewTextBoxColumn
        '
        Me.CustomerNameDataGridViewTextBoxColumn.DataPropertyName = "CustomerName"
        DataGridViewCellStyle4.Padding = New System.Windows.Forms.Padding(5)
        Me.CustomerNameDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle4
        Me.CustomerNameDataGridViewTextBoxColumn.HeaderText = "Party Name"
        Me.CustomerNameDataGridViewTextBoxColumn.Name = "CustomerNameDataGridViewTextBoxColumn"
        Me.CustomerNameDataGridViewTextBoxColumn.ReadOnly = True
        Me.CustomerNameDataGridViewTextBoxColumn.Width = 150
        '
        'LedDateDataGridViewTextBoxColumn
        '
        Me.LedDateDataGridViewTextBoxColumn.DataPropertyName = "LedDate"
        DataGridViewCellStyle5.Padding = New System.Windows.Forms.Padding(5)
        Me.LedDateDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle5
        Me.LedDateDataGridViewTextBoxColumn.HeaderText = "Date"
        Me.LedDateDataGridViewTextBoxColumn.Name = "LedDateDataGridViewTextBoxColumn"
        Me.LedDateDataGridViewTextBoxColumn.ReadOnly = True
        '
        'NarrationDataGridViewTextBoxColumn
        '
        Me.NarrationDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.NarrationDataGridViewTextBoxColumn.DataPropertyName = "Narration"
        DataGridViewCellStyle6.Padding = New System.Windows.Forms.Padding(5)
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.NarrationDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle6
        Me.NarrationDataGridViewTextBoxColumn.HeaderText = "Narration"
        Me.NarrationDataGridViewTextBoxColumn.Name = "NarrationDataGridViewTextBoxColumn"
        Me.NarrationDataGridViewTextBoxColumn.ReadOnly = True
        '
        'DebitDataGridViewTextBoxColumn
        '
        Me.DebitDataGridViewTextBoxColumn.DataPropertyName = "Debit"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle7.Format = "N2"
        DataGridViewCellStyle7.NullValue = Nothing
        DataGridViewCellStyle7.Padding = New System.Windows.Forms.Padding(5, 5, 20, 5)
        Me.DebitDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle7
        Me.DebitDataGridViewTextBoxColumn.HeaderText = "Debit"
        Me.DebitDataGridViewTextBoxColumn.Name = "DebitDataGridViewTextBoxColumn"
        Me.DebitDataGridViewTextBoxColumn.ReadOnly = True
        Me.DebitDataGridViewTextBoxColumn.Width = 120
        '
        'CreditDataGridViewTextBoxColumn
        '
        Me.CreditDataGridViewTextBoxColumn.DataPropertyName = "Credit"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle8.Format = "N2"
        DataGridViewCellStyle8.NullValue = Nothing
        DataGridViewCellStyle8.Padding = New System.Windows.Forms.Padding(5, 5, 20, 5)
        Me.CreditDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle8
        Me.CreditDataGridViewTextBoxColumn.HeaderText = "Credit"
        Me.CreditDataGridViewTextBoxColumn.Name = "CreditDataGridViewTextBoxColumn"
        Me.CreditDataGridViewTextBoxColumn.ReadOnly = True
        Me.CreditDataGridViewTextBoxColumn.Width = 120
        '
        'Balance
        '
        Me.Balance.DataPropertyName = "Balance"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle9.Format = "N2"
        DataGridViewCellStyle9.NullValue = Nothing
        DataGridViewCellStyle9.Padding = New System.Windows.Forms.Padding(5, 5, 20, 5)
        Me.Balance.DefaultCellStyle = DataGridViewCellStyle9
        Me.Balance.HeaderText = "Balance"
        Me.Balance.Name = "Balance"
        Me.Balance.ReadOnly = True
        Me.Balance.Width = 120
        '
        'TempSaleLedgerBindingSource
        '
        Me.TempSaleLedgerBindingSource.DataMember = "TempSaleLedger"
        Me.TempSaleLedgerBindingSource.DataSource = Me.DbRalviNexDataSet
        '
        'TempLedgerBindingSource
        '
        Me.TempLedgerBindingSource.DataMember = "TempLedger"
        Me.TempLedgerBindingSource.DataSource = Me.DbRalviNexDataSet
        '
        'TempLedgerTableAdapter
        '
        Me.TempLedgerTableAdapter.ClearBeforeFill = True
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
        'ReportViewerLedger
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.ClientSize = New System.Drawing.Size(994, 671)
        Me.Controls.Add(Me.dgvLedger)
        Me.Controls.Add(Me.lblHead)
        Me.Controls.Add(Me.lblAmount)
        Me.Controls.Add(Me.btnToWord)
        Me.Controls.Add(Me.btnPrint)
        Me.Controls.Add(Me.btnToPdf)
        Me.Controls.Add(Me.btnToExcel)
        Me.Controls.Add(Me.Panel2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "ReportViewerLedger"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ixrodor Point of Sale - Ledger Report"
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.grpBoxSrchInv.ResumeLayout(False)
        Me.grpBoxSrchInv.PerformLayout()
        CType(Me.CustomersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DbRalviNexDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvLedger, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TempSaleLedgerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TempLedgerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VendorInfoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents btnReset As System.Windows.Forms.Button
    Friend WithEvents grpBoxSrchInv As System.Windows.Forms.GroupBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents fldStartDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents btnShowLedger As System.Windows.Forms.Button
    Friend WithEvents fldEndDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents rbtnSaleLedger As System.Windows.Forms.RadioButton
    Friend WithEvents rbtnPurchaseLedger As System.Windows.Forms.RadioButton
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents DbRalviNexDataSet As RalviNex.dbRalviNexDataSet
    Friend WithEvents CustomersBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CustomersTableAdapter As RalviNex.dbRalviNexDataSetTableAdapters.CustomersTableAdapter
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TempSaleLedgerTableAdapter As RalviNex.dbRalviNexDataSetTableAdapters.TempSaleLedgerTableAdapter
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents lblHead As System.Windows.Forms.Label
    Friend WithEvents lblAmount As System.Windows.Forms.Label
    Friend WithEvents btnToWord As System.Windows.Forms.Button
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents btnToPdf As System.Windows.Forms.Button
    Friend WithEvents btnToExcel As System.Windows.Forms.Button
    Friend WithEvents dgvLedger As System.Windows.Forms.DataGridView
    Friend WithEvents TempSaleLedgerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TempLedgerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TempLedgerTableAdapter As RalviNex.dbRalviNexDataSetTableAdapters.TempLedgerTableAdapter
    Friend WithEvents CustomerIDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CustomerNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LedDateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NarrationDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DebitDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CreditDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Balance As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VendorInfoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents VendorInfoTableAdapter As RalviNex.dbRalviNexDataSetTableAdapters.VendorInfoTableAdapter
End Class
