<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DepositForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DepositForm))
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.rbtnCust = New System.Windows.Forms.RadioButton()
        Me.rbtnVendor = New System.Windows.Forms.RadioButton()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.btnReset = New System.Windows.Forms.Button()
        Me.BtnSavee = New System.Windows.Forms.Button()
        Me.fldName = New System.Windows.Forms.ComboBox()
        Me.CustomersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DbRalviNexDataSet = New RalviNex.dbRalviNexDataSet()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.lblPayee = New System.Windows.Forms.Label()
        Me.fldNarration = New System.Windows.Forms.TextBox()
        Me.lblHead = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.CustomersTableAdapter = New RalviNex.dbRalviNexDataSetTableAdapters.CustomersTableAdapter()
        Me.VendorInfoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.VendorInfoTableAdapter = New RalviNex.dbRalviNexDataSetTableAdapters.VendorInfoTableAdapter()
        Me.fldDate = New System.Windows.Forms.DateTimePicker()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.fldAmount = New System.Windows.Forms.TextBox()
        Me.CashCustomerNameBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CashCustomerNameTableAdapter = New RalviNex.dbRalviNexDataSetTableAdapters.CashCustomerNameTableAdapter()
        Me.chkPayCash = New System.Windows.Forms.CheckBox()
        Me.Panel2.SuspendLayout()
        CType(Me.CustomersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DbRalviNexDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VendorInfoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CashCustomerNameBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel2
        '
        Me.Panel2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel2.BackColor = System.Drawing.Color.SteelBlue
        Me.Panel2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Panel2.Controls.Add(Me.rbtnCust)
        Me.Panel2.Controls.Add(Me.rbtnVendor)
        Me.Panel2.Controls.Add(Me.Label56)
        Me.Panel2.Controls.Add(Me.Label62)
        Me.Panel2.Controls.Add(Me.btnClose)
        Me.Panel2.Controls.Add(Me.btnReset)
        Me.Panel2.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(445, 78)
        Me.Panel2.TabIndex = 66
        '
        'rbtnCust
        '
        Me.rbtnCust.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbtnCust.BackColor = System.Drawing.Color.LightSteelBlue
        Me.rbtnCust.Checked = True
        Me.rbtnCust.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rbtnCust.FlatAppearance.BorderSize = 0
        Me.rbtnCust.FlatAppearance.CheckedBackColor = System.Drawing.Color.AliceBlue
        Me.rbtnCust.FlatAppearance.MouseDownBackColor = System.Drawing.Color.WhiteSmoke
        Me.rbtnCust.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightBlue
        Me.rbtnCust.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbtnCust.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbtnCust.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.rbtnCust.Location = New System.Drawing.Point(204, 46)
        Me.rbtnCust.Name = "rbtnCust"
        Me.rbtnCust.Size = New System.Drawing.Size(90, 28)
        Me.rbtnCust.TabIndex = 1
        Me.rbtnCust.TabStop = True
        Me.rbtnCust.Text = "Customers"
        Me.rbtnCust.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbtnCust.UseVisualStyleBackColor = False
        '
        'rbtnVendor
        '
        Me.rbtnVendor.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbtnVendor.BackColor = System.Drawing.Color.LightSteelBlue
        Me.rbtnVendor.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rbtnVendor.FlatAppearance.BorderSize = 0
        Me.rbtnVendor.FlatAppearance.CheckedBackColor = System.Drawing.Color.AliceBlue
        Me.rbtnVendor.FlatAppearance.MouseDownBackColor = System.Drawing.Color.WhiteSmoke
        Me.rbtnVendor.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightBlue
        Me.rbtnVendor.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbtnVendor.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbtnVendor.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.rbtnVendor.Location = New System.Drawing.Point(297, 46)
        Me.rbtnVendor.Name = "rbtnVendor"
        Me.rbtnVendor.Size = New System.Drawing.Size(90, 28)
        Me.rbtnVendor.TabIndex = 2
        Me.rbtnVendor.Text = "Vendors"
        Me.rbtnVendor.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbtnVendor.UseVisualStyleBackColor = False
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.Location = New System.Drawing.Point(10, 61)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(51, 17)
        Me.Label56.TabIndex = 156
        Me.Label56.Text = "Refresh"
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.Location = New System.Drawing.Point(86, 61)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(37, 17)
        Me.Label62.TabIndex = 155
        Me.Label62.Text = "Close"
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
        Me.btnClose.Location = New System.Drawing.Point(74, 3)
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
        Me.btnReset.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Lavender
        Me.btnReset.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnReset.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnReset.Location = New System.Drawing.Point(5, 3)
        Me.btnReset.Name = "btnReset"
        Me.btnReset.Size = New System.Drawing.Size(55, 55)
        Me.btnReset.TabIndex = 8
        Me.btnReset.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnReset.UseVisualStyleBackColor = True
        '
        'BtnSavee
        '
        Me.BtnSavee.BackColor = System.Drawing.SystemColors.Control
        Me.BtnSavee.BackgroundImage = My.Resources.Resources.save1
        Me.BtnSavee.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnSavee.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnSavee.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Lavender
        Me.BtnSavee.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnSavee.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSavee.Location = New System.Drawing.Point(332, 257)
        Me.BtnSavee.Name = "BtnSavee"
        Me.BtnSavee.Size = New System.Drawing.Size(55, 55)
        Me.BtnSavee.TabIndex = 8
        Me.BtnSavee.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BtnSavee.UseVisualStyleBackColor = False
        '
        'fldName
        '
        Me.fldName.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.fldName.DataSource = Me.CustomersBindingSource
        Me.fldName.DisplayMember = "Name"
        Me.fldName.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.fldName.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.fldName.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fldName.FormattingEnabled = True
        Me.fldName.Location = New System.Drawing.Point(141, 125)
        Me.fldName.Name = "fldName"
        Me.fldName.Size = New System.Drawing.Size(246, 23)
        Me.fldName.TabIndex = 3
        Me.fldName.ValueMember = "CustomerID"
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
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(58, 216)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(53, 17)
        Me.Label6.TabIndex = 110
        Me.Label6.Text = "Amount"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(58, 188)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(63, 17)
        Me.Label5.TabIndex = 109
        Me.Label5.Text = "Narration"
        '
        'lblPayee
        '
        Me.lblPayee.AutoSize = True
        Me.lblPayee.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPayee.Location = New System.Drawing.Point(58, 129)
        Me.lblPayee.Name = "lblPayee"
        Me.lblPayee.Size = New System.Drawing.Size(62, 17)
        Me.lblPayee.TabIndex = 108
        Me.lblPayee.Text = "Customer"
        '
        'fldNarration
        '
        Me.fldNarration.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.fldNarration.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.fldNarration.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fldNarration.Location = New System.Drawing.Point(141, 182)
        Me.fldNarration.MaxLength = 255
        Me.fldNarration.Name = "fldNarration"
        Me.fldNarration.Size = New System.Drawing.Size(246, 24)
        Me.fldNarration.TabIndex = 5
        '
        'lblHead
        '
        Me.lblHead.AutoSize = True
        Me.lblHead.Font = New System.Drawing.Font("Segoe UI Semibold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHead.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.lblHead.Location = New System.Drawing.Point(11, 90)
        Me.lblHead.Name = "lblHead"
        Me.lblHead.Size = New System.Drawing.Size(130, 21)
        Me.lblHead.TabIndex = 137
        Me.lblHead.Text = "Deposit Amount"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(58, 158)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(36, 17)
        Me.Label1.TabIndex = 138
        Me.Label1.Text = "Date"
        '
        'CustomersTableAdapter
        '
        Me.CustomersTableAdapter.ClearBeforeFill = True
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
        'fldDate
        '
        Me.fldDate.CalendarMonthBackground = System.Drawing.SystemColors.InactiveBorder
        Me.fldDate.CustomFormat = "dd/MM/yyyy"
        Me.fldDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fldDate.Location = New System.Drawing.Point(141, 153)
        Me.fldDate.Name = "fldDate"
        Me.fldDate.Size = New System.Drawing.Size(246, 24)
        Me.fldDate.TabIndex = 4
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(342, 315)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(34, 17)
        Me.Label14.TabIndex = 148
        Me.Label14.Text = "Save"
        '
        'fldAmount
        '
        Me.fldAmount.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.fldAmount.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.fldAmount.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fldAmount.Location = New System.Drawing.Point(141, 211)
        Me.fldAmount.MaxLength = 12
        Me.fldAmount.Name = "fldAmount"
        Me.fldAmount.Size = New System.Drawing.Size(246, 24)
        Me.fldAmount.TabIndex = 6
        '
        'CashCustomerNameBindingSource
        '
        Me.CashCustomerNameBindingSource.DataMember = "CashCustomerName"
        Me.CashCustomerNameBindingSource.DataSource = Me.DbRalviNexDataSet
        '
        'CashCustomerNameTableAdapter
        '
        Me.CashCustomerNameTableAdapter.ClearBeforeFill = True
        '
        'chkPayCash
        '
        Me.chkPayCash.AutoSize = True
        Me.chkPayCash.Location = New System.Drawing.Point(141, 243)
        Me.chkPayCash.Name = "chkPayCash"
        Me.chkPayCash.Size = New System.Drawing.Size(129, 17)
        Me.chkPayCash.TabIndex = 7
        Me.chkPayCash.Text = "Pay cash to Customer"
        Me.chkPayCash.UseVisualStyleBackColor = True
        '
        'DepositForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.ClientSize = New System.Drawing.Size(444, 340)
        Me.ControlBox = False
        Me.Controls.Add(Me.chkPayCash)
        Me.Controls.Add(Me.fldAmount)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.BtnSavee)
        Me.Controls.Add(Me.fldDate)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblHead)
        Me.Controls.Add(Me.fldName)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.lblPayee)
        Me.Controls.Add(Me.fldNarration)
        Me.Controls.Add(Me.Panel2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "DepositForm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ixrodor Point of Sale - Cash Deposit"
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.CustomersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DbRalviNexDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VendorInfoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CashCustomerNameBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents BtnSavee As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents btnReset As System.Windows.Forms.Button
    Friend WithEvents fldName As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents lblPayee As System.Windows.Forms.Label
    Friend WithEvents fldNarration As System.Windows.Forms.TextBox
    Friend WithEvents lblHead As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents DbRalviNexDataSet As RalviNex.dbRalviNexDataSet
    Friend WithEvents CustomersBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CustomersTableAdapter As RalviNex.dbRalviNexDataSetTableAdapters.CustomersTableAdapter
    Friend WithEvents VendorInfoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents VendorInfoTableAdapter As RalviNex.dbRalviNexDataSetTableAdapters.VendorInfoTableAdapter
    Friend WithEvents fldDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents fldAmount As System.Windows.Forms.TextBox
    Friend WithEvents CashCustomerNameBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CashCustomerNameTableAdapter As RalviNex.dbRalviNexDataSetTableAdapters.CashCustomerNameTableAdapter
    Friend WithEvents chkPayCash As System.Windows.Forms.CheckBox
    Friend WithEvents rbtnCust As System.Windows.Forms.RadioButton
    Friend WithEvents rbtnVendor As System.Windows.Forms.RadioButton
End Class
