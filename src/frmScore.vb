' Keeps score for a two-sided game in which each side starts at 20 life. Heal and damage buttons
' change each side's life and running totals, a round button moves the turn, and a timer shows the
' match time in the title bar. Each change is appended as a line to RoundData.tmp through the
' shared file number fileNum, which stays open between events. When a side reaches zero or
' forfeits, SaveData writes one row to the SinglePlayer table and advances the GameNumber counter.
' New Game and both forfeit handlers then share one sequence: close the log, optionally copy it,
' delete and reopen it empty, reset the board, ask for the enemy name and restart the clock.
Imports System.IO
Public Class frmScore
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

#Region " Global Declarations "

    Public strEnemyName As Object = ""
    ''' <summary>
    ''' Current round, starting at 1. Its parity, together with which side went first, decides whose
    ''' turn lblPT shows.
    ''' </summary>
    Private intRound As Integer
    ''' <summary>
    ''' Count of matchTimer ticks. matchTimer_Tick formats it as hours:minutes:seconds, so each tick
    ''' is treated as one second.
    ''' </summary>
    Private lngMatchTime As Integer
    ''' <summary>
    ''' Set by every scoring or round button and cleared after each reset. Closing only warns or
    ''' saves when this is True, so a board that was never touched closes without prompts.
    ''' </summary>
    Private matchStarted As Boolean = False
    ''' <summary>
    ''' Last formatted match time, written to the MatchLength field. It stops changing once
    ''' CheckLife disables the timer, so it keeps the time at which a side fell.
    ''' </summary>
    Private strMT As String
    ''' <summary>
    ''' Read from the GameNumber table on load, stored in each result row, and raised by one after
    ''' each successful save.
    ''' </summary>
    Private GameNumber As Integer

#End Region

    ''' <summary>
    ''' Builds the first game: reads the game counter, applies colours, resets life and counters,
    ''' asks for the enemy name, opens a new log and starts the clock.
    ''' </summary>
    Private Sub frmScore_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Dim frmX As Form
        Dim cnTemp As New ADODB.Connection
        Dim rs As New ADODB.Recordset
        Application.DoEvents()
        GetSettings()
        Dim result As DialogResult
        Dim strSql As String = "Select * from GameNumber"
        cnTemp.Open(strConn)
        rs = cnTemp.Execute(strSql)
        ' Execute returns a forward-only recordset, whose RecordCount can be -1; that still passes
        ' the second test, so EOF is the real guard. If the table is empty, GameNumber stays 0 and
        ' the title keeps its designer text.
        If Not (rs.EOF) And Not (rs.RecordCount = 0) Then
            GameNumber = rs.Fields("GameNum").Value
            Me.Text = "The Score: Game #" & GameNumber
        End If
        If cnTemp.State = ADODB.ObjectStateEnum.adStateOpen Then
            If (rs.State = ADODB.ObjectStateEnum.adStateOpen) Then
                rs.Close()
            End If
            cnTemp.Close()
        End If
        ' Your picture path comes from the YPic registry value that mnuPicYours_Click saves, with
        ' na.gif as the default. The enemy picture is never stored, so it always starts as na.gif.
        picYou.Image = Image.FromFile(GetSetting("The Score", "Options", "YPic", (strPathStatment & "/Images/na.gif")))
        picEnemy.Image = Image.FromFile(strPathStatment & "/Images/na.gif")
        lblHP.Text = "20"
        lblCD.Text = "0"
        lblCH.Text = "0"
        lblDDL.Text = "0"
        lblDHL.Text = "0"
        ' The number 20 is converted to the text "20", the same value the other life label gets.
        lblHPE.Text = 20
        lblCDE.Text = "0"
        lblCHE.Text = "0"
        lblDDLE.Text = "0"
        lblDHLE.Text = "0"
        intRound = 1
        lblRound.Text = intRound
        lngMatchTime = 0
        lblPT.Text = "You"
        ' Setting these boxes raises their CheckedChanged handlers, which also set lblPT to "You".
        chkFirstY.Checked = True
        chkFirstE.Checked = False
        ' frmName is shown modally, and strName is read only after OK. SaveData later drops the
        ' first seven characters of grpEnemy.Text, so the caption is expected to start with a
        ' seven-character prefix such as "Enemy: ".
        frmX = New frmName
        result = frmX.ShowDialog()
        If result = DialogResult.OK Then
            grpEnemy.Text = strName
        Else
            grpEnemy.Text = "Enemy: Undefined"
        End If
        ' Output mode truncates any RoundData.tmp left from before, so each session's log starts
        ' empty.
        fileNum = FreeFile()
        FileOpen(fileNum, strPathStatment & "\RoundData.tmp", OpenMode.Output, _
          OpenAccess.Write, OpenShare.Shared)
        matchTimer.Enabled = True
        ' The clock is already running, but matchStarted stays False until a scoring or round
        ' button is used.
        matchStarted = False
    End Sub

