''' <summary>Candidates: CREER N° TABLE, CREER N° CORRECTION, TROUVER HOMONYMIES and RECHERCHER, opened from the main window.</summary>
Public Class RecherchesTests

    ''' <summary>
    ''' Each Ouvrir call sets this from the exam and the year, and Candidats and the tests' direct
    ''' SQL read it afterwards, so it names the archive of the last screen opened.
    ''' </summary>
    Private Shared Archive As String

    Private Shared Function Etat(f As Form) As String
        ' This is the status label's text, such as "Prêt", "Pas d'homonymie" or "Pas
        ' d'enregistrement...".
        Return Donnees.Controle(Of ToolStripItem)(f, "ToolStripLabel1").Text
    End Function

    ''' <summary>Two centres of one IEF and a third elsewhere, with their candidates (one registered twice); a screen opened from the main window.</summary>
    Private Shared Function Ouvrir(Of T As Form)(d As Donnees, gestionnaire As String, Optional examen As String = "CFEE") As T
        ' For example, examen "BAC" gives archives/BAC, then the current year, then .ana.
        Archive = "archives/" & examen & Date.Now.Year & ".ana"
        ' Centres 101 and 102 share c1 and c2, while 201 differs. Centre 101's candidates have no
        ' N_inscrit, 102's have 1 and 2, and 201's has 1. The second candidate of 101 and the
        ' second of 102 share surname, first name, birth date and birthplace but not option, and
        ' they form the pair that the homonymy tests find.
        d.Sql(Archive, "INSERT INTO centre (N_centre, c1, c2, c4, examen) VALUES (101, 'DAKAR', 'PLATEAU', 'CENTRE A', 'CFEE'), (102, 'DAKAR', 'PLATEAU', 'CENTRE B', 'CFEE'), (201, 'THIES', 'MBOUR', 'CENTRE C', 'CFEE');" &
              "INSERT INTO etablissement (N_etablissement, nom, N_centre) VALUES (1010, 'ECOLE X', 101);" &
              "INSERT INTO candidat (N_ordre, centre, nom, prenom, ne, lieu, Eo, localite, N_etablissement, N_inscrit) VALUES " &
              "('1012601021530', 101, 'SARR', 'AWA', '01/02/2014', 'DAKAR', 'FRANCAIS', 'PLATEAU', 1010, NULL), ('1012601021531', 101, 'DIOP', 'ALI', '03/04/2014', 'DAKAR', 'FRANCO-ARABE', 'PLATEAU', 1010, NULL), " &
              "('1012601021532', 101, 'BA', 'ISA', '05/06/2014', 'RUFISQUE', 'FRANCAIS', 'PLATEAU', NULL, NULL), ('1022601021530', 102, 'FALL', 'MOR', '07/08/2014', 'PIKINE', NULL, 'PLATEAU', NULL, 1), " &
              "('1022601021531', 102, 'DIOP', 'ALI', '03/04/2014', 'DAKAR', 'FRANCAIS', 'PLATEAU', NULL, 2), ('2012601021530', 201, 'NDIAYE', 'FATOU', '09/10/2014', 'MBOUR', 'FRANCAIS', 'MBOUR', NULL, 1)")
        ' The main window is opened for the exam given, so the screen works on that exam's
        ' archive.
        Cliquer(Donnees.Principale(examen), gestionnaire)
        ' Single fails if the handler opened no screen of type T, or several.
        Return Application.OpenForms.OfType(Of T)().Single()
    End Function

    ''' <summary>Column values of the archive's candidates, one line a candidate by N_ordre, joined by commas.</summary>
    Private Shared Function Candidats(d As Donnees, colonnes As String, Optional condition As String = "1") As String
        ' condition defaults to "1", which is true for every row. The column list and the
        ' condition go straight into the SQL, and replacing line feeds gives one comma-separated
        ' value per candidate, such as "2,3,1".
        Return d.Sql(Archive, "SELECT " & colonnes & " FROM candidat WHERE " & condition & " ORDER BY N_ordre").Replace(vbLf, ",")
    End Function

    ''' <summary>The code of the minute, typed into the code box that N°Table or N°Correction shows.</summary>
    Private Shared Sub Code(f As Form, Optional texte As String = Nothing)
        ' The create button shows the code panel. The code is checked as it is typed, with no
        ' further click.
        Cliquer(f, "bnt_creer_Click")
        ' Without texte, the code is code_admin followed by the current UTC minute, so minute 7
        ' appends "7". Tests pass the next minute, modulo 60, to get a wrong code.
        Donnees.Controle(Of TextBox)(f, "mon_code").Text = If(texte, code_admin & Date.UtcNow.Minute)
    End Sub

    ''' <summary>CREER N° TABLE with the IEF's first centre chosen (a list shows no row until one is chosen under Mono) and loaded.</summary>
    Private Shared Function Numeros(d As Donnees) As F_numero_inscrit
        Dim f = Ouvrir(Of F_numero_inscrit)(d, "m_creer_inscrit_Click")
        ' Index 0 is centre 101, whose three candidates then load.
        Donnees.Controle(Of ComboBox)(f, "CentreComboBox").SelectedIndex = 0
        Cliquer(f, "ToolStripButton3_Click")
        Return f
    End Function

    <Fact>
    Public Sub N1_Charger_un_centre_toutes_options_ou_une_seule()
        Using d As New Donnees()
            Dim f = Numeros(d)
            ' "-" stands for all options, so all three candidates show.
            Assert.Equal("-", Donnees.Controle(Of ComboBox)(f, "choix_option").Text)
            Assert.Equal(3, Source(f, "CandidatBindingSource").Count)
            ' Choosing an option filters at once to the single FRANCO-ARABE candidate.
            Donnees.Controle(Of ComboBox)(f, "choix_option").Text = "FRANCO-ARABE"
            Assert.Equal("DIOP", CType(Source(f, "CandidatBindingSource").Current, DataRowView)("nom"))
            Assert.Equal(1, Source(f, "CandidatBindingSource").Count)
        End Using
    End Sub

    <Fact>
    Public Sub N1_A_un_examen_a_jury_charger_les_candidats_d_un_jury()
        Using d As New Donnees()
            ' The BAC archive gets two juries of centre 101 before Ouvrir, since Archive names the
            ' BAC archive only after that call.
            d.Sql("archives/BAC" & Date.Now.Year & ".ana", "INSERT INTO jury (N_centre, nom_jury) VALUES (101, '1'), (101, '2')")
            Dim f = Ouvrir(Of F_numero_inscrit)(d, "m_creer_inscrit_Click", "BAC")
            ' This is written after opening but before the centre and jury are chosen, so the list
            ' is read when they are chosen.
            d.Sql(Archive, "UPDATE candidat SET jury = '2' WHERE N_ordre = '1012601021531'")
            Donnees.Controle(Of ComboBox)(f, "CentreComboBox").SelectedIndex = 0
            ' Index 1 is jury '2', which holds only the candidate just updated.
            Donnees.Controle(Of ComboBox)(f, "JuryComboBox").SelectedIndex = 1
            Assert.Equal("DIOP", CType(Source(f, "CandidatBindingSource").Current, DataRowView)("nom"))
            Assert.Equal(1, Source(f, "CandidatBindingSource").Count)
        End Using
    End Sub

    <Fact>
    Public Sub N2_Creer_les_numeros_de_table_du_centre()
        Using d As New Donnees()
            Dim f = Numeros(d)
            Code(f)
            ' The result is in N_ordre order, and "2,3,1" agrees with numbering by option and then
            ' by surname: the two FRANCAIS candidates take 1 and 2 in surname order, and the
            ' FRANCO-ARABE one takes 3.
            Assert.Equal("2,3,1", Candidats(d, "N_inscrit", "centre = 101"))
            Assert.Equal("Prêt", Etat(f))
            ' With a valid code, the status returns to "Prêt" and the code panel closes.
            Assert.False(Donnees.Controle(Of Panel)(f, "Panel_code").Visible)
        End Using
    End Sub

    <Fact>
    Public Sub N3_Copier_la_selection()
        Using d As New Donnees()
            Dim f = Numeros(d)
            Dim grille = Donnees.Controle(Of DataGridView)(f, "CandidatDataGridView")
            grille.ClearSelection()
            ' Only row 0 is selected, and the grid's click handler runs before the copy.
            grille.Rows(0).Selected = True
            Cliquer(f, "CandidatDataGridView_Click")
            Cliquer(f, "CopierToolStripMenuItem_Click")
            Assert.Contains("BA", Clipboard.GetText())
        End Using
    End Sub

    <Fact>
    Public Sub N_Les_numeros_de_table_se_creent_aux_etapes_0_et_2_et_avec_le_code_de_la_minute()
        Using d As New Donnees()
            ' This is set before Numeros, so the screen opens at stage 1, outside stages 0 and 2.
            etape_exam = 1
            Dim f = Numeros(d)
            Assert.False(Donnees.Controle(Of ToolStripItem)(f, "bnt_creer").Enabled)
            ' A code made with the next minute is wrong and writes no number.
            Code(f, code_admin & (Date.UtcNow.Minute + 1) Mod 60)
            ' ifnull shows "-" for each candidate of centre 101 that is still without a N° de
            ' table.
            Assert.Equal("-,-,-", Candidats(d, "ifnull(N_inscrit, '-')", "centre = 101"))
            code_admin = ""
            Code(f, "A")
            ' The code panel closes even though no number is written.
            Assert.False(Donnees.Controle(Of Panel)(f, "Panel_code").Visible)
            Assert.Equal("-,-,-", Candidats(d, "ifnull(N_inscrit, '-')", "centre = 101"))
        End Using
    End Sub

    <Fact>
    Public Sub Creer_les_numeros_de_correction_de_l_IEF()
        Using d As New Donnees()
            Dim f = Ouvrir(Of F_numero_correction)(d, "m_creer_correction_Click")
            ' This loads the IEF's five candidates, from centres 101 and 102, and leaves out the
            ' one from 201.
            Cliquer(f, "ToolStripButton3_Click")
            Assert.Equal(5, Source(f, "CandidatBindingSource").Count)
            ' The next minute's code is refused, and no N_correction is written.
            Code(f, code_admin & (Date.UtcNow.Minute + 1) Mod 60)
            Assert.Equal("-,-,-,-,-,-", Candidats(d, "ifnull(N_correction, '-')"))
            Code(f)
            ' With the right code, the five IEF candidates get 1 to 5, which reads 2,5,3,1,4 in
            ' N_ordre order. The candidate of centre 201 keeps none.
            Assert.Equal("2,5,3,1,4,-", Candidats(d, "ifnull(N_correction, '-')"))
        End Using
    End Sub

    <Fact>
    Public Sub H1_Trouver_les_homonymies_de_l_archive()
        Using d As New Donnees()
            Dim f = Ouvrir(Of F_homonimies)(d, "m_trouver_doublon_Click")
            Cliquer(f, "bnt_trouver_Click")
            ' The two rows are the pair seeded in centres 101 and 102, so the search crosses
            ' centres.
            Assert.Equal(2, Source(f, "HomonymieBindingSource").Count)
            Assert.Equal("Prêt", Etat(f))
            ' The title shows the first centre's c4.
            Assert.Equal("CENTRE A", f.Text)
        End Using
    End Sub

    <Fact>
    Public Sub H2_Supprimer_un_doublon_a_l_etape_1()
        Using d As New Donnees()
            ' Deletion works at stage 1, unlike stage 2 in the next test, and the stage is set
            ' before opening.
            etape_exam = 1
            Dim f = Ouvrir(Of F_homonimies)(d, "m_trouver_doublon_Click")
            Cliquer(f, "bnt_trouver_Click")
            ' A deletion that the archive refuses is told, and not logged.
            d.Sql(Archive, "CREATE TRIGGER refus BEFORE DELETE ON candidat BEGIN SELECT RAISE(ABORT, 'refus'); END")
            ' Yes confirms the deletion and OK closes the error box. textes() gives the texts in
            ' order, so the last one is the error.
            Dim textes = Donnees.RepondreEnSuite(DialogResult.Yes, DialogResult.OK)
            ' Column 0 on row 0 deletes that homonym, which is the copy in centre 101.
            Donnees.Appeler(f, "HomonymieDataGridView_CellContentClick", f, New DataGridViewCellEventArgs(0, 0))
            Assert.Contains("refus", textes().Last())
            ' A refused deletion writes no SUPPRIMER line to the log.
            Assert.Equal("0", d.Sql("model/log.ana", "SELECT COUNT(*) FROM log_utilisateur WHERE action = 'SUPPRIMER'"))
            ' Dropping the trigger lets the second attempt succeed.
            d.Sql(Archive, "DROP TRIGGER refus")

            Dim texte = Donnees.Repondre(DialogResult.Yes)
            Donnees.Appeler(f, "HomonymieDataGridView_CellContentClick", f, New DataGridViewCellEventArgs(0, 0))
            Assert.Contains("supprimer définitivement", texte())
            ' Of the pair, only the copy in centre 102 remains.
            Assert.Equal("1022601021531", Candidats(d, "N_ordre", "nom = 'DIOP'"))
            ' The search reruns after the deletion, so the list empties and the status says so.
            Assert.Equal(0, Source(f, "HomonymieBindingSource").Count)
            Assert.Equal("Pas d'homonymie", Etat(f))
            ' A successful deletion logs exactly one SUPPRIMER.
            Assert.Equal("1", d.Sql("model/log.ana", "SELECT COUNT(*) FROM log_utilisateur WHERE action = 'SUPPRIMER'"))
        End Using
    End Sub

    <Fact>
    Public Sub H2_Hors_de_l_etape_1_un_doublon_ne_se_supprime_pas()
        Using d As New Donnees()
            etape_exam = 2
            Dim f = Ouvrir(Of F_homonimies)(d, "m_trouver_doublon_Click")
            Cliquer(f, "bnt_trouver_Click")
            Donnees.Appeler(f, "HomonymieDataGridView_CellContentClick", f, New DataGridViewCellEventArgs(0, 0))
            ' At stage 2, both rows of the pair remain.
            Assert.Equal("2", d.Sql(Archive, "SELECT COUNT(*) FROM candidat WHERE nom = 'DIOP'"))
        End Using
    End Sub

    <Fact>
    Public Sub H3_Parcourir_et_copier()
        Using d As New Donnees()
            Dim f = Ouvrir(Of F_homonimies)(d, "m_trouver_doublon_Click")
            Cliquer(f, "bnt_trouver_Click")
            Cliquer(f, "SuivantToolStripMenuItem_Click")
            ' Next moves to row 1, and Previous moves back to 0.
            Assert.Equal(1, Source(f, "HomonymieBindingSource").Position)
            Cliquer(f, "PrécédentToolStripMenuItem_Click")
            Assert.Equal(0, Source(f, "HomonymieBindingSource").Position)
            Dim grille = Donnees.Controle(Of DataGridView)(f, "HomonymieDataGridView")
            grille.ClearSelection()
            grille.Rows(1).Selected = True
            Cliquer(f, "HomonymieDataGridView_Click")
            Cliquer(f, "CopierToolStripMenuItem_Click")
            ' Both rows share the surname, so copying row 1 gives it.
            Assert.Contains("DIOP", Clipboard.GetText())
        End Using
    End Sub

    <Fact>
    Public Sub Sans_homonymie_la_liste_reste_vide_et_le_dit()
        Using d As New Donnees()
            Dim f = Ouvrir(Of F_homonimies)(d, "m_trouver_doublon_Click")
            ' Changing the birthplace of the copy in centre 102 breaks the pair, so birthplace is
            ' part of the match.
            d.Sql(Archive, "UPDATE candidat SET lieu = 'THIES' WHERE N_ordre = '1022601021531'")
            Cliquer(f, "bnt_trouver_Click")
            Assert.Equal(0, Source(f, "HomonymieBindingSource").Count)
            Assert.Equal("Pas d'homonymie", Etat(f))
        End Using
    End Sub

    ''' <summary>RECHERCHER with the identity typed in and Rechercher clicked.</summary>
    Private Shared Function Rechercher(d As Donnees, nom As String, Optional examen As String = "CFEE") As F_recherches
        Dim f = Ouvrir(Of F_recherches)(d, "m_rechercher_candidat_Click", examen)
        ' mon_nom is taken as a plain Control, whatever its exact type.
        Donnees.Controle(Of Control)(f, "mon_nom").Text = nom
        Cliquer(f, "bnt_rech_Click")
        Return f
    End Function

    <Fact>
    Public Sub R1_Rechercher_parmi_les_candidats_ou_les_admis()
        Using d As New Donnees()
            ' Candidate 1 of centre 102 gets a result row with resultat A1, for the search among
            ' the admitted.
            d.Sql(Archive, "INSERT INTO resultat (N_ordre, centre, nom, prenom, lieu, resultat) VALUES ('1022601021530', 102, 'FALL', 'MOR', 'PIKINE', 'A1')")
            ' The lower-case, partial "dio" finds both rows of the pair, so the search ignores
            ' case.
            Dim f = Rechercher(d, "dio")
            Assert.Equal(2, Source(f, "CandidatBindingSource").Count)
            Assert.Equal("Prêt", Etat(f))
            ' Switching to the admitted searches the resultat table.
            Donnees.Controle(Of RadioButton)(f, "admis_RadioButton").Checked = True
            Donnees.Controle(Of Control)(f, "mon_nom").Text = "FA"
            Cliquer(f, "bnt_rech_Click")
            Assert.Equal("A1", CType(Source(f, "ResultatBindingSource").Current, DataRowView)("resultat"))
            ' The grid is rebound to ResultatBindingSource, so the radio choice decides which
            ' table the grid shows.
            Assert.Same(Source(f, "ResultatBindingSource"), Donnees.Controle(Of DataGridView)(f, "candidats_dataview").DataSource)
        End Using
    End Sub

    <Fact>
    Public Sub R1_Rechercher_avec_la_date_de_naissance_ecrite_a_la_francaise()
        Dim culture = Threading.Thread.CurrentThread.CurrentCulture
        ' Under fr-FR, 03/04/2014 reads day first. The former culture is restored in Finally so
        ' later tests keep theirs.
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("fr-FR")
        Try
            Using d As New Donnees()
                Dim f = Ouvrir(Of F_recherches)(d, "m_rechercher_candidat_Click")
                Donnees.Controle(Of Control)(f, "ma_date").Text = "03/04/2014"
                Cliquer(f, "bnt_rech_Click")
                ' The pair shares that birth date, hence two rows.
                Assert.Equal(2, Source(f, "CandidatBindingSource").Count)
                Assert.Equal("DIOP", CType(Source(f, "CandidatBindingSource").Current, DataRowView)("nom"))
            End Using
        Finally
            Threading.Thread.CurrentThread.CurrentCulture = culture
        End Try
    End Sub

    <Fact>
    Public Sub R1_Une_recherche_sans_resultat_le_dit()
        Using d As New Donnees()
            Dim f = Rechercher(d, "INCONNU")
            Assert.Equal(0, Source(f, "CandidatBindingSource").Count)
            ' An empty result shows up in the status label.
            Assert.Equal("Pas d'enregistrement...", Etat(f))
        End Using
    End Sub

    <Fact>
    Public Sub R2_Imprimer_le_releve_de_notes()
        Using d As New Donnees()
            Dim f = Rechercher(d, "FALL")
            Dim grille = Donnees.Controle(Of DataGridView)(f, "candidats_dataview")
            ' The current cell is set first so the handler finds the row to print.
            grille.CurrentCell = grille.Rows(0).Cells(0)
            Donnees.Appeler(f, "candidats_CellContentClick", grille, New DataGridViewCellEventArgs(0, 0))
            Assert.IsType(Of Etat_r_note)(monEtat)
            ' The selection is built from the candidate's centre 102 and N°Table 1.
            Assert.Equal("{candidat.centre}=102 and {candidat.N_inscrit}=1", selection_repport)
            ' The report server is the absolute path of the current year's archive.
            Assert.Equal("c:\zalsatec silver\archives\CFEE" & Date.Now.Year & ".ana", server_report)
            Assert.Single(Application.OpenForms.OfType(Of F_imprimer)())
            ' The log line gives the candidate's N°Table, surname and birth date.
            Assert.Equal("IMPRIMER LE RELEVE DE NOTES DU CANDIDAT N°TABLE 1 FALL 07/08/2014", d.Sql("model/log.ana", "SELECT action FROM log_utilisateur WHERE action LIKE 'IMPRIMER%'"))
        End Using
    End Sub

    <Fact>
    Public Sub R2_Un_examen_professionnel_imprime_son_propre_releve()
        Using d As New Donnees()
            Dim f = Rechercher(d, "FALL", "CAP")
            ' A CAP candidate gets Etat_r_note_ep instead of Etat_r_note. Here the form, not the
            ' grid, is the sender.
            Donnees.Appeler(f, "candidats_CellContentClick", f, New DataGridViewCellEventArgs(0, 0))
            Assert.IsType(Of Etat_r_note_ep)(monEtat)
        End Using
    End Sub

    ''' <summary>RECHERCHER with the archives panel open and an exam, a year, a centre and a N° de table typed in.</summary>
    Private Shared Function Archives(d As Donnees, annee As Integer, centre As String, inscrit As String) As F_recherches
        Dim f = Ouvrir(Of F_recherches)(d, "m_rechercher_candidat_Click")
        ' This opens the archives panel. The fields are filled but nothing is searched, so the
        ' caller starts the search.
        Cliquer(f, "bnt_archives_Click")
        Dim examens = Donnees.Controle(Of ComboBox)(f, "examenComboBox")
        examens.SelectedIndex = examens.FindStringExact("CFEE")
        Donnees.Controle(Of TextBox)(f, "anneeTextBox").Text = CStr(annee)
        Donnees.Controle(Of TextBox)(f, "ncentreTextBox").Text = centre
        Donnees.Controle(Of TextBox)(f, "ninscritTextBox").Text = inscrit
        Return f
    End Function

    <Fact>
    Public Sub R3_Trouver_et_imprimer_dans_une_archive_passee()
        Using d As New Donnees()
            Dim passee = "archives/CFEE" & (Date.Now.Year - 1) & ".ana"
            ' Last year's archive starts as a copy of model/model.ana and then gets one centre and
            ' a candidate with N°Table 7.
            File.Copy(d.Fichier("model/model.ana"), d.Fichier(passee))
            d.Sql(passee, "INSERT INTO centre (N_centre, c4) VALUES (101, 'CENTRE ANCIEN'); INSERT INTO candidat (N_ordre, centre, nom, N_inscrit) VALUES ('1012501021530', 101, 'GUEYE', 7)")
            Dim f = Archives(d, Date.Now.Year - 1, "101", "7")
            ' Pressing Enter in the N° box searches the archive of the exam and year typed.
            Donnees.Appeler(f, "ninscritTextBox_KeyDown", f, New KeyEventArgs(Keys.Enter))
            Assert.Equal("GUEYE", CType(Source(f, "CandidatBindingSource").Current, DataRowView)("nom"))
            Dim grille = Donnees.Controle(Of DataGridView)(f, "candidats_dataview")
            grille.CurrentCell = grille.Rows(0).Cells(0)
            Donnees.Appeler(f, "candidats_CellContentClick", grille, New DataGridViewCellEventArgs(0, 0))
            Assert.IsType(Of Etat_r_note)(monEtat)
            Assert.Equal("{candidat.centre}=101 and {candidat.N_inscrit}=7", selection_repport)
            ' The report reads last year's file, so the year typed picks the archive.
            Assert.Equal("c:\zalsatec silver\archives\CFEE" & (Date.Now.Year - 1) & ".ana", server_report)
        End Using
    End Sub

    <Fact>
    Public Sub R4_Trouver_par_l_identifiant()
        Using d As New Donnees()
            Dim f = Archives(d, Date.Now.Year, "", "")
            ' This shows the identifier box.
            Cliquer(f, "bnt_code_Click")
            Dim id = Donnees.Controle(Of TextBox)(f, "idTextBox")
            id.Text = "1022601021530"
            ' Enter with a full N_ordre finds that candidate.
            Donnees.Appeler(f, "idTextBox_KeyDown", id, New KeyEventArgs(Keys.Enter))
            Assert.Equal("FALL", CType(Source(f, "CandidatBindingSource").Current, DataRowView)("nom"))
            id.Text = "ABC"
            Donnees.Appeler(f, "idTextBox_KeyDown", id, New KeyEventArgs(Keys.Enter))
            ' An unknown identifier leaves the status at "Prêt".
            Assert.Equal("Prêt", Etat(f))
        End Using
    End Sub

    <Fact>
    Public Sub R5_Trouver_par_centre_et_numero_de_table()
        Using d As New Donnees()
            Dim f = Archives(d, Date.Now.Year, "102", "2")
            Cliquer(f, "bnt_rechercher_Click")
            Assert.Equal("1022601021531", CType(Source(f, "CandidatBindingSource").Current, DataRowView)("N_ordre"))
            Assert.Equal(1, Source(f, "CandidatBindingSource").Count)
            ' The logged action gives the exam and year, then the N°Table, then the centre, as in
            ' "2 102".
            Assert.Equal("1", d.Sql("model/log.ana", "SELECT COUNT(*) FROM log_utilisateur WHERE action = 'RECHERCHER CANDIDAT CFEE" & Date.Now.Year & " 2 102'"))
        End Using
    End Sub

    <Fact>
    Public Sub R6_Les_candidats_sans_etablissement()
        Using d As New Donnees()
            Dim f = Archives(d, Date.Now.Year, "102", "")
            ' Only the centre typed is used, since the N° box is empty.
            Cliquer(f, "bnt_sans_etablissement_Click")
            Assert.Equal("FALL", CType(Source(f, "CandidatBindingSource").Current, DataRowView)("nom"))
            Assert.Equal(1, Source(f, "CandidatBindingSource").Count)
        End Using
    End Sub

    <Fact>
    Public Sub R7_Copier_la_selection()
        Using d As New Donnees()
            Dim f = Rechercher(d, "NDIAYE")
            Dim grille = Donnees.Controle(Of DataGridView)(f, "candidats_dataview")
            grille.ClearSelection()
            grille.Rows(0).Selected = True
            ' The click handler runs after row 0 is selected and before the copy.
            Cliquer(f, "candidats_dataview_Click")
            Cliquer(f, "CopierToolStripMenuItem_Click")
            ' The copy holds the first name as well, not only the surname searched.
            Assert.Contains("FATOU", Clipboard.GetText())
        End Using
    End Sub
End Class
