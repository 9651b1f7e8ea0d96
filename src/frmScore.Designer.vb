Partial Class frmScore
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.grpYou = New System.Windows.Forms.GroupBox()
        Me.txtDeckY = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cmdForefitY = New System.Windows.Forms.Button()
        Me.chkFirstY = New System.Windows.Forms.CheckBox()
        Me.lblCH = New System.Windows.Forms.Label()
        Me.lbl3 = New System.Windows.Forms.Label()
        Me.lblDHL = New System.Windows.Forms.Label()
        Me.lbl5 = New System.Windows.Forms.Label()
        Me.cmdSubtract = New System.Windows.Forms.Button()
        Me.cmdAdd = New System.Windows.Forms.Button()
        Me.lbl6 = New System.Windows.Forms.Label()
        Me.txtEditYou = New System.Windows.Forms.TextBox()
        Me.lblDDL = New System.Windows.Forms.Label()
        Me.lbl4 = New System.Windows.Forms.Label()
        Me.lblCD = New System.Windows.Forms.Label()
        Me.lbl2 = New System.Windows.Forms.Label()
        Me.lblHP = New System.Windows.Forms.Label()
        Me.lbl1 = New System.Windows.Forms.Label()
        Me.picYou = New System.Windows.Forms.PictureBox()
        Me.grpEnemy = New System.Windows.Forms.GroupBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtDeckE = New System.Windows.Forms.TextBox()
        Me.cmdForefitE = New System.Windows.Forms.Button()
        Me.chkFirstE = New System.Windows.Forms.CheckBox()
        Me.lblCHE = New System.Windows.Forms.Label()
        Me.lbl9 = New System.Windows.Forms.Label()
        Me.lblDHLE = New System.Windows.Forms.Label()
        Me.lbl11 = New System.Windows.Forms.Label()
        Me.cmdSubtractE = New System.Windows.Forms.Button()
        Me.cmdAddE = New System.Windows.Forms.Button()
        Me.lbl12 = New System.Windows.Forms.Label()
        Me.txtEditEnemy = New System.Windows.Forms.TextBox()
        Me.lblDDLE = New System.Windows.Forms.Label()
        Me.lbl10 = New System.Windows.Forms.Label()
        Me.lblCDE = New System.Windows.Forms.Label()
        Me.lbl8 = New System.Windows.Forms.Label()
        Me.lblHPE = New System.Windows.Forms.Label()
        Me.lbl7 = New System.Windows.Forms.Label()
        Me.picEnemy = New System.Windows.Forms.PictureBox()
        Me.mnuMain1 = New System.Windows.Forms.MainMenu()
        Me.mnuFile = New System.Windows.Forms.MenuItem()
        Me.mnuNew = New System.Windows.Forms.MenuItem()
        Me.mnuExit = New System.Windows.Forms.MenuItem()
        Me.mnuOptions = New System.Windows.Forms.MenuItem()
        Me.mnuPause = New System.Windows.Forms.MenuItem()
        Me.mnuChange = New System.Windows.Forms.MenuItem()
        Me.mnuEN = New System.Windows.Forms.MenuItem()
        Me.mnuPicture = New System.Windows.Forms.MenuItem()
        Me.mnuPicYours = New System.Windows.Forms.MenuItem()
        Me.mnuPicEnemy = New System.Windows.Forms.MenuItem()
        Me.mnuSep3 = New System.Windows.Forms.MenuItem()
        Me.dlgOpen = New System.Windows.Forms.OpenFileDialog()
        Me.matchTimer = New System.Windows.Forms.Timer(Me.components)
        Me.cmdRound = New System.Windows.Forms.Button()
        Me.lblRound = New System.Windows.Forms.Label()
        Me.lblr = New System.Windows.Forms.Label()
        Me.grpRound = New System.Windows.Forms.GroupBox()
        Me.cmdRoundData = New System.Windows.Forms.Button()
        Me.lblPT = New System.Windows.Forms.Label()
        Me.lblPTl = New System.Windows.Forms.Label()
        Me.dlgSave = New System.Windows.Forms.SaveFileDialog()
        Me.MenuItem1 = New System.Windows.Forms.MenuItem()
        Me.MenuItem2 = New System.Windows.Forms.MenuItem()
        Me.grpYou.SuspendLayout()
        Me.grpEnemy.SuspendLayout()
        Me.grpRound.SuspendLayout()
        Me.SuspendLayout()
        '
        'grpYou
        '
        Me.grpYou.Controls.AddRange(New System.Windows.Forms.Control() {Me.txtDeckY, Me.Label1, Me.cmdForefitY, Me.chkFirstY, Me.lblCH, Me.lbl3, Me.lblDHL, Me.lbl5, Me.cmdSubtract, Me.cmdAdd, Me.lbl6, Me.txtEditYou, Me.lblDDL, Me.lbl4, Me.lblCD, Me.lbl2, Me.lblHP, Me.lbl1, Me.picYou})
        Me.grpYou.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.grpYou.Location = New System.Drawing.Point(0, 8)
        Me.grpYou.Name = "grpYou"
        Me.grpYou.Size = New System.Drawing.Size(272, 360)
        Me.grpYou.TabIndex = 0
        Me.grpYou.TabStop = False
        Me.grpYou.Text = "You:"
        '
        'txtDeckY
        '
        Me.txtDeckY.BackColor = System.Drawing.Color.White
        Me.txtDeckY.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDeckY.Location = New System.Drawing.Point(8, 240)
        Me.txtDeckY.Name = "txtDeckY"
        Me.txtDeckY.Size = New System.Drawing.Size(120, 20)
        Me.txtDeckY.TabIndex = 3
        Me.txtDeckY.Text = "Unknown"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(8, 216)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(65, 13)
        Me.Label1.TabIndex = 22
        Me.Label1.Text = "Deck Used:"
        '
        'cmdForefitY
        '
        Me.cmdForefitY.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdForefitY.Location = New System.Drawing.Point(8, 328)
        Me.cmdForefitY.Name = "cmdForefitY"
        Me.cmdForefitY.Size = New System.Drawing.Size(80, 24)
        Me.cmdForefitY.TabIndex = 5
        Me.cmdForefitY.Text = "Forefit"
        '
        'chkFirstY
        '
        Me.chkFirstY.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkFirstY.Location = New System.Drawing.Point(8, 168)
        Me.chkFirstY.Name = "chkFirstY"
        Me.chkFirstY.Size = New System.Drawing.Size(128, 16)
        Me.chkFirstY.TabIndex = 1
        Me.chkFirstY.Text = "You Go First"
        '
        'lblCH
        '
        Me.lblCH.AutoSize = True
        Me.lblCH.Location = New System.Drawing.Point(144, 144)
        Me.lblCH.Name = "lblCH"
        Me.lblCH.Size = New System.Drawing.Size(67, 13)
        Me.lblCH.TabIndex = 19
        Me.lblCH.Text = "0000000000"
        '
        'lbl3
        '
        Me.lbl3.AutoSize = True
        Me.lbl3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl3.Location = New System.Drawing.Point(144, 120)
        Me.lbl3.Name = "lbl3"
        Me.lbl3.Size = New System.Drawing.Size(107, 13)
        Me.lbl3.TabIndex = 18
        Me.lbl3.Text = "Cumulative Healed:"
        '
        'lblDHL
        '
        Me.lblDHL.AutoSize = True
        Me.lblDHL.Location = New System.Drawing.Point(144, 240)
        Me.lblDHL.Name = "lblDHL"
        Me.lblDHL.Size = New System.Drawing.Size(67, 13)
        Me.lblDHL.TabIndex = 17
        Me.lblDHL.Text = "0000000000"
        '
        'lbl5
        '
        Me.lbl5.AutoSize = True
        Me.lbl5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl5.Location = New System.Drawing.Point(144, 216)
        Me.lbl5.Name = "lbl5"
        Me.lbl5.Size = New System.Drawing.Size(118, 13)
        Me.lbl5.TabIndex = 16
        Me.lbl5.Text = "Damage Healed Last:"
        '
        'cmdSubtract
        '
        Me.cmdSubtract.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdSubtract.Location = New System.Drawing.Point(184, 328)
        Me.cmdSubtract.Name = "cmdSubtract"
        Me.cmdSubtract.Size = New System.Drawing.Size(80, 24)
        Me.cmdSubtract.TabIndex = 7
        Me.cmdSubtract.Text = "Subtract"
        '
        'cmdAdd
        '
        Me.cmdAdd.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdAdd.Location = New System.Drawing.Point(96, 328)
        Me.cmdAdd.Name = "cmdAdd"
        Me.cmdAdd.Size = New System.Drawing.Size(80, 24)
        Me.cmdAdd.TabIndex = 6
        Me.cmdAdd.Text = "Add"
        '
        'lbl6
        '
        Me.lbl6.AutoSize = True
        Me.lbl6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl6.Location = New System.Drawing.Point(144, 264)
        Me.lbl6.Name = "lbl6"
        Me.lbl6.Size = New System.Drawing.Size(47, 13)
        Me.lbl6.TabIndex = 15
        Me.lbl6.Text = "Edit HP:"
        '
        'txtEditYou
        '
        Me.txtEditYou.BackColor = System.Drawing.Color.White
        Me.txtEditYou.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtEditYou.Location = New System.Drawing.Point(144, 288)
        Me.txtEditYou.Name = "txtEditYou"
        Me.txtEditYou.Size = New System.Drawing.Size(120, 20)
        Me.txtEditYou.TabIndex = 4
        Me.txtEditYou.Text = "1"
        '
        'lblDDL
        '
        Me.lblDDL.AutoSize = True
        Me.lblDDL.Location = New System.Drawing.Point(144, 192)
        Me.lblDDL.Name = "lblDDL"
        Me.lblDDL.Size = New System.Drawing.Size(67, 13)
        Me.lblDDL.TabIndex = 13
        Me.lblDDL.Text = "0000000000"
        '
        'lbl4
        '
        Me.lbl4.AutoSize = True
        Me.lbl4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl4.Location = New System.Drawing.Point(144, 168)
        Me.lbl4.Name = "lbl4"
        Me.lbl4.Size = New System.Drawing.Size(108, 13)
        Me.lbl4.TabIndex = 12
        Me.lbl4.Text = "Damage Dealt Last:"
        '
        'lblCD
        '
        Me.lblCD.AutoSize = True
        Me.lblCD.Location = New System.Drawing.Point(144, 96)
        Me.lblCD.Name = "lblCD"
        Me.lblCD.Size = New System.Drawing.Size(67, 13)
        Me.lblCD.TabIndex = 11
        Me.lblCD.Text = "0000000000"
        '
        'lbl2
        '
        Me.lbl2.AutoSize = True
        Me.lbl2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl2.Location = New System.Drawing.Point(144, 72)
        Me.lbl2.Name = "lbl2"
        Me.lbl2.Size = New System.Drawing.Size(114, 13)
        Me.lbl2.TabIndex = 10
        Me.lbl2.Text = "Cumulative Damage:"
        '
        'lblHP
        '
        Me.lblHP.AutoSize = True
        Me.lblHP.Location = New System.Drawing.Point(144, 48)
        Me.lblHP.Name = "lblHP"
        Me.lblHP.Size = New System.Drawing.Size(67, 13)
        Me.lblHP.TabIndex = 9
        Me.lblHP.Text = "0000000000"
        '
        'lbl1
        '
        Me.lbl1.AutoSize = True
        Me.lbl1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl1.Location = New System.Drawing.Point(144, 24)
        Me.lbl1.Name = "lbl1"
        Me.lbl1.Size = New System.Drawing.Size(58, 13)
        Me.lbl1.TabIndex = 8
        Me.lbl1.Text = "Hit Points:"
        '
        'picYou
        '
        Me.picYou.Location = New System.Drawing.Point(16, 24)
        Me.picYou.Name = "picYou"
        Me.picYou.Size = New System.Drawing.Size(120, 120)
        Me.picYou.TabIndex = 7
        Me.picYou.TabStop = False
        '
        'grpEnemy
        '
        Me.grpEnemy.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label2, Me.txtDeckE, Me.cmdForefitE, Me.chkFirstE, Me.lblCHE, Me.lbl9, Me.lblDHLE, Me.lbl11, Me.cmdSubtractE, Me.cmdAddE, Me.lbl12, Me.txtEditEnemy, Me.lblDDLE, Me.lbl10, Me.lblCDE, Me.lbl8, Me.lblHPE, Me.lbl7, Me.picEnemy})
        Me.grpEnemy.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.grpEnemy.Location = New System.Drawing.Point(280, 8)
        Me.grpEnemy.Name = "grpEnemy"
        Me.grpEnemy.Size = New System.Drawing.Size(272, 360)
        Me.grpEnemy.TabIndex = 8
        Me.grpEnemy.TabStop = False
        Me.grpEnemy.Text = "Enemy:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(8, 216)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(65, 13)
        Me.Label2.TabIndex = 24
        Me.Label2.Text = "Deck Used:"
        '
        'txtDeckE
        '
        Me.txtDeckE.BackColor = System.Drawing.Color.White
        Me.txtDeckE.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDeckE.Location = New System.Drawing.Point(8, 240)
        Me.txtDeckE.Name = "txtDeckE"
        Me.txtDeckE.Size = New System.Drawing.Size(120, 20)
        Me.txtDeckE.TabIndex = 9
        Me.txtDeckE.Text = "Unknown"
        '
        'cmdForefitE
        '
        Me.cmdForefitE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdForefitE.Location = New System.Drawing.Point(8, 328)
        Me.cmdForefitE.Name = "cmdForefitE"
        Me.cmdForefitE.Size = New System.Drawing.Size(80, 24)
        Me.cmdForefitE.TabIndex = 11
        Me.cmdForefitE.Text = "Forefit"
        '
        'chkFirstE
        '
        Me.chkFirstE.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkFirstE.Location = New System.Drawing.Point(8, 168)
        Me.chkFirstE.Name = "chkFirstE"
        Me.chkFirstE.Size = New System.Drawing.Size(128, 16)
        Me.chkFirstE.TabIndex = 2
        Me.chkFirstE.Text = "Enemy Goes First"
        '
        'lblCHE
        '
        Me.lblCHE.AutoSize = True
        Me.lblCHE.Location = New System.Drawing.Point(144, 144)
        Me.lblCHE.Name = "lblCHE"
        Me.lblCHE.Size = New System.Drawing.Size(67, 13)
        Me.lblCHE.TabIndex = 21
        Me.lblCHE.Text = "0000000000"
        '
        'lbl9
        '
        Me.lbl9.AutoSize = True
        Me.lbl9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl9.Location = New System.Drawing.Point(144, 120)
        Me.lbl9.Name = "lbl9"
        Me.lbl9.Size = New System.Drawing.Size(107, 13)
        Me.lbl9.TabIndex = 20
        Me.lbl9.Text = "Cumulative Healed:"
        '
        'lblDHLE
        '
        Me.lblDHLE.AutoSize = True
        Me.lblDHLE.Location = New System.Drawing.Point(144, 240)
        Me.lblDHLE.Name = "lblDHLE"
        Me.lblDHLE.Size = New System.Drawing.Size(67, 13)
        Me.lblDHLE.TabIndex = 17
        Me.lblDHLE.Text = "0000000000"
        '
        'lbl11
        '
        Me.lbl11.AutoSize = True
        Me.lbl11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl11.Location = New System.Drawing.Point(144, 216)
        Me.lbl11.Name = "lbl11"
        Me.lbl11.Size = New System.Drawing.Size(118, 13)
        Me.lbl11.TabIndex = 16
        Me.lbl11.Text = "Damage Healed Last:"
        '
        'cmdSubtractE
        '
        Me.cmdSubtractE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdSubtractE.Location = New System.Drawing.Point(184, 328)
        Me.cmdSubtractE.Name = "cmdSubtractE"
        Me.cmdSubtractE.Size = New System.Drawing.Size(80, 24)
        Me.cmdSubtractE.TabIndex = 13
        Me.cmdSubtractE.Text = "Subtract"
        '
        'cmdAddE
        '
        Me.cmdAddE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdAddE.Location = New System.Drawing.Point(96, 328)
        Me.cmdAddE.Name = "cmdAddE"
        Me.cmdAddE.Size = New System.Drawing.Size(80, 24)
        Me.cmdAddE.TabIndex = 12
        Me.cmdAddE.Text = "Add"
        '
        'lbl12
        '
        Me.lbl12.AutoSize = True
        Me.lbl12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl12.Location = New System.Drawing.Point(144, 264)
        Me.lbl12.Name = "lbl12"
        Me.lbl12.Size = New System.Drawing.Size(47, 13)
        Me.lbl12.TabIndex = 15
        Me.lbl12.Text = "Edit HP:"
        '
        'txtEditEnemy
        '
        Me.txtEditEnemy.BackColor = System.Drawing.Color.White
        Me.txtEditEnemy.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtEditEnemy.Location = New System.Drawing.Point(144, 288)
        Me.txtEditEnemy.Name = "txtEditEnemy"
        Me.txtEditEnemy.Size = New System.Drawing.Size(120, 20)
        Me.txtEditEnemy.TabIndex = 10
        Me.txtEditEnemy.Text = "1"
        '
        'lblDDLE
        '
        Me.lblDDLE.AutoSize = True
        Me.lblDDLE.Location = New System.Drawing.Point(144, 192)
        Me.lblDDLE.Name = "lblDDLE"
        Me.lblDDLE.Size = New System.Drawing.Size(67, 13)
        Me.lblDDLE.TabIndex = 13
        Me.lblDDLE.Text = "0000000000"
        '
        'lbl10
        '
        Me.lbl10.AutoSize = True
        Me.lbl10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl10.Location = New System.Drawing.Point(144, 168)
        Me.lbl10.Name = "lbl10"
        Me.lbl10.Size = New System.Drawing.Size(108, 13)
        Me.lbl10.TabIndex = 12
        Me.lbl10.Text = "Damage Dealt Last:"
        '
        'lblCDE
        '
        Me.lblCDE.AutoSize = True
        Me.lblCDE.Location = New System.Drawing.Point(144, 96)
        Me.lblCDE.Name = "lblCDE"
        Me.lblCDE.Size = New System.Drawing.Size(67, 13)
        Me.lblCDE.TabIndex = 11
        Me.lblCDE.Text = "0000000000"
        '
        'lbl8
        '
        Me.lbl8.AutoSize = True
        Me.lbl8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl8.Location = New System.Drawing.Point(144, 72)
        Me.lbl8.Name = "lbl8"
        Me.lbl8.Size = New System.Drawing.Size(114, 13)
        Me.lbl8.TabIndex = 10
        Me.lbl8.Text = "Cumulative Damage:"
        '
        'lblHPE
        '
        Me.lblHPE.AutoSize = True
        Me.lblHPE.Location = New System.Drawing.Point(144, 48)
        Me.lblHPE.Name = "lblHPE"
        Me.lblHPE.Size = New System.Drawing.Size(67, 13)
        Me.lblHPE.TabIndex = 9
        Me.lblHPE.Text = "0000000000"
        '
        'lbl7
        '
        Me.lbl7.AutoSize = True
        Me.lbl7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl7.Location = New System.Drawing.Point(144, 24)
        Me.lbl7.Name = "lbl7"
        Me.lbl7.Size = New System.Drawing.Size(58, 13)
        Me.lbl7.TabIndex = 8
        Me.lbl7.Text = "Hit Points:"
        '
        'picEnemy
        '
        Me.picEnemy.Location = New System.Drawing.Point(16, 24)
        Me.picEnemy.Name = "picEnemy"
        Me.picEnemy.Size = New System.Drawing.Size(120, 120)
        Me.picEnemy.TabIndex = 7
        Me.picEnemy.TabStop = False
        '
        'mnuMain1
        '
        Me.mnuMain1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuFile, Me.mnuOptions})
        '
        'mnuFile
        '
        Me.mnuFile.Index = 0
        Me.mnuFile.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuNew, Me.MenuItem1, Me.mnuExit, Me.MenuItem2})
        Me.mnuFile.MergeType = System.Windows.Forms.MenuMerge.MergeItems
        Me.mnuFile.Text = "&File"
        '
        'mnuNew
        '
        Me.mnuNew.Index = 0
        Me.mnuNew.MergeOrder = 1
        Me.mnuNew.MergeType = System.Windows.Forms.MenuMerge.MergeItems
        Me.mnuNew.Text = "&New Game"
        '
        'mnuExit
        '
        Me.mnuExit.Index = 2
        Me.mnuExit.MergeOrder = 17
        Me.mnuExit.MergeType = System.Windows.Forms.MenuMerge.MergeItems
        Me.mnuExit.Text = "&Close Recorder"
        '
        'mnuOptions
        '
        Me.mnuOptions.Index = 1
        Me.mnuOptions.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuPause, Me.mnuChange, Me.mnuSep3})
        Me.mnuOptions.MergeOrder = 30
        Me.mnuOptions.MergeType = System.Windows.Forms.MenuMerge.MergeItems
        Me.mnuOptions.Text = "&Options"
        '
        'mnuPause
        '
        Me.mnuPause.Index = 0
        Me.mnuPause.MergeOrder = 21
        Me.mnuPause.MergeType = System.Windows.Forms.MenuMerge.MergeItems
        Me.mnuPause.Text = "&Pause Game"
        '
        'mnuChange
        '
        Me.mnuChange.Index = 1
        Me.mnuChange.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuEN, Me.mnuPicture})
        Me.mnuChange.MergeOrder = 22
        Me.mnuChange.MergeType = System.Windows.Forms.MenuMerge.MergeItems
        Me.mnuChange.Text = "C&hange"
        '
        'mnuEN
        '
        Me.mnuEN.Index = 0
        Me.mnuEN.Text = "&Enemy Name"
        '
        'mnuPicture
        '
        Me.mnuPicture.Index = 1
        Me.mnuPicture.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuPicYours, Me.mnuPicEnemy})
        Me.mnuPicture.Text = "&Picture"
        '
        'mnuPicYours
        '
        Me.mnuPicYours.Index = 0
        Me.mnuPicYours.Text = "&Your's"
        '
        'mnuPicEnemy
        '
        Me.mnuPicEnemy.Index = 1
        Me.mnuPicEnemy.Text = "Ene&my's"
        '
        'mnuSep3
        '
        Me.mnuSep3.Index = 2
        Me.mnuSep3.MergeOrder = 23
        Me.mnuSep3.MergeType = System.Windows.Forms.MenuMerge.MergeItems
        Me.mnuSep3.Text = "-"
        '
        'matchTimer
        '
        Me.matchTimer.Interval = 1000
        '
        'cmdRound
        '
        Me.cmdRound.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdRound.Location = New System.Drawing.Point(96, 40)
        Me.cmdRound.Name = "cmdRound"
        Me.cmdRound.Size = New System.Drawing.Size(80, 24)
        Me.cmdRound.TabIndex = 14
        Me.cmdRound.Text = "Next &Round"
        '
        'lblRound
        '
        Me.lblRound.AutoSize = True
        Me.lblRound.Location = New System.Drawing.Point(72, 16)
        Me.lblRound.Name = "lblRound"
        Me.lblRound.Size = New System.Drawing.Size(10, 13)
        Me.lblRound.TabIndex = 9
        Me.lblRound.Text = "0"
        '
        'lblr
        '
        Me.lblr.AutoSize = True
        Me.lblr.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblr.Location = New System.Drawing.Point(8, 16)
        Me.lblr.Name = "lblr"
        Me.lblr.Size = New System.Drawing.Size(52, 13)
        Me.lblr.TabIndex = 8
        Me.lblr.Text = "Round #:"
        '
        'grpRound
        '
        Me.grpRound.Controls.AddRange(New System.Windows.Forms.Control() {Me.cmdRoundData, Me.lblPT, Me.lblPTl, Me.lblRound, Me.cmdRound, Me.lblr})
        Me.grpRound.Location = New System.Drawing.Point(0, 368)
        Me.grpRound.Name = "grpRound"
        Me.grpRound.Size = New System.Drawing.Size(272, 72)
        Me.grpRound.TabIndex = 10
        Me.grpRound.TabStop = False
        '
        'cmdRoundData
        '
        Me.cmdRoundData.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdRoundData.Location = New System.Drawing.Point(184, 40)
        Me.cmdRoundData.Name = "cmdRoundData"
        Me.cmdRoundData.Size = New System.Drawing.Size(80, 24)
        Me.cmdRoundData.TabIndex = 15
        Me.cmdRoundData.Text = "Round Data"
        '
        'lblPT
        '
        Me.lblPT.AutoSize = True
        Me.lblPT.Location = New System.Drawing.Point(208, 16)
        Me.lblPT.Name = "lblPT"
        Me.lblPT.Size = New System.Drawing.Size(36, 13)
        Me.lblPT.TabIndex = 12
        Me.lblPT.Text = "Player"
        '
        'lblPTl
        '
        Me.lblPTl.AutoSize = True
        Me.lblPTl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPTl.Location = New System.Drawing.Point(120, 16)
        Me.lblPTl.Name = "lblPTl"
        Me.lblPTl.Size = New System.Drawing.Size(77, 13)
        Me.lblPTl.TabIndex = 11
        Me.lblPTl.Text = "Player's Turn:"
        '
        'dlgSave
        '
        Me.dlgSave.FileName = "roundData"
        '
        'MenuItem1
        '
        Me.MenuItem1.Index = 1
        Me.MenuItem1.MergeOrder = 3
        Me.MenuItem1.MergeType = System.Windows.Forms.MenuMerge.MergeItems
        Me.MenuItem1.Text = "-"
        '
        'MenuItem2
        '
        Me.MenuItem2.Index = 3
        Me.MenuItem2.MergeOrder = 18
        Me.MenuItem2.MergeType = System.Windows.Forms.MenuMerge.MergeItems
        Me.MenuItem2.Text = "-"
        '
        'frmScore
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(552, 441)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.grpRound, Me.grpEnemy, Me.grpYou})
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.Menu = Me.mnuMain1
        Me.Name = "frmScore"
        Me.Text = "Recording Game #0"
        Me.grpYou.ResumeLayout(False)
        Me.grpEnemy.ResumeLayout(False)
        Me.grpRound.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents txtEditEnemy As System.Windows.Forms.TextBox
    Friend WithEvents lblPT As System.Windows.Forms.Label
    Friend WithEvents lbl1 As System.Windows.Forms.Label
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents lbl2 As System.Windows.Forms.Label
    Friend WithEvents lbl3 As System.Windows.Forms.Label
    Friend WithEvents txtDeckY As System.Windows.Forms.TextBox
    Friend WithEvents lbl4 As System.Windows.Forms.Label
    Friend WithEvents lbl5 As System.Windows.Forms.Label
    Friend WithEvents lbl6 As System.Windows.Forms.Label
    Friend WithEvents mnuSep3 As System.Windows.Forms.MenuItem
    Friend WithEvents lbl7 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents mnuPause As System.Windows.Forms.MenuItem
    Friend WithEvents mnuFile As System.Windows.Forms.MenuItem
    Friend WithEvents mnuNew As System.Windows.Forms.MenuItem
    Friend WithEvents mnuMain1 As System.Windows.Forms.MainMenu
    Friend WithEvents mnuOptions As System.Windows.Forms.MenuItem
    Friend WithEvents cmdSubtract As System.Windows.Forms.Button
    Friend WithEvents cmdAdd As System.Windows.Forms.Button
    Friend WithEvents txtDeckE As System.Windows.Forms.TextBox
    Friend WithEvents lbl8 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lbl10 As System.Windows.Forms.Label
    Friend WithEvents lbl11 As System.Windows.Forms.Label
    Friend WithEvents lbl9 As System.Windows.Forms.Label
    Friend WithEvents cmdRoundData As System.Windows.Forms.Button
    Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
    Friend WithEvents cmdForefitE As System.Windows.Forms.Button
    Friend WithEvents cmdForefitY As System.Windows.Forms.Button
    Friend WithEvents lblDDL As System.Windows.Forms.Label
    Friend WithEvents lblCD As System.Windows.Forms.Label
    Friend WithEvents dlgSave As System.Windows.Forms.SaveFileDialog
    Friend WithEvents lblHP As System.Windows.Forms.Label
    Friend WithEvents grpYou As System.Windows.Forms.GroupBox
    Friend WithEvents grpEnemy As System.Windows.Forms.GroupBox
    Friend WithEvents lblPTl As System.Windows.Forms.Label
    Friend WithEvents txtEditYou As System.Windows.Forms.TextBox
    Friend WithEvents cmdSubtractE As System.Windows.Forms.Button
    Friend WithEvents cmdAddE As System.Windows.Forms.Button
    Friend WithEvents cmdRound As System.Windows.Forms.Button
    Friend WithEvents lblDDLE As System.Windows.Forms.Label
    Friend WithEvents lblCDE As System.Windows.Forms.Label
    Friend WithEvents chkFirstE As System.Windows.Forms.CheckBox
    Friend WithEvents lblHPE As System.Windows.Forms.Label
    Friend WithEvents mnuChange As System.Windows.Forms.MenuItem
    Friend WithEvents mnuEN As System.Windows.Forms.MenuItem
    Friend WithEvents chkFirstY As System.Windows.Forms.CheckBox
    Friend WithEvents mnuPicture As System.Windows.Forms.MenuItem
    Friend WithEvents mnuPicYours As System.Windows.Forms.MenuItem
    Friend WithEvents grpRound As System.Windows.Forms.GroupBox
    Friend WithEvents mnuPicEnemy As System.Windows.Forms.MenuItem
    Friend WithEvents mnuExit As System.Windows.Forms.MenuItem
    Friend WithEvents lblDHL As System.Windows.Forms.Label
    Friend WithEvents lblr As System.Windows.Forms.Label
    Friend WithEvents lblDHLE As System.Windows.Forms.Label
    Friend WithEvents lbl12 As System.Windows.Forms.Label
    Friend WithEvents lblCH As System.Windows.Forms.Label
    Friend WithEvents lblCHE As System.Windows.Forms.Label
    Friend WithEvents lblRound As System.Windows.Forms.Label
    Friend WithEvents picYou As System.Windows.Forms.PictureBox
    Friend WithEvents picEnemy As System.Windows.Forms.PictureBox
    Friend WithEvents dlgOpen As System.Windows.Forms.OpenFileDialog
    Friend WithEvents matchTimer As System.Windows.Forms.Timer
End Class
