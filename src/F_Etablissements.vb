''' <summary>
''' Manages the establishment records (relabelled as services when declaration.type_examen is 3) of
''' the current centre, shown in a grid bound to ModelDataSet and edited through table adapters.
''' Load only sets connection strings, fills the autre table and adapts captions; rows appear once
''' charger runs a fill filtered by declaration.numCentre. Add, delete and save go through the
''' adapters, while renumbering runs raw commands on etablissement_connection and then reloads
''' through charger. Report menus pass a title, a report object and a selection formula through
''' declaration and show F_imprimer. Most menu items only call PerformClick on a toolbar button, so
''' each action's logic lives in that button's handler.
''' </summary>
Public Class F_Etablissements
    Dim x_charger As Boolean

    ''' <summary>
    ''' Extra clause appended to a report selection formula: the admitted-list report sets a
    ''' resultat clause, and the enrolled-list report sets Nothing, which adds nothing when
    ''' concatenated.
    ''' </summary>
    Dim filtre_plus As String
    Dim old_code_etablissement
#Region "Routine"
    ''' <summary>
    ''' Writes one log entry with the uppercased form title, the message x, the UTC time, the user
    ''' and the database name. Any exception is swallowed, so a failed log write never interrupts
    ''' the caller.
    ''' </summary>
    Private Sub suivi(ByVal x As String)
        Try
            Select Case declaration._route.ToUpper
                Case Is = "C:"
                    Log_utilisateurTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & declaration._route & "\zalsatec silver\model\log.ana;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_PASSWORD"
                Case Else
                    Log_utilisateurTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=\\" & declaration._route & "\zalsatec silver\model\log.ana;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_PASSWORD"
            End Select
            Log_utilisateurTableAdapter.ecrire(Me.Text.ToUpper, x, Date.UtcNow, declaration.user, declaration._db)

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Puts the grid content last captured in declaration.d on the clipboard, and does nothing
    ''' until a grid click has captured something.
    ''' </summary>
    Private Sub copy()
        If declaration.d IsNot Nothing Then Clipboard.SetDataObject(declaration.d)
    End Sub

#End Region

