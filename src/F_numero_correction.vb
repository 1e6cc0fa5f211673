Public Class F_numero_correction

    Private Sub numero_correction_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        CandidatTableAdapter.Connection.ConnectionString = cnn
        ' Without a centre number, loading stays disabled.
        If numCentre = 0 Then ToolStripButton3.Enabled = False
        Me.Text = "NUMEROS DE CORRECTION"
        Me.Refresh()
    End Sub

    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        ToolStripLabel1.Text = "Chargement en cours..."
        Me.Refresh()
        ' The candidates of the current centre's IEF, by option, centre and N° de table: F_ecrits
        ' loads them by a range of correction numbers within the IEF.
        CandidatTableAdapter.FillBy30(ModelDataSet.candidat, nomIden(numCentre))
        ToolStripLabel1.Text = "Prêt"
    End Sub

    Private Sub creer_correction()
        Panel_code.Visible = False
        Dim i As Integer
        Try
            ToolStripLabel1.Text = "Création en cours..."
            Me.Refresh()
            ' Correction numbers run from 1 in the list's order.
            For i = 0 To CandidatBindingSource.Count - 1
                CType(CandidatBindingSource(i), DataRowView).Row("N_correction") = i + 1
            Next i
            Me.CandidatTableAdapter.Update(Me.ModelDataSet.candidat)
            ToolStripLabel1.Text = "Prêt"
            mon_code.Text = Nothing
        Catch ex As Exception
            mon_code.Text = Nothing
            MessageBox.Show(ex.Message, My.Application.Info.Title, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub mon_code_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mon_code.TextChanged
        ' The admin code followed by the current UTC minute, as for the N° de table.
        If code_admin <> Nothing Then
            If mon_code.Text = code_admin & DateTime.UtcNow.Minute Then
                creer_correction()
            End If
        Else
            ToolStripLabel1.Text = "Non autorisée..."
            Panel_code.Visible = False
        End If
    End Sub

    Private Sub bnt_creer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bnt_creer.Click
        Panel_code.Visible = True
        mon_code.Select()
    End Sub

    Private Sub fermer_code_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles fermer_code.Click
        Panel_code.Visible = False
    End Sub

End Class
