' Looks up cards in a Cards table over ADO, using the connection string strConn1. On load it
' applies the colors read by GetSetReg and lists every card. A search runs a LIKE query on the
' column chosen in cmbType and refills cmbResults with "Name, Edition" entries. Selecting an entry
' splits that text back into a name and an edition, then runs a second query to fill the detail
' labels. Each handler opens its own connection and closes the recordset and the connection at its
' end.
#Region "Imports"
Imports System.Data.OleDb
#End Region

Public Class frmLibrary
    Inherits System.Windows.Forms.Form

#Region "Private Functions"
    ''' <summary>
    ''' Builds a query from the search text and the column picked in cmbType, then replaces the
    ''' result list with the matches ordered by name and edition.
    ''' </summary>
    Private Sub cmdSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles cmdSearch.Click

        Dim objConn As New ADODB.Connection
        Dim objRST As New ADODB.Recordset()
        ' Lets pending window messages be handled before the database work blocks the UI thread.
        System.Windows.Forms.Application.DoEvents()

        Dim sFind As String
        ' The combo index picks the column: 0 Name, 1 Type, 2 CardText, 3 Color, 4 Edition, 5 PT,
        ' 6 Mana. The text is wrapped in % wildcards for a contains match, so index 3 with "Red"
        ' gives where Color like '%Red%'.
        If cmbType.SelectedIndex = 0 Then
            ' Doubling single quotes keeps them inside the SQL string literal, so it's becomes
            ' it''s.
            sFind = "Select Name,Edition from Cards " & _
                    "where Name like '%" & Replace(txtSearch.Text, "'", "''") & "%' " & _
                    "order by NAME,Edition"
        ElseIf cmbType.SelectedIndex = 1 Then
            sFind = "Select Name,Edition from Cards " & _
                "where Type like '%" & Replace(txtSearch.Text, "'", "''") & "%' " & _
                "order by NAME,Edition"
        ElseIf cmbType.SelectedIndex = 2 Then
            sFind = "Select Name,Edition from Cards " & _
                    "where CardText like '%" & Replace(txtSearch.Text, "'", "''") & "%' " & _
                    "order by NAME,Edition"
        ElseIf cmbType.SelectedIndex = 3 Then
            sFind = "Select Name,Edition from Cards " & _
                    "where Color like '%" & Replace(txtSearch.Text, "'", "''") & "%' " & _
                    "order by NAME,Edition"
        ElseIf cmbType.SelectedIndex = 4 Then
            sFind = "Select Name,Edition from Cards " & _
                    "where Edition like '%" & Replace(txtSearch.Text, "'", "''") & "%' " & _
                    "order by NAME,Edition"
        ElseIf cmbType.SelectedIndex = 5 Then
            sFind = "Select Name,Edition from Cards " & _
                    "where PT like '%" & Replace(txtSearch.Text, "'", "''") & "%' " & _
                    "order by NAME,Edition"
        ElseIf cmbType.SelectedIndex = 6 Then
            sFind = "Select Name,Edition from Cards " & _
                "where Mana like '%" & Replace(txtSearch.Text, "'", "''") & "%' " & _
                "order by NAME,Edition"
        End If

        objConn.Open(strConn1)
        objRST = objConn.Execute(sFind)

        ' Old results are cleared even when the new query returns nothing.
        cmbResults.Items.Clear()

        ' Rows are read only when the recordset is not at EOF and RecordCount is not zero.
        If Not objRST.EOF And objRST.RecordCount <> 0 Then
            Do While Not objRST.EOF
                ' Entries use the "Name, Edition" format that cmbResults_SelectedIndexChanged
                ' splits apart again.
                Me.cmbResults.Items.Add(objRST.Fields("Name").Value & ", " & _
                     objRST.Fields("Edition").Value)
                objRST.MoveNext()
            Loop
            ' Selecting the first entry raises SelectedIndexChanged, so the detail labels show the
            ' first match at once.
            cmbResults.SelectedIndex = 0
        End If

        ' The recordset is closed before its connection, and each State check skips an object that
        ' is not open.
        If objConn.State = ADODB.ObjectStateEnum.adStateOpen Then
            If objRST.State = ADODB.ObjectStateEnum.adStateOpen Then
                objRST.Close()
            End If
            objConn.Close()
        End If

    End Sub
    ''' <summary>
    ''' Sets the default search column, applies the color settings and fills the result list with
    ''' every card ordered by name.
    ''' </summary>
    Private Sub frmLibrary_Load(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles MyBase.Load

        Dim objConn As New ADODB.Connection
        Dim objRST As New ADODB.Recordset()
        System.Windows.Forms.Application.DoEvents()

        ' Index 0 makes Name the default search column.
        cmbType.SelectedIndex = 0
        Call GetSettings()

        Dim sFind As String
        ' All columns are selected, but only Name and Edition are read from the rows.
        sFind = "Select * from Cards " & _
                "order by NAME"


        objConn.Open(strConn1)
        objRST = objConn.Execute(sFind)

        cmbResults.Items.Clear()

        If Not objRST.EOF And objRST.RecordCount <> 0 Then
            Do While Not objRST.EOF
                Me.cmbResults.Items.Add(objRST.Fields("Name").Value & ", " & _
                     objRST.Fields("Edition").Value)

                objRST.MoveNext()
            Loop
            ' As in the search, this selects the first card and runs the detail lookup while this
            ' connection is still open.
            cmbResults.SelectedIndex = 0
        End If

        If objConn.State = ADODB.ObjectStateEnum.adStateOpen Then
            If objRST.State = ADODB.ObjectStateEnum.adStateOpen Then
                objRST.Close()
            End If
            objConn.Close()
        End If

    End Sub

    ''' <summary>
    ''' Turns the selected "Name, Edition" text back into a name and an edition, then shows that
    ''' card's fields in the labels.
    ''' </summary>
    Private Sub cmbResults_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles cmbResults.SelectedIndexChanged

        Dim objConn As New ADODB.Connection
        Dim objRST As New ADODB.Recordset()
        System.Windows.Forms.Application.DoEvents()

        Dim sSearch As String
        Dim iLen As Integer
        Dim srchArr() As String
        ' Splitting on commas also splits names that contain a comma, so the number of pieces
        ' varies.
        srchArr = Split(cmbResults.Text, ",")

        ' The length of the second piece, including the leading space from the ", " separator,
        ' picks the layout. For "Bolt, AB" the pieces are "Bolt" and " AB". Length 3 gives
        ' Name='Bolt' and Edition='AB'. For "Smith, Elder, XY" the piece " Elder" has length 6, so
        ' the else branch rejoins "Smith, Elder" as the name and uses "XY" as the edition.
        iLen = Len(srchArr(1))
        If iLen <= 3 Then
            sSearch = "Select * from Cards where Name='" & _
                Replace(Trim(srchArr(0)), "'", "''") & "' and Edition='" & Replace(Trim(srchArr(1)), "'", "''") & "'" & _
                " order by NAME"
        Else
            sSearch = "Select * from Cards where Name='" & _
            Replace(Trim(srchArr(0)), "'", "''") & ", " & _
                Replace(Trim(srchArr(1)), "'", "''") & "' and Edition='" & Replace(Trim(srchArr(2)), "'", "''") & "'" & _
            " order by NAME"
        End If

        objConn.Open(strConn1)
        objRST = objConn.Execute(sSearch)

        ' When the query returns no row, the labels keep the previous card's values.
        If Not objRST.EOF And objRST.RecordCount <> 0 Then
            ' Appending an empty string turns each field value into text for the label.
            lblName.Text = objRST.Fields("Name").Value & ("")
            lblCost.Text = objRST.Fields("Cost").Value & ("")
            lblColor.Text = objRST.Fields("Color").Value & ("")
            lblType.Text = objRST.Fields("Type").Value & ("")
            lblPT.Text = objRST.Fields("PT").Value & ("")
            lblCMC.Text = objRST.Fields("Mana").Value & ("")
            lblText.Text = objRST.Fields("CardText").Value & ("")
        End If

        If objConn.State = ADODB.ObjectStateEnum.adStateOpen Then
            If objRST.State = ADODB.ObjectStateEnum.adStateOpen Then
                objRST.Close()
            End If
            objConn.Close()
        End If
    End Sub
    ''' <summary>
    ''' Calls GetSetReg, then applies txtColor as the text color and bgColor as the background to
    ''' the labels, group boxes, combos, buttons and the form itself. It is Friend, so other code in
    ''' the assembly can call it. Load calls it before the first list is filled.
    ''' </summary>
    Friend Function GetSettings()
        System.Windows.Forms.Application.DoEvents()

        Call GetSetReg()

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
        grpSearch.ForeColor = txtColor
        grpCardInfo.ForeColor = txtColor
        grpClose.ForeColor = txtColor
        cmbType.ForeColor = txtColor
        cmbResults.ForeColor = txtColor
        cmdSearch.ForeColor = txtColor
        lblName.ForeColor = txtColor
        lblCost.ForeColor = txtColor
        lblColor.ForeColor = txtColor
        lblType.ForeColor = txtColor
        lblPT.ForeColor = txtColor
        lblCMC.ForeColor = txtColor
        lblText.ForeColor = txtColor
        cmdClose.ForeColor = txtColor
        Me.ForeColor = txtColor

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
        grpSearch.BackColor = bgColor
        grpCardInfo.BackColor = bgColor
        grpClose.BackColor = bgColor
        cmbType.BackColor = bgColor
        cmbResults.BackColor = bgColor
        cmdSearch.BackColor = bgColor
        lblName.BackColor = bgColor
        lblCost.BackColor = bgColor
        lblColor.BackColor = bgColor
        lblType.BackColor = bgColor
        lblPT.BackColor = bgColor
        lblCMC.BackColor = bgColor
        lblText.BackColor = bgColor
        cmdClose.BackColor = bgColor
        Me.BackColor = bgColor
    End Function
    ''' <summary>
    ''' Reports the closing to frmX through its SetLibraryClosed member.
    ''' </summary>
    Private Sub frmLibrary_Closed(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles MyBase.Closed

        frmX.SetLibraryClosed = False

    End Sub
    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles cmdClose.Click

        Me.Close()

    End Sub

    Private Sub txtSearch_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) _
    Handles txtSearch.KeyUp

        ' Enter in the search box runs the same search as clicking the button.
        If e.KeyCode = System.Windows.Forms.Keys.Enter Then
            ' Perform a button click "cmdSearch"
            Me.cmdSearch.PerformClick()
        End If
    End Sub
#End Region
End Class