#Region "Changes"
    Private Sub mnuExit_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuExit.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' Renames the enemy in mid-game. Cancelling the dialog restores the caption saved in strSave,
    ''' so strName is used only after OK.
    ''' </summary>
    Private Sub mnuEN_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuEN.Click
        Dim frmX As Form
        Dim result As DialogResult
        Dim strSave As String = grpEnemy.Text
        frmX = New frmName
        result = frmX.ShowDialog()
        If result = DialogResult.OK Then
            grpEnemy.Text = strName
        Else
            grpEnemy.Text = strSave
        End If
    End Sub
#End Region

#Region "Dealing with Hit Points"
    ''' <summary>
    ''' Heals you by the amount in txtEditYou. Val reads the leading number and gives 0 for text
    ''' that is not numeric. For example, life 20 and amount 3 give lblHP 23, lblDHL 3 (the last
    ''' heal) and lblCH raised by 3 (total healing).
    ''' </summary>
    Private Sub cmdAdd_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdAdd.Click
        Application.DoEvents()
        matchStarted = True
        ' Life is captured before the change so the log line can show old value, amount and
        ' result.
        Dim lngYHP As Integer = lblHP.Text
        lblHP.Text = Val(lblHP.Text) + Val(txtEditYou.Text)
        lblDHL.Text = Val(txtEditYou.Text)
        lblCH.Text = Val(lblCH.Text) + Val(txtEditYou.Text)
        ' Red marks life at zero or below. CheckLife runs in both branches, so healing a fallen
        ' side back above zero restarts the clock.
        If Val(lblHP.Text) > 0 Then
            lblHP.ForeColor = txtColor
            CheckLife()
        Else
            lblHP.ForeColor = Color.Red
            CheckLife()
        End If
        ' VB WriteLine wraps the string in quotes, so every log line is one quoted record. The
        ' round and turn come from the state at the time of the click.
        WriteLine(fileNum, "Round #: " & intRound & ", Player's Turn: " & lblPT.Text & _
                                                        ", Life Healed (To You): " & lngYHP & " + " & txtEditYou.Text & " = " & lngYHP + Val(txtEditYou.Text))
        ' The amount returns to 1 and focus moves to the round button, ready for the next action.
        Me.txtEditYou.Text = "1"
        Me.cmdRound.Focus()
    End Sub
    ''' <summary>
    ''' Damages you by the amount in txtEditYou. For example, life 20 and amount 5 give lblHP 15,
    ''' lblDDL 5 (the last hit) and lblCD raised by 5 (total damage). Life at exactly 0 already
    ''' turns red and stops the clock.
    ''' </summary>
    Private Sub cmdSubtract_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdSubtract.Click
        Application.DoEvents()
        matchStarted = True
        Dim lngYHP As Integer = lblHP.Text
        lblHP.Text = Val(lblHP.Text) - Val(txtEditYou.Text)
        lblDDL.Text = Val(txtEditYou.Text)
        lblCD.Text = Val(lblCD.Text) + Val(txtEditYou.Text)
        If Val(lblHP.Text) <= 0 Then
            lblHP.ForeColor = Color.Red
            CheckLife()
        Else
            lblHP.ForeColor = txtColor
            CheckLife()
        End If
        WriteLine(fileNum, "Round #: " & intRound & ", Player's Turn: " & lblPT.Text & _
                                                        ", Damage Dealt (To You): " & lngYHP & " - " & txtEditYou.Text & " = " & lngYHP - Val(txtEditYou.Text))
        Me.txtEditYou.Text = "1"
        Me.cmdRound.Focus()
    End Sub

    ''' <summary>
    ''' Works like cmdAdd_Click, but on the enemy's labels and txtEditEnemy. The log line is marked
    ''' "To Enemy".
    ''' </summary>
    Private Sub cmdAddE_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdAddE.Click
        Application.DoEvents()
        matchStarted = True
        Dim lngEHP As Integer = lblHPE.Text
        lblHPE.Text = Val(lblHPE.Text) + Val(txtEditEnemy.Text)
        lblDHLE.Text = Val(txtEditEnemy.Text)
        lblCHE.Text = Val(lblCHE.Text) + Val(Me.txtEditEnemy.Text)
        If Val(lblHPE.Text) > 0 Then
            lblHPE.ForeColor = txtColor
            CheckLife()
        Else
            lblHPE.ForeColor = Color.Red
            CheckLife()
        End If
        WriteLine(fileNum, "Round #: " & intRound & ", Player's Turn: " & lblPT.Text & _
                                                        ", Life Healed (To Enemy): " & lngEHP & " + " & txtEditEnemy.Text & " = " & lngEHP + Val(txtEditEnemy.Text))
        Me.txtEditEnemy.Text = "1"
        Me.cmdRound.Focus()
    End Sub
    ''' <summary>
    ''' Works like cmdSubtract_Click, but on the enemy's labels. Enemy life at 0 or below stops the
    ''' clock through CheckLife, and the game then counts as ended for New Game and Closing.
    ''' </summary>
    Private Sub cmdSubtractE_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdSubtractE.Click
        Application.DoEvents()
        matchStarted = True
        Dim lngEHP As Integer = lblHPE.Text
        lblHPE.Text = Val(lblHPE.Text) - Val(txtEditEnemy.Text)
        lblDDLE.Text = Val(txtEditEnemy.Text)
        lblCDE.Text = Val(lblCDE.Text) + Val(txtEditEnemy.Text)
        If Val(lblHPE.Text) <= 0 Then
            lblHPE.ForeColor = Color.Red
            CheckLife()
        Else
            lblHPE.ForeColor = txtColor
            CheckLife()
        End If
        WriteLine(fileNum, "Round #: " & intRound & ", Player's Turn: " & lblPT.Text & _
                            ", Damage Dealt (To Enemy): " & lngEHP & " - " & txtEditEnemy.Text & " = " & lngEHP - Val(txtEditEnemy.Text))
        Me.txtEditEnemy.Text = "1"
        Me.cmdRound.Focus()
    End Sub
