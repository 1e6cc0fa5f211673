''' <summary>Deliberation and diplomas: DELIBERER (F_admis), IMPRIMER DIPLOMES (F_diplomes) and DIPLOMES EN INSTANCES (F_diplome_instance).</summary>
Public Class DeliberationTests

    Private Shared ReadOnly Archive As String = "archives/CFEE" & Date.Now.Year & ".ana"

    Private Shared Sub Cliquer(f As Form, gestionnaire As String)
        Donnees.Appeler(f, gestionnaire, f, EventArgs.Empty)
    End Sub

    Private Shared Sub Choisir(f As Form, liste As String, texte As String)
        Dim c = Donnees.Controle(Of ComboBox)(f, liste)
        c.SelectedIndex = c.FindStringExact(texte)
    End Sub

    ''' <summary>A centre of one IEF with four candidates marked (total2 120, 100, 95 and one absent); the main window logged in, a screen opened from it.</summary>
    Private Shared Function Ouvrir(Of T As Form)(d As Donnees, gestionnaire As String) As T
        d.Sql(Archive, "INSERT INTO centre (N_centre, c1, c2, c4, examen) VALUES (101, 'DAKAR', 'DAKAR PLATEAU', 'CENTRE A', 'CFEE');" &
              "INSERT INTO etablissement (N_etablissement, nom, N_centre) VALUES (5001, 'ECOLE X', 101);" &
              "INSERT INTO candidat (N_ordre, centre, nom, prenom, ne, localite, Eo, etat, n1, total2) VALUES " &
              "(1, 101, 'DIOP', 'AWA', '2012-01-05 00:00:00', 'DAKAR PLATEAU', 'FRANCAIS', 'PRESENT(E)', 60, 120)," &
              "(2, 101, 'FALL', 'MODOU', '2012-02-06', 'DAKAR PLATEAU', 'FRANCAIS', 'PRESENT(E)', 50, 100)," &
              "(3, 101, 'SECK', 'FATOU', '2012-03-07', 'DAKAR PLATEAU', 'FRANCO-ARABE', 'PRESENT(E)', NULL, 95)," &
              "(4, 101, 'NDIAYE', 'ALI', '2012-04-08', 'DAKAR PLATEAU', 'FRANCAIS', 'ABSENT(E)', NULL, 0)")
        Dim p = Donnees.Principale()
        Cliquer(p, gestionnaire)
        Return Application.OpenForms.OfType(Of T)().Single()
    End Function

    ''' <summary>Composes a rule in Paramètres as the user fills it in; the code is written when its box takes the focus.</summary>
    Private Shared Sub Regle(f As F_admis, type As String, champ As String, operateur As String, expression As String, total As String, points As String, par As String, resultat As String)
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

    <Fact>
    Public Sub A3_Une_regle_admet_par_le_total_et_envoie_le_reste_au_2eme_groupe()
        Using d As New Donnees()
            Dim f = Deliberer(d)
            ' Load puts 0 in the empty marks.
            Assert.Equal("0.0", d.Sql(Archive, "SELECT n1 FROM candidat WHERE N_ordre = 3"))
            Regle(f, "Examen", "Nom", "Comme", "%", "Total", "100", "IA", "Admis")
            Cliquer(f, "RésultatToolStripMenuItem_Click")
            Assert.Equal("1|Admis|120.0" & vbLf & "2|Admis|100.0", d.Sql(Archive, "SELECT N_ordre, resultat, total2 FROM resultat ORDER BY N_ordre"))
            Regle(f, "2éme groupe", "Total", "Inférieur", "100", "Total", "100", "IA", "2éme groupe")
            Cliquer(f, "RésultatToolStripMenuItem_Click")
            Assert.Equal("3|2eme groupe", d.Sql(Archive, "SELECT N_ordre, resultat FROM candidat WHERE resultat IS NOT NULL"))
            Assert.Equal(2, CInt(d.Sql(Archive, "SELECT COUNT(*) FROM resultat")))
            Assert.Contains("TRAITER LES CANDIDATS ADMIS", d.Sql("model/log.ana", "SELECT action FROM log_utilisateur"))
        End Using
    End Sub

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

    <Fact>
    Public Sub A6_Un_code_incorrect_ne_traite_rien()
        Using d As New Donnees()
            Dim f = Deliberer(d)
            Donnees.Controle(Of TextBox)(f, "biblio_code").Text = "SELECT FROM"
            Cliquer(f, "ExécuterToolStripMenuItem1_Click")
            Assert.Equal("Code sql incorrect..", Etat(f))
        End Using
    End Sub

    <Fact>
    Public Sub A7_Les_modifications_de_la_grille_s_enregistrent()
        Using d As New Donnees()
            Dim f = Admettre(d)
            Choisir(f, "CentreComboBox", "CENTRE A")
            Cliquer(f, "bnt_charger_Click")
            CType(Donnees.Controle(Of BindingSource)(f, "ResultatBindingSource")(0), DataRowView)("resultat") = "Ajourné"
            Donnees.Controle(Of ToolStripButton)(f, "bnt_enr").PerformClick()
            Assert.Equal("Ajourné", d.Sql(Archive, "SELECT resultat FROM resultat WHERE N_ordre = 1"))
        End Using
    End Sub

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
            Assert.IsType(Of Etat_stats_statut_cfee)(monEtat)
            Assert.Equal("Statistiques par statut - Cfee", v.Text)
            Assert.Equal("{autre_par_ep.examen} like 'CFEE" & Date.Now.Year & "'", monEtat.RecordSelectionFormula)
        End Using
    End Sub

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
            Assert.Equal("DIOP", Clipboard.GetText().Trim())
        End Using
    End Sub

    <Fact>
    Public Sub A1_Un_examen_professionnel_montre_la_colonne_Cem_au_niveau_0()
        Using d As New Donnees()
            Donnees.Principale("CAP")
            Cliquer(Application.OpenForms.OfType(Of F_interface)().Single(), "m_publier_Click")
            Dim f = Application.OpenForms.OfType(Of F_admis)().Single()
            Dim g = Donnees.Controle(Of DataGridView)(f, "resultatDataGridView")
            Assert.True(g.Columns(0).Visible)
            Assert.Equal("Cem", g.Columns(0).HeaderText)
        End Using
    End Sub

End Class
