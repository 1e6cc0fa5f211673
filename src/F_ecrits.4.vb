Partial Public Class F_ecrits
    Inherits System.Windows.Forms.Form

    Private Sub N9TextBox_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles N9TextBox.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Set x_p before afficher_curriculum, so the call sees this field's number.
            x_p = 9
            afficher_curriculum()
        End If
    End Sub
    Private Sub N9TextBox_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles N9TextBox.LostFocus
        Try
            'Vérifier le nombre de points demandé, s'il est dépasse le barème, retourner le curseur sur la zone
            Dim vb As Double = Microsoft.VisualBasic.Right(E9TextBox.Text, 3)
            Dim zb As Double = N9TextBox.Text
            ' This only moves the cursor back. The mark over the scale is kept, and the totals are
            ' still recalculated below.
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
    Private Sub N14TextBox_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs)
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


    Private Sub N15TextBox_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs)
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
        ' Repaint now so the status text shows before the search blocks the form.
        Refresh()
        CandidatBindingSource.MoveFirst()
        ' Find returns -1 when no row has this correction number.
        CandidatBindingSource.Position = CandidatBindingSource.Find("N_correction", txt_rechercher.Text)
        ' Clear the box so the next number can be typed straight away.
        txt_rechercher.Text = Nothing
    End Sub

    Private Sub fin_KeyDown(sender As Object, e As KeyEventArgs) Handles fin.KeyDown
        ' Enter in this box acts as a click on bnt_charger.
        If e.KeyCode = Keys.Enter Then bnt_charger.PerformClick()
    End Sub

    Private Sub RecalculerToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RecalculerToolStripMenuItem.Click
        Refresh()
        ToolStripLabel1.Text = "Calcul en cours..."
        ' traiter runs on the UI thread, so this repaint is needed for "Calcul en cours..." to
        ' show before the form freezes.
        Refresh()
        traiter()
        ToolStripLabel1.Text = "Prêt"
    End Sub


    Private Sub CandidatBindingSource_CurrentChanged(sender As Object, e As EventArgs) Handles CandidatBindingSource.CurrentChanged
        calcul()
        ' An INAPTE candidate always gets 0 in N6, and the field is locked against edits.
        If eps_Label.Text = "INAPTE" Then
            N6TextBox.Text = "0"
            N6TextBox.Enabled = False
        Else
            N6TextBox.Enabled = True
        End If
        ' Like with no wildcard characters matches only this exact text. The parentheses are
        ' literal here.
        If etat_Label.Text Like "ABSENT(E)" Then
            Beep()
            ecrit_Panel.Enabled = False
            ' Focus leaves the disabled marks panel, so no mark can be typed for an absent
            ' candidate.
            Total2TextBox.Select()
        Else
            ecrit_Panel.Enabled = True
        End If
        etat_menu()
    End Sub

    Private Sub F_ecrits_Resize(sender As Object, e As EventArgs) Handles Me.Resize
        ' Any resize of this form re-maximises F_interface.
        F_interface.WindowState = FormWindowState.Maximized
    End Sub

    Private Sub etat_Label_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles etat_Label.Click
        ' Toggles the candidate between present and absent. Any label text other than "PRESENT(E)"
        ' is treated as absent and switches to present.
        If etat_Label.Text Like "PRESENT(E)" Then
            etat_Label.Text = "ABSENT(E)"
            ' After marking absent, move on to the next candidate, since there are no marks to
            ' enter.
            CandidatBindingSource.MoveNext()
            suivi("CANDIDAT ABSENT(E)")
        Else
            etat_Label.Text = "PRESENT(E)"
            ecrit_Panel.Enabled = True
            N1TextBox.Select()
        End If
        ' Commit pending edits and write them to the database. Update saves every changed row of
        ' the candidat table, not only the current one.
        Validate()
        CandidatBindingSource.EndEdit()
        CandidatTableAdapter.Update(ModelDataSet.candidat)
        etat_menu()
    End Sub

    Private Sub AbsentsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AbsentsToolStripMenuItem.Click
        ' The menu item shares the label's toggle, so both paths save in the same way.
        etat_Label_Click(sender, e)
    End Sub

    Private Sub etat_menu()
        ' The menu text always names the opposite state, that is, the action a click will perform.
        ' Any other label text leaves the menu unchanged.
        Select Case etat_Label.Text
            Case "ABSENT(E)"
                AbsentsToolStripMenuItem.Text = "PRESENT(E)"
            Case "PRESENT(E)"
                AbsentsToolStripMenuItem.Text = "ABSENT(E)"
        End Select
    End Sub

    Private Sub fermer_curriculum_Click(sender As Object, e As EventArgs) Handles fermer_curriculum.Click
        positionnner()
    End Sub
End Class
