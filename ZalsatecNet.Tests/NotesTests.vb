''' <summary>NOTES ECRITES (F_ecrits) and NOTES ORALES (F_orales), opened from the main window as a user opens them.</summary>
Public Class NotesTests

    Private Shared ReadOnly Archive As String = "archives/CFEE" & Date.Now.Year & ".ana"

    Private Shared Sub Cliquer(f As Form, gestionnaire As String)
        Donnees.Appeler(f, gestionnaire, f, EventArgs.Empty)
    End Sub

    Private Shared Function Boite(f As Form, nom As String) As TextBox
        Return Donnees.Controle(Of TextBox)(f, nom)
    End Function

    Private Shared Function Candidats(f As Form) As BindingSource
        Return Donnees.Controle(Of BindingSource)(f, "CandidatBindingSource")
    End Function

    ''' <summary>Types a mark, then leaves the box with Tab.</summary>
    Private Shared Sub Saisir(f As Form, nom As String, valeur As String)
        Dim c = Boite(f, nom)
        c.Focus()
        c.Text = valeur
        f.SelectNextControl(c, True, True, True, True)
    End Sub

    ''' <summary>
    ''' A centre, the subjects of the exam (written: FRANCAIS on 20 coef 2, CALCUL on 10 coef 3, EPS
    ''' on 20 coef 1; oral: LECTURE on 10 coef 1) and three candidates numbered 1 to 3 for correction,
    ''' the third one INAPTE for EPS; the main window logged in at the stage given.
    ''' </summary>
    Private Shared Function Principale(d As Donnees, Optional etape As Integer = 0) As F_interface
        d.Sql(Archive, "INSERT INTO centre (N_centre, c1, c2, c4, examen) VALUES (101, 'DAKAR', 'DAKAR PLATEAU', 'CENTRE A', 'CFEE');" &
              "INSERT INTO entete_note (examen, e1, c1, e2, c2, e6, c6, e16, c16) VALUES ('CFEE', 'FRANCAIS 20', '2', 'CALCUL 10', '3', 'EPS 20', '1', 'LECTURE 10', '1');" &
              "INSERT INTO candidat (N_ordre, N_inscrit, N_correction, centre, nom, prenom, localite, Eo, etat, eps) VALUES " &
              "(1, 1, 1, 101, 'DIOP', 'AWA', 'DAKAR PLATEAU', 'FRANCAIS', 'PRESENT(E)', 'APTE'), (2, 2, 2, 101, 'FALL', 'MOR', 'DAKAR PLATEAU', 'FRANCAIS', 'PRESENT(E)', 'APTE'), " &
              "(3, 3, 3, 101, 'SY', 'ANTA', 'DAKAR PLATEAU', 'ARABE', 'PRESENT(E)', 'INAPTE')")
        If etape > 0 Then d.Sql("model/route.ana", "INSERT INTO etape (id_user, examen, annee, etape) VALUES (1, 'CFEE', " & Date.Now.Year & ", " & etape & ")")
        Return Donnees.Principale()
    End Function

    ''' <summary>NOTES ECRITES from the main window, with the batch of correction numbers 1 to 3 loaded.</summary>
    Private Shared Function Ecrits(d As Donnees, Optional etape As Integer = 0) As F_ecrits
        Cliquer(Principale(d, etape), "m_notes_ecrites_Click")
        Dim f = Application.OpenForms.OfType(Of F_ecrits)().Single()
        Boite(f, "debut").Text = "1"
        Boite(f, "fin").Text = "3"
        Donnees.Controle(Of ToolStripButton)(f, "bnt_charger").PerformClick()
        Return f
    End Function

    <Fact>
    Public Sub E1_E2_E5_Charger_saisir_et_enregistrer_des_notes()
        Using d As New Donnees()
            Dim f = Ecrits(d)
            Assert.Equal(3, Candidats(f).Count)
            Saisir(f, "N1TextBox", "15")
            Saisir(f, "N2TextBox", "8")
            Assert.Equal("30", Boite(f, "t1TextBox").Text)
            Assert.Equal("24", Boite(f, "t2TextBox").Text)
            Donnees.Controle(Of ToolStripButton)(f, "EnregistrerToolStripButton").PerformClick()
            Assert.Equal("15.0|8.0|54.0|54.0|9.0|ADMIN", d.Sql(Archive, "SELECT n1, n2, total1, total2, moy, login FROM candidat WHERE N_ordre = 1"))
        End Using
    End Sub

End Class
