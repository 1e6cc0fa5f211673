Partial Public Class F_admis
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds, without running, an INSERT ... SELECT that copies every row of candidat (there is no
    ''' WHERE clause) into the table chosen below, and keeps the text in txt_sql_examen.
    ''' </summary>
    Private Sub code_examen()
        txt_sql_examen = Nothing

        ' Only the exact text "Sélection" targets the selection table. Any other label, including
        ' an empty one, makes the query write into resultat.
        If type_admis.Text = "Sélection" Then
            monType = "selection"
        Else
            monType = "resultat"
        End If

        ' The resultat column is not copied from candidat. It is filled with the chosen label as a
        ' quoted literal, and doubling each apostrophe keeps that literal whole: "Liste d'attente"
        ' becomes 'Liste d''attente'. For "Admis" every copied row gets resultat = 'Admis'.
        txt_sql_examen = "INSERT INTO " & monType & " ( N_ordre, N_inscrit, N_correction, centre, jury, nom, prenom, ne, lieu, N_etablissement, etablissement, autre, localite, eps, lv1, lv2, Eo, Ep, Ef, resultat, sexe, n1, n2, n3, n4, n5, n6, n7, n8, n9, n10, n11, n12, n13, n14, n15, total1, total_6eme, 2n1, 2n2, 2n3, 2n4, 2n5, 2n6, 2n7, 2n8, 2n9, 2n10, 2n11, 2n12, 2n13, 2n14, 2n15, oral, total2, etat, Candidature, login, date_heure, etat_inistial, etat_modifie, date_modification, code_entete, diplome, matricule, etape1, etape2, etape3, moy_etape, moy )
        SELECT candidat.N_ordre, candidat.N_inscrit, candidat.N_correction, candidat.centre, candidat.jury, candidat.nom, candidat.prenom, candidat.ne, candidat.lieu, candidat.N_etablissement, candidat.etablissement, candidat.autre, candidat.localite, candidat.eps, candidat.lv1, candidat.lv2, candidat.Eo, candidat.Ep, candidat.Ef, '" & Replace(type_admis.Text, "'", "''") & "', candidat.sexe, candidat.n1, candidat.n2, candidat.n3, candidat.n4, candidat.n5, candidat.n6, candidat.n7, candidat.n8, candidat.n9, candidat.n10, candidat.n11, candidat.n12, candidat.n13, candidat.n14, candidat.n15, candidat.total1, candidat.total_6eme, candidat.[2n1], candidat.[2n2], candidat.[2n3], candidat.[2n4], candidat.[2n5], candidat.[2n6], candidat.[2n7], candidat.[2n8], candidat.[2n9], candidat.[2n10], candidat.[2n11], candidat.[2n12], candidat.[2n13], candidat.[2n14], candidat.[2n15], candidat.oral, candidat.total2, candidat.etat, candidat.Candidature, candidat.login, candidat.date_heure, candidat.etat_inistial, candidat.etat_modifie, candidat.date_modification, candidat.code_entete, candidat.diplome, candidat.matricule, candidat.etape1, candidat.etape2, candidat.etape3, candidat.moy_etape, candidat.moy
        FROM candidat "
    End Sub

    Private Sub CodeSqlToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CodeSqlToolStripMenuItem.Click
        ' Refresh repaints the form before the panel appears.
        Me.Refresh()
        Panel_code.Visible = True
    End Sub

    Private Sub AfficherToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AfficherToolStripMenuItem.Click
        Me.Refresh()
        ' The menu item goes through the load button's handler, so both share one load-and-log
        ' path.
        bnt_charger.PerformClick()
    End Sub

    Private Sub CentreComboBox_DropDownClosed(sender As Object, e As EventArgs) Handles CentreComboBox.DropDownClosed
        ' The status is set and the form repainted before the fill, because the fill runs on the
        ' UI thread and the label would otherwise not change until it ends.
        ToolStripLabel4.Text = "Chargement en cours..."
        Me.Refresh()
        ' In selection mode the whole selection table is loaded. Otherwise resultat is filtered by
        ' the selected value of the centre combo.
        If type_admis.Text = "Sélection" Then
            Me.resultatDataGridView.DataSource = SelectionBindingSource
            Me.SelectionTableAdapter.Fill(ModelDataSet.selection)
        Else
            Me.resultatDataGridView.DataSource = ResultatBindingSource
            Me.ResultatTableAdapter.FillBy(Me.ModelDataSet.resultat, CentreComboBox.SelectedValue)
        End If
        ToolStripLabel4.Text = "Prêt"
        If ResultatBindingSource.Count < 1 Then
            ToolStripLabel4.Text = "Pas d'enregistrement..."
        End If
    End Sub

    Private Sub ComboBox2_DropDownClosed(sender As Object, e As EventArgs) Handles ief_ComboBox.DropDownClosed
        ' Same flow as the centre combo, but resultat is filtered through FillBy4 on the displayed
        ' text of the IEF combo. Any fill error is shown in a message box rather than leaving the
        ' handler.
        Try
            ToolStripLabel4.Text = "Chargement en cours..."
            Me.Refresh()
            If type_admis.Text = "Sélection" Then
                Me.resultatDataGridView.DataSource = SelectionBindingSource
                Me.SelectionTableAdapter.Fill(ModelDataSet.selection)
            Else
                Me.resultatDataGridView.DataSource = ResultatBindingSource
                Me.ResultatTableAdapter.FillBy4(Me.ModelDataSet.resultat, ief_ComboBox.Text)
            End If
            ToolStripLabel4.Text = "Prêt"
            If ResultatBindingSource.Count < 1 Then
                ToolStripLabel4.Text = "Pas d'enregistrement..."
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, My.Application.Info.Title)
        End Try
    End Sub

    Private Sub ResultatBindingSource_PositionChanged(sender As Object, e As EventArgs) Handles ResultatBindingSource.PositionChanged
        ' Only type_examen values 1, 2 and 3 reset the status to "Prêt". Any other value leaves
        ' the status text as it was.
        Select Case type_examen
            Case 1
                ToolStripLabel4.Text = "Prêt"
            Case 2
                ToolStripLabel4.Text = "Prêt"
            Case 3
                ToolStripLabel4.Text = "Prêt"
        End Select
    End Sub

    Private Sub txt_code_GotFocus(sender As Object, e As EventArgs) Handles txt_code.GotFocus
        ' Each time the box gains focus it is emptied and refilled with freshly generated SQL, so
        ' text typed into it earlier is replaced.
        txt_code.Text = Nothing
        type_resultat = type_admis.Text

        ' A ComboBox_type text other than the three listed cases leaves the box empty, because it
        ' was cleared above.
        Select Case ComboBox_type.Text
            Case "Examen"
                code_sql_examen()
                txt_code.Text = txt_sql_examen
            Case "Concours"
                code_sql_concours()
                txt_code.Text = txt_sql_concours
            Case "2éme groupe"
                code_sql_2eme_groupe()
                txt_code.Text = txt_sql_2eme_groupe
        End Select
    End Sub

    Private Sub SelectionBindingSource_PositionChanged(sender As Object, e As EventArgs) Handles SelectionBindingSource.PositionChanged
        ToolStripLabel4.Text = "Prêt"
    End Sub

    Private Sub BindingNavigatorAddNewItem_Click(sender As Object, e As EventArgs) Handles BindingNavigatorAddNewItem.Click
        ' A new library entry needs a name, so the name field is revealed.
        nom_code.Visible = True
    End Sub

    Private Sub nom_code_LostFocus(sender As Object, e As EventArgs) Handles nom_code.LostFocus
        ' On leaving the name field, the current SQL becomes the library code's text. When
        ' txt_code is empty, biblio_code keeps its existing content.
        If txt_code.Text <> Nothing Then
            biblio_code.Text = txt_code.Text
        End If
    End Sub

    Private Sub ToolStripButton6_Click(sender As Object, e As EventArgs) Handles ToolStripButton6.Click
        ' Each click flips the visibility of the library panel.
        Select Case Panel_biblio.Visible
            Case True
                Panel_biblio.Visible = False
            Case False
                Panel_biblio.Visible = True
        End Select
    End Sub

    Private Sub ComboBox_total_LostFocus(sender As Object, e As EventArgs) Handles ComboBox_total.LostFocus
        ' mon_total keeps the combo's text as entered, not a converted number.
        mon_total = ComboBox_total.Text
    End Sub

    Private Sub FormaterDateToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FormaterDateToolStripMenuItem.Click
        ToolStripLabel4.Text = "Traitement en cours..."
        Me.Refresh()
        OleDbCommand1.CommandType = CommandType.Text
        ' Keeps only the first 10 characters of ne in every candidat row. For example, a
        ' 19-character value is cut to its first 10, and shorter values stay unchanged.
        OleDbCommand1.CommandText = "UPDATE candidat SET candidat.ne = Left$([candidat].[ne],10)"
        Try
            OleDbConnection1.ConnectionString = cnn
            OleDbConnection1.Open()
            ' ExecuteNonQuery returns the number of rows the UPDATE touched, and that count is
            ' shown in the status.
            Dim nbFiches As Integer = OleDbCommand1.ExecuteNonQuery()
            OleDbConnection1.Close()
            ToolStripLabel4.Text = CStr(nbFiches) & " fiches traitées."
            Me.Refresh()
        Catch ex As Exception
            ' On failure the connection is closed but no message is set, so the status still reads
            ' "Traitement en cours...".
            OleDbConnection1.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Runs whatever statement the caller last put in OleDbCommand1, on a connection opened only
    ''' for this call. The affected-row count goes to x and then to the status text.
    ''' </summary>
    Private Sub run_sql()
        ToolStripLabel4.Text = "Traitement en cours..."
        Me.Refresh()
        OleDbConnection1.ConnectionString = cnn
        OleDbConnection1.Open()
        ' Finally closes the connection even when execution throws. The exception still reaches
        ' the caller, and in that case the status line is not updated.
        Try
            x = OleDbCommand1.ExecuteNonQuery()
        Finally
            OleDbConnection1.Close()
        End Try
        ToolStripLabel4.Text = CStr(x) & " candidats traités"
    End Sub

    Private Sub ÉmeToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ÉmeToolStripMenuItem.Click
        Try
            Me.Refresh()
            ' The report object, title and record-selection formula are set before the print form
            ' is shown. The formula matches the examen field against _db followed by an.
            monEtat = New Etat_stats_statut
            titre_etat = "Statistiques par statut - 6éme"
            selection_repport = "{autre_par_ep.examen} Like '" & _db & an & "'"
            afficher_formulaire(F_imprimer)
        Catch ex As Exception
            ' titre_etat is appended directly after the period, with no space.
            ToolStripLabel4.Text = "Impossible d'imprimer." & titre_etat
            Me.Refresh()
            My.Computer.Audio.PlaySystemSound(System.Media.SystemSounds.Beep)
        End Try
    End Sub

    Private Sub CfeeToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CfeeToolStripMenuItem.Click
        Try
            Me.Refresh()
            monEtat = New Etat_stats_statut_cfee
            titre_etat = "Statistiques par statut - Cfee"
            selection_repport = "{autre_par_ep.examen} like '" & _db & an & "'"
            afficher_formulaire(F_imprimer)
        Catch ex As Exception
            ToolStripLabel4.Text = "Impossible d'imprimer." & titre_etat
            Me.Refresh()
            My.Computer.Audio.PlaySystemSound(System.Media.SystemSounds.Beep)
        End Try
    End Sub

    Private Sub RésultatToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RésultatToolStripMenuItem.Click
        Me.Refresh()
        OleDbCommand1.CommandType = CommandType.Text
        ' The first four labels run txt_code as typed, adding to whatever the tables already hold.
        ' Any label not listed does nothing.
        Select Case type_admis.Text
            Case "Admissible"
                OleDbCommand1.CommandText = txt_code.Text
                run_sql()
                suivi("TRAITER LES CANDIDATS ADMISSIBLES")
            Case "Repêché"
                OleDbCommand1.CommandText = txt_code.Text
                run_sql()
                suivi("TRAITER LES CANDIDATS REPECHES")
            Case "Liste attente"
                OleDbCommand1.CommandText = txt_code.Text
                run_sql()
                suivi("TRAITER LES CANDIDATS DE LA LISTE D'ATTENTE")
            Case "2éme groupe"
                OleDbCommand1.CommandText = txt_code.Text
                run_sql()
                suivi("TRAITER LES CANDIDATS DU 2EME GROUPE")
            Case "Sélection"
                ' The selection table is emptied before the generated SQL runs, so the run
                ' replaces its rows instead of adding to them. If the second statement fails, the
                ' table is left empty and suivi is not reached.
                OleDbCommand1.CommandText = "DELETE FROM selection"
                run_sql()
                OleDbCommand1.CommandText = txt_code.Text
                run_sql()
                suivi("TRAITER LES CANDIDATS SELECTIONNES")
            Case "Admis"
                ' Same replace order for resultat. Running the DELETE after the insert would wipe
                ' the rows just added.
                OleDbCommand1.CommandText = "DELETE FROM resultat"
                run_sql()
                OleDbCommand1.CommandText = txt_code.Text
                run_sql()
                suivi("TRAITER LES CANDIDATS ADMIS")
        End Select
    End Sub

    Private Sub ToutAnnulerToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ToutAnnulerToolStripMenuItem.Click
        Me.Refresh()
        ' Both result tables are emptied, one statement per run_sql call. An error in the first
        ' stops the second.
        OleDbCommand1.CommandText = "DELETE FROM resultat"
        run_sql()
        OleDbCommand1.CommandText = "DELETE FROM selection"
        run_sql()
        suivi("ANNULER LES RESULTATS")
    End Sub

    Private Sub AjouterÀLaListeToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AjouterÀLaListeToolStripMenuItem.Click
        Me.Refresh()
        ' The typed SQL runs first. The UPDATE that follows has no WHERE, so every resultat row,
        ' including rows present before, takes the selected label.
        OleDbCommand1.CommandText = txt_code.Text
        run_sql()
        OleDbCommand1.CommandText = "UPDATE resultat SET resultat.resultat='" & type_admis.SelectedItem & "'"
        run_sql()
        suivi("AJOUTER LES CANDIDATS A LA LISTE DES CANDIDATS SELECTIONNES")
    End Sub

    ''' <summary>
    ''' Shows a form non-modally. Hiding and then showing it brings an already open form back into
    ''' view, and WindowState restores it if it was minimized.
    ''' </summary>
    Private Sub afficher_formulaire(ByVal frm As Form)
        F_interface.Label_etat.Text = "Impression en cours.."
        Me.Refresh()
        frm.ShowInTaskbar = True
        frm.Hide()
        frm.Show()
        frm.WindowState = FormWindowState.Normal
        ' Show does not wait for the form to close, so the main window's label returns to "Prêt"
        ' right away.
        F_interface.Label_etat.Text = "Prêt"
        Me.Refresh()
    End Sub

    Private Sub F_admis_Resize(sender As Object, e As EventArgs) Handles Me.Resize
        ' Any resize of this form maximizes F_interface.
        F_interface.WindowState = FormWindowState.Maximized
    End Sub

    Private Sub ComboBox_type_LostFocus(sender As Object, e As EventArgs) Handles ComboBox_type.LostFocus
        ' The caption of the threshold field follows the chosen type, and mon_total is refreshed
        ' from the total combo in each listed case.
        Select Case ComboBox_type.Text
            Case "Examen"
                Label4.Text = "POINTS:"
                mon_total = ComboBox_total.Text
            Case "Concours"
                ' Val reads the leading number of point.Text: "12abc" gives 12 and an empty box
                ' gives 0.
                nb = Val(point.Text)
                Label4.Text = "NOMBRE:"
                mon_total = ComboBox_total.Text
            Case "2éme groupe"
                Label4.Text = "<="
                mon_total = ComboBox_total.Text
        End Select
    End Sub

    Private Sub bnt_charger_Click(sender As Object, e As EventArgs) Handles bnt_charger.Click
        ToolStripLabel4.Text = "Chargement en cours..."
        ' Unlike the combo handlers, each branch checks the count of the binding source it just
        ' filled.
        If type_admis.Text = "Sélection" Then
            Me.resultatDataGridView.DataSource = SelectionBindingSource
            Me.SelectionTableAdapter.Fill(ModelDataSet.selection)
            ToolStripLabel4.Text = "Prêt"
            If SelectionBindingSource.Count < 1 Then
                ToolStripLabel4.Text = "Pas d'enregistrement..."
            End If
        Else
            Me.resultatDataGridView.DataSource = ResultatBindingSource
            Me.ResultatTableAdapter.FillBy(Me.ModelDataSet.resultat, CentreComboBox.SelectedValue)
            ToolStripLabel4.Text = "Prêt"
            If ResultatBindingSource.Count < 1 Then
                ToolStripLabel4.Text = "Pas d'enregistrement..."
            End If
        End If
        ' The same action label is logged whichever table was loaded.
        suivi("AFFICHER LES CANDIDATS SELECTIONNES")
    End Sub

    Private Sub fermer_code_Click(sender As Object, e As EventArgs) Handles fermer_code.Click
        Panel_code.Visible = False
    End Sub

    Private Sub ExécuterToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExécuterToolStripMenuItem.Click
        Me.Refresh()
        ' Executing from this menu reuses the Résultat handler and its per-label logic.
        RésultatToolStripMenuItem.PerformClick()
    End Sub

    Private Sub ParamétresToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ParamétresToolStripMenuItem.Click
        Panel_code.Visible = True
        ' champs gets focus so a field can be picked as soon as the panel opens.
        champs.Select()
        suivi("PARAMETRES UN CODE SQL")
    End Sub

    Private Sub CopierToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CopierToolStripMenuItem.Click
        copy()
    End Sub

    Private Sub resultatDataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles resultatDataGridView.CellContentClick
        ' Any cell click opens the code panel. Only type_examen 3 adds behaviour: a click in
        ' column 0 inverts that row's checkbox value.
        Panel_code.Visible = True
        champs.Select()
        Select Case type_examen
            Case 1
            Case 2
            Case 3
                If e.ColumnIndex = 0 Then
                    If resultatDataGridView.CurrentRow.Cells(0).Value = True Then
                        resultatDataGridView.CurrentRow.Cells(0).Value = False
                    Else
                        resultatDataGridView.CurrentRow.Cells(0).Value = True
                    End If
                Else
                End If
        End Select
    End Sub

    Private Sub resultatDataGridView_Click(sender As Object, e As EventArgs) Handles resultatDataGridView.Click
        ' Each click stores the grid's current selection as clipboard-ready data in d.
        d = resultatDataGridView.GetClipboardContent()
    End Sub

    Private Sub enr_code_Click(sender As Object, e As EventArgs) Handles enr_code.Click
        ToolStripLabel4.Text = "Enregistrement cours..."

        Me.Refresh()
        Try
            ' Validate commits the control being edited, and EndEdit pushes the current row into
            ' the data table. Both must come before Update, or the last edit would not be written.
            Me.Validate()
            Me.TxtsqlBindingSource.EndEdit()
            Me.Txt_sqlTableAdapter.Update(Me.ModelDataSet.txt_sql)
            ' The codes are read again with the numbers the file gave the new ones.
            Me.Txt_sqlTableAdapter.FillBy(Me.ModelDataSet.txt_sql, _db)
            ToolStripLabel4.Text = "Prêt"
            nom_code.Visible = False
            Panel_biblio.Visible = False
            Me.Refresh()
            suivi("ENREGISTRER LES MODIFICATIONS APPORTES A LA BIBLIOTHEQUE DES CODES SQL")
        Catch ex As Exception
            MessageBox.Show(ex.Message, My.Application.Info.Title)
        End Try
        ' These two lines run whether the save succeeded or failed.
        Me.code_ComboBox.Visible = True
        nom_code.Visible = False
    End Sub

    ''' <summary>
    ''' Runs the library code in biblio_code and reports success as a Boolean, so the labelling menu
    ''' items can stop when it fails. Any exception, whatever its cause, is reported as incorrect
    ''' SQL.
    ''' </summary>
    Private Function traiter() As Boolean
        ToolStripLabel4.Text = "Traitement en cours..."
        Me.Refresh()
        Try
            ' The connection string set here stays on OleDbConnection1 after Close. The menu
            ' handlers below rely on it when they reopen the connection.
            OleDbConnection1.ConnectionString = cnn
            OleDbConnection1.Open()
            OleDbCommand1.CommandType = CommandType.Text
            OleDbCommand1.CommandText = biblio_code.Text
            x = OleDbCommand1.ExecuteNonQuery()
            OleDbConnection1.Close()
            ToolStripLabel4.Text = CStr(x) & " candidats traités"
            Return True
        Catch ex As Exception
            ToolStripLabel4.Text = "Code sql incorrect.."
            OleDbConnection1.Close()
            Return False
        End Try
    End Function

    Private Sub TotalPointToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TotalPointToolStripMenuItem.Click
        Try
            ' Shows the value exposed by the table adapter's barre_tp member. Any exception is
            ' ignored and the status is left unchanged.
            ToolStripLabel4.Text = "Barre est égale à: " & ResultatTableAdapter.barre_tp.ToString
        Catch ex As Exception

        End Try
    End Sub

    Private Sub ÉmeToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles ÉmeToolStripMenuItem1.Click
        Try
            ' Same as above for barre_6eme.
            ToolStripLabel4.Text = "Barre est égale à: " & ResultatTableAdapter.barre_6eme.ToString
        Catch ex As Exception

        End Try
    End Sub

    Private Sub OralToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OralToolStripMenuItem.Click
        Try
            ' Same as above for barre_oral.
            ToolStripLabel4.Text = "Barre est égale à: " & ResultatTableAdapter.barre_oral.ToString
        Catch ex As Exception

        End Try
    End Sub

    Private Sub EcritToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles EcritToolStripMenuItem.Click
        Try
            ' Same as above for barre_ecrit.
            ToolStripLabel4.Text = "Barre est égale à: " & ResultatTableAdapter.barre_ecrit.ToString
        Catch ex As Exception

        End Try
    End Sub

    Private Sub fermer_bilio_Click(sender As Object, e As EventArgs) Handles fermer_bilio.Click
        Panel_biblio.Visible = False
    End Sub

    Private Sub nom_code_TextChanged(sender As Object, e As EventArgs) Handles nom_code.TextChanged
        ' Every edit to the code name copies _db into _examen, so a new code is tagged with the
        ' current database value.
        _examen.Text = _db
    End Sub

    Private Sub bnt_enr_Click(sender As Object, e As EventArgs) Handles bnt_enr.Click
        ToolStripLabel4.Text = "Enregistrement en cours..."
        ' The connection is closed before and after the save, because the table adapter's Update
        ' works independently of OleDbConnection1.
        OleDbConnection1.Close()
        Me.Validate()
        Me.ResultatBindingSource.EndEdit()
        ' Only resultat is written. An Update failure is not caught here.
        Me.ResultatTableAdapter.Update(Me.ModelDataSet.resultat)
        ToolStripLabel4.Text = "Prêt"
        OleDbConnection1.Close()
    End Sub

    Private Sub ComboBox3_SelectedIndexChanged(sender As Object, e As EventArgs) Handles code_ComboBox.SelectedIndexChanged
        suivi("CHOISIR LE CODE")
    End Sub

    Private Sub BindingNavigatorDeleteItem_Click(sender As Object, e As EventArgs) Handles BindingNavigatorDeleteItem.Click
        suivi("SUPPRIMER LE CODE")
    End Sub

    Private Sub AdmisToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AdmisToolStripMenuItem.Click
        ' Two steps: the library code runs first. Only if it succeeds is every RESULTAT row
        ' labelled, here as "Admis".
        If Not traiter() Then Exit Sub
        OleDbCommand1.CommandType = CommandType.Text
        OleDbCommand1.CommandText = "UPDATE RESULTAT SET RESULTAT='Admis'"
        ' Open reuses the connection string that traiter left in place. The Finally block then
        ' closes the connection even if the UPDATE throws.
        OleDbConnection1.Open()
        Try
            x = OleDbCommand1.ExecuteNonQuery()
        Finally
            OleDbConnection1.Close()
        End Try
    End Sub

    Private Sub ListeDattenteToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ListeDattenteToolStripMenuItem.Click
        ' Same two-step flow, with the label "Liste attente".
        If Not traiter() Then Exit Sub
        OleDbCommand1.CommandType = CommandType.Text
        OleDbCommand1.CommandText = "UPDATE RESULTAT SET RESULTAT='Liste attente'"
        OleDbConnection1.Open()
        Try
            x = OleDbCommand1.ExecuteNonQuery()
        Finally
            OleDbConnection1.Close()
        End Try
    End Sub

    Private Sub ÉmeGroupeToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ÉmeGroupeToolStripMenuItem.Click
        ' Same two-step flow, with the label "2eme groupe".
        If Not traiter() Then Exit Sub
        OleDbCommand1.CommandType = CommandType.Text
        OleDbCommand1.CommandText = "UPDATE RESULTAT SET RESULTAT='2eme groupe'"
        OleDbConnection1.Open()
        Try
            x = OleDbCommand1.ExecuteNonQuery()
        Finally
            OleDbConnection1.Close()
        End Try
    End Sub

    Private Sub AdmissiblesToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AdmissiblesToolStripMenuItem.Click
        ' Same two-step flow, with the label "Admissible".
        If Not traiter() Then Exit Sub
        OleDbCommand1.CommandType = CommandType.Text
        OleDbCommand1.CommandText = "UPDATE RESULTAT SET RESULTAT='Admissible'"
        OleDbConnection1.Open()
        Try
            x = OleDbCommand1.ExecuteNonQuery()
        Finally
            OleDbConnection1.Close()
        End Try
    End Sub

    Private Sub ExécuterToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles ExécuterToolStripMenuItem1.Click
        ' The Boolean result is not used; traiter's own status text reports the outcome.
        traiter()
    End Sub

    Private Sub traiter_code_Click(sender As Object, e As EventArgs) Handles traiter_code.Click
        ' Only assigns the connection string and closes the connection. No statement is run.
        OleDbConnection1.ConnectionString = cnn
        OleDbConnection1.Close()
    End Sub
End Class
