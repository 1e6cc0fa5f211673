' Handles the commissions form's actions: saving posts, giving a teacher row its centre, jury,
' post, test and convocation date, and choosing a report and its filter before printing. A pick in
' the jury, post or test list box writes into a column of the current row of
' ajout_enseignants_DataGridView. It then calls valider_centre, which adds the centre and the
' stored date and saves through bnt_enr. The date comes from ma_date, which valider_date sets, so
' it must be fixed before the picks that should carry it. The print handlers set
' declaration.monEtat and declaration.selection_repport before opening F_imprimer.
Imports System.Data.OleDb
Partial Public Class F_commissions
    Inherits System.Windows.Forms.Form

    Private Sub bnt_enr_poste_Click(sender As Object, e As EventArgs) Handles bnt_enr_poste.Click
        Try
            ToolStripLabel1.Text = "Enregistrement en cours..."
            Refresh()
            ' Validate and EndEdit push any cell still being edited into its row first, so that
            ' Update sends it with the other added, changed or deleted post rows.
            Validate()
            PosteBindingSource.EndEdit()
            PosteTableAdapter.Update(ModelDataSet.poste)
            Panel_poste.Visible = False
            ' The posts are read again with the numbers the file gave the new ones, once their grid
            ' is hidden: under Mono a grid that may add rows answers a refill with an empty row.
            PosteTableAdapter.Fill(ModelDataSet.poste)
            ToolStripLabel1.Text = "Prêt"
            Refresh()
        Catch ex As Exception
            ' If Update throws, Panel_poste stays visible with the edits in place, so the save can
            ' be tried again.
            ToolStripLabel1.Text = "Impossible enregistrée..."
            Refresh()
            My.Computer.Audio.PlaySystemSound(Media.SystemSounds.Beep)
        End Try

    End Sub
    Private Sub bnt_sup_poste_Click(sender As Object, e As EventArgs) Handles bnt_sup_poste.Click
        ToolStripLabel1.Text = "Suppression en cours..."
        Refresh()

    End Sub

    Private Sub ConvocationsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ConvocationsToolStripMenuItem.Click
        ToolStripLabel1.Text = "Impression en cours..."
        Refresh()
        ' Types 1 and 3 filter on the centre alone; type 2 also needs a jury. Any other value
        ' leaves monEtat and the selection as they were, and F_imprimer still opens.
        Select Case declaration.type_examen
            Case 1
                declaration.monEtat = New Etat_commission
                declaration.selection_repport = "{centre.N_centre}=" & centre_ComboBox.SelectedValue
            Case 2
                declaration.monEtat = New Etat_commission
                ' In Visual Basic an empty string equals Nothing, so a blank jury box also stops
                ' here before any window opens.
                If jury_ComboBox.Text = Nothing Then
                    ToolStripLabel1.Text = "Il faut un jury..."
                    Refresh()
                    Exit Sub
                End If
                ' Doubling quotes keeps the jury inside the quoted literal: centre 4 with jury A'B
                ' gives {centre.N_centre}=4 and {enseignants.jury} like'A''B'.
                declaration.selection_repport = "{centre.N_centre}=" & centre_ComboBox.SelectedValue & " and {enseignants.jury} like'" & jury_ComboBox.Text.Replace("'", "''") & "'"
            Case 3
                declaration.monEtat = New Etat_commission
                declaration.selection_repport = "{centre.N_centre}=" & centre_ComboBox.SelectedValue
        End Select
        Dim VueParv As New F_imprimer
        VueParv.Show()
        ToolStripLabel1.Text = "Prêt"
        suivi("IMPRIMER LES CONVOCATIONS")
        Refresh()
    End Sub

    Private Sub ConvocationsIndivuduellesToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ConvocationsIndivuduellesToolStripMenuItem.Click
        ToolStripLabel1.Text = "Impression en cours..."
        Refresh()
        ' Same choice and filters as the collective convocations, but each case builds
        ' Etat_convocation_commission.
        Select Case declaration.type_examen
            Case 1
                declaration.monEtat = New Etat_convocation_commission
                declaration.selection_repport = "{centre.N_centre}=" & centre_ComboBox.SelectedValue
            Case 2
                declaration.monEtat = New Etat_convocation_commission
                If jury_ComboBox.Text = Nothing Then
                    ToolStripLabel1.Text = "Il faut un jury..."
                    Refresh()
                    Exit Sub
                End If
                declaration.selection_repport = "{centre.N_centre}=" & centre_ComboBox.SelectedValue & " and {enseignants.jury} like'" & jury_ComboBox.Text.Replace("'", "''") & "'"
            Case 3
                declaration.monEtat = New Etat_convocation_commission
                declaration.selection_repport = "{centre.N_centre}=" & centre_ComboBox.SelectedValue
        End Select
        Dim VueParv As New F_imprimer
        VueParv.Show()
        ToolStripLabel1.Text = "Prêt"
        suivi("IMPRIMER LES CONVOCATIONS INDIVIDUELLES")
        Refresh()

    End Sub
    Private Sub DataGridView_afficher_commission_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView_afficher_commission.CellContentClick
        ' Column 11, the Enlever image, removes the current row from the bound list. This handler
        ' calls no table adapter update.
        If e.ColumnIndex = 11 Then
            afficher_commission_BindingSource.RemoveCurrent()
        End If
    End Sub

    Private Sub centre_ListBox_Click(sender As Object, e As EventArgs) Handles centre_ListBox.Click
        ' The print filters read centre_ComboBox, so a click here changes which centre gets
        ' printed.
        centre_ComboBox.SelectedValue = centre_ListBox.SelectedValue
    End Sub

    Private Sub jury_ListBox_Click(sender As Object, e As EventArgs) Handles jury_ListBox.Click
        Try
            ' Column 16 holds the jury key. With no current row this throws, and the catch reports
            ' it.
            ajout_enseignants_DataGridView.CurrentRow.Cells(16).Value = jury_ListBox.SelectedValue
            valider_centre()
        Catch ex As Exception
            ToolStripLabel1.Text = "Impossible enregistrée..."
            Refresh()
            My.Computer.Audio.PlaySystemSound(Media.SystemSounds.Beep)
        End Try
    End Sub

    Private Sub poste_ListBox_Click(sender As Object, e As EventArgs) Handles poste_ListBox.Click
        Try
            ' The post is stored twice: its shown text in column 17 and its key in column 18.
            ajout_enseignants_DataGridView.CurrentRow.Cells(17).Value = poste_ListBox.Text
            ajout_enseignants_DataGridView.CurrentRow.Cells(18).Value = poste_ListBox.SelectedValue
            valider_centre()
        Catch ex As Exception
            ToolStripLabel1.Text = "Impossible enregistrée..."
            Refresh()
            My.Computer.Audio.PlaySystemSound(Media.SystemSounds.Beep)
        End Try

    End Sub

    Private Sub epreuve_ListBox_Click(sender As Object, e As EventArgs) Handles epreuve_ListBox.Click
        Try
            ' Column 19 takes the key of the chosen test.
            ajout_enseignants_DataGridView.CurrentRow.Cells(19).Value = epreuve_ListBox.SelectedValue
            valider_centre()

        Catch ex As Exception
            ToolStripLabel1.Text = "Impossible enregistrée..."
            Refresh()
            My.Computer.Audio.PlaySystemSound(Media.SystemSounds.Beep)
        End Try

    End Sub
    Private Sub bnt_date_Click(sender As Object, e As EventArgs) Handles bnt_date.Click
        date_Panel.Visible = True
        ma_date_convocation.Select()
        suivi("FIXER LA DATE DE CONVOCATION DE LA COMMISSION")

    End Sub

    Private Sub valider_date_Click(sender As Object, e As EventArgs) Handles valider_date.Click
        ' ma_date keeps the text as typed. Only rows picked after this point get it in column 20.
        ma_date = ma_date_convocation.Text
        date_Panel.Visible = False

    End Sub
    ''' <summary>
    ''' Each pick in a list box ends here. The centre and date are written and the row is saved
    ''' through bnt_enr at once. Any exception leaves the row unsaved and is reported in the
    ''' status label.
    ''' </summary>
    Private Sub valider_centre()
        Try
            ' The centre goes from the list box to the combo and then into column 15, so the row
            ' and the print filter agree.
            centre_ComboBox.SelectedValue = centre_ListBox.SelectedValue
            ajout_enseignants_DataGridView.CurrentRow.Cells(15).Value = centre_ComboBox.SelectedValue
            ajout_enseignants_DataGridView.CurrentRow.Cells(20).Value = ma_date
            ' The save runs straight after every pick, so each of the jury, post and test choices
            ' is written on its own.
            bnt_enr.PerformClick()
        Catch ex As Exception
            ToolStripLabel1.Text = "Impossible enregistrée..."
            Refresh()
            My.Computer.Audio.PlaySystemSound(Media.SystemSounds.Beep)
        End Try

    End Sub
    Private Sub CopierToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CopierToolStripMenuItem.Click
        copy()
    End Sub

    Private Sub DataGridView_afficher_commission_Click(sender As Object, e As EventArgs) Handles DataGridView_afficher_commission.Click
        ' d is replaced by the selected cells of whichever grid was clicked last, here or in
        ' Base_enseignantsDataGridView.
        d = DataGridView_afficher_commission.GetClipboardContent()

    End Sub

    Private Sub Base_enseignantsDataGridView_Click(sender As Object, e As EventArgs) Handles Base_enseignantsDataGridView.Click
        d = Base_enseignantsDataGridView.GetClipboardContent()
    End Sub

    Private Sub bnt_imprimer_Click(sender As Object, e As EventArgs) Handles bnt_imprimer.Click
        ' ToUpper lets "c:" match too. With "C:" the path is local, for example C:\zalsatec
        ' silver\archives\ followed by _db, an and ".ana". Any other value is used as a server
        ' name in a UNC path.
        Select Case _route.ToUpper
            Case "C:"
                server_report = _route & "\zalsatec silver\archives\" & _db & an & ".ana"
            Case Else
                ' For example, with _route srv1, _db base and an 24 the result is \\srv1\zalsatec
                ' silver\archives\base24.ana. This handler only sets server_report.
                server_report = "\\" & _route & "\zalsatec silver\archives\" & _db & an & ".ana"
        End Select
    End Sub

End Class
