' Trial reminder form that shows how many of 30 tries remain from the stored "Shows" count, along
' with a logo and version. Each button closes it; only cmdRoll first opens a browser at the
' purchase page.
Option Strict Off
Option Explicit On
Public Class frmTry

	Public Sub New()
		MyBase.New()
		InitializeComponent()
	End Sub

    Private Sub frmTry_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Dim strShows As String
        Dim R As New clsREG
        strShows = R.getValue("Shows")
        ' Val returns 0 for a missing or non-numeric count, giving 30; "5" gives 25, and counts
        ' above 30 go negative.
        lblTrys.Text = "Trys Left: " & 30 - Val(strShows)
        picLogo.Image = System.Drawing.Image.FromFile(strPathStatment & "/Images/logo.jpg")
        ' The version shown is read from the executable file's ProductVersion.
        lblVersion.Text = "Version: " & System.Diagnostics.FileVersionInfo.GetVersionInfo(strPathStatment & "\thescore.exe").ProductVersion
    End Sub
    Private Sub cmdRoll_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdRoll.Click
		
		' The wait cursor covers the browser launch and is reset before closing.
		Cursor.Current = New Cursor(strPathStatment & "\Images\Cursors\wait.cur")
        Dim proc As Process
        Dim goHref As String = "http://www.mystikmagik.example/buy.asp?PID=thescore"
        proc = New Process()
        proc.EnableRaisingEvents = False
        Process.Start("IExplore.exe", goHref)
        Cursor.Current = Cursors.Default
        Me.Close()

	End Sub
    Private Sub cmdTry_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdTry.Click
        Me.Close()
    End Sub
    Private Sub cmdClose_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdClose.Click
        Me.Close()
    End Sub
End Class
