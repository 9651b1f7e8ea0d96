<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDieRoll
    Inherits System.Windows.Forms.Form

    'UserForm overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lbl2 = New System.Windows.Forms.Label()
        Me.lbl1 = New System.Windows.Forms.Label()
        Me.txtDie = New System.Windows.Forms.TextBox()
        Me.cmdRoll = New System.Windows.Forms.Button()
        Me.lblResult = New System.Windows.Forms.Label()
        Me.cmdClose = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'lbl2
        '
        Me.lbl2.AutoSize = True
        Me.lbl2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl2.Location = New System.Drawing.Point(16, 48)
        Me.lbl2.Name = "lbl2"
        Me.lbl2.Size = New System.Drawing.Size(41, 13)
        Me.lbl2.TabIndex = 0
        Me.lbl2.Text = "Result:"
        '
        'lbl1
        '
        Me.lbl1.AutoSize = True
        Me.lbl1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl1.Location = New System.Drawing.Point(16, 16)
        Me.lbl1.Name = "lbl1"
        Me.lbl1.Size = New System.Drawing.Size(62, 13)
        Me.lbl1.TabIndex = 1
        Me.lbl1.Text = "Die to Roll:"
        '
        'txtDie
        '
        Me.txtDie.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDie.Location = New System.Drawing.Point(96, 12)
        Me.txtDie.Name = "txtDie"
        Me.txtDie.Size = New System.Drawing.Size(56, 20)
        Me.txtDie.TabIndex = 1
        Me.txtDie.Text = "0"
        '
        'cmdRoll
        '
        Me.cmdRoll.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdRoll.Location = New System.Drawing.Point(56, 80)
        Me.cmdRoll.Name = "cmdRoll"
        Me.cmdRoll.Size = New System.Drawing.Size(80, 24)
        Me.cmdRoll.TabIndex = 2
        Me.cmdRoll.Text = "Roll"
        '
        'lblResult
        '
        Me.lblResult.Location = New System.Drawing.Point(96, 46)
        Me.lblResult.Name = "lblResult"
        Me.lblResult.Size = New System.Drawing.Size(136, 16)
        Me.lblResult.TabIndex = 4
        Me.lblResult.Text = "0"
        '
        'cmdClose
        '
        Me.cmdClose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdClose.Location = New System.Drawing.Point(152, 80)
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.Size = New System.Drawing.Size(80, 24)
        Me.cmdClose.TabIndex = 3
        Me.cmdClose.Text = "Close"
        '
        'frmDieRoll
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(248, 117)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.cmdClose, Me.lblResult, Me.cmdRoll, Me.txtDie, Me.lbl1, Me.lbl2})
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmDieRoll"
        Me.Text = "Die Roller"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lbl2 As System.Windows.Forms.Label
    Friend WithEvents txtDie As System.Windows.Forms.TextBox
    Friend WithEvents cmdRoll As System.Windows.Forms.Button
    Friend WithEvents lblResult As System.Windows.Forms.Label
    Friend WithEvents cmdClose As System.Windows.Forms.Button
    Friend WithEvents lbl1 As System.Windows.Forms.Label
End Class