#Region "NAVIGATION INTERNE"
    Private Sub Etablissements_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        x_charger = False
        etablissement_connection.ConnectionString = declaration.cnn
        ' A centre number below 1 disables loading, because charger filters rows by
        ' declaration.numCentre.
        If declaration.numCentre < 1 Then charger.Enabled = False
        ToolStripLabel1.Text = "Chargement en cours..."
        ' Refreshing the strip's owner repaints the status text before the fills that follow run
        ' on the UI thread.
        ToolStripLabel1.Owner.Refresh()
        ' A "C:" route is used as a local path. Any other route is treated as a machine name and
        ' gets a "\\" prefix. For example, SERVEUR gives \\SERVEUR\zalsatec silver\model\log.ana.
        Select Case declaration._route.ToUpper
            Case Is = "C:"
                AutreTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & declaration._route & "\zalsatec silver\model\log.ana;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_PASSWORD"
            Case Else
                AutreTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=\\" & declaration._route & "\zalsatec silver\model\log.ana;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_PASSWORD"
        End Select
        AutreTableAdapter.Fill(Me.ModelDataSet.autre)
        suivre_grille(EtablissementDataGridView)
        ecrire_grilles(Me)

        ' Types 1 and 2 set the same captions. Type 3 relabels the form for services and hides the
        ' status column, label and combo box. Any other value keeps the designer captions.
        Select Case declaration.type_examen
            Case Is = 1
                Me.Text = "Etablissements"
                etablissement.HeaderText = "Etablissement"
                statut.HeaderText = "Statut"
                Label_autre.Text = "Statut"
            Case Is = 2
                Me.Text = "Etablissements"
                etablissement.HeaderText = "Etablissement"
                statut.HeaderText = "Statut"
                Label_autre.Text = "Statut"
            Case Is = 3
                Label_etab.Text = "Service:"
                Me.Text = "Services"
                etablissement.HeaderText = "Service"
                titre_etablissement_Label.Text = "Service"
                etablissement.Width = 260
                statut.Visible = False
                Label_autre.Visible = False
                ComboBox_statut.Visible = False
        End Select

        ToolStripLabel1.Text = "Prêt"
        ' From exam stage 3 on, the save button is disabled. PerformClick on a disabled button
        ' does nothing, so the save menu item and the save step inside bnt_sup_Click do not write
        ' either.
        If declaration.etape_exam >= 3 Then bnt_enr.Enabled = False
        ' The title is set here for every exam type, so it replaces the "Services" title set for
        ' type 3. It is the centre name found in declaration.nomCentre at index numCentre.
        Me.Text = "ETABLISSEMENTS" & " - " & declaration.nomCentre(declaration.numCentre)
        Me.Refresh()
    End Sub

    Private Sub charger_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles charger.Click
        ToolStripLabel1.Text = "Chargement en cours..."
        ToolStripLabel1.Owner.Refresh()
        ' The grid is rebound to EtablissementBindingSource because the input-error view switches
        ' it to Etab_centreBindingSource.
        EtablissementDataGridView.DataSource = EtablissementBindingSource
        CentreTableAdapter.Connection.ConnectionString = declaration.cnn
        CentreTableAdapter.Fill(ModelDataSet.centre)
        EtablissementTableAdapter.Connection.ConnectionString = declaration.cnn
        EtablissementTableAdapter.FillBy(ModelDataSet.etablissement, declaration.numCentre)
        ToolStripLabel1.Text = "Prêt"
        ToolStripLabel1.Owner.Refresh()
    End Sub

    Private Sub TextBox1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.GotFocus
        Try
            ToolStripLabel1.Text = "Chargement en cours..."
            ToolStripLabel1.Owner.Refresh()

            ' Fill without the centre filter loads establishments of every centre, so a search
            ' typed into TextBox1 covers all centres. Errors are ignored.
            EtablissementTableAdapter.Fill(ModelDataSet.etablissement)
            ToolStripLabel1.Text = "Prêt"
            ToolStripLabel1.Owner.Refresh()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        ' Prefix match on nom: typing LYC gives the filter nom like 'LYC%'. An empty box gives nom
        ' like '%', which matches every non-null name.
        EtablissementBindingSource.Filter = "nom like '" & echapper_filtre(TextBox1.Text) & "%'"
    End Sub

    Private Sub SuivantToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SuivantToolStripMenuItem.Click
        BindingNavigatorMoveNextItem.PerformClick()
    End Sub

    Private Sub PrécédentToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrécédentToolStripMenuItem.Click
        BindingNavigatorMovePreviousItem.PerformClick()
    End Sub

    Private Sub AjouterToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AjouterToolStripMenuItem.Click
        bnt_ajout.PerformClick()
    End Sub

    Private Sub SupprimerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SupprimerToolStripMenuItem.Click
        bnt_sup.PerformClick()
    End Sub

    Private Sub EnregistrerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EnregistrerToolStripMenuItem.Click
        bnt_enr.PerformClick()
    End Sub

    Private Sub ChargerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChargerToolStripMenuItem.Click
        charger.PerformClick()
    End Sub

    Private Sub AfficherLesCandidatsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AfficherLesCandidatsToolStripMenuItem.Click
        Me.Refresh()
        ' The candidates form reads the establishment number from declaration.numEtab, which is
        ' taken from the label's text.
        declaration.numEtab = Label_etablissement.Text
        F_candidats.Location = F_interface.grille_menu.Location
        F_candidats.Show()
    End Sub

    Private Sub EtablissementDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles EtablissementDataGridView.CellContentClick
        ' Every content click stores the grid's clipboard content so that copy() has data. The
        ' column indexes below depend on the grid's column order.
        declaration.d = EtablissementDataGridView.GetClipboardContent()
        ' Column 2 starts renumbering, and changer_code reads the new code from column 1 of the
        ' current row.
        If e.ColumnIndex = 2 Then changer_code()

        If e.ColumnIndex = 3 Then
            ' Columns 1 and 2 are shown or hidden together, following the current state of column
            ' 1.
            If EtablissementDataGridView.Columns.Item(1).Visible Then
                EtablissementDataGridView.Columns.Item(1).Visible = False
                EtablissementDataGridView.Columns.Item(2).Visible = False
            Else
                EtablissementDataGridView.Columns.Item(1).Visible = True
                EtablissementDataGridView.Columns.Item(2).Visible = True
            End If
        End If

        If e.ColumnIndex = 7 Then
            declaration.numEtab = Label_etablissement.Text
            ToolStripLabel1.Text = "Chargement en cours..."
            ToolStripLabel1.Owner.Refresh()
            AfficherLesCandidatsToolStripMenuItem.PerformClick()
            ToolStripLabel1.Text = "Prêt"
            ToolStripLabel1.Owner.Refresh()
        End If
    End Sub

    Private Sub affiche_centre()
        iaBindingSource.MoveFirst()
        ' Looks up the current centre's name in column c4 of F_interface's centre binding source.
        ' The position returned by Find is not used.
        F_interface.CentreBindingSource.Find("c4", declaration.nomCentre(declaration.numCentre))
    End Sub

    Private Sub erreur_etab_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles erreur_etab.Click
        ' The button caption acts as a two-state switch. "Erreurs de saisie" switches the grid to
        ' the etab_centre rows loaded by FillBy1. "Etablissements" goes back to the normal view
        ' through charger. Each branch sets the caption for the other state.
        Select Case erreur_etab.Text
            Case "Erreurs de saisie"
                ToolStripLabel1.Text = "Chargement en cours..."
                ToolStripLabel1.Owner.Refresh()
                CentreTableAdapter.Connection.ConnectionString = declaration.cnn
                CentreTableAdapter.Fill(ModelDataSet.centre)
                EtablissementDataGridView.DataSource = Etab_centreBindingSource
                Etab_centreTableAdapter.Connection.ConnectionString = declaration.cnn
                Etab_centreTableAdapter.FillBy1(ModelDataSet.etab_centre)
                erreur_etab.Text = "Etablissements"
                ToolStripLabel1.Text = "Prêt"
                ToolStripLabel1.Owner.Refresh()
                Return
            Case "Etablissements"
                charger.PerformClick()
                erreur_etab.Text = "Erreurs de saisie"
        End Select
    End Sub

    Private Sub ListeDesAdmisToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListeDesAdmisToolStripMenuItem.Click
        Try
            declaration.titre_etat = "Liste des admis" & " de " & "l'établissement " & etablissement_TextBox.Text
            ' For label 12 the selection becomes {resultat.N_etablissement}=12 and
            ' {resultat.resultat} like 'Admis'. The number is inserted without quotes, so the
            ' label must hold a numeric code.
            filtre_plus = " and {resultat.resultat} like '" & "Admis" & "'"
            Select Case declaration.type_examen
                ' Types 1 and 2 use Etat_Admis and type 3 uses Etat_Admis_ep. For any other type,
                ' the report object already held in declaration.monEtat is reused.
                Case 1
                    declaration.monEtat = New Etat_Admis()
                Case 2
                    declaration.monEtat = New Etat_Admis()
                Case 3
                    declaration.monEtat = New Etat_Admis_ep()
            End Select

            declaration.selection_repport = "{resultat.N_etablissement}=" & n_etablissement_Label.Text & filtre_plus
            afficher_formulaire(F_imprimer)
            ToolStripLabel1.Text = "Prêt"
            Me.Refresh()
        Catch ex As Exception
            ' The report title is appended directly after the failure text, with no separator.
            ToolStripLabel1.Text = "Impossible d'imprimer !" & declaration.titre_etat
            Me.Refresh()
            My.Computer.Audio.PlaySystemSound(System.Media.SystemSounds.Beep)
        End Try
    End Sub
    ''' <summary>
    ''' Hide and then Show brings F_imprimer forward even if it is already open, and setting
    ''' WindowState to Normal restores it if it was minimized. F_interface's status label is set
    ''' back to "Prêt" as soon as Show returns.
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

    Private Sub F_Etablissements_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        ' Any resize of this form maximizes the main F_interface window.
        F_interface.WindowState = FormWindowState.Maximized
    End Sub

    Private Sub ListeDesInscritsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListeDesInscritsToolStripMenuItem.Click
        Try
            ToolStripLabel1.Text = "Impression en cours..."
            Me.Refresh()
            declaration.titre_etat = "Listing" & " " & etablissement_TextBox.Text & " - " & "Candidats inscrits"
            filtre_plus = Nothing
            declaration.monEtat = New Etat_listing_etablissement()

            ' With filtre_plus set to Nothing, label 12 gives just {candidat.N_etablissement}=12.
            declaration.selection_repport = "{candidat.N_etablissement}=" & n_etablissement_Label.Text & filtre_plus

            afficher_formulaire(F_imprimer)
            ToolStripLabel1.Text = "Prêt"
            Me.Refresh()
        Catch ex As Exception
            ToolStripLabel1.Text = "Impossible d'imprimer !" & declaration.titre_etat
            Me.Refresh()
            My.Computer.Audio.PlaySystemSound(System.Media.SystemSounds.Beep)
        End Try
    End Sub

    Private Sub CopierToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopierToolStripMenuItem.Click
        copy()
    End Sub

    ''' <summary>
    ''' Moves the current establishment from its old code (column 0) to a new code (column 1) within
    ''' its centre (column 4), along with its candidates. Candidates are parked on a placeholder
    ''' establishment with code 0 while the code changes, so they always point at an existing row.
    ''' For old 101, new 105 and centre 10, candidates of centre 10 go from 101 to 0, the
    ''' establishment changes from 101 to 105, and then the candidates go from 0 to 105.
    ''' </summary>
    Private Sub changer_code()
        ToolStripLabel1.Text = "Traitement en cours..."
        Me.Refresh()
        Try
            etablissement_connection.ConnectionString = declaration.cnn
            etablissement_Command.CommandType = CommandType.Text
            etablissement_connection.Open()
            Dim i As Integer
            ' Validate commits a pending cell edit, so the new code read from column 1 is the
            ' typed value.
            Me.Validate()
            ' Work is done only when no establishment has the new code yet. Otherwise nothing is
            ' changed, but the entry columns are still hidden and the grid is reloaded.
            Select Case EtablissementTableAdapter.trouver(EtablissementDataGridView.CurrentRow.Cells.Item(1).Value)
                Case Is < 1
                    etablissement_Command.Parameters.Clear()
                    ' This delete removes code-0 rows of every centre, not just this one, before
                    ' the placeholder with code 0 is inserted.
                    etablissement_Command.CommandText = "DELETE FROM etablissement WHERE N_etablissement = 0"
                    i = etablissement_Command.ExecuteNonQuery()
                    ' OLE DB parameters are positional, so each AddWithValue must follow the order
                    ' of the ? marks; the names are ignored.
                    etablissement_Command.CommandText = "INSERT INTO ETABLISSEMENT (N_etablissement, nom, N_centre, autre) VALUES ('0','RECUP',?,'XX')"
                    etablissement_Command.Parameters.AddWithValue("@centre", EtablissementDataGridView.CurrentRow.Cells.Item(4).Value)
                    i = etablissement_Command.ExecuteNonQuery()
                    etablissement_Command.Parameters.Clear()
                    etablissement_Command.CommandText = "UPDATE candidat SET candidat.N_etablissement = 0 WHERE candidat.centre=? and  candidat.N_etablissement=?"
                    etablissement_Command.Parameters.AddWithValue("@centre", EtablissementDataGridView.CurrentRow.Cells.Item(4).Value)
                    etablissement_Command.Parameters.AddWithValue("@ancien", EtablissementDataGridView.CurrentRow.Cells.Item(0).Value)
                    i = etablissement_Command.ExecuteNonQuery()

                    etablissement_Command.Parameters.Clear()
                    etablissement_Command.CommandText = "UPDATE etablissement SET etablissement.N_etablissement = ? where etablissement.N_etablissement=? and etablissement.N_centre=?"
                    ' CDec throws on an empty or non-numeric new code, and the catch below reports
                    ' it.
                    etablissement_Command.Parameters.AddWithValue("@nouveau", CDec(EtablissementDataGridView.CurrentRow.Cells.Item(1).Value))
                    etablissement_Command.Parameters.AddWithValue("@ancien", EtablissementDataGridView.CurrentRow.Cells.Item(0).Value)
                    etablissement_Command.Parameters.AddWithValue("@centre", EtablissementDataGridView.CurrentRow.Cells.Item(4).Value)
                    i = etablissement_Command.ExecuteNonQuery()
                    etablissement_Command.Parameters.Clear()
                    etablissement_Command.CommandText = "UPDATE candidat SET candidat.N_etablissement = ? WHERE  candidat.centre=? and  candidat.N_etablissement= 0"
                    etablissement_Command.Parameters.AddWithValue("@nouveau", CDec(EtablissementDataGridView.CurrentRow.Cells.Item(1).Value))
                    etablissement_Command.Parameters.AddWithValue("@centre", EtablissementDataGridView.CurrentRow.Cells.Item(4).Value)
                    i = etablissement_Command.ExecuteNonQuery()
                    ' The count comes from the last update only: the candidates moved from 0 to
                    ' the new code.
                    MessageBox.Show(i & " candidats traités")
                    etablissement_Command.Parameters.Clear()
                    ' The holding row is removed again. If any step throws, the catch below
                    ' reports it and later steps are skipped, so a code-0 row and parked
                    ' candidates can remain until the next run clears them.
                    etablissement_Command.CommandText = "DELETE FROM etablissement WHERE N_etablissement = 0"
                    i = etablissement_Command.ExecuteNonQuery()
                Case Else
            End Select

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Synemex XP.NET" & String.Format(" version {0}", My.Application.Info.Version.ToString), MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

        ' Close runs whether or not the commands succeeded. Closing a connection that is not open
        ' does not throw.
        etablissement_connection.Close()
        EtablissementDataGridView.Columns.Item(1).Visible = False
        EtablissementDataGridView.Columns.Item(2).Visible = False
        charger.PerformClick()
        ToolStripLabel1.Text = "Prêt"
        Me.Refresh()
    End Sub
    Private Sub ChangerLeCodeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChangerLeCodeToolStripMenuItem.Click
        changer_code()
    End Sub

    Private Sub EtablissementDataGridView_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EtablissementDataGridView.Click
        declaration.d = EtablissementDataGridView.GetClipboardContent()
    End Sub

    Private Sub bnt_imprimer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bnt_imprimer.Click
        Select Case declaration._route.ToUpper
            Case Is = "C:"
                ' Only sets the archive path: route, then archives, then the database name
                ' followed by the year. For example, _db EXAM and an 7 give
                ' ...\archives\EXAM7.ana. A route other than C: gets a \\ prefix.
                declaration.server_report = declaration._route & "\zalsatec silver\archives\" & declaration._db & declaration.an & ".ana"
            Case Else
                declaration.server_report = "\\" & declaration._route & "\zalsatec silver\archives\" & declaration._db & declaration.an & ".ana"

        End Select
    End Sub

    Private Sub EtablissementBindingNavigator_RefreshItems(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EtablissementBindingNavigator.RefreshItems
    End Sub

    Private Sub bnt_enr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bnt_enr.Click
        Try
            ToolStripLabel1.Text = "Chargement en cours..."
            ToolStripLabel1.Owner.Refresh()
            ' Validate and EndEdit push pending grid edits into the dataset, so Update writes all
            ' inserts, changes and deletions. On failure the status keeps its loading text.
            Me.Validate()
            Me.EtablissementBindingSource.EndEdit()
            EtablissementTableAdapter.Update(Me.ModelDataSet.etablissement)
            ToolStripLabel1.Text = "Prêt"
            ToolStripLabel1.Owner.Refresh()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Synemex XP.NET" & String.Format(" version {0}", My.Application.Info.Version.ToString), MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub bnt_sup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bnt_sup.Click
        Select Case MsgBox("Vous êtes sur la point de supprimer un établissement." & vbCr & "Attention..! cette opération est irréversible." & vbCr & "Voulez vous réellement le faire ?", MsgBoxStyle.YesNo)
            Case MsgBoxResult.Yes
                ToolStripLabel1.Text = "Suppression en cours..."
                ToolStripLabel1.Owner.Refresh()
                ' RemoveCurrent marks the row as deleted in the dataset. The save that follows
                ' writes the delete, and charger reloads the centre's rows. Answering No changes
                ' nothing.
                EtablissementBindingSource.RemoveCurrent()
                bnt_enr.PerformClick()
                charger.PerformClick()
        End Select
    End Sub

    Private Sub bnt_ajout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bnt_ajout.Click
        ' Nothing for a Decimal is 0.
        Dim code_ajout As Decimal = Nothing
        Try
            ToolStripLabel1.Text = "Ajout en cours..."

            ' Searches for a free code from numCentre*10 upward, trying up to 10001 offsets. For
            ' centre 3, if 30 and 31 exist, the loop stops at 32. If none is free, the last value
            ' tried, 10030, is used anyway.
            Dim donnees = declaration.numCentre * 10
            For i As Integer = 0 To 10000
                code_ajout = donnees + i
                Select Case EtablissementTableAdapter.trouver(code_ajout)
                    Case Is < 1
                        Exit For
                End Select
            Next
            EtablissementBindingSource.AddNew()
            ' The new row takes the found code in column 0 and the current centre in column 4. It
            ' is saved at once and then reloaded for this centre.
            EtablissementDataGridView.CurrentRow.Cells(0).Value = code_ajout
            EtablissementDataGridView.CurrentRow.Cells(4).Value = declaration.numCentre
            Me.Validate()
            Me.EtablissementBindingSource.EndEdit()
            EtablissementTableAdapter.Update(Me.ModelDataSet.etablissement)
            EtablissementTableAdapter.FillBy(ModelDataSet.etablissement, declaration.numCentre)
        Catch ex As Exception
            ToolStripLabel1.Text = "Prêt"
            ToolStripLabel1.Owner.Refresh()
            MessageBox.Show(ex.Message, "Synemex XP.NET" & String.Format(" version {0}", My.Application.Info.Version.ToString), MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
#End Region
End Class
