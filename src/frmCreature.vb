''' <summary>
''' A window shows a creature's details, with the owner's name in its caption and a count in
''' lblCount that buttons can raise, lower to no less than zero, or reset. On load, GetSettings
''' calls GetSetReg and then paints the form and its controls with txtColor and bgColor.
''' </summary>
Public Class frmCreature
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

#End Region

    Private ownerName As String
    ''' <summary>
    ''' Assign this before the form is shown, so that the Load handler can put the owner's name into
    ''' the caption.
    ''' </summary>
    Public Property SetOwner() As String
        Get
        End Get
        Set(ByVal Value As String)
            ownerName = Value
        End Set
    End Property
    Private Sub frmCreature_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        GetSettings()
        Me.Text = "Creature: Owner - " & ownerName
    End Sub
    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        Close()
    End Sub
    Friend Function GetSettings()
        ' GetSetReg is called before txtColor and bgColor are read below.
        GetSetReg()
        'Set Colors
        grpInfo.ForeColor = txtColor
        cmdClose.ForeColor = txtColor
        lblName.ForeColor = txtColor
        lblColor.ForeColor = txtColor
        lblPT.ForeColor = txtColor
        lblAbilities.ForeColor = txtColor
        lblC.ForeColor = txtColor
        lblCount.ForeColor = txtColor
        Me.ForeColor = txtColor

        grpInfo.BackColor = bgColor
        cmdClose.BackColor = bgColor
        lblName.BackColor = bgColor
        lblColor.BackColor = bgColor
        lblPT.BackColor = bgColor
        lblAbilities.BackColor = bgColor
        lblC.BackColor = bgColor
        lblCount.BackColor = bgColor
        Me.BackColor = bgColor
    End Function
    Private Sub cmdMakeZero_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdMakeZero.Click
        lblCount.Text = "0"
    End Sub
    Private Sub cmdAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAdd.Click
        ' Val reads only the leading number in the text, so non-numeric text counts as 0: "abc"
        ' becomes "1" and "4" becomes "5".
        lblCount.Text = Val(lblCount.Text) + 1
    End Sub
    Private Sub cmdSubtract_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSubtract.Click
        ' This keeps the count from going below zero: "0" stays "0", while "3" becomes "2".
        If Val(lblCount.Text) = 0 Then Exit Sub
        lblCount.Text = Val(lblCount.Text) - 1
    End Sub

    Private Sub grpInfo_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles grpInfo.Enter

    End Sub
End Class