#End Region

    ''' <summary>
    ''' The chosen path is saved under The Score/Options/YPic, so Load and every reset show the same
    ''' picture again.
    ''' </summary>
    Private Sub mnuPicYours_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuPicYours.Click
        dlgOpen.Filter = "Gif files (*.gif)|*.gif|JPEG files (*.jpg)|*.jpg"
        dlgOpen.InitialDirectory = strPathStatment & "\Images"
        If dlgOpen.ShowDialog() = DialogResult.OK Then
            picYou.Image = Image.FromFile(dlgOpen.FileName)
            SaveSetting("The Score", "Options", "YPic", dlgOpen.FileName)
        End If
    End Sub

    ''' <summary>
    ''' The enemy picture is only shown, not saved, so each reset goes back to na.gif.
    ''' </summary>
    Private Sub mnuPicEnemy_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuPicEnemy.Click
        dlgOpen.Filter = "Gif files (*.gif)|*.gif|JPEG files (*.jpg)|*.jpg"
        dlgOpen.InitialDirectory = strPathStatment & "\Images"
        If dlgOpen.ShowDialog() = DialogResult.OK Then
            picEnemy.Image = Image.FromFile(dlgOpen.FileName)
        End If
    End Sub

    ''' <summary>
    ''' Advances the clock one second and shows it in the title, which replaces the "The Score"
    ''' caption set on load.
    ''' </summary>
    Private Sub matchTimer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles matchTimer.Tick
        Dim lngHour, lngMin, lngSec As Integer

        Application.DoEvents()
        lngMatchTime = lngMatchTime + 1
        ' Fix truncates toward zero. For 3725 ticks: hours Fix(1.03)=1, minutes
        ' Fix((3725-3600)/60)=2, seconds 3725-(60+2)*60=5, giving "1:2:5". Parts are not
        ' zero-padded.
        lngHour = Fix((lngMatchTime / 60) / 60)
        lngMin = Fix((lngMatchTime - lngHour * 60 * 60) / 60)
        lngSec = Fix(lngMatchTime - (lngHour * 60 + lngMin) * 60)
        strMT = lngHour & ":" & lngMin & ":" & lngSec
        Me.Text = "Recording Game #" & GameNumber & " - " & strMT
    End Sub

#Region "Round Related"
    ''' <summary>
    ''' Ends the current round and works out whose turn the new round is.
    ''' </summary>
    Private Sub cmdRound_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdRound.Click
        Application.DoEvents()
        matchStarted = True
        intRound = intRound + 1
        ' Who went first is locked once a round has ended. Only a reset enables the boxes again.
        chkFirstY.Enabled = False
        chkFirstE.Enabled = False
        ' When you went first, odd rounds are yours and even rounds are the enemy's. For example,
        ' moving to round 2 shows "Enemy". When the enemy went first, the pattern is reversed.
        If chkFirstY.Checked = True Then
            If ((intRound Mod 2) = 0) Then
                lblPT.Text = "Enemy"
            Else
                lblPT.Text = "You"
            End If
        Else
            If ((intRound Mod 2) = 0) Then
                lblPT.Text = "You"
            Else
                lblPT.Text = "Enemy"
            End If
        End If
        Me.lblRound.Text = intRound
        ' intRound has already been raised, so the footer names the round just finished. The first
        ' click writes "END OF ROUND: # 1" followed by a blank line.
        WriteLine(fileNum, "END OF ROUND: # " & intRound - 1)
        WriteLine(fileNum)
    End Sub

    ''' <summary>
    ''' Keeps the two first-move boxes mutually exclusive. Unchecking Y sets E to True; E's handler
    ''' then sets Y to False, which it already is, so no further event fires and the handlers stop.
    ''' </summary>
    Private Sub chkFirstY_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles chkFirstY.CheckedChanged
        If chkFirstY.Checked = True Then
            chkFirstE.Checked = False
            lblPT.Text = "You"
        Else
            chkFirstE.Checked = True
            lblPT.Text = "Enemy"
        End If
    End Sub
    Private Sub chkFirstE_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles chkFirstE.CheckedChanged
        If chkFirstE.Checked = True Then
            chkFirstY.Checked = False
            lblPT.Text = "Enemy"
        Else
            chkFirstY.Checked = True
            lblPT.Text = "You"
        End If
    End Sub

    ''' <summary>
    ''' The log is closed before frmRoundData opens, so all lines are written to disk. It is
    ''' reopened afterwards in Append mode, so earlier rounds are kept and new lines follow them.
    ''' </summary>
    Private Sub cmdRoundData_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdRoundData.Click
        Application.DoEvents()
        Dim frmX As Form
        FileClose(fileNum)
        frmX = New frmRoundData
        frmX.ShowDialog()
        fileNum = FreeFile()
        FileOpen(fileNum, strPathStatment & "\RoundData.tmp", OpenMode.Append, _
          OpenAccess.Default, OpenShare.Default)
    End Sub
