' Keeps a count shown in lblCount, raised, lowered or reset by buttons, after applying the shared
' colors from GetSetReg and titling the window with the owner name given through SetOwner.
Option Strict Off
Option Explicit On 
Partial Public Class frmStorage
	Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
    Private ownerName As String
    ''' <summary>
    ''' Set this before showing the form, because Load copies ownerName into the title.
    ''' </summary>
    Public Property SetOwner() As String
        Get

        End Get
        Set(ByVal value As String)
            ownerName = value
        End Set
    End Property
    Private Sub frmStorage_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        GetSettings()
        Me.Text = "Storage: Owner - " & ownerName
        Me.lblCount.Text = "0"
    End Sub
    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        Me.Close()
    End Sub
    
    Friend Function GetSettings()
        ' Runs first so txtColor and bgColor are loaded before being copied onto the controls
        ' below.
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
        ' The count lives only in the label text; Val turns "3" into 3, giving 4.
        Me.lblCount.Text = Val(lblCount.Text) + 1
    End Sub

    Private Sub cmdSubtract_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSubtract.Click
        ' Returning at zero keeps the count from going negative.
        If Val(lblCount.Text) = 0 Then Exit Sub
        Me.lblCount.Text = Val(lblCount.Text) - 1
    End Sub

    Private Sub cmdMakeZero_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdMakeZero.Click
        Me.lblCount.Text = "0"
    End Sub
End Class
