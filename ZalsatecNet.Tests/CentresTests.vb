''' <summary>Centres and establishments: AFFICHER, RECHERCHER, EXPLORER, LISTER ETABLISSEMENTS and BASE ETABLISSEMENTS.</summary>
Public Class CentresTests

    ''' <summary>
    ''' Every d.Sql call in this class targets this path, which changes with the clock's year. In
    ''' 2026, for example, it is "archives/CFEE2026.ana".
    ''' </summary>
    Private Shared ReadOnly Archive As String = "archives/CFEE" & Date.Now.Year & ".ana"

    ''' <summary>A click on a cell of a grid: the cell becomes current, then the grid's handler runs.</summary>
    Private Shared Sub Cellule(f As Form, grille As String, gestionnaire As String, colonne As Integer, ligne As Integer)
        ' The current cell is set before the handler is called, so a handler that reads the grid's
        ' current row sees the clicked row. The event arguments carry the same column and row.
        Dim g = Donnees.Controle(Of DataGridView)(f, grille)
        g.CurrentCell = g.Rows(ligne).Cells(colonne)
        Donnees.Appeler(f, gestionnaire, g, New DataGridViewCellEventArgs(colonne, ligne))
    End Sub

    ''' <summary>Two centres of one IA with a school each; the main window logged in, a screen opened from it.</summary>
    Private Shared Function Ouvrir(Of T As Form)(d As Donnees, gestionnaire As String) As T
        ' Seeds two centres of the IA DAKAR, one per IEF (101 in DAKAR PLATEAU, 102 in PIKINE).
        ' Each centre gets one school: 5001 is 'PU' under 101 and 5002 is 'PR' under 102. Most
        ' tests count rows or pick positions from this data. The rows are written before the main
        ' window opens.
        d.Sql(Archive, "INSERT INTO centre (N_centre, c1, c2, c4, examen) VALUES (101, 'DAKAR', 'DAKAR PLATEAU', 'CENTRE A', 'CFEE'), (102, 'DAKAR', 'PIKINE', 'CENTRE B', 'CFEE');" &
              "INSERT INTO etablissement (N_etablissement, nom, N_centre, autre) VALUES (5001, 'ECOLE X', 101, 'PU'), (5002, 'ECOLE Z', 102, 'PR')")
        Dim p = Donnees.Principale()
        Cliquer(p, gestionnaire)
        ' Single throws unless the menu handler left exactly one form of type T open, so a screen
        ' that fails to open or opens twice stops the test here.
        Return Application.OpenForms.OfType(Of T)().Single()
    End Function

    Private Shared Function Centres(d As Donnees) As F_centre
        Dim f = Ouvrir(Of F_centre)(d, "m_liste_centres_Click")
        ' The screen shows no rows until charger_Click runs, and the tests read its binding
        ' sources right after this.
        Cliquer(f, "charger_Click")
        Return f
    End Function

    ''' <summary>A control of the main window.</summary>
    Private Shared Function Principal(Of T)(nom As String) As T
        ' Finds the one open F_interface, so this only works once Principale has opened it.
        Return Donnees.Controle(Of T)(Application.OpenForms.OfType(Of F_interface)().Single(), nom)
    End Function

    <Fact>
    Public Sub C1_Charger_et_parcourir_rend_le_centre_courant()
        Using d As New Donnees()
            Dim f = Centres(d)
            ' Both seeded centres are loaded. Position 1 is centre 102, and moving to it must
            ' update the shared numCentre, the main window's labels and the child list of schools.
            Assert.Equal(2, Source(f, "CentreBindingSource").Count)
            Source(f, "CentreBindingSource").Position = 1
            Assert.Equal(102, numCentre)
            Assert.Equal("102", Principal(Of Control)("xn_centre").Text)
            Assert.Equal("CENTRE B", Principal(Of Control)("Label_centre").Text)
            Assert.Equal("ECOLE Z", CType(Source(f, "CentreetablissementBindingSource").Current, DataRowView)("nom"))
        End Using
    End Sub

    <Fact>
    Public Sub C1_Changer_de_centre_depuis_le_dernier_etablissement_d_un_autre()
        Using d As New Donnees()
            Dim f = Ouvrir(Of F_centre)(d, "m_liste_centres_Click")
            ' These two schools are inserted after the screen opens but before charger_Click, so
            ' the load sees three schools for centre 101. The test puts row 2 (the last of them)
            ' current, then switches to centre 102, which has only one school.
            d.Sql(Archive, "INSERT INTO etablissement (N_etablissement, nom, N_centre) VALUES (5003, 'ECOLE Y', 101), (5004, 'ECOLE W', 101)")
            Cliquer(f, "charger_Click")
            Dim g = Donnees.Controle(Of DataGridView)(f, "EtablissementDataGridView")
            g.CurrentCell = g.Rows(2).Cells(1)
            Source(f, "CentreBindingSource").Position = 1
            Assert.Equal(1, g.Rows.Count)
            ' After the switch the grid holds only centre 102's single school, ECOLE Z.
            Assert.Equal("ECOLE Z", g.Rows(0).Cells(1).Value)
        End Using
    End Sub

    <Fact>
    Public Sub C2_Rechercher_par_IEF_et_nom()
        Using d As New Donnees()
            Dim f = Centres(d)
            ' "PIK" in the IEF box leaves only PIKINE, which is centre 102. With "PIK" still
            ' typed, "ZZZ" in the centre-name box leaves no centre at all.
            Donnees.Controle(Of TextBox)(f, "mon_iden").Text = "PIK"
            Assert.Equal(1, Source(f, "CentreBindingSource").Count)
            Assert.Equal("CENTRE B", CType(Source(f, "CentreBindingSource").Current, DataRowView)("c4"))
            Donnees.Controle(Of TextBox)(f, "mon_centre").Text = "ZZZ"
            Assert.Equal(0, Source(f, "CentreBindingSource").Count)
        End Using
    End Sub

    <Fact>
    Public Sub C3_Ajouter_un_centre_prend_le_numero_suivant()
        Using d As New Donnees()
            Dim f = Centres(d)
            ' Column 7 of row 0 is used as the add cell. The expected row is numbered 103, one
            ' past the highest seeded number 102. It copies c1 and c2 from centre 101 in row 0,
            ' takes c2 as its localite, and keeps the examen CFEE.
            Cellule(f, "CentreDataGridView", "CentreDataGridView_CellContentClick", 7, 0)
            Assert.Equal("103|DAKAR|DAKAR PLATEAU|DAKAR PLATEAU|CFEE", d.Sql(Archive, "SELECT N_centre, c1, c2, localite, examen FROM centre WHERE N_centre = 103"))
        End Using
    End Sub

    <Fact>
    Public Sub C3_Deux_centres_ajoutes_a_la_suite_laissent_le_premier_inchange()
        Using d As New Donnees()
            Dim f = Centres(d)
            ' Each pass adds a centre, types its name and saves. The expected 103 and 104 show the
            ' numbering follows the rows just saved. CENTRE A is expected unchanged, so the typed
            ' name must land on the new row, not on centre 101.
            For Each nom In {"CENTRE Y", "CENTRE Z"}
                Cellule(f, "CentreDataGridView", "CentreDataGridView_CellContentClick", 7, 0)
                Donnees.Controle(Of TextBox)(f, "C4TextBox").Text = nom
                Cliquer(f, "CentreBindingNavigatorSaveItem_Click")
            Next
            ' Centre 102 is left out and the rows are ordered by number, which makes the
            ' concatenated string deterministic.
            Assert.Equal("101 CENTRE A,103 CENTRE Y,104 CENTRE Z", d.Sql(Archive, "SELECT group_concat(N_centre || ' ' || c4) FROM (SELECT * FROM centre WHERE N_centre <> 102 ORDER BY N_centre)"))
        End Using
    End Sub

    <Fact>
    Public Sub C3_Un_clic_sur_l_entete_plus_de_la_grille_vide_ajoute_le_centre_1()
        Using d As New Donnees()
            ' The screen is opened without Ouvrir, so no centre is seeded and the grid loads
            ' empty.
            Cliquer(Donnees.Principale(), "m_liste_centres_Click")
            Dim f = Application.OpenForms.OfType(Of F_centre)().Single()
            Cliquer(f, "charger_Click")
            ' Clicking the header of column 7 on the empty grid is expected to add centre number
            ' 1.
            Entete(Donnees.Controle(Of DataGridView)(f, "CentreDataGridView"), 7)
            Assert.Equal("1", d.Sql(Archive, "SELECT group_concat(N_centre) FROM centre"))
        End Using
    End Sub

    <Fact>
    Public Sub C4_Modifier_enregistrer_et_desactiver()
        Using d As New Donnees()
            Dim f = Centres(d)
            ' Centre 101 is current after the load, so the edited name and phone are saved to its
            ' row.
            Donnees.Controle(Of TextBox)(f, "C4TextBox").Text = "CENTRE A2"
            Donnees.Controle(Of TextBox)(f, "TelTextBox").Text = "338210000"
            Cliquer(f, "CentreBindingNavigatorSaveItem_Click")
            Assert.Equal("CENTRE A2|338210000", d.Sql(Archive, "SELECT c4, Tel FROM centre WHERE N_centre = 101"))
            ' Deactivating and then saving overwrites c1, c2, c4 and localite with DESACTIVE. The
            ' row itself stays in the table.
            Cliquer(f, "DéactiverToolStripMenuItem_Click")
            Cliquer(f, "CentreBindingNavigatorSaveItem_Click")
            Assert.Equal("DESACTIVE|DESACTIVE|DESACTIVE|DESACTIVE", d.Sql(Archive, "SELECT c1, c2, c4, localite FROM centre WHERE N_centre = 101"))
        End Using
    End Sub

    <Fact>
    Public Sub C5_Supprimer_un_centre_et_ses_etablissements()
        Using d As New Donnees()
            Dim f = Centres(d)
            ' Position 1 is centre 102. Deleting it also removes its school 5002, leaves 101 and
            ' 5001 in the archive, and drops the loaded list to one centre.
            Source(f, "CentreBindingSource").Position = 1
            Cliquer(f, "BindingNavigatorDeleteItem_Click")
            Assert.Equal("101", d.Sql(Archive, "SELECT N_centre FROM centre"))
            Assert.Equal("5001", d.Sql(Archive, "SELECT N_etablissement FROM etablissement"))
            Assert.Equal(1, Source(f, "CentreBindingSource").Count)
        End Using
    End Sub

    <Fact>
    Public Sub C6_Rattacher_un_etablissement_au_centre()
        Using d As New Donnees()
            Dim f = Centres(d)
            ' Column 4 of row 0 in the schools grid is the add cell. The new row becomes current,
            ' its column 1 gets the name, and saving attaches it to the current centre 101.
            Cellule(f, "EtablissementDataGridView", "EtablissementDataGridView_CellContentClick", 4, 0)
            Dim grille = Donnees.Controle(Of DataGridView)(f, "EtablissementDataGridView")
            grille.CurrentRow.Cells(1).Value = "ECOLE NEUVE"
            Cliquer(f, "CentreBindingNavigatorSaveItem_Click")
            Assert.Equal("ECOLE NEUVE|101", d.Sql(Archive, "SELECT nom, N_centre FROM etablissement WHERE nom = 'ECOLE NEUVE'"))
        End Using
    End Sub

    <Fact>
    Public Sub C7_Le_menu_des_etablissements_ajoute_la_premiere_ecole_d_un_centre()
        Using d As New Donnees()
            ' A third centre with no school, so position 2 after loading selects a centre whose
            ' school list is empty.
            d.Sql(Archive, "INSERT INTO centre (N_centre, c1, c2, c4, examen) VALUES (103, 'DAKAR', 'PIKINE', 'CENTRE C', 'CFEE')")
            Dim f = Centres(d)
            Source(f, "CentreBindingSource").Position = 2
            Donnees.Controle(Of DataGridView)(f, "EtablissementDataGridView").ContextMenuStrip.Items(0).PerformClick()
            Cliquer(f, "CentreBindingNavigatorSaveItem_Click")
            ' The first context-menu item adds the school. Its number is expected to be the centre
            ' number 103 followed by exactly ten digits.
            Assert.Matches("^103\d{10}$", d.Sql(Archive, "SELECT N_etablissement FROM etablissement WHERE N_centre = 103"))
        End Using
    End Sub

    <Fact>
    Public Sub R1_Trouver_un_centre_par_son_nom_le_rend_courant()
        Using d As New Donnees()
            Dim f = Ouvrir(Of F_rechercher_centre)(d, "m_rechercher_centre_Click")
            Cliquer(f, "bnt_charger_Click")
            ' The lower-case "tre b" is still expected to find CENTRE B. The match alone makes 102
            ' current, with no click on the grid.
            Donnees.Controle(Of TextBox)(f, "TextBox_rechercher").Text = "tre b"
            Assert.Equal(102, numCentre)
            ' Clicking column 1 of the single result row puts the centre's name in the main
            ' window's status item.
            Cellule(f, "CentreDataGridView", "CentreDataGridView_CellContentClick", 1, 0)
            Assert.Equal("CENTRE B", Principal(Of ToolStripItem)("etat_barre").Text)
        End Using
    End Sub

    <Fact>
    Public Sub R2_Copier_la_selection()
        Using d As New Donnees()
            Dim f = Ouvrir(Of F_rechercher_centre)(d, "m_rechercher_centre_Click")
            Cliquer(f, "bnt_charger_Click")
            Dim grille = Donnees.Controle(Of DataGridView)(f, "CentreDataGridView")
            ' Only cell 4 of the first row is selected. The grid's click handler must run before
            ' Copier for the copied text to contain CENTRE A.
            grille.ClearSelection()
            grille.Rows(0).Cells(4).Selected = True
            Cliquer(f, "CentreDataGridView_Click")
            Cliquer(f, "CopierToolStripMenuItem_Click")
            Assert.Contains("CENTRE A", Clipboard.GetText())
        End Using
    End Sub

    <Fact>
    Public Sub R_Une_recherche_sans_resultat_laisse_le_centre_courant()
        Using d As New Donnees()
            Dim f = Ouvrir(Of F_rechercher_centre)(d, "m_rechercher_centre_Click")
            Cliquer(f, "bnt_charger_Click")
            ' The first search makes centre 102 current. The second search finds nothing and
            ' empties the list, but numCentre is expected to stay 102.
            Donnees.Controle(Of TextBox)(f, "TextBox_rechercher").Text = "CENTRE B"
            Donnees.Controle(Of TextBox)(f, "TextBox_rechercher").Text = "INCONNU"
            Assert.Equal(0, Source(f, "CentreBindingSource").Count)
            Assert.Equal(102, numCentre)
        End Using
    End Sub

    <Fact>
    Public Sub Supprimer_un_centre_qui_a_des_etablissements_les_supprime_avec_lui()
        Using d As New Donnees()
            ' A second school for centre 101, which is current after loading, so the delete below
            ' has to remove both 5001 and 5003.
            d.Sql(Archive, "INSERT INTO etablissement (N_etablissement, nom, N_centre) VALUES (5003, 'ECOLE W', 101)")
            Dim f = Centres(d)
            Cliquer(f, "BindingNavigatorDeleteItem_Click")
            ' One query checks both results: no school is left under 101, and 102 is the only
            ' centre left.
            Assert.Equal("0|102", d.Sql(Archive, "SELECT COUNT(*), (SELECT group_concat(N_centre) FROM centre) FROM etablissement WHERE N_centre = 101"))
            Assert.Equal("5002", d.Sql(Archive, "SELECT N_etablissement FROM etablissement"))
        End Using
    End Sub

    <Fact>
    Public Sub EXPLORER_Choisir_un_centre_le_rend_courant()
        Using d As New Donnees()
            Dim f = Ouvrir(Of F_Explorer)(d, "m_explorateur_centre_Click")
            Dim arbre = Donnees.Controle(Of TreeView)(f, "arbre_centres")
            ' Top-level nodes are keyed by c1, their children by c2, and the centre nodes by the
            ' centre number as text. That gives two children under DAKAR, one per seeded IEF.
            Dim ia = arbre.Nodes("DAKAR")
            Assert.Equal(2, ia.Nodes.Count)
            ' Setting SelectedNode alone, with no click, is expected to make centre 102 current in
            ' the main window.
            arbre.SelectedNode = ia.Nodes("PIKINE").Nodes("102")
            Assert.Equal(102, numCentre)
            Assert.Equal("CENTRE B", Principal(Of Control)("Label_centre").Text)
        End Using
    End Sub

    Private Shared Function Etablissements(d As Donnees) As F_Etablissements
        Dim f = Ouvrir(Of F_Etablissements)(d, "m_liste_etablissement_Click")
        ' The schools screen stays empty until charger_Click runs, as on the centres screen.
        Cliquer(f, "charger_Click")
        Return f
    End Function

    <Fact>
    Public Sub J22_Lister_ajouter_modifier_et_supprimer_les_etablissements_du_centre()
        Using d As New Donnees()
            Dim f = Etablissements(d)
            ' Only the current centre's one seeded school is listed.
            Assert.Equal(1, Source(f, "EtablissementBindingSource").Count)
            Cliquer(f, "bnt_ajout_Click")
            ' The added school is numbered numCentre * 10 and has no name yet. With centre 101
            ' current, for example, it is 1010.
            Assert.Equal(numCentre * 10 & "|" & numCentre, d.Sql(Archive, "SELECT N_etablissement, N_centre FROM etablissement WHERE nom IS NULL"))
            ' Find returns the index of the new school, so the rename below edits that row and not
            ' the seeded one.
            Source(f, "EtablissementBindingSource").Position = Source(f, "EtablissementBindingSource").Find("N_etablissement", numCentre * 10)
            Dim grille = Donnees.Controle(Of DataGridView)(f, "EtablissementDataGridView")
            grille.CurrentRow.Cells("etablissement").Value = "ECOLE Y"
            Cliquer(f, "bnt_enr_Click")
            Assert.Equal("ECOLE Y", d.Sql(Archive, "SELECT nom FROM etablissement WHERE N_etablissement = " & numCentre * 10))
            ' Repondre is called before the delete so the confirmation gets Yes. texte() then
            ' returns the message that was shown.
            Dim texte = Donnees.Repondre(DialogResult.Yes)
            Cliquer(f, "bnt_sup_Click")
            Assert.Contains("supprimer un établissement", texte())
            ' After the Yes, only the seeded school of the centre remains.
            Assert.Equal("1", d.Sql(Archive, "SELECT COUNT(*) FROM etablissement WHERE N_centre = " & numCentre))
        End Using
    End Sub

    <Fact>
    Public Sub J23_Changer_le_code_d_un_etablissement_et_de_ses_candidats()
        Using d As New Donnees()
            ' One candidate in school 5001 lets the test check that a change of school code
            ' reaches the candidate table too.
            d.Sql(Archive, "INSERT INTO candidat (N_ordre, centre, nom, N_etablissement) VALUES ('1', 101, 'DIOP', 5001)")
            Dim f = Etablissements(d)
            Dim grille = Donnees.Controle(Of DataGridView)(f, "EtablissementDataGridView")
            grille.CurrentRow.Cells(1).Value = 1015
            Dim texte = Donnees.Repondre(DialogResult.OK)
            ' Typing 1015 in column 1 changes nothing by itself. Clicking column 2 of the row
            ' applies the new code to the school and its candidates, and reports the count in a
            ' message answered with OK.
            Cellule(f, "EtablissementDataGridView", "EtablissementDataGridView_CellContentClick", 2, 0)
            Assert.Equal("1 candidats traités", texte())
            Assert.Equal("1015|ECOLE X", d.Sql(Archive, "SELECT N_etablissement, nom FROM etablissement WHERE N_centre = 101"))
            Assert.Equal("1015", d.Sql(Archive, "SELECT N_etablissement FROM candidat"))
        End Using
    End Sub

    <Fact>
    Public Sub J24_Erreurs_de_saisie_puis_retour_aux_etablissements()
        Using d As New Donnees()
            Dim f = Etablissements(d)
            Dim bouton = Donnees.Controle(Of ToolStripButton)(f, "erreur_etab")
            ' The first click switches the grid to the error list and renames the button to the
            ' view it leads back to. The seeded data has no error, so that list is empty. The
            ' second click restores both the list and the button text.
            Cliquer(f, "erreur_etab_Click")
            Assert.Equal("Etablissements", bouton.Text)
            Assert.Same(Source(f, "Etab_centreBindingSource"), Donnees.Controle(Of DataGridView)(f, "EtablissementDataGridView").DataSource)
            Assert.Equal(0, Source(f, "Etab_centreBindingSource").Count)
            Cliquer(f, "erreur_etab_Click")
            Assert.Equal("Erreurs de saisie", bouton.Text)
            Assert.Equal(1, Source(f, "EtablissementBindingSource").Count)
        End Using
    End Sub

    <Fact>
    Public Sub J25_Imprimer_les_inscrits_d_un_etablissement()
        Using d As New Donnees()
            Dim f = Etablissements(d)
            Cliquer(f, "bnt_imprimer_Click")
            ' The report must open on the current school, 5001, and the print window takes the
            ' global titre_etat as its caption.
            Cliquer(f, "ListeDesInscritsToolStripMenuItem_Click")
            Dim v = Application.OpenForms.OfType(Of F_imprimer)().Single()
            Assert.IsType(Of Etat_listing_etablissement)(monEtat)
            Assert.Equal("{candidat.N_etablissement}=5001", selection_repport)
            Assert.Equal(titre_etat, v.Text)
        End Using
    End Sub

    Private Shared Function Base(d As Donnees) As F_base_etablissements
        ' Three base entries: in DAKAR PLATEAU, school 7001 of system 2 and CEM 8001 of system 3;
        ' in PIKINE, 7002. Of these, only 7001 is both in centre 101's IEF and of system 2, which
        ' matches the single row the tests expect after loading.
        d.Sql(Archive, "INSERT INTO liste_etablissements (Iden, [Code Administratif], [Nom Etablissement], statut, SYSTEME_ENSEIGNEMENT) VALUES " &
              "('DAKAR PLATEAU', 7001, 'ECOLE BASE', 'PU', 2), ('DAKAR PLATEAU', 8001, 'CEM BASE', 'PU', 3), ('PIKINE', 7002, 'ECOLE P', 'PR', 2)")
        Dim f = Ouvrir(Of F_base_etablissements)(d, "m_base_etablissement_Click")
        Cliquer(f, "bnt_charger_Click")
        Return f
    End Function

    <Fact>
    Public Sub J26_Rattacher_des_etablissements_de_la_base_a_un_centre()
        Using d As New Donnees()
            Dim f = Base(d)
            Assert.Equal(1, Source(f, "Liste_etablissementsBindingSource").Count)
            Assert.Equal(101, CType(Source(f, "R_centreBindingSource").Current, DataRowView)("N_centre"))
            ' Clicking column 0 of the only row and then saving copies the entry: its code becomes
            ' N_etablissement, it is attached to centre 101, and its statut goes to autre.
            Cellule(f, "Liste_etablissementsDataGridView", "Liste_etablissementsDataGridView_CellContentClick", 0, 0)
            Cliquer(f, "EnregistrerToolStripButton_Click")
            Assert.Equal("ECOLE BASE|101|PU", d.Sql(Archive, "SELECT nom, N_centre, autre FROM etablissement WHERE N_etablissement = 7001"))
        End Using
    End Sub

    <Fact>
    Public Sub J26_Statut_et_recherche_gardent_les_etablissements_de_l_IEF()
        Using d As New Donnees()
            Dim f = Base(d)
            ' This private school is inserted after the load, so it only appears once the IA
            ' combo's close handler reloads the list. The count of 2 shows the default load
            ' applies no statut filter.
            d.Sql(Archive, "INSERT INTO liste_etablissements (Iden, [Code Administratif], [Nom Etablissement], statut, SYSTEME_ENSEIGNEMENT) VALUES ('DAKAR PLATEAU', 7003, 'ECOLE PRIVEE', 'PR', 2)")
            Cliquer(f, "ComboBox_ia_DropDownClosed")
            Assert.Equal(2, Source(f, "Liste_etablissementsBindingSource").Count)
            ' Index 2 of the statut combo keeps only 'PR'. After the reload, 7003 is the only
            ' private school left in DAKAR PLATEAU.
            Donnees.Controle(Of ComboBox)(f, "ComboBox_statut").SelectedIndex = 2
            Cliquer(f, "ComboBox_ia_DropDownClosed")
            Assert.Equal("7003", String.Join(",", Source(f, "Liste_etablissementsBindingSource").Cast(Of DataRowView)().Select(Function(r) r("Code Administratif"))))
            ' Typing "ECOLE" gives 2 (7001 and 7003). ECOLE P in PIKINE stays out, so the text
            ' search keeps the IEF filter but drops the statut filter.
            Donnees.Controle(Of TextBox)(f, "trouver_etab").Text = "ECOLE"
            Assert.Equal(2, Source(f, "Liste_etablissementsBindingSource").Count)
        End Using
    End Sub

    <Fact>
    Public Sub J27_La_liste_des_CEM()
        Using d As New Donnees()
            Dim f = Base(d)
            ' Checking the CEM radio button alone reloads the list with the system-3 entry.
            Donnees.Controle(Of RadioButton)(f, "RadioButton_cem").Checked = True
            Assert.Equal("CEM BASE", CType(Source(f, "Liste_etablissementsBindingSource").Current, DataRowView)("Nom Etablissement"))
            Cellule(f, "Liste_etablissementsDataGridView", "Liste_etablissementsDataGridView_CellContentClick", 0, 0)
            Cliquer(f, "EnregistrerToolStripButton_Click")
            ' Saving a CEM writes to base_cem instead of etablissement, using its code as N_ordre
            ' and 0 places.
            Assert.Equal("8001|CEM BASE|0", d.Sql(Archive, "SELECT N_ordre, cem, nb_place FROM base_cem"))
        End Using
    End Sub
End Class