#End Region

#Region "New Game"
    Private Sub mnuNew_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuNew.Click
        Dim frmX As Form
        Dim result As DialogResult
        ' MsgBox returns a MsgBoxResult. Comparing it with DialogResult works because both enums
        ' use the same numbers for OK, Cancel, Yes and No.
        result = MsgBox("Are You sure you want to do this?", MsgBoxStyle.OKCancel, "Start New Game")
        If result = DialogResult.OK Then
            ' Both sides still above zero means the game is unfinished. Going ahead discards its
            ' result, while a forfeit must be recorded through the forfeit buttons.
            If (Val(lblHP.Text) > 0) And (Val(lblHPE.Text) > 0) Then
                result = MsgBox("It is found that nobody is the winner yet." & vbCrLf & _
                    "Is this a forefit?", MsgBoxStyle.YesNo, "Forefit?")
                If result = DialogResult.Yes Then
                    MsgBox("Since this is a forefit, please use the forefit buttons provided.")
                    Exit Sub
                End If
                result = MsgBox("The data from this match will not be saved. Click CANCEL to finish " & _
                    "the game or select a forefit. Click OK to continue.", MsgBoxStyle.OKCancel)
                If result = DialogResult.Cancel Then
                    Exit Sub
                End If
            Else
                ' A side at zero or below means the game has ended, so its result is recorded
                ' before the board is reset. A failed save keeps the board.
                If SaveData(False, "") = False Then Exit Sub
            End If
            ' The clock is stopped and zeroed only once the new game is confirmed, so a cancelled
            ' New Game leaves the current game's clock running.
            lngMatchTime = 0
            matchTimer.Enabled = False
            ' The log is closed so it can be copied and deleted.
            FileClose(fileNum)
            result = MsgBox("Do you want to save the Round Data?", MsgBoxStyle.YesNo, "Save Round Data")
            If result = DialogResult.Yes Then
                ' Retry acts as a loop marker. The loop ends when the dialog is cancelled or a
                ' copy succeeds, and it reopens the dialog when the target exists and
                ' OverwritePrompt is False.
                result = DialogResult.Retry
                Do While result = DialogResult.Retry
                    dlgSave.InitialDirectory = strPathStatment
                    dlgSave.Filter = "txt files (*.txt)|*.txt"
                    If (dlgSave.ShowDialog() = DialogResult.Cancel) Then
                        Exit Do
                    End If
                    Dim strFN As String = dlgSave.FileName
                    If File.Exists(dlgSave.FileName) = True Then
                        ' OverwritePrompt is a dialog setting; when it is True the dialog has
                        ' already asked to replace the file. The old file is removed first because
                        ' File.Copy without an overwrite flag fails when the target exists.
                        If (dlgSave.OverwritePrompt = True) Then
                            Kill(dlgSave.FileName)
                            File.Copy(strPathStatment & "\RoundData.tmp", strFN)
                            result = DialogResult.OK
                        End If
                    Else
                        File.Copy(strPathStatment & "\RoundData.tmp", strFN)
                        result = DialogResult.OK
                    End If
                Loop
            End If
            ' The temporary log is deleted whether or not it was copied, so the next game's log
            ' starts empty.
            If File.Exists(strPathStatment & "\RoundData.tmp") = True Then
                File.Delete(strPathStatment & "\RoundData.tmp")
            End If
            ' The reset repeats Load's starting values. It also enables the first-move boxes that
            ' cmdRound_Click disabled.
            GetSettings()
            fileNum = FreeFile()
            FileOpen(fileNum, strPathStatment & "\RoundData.tmp", OpenMode.Output, OpenAccess.Write, OpenShare.Default)
            picYou.Image = Image.FromFile(GetSetting("The Score", "Options", "YPic", strPathStatment & "/Images/na.gif"))
            picEnemy.Image = Image.FromFile(strPathStatment & "/Images/na.gif")
            lblHP.Text = "20"
            lblCD.Text = "0"
            lblCH.Text = "0"
            lblDDL.Text = "0"
            lblDHL.Text = "0"
            lblHPE.Text = 20
            lblCDE.Text = "0"
            lblCHE.Text = "0"
            lblDDLE.Text = "0"
            lblDHLE.Text = "0"
            intRound = 1
            lblRound.Text = intRound
            lblPT.Text = "You"
            chkFirstY.Checked = True
            chkFirstE.Checked = False
            chkFirstY.Enabled = True
            chkFirstE.Enabled = True
            frmX = New frmName
            result = frmX.ShowDialog()
            If result = DialogResult.OK Then
                grpEnemy.Text = strName
            Else
                grpEnemy.Text = "Enemy: Undefined"
            End If
            ' The clock restarts from zero, and matchStarted is cleared so closing an untouched
            ' new board skips the prompts.
            matchTimer.Enabled = True
            matchStarted = False
        End If
    End Sub

