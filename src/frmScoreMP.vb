''' <summary>
''' Keeps eight running totals, one for the user and one for each of seven other players. Each total
''' is held only as text in its label, starts at 20, and is changed by the amount typed in the
''' paired text box. On load, GetSettings applies the colour scheme, the starting values are filled
''' in, and the seven groups are retitled as alternating enemies and allies if SetIsTeams was set to
''' True beforehand. Each Add or Sub button parses both texts with Val, writes the result back to
''' its label and puts the amount back to 1. Closing the form clears frmX.SetTrackerClosed.
''' </summary>
Public Class frmScoreMP
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Read only in the Load handler, so it must be set through SetIsTeams before the form is first
    ''' shown to have any effect.
    ''' </summary>
    Dim IsTeams As Boolean = False

#Region " Windows Form Designer generated code "

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
    End Sub

#End Region

    Private Sub frmScoreMP_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Closed

        ' Runs after every close, including one started by cmdClose, because Me.Close raises
        ' Closed.
        frmX.SetTrackerClosed = False

    End Sub
    ''' <summary>
    ''' Friend, so other code can call it again to re-apply the colours to an open form. It returns
    ''' no value and is used only for its side effects.
    ''' </summary>
    Friend Function GetSettings()

        ' txtColor and bgColor are read only after this call, so any values it loads are the ones
        ' applied below.
        Call GetSetReg()

        '*---Start Text Color
        grpYou.ForeColor = txtColor
        ' Only the controls named in these two blocks are recoloured. cmdReset and the eight
        ' amount text boxes are not in either list and keep their designer colours.
        grpE1.ForeColor = txtColor
        grpE2.ForeColor = txtColor
        grpE3.ForeColor = txtColor
        grpE4.ForeColor = txtColor
        grpE5.ForeColor = txtColor
        grpE6.ForeColor = txtColor
        grpE7.ForeColor = txtColor
        cmdYAdd.ForeColor = txtColor
        cmdYSub.ForeColor = txtColor
        cmdE1Add.ForeColor = txtColor
        cmdE2Add.ForeColor = txtColor
        cmdE3Add.ForeColor = txtColor
        cmdE4Add.ForeColor = txtColor
        cmdE5Add.ForeColor = txtColor
        cmdE6Add.ForeColor = txtColor
        cmdE7Add.ForeColor = txtColor
        cmdE1Sub.ForeColor = txtColor
        cmdE2Sub.ForeColor = txtColor
        cmdE3Sub.ForeColor = txtColor
        cmdE4Sub.ForeColor = txtColor
        cmdE5Sub.ForeColor = txtColor
        cmdE6Sub.ForeColor = txtColor
        cmdE7Sub.ForeColor = txtColor
        cmdClose.ForeColor = txtColor
        lbl1.ForeColor = txtColor
        lbl2.ForeColor = txtColor
        lbl3.ForeColor = txtColor
        lbl4.ForeColor = txtColor
        lbl5.ForeColor = txtColor
        lbl6.ForeColor = txtColor
        lbl7.ForeColor = txtColor
        lbl8.ForeColor = txtColor
        lbl9.ForeColor = txtColor
        lbl10.ForeColor = txtColor
        lbl11.ForeColor = txtColor
        lbl12.ForeColor = txtColor
        lbl13.ForeColor = txtColor
        lbl14.ForeColor = txtColor
        lbl15.ForeColor = txtColor
        lbl16.ForeColor = txtColor
        lblYHP.ForeColor = txtColor
        lblE1HP.ForeColor = txtColor
        lblE2HP.ForeColor = txtColor
        lblE3HP.ForeColor = txtColor
        lblE4HP.ForeColor = txtColor
        lblE5HP.ForeColor = txtColor
        lblE6HP.ForeColor = txtColor
        lblE7HP.ForeColor = txtColor
        lblInst.ForeColor = txtColor
        Me.ForeColor = txtColor

        '*---Start Background Color
        grpYou.BackColor = bgColor
        grpE1.BackColor = bgColor
        grpE2.BackColor = bgColor
        grpE3.BackColor = bgColor
        grpE4.BackColor = bgColor
        grpE5.BackColor = bgColor
        grpE6.BackColor = bgColor
        grpE7.BackColor = bgColor
        cmdYAdd.BackColor = bgColor
        cmdYSub.BackColor = bgColor
        cmdE1Add.BackColor = bgColor
        cmdE2Add.BackColor = bgColor
        cmdE3Add.BackColor = bgColor
        cmdE4Add.BackColor = bgColor
        cmdE5Add.BackColor = bgColor
        cmdE6Add.BackColor = bgColor
        cmdE7Add.BackColor = bgColor
        cmdE1Sub.BackColor = bgColor
        cmdE2Sub.BackColor = bgColor
        cmdE3Sub.BackColor = bgColor
        cmdE4Sub.BackColor = bgColor
        cmdE5Sub.BackColor = bgColor
        cmdE6Sub.BackColor = bgColor
        cmdE7Sub.BackColor = bgColor
        cmdClose.BackColor = bgColor
        lbl1.BackColor = bgColor
        lbl2.BackColor = bgColor
        lbl3.BackColor = bgColor
        lbl4.BackColor = bgColor
        lbl5.BackColor = bgColor
        lbl6.BackColor = bgColor
        lbl7.BackColor = bgColor
        lbl8.BackColor = bgColor
        lbl9.BackColor = bgColor
        lbl10.BackColor = bgColor
        lbl11.BackColor = bgColor
        lbl12.BackColor = bgColor
        lbl13.BackColor = bgColor
        lbl14.BackColor = bgColor
        lbl15.BackColor = bgColor
        lbl16.BackColor = bgColor
        lblYHP.BackColor = bgColor
        lblE1HP.BackColor = bgColor
        lblE2HP.BackColor = bgColor
        lblE3HP.BackColor = bgColor
        lblE4HP.BackColor = bgColor
        lblE5HP.BackColor = bgColor
        lblE6HP.BackColor = bgColor
        lblE7HP.BackColor = bgColor
        lblInst.BackColor = bgColor
        Me.BackColor = bgColor
    End Function

    ''' <summary>
    ''' Colours are applied before the values are written. The order does not affect the values, but
    ''' the form is coloured before it first paints.
    ''' </summary>
    Private Sub frmScoreMP_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        GetSettings()

        ' The starting total is the string "20". Later arithmetic re-reads it with Val, so the
        ' label text is the single source of each count.
        lblYHP.Text = "20"
        lblE1HP.Text = "20"
        lblE2HP.Text = "20"
        lblE3HP.Text = "20"
        lblE4HP.Text = "20"
        lblE5HP.Text = "20"
        lblE6HP.Text = "20"
        lblE7HP.Text = "20"

        ' Each amount box defaults to 1, so pressing Add or Sub without typing anything moves a
        ' total by one.
        txtYAS.Text = "1"
        txtE1AS.Text = "1"
        txtE2AS.Text = "1"
        txtE3AS.Text = "1"
        txtE4AS.Text = "1"
        txtE5AS.Text = "1"
        txtE6AS.Text = "1"
        txtE7AS.Text = "1"

        ' The odd-numbered groups become enemies 1 to 4 and the even-numbered ones allies 1 to 3,
        ' so E1 to E7 alternate Enemy, Ally, Enemy and so on. Without teams, the designer titles
        ' stay as they are.
        If IsTeams = True Then
            grpE1.Text = "Enemy 1:"
            grpE2.Text = "Allied Wizard 1:"
            grpE3.Text = "Enemy 2:"
            grpE4.Text = "Allied Wizard 2:"
            grpE5.Text = "Enemy 3:"
            grpE6.Text = "Allied Wizard 3:"
            grpE7.Text = "Enemy 4:"
        End If
    End Sub

    Private Sub cmdYAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdYAdd.Click
        ' Val reads only the leading numeric part and gives 0 for text that does not start with a
        ' number. For example, a total of 20 with an amount of "5" gives 25, an amount of "3x"
        ' gives 23, and "abc" leaves it at 20. A negative amount such as "-4" lowers the total to
        ' 16. The Double result is turned back into text implicitly, so "2.5" yields "22.5".
        lblYHP.Text = Val(lblYHP.Text) + Val(txtYAS.Text)
        ' Resetting to 1 and focusing the box lets the next amount be typed at once. The other
        ' seven Add handlers and all eight Sub handlers repeat this same pattern for their own
        ' label and box.
        txtYAS.Text = "1"
        txtYAS.Focus()
    End Sub
    Private Sub cmdE1Add_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdE1Add.Click
        lblE1HP.Text = Val(lblE1HP.Text) + Val(txtE1AS.Text)
        txtE1AS.Text = "1"
        txtE1AS.Focus()
    End Sub
    Private Sub cmdE2Add_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdE2Add.Click
        lblE2HP.Text = Val(lblE2HP.Text) + Val(txtE2AS.Text)
        txtE2AS.Text = "1"
        txtE2AS.Focus()
    End Sub
    Private Sub cmdE3Add_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdE3Add.Click
        lblE3HP.Text = Val(lblE3HP.Text) + Val(txtE3AS.Text)
        txtE3AS.Text = "1"
        txtE3AS.Focus()
    End Sub
    Private Sub cmdE4Add_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdE4Add.Click
        lblE4HP.Text = Val(lblE4HP.Text) + Val(txtE4AS.Text)
        txtE4AS.Text = "1"
        txtE4AS.Focus()
    End Sub
    Private Sub cmdE5Add_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdE5Add.Click
        lblE5HP.Text = Val(lblE5HP.Text) + Val(txtE5AS.Text)
        txtE5AS.Text = "1"
        txtE5AS.Focus()
    End Sub
    Private Sub cmdE6Add_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdE6Add.Click
        lblE6HP.Text = Val(lblE6HP.Text) + Val(txtE6AS.Text)
        txtE6AS.Text = "1"
        txtE6AS.Focus()
    End Sub
    Private Sub cmdE7Add_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdE7Add.Click
        lblE7HP.Text = Val(lblE7HP.Text) + Val(txtE7AS.Text)
        txtE7AS.Text = "1"
        txtE7AS.Focus()
    End Sub

    Private Sub cmdYSub_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdYSub.Click
        ' The result is not clamped, so the total can go below zero. For example, a total of 2
        ' with an amount of "5" becomes "-3", and later Val calls read that back correctly as -3.
        lblYHP.Text = Val(lblYHP.Text) - Val(txtYAS.Text)
        txtYAS.Text = "1"
        txtYAS.Focus()
    End Sub
    Private Sub cmdE1Sub_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdE1Sub.Click
        lblE1HP.Text = Val(lblE1HP.Text) - Val(txtE1AS.Text)
        txtE1AS.Text = "1"
        txtE1AS.Focus()
    End Sub
    Private Sub cmdE2Sub_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdE2Sub.Click
        lblE2HP.Text = Val(lblE2HP.Text) - Val(txtE2AS.Text)
        txtE2AS.Text = "1"
        txtE2AS.Focus()
    End Sub
    Private Sub cmdE3Sub_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdE3Sub.Click
        lblE3HP.Text = Val(lblE3HP.Text) - Val(txtE3AS.Text)
        txtE3AS.Text = "1"
        txtE3AS.Focus()
    End Sub
    Private Sub cmdE4Sub_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdE4Sub.Click
        lblE4HP.Text = Val(lblE4HP.Text) - Val(txtE4AS.Text)
        txtE4AS.Text = "1"
        txtE4AS.Focus()
    End Sub
    Private Sub cmdE5Sub_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdE5Sub.Click
        lblE5HP.Text = Val(lblE5HP.Text) - Val(txtE5AS.Text)
        txtE5AS.Text = "1"
        txtE5AS.Focus()
    End Sub
    Private Sub cmdE6Sub_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdE6Sub.Click
        lblE6HP.Text = Val(lblE6HP.Text) - Val(txtE6AS.Text)
        txtE6AS.Text = "1"
        txtE6AS.Focus()
    End Sub
    Private Sub cmdE7Sub_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdE7Sub.Click
        lblE7HP.Text = Val(lblE7HP.Text) - Val(txtE7AS.Text)
        txtE7AS.Text = "1"
        txtE7AS.Focus()
    End Sub

    Private Sub cmdClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Only the totals are set back to 20. The amount boxes, the group titles and the team layout
    ''' are left as they are.
    ''' </summary>
    Private Sub cmdReset_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdReset.Click
        lblYHP.Text = "20"
        lblE1HP.Text = "20"
        lblE2HP.Text = "20"
        lblE3HP.Text = "20"
        lblE4HP.Text = "20"
        lblE5HP.Text = "20"
        lblE6HP.Text = "20"
        lblE7HP.Text = "20"
    End Sub

    ''' <summary>
    ''' Only the setter stores anything. It fills IsTeams, which the Load handler reads once.
    ''' </summary>
    Friend Property SetIsTeams() As Boolean
        Get
        End Get
        Set(ByVal Value As Boolean)
            IsTeams = Value
        End Set
    End Property
End Class
