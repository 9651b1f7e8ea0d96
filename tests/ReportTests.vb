''' <summary>
''' Search Scores (frmSearch, frmView and its report viewer) and View > Stats (frmStats) on a
''' database holding a few games.
''' </summary>
Public Class ReportTests
    Implements IDisposable

    Public Sub New()
        OpenMain()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        CloseAll()
    End Sub

    ''' <summary>
    ''' Five games: Bob twice, Cy twice, O'Hara once, with the apostrophe doubled inside the SQL
    ''' literal. Between them they hold 2 wins, 2 losses, 1 draw and 2 forfeits (games 2 and 3).
    ''' </summary>
    Private Sub AddGames()
        Query("Insert into SinglePlayer (GameNum, EnemyName, YDeck, WinLoss, forefit) values " &
              "(1, 'Bob', 'Red Rush', 'Win', 'No'), (2, 'O''Hara', 'Blue Wall', 'Loss', 'Yes'), " &
              "(3, 'Bob', 'Blue Wall', 'Win', 'Yes'), (4, 'Cy', 'Red Rush', 'No (Draw)', 'No'), (5, 'Cy', 'Red Rush', 'Loss', 'No')")
    End Sub

    ''' <summary>
    ''' Runs one search and gives the report's name and the games the viewer shows.
    ''' </summary>
    Private Function Search(ByVal kind As Integer, Optional ByVal extra As String = "") As String
        frmS.cmbType.SelectedIndex = kind
        ' Kinds 0 and 1 take no choice, so the extra box is set only when a value is passed.
        If extra <> "" Then frmS.cmbExtra.SelectedItem = extra
        frmS.cmdSearch.PerformClick()
        Dim viewer As Control = Child(Of frmView)().crview
        ' The report viewer must hold exactly one grid and one label, or Single throws. The result
        ' reads "label: game numbers".
        Dim grid As DataGridView = viewer.Controls.OfType(Of DataGridView)().Single()
        Return viewer.Controls.OfType(Of Label)().Single().Text & ": " &
            String.Join(" ", grid.Rows.Cast(Of DataGridViewRow)().Select(Function(r) r.Cells("GameNum").Value))
    End Function

    <Fact>
    Public Sub EachReportShowsExactlyItsGames()
        AddGames()
        frmX.mnuSearch.PerformClick()
        Assert.Equal("WinLoss: 1 2 3 4 5", Search(0))
        ' The win/loss report lists every game, while the forfeit report lists only games 2 and 3.
        Assert.Equal("Forefit: 2 3", Search(1))
        Assert.Equal("Enemy: 2", Search(2, "O'Hara"))
        ' The player and deck lists hold each distinct value once, in sorted order.
        Assert.Equal({"Bob", "Cy", "O'Hara"}, frmS.cmbExtra.Items.Cast(Of Object)())
        Assert.Equal("Deck: 1 4 5", Search(3, "Red Rush"))
        Assert.Equal({"Blue Wall", "Red Rush"}, frmS.cmbExtra.Items.Cast(Of Object)())
    End Sub

    <Fact>
    Public Sub WithNoPlayerOrDeckToChooseSearchSaysSoAndOpensNothing()
        frmX.mnuSearch.PerformClick()
        Dim said As New List(Of String)
        ' With no games saved, kinds 2 (player) and 3 (deck) have nothing to choose from. Each
        ' gives its own message, and no report window opens.
        For Each kind As Integer In {2, 3}
            frmS.cmbType.SelectedIndex = kind
            Answer(Sub(f)
                       said.Add(MessageText(f))
                       f.DialogResult = DialogResult.OK
                   End Sub)
            frmS.cmdSearch.PerformClick()
        Next
        Assert.Equal({"Please select a player's name.", "Please select a deck."}, said)
        Assert.Empty(frmX.MdiChildren.OfType(Of frmView)())
    End Sub

    <Fact>
    Public Sub StatsCountTheGamesOfEachKind()
        AddGames()
        frmX.mnuStats.PerformClick()
        ' Games 5; wins 2 (1, 3); losses 2 (2, 5); draws 1 (4); forfeits 2 (2, 3).
        Assert.Equal({"5", "2", "2", "1", "2"}, {frmSS.lblGames.Text, frmSS.lblWins.Text, frmSS.lblLosses.Text, frmSS.lblDraws.Text, frmSS.lblForefits.Text})
        frmSS.cmdClose.PerformClick()
        Query("Delete from SinglePlayer")
        frmX.mnuStats.PerformClick()
        ' With the table empty, every count reads 0.
        Assert.Equal({"0", "0", "0", "0", "0"}, {frmSS.lblGames.Text, frmSS.lblWins.Text, frmSS.lblLosses.Text, frmSS.lblDraws.Text, frmSS.lblForefits.Text})
    End Sub
End Class
