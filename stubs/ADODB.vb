' Stand-in for ADODB, the COM ActiveX Data Objects library, which Linux does not have. It holds only
' the members the program calls and hands the SQL to SQLite through Mono.Data.Sqlite; the
' connection string's Data Source names the database file.
Imports System.ComponentModel
Imports Mono.Data.Sqlite

Namespace Global.ADODB

    Public Enum ObjectStateEnum
        adStateClosed = 0
        adStateOpen = 1
    End Enum

    Public Enum CursorTypeEnum
        adOpenDynamic = 2
    End Enum

    Public Enum LockTypeEnum
        adLockPessimistic = 2
    End Enum

    Public Class Connection
        Friend Db As SqliteConnection

        Public ReadOnly Property State() As ObjectStateEnum
            Get
                If Db Is Nothing Then Return ObjectStateEnum.adStateClosed
                Return ObjectStateEnum.adStateOpen
            End Get
        End Property

        Public Sub Open(ByVal ConnectionString As String)
            Db = New SqliteConnection(ConnectionString)
            Db.Open()
        End Sub

        Public Sub Close()
            Db.Close()
            Db = Nothing
        End Sub

        ''' <summary>
        ''' A query gives an open recordset of its rows; any other statement a closed one.
        ''' </summary>
        Public Function Execute(ByVal CommandText As String) As Recordset
            Dim rs As New Recordset
            Using cmd As New SqliteCommand(CommandText, Db)
                ' Only text that starts with SELECT returns rows; a WITH query gives a closed
                ' recordset here, where ADO returns its rows.
                If CommandText.TrimStart().StartsWith("select", StringComparison.OrdinalIgnoreCase) Then
                    rs.Load(cmd)
                Else
                    cmd.ExecuteNonQuery()
                End If
            End Using
            Return rs
        End Function

        Public Sub BeginTrans()
            Execute("BEGIN")
        End Sub

        Public Sub CommitTrans()
            Execute("COMMIT")
        End Sub

        Public Sub RollbackTrans()
            Execute("ROLLBACK")
        End Sub
    End Class

    Public Class Field
        Private ReadOnly Row As DataRow
        Private ReadOnly Name As String

        Friend Sub New(ByVal Row As DataRow, ByVal Name As String)
            Me.Row = Row
            Me.Name = Name
        End Sub

        Public Property Value() As Object
            Get
                Return Row(Name)
            End Get
            Set(ByVal Value As Object)
                Row(Name) = Value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Holds its rows in a DataTable, so it can be bound like any list source.
    ''' </summary>
    Public Class Recordset
        Implements IListSource

        Private Rows As DataTable
        Private Position As Integer
        Private Table As String
        Private Conn As Connection
        Private Added As DataRow

        Public ReadOnly Property State() As ObjectStateEnum
            Get
                If Rows Is Nothing Then Return ObjectStateEnum.adStateClosed
                Return ObjectStateEnum.adStateOpen
            End Get
        End Property

        Friend Sub Load(ByVal cmd As SqliteCommand)
            Rows = New DataTable
            Using reader As SqliteDataReader = cmd.ExecuteReader()
                Rows.Load(reader)
            End Using
            Position = 0
        End Sub

        ''' <summary>
        ''' Source is a table name or a SELECT.
        ''' </summary>
        Public Sub Open(ByVal Source As String, ByVal ActiveConnection As Connection, ByVal CursorType As CursorTypeEnum, ByVal LockType As LockTypeEnum)
            ' CursorType and LockType are ignored and the rows are read once into memory, where
            ' ADO opens a cursor of that kind with that locking.
            Conn = ActiveConnection
            If Not Source.TrimStart().StartsWith("select", StringComparison.OrdinalIgnoreCase) Then
                Table = Source
                Source = "Select * from [" & Source & "]"
            End If
            Using cmd As New SqliteCommand(Source, Conn.Db)
                Load(cmd)
            End Using
        End Sub

        Public ReadOnly Property EOF() As Boolean
            Get
                Return Position >= Rows.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' This is always the full row count, where ADO gives -1 for the forward-only recordset
        ''' that Connection.Execute returns.
        ''' </summary>
        Public ReadOnly Property RecordCount() As Integer
            Get
                Return Rows.Rows.Count
            End Get
        End Property

        Public ReadOnly Property Fields(ByVal Name As String) As Field
            Get
                If Added IsNot Nothing Then Return New Field(Added, Name)
                Return New Field(Rows.Rows(Position), Name)
            End Get
        End Property

        ''' <summary>
        ''' Moving past the end only raises Position, where ADO raises an error once EOF is already
        ''' true.
        ''' </summary>
        Public Sub MoveNext()
            Position += 1
        End Sub

        Public Sub AddNew()
            Added = Rows.NewRow()
        End Sub

        ''' <summary>
        ''' Writes the added row with an INSERT whose values are parameters.
        ''' </summary>
        Public Sub Update()
            Dim names As New List(Of String)
            Using cmd As New SqliteCommand("", Conn.Db)
                For Each col As DataColumn In Rows.Columns
                    If Not IsDBNull(Added(col)) Then
                        names.Add(col.ColumnName)
                        cmd.Parameters.AddWithValue("@p" & names.Count, Added(col))
                    End If
                Next
                cmd.CommandText = "Insert into [" & Table & "] ([" & String.Join("], [", names) & "]) values (@p" & _
                    String.Join(", @p", Enumerable.Range(1, names.Count)) & ")"
                cmd.ExecuteNonQuery()
            End Using
            Rows.Rows.Add(Added)
            Position = Rows.Rows.Count - 1
            Added = Nothing
        End Sub

        Public Sub Close()
            Rows = Nothing
        End Sub

        Public ReadOnly Property ContainsListCollection() As Boolean Implements IListSource.ContainsListCollection
            Get
                Return False
            End Get
        End Property

        Public Function GetList() As IList Implements IListSource.GetList
            Return CType(Rows, IListSource).GetList()
        End Function
    End Class
End Namespace
