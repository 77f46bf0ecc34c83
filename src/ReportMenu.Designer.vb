<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ReportMenu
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ReportMenu))
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.btnReceiveable = New System.Windows.Forms.Button()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.btnStockValue = New System.Windows.Forms.Button()
        Me.btnSalesRpt = New System.Windows.Forms.Button()
        Me.btnLedger = New System.Windows.Forms.Button()
        Me.btnProfitLoss = New System.Windows.Forms.Button()
        Me.btnWarranty = New System.Windows.Forms.Button()
        Me.btnCreditRpt = New System.Windows.Forms.Button()
        Me.btnPayable = New System.Windows.Forms.Button()
        Me.btnInventory = New System.Windows.Forms.Button()
        Me.btnMailReports = New System.Windows.Forms.Button()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel2
        '
        Me.Panel2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel2.BackColor = System.Drawing.Color.SteelBlue
        Me.Panel2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Controls.Add(Me.btnMailReports)
        Me.Panel2.Controls.Add(Me.Label62)
        Me.Panel2.Controls.Add(Me.btnClose)
        Me.Panel2.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(635, 78)
        Me.Panel2.TabIndex = 64
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 60)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(80, 17)
        Me.Label1.TabIndex = 157
        Me.Label1.Text = "Mail Reports"
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.Location = New System.Drawing.Point(109, 60)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(37, 17)
        Me.Label62.TabIndex = 155
        Me.Label62.Text = "Close"
        '
        'btnReceiveable
        '
        Me.btnReceiveable.BackColor = System.Drawing.Color.Lavender
        Me.btnReceiveable.BackgroundImage = My.Resources.Resources.report4
        Me.btnReceiveable.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnReceiveable.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnReceiveable.Font = New System.Drawing.Font("Segoe UI Light", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnReceiveable.ForeColor = System.Drawing.Color.Maroon
        Me.btnReceiveable.Location = New System.Drawing.Point(222, 278)
        Me.btnReceiveable.Name = "btnReceiveable"
        Me.btnReceiveable.Size = New System.Drawing.Size(190, 80)
        Me.btnReceiveable.TabIndex = 6
        Me.btnReceiveable.Text = "Expenses"
        Me.btnReceiveable.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnReceiveable.UseVisualStyleBackColor = False
        '
        'btnClose
        '
        Me.btnClose.BackgroundImage = CType(resources.GetObject("btnClose.BackgroundImage"), System.Drawing.Image)
        Me.btnClose.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnClose.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnClose.FlatAppearance.BorderSize = 0
        Me.btnClose.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightSteelBlue
        Me.btnClose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnClose.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClose.Location = New System.Drawing.Point(100, 1)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(55, 55)
        Me.btnClose.TabIndex = 10
        Me.btnClose.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'btnStockValue
        '
        Me.btnStockValue.BackColor = System.Drawing.Color.Lavender
        Me.btnStockValue.BackgroundImage = My.Resources.Resources.report5
        Me.btnStockValue.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnStockValue.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnStockValue.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnStockValue.Font = New System.Drawing.Font("Segoe UI Light", 12.0!, System.Drawing.FontStyle.Bold)
        Me.btnStockValue.ForeColor = System.Drawing.Color.Maroon
        Me.btnStockValue.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnStockValue.Location = New System.Drawing.Point(430, 187)
        Me.btnStockValue.Name = "btnStockValue"
        Me.btnStockValue.Size = New System.Drawing.Size(190, 80)
        Me.btnStockValue.TabIndex = 8
        Me.btnStockValue.Text = "Stock Value"
        Me.btnStockValue.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnStockValue.UseVisualStyleBackColor = False
        '
        'btnSalesRpt
        '
        Me.btnSalesRpt.BackColor = System.Drawing.Color.Lavender
        Me.btnSalesRpt.BackgroundImage = My.Resources.Resources.report8
        Me.btnSalesRpt.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnSalesRpt.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSalesRpt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSalesRpt.Font = New System.Drawing.Font("Segoe UI Light", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSalesRpt.ForeColor = System.Drawing.Color.Maroon
        Me.btnSalesRpt.Location = New System.Drawing.Point(14, 96)
        Me.btnSalesRpt.Name = "btnSalesRpt"
        Me.btnSalesRpt.Size = New System.Drawing.Size(190, 80)
        Me.btnSalesRpt.TabIndex = 1
        Me.btnSalesRpt.Text = "Sales"
        Me.btnSalesRpt.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnSalesRpt.UseVisualStyleBackColor = False
        '
        'btnLedger
        '
        Me.btnLedger.BackColor = System.Drawing.Color.Lavender
        Me.btnLedger.BackgroundImage = My.Resources.Resources.report9
        Me.btnLedger.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnLedger.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnLedger.Font = New System.Drawing.Font("Segoe UI Light", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLedger.ForeColor = System.Drawing.Color.Maroon
        Me.btnLedger.Location = New System.Drawing.Point(222, 96)
        Me.btnLedger.Name = "btnLedger"
        Me.btnLedger.Size = New System.Drawing.Size(190, 80)
        Me.btnLedger.TabIndex = 4
        Me.btnLedger.Text = "Ledgers"
        Me.btnLedger.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnLedger.UseVisualStyleBackColor = False
        '
        'btnProfitLoss
        '
        Me.btnProfitLoss.BackColor = System.Drawing.Color.Lavender
        Me.btnProfitLoss.BackgroundImage = My.Resources.Resources.report2
        Me.btnProfitLoss.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnProfitLoss.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnProfitLoss.Font = New System.Drawing.Font("Segoe UI Light", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnProfitLoss.ForeColor = System.Drawing.Color.Maroon
        Me.btnProfitLoss.Location = New System.Drawing.Point(14, 278)
        Me.btnProfitLoss.Name = "btnProfitLoss"
        Me.btnProfitLoss.Size = New System.Drawing.Size(190, 80)
        Me.btnProfitLoss.TabIndex = 3
        Me.btnProfitLoss.Text = "Profit/Loss"
        Me.btnProfitLoss.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnProfitLoss.UseVisualStyleBackColor = False
        '
        'btnWarranty
        '
        Me.btnWarranty.BackColor = System.Drawing.Color.Lavender
        Me.btnWarranty.BackgroundImage = My.Resources.Resources.report3
        Me.btnWarranty.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnWarranty.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnWarranty.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnWarranty.Font = New System.Drawing.Font("Segoe UI Light", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnWarranty.ForeColor = System.Drawing.Color.Maroon
        Me.btnWarranty.Location = New System.Drawing.Point(430, 278)
        Me.btnWarranty.Name = "btnWarranty"
        Me.btnWarranty.Size = New System.Drawing.Size(190, 80)
        Me.btnWarranty.TabIndex = 9
        Me.btnWarranty.Text = "Warranty"
        Me.btnWarranty.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnWarranty.UseVisualStyleBackColor = False
        '
        'btnCreditRpt
        '
        Me.btnCreditRpt.BackColor = System.Drawing.Color.Lavender
        Me.btnCreditRpt.BackgroundImage = My.Resources.Resources.report6
        Me.btnCreditRpt.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCreditRpt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCreditRpt.Font = New System.Drawing.Font("Segoe UI Light", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCreditRpt.ForeColor = System.Drawing.Color.Maroon
        Me.btnCreditRpt.Location = New System.Drawing.Point(14, 187)
        Me.btnCreditRpt.Name = "btnCreditRpt"
        Me.btnCreditRpt.Size = New System.Drawing.Size(190, 80)
        Me.btnCreditRpt.TabIndex = 2
        Me.btnCreditRpt.Text = "Cash Credit"
        Me.btnCreditRpt.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnCreditRpt.UseVisualStyleBackColor = False
        '
        'btnPayable
        '
        Me.btnPayable.BackColor = System.Drawing.Color.Lavender
        Me.btnPayable.BackgroundImage = My.Resources.Resources.report7
        Me.btnPayable.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnPayable.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPayable.Font = New System.Drawing.Font("Segoe UI Light", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPayable.ForeColor = System.Drawing.Color.Maroon
        Me.btnPayable.Location = New System.Drawing.Point(222, 187)
        Me.btnPayable.Name = "btnPayable"
        Me.btnPayable.Size = New System.Drawing.Size(190, 80)
        Me.btnPayable.TabIndex = 5
        Me.btnPayable.Text = "Accounts"
        Me.btnPayable.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnPayable.UseVisualStyleBackColor = False
        '
        'btnInventory
        '
        Me.btnInventory.BackColor = System.Drawing.Color.Lavender
        Me.btnInventory.BackgroundImage = My.Resources.Resources.report1
        Me.btnInventory.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnInventory.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnInventory.Font = New System.Drawing.Font("Segoe UI Light", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnInventory.ForeColor = System.Drawing.Color.Maroon
        Me.btnInventory.Location = New System.Drawing.Point(430, 96)
        Me.btnInventory.Name = "btnInventory"
        Me.btnInventory.Size = New System.Drawing.Size(190, 80)
        Me.btnInventory.TabIndex = 7
        Me.btnInventory.Text = "Inventory"
        Me.btnInventory.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnInventory.UseVisualStyleBackColor = False
        '
        'btnMailReports
        '
        Me.btnMailReports.BackgroundImage = My.Resources.Resources.email_icon_vector_copy2
        Me.btnMailReports.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnMailReports.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnMailReports.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnMailReports.FlatAppearance.BorderSize = 0
        Me.btnMailReports.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightSteelBlue
        Me.btnMailReports.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnMailReports.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMailReports.Location = New System.Drawing.Point(25, 1)
        Me.btnMailReports.Name = "btnMailReports"
        Me.btnMailReports.Size = New System.Drawing.Size(55, 55)
        Me.btnMailReports.TabIndex = 156
        Me.btnMailReports.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnMailReports.UseVisualStyleBackColor = True
        '
        'SalesReportViewer
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.CancelButton = Me.btnClose
        Me.ClientSize = New System.Drawing.Size(634, 375)
        Me.Controls.Add(Me.btnStockValue)
        Me.Controls.Add(Me.btnSalesRpt)
        Me.Controls.Add(Me.btnLedger)
        Me.Controls.Add(Me.btnProfitLoss)
        Me.Controls.Add(Me.btnReceiveable)
        Me.Controls.Add(Me.btnWarranty)
        Me.Controls.Add(Me.btnCreditRpt)
        Me.Controls.Add(Me.btnPayable)
        Me.Controls.Add(Me.btnInventory)
        Me.Controls.Add(Me.Panel2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "SalesReportViewer"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ixrodor Point of Sale - Reports"
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents btnStockValue As System.Windows.Forms.Button
    Friend WithEvents btnSalesRpt As System.Windows.Forms.Button
    Friend WithEvents btnLedger As System.Windows.Forms.Button
    Friend WithEvents btnProfitLoss As System.Windows.Forms.Button
    Friend WithEvents btnReceiveable As System.Windows.Forms.Button
    Friend WithEvents btnWarranty As System.Windows.Forms.Button
    Friend WithEvents btnCreditRpt As System.Windows.Forms.Button
    Friend WithEvents btnPayable As System.Windows.Forms.Button
    Friend WithEvents btnInventory As System.Windows.Forms.Button
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnMailReports As System.Windows.Forms.Button
End Class
