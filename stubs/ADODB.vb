' Stand-in for ADODB (ActiveX Data Objects, a COM library not to be had here): the Connection,
' Recordset and Field members that the forms call, reading and writing through the OleDb
' stand-in's SQLite connection. A recordset holds the rows of its query with the first one
' current; AddNew makes a new row current, and Update writes the changed rows back. As in ADO,
' opening a connection or recordset that is already open raises an error, and State is 1 while
' it is open.
Imports Mono.Data.Sqlite

Namespace Global.ADODB

    Public Enum CursorTypeEnum
        adOpenForwardOnly = 0
        adOpenKeyset = 1
        adOpenDynamic = 2
        adOpenStatic = 3
    End Enum

    Public Enum LockTypeEnum
        adLockReadOnly = 1
        adLockPessimistic = 2
        adLockOptimistic = 3
        adLockBatchOptimistic = 4
    End Enum

    Public Class Connection
        Friend Database As OleDb.OleDbConnection

        Public Sub Open(ByVal connectionString As String)
            If State = 1 Then Throw New InvalidOperationException("Operation is not allowed when the object is open.")
            Database = New OleDb.OleDbConnection(connectionString)
            Database.Open()
        End Sub

        Public Sub Close()
            Database.Close()
        End Sub

        Public ReadOnly Property State() As Integer
            Get
                Return If(Database IsNot Nothing AndAlso Database.State = ConnectionState.Open, 1, 0)
            End Get
        End Property
    End Class

    Public Class Field
        Private ReadOnly row As DataRow
        Private ReadOnly name As String

        Friend Sub New(ByVal row As DataRow, ByVal name As String)
            Me.row = row
            Me.name = name
        End Sub

        Public Property Value() As Object
            Get
                Return row(name)
            End Get
            Set(ByVal newValue As Object)
                row(name) = If(newValue Is Nothing, DBNull.Value, newValue)
            End Set
        End Property
    End Class

    Public Class Recordset
        Private adapter As SqliteDataAdapter
        Private rows As DataTable
        Private current As DataRow

        Public Sub Open(ByVal source As String, ByVal activeConnection As Connection, ByVal cursorType As CursorTypeEnum, ByVal lockType As LockTypeEnum)
            If State = 1 Then Throw New InvalidOperationException("Operation is not allowed when the object is open.")
            adapter = New SqliteDataAdapter(source, activeConnection.Database.Inner)
            Dim builder As New SqliteCommandBuilder(adapter)
            rows = New DataTable
            adapter.Fill(rows)
            current = If(rows.Rows.Count > 0, rows.Rows(0), Nothing)
        End Sub

        Default Public ReadOnly Property Item(ByVal name As String) As Field
            Get
                Return Fields(name)
            End Get
        End Property

        Public ReadOnly Property Fields(ByVal name As String) As Field
            Get
                Return New Field(current, name)
            End Get
        End Property

        Public Sub AddNew()
            current = rows.NewRow()
            rows.Rows.Add(current)
        End Sub

        Public Sub Update()
            adapter.Update(rows)
        End Sub

        ' Drops the changes and the added row that Update has not written.
        Public Sub CancelUpdate()
            rows.RejectChanges()
            current = If(rows.Rows.Count > 0, rows.Rows(0), Nothing)
        End Sub

        Public ReadOnly Property State() As Integer
            Get
                Return If(rows Is Nothing, 0, 1)
            End Get
        End Property

        Public Sub Close()
            adapter.Dispose()
            rows = Nothing
            current = Nothing
        End Sub
    End Class

End Namespace
