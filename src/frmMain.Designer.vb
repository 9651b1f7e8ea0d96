Partial Class frmMain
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
  Friend WithEvents mnuSep12 As System.Windows.Forms.MenuItem
  Friend WithEvents mnuHelpFile As System.Windows.Forms.MenuItem
  Friend WithEvents mnuWGF As System.Windows.Forms.MenuItem
  Friend WithEvents mnuLibrary As System.Windows.Forms.MenuItem
  Friend WithEvents MnuDie As System.Windows.Forms.MenuItem
  Friend WithEvents mnuFile As System.Windows.Forms.MenuItem
  Friend WithEvents mnuStats As System.Windows.Forms.MenuItem
  Friend WithEvents mnuView As System.Windows.Forms.MenuItem
  Friend WithEvents mnuMMHP As System.Windows.Forms.MenuItem
  Friend WithEvents mnuMPTeams As System.Windows.Forms.MenuItem
  Friend WithEvents mnuMPFFA As System.Windows.Forms.MenuItem
  Friend WithEvents mnuSPR As System.Windows.Forms.MenuItem
  Friend WithEvents mnuMPT As System.Windows.Forms.MenuItem
  Friend WithEvents mnuRT As System.Windows.Forms.MenuItem
  Friend WithEvents mnuArrange As System.Windows.Forms.MenuItem
  Friend WithEvents mnuOptions As System.Windows.Forms.MenuItem
  Friend WithEvents mnuSep3 As System.Windows.Forms.MenuItem
  Friend WithEvents mnuSepb As System.Windows.Forms.MenuItem
  Friend WithEvents mnuSepa As System.Windows.Forms.MenuItem
  Friend WithEvents mnuTV As System.Windows.Forms.MenuItem
  Friend WithEvents mnuTH As System.Windows.Forms.MenuItem
  Friend WithEvents mnuWindow As System.Windows.Forms.MenuItem
  Friend WithEvents mnuSearch As System.Windows.Forms.MenuItem
  Friend WithEvents mnuCascade As System.Windows.Forms.MenuItem
  Friend WithEvents mnuMain As System.Windows.Forms.MainMenu
  Friend WithEvents mnuExitProg As System.Windows.Forms.MenuItem
  Friend WithEvents mnuTextColor As System.Windows.Forms.MenuItem
  Friend WithEvents mnuBGColor As System.Windows.Forms.MenuItem
  Friend WithEvents colorDlg As System.Windows.Forms.ColorDialog
  Friend WithEvents mnuHelp As System.Windows.Forms.MenuItem
  Friend WithEvents mnuDeck As System.Windows.Forms.MenuItem
  Friend WithEvents mnuAbout As System.Windows.Forms.MenuItem
  Friend WithEvents mnuCounters As System.Windows.Forms.MenuItem
  Friend WithEvents mnuCyou As System.Windows.Forms.MenuItem
  Friend WithEvents mnuCE As System.Windows.Forms.MenuItem
  Friend WithEvents mnuCY As System.Windows.Forms.MenuItem
  Friend WithEvents mnuDY As System.Windows.Forms.MenuItem
  Friend WithEvents mnuMTGHP As System.Windows.Forms.MenuItem
  Friend WithEvents mnuSY As System.Windows.Forms.MenuItem
  Friend WithEvents mnuSE As System.Windows.Forms.MenuItem
  Friend WithEvents mnuEyou As System.Windows.Forms.MenuItem
  Friend WithEvents mnuDE As System.Windows.Forms.MenuItem
  <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
    Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmMain))
    Me.mnuMain = New System.Windows.Forms.MainMenu
    Me.mnuFile = New System.Windows.Forms.MenuItem
    Me.mnuRT = New System.Windows.Forms.MenuItem
    Me.mnuSPR = New System.Windows.Forms.MenuItem
    Me.mnuMPT = New System.Windows.Forms.MenuItem
    Me.mnuMPFFA = New System.Windows.Forms.MenuItem
    Me.mnuMPTeams = New System.Windows.Forms.MenuItem
    Me.mnuCounters = New System.Windows.Forms.MenuItem
    Me.mnuCyou = New System.Windows.Forms.MenuItem
    Me.mnuCY = New System.Windows.Forms.MenuItem
    Me.mnuDY = New System.Windows.Forms.MenuItem
    Me.mnuSY = New System.Windows.Forms.MenuItem
    Me.mnuEyou = New System.Windows.Forms.MenuItem
    Me.mnuCE = New System.Windows.Forms.MenuItem
    Me.mnuDE = New System.Windows.Forms.MenuItem
    Me.mnuSE = New System.Windows.Forms.MenuItem
    Me.MnuDie = New System.Windows.Forms.MenuItem
    Me.mnuSep3 = New System.Windows.Forms.MenuItem
    Me.mnuDeck = New System.Windows.Forms.MenuItem
    Me.mnuLibrary = New System.Windows.Forms.MenuItem
    Me.mnuSearch = New System.Windows.Forms.MenuItem
    Me.mnuWGF = New System.Windows.Forms.MenuItem
    Me.mnuSepa = New System.Windows.Forms.MenuItem
    Me.mnuExitProg = New System.Windows.Forms.MenuItem
    Me.mnuView = New System.Windows.Forms.MenuItem
    Me.mnuStats = New System.Windows.Forms.MenuItem
    Me.mnuOptions = New System.Windows.Forms.MenuItem
    Me.mnuTextColor = New System.Windows.Forms.MenuItem
    Me.mnuBGColor = New System.Windows.Forms.MenuItem
    Me.mnuWindow = New System.Windows.Forms.MenuItem
    Me.mnuCascade = New System.Windows.Forms.MenuItem
    Me.mnuTH = New System.Windows.Forms.MenuItem
    Me.mnuTV = New System.Windows.Forms.MenuItem
    Me.mnuSepb = New System.Windows.Forms.MenuItem
    Me.mnuArrange = New System.Windows.Forms.MenuItem
    Me.mnuHelp = New System.Windows.Forms.MenuItem
    Me.mnuAbout = New System.Windows.Forms.MenuItem
    Me.mnuHelpFile = New System.Windows.Forms.MenuItem
    Me.mnuSep12 = New System.Windows.Forms.MenuItem
    Me.mnuMMHP = New System.Windows.Forms.MenuItem
    Me.mnuMTGHP = New System.Windows.Forms.MenuItem
    Me.colorDlg = New System.Windows.Forms.ColorDialog
    '
    'mnuMain
    '
    Me.mnuMain.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuFile, Me.mnuView, Me.mnuOptions, Me.mnuWindow, Me.mnuHelp})
    '
    'mnuFile
    '
    Me.mnuFile.Index = 0
    Me.mnuFile.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuRT, Me.mnuCounters, Me.MnuDie, Me.mnuSep3, Me.mnuDeck, Me.mnuLibrary, Me.mnuSearch, Me.mnuWGF, Me.mnuSepa, Me.mnuExitProg})
    Me.mnuFile.MergeType = System.Windows.Forms.MenuMerge.Add
    Me.mnuFile.Text = "&File"
    '
    'mnuRT
    '
    Me.mnuRT.Index = 0
    Me.mnuRT.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuSPR, Me.mnuMPT})
    Me.mnuRT.MergeOrder = 8
    Me.mnuRT.MergeType = System.Windows.Forms.MenuMerge.Add
    Me.mnuRT.Text = "Life &Recorder/Tracker"
    '
    'mnuSPR
    '
    Me.mnuSPR.Index = 0
    Me.mnuSPR.Text = "Two Player Recorder"
    '
    'mnuMPT
    '
    Me.mnuMPT.Index = 1
    Me.mnuMPT.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuMPFFA, Me.mnuMPTeams})
    Me.mnuMPT.Text = "Multiplayer Tracker"
    '
    'mnuMPFFA
    '
    Me.mnuMPFFA.Index = 0
    Me.mnuMPFFA.Text = "Free For All"
    '
    'mnuMPTeams
    '
    Me.mnuMPTeams.Index = 1
    Me.mnuMPTeams.Text = "Teams (2 teams (4 vs. 4 max))"
    '
    'mnuCounters
    '
    Me.mnuCounters.Index = 1
    Me.mnuCounters.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuCyou, Me.mnuEyou})
    Me.mnuCounters.MergeOrder = 9
    Me.mnuCounters.MergeType = System.Windows.Forms.MenuMerge.Add
    Me.mnuCounters.Text = "Co&unters"
    '
    'mnuCyou
    '
    Me.mnuCyou.Index = 0
    Me.mnuCyou.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuCY, Me.mnuDY, Me.mnuSY})
    Me.mnuCyou.Text = "You"
    '
    'mnuCY
    '
    Me.mnuCY.Index = 0
    Me.mnuCY.Text = "Creature"
    '
    'mnuDY
    '
    Me.mnuDY.Index = 1
    Me.mnuDY.Text = "Depletion"
    '
    'mnuSY
    '
    Me.mnuSY.Index = 2
    Me.mnuSY.Text = "Storage"
    '
    'mnuEyou
    '
    Me.mnuEyou.Index = 1
    Me.mnuEyou.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuCE, Me.mnuDE, Me.mnuSE})
    Me.mnuEyou.Text = "Enemy"
    '
    'mnuCE
    '
    Me.mnuCE.Index = 0
    Me.mnuCE.Text = "Creature"
    '
    'mnuDE
    '
    Me.mnuDE.Index = 1
    Me.mnuDE.Text = "Depletion"
    '
    'mnuSE
    '
    Me.mnuSE.Index = 2
    Me.mnuSE.Text = "Storage"
    '
    'MnuDie
    '
    Me.MnuDie.Index = 2
    Me.MnuDie.MergeOrder = 10
    Me.MnuDie.MergeType = System.Windows.Forms.MenuMerge.Add
    Me.MnuDie.Text = "Die &Roller"
    '
    'mnuSep3
    '
    Me.mnuSep3.Index = 3
    Me.mnuSep3.MergeOrder = 11
    Me.mnuSep3.MergeType = System.Windows.Forms.MenuMerge.Add
    Me.mnuSep3.Text = "-"
    '
    'mnuDeck
    '
    Me.mnuDeck.Index = 4
    Me.mnuDeck.MergeOrder = 12
    Me.mnuDeck.MergeType = System.Windows.Forms.MenuMerge.Add
    Me.mnuDeck.Text = "Deck &Editor"
    '
    'mnuLibrary
    '
    Me.mnuLibrary.Index = 5
    Me.mnuLibrary.MergeOrder = 13
    Me.mnuLibrary.MergeType = System.Windows.Forms.MenuMerge.Add
    Me.mnuLibrary.Text = "&Library"
    '
    'mnuSearch
    '
    Me.mnuSearch.Index = 6
    Me.mnuSearch.MergeOrder = 14
    Me.mnuSearch.MergeType = System.Windows.Forms.MenuMerge.Add
    Me.mnuSearch.Text = "&Search Scores"
    '
    'mnuWGF
    '
    Me.mnuWGF.Index = 7
    Me.mnuWGF.MergeOrder = 15
    Me.mnuWGF.MergeType = System.Windows.Forms.MenuMerge.Add
    Me.mnuWGF.Text = "Who Goes First"
    '
    'mnuSepa
    '
    Me.mnuSepa.Index = 8
    Me.mnuSepa.MergeOrder = 16
    Me.mnuSepa.MergeType = System.Windows.Forms.MenuMerge.Add
    Me.mnuSepa.Text = "-"
    '
    'mnuExitProg
    '
    Me.mnuExitProg.Index = 9
    Me.mnuExitProg.MergeOrder = 19
    Me.mnuExitProg.MergeType = System.Windows.Forms.MenuMerge.Add
    Me.mnuExitProg.Text = "E&xit"
    '
    'mnuView
    '
    Me.mnuView.Index = 1
    Me.mnuView.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuStats})
    Me.mnuView.MergeOrder = 20
    Me.mnuView.MergeType = System.Windows.Forms.MenuMerge.Add
    Me.mnuView.Text = "&View"
    '
    'mnuStats
    '
    Me.mnuStats.Index = 0
    Me.mnuStats.Text = "Stats"
    '
    'mnuOptions
    '
    Me.mnuOptions.Index = 2
    Me.mnuOptions.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuTextColor, Me.mnuBGColor})
    Me.mnuOptions.MergeOrder = 30
    Me.mnuOptions.MergeType = System.Windows.Forms.MenuMerge.Add
    Me.mnuOptions.Text = "&Options"
    '
    'mnuTextColor
    '
    Me.mnuTextColor.Index = 0
    Me.mnuTextColor.MergeOrder = 37
    Me.mnuTextColor.MergeType = System.Windows.Forms.MenuMerge.Add
    Me.mnuTextColor.Text = "&Text Color"
    '
    'mnuBGColor
    '
    Me.mnuBGColor.Index = 1
    Me.mnuBGColor.MergeOrder = 38
    Me.mnuBGColor.MergeType = System.Windows.Forms.MenuMerge.Add
    Me.mnuBGColor.Text = "&Background Color"
    '
    'mnuWindow
    '
    Me.mnuWindow.Index = 3
    Me.mnuWindow.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuCascade, Me.mnuTH, Me.mnuTV, Me.mnuSepb, Me.mnuArrange})
    Me.mnuWindow.MergeOrder = 40
    Me.mnuWindow.MergeType = System.Windows.Forms.MenuMerge.Add
    Me.mnuWindow.Text = "&Window"
    '
    'mnuCascade
    '
    Me.mnuCascade.Index = 0
    Me.mnuCascade.Text = "Cascade"
    '
    'mnuTH
    '
    Me.mnuTH.Index = 1
    Me.mnuTH.Text = "Tile Horizontal"
    '
    'mnuTV
    '
    Me.mnuTV.Index = 2
    Me.mnuTV.Text = "Tile Vertical"
    '
    'mnuSepb
    '
    Me.mnuSepb.Index = 3
    Me.mnuSepb.Text = "-"
    '
    'mnuArrange
    '
    Me.mnuArrange.Index = 4
    Me.mnuArrange.Text = "Arrange Icons"
    '
    'mnuHelp
    '
    Me.mnuHelp.Index = 4
    Me.mnuHelp.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuAbout, Me.mnuHelpFile, Me.mnuSep12, Me.mnuMMHP, Me.mnuMTGHP})
    Me.mnuHelp.MergeOrder = 50
    Me.mnuHelp.MergeType = System.Windows.Forms.MenuMerge.Add
    Me.mnuHelp.Text = "&Help"
    '
    'mnuAbout
    '
    Me.mnuAbout.Index = 0
    Me.mnuAbout.Text = "&About"
    '
    'mnuHelpFile
    '
    Me.mnuHelpFile.Index = 1
    Me.mnuHelpFile.Text = "Help File"
    '
    'mnuSep12
    '
    Me.mnuSep12.Index = 2
    Me.mnuSep12.Text = "-"
    '
    'mnuMMHP
    '
    Me.mnuMMHP.Index = 3
    Me.mnuMMHP.Text = "Northwind Games Home Page"
    '
    'mnuMTGHP
    '
    Me.mnuMTGHP.Index = 4
    Me.mnuMTGHP.Text = "Magic the Gathering Home Page"
    '
    'colorDlg
    '
    Me.colorDlg.FullOpen = True
    '
    'frmMain
    '
    Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
    Me.ClientSize = New System.Drawing.Size(792, 553)
    Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
    Me.IsMdiContainer = True
    Me.Menu = Me.mnuMain
    Me.Name = "frmMain"
    Me.Text = "The Score: "

  End Sub

End Class
