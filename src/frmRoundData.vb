''' <summary>
''' Fills the rtbData box with the contents of RoundData.tmp, taken from the folder in
''' strPathStatment, when the form loads.
''' </summary>
Public Class frmRoundData
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Private Sub frmRoundData_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim Filenum As Integer
        Dim sData As String

        Filenum = FreeFile()

        FileOpen(Filenum, strPathStatment & "\RoundData.tmp", OpenMode.Input, OpenAccess.Read)
        Do While Not EOF(Filenum)
            ' Input reads comma-separated fields, so each field lands on its own line, and the
            ' text starts with a blank line.
            Input(Filenum, sData)
            rtbData.Text &= vbCrLf & sData
        Loop
        FileClose(Filenum)
    End Sub
End Class
