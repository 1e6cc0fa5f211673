' Handlers for a statistics form. The create button works through each checked kind of statistic
' (general, entry to sixième, CFEE) in turn. For each one it sets WHERE filters for the candidat
' and resultat tables and an UPDATE that names the stat record, then calls creer_stats. These
' shared variables must be set before each call, because the next category overwrites them. Other
' handlers open an establishment form from a grid cell, build a ranking report's selection formula
' and archive path before showing the print form, and keep a percentage text box in step with two
' counts.
Partial Public Class F_statistiques
    Inherits System.Windows.Forms.Form

    Private Sub bnt_creer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bnt_creer.Click
        Dim x As Object

        ' x closes the quoted nom_stat literal. By default it is just the quote. With cl checked
        ' it adds a space and the combo text with quotes doubled, so a text of L'Ecole gives "
        ' L''Ecole'".
        x = "'"
        If cl_CheckBox.Checked Then
            x = " " & choix_ComboBox.Text.Replace("'", "''") & "'"
        End If
        If general_CheckBox.Checked Then
            ' The filters are cleared, so with no language box checked, general statistics count
            ' every candidate and result.
            condition_where_candidat = ""
            condition_where_resultat = ""
            mon_sql = "UPDATE stat SET nom_stat= 'STATISTIQUES GENERALES " & UCase(_db) & " - " & an & x
            If francais_CheckBox.Checked Then
                condition_where_candidat = "WHERE candidat.Eo Like 'FRANCAIS'"
                condition_where_resultat = "WHERE resultat.Eo Like 'FRANCAIS'"
                mon_sql = "UPDATE stat SET nom_stat= 'STATISTIQUES GENERALES " & UCase(_db) & " OPTION FRANCAIS - " & an & x
            End If
            ' If both language boxes are checked, this block runs last, so the franco-arabe filter
            ' and title win.
            If arabe_CheckBox.Checked Then
                condition_where_candidat = "WHERE candidat.Eo <> 'FRANCAIS'"
                condition_where_resultat = "WHERE resultat.Eo <> 'FRANCAIS'"
                mon_sql = "UPDATE stat SET nom_stat= 'STATISTIQUES GENERALES " & UCase(_db) & " OPTION FRANCO-ARABE - " & an & x
            End If
            creer_stats()
        End If

        ' Categories are not exclusive, so one click can run creer_stats up to three times, in the
        ' order general, sixième, CFEE.
        If sixieme_CheckBox.Checked Then
            ' Sixième statistics leave out CFEE candidatures. The CFEE block below leaves out
            ' SIMPLE ones instead.
            condition_where_candidat = "WHERE candidat.Candidature <> 'CFEE'"
            condition_where_resultat = "WHERE resultat.Candidature <> 'CFEE'"
            mon_sql = "UPDATE stat SET nom_stat= 'STATISTIQUES ENTREE EN SIXIEME - " & an & x
            If francais_CheckBox.Checked Then
                condition_where_candidat = "WHERE candidat.Eo Like 'FRANCAIS' AND candidat.Candidature <> 'CFEE'"
                condition_where_resultat = "WHERE resultat.Eo Like 'FRANCAIS' AND resultat.Candidature <> 'CFEE'"
                mon_sql = "UPDATE stat SET nom_stat= 'STATISTIQUES ENTREE EN SIXIEME OPTION FRANCAISE - " & an & x

            End If
            If arabe_CheckBox.Checked Then
                condition_where_candidat = "WHERE candidat.Eo <> 'FRANCAIS' AND candidat.Candidature <> 'CFEE'"
                condition_where_resultat = "WHERE resultat.Eo <> 'FRANCAIS' AND resultat.Candidature <> 'CFEE'"
                mon_sql = "UPDATE stat SET nom_stat= 'STATISTIQUES ENTREE EN SIXIEME OPTION FRANCO-ARABE - " & an & x
            End If
            creer_stats()
        End If
        If cfee_CheckBox.Checked Then
            condition_where_candidat = "WHERE candidat.Candidature <> 'SIMPLE'"
            condition_where_resultat = "WHERE resultat.Candidature <> 'SIMPLE'"
            mon_sql = "UPDATE stat SET nom_stat= 'STATISTIQUES CFEE - " & an & x
            If francais_CheckBox.Checked Then
                condition_where_candidat = "WHERE candidat.Eo Like 'FRANCAIS' AND candidat.Candidature <> 'SIMPLE'"
                condition_where_resultat = "WHERE resultat.Eo Like 'FRANCAIS' AND resultat.Candidature <> 'SIMPLE'"
                mon_sql = "UPDATE stat SET nom_stat= 'STATISTIQUES CFEE OPTION FRANCAIS - " & an & x
            End If
            If arabe_CheckBox.Checked Then
                condition_where_candidat = "WHERE candidat.Eo <> 'FRANCAIS' AND candidat.Candidature <> 'SIMPLE'"
                condition_where_resultat = "WHERE resultat.Eo <> 'FRANCAIS' AND resultat.Candidature <> 'SIMPLE'"
                mon_sql = "UPDATE stat SET nom_stat= 'STATISTIQUES CFEE OPTION FRANCO-ARABE - " & an & x
            End If
            creer_stats()
        End If
        ' The calculate handler runs after every click, even when no category was checked and
        ' creer_stats never ran.
        bnt_calculer.PerformClick()
    End Sub

    Private Sub cl_CheckBox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cl_CheckBox.Click
        ' Nothing here disables the combo again when the box is unchecked.
        choix_ComboBox.Enabled = True
    End Sub
    Private Sub Etab_centreDataGridView_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Etab_centreDataGridView.CellContentClick

        Try
            ' Only clicks in column index 5 react. The centre number comes from the label text,
            ' and if CInt fails the exception message replaces the status text.
            If e.ColumnIndex = 5 Then
                ToolStripLabel1.Text = "Chargement en cours..."
                ' Refreshing the owning strip repaints the status text before the slower loading
                ' and form display start.
                ToolStripLabel1.Owner.Refresh()
                numCentre = CInt(Label_Ncentre.Text)
                affiche_centre()
                F_Etablissements.Location = F_interface.grille_menu.Location
                F_Etablissements.Show()
                Me.Refresh()
                ToolStripLabel1.Text = "Prêt"
                ToolStripLabel1.Owner.Refresh()
            End If
        Catch ex As Exception
            ToolStripLabel1.Text = ex.Message
        End Try
    End Sub
    Private Sub ClassementToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClassementToolStripMenuItem.Click
        ' Without a level, no selection formula can be built, so the handler stops before creating
        ' any report object.
        If ComboBox_niveau_0.Text = Nothing Then
            ToolStripLabel1.Text = "Il faut choisir un niveau..."
            Exit Sub
        End If
        ' Exam type 3 ranks with the service report, and every other type uses the establishment
        ' report.
        Select Case type_examen
            Case 3
                monEtat = New Etat_topService
            Case Else
                monEtat = New Etat_topEtab
        End Select

        Try

            ' Every level keeps only stat rows with at least 25 registered and autre not CL. Index
            ' 1 also filters Ia, and index 2 filters Iden, by the second combo's text with quotes
            ' doubled. Any other index leaves selection_repport as it was.
            Select Case ComboBox_niveau_0.SelectedIndex
                Case 0 ' Etude
                    selection_repport = "{stat.Ia} <> '*' and {stat.total Inscrit}>= 25 and {stat.autre} <> 'CL'"
                Case 1 ' Wilaya
                    selection_repport = "{stat.Ia} like'" & ComboBox_niveau_1.Text.Replace("'", "''") & "' and {stat.total Inscrit}>= 25 and {stat.autre} <> 'CL'"
                Case 2 ' Ident
                    selection_repport = "{stat.Iden} like'" & ComboBox_niveau_1.Text.Replace("'", "''") & "' and {stat.total Inscrit}>= 25 and {stat.autre} <> 'CL'"
            End Select
            ' 1. création de la chaîne de connexion
            Select Case _route.ToUpper
                ' ToUpper makes the drive test case-insensitive, so "c:" also gives the local path
                ' under C:.
                Case "C:"
                    server_report = _route & "\zalsatec silver\archives\" & _db & an & ".ana"
                Case Else
                    ' Any other route is taken as a machine name, so "SRV" gives \\SRV\zalsatec
                    ' silver\archives\ followed by _db, an and ".ana".
                    server_report = "\\" & _route & "\zalsatec silver\archives\" & _db & an & ".ana"
            End Select
            titre_etat = "Classement des établissements"
            afficher_formulaire(F_imprimer)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Synemex XP.NET" & String.Format(" version {0}", My.Application.Info.Version.ToString()), MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' This only recomputes server_report by the same route rule as the ranking menu, so later code
    ''' reads an up-to-date archive path.
    ''' </summary>
    Private Sub ImprimerToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImprimerToolStripButton.Click
        Select Case _route.ToUpper
            Case "C:"
                server_report = _route & "\zalsatec silver\archives\" & _db & an & ".ana"
            Case Else
                server_report = "\\" & _route & "\zalsatec silver\archives\" & _db & an & ".ana"
        End Select

    End Sub

    Private Sub ToolStripDropDownButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripDropDownButton1.Click

    End Sub

    Private Sub etta_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles etta.TextChanged
        Try
            ' The rate is eta divided by etp, times 100, rounded to two places: 45 and 60 give 75,
            ' and 1 and 3 give 33.33. Non-numeric input leaves the old rate in place.
            tx.Text = Math.Round(Convert.ToInt32(eta.Text) / Convert.ToInt32(etp.Text) * 100, 2)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub StatBindingSource_CurrentChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StatBindingSource.CurrentChanged
        Try
            ' Recomputed whenever the current stat record changes, with the same rounding. An
            ' error clears the rate.
            tx.Text = Math.Round(Convert.ToInt32(eta.Text) / Convert.ToInt32(etp.Text) * 100, 2)

        Catch ex As Exception
            tx.Text = ""
        End Try
    End Sub
End Class
