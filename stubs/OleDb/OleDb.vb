' Stands in for System.Data.OleDb over the Access engine (Provider=Microsoft.Ace.OLEDB.12.0):
' OleDbConnection, OleDbCommand, its OleDbParameterCollection, OleDbDataAdapter and OleDbException, with
' the members the data layer calls. Mono's own System.Data.OleDb throws "OleDb is not implemented", so
' these types are compiled into PrjCapaDatos (Friend), where they take its place. The work is handed
' to SQLite through Mono.Data.Sqlite: the connection string's Data Source names the database file
' ("\" read as "/", Provider ignored; the file must exist). A StoredProcedure command runs the saved
' query of that name, which the database keeps as SQL text in its table Consultas_Guardadas (see
' Prj_Capa_Datos/src/VeldeBex.sql); values are bound by position, the n-th value added filling the
' query's parameter ?n whatever its name. Errors of the engine surface as OleDbException.
Namespace Global.System.Data.OleDb

    Friend Class OleDbConnection
        Implements IDisposable

        Private db As Mono.Data.Sqlite.SqliteConnection
        Public Property ConnectionString As String

        Public Sub New(ByVal connectionString As String)
            Me.ConnectionString = connectionString
        End Sub

        Public ReadOnly Property State As ConnectionState
            Get
                Return If(db Is Nothing, ConnectionState.Closed, ConnectionState.Open)
            End Get
        End Property

        Public Sub Open()
            If db IsNot Nothing Then Throw New InvalidOperationException("La conexión ya está abierta.")
            Try
                Dim parts As New Common.DbConnectionStringBuilder With {.ConnectionString = ConnectionString}
                Dim sqlite As New Mono.Data.Sqlite.SqliteConnectionStringBuilder With {
                    .DataSource = CStr(parts("Data Source")).Trim().Replace("\", "/"), .FailIfMissing = True}
                Dim c As New Mono.Data.Sqlite.SqliteConnection(sqlite.ConnectionString)
                c.Open()
                db = c
            Catch ex As Exception
                Throw New OleDbException(ex.Message, ex)
            End Try
        End Sub

        Public Sub Close()
            If db IsNot Nothing Then db.Dispose()
            db = Nothing
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            Close()
        End Sub

        Friend ReadOnly Property Engine As Mono.Data.Sqlite.SqliteConnection
            Get
                If db Is Nothing Then Throw New InvalidOperationException("La conexión está cerrada.")
                Return db
            End Get
        End Property
    End Class

    Friend Class OleDbParameterCollection
        Friend ReadOnly Values As New Collections.Generic.List(Of Object)

        ''' <summary>The name is not kept: OLE DB binds by position.</summary>
        Public Sub AddWithValue(ByVal parameterName As String, ByVal value As Object)
            Values.Add(value)
        End Sub

        Public Sub Clear()
            Values.Clear()
        End Sub
    End Class

    Friend Class OleDbCommand
        Implements IDisposable

        Public Property CommandText As String
        Public Property CommandType As CommandType = CommandType.Text
        Public Property CommandTimeout As Integer = 30
        Public Property Connection As OleDbConnection
        Public ReadOnly Property Parameters As New OleDbParameterCollection

        Public Sub New()
        End Sub

        Public Sub New(ByVal cmdText As String, ByVal connection As OleDbConnection)
            CommandText = cmdText
            Me.Connection = connection
        End Sub

        Public Function ExecuteNonQuery() As Integer
            Return Run(Function(c) c.ExecuteNonQuery())
        End Function

        ''' <summary>The first column of the first row.</summary>
        Public Function ExecuteScalar() As Object
            Return Run(Function(c) c.ExecuteScalar())
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub

        ''' <summary>
        ''' Runs work on a SQLite command holding this command's SQL (for a StoredProcedure, the saved
        ''' query's text) with the values bound as ?1, ?2, ... in the order they were added.
        ''' </summary>
        Friend Function Run(Of T)(ByVal work As Func(Of Mono.Data.Sqlite.SqliteCommand, T)) As T
            Dim db As Mono.Data.Sqlite.SqliteConnection = Connection.Engine
            Try
                Dim sql As String = CommandText
                If CommandType = CommandType.StoredProcedure Then
                    Using find As Mono.Data.Sqlite.SqliteCommand = db.CreateCommand()
                        find.CommandText = "SELECT Sentencia FROM Consultas_Guardadas WHERE Nombre = ?1"
                        find.Parameters.AddWithValue("1", CommandText)
                        sql = TryCast(find.ExecuteScalar(), String)
                    End Using
                    If sql Is Nothing Then Throw New OleDbException("No se encuentra la consulta '" & CommandText & "'.", Nothing)
                End If
                Using cmd As Mono.Data.Sqlite.SqliteCommand = db.CreateCommand()
                    cmd.CommandText = sql
                    cmd.CommandTimeout = CommandTimeout
                    For i As Integer = 0 To Parameters.Values.Count - 1
                        cmd.Parameters.AddWithValue((i + 1).ToString(), Parameters.Values(i))
                    Next
                    Return work(cmd)
                End Using
            Catch ex As OleDbException
                Throw
            Catch ex As Exception
                Throw New OleDbException(ex.Message, ex)
            End Try
        End Function
    End Class

    Friend Class OleDbDataAdapter
        Public Property SelectCommand As OleDbCommand

        Public Sub New(ByVal selectCommandText As String, ByVal selectConnection As OleDbConnection)
            SelectCommand = New OleDbCommand(selectCommandText, selectConnection)
        End Sub

        ''' <summary>
        ''' Adds the rows to dataTable. A closed connection is opened for this and closed again; an
        ''' open one stays open.
        ''' </summary>
        Public Function Fill(ByVal dataTable As DataTable) As Integer
            Dim cn As OleDbConnection = SelectCommand.Connection
            Dim opened As Boolean = cn.State = ConnectionState.Closed
            If opened Then cn.Open()
            Try
                Return SelectCommand.Run(Function(c) New Mono.Data.Sqlite.SqliteDataAdapter(c).Fill(dataTable))
            Finally
                If opened Then cn.Close()
            End Try
        End Function
    End Class

    Friend Class OleDbException
        Inherits Runtime.InteropServices.ExternalException

        Friend Sub New(ByVal message As String, ByVal inner As Exception)
            MyBase.New(message, inner)
        End Sub
    End Class

End Namespace
