<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBuild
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
        Me.lstLib = New System.Windows.Forms.ListView()
        Me.lbl1 = New System.Windows.Forms.Label()
        Me.txtCopies = New System.Windows.Forms.TextBox()
        Me.cmdAdd = New System.Windows.Forms.Button()
        Me.cmdRemove = New System.Windows.Forms.Button()
        Me.lstCiD = New System.Windows.Forms.ListView()
        Me.lbl2 = New System.Windows.Forms.Label()
        Me.lblTotal = New System.Windows.Forms.Label()
        Me.cmdStats = New System.Windows.Forms.Button()
        Me.cmdProxy = New System.Windows.Forms.Button()
        Me.cmdClose = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'lstLib
        '
        Me.lstLib.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {New System.Windows.Forms.ColumnHeader() With {.Text = "Name"}, New System.Windows.Forms.ColumnHeader() With {.Text = "Cost"}, New System.Windows.Forms.ColumnHeader() With {.Text = "Color"}, New System.Windows.Forms.ColumnHeader() With {.Text = "P/T"}, New System.Windows.Forms.ColumnHeader() With {.Text = "Type"}, New System.Windows.Forms.ColumnHeader() With {.Text = "Card Text"}, New System.Windows.Forms.ColumnHeader() With {.Text = "Edition"}})
        Me.lstLib.FullRowSelect = True
        Me.lstLib.HideSelection = False
        Me.lstLib.MultiSelect = False
        Me.lstLib.View = System.Windows.Forms.View.Details
        Me.lstLib.Location = New System.Drawing.Point(8, 8)
        Me.lstLib.Name = "lstLib"
        Me.lstLib.Size = New System.Drawing.Size(272, 296)
        Me.lstLib.TabIndex = 0
        '
        'lbl1
        '
        Me.lbl1.Location = New System.Drawing.Point(8, 320)
        Me.lbl1.Name = "lbl1"
        Me.lbl1.Size = New System.Drawing.Size(48, 16)
        Me.lbl1.TabIndex = 1
        Me.lbl1.Text = "Copies:"
        '
        'txtCopies
        '
        Me.txtCopies.Location = New System.Drawing.Point(56, 316)
        Me.txtCopies.Name = "txtCopies"
        Me.txtCopies.Size = New System.Drawing.Size(40, 20)
        Me.txtCopies.TabIndex = 2
        Me.txtCopies.Text = "1"
        '
        'cmdAdd
        '
        Me.cmdAdd.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdAdd.Location = New System.Drawing.Point(104, 314)
        Me.cmdAdd.Name = "cmdAdd"
        Me.cmdAdd.Size = New System.Drawing.Size(80, 24)
        Me.cmdAdd.TabIndex = 3
        Me.cmdAdd.Text = "&Add"
        '
        'cmdRemove
        '
        Me.cmdRemove.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdRemove.Location = New System.Drawing.Point(192, 314)
        Me.cmdRemove.Name = "cmdRemove"
        Me.cmdRemove.Size = New System.Drawing.Size(80, 24)
        Me.cmdRemove.TabIndex = 4
        Me.cmdRemove.Text = "&Remove"
        '
        'lstCiD
        '
        Me.lstCiD.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {New System.Windows.Forms.ColumnHeader() With {.Text = "Name"}, New System.Windows.Forms.ColumnHeader() With {.Text = "Copies"}, New System.Windows.Forms.ColumnHeader() With {.Text = "Cost"}, New System.Windows.Forms.ColumnHeader() With {.Text = "Color"}, New System.Windows.Forms.ColumnHeader() With {.Text = "P/T"}, New System.Windows.Forms.ColumnHeader() With {.Text = "Type"}, New System.Windows.Forms.ColumnHeader() With {.Text = "Card Text"}, New System.Windows.Forms.ColumnHeader() With {.Text = "Edition"}})
        Me.lstCiD.FullRowSelect = True
        Me.lstCiD.HideSelection = False
        Me.lstCiD.MultiSelect = False
        Me.lstCiD.View = System.Windows.Forms.View.Details
        Me.lstCiD.Location = New System.Drawing.Point(288, 8)
        Me.lstCiD.Name = "lstCiD"
        Me.lstCiD.Size = New System.Drawing.Size(400, 296)
        Me.lstCiD.TabIndex = 5
        '
        'lbl2
        '
        Me.lbl2.Location = New System.Drawing.Point(288, 320)
        Me.lbl2.Name = "lbl2"
        Me.lbl2.Size = New System.Drawing.Size(88, 16)
        Me.lbl2.TabIndex = 6
        Me.lbl2.Text = "Cards in Deck:"
        '
        'lblTotal
        '
        Me.lblTotal.Location = New System.Drawing.Point(376, 320)
        Me.lblTotal.Name = "lblTotal"
        Me.lblTotal.Size = New System.Drawing.Size(40, 16)
        Me.lblTotal.TabIndex = 7
        Me.lblTotal.Text = "0"
        '
        'cmdStats
        '
        Me.cmdStats.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdStats.Location = New System.Drawing.Point(424, 314)
        Me.cmdStats.Name = "cmdStats"
        Me.cmdStats.Size = New System.Drawing.Size(80, 24)
        Me.cmdStats.TabIndex = 8
        Me.cmdStats.Text = "S&tatistics"
        '
        'cmdProxy
        '
        Me.cmdProxy.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdProxy.Location = New System.Drawing.Point(512, 314)
        Me.cmdProxy.Name = "cmdProxy"
        Me.cmdProxy.Size = New System.Drawing.Size(80, 24)
        Me.cmdProxy.TabIndex = 9
        Me.cmdProxy.Text = "&Proxy"
        '
        'cmdClose
        '
        Me.cmdClose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdClose.Location = New System.Drawing.Point(608, 314)
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.Size = New System.Drawing.Size(80, 24)
        Me.cmdClose.TabIndex = 10
        Me.cmdClose.Text = "&Close"
        '
        'frmBuild
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(696, 348)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.cmdClose, Me.cmdProxy, Me.cmdStats, Me.lblTotal, Me.lbl2, Me.lstCiD, Me.cmdRemove, Me.cmdAdd, Me.txtCopies, Me.lbl1, Me.lstLib})
        Me.Name = "frmBuild"
        Me.Text = "Deck Editor"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lstLib As System.Windows.Forms.ListView
    Friend WithEvents lbl1 As System.Windows.Forms.Label
    Friend WithEvents txtCopies As System.Windows.Forms.TextBox
    Friend WithEvents cmdAdd As System.Windows.Forms.Button
    Friend WithEvents cmdRemove As System.Windows.Forms.Button
    Friend WithEvents lstCiD As System.Windows.Forms.ListView
    Friend WithEvents lbl2 As System.Windows.Forms.Label
    Friend WithEvents lblTotal As System.Windows.Forms.Label
    Friend WithEvents cmdStats As System.Windows.Forms.Button
    Friend WithEvents cmdProxy As System.Windows.Forms.Button
    Friend WithEvents cmdClose As System.Windows.Forms.Button
End Class
