Imports System.Data.OleDb
Partial Public Class F_admis

    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Writes one entry to the activity log, named after the form's title in capitals. Any error is
    ''' caught and ignored, so a log that can't be reached never stops the action being logged.
    ''' </summary>
    Private Sub suivi(ByVal x As String)
        'Procedure permettant de faire des logs de mises à jour
        Try
            'On précise si la BDD est en local ou sur un serveur
            Dim route As String = _route.ToUpper
            ' Only the exact local drive "C:" opens the log from a local path. The check ignores
            ' case because _route is compared in capitals. Any other value is treated as a server
            ' name.
            If route = "C:" Then
                Log_utilisateurTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & _route & "\zalsatec silver\model\log.ana;Persist Security Info=True;Jet OLEDB:Database Password=<DB_PASSWORD>"
            Else
                ' Prefixing "\\" makes a network path, e.g. a route of SRV1 opens \\SRV1\zalsatec
                ' silver\model\log.ana.
                Log_utilisateurTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=\\" & _route & "\zalsatec silver\model\log.ana;Persist Security Info=True;Jet OLEDB:Database Password=<DB_PASSWORD>"
            End If
            'ecriture de la log
            Log_utilisateurTableAdapter.ecrire(Me.Text.ToUpper, x, Date.UtcNow, user, _db)
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Copies the grid data to the clipboard.
    ''' </summary>
    Private Sub copy()
        ' The form is repainted before the copy so the clipboard matches what is displayed.
        Me.Refresh()
        ' With only one argument, the data is not kept on the clipboard after the application
        ' exits.
        If d IsNot Nothing Then Clipboard.SetDataObject(d)
    End Sub
    ''' <summary>
    ''' Replaces every empty mark with 0 in both series, n1 to n15 and 2n1 to 2n15. Running it again
    ''' changes nothing, since no NULL is left to match.
    ''' </summary>
    Private Sub mjour()
        OleDbConnection1.ConnectionString = cnn
        OleDbConnection1.Open()
        Try
            OleDbCommand1.CommandType = CommandType.Text
            Dim i As Object
            For i = 1 To 15
                ' For i = 3 this runs "UPDATE candidat SET n3=0 where n3 is NULL". The column name is
                ' built only from the loop counter.
                OleDbCommand1.CommandText = "UPDATE candidat SET n" & i.ToString & "=0 where n" & i.ToString & " is NULL"
                x = OleDbCommand1.ExecuteNonQuery
            Next
            For i = 1 To 15
                ' The brackets are required because these column names begin with a digit, e.g. [2n3].
                OleDbCommand1.CommandText = "UPDATE candidat SET [2n" & i.ToString & "]=0 where [2n" & i.ToString & "] is NULL"
                x = OleDbCommand1.ExecuteNonQuery
            Next
            ToolStripLabel4.Text = CStr(x) & " candidats traités"

        Finally
            OleDbConnection1.Close()
        End Try

    End Sub
End Class
