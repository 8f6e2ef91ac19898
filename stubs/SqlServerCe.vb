' Stand-in for System.Data.SqlServerCe (SQL Server Compact), which no registry serves here.
' It holds only the classes and members that the program calls and hands the work on to SQLite
' through Mono.Data.Sqlite. The SQL that the program sends is turned into SQLite's dialect on the
' way: TOP(n), N'...', CONVERT(DATETIME, '...', 102), IDENTITY columns, and "/" dividing as
' SQL Server Compact divides the program's decimal quantities. The password is not applied: SQLite
' here has no encryption.
Imports System.Data
Imports System.Data.Common
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Namespace System.Data.SqlServerCe

    Public Class SqlCeEngine
        Private ReadOnly sConnect As String

        Public Sub New(ByVal connectionString As String)
            sConnect = connectionString
        End Sub

        Public Sub CreateDatabase()
            SqliteConnection.CreateFile(New SqlCeConnection(sConnect).DataSource)
        End Sub
    End Class

    Public Class SqlCeConnection
        Inherits DbConnection

        Friend ReadOnly Inner As New SqliteConnection()
        Private sConnect As String = ""

        Public Sub New()
        End Sub

        Public Sub New(ByVal connectionString As String)
            Me.ConnectionString = connectionString
        End Sub

        Public Overrides Property ConnectionString As String
            Get
                Return sConnect
            End Get
            Set(ByVal value As String)
                sConnect = value
                Inner.ConnectionString = "Data Source=" & DataSource & ";Version=3"
            End Set
        End Property

        Public Overrides ReadOnly Property DataSource As String
            Get
                Dim b As New DbConnectionStringBuilder With {.ConnectionString = sConnect}
                Return If(b.ContainsKey("Data Source"), b("Data Source").ToString, "")
            End Get
        End Property

        Public Overrides ReadOnly Property Database As String
            Get
                Return DataSource
            End Get
        End Property

        Public Overrides ReadOnly Property ServerVersion As String
            Get
                Return Inner.ServerVersion
            End Get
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

        Public Overrides Sub ChangeDatabase(ByVal databaseName As String)
            Throw New NotSupportedException()
        End Sub

        Public Shadows Function BeginTransaction() As SqlCeTransaction
            Return New SqlCeTransaction(Me, Inner.BeginTransaction())
        End Function

        Protected Overrides Function BeginDbTransaction(ByVal isolationLevel As IsolationLevel) As DbTransaction
            Return BeginTransaction()
        End Function

        Protected Overrides Function CreateDbCommand() As DbCommand
            Return New SqlCeCommand() With {.Connection = Me}
        End Function
    End Class

    Public Class SqlCeTransaction
        Inherits DbTransaction

        Friend ReadOnly Inner As SqliteTransaction
        Private ReadOnly cn As SqlCeConnection

        Friend Sub New(ByVal connection As SqlCeConnection, ByVal transaction As SqliteTransaction)
            cn = connection
            Inner = transaction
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
                Return cn
            End Get
        End Property
    End Class

    Public Class SqlCeCommand
        Inherits DbCommand

        Friend ReadOnly Inner As New SqliteCommand()
        Private cn As SqlCeConnection
        Private tr As SqlCeTransaction

        Public Overrides Property CommandText As String = ""
        Public Overrides Property CommandTimeout As Integer
        Public Overrides Property CommandType As CommandType = CommandType.Text
        Public Overrides Property DesignTimeVisible As Boolean
        Public Overrides Property UpdatedRowSource As UpdateRowSource

        Public Shadows Property Connection As SqlCeConnection
            Get
                Return cn
            End Get
            Set(ByVal value As SqlCeConnection)
                cn = value
            End Set
        End Property

        Public Shadows Property Transaction As SqlCeTransaction
            Get
                Return tr
            End Get
            Set(ByVal value As SqlCeTransaction)
                tr = value
            End Set
        End Property

        Protected Overrides Property DbConnection As DbConnection
            Get
                Return cn
            End Get
            Set(ByVal value As DbConnection)
                cn = value
            End Set
        End Property

        Protected Overrides Property DbTransaction As DbTransaction
            Get
                Return tr
            End Get
            Set(ByVal value As DbTransaction)
                tr = value
            End Set
        End Property

        Protected Overrides ReadOnly Property DbParameterCollection As DbParameterCollection
            Get
                Return Inner.Parameters
            End Get
        End Property

        Protected Overrides Function CreateDbParameter() As DbParameter
            Return Inner.CreateParameter()
        End Function

        ''' <summary>Readies the SQLite command: this command's text in SQLite's dialect, on its connection.</summary>
        Friend Function Prepared() As SqliteCommand
            Inner.Connection = cn.Inner
            Inner.CommandText = Translate(CommandText)
            Return Inner
        End Function

        Protected Overrides Function ExecuteDbDataReader(ByVal behavior As CommandBehavior) As DbDataReader
            Return Prepared().ExecuteReader(behavior)
        End Function

        Public Overrides Function ExecuteNonQuery() As Integer
            Return Prepared().ExecuteNonQuery()
        End Function

        Public Overrides Function ExecuteScalar() As Object
            Return Prepared().ExecuteScalar()
        End Function

        Public Overrides Sub Prepare()
        End Sub

        Public Overrides Sub Cancel()
            Inner.Cancel()
        End Sub

        ''' <summary>
        ''' SQL Server Compact's dialect as the program writes it, in SQLite's. String literals are
        ''' left as they are; outside them N'...' loses its N, TOP(n) becomes a closing LIMIT n,
        ''' "int IDENTITY(a,b) PRIMARY KEY" becomes SQLite's AUTOINCREMENT key, which like SQL Server
        ''' Compact never hands out a deleted row's value again, and a division is made decimal.
        ''' </summary>
        Public Shared Function Translate(ByVal sql As String) As String
            sql = Regex.Replace(sql, "CONVERT\s*\(\s*DATETIME\s*,\s*('[^']*')\s*,\s*\d+\s*\)", "$1", RegexOptions.IgnoreCase)
            Dim parts() As String = Regex.Split(sql, "('(?:[^']|'')*')")
            Dim sLimit As String = ""
            For i As Integer = 0 To parts.Length - 1 Step 2
                Dim s As String = parts(i)
                If i + 1 < parts.Length Then s = Regex.Replace(s, "(?<![\w])N$", "", RegexOptions.IgnoreCase)
                s = Regex.Replace(s, "\bTOP\s*\(\s*(\d+)\s*\)", Function(m)
                                                                     sLimit = " LIMIT " & m.Groups(1).Value
                                                                     Return ""
                                                                 End Function, RegexOptions.IgnoreCase)
                s = Regex.Replace(s, "\bint\s+IDENTITY\s*\(\s*\d+\s*,\s*\d+\s*\)\s+PRIMARY\s+KEY", "INTEGER PRIMARY KEY AUTOINCREMENT", RegexOptions.IgnoreCase)
                parts(i) = s.Replace("/", " * 1.0 /")
            Next
            Return String.Concat(parts) & sLimit
        End Function
    End Class

    Public Class SqlCeDataAdapter
        Inherits DbDataAdapter

        Friend Builder As SqlCeCommandBuilder

        ''' <summary>
        ''' Writes the rows' changes through the commands that SQLite's command builder makes from
        ''' the select command, as SQL Server Compact's builder does; without a builder, as a plain
        ''' adapter does.
        ''' </summary>
        Protected Overrides Function Update(ByVal dataRows() As DataRow, ByVal tableMapping As DataTableMapping) As Integer
            If Builder Is Nothing Then Return MyBase.Update(dataRows, tableMapping)
            Using da As New SqliteDataAdapter(CType(SelectCommand, SqlCeCommand).Prepared())
                Using cb As New SqliteCommandBuilder(da)
                    Return da.Update(dataRows)
                End Using
            End Using
        End Function
    End Class

    Public Class SqlCeCommandBuilder
        Private da As SqlCeDataAdapter

        Public Property DataAdapter As SqlCeDataAdapter
            Get
                Return da
            End Get
            Set(ByVal value As SqlCeDataAdapter)
                If da IsNot Nothing Then da.Builder = Nothing
                da = value
                If da IsNot Nothing Then da.Builder = Me
            End Set
        End Property

        ''' <summary>The update commands are made afresh from the select command at each update, so no schema is kept to refresh.</summary>
        Public Sub RefreshSchema()
        End Sub
    End Class

End Namespace
