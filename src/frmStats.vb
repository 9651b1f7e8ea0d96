''' <summary>
''' Record of the two-player games saved in SinglePlayer. One copy at a time: closing it lets the
''' View menu open it again.
''' </summary>
Public Class frmStats

    Private Sub frmStats_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim objConn As New ADODB.Connection
        Dim objRS As ADODB.Recordset
        Dim lngWins, lngLosses, lngDraws, lngForefits As Integer
        GetSettings()
        objConn.Open(strConn)
        ' One pass over the rows fills all five labels, and the game count is the number of rows,
        ' taken before the loop.
        objRS = objConn.Execute("Select WinLoss, forefit from SinglePlayer")
        lblGames.Text = objRS.RecordCount
        Do While Not objRS.EOF
            ' Only these three exact strings are counted, so a row with any other result, or none,
            ' adds to Games but to none of the three; 5 rows of 2 Win, 1 Loss, 1 No (Draw) and 1
            ' empty show 5 games but only 4 results.
            Select Case objRS.Fields("WinLoss").Value & ""
                Case "Win"
                    lngWins += 1
                Case "Loss"
                    lngLosses += 1
                Case "No (Draw)"
                    lngDraws += 1
            End Select
            ' The forfeit is checked apart from the result, so a forfeited loss counts in both
            ' Losses and Forefits.
            If objRS.Fields("forefit").Value & "" = "Yes" Then lngForefits += 1
            objRS.MoveNext()
        Loop
        objRS.Close()
        objConn.Close()
        lblWins.Text = lngWins
        lblLosses.Text = lngLosses
        lblDraws.Text = lngDraws
        lblForefits.Text = lngForefits
    End Sub

    Friend Function GetSettings()
        ' The colours are read from the registry again on each load, and every label and the
        ' button are listed by name.
        GetSetReg()
        lbl1.ForeColor = txtColor
        lbl2.ForeColor = txtColor
        lbl3.ForeColor = txtColor
        lbl4.ForeColor = txtColor
        lbl5.ForeColor = txtColor
        lblGames.ForeColor = txtColor
        lblWins.ForeColor = txtColor
        lblLosses.ForeColor = txtColor
        lblDraws.ForeColor = txtColor
        lblForefits.ForeColor = txtColor
        cmdClose.ForeColor = txtColor
        Me.ForeColor = txtColor

        lbl1.BackColor = bgColor
        lbl2.BackColor = bgColor
        lbl3.BackColor = bgColor
        lbl4.BackColor = bgColor
        lbl5.BackColor = bgColor
        lblGames.BackColor = bgColor
        lblWins.BackColor = bgColor
        lblLosses.BackColor = bgColor
        lblDraws.BackColor = bgColor
        lblForefits.BackColor = bgColor
        cmdClose.BackColor = bgColor
        Me.BackColor = bgColor
    End Function

    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        Me.Close()
    End Sub

    Private Sub frmStats_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Closed
        frmX.SetStatsClosed = False
    End Sub
End Class