#End Region
#Region "Forefitting"
    ''' <summary>
    ''' Records a loss for you through SaveData(True, "You") without checking life, then runs the
    ''' same log and reset sequence as New Game. If the save fails, the board and log are left as
    ''' they were.
    ''' </summary>
    Private Sub cmdForefitY_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdForefitY.Click
        Dim frmX As Form
        Dim result As DialogResult
        If SaveData(True, "You") = False Then Exit Sub
        FileClose(fileNum)
        result = MsgBox("Do you want to save the Round Data?", MsgBoxStyle.YesNo, "Save Round Data")
        If result = DialogResult.Yes Then
            result = DialogResult.Retry
            ' Same save loop as in mnuNew_Click: it repeats only while an existing file was not
            ' confirmed for replacement.
            Do While result = DialogResult.Retry
                dlgSave.InitialDirectory = strPathStatment
                dlgSave.Filter = "txt files (*.txt)|*.txt"
                If (dlgSave.ShowDialog() = DialogResult.Cancel) Then Exit Do
                Dim strFN As String = dlgSave.FileName
                If File.Exists(dlgSave.FileName) = True Then
                    If (dlgSave.OverwritePrompt = True) Then
                        Kill(dlgSave.FileName)
                        File.Copy(strPathStatment & "\RoundData.tmp", strFN)
                        result = DialogResult.OK
                    End If
                Else
                    File.Copy(strPathStatment & "\RoundData.tmp", strFN)
                    result = DialogResult.OK
                End If
            Loop
        End If
        If File.Exists(strPathStatment & "\RoundData.tmp") = True Then
            File.Delete(strPathStatment & "\RoundData.tmp")
        End If
        GetSettings()
        fileNum = FreeFile()
        FileOpen(fileNum, strPathStatment & "\RoundData.tmp", OpenMode.Output, OpenAccess.Write, OpenShare.Default)
        picYou.Image = Image.FromFile(GetSetting("The Score", "Options", "YPic", strPathStatment & "/Images/na.gif"))
        picEnemy.Image = Image.FromFile(strPathStatment & "/Images/na.gif")
        lblHP.Text = "20"
        lblCD.Text = "0"
        lblCH.Text = "0"
        lblDDL.Text = "0"
        lblDHL.Text = "0"
        lblHPE.Text = 20
        lblCDE.Text = "0"
        lblCHE.Text = "0"
        lblDDLE.Text = "0"
        lblDHLE.Text = "0"
        intRound = 1
        lblRound.Text = intRound
        lblPT.Text = "You"
        ' Unlike New Game, the timer is not stopped first. The count is zeroed here, and the new
        ' game's clock restarts below.
        lngMatchTime = 0
        chkFirstY.Checked = True
        chkFirstE.Checked = False
        chkFirstY.Enabled = True
        chkFirstE.Enabled = True
        frmX = New frmName
        result = frmX.ShowDialog()
        If result = DialogResult.OK Then
            grpEnemy.Text = strName
        Else
            grpEnemy.Text = "Enemy: Undefined"
        End If
        matchTimer.Enabled = True
        matchStarted = False
    End Sub

    ''' <summary>
    ''' Records a win for you through SaveData(True, "Enemy"); any player other than "You" counts as
    ''' a forfeit by the enemy. Otherwise it follows cmdForefitY_Click step for step.
    ''' </summary>
    Private Sub cmdForefitE_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdForefitE.Click
        Dim frmX As Form
        Dim result As DialogResult
        If SaveData(True, "Enemy") = False Then Exit Sub
        FileClose(fileNum)
        result = MsgBox("Do you want to save the Round Data?", MsgBoxStyle.YesNo, "Save Round Data")
        If result = DialogResult.Yes Then
            result = DialogResult.Retry
            ' Same save loop as in mnuNew_Click: cancel leaves it, and a copy ends it.
            Do While result = DialogResult.Retry
                dlgSave.InitialDirectory = strPathStatment
                dlgSave.Filter = "txt files (*.txt)|*.txt"
                If (dlgSave.ShowDialog() = DialogResult.Cancel) Then Exit Do
                Dim strFN As String = dlgSave.FileName
                If File.Exists(dlgSave.FileName) = True Then
                    If (dlgSave.OverwritePrompt = True) Then
                        Kill(dlgSave.FileName)
                        File.Copy(strPathStatment & "\RoundData.tmp", strFN)
                        result = DialogResult.OK
                    End If
                Else
                    File.Copy(strPathStatment & "\RoundData.tmp", strFN)
                    result = DialogResult.OK
                End If
            Loop
        End If
        ' The temporary log is deleted and then reopened empty below, so the next game's log
        ' starts clean.
        If File.Exists(strPathStatment & "\RoundData.tmp") = True Then
            File.Delete(strPathStatment & "\RoundData.tmp")
        End If
        GetSettings()
        fileNum = FreeFile()
        FileOpen(fileNum, strPathStatment & "\RoundData.tmp", OpenMode.Output, OpenAccess.Write, OpenShare.Default)
        picYou.Image = Image.FromFile(GetSetting("The Score", "Options", "YPic", strPathStatment & "/Images/na.gif"))
        picEnemy.Image = Image.FromFile(strPathStatment & "/Images/na.gif")
        lblHP.Text = "20"
        lblCD.Text = "0"
        lblCH.Text = "0"
        lblDDL.Text = "0"
        lblDHL.Text = "0"
        lblHPE.Text = 20
        lblCDE.Text = "0"
        lblCHE.Text = "0"
        lblDDLE.Text = "0"
        lblDHLE.Text = "0"
        intRound = 1
        lblRound.Text = intRound
        lblPT.Text = "You"
        ' The match time is zeroed here as part of the reset, and the new game's clock restarts
        ' below.
        lngMatchTime = 0
        chkFirstY.Checked = True
        chkFirstE.Checked = False
        chkFirstY.Enabled = True
        chkFirstE.Enabled = True
        frmX = New frmName
        result = frmX.ShowDialog()
        If result = DialogResult.OK Then
            grpEnemy.Text = strName
        Else
            grpEnemy.Text = "Enemy: Undefined"
        End If
        matchTimer.Enabled = True
        matchStarted = False
    End Sub

#End Region

#Region "Fixing Settings"
    ''' <summary>
    ''' Runs GetSetReg, then applies txtColor to the foreground and bgColor to the background of the
    ''' listed labels, buttons, checkboxes and the form. It is called on load and on each reset. It
    ''' also resets life labels that were red, which is harmless then because life is back at 20.
    ''' </summary>
    Friend Function GetSettings()
        Application.DoEvents()
        GetSetReg()
        lbl1.ForeColor = txtColor
        lbl2.ForeColor = txtColor
        lbl3.ForeColor = txtColor
        lbl4.ForeColor = txtColor
        lbl5.ForeColor = txtColor
        lbl6.ForeColor = txtColor
        lbl7.ForeColor = txtColor
        lbl8.ForeColor = txtColor
        lbl9.ForeColor = txtColor
        lbl10.ForeColor = txtColor
        lbl11.ForeColor = txtColor
        lbl12.ForeColor = txtColor
        Me.ForeColor = txtColor
        lblHP.ForeColor = txtColor
        lblCD.ForeColor = txtColor
        lblCH.ForeColor = txtColor
        lblDDL.ForeColor = txtColor
        lblDHL.ForeColor = txtColor
        lblHPE.ForeColor = txtColor
        lblCDE.ForeColor = txtColor
        lblCHE.ForeColor = txtColor
        lblDDLE.ForeColor = txtColor
        lblDHLE.ForeColor = txtColor
        cmdAdd.ForeColor = txtColor
        cmdSubtract.ForeColor = txtColor
        cmdAddE.ForeColor = txtColor
        cmdSubtractE.ForeColor = txtColor
        lblr.ForeColor = txtColor
        lblRound.ForeColor = txtColor
        cmdRound.ForeColor = txtColor
        chkFirstY.ForeColor = txtColor
        chkFirstE.ForeColor = txtColor

        lbl1.BackColor = bgColor
        lbl2.BackColor = bgColor
        lbl3.BackColor = bgColor
        lbl4.BackColor = bgColor
        lbl5.BackColor = bgColor
        lbl6.BackColor = bgColor
        lbl7.BackColor = bgColor
        lbl8.BackColor = bgColor
        lbl9.BackColor = bgColor
        lbl10.BackColor = bgColor
        lbl11.BackColor = bgColor
        lbl12.BackColor = bgColor
        Me.BackColor = bgColor
        lblHP.BackColor = bgColor
        lblCD.BackColor = bgColor
        lblCH.BackColor = bgColor
        lblDDL.BackColor = bgColor
        lblDHL.BackColor = bgColor
        lblHPE.BackColor = bgColor
        lblCDE.BackColor = bgColor
        lblCHE.BackColor = bgColor
        lblDDLE.BackColor = bgColor
        lblDHLE.BackColor = bgColor
        cmdAdd.BackColor = bgColor
        cmdSubtract.BackColor = bgColor
        cmdAddE.BackColor = bgColor
        cmdSubtractE.BackColor = bgColor
        lblr.BackColor = bgColor
        lblRound.BackColor = bgColor
        cmdRound.BackColor = bgColor
        chkFirstY.BackColor = bgColor
        chkFirstE.BackColor = bgColor
    End Function
