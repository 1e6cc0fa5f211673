' Stand-in for the Jet engine's linked tables (tables of a database file that live in another database
' or in an Excel workbook). The database file lists its links in the table linked_tables(name, file,
' source): the linked table's name, the linked file (a Jet path) and the table or sheet there.
' A statement that names a linked table reaches it so: a database file is attached (SQLite then finds
' the table by its plain name); a workbook's sheet is read into a temporary table of that name (first
' row: the column names) before the statement, and written back to the sheet after an INSERT, DELETE
' or UPDATE into it. Workbooks (.xls) are read and written with NPOI.
Option Strict On

Imports System.Collections.Generic
Imports System.IO
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite
Imports NPOI.HSSF.UserModel
Imports NPOI.SS.UserModel

Namespace Global.System.Data.OleDb

    Friend NotInheritable Class LinkedTables

        ' The links of the connection's database file, by name: {file, source}; read once per opening.
        Private Shared Function Links(connection As OleDbConnection) As Dictionary(Of String, String())
            If connection.Links IsNot Nothing Then Return connection.Links
            connection.Links = New Dictionary(Of String, String())(StringComparer.OrdinalIgnoreCase)
            Using c = connection.Inner.CreateCommand()
                c.CommandText = "SELECT name, file, source FROM linked_tables"
                Try
                    Using r = c.ExecuteReader()
                        While r.Read()
                            connection.Links(r.GetString(0)) = {r.GetString(1).Replace("\"c, "/"c), r.GetString(2)}
                        End While
                    End Using
                Catch ex As SqliteException
                    ' No table linked_tables: a file without links.
                End Try
            End Using
            Return connection.Links
        End Function

        ' Reaches every linked table the statement names; returns the workbook links read into temporary tables.
        Friend Shared Function Reach(connection As OleDbConnection, sql As String) As List(Of String)
            Dim sheets As New List(Of String)
            Dim all = Links(connection)
            If all.Count = 0 Then Return sheets
            For Each m As Match In Regex.Matches(sql, "\w+")
                Dim link As String() = Nothing
                If Not all.TryGetValue(m.Value, link) OrElse sheets.Contains(m.Value, StringComparer.OrdinalIgnoreCase) Then Continue For
                If Not File.Exists(link(0)) Then Throw New FileNotFoundException("Could not find file '" & link(0) & "'.", link(0))
                If link(0).EndsWith(".xls", StringComparison.OrdinalIgnoreCase) Then
                    ReadSheet(connection, m.Value, link)
                    sheets.Add(m.Value)
                ElseIf Not connection.Attached.Contains(link(0)) Then
                    Run(connection, "ATTACH DATABASE @file AS link" & connection.Attached.Count, link(0))
                    connection.Attached.Add(link(0))
                End If
            Next
            Return sheets
        End Function

        ' After the statement ran: a sheet it wrote into is saved to its workbook.
        Friend Shared Sub Save(connection As OleDbConnection, sql As String, sheets As List(Of String))
            For Each name In sheets
                If Regex.IsMatch(sql, "^\s*(INSERT\s+INTO|DELETE\s+(\*\s*)?FROM|UPDATE)\s+\[?" & name & "\b", RegexOptions.IgnoreCase) Then WriteSheet(connection, name, Links(connection)(name))
            Next
        End Sub

        Friend Shared Sub Release(connection As OleDbConnection, sheets As List(Of String))
            For Each name In sheets
                Run(connection, "DROP TABLE IF EXISTS temp.""" & name & """", Nothing)
            Next
        End Sub

        Private Shared Sub Run(connection As OleDbConnection, sql As String, value As Object)
            Using c = connection.Inner.CreateCommand()
                c.CommandText = sql
                If value IsNot Nothing Then c.Parameters.Add(New SqliteParameter("@file", value))
                c.ExecuteNonQuery()
            End Using
        End Sub

        Private Shared Function OpenSheet(link As String(), ByRef workbook As HSSFWorkbook) As ISheet
            Using f = File.OpenRead(link(0))
                workbook = New HSSFWorkbook(f)
            End Using
            Dim sheet = workbook.GetSheet(link(1))
            If sheet Is Nothing Then Throw New InvalidOperationException("The sheet '" & link(1) & "' was not found in '" & link(0) & "'.")
            Return sheet
        End Function

        ' The sheet's rows into temp.<name>. A column that holds only numbers takes numeric affinity, one that
        ' holds text takes text (so that comparing it with '12' works either way, as in Jet).
        Private Shared Sub ReadSheet(connection As OleDbConnection, name As String, link As String())
            Dim workbook As HSSFWorkbook = Nothing
            Dim sheet = OpenSheet(link, workbook)
            Dim header = sheet.GetRow(0)
            Dim columns As New List(Of String)
            For i = 0 To header.LastCellNum - 1
                columns.Add(header.GetCell(i).StringCellValue)
            Next
            Dim rows As New List(Of Object())
            Dim kinds(columns.Count - 1) As String
            For r = 1 To sheet.LastRowNum
                Dim row = sheet.GetRow(r)
                If row Is Nothing Then Continue For
                Dim values(columns.Count - 1) As Object
                For i = 0 To columns.Count - 1
                    values(i) = CellValue(row.GetCell(i))
                    If TypeOf values(i) Is String Then kinds(i) = " TEXT COLLATE NOCASE" Else If values(i) IsNot DBNull.Value AndAlso kinds(i) Is Nothing Then kinds(i) = " NUMERIC"
                Next
                rows.Add(values)
            Next
            Dim names As New List(Of String)
            For i = 0 To columns.Count - 1
                names.Add("""" & columns(i) & """" & kinds(i))
            Next
            Run(connection, "CREATE TEMP TABLE """ & name & """ (" & String.Join(", ", names) & ")", Nothing)
            Using c = connection.Inner.CreateCommand()
                c.CommandText = "INSERT INTO temp.""" & name & """ VALUES (" & String.Join(", ", Enumerable.Range(0, columns.Count).Select(Function(i) "@v" & i)) & ")"
                For Each values In rows
                    c.Parameters.Clear()
                    For i = 0 To values.Length - 1
                        c.Parameters.Add(New SqliteParameter("@v" & i, values(i)))
                    Next
                    c.ExecuteNonQuery()
                Next
            End Using
        End Sub

        Private Shared Function CellValue(cell As ICell) As Object
            If cell Is Nothing Then Return DBNull.Value
            Dim type = If(cell.CellType = CellType.Formula, cell.CachedFormulaResultType, cell.CellType)
            Select Case type
                Case CellType.Numeric
                    Dim d = cell.NumericCellValue
                    If d = Math.Floor(d) AndAlso Math.Abs(d) < 1.0E+15 Then Return CLng(d)
                    Return d
                Case CellType.String
                    Return If(cell.StringCellValue = "", CObj(DBNull.Value), cell.StringCellValue)
                Case CellType.Boolean
                    Return cell.BooleanCellValue
                Case Else
                    Return DBNull.Value
            End Select
        End Function

        ' temp.<name> back into the sheet, under its first row.
        Private Shared Sub WriteSheet(connection As OleDbConnection, name As String, link As String())
            Dim workbook As HSSFWorkbook = Nothing
            Dim sheet = OpenSheet(link, workbook)
            For r = sheet.LastRowNum To 1 Step -1
                If sheet.GetRow(r) IsNot Nothing Then sheet.RemoveRow(sheet.GetRow(r))
            Next
            Using c = connection.Inner.CreateCommand()
                c.CommandText = "SELECT * FROM temp.""" & name & """ ORDER BY rowid"
                Using reader = c.ExecuteReader()
                    Dim n = 0
                    While reader.Read()
                        n += 1
                        Dim row = sheet.CreateRow(n)
                        For i = 0 To reader.FieldCount - 1
                            Dim v = reader.GetValue(i)
                            If TypeOf v Is DBNull Then Continue For
                            If TypeOf v Is String Then
                                row.CreateCell(i).SetCellValue(CStr(v))
                            ElseIf TypeOf v Is Boolean Then
                                row.CreateCell(i).SetCellValue(CBool(v))
                            ElseIf TypeOf v Is IConvertible AndAlso Not TypeOf v Is DateTime Then
                                row.CreateCell(i).SetCellValue(Convert.ToDouble(v, Globalization.CultureInfo.InvariantCulture))
                            Else
                                row.CreateCell(i).SetCellValue(Convert.ToString(v, Globalization.CultureInfo.InvariantCulture))
                            End If
                        Next
                    End While
                End Using
            End Using
            Using f = File.Create(link(0))
                workbook.Write(f)
            End Using
        End Sub
    End Class

End Namespace
