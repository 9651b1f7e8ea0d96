Partial Class frmRoundData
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
        Me.rtbData = New System.Windows.Forms.RichTextBox
        Me.SuspendLayout()
        '
        'rtbData
        '
        Me.rtbData.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rtbData.Name = "rtbData"
        Me.rtbData.Size = New System.Drawing.Size(610, 386)
        Me.rtbData.TabIndex = 0
        Me.rtbData.Text = ""
        '
        'frmRoundData
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(610, 386)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.rtbData})
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "frmRoundData"
        Me.Text = "Round Data"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents rtbData As System.Windows.Forms.RichTextBox
End Class
