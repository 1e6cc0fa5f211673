' Handles the form's events for entering written marks, one candidate at a time. When a mark box
' N1 to N15 loses focus, its value is checked against the last three characters of the matching E
' box, then etat_utilisateur is set to "modification" and tracer runs; every text change in those
' boxes runs calcul. Candidates are loaded into ModelDataSet.candidat through
' CandidatTableAdapter, either by a range of correction numbers or by bounds on the average, and
' each change of the current row reads that row into the form with lire and then calcul. Entering
' Total2 saves the candidate through EnregistrerToolStripButton, and leaving Total2 moves to the
' next candidate and back to N1, so entry from the keyboard runs candidate by candidate. Enter in
' N9 to N13 opens a detail whose R and C boxes are summed into Tr, Tc and Tt.
Partial Public Class F_ecrits
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Enter sets x_p to this box's own number (9 here, 10 to 13 in the handlers that follow)
    ''' before calling afficher_curriculum. N1 to N8, N14 and N15 are not routed here: their Enter
    ''' moves focus on instead.
    ''' </summary>
    Private Sub N9TextBox_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles N9TextBox.KeyDown
        If e.KeyCode = Keys.Enter Then
            x_p = 9
            afficher_curriculum()
        End If
    End Sub
    Private Sub N9TextBox_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles N9TextBox.LostFocus
        Try
            'Vérifier le nombre de points demandé, s'il est dépasse le barème, retourner le curseur sur la zone
            Dim vb As Double = Microsoft.VisualBasic.Right(E9TextBox.Text, 3)
            ' An empty or non-numeric mark throws here and also skips tracer. A mark above the
            ' maximum only puts the cursor back: the calculation below still runs.
            Dim zb As Double = N9TextBox.Text
            If zb > vb Then N9TextBox.Select()
            'Lancer le calcul
            etat_utilisateur = "modification"
            tracer()
        Catch ex As Exception
        End Try
    End Sub
    Private Sub N10TextBox_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles N10TextBox.KeyDown
        If e.KeyCode = Keys.Enter Then
            x_p = 10
            afficher_curriculum()
        End If
    End Sub
    Private Sub N10TextBox_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles N10TextBox.LostFocus
        Try
            'Vérifier le nombre de points demandé, s'il est dépasse le barème, retourner le curseur sur la zone
            Dim vb As Double = Microsoft.VisualBasic.Right(E10TextBox.Text, 3)
            Dim zb As Double = N10TextBox.Text
            If zb > vb Then N10TextBox.Select()
            'Lancer le calcul
            etat_utilisateur = "modification"
            tracer()
        Catch ex As Exception
        End Try
    End Sub
    Private Sub N11TextBox_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles N11TextBox.KeyDown
        If e.KeyCode = Keys.Enter Then
            x_p = 11
            afficher_curriculum()
        End If
    End Sub
    Private Sub N11TextBox_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles N11TextBox.LostFocus
        Try
            'Vérifier le nombre de points demandé, s'il est dépasse le barème, retourner le curseur sur la zone
            Dim vb As Double = Microsoft.VisualBasic.Right(E11TextBox.Text, 3)
            Dim zb As Double = N11TextBox.Text
            If zb > vb Then N11TextBox.Select()
            'Lancer le calcul
            etat_utilisateur = "modification"
            tracer()
        Catch ex As Exception
        End Try
    End Sub
    Private Sub N12TextBox_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles N12TextBox.KeyDown
        If e.KeyCode = Keys.Enter Then
            x_p = 12
            afficher_curriculum()
        End If
    End Sub
    Private Sub N12TextBox_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles N12TextBox.LostFocus
        Try
            'Vérifier le nombre de points demandé, s'il est dépasse le barème, retourner le curseur sur la zone
            Dim vb As Double = Microsoft.VisualBasic.Right(E12TextBox.Text, 3)
            Dim zb As Double = N12TextBox.Text
            If zb > vb Then N12TextBox.Select()
            'Lancer le calcul
            etat_utilisateur = "modification"
            tracer()
        Catch ex As Exception
        End Try
    End Sub
    Private Sub N13TextBox_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles N13TextBox.KeyDown
        If e.KeyCode = Keys.Enter Then
            x_p = 13
            afficher_curriculum()
        End If
    End Sub
    Private Sub N13TextBox_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles N13TextBox.LostFocus
        Try
            'Vérifier le nombre de points demandé, s'il est dépasse le barème, retourner le curseur sur la zone
            Dim vb As Double = Microsoft.VisualBasic.Right(E13TextBox.Text, 3)
            Dim zb As Double = N13TextBox.Text
            If zb > vb Then N13TextBox.Select()
            'Lancer le calcul
            etat_utilisateur = "modification"
            tracer()
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Same check as for N9 to N13, but Enter in N14 is handled by the shared KeyDown handler
    ''' further down, so it opens no detail.
    ''' </summary>
    Private Sub N14TextBox_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles N14TextBox.LostFocus
        Try
            'Vérifier le nombre de points demandé, s'il est dépasse le barème, retourner le curseur sur la zone
            Dim vb As Double = Microsoft.VisualBasic.Right(E14TextBox.Text, 3)
            Dim zb As Double = N14TextBox.Text
            If zb > vb Then N14TextBox.Select()
            'Lancer le calcul
            etat_utilisateur = "modification"
            tracer()
        Catch ex As Exception
        End Try
    End Sub


    ''' <summary>
    ''' Works like N14: it is checked on leaving, and Enter only moves to the next control.
    ''' </summary>
    Private Sub N15TextBox_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles N15TextBox.LostFocus
        Try
            'Vérifier le nombre de points demandé, s'il est dépasse le barème, retourner le curseur sur la zone
            Dim vb As Double = Microsoft.VisualBasic.Right(E15TextBox.Text, 3)
            Dim zb As Double = N15TextBox.Text
            If zb > vb Then N15TextBox.Select()
            'Lancer le calcul
            etat_utilisateur = "modification"
            tracer()
        Catch ex As Exception
        End Try
    End Sub
    Private Sub ToolStripButton1_Click(sender As Object, e As EventArgs) Handles ToolStripButton1.Click
        'Rechercher un candidat
        ToolStripLabel1.Text = "Recherche en cours..."
        ' Repaints so the status text shows before the search starts.
        Refresh()
        CandidatBindingSource.MoveFirst()
        ' Find returns the index of the first row whose N_correction matches the typed text, or -1
        ' if there is none. Only a non-negative index moves the current candidate; either way the
        ' search box is cleared afterwards.
        Dim pos As Integer = CandidatBindingSource.Find("N_correction", txt_rechercher.Text)
        If pos >= 0 Then
            CandidatBindingSource.Position = pos
            ToolStripLabel1.Text = "Prêt"
        Else
            ToolStripLabel1.Text = "Candidat introuvable"
        End If
        txt_rechercher.Text = Nothing
    End Sub

    Private Sub fin_KeyDown(sender As Object, e As KeyEventArgs) Handles fin.KeyDown
        ' Enter in the upper bound of the range acts as the load button.
        If e.KeyCode = Keys.Enter Then bnt_charger.PerformClick()
    End Sub

    Private Sub RecalculerToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RecalculerToolStripMenuItem.Click
        ' The form is repainted around the status change so "Calcul en cours..." is visible while
        ' traiter runs.
        Refresh()
        ToolStripLabel1.Text = "Calcul en cours..."
        Refresh()
        traiter()
        ToolStripLabel1.Text = "Prêt"
    End Sub


    Private Sub CandidatBindingSource_CurrentChanged(sender As Object, e As EventArgs) Handles CandidatBindingSource.CurrentChanged
        ' lire must run before calcul so that the calculation works on the newly current
        ' candidate's values.
        lire(Me, CandidatBindingSource)
        calcul()
        ' An INAPTE candidate gets 0 in N6, and the box is locked so that 0 stays.
        If eps_Label.Text = "INAPTE" Then
            N6TextBox.Text = "0"
            N6TextBox.Enabled = False
        Else
            N6TextBox.Enabled = True
        End If
        ' Like treats parentheses as plain characters, so this is an exact match on "ABSENT(E)".
        ' For an absent candidate the marks panel is locked and focus goes to Total2. Its Enter
        ' event then saves the candidate.
        If etat_Label.Text Like "ABSENT(E)" Then
            Beep()
            ecrit_Panel.Enabled = False
            Total2TextBox.Select()
        Else
            ecrit_Panel.Enabled = True
        End If
        etat_menu()
    End Sub

    Private Sub F_ecrits_Resize(sender As Object, e As EventArgs) Handles Me.Resize
        ' Any resize of this form, including minimising or maximising it, maximises F_interface.
        F_interface.WindowState = FormWindowState.Maximized
    End Sub

    Private Sub etat_Label_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles etat_Label.Click
        ' Marking a candidate absent also moves straight to the next candidate. Marking one
        ' present unlocks the panel and puts the cursor in the first mark.
        If etat_Label.Text Like "PRESENT(E)" Then
            etat_Label.Text = "ABSENT(E)"
            CandidatBindingSource.MoveNext()
            suivi("CANDIDAT ABSENT(E)")
        Else
            etat_Label.Text = "PRESENT(E)"
            ecrit_Panel.Enabled = True
            N1TextBox.Select()
        End If
        Validate()
        CandidatBindingSource.EndEdit()
        ' The change is written at once. Update sends every pending change in
        ' ModelDataSet.candidat, not only the current row's.
        CandidatTableAdapter.Update(ModelDataSet.candidat)
        etat_menu()
    End Sub

    Private Sub AbsentsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AbsentsToolStripMenuItem.Click
        ' The menu item runs the same toggle as clicking the label.
        etat_Label_Click(sender, e)
    End Sub

    Private Sub etat_menu()
        ' The menu item always shows the opposite of the label, that is, the state a click would
        ' switch to. Any other label text leaves the menu item unchanged.
        Select Case etat_Label.Text
            Case "ABSENT(E)"
                AbsentsToolStripMenuItem.Text = "PRESENT(E)"
            Case "PRESENT(E)"
                AbsentsToolStripMenuItem.Text = "ABSENT(E)"
        End Select
    End Sub

    Private Sub fermer_curriculum_Click(sender As Object, e As EventArgs) Handles fermer_curriculum.Click
        ' Same closing step as Enter in C3, or C3 losing focus while the detail is visible.
        positionnner()
    End Sub

    ''' <summary>
    ''' The marks 1 to 8 are checked against the maximum that ends their header, as the others are.
    ''' </summary>
    Private Sub N1TextBox_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles N1TextBox.LostFocus, N2TextBox.LostFocus, N3TextBox.LostFocus, N4TextBox.LostFocus, N5TextBox.LostFocus, N6TextBox.LostFocus, N7TextBox.LostFocus, N8TextBox.LostFocus
        ' The control name gives the header name. "N7TextBox" loses its first letter, giving
        ' "7TextBox", then gets "E" in front, giving "E7TextBox", which is looked up among
        ' ecrit_Panel's controls. If no such control exists there, reading its Text throws, and
        ' the error is swallowed like a bad mark.
        Dim note As TextBox = sender
        Try
            'Vérifier le nombre de points demandé, s'il est dépasse le barème, retourner le curseur sur la zone
            Dim vb As Double = Microsoft.VisualBasic.Right(ecrit_Panel.Controls("E" & note.Name.Substring(1)).Text, 3)
            Dim zb As Double = note.Text
            If zb > vb Then note.Select()
            'Lancer le calcul
            etat_utilisateur = "modification"
            tracer()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub N1TextBox_KeyDown(sender As Object, e As KeyEventArgs) Handles N1TextBox.KeyDown, N2TextBox.KeyDown, N3TextBox.KeyDown, N4TextBox.KeyDown, N5TextBox.KeyDown, N6TextBox.KeyDown, N7TextBox.KeyDown, N8TextBox.KeyDown, N14TextBox.KeyDown, N15TextBox.KeyDown
        ' Enter moves to the next mark, as Tab does.
        If e.KeyCode = Keys.Enter Then SelectNextControl(sender, True, True, True, True)
    End Sub

    Private Sub N1TextBox_TextChanged(sender As Object, e As EventArgs) Handles N1TextBox.TextChanged, N2TextBox.TextChanged, N3TextBox.TextChanged, N4TextBox.TextChanged, N5TextBox.TextChanged, N6TextBox.TextChanged, N7TextBox.TextChanged, N8TextBox.TextChanged, N9TextBox.TextChanged, N10TextBox.TextChanged, N11TextBox.TextChanged, N12TextBox.TextChanged, N13TextBox.TextChanged, N14TextBox.TextChanged, N15TextBox.TextChanged
        ' Every keystroke in any mark box recalculates, not only leaving the box.
        calcul()
    End Sub

    Private Sub N1TextBox_DoubleClick(sender As Object, e As EventArgs) Handles N1TextBox.DoubleClick, N2TextBox.DoubleClick, N3TextBox.DoubleClick, N4TextBox.DoubleClick, N5TextBox.DoubleClick, N6TextBox.DoubleClick, N7TextBox.DoubleClick, N8TextBox.DoubleClick, N9TextBox.DoubleClick, N10TextBox.DoubleClick, N11TextBox.DoubleClick, N12TextBox.DoubleClick, N13TextBox.DoubleClick, N14TextBox.DoubleClick, N15TextBox.DoubleClick
        ' Double-click selects the whole mark so the next keystroke replaces it.
        CType(sender, TextBox).SelectAll()
    End Sub

    Private Sub E1TextBox_Click(sender As Object, e As EventArgs) Handles E1TextBox.Click
        ' Clicking the header of mark 1 puts the cursor in its mark box.
        N1TextBox.Select()
    End Sub

    ''' <summary>
    ''' The detail's sums: Tr of the questions, Tc of the criteria, and their total Tt.
    ''' </summary>
    Private Sub R1TextBox_TextChanged(sender As Object, e As EventArgs) Handles R1TextBox.TextChanged, R2TextBox.TextChanged, R3TextBox.TextChanged, R4TextBox.TextChanged, R5TextBox.TextChanged, R6TextBox.TextChanged, R7TextBox.TextChanged, R8TextBox.TextChanged, R9TextBox.TextChanged, R10TextBox.TextChanged, R11TextBox.TextChanged, R12TextBox.TextChanged, R13TextBox.TextChanged, R14TextBox.TextChanged, R15TextBox.TextChanged, C1TextBox.TextChanged, C2TextBox.TextChanged, C3TextBox.TextChanged
        ' The totals are rebuilt from zero on each change, and empty or non-numeric boxes are
        ' skipped. With R1 = "2", R2 = "3" and C1 = "1", this gives Tr = 5, Tc = 1 and Tt = 6.
        Tr = 0 : Tc = 0
        For Each r As TextBox In {R1TextBox, R2TextBox, R3TextBox, R4TextBox, R5TextBox, R6TextBox, R7TextBox, R8TextBox, R9TextBox, R10TextBox, R11TextBox, R12TextBox, R13TextBox, R14TextBox, R15TextBox}
            If IsNumeric(r.Text) Then Tr += r.Text
        Next
        For Each c As TextBox In {C1TextBox, C2TextBox, C3TextBox, C4TextBox, C5TextBox}
            If IsNumeric(c.Text) Then Tc += c.Text
        Next
        Tt = Tr + Tc
        TrTextBox.Text = Tr : TcTextBox.Text = Tc : TtTextBox.Text = Tt
    End Sub

    Private Sub C3TextBox_KeyDown(sender As Object, e As KeyEventArgs) Handles C3TextBox.KeyDown
        ' C3 is the last criterion typed: Enter closes the detail.
        If e.KeyCode = Keys.Enter Then positionnner()
    End Sub

    Private Sub C3TextBox_LostFocus(sender As Object, e As EventArgs) Handles C3TextBox.LostFocus
        ' The visibility test stops the closing step from running again once the detail is already
        ' hidden.
        If curriculum_Panel.Visible Then positionnner()
    End Sub

    Private Sub BindingNavigatorPositionItem_TextChanged(sender As Object, e As EventArgs) Handles BindingNavigatorPositionItem.TextChanged
        ' Typing a position in the navigator recalculates as well.
        calcul()
    End Sub

    Private Sub Total1TextBox_GotFocus(sender As Object, e As EventArgs) Handles Total1TextBox.GotFocus, Total1TextBox.LostFocus, moy_txt.GotFocus
        ' Runs on Total1 gaining and losing focus, and on moy_txt gaining focus.
        calcul()
    End Sub

    Private Sub Total1TextBox_KeyDown(sender As Object, e As KeyEventArgs) Handles Total1TextBox.KeyDown
        ' Enter in Total1 moves to Total2, whose Enter event saves the candidate.
        If e.KeyCode = Keys.Enter Then Total2TextBox.Select()
    End Sub

    ''' <summary>
    ''' Entering the last total saves the current candidate, as in F_orales.
    ''' </summary>
    Private Sub Total2TextBox_Enter(sender As Object, e As EventArgs) Handles Total2TextBox.Enter
        EnregistrerToolStripButton.PerformClick()
    End Sub

    Private Sub Total2TextBox_KeyDown(sender As Object, e As KeyEventArgs) Handles Total2TextBox.KeyDown
        ' Leaving the last total moves on to the next candidate (LostFocus).
        If e.KeyCode = Keys.Escape Or e.KeyCode = Keys.Enter Then N1TextBox.Select()
    End Sub

    Private Sub Total2TextBox_LostFocus(sender As Object, e As EventArgs) Handles Total2TextBox.LostFocus
        BindingNavigatorMoveNextItem.PerformClick()
        ' Moves to the next candidate, then returns to the first mark. Together with Enter or
        ' Escape in Total2, this makes one key both save and advance.
        N1TextBox.Select()
    End Sub

    Private Sub EnregistrerToolStripButton_Click(sender As Object, e As EventArgs) Handles EnregistrerToolStripButton.Click
        ' The button is enabled at the stages of the written marks, never for level 4.
        If Not EnregistrerToolStripButton.Enabled Then Exit Sub
        ToolStripLabel1.Text = "Enregistrement en cours..."
        ToolStripLabel1.Owner.Refresh()
        ' The current user and the UTC time of the save are written into the record before it is
        ' saved. The time is turned into text according to the current culture.
        LoginTextBox.Text = user
        Date_heureTextBox.Text = Date.UtcNow
        Try
            Validate()
            ' Validate and EndEdit push the form's pending edits into the row before Update writes
            ' the table. A failure is shown to the user, and no log entry is written.
            CandidatBindingSource.EndEdit()
            CandidatTableAdapter.Update(ModelDataSet.candidat)
            ToolStripLabel1.Text = "Prêt"
            suivi("ENREGISTRER")
        Catch ex As Exception
            ' The box title carries the application's version, read from its assembly info.
            MessageBox.Show(ex.Message, "Synemex XP.NET" & String.Format(" version {0}", My.Application.Info.Version.ToString), MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub EnregistrerToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles EnregistrerToolStripMenuItem.Click
        EnregistrerToolStripButton.PerformClick()
    End Sub

    ''' <summary>
    ''' Loads the candidates whose correction numbers run from debut to fin, of the IEF chosen when
    ''' IEF is ticked, and of the option chosen.
    ''' </summary>
    Private Sub bnt_charger_Click(sender As Object, e As EventArgs) Handles bnt_charger.Click
        ' Returns at once while the load button is disabled, so Enter in fin and the menu item do
        ' nothing either.
        If Not bnt_charger.Enabled Then Exit Sub
        ToolStripLabel1.Text = "Chargement en cours..."
        ToolStripLabel1.Owner.Refresh()
        Try
            ' "%" is passed in place of the chosen IEF when the box is not ticked.
            Dim iden As String = "%"
            If mon_iden.Checked Then iden = ComboBox_iden.Text
            ' The previous filter is removed before the reload, so it cannot hide rows from the
            ' count.
            CandidatBindingSource.RemoveFilter()
            ' Both bounds must be integers. Text such as "12a" throws, and the error is shown in a
            ' message box.
            CandidatTableAdapter.FillBy2(ModelDataSet.candidat, CInt(debut.Text), CInt(fin.Text), iden)
            ' The option is applied afterwards as a filter on Eo over the loaded rows. "-" leaves
            ' every loaded row visible.
            If choix_option.Text <> "-" Then CandidatBindingSource.Filter = "Eo = '" & choix_option.Text & "'"
            ToolStripLabel1.Text = "Prêt"
            ' Count already reflects the filter, so an option with no matching rows shows "Pas
            ' d'enregistrement...".
            If CandidatBindingSource.Count > 0 Then calcul()
            If CandidatBindingSource.Count < 1 Then ToolStripLabel1.Text = "Pas d'enregistrement..."
            suivi("AFFICHER LA SERIE " & debut.Text & " A " & fin.Text)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Synemex XP.NET" & String.Format(" version {0}", My.Application.Info.Version.ToString), MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub ChargerToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ChargerToolStripMenuItem.Click
        ' The menu item goes through the button, so the Enabled check applies.
        bnt_charger.PerformClick()
    End Sub

    Private Sub debut_TextChanged(sender As Object, e As EventArgs) Handles debut.TextChanged, fin.TextChanged
        ' Editing either bound clears a leftover status such as "Pas d'enregistrement...".
        ToolStripLabel1.Text = "Prêt"
    End Sub

    Private Sub SuivantToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SuivantToolStripMenuItem.Click
        BindingNavigatorMoveNextItem.PerformClick()
    End Sub

    Private Sub PrécédentToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PrécédentToolStripMenuItem.Click
        BindingNavigatorMovePreviousItem.PerformClick()
    End Sub

    Private Sub CandidatDataGridView_Click(sender As Object, e As EventArgs) Handles CandidatDataGridView.Click
        ' The selected cells are kept in d when the grid is clicked, before copy is called from
        ' the menu. With no cells selected, GetClipboardContent returns Nothing.
        d = CandidatDataGridView.GetClipboardContent
    End Sub

    Private Sub CopierToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CopierToolStripMenuItem.Click
        copy()
    End Sub

    Private Sub ToolStripButton2_Click(sender As Object, e As EventArgs) Handles ToolStripButton2.Click
        traiter()
    End Sub

    Private Sub bnt_interoger_Click(sender As Object, e As EventArgs) Handles bnt_interoger.Click
        ' Shows the bounds panel above the other controls and puts the cursor in the first bound.
        borne_Panel.Visible = True
        borne_Panel.BringToFront()
        b1.Select()
    End Sub

    Private Sub fermer_borne_Click(sender As Object, e As EventArgs) Handles fermer_borne.Click
        borne_Panel.Visible = False
    End Sub

    Private Sub choix_SelectedIndexChanged(sender As Object, e As EventArgs) Handles choix.SelectedIndexChanged, choix.LostFocus, b1.TextChanged
        ' The upper bound is typed only for "entre".
        b2.Enabled = choix.Text = "entre"
    End Sub

    ''' <summary>
    ''' Loads the candidates of the option chosen whose average is at least b1, or between b1 and b2.
    ''' </summary>
    Private Sub bnt_bornes_Click(sender As Object, e As EventArgs) Handles bnt_bornes.Click
        Dim code As String = choix_option.Text
        ' Here the option is passed into the query itself; "-" becomes "%" for every option. No
        ' filter is set again after the reload.
        If code = "-" Then code = "%"
        Try
            CandidatBindingSource.RemoveFilter()
            If choix.Text = "entre" Then
                ' Both bounds are converted as numbers in the current culture, so the decimal
                ' separator must match it. A bad value throws and is shown in a message box.
                CandidatTableAdapter.FillBy29(ModelDataSet.candidat, CDbl(b1.Text), CDbl(b2.Text), code)
            Else
                CandidatTableAdapter.FillBy24(ModelDataSet.candidat, code, CDbl(b1.Text))
            End If
            ' The status shows how many candidates were loaded, including 0.
            ToolStripLabel1.Text = CStr(CandidatBindingSource.Count) & " candidat(s)"
            If CandidatBindingSource.Count > 0 Then calcul()
            suivi("INTERROGER " & choix.Text & " " & b1.Text & " " & b2.Text)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Synemex XP.NET" & String.Format(" version {0}", My.Application.Info.Version.ToString), MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
End Class
