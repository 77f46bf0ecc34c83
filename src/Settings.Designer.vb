<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Settings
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Settings))
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.tabCompInfo = New System.Windows.Forms.TabPage
        Me.lblHead = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.picBoxCompLogo = New System.Windows.Forms.PictureBox
        Me.txtWebsite = New System.Windows.Forms.TextBox
        Me.BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DbRalviNexDataSet = New RalviNex.dbRalviNexDataSet
        Me.txtEmail = New System.Windows.Forms.TextBox
        Me.txtFax = New System.Windows.Forms.TextBox
        Me.txtContact2 = New System.Windows.Forms.TextBox
        Me.txtContact1 = New System.Windows.Forms.TextBox
        Me.txtCity = New System.Windows.Forms.TextBox
        Me.txtAddress = New System.Windows.Forms.TextBox
        Me.txtName = New System.Windows.Forms.TextBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.btnSave = New System.Windows.Forms.Button
        Me.btnEdit = New System.Windows.Forms.Button
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.tabUserInfo = New System.Windows.Forms.TabPage
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.comboBoxUsrList = New System.Windows.Forms.ComboBox
        Me.UserInfoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.lblHeadUser = New System.Windows.Forms.Label
        Me.lblStatus = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label67 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.comboBoxRole = New System.Windows.Forms.ComboBox
        Me.lblUserID = New System.Windows.Forms.Label
        Me.txtUsrConfPwd = New System.Windows.Forms.TextBox
        Me.txtUsrPwd = New System.Windows.Forms.TextBox
        Me.txtUsrEmail = New System.Windows.Forms.TextBox
        Me.txtUsrMobile = New System.Windows.Forms.TextBox
        Me.txtUsrLoginId = New System.Windows.Forms.TextBox
        Me.txtUsername = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.btnSaveUser = New System.Windows.Forms.Button
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.tabOptions = New System.Windows.Forms.TabPage
        Me.btnSaveNote = New System.Windows.Forms.Button
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.txtInvoiceNote = New System.Windows.Forms.TextBox
        Me.lblHeadOptions = New System.Windows.Forms.Label
        Me.btnSaveOptions = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.rbtnBlankHalfPage = New System.Windows.Forms.RadioButton
        Me.rbtnReceipt = New System.Windows.Forms.RadioButton
        Me.rbtnHalfPage = New System.Windows.Forms.RadioButton
        Me.rbtnFullPage = New System.Windows.Forms.RadioButton
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.Label56 = New System.Windows.Forms.Label
        Me.Label62 = New System.Windows.Forms.Label
        Me.btnClose = New System.Windows.Forms.Button
        Me.btnReset = New System.Windows.Forms.Button
        Me.CompanyInfoTableAdapter = New RalviNex.dbRalviNexDataSetTableAdapters.CompanyInfoTableAdapter
        Me.TableAdapterManager = New RalviNex.dbRalviNexDataSetTableAdapters.TableAdapterManager
        Me.UserInfoTableAdapter = New RalviNex.dbRalviNexDataSetTableAdapters.UserInfoTableAdapter
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.tabCompInfo.SuspendLayout()
        CType(Me.picBoxCompLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DbRalviNexDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.tabUserInfo.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.UserInfoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabOptions.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.SuspendLayout()
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'tabCompInfo
        '
        Me.tabCompInfo.AutoScroll = True
        Me.tabCompInfo.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.tabCompInfo.Controls.Add(Me.lblHead)
        Me.tabCompInfo.Controls.Add(Me.Label25)
        Me.tabCompInfo.Controls.Add(Me.Label24)
        Me.tabCompInfo.Controls.Add(Me.Label22)
        Me.tabCompInfo.Controls.Add(Me.Label8)
        Me.tabCompInfo.Controls.Add(Me.picBoxCompLogo)
        Me.tabCompInfo.Controls.Add(Me.txtWebsite)
        Me.tabCompInfo.Controls.Add(Me.txtEmail)
        Me.tabCompInfo.Controls.Add(Me.txtFax)
        Me.tabCompInfo.Controls.Add(Me.txtContact2)
        Me.tabCompInfo.Controls.Add(Me.txtContact1)
        Me.tabCompInfo.Controls.Add(Me.txtCity)
        Me.tabCompInfo.Controls.Add(Me.txtAddress)
        Me.tabCompInfo.Controls.Add(Me.txtName)
        Me.tabCompInfo.Controls.Add(Me.Label16)
        Me.tabCompInfo.Controls.Add(Me.btnSave)
        Me.tabCompInfo.Controls.Add(Me.btnEdit)
        Me.tabCompInfo.Controls.Add(Me.Label7)
        Me.tabCompInfo.Controls.Add(Me.Label6)
        Me.tabCompInfo.Controls.Add(Me.Label5)
        Me.tabCompInfo.Controls.Add(Me.Label4)
        Me.tabCompInfo.Controls.Add(Me.Label3)
        Me.tabCompInfo.Controls.Add(Me.Label2)
        Me.tabCompInfo.Controls.Add(Me.Label1)
        Me.tabCompInfo.ImageIndex = 0
        Me.tabCompInfo.Location = New System.Drawing.Point(4, 29)
        Me.tabCompInfo.Name = "tabCompInfo"
        Me.tabCompInfo.Padding = New System.Windows.Forms.Padding(3)
        Me.tabCompInfo.Size = New System.Drawing.Size(412, 447)
        Me.tabCompInfo.TabIndex = 0
        Me.tabCompInfo.Text = "  Company"
        Me.tabCompInfo.ToolTipText = "Update company information"
        '
        'lblHead
        '
        Me.lblHead.AutoSize = True
        Me.lblHead.Font = New System.Drawing.Font("Segoe UI Semibold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHead.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.lblHead.Location = New System.Drawing.Point(11, 10)
        Me.lblHead.Name = "lblHead"
        Me.lblHead.Size = New System.Drawing.Size(173, 21)
        Me.lblHead.TabIndex = 182
        Me.lblHead.Text = "Enter Company details"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(48, 332)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(86, 12)
        Me.Label25.TabIndex = 181
        Me.Label25.Text = "max res. 600 x 300"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(48, 320)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(74, 12)
        Me.Label24.TabIndex = 180
        Me.Label24.Text = "max size 500 kb"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label22.Location = New System.Drawing.Point(353, 54)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(13, 17)
        Me.Label22.TabIndex = 179
        Me.Label22.Text = "*"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(47, 304)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(88, 14)
        Me.Label8.TabIndex = 21
        Me.Label8.Text = "Company Logo"
        '
        'picBoxCompLogo
        '
        Me.picBoxCompLogo.BackColor = System.Drawing.SystemColors.Info
        Me.picBoxCompLogo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picBoxCompLogo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picBoxCompLogo.InitialImage = CType(resources.GetObject("picBoxCompLogo.InitialImage"), System.Drawing.Image)
        Me.picBoxCompLogo.Location = New System.Drawing.Point(147, 303)
        Me.picBoxCompLogo.Name = "picBoxCompLogo"
        Me.picBoxCompLogo.Size = New System.Drawing.Size(200, 100)
        Me.picBoxCompLogo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picBoxCompLogo.TabIndex = 20
        Me.picBoxCompLogo.TabStop = False
        '
        'txtWebsite
        '
        Me.txtWebsite.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.txtWebsite.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtWebsite.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource1, "Website", True))
        Me.txtWebsite.Enabled = False
        Me.txtWebsite.Location = New System.Drawing.Point(147, 272)
        Me.txtWebsite.MaxLength = 255
        Me.txtWebsite.Name = "txtWebsite"
        Me.txtWebsite.Size = New System.Drawing.Size(200, 22)
        Me.txtWebsite.TabIndex = 8
        '
        'BindingSource1
        '
        Me.BindingSource1.DataMember = "CompanyInfo"
        Me.BindingSource1.DataSource = Me.DbRalviNexDataSet
        '
        'DbRalviNexDataSet
        '
        Me.DbRalviNexDataSet.DataSetName = "dbRalviNexDataSet"
        Me.DbRalviNexDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'txtEmail
        '
        Me.txtEmail.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.txtEmail.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtEmail.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource1, "Email", True))
        Me.txtEmail.Enabled = False
        Me.txtEmail.Location = New System.Drawing.Point(147, 244)
        Me.txtEmail.MaxLength = 255
        Me.txtEmail.Name = "txtEmail"
        Me.txtEmail.Size = New System.Drawing.Size(200, 22)
        Me.txtEmail.TabIndex = 7
        '
        'txtFax
        '
        Me.txtFax.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.txtFax.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFax.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource1, "FaxNumber", True))
        Me.txtFax.Enabled = False
        Me.txtFax.Location = New System.Drawing.Point(147, 216)
        Me.txtFax.MaxLength = 255
        Me.txtFax.Name = "txtFax"
        Me.txtFax.Size = New System.Drawing.Size(200, 22)
        Me.txtFax.TabIndex = 6
        '
        'txtContact2
        '
        Me.txtContact2.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.txtContact2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtContact2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource1, "Contact2", True))
        Me.txtContact2.Enabled = False
        Me.txtContact2.Location = New System.Drawing.Point(147, 188)
        Me.txtContact2.MaxLength = 255
        Me.txtContact2.Name = "txtContact2"
        Me.txtContact2.Size = New System.Drawing.Size(200, 22)
        Me.txtContact2.TabIndex = 5
        '
        'txtContact1
        '
        Me.txtContact1.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.txtContact1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtContact1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource1, "Contact1", True))
        Me.txtContact1.Enabled = False
        Me.txtContact1.Location = New System.Drawing.Point(147, 160)
        Me.txtContact1.MaxLength = 255
        Me.txtContact1.Name = "txtContact1"
        Me.txtContact1.Size = New System.Drawing.Size(200, 22)
        Me.txtContact1.TabIndex = 4
        '
        'txtCity
        '
        Me.txtCity.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.txtCity.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCity.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource1, "City", True))
        Me.txtCity.Enabled = False
        Me.txtCity.Location = New System.Drawing.Point(147, 132)
        Me.txtCity.MaxLength = 255
        Me.txtCity.Name = "txtCity"
        Me.txtCity.Size = New System.Drawing.Size(200, 22)
        Me.txtCity.TabIndex = 3
        '
        'txtAddress
        '
        Me.txtAddress.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.txtAddress.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAddress.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource1, "Address", True))
        Me.txtAddress.Enabled = False
        Me.txtAddress.Location = New System.Drawing.Point(147, 79)
        Me.txtAddress.MaxLength = 255
        Me.txtAddress.Multiline = True
        Me.txtAddress.Name = "txtAddress"
        Me.txtAddress.Size = New System.Drawing.Size(200, 50)
        Me.txtAddress.TabIndex = 2
        '
        'txtName
        '
        Me.txtName.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.txtName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtName.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource1, "CompanyName", True))
        Me.txtName.Enabled = False
        Me.txtName.Location = New System.Drawing.Point(147, 51)
        Me.txtName.MaxLength = 255
        Me.txtName.Name = "txtName"
        Me.txtName.Size = New System.Drawing.Size(200, 22)
        Me.txtName.TabIndex = 1
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(47, 276)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(52, 14)
        Me.Label16.TabIndex = 19
        Me.Label16.Text = "Website"
        '
        'btnSave
        '
        Me.btnSave.BackColor = System.Drawing.Color.LightGray
        Me.btnSave.FlatAppearance.MouseDownBackColor = System.Drawing.Color.WhiteSmoke
        Me.btnSave.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.btnSave.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSave.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSave.ForeColor = System.Drawing.SystemColors.WindowFrame
        Me.btnSave.Location = New System.Drawing.Point(147, 410)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(200, 25)
        Me.btnSave.TabIndex = 9
        Me.btnSave.Text = "Save"
        Me.btnSave.UseVisualStyleBackColor = False
        '
        'btnEdit
        '
        Me.btnEdit.BackColor = System.Drawing.Color.LightGray
        Me.btnEdit.FlatAppearance.BorderSize = 0
        Me.btnEdit.FlatAppearance.MouseDownBackColor = System.Drawing.Color.WhiteSmoke
        Me.btnEdit.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.btnEdit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnEdit.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnEdit.ForeColor = System.Drawing.SystemColors.WindowFrame
        Me.btnEdit.Location = New System.Drawing.Point(297, 10)
        Me.btnEdit.Name = "btnEdit"
        Me.btnEdit.Size = New System.Drawing.Size(50, 24)
        Me.btnEdit.TabIndex = 10
        Me.btnEdit.Text = "Edit"
        Me.btnEdit.UseVisualStyleBackColor = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(47, 248)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(34, 14)
        Me.Label7.TabIndex = 12
        Me.Label7.Text = "Email"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(47, 220)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(25, 14)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "Fax"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(47, 192)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(84, 14)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "Contact No. 2"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(47, 164)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(73, 14)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Contact No."
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(47, 137)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(27, 14)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "City"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(47, 81)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(50, 14)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Address"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(47, 55)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(92, 14)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Company Name"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.tabCompInfo)
        Me.TabControl1.Controls.Add(Me.tabUserInfo)
        Me.TabControl1.Controls.Add(Me.tabOptions)
        Me.TabControl1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl1.HotTrack = True
        Me.TabControl1.ImageList = Me.ImageList1
        Me.TabControl1.ItemSize = New System.Drawing.Size(120, 25)
        Me.TabControl1.Location = New System.Drawing.Point(0, 81)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(420, 480)
        Me.TabControl1.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.TabControl1.TabIndex = 0
        '
        'tabUserInfo
        '
        Me.tabUserInfo.Controls.Add(Me.GroupBox2)
        Me.tabUserInfo.Controls.Add(Me.lblHeadUser)
        Me.tabUserInfo.Controls.Add(Me.lblStatus)
        Me.tabUserInfo.Controls.Add(Me.Label21)
        Me.tabUserInfo.Controls.Add(Me.Label67)
        Me.tabUserInfo.Controls.Add(Me.Label17)
        Me.tabUserInfo.Controls.Add(Me.Label19)
        Me.tabUserInfo.Controls.Add(Me.Label20)
        Me.tabUserInfo.Controls.Add(Me.Label9)
        Me.tabUserInfo.Controls.Add(Me.comboBoxRole)
        Me.tabUserInfo.Controls.Add(Me.lblUserID)
        Me.tabUserInfo.Controls.Add(Me.txtUsrConfPwd)
        Me.tabUserInfo.Controls.Add(Me.txtUsrPwd)
        Me.tabUserInfo.Controls.Add(Me.txtUsrEmail)
        Me.tabUserInfo.Controls.Add(Me.txtUsrMobile)
        Me.tabUserInfo.Controls.Add(Me.txtUsrLoginId)
        Me.tabUserInfo.Controls.Add(Me.txtUsername)
        Me.tabUserInfo.Controls.Add(Me.Label10)
        Me.tabUserInfo.Controls.Add(Me.btnSaveUser)
        Me.tabUserInfo.Controls.Add(Me.Label11)
        Me.tabUserInfo.Controls.Add(Me.Label12)
        Me.tabUserInfo.Controls.Add(Me.Label13)
        Me.tabUserInfo.Controls.Add(Me.Label14)
        Me.tabUserInfo.Controls.Add(Me.Label15)
        Me.tabUserInfo.Controls.Add(Me.Label18)
        Me.tabUserInfo.ImageIndex = 1
        Me.tabUserInfo.Location = New System.Drawing.Point(4, 29)
        Me.tabUserInfo.Name = "tabUserInfo"
        Me.tabUserInfo.Size = New System.Drawing.Size(412, 447)
        Me.tabUserInfo.TabIndex = 1
        Me.tabUserInfo.Text = "  Users"
        Me.tabUserInfo.ToolTipText = "Add, update users"
        Me.tabUserInfo.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.comboBoxUsrList)
        Me.GroupBox2.Location = New System.Drawing.Point(42, 45)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(328, 62)
        Me.GroupBox2.TabIndex = 185
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "User List - select to view or update"
        '
        'comboBoxUsrList
        '
        Me.comboBoxUsrList.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.comboBoxUsrList.DataSource = Me.UserInfoBindingSource
        Me.comboBoxUsrList.DisplayMember = "UserName"
        Me.comboBoxUsrList.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comboBoxUsrList.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.comboBoxUsrList.FormattingEnabled = True
        Me.comboBoxUsrList.Location = New System.Drawing.Point(10, 24)
        Me.comboBoxUsrList.Name = "comboBoxUsrList"
        Me.comboBoxUsrList.Size = New System.Drawing.Size(297, 22)
        Me.comboBoxUsrList.TabIndex = 181
        Me.comboBoxUsrList.ValueMember = "UserID"
        '
        'UserInfoBindingSource
        '
        Me.UserInfoBindingSource.DataMember = "UserInfo"
        Me.UserInfoBindingSource.DataSource = Me.DbRalviNexDataSet
        '
        'lblHeadUser
        '
        Me.lblHeadUser.AutoSize = True
        Me.lblHeadUser.Font = New System.Drawing.Font("Segoe UI Semibold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHeadUser.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.lblHeadUser.Location = New System.Drawing.Point(11, 10)
        Me.lblHeadUser.Name = "lblHeadUser"
        Me.lblHeadUser.Size = New System.Drawing.Size(137, 21)
        Me.lblHeadUser.TabIndex = 184
        Me.lblHeadUser.Text = "Enter User details"
        '
        'lblStatus
        '
        Me.lblStatus.AutoSize = True
        Me.lblStatus.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatus.ForeColor = System.Drawing.Color.Red
        Me.lblStatus.Location = New System.Drawing.Point(146, 416)
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.Size = New System.Drawing.Size(155, 17)
        Me.lblStatus.TabIndex = 183
        Me.lblStatus.Text = "Passwords don't match!"
        Me.lblStatus.Visible = False
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label21.Location = New System.Drawing.Point(355, 238)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(13, 17)
        Me.Label21.TabIndex = 180
        Me.Label21.Text = "*"
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label67.Location = New System.Drawing.Point(355, 348)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(13, 17)
        Me.Label67.TabIndex = 179
        Me.Label67.Text = "*"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label17.Location = New System.Drawing.Point(355, 210)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(13, 17)
        Me.Label17.TabIndex = 178
        Me.Label17.Text = "*"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label19.Location = New System.Drawing.Point(355, 322)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(13, 17)
        Me.Label19.TabIndex = 177
        Me.Label19.Text = "*"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label20.Location = New System.Drawing.Point(355, 181)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(13, 17)
        Me.Label20.TabIndex = 176
        Me.Label20.Text = "*"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(49, 240)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(30, 14)
        Me.Label9.TabIndex = 41
        Me.Label9.Text = "Role"
        '
        'comboBoxRole
        '
        Me.comboBoxRole.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.comboBoxRole.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comboBoxRole.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.comboBoxRole.FormattingEnabled = True
        Me.comboBoxRole.Items.AddRange(New Object() {"Admin", "General user"})
        Me.comboBoxRole.Location = New System.Drawing.Point(149, 235)
        Me.comboBoxRole.Name = "comboBoxRole"
        Me.comboBoxRole.Size = New System.Drawing.Size(200, 22)
        Me.comboBoxRole.TabIndex = 40
        '
        'lblUserID
        '
        Me.lblUserID.AutoSize = True
        Me.lblUserID.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUserID.ForeColor = System.Drawing.Color.Red
        Me.lblUserID.Location = New System.Drawing.Point(146, 155)
        Me.lblUserID.Name = "lblUserID"
        Me.lblUserID.Size = New System.Drawing.Size(22, 17)
        Me.lblUserID.TabIndex = 39
        Me.lblUserID.Text = "ID"
        '
        'txtUsrConfPwd
        '
        Me.txtUsrConfPwd.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.txtUsrConfPwd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtUsrConfPwd.Location = New System.Drawing.Point(149, 348)
        Me.txtUsrConfPwd.MaxLength = 20
        Me.txtUsrConfPwd.Name = "txtUsrConfPwd"
        Me.txtUsrConfPwd.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtUsrConfPwd.Size = New System.Drawing.Size(200, 22)
        Me.txtUsrConfPwd.TabIndex = 34
        Me.txtUsrConfPwd.UseSystemPasswordChar = True
        '
        'txtUsrPwd
        '
        Me.txtUsrPwd.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.txtUsrPwd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtUsrPwd.Location = New System.Drawing.Point(149, 320)
        Me.txtUsrPwd.MaxLength = 20
        Me.txtUsrPwd.Name = "txtUsrPwd"
        Me.txtUsrPwd.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtUsrPwd.Size = New System.Drawing.Size(200, 22)
        Me.txtUsrPwd.TabIndex = 32
        Me.txtUsrPwd.UseSystemPasswordChar = True
        '
        'txtUsrEmail
        '
        Me.txtUsrEmail.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.txtUsrEmail.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtUsrEmail.Location = New System.Drawing.Point(149, 292)
        Me.txtUsrEmail.MaxLength = 255
        Me.txtUsrEmail.Name = "txtUsrEmail"
        Me.txtUsrEmail.Size = New System.Drawing.Size(200, 22)
        Me.txtUsrEmail.TabIndex = 31
        '
        'txtUsrMobile
        '
        Me.txtUsrMobile.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.txtUsrMobile.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtUsrMobile.Location = New System.Drawing.Point(149, 264)
        Me.txtUsrMobile.MaxLength = 255
        Me.txtUsrMobile.Name = "txtUsrMobile"
        Me.txtUsrMobile.Size = New System.Drawing.Size(200, 22)
        Me.txtUsrMobile.TabIndex = 29
        '
        'txtUsrLoginId
        '
        Me.txtUsrLoginId.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.txtUsrLoginId.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtUsrLoginId.Location = New System.Drawing.Point(149, 207)
        Me.txtUsrLoginId.MaxLength = 20
        Me.txtUsrLoginId.Name = "txtUsrLoginId"
        Me.txtUsrLoginId.Size = New System.Drawing.Size(200, 22)
        Me.txtUsrLoginId.TabIndex = 27
        '
        'txtUsername
        '
        Me.txtUsername.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.txtUsername.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtUsername.Location = New System.Drawing.Point(149, 179)
        Me.txtUsername.MaxLength = 255
        Me.txtUsername.Name = "txtUsername"
        Me.txtUsername.Size = New System.Drawing.Size(200, 22)
        Me.txtUsername.TabIndex = 26
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(49, 352)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(80, 14)
        Me.Label10.TabIndex = 38
        Me.Label10.Text = "Confirm Pwd."
        '
        'btnSaveUser
        '
        Me.btnSaveUser.BackColor = System.Drawing.Color.LightGray
        Me.btnSaveUser.FlatAppearance.MouseDownBackColor = System.Drawing.Color.WhiteSmoke
        Me.btnSaveUser.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.btnSaveUser.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSaveUser.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSaveUser.ForeColor = System.Drawing.SystemColors.WindowFrame
        Me.btnSaveUser.Location = New System.Drawing.Point(149, 379)
        Me.btnSaveUser.Name = "btnSaveUser"
        Me.btnSaveUser.Size = New System.Drawing.Size(200, 25)
        Me.btnSaveUser.TabIndex = 35
        Me.btnSaveUser.Text = "Save User"
        Me.btnSaveUser.UseVisualStyleBackColor = False
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(49, 324)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(58, 14)
        Me.Label11.TabIndex = 37
        Me.Label11.Text = "Password"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(49, 296)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(34, 14)
        Me.Label12.TabIndex = 36
        Me.Label12.Text = "Email"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(49, 268)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(64, 14)
        Me.Label13.TabIndex = 33
        Me.Label13.Text = "Mobile No."
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(49, 212)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(52, 14)
        Me.Label14.TabIndex = 30
        Me.Label14.Text = "Login ID"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(49, 184)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(66, 14)
        Me.Label15.TabIndex = 28
        Me.Label15.Text = "User Name"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(49, 156)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(47, 14)
        Me.Label18.TabIndex = 22
        Me.Label18.Text = "User ID"
        '
        'tabOptions
        '
        Me.tabOptions.Controls.Add(Me.btnSaveNote)
        Me.tabOptions.Controls.Add(Me.GroupBox3)
        Me.tabOptions.Controls.Add(Me.lblHeadOptions)
        Me.tabOptions.Controls.Add(Me.btnSaveOptions)
        Me.tabOptions.Controls.Add(Me.GroupBox1)
        Me.tabOptions.ImageIndex = 2
        Me.tabOptions.Location = New System.Drawing.Point(4, 29)
        Me.tabOptions.Name = "tabOptions"
        Me.tabOptions.Size = New System.Drawing.Size(412, 447)
        Me.tabOptions.TabIndex = 2
        Me.tabOptions.Text = "  Invoice Opt."
        Me.tabOptions.ToolTipText = "Set different options"
        Me.tabOptions.UseVisualStyleBackColor = True
        '
        'btnSaveNote
        '
        Me.btnSaveNote.BackColor = System.Drawing.Color.LightGray
        Me.btnSaveNote.FlatAppearance.MouseDownBackColor = System.Drawing.Color.WhiteSmoke
        Me.btnSaveNote.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.btnSaveNote.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSaveNote.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSaveNote.ForeColor = System.Drawing.SystemColors.WindowFrame
        Me.btnSaveNote.Location = New System.Drawing.Point(261, 238)
        Me.btnSaveNote.Name = "btnSaveNote"
        Me.btnSaveNote.Size = New System.Drawing.Size(133, 25)
        Me.btnSaveNote.TabIndex = 7
        Me.btnSaveNote.Text = "Save"
        Me.btnSaveNote.UseVisualStyleBackColor = False
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.txtInvoiceNote)
        Me.GroupBox3.Location = New System.Drawing.Point(15, 153)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(379, 79)
        Me.GroupBox3.TabIndex = 186
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Invoice Note (max. 300 characters)"
        '
        'txtInvoiceNote
        '
        Me.txtInvoiceNote.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.txtInvoiceNote.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtInvoiceNote.Location = New System.Drawing.Point(15, 25)
        Me.txtInvoiceNote.MaxLength = 300
        Me.txtInvoiceNote.Multiline = True
        Me.txtInvoiceNote.Name = "txtInvoiceNote"
        Me.txtInvoiceNote.Size = New System.Drawing.Size(348, 42)
        Me.txtInvoiceNote.TabIndex = 6
        '
        'lblHeadOptions
        '
        Me.lblHeadOptions.AutoSize = True
        Me.lblHeadOptions.Font = New System.Drawing.Font("Segoe UI Semibold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHeadOptions.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.lblHeadOptions.Location = New System.Drawing.Point(11, 10)
        Me.lblHeadOptions.Name = "lblHeadOptions"
        Me.lblHeadOptions.Size = New System.Drawing.Size(115, 21)
        Me.lblHeadOptions.TabIndex = 185
        Me.lblHeadOptions.Text = "Select options"
        '
        'btnSaveOptions
        '
        Me.btnSaveOptions.BackColor = System.Drawing.Color.LightGray
        Me.btnSaveOptions.FlatAppearance.MouseDownBackColor = System.Drawing.Color.WhiteSmoke
        Me.btnSaveOptions.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.btnSaveOptions.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSaveOptions.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSaveOptions.ForeColor = System.Drawing.SystemColors.WindowFrame
        Me.btnSaveOptions.Location = New System.Drawing.Point(261, 113)
        Me.btnSaveOptions.Name = "btnSaveOptions"
        Me.btnSaveOptions.Size = New System.Drawing.Size(133, 25)
        Me.btnSaveOptions.TabIndex = 5
        Me.btnSaveOptions.Text = "Save"
        Me.btnSaveOptions.UseVisualStyleBackColor = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.rbtnBlankHalfPage)
        Me.GroupBox1.Controls.Add(Me.rbtnReceipt)
        Me.GroupBox1.Controls.Add(Me.rbtnHalfPage)
        Me.GroupBox1.Controls.Add(Me.rbtnFullPage)
        Me.GroupBox1.Location = New System.Drawing.Point(15, 45)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(379, 62)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Select Invoice print size"
        '
        'rbtnBlankHalfPage
        '
        Me.rbtnBlankHalfPage.AutoSize = True
        Me.rbtnBlankHalfPage.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbtnBlankHalfPage.Location = New System.Drawing.Point(246, 24)
        Me.rbtnBlankHalfPage.Name = "rbtnBlankHalfPage"
        Me.rbtnBlankHalfPage.Size = New System.Drawing.Size(114, 21)
        Me.rbtnBlankHalfPage.TabIndex = 4
        Me.rbtnBlankHalfPage.Text = "Blank Half Page"
        Me.rbtnBlankHalfPage.UseVisualStyleBackColor = True
        '
        'rbtnReceipt
        '
        Me.rbtnReceipt.AutoSize = True
        Me.rbtnReceipt.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbtnReceipt.Location = New System.Drawing.Point(175, 24)
        Me.rbtnReceipt.Name = "rbtnReceipt"
        Me.rbtnReceipt.Size = New System.Drawing.Size(69, 21)
        Me.rbtnReceipt.TabIndex = 3
        Me.rbtnReceipt.Text = "Receipt"
        Me.rbtnReceipt.UseVisualStyleBackColor = True
        '
        'rbtnHalfPage
        '
        Me.rbtnHalfPage.AutoSize = True
        Me.rbtnHalfPage.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbtnHalfPage.Location = New System.Drawing.Point(93, 24)
        Me.rbtnHalfPage.Name = "rbtnHalfPage"
        Me.rbtnHalfPage.Size = New System.Drawing.Size(80, 21)
        Me.rbtnHalfPage.TabIndex = 2
        Me.rbtnHalfPage.Text = "Half Page"
        Me.rbtnHalfPage.UseVisualStyleBackColor = True
        '
        'rbtnFullPage
        '
        Me.rbtnFullPage.AutoSize = True
        Me.rbtnFullPage.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbtnFullPage.Location = New System.Drawing.Point(15, 24)
        Me.rbtnFullPage.Name = "rbtnFullPage"
        Me.rbtnFullPage.Size = New System.Drawing.Size(76, 21)
        Me.rbtnFullPage.TabIndex = 1
        Me.rbtnFullPage.Text = "Full Page"
        Me.rbtnFullPage.UseVisualStyleBackColor = True
        '
        'Panel3
        '
        Me.Panel3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel3.BackColor = System.Drawing.Color.SteelBlue
        Me.Panel3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Panel3.Controls.Add(Me.Label56)
        Me.Panel3.Controls.Add(Me.Label62)
        Me.Panel3.Controls.Add(Me.btnClose)
        Me.Panel3.Controls.Add(Me.btnReset)
        Me.Panel3.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Panel3.Location = New System.Drawing.Point(0, 0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(420, 78)
        Me.Panel3.TabIndex = 76
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.Location = New System.Drawing.Point(11, 61)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(51, 17)
        Me.Label56.TabIndex = 156
        Me.Label56.Text = "Refresh"
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.Location = New System.Drawing.Point(89, 61)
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
        Me.btnClose.Location = New System.Drawing.Point(78, 5)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(55, 55)
        Me.btnClose.TabIndex = 12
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
        Me.btnReset.Location = New System.Drawing.Point(8, 5)
        Me.btnReset.Name = "btnReset"
        Me.btnReset.Size = New System.Drawing.Size(55, 55)
        Me.btnReset.TabIndex = 11
        Me.btnReset.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnReset.UseVisualStyleBackColor = True
        '
        'CompanyInfoTableAdapter
        '
        Me.CompanyInfoTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.BarcodeTableAdapter = Nothing
        Me.TableAdapterManager.CompanyInfoTableAdapter = Me.CompanyInfoTableAdapter
        Me.TableAdapterManager.CustomersTableAdapter = Nothing
        Me.TableAdapterManager.ExpenseTypeTableAdapter = Nothing
        Me.TableAdapterManager.InvoiceProductIDTableAdapter = Nothing
        Me.TableAdapterManager.ProductIdentityTableAdapter = Nothing
        Me.TableAdapterManager.ProductIDTableAdapter = Nothing
        Me.TableAdapterManager.ProductNameTableAdapter = Nothing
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
        'UserInfoTableAdapter
        '
        Me.UserInfoTableAdapter.ClearBeforeFill = True
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "great_company_icon_2.png")
        Me.ImageList1.Images.SetKeyName(1, "user-group-icon.png")
        Me.ImageList1.Images.SetKeyName(2, "Setting-icon.png")
        '
        'Settings
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.ClientSize = New System.Drawing.Size(419, 561)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.TabControl1)
        Me.Enabled = False
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Settings"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ixrodor Point of Sale - Settings"
        Me.tabCompInfo.ResumeLayout(False)
        Me.tabCompInfo.PerformLayout()
        CType(Me.picBoxCompLogo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DbRalviNexDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.tabUserInfo.ResumeLayout(False)
        Me.tabUserInfo.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.UserInfoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabOptions.ResumeLayout(False)
        Me.tabOptions.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents BindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents DbRalviNexDataSet As RalviNex.dbRalviNexDataSet
    Friend WithEvents CompanyInfoTableAdapter As RalviNex.dbRalviNexDataSetTableAdapters.CompanyInfoTableAdapter
    Friend WithEvents tabCompInfo As System.Windows.Forms.TabPage
    Friend WithEvents txtWebsite As System.Windows.Forms.TextBox
    Friend WithEvents txtEmail As System.Windows.Forms.TextBox
    Friend WithEvents txtFax As System.Windows.Forms.TextBox
    Friend WithEvents txtContact2 As System.Windows.Forms.TextBox
    Friend WithEvents txtContact1 As System.Windows.Forms.TextBox
    Friend WithEvents txtCity As System.Windows.Forms.TextBox
    Friend WithEvents txtAddress As System.Windows.Forms.TextBox
    Friend WithEvents txtName As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents btnEdit As System.Windows.Forms.Button
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TableAdapterManager As RalviNex.dbRalviNexDataSetTableAdapters.TableAdapterManager
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents btnReset As System.Windows.Forms.Button
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents picBoxCompLogo As System.Windows.Forms.PictureBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents tabUserInfo As System.Windows.Forms.TabPage
    Friend WithEvents txtUsrConfPwd As System.Windows.Forms.TextBox
    Friend WithEvents txtUsrPwd As System.Windows.Forms.TextBox
    Friend WithEvents txtUsrEmail As System.Windows.Forms.TextBox
    Friend WithEvents txtUsrMobile As System.Windows.Forms.TextBox
    Friend WithEvents txtUsrLoginId As System.Windows.Forms.TextBox
    Friend WithEvents txtUsername As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents btnSaveUser As System.Windows.Forms.Button
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents tabOptions As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents rbtnReceipt As System.Windows.Forms.RadioButton
    Friend WithEvents rbtnHalfPage As System.Windows.Forms.RadioButton
    Friend WithEvents rbtnFullPage As System.Windows.Forms.RadioButton
    Friend WithEvents btnSaveOptions As System.Windows.Forms.Button
    Friend WithEvents lblUserID As System.Windows.Forms.Label
    Friend WithEvents comboBoxRole As System.Windows.Forms.ComboBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents comboBoxUsrList As System.Windows.Forms.ComboBox
    Friend WithEvents UserInfoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents UserInfoTableAdapter As RalviNex.dbRalviNexDataSetTableAdapters.UserInfoTableAdapter
    Friend WithEvents lblStatus As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents lblHead As System.Windows.Forms.Label
    Friend WithEvents lblHeadUser As System.Windows.Forms.Label
    Friend WithEvents lblHeadOptions As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents rbtnBlankHalfPage As System.Windows.Forms.RadioButton
    Friend WithEvents btnSaveNote As System.Windows.Forms.Button
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents txtInvoiceNote As System.Windows.Forms.TextBox
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
End Class
