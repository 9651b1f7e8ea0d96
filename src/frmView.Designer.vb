<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmView
    Inherits System.Windows.Forms.Form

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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Friend WithEvents crview As CrystalDecisions.Windows.Forms.CrystalReportViewer
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.crview = New CrystalDecisions.Windows.Forms.CrystalReportViewer
        Me.SuspendLayout()
        '
        'crview
        '
        Me.crview.ActiveViewIndex = -1
        Me.crview.DisplayGroupTree = False
        Me.crview.Dock = System.Windows.Forms.DockStyle.Fill
        Me.crview.EnableDrillDown = False
        Me.crview.Name = "crview"
        Me.crview.ReportSource = Nothing
        Me.crview.ShowGroupTreeButton = False
        Me.crview.Size = New System.Drawing.Size(392, 309)
        Me.crview.TabIndex = 0
        '
        'frmView
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(392, 309)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.crview})
        Me.Name = "frmView"
        Me.Text = "Report Viewer"
        Me.ResumeLayout(False)

    End Sub

End Class
