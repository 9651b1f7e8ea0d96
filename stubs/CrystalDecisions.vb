' Stand-in for the Crystal Reports engine and viewer, a report renderer that is not to be had here.
' It renders nothing: the viewer shows the report's name and the rows of its first table's data
' source in a read-only grid. Only the members the program calls.
Namespace Global.CrystalDecisions.CrystalReports.Engine

    Public Class Table
        Friend DataSource As Object

        Public Sub SetDataSource(ByVal Source As Object)
            DataSource = Source
        End Sub
    End Class

    Public Class Database
        ''' <summary>
        ''' A report here always has exactly one table, so Tables(0) always exists, unlike a real
        ''' report, whose tables come from its design.
        ''' </summary>
        Private ReadOnly TableList As New List(Of Table)({New Table})

        Public ReadOnly Property Tables(ByVal Index As Integer) As Table
            Get
                Return TableList(Index)
            End Get
        End Property
    End Class

    Public Class ReportDocument
        Private ReadOnly ReportDatabase As New Database

        Public ReadOnly Property Database() As Database
            Get
                Return ReportDatabase
            End Get
        End Property
    End Class
End Namespace

Namespace Global.CrystalDecisions.Windows.Forms

    Public Class CrystalReportViewer
        Inherits System.Windows.Forms.UserControl

        Private ReadOnly lblReport As New Label
        Private ReadOnly grdRows As New DataGridView
        Private Report As Object

        ''' <summary>
        ''' These options are only stored and nothing here reads them, where the real viewer's
        ''' toolbar and panes follow them.
        ''' </summary>
        Public Property ActiveViewIndex As Integer
        Public Property DisplayGroupTree As Boolean
        Public Property ShowGroupTreeButton As Boolean
        Public Property ShowTextSearchButton As Boolean
        Public Property ShowPageNavigateButtons As Boolean
        Public Property ShowGotoPageButton As Boolean
        Public Property EnableDrillDown As Boolean
        Public Property DisplayBackgroundEdge As Boolean

        Public Sub New()
            lblReport.Dock = DockStyle.Top
            grdRows.Dock = DockStyle.Fill
            grdRows.ReadOnly = True
            grdRows.AllowUserToAddRows = False
            Controls.Add(grdRows)
            Controls.Add(lblReport)
        End Sub

        Public Property ReportSource() As Object
            Get
                Return Report
            End Get
            Set(ByVal Value As Object)
                Report = Value
                If Report Is Nothing Then
                    lblReport.Text = ""
                    grdRows.DataSource = Nothing
                Else
                    lblReport.Text = Report.GetType().Name
                    grdRows.DataSource = CType(Report, CrystalReports.Engine.ReportDocument).Database.Tables(0).DataSource
                End If
            End Set
        End Property

        Public Sub Zoom(ByVal Percent As Integer)
            grdRows.Font = New Font(Font.FontFamily, Font.Size * Percent / 100)
        End Sub
    End Class
End Namespace
