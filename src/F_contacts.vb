Public Class F_contacts

    ''' <summary>
    ''' Lists the teachers' base of the current centre's IA, from the exam archive, with the
    ''' contact of each.
    ''' </summary>
    Private Sub F_contacts_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Liste_enseignantsTableAdapter.Connection.ConnectionString = declaration.cnn
        Liste_enseignantsTableAdapter.FillBy(ModelDataSet.liste_enseignants, declaration.nomIa(declaration.numCentre))
        Text = "Contacts - " & declaration.nomIa(declaration.numCentre)
        ecrire_grilles(Me)
    End Sub

    ''' <summary>
    ''' Validate and EndEdit commit the cell still being edited before the rows are written back.
    ''' </summary>
    Private Sub bnt_enregistrer_Click(sender As Object, e As EventArgs) Handles bnt_enregistrer.Click
        Try
            Validate()
            ListeenseignantsBindingSource.EndEdit()
            Liste_enseignantsTableAdapter.Update(ModelDataSet.liste_enseignants)
            etat_contacts.Text = "Enregistré"
        Catch ex As Exception
            etat_contacts.Text = ex.Message
        End Try
    End Sub
End Class
