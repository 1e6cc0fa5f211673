' Event handlers that load, filter, fill in and change candidate records for the centre held in
' numCentre. Most handlers branch on type_examen (1, 2 or 3), which picks both the set of controls
' to fill and the table adapter query to run. Reads and saves go through the typed ModelDataSet
' adapters, while deleting a candidate and copying one into the resultat table run hand-written
' OleDb commands on candidat_OleDbCommand with the connection string in cnn. Fields shared across
' handlers include d, which holds the clipboard content for the copy items, and choix_option,
' which passes the chosen option to filtre_option. Entering a correction number first needs the
' code typed in txt_code, which reveals N_correctionTextBox, and pressing Enter there then opens
' F_ecrits.
Imports System.Data.OleDb

Partial Public Class F_candidats
    Inherits System.Windows.Forms.Form

    Private Sub PrenomTextBox_LostFocus(sender As Object, e As System.EventArgs) Handles PrenomTextBox.LostFocus
        ' Precedence makes this (Count > 1) = False, so the defaults are filled when a candidate is
        ' added to a list of zero or one candidate, never when it holds two or more.
        If CandidatBindingSource.Count > 1 = False And etat_utilisateur = "ajout" Then
            CentreComboBox.SelectedValue = numCentre
            ' type_examen picks which controls get defaults: 1 fills the _simple controls, 2 the
            ' _jury ones and 3 the _prof ones. Any other value leaves only the centre set by the
            ' line above.
            Select Case type_examen
                Case 1
                    EtatComboBox.Text = "PRESENT(E)"
                    EpsComboBox.Text = "APTE"
                    ' The locality comes from nomIden for the current centre number, and it is
                    ' overwritten each time the defaults are filled.
                    LocaliteTextBox_simple.Text = nomIden(numCentre)
                    If N_ordreTextBox_simple.Text = "" Then
                        ' The order number is the centre number followed by the UTC day, hour,
                        ' minute, second, month and year, each on two digits (four for the year).
                        ' With centre 12, day 5, hour 9, minute 7, second 3 and month 4 it starts
                        ' "120509070304". It is only generated while the box is empty, so an
                        ' existing number is kept.
                        N_ordreTextBox_simple.Text = numCentre & Date.UtcNow.ToString("ddHHmmssMMyyyy")
                    End If
                Case 2
                    ComboBox1.Text = "APTE"
                    etat_ComboBox.Text = "PRESENT(E)"
                    LocaliteTextBox_jury.Text = nomIden(numCentre)
                    If N_ordreTextBox_jury.Text = "" Then
                        N_ordreTextBox_jury.Text = numCentre & Date.UtcNow.ToString("ddHHmmssMMyyyy")
                    End If
                Case 3
                    ' In VB an empty string compares equal to Nothing, so a blank diploma box also
                    ' gets Sautre, while a diploma already chosen is kept.
                    If opDiplomeComboBox.Text = Nothing Then opDiplomeComboBox.Text = Sautre
                    opEtat_ComboBox.Text = "PRESENT(E)"
                    opEpsComboBox.Text = "APTE"
                    LocaliteTextBox_prof.Text = nomIden(numCentre)
                    If N_ordreTextBox_prof.Text = "" Then
                        N_ordreTextBox_prof.Text = numCentre & Date.UtcNow.ToString("ddHHmmssMMyyyy")
                    End If
            End Select
        End If
    End Sub

    Private Sub CentreComboBox_DropDownClosed(sender As Object, e As System.EventArgs) Handles CentreComboBox.DropDownClosed
        change_centre()
    End Sub
    Private Sub change_centre()

    End Sub

    ''' <summary>
    ''' The expected code is code_admin followed by the current UTC minute, with no leading zero. At
    ''' minute 7 it is code_admin &amp; "7", and at minute 42 it is code_admin &amp; "42", so a code
    ''' typed across a minute change no longer matches. Each keystroke re-runs the check.
    ''' </summary>
    Private Sub txt_code_TextChanged(sender As Object, e As System.EventArgs) Handles txt_code.TextChanged
        If code_admin <> Nothing Then
            If txt_code.Text = code_admin & Date.UtcNow.Minute Then ' on verifi si cest le bon mot de passe
                ' Clearing the box raises TextChanged again with empty text, which cannot match
                ' because the minute part is always appended.
                txt_code.Text = Nothing
                Panel_code.Visible = False
                N_correctionTextBox.ReadOnly = False
                label_n_correction.Visible = True
                N_correctionTextBox.Visible = True
                ' The status text is set to "Ajout en cours..." and then straight back to "Prêt"
                ' in the same handler, so the label ends on "Prêt".
                ToolStripLabel1.Text = "Ajout en cours..." 'afficher une information dans la barre de statue
                N_correctionTextBox.Select()
                ToolStripLabel1.Text = "Prêt" : ToolStripLabel1.Owner.Refresh()
                suivi("LEVER L'ANONYMAT D'UN CANDIDAT N°" & N_inscritTextBox.Text & " DU CENTRE " & F_interface.centre_ComboBox.Text)
            End If
        Else
            ' Without a code_admin, every keystroke shows the refusal text and the entry panel
            ' stays as it is.
            ToolStripLabel1.Text = "Non autorisée..." : ToolStripLabel1.Owner.Refresh()
        End If
    End Sub

    Private Sub SupprimerToolStripMenuItem2_Click(sender As Object, e As System.EventArgs) Handles SupprimerToolStripMenuItem2.Click
        Me.Refresh()
        ' The prompt names the first cell of the establishment grid's current row, but both
        ' deletes below use the number in N_etablissementTextBox.
        Dim x As Object = MsgBox("Supprimer les candidats de l'établissement " & EtablissementDataGridView.CurrentRow.Cells(0).Value, MsgBoxStyle.YesNo, My.Application.Info.Title)
        If x = MsgBoxResult.Yes Then 'On verifi si on peut supprimer l'établissement
            Try
                ' Candidates are deleted before the establishment, and both deletes are limited to
                ' numCentre. If the first call throws, the second is not run and the error appears
                ' in the message box.
                CandidatTableAdapter.sup_candidat(numCentre, Convert.ToDecimal(N_etablissementTextBox.Text)) ' supprimer tout les candidats de cet établissement
                EtablissementTableAdapter.sup_etablissement(numCentre, Convert.ToDecimal(N_etablissementTextBox.Text))
                suivi("SUPPRIMER L'ETABLISSEMENT " & N_etablissementTextBox.Text)
                bnt_charger.PerformClick() 'recharger la liste
            Catch ex As Exception
                MessageBox.Show(ex.Message, "Synemex XP.NET" & String.Format(" version {0}", My.Application.Info.Version.ToString), MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End If
    End Sub

    Private Sub EnregistrerToolStripMenuItem2_Click_1(sender As Object, e As System.EventArgs) Handles EnregistrerToolStripMenuItem2.Click
        Me.Refresh()
        Try
            ToolStripLabel1.Text = "Enregistrement en cours..." : ToolStripLabel1.Owner.Refresh() 'afficher une information dans la barre de statue
            ' Validate pushes pending control edits into the bound data, and EndEdit commits the
            ' current establishment row, so Update also writes the row still being edited.
            Me.Validate()
            CentreetablissementBindingSource.EndEdit()
            EtablissementTableAdapter.Update(ModelDataSet.etablissement) 'On met a jour la BDD
            ' Saving hides changer_etab again, which ChangerToolStripMenuItem shows.
            changer_etab.Visible = False


            ToolStripLabel1.Text = "Prêt" : ToolStripLabel1.Owner.Refresh()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Synemex XP.NET" & String.Format(" version {0}", My.Application.Info.Version.ToString), MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub AfficherLesCandidatsToolStripMenuItem_Click(sender As Object, e As System.EventArgs) Handles AfficherLesCandidatsToolStripMenuItem.Click
        Me.Refresh()
        Try
            ' Any failure here is reported in a message box.
            CandidatTableAdapter.FillBy15(ModelDataSet.candidat, N_etablissementTextBox.Text, numCentre)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Synemex XP.NET" & String.Format(" version {0}", My.Application.Info.Version.ToString), MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub ChangerToolStripMenuItem_Click(sender As Object, e As System.EventArgs) Handles ChangerToolStripMenuItem.Click
        ' Showing changer_etab lets the user choose an establishment that its DropDownClosed
        ' handler writes into every listed candidate.
        changer_etab.Visible = True
        ToolStripLabel1.Owner.Refresh()
    End Sub

    Private Sub AfficherLesCandidatsToolStripMenuItem1_Click(sender As Object, e As System.EventArgs) Handles AfficherLesCandidatsToolStripMenuItem1.Click
        Me.Refresh()
        Try
            ' Empty or non-numeric establishment text throws in Convert.ToDecimal, and that
            ' exception is reported in a message box too.
            CandidatTableAdapter.FillBy3(ModelDataSet.candidat, Convert.ToDecimal(N_etablissementTextBox.Text))
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Synemex XP.NET" & String.Format(" version {0}", My.Application.Info.Version.ToString), MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub CandidatDataGridView_CellContentClick(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles CandidatDataGridView.CellContentClick
        CandidatDataGridView.CurrentRow.Selected = True
        ' The clipboard content of the selected row is kept in d for the copy menu items.
        d = CandidatDataGridView.GetClipboardContent()

        ' The age check is run again for the clicked row, so CandidatureComboBox and Label_age
        ' follow the candidate now selected.
        verrou_age()
    End Sub

    ''' <summary>
    ''' Removes the candidate whose N_ordre is in xordre from resultat. Unless x is "E", it then
    ''' copies that candidate's candidat row back into resultat, with the establishment taken from
    ''' N_etablissementComboBox and the resultat column set to x. The text x is also stored in
    ''' selection_Label, and the candidate table is saved.
    ''' </summary>
    Private Sub selectionner(ByVal x As String)
        Try
            Dim etat As String = "DESELECTIONNE"
            CandidatDataGridView.CurrentRow.Selected = True

            ' The connection string is reassigned from cnn on each call, so the shared connection
            ' always uses the current database.
            candidat_OleDbConnection.ConnectionString = cnn
            candidat_OleDbCommand.CommandType = CommandType.Text
            candidat_OleDbCommand.Parameters.Clear()
            candidat_OleDbCommand.CommandText = _
                "DELETE resultat.N_ordre, resultat.N_inscrit, resultat.N_correction, resultat.centre, resultat.jury, resultat.nom, resultat.prenom, resultat.ne, resultat.lieu, resultat.N_etablissement, resultat.etablissement, resultat.autre, resultat.localite, resultat.eps, resultat.lv1, resultat.lv2, resultat.Eo, resultat.Ep, resultat.Ef, resultat.resultat, resultat.sexe, resultat.n1, resultat.n2, resultat.n3, resultat.n4, resultat.n5, resultat.n6, resultat.n7, resultat.n8, resultat.n9, resultat.n10, resultat.n11, resultat.n12, resultat.n13, resultat.n14, resultat.n15, resultat.total1, resultat.[2n1], resultat.[2n2], resultat.[2n3], resultat.[2n4], resultat.[2n5], resultat.[2n6], resultat.[2n7], resultat.[2n8], resultat.[2n9], resultat.[2n10], resultat.[2n11], resultat.[2n12], resultat.[2n13], resultat.[2n14], resultat.[2n15], resultat.oral, resultat.total2, resultat.etat, resultat.Candidature, resultat.login, resultat.date_heure, resultat.code_entete, resultat.diplome, resultat.matricule, resultat.cem, resultat.id, resultat.etape1, resultat.etape2, resultat.etape3, resultat.moy_etape, resultat.moy FROM resultat WHERE (((resultat.N_ordre)=?));"
            ' OleDb binds ? markers by position and ignores the parameter names, so this single
            ' value feeds the one ? in the DELETE.
            candidat_OleDbCommand.Parameters.AddWithValue("@N_ordre", xordre.Text)
            candidat_OleDbConnection.Open()
            candidat_OleDbCommand.ExecuteReader()
            candidat_OleDbConnection.Close()
            candidat_OleDbCommand.Parameters.Clear()
            ToolStripLabel1.Text = "1 candidat déselectionné"
            ' With x = "E" only the delete runs, so the candidate is left out of resultat and etat
            ' stays "DESELECTIONNE" in the log line.
            If x <> "E" Then
                'RECUPERATION DES INFORMATION POUR L'ENVOYER DANS LA TABLE RESULTAT
                candidat_OleDbCommand.CommandText = _
                    "INSERT INTO resultat ( N_ordre, N_inscrit, N_correction, centre, jury, nom, prenom, ne, lieu, N_etablissement, etablissement, autre, localite, eps, lv1, lv2, Eo, Ep, Ef, resultat, sexe, n1, n2, n3, n4, n5, n6, n7, n8, n9, n10, n11, n12, n13, n14, n15, total1, total_6eme, 2n1, 2n2, 2n3, 2n4, 2n5, 2n6, 2n7, 2n8, 2n9, 2n10, 2n11, 2n12, 2n13, 2n14, 2n15, oral, total2, etat, Candidature, login, date_heure, etat_inistial, etat_modifie, date_modification, code_entete, diplome, matricule, etape1, etape2, etape3, moy_etape, moy )" & vbCrLf & _
                    "            SELECT candidat.N_ordre, candidat.N_inscrit, candidat.N_correction, candidat.centre, candidat.jury, candidat.nom, candidat.prenom, candidat.ne, candidat.lieu, candidat.N_etablissement, ?, candidat.autre, candidat.localite, candidat.eps, candidat.lv1, candidat.lv2, candidat.Eo, candidat.Ep, candidat.Ef, ?, candidat.sexe, candidat.n1, candidat.n2, candidat.n3, candidat.n4, candidat.n5, candidat.n6, candidat.n7, candidat.n8, candidat.n9, candidat.n10, candidat.n11, candidat.n12, candidat.n13, candidat.n14, candidat.n15, candidat.total1, candidat.total_6eme, candidat.[2n1], candidat.[2n2], candidat.[2n3], candidat.[2n4], candidat.[2n5], candidat.[2n6], candidat.[2n7], candidat.[2n8], candidat.[2n9], candidat.[2n10], candidat.[2n11], candidat.[2n12], candidat.[2n13], candidat.[2n14], candidat.[2n15], candidat.oral, candidat.total2, candidat.etat, candidat.Candidature, candidat.login, candidat.date_heure, candidat.etat_inistial, candidat.etat_modifie, candidat.date_modification, candidat.code_entete, candidat.diplome, candidat.matricule, candidat.etape1, candidat.etape2, candidat.etape3, candidat.moy_etape, candidat.moy" & vbCrLf & _
                    "            FROM candidat WHERE candidat.N_ordre =?;"
                ' The three values must be added in this order because OleDb matches them to the ?
                ' markers left to right. The order is the establishment text, then x for resultat,
                ' then N_ordre for the WHERE clause.
                candidat_OleDbCommand.Parameters.AddWithValue("@etablissement", N_etablissementComboBox.Text)
                candidat_OleDbCommand.Parameters.AddWithValue("@resultat", x)
                candidat_OleDbCommand.Parameters.AddWithValue("@N_ordre", xordre.Text)

                candidat_OleDbConnection.Open() 'envoyer la requete
                candidat_OleDbCommand.ExecuteReader()
                candidat_OleDbConnection.Close()
                candidat_OleDbCommand.Parameters.Clear()
                ToolStripLabel1.Text = "1 candidat selectionné"
                etat = "SELECTIONNE"
            End If
            candidat_OleDbConnection.Close()

            selection_Label.Text = x 'on met a jour le champ "selectionner" avec une reference au correcteur.
            Me.Validate()
            CandidatBindingSource.EndEdit()
            ' selection_Label is presumably bound to the candidate row, so saving after setting it
            ' stores x in the candidat table as well.
            CandidatTableAdapter.Update(ModelDataSet.candidat)
            suivi("CANDIDATS SELECTIONNER LE CANDIDAT  N° DE TABLE " & N_inscritTextBox.Text & " " & PrenomTextBox.Text & " " & NomTextBox.Text & " " & nele_MaskedTextBox.Text & " " & LieuTextBox.Text & " " & N_etablissementComboBox.Text & " " & jury_ComboBox.Text & " " & CentreComboBox.Text & " " & etat)

        Catch ex As Exception
            ' On any failure the error is shown and the shared connection is closed, so the next
            ' command can open it again.
            MessageBox.Show(ex.Message)

            candidat_OleDbConnection.Close()

        End Try

    End Sub

    Private Sub bnt_saisie_Click(sender As System.Object, e As System.EventArgs) Handles bnt_saisie.Click
        Dim x As Boolean = True
        ' The Select toggles on the current Enabled value: False enables entry of the registration
        ' number, and True (x) disables it again. The button image and the focused box change to
        ' match.
        Select Case N_inscritTextBox.Enabled
            Case False
                bnt_saisie.Image = My.Resources.notes_orales
                N_inscritTextBox.Enabled = True
                N_inscritTextBox.Select()
                Me.Refresh()
                suivi("ACTIVER LA SAISIE DU N°INSCRIT")
            Case x
                bnt_saisie.Image = My.Resources.notes
                N_inscritTextBox.Enabled = False
                PrenomTextBox.Select()
                Me.Refresh()
                suivi("DESACTIVER LA SAISIE DU N°INSCRIT")
        End Select
    End Sub

    Private Sub N_correctionTextBox_KeyDown(ByVal sender As Object, _
    ByVal e As System.Windows.Forms.KeyEventArgs) Handles N_correctionTextBox.KeyDown

        ' Only Enter acts here. option_arabe is first reset, then set from the option box that
        ' belongs to the exam type: "FRANCO-ARABE" for types 1 and 2, and "ARABE" for type 3.
        If e.KeyCode = Keys.Enter Then
            option_arabe = False
            Select Case type_examen
                Case 1
                    If option_simpleComboBox.Text = "FRANCO-ARABE" Then
                        option_arabe = True
                    End If
                Case 2
                    If EoComboBox.Text = "FRANCO-ARABE" Then
                        option_arabe = True
                    End If
                Case 3
                    If option_proComboBox.Text = "ARABE" Then
                        option_arabe = True
                    End If
            End Select

            F_interface.Label_etat.Text = "Ouverture en cours..."
            F_interface.Label_etat.Refresh()
            ToolStripLabel1.Owner.Refresh()
            ' N_correctionTextBox must hold an integer; empty or non-numeric text leaves the
            ' form as it is.
            Dim xcorrection As Integer
            If Not Integer.TryParse(N_correctionTextBox.Text, xcorrection) Then
                F_interface.Label_etat.Text = "Prêt"
                F_interface.Label_etat.Refresh()
                Exit Sub
            End If
            ' num_correction gets the parsed number before F_ecrits is shown. The box and its
            ' label are hidden again, so the next entry needs the code in txt_code once more.
            num_correction = xcorrection : N_correctionTextBox.Visible = False : label_n_correction.Visible = False
            F_ecrits.Show()
            F_interface.Label_etat.Text = "Prêt"
            F_interface.Label_etat.Refresh()
        End If
    End Sub
    ''' <summary>
    ''' Works out an age as an minus the birth year only, ignoring month and day, and only when _db
    ''' is "CFEE" and the list has rows. For example, a difference of 15 gives "too old" and 9 gives
    ''' "too young", and both lock Candidature to "CFEE". Values from 10 to 14 unlock it and clear
    ''' the message.
    ''' </summary>
    Private Sub verrou_age()
        Try
            ' The date is converted before the row count is checked, so text that is not a date
            ' shows the error message even when the list is empty.
            Dim xdatenele As Date = Convert.ToDateTime(nele_MaskedTextBox.Text)
            If CandidatBindingSource.Count > 0 Then
                If _db = "CFEE" Then
                    Dim xage As Integer = an - Convert.ToDateTime(nele_MaskedTextBox.Text).Year
                    Select Case xage
                        Case Is > 14
                            CandidatureComboBox.Text = "CFEE" : CandidatureComboBox.Enabled = False : Label_age.Text = "Trop agé(e) pour se présenter au concours d'Entrée en 6EME."
                        Case Is < 10
                            CandidatureComboBox.Text = "CFEE" : CandidatureComboBox.Enabled = False : Label_age.Text = "Trop jeune pour se présenter au CFEE/6EME."
                        Case Else
                            CandidatureComboBox.Enabled = True : Label_age.Text = ""
                    End Select
                End If
            End If
        Catch ex As Exception
            Label_age.Text = "La date de naissance n'est pas une date correcte."
        End Try
    End Sub


    Private Sub nele_MaskedTextBox_LostFocus(sender As Object, e As System.EventArgs) Handles nele_MaskedTextBox.LostFocus
        verrou_age()
    End Sub

    Private Sub changer_etab_DropDownClosed(sender As Object, e As System.EventArgs) Handles changer_etab.DropDownClosed
        ' Makes each candidate row current in turn and writes the chosen establishment into
        ' N_etablissementComboBox for it. An empty list gives 0 To -1, so nothing runs, and
        ' otherwise the last row stays current.
        Dim I As Object = 0
        CandidatBindingSource.MoveFirst()
        For I = 0 To CandidatBindingSource.Count - 1
            CandidatBindingSource.Position = I
            N_etablissementComboBox.Text = changer_etab.Text
        Next
    End Sub

    Private Sub bnt_affiche_ncentre_Click(sender As System.Object, e As System.EventArgs) Handles bnt_affiche_ncentre.Click
        Dim x As Boolean = True
        ' The Select toggles the panel: hidden becomes visible, and visible (x = True) becomes
        ' hidden.
        Select Case affiche_ncentre_Panel.Visible
            Case False
                affiche_ncentre_Panel.Visible = True
            Case x
                affiche_ncentre_Panel.Visible = False
        End Select

    End Sub
    ''' <summary>
    ''' The filter is cleared first, then rebuilt from choix_option on the Eo column for types 1 and
    ''' 3. A value with no wildcard matches only that exact option, and type 2 leaves the list
    ''' unfiltered.
    ''' </summary>
    Private Sub filtre_option()
        CandidatBindingSource.RemoveFilter()
        Select Case type_examen
            Case 1
                CandidatBindingSource.Filter = "Eo Like'" + choix_option + "'"
            Case 3
                CandidatBindingSource.Filter = "Eo like'" + choix_option + "'"
        End Select
    End Sub
    Private Sub bnt_filtre_option_Click(sender As Object, e As System.EventArgs) Handles bnt_filtre_option_simple.Click 'simple

        ' choix_option must be set before filtre_option runs, because the filter is built from
        ' that field rather than from the combo box.
        choix_option = option_simpleComboBox.Text
        filtre_option()
        suivi("FILTRER PAR OPTION " & option_simpleComboBox.Text & " DU CENTRE " & F_interface.centre_ComboBox.Text)
    End Sub

    Private Sub bnt_filtre_option_pro_Click(sender As Object, e As System.EventArgs) Handles bnt_filtre_option_pro.Click
        choix_option = option_proComboBox.Text
        filtre_option()
        suivi("FILTRER PAR OPTION " & option_proComboBox.Text & " DU CENTRE " & F_interface.centre_ComboBox.Text)
    End Sub

    Private Sub option_simpleComboBox_LostFocus(sender As Object, e As System.EventArgs) Handles option_simpleComboBox.LostFocus

    End Sub


    Private Sub CopierToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles CopierToolStripMenuItem.Click
        ' Both copy menu items call copy, and d is filled by the grid click handlers in this
        ' class.
        copy()
    End Sub
    Private Sub CopierToolStripMenuItem1_Click(sender As System.Object, e As System.EventArgs) Handles CopierToolStripMenuItem1.Click
        copy()
    End Sub

    Private Sub juryDataGridView_Click(sender As Object, e As System.EventArgs) Handles juryDataGridView.Click
        ' Clicking the jury grid replaces d, so the copy items then use the jury grid's content
        ' instead of the candidate row.
        d = juryDataGridView.GetClipboardContent()
    End Sub

    Private Sub bnt_jury_Click(sender As Object, e As System.EventArgs) Handles bnt_jury.Click
        ToolStripLabel1.Text = "Chargement en cours..." : Me.Refresh()
        Try
            If ToolStripLabel1.Text <> "Ajout en cours..." Then
                ' The candidates are reloaded for numCentre and the jury chosen by its
                ' SelectedValue.
                CandidatTableAdapter.FillBy_jury(ModelDataSet.candidat, numCentre, jury_ComboBox.SelectedValue)
            End If
            ToolStripLabel1.Text = "Prêt"
            ' An empty result replaces "Prêt" with the no-records text, and the filter is still
            ' passed to suivi.
            If CandidatBindingSource.Count < 1 Then
                ToolStripLabel1.Text = "Pas d'enregistrement..."
            End If
            suivi("FILTRER PAR JURY " & jury_ComboBox.Text & " DU CENTRE " & F_interface.centre_ComboBox.Text)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Synemex XP.NET" & String.Format(" version {0}", My.Application.Info.Version.ToString), MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    Private Sub mode_saisie_Click(sender As Object, e As System.EventArgs) Handles mode_saisie.Click
        Dim x As Boolean = True
        Dim i As Integer
        Me.Refresh()
        ' The Select toggles on the grid's visibility. Showing the oral grid shortens and disables
        ' the candidate grid, and hiding it restores scroll bars, height and input.
        Select Case oral_DataGridView.Visible
            Case False
                mode_saisie.Text = "Déactiver la saisie"
                CandidatDataGridView.ScrollBars = ScrollBars.None
                CandidatDataGridView.Height = 299
                CandidatDataGridView.Enabled = False
                oral_DataGridView.Visible = True

                EcritTableAdapter.Connection.ConnectionString = cnn
                EcritTableAdapter.Fill(ModelDataSet.ecrit)
                EcritBindingSource.MoveFirst()
                ' Row i of the ecrit table drives column i of oral_DataGridView. Each column is
                ' hidden, and it is shown again with the MatiereTextBox text as its header only
                ' when that row's SaisieTextBox reads "O". The grid needs at least as many columns
                ' as ecrit has rows, or Columns(i) throws.
                For i = 0 To EcritBindingSource.Count - 1
                    oral_DataGridView.Columns(i).Visible = False : EcritBindingSource.Position = i
                    If SaisieTextBox.Text = "O" Then oral_DataGridView.Columns(i).HeaderText = MatiereTextBox.Text : oral_DataGridView.Columns(i).Visible = True
                Next
            Case x
                mode_saisie.Text = "Saisie notes"
                CandidatDataGridView.ScrollBars = ScrollBars.Both
                CandidatDataGridView.Height = 316
                CandidatDataGridView.Enabled = True
                oral_DataGridView.Visible = False
        End Select
    End Sub


    Private Sub BindingNavigatorDeleteItem_Click(sender As Object, e As System.EventArgs) Handles BindingNavigatorDeleteItem.Click
        Dim response As String
        response = MsgBox("Vous êtes sur la point de supprimer définitivement l'inscription d'un candidat." & vbCr & "Attention..! cette opération est irréversible." & vbCr & "Voulez vous réellement le faire ?", MsgBoxStyle.YesNo)
        ' Only a Yes answer deletes anything.
        If response = vbYes Then
            ToolStripLabel1.Text = "Suppression en cours..." : Me.Refresh()
            Try
                candidat_OleDbCommand.CommandType = CommandType.Text
                candidat_OleDbCommand.Parameters.Clear()
                candidat_OleDbCommand.CommandText = "delete from candidat where n_ordre=?"
                ' The row is deleted straight from the database by the number in id_Label. The
                ' dataset row stays in the grid and is only painted red on white to mark it.
                candidat_OleDbCommand.Parameters.AddWithValue("@n_ordre", id_Label.Text)
                candidat_OleDbConnection.Open()
                Dim x As Integer = candidat_OleDbCommand.ExecuteNonQuery
                candidat_OleDbConnection.Close()
                candidat_OleDbCommand.Parameters.Clear()
                CandidatDataGridView.CurrentRow.DefaultCellStyle.BackColor = Color.Red
                CandidatDataGridView.CurrentRow.DefaultCellStyle.ForeColor = Color.White
                suivi("CANDIDATS SUPPRIMER UN CANDIDAT DU CENTRE " & F_interface.centre_ComboBox.Text)
                ToolStripLabel1.Text = "Prêt" : Me.Refresh()
            Catch ex As Exception
                ' Any failure, including one while opening the connection, shows this status text
                ' and closes the shared connection.
                ToolStripLabel1.Text = "Code sql incorrect.."
                candidat_OleDbConnection.Close()
            End Try
        End If

    End Sub

    Private Sub ChargerToolStripMenuItem_Click(sender As Object, e As System.EventArgs) Handles ChargerToolStripMenuItem.Click
        ToolStripLabel1.Text = "Chargement en cours..." : Me.Refresh()
        ' The status text is shown and autres_donnees runs before the filter is cleared and the
        ' candidates are reloaded.
        autres_donnees()
        CandidatBindingSource.RemoveFilter()
        Try
            CandidatTableAdapter.Connection.ConnectionString = cnn
            Select Case type_examen
                Case 1
                    ' "%" is passed as the third argument to load the whole centre. When numEtab
                    ' is positive, FillBy3 then loads that establishment, and numEtab is reset so
                    ' it affects only this one load.
                    CandidatTableAdapter.FillBy_simple(ModelDataSet.candidat, numCentre, "%")
                    If numEtab > 0 Then
                        CandidatTableAdapter.FillBy3(ModelDataSet.candidat, numEtab)
                        numEtab = Nothing
                    End If
                Case 2
                    ' Type 2 also loads the jury table before the candidates.
                    JuryTableAdapter.Connection.ConnectionString = cnn
                    JuryTableAdapter.FillBy2(ModelDataSet.jury)
                    CandidatTableAdapter.FillBy_jury(ModelDataSet.candidat, numCentre, "%")
                    If numEtab > 0 Then
                        CandidatTableAdapter.FillBy3(ModelDataSet.candidat, numEtab)
                        numEtab = Nothing
                    End If
                Case 3
                    CandidatTableAdapter.FillBy_professionnel(ModelDataSet.candidat, numCentre, "%")
                    If numEtab > 0 Then
                        CandidatTableAdapter.FillBy3(ModelDataSet.candidat, numEtab)
                        numEtab = Nothing
                    End If
            End Select
            changer_etab.Visible = False 'on ferme la combobox permettant d'afficher les candidat suivant un établissement
            ToolStripLabel1.Text = "Prêt"
            ' A load that returns no rows leaves "Pas d'enregistrement..." in the status bar
            ' instead of "Prêt".
            If CandidatBindingSource.Count < 1 Then
                ToolStripLabel1.Text = "Pas d'enregistrement..."
            End If


        Catch ex As Exception
            MessageBox.Show(ex.Message, "Synemex XP.NET" & String.Format(" version {0}", My.Application.Info.Version.ToString), MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    Private Sub N_etablissementComboBox_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles N_etablissementComboBox.SelectedIndexChanged
        ' xetablissement mirrors the text of the chosen establishment.
        xetablissement.Text = N_etablissementComboBox.Text
    End Sub

    Private Sub echec_Click(sender As Object, e As System.EventArgs) Handles echec.Click
        ' "E" makes selectionner only remove the candidate from resultat, without copying the
        ' candidat row back.
        selectionner("E")
    End Sub

End Class
