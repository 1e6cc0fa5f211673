''' <summary>
''' Lists candidate homonymies from the shared database and lets the user delete one candidate's
''' registration from the list. On load, each table adapter gets the connection string held in
''' declaration and the centre, establishment and jury tables are filled; the search button then
''' fills the homonymie table behind HomonymieBindingSource and the grid. Clicking the first grid
''' column, when declaration.etape_exam is 1, deletes the candidate after confirmation, logs the
''' action and reruns the search. A grid click stores the selected cells in the shared d object,
''' which the Copy menu later puts on the clipboard.
''' </summary>
Public Class F_homonimies

    ''' <summary>
    ''' Points the log adapter at the log database, then records the uppercased form title, the
    ''' action x, the UTC time, the user and the database. A route of "C:" is used as a local path;
    ''' any other route gets a "\\" prefix, so "srv" becomes a network path starting "\\srv". Any
    ''' exception is swallowed, so a logging failure never reaches the caller.
    ''' </summary>
    Private Sub suivi(x As String)
        Try
            Select Case declaration._route.ToUpper
                Case "C:"
                    Log_utilisateurTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + declaration._route + "\zalsatec silver\model\log.ana;Persist Security Info=True;Jet OLEDB:Database Password=<password>"
                Case Else
                    Log_utilisateurTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=\\" + declaration._route + "\zalsatec silver\model\log.ana;Persist Security Info=True;Jet OLEDB:Database Password=<password>"
            End Select
            Log_utilisateurTableAdapter.ecrire(Me.Text.ToUpper, x, Date.UtcNow, declaration.user, declaration._db)
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' d is only set by the grid Click handler, so copying before any grid click leaves the
    ''' clipboard unchanged.
    ''' </summary>
    Private Sub copy()
        Me.Refresh()
        If DECLARATION.d IsNot Nothing Then Clipboard.SetDataObject(DECLARATION.d)
    End Sub

    Private Sub F_homonimies_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed

    End Sub

    Private Sub homonimies_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Each connection string must be set before its Fill call, otherwise the adapter would
        ' fill from whatever connection the designer gave it.
        CandidatTableAdapter.Connection.ConnectionString = declaration.cnn
        CentreTableAdapter.Connection.ConnectionString = declaration.cnn
        CentreTableAdapter.Fill(modelDataSet.centre)

        EtablissementTableAdapter.Connection.ConnectionString = declaration.cnn
        EtablissementTableAdapter.Fill(modelDataSet.etablissement)

        JuryTableAdapter.Connection.ConnectionString = declaration.cnn
        JuryTableAdapter.Fill(modelDataSet.jury)



        OleDbConnection1.ConnectionString = declaration.cnn
        ' When no centre is selected (numCentre equals its type's default), both ways to start a
        ' search are disabled.
        If declaration.numCentre = Nothing Then
            bnt_trouver.Enabled = False
            ChargerToolStripMenuItem.Enabled = False
        End If

        MyBase.Text = "HOMONYMIES"
        Me.Refresh()
    End Sub

    Private Sub SuivantToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SuivantToolStripMenuItem.Click
        BindingNavigatorMoveNextItem.PerformClick()
    End Sub

    Private Sub PrécédentToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PrécédentToolStripMenuItem.Click
        BindingNavigatorMovePreviousItem.PerformClick()
    End Sub

    Private Sub CentreComboBox_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs)
        ToolStripLabel1.Text = Nothing
        HomonymieDataGridView.DataSource = Nothing
    End Sub

    Private Sub JuryComboBox_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs)
        HomonymieDataGridView.DataSource = Nothing
    End Sub

    ''' <summary>
    ''' Reuses the search button's handler, so this menu item and the button run the same search.
    ''' </summary>
    Private Sub ChargerToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ChargerToolStripMenuItem.Click
        bnt_trouver.PerformClick()
    End Sub

    Private Sub HomonymieBindingSource_PositionChanged(sender As Object, e As EventArgs)
        ToolStripLabel1.Text = "Prêt"
        Me.Refresh()
    End Sub

    Private Sub HomonymieDataGridView_CellContentClick(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles HomonymieDataGridView.CellContentClick
        ' x_centre must hold an integer here; empty or non-numeric text throws before the deletion
        ' check, outside any Try.
        Me.Text = DECLARATION.nomCentre(Convert.ToInt32(x_centre.Text))
        F_interface.etat_barre.Text = DECLARATION.nomCentre(Convert.ToInt32(x_centre.Text))

        ' Deletion needs both conditions: a click in column 2, or any click while etape_exam is 2,
        ' does nothing. And evaluates both sides.
        If e.ColumnIndex = 0 And declaration.etape_exam = 1 Then
            Dim reponse As String = MsgBox("Vous êtes sur la point de supprimer définitivement l'inscription d'un candidat." + Chr(13) + "Attention..! cette opération est irréversible." + Chr(13) + "Voulez vous réellement le faire ?", MsgBoxStyle.YesNo)
            If reponse = vbYes Then
                Try
                    ' The delete runs before logging, so "SUPPRIMER" is logged only when the
                    ' delete did not throw.
                    sup_doublon()
                    suivi("SUPPRIMER")
                Catch ex As Exception
                    MessageBox.Show(ex.Message, "Synemex XP.NET" & String.Format(" version {0}", My.Application.Info.Version.ToString), MessageBoxButtons.OK, MessageBoxIcon.Error)
                End Try
            End If

        End If
    End Sub

    Private Sub bnt_trouver_Click(sender As Object, e As EventArgs) Handles bnt_trouver.Click
        Try
            ToolStripLabel1.Text = "Recherche en cours..."
            Me.Refresh()
            HomonymieTableAdapter.Connection.ConnectionString = cnn

            HomonymieTableAdapter.Fill(modelDataSet.homonymie)
            ' An empty result shows "Pas d'homonymie"; any failure just resets the label to
            ' "Prêt".
            If HomonymieBindingSource.Count < 1 Then
                ToolStripLabel1.Text = "Pas d'homonymie"
                Me.Refresh()
            Else
                ToolStripLabel1.Text = "Prêt"
                Me.Refresh()

            End If
            ' Called directly so the title is refreshed even when the refill leaves the current
            ' position unchanged.
            HomonymieBindingSource_CurrentChanged(sender, e)
            Me.Refresh()
        Catch ex As Exception
            ToolStripLabel1.Text = "Prêt"
            Me.Refresh()
        End Try
    End Sub

    Private Sub CentreToolStripMenuItem_Click(sender As Object, e As EventArgs)
        Try
            ToolStripLabel1.Text = "Recherche en cours..."
            Me.Refresh()
            HomonymieTableAdapter.Connection.ConnectionString = cnn
            ' For "A JURY" exams nothing is filled, so the count and the grid reflect whatever the
            ' table held before.
            If declaration.type_examen <> "A JURY" Then
                HomonymieTableAdapter.FillBy(modelDataSet.homonymie, declaration.numCentre)
            End If

            If HomonymieBindingSource.Count < 1 Then
                ToolStripLabel1.Text = "Pas de d'homonymie"
                Me.Refresh()
            Else
                ToolStripLabel1.Text = "Prêt"
                Me.Refresh()
            End If
        Catch ex As Exception
            ToolStripLabel1.Text = "Prêt"
            Me.Refresh()
        End Try
    End Sub

    Private Sub F_homonimies_Resize(sender As Object, e As EventArgs) Handles MyBase.Resize
        ' Resizing this form also maximizes the main F_interface window.
        F_interface.WindowState = FormWindowState.Maximized
    End Sub

    Private Sub CopierToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CopierToolStripMenuItem.Click
        copy()
    End Sub

    Private Sub HomonymieDataGridView_Click(sender As Object, e As EventArgs) Handles HomonymieDataGridView.Click
        d = HomonymieDataGridView.GetClipboardContent()
    End Sub

    Private Sub HomonymieBindingSource_CurrentChanged(sender As Object, e As EventArgs) Handles HomonymieBindingSource.CurrentChanged
        Try
            ' With no rows x_centre is empty and the conversion throws; the exception is ignored,
            ' so the previous title stays.
            MyBase.Text = nomCentre(Convert.ToInt32(x_centre.Text))
            F_interface.etat_barre.Text = nomCentre(Convert.ToInt32(x_centre.Text))
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Deletes every CANDIDAT row whose N_ordre matches the text box with LIKE. Finally closes the
    ''' connection even on failure, while the exception still reaches the caller's Catch. The search
    ''' reruns only after a successful delete.
    ''' </summary>
    Private Sub sup_doublon()

        candidat_OleDbConnection.ConnectionString = declaration.cnn
        candidat_OleDbConnection.Open()
        Try

            candidat_OleDbCommand.CommandText = "DELETE FROM CANDIDAT where candidat.N_ordre like ?"
            ' OleDb parameters are positional, so "@N_ordre" only labels the single "?". Clearing
            ' first stops repeated deletes from piling up parameters.
            candidat_OleDbCommand.Parameters.Clear()
            candidat_OleDbCommand.Parameters.AddWithValue("@N_ordre", N_ordreTextBox.Text)

            Dim supprimer = candidat_OleDbCommand.ExecuteNonQuery
        Finally
            candidat_OleDbConnection.Close()
        End Try
        bnt_trouver.PerformClick()
    End Sub

End Class
