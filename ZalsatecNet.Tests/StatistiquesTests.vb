Imports CrystalDecisions.CrystalReports.Engine

''' <summary>STATISTIQUES: the statistics table by establishment, its totals, reports, exports and the national list.</summary>
Public Class StatistiquesTests

    ''' <summary>
    ''' The current year's CFEE archive, named relative to the test's files; every seed and check
    ''' below reaches it through d.Sql, which gives the rows with their cells joined by "|".
    ''' </summary>
    Private Shared ReadOnly Archive As String = "archives/CFEE" & Date.Now.Year & ".ana"

    ''' <summary>
    ''' Reads any named control as a plain Control, so labels and text boxes alike give their Text.
    ''' </summary>
    Private Shared Function Texte(f As Form, nom As String) As String
        Return Donnees.Controle(Of Control)(f, nom).Text
    End Function

    ''' <summary>
    ''' Three schools in three centres of two IA; ECOLE X: 3 girls (one absent) and 2 boys (one with no sex
    ''' given), one girl and one boy admitted; ECOLE Z: 1 boy (CFEE); ECOLE C (CL): 1 girl, admitted.
    ''' The main window logged in, STATISTIQUES opened from it.
    ''' </summary>
    Private Shared Function Statistiques(d As Donnees) As F_statistiques
        ' Only candidates 1, 4 and 7 are copied into resultat, and that copy is what makes them
        ' the admitted ones in the figures checked below. Candidate 5 has a blank sex and
        ' 'Français' as written, which creation turns into M and FRANCAIS. Candidate 3 is the only
        ' absent one and the only FRANCO-ARABE one.
        d.Sql(Archive, "INSERT INTO centre (N_centre, c1, c2, c4) VALUES (101, 'DAKAR', 'DAKAR PLATEAU', 'CENTRE A'), (102, 'DAKAR', 'PIKINE', 'CENTRE B'), (201, 'THIES', 'MBOUR', 'CENTRE C');" &
              "INSERT INTO etablissement (N_etablissement, nom, N_centre, autre) VALUES (5001, 'ECOLE X', 101, 'PU'), (5002, 'ECOLE Z', 102, 'PR'), (6001, 'ECOLE C', 201, 'CL');" &
              "INSERT INTO candidat (N_ordre, centre, N_etablissement, sexe, etat, Candidature, Eo, jury, n1) VALUES " &
              "(1, 101, 5001, 'F', 'PRESENT(E)', 'SIMPLE', 'FRANCAIS', 'J1', 12), (2, 101, 5001, 'F', 'PRESENT(E)', 'SIMPLE', 'FRANCAIS', 'J1', 14), " &
              "(3, 101, 5001, 'F', 'ABSENT(E)', 'SIMPLE', 'FRANCO-ARABE', 'J1', NULL), (4, 101, 5001, 'M', 'PRESENT(E)', 'SIMPLE', 'FRANCAIS', 'J1', 10), " &
              "(5, 101, 5001, '', 'PRESENT(E)', 'SIMPLE', 'Français', 'J1', 16), (6, 102, 5002, 'M', 'PRESENT(E)', 'CFEE', 'FRANCAIS', 'J1', 9), " &
              "(7, 201, 6001, 'F', 'PRESENT(E)', 'SIMPLE', 'FRANCAIS', 'J1', 11);" &
              "INSERT INTO resultat (N_ordre, centre, N_etablissement, sexe, etat, Candidature, Eo) SELECT N_ordre, centre, N_etablissement, sexe, etat, Candidature, Eo FROM candidat WHERE N_ordre IN (1, 4, 7)")
        ' The statistics window is opened through the main window's menu handler, as a click would
        ' open it, and Single fails the test unless exactly one such window is open.
        Dim p = Donnees.Principale()
        Cliquer(p, "m_statistiques_Click")
        Return Application.OpenForms.OfType(Of F_statistiques)().Single()
    End Function

    ''' <summary>Créer statistique with the kind, option and CL choice given, then CREER.</summary>
    Private Shared Sub Creer(f As F_statistiques, genre As String, Optional option_ As String = Nothing, Optional choix As String = Nothing)
        ' The steps follow the user's order: the creation panel first, then the kind, the optional
        ' option, the optional CL filter with its choice, and CREER last.
        Cliquer(f, "ToolStripButton2_Click")
        Donnees.Controle(Of CheckBox)(f, genre).Checked = True
        If option_ IsNot Nothing Then Donnees.Controle(Of CheckBox)(f, option_).Checked = True
        If choix IsNot Nothing Then
            ' The CL box is ticked only when a choice is passed, so a plain call leaves the choice
            ' list untouched.
            Donnees.Controle(Of CheckBox)(f, "cl_CheckBox").Checked = True
            Donnees.Controle(Of ComboBox)(f, "choix_ComboBox").Text = choix
        End If
        Cliquer(f, "bnt_creer_Click")
    End Sub

    ''' <summary>
    ''' Ends with the comparison so a caller appends a school number; the thirteen columns come back
    ''' in this order, joined by "|".
    ''' </summary>
    Private Const Colonnes As String = "SELECT Ia, Iden, Etablissement, autre, [Inscrit Fille], [Inscrit Garcon], [Total Inscrit], [Present Fille], [Present Garcon], [Total Present], [Admis Fille], [Admis Garcon], [Total Admis] FROM stat WHERE N_etablissement = "

    <Fact>
    Public Sub J5_Creer_les_statistiques_generales()
        Using d As New Donnees()
            Dim f = Statistiques(d)
            Creer(f, "general_CheckBox")
            ' ECOLE X has 3 girls and 2 boys once candidate 5 counts as M, 5 in all. Candidate 3
            ' is absent, so 2 + 2 = 4 are present. Candidates 1 and 4 are admitted, so 1 + 1 = 2.
            Assert.Equal("DAKAR|DAKAR PLATEAU|ECOLE X|PU|3|2|5|2|2|4|1|1|2", d.Sql(Archive, Colonnes & "5001"))
            ' Presence is over those enrolled and admission over those present: 2/3 = 66.67, 2/2 =
            ' 100.0 and 4/5 = 80.0, then 1/2, 1/2 and 2/4 = 50.0 each.
            Assert.Equal("66.67|100.0|80.0|50.0|50.0|50.0|STATISTIQUES GENERALES CFEE - " & an, d.Sql(Archive, "SELECT [Taux Present Fille], [Taux Present Garcon], [Taux Present], [Taux Admis Fille], [Taux Admis Garcon], [Taux Admis], nom_stat FROM stat WHERE N_etablissement = 5001"))
            ' One stat row for each of the three schools, and both work tables are left empty once
            ' the table is built.
            Assert.Equal("3|0|0", d.Sql(Archive, "SELECT (SELECT COUNT(*) FROM stat), (SELECT COUNT(*) FROM temp_candidat), (SELECT COUNT(*) FROM temp_resultat)"))
            ' The candidates are tidied on the way: school name and status, no jury, no blank sex, FRANCAIS.
            Assert.Equal("ECOLE X|PU|-|M|FRANCAIS", d.Sql(Archive, "SELECT etablissement, autre, jury, sexe, Eo FROM candidat WHERE N_ordre = 5"))
            Assert.Equal(3, Donnees.Controle(Of BindingSource)(f, "StatBindingSource").Count)
            ' The window totals add the schools: 5 + 1 + 1 = 7 enrolled, 4 + 1 + 1 = 6 present and
            ' 2 + 0 + 1 = 3 admitted; 3 of 6 present gives the 50 of Label_ta.
            Assert.Equal("7|6|3", Texte(f, "tti") & "|" & Texte(f, "ttp") & "|" & Texte(f, "tta"))
            Assert.Equal("50", Texte(f, "Label_ta"))
        End Using
    End Sub

    ''' <summary>
    ''' The school numbers now in stat, in ascending order and joined by commas, tell which schools
    ''' a creation kept.
    ''' </summary>
    Private Shared Function Ecoles(d As Donnees) As String
        Return d.Sql(Archive, "SELECT group_concat(N_etablissement) FROM (SELECT N_etablissement FROM stat ORDER BY 1)")
    End Function

    <Fact>
    Public Sub J5_Sixieme_CFEE_et_options_choisissent_les_candidats()
        Using d As New Donnees()
            Dim f = Statistiques(d)
            ' With this seed the sixth-grade kind keeps 5001 and 6001 and leaves out 5002, whose
            ' only candidate applied as CFEE and was not admitted; the CFEE kind keeps that school
            ' alone.
            Creer(f, "sixieme_CheckBox")
            Assert.Equal("5001,6001", Ecoles(d))
            Assert.Equal("STATISTIQUES ENTREE EN SIXIEME - " & an, d.Sql(Archive, "SELECT DISTINCT nom_stat FROM stat"))
            Creer(f, "cfee_CheckBox")
            Assert.Equal("5002", Ecoles(d))
            ' The FRANCAIS option drops candidate 3, the only FRANCO-ARABE one. That leaves 2
            ' girls (1, 2) and 2 boys (4, and 5 once tidied), 4 in all, and the option's name goes
            ' into the title.
            Creer(f, "general_CheckBox", "francais_CheckBox")
            Assert.Equal("2|2|4|STATISTIQUES GENERALES CFEE OPTION FRANCAIS - " & an, d.Sql(Archive, "SELECT [Inscrit Fille], [Inscrit Garcon], [Total Inscrit], nom_stat FROM stat WHERE N_etablissement = 5001"))
            ' The arabe option keeps candidate 3 alone, so only ECOLE X remains. It has one
            ' enrolled girl and none present, and its presence rate is 0.0 rather than no value.
            Creer(f, "general_CheckBox", "arabe_CheckBox")
            Assert.Equal("5001|1|0|1|0|0.0", d.Sql(Archive, "SELECT N_etablissement, [Inscrit Fille], [Inscrit Garcon], [Total Inscrit], [Total Present], [Taux Present] FROM stat"))
        End Using
    End Sub

    <Fact>
    Public Sub J5_Chaque_choix_CL_supprime_les_autres_statuts()
        Using d As New Donnees()
            Dim f = Statistiques(d)
            ' Adds a fourth school with status FAPU and one candidate with no etat given, so that
            ' PUBLIC and FA each have a school to keep.
            d.Sql(Archive, "INSERT INTO etablissement VALUES (5003, 'ECOLE F', 101, 'FAPU'); INSERT INTO candidat (N_ordre, centre, N_etablissement, sexe, Candidature) VALUES (8, 101, 5003, 'M', 'SIMPLE')")
            ' Each entry is a choice and the schools left after it, against the statuses PU, PR,
            ' FAPU and CL. FAPU counts both as public and as FA, SANS CL drops only the CL school,
            ' and G1 keeps all four.
            For Each choix In {"SANS CL:5001,5002,5003", "PRIVE:5002", "PUBLIC:5001,5003", "FA:5003", "CL:6001", "G1:5001,5002,5003,6001"}
                ' Each Creer rebuilds stat: PUBLIC finds 5001 and 5003 right after PRIVE kept only
                ' 5002, so every choice starts from the full set of schools.
                Creer(f, "general_CheckBox", Nothing, choix.Split(":"c)(0))
                Assert.Equal(choix.Split(":"c)(1), Ecoles(d))
            Next
            ' The rows carry no group: G1 and G2 delete none. The choice ends the title.
            Assert.Equal("STATISTIQUES GENERALES CFEE - " & an & " G1", d.Sql(Archive, "SELECT DISTINCT nom_stat FROM stat"))
        End Using
    End Sub

    ''' <summary>PAR: the level, then the IA or IEF of its list.</summary>
    Private Shared Sub Niveau(f As F_statistiques, niveau As Integer, Optional nom As String = Nothing)
        ' Setting SelectedIndex from code raises no DropDownClosed, so the handler that loads the
        ' second list is called by hand, as closing the list would call it.
        Donnees.Controle(Of ComboBox)(f, "ComboBox_niveau_0").SelectedIndex = niveau
        Donnees.Appeler(f, "ComboBox_niveau_0_DropDownClosed", f, EventArgs.Empty)
        ' Without a name only the level is set, as for level 0, which needs no second choice.
        If nom Is Nothing Then Return
        Dim liste = Donnees.Controle(Of ComboBox)(f, "ComboBox_niveau_1")
        ' FindStringExact returns -1 when the name is not listed, which leaves no entry selected.
        liste.SelectedIndex = liste.FindStringExact(nom)
    End Sub

    Private Shared Function Totaux(f As F_statistiques) As String
        ' CALCULER recomputes the totals over the rows the binding source shows, so the result
        ' follows the level chosen.
        Cliquer(f, "bnt_calculer_Click")
        Return Texte(f, "tti") & "|" & Texte(f, "ttp") & "|" & Texte(f, "tta") & "|" & Texte(f, "Label_ta")
    End Function

    <Fact>
    Public Sub J6_Voir_et_totaliser_par_IA_et_IEF_et_chercher_un_etablissement()
        Using d As New Donnees()
            Dim f = Statistiques(d)
            Creer(f, "general_CheckBox")
            Dim stat = Donnees.Controle(Of BindingSource)(f, "StatBindingSource")
            ' Level 1 with THIES keeps ECOLE C alone: 1 enrolled, 1 present, 1 admitted, 100 per
            ' cent.
            Niveau(f, 1, "THIES")
            Assert.Equal(1, stat.Count)
            Assert.Equal("1|1|1|100", Totaux(f))
            ' Choosing DAKAR first fills the IEF list that PIKINE is taken from. PIKINE then keeps
            ' ECOLE Z, which is present but not admitted, so the result is 1|1|0|0.
            Niveau(f, 1, "DAKAR")
            Niveau(f, 2, "PIKINE")
            Assert.Equal("ECOLE Z", CType(stat.Current, DataRowView)("Etablissement"))
            Assert.Equal("1|1|0|0", Totaux(f))
            Niveau(f, 0)
            ' Level 0 lifts the IA and IEF filter. The search then matches ECOLE X without regard
            ' to case, and tx shows its admission rate, 2 admitted of 4 present.
            Donnees.Controle(Of TextBox)(f, "r_etab_TextBox").Text = "ecole x"
            Assert.Equal(1, stat.Count)
            Assert.Equal("50", Texte(f, "tx"))
        End Using
    End Sub

    <Fact>
    Public Sub J6_Sans_IA_chargee_la_liste_IEF_est_celle_de_l_IA_du_centre_courant()
        Using d As New Donnees()
            Dim f = Statistiques(d)
            ' No IA was chosen and no statistics were created, so the IEF list falls back to the
            ' IA of the current centre.
            Niveau(f, 2)
            Dim liste = Donnees.Controle(Of ComboBox)(f, "ComboBox_niveau_1")
            ' The current centre's IA is DAKAR, which is why DAKAR's two IEFs are expected, in
            ' that order.
            Assert.Equal("DAKAR", nomIa(numCentre))
            Assert.Equal({"DAKAR PLATEAU", "PIKINE"}, liste.Items.Cast(Of DataRowView)().Select(Function(r) CStr(r("c2"))))
        End Using
    End Sub

    ''' <summary>The report that reached the viewer, checked and closed.</summary>
    Private Shared Function Visionneuse(titre As String) As ReportDocument
        ' Single fails unless exactly one viewer is open, which is why each viewer is closed
        ' before the next report.
        Dim v = Application.OpenForms.OfType(Of F_imprimer)().Single()
        Assert.Equal(titre, v.Text)
        ' The viewer's caption and the shared titre_etat must agree, and server_report must end
        ' with this year's archive path.
        Assert.Equal(titre, titre_etat)
        Assert.EndsWith("\zalsatec silver\archives\CFEE" & Date.Now.Year & ".ana", server_report)
        ' DoEvents lets the close finish, so the viewer leaves Application.OpenForms before the
        ' next lookup; monEtat is the report document handed to the viewer.
        v.Close()
        Application.DoEvents()
        Return monEtat
    End Function

    <Fact>
    Public Sub J7_Chaque_etat_arrive_au_visualiseur_avec_sa_formule()
        Using d As New Donnees()
            Dim f = Statistiques(d)
            Creer(f, "general_CheckBox")
            ' Opening the print menu leaves the archive's path whole.
            Cliquer(f, "ImprimerToolStripButton_Click")
            Assert.EndsWith("\zalsatec silver\archives\CFEE" & Date.Now.Year & ".ana", server_report)
            ' The national-by-school report takes every IEF through a like '*' formula.
            Cliquer(f, "NationalEtParÉtablissementToolStripMenuItem_Click")
            Assert.IsType(Of Etat_stat_centre)(Visionneuse("Statistiques"))
            Assert.Equal("{stat.Iden} like'*'", selection_repport)
            Cliquer(f, "StatistiqueParNiveauDétudeToolStripMenuItem_Click")
            Assert.IsType(Of Etat_repartition_diplome)(Visionneuse("Statistiques par niveau d'étude"))
            Assert.Equal("{repartition_diplome.N_centre} >0", selection_repport)
            ' Level 0 is national. The statistics report takes every row with an IA, and the
            ' ranking keeps schools that are not CL and have at least 25 enrolled.
            Niveau(f, 0)
            Cliquer(f, "StatistiquesToolStripMenuItem1_Click")
            Assert.IsType(Of Etat_stat_national)(Visionneuse("Statistiques"))
            Assert.Equal("{stat.Ia} <> ''", selection_repport)
            Cliquer(f, "ClassementToolStripMenuItem_Click")
            Assert.IsType(Of Etat_topEtab)(Visionneuse("Classement des établissements"))
            Assert.Equal("{stat.Ia} <> '*' and {stat.total Inscrit}>= 25 and {stat.autre} <> 'CL'", selection_repport)
            ' Level 1 narrows both reports to the chosen IA. The ranking's formula is read back
            ' from the report document itself, which shows it was set there.
            Niveau(f, 1, "THIES")
            Cliquer(f, "StatistiquesToolStripMenuItem1_Click")
            Assert.IsType(Of Etat_stat_ia)(Visionneuse("Statistiques"))
            Assert.Equal("{stat.Ia} like'THIES'", selection_repport)
            Cliquer(f, "ClassementToolStripMenuItem_Click")
            Assert.Equal("{stat.Ia} like'THIES' and {stat.total Inscrit}>= 25 and {stat.autre} <> 'CL'", Visionneuse("Classement des établissements").RecordSelectionFormula)
            ' Level 2 gives the IEF report; with CENTRE in the choix list, the statistics report
            ' is the centre one instead.
            Niveau(f, 2, "MBOUR")
            Cliquer(f, "StatistiquesToolStripMenuItem1_Click")
            Assert.IsType(Of Etat_stat_iden)(Visionneuse("Statistiques"))
            Assert.Equal("{stat.Iden} like'MBOUR'", selection_repport)
            Donnees.Controle(Of ComboBox)(f, "choix").Text = "CENTRE"
            Cliquer(f, "StatistiquesToolStripMenuItem1_Click")
            Assert.IsType(Of Etat_stat_centre)(Visionneuse("Statistiques"))
        End Using
    End Sub

    <Fact>
    Public Sub J7_Sans_niveau_ni_statistiques_ni_classement()
        Using d As New Donnees()
            Dim f = Statistiques(d)
            ' SelectedIndex -1 leaves no level, so both commands stop on the message and no viewer
            ' opens.
            Donnees.Controle(Of ComboBox)(f, "ComboBox_niveau_0").SelectedIndex = -1
            Cliquer(f, "StatistiquesToolStripMenuItem1_Click")
            Cliquer(f, "ClassementToolStripMenuItem_Click")
            Assert.Equal("Il faut choisir un niveau...", Donnees.Controle(Of ToolStripLabel)(f, "ToolStripLabel1").Text)
            Assert.Empty(Application.OpenForms.OfType(Of F_imprimer)())
        End Using
    End Sub

    <Fact>
    Public Sub J9_La_liste_nationale_ouvre_un_etablissement_comme_centre_courant()
        Using d As New Donnees()
            Dim f = Statistiques(d)
            ' The national list shows in the error panel with the archive's three schools, and the
            ' search filters it without regard to case.
            Cliquer(f, "ListeToolStripMenuItem_Click")
            Assert.True(Donnees.Controle(Of Panel)(f, "Panel_erreur").Visible)
            Dim etabs = Donnees.Controle(Of BindingSource)(f, "Etab_centreBindingSource")
            Assert.Equal(3, etabs.Count)
            Donnees.Controle(Of TextBox)(f, "rechercher_TextBox").Text = "ecole z"
            Assert.Equal(1, etabs.Count)
            Dim g = Donnees.Controle(Of DataGridView)(f, "Etab_centreDataGridView")
            ' The current cell is moved as a click would move it, then the handler is called for
            ' column 5 of row 0, the only row left, ECOLE Z.
            g.CurrentCell = g.Rows(0).Cells(5)
            Donnees.Appeler(f, "Etab_centreDataGridView_CellContentClick", g, New DataGridViewCellEventArgs(5, 0))
            ' Opening the school makes its centre, 102, the current one: numCentre changes, the
            ' main window shows its number and name, and one schools window opens.
            Assert.Equal(102, numCentre)
            Dim p = Application.OpenForms.OfType(Of F_interface)().Single()
            Assert.Equal("102|CENTRE B", Texte(p, "x_centre") & "|" & Texte(p, "centre"))
            Assert.Single(Application.OpenForms.OfType(Of F_Etablissements)())
        End Using
    End Sub

    ''' <summary>The rows of a workbook under stats\, their cells joined by "|", from its first row of data.</summary>
    Private Shared Function Classeur(d As Donnees, nom As String, ParamArray colonnes() As Integer) As String
        ' d.Fichier turns the relative name into a path among the test's files, and NPOI's HSSF
        ' reader opens the .xls format.
        Using fichier = File.OpenRead(d.Fichier("stats/" & nom))
            Dim feuille = New NPOI.HSSF.UserModel.HSSFWorkbook(fichier).GetSheetAt(0)
            ' Row 0 is the header, so rows run from 1 to LastRowNum. Column indexes start at 0, a
            ' missing cell gives an empty string, and rows are joined by line feeds.
            Return String.Join(vbLf, Enumerable.Range(1, feuille.LastRowNum).Select(
                Function(r) String.Join("|", colonnes.Select(Function(c) If(feuille.GetRow(r).GetCell(c)?.ToString(), "")))))
        End Using
    End Function

    <Fact>
    Public Sub J8_Exporter_statistiques_moyennes_et_ecarts_types()
        Using d As New Donnees()
            Dim f = Statistiques(d)
            Creer(f, "general_CheckBox")
            Dim etat = Donnees.Controle(Of ToolStripLabel)(f, "ToolStripLabel1")
            Cliquer(f, "bnt_sortie_stats_Click")
            ' Each export reports how many rows it wrote, one for each school in stat.
            Assert.Equal("3 lignes transférées", etat.Text)
            ' Columns 2, 7, 13 and 19 hold the name, total enrolled, total admitted and admission
            ' rate, the same 5, 2 and 50 as in stat for ECOLE X.
            Assert.Equal("ECOLE X|5|2|50" & vbLf & "ECOLE Z|1|0|0" & vbLf & "ECOLE C|1|1|100", Classeur(d, "stats.xls", 2, 7, 13, 19))
            Cliquer(f, "bnt_sortie_moyenne_Click")
            Assert.Equal("3 lignes transférées", etat.Text)
            ' The means are over present marks only: for ECOLE X, (12 + 14 + 10 + 16) / 4 = 13,
            ' with the absent candidate's NULL mark left out.
            Assert.Equal("ECOLE X|13" & vbLf & "ECOLE Z|9" & vbLf & "ECOLE C|11", Classeur(d, "moyenne.xls", 3, 5))
            ' For ECOLE X the mean is 13, and the squared deviations 1, 1, 9 and 9 sum to 20; 20 /
            ' 3 = 6.667, whose root 2.582 is the value expected.
            Cliquer(f, "bnt_sortie_ecart_Click")
            ' The sample standard deviation of ECOLE X's 12, 14, 10 and 16; none for a single mark. Slot 11 counts.
            Assert.Equal("ECOLE X|2.581988897|0" & vbLf & "ECOLE Z||0" & vbLf & "ECOLE C||0", Classeur(d, "ecart_type.xls", 3, 5, 15))
        End Using
    End Sub
End Class
