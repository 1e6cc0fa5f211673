''' <summary>The main window's own jobs, reached from its menus as a user reaches them.</summary>
Public Class FenetrePrincipaleTests

    ''' <summary>
    ''' Read once for the whole class. Archive names, backup names and stage rows are all built from
    ''' it, matching the login's default year.
    ''' </summary>
    Private Shared ReadOnly Annee As Integer = Date.Now.Year

    ''' <summary>
    ''' The Enabled state of the seven main panels, in a fixed order. All False means the menu is
    ''' locked and all True means it is open.
    ''' </summary>
    Private Shared Function Panneaux(f As F_interface) As Boolean()
        Return {"Panel_centre", "Panel_candidats", "Panel_notes", "Panel_resultats", "Panel_parametres", "Panel_outils", "Panel_preparation"}.Select(Function(p) Donnees.Controle(Of Panel)(f, p).Enabled).ToArray()
    End Function

    ''' <summary>DEMARRER then the password unlocks the menu, the session's stage is read; PAUSE locks it.</summary>
    Private Shared Sub Deverrouiller(f As F_interface)
        ' DEMARRER shows the lock box. Setting its text alone unlocks, so the password is checked
        ' as the text changes, with no button to press.
        Cliquer(f, "bnt_demarrer_Click")
        Donnees.Controle(Of TextBox)(f, "txt_verrou").Text = "admin"
    End Sub

    <Fact>
    Public Sub M1_Demarrer_et_pause_verrouillent_le_menu_et_l_inactivite_le_verrouille()
        Using d As New Donnees()
            Dim f = Donnees.Principale()
            Deverrouiller(f)
            Dim demarrer = Donnees.Controle(Of Label)(f, "bnt_demarrer")
            Assert.Equal("PAUSE", demarrer.Text)
            Cliquer(f, "bnt_demarrer_Click")
            Assert.Equal("DEMARRER", demarrer.Text)
            Assert.All(Panneaux(f), Sub(p) Assert.False(p))
            ' A single row comes back, so the login and the unlock wrote nothing to
            ' log_utilisateur; only the pause did.
            Assert.Equal("PAUSE|ADMIN|CFEE", d.Sql("model/log.ana", "SELECT action, utilisateur, examen FROM log_utilisateur"))

            ' A wrong password leaves it locked.
            Cliquer(f, "bnt_demarrer_Click")
            ' A prefix of the password is not enough: the whole text must match before the menu
            ' opens.
            Donnees.Controle(Of TextBox)(f, "txt_verrou").Text = "admi"
            Assert.Equal("DEMARRER", demarrer.Text)
            Donnees.Controle(Of TextBox)(f, "txt_verrou").Text = "admin"
            Assert.All(Panneaux(f), Sub(p) Assert.True(p))

            ' The idle lock: what the timer calls after 30 idle ticks of the maximized window.
            Cliquer(f, "arreter")
            Assert.Equal("DEMARRER", demarrer.Text)
            Assert.All(Panneaux(f), Sub(p) Assert.False(p))
        End Using
    End Sub

    <Fact>
    Public Sub M2_Les_listes_IA_IEF_centre_s_enchainent_et_le_centre_courant_suit()
        Using d As New Donnees()
            ' The rows are inserted before the main window opens, because the window fills the IA,
            ' IDEN and centre lists while loading. DAKAR has two centres and THIES has one.
            d.Sql("archives/CFEE" & Annee & ".ana", "INSERT INTO centre (N_centre, c1, c2, c4) VALUES (101, 'DAKAR', 'DAKAR PLATEAU', 'CENTRE A'), (102, 'DAKAR', 'GUEDIAWAYE', 'CENTRE B'), (201, 'THIES', 'MBOUR', 'CENTRE C')")
            Dim f = Donnees.Principale()
            Dim ia = Donnees.Controle(Of ComboBox)(f, "ia_ComboBox")
            Dim iden = Donnees.Controle(Of ComboBox)(f, "iden_ComboBox")
            Dim centre = Donnees.Controle(Of ComboBox)(f, "centre_ComboBox")
            ' On load, the first item of each list is selected in turn, and the shared numCentre
            ' and the two labels follow the chosen centre.
            Assert.Equal({"DAKAR", "DAKAR PLATEAU", "CENTRE A"}, {ia.Text, iden.Text, centre.Text})
            Assert.Equal(101, numCentre)
            Assert.Equal("CENTRE A", Donnees.Controle(Of Label)(f, "Label_centre").Text)
            Assert.Equal("DAKAR / DAKAR PLATEAU", Donnees.Controle(Of Label)(f, "Label_ia_iden").Text)

            ' Index 1 is THIES. The IDEN list is refilled with MBOUR alone, which brings CENTRE C,
            ' number 201, which then shows in the status bar.
            ia.SelectedIndex = 1
            Assert.Equal({"MBOUR", "CENTRE C"}, {iden.Text, centre.Text})
            Assert.Equal(201, numCentre)
            Assert.Equal("CENTRE C", Donnees.Controle(Of ToolStripLabel)(f, "etat_barre").Text)
        End Using
    End Sub

    <Fact>
    Public Sub M3_Changer_d_annee_rouvre_l_archive_de_cette_annee()
        Using d As New Donnees()
            ' The model database is copied in as last year's archive, so the year change has a
            ' file to open. The centre inserted next proves that this file is the one read.
            File.Copy(d.Fichier("model/model.ana"), d.Fichier("archives/CFEE" & (Annee - 1) & ".ana"))
            d.Sql("archives/CFEE" & (Annee - 1) & ".ana", "INSERT INTO centre (N_centre, c1, c2, c4) VALUES (7, 'KOLDA', 'VELINGARA', 'ANCIEN CENTRE')")
            Dim f = Donnees.Principale()
            Deverrouiller(f)
            Dim x_an = Donnees.Controle(Of ToolStripComboBox)(f, "x_an")
            ' The value is set on the inner ComboBox and the DropDownClosed handler is called
            ' directly, because that handler is what reads the chosen year.
            x_an.ComboBox.SelectedValue = Annee - 1
            Cliquer(f, "x_an_DropDownClosed")
            ' an and cnn are shared state and now point at last year's archive.
            Assert.Equal(Annee - 1, an)
            Assert.Contains("\archives\CFEE" & (Annee - 1) & ".ana", cnn)
            Assert.Equal("ANCIEN CENTRE", Donnees.Controle(Of ComboBox)(f, "centre_ComboBox").Text)
            Assert.Equal("ADMIN / CFEE " & (Annee - 1) & " / LOCAL", Donnees.Controle(Of Label)(f, "etat_user").Text)

            ' A year of the list with no archive is told, and the year loaded before comes back.
            x_an.ComboBox.SelectedValue = Annee - 2
            ' The watcher starts before the click because the message box blocks Cliquer until
            ' answered. It polls every 20 ms for up to 500 tries, so about 10 s.
            Dim message = Donnees.Repondre(DialogResult.OK)
            Cliquer(f, "x_an_DropDownClosed")
            Assert.Contains("CFEE" & (Annee - 2) & ".ana", message())
            ' The failed switch leaves an, cnn and the centre list on the year that was loaded
            ' before.
            Assert.Equal(Annee - 1, an)
            Assert.Contains("\archives\CFEE" & (Annee - 1) & ".ana", cnn)
            Assert.Equal("ANCIEN CENTRE", Donnees.Controle(Of ComboBox)(f, "centre_ComboBox").Text)
        End Using
    End Sub

    <Fact>
    Public Sub M4_Changer_d_examen_prend_son_archive_son_type_et_ses_libelles()
        Using d As New Donnees()
            Dim f = Donnees.Principale("CFEE")
            ' CFEE labels this menu NOTES ORALES. After switching to BAC it reads NOTES 1ER
            ' GROUPE, so the labels follow the exam type.
            Assert.Equal("NOTES ORALES", Donnees.Controle(Of Label)(f, "m_notes_orales").Text)
            Cliquer(f, "m_changer_Click")
            ' The year is chosen in the change panel before the exam. Validating then sets _db,
            ' type_examen and cnn together.
            Donnees.Controle(Of ComboBox)(f, "_annee").SelectedValue = Annee
            Dim examens = Donnees.Controle(Of ComboBox)(f, "_liste_examen")
            examens.SelectedIndex = examens.FindStringExact("BAC")
            Cliquer(f, "bnt_valider_changer_Click")
            Assert.Equal("BAC", _db)
            Assert.Equal(2, type_examen)
            Assert.Contains("\archives\BAC" & Annee & ".ana", cnn)
            Assert.Equal("NOTES 1ER GROUPE", Donnees.Controle(Of Label)(f, "m_notes_orales").Text)
            Assert.Equal("ADMIN / BAC " & Annee & " / LOCAL", Donnees.Controle(Of Label)(f, "etat_user").Text)
        End Using
    End Sub

    <Fact>
    Public Sub M5_M6_L_etape_avance_par_le_menu_et_se_force_par_le_code_horaire()
        Using d As New Donnees()
            Dim f = Donnees.Principale("BAC")
            Deverrouiller(f)
            ' A CFEE row for the same user and year is seeded to show that stages are kept per
            ' exam. The final query finds it still at 1.
            d.Sql("model/route.ana", "INSERT INTO etape (id_user, examen, annee, etape) VALUES (1, 'CFEE', " & Annee & ", 1)")
            ' Answering Yes to the confirmation moves the stage to correction numbers. It also
            ' hides menu e5 and shows e6, the next step.
            Dim question = Donnees.Repondre(DialogResult.Yes)
            Cliquer(f, "e5_Click")
            Assert.Equal("Etes vous prêt à créer les numéros de correction ?", question())
            Assert.Equal("CREER N°CORRECTION", Donnees.Controle(Of Label)(f, "Label_etat").Text)
            Assert.False(Donnees.Controle(Of ToolStripMenuItem)(f, "e5").Available)
            Assert.True(Donnees.Controle(Of ToolStripMenuItem)(f, "e6").Available)

            Cliquer(f, "m_deverrouiller_Click")
            Dim code = Donnees.Controle(Of TextBox)(f, "txt_deverrou")
            Dim etat = Donnees.Controle(Of ComboBox)(f, "etat_ComboBox")
            ' The code is checked as it is typed; a wrong one keeps the stage list disabled.
            code.Text = "0000"
            Assert.False(etat.Enabled)
            ' The expected code ends with the current UTC minute and then the hour, unpadded: at
            ' 09:05 UTC the suffix is "59". A minute boundary crossed between building the code
            ' and checking it would change it.
            code.Text = "<UNLOCK_KEY>" & Date.UtcNow.Minute & Date.UtcNow.Hour
            Assert.True(etat.Enabled)
            etat.Text = "4"
            Cliquer(f, "bnt_valider_Click")
            ' Forcing stage 4 and validating shows its label and writes stage 4 to the BAC row.
            Assert.Equal("SAISIE NOTES 2EME GROUPE", Donnees.Controle(Of Label)(f, "Label_etat").Text)
            ' sqlite3 prints one row per line, joined by LF after trimming. Ordering by exam puts
            ' BAC before CFEE.
            Assert.Equal("BAC|4" & vbLf & "CFEE|1", d.Sql("model/route.ana", "SELECT examen, etape FROM etape WHERE id_user = 1 AND annee = " & Annee & " ORDER BY examen"))
        End Using
    End Sub

    <Fact>
    Public Sub M7_Les_menus_ouvrent_le_suivi_a_propos_et_les_contacts()
        Using d As New Donnees()
            Dim f = Donnees.Principale()
            Cliquer(f, "m_monitoring_Click")
            ' Opening the monitoring window also writes its own log row.
            Assert.True(Application.OpenForms.OfType(Of F_log)().Single().Visible)
            Assert.Equal("AFFICHER MONITORING", d.Sql("model/log.ana", "SELECT action FROM log_utilisateur"))
            Cliquer(f, "m_a_propos_Click")
            Dim apropos = Application.OpenForms.OfType(Of About)().Single()
            ' The About form's labels are read by name and compared in the same order as the names
            ' listed.
            Assert.Equal({"Zalsatec.Net", "Version 1.0.0.0", "Copyright © 1998-2020 Zalsatec", "Zalsatec"},
                         {"LabelProductName", "LabelVersion", "LabelCopyright", "LabelCompanyName"}.Select(Function(n) Donnees.Controle(Of Label)(apropos, n).Text))
            Assert.StartsWith("Gestion des sessions d'examen", Donnees.Controle(Of TextBox)(apropos, "TextBoxDescription").Text)
        End Using
    End Sub

    <Fact>
    Public Sub M8_Aller_a_ouvre_chaque_ecran_de_sa_liste()
        Using d As New Donnees()
            Dim f = Donnees.Principale()
            Dim aller = Donnees.Controle(Of ToolStripComboBox)(f, "x_aller")
            For Each ecran In {New KeyValuePair(Of Integer, Type)(1, GetType(F_Explorer)), New KeyValuePair(Of Integer, Type)(5, GetType(F_candidats)),
                               New KeyValuePair(Of Integer, Type)(6, GetType(F_admis)), New KeyValuePair(Of Integer, Type)(7, GetType(F_diplomes)),
                               New KeyValuePair(Of Integer, Type)(8, GetType(F_transfert))}
                ' Setting SelectedIndex fires the combo's handler, which opens that screen and
                ' puts the combo text back to ALLER A. Indexes 0 and 2 to 4 are not exercised.
                aller.SelectedIndex = ecran.Key
                Assert.Contains(Application.OpenForms.Cast(Of Form)(), Function(o) o.GetType() Is ecran.Value)
                Assert.Equal("ALLER A", aller.Text)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub M9_Les_details_des_notes_vont_au_presse_papiers_avec_leurs_entetes()
        Using d As New Donnees()
            ' The detail row is seeded before the window opens so the copy handler finds it in
            ' this year's archive.
            d.Sql("archives/CFEE" & Annee & ".ana", "INSERT INTO detail_notes (id, n_etablissement, activite, r1, Total) VALUES (5, 1001, 'LECTURE', 12.5, 40)")
            Dim f = Donnees.Principale()
            Cliquer(f, "m_detail_notes_Click")
            ' The handler puts the table on the clipboard: header names such as ACTIVITE, then the
            ' values, with 12.5 written with a decimal point.
            Dim texte = Clipboard.GetText()
            Assert.Contains("ACTIVITE", texte)
            Assert.Contains("LECTURE", texte)
            Assert.Contains("12.5", texte)
            Assert.Equal("Prêt", Donnees.Controle(Of ToolStripLabel)(f, "etat_barre").Text)
        End Using
    End Sub

    <Fact>
    Public Sub M10_Le_nouvel_utilisateur_se_connecte_avec_le_mot_de_passe_par_defaut()
        Using d As New Donnees()
            Dim f = Donnees.Principale()
            ' The watcher answers the creation notice, whose text gives the new user name and its
            ' default password.
            Dim message = Donnees.Repondre(DialogResult.OK)
            Cliquer(f, "m_user_Click")
            Assert.StartsWith("USER2 est créé son mot de passe par défaut est 123", message())
            ' The first main window is disposed so that the second login leaves exactly one
            ' F_interface, as the final Single check requires.
            f.Dispose()

            Dim login As New F_loginForm()
            login.Show()
            Dim utilisateurs = Donnees.Controle(Of ComboBox)(login, "UtilisateurComboBox")
            ' Choosing USER2 leaves the exam on CFEE. Logging in with 123 then sets the shared
            ' id_user to 2.
            utilisateurs.SelectedIndex = utilisateurs.FindStringExact("USER2")
            Assert.Equal("CFEE", Donnees.Controle(Of ComboBox)(login, "comboBox_examen").Text)
            Donnees.Controle(Of TextBox)(login, "Mot_passeTextBox").Text = "123"
            Donnees.Appeler(login, "connecter")
            Application.DoEvents()
            Assert.Equal(2, id_user)
            Assert.Single(Application.OpenForms.OfType(Of F_interface)())
        End Using
    End Sub

    <Fact>
    Public Sub M11_Un_message_envoye_arrive_dans_les_notifications_du_destinataire()
        Using d As New Donnees()
            ' AWA is seeded with id 2 so that the message has a recipient other than the logged-in
            ' ADMIN, whose id is 1.
            d.Sql("model/route.ana", "INSERT INTO utilisateur (id, utilisateur, mot_passe, userLevel, limitation, route, couleur, id_decideur) VALUES (2, 'AWA', 'x', 1, '*', 'c:', '1', 1)")
            Dim f = Donnees.Principale()
            Cliquer(f, "m_mes_messages_Click")
            Dim destinataire = Donnees.Controle(Of ComboBox)(f, "id_destinataire")
            destinataire.SelectedIndex = destinataire.FindStringExact("AWA")
            Donnees.Controle(Of RichTextBox)(f, "txt_message").Text = "Réunion à 10h"
            Cliquer(f, "bnt_envoi_Click")
            ' The stored message carries the sender id, the recipient id and the text prefixed
            ' with the sender's name.
            Assert.Equal("1|2|ADMIN: Réunion à 10h", d.Sql("model/log.ana", "SELECT id_contact, id_destinataire, message FROM messages"))

            ' The recipient's timer finds the new message and shows it.
            id_user = 2
            ' With id_user switched to 2, calling notifications directly plays one tick of the
            ' recipient's timer, which shows the unread message in a box.
            Dim notification = Donnees.Repondre(DialogResult.OK)
            Donnees.Appeler(f, "notifications")
            Assert.Equal("ADMIN: Réunion à 10h", notification())
        End Using
    End Sub

    <Fact>
    Public Sub M11_Sans_destinataire_le_message_n_est_pas_envoye()
        Using d As New Donnees()
            Dim f = Donnees.Principale()
            Cliquer(f, "m_mes_messages_Click")
            ' -1 clears the recipient. Sending is then refused with a message box, and nothing
            ' reaches the messages table.
            Donnees.Controle(Of ComboBox)(f, "id_destinataire").SelectedIndex = -1
            Donnees.Controle(Of RichTextBox)(f, "txt_message").Text = "Bonjour"
            Dim refus = Donnees.Repondre(DialogResult.OK)
            Cliquer(f, "bnt_envoi_Click")
            Assert.Equal("Il faut un destinataire.", refus())
            Assert.Equal("0", d.Sql("model/log.ana", "SELECT COUNT(*) FROM messages"))
        End Using
    End Sub

    <Fact>
    Public Sub M12_M13_La_sauvegarde_se_restaure_sur_l_archive()
        Using d As New Donnees()
            Dim archive = "archives/CFEE" & Annee & ".ana"
            Dim f = Donnees.Principale()
            ' The backup is a file named like the archive, placed under sauvegardes.
            Cliquer(f, "m_sauvegarder_Click")
            Assert.True(File.Exists(d.Fichier("sauvegardes/CFEE" & Annee & ".ana")))
            ' This row is added after the backup, so its absence after restoring shows that the
            ' backup replaced the archive.
            d.Sql(archive, "INSERT INTO centre (N_centre, c4) VALUES (9, 'APRES LA SAUVEGARDE')")

            Dim question = Donnees.Repondre(DialogResult.Yes)
            ' The program then starts again, which a test host does not allow.
            Assert.Throws(Of NotSupportedException)(Sub() Cliquer(f, "m_restaurer_Click"))
            ' The question is asked and the copy is made before the restart throws.
            Assert.Equal("Voulez vous restaurer la base CFEE " & Annee & " ?", question())
            Assert.Equal("0", d.Sql(archive, "SELECT COUNT(*) FROM centre"))
        End Using
    End Sub

    <Fact>
    Public Sub M13_Sans_sauvegarde_l_archive_reste_telle_quelle()
        Using d As New Donnees()
            Dim archive = "archives/CFEE" & Annee & ".ana"
            d.Sql(archive, "INSERT INTO centre (N_centre, c4) VALUES (9, 'A GARDER')")
            Dim f = Donnees.Principale()
            ' The watcher is started in case a question appears. If none does, it gives up after
            ' about 10 s. With no backup file, the handler only reports this in the status bar and
            ' leaves the archive as it was.
            Donnees.Repondre(DialogResult.Yes)
            Cliquer(f, "m_restaurer_Click")
            Assert.Equal("Aucune sauvegarde de CFEE " & Annee, Donnees.Controle(Of ToolStripLabel)(f, "etat_barre").Text)
            Assert.Equal("A GARDER", d.Sql(archive, "SELECT c4 FROM centre"))
        End Using
    End Sub

    <Fact>
    Public Sub M14_Le_suivi_montre_filtre_et_purge_le_journal()
        Using d As New Donnees()
            ' A dated row from another user and day gives the period and name filters something to
            ' exclude.
            d.Sql("model/log.ana", "INSERT INTO log_utilisateur (interface, action, date_action, utilisateur, examen) VALUES ('F_CENTRE', 'ANCIEN', '2001-01-01 10:00:00', 'AWA', 'CFEE')")
            Dim f = Donnees.Principale()
            Deverrouiller(f)
            ' The pause and the opening of the monitoring window each add a row, which with the
            ' seeded row makes 3.
            Cliquer(f, "bnt_demarrer_Click")
            Cliquer(f, "m_monitoring_Click")
            Dim suivi = Application.OpenForms.OfType(Of F_log)().Single()
            Dim journal = Donnees.Controle(Of modelDataSet)(suivi, "ModelDataSet").log_utilisateur
            Cliquer(suivi, "bnt_charger_Click")
            Assert.Equal(3, journal.Count)

            ' Today only, then the LOGIN filter.
            Cliquer(suivi, "bnt_periode_Click")
            ' Both pickers are set to today's UTC date. Reloading keeps only today's two rows, in
            ' insertion order.
            Donnees.Controle(Of DateTimePicker)(suivi, "date_du").Value = Date.UtcNow.Date
            Donnees.Controle(Of DateTimePicker)(suivi, "date_au").Value = Date.UtcNow.Date
            Cliquer(suivi, "bnt_charger_Click")
            Assert.Equal({"PAUSE", "AFFICHER MONITORING"}, journal.Select(Function(r) r.action))
            ' The name filter acts on the binding source over the rows already loaded. AWA's row
            ' is outside the period, so "AW" matches nothing.
            Donnees.Controle(Of TextBox)(suivi, "login_TextBox").Text = "AW"
            Assert.Equal(0, Donnees.Controle(Of BindingSource)(suivi, "Log_utilisateurBindingSource").Count)

            Dim question = Donnees.Repondre(DialogResult.Yes)
            ' Accepting the warning empties both the log table and the loaded dataset.
            Cliquer(suivi, "bnt_supprimer_Click")
            Assert.StartsWith("Vous êtes sur la point de supprimer", question())
            Assert.Equal("0", d.Sql("model/log.ana", "SELECT COUNT(*) FROM log_utilisateur"))
            Assert.Equal(0, journal.Count)
        End Using
    End Sub

    <Fact>
    Public Sub M18_Deconnecter_laisse_sa_trace_et_relance_le_programme()
        Using d As New Donnees()
            Dim f = Donnees.Principale()
            ' The program starts again on the login, which a test host does not allow.
            Assert.Throws(Of NotSupportedException)(Sub() Cliquer(f, "m_changer_examen_Click"))
            ' Disconnecting writes its DECONNECTER row before the restart throws, and it is the
            ' table's only row.
            Assert.Equal("DECONNECTER", d.Sql("model/log.ana", "SELECT action FROM log_utilisateur"))
        End Using
    End Sub

    <Fact>
    Public Sub M16_Un_programme_externe_absent_ne_fait_que_biper()
        Using d As New Donnees()
            Dim f = Donnees.Principale()
            ' The external program is absent, so nothing opens and the status bar stays at Prêt. A
            ' message box left open here would be closed by the folder's watcher and fail the
            ' test.
            Cliquer(f, "m_activation_Click")
            Assert.Equal("Prêt", Donnees.Controle(Of ToolStripLabel)(f, "etat_barre").Text)
        End Using
    End Sub

    <Fact>
    Public Sub Aides_ouvre_le_manuel_ou_ne_fait_que_biper()
        Using d As New Donnees()
            Dim f = Donnees.Principale()
            Cliquer(f, "m_aides_Click")
            Assert.Equal("Prêt", Donnees.Controle(Of ToolStripLabel)(f, "etat_barre").Text)
        End Using
    End Sub

    <Fact>
    Public Sub Gerer_contacts_montre_la_base_des_enseignants_de_l_IA_et_enregistre_les_contacts()
        Using d As New Donnees()
            Dim archive = "archives/CFEE" & Annee & ".ana"
            ' One centre in DAKAR and two teachers in different IA. The contacts screen then lists
            ' only the teacher of the current centre's IA.
            d.Sql(archive, "INSERT INTO centre (N_centre, c1, c2, c4) VALUES (101, 'DAKAR', 'DAKAR PLATEAU', 'CENTRE A')")
            d.Sql(archive, "INSERT INTO liste_enseignants (prenom, nom, contact, ia) VALUES ('Awa', 'Diop', '', 'DAKAR'), ('Moussa', 'Fall', '', 'THIES')")
            Dim f = Donnees.Principale()
            Cliquer(f, "m_contacts_Click")
            Dim contacts = Application.OpenForms.OfType(Of F_contacts)().Single()
            Dim enseignants = Donnees.Controle(Of modelDataSet)(contacts, "ModelDataSet").liste_enseignants
            Assert.Equal("Diop", enseignants.Single().nom)
            ' The edit goes through the dataset row, and saving writes it back to the archive, the
            ' only row with a non-empty contact.
            enseignants.Single().contact = "77 000 00 00"
            Cliquer(contacts, "bnt_enregistrer_Click")
            Assert.Equal("Diop|77 000 00 00", d.Sql(archive, "SELECT nom, contact FROM liste_enseignants WHERE contact <> ''"))
        End Using
    End Sub
End Class
