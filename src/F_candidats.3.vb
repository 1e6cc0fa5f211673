' Windows form for entering and saving the exam candidates of one centre, together with that
' centre's schools. On load it points the centre and candidate adapters at the shared connection
' string cnn, fills the centre, and shapes grid columns and option lists by type_examen;
' autres_donnees then fills the lookup tables. Adding a candidate sets etat_utilisateur to "ajout"
' and generates an order number; saving records a trace through tracer, writes schools before
' candidates, and switches the state to "modification". The status label ToolStripLabel1 is also
' shared state: other handlers check whether its text is "Ajout en cours..." to tell whether an
' add is under way. Menu items only forward to toolbar buttons through PerformClick.
Partial Public Class F_candidats
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Puts on the clipboard the grid content last captured in d by a click on either grid; until a
    ''' grid has been clicked, d is Nothing and nothing is copied.
    ''' </summary>
    Private Sub copy()
        Me.Refresh()
        If d IsNot Nothing Then Clipboard.SetDataObject(d)
    End Sub
    ''' <summary>
    ''' Records who acted and what the identity fields held. The first name, name, birth and place
    ''' texts are joined with slashes, so "A", "B", "C", "D" gives "A/B/C/D". For an add they go to
    ''' the initial-state label, and for an edit to the modified-state label, each with its own UTC
    ''' timestamp. Any other state leaves both traces as they are.
    ''' </summary>
    Private Sub tracer()
        LoginTextBox.Text = user
        Select Case etat_utilisateur
            Case "ajout"
                etat_initial_Label.Text = PrenomTextBox.Text & "/" & NomTextBox.Text & "/" & nele_MaskedTextBox.Text & "/" & LieuTextBox.Text
                ' The UTC date becomes text through the language's implicit conversion, so its
                ' format follows the current culture.
                Date_heureTextBox.Text = Date.UtcNow
            Case "modification"
                etat_modifie_Label.Text = PrenomTextBox.Text & "/" & NomTextBox.Text & "/" & nele_MaskedTextBox.Text & "/" & LieuTextBox.Text
                date_modification_Label.Text = Date.UtcNow
        End Select
    End Sub
    ''' <summary>
    ''' Saves the school list and the candidates. tracer runs before Validate and EndEdit so that
    ''' the trace values are already in the controls when they are committed.
    ''' </summary>
    Private Sub CandidatBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles CandidatBindingNavigatorSaveItem.Click

        verrou_age()
        ToolStripLabel1.Text = "Enregistrement cours..."
        Me.Refresh()
        tracer()
        ' Hides the school picker; while it is visible, a click on the candidate grid copies its
        ' text into the candidate's school.
        changer_etab.Visible = False

        Try
            Me.Validate()
            CentreetablissementBindingSource.EndEdit()
            ' Under Mono a control given a value to show writes it back, which spoils the table's
            ' index while the row is being added: the controls show the row before that.
            lire(Me, CandidatBindingSource)
            CandidatBindingSource.EndEdit()
            ' Schools are written before candidates, so a school that a new candidate refers to is
            ' stored first.
            EtablissementTableAdapter.Update(ModelDataSet.etablissement)
            CandidatTableAdapter.Update(ModelDataSet.candidat)

            ' After a successful save, the correction-number field and its label are hidden again
            ' if they were showing.
            If N_correctionTextBox.Visible = True Then
                N_correctionTextBox.Visible = False
                label_n_correction.Visible = False
            End If
            ' From now on tracer writes to the modified-state labels. charger_option, which is set
            ' to True by an add, is cleared.
            etat_utilisateur = "modification"
            charger_option = False
            ToolStripLabel1.Text = "Prêt"
            suivi("ENREGISTRER")

            Me.Refresh()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Synemex XP.NET" & String.Format(" version {0}", My.Application.Info.Version.ToString), MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Runs on every activation, which comes after Load, so for level 4 these three buttons stay
    ''' disabled even where the etape_exam checks in Load enabled saving.
    ''' </summary>
    Private Sub candidats_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        If mon_level = 4 Then
            CandidatBindingNavigatorSaveItem.Enabled = False
            BindingNavigatorDeleteItem.Enabled = False
            bnt_ajouter.Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' Loads the lookup tables and the school list, then wires the school picker. Within this
    ''' method, section, autre, candidature and langues are read from a file reached through _route,
    ''' while jury and etablissement use cnn.
    ''' </summary>
    Private Sub autres_donnees()
        x_charger = False
        ToolStripLabel1.Text = "Chargement en cours..."
        CandidatDataGridView.Visible = True
        saisie_DataGridView.Visible = False
        traiter()
        Me.Refresh()
        Try
            ' ToUpper lets "c:" match too. With "C:" the data source is a local path starting
            ' "C:\". Any other value, for example a machine name M, is prefixed with "\\" and
            ' gives the share path "\\M\..." instead.
            Select Case _route.ToUpper
                Case "C:"
                    SectionTableAdapter.Connection.ConnectionString =
                    "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & _route & "\zalsatec silver\model\log.ana;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD"
                    AutreTableAdapter.Connection.ConnectionString =
                    "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & _route & "\zalsatec silver\model\log.ana;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD"
                    CandidatureTableAdapter.Connection.ConnectionString =
                    "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & _route & "\zalsatec silver\model\log.ana;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD"
                    LanguesTableAdapter.Connection.ConnectionString =
                    "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & _route & "\zalsatec silver\model\log.ana;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD"
                Case Else
                    SectionTableAdapter.Connection.ConnectionString =
                    "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=\\" & _route & "\zalsatec silver\model\log.ana;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD"
                    AutreTableAdapter.Connection.ConnectionString =
                   "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=\\" & _route & "\zalsatec silver\model\log.ana;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD"
                    CandidatureTableAdapter.Connection.ConnectionString =
                    "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=\\" & _route & "\zalsatec silver\model\log.ana;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD"
                    LanguesTableAdapter.Connection.ConnectionString =
                    "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=\\" & _route & "\zalsatec silver\model\log.ana;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD"
            End Select

            SectionTableAdapter.Fill(ModelDataSet.section)
            AutreTableAdapter.Fill(ModelDataSet.autre)
            CandidatureTableAdapter.Fill(ModelDataSet.candidature)
            ' The language table is only needed, and only filled, for exam type 3.
            If type_examen = 3 Then
                LanguesTableAdapter.Fill(ModelDataSet.langues)
            End If
            JuryTableAdapter.Connection.ConnectionString = cnn
            JuryTableAdapter.Fill(ModelDataSet.jury)
            EtablissementTableAdapter.Connection.ConnectionString = cnn
            ' A positive numEtab loads just that school through FillBy2. Zero or less loads every
            ' school.
            If numEtab > 0 Then
                EtablissementTableAdapter.FillBy2(ModelDataSet.etablissement, numEtab)
            Else
                EtablissementTableAdapter.Fill(ModelDataSet.etablissement)
            End If
            ' The old filter is cleared before the centre filter is set. With numCentre 7 the
            ' filter is "N_centre=7".
            EtablissementBindingSource.RemoveFilter()
            EtablissementBindingSource.Filter = "N_centre=" & numCentre
            ' The establishment picker lists the same filtered rows through a list of its own.
            changer_etab.ComboBox.DataSource = EtablissementBindingSource1
            changer_etab.ComboBox.DisplayMember = "nom"
            changer_etab.ComboBox.ValueMember = "N_etablissement"

            ToolStripLabel1.Text = "Prêt"
            Me.Refresh()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Synemex XP.NET" & String.Format(" version {0}", My.Application.Info.Version.ToString), MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' The form's closing is passed to suivi as "FERMER", like the other actions it reports.
    ''' </summary>
    Private Sub F_candidats_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        suivi("FERMER")
    End Sub
    ''' <summary>
    ''' Prepares the form for the current centre: connections first, then the centre row looked up
    ''' by nomIa(numCentre), grid tracking, and the column layout for the exam type.
    ''' </summary>
    Private Sub candidats_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        CentreTableAdapter.Connection.ConnectionString = cnn
        CandidatTableAdapter.Connection.ConnectionString = cnn
        candidat_OleDbConnection.ConnectionString = cnn
        CentreTableAdapter.FillBy1(ModelDataSet.centre, nomIa(numCentre))
        suivre_grille(CandidatDataGridView)
        suivre_grille(EtablissementDataGridView)
        suivre(CentreBindingSource, CentreetablissementBindingSource, "centreetablissement")
        ecrire_saisie(Me)
        ' Type 1 shows the section and the simple option list, type 2 the jury option, and type 3
        ' the professional layout, where the school columns and label read "Service". Any other
        ' type keeps the designer layout.
        Select Case type_examen
            Case 1
                op_simple.Visible = True
                col_section.Visible = True
                col_matricule.Visible = False
                col_diplome.Visible = False
                col_statut.Visible = False
                col_lv1.Visible = False
                col_ep1.Visible = False
                col_ep2.Visible = False
                DataGridViewTextBoxColumn2.Visible = True
                option_simpleComboBox.Items.Clear()
                option_simpleComboBox.Items.Add("FRANCAIS")
                option_simpleComboBox.Items.Add("FRANCO-ARABE")

            Case 2
                op_jury.Visible = True
                col_candidature.Visible = False
                col_matricule.Visible = False
                col_diplome.Visible = False
                Me.Refresh()

            Case 3
                op_pro.Visible = True

                col_ep1.Visible = False
                col_ep2.Visible = False
                col_lv1.Visible = False
                col_statut.Visible = False
                col_candidature.Visible = False
                col_ef.Visible = True
                col_etablissement.HeaderText = "Service"
                etablissement_Label.Text = "Service:"
                etablissement.HeaderText = "Service"
                autre.HeaderText = "..."
                option_proComboBox.Items.Clear()
                option_proComboBox.Items.Add("FRANCAIS")
                option_proComboBox.Items.Add("ARABE")


        End Select
        ' Centre 0 stands for no chosen centre, and loading is disabled for it.
        If numCentre = 0 Then
            bnt_charger.Enabled = False
            ChargerToolStripMenuItem.Enabled = False
        End If
        Me.Refresh()

        ' These three checks add up, and none of them disables what another enabled. Stage 1
        ' enables comments and saving. Stage 3 enables saving but blocks add and delete. Stage 8
        ' does both of those. Stage 0 passes all three checks. Other stages keep the designer
        ' state.
        If etape_exam = 1 Or etape_exam = 8 Or etape_exam = 0 Then
            bnt_commentaires.Enabled = True
            CandidatBindingNavigatorSaveItem.Enabled = True
        End If

        If etape_exam = 3 Or etape_exam = 0 Then
            CandidatBindingNavigatorSaveItem.Enabled = True
            bnt_ajouter.Enabled = False
            BindingNavigatorDeleteItem.Enabled = False
        End If
        If etape_exam = 8 Or etape_exam = 0 Then
            CandidatBindingNavigatorSaveItem.Enabled = True
            bnt_ajouter.Enabled = False
            BindingNavigatorDeleteItem.Enabled = False
        End If
        ' The title shows the centre name given by nomCentre for numCentre.
        Text = "CANDIDATS - " & nomCentre(numCentre)
    End Sub

    ''' <summary>
    ''' Each click captures the selected cells for copy. If the school picker is showing, its text
    ''' becomes the current candidate's school.
    ''' </summary>
    Private Sub CandidatDataGridView_Click(sender As Object, e As EventArgs) Handles CandidatDataGridView.Click
        d = CandidatDataGridView.GetClipboardContent
        If changer_etab.Visible = True Then
            N_etablissementComboBox.Text = changer_etab.Text
        End If
    End Sub

    ''' <summary>
    ''' These menu handlers have no logic of their own: each one clicks the matching toolbar or
    ''' navigator button.
    ''' </summary>
    Private Sub RechercherToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RechercherToolStripMenuItem.Click
        ToolStripButton1.PerformClick()
    End Sub

    Private Sub EnregistrerToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles EnregistrerToolStripMenuItem.Click
        CandidatBindingNavigatorSaveItem.PerformClick()
    End Sub

    Private Sub SuivantToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SuivantToolStripMenuItem.Click
        BindingNavigatorMoveNextItem.PerformClick()
    End Sub

    Private Sub PrécédentToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PrécédentToolStripMenuItem.Click
        BindingNavigatorMovePreviousItem.PerformClick()
    End Sub

    Private Sub AjouterToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AjouterToolStripMenuItem.Click
        bnt_ajouter.PerformClick()
    End Sub

    ''' <summary>
    ''' Fills the order-number box for the current exam type. The jury is "1" for type 2 and "-"
    ''' otherwise. An unknown type changes nothing.
    ''' </summary>
    Private Sub choix_type_examen()
        Select Case type_examen
            Case 1
                ' Order number: numCentre, then the last two digits of the UTC year, then month,
                ' day, hour, minute and second, each on two digits. Centre 7 at month 3, day 5,
                ' 9:04:02 gives "7" & yy & "0305090402". The same pattern is used for all three
                ' exam types.
                N_ordreTextBox_simple.Text = numCentre & Date.UtcNow.ToString("yyMMddHHmmss")
                jury_ComboBox.Text = "-"

            Case 2
                N_ordreTextBox_jury.Text = numCentre & Date.UtcNow.ToString("yyMMddHHmmss")
                jury_ComboBox.Text = "1"
            Case 3
                N_ordreTextBox_prof.Text = numCentre & Date.UtcNow.ToString("yyMMddHHmmss")
                jury_ComboBox.Text = "-"
        End Select


    End Sub

    ''' <summary>
    ''' Starts adding a candidate. etat_utilisateur becomes "ajout", so tracer fills the
    ''' initial-state trace at save time, and the status text tells other handlers that an add is in
    ''' progress.
    ''' </summary>
    Private Sub ToolStripButton3_Click(sender As Object, e As EventArgs) Handles bnt_ajouter.Click
        etat_utilisateur = "ajout"
        If x_charger = False Then
            x_charger = True
        End If
        ' Stays True until a successful save clears it.
        charger_option = True

        ToolStripLabel1.Text = "Ajout en cours..."
        Try
            ' With an empty list the new row only gets the centre. Otherwise the last row is read
            ' before AddNew, and the new row is restored from it, then given the chosen school. The
            ' controls then show the row: under Mono they do not follow a value given to the grid.
            If CandidatBindingSource.Count < 1 Then
                CandidatBindingSource.AddNew()
                CentreComboBox.SelectedValue = numCentre
                ' Column 9 of the new candidate gets the number in column 2 of the current school
                ' row. If no school row is current, this throws and the message box shows, with
                ' the new row left in place.
                CandidatDataGridView.CurrentRow.Cells(9).Value = EtablissementDataGridView.CurrentRow.Cells(2).Value
                choix_type_examen()
            Else
                CandidatBindingSource.MoveLast()
                recuperer()
                CandidatBindingSource.AddNew()
                restaurer()
                CandidatDataGridView.CurrentRow.Cells(9).Value = EtablissementDataGridView.CurrentRow.Cells(2).Value
                choix_type_examen()
            End If
            ' Whether or not the add succeeded, the status keeps "Ajout en cours..." until a save
            ' or a jury reload replaces it.
            lire(Me, CandidatBindingSource)
            suivi("AJOUTER UN CANDIDAT")
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Synemex XP.NET" & String.Format(" version {0}", My.Application.Info.Version.ToString), MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

        ' Focus goes to the registration number when that box is enabled, otherwise to the first
        ' name.
        If N_inscritTextBox.Enabled = True Then
            N_inscritTextBox.Select()
        Else
            PrenomTextBox.Select()
        End If

    End Sub

    Private Sub SupprimerToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SupprimerToolStripMenuItem.Click
        BindingNavigatorDeleteItem.PerformClick()
    End Sub

    ''' <summary>
    ''' A move in the school list resets the status to "Prêt", except while an add is in progress,
    ''' so that marker is not lost.
    ''' </summary>
    Private Sub CentreetablissementBindingSource_PositionChanged(sender As Object, e As EventArgs)
        If ToolStripLabel1.Text <> "Ajout en cours..." Then
            ToolStripLabel1.Text = "Prêt"
        End If

    End Sub

    ''' <summary>
    ''' Reloads the candidates for the centre and the chosen jury through FillBy_jury. When the
    ''' result is empty, the status reads "Pas d'enregistrement..." instead of "Prêt".
    ''' </summary>
    Private Sub JuryComboBox_DropDownClosed(sender As Object, e As EventArgs)
        ToolStripLabel1.Text = "Chargement en cours..."
        Me.Refresh()
        Try
            If ToolStripLabel1.Text <> "Ajout en cours..." Then
                CandidatTableAdapter.FillBy_jury(ModelDataSet.candidat, numCentre, jury_ComboBox.SelectedValue)
            End If
            ToolStripLabel1.Text = "Prêt"
            If CandidatBindingSource.Count < 1 Then
                ToolStripLabel1.Text = "Pas d'enregistrement..."
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Synemex XP.NET" & String.Format(" version {0}", My.Application.Info.Version.ToString), MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Column 4 adds a new school under the first free number at or above numCentre times 10. For
    ''' centre 7 it tries 70, 71 and so on, and keeps the first g for which trouver returns less
    ''' than 1.
    ''' </summary>
    Private Sub EtablissementDataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles EtablissementDataGridView.CellContentClick
        If e.ColumnIndex = 4 Then
            Dim g As Decimal = 0
            Dim i As Object = 0
            Try
                ToolStripLabel1.Text = "Ajout en cours..."
                Dim _etab As Decimal = numCentre * 10
                For i = 0 To 10000
                    g = _etab + i
                    If EtablissementTableAdapter.trouver(g) < 1 Then
                        Exit For
                    End If
                Next

                ' The school list, added to and reloaded, moves from the current candidate's school,
                ' which is given back to it.
                Dim ecole = N_etablissementComboBox.SelectedValue
                ' The new school row is saved at once and the list reloaded through FillBy_ajout,
                ' so it can be chosen right away.
                CentreetablissementBindingSource.AddNew()
                EtablissementDataGridView.CurrentRow.Cells(2).Value = g
                Validate()
                CentreetablissementBindingSource.EndEdit()
                EtablissementTableAdapter.Update(ModelDataSet.etablissement)
                EtablissementTableAdapter.FillBy_ajout(ModelDataSet.etablissement)
                N_etablissementComboBox.SelectedValue = ecole

            Catch ex As Exception
                MessageBox.Show(ex.Message, "Synemex XP.NET" & String.Format(" version {0}", My.Application.Info.Version.ToString), MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try

        End If
        ' Column 5 loads the candidates of the school whose number is in N_etablissementTextBox.
        If e.ColumnIndex = 5 Then
            CandidatTableAdapter.FillBy3(ModelDataSet.candidat, Convert.ToInt32(N_etablissementTextBox.Text))
        End If

    End Sub
    ''' <summary>
    ''' Captures the school selection for copy, and names the current school in the menu item that
    ''' shows its candidates.
    ''' </summary>
    Sub EtablissementDataGridView_Click(ByVal sender As Object, ByVal e As EventArgs) Handles EtablissementDataGridView.Click
        d = EtablissementDataGridView.GetClipboardContent
        Try
            AfficherLesCandidatsToolStripMenuItem1.Text = "Afficher les candidats " & N_etablissementComboBox.Text
        Catch ex As Exception

        End Try


    End Sub

    Private Sub EtablissementDataGridView_DoubleClick(sender As Object, e As EventArgs) Handles EtablissementDataGridView.DoubleClick


    End Sub

    ''' <summary>
    ''' Opens the code panel with the cursor in its box; the picture box below closes it again.
    ''' </summary>
    Private Sub AfficherNcorrectionToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AfficherNcorrectionToolStripMenuItem.Click
        Panel_code.Visible = True
        txt_code.Select()


    End Sub

    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click
        Panel_code.Visible = False

    End Sub

    ''' <summary>
    ''' Opens the search panel with both boxes emptied and focus on the first name.
    ''' </summary>
    Private Sub ToolStripButton1_Click(sender As Object, e As EventArgs) Handles ToolStripButton1.Click
        Panel_rechercher.Visible = True
        mon_prenom.Text = Nothing
        mon_nom.Text = Nothing
        mon_prenom.Select()
        suivi("RECHERCHER UN CANDIDAT")
    End Sub

    ''' <summary>
    ''' Searches by name and first name prefixes, using SQL-style "%" wildcards. "DI" becomes "DI%",
    ''' and an empty box becomes "%", which matches any value. The panel closes only when something
    ''' is found; otherwise it stays open for another try and the status says so.
    ''' </summary>
    Private Sub chercher()
        Dim nom As String = mon_nom.Text & "%"
        Dim prenom As String = mon_prenom.Text & "%"
        ToolStripLabel1.Text = "Recherche en cours..."
        CandidatTableAdapter.FillBy9(ModelDataSet.candidat, nom, prenom, numCentre)
        If CandidatBindingSource.Count > 0 Then
            Panel_rechercher.Visible = False
        Else
            Panel_rechercher.Visible = True
        End If
        ToolStripLabel1.Text = "Prêt"
        If CandidatBindingSource.Count < 1 Then
            ToolStripLabel1.Text = "Pas d'enregistrement..."
        End If

    End Sub
    ''' <summary>
    ''' Pressing Enter in the first-name box runs the search.
    ''' </summary>
    Private Sub mon_prenom_KeyDown(sender As Object, e As KeyEventArgs) Handles mon_prenom.KeyDown
        If e.KeyCode = Keys.Enter Then
            chercher()
        End If
    End Sub
End Class
