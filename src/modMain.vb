''' <summary>
''' What every form shares: the program's folder, the two databases, the colours, the open
''' single-instance windows and the start of the program.
''' </summary>
Module modMain
    Public strPathStatment As String
    Public strConn As String
    Public strConn1 As String
    Public txtColor As Color
    Public bgColor As Color
    Public frmX As frmMain
    Public frmS As frmSearch
    Public frmRS As frmScore
    Public frmMP As frmScoreMP
    Public frmB As frmBuild
    Public frmSS As frmStats
    Public frmL As frmLibrary
    Public strName As String
    Public fileNum As Integer

    Public Sub Main()
        strPathStatment = IO.Path.GetDirectoryName(Reflection.Assembly.GetExecutingAssembly().Location)
        strConn = "Data Source=" & IO.Path.Combine(strPathStatment, "TheScore.db")
        strConn1 = "Data Source=" & IO.Path.Combine(strPathStatment, "Cards.db")
        Dim R As New clsREG
        If New frmTry().ShowDialog() = DialogResult.OK And 30 - Val(R.getValue("Shows")) > 0 Then
            R.setValue("Shows", Val(R.getValue("Shows")) + 1)
            frmX = New frmMain
            Application.Run(frmX)
        End If
    End Sub

    ''' <summary>
    ''' Loads the colours that the Options menu saves; with none saved, the usual text and
    ''' background colours.
    ''' </summary>
    Public Sub GetSetReg()
        Dim ColorConv As New ColorConverter
        txtColor = ColorConv.ConvertFromString(GetSetting("The Score", "Options", "TextColor", "ControlText"))
        bgColor = ColorConv.ConvertFromString(GetSetting("The Score", "Options", "BGColor", "Control"))
    End Sub
End Module
