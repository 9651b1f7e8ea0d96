''' <summary>
''' Deck Editor. The deck is lstCiD: Text is the card name, SubItems(1) the copies, (2) the cost,
''' (3) the colour code, (4) P/T, (5) the type line, (6) the card text and (7) the edition code.
''' frmProbs and frmProxy read it from here.
''' </summary>
Public Class frmBuild

    ''' <summary>
    ''' The copies in the deck added up.
    ''' </summary>
    Public ReadOnly Property NumberOfCards() As Integer
        Get
            ' The count is made again on every read by walking the deck. The implicit return
            ' variable starts at 0, and Val reads a copies cell that is not a number as 0, so rows
            ' of 4 and 2 give 6.
            Dim itmCard As ListViewItem
            For Each itmCard In lstCiD.Items
                NumberOfCards += Val(itmCard.SubItems(1).Text)
            Next
        End Get
    End Property

    ''' <summary>
    ''' Lists the card library; lstLib has the deck's columns without the copies.
    ''' </summary>
    Private Sub frmBuild_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim frmW As New frmWait
        Dim objConn As New ADODB.Connection
        Dim objRS As ADODB.Recordset
        Dim itmCard As ListViewItem
        frmW.Show()
        ' DoEvents lets the wait window paint before the query and the loop hold the UI thread.
        Application.DoEvents()
        GetSettings()
        objConn.Open(strConn1)
        objRS = objConn.Execute("Select * from Cards order by Name, Edition")
        Do While Not objRS.EOF
            ' Appending an empty string turns a null field into an empty string, so every column
            ' is added and the library's columns stay aligned, with the edition at SubItems(6).
            itmCard = lstLib.Items.Add(objRS.Fields("Name").Value & "")
            itmCard.SubItems.Add(objRS.Fields("Cost").Value & "")
            itmCard.SubItems.Add(objRS.Fields("Color").Value & "")
            itmCard.SubItems.Add(objRS.Fields("PT").Value & "")
            itmCard.SubItems.Add(objRS.Fields("Type").Value & "")
            itmCard.SubItems.Add(objRS.Fields("CardText").Value & "")
            itmCard.SubItems.Add(objRS.Fields("Edition").Value & "")
            objRS.MoveNext()
        Loop
        objRS.Close()
        objConn.Close()
        frmW.Close()
    End Sub

    ''' <summary>
    ''' A card already in the deck, same name and edition, gets the copies added to its row.
    ''' </summary>
    Private Sub cmdAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAdd.Click
        Dim itmLib As ListViewItem
        Dim itmCard As ListViewItem
        Dim intC As Integer
        If lstLib.SelectedItems.Count = 0 Then
            MsgBox("Please select a card.")
            Exit Sub
        End If
        itmLib = lstLib.SelectedItems(0)
        For Each itmCard In lstCiD.Items
            ' The library has no copies column, so its edition at SubItems(6) lines up with the
            ' deck's at SubItems(7); the same name in another edition gets a row of its own.
            If itmCard.Text = itmLib.Text And itmCard.SubItems(7).Text = itmLib.SubItems(6).Text Then
                ' The copies are added to the existing count, so 3 and then 1 give 4; a box that
                ' is not a number adds 0.
                itmCard.SubItems(1).Text = Val(itmCard.SubItems(1).Text) + Val(txtCopies.Text)
                lblTotal.Text = NumberOfCards
                Exit Sub
            End If
        Next
        itmCard = lstCiD.Items.Add(itmLib.Text)
        itmCard.SubItems.Add(Val(txtCopies.Text))
        ' Library columns 1 to 6 land at deck columns 2 to 7, after the copies column.
        For intC = 1 To 6
            itmCard.SubItems.Add(itmLib.SubItems(intC).Text)
        Next
        lblTotal.Text = NumberOfCards
    End Sub

    Private Sub cmdRemove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRemove.Click
        If lstCiD.SelectedItems.Count = 0 Then
            MsgBox("Please select a card.")
            Exit Sub
        End If
        ' This takes out the whole row with every copy in it, and only the first selected row.
        lstCiD.Items.Remove(lstCiD.SelectedItems(0))
        lblTotal.Text = NumberOfCards
    End Sub

    Private Sub cmdStats_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdStats.Click
        ' Each click opens another statistics window inside frmX, and nothing here limits them to
        ' one.
        Dim frmP As New frmProbs
        frmP.MdiParent = frmX
        frmP.Show()
    End Sub

    Private Sub cmdProxy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdProxy.Click
        ' Only the name, cost, colour, P/T, type and text are passed; the copies and the edition
        ' are not.
        Dim frmPX As New frmProxy
        If lstCiD.SelectedItems.Count = 0 Then
            MsgBox("Please select a card.")
            Exit Sub
        End If
        With lstCiD.SelectedItems(0)
            frmPX.strName = .Text
            frmPX.strCost = .SubItems(2).Text
            frmPX.strColor = .SubItems(3).Text
            frmPX.strPT = .SubItems(4).Text
            frmPX.strType = .SubItems(5).Text
            frmPX.strText = .SubItems(6).Text
        End With
        frmPX.MdiParent = frmX
        frmPX.Show()
    End Sub

    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        Me.Close()
    End Sub

    Private Sub frmBuild_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Closed
        ' This runs however the window closes, by cmdClose or by the title bar, so frmX's flag is
        ' reset either way.
        frmX.SetBuildClosed = False
    End Sub

    Friend Function GetSettings()
        ' The colours are read again on every call, so a window opened after they change shows the
        ' new ones; each control is coloured by name, so a new control must be added here.
        GetSetReg()
        lbl1.ForeColor = txtColor
        lbl2.ForeColor = txtColor
        lblTotal.ForeColor = txtColor
        cmdAdd.ForeColor = txtColor
        cmdRemove.ForeColor = txtColor
        cmdStats.ForeColor = txtColor
        cmdProxy.ForeColor = txtColor
        cmdClose.ForeColor = txtColor
        Me.ForeColor = txtColor

        lbl1.BackColor = bgColor
        lbl2.BackColor = bgColor
        lblTotal.BackColor = bgColor
        cmdAdd.BackColor = bgColor
        cmdRemove.BackColor = bgColor
        cmdStats.BackColor = bgColor
        cmdProxy.BackColor = bgColor
        cmdClose.BackColor = bgColor
        Me.BackColor = bgColor
    End Function
End Class
