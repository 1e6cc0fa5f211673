''' <summary>Candidates: AFFICHER (F_candidats), opened from the main window as a user opens it.</summary>
Public Class CandidatsTests

    ''' <summary>
    ''' The CFEE archive for the current year, fixed once for the class. Ouvrir makes its own path
    ''' when another exam is asked for.
    ''' </summary>
    Private Shared ReadOnly Archive As String = "archives/CFEE" & Date.Now.Year & ".ana"

    Private Shared Function Courant(f As Form, nom As String) As DataRowView
        Return CType(Source(f, nom).Current, DataRowView)
    End Function

    ''' <summary>Two centres of one IEF with a school each and three candidates; the main window on the first centre, AFFICHER opened from it.</summary>
    Private Shared Function Ouvrir(d As Donnees, Optional charger As Boolean = True, Optional etape As Integer = 1, Optional examen As String = "CFEE") As F_candidats
        ' This local name hides the shared field, so the rows below go into the archive of the
        ' exam that was asked for.
        Dim Archive = "archives/" & examen & Date.Now.Year & ".ana"
        d.Sql(Archive, "INSERT INTO centre (N_centre, c1, c2, c4, examen) VALUES (101, 'DAKAR', 'DAKAR PLATEAU', 'CENTRE A', 'CFEE'), (102, 'DAKAR', 'DAKAR PLATEAU', 'CENTRE B', 'CFEE');" &
              "INSERT INTO etablissement (N_etablissement, nom, N_centre, autre) VALUES (1010, 'ECOLE X', 101, 'PU'), (1011, 'ECOLE Y', 101, 'PR'), (1020, 'ECOLE Z', 102, 'PU');" &
              "INSERT INTO jury (N_centre, nom_jury) VALUES (101, '-'), (101, '1'), (101, '2');" &
              "INSERT INTO candidat (N_ordre, centre, prenom, nom, ne, lieu, sexe, N_etablissement, Eo, Ef, jury, localite, Candidature) VALUES " &
              "(1001, 101, 'AWA', 'DIOP', '01/02/" & (Date.Now.Year - 12) & "', 'DAKAR', 'F', 1010, 'ARABE', NULL, '2', 'DAKAR PLATEAU', 'CFEE/6EME')," &
              "(1002, 101, 'MODOU', 'FALL', '03/04/" & (Date.Now.Year - 11) & "', 'THIES', 'M', 1011, 'FRANCAIS', 'NON', '1', 'DAKAR PLATEAU', 'CFEE/6EME')," &
              "(1003, 102, 'FATOU', 'SALL', '05/06/" & (Date.Now.Year - 12) & "', 'PIKINE', 'F', 1020, 'FRANCAIS', 'NON', '-', 'DAKAR PLATEAU', 'CFEE/6EME')")
        d.Sql("model/log.ana", "INSERT INTO candidature (candidature) VALUES ('CFEE'), ('CFEE/6EME')")
        ' The stage is set after the main window exists and before AFFICHER opens, so the
        ' candidate form reads it when it starts.
        Dim p = Donnees.Principale(examen)
        etape_exam = etape
        Cliquer(p, "m_candidats_Click")
        Dim f = Application.OpenForms.OfType(Of F_candidats)().Single()
        ' With charger False the form stays empty. Tests can then seed more rows or use another
        ' loader, such as IEF or search.
        If charger Then Cliquer(f, "chg_centre_Click")
        Return f
    End Function

    <Fact>
    Public Sub C1_Charger_le_centre_normalise_ses_candidats()
        Using d As New Donnees()
            Dim f = Ouvrir(d)
            Assert.Equal(101, numCentre)
            Assert.Equal("2 2 2", Source(f, "CandidatBindingSource").Count & " " & Source(f, "CentreetablissementBindingSource").Count & " " & Source(f, "EtablissementBindingSource").Count)
            ' Loading centre 101 must rewrite AWA's row in the file: ARABE with no Ef becomes
            ' FRANCO-ARABE with Ef NON. Her jury 2 becomes "-" for CFEE, while the BAC case keeps
            ' the 2.
            Assert.Equal("FRANCO-ARABE|NON|-", d.Sql(Archive, "SELECT Eo, Ef, jury FROM candidat WHERE N_ordre = 1001"))
        End Using
    End Sub
    ''' <summary>A click on a cell of a grid: the cell becomes current, then the grid's handler runs.</summary>
    Private Shared Sub Cellule(f As Form, grille As String, gestionnaire As String, colonne As Integer, ligne As Integer)
        Dim g = Donnees.Controle(Of DataGridView)(f, grille)
        ' Unlike the helper of the same name in the administration tests, this one always sets the
        ' current cell and always calls the handler. It takes the handler before the column and
        ' the row.
        g.CurrentCell = g.Rows(ligne).Cells(colonne)
        Donnees.Appeler(f, gestionnaire, g, New DataGridViewCellEventArgs(colonne, ligne))
    End Sub

    Private Shared Sub Entree(f As Form, boite As String, gestionnaire As String)
        ' The Enter key is sent straight to the KeyDown handler, with the box as the sender.
        Donnees.Appeler(f, gestionnaire, Donnees.Controle(Of Control)(f, boite), New KeyEventArgs(Keys.Enter))
    End Sub

    Private Shared Sub Aller(f As Form, n_ordre As Integer)
        ' Precondition: the candidate must be in the loaded list. Find returns -1 for one that is
        ' not there.
        Source(f, "CandidatBindingSource").Position = Source(f, "CandidatBindingSource").Find("N_ordre", n_ordre.ToString())
    End Sub

    <Fact>
    Public Sub C2_Charger_tous_les_candidats_de_l_IEF()
        Using d As New Donnees()
            Dim f = Ouvrir(d, False)
            Cliquer(f, "chg_ief_Click")
            ' The IEF load brings all three candidates of both centres. AWA's option is normalised
            ' by this load too.
            Assert.Equal(3, Source(f, "CandidatBindingSource").Count)
            Assert.Equal("FRANCO-ARABE", d.Sql(Archive, "SELECT Eo FROM candidat WHERE N_ordre = 1001"))
        End Using
    End Sub

    <Fact>
    Public Sub C3_Ajouter_un_candidat_reprend_le_dernier_et_l_etablissement_choisi()
        Using d As New Donnees()
            Dim f = Ouvrir(d)
            ' Position 1 is ECOLE Y (1011). The new candidate must take this school and not the
            ' first one.
            Source(f, "CentreetablissementBindingSource").Position = 1
            Cliquer(f, "ToolStripButton3_Click")
            Donnees.Controle(Of TextBox)(f, "PrenomTextBox").Text = "ALIOU"
            Donnees.Controle(Of MaskedTextBox)(f, "nele_MaskedTextBox").Text = "01/01/" & (an - 12)
            Cliquer(f, "CandidatBindingNavigatorSaveItem_Click")
            ' The name, place and sex come from the previous candidate, AWA DIOP. Jury "-",
            ' PRESENT(E), APTE and the login are filled in by the form. The initial record joins
            ' first name, name, birth date and place with "/".
            Assert.Equal("101|ALIOU|DIOP|DAKAR|F|1011|-|PRESENT(E)|APTE|DAKAR PLATEAU|CFEE/6EME|ALIOU/DIOP/01/01/" & (an - 12) & "/DAKAR|ADMIN",
                         d.Sql(Archive, "SELECT centre, prenom, nom, lieu, sexe, N_etablissement, jury, etat, eps, localite, Candidature, etat_inistial, login FROM candidat WHERE prenom = 'ALIOU'"))
            ' The order number is the centre and the time, each part on two digits, so two times never give the same digits.
            Assert.Matches("^101" & (an Mod 100) & "\d{10}$", d.Sql(Archive, "SELECT N_ordre FROM candidat WHERE prenom = 'ALIOU'"))
        End Using
    End Sub

    <Fact>
    Public Sub C4_Modifier_et_enregistrer_trace_la_modification()
        Using d As New Donnees()
            Dim f = Ouvrir(d)
            Aller(f, 1002)
            Donnees.Controle(Of TextBox)(f, "NomTextBox").Text = "FALLOU"
            Cliquer(f, "CandidatBindingNavigatorSaveItem_Click")
            ' The modification record holds the new name in the same first name/name/date/place
            ' layout as the initial one.
            Assert.Equal("FALLOU|MODOU/FALLOU/03/04/" & (an - 11) & "/THIES|ADMIN", d.Sql(Archive, "SELECT nom, etat_modifie, login FROM candidat WHERE N_ordre = 1002"))
        End Using
    End Sub

    <Fact>
    Public Sub C5_Supprimer_un_candidat()
        Using d As New Donnees()
            Dim f = Ouvrir(d)
            Aller(f, 1002)
            Dim texte = Donnees.Repondre(DialogResult.Yes)
            Cliquer(f, "BindingNavigatorDeleteItem_Click")
            ' Only part of the confirmation text is checked. Answering Yes must remove 1002 from
            ' the file.
            Assert.Contains("supprimer définitivement", texte())
            Assert.Equal("1001,1003", d.Sql(Archive, "SELECT group_concat(N_ordre) FROM candidat"))
        End Using
    End Sub

    <Fact>
    Public Sub C6_Rechercher_un_candidat_par_son_nom()
        Using d As New Donnees()
            Dim f = Ouvrir(d)
            Cliquer(f, "ToolStripButton1_Click")
            ' The search is given in lower case, as "fa". Only FALL among the loaded candidates
            ' must match, and a successful search closes its panel.
            Donnees.Controle(Of TextBox)(f, "mon_nom").Text = "fa"
            Entree(f, "mon_nom", "mon_nom_KeyDown")
            Assert.Equal(1, Source(f, "CandidatBindingSource").Count)
            Assert.Equal("MODOU", Courant(f, "CandidatBindingSource")("prenom"))
            Assert.False(Donnees.Controle(Of Panel)(f, "Panel_rechercher").Visible)
        End Using
    End Sub

    <Fact>
    Public Sub C7_Filtrer_par_option_et_afficher_le_dernier_saisi()
        Using d As New Donnees()
            Dim f = Ouvrir(d)
            Donnees.Controle(Of ComboBox)(f, "option_simpleComboBox").Text = "FRANCO-ARABE"
            ' The filter works on the normalised option, so AWA, stored as ARABE in the seed, is
            ' the only FRANCO-ARABE candidate.
            Cliquer(f, "bnt_filtre_option_Click")
            Assert.Equal(1, Source(f, "CandidatBindingSource").Count)
            Assert.Equal("AWA", Courant(f, "CandidatBindingSource")("prenom"))
        End Using
    End Sub

    <Fact>
    Public Sub C8_Ajouter_afficher_et_supprimer_un_etablissement_du_centre()
        Using d As New Donnees()
            Dim f = Ouvrir(d)
            ' A content click in column 4 adds a school to the centre. Its number follows the
            ' highest one in centre 101: 1011 + 1 = 1012.
            Cellule(f, "EtablissementDataGridView", "EtablissementDataGridView_CellContentClick", 4, 0)
            Assert.Equal("1012|101", d.Sql(Archive, "SELECT N_etablissement, N_centre FROM etablissement WHERE nom IS NULL"))
            Source(f, "CentreetablissementBindingSource").Position = Source(f, "CentreetablissementBindingSource").Find("N_etablissement", 1011)
            ' A click in column 5 on ECOLE Y's row shows only that school's candidates, here
            ' MODOU.
            Cellule(f, "EtablissementDataGridView", "EtablissementDataGridView_CellContentClick", 5, Source(f, "CentreetablissementBindingSource").Position)
            Assert.Equal("MODOU", Courant(f, "CandidatBindingSource")("prenom"))
            Assert.Equal(1, Source(f, "CandidatBindingSource").Count)
            Dim texte = Donnees.Repondre(DialogResult.Yes)
            Cliquer(f, "SupprimerToolStripMenuItem2_Click")
            Assert.Equal("Supprimer les candidats de l'établissement ECOLE Y", texte())
            ' Deleting the school removes both the school and its candidates from the file.
            Assert.Equal("0|0", d.Sql(Archive, "SELECT COUNT(*), (SELECT COUNT(*) FROM candidat WHERE N_etablissement = 1011) FROM etablissement WHERE N_etablissement = 1011"))
        End Using
    End Sub
    <Fact>
    Public Sub C9_Supprimer_tous_les_candidats_d_un_etablissement()
        Using d As New Donnees()
            Dim f = Ouvrir(d)
            Aller(f, 1002)
            Dim texte = Donnees.Repondre(DialogResult.Yes)
            ' The school is taken from the current candidate, 1002 at ECOLE Y. Only FALL's row
            ' goes, and the list keeps AWA.
            Cliquer(f, "suppr_all_Click")
            Assert.Contains("ECOLE Y", texte())
            Assert.Equal("1001,1003", d.Sql(Archive, "SELECT group_concat(N_ordre) FROM candidat"))
            Assert.Equal(1, Source(f, "CandidatBindingSource").Count)
        End Using
    End Sub

    <Fact>
    Public Sub C10_Changer_d_etablissement_les_candidats_affiches()
        Using d As New Donnees()
            Dim f = Ouvrir(d)
            Cliquer(f, "ChangerToolStripMenuItem_Click")
            Dim choix = Donnees.Controle(Of ToolStripComboBox)(f, "changer_etab")
            ' The value is a Decimal (1011D), to match the type of the values bound to the list.
            ' The choice is applied only when the list's DropDownClosed runs.
            choix.ComboBox.SelectedValue = 1011D
            Cliquer(f, "changer_etab_DropDownClosed")
            Cliquer(f, "CandidatBindingNavigatorSaveItem_Click")
            ' Both candidates shown for centre 101 move to 1011 once saved.
            Assert.Equal("1011,1011", d.Sql(Archive, "SELECT group_concat(N_etablissement) FROM candidat WHERE centre = 101"))
            Assert.False(choix.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub C11_Un_jury_pour_un_etablissement_reste_au_chargement()
        Using d As New Donnees()
            Dim f = Ouvrir(d, examen:="BAC")
            ' For BAC, jury 3 is given to the candidates of the current school (1010, only AWA).
            ' MODOU keeps jury 1.
            Cliquer(f, "bnt_jury3_Click")
            Assert.Equal("3|1", d.Sql("archives/BAC" & Date.Now.Year & ".ana", "SELECT group_concat(jury), (SELECT jury FROM candidat WHERE N_ordre = 1002) FROM candidat WHERE N_etablissement = 1010"))
            Aller(f, 1001)
            ' Moving back onto AWA must still show jury 3 and not reload the old value.
            Assert.Equal("3", Courant(f, "CandidatBindingSource")("jury"))
        End Using
    End Sub

    <Fact>
    Public Sub C12_Admis_A1_puis_echec_dans_resultat()
        Using d As New Donnees()
            Dim f = Ouvrir(d)
            Aller(f, 1001)
            Cliquer(f, "admisa1_Click")
            ' Admitting a candidate adds a row to the resultat table, with the school's name, and
            ' sets resultat on the candidate.
            Assert.Equal("1001|AWA|ECOLE X|A1", d.Sql(Archive, "SELECT N_ordre, prenom, etablissement, resultat FROM resultat"))
            Assert.Equal("A1", d.Sql(Archive, "SELECT resultat FROM candidat WHERE N_ordre = 1001"))
            Cliquer(f, "echec_Click")
            ' The failure undoes that: the resultat row is deleted and the candidate is marked E.
            Assert.Equal("0|E", d.Sql(Archive, "SELECT COUNT(*), (SELECT resultat FROM candidat WHERE N_ordre = 1001) FROM resultat"))
        End Using
    End Sub

    <Fact>
    Public Sub C13_Le_commentaire_du_dossier_est_enregistre()
        Using d As New Donnees()
            Dim f = Ouvrir(d)
            Aller(f, 1002)
            Cliquer(f, "com_2_Click")
            Assert.Equal("ABSENT(E)", d.Sql(Archive, "SELECT etat FROM candidat WHERE N_ordre = 1002"))
        End Using
    End Sub

    <Fact>
    Public Sub C14_Lever_l_anonymat_avec_le_code_de_la_minute()
        Using d As New Donnees()
            Dim f = Ouvrir(d)
            Cliquer(f, "AfficherNcorrectionToolStripMenuItem_Click")
            Dim n = Donnees.Controle(Of TextBox)(f, "N_correctionTextBox")
            ' The code of the minute is ADMIN followed by the UTC minute. Minute + 1 Mod 60 is
            ' always a different minute, 0 after 59, so this one must keep the number hidden.
            Donnees.Controle(Of TextBox)(f, "txt_code").Text = "ADMIN" & (Date.UtcNow.Minute + 1) Mod 60
            Assert.False(n.Visible)
            Donnees.Controle(Of TextBox)(f, "txt_code").Text = "ADMIN" & Date.UtcNow.Minute
            Assert.True(n.Visible And Not n.ReadOnly)
            Assert.Contains("LEVER L'ANONYMAT", d.Sql("model/log.ana", "SELECT group_concat(action) FROM log_utilisateur"))
            ' Correction numbers are set to N_ordre - 1000, so 1002 gets 2. Entering 2 must open
            ' the written marks window on that candidate.
            d.Sql(Archive, "UPDATE candidat SET N_correction = N_ordre - 1000")
            n.Text = "2"
            Donnees.Appeler(f, "N_correctionTextBox_KeyDown", n, New KeyEventArgs(Keys.Enter))
            Dim ecrits = Application.OpenForms.OfType(Of F_ecrits)().Single()
            Assert.Equal(2, CInt(Courant(ecrits, "CandidatBindingSource")("N_correction")))
        End Using
    End Sub

    <Fact>
    Public Sub C15_Saisir_le_numero_de_table_a_la_main()
        Using d As New Donnees()
            Dim f = Ouvrir(d)
            Dim n = Donnees.Controle(Of TextBox)(f, "N_inscritTextBox")
            ' The button switches the table number between editable and locked. The second click
            ' must lock it again.
            Cliquer(f, "bnt_saisie_Click")
            Assert.True(n.Enabled)
            n.Text = "7"
            Cliquer(f, "CandidatBindingNavigatorSaveItem_Click")
            Assert.Equal("7", d.Sql(Archive, "SELECT N_inscrit FROM candidat WHERE N_ordre = " & Courant(f, "CandidatBindingSource")("N_ordre")))
            Cliquer(f, "bnt_saisie_Click")
            Assert.False(n.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub C16_Saisir_les_notes_dans_la_grille()
        Using d As New Donnees()
            ' DICTEE is marked O for entry and CALCUL N. The grid must show a column for DICTEE
            ' only, with CALCUL's column hidden.
            d.Sql(Archive, "INSERT INTO ecrit (matiere, coef, saisie) VALUES ('DICTEE', 1, 'O'), ('CALCUL', 2, 'N')")
            Dim f = Ouvrir(d)
            Cliquer(f, "mode_saisie_Click")
            Dim g = Donnees.Controle(Of DataGridView)(f, "oral_DataGridView")
            Assert.Equal("DICTEE", g.Columns(0).HeaderText)
            Assert.True(g.Columns(0).Visible And Not g.Columns(1).Visible)
            ' Row 0 of the grid is MODOU (1002), so the mark 14.5 is saved in n1 of that
            ' candidate.
            g.Rows(0).Cells(0).Value = 14.5
            Cliquer(f, "CandidatBindingNavigatorSaveItem_Click")
            Assert.Equal("14.5", d.Sql(Archive, "SELECT n1 FROM candidat WHERE N_ordre = 1002"))
        End Using
    End Sub

    <Fact>
    Public Sub C17_Corriger_un_candidat_sans_etablissement_de_son_centre()
        Using d As New Donnees()
            ' ALY is in centre 102 but has school 1010, which belongs to centre 101. The error
            ' list must find exactly this mismatch.
            d.Sql(Archive, "INSERT INTO candidat (N_ordre, centre, prenom, nom, ne, lieu, N_etablissement) VALUES (1004, 102, 'ALY', 'N''DIAYE', '01/01/2014', 'RUFISQUE', 1010)")
            Dim f = Ouvrir(d)
            Cliquer(f, "ErreursDeSaisieToolStripMenuItem_Click")
            Assert.Equal(1, Source(f, "CandidatsetablissementBindingSource").Count)
            Cellule(f, "saisie_DataGridView", "saisie_DataGridView_CellContentClick", 0, 0)
            Assert.Equal(1, Source(f, "CandidatBindingSource").Count)
            Assert.Equal("ALY", Courant(f, "CandidatBindingSource")("prenom"))
            ' The value is a Decimal for the same binding reason as in C10. Saving must store
            ' school 1020 with centre 102.
            Donnees.Controle(Of ComboBox)(f, "N_etablissementComboBox").SelectedValue = 1020D
            Cliquer(f, "CandidatBindingNavigatorSaveItem_Click")
            Assert.Equal("1020|102", d.Sql(Archive, "SELECT N_etablissement, centre FROM candidat WHERE N_ordre = 1004"))
        End Using
    End Sub

    <Fact>
    Public Sub C18_Copier_la_selection()
        Using d As New Donnees()
            Dim f = Ouvrir(d)
            Dim g = Donnees.Controle(Of DataGridView)(f, "CandidatDataGridView")
            g.ClearSelection()
            ' Only the cell in column 2 of row 0, MODOU's row, is selected before the grid click
            ' and the copy.
            g.Rows(0).Cells(2).Selected = True
            Cliquer(f, "CandidatDataGridView_Click")
            Cliquer(f, "CopierToolStripMenuItem_Click")
            Assert.Contains("MODOU", Clipboard.GetText())
        End Using
    End Sub
    <Fact>
    Public Sub Regle_d_age_du_CFEE()
        Using d As New Donnees()
            Dim f = Ouvrir(d, False)
            ' The two candidates are added before loading, so their rows are part of what the
            ' centre load reads: one is 15 years old and one is 9.
            d.Sql(Archive, "INSERT INTO candidat (N_ordre, centre, prenom, nom, ne, Eo) VALUES (1005, 101, 'BINTA', 'KA', '01/01/" & (an - 15) & "', 'FRANCAIS'), (1006, 101, 'ABDOU', 'BA', '01/01/" & (an - 9) & "', 'FRANCAIS')")
            Cliquer(f, "chg_centre_Click")
            Dim candidature = Donnees.Controle(Of ComboBox)(f, "CandidatureComboBox")
            Dim age = Donnees.Controle(Of Label)(f, "Label_age")
            Aller(f, 1005)
            Cliquer(f, "nele_MaskedTextBox_LostFocus")
            ' An age outside the range forces the candidature to CFEE and locks the list. Only the
            ' start of the label is compared: "Trop agé(e)" is 11 characters and "Trop jeune" is
            ' 10.
            Assert.Equal("CFEE|False|Trop agé(e)", candidature.Text & "|" & candidature.Enabled & "|" & age.Text.Substring(0, 11))
            Aller(f, 1006)
            Cliquer(f, "nele_MaskedTextBox_LostFocus")
            Assert.Equal("CFEE|False|Trop jeune", candidature.Text & "|" & candidature.Enabled & "|" & age.Text.Substring(0, 10))
            Aller(f, 1002)
            Cliquer(f, "nele_MaskedTextBox_LostFocus")
            ' MODOU, aged 11, unlocks the list and clears the label.
            Assert.Equal("True|", candidature.Enabled & "|" & age.Text)
            ' 31 February does not exist, so the date check must report an incorrect date.
            Donnees.Controle(Of MaskedTextBox)(f, "nele_MaskedTextBox").Text = "31/02/2013"
            Cliquer(f, "nele_MaskedTextBox_LostFocus")
            Assert.Equal("La date de naissance n'est pas une date correcte.", age.Text)
        End Using
    End Sub

    <Theory>
    <InlineData(0, 0, "True False False True")>
    <InlineData(1, 0, "True True True True")>
    <InlineData(2, 0, "False True True False")>
    <InlineData(1, 4, "False False False True")>
    Public Sub Enregistrer_ajouter_et_supprimer_selon_l_etape_et_le_niveau(etape As Integer, niveau As Integer, attendu As String)
        Using d As New Donnees()
            Dim f = Ouvrir(d, False, etape)
            mon_level = niveau
            ' mon_level is set before the Activated handler runs, because that handler decides
            ' which buttons are enabled.
            Cliquer(f, "candidats_Activated")
            Dim b = Function(nom As String) Donnees.Controle(Of ToolStripItem)(f, nom).Enabled.ToString()
            Assert.Equal(attendu, b("CandidatBindingNavigatorSaveItem") & " " & b("bnt_ajouter") & " " & b("BindingNavigatorDeleteItem") & " " & b("bnt_commentaires"))
            ' Set back to 0 for the tests that follow, which expect the administrator's level.
            mon_level = 0
        End Using
    End Sub

    <Fact>
    Public Sub Supprimer_en_repondant_non_garde_le_candidat()
        Using d As New Donnees()
            Dim f = Ouvrir(d)
            Dim texte = Donnees.Repondre(DialogResult.No)
            Cliquer(f, "BindingNavigatorDeleteItem_Click")
            Assert.NotNull(texte())
            ' Answering No keeps all three rows in the file and both candidates in the list.
            Assert.Equal("3", d.Sql(Archive, "SELECT COUNT(*) FROM candidat"))
            Assert.Equal(2, Source(f, "CandidatBindingSource").Count)
        End Using
    End Sub

    <Fact>
    Public Sub Une_recherche_sans_resultat_laisse_le_panneau_ouvert()
        Using d As New Donnees()
            Dim f = Ouvrir(d)
            Cliquer(f, "ToolStripButton1_Click")
            Donnees.Controle(Of TextBox)(f, "mon_nom").Text = "INCONNU"
            Entree(f, "mon_nom", "mon_nom_KeyDown")
            Assert.Equal(0, Source(f, "CandidatBindingSource").Count)
            Assert.True(Donnees.Controle(Of Panel)(f, "Panel_rechercher").Visible)
            ' A search with no result leaves the panel open and reports "Pas d'enregistrement..."
            ' instead.
            Assert.Equal("Pas d'enregistrement...", Donnees.Controle(Of ToolStripItem)(f, "ToolStripLabel1").Text)
        End Using
    End Sub

    <Fact>
    Public Sub Un_candidat_trouve_seul_garde_ses_valeurs_en_entrant_dans_le_prenom()
        Using d As New Donnees()
            Dim f = Ouvrir(d, False)
            ' The state is set straight in the file. Entering and leaving the first name, then
            ' saving, must not overwrite it.
            d.Sql(Archive, "UPDATE candidat SET etat = 'ABSENT(E)' WHERE N_ordre = 1002")
            ' The search is started with Enter alone, without the search panel and without loading
            ' a centre first.
            Donnees.Controle(Of TextBox)(f, "mon_nom").Text = "FALL"
            Entree(f, "mon_nom", "mon_nom_KeyDown")
            Cliquer(f, "PrenomTextBox_GotFocus")
            Cliquer(f, "PrenomTextBox_LostFocus")
            Cliquer(f, "CandidatBindingNavigatorSaveItem_Click")
            Assert.Equal("ABSENT(E)", d.Sql(Archive, "SELECT etat FROM candidat WHERE N_ordre = 1002"))
        End Using
    End Sub
    <Theory>
    <InlineData("BAC", "op_jury", "FRANCO-ARABE|2")>
    <InlineData("CAP", "op_pro", "ARABE|-")>
    Public Sub Charger_un_examen_a_jury_ou_professionnel(examen As String, volet As String, lue As String)
        Using d As New Donnees()
            Dim f = Ouvrir(d, examen:=examen)
            Assert.True(Donnees.Controle(Of Panel)(f, volet).Visible)
            Assert.Equal(2, Source(f, "CandidatBindingSource").Count)
            ' For BAC, AWA's option is normalised but her jury 2 is kept. For CAP, the option
            ' stays ARABE and the jury becomes "-".
            Assert.Equal(lue, d.Sql("archives/" & examen & Date.Now.Year & ".ana", "SELECT Eo, jury FROM candidat WHERE N_ordre = 1001"))
        End Using
    End Sub
    <Fact>
    Public Sub Ouvert_depuis_LISTER_ETABLISSEMENTS_il_charge_les_candidats_de_l_etablissement()
        Using d As New Donnees()
            ' The first AFFICHER is closed, so the later Single() finds only the window opened
            ' from the list of schools.
            Ouvrir(d, False).Close()
            Cliquer(Application.OpenForms.OfType(Of F_interface)().Single(), "m_liste_etablissement_Click")
            Dim e = Application.OpenForms.OfType(Of F_Etablissements)().Single()
            Cliquer(e, "charger_Click")
            Source(e, "EtablissementBindingSource").Position = Source(e, "EtablissementBindingSource").Find("N_etablissement", 1011)
            Cliquer(e, "AfficherLesCandidatsToolStripMenuItem_Click")
            Dim f = Application.OpenForms.OfType(Of F_candidats)().Single()
            Cliquer(f, "chg_centre_Click")
            Assert.Equal(1, Source(f, "CandidatBindingSource").Count)
            Assert.Equal("MODOU", Courant(f, "CandidatBindingSource")("prenom"))
            ' Once the centre is loaded, only ECOLE Y's candidate is shown, and numEtab must be
            ' back to 0.
            Assert.Equal(0, numEtab)
        End Using
    End Sub

    <Fact>
    Public Sub Ajouter_deux_candidats_chacun_present_dans_son_etablissement()
        Using d As New Donnees()
            Dim f = Ouvrir(d)
            For Each ecole In {0, 1}
                Source(f, "CentreetablissementBindingSource").Position = ecole
                Cliquer(f, "ToolStripButton3_Click")
                ' Two candidates added within a second would get the same number.
                Donnees.Controle(Of Label)(f, "N_ordreTextBox_simple").Text = "900" & ecole
                Donnees.Controle(Of TextBox)(f, "PrenomTextBox").Text = "ALIOU"
                Cliquer(f, "CandidatBindingNavigatorSaveItem_Click")
            Next
            ' Each candidate keeps the school that was current when it was added and gets
            ' PRESENT(E).
            Assert.Equal("PRESENT(E)|1010,PRESENT(E)|1011", d.Sql(Archive, "SELECT group_concat(etat || '|' || N_etablissement) FROM candidat WHERE N_ordre >= 9000"))
        End Using
    End Sub

    <Fact>
    Public Sub Recharger_le_centre_apres_un_ajout_enregistre()
        Using d As New Donnees()
            Dim f = Ouvrir(d)
            Cliquer(f, "ToolStripButton3_Click")
            Donnees.Controle(Of TextBox)(f, "PrenomTextBox").Text = "ALIOU"
            Cliquer(f, "CandidatBindingNavigatorSaveItem_Click")
            Cliquer(f, "chg_centre_Click")
            ' After the reload the new candidate is counted (3). The centre's 2 schools and 3
            ' juries are unchanged, with no duplicates from the earlier add.
            Assert.Equal("3 2 3", Source(f, "CandidatBindingSource").Count & " " & Source(f, "CentreetablissementBindingSource").Count & " " & Source(f, "JuryBindingSource").Count)
        End Using
    End Sub

    <Fact>
    Public Sub Un_nouvel_etablissement_laisse_au_candidat_le_sien()
        Using d As New Donnees()
            Dim f = Ouvrir(d)
            Aller(f, 1001)
            ' Adding a school while on AWA must not move her. She keeps 1010, and centre 101 now
            ' has 3 schools.
            Cellule(f, "EtablissementDataGridView", "EtablissementDataGridView_CellContentClick", 4, 0)
            Cliquer(f, "CandidatBindingNavigatorSaveItem_Click")
            Assert.Equal("1010|3", d.Sql(Archive, "SELECT N_etablissement, (SELECT COUNT(*) FROM etablissement WHERE N_centre = 101) FROM candidat WHERE N_ordre = 1001"))

            ' One that the archive refuses is told.
            d.Sql(Archive, "CREATE TRIGGER refus BEFORE INSERT ON etablissement BEGIN SELECT RAISE(ABORT, 'refus'); END")
            Dim message = Donnees.Repondre(DialogResult.OK)
            ' The trigger makes the insert fail. The error must be shown in a box, answered OK,
            ' whose text contains the trigger's message.
            Cellule(f, "EtablissementDataGridView", "EtablissementDataGridView_CellContentClick", 4, 0)
            Assert.Contains("refus", message())
        End Using
    End Sub

    <Fact>
    Public Sub Charger_l_IEF_apres_une_recherche_montre_tous_ses_candidats()
        Using d As New Donnees()
            Dim f = Ouvrir(d, False)
            Donnees.Controle(Of TextBox)(f, "mon_nom").Text = "SALL"
            ' The IEF load ignores the name typed in the search box and still brings all three
            ' candidates.
            Cliquer(f, "chg_ief_Click")
            Assert.Equal(3, Source(f, "CandidatBindingSource").Count)
        End Using
    End Sub
End Class
