<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmStats
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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
        Me.lbl1 = New System.Windows.Forms.Label()
        Me.lblGames = New System.Windows.Forms.Label()
        Me.lbl2 = New System.Windows.Forms.Label()
        Me.lblWins = New System.Windows.Forms.Label()
        Me.lbl3 = New System.Windows.Forms.Label()
        Me.lblLosses = New System.Windows.Forms.Label()
        Me.lbl4 = New System.Windows.Forms.Label()
        Me.lblDraws = New System.Windows.Forms.Label()
        Me.lbl5 = New System.Windows.Forms.Label()
        Me.lblForefits = New System.Windows.Forms.Label()
        Me.cmdClose = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'lbl1
        '
        Me.lbl1.Location = New System.Drawing.Point(16, 16)
        Me.lbl1.Name = "lbl1"
        Me.lbl1.Size = New System.Drawing.Size(96, 16)
        Me.lbl1.TabIndex = 0
        Me.lbl1.Text = "Games Played:"
        '
        'lblGames
        '
        Me.lblGames.Location = New System.Drawing.Point(120, 16)
        Me.lblGames.Name = "lblGames"
        Me.lblGames.Size = New System.Drawing.Size(64, 16)
        Me.lblGames.TabIndex = 1
        Me.lblGames.Text = "0"
        '
        'lbl2
        '
        Me.lbl2.Location = New System.Drawing.Point(16, 40)
        Me.lbl2.Name = "lbl2"
        Me.lbl2.Size = New System.Drawing.Size(96, 16)
        Me.lbl2.TabIndex = 2
        Me.lbl2.Text = "Wins:"
        '
        'lblWins
        '
        Me.lblWins.Location = New System.Drawing.Point(120, 40)
        Me.lblWins.Name = "lblWins"
        Me.lblWins.Size = New System.Drawing.Size(64, 16)
        Me.lblWins.TabIndex = 3
        Me.lblWins.Text = "0"
        '
        'lbl3
        '
        Me.lbl3.Location = New System.Drawing.Point(16, 64)
        Me.lbl3.Name = "lbl3"
        Me.lbl3.Size = New System.Drawing.Size(96, 16)
        Me.lbl3.TabIndex = 4
        Me.lbl3.Text = "Losses:"
        '
        'lblLosses
        '
        Me.lblLosses.Location = New System.Drawing.Point(120, 64)
        Me.lblLosses.Name = "lblLosses"
        Me.lblLosses.Size = New System.Drawing.Size(64, 16)
        Me.lblLosses.TabIndex = 5
        Me.lblLosses.Text = "0"
        '
        'lbl4
        '
        Me.lbl4.Location = New System.Drawing.Point(16, 88)
        Me.lbl4.Name = "lbl4"
        Me.lbl4.Size = New System.Drawing.Size(96, 16)
        Me.lbl4.TabIndex = 6
        Me.lbl4.Text = "Draws:"
        '
        'lblDraws
        '
        Me.lblDraws.Location = New System.Drawing.Point(120, 88)
        Me.lblDraws.Name = "lblDraws"
        Me.lblDraws.Size = New System.Drawing.Size(64, 16)
        Me.lblDraws.TabIndex = 7
        Me.lblDraws.Text = "0"
        '
        'lbl5
        '
        Me.lbl5.Location = New System.Drawing.Point(16, 112)
        Me.lbl5.Name = "lbl5"
        Me.lbl5.Size = New System.Drawing.Size(96, 16)
        Me.lbl5.TabIndex = 8
        Me.lbl5.Text = "Forefits:"
        '
        'lblForefits
        '
        Me.lblForefits.Location = New System.Drawing.Point(120, 112)
        Me.lblForefits.Name = "lblForefits"
        Me.lblForefits.Size = New System.Drawing.Size(64, 16)
        Me.lblForefits.TabIndex = 9
        Me.lblForefits.Text = "0"
        '
        'cmdClose
        '
        Me.cmdClose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdClose.Location = New System.Drawing.Point(104, 136)
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.Size = New System.Drawing.Size(80, 24)
        Me.cmdClose.TabIndex = 10
        Me.cmdClose.Text = "&Close"
        '
        'frmStats
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(200, 172)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.cmdClose, Me.lblForefits, Me.lbl5, Me.lblDraws, Me.lbl4, Me.lblLosses, Me.lbl3, Me.lblWins, Me.lbl2, Me.lblGames, Me.lbl1})
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.Name = "frmStats"
        Me.Text = "Stats"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lbl1 As System.Windows.Forms.Label
    Friend WithEvents lblGames As System.Windows.Forms.Label
    Friend WithEvents lbl2 As System.Windows.Forms.Label
    Friend WithEvents lblWins As System.Windows.Forms.Label
    Friend WithEvents lbl3 As System.Windows.Forms.Label
    Friend WithEvents lblLosses As System.Windows.Forms.Label
    Friend WithEvents lbl4 As System.Windows.Forms.Label
    Friend WithEvents lblDraws As System.Windows.Forms.Label
    Friend WithEvents lbl5 As System.Windows.Forms.Label
    Friend WithEvents lblForefits As System.Windows.Forms.Label
    Friend WithEvents cmdClose As System.Windows.Forms.Button
End Class
