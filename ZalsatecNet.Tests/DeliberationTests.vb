''' <summary>Deliberation and diplomas: DELIBERER (F_admis), IMPRIMER DIPLOMES (F_diplomes) and DIPLOMES EN INSTANCES (F_diplome_instance).</summary>
Public Class DeliberationTests
    Implements IDisposable

    ' The diploma screen reads its dates as a French user's machine writes them (day/month/year).
    Private ReadOnly culture As Globalization.CultureInfo = Threading.Thread.CurrentThread.CurrentCulture

    ''' <summary>
    ''' xUnit builds a new instance for each test and disposes it afterwards, so the culture
    ''' captured when the instance was built is put back here. This undoes the switch to fr-FR made
    ''' by Diplomes, which would otherwise carry over to later tests on the same thread.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        Threading.Thread.CurrentThread.CurrentCulture = culture
    End Sub

    ''' <summary>
    ''' Built once for the whole class from the current year, so every test reads and writes the
    ''' same archive, for example CFEE plus the four-digit year plus ".ana".
    ''' </summary>
    Private Shared ReadOnly Archive As String = "archives/CFEE" & Date.Now.Year & ".ana"

    ''' <summary>
    ''' FindStringExact returns -1 when no item matches, and a SelectedIndex of -1 clears the combo
    ''' box instead of throwing. A mistyped label therefore leaves the list empty rather than
    ''' failing at this line.
    ''' </summary>
    Private Shared Sub Choisir(f As Form, liste As String, texte As String)
        Dim c = Donnees.Controle(Of ComboBox)(f, liste)
        c.SelectedIndex = c.FindStringExact(texte)
    End Sub

    ''' <summary>A centre of one IEF with four candidates marked (total2 120, 100, 95 and one absent); the main window logged in, a screen opened from it.</summary>
    Private Shared Function Ouvrir(Of T As Form)(d As Donnees, gestionnaire As String) As T
        ' Seeds the archive before the screen opens, so the screen's load sees the centre, its
        ' school and the four candidates. Candidate 1's birth date carries a time part, which A10
        ' relies on. Candidates 3 and 4 have a NULL n1, which A3 relies on.
        d.Sql(Archive, "INSERT INTO centre (N_centre, c1, c2, c4, examen) VALUES (101, 'DAKAR', 'DAKAR PLATEAU', 'CENTRE A', 'CFEE');" &
              "INSERT INTO etablissement (N_etablissement, nom, N_centre) VALUES (5001, 'ECOLE X', 101);" &
              "INSERT INTO candidat (N_ordre, centre, nom, prenom, ne, localite, Eo, etat, n1, total2) VALUES " &
              "(1, 101, 'DIOP', 'AWA', '2012-01-05 00:00:00', 'DAKAR PLATEAU', 'FRANCAIS', 'PRESENT(E)', 60, 120)," &
              "(2, 101, 'FALL', 'MODOU', '2012-02-06', 'DAKAR PLATEAU', 'FRANCAIS', 'PRESENT(E)', 50, 100)," &
              "(3, 101, 'SECK', 'FATOU', '2012-03-07', 'DAKAR PLATEAU', 'FRANCO-ARABE', 'PRESENT(E)', NULL, 95)," &
              "(4, 101, 'NDIAYE', 'ALI', '2012-04-08', 'DAKAR PLATEAU', 'FRANCAIS', 'ABSENT(E)', NULL, 0)")
        Dim p = Donnees.Principale()
        Cliquer(p, gestionnaire)
        ' Single throws if no form of type T is open, or if more than one is, so the click must
        ' have opened exactly one such screen.
        Return Application.OpenForms.OfType(Of T)().Single()
    End Function

    ''' <summary>Composes a rule in Paramètres as the user fills it in; the code is written when its box takes the focus.</summary>
    Private Shared Sub Regle(f As F_admis, type As String, champ As String, operateur As String, expression As String, total As String, points As String, par As String, resultat As String)
        ' The steps follow the form's field order. The total is chosen and its LostFocus handler
        ' runs before the points are typed. The code box's GotFocus handler runs last, once every
        ' part of the rule is set.
        Choisir(f, "ComboBox_type", type)
        Choisir(f, "champs", champ)
        Choisir(f, "oprerateur", operateur)
        Donnees.Controle(Of TextBox)(f, "expression").Text = expression
        Choisir(f, "ComboBox_total", total)
        Cliquer(f, "ComboBox_total_LostFocus")
        Donnees.Controle(Of TextBox)(f, "point").Text = points
        Choisir(f, "niveau_ComboBox", par)
        Choisir(f, "type_admis", resultat)
        Cliquer(f, "txt_code_GotFocus")
    End Sub

    Private Shared Function Deliberer(d As Donnees) As F_admis
        Return Ouvrir(Of F_admis)(d, "m_publier_Click")
    End Function

    ''' <summary>
    ''' The first rule admits totals of 100 and up: candidates 1 (120) and 2 (100). The second sends
    ''' totals under 100 to the second group, and only candidate 3 (95) is expected there, so the
    ''' absent candidate 4 (total 0) is left unmarked. The resultat table still holds two rows, so
    ''' the second group is not copied into it.
    ''' </summary>
    <Fact>
    Public Sub A3_Une_regle_admet_par_le_total_et_envoie_le_reste_au_2eme_groupe()
        Using d As New Donnees()
            Dim f = Deliberer(d)
            ' Load puts 0 in the empty marks.
            Assert.Equal("0.0", d.Sql(Archive, "SELECT n1 FROM candidat WHERE N_ordre = 3"))
            ' "Comme" with "%" matches every name, so the total and points decide the outcome on
            ' their own.
            Regle(f, "Examen", "Nom", "Comme", "%", "Total", "100", "IA", "Admis")
            Cliquer(f, "RésultatToolStripMenuItem_Click")
            Assert.Equal("1|Admis|120.0" & vbLf & "2|Admis|100.0", d.Sql(Archive, "SELECT N_ordre, resultat, total2 FROM resultat ORDER BY N_ordre"))
            Regle(f, "2éme groupe", "Total", "Inférieur", "100", "Total", "100", "IA", "2éme groupe")
            Cliquer(f, "RésultatToolStripMenuItem_Click")
            Assert.Equal("3|2eme groupe", d.Sql(Archive, "SELECT N_ordre, resultat FROM candidat WHERE resultat IS NOT NULL"))
            Assert.Equal(2, CInt(d.Sql(Archive, "SELECT COUNT(*) FROM resultat")))
            ' The admission run must leave its action in the user log kept in the separate log
            ' archive.
            Assert.Contains("TRAITER LES CANDIDATS ADMIS", d.Sql("model/log.ana", "SELECT action FROM log_utilisateur"))
        End Using
    End Sub

    ''' <summary>
    ''' Two places on the total keep the two best, 120 and 100, which are candidates 1 and 2.
    ''' </summary>
    <Fact>
    Public Sub A3_Un_concours_retient_les_meilleurs_dans_la_limite_des_places()
        Using d As New Donnees()
            Dim f = Deliberer(d)
            Regle(f, "Concours", "Nom", "Comme", "%", "Total", "2", "IA", "Sélection")
            Cliquer(f, "RésultatToolStripMenuItem_Click")
            Assert.Equal("1|Sélection" & vbLf & "2|Sélection", d.Sql(Archive, "SELECT N_ordre, resultat FROM selection ORDER BY N_ordre"))
            ' A contest on the 6eme total reads its column, total_6eme.
            d.Sql(Archive, "DELETE FROM selection; UPDATE candidat SET total_6eme = N_ordre * 10")
            ' With total_6eme set to 10, 20, 30 and 40, totals above 10 leave candidates 2, 3 and
            ' 4. The expected result is 2 and 3, so the absent candidate 4 is passed over even
            ' though 40 is the highest total.
            Regle(f, "Concours", "6eme", "Supérieur", "10", "6eme", "2", "IA", "Sélection")
            Cliquer(f, "RésultatToolStripMenuItem_Click")
            Assert.Equal("2|Sélection" & vbLf & "3|Sélection", d.Sql(Archive, "SELECT N_ordre, resultat FROM selection ORDER BY N_ordre"))
        End Using
    End Sub

    ''' <summary>
    ''' The status label where the deliberation screen reports its results and errors.
    ''' </summary>
    Private Shared Function Etat(f As Form) As String
        Return Donnees.Controle(Of ToolStripLabel)(f, "ToolStripLabel4").Text
    End Function

    ''' <summary>The rule that admits from 100 points, run.</summary>
    Private Shared Function Admettre(d As Donnees) As F_admis
        Dim f = Deliberer(d)
        Regle(f, "Examen", "Nom", "Comme", "%", "Total", "100", "IA", "Admis")
        Cliquer(f, "RésultatToolStripMenuItem_Click")
        Return f
    End Function

    ''' <summary>
    ''' Both admitted candidates sit in CENTRE A under DAKAR PLATEAU. Moving candidate 2's localite
    ''' to PIKINE and closing the dropdown reloads the list, which then keeps only candidate 1, so
    ''' the list filters on localite and not only on centre.
    ''' </summary>
    <Fact>
    Public Sub A1_Les_admis_s_affichent_par_centre_et_par_IEF()
        Using d As New Donnees()
            Dim f = Admettre(d)
            Choisir(f, "ief_ComboBox", "DAKAR PLATEAU")
            Choisir(f, "CentreComboBox", "CENTRE A")
            Cliquer(f, "bnt_charger_Click")
            Assert.Equal(2, Donnees.Controle(Of BindingSource)(f, "ResultatBindingSource").Count)
            d.Sql(Archive, "UPDATE resultat SET localite = 'PIKINE' WHERE N_ordre = 2")
            Cliquer(f, "ComboBox2_DropDownClosed")
            Assert.Equal(1, Donnees.Controle(Of BindingSource)(f, "ResultatBindingSource").Count)
        End Using
    End Sub

    <Fact>
    Public Sub A1_Avec_deux_IEF_la_liste_des_centres_suit_l_IEF_choisie()
        Using d As New Donnees()
            ' Adds a second DAKAR PLATEAU centre and one centre under PIKINE, so choosing PIKINE
            ' must narrow the centre list to CENTRE D alone.
            d.Sql(Archive, "INSERT INTO centre (N_centre, c1, c2, c4, examen) VALUES (102, 'DAKAR', 'DAKAR PLATEAU', 'CENTRE B', 'CFEE'), (104, 'DAKAR', 'PIKINE', 'CENTRE D', 'CFEE')")
            Dim f = Deliberer(d)
            Choisir(f, "ief_ComboBox", "PIKINE")
            Assert.Equal(New String() {"CENTRE D"}, Donnees.Controle(Of ComboBox)(f, "CentreComboBox").Items.Cast(Of DataRowView)().Select(Function(r) CStr(r("c4"))).ToArray())
        End Using
    End Sub

    ''' <summary>
    ''' After 1 and 2 are admitted, the rule total = 95 appends candidate 3. All three rows then
    ''' read Repêché, so the result label is applied to the whole list and not only to the added
    ''' row. The hand-inserted selection row shows that cancelling empties both tables.
    ''' </summary>
    <Fact>
    Public Sub A4_Ajouter_aux_admis_marque_la_liste_et_annuler_vide_tout()
        Using d As New Donnees()
            Dim f = Admettre(d)
            Regle(f, "Examen", "Total", "Egal", "95", "Total", "90", "IA", "Repêché")
            Cliquer(f, "AjouterÀLaListeToolStripMenuItem_Click")
            Assert.Equal("1|Repêché" & vbLf & "2|Repêché" & vbLf & "3|Repêché", d.Sql(Archive, "SELECT N_ordre, resultat FROM resultat ORDER BY N_ordre"))
            d.Sql(Archive, "INSERT INTO selection (N_ordre, centre) VALUES (9, 101)")
            Cliquer(f, "ToutAnnulerToolStripMenuItem_Click")
            Assert.Equal("0|0", d.Sql(Archive, "SELECT (SELECT COUNT(*) FROM resultat), (SELECT COUNT(*) FROM selection)"))
        End Using
    End Sub

    ''' <summary>
    ''' The rule's generated code is saved under a name to txt_sql in the log archive, tagged with
    ''' the exam. Its text must start with an INSERT into resultat, and LIKE returns 1 for a match.
    ''' resultat is empty until that code runs, and the second-group action then fills it with 1 and
    ''' 2 and marks them.
    ''' </summary>
    <Fact>
    Public Sub A5_A6_Un_code_de_la_bibliotheque_s_enregistre_puis_s_execute_et_marque_le_resultat()
        Using d As New Donnees()
            Dim f = Deliberer(d)
            Regle(f, "Examen", "Nom", "Comme", "%", "Total", "100", "IA", "Admis")
            Cliquer(f, "ToolStripButton6_Click")
            Donnees.Controle(Of ToolStripButton)(f, "BindingNavigatorAddNewItem").PerformClick()
            Donnees.Controle(Of TextBox)(f, "nom_code").Text = "ADMIS 100"
            Cliquer(f, "nom_code_LostFocus")
            Donnees.Controle(Of ToolStripButton)(f, "enr_code").PerformClick()
            Assert.Equal("ADMIS 100|CFEE|1", d.Sql("model/log.ana", "SELECT nom, examen, code LIKE 'INSERT INTO resultat%' FROM txt_sql"))
            Cliquer(f, "ÉmeGroupeToolStripMenuItem_Click")
            Assert.Equal("1|2eme groupe" & vbLf & "2|2eme groupe", d.Sql(Archive, "SELECT N_ordre, resultat FROM resultat ORDER BY N_ordre"))
        End Using
    End Sub

    ''' <summary>
    ''' Adds two codes in a row, then picks the first and changes its text. The table must end with
    ''' two rows and the first one updated, so saving an existing code edits it rather than adding a
    ''' duplicate.
    ''' </summary>
    <Fact>
    Public Sub A5_Deux_codes_ajoutes_a_la_suite_s_enregistrent_et_se_reprennent()
        Using d As New Donnees()
            Dim f = Deliberer(d)
            Cliquer(f, "ToolStripButton6_Click")
            For Each nom In {"ADMIS 180", "ATTENTE SECK"}
                Donnees.Controle(Of ToolStripButton)(f, "BindingNavigatorAddNewItem").PerformClick()
                Donnees.Controle(Of TextBox)(f, "nom_code").Text = nom
                Donnees.Controle(Of TextBox)(f, "biblio_code").Text = "SELECT '" & nom & "'"
                Donnees.Controle(Of ToolStripButton)(f, "enr_code").PerformClick()
            Next
            Choisir(f, "code_ComboBox", "ADMIS 180")
            Donnees.Controle(Of TextBox)(f, "biblio_code").Text = "SELECT 180"
            Donnees.Controle(Of ToolStripButton)(f, "enr_code").PerformClick()
            Assert.Equal("ADMIS 180|SELECT 180" & vbLf & "ATTENTE SECK|SELECT 'ATTENTE SECK'", d.Sql("model/log.ana", "SELECT nom, code FROM txt_sql ORDER BY N_ordre"))
        End Using
    End Sub

    ''' <summary>
    ''' An invalid statement is reported in the status label. The second-group action that follows
    ''' leaves candidates 1 and 2 as Admis, so a failed code changes no result.
    ''' </summary>
    <Fact>
    Public Sub A6_Un_code_incorrect_ne_traite_rien()
        Using d As New Donnees()
            Dim f = Admettre(d)
            Donnees.Controle(Of TextBox)(f, "biblio_code").Text = "SELECT FROM"
            Cliquer(f, "ExécuterToolStripMenuItem1_Click")
            Assert.Equal("Code sql incorrect..", Etat(f))
            Cliquer(f, "ÉmeGroupeToolStripMenuItem_Click")
            Assert.Equal("1|Admis" & vbLf & "2|Admis", d.Sql(Archive, "SELECT N_ordre, resultat FROM resultat ORDER BY N_ordre"))
        End Using
    End Sub

    <Fact>
    Public Sub A7_Les_modifications_de_la_grille_s_enregistrent()
        Using d As New Donnees()
            Dim f = Admettre(d)
            Choisir(f, "CentreComboBox", "CENTRE A")
            Cliquer(f, "bnt_charger_Click")
            ' Row 0 of the loaded grid is candidate 1, because the rows were inserted in N_ordre
            ' order.
            CType(Donnees.Controle(Of BindingSource)(f, "ResultatBindingSource")(0), DataRowView)("resultat") = "Ajourné"
            Donnees.Controle(Of ToolStripButton)(f, "bnt_enr").PerformClick()
            Assert.Equal("Ajourné", d.Sql(Archive, "SELECT resultat FROM resultat WHERE N_ordre = 1"))
        End Using
    End Sub

    ''' <summary>
    ''' The bar is the lowest total of the admitted candidates: min(120, 100) = 100. After total1 is
    ''' set to 80 and 70.5, the other menu gives min(80, 70.5) = 70.5. That value is written with
    ''' the current culture's decimal separator, so the assertion formats it the same way.
    ''' </summary>
    <Fact>
    Public Sub A8_La_barre_est_le_plus_petit_total_des_admis()
        Using d As New Donnees()
            Dim f = Admettre(d)
            Cliquer(f, "TotalPointToolStripMenuItem_Click")
            Assert.Equal("Barre est égale à: 100", Etat(f))
            d.Sql(Archive, "UPDATE resultat SET total1 = 80 WHERE N_ordre = 1; UPDATE resultat SET total1 = 70.5 WHERE N_ordre = 2")
            Cliquer(f, "EcritToolStripMenuItem_Click")
            Assert.Equal("Barre est égale à: " & 70.5.ToString(), Etat(f))
        End Using
    End Sub

    <Fact>
    Public Sub A9_Les_statistiques_par_statut_arrivent_au_visualiseur()
        Using d As New Donnees()
            Dim f = Deliberer(d)
            Cliquer(f, "CfeeToolStripMenuItem_Click")
            Dim v = Application.OpenForms.OfType(Of F_imprimer)().Single()
            ' The report and its selection formula are read from the shared monEtat variable left
            ' behind by the click.
            Assert.IsType(Of Etat_stats_statut_cfee)(monEtat)
            Assert.Equal("Statistiques par statut - Cfee", v.Text)
            Assert.Equal("{autre_par_ep.examen} like 'CFEE" & Date.Now.Year & "'", monEtat.RecordSelectionFormula)
        End Using
    End Sub

    <Fact>
    Public Sub A9_Apres_la_connexion_les_statistiques_lisent_l_archive_de_l_examen()
        Using d As New Donnees()
            ' As in a program just started, no archive is chosen for the reports yet.
            server_report = Nothing
            Dim f = Deliberer(d)
            Cliquer(f, "ÉmeToolStripMenuItem_Click")
            Assert.EndsWith("\zalsatec silver\archives\CFEE" & Date.Now.Year & ".ana", monEtat.ServerName)
        End Using
    End Sub

    <Fact>
    Public Sub A12_Les_admis_publies_s_orientent_sans_initialiser()
        Using d As New Donnees()
            ' One CEM with a single place, for two admitted candidates.
            d.Sql(Archive, "INSERT INTO base_cem (N_ordre, cem, nb_place) VALUES (11, 'CEM A', 1)")
            Dim f = Deliberer(d)
            Regle(f, "Examen", "Nom", "Comme", "%", "Total", "100", "IA", "Admis")
            Cliquer(f, "RésultatToolStripMenuItem_Click")
            Cliquer(Application.OpenForms.OfType(Of F_interface)().Single(), "m_orienter_Click")
            Dim o = Application.OpenForms.OfType(Of F_orientations)().Single()
            Cliquer(o, "charger_Click")
            Donnees.Appeler(o, "x_centre_DropDownClosed", o, EventArgs.Empty)
            Dim message = Donnees.Repondre(DialogResult.OK)
            Cliquer(o, "bnt_orienter_Click")
            ' With one place, the orientation fills the CEM and reports the limit. The
            ' non-oriented list then holds only candidate 2, so candidate 1 took the place.
            Assert.Equal("Le nombre maximun de places est atteint.", message())
            Cliquer(o, "LesNonOrientésToolStripMenuItem_Click")
            Assert.Equal("2", String.Join(" ", Source(o, "ResultatBindingSource").Cast(Of DataRowView)().Select(Function(r) r("N_ordre"))))
        End Using
    End Sub

    ''' <summary>
    ''' The count covers all four candidates. Candidate 1's '2012-01-05 00:00:00' is cut to its
    ''' first ten characters, while the others are already that short.
    ''' </summary>
    <Fact>
    Public Sub A10_Formater_la_date_garde_les_dix_premiers_caracteres()
        Using d As New Donnees()
            Dim f = Deliberer(d)
            Cliquer(f, "FormaterDateToolStripMenuItem_Click")
            Assert.Equal("4 fiches traitées.", Etat(f))
            Assert.Equal("2012-01-05", d.Sql(Archive, "SELECT ne FROM candidat WHERE N_ordre = 1"))
        End Using
    End Sub

    <Fact>
    Public Sub A11_Copier_met_la_selection_de_la_grille_au_presse_papiers()
        Using d As New Donnees()
            Dim f = Admettre(d)
            Choisir(f, "CentreComboBox", "CENTRE A")
            Cliquer(f, "bnt_charger_Click")
            Dim g = Donnees.Controle(Of DataGridView)(f, "resultatDataGridView")
            g.ClearSelection()
            g.Rows(0).Cells(g.Columns("NomDataGridViewTextBoxColumn").Index).Selected = True
            Cliquer(f, "resultatDataGridView_Click")
            Cliquer(f, "CopierToolStripMenuItem_Click")
            ' Only the name cell of row 0 is selected. Trim drops surrounding whitespace before
            ' the comparison.
            Assert.Equal("DIOP", Clipboard.GetText().Trim())
        End Using
    End Sub

    <Fact>
    Public Sub A1_Un_examen_professionnel_montre_la_colonne_Cem_au_niveau_0()
        Using d As New Donnees()
            ' Opens the main window for the CAP exam. No data is seeded, so only the grid's column
            ' setup is checked.
            Donnees.Principale("CAP")
            Cliquer(Application.OpenForms.OfType(Of F_interface)().Single(), "m_publier_Click")
            Dim f = Application.OpenForms.OfType(Of F_admis)().Single()
            Dim g = Donnees.Controle(Of DataGridView)(f, "resultatDataGridView")
            Assert.True(g.Columns(0).Visible)
            Assert.Equal("Cem", g.Columns(0).HeaderText)
        End Using
    End Sub

    ''' <summary>A click on a cell of a grid: the cell becomes current, then the grid's handler runs.</summary>
    Private Shared Sub Cellule(f As Form, grille As String, gestionnaire As String, colonne As Integer, ligne As Integer)
        Dim g = Donnees.Controle(Of DataGridView)(f, grille)
        g.CurrentCell = g.Rows(ligne).Cells(colonne)
        ' DataGridViewCellEventArgs takes the column first and the row second, matching the cell
        ' made current just above.
        Donnees.Appeler(f, gestionnaire, g, New DataGridViewCellEventArgs(colonne, ligne))
    End Sub

    ''' <summary>IMPRIMER DIPLOMES on the admitted of the centre (1 and 2 in French, 3 in Franco-Arabic), the Franco-Arabic list loaded.</summary>
    Private Shared Function Diplomes(d As Donnees) As F_diplomes
        ' Set before the screen opens, so its dates are read in day/month/year. Dispose restores
        ' the earlier culture.
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("fr-FR")
        Dim f = Ouvrir(Of F_diplomes)(d, "m_diplomes_Click")
        ' Inserted after the screen has opened. Totals of 95 and up admit candidates 1, 2 and 3,
        ' all in school 5001, and the option click that follows loads them. Only candidate 3
        ' studies in FRANCO-ARABE, so that option shows one row.
        d.Sql(Archive, "INSERT INTO resultat (N_ordre, centre, nom, prenom, Eo, N_etablissement, jury, resultat) " &
              "SELECT N_ordre, centre, nom, prenom, Eo, 5001, 'J1', 'Admis' FROM candidat WHERE total2 >= 95")
        Cliquer(f, "OptionArabbeToolStripMenuItem_Click")
        Return f
    End Function

    Private Shared Function Resultats(f As Form) As BindingSource
        Return Donnees.Controle(Of BindingSource)(f, "ResultatBindingSource")
    End Function

    <Fact>
    Public Sub D1_Les_admis_du_centre_se_chargent_par_option_avec_la_fiche_du_diplome()
        Using d As New Donnees()
            Dim f = Diplomes(d)
            Assert.Equal(1, Resultats(f).Count)
            Assert.Equal("SECK", CType(Resultats(f).Current, DataRowView)("nom"))
            ' Opening the list creates one diploma record for the centre, the exam and the current
            ' year.
            Assert.Equal("101|CENTRE A|CFEE|" & Date.Now.Year, d.Sql(Archive, "SELECT N_centre, nom_centre, examen, annee FROM diplome"))
            Cliquer(f, "ARABEToolStripMenuItem_Click")
            Assert.Equal(0, Resultats(f).Count)
            ' Switching to an option with no candidates leaves a single diploma record, so the
            ' record is not created twice.
            Assert.Equal("1", d.Sql(Archive, "SELECT COUNT(*) FROM diplome"))
            Cliquer(f, "OptionFrancaiseToolStripMenuItem_Click")
            Assert.Equal(2, Resultats(f).Count)
        End Using
    End Sub

    ''' <summary>
    ''' Filtering shows all three admitted candidates of school 5001. "FA" then matches only the
    ''' name FALL, since FATOU is a first name.
    ''' </summary>
    <Fact>
    Public Sub D2_Filtrer_par_etablissement_et_rechercher_par_nom()
        Using d As New Donnees()
            Dim f = Diplomes(d)
            Cliquer(f, "bnt_filtrer_Click")
            Assert.Equal(3, Resultats(f).Count)
            Donnees.Controle(Of TextBox)(f, "mon_nom").Text = "FA"
            Assert.Equal(1, Resultats(f).Count)
            Assert.Equal("FALL", CType(Resultats(f).Current, DataRowView)("nom"))
        End Using
    End Sub

    <Fact>
    Public Sub D3_La_fiche_du_diplome_et_les_resultats_s_enregistrent()
        Using d As New Donnees()
            Dim f = Diplomes(d)
            Donnees.Controle(Of TextBox)(f, "N_arreteTextBox").Text = "A-2024-17"
            Donnees.Controle(Of TextBox)(f, "Fait_aTextBox").Text = "DAKAR"
            CType(Resultats(f).Current, DataRowView)("prenom") = "FATOUMATA"
            Cliquer(f, "ResultatBindingNavigatorSaveItem_Click")
            Assert.Equal("A-2024-17|DAKAR", d.Sql(Archive, "SELECT N_arrete, fait_a FROM diplome"))
            Assert.Equal("FATOUMATA", d.Sql(Archive, "SELECT prenom FROM resultat WHERE N_ordre = 3"))

            ' A save that the archive refuses keeps what was typed.
            d.Sql(Archive, "CREATE TRIGGER refus BEFORE UPDATE ON resultat BEGIN SELECT RAISE(ABORT, 'refus'); END")
            Donnees.Controle(Of TextBox)(f, "N_arreteTextBox").Text = "A-2024-18"
            CType(Resultats(f).Current, DataRowView)("prenom") = "FATOU"
            Dim message = Donnees.Repondre(DialogResult.OK)
            Cliquer(f, "ResultatBindingNavigatorSaveItem_Click")
            Assert.Contains("refus", message())
            Assert.Equal("A-2024-18", Donnees.Controle(Of TextBox)(f, "N_arreteTextBox").Text)
        End Using
    End Sub

    ''' <summary>
    ''' The code typed is code_admin followed by the current minute. Entering it opens the viewer
    ''' with the centre diploma filtered on centre 101 and marks the diploma record with the state
    ''' ok, the option and the centre.
    ''' </summary>
    <Fact>
    Public Sub D4_Le_code_du_moment_imprime_les_diplomes_du_centre()
        Using d As New Donnees()
            Dim f = Diplomes(d)
            Choisir(f, "x_niveau", "CENTRE")
            Donnees.Controle(Of ToolStripButton)(f, "imprimer").PerformClick()
            Donnees.Controle(Of TextBox)(f, "TextBox_code").Text = code_admin & Date.Now.Minute
            Dim v = Application.OpenForms.OfType(Of F_imprimer)().Single()
            Assert.IsType(Of diplome_cfee)(monEtat)
            Assert.Equal("{resultat.centre} =101", monEtat.RecordSelectionFormula)
            Assert.EndsWith("\zalsatec silver\archives\CFEE" & Date.Now.Year & ".ana", monEtat.ServerName)
            Assert.Equal("ok|FRANCO-ARABE|CENTRE A", d.Sql(Archive, "SELECT etat, m_option, nom_centre FROM diplome"))
        End Using
    End Sub

    <Fact>
    Public Sub D4_Chaque_niveau_donne_sa_formule_et_chaque_document_son_etat()
        Using d As New Donnees()
            Dim f = Diplomes(d)
            ' Each case gives the level, the document and the formula expected in
            ' selection_repport. Only the last document's report type and record are checked after
            ' the loop.
            For Each cas In {({"ETABLISSEMENT", "REGISTRE", "{resultat.N_etablissement} =5001"}), ({"IEF", "ATTESTATION", "{resultat.localite} like 'DAKAR PLATEAU'"}), ({"INDIVIDUEL", "ATT. PROVISOIRE", "{resultat.N_ordre} like '3'"})}
                Choisir(f, "x_niveau", cas(0))
                Choisir(f, "x_imprimer", cas(1))
                Donnees.Appeler(f, "imprimer_etat")
                Assert.Equal(cas(2), selection_repport)
            Next
            Assert.IsType(Of Etat_attestation_autre)(monEtat)
            Assert.Equal("ATTESTATION PROVISOIRE", d.Sql(Archive, "SELECT type_diplome FROM diplome"))
        End Using
    End Sub

    ''' <summary>
    ''' Two prints in a row leave a single viewer open, and its report source is the second report,
    ''' an attestation still filtered on the centre.
    ''' </summary>
    <Fact>
    Public Sub D4_Une_seconde_impression_montre_son_etat_dans_le_visualiseur_ouvert()
        Using d As New Donnees()
            Dim f = Diplomes(d)
            Choisir(f, "x_niveau", "CENTRE")
            For Each document In {"DIPLOME", "ATTESTATION"}
                Choisir(f, "x_imprimer", document)
                Donnees.Appeler(f, "imprimer_etat")
            Next
            Dim v = Application.OpenForms.OfType(Of F_imprimer)().Single()
            Assert.Same(monEtat, Donnees.Controle(Of CrystalDecisions.Windows.Forms.CrystalReportViewer)(v, "CrystalReportViewer1").ReportSource)
            Assert.IsType(Of Etat_attestation_autre)(monEtat)
            Assert.Equal("{resultat.centre} =101", monEtat.RecordSelectionFormula)
        End Using
    End Sub

    <Fact>
    Public Sub D4_Un_mauvais_code_n_imprime_rien()
        Using d As New Donnees()
            Dim f = Diplomes(d)
            Donnees.Controle(Of ToolStripButton)(f, "imprimer").PerformClick()
            Dim code = Donnees.Controle(Of TextBox)(f, "TextBox_code")
            ' (minute + 30) mod 60 + 100 falls between 100 and 159, so it can never equal the
            ' current minute. At minute 45 it gives 115. The wrong code opens no viewer and clears
            ' the box.
            code.Text = code_admin & ((Date.Now.Minute + 30) Mod 60 + 100)
            Assert.Empty(Application.OpenForms.OfType(Of F_imprimer)())
            Assert.Equal("", code.Text)
        End Using
    End Sub

    <Fact>
    Public Sub D5_Une_demande_d_impression_prend_le_numero_suivant_et_previent_le_decideur()
        Using d As New Donnees()
            d.Sql("model/log.ana", "INSERT INTO impressions (n_dossier, etat) VALUES (41, 'I')")
            Dim f = Diplomes(d)
            ' Sets the shared user id to 2, which becomes the contact in the message sent to the
            ' decider.
            id_user = 2
            Cellule(f, "ResultatDataGridView", "ResultatDataGridView_CellContentClick", 1, 0)
            ' The existing request 41 makes the new one 42. It is in state E, addressed to ADMIN
            ' (id 1), and carries the exam, the centre, candidate 3 and the DIPLOME type.
            Assert.Equal("42|EDITION|E|ADMIN|1|CFEE|101|3|DIPLOME", d.Sql("model/log.ana", "SELECT n_dossier, objet, etat, decideur, id_decideur, examen, n_centre, id_candidat, type_etat FROM impressions WHERE n_dossier > 41"))
            Assert.Equal("1|2|Demande d'impression CFEE N° 42 initié par ADMIN", d.Sql("model/log.ana", "SELECT id_destinataire, id_contact, message FROM messages"))
            Assert.Equal(1, Donnees.Controle(Of BindingSource)(f, "ImpressionsBindingSource").Count)
        End Using
    End Sub

    <Fact>
    Public Sub D6_Le_decideur_imprime_la_demande_choisie_dans_l_historique()
        Using d As New Donnees()
            ' Request 41 is in state E and request 42 in state I, both for candidate 3. The
            ' decider level set below lets the click on column 8 print 41, which moves it to I.
            d.Sql("model/log.ana", "INSERT INTO impressions (n_dossier, etat, id_candidat, examen) VALUES (41, 'E', 3, 'CFEE'), (42, 'I', 3, 'CFEE')")
            Dim f = Diplomes(d)
            Donnees.Controle(Of ToolStripButton)(f, "bnt_impression").PerformClick()
            Assert.True(Donnees.Controle(Of Panel)(f, "Panel_impression").Visible)
            Assert.Equal(2, Donnees.Controle(Of BindingSource)(f, "ImpressionsBindingSource").Count)
            mon_level = 2
            Cellule(f, "ImpressionsDataGridView", "ImpressionsDataGridView_CellContentClick", 8, 0)
            Assert.Equal("41|I", d.Sql("model/log.ana", "SELECT n_dossier, etat FROM impressions WHERE n_dossier = 41"))
            ' Single fails unless exactly one viewer was opened by the click.
            Application.OpenForms.OfType(Of F_imprimer)().Single()
            Assert.Equal("{resultat.N_ordre} like '3'", monEtat.RecordSelectionFormula)
        End Using
    End Sub

    <Fact>
    Public Sub D7_Le_cachet_choisi_s_enregistre()
        Using d As New Donnees()
            Dim f = Diplomes(d)
            Cliquer(f, "bnt_cachet_Click")
            ' The first click comes before any image is chosen. A 4×4 PNG is then written and set
            ' as the picture's location, and the second click must store a non-empty stamp.
            Dim image = d.Fichier("cachet.png")
            Using b As New Drawing.Bitmap(4, 4)
                b.Save(image, Drawing.Imaging.ImageFormat.Png)
            End Using
            Donnees.Controle(Of PictureBox)(f, "CachetPictureBox").ImageLocation = image
            Cliquer(f, "bnt_cachet_Click")
            Assert.Equal("1", d.Sql("model/log.ana", "SELECT COUNT(*) FROM cachet WHERE length(cachet) > 0"))
        End Using
    End Sub

    <Fact>
    Public Sub D8_Reinitialiser_supprime_les_resultats_du_centre()
        Using d As New Donnees()
            Dim f = Diplomes(d)
            ' Resetting removes all three result rows, which all belong to centre 101.
            Donnees.Controle(Of ToolStripButton)(f, "bnt_reinitialiser").PerformClick()
            Assert.Equal("0", d.Sql(Archive, "SELECT COUNT(*) FROM resultat"))
        End Using
    End Sub

    <Fact>
    Public Sub D9_D10_La_colonne_etablissement_s_affiche_la_grille_se_copie_et_se_parcourt()
        Using d As New Donnees()
            Dim f = Diplomes(d)
            Cliquer(f, "bnt_filtrer_Click")
            Dim g = Donnees.Controle(Of DataGridView)(f, "ResultatDataGridView")
            Cliquer(f, "bnt_changer_etab_Click")
            ' Column 12 is the school column. "Next" moves the position from 0 to 1, and copying
            ' row 1's cell gives the school number 5001.
            Assert.True(g.Columns(12).Visible)
            Cliquer(f, "SuivantToolStripMenuItem_Click")
            Assert.Equal(1, Resultats(f).Position)
            g.ClearSelection()
            g.Rows(1).Cells(12).Selected = True
            Cliquer(f, "ResultatDataGridView_Click")
            Cliquer(f, "CopierToolStripMenuItem_Click")
            Assert.Equal("5001", Clipboard.GetText().Trim())
        End Using
    End Sub

    ''' <summary>DIPLOMES EN INSTANCES on three requests for candidate 3: 41 waiting from SECRETAIRE, 42 validated for ADMIN, 43 printed; the view chosen shown.</summary>
    Private Shared Function Instances(d As Donnees, vue As String) As F_diplome_instance
        ' User 2 is SECRETAIRE at level 3, with decider 1. The three requests cover the states E,
        ' V and I, so each view of the screen has exactly one request to show.
        d.Sql("model/route.ana", "INSERT INTO utilisateur (id, utilisateur, userLevel, id_decideur) VALUES (2, 'SECRETAIRE', 3, 1)")
        d.Sql("model/log.ana", "INSERT INTO impressions (n_dossier, objet, etat, decideur, id_decideur, utilisateur, annee, examen, n_centre, id_candidat, type_etat) VALUES " &
              "(41, 'EDITION', 'E', 'ADMIN', 1, 'SECRETAIRE', " & Date.Now.Year & ", 'CFEE', 101, 3, 'DIPLOME')," &
              "(42, 'EDITION', 'V', 'ADMIN', 1, 'ADMIN', " & Date.Now.Year & ", 'CFEE', 101, 3, 'DIPLOME')," &
              "(43, 'DUPLICATA', 'I', 'ADMIN', 1, 'ADMIN', " & Date.Now.Year & ", 'CFEE', 101, 3, 'ATTESTATION')")
        Dim f = Ouvrir(Of F_diplome_instance)(d, "m_instance_diplomes_Click")
        Donnees.Controle(Of ToolStripComboBox)(f, "choix_combo").Text = vue
        Cliquer(f, "charger_Click")
        Return f
    End Function

    Private Shared Function Demandes(f As Form) As BindingSource
        Return Donnees.Controle(Of BindingSource)(f, "ImpressionsBindingSource")
    End Function

    ''' <summary>
    ''' The views map to the seeded states: INSTANCES shows 41 (E), HISTORIQUE shows 43 (I) and
    ''' VALIDES shows 42 (V).
    ''' </summary>
    <Fact>
    Public Sub I1_Les_demandes_se_listent_par_etat()
        Using d As New Donnees()
            Dim f = Instances(d, "INSTANCES")
            Assert.Equal(41, CType(Demandes(f).Current, DataRowView)("n_dossier"))
            Assert.Equal(1, Demandes(f).Count)
            Donnees.Controle(Of ToolStripComboBox)(f, "choix_combo").Text = "HISTORIQUE"
            Cliquer(f, "charger_Click")
            Assert.Equal(43, CType(Demandes(f).Current, DataRowView)("n_dossier"))
            Donnees.Controle(Of ToolStripComboBox)(f, "choix_combo").Text = "VALIDES"
            Cliquer(f, "charger_Click")
            Assert.Equal(42, CType(Demandes(f).Current, DataRowView)("n_dossier"))
        End Using
    End Sub

    ''' <summary>
    ''' Validating 41 through column 10 sets state V and a validation date. The author, user 2, gets
    ''' a message from decider 1, and the waiting list becomes empty.
    ''' </summary>
    <Fact>
    Public Sub I2_Valider_une_demande_previent_son_auteur()
        Using d As New Donnees()
            Dim f = Instances(d, "INSTANCES")
            Cellule(f, "ImpressionsDataGridView", "ImpressionsDataGridView_CellContentClick", 10, 0)
            Assert.Equal("V|1", d.Sql("model/log.ana", "SELECT etat, date_validation IS NOT NULL FROM impressions WHERE n_dossier = 41"))
            Assert.Equal("2|1|Demande d'impression N°41 validée par ADMIN", d.Sql("model/log.ana", "SELECT id_destinataire, id_contact, message FROM messages"))
            Assert.Equal(0, Demandes(f).Count)
        End Using
    End Sub

    ''' <summary>
    ''' Printing request 42 through column 11 opens the CFEE diploma for candidate 3 from the exam's
    ''' archive and moves the request to the history state I.
    ''' </summary>
    <Fact>
    Public Sub I3_Une_demande_validee_s_imprime_et_passe_a_l_historique()
        Using d As New Donnees()
            Dim f = Instances(d, "VALIDES")
            Cellule(f, "ImpressionsDataGridView", "ImpressionsDataGridView_CellContentClick", 11, 0)
            Application.OpenForms.OfType(Of F_imprimer)().Single()
            Assert.IsType(Of diplome_cfee)(monEtat)
            Assert.Equal("{resultat.N_ordre} like'3'", monEtat.RecordSelectionFormula)
            Assert.EndsWith("\zalsatec silver\archives\CFEE" & Date.Now.Year & ".ana", monEtat.ServerName)
            Assert.Equal("I", d.Sql("model/log.ana", "SELECT etat FROM impressions WHERE n_dossier = 42"))
        End Using
    End Sub

    <Fact>
    Public Sub I4_Le_decideur_imprime_directement_la_demande_en_cours()
        Using d As New Donnees()
            Dim f = Instances(d, "INSTANCES")
            ' At decider level 2, reloading enables the direct print button for the current
            ' request 41. The formula filters on resultat.id rather than N_ordre.
            mon_level = 2
            Cliquer(f, "charger_Click")
            Assert.True(Donnees.Controle(Of ToolStripButton)(f, "bnt_imprimer").Enabled)
            Donnees.Controle(Of ToolStripButton)(f, "bnt_imprimer").PerformClick()
            Application.OpenForms.OfType(Of F_imprimer)().Single()
            Assert.IsType(Of diplome_cfee)(monEtat)
            Assert.Equal("{resultat.id} like'3'", monEtat.RecordSelectionFormula)
            Assert.EndsWith("\zalsatec silver\archives\CFEE" & Date.Now.Year & ".ana", monEtat.ServerName)
        End Using
    End Sub

    <Fact>
    Public Sub I5_I6_Le_candidat_de_la_demande_s_affiche_et_la_liste_se_copie()
        Using d As New Donnees()
            Dim f = Instances(d, "INSTANCES")
            ' A result row for candidate 3 lets column 12 show the centre name and the school in
            ' the detail panel. Copying cell 0 of row 0 gives request number 41.
            d.Sql(Archive, "INSERT INTO resultat (N_ordre, centre, nom, etablissement) VALUES (3, 101, 'SECK', 'ECOLE X')")
            Cellule(f, "ImpressionsDataGridView", "ImpressionsDataGridView_CellContentClick", 12, 0)
            Assert.True(Donnees.Controle(Of Panel)(f, "Panel_afficher").Visible)
            Assert.Equal("CENTRE A", Donnees.Controle(Of TextBox)(f, "TextBox1").Text)
            Assert.Equal("ECOLE X", Donnees.Controle(Of TextBox)(f, "TextBox2").Text)
            Dim g = Donnees.Controle(Of DataGridView)(f, "ImpressionsDataGridView")
            g.ClearSelection()
            g.Rows(0).Cells(0).Selected = True
            Cliquer(f, "ImpressionsDataGridView_Click")
            Cliquer(f, "CopierToolStripMenuItem_Click")
            Assert.Equal("41", Clipboard.GetText().Trim())
        End Using
    End Sub

End Class
