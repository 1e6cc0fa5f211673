''' <summary>
''' Manages print templates ("entete" rows) shown in a grid through EnteteBindingSource: it loads
''' them, lets the user edit one in a parameter panel, saves them and prints the current one. Menu
''' items and grid clicks do no work of their own; they call PerformClick on the navigator or
''' toolbar buttons, so each action runs in one handler. Printing sets shared variables
''' (server_report, monEtat, titre_etat, selection_repport) before showing F_imprimer. Copying
''' depends on d, which is captured on a cell mouse-down and put on the clipboard later by copy.
''' </summary>
Public Class F_imprimer_speciaux

#Region "mémoire"
    ''' <summary>
    ''' Copies the grid content captured by the last CellMouseDown; while d is Nothing the clipboard
    ''' is left unchanged.
    ''' </summary>
    Private Sub copy()
        Me.Refresh()
        If d IsNot Nothing Then Clipboard.SetDataObject(d)
    End Sub
    ''' <summary>
    ''' Forwarding through PerformClick means the button's handler, with its status message and
    ''' error handling, runs exactly as if the button had been clicked.
    ''' </summary>
    Private Sub SuivantToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SuivantToolStripMenuItem.Click
        Me.BindingNavigatorMoveNextItem.PerformClick()
    End Sub
    Private Sub PrécédentToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PrécédentToolStripMenuItem.Click
        Me.BindingNavigatorMovePreviousItem.PerformClick()
    End Sub
    Private Sub AjouterToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles AjouterToolStripMenuItem.Click
        Me.BindingNavigatorAddNewItem.PerformClick()
    End Sub
    Private Sub SuprimerToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SuprimerToolStripMenuItem.Click
        Me.BindingNavigatorDeleteItem.PerformClick()
    End Sub
    Private Sub EnregistrerToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles EnregistrerToolStripMenuItem.Click
        Me.bnt_enr.PerformClick()
    End Sub
    Private Sub ImprimerToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ImprimerToolStripMenuItem.Click
        Me.bnt_imprimer.PerformClick()
    End Sub
    Private Sub EnteteBindingSource_PositionChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.ToolStripLabel1.Text = "Prêt"
        ' Owner.Refresh repaints the tool strip at once, so the new text appears even while the
        ' following work keeps the UI thread busy.
        Me.ToolStripLabel1.Owner.Refresh()
    End Sub
    ''' <summary>
    ''' Opening the panel and focusing the title box lets the new row's title be typed straight
    ''' away.
    ''' </summary>
    Private Sub BindingNavigatorAddNewItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BindingNavigatorAddNewItem.Click
        Me.ToolStripLabel1.Text = "Ajout en cours..."
        Me.ToolStripLabel1.Owner.Refresh()
        Me.Panel_parametres.Visible = True
        Me.TitreTextBox.Select()
    End Sub
    Private Sub BindingNavigatorDeleteItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BindingNavigatorDeleteItem.Click
        Me.ToolStripLabel1.Text = "Suppression en cours..."
        Me.ToolStripLabel1.Owner.Refresh()

    End Sub
    ''' <summary>
    ''' Hide followed by Show brings the form back into view even if it is already open, and the
    ''' Normal state restores it if it was minimized. The status text shows the printing message
    ''' only while these calls run.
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
#End Region

#Region "Charger"
    Private Sub bnt_charger_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles bnt_charger.Click
        Me.ToolStripLabel1.Text = "Chargement en cours..."
        Me.ToolStripLabel1.Owner.Refresh()
        ' "C:" builds a local path; any other value is treated as a machine name and gets a \\
        ' prefix. Only this adapter uses that path, while the other two use cnn.
        Select Case _route.ToUpper
            Case "C:"
                Me.LanguesTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + _route + "\zalsatec silver\model\log.ana;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD"
            Case Else
                Me.LanguesTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=\\" + _route + "\zalsatec silver\model\log.ana;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD"
        End Select
        Me.LanguesTableAdapter.Fill(Me.ModelDataSet.langues)
        Me.EnteteTableAdapter.Connection.ConnectionString = cnn
        Me.EnteteTableAdapter.Fill(Me.ModelDataSet.entete)
        Me.R_centreTableAdapter.Connection.ConnectionString = cnn
        ' Only the r_centre rows matching nomIden(numCentre) are loaded.
        Me.R_centreTableAdapter.FillBy(Me.ModelDataSet.r_centre, nomIden(numCentre))
        Me.ToolStripLabel1.Text = "Prêt"
        Me.ToolStripLabel1.Owner.Refresh()
        ' The ready text set just above is replaced when the template table came back empty.
        If Me.EnteteBindingSource.Count < 1 Then Me.ToolStripLabel1.Text = "Pas d'enregistrement..."

    End Sub