#End Region

#Region "Additional Functions"
    ''' <summary>
    ''' The clock runs only while both sides are above zero. For example, an enemy at 2 taking 2
    ''' drops to 0, the timer stops, and strMT keeps the time of that moment for MatchLength.
    ''' </summary>
    Private Function CheckLife()
        If Val(lblHP.Text) <= 0 Or Val(lblHPE.Text) <= 0 Then
            matchTimer.Enabled = False
        Else
            matchTimer.Enabled = True
        End If
    End Function
    ''' <summary>
    ''' True once the result row is committed. A failure is shown to the user, and the callers then
    ''' keep the board so the game can be saved again.
    ''' </summary>
    Private Function SaveData(ByVal forefit As Boolean, ByVal player As String) As Boolean
        Dim cnTemp As New ADODB.Connection
        Dim rs As New ADODB.Recordset
        Application.DoEvents()
        Try
            Dim sqlStr As String
            cnTemp.Open(strConn)
            cnTemp.BeginTrans()
            ' The table is opened directly with a dynamic, pessimistically locked cursor so AddNew
            ' and Update can insert the row inside the transaction.
            rs.Open("SinglePlayer", cnTemp, ADODB.CursorTypeEnum.adOpenDynamic, ADODB.LockTypeEnum.adLockPessimistic)
            With rs
                .AddNew()
                .Fields("GameNum").Value = GameNumber
                .Fields("YHP").Value = lblHP.Text
                .Fields("YdmgH").Value = lblCH.Text
                .Fields("YdmgD").Value = lblCD.Text
                .Fields("YDeck").Value = txtDeckY.Text
                ' Drops the first seven characters of the caption. "Enemy: Orc" has length 10, so
                ' Mid starts at 8 for 3 characters and gives "Orc". A caption shorter than seven
                ' characters gives a negative length, which Mid rejects with an exception that the
                ' Catch below shows.
                .Fields("EnemyName").Value = Mid$(grpEnemy.Text, 8, Len(grpEnemy.Text) - 7)
                .Fields("EHP").Value = lblHPE.Text
                .Fields("EdmgH").Value = lblCHE.Text
                .Fields("EdmgD").Value = lblCDE.Text
                .Fields("EDeck").Value = txtDeckE.Text
                If chkFirstY.Checked = True Then
                    .Fields("WentFirst").Value = "You"
                Else
                    .Fields("WentFirst").Value = "Enemy"
                End If
                .Fields("Rounds").Value = lblRound.Text
                .Fields("MatchLength").Value = strMT
                ' A forfeit by "You" is a Loss, and a forfeit by anyone else is a Win. Without a
                ' forfeit, the result comes from life: you at or below zero is a Loss, the enemy
                ' at or below zero is a Win. The non-forfeit callers run this only when a side is
                ' at or below zero, so the Draw case means both are.
                If forefit = True And player = "You" Then
                    .Fields("WinLoss").Value = "Loss"
                    .Fields("forefit").Value = "Yes"
                ElseIf forefit = True And player <> "You" Then
                    .Fields("WinLoss").Value = "Win"
                    .Fields("forefit").Value = "Yes"
                Else
                    If Val(lblHP.Text) <= 0 And Val(lblHPE.Text) > 0 Then
                        .Fields("WinLoss").Value = "Loss"
                        .Fields("forefit").Value = "No"
                    ElseIf Val(lblHP.Text) > 0 And Val(lblHPE.Text) <= 0 Then
                        .Fields("WinLoss").Value = "Win"
                        .Fields("forefit").Value = "No"
                    Else
                        .Fields("WinLoss").Value = "No (Draw)"
                        .Fields("forefit").Value = "No"
                    End If
                End If
                .Fields("Date").Value = Date.Now
                .Update()
            End With
            ' SaveData becomes True right after the commit, so an error in the counter update
            ' below does not trigger a rollback. Callers then treat the save as done and reset the
            ' board.
            cnTemp.CommitTrans()
            SaveData = True
            If cnTemp.State = ADODB.ObjectStateEnum.adStateOpen Then
                rs.Close()
                cnTemp.Close()
            End If
            ' The update only changes the row still holding the old number. For GameNumber 7 it
            ' runs "Update GameNumber set GameNum=8 where GameNum=7". The in-memory number is
            ' raised either way.
            sqlStr = "Update GameNumber set GameNum=" & Val(GameNumber) + 1 & _
              " where GameNum=" & Val(GameNumber)
            cnTemp.Open(strConn)
            ' An UPDATE sent through Execute returns a closed recordset, which is why its state is
            ' checked before Close.
            rs = cnTemp.Execute(sqlStr)
            GameNumber = GameNumber + 1
            If cnTemp.State = ADODB.ObjectStateEnum.adStateOpen Then
                If rs.State = ADODB.ObjectStateEnum.adStateOpen Then
                    rs.Close()
                End If
                cnTemp.Close()
                rs = Nothing
                cnTemp = Nothing
            End If
        Catch ex As Exception
            ' An insert that failed before the commit is rolled back.
            If SaveData = False And cnTemp.State = ADODB.ObjectStateEnum.adStateOpen Then cnTemp.RollbackTrans()
            ' The error text is shown. SaveData stays False if the failure came before the commit,
            ' and callers then keep the current board.
            MsgBox(ex.Message)
        Finally
            ' Closes a connection left open by an error on either step. The IsNot test covers the
            ' success path, where cnTemp was already set to Nothing.
            If Not cnTemp Is Nothing AndAlso cnTemp.State = ADODB.ObjectStateEnum.adStateOpen Then
                cnTemp.Close()
            End If
        End Try
    End Function
