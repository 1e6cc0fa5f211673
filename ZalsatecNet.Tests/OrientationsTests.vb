''' <summary>ORIENTER: the admitted candidates sent to the receiving CEMs and lycées, within their places.</summary>
Public Class OrientationsTests

    Private Shared ReadOnly Archive As String = "archives/CFEE" & Date.Now.Year & ".ana"

    Private Shared Sub Cliquer(f As Form, gestionnaire As String)
        Donnees.Appeler(f, gestionnaire, f, EventArgs.Empty)
    End Sub

    ''' <summary>Four admitted candidates of a school, two CEMs; ORIENTER opened from the main window at the stage given, and loaded.</summary>
    Private Shared Function Orienter(d As Donnees, Optional etape As Integer = 0) As F_orientations
        d.Sql(Archive, "INSERT INTO centre (N_centre, c1, c2, c4) VALUES (101, 'DAKAR', 'DAKAR PLATEAU', 'CENTRE A');" &
              "INSERT INTO etablissement (N_etablissement, nom, N_centre, autre) VALUES (5001, 'ECOLE X', 101, 'PU');" &
              "INSERT INTO base_cem (N_ordre, cem, nb_place) VALUES (11, 'CEM A', 2), (12, 'CEM B', 5);" &
              "INSERT INTO resultat (N_ordre, N_inscrit, centre, nom, prenom, N_etablissement, etablissement, autre, localite, Eo, resultat, total_6eme, code_entete) VALUES " &
              "(1, 1, 101, 'DIOP', 'AWA', 5001, 'ECOLE X', 'PU', 'DAKAR PLATEAU', 'FRANCAIS', 'Admis', 150, 0)," &
              "(2, 2, 101, 'FALL', 'BABA', 5001, 'ECOLE X', 'PU', 'DAKAR PLATEAU', 'FRANCAIS', 'Admis', 140, 0)," &
              "(3, 3, 101, 'NDIAYE', 'CODOU', 5001, 'ECOLE X', 'PU', 'DAKAR PLATEAU', 'FRANCAIS', 'Admis', 130, 0)," &
              "(4, 4, 101, 'SARR', 'DEMBA', 5001, 'ECOLE X', 'PU', 'DAKAR PLATEAU', 'FRANCAIS', 'Admis', 120, 0)")
        Dim p = Donnees.Principale()
        Cliquer(p, "m_orienter_Click")
        Dim f = Application.OpenForms.OfType(Of F_orientations)().Single()
        Cliquer(f, "charger_Click")
        Return f
    End Function

    <Fact>
    Public Sub Essai()
        Using d As New Donnees()
            Dim f = Orienter(d)
            Dim r = Donnees.Controle(Of BindingSource)(f, "ResultatBindingSource")
            Dim c = Donnees.Controle(Of BindingSource)(f, "Base_cemBindingSource")
            Assert.Equal(4, r.Count)
            Assert.Equal(2, c.Count)
        End Using
    End Sub
End Class
