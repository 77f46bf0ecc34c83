<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ReportViewerCredit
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
        Dim ChartArea4 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle29 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim Legend4 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series17 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series18 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series19 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series20 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ReportViewerCredit))
        Me.SalesAndCreditBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dbRalviNexDataSet = New RalviNex.dbRalviNexDataSet()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.grpBoxBrwsRpt = New System.Windows.Forms.GroupBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.comboBoxDay = New System.Windows.Forms.ComboBox()
        Me.comboBoxMonth = New System.Windows.Forms.ComboBox()
        Me.rbtnSales = New System.Windows.Forms.RadioButton()
        Me.comboBoxYear = New System.Windows.Forms.ComboBox()
        Me.GetYearsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label2 = New System.Windows.Forms.Label()
        Me.rbtnInvoice = New System.Windows.Forms.RadioButton()
        Me.grpBoxSrchInv = New System.Windows.Forms.GroupBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtSearch = New System.Windows.Forms.TextBox()
        Me.btnSearch = New System.Windows.Forms.Button()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.btnReset = New System.Windows.Forms.Button()
        Me.Report1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.GetYearsTableAdapter = New RalviNex.dbRalviNexDataSetTableAdapters.GetYearsTableAdapter()
        Me.InvoiceBridgeTableAdapter = New RalviNex.dbRalviNexDataSetTableAdapters.InvoiceBridgeTableAdapter()
        Me.BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.SalesAndCreditTableAdapter = New RalviNex.dbRalviNexDataSetTableAdapters.SalesAndCreditTableAdapter()
        Me.InvoiceBridgeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.lblHead = New System.Windows.Forms.Label()
        Me.lblAmount = New System.Windows.Forms.Label()
        Me.btnToWord = New System.Windows.Forms.Button()
        Me.btnPrint = New System.Windows.Forms.Button()
        Me.btnToPdf = New System.Windows.Forms.Button()
        Me.btnToExcel = New System.Windows.Forms.Button()
        Me.dgvSales = New System.Windows.Forms.DataGridView()
        Me.MonthsDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TotalDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AmountReceivedDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DiscountGivenDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BalDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CreditMonthlyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CreditMonthlyTableAdapter = New RalviNex.dbRalviNexDataSetTableAdapters.CreditMonthlyTableAdapter()
        Me.CreditHourlyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CreditHourlyTableAdapter = New RalviNex.dbRalviNexDataSetTableAdapters.CreditHourlyTableAdapter()
        Me.SaleInvoiceBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SaleInvoiceTableAdapter = New RalviNex.dbRalviNexDataSetTableAdapters.SaleInvoiceTableAdapter()
        Me.SaleCreditInvoiceDailyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SaleCreditInvoiceDailyTableAdapter = New RalviNex.dbRalviNexDataSetTableAdapters.SaleCreditInvoiceDailyTableAdapter()
        Me.Chart1 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        CType(Me.SalesAndCreditBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dbRalviNexDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.grpBoxBrwsRpt.SuspendLayout()
        CType(Me.GetYearsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpBoxSrchInv.SuspendLayout()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InvoiceBridgeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvSales, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CreditMonthlyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CreditHourlyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SaleInvoiceBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SaleCreditInvoiceDailyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chart1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SalesAndCreditBindingSource
        '
        Me.SalesAndCreditBindingSource.DataMember = "SalesAndCredit"
        Me.SalesAndCreditBindingSource.DataSource = Me.dbRalviNexDataSet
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
        Me.Panel2.Controls.Add(Me.grpBoxBrwsRpt)
        Me.Panel2.Controls.Add(Me.grpBoxSrchInv)
        Me.Panel2.Controls.Add(Me.btnClose)
        Me.Panel2.Controls.Add(Me.btnReset)
        Me.Panel2.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(995, 78)
        Me.Panel2.TabIndex = 66
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.Location = New System.Drawing.Point(11, 59)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(51, 17)
        Me.Label56.TabIndex = 156
        Me.Label56.Text = "Refresh"
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.Location = New System.Drawing.Point(89, 59)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(37, 17)
        Me.Label62.TabIndex = 155
        Me.Label62.Text = "Close"
        '
        'grpBoxBrwsRpt
        '
        Me.grpBoxBrwsRpt.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpBoxBrwsRpt.Controls.Add(Me.Label3)
        Me.grpBoxBrwsRpt.Controls.Add(Me.Label1)
        Me.grpBoxBrwsRpt.Controls.Add(Me.comboBoxDay)
        Me.grpBoxBrwsRpt.Controls.Add(Me.comboBoxMonth)
        Me.grpBoxBrwsRpt.Controls.Add(Me.rbtnSales)
        Me.grpBoxBrwsRpt.Controls.Add(Me.comboBoxYear)
        Me.grpBoxBrwsRpt.Controls.Add(Me.Label2)
        Me.grpBoxBrwsRpt.Controls.Add(Me.rbtnInvoice)
        Me.grpBoxBrwsRpt.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpBoxBrwsRpt.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.grpBoxBrwsRpt.Location = New System.Drawing.Point(321, 3)
        Me.grpBoxBrwsRpt.Name = "grpBoxBrwsRpt"
        Me.grpBoxBrwsRpt.Size = New System.Drawing.Size(459, 72)
        Me.grpBoxBrwsRpt.TabIndex = 15
        Me.grpBoxBrwsRpt.TabStop = False
        Me.grpBoxBrwsRpt.Text = "Browse Report"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.AliceBlue
        Me.Label3.Location = New System.Drawing.Point(199, 25)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(27, 14)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "Day"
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
        'comboBoxDay
        '
        Me.comboBoxDay.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.comboBoxDay.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.comboBoxDay.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.comboBoxDay.FormattingEnabled = True
        Me.comboBoxDay.Items.AddRange(New Object() {"01", "02", "03", "04", "05", "06", "07", "08", "09", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31"})
        Me.comboBoxDay.Location = New System.Drawing.Point(202, 42)
        Me.comboBoxDay.Name = "comboBoxDay"
        Me.comboBoxDay.Size = New System.Drawing.Size(58, 24)
        Me.comboBoxDay.TabIndex = 3
        '
        'comboBoxMonth
        '
        Me.comboBoxMonth.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.comboBoxMonth.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.comboBoxMonth.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.comboBoxMonth.FormattingEnabled = True
        Me.comboBoxMonth.Items.AddRange(New Object() {"January", "February", "March", "April", "May", "June", "July", "August", "September", "October", "November", "December"})
        Me.comboBoxMonth.Location = New System.Drawing.Point(94, 42)
        Me.comboBoxMonth.Name = "comboBoxMonth"
        Me.comboBoxMonth.Size = New System.Drawing.Size(102, 24)
        Me.comboBoxMonth.TabIndex = 2
        '
        'rbtnSales
        '
        Me.rbtnSales.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbtnSales.AutoSize = True
        Me.rbtnSales.BackColor = System.Drawing.Color.LightSteelBlue
        Me.rbtnSales.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rbtnSales.FlatAppearance.BorderSize = 0
        Me.rbtnSales.FlatAppearance.CheckedBackColor = System.Drawing.Color.AliceBlue
        Me.rbtnSales.FlatAppearance.MouseDownBackColor = System.Drawing.Color.WhiteSmoke
        Me.rbtnSales.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightBlue
        Me.rbtnSales.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbtnSales.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbtnSales.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.rbtnSales.Location = New System.Drawing.Point(266, 39)
        Me.rbtnSales.Name = "rbtnSales"
        Me.rbtnSales.Size = New System.Drawing.Size(85, 28)
        Me.rbtnSales.TabIndex = 4
        Me.rbtnSales.Text = "Sales View"
        Me.rbtnSales.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbtnSales.UseVisualStyleBackColor = False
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
        Me.comboBoxYear.Size = New System.Drawing.Size(79, 24)
        Me.comboBoxYear.TabIndex = 1
        Me.comboBoxYear.ValueMember = "Year"
        '
        'GetYearsBindingSource
        '
        Me.GetYearsBindingSource.DataMember = "GetYears"
        Me.GetYearsBindingSource.DataSource = Me.dbRalviNexDataSet
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.AliceBlue
        Me.Label2.Location = New System.Drawing.Point(91, 25)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(42, 14)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Month"
        '
        'rbtnInvoice
        '
        Me.rbtnInvoice.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbtnInvoice.AutoSize = True
        Me.rbtnInvoice.BackColor = System.Drawing.Color.LightSteelBlue
        Me.rbtnInvoice.Checked = True
        Me.rbtnInvoice.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rbtnInvoice.FlatAppearance.BorderSize = 0
        Me.rbtnInvoice.FlatAppearance.CheckedBackColor = System.Drawing.Color.AliceBlue
        Me.rbtnInvoice.FlatAppearance.MouseDownBackColor = System.Drawing.Color.WhiteSmoke
        Me.rbtnInvoice.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightBlue
        Me.rbtnInvoice.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbtnInvoice.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbtnInvoice.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.rbtnInvoice.Location = New System.Drawing.Point(353, 39)
        Me.rbtnInvoice.Name = "rbtnInvoice"
        Me.rbtnInvoice.Size = New System.Drawing.Size(98, 28)
        Me.rbtnInvoice.TabIndex = 5
        Me.rbtnInvoice.TabStop = True
        Me.rbtnInvoice.Text = "Invoice View"
        Me.rbtnInvoice.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbtnInvoice.UseVisualStyleBackColor = False
        '
        'grpBoxSrchInv
        '
        Me.grpBoxSrchInv.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpBoxSrchInv.Controls.Add(Me.Label4)
        Me.grpBoxSrchInv.Controls.Add(Me.txtSearch)
        Me.grpBoxSrchInv.Controls.Add(Me.btnSearch)
        Me.grpBoxSrchInv.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpBoxSrchInv.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.grpBoxSrchInv.Location = New System.Drawing.Point(786, 3)
        Me.grpBoxSrchInv.Name = "grpBoxSrchInv"
        Me.grpBoxSrchInv.Size = New System.Drawing.Size(204, 72)
        Me.grpBoxSrchInv.TabIndex = 16
        Me.grpBoxSrchInv.TabStop = False
        Me.grpBoxSrchInv.Text = "Search Invoice"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.AliceBlue
        Me.Label4.Location = New System.Drawing.Point(6, 22)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(55, 14)
        Me.Label4.TabIndex = 13
        Me.Label4.Text = "Invoice #"
        '
        'txtSearch
        '
        Me.txtSearch.AcceptsReturn = True
        Me.txtSearch.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.txtSearch.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSearch.Font = New System.Drawing.Font("Tahoma", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSearch.Location = New System.Drawing.Point(9, 41)
        Me.txtSearch.Name = "txtSearch"
        Me.txtSearch.Size = New System.Drawing.Size(98, 25)
        Me.txtSearch.TabIndex = 6
        '
        'btnSearch
        '
        Me.btnSearch.BackColor = System.Drawing.Color.LightGray
        Me.btnSearch.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnSearch.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnSearch.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.btnSearch.FlatAppearance.BorderSize = 0
        Me.btnSearch.FlatAppearance.MouseDownBackColor = System.Drawing.Color.WhiteSmoke
        Me.btnSearch.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.btnSearch.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSearch.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSearch.ForeColor = System.Drawing.SystemColors.WindowFrame
        Me.btnSearch.Location = New System.Drawing.Point(113, 40)
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.Size = New System.Drawing.Size(80, 27)
        Me.btnSearch.TabIndex = 7
        Me.btnSearch.Text = "Search"
        Me.btnSearch.UseVisualStyleBackColor = False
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
        Me.btnClose.Location = New System.Drawing.Point(76, 2)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(55, 55)
        Me.btnClose.TabIndex = 9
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
        Me.btnReset.Location = New System.Drawing.Point(6, 2)
        Me.btnReset.Name = "btnReset"
        Me.btnReset.Size = New System.Drawing.Size(55, 55)
        Me.btnReset.TabIndex = 8
        Me.btnReset.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnReset.UseVisualStyleBackColor = True
        '
        'Report1
        '
        Me.Report1.Location = New System.Drawing.Point(0, 0)
        Me.Report1.Name = "Report1"
        Me.Report1.Size = New System.Drawing.Size(396, 246)
        Me.Report1.TabIndex = 0
        '
        'GetYearsTableAdapter
        '
        Me.GetYearsTableAdapter.ClearBeforeFill = True
        '
        'InvoiceBridgeTableAdapter
        '
        Me.InvoiceBridgeTableAdapter.ClearBeforeFill = True
        '
        'BindingSource1
        '
        Me.BindingSource1.DataMember = "SalesAndCredit"
        Me.BindingSource1.DataSource = Me.dbRalviNexDataSet
        '
        'SalesAndCreditTableAdapter
        '
        Me.SalesAndCreditTableAdapter.ClearBeforeFill = True
        '
        'InvoiceBridgeBindingSource
        '
        Me.InvoiceBridgeBindingSource.DataMember = "InvoiceBridge"
        Me.InvoiceBridgeBindingSource.DataSource = Me.dbRalviNexDataSet
        '
        'lblHead
        '
        Me.lblHead.AutoSize = True
        Me.lblHead.Font = New System.Drawing.Font("Segoe UI Semibold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHead.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.lblHead.Location = New System.Drawing.Point(12, 94)
        Me.lblHead.Name = "lblHead"
        Me.lblHead.Size = New System.Drawing.Size(158, 21)
        Me.lblHead.TabIndex = 154
        Me.lblHead.Text = "Cash Credit Report -"
        '
        'lblAmount
        '
        Me.lblAmount.AutoSize = True
        Me.lblAmount.Font = New System.Drawing.Font("Segoe UI Semibold", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAmount.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.lblAmount.Location = New System.Drawing.Point(165, 91)
        Me.lblAmount.Name = "lblAmount"
        Me.lblAmount.Size = New System.Drawing.Size(78, 25)
        Me.lblAmount.TabIndex = 153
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
        Me.btnToWord.TabIndex = 151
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
        Me.btnPrint.TabIndex = 149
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
        Me.btnToPdf.TabIndex = 152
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
        Me.btnToExcel.TabIndex = 150
        Me.btnToExcel.Text = "To Excel"
        Me.btnToExcel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnToExcel.UseVisualStyleBackColor = False
        '
        'dgvSales
        '
        Me.dgvSales.AllowUserToAddRows = False
        Me.dgvSales.AllowUserToDeleteRows = False
        Me.dgvSales.AllowUserToResizeRows = False
        DataGridViewCellStyle16.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle16.SelectionBackColor = System.Drawing.Color.LightBlue
        DataGridViewCellStyle16.SelectionForeColor = System.Drawing.Color.Black
        Me.dgvSales.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle16
        Me.dgvSales.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvSales.AutoGenerateColumns = False
        Me.dgvSales.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgvSales.BackgroundColor = System.Drawing.SystemColors.ButtonHighlight
        Me.dgvSales.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgvSales.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle17.BackColor = System.Drawing.Color.LightBlue
        DataGridViewCellStyle17.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle17.ForeColor = System.Drawing.Color.SteelBlue
        DataGridViewCellStyle17.SelectionBackColor = System.Drawing.Color.Lavender
        DataGridViewCellStyle17.SelectionForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle17.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvSales.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle17
        Me.dgvSales.ColumnHeadersHeight = 30
        Me.dgvSales.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dgvSales.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.MonthsDataGridViewTextBoxColumn, Me.TotalDataGridViewTextBoxColumn, Me.AmountReceivedDataGridViewTextBoxColumn, Me.DiscountGivenDataGridViewTextBoxColumn, Me.BalDataGridViewTextBoxColumn, Me.Column1})
        Me.dgvSales.DataSource = Me.BindingSource1
        Me.dgvSales.GridColor = System.Drawing.Color.LightSteelBlue
        Me.dgvSales.Location = New System.Drawing.Point(13, 121)
        Me.dgvSales.MultiSelect = False
        Me.dgvSales.Name = "dgvSales"
        Me.dgvSales.ReadOnly = True
        Me.dgvSales.RowHeadersVisible = False
        DataGridViewCellStyle29.BackColor = System.Drawing.Color.AliceBlue
        DataGridViewCellStyle29.SelectionBackColor = System.Drawing.Color.LightBlue
        DataGridViewCellStyle29.SelectionForeColor = System.Drawing.Color.Black
        Me.dgvSales.RowsDefaultCellStyle = DataGridViewCellStyle29
        Me.dgvSales.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dgvSales.RowTemplate.Height = 30
        Me.dgvSales.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvSales.Size = New System.Drawing.Size(968, 347)
        Me.dgvSales.TabIndex = 155
        Me.dgvSales.TabStop = False
        '
        'MonthsDataGridViewTextBoxColumn
        '
        Me.MonthsDataGridViewTextBoxColumn.DataPropertyName = "Months"
        DataGridViewCellStyle18.Padding = New System.Windows.Forms.Padding(5)
        Me.MonthsDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle18
        Me.MonthsDataGridViewTextBoxColumn.HeaderText = "Month"
        Me.MonthsDataGridViewTextBoxColumn.Name = "MonthsDataGridViewTextBoxColumn"
        Me.MonthsDataGridViewTextBoxColumn.ReadOnly = True
        '
        'TotalDataGridViewTextBoxColumn
        '
        Me.TotalDataGridViewTextBoxColumn.DataPropertyName = "Total"
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle19.Format = "N2"
        DataGridViewCellStyle19.NullValue = Nothing
        DataGridViewCellStyle19.Padding = New System.Windows.Forms.Padding(5, 5, 20, 5)
        Me.TotalDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle19
        Me.TotalDataGridViewTextBoxColumn.HeaderText = "Total Amount"
        Me.TotalDataGridViewTextBoxColumn.Name = "TotalDataGridViewTextBoxColumn"
        Me.TotalDataGridViewTextBoxColumn.ReadOnly = True
        '
        'AmountReceivedDataGridViewTextBoxColumn
        '
        Me.AmountReceivedDataGridViewTextBoxColumn.DataPropertyName = "AmountReceived"
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle20.Padding = New System.Windows.Forms.Padding(5, 5, 20, 5)
        Me.AmountReceivedDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle20
        Me.AmountReceivedDataGridViewTextBoxColumn.HeaderText = "Received Amount"
        Me.AmountReceivedDataGridViewTextBoxColumn.Name = "AmountReceivedDataGridViewTextBoxColumn"
        Me.AmountReceivedDataGridViewTextBoxColumn.ReadOnly = True
        '
        'DiscountGivenDataGridViewTextBoxColumn
        '
        Me.DiscountGivenDataGridViewTextBoxColumn.DataPropertyName = "DiscountGiven"
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle21.Padding = New System.Windows.Forms.Padding(5, 5, 20, 5)
        Me.DiscountGivenDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle21
        Me.DiscountGivenDataGridViewTextBoxColumn.HeaderText = "Discount"
        Me.DiscountGivenDataGridViewTextBoxColumn.Name = "DiscountGivenDataGridViewTextBoxColumn"
        Me.DiscountGivenDataGridViewTextBoxColumn.ReadOnly = True
        '
        'BalDataGridViewTextBoxColumn
        '
        Me.BalDataGridViewTextBoxColumn.DataPropertyName = "Bal"
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle22.Format = "N2"
        DataGridViewCellStyle22.NullValue = Nothing
        DataGridViewCellStyle22.Padding = New System.Windows.Forms.Padding(5, 5, 20, 5)
        Me.BalDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle22
        Me.BalDataGridViewTextBoxColumn.HeaderText = "Balance"
        Me.BalDataGridViewTextBoxColumn.Name = "BalDataGridViewTextBoxColumn"
        Me.BalDataGridViewTextBoxColumn.ReadOnly = True
        '
        'Column1
        '
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle23.Format = "N2"
        DataGridViewCellStyle23.NullValue = Nothing
        DataGridViewCellStyle23.Padding = New System.Windows.Forms.Padding(5, 5, 20, 5)
        Me.Column1.DefaultCellStyle = DataGridViewCellStyle23
        Me.Column1.HeaderText = "Column1"
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        '
        'CreditMonthlyBindingSource
        '
        Me.CreditMonthlyBindingSource.DataMember = "CreditMonthly"
        Me.CreditMonthlyBindingSource.DataSource = Me.dbRalviNexDataSet
        '
        'CreditMonthlyTableAdapter
        '
        Me.CreditMonthlyTableAdapter.ClearBeforeFill = True
        '
        'CreditHourlyBindingSource
        '
        Me.CreditHourlyBindingSource.DataMember = "CreditHourly"
        Me.CreditHourlyBindingSource.DataSource = Me.dbRalviNexDataSet
        '
        'CreditHourlyTableAdapter
        '
        Me.CreditHourlyTableAdapter.ClearBeforeFill = True
        '
        'SaleInvoiceBindingSource
        '
        Me.SaleInvoiceBindingSource.DataMember = "SaleInvoice"
        Me.SaleInvoiceBindingSource.DataSource = Me.dbRalviNexDataSet
        '
        'SaleInvoiceTableAdapter
        '
        Me.SaleInvoiceTableAdapter.ClearBeforeFill = True
        '
        'SaleCreditInvoiceDailyBindingSource
        '
        Me.SaleCreditInvoiceDailyBindingSource.DataMember = "SaleCreditInvoiceDaily"
        Me.SaleCreditInvoiceDailyBindingSource.DataSource = Me.dbRalviNexDataSet
        '
        'SaleCreditInvoiceDailyTableAdapter
        '
        Me.SaleCreditInvoiceDailyTableAdapter.ClearBeforeFill = True
        '
        'Chart1
        '
        Me.Chart1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Chart1.BackColor = System.Drawing.Color.AliceBlue
        ChartArea4.Area3DStyle.Enable3D = True
        ChartArea4.Area3DStyle.Inclination = 20
        ChartArea4.Area3DStyle.IsClustered = True
        ChartArea4.Area3DStyle.LightStyle = System.Windows.Forms.DataVisualization.Charting.LightStyle.Realistic
        ChartArea4.Area3DStyle.Rotation = 10
        ChartArea4.Area3DStyle.WallWidth = 3
        ChartArea4.BorderColor = System.Drawing.Color.Silver
        ChartArea4.Name = "ChartArea1"
        Me.Chart1.ChartAreas.Add(ChartArea4)
        Me.Chart1.DataSource = Me.BindingSource1
        Legend4.Name = "Legend1"
        Me.Chart1.Legends.Add(Legend4)
        Me.Chart1.Location = New System.Drawing.Point(0, 477)
        Me.Chart1.Name = "Chart1"
        Series17.BackGradientStyle = System.Windows.Forms.DataVisualization.Charting.GradientStyle.DiagonalLeft
        Series17.BackSecondaryColor = System.Drawing.Color.White
        Series17.BorderWidth = 0
        Series17.ChartArea = "ChartArea1"
        Series17.Color = System.Drawing.Color.DodgerBlue
        Series17.Legend = "Legend1"
        Series17.Name = "Total Sales"
        Series17.XValueMember = "Months"
        Series17.YValueMembers = "Total"
        Series18.BackGradientStyle = System.Windows.Forms.DataVisualization.Charting.GradientStyle.DiagonalLeft
        Series18.BorderWidth = 0
        Series18.ChartArea = "ChartArea1"
        Series18.Color = System.Drawing.Color.ForestGreen
        Series18.Legend = "Legend1"
        Series18.Name = "Received Amount"
        Series18.XValueMember = "Months"
        Series18.YValueMembers = "AmountReceived"
        Series19.BackGradientStyle = System.Windows.Forms.DataVisualization.Charting.GradientStyle.DiagonalLeft
        Series19.BackSecondaryColor = System.Drawing.Color.White
        Series19.BorderWidth = 0
        Series19.ChartArea = "ChartArea1"
        Series19.Color = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Series19.Legend = "Legend1"
        Series19.Name = "Discount Given"
        Series19.XValueMember = "Months"
        Series19.YValueMembers = "DiscountGiven"
        Series20.BackGradientStyle = System.Windows.Forms.DataVisualization.Charting.GradientStyle.DiagonalLeft
        Series20.BorderWidth = 0
        Series20.ChartArea = "ChartArea1"
        Series20.Color = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Series20.Legend = "Legend1"
        Series20.Name = "Balance"
        Series20.XValueMember = "Months"
        Series20.YValueMembers = "Bal"
        Me.Chart1.Series.Add(Series17)
        Me.Chart1.Series.Add(Series18)
        Me.Chart1.Series.Add(Series19)
        Me.Chart1.Series.Add(Series20)
        Me.Chart1.Size = New System.Drawing.Size(995, 195)
        Me.Chart1.TabIndex = 156
        Me.Chart1.TabStop = False
        Me.Chart1.Text = "Chart1"
        '
        'ReportViewerCredit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.ClientSize = New System.Drawing.Size(994, 671)
        Me.Controls.Add(Me.Chart1)
        Me.Controls.Add(Me.dgvSales)
        Me.Controls.Add(Me.lblHead)
        Me.Controls.Add(Me.lblAmount)
        Me.Controls.Add(Me.btnToWord)
        Me.Controls.Add(Me.btnPrint)
        Me.Controls.Add(Me.btnToPdf)
        Me.Controls.Add(Me.btnToExcel)
        Me.Controls.Add(Me.Panel2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "ReportViewerCredit"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ixrodor Point of Sale - Cash Sale Credit Reports"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.SalesAndCreditBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dbRalviNexDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.grpBoxBrwsRpt.ResumeLayout(False)
        Me.grpBoxBrwsRpt.PerformLayout()
        CType(Me.GetYearsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpBoxSrchInv.ResumeLayout(False)
        Me.grpBoxSrchInv.PerformLayout()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InvoiceBridgeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvSales, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CreditMonthlyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CreditHourlyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SaleInvoiceBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SaleCreditInvoiceDailyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chart1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents grpBoxBrwsRpt As System.Windows.Forms.GroupBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents comboBoxDay As System.Windows.Forms.ComboBox
    Friend WithEvents comboBoxMonth As System.Windows.Forms.ComboBox
    Friend WithEvents rbtnSales As System.Windows.Forms.RadioButton
    Friend WithEvents comboBoxYear As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents rbtnInvoice As System.Windows.Forms.RadioButton
    Friend WithEvents grpBoxSrchInv As System.Windows.Forms.GroupBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtSearch As System.Windows.Forms.TextBox
    Friend WithEvents btnSearch As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents btnReset As System.Windows.Forms.Button
    Private WithEvents Report1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents dbRalviNexDataSet As RalviNex.dbRalviNexDataSet
    Friend WithEvents GetYearsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GetYearsTableAdapter As RalviNex.dbRalviNexDataSetTableAdapters.GetYearsTableAdapter
    Friend WithEvents InvoiceBridgeTableAdapter As RalviNex.dbRalviNexDataSetTableAdapters.InvoiceBridgeTableAdapter
    Friend WithEvents BindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents SalesAndCreditTableAdapter As RalviNex.dbRalviNexDataSetTableAdapters.SalesAndCreditTableAdapter
    Friend WithEvents InvoiceBridgeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SalesAndCreditBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents lblHead As System.Windows.Forms.Label
    Friend WithEvents lblAmount As System.Windows.Forms.Label
    Friend WithEvents btnToWord As System.Windows.Forms.Button
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents btnToPdf As System.Windows.Forms.Button
    Friend WithEvents btnToExcel As System.Windows.Forms.Button
    Friend WithEvents dgvSales As System.Windows.Forms.DataGridView
    Friend WithEvents MonthsDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TotalDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AmountReceivedDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DiscountGivenDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BalDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CreditMonthlyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CreditMonthlyTableAdapter As RalviNex.dbRalviNexDataSetTableAdapters.CreditMonthlyTableAdapter
    Friend WithEvents CreditHourlyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CreditHourlyTableAdapter As RalviNex.dbRalviNexDataSetTableAdapters.CreditHourlyTableAdapter
    Friend WithEvents SaleInvoiceBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SaleInvoiceTableAdapter As RalviNex.dbRalviNexDataSetTableAdapters.SaleInvoiceTableAdapter
    Friend WithEvents SaleCreditInvoiceDailyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SaleCreditInvoiceDailyTableAdapter As RalviNex.dbRalviNexDataSetTableAdapters.SaleCreditInvoiceDailyTableAdapter
    Friend WithEvents Chart1 As System.Windows.Forms.DataVisualization.Charting.Chart
End Class
