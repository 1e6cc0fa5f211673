Imports CrystalDecisions.CrystalReports.Engine

''' <summary>Printing: the lists of IMPRIMER and the special templates, as they reach the viewer.</summary>
Public Class ImpressionTests

    Private Shared ReadOnly Archive As String = "archives/CFEE" & Date.Now.Year & ".ana"

    ''' <summary>
    ''' Selects by exact item text. FindStringExact returns -1 when no item matches, and that clears
    ''' the selection rather than failing, so a misspelt text shows up only in the assertions that
    ''' follow.
    ''' </summary>
    Private Shared Sub Choisir(f As Form, liste As String, texte As String)
        Dim c = Donnees.Controle(Of ComboBox)(f, liste)
        c.SelectedIndex = c.FindStringExact(texte)
    End Sub

    ''' <summary>Two centres in two IA, a school, a jury; the main window logged in, IMPRIMER opened.</summary>
    Private Shared Function Impressions(d As Donnees) As F_imprimer_etat
        ' Centres 101 and 201 sit in two different IA (c1 DAKAR and THIES) and carry the c4 names
        ' the combos are searched by. The school and jury J1 both belong to centre 101.
        d.Sql(Archive, "INSERT INTO centre (N_centre, c1, c2, c4) VALUES (101, 'DAKAR', 'DAKAR PLATEAU', 'CENTRE A'), (201, 'THIES', 'MBOUR', 'CENTRE C');" &
              "INSERT INTO etablissement (N_etablissement, nom, N_centre) VALUES (5001, 'ECOLE X', 101);" &
              "INSERT INTO jury (N_centre, nom_jury) VALUES (101, 'J1')")
        ' IMPRIMER is opened through the main window's menu handler. Single() throws unless
        ' exactly one printing window is open.
        Dim f = Donnees.Principale()
        Cliquer(f, "m_imprimer_Click")
        Return Application.OpenForms.OfType(Of F_imprimer_etat)().Single()
    End Function

    ''' <summary>The viewer that opened, and the report it shows.</summary>
    Private Shared Function Visionneuse() As ReportDocument
        ' Single() requires exactly one viewer. That is why each print must be followed by a call
        ' here before the next print.
        Dim v = Application.OpenForms.OfType(Of F_imprimer)().Single()
        ' The viewer's ReportSource must be the same object held in monEtat. The window title must
        ' equal titre_etat, and the report must point at this year's archive.
        Dim etat = CType(Donnees.Controle(Of CrystalDecisions.Windows.Forms.CrystalReportViewer)(v, "CrystalReportViewer1").ReportSource, ReportDocument)
        Assert.Same(monEtat, etat)
        Assert.Equal(titre_etat, v.Text)
        Assert.EndsWith("\zalsatec silver\archives\CFEE" & Date.Now.Year & ".ana", etat.ServerName)
        ' Closing the viewer and pumping messages takes it out of OpenForms, so the next print in
        ' the same test again finds exactly one viewer.
        v.Close()
        Application.DoEvents()
        Return etat
    End Function

    <Fact>
    Public Sub J1_Une_liste_par_niveau_arrive_au_visualiseur_avec_sa_formule()
        Using d As New Donnees()
            ' This candidate has no Eo or Ef and jury J9, which centre 101 lacks, so the tidying
            ' before the print has something to change.
            d.Sql(Archive, "INSERT INTO candidat (N_ordre, centre, nom, Eo, Ef, jury) VALUES ('1', 101, 'DIOP', NULL, NULL, 'J9')")
            Dim f = Impressions(d)
            Choisir(f, "ComboBox_imprimer", "LISTE D'APPEL")
            Choisir(f, "ComboBox_filtre", "CENTRE")
            Choisir(f, "ComboBox_centre", "CENTRE A")
            Choisir(f, "ComboBox_sexe", "F")
            Cliquer(f, "ImprimerToolStripButton_Click")
            Dim etat = Visionneuse()
            Assert.IsType(Of Etat_Appel)(etat)
            ' Each filter adds one clause. Centre A gives N_centre=101, no option chosen gives Eo
            ' like '*', and sex F gives sexe like 'F'.
            Assert.Equal("{centre.N_centre}=101 and {candidat.Eo} like '*' and {candidat.sexe} like 'F'", etat.RecordSelectionFormula)
            Assert.Equal("LISTE D'APPEL", titre_etat)
            ' traiter() tidies the centre's candidates before the print.
            Assert.Equal("FRANCAIS|NON|-", d.Sql(Archive, "SELECT Eo, Ef, jury FROM candidat"))

            ' The breakdown by subject keeps to the jury chosen.
            Choisir(f, "ComboBox_imprimer", "REPARTITION PAR EPREUVE")
            Choisir(f, "ComboBox_jury", "J1")
            Cliquer(f, "ImprimerToolStripButton_Click")
            etat = Visionneuse()
            ' The expected formula keeps the centre clause and adds jury J1, with the centre
            ' clause appearing a second time at the end.
            Assert.Equal("{centre.N_centre}=101 and {candidat.jury} like 'J1' and {centre.N_centre}=101", etat.RecordSelectionFormula)

            ' The breakdown by candidature has a report at every level.
            Choisir(f, "ComboBox_imprimer", "REPARTITION PAR CANDIDATURE")
            Choisir(f, "ComboBox_filtre", "NATIONAL")
            Cliquer(f, "ImprimerToolStripButton_Click")
            Assert.IsType(Of Etat_analyse_cand_ia)(Visionneuse())

            Choisir(f, "ComboBox_imprimer", "LISTE DES CENTRES")
            Choisir(f, "ComboBox_filtre", "IA")
            Choisir(f, "iaComboBox", "THIES")
            Cliquer(f, "ImprimerToolStripButton_Click")
            etat = Visionneuse()
            Assert.IsType(Of Etat_liste_nationale_centres)(etat)
            ' Choosing IA THIES filters on c1 and leaves out centres whose C4 is DESACTIVE.
            Assert.Equal("{centre.c1} like'THIES' and {centre.C4}<>'DESACTIVE'", etat.RecordSelectionFormula)
        End Using
    End Sub

    <Fact>
    Public Sub J1_Sans_niveau_rien_ne_s_imprime()
        Using d As New Donnees()
            Dim f = Impressions(d)
            ' No level is chosen in ComboBox_filtre, so the print stops with a message in
            ' ToolStripLabel4 and no viewer opens.
            Choisir(f, "ComboBox_imprimer", "LISTE DES ADMIS")
            Cliquer(f, "ImprimerToolStripButton_Click")
            Assert.Equal("Il faut un niveau", Donnees.Controle(Of ToolStripLabel)(f, "ToolStripLabel4").Text)
            Assert.Empty(Application.OpenForms.OfType(Of F_imprimer)())
        End Using
    End Sub

    <Fact>
    Public Sub J2_Un_etat_confidentiel_attend_le_code_du_moment()
        Using d As New Donnees()
            Dim f = Impressions(d)
            Choisir(f, "ComboBox_imprimer", "ANONYMAT")
            Choisir(f, "ComboBox_filtre", "NATIONAL")
            Cliquer(f, "ImprimerToolStripButton_Click")
            ' A confidential report does not open at once; it shows Panel_code and waits for a
            ' code in txt_code.
            Assert.True(Donnees.Controle(Of Panel)(f, "Panel_code").Visible)
            Dim code = Donnees.Controle(Of TextBox)(f, "txt_code")
            ' ADMIN99 can never be right because minutes run from 0 to 59. Only the Text is set
            ' and nothing is clicked, so changing the text alone has to trigger the check.
            code.Text = "ADMIN99"
            Assert.Empty(Application.OpenForms.OfType(Of F_imprimer)())
            ' The expected code is ADMIN followed by the current UTC minute with no leading zero,
            ' for example ADMIN7 at seven minutes past the hour.
            code.Text = "ADMIN" & Date.UtcNow.Minute
            Assert.IsType(Of Etat_anonymat)(Visionneuse())
            ' At NATIONAL level the formula starts with N_centre>0, which takes in every centre
            ' numbered above zero.
            Assert.StartsWith("{centre.N_centre}>0", monEtat.RecordSelectionFormula)
        End Using
    End Sub

    ''' <summary>IMP. SPECIAUX opened from the main window at the stage given, its templates loaded.</summary>
    Private Shared Function Speciaux(d As Donnees, etape As Integer) As F_imprimer_speciaux
        d.Sql(Archive, "INSERT INTO centre (N_centre, c1, c2, c4) VALUES (101, 'DAKAR', 'DAKAR PLATEAU', 'CENTRE A')")
        ' The subjects DICTEE and CALCUL go into model/log.ana, not the year's archive; CALCUL is
        ' the matiere of the J4 template.
        d.Sql("model/log.ana", "INSERT INTO langues (epreuve) VALUES ('DICTEE'), ('CALCUL')")
        Dim f = Donnees.Principale()
        ' The start handler and the lock code admin are applied before the stage is set, the way a
        ' user logs in.
        Donnees.Appeler(f, "bnt_demarrer_Click", f, EventArgs.Empty)
        Donnees.Controle(Of TextBox)(f, "txt_verrou").Text = "admin"
        ' The stage row in route.ana is updated first and menu_etape is invoked afterwards, so the
        ' specials window opens under the stage each test asks for.
        d.Sql("model/route.ana", "UPDATE etape SET etape = " & etape)
        Donnees.Appeler(f, "menu_etape")
        Cliquer(f, "m_imprime_spéciaux_Click")
        Dim s = Application.OpenForms.OfType(Of F_imprimer_speciaux)().Single()
        Cliquer(s, "bnt_charger_Click")
        Return s
    End Function

    <Fact>
    Public Sub J3_Un_modele_se_cree_et_se_supprime_a_l_etape_5()
        Using d As New Donnees()
            Dim s = Speciaux(d, 5)
            Cliquer(s, "BindingNavigatorAddNewItem_Click")
            ' A new template row is added through the navigator handler and then AddNew on the
            ' binding source, before its text boxes are filled.
            Donnees.Controle(Of BindingSource)(s, "EnteteBindingSource").AddNew()
            Donnees.Controle(Of TextBox)(s, "TitreTextBox").Text = "FICHE DE DICTEE"
            Donnees.Controle(Of TextBox)(s, "E1TextBox").Text = "Orthographe"
            ' At stage 5, closing the header panel is what saves; the query checks that Titre and
            ' e1 reached the entete table.
            Cliquer(s, "fermer_entete_Click")
            Assert.Equal("FICHE DE DICTEE|Orthographe", d.Sql(Archive, "SELECT Titre, e1 FROM entete"))

            ' Reloading makes the saved row current, so RemoveCurrent deletes it and bnt_enr
            ' writes the deletion, leaving zero rows.
            Cliquer(s, "bnt_charger_Click")
            Donnees.Controle(Of BindingSource)(s, "EnteteBindingSource").RemoveCurrent()
            Donnees.Controle(Of ToolStripButton)(s, "bnt_enr").PerformClick()
            Assert.Equal("0", d.Sql(Archive, "SELECT COUNT(*) FROM entete"))
        End Using
    End Sub

    <Fact>
    Public Sub J3_Deux_modeles_ajoutes_a_la_suite_restent_modifiables()
        Using d As New Donnees()
            Dim s = Speciaux(d, 5)
            ' Each template is added and saved before the next one is added.
            For Each titre In {"FICHE DICTEE", "FICHE DESSIN"}
                Cliquer(s, "AjouterToolStripMenuItem_Click")
                Donnees.Controle(Of TextBox)(s, "TitreTextBox").Text = titre
                Cliquer(s, "EnregistrerToolStripMenuItem_Click")
            Next
            ' Going back to position 0 edits the first template. The ordered query expects
            ' Orthographe only on FICHE DICTEE and an empty e1 on FICHE DESSIN.
            Source(s, "EnteteBindingSource").Position = 0
            Donnees.Controle(Of TextBox)(s, "E1TextBox").Text = "Orthographe"
            Cliquer(s, "EnregistrerToolStripMenuItem_Click")
            Assert.Equal("FICHE DICTEE|Orthographe" & vbLf & "FICHE DESSIN|", d.Sql(Archive, "SELECT Titre, e1 FROM entete ORDER BY N_ordre"))
        End Using
    End Sub

    <Fact>
    Public Sub J3_Hors_des_etapes_0_et_5_le_modele_n_est_pas_enregistre()
        Using d As New Donnees()
            Dim s = Speciaux(d, 6)
            ' At stage 6 the save button is disabled and closing the header panel writes nothing,
            ' so entete stays empty.
            Assert.False(Donnees.Controle(Of ToolStripButton)(s, "bnt_enr").Enabled)
            Donnees.Controle(Of BindingSource)(s, "EnteteBindingSource").AddNew()
            Donnees.Controle(Of TextBox)(s, "TitreTextBox").Text = "FICHE"
            Cliquer(s, "fermer_entete_Click")
            Assert.Equal("0", d.Sql(Archive, "SELECT COUNT(*) FROM entete"))
        End Using
    End Sub

    <Fact>
    Public Sub J4_Un_modele_s_imprime_pour_un_centre_par_numero_d_inscrit()
        Using d As New Donnees()
            ' The template exists before Speciaux loads, so the load finds it; the expected
            ' formula refers to it as N_ordre 1.
            d.Sql(Archive, "INSERT INTO entete (Titre, matiere) VALUES ('FICHE DE CALCUL', 'CALCUL')")
            Dim s = Speciaux(d, 5)
            Choisir(s, "ComboBox_centre", "CENTRE A")
            Cliquer(s, "bnt_imprimer_Click")
            Dim etat = Visionneuse()
            Assert.IsType(Of Etat_imprimer_speciaux_oral)(etat)
            ' Printing by candidate number appends " - avec N°inscrits" to the title and filters
            ' on the template and the chosen centre. It also writes the centre's number and c4
            ' name back into the entete row.
            Assert.Equal("FICHE DE CALCUL - avec N°inscrits", titre_etat)
            Assert.Equal("{entete.N_ordre} =1 and {candidat.centre} =101", etat.RecordSelectionFormula)
            Assert.Equal("101|CENTRE A", d.Sql(Archive, "SELECT N_centre, c4 FROM entete"))
        End Using
    End Sub
End Class
