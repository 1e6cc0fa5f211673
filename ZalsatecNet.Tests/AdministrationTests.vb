''' <summary>ADMINISTRER and PARAMETRER EXAMEN, opened from the main window's menus as a user opens them.</summary>
Public Class AdministrationTests

    ''' <summary>
    ''' Read once, when the class is first used, so every test and every SQL check in the class uses
    ''' the same local year, even if a test runs across midnight on the last day of a year.
    ''' </summary>
    Private Shared ReadOnly Annee As Integer = Date.Now.Year

    ''' <summary>Types into a box or picks in a list, then leaves it with Tab, which validates it.</summary>
    Private Shared Sub Saisir(f As Form, nom As String, valeur As Object)
        Dim c = Donnees.Controle(Of Control)(f, nom)
        c.Focus()
        If TypeOf c Is ComboBox AndAlso Not TypeOf valeur Is String Then CType(c, ComboBox).SelectedValue = valeur Else c.Text = CStr(valeur)
        ' Moves forward to the next tab stop, nested and wrapping. Focus leaving the control is
        ' what runs its Leave and validation, so the value reaches the form's binding only after
        ' this line.
        f.SelectNextControl(c, True, True, True, True)
    End Sub

    ''' <summary>Clicks a cell of a grid (line -1: its header): it becomes the current cell, then its content is clicked.</summary>
    Private Shared Sub Cellule(f As Form, grille As String, ligne As Integer, colonne As Integer, Optional gestionnaire As String = Nothing)
        Dim g = Donnees.Controle(Of DataGridView)(f, grille)
        If ligne >= 0 Then g.CurrentCell = g.Rows(ligne).Cells(colonne)
        ' The event args are built as (column, row), the reverse of this helper's parameter order.
        ' The grid itself is passed as the sender.
        If gestionnaire IsNot Nothing Then Donnees.Appeler(f, gestionnaire, g, New DataGridViewCellEventArgs(colonne, ligne))
    End Sub

    ''' <summary>Clicks a cell of a grid and types into its editing box, leaving it there.</summary>
    Private Shared Sub Taper(g As DataGridView, ligne As Integer, colonne As Integer, texte As String)
        ' BeginEdit(True) opens the cell's editor with its text selected. EditingControl exists
        ' only while that edit is open. The typed text is not yet in the cell's value. It is
        ' committed when the edit ends later, for example when the next Taper moves the current
        ' cell, or when the form handles a save.
        g.CurrentCell = g.Rows(ligne).Cells(colonne)
        g.BeginEdit(True)
        g.EditingControl.Text = texte
    End Sub

    ''' <summary>DEMARRER and the password: the main window reads the session's stage.</summary>
    Private Shared Sub Demarrer(f As F_interface)
        ' The password is typed after the start click, so the main window must already be waiting
        ' for it. Tests then read etape_exam to see which stage the session loaded.
        Cliquer(f, "bnt_demarrer_Click")
        Donnees.Controle(Of TextBox)(f, "txt_verrou").Text = "admin"
    End Sub

    ''' <summary>ADMINISTRER from the main window, unlocked with the code of the hour.</summary>
    Private Shared Function Administrer() As F_administrer
        Cliquer(Donnees.Principale(), "m_administrer_Click")
        ' Single() requires exactly one open administration window. It throws if the menu click
        ' opened none, or if an earlier one is still open.
        Dim a = Application.OpenForms.OfType(Of F_administrer)().Single()
        ' The unlock code is the prefix followed by the UTC minute and then the UTC hour, with no
        ' padding. At 09:05 UTC it gives the prefix plus "59". A test that runs over a minute
        ' boundary between this line and the form's own check can compute a different code.
        Donnees.Controle(Of TextBox)(a, "mon_code").Text = "ADMIN_CODE_PREFIX" & Date.UtcNow.Minute & Date.UtcNow.Hour
        Return a
    End Function

    ''' <summary>The login, with a user chosen; Connecter then logs in on an exam and a year.</summary>
    Private Shared Function Login(utilisateur As String) As F_loginForm
        ' Every open form is disposed first, so the Single() lookups in Connecter and in the tests
        ' find only windows from this login. ToList takes a copy because disposing a form removes
        ' it from OpenForms while the loop runs.
        For Each f In Application.OpenForms.Cast(Of Form)().ToList()
            f.Dispose()
        Next
        Dim l As New F_loginForm()
        l.Show()
        Dim utilisateurs = Donnees.Controle(Of ComboBox)(l, "UtilisateurComboBox")
        ' FindStringExact returns -1 for an unknown user. That leaves the list with no selection,
        ' rather than throwing.
        utilisateurs.SelectedIndex = utilisateurs.FindStringExact(utilisateur)
        Return l
    End Function

    Private Shared Function Connecter(l As F_loginForm, examen As String, an As Integer, mot_passe As String) As F_interface
        ' Precondition: the login list must already offer the exam, or SelectedIndex becomes -1.
        ' A2 relies on this when it checks which exams a user is offered.
        Dim examens = Donnees.Controle(Of ComboBox)(l, "comboBox_examen")
        examens.SelectedIndex = examens.FindStringExact(examen)
        Donnees.Controle(Of ComboBox)(l, "anneeTextBox").Text = CStr(an)
        Donnees.Controle(Of TextBox)(l, "Mot_passeTextBox").Text = mot_passe
        Donnees.Appeler(l, "connecter")
        ' The message queue is pumped after the connect handler runs, so the main window it opened
        ' is in place before OpenForms is searched.
        Application.DoEvents()
        Return Application.OpenForms.OfType(Of F_interface)().Single()
    End Function

    ''' <summary>A new user with a level, a decider, a stage and the limitation offered.</summary>
    Private Shared Sub Nouvel_utilisateur(a As F_administrer, nom As String, mot_passe As String)
        ' Order matters: a new record is added first, so the following inputs fill that record
        ' rather than the selected one. The limitation is then opened and validated, which is how
        ' A1 finds "*" stored for the user.
        Cliquer(a, "BindingNavigatorAddNewItem_Click")
        Saisir(a, "UtilisateurTextBox", nom)
        Saisir(a, "Mot_passeTextBox", mot_passe)
        Saisir(a, "level_ComboBox", 1)
        Saisir(a, "x_deciduer", 1)
        Saisir(a, "etat_ComboBox", "1")
        Cliquer(a, "bnt_limitation_Click")
        Cliquer(a, "bnt_valider_limitation_Click")
    End Sub

    <Fact>
    Public Sub A0_Le_code_de_l_heure_deverrouille_l_administration_un_autre_non()
        Using d As New Donnees()
            ' The administration window is opened without Administrer, so the wrong code can be
            ' tried first.
            Cliquer(Donnees.Principale(), "m_administrer_Click")
            Dim a = Application.OpenForms.OfType(Of F_administrer)().Single()
            Dim code = Donnees.Controle(Of TextBox)(a, "mon_code")
            ' "0000" can never match the code of the hour. Minute and hour are written without
            ' padding, so at 00:00 UTC the real code ends in "00".
            code.Text = "ADMIN_CODE_PREFIX0000"
            Assert.False(Donnees.Controle(Of Panel)(a, "Panel_administrer").Visible)
            ' With a wrong code the form must not only hide its panel: the user table must not
            ' even be loaded into the dataset.
            Assert.Equal(0, Donnees.Controle(Of modelDataSet)(a, "ModelDataSet").utilisateur.Count)
            code.Text = "ADMIN_CODE_PREFIX" & Date.UtcNow.Minute & Date.UtcNow.Hour
            Assert.True(Donnees.Controle(Of Panel)(a, "Panel_administrer").Visible)
            Assert.False(Donnees.Controle(Of Panel)(a, "Panel_code").Visible)
            ' The right code must load the users with ADMIN on the first grid row. Later tests
            ' rely on that when they treat row 1 as the next user and id 2 as the next id.
            Assert.Equal("ADMIN", Donnees.Controle(Of DataGridView)(a, "UtilisateurDataGridView").Rows(0).Cells(0).Value)
        End Using
    End Sub

    <Fact>
    Public Sub A1_Un_utilisateur_ajoute_puis_modifie_s_enregistre_et_se_recharge()
        Using d As New Donnees()
            Dim a = Administrer()
            Nouvel_utilisateur(a, "AMY", "amy")
            Saisir(a, "NomTextBox", "NDIAYE")
            Cliquer(a, "UtilisateurBindingNavigatorSaveItem_Click")
            ' The expected strings join columns with "|" and rows with line feeds. AMY takes id 2
            ' because ADMIN holds id 1. Level 1 and decider 1 come from Nouvel_utilisateur, and
            ' "*" comes from validating the limitation.
            Assert.Equal("2|AMY|amy|1|*|1|NDIAYE", d.Sql("model/route.ana", "SELECT id, utilisateur, mot_passe, userLevel, limitation, id_decideur, nom FROM utilisateur WHERE id > 1"))

            ' Row 1 is AMY, just below ADMIN. Clicking its content must put the form on that user,
            ' so the next name edit changes AMY and not ADMIN.
            Cellule(a, "UtilisateurDataGridView", 1, 0, "UtilisateurDataGridView_CellContentClick")
            Saisir(a, "NomTextBox", "SALL")
            Cliquer(a, "UtilisateurBindingNavigatorSaveItem_Click")
            ' The refresh reloads the dataset, so the next assertion shows that the change
            ' survived a reload, not only that it stayed in memory.
            Cliquer(a, "actualiser_Click")
            Assert.Equal("SALL", Donnees.Controle(Of modelDataSet)(a, "ModelDataSet").utilisateur.FindByid(2).nom)
            Assert.Equal("AMY|SALL", d.Sql("model/route.ana", "SELECT utilisateur, nom FROM utilisateur WHERE id = 2"))
        End Using
    End Sub

    <Fact>
    Public Sub A1d_Supprimer_un_utilisateur_retire_aussi_ses_examens()
        Using d As New Donnees()
            ' The user and one exam are seeded straight into the file. This lets the test show
            ' that deleting the user also removes exam rows the form never edited.
            d.Sql("model/route.ana", "INSERT INTO utilisateur (id, utilisateur, mot_passe, userLevel, limitation, id_decideur) VALUES (2, 'AWA', 'x', 1, '*', 1); INSERT INTO examen (id_user, examen, type_examen) VALUES (2, 'CFEE', 'SIMPLE')")
            Dim a = Administrer()
            ' No handler is called here: only the current row moves to AWA, so that the delete
            ' button acts on it.
            Cellule(a, "UtilisateurDataGridView", 1, 0)
            Cliquer(a, "BindingNavigatorDeleteItem_Click")
            Cliquer(a, "UtilisateurBindingNavigatorSaveItem_Click")
            Assert.Equal("ADMIN", d.Sql("model/route.ana", "SELECT utilisateur FROM utilisateur"))
            Assert.Equal("0", d.Sql("model/route.ana", "SELECT COUNT(*) FROM examen WHERE id_user = 2"))
        End Using
    End Sub

    <Fact>
    Public Sub A2_Les_examens_accordes_et_retires_a_un_nouvel_utilisateur_sont_ceux_que_le_login_propose()
        Using d As New Donnees()
            Dim a = Administrer()
            Nouvel_utilisateur(a, "AMY", "amy")
            Dim examens = Donnees.Controle(Of DataGridView)(a, "examen_DataGridView")
            Dim acces = Donnees.Controle(Of BindingSource)(a, "ExamenBindingSource")
            For Each examen In {"BAC", "CFEE"}
                ' The header click in column 0 adds an exam line. The new line is always the last
                ' one in the binding source, which is why its index is Count - 1.
                Cellule(a, "examen_DataGridView", -1, 0, "examen_DataGridView_CellContentClick")
                Cellule(a, "examen_DataGridView", acces.Count - 1, 1)
                examens.CurrentCell.Value = examen
                ' Moving the current cell to column 2 commits the typed exam. The expected type,
                ' "A JURY" for BAC and "SIMPLE" for CFEE, is never typed, so it must be filled in
                ' by the form.
                Cellule(a, "examen_DataGridView", acces.Count - 1, 2)
            Next
            Cliquer(a, "UtilisateurBindingNavigatorSaveItem_Click")
            Assert.Equal("BAC|A JURY" & vbLf & "CFEE|SIMPLE", d.Sql("model/route.ana", "SELECT examen, type_examen FROM examen WHERE id_user = 2 ORDER BY examen"))

            ' Row 0 is BAC, the first exam added. Removing it and saving must leave only CFEE, and
            ' the login list must then offer exactly that.
            Cellule(a, "examen_DataGridView", 0, 1)
            Cliquer(a, "SupprimerToolStripMenuItem1_Click")
            Cliquer(a, "UtilisateurBindingNavigatorSaveItem_Click")
            ' Login disposes the administration window, so the check that follows uses only what
            ' was saved to the file.
            Dim l = Login("AMY")
            Assert.Equal({"CFEE"}, Donnees.Controle(Of ComboBox)(l, "comboBox_examen").Items.Cast(Of DataRowView)().Select(Function(r) r("examen")))
        End Using
    End Sub

    <Fact>
    Public Sub A3_A4_Le_catalogue_des_examens_et_les_niveaux_s_enregistrent()
        Using d As New Donnees()
            Dim a = Administrer()
            ' The first click on the parameters button shows the catalogue. The second click,
            ' after the edits, is the one that must save, since the check that follows reads the
            ' file.
            Cliquer(a, "bnt_parametres_Click")
            Cellule(a, "Liste_examenDataGridView", 0, 0, "Liste_examenDataGridView_CellContentClick")
            Dim catalogue = Donnees.Controle(Of DataGridView)(a, "Liste_examenDataGridView")
            Cellule(a, "Liste_examenDataGridView", catalogue.Rows.Count - 1, 1)
            catalogue.CurrentCell.Value = "CEPE"
            catalogue.CurrentRow.Cells(2).Value = "SIMPLE"
            ' The score is stored as a real number, so SQLite gives back "200.0".
            catalogue.CurrentRow.Cells(3).Value = 200
            Cliquer(a, "bnt_parametres_Click")
            ' The exam catalogue is kept in model/log.ana, while users, levels and exams granted
            ' to users are in model/route.ana.
            Assert.Equal("CEPE|SIMPLE|200.0", d.Sql("model/log.ana", "SELECT Examen, type, total_points FROM liste_examen WHERE Examen = 'CEPE'"))

            Cliquer(a, "bnt_level_Click")
            Dim niveaux = Donnees.Controle(Of DataGridView)(a, "level_DataGridView")
            ' The last row is the grid's row for new entries. Setting its value creates level 2
            ' after the two levels that are already there, 0 and 1.
            Cellule(a, "level_DataGridView", niveaux.Rows.Count - 1, 0)
            niveaux.CurrentCell.Value = 2
            niveaux.CurrentRow.Cells(1).Value = "SUPERVISEUR"
            Cliquer(a, "bnt_level_Click")
            Assert.Equal("0|ADMINISTRATEUR" & vbLf & "1|UTILISATEUR" & vbLf & "2|SUPERVISEUR", d.Sql("model/route.ana", "SELECT * FROM userlevel ORDER BY niveau"))
        End Using
    End Sub

    <Fact>
    Public Sub A3_Les_examens_ajoutes_au_catalogue_et_enregistres_ne_laissent_pas_de_ligne_vide()
        Using d As New Donnees()
            Dim a = Administrer()
            Dim catalogue = Donnees.Controle(Of DataGridView)(a, "Liste_examenDataGridView")
            ' The first click shows the catalogue. The grid was looked up before that, so it is
            ' the same control object throughout.
            Cliquer(a, "bnt_parametres_Click")
            For Each examen In {"CEPE", "DEF"}
                Cellule(a, "Liste_examenDataGridView", 0, 0, "Liste_examenDataGridView_CellContentClick")
                ' Each new exam is left in the editing box. The next header click, or the save,
                ' has to commit it without losing it.
                Taper(catalogue, catalogue.Rows.Count - 1, 1, examen)
            Next
            ' Several more clicks, whatever each one toggles, must not leave an empty row behind:
            ' the grid stays at 8 rows, and only the two typed exams are stored.
            For Each clic In {1, 2, 3}
                Cliquer(a, "bnt_parametres_Click")
            Next
            Assert.Equal(8, catalogue.Rows.Count)
            Assert.Equal("CEPE" & vbLf & "DEF", d.Sql("model/log.ana", "SELECT Examen FROM liste_examen WHERE Examen IN ('CEPE', 'DEF') ORDER BY Examen"))
        End Using
    End Sub

    <Fact>
    Public Sub A4_Deux_niveaux_tapes_a_la_suite_s_enregistrent()
        Using d As New Donnees()
            Dim a = Administrer()
            Cliquer(a, "bnt_level_Click")
            Dim niveaux = Donnees.Controle(Of DataGridView)(a, "level_DataGridView")
            ' Row 1 is made current first, so the first Taper moves away from it to the new-entry
            ' row.
            Cellule(a, "level_DataGridView", 1, 0)
            For Each niveau In {"2|SUPERVISEUR", "3|OPERATEUR"}
                ' The number goes into the last row. The name then goes into the same row, which
                ' CurrentRow.Index gives once the new row exists. Moving to the name cell commits
                ' the number.
                Taper(niveaux, niveaux.Rows.Count - 1, 0, niveau.Split("|"c)(0))
                Taper(niveaux, niveaux.CurrentRow.Index, 1, niveau.Split("|"c)(1))
            Next
            ' The last name is still in the editing box when this click saves, so the save has to
            ' commit the open edit.
            Cliquer(a, "bnt_level_Click")
            Assert.Equal("2|SUPERVISEUR" & vbLf & "3|OPERATEUR", d.Sql("model/route.ana", "SELECT * FROM userlevel WHERE niveau > 1 ORDER BY niveau"))
        End Using
    End Sub

    <Fact>
    Public Sub A5_L_etape_choisie_est_celle_de_la_prochaine_connexion()
        Using d As New Donnees()
            Dim f = Donnees.Principale()
            ' The start on the bundled main window loads stage 1. That is the baseline before the
            ' administrator changes it.
            Demarrer(f)
            Assert.Equal(1, etape_exam)
            Cliquer(f, "m_administrer_Click")
            Dim a = Application.OpenForms.OfType(Of F_administrer)().Single()
            Donnees.Controle(Of TextBox)(a, "mon_code").Text = "ADMIN_CODE_PREFIX" & Date.UtcNow.Minute & Date.UtcNow.Hour
            Donnees.Controle(Of ComboBox)(a, "etat_ComboBox").Text = "4"
            Cliquer(a, "bnt_etape_Click")
            ' The stage is stored per user, exam and year, here ADMIN (id 1), CFEE and the current
            ' year.
            Assert.Equal("4", d.Sql("model/route.ana", "SELECT etape FROM etape WHERE id_user = 1 AND examen = 'CFEE' AND annee = " & Annee))

            ' A fresh login and start must read the stored stage 4, not keep the earlier 1.
            Demarrer(Connecter(Login("ADMIN"), "CFEE", Annee, "admin"))
            Assert.Equal(4, etape_exam)
        End Using
    End Sub

    <Fact>
    Public Sub A6_Creer_un_examen_copie_le_modele_une_fois_puis_on_s_y_connecte()
        Using d As New Donnees()
            Dim a = Administrer()
            Dim examens = Donnees.Controle(Of DataGridView)(a, "examen_DataGridView")
            ' The BAC row is found by the exam name in column 1, not by position. That keeps the
            ' test independent of the order of the grid's rows.
            Cellule(a, "examen_DataGridView", examens.Rows.Cast(Of DataGridViewRow)().First(Function(r) CStr(r.Cells(1).Value) = "BAC").Index, 1)
            Cliquer(a, "combo_annee_Click")
            Donnees.Controle(Of ToolStripComboBox)(a, "combo_annee").SelectedItem = CStr(Annee + 1)
            ' The box is answered Yes before the click, and question() then returns the text of
            ' the box that was shown.
            Dim question = Donnees.Repondre(DialogResult.Yes)
            Cliquer(a, "bnt_creer_Click")
            Assert.Equal("Voulez vous réellement créer BAC ?", question())
            ' Creating BAC for next year must produce the archive file named from the exam and the
            ' year, for example BAC plus the year after this one plus ".ana".
            Assert.True(File.Exists(d.Fichier("archives/BAC" & (Annee + 1) & ".ana")))
            Assert.Equal("BAC est créé avec succés", Donnees.Controle(Of ToolStripLabel)(a, "ToolStripLabel1").Text)

            ' A marker row is written into the new archive. If a second creation copied the model
            ' file again, the marker would be gone.
            d.Sql("archives/BAC" & (Annee + 1) & ".ana", "INSERT INTO centre (N_centre, c4) VALUES (1, 'DEJA LA')")
            ' Two boxes are answered in turn, Yes to the confirmation and OK to the notice. The
            ' last text returned must say the archive already exists.
            Dim textes = Donnees.RepondreEnSuite(DialogResult.Yes, DialogResult.OK)
            Cliquer(a, "bnt_creer_Click")
            Assert.Equal("BAC" & (Annee + 1) & " existe...", textes().Last())
            Assert.Equal("DEJA LA", d.Sql("archives/BAC" & (Annee + 1) & ".ana", "SELECT c4 FROM centre"))

            Connecter(Login("ADMIN"), "BAC", Annee + 1, "admin")
            ' Logging in on the new exam and year must make cnn contain that archive's path.
            Assert.Contains("\archives\BAC" & (Annee + 1) & ".ana", cnn)
        End Using
    End Sub

    ''' <summary>PARAMETRER EXAMEN from the main window, loaded with Charger.</summary>
    Private Shared Function Parametrer() As F_parametres
        Cliquer(Donnees.Principale(), "m_parametre_examen_Click")
        Dim p = Application.OpenForms.OfType(Of F_parametres)().Single()
        ' Loading must run before any test step, because it is what prepares the archive's header
        ' row and session row.
        Cliquer(p, "ToolStripButton2_Click")
        Return p
    End Function

    <Fact>
    Public Sub P1_Charger_cree_l_entete_et_la_seule_ligne_de_session()
        Using d As New Donnees()
            Dim archive = "archives/CFEE" & Annee & ".ana"
            ' Two stale session rows are seeded. Loading must empty the table and keep only one
            ' session row, in memory.
            d.Sql(archive, "INSERT INTO autre_par_ep (examen) VALUES ('X'), ('Y')")
            Dim p = Parametrer()
            Assert.Equal("CFEE", d.Sql(archive, "SELECT examen FROM entete_note"))
            ' The file has no session row after loading. The single row exists only in the binding
            ' source until a save writes it, as P2 checks.
            Assert.Equal("0", d.Sql(archive, "SELECT COUNT(*) FROM autre_par_ep"))
            Dim session = Donnees.Controle(Of BindingSource)(p, "Autre_par_epBindingSource")
            Assert.Equal(1, session.Count)
            Assert.Equal({"CFEE", CStr(Annee)}, {session.Current("examen"), CStr(session.Current("annee"))})
            Assert.True(Donnees.Controle(Of ToolStripMenuItem)(p, "EnregistrerToolStripMenuItem").Enabled)
            ' Opening the parameters must write one AFFICHER entry to the user log, and no other
            ' entry for that interface.
            Assert.Equal("AFFICHER", d.Sql("model/log.ana", "SELECT action FROM log_utilisateur WHERE interface LIKE 'PARAM%'"))
        End Using
    End Sub

    <Fact>
    Public Sub P2_Les_matieres_et_coefficients_s_enregistrent_et_font_l_entete_des_notes()
        Using d As New Donnees()
            Dim archive = "archives/CFEE" & Annee & ".ana"
            d.Sql(archive, "INSERT INTO centre (N_centre, c4) VALUES (1, 'CENTRE A')")
            Dim p = Parametrer()
            Dim ecrit = Donnees.Controle(Of DataGridView)(p, "EcritDataGridView")
            For Each matiere In {"FRANCAIS|3", "CALCUL|2"}
                ' The header click in column 3 adds a written subject and makes it the current
                ' row. The values are then set on that row, column 0 for the subject and column 1
                ' for the coefficient.
                Donnees.Appeler(p, "EcritDataGridView_CellContentClick", ecrit, New DataGridViewCellEventArgs(3, -1))
                Cellule(p, "EcritDataGridView", ecrit.CurrentRow.Index, 0)
                ecrit.CurrentCell.Value = matiere.Split("|"c)(0)
                ecrit.CurrentRow.Cells(1).Value = CDbl(matiere.Split("|"c)(1))
            Next
            Dim oral = Donnees.Controle(Of DataGridView)(p, "OralDataGridView")
            ' Orals are added by a header click in column 2 of their own grid. The new row is the
            ' last one.
            Donnees.Appeler(p, "OralDataGridView_CellContentClick", oral, New DataGridViewCellEventArgs(2, -1))
            Cellule(p, "OralDataGridView", oral.Rows.Count - 1, 0)
            oral.CurrentCell.Value = "LECTURE"
            oral.CurrentRow.Cells(1).Value = 1.0
            Cliquer(p, "EcritBindingNavigatorSaveItem_Click")

            ' The subjects keep the order they were entered in (N_ordre), and each gets the flag
            ' N, which is not typed here.
            Assert.Equal("FRANCAIS|3.0|N" & vbLf & "CALCUL|2.0|N", d.Sql(archive, "SELECT matiere, coef, saisie FROM ecrit ORDER BY N_ordre"))
            Assert.Equal("LECTURE|1.0", d.Sql(archive, "SELECT matiere, coef FROM oral"))
            ' The header row lays out written subjects as pairs e1/c1, e2/c2, and so on, with e3
            ' empty because only two were entered. The oral goes in pair 16. Coefficients appear
            ' there as "3", not "3.0".
            Assert.Equal("CFEE|FRANCAIS|3|CALCUL|2||LECTURE|1", d.Sql(archive, "SELECT examen, e1, c1, e2, c2, e3, e16, c16 FROM entete_note"))
            Assert.Equal("CFEE|" & Annee, d.Sql(archive, "SELECT examen, annee FROM autre_par_ep"))
            ' Saving also writes the exam and the year onto the centre rows that are already in
            ' the archive.
            Assert.Equal("CFEE|" & Annee, d.Sql(archive, "SELECT examen, annee FROM centre"))
        End Using
    End Sub

    <Fact>
    Public Sub P2_Les_listes_de_reference_ajoutees_a_la_suite_s_enregistrent()
        Using d As New Donnees()
            Dim p = Parametrer()
            ' Adds each value as a new row: a header click in the given column, then the value
            ' goes into column 0 of the row that became current.
            Dim ajouter = Sub(grille As String, gestionnaire As String, colonne As Integer, valeurs As String())
                              Dim g = Donnees.Controle(Of DataGridView)(p, grille)
                              For Each valeur In valeurs
                                  Donnees.Appeler(p, gestionnaire, g, New DataGridViewCellEventArgs(colonne, -1))
                                  Cellule(p, grille, g.CurrentRow.Index, 0)
                                  g.CurrentCell.Value = valeur
                              Next
                          End Sub
            ajouter("ef_DataGridView", "AutreDataGridView_CellContentClick", 1, {"DICTEE", "COUTURE", "DESSIN"})
            ajouter("CandidatureDataGridView", "CandidatureDataGridView_CellContentClick", 2, {"LIBRE", "OFFICIEL"})
            Cliquer(p, "EcritBindingNavigatorSaveItem_Click")
            ' Both reference lists are saved in model/log.ana. group_concat with a space separator
            ' gives each list on one line.
            Assert.Equal("DICTEE COUTURE DESSIN|LIBRE OFFICIEL", d.Sql("model/log.ana", "SELECT group_concat(epreuve, ' '), (SELECT group_concat(candidature, ' ') FROM candidature) FROM langues"))
        End Using
    End Sub

    <Fact>
    Public Sub P2_Un_jury_ajoute_prend_le_centre_courant_et_laisse_celui_de_sa_ligne()
        Using d As New Donnees()
            Dim archive = "archives/CFEE" & Annee & ".ana"
            ' The existing jury J21 belongs to centre 7, while the archive's only centre is 1.
            d.Sql(archive, "INSERT INTO centre (N_centre, c1, c2, c4) VALUES (1, 'DAKAR', 'PIKINE', 'CENTRE A'); INSERT INTO jury (N_centre, nom_jury) VALUES (7, 'J21')")
            Dim p = Parametrer()
            ' Clicking a jury's content adds a jury. The new one takes the current centre (1), and
            ' J21 must keep its centre 7.
            Cellule(p, "jury_DataGridView", 0, 1, "jury_DataGridView_CellContentClick")
            Dim jurys = Donnees.Controle(Of DataGridView)(p, "jury_DataGridView")
            jurys.CurrentRow.Cells(0).Value = "J99"
            Cliquer(p, "EcritBindingNavigatorSaveItem_Click")
            Assert.Equal("J21|7" & vbLf & "J99|1", d.Sql(archive, "SELECT nom_jury, N_centre FROM jury ORDER BY nom_jury"))
        End Using
    End Sub

    <Fact>
    Public Sub P2_Chaque_jury_ajoute_au_plus_se_tape_sur_la_derniere_ligne_et_s_enregistre()
        Using d As New Donnees()
            Dim archive = "archives/CFEE" & Annee & ".ana"
            d.Sql(archive, "INSERT INTO jury (N_centre, nom_jury) VALUES (7, 'J21')")
            Dim p = Parametrer()
            Dim jurys = Donnees.Controle(Of DataGridView)(p, "jury_DataGridView")
            For Each nom In {"J97", "J98", "J99"}
                ' Each click is made on the current row, which is the last jury added. The new
                ' name is then typed into the last row, so three clicks give J21 plus three rows.
                Cellule(p, "jury_DataGridView", jurys.CurrentRow.Index, 1, "jury_DataGridView_CellContentClick")
                Taper(jurys, jurys.Rows.Count - 1, 0, nom)
            Next
            Assert.Equal(4, jurys.Rows.Count)
            Cliquer(p, "EcritBindingNavigatorSaveItem_Click")
            Assert.Equal("J21" & vbLf & "J97" & vbLf & "J98" & vbLf & "J99", d.Sql(archive, "SELECT nom_jury FROM jury ORDER BY nom_jury"))
        End Using
    End Sub

    <Fact>
    Public Sub P2_Un_clic_sur_l_entete_plus_de_la_grille_vide_des_jurys_ajoute_un_jury()
        Using d As New Donnees()
            Dim p = Parametrer()
            Dim jurys = Donnees.Controle(Of DataGridView)(p, "jury_DataGridView")
            ' On an empty grid, a header click must create exactly one row, and that row must then
            ' accept typing.
            Entete(jurys, 1)
            Assert.Equal(1, jurys.Rows.Count)
            Taper(jurys, 0, 0, "J1")
            Cliquer(p, "EcritBindingNavigatorSaveItem_Click")
            Assert.Equal("J1", d.Sql("archives/CFEE" & Annee & ".ana", "SELECT nom_jury FROM jury"))
        End Using
    End Sub

    <Fact>
    Public Sub P2_Chaque_oral_ajoute_au_plus_se_tape_sur_la_derniere_ligne_et_s_enregistre()
        Using d As New Donnees()
            Dim p = Parametrer()
            Dim oraux = Donnees.Controle(Of DataGridView)(p, "OralDataGridView")
            For Each matiere In {"LECTURE", "RECITATION", "CHANT"}
                ' The header click comes before every oral. The count of 3 shows that each click
                ' adds exactly one row and no extra empty row.
                Cellule(p, "OralDataGridView", -1, 2, "OralDataGridView_CellContentClick")
                Taper(oraux, oraux.Rows.Count - 1, 0, matiere)
            Next
            Assert.Equal(3, oraux.Rows.Count)
            Cliquer(p, "EcritBindingNavigatorSaveItem_Click")
            ' The order stored in N_ordre must follow the order of typing.
            Assert.Equal("LECTURE" & vbLf & "RECITATION" & vbLf & "CHANT", d.Sql("archives/CFEE" & Annee & ".ana", "SELECT matiere FROM oral ORDER BY N_ordre"))
        End Using
    End Sub

    <Fact>
    Public Sub P2_Apres_ENREGISTRER_jurys_et_langues_restent_dans_leurs_grilles_et_se_corrigent()
        Using d As New Donnees()
            Dim p = Parametrer()
            Dim jurys = Donnees.Controle(Of DataGridView)(p, "jury_DataGridView")
            Cellule(p, "jury_DataGridView", -1, 1, "jury_DataGridView_CellContentClick")
            Taper(jurys, 0, 0, "A1")
            Dim langues = Donnees.Controle(Of DataGridView)(p, "ef_DataGridView")
            Cellule(p, "ef_DataGridView", -1, 1, "AutreDataGridView_CellContentClick")
            Taper(langues, 0, 0, "DICTEE")
            ' Saving must not drop the rows from their grids, nor add any. Each grid still has its
            ' single row afterwards.
            Cliquer(p, "EcritBindingNavigatorSaveItem_Click")
            Assert.Equal({1, 1}, {jurys.Rows.Count, langues.Rows.Count})
            Taper(jurys, 0, 0, "B1")
            ' Correcting the saved jury must update that row: the file holds only B1, not A1 as
            ' well.
            Cliquer(p, "EcritBindingNavigatorSaveItem_Click")
            Assert.Equal("B1", d.Sql("archives/CFEE" & Annee & ".ana", "SELECT nom_jury FROM jury"))
        End Using
    End Sub

    <Fact>
    Public Sub P3_Le_drapeau_S_ne_bascule_qu_apres_son_code()
        Using d As New Donnees()
            Dim archive = "archives/CFEE" & Annee & ".ana"
            d.Sql(archive, "INSERT INTO ecrit (matiere, coef, saisie) VALUES ('FRANCAIS', 3, 'N')")
            Dim p = Parametrer()
            Cliquer(p, "ParamétrerLaSaisieToolStripMenuItem_Click")
            Dim code = Donnees.Controle(Of TextBox)(p, "mon_code")
            ' A wrong code must leave the flag alone: clicking the flag cell with it keeps N in
            ' the file.
            code.Text = "ADMIN@X"
            Cellule(p, "EcritDataGridView", 0, 2, "EcritDataGridView_CellContentClick")
            Assert.Equal("N", d.Sql(archive, "SELECT saisie FROM ecrit"))
            ' The right code hides the code panel. From then on the same click writes O straight
            ' to the file, with no save.
            code.Text = "ADMIN@ADMIN"
            Assert.False(Donnees.Controle(Of Panel)(p, "Panel_code").Visible)
            Cellule(p, "EcritDataGridView", 0, 2, "EcritDataGridView_CellContentClick")
            Assert.Equal("O", d.Sql(archive, "SELECT saisie FROM ecrit"))
        End Using
    End Sub

End Class
