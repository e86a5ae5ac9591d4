' Stand-in for System.Data.OleDb with the Jet engine behind it, built only where the OS is not
' Windows (Mono's OleDbConnection and OleDbParameter throw NotImplementedException). A Jet
' connection string's Data Source names a SQLite database: C:\pricebook\PRICEBOOK.mdb is the file
' pricebook/PRICEBOOK.mdb below the folder that the appSettings key DriveC names. Commands hand on
' to Mono.Data.Sqlite unchanged; only the members the project calls are here.

Namespace Global.System.Data.OleDb

    Public Enum OleDbType
        [Integer] = 3
        VarWChar = 202
    End Enum

    Public Class OleDbConnection
        Inherits Common.DbConnection

        Private sConnectionString As String = ""
        Friend Sqlite As Mono.Data.Sqlite.SqliteConnection

        Public Sub New()
        End Sub

        Public Sub New(ByVal connectionString As String)
            sConnectionString = connectionString
        End Sub

        Public Overrides Property ConnectionString() As String
            Get
                Return sConnectionString
            End Get
            Set(ByVal Value As String)
                sConnectionString = Value
            End Set
        End Property

        ''' <summary>
        ''' The SQLite file for the connection string's Data Source: the drive letter becomes the
        ''' DriveC folder (relative to the program's folder when it is not rooted).
        ''' </summary>
        Public Overrides ReadOnly Property DataSource() As String
            Get
                Dim sSource As String = ""
                For Each sPart As String In sConnectionString.Split(";"c)
                    If sPart.Trim().StartsWith("Data Source=", StringComparison.OrdinalIgnoreCase) Then sSource = sPart.Substring(sPart.IndexOf("=") + 1).Trim()
                Next
                If sSource.Length > 1 AndAlso sSource.Substring(1, 1) = ":" Then sSource = sSource.Substring(2)
                Dim sDrive As String = System.Configuration.ConfigurationManager.AppSettings("DriveC")
                Return IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, sDrive, sSource.Replace("\", "/").TrimStart("/"c))
            End Get
        End Property

        Public Overrides ReadOnly Property Database() As String
            Get
                Return DataSource
            End Get
        End Property

        Public Overrides ReadOnly Property ServerVersion() As String
            Get
                ' A fixed string here, even while the connection is closed, whereas
                ' OleDbConnection gives the provider's version and throws
                ' InvalidOperationException when closed.
                Return "SQLite"
            End Get
        End Property

        Public Overrides ReadOnly Property State() As ConnectionState
            Get
                If Sqlite Is Nothing Then Return ConnectionState.Closed
                Return Sqlite.State
            End Get
        End Property

        Public Overrides Sub Open()
            ' A missing file raises FileNotFoundException here, where Jet through OleDb raises
            ' OleDbException.
            If Not IO.File.Exists(DataSource) Then Throw New IO.FileNotFoundException("Could not find file '" & DataSource & "'.")
            Sqlite = New Mono.Data.Sqlite.SqliteConnection("Data Source=" & DataSource)
            Sqlite.Open()
        End Sub

        Public Overrides Sub Close()
            If Not Sqlite Is Nothing Then Sqlite.Close()
        End Sub

        Public Overrides Sub ChangeDatabase(ByVal databaseName As String)
            Throw New NotSupportedException()
        End Sub

        Protected Overrides Function BeginDbTransaction(ByVal isolationLevel As IsolationLevel) As Common.DbTransaction
            ' The isolation level is ignored and SQLite's default transaction is begun, and the
            ' object returned is a SQLite transaction rather than an OleDbTransaction.
            Return Sqlite.BeginTransaction()
        End Function

        Protected Overrides Function CreateDbCommand() As Common.DbCommand
            Return New OleDbCommand("", Me)
        End Function
    End Class

    Public Class OleDbCommand
        Inherits Common.DbCommand

        Private cParameters As New OleDbParameterCollection()

        Public Sub New()
        End Sub

        Public Sub New(ByVal commandText As String, ByVal connection As OleDbConnection)
            Me.CommandText = commandText
            Me.DbConnection = connection
        End Sub

        Public Overrides Property CommandText() As String = ""
        Public Overrides Property CommandTimeout() As Integer = 30
        Public Overrides Property CommandType() As CommandType = CommandType.Text
        Public Overrides Property DesignTimeVisible() As Boolean
        Public Overrides Property UpdatedRowSource() As UpdateRowSource = UpdateRowSource.Both
        Protected Overrides Property DbConnection() As Common.DbConnection
        Protected Overrides Property DbTransaction() As Common.DbTransaction

        Protected Overrides ReadOnly Property DbParameterCollection() As Common.DbParameterCollection
            Get
                Return cParameters
            End Get
        End Property

        ''' <summary>
        ''' The same text on the SQLite connection, with the parameters' values in order for its ?
        ''' markers.
        ''' </summary>
        Private Function ToSqlite() As Mono.Data.Sqlite.SqliteCommand
            Dim cmd As New Mono.Data.Sqlite.SqliteCommand(CommandText, CType(DbConnection, OleDbConnection).Sqlite)
            For Each p As Common.DbParameter In cParameters
                Dim sp As New Mono.Data.Sqlite.SqliteParameter()
                ' Only each parameter's value goes on to SQLite; its DbType and Size are dropped,
                ' whereas OleDb converts the value to the parameter's declared type.
                If p.Value Is Nothing Then sp.Value = DBNull.Value Else sp.Value = p.Value
                cmd.Parameters.Add(sp)
            Next
            Return cmd
        End Function

        Protected Overrides Function ExecuteDbDataReader(ByVal behavior As CommandBehavior) As Common.DbDataReader
            Return ToSqlite().ExecuteReader(behavior)
        End Function

        Public Overrides Function ExecuteNonQuery() As Integer
            Return ToSqlite().ExecuteNonQuery()
        End Function

        Public Overrides Function ExecuteScalar() As Object
            Return ToSqlite().ExecuteScalar()
        End Function

        ''' <summary>
        ''' Empty here, so nothing is prepared, unlike OleDbCommand, which prepares the command on
        ''' the provider.
        ''' </summary>
        Public Overrides Sub Prepare()
        End Sub

        ''' <summary>
        ''' Empty here, so nothing is cancelled, unlike OleDbCommand, which tries to cancel the
        ''' running command.
        ''' </summary>
        Public Overrides Sub Cancel()
        End Sub

        Protected Overrides Function CreateDbParameter() As Common.DbParameter
            Return New OleDbParameter()
        End Function
    End Class

    Public Class OleDbParameter
        Inherits Common.DbParameter

        Public Sub New()
        End Sub

        Public Sub New(ByVal name As String, ByVal dataType As OleDbType, ByVal size As Integer, ByVal srcColumn As String)
            ' The dataType argument is ignored, so DbType stays String, whereas OleDbParameter
            ' sets its OleDbType and matching DbType from it.
            ParameterName = name : Me.Size = size : SourceColumn = srcColumn
        End Sub

        Public Sub New(ByVal parameterName As String, ByVal dbType As OleDbType, ByVal size As Integer, ByVal direction As ParameterDirection, ByVal isNullable As Boolean, ByVal precision As Byte, ByVal scale As Byte, ByVal srcColumn As String, ByVal srcVersion As DataRowVersion, ByVal value As Object)
            Me.New(parameterName, dbType, size, srcColumn)
            Me.Direction = direction : Me.IsNullable = isNullable : SourceVersion = srcVersion : Me.Value = value
        End Sub

        Public Overrides Property DbType() As DbType = DbType.String
        Public Overrides Property Direction() As ParameterDirection = ParameterDirection.Input
        Public Overrides Property IsNullable() As Boolean
        Public Overrides Property ParameterName() As String
        Public Overrides Property Size() As Integer
        Public Overrides Property SourceColumn() As String
        Public Overrides Property SourceColumnNullMapping() As Boolean
        Public Overrides Property SourceVersion() As DataRowVersion = DataRowVersion.Current
        Public Overrides Property Value() As Object

        Public Overrides Sub ResetDbType()
            DbType = DbType.String
        End Sub
    End Class

    Public Class OleDbParameterCollection
        Inherits Common.DbParameterCollection

        Private lItems As New Collections.Generic.List(Of Common.DbParameter)

        Public Overrides ReadOnly Property Count() As Integer
            Get
                Return lItems.Count
            End Get
        End Property

        Public Overrides ReadOnly Property SyncRoot() As Object
            Get
                Return lItems
            End Get
        End Property

        Public Overrides Function Add(ByVal value As Object) As Integer
            lItems.Add(CType(value, Common.DbParameter))
            Return lItems.Count - 1
        End Function

        Public Overrides Sub AddRange(ByVal values As Array)
            For Each value As Object In values
                Add(value)
            Next
        End Sub

        Public Overrides Sub Clear()
            lItems.Clear()
        End Sub

        Public Overrides Function Contains(ByVal value As Object) As Boolean
            Return lItems.Contains(CType(value, Common.DbParameter))
        End Function

        Public Overrides Function Contains(ByVal value As String) As Boolean
            Return IndexOf(value) >= 0
        End Function

        Public Overrides Sub CopyTo(ByVal array As Array, ByVal index As Integer)
            CType(lItems, ICollection).CopyTo(array, index)
        End Sub

        Public Overrides Function GetEnumerator() As IEnumerator
            Return lItems.GetEnumerator()
        End Function

        Public Overrides Function IndexOf(ByVal value As Object) As Integer
            Return lItems.IndexOf(CType(value, Common.DbParameter))
        End Function

        Public Overrides Function IndexOf(ByVal parameterName As String) As Integer
            Return lItems.FindIndex(Function(p) p.ParameterName = parameterName)
        End Function

        Public Overrides Sub Insert(ByVal index As Integer, ByVal value As Object)
            lItems.Insert(index, CType(value, Common.DbParameter))
        End Sub

        Public Overrides Sub Remove(ByVal value As Object)
            lItems.Remove(CType(value, Common.DbParameter))
        End Sub

        Public Overrides Sub RemoveAt(ByVal index As Integer)
            lItems.RemoveAt(index)
        End Sub

        Public Overrides Sub RemoveAt(ByVal parameterName As String)
            lItems.RemoveAt(IndexOf(parameterName))
        End Sub

        Protected Overrides Function GetParameter(ByVal index As Integer) As Common.DbParameter
            Return lItems(index)
        End Function

        Protected Overrides Function GetParameter(ByVal parameterName As String) As Common.DbParameter
            Return lItems(IndexOf(parameterName))
        End Function

        Protected Overrides Sub SetParameter(ByVal index As Integer, ByVal value As Common.DbParameter)
            lItems(index) = value
        End Sub

        Protected Overrides Sub SetParameter(ByVal parameterName As String, ByVal value As Common.DbParameter)
            lItems(IndexOf(parameterName)) = value
        End Sub
    End Class

    Public Class OleDbDataAdapter
        Inherits Common.DbDataAdapter
    End Class

End Namespace