#End Region

    ''' <summary>
    ''' Asks before closing only after the game has been played. With both sides alive, OK closes
    ''' without saving and Cancel keeps the form open.
    ''' </summary>
    Private Sub frmScore_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        Dim result As DialogResult
        Application.DoEvents()
        If matchStarted = True Then
            If (Val(lblHP.Text) > 0) And (lblHPE.Text > 0) Then
                result = MsgBox("It seems a game has been played. Click CANCEL to finsih the game of " & _
                  "choose a forefit. Click OK to exit without saving the game.", MsgBoxStyle.OKCancel)
                If result = DialogResult.Cancel Then
                    e.Cancel = True
                End If
            Else
                ' A side at zero or below has ended the game, so the result is saved on close. A
                ' save that fails keeps the form open.
                e.Cancel = Not SaveData(False, "")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Closes the log file. Any exception from FileClose is ignored so the close always completes.
    ''' </summary>
    Private Sub frmScore_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Closed
        frmX.SetRecordClosed = False
        Application.DoEvents()
        Try
            FileClose(fileNum)
        Catch ex As Exception
        Finally
        End Try
    End Sub

#Region "Pause"
    Private Sub mnuPause_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuPause.Click
        ' Pause stops the clock and disables every scoring, round and forfeit button until it is
        ' toggled off. The clock then runs again only while both sides are alive.
        If mnuPause.Checked = False Then
            ' The menu's check mark is the pause state itself; no separate field holds it.
            mnuPause.Checked = True
            matchTimer.Enabled = False
            cmdForefitY.Enabled = False
            cmdForefitE.Enabled = False
            cmdAdd.Enabled = False
            cmdAddE.Enabled = False
            cmdSubtract.Enabled = False
            cmdSubtractE.Enabled = False
            cmdRound.Enabled = False
            ' The round data button is also disabled, so the log is not closed and reopened while
            ' paused.
            cmdRoundData.Enabled = False
        Else
            mnuPause.Checked = False
            CheckLife()
            cmdForefitY.Enabled = True
            cmdForefitE.Enabled = True
            cmdAdd.Enabled = True
            cmdAddE.Enabled = True
            cmdSubtract.Enabled = True
            cmdSubtractE.Enabled = True
            cmdRound.Enabled = True
            cmdRoundData.Enabled = True
        End If
    End Sub
#End Region
End Class
