''' <summary>Candidates: CREER N° TABLE, CREER N° CORRECTION, TROUVER HOMONYMIES and RECHERCHER, opened from the main window.</summary>
Public Class RecherchesTests

    Private Shared ReadOnly Archive As String = "archives/CFEE" & Date.Now.Year & ".ana"

    Private Shared Sub Cliquer(f As Form, gestionnaire As String)
        Donnees.Appeler(f, gestionnaire, f, EventArgs.Empty)
    End Sub

    Private Shared Function Source(f As Form, nom As String) As BindingSource
        Return Donnees.Controle(Of BindingSource)(f, nom)
    End Function

    ''' <summary>Two centres of one IEF, a third elsewhere, and their candidates (two of them registered twice); a screen opened from the main window.</summary>
    Private Shared Function Ouvrir(Of T As Form)(d As Donnees, gestionnaire As String) As T
        d.Sql(Archive, "INSERT INTO centre (N_centre, c1, c2, c4, examen) VALUES (101, 'DAKAR', 'PLATEAU', 'CENTRE A', 'CFEE'), (102, 'DAKAR', 'PLATEAU', 'CENTRE B', 'CFEE'), (201, 'THIES', 'MBOUR', 'CENTRE C', 'CFEE');" &
              "INSERT INTO etablissement (N_etablissement, nom, N_centre) VALUES (1010, 'ECOLE X', 101);" &
              "INSERT INTO candidat (N_ordre, centre, nom, prenom, ne, lieu, Eo, localite, N_etablissement, N_inscrit) VALUES " &
              "('11', 101, 'SARR', 'AWA', '01/02/2014', 'DAKAR', 'FRANCAIS', 'PLATEAU', 1010, NULL), ('12', 101, 'DIOP', 'ALI', '03/04/2014', 'DAKAR', 'FRANCO-ARABE', 'PLATEAU', 1010, NULL), " &
              "('13', 101, 'BA', 'ISA', '05/06/2014', 'RUFISQUE', 'ARABE', 'PLATEAU', NULL, NULL), ('21', 102, 'FALL', 'MOR', '07/08/2014', 'PIKINE', 'FRANCAIS', 'PLATEAU', NULL, 1), " &
              "('22', 102, 'DIOP', 'ALI', '03/04/2014', 'DAKAR', 'FRANCAIS', 'PLATEAU', NULL, 2), ('31', 201, 'NDIAYE', 'FATOU', '09/10/2014', 'MBOUR', 'FRANCAIS', 'MBOUR', NULL, 1)")
        Cliquer(Donnees.Principale(), gestionnaire)
        Return Application.OpenForms.OfType(Of T)().Single()
    End Function

    <Fact>
    Public Sub N1_N2_Charger_un_centre_puis_creer_les_numeros_de_table()
        Using d As New Donnees()
            Dim f = Ouvrir(Of F_numero_inscrit)(d, "m_creer_inscrit_Click")
            Dim cb = Donnees.Controle(Of ComboBox)(f, "CentreComboBox")
            cb.SelectedIndex = 0
            Cliquer(f, "ToolStripButton3_Click")
            Assert.Equal(2, Source(f, "CandidatBindingSource").Count)
            Cliquer(f, "bnt_creer_Click")
            Donnees.Controle(Of TextBox)(f, "mon_code").Text = "ADMIN" & Date.UtcNow.Minute
            Assert.Equal("11|1,12|,13|2", d.Sql(Archive, "SELECT N_ordre || '|' || ifnull(N_inscrit, '') FROM candidat WHERE centre = 101 ORDER BY N_ordre").Replace(vbLf, ","))
        End Using
    End Sub

    <Fact>
    Public Sub C1_Creer_les_numeros_de_correction_de_l_IEF()
        Using d As New Donnees()
            Dim f = Ouvrir(Of F_numero_correction)(d, "m_creer_correction_Click")
            Cliquer(f, "ToolStripButton3_Click")
            Assert.Equal(5, Source(f, "CandidatBindingSource").Count)
            Cliquer(f, "bnt_creer_Click")
            Donnees.Controle(Of TextBox)(f, "mon_code").Text = "ADMIN" & Date.UtcNow.Minute
            Assert.Equal("", d.Sql(Archive, "SELECT N_ordre || '|' || ifnull(N_correction, '') FROM candidat ORDER BY N_ordre").Replace(vbLf, ","))
        End Using
    End Sub

    <Fact>
    Public Sub H1_H2_Trouver_puis_supprimer_un_doublon()
        Using d As New Donnees()
            Dim f = Ouvrir(Of F_homonimies)(d, "m_trouver_doublon_Click")
            Cliquer(f, "bnt_trouver_Click")
            Assert.Equal(2, Source(f, "HomonymieBindingSource").Count)
        End Using
    End Sub

    <Fact>
    Public Sub R1_Rechercher_par_identite()
        Using d As New Donnees()
            Dim f = Ouvrir(Of F_recherches)(d, "m_rechercher_candidat_Click")
            Donnees.Controle(Of Control)(f, "mon_nom").Text = "DIO"
            Cliquer(f, "bnt_rech_Click")
            Assert.Equal(2, Source(f, "CandidatBindingSource").Count)
        End Using
    End Sub
End Class
