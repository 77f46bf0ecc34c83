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
        Me.pnlMenu.Size = New System.Drawing.Size(584, 237)
        Me.pnlMenu.TabIndex = 0
        '
        'btnRegister
        '
        Me.btnRegister.Location = New System.Drawing.Point(13, 13)
        Me.btnRegister.Name = "btnRegister"
        Me.btnRegister.Size = New System.Drawing.Size(130, 50)
        Me.btnRegister.TabIndex = 0
        Me.btnRegister.Text = "Register Product"
        Me.btnRegister.UseVisualStyleBackColor = True
        '
        'lblTrial
        '
        Me.lblTrial.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.lblTrial.ForeColor = System.Drawing.Color.DarkRed
        Me.lblTrial.Location = New System.Drawing.Point(0, 237)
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
        Me.ClientSize = New System.Drawing.Size(584, 262)
        Me.Controls.Add(Me.pnlMenu)
        Me.Controls.Add(Me.lblTrial)
        Me.Name = "mainForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ixrodor Point of Sale"
        Me.pnlMenu.Controls.Add(Me.btnRegister)
        Me.pnlMenu.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pnlMenu As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents btnRegister As System.Windows.Forms.Button
    Friend WithEvents lblTrial As System.Windows.Forms.Label
End Class
