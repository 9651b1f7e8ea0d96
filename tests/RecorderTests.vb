''' <summary>
''' The Two Player Recorder (frmScore with frmName and frmRoundData), opened from frmMain.
''' </summary>
Public Class RecorderTests
    Implements IDisposable

    ''' <summary>
    ''' Holds the recorder form that the constructor opens, so the tests reach its controls through
    ''' one reference.
    ''' </summary>
    Private rs As frmScore

    ''' <summary>
    ''' The recorder asks for an enemy name as it opens, so the answer "Bob" is queued before the
    ''' menu click.
    ''' </summary>
    Public Sub New()
        OpenMain()
        Answer(EnemyName("Bob"))
        frmX.mnuSPR.PerformClick()
        rs = frmRS
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        CloseAll()
    End Sub

    ''' <summary>
    ''' Types the amount into the edit box, then presses the button that applies it to a life total.
    ''' </summary>
    Private Sub Hit(ByVal amount As String, ByVal target As Button, ByVal box As TextBox)
        box.Text = amount
        target.PerformClick()
    End Sub

    ''' <summary>
    ''' Reads the saved games ordered by number, so row positions follow game order.
    ''' </summary>
    Private Function Games() As DataTable
        Return Query("Select * from SinglePlayer order by GameNum")
    End Function

    ''' <summary>
    ''' Reads the counter that numbers the next game; it starts at 1 and should rise only when a
    ''' game is saved.
    ''' </summary>
    Private Function GameNum() As Long
        Return Query("Select GameNum from GameNumber").Rows(0)("GameNum")
    End Function

    <Fact>
    Public Sub AGameWonThenNewGameSavesItsRowAndMovesTheGameNumberOn()
        Assert.Equal("Enemy: Bob", rs.grpEnemy.Text)
        Assert.Equal("The Score: Game #1", rs.Text)
        rs.txtDeckY.Text = "Red Rush"
        ' You lose 3 (20 - 3 = 17). Round passes the turn, then the enemy loses 20 and drops to 0,
        ' which ends the game as a win.
        Hit("3", rs.cmdSubtract, rs.txtEditYou)
        rs.cmdRound.PerformClick()
        Hit("20", rs.cmdSubtractE, rs.txtEditEnemy)
        Assert.Equal("17", rs.lblHP.Text)
        Assert.Equal("3", rs.lblCD.Text)
        Assert.Equal("0", rs.lblHPE.Text)
        ' These replies cover the dialogs that New Game opens, in order, ending with the next
        ' enemy's name.
        Answer(Reply(DialogResult.OK), Reply(DialogResult.No), EnemyName("Ann"))
        rs.mnuNew.PerformClick()
        Dim game As DataRow = Games().Rows.Cast(Of DataRow)().Single()
        Assert.Equal(1L, game("GameNum"))
        Assert.Equal("Bob", game("EnemyName"))
        Assert.Equal("Red Rush", game("YDeck"))
        Assert.Equal(17L, game("YHP"))
        Assert.Equal(0L, game("EHP"))
        ' Rounds is 2 because Round was pressed once after round 1.
        Assert.Equal(2L, game("Rounds"))
        Assert.Equal("You", game("WentFirst"))
        Assert.Equal("Win", game("WinLoss"))
        Assert.Equal("No", game("forefit"))
        ' Saving the row moves the counter from 1 to 2. The new game resets life to 20 and takes
        ' the new enemy name.
        Assert.Equal(2L, GameNum())
        Assert.Equal("20", rs.lblHP.Text)
        Assert.Equal("Enemy: Ann", rs.grpEnemy.Text)
    End Sub

    <Fact>
    Public Sub BothSidesAtZeroIsADrawAndAGameStillOnIsNotSaved()
        ' One point of damage leaves the game undecided, so New Game saves no row.
        Hit("1", rs.cmdSubtract, rs.txtEditYou)
        Answer(Reply(DialogResult.OK), Reply(DialogResult.No), Reply(DialogResult.OK), Reply(DialogResult.No), EnemyName("Cy"))
        rs.mnuNew.PerformClick()
        Assert.Equal(0, Games().Rows.Count)
        ' Both sides now reach zero or less, and the result is recorded as "No (Draw)" instead of
        ' a win or loss.
        Hit("20", rs.cmdSubtract, rs.txtEditYou)
        Hit("25", rs.cmdSubtractE, rs.txtEditEnemy)
        Answer(Reply(DialogResult.OK), Reply(DialogResult.No), EnemyName("Cy"))
        rs.mnuNew.PerformClick()
        Assert.Equal("No (Draw)", Games().Rows(0)("WinLoss"))
    End Sub

    <Fact>
    Public Sub AForfeitByYouIsALossAndByTheEnemyAWin()
        Answer(Reply(DialogResult.No), EnemyName("Dee"))
        ' A forfeit by you saves Bob's game as a Loss. The enemy's forfeit then saves Dee's game
        ' as a Win. Both are marked forefit "Yes", numbered 1 and 2, and the counter ends at 3.
        rs.cmdForefitY.PerformClick()
        Answer(Reply(DialogResult.No), EnemyName("Eve"))
        rs.cmdForefitE.PerformClick()
        Dim games As DataTable = Me.Games()
        Assert.Equal({"Bob Loss Yes", "Dee Win Yes"}, games.Rows.Cast(Of DataRow)().Select(Function(g) g("EnemyName") & " " & g("WinLoss") & " " & g("forefit")))
        Assert.Equal({1L, 2L}, games.Rows.Cast(Of DataRow)().Select(Function(g) CLng(g("GameNum"))))
        Assert.Equal(3L, GameNum())
        Assert.Equal("Enemy: Eve", rs.grpEnemy.Text)
    End Sub

    <Fact>
    Public Sub AResultThatCannotBeSavedIsShownAndTheGameKeptToSaveAgain()
        ' This trigger makes every insert into SinglePlayer fail with "disk full", which forces
        ' the save to fail.
        Query("Create trigger NoSave before insert on SinglePlayer begin select raise(abort, 'disk full'); end")
        Dim said As String = ""
        Answer(Sub(f)
                   said = MessageText(f)
                   f.DialogResult = DialogResult.OK
               End Sub)
        rs.cmdForefitY.PerformClick()
        Assert.Contains("disk full", said)
        ' After the failed save, the enemy and game number stay the same, so the game can be saved
        ' again. Once the trigger is dropped, that save goes through under Bob.
        Assert.Equal("Enemy: Bob", rs.grpEnemy.Text)
        Assert.Equal(1L, GameNum())
        Query("Drop trigger NoSave")
        Answer(Reply(DialogResult.No), EnemyName("Ivy"))
        rs.cmdForefitY.PerformClick()
        Assert.Equal("Bob", Games().Rows(0)("EnemyName"))
    End Sub

    <Fact>
    Public Sub ACancelledNewGameLeavesTheClockRunning()
        ' Timer.OnTick is protected, so reflection calls it to raise Tick without waiting for real
        ' time.
        Dim tick As Action = Sub() GetType(Timer).GetMethod("OnTick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(rs.matchTimer, {EventArgs.Empty})
        tick()
        tick()
        Answer(Reply(DialogResult.Cancel))
        rs.mnuNew.PerformClick()
        Answer(Reply(DialogResult.OK), Reply(DialogResult.Yes), Reply(DialogResult.OK))
        rs.mnuNew.PerformClick()
        Assert.True(rs.matchTimer.Enabled)
        tick()
        ' The title ends with the elapsed time. Rejecting 0 or 1 second after three ticks shows
        ' that the count went on from before the cancel.
        Assert.DoesNotMatch(" - 0:0:[01]$", rs.Text)
    End Sub

    <Fact>
    Public Sub TurnsAlternateFromWhoeverGoesFirst()
        ' You go first by default, so each Round hands the turn across: Enemy, then You. Once play
        ' has moved on, the Enemy-first box is locked.
        rs.cmdRound.PerformClick()
        Assert.Equal("Enemy", rs.lblPT.Text)
        rs.cmdRound.PerformClick()
        Assert.Equal("You", rs.lblPT.Text)
        Assert.False(rs.chkFirstE.Enabled)
        Answer(Reply(DialogResult.OK), Reply(DialogResult.No), Reply(DialogResult.OK), Reply(DialogResult.No), EnemyName("Fay"))
        rs.mnuNew.PerformClick()
        ' On a fresh game, checking Enemy first unchecks You and gives Enemy the turn. Two more
        ' rounds take the round number from 1 to 3.
        rs.chkFirstE.Checked = True
        Assert.False(rs.chkFirstY.Checked)
        Assert.Equal("Enemy", rs.lblPT.Text)
        rs.cmdRound.PerformClick()
        Assert.Equal("You", rs.lblPT.Text)
        rs.cmdRound.PerformClick()
        Assert.Equal("Enemy", rs.lblPT.Text)
        Assert.Equal("3", rs.lblRound.Text)
    End Sub

    <Fact>
    Public Sub RoundDataShowsTheLogWrittenSoFar()
        ' Round 1 heals you 5 (20 + 5 = 25). Round 2 then damages the enemy 4 (20 - 4 = 16), and
        ' each change is logged with its sum.
        Hit("5", rs.cmdAdd, rs.txtEditYou)
        rs.cmdRound.PerformClick()
        Hit("4", rs.cmdSubtractE, rs.txtEditEnemy)
        Dim log As String = ""
        Answer(Sub(f)
                   log = CType(f, frmRoundData).rtbData.Text
                   f.Close()
               End Sub)
        rs.cmdRoundData.PerformClick()
        ' Split on CrLf, the log begins with an empty line, and a blank line follows the END OF
        ' ROUND marker.
        Assert.Equal({"", "Round #: 1, Player's Turn: You, Life Healed (To You): 20 + 5 = 25", "END OF ROUND: # 1", "",
                      "Round #: 2, Player's Turn: Enemy, Damage Dealt (To Enemy): 20 - 4 = 16"}, log.Split({vbCrLf}, StringSplitOptions.None))
        ' The enemy's edit box goes back to "1" after being applied, not the 4 typed in.
        Assert.Equal("1", rs.txtEditEnemy.Text)
    End Sub

    <Fact>
    Public Sub ClosingAnEndedGameSavesItAndLetsTheRecorderOpenAgain()
        ' Your life at 0 has ended the game, so closing the recorder saves it as a Loss. Reopening
        ' it starts game #2.
        Hit("20", rs.cmdSubtract, rs.txtEditYou)
        rs.Close()
        Assert.Equal("Loss", Games().Rows(0)("WinLoss"))
        Answer(EnemyName("Gus"))
        frmX.mnuSPR.PerformClick()
        Assert.Equal("The Score: Game #2", frmRS.Text)
    End Sub

    <Fact>
    Public Sub TheNameDialogListsPastNamesAcceptsEnterAndLeavesAnEmptyNameUndefined()
        ' Only Bob has been saved so far, so he is the only past name listed. Pressing Enter in
        ' the box accepts "Hal".
        Answer(Reply(DialogResult.No), Sub(f)
                                            Dim names As frmName = CType(f, frmName)
                                            Assert.Equal({"Bob"}, names.txtName.Items.Cast(Of Object)())
                                            names.txtName.Text = "Hal"
                                            PressEnter(names.txtName)
                                        End Sub)
        rs.cmdForefitY.PerformClick()
        Assert.Equal("Enemy: Hal", rs.grpEnemy.Text)
        ' An empty name from the Enemy Name menu leaves "Hal" in place. The same empty name after
        ' a forfeit sets "Undefined".
        Answer(EnemyName(""))
        rs.mnuEN.PerformClick()
        Assert.Equal("Enemy: Hal", rs.grpEnemy.Text)
        Answer(Reply(DialogResult.No), EnemyName(""))
        rs.cmdForefitE.PerformClick()
        Assert.Equal("Enemy: Undefined", rs.grpEnemy.Text)
    End Sub
End Class
