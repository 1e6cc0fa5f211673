' Main window that drives the whole program from its menus. Most menu items either hand a child
' form to afficher_formulaire, which shows and places it, or start an external program,
' spreadsheet, document or web address with the shell. A lock cycle gates the work panels.
' bnt_demarrer pauses them or asks for the code, txt_verrou unlocks them when the code matches
' code_deverrou, and Timer_afficher counts idle ticks in nb until it calls arreter. Each handler
' that opens the log.ana or route.ana databases first rebuilds the adapter's connection string
' from _route, because several handlers point the same adapters at those files.
Partial Public Class F_interface
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Starts the external activation program, minimizing this window first so the launched program
    ''' is not hidden behind it.
    ''' </summary>
    Private Sub m_activation_Click(sender As Object, e As EventArgs) Handles m_activation.Click
        Dim activation As ProcessStartInfo
        etat_barre.Text = "Ouverture en cours.."
        WindowState = FormWindowState.Minimized
        Try
            ' The path is fixed on drive C: whatever _route holds, so the program must be
            ' installed locally on each workstation.
            activation = New ProcessStartInfo("C:\zalsatec silver\activation.exe")
            Diagnostics.Process.Start(activation)
        Catch ex As Exception
            ' A missing file or any other start failure only produces the system beep; no message
            ' is shown and the status text is still reset below.
            My.Computer.Audio.PlaySystemSound(Media.SystemSounds.Beep)
        End Try
        ' Reached whether or not the start succeeded, since the Try swallows the failure.
        etat_barre.Text = "Prêt"
    End Sub

    Private Sub m_administrer_Click(sender As Object, e As EventArgs) Handles m_administrer.Click
        afficher_formulaire(F_administrer)
    End Sub

    ''' <summary>
    ''' The status text set here is written after afficher_formulaire has already set it to the
    ''' centre name, so it replaces that name with "Prêt".
    ''' </summary>
    Private Sub m_base_etablissement_Click(sender As Object, e As EventArgs) Handles m_base_etablissement.Click
        afficher_formulaire(F_base_etablissements)
        etat_barre.Text = "Prêt"
    End Sub

    Private Sub m_candidats_Click(sender As Object, e As EventArgs) Handles m_candidats.Click
        afficher_formulaire(F_candidats)
    End Sub

    ''' <summary>
    ''' Validate and EndEdit commit edits still pending in the bound controls before Update writes
    ''' the user table to route.ana, where the adapter points from the load on. Errors are ignored
    ''' so the caller carries on either way.
    ''' </summary>
    Private Sub eng_log()
        Try
            Me.Validate()
            Me.UtilisateurBindingSource.EndEdit()
            Me.UtilisateurTableAdapter.Update(Me.ModelDataSet.utilisateur)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Logs the disconnection, closes files opened with the VB file functions, then restarts the
    ''' whole application so a different exam can be chosen at start-up.
    ''' </summary>
    Private Sub m_changer_examen_Click(sender As Object, e As EventArgs) Handles m_changer_examen.Click
        suivi("DECONNECTER")
        ' Reset closes every file opened through FileOpen before the process is torn down by the
        ' restart.
        Reset()
        Application.Restart()
    End Sub

    Private Sub m_commissions_Click(sender As Object, e As EventArgs) Handles m_commissions.Click
        afficher_formulaire(F_commissions)
    End Sub

    Private Sub m_diplomes_Click(sender As Object, e As EventArgs) Handles m_diplomes.Click
        afficher_formulaire(F_diplomes)
    End Sub

    Private Sub m_creer_correction_Click(sender As Object, e As EventArgs) Handles m_creer_correction.Click
        afficher_formulaire(F_numero_correction)
    End Sub

    Private Sub m_creer_inscrit_Click(sender As Object, e As EventArgs) Handles m_creer_inscrit.Click
        afficher_formulaire(F_numero_inscrit)
    End Sub

    Private Sub m_explorateur_centre_Click(sender As Object, e As EventArgs) Handles m_explorateur_centre.Click
        afficher_formulaire(F_Explorer)
    End Sub

    Private Sub m_imprime_spéciaux_Click(sender As Object, e As EventArgs) Handles m_imprime_spéciaux.Click
        afficher_formulaire(F_imprimer_speciaux)
    End Sub

    Private Sub m_instance_diplomes_Click(sender As Object, e As EventArgs) Handles m_instance_diplomes.Click
        afficher_formulaire(F_diplome_instance)
    End Sub

    Private Sub m_izi_Click(sender As Object, e As EventArgs) Handles m_izi.Click
        Dim orthographe As ProcessStartInfo
        etat_barre.Text = "Ouverture en cours..."
        WindowState = FormWindowState.Minimized
        Try
            orthographe = New ProcessStartInfo("C:\zalsatec silver\izi.exe")
            Diagnostics.Process.Start(orthographe)
        Catch ex As Exception
            My.Computer.Audio.PlaySystemSound(Media.SystemSounds.Beep)
        End Try
        etat_barre.Text = "Prêt"
    End Sub

    Private Sub m_liste_centres_Click(sender As Object, e As EventArgs) Handles m_liste_centres.Click
        afficher_formulaire(F_centre)
    End Sub

    Private Sub m_liste_etablissement_Click(sender As Object, e As EventArgs) Handles m_liste_etablissement.Click
        afficher_formulaire(F_Etablissements)
    End Sub

    ''' <summary>
    ''' Opens the messaging panel. It points both adapters at the databases under _route, loads the
    ''' full user table for the panel and stores today's message count for id_user in x.
    ''' </summary>
    Private Sub m_mes_messages_Click(sender As Object, e As EventArgs) Handles m_mes_messages.Click
        ' "C:" (any case, since the value is upper-cased) means the data sits on this machine's
        ' drive. Any other value is treated as a host name and given a leading \\. For example,
        ' "PC1" gives \\PC1\zalsatec silver\model\log.ana.
        Select Case _route.ToUpper
            Case "C:"
                MessagesTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + _route + "\zalsatec silver\model\log.ana;Persist Security Info=True;Jet OLEDB:Database Password=<log_db_password>"
                UtilisateurTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + _route + "\zalsatec silver\model\route.ana;Persist Security Info=True;Jet OLEDB:Database Password=<route_db_password>"
            Case Else
                MessagesTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=\\" + _route + "\zalsatec silver\model\log.ana;Persist Security Info=True;Jet OLEDB:Database Password=<log_db_password>"
                UtilisateurTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=\\" + _route + "\zalsatec silver\model\route.ana;Persist Security Info=True;Jet OLEDB:Database Password=<route_db_password>"
        End Select
        ' Fill loads every user row, unlike message_fermer_Click which reloads with FillBy on
        ' id_user when the panel closes.
        UtilisateurTableAdapter.Fill(ModelDataSet.utilisateur)
        ' While this panel is visible, Timer_afficher sets chrono to False, so the idle pause
        ' cannot trigger during typing.
        envoi_Panel.Visible = True
        txt_message.Select()
        ' The date passed is today's UTC date with no time part, so the count follows the UTC day
        ' and not the local one.
        x = Convert.ToInt32(MessagesTableAdapter.compter(id_user, Date.UtcNow.Date))

    End Sub

    ''' <summary>
    ''' Opens the update web address with the default handler registered for it; the same
    ''' beep-on-failure pattern as the file launchers applies.
    ''' </summary>
    Private Sub m_mise_jour_Click(sender As Object, e As EventArgs) Handles m_mise_jour.Click
        Dim mise_a_jour As ProcessStartInfo
        etat_barre.Text = "Ouverture en cours.."
        WindowState = FormWindowState.Minimized
        Try
            mise_a_jour = New ProcessStartInfo("https://www.updates.example")
            Diagnostics.Process.Start(mise_a_jour)
        Catch ex As Exception
            My.Computer.Audio.PlaySystemSound(Media.SystemSounds.Beep)
        End Try
        etat_barre.Text = "Prêt"
    End Sub

    ''' <summary>
    ''' num_correction is cleared before the form opens, so the marks form starts without a
    ''' correction number carried over from earlier use.
    ''' </summary>
    Private Sub m_notes_ecrites_Click(sender As Object, e As EventArgs) Handles m_notes_ecrites.Click
        num_correction = 0
        ' For the "BFEM" exam the two marks menus are crossed: this written-marks item opens
        ' F_orales and the oral item opens F_ecrits.
        If _db = "BFEM" Then
            afficher_formulaire(F_orales)
        Else
            afficher_formulaire(F_ecrits)
        End If
    End Sub

    ''' <summary>
    ''' Mirror of m_notes_ecrites_Click, except that num_correction is left as it is here.
    ''' </summary>
    Private Sub m_notes_orales_Click(sender As Object, e As EventArgs) Handles m_notes_orales.Click
        If _db = "BFEM" Then
            afficher_formulaire(F_ecrits)
        Else
            afficher_formulaire(F_orales)
        End If
    End Sub

    Private Sub m_orienter_Click(sender As Object, e As EventArgs) Handles m_orienter.Click
        afficher_formulaire(F_orientations)
    End Sub

    ''' <summary>
    ''' Pending edits to the user table are saved before the parameters form opens, so that form
    ''' finds route.ana up to date.
    ''' </summary>
    Private Sub m_parametre_examen_Click(sender As Object, e As EventArgs) Handles m_parametre_examen.Click
        eng_log()
        afficher_formulaire(F_parametres)
    End Sub

    Private Sub m_publier_Click(sender As Object, e As EventArgs) Handles m_publier.Click
        afficher_formulaire(F_admis)
    End Sub

    ''' <summary>
    ''' The order matters: eng_log saves the user table while the adapters are still usable, then
    ''' suivi records the exit, and only then are files closed and the application ended.
    ''' </summary>
    Private Sub m_quitter_Click(sender As Object, e As EventArgs) Handles m_quitter.Click
        eng_log()
        suivi("QUITTER")
        Reset()
        Application.Exit()
    End Sub

    Private Sub m_rechercher_candidat_Click(sender As Object, e As EventArgs) Handles m_rechercher_candidat.Click
        afficher_formulaire(F_recherches)
    End Sub

    Private Sub m_rechercher_centre_Click(sender As Object, e As EventArgs) Handles m_rechercher_centre.Click
        afficher_formulaire(F_rechercher_centre)
    End Sub

    Private Sub m_restaurer_Click(sender As Object, e As EventArgs) Handles m_restaurer.Click
        restaurer()
    End Sub

    ''' <summary>
    ''' The status text is only refreshed if sauvegarder returns normally; an exception there leaves
    ''' "Ouverture en cours.." in place.
    ''' </summary>
    Private Sub m_sauvegarder_Click(sender As Object, e As EventArgs) Handles m_sauvegarder.Click
        etat_barre.Text = "Ouverture en cours.."
        sauvegarder()
        etat_barre.Text = "Prêt"
    End Sub

    Private Sub m_statistiques_Click(sender As Object, e As EventArgs) Handles m_statistiques.Click
        afficher_formulaire(F_statistiques)
    End Sub

    Private Sub m_transfert_Click(sender As Object, e As EventArgs) Handles m_transfert.Click
        afficher_formulaire(F_transfert)
    End Sub

    Private Sub m_trouver_doublon_Click(sender As Object, e As EventArgs) Handles m_trouver_doublon.Click
        afficher_formulaire(F_homonimies)
    End Sub

    Private Sub m_imprimer_Click(sender As Object, e As EventArgs) Handles m_imprimer.Click
        afficher_formulaire(F_imprimer_etat)
    End Sub

    ''' <summary>
    ''' Re-targets the messages adapter at log.ana and recounts today's messages into x, as the
    ''' other message handlers do. It is not wired to any control by a Handles clause.
    ''' </summary>
    Private Sub fermer_messages_Click(sender As Object, e As EventArgs)
        Select Case _route.ToUpper
            Case "C:"
                MessagesTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + _route + "\zalsatec silver\model\log.ana;Persist Security Info=True;Jet OLEDB:Database Password=<log_db_password>"
            Case Else
                MessagesTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=\\" + _route + "\zalsatec silver\model\log.ana;Persist Security Info=True;Jet OLEDB:Database Password=<log_db_password>"
        End Select
        x = Convert.ToInt32(MessagesTableAdapter.compter(id_user, Date.UtcNow.Date))
    End Sub
    ''' <summary>
    ''' Clearing the filter and returning to the first record lets the combo list every identifier
    ''' again. choix_centre is set to True so other code can tell the user has picked from this
    ''' list.
    ''' </summary>
    Private Sub iden_ComboBox_Click(sender As Object, e As EventArgs) Handles iden_ComboBox.Click
        R_idenBindingSource.RemoveFilter()
        R_idenBindingSource.MoveFirst()
        choix_centre = True
    End Sub
    ''' <summary>
    ''' Same reset as iden_ComboBox_Click, but without touching choix_centre.
    ''' </summary>
    Private Sub centre_ComboBox_Click(sender As Object, e As EventArgs) Handles centre_ComboBox.Click
        R_centreBindingSource.RemoveFilter()
        R_centreBindingSource.MoveFirst()
    End Sub

    ''' <summary>
    ''' Closes the messaging panel. It empties the input box, then reloads the user table from
    ''' route.ana with FillBy on id_user, in place of the full Fill done when the panel opened.
    ''' </summary>
    Private Sub message_fermer_Click(sender As Object, e As EventArgs) Handles message_fermer.Click
        envoi_Panel.Visible = False
        envoi_Panel.Select()
        envoi_Panel.BringToFront()
        ' After the text is cleared, Select(0, 0) only places the caret at the start.
        txt_message.Text = ""
        txt_message.Select(0, txt_message.Text.Length)
        Select Case _route.ToUpper
            Case "C:"
                UtilisateurTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + _route + "\zalsatec silver\model\route.ana;Persist Security Info=True;Jet OLEDB:Database Password=<route_db_password>"
            Case Else
                UtilisateurTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=\\" + _route + "\zalsatec silver\model\route.ana;Persist Security Info=True;Jet OLEDB:Database Password=<route_db_password>"
        End Select
        ' The connection string is rebuilt first because other handlers may have pointed this
        ' adapter elsewhere since the panel opened.
        UtilisateurTableAdapter.FillBy(ModelDataSet.utilisateur, id_user)
    End Sub

    ''' <summary>
    ''' Enter sends the message straight away; there is no send button path here, and other keys are
    ''' ignored.
    ''' </summary>
    Private Sub txt_message_KeyDown(sender As Object, e As KeyEventArgs) Handles txt_message.KeyDown
        If e.KeyCode = Keys.Enter Then
            envoyer_message()
        End If
    End Sub

    ''' <summary>
    ''' The button caption holds the lock state. "DEMARRER" means locked and asks for the code,
    ''' while "PAUSE" means unlocked and locks the panels. Either way, today's message count for
    ''' id_user is read again at the end.
    ''' </summary>
    Private Sub bnt_demarrer_Click(sender As Object, e As EventArgs) Handles bnt_demarrer.Click
        ' Any other caption matches neither case, so only the final recount below runs.
        Select Case bnt_demarrer.Text
            Case "DEMARRER"
                etat_barre.Text = "Tapez vôtre mot de passe..."
                txt_verrou.Text = ""
                txt_verrou.Visible = True
                ' Focus goes to the code box so that typing immediately triggers
                ' txt_verrou_TextChanged, which does the unlocking.
                txt_verrou.Select()
                Select Case _route.ToUpper
                    Case "C:"
                        MessagesTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + _route + "\zalsatec silver\model\log.ana;Persist Security Info=True;Jet OLEDB:Database Password=<log_db_password>"
                    Case Else
                        MessagesTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=\\" + _route + "\zalsatec silver\model\log.ana;Persist Security Info=True;Jet OLEDB:Database Password=<log_db_password>"
                End Select
                ' A failed count is ignored so that the code prompt stays usable even when log.ana
                ' cannot be reached.
                Try
                    x = Convert.ToInt32(MessagesTableAdapter.compter(id_user, Date.UtcNow.Date))
                Catch ex As Exception
                End Try

            ' Locks every work panel, the step menu and the x_aller and x_an controls, and flips
            ' the caption so that the next click asks for the code. Panel_sortie stays enabled so
            ' the user can still leave.
            Case "PAUSE"
                Panel_candidats.Enabled = False
                Panel_centre.Enabled = False
                Panel_notes.Enabled = False
                Panel_outils.Enabled = False
                Panel_parametres.Enabled = False
                Panel_preparation.Enabled = False
                Panel_resultats.Enabled = False
                bnt_demarrer.Text = "DEMARRER"
                etat_barre.Text = "PAUSE"
                Panel_sortie.Enabled = True
                etape_ContextMenuStrip.Enabled = False
                x_aller.Enabled = False
                x_an.Enabled = False
                suivi("PAUSE")
        End Select
        ' This recount runs after either branch. For "DEMARRER" it repeats the count already made
        ' above.
        Try
            Select Case _route.ToUpper
                Case "C:"
                    MessagesTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + _route + "\zalsatec silver\model\log.ana;Persist Security Info=True;Jet OLEDB:Database Password=<log_db_password>"
                Case Else
                    MessagesTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=\\" + _route + "\zalsatec silver\model\log.ana;Persist Security Info=True;Jet OLEDB:Database Password=<log_db_password>"
            End Select
            x = Convert.ToInt32(MessagesTableAdapter.compter(id_user, Date.UtcNow.Date))
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Compares the code box with code_deverrou on every keystroke. Typing past the code's length
    ''' clears the box and beeps, and an exact match unlocks the panels.
    ''' </summary>
    Private Sub txt_verrou_TextChanged(sender As Object, e As EventArgs) Handles txt_verrou.TextChanged
        ' Example: with a four-character code, a fifth character clears the box. Setting Text to
        ' "" fires this handler again, where the empty text fails both tests.
        If txt_verrou.Text.Length > code_deverrou.Length Then
            txt_verrou.Text = ""
            Beep()
            etat_barre.Text = "Tapez à nouveau vôtre mot de passe..."
            txt_verrou.Select()
        End If
        ' The comparison is exact and case-sensitive, and it is made on every change, so the
        ' unlock happens on the keystroke that completes the code, with no Enter needed.
        If txt_verrou.Text = code_deverrou Then
            txt_verrou.Visible = False
            grille_menu.Enabled = True
            etape_ContextMenuStrip.Enabled = True
            bnt_demarrer.Text = "PAUSE"
            Panel_candidats.Enabled = True
            Panel_centre.Enabled = True
            Panel_notes.Enabled = True
            Panel_outils.Enabled = True
            Panel_parametres.Enabled = True
            Panel_preparation.Enabled = True
            Panel_resultats.Enabled = True
            ' Shows again every other open form, since arreter minimized them all when it paused.
            For Each F As Form In My.Application.OpenForms
                If F.Name <> "F_interface" Then
                    F.Visible = True
                End If
            Next

            ' profils and menu_etape run after the panels are re-enabled, so they act on the
            ' unlocked menus.
            profils()
            Try
                ' If no centre is selected or nomCentre fails, the status text keeps its last
                ' value instead of stopping the unlock.
                etat_barre.Text = nomCentre(centre_ComboBox.SelectedValue)
            Catch ex As Exception

            End Try
            x_aller.Enabled = True
            x_an.Enabled = True
            ' The idle timer only starts after a first unlock; before that no automatic pause can
            ' occur.
            Timer_afficher.Start()
            menu_etape()
            ' Resetting nb gives the user a full idle period after unlocking.
            nb = 0
        End If
    End Sub

    Private Sub m_fichier_stat_Click(sender As Object, e As EventArgs) Handles m_fichier_stat.Click
        Dim fiche_detail As ProcessStartInfo
        etat_barre.Text = "Ouverture en cours..."
        WindowState = FormWindowState.Minimized
        Try
            fiche_detail = New ProcessStartInfo("C:\zalsatec silver\stats\stats.xls")
            Diagnostics.Process.Start(fiche_detail)
        Catch ex As Exception
            My.Computer.Audio.PlaySystemSound(Media.SystemSounds.Beep)
        End Try
        etat_barre.Text = "Prêt"
    End Sub

    Private Sub m_fichier_moyenne_Click(sender As Object, e As EventArgs) Handles m_fichier_moyenne.Click
        Dim moyennes As ProcessStartInfo
        etat_barre.Text = "Ouverture en cours..."
        WindowState = FormWindowState.Minimized
        Try
            moyennes = New ProcessStartInfo("C:\zalsatec silver\stats\moyenne.xls")
            Diagnostics.Process.Start(moyennes)
        Catch ex As Exception
            My.Computer.Audio.PlaySystemSound(Media.SystemSounds.Beep)
        End Try
        etat_barre.Text = "Prêt"
        ' etat_barre.Owner is the strip that holds the status label. Refreshing it repaints "Prêt"
        ' at once rather than when the window next paints.
        etat_barre.Owner.Refresh()
    End Sub

    Private Sub m_fichier_ecart_Click(sender As Object, e As EventArgs) Handles m_fichier_ecart.Click
        Dim ecarts As ProcessStartInfo
        etat_barre.Text = "Ouverture en cours.."
        WindowState = FormWindowState.Minimized
        Try
            ecarts = New ProcessStartInfo("C:\zalsatec silver\stats\ecart_type.xls")
            Diagnostics.Process.Start(ecarts)
        Catch ex As Exception
            My.Computer.Audio.PlaySystemSound(Media.SystemSounds.Beep)
        End Try
        etat_barre.Text = "Prêt"
        etat_barre.Owner.Refresh()
    End Sub

    Private Sub m_base_etab_Click(sender As Object, e As EventArgs) Handles m_base_etab.Click
        Dim Createur As ProcessStartInfo
        etat_barre.Text = "Ouverture en cours..."
        WindowState = FormWindowState.Minimized
        Try
            Createur = New ProcessStartInfo("C:\zalsatec silver\base.xls")
            Diagnostics.Process.Start(Createur)
        Catch ex As Exception
            My.Computer.Audio.PlaySystemSound(Media.SystemSounds.Beep)
        End Try
        etat_barre.Text = "Prêt"
        etat_barre.Owner.Refresh()
    End Sub

    Private Sub m_personnel_Click(sender As Object, e As EventArgs) Handles m_personnel.Click
        Dim enseignants As ProcessStartInfo
        etat_barre.Text = "Ouverture en cours.."
        WindowState = FormWindowState.Minimized
        Try
            enseignants = New ProcessStartInfo("C:\zalsatec silver\liste_enseignants.xls")
            Diagnostics.Process.Start(enseignants)
        Catch ex As Exception
            My.Computer.Audio.PlaySystemSound(Media.SystemSounds.Beep)
        End Try
        etat_barre.Text = "Prêt"
        etat_barre.Owner.Refresh()
    End Sub

    Private Sub m_annee_Click(sender As Object, e As EventArgs) Handles m_annee.Click
        Dim annees As ProcessStartInfo
        etat_barre.Text = "Ouverture en cours.."
        WindowState = FormWindowState.Minimized
        Try
            annees = New ProcessStartInfo("C:\zalsatec silver\annees.xls")
            Diagnostics.Process.Start(annees)
        Catch ex As Exception
            My.Computer.Audio.PlaySystemSound(Media.SystemSounds.Beep)
        End Try
        etat_barre.Text = "Prêt"
        etat_barre.Owner.Refresh()
    End Sub

    Private Sub m_aides_Click(sender As Object, e As EventArgs) Handles m_aides.Click
        Dim aides As ProcessStartInfo
        etat_barre.Text = "Ouverture en cours.."
        WindowState = FormWindowState.Minimized
        Try
            aides = New ProcessStartInfo("C:\zalsatec silver\aides\Manuel module jury 2022.pdf")
            Diagnostics.Process.Start(aides)
        Catch ex As Exception
            My.Computer.Audio.PlaySystemSound(Media.SystemSounds.Beep)
        End Try
        etat_barre.Text = "Prêt"
        etat_barre.Owner.Refresh()
    End Sub

    ''' <summary>
    ''' Common way to open a child form. It shows the status text, restarts the idle count, shows
    ''' the form, places it, then writes the current centre's name into the status bar.
    ''' </summary>
    Private Sub afficher_formulaire(frm As Form)
        etat_barre.Text = "Ouverture en cours..."
        etat_barre.Owner.Refresh()
        ' Opening a form counts as activity, so the count toward the automatic pause starts over.
        nb = 0
        frm.ShowInTaskbar = True
        frm.WindowState = FormWindowState.Normal
        ' Show comes before the location is set, so the form appears first and is then moved into
        ' place.
        frm.Show()
        If frm.Name = "F_imprimer_etat" Or frm.Name = "F_transfert" Then
            frm.StartPosition = FormStartPosition.CenterScreen
            Dim zone As Rectangle = Screen.FromControl(frm).WorkingArea
            ' The form is centered on the working area of the screen it is on. Example: a
            ' 1920×1040 area at (0,0) with an 800×600 form gives (560, 220); the \ operator keeps
            ' the division in whole pixels.
            frm.Location = New Point(zone.Left + (zone.Width - frm.Width) \ 2, zone.Top + (zone.Height - frm.Height) \ 2)
        Else
            ' Every other form sits 20 pixels below the top-left corner of grille_menu, taken as a
            ' point relative to grille_menu's parent.
            frm.Location = New Point(grille_menu.Location.X, grille_menu.Location.Y + 20)
        End If

        frm.Refresh()
        ' nomCentre is given numCentre, not the combo's selected value that the unlock uses.
        etat_barre.Text = nomCentre(numCentre)

        etat_barre.Owner.Refresh()
        Refresh()
    End Sub

    ''' <summary>
    ''' Each tick first runs notifications, with errors ignored, then advances the idle counter.
    ''' Thirty counted ticks in a row trigger arreter.
    ''' </summary>
    Private Sub Timer_afficher_Tick(sender As Object, e As EventArgs) Handles Timer_afficher.Tick
        Try
            notifications()
        Catch ex As Exception
        End Try

        ' chrono is rewritten for each open form, so its final value comes from the last form in
        ' OpenForms. Any form other than this one also resets nb, so the pause only counts up
        ' while this window alone is open, maximized, with the message panel hidden.
        For Each f As Form In My.Application.OpenForms
            If f.Name = "F_interface" And Me.WindowState = FormWindowState.Maximized And envoi_Panel.Visible = False Then
                chrono = True
            Else
                chrono = False
                nb = 0
            End If
        Next
        If chrono = True Then nb += 1
        ' Example: with only this window open and maximized, nb goes 1, 2 … 30 over thirty ticks,
        ' and the thirtieth calls arreter.
        If nb >= 30 Then
            arreter(sender, e)
        End If
    End Sub

    ''' <summary>
    ''' Minimizes every open form and then runs the start/pause button logic as if it had been
    ''' clicked.
    ''' </summary>
    Private Sub arreter(sender As Object, e As EventArgs)
        For Each f As Form In My.Application.OpenForms
            f.WindowState = FormWindowState.Minimized
        Next
        ' With the caption "PAUSE" this locks the panels. If the caption is already "DEMARRER", it
        ' shows the code box instead.
        bnt_demarrer_Click(sender, e)
        etat_barre.Text = "PAUSE"
        nb = 0
    End Sub

    ''' <summary>
    ''' Creates a new user in route.ana with the next free id, the current exam and the default
    ''' password. It then adds an exam row of the matching type for that user.
    ''' </summary>
    Private Sub m_user_Click(sender As Object, e As EventArgs) Handles m_user.Click
        etat_barre.Text = "Création en cours..."

        ' This local nb hides the form-level idle counter, so creating a user does not touch the
        ' pause count.
        Dim nb As Integer
        Dim chemin_ia As String

        Select Case _route.ToUpper
            Case "C:"
                UtilisateurTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + _route + "\zalsatec silver\model\route.ana;Persist Security Info=True;Jet OLEDB:Database Password=<route_db_password>"
            Case Else
                UtilisateurTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=\\" + _route + "\zalsatec silver\model\route.ana;Persist Security Info=True;Jet OLEDB:Database Password=<route_db_password>"
        End Select
        ' The exam adapter is given the same connection string so that both inserts go to the same
        ' route.ana.
        ExamenTableAdapter.Connection.ConnectionString = UtilisateurTableAdapter.Connection.ConnectionString

        ' Example: if max_id returns 7, the new id is 8 and the login name is USER8.
        nb = UtilisateurTableAdapter.max_id + 1
        ' The value "%" is stored as "*"; any other value is stored unchanged.
        If ia_choisi = "%" Then
            chemin_ia = "*"
        Else
            chemin_ia = ia_choisi
        End If

        UtilisateurTableAdapter.creer_utilisateur(1, _route, "USER" + Convert.ToString(nb), chemin_ia,
        "123", nb, 1, id_decideur)
        ' Only type_examen values 1 to 3 add an exam row. Any other value creates the user without
        ' one, but the confirmation below is still shown.
        Select Case type_examen
            Case 1
                ExamenTableAdapter.ajouter(nb, _db, "SIMPLE")
            Case 2
                ExamenTableAdapter.ajouter(nb, _db, "A JURY")
            Case 3
                ExamenTableAdapter.ajouter(nb, _db, "PROFESSIONNEL")
        End Select
        etat_barre.Text = "Prêt"
        ' The message repeats the default password "123" that was passed to creer_utilisateur
        ' above, and the title carries the running assembly version.
        MessageBox.Show("USER" + Convert.ToString(nb) + " est créé son mot de passe par défaut est 123 et peut accéder à " + _db, "Synemex XP.NET" + String.Format(" version {0}", My.Application.Info.Version.ToString), MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    Private Sub m_contacts_Click(sender As Object, e As EventArgs) Handles m_contacts.Click
        afficher_formulaire(F_contacts)
    End Sub

    Private Sub F_interface_Resize(sender As Object, e As EventArgs) Handles MyBase.Resize

    End Sub
End Class
