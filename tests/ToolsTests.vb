''' <summary>
''' Multiplayer Tracker, the counters, Die Roller and Who Goes First, opened from frmMain's menus.
''' </summary>
Public Class ToolsTests
    Implements IDisposable

    Public Sub New()
        OpenMain()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        CloseAll()
    End Sub

    <Fact>
    Public Sub TheTrackerCountsEachLifeAndTeamsRetitlesTheGroups()
        ' Enemy 3 loses 5 (20 - 5 = 15) and you gain 2 (20 + 2 = 22). The amount box goes back to
        ' "1" after each use.
        frmX.mnuMPFFA.PerformClick()
        frmMP.txtE3AS.Text = "5"
        frmMP.cmdE3Sub.PerformClick()
        frmMP.txtYAS.Text = "2"
        frmMP.cmdYAdd.PerformClick()
        Assert.Equal("15", frmMP.lblE3HP.Text)
        Assert.Equal("22", frmMP.lblYHP.Text)
        Assert.Equal("1", frmMP.txtE3AS.Text)
        ' Free-for-all titles the groups "Enemy n:". Reset puts every life back to 20.
        Assert.Equal("Enemy 2:", frmMP.grpE2.Text)
        frmMP.cmdReset.PerformClick()
        Assert.Equal("20", frmMP.lblE3HP.Text)
        ' The tracker is closed first so the Teams menu opens a fresh one, with group titles for
        ' allies and enemies.
        frmMP.cmdClose.PerformClick()
        frmX.mnuMPTeams.PerformClick()
        Assert.Equal("Allied Wizard 1:", frmMP.grpE2.Text)
        Assert.Equal("Enemy 4:", frmMP.grpE7.Text)
    End Sub

    <Fact>
    Public Sub EachCounterNamesItsOwnerAndCountsNoLowerThanZero()
        frmX.mnuCY.PerformClick()
        frmX.mnuDE.PerformClick()
        frmX.mnuSY.PerformClick()
        Dim creature As frmCreature = Child(Of frmCreature)()
        Dim depletion As frmDepletion = Child(Of frmDepletion)()
        Dim storage As frmStorage = Child(Of frmStorage)()
        ' The window titles show Creature and Storage owned by you and Depletion by the enemy.
        Assert.Equal("Creature: Owner - You", creature.Text)
        Assert.Equal("Depletion: Owner - Enemy", depletion.Text)
        Assert.Equal("Storage: Owner - You", storage.Text)
        For Each counter As Form In {creature, depletion, storage}
            ' The three counter forms use the same control names, so one routine finds each button
            ' by name, searching nested controls.
            Dim Click = Sub(name As String) CType(counter.Controls.Find(name, True)(0), Button).PerformClick()
            Dim count As Control = counter.Controls.Find("lblCount", True)(0)
            Click("cmdAdd")
            Click("cmdAdd")
            Click("cmdSubtract")
            ' Add twice, then subtract once, gives 1. Two more subtracts stop at 0 instead of
            ' going negative. Make Zero clears a count of 1.
            Assert.Equal("1", count.Text)
            Click("cmdSubtract")
            Click("cmdSubtract")
            Assert.Equal("0", count.Text)
            Click("cmdAdd")
            Click("cmdMakeZero")
            Assert.Equal("0", count.Text)
        Next
    End Sub

    <Fact>
    Public Sub TheDieRollsOneToItsSizeAndNothingForNoSize()
        frmX.MnuDie.PerformClick()
        Dim roller As frmDieRoll = Child(Of frmDieRoll)()
        roller.txtDie.Text = "6"
        ' Fifty rolls of a six-sided die must each land between 1 and 6.
        For i As Integer = 1 To 50
            roller.cmdRoll.PerformClick()
            Assert.InRange(CInt(roller.lblResult.Text), 1, 6)
        Next
        For Each size As String In {"0", ""}
            ' A sentinel text shows whether a roll wrote anything. A size of "0" or blank must
            ' leave it unchanged.
            roller.lblResult.Text = "none"
            roller.txtDie.Text = size
            roller.cmdRoll.PerformClick()
            Assert.Equal("none", roller.lblResult.Text)
        Next
    End Sub

    <Fact>
    Public Sub WhoGoesFirstPicksOneOfThePlayers()
        frmX.mnuWGF.PerformClick()
        Dim picker As frmGoFirst = Child(Of frmGoFirst)()
        Dim picked As New HashSet(Of String)
        ' Index 2 sets up four players. Sixty picks gather the distinct names in a set, which is
        ' sorted before comparing.
        picker.cmbSelect.SelectedIndex = 2
        For i As Integer = 1 To 60
            picker.cmdSelect.PerformClick()
            picked.Add(picker.lblPlayer.Text)
        Next
        Assert.Equal({"Player 1", "Player 2", "Player 3", "Player 4"}, picked.OrderBy(Function(p) p))
    End Sub
End Class
