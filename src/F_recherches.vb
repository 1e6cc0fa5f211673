''' <summary>
''' Searches candidate and result records in the live exam database or in a yearly archive file,
''' shows them in one grid, and prints a grade transcript for the selected candidate. Connection
''' strings come from the shared declaration module. The route value picks either a local path or a
''' "\\" server share, and declaration.cnn serves the live database, while archive() points the same
''' table adapters at an archive file named from the exam and year fields. The two radio buttons
''' decide whether the grid binds to candidat or resultat rows, and type_imprimer reads that same
''' choice plus archives_Panel visibility to fill declaration.monEtat, server_report and
''' selection_repport before showing F_imprimer. Several search and print actions send a line to
''' suivi, which writes it to the log database and drops any error.
''' </summary>
Public Class F_recherches

    ''' <summary>
    ''' Writes one log row holding this form's title uppercased, the message x, the current UTC
    ''' time, declaration.user and declaration._db. The log connection is rebuilt from the route on
    ''' every call. Any exception, including an unreachable log file, is swallowed, so a logging
    ''' failure never reaches the caller.
    ''' </summary>
    Private Sub suivi(ByVal x As String)
        Try
            ' The route is compared uppercased, so "c:" counts as local. Any other value is taken
            ' as a server name and prefixed with "\\". For example, "SERVEUR" gives
            ' "\\SERVEUR\zalsatec silver\model\log.ana".
            Select Case declaration._route.ToUpper
                Case "C:"
                    Log_utilisateurTableAdapter.Connection.ConnectionString = ("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & declaration._route & "\zalsatec silver\model\log.ana;Persist Security Info=True;Jet OLEDB:Database Password=LOG_DB_PASSWORD")
                Case Else
                    Log_utilisateurTableAdapter.Connection.ConnectionString = ("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=\\" & declaration._route & "\zalsatec silver\model\log.ana;Persist Security Info=True;Jet OLEDB:Database Password=LOG_DB_PASSWORD")
            End Select
            Log_utilisateurTableAdapter.ecrire(Me.Text.ToUpper, x, System.DateTime.UtcNow, declaration.user, declaration._db)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Search criteria that bnt_rech_Click fills and then clears after each search. The text fields
    ''' get a trailing "%" for prefix matching, so "DIA" becomes "DIA%", and an empty box becomes
    ''' "%", which matches every value.
    ''' </summary>
    Dim nom As String
    Dim prenom As String

    Dim lieu As String
    Dim ex_option As String
    ''' <summary>
    ''' Birth date filter. Because Date is a value type, Nothing here means the default date, and
    ''' bnt_rech_Click compares against that default to decide whether a date was entered.
    ''' </summary>
    Dim ne As Date
    ''' <summary>
    ''' Set to 0 on load and after printing or saving, and to 2 by the transcript menu item. No code
    ''' in this form reads it.
    ''' </summary>
    Dim choix As Integer

    ''' <summary>
    ''' r_examen and r_annee are set from the first character of idTextBox. This form reads none of
    ''' these four fields.
    ''' </summary>
    Dim r_examen As String
    Dim r_annee As String
    Dim r_centre As String
    Dim r_inscrit As String


    ''' <summary>
    ''' Copies declaration.d, the grid selection captured by candidats_dataview_Click, to the
    ''' clipboard. If the grid has not been clicked yet, nothing is copied.
    ''' </summary>
    Private Sub copy()
        Me.Refresh()
        If declaration.d IsNot Nothing Then Clipboard.SetDataObject(declaration.d)
    End Sub
    ''' <summary>
    ''' Points the exam and user adapters at route.ana and the message and print adapters at
    ''' log.ana, using the same local-or-server rule as suivi. It then loads exams through FillBy1
    ''' with a "%" wildcard and declaration.id_user, and loads all users.
    ''' </summary>
    Private Sub recherches_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Select Case declaration._route.ToUpper
            Case "C:"
                ExamenTableAdapter.Connection.ConnectionString = ("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & declaration._route & "\zalsatec silver\model\route.ana;Persist Security Info=True;Jet OLEDB:Database Password=ROUTE_DB_PASSWORD")
                UtilisateurTableAdapter.Connection.ConnectionString = ("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & declaration._route & "\zalsatec silver\model\route.ana;Persist Security Info=True;Jet OLEDB:Database Password=ROUTE_DB_PASSWORD")
                MessagesTableAdapter.Connection.ConnectionString = ("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & declaration._route & "\zalsatec silver\model\log.ana;Persist Security Info=True;Jet OLEDB:Database Password=LOG_DB_PASSWORD")
                ImpressionsTableAdapter.Connection.ConnectionString = ("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & declaration._route & "\zalsatec silver\model\log.ana;Persist Security Info=True;Jet OLEDB:Database Password=LOG_DB_PASSWORD")
            Case Else
                ExamenTableAdapter.Connection.ConnectionString = ("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=\\" & declaration._route & "\zalsatec silver\model\route.ana;Persist Security Info=True;Jet OLEDB:Database Password=ROUTE_DB_PASSWORD")
                UtilisateurTableAdapter.Connection.ConnectionString = ("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=\\" & declaration._route & "\zalsatec silver\model\route.ana;Persist Security Info=True;Jet OLEDB:Database Password=ROUTE_DB_PASSWORD")
                MessagesTableAdapter.Connection.ConnectionString = ("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=\\" & declaration._route & "\zalsatec silver\model\log.ana;Persist Security Info=True;Jet OLEDB:Database Password=LOG_DB_PASSWORD")
                ImpressionsTableAdapter.Connection.ConnectionString = ("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=\\" & declaration._route & "\zalsatec silver\model\log.ana;Persist Security Info=True;Jet OLEDB:Database Password=LOG_DB_PASSWORD")

        End Select

        Me.ExamenTableAdapter.FillBy1(Me.ModelDataSet.examen, "%", declaration.id_user)
        Me.UtilisateurTableAdapter.Fill(Me.ModelDataSet.utilisateur)

        ' The diploma adapter only gets the live connection here; it is not filled on load.
        Me.DiplomeTableAdapter.Connection.ConnectionString = declaration.cnn


        Me.ToolStripLabel1.Text = "Chargement en cours..."
        choix = 0
        ' Exam types 1 and 2 label the field "ETAB.:" and type 3 labels it "SERV.:". Any other
        ' type keeps the designer text.
        Select Case declaration.type_examen
            Case 1
                Me.Label5.Text = "ETAB.:"
            Case 2
                Me.Label5.Text = "ETAB.:"
            Case 3
                Me.Label5.Text = "SERV.:"
        End Select
        Me.ToolStripLabel1.Text = "Prêt"
        Me.Refresh()

    End Sub

    Private Sub RelevéDeNotesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RelevéDeNotesToolStripMenuItem.Click
        Me.Refresh()
        choix = 2
    End Sub


    ''' <summary>
    ''' Reloads every row of declaration.numCentre into whichever table the radio buttons select,
    ''' after removing the binding filter so the grid shows all of them.
    ''' </summary>
    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        If candidat_RadioButton.Checked Then
            Me.CandidatBindingSource.RemoveFilter()
            Me.CandidatTableAdapter.FillBy(Me.ModelDataSet.candidat, declaration.numCentre)
        Else
            Me.ResultatBindingSource.RemoveFilter()
            Me.ResultatTableAdapter.FillBy(Me.ModelDataSet.resultat, declaration.numCentre)
        End If


        Me.ToolStripLabel1.Text = "Prêt"
        Me.ToolStripLabel1.Owner.Refresh()

    End Sub
    ''' <summary>
    ''' Prepares the shared report settings for mtype and opens the print form. Only "releve" is
    ''' handled; any other mtype leaves monEtat and selection_repport as the previous call left
    ''' them.
    ''' </summary>
    Private Sub type_imprimer(ByVal mtype As String)
        declaration.titre_etat = "Relevé de notes"
        ' With the archive panel open, the report file name is the exam text followed directly by
        ' the year text plus ".ana", with no separator between them. This is the same file that
        ' archive() searched.
        If archives_Panel.Visible Then
            Select Case declaration._route.ToUpper
                Case "C:"
                    declaration.server_report = declaration._route & "\zalsatec silver\archives\" & examenComboBox.Text & anneeTextBox.Text & ".ana"

                Case Else
                    declaration.server_report = "\\" & declaration._route & "\zalsatec silver\archives\" & examenComboBox.Text & anneeTextBox.Text & ".ana"
            End Select

            ' The archived exam kind drives the report. SIMPLE and PROFESSIONNEL filter on centre
            ' and registration number, A JURY also filters on jury, and PROFESSIONNEL uses the
            ' Etat_r_note_ep layout. An unmatched value keeps the previous report settings.
            Select Case examenComboBox.SelectedValue
                Case "SIMPLE"
                    Select Case mtype
                        Case "releve"
                            declaration.monEtat = New Etat_r_note
                            ' Numbers are pasted in without quotes. For example, centre 12 and
                            ' registration "345" give "{candidat.centre}=12 and
                            ' {candidat.N_inscrit}=345".
                            declaration.selection_repport = "{candidat.centre}=" & cdt_centre.SelectedValue & " and {candidat.N_inscrit}=" & cdt_n_inscrit.Text

                    End Select
                Case "A JURY"
                    Select Case mtype
                        Case "releve"
                            declaration.monEtat = New Etat_r_note
                            ' The jury text is quoted, so jury "J1" appends " and {candidat.jury}
                            ' like 'J1'".
                            declaration.selection_repport = "{candidat.centre}=" & cdt_centre.SelectedValue & " and {candidat.N_inscrit}=" & cdt_n_inscrit.Text & " and {candidat.jury} like '" & cdt_jury.Text & "'"
                    End Select
                Case "PROFESSIONNEL"
                    Select Case mtype
                        Case "releve"
                            declaration.monEtat = New Etat_r_note_ep
                            declaration.selection_repport = "{candidat.centre}=" & cdt_centre.SelectedValue & " and {candidat.N_inscrit}=" & cdt_n_inscrit.Text

                    End Select
            End Select

        Else

            ' Outside archive mode, the report reads the file named from declaration._db and
            ' declaration.an.
            Select Case declaration._route.ToUpper
                Case "C:"
                    declaration.server_report = declaration._route & "\zalsatec silver\archives\" & declaration._db & CStr(declaration.an) & ".ana"
                Case Else
                    declaration.server_report = "\\" & declaration._route & "\zalsatec silver\archives\" & declaration._db & CStr(declaration.an) & ".ana"
            End Select

            ' Types 1, 2 and 3 mirror SIMPLE, A JURY and PROFESSIONNEL. Here the selection is set
            ' only in candidate mode, so in result mode the previous selection_repport is kept.
            Select Case declaration.type_examen
                Case 1
                    Select Case mtype
                        Case "releve"
                            declaration.monEtat = New Etat_r_note
                            If candidat_RadioButton.Checked Then
                                declaration.selection_repport = "{candidat.centre}=" & cdt_centre.SelectedValue & " and {candidat.N_inscrit}=" & cdt_n_inscrit.Text

                            End If
                    End Select
                Case 2
                    Select Case mtype
                        Case "releve"
                            declaration.monEtat = New Etat_r_note
                            If candidat_RadioButton.Checked Then
                                declaration.selection_repport = "{candidat.centre}=" & cdt_centre.SelectedValue & " and {candidat.N_inscrit}=" & cdt_n_inscrit.Text & " and {candidat.jury} like '" & cdt_jury.Text & "'"

                            End If
                    End Select
                Case 3
                    Select Case mtype
                        Case "releve"
                            declaration.monEtat = New Etat_r_note_ep
                            If candidat_RadioButton.Checked Then
                                declaration.selection_repport = "{candidat.centre}=" & cdt_centre.SelectedValue & " and {candidat.N_inscrit}=" & cdt_n_inscrit.Text

                            End If
                    End Select
            End Select
        End If

        ' Every declaration value above is assigned before F_imprimer is shown.
        afficher_formulaire(F_imprimer)
        choix = 0
        ' The cell indexes follow the designer's column order: 5 is N_inscrit, 7 is nom and 8 is ne.
        ' Reordering the grid columns changes what this log line records.
        suivi("IMPRIMER LE RELEVE DE NOTES DU CANDIDAT N°TABLE " & candidats_dataview.CurrentRow.Cells(5).Value & " " & candidats_dataview.CurrentRow.Cells(7).Value & " " & candidats_dataview.CurrentRow.Cells(8).Value)

    End Sub


    ''' <summary>
    ''' Runs a name, first name, place and optional birth date search against the live database,
    ''' filling the candidat or resultat table depending on the radio buttons. The jury,
    ''' establishment and centre lookup tables are refilled before the main query on every search.
    ''' Any error, such as unparseable date text, clears the criteria and shows the message.
    ''' </summary>
    Private Sub bnt_rech_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bnt_rech.Click
        Me.ToolStripLabel1.Text = "Recherche en cours..."
        Me.Refresh()
        Try


            nom = CStr(mon_nom.Text + "%")
            prenom = CStr(mon_prenom.Text + "%")
            ' A String compared with Nothing is treated as empty, so an empty date box leaves ne
            ' at its default. Non-date text throws during the conversion to Date.
            If ma_date.Text <> Nothing Then ne = ma_date.Text
            lieu = CStr(mon_lieu.Text + "%")


            If candidat_RadioButton.Checked Then
                candidats_dataview.DataSource = CandidatBindingSource
                CandidatBindingNavigator.BindingSource = CandidatBindingSource
                EtablissementTableAdapter.Connection.ConnectionString = declaration.cnn
                CentreTableAdapter.Connection.ConnectionString = declaration.cnn
                CandidatTableAdapter.Connection.ConnectionString = declaration.cnn
                JuryTableAdapter.Connection.ConnectionString = declaration.cnn
                JuryTableAdapter.Fill(Me.ModelDataSet.jury)
                EtablissementTableAdapter.Fill(Me.ModelDataSet.etablissement)
                CentreTableAdapter.Fill(Me.ModelDataSet.centre)

                ' A date that was entered selects the query that also filters on birth date
                ' (FillBy1). Otherwise candidates use FillBy5 and results use FillBy2.
                If ne <> Nothing Then
                    Me.CandidatTableAdapter.FillBy1(Me.ModelDataSet.candidat, nom, prenom, ne, lieu)
                Else
                    Me.CandidatTableAdapter.FillBy5(Me.ModelDataSet.candidat, nom, prenom, lieu)
                End If
                Me.CandidatBindingSource.Position = 0
                Me.ToolStripLabel1.Text = "Prêt"
                If Me.CandidatBindingSource.Count < 1 Then Me.ToolStripLabel1.Text = "Pas d'enregistrement..."
                Me.Refresh()
            Else
                ' Result mode rebinds both the grid and the navigator to the result source and
                ' shows the centre combo.
                candidats_dataview.DataSource = ResultatBindingSource
                CandidatBindingNavigator.BindingSource = ResultatBindingSource
                cdt_centre.Visible = True
                EtablissementTableAdapter.Connection.ConnectionString = declaration.cnn
                CentreTableAdapter.Connection.ConnectionString = declaration.cnn
                ResultatTableAdapter.Connection.ConnectionString = declaration.cnn
                JuryTableAdapter.Connection.ConnectionString = declaration.cnn
                JuryTableAdapter.Fill(Me.ModelDataSet.jury)
                EtablissementTableAdapter.Fill(Me.ModelDataSet.etablissement)
                CentreTableAdapter.Fill(Me.ModelDataSet.centre)


                If ne <> Nothing Then
                    Me.ResultatTableAdapter.FillBy1(Me.ModelDataSet.resultat, nom, prenom, ne, lieu)
                Else
                    Me.ResultatTableAdapter.FillBy2(Me.ModelDataSet.resultat, nom, prenom, lieu)
                End If
                Me.ResultatBindingSource.Position = 0
                Me.ToolStripLabel1.Text = "Prêt"
                If Me.ResultatBindingSource.Count < 1 Then Me.ToolStripLabel1.Text = "Pas d'enregistrement..."
                Me.Refresh()

            End If

            ' Clearing the criteria here and in the catch makes the next search start with no
            ' date, unless a new date is typed.
            nom = Nothing
            prenom = Nothing

            ne = Nothing
            lieu = Nothing
        Catch EX As Exception
            nom = Nothing
            prenom = Nothing
            ne = Nothing
            lieu = Nothing
            MessageBox.Show(EX.Message, "Synemex XP.NET" + String.Format(" version {0}", My.Application.Info.Version.ToString), MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Only clicks in column 0 trigger printing, and only in candidate mode. Any error while
    ''' preparing the print, such as having no current row, is ignored.
    ''' </summary>
    Private Sub candidats_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles candidats_dataview.CellContentClick

        If e.ColumnIndex = 0 Then
            candidats_dataview.CurrentRow.Selected = True
            Try
                If candidat_RadioButton.Checked Then type_imprimer("releve")
            Catch ex As Exception

            End Try
        End If
    End Sub
    ''' <summary>
    ''' Calling Hide then Show brings an already open form to the front, and setting WindowState to
    ''' Normal restores it if minimized. The status label on F_interface reads "Impression en
    ''' cours.." only for the length of this call.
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
    ''' Validate and EndEdit push the edit still open in the grid into the dataset before Update.
    ''' Without them, the row being edited would not be written.
    ''' </summary>
    Private Sub bnt_enr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Me.ToolStripLabel1.Text = "Enregistrement en cours..."
        Me.ToolStripLabel1.Owner.Refresh()
        Me.Validate()
        Me.CandidatBindingSource.EndEdit()
        Me.CandidatTableAdapter.Update(Me.ModelDataSet.candidat)

        choix = 0
        Me.ToolStripLabel1.Text = "Prêt"
        Me.ToolStripLabel1.Owner.Refresh()
        suivi("ENREGISTRER")

    End Sub

    ''' <summary>
    ''' Any resize of this form maximizes F_interface.
    ''' </summary>
    Private Sub F_recherches_Resize(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Resize
        F_interface.WindowState = FormWindowState.Maximized
    End Sub
    ''' <summary>
    ''' Picks the diploma layout from the database name, or from the exam text when the archive
    ''' panel is open. "BFEM OCTOBRE" shares the BFEM layout, and a name with no case leaves monEtat
    ''' unchanged.
    ''' </summary>
    Private Sub type_diplome()
        Me.Refresh()
        Dim [ctype] As String = declaration._db.ToString
        If archives_Panel.Visible Then [ctype] = examenComboBox.Text
        Select Case [ctype]
            Case "CFEE"
                declaration.monEtat = New diplome_cfee
                valider()
            Case "BFEM"
                declaration.monEtat = New diplome_bfem
                valider()
            Case "BFEM OCTOBRE"
                declaration.monEtat = New diplome_bfem
                valider()
            Case "BAC"
                declaration.monEtat = New diplome_bac
                valider()
            Case "CAP"
                declaration.monEtat = New diplome_cap
                valider()
            Case "CEAP"
                declaration.monEtat = New diplome_ceap
                valider()
            Case "BSC"
                declaration.monEtat = New diplome_bsc
                valider()
        End Select
    End Sub


    Private Sub valider()
    End Sub

    ''' <summary>
    ''' The print request menu item is enabled only while the admitted filter is checked. The
    ''' results panel is brought forward either way.
    ''' </summary>
    Private Sub admis_RadioButton_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles admis_RadioButton.CheckedChanged
        If admis_RadioButton.Checked Then
            DemandeDimpressionToolStripMenuItem.Enabled = True
        Else
            DemandeDimpressionToolStripMenuItem.Enabled = False
        End If
        Panel_rst.BringToFront()

    End Sub

    Private Sub CopierToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopierToolStripMenuItem.Click
        copy()


    End Sub



    ''' <summary>
    ''' Captures the selected cells as a clipboard data object, which the Copy menu item places
    ''' later through copy().
    ''' </summary>
    Private Sub candidats_dataview_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles candidats_dataview.Click
        declaration.d = candidats_dataview.GetClipboardContent
    End Sub



    ''' <summary>
    ''' Hides the archive panel and refills both tables through FillBy with 0, as init_champs does,
    ''' but keeps the field values.
    ''' </summary>
    Private Sub fermer_archive_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles fermer_archive.Click
        archives_Panel.Visible = False
        Me.ResultatTableAdapter.FillBy(Me.ModelDataSet.resultat, 0)
        Me.CandidatTableAdapter.FillBy(Me.ModelDataSet.candidat, 0)

    End Sub

    ''' <summary>
    ''' The status text changes on every key, but the lookup only runs on Enter. A non-numeric id
    ''' throws in Convert.ToDecimal, and the catch just restores the status.
    ''' </summary>
    Private Sub idTextBox_KeyDown(sender As Object, e As KeyEventArgs) Handles idTextBox.KeyDown
        Try
            Me.ToolStripLabel1.Text = "Recherche en cours..."
            Me.ToolStripLabel1.Owner.Refresh()

            ' Every key press updates the status label, but the code lookup runs only on Enter.
            If e.KeyCode = Keys.Enter Then


                Me.CandidatTableAdapter.Connection.ConnectionString = declaration.cnn
                Me.CandidatTableAdapter.FillBy12(Me.ModelDataSet.candidat, Convert.ToDecimal(Me.idTextBox.Text))
            End If
            Me.ToolStripLabel1.Text = "Prêt"
            Me.ToolStripLabel1.Owner.Refresh()
        Catch ex As Exception
            Me.ToolStripLabel1.Text = "Prêt"
            Me.ToolStripLabel1.Owner.Refresh()
        End Try
    End Sub

    ''' <summary>
    ''' Opening the archive panel clears the fields and points the result and candidate adapters
    ''' back at the live database.
    ''' </summary>
    Private Sub ArchivesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ArchivesToolStripMenuItem.Click
        archives_Panel.Visible = True
        init_champs()


    End Sub

    ''' <summary>
    ''' PerformClick runs the archive menu handler, then the form switches to candidate mode and
    ''' brings the candidate panel forward.
    ''' </summary>
    Private Sub bnt_archives_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bnt_archives.Click
        ArchivesToolStripMenuItem.PerformClick()
        candidat_RadioButton.Checked = True
        Panel_cdt.BringToFront()
    End Sub

    Private Sub bnt_code_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bnt_code.Click
        init_champs()
        idTextBox.Select()
    End Sub

    Private Sub candidat_RadioButton_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles candidat_RadioButton.CheckedChanged
        Panel_cdt.BringToFront()
    End Sub

    Private Sub cdt_centre_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cdt_centre.SelectedIndexChanged

    End Sub
    ''' <summary>
    ''' Resets the four search fields and reconnects the result and candidate adapters to
    ''' declaration.cnn. That undoes archive()'s switch to an archive file for those two adapters.
    ''' </summary>
    Private Sub init_champs()
        anneeTextBox.Text = Nothing
        ncentreTextBox.Text = Nothing
        ninscritTextBox.Text = Nothing
        idTextBox.Text = Nothing
        ResultatTableAdapter.Connection.ConnectionString = declaration.cnn
        CandidatTableAdapter.Connection.ConnectionString = declaration.cnn
        Me.ResultatTableAdapter.FillBy(Me.ModelDataSet.resultat, 0)
        Me.CandidatTableAdapter.FillBy(Me.ModelDataSet.candidat, 0)
    End Sub

    ''' <summary>
    ''' Both fields receive the same first character of the code. Clearing the box leaves their
    ''' previous values in place.
    ''' </summary>
    Private Sub idTextBox_TextChanged(sender As Object, e As EventArgs) Handles idTextBox.TextChanged
        If idTextBox.Text.Length >= 1 Then
            r_examen = idTextBox.Text.Substring(0, 1)
            r_annee = idTextBox.Text.Substring(0, 1)
        End If

    End Sub

    ''' <summary>
    ''' Key value 13 is Enter, which runs the archive search with the current exam, year, centre and
    ''' registration fields.
    ''' </summary>
    Private Sub ninscritTextBox_KeyDown(sender As Object, e As KeyEventArgs) Handles ninscritTextBox.KeyDown
        If e.KeyValue = 13 Then archive()
    End Sub

    ''' <summary>
    ''' Leaving the registration box moves focus to the exam combo.
    ''' </summary>
    Private Sub ninscritTextBox_LostFocus(sender As Object, e As EventArgs) Handles ninscritTextBox.LostFocus
        examenComboBox.Select()
    End Sub

    ''' <summary>
    ''' Looks up one candidate in the live database by centre and registration number. For centre
    ''' "12" and registration "345", FillBy10 receives 345 first and then 12, and the log line ends
    ''' " 345 12". Empty or non-numeric text makes Convert.ToInt32 throw, and the catch then clears
    ''' the fields through init_champs.
    ''' </summary>
    Private Sub bnt_rechercher_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bnt_rechercher.Click
        Try
            Me.ToolStripLabel1.Text = "Recherche en cours..."
            Me.ToolStripLabel1.Owner.Refresh()

            Me.CentreTableAdapter.Connection.ConnectionString = declaration.cnn
            Me.CandidatTableAdapter.Connection.ConnectionString = declaration.cnn
            Me.EtablissementTableAdapter.Connection.ConnectionString = declaration.cnn
            Me.JuryTableAdapter.Connection.ConnectionString = declaration.cnn
            Me.JuryTableAdapter.Fill(Me.ModelDataSet.jury)
            Me.EtablissementTableAdapter.Fill(Me.ModelDataSet.etablissement)

            Me.CentreTableAdapter.FillBy(Me.ModelDataSet.centre, Convert.ToInt32(ncentreTextBox.Text))
            Me.CandidatTableAdapter.FillBy10(Me.ModelDataSet.candidat, Convert.ToInt32(ninscritTextBox.Text), Convert.ToInt32(ncentreTextBox.Text))
            suivi("RECHERCHER CANDIDAT " & examenComboBox.Text & anneeTextBox.Text & " " & ninscritTextBox.Text & " " & ncentreTextBox.Text)
            Me.ToolStripLabel1.Text = "Prêt"
            Me.ToolStripLabel1.Owner.Refresh()



        Catch EX As Exception
            Me.ToolStripLabel1.Text = "Prêt"
            Me.ToolStripLabel1.Owner.Refresh()
            init_champs()
        End Try
    End Sub

    ''' <summary>
    ''' Loads the centre typed in ncentreTextBox and then the parameterless FillBy23 candidate
    ''' query. A centre number that cannot be parsed stops the search before FillBy23 runs and
    ''' resets the fields.
    ''' </summary>
    Private Sub bnt_sans_etablissement_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bnt_sans_etablissement.Click
        Try
            Me.ToolStripLabel1.Text = "Recherche en cours..."
            Me.ToolStripLabel1.Owner.Refresh()

            Me.CentreTableAdapter.Connection.ConnectionString = declaration.cnn
            Me.CandidatTableAdapter.Connection.ConnectionString = declaration.cnn

            Me.CentreTableAdapter.FillBy(Me.ModelDataSet.centre, Convert.ToInt32(ncentreTextBox.Text))
            Me.CandidatTableAdapter.FillBy23(Me.ModelDataSet.candidat)
            suivi("RECHERCHER CANDIDAT SANS ETABLISSEMENT")
            Me.ToolStripLabel1.Text = "Prêt"
            Me.ToolStripLabel1.Owner.Refresh()

        Catch EX As Exception
            Me.ToolStripLabel1.Text = "Prêt"
            Me.ToolStripLabel1.Owner.Refresh()
            init_champs()
        End Try
    End Sub

    ''' <summary>
    ''' Runs the same centre and registration search as bnt_rechercher_Click, but switches all four
    ''' adapters to the archive file for the typed exam and year. The adapters stay on that file
    ''' until init_champs or another search resets them. On failure, the fields are kept, so the
    ''' user can correct them.
    ''' </summary>
    Private Sub archive()

        Dim ch As String

        Select Case declaration._route.ToUpper
            Case "C:"
                ch = ("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & declaration._route & "\zalsatec silver\archives\" & examenComboBox.Text & anneeTextBox.Text & ".ana;Persist Security Info=True;Jet OLEDB:Database Password=LOG_DB_PASSWORD")
            Case Else
                ch = ("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=\\" & declaration._route & "\zalsatec silver\archives\" & examenComboBox.Text & anneeTextBox.Text & ".ana;Persist Security Info=True;Jet OLEDB:Database Password=LOG_DB_PASSWORD")
        End Select
        Try
            Me.ToolStripLabel1.Text = "Recherche en cours..."
            Me.ToolStripLabel1.Owner.Refresh()

            Me.CentreTableAdapter.Connection.ConnectionString = ch
            Me.EtablissementTableAdapter.Connection.ConnectionString = ch
            Me.JuryTableAdapter.Connection.ConnectionString = ch
            Me.CandidatTableAdapter.Connection.ConnectionString = ch

            ' The establishment and jury tables are loaded in full from the archive, before the
            ' centre and candidate queries that depend on the parsed numbers.
            Me.EtablissementTableAdapter.Fill(Me.ModelDataSet.etablissement)
            Me.JuryTableAdapter.Fill(Me.ModelDataSet.jury)


            Me.CentreTableAdapter.FillBy(Me.ModelDataSet.centre, Convert.ToInt32(ncentreTextBox.Text))
            Me.CandidatTableAdapter.FillBy10(Me.ModelDataSet.candidat, Convert.ToInt32(ninscritTextBox.Text), Convert.ToInt32(ncentreTextBox.Text))
            suivi("RECHERCHER CANDIDAT " & examenComboBox.Text & anneeTextBox.Text & " " & ninscritTextBox.Text & " " & ncentreTextBox.Text)
            Me.ToolStripLabel1.Text = "Prêt"
            Me.ToolStripLabel1.Owner.Refresh()
        Catch ex As Exception
            Me.ToolStripLabel1.Text = "Prêt"
            Me.ToolStripLabel1.Owner.Refresh()
        End Try
    End Sub

    ''' <summary>
    ''' Double-clicking the year box clears every search field and reconnects the result and
    ''' candidate adapters to the live database.
    ''' </summary>
    Private Sub anneeTextBox_DoubleClick(sender As Object, e As EventArgs) Handles anneeTextBox.DoubleClick
        init_champs()
    End Sub

End Class
