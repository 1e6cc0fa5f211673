''' <summary>Committees: GERER COMMISSIONS (F_commissions).</summary>
Public Class CommissionsTests

    ''' <summary>
    ''' Default archive of the CFEE tests for the clock's year. Tests on another exam build their
    ''' own path.
    ''' </summary>
    Private Shared ReadOnly Archive As String = "archives/CFEE" & Date.Now.Year & ".ana"

    ''' <summary>A click on a cell of a grid: the cell becomes current, then the grid's handler runs.</summary>
    Private Shared Sub Cellule(f As Form, grille As String, gestionnaire As String, colonne As Integer, ligne As Integer)
        Dim g = Donnees.Controle(Of DataGridView)(f, grille)
        ' A hidden column's cell cannot become the grid's current cell, so column 1 is used in
        ' that case. The event arguments still carry the requested column.
        g.CurrentCell = g.Rows(ligne).Cells(If(g.Columns(colonne).Visible, colonne, 1))
        Donnees.Appeler(f, gestionnaire, g, New DataGridViewCellEventArgs(colonne, ligne))
    End Sub

    ''' <summary>A click on an item of one of the lists (centre, jury, poste, epreuve).</summary>
    Private Shared Sub Choisir(f As Form, liste As String, texte As String)
        Dim l = Donnees.Controle(Of ListBox)(f, liste & "_ListBox")
        ' FindStringExact returns -1 when no item matches, and that clears the selection before
        ' the list's click handler runs.
        l.SelectedIndex = l.FindStringExact(texte)
        Cliquer(f, liste & "_ListBox_Click")
    End Sub

    ''' <summary>A centre of the IA DAKAR with a jury, three teachers of that IA and one of another, two posts and two
    ''' subjects; the main window logged in on the exam given (at the stage given), GERER COMMISSIONS opened from it and loaded.</summary>
    Private Shared Function Commissions(d As Donnees, Optional examen As String = "CFEE", Optional etape As Integer = -1) As F_commissions
        ' The archive follows the exam and year, so in 2026 "BAC" gives "archives/BAC2026.ana".
        ' The class field covers only CFEE.
        Dim archive = "archives/" & examen & Date.Now.Year & ".ana"
        ' Three teachers of the IA DAKAR and one of THIES, so a load limited to the centre's IA
        ' lists three. Posts PRESIDENT and CORRECTEUR are inserted in that order.
        d.Sql(archive, "INSERT INTO centre (N_centre, c1, c2, c4) VALUES (101, 'DAKAR', 'DAKAR PLATEAU', 'CENTRE A');" &
              "INSERT INTO jury (N_centre, nom_jury) VALUES (101, 'J1');" &
              "INSERT INTO poste (poste) VALUES ('PRESIDENT'), ('CORRECTEUR');" &
              "INSERT INTO liste_enseignants (prenom, nom, matricule, service, poste, corps, grade, fonction, contact, localite, ia) VALUES " &
              "('AWA', 'BA', '111', 'LYCEE A', 'FRANCAIS', 'PES', 'A2', 'PROFESSEUR', '771', 'RUFISQUE', 'DAKAR')," &
              "('MODOU', 'DIOP', '222', 'CEM B', 'MATHS', 'PCEM', 'B1', 'CENSEUR', '772', 'PIKINE', 'DAKAR')," &
              "('FATOU', 'SALL', '333', 'LYCEE A', 'SVT', 'PES', 'A1', 'PROFESSEUR', '773', 'DAKAR', 'DAKAR')," &
              "('ALI', 'NDIAYE', '444', 'LYCEE T', 'MATHS', 'PES', 'A1', 'PROFESSEUR', '774', 'THIES', 'THIES')")
        ' Subjects are read from the langues table of model/log.ana, not from the exam archive.
        d.Sql("model/log.ana", "INSERT INTO langues (epreuve) VALUES ('DICTEE'), ('CALCUL')")
        Dim p = Donnees.Principale(examen)
        ' The default of -1 skips this step. Otherwise the main window is started with the admin
        ' password, the stage is written to model/route.ana, and menu_etape rereads it so the
        ' menus follow that stage.
        If etape >= 0 Then
            Donnees.Appeler(p, "bnt_demarrer_Click", p, EventArgs.Empty)
            Donnees.Controle(Of TextBox)(p, "txt_verrou").Text = "admin"
            d.Sql("model/route.ana", "UPDATE etape SET etape = " & etape)
            Donnees.Appeler(p, "menu_etape")
        End If
        Donnees.Appeler(p, "m_commissions_Click", p, EventArgs.Empty)
        Dim f = Application.OpenForms.OfType(Of F_commissions)().Single()
        Cliquer(f, "bnt_charger_Click")
        Return f
    End Function

    ''' <summary>The convocation date set, then the teacher of the base at the row given added with centre, jury, post and subject.</summary>
    Private Shared Sub Ajouter(f As F_commissions, ligne As Integer, poste As String, epreuve As String)
        ' The convocation date is set first because adding a teacher without one only opens the
        ' date panel (see C3).
        Cliquer(f, "bnt_date_Click")
        Donnees.Controle(Of TextBox)(f, "ma_date_convocation").Text = "20/06/2026"
        Cliquer(f, "valider_date_Click")
        ' The teacher is picked in the base grid. The four lists are then clicked in the order
        ' centre, jury, post, subject.
        Cellule(f, "Base_enseignantsDataGridView", "Liste_enseignantsDataGridView_CellContentClick", 0, ligne)
        Choisir(f, "centre", "CENTRE A")
        Choisir(f, "jury", "J1")
        Choisir(f, "poste", poste)
        Choisir(f, "epreuve", epreuve)
    End Sub

    <Fact>
    Public Sub Une_commission_faite_depuis_la_fenetre_principale_s_enregistre_se_relit_et_s_imprime()
        Using d As New Donnees()
            Dim f = Commissions(d)
            Ajouter(f, 0, "PRESIDENT", "DICTEE")
            Ajouter(f, 1, "CORRECTEUR", "CALCUL")
            ' Rows are asserted right after the adds, with no save. mon_id follows the base row (1
            ' and 2), and place equals the post's number in the seeded poste table (PRESIDENT 1,
            ' CORRECTEUR 2).
            Assert.Equal("1|AWA|BA|111|101|J1|PRESIDENT|1|DICTEE|20/06/2026" & vbLf & "2|MODOU|DIOP|222|101|J1|CORRECTEUR|2|CALCUL|20/06/2026",
                         d.Sql(Archive, "SELECT mon_id, prenom, nom, matricule, centre, jury, poste, place, matiere, date_convocation FROM enseignants ORDER BY mon_id"))
            ' Closing and reopening from the main window shows that the commission is read back
            ' from the archive and not kept in the form.
            f.Close()

            Dim p = Application.OpenForms.OfType(Of F_interface)().Single()
            Donnees.Appeler(p, "m_commissions_Click", p, EventArgs.Empty)
            f = Application.OpenForms.OfType(Of F_commissions)().Single()
            Cliquer(f, "bnt_charger_Click")
            Assert.Equal("PRESIDENT", CType(Source(f, "EnseignantsBindingSource").Current, DataRowView)("poste"))
            Cliquer(f, "bnt_commission_Click")
            Assert.Equal(2, Source(f, "afficher_commission_BindingSource").Count)

            Donnees.Controle(Of ToolStripDropDownButton)(f, "bnt_imprimer").PerformClick()
            Donnees.Controle(Of ToolStripMenuItem)(f, "ConvocationsToolStripMenuItem").PerformClick()
            Dim v = Application.OpenForms.OfType(Of F_imprimer)().Single()
            ' The report is chosen by the menu item, limited to centre 101, and pointed at the
            ' CFEE archive of the year.
            Assert.IsType(Of Etat_commission)(monEtat)
            Assert.Equal("{centre.N_centre}=101", monEtat.RecordSelectionFormula)
            Assert.EndsWith("\zalsatec silver\archives\CFEE" & Date.Now.Year & ".ana", monEtat.ServerName)
        End Using
    End Sub

    <Fact>
    Public Sub C1_Charger_lit_les_enseignants_de_l_IA_et_les_listes()
        Using d As New Donnees()
            Dim f = Commissions(d)
            ' ALI NDIAYE of THIES is left out because the centre's IA is DAKAR.
            Assert.Equal(3, Source(f, "ListeenseignantsBindingSource").Count)
            Assert.Equal("CENTRE A", Donnees.Controle(Of ListBox)(f, "centre_ListBox").Text)
            Assert.Equal(1, Source(f, "liste_JuryBindingSource").Count)
            Assert.Equal(2, Source(f, "PosteBindingSource").Count)
            Assert.Equal(2, Source(f, "LanguesBindingSource").Count)
            Assert.Equal("Prêt", Donnees.Controle(Of ToolStripLabel)(f, "ToolStripLabel1").Text)
            ' Loading also writes a line to the user log in model/log.ana.
            Assert.Equal("COMMISSIONS|AFFICHER LES DONNEES", d.Sql("model/log.ana", "SELECT interface, action FROM log_utilisateur WHERE action LIKE 'AFFICHER LES%'"))
        End Using
    End Sub

    <Fact>
    Public Sub C2_Rechercher_dans_la_base_et_dans_la_commission()
        Using d As New Donnees()
            Dim f = Commissions(d)
            Dim critere = Donnees.Controle(Of ComboBox)(f, "ComboBox_recherche")
            Dim prenom = Donnees.Controle(Of TextBox)(f, "TextBox_recherche_prenom")
            Dim base = Source(f, "ListeenseignantsBindingSource")
            ' The criterion text is matched as spelled in the combo. The lower-case "lycee" finds
            ' both DAKAR teachers serving at LYCEE A.
            critere.Text = "Par lieu de servive"
            prenom.Text = "lycee"
            Assert.Equal(2, base.Count)
            critere.Text = "Par prénom et nom"
            ' With "A" in the first name and "B" in the last name, only AWA BA matches both. MODOU
            ' DIOP and FATOU SALL have no B in their last names.
            prenom.Text = "A"
            Donnees.Controle(Of TextBox)(f, "TextBox_recherche_nom").Text = "B"
            Assert.Equal("BA", CType(base.Current, DataRowView)("nom"))
            Assert.Equal(1, base.Count)

            Ajouter(f, 0, "PRESIDENT", "DICTEE")
            Cliquer(f, "bnt_commission_Click")
            ' This search runs on the commission list. "11" matches matricule 111 and "9" matches
            ' nothing.
            critere.Text = "Par matricule"
            prenom.Text = "11"
            Assert.Equal(1, Source(f, "EnseignantsBindingSource").Count)
            prenom.Text = "9"
            Assert.Equal(0, Source(f, "EnseignantsBindingSource").Count)
        End Using
    End Sub

    <Fact>
    Public Sub C3_Sans_date_de_convocation_l_ajout_ouvre_la_date()
        Using d As New Donnees()
            Dim f = Commissions(d)
            ' With no convocation date, the add only shows the date panel and inserts no member.
            Cellule(f, "Base_enseignantsDataGridView", "Liste_enseignantsDataGridView_CellContentClick", 0, 0)
            Assert.True(Donnees.Controle(Of Panel)(f, "date_Panel").Visible)
            Assert.Equal(0, Source(f, "EnseignantsBindingSource").Count)
            Donnees.Controle(Of TextBox)(f, "ma_date_convocation").Text = "21/06/2026"
            Cliquer(f, "valider_date_Click")
            Assert.False(Donnees.Controle(Of Panel)(f, "date_Panel").Visible)
            ' After the date is validated, the menu's add uses it for the member.
            Cliquer(f, "AjouterToolStripMenuItem_Click")
            Assert.Equal("21/06/2026", CType(Source(f, "EnseignantsBindingSource").Current, DataRowView)("date_convocation"))
        End Using
    End Sub

    <Fact>
    Public Sub C4_Ajouter_un_enseignant_avec_centre_jury_poste_et_epreuve()
        Using d As New Donnees()
            Dim f = Commissions(d)
            ' The same teacher is added twice. The table must end with a single row for her,
            ' holding the second post, PRESIDENT, and its place 1.
            Ajouter(f, 2, "CORRECTEUR", "CALCUL")
            Ajouter(f, 2, "PRESIDENT", "CALCUL")
            Assert.Equal("3|FATOU|SALL|333|LYCEE A|PES|A1|PROFESSEUR|101|J1|PRESIDENT|1|CALCUL|20/06/2026",
                         d.Sql(Archive, "SELECT * FROM enseignants"))
        End Using
    End Sub

    <Fact>
    Public Sub C5_Enlever_un_membre_par_le_menu_ou_par_sa_croix()
        Using d As New Donnees()
            Dim f = Commissions(d)
            Ajouter(f, 0, "PRESIDENT", "DICTEE")
            Ajouter(f, 1, "CORRECTEUR", "CALCUL")
            ' The menu removes the current member, which is the last one added, so only mon_id 1
            ' is left after saving.
            Cliquer(f, "SupprimerToolStripMenuItem_Click")
            Cliquer(f, "EnregistrerToolStripMenuItem_Click")
            Assert.Equal("1", d.Sql(Archive, "SELECT mon_id FROM enseignants"))

            Cliquer(f, "bnt_commission_Click")
            ' A click on column 0 of the commission grid is expected to leave the member in place.
            ' Column 11, the cross, removes it.
            Cellule(f, "DataGridView_afficher_commission", "DataGridView_afficher_commission_CellContentClick", 0, 0)
            Assert.Equal(1, Source(f, "afficher_commission_BindingSource").Count)
            Cellule(f, "DataGridView_afficher_commission", "DataGridView_afficher_commission_CellContentClick", 11, 0)
            Cliquer(f, "EnregistrerToolStripMenuItem_Click")
            Assert.Equal("0", d.Sql(Archive, "SELECT COUNT(*) FROM enseignants"))
        End Using
    End Sub

    <Fact>
    Public Sub C6_Afficher_la_commission_du_centre_et_revenir_a_la_base()
        Using d As New Donnees()
            ' Two members of centre 101 on different juries and one of centre 102. The commission
            ' view of this CFEE archive lists both 101 members and leaves out the 102 member.
            d.Sql(Archive, "INSERT INTO enseignants (mon_id, nom, centre, jury) VALUES (1, 'BA', 101, 'J1'), (2, 'DIOP', 101, 'J2'), (9, 'FALL', 102, 'J1')")
            Dim f = Commissions(d)
            Dim grille = Donnees.Controle(Of DataGridView)(f, "DataGridView_afficher_commission")
            Cliquer(f, "bnt_commission_Click")
            Assert.True(grille.Visible)
            Assert.Equal("BA|DIOP", String.Join("|", Source(f, "afficher_commission_BindingSource").Cast(Of DataRowView)().Select(Function(r) r("nom"))))
            ' bnt_base switches between the base and the commission grid, so a second click shows
            ' the commission again.
            Cliquer(f, "bnt_base_Click")
            Assert.False(grille.Visible)
            Cliquer(f, "bnt_base_Click")
            Assert.True(grille.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub C7_Hors_des_etapes_0_et_1_rien_ne_s_enregistre()
        Using d As New Donnees()
            ' At stage 3 the save button is disabled, and neither the add nor the menu's save
            ' writes a member.
            Dim f = Commissions(d, etape:=3)
            Assert.False(Donnees.Controle(Of ToolStripButton)(f, "bnt_enr").Enabled)
            Ajouter(f, 0, "PRESIDENT", "DICTEE")
            Cliquer(f, "EnregistrerToolStripMenuItem_Click")
            Assert.Equal("0", d.Sql(Archive, "SELECT COUNT(*) FROM enseignants"))
        End Using
    End Sub

    <Fact>
    Public Sub C8_Ajouter_et_supprimer_des_postes()
        Using d As New Donnees()
            Dim f = Commissions(d)
            Cliquer(f, "PostesToolStripMenuItem_Click")
            Assert.True(Donnees.Controle(Of Panel)(f, "Panel_poste").Visible)
            Dim postes = Source(f, "PosteBindingSource")
            ' A new post is added, then PRESIDENT at position 0 is deleted before saving. Saving
            ' hides the panel.
            postes.AddNew()("poste") = "SURVEILLANT"
            postes.Position = 0
            Donnees.Controle(Of ToolStripButton)(f, "bnt_sup_poste").PerformClick()
            Cliquer(f, "bnt_enr_poste_Click")
            Assert.False(Donnees.Controle(Of Panel)(f, "Panel_poste").Visible)
            Assert.Equal("2|CORRECTEUR" & vbLf & "3|SURVEILLANT", d.Sql(Archive, "SELECT [N°], poste FROM poste"))
            ' The new post is numbered 3 after the remaining 2 rather than renumbered, and the
            ' number is also written back to the binding source.
            Assert.Equal(3, CType(postes(1), DataRowView)("N°"))
        End Using
    End Sub

    <Fact>
    Public Sub C8_Les_postes_rouverts_et_enregistres_sans_changement_restent_les_memes()
        Using d As New Donnees()
            Dim f = Commissions(d)
            Cliquer(f, "PostesToolStripMenuItem_Click")
            Dim postes = Source(f, "PosteBindingSource")
            postes.AddNew()("poste") = "SURVEILLANT"
            ' Here CORRECTEUR at position 1 is deleted. Reopening the panel and saving again with
            ' no change must keep the numbers 1 and 3 as they are.
            postes.Position = 1
            Donnees.Controle(Of ToolStripButton)(f, "bnt_sup_poste").PerformClick()
            Cliquer(f, "bnt_enr_poste_Click")
            Cliquer(f, "PostesToolStripMenuItem_Click")
            Cliquer(f, "bnt_enr_poste_Click")
            Assert.Equal("1|PRESIDENT" & vbLf & "3|SURVEILLANT", d.Sql(Archive, "SELECT [N°], poste FROM poste"))
        End Using
    End Sub

    <Fact>
    Public Sub C9_Convocations_individuelles()
        Using d As New Donnees()
            Dim f = Commissions(d)
            Donnees.Controle(Of ToolStripDropDownButton)(f, "bnt_imprimer").PerformClick()
            Donnees.Controle(Of ToolStripMenuItem)(f, "ConvocationsIndivuduellesToolStripMenuItem").PerformClick()
            ' Individual convocations use their own report type, again limited to centre 101.
            Assert.Single(Application.OpenForms.OfType(Of F_imprimer)())
            Assert.IsType(Of Etat_convocation_commission)(monEtat)
            Assert.Equal("{centre.N_centre}=101", monEtat.RecordSelectionFormula)
        End Using
    End Sub

    <Fact>
    Public Sub C9_En_examen_a_jury_il_faut_un_jury()
        Using d As New Donnees()
            Dim bac = "archives/BAC" & Date.Now.Year & ".ana"
            ' The members are put in the BAC archive. Of them, only BA sits on jury J1.
            d.Sql(bac, "INSERT INTO enseignants (mon_id, nom, centre, jury) VALUES (1, 'BA', 101, 'J1'), (2, 'DIOP', 101, 'J2')")
            Dim f = Commissions(d, "BAC")
            ' With no jury left in the archive, the reload gives the screen an empty jury list.
            d.Sql(bac, "DELETE FROM jury")
            Cliquer(f, "bnt_charger_Click")
            Donnees.Controle(Of ToolStripDropDownButton)(f, "bnt_imprimer").PerformClick()
            Donnees.Controle(Of ToolStripMenuItem)(f, "ConvocationsToolStripMenuItem").PerformClick()
            ' Both convocation items are refused with the same message and open no print window.
            ' The label is cleared between them so the second check does not see the first
            ' message.
            Assert.Equal("Il faut un jury...", Donnees.Controle(Of ToolStripLabel)(f, "ToolStripLabel1").Text)
            Donnees.Controle(Of ToolStripLabel)(f, "ToolStripLabel1").Text = ""
            Donnees.Controle(Of ToolStripMenuItem)(f, "ConvocationsIndivuduellesToolStripMenuItem").PerformClick()
            Assert.Equal("Il faut un jury...", Donnees.Controle(Of ToolStripLabel)(f, "ToolStripLabel1").Text)
            Assert.Empty(Application.OpenForms.OfType(Of F_imprimer)())

            ' With J1 restored, the commission shows BA only, and the report formula adds a
            ' condition on the jury name.
            d.Sql(bac, "INSERT INTO jury (N_centre, nom_jury) VALUES (101, 'J1')")
            Cliquer(f, "bnt_charger_Click")
            Cliquer(f, "bnt_commission_Click")
            Assert.Equal(1, Source(f, "afficher_commission_BindingSource").Count)
            Donnees.Controle(Of ToolStripMenuItem)(f, "ConvocationsToolStripMenuItem").PerformClick()
            Assert.Equal("{centre.N_centre}=101 and {enseignants.jury} like'J1'", monEtat.RecordSelectionFormula)
        End Using
    End Sub

    <Fact>
    Public Sub C10_Reinitialiser_vide_le_fichier_des_commissions()
        Using d As New Donnees()
            ' Members of two centres. Resetting empties the whole table, not just the rows of the
            ' loaded centre.
            d.Sql(Archive, "INSERT INTO enseignants (mon_id, centre) VALUES (1, 101), (9, 102)")
            Dim f = Commissions(d)
            Cliquer(f, "bnt_reinitialiser_Click")
            Assert.Equal("0", d.Sql(Archive, "SELECT COUNT(*) FROM enseignants"))
            Assert.Equal("Le fichier est réinitialisé", Donnees.Controle(Of ToolStripLabel)(f, "ToolStripLabel1").Text)
        End Using
    End Sub

    <Fact>
    Public Sub C11_Copier_la_selection_d_une_grille()
        Using d As New Donnees()
            Dim f = Commissions(d)
            Dim g = Donnees.Controle(Of DataGridView)(f, "Base_enseignantsDataGridView")
            ' Cell 2 of the first base row is made current, then the grid's click handler runs so
            ' that Copier has a selection to copy. The copied text holds BA.
            g.CurrentCell = g.Rows(0).Cells(2)
            Donnees.Appeler(f, "Base_enseignantsDataGridView_Click", g, EventArgs.Empty)
            Cliquer(f, "CopierToolStripMenuItem_Click")
            Assert.Contains("BA", Clipboard.GetText())
        End Using
    End Sub

End Class
