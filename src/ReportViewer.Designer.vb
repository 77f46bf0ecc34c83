<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ReportViewer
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
        Dim ReportDataSource2 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ReportViewer))
        Me.InvoiceLeftJoinBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dbRalviNexDataSet = New RalviNex.dbRalviNexDataSet()
        Me.SearchInvoice = New System.Windows.Forms.TextBox()
        Me.btnSearch = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.ProductDetailsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ProductDetailsTableAdapter = New RalviNex.dbRalviNexDataSetTableAdapters.ProductDetailsTableAdapter()
        Me.InvoiceLeftJoinTableAdapter = New RalviNex.dbRalviNexDataSetTableAdapters.InvoiceLeftJoinTableAdapter()
        Me.InvoiceReceiptTableAdapter = New RalviNex.dbRalviNexDataSetTableAdapters.InvoiceReceiptTableAdapter()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.grpBoxBrwsRpt = New System.Windows.Forms.GroupBox()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.btnReset = New System.Windows.Forms.Button()
        CType(Me.InvoiceLeftJoinBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dbRalviNexDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProductDetailsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.grpBoxBrwsRpt.SuspendLayout()
        Me.SuspendLayout()
        '
        'InvoiceLeftJoinBindingSource
        '
        Me.InvoiceLeftJoinBindingSource.DataMember = "InvoiceReceipt"
        Me.InvoiceLeftJoinBindingSource.DataSource = Me.dbRalviNexDataSet
        '
        'dbRalviNexDataSet
        '
        Me.dbRalviNexDataSet.DataSetName = "dbRalviNexDataSet"
        Me.dbRalviNexDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'SearchInvoice
        '
        Me.SearchInvoice.AcceptsReturn = True
        Me.SearchInvoice.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.SearchInvoice.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SearchInvoice.Font = New System.Drawing.Font("Tahoma", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchInvoice.Location = New System.Drawing.Point(76, 38)
        Me.SearchInvoice.Name = "SearchInvoice"
        Me.SearchInvoice.Size = New System.Drawing.Size(185, 25)
        Me.SearchInvoice.TabIndex = 0
        '
        'btnSearch
        '
        Me.btnSearch.BackColor = System.Drawing.Color.LightGray
        Me.btnSearch.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnSearch.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnSearch.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.btnSearch.FlatAppearance.BorderSize = 0
        Me.btnSearch.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGray
        Me.btnSearch.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.btnSearch.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSearch.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSearch.ForeColor = System.Drawing.SystemColors.WindowFrame
        Me.btnSearch.Location = New System.Drawing.Point(267, 37)
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.Size = New System.Drawing.Size(80, 27)
        Me.btnSearch.TabIndex = 1
        Me.btnSearch.Text = "Display"
        Me.btnSearch.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label1.Location = New System.Drawing.Point(11, 43)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(59, 14)
        Me.Label1.TabIndex = 63
        Me.Label1.Text = "Invoice #"
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.ReportViewer1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ReportViewer1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ReportViewer1.DocumentMapWidth = 80
        Me.ReportViewer1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ReportViewer1.IsDocumentMapWidthFixed = True
        ReportDataSource2.Name = "DataSet1"
        ReportDataSource2.Value = Me.InvoiceLeftJoinBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer1.LocalReport.EnableExternalImages = True
        Me.ReportViewer1.LocalReport.EnableHyperlinks = True
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "RalviNex.invoiceReport.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(3, 81)
        Me.ReportViewer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.PageCountMode = Microsoft.Reporting.WinForms.PageCountMode.Estimate
        Me.ReportViewer1.Size = New System.Drawing.Size(988, 587)
        Me.ReportViewer1.TabIndex = 50
        Me.ReportViewer1.TabStop = False
        '
        'ProductDetailsBindingSource
        '
        Me.ProductDetailsBindingSource.DataMember = "ProductDetails"
        Me.ProductDetailsBindingSource.DataSource = Me.dbRalviNexDataSet
        '
        'ProductDetailsTableAdapter
        '
        Me.ProductDetailsTableAdapter.ClearBeforeFill = True
        '
        'InvoiceLeftJoinTableAdapter
        '
        Me.InvoiceLeftJoinTableAdapter.ClearBeforeFill = True
        '
        'InvoiceReceiptTableAdapter
        '
        Me.InvoiceReceiptTableAdapter.ClearBeforeFill = True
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
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1002, 78)
        Me.Panel2.TabIndex = 64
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
        'grpBoxBrwsRpt
        '
        Me.grpBoxBrwsRpt.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpBoxBrwsRpt.Controls.Add(Me.btnSearch)
        Me.grpBoxBrwsRpt.Controls.Add(Me.SearchInvoice)
        Me.grpBoxBrwsRpt.Controls.Add(Me.Label1)
        Me.grpBoxBrwsRpt.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpBoxBrwsRpt.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.grpBoxBrwsRpt.Location = New System.Drawing.Point(630, 0)
        Me.grpBoxBrwsRpt.Name = "grpBoxBrwsRpt"
        Me.grpBoxBrwsRpt.Size = New System.Drawing.Size(360, 72)
        Me.grpBoxBrwsRpt.TabIndex = 74
        Me.grpBoxBrwsRpt.TabStop = False
        Me.grpBoxBrwsRpt.Text = "Search Invoice"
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
        Me.btnClose.Location = New System.Drawing.Point(79, 5)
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
        Me.btnReset.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Lavender
        Me.btnReset.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnReset.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnReset.Location = New System.Drawing.Point(9, 5)
        Me.btnReset.Name = "btnReset"
        Me.btnReset.Size = New System.Drawing.Size(55, 55)
        Me.btnReset.TabIndex = 2
        Me.btnReset.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnReset.UseVisualStyleBackColor = True
        '
        'ReportViewer
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.ClientSize = New System.Drawing.Size(994, 671)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.ReportViewer1)
        Me.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "ReportViewer"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ixrodor Point of Sale - Print Invoice"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.InvoiceLeftJoinBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dbRalviNexDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProductDetailsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.grpBoxBrwsRpt.ResumeLayout(False)
        Me.grpBoxBrwsRpt.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ProductDetailsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dbRalviNexDataSet As RalviNex.dbRalviNexDataSet
    Friend WithEvents ProductDetailsTableAdapter As RalviNex.dbRalviNexDataSetTableAdapters.ProductDetailsTableAdapter
    Friend WithEvents SearchInvoice As System.Windows.Forms.TextBox
    Friend WithEvents btnSearch As System.Windows.Forms.Button
    Friend WithEvents InvoiceLeftJoinBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents InvoiceLeftJoinTableAdapter As RalviNex.dbRalviNexDataSetTableAdapters.InvoiceLeftJoinTableAdapter
    Friend WithEvents InvoiceReceiptTableAdapter As RalviNex.dbRalviNexDataSetTableAdapters.InvoiceReceiptTableAdapter
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents btnReset As System.Windows.Forms.Button
    Private WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents grpBoxBrwsRpt As System.Windows.Forms.GroupBox
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label62 As System.Windows.Forms.Label
End Class
