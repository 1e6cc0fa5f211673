' Stand-in for System.Data.OleDb.OleDbConnection (the Jet OLE DB provider, not available here):
' the members the program calls, over a SQLite file through Mono.Data.Sqlite.
Option Strict On

Imports System.Collections.Generic
Imports System.Data.Common
Imports System.IO
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Inherits DbConnection

        Private _connectionString As String = ""
        Friend Inner As SqliteConnection
        Friend ReadOnly OpenReaders As New List(Of IDisposable)
        ' The linked tables of the file and the linked database files attached (LinkedTables.vb).
        Friend Links As Dictionary(Of String, String())
        Friend ReadOnly Attached As New List(Of String)

        Public Sub New()
        End Sub

        Public Sub New(connectionString As String)
            Me.ConnectionString = connectionString
        End Sub

        Public Overrides Property ConnectionString As String
            Get
                Return _connectionString
            End Get
            Set(value As String)
                If Inner IsNot Nothing Then Throw New InvalidOperationException("Not allowed to change the 'ConnectionString' property. The connection's current state is open.")
                _connectionString = If(value, "")
            End Set
        End Property

        ' The Data Source of the Jet connection string; Provider, passwords and Jet OLEDB options are ignored.
        Public Overrides ReadOnly Property DataSource As String
            Get
                For Each part In _connectionString.Split(";"c)
                    Dim eq = part.IndexOf("="c)
                    If eq > 0 AndAlso String.Equals(part.Substring(0, eq).Trim(), "Data Source", StringComparison.OrdinalIgnoreCase) Then
                        Return part.Substring(eq + 1).Trim().Trim(""""c, "'"c).Trim()
                    End If
                Next
                Return ""
            End Get
        End Property

        ' The file that stands for the Jet database: backslashes become '/', relative paths are taken from the current directory.
        Friend ReadOnly Property FilePath As String
            Get
                Return DataSource.Replace("\"c, "/"c)
            End Get
        End Property

        Public Overrides ReadOnly Property Database As String
            Get
                Return ""
            End Get
        End Property

        ''' <summary>
        ''' This stub always returns this fixed text, even while the connection is closed; the real
        ''' OleDbConnection throws InvalidOperationException when it is closed.
        ''' </summary>
        Public Overrides ReadOnly Property ServerVersion As String
            Get
                Return "04.00.0000"
            End Get
        End Property

        Public Overrides ReadOnly Property State As ConnectionState
            Get
                Return If(Inner Is Nothing, ConnectionState.Closed, ConnectionState.Open)
            End Get
        End Property

        Public Overrides Sub Open()
            If Inner IsNot Nothing Then Throw New InvalidOperationException("The connection was not closed. The connection's current state is open.")
            Dim path = FilePath
            ' A missing or unnamed Data Source file raises FileNotFoundException in this stub,
            ' whereas the real Jet provider reports it as an OleDbException.
            If path = "" OrElse Not File.Exists(path) Then Throw New FileNotFoundException("Could not find file '" & path & "'.", path)
            Dim builder As New SqliteConnectionStringBuilder()
            builder.DataSource = path
            builder.FailIfMissing = True
            AccessFunctions.Register()
            Dim c As New SqliteConnection(builder.ConnectionString)
            c.Open()
            Inner = c
            OnStateChange(New StateChangeEventArgs(ConnectionState.Closed, ConnectionState.Open))
        End Sub

        Public Overrides Sub Close()
            If Inner Is Nothing Then Return
            For Each r In OpenReaders
                r.Dispose()
            Next
            OpenReaders.Clear()
            Links = Nothing
            Attached.Clear()
            Inner.Dispose()
            Inner = Nothing
            OnStateChange(New StateChangeEventArgs(ConnectionState.Open, ConnectionState.Closed))
        End Sub

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then Close()
            MyBase.Dispose(disposing)
        End Sub

        Public Overrides Sub ChangeDatabase(databaseName As String)
            Throw New NotSupportedException()
        End Sub

        Protected Overrides Function CreateDbCommand() As DbCommand
            Return New OleDbCommand("", Me)
        End Function

        ''' <summary>
        ''' This stub refuses transactions, while the real OleDbConnection starts one through the
        ''' provider.
        ''' </summary>
        Protected Overrides Function BeginDbTransaction(isolationLevel As IsolationLevel) As DbTransaction
            Throw New NotSupportedException()
        End Function
    End Class

End Namespace
