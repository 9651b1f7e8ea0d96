''' <summary>
''' Picks a random player to go first, from 1 up to the count chosen in cmbSelect, and shows it as
''' "Player n". On load, the first list entry is selected, then Getsettings runs GetSetReg and
''' applies txtColor and bgColor.
''' </summary>
Public Class frmGoFirst

    Private Sub cmdSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSelect.Click

        System.Windows.Forms.Application.DoEvents()

        Dim intPlayer As Integer
        Dim intRollCount As Integer

        ' The extra increment inside the loop makes the counter step by two, so 51 draws are made
        ' and only the last is kept. A non-numeric choice makes Val return 0, so the result is
        ' always Player 1.
        For intRollCount = 0 To 100
            intPlayer = Int(Val(cmbSelect.Text) * Rnd() + 1)
            intRollCount = intRollCount + 1
        Next intRollCount

        lblPlayer.Text = "Player " & intPlayer

    End Sub

    Private Sub frmGoFirst_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        System.Windows.Forms.Application.DoEvents()

        cmbSelect.SelectedIndex = 0

        Getsettings()

    End Sub

    Friend Function Getsettings()

        System.Windows.Forms.Application.DoEvents()
        Call GetSetReg()
        Me.lbl1.ForeColor = txtColor
        Me.lbl2.ForeColor = txtColor
        Me.cmbSelect.ForeColor = txtColor
        Me.lblPlayer.ForeColor = txtColor
        Me.cmdSelect.ForeColor = txtColor
        Me.ForeColor = txtColor
        Me.lbl1.BackColor = bgColor
        Me.lbl2.BackColor = bgColor
        Me.cmbSelect.BackColor = bgColor
        Me.lblPlayer.BackColor = bgColor
        Me.cmdSelect.BackColor = bgColor
        Me.BackColor = bgColor

    End Function

End Class
