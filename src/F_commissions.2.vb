' Runs the form for building an exam committee: a full teacher list
' (ListeenseignantsBindingSource) and the committee members (EnseignantsBindingSource) are loaded
' through OLE DB table adapters, and a member is added by copying a teacher's row into the
' committee grid. bnt_charger sets the adapters' connection strings and fills the lookup tables.
' bnt_commission, bnt_base and n_ordre then reload the members, and bnt_enr writes them back. The
' shared field type_recherche decides which list the search boxes filter, and
' BindingNavigator_commission is moved between the two lists to match. Menu items forward to the
' buttons, and most actions end by writing a user-log entry through suivi.
Imports System.Data.OleDb

Partial Public Class F_commissions
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Writes one entry to the user log: the form's title in upper case, x as the action, the
    ''' current UTC time, declaration.user and declaration._db. The log adapter's connection is
    ''' rebuilt from declaration._route on each call, and any error is swallowed, so a failed log
    ''' write never stops the action that called it.
    ''' </summary>
    Private Sub suivi(ByVal x As String)
        Dim r As String
        Try

            r = declaration._route.ToUpper

            ' Only a route equal to "C:" after upper-casing is read as a local drive. Any other
            ' value is taken as a machine name and gets a "\\" prefix, so "SRV01" gives
            ' "\\SRV01\zalsatec silver\model\log.ana".
            Select Case r
                Case "C:"
                    Log_utilisateurTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & declaration._route & "\zalsatec silver\model\log.ana;Persist Security Info=True;Jet OLEDB:Database Password=<password>"
                Case Else
                    Log_utilisateurTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=\\" & declaration._route & "\zalsatec silver\model\log.ana;Persist Security Info=True;Jet OLEDB:Database Password=<password>"

            End Select

            Log_utilisateurTableAdapter.ecrire(Me.Text.ToUpper, x, Date.UtcNow, declaration.user, declaration._db)
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Repaints the form, then puts declaration.d on the clipboard; when it is Nothing the
    ''' clipboard is left as it was.
    ''' </summary>
    Private Sub copy()

        Me.Refresh()
        If declaration.d IsNot Nothing Then Clipboard.SetDataObject(declaration.d)

    End Sub
    ''' <summary>
    ''' Copies the teacher selected in the full list into the committee grid and stamps the row with
    ''' ma_date. Without a date nothing is copied and bnt_date is clicked instead, so the user must
    ''' repeat the action after picking a date.
    ''' </summary>
    Private Sub mes_valeurs()
        Dim a(14) As String

        If ma_date <> Nothing Then

            ' A row is added only when the committee list is empty; otherwise the values go into
            ' whichever committee row is current.
            If EnseignantsBindingSource.Count < 1 Then EnseignantsBindingSource.AddNew()
            ' Columns 1 to 14 map one to one between the two grids; column 0 is skipped, and in
            ' the base grid it is the column whose click calls this method.
            For b = 1 To 14
                ' Convert.ToString turns a null or DBNull cell into an empty string, which Visual
                ' Basic treats as equal to Nothing, so an empty source cell leaves the target cell
                ' untouched.
                If Convert.ToString(Base_enseignantsDataGridView.CurrentRow.Cells(b).Value) <> Nothing Then
                    a(b) = Base_enseignantsDataGridView.CurrentRow.Cells(b).Value
                    ajout_enseignants_DataGridView.CurrentRow.Cells(b).DataGridView.BeginEdit(True)
                    ajout_enseignants_DataGridView.CurrentRow.Cells(b).Value = a(b)
                End If

            Next
            ' Column 20 of the committee grid receives the date.
            ajout_enseignants_DataGridView.CurrentRow.Cells(20).Value = ma_date
        Else
            bnt_date.PerformClick()
        End If
    End Sub
    Private Sub TextBox1_TextChanged(sender As Object, e As EventArgs) Handles TextBox_recherche_prenom.TextChanged
        rechercher()

    End Sub

    ''' <summary>
    ''' Applies a prefix LIKE filter to the list chosen by type_recherche: "base" filters the full
    ''' teacher list, "commission" the committee, and any other value changes nothing. The
    ''' first-name box supplies the value for every single-field criterion; the name box is used
    ''' only by "Par prénom et nom". For example, "Ka" under "Par grade" gives grade like 'Ka%'.
    ''' </summary>
    Private Sub rechercher()
        ' Both inputs pass through echapper_filtre before being placed between the quotes of the
        ' filter.
        Dim prenom As String = echapper_filtre(TextBox_recherche_prenom.Text)
        Dim nom As String = echapper_filtre(TextBox_recherche_nom.Text)

        Select Case type_recherche
            Case "base"
                Select Case ComboBox_recherche.Text
                    Case "Par matricule"
                        ListeenseignantsBindingSource.Filter = "matricule like '" & prenom & "%'"
                    Case "Par fonction"
                        ListeenseignantsBindingSource.Filter = "fonction like '" & prenom & "%'"
                    Case "Par lieu de servive"
                        ListeenseignantsBindingSource.Filter = "service like '" & prenom & "%'"
                    Case "Par corps"
                        ListeenseignantsBindingSource.Filter = "corps like '" & prenom & "%'"
                    Case "Par prénom et nom"
                        ListeenseignantsBindingSource.Filter = "prenom like '" & prenom & "%' and nom like '" & nom & "%'"
                    Case "Par poste/mat. enseig."
                        ListeenseignantsBindingSource.Filter = "poste like '" & prenom & "%'"
                    Case "Par grade"
                        ListeenseignantsBindingSource.Filter = "grade like '" & prenom & "%'"
                    Case "Par localité"
                        ListeenseignantsBindingSource.Filter = "localite like '" & prenom & "%'"
                    Case "Par contact"
                        ListeenseignantsBindingSource.Filter = "contact like '" & prenom & "%'"


                End Select

                Return
            Case "commission"

                ' The committee branch offers no locality or contact criterion, so choosing one of
                ' those in committee mode leaves the current filter as it was.
                Select Case ComboBox_recherche.Text
                    Case "Par matricule"
                        EnseignantsBindingSource.Filter = "matricule like '" & prenom & "%'"
                    Case "Par fonction"
                        EnseignantsBindingSource.Filter = "fonction like '" & prenom & "%'"
                    Case "Par lieu de servive"
                        EnseignantsBindingSource.Filter = "service like '" & prenom & "%'"
                    Case "Par corps"
                        EnseignantsBindingSource.Filter = "corps like '" & prenom & "%'"
                    Case "Par prénom et nom"
                        EnseignantsBindingSource.Filter = "prenom like '" & prenom & "%' and nom like '" & nom & "%'"
                    Case "Par poste/mat. enseig."
                        EnseignantsBindingSource.Filter = "poste like '" & prenom & "%'"
                    Case "Par grade"
                        EnseignantsBindingSource.Filter = "grade like '" & prenom & "%'"

                End Select

        End Select

    End Sub

    ''' <summary>
    ''' Any move in the full list resets the status text.
    ''' </summary>
    Private Sub ListeenseignantsBindingSource_PositionChanged(sender As Object, e As EventArgs) Handles ListeenseignantsBindingSource.PositionChanged
        ToolStripLabel1.Text = "Prêt"

    End Sub

    ''' <summary>
    ''' The log entry is written even when mes_valeurs only asked for a date.
    ''' </summary>
    Private Sub AjouterToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AjouterToolStripMenuItem.Click

        mes_valeurs()
        suivi("AJOUTER UN MEMBRE A LA COMMISSION")
    End Sub

    ''' <summary>
    ''' Removes the current committee row from the bound list; the deletion reaches the database
    ''' when bnt_enr saves.
    ''' </summary>
    Private Sub SupprimerToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SupprimerToolStripMenuItem.Click
        EnseignantsBindingSource.RemoveCurrent()
        suivi("RETIRER UN MEMBRE DE LA COMMISSION")

    End Sub

    ''' <summary>
    ''' These menu items forward to the matching buttons with PerformClick, so each action's rules,
    ''' such as bnt_enr's Enabled check, live in one place; Refresh repaints the form first.
    ''' </summary>
    Private Sub EnregistrerToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles EnregistrerToolStripMenuItem.Click
        Me.Refresh()
        bnt_enr.PerformClick()

    End Sub

    Private Sub PostesToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PostesToolStripMenuItem.Click
        Me.Refresh()
        bnt_poste.PerformClick()

    End Sub

    Private Sub ImprimerToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ImprimerToolStripMenuItem.Click
        Me.Refresh()
        bnt_imprimer.PerformClick()
    End Sub

    Private Sub ChargerToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ChargerToolStripMenuItem.Click
        Me.Refresh()
        bnt_charger.PerformClick()
    End Sub

    ''' <summary>
    ''' Saves edits to the full teacher list: Validate commits the focused cell, EndEdit the current
    ''' row, and Update writes liste_enseignants back before the action is logged. An error is shown
    ''' in a message box titled with the application version.
    ''' </summary>
    Private Sub BindingNavigatorDeleteItem_Click(sender As Object, e As EventArgs)
        Try
            Me.Validate()
            ListeenseignantsBindingSource.EndEdit()
            Liste_enseignantsTableAdapter.Update(ModelDataSet.liste_enseignants)
            suivi("ENREGISTRER")

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Synemex XP.NET" & String.Format(" version {0}", My.Application.Info.Version.ToString), MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Shows the name box only for the combined name criterion. For any other criterion the box is
    ''' cleared and hidden, and clearing a non-empty box reruns the search through its TextChanged
    ''' handler.
    ''' </summary>
    Private Sub ComboBox_recherche_LostFocus(sender As Object, e As EventArgs) Handles ComboBox_recherche.LostFocus
        If ComboBox_recherche.Text = "Par prénom et nom" Then
            TextBox_recherche_nom.Visible = True
        Else
            TextBox_recherche_nom.Text = ""
            TextBox_recherche_nom.Visible = False
        End If

        TextBox_recherche_prenom.Select()
    End Sub

    ''' <summary>
    ''' A click in column 0 of the full list copies that teacher into the committee grid, without
    ''' the log entry that the menu item writes.
    ''' </summary>
    Private Sub Liste_enseignantsDataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles Base_enseignantsDataGridView.CellContentClick
        If e.ColumnIndex = 0 Then
            mes_valeurs()

        End If

    End Sub

    Private Sub TextBox2_TextChanged(sender As Object, e As EventArgs) Handles TextBox_recherche_nom.TextChanged
        rechercher()

    End Sub

    Private Sub F_commissions_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        suivi("FERMER")

    End Sub

    ''' <summary>
    ''' Starts in full-list mode with the navigator on the full list. Saving is enabled here only
    ''' when declaration.etape_exam is 0 or 1; at any other stage bnt_enr keeps its designer state.
    ''' </summary>
    Private Sub F_commissions_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        type_recherche = "base"
        OleDbConnection_commission.ConnectionString = declaration.cnn
        BindingNavigator_commission.BindingSource = ListeenseignantsBindingSource
        If declaration.etape_exam = 1 Or declaration.etape_exam = 0 Then bnt_enr.Enabled = True
        suivre(ListeenseignantsBindingSource, EnseignantsBindingSource, "liste_enseignants_enseignants")
        suivre_grille(ajout_enseignants_DataGridView)
        ecrire_grilles(Me)
        ' Under Mono a grid that may add rows adds one to its list when the list moves, and the posts'
        ' list beside the committee shares that list: rows are added to the posts only while they are shown.
        PosteDataGridView.AllowUserToAddRows = False
        AddHandler Panel_poste.VisibleChanged, Sub() PosteDataGridView.AllowUserToAddRows = Panel_poste.Visible

        Me.Refresh()

    End Sub

    ''' <summary>
    ''' Any resize of this form maximises F_interface.
    ''' </summary>
    Private Sub F_commissions_Resize(sender As Object, e As EventArgs) Handles Me.Resize
        F_interface.WindowState = FormWindowState.Maximized

    End Sub

    ''' <summary>
    ''' A click in column 0 removes the current member, and a click in any column then saves through
    ''' bnt_enr, which does nothing while it is disabled.
    ''' </summary>
    Private Sub ajout_enseignants_DataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles ajout_enseignants_DataGridView.CellContentClick

        If e.ColumnIndex = 0 Then EnseignantsBindingSource.RemoveCurrent()
        bnt_enr.PerformClick()

    End Sub

    ''' <summary>
    ''' Validate ends the focused cell's edit, EndEdit commits the current row, and Update sends the
    ''' added, changed and deleted rows of enseignants to the database. The Refresh calls let the
    ''' status text show while the save blocks the form.
    ''' </summary>
    Private Sub bnt_enr_Click(sender As Object, e As EventArgs) Handles bnt_enr.Click
        ' Under Mono PerformClick runs a disabled button too.
        If Not bnt_enr.Enabled Then Exit Sub
        Try
            ToolStripLabel1.Text = "Enregistrement cours..."
            Me.Refresh()
            Me.Validate()
            EnseignantsBindingSource.EndEdit()
            EnseignantsTableAdapter.Update(ModelDataSet.enseignants)
            ToolStripLabel1.Text = "Prêt"
            suivi("ENREGISTRER")
            Me.Refresh()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Synemex XP.NET" & String.Format(" version {0}", My.Application.Info.Version.ToString), MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Reloads the committee members for the number in n_ordre. Text that does not convert to Int32
    ''' raises before FillBy3 runs, and that error, like any from the query, is ignored.
    ''' </summary>
    Private Sub afficher_membre()
        Try
            EnseignantsTableAdapter.FillBy3(ModelDataSet.enseignants, Convert.ToInt32(n_ordre.Text))
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' An empty n_ordre skips the reload, so clearing the box keeps the current members shown.
    ''' </summary>
    Private Sub n_ordre_TextChanged(sender As Object, e As EventArgs) Handles n_ordre.TextChanged
        If n_ordre.Text <> Nothing Then
            afficher_membre()
        End If
    End Sub

    ''' <summary>
    ''' Switches the search and the navigator to the committee and loads its members: by the
    ''' selected centre and the jury text when declaration.type_examen is 2, otherwise by centre
    ''' only.
    ''' </summary>
    Private Sub bnt_commission_Click(sender As Object, e As EventArgs) Handles bnt_commission.Click
        type_recherche = "commission"
        DataGridView_afficher_commission.Visible = True
        BindingNavigator_commission.BindingSource = EnseignantsBindingSource

        If declaration.type_examen = 2 Then
            EnseignantsTableAdapter.FillBy(ModelDataSet.enseignants, centre_ComboBox.SelectedValue, jury_ComboBox.Text)
        Else

            EnseignantsTableAdapter.FillBy2(ModelDataSet.enseignants, centre_ComboBox.SelectedValue)
        End If
        suivi("AFFICHER LA BASE DES ENSEIGNANTS")
    End Sub

    ''' <summary>
    ''' Deletes every row of the enseignants table in the database with one command, outside the
    ''' dataset; rows already loaded in ModelDataSet stay shown until the next fill.
    ''' </summary>
    Private Sub bnt_reinitialiser_Click(sender As Object, e As EventArgs) Handles bnt_reinitialiser.Click
        Dim a As Integer
        Try

            ToolStripLabel1.Text = "Réinitialisation en cours...."
            Me.Refresh()
            OleDbCommand_commission.CommandText = "delete from enseignants"
            Me.Refresh()
            OleDbConnection_commission.Open()
            a = OleDbCommand_commission.ExecuteNonQuery
            OleDbConnection_commission.Close()
            ToolStripLabel1.Text = "Le fichier est réinitialisé"
            Me.Refresh()
            suivi("REINITIALISER LA COMMISSION")

        Catch ex As Exception
            ' Close also runs on failure, so an error from ExecuteNonQuery does not leave the
            ' connection open.
            OleDbConnection_commission.Close()
            MessageBox.Show(ex.Message, "Synemex XP.NET" & String.Format(" version {0}", My.Application.Info.Version.ToString), MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    ''' <summary>
    ''' Toggles the committee grid: showing it reloads members from n_ordre, hiding it only logs. In
    ''' both cases the search returns to the full list and the navigator is set back to it.
    ''' </summary>
    Private Sub bnt_base_Click(sender As Object, e As EventArgs) Handles bnt_base.Click
        type_recherche = "base"
        Select Case DataGridView_afficher_commission.Visible
            Case False
                DataGridView_afficher_commission.Visible = True

                afficher_membre()
                suivi("AFFICHER LES MEMBRES DE LA COMMISSION")
            Case True
                DataGridView_afficher_commission.Visible = False
                suivi("COMMISSIONS FERMER LA COMMISSION")

        End Select
        BindingNavigator_commission.BindingSource = ListeenseignantsBindingSource
    End Sub

    ''' <summary>
    ''' Swaps the committee grid and the posts panel. The panel's VisibleChanged handler added in
    ''' Load turns row adding in PosteDataGridView on and off with it.
    ''' </summary>
    Private Sub bnt_poste_Click(sender As Object, e As EventArgs) Handles bnt_poste.Click
        Select Case Panel_poste.Visible
            Case False
                DataGridView_afficher_commission.Visible = False
                Panel_poste.Visible = True
                suivi("PARAMETRER LES POSTES")
            Case True
                DataGridView_afficher_commission.Visible = True
                Panel_poste.Visible = False
                suivi("FERMER PARAMETRER UN POSTE")
        End Select

    End Sub

    ''' <summary>
    ''' Loads languages from the same log database that suivi writes to, then centres, juries, posts
    ''' and the full teacher list through declaration.cnn. The committee adapter gets its connection
    ''' string before afficher_membre fills it, and that order must hold.
    ''' </summary>
    Private Sub bnt_charger_Click(sender As Object, e As EventArgs) Handles bnt_charger.Click
        Try
            ToolStripLabel1.Text = "Chargement cours..."
            ' Refreshing the label's owner strip shows the status text while the loads below block
            ' the thread.
            ToolStripLabel1.Owner.Refresh()


            Select Case declaration._route.ToUpper
                Case "C:"
                    LanguesTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & declaration._route & "\zalsatec silver\model\log.ana;Persist Security Info=True;Jet OLEDB:Database Password=<password>"
                Case Else
                    LanguesTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=\\" & declaration._route & "\zalsatec silver\model\log.ana;Persist Security Info=True;Jet OLEDB:Database Password=<password>"

            End Select
            LanguesTableAdapter.FillBy(ModelDataSet.langues)
            CentreTableAdapter.Connection.ConnectionString = declaration.cnn
            ' Centres are narrowed by declaration.nomIden for the current centre number, with "%"
            ' as the second filter value.
            CentreTableAdapter.FillBy2(ModelDataSet.centre, declaration.nomIden(declaration.numCentre), "%")

            JuryTableAdapter.Connection.ConnectionString = declaration.cnn
            JuryTableAdapter.Fill(ModelDataSet.jury)

            PosteTableAdapter.Connection.ConnectionString = declaration.cnn
            PosteTableAdapter.Fill(ModelDataSet.poste)

            Liste_enseignantsTableAdapter.Connection.ConnectionString = declaration.cnn
            Liste_enseignantsTableAdapter.FillBy(ModelDataSet.liste_enseignants, declaration.nomIa(declaration.numCentre))

            EnseignantsTableAdapter.Connection.ConnectionString = declaration.cnn

            ' The committee grid starts hidden after a load, although afficher_membre still
            ' refreshes its data.
            DataGridView_afficher_commission.Visible = False
            afficher_membre()

            suivi("AFFICHER LES DONNEES")
            ToolStripLabel1.Text = "Prêt"
            ToolStripLabel1.Owner.Refresh()
            ' An empty full list replaces "Prêt" with a no-records message.
            If ListeenseignantsBindingSource.Count < 1 Then ToolStripLabel1.Text = "Pas d'enregistrement..."

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Synemex XP.NET" & String.Format(" version {0}", My.Application.Info.Version.ToString), MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

End Class
