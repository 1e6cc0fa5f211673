' Loads, filters and prints candidate results for the current centre numCentre. The ARABE menu
' item loads ARABE results and sets mon_option to "A". The reinitialise button deletes the
' centre's results, reloads them and filters them by mon_option, so its filter depends on which
' option was set earlier. Printing takes two steps: the print button enables a code box, and only
' typing the expected code there calls imprimer_etat. The impression button points the impressions
' adapter at a log database under the same route and toggles the print panel.
Partial Public Class F_diplomes
    Inherits System.Windows.Forms.Form

    Private Sub ARABEToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ARABEToolStripMenuItem.Click
        Try

            etat.Text = "Chargement en cours..."
            Me.Refresh()

            ' The filter is cleared before reloading so that a filter left by traiter cannot hide
            ' the ARABE rows.
            Me.ResultatBindingSource.RemoveFilter()
            charger_donnees()

            Me.ResultatTableAdapter.Connection.ConnectionString = cnn
            Me.ResultatTableAdapter.FillBy_arabe(Me.ModelDataSet.resultat, numCentre, "ARABE")
            Me.ComboBox_option.Text = "ARABE"
            Me.x_niveau.Text = "INDIVIDUEL"
            etat.Text = "Prêt"

            ' Count reflects the rows just filled, so an empty result replaces the "Prêt" status.
            If ResultatBindingSource.Count < 1 Then
                etat.Text = "Pas de candidats admis..."
            End If

            ' Setting "A" makes a later traiter keep only rows whose Eo ends with ARABE.
            Me.mon_option = "A"
            dte_edition()
            Me.Refresh()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Synemex XP.NET" & String.Format(" version {0}", My.Application.Info.Version.ToString), MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub bnt_jury_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bnt_jury.Click
        ' Only the rows are reloaded; any filter already on ResultatBindingSource still applies to
        ' them.
        Me.ResultatTableAdapter.FillBy3(Me.ModelDataSet.resultat, numCentre, Me.ComboBox_jury.SelectedValue)
    End Sub

    Private Sub imprimer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imprimer.Click
        Try
            ' Printing is not started here; imprimer_etat runs only from TextBox_code_TextChanged
            ' once the right code is typed.
            TextBox_code.Enabled = True
            TextBox_code.Text = ""
            TextBox_code.Select()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Synemex XP.NET" & String.Format(" version {0}", My.Application.Info.Version.ToString), MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub bnt_impression_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bnt_impression.Click
        Try
            Dim impression_open = True
            Me.Refresh()
            ' ToUpper lets "c:" match as a local drive; any other route is treated as a machine
            ' name and prefixed with \\ to form a network path.
            Select Case _route.ToUpper
                Case "C:" : server_report = _route & "\" & "zalsatec silver" & "\" & "archives" & "\" & _db & an & ".ana"
                Case Else : server_report = "\\" & _route & "\" & "zalsatec silver" & "\" & "archives" & "\" & _db & an & ".ana"
            End Select
            Select Case _route.ToUpper
                Case "C:" : Me.ImpressionsTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & _route & "\" & "zalsatec silver" & "\model\" & "log.ana" & ";Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD"
                Case Else : Me.ImpressionsTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & "\\" & _route & "\" & "zalsatec silver" & "\model\" & "log.ana" & ";Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD"
            End Select

            ' id_resultat must hold a number; otherwise the exception is caught silently and the
            ' panel keeps its state.
            Me.ImpressionsTableAdapter.FillBy2(Me.ModelDataSet.impressions, Convert.ToDecimal(Convert.ToDecimal(Me.id_resultat.Text)))

            ' impression_open is always True, so the second case matches a visible panel and each
            ' click flips visibility.
            Select Case Me.Panel_impression.Visible
                Case False : Me.Panel_impression.Visible = True
                Case impression_open : Me.Panel_impression.Visible = False

            End Select



        Catch ex As Exception

        End Try
    End Sub

    Private Sub TextBox_code_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_code.TextChanged
        ' The expected code is code_admin followed by the current minute without padding, e.g.
        ' "abc" gives "abc5" at minute 5 and "abc45" at minute 45. Clearing the text raises
        ' TextChanged again with empty text, which passes neither test.
        If TextBox_code.Text = code_admin & Date.Now.Minute Then
            TextBox_code.Text = Nothing
            TextBox_code.Enabled = False
            imprimer_etat()
        End If

        ' Once the typed text reaches the expected length without matching, the box is cleared so
        ' the code is retyped from the start; with "abc" at minute 45 it clears at five
        ' characters.
        If TextBox_code.TextLength >= Convert.ToString(code_admin & Date.Now.Minute).Length Then
            TextBox_code.Text = ""
        End If
    End Sub

    Private Sub bnt_reinitialiser_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bnt_reinitialiser.Click
        traiter()
        etat.Text = "Prêt"
    End Sub

    Private Sub traiter()

        Me.etat.Text = "Traitement en cours..."
        Me.Refresh()
        Try
            Me.OleDbCommand1.CommandType = Me.OleDbCommand1.CommandType.Text
            ' OleDb fills ? placeholders by position, so the parameter name added below is only a
            ' label.
            Me.OleDbCommand1.CommandText = "DELETE from resultat where centre=?"
            Me.OleDbCommand1.Parameters.Clear()
            Me.OleDbCommand1.Parameters.AddWithValue("centre", numCentre)
            Me.OleDbConnection1.ConnectionString = cnn
            Me.OleDbConnection1.Open()
            ' ExecuteNonQuery returns the count of deleted rows, which is shown in the status.
            Dim rows_affectes As Object = OleDbCommand1.ExecuteNonQuery()
            Me.OleDbConnection1.Close()
            etat.Text = rows_affectes & " candidats supprimé(s)"
            Me.ResultatTableAdapter.Connection.ConnectionString = cnn

            Me.ResultatTableAdapter.FillBy(Me.ModelDataSet.resultat, numCentre)
            Me.ResultatBindingSource.RemoveFilter()
            ' Like "F" has no wildcards, so only exactly "F" hides ARABE rows; any other value,
            ' "A" included, shows only them.
            If Me.mon_option Like "F" Then
                Me.ResultatBindingSource.Filter = "NOT (Eo like '%ARABE')"
            Else
                Me.ResultatBindingSource.Filter = "Eo like '%ARABE'"
            End If
        Catch ex As Exception
            ' Closing here releases the connection if the failure came after Open.
            etat.Text = "Code sql incorrect.."
            OleDbConnection1.Close()
        End Try
    End Sub
End Class
