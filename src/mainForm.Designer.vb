<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class mainForm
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
        Me.pnlMenu = New System.Windows.Forms.FlowLayoutPanel()
        Me.btnInvoice = New System.Windows.Forms.Button()
        Me.btnPurchaseReturn = New System.Windows.Forms.Button()
        Me.btnVendors = New System.Windows.Forms.Button()
        Me.btnProducts = New System.Windows.Forms.Button()
        Me.btnSaleReturn = New System.Windows.Forms.Button()
        Me.btnWarranty = New System.Windows.Forms.Button()
        Me.btnBarcode = New System.Windows.Forms.Button()
        Me.btnReports = New System.Windows.Forms.Button()
        Me.btnSettings = New System.Windows.Forms.Button()
        Me.btnInvoiceOptions = New System.Windows.Forms.Button()
        Me.btnRegister = New System.Windows.Forms.Button()
        Me.lblTrial = New System.Windows.Forms.Label()
        Me.pnlMenu.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlMenu
        '
        Me.pnlMenu.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlMenu.Location = New System.Drawing.Point(0, 0)
        Me.pnlMenu.Name = "pnlMenu"
        Me.pnlMenu.Padding = New System.Windows.Forms.Padding(10)
        Me.pnlMenu.Size = New System.Drawing.Size(584, 197)
        Me.pnlMenu.TabIndex = 0
        '
        'btnInvoice
        '
        Me.btnInvoice.Name = "btnInvoice"
        Me.btnInvoice.Size = New System.Drawing.Size(130, 50)
        Me.btnInvoice.TabIndex = 0
        Me.btnInvoice.Text = "Sale Invoice"
        Me.btnInvoice.UseVisualStyleBackColor = True
        '
        'btnPurchaseReturn
        '
        Me.btnPurchaseReturn.Name = "btnPurchaseReturn"
        Me.btnPurchaseReturn.Size = New System.Drawing.Size(130, 50)
        Me.btnPurchaseReturn.TabIndex = 1
        Me.btnPurchaseReturn.Text = "Purchase Return"
        Me.btnPurchaseReturn.UseVisualStyleBackColor = True
        '
        'btnVendors
        '
        Me.btnVendors.Name = "btnVendors"
        Me.btnVendors.Size = New System.Drawing.Size(130, 50)
        Me.btnVendors.TabIndex = 2
        Me.btnVendors.Text = "Vendors && Customers"
        Me.btnVendors.UseVisualStyleBackColor = True
        '
        'btnProducts
        '
        Me.btnProducts.Name = "btnProducts"
        Me.btnProducts.Size = New System.Drawing.Size(130, 50)
        Me.btnProducts.TabIndex = 3
        Me.btnProducts.Text = "Products && Purchases"
        Me.btnProducts.UseVisualStyleBackColor = True
        '
        'btnSaleReturn
        '
        Me.btnSaleReturn.Name = "btnSaleReturn"
        Me.btnSaleReturn.Size = New System.Drawing.Size(130, 50)
        Me.btnSaleReturn.TabIndex = 4
        Me.btnSaleReturn.Text = "Sale Return"
        Me.btnSaleReturn.UseVisualStyleBackColor = True
        '
        'btnWarranty
        '
        Me.btnWarranty.Name = "btnWarranty"
        Me.btnWarranty.Size = New System.Drawing.Size(130, 50)
        Me.btnWarranty.TabIndex = 5
        Me.btnWarranty.Text = "Warranty Claim"
        Me.btnWarranty.UseVisualStyleBackColor = True
        '
        'btnBarcode
        '
        Me.btnBarcode.Name = "btnBarcode"
        Me.btnBarcode.Size = New System.Drawing.Size(130, 50)
        Me.btnBarcode.TabIndex = 6
        Me.btnBarcode.Text = "Barcode Labels"
        Me.btnBarcode.UseVisualStyleBackColor = True
        '
        'btnReports
        '
        Me.btnReports.Name = "btnReports"
        Me.btnReports.Size = New System.Drawing.Size(130, 50)
        Me.btnReports.TabIndex = 7
        Me.btnReports.Text = "Reports"
        Me.btnReports.UseVisualStyleBackColor = True
        '
        'btnSettings
        '
        Me.btnSettings.Name = "btnSettings"
        Me.btnSettings.Size = New System.Drawing.Size(130, 50)
        Me.btnSettings.TabIndex = 8
        Me.btnSettings.Text = "Settings"
        Me.btnSettings.UseVisualStyleBackColor = True
        '
        'btnInvoiceOptions
        '
        Me.btnInvoiceOptions.Name = "btnInvoiceOptions"
        Me.btnInvoiceOptions.Size = New System.Drawing.Size(130, 50)
        Me.btnInvoiceOptions.TabIndex = 9
        Me.btnInvoiceOptions.Text = "Invoice Options"
        Me.btnInvoiceOptions.UseVisualStyleBackColor = True
        '
        'btnRegister
        '
        Me.btnRegister.Name = "btnRegister"
        Me.btnRegister.Size = New System.Drawing.Size(130, 50)
        Me.btnRegister.TabIndex = 10
        Me.btnRegister.Text = "Register Product"
        Me.btnRegister.UseVisualStyleBackColor = True
        '
        'lblTrial
        '
        Me.lblTrial.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.lblTrial.ForeColor = System.Drawing.Color.DarkRed
        Me.lblTrial.Location = New System.Drawing.Point(0, 197)
        Me.lblTrial.Name = "lblTrial"
        Me.lblTrial.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.lblTrial.Size = New System.Drawing.Size(584, 25)
        Me.lblTrial.TabIndex = 1
        Me.lblTrial.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'mainForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(584, 222)
        Me.Controls.Add(Me.pnlMenu)
        Me.Controls.Add(Me.lblTrial)
        Me.Name = "mainForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ixrodor Point of Sale"
        Me.pnlMenu.Controls.Add(Me.btnInvoice)
        Me.pnlMenu.Controls.Add(Me.btnPurchaseReturn)
        Me.pnlMenu.Controls.Add(Me.btnVendors)
        Me.pnlMenu.Controls.Add(Me.btnProducts)
        Me.pnlMenu.Controls.Add(Me.btnSaleReturn)
        Me.pnlMenu.Controls.Add(Me.btnWarranty)
        Me.pnlMenu.Controls.Add(Me.btnBarcode)
        Me.pnlMenu.Controls.Add(Me.btnReports)
        Me.pnlMenu.Controls.Add(Me.btnSettings)
        Me.pnlMenu.Controls.Add(Me.btnInvoiceOptions)
        Me.pnlMenu.Controls.Add(Me.btnRegister)
        Me.pnlMenu.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pnlMenu As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents btnInvoice As System.Windows.Forms.Button
    Friend WithEvents btnPurchaseReturn As System.Windows.Forms.Button
    Friend WithEvents btnVendors As System.Windows.Forms.Button
    Friend WithEvents btnProducts As System.Windows.Forms.Button
    Friend WithEvents btnSaleReturn As System.Windows.Forms.Button
    Friend WithEvents btnWarranty As System.Windows.Forms.Button
    Friend WithEvents btnBarcode As System.Windows.Forms.Button
    Friend WithEvents btnReports As System.Windows.Forms.Button
    Friend WithEvents btnSettings As System.Windows.Forms.Button
    Friend WithEvents btnInvoiceOptions As System.Windows.Forms.Button
    Friend WithEvents btnRegister As System.Windows.Forms.Button
    Friend WithEvents lblTrial As System.Windows.Forms.Label
End Class
