''' <summary>
''' File > Deck Editor (frmBuild), with Deck Statistics (frmProbs) and Proxy (frmProxy) opened from it.
''' </summary>
Public Class DeckTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new instance for each test, so every test starts on fresh databases with the
    ''' editor just opened from the menu, and Dispose closes every window afterwards.
    ''' </summary>
    Public Sub New()
        OpenMain()
        frmX.mnuDeck.PerformClick()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        CloseAll()
    End Sub

    Private Sub Add(ByVal name As String, ByVal copies As Integer)
        ' Single needs the name exactly once in the library, which lists one row per name and
        ' edition, so a card printed in two editions fails here.
        frmB.lstLib.Items.Cast(Of ListViewItem)().Single(Function(i) i.Text = name).Selected = True
        frmB.txtCopies.Text = copies
        frmB.cmdAdd.PerformClick()
    End Sub

    <Fact>
    Public Sub CopiesOfACardMergeAndTheTotalAddsThemUp()
        Assert.Equal("1", frmB.txtCopies.Text)
        Add("Ember Hound", 3)
        Add("Misty Hollow", 2)
        Add("Ember Hound", 1)
        ' Ember Hound's 3 and 1 copies merge into one row of 4; Misty Hollow has no cost, which
        ' leaves two spaces in its joined row.
        Assert.Equal({"Ember Hound 4 1R R 2/1 Creature - Hound Haste 4E", "Misty Hollow 2  Lnd  Land Tap: Add U or B. ST"},
                     frmB.lstCiD.Items.Cast(Of ListViewItem)().Select(Function(i) String.Join(" ", i.SubItems.Cast(Of ListViewItem.ListViewSubItem)().Select(Function(s) s.Text))))
        Assert.Equal(6, frmB.NumberOfCards)
        Assert.Equal("6", frmB.lblTotal.Text)
        frmB.lstCiD.Items(0).Selected = True
        frmB.cmdRemove.PerformClick()
        ' Removing the Ember Hound row takes all 4 of its copies, which leaves Misty Hollow's 2.
        Assert.Equal(2, frmB.NumberOfCards)
    End Sub

    <Fact>
    Public Sub AddWithNoCardChosenAsksForOne()
        Dim said As String = ""
        ' The answer is queued before the click because MsgBox blocks until the timer's step
        ' closes it.
        Answer(Sub(f)
                   said = MessageText(f)
                   f.DialogResult = DialogResult.OK
               End Sub)
        frmB.cmdAdd.PerformClick()
        Assert.Equal("Please select a card.", said)
        Assert.Equal(0, frmB.lstCiD.Items.Count)
    End Sub

    <Fact>
    Public Sub StatisticsCountColoursAndTypesAndGiveTheDrawChances()
        ' The deck holds 60 cards in all, 4 + 2 + 1 + 53, and the chances expected below are for
        ' this deck.
        Add("Ember Hound", 4)
        Add("Clockwork Sentry", 2)
        Add("Iron Lodestone", 1)
        Add("Misty Hollow", 53)
        frmB.cmdStats.PerformClick()
        Dim probs As frmProbs = Child(Of frmProbs)()
        Dim colours = probs.CChart.ChartData
        Dim types = probs.TChart.ChartData
        Assert.Equal({0, 0, 3, 0, 0, 4, 0, 53}, Enumerable.Range(0, 8).Select(Function(c) CInt(colours(1, c))))
        Assert.Equal({1, 6, 0, 0, 53, 0}, Enumerable.Range(0, 6).Select(Function(c) CInt(types(1, c))))
        Assert.Equal("Card breakdown by color", probs.CChart.TitleText)
        Assert.Equal("Ember Hound", probs.tvEB.Nodes(43).Nodes(0).Text)
        probs.tc1.SelectedTab = probs.tp4
        probs.txtcr.Text = "3"
        probs.tvdp.SelectedNode = probs.tvdp.Nodes(43).Nodes(0)
        Assert.Equal("7.55%", probs.lblr1.Text)
        Assert.Equal("9.09%", probs.lblr10.Text)
        Assert.Equal("8%", probs.lblrc.Text)
        probs.txtcr.Text = "50"
        Assert.Equal("100%", probs.lblrc.Text)
    End Sub

    <Fact>
    Public Sub TheChartStyleChangesTheShownChart()
        frmB.cmdStats.PerformClick()
        Dim probs As frmProbs = Child(Of frmProbs)()
        probs.cmbType.SelectedIndex = 1
        Assert.Equal(MSChart20Lib.VtChChartType.VtChChartType2dBar, probs.CChart.chartType)
        probs.tc1.SelectedTab = probs.tp2
        ' With tp2 shown, the style goes to TChart only, so CChart keeps the 2dBar set before;
        ' index 2 gives 3dBar, not the enum's third member.
        probs.cmbType.SelectedIndex = 2
        Assert.Equal(MSChart20Lib.VtChChartType.VtChChartType3dBar, probs.TChart.chartType)
        Assert.Equal(MSChart20Lib.VtChChartType.VtChChartType2dBar, probs.CChart.chartType)
    End Sub

    <Fact>
    Public Sub TheProxyShowsTheCardInTheLayoutForItsColourInEitherCase()
        Add("Vess, the Hollow Warden", 1)
        Add("Clockwork Sentry", 1)
        Dim shown As New List(Of String)
        For Each row As ListViewItem In frmB.lstCiD.Items
            ' The colour code is lowered to "art" so that the layout is shown to be chosen
            ' whatever the case of the code.
            If row.Text = "Clockwork Sentry" Then row.SubItems(3).Text = "art"
            row.Selected = True
            frmB.cmdProxy.PerformClick()
            ' Child returns the last frmProxy opened, so each pass reads the proxy that its click
            ' just opened; the label and the grid are the ones the viewer stub builds.
            Dim viewer As Control = Child(Of frmProxy)().rptViewer
            Dim grid As DataGridView = viewer.Controls.OfType(Of DataGridView)().Single()
            shown.Add(viewer.Controls.OfType(Of Label)().Single().Text & ": " & grid.Rows(0).Cells("Name").Value & " " & grid.Rows(0).Cells("PT").Value)
        Next
        Assert.Equal({"Gldproxy: Vess, the Hollow Warden 3/4", "Aproxy: Clockwork Sentry 2/4"}, shown)
    End Sub
End Class
