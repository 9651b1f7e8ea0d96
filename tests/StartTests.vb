''' <summary>
''' The start and trial screen, the colours, About, and the single-instance windows of frmMain.
''' </summary>
Public Class StartTests
    Implements IDisposable

    ''' <summary>
    ''' There is no constructor here, because the trial tests must run Main themselves instead of
    ''' opening the main window directly.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        CloseAll()
    End Sub

    <Fact>
    Public Sub TryShowsTheTriesLeftCountsOneAndOpensTheMainWindow()
        NewDatabases()
        Dim R As New clsREG
        ' With 12 shows recorded, the trial screen reads 18 left. Pressing Try counts one more
        ' show, making 13.
        R.setValue("Shows", "12")
        Dim trys As String = ""
        Dim opened As Form = Nothing
        ' The first handler answers the trial screen. The second receives the next form shown,
        ' which must be the main window.
        Answer(Sub(f)
                   trys = CType(f, frmTry).lblTrys.Text
                   CType(f, frmTry).cmdTry.PerformClick()
               End Sub,
               Sub(f)
                   opened = f
                   f.Close()
               End Sub)
        modMain.Main()
        Assert.Equal("Trys Left: 18", trys)
        Assert.IsType(Of frmMain)(opened)
        Assert.Equal("13", R.getValue("Shows"))
    End Sub

    <Fact>
    Public Sub WithNoTriesLeftTheMainWindowDoesNotOpen()
        NewDatabases()
        Dim R As New clsREG
        R.setValue("Shows", "30")
        ' frmX is cleared so that the Null check proves Main never opened the main window. The
        ' show count stays at 30.
        frmX = Nothing
        Answer(Sub(f) CType(f, frmTry).cmdTry.PerformClick())
        modMain.Main()
        Assert.Null(frmX)
        Assert.Equal("30", R.getValue("Shows"))
    End Sub

    <Fact>
    Public Sub ATextColourIsSavedAndReachesTheOpenWindows()
        OpenMain()
        frmX.mnuMPFFA.PerformClick()
        frmX.mnuLibrary.PerformClick()
        ' The colour dialog is preset to red, and the OK reply accepts it. The colour is saved by
        ' name and applied to the main window and to the open tracker and Library.
        frmX.colorDlg.Color = Color.Red
        Answer(Reply(DialogResult.OK))
        frmX.mnuTextColor.PerformClick()
        Assert.Equal("Red", GetSetting("The Score", "Options", "TextColor", ""))
        Assert.Equal(Color.Red.ToArgb(), frmX.ForeColor.ToArgb())
        Assert.Equal(Color.Red.ToArgb(), frmMP.lblYHP.ForeColor.ToArgb())
        Assert.Equal(Color.Red.ToArgb(), frmL.lblName.ForeColor.ToArgb())
        ' SaveSetting writes to the registry, which lasts beyond this test, so the default colour
        ' is put back.
        SaveSetting("The Score", "Options", "TextColor", "ControlText")
    End Sub

    <Fact>
    Public Sub AboutShowsTheLogoAndVersion()
        OpenMain()
        Dim version As String = ""
        Dim logo As Image = Nothing
        Answer(Sub(f)
                   version = CType(f, frmAbout).lblVersion.Text
                   logo = CType(f, frmAbout).picLogo.Image
                   f.Close()
               End Sub)
        frmX.mnuAbout.PerformClick()
        Assert.Equal("Version: 1.0.0", version)
        Assert.NotNull(logo)
    End Sub

    <Fact>
    Public Sub ASingleInstanceWindowOpensAgainOnlyOnceClosed()
        OpenMain()
        frmX.mnuLibrary.PerformClick()
        ' A second click while the Library is open adds no second copy. After it is closed, the
        ' next click opens a new one.
        frmX.mnuLibrary.PerformClick()
        Assert.Single(frmX.MdiChildren.OfType(Of frmLibrary)())
        frmL.cmdClose.PerformClick()
        Assert.Empty(frmX.MdiChildren.OfType(Of frmLibrary)())
        frmX.mnuLibrary.PerformClick()
        Assert.Single(frmX.MdiChildren.OfType(Of frmLibrary)())
    End Sub
End Class
