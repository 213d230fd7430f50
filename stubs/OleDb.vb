' Stand-in for the Jet database engine (System.Data.OleDb and JRO.JetEngine), which Mono does not
' implement. It hands on to Mono.Data.Sqlite: the connection string's Data Source names an SQLite
' file (|DataDirectory| is the program's folder), Provider and the password are ignored, and "?"
' parameters bind by position.
Imports System.Data.Common
Imports System.Runtime.InteropServices
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Inherits DbConnection

        Friend Inner As New SqliteConnection
        Private _connectionString As String = ""

        Public Sub New()
        End Sub

        Public Sub New(ByVal connectionString As String)
            Me.ConnectionString = connectionString
        End Sub

        ''' <summary>
        ''' Gives the SQLite connection string for a Jet one: only its Data Source is kept.
        ''' </summary>
        Friend Shared Function ToSqlite(ByVal jet As String) As String
            For Each part As String In jet.Split(";"c)
                Dim kv() As String = part.Split(New Char() {"="c}, 2)
                If kv.Length = 2 AndAlso kv(0).Trim().ToLowerInvariant() = "data source" Then
                    Return "Data Source=" & DataFile(kv(1).Trim())
                End If
            Next
            Return ""
        End Function

        Friend Shared Function DataFile(ByVal path As String) As String
            path = path.Replace("|DataDirectory|", AppDomain.CurrentDomain.BaseDirectory)
            Return path.Replace("\"c, IO.Path.DirectorySeparatorChar)
        End Function

        Public Overrides Property ConnectionString As String
            Get
                Return _connectionString
            End Get
            Set(ByVal value As String)
                _connectionString = value
                Inner.ConnectionString = ToSqlite(value)
            End Set
        End Property

        Public Overrides Sub Open()
            Inner.Open()
        End Sub

        Public Overrides Sub Close()
            Inner.Close()
        End Sub

        Public Overrides ReadOnly Property State As ConnectionState
            Get
                Return Inner.State
            End Get
        End Property

        Public Overrides ReadOnly Property Database As String
            Get
                Return Inner.Database
            End Get
        End Property

        Public Overrides ReadOnly Property DataSource As String
            Get
                Return Inner.DataSource
            End Get
        End Property

        Public Overrides ReadOnly Property ServerVersion As String
            Get
                Return Inner.ServerVersion
            End Get
        End Property

        Public Overrides Sub ChangeDatabase(ByVal databaseName As String)
            Inner.ChangeDatabase(databaseName)
        End Sub

        Protected Overrides Function BeginDbTransaction(ByVal isolationLevel As IsolationLevel) As DbTransaction
            Return Inner.BeginTransaction(isolationLevel)
        End Function

        Protected Overrides Function CreateDbCommand() As DbCommand
            Return New OleDbCommand("", Me)
        End Function

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing Then Inner.Dispose()
            MyBase.Dispose(disposing)
        End Sub
    End Class

    Public Class OleDbParameter
        Inherits DbParameter

        Public Sub New()
        End Sub

        Public Sub New(ByVal name As String, ByVal value As Object)
            ParameterName = name
            Me.Value = value
        End Sub

        Public Overrides Property DbType As DbType = DbType.Object
        Public Overrides Property Direction As ParameterDirection = ParameterDirection.Input
        Public Overrides Property IsNullable As Boolean
        Public Overrides Property ParameterName As String = ""
        Public Overrides Property Size As Integer
        Public Overrides Property SourceColumn As String = ""
        Public Overrides Property SourceColumnNullMapping As Boolean
        Public Overrides Property SourceVersion As DataRowVersion = DataRowVersion.Current
        Public Overrides Property Value As Object

        Public Overrides Sub ResetDbType()
            DbType = DbType.Object
        End Sub
    End Class

    Public Class OleDbParameterCollection
        Inherits DbParameterCollection

        Private ReadOnly items As New List(Of DbParameter)

        Public Function AddWithValue(ByVal parameterName As String, ByVal value As Object) As OleDbParameter
            Dim p As New OleDbParameter(parameterName, value)
            items.Add(p)
            Return p
        End Function

        Public Overrides Function Add(ByVal value As Object) As Integer
            ' Takes any DbParameter, even one another collection holds; OleDbParameterCollection
            ' throws for a non-OleDbParameter or one already in another collection.
            items.Add(CType(value, DbParameter))
            Return items.Count - 1
        End Function

        Public Overrides Sub AddRange(ByVal values As Array)
            For Each v As Object In values
                Add(v)
            Next
        End Sub

        Public Overrides Sub Clear()
            items.Clear()
        End Sub

        Public Overrides Function Contains(ByVal value As Object) As Boolean
            Return items.Contains(CType(value, DbParameter))
        End Function

        Public Overrides Function Contains(ByVal value As String) As Boolean
            Return IndexOf(value) >= 0
        End Function

        Public Overrides Sub CopyTo(ByVal array As Array, ByVal index As Integer)
            CType(items, ICollection).CopyTo(array, index)
        End Sub

        Public Overrides ReadOnly Property Count As Integer
            Get
                Return items.Count
            End Get
        End Property

        Public Overrides Function GetEnumerator() As IEnumerator
            Return items.GetEnumerator()
        End Function

        Protected Overrides Function GetParameter(ByVal index As Integer) As DbParameter
            Return items(index)
        End Function

        Protected Overrides Function GetParameter(ByVal parameterName As String) As DbParameter
            ' A missing name gives IndexOf -1 and so ArgumentOutOfRangeException here and in the
            ' other name overloads, where OleDbParameterCollection throws
            ' IndexOutOfRangeException.
            Return items(IndexOf(parameterName))
        End Function

        Public Overrides Function IndexOf(ByVal value As Object) As Integer
            Return items.IndexOf(CType(value, DbParameter))
        End Function

        Public Overrides Function IndexOf(ByVal parameterName As String) As Integer
            ' Names match exactly here; OleDbParameterCollection also finds one differing only in
            ' case.
            Return items.FindIndex(Function(p) p.ParameterName = parameterName)
        End Function

        Public Overrides Sub Insert(ByVal index As Integer, ByVal value As Object)
            items.Insert(index, CType(value, DbParameter))
        End Sub

        Public Overrides Sub Remove(ByVal value As Object)
            items.Remove(CType(value, DbParameter))
        End Sub

        Public Overrides Sub RemoveAt(ByVal index As Integer)
            items.RemoveAt(index)
        End Sub

        Public Overrides Sub RemoveAt(ByVal parameterName As String)
            items.RemoveAt(IndexOf(parameterName))
        End Sub

        Protected Overrides Sub SetParameter(ByVal index As Integer, ByVal value As DbParameter)
            items(index) = value
        End Sub

        Protected Overrides Sub SetParameter(ByVal parameterName As String, ByVal value As DbParameter)
            items(IndexOf(parameterName)) = value
        End Sub

        Public Overrides ReadOnly Property SyncRoot As Object
            Get
                Return items
            End Get
        End Property
    End Class

    Public Class OleDbCommand
        Inherits DbCommand

        Private ReadOnly _parameters As New OleDbParameterCollection
        Private ReadOnly inner As New SqliteCommand

        Public Sub New()
        End Sub

        Public Sub New(ByVal cmdText As String, ByVal connection As OleDbConnection)
            CommandText = cmdText
            Me.Connection = connection
        End Sub

        Public Overrides Property CommandText As String = ""
        ''' <summary>
        ''' CommandTimeout, CommandType and DbTransaction are kept but never reach the SQLite
        ''' command, so, unlike OleDbCommand, a timeout or stored-procedure type has no effect.
        ''' </summary>
        Public Overrides Property CommandTimeout As Integer = 30
        Public Overrides Property CommandType As CommandType = CommandType.Text
        Public Overrides Property DesignTimeVisible As Boolean
        Public Overrides Property UpdatedRowSource As UpdateRowSource
        Public Shadows Property Connection As OleDbConnection

        Public Shadows ReadOnly Property Parameters As OleDbParameterCollection
            Get
                Return _parameters
            End Get
        End Property

        ''' <summary>
        ''' Copies the text and the parameters, in order and without names, to the SQLite command.
        ''' </summary>
        Friend Function Prepared() As SqliteCommand
            inner.CommandText = CommandText
            ' With no Connection this throws NullReferenceException, where OleDbCommand throws
            ' InvalidOperationException.
            inner.Connection = Connection.Inner
            inner.Parameters.Clear()
            For Each p As DbParameter In _parameters
                ' Only Value goes across, DbType, Size and Direction being dropped, and Nothing is
                ' sent as NULL, whereas OleDb fails a command whose parameter Value is Nothing.
                inner.Parameters.Add(New SqliteParameter() With {.Value = If(p.Value, DBNull.Value)})
            Next
            Return inner
        End Function

        Public Shadows Function ExecuteReader() As OleDbDataReader
            Return New OleDbDataReader(Prepared().ExecuteReader())
        End Function

        Public Overrides Function ExecuteNonQuery() As Integer
            Return Prepared().ExecuteNonQuery()
        End Function

        Public Overrides Function ExecuteScalar() As Object
            Return Prepared().ExecuteScalar()
        End Function

        Protected Overrides Function ExecuteDbDataReader(ByVal behavior As CommandBehavior) As DbDataReader
            Return Prepared().ExecuteReader(behavior)
        End Function

        Protected Overrides Function CreateDbParameter() As DbParameter
            Return New OleDbParameter()
        End Function

        Protected Overrides ReadOnly Property DbParameterCollection As DbParameterCollection
            Get
                Return _parameters
            End Get
        End Property

        Protected Overrides Property DbConnection As DbConnection
            Get
                Return Connection
            End Get
            Set(ByVal value As DbConnection)
                Connection = CType(value, OleDbConnection)
            End Set
        End Property

        ''' <summary>
        ''' Not checked; OleDbCommand throws when its connection has a pending transaction the
        ''' command does not carry.
        ''' </summary>
        Protected Overrides Property DbTransaction As DbTransaction

        Public Overrides Sub Cancel()
            inner.Cancel()
        End Sub

        ''' <summary>
        ''' Does nothing, unlike OleDbCommand.Prepare, which throws when the connection is not open.
        ''' </summary>
        Public Overrides Sub Prepare()
        End Sub
    End Class

    Public Class OleDbDataReader
        Private ReadOnly inner As SqliteDataReader

        Friend Sub New(ByVal reader As SqliteDataReader)
            inner = reader
        End Sub

        Public Function Read() As Boolean
            Return inner.Read()
        End Function

        Default Public ReadOnly Property Item(ByVal ordinal As Integer) As Object
            Get
                Return inner(ordinal)
            End Get
        End Property

        Public Sub Close()
            inner.Close()
        End Sub
    End Class

    Public Class OleDbDataAdapter
        Friend ReadOnly Inner As SqliteDataAdapter

        Public Sub New(ByVal selectCommand As OleDbCommand)
            ' The SQLite command is taken once here, so later changes to the OleDbCommand's text
            ' or parameters do not reach Fill, unlike OleDbDataAdapter.
            Inner = New SqliteDataAdapter(selectCommand.Prepared())
        End Sub

        Public Function Fill(ByVal dataTable As DataTable) As Integer
            Return Inner.Fill(dataTable)
        End Function

        Public Function Update(ByVal dataTable As DataTable) As Integer
            Return Inner.Update(dataTable)
        End Function
    End Class

    Public Class OleDbCommandBuilder
        Private ReadOnly inner As SqliteCommandBuilder

        Public Sub New(ByVal adapter As OleDbDataAdapter)
            inner = New SqliteCommandBuilder(adapter.Inner)
        End Sub
    End Class

End Namespace

Namespace Global.JRO

    ''' <summary>
    ''' Compacts a database into a new file: SQLite's VACUUM INTO the destination's Data Source.
    ''' </summary>
    <ComVisible(True), ProgId("JRO.JetEngine")>
    Public Class JetEngine
        Public Sub CompactDatabase(ByVal sourceConnection As String, ByVal destConnection As String)
            Dim dest As String = System.Data.OleDb.OleDbConnection.ToSqlite(destConnection).Substring("Data Source=".Length)
            Using con As New SqliteConnection(System.Data.OleDb.OleDbConnection.ToSqlite(sourceConnection))
                con.Open()
                Using cmd As New SqliteCommand("VACUUM INTO ?", con)
                    cmd.Parameters.Add(New SqliteParameter() With {.Value = dest})
                    cmd.ExecuteNonQuery()
                End Using
            End Using
        End Sub
    End Class

End Namespace
