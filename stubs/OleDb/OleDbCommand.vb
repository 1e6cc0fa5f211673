' Stand-in for System.Data.OleDb.OleDbCommand (the Jet OLE DB provider, not available here):
' runs the program's Access SQL on SQLite through Mono.Data.Sqlite, with ? parameters bound by position.
Option Strict On

Imports System.Collections.Generic
Imports System.Data.Common
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbCommand
        Inherits DbCommand

        Private _connection As OleDbConnection
        Private ReadOnly _parameters As New OleDbParameterCollection()

        Public Sub New()
        End Sub

        Public Sub New(cmdText As String)
            CommandText = cmdText
        End Sub

        Public Sub New(cmdText As String, connection As OleDbConnection)
            CommandText = cmdText
            _connection = connection
        End Sub

        Public Overrides Property CommandText As String = ""
        Public Overrides Property CommandType As CommandType = CommandType.Text
        Public Overrides Property CommandTimeout As Integer = 30
        Public Overrides Property DesignTimeVisible As Boolean = True
        Public Overrides Property UpdatedRowSource As UpdateRowSource = UpdateRowSource.Both

        Public Shadows Property Connection As OleDbConnection
            Get
                Return _connection
            End Get
            Set(value As OleDbConnection)
                _connection = value
            End Set
        End Property

        Protected Overrides Property DbConnection As DbConnection
            Get
                Return _connection
            End Get
            Set(value As DbConnection)
                _connection = DirectCast(value, OleDbConnection)
            End Set
        End Property

        Public Shadows ReadOnly Property Parameters As OleDbParameterCollection
            Get
                Return _parameters
            End Get
        End Property

        Protected Overrides ReadOnly Property DbParameterCollection As DbParameterCollection
            Get
                Return _parameters
            End Get
        End Property

        Protected Overrides Property DbTransaction As DbTransaction

        Public Overrides Sub Prepare()
        End Sub

        Public Overrides Sub Cancel()
        End Sub

        Protected Overrides Function CreateDbParameter() As DbParameter
            Return New OleDbParameter()
        End Function

        Public Overrides Function ExecuteNonQuery() As Integer
            Using c = Build("ExecuteNonQuery")
                Return c.ExecuteNonQuery()
            End Using
        End Function

        Public Overrides Function ExecuteScalar() As Object
            Using c = Build("ExecuteScalar")
                Return c.ExecuteScalar()
            End Using
        End Function

        Protected Overrides Function ExecuteDbDataReader(behavior As CommandBehavior) As DbDataReader
            Dim r As SqliteDataReader
            Using c = Build("ExecuteReader")
                r = c.ExecuteReader()
            End Using
            If r.FieldCount = 0 Then
                ' An action query, already run: its reader only tells RecordsAffected (which DbDataAdapter.Update reads).
                ' The connection closes it on Close, if the caller does not.
                _connection.OpenReaders.Add(r)
                Return r
            End If
            ' Rows are read at once, so that a reader the caller leaves open holds no lock on the file.
            Dim tables As New List(Of DataTable)
            Using r
                Do
                    tables.Add(ReadTable(r))
                Loop While r.NextResult()
            End Using
            If (behavior And CommandBehavior.CloseConnection) <> 0 Then _connection.Close()
            Return New DataTableReader(tables.ToArray())
        End Function

        ' Each column takes the type of its values when they all share one, else the type the provider declares, else Object.
        Private Shared Function ReadTable(r As SqliteDataReader) As DataTable
            Dim rows As New List(Of Object())
            While r.Read()
                Dim values(r.FieldCount - 1) As Object
                r.GetValues(values)
                rows.Add(values)
            End While
            Dim table As New DataTable()
            For i = 0 To r.FieldCount - 1
                Dim type As Type = Nothing
                For Each row In rows
                    If TypeOf row(i) Is DBNull Then Continue For
                    If type Is Nothing Then type = row(i).GetType() Else If type IsNot row(i).GetType() Then type = GetType(Object)
                Next
                If type Is Nothing Then
                    Try
                        type = r.GetFieldType(i)
                    Catch ex As Exception
                    End Try
                End If
                Dim name = r.GetName(i), unique = name, n = 0
                While table.Columns.Contains(unique)
                    n += 1
                    unique = name & n
                End While
                table.Columns.Add(unique, If(type, GetType(Object)))
            Next
            For Each row In rows
                table.Rows.Add(row)
            Next
            Return table
        End Function

        ' A SQLite command for this one execution: Access SQL translated, ? bound in order to the parameters.
        Private Function Build(method As String) As SqliteCommand
            If _connection Is Nothing OrElse _connection.Inner Is Nothing Then
                Throw New InvalidOperationException(method & " requires an open and available Connection. The connection's current state is closed.")
            End If
            Dim sql = CommandText
            If CommandType = CommandType.StoredProcedure Then sql = SavedQuery(CommandText.Trim().TrimStart("["c).TrimEnd("]"c))
            Dim count = 0
            sql = Translate(sql, count)
            If count > _parameters.Count Then Throw New InvalidOperationException("No value given for one or more required parameters.")
            Dim c = _connection.Inner.CreateCommand()
            c.CommandText = sql
            c.CommandTimeout = CommandTimeout
            For i = 0 To count - 1
                c.Parameters.Add(New SqliteParameter("@p" & i, _parameters(i).BindValue()))
            Next
            Return c
        End Function

        ' A query run by name (a saved Access query) is kept as SQL in the table saved_queries(name, sql).
        Private Function SavedQuery(name As String) As String
            Using c = _connection.Inner.CreateCommand()
                c.CommandText = "SELECT sql FROM saved_queries WHERE name = @name"
                c.Parameters.Add(New SqliteParameter("@name", name))
                Dim sql = c.ExecuteScalar()
                If sql Is Nothing OrElse TypeOf sql Is DBNull Then Throw New InvalidOperationException("The query '" & name & "' was not found.")
                Return sql.ToString()
            End Using
        End Function

        ' Access (Jet) SQL to SQLite. String literals and [names] are set aside first, so that no rule touches them;
        ' each ? becomes @p0, @p1, ... and count tells how many there are.
        Friend Shared Function Translate(sql As String, ByRef count As Integer) As String
            Dim kept As New List(Of String)
            Dim s = Regex.Replace(sql, "'[^']*'|""[^""]*""|\[[^\]]*\]",
                                  Function(m)
                                      kept.Add(m.Value)
                                      Return ChrW(1) & (kept.Count - 1).ToString() & ChrW(2)
                                  End Function)
            Dim n = 0
            s = Regex.Replace(s, "\?", Function(m)
                                          n += 1
                                          Return "@p" & (n - 1).ToString()
                                      End Function)
            count = n
            ' DELETE t.a, t.b FROM t WHERE ...  ->  DELETE FROM t WHERE ...
            s = Regex.Replace(s, "^(\s*)DELETE\s+(?![*]|FROM\b).*?\bFROM\b", "$1DELETE FROM", RegexOptions.IgnoreCase Or RegexOptions.Singleline)
            ' DELETE * FROM t  ->  DELETE FROM t
            s = Regex.Replace(s, "\bDELETE\s+\*\s*FROM\b", "DELETE FROM", RegexOptions.IgnoreCase)
            ' 2n1 (a name that starts with a digit)  ->  [2n1]
            s = Regex.Replace(s, "\b\d+[A-Za-z_]\w*", "[$0]")
            ' UPDATE t SET t.a = 1, t.b = 2 WHERE ...  ->  UPDATE t SET a = 1, b = 2 WHERE ...
            If Regex.IsMatch(s, "^\s*UPDATE\b", RegexOptions.IgnoreCase) Then
                s = Regex.Replace(s, "(\bSET\b)(.*?)(\bWHERE\b|$)",
                                  Function(m) m.Groups(1).Value & Regex.Replace(m.Groups(2).Value, "(^|,)(\s*)\w+\.(\w+)(\s*=)", "$1$2$3$4") & m.Groups(3).Value,
                                  RegexOptions.IgnoreCase Or RegexOptions.Singleline)
            End If
            Return Regex.Replace(s, ChrW(1) & "(\d+)" & ChrW(2), Function(m) kept(Integer.Parse(m.Groups(1).Value)))
        End Function
    End Class

End Namespace
