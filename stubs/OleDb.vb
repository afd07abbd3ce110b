' Stand-in for System.Data.OleDb and the Jet OLE DB provider, which this machine lacks (Mono's
' OleDb throws "OleDb is not implemented"). Compiled into the program only off Windows, where it
' takes the place of System.Data's classes of the same names. It runs the project's SQL as written
' on an SQLite file through Mono.Data.Sqlite, binding the ? placeholders in order. A database file
' that is missing is created with the schema of the same name (Database.sql) from the program's folder.
Imports System.Data.Common
Imports System.IO
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Inherits DbConnection

        Friend Inner As SqliteConnection

        Public Sub New()
        End Sub

        Public Sub New(ByVal connectionString As String)
            Me.ConnectionString = connectionString
        End Sub

        Public Overrides Property ConnectionString As String

        ''' <summary>
        ''' The Data Source of the connection string, with |DataDirectory| as the AppDomain's
        ''' "DataDirectory" data where set, else the program's folder, and with native separators.
        ''' </summary>
        Public Overrides ReadOnly Property DataSource As String
            Get
                Dim builder As New DbConnectionStringBuilder With {.ConnectionString = ConnectionString}
                Dim folder As String = If(TryCast(AppDomain.CurrentDomain.GetData("DataDirectory"), String), AppDomain.CurrentDomain.BaseDirectory)
                ' Without a Data Source key, the lookup throws, and the result is a full path. The
                ' public class gives the text as written, or an empty string.
                Return Path.GetFullPath(CStr(builder("Data Source")).Replace("|DataDirectory|", folder & "\").Replace("\"c, Path.DirectorySeparatorChar))
            End Get
        End Property

        Public Overrides ReadOnly Property Database As String
            Get
                Return DataSource
            End Get
        End Property

        Public Overrides ReadOnly Property ServerVersion As String
            Get
                ' With the connection closed, this fails on the null Inner, while the public class
                ' throws InvalidOperationException.
                Return Inner.ServerVersion
            End Get
        End Property

        Public Overrides ReadOnly Property State As ConnectionState
            Get
                Return If(Inner Is Nothing, ConnectionState.Closed, Inner.State)
            End Get
        End Property

        ''' <summary>
        ''' A second Open builds a new SQLite connection over the first, while the public class
        ''' throws InvalidOperationException on an open connection.
        ''' </summary>
        Public Overrides Sub Open()
            Dim file As String = DataSource
            Dim schema As String = Nothing
            If Not IO.File.Exists(file) Then
                schema = IO.File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, Path.ChangeExtension(Path.GetFileName(file), ".sql")))
            End If
            Inner = New SqliteConnection("Data Source=" & file)
            Inner.Open()
            If schema IsNot Nothing Then
                Using command As New SqliteCommand(schema, Inner)
                    command.ExecuteNonQuery()
                End Using
            End If
        End Sub

        Public Overrides Sub Close()
            If Inner IsNot Nothing Then Inner.Dispose()
            Inner = Nothing
        End Sub

        Public Overrides Sub ChangeDatabase(ByVal databaseName As String)
            Throw New NotSupportedException()
        End Sub

        Protected Overrides Function BeginDbTransaction(ByVal isolationLevel As IsolationLevel) As DbTransaction
            ' Returns SQLite's own transaction, not an OleDbTransaction as the public class does,
            ' and ToSqlite sets no transaction on its commands.
            Return Inner.BeginTransaction(isolationLevel)
        End Function

        Protected Overrides Function CreateDbCommand() As DbCommand
            Return New OleDbCommand("", Me)
        End Function
    End Class

    Public Class OleDbCommand
        Inherits DbCommand

        Public Sub New()
        End Sub

        Public Sub New(ByVal commandText As String, ByVal connection As OleDbConnection)
            Me.CommandText = commandText
            Me.Connection = connection
        End Sub

        Public Overrides Property CommandText As String
        ''' <summary>
        ''' The timeout starts at 0 and never reaches SQLite, while the public OleDbCommand starts
        ''' at 30 seconds and applies it.
        ''' </summary>
        Public Overrides Property CommandTimeout As Integer
        Public Overrides Property CommandType As CommandType = CommandType.Text
        Public Overrides Property DesignTimeVisible As Boolean
        Public Overrides Property UpdatedRowSource As UpdateRowSource
        Protected Overrides Property DbTransaction As DbTransaction
        Public Shadows Property Connection As OleDbConnection
        Public Shadows ReadOnly Property Parameters As New OleDbParameterCollection

        Protected Overrides Property DbConnection As DbConnection
            Get
                Return Connection
            End Get
            Set(ByVal value As DbConnection)
                Connection = CType(value, OleDbConnection)
            End Set
        End Property

        Protected Overrides ReadOnly Property DbParameterCollection As DbParameterCollection
            Get
                Return Parameters
            End Get
        End Property

        ''' <summary>
        ''' Cancel does nothing here, while the public class tries to stop a running command.
        ''' </summary>
        Public Overrides Sub Cancel()
        End Sub

        ''' <summary>
        ''' Prepare does nothing here, while the public class makes a prepared command on the data
        ''' source.
        ''' </summary>
        Public Overrides Sub Prepare()
        End Sub

        Protected Overrides Function CreateDbParameter() As DbParameter
            Return New OleDbParameter()
        End Function

        Public Overrides Function ExecuteNonQuery() As Integer
            Using command As SqliteCommand = ToSqlite()
                Return command.ExecuteNonQuery()
            End Using
        End Function

        Public Overrides Function ExecuteScalar() As Object
            Using command As SqliteCommand = ToSqlite()
                Return command.ExecuteScalar()
            End Using
        End Function

        Protected Overrides Function ExecuteDbDataReader(ByVal behavior As CommandBehavior) As DbDataReader
            Return ToSqlite().ExecuteReader(behavior)
        End Function

        ''' <summary>
        ''' The same SQL on the SQLite connection, its ? placeholders bound in order. Jet's @@IDENTITY,
        ''' the number the connection last inserted, is SQLite's last_insert_rowid().
        ''' </summary>
        Private Function ToSqlite() As SqliteCommand
            Dim command As New SqliteCommand(CommandText.Replace("@@IDENTITY", "last_insert_rowid()"), Connection.Inner)
            For Each parameter As OleDbParameter In Parameters
                command.Parameters.Add(New SqliteParameter() With {.Value = If(parameter.Value, DBNull.Value)})
            Next
            Return command
        End Function
    End Class

    Public Class OleDbParameter
        Inherits DbParameter

        Public Sub New()
        End Sub

        ''' <summary>The type is not kept: SQLite stores each value as it comes.</summary>
        Public Sub New(ByVal name As String, ByVal dataType As OleDbType, ByVal size As Integer, ByVal sourceColumn As String)
            ParameterName = name
            Me.Size = size
            Me.SourceColumn = sourceColumn
        End Sub

        Public Sub New(ByVal parameterName As String, ByVal dbType As OleDbType, ByVal size As Integer, ByVal direction As ParameterDirection, ByVal isNullable As Boolean, ByVal precision As Byte, ByVal scale As Byte, ByVal srcColumn As String, ByVal srcVersion As DataRowVersion, ByVal value As Object)
            Me.New(parameterName, dbType, size, srcColumn)
            Me.Direction = direction
            Me.IsNullable = isNullable
            SourceVersion = srcVersion
            Me.Value = value
        End Sub

        Public Overrides Property DbType As DbType = DbType.String
        Public Overrides Property Direction As ParameterDirection = ParameterDirection.Input
        Public Overrides Property IsNullable As Boolean
        Public Overrides Property ParameterName As String
        Public Overrides Property Size As Integer
        Public Overrides Property SourceColumn As String
        Public Overrides Property SourceColumnNullMapping As Boolean
        Public Overrides Property SourceVersion As DataRowVersion = DataRowVersion.Current
        Public Overrides Property Value As Object

        Public Overrides Sub ResetDbType()
        End Sub
    End Class

    Public Class OleDbParameterCollection
        Inherits DbParameterCollection

        Private ReadOnly Items As New ArrayList

        Public Overloads Function Add(ByVal value As OleDbParameter) As OleDbParameter
            Items.Add(value)
            Return value
        End Function

        ''' <summary>
        ''' Any object is accepted, while the public collection throws for null or a value that is
        ''' not an OleDbParameter.
        ''' </summary>
        Public Overrides Function Add(ByVal value As Object) As Integer
            Return Items.Add(value)
        End Function

        Public Overrides Sub AddRange(ByVal values As Array)
            Items.AddRange(values)
        End Sub

        Public Overrides ReadOnly Property Count As Integer
            Get
                Return Items.Count
            End Get
        End Property

        Public Overrides ReadOnly Property SyncRoot As Object
            Get
                Return Items.SyncRoot
            End Get
        End Property

        Public Overrides Sub Clear()
            Items.Clear()
        End Sub

        Public Overrides Function Contains(ByVal value As Object) As Boolean
            Return Items.Contains(value)
        End Function

        Public Overrides Function Contains(ByVal value As String) As Boolean
            Return IndexOf(value) >= 0
        End Function

        Public Overrides Sub CopyTo(ByVal array As Array, ByVal index As Integer)
            Items.CopyTo(array, index)
        End Sub

        Public Overrides Function GetEnumerator() As IEnumerator
            Return Items.GetEnumerator()
        End Function

        Protected Overrides Function GetParameter(ByVal index As Integer) As DbParameter
            Return CType(Items(index), DbParameter)
        End Function

        Protected Overrides Function GetParameter(ByVal parameterName As String) As DbParameter
            ' An unknown name gives index -1, so ArrayList throws ArgumentOutOfRangeException
            ' instead of the public collection's IndexOutOfRangeException.
            Return GetParameter(IndexOf(parameterName))
        End Function

        Public Overrides Function IndexOf(ByVal value As Object) As Integer
            Return Items.IndexOf(value)
        End Function

        Public Overrides Function IndexOf(ByVal parameterName As String) As Integer
            For index As Integer = 0 To Items.Count - 1
                If GetParameter(index).ParameterName = parameterName Then Return index
            Next
            Return -1
        End Function

        Public Overrides Sub Insert(ByVal index As Integer, ByVal value As Object)
            Items.Insert(index, value)
        End Sub

        Public Overrides Sub Remove(ByVal value As Object)
            Items.Remove(value)
        End Sub

        Public Overrides Sub RemoveAt(ByVal index As Integer)
            Items.RemoveAt(index)
        End Sub

        Public Overrides Sub RemoveAt(ByVal parameterName As String)
            Items.RemoveAt(IndexOf(parameterName))
        End Sub

        Protected Overrides Sub SetParameter(ByVal index As Integer, ByVal value As DbParameter)
            Items(index) = value
        End Sub

        Protected Overrides Sub SetParameter(ByVal parameterName As String, ByVal value As DbParameter)
            Items(IndexOf(parameterName)) = value
        End Sub
    End Class

    Public Class OleDbDataAdapter
        Inherits DbDataAdapter

        ''' <summary>Raised by Update after each row's command, as the real adapter does.</summary>
        Public Event RowUpdated As EventHandler(Of RowUpdatedEventArgs)

        Public Shadows Property SelectCommand As OleDbCommand
            Get
                Return CType(MyBase.SelectCommand, OleDbCommand)
            End Get
            Set(ByVal value As OleDbCommand)
                MyBase.SelectCommand = value
            End Set
        End Property

        Public Shadows Property InsertCommand As OleDbCommand
            Get
                Return CType(MyBase.InsertCommand, OleDbCommand)
            End Get
            Set(ByVal value As OleDbCommand)
                MyBase.InsertCommand = value
            End Set
        End Property

        Public Shadows Property UpdateCommand As OleDbCommand
            Get
                Return CType(MyBase.UpdateCommand, OleDbCommand)
            End Get
            Set(ByVal value As OleDbCommand)
                MyBase.UpdateCommand = value
            End Set
        End Property

        Public Shadows Property DeleteCommand As OleDbCommand
            Get
                Return CType(MyBase.DeleteCommand, OleDbCommand)
            End Get
            Set(ByVal value As OleDbCommand)
                MyBase.DeleteCommand = value
            End Set
        End Property

        Protected Overrides Sub OnRowUpdated(ByVal value As RowUpdatedEventArgs)
            RaiseEvent RowUpdated(Me, value)
        End Sub
    End Class
End Namespace
