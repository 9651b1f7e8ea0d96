<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCreature
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents lblPT As System.Windows.Forms.Label
    Friend WithEvents grpInfo As System.Windows.Forms.GroupBox
    Friend WithEvents lblColor As System.Windows.Forms.Label
    Friend WithEvents txtCPT As System.Windows.Forms.TextBox
    Friend WithEvents txtCColor As System.Windows.Forms.TextBox
    Friend WithEvents lblName As System.Windows.Forms.Label
    Friend WithEvents txtCName As System.Windows.Forms.TextBox
    Friend WithEvents txtAbilities As System.Windows.Forms.TextBox
    Friend WithEvents cmdClose As System.Windows.Forms.Button
    Friend WithEvents lblAbilities As System.Windows.Forms.Label
    Friend WithEvents lblC As System.Windows.Forms.Label
    Friend WithEvents lblCount As System.Windows.Forms.Label
    Friend WithEvents cmdMakeZero As System.Windows.Forms.Button
    Friend WithEvents cmdSubtract As System.Windows.Forms.Button
    Friend WithEvents cmdAdd As System.Windows.Forms.Button

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  Do not modify it
    'using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.grpInfo = New System.Windows.Forms.GroupBox
        Me.cmdMakeZero = New System.Windows.Forms.Button
        Me.cmdSubtract = New System.Windows.Forms.Button
        Me.cmdAdd = New System.Windows.Forms.Button
        Me.cmdClose = New System.Windows.Forms.Button
        Me.lblCount = New System.Windows.Forms.Label
        Me.lblC = New System.Windows.Forms.Label
        Me.txtAbilities = New System.Windows.Forms.TextBox
        Me.lblAbilities = New System.Windows.Forms.Label
        Me.txtCPT = New System.Windows.Forms.TextBox
        Me.lblPT = New System.Windows.Forms.Label
        Me.txtCColor = New System.Windows.Forms.TextBox
        Me.lblColor = New System.Windows.Forms.Label
        Me.txtCName = New System.Windows.Forms.TextBox
        Me.lblName = New System.Windows.Forms.Label
        Me.grpInfo.SuspendLayout()
        Me.SuspendLayout()
        '
        'grpInfo
        '
        Me.grpInfo.Controls.AddRange(New System.Windows.Forms.Control() {Me.cmdMakeZero, Me.cmdSubtract, Me.cmdAdd, Me.cmdClose, Me.lblCount, Me.lblC, Me.txtAbilities, Me.lblAbilities, Me.txtCPT, Me.lblPT, Me.txtCColor, Me.lblColor, Me.txtCName, Me.lblName})
        Me.grpInfo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grpInfo.Name = "grpInfo"
        Me.grpInfo.Size = New System.Drawing.Size(434, 119)
        Me.grpInfo.TabIndex = 0
        Me.grpInfo.TabStop = False
        '
        'cmdMakeZero
        '
        Me.cmdMakeZero.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdMakeZero.Location = New System.Drawing.Point(232, 88)
        Me.cmdMakeZero.Name = "cmdMakeZero"
        Me.cmdMakeZero.Size = New System.Drawing.Size(56, 24)
        Me.cmdMakeZero.TabIndex = 5
        Me.cmdMakeZero.Text = "Make 0"
        '
        'cmdSubtract
        '
        Me.cmdSubtract.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdSubtract.Location = New System.Drawing.Point(336, 88)
        Me.cmdSubtract.Name = "cmdSubtract"
        Me.cmdSubtract.Size = New System.Drawing.Size(28, 24)
        Me.cmdSubtract.TabIndex = 7
        Me.cmdSubtract.Text = "-"
        '
        'cmdAdd
        '
        Me.cmdAdd.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdAdd.Location = New System.Drawing.Point(296, 88)
        Me.cmdAdd.Name = "cmdAdd"
        Me.cmdAdd.Size = New System.Drawing.Size(28, 24)
        Me.cmdAdd.TabIndex = 6
        Me.cmdAdd.Text = "+"
        '
        'cmdClose
        '
        Me.cmdClose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdClose.Location = New System.Drawing.Point(376, 88)
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.Size = New System.Drawing.Size(48, 24)
        Me.cmdClose.TabIndex = 8
        Me.cmdClose.Text = "Close"
        '
        'lblCount
        '
        Me.lblCount.Location = New System.Drawing.Point(176, 92)
        Me.lblCount.Name = "lblCount"
        Me.lblCount.Size = New System.Drawing.Size(25, 16)
        Me.lblCount.TabIndex = 19
        Me.lblCount.Text = "0"
        '
        'lblC
        '
        Me.lblC.AutoSize = True
        Me.lblC.Location = New System.Drawing.Point(128, 92)
        Me.lblC.Name = "lblC"
        Me.lblC.Size = New System.Drawing.Size(38, 13)
        Me.lblC.TabIndex = 18
        Me.lblC.Text = "Count:"
        '
        'txtAbilities
        '
        Me.txtAbilities.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAbilities.Location = New System.Drawing.Point(280, 20)
        Me.txtAbilities.Multiline = True
        Me.txtAbilities.Name = "txtAbilities"
        Me.txtAbilities.Size = New System.Drawing.Size(144, 56)
        Me.txtAbilities.TabIndex = 4
        Me.txtAbilities.Text = ""
        '
        'lblAbilities
        '
        Me.lblAbilities.AutoSize = True
        Me.lblAbilities.Location = New System.Drawing.Point(232, 24)
        Me.lblAbilities.Name = "lblAbilities"
        Me.lblAbilities.Size = New System.Drawing.Size(47, 13)
        Me.lblAbilities.TabIndex = 14
        Me.lblAbilities.Text = "Abilities:"
        '
        'txtCPT
        '
        Me.txtCPT.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCPT.Location = New System.Drawing.Point(64, 88)
        Me.txtCPT.Name = "txtCPT"
        Me.txtCPT.Size = New System.Drawing.Size(48, 20)
        Me.txtCPT.TabIndex = 3
        Me.txtCPT.Text = ""
        '
        'lblPT
        '
        Me.lblPT.AutoSize = True
        Me.lblPT.Location = New System.Drawing.Point(16, 92)
        Me.lblPT.Name = "lblPT"
        Me.lblPT.Size = New System.Drawing.Size(25, 13)
        Me.lblPT.TabIndex = 10
        Me.lblPT.Text = "P/T:"
        '
        'txtCColor
        '
        Me.txtCColor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCColor.Location = New System.Drawing.Point(64, 52)
        Me.txtCColor.Name = "txtCColor"
        Me.txtCColor.Size = New System.Drawing.Size(144, 20)
        Me.txtCColor.TabIndex = 2
        Me.txtCColor.Text = ""
        '
        'lblColor
        '
        Me.lblColor.AutoSize = True
        Me.lblColor.Location = New System.Drawing.Point(16, 56)
        Me.lblColor.Name = "lblColor"
        Me.lblColor.Size = New System.Drawing.Size(34, 13)
        Me.lblColor.TabIndex = 8
        Me.lblColor.Text = "Color:"
        '
        'txtCName
        '
        Me.txtCName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCName.Location = New System.Drawing.Point(64, 20)
        Me.txtCName.Name = "txtCName"
        Me.txtCName.Size = New System.Drawing.Size(144, 20)
        Me.txtCName.TabIndex = 1
        Me.txtCName.Text = ""
        '
        'lblName
        '
        Me.lblName.AutoSize = True
        Me.lblName.Location = New System.Drawing.Point(16, 24)
        Me.lblName.Name = "lblName"
        Me.lblName.Size = New System.Drawing.Size(38, 13)
        Me.lblName.TabIndex = 6
        Me.lblName.Text = "Name:"
        '
        'frmCreature
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(434, 119)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.grpInfo})
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmCreature"
        Me.Text = "Creature Token:"
        Me.grpInfo.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
