''' <summary>
''' Lists print requests held in the impressions table of the log database, and lets a
''' decision-maker validate pending requests, print validated ones and view a candidate's centre and
''' result. Every handler that queries data first rebuilds its table adapters' Jet connection
''' strings from declaration._route. The choix_combo mode picks which rows are loaded and which grid
''' columns are visible, and those columns are the clickable actions handled in CellContentClick.
''' Printing always follows one order: declaration.selection_repport and declaration.server_report
''' are set, type_diplome stores a report object in declaration.monEtat, and impression then shows
''' F_imprimer, which reads that shared state.
''' </summary>
Public Class F_diplome_instance
    ''' <summary>
    ''' Writes one audit row with the uppercased form title, the action text x, the UTC time, the
    ''' user and the database name; any exception, including a bad path, is swallowed so logging
    ''' never stops the caller.
    ''' </summary>
    Private Sub suivi(ByVal x As String)
        Try

' Only a route of exactly "C:" (in any case, since it is uppercased) is used as a local drive; any
' other value is treated as a host and prefixed with \\, so a route of "srv01" opens
' \\srv01\...\model\log.ana.
Select Case declaration._route.ToUpper
                Case "C:"
                    Log_utilisateurTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + declaration._route + "\zalsatec silver\model\log.ana;Persist Security Info=True;Jet OLEDB:Database Password=LOG_DB_PASSWORD"
                Case Else

                    Log_utilisateurTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=\\" + declaration._route + "\zalsatec silver\model\log.ana;Persist Security Info=True;Jet OLEDB:Database Password=LOG_DB_PASSWORD"
            End Select
            Log_utilisateurTableAdapter.ecrire(Me.Text.ToUpper, x, Date.UtcNow, declaration.user, declaration._db)
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Puts the selection captured by the last grid click onto the clipboard; if no click has
    ''' stored anything yet, nothing is copied.
    ''' </summary>
    Private Sub copy()
        Me.Refresh()
        If declaration.d IsNot Nothing Then Clipboard.SetDataObject(declaration.d)
    End Sub
    ''' <summary>
    ''' Saves edits made in the grid to the impressions table, then reloads the pending ("E") list
    ''' for the current decision-maker.
    ''' </summary>
    Private Sub validation()
        ToolStripLabel1.Text = "Validation en cours..."
        Select Case declaration._route.ToUpper
            Case "C:"
                ImpressionsTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + declaration._route + "\zalsatec silver\model\log.ana;Persist Security Info=True;Jet OLEDB:Database Password=LOG_DB_PASSWORD"
            Case Else

                ImpressionsTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=\\" + declaration._route + "\zalsatec silver\model\log.ana;Persist Security Info=True;Jet OLEDB:Database Password=LOG_DB_PASSWORD"
        End Select

        Me.Refresh()
        Try
            ' The decision-maker name and the UTC validation date are shown before the row is
            ' committed.
            Label_decideur.Text = declaration.user
            Label_date_validation.Text = Date.UtcNow
            ' With an empty grid CurrentRow is Nothing, so this throws; the error is shown in the
            ' message box and nothing is saved.
            ImpressionsDataGridView.CurrentRow.Selected = True
            ' Validate, then EndEdit, then Update: EndEdit moves the pending edit into the dataset
            ' row, and Update writes only changed rows, so without EndEdit the current row's edit
            ' would not be saved.
            Me.Validate()
            ImpressionsBindingSource.EndEdit()
            ImpressionsTableAdapter.Update(modelDataSet.impressions)
            ImpressionsTableAdapter.FillBy(modelDataSet.impressions, "E", Convert.ToInt32(declaration.id_decideur))
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Synemex XP.NET" + String.Format(" version {0}", My.Application.Info.Version.ToString), MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        ' The status is reset to ready whether or not the save succeeded.
        ToolStripLabel1.Text = "Prêt"
        Me.Refresh()
    End Sub
    ''' <summary>
    ''' Expects declaration.monEtat and the report selection to be set already, as imprimer_etat,
    ''' the column 11 click and bnt_imprimer do.
    ''' </summary>
    Private Sub impression()
        afficher_formulaire(F_imprimer)
    End Sub
    Private Sub charger_Click(sender As System.Object, e As System.EventArgs) Handles charger.Click
        ToolStripLabel1.Text = "Chargement en cours..."
        Me.Refresh()
        ' Clearing the search box raises x_rechercher_TextChanged, which moves the binding
        ' position back to the first row.
        x_rechercher.Text = ""
        Select Case declaration._route.ToUpper
            Case "C:"
                ImpressionsTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + declaration._route + "\zalsatec silver\model\log.ana;Persist Security Info=True;Jet OLEDB:Database Password=LOG_DB_PASSWORD"
            Case Else

                ImpressionsTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=\\" + declaration._route + "\zalsatec silver\model\log.ana;Persist Security Info=True;Jet OLEDB:Database Password=LOG_DB_PASSWORD"
        End Select
        Try

            ' Only the three modes below reload data; any other combo text leaves the grid with
            ' its previous rows. Columns 10 and 11 are the validate and print actions in
            ' CellContentClick, so each mode exposes only the action that fits its rows, and
            ' column 12 (candidate details) stays visible in every mode.
            Select Case choix_combo.Text
                Case "INSTANCES"
                    ' Pending requests are filtered by the decision-maker's id; a non-numeric
                    ' id_decideur makes Convert.ToInt32 throw, which the message box below
                    ' reports.
                    ImpressionsTableAdapter.FillBy(modelDataSet.impressions, "E", Convert.ToInt32(declaration.id_decideur))
                    ImpressionsDataGridView.Columns(1).Visible = True
                    ImpressionsDataGridView.Columns(4).Visible = False
                    ImpressionsDataGridView.Columns(10).Visible = True
                    ImpressionsDataGridView.Columns(11).Visible = False
                    ImpressionsDataGridView.Columns(12).Visible = True
                    ' The print button is enabled only at level 2 and only in this mode; the other
                    ' modes leave its Enabled state as it was.
                    If declaration.mon_level = 2 Then bnt_imprimer.Enabled = True
                Case "HISTORIQUE"
                    ImpressionsTableAdapter.FillBy(modelDataSet.impressions, "I", Convert.ToInt32(declaration.id_decideur))
                    ImpressionsDataGridView.Columns(1).Visible = False
                    ImpressionsDataGridView.Columns(4).Visible = True
                    ImpressionsDataGridView.Columns(10).Visible = False
                    ImpressionsDataGridView.Columns(11).Visible = True
                    ImpressionsDataGridView.Columns(12).Visible = True
                Case "VALIDES"
                    ' Validated requests are filtered by user name through FillBy3, not by the
                    ' decision-maker's id.
                    ImpressionsTableAdapter.FillBy3(modelDataSet.impressions, "V", declaration.user)
                    ImpressionsDataGridView.Columns(1).Visible = False
                    ImpressionsDataGridView.Columns(4).Visible = True
                    ImpressionsDataGridView.Columns(10).Visible = False
                    ImpressionsDataGridView.Columns(11).Visible = True
                    ImpressionsDataGridView.Columns(12).Visible = True
            End Select
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Synemex XP.NET" + String.Format(" version {0}", My.Application.Info.Version.ToString), MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        ToolStripLabel1.Text = "Prêt"
        Me.Refresh()
    End Sub

    Private Sub F_diplome_instance_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
    End Sub

    Private Sub F_diplome_instance_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        ' The users adapter reads route.ana with its own password, while the messages and
        ' impressions adapters read log.ana; local versus UNC paths follow the same "C:" rule as
        ' elsewhere.
        Select Case declaration._route.ToUpper
            Case "C:"
                MessagesTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + declaration._route + "\zalsatec silver\model\log.ana;Persist Security Info=True;Jet OLEDB:Database Password=LOG_DB_PASSWORD"
                ImpressionsTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + declaration._route + "\zalsatec silver\model\log.ana;Persist Security Info=True;Jet OLEDB:Database Password=LOG_DB_PASSWORD"
                UtilisateurTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + declaration._route + "\zalsatec silver\model\route.ana;Persist Security Info=True;Jet OLEDB:Database Password=ROUTE_DB_PASSWORD"
            Case Else
                MessagesTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=\\" + declaration._route + "\zalsatec silver\model\log.ana;Persist Security Info=True;Jet OLEDB:Database Password=LOG_DB_PASSWORD"
                ImpressionsTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=\\" + declaration._route + "\zalsatec silver\model\log.ana;Persist Security Info=True;Jet OLEDB:Database Password=LOG_DB_PASSWORD"
                UtilisateurTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=\\" + declaration._route + "\zalsatec silver\model\route.ana;Persist Security Info=True;Jet OLEDB:Database Password=ROUTE_DB_PASSWORD"
        End Select

        ' Load itself fills only the user table; the impressions grid is filled when charger is
        ' clicked.
        UtilisateurTableAdapter.Fill(Me.modelDataSet.utilisateur)

        choix_combo.Text = "INSTANCES"
        Me.Refresh()
    End Sub

    ''' <summary>
    ''' Every resize maximises F_interface; the grid is hidden while this form is maximised, shown
    ''' when it is normal, and left unchanged when it is minimised.
    ''' </summary>
    Private Sub F_diplome_instance_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        F_interface.WindowState = FormWindowState.Maximized
        If Me.WindowState = FormWindowState.Maximized Then
            ImpressionsDataGridView.Visible = False
        End If
        If Me.WindowState = FormWindowState.Normal Then
            ImpressionsDataGridView.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' type_diplome must run first because impression opens the print form, which works from
    ''' declaration.monEtat.
    ''' </summary>
    Private Sub imprimer_etat()
        type_diplome()
        impression()
    End Sub
    ''' <summary>
    ''' Hide then Show redisplays the form even if it is already open, and WindowState Normal
    ''' restores it if it was minimised. Show does not wait for the form, so the status returns to
    ''' ready as soon as it appears, not when printing ends.
    ''' </summary>
    Private Sub afficher_formulaire(ByVal frm As Form)
        F_interface.Label_etat.Text = "Impression en cours.."
        Me.Refresh()
        frm.ShowInTaskbar = True
        frm.Hide()
        frm.Show()
        frm.WindowState = FormWindowState.Normal
        F_interface.Label_etat.Text = "Prêt"
        Me.Refresh()
    End Sub
    ''' <summary>
    ''' Maps the exam (x_examen) and document type (type_etatLabel) to a report class, e.g. BAC with
    ''' DIPLOME gives diplome_bac and CAP with REGISTRE gives Etat_listing_ep. A pair with no match
    ''' assigns nothing, so declaration.monEtat keeps whatever report the previous call set.
    ''' </summary>
    Private Sub type_diplome()
        Me.Refresh()
        Select Case x_examen.Text
            ' 6EME uses Etat_attestation_autre even for DIPLOME; in every exam, ATTESTATION and
            ' ATT. PROVISOIRE give the same class.
            Case "6EME"
                Select Case type_etatLabel.Text
                    Case "ATTESTATION"
                        declaration.monEtat = New Etat_attestation_autre
                    Case "ATT. PROVISOIRE"
                        declaration.monEtat = New Etat_attestation_autre
                    Case "DIPLOME"
                        declaration.monEtat = New Etat_attestation_autre
                    Case "REGISTRE"
                        declaration.monEtat = New Etat_listing
                End Select

            Case "CFEE"
                Select Case type_etatLabel.Text
                    Case "ATTESTATION"
                        declaration.monEtat = New Etat_attestation_autre
                    Case "ATT. PROVISOIRE"
                        declaration.monEtat = New Etat_attestation_autre
                    Case "DIPLOME"
                        declaration.monEtat = New diplome_cfee
                    Case "REGISTRE"
                        declaration.monEtat = New Etat_listing
                End Select
            Case "BFEM"
                Select Case type_etatLabel.Text
                    Case "ATTESTATION"
                        declaration.monEtat = New Etat_attestation
                    Case "ATT. PROVISOIRE"
                        declaration.monEtat = New Etat_attestation
                    Case "DIPLOME"
                        declaration.monEtat = New diplome_bfem
                    Case "REGISTRE"
                        declaration.monEtat = New Etat_listing
                End Select
            Case "BFEM OCTOBRE"
                Select Case type_etatLabel.Text
                    Case "ATTESTATION"
                        declaration.monEtat = New Etat_attestation
                    Case "ATT. PROVISOIRE"
                        declaration.monEtat = New Etat_attestation
                    Case "DIPLOME"
                        declaration.monEtat = New diplome_bfem
                    Case "REGISTRE"
                        declaration.monEtat = New Etat_listing
                End Select
            Case "BAC"
                Select Case type_etatLabel.Text
                    Case "ATTESTATION"
                        declaration.monEtat = New Etat_attestation
                    Case "ATT. PROVISOIRE"
                        declaration.monEtat = New Etat_attestation
                    Case "DIPLOME"
                        declaration.monEtat = New diplome_bac
                    Case "REGISTRE"
                        declaration.monEtat = New Etat_listing
                End Select
            Case "CAP"
                Select Case type_etatLabel.Text
                    Case "ATTESTATION"
                        declaration.monEtat = New Etat_attestation
                    Case "ATT. PROVISOIRE"
                        declaration.monEtat = New Etat_attestation
                    Case "DIPLOME"
                        declaration.monEtat = New diplome_cap
                    Case "REGISTRE"
                        declaration.monEtat = New Etat_listing_ep
                End Select
            Case "CEAP"
                Select Case type_etatLabel.Text
                    Case "ATTESTATION"
                        declaration.monEtat = New Etat_attestation
                    Case "ATT. PROVISOIRE"
                        declaration.monEtat = New Etat_attestation
                    Case "DIPLOME"
                        declaration.monEtat = New diplome_ceap
                    Case "REGISTRE"
                        declaration.monEtat = New Etat_listing_ep
                End Select
            Case "BSC"
                Select Case type_etatLabel.Text
                    Case "ATTESTATION"
                        declaration.monEtat = New Etat_attestation
                    Case "ATT. PROVISOIRE"
                        declaration.monEtat = New Etat_attestation
                    Case "DIPLOME"
                        declaration.monEtat = New diplome_bsc
                    Case "REGISTRE"
                        declaration.monEtat = New Etat_listing_ep
                End Select

        End Select
    End Sub
    Private Sub ImpressionsDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles ImpressionsDataGridView.CellContentClick
        ' Connections are rebuilt on every click because the route in declaration can change while
        ' the form is open.
        Select Case declaration._route.ToUpper
            Case "C:"
                MessagesTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + declaration._route + "\zalsatec silver\model\log.ana;Persist Security Info=True;Jet OLEDB:Database Password=LOG_DB_PASSWORD"
                ImpressionsTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + declaration._route + "\zalsatec silver\model\log.ana;Persist Security Info=True;Jet OLEDB:Database Password=LOG_DB_PASSWORD"
                UtilisateurTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + declaration._route + "\zalsatec silver\model\route.ana;Persist Security Info=True;Jet OLEDB:Database Password=ROUTE_DB_PASSWORD"
            Case Else
                MessagesTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=\\" + declaration._route + "\zalsatec silver\model\log.ana;Persist Security Info=True;Jet OLEDB:Database Password=LOG_DB_PASSWORD"
                ImpressionsTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=\\" + declaration._route + "\zalsatec silver\model\log.ana;Persist Security Info=True;Jet OLEDB:Database Password=LOG_DB_PASSWORD"
                UtilisateurTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=\\" + declaration._route + "\zalsatec silver\model\route.ana;Persist Security Info=True;Jet OLEDB:Database Password=ROUTE_DB_PASSWORD"
        End Select


        Try
            ' Validation sends a message to the requester (id_utilisateur as Int16) and reloads
            ' today's messages for the current user. It then marks the request "V" with a UTC
            ' timestamp and reloads the "E" list, so the validated row leaves the pending list.
            If e.ColumnIndex = 10 Then
                MessagesTableAdapter.ecrire(Convert.ToInt16(id_utilisateur.Text), "Demande d'impression N°" & n_dossier_Label.Text & " validée par " & declaration.user, Date.UtcNow.Date, declaration.id_user)
                MessagesTableAdapter.FillBy(modelDataSet.messages, declaration.id_user, Date.UtcNow.Date)
                ImpressionsTableAdapter.enregistrer("V", Date.UtcNow, Convert.ToInt32(x_dossier.Text))
                ImpressionsTableAdapter.FillBy(modelDataSet.impressions, "E", Convert.ToInt32(declaration.id_decideur))
            End If
            ' Printing from column 11 only happens when the current row's state label is "V".
            If e.ColumnIndex = 11 And etat_Label.Text = "V" Then

                ' The report is restricted to the candidate whose N_ordre matches x_candidat;
                ' server_report points to the archive file named from the database name and the
                ' year, e.g. _db "bac" and an "2020" give bac2020.ana.
                declaration.selection_repport = "{resultat.N_ordre} like'" & x_candidat.Text & "'"
                declaration.server_report = declaration._route & "\zalsatec silver\archives\" & declaration._db & declaration.an & ".ana"
                type_diplome()
                impression()
                ImpressionsTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + declaration._route + "\zalsatec silver\model\log.ana;Persist Security Info=True;Jet OLEDB:Database Password=LOG_DB_PASSWORD"
                ' After the print form opens, the request is marked "I" and the validated list is
                ' reloaded, so the printed row drops out of it.
                ImpressionsTableAdapter.enregistrer("I", Date.UtcNow, Convert.ToInt32(x_dossier.Text))
                ImpressionsTableAdapter.FillBy3(modelDataSet.impressions, "V", declaration.user)

            End If
            ' Column 12 loads the candidate's centre and result and shows them in the details
            ' panel.
            If e.ColumnIndex = 12 Then
                afficher_candidat()
                Panel_afficher.Visible = True
            End If

        Catch ex As Exception
        End Try
    End Sub

    Private Sub CopierToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopierToolStripMenuItem.Click
        copy()
    End Sub

    Private Sub ImpressionsDataGridView_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImpressionsDataGridView.Click
        ' Each click stores the current cell selection as a data object, which copy later puts on
        ' the clipboard.
        declaration.d = ImpressionsDataGridView.GetClipboardContent()
    End Sub

    Private Sub fermer_impression_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles fermer_impression.Click
        Panel_afficher.Visible = False
    End Sub

    ''' <summary>
    ''' Reads from declaration.cnn rather than the log database: the centre is selected by its
    ''' numeric id in x_centre, and results by the candidate text. Errors are swallowed, so the
    ''' panel may still show the previous candidate's data.
    ''' </summary>
    Private Sub afficher_candidat()
        Me.Refresh()
        Try
            CentreTableAdapter.Connection.ConnectionString = declaration.cnn
            CentreTableAdapter.FillBy(modelDataSet.centre, Convert.ToInt32(x_centre.Text))
            ResultatTableAdapter.Connection.ConnectionString = declaration.cnn
            ResultatTableAdapter.FillBy11(modelDataSet.resultat, x_candidat.Text)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub x_rechercher_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles x_rechercher.Click
        ' Clicking the search box clears it, which also returns the binding position to the first
        ' row.
        x_rechercher.Text = ""
    End Sub

    Private Sub x_rechercher_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles x_rechercher.TextChanged
        ' Resetting to 0 first means an empty search always shows the first row.
        ImpressionsBindingSource.Position = 0
        If x_rechercher.TextLength > 0 Then
            ' Find looks for a whole n_dossier value equal to the text, not a prefix, so a partly
            ' typed number finds no match.
            ImpressionsBindingSource.Position = ImpressionsBindingSource.Find("n_dossier", x_rechercher.Text)
        End If
    End Sub

    Private Sub bnt_imprimer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bnt_imprimer.Click
        ' Unlike the column 11 path, this selects the report row by resultat.id, and it does not
        ' mark the request "I" after printing.
        declaration.selection_repport = "{resultat.id} like'" & x_candidat.Text & "'"
        declaration.server_report = declaration._route & "\zalsatec silver\archives\" & declaration._db & declaration.an & ".ana"
        type_diplome()
        Select Case declaration._route.ToUpper
            Case "C:"
                ImpressionsTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + declaration._route + "\zalsatec silver\model\log.ana;Persist Security Info=True;Jet OLEDB:Database Password=LOG_DB_PASSWORD"

            Case Else
                ImpressionsTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=\\" + declaration._route + "\zalsatec silver\model\log.ana;Persist Security Info=True;Jet OLEDB:Database Password=LOG_DB_PASSWORD"
        End Select
        ' The validated list is reloaded before the print form opens, so the grid shows the user's
        ' "V" rows whatever mode was selected.
        ImpressionsTableAdapter.FillBy3(modelDataSet.impressions, "V", declaration.user)
        impression()
    End Sub
End Class
