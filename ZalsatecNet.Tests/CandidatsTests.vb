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
    Private Shared Function Ouvrir(d As Donnees, Optional charger As Boolean = True) As F_candidats
        d.Sql(Archive, "INSERT INTO centre (N_centre, c1, c2, c4, examen) VALUES (101, 'DAKAR', 'DAKAR PLATEAU', 'CENTRE A', 'CFEE'), (102, 'DAKAR', 'DAKAR PLATEAU', 'CENTRE B', 'CFEE');" &
              "INSERT INTO etablissement (N_etablissement, nom, N_centre, autre) VALUES (1010, 'ECOLE X', 101, 'PU'), (1011, 'ECOLE Y', 101, 'PR'), (1020, 'ECOLE Z', 102, 'PU');" &
              "INSERT INTO jury (N_centre, nom_jury) VALUES (101, '-'), (101, '1'), (101, '2');" &
              "INSERT INTO candidat (N_ordre, centre, prenom, nom, ne, lieu, sexe, N_etablissement, Eo, Ef, jury, localite, Candidature) VALUES " &
              "(1001, 101, 'AWA', 'DIOP', '01/02/" & (Date.Now.Year - 12) & "', 'DAKAR', 'F', 1010, 'ARABE', NULL, '2', 'DAKAR PLATEAU', 'CFEE/6EME')," &
              "(1002, 101, 'MODOU', 'FALL', '03/04/" & (Date.Now.Year - 11) & "', 'THIES', 'M', 1011, 'FRANCAIS', 'NON', '1', 'DAKAR PLATEAU', 'CFEE/6EME')," &
              "(1003, 102, 'FATOU', 'SALL', '05/06/" & (Date.Now.Year - 12) & "', 'PIKINE', 'F', 1020, 'FRANCAIS', 'NON', '-', 'DAKAR PLATEAU', 'CFEE/6EME')")
        d.Sql("model/log.ana", "INSERT INTO candidature (candidature) VALUES ('CFEE'), ('CFEE/6EME')")
        Dim p = Donnees.Principale()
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
            Assert.Equal(2, Source(f, "CandidatBindingSource").Count)
            Assert.Equal("FRANCO-ARABE|NON", d.Sql(Archive, "SELECT Eo, Ef FROM candidat WHERE N_ordre = 1001"))
            Assert.Equal(2, Source(f, "CentreetablissementBindingSource").Count)
            Assert.Equal(2, Source(f, "EtablissementBindingSource").Count)
        End Using
    End Sub
End Class
