''' <summary>Committees: GERER COMMISSIONS (F_commissions).</summary>
Public Class CommissionsTests

    Private Shared ReadOnly Archive As String = "archives/CFEE" & Date.Now.Year & ".ana"

    Private Shared Sub Cliquer(f As Form, gestionnaire As String)
        Donnees.Appeler(f, gestionnaire, f, EventArgs.Empty)
    End Sub

    ''' <summary>A click on a cell of a grid: the cell becomes current, then the grid's handler runs.</summary>
    Private Shared Sub Cellule(f As Form, grille As String, gestionnaire As String, colonne As Integer, ligne As Integer)
        Dim g = Donnees.Controle(Of DataGridView)(f, grille)
        g.CurrentCell = g.Rows(ligne).Cells(If(g.Columns(colonne).Visible, colonne, 1))
        Donnees.Appeler(f, gestionnaire, g, New DataGridViewCellEventArgs(colonne, ligne))
    End Sub

    ''' <summary>A click on an item of one of the lists (centre, jury, poste, epreuve).</summary>
    Private Shared Sub Choisir(f As Form, liste As String, texte As String)
        Dim l = Donnees.Controle(Of ListBox)(f, liste & "_ListBox")
        l.SelectedIndex = l.FindStringExact(texte)
        Cliquer(f, liste & "_ListBox_Click")
    End Sub

    Private Shared Function Source(f As Form, nom As String) As BindingSource
        Return Donnees.Controle(Of BindingSource)(f, nom)
    End Function

    ''' <summary>A centre of the IA DAKAR with a jury, three teachers of that IA and one of another, two posts and two
    ''' subjects; the main window logged in on the exam given, GERER COMMISSIONS opened from it and loaded.</summary>
    Private Shared Function Commissions(d As Donnees, Optional examen As String = "CFEE") As F_commissions
        Dim archive = "archives/" & examen & Date.Now.Year & ".ana"
        d.Sql(archive, "INSERT INTO centre (N_centre, c1, c2, c4) VALUES (101, 'DAKAR', 'DAKAR PLATEAU', 'CENTRE A');" &
              "INSERT INTO jury (N_centre, nom_jury) VALUES (101, 'J1');" &
              "INSERT INTO poste (poste) VALUES ('PRESIDENT'), ('CORRECTEUR');" &
              "INSERT INTO liste_enseignants (prenom, nom, matricule, service, poste, corps, grade, fonction, contact, localite, ia) VALUES " &
              "('AWA', 'BA', '111', 'LYCEE A', 'FRANCAIS', 'PES', 'A2', 'PROFESSEUR', '771', 'RUFISQUE', 'DAKAR')," &
              "('MODOU', 'DIOP', '222', 'CEM B', 'MATHS', 'PCEM', 'B1', 'CENSEUR', '772', 'PIKINE', 'DAKAR')," &
              "('FATOU', 'SALL', '333', 'LYCEE A', 'SVT', 'PES', 'A1', 'PROFESSEUR', '773', 'DAKAR', 'DAKAR')," &
              "('ALI', 'NDIAYE', '444', 'LYCEE T', 'MATHS', 'PES', 'A1', 'PROFESSEUR', '774', 'THIES', 'THIES')")
        d.Sql("model/log.ana", "INSERT INTO langues (epreuve) VALUES ('DICTEE'), ('CALCUL')")
        Dim p = Donnees.Principale(examen)
        Donnees.Appeler(p, "m_commissions_Click", p, EventArgs.Empty)
        Dim f = Application.OpenForms.OfType(Of F_commissions)().Single()
        Cliquer(f, "bnt_charger_Click")
        Return f
    End Function

    ''' <summary>The convocation date set, then the teacher of the base at the row given added with centre, jury, post and subject.</summary>
    Private Shared Sub Ajouter(f As F_commissions, ligne As Integer, poste As String, epreuve As String)
        Cliquer(f, "bnt_date_Click")
        Donnees.Controle(Of TextBox)(f, "ma_date_convocation").Text = "20/06/2026"
        Cliquer(f, "valider_date_Click")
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
            Assert.Equal("1|AWA|BA|111|101|J1|PRESIDENT|1|DICTEE|20/06/2026" & vbLf & "2|MODOU|DIOP|222|101|J1|CORRECTEUR|2|CALCUL|20/06/2026",
                         d.Sql(Archive, "SELECT mon_id, prenom, nom, matricule, centre, jury, poste, place, matiere, date_convocation FROM enseignants ORDER BY mon_id"))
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
            Assert.IsType(Of Etat_commission)(monEtat)
            Assert.Equal("{centre.N_centre}=101", monEtat.RecordSelectionFormula)
            Assert.EndsWith("\zalsatec silver\archives\CFEE" & Date.Now.Year & ".ana", monEtat.ServerName)
        End Using
    End Sub

End Class