#End Region

    ''' <summary>
    ''' Refreshes columns 3 and 4 of the current row and moves the selection to its first cell. It
    ''' needs a current row, because CurrentRow is used without a check.
    ''' </summary>
    Private Sub valider_donnees()
        Me.EnteteDataGridView.UpdateCellValue(3, Me.EnteteDataGridView.CurrentRow.Index)
        Me.EnteteDataGridView.UpdateCellValue(4, Me.EnteteDataGridView.CurrentRow.Index)
        Me.EnteteDataGridView.CurrentRow.Cells(0).Selected = True
    End Sub

    Private Sub ChargerToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ChargerToolStripMenuItem.Click
        Me.Refresh()
        Me.bnt_charger.PerformClick()
    End Sub

    Private Sub fermer_entete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles fermer_entete.Click
        ' Under Mono PerformClick runs a disabled button too.
        If Me.bnt_enr.Enabled Then Me.bnt_enr.PerformClick()
        ' The panel is hidden whether or not a save took place.
        Me.Panel_parametres.Visible = False
    End Sub

    Private Sub bnt_enr_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles bnt_enr.Click
        Try
            Me.ToolStripLabel1.Text = "Enregistrement en cours..."
            Me.ToolStripLabel1.Owner.Refresh()
            ' Validate pushes the value still being edited in a control into the binding, and
            ' EndEdit commits the row to the DataTable. Without these steps, Update would miss the
            ' last edit.
            Me.Validate()
            Me.EnteteBindingSource.EndEdit()
            Me.EnteteTableAdapter.Update(Me.ModelDataSet.entete)
            ' The templates are read again, on the same row, with the numbers the file gave the new ones.
            Dim sauvPos = Me.EnteteBindingSource.Position
            Me.EnteteTableAdapter.Fill(Me.ModelDataSet.entete)
            Me.EnteteBindingSource.Position = sauvPos
            Me.ToolStripLabel1.Text = "Prêt"
            Me.ToolStripLabel1.Owner.Refresh()

        Catch ex As Exception

            ' When an error occurs, the status label keeps its in-progress text, because the ready
            ' text is set only on success.
            MessageBox.Show(ex.Message, "Synemex XP.NET" + String.Format(" version {0}", My.Application.Info.Version.ToString), MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub EnteteDataGridView_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles EnteteDataGridView.CellContentClick
        ' A click in column 0 opens the editing panel and a click in column 1 prints. Clicks in
        ' other columns do nothing.
        If e.ColumnIndex = 0 Then
            Me.Panel_parametres.Visible = True
        End If
        If e.ColumnIndex = 1 Then
            Me.bnt_imprimer.PerformClick()
        End If
    End Sub
    Private Sub bnt_imprimer_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles bnt_imprimer.Click
        Try
            ' "C:" gives a local path. Any other value is taken as a machine name and prefixed
            ' with \\, e.g. "SRV" gives "\\SRV\zalsatec silver\archives\...".
            Select Case _route.ToUpper
                Case "C:"
                    server_report = _route + "\zalsatec silver\archives\" + _db & an & ".ana"
                Case Else
                    server_report = "\\" + _route + "\zalsatec silver\archives\" + _db & an & ".ana"
            End Select
            ' The current centre and order number are written before printing. Convert.ToInt32
            ' throws if n_ordre is empty or not numeric, which ends in the message box below.
            Me.EnteteTableAdapter.mjour(Me.ComboBox_centre.SelectedValue, Me.ComboBox_nom_centre.Text, Convert.ToInt32(Me.n_ordre.Text))
            Dim sauvPos
            sauvPos = Me.EnteteBindingSource.Position
            Me.EnteteTableAdapter.Fill(Me.ModelDataSet.entete)
            Me.EnteteBindingSource.Position = sauvPos
            ' The written report is used when the radio button is checked; in every other case the
            ' oral report is chosen.
            If Me.RadioButton_ecrit.Checked = True Then
                monEtat = New Etat_imprimer_speciaux_ecrit
                titre_etat = Me.TitreTextBox.Text + " - avec N°corrections"
            Else
                monEtat = New Etat_imprimer_speciaux_oral
                titre_etat = Me.TitreTextBox.Text + " - avec N°inscrits"
            End If
            ' The formula selects the template and the centre. For example, n_ordre "3" and centre
            ' 12 give "{entete.N_ordre} =3 and {candidat.centre} =12".
            selection_repport = "{entete.N_ordre} =" + Me.n_ordre.Text + " and {candidat.centre} =" & Me.ComboBox_centre.SelectedValue
            afficher_formulaire(F_imprimer)
        Catch ex As Exception

            MessageBox.Show(ex.Message, "Synemex XP.NET" + String.Format(" version {0}", My.Application.Info.Version.ToString), MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    Private Sub F_imprimer_speciaux_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        ' Each resize of this form, minimizing included, maximizes F_interface.
        F_interface.WindowState = FormWindowState.Maximized
    End Sub

    Private Sub F_imprimer_speciaux_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Saving is enabled only when etape_exam is 5 or 0; at other stages the button keeps its
        ' designed state.
        If etape_exam = 5 Or etape_exam = 0 Then Me.bnt_enr.Enabled = True
        ecrire_saisie(Me)
        suivre_grille(EnteteDataGridView)
        Me.Refresh()
    End Sub

    Private Sub CopierToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopierToolStripMenuItem.Click
        Call copy()
    End Sub

    Private Sub EnteteDataGridView_CellMouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles EnteteDataGridView.CellMouseDown
        ' GetClipboardContent returns Nothing when no cell is selected, and copy then skips the
        ' clipboard. The content is taken at press time, so a later change of selection is not
        ' reflected.
        d = Me.EnteteDataGridView.GetClipboardContent
    End Sub
End Class
