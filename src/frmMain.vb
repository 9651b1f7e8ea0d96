''' <summary>
''' The main MDI parent window of the program. Its menus open child tool windows inside it. Six
''' Boolean flags cover six tool windows, and the Search, Recorder, multiplayer Tracker, Stats, Deck
''' and Library handlers check their own flag so that only one instance of each opens. A flag turns
''' True when its window opens, and only an assignment through the matching Set...Closed property
''' turns it back to False. Window size, position and state are kept under the "The Score" registry
''' key across runs. The two color menus save a chosen color, reapply colors here through
''' GetSettings, and then push the refresh to each open tracked window.
''' </summary>
Public Class frmMain

  Public Sub New()
    MyBase.New()

    'This call is required by the Windows Form Designer.
    InitializeComponent()

    'Add any initialization after the InitializeComponent() call
  End Sub

  ''' <summary>
  ''' Each flag guards a shared form reference (frmRS, frmS, frmB, frmMP, frmSS, frmL). While a flag
  ''' is True, its menu handler will not open another window, and the color handlers treat the
  ''' matching reference as live.
  ''' </summary>
  Private RecorderIsOpen As Boolean = False
  Private SearchIsOpen As Boolean = False
  Private BuildIsOpen As Boolean = False
  Private TrackerIsOpen As Boolean = False
  Private StatsIsOpen As Boolean = False
  Private LibraryIsOpen As Boolean = False

  Private Sub mnuSearch_Click(ByVal sender As Object, _
     ByVal e As System.EventArgs) Handles mnuSearch.Click
    ' The wait cursor is shown while the Search form is built, and the default cursor is put back
    ' once it is shown.
    Cursor.Current = New Cursor(modMain.strPathStatment & "\Images\Cursors\wait.cur")
    If SearchIsOpen Then
      MsgBox("Cannot have more than one Search open at a time.")
      Exit Sub
    Else
      SearchIsOpen = True
    End If
    ' The Search window is kept in the shared frmS reference, which the color handlers later use
    ' to refresh it.
    frmS = New frmSearch()
    frmS.MdiParent = Me
    frmS.Show()
    Cursor.Current = System.Windows.Forms.Cursors.Default
  End Sub

  Private Sub mnuExitProg_Click(ByVal sender As Object, _
     ByVal e As System.EventArgs) Handles mnuExitProg.Click
    Application.Exit()
  End Sub

  ''' <summary>
  ''' Only the setter does anything, and it stores the value as given. Assigning False marks the
  ''' Recorder closed so the menu can open a new one; assigning True marks it open.
  ''' </summary>
  Public Property SetRecordClosed() As Boolean
    Get
    End Get
    Set(ByVal Value As Boolean)
      RecorderIsOpen = Value
    End Set
  End Property
  Public Property SetSearchClosed() As Boolean
    Get
    End Get
    Set(ByVal Value As Boolean)
      SearchIsOpen = Value
    End Set
  End Property
  Public Property SetBuildClosed() As Boolean
    Get
    End Get
    Set(ByVal Value As Boolean)
      BuildIsOpen = Value
    End Set
  End Property
  Public Property SetTrackerClosed() As Boolean
    Get
    End Get
    Set(ByVal Value As Boolean)
      TrackerIsOpen = Value
    End Set
  End Property
  Public Property SetStatsClosed() As Boolean
    Get
    End Get
    Set(ByVal Value As Boolean)
      StatsIsOpen = Value
    End Set
  End Property
  Public Property SetLibraryClosed() As Boolean
    Get
    End Get
    Set(ByVal Value As Boolean)
      LibraryIsOpen = Value
    End Set
  End Property

  Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    ' GetSetting returns strings that are converted to the numeric size and position properties.
    ' On a first run, with nothing stored, the window is 728 wide and 472 high at the top-left
    ' corner.
    Me.Height = GetSetting("The Score", "Loads", "Height", "472")
    Me.Width = GetSetting("The Score", "Loads", "Width", "728")
    Me.Top = GetSetting("The Score", "Loads", "Top", "0")
    Me.Left = GetSetting("The Score", "Loads", "Left", "0")
    ' Colors are applied before the form is shown.
    Call GetSettings()
    Me.WindowState = FormWindowState.Minimized
    ' The final state is the integer saved on the last close, or Normal (0) if nothing is stored.
    ' Closing skips saving when minimized, so the stored state is Normal or Maximized, never
    ' Minimized.
    Me.WindowState = CInt(GetSetting("The Score", "Loads", "WindowState", CStr(FormWindowState.Normal)))
  End Sub

  Private Sub mnuTextColor_Click(ByVal sender As Object, _
     ByVal e As System.EventArgs) Handles mnuTextColor.Click
    ' The converter turns the chosen Color into the string that is kept in the registry.
    Dim ColorConv As New ColorConverter
    Dim Results As DialogResult
    Results = colorDlg.ShowDialog
    ' If the dialog is cancelled, nothing is saved, but the refresh below still runs.
    If Results = DialogResult.OK Then
      txtColor = colorDlg.Color
      Dim ColorString As String = ColorConv.ConvertToString(txtColor)
      SaveSetting("The Score", "Options", "TextColor", ColorString)
    End If
    ' This form reapplies colors first, and then each open tracked window is told to do the same.
    ' The flags are the only guard against calling GetSettings on a reference that was never
    ' assigned. Stats is not in this list, so a Stats window is not refreshed.
    GetSettings()
    With Me
      If RecorderIsOpen Then
        frmRS.GetSettings()
      End If
      If SearchIsOpen Then
        frmS.GetSettings()
      End If
      If TrackerIsOpen Then
        frmMP.GetSettings()
      End If
      If BuildIsOpen Then
        frmB.GetSettings()
      End If
      If LibraryIsOpen Then
        frmL.GetSettings()
      End If
    End With
  End Sub

  Private Sub mnuBGColor_Click(ByVal sender As Object, _
     ByVal e As System.EventArgs) Handles mnuBGColor.Click
    ' Works the same way as the text color handler, but stores bgColor under the "BGColor" value.
    Dim ColorConv As New ColorConverter
    Dim Results As DialogResult
    Results = colorDlg.ShowDialog
    If Results = DialogResult.OK Then
      bgColor = colorDlg.Color
      Dim ColorString As String = ColorConv.ConvertToString(bgColor)
      SaveSetting("The Score", "Options", "BGColor", ColorString)
    End If
    GetSettings()
    With Me
      If RecorderIsOpen Then
        frmRS.GetSettings()
      End If
      If SearchIsOpen Then
        frmS.GetSettings()
      End If
      If TrackerIsOpen Then
        frmMP.GetSettings()
      End If
      If BuildIsOpen Then
        frmB.GetSettings()
      End If
      If LibraryIsOpen Then
        frmL.GetSettings()
      End If
    End With
  End Sub

  ''' <summary>
  ''' GetSetReg runs first, and then txtColor and bgColor are applied. Whatever values GetSetReg
  ''' leaves in them are what this form shows.
  ''' </summary>
  Friend Sub GetSettings()
    Call GetSetReg()
    Me.ForeColor = txtColor
    Me.BackColor = bgColor
  End Sub

  ''' <summary>
  ''' Written on every close but a minimized one, so the next Load can restore the window where it
  ''' was last shown. WindowState is saved as its integer value.
  ''' </summary>
  Private Sub frmMain_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
    If Me.WindowState <> FormWindowState.Minimized Then
      SaveSetting("The Score", "Loads", "Height", CStr(Me.Height))
      SaveSetting("The Score", "Loads", "Width", CStr(Me.Width))
      SaveSetting("The Score", "Loads", "Top", CStr(Me.Top))
      SaveSetting("The Score", "Loads", "Left", CStr(Me.Left))
      SaveSetting("The Score", "Loads", "WindowState", CStr(Me.WindowState))
    End If
  End Sub

  Private Sub mnuAbout_Click(ByVal sender As Object, _
     ByVal e As System.EventArgs) Handles mnuAbout.Click
    ' The About box is modal, so this handler waits until it is closed before restoring the
    ' cursor.
    Dim frmA As Form
    Cursor.Current = New Cursor(modMain.strPathStatment & "\Images\Cursors\wait.cur")
    frmA = New frmAbout()
    frmA.ShowDialog()
    Cursor.Current = System.Windows.Forms.Cursors.Default
  End Sub

  Private Sub mnuCY_Click(ByVal sender As Object, _
     ByVal e As System.EventArgs) Handles mnuCY.Click
    ' Creature windows are not tracked by a flag, so any number can be open at once. SetOwner is
    ' given "You" or "Enemy" before Show.
    Dim frmC As frmCreature
    Cursor.Current = New Cursor(modMain.strPathStatment & "\Images\Cursors\wait.cur")
    frmC = New frmCreature()
    frmC.MdiParent = Me
    frmC.SetOwner = "You"
    frmC.Show()
    Cursor.Current = System.Windows.Forms.Cursors.Default
  End Sub

  Private Sub mnuCE_Click(ByVal sender As Object, _
     ByVal e As System.EventArgs) Handles mnuCE.Click
    Dim frmC As frmCreature
    Cursor.Current = New Cursor(modMain.strPathStatment & "\Images\Cursors\wait.cur")
    frmC = New frmCreature()
    frmC.MdiParent = Me
    frmC.SetOwner = "Enemy"
    frmC.Show()
    Cursor.Current = System.Windows.Forms.Cursors.Default
  End Sub

  Private Sub mnuTH_Click(ByVal sender As Object, _
     ByVal e As System.EventArgs) Handles mnuTH.Click
    ' The four layout menus hand arrangement of the child windows to the MDI parent's LayoutMdi.
    Me.LayoutMdi(System.Windows.Forms.MdiLayout.TileHorizontal)
  End Sub

  Private Sub mnuCascade_Click(ByVal sender As Object, _
     ByVal e As System.EventArgs) Handles mnuCascade.Click
    Me.LayoutMdi(System.Windows.Forms.MdiLayout.Cascade)
  End Sub

  Private Sub mnuTV_Click(ByVal sender As Object, _
     ByVal e As System.EventArgs) Handles mnuTV.Click
    Me.LayoutMdi(System.Windows.Forms.MdiLayout.TileVertical)
  End Sub

  Private Sub mnuArrange_Click(ByVal sender As Object, _
     ByVal e As System.EventArgs) Handles mnuArrange.Click
    Me.LayoutMdi(System.Windows.Forms.MdiLayout.ArrangeIcons)
  End Sub

  Private Sub mnuDY_Click(ByVal sender As Object, _
     ByVal e As System.EventArgs) Handles mnuDY.Click
    ' Depletion windows are untracked like Creature windows. The owner string is the only
    ' difference between the two menus.
    Dim frmD As frmDepletion
    Cursor.Current = New Cursor(modMain.strPathStatment & "\Images\Cursors\wait.cur")
    frmD = New frmDepletion()
    frmD.MdiParent = Me
    frmD.SetOwner = "You"
    frmD.Show()
    Cursor.Current = System.Windows.Forms.Cursors.Default
  End Sub

  Private Sub mnuDE_Click(ByVal sender As Object, _
     ByVal e As System.EventArgs) Handles mnuDE.Click
    Dim frmD As frmDepletion
    Cursor.Current = New Cursor(modMain.strPathStatment & "\Images\Cursors\wait.cur")
    frmD = New frmDepletion()
    frmD.MdiParent = Me
    frmD.SetOwner = "Enemy"
    frmD.Show()
    Cursor.Current = System.Windows.Forms.Cursors.Default
  End Sub

  Private Sub mnuSE_Click(ByVal sender As Object, _
     ByVal e As System.EventArgs) Handles mnuSE.Click
    ' This local frmS hides the shared Search reference, so opening Storage does not replace the
    ' Search window that the color handlers refresh.
    Dim frmS As frmStorage
    Cursor.Current = New Cursor(modMain.strPathStatment & "\Images\Cursors\wait.cur")
    frmS = New frmStorage()
    frmS.MdiParent = Me
    frmS.SetOwner = "Enemy"
    frmS.Show()
    Cursor.Current = System.Windows.Forms.Cursors.Default
  End Sub

  Private Sub mnuSY_Click(ByVal sender As Object, _
     ByVal e As System.EventArgs) Handles mnuSY.Click
    Dim frmS As frmStorage
    Cursor.Current = New Cursor(modMain.strPathStatment & "\Images\Cursors\wait.cur")
    frmS = New frmStorage()
    frmS.MdiParent = Me
    frmS.SetOwner = "You"
    frmS.Show()
    Cursor.Current = System.Windows.Forms.Cursors.Default
  End Sub

  Private Sub mnuSPR_Click(ByVal sender As Object, _
     ByVal e As System.EventArgs) Handles mnuSPR.Click
    Cursor.Current = New Cursor(modMain.strPathStatment & "\Images\Cursors\wait.cur")
    ' If a Recorder is already open, the handler leaves and no new form is created.
    If RecorderIsOpen Then
      MsgBox("Cannot have more than one Recorder open at a time.")
      Exit Sub
    End If
    frmRS = New frmScore
    frmRS.MdiParent = Me
    ' The flag is set before Show, so a second click made while the form is loading is refused.
    RecorderIsOpen = True
    frmRS.Show()
    Cursor.Current = System.Windows.Forms.Cursors.Default
  End Sub

  Private Sub mnuMPFFA_Click(ByVal sender As Object, _
     ByVal e As System.EventArgs) Handles mnuMPFFA.Click
    Cursor.Current = New Cursor(modMain.strPathStatment & "\Images\Cursors\wait.cur")
    If TrackerIsOpen Then
      MsgBox("Cannot have more than one Recorder open at a time.")
      Exit Sub
    End If
    ' Both multiplayer menus share TrackerIsOpen and frmMP, so a free-for-all and a teams tracker
    ' cannot be open together. SetIsTeams chooses the mode before Show.
    frmMP = New frmScoreMP
    frmMP.MdiParent = Me
    frmMP.SetIsTeams = False
    TrackerIsOpen = True
    frmMP.Show()
    Cursor.Current = System.Windows.Forms.Cursors.Default
  End Sub

  Private Sub mnuMPTeams_Click(ByVal sender As Object, _
     ByVal e As System.EventArgs) Handles mnuMPTeams.Click
    Cursor.Current = New Cursor(modMain.strPathStatment & "\Images\Cursors\wait.cur")
    If TrackerIsOpen Then
      MsgBox("Cannot have more than one Recorder open at a time.")
      Exit Sub
    End If
    frmMP = New frmScoreMP
    frmMP.MdiParent = Me
    ' True selects teams play. In every other way this handler is the same as the free-for-all
    ' one.
    frmMP.SetIsTeams = True
    TrackerIsOpen = True
    frmMP.Show()
    Cursor.Current = System.Windows.Forms.Cursors.Default
  End Sub

  Private Sub mnuMMHP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuMMHP.Click
    Cursor.Current = New Cursor(modMain.strPathStatment & "\Images\Cursors\wait.cur")
    ' The browser executable is started by name, with the address passed as its command-line
    ' argument.
    Dim strURL As String = "http://www.northwindgames.example"
    Process.Start("IExplore.exe", strURL)
    Cursor.Current = System.Windows.Forms.Cursors.Default
  End Sub

  Private Sub mnuMTGHP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuMTGHP.Click
    Cursor.Current = New Cursor(modMain.strPathStatment & "\Images\Cursors\wait.cur")
    Dim strURL As String = "http://www.cardpages.example"
    Process.Start("IExplore.exe", strURL)
    Cursor.Current = System.Windows.Forms.Cursors.Default
  End Sub

  Private Sub mnuStats_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuStats.Click
    Cursor.Current = New Cursor(modMain.strPathStatment & "\Images\Cursors\wait.cur")
        ' A second Stats request is ignored with no message, unlike Search and Recorder, which
        ' show one.
        If StatsIsOpen Then
            Exit Sub
        Else
            StatsIsOpen = True
        End If
        frmSS = New frmStats()
        frmSS.MdiParent = Me
        frmSS.Show()
        Cursor.Current = System.Windows.Forms.Cursors.Default
  End Sub

  Private Sub mnuDie_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MnuDie.Click
    ' Die roll windows are untracked, so each click opens another one.
    Dim frmDR As Form
    Cursor.Current = New Cursor(modMain.strPathStatment & "\Images\Cursors\wait.cur")
    frmDR = New frmDieRoll()
    frmDR.MdiParent = Me
    frmDR.Show()
    Cursor.Current = System.Windows.Forms.Cursors.Default
  End Sub

  Private Sub mnuDeck_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuDeck.Click
    Cursor.Current = New Cursor(modMain.strPathStatment & "\Images\Cursors\wait.cur")
        ' The Deck builder is single-instance, and a repeat request is ignored with no message.
        If BuildIsOpen Then
            Exit Sub
        Else
            BuildIsOpen = True
        End If
        frmB = New frmBuild()
        frmB.MdiParent = Me
        frmB.Show()
        Cursor.Current = System.Windows.Forms.Cursors.Default
  End Sub

  Private Sub mnuLibrary_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuLibrary.Click
        ' Library is single-instance and does not show a wait cursor.
        If LibraryIsOpen Then
            Exit Sub
        Else
            LibraryIsOpen = True
        End If
        frmL = New frmLibrary()
        frmL.MdiParent = Me
        frmL.Show()
    End Sub

    Private Sub mnuWGF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuWGF.Click
        ' The go-first window is untracked and opens anew on every click.
        Dim frmWho As Form
        frmWho = New frmGoFirst
        frmWho.MdiParent = Me
        frmWho.Show()
    End Sub

    Private Sub mnuHelpFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuHelpFile.Click
        ' The leading backslash joins the file name onto strPathStatment, the same base folder
        ' that holds Images\Cursors. Process.Start then opens the help file with whatever program
        ' the shell associates with it.
        Dim strName As String = "\TheScore.chm"
        Cursor.Current = New Cursor(modMain.strPathStatment & "\Images\Cursors\wait.cur")
        Process.Start(strPathStatment & strName)
        Cursor.Current = System.Windows.Forms.Cursors.Default
    End Sub
End Class
