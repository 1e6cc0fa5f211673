''' <summary>Candidates: AFFICHER (F_candidats), opened from the main window as a user opens it.</summary>
Public Class CandidatsTests

    Private Shared ReadOnly Archive As String = "archives/CFEE" & Date.Now.Year & ".ana"

    Private Shared Sub Cliquer(f As Form, gestionnaire As String)
        Donnees.Appeler(f, gestionnaire, f, EventArgs.Empty)
    End Sub

    Private Shared Function Source(f As Form, nom As String) As BindingSource
        Return Donnees.Controle(Of BindingSource)(f, nom)
    End Function

    Private Shared Function Courant(f As Form, nom As String) As DataRowView
        Return CType(Source(f, nom).Current, DataRowView)
    End Function

    ''' <summary>Two centres of one IEF with a school each and three candidates; the main window on the first centre, AFFICHER opened from it.</summary>
    Private Shared Function Ouvrir(d As Donnees, Optional charger As Boolean = True, Optional etape As Integer = 1) As F_candidats
        d.Sql(Archive, "INSERT INTO centre (N_centre, c1, c2, c4, examen) VALUES (101, 'DAKAR', 'DAKAR PLATEAU', 'CENTRE A', 'CFEE'), (102, 'DAKAR', 'DAKAR PLATEAU', 'CENTRE B', 'CFEE');" &
              "INSERT INTO etablissement (N_etablissement, nom, N_centre, autre) VALUES (1010, 'ECOLE X', 101, 'PU'), (1011, 'ECOLE Y', 101, 'PR'), (1020, 'ECOLE Z', 102, 'PU');" &
              "INSERT INTO jury (N_centre, nom_jury) VALUES (101, '-'), (101, '1'), (101, '2');" &
              "INSERT INTO candidat (N_ordre, centre, prenom, nom, ne, lieu, sexe, N_etablissement, Eo, Ef, jury, localite, Candidature) VALUES " &
              "(1001, 101, 'AWA', 'DIOP', '01/02/" & (Date.Now.Year - 12) & "', 'DAKAR', 'F', 1010, 'ARABE', NULL, '2', 'DAKAR PLATEAU', 'CFEE/6EME')," &
              "(1002, 101, 'MODOU', 'FALL', '03/04/" & (Date.Now.Year - 11) & "', 'THIES', 'M', 1011, 'FRANCAIS', 'NON', '1', 'DAKAR PLATEAU', 'CFEE/6EME')," &
              "(1003, 102, 'FATOU', 'SALL', '05/06/" & (Date.Now.Year - 12) & "', 'PIKINE', 'F', 1020, 'FRANCAIS', 'NON', '-', 'DAKAR PLATEAU', 'CFEE/6EME')")
        d.Sql("model/log.ana", "INSERT INTO candidature (candidature) VALUES ('CFEE'), ('CFEE/6EME')")
        Dim p = Donnees.Principale()
        etape_exam = etape
        Cliquer(p, "m_candidats_Click")
        Dim f = Application.OpenForms.OfType(Of F_candidats)().Single()
        If charger Then Cliquer(f, "chg_centre_Click")
        Return f
    End Function

    <Fact>
    Public Sub C1_Charger_le_centre_normalise_ses_candidats()
        Using d As New Donnees()
            Dim f = Ouvrir(d)
            Assert.Equal(101, numCentre)
            Assert.Equal("2 2 2", Source(f, "CandidatBindingSource").Count & " " & Source(f, "CentreetablissementBindingSource").Count & " " & Source(f, "EtablissementBindingSource").Count)
            Assert.Equal("FRANCO-ARABE|NON|2", d.Sql(Archive, "SELECT Eo, Ef, jury FROM candidat WHERE N_ordre = 1001"))
        End Using
    End Sub
    ''' <summary>A click on a cell of a grid: the cell becomes current, then the grid's handler runs.</summary>
    Private Shared Sub Cellule(f As Form, grille As String, gestionnaire As String, colonne As Integer, ligne As Integer)
        Dim g = Donnees.Controle(Of DataGridView)(f, grille)
        g.CurrentCell = g.Rows(ligne).Cells(colonne)
        Donnees.Appeler(f, gestionnaire, g, New DataGridViewCellEventArgs(colonne, ligne))
    End Sub

    Private Shared Sub Entree(f As Form, boite As String, gestionnaire As String)
        Donnees.Appeler(f, gestionnaire, Donnees.Controle(Of Control)(f, boite), New KeyEventArgs(Keys.Enter))
    End Sub

    Private Shared Sub Aller(f As Form, n_ordre As Integer)
        Source(f, "CandidatBindingSource").Position = Source(f, "CandidatBindingSource").Find("N_ordre", n_ordre.ToString())
    End Sub

    <Fact>
    Public Sub C2_Charger_tous_les_candidats_de_l_IEF()
        Using d As New Donnees()
            Dim f = Ouvrir(d, False)
            Cliquer(f, "chg_ief_Click")
            Assert.Equal(3, Source(f, "CandidatBindingSource").Count)
            Assert.Equal("FRANCO-ARABE", d.Sql(Archive, "SELECT Eo FROM candidat WHERE N_ordre = 1001"))
        End Using
    End Sub

    <Fact>
    Public Sub C3_Ajouter_un_candidat_reprend_le_dernier_et_l_etablissement_choisi()
        Using d As New Donnees()
            Dim f = Ouvrir(d)
            Source(f, "CentreetablissementBindingSource").Position = 1
            Cliquer(f, "ToolStripButton3_Click")
            Donnees.Controle(Of TextBox)(f, "PrenomTextBox").Text = "ALIOU"
            Donnees.Controle(Of MaskedTextBox)(f, "nele_MaskedTextBox").Text = "01/01/" & (an - 12)
            Cliquer(f, "CandidatBindingNavigatorSaveItem_Click")
            Assert.Equal("101|ALIOU|DIOP|DAKAR|1010|PRESENT(E)|APTE|DAKAR PLATEAU|ALIOU/DIOP/01/01/" & (an - 12) & "/DAKAR|ADMIN",
                         d.Sql(Archive, "SELECT centre, prenom, nom, lieu, N_etablissement, etat, eps, localite, etat_inistial, login FROM candidat WHERE prenom = 'ALIOU'"))
            Assert.StartsWith("101" & (an Mod 100), d.Sql(Archive, "SELECT N_ordre FROM candidat WHERE prenom = 'ALIOU'"))
        End Using
    End Sub

    <Fact>
    Public Sub C4_Modifier_et_enregistrer_trace_la_modification()
        Using d As New Donnees()
            Dim f = Ouvrir(d)
            Aller(f, 1002)
            Donnees.Controle(Of TextBox)(f, "NomTextBox").Text = "FALLOU"
            Cliquer(f, "CandidatBindingNavigatorSaveItem_Click")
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
            Assert.Contains("supprimer définitivement", texte())
            Assert.Equal("1001,1003", d.Sql(Archive, "SELECT group_concat(N_ordre) FROM candidat"))
        End Using
    End Sub

    <Fact>
    Public Sub C6_Rechercher_un_candidat_par_son_nom()
        Using d As New Donnees()
            Dim f = Ouvrir(d)
            Cliquer(f, "ToolStripButton1_Click")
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
            Cliquer(f, "bnt_filtre_option_Click")
            Assert.Equal(1, Source(f, "CandidatBindingSource").Count)
            Assert.Equal("AWA", Courant(f, "CandidatBindingSource")("prenom"))
        End Using
    End Sub

    <Fact>
    Public Sub C8_Ajouter_afficher_et_supprimer_un_etablissement_du_centre()
        Using d As New Donnees()
            Dim f = Ouvrir(d)
            Cellule(f, "EtablissementDataGridView", "EtablissementDataGridView_CellContentClick", 4, 0)
            Assert.Equal("1012|101", d.Sql(Archive, "SELECT N_etablissement, N_centre FROM etablissement WHERE nom IS NULL"))
            Source(f, "CentreetablissementBindingSource").Position = Source(f, "CentreetablissementBindingSource").Find("N_etablissement", 1011)
            Cellule(f, "EtablissementDataGridView", "EtablissementDataGridView_CellContentClick", 5, Source(f, "CentreetablissementBindingSource").Position)
            Assert.Equal("MODOU", Courant(f, "CandidatBindingSource")("prenom"))
            Assert.Equal(1, Source(f, "CandidatBindingSource").Count)
            Dim texte = Donnees.Repondre(DialogResult.Yes)
            Cliquer(f, "SupprimerToolStripMenuItem2_Click")
            Assert.Equal("Supprimer les candidats de l'établissement ECOLE Y", texte())
            Assert.Equal("0|0", d.Sql(Archive, "SELECT COUNT(*), (SELECT COUNT(*) FROM candidat WHERE N_etablissement = 1011) FROM etablissement WHERE N_etablissement = 1011"))
        End Using
    End Sub
End Class

