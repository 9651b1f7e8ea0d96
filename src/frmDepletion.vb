' A counter window for one owner: the caller sets the owner name through SetOwner before the form
' loads, and on load the form applies the shared color scheme and puts the name in its title.
' Three buttons raise, lower or reset a number that is kept only as the text of lblCount, starts
' at 0 and never goes below 0.
Imports ADODB
Public Class frmDepletion
    Inherits System.Windows.Forms.Form

    Private ownerName As String

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' The value is read back only by the load handler through ownerName, so it must be set before
    ''' the form is shown.
    ''' </summary>
    Public Property SetOwner() As String

        Set(ByVal Value As String)
            ownerName = Value

        End Set

        Get

        End Get

    End Property

    Private Sub frmDepletion_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        GetSettings()
        Me.Text = "Depletion: " & "Owner - " & ownerName
        lblCount.Text = 0
    End Sub

    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        Me.Close()
    End Sub

    Friend Function GetSettings()
        ' GetSetReg is called before txtColor and bgColor are read below.
        GetSetReg()

        grpInfo.ForeColor = txtColor
        cmdAdd.ForeColor = txtColor
        cmdSubtract.ForeColor = txtColor
        cmdMakeZero.ForeColor = txtColor
        cmdClose.ForeColor = txtColor
        lblName.ForeColor = txtColor
        lblColor.ForeColor = txtColor
        Me.ForeColor = txtColor

        grpInfo.BackColor = bgColor
        cmdAdd.BackColor = bgColor
        cmdSubtract.BackColor = bgColor
        cmdMakeZero.BackColor = bgColor
        cmdClose.BackColor = bgColor
        lblName.BackColor = bgColor
        lblColor.BackColor = bgColor
        Me.BackColor = bgColor


    End Function

    Private Sub cmdAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAdd.Click
        lblCount.Enabled = False
        ' Val reads the leading number of the label text, so "4" becomes 5.
        lblCount.Text = Val(lblCount.Text) + 1
    End Sub

    Private Sub cmdSubtract_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSubtract.Click
        lblCount.Enabled = False
        ' A count of 0 is left as it is, so 1 goes to 0 and a further click keeps 0.
        If Val(lblCount.Text) = 0 Then
            Exit Sub
        Else
            lblCount.Text = Val(lblCount.Text) - 1
        End If
    End Sub

    Private Sub cmdMakeZero_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdMakeZero.Click
        lblCount.Enabled = False
        lblCount.Text = 0
    End Sub

End Class
