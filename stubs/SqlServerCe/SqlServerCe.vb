' Stand-in for SQL Server Compact (System.Data.SqlServerCe): not served and Windows only.
' It holds only the members that the table adapter calls and hands the real work on to
' SQLite through Mono.Data.Sqlite, whose classes are sealed and therefore wrapped here.
Imports System.IO
Imports Mono.Data.Sqlite

Namespace System.Data.SqlServerCe

    Public Class SqlCeConnection
        Inherits DbConnection

        Friend ReadOnly Inner As New SqliteConnection()
        Private _connectionString As String = ""

        ' "Data Source=|DataDirectory|\MyDatabase.sdf": |DataDirectory| is the AppDomain's
        ' DataDirectory, else the program's folder. Like SQL Server Compact, a missing file is an error.
        Public Overrides Property ConnectionString As String
            Get
                Return _connectionString
            End Get
            Set(value As String)
                _connectionString = value
                Dim teile As New DbConnectionStringBuilder()
                teile.ConnectionString = value
                Dim ordner As String = TryCast(AppDomain.CurrentDomain.GetData("DataDirectory"), String)
                If String.IsNullOrEmpty(ordner) Then ordner = AppDomain.CurrentDomain.BaseDirectory
                Dim datei As String = CStr(teile("Data Source")).Replace("|DataDirectory|", ordner & "\")
                datei = Path.GetFullPath(datei.Replace("\"c, Path.DirectorySeparatorChar))
                Inner.ConnectionString = "Data Source=" & datei & ";FailIfMissing=True"
            End Set
        End Property

        Public Overrides ReadOnly Property State As ConnectionState
            Get
                Return Inner.State
            End Get
        End Property

        Public Overrides Sub Open()
            Inner.Open()
        End Sub

        Public Overrides Sub Close()
            Inner.Close()
        End Sub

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

        Public Overrides Sub ChangeDatabase(databaseName As String)
            Inner.ChangeDatabase(databaseName)
        End Sub

        ''' <summary>
        ''' In this stub the isolation level asked for is ignored, and SQLite begins a transaction
        ''' at its own default level. SQL Server Compact instead starts the transaction at the
        ''' requested level.
        ''' </summary>
        Protected Overrides Function BeginDbTransaction(isolationLevel As IsolationLevel) As DbTransaction
            Return New SqlCeTransaction(Me, Inner.BeginTransaction())
        End Function

        Protected Overrides Function CreateDbCommand() As DbCommand
            Return New SqlCeCommand() With {.Connection = Me}
        End Function
    End Class

    Public Class SqlCeTransaction
        Inherits DbTransaction

        Friend ReadOnly Inner As SqliteTransaction
        Private ReadOnly _connection As SqlCeConnection

        Friend Sub New(connection As SqlCeConnection, inner As SqliteTransaction)
            _connection = connection
            Me.Inner = inner
        End Sub

        Public Overrides Sub Commit()
            Inner.Commit()
        End Sub

        Public Overrides Sub Rollback()
            Inner.Rollback()
        End Sub

        Public Overrides ReadOnly Property IsolationLevel As IsolationLevel
            Get
                Return Inner.IsolationLevel
            End Get
        End Property

        Protected Overrides ReadOnly Property DbConnection As DbConnection
            Get
                Return _connection
            End Get
        End Property
    End Class

    Public Class SqlCeCommand
        Inherits DbCommand

        Private _connection As SqlCeConnection
        Private _transaction As SqlCeTransaction
        Private ReadOnly _parameters As New SqlCeParameterCollection()

        Public Overrides Property CommandText As String = ""
        Public Overrides Property CommandTimeout As Integer
        Public Overrides Property CommandType As CommandType = CommandType.Text
        Public Overrides Property DesignTimeVisible As Boolean
        Public Overrides Property UpdatedRowSource As UpdateRowSource = UpdateRowSource.None

        Public Shadows Property Connection As SqlCeConnection
            Get
                Return _connection
            End Get
            Set(value As SqlCeConnection)
                _connection = value
            End Set
        End Property

        Public Shadows Property Transaction As SqlCeTransaction
            Get
                Return _transaction
            End Get
            Set(value As SqlCeTransaction)
                _transaction = value
            End Set
        End Property

        Public Shadows ReadOnly Property Parameters As SqlCeParameterCollection
            Get
                Return _parameters
            End Get
        End Property

        Protected Overrides Property DbConnection As DbConnection
            Get
                Return _connection
            End Get
            Set(value As DbConnection)
                _connection = CType(value, SqlCeConnection)
            End Set
        End Property

        Protected Overrides Property DbTransaction As DbTransaction
            Get
                Return _transaction
            End Get
            Set(value As DbTransaction)
                _transaction = CType(value, SqlCeTransaction)
            End Set
        End Property

        Protected Overrides ReadOnly Property DbParameterCollection As DbParameterCollection
            Get
                Return _parameters
            End Get
        End Property

        ' The same statement and values as a SQLite command on the wrapped connection.
        Private Function SqliteBefehl() As SqliteCommand
            Dim befehl As New SqliteCommand(CommandText, _connection.Inner)
            If _transaction IsNot Nothing Then befehl.Transaction = _transaction.Inner
            For Each parameter As SqlCeParameter In _parameters
                ' Only each parameter's name and value reach SQLite here, with Nothing sent as
                ' DBNull. DbType, Size and Direction are dropped, while SQL Server Compact applies
                ' them when it runs the statement.
                befehl.Parameters.Add(New SqliteParameter(parameter.ParameterName, If(parameter.Value, DBNull.Value)))
            Next
            Return befehl
        End Function

        Public Overrides Function ExecuteNonQuery() As Integer
            Return SqliteBefehl().ExecuteNonQuery()
        End Function

        Public Overrides Function ExecuteScalar() As Object
            Return SqliteBefehl().ExecuteScalar()
        End Function

        Protected Overrides Function ExecuteDbDataReader(behavior As CommandBehavior) As DbDataReader
            Return SqliteBefehl().ExecuteReader(behavior)
        End Function

        Public Overrides Sub Cancel()
        End Sub

        ''' <summary>
        ''' Prepare does nothing in this stub, whereas SQL Server Compact builds a prepared version
        ''' of the command on the connection.
        ''' </summary>
        Public Overrides Sub Prepare()
        End Sub

        Protected Overrides Function CreateDbParameter() As DbParameter
            Return New SqlCeParameter()
        End Function
    End Class

    Public Class SqlCeParameter
        Inherits DbParameter

        Public Sub New()
        End Sub

        ''' <summary>
        ''' This stub drops dbType, precision and scale, so DbType stays String. The SQL Server
        ''' Compact constructor keeps all three on the parameter.
        ''' </summary>
        Public Sub New(parameterName As String, dbType As SqlDbType, size As Integer, direction As ParameterDirection, isNullable As Boolean,
                       precision As Byte, scale As Byte, sourceColumn As String, sourceVersion As DataRowVersion, value As Object)
            Me.ParameterName = parameterName
            Me.Size = size
            Me.Direction = direction
            Me.IsNullable = isNullable
            Me.SourceColumn = sourceColumn
            Me.SourceVersion = sourceVersion
            Me.Value = value
        End Sub

        Public Overrides Property DbType As DbType = DbType.String
        Public Overrides Property Direction As ParameterDirection = ParameterDirection.Input
        Public Overrides Property IsNullable As Boolean
        Public Overrides Property ParameterName As String = ""
        Public Overrides Property Size As Integer
        Public Overrides Property SourceColumn As String = ""
        Public Overrides Property SourceColumnNullMapping As Boolean
        Public Overrides Property SourceVersion As DataRowVersion = DataRowVersion.Current
        Public Overrides Property Value As Object

        Public Overrides Sub ResetDbType()
            DbType = DbType.String
        End Sub
    End Class

    Public Class SqlCeParameterCollection
        Inherits DbParameterCollection

        Private ReadOnly _liste As New List(Of SqlCeParameter)

        Public Overrides ReadOnly Property Count As Integer
            Get
                Return _liste.Count
            End Get
        End Property

        Public Overrides ReadOnly Property SyncRoot As Object
            Get
                Return _liste
            End Get
        End Property

        Public Overrides ReadOnly Property IsFixedSize As Boolean
            Get
                Return False
            End Get
        End Property

        Public Overrides ReadOnly Property IsReadOnly As Boolean
            Get
                Return False
            End Get
        End Property

        Public Overrides ReadOnly Property IsSynchronized As Boolean
            Get
                Return False
            End Get
        End Property

        Public Overrides Function Add(value As Object) As Integer
            _liste.Add(CType(value, SqlCeParameter))
            Return _liste.Count - 1
        End Function

        Public Overrides Sub AddRange(values As Array)
            For Each wert As Object In values
                Add(wert)
            Next
        End Sub

        Public Overrides Sub Clear()
            _liste.Clear()
        End Sub

        Public Overrides Function Contains(value As Object) As Boolean
            Return _liste.Contains(TryCast(value, SqlCeParameter))
        End Function

        Public Overrides Function Contains(value As String) As Boolean
            Return IndexOf(value) >= 0
        End Function

        Public Overrides Sub CopyTo(array As Array, index As Integer)
            CType(_liste, ICollection).CopyTo(array, index)
        End Sub

        Public Overrides Function GetEnumerator() As IEnumerator
            Return _liste.GetEnumerator()
        End Function

        Public Overrides Function IndexOf(value As Object) As Integer
            Return _liste.IndexOf(TryCast(value, SqlCeParameter))
        End Function

        Public Overrides Function IndexOf(parameterName As String) As Integer
            Return _liste.FindIndex(Function(p) String.Equals(p.ParameterName, parameterName, StringComparison.OrdinalIgnoreCase))
        End Function

        Public Overrides Sub Insert(index As Integer, value As Object)
            _liste.Insert(index, CType(value, SqlCeParameter))
        End Sub

        Public Overrides Sub Remove(value As Object)
            _liste.Remove(CType(value, SqlCeParameter))
        End Sub

        Public Overrides Sub RemoveAt(index As Integer)
            _liste.RemoveAt(index)
        End Sub

        Public Overrides Sub RemoveAt(parameterName As String)
            _liste.RemoveAt(IndexOf(parameterName))
        End Sub

        Protected Overrides Function GetParameter(index As Integer) As DbParameter
            Return _liste(index)
        End Function

        Protected Overrides Function GetParameter(parameterName As String) As DbParameter
            Return _liste(IndexOf(parameterName))
        End Function

        Protected Overrides Sub SetParameter(index As Integer, value As DbParameter)
            _liste(index) = CType(value, SqlCeParameter)
        End Sub

        Protected Overrides Sub SetParameter(parameterName As String, value As DbParameter)
            _liste(IndexOf(parameterName)) = CType(value, SqlCeParameter)
        End Sub
    End Class

    Public Class SqlCeDataAdapter
        Inherits DbDataAdapter

        Public Shadows Property SelectCommand As SqlCeCommand
            Get
                Return CType(MyBase.SelectCommand, SqlCeCommand)
            End Get
            Set(value As SqlCeCommand)
                MyBase.SelectCommand = value
            End Set
        End Property

        Public Shadows Property InsertCommand As SqlCeCommand
            Get
                Return CType(MyBase.InsertCommand, SqlCeCommand)
            End Get
            Set(value As SqlCeCommand)
                MyBase.InsertCommand = value
            End Set
        End Property

        Public Shadows Property UpdateCommand As SqlCeCommand
            Get
                Return CType(MyBase.UpdateCommand, SqlCeCommand)
            End Get
            Set(value As SqlCeCommand)
                MyBase.UpdateCommand = value
            End Set
        End Property

        Public Shadows Property DeleteCommand As SqlCeCommand
            Get
                Return CType(MyBase.DeleteCommand, SqlCeCommand)
            End Get
            Set(value As SqlCeCommand)
                MyBase.DeleteCommand = value
            End Set
        End Property

        ' After an INSERT the row takes the identity that the database gave it.
        Protected Overrides Sub OnRowUpdated(value As RowUpdatedEventArgs)
            Dim schlüssel As DataColumn() = value.Row.Table.PrimaryKey
            If value.StatementType = StatementType.Insert AndAlso value.Status = UpdateStatus.Continue _
                    AndAlso schlüssel.Length = 1 AndAlso schlüssel(0).AutoIncrement Then
                Dim abfrage As New SqliteCommand("SELECT last_insert_rowid()", CType(value.Command, SqlCeCommand).Connection.Inner)
                value.Row(schlüssel(0)) = abfrage.ExecuteScalar()
            End If
            MyBase.OnRowUpdated(value)
        End Sub
    End Class

End Namespace
