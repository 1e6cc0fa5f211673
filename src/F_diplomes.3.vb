' Issues exam documents for the loaded candidates. Menu and filter handlers load the admitted
' results by option, centre, and either establishment or jury, and dte_edition moves the form's
' dates onto the exam year an. To print, type_diplome picks the report object monEtat from the
' exam in _db and the document kind in x_imprimer, and impression then shows F_imprimer. Users
' whose level is not 2 log a print request in the messages database instead, and a level 2 user
' later prints it from the requests grid, which marks it "I". The connection strings for the log
' and route databases are rebuilt from _route before each use, either as a local drive or as a UNC
' share.
Partial Class F_diplomes
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each branch pairs a report class with a call to niveau(). An exam or document kind with no
    ''' branch leaves monEtat as it was and skips niveau, so a later print uses whatever report was
    ''' chosen before. 6EME has only the two attestation kinds.
    ''' </summary>
    Private Sub type_diplome()
        Me.Refresh()

        Select Case _db
            Case "6EME"
                Select Case x_imprimer.Text
                    Case "ATTESTATION"
                        monEtat = New Etat_attestation_6eme
                        niveau()
                    Case "ATT. PROVISOIRE"
                        monEtat = New Etat_attestation_6eme
                        niveau()
                End Select
            Case "CFEE"
                Select Case x_imprimer.Text
                    Case "ATTESTATION"
                        monEtat = New Etat_attestation_autre
                        niveau()
                    Case "ATT. PROVISOIRE"
                        monEtat = New Etat_attestation_autre
                        niveau()
                    Case "DIPLOME"
                        monEtat = New diplome_cfee
                        niveau()
                    Case "REGISTRE"
                        monEtat = New Etat_listing
                        niveau()
                End Select
            Case "BFEM"
                Select Case x_imprimer.Text
                    Case "ATTESTATION"
                        ' For BFEM attestations the year picks the layout. For example, an = 2017
                        ' gives Etat_attestations and an = 2018 gives Etat_attestation.
                        If an < 2018 Then
                            monEtat = New Etat_attestations
                        Else
                            monEtat = New Etat_attestation
                        End If

                        niveau()
                    Case "ATT. PROVISOIRE"
                        If an < 2018 Then
                            monEtat = New Etat_attestations
                        Else
                            monEtat = New Etat_attestation
                        End If

                        niveau()
                    Case "DIPLOME"
                        monEtat = New diplome_bfem
                        niveau()
                    Case "REGISTRE"
                        monEtat = New Etat_listing
                        niveau()
                End Select
            Case "BFEM OCTOBRE"
                Select Case x_imprimer.Text
                    Case "ATTESTATION"
                        monEtat = New Etat_attestation
                        niveau()
                    Case "ATT. PROVISOIRE"
                        monEtat = New Etat_attestation
                        niveau()
                    Case "DIPLOME"
                        monEtat = New diplome_bfem
                        niveau()
                    Case "REGISTRE"
                        monEtat = New Etat_listing
                        niveau()
                End Select
            Case "BAC"
                Select Case x_imprimer.Text
                    Case "ATTESTATION"
                        monEtat = New Etat_attestation
                        niveau()
                    Case "ATT. PROVISOIRE"
                        monEtat = New Etat_attestation
                        niveau()
                    Case "DIPLOME"
                        monEtat = New diplome_bac
                        niveau()
                    Case "REGISTRE"
                        monEtat = New Etat_listing
                        niveau()
                End Select

            Case "CAP"
                Select Case x_imprimer.Text
                    Case "ATTESTATION"
                        monEtat = New Etat_attestation
                        niveau()
                    Case "ATT. PROVISOIRE"
                        monEtat = New Etat_attestation
                        niveau()
                    Case "DIPLOME"
                        monEtat = New diplome_cap
                        niveau()
                    Case "REGISTRE"
                        ' CAP, CEAP and BSC registers use Etat_listing_ep, while CFEE, BFEM and
                        ' BAC registers use Etat_listing.
                        monEtat = New Etat_listing_ep
                        niveau()
                End Select
            Case "CEAP"
                Select Case x_imprimer.Text
                    Case "ATTESTATION"
                        monEtat = New Etat_attestation
                        niveau()
                    Case "ATT. PROVISOIRE"
                        monEtat = New Etat_attestation
                        niveau()
                    Case "DIPLOME"
                        monEtat = New diplome_ceap
                        niveau()
                    Case "REGISTRE"
                        monEtat = New Etat_listing_ep
                        niveau()

                End Select
            Case "BSC"
                Select Case x_imprimer.Text
                    Case "ATTESTATION"
                        monEtat = New Etat_attestation
                        niveau()
                    Case "ATT. PROVISOIRE"
                        monEtat = New Etat_attestation
                        niveau()
                    Case "DIPLOME"
                        monEtat = New diplome_bsc
                        niveau()
                    Case "REGISTRE"
                        monEtat = New Etat_listing_ep
                        niveau()

                End Select
        End Select

    End Sub

    ''' <summary>
    ''' Shows the shared print form. The caller in the requests grid sets monEtat through
    ''' type_diplome first.
    ''' </summary>
    Private Sub impression()
        afficher_formulaire(F_imprimer)

    End Sub

    ''' <summary>
    ''' Writes the issue details only when the session date's year equals an; otherwise it shows an
    ''' error box and nothing is written. For example, a session date in 2023 with an = 2024 is
    ''' refused. Every call passes the same fields and differs only in the document label:
    ''' "DUPLICATA" whenever the duplicate box is ticked, whatever the kind, then "ATTESTATION
    ''' PROVISOIRE", "ATTESTATION", or an empty label for diplomas and registers.
    ''' </summary>
    Private Sub valider_diplome()

        ' The adapter is pointed at cnn before the update, so the write goes to the same database
        ' that the other result adapters use.
        DiplomeTableAdapter.Connection.ConnectionString = cnn

        If Dte_sessionDateTimePicker.Value.Year = an Then
            If duplicata_CheckBox.Checked = True Then
                ' The IA and IEF names are looked up from the selected centre id. The same id and
                ' _db close the argument list.
                Me.DiplomeTableAdapter.valider(N_arreteTextBox.Text, Date_arreteDateTimePicker.Value.Date, Date_pvDateTimePicker.Value.Date, Dte_sessionDateTimePicker.Value.Date, "ok", Date_edition.Value.Date, ComboBox_option.Text, ComboBox_centre.Text, "o", an, Fait_aTextBox.Text, nomIa(ComboBox_centre.SelectedValue), nomIden(ComboBox_centre.SelectedValue), "DUPLICATA", ComboBox_etablissement.SelectedValue, "o", ComboBox_etablissement.Text, ComboBox_jury.Text, ComboBox_centre.SelectedValue, _db)
            Else
                Select Case x_imprimer.Text
                    Case "ATT. PROVISOIRE"

                        Me.DiplomeTableAdapter.valider(N_arreteTextBox.Text, Date_arreteDateTimePicker.Value.Date, Date_pvDateTimePicker.Value.Date, Dte_sessionDateTimePicker.Value.Date, "ok", Date_edition.Value.Date, ComboBox_option.Text, ComboBox_centre.Text, "o", an, Fait_aTextBox.Text, nomIa(ComboBox_centre.SelectedValue), nomIden(ComboBox_centre.SelectedValue), "ATTESTATION PROVISOIRE", ComboBox_etablissement.SelectedValue, "o", ComboBox_etablissement.Text, ComboBox_jury.Text, ComboBox_centre.SelectedValue, _db)
                    Case "ATTESTATION"

                        Me.DiplomeTableAdapter.valider(N_arreteTextBox.Text, Date_arreteDateTimePicker.Value.Date, Date_pvDateTimePicker.Value.Date, Dte_sessionDateTimePicker.Value.Date, "ok", Date_edition.Value.Date, ComboBox_option.Text, ComboBox_centre.Text, "o", an, Fait_aTextBox.Text, nomIa(ComboBox_centre.SelectedValue), nomIden(ComboBox_centre.SelectedValue), "ATTESTATION", ComboBox_etablissement.SelectedValue, "o", ComboBox_etablissement.Text, ComboBox_jury.Text, ComboBox_centre.SelectedValue, _db)
                    Case Else
                        Me.DiplomeTableAdapter.valider(N_arreteTextBox.Text, Date_arreteDateTimePicker.Value.Date, Date_pvDateTimePicker.Value.Date, Dte_sessionDateTimePicker.Value.Date, "ok", Date_edition.Value.Date, ComboBox_option.Text, ComboBox_centre.Text, "o", an, Fait_aTextBox.Text, nomIa(ComboBox_centre.SelectedValue), nomIden(ComboBox_centre.SelectedValue), "", ComboBox_etablissement.SelectedValue, "o", ComboBox_etablissement.Text, ComboBox_jury.Text, ComboBox_centre.SelectedValue, _db)
                End Select
            End If
            ' Reloading the diplome table brings the updated values back into the bound controls.
            Me.DiplomeTableAdapter.Fill(Me.ModelDataSet.diplome)
        Else
            MessageBox.Show("Erreur date...", "Synemex XP.NET" & String.Format(" version {0}", My.Application.Info.Version.ToString()), MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If


    End Sub
    ''' <summary>
    ''' Users whose level is not 2 log a request addressed to the decider and see its number in
    ''' etat. Level 2 users print at once through the print button. In both cases valider_diplome
    ''' then records the issue, subject to its year check.
    ''' </summary>
    Private Sub notifier_demande()

        If mon_level <> 2 Then
            ' "C:" (matched case-insensitively) means a local drive. Any other value is taken as a
            ' server name and turned into a UNC path. For example, _route "SRV1" gives
            ' "\\SRV1\zalsatec silver\model\log.ana".
            Select Case _route.ToUpper
                Case "C:"
                    MessagesTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & _route & "\zalsatec silver\model\log.ana;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_LOG_DB_PASSWORD"
                Case Else
                    MessagesTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=\\" & _route & "\zalsatec silver\model\log.ana;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_LOG_DB_PASSWORD"
            End Select
            ' The request date is the UTC day. The reload for id_user and that day therefore shows
            ' the requests the sender made on the same UTC day.
            Me.MessagesTableAdapter.ecrire(id_decideur, "Demande d'impression " & _db & " N° " & x_num & " initié par " & user, Date.UtcNow.Date, id_user)
            Me.MessagesTableAdapter.FillBy(Me.ModelDataSet.messages, id_user, Date.UtcNow.Date)
            etat.Text = "Demande n°" & x_num & " envoyé à " & mon_decideur
            ' The edition date is reset to today's UTC date so that valider_diplome stores it.
            Date_edition.Value = Date.UtcNow.Date
        Else
            bnt_impression.PerformClick()
        End If
        valider_diplome()
        ' Repaints the control that holds etat, so the new status text appears before the method
        ' returns.
        etat.Owner.Refresh()
        Dim mon_message As String = Label_prenom.Text & " " & Label_nom.Text

    End Sub

    ''' <summary>
    ''' Moving to a request labelled DUPLICATA only clears the duplicate tick and never sets it.
    ''' </summary>
    Private Sub ImpressionsBindingSource_CurrentChanged(sender As Object, e As EventArgs) Handles ImpressionsBindingSource.CurrentChanged
        If objet_Label.Text = "DUPLICATA" Then
            duplicata_CheckBox.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' Calling Hide and then Show brings up a form that is already open, and setting WindowState to
    ''' Normal restores it if minimized. Show returns at once, so "Prêt" replaces the busy text as
    ''' soon as the form appears, not when printing ends.
    ''' </summary>
    Private Sub afficher_formulaire(ByVal frm As Form)
        F_interface.Label_etat.Text = "Impression en cours.."
        Refresh()
        frm.ShowInTaskbar = True
        frm.Hide()
        frm.Show()
        frm.WindowState = FormWindowState.Normal
        F_interface.Label_etat.Text = "Prêt"
        Refresh()
    End Sub
    Private Sub F_diplomes_FormClosed(sender As Object, e As FormClosedEventArgs)
        Dim mon_message As String = Label_prenom.Text & " " & Label_nom.Text


    End Sub

    Private Sub F_diplomes_Resize(sender As Object, e As System.EventArgs) Handles Me.Resize
        ' Any resize of this form maximizes the main F_interface window.
        F_interface.WindowState = FormWindowState.Maximized
    End Sub
    ''' <summary>
    ''' The log and user databases are opened from _route, either as a local drive or as a UNC
    ''' share, before the user table is filled. The jury table comes from cnn.
    ''' </summary>
    Private Sub F_diplomes_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load

        Select Case _route.ToUpper
            Case "C:"
                Me.MessagesTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & _route & "\zalsatec silver\model\log.ana;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_LOG_DB_PASSWORD"
                Me.UtilisateurTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & _route & "\zalsatec silver\model\route.ana;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_ROUTE_DB_PASSWORD"
                Exit Select
            Case Else
                Me.MessagesTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=\\" & _route & "\zalsatec silver\model\log.ana;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_LOG_DB_PASSWORD"
                Me.UtilisateurTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=\\" & _route & "\zalsatec silver\model\route.ana;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_ROUTE_DB_PASSWORD"
                Exit Select
        End Select
        Me.UtilisateurTableAdapter.Fill(Me.ModelDataSet.utilisateur)

        ' Level 1, or an etape_exam of 0, enables reset and save. Otherwise both keep their
        ' designer state.
        If mon_level = 1 Or etape_exam = 0 Then
            bnt_reinitialiser.Enabled = True
            ResultatBindingNavigatorSaveItem.Enabled = True


        End If


        Me.JuryTableAdapter.Connection.ConnectionString = cnn
        Me.JuryTableAdapter.Fill(Me.ModelDataSet.jury)
        ' The caption takes the centre name for numCentre, so numCentre must already be set when
        ' the form loads.
        Me.Text = "DIPLOMES" & " - " & nomCentre(numCentre)
        ' Under Mono the IEF, centres and schools do not follow the IA and centre chosen, and the
        ' settings typed reach their row only as they change.
        suivre(RiaBindingSource, RiaridenBindingSource, "r_ia_r_iden")
        suivre(RiaridenBindingSource, RidenrcentreBindingSource, "r_iden_r_centre")
        suivre(RidenrcentreBindingSource, RcentreetablissementBindingSource, "r_centre_etablissement")
        ecrire_saisie(Me)
        ' Under Mono a date bound to an empty value throws, where Windows leaves the date shown.
        For Each p As DateTimePicker In {Date_arreteDateTimePicker, Date_pvDateTimePicker, Dte_sessionDateTimePicker, Date_edition}
            ' The value each picker shows at load becomes its null value. A row with no date then
            ' keeps that date on screen.
            p.DataBindings("Value").NullValue = p.Value
        Next
        ' So does a stamp with no image, where Windows shows none; and the picture chosen reaches its
        ' row only when written (see bnt_cachet_Click).
        CachetPictureBox.DataBindings("Image").NullValue = New Bitmap(1, 1)
        Me.Refresh()

    End Sub

    Private Sub mon_prenom_TextChanged(sender As Object, e As EventArgs) Handles mon_prenom.TextChanged
        ' Both boxes are matched as name prefixes on every keystroke. For example, "Ab" and an
        ' empty name give prenom like 'Ab%' and nom like '%', so an empty box matches every name.
        ' Typed text passes through echapper_filtre before it is placed between the quotes.
        Me.ResultatBindingSource.Filter = "prenom like '" & echapper_filtre(mon_prenom.Text) & "%' and nom like '" & echapper_filtre(mon_nom.Text) & "%'"

    End Sub

    Private Sub mon_nom_TextChanged(sender As Object, e As EventArgs) Handles mon_nom.TextChanged
        ' Rebuilds the same filter from both boxes, so changing either one keeps the other's
        ' prefix.
        Me.ResultatBindingSource.Filter = "prenom like '" & echapper_filtre(mon_prenom.Text) & "%' and nom like '" & echapper_filtre(mon_nom.Text) & "%'"

    End Sub

    Private Sub bnt_rechercher_Click(sender As Object, e As EventArgs) Handles bnt_rechercher.Click
        ' Clearing the boxes rewrites the filter to like '%' on both names, which shows every
        ' loaded result whether the panel opens or closes.
        mon_prenom.Text = ""
        mon_nom.Text = ""
        If Panel_rechercher.Visible = False Then
            Panel_rechercher.Visible = True
            mon_prenom.Select()
            Dim mon_message As String = Label_prenom.Text & " " & Label_nom.Text
        Else
            Panel_rechercher.Visible = False
        End If

    End Sub
    ''' <summary>
    ''' Keeps the day and month of each date and replaces the year with an. For example, 15/07/2023
    ''' with an = 2024 becomes 15/07/2024. The text is parsed in the current culture, so that
    ''' culture must read the day first. A 29 February date throws when an is not a leap year.
    ''' Setting the session year to an is what lets valider_diplome accept the session date.
    ''' </summary>
    Private Sub dte_edition()
        Date_arreteDateTimePicker.Value = Convert.ToDateTime(Date_arreteDateTimePicker.Value.Day.ToString & "/" & Date_arreteDateTimePicker.Value.Month.ToString & "/" & an.ToString)
        Date_pvDateTimePicker.Value = Convert.ToDateTime(Date_pvDateTimePicker.Value.Day.ToString & "/" & Date_pvDateTimePicker.Value.Month.ToString & "/" & an.ToString)
        Dte_sessionDateTimePicker.Value = Convert.ToDateTime(Dte_sessionDateTimePicker.Value.Day.ToString & "/" & Dte_sessionDateTimePicker.Value.Month.ToString & "/" & an.ToString)
        ' The edition date becomes today's UTC date in short format. Validate then pushes the
        ' edited values into their bindings.
        Date_edition.Text = (Date.UtcNow.ToShortDateString)
        _an.Text = an
        Me.Validate()
    End Sub

    ''' <summary>
    ''' Loads the admitted candidates of numCentre, sets the option and the individual level,
    ''' records "F" in mon_option, and moves the dates onto an. Any error goes to a message box and
    ''' leaves the status at "Chargement en cours...".
    ''' </summary>
    Private Sub OptionFrancaiseToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OptionFrancaiseToolStripMenuItem.Click
        Try
            etat.Text = "Chargement en cours..."
            Refresh()
            charger_donnees()

            Me.ResultatTableAdapter.Connection.ConnectionString = cnn
            Me.ResultatTableAdapter.FillBy14(Me.ModelDataSet.resultat, numCentre, "FRANCO-ARABE")
            Me.ComboBox_option.Text = "FRANCAIS"
            Me.x_niveau.Text = "INDIVIDUEL"
            etat.Text = "Prêt"
            ' An empty result only changes the status text. The option, mon_option and the dates
            ' are still set.
            If Me.ResultatBindingSource.Count < 1 Then
                etat.Text = "Pas de candidats admis..."
            End If
            mon_option = "F"

            dte_edition()

            Refresh()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Synemex XP.NET" & String.Format(" version {0}", My.Application.Info.Version.ToString()), MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try

    End Sub

    ''' <summary>
    ''' Follows the same steps as the French option but loads through FillBy_arabe and records "A"
    ''' in mon_option.
    ''' </summary>
    Private Sub OptionArabbeToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OptionArabbeToolStripMenuItem.Click
        Try
            etat.Text = "Chargement en cours..."
            Refresh()
            charger_donnees()
            Me.ResultatTableAdapter.Connection.ConnectionString = cnn

            Me.ResultatTableAdapter.FillBy_arabe(Me.ModelDataSet.resultat, numCentre, "FRANCO-ARABE")
            Me.ComboBox_option.Text = "FRANCO-ARABE"
            Me.x_niveau.Text = "INDIVIDUEL"
            etat.Text = "Prêt"
            If Me.ResultatBindingSource.Count < 1 Then
                etat.Text = "Pas de candidats admis..."
            End If
            mon_option = "A"
            dte_edition()
            Refresh()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Synemex XP.NET" & String.Format(" version {0}", My.Application.Info.Version.ToString()), MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try


    End Sub

    Private Sub bnt_filtrer_Click(sender As Object, e As EventArgs) Handles bnt_filtrer.Click

        etat.Text = "Chargement en cours..."
        Refresh()
        ' The chosen centre becomes numCentre and is written to N_centreTextBox before
        ' affiche_centre runs and the results are reloaded.
        numCentre = ComboBox_centre.SelectedValue
        N_centreTextBox.Text = ComboBox_centre.SelectedValue
        affiche_centre()
        ' Types 1 and 3 filter by centre and establishment, and type 2 by centre and jury. Any
        ' other value leaves the loaded results unchanged. choix_N_etablissement.Text must hold a
        ' number, or Convert.ToDecimal throws and the error is shown in a message.
        Try
            Select Case type_examen
                Case 1
                    Me.ResultatTableAdapter.FillBy10(Me.ModelDataSet.resultat, Convert.ToDecimal(ComboBox_centre.SelectedValue), Convert.ToDecimal(choix_N_etablissement.Text))
                    Exit Select
                Case 2
                    Me.ResultatTableAdapter.FillBy3(Me.ModelDataSet.resultat, numCentre, ComboBox_jury.SelectedValue)
                    Exit Select
                Case 3
                    Me.ResultatTableAdapter.FillBy10(Me.ModelDataSet.resultat, Convert.ToDecimal(ComboBox_centre.SelectedValue), Convert.ToDecimal(choix_N_etablissement.Text))
                    Exit Select
            End Select
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Synemex XP.NET" & String.Format(" version {0}", My.Application.Info.Version.ToString()), MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

        ' The status returns to "Prêt" even after an error, and is then replaced when no result is
        ' bound.
        etat.Text = "Prêt"
        If Me.ResultatBindingSource.Count < 1 Then
            etat.Text = "Pas de candidats admis..!"
        End If
        Refresh()

    End Sub

    Private Sub CopierToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CopierToolStripMenuItem.Click
        ' Copies the grid content that the last grid click stored in d.
        copy()

    End Sub

    Private Sub ResultatDataGridView_Click(sender As Object, e As EventArgs) Handles ResultatDataGridView.Click
        ' Each click on either grid stores the selected cells' clipboard content in d for the copy
        ' menu.
        d = ResultatDataGridView.GetClipboardContent()


    End Sub
    Private Sub ImpressionsDataGridView_Click(sender As Object, e As EventArgs) Handles ImpressionsDataGridView.Click
        d = ImpressionsDataGridView.GetClipboardContent()


    End Sub

    Private Sub CachetPictureBox_Click(sender As Object, e As EventArgs) Handles CachetPictureBox.Click

        ' The chosen file is only displayed through ImageLocation here. It reaches the stamp row
        ' when bnt_cachet writes it.
        If OpenFileDialog_cachet.ShowDialog() = DialogResult.OK Then
            CachetPictureBox.ImageLocation = OpenFileDialog_cachet.FileName
        End If
    End Sub

    ''' <summary>
    ''' Behaves as a toggle keyed on the stamp picture's visibility. When the picture is hidden, the
    ''' stamps are loaded from the log database and the panel is shown. When it is visible, the
    ''' picture is written, saved and the panel is hidden.
    ''' </summary>
    Private Sub bnt_cachet_Click(sender As Object, e As EventArgs) Handles bnt_cachet.Click

        Select Case _route.ToUpper
            Case "C:"
                CachetTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & _route & "\zalsatec silver\model\log.ana;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_LOG_DB_PASSWORD"
                Exit Select
            Case Else
                CachetTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=\\" & _route & "\zalsatec silver\model\log.ana;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_LOG_DB_PASSWORD"
                Exit Select
        End Select

        Select Case CachetPictureBox.Visible
            Case False
                Me.CachetTableAdapter.Fill(Me.ModelDataSet.cachet)
                Panel_signature.Visible = True
            Case True
                Validate()
                ' The order of steps is needed: WriteValue puts the picture in the row, EndEdit
                ' commits the row, and only then does Update send it to the database.
                CachetPictureBox.DataBindings("Image").WriteValue()
                CachetBindingSource.EndEdit()
                CachetTableAdapter.Update(Me.ModelDataSet.cachet)
                Panel_signature.Visible = False
        End Select
    End Sub

    ''' <summary>
    ''' Only column 8 acts, and only for a level 2 user on a request whose state is not "I". The
    ''' report selection targets the request's N_ordre. The archive file name is _db followed by an
    ''' and ".ana", for example BAC2024.ana for BAC in 2024, under a local or UNC path as _route
    ''' gives.
    ''' </summary>
    Private Sub ImpressionsDataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles ImpressionsDataGridView.CellContentClick
        Select Case e.ColumnIndex
            Case 0

            Case 7

            Case 8
                If x_etat.Text <> "I" And mon_level = 2 Then
                    selection_repport = "{resultat.N_ordre} like'" & id_resultat.Text & "'"

                    Select Case _route.ToUpper
                        Case "C:"
                            server_report = _route & "\zalsatec silver\archives\" & _db & an & ".ana"


                        Case Else
                            server_report = "\\" & _route & "\zalsatec silver\archives\" & _db & an & ".ana"
                    End Select

                    ' The level is set to INDIVIDUEL before type_diplome, which calls niveau,
                    ' picks the report.
                    x_niveau.Text = "INDIVIDUEL"
                    type_diplome()
                    Try

                        Select Case _route.ToUpper
                            Case "C:"
                                ImpressionsTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & _route & "\zalsatec silver\model\log.ana;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_LOG_DB_PASSWORD"
                                Exit Select
                            Case Else
                                ImpressionsTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=\\" & _route & "\zalsatec silver\model\log.ana;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_LOG_DB_PASSWORD"
                                Exit Select
                        End Select

                        ' The request clicked is marked "I" with a UTC timestamp before the print
                        ' form opens. The list is then reloaded with state "E" for the current
                        ' user.
                        ImpressionsTableAdapter.enregistrer("I", Date.UtcNow, n_dossier.Text)
                        ImpressionsTableAdapter.FillBy3(ModelDataSet.impressions, "E", user)

                        impression()
                        ' The panel closes only after the print form is shown. After an error it
                        ' stays open.
                        Panel_impression.Visible = False
                    Catch ex As Exception
                        MessageBox.Show(ex.Message, "Synemex XP.NET" & String.Format(" version {0}", My.Application.Info.Version.ToString()), MessageBoxButtons.OK, MessageBoxIcon.Error)
                    End Try
                End If
        End Select

    End Sub
End Class
