Partial Class frmScoreMP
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
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.grpYou = New System.Windows.Forms.GroupBox()
        Me.cmdYSub = New System.Windows.Forms.Button()
        Me.cmdYAdd = New System.Windows.Forms.Button()
        Me.lbl2 = New System.Windows.Forms.Label()
        Me.lblYHP = New System.Windows.Forms.Label()
        Me.txtYAS = New System.Windows.Forms.TextBox()
        Me.lbl1 = New System.Windows.Forms.Label()
        Me.grpE2 = New System.Windows.Forms.GroupBox()
        Me.cmdE2Sub = New System.Windows.Forms.Button()
        Me.cmdE2Add = New System.Windows.Forms.Button()
        Me.lbl6 = New System.Windows.Forms.Label()
        Me.lblE2HP = New System.Windows.Forms.Label()
        Me.txtE2AS = New System.Windows.Forms.TextBox()
        Me.lbl5 = New System.Windows.Forms.Label()
        Me.grpE4 = New System.Windows.Forms.GroupBox()
        Me.cmdE4Sub = New System.Windows.Forms.Button()
        Me.cmdE4Add = New System.Windows.Forms.Button()
        Me.lbl10 = New System.Windows.Forms.Label()
        Me.lblE4HP = New System.Windows.Forms.Label()
        Me.txtE4AS = New System.Windows.Forms.TextBox()
        Me.lbl9 = New System.Windows.Forms.Label()
        Me.grpE6 = New System.Windows.Forms.GroupBox()
        Me.cmdE6Sub = New System.Windows.Forms.Button()
        Me.cmdE6Add = New System.Windows.Forms.Button()
        Me.lbl14 = New System.Windows.Forms.Label()
        Me.lblE6HP = New System.Windows.Forms.Label()
        Me.txtE6AS = New System.Windows.Forms.TextBox()
        Me.lbl13 = New System.Windows.Forms.Label()
        Me.grpE1 = New System.Windows.Forms.GroupBox()
        Me.cmdE1Sub = New System.Windows.Forms.Button()
        Me.cmdE1Add = New System.Windows.Forms.Button()
        Me.lbl4 = New System.Windows.Forms.Label()
        Me.lblE1HP = New System.Windows.Forms.Label()
        Me.txtE1AS = New System.Windows.Forms.TextBox()
        Me.lbl3 = New System.Windows.Forms.Label()
        Me.grpE3 = New System.Windows.Forms.GroupBox()
        Me.cmdE3Sub = New System.Windows.Forms.Button()
        Me.cmdE3Add = New System.Windows.Forms.Button()
        Me.lbl8 = New System.Windows.Forms.Label()
        Me.lblE3HP = New System.Windows.Forms.Label()
        Me.txtE3AS = New System.Windows.Forms.TextBox()
        Me.lbl7 = New System.Windows.Forms.Label()
        Me.grpE5 = New System.Windows.Forms.GroupBox()
        Me.cmdE5Sub = New System.Windows.Forms.Button()
        Me.cmdE5Add = New System.Windows.Forms.Button()
        Me.lbl12 = New System.Windows.Forms.Label()
        Me.lblE5HP = New System.Windows.Forms.Label()
        Me.txtE5AS = New System.Windows.Forms.TextBox()
        Me.lbl11 = New System.Windows.Forms.Label()
        Me.grpE7 = New System.Windows.Forms.GroupBox()
        Me.cmdE7Sub = New System.Windows.Forms.Button()
        Me.cmdE7Add = New System.Windows.Forms.Button()
        Me.lbl16 = New System.Windows.Forms.Label()
        Me.lblE7HP = New System.Windows.Forms.Label()
        Me.txtE7AS = New System.Windows.Forms.TextBox()
        Me.lbl15 = New System.Windows.Forms.Label()
        Me.cmdClose = New System.Windows.Forms.Button()
        Me.cmdReset = New System.Windows.Forms.Button()
        Me.lblInst = New System.Windows.Forms.Label()
        Me.grpYou.SuspendLayout()
        Me.grpE2.SuspendLayout()
        Me.grpE4.SuspendLayout()
        Me.grpE6.SuspendLayout()
        Me.grpE1.SuspendLayout()
        Me.grpE3.SuspendLayout()
        Me.grpE5.SuspendLayout()
        Me.grpE7.SuspendLayout()
        Me.SuspendLayout()
        '
        'grpYou
        '
        Me.grpYou.Controls.AddRange(New System.Windows.Forms.Control() {Me.cmdYSub, Me.cmdYAdd, Me.lbl2, Me.lblYHP, Me.txtYAS, Me.lbl1})
        Me.grpYou.Location = New System.Drawing.Point(8, 0)
        Me.grpYou.Name = "grpYou"
        Me.grpYou.Size = New System.Drawing.Size(312, 80)
        Me.grpYou.TabIndex = 0
        Me.grpYou.TabStop = False
        Me.grpYou.Text = "You:"
        '
        'cmdYSub
        '
        Me.cmdYSub.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdYSub.Location = New System.Drawing.Point(272, 46)
        Me.cmdYSub.Name = "cmdYSub"
        Me.cmdYSub.Size = New System.Drawing.Size(24, 24)
        Me.cmdYSub.TabIndex = 3
        Me.cmdYSub.Text = "-"
        '
        'cmdYAdd
        '
        Me.cmdYAdd.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdYAdd.Location = New System.Drawing.Point(240, 46)
        Me.cmdYAdd.Name = "cmdYAdd"
        Me.cmdYAdd.Size = New System.Drawing.Size(24, 24)
        Me.cmdYAdd.TabIndex = 2
        Me.cmdYAdd.Text = "+"
        '
        'lbl2
        '
        Me.lbl2.AutoSize = True
        Me.lbl2.Location = New System.Drawing.Point(16, 48)
        Me.lbl2.Name = "lbl2"
        Me.lbl2.Size = New System.Drawing.Size(24, 13)
        Me.lbl2.TabIndex = 3
        Me.lbl2.Text = "+ / -"
        '
        'lblYHP
        '
        Me.lblYHP.Location = New System.Drawing.Point(72, 24)
        Me.lblYHP.Name = "lblYHP"
        Me.lblYHP.Size = New System.Drawing.Size(144, 16)
        Me.lblYHP.TabIndex = 2
        Me.lblYHP.Text = "0000000000"
        '
        'txtYAS
        '
        Me.txtYAS.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtYAS.Location = New System.Drawing.Point(72, 48)
        Me.txtYAS.Name = "txtYAS"
        Me.txtYAS.Size = New System.Drawing.Size(144, 20)
        Me.txtYAS.TabIndex = 1
        Me.txtYAS.Text = ""
        '
        'lbl1
        '
        Me.lbl1.AutoSize = True
        Me.lbl1.Location = New System.Drawing.Point(16, 24)
        Me.lbl1.Name = "lbl1"
        Me.lbl1.Size = New System.Drawing.Size(56, 13)
        Me.lbl1.TabIndex = 0
        Me.lbl1.Text = "Hit Points:"
        '
        'grpE2
        '
        Me.grpE2.Controls.AddRange(New System.Windows.Forms.Control() {Me.cmdE2Sub, Me.cmdE2Add, Me.lbl6, Me.lblE2HP, Me.txtE2AS, Me.lbl5})
        Me.grpE2.Location = New System.Drawing.Point(8, 88)
        Me.grpE2.Name = "grpE2"
        Me.grpE2.Size = New System.Drawing.Size(312, 80)
        Me.grpE2.TabIndex = 8
        Me.grpE2.TabStop = False
        Me.grpE2.Text = "Enemy 2:"
        '
        'cmdE2Sub
        '
        Me.cmdE2Sub.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdE2Sub.Location = New System.Drawing.Point(272, 46)
        Me.cmdE2Sub.Name = "cmdE2Sub"
        Me.cmdE2Sub.Size = New System.Drawing.Size(24, 24)
        Me.cmdE2Sub.TabIndex = 11
        Me.cmdE2Sub.Text = "-"
        '
        'cmdE2Add
        '
        Me.cmdE2Add.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdE2Add.Location = New System.Drawing.Point(240, 46)
        Me.cmdE2Add.Name = "cmdE2Add"
        Me.cmdE2Add.Size = New System.Drawing.Size(24, 24)
        Me.cmdE2Add.TabIndex = 10
        Me.cmdE2Add.Text = "+"
        '
        'lbl6
        '
        Me.lbl6.AutoSize = True
        Me.lbl6.Location = New System.Drawing.Point(16, 48)
        Me.lbl6.Name = "lbl6"
        Me.lbl6.Size = New System.Drawing.Size(24, 13)
        Me.lbl6.TabIndex = 3
        Me.lbl6.Text = "+ / -"
        '
        'lblE2HP
        '
        Me.lblE2HP.Location = New System.Drawing.Point(72, 24)
        Me.lblE2HP.Name = "lblE2HP"
        Me.lblE2HP.Size = New System.Drawing.Size(144, 16)
        Me.lblE2HP.TabIndex = 2
        Me.lblE2HP.Text = "0000000000"
        '
        'txtE2AS
        '
        Me.txtE2AS.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtE2AS.Location = New System.Drawing.Point(72, 48)
        Me.txtE2AS.Name = "txtE2AS"
        Me.txtE2AS.Size = New System.Drawing.Size(144, 20)
        Me.txtE2AS.TabIndex = 9
        Me.txtE2AS.Text = ""
        '
        'lbl5
        '
        Me.lbl5.AutoSize = True
        Me.lbl5.Location = New System.Drawing.Point(16, 24)
        Me.lbl5.Name = "lbl5"
        Me.lbl5.Size = New System.Drawing.Size(56, 13)
        Me.lbl5.TabIndex = 0
        Me.lbl5.Text = "Hit Points:"
        '
        'grpE4
        '
        Me.grpE4.Controls.AddRange(New System.Windows.Forms.Control() {Me.cmdE4Sub, Me.cmdE4Add, Me.lbl10, Me.lblE4HP, Me.txtE4AS, Me.lbl9})
        Me.grpE4.Location = New System.Drawing.Point(8, 176)
        Me.grpE4.Name = "grpE4"
        Me.grpE4.Size = New System.Drawing.Size(312, 80)
        Me.grpE4.TabIndex = 16
        Me.grpE4.TabStop = False
        Me.grpE4.Text = "Enemy 4:"
        '
        'cmdE4Sub
        '
        Me.cmdE4Sub.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdE4Sub.Location = New System.Drawing.Point(272, 46)
        Me.cmdE4Sub.Name = "cmdE4Sub"
        Me.cmdE4Sub.Size = New System.Drawing.Size(24, 24)
        Me.cmdE4Sub.TabIndex = 19
        Me.cmdE4Sub.Text = "-"
        '
        'cmdE4Add
        '
        Me.cmdE4Add.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdE4Add.Location = New System.Drawing.Point(240, 46)
        Me.cmdE4Add.Name = "cmdE4Add"
        Me.cmdE4Add.Size = New System.Drawing.Size(24, 24)
        Me.cmdE4Add.TabIndex = 18
        Me.cmdE4Add.Text = "+"
        '
        'lbl10
        '
        Me.lbl10.AutoSize = True
        Me.lbl10.Location = New System.Drawing.Point(16, 48)
        Me.lbl10.Name = "lbl10"
        Me.lbl10.Size = New System.Drawing.Size(24, 13)
        Me.lbl10.TabIndex = 3
        Me.lbl10.Text = "+ / -"
        '
        'lblE4HP
        '
        Me.lblE4HP.Location = New System.Drawing.Point(72, 24)
        Me.lblE4HP.Name = "lblE4HP"
        Me.lblE4HP.Size = New System.Drawing.Size(144, 16)
        Me.lblE4HP.TabIndex = 2
        Me.lblE4HP.Text = "0000000000"
        '
        'txtE4AS
        '
        Me.txtE4AS.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtE4AS.Location = New System.Drawing.Point(72, 48)
        Me.txtE4AS.Name = "txtE4AS"
        Me.txtE4AS.Size = New System.Drawing.Size(144, 20)
        Me.txtE4AS.TabIndex = 17
        Me.txtE4AS.Text = ""
        '
        'lbl9
        '
        Me.lbl9.AutoSize = True
        Me.lbl9.Location = New System.Drawing.Point(16, 24)
        Me.lbl9.Name = "lbl9"
        Me.lbl9.Size = New System.Drawing.Size(56, 13)
        Me.lbl9.TabIndex = 0
        Me.lbl9.Text = "Hit Points:"
        '
        'grpE6
        '
        Me.grpE6.Controls.AddRange(New System.Windows.Forms.Control() {Me.cmdE6Sub, Me.cmdE6Add, Me.lbl14, Me.lblE6HP, Me.txtE6AS, Me.lbl13})
        Me.grpE6.Location = New System.Drawing.Point(8, 264)
        Me.grpE6.Name = "grpE6"
        Me.grpE6.Size = New System.Drawing.Size(312, 80)
        Me.grpE6.TabIndex = 24
        Me.grpE6.TabStop = False
        Me.grpE6.Text = "Enemy 6:"
        '
        'cmdE6Sub
        '
        Me.cmdE6Sub.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdE6Sub.Location = New System.Drawing.Point(272, 46)
        Me.cmdE6Sub.Name = "cmdE6Sub"
        Me.cmdE6Sub.Size = New System.Drawing.Size(24, 24)
        Me.cmdE6Sub.TabIndex = 27
        Me.cmdE6Sub.Text = "-"
        '
        'cmdE6Add
        '
        Me.cmdE6Add.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdE6Add.Location = New System.Drawing.Point(240, 46)
        Me.cmdE6Add.Name = "cmdE6Add"
        Me.cmdE6Add.Size = New System.Drawing.Size(24, 24)
        Me.cmdE6Add.TabIndex = 26
        Me.cmdE6Add.Text = "+"
        '
        'lbl14
        '
        Me.lbl14.AutoSize = True
        Me.lbl14.Location = New System.Drawing.Point(16, 48)
        Me.lbl14.Name = "lbl14"
        Me.lbl14.Size = New System.Drawing.Size(24, 13)
        Me.lbl14.TabIndex = 3
        Me.lbl14.Text = "+ / -"
        '
        'lblE6HP
        '
        Me.lblE6HP.Location = New System.Drawing.Point(72, 24)
        Me.lblE6HP.Name = "lblE6HP"
        Me.lblE6HP.Size = New System.Drawing.Size(144, 16)
        Me.lblE6HP.TabIndex = 2
        Me.lblE6HP.Text = "0000000000"
        '
        'txtE6AS
        '
        Me.txtE6AS.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtE6AS.Location = New System.Drawing.Point(72, 48)
        Me.txtE6AS.Name = "txtE6AS"
        Me.txtE6AS.Size = New System.Drawing.Size(144, 20)
        Me.txtE6AS.TabIndex = 25
        Me.txtE6AS.Text = ""
        '
        'lbl13
        '
        Me.lbl13.AutoSize = True
        Me.lbl13.Location = New System.Drawing.Point(16, 24)
        Me.lbl13.Name = "lbl13"
        Me.lbl13.Size = New System.Drawing.Size(56, 13)
        Me.lbl13.TabIndex = 0
        Me.lbl13.Text = "Hit Points:"
        '
        'grpE1
        '
        Me.grpE1.Controls.AddRange(New System.Windows.Forms.Control() {Me.cmdE1Sub, Me.cmdE1Add, Me.lbl4, Me.lblE1HP, Me.txtE1AS, Me.lbl3})
        Me.grpE1.Location = New System.Drawing.Point(328, 0)
        Me.grpE1.Name = "grpE1"
        Me.grpE1.Size = New System.Drawing.Size(312, 80)
        Me.grpE1.TabIndex = 4
        Me.grpE1.TabStop = False
        Me.grpE1.Text = "Enemy 1:"
        '
        'cmdE1Sub
        '
        Me.cmdE1Sub.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdE1Sub.Location = New System.Drawing.Point(272, 46)
        Me.cmdE1Sub.Name = "cmdE1Sub"
        Me.cmdE1Sub.Size = New System.Drawing.Size(24, 24)
        Me.cmdE1Sub.TabIndex = 7
        Me.cmdE1Sub.Text = "-"
        '
        'cmdE1Add
        '
        Me.cmdE1Add.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdE1Add.Location = New System.Drawing.Point(240, 46)
        Me.cmdE1Add.Name = "cmdE1Add"
        Me.cmdE1Add.Size = New System.Drawing.Size(24, 24)
        Me.cmdE1Add.TabIndex = 6
        Me.cmdE1Add.Text = "+"
        '
        'lbl4
        '
        Me.lbl4.AutoSize = True
        Me.lbl4.Location = New System.Drawing.Point(16, 48)
        Me.lbl4.Name = "lbl4"
        Me.lbl4.Size = New System.Drawing.Size(24, 13)
        Me.lbl4.TabIndex = 3
        Me.lbl4.Text = "+ / -"
        '
        'lblE1HP
        '
        Me.lblE1HP.Location = New System.Drawing.Point(72, 24)
        Me.lblE1HP.Name = "lblE1HP"
        Me.lblE1HP.Size = New System.Drawing.Size(144, 16)
        Me.lblE1HP.TabIndex = 2
        Me.lblE1HP.Text = "0000000000"
        '
        'txtE1AS
        '
        Me.txtE1AS.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtE1AS.Location = New System.Drawing.Point(72, 48)
        Me.txtE1AS.Name = "txtE1AS"
        Me.txtE1AS.Size = New System.Drawing.Size(144, 20)
        Me.txtE1AS.TabIndex = 5
        Me.txtE1AS.Text = ""
        '
        'lbl3
        '
        Me.lbl3.AutoSize = True
        Me.lbl3.Location = New System.Drawing.Point(16, 24)
        Me.lbl3.Name = "lbl3"
        Me.lbl3.Size = New System.Drawing.Size(56, 13)
        Me.lbl3.TabIndex = 0
        Me.lbl3.Text = "Hit Points:"
        '
        'grpE3
        '
        Me.grpE3.Controls.AddRange(New System.Windows.Forms.Control() {Me.cmdE3Sub, Me.cmdE3Add, Me.lbl8, Me.lblE3HP, Me.txtE3AS, Me.lbl7})
        Me.grpE3.Location = New System.Drawing.Point(328, 88)
        Me.grpE3.Name = "grpE3"
        Me.grpE3.Size = New System.Drawing.Size(312, 80)
        Me.grpE3.TabIndex = 12
        Me.grpE3.TabStop = False
        Me.grpE3.Text = "Enemy 3:"
        '
        'cmdE3Sub
        '
        Me.cmdE3Sub.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdE3Sub.Location = New System.Drawing.Point(272, 46)
        Me.cmdE3Sub.Name = "cmdE3Sub"
        Me.cmdE3Sub.Size = New System.Drawing.Size(24, 24)
        Me.cmdE3Sub.TabIndex = 15
        Me.cmdE3Sub.Text = "-"
        '
        'cmdE3Add
        '
        Me.cmdE3Add.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdE3Add.Location = New System.Drawing.Point(240, 46)
        Me.cmdE3Add.Name = "cmdE3Add"
        Me.cmdE3Add.Size = New System.Drawing.Size(24, 24)
        Me.cmdE3Add.TabIndex = 14
        Me.cmdE3Add.Text = "+"
        '
        'lbl8
        '
        Me.lbl8.AutoSize = True
        Me.lbl8.Location = New System.Drawing.Point(16, 48)
        Me.lbl8.Name = "lbl8"
        Me.lbl8.Size = New System.Drawing.Size(24, 13)
        Me.lbl8.TabIndex = 3
        Me.lbl8.Text = "+ / -"
        '
        'lblE3HP
        '
        Me.lblE3HP.Location = New System.Drawing.Point(72, 24)
        Me.lblE3HP.Name = "lblE3HP"
        Me.lblE3HP.Size = New System.Drawing.Size(144, 16)
        Me.lblE3HP.TabIndex = 2
        Me.lblE3HP.Text = "0000000000"
        '
        'txtE3AS
        '
        Me.txtE3AS.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtE3AS.Location = New System.Drawing.Point(72, 48)
        Me.txtE3AS.Name = "txtE3AS"
        Me.txtE3AS.Size = New System.Drawing.Size(144, 20)
        Me.txtE3AS.TabIndex = 13
        Me.txtE3AS.Text = ""
        '
        'lbl7
        '
        Me.lbl7.AutoSize = True
        Me.lbl7.Location = New System.Drawing.Point(16, 24)
        Me.lbl7.Name = "lbl7"
        Me.lbl7.Size = New System.Drawing.Size(56, 13)
        Me.lbl7.TabIndex = 0
        Me.lbl7.Text = "Hit Points:"
        '
        'grpE5
        '
        Me.grpE5.Controls.AddRange(New System.Windows.Forms.Control() {Me.cmdE5Sub, Me.cmdE5Add, Me.lbl12, Me.lblE5HP, Me.txtE5AS, Me.lbl11})
        Me.grpE5.Location = New System.Drawing.Point(328, 176)
        Me.grpE5.Name = "grpE5"
        Me.grpE5.Size = New System.Drawing.Size(312, 80)
        Me.grpE5.TabIndex = 20
        Me.grpE5.TabStop = False
        Me.grpE5.Text = "Enemy 5:"
        '
        'cmdE5Sub
        '
        Me.cmdE5Sub.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdE5Sub.Location = New System.Drawing.Point(272, 46)
        Me.cmdE5Sub.Name = "cmdE5Sub"
        Me.cmdE5Sub.Size = New System.Drawing.Size(24, 24)
        Me.cmdE5Sub.TabIndex = 23
        Me.cmdE5Sub.Text = "-"
        '
        'cmdE5Add
        '
        Me.cmdE5Add.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdE5Add.Location = New System.Drawing.Point(240, 46)
        Me.cmdE5Add.Name = "cmdE5Add"
        Me.cmdE5Add.Size = New System.Drawing.Size(24, 24)
        Me.cmdE5Add.TabIndex = 22
        Me.cmdE5Add.Text = "+"
        '
        'lbl12
        '
        Me.lbl12.AutoSize = True
        Me.lbl12.Location = New System.Drawing.Point(16, 48)
        Me.lbl12.Name = "lbl12"
        Me.lbl12.Size = New System.Drawing.Size(24, 13)
        Me.lbl12.TabIndex = 3
        Me.lbl12.Text = "+ / -"
        '
        'lblE5HP
        '
        Me.lblE5HP.Location = New System.Drawing.Point(72, 24)
        Me.lblE5HP.Name = "lblE5HP"
        Me.lblE5HP.Size = New System.Drawing.Size(144, 16)
        Me.lblE5HP.TabIndex = 2
        Me.lblE5HP.Text = "0000000000"
        '
        'txtE5AS
        '
        Me.txtE5AS.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtE5AS.Location = New System.Drawing.Point(72, 48)
        Me.txtE5AS.Name = "txtE5AS"
        Me.txtE5AS.Size = New System.Drawing.Size(144, 20)
        Me.txtE5AS.TabIndex = 21
        Me.txtE5AS.Text = ""
        '
        'lbl11
        '
        Me.lbl11.AutoSize = True
        Me.lbl11.Location = New System.Drawing.Point(16, 24)
        Me.lbl11.Name = "lbl11"
        Me.lbl11.Size = New System.Drawing.Size(56, 13)
        Me.lbl11.TabIndex = 0
        Me.lbl11.Text = "Hit Points:"
        '
        'grpE7
        '
        Me.grpE7.Controls.AddRange(New System.Windows.Forms.Control() {Me.cmdE7Sub, Me.cmdE7Add, Me.lbl16, Me.lblE7HP, Me.txtE7AS, Me.lbl15})
        Me.grpE7.Location = New System.Drawing.Point(328, 264)
        Me.grpE7.Name = "grpE7"
        Me.grpE7.Size = New System.Drawing.Size(312, 80)
        Me.grpE7.TabIndex = 28
        Me.grpE7.TabStop = False
        Me.grpE7.Text = "Enemy 7:"
        '
        'cmdE7Sub
        '
        Me.cmdE7Sub.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdE7Sub.Location = New System.Drawing.Point(272, 46)
        Me.cmdE7Sub.Name = "cmdE7Sub"
        Me.cmdE7Sub.Size = New System.Drawing.Size(24, 24)
        Me.cmdE7Sub.TabIndex = 31
        Me.cmdE7Sub.Text = "-"
        '
        'cmdE7Add
        '
        Me.cmdE7Add.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdE7Add.Location = New System.Drawing.Point(240, 46)
        Me.cmdE7Add.Name = "cmdE7Add"
        Me.cmdE7Add.Size = New System.Drawing.Size(24, 24)
        Me.cmdE7Add.TabIndex = 30
        Me.cmdE7Add.Text = "+"
        '
        'lbl16
        '
        Me.lbl16.AutoSize = True
        Me.lbl16.Location = New System.Drawing.Point(16, 48)
        Me.lbl16.Name = "lbl16"
        Me.lbl16.Size = New System.Drawing.Size(24, 13)
        Me.lbl16.TabIndex = 3
        Me.lbl16.Text = "+ / -"
        '
        'lblE7HP
        '
        Me.lblE7HP.Location = New System.Drawing.Point(72, 24)
        Me.lblE7HP.Name = "lblE7HP"
        Me.lblE7HP.Size = New System.Drawing.Size(144, 16)
        Me.lblE7HP.TabIndex = 2
        Me.lblE7HP.Text = "0000000000"
        '
        'txtE7AS
        '
        Me.txtE7AS.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtE7AS.Location = New System.Drawing.Point(72, 48)
        Me.txtE7AS.Name = "txtE7AS"
        Me.txtE7AS.Size = New System.Drawing.Size(144, 20)
        Me.txtE7AS.TabIndex = 29
        Me.txtE7AS.Text = ""
        '
        'lbl15
        '
        Me.lbl15.AutoSize = True
        Me.lbl15.Location = New System.Drawing.Point(16, 24)
        Me.lbl15.Name = "lbl15"
        Me.lbl15.Size = New System.Drawing.Size(56, 13)
        Me.lbl15.TabIndex = 0
        Me.lbl15.Text = "Hit Points:"
        '
        'cmdClose
        '
        Me.cmdClose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdClose.Location = New System.Drawing.Point(560, 384)
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.Size = New System.Drawing.Size(80, 24)
        Me.cmdClose.TabIndex = 33
        Me.cmdClose.Text = "Close"
        '
        'cmdReset
        '
        Me.cmdReset.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdReset.Location = New System.Drawing.Point(464, 384)
        Me.cmdReset.Name = "cmdReset"
        Me.cmdReset.Size = New System.Drawing.Size(80, 24)
        Me.cmdReset.TabIndex = 32
        Me.cmdReset.Text = "Reset to 20"
        '
        'lblInst
        '
        Me.lblInst.AutoSize = True
        Me.lblInst.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInst.Location = New System.Drawing.Point(8, 358)
        Me.lblInst.Name = "lblInst"
        Me.lblInst.Size = New System.Drawing.Size(458, 13)
        Me.lblInst.TabIndex = 34
        Me.lblInst.Text = "*LIST PLAYERS CLOCKWISE TO THE LEFT OF YOU AROUND THE TABLE AND BACK"
        '
        'frmScoreMP
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(648, 415)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.lblInst, Me.cmdReset, Me.cmdClose, Me.grpE7, Me.grpE5, Me.grpE3, Me.grpE1, Me.grpE6, Me.grpE4, Me.grpE2, Me.grpYou})
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmScoreMP"
        Me.Text = "Multiplayer Life Tracker"
        Me.grpYou.ResumeLayout(False)
        Me.grpE2.ResumeLayout(False)
        Me.grpE4.ResumeLayout(False)
        Me.grpE6.ResumeLayout(False)
        Me.grpE1.ResumeLayout(False)
        Me.grpE3.ResumeLayout(False)
        Me.grpE5.ResumeLayout(False)
        Me.grpE7.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents grpYou As System.Windows.Forms.GroupBox
    Friend WithEvents lbl12 As System.Windows.Forms.Label
    Friend WithEvents txtYAS As System.Windows.Forms.TextBox
    Friend WithEvents lbl1 As System.Windows.Forms.Label
    Friend WithEvents lblYHP As System.Windows.Forms.Label
    Friend WithEvents lbl8 As System.Windows.Forms.Label
    Friend WithEvents cmdYAdd As System.Windows.Forms.Button
    Friend WithEvents cmdYSub As System.Windows.Forms.Button
    Friend WithEvents grpE2 As System.Windows.Forms.GroupBox
    Friend WithEvents lbl2 As System.Windows.Forms.Label
    Friend WithEvents lbl3 As System.Windows.Forms.Label
    Friend WithEvents cmdE2Sub As System.Windows.Forms.Button
    Friend WithEvents lbl4 As System.Windows.Forms.Label
    Friend WithEvents cmdE2Add As System.Windows.Forms.Button
    Friend WithEvents lblInst As System.Windows.Forms.Label
    Friend WithEvents cmdClose As System.Windows.Forms.Button
    Friend WithEvents lbl5 As System.Windows.Forms.Label
    Friend WithEvents lblE2HP As System.Windows.Forms.Label
    Friend WithEvents cmdReset As System.Windows.Forms.Button
    Friend WithEvents lbl6 As System.Windows.Forms.Label
    Friend WithEvents txtE2AS As System.Windows.Forms.TextBox
    Friend WithEvents lbl7 As System.Windows.Forms.Label
    Friend WithEvents grpE4 As System.Windows.Forms.GroupBox
    Friend WithEvents lbl15 As System.Windows.Forms.Label
    Friend WithEvents cmdE4Sub As System.Windows.Forms.Button
    Friend WithEvents cmdE4Add As System.Windows.Forms.Button
    Friend WithEvents lblE4HP As System.Windows.Forms.Label
    Friend WithEvents lbl16 As System.Windows.Forms.Label
    Friend WithEvents txtE4AS As System.Windows.Forms.TextBox
    Friend WithEvents grpE6 As System.Windows.Forms.GroupBox
    Friend WithEvents cmdE6Sub As System.Windows.Forms.Button
    Friend WithEvents lbl13 As System.Windows.Forms.Label
    Friend WithEvents cmdE6Add As System.Windows.Forms.Button
    Friend WithEvents lblE6HP As System.Windows.Forms.Label
    Friend WithEvents txtE6AS As System.Windows.Forms.TextBox
    Friend WithEvents lbl14 As System.Windows.Forms.Label
    Friend WithEvents grpE1 As System.Windows.Forms.GroupBox
    Friend WithEvents cmdE1Sub As System.Windows.Forms.Button
    Friend WithEvents txtE7AS As System.Windows.Forms.TextBox
    Friend WithEvents lbl10 As System.Windows.Forms.Label
    Friend WithEvents cmdE1Add As System.Windows.Forms.Button
    Friend WithEvents lbl11 As System.Windows.Forms.Label
    Friend WithEvents lblE1HP As System.Windows.Forms.Label
    Friend WithEvents lblE7HP As System.Windows.Forms.Label
    Friend WithEvents lbl9 As System.Windows.Forms.Label
    Friend WithEvents txtE1AS As System.Windows.Forms.TextBox
    Friend WithEvents cmdE7Add As System.Windows.Forms.Button
    Friend WithEvents grpE3 As System.Windows.Forms.GroupBox
    Friend WithEvents cmdE3Sub As System.Windows.Forms.Button
    Friend WithEvents cmdE3Add As System.Windows.Forms.Button
    Friend WithEvents cmdE7Sub As System.Windows.Forms.Button
    Friend WithEvents lblE3HP As System.Windows.Forms.Label
    Friend WithEvents txtE3AS As System.Windows.Forms.TextBox
    Friend WithEvents grpE5 As System.Windows.Forms.GroupBox
    Friend WithEvents grpE7 As System.Windows.Forms.GroupBox
    Friend WithEvents cmdE5Sub As System.Windows.Forms.Button
    Friend WithEvents cmdE5Add As System.Windows.Forms.Button
    Friend WithEvents lblE5HP As System.Windows.Forms.Label
    Friend WithEvents txtE5AS As System.Windows.Forms.TextBox
End Class
