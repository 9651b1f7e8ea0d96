''' <summary>
''' File > Library (frmLibrary) on the shipped sample cards.
''' </summary>
Public Class LibraryTests
    Implements IDisposable

    ''' <summary>
    ''' The constructor opens the main window and clicks File &gt; Library, so each test starts with
    ''' frmL already showing the unfiltered sample list.
    ''' </summary>
    Public Sub New()
        OpenMain()
        frmX.mnuLibrary.PerformClick()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        CloseAll()
    End Sub

    ''' <summary>
    ''' Items come back as plain objects so Assert.Equal can compare them directly with arrays of
    ''' "name, set" strings.
    ''' </summary>
    Private Function Results() As IEnumerable(Of Object)
        Return frmL.cmbResults.Items.Cast(Of Object)()
    End Function

    <Fact>
    Public Sub OpeningListsEveryCardAndShowsTheFirst()
        ' With no search, all 13 sample cards are listed and the first entry is selected, which
        ' fills the detail labels.
        Assert.Equal(13, Results().Count())
        Assert.Equal("Bog Shambler, 5E", frmL.cmbResults.Text)
        Assert.Equal("Bog Shambler", frmL.lblName.Text)
        Assert.Equal("Creature - Zombie", frmL.lblType.Text)
    End Sub

    <Fact>
    Public Sub EachSearchFindsTheCardsWhoseFieldHoldsTheText()
        frmL.txtSearch.Text = "ember"
        frmL.cmdSearch.PerformClick()
        Assert.Equal({"Ember Hound, 4E"}, Results())
        ' Index 1 searches the type line, so "Artifact" finds the two artifacts, and the first
        ' result's details load (power/toughness 2/4).
        frmL.cmbType.SelectedIndex = 1
        frmL.txtSearch.Text = "Artifact"
        PressEnter(frmL.txtSearch)
        Assert.Equal({"Clockwork Sentry, AQ", "Iron Lodestone, AL"}, Results())
        Assert.Equal("2/4", frmL.lblPT.Text)
        ' Index 3 searches the colour field, the one lblColor shows.
        frmL.cmbType.SelectedIndex = 3
        frmL.txtSearch.Text = "Lnd"
        frmL.cmdSearch.PerformClick()
        Assert.Equal({"Misty Hollow, ST"}, Results())
        frmL.txtSearch.Text = "no such card"
        frmL.cmdSearch.PerformClick()
        Assert.Empty(Results())
    End Sub

    <Fact>
    Public Sub ACardWithACommaInItsNameShowsItsOwnDetails()
        ' The name holds commas of its own, so the details checked here must match the whole name
        ' and not just the text before its first comma.
        frmL.cmbResults.SelectedItem = "Vess, the Hollow Warden, IN"
        Assert.Equal("Vess, the Hollow Warden", frmL.lblName.Text)
        Assert.Equal("2WB", frmL.lblCost.Text)
        Assert.Equal("Gld", frmL.lblColor.Text)
        Assert.Equal("3/4", frmL.lblPT.Text)
        Assert.Equal("4", frmL.lblCMC.Text)
    End Sub
End Class
