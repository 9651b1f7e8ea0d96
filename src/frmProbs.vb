''' <summary>
''' Shows statistics for the deck listed in frmB.lstCiD: a chart of copy counts by color, a chart by
''' card type, two trees of card names grouped by edition, and per-turn chances of drawing a
''' selected card. All list data is read in Load from fixed columns: name in Text, copies in
''' SubItems(1), color code in SubItems(3), type line in SubItems(5) and edition code in
''' SubItems(7). The chart-type setting moves both ways. cmbType writes the chosen type to the chart
''' on the visible tab, and switching tabs reads that chart's type back into cmbType. Selecting a
''' card in tvdp, or editing txtcr, fills the probability labels, using frmB.NumberOfCards as the
''' deck size.
''' </summary>
Public Class frmProbs
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' Makes four passes over frmB.lstCiD in a fixed order: color totals, type totals, the tvEB
    ''' tree and the tvdp tree. The charts and the combo are set only after every pass has run, so
    ''' both chart arrays are complete before they are assigned.
    ''' </summary>
    Private Sub frmProbs_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim lngC As Integer = 0
        Dim strEdition As String
        Dim myArray(,) As Object
        Dim myTypeArray(,) As Object
        ' lngB1 to lngB8 are reused. The first pass fills them with color totals and the second,
        ' after a reset, with type totals. lngB10 holds only the Sorcery total.
        Dim lngB1 As Integer, lngB2 As Integer, lngB3 As Integer, lngB4 As Integer, lngB5 As Integer
        Dim lngB6 As Integer, lngB7 As Integer, lngB8 As Integer, lngB9 As Integer, lngB10 As Integer
        Dim lngB11 As Integer, lngB12 As Integer, lngB13 As Integer
        Dim strCardType As String


        ' Color pass. Each row adds its copy count to the total for its color code. A row whose
        ' code matches none of the eight codes is counted nowhere. Val reads the leading number of
        ' the text, so an empty copy column adds 0.
        For lngC = 0 To frmB.lstCiD.Items.Count - 1
            ' Check the color of the card. If its equal to a certain color, add as many cards as the card list in the
            ' deck builder shows into the variable.
            If frmB.lstCiD.Items(lngC).SubItems(3).Text = "B" Then
                lngB1 += Val(frmB.lstCiD.Items(lngC).SubItems(1).Text)
            ElseIf frmB.lstCiD.Items(lngC).SubItems(3).Text = "U" Then
                lngB2 += Val(frmB.lstCiD.Items(lngC).SubItems(1).Text)
            ElseIf frmB.lstCiD.Items(lngC).SubItems(3).Text = "Art" Then
                lngB3 += Val(frmB.lstCiD.Items(lngC).SubItems(1).Text)
            ElseIf frmB.lstCiD.Items(lngC).SubItems(3).Text = "G" Then
                lngB4 += Val(frmB.lstCiD.Items(lngC).SubItems(1).Text)
            ElseIf frmB.lstCiD.Items(lngC).SubItems(3).Text = "Gld" Then
                lngB5 += Val(frmB.lstCiD.Items(lngC).SubItems(1).Text)
            ElseIf frmB.lstCiD.Items(lngC).SubItems(3).Text = "R" Then
                lngB6 += Val(frmB.lstCiD.Items(lngC).SubItems(1).Text)
            ElseIf frmB.lstCiD.Items(lngC).SubItems(3).Text = "W" Then
                lngB7 += Val(frmB.lstCiD.Items(lngC).SubItems(1).Text)
            ElseIf frmB.lstCiD.Items(lngC).SubItems(3).Text = "Lnd" Then
                lngB8 += Val(frmB.lstCiD.Items(lngC).SubItems(1).Text)
            End If
        Next
        ' Row 0 holds the labels and row 1 the totals, column by column, so a label and its count
        ' must stay at the same position. For example, if the deck has 12 copies coded "R", column
        ' 5 pairs "Red" with 12.
        myTypeArray = New Object(,) {{"Black", "Blue", "Colorless", "Green", "Gold", "Red", "White", "Land"}, {lngB1, lngB2, lngB3, lngB4, lngB5, lngB6, lngB7, lngB8}}
        ' myArray keeps a reference to the color array. The later assignment builds a new array
        ' for myTypeArray, so myArray still holds the color data when it is given to CChart.
        ' Without this line the color totals would be lost.
        myArray = myTypeArray
        ' Clears the color totals so the type pass counts from zero. lngB10 needs no reset because
        ' the color pass never touches it.
        lngB1 = 0 : lngB2 = 0 : lngB3 = 0 : lngB4 = 0
        lngB5 = 0 : lngB6 = 0 : lngB7 = 0 : lngB8 = 0
        For lngC = 0 To frmB.lstCiD.Items.Count - 1 ' ------------- same as before, but organizes by type
            ' Type pass. The checks run in a fixed order, and the first match wins, so each row is
            ' counted at most once. A type line that contains none of the checked words is counted
            ' nowhere.
            strCardType = frmB.lstCiD.Items(lngC).SubItems(5).Text
            ' Check as the last loop, but takes into account multiple types
            If InStr(strCardType, "Artifact", CompareMethod.Text) Then
                If InStr(strCardType, "Creature", CompareMethod.Text) Then
                    lngB3 += Val(frmB.lstCiD.Items(lngC).SubItems(1).Text)
                Else
                    ' An artifact that is not a creature goes to lngB4, which becomes the Artifact
                    ' column.
                    lngB4 += Val(frmB.lstCiD.Items(lngC).SubItems(1).Text)
                End If
            Else
                If InStr(strCardType, "Creature", CompareMethod.Text) Then
                    ' A creature whose type line also contains "Enchant" is counted as an
                    ' Enchantment (lngB2), not as a Creature.
                    If InStr(strCardType, "Enchant", CompareMethod.Text) Then
                        lngB2 += Val(frmB.lstCiD.Items(lngC).SubItems(1).Text)
                    Else
                        lngB3 += Val(frmB.lstCiD.Items(lngC).SubItems(1).Text)
                    End If
                Else
                    If InStr(strCardType, "Enchant", CompareMethod.Text) Then
                        lngB2 += Val(frmB.lstCiD.Items(lngC).SubItems(1).Text)
                    Else
                        ' Instant, Land and Sorcery are checked only after Artifact, Creature and
                        ' Enchant have all failed. A line containing two of them is counted under
                        ' the first match in that order.
                        If InStr(strCardType, "Instant", CompareMethod.Text) Then
                            lngB5 += Val(frmB.lstCiD.Items(lngC).SubItems(1).Text)
                        Else
                            If InStr(strCardType, "Land", CompareMethod.Text) Then
                                lngB8 += Val(frmB.lstCiD.Items(lngC).SubItems(1).Text)
                            Else
                                If InStr(strCardType, "Sorcery", CompareMethod.Text) Then
                                    lngB10 += Val(frmB.lstCiD.Items(lngC).SubItems(1).Text)
                                End If
                            End If
                        End If
                    End If
                End If
            End If
        Next
        ' Make a new array with the type data (code above)
        myTypeArray = New Object(,) {{"Artifact", "Creature", "Enchantment", "Instant", "Land", "Sorcery"}, {lngB4, lngB3, lngB2, lngB5, lngB8, lngB10}}
        ' Edition pass for tvEB. Each row adds one child node, named after the card, under the
        ' top-level node at a fixed index. The tree's top-level nodes must therefore already exist
        ' in exactly this index order. The codes run in alphabetical order from index 0, except
        ' that 4E to 7E sit at 43 to 46, PR at 42 and SC at 47. A row whose code is not listed
        ' adds no node.
        For lngC = 0 To frmB.lstCiD.Items.Count - 1 ' Same as first for the editions, put each card into a different
            strEdition = frmB.lstCiD.Items(lngC).SubItems(7).Text      ' node of the edition tree based on the edition.
            ' This is just a big check to see if card is equal to a certain edition.
            Select Case strEdition
                Case "4E"
                    Me.tvEB.Nodes.Item(43).Nodes.Add(frmB.lstCiD.Items(lngC).Text)
                Case "5E"
                    Me.tvEB.Nodes.Item(44).Nodes.Add(frmB.lstCiD.Items(lngC).Text)
                Case "6E"
                    Me.tvEB.Nodes.Item(45).Nodes.Add(frmB.lstCiD.Items(lngC).Text)
                Case "7E"
                    Me.tvEB.Nodes.Item(46).Nodes.Add(frmB.lstCiD.Items(lngC).Text)
                Case "A"
                    Me.tvEB.Nodes.Item(0).Nodes.Add(frmB.lstCiD.Items(lngC).Text)
                Case "AL"
                    Me.tvEB.Nodes.Item(1).Nodes.Add(frmB.lstCiD.Items(lngC).Text)
                Case "AN"
                    Me.tvEB.Nodes.Item(2).Nodes.Add(frmB.lstCiD.Items(lngC).Text)
                Case "AP"
                    Me.tvEB.Nodes.Item(3).Nodes.Add(frmB.lstCiD.Items(lngC).Text)
                Case "AQ"
                    Me.tvEB.Nodes.Item(4).Nodes.Add(frmB.lstCiD.Items(lngC).Text)
                Case "AT"
                    Me.tvEB.Nodes.Item(5).Nodes.Add(frmB.lstCiD.Items(lngC).Text)
                Case "B"
                    Me.tvEB.Nodes.Item(6).Nodes.Add(frmB.lstCiD.Items(lngC).Text)
                Case "CH"
                    Me.tvEB.Nodes.Item(7).Nodes.Add(frmB.lstCiD.Items(lngC).Text)
                Case "DK"
                    Me.tvEB.Nodes.Item(8).Nodes.Add(frmB.lstCiD.Items(lngC).Text)
                Case "EX"
                    Me.tvEB.Nodes.Item(9).Nodes.Add(frmB.lstCiD.Items(lngC).Text)
                Case "FE"
                    Me.tvEB.Nodes.Item(10).Nodes.Add(frmB.lstCiD.Items(lngC).Text)
                Case "HL"
                    Me.tvEB.Nodes.Item(11).Nodes.Add(frmB.lstCiD.Items(lngC).Text)
                Case "IA"
                    Me.tvEB.Nodes.Item(12).Nodes.Add(frmB.lstCiD.Items(lngC).Text)
                Case "IN"
                    Me.tvEB.Nodes.Item(13).Nodes.Add(frmB.lstCiD.Items(lngC).Text)
                Case "JU"
                    Me.tvEB.Nodes.Item(14).Nodes.Add(frmB.lstCiD.Items(lngC).Text)
                Case "LE"
                    Me.tvEB.Nodes.Item(15).Nodes.Add(frmB.lstCiD.Items(lngC).Text)
                Case "LG"
                    Me.tvEB.Nodes.Item(16).Nodes.Add(frmB.lstCiD.Items(lngC).Text)
                Case "MI"
                    Me.tvEB.Nodes.Item(17).Nodes.Add(frmB.lstCiD.Items(lngC).Text)
                Case "MM"
                    Me.tvEB.Nodes.Item(18).Nodes.Add(frmB.lstCiD.Items(lngC).Text)
                Case "NE"
                    Me.tvEB.Nodes.Item(19).Nodes.Add(frmB.lstCiD.Items(lngC).Text)
                Case "OD"
                    Me.tvEB.Nodes.Item(20).Nodes.Add(frmB.lstCiD.Items(lngC).Text)
                Case "ON"
                    Me.tvEB.Nodes.Item(21).Nodes.Add(frmB.lstCiD.Items(lngC).Text)
                Case "OV"
                    Me.tvEB.Nodes.Item(22).Nodes.Add(frmB.lstCiD.Items(lngC).Text)
                Case "P2"
                    Me.tvEB.Nodes.Item(23).Nodes.Add(frmB.lstCiD.Items(lngC).Text)
                Case "P3"
                    Me.tvEB.Nodes.Item(24).Nodes.Add(frmB.lstCiD.Items(lngC).Text)
                Case "PS"
                    Me.tvEB.Nodes.Item(25).Nodes.Add(frmB.lstCiD.Items(lngC).Text)
                Case "PT"
                    Me.tvEB.Nodes.Item(26).Nodes.Add(frmB.lstCiD.Items(lngC).Text)
                Case "PY"
                    Me.tvEB.Nodes.Item(27).Nodes.Add(frmB.lstCiD.Items(lngC).Text)
                Case "R"
                    Me.tvEB.Nodes.Item(28).Nodes.Add(frmB.lstCiD.Items(lngC).Text)
                Case "SH"
                    Me.tvEB.Nodes.Item(29).Nodes.Add(frmB.lstCiD.Items(lngC).Text)
                Case "ST"
                    Me.tvEB.Nodes.Item(30).Nodes.Add(frmB.lstCiD.Items(lngC).Text)
                Case "TE"
                    Me.tvEB.Nodes.Item(31).Nodes.Add(frmB.lstCiD.Items(lngC).Text)
                Case "TK"
                    Me.tvEB.Nodes.Item(32).Nodes.Add(frmB.lstCiD.Items(lngC).Text)
                Case "TO"
                    Me.tvEB.Nodes.Item(33).Nodes.Add(frmB.lstCiD.Items(lngC).Text)
                Case "U"
                    Me.tvEB.Nodes.Item(34).Nodes.Add(frmB.lstCiD.Items(lngC).Text)
                Case "UD"
                    Me.tvEB.Nodes.Item(35).Nodes.Add(frmB.lstCiD.Items(lngC).Text)
                Case "UG"
                    Me.tvEB.Nodes.Item(36).Nodes.Add(frmB.lstCiD.Items(lngC).Text)
                Case "UL"
                    Me.tvEB.Nodes.Item(37).Nodes.Add(frmB.lstCiD.Items(lngC).Text)
                Case "US"
                    Me.tvEB.Nodes.Item(38).Nodes.Add(frmB.lstCiD.Items(lngC).Text)
                Case "VG"
                    Me.tvEB.Nodes.Item(39).Nodes.Add(frmB.lstCiD.Items(lngC).Text)
                Case "VI"
                    Me.tvEB.Nodes.Item(40).Nodes.Add(frmB.lstCiD.Items(lngC).Text)
                Case "WL"
                    Me.tvEB.Nodes.Item(41).Nodes.Add(frmB.lstCiD.Items(lngC).Text)
                Case "PR"
                    Me.tvEB.Nodes.Item(42).Nodes.Add(frmB.lstCiD.Items(lngC).Text)
                Case "SC"
                    Me.tvEB.Nodes.Item(47).Nodes.Add(frmB.lstCiD.Items(lngC).Text)
            End Select
        Next
        ' Builds the same edition grouping in tvdp, using the same index mapping, so tvdp's
        ' top-level nodes must follow that order too. The probability handler looks up the text of
        ' the node selected in tvdp.
        For lngC = 0 To frmB.lstCiD.Items.Count - 1 ' See first for loop
            strEdition = frmB.lstCiD.Items(lngC).SubItems(7).Text
            Select Case strEdition
                Case "4E"
                    Me.tvdp.Nodes.Item(43).Nodes.Add(frmB.lstCiD.Items(lngC).Text)
                Case "5E"
                    Me.tvdp.Nodes.Item(44).Nodes.Add(frmB.lstCiD.Items(lngC).Text)
                Case "6E"
                    Me.tvdp.Nodes.Item(45).Nodes.Add(frmB.lstCiD.Items(lngC).Text)
                Case "7E"
                    Me.tvdp.Nodes.Item(46).Nodes.Add(frmB.lstCiD.Items(lngC).Text)
                Case "A"
                    Me.tvdp.Nodes.Item(0).Nodes.Add(frmB.lstCiD.Items(lngC).Text)
                Case "AL"
                    Me.tvdp.Nodes.Item(1).Nodes.Add(frmB.lstCiD.Items(lngC).Text)
                Case "AN"
                    Me.tvdp.Nodes.Item(2).Nodes.Add(frmB.lstCiD.Items(lngC).Text)
                Case "AP"
                    Me.tvdp.Nodes.Item(3).Nodes.Add(frmB.lstCiD.Items(lngC).Text)
                Case "AQ"
                    Me.tvdp.Nodes.Item(4).Nodes.Add(frmB.lstCiD.Items(lngC).Text)
                Case "AT"
                    Me.tvdp.Nodes.Item(5).Nodes.Add(frmB.lstCiD.Items(lngC).Text)
                Case "B"
                    Me.tvdp.Nodes.Item(6).Nodes.Add(frmB.lstCiD.Items(lngC).Text)
                Case "CH"
                    Me.tvdp.Nodes.Item(7).Nodes.Add(frmB.lstCiD.Items(lngC).Text)
                Case "DK"
                    Me.tvdp.Nodes.Item(8).Nodes.Add(frmB.lstCiD.Items(lngC).Text)
                Case "EX"
                    Me.tvdp.Nodes.Item(9).Nodes.Add(frmB.lstCiD.Items(lngC).Text)
                Case "FE"
                    Me.tvdp.Nodes.Item(10).Nodes.Add(frmB.lstCiD.Items(lngC).Text)
                Case "HL"
                    Me.tvdp.Nodes.Item(11).Nodes.Add(frmB.lstCiD.Items(lngC).Text)
                Case "IA"
                    Me.tvdp.Nodes.Item(12).Nodes.Add(frmB.lstCiD.Items(lngC).Text)
                Case "IN"
                    Me.tvdp.Nodes.Item(13).Nodes.Add(frmB.lstCiD.Items(lngC).Text)
                Case "JU"
                    Me.tvdp.Nodes.Item(14).Nodes.Add(frmB.lstCiD.Items(lngC).Text)
                Case "LE"
                    Me.tvdp.Nodes.Item(15).Nodes.Add(frmB.lstCiD.Items(lngC).Text)
                Case "LG"
                    Me.tvdp.Nodes.Item(16).Nodes.Add(frmB.lstCiD.Items(lngC).Text)
                Case "MI"
                    Me.tvdp.Nodes.Item(17).Nodes.Add(frmB.lstCiD.Items(lngC).Text)
                Case "MM"
                    Me.tvdp.Nodes.Item(18).Nodes.Add(frmB.lstCiD.Items(lngC).Text)
                Case "NE"
                    Me.tvdp.Nodes.Item(19).Nodes.Add(frmB.lstCiD.Items(lngC).Text)
                Case "OD"
                    Me.tvdp.Nodes.Item(20).Nodes.Add(frmB.lstCiD.Items(lngC).Text)
                Case "ON"
                    Me.tvdp.Nodes.Item(21).Nodes.Add(frmB.lstCiD.Items(lngC).Text)
                Case "OV"
                    Me.tvdp.Nodes.Item(22).Nodes.Add(frmB.lstCiD.Items(lngC).Text)
                Case "P2"
                    Me.tvdp.Nodes.Item(23).Nodes.Add(frmB.lstCiD.Items(lngC).Text)
                Case "P3"
                    Me.tvdp.Nodes.Item(24).Nodes.Add(frmB.lstCiD.Items(lngC).Text)
                Case "PS"
                    Me.tvdp.Nodes.Item(25).Nodes.Add(frmB.lstCiD.Items(lngC).Text)
                Case "PT"
                    Me.tvdp.Nodes.Item(26).Nodes.Add(frmB.lstCiD.Items(lngC).Text)
                Case "PY"
                    Me.tvdp.Nodes.Item(27).Nodes.Add(frmB.lstCiD.Items(lngC).Text)
                Case "R"
                    Me.tvdp.Nodes.Item(28).Nodes.Add(frmB.lstCiD.Items(lngC).Text)
                Case "SH"
                    Me.tvdp.Nodes.Item(29).Nodes.Add(frmB.lstCiD.Items(lngC).Text)
                Case "ST"
                    Me.tvdp.Nodes.Item(30).Nodes.Add(frmB.lstCiD.Items(lngC).Text)
                Case "TE"
                    Me.tvdp.Nodes.Item(31).Nodes.Add(frmB.lstCiD.Items(lngC).Text)
                Case "TK"
                    Me.tvdp.Nodes.Item(32).Nodes.Add(frmB.lstCiD.Items(lngC).Text)
                Case "TO"
                    Me.tvdp.Nodes.Item(33).Nodes.Add(frmB.lstCiD.Items(lngC).Text)
                Case "U"
                    Me.tvdp.Nodes.Item(34).Nodes.Add(frmB.lstCiD.Items(lngC).Text)
                Case "UD"
                    Me.tvdp.Nodes.Item(35).Nodes.Add(frmB.lstCiD.Items(lngC).Text)
                Case "UG"
                    Me.tvdp.Nodes.Item(36).Nodes.Add(frmB.lstCiD.Items(lngC).Text)
                Case "UL"
                    Me.tvdp.Nodes.Item(37).Nodes.Add(frmB.lstCiD.Items(lngC).Text)
                Case "US"
                    Me.tvdp.Nodes.Item(38).Nodes.Add(frmB.lstCiD.Items(lngC).Text)
                Case "VG"
                    Me.tvdp.Nodes.Item(39).Nodes.Add(frmB.lstCiD.Items(lngC).Text)
                Case "VI"
                    Me.tvdp.Nodes.Item(40).Nodes.Add(frmB.lstCiD.Items(lngC).Text)
                Case "WL"
                    Me.tvdp.Nodes.Item(41).Nodes.Add(frmB.lstCiD.Items(lngC).Text)
                Case "PR"
                    Me.tvdp.Nodes.Item(42).Nodes.Add(frmB.lstCiD.Items(lngC).Text)
                Case "SC"
                    Me.tvdp.Nodes.Item(47).Nodes.Add(frmB.lstCiD.Items(lngC).Text)
            End Select
        Next
        ' Set the chart data and texts
        Me.CChart.ChartData = myArray
        ' The row labels are set to empty text, so only the column labels taken from row 0 of each
        ' array name the bars or slices.
        Me.CChart.TitleText = "Card breakdown by color"
        Me.CChart.RowLabel = ""
        ' TChart gets the six-column type array, in the order Artifact, Creature, Enchantment,
        ' Instant, Land, Sorcery.
        Me.TChart.ChartData = myTypeArray
        Me.TChart.TitleText = "Card breakdown by type"
        Me.TChart.RowLabel = ""
        ' Setting the index raises cmbType_SelectedIndexChanged only if the value changes. That
        ' handler then sets a pie chart on the chart of whichever tab is selected.
        Me.cmbType.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' Index 0 sets a 2D pie, 1 a 2D bar and 2 a 3D bar. The change applies only to the chart on
    ''' the selected tab (tp1 shows CChart, tp2 shows TChart), so the other chart keeps its own
    ''' type. On any other tab, nothing changes.
    ''' </summary>
    Private Sub cmbType_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbType.SelectedIndexChanged
        Select Case Me.cmbType.SelectedIndex
            Case 0
                If tc1.SelectedTab Is tp1 Then
                    CChart.chartType = MSChart20Lib.VtChChartType.VtChChartType2dPie
                ElseIf tc1.SelectedTab Is tp2 Then
                    TChart.chartType = MSChart20Lib.VtChChartType.VtChChartType2dPie
                End If
            Case 1
                If tc1.SelectedTab Is tp1 Then
                    CChart.chartType = MSChart20Lib.VtChChartType.VtChChartType2dBar
                ElseIf tc1.SelectedTab Is tp2 Then
                    TChart.chartType = MSChart20Lib.VtChChartType.VtChChartType2dBar
                End If
            Case 2
                If tc1.SelectedTab Is tp1 Then
                    CChart.chartType = MSChart20Lib.VtChChartType.VtChChartType3dBar
                ElseIf tc1.SelectedTab Is tp2 Then
                    TChart.chartType = MSChart20Lib.VtChChartType.VtChChartType3dBar
                End If
        End Select
    End Sub

    Private Sub txtcr_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtcr.TextChanged
        ' Selecting the same node again raises no AfterSelect, so the labels are worked out here.
        If Not tvdp.SelectedNode Is Nothing Then tvdp_AfterSelect(tvdp, New TreeViewEventArgs(tvdp.SelectedNode))
    End Sub

    ''' <summary>
    ''' Finds the copy count of the selected node by comparing its text with each row's card name.
    ''' There is no early exit, so if several rows share that name, the last one sets the count. If
    ''' no row matches, the count stays 0, and so does every label; selecting a top-level edition
    ''' node gives 0 unless its text equals a card name.
    ''' </summary>
    Private Sub tvdp_AfterSelect(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles tvdp.AfterSelect
        ' The deck size comes from frmB rather than from summing the list, so the probabilities
        ' use whatever total frmB reports.
        Dim lngT As Integer = frmB.NumberOfCards
        Dim lngC As Integer
        Dim intC As Integer
        For lngC = 0 To frmB.lstCiD.Items.Count - 1
            If frmB.lstCiD.Items(lngC).Text = tvdp.SelectedNode.Text Then
                intC = Val(frmB.lstCiD.Items(lngC).SubItems(1).Text)
            End If
        Next
        ' With no copies found, every label is cleared, including the one for the entered turn,
        ' instead of showing 0%.
        If intC = 0 Then
            Me.lblr1.Text = ""
            Me.lblr2.Text = ""
            Me.lblr3.Text = ""
            Me.lblr4.Text = ""
            Me.lblr5.Text = ""
            Me.lblr6.Text = ""
            Me.lblr7.Text = ""
            Me.lblr8.Text = ""
            Me.lblr9.Text = ""
            Me.lblr10.Text = ""
            Me.lblrc.Text = ""
        Else
            ' Each fixed turn n divides the copies by lngT - (6 + n), the cards left after a
            ' seven-card opening hand and one draw per turn. This is the chance for that single
            ' draw, not a running total. Example: 60 cards and 4 copies give 4/53 = 7.55% on turn
            ' 1 and 4/44 = 9.09% on turn 10. As for the entered turn below, the result is capped
            ' at 100% when the copies meet or exceed the cards left.
            Me.lblr1.Text = IIf(intC >= lngT - 7, "100%", Format((intC / (lngT - 7)) * 100, "###.##") & "%")
            Me.lblr2.Text = IIf(intC >= lngT - 8, "100%", Format((intC / (lngT - 8)) * 100, "###.##") & "%")
            Me.lblr3.Text = IIf(intC >= lngT - 9, "100%", Format((intC / (lngT - 9)) * 100, "###.##") & "%")
            Me.lblr4.Text = IIf(intC >= lngT - 10, "100%", Format((intC / (lngT - 10)) * 100, "###.##") & "%")
            Me.lblr5.Text = IIf(intC >= lngT - 11, "100%", Format((intC / (lngT - 11)) * 100, "###.##") & "%")
            Me.lblr6.Text = IIf(intC >= lngT - 12, "100%", Format((intC / (lngT - 12)) * 100, "###.##") & "%")
            Me.lblr7.Text = IIf(intC >= lngT - 13, "100%", Format((intC / (lngT - 13)) * 100, "###.##") & "%")
            Me.lblr8.Text = IIf(intC >= lngT - 14, "100%", Format((intC / (lngT - 14)) * 100, "###.##") & "%")
            Me.lblr9.Text = IIf(intC >= lngT - 15, "100%", Format((intC / (lngT - 15)) * 100, "###.##") & "%")
            Me.lblr10.Text = IIf(intC >= lngT - 16, "100%", Format((intC / (lngT - 16)) * 100, "###.##") & "%")
            ' The entered turn t uses lngT - (t + 7) cards left. Val returns 0 for empty or
            ' non-numeric text, which gives lngT - 7. Example: 60 cards, 4 copies and t = 5 give
            ' 4/48 = 8.33%. When the cards left are zero or negative, any positive copy count
            ' meets the cap first, so the division never runs with a zero denominator.
            If intC >= (lngT - (Val(txtcr.Text) + 7)) Then
                Me.lblrc.Text = "100%"
            Else
                Me.lblrc.Text = Format(((intC / (lngT - (Val(txtcr.Text) + 7))) * 100), "###.##") & "%"
            End If
        End If
    End Sub

    ''' <summary>
    ''' Resizes the form and, on the two chart tabs, brings the combo in line with the chart now
    ''' shown.
    ''' </summary>
    Private Sub tc1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tc1.SelectedIndexChanged
        ' tp1 and tp2 are the two chart tabs. They show the splitter and the p2 panel and make the
        ' form taller.
        If tc1.SelectedTab Is tp1 Or tc1.SelectedTab Is tp2 Then
            Me.Splitter1.Visible = True
            Me.p2.Visible = True
            Me.Height = 528
            ' This syncs the combo only once the form is visible. When
            ' the index changes, cmbType_SelectedIndexChanged applies the same type back to the
            ' chart now shown. Any type other than a 2D or 3D bar maps to index 0.
            If Me.Visible Then
                ' The outer condition already limits this branch to tp1 or tp2, so the Else part
                ' below always reads TChart.
                If tc1.SelectedTab Is tp1 Then
                    If CChart.chartType = MSChart20Lib.VtChChartType.VtChChartType3dBar Then
                        Me.cmbType.SelectedIndex = 2
                    ElseIf CChart.chartType = MSChart20Lib.VtChChartType.VtChChartType2dBar Then
                        Me.cmbType.SelectedIndex = 1
                    Else
                        Me.cmbType.SelectedIndex = 0
                    End If
                Else
                    If TChart.chartType = MSChart20Lib.VtChChartType.VtChChartType3dBar Then
                        Me.cmbType.SelectedIndex = 2
                    ElseIf TChart.chartType = MSChart20Lib.VtChChartType.VtChChartType2dBar Then
                        Me.cmbType.SelectedIndex = 1
                    Else
                        Me.cmbType.SelectedIndex = 0
                    End If
                End If
            End If
        Else
            ' Every other tab hides the splitter and panel and shrinks the form. The combo is left
            ' as it is, so its value may not match either chart until a chart tab is selected
            ' again.
            Me.Splitter1.Visible = False : Me.p2.Visible = False
            Me.Height = 472
        End If
    End Sub
End Class
