' Stand-in for Access's OLE DB provider (System.Data.OleDb), which can't be had off Windows.
' It declares only the members that shoe_store calls, and hands the work to SQLite through
' Mono.Data.Sqlite. The database file named by the connection string's Data Source is opened
' beside the program's assembly; when it doesn't exist yet, it is made from the SQL script of
' the same name with the extension .sql.
Imports System.Data.Common
Imports System.IO
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbException
        Inherits DbException

        Public Sub New(inner As SqliteException)
            MyBase.New(inner.Message, inner)
        End Sub
    End Class

    Public Class OleDbConnection
        Friend ReadOnly Inner As SqliteConnection
        Private ReadOnly databasePath As String

        Public Sub New(connectionString As String)
            Dim dataSource As String = Regex.Match(connectionString, "Data Source=([^;]*)", RegexOptions.IgnoreCase).Groups(1).Value
            Dim fileName As String = dataSource.Split("\"c, "/"c).Last()
            databasePath = Path.Combine(Path.GetDirectoryName(GetType(OleDbConnection).Assembly.Location), fileName)
            Inner = New SqliteConnection("Data Source=" & databasePath)
        End Sub

        Public ReadOnly Property State As ConnectionState
            Get
                Return Inner.State
            End Get
        End Property

        Public Sub Open()
            Dim isNew As Boolean = Not File.Exists(databasePath)
            Try
                Inner.Open()
                If isNew Then
                    Using create As New SqliteCommand(File.ReadAllText(Path.ChangeExtension(databasePath, ".sql")), Inner)
                        create.ExecuteNonQuery()
                    End Using
                End If
            Catch ex As SqliteException
                Throw New OleDbException(ex)
            End Try
        End Sub

        Public Sub Close()
            Inner.Close()
        End Sub
    End Class

    Public Class OleDbCommand
        Friend ReadOnly Inner As SqliteCommand

        Public Sub New(commandText As String, connection As OleDbConnection)
            ' OLE DB ignores parameter names and binds the values by position, so every @name
            ' placeholder becomes a ? that takes the next value in the order they were added.
            Inner = New SqliteCommand(Regex.Replace(commandText, "@\w+", "?"), connection.Inner)
        End Sub

        Public ReadOnly Property Parameters As SqliteParameterCollection
            Get
                Return Inner.Parameters
            End Get
        End Property

        Public Function ExecuteNonQuery() As Integer
            Try
                Return Inner.ExecuteNonQuery()
            Catch ex As SqliteException
                Throw New OleDbException(ex)
            End Try
        End Function

        Public Function ExecuteScalar() As Object
            Try
                Return Inner.ExecuteScalar()
            Catch ex As SqliteException
                Throw New OleDbException(ex)
            End Try
        End Function
    End Class

    Public Class OleDbDataAdapter
        Public ReadOnly Property SelectCommand As OleDbCommand
        Private ReadOnly connection As OleDbConnection

        Public Sub New(selectCommandText As String, selectConnection As OleDbConnection)
            SelectCommand = New OleDbCommand(selectCommandText, selectConnection)
            connection = selectConnection
        End Sub

        Public Function Fill(dataTable As DataTable) As Integer
            Dim rows As DataTable = dataTable.Clone()
            Dim count As Integer = Run(Function(adapter) adapter.Fill(rows))
            ' Under Mono, a DataGridView bound to an empty table that gets rows moves its current
            ' cell onto its new-row placeholder, adds a blank row and shows none of the rows. So the
            ' rows go in with the table's events held, and adding and removing a column makes bound
            ' grids rebuild their rows before the table's reset reaches them.
            dataTable.BeginLoadData()
            dataTable.Merge(rows)
            dataTable.Columns.Remove(dataTable.Columns.Add())
            dataTable.EndLoadData()
            Return count
        End Function

        Public Function Fill(dataSet As DataSet, srcTable As String) As Integer
            Return Run(Function(adapter) adapter.Fill(dataSet, srcTable))
        End Function

        ' As a data adapter does, a closed connection is opened for the fill and closed again.
        Private Function Run(fill As Func(Of SqliteDataAdapter, Integer)) As Integer
            Dim wasClosed As Boolean = connection.State = ConnectionState.Closed
            If wasClosed Then connection.Open()
            Try
                Return fill(New SqliteDataAdapter(SelectCommand.Inner))
            Catch ex As SqliteException
                Throw New OleDbException(ex)
            Finally
                If wasClosed Then connection.Close()
            End Try
        End Function
    End Class

End Namespace
