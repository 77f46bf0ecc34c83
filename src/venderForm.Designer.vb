<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class venderForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(venderForm))
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.VendorInfoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DbRalviNexDataSet = New RalviNex.dbRalviNexDataSet()
        Me.VendorInfoTableAdapter = New RalviNex.dbRalviNexDataSetTableAdapters.VendorInfoTableAdapter()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.btnReset = New System.Windows.Forms.Button()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.txtOwnerCont = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.lblValidation = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtCity = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtVendorName = New System.Windows.Forms.TextBox()
        Me.txtOwnerName = New System.Windows.Forms.TextBox()
        Me.txtContact = New System.Windows.Forms.TextBox()
        Me.btnAddVendor = New System.Windows.Forms.Button()
        Me.txtWebsite = New System.Windows.Forms.TextBox()
        Me.txtFaxNo = New System.Windows.Forms.TextBox()
        Me.txtAccountNo = New System.Windows.Forms.TextBox()
        Me.fldVendorID = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.lblHead = New System.Windows.Forms.Label()
        Me.dgvVendor = New System.Windows.Forms.DataGridView()
        Me.CIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CompanyNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FldOwnerNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FldOwnerMobileDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FldAccountNoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FldTelDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FldFaxDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FldCityDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FldWebDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.dgvCustomers = New System.Windows.Forms.DataGridView()
        Me.CustomerIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AccountNoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ContactDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FaxNoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CityDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.WebsiteDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CustomersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label17 = New System.Windows.Forms.Label()
        Me.txtCustContact = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.lblValidationCust = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.txtCustCity = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.txtCustomerName = New System.Windows.Forms.TextBox()
        Me.btnAddCustomer = New System.Windows.Forms.Button()
        Me.txtCustEmail = New System.Windows.Forms.TextBox()
        Me.txtCustFax = New System.Windows.Forms.TextBox()
        Me.txtCustAcc = New System.Windows.Forms.TextBox()
        Me.fldCustomerID = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.lblCustHead = New System.Windows.Forms.Label()
        Me.CustomersTableAdapter = New RalviNex.dbRalviNexDataSetTableAdapters.CustomersTableAdapter()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        CType(Me.VendorInfoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DbRalviNexDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.dgvVendor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        CType(Me.dgvCustomers, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CustomersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'VendorInfoBindingSource
        '
        Me.VendorInfoBindingSource.DataMember = "VendorInfo"
        Me.VendorInfoBindingSource.DataSource = Me.DbRalviNexDataSet
        '
        'DbRalviNexDataSet
        '
        Me.DbRalviNexDataSet.DataSetName = "dbRalviNexDataSet"
        Me.DbRalviNexDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'VendorInfoTableAdapter
        '
        Me.VendorInfoTableAdapter.ClearBeforeFill = True
        '
        'Panel2
        '
        Me.Panel2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel2.BackColor = System.Drawing.Color.SteelBlue
        Me.Panel2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Panel2.Controls.Add(Me.Label56)
        Me.Panel2.Controls.Add(Me.Label62)
        Me.Panel2.Controls.Add(Me.btnClose)
        Me.Panel2.Controls.Add(Me.btnReset)
        Me.Panel2.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1010, 78)
        Me.Panel2.TabIndex = 64
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.Location = New System.Drawing.Point(11, 60)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(51, 17)
        Me.Label56.TabIndex = 156
        Me.Label56.Text = "Refresh"
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.Location = New System.Drawing.Point(89, 60)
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
        Me.btnClose.Location = New System.Drawing.Point(77, 3)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(55, 55)
        Me.btnClose.TabIndex = 11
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
        Me.btnReset.TabIndex = 10
        Me.btnReset.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnReset.UseVisualStyleBackColor = True
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TabControl1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl1.ImageList = Me.ImageList1
        Me.TabControl1.ItemSize = New System.Drawing.Size(140, 25)
        Me.TabControl1.Location = New System.Drawing.Point(0, 84)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(994, 586)
        Me.TabControl1.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.Label15)
        Me.TabPage1.Controls.Add(Me.txtOwnerCont)
        Me.TabPage1.Controls.Add(Me.Label13)
        Me.TabPage1.Controls.Add(Me.lblValidation)
        Me.TabPage1.Controls.Add(Me.Label8)
        Me.TabPage1.Controls.Add(Me.Label16)
        Me.TabPage1.Controls.Add(Me.Label14)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.Label3)
        Me.TabPage1.Controls.Add(Me.txtCity)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Controls.Add(Me.txtVendorName)
        Me.TabPage1.Controls.Add(Me.txtOwnerName)
        Me.TabPage1.Controls.Add(Me.txtContact)
        Me.TabPage1.Controls.Add(Me.btnAddVendor)
        Me.TabPage1.Controls.Add(Me.txtWebsite)
        Me.TabPage1.Controls.Add(Me.txtFaxNo)
        Me.TabPage1.Controls.Add(Me.txtAccountNo)
        Me.TabPage1.Controls.Add(Me.fldVendorID)
        Me.TabPage1.Controls.Add(Me.Label11)
        Me.TabPage1.Controls.Add(Me.Label6)
        Me.TabPage1.Controls.Add(Me.Label10)
        Me.TabPage1.Controls.Add(Me.Label5)
        Me.TabPage1.Controls.Add(Me.Label9)
        Me.TabPage1.Controls.Add(Me.Label4)
        Me.TabPage1.Controls.Add(Me.Label7)
        Me.TabPage1.Controls.Add(Me.Label12)
        Me.TabPage1.Controls.Add(Me.lblHead)
        Me.TabPage1.Controls.Add(Me.dgvVendor)
        Me.TabPage1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPage1.ImageIndex = 0
        Me.TabPage1.Location = New System.Drawing.Point(4, 29)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(986, 553)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "  Vendors"
        Me.TabPage1.ToolTipText = "Add, Update vendors"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Segoe UI Semibold", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.Label15.Location = New System.Drawing.Point(96, 172)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(242, 19)
        Me.Label15.TabIndex = 167
        Me.Label15.Text = "- Click to Update Vendor information"
        '
        'txtOwnerCont
        '
        Me.txtOwnerCont.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.txtOwnerCont.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtOwnerCont.Location = New System.Drawing.Point(134, 129)
        Me.txtOwnerCont.MaxLength = 20
        Me.txtOwnerCont.Name = "txtOwnerCont"
        Me.txtOwnerCont.Size = New System.Drawing.Size(180, 22)
        Me.txtOwnerCont.TabIndex = 3
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Segoe UI Semibold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.Label13.Location = New System.Drawing.Point(9, 170)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(92, 21)
        Me.Label13.TabIndex = 166
        Me.Label13.Text = "Vendor List"
        '
        'lblValidation
        '
        Me.lblValidation.AutoSize = True
        Me.lblValidation.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblValidation.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblValidation.Location = New System.Drawing.Point(728, 10)
        Me.lblValidation.Name = "lblValidation"
        Me.lblValidation.Size = New System.Drawing.Size(248, 19)
        Me.lblValidation.TabIndex = 165
        Me.lblValidation.Text = "* Please Enter required information !"
        Me.lblValidation.Visible = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label8.Location = New System.Drawing.Point(644, 102)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(13, 17)
        Me.Label8.TabIndex = 164
        Me.Label8.Text = "*"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label16.Location = New System.Drawing.Point(644, 73)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(13, 17)
        Me.Label16.TabIndex = 163
        Me.Label16.Text = "*"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label14.Location = New System.Drawing.Point(320, 102)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(13, 17)
        Me.Label14.TabIndex = 161
        Me.Label14.Text = "*"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(320, 132)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(13, 17)
        Me.Label2.TabIndex = 160
        Me.Label2.Text = "*"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(320, 73)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(13, 17)
        Me.Label3.TabIndex = 159
        Me.Label3.Text = "*"
        '
        'txtCity
        '
        Me.txtCity.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.txtCity.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCity.Location = New System.Drawing.Point(773, 74)
        Me.txtCity.MaxLength = 50
        Me.txtCity.Name = "txtCity"
        Me.txtCity.Size = New System.Drawing.Size(180, 22)
        Me.txtCity.TabIndex = 7
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(678, 77)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(27, 14)
        Me.Label1.TabIndex = 158
        Me.Label1.Text = "City"
        '
        'txtVendorName
        '
        Me.txtVendorName.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.txtVendorName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtVendorName.Location = New System.Drawing.Point(134, 73)
        Me.txtVendorName.MaxLength = 255
        Me.txtVendorName.Name = "txtVendorName"
        Me.txtVendorName.Size = New System.Drawing.Size(180, 22)
        Me.txtVendorName.TabIndex = 1
        '
        'txtOwnerName
        '
        Me.txtOwnerName.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.txtOwnerName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtOwnerName.Location = New System.Drawing.Point(134, 101)
        Me.txtOwnerName.MaxLength = 255
        Me.txtOwnerName.Name = "txtOwnerName"
        Me.txtOwnerName.Size = New System.Drawing.Size(180, 22)
        Me.txtOwnerName.TabIndex = 2
        '
        'txtContact
        '
        Me.txtContact.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.txtContact.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtContact.Location = New System.Drawing.Point(458, 101)
        Me.txtContact.MaxLength = 20
        Me.txtContact.Name = "txtContact"
        Me.txtContact.Size = New System.Drawing.Size(180, 22)
        Me.txtContact.TabIndex = 5
        '
        'btnAddVendor
        '
        Me.btnAddVendor.BackColor = System.Drawing.Color.LightGray
        Me.btnAddVendor.FlatAppearance.BorderSize = 0
        Me.btnAddVendor.FlatAppearance.MouseDownBackColor = System.Drawing.Color.WhiteSmoke
        Me.btnAddVendor.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.btnAddVendor.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAddVendor.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAddVendor.ForeColor = System.Drawing.SystemColors.WindowFrame
        Me.btnAddVendor.Location = New System.Drawing.Point(773, 129)
        Me.btnAddVendor.Name = "btnAddVendor"
        Me.btnAddVendor.Size = New System.Drawing.Size(180, 25)
        Me.btnAddVendor.TabIndex = 9
        Me.btnAddVendor.Text = "Add"
        Me.btnAddVendor.UseVisualStyleBackColor = False
        '
        'txtWebsite
        '
        Me.txtWebsite.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.txtWebsite.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtWebsite.Location = New System.Drawing.Point(773, 102)
        Me.txtWebsite.MaxLength = 50
        Me.txtWebsite.Name = "txtWebsite"
        Me.txtWebsite.Size = New System.Drawing.Size(180, 22)
        Me.txtWebsite.TabIndex = 8
        '
        'txtFaxNo
        '
        Me.txtFaxNo.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.txtFaxNo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFaxNo.Location = New System.Drawing.Point(458, 129)
        Me.txtFaxNo.MaxLength = 20
        Me.txtFaxNo.Name = "txtFaxNo"
        Me.txtFaxNo.Size = New System.Drawing.Size(180, 22)
        Me.txtFaxNo.TabIndex = 6
        '
        'txtAccountNo
        '
        Me.txtAccountNo.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.txtAccountNo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAccountNo.Location = New System.Drawing.Point(458, 73)
        Me.txtAccountNo.MaxLength = 35
        Me.txtAccountNo.Name = "txtAccountNo"
        Me.txtAccountNo.Size = New System.Drawing.Size(180, 22)
        Me.txtAccountNo.TabIndex = 4
        '
        'fldVendorID
        '
        Me.fldVendorID.AutoSize = True
        Me.fldVendorID.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fldVendorID.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldVendorID.Location = New System.Drawing.Point(131, 49)
        Me.fldVendorID.Name = "fldVendorID"
        Me.fldVendorID.Size = New System.Drawing.Size(21, 14)
        Me.fldVendorID.TabIndex = 157
        Me.fldVendorID.Text = "00"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(350, 105)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(104, 14)
        Me.Label11.TabIndex = 151
        Me.Label11.Text = "Company Contact"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(33, 133)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(91, 14)
        Me.Label6.TabIndex = 156
        Me.Label6.Text = "Owner Contact"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(678, 105)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(84, 14)
        Me.Label10.TabIndex = 150
        Me.Label10.Text = "Website/Email"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(33, 105)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(79, 14)
        Me.Label5.TabIndex = 155
        Me.Label5.Text = "Owner Name"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(350, 133)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(79, 14)
        Me.Label9.TabIndex = 149
        Me.Label9.Text = "Company Fax"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(33, 77)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(92, 14)
        Me.Label4.TabIndex = 154
        Me.Label4.Text = "Company Name"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(350, 77)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(74, 14)
        Me.Label7.TabIndex = 148
        Me.Label7.Text = "Bank / AC #"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(33, 49)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(73, 14)
        Me.Label12.TabIndex = 153
        Me.Label12.Text = "Company ID"
        '
        'lblHead
        '
        Me.lblHead.AutoSize = True
        Me.lblHead.Font = New System.Drawing.Font("Segoe UI Semibold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHead.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.lblHead.Location = New System.Drawing.Point(9, 15)
        Me.lblHead.Name = "lblHead"
        Me.lblHead.Size = New System.Drawing.Size(98, 21)
        Me.lblHead.TabIndex = 152
        Me.lblHead.Text = "Add Vendor"
        '
        'dgvVendor
        '
        Me.dgvVendor.AllowUserToAddRows = False
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.GhostWhite
        Me.dgvVendor.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle3
        Me.dgvVendor.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvVendor.AutoGenerateColumns = False
        Me.dgvVendor.BackgroundColor = System.Drawing.SystemColors.ButtonHighlight
        Me.dgvVendor.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dgvVendor.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.RaisedHorizontal
        Me.dgvVendor.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.dgvVendor.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvVendor.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CIDDataGridViewTextBoxColumn, Me.CompanyNameDataGridViewTextBoxColumn, Me.FldOwnerNameDataGridViewTextBoxColumn, Me.FldOwnerMobileDataGridViewTextBoxColumn, Me.FldAccountNoDataGridViewTextBoxColumn, Me.FldTelDataGridViewTextBoxColumn, Me.FldFaxDataGridViewTextBoxColumn, Me.FldCityDataGridViewTextBoxColumn, Me.FldWebDataGridViewTextBoxColumn})
        Me.dgvVendor.DataSource = Me.VendorInfoBindingSource
        Me.dgvVendor.Location = New System.Drawing.Point(5, 209)
        Me.dgvVendor.Name = "dgvVendor"
        Me.dgvVendor.ReadOnly = True
        Me.dgvVendor.RowHeadersVisible = False
        Me.dgvVendor.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dgvVendor.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvVendor.Size = New System.Drawing.Size(976, 339)
        Me.dgvVendor.TabIndex = 162
        Me.dgvVendor.TabStop = False
        '
        'CIDDataGridViewTextBoxColumn
        '
        Me.CIDDataGridViewTextBoxColumn.DataPropertyName = "CID"
        Me.CIDDataGridViewTextBoxColumn.HeaderText = "ID"
        Me.CIDDataGridViewTextBoxColumn.Name = "CIDDataGridViewTextBoxColumn"
        Me.CIDDataGridViewTextBoxColumn.ReadOnly = True
        Me.CIDDataGridViewTextBoxColumn.Width = 50
        '
        'CompanyNameDataGridViewTextBoxColumn
        '
        Me.CompanyNameDataGridViewTextBoxColumn.DataPropertyName = "CompanyName"
        Me.CompanyNameDataGridViewTextBoxColumn.HeaderText = "Vendor"
        Me.CompanyNameDataGridViewTextBoxColumn.Name = "CompanyNameDataGridViewTextBoxColumn"
        Me.CompanyNameDataGridViewTextBoxColumn.ReadOnly = True
        Me.CompanyNameDataGridViewTextBoxColumn.ToolTipText = "Click to edit Vendor info"
        Me.CompanyNameDataGridViewTextBoxColumn.Width = 150
        '
        'FldOwnerNameDataGridViewTextBoxColumn
        '
        Me.FldOwnerNameDataGridViewTextBoxColumn.DataPropertyName = "fldOwnerName"
        Me.FldOwnerNameDataGridViewTextBoxColumn.HeaderText = "Owner"
        Me.FldOwnerNameDataGridViewTextBoxColumn.Name = "FldOwnerNameDataGridViewTextBoxColumn"
        Me.FldOwnerNameDataGridViewTextBoxColumn.ReadOnly = True
        Me.FldOwnerNameDataGridViewTextBoxColumn.Width = 140
        '
        'FldOwnerMobileDataGridViewTextBoxColumn
        '
        Me.FldOwnerMobileDataGridViewTextBoxColumn.DataPropertyName = "fldOwnerMobile"
        Me.FldOwnerMobileDataGridViewTextBoxColumn.HeaderText = "Contact"
        Me.FldOwnerMobileDataGridViewTextBoxColumn.Name = "FldOwnerMobileDataGridViewTextBoxColumn"
        Me.FldOwnerMobileDataGridViewTextBoxColumn.ReadOnly = True
        '
        'FldAccountNoDataGridViewTextBoxColumn
        '
        Me.FldAccountNoDataGridViewTextBoxColumn.DataPropertyName = "fldAccountNo"
        Me.FldAccountNoDataGridViewTextBoxColumn.HeaderText = "Account #"
        Me.FldAccountNoDataGridViewTextBoxColumn.Name = "FldAccountNoDataGridViewTextBoxColumn"
        Me.FldAccountNoDataGridViewTextBoxColumn.ReadOnly = True
        '
        'FldTelDataGridViewTextBoxColumn
        '
        Me.FldTelDataGridViewTextBoxColumn.DataPropertyName = "fldTel"
        Me.FldTelDataGridViewTextBoxColumn.HeaderText = "Telephone"
        Me.FldTelDataGridViewTextBoxColumn.Name = "FldTelDataGridViewTextBoxColumn"
        Me.FldTelDataGridViewTextBoxColumn.ReadOnly = True
        '
        'FldFaxDataGridViewTextBoxColumn
        '
        Me.FldFaxDataGridViewTextBoxColumn.DataPropertyName = "fldFax"
        Me.FldFaxDataGridViewTextBoxColumn.HeaderText = "Fax"
        Me.FldFaxDataGridViewTextBoxColumn.Name = "FldFaxDataGridViewTextBoxColumn"
        Me.FldFaxDataGridViewTextBoxColumn.ReadOnly = True
        '
        'FldCityDataGridViewTextBoxColumn
        '
        Me.FldCityDataGridViewTextBoxColumn.DataPropertyName = "fldCity"
        Me.FldCityDataGridViewTextBoxColumn.HeaderText = "City"
        Me.FldCityDataGridViewTextBoxColumn.Name = "FldCityDataGridViewTextBoxColumn"
        Me.FldCityDataGridViewTextBoxColumn.ReadOnly = True
        '
        'FldWebDataGridViewTextBoxColumn
        '
        Me.FldWebDataGridViewTextBoxColumn.DataPropertyName = "fldWeb"
        Me.FldWebDataGridViewTextBoxColumn.HeaderText = "Website"
        Me.FldWebDataGridViewTextBoxColumn.Name = "FldWebDataGridViewTextBoxColumn"
        Me.FldWebDataGridViewTextBoxColumn.ReadOnly = True
        Me.FldWebDataGridViewTextBoxColumn.Width = 130
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.dgvCustomers)
        Me.TabPage2.Controls.Add(Me.Label17)
        Me.TabPage2.Controls.Add(Me.txtCustContact)
        Me.TabPage2.Controls.Add(Me.Label18)
        Me.TabPage2.Controls.Add(Me.lblValidationCust)
        Me.TabPage2.Controls.Add(Me.Label20)
        Me.TabPage2.Controls.Add(Me.Label21)
        Me.TabPage2.Controls.Add(Me.txtCustCity)
        Me.TabPage2.Controls.Add(Me.Label22)
        Me.TabPage2.Controls.Add(Me.txtCustomerName)
        Me.TabPage2.Controls.Add(Me.btnAddCustomer)
        Me.TabPage2.Controls.Add(Me.txtCustEmail)
        Me.TabPage2.Controls.Add(Me.txtCustFax)
        Me.TabPage2.Controls.Add(Me.txtCustAcc)
        Me.TabPage2.Controls.Add(Me.fldCustomerID)
        Me.TabPage2.Controls.Add(Me.Label23)
        Me.TabPage2.Controls.Add(Me.Label24)
        Me.TabPage2.Controls.Add(Me.Label25)
        Me.TabPage2.Controls.Add(Me.Label26)
        Me.TabPage2.Controls.Add(Me.Label27)
        Me.TabPage2.Controls.Add(Me.Label28)
        Me.TabPage2.Controls.Add(Me.lblCustHead)
        Me.TabPage2.ImageIndex = 1
        Me.TabPage2.Location = New System.Drawing.Point(4, 29)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(986, 553)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "  Customers"
        Me.TabPage2.ToolTipText = "Add, update customers"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'dgvCustomers
        '
        Me.dgvCustomers.AllowUserToAddRows = False
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.GhostWhite
        Me.dgvCustomers.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle4
        Me.dgvCustomers.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvCustomers.AutoGenerateColumns = False
        Me.dgvCustomers.BackgroundColor = System.Drawing.SystemColors.ButtonHighlight
        Me.dgvCustomers.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dgvCustomers.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.RaisedHorizontal
        Me.dgvCustomers.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.dgvCustomers.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvCustomers.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CustomerIDDataGridViewTextBoxColumn, Me.NameDataGridViewTextBoxColumn, Me.AccountNoDataGridViewTextBoxColumn, Me.ContactDataGridViewTextBoxColumn, Me.FaxNoDataGridViewTextBoxColumn, Me.CityDataGridViewTextBoxColumn, Me.WebsiteDataGridViewTextBoxColumn})
        Me.dgvCustomers.DataSource = Me.CustomersBindingSource
        Me.dgvCustomers.Location = New System.Drawing.Point(4, 180)
        Me.dgvCustomers.Name = "dgvCustomers"
        Me.dgvCustomers.ReadOnly = True
        Me.dgvCustomers.RowHeadersVisible = False
        Me.dgvCustomers.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dgvCustomers.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvCustomers.Size = New System.Drawing.Size(977, 368)
        Me.dgvCustomers.TabIndex = 160
        Me.dgvCustomers.TabStop = False
        '
        'CustomerIDDataGridViewTextBoxColumn
        '
        Me.CustomerIDDataGridViewTextBoxColumn.DataPropertyName = "CustomerID"
        Me.CustomerIDDataGridViewTextBoxColumn.HeaderText = "ID"
        Me.CustomerIDDataGridViewTextBoxColumn.Name = "CustomerIDDataGridViewTextBoxColumn"
        Me.CustomerIDDataGridViewTextBoxColumn.ReadOnly = True
        '
        'NameDataGridViewTextBoxColumn
        '
        Me.NameDataGridViewTextBoxColumn.DataPropertyName = "Name"
        Me.NameDataGridViewTextBoxColumn.HeaderText = "Name"
        Me.NameDataGridViewTextBoxColumn.Name = "NameDataGridViewTextBoxColumn"
        Me.NameDataGridViewTextBoxColumn.ReadOnly = True
        Me.NameDataGridViewTextBoxColumn.Width = 250
        '
        'AccountNoDataGridViewTextBoxColumn
        '
        Me.AccountNoDataGridViewTextBoxColumn.DataPropertyName = "AccountNo"
        Me.AccountNoDataGridViewTextBoxColumn.HeaderText = "Account #"
        Me.AccountNoDataGridViewTextBoxColumn.Name = "AccountNoDataGridViewTextBoxColumn"
        Me.AccountNoDataGridViewTextBoxColumn.ReadOnly = True
        Me.AccountNoDataGridViewTextBoxColumn.Width = 150
        '
        'ContactDataGridViewTextBoxColumn
        '
        Me.ContactDataGridViewTextBoxColumn.DataPropertyName = "Contact"
        Me.ContactDataGridViewTextBoxColumn.HeaderText = "Contact #"
        Me.ContactDataGridViewTextBoxColumn.Name = "ContactDataGridViewTextBoxColumn"
        Me.ContactDataGridViewTextBoxColumn.ReadOnly = True
        '
        'FaxNoDataGridViewTextBoxColumn
        '
        Me.FaxNoDataGridViewTextBoxColumn.DataPropertyName = "FaxNo"
        Me.FaxNoDataGridViewTextBoxColumn.HeaderText = "Fax #"
        Me.FaxNoDataGridViewTextBoxColumn.Name = "FaxNoDataGridViewTextBoxColumn"
        Me.FaxNoDataGridViewTextBoxColumn.ReadOnly = True
        '
        'CityDataGridViewTextBoxColumn
        '
        Me.CityDataGridViewTextBoxColumn.DataPropertyName = "City"
        Me.CityDataGridViewTextBoxColumn.HeaderText = "City"
        Me.CityDataGridViewTextBoxColumn.Name = "CityDataGridViewTextBoxColumn"
        Me.CityDataGridViewTextBoxColumn.ReadOnly = True
        '
        'WebsiteDataGridViewTextBoxColumn
        '
        Me.WebsiteDataGridViewTextBoxColumn.DataPropertyName = "Website"
        Me.WebsiteDataGridViewTextBoxColumn.HeaderText = "Website"
        Me.WebsiteDataGridViewTextBoxColumn.Name = "WebsiteDataGridViewTextBoxColumn"
        Me.WebsiteDataGridViewTextBoxColumn.ReadOnly = True
        Me.WebsiteDataGridViewTextBoxColumn.Width = 150
        '
        'CustomersBindingSource
        '
        Me.CustomersBindingSource.DataMember = "Customers"
        Me.CustomersBindingSource.DataSource = Me.DbRalviNexDataSet
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Segoe UI Semibold", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.Label17.Location = New System.Drawing.Point(118, 147)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(256, 19)
        Me.Label17.TabIndex = 159
        Me.Label17.Text = "- Click to Update customer information"
        '
        'txtCustContact
        '
        Me.txtCustContact.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.txtCustContact.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCustContact.Location = New System.Drawing.Point(134, 101)
        Me.txtCustContact.MaxLength = 30
        Me.txtCustContact.Name = "txtCustContact"
        Me.txtCustContact.Size = New System.Drawing.Size(180, 22)
        Me.txtCustContact.TabIndex = 2
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Segoe UI Semibold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.Label18.Location = New System.Drawing.Point(10, 145)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(110, 21)
        Me.Label18.TabIndex = 158
        Me.Label18.Text = "Customer List"
        '
        'lblValidationCust
        '
        Me.lblValidationCust.AutoSize = True
        Me.lblValidationCust.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblValidationCust.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblValidationCust.Location = New System.Drawing.Point(728, 10)
        Me.lblValidationCust.Name = "lblValidationCust"
        Me.lblValidationCust.Size = New System.Drawing.Size(248, 19)
        Me.lblValidationCust.TabIndex = 157
        Me.lblValidationCust.Text = "* Please Enter required information !"
        Me.lblValidationCust.Visible = False
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label20.Location = New System.Drawing.Point(320, 71)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(13, 17)
        Me.Label20.TabIndex = 156
        Me.Label20.Text = "*"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label21.Location = New System.Drawing.Point(320, 101)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(13, 17)
        Me.Label21.TabIndex = 154
        Me.Label21.Text = "*"
        '
        'txtCustCity
        '
        Me.txtCustCity.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.txtCustCity.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCustCity.Location = New System.Drawing.Point(774, 74)
        Me.txtCustCity.MaxLength = 40
        Me.txtCustCity.Name = "txtCustCity"
        Me.txtCustCity.Size = New System.Drawing.Size(180, 22)
        Me.txtCustCity.TabIndex = 5
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(679, 74)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(27, 14)
        Me.Label22.TabIndex = 153
        Me.Label22.Text = "City"
        '
        'txtCustomerName
        '
        Me.txtCustomerName.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.txtCustomerName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCustomerName.Location = New System.Drawing.Point(134, 73)
        Me.txtCustomerName.MaxLength = 255
        Me.txtCustomerName.Name = "txtCustomerName"
        Me.txtCustomerName.Size = New System.Drawing.Size(180, 22)
        Me.txtCustomerName.TabIndex = 1
        '
        'btnAddCustomer
        '
        Me.btnAddCustomer.BackColor = System.Drawing.Color.LightGray
        Me.btnAddCustomer.FlatAppearance.BorderSize = 0
        Me.btnAddCustomer.FlatAppearance.MouseDownBackColor = System.Drawing.Color.WhiteSmoke
        Me.btnAddCustomer.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.btnAddCustomer.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAddCustomer.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAddCustomer.ForeColor = System.Drawing.SystemColors.WindowFrame
        Me.btnAddCustomer.Location = New System.Drawing.Point(774, 129)
        Me.btnAddCustomer.Name = "btnAddCustomer"
        Me.btnAddCustomer.Size = New System.Drawing.Size(180, 26)
        Me.btnAddCustomer.TabIndex = 7
        Me.btnAddCustomer.Text = "Add"
        Me.btnAddCustomer.UseVisualStyleBackColor = False
        '
        'txtCustEmail
        '
        Me.txtCustEmail.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.txtCustEmail.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCustEmail.Location = New System.Drawing.Point(774, 102)
        Me.txtCustEmail.MaxLength = 40
        Me.txtCustEmail.Name = "txtCustEmail"
        Me.txtCustEmail.Size = New System.Drawing.Size(180, 22)
        Me.txtCustEmail.TabIndex = 6
        '
        'txtCustFax
        '
        Me.txtCustFax.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.txtCustFax.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCustFax.Location = New System.Drawing.Point(458, 101)
        Me.txtCustFax.MaxLength = 30
        Me.txtCustFax.Name = "txtCustFax"
        Me.txtCustFax.Size = New System.Drawing.Size(180, 22)
        Me.txtCustFax.TabIndex = 4
        '
        'txtCustAcc
        '
        Me.txtCustAcc.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.txtCustAcc.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCustAcc.Location = New System.Drawing.Point(458, 73)
        Me.txtCustAcc.MaxLength = 40
        Me.txtCustAcc.Name = "txtCustAcc"
        Me.txtCustAcc.Size = New System.Drawing.Size(180, 22)
        Me.txtCustAcc.TabIndex = 3
        '
        'fldCustomerID
        '
        Me.fldCustomerID.AutoSize = True
        Me.fldCustomerID.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fldCustomerID.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCustomerID.Location = New System.Drawing.Point(131, 49)
        Me.fldCustomerID.Name = "fldCustomerID"
        Me.fldCustomerID.Size = New System.Drawing.Size(21, 14)
        Me.fldCustomerID.TabIndex = 152
        Me.fldCustomerID.Text = "00"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(33, 102)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(63, 14)
        Me.Label23.TabIndex = 151
        Me.Label23.Text = "Contact #"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(679, 102)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(34, 14)
        Me.Label24.TabIndex = 147
        Me.Label24.Text = "Email"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(350, 102)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(38, 14)
        Me.Label25.TabIndex = 146
        Me.Label25.Text = "Fax #"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(33, 76)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(38, 14)
        Me.Label26.TabIndex = 150
        Me.Label26.Text = "Name"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(350, 75)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(66, 14)
        Me.Label27.TabIndex = 145
        Me.Label27.Text = "Account #"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(33, 49)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(75, 14)
        Me.Label28.TabIndex = 149
        Me.Label28.Text = "Customer ID"
        '
        'lblCustHead
        '
        Me.lblCustHead.AutoSize = True
        Me.lblCustHead.Font = New System.Drawing.Font("Segoe UI Semibold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCustHead.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.lblCustHead.Location = New System.Drawing.Point(10, 15)
        Me.lblCustHead.Name = "lblCustHead"
        Me.lblCustHead.Size = New System.Drawing.Size(116, 21)
        Me.lblCustHead.TabIndex = 148
        Me.lblCustHead.Text = "Add Customer"
        '
        'CustomersTableAdapter
        '
        Me.CustomersTableAdapter.ClearBeforeFill = True
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "meeting_group_forum_folder_person_customer_user_face.png")
        Me.ImageList1.Images.SetKeyName(1, "money.png")
        '
        'venderForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.ClientSize = New System.Drawing.Size(994, 670)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Panel2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "venderForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Corvano Point of Sale - Add/Update Vendor"
        CType(Me.VendorInfoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DbRalviNexDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        CType(Me.dgvVendor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        CType(Me.dgvCustomers, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CustomersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DbRalviNexDataSet As RalviNex.dbRalviNexDataSet
    Friend WithEvents VendorInfoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents VendorInfoTableAdapter As RalviNex.dbRalviNexDataSetTableAdapters.VendorInfoTableAdapter
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents btnReset As System.Windows.Forms.Button
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents txtOwnerCont As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents lblValidation As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtCity As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtVendorName As System.Windows.Forms.TextBox
    Friend WithEvents txtOwnerName As System.Windows.Forms.TextBox
    Friend WithEvents txtContact As System.Windows.Forms.TextBox
    Friend WithEvents btnAddVendor As System.Windows.Forms.Button
    Friend WithEvents txtWebsite As System.Windows.Forms.TextBox
    Friend WithEvents txtFaxNo As System.Windows.Forms.TextBox
    Friend WithEvents txtAccountNo As System.Windows.Forms.TextBox
    Friend WithEvents fldVendorID As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents lblHead As System.Windows.Forms.Label
    Friend WithEvents dgvVendor As System.Windows.Forms.DataGridView
    Friend WithEvents CIDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CompanyNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FldOwnerNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FldOwnerMobileDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FldAccountNoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FldTelDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FldFaxDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FldCityDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FldWebDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents txtCustContact As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents lblValidationCust As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents txtCustCity As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents txtCustomerName As System.Windows.Forms.TextBox
    Friend WithEvents btnAddCustomer As System.Windows.Forms.Button
    Friend WithEvents txtCustEmail As System.Windows.Forms.TextBox
    Friend WithEvents txtCustFax As System.Windows.Forms.TextBox
    Friend WithEvents txtCustAcc As System.Windows.Forms.TextBox
    Friend WithEvents fldCustomerID As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents lblCustHead As System.Windows.Forms.Label
    Friend WithEvents CustomersBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CustomersTableAdapter As RalviNex.dbRalviNexDataSetTableAdapters.CustomersTableAdapter
    Friend WithEvents dgvCustomers As System.Windows.Forms.DataGridView
    Friend WithEvents CustomerIDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AccountNoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ContactDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FaxNoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CityDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents WebsiteDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
End Class
