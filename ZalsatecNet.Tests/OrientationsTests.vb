Imports CrystalDecisions.CrystalReports.Engine

''' <summary>ORIENTER: the admitted candidates sent to the receiving CEMs and lycées, within their places.</summary>
Public Class OrientationsTests

    ''' <summary>
    ''' The current year's CFEE archive, which Orienter seeds and Orientations and the tests read
    ''' back. It is built once for the class, from the local date.
    ''' </summary>
    Private Shared ReadOnly Archive As String = "archives/CFEE" & Date.Now.Year & ".ana"

    ''' <summary>A click on a cell of a grid: its row becomes current, then the grid's handler runs.</summary>
    Private Shared Sub Cellule(f As Form, grille As String, colonne As Integer, ligne As Integer)
        Dim g = Donnees.Controle(Of DataGridView)(f, grille)
        ' The current row moves to ligne through column 2, whatever colonne is. The handler below
        ' then finds the clicked row as CurrentRow, while the column it acts on comes only from
        ' the event arguments.
        g.CurrentCell = g.Rows(ligne).Cells(2)
        ' The grid's CellContentClick handler is invoked by name with the grid as sender, and
        ' colonne selects its action. On the result grid, 0 orients the row; on the CEM grid, 3
        ' lists that CEM's candidates and 4 prints its list.
        Donnees.Appeler(f, grille & "_CellContentClick", g, New DataGridViewCellEventArgs(colonne, ligne))
    End Sub

    ''' <summary>The orientation of each candidate, in the archive.</summary>
    Private Shared Function Orientations(d As Donnees) As String
        ' The inner ORDER BY fixes the concatenation order, so position k of the space-separated
        ' string is candidate k. A 0 means not oriented; any other value is the N_ordre of the
        ' CEM. For example, "0 12 0 0 0" puts only candidate 2 in CEM 12.
        Return d.Sql(Archive, "SELECT group_concat(code_entete, ' ') FROM (SELECT code_entete FROM resultat ORDER BY N_inscrit)")
    End Function

    ''' <summary>
    ''' Four admitted candidates of ECOLE X and one of ECOLE Y, a CEM of 2 places and one of 5 (SQL run
    ''' after the seed); ORIENTER opened from the main window, at the stage given, and loaded on ECOLE X.
    ''' </summary>
    Private Shared Function Orienter(d As Donnees, Optional sql As String = "", Optional etape As Integer = -1) As F_orientations
        ' Every candidate starts at code_entete 0. sql is appended after the inserts so that its
        ' UPDATEs act on the seeded rows; for example, putting candidates 1 and 5 in CEM 11 fills
        ' its 2 places.
        d.Sql(Archive, "INSERT INTO centre (N_centre, c1, c2, c4) VALUES (101, 'DAKAR', 'DAKAR PLATEAU', 'CENTRE A');" &
              "INSERT INTO etablissement (N_etablissement, nom, N_centre, autre) VALUES (5001, 'ECOLE X', 101, 'PU'), (5002, 'ECOLE Y', 101, 'PU');" &
              "INSERT INTO base_cem (N_ordre, cem, nb_place) VALUES (11, 'CEM A', 2), (12, 'CEM B', 5);" &
              "INSERT INTO resultat (N_ordre, N_inscrit, centre, nom, prenom, N_etablissement, etablissement, autre, localite, Eo, resultat, code_entete) VALUES " &
              "(1, 1, 101, 'DIOP', 'AWA', 5001, 'ECOLE X', 'PU', 'DAKAR PLATEAU', 'FRANCAIS', 'Admis', 0)," &
              "(2, 2, 101, 'FALL', 'BABA', 5001, 'ECOLE X', 'PU', 'DAKAR PLATEAU', 'FRANCAIS', 'Admis', 0)," &
              "(3, 3, 101, 'NDIAYE', 'CODOU', 5001, 'ECOLE X', 'PU', 'DAKAR PLATEAU', 'FRANCAIS', 'Admis', 0)," &
              "(4, 4, 101, 'SARR', 'DEMBA', 5001, 'ECOLE X', 'PU', 'DAKAR PLATEAU', 'FRANCAIS', 'Admis', 0)," &
              "(5, 5, 101, 'GUEYE', 'EVA', 5002, 'ECOLE Y', 'PU', 'DAKAR PLATEAU', 'FRANCAIS', 'Admis', 0);" & sql)
        Dim p = Donnees.Principale()
        ' The default of -1 leaves the stage untouched. Any other value goes through a started,
        ' unlocked session.
        If etape >= 0 Then
            Cliquer(p, "bnt_demarrer_Click")
            Donnees.Controle(Of TextBox)(p, "txt_verrou").Text = "admin"
            ' The stage is written to model/route.ana before menu_etape runs, so the main window
            ' takes that stage.
            d.Sql("model/route.ana", "UPDATE etape SET etape = " & etape)
            Donnees.Appeler(p, "menu_etape")
        End If
        Cliquer(p, "m_orienter_Click")
        ' Single fails the test if ORIENTER opened no window or more than one.
        Dim f = Application.OpenForms.OfType(Of F_orientations)().Single()
        Dim ecoles = Donnees.Controle(Of ComboBox)(f, "x_etablissement")
        ' FindStringExact gives -1 when the school is missing, which would leave no school
        ' selected.
        ecoles.SelectedIndex = ecoles.FindStringExact("ECOLE X")
        ' After loading, the result grid shows candidates 1 to 4 of ECOLE X, and candidate 5 of
        ' ECOLE Y stays hidden.
        Cliquer(f, "charger_Click")
        Return f
    End Function

    <Fact>
    Public Sub J10_Un_cem_s_ajoute_au_numero_suivant_et_ses_places_s_enregistrent()
        Using d As New Donnees()
            Dim f = Orienter(d)
            ' Column 0 on the CEM grid makes a new row current, whose name and places the test
            ' then fills.
            Cellule(f, "CemDataGridView", 0, 0)
            Dim grille = Donnees.Controle(Of DataGridView)(f, "CemDataGridView")
            grille.CurrentRow.Cells(1).Value = "LYCEE C"
            grille.CurrentRow.Cells(2).Value = 30
            Cliquer(f, "bnt_enregistrer_Click")
            ' Sql joins columns with "|". The new CEM takes 13, one above the highest seeded
            ' N_ordre of 12.
            Assert.Equal("13|LYCEE C|30", d.Sql(Archive, "SELECT * FROM base_cem WHERE N_ordre = 13"))
        End Using
    End Sub

    <Fact>
    Public Sub J11_Un_candidat_s_oriente_vers_le_cem_choisi()
        Using d As New Donnees()
            ' Stage 9 is the stage at which orientations are saved, as the last test shows by
            ' contrast.
            Dim f = Orienter(d, etape:=9)
            ' Position 1 is the second seeded CEM, N_ordre 12, with 5 places.
            Source(f, "Base_cemBindingSource").Position = 1
            Cellule(f, "ResultatDataGridView", 0, 1)
            Assert.Equal("0 12 0 0 0", Orientations(d))
        End Using
    End Sub

    <Fact>
    Public Sub J11_Un_cem_plein_refuse_un_candidat_de_plus()
        Using d As New Donnees()
            ' CEM 11 stays at the current position 0, and candidates 1 and 5 fill its 2 places.
            ' Candidate 5 belongs to ECOLE Y, so places are counted over all schools, not only the
            ' one displayed.
            Dim f = Orienter(d, "UPDATE resultat SET code_entete = 11 WHERE N_ordre IN (1, 5)")
            ' This is armed before the click that raises the box; message() then gives the box's
            ' text.
            Dim message = Donnees.Repondre(DialogResult.OK)
            Cellule(f, "ResultatDataGridView", 0, 1)
            Assert.Equal("Le nombre maximun de places est atteint.", message())
            Assert.Equal("11 0 0 0 11", Orientations(d))
        End Using
    End Sub

    <Fact>
    Public Sub J12_Tous_les_candidats_affiches_s_orientent_s_il_y_a_de_la_place()
        Using d As New Donnees()
            Dim f = Orienter(d)
            Source(f, "Base_cemBindingSource").Position = 1
            Cliquer(f, "bnt_orienter_Click")
            ' Only the four displayed candidates of ECOLE X move; candidate 5 stays at 0.
            Assert.Equal("12 12 12 12 0", Orientations(d))
            ' Orienting keeps all four rows in the list.
            Assert.Equal(4, Source(f, "ResultatBindingSource").Count)
        End Using
    End Sub

    <Fact>
    Public Sub J12_L_orientation_en_masse_remplit_exactement_les_places_restantes_dans_l_ordre_affiche()
        Using d As New Donnees()
            ' Candidate 5 takes one of CEM 11's 2 places, leaving exactly one.
            Dim f = Orienter(d, "UPDATE resultat SET code_entete = 11 WHERE N_ordre = 5")
            Dim grille = Donnees.Controle(Of DataGridView)(f, "ResultatDataGridView")
            ' Sorting by name, descending, puts candidate 4 first. It takes the last place, and
            ' the next candidate raises the full message, so the display order decides who is
            ' oriented.
            grille.Sort(grille.Columns("NomDataGridViewTextBoxColumn"), ComponentModel.ListSortDirection.Descending)
            Dim message = Donnees.Repondre(DialogResult.OK)
            Cliquer(f, "bnt_orienter_Click")
            Assert.Equal("Le nombre maximun de places est atteint.", message())
            Assert.Equal("0 0 0 11 11", Orientations(d))
        End Using
    End Sub

    <Fact>
    Public Sub J13_Annuler_un_candidat_puis_une_ecole_puis_tout_l_examen()
        Using d As New Donnees()
            ' Candidates 1 and 2 go to CEM 11, and candidates 3 to 5 go to CEM 12.
            Dim f = Orienter(d, "UPDATE resultat SET code_entete = 11 WHERE N_ordre IN (1, 2); UPDATE resultat SET code_entete = 12 WHERE N_ordre > 2")
            ' This cancels only the current row 0, which is candidate 1.
            Cliquer(f, "AnnulerToolStripMenuItem_Click")
            Assert.Equal("0 11 12 12 12", Orientations(d))
            ' This cancels the whole loaded school: candidates 2 to 4 of ECOLE X reset, while
            ' candidate 5 of ECOLE Y keeps CEM 12.
            Cliquer(f, "ToolStripButton1_Click")
            Assert.Equal("0 0 0 0 12", Orientations(d))
            ' This resets every candidate of the exam.
            Cliquer(f, "bnt_initialiser_Click")
            Assert.Equal("0 0 0 0 0", Orientations(d))
        End Using
    End Sub

    ''' <summary>The candidates shown, by their numbers.</summary>
    Private Shared Function Affiches(f As Form) As String
        ' The order is the binding source's current order, so any filter or sort shows here
        ' directly.
        Return String.Join(" ", Source(f, "ResultatBindingSource").Cast(Of DataRowView)().Select(Function(r) r("N_ordre")))
    End Function

    <Fact>
    Public Sub J14_Parcourir_par_centre_ecole_cem_les_non_orientes_et_rechercher()
        Using d As New Donnees()
            ' Every row gets a birth date, a birthplace and a sex before opening, and candidates 2
            ' and 5 go to CEM 12.
            Dim f = Orienter(d, "UPDATE resultat SET ne = '01/01/2012', lieu = 'DAKAR', sexe = 'F'; UPDATE resultat SET code_entete = 12 WHERE N_ordre IN (2, 5)")
            Assert.Equal("1 2 3 4", Affiches(f))
            ' Closing the centre dropdown widens the list from the school to all of centre 101,
            ' which adds candidate 5.
            Donnees.Appeler(f, "x_centre_DropDownClosed", f, EventArgs.Empty)
            Assert.Equal("1 2 3 4 5", Affiches(f))
            Source(f, "Base_cemBindingSource").Position = 1
            ' Column 3 on CEM row 1 lists the candidates oriented to CEM 12, across both schools.
            Cellule(f, "CemDataGridView", 3, 1)
            Assert.Equal("2 5", Affiches(f))
            Cliquer(f, "LesNonOrientésToolStripMenuItem_Click")
            ' The non-oriented filter keeps 1, 3 and 4, since candidates 2 and 5 are in CEM 12.
            Assert.Equal("1 3 4", Affiches(f))
            Cliquer(f, "RechercherToolStripMenuItem_Click")
            Assert.Same(Donnees.Controle(Of TabPage)(f, "TabPage_rechercher"), Donnees.Controle(Of TabControl)(f, "TabControl_orientation").SelectedTab)
            ' The filter follows the text with no button click. The lower-case "nd" matches only
            ' candidate 3's surname, so case is ignored.
            Donnees.Controle(Of TextBox)(f, "r_nom").Text = "nd"
            Assert.Equal("3", Affiches(f))
            ' Browsing and searching wrote no orientation.
            Assert.Equal("0 12 0 0 12", Orientations(d))
        End Using
    End Sub

    ''' <summary>The viewer that opened, and the report it shows.</summary>
    Private Shared Function Visionneuse() As ReportDocument
        Dim v = Application.OpenForms.OfType(Of F_imprimer)().Single()
        ' The report comes from the viewer control's ReportSource and must be the same object as
        ' the shared monEtat.
        Dim etat = CType(Donnees.Controle(Of CrystalDecisions.Windows.Forms.CrystalReportViewer)(v, "CrystalReportViewer1").ReportSource, ReportDocument)
        Assert.Same(monEtat, etat)
        Assert.Equal(titre_etat, v.Text)
        ' The report must point to the current year's archive file.
        Assert.EndsWith("\zalsatec silver\archives\CFEE" & Date.Now.Year & ".ana", etat.ServerName)
        ' Closing the viewer and pumping messages removes it, so the next call finds exactly one
        ' F_imprimer for Single.
        v.Close()
        Application.DoEvents()
        Return etat
    End Function

    <Fact>
    Public Sub J15_Les_listes_d_orientation_et_l_avis_du_candidat_s_impriment()
        Using d As New Donnees()
            Dim f = Orienter(d, "UPDATE resultat SET code_entete = 12 WHERE N_ordre = 2")
            Cliquer(f, "bnt_imprimer_Click")
            Dim etat = Visionneuse()
            Assert.IsType(Of Etat_orientation)(etat)
            ' Printing from the toolbar selects every CEM and every oriented candidate.
            Assert.Equal("{base_cem.N_ordre}>0 and {resultat.code_entete}>0", etat.RecordSelectionFormula)
            ' Column 4 on CEM row 0 prints the list of CEM 11 only. The formula is compared
            ' exactly as built, with no space before "and".
            Cellule(f, "CemDataGridView", 4, 0)
            Assert.Equal("{base_cem.N_ordre}=11and {resultat.code_entete}=11", Visionneuse().RecordSelectionFormula)
            ' The notice of a candidate names his own CEM, whichever CEM is chosen.
            Cellule(f, "ResultatDataGridView", 1, 1)
            etat = Visionneuse()
            Assert.IsType(Of Etat_avis)(etat)
            Assert.Equal("{base_cem.N_ordre}=12and {resultat.n_ordre} like'2'", etat.RecordSelectionFormula)
            Dim message = Donnees.Repondre(DialogResult.OK)
            ' Candidate 1 is not oriented, so a message comes instead of a viewer.
            Cellule(f, "ResultatDataGridView", 1, 0)
            Assert.Equal("Le candidat n'est pas orienté.", message())
        End Using
    End Sub

    <Fact>
    Public Sub Hors_de_l_etape_9_une_orientation_ne_s_enregistre_pas()
        Using d As New Donnees()
            Dim f = Orienter(d, etape:=7)
            ' Outside stage 9, saving is disabled.
            Assert.False(Donnees.Controle(Of ToolStripButton)(f, "bnt_enregistrer").Enabled)
            Cellule(f, "ResultatDataGridView", 0, 0)
            Dim message = Donnees.Repondre(DialogResult.OK)
            Cliquer(f, "bnt_orienter_Click")
            ' At stage 7, both the row click and mass orientation leave the archive unchanged, and
            ' the button gives the full-places text even though CEM 11 has 2 free places.
            Assert.Equal("Le nombre maximun de places est atteint.", message())
            Assert.Equal("0 0 0 0 0", Orientations(d))
        End Using
    End Sub
End Class
