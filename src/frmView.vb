' Shows one of four Crystal Reports built from rows of the SinglePlayer table. Before the form
' loads, a caller sets the report number and, for the enemy or deck report, a filter value through
' the setter properties. The Load handler then opens an ADO connection with strConn, runs the
' matching query and binds the recordset to the report's first table. It hands the report to the
' viewer and closes the connection.
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Windows.Forms
Public Class frmView
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    Public Sub New()
        MyBase.New()
        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub

#End Region
    Dim reportNum As Integer
    Dim strEN As String
    Dim strDeck As String
    Private Sub frmView_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim rptDoc As New ReportDocument
        Dim adoConn As New ADODB.Connection
        Dim rs As New ADODB.Recordset
        Application.DoEvents()
        adoConn.Open(strConn)
        Select Case reportNum
            Case 0
                rs = adoConn.Execute("Select * from SinglePlayer")
                rptDoc = New WinLoss
            Case 1
                rs = adoConn.Execute("Select * from SinglePlayer where Forefit='Yes'")
                rptDoc = New Forefit
            Case 2
                ' Doubling single quotes keeps a name with an apostrophe, such as O'Neil, from
                ' ending the SQL string literal early.
                rs = adoConn.Execute("Select * from SinglePlayer where EnemyName='" & Replace(strEN, "'", "''") & "'")
                rptDoc = New Enemy
            Case 3
                rs = adoConn.Execute("Select * from SinglePlayer where YDeck='" & Replace(strDeck, "'", "''") & "'")
                rptDoc = New Deck
        End Select
        rptDoc.Database.Tables(0).SetDataSource(rs)
        crview.ReportSource = rptDoc
        adoConn.Close()
    End Sub
    Public Property SetReport() As Integer
        Get
        End Get
        Set(ByVal Value As Integer)
            reportNum = Value
        End Set
    End Property
    Public Property SetEnemy() As String
        Get
        End Get
        Set(ByVal Value As String)
            strEN = Value
        End Set
    End Property
    Public Property SetDeck() As String
        Get
        End Get
        Set(ByVal Value As String)
            strDeck = Value
        End Set
    End Property
End Class
