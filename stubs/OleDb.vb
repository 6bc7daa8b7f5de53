' Stand-in for System.Data.OleDb and the Jet provider, which Mono does not have. Only the classes
' and members the program calls are here. They do the work on SQLite through Mono.Data.Sqlite: the
' .mdb named in Data Source is an SQLite file of that name, created from the schema 誰でも帳簿ミニ.sql
' when it does not exist yet. Commands keep their Jet SQL with ? parameters, which SQLite also takes.
Namespace Global.System.Data.OleDb

    Public Enum OleDbType
        [Integer] = 3
        VarWChar = 202
    End Enum

    Public Class OleDbConnection
        Implements IDisposable

        Private _inner As Mono.Data.Sqlite.SqliteConnection

        Public Property ConnectionString As String

        Public ReadOnly Property State As ConnectionState
            Get
                If _inner Is Nothing Then Return ConnectionState.Closed
                Return _inner.State
            End Get
        End Property

        Friend ReadOnly Property Inner As Mono.Data.Sqlite.SqliteConnection
            Get
                Return _inner
            End Get
        End Property

        Public Sub Open()
            Dim builder As New Common.DbConnectionStringBuilder()
            builder.ConnectionString = ConnectionString
            Dim file As String = builder("Data Source")
            Dim isNew As Boolean = Not IO.File.Exists(file)
            _inner = New Mono.Data.Sqlite.SqliteConnection("Data Source=" & file)
            _inner.Open()
            If isNew Then
                Using reader As New IO.StreamReader(GetType(OleDbConnection).Assembly.GetManifestResourceStream("誰でも帳簿ミニ.sql"))
                    Using create As New Mono.Data.Sqlite.SqliteCommand(reader.ReadToEnd(), _inner)
                        create.ExecuteNonQuery()
                    End Using
                End Using
            End If
        End Sub

        Public Sub Close()
            If _inner IsNot Nothing Then _inner.Dispose()
            _inner = Nothing
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            Close()
        End Sub
    End Class

    ' The TableAdapters bind parameters by SourceColumn, in order; the name and size are not used.
    Public Class OleDbParameter
        Public Property OleDbType As OleDbType
        Public Property SourceColumn As String
        Public Property SourceVersion As DataRowVersion = DataRowVersion.Current

        Public Sub New(ByVal name As String, ByVal dataType As OleDbType, ByVal size As Integer, ByVal sourceColumn As String)
            Me.OleDbType = dataType
            Me.SourceColumn = sourceColumn
        End Sub
    End Class

    Public Class OleDbParameterCollection
        Inherits Collections.ObjectModel.Collection(Of OleDbParameter)
    End Class

    Public Class OleDbCommand

        Public Property Connection As OleDbConnection
        Public Property CommandText As String
        Public ReadOnly Property Parameters As New OleDbParameterCollection

        ' The same command on the connection's SQLite file; ? parameters are bound in order.
        Friend Function ToSqlite() As Mono.Data.Sqlite.SqliteCommand
            Dim command As New Mono.Data.Sqlite.SqliteCommand(CommandText, Connection.Inner)
            For Each p As OleDbParameter In Parameters
                Dim q As New Mono.Data.Sqlite.SqliteParameter()
                q.DbType = If(p.OleDbType = OleDbType.Integer, DbType.Int32, DbType.String)
                q.SourceColumn = p.SourceColumn
                q.SourceVersion = p.SourceVersion
                command.Parameters.Add(q)
            Next
            Return command
        End Function

        Public Function ExecuteNonQuery() As Integer
            Using command As Mono.Data.Sqlite.SqliteCommand = ToSqlite()
                Return command.ExecuteNonQuery()
            End Using
        End Function
    End Class

    Public Class OleDbDataAdapter
        Inherits ComponentModel.Component

        Public Property SelectCommand As OleDbCommand
        Public Property InsertCommand As OleDbCommand
        Public Property UpdateCommand As OleDbCommand
        Public Property DeleteCommand As OleDbCommand

        ' Like a DbDataAdapter, opens a closed connection for the call and closes it again.
        Private Function WithConnection(ByVal connection As OleDbConnection, ByVal work As Func(Of Integer)) As Integer
            Dim wasClosed As Boolean = connection.State = ConnectionState.Closed
            If wasClosed Then connection.Open()
            Try
                Return work()
            Finally
                If wasClosed Then connection.Close()
            End Try
        End Function

        Public Function Fill(ByVal dataTable As DataTable) As Integer
            Return WithConnection(SelectCommand.Connection,
                Function()
                    Using adapter As New Mono.Data.Sqlite.SqliteDataAdapter(SelectCommand.ToSqlite())
                        Return adapter.Fill(dataTable)
                    End Using
                End Function)
        End Function

        Public Function Update(ByVal dataTable As DataTable) As Integer
            Return WithConnection(InsertCommand.Connection,
                Function()
                    Using adapter As New Mono.Data.Sqlite.SqliteDataAdapter()
                        adapter.InsertCommand = InsertCommand.ToSqlite()
                        adapter.UpdateCommand = UpdateCommand.ToSqlite()
                        adapter.DeleteCommand = DeleteCommand.ToSqlite()
                        Return adapter.Update(dataTable)
                    End Using
                End Function)
        End Function
    End Class

End Namespace
