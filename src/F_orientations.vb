''' <summary>
''' Assigns exam candidates (resultat rows) to a receiving school (a base_cem row) up to its seat
''' count, cancels assignments, searches candidates and opens printed reports. Load fills centres
''' and establishments, then the load button or a drop-down refills resultat for the chosen centre
''' and establishment and reapplies the language filter. An assignment is made by putting the
''' school's code_cem into orienter_cem_label for the current row, and the change is written back
''' through bnt_enregistrer. State is shared through the declaration module: cnn is set on an
''' adapter before it is used, and server_report, selection_repport, monEtat and titre_etat are set
''' before afficher_formulaire(F_imprimer). Most actions write an audit line through suivi.
''' </summary>
Public Class F_orientations
    Dim prenom, nom, lieu, ne As String
    ''' <summary>
    ''' Writes an audit row through Log_utilisateurTableAdapter.ecrire: the upper-cased form
    ''' caption, the action text x, the UTC time, the user and the database name. Any exception is
    ''' swallowed, so a logging failure never interrupts the action that called it.
    ''' </summary>
    Private Sub suivi(x As String)
        Try
            Dim y As String = declaration._route.ToUpper
            ' A route equal to "C:" after upper-casing is taken as a local drive; any other value
            ' is taken as a machine name and gets a "\\" prefix to form a share path, so route
            ' "SERVEUR" gives "\\SERVEUR\...\model\log.ana".
            Select Case y
                Case Is = "C:"
                    Log_utilisateurTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & declaration._route & "\zalsatec silver\model\log.ana;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD"

                Case Else
                    Log_utilisateurTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=\\" & declaration._route & "\zalsatec silver\model\log.ana;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD"

            End Select
            ' Text is the caption set in Load, so after loading it reads "ORIENTATIONS - "
            ' followed by the centre name.
            Log_utilisateurTableAdapter.ecrire(Text.ToUpper, x, Date.UtcNow, declaration.user, declaration._db)
        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Puts the last grid selection, captured by the two grid Click handlers, on the clipboard;
    ''' nothing is copied until one of the grids has been clicked.
    ''' </summary>
    Private Sub copy()
        Me.Refresh()
        If declaration.d IsNot Nothing Then Clipboard.SetDataObject(declaration.d)
    End Sub
    Private Sub F_orientations_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        suivi("FERMER")
    End Sub

    ''' <summary>
    ''' Each adapter gets declaration.cnn before its fill. Centres are filtered with FillBy3 on the
    ''' identifier of the current centre, and all establishments are loaded before the two binding
    ''' sources are passed to suivre.
    ''' </summary>
    Private Sub F_orientations_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        Try
            ToolStripLabel1.Text = "Chargement en cours..."
            Refresh()
            ResultatTableAdapter.Connection.ConnectionString = declaration.cnn
            CentreTableAdapter.Connection.ConnectionString = declaration.cnn
            CentreTableAdapter.FillBy3(ModelDataSet.centre, declaration.nomIden(declaration.numCentre))
            EtablissementTableAdapter.Connection.ConnectionString = declaration.cnn
            EtablissementTableAdapter.Fill(ModelDataSet.etablissement)
            suivre(CentreBindingSource, EtablissementBindingSource, "centreetablissement")
            suivre_grille(CemDataGridView)
            ecrire_grilles(Me)
            ecrire_saisie(code_cem)
            ecrire_saisie(orienter_cem_label)
            ToolStripLabel1.Text = declaration.nomIden(mon_centre.Text) & " / " & declaration.nomCentre((mon_centre.Text))
            ToolStripLabel1.Text = "Prêt"
            ' Saving is enabled only when etape_exam is 9 or 0; at any other stage bnt_enregistrer
            ' keeps its designer state, and its handler refuses to run while it is disabled.
            If declaration.etape_exam = 9 Or declaration.etape_exam = 0 Then
                bnt_enregistrer.Enabled = True
            End If
            Me.Text = "ORIENTATIONS" & " - " & declaration.nomCentre(declaration.numCentre)
            Refresh()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Synemex XP.NET" & String.Format(" version {0}", My.Application.Info.Version.ToString), MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        Refresh()
    End Sub

    ''' <summary>
    ''' Reloads the schools list and then the candidates of the selected centre and establishment,
    ''' reapplies the language filter and logs the display.
    ''' </summary>
    Private Sub charger_Click(sender As System.Object, e As System.EventArgs) Handles charger.Click
        ToolStripLabel1.Text = "Chargement en cours..."
        ToolStripLabel1.Owner.Refresh()

        ' Fill resets the binding position, so the previous position is saved and restored to keep
        ' the same school row selected after the reload.
        Dim i As Object = Base_cemBindingSource.Position

        Base_cemTableAdapter.Connection.ConnectionString = declaration.cnn
        Base_cemTableAdapter.Fill(ModelDataSet.base_cem)

        Base_cemBindingSource.Position = i

        Try
            ResultatTableAdapter.Connection.ConnectionString = declaration.cnn
            ' The centre value goes through Decimal and then CInt, so a selected value of 12.0
            ' gives 12; an empty selection throws and is reported in the catch.
            ResultatTableAdapter.FillBy12(ModelDataSet.resultat, CInt(CDec(x_centre.SelectedValue)), CDec(x_etablissement.SelectedValue))
            filtre_option()
            suivi("AFFICHER")
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Synemex XP.NET" & String.Format(" version {0}", My.Application.Info.Version.ToString), MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        ToolStripLabel1.Text = "Prêt"
        ToolStripLabel1.Owner.Refresh()
    End Sub

    ''' <summary>
    ''' Dispatches on the clicked column: 0 adds a school row, 3 lists the candidates assigned to
    ''' the current school, and 4 prints that list. server_report is computed first so that any
    ''' report opened here finds its archive path.
    ''' </summary>
    Private Sub CemDataGridView_CellContentClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles CemDataGridView.CellContentClick
        Try

            ResultatTableAdapter.Connection.ConnectionString = declaration.cnn

            Dim y As String = declaration._route.ToUpper
            Select Case y
                Case Is = "C:"
                    declaration.server_report = declaration._route & "\zalsatec silver\archives\" & declaration._db & declaration.an & ".ana"

                Case Else

                    declaration.server_report = "\\" & declaration._route & "\zalsatec silver\archives\" & declaration._db & declaration.an & ".ana"


            End Select


            Select Case e.ColumnIndex
                Case Is = 0
                    ' A new school can only be added once at least one row is present in the list.
                    If Base_cemBindingSource.Count < 1 Then
                        MessageBox.Show("Veuiller polariser les CEM qui sont dans la base des établissements." & vbCrLf & "Avant d'ajouter les CEM qui ne figurent pas dans la base des établissements", "Synemex XP.NET" & String.Format(" version {0}", My.Application.Info.Version.ToString), MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Else
                        Base_cemBindingSource.AddNew()
                        ' The new code is one more than the value returned by the adapter's
                        ' code_cem query: a result of 41 gives 42.
                        code_cem.Text = CInt(Base_cemTableAdapter.code_cem) + 1
                        ' Validate and EndEdit push the typed values into the new row before
                        ' Update writes it to the database immediately.
                        Me.Validate()
                        Base_cemBindingSource.EndEdit()
                        Base_cemTableAdapter.Update(ModelDataSet.base_cem)
                    End If

                    ' This log line is written whether the row was added or refused.
                    suivi("AJOUTER LYCEE:CEM " & afficher_ComboBox.Text)

                Case Is = 3
                    ToolStripLabel1.Text = "Chargement en cours..."
                    ToolStripLabel1.Owner.Refresh()
                    ' code_cem.Text must be numeric; otherwise CInt throws and the catch shows the
                    ' message.
                    ResultatTableAdapter.FillBy13(ModelDataSet.resultat, CInt(code_cem.Text))


                Case Is = 4
                    declaration.monEtat = New Etat_orientation
                    declaration.titre_etat = "liste des candidats orrientés"
                    ' The report selection keeps only the current school and the candidates whose
                    ' code_entete equals that same code.
                    declaration.selection_repport = "{base_cem.N_ordre}=" & code_cem.Text & "and {resultat.code_entete}=" & code_cem.Text
                    Me.afficher_formulaire(F_imprimer)

            End Select
            ToolStripLabel1.Text = declaration.nomIden(mon_centre.Text) & " / " & declaration.nomCentre((mon_centre.Text))
            ToolStripLabel1.Owner.Refresh()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Synemex XP.NET" & String.Format(" version {0}", My.Application.Info.Version.ToString), MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    ''' <summary>
    ''' Cancels assignments for the selected establishment through the adapter's annuler query, then
    ''' reloads the current school's candidates so the grid shows the result.
    ''' </summary>
    Private Sub ToolStripButton1_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripButton1.Click
        Try
            ToolStripLabel1.Text = "Annulation en cours..."
            ToolStripLabel1.Owner.Refresh()
            ResultatTableAdapter.Connection.ConnectionString = declaration.cnn
            ResultatTableAdapter.annuler(x_etablissement.SelectedValue)
            ResultatTableAdapter.FillBy13(ModelDataSet.resultat, CInt(code_cem.Text))
            ToolStripLabel1.Text = declaration.nomIden(mon_centre.Text) & " / " & declaration.nomCentre((mon_centre.Text))
            ToolStripLabel1.Owner.Refresh()
            suivi("ANNULER ORIENTATION LYCEE/CEM " & afficher_ComboBox.Text)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Synemex XP.NET" & String.Format(" version {0}", My.Application.Info.Version.ToString), MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try


    End Sub

    ''' <summary>
    ''' These menu items only trigger the matching buttons, so each action's logic stays in one
    ''' handler.
    ''' </summary>
    Private Sub SuivantToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles SuivantToolStripMenuItem.Click
        BindingNavigatorMoveNextItem.PerformClick()
    End Sub

    Private Sub PrécédentToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles PrécédentToolStripMenuItem.Click
        BindingNavigatorMovePreviousItem.PerformClick()
    End Sub

    Private Sub EnregistrerToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles EnregistrerToolStripMenuItem.Click
        bnt_enregistrer.PerformClick()
    End Sub

    Private Sub ChargerToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ChargerToolStripMenuItem.Click
        charger.PerformClick()
    End Sub

    Private Sub RechercherToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles RechercherToolStripMenuItem.Click
        TabControl_orientation.SelectedTab = TabPage_rechercher
    End Sub

    Private Sub OrrienterToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles OrrienterToolStripMenuItem.Click
        bnt_orienter.PerformClick()
    End Sub

    ''' <summary>
    ''' Writes the pending edits of candidates and schools back to the database; the orienting
    ''' handlers call it through PerformClick.
    ''' </summary>
    Private Sub bnt_enregistrer_Click(sender As System.Object, e As System.EventArgs) Handles bnt_enregistrer.Click
        ' Mono's PerformClick runs a disabled button: the stage gate is kept here.
        If Not bnt_enregistrer.Enabled Then Exit Sub
        Try
            ToolStripLabel1.Text = "Enregistrement en cours..."
            ToolStripLabel1.Owner.Refresh()
            ResultatTableAdapter.Connection.ConnectionString = declaration.cnn
            ' With no school entered, the assignment is set to 0, which the other handlers read as
            ' not oriented.
            If x_cem.Text = "" Then
                orienter_cem_label.Text = 0
            End If
            Validate()
            ' On the second tab the school list is saved first, before the candidate changes.
            If TabControl_orientation.SelectedIndex = 1 Then
                Base_cemBindingSource.EndEdit()
                Base_cemTableAdapter.Update(ModelDataSet.base_cem)
            End If

            Base_cemBindingSource.EndEdit()

            ResultatBindingSource.EndEdit()

            ' Candidate rows are written before school rows, and the school rows are updated again
            ' in every case.
            ResultatTableAdapter.Update(ModelDataSet.resultat)

            Base_cemTableAdapter.Update(ModelDataSet.base_cem)

            ToolStripLabel1.Text = declaration.nomIden(mon_centre.Text) & " / " & declaration.nomCentre((mon_centre.Text))
            ToolStripLabel1.Owner.Refresh()
            suivi("ENREGISTRER LES MODIFICATIONS")

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Synemex XP.NET" & String.Format(" version {0}", My.Application.Info.Version.ToString), MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Column 0 assigns the current candidate to the current school if seats remain; column 1
    ''' prints that candidate's notice.
    ''' </summary>
    Private Sub ResultatDataGridView_CellContentClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles ResultatDataGridView.CellContentClick
        Try
            ' The candidate's establishment is copied into the establishment selector before
            ' anything else is done.
            x_etablissement.Text = r_etablissement.Text
            If e.ColumnIndex = 0 Then

                Dim nb As Integer = CInt(cem_nb.Text)
                ' nb_cem counts the candidates already assigned to this school. If it returns
                ' Nothing, the comparison with capacity is Nothing and If treats it as False, so
                ' the full message appears.
                Dim n As Integer? = ResultatTableAdapter.nb_cem(CInt(code_cem.Text))

                ' Worked case: capacity 30 with 29 assigned allows one more; with 30 assigned the
                ' full message is shown.
                If n < nb Then
                    orienter_cem_label.Text = code_cem.Text
                    bnt_enregistrer.PerformClick()

                Else
                    MessageBox.Show("Le nombre maximun de places est atteint.", "Synemex XP.NET" & String.Format(" version {0}", My.Application.Info.Version.ToString), MessageBoxButtons.OK, MessageBoxIcon.Error)
                End If
            End If
            If e.ColumnIndex = 1 Then
                Dim y As String = declaration._route.ToUpper
                Select Case y
                    Case Is = "C:"
                        declaration.server_report = declaration._route & "\zalsatec silver\archives\" & declaration._db & declaration.an & ".ana"

                    Case Else

                        declaration.server_report = "\\" & declaration._route & "\zalsatec silver\archives\" & declaration._db & declaration.an & ".ana"

                End Select

                ' Val gives 0 for empty or non-numeric text, so only a positive school code counts
                ' as oriented.
                If Val(orienter_cem_label.Text) > 0 Then

                    declaration.monEtat = New Etat_avis
                    declaration.titre_etat = "Avis d'orientation"
                    ' The notice selection combines the assigned school with the candidate whose
                    ' n_ordre matches id_label.
                    declaration.selection_repport = "{base_cem.N_ordre}=" & orienter_cem_label.Text & "and {resultat.n_ordre} like'" & id_label.Text & "'"
                    Me.afficher_formulaire(F_imprimer)
                Else
                    MessageBox.Show("Le candidat n'est pas orienté.", "Synemex XP.NET" & String.Format(" version {0}", My.Application.Info.Version.ToString), MessageBoxButtons.OK, MessageBoxIcon.Error)
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Synemex XP.NET" & String.Format(" version {0}", My.Application.Info.Version.ToString), MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Refills candidates with FillBy6, passing 0 and the current centre's identifier.
    ''' </summary>
    Private Sub LesNonOrientésToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles LesNonOrientésToolStripMenuItem.Click
        Refresh()
        ToolStripLabel1.Text = "Chargement en cours..."
        ToolStripLabel1.Owner.Refresh()
        ResultatTableAdapter.Connection.ConnectionString = declaration.cnn
        ResultatTableAdapter.FillBy6(ModelDataSet.resultat, CDec(0), declaration.nomIden(declaration.numCentre))
        ToolStripLabel1.Owner.Refresh()
        suivi("AFFICHER LES ORIENTES")
    End Sub

    ''' <summary>
    ''' Clears the current candidate's assignment by setting it to 0, saves only the candidate
    ''' table, then reloads the current school's list.
    ''' </summary>
    Private Sub AnnulerToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles AnnulerToolStripMenuItem.Click
        ToolStripLabel1.Text = "Annulation en cours..."
        ToolStripLabel1.Owner.Refresh()
        ResultatTableAdapter.Connection.ConnectionString = declaration.cnn

        orienter_cem_label.Text = 0
        Validate()
        ResultatBindingSource.EndEdit()
        ResultatTableAdapter.Update(ModelDataSet.resultat)
        ResultatTableAdapter.FillBy13(ModelDataSet.resultat, CInt(code_cem.Text))
        ToolStripLabel1.Text = "Prêt"
        ToolStripLabel1.Owner.Refresh()
    End Sub

    ''' <summary>
    ''' Prints the full list of assigned candidates: every school with N_ordre above 0 joined to
    ''' candidates with a positive code_entete.
    ''' </summary>
    Private Sub bnt_imprimer_Click(sender As System.Object, e As System.EventArgs) Handles bnt_imprimer.Click
        Try
            Dim y As String = declaration._route.ToUpper
            Select Case y
                Case Is = "C:"
                    declaration.server_report = declaration._route & "\zalsatec silver\archives\" & declaration._db & declaration.an & ".ana"

                Case Else

                    declaration.server_report = "\\" & declaration._route & "\zalsatec silver\archives\" & declaration._db & declaration.an & ".ana"

            End Select
            declaration.selection_repport = "{base_cem.N_ordre}>0 and {resultat.code_entete}>0"
            declaration.monEtat = New Etat_orientation
            declaration.titre_etat = "liste des candidats orrientés"
            Me.afficher_formulaire(F_imprimer)

        Catch ex As Exception
            ' A failure here only changes the status text and beeps; no dialog is shown.
            ToolStripLabel1.Text = "Impossible d'imprimer !" & declaration.titre_etat
            ToolStripLabel1.Owner.Refresh()
            My.Computer.Audio.PlaySystemSound(Media.SystemSounds.Beep)
        End Try
    End Sub

    ''' <summary>
    ''' Keeps the status bar on the identifier and name of the centre of the candidate row being
    ''' shown.
    ''' </summary>
    Private Sub centre_resultat_TextChanged(sender As System.Object, e As System.EventArgs) Handles centre_resultat.TextChanged
        ToolStripLabel1.Text = declaration.nomIden(centre_resultat.Text) & " / " & declaration.nomCentre((centre_resultat.Text))
        ToolStripLabel1.Owner.Refresh()
    End Sub

    ''' <summary>
    ''' Loading is allowed only on the first tab; any other tab disables the load button.
    ''' </summary>
    Private Sub TabControl_orientation_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles TabControl_orientation.SelectedIndexChanged
        If TabControl_orientation.SelectedIndex > 0 Then
            charger.Enabled = False

        Else
            charger.Enabled = True

        End If

    End Sub

    ''' <summary>
    ''' Fills the remaining seats of the current school with the unassigned candidates, in the order
    ''' the filtered grid shows them.
    ''' </summary>
    Private Sub bnt_orienter_Click(sender As System.Object, e As System.EventArgs) Handles bnt_orienter.Click
        ToolStripLabel1.Text = "Orientation en cours..."
        ToolStripLabel1.Owner.Refresh()
        ResultatTableAdapter.Connection.ConnectionString = declaration.cnn
        Dim i, n, x As Integer
        Dim nb As Integer = CInt(cem_nb.Text)
        Dim y As Integer? = ResultatTableAdapter.nb_cem(CInt(code_cem.Text))
        ' n is the number of free seats; with capacity 30 and 26 assigned, n is 4.
        n = nb - y

        x = 0


        Try
            ' Setting Position makes row i the current row, so the label reflects that row, and
            ' writing to it and calling Validate changes that row.
            For i = 0 To ResultatBindingSource.Count - 1
                ResultatBindingSource.Position = i

                ' Only rows showing 0 are taken; rows already assigned to any school are left as
                ' they are.
                If orienter_cem_label.Text = 0 And n > 0 Then
                    orienter_cem_label.Text = code_cem.Text
                    Validate()
                    x = x + 1
                End If
                ' With n 4, the fourth assignment saves, shows the full message and returns. When
                ' n is 0, this fires on the first row with nothing assigned.
                If x = n Then
                    nb_Label.Text = x
                    bnt_enregistrer.PerformClick()
                    MessageBox.Show("Le nombre maximun de places est atteint.", "Synemex XP.NET" & String.Format(" version {0}", My.Application.Info.Version.ToString), MessageBoxButtons.OK, MessageBoxIcon.Information)
                    ToolStripLabel1.Text = "Prêt"
                    ToolStripLabel1.Owner.Refresh()
                    ' Returning here skips the reload and the log line below.
                    Return

                End If

            Next

            ' Reached only if the seats were never filled: every eligible row has been assigned,
            ' then saved once and reloaded.
            bnt_enregistrer.PerformClick()
            ResultatTableAdapter.FillBy12(ModelDataSet.resultat, CInt(x_centre.SelectedValue), CDec(x_etablissement.SelectedValue))
            ToolStripLabel1.Text = declaration.nomIden(mon_centre.Text) & " / " & declaration.nomCentre((mon_centre.Text))
            ToolStripLabel1.Owner.Refresh()
            ' The log records n, the free seats before the run, not the number actually assigned.
            suivi("ORIENTER " & n & " DANS LE CEM/LYCEE " & afficher_ComboBox.Text)
        Catch ex As Exception

            MessageBox.Show(ex.Message, "Synemex XP.NET" & String.Format(" version {0}", My.Application.Info.Version.ToString), MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Hide followed by Show brings a form that is already open back to the front, and the window
    ''' is restored to normal size; the main window's status shows printing meanwhile.
    ''' </summary>
    Private Sub afficher_formulaire(frm As Form)
        F_interface.Label_etat.Text = "Impression en cours.."
        Refresh()
        frm.ShowInTaskbar = True
        frm.Hide()
        frm.Show()
        frm.WindowState = FormWindowState.Normal
        F_interface.Label_etat.Text = "Prêt"
        Refresh()
    End Sub

    ''' <summary>
    ''' Any resize of this form maximizes the main window F_interface.
    ''' </summary>
    Private Sub F_orientations_Resize(sender As Object, e As System.EventArgs) Handles MyBase.Resize
        F_interface.WindowState = FormWindowState.Maximized
    End Sub

    ''' <summary>
    ''' Checked shows candidates whose Eo is anything but FRANCAIS; unchecked uses LIKE with no
    ''' wildcard, which matches FRANCAIS exactly. It is called after each load so the filter follows
    ''' the reload.
    ''' </summary>
    Private Sub filtre_option()
        ResultatTableAdapter.Connection.ConnectionString = declaration.cnn
        ResultatBindingSource.RemoveFilter()
        If x_option.Checked = True Then
            ResultatBindingSource.Filter = "Eo <>'FRANCAIS'"
        Else
            ResultatBindingSource.Filter = "Eo like'FRANCAIS'"
        End If
    End Sub

    Private Sub CopierToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CopierToolStripMenuItem.Click
        copy()

    End Sub

    ''' <summary>
    ''' Stores the grid's current selection in declaration.d for the copy menu.
    ''' </summary>
    Private Sub ResultatDataGridView_Click(sender As Object, e As EventArgs) Handles ResultatDataGridView.Click
        declaration.d = ResultatDataGridView.GetClipboardContent()
    End Sub

    Private Sub x_option_CheckedChanged(sender As Object, e As EventArgs) Handles x_option.CheckedChanged
        filtre_option()
    End Sub

    ''' <summary>
    ''' Each of the five search boxes rebuilds the same filter on every keystroke.
    ''' </summary>
    Private Sub mon_prenom_TextChanged(sender As Object, e As EventArgs) Handles r_prenom.TextChanged
        r_candidat()
    End Sub

    Private Sub mon_nom_TextChanged(sender As Object, e As EventArgs) Handles r_nom.TextChanged
        r_candidat()
    End Sub

    Private Sub ma_date_TextChanged(sender As Object, e As EventArgs) Handles r_date.TextChanged
        r_candidat()
    End Sub

    Private Sub mon_lieu_TextChanged(sender As Object, e As EventArgs) Handles r_lieu.TextChanged
        r_candidat()
    End Sub

    Private Sub r_sexe_TextChanged(sender As Object, e As EventArgs) Handles r_sexe.TextChanged
        r_candidat()
    End Sub

    Private Sub CemDataGridView_Click(sender As Object, e As EventArgs) Handles CemDataGridView.Click
        declaration.d = CemDataGridView.GetClipboardContent()
    End Sub

    ''' <summary>
    ''' Runs the adapter's initialiser query, with no reload and no log line.
    ''' </summary>
    Private Sub bnt_initialiser_Click(sender As Object, e As EventArgs) Handles bnt_initialiser.Click
        ToolStripLabel1.Text = "Initialisation en cours..."
        ToolStripLabel1.Owner.Refresh()
        ResultatTableAdapter.Connection.ConnectionString = declaration.cnn
        ResultatTableAdapter.initialiser()

        ToolStripLabel1.Text = "Prêt"
        ToolStripLabel1.Owner.Refresh()
    End Sub

    ''' <summary>
    ''' Loads candidates by establishment alone with FillBy7, without the centre.
    ''' </summary>
    Private Sub afficher_ecole_Click(sender As Object, e As EventArgs) Handles afficher_ecole.Click
        ToolStripLabel1.Text = "Initialisation en cours..."
        ToolStripLabel1.Owner.Refresh()

        ResultatTableAdapter.FillBy7(ModelDataSet.resultat, CDec(x_etablissement.SelectedValue))
        ToolStripLabel1.Text = "Prêt"
        ToolStripLabel1.Owner.Refresh()

    End Sub
    ''' <summary>
    ''' Builds a prefix filter over five columns that replaces the language filter. An empty box
    ''' gives '%', which places no limit on that column; prenom "Ma" gives "prenom Like 'Ma%'".
    ''' </summary>
    Private Sub r_candidat()
        ResultatTableAdapter.Connection.ConnectionString = declaration.cnn
        ResultatBindingSource.RemoveFilter()
        ResultatBindingSource.Filter = "prenom Like '" & filtre_texte(r_prenom.Text) & "%' and nom like '" & filtre_texte(r_nom.Text) & "%' and ne like '" & filtre_texte(r_date.Text) & "%' and lieu like '" & filtre_texte(r_lieu.Text) & "%' and sexe like '" & filtre_texte(r_sexe.Text) & "%'"
    End Sub

    ''' <summary>
    ''' Escapes user text for a DataColumn LIKE expression: brackets and wildcards are wrapped in
    ''' brackets and quotes are doubled, so "O'Neil*" becomes "O''Neil[*]".
    ''' </summary>
    Private Function filtre_texte(s As String) As String
        Dim sb As New System.Text.StringBuilder()
        For Each ch As Char In s
            Select Case ch
                Case "["c, "]"c, "*"c, "%"c
                    sb.Append("[").Append(ch).Append("]")
                Case "'"c
                    sb.Append("''")
                Case Else
                    sb.Append(ch)
            End Select
        Next
        Return sb.ToString()
    End Function

    ''' <summary>
    ''' Closing the centre list loads all of that centre's candidates, reapplies the language filter
    ''' and logs the display.
    ''' </summary>
    Private Sub x_centre_DropDownClosed(sender As Object, e As EventArgs) Handles x_centre.DropDownClosed
        Try

            ResultatTableAdapter.Connection.ConnectionString = declaration.cnn
            ' Loads the whole centre. Errors are ignored.
            ResultatTableAdapter.FillBy(ModelDataSet.resultat, CInt(CDec(x_centre.SelectedValue)))
            filtre_option()

            suivi("AFFICHER")
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Reloads candidates for the centre and establishment pair; the binding source keeps whatever
    ''' filter was last set.
    ''' </summary>
    Private Sub x_etablissement_DropDownClosed(sender As Object, e As EventArgs) Handles x_etablissement.DropDownClosed
        ResultatTableAdapter.Connection.ConnectionString = declaration.cnn

        ResultatTableAdapter.FillBy12(ModelDataSet.resultat, CInt(x_centre.SelectedValue), CDec(x_etablissement.SelectedValue))
    End Sub
End Class
