''' <summary>
''' Rolls a die with as many sides as the number typed in txtDie and shows the roll in lblResult. On
''' load, GetSettings runs GetSetReg and then colors the labels, the buttons and the form, using
''' txtColor for text and bgColor for background.
''' </summary>
Public Class frmDieRoll

    Private Sub cmdRoll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRoll.Click

        If Val(txtDie.Text) = 0 Or txtDie.Text = "" Then Exit Sub

        System.Windows.Forms.Application.DoEvents()

        ' Rnd returns a value from 0 up to but not including 1, so an entry of 6 gives 1.0 up to
        ' just under 7.0, and Int turns that into a roll from 1 to 6.
        lblResult.Text = Int(Val(txtDie.Text) * Rnd() + 1)

    End Sub

    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click

        Me.Close()

    End Sub

	Friend Function GetSettings()

        System.Windows.Forms.Application.DoEvents()
        Call GetSetReg()
        Me.lbl1.ForeColor = txtColor
        Me.lbl2.ForeColor = txtColor
        Me.lblResult.ForeColor = txtColor
        Me.cmdRoll.ForeColor = txtColor
        Me.cmdClose.ForeColor = txtColor
        Me.ForeColor = txtColor
        Me.lbl1.BackColor = bgColor
        Me.lbl2.BackColor = bgColor
        Me.lblResult.BackColor = bgColor
        Me.cmdRoll.BackColor = bgColor
        Me.cmdClose.BackColor = bgColor
        Me.BackColor = bgColor

    End Function

    Private Sub frmDieRoll_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        System.Windows.Forms.Application.DoEvents()
        GetSettings()

    End Sub

End Class
