<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ReportViewerProfitLoss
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ReportViewerProfitLoss))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.grpBoxBrwsRpt = New System.Windows.Forms.GroupBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.comboBoxMonth = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.comboBoxYear = New System.Windows.Forms.ComboBox()
        Me.GetYearsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dbRalviNexDataSet = New RalviNex.dbRalviNexDataSet()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.btnReset = New System.Windows.Forms.Button()
        Me.GetYearsTableAdapter = New RalviNex.dbRalviNexDataSetTableAdapters.GetYearsTableAdapter()
        Me.lblHead = New System.Windows.Forms.Label()
        Me.lblAmount = New System.Windows.Forms.Label()
        Me.btnToWord = New System.Windows.Forms.Button()
        Me.btnPrint = New System.Windows.Forms.Button()
        Me.btnToPdf = New System.Windows.Forms.Button()
        Me.btnToExcel = New System.Windows.Forms.Button()
        Me.dgvProfitLoss = New System.Windows.Forms.DataGridView()
        Me.ProfitLossBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ProfitLossTableAdapter = New RalviNex.dbRalviNexDataSetTableAdapters.ProfitLossTableAdapter()
        Me.ProfitMonthDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProfitDay = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SalesProfitDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ExpensesDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FinalProfitDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Panel2.SuspendLayout()
        Me.grpBoxBrwsRpt.SuspendLayout()
        CType(Me.GetYearsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dbRalviNexDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvProfitLoss, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProfitLossBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.Panel2.Controls.Add(Me.grpBoxBrwsRpt)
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
        Me.Label56.Location = New System.Drawing.Point(12, 59)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(51, 17)
        Me.Label56.TabIndex = 156
        Me.Label56.Text = "Refresh"
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.Location = New System.Drawing.Point(90, 59)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(37, 17)
        Me.Label62.TabIndex = 155
        Me.Label62.Text = "Close"
        '
        'grpBoxBrwsRpt
        '
        Me.grpBoxBrwsRpt.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpBoxBrwsRpt.Controls.Add(Me.Label2)
        Me.grpBoxBrwsRpt.Controls.Add(Me.comboBoxMonth)
        Me.grpBoxBrwsRpt.Controls.Add(Me.Label1)
        Me.grpBoxBrwsRpt.Controls.Add(Me.comboBoxYear)
        Me.grpBoxBrwsRpt.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpBoxBrwsRpt.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.grpBoxBrwsRpt.Location = New System.Drawing.Point(700, 3)
        Me.grpBoxBrwsRpt.Name = "grpBoxBrwsRpt"
        Me.grpBoxBrwsRpt.Size = New System.Drawing.Size(292, 72)
        Me.grpBoxBrwsRpt.TabIndex = 74
        Me.grpBoxBrwsRpt.TabStop = False
        Me.grpBoxBrwsRpt.Text = "Browse Report"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.AliceBlue
        Me.Label2.Location = New System.Drawing.Point(147, 25)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(42, 14)
        Me.Label2.TabIndex = 158
        Me.Label2.Text = "Month"
        '
        'comboBoxMonth
        '
        Me.comboBoxMonth.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.comboBoxMonth.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.comboBoxMonth.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.comboBoxMonth.FormattingEnabled = True
        Me.comboBoxMonth.Items.AddRange(New Object() {"January", "February", "March", "April", "May", "June", "July", "August", "September", "October", "November", "December"})
        Me.comboBoxMonth.Location = New System.Drawing.Point(150, 42)
        Me.comboBoxMonth.Name = "comboBoxMonth"
        Me.comboBoxMonth.Size = New System.Drawing.Size(135, 24)
        Me.comboBoxMonth.TabIndex = 157
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.AliceBlue
        Me.Label1.Location = New System.Drawing.Point(6, 25)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(30, 14)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "Year"
        '
        'comboBoxYear
        '
        Me.comboBoxYear.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.comboBoxYear.DataSource = Me.GetYearsBindingSource
        Me.comboBoxYear.DisplayMember = "Year"
        Me.comboBoxYear.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comboBoxYear.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.comboBoxYear.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.comboBoxYear.FormattingEnabled = True
        Me.comboBoxYear.Location = New System.Drawing.Point(9, 42)
        Me.comboBoxYear.Name = "comboBoxYear"
        Me.comboBoxYear.Size = New System.Drawing.Size(135, 24)
        Me.comboBoxYear.TabIndex = 1
        Me.comboBoxYear.ValueMember = "Year"
        '
        'GetYearsBindingSource
        '
        Me.GetYearsBindingSource.DataMember = "GetYears"
        Me.GetYearsBindingSource.DataSource = Me.dbRalviNexDataSet
        '
        'dbRalviNexDataSet
        '
        Me.dbRalviNexDataSet.DataSetName = "dbRalviNexDataSet"
        Me.dbRalviNexDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        Me.btnClose.Location = New System.Drawing.Point(78, 3)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(55, 55)
        Me.btnClose.TabIndex = 3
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
        Me.btnReset.Location = New System.Drawing.Point(8, 3)
        Me.btnReset.Name = "btnReset"
        Me.btnReset.Size = New System.Drawing.Size(55, 55)
        Me.btnReset.TabIndex = 2
        Me.btnReset.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnReset.UseVisualStyleBackColor = True
        '
        'GetYearsTableAdapter
        '
        Me.GetYearsTableAdapter.ClearBeforeFill = True
        '
        'lblHead
        '
        Me.lblHead.AutoSize = True
        Me.lblHead.Font = New System.Drawing.Font("Segoe UI Semibold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHead.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.lblHead.Location = New System.Drawing.Point(12, 94)
        Me.lblHead.Name = "lblHead"
        Me.lblHead.Size = New System.Drawing.Size(114, 21)
        Me.lblHead.TabIndex = 160
        Me.lblHead.Text = "Overall Profit: "
        '
        'lblAmount
        '
        Me.lblAmount.AutoSize = True
        Me.lblAmount.Font = New System.Drawing.Font("Segoe UI", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAmount.ForeColor = System.Drawing.Color.MediumSeaGreen
        Me.lblAmount.Location = New System.Drawing.Point(122, 88)
        Me.lblAmount.Name = "lblAmount"
        Me.lblAmount.Size = New System.Drawing.Size(90, 30)
        Me.lblAmount.TabIndex = 159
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
        Me.btnToWord.TabIndex = 157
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
        Me.btnPrint.TabIndex = 155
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
        Me.btnToPdf.TabIndex = 158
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
        Me.btnToExcel.TabIndex = 156
        Me.btnToExcel.Text = "To Excel"
        Me.btnToExcel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnToExcel.UseVisualStyleBackColor = False
        '
        'dgvProfitLoss
        '
        Me.dgvProfitLoss.AllowUserToAddRows = False
        Me.dgvProfitLoss.AllowUserToDeleteRows = False
        Me.dgvProfitLoss.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.Black
        Me.dgvProfitLoss.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.dgvProfitLoss.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvProfitLoss.AutoGenerateColumns = False
        Me.dgvProfitLoss.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgvProfitLoss.BackgroundColor = System.Drawing.SystemColors.ButtonHighlight
        Me.dgvProfitLoss.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgvProfitLoss.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.LightBlue
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.SteelBlue
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.Color.Lavender
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvProfitLoss.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.dgvProfitLoss.ColumnHeadersHeight = 30
        Me.dgvProfitLoss.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dgvProfitLoss.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ProfitMonthDataGridViewTextBoxColumn, Me.ProfitDay, Me.SalesProfitDataGridViewTextBoxColumn, Me.ExpensesDataGridViewTextBoxColumn, Me.FinalProfitDataGridViewTextBoxColumn})
        Me.dgvProfitLoss.DataSource = Me.ProfitLossBindingSource
        Me.dgvProfitLoss.GridColor = System.Drawing.Color.LightSteelBlue
        Me.dgvProfitLoss.Location = New System.Drawing.Point(13, 121)
        Me.dgvProfitLoss.MultiSelect = False
        Me.dgvProfitLoss.Name = "dgvProfitLoss"
        Me.dgvProfitLoss.ReadOnly = True
        Me.dgvProfitLoss.RowHeadersVisible = False
        DataGridViewCellStyle10.BackColor = System.Drawing.Color.AliceBlue
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.Color.AliceBlue
        DataGridViewCellStyle10.SelectionForeColor = System.Drawing.Color.Black
        Me.dgvProfitLoss.RowsDefaultCellStyle = DataGridViewCellStyle10
        Me.dgvProfitLoss.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dgvProfitLoss.RowTemplate.Height = 30
        Me.dgvProfitLoss.Size = New System.Drawing.Size(968, 538)
        Me.dgvProfitLoss.TabIndex = 161
        Me.dgvProfitLoss.TabStop = False
        '
        'ProfitLossBindingSource
        '
        Me.ProfitLossBindingSource.DataMember = "ProfitLoss"
        Me.ProfitLossBindingSource.DataSource = Me.dbRalviNexDataSet
        '
        'ProfitLossTableAdapter
        '
        Me.ProfitLossTableAdapter.ClearBeforeFill = True
        '
        'ProfitMonthDataGridViewTextBoxColumn
        '
        Me.ProfitMonthDataGridViewTextBoxColumn.DataPropertyName = "ProfitMonth"
        DataGridViewCellStyle5.Padding = New System.Windows.Forms.Padding(10, 5, 5, 5)
        Me.ProfitMonthDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle5
        Me.ProfitMonthDataGridViewTextBoxColumn.HeaderText = "Month"
        Me.ProfitMonthDataGridViewTextBoxColumn.Name = "ProfitMonthDataGridViewTextBoxColumn"
        Me.ProfitMonthDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ProfitDay
        '
        Me.ProfitDay.DataPropertyName = "ProfitDay"
        DataGridViewCellStyle6.Padding = New System.Windows.Forms.Padding(5)
        Me.ProfitDay.DefaultCellStyle = DataGridViewCellStyle6
        Me.ProfitDay.HeaderText = "Day"
        Me.ProfitDay.Name = "ProfitDay"
        Me.ProfitDay.ReadOnly = True
        '
        'SalesProfitDataGridViewTextBoxColumn
        '
        Me.SalesProfitDataGridViewTextBoxColumn.DataPropertyName = "SalesProfit"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle7.Format = "N2"
        DataGridViewCellStyle7.NullValue = Nothing
        DataGridViewCellStyle7.Padding = New System.Windows.Forms.Padding(5, 5, 20, 5)
        Me.SalesProfitDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle7
        Me.SalesProfitDataGridViewTextBoxColumn.HeaderText = "Sales Profit"
        Me.SalesProfitDataGridViewTextBoxColumn.Name = "SalesProfitDataGridViewTextBoxColumn"
        Me.SalesProfitDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ExpensesDataGridViewTextBoxColumn
        '
        Me.ExpensesDataGridViewTextBoxColumn.DataPropertyName = "Expenses"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle8.Format = "N2"
        DataGridViewCellStyle8.NullValue = Nothing
        DataGridViewCellStyle8.Padding = New System.Windows.Forms.Padding(5, 5, 20, 5)
        Me.ExpensesDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle8
        Me.ExpensesDataGridViewTextBoxColumn.HeaderText = "Expenses"
        Me.ExpensesDataGridViewTextBoxColumn.Name = "ExpensesDataGridViewTextBoxColumn"
        Me.ExpensesDataGridViewTextBoxColumn.ReadOnly = True
        '
        'FinalProfitDataGridViewTextBoxColumn
        '
        Me.FinalProfitDataGridViewTextBoxColumn.DataPropertyName = "FinalProfit"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle9.Format = "N2"
        DataGridViewCellStyle9.NullValue = Nothing
        DataGridViewCellStyle9.Padding = New System.Windows.Forms.Padding(5, 5, 20, 5)
        Me.FinalProfitDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle9
        Me.FinalProfitDataGridViewTextBoxColumn.HeaderText = "Net Profit"
        Me.FinalProfitDataGridViewTextBoxColumn.Name = "FinalProfitDataGridViewTextBoxColumn"
        Me.FinalProfitDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ReportViewerProfitLoss
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.ClientSize = New System.Drawing.Size(994, 671)
        Me.Controls.Add(Me.dgvProfitLoss)
        Me.Controls.Add(Me.lblHead)
        Me.Controls.Add(Me.lblAmount)
        Me.Controls.Add(Me.btnToWord)
        Me.Controls.Add(Me.btnPrint)
        Me.Controls.Add(Me.btnToPdf)
        Me.Controls.Add(Me.btnToExcel)
        Me.Controls.Add(Me.Panel2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "ReportViewerProfitLoss"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ixrodor Point of Sale - Profit/Loss Report"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.grpBoxBrwsRpt.ResumeLayout(False)
        Me.grpBoxBrwsRpt.PerformLayout()
        CType(Me.GetYearsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dbRalviNexDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvProfitLoss, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProfitLossBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents btnReset As System.Windows.Forms.Button
    Friend WithEvents dbRalviNexDataSet As RalviNex.dbRalviNexDataSet
    Friend WithEvents grpBoxBrwsRpt As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents comboBoxYear As System.Windows.Forms.ComboBox
    Friend WithEvents GetYearsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GetYearsTableAdapter As RalviNex.dbRalviNexDataSetTableAdapters.GetYearsTableAdapter
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents comboBoxMonth As System.Windows.Forms.ComboBox
    Friend WithEvents lblHead As System.Windows.Forms.Label
    Friend WithEvents lblAmount As System.Windows.Forms.Label
    Friend WithEvents btnToWord As System.Windows.Forms.Button
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents btnToPdf As System.Windows.Forms.Button
    Friend WithEvents btnToExcel As System.Windows.Forms.Button
    Friend WithEvents dgvProfitLoss As System.Windows.Forms.DataGridView
    Friend WithEvents ProfitLossBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ProfitLossTableAdapter As RalviNex.dbRalviNexDataSetTableAdapters.ProfitLossTableAdapter
    Friend WithEvents ProfitMonthDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ProfitDay As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SalesProfitDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ExpensesDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FinalProfitDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
