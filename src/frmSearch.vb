' Lets the user choose one of four report types and, for types 2 and 3, a player or deck value
' listed from the SinglePlayer table, then opens a frmView child inside frmX for that choice.
' Picking a type fills the extra combo when one is needed and resizes the form to show or hide it.
' On load, colors from txtColor and bgColor are applied after GetSetReg runs. Closing the form
' resets frmX.SetSearchClosed to False.
Imports System.Data.OleDb
Imports Microsoft.Win32

Partial Public Class frmSearch

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    ''' <summary>
    ''' Types 0 and 1 need no extra value, so the form shrinks to 104 high with buttons at 48. Types
    ''' 2 and 3 grow it to 136 with buttons at 80, so both move down by the same 32 pixels to make
    ''' room for the extra row.
    ''' </summary>
    Private Sub cmbType_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbType.SelectedIndexChanged
        Dim objConn As New ADODB.Connection
        Dim objRS As New ADODB.Recordset
        Dim strPlayer As String

        Application.DoEvents()
        Select Case cmbType.SelectedIndex
            Case 0
                lblExtra.Text = "na"
                Me.Height = 104
                cmdSearch.Top = 48
                cmdClose.Top = 48
                cmbExtra.Visible = False
                lblExtra.Visible = False
            Case 1
                lblExtra.Text = "na"
                Me.Height = 104
                cmdSearch.Top = 48
                cmdClose.Top = 48
                cmbExtra.Visible = False
                lblExtra.Visible = False
            Case 2
                ' Distinct, sorted names, so each enemy appears once and in order.
                strPlayer = "Select distinct EnemyName from SinglePlayer ORDER BY EnemyName"
                objConn.Open(strConn)
                objRS = objConn.Execute(strPlayer)
                ' Clearing first stops values from an earlier pick of type 2 or 3 from piling up
                ' in the list.
                cmbExtra.Items.Clear()
                With objRS
                    Do While Not objRS.EOF
                        cmbExtra.Items.Add(objRS.Fields("EnemyName").Value)
                        objRS.MoveNext()
                        ' Runs on every pass but always selects the first entry; if the query
                        ' returns no rows the loop body never runs and nothing is selected here.
                        cmbExtra.SelectedIndex = 0
                    Loop
                    ' The recordset is closed before its connection, and both only when the
                    ' connection is open.
                    If objConn.State = ADODB.ObjectStateEnum.adStateOpen Then
                        If objRS.State = ADODB.ObjectStateEnum.adStateOpen Then
                            objRS.Close()
                        End If
                        objConn.Close()
                        objRS = Nothing
                        objConn = Nothing
                    End If
                End With
                lblExtra.Text = "Player's Name:"
                Me.Height = 136
                cmdSearch.Top = 80
                cmdClose.Top = 80
                cmbExtra.Visible = True
                lblExtra.Visible = True
            Case 3
                ' Same steps as type 2, but listing distinct deck names.
                strPlayer = "Select distinct YDeck from SinglePlayer ORDER BY YDeck"
                objConn.Open(strConn)
                objRS = objConn.Execute(strPlayer)
                cmbExtra.Items.Clear()
                With objRS
                    Do While Not objRS.EOF
                        cmbExtra.Items.Add(objRS.Fields("YDeck").Value)
                        objRS.MoveNext()
                        cmbExtra.SelectedIndex = 0
                    Loop
                    If objConn.State = ADODB.ObjectStateEnum.adStateOpen Then
                        If objRS.State = ADODB.ObjectStateEnum.adStateOpen Then
                            objRS.Close()
                        End If
                        objConn.Close()
                        objRS = Nothing
                        objConn = Nothing
                    End If
                End With
                lblExtra.Text = "Deck Name:"
                Me.Height = 136
                cmdSearch.Top = 80
                cmdClose.Top = 80
                cmbExtra.Visible = True
                lblExtra.Visible = True
        End Select
    End Sub

    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        Me.Close()
    End Sub

    Private Sub frmSearch_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Closed
        frmX.SetSearchClosed = False
    End Sub

    Private Sub frmSearch_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Application.DoEvents()
        GetSettings()
    End Sub

    ''' <summary>
    ''' GetSetReg is called first so txtColor and bgColor hold their values before they are copied
    ''' onto each listed control and the form.
    ''' </summary>
    Friend Function GetSettings() As Object
        Application.DoEvents()

        Call GetSetReg()

        lblExtra.ForeColor = txtColor
        lblSearch.ForeColor = txtColor
        cmdSearch.ForeColor = txtColor
        cmdClose.ForeColor = txtColor
        cmbType.ForeColor = txtColor
        cmbExtra.ForeColor = txtColor
        Me.ForeColor = txtColor

        lblExtra.BackColor = bgColor
        lblSearch.BackColor = bgColor
        cmdSearch.BackColor = bgColor
        cmdClose.BackColor = bgColor
        cmbType.BackColor = bgColor
        cmbExtra.BackColor = bgColor
        Me.BackColor = bgColor

    End Function

    Private Sub cmdSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSearch.Click
        Application.DoEvents()
        ' The wait cursor is loaded from Images\Cursors under strPathStatment; the early Exit Sub
        ' paths below return before it is reset at the end.
        Cursor.Current = New Cursor(strPathStatment & "\Images\Cursors\wait.cur")
        ' The view is created before validation, so for types 2 and 3 with no value it is never
        ' shown.
        Dim frmTemp As New frmView

        Select Case cmbType.SelectedIndex
            Case 0
                ' SetReport passes the type index to the view, and MdiParent is set before Show so
                ' the view opens inside frmX.
                frmTemp.SetReport = 0
                frmTemp.MdiParent = frmX
                frmTemp.Show()
            Case 1
                frmTemp.SetReport = 1
                frmTemp.MdiParent = frmX
                frmTemp.Show()
            Case 2
                ' An empty value stops the search and returns focus to the combo so the user can
                ' pick one.
                If cmbExtra.Text = "" Then
                    MsgBox("Please select a player's name.")
                    Call cmbExtra.Focus()
                    Exit Sub
                Else
                    frmTemp.SetReport = 2
                    frmTemp.MdiParent = frmX
                    frmTemp.SetEnemy = cmbExtra.Text
                    frmTemp.Show()
                End If
            Case 3
                If cmbExtra.Text = "" Then
                    MsgBox("Please select a deck.")
                    Call cmbExtra.Focus()
                    Exit Sub
                Else
                    frmTemp.SetReport = 3
                    frmTemp.MdiParent = frmX
                    frmTemp.SetDeck = cmbExtra.Text
                    frmTemp.Show()
                End If
        End Select
        ' Restores the normal cursor once the view has been shown.
        Cursor.Current = Cursors.Default
    End Sub
End Class
