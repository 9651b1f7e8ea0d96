Partial Class frmProbs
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
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents p1 As System.Windows.Forms.Panel
    Friend WithEvents lblr1 As System.Windows.Forms.Label
    Friend WithEvents p2 As System.Windows.Forms.Panel
    Friend WithEvents tc1 As System.Windows.Forms.TabControl
    Friend WithEvents lblrc As System.Windows.Forms.Label
    Friend WithEvents tp1 As System.Windows.Forms.TabPage
    Friend WithEvents CChart As AxMSChart20Lib.AxMSChart
    Friend WithEvents tp2 As System.Windows.Forms.TabPage
    Friend WithEvents lblr2 As System.Windows.Forms.Label
    Friend WithEvents tp3 As System.Windows.Forms.TabPage
    Friend WithEvents tvEB As System.Windows.Forms.TreeView
    Friend WithEvents Splitter2 As System.Windows.Forms.Splitter
    Friend WithEvents tp4 As System.Windows.Forms.TabPage
    Friend WithEvents lblr3 As System.Windows.Forms.Label
    Friend WithEvents lbl1 As System.Windows.Forms.Label
    Friend WithEvents Splitter1 As System.Windows.Forms.Splitter
    Friend WithEvents cmbType As System.Windows.Forms.ComboBox
    Friend WithEvents TChart As AxMSChart20Lib.AxMSChart
    Friend WithEvents tvdp As System.Windows.Forms.TreeView
    Friend WithEvents lblr4 As System.Windows.Forms.Label
    Friend WithEvents lbl2 As System.Windows.Forms.Label
    Friend WithEvents lbl9 As System.Windows.Forms.Label
    Friend WithEvents lbl8 As System.Windows.Forms.Label
    Friend WithEvents lbl3 As System.Windows.Forms.Label
    Friend WithEvents lbl4 As System.Windows.Forms.Label
    Friend WithEvents lbl5 As System.Windows.Forms.Label
    Friend WithEvents lbl11 As System.Windows.Forms.Label
    Friend WithEvents lbl6 As System.Windows.Forms.Label
    Friend WithEvents lbl7 As System.Windows.Forms.Label
    Friend WithEvents lblr10 As System.Windows.Forms.Label
    Friend WithEvents lblr9 As System.Windows.Forms.Label
    Friend WithEvents lbl10 As System.Windows.Forms.Label
    Friend WithEvents lblr8 As System.Windows.Forms.Label
    Friend WithEvents lblr7 As System.Windows.Forms.Label
    Friend WithEvents lblr6 As System.Windows.Forms.Label
    Friend WithEvents txtcr As System.Windows.Forms.TextBox
    Friend WithEvents lblr5 As System.Windows.Forms.Label

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmProbs))
        Me.p1 = New System.Windows.Forms.Panel()
        Me.tc1 = New System.Windows.Forms.TabControl()
        Me.tp1 = New System.Windows.Forms.TabPage()
        Me.CChart = New AxMSChart20Lib.AxMSChart()
        Me.tp2 = New System.Windows.Forms.TabPage()
        Me.TChart = New AxMSChart20Lib.AxMSChart()
        Me.tp3 = New System.Windows.Forms.TabPage()
        Me.tvEB = New System.Windows.Forms.TreeView()
        Me.tp4 = New System.Windows.Forms.TabPage()
        Me.txtcr = New System.Windows.Forms.TextBox()
        Me.lblrc = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblr10 = New System.Windows.Forms.Label()
        Me.lblr9 = New System.Windows.Forms.Label()
        Me.lblr8 = New System.Windows.Forms.Label()
        Me.lblr7 = New System.Windows.Forms.Label()
        Me.lblr6 = New System.Windows.Forms.Label()
        Me.lblr5 = New System.Windows.Forms.Label()
        Me.lblr4 = New System.Windows.Forms.Label()
        Me.lblr3 = New System.Windows.Forms.Label()
        Me.lblr2 = New System.Windows.Forms.Label()
        Me.lblr1 = New System.Windows.Forms.Label()
        Me.lbl11 = New System.Windows.Forms.Label()
        Me.lbl10 = New System.Windows.Forms.Label()
        Me.lbl9 = New System.Windows.Forms.Label()
        Me.lbl8 = New System.Windows.Forms.Label()
        Me.lbl7 = New System.Windows.Forms.Label()
        Me.lbl6 = New System.Windows.Forms.Label()
        Me.lbl5 = New System.Windows.Forms.Label()
        Me.lbl4 = New System.Windows.Forms.Label()
        Me.lbl3 = New System.Windows.Forms.Label()
        Me.lbl2 = New System.Windows.Forms.Label()
        Me.Splitter2 = New System.Windows.Forms.Splitter()
        Me.tvdp = New System.Windows.Forms.TreeView()
        Me.Splitter1 = New System.Windows.Forms.Splitter()
        Me.p2 = New System.Windows.Forms.Panel()
        Me.cmbType = New System.Windows.Forms.ComboBox()
        Me.lbl1 = New System.Windows.Forms.Label()
        Me.p1.SuspendLayout()
        Me.tc1.SuspendLayout()
        Me.tp1.SuspendLayout()
        CType(Me.CChart, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tp2.SuspendLayout()
        CType(Me.TChart, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tp3.SuspendLayout()
        Me.tp4.SuspendLayout()
        Me.p2.SuspendLayout()
        Me.SuspendLayout()
        '
        'p1
        '
        Me.p1.Controls.AddRange(New System.Windows.Forms.Control() {Me.tc1})
        Me.p1.Dock = System.Windows.Forms.DockStyle.Top
        Me.p1.Name = "p1"
        Me.p1.Size = New System.Drawing.Size(434, 432)
        Me.p1.TabIndex = 0
        '
        'tc1
        '
        Me.tc1.Controls.AddRange(New System.Windows.Forms.Control() {Me.tp1, Me.tp2, Me.tp3, Me.tp4})
        Me.tc1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tc1.Name = "tc1"
        Me.tc1.SelectedIndex = 0
        Me.tc1.Size = New System.Drawing.Size(434, 432)
        Me.tc1.TabIndex = 2
        '
        'tp1
        '
        Me.tp1.Controls.AddRange(New System.Windows.Forms.Control() {Me.CChart})
        Me.tp1.Location = New System.Drawing.Point(4, 22)
        Me.tp1.Name = "tp1"
        Me.tp1.Size = New System.Drawing.Size(426, 406)
        Me.tp1.TabIndex = 0
        Me.tp1.Text = "Color Breakdown"
        '
        'CChart
        '
        Me.CChart.ContainingControl = Me
        Me.CChart.DataSource = Nothing
        Me.CChart.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CChart.Name = "CChart"
        Me.CChart.OcxState = CType(resources.GetObject("CChart.OcxState"), System.Windows.Forms.AxHost.State)
        Me.CChart.Size = New System.Drawing.Size(426, 406)
        Me.CChart.TabIndex = 15
        '
        'tp2
        '
        Me.tp2.Controls.AddRange(New System.Windows.Forms.Control() {Me.TChart})
        Me.tp2.Location = New System.Drawing.Point(4, 22)
        Me.tp2.Name = "tp2"
        Me.tp2.Size = New System.Drawing.Size(426, 406)
        Me.tp2.TabIndex = 1
        Me.tp2.Text = "Type Breakdown"
        Me.tp2.Visible = False
        '
        'TChart
        '
        Me.TChart.ContainingControl = Me
        Me.TChart.DataSource = Nothing
        Me.TChart.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TChart.Name = "TChart"
        Me.TChart.OcxState = CType(resources.GetObject("TChart.OcxState"), System.Windows.Forms.AxHost.State)
        Me.TChart.Size = New System.Drawing.Size(426, 406)
        Me.TChart.TabIndex = 16
        '
        'tp3
        '
        Me.tp3.Controls.AddRange(New System.Windows.Forms.Control() {Me.tvEB})
        Me.tp3.Location = New System.Drawing.Point(4, 22)
        Me.tp3.Name = "tp3"
        Me.tp3.Size = New System.Drawing.Size(426, 406)
        Me.tp3.TabIndex = 3
        Me.tp3.Text = "Edition Breakdown"
        Me.tp3.Visible = False
        '
        'tvEB
        '
        Me.tvEB.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tvEB.ImageIndex = -1
        Me.tvEB.Name = "tvEB"
        Me.tvEB.Nodes.AddRange(New System.Windows.Forms.TreeNode() {New System.Windows.Forms.TreeNode("Alpha"), New System.Windows.Forms.TreeNode("Alliances"), New System.Windows.Forms.TreeNode("Arabian Nights"), New System.Windows.Forms.TreeNode("Apocalypse"), New System.Windows.Forms.TreeNode("Antiquities"), New System.Windows.Forms.TreeNode("Anthologies"), New System.Windows.Forms.TreeNode("Beta"), New System.Windows.Forms.TreeNode("Chronicles"), New System.Windows.Forms.TreeNode("The Dark"), New System.Windows.Forms.TreeNode("Exodous"), New System.Windows.Forms.TreeNode("Fallen Empires"), New System.Windows.Forms.TreeNode("Homelands"), New System.Windows.Forms.TreeNode("Ice Age"), New System.Windows.Forms.TreeNode("Invasion"), New System.Windows.Forms.TreeNode("Judgment"), New System.Windows.Forms.TreeNode("Legions"), New System.Windows.Forms.TreeNode("Legends"), New System.Windows.Forms.TreeNode("Mirage"), New System.Windows.Forms.TreeNode("Mercadian Masques"), New System.Windows.Forms.TreeNode("Nemesis"), New System.Windows.Forms.TreeNode("Oddyssey"), New System.Windows.Forms.TreeNode("Onslaught"), New System.Windows.Forms.TreeNode("Oversized"), New System.Windows.Forms.TreeNode("Portal Second Age"), New System.Windows.Forms.TreeNode("Portal Three Kingdoms"), New System.Windows.Forms.TreeNode("Plainshift"), New System.Windows.Forms.TreeNode("Portal"), New System.Windows.Forms.TreeNode("Prophecy"), New System.Windows.Forms.TreeNode("Revised"), New System.Windows.Forms.TreeNode("Stronghold"), New System.Windows.Forms.TreeNode("Starter"), New System.Windows.Forms.TreeNode("Tempest"), New System.Windows.Forms.TreeNode("Token"), New System.Windows.Forms.TreeNode("Torment"), New System.Windows.Forms.TreeNode("Unlimited"), New System.Windows.Forms.TreeNode("Urza's Destiny"), New System.Windows.Forms.TreeNode("Unglued"), New System.Windows.Forms.TreeNode("Urza's Legacy"), New System.Windows.Forms.TreeNode("Urza's Saga"), New System.Windows.Forms.TreeNode("Vanguard"), New System.Windows.Forms.TreeNode("Visions"), New System.Windows.Forms.TreeNode("Weatherlight"), New System.Windows.Forms.TreeNode("World Championship Deck 1999"), New System.Windows.Forms.TreeNode("4th Edition"), New System.Windows.Forms.TreeNode("5th Edition"), New System.Windows.Forms.TreeNode("6th Edition"), New System.Windows.Forms.TreeNode("7th Edition"), New System.Windows.Forms.TreeNode("Scourge")})
        Me.tvEB.SelectedImageIndex = -1
        Me.tvEB.Size = New System.Drawing.Size(426, 406)
        Me.tvEB.TabIndex = 0
        '
        'tp4
        '
        Me.tp4.Controls.AddRange(New System.Windows.Forms.Control() {Me.txtcr, Me.lblrc, Me.Label1, Me.lblr10, Me.lblr9, Me.lblr8, Me.lblr7, Me.lblr6, Me.lblr5, Me.lblr4, Me.lblr3, Me.lblr2, Me.lblr1, Me.lbl11, Me.lbl10, Me.lbl9, Me.lbl8, Me.lbl7, Me.lbl6, Me.lbl5, Me.lbl4, Me.lbl3, Me.lbl2, Me.Splitter2, Me.tvdp})
        Me.tp4.Location = New System.Drawing.Point(4, 22)
        Me.tp4.Name = "tp4"
        Me.tp4.Size = New System.Drawing.Size(426, 406)
        Me.tp4.TabIndex = 2
        Me.tp4.Text = "Draw Probability"
        Me.tp4.Visible = False
        '
        'txtcr
        '
        Me.txtcr.Location = New System.Drawing.Point(304, 336)
        Me.txtcr.Name = "txtcr"
        Me.txtcr.Size = New System.Drawing.Size(32, 20)
        Me.txtcr.TabIndex = 25
        Me.txtcr.Text = "000"
        '
        'lblrc
        '
        Me.lblrc.AutoSize = True
        Me.lblrc.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblrc.Location = New System.Drawing.Point(320, 368)
        Me.lblrc.Name = "lblrc"
        Me.lblrc.Size = New System.Drawing.Size(0, 15)
        Me.lblrc.TabIndex = 24
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(256, 336)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(33, 15)
        Me.Label1.TabIndex = 23
        Me.Label1.Text = "Turn"
        '
        'lblr10
        '
        Me.lblr10.AutoSize = True
        Me.lblr10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblr10.Location = New System.Drawing.Point(328, 304)
        Me.lblr10.Name = "lblr10"
        Me.lblr10.Size = New System.Drawing.Size(0, 15)
        Me.lblr10.TabIndex = 22
        '
        'lblr9
        '
        Me.lblr9.AutoSize = True
        Me.lblr9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblr9.Location = New System.Drawing.Point(328, 272)
        Me.lblr9.Name = "lblr9"
        Me.lblr9.Size = New System.Drawing.Size(0, 15)
        Me.lblr9.TabIndex = 21
        '
        'lblr8
        '
        Me.lblr8.AutoSize = True
        Me.lblr8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblr8.Location = New System.Drawing.Point(328, 240)
        Me.lblr8.Name = "lblr8"
        Me.lblr8.Size = New System.Drawing.Size(0, 15)
        Me.lblr8.TabIndex = 20
        '
        'lblr7
        '
        Me.lblr7.AutoSize = True
        Me.lblr7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblr7.Location = New System.Drawing.Point(328, 208)
        Me.lblr7.Name = "lblr7"
        Me.lblr7.Size = New System.Drawing.Size(0, 15)
        Me.lblr7.TabIndex = 19
        '
        'lblr6
        '
        Me.lblr6.AutoSize = True
        Me.lblr6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblr6.Location = New System.Drawing.Point(328, 176)
        Me.lblr6.Name = "lblr6"
        Me.lblr6.Size = New System.Drawing.Size(0, 15)
        Me.lblr6.TabIndex = 18
        '
        'lblr5
        '
        Me.lblr5.AutoSize = True
        Me.lblr5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblr5.Location = New System.Drawing.Point(328, 144)
        Me.lblr5.Name = "lblr5"
        Me.lblr5.Size = New System.Drawing.Size(0, 15)
        Me.lblr5.TabIndex = 17
        '
        'lblr4
        '
        Me.lblr4.AutoSize = True
        Me.lblr4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblr4.Location = New System.Drawing.Point(328, 112)
        Me.lblr4.Name = "lblr4"
        Me.lblr4.Size = New System.Drawing.Size(0, 15)
        Me.lblr4.TabIndex = 16
        '
        'lblr3
        '
        Me.lblr3.AutoSize = True
        Me.lblr3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblr3.Location = New System.Drawing.Point(328, 80)
        Me.lblr3.Name = "lblr3"
        Me.lblr3.Size = New System.Drawing.Size(0, 15)
        Me.lblr3.TabIndex = 15
        '
        'lblr2
        '
        Me.lblr2.AutoSize = True
        Me.lblr2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblr2.Location = New System.Drawing.Point(328, 48)
        Me.lblr2.Name = "lblr2"
        Me.lblr2.Size = New System.Drawing.Size(0, 15)
        Me.lblr2.TabIndex = 14
        '
        'lblr1
        '
        Me.lblr1.AutoSize = True
        Me.lblr1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblr1.Location = New System.Drawing.Point(328, 16)
        Me.lblr1.Name = "lblr1"
        Me.lblr1.Size = New System.Drawing.Size(0, 15)
        Me.lblr1.TabIndex = 13
        '
        'lbl11
        '
        Me.lbl11.AutoSize = True
        Me.lbl11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl11.Location = New System.Drawing.Point(256, 304)
        Me.lbl11.Name = "lbl11"
        Me.lbl11.Size = New System.Drawing.Size(53, 15)
        Me.lbl11.TabIndex = 12
        Me.lbl11.Text = "Turn10:"
        '
        'lbl10
        '
        Me.lbl10.AutoSize = True
        Me.lbl10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl10.Location = New System.Drawing.Point(256, 272)
        Me.lbl10.Name = "lbl10"
        Me.lbl10.Size = New System.Drawing.Size(49, 15)
        Me.lbl10.TabIndex = 11
        Me.lbl10.Text = "Turn 9:"
        '
        'lbl9
        '
        Me.lbl9.AutoSize = True
        Me.lbl9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl9.Location = New System.Drawing.Point(256, 240)
        Me.lbl9.Name = "lbl9"
        Me.lbl9.Size = New System.Drawing.Size(49, 15)
        Me.lbl9.TabIndex = 10
        Me.lbl9.Text = "Turn 8:"
        '
        'lbl8
        '
        Me.lbl8.AutoSize = True
        Me.lbl8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl8.Location = New System.Drawing.Point(256, 208)
        Me.lbl8.Name = "lbl8"
        Me.lbl8.Size = New System.Drawing.Size(49, 15)
        Me.lbl8.TabIndex = 9
        Me.lbl8.Text = "Turn 7:"
        '
        'lbl7
        '
        Me.lbl7.AutoSize = True
        Me.lbl7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl7.Location = New System.Drawing.Point(256, 176)
        Me.lbl7.Name = "lbl7"
        Me.lbl7.Size = New System.Drawing.Size(49, 15)
        Me.lbl7.TabIndex = 8
        Me.lbl7.Text = "Turn 6:"
        '
        'lbl6
        '
        Me.lbl6.AutoSize = True
        Me.lbl6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl6.Location = New System.Drawing.Point(256, 144)
        Me.lbl6.Name = "lbl6"
        Me.lbl6.Size = New System.Drawing.Size(49, 15)
        Me.lbl6.TabIndex = 7
        Me.lbl6.Text = "Turn 5:"
        '
        'lbl5
        '
        Me.lbl5.AutoSize = True
        Me.lbl5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl5.Location = New System.Drawing.Point(256, 112)
        Me.lbl5.Name = "lbl5"
        Me.lbl5.Size = New System.Drawing.Size(49, 15)
        Me.lbl5.TabIndex = 6
        Me.lbl5.Text = "Turn 4:"
        '
        'lbl4
        '
        Me.lbl4.AutoSize = True
        Me.lbl4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl4.Location = New System.Drawing.Point(256, 80)
        Me.lbl4.Name = "lbl4"
        Me.lbl4.Size = New System.Drawing.Size(49, 15)
        Me.lbl4.TabIndex = 5
        Me.lbl4.Text = "Turn 3:"
        '
        'lbl3
        '
        Me.lbl3.AutoSize = True
        Me.lbl3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl3.Location = New System.Drawing.Point(256, 48)
        Me.lbl3.Name = "lbl3"
        Me.lbl3.Size = New System.Drawing.Size(49, 15)
        Me.lbl3.TabIndex = 4
        Me.lbl3.Text = "Turn 2:"
        '
        'lbl2
        '
        Me.lbl2.AutoSize = True
        Me.lbl2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl2.Location = New System.Drawing.Point(256, 16)
        Me.lbl2.Name = "lbl2"
        Me.lbl2.Size = New System.Drawing.Size(49, 15)
        Me.lbl2.TabIndex = 3
        Me.lbl2.Text = "Turn 1:"
        '
        'Splitter2
        '
        Me.Splitter2.Enabled = False
        Me.Splitter2.Location = New System.Drawing.Point(232, 0)
        Me.Splitter2.Name = "Splitter2"
        Me.Splitter2.Size = New System.Drawing.Size(8, 406)
        Me.Splitter2.TabIndex = 2
        Me.Splitter2.TabStop = False
        '
        'tvdp
        '
        Me.tvdp.Dock = System.Windows.Forms.DockStyle.Left
        Me.tvdp.ImageIndex = -1
        Me.tvdp.Name = "tvdp"
        Me.tvdp.Nodes.AddRange(New System.Windows.Forms.TreeNode() {New System.Windows.Forms.TreeNode("Alpha"), New System.Windows.Forms.TreeNode("Alliances"), New System.Windows.Forms.TreeNode("Arabian Nights"), New System.Windows.Forms.TreeNode("Apocalypse"), New System.Windows.Forms.TreeNode("Antiquities"), New System.Windows.Forms.TreeNode("Anthologies"), New System.Windows.Forms.TreeNode("Beta"), New System.Windows.Forms.TreeNode("Chronicles"), New System.Windows.Forms.TreeNode("The Dark"), New System.Windows.Forms.TreeNode("Exodous"), New System.Windows.Forms.TreeNode("Fallen Empires"), New System.Windows.Forms.TreeNode("Homelands"), New System.Windows.Forms.TreeNode("Ice Age"), New System.Windows.Forms.TreeNode("Invasion"), New System.Windows.Forms.TreeNode("Judgment"), New System.Windows.Forms.TreeNode("Legions"), New System.Windows.Forms.TreeNode("Legends"), New System.Windows.Forms.TreeNode("Mirage"), New System.Windows.Forms.TreeNode("Mercadian Masques"), New System.Windows.Forms.TreeNode("Nemesis"), New System.Windows.Forms.TreeNode("Oddyssey"), New System.Windows.Forms.TreeNode("Onslaught"), New System.Windows.Forms.TreeNode("Oversize"), New System.Windows.Forms.TreeNode("Portal Second Age"), New System.Windows.Forms.TreeNode("Portal Three Kingdoms"), New System.Windows.Forms.TreeNode("Plainshift"), New System.Windows.Forms.TreeNode("Portal"), New System.Windows.Forms.TreeNode("Prophecy"), New System.Windows.Forms.TreeNode("Revised"), New System.Windows.Forms.TreeNode("Stronghold"), New System.Windows.Forms.TreeNode("Starter"), New System.Windows.Forms.TreeNode("Tempest"), New System.Windows.Forms.TreeNode("Token"), New System.Windows.Forms.TreeNode("Torment"), New System.Windows.Forms.TreeNode("Unlimited"), New System.Windows.Forms.TreeNode("Urza's Destiny"), New System.Windows.Forms.TreeNode("Unglued"), New System.Windows.Forms.TreeNode("Urza's Legacy"), New System.Windows.Forms.TreeNode("Urza's Saga"), New System.Windows.Forms.TreeNode("Vanguard"), New System.Windows.Forms.TreeNode("Visions"), New System.Windows.Forms.TreeNode("Weatherlight"), New System.Windows.Forms.TreeNode("World Championship Deck 1999"), New System.Windows.Forms.TreeNode("4th Edition"), New System.Windows.Forms.TreeNode("5th Edition"), New System.Windows.Forms.TreeNode("6th Edition"), New System.Windows.Forms.TreeNode("7th Edition"), New System.Windows.Forms.TreeNode("Scourge")})
        Me.tvdp.SelectedImageIndex = -1
        Me.tvdp.Size = New System.Drawing.Size(232, 406)
        Me.tvdp.TabIndex = 1
        '
        'Splitter1
        '
        Me.Splitter1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Splitter1.Location = New System.Drawing.Point(0, 432)
        Me.Splitter1.Name = "Splitter1"
        Me.Splitter1.Size = New System.Drawing.Size(434, 8)
        Me.Splitter1.TabIndex = 1
        Me.Splitter1.TabStop = False
        '
        'p2
        '
        Me.p2.Controls.AddRange(New System.Windows.Forms.Control() {Me.cmbType, Me.lbl1})
        Me.p2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.p2.Location = New System.Drawing.Point(0, 440)
        Me.p2.Name = "p2"
        Me.p2.Size = New System.Drawing.Size(434, 55)
        Me.p2.TabIndex = 2
        '
        'cmbType
        '
        Me.cmbType.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbType.Items.AddRange(New Object() {"2D Pie (Default)", "2D Bar", "3D Bar"})
        Me.cmbType.Location = New System.Drawing.Point(88, 16)
        Me.cmbType.Name = "cmbType"
        Me.cmbType.Size = New System.Drawing.Size(328, 21)
        Me.cmbType.TabIndex = 1
        '
        'lbl1
        '
        Me.lbl1.AutoSize = True
        Me.lbl1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl1.Location = New System.Drawing.Point(8, 20)
        Me.lbl1.Name = "lbl1"
        Me.lbl1.Size = New System.Drawing.Size(66, 13)
        Me.lbl1.TabIndex = 0
        Me.lbl1.Text = "Chart Style:"
        '
        'frmProbs
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(434, 495)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.p2, Me.Splitter1, Me.p1})
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmProbs"
        Me.Text = "Deck Statistics"
        Me.p1.ResumeLayout(False)
        Me.tc1.ResumeLayout(False)
        Me.tp1.ResumeLayout(False)
        CType(Me.CChart, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tp2.ResumeLayout(False)
        CType(Me.TChart, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tp3.ResumeLayout(False)
        Me.tp4.ResumeLayout(False)
        Me.p2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
