''' <summary>NOTES ECRITES (F_ecrits) and NOTES ORALES (F_orales), opened from the main window as a user opens them.</summary>
Public Class NotesTests

    Private Shared ReadOnly Archive As String = "archives/CFEE" & Date.Now.Year & ".ana"

    Private Shared Function Boite(f As Form, nom As String) As TextBox
        Return Donnees.Controle(Of TextBox)(f, nom)
    End Function

    ''' <summary>
    ''' F_ecrits and F_orales both bind candidates through a BindingSource of this name; counts and
    ''' positions are read from it.
    ''' </summary>
    Private Shared Function Candidats(f As Form) As BindingSource
        Return Donnees.Controle(Of BindingSource)(f, "CandidatBindingSource")
    End Function

    ''' <summary>Types a mark, then leaves the box with Tab.</summary>
    Private Shared Sub Saisir(f As Form, nom As String, valeur As String)
        Dim c = Boite(f, nom)
        c.Focus()
        c.Text = valeur
        ' Focusing first and then moving on with SelectNextControl makes the box lose focus as Tab
        ' would. The tests expect the totals to be computed from the typed mark at that point.
        f.SelectNextControl(c, True, True, True, True)
    End Sub

    ''' <summary>
    ''' A centre, the subjects of the exam (written: FRANCAIS on 20 coef 2, CALCUL on 10 coef 3, EPS
    ''' on 20 coef 1; oral: LECTURE on 10 coef 1) and three candidates numbered 1 to 3 for correction,
    ''' the third one INAPTE for EPS; the main window logged in at the stage given.
    ''' </summary>
    Private Shared Function Principale(d As Donnees, Optional etape As Integer = 0) As F_interface
        ' Each subject is stored as "NAME SCALE" in an e-column with its coefficient in the
        ' matching c-column; column 6 is EPS and column 16 is LECTURE. Only candidate 3 has Eo
        ' ARABE and eps INAPTE.
        d.Sql(Archive, "INSERT INTO centre (N_centre, c1, c2, c4, examen) VALUES (101, 'DAKAR', 'DAKAR PLATEAU', 'CENTRE A', 'CFEE');" &
              "INSERT INTO entete_note (examen, e1, c1, e2, c2, e6, c6, e16, c16) VALUES ('CFEE', 'FRANCAIS 20', '2', 'CALCUL 10', '3', 'EPS 20', '1', 'LECTURE 10', '1');" &
              "INSERT INTO candidat (N_ordre, N_inscrit, N_correction, centre, jury, nom, prenom, localite, Eo, etat, eps) VALUES " &
              "(1, 1, 1, 101, 'J1', 'DIOP', 'AWA', 'DAKAR PLATEAU', 'FRANCAIS', 'PRESENT(E)', 'APTE'), (2, 2, 2, 101, 'J1', 'FALL', 'MOR', 'DAKAR PLATEAU', 'FRANCAIS', 'PRESENT(E)', 'APTE'), " &
              "(3, 3, 3, 101, 'J1', 'SY', 'ANTA', 'DAKAR PLATEAU', 'ARABE', 'PRESENT(E)', 'INAPTE')")
        Dim p = Donnees.Principale()
        ' At stage 0 the login and stage update are skipped. Any other stage logs in with admin
        ' and writes the stage to route.ana before menu_etape is invoked.
        If etape > 0 Then
            Cliquer(p, "bnt_demarrer_Click")
            Boite(p, "txt_verrou").Text = "admin"
            d.Sql("model/route.ana", "UPDATE etape SET etape = " & etape)
            Donnees.Appeler(p, "menu_etape")
        End If
        Return p
    End Function

    ''' <summary>NOTES ECRITES from the main window, with the batch of correction numbers 1 to 3 loaded.</summary>
    Private Shared Function Ecrits(d As Donnees, Optional etape As Integer = 0) As F_ecrits
        Return Ecrits(Principale(d, etape))
    End Function

    Private Shared Function Ecrits(p As F_interface) As F_ecrits
        ' The form is opened from a given main window, so the same window can reopen NOTES ECRITES
        ' after a close and reload correction numbers 1 to 3.
        Cliquer(p, "m_notes_ecrites_Click")
        Dim f = Application.OpenForms.OfType(Of F_ecrits)().Single()
        Boite(f, "debut").Text = "1"
        Boite(f, "fin").Text = "3"
        Donnees.Controle(Of ToolStripButton)(f, "bnt_charger").PerformClick()
        Return f
    End Function

    Private Shared Sub Touche(f As Form, gestionnaire As String, nom As String, touche As Keys)
        ' The KeyDown handler is called directly, with the named control as sender, as if the key
        ' had been pressed in it.
        Donnees.Appeler(f, gestionnaire, Donnees.Controle(Of Control)(f, nom), New KeyEventArgs(touche))
    End Sub

    Private Shared Function Ligne(f As Form) As DataRowView
        Return CType(Candidats(f).Current, DataRowView)
    End Function

    <Fact>
    Public Sub E1_Charger_une_serie_de_numeros_de_correction_par_option()
        Using d As New Donnees()
            Dim f = Ecrits(d)
            Assert.Equal(3, Candidats(f).Count)
            ' Only candidate 3 takes ARABE and the range now ends at 2, so the load finds nobody
            ' and shows the empty message.
            Donnees.Controle(Of ComboBox)(f, "choix_option").Text = "ARABE"
            Boite(f, "fin").Text = "2"
            Cliquer(f, "ChargerToolStripMenuItem_Click")
            Assert.Equal(0, Candidats(f).Count)
            Assert.Equal("Pas d'enregistrement...", Donnees.Controle(Of ToolStripLabel)(f, "ToolStripLabel1").Text)
            ' As the candidates' N° correction entry opens it: that one number, at once.
            f.Close()
            ' num_correction is set before a new F_ecrits is created. The form opens on that one
            ' candidate, and the test expects the value reset to 0 so later openings load
            ' normally.
            num_correction = 2
            f = New F_ecrits()
            f.Show()
            Assert.Equal("FALL", Ligne(f)("nom"))
            Assert.Equal(1, Candidats(f).Count)
            Assert.Equal(0, num_correction)
        End Using
    End Sub

    ''' <summary>Done when: marks typed for several candidates are saved with their totals and average, and found again after a reload.</summary>
    <Fact>
    Public Sub E2_E5_Notes_de_plusieurs_candidats_enregistrees_et_retrouvees()
        Using d As New Donnees()
            Dim f = Ecrits(d)
            ' FRANCAIS has coef 2 and CALCUL coef 3, so 15 gives t1 30 and 8 gives t2 24 as soon
            ' as each box is left.
            Saisir(f, "N1TextBox", "15")
            Saisir(f, "N2TextBox", "8")
            Assert.Equal("30", Boite(f, "t1TextBox").Text)
            Assert.Equal("24", Boite(f, "t2TextBox").Text)
            Cliquer(f, "SuivantToolStripMenuItem_Click")
            Saisir(f, "N1TextBox", "10")
            Saisir(f, "N2TextBox", "5")
            Saisir(f, "N6TextBox", "12")
            ' The coefficients sum to 6. The first candidate totals 30 + 24 = 54 with average 9.0.
            ' The second totals 10×2 + 5×3 + 12×1 = 47, and 47 / 6 gives the average 7.83. Both
            ' rows are saved with login ADMIN.
            Cliquer(f, "EnregistrerToolStripMenuItem_Click")
            Assert.Equal("15.0|8.0|54.0|54.0|9.0|ADMIN" & vbLf & "10.0|5.0|47.0|47.0|7.83|ADMIN",
                         d.Sql(Archive, "SELECT n1, n2, total1, total2, moy, login FROM candidat WHERE N_ordre < 3 ORDER BY N_ordre"))
            f.Close()
            ' Reopening from the same main window reads the marks back from the archive rather
            ' than from the closed form.
            f = Ecrits(Application.OpenForms.OfType(Of F_interface)().Single())
            Cliquer(f, "SuivantToolStripMenuItem_Click")
            Assert.Equal("12", Boite(f, "N6TextBox").Text)
            Assert.Equal("47", Boite(f, "Total1TextBox").Text)
        End Using
    End Sub

    <Fact>
    Public Sub E3_Detail_d_une_note_par_question_en_curriculum()
        Using d As New Donnees()
            Dim p = Principale(d)
            d.Sql(Archive, "UPDATE entete_note SET e9 = 'PROJET 20', c9 = '1'")
            ' mode_curriculum is shared state. It is set before the form opens and cleared in
            ' Finally so that later tests do not start in curriculum mode.
            mode_curriculum = True
            Try
                Cliquer(p, "m_notes_ecrites_Click")
                Dim f = Application.OpenForms.OfType(Of F_ecrits)().Single()
                Boite(f, "debut").Text = "1" : Boite(f, "fin").Text = "1"
                Cliquer(f, "bnt_charger_Click")
                ' Enter on the mark box opens the curriculum panel for subject 9, the PROJET 20
                ' added above.
                Touche(f, "N9TextBox_KeyDown", "N9TextBox", Keys.Enter)
                Assert.True(Donnees.Controle(Of Panel)(f, "curriculum_Panel").Visible)
                ' Resource marks 5 and 4 make T_res 9, and competence mark 3 makes T_comp 3, for a
                ' total of 12. Enter on C3TextBox copies the 12 into N9TextBox and saves one
                ' detail_notes row.
                Boite(f, "R1TextBox").Text = "5"
                Boite(f, "R2TextBox").Text = "4"
                Boite(f, "C1TextBox").Text = "3"
                Assert.Equal("12", Boite(f, "TtTextBox").Text)
                Touche(f, "C3TextBox_KeyDown", "C3TextBox", Keys.Enter)
                Assert.False(Donnees.Controle(Of Panel)(f, "curriculum_Panel").Visible)
                Assert.Equal("12", Boite(f, "N9TextBox").Text)
                Assert.Equal("1|PROJET 20|5.0|4.0|3.0|9.0|3.0|12.0", d.Sql(Archive, "SELECT id, activite, r1, r2, c1, T_res, T_comp, Total FROM detail_notes"))
            Finally
                mode_curriculum = False
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub E4_Absent_puis_present()
        Using d As New Donnees()
            Dim f = Ecrits(d)
            ' Marking absent writes the archive at once and moves on to the next candidate, at
            ' position 1.
            Cliquer(f, "AbsentsToolStripMenuItem_Click")
            Assert.Equal("ABSENT(E)", d.Sql(Archive, "SELECT etat FROM candidat WHERE N_ordre = 1"))
            Assert.Equal(1, Candidats(f).Position)
            Cliquer(f, "PrécédentToolStripMenuItem_Click")
            ' Back on the absent candidate the mark panel is disabled; clicking the state label
            ' makes the candidate present again and re-enables it.
            Assert.False(Donnees.Controle(Of Panel)(f, "ecrit_Panel").Enabled)
            Cliquer(f, "etat_Label_Click")
            Assert.Equal("PRESENT(E)", d.Sql(Archive, "SELECT etat FROM candidat WHERE N_ordre = 1"))
            Assert.True(Donnees.Controle(Of Panel)(f, "ecrit_Panel").Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub E6_Recalculer_les_totaux_de_la_serie()
        Using d As New Donnees()
            Dim p = Principale(d)
            ' Marks are set directly in the table. Recalculation must redo every candidate in the
            ' loaded range: 10×2 + 10×3 = 50, and 50 / 6 gives 8.33.
            d.Sql(Archive, "UPDATE candidat SET n1 = 10, n2 = 10")
            Cliquer(p, "m_notes_ecrites_Click")
            Dim f = Application.OpenForms.OfType(Of F_ecrits)().Single()
            Boite(f, "debut").Text = "1" : Boite(f, "fin").Text = "3"
            Cliquer(f, "bnt_charger_Click")
            Cliquer(f, "RecalculerToolStripMenuItem_Click")
            Assert.Equal("50.0|8.33" & vbLf & "50.0|8.33" & vbLf & "50.0|8.33", d.Sql(Archive, "SELECT total1, moy FROM candidat ORDER BY N_ordre"))
        End Using
    End Sub

    <Fact>
    Public Sub E7_E9_Rechercher_naviguer_et_copier()
        Using d As New Donnees()
            Dim f = Ecrits(d)
            ' Searching for 3 lands on SY, whose numbers are all 3; Previous then goes to FALL.
            Donnees.Controle(Of ToolStripTextBox)(f, "txt_rechercher").Text = "3"
            Donnees.Controle(Of ToolStripButton)(f, "ToolStripButton1").PerformClick()
            Assert.Equal("SY", Ligne(f)("nom"))
            Cliquer(f, "PrécédentToolStripMenuItem_Click")
            Assert.Equal("FALL", Ligne(f)("nom"))
            Dim grille = Donnees.Controle(Of DataGridView)(f, "CandidatDataGridView")
            ' With all rows selected, a click on the grid and then Copy puts the selection on the
            ' clipboard, which must include the first candidate.
            grille.SelectAll()
            Cliquer(f, "CandidatDataGridView_Click")
            Cliquer(f, "CopierToolStripMenuItem_Click")
            Assert.Contains("DIOP", Clipboard.GetText())
        End Using
    End Sub

    <Fact>
    Public Sub E8_Interroger_par_moyenne()
        Using d As New Donnees()
            Dim f = Ecrits(d)
            ' The averages become 5, 10 and 15 in N_ordre order, set after the load.
            d.Sql(Archive, "UPDATE candidat SET moy = N_ordre * 5")
            Cliquer(f, "bnt_interoger_Click")
            Assert.True(Donnees.Controle(Of Panel)(f, "borne_Panel").Visible)
            Dim choix = Donnees.Controle(Of ComboBox)(f, "choix")
            ' Choice 0 uses b1 alone: bound 10 keeps the averages 10 and 15, two candidates, with
            ' SY current.
            choix.SelectedIndex = 0
            Boite(f, "b1").Text = "10"
            Cliquer(f, "bnt_bornes_Click")
            Assert.Equal(2, Candidats(f).Count)
            Assert.Equal("SY", Ligne(f)("nom"))
            ' Choice 1 enables b2 for a range; 4 to 12 keeps the averages 5 and 10.
            choix.SelectedIndex = 1
            Assert.True(Boite(f, "b2").Enabled)
            Boite(f, "b1").Text = "4" : Boite(f, "b2").Text = "12"
            Cliquer(f, "bnt_bornes_Click")
            Assert.Equal(2, Candidats(f).Count)
            Cliquer(f, "fermer_borne_Click")
            Assert.False(Donnees.Controle(Of Panel)(f, "borne_Panel").Visible)
        End Using
    End Sub

    <Fact>
    Public Sub Regle_note_au_dessus_du_bareme_garde_le_curseur()
        Using d As New Donnees()
            Dim f = Ecrits(d)
            ' CALCUL is on 10, so 12 is over the scale. After the LostFocus handler the cursor
            ' stays in N2TextBox with the text kept, while 9 lets focus move on.
            Saisir(f, "N2TextBox", "12")
            Donnees.Appeler(f, "N1TextBox_LostFocus", Boite(f, "N2TextBox"), EventArgs.Empty)
            Assert.Same(Boite(f, "N2TextBox"), f.ActiveControl)
            Assert.Equal("12", Boite(f, "N2TextBox").Text)
            Saisir(f, "N2TextBox", "9")
            Donnees.Appeler(f, "N1TextBox_LostFocus", Boite(f, "N2TextBox"), EventArgs.Empty)
            Assert.NotSame(Boite(f, "N2TextBox"), f.ActiveControl)
        End Using
    End Sub

    <Fact>
    Public Sub Regle_EPS_inapte_vaut_zero_et_se_verrouille()
        Using d As New Donnees()
            Dim f = Ecrits(d)
            ' Position 2 is SY, who is INAPTE for EPS, so the EPS mark shows 0 and its box is
            ' disabled. Back on an APTE candidate the box is enabled again.
            Candidats(f).Position = 2
            Assert.Equal("0", Boite(f, "N6TextBox").Text)
            Assert.False(Boite(f, "N6TextBox").Enabled)
            Candidats(f).Position = 0
            Assert.True(Boite(f, "N6TextBox").Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub Regle_enregistrer_et_charger_selon_l_etape_et_le_niveau()
        Using d As New Donnees()
            Dim f = Ecrits(d, 5)
            ' At stage 5 the written marks load no candidate.
            Assert.Equal(0, Candidats(f).Count)
            f.Close()
            f = Ecrits(Application.OpenForms.OfType(Of F_interface)().Single())
            ' mon_level is shared state. Set to 4 and applied by rerunning the Activated handler,
            ' it keeps the save from writing n1; Finally resets it.
            mon_level = 4
            Try
                Cliquer(f, "frm_ecrits_Activated")
                Saisir(f, "N1TextBox", "15")
                Cliquer(f, "EnregistrerToolStripMenuItem_Click")
                Assert.Equal("", d.Sql(Archive, "SELECT n1 FROM candidat WHERE N_ordre = 1"))
            Finally
                mon_level = 0
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub O1_O3_O6_Charger_trouver_saisir_et_enregistrer_les_notes_orales()
        Using d As New Donnees()
            ' Loading NOTES ORALES here takes all three candidates of the centre, with no range
            ' typed.
            Cliquer(Principale(d), "m_notes_orales_Click")
            Dim f = Application.OpenForms.OfType(Of F_orales)().Single()
            Cliquer(f, "ChargementToolStripMenuItem_Click")
            Assert.Equal(3, Candidats(f).Count)
            ' A search by number 2 finds FALL. LECTURE is on 10 with coef 1, so 8 gives t1 8 and
            ' is saved to column [2n1] with login ADMIN.
            Donnees.Controle(Of ToolStripTextBox)(f, "nom_numero").Text = "2"
            Donnees.Controle(Of ToolStripButton)(f, "bnt_r_inscrit").PerformClick()
            Assert.Equal("FALL", Ligne(f)("nom"))
            Saisir(f, "_2n1TextBox", "8")
            Assert.Equal("8", Boite(f, "t1TextBox").Text)
            Cliquer(f, "EnregistrerToolStripMenuItem_Click")
            Assert.Equal("8.0|ADMIN", d.Sql(Archive, "SELECT [2n1], login FROM candidat WHERE N_ordre = 2"))
        End Using
    End Sub
    Private Shared Function Orales(p As F_interface) As F_orales
        Cliquer(p, "m_notes_orales_Click")
        Dim f = Application.OpenForms.OfType(Of F_orales)().Single()
        Cliquer(f, "ChargementToolStripMenuItem_Click")
        Return f
    End Function

    <Fact>
    Public Sub O2_Changer_de_centre_puis_d_etablissement()
        Using d As New Donnees()
            Dim p = Principale(d)
            d.Sql(Archive, "INSERT INTO etablissement (N_etablissement, nom, N_centre) VALUES (5001, 'ECOLE X', 101); UPDATE candidat SET N_etablissement = 5001 WHERE N_ordre = 2")
            Dim f = Orales(p)
            Dim centres = Donnees.Controle(Of ComboBox)(f, "CentreComboBox")
            ' Setting SelectedValue alone does not reload; the DropDownClosed handler is called as
            ' closing the list would call it.
            centres.SelectedValue = 101
            Donnees.Appeler(f, "CentreComboBox_DropDownClosed", centres, EventArgs.Empty)
            Assert.Equal(3, Candidats(f).Count)
            Dim ecoles = Donnees.Controle(Of ComboBox)(f, "ComboBox1")
            ' The D suffix makes a Decimal. SelectedValue is matched with Object.Equals, under
            ' which a boxed Integer 5001 never equals a boxed Decimal, so the literal's type must
            ' match the bound values.
            ecoles.SelectedValue = 5001D
            Donnees.Appeler(f, "ComboBox1_DropDownClosed", ecoles, EventArgs.Empty)
            Assert.Equal(1, Candidats(f).Count)
            Assert.Equal("FALL", Ligne(f)("nom"))
            ' A load by the school chosen elsewhere is made once.
            numEtab = 5001D
            ' With numEtab 5001 this load gives only FALL, and the load after it gives all three
            ' again.
            Cliquer(f, "ChargementToolStripMenuItem_Click")
            Assert.Equal(1, Candidats(f).Count)
            Cliquer(f, "ChargementToolStripMenuItem_Click")
            Assert.Equal(3, Candidats(f).Count)
        End Using
    End Sub

    <Fact>
    Public Sub O4_O5_O7_O8_Candidat_suivant_absent_recalcul_des_totaux_et_copie()
        Using d As New Donnees()
            Dim p = Principale(d)
            ' Every candidate gets n1 10, n2 5 and oral mark 4 before the form loads.
            d.Sql(Archive, "UPDATE candidat SET n1 = 10, n2 = 5, [2n1] = 4")
            Dim f = Orales(p)
            Boite(f, "Total2TextBox").Focus()
            ' Enter in the last total box moves to the next candidate, position 1, who is then
            ' marked absent.
            Touche(f, "Total2TextBox_KeyDown", "Total2TextBox", Keys.Enter)
            Assert.Equal(1, Candidats(f).Position)
            Cliquer(f, "AbsenteToolStripMenuItem_Click")
            Assert.Equal("ABSENT(E)", d.Sql(Archive, "SELECT etat FROM candidat WHERE N_ordre = 2"))
            ' ToolStripButton2 recalculates all three candidates. The single DISTINCT row expected
            ' is total1 15 (10 + 5), oral 4, total2 19 (15 + 4), total_6eme 15 and n7 0.
            Donnees.Controle(Of ToolStripButton)(f, "ToolStripButton2").PerformClick()
            Assert.Equal("3 candidats traités", Donnees.Controle(Of ToolStripLabel)(f, "ToolStripLabel1").Text)
            Assert.Equal("15.0|4.0|19.0|15.0|0.0", d.Sql(Archive, "SELECT DISTINCT total1, oral, total2, total_6eme, n7 FROM candidat"))
            Donnees.Controle(Of DataGridView)(f, "CandidatDataGridView").SelectAll()
            Cliquer(f, "CandidatDataGridView_Click")
            Cliquer(f, "CopierToolStripMenuItem_Click")
            Assert.Contains("FALL", Clipboard.GetText())
        End Using
    End Sub

    <Fact>
    Public Sub Regle_les_notes_orales_s_enregistrent_a_l_etape_4_seulement()
        Using d As New Donnees()
            Dim f = Orales(Principale(d, 6))
            ' At stage 6 the oral save button is disabled, and the typed 8 never reaches [2n1].
            Assert.False(Donnees.Controle(Of ToolStripButton)(f, "CandidatBindingNavigatorSaveItem").Enabled)
            Candidats(f).Position = 0
            Saisir(f, "_2n1TextBox", "8")
            Cliquer(f, "EnregistrerToolStripMenuItem_Click")
            Assert.Equal("", d.Sql(Archive, "SELECT [2n1] FROM candidat WHERE N_ordre = 1"))
        End Using
    End Sub

    <Fact>
    Public Sub BFEM_notes_orales_ouvre_les_notes_du_premier_groupe()
        Using d As New Donnees()
            ' For a BFEM exam the oral menu opens F_ecrits titled NOTES 1ER GROUPE, not F_orales.
            Cliquer(Donnees.Principale("BFEM"), "m_notes_orales_Click")
            Assert.Equal("NOTES 1ER GROUPE", Application.OpenForms.OfType(Of F_ecrits)().Single().Text)
        End Using
    End Sub
End Class
