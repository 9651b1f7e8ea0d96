Partial Class frmLibrary
    Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "
	Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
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
	Friend WithEvents cmbType As System.Windows.Forms.ComboBox
    Friend WithEvents lbl1 As System.Windows.Forms.Label
	Friend WithEvents lbl2 As System.Windows.Forms.Label
	Friend WithEvents lbl3 As System.Windows.Forms.Label
	Friend WithEvents lbl4 As System.Windows.Forms.Label
	Friend WithEvents lbl5 As System.Windows.Forms.Label
    Friend WithEvents lbl6 As System.Windows.Forms.Label
    Friend WithEvents lbl9 As System.Windows.Forms.Label
    Friend WithEvents lbl7 As System.Windows.Forms.Label
    Friend WithEvents lbl10 As System.Windows.Forms.Label
    Friend WithEvents cmbResults As System.Windows.Forms.ComboBox
    Friend WithEvents lblCMC As System.Windows.Forms.Label
    Friend WithEvents lblText As System.Windows.Forms.Label
    Friend WithEvents lblPT As System.Windows.Forms.Label
    Friend WithEvents lblType As System.Windows.Forms.Label
    Friend WithEvents lblColor As System.Windows.Forms.Label
    Friend WithEvents lblCost As System.Windows.Forms.Label
    Friend WithEvents txtSearch As System.Windows.Forms.TextBox
    Friend WithEvents lblName As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
	Friend WithEvents grpClose As System.Windows.Forms.GroupBox
    Friend WithEvents lbl8 As System.Windows.Forms.Label
    Friend WithEvents cmdClose As System.Windows.Forms.Button
    Friend WithEvents cmdSearch As System.Windows.Forms.Button
    Friend WithEvents Splitter2 As System.Windows.Forms.Splitter
    Friend WithEvents Splitter1 As System.Windows.Forms.Splitter
    Friend WithEvents grpSearch As System.Windows.Forms.GroupBox
    Friend WithEvents grpCardInfo As System.Windows.Forms.GroupBox
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.grpSearch = New System.Windows.Forms.GroupBox
        Me.lbl1 = New System.Windows.Forms.Label
        Me.cmbType = New System.Windows.Forms.ComboBox
        Me.lbl2 = New System.Windows.Forms.Label
        Me.txtSearch = New System.Windows.Forms.TextBox
        Me.cmdSearch = New System.Windows.Forms.Button
        Me.Splitter1 = New System.Windows.Forms.Splitter
        Me.grpCardInfo = New System.Windows.Forms.GroupBox
        Me.lbl3 = New System.Windows.Forms.Label
        Me.cmbResults = New System.Windows.Forms.ComboBox
        Me.lbl4 = New System.Windows.Forms.Label
        Me.lblName = New System.Windows.Forms.Label
        Me.lbl5 = New System.Windows.Forms.Label
        Me.lblCost = New System.Windows.Forms.Label
        Me.lbl6 = New System.Windows.Forms.Label
        Me.lblColor = New System.Windows.Forms.Label
        Me.lbl7 = New System.Windows.Forms.Label
        Me.lblType = New System.Windows.Forms.Label
        Me.lbl8 = New System.Windows.Forms.Label
        Me.lblPT = New System.Windows.Forms.Label
        Me.lbl9 = New System.Windows.Forms.Label
        Me.lblCMC = New System.Windows.Forms.Label
        Me.lbl10 = New System.Windows.Forms.Label
        Me.lblText = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Splitter2 = New System.Windows.Forms.Splitter
        Me.grpClose = New System.Windows.Forms.GroupBox
        Me.cmdClose = New System.Windows.Forms.Button
        Me.grpSearch.SuspendLayout()
        Me.grpCardInfo.SuspendLayout()
        Me.grpClose.SuspendLayout()
        Me.SuspendLayout()
        '
        'grpSearch
        '
        Me.grpSearch.Controls.AddRange(New System.Windows.Forms.Control() {Me.cmdSearch, Me.txtSearch, Me.lbl2, Me.cmbType, Me.lbl1})
        Me.grpSearch.Dock = System.Windows.Forms.DockStyle.Top
        Me.grpSearch.Name = "grpSearch"
        Me.grpSearch.Size = New System.Drawing.Size(408, 80)
        Me.grpSearch.TabIndex = 0
        Me.grpSearch.TabStop = False
        Me.grpSearch.Text = "Search"
        '
        'lbl1
        '
        Me.lbl1.Location = New System.Drawing.Point(8, 24)
        Me.lbl1.Name = "lbl1"
        Me.lbl1.Size = New System.Drawing.Size(72, 16)
        Me.lbl1.TabIndex = 0
        Me.lbl1.Text = "Search By:"
        '
        'cmbType
        '
        Me.cmbType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbType.Items.AddRange(New Object() {"Name", "Type", "Card Text", "Color", "Edition", "P/T", "Mana"})
        Me.cmbType.Location = New System.Drawing.Point(88, 20)
        Me.cmbType.Name = "cmbType"
        Me.cmbType.Size = New System.Drawing.Size(208, 21)
        Me.cmbType.TabIndex = 1
        '
        'lbl2
        '
        Me.lbl2.Location = New System.Drawing.Point(8, 52)
        Me.lbl2.Name = "lbl2"
        Me.lbl2.Size = New System.Drawing.Size(72, 16)
        Me.lbl2.TabIndex = 2
        Me.lbl2.Text = "Search For:"
        '
        'txtSearch
        '
        Me.txtSearch.Location = New System.Drawing.Point(88, 48)
        Me.txtSearch.Name = "txtSearch"
        Me.txtSearch.Size = New System.Drawing.Size(208, 20)
        Me.txtSearch.TabIndex = 3
        Me.txtSearch.Text = ""
        '
        'cmdSearch
        '
        Me.cmdSearch.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdSearch.Location = New System.Drawing.Point(312, 46)
        Me.cmdSearch.Name = "cmdSearch"
        Me.cmdSearch.Size = New System.Drawing.Size(80, 24)
        Me.cmdSearch.TabIndex = 4
        Me.cmdSearch.Text = "&Search"
        '
        'Splitter1
        '
        Me.Splitter1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Splitter1.Location = New System.Drawing.Point(0, 80)
        Me.Splitter1.Name = "Splitter1"
        Me.Splitter1.Size = New System.Drawing.Size(408, 3)
        Me.Splitter1.TabIndex = 1
        Me.Splitter1.TabStop = False
        '
        'grpCardInfo
        '
        Me.grpCardInfo.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label1, Me.lblText, Me.lbl10, Me.lblCMC, Me.lbl9, Me.lblPT, Me.lbl8, Me.lblType, Me.lbl7, Me.lblColor, Me.lbl6, Me.lblCost, Me.lbl5, Me.lblName, Me.lbl4, Me.cmbResults, Me.lbl3})
        Me.grpCardInfo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grpCardInfo.Name = "grpCardInfo"
        Me.grpCardInfo.TabIndex = 2
        Me.grpCardInfo.TabStop = False
        Me.grpCardInfo.Text = "Card Information"
        '
        'lbl3
        '
        Me.lbl3.Location = New System.Drawing.Point(8, 24)
        Me.lbl3.Name = "lbl3"
        Me.lbl3.Size = New System.Drawing.Size(72, 16)
        Me.lbl3.TabIndex = 0
        Me.lbl3.Text = "Results:"
        '
        'cmbResults
        '
        Me.cmbResults.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbResults.Location = New System.Drawing.Point(88, 20)
        Me.cmbResults.Name = "cmbResults"
        Me.cmbResults.Size = New System.Drawing.Size(304, 21)
        Me.cmbResults.TabIndex = 1
        '
        'lbl4
        '
        Me.lbl4.Location = New System.Drawing.Point(8, 56)
        Me.lbl4.Name = "lbl4"
        Me.lbl4.Size = New System.Drawing.Size(72, 16)
        Me.lbl4.TabIndex = 2
        Me.lbl4.Text = "Name:"
        '
        'lblName
        '
        Me.lblName.Location = New System.Drawing.Point(88, 56)
        Me.lblName.Name = "lblName"
        Me.lblName.Size = New System.Drawing.Size(304, 16)
        Me.lblName.TabIndex = 3
        Me.lblName.Text = ""
        '
        'lbl5
        '
        Me.lbl5.Location = New System.Drawing.Point(8, 80)
        Me.lbl5.Name = "lbl5"
        Me.lbl5.Size = New System.Drawing.Size(72, 16)
        Me.lbl5.TabIndex = 4
        Me.lbl5.Text = "Cost:"
        '
        'lblCost
        '
        Me.lblCost.Location = New System.Drawing.Point(88, 80)
        Me.lblCost.Name = "lblCost"
        Me.lblCost.Size = New System.Drawing.Size(304, 16)
        Me.lblCost.TabIndex = 5
        Me.lblCost.Text = ""
        '
        'lbl6
        '
        Me.lbl6.Location = New System.Drawing.Point(8, 104)
        Me.lbl6.Name = "lbl6"
        Me.lbl6.Size = New System.Drawing.Size(72, 16)
        Me.lbl6.TabIndex = 6
        Me.lbl6.Text = "Color:"
        '
        'lblColor
        '
        Me.lblColor.Location = New System.Drawing.Point(88, 104)
        Me.lblColor.Name = "lblColor"
        Me.lblColor.Size = New System.Drawing.Size(304, 16)
        Me.lblColor.TabIndex = 7
        Me.lblColor.Text = ""
        '
        'lbl7
        '
        Me.lbl7.Location = New System.Drawing.Point(8, 128)
        Me.lbl7.Name = "lbl7"
        Me.lbl7.Size = New System.Drawing.Size(72, 16)
        Me.lbl7.TabIndex = 8
        Me.lbl7.Text = "Type:"
        '
        'lblType
        '
        Me.lblType.Location = New System.Drawing.Point(88, 128)
        Me.lblType.Name = "lblType"
        Me.lblType.Size = New System.Drawing.Size(304, 16)
        Me.lblType.TabIndex = 9
        Me.lblType.Text = ""
        '
        'lbl8
        '
        Me.lbl8.Location = New System.Drawing.Point(8, 152)
        Me.lbl8.Name = "lbl8"
        Me.lbl8.Size = New System.Drawing.Size(72, 16)
        Me.lbl8.TabIndex = 10
        Me.lbl8.Text = "P/T:"
        '
        'lblPT
        '
        Me.lblPT.Location = New System.Drawing.Point(88, 152)
        Me.lblPT.Name = "lblPT"
        Me.lblPT.Size = New System.Drawing.Size(304, 16)
        Me.lblPT.TabIndex = 11
        Me.lblPT.Text = ""
        '
        'lbl9
        '
        Me.lbl9.Location = New System.Drawing.Point(8, 176)
        Me.lbl9.Name = "lbl9"
        Me.lbl9.Size = New System.Drawing.Size(72, 16)
        Me.lbl9.TabIndex = 12
        Me.lbl9.Text = "Mana:"
        '
        'lblCMC
        '
        Me.lblCMC.Location = New System.Drawing.Point(88, 176)
        Me.lblCMC.Name = "lblCMC"
        Me.lblCMC.Size = New System.Drawing.Size(304, 16)
        Me.lblCMC.TabIndex = 13
        Me.lblCMC.Text = ""
        '
        'lbl10
        '
        Me.lbl10.Location = New System.Drawing.Point(8, 200)
        Me.lbl10.Name = "lbl10"
        Me.lbl10.Size = New System.Drawing.Size(72, 16)
        Me.lbl10.TabIndex = 14
        Me.lbl10.Text = "Card Text:"
        '
        'lblText
        '
        Me.lblText.Location = New System.Drawing.Point(88, 200)
        Me.lblText.Name = "lblText"
        Me.lblText.Size = New System.Drawing.Size(304, 96)
        Me.lblText.TabIndex = 15
        Me.lblText.Text = ""
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(8, 304)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(384, 16)
        Me.Label1.TabIndex = 16
        Me.Label1.Text = "Choose a result to see its card; Enter in the search box searches."
        '
        'Splitter2
        '
        Me.Splitter2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Splitter2.Name = "Splitter2"
        Me.Splitter2.Size = New System.Drawing.Size(408, 3)
        Me.Splitter2.TabIndex = 3
        Me.Splitter2.TabStop = False
        '
        'grpClose
        '
        Me.grpClose.Controls.AddRange(New System.Windows.Forms.Control() {Me.cmdClose})
        Me.grpClose.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.grpClose.Name = "grpClose"
        Me.grpClose.Size = New System.Drawing.Size(408, 48)
        Me.grpClose.TabIndex = 4
        Me.grpClose.TabStop = False
        '
        'cmdClose
        '
        Me.cmdClose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdClose.Location = New System.Drawing.Point(312, 16)
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.Size = New System.Drawing.Size(80, 24)
        Me.cmdClose.TabIndex = 0
        Me.cmdClose.Text = "&Close"
        '
        'frmLibrary
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(408, 464)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.grpCardInfo, Me.Splitter2, Me.grpClose, Me.Splitter1, Me.grpSearch})
        Me.Name = "frmLibrary"
        Me.Text = "Library"
        Me.grpSearch.ResumeLayout(False)
        Me.grpCardInfo.ResumeLayout(False)
        Me.grpClose.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
#End Region
End Class
