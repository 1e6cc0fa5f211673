Partial Public Class F_interface

    Private Sub m_candidats_Click(sender As Object, e As EventArgs) Handles m_candidats.Click
        afficher_formulaire(F_candidats)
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
