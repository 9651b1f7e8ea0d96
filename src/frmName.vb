' A dialog for picking an enemy name: on load it lists the distinct EnemyName values of the
' SinglePlayer table, sorted, as choices in txtName and applies the color scheme. Confirming with
' a name stores it in the shared strName with an "Enemy: " prefix, cancelling stores "Enemy:
' Undefined", and either way the form disposes itself.
Imports ADODB
Public Class frmName
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Private MyParent As frmScore

    Private Sub cmdEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdEdit.Click
        ' An empty name sets the Cancel result and leaves strName unchanged.
        If txtName.Text = "" Then
            Me.DialogResult = DialogResult.Cancel
        Else
            strName = "Enemy: " & txtName.Text
        End If
        Me.Dispose(True)
    End Sub

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        strName = "Enemy: " & "Undefined"
        Me.Dispose(True)
    End Sub
    Private Sub txtName_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtName.KeyUp
        ' Enter in the name box acts like a click on the edit button.
        If e.KeyCode = Keys.Enter Then
            cmdEdit.PerformClick()
        End If

    End Sub
    Private Sub frmName_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim curConn As New ADODB.Connection
        Dim rsData As New ADODB.Recordset
        Dim SQL As String

        SQL = "Select distinct EnemyName from SinglePlayer Order by EnemyName"

        curConn.Open(strConn)

        rsData = curConn.Execute(SQL)

        ' RecordCount can be -1 when ADO cannot count the rows, which still passes this test; only
        ' EOF ends the loop.
        If Not rsData.EOF And Not rsData.RecordCount = 0 Then
            Do While Not rsData.EOF
                txtName.Items.Add(rsData.Fields("EnemyName").Value)
                rsData.MoveNext()
            Loop
        End If
        rsData.Close()
        curConn.Close()

        rsData = Nothing
        curConn = Nothing

        Call GetSettings()

    End Sub

    Friend Sub GetSettings()
        GetSetReg()

        cmdEdit.ForeColor = txtColor
        cmdCancel.ForeColor = txtColor
        Me.ForeColor = txtColor

        cmdEdit.BackColor = bgColor
        cmdCancel.BackColor = bgColor
        Me.BackColor = bgColor

    End Sub
End Class
