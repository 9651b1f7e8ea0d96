''' <summary>
''' Shows an about dialog with a logo image and the product version, both loaded from the folder in
''' strPathStatment.
''' </summary>
Public Class frmAbout

#Region " Windows Form Designer generated code "

    Public Sub New()
        MyBase.New()
        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub

#End Region

    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        Me.Dispose(True)
    End Sub

    Private Sub frmAbout_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.picLogo.Image = Image.FromFile(strPathStatment & "/Images/logo.jpg")
        ' The version is read from the file metadata of thescore.exe on disk, not from the running
        ' assembly.
        Me.lblVersion.Text = "Version: " & FileVersionInfo.GetVersionInfo(strPathStatment & "\thescore.exe").ProductVersion
    End Sub
End Class
