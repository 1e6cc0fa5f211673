Partial Public Class F_interface

    Private Sub m_commissions_Click(sender As Object, e As EventArgs) Handles m_commissions.Click
        afficher_formulaire(F_commissions)
    End Sub

    Private Sub m_creer_correction_Click(sender As Object, e As EventArgs) Handles m_creer_correction.Click
        afficher_formulaire(F_numero_correction)
    End Sub

    Private Sub m_creer_inscrit_Click(sender As Object, e As EventArgs) Handles m_creer_inscrit.Click
        afficher_formulaire(F_numero_inscrit)
    End Sub

    Private Sub m_diplomes_Click(sender As Object, e As EventArgs) Handles m_diplomes.Click
        afficher_formulaire(F_diplomes)
    End Sub

    Private Sub m_instance_diplomes_Click(sender As Object, e As EventArgs) Handles m_instance_diplomes.Click
        afficher_formulaire(F_diplome_instance)
    End Sub

    ''' <summary>
    ''' num_correction is cleared before the entry form opens.
    ''' </summary>
    Private Sub m_notes_ecrites_Click(sender As Object, e As EventArgs) Handles m_notes_ecrites.Click
        num_correction = 0
        ' For "BFEM" the written and oral entries open each other's form; m_notes_orales_Click
        ' applies the same swap, so change both together.
        If _db = "BFEM" Then
            afficher_formulaire(F_orales)
        Else
            afficher_formulaire(F_ecrits)
        End If
    End Sub

    ''' <summary>
    ''' Unlike the written entry, num_correction is not cleared here.
    ''' </summary>
    Private Sub m_notes_orales_Click(sender As Object, e As EventArgs) Handles m_notes_orales.Click
        If _db = "BFEM" Then
            afficher_formulaire(F_ecrits)
        Else
            afficher_formulaire(F_orales)
        End If
    End Sub

    Private Sub m_orienter_Click(sender As Object, e As EventArgs) Handles m_orienter.Click
        afficher_formulaire(F_orientations)
    End Sub

    Private Sub m_publier_Click(sender As Object, e As EventArgs) Handles m_publier.Click
        afficher_formulaire(F_admis)
    End Sub

    Private Sub m_rechercher_candidat_Click(sender As Object, e As EventArgs) Handles m_rechercher_candidat.Click
        afficher_formulaire(F_recherches)
    End Sub

    Private Sub m_statistiques_Click(sender As Object, e As EventArgs) Handles m_statistiques.Click
        afficher_formulaire(F_statistiques)
    End Sub

    Private Sub m_transfert_Click(sender As Object, e As EventArgs) Handles m_transfert.Click
        afficher_formulaire(F_transfert)
    End Sub

    Private Sub m_trouver_doublon_Click(sender As Object, e As EventArgs) Handles m_trouver_doublon.Click
        afficher_formulaire(F_homonimies)
    End Sub

    Private Sub x_aller_SelectedIndexChanged(sender As Object, e As EventArgs) Handles x_aller.SelectedIndexChanged
        ' Index 0 triggers nothing; only indexes 1 to 9 open a screen.
        Select Case x_aller.SelectedIndex
            Case 1
                Me.m_explorateur_centre_Click(sender, e)
            Case 2
                Me.m_liste_centres_Click(sender, e)
            Case 3
                Me.m_rechercher_centre_Click(sender, e)
            Case 4
                Me.m_liste_etablissement_Click(sender, e)
            Case 5
                Me.m_candidats_Click(sender, e)
            Case 6
                Me.m_publier_Click(sender, e)
            Case 7
                Me.m_diplomes_Click(sender, e)
            Case 8
                Me.m_transfert_Click(sender, e)
            Case 9
                Me.m_imprimer_Click(sender, e)
        End Select
        ' Putting the caption back lets the same entry be chosen again and still raise
        ' SelectedIndexChanged.
        x_aller.Text = "ALLER A"

    End Sub

End Class
