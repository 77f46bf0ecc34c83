<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SendReports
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SendReports))
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.btnReset = New System.Windows.Forms.Button()
        Me.lbl4 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblHead = New System.Windows.Forms.Label()
        Me.fldSenderDomain = New System.Windows.Forms.ComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.fldReceiver = New System.Windows.Forms.TextBox()
        Me.fldPassword = New System.Windows.Forms.TextBox()
        Me.fldSenderId = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.BtnSend = New System.Windows.Forms.Button()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.rbtnWord = New System.Windows.Forms.RadioButton()
        Me.rbtnPdf = New System.Windows.Forms.RadioButton()
        Me.rbtnExcel = New System.Windows.Forms.RadioButton()
        Me.DbRalviNexDataSet = New RalviNex.dbRalviNexDataSet()
        Me.btnViewPwd = New System.Windows.Forms.Button()
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.lblStatus = New System.Windows.Forms.Label()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.lnkAddEmail = New System.Windows.Forms.LinkLabel()
        Me.bwSendMail = New System.ComponentModel.BackgroundWorker()
        Me.Panel2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.DbRalviNexDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.Panel2.Controls.Add(Me.btnClose)
        Me.Panel2.Controls.Add(Me.btnReset)
        Me.Panel2.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(496, 78)
        Me.Panel2.TabIndex = 67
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
        Me.btnClose.TabIndex = 7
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
        Me.btnReset.TabIndex = 6
        Me.btnReset.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnReset.UseVisualStyleBackColor = True
        '
        'lbl4
        '
        Me.lbl4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lbl4.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl4.Location = New System.Drawing.Point(323, 346)
        Me.lbl4.Name = "lbl4"
        Me.lbl4.Size = New System.Drawing.Size(82, 17)
        Me.lbl4.TabIndex = 160
        Me.lbl4.Text = "Send Reports"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(60, 195)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(61, 17)
        Me.Label1.TabIndex = 159
        Me.Label1.Text = "Password"
        '
        'lblHead
        '
        Me.lblHead.AutoSize = True
        Me.lblHead.Font = New System.Drawing.Font("Segoe UI Semibold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHead.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.lblHead.Location = New System.Drawing.Point(11, 90)
        Me.lblHead.Name = "lblHead"
        Me.lblHead.Size = New System.Drawing.Size(142, 21)
        Me.lblHead.TabIndex = 158
        Me.lblHead.Text = "Enter Email details"
        '
        'fldSenderDomain
        '
        Me.fldSenderDomain.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.fldSenderDomain.DisplayMember = "Name"
        Me.fldSenderDomain.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.fldSenderDomain.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.fldSenderDomain.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fldSenderDomain.FormattingEnabled = True
        Me.fldSenderDomain.Items.AddRange(New Object() {"yahoo", "ymail", "outlook", "live", "hotmail", "gmail"})
        Me.fldSenderDomain.Location = New System.Drawing.Point(282, 161)
        Me.fldSenderDomain.Name = "fldSenderDomain"
        Me.fldSenderDomain.Size = New System.Drawing.Size(110, 23)
        Me.fldSenderDomain.TabIndex = 3
        Me.fldSenderDomain.ValueMember = "CustomerID"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(60, 166)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(37, 17)
        Me.Label6.TabIndex = 157
        Me.Label6.Text = "From"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(60, 138)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(21, 17)
        Me.Label5.TabIndex = 156
        Me.Label5.Text = "To"
        '
        'fldReceiver
        '
        Me.fldReceiver.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.fldReceiver.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.fldReceiver.Enabled = False
        Me.fldReceiver.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fldReceiver.Location = New System.Drawing.Point(146, 132)
        Me.fldReceiver.MaxLength = 50
        Me.fldReceiver.Name = "fldReceiver"
        Me.fldReceiver.Size = New System.Drawing.Size(246, 24)
        Me.fldReceiver.TabIndex = 1
        '
        'fldPassword
        '
        Me.fldPassword.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.fldPassword.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.fldPassword.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fldPassword.Location = New System.Drawing.Point(146, 190)
        Me.fldPassword.MaxLength = 30
        Me.fldPassword.Name = "fldPassword"
        Me.fldPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.fldPassword.Size = New System.Drawing.Size(246, 24)
        Me.fldPassword.TabIndex = 4
        Me.fldPassword.UseSystemPasswordChar = True
        '
        'fldSenderId
        '
        Me.fldSenderId.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.fldSenderId.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.fldSenderId.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fldSenderId.Location = New System.Drawing.Point(146, 161)
        Me.fldSenderId.MaxLength = 50
        Me.fldSenderId.Name = "fldSenderId"
        Me.fldSenderId.Size = New System.Drawing.Size(110, 24)
        Me.fldSenderId.TabIndex = 2
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(260, 167)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(21, 17)
        Me.Label2.TabIndex = 163
        Me.Label2.Text = "@"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(398, 166)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(36, 17)
        Me.Label3.TabIndex = 164
        Me.Label3.Text = ".com"
        '
        'BtnSend
        '
        Me.BtnSend.BackColor = System.Drawing.SystemColors.Control
        Me.BtnSend.BackgroundImage = CType(resources.GetObject("BtnSend.BackgroundImage"), System.Drawing.Image)
        Me.BtnSend.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnSend.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnSend.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Lavender
        Me.BtnSend.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnSend.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSend.Location = New System.Drawing.Point(337, 277)
        Me.BtnSend.Name = "BtnSend"
        Me.BtnSend.Size = New System.Drawing.Size(55, 55)
        Me.BtnSend.TabIndex = 5
        Me.BtnSend.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BtnSend.UseVisualStyleBackColor = False
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(2, 372)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(359, 17)
        Me.ProgressBar1.TabIndex = 165
        Me.ProgressBar1.Visible = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.rbtnWord)
        Me.GroupBox1.Controls.Add(Me.rbtnPdf)
        Me.GroupBox1.Controls.Add(Me.rbtnExcel)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(146, 221)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(246, 50)
        Me.GroupBox1.TabIndex = 166
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Send reports as"
        '
        'rbtnWord
        '
        Me.rbtnWord.AutoSize = True
        Me.rbtnWord.Location = New System.Drawing.Point(99, 20)
        Me.rbtnWord.Name = "rbtnWord"
        Me.rbtnWord.Size = New System.Drawing.Size(79, 19)
        Me.rbtnWord.TabIndex = 2
        Me.rbtnWord.TabStop = True
        Me.rbtnWord.Text = "Word files"
        Me.rbtnWord.UseVisualStyleBackColor = True
        '
        'rbtnPdf
        '
        Me.rbtnPdf.AutoSize = True
        Me.rbtnPdf.Location = New System.Drawing.Point(186, 20)
        Me.rbtnPdf.Name = "rbtnPdf"
        Me.rbtnPdf.Size = New System.Drawing.Size(49, 19)
        Me.rbtnPdf.TabIndex = 1
        Me.rbtnPdf.TabStop = True
        Me.rbtnPdf.Text = "PDF"
        Me.rbtnPdf.UseVisualStyleBackColor = True
        '
        'rbtnExcel
        '
        Me.rbtnExcel.AutoSize = True
        Me.rbtnExcel.Checked = True
        Me.rbtnExcel.Location = New System.Drawing.Point(11, 20)
        Me.rbtnExcel.Name = "rbtnExcel"
        Me.rbtnExcel.Size = New System.Drawing.Size(80, 19)
        Me.rbtnExcel.TabIndex = 0
        Me.rbtnExcel.TabStop = True
        Me.rbtnExcel.Text = "Excel files"
        Me.rbtnExcel.UseVisualStyleBackColor = True
        '
        'DbRalviNexDataSet
        '
        Me.DbRalviNexDataSet.DataSetName = "dbRalviNexDataSet"
        Me.DbRalviNexDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'btnViewPwd
        '
        Me.btnViewPwd.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.btnViewPwd.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnViewPwd.FlatAppearance.BorderSize = 0
        Me.btnViewPwd.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnViewPwd.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnViewPwd.Location = New System.Drawing.Point(361, 191)
        Me.btnViewPwd.Name = "btnViewPwd"
        Me.btnViewPwd.Size = New System.Drawing.Size(30, 22)
        Me.btnViewPwd.TabIndex = 167
        Me.btnViewPwd.TabStop = False
        Me.btnViewPwd.Text = "☺"
        Me.btnViewPwd.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnViewPwd.UseVisualStyleBackColor = False
        '
        'BackgroundWorker1
        '
        Me.BackgroundWorker1.WorkerReportsProgress = True
        Me.BackgroundWorker1.WorkerSupportsCancellation = True
        '
        'lblStatus
        '
        Me.lblStatus.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblStatus.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatus.Location = New System.Drawing.Point(367, 372)
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.Size = New System.Drawing.Size(105, 17)
        Me.lblStatus.TabIndex = 168
        Me.lblStatus.Text = "Sending reports..."
        Me.lblStatus.Visible = False
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 368)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(494, 22)
        Me.StatusStrip1.TabIndex = 169
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'lnkAddEmail
        '
        Me.lnkAddEmail.AutoSize = True
        Me.lnkAddEmail.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkAddEmail.Location = New System.Drawing.Point(282, 111)
        Me.lnkAddEmail.Name = "lnkAddEmail"
        Me.lnkAddEmail.Size = New System.Drawing.Size(110, 15)
        Me.lnkAddEmail.TabIndex = 170
        Me.lnkAddEmail.TabStop = True
        Me.lnkAddEmail.Text = "Add Email address"
        Me.lnkAddEmail.Visible = False
        '
        'bwSendMail
        '
        Me.bwSendMail.WorkerReportsProgress = True
        Me.bwSendMail.WorkerSupportsCancellation = True
        '
        'SendReports
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.ClientSize = New System.Drawing.Size(494, 390)
        Me.ControlBox = False
        Me.Controls.Add(Me.lnkAddEmail)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.lblStatus)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.fldSenderId)
        Me.Controls.Add(Me.lbl4)
        Me.Controls.Add(Me.BtnSend)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblHead)
        Me.Controls.Add(Me.fldSenderDomain)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.fldReceiver)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.btnViewPwd)
        Me.Controls.Add(Me.fldPassword)
        Me.Controls.Add(Me.StatusStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "SendReports"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Send Reports - Ixrodor Point of Sale"
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.DbRalviNexDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents btnReset As System.Windows.Forms.Button
    Friend WithEvents lbl4 As System.Windows.Forms.Label
    Friend WithEvents BtnSend As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblHead As System.Windows.Forms.Label
    Friend WithEvents fldSenderDomain As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents fldReceiver As System.Windows.Forms.TextBox
    Friend WithEvents fldPassword As System.Windows.Forms.TextBox
    Friend WithEvents fldSenderId As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents rbtnPdf As System.Windows.Forms.RadioButton
    Friend WithEvents rbtnExcel As System.Windows.Forms.RadioButton
    Friend WithEvents rbtnWord As System.Windows.Forms.RadioButton
    Friend WithEvents DbRalviNexDataSet As RalviNex.dbRalviNexDataSet
    Friend WithEvents btnViewPwd As System.Windows.Forms.Button
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents lblStatus As System.Windows.Forms.Label
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents lnkAddEmail As System.Windows.Forms.LinkLabel
    Friend WithEvents bwSendMail As System.ComponentModel.BackgroundWorker
End Class
