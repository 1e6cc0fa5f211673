''' <summary>
''' A form for viewing and purging the user log kept in a password-protected Jet database. On load
''' it sets the table adapter's connection to the log file under _route. The load button then fills
''' the log table, either wholly or for the date range in the period panel. Typing a login narrows
''' the shown rows through the binding source filter. The delete button calls the adapter's
''' supprimer query after a Yes answer, then reloads the table.
''' </summary>
Public Class F_log

    Private Sub bnt_charger_Click(sender As Object, e As EventArgs) Handles bnt_charger.Click
        ToolStripLabel1.Text = "Chargement en cours..."
        Refresh()
        ' Any login filter is dropped before loading, so new rows show unfiltered until the login
        ' box changes again.
        Log_utilisateurBindingSource.RemoveFilter()
        ' The period panel's visibility is the mode switch, toggled by bnt_periode.
        If Panel_periode.Visible = True Then
            ' Only the date part of each picker is passed, so time of day is ignored.
            Log_utilisateurTableAdapter.FillBy(Me.ModelDataSet.log_utilisateur, date_du.Value.Date, date_au.Value.Date)
        Else
            Log_utilisateurTableAdapter.Fill(Me.ModelDataSet.log_utilisateur)
        End If
        ToolStripLabel1.Text = "Prêt"
        Refresh()
    End Sub

    Private Sub login_TextBox_TextChanged(sender As Object, e As EventArgs) Handles login_TextBox.TextChanged
        Log_utilisateurBindingSource.RemoveFilter()
        ' This is a prefix match: typing "ad" gives utilisateur like 'ad%', with the text passed
        ' through echapper_filtre first.
        Log_utilisateurBindingSource.Filter = "utilisateur like '" & echapper_filtre(login_TextBox.Text) & "%'"
    End Sub

    Private Sub bnt_periode_Click(sender As Object, e As EventArgs) Handles bnt_periode.Click
        Select Case Panel_periode.Visible = True
            Case True
                Panel_periode.Visible = False

            Case Else
                Panel_periode.Visible = True
        End Select
    End Sub

    Private Sub bnt_supprimer_Click(sender As Object, e As EventArgs) Handles bnt_supprimer.Click
        Dim choix As String = MsgBox("Vous êtes sur la point de supprimer définitivement le log" & vbCr & "Attention..! cette opération est irréversible." & vbCr & "Voulez vous réellement le faire ?", MsgBoxStyle.YesNo)
        If choix = vbYes Then
            ToolStripLabel1.Text = "Suppression en cours..."
            Refresh()
            Log_utilisateurTableAdapter.supprimer()
            ' The reload takes every row, whether or not the period panel is shown.
            Log_utilisateurTableAdapter.Fill(ModelDataSet.log_utilisateur)
            ToolStripLabel1.Text = "Prêt"
            Refresh()
        End If
    End Sub

    Private Sub F_log_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The log is the one every screen writes, in log.ana under the route.
        Select Case _route.ToUpper
            ' A "C:" route is used as a local path. Any other route is taken as a host name and
            ' gets a \\ prefix, so "SRV" gives \\SRV\zalsatec silver\model\log.ana.
            Case "C:"
                Log_utilisateurTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & _route & "\zalsatec silver\model\log.ana;Persist Security Info=True;Jet OLEDB:Database Password=<LOG_DB_PASSWORD>"
            Case Else
                Log_utilisateurTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=\\" & _route & "\zalsatec silver\model\log.ana;Persist Security Info=True;Jet OLEDB:Database Password=<LOG_DB_PASSWORD>"
        End Select
    End Sub

    Private Sub F_log_Resize(sender As Object, e As EventArgs) Handles Me.Resize
        ' Resizing this form maximizes F_interface, not this form.
        F_interface.WindowState = FormWindowState.Maximized
    End Sub
End Class
