' Drives the diploma form: it loads the reference lists and the current centre's diploma row into
' ModelDataSet, saves edited results and diploma data, and records each print request and user
' action in a separate log database. Paths to that log database and to the report archive come
' from _route. The literal "C:" gives a local path, and any other value is taken as a network host
' and prefixed with "\\". Printing runs through imprimer_etat, which sets server_report and then
' calls type_diplome, valider_diplome and impression in that order.
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports.Engine

Partial Public Class F_diplomes
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Writes one log row with the upper-cased form title, the action text x, the UTC time, user
    ''' and _db; any error is swallowed, so a failed log write never interrupts the caller.
    ''' </summary>
    Private Sub suivi(x As String)
        Try
            ' Example: _route "c:" matches after ToUpper and gives a local path, while _route
            ' "SRV01" gives "\\SRV01\..." under the same model folder.
            Select Case _route.ToUpper
                Case "C:"
                    Log_utilisateurTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & _route & "\zalsatec silver\model\log.ana;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD"
                Case Else
                    Log_utilisateurTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=\\" & _route & "\zalsatec silver\model\log.ana;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD"
            End Select

            Log_utilisateurTableAdapter.ecrire(Text.ToUpper, x, Date.UtcNow, user, _db)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub copy()
        Refresh()
        If d IsNot Nothing Then Clipboard.SetDataObject(d)
    End Sub

    Private Sub ResultatBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles ResultatBindingNavigatorSaveItem.Click
        etat.Text = "Enregistrement en cours..."
        Refresh()
        DiplomeTableAdapter.Connection.ConnectionString = cnn


        Try
            ' Validate and both EndEdit calls commit pending cell edits into the rows, so the last
            ' value typed reaches Update.
            Me.Validate()
            Me.ResultatBindingSource.EndEdit()
            DiplomeBindingSource.EndEdit()
            ' resultat is written before diplome; an exception in either skips the reload and
            ' shows the message, and the status still returns to "Prêt".
            Me.ResultatTableAdapter.Update(Me.ModelDataSet.resultat)
            Me.DiplomeTableAdapter.Update(Me.ModelDataSet.diplome)
            ' The reload runs only after a save that succeeded, so a failed one keeps the edits.
            DiplomeTableAdapter.FillBy(ModelDataSet.diplome, numCentre)

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Synemex XP.NET" & String.Format(" version {0}", My.Application.Info.Version.ToString), MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        etat.Text = "Prêt"
        Refresh()
    End Sub

    ''' <summary>
    ''' The three lookup fills swallow their errors, so a failing list stays empty and loading goes
    ''' on; from the establishment fill onward, errors reach the caller and leave the status at
    ''' "Chargement en cours...".
    ''' </summary>
    Private Sub charger_donnees()
        etat.Text = "Chargement en cours..."
        etat.Owner.Refresh()

        R_iaTableAdapter.Connection.ConnectionString = cnn
        Try
            R_iaTableAdapter.FillBy(ModelDataSet.r_ia, nomIa(numCentre))
        Catch ex As Exception

        End Try

        R_idenTableAdapter.Connection.ConnectionString = cnn
        Try
            R_idenTableAdapter.FillBy1(ModelDataSet.r_iden, nomIden(numCentre))
        Catch ex As Exception

        End Try


        R_centreTableAdapter.Connection.ConnectionString = cnn
        Try
            R_centreTableAdapter.Fill(ModelDataSet.r_centre)
        Catch ex As Exception

        End Try

        ' The centre is selected before valider_centre because ComboBox_centre.Text is passed to
        ' it at the end of the sequence.
        ComboBox_centre.SelectedValue = numCentre
        EtablissementTableAdapter.Connection.ConnectionString = cnn
        EtablissementTableAdapter.Fill(ModelDataSet.etablissement)
        DiplomeTableAdapter.Connection.ConnectionString = cnn
        ' If compter returns 0, a row is added for numCentre; if it returns more than 1, supprimer
        ' runs and a row is re-added; if it returns exactly 1, both steps are skipped.
        If DiplomeTableAdapter.compter() = 0 Then DiplomeTableAdapter.ajouter_centre(numCentre, _db, an, ComboBox_option.Text)
        If DiplomeTableAdapter.compter() > 1 Then
            DiplomeTableAdapter.supprimer()
            DiplomeTableAdapter.ajouter_centre(numCentre, _db, an, ComboBox_option.Text)
        End If
        DiplomeTableAdapter.valider_centre(numCentre, ComboBox_centre.Text, _db, an, ComboBox_option.Text)
        DiplomeTableAdapter.Fill(ModelDataSet.diplome)
        DiplomeBindingSource.ResetCurrentItem()
        x_imprimer.Text = "DIPLOME"
        Date_edition.Value = Date.UtcNow.Date

        etat.Text = "Prêt"
        etat.Owner.Refresh()
    End Sub

    ''' <summary>
    ''' Menu items only click the matching toolbar buttons, so each action keeps one handler.
    ''' </summary>
    Private Sub SuivantToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SuivantToolStripMenuItem.Click
        BindingNavigatorMoveNextItem.PerformClick()
    End Sub

    Private Sub PrécédentToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PrécédentToolStripMenuItem.Click
        BindingNavigatorMovePreviousItem.PerformClick()
    End Sub

    Private Sub EnregistrerToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles EnregistrerToolStripMenuItem.Click
        ResultatBindingNavigatorSaveItem.PerformClick()
    End Sub

    Private Sub ChargerToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ChargerToolStripMenuItem.Click
        charger.PerformClick()
    End Sub

    Private Sub N_centreTextBox_LostFocus(sender As Object, e As EventArgs) Handles N_centreTextBox.LostFocus

        ' Leaving the box overwrites whatever was typed with the value of the selected centre.
        N_centreTextBox.Text = ComboBox_centre.SelectedValue

    End Sub

    Private Sub affiche_centre()
        F_interface.CentreBindingSource.MoveFirst()
        ' Moves the centre list on F_interface's default instance to the row whose N_centre equals
        ' numCentre.
        F_interface.CentreBindingSource.Position = F_interface.CentreBindingSource.Find("N_centre", numCentre)
    End Sub

    Private Sub CentreToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CentreToolStripMenuItem.Click
        imprimer.PerformClick()
    End Sub

    Private Sub EtablissementToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles EtablissementToolStripMenuItem.Click
        imprimer.PerformClick()
    End Sub

    Private Sub CandidatToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CandidatToolStripMenuItem.Click

        Refresh()

    End Sub

    Private Sub RegistreToolStripMenuItem_Click(sender As Object, e As EventArgs)

        x_imprimer.SelectedText = "Registre"
        ' Selects every result whose N_ordre is not the string '0'.
        selection_repport = "{resultat.N_ordre}<>'0'"


        imprimer_etat()

    End Sub

    Private Sub imprimer_etat()

        Select Case _route.ToUpper
            Case "C:"
                ' Example: _db "ABC" and an "5" give "C:\...\archives\ABC5.ana".
                server_report = _route & "\zalsatec silver\archives\" & _db & an & ".ana"
            Case Else
                server_report = "\\" & _route & "\zalsatec silver\archives\" & _db & an & ".ana"
        End Select

        ' type_diplome and valider_diplome run before impression, which uses server_report as set
        ' above.
        type_diplome()
        valider_diplome()
        impression()


    End Sub

    Private Sub bnt_changer_etab_Click(sender As Object, e As EventArgs) Handles bnt_changer_etab.Click
        ' Column 12 toggles between shown and hidden, and the tooltip offers the opposite action.
        If ResultatDataGridView.Columns(12).Visible Then
            ResultatDataGridView.Columns(12).Visible = False
            bnt_changer_etab.ToolTipText = "Afficher code établissement"
        ElseIf Not ResultatDataGridView.Columns(12).Visible Then
            ResultatDataGridView.Columns(12).Visible = True
            bnt_changer_etab.ToolTipText = "Masquer code établissement"
        End If
    End Sub

    Private Sub fermer_etab_Click(sender As Object, e As EventArgs) Handles fermer_etab.Click

        ' Column 12 gets the chosen establishment's code and column 13 its displayed name; the
        ' filter is removed so the list is complete the next time.
        ResultatDataGridView.CurrentRow.Cells(12).Value = ComboBox_choix_etab.SelectedValue
        ResultatDataGridView.CurrentRow.Cells(13).Value = ComboBox_choix_etab.Text
        GroupBox_etab.Visible = False
        EtablissementBindingSource.RemoveFilter()

    End Sub

    Private Sub imprimer_candidat()
        imprimer_etat()
    End Sub

    ''' <summary>
    ''' A click in column 1 records one print request for the current result and then calls
    ''' notifier_demande.
    ''' </summary>
    Private Sub ResultatDataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles ResultatDataGridView.CellContentClick
        If e.ColumnIndex = 1 Then
            Refresh()
            Dim [type] As String

            Select Case _route.ToUpper
                Case "C:"
                    ImpressionsTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & _route & "\zalsatec silver\model\log.ana;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD"
                Case Else
                    ImpressionsTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=\\" & _route & "\zalsatec silver\model\log.ana;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD"
            End Select

            ' The print number continues the log's sequence: if dernier_numero returns 41, x_num
            ' becomes 42.
            x_num = Convert.ToInt32(ImpressionsTableAdapter.dernier_numero) + 1

            [type] = "EDITION"
            ' When the duplicate box is checked, the request is logged as DUPLICATA instead of
            ' EDITION.
            If duplicata_CheckBox.Checked Then [type] = "DUPLICATA"

            ImpressionsTableAdapter.ajouter(Date.UtcNow.Date, [type], "E", mon_decideur, user, an, _db, numCentre, Convert.ToDecimal(id_resultat.Text), x_imprimer.Text, x_num, id_decideur)
            ' Reloads only the print history of this result so the grid shows the new entry.
            ImpressionsTableAdapter.FillBy2(ModelDataSet.impressions, Convert.ToDecimal(id_resultat.Text))
            notifier_demande()

        End If

    End Sub

    ''' <summary>
    ''' Builds the report selection formula from the chosen level; a value outside the four cases
    ''' leaves selection_repport unchanged.
    ''' </summary>
    Private Sub niveau()

            Select Case x_niveau.Text
                Case "IEF"
                ' Apostrophes are doubled so that a locality such as L'Est stays inside the quoted
                ' literal as 'L''Est'.
                selection_repport = "{resultat.localite} like '" & Replace(nomIden(numCentre), "'", "''") & "'"
                Case "CENTRE"

                    ' The centre and establishment numbers are compared unquoted, as numbers.
                    selection_repport = "{resultat.centre} =" & N_centreTextBox.Text
                Case "ETABLISSEMENT"
                    selection_repport = "{resultat.N_etablissement} =" & ComboBox_etablissement.SelectedValue
                Case "INDIVIDUEL"

                    ' Without * or ? in n_ordre, this like comparison matches only that exact
                    ' order number.
                    selection_repport = "{resultat.N_ordre} like '" & n_ordre.Text & "'"


            End Select

    End Sub

End Class
