Partial Class frmTry
    Inherits System.Windows.Forms.Form

	'Form overrides dispose to clean up the component list.
	Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    Friend WithEvents cmdTry As System.Windows.Forms.Button
    Friend WithEvents lblTrys As System.Windows.Forms.Label
    Friend WithEvents lblVersion As System.Windows.Forms.Label
    Friend WithEvents cmdRoll As System.Windows.Forms.Button
    Friend WithEvents lblCompany As System.Windows.Forms.Label
    Friend WithEvents lblCopyRight As System.Windows.Forms.Label
    Friend WithEvents lblWarning1 As System.Windows.Forms.Label
    Friend WithEvents cmdClose As System.Windows.Forms.Button
    Friend WithEvents lblWarning2 As System.Windows.Forms.Label
    Friend WithEvents picLogo As System.Windows.Forms.PictureBox
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.lblWarning2 = New System.Windows.Forms.Label
        Me.lblWarning1 = New System.Windows.Forms.Label
        Me.lblCopyRight = New System.Windows.Forms.Label
        Me.lblCompany = New System.Windows.Forms.Label
        Me.lblVersion = New System.Windows.Forms.Label
        Me.picLogo = New System.Windows.Forms.PictureBox
        Me.cmdClose = New System.Windows.Forms.Button
        Me.cmdRoll = New System.Windows.Forms.Button
        Me.cmdTry = New System.Windows.Forms.Button
        Me.lblTrys = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'lblWarning2
        '
        Me.lblWarning2.BackColor = System.Drawing.Color.Black
        Me.lblWarning2.ForeColor = System.Drawing.Color.White
        Me.lblWarning2.Location = New System.Drawing.Point(72, 128)
        Me.lblWarning2.Name = "lblWarning2"
        Me.lblWarning2.Size = New System.Drawing.Size(320, 32)
        Me.lblWarning2.TabIndex = 11
        Me.lblWarning2.Text = "Magic the Gathering is Copyright Wizards of the Coast. All rights reserved."
        '
        'lblWarning1
        '
        Me.lblWarning1.AutoSize = True
        Me.lblWarning1.BackColor = System.Drawing.Color.Black
        Me.lblWarning1.ForeColor = System.Drawing.Color.White
        Me.lblWarning1.Location = New System.Drawing.Point(24, 112)
        Me.lblWarning1.Name = "lblWarning1"
        Me.lblWarning1.Size = New System.Drawing.Size(382, 13)
        Me.lblWarning1.TabIndex = 10
        Me.lblWarning1.Text = "Warning: This program is protected by U.S and international copyright laws."
        '
        'lblCopyRight
        '
        Me.lblCopyRight.AutoSize = True
        Me.lblCopyRight.BackColor = System.Drawing.Color.Black
        Me.lblCopyRight.ForeColor = System.Drawing.Color.White
        Me.lblCopyRight.Location = New System.Drawing.Point(24, 96)
        Me.lblCopyRight.Name = "lblCopyRight"
        Me.lblCopyRight.Size = New System.Drawing.Size(347, 13)
        Me.lblCopyRight.TabIndex = 9
        Me.lblCopyRight.Text = "Copyright: © 2003 Melnenex Zenmenix, a sub-division of Telledex Soft, Inc."
        '
        'lblCompany
        '
        Me.lblCompany.AutoSize = True
        Me.lblCompany.BackColor = System.Drawing.Color.Black
        Me.lblCompany.ForeColor = System.Drawing.Color.White
        Me.lblCompany.Location = New System.Drawing.Point(24, 80)
        Me.lblCompany.Name = "lblCompany"
        Me.lblCompany.Size = New System.Drawing.Size(124, 13)
        Me.lblCompany.TabIndex = 8
        Me.lblCompany.Text = "Company: Melnenex Zenmenix"
        '
        'lblVersion
        '
        Me.lblVersion.AutoSize = True
        Me.lblVersion.BackColor = System.Drawing.Color.Black
        Me.lblVersion.ForeColor = System.Drawing.Color.White
        Me.lblVersion.Location = New System.Drawing.Point(24, 64)
        Me.lblVersion.Name = "lblVersion"
        Me.lblVersion.Size = New System.Drawing.Size(46, 13)
        Me.lblVersion.TabIndex = 7
        Me.lblVersion.Text = "Version:"
        '
        'picLogo
        '
        Me.picLogo.BackColor = System.Drawing.Color.Black
        Me.picLogo.Name = "picLogo"
        Me.picLogo.Size = New System.Drawing.Size(424, 232)
        Me.picLogo.TabIndex = 6
        Me.picLogo.TabStop = False
        '
        'cmdClose
        '
        Me.cmdClose.BackColor = System.Drawing.Color.Black
        Me.cmdClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdClose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdClose.ForeColor = System.Drawing.Color.Yellow
        Me.cmdClose.Location = New System.Drawing.Point(304, 200)
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.Size = New System.Drawing.Size(80, 24)
        Me.cmdClose.TabIndex = 2
        Me.cmdClose.Text = "Cancel"
        '
        'cmdRoll
        '
        Me.cmdRoll.BackColor = System.Drawing.Color.Black
        Me.cmdRoll.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdRoll.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdRoll.ForeColor = System.Drawing.Color.Yellow
        Me.cmdRoll.Location = New System.Drawing.Point(208, 200)
        Me.cmdRoll.Name = "cmdRoll"
        Me.cmdRoll.Size = New System.Drawing.Size(80, 24)
        Me.cmdRoll.TabIndex = 1
        Me.cmdRoll.Text = "Buy"
        '
        'cmdTry
        '
        Me.cmdTry.BackColor = System.Drawing.Color.Black
        Me.cmdTry.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.cmdTry.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdTry.ForeColor = System.Drawing.Color.Yellow
        Me.cmdTry.Location = New System.Drawing.Point(112, 200)
        Me.cmdTry.Name = "cmdTry"
        Me.cmdTry.Size = New System.Drawing.Size(80, 24)
        Me.cmdTry.TabIndex = 0
        Me.cmdTry.Text = "Try"
        '
        'lblTrys
        '
        Me.lblTrys.AutoSize = True
        Me.lblTrys.ForeColor = System.Drawing.Color.Yellow
        Me.lblTrys.Location = New System.Drawing.Point(112, 168)
        Me.lblTrys.Name = "lblTrys"
        Me.lblTrys.Size = New System.Drawing.Size(51, 13)
        Me.lblTrys.TabIndex = 3
        Me.lblTrys.Text = "Trys Left:"
        '
        'frmTry
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(418, 231)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.lblTrys, Me.cmdTry, Me.cmdClose, Me.cmdRoll, Me.lblWarning2, Me.lblWarning1, Me.lblCopyRight, Me.lblCompany, Me.lblVersion, Me.picLogo})
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmTry"
        Me.Text = "The Score: Try?"
        Me.ResumeLayout(False)

    End Sub

End Class
