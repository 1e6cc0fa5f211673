' Lists the candidates of a chosen exam centre and gives them consecutive table numbers. Load
' points the adapters at the shared connection string, fills the centre and jury lists, and picks
' the filter controls and grid columns from type_examen. Changing the centre, option or jury
' reloads candidates through numero_par_defaut, which first normalises candidate fields in traiter
' and then fills by exam type. Loading stays off until ToolStripButton3 sets chg. Numbering only
' runs after an admin code is typed into a panel, and some actions are logged through suivi into a
' separate log database.
Imports System.Data.OleDb
Public Class F_numero_inscrit
    Dim nb As String
    ''' <summary>
    ''' Chooses the log database path from declaration._route. Upper-cased "C:" is used as a local
    ''' drive. Any other value gets a "\\" prefix and is treated as a network host, so "srv" gives
    ''' \\srv\zalsatec silver\model\log.ana. The entry records the upper-cased form title, the
    ''' action text, the UTC time, the user and the database name. Any exception is caught, so
    ''' logging never stops the caller.
    ''' </summary>
    Private Sub suivi(ByVal x As String)
        Try
            Select Case declaration._route.ToUpper
                Case ("C:")
                    Log_utilisateurTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + declaration._route + "\zalsatec silver\model\log.ana;Persist Security Info=True;Jet OLEDB:Database Password=<DB_PASSWORD>"
                Case Else
                    Log_utilisateurTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=\\" + declaration._route + "\zalsatec silver\model\log.ana;Persist Security Info=True;Jet OLEDB:Database Password=<DB_PASSWORD>"
            End Select
            Log_utilisateurTableAdapter.ecrire(Me.Text.ToUpper, x, DateTime.UtcNow, declaration.user, declaration._db)
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Places the selection captured by CandidatDataGridView_Click on the clipboard, and does
    ''' nothing if no grid click has happened yet.
    ''' </summary>
    Private Sub copy()
        Me.Refresh()
        If d IsNot Nothing Then Clipboard.SetDataObject(d)
    End Sub
    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        ' Setting chg first is what lets numero_par_defaut load. Until this button is pressed,
        ' combo changes load nothing.
        chg = True
        numero_par_defaut()
        suivi("AFFICHER LES NUMEROS " + CentreComboBox.Text)
    End Sub
    Private Sub numero_inscrit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' All three adapters share cnn, so they read the same database.
        R_centreTableAdapter.Connection.ConnectionString = cnn
        CandidatTableAdapter.Connection.ConnectionString = cnn
        JuryTableAdapter.Connection.ConnectionString = cnn
        ' If the centre fill fails, the error is ignored and the centre list stays empty.
        Try
            R_centreTableAdapter.FillBy(ModelDataSet.r_centre, nomIden(numCentre))
        Catch ex As Exception
        End Try
        JuryTableAdapter.FillBy2(Me.ModelDataSet.jury)
        ' In a single-line If both statements depend on the condition, so centre 0 disables both
        ' load commands.
        If numCentre = 0 Then ToolStripButton3.Enabled = False : ChargerToolStripMenuItem.Enabled = False
        choix_option.Text = "FRANCAIS"
        ' Number creation can only be started at exam stages 0 and 2.
        If etape_exam = 2 Or etape_exam = 0 Then
            bnt_creer.Enabled = True
        End If
        ' Exam types 1 and 3 filter by option, and type 2 by jury. Each type shows one different
        ' grid column. Other values keep the designer settings.
        If type_examen = 1 Then
            label_option.Text = "OPTION:"
            choix_option.Visible = True
            JuryComboBox.Visible = False
            choix_option.Text = "FRANCAIS"
            col_cand.Visible = True
            col_diplome.Visible = False
            col_lv1.Visible = False
        End If
        If type_examen = 2 Then
            label_option.Text = "JURY:"
            choix_option.Visible = False
            JuryComboBox.Visible = True
            col_cand.Visible = False
            col_diplome.Visible = False
            col_lv1.Visible = True
        End If
        If type_examen = 3 Then
            label_option.Text = "OPTION:"
            choix_option.Visible = True
            JuryComboBox.Visible = False
            choix_option.Text = "FRANCAIS"
            col_cand.Visible = False
            col_diplome.Visible = True
            col_lv1.Visible = False
        End If
        Me.Text = "NUMEROS DE TABLE"
        ecrire_grilles(Me)
        Me.Refresh()
    End Sub
    Private Sub affiche_centre()
        F_interface.CentreBindingSource.MoveFirst()
        F_interface.CentreBindingSource.Find("N_centre", numCentre)
    End Sub
    ''' <summary>
    ''' Numbers follow the current binding order, so rows loaded as A, B, C get 1, 2, 3. Each row is
    ''' committed and saved on its own. An error stops the loop, and rows already saved keep their
    ''' numbers.
    ''' </summary>
    Private Sub creer_inscrit()
        Panel_code.Visible = False
        Dim i, numero As Integer
        Try
            ToolStripLabel1.Text = "Création en cours..."
            Me.Refresh()
            For i = 0 To CandidatBindingSource.Count - 1
                numero = (numero + 1)
                Me.CandidatBindingSource.Position = i
                ' The number is written to the grid's sixth cell, so this relies on the designer's
                ' column order.
                Me.CandidatDataGridView.CurrentRow.Cells(5).Value = numero
                Me.Validate()
                Me.CandidatBindingSource.EndEdit()
                Me.CandidatTableAdapter.Update(Me.ModelDataSet.candidat)
            Next i
            ToolStripLabel1.Text = "Prêt"
            mon_code.Text = Nothing
        Catch ex As Exception
            mon_code.Text = Nothing
            MessageBox.Show(ex.Message, "Synemex XP.NET" + String.Format(" version {0}", My.Application.Info.Version.ToString()), MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    ''' <summary>
    ''' The typed text must equal code_admin followed by the current UTC minute, with no leading
    ''' zero. For example, "abc" at 14:07 needs "abc7". It is checked on every keystroke, so
    ''' creation starts as soon as the full text matches.
    ''' </summary>
    Private Sub mon_code_TextChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mon_code.TextChanged
        If code_admin <> Nothing Then
            If mon_code.Text = code_admin & DateTime.UtcNow.Minute Then
                creer_inscrit()
            End If
        Else
            ' With no admin code set, the entry is refused and the panel is hidden.
            ToolStripLabel1.Text = "Non autorisée..."
            ToolStripLabel1.Owner.Refresh()
            ' Under Mono, Nothing given to an empty box raises TextChanged again, without end: "" does not.
            mon_code.Text = ""
            Panel_code.Visible = False
        End If

    End Sub
    Private Sub fermer_code_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles fermer_code.Click
        Panel_code.Visible = False
    End Sub

    Private Sub F_numero_inscrit_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Resize
        ' Resizing this form always puts the main window back to maximized.
        F_interface.WindowState = FormWindowState.Maximized
    End Sub

    Private Sub bnt_creer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bnt_creer.Click
        Panel_code.Visible = True
        mon_code.Select()
        Me.Refresh()
    End Sub

    Private Sub CopierToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopierToolStripMenuItem.Click
        copy()
    End Sub

    Private Sub CandidatDataGridView_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CandidatDataGridView.Click
        ' The selection is captured on click so that Copy can reuse it later.
        d = CandidatDataGridView.GetClipboardContent()
    End Sub

    Private Sub TriSimpleToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TriSimpleToolStripMenuItem.Click
        numero_simple()
    End Sub

    Private Sub ParDéfautToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ParDéfautToolStripMenuItem.Click
        numero_par_defaut()
    End Sub

    Private Sub bnt_simple_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        numero_simple()
    End Sub
    Private Sub numero_simple()

    End Sub
    Private Sub numero_par_defaut()
        ' Does nothing until chg is set.
        If chg Then
            ToolStripLabel1.Text = "Chargement en cours..."
            Me.Refresh()
            Dim choix_opt As String
            choix_opt = choix_option.Text
            ' "-" means all options, so it is passed as the wildcard "%".
            If choix_opt = "-" Then choix_opt = "%"
            Try
                traiter()
            Catch ex As Exception
                OleDbConnection1.Close()
            End Try
            Select Case type_examen
                Case 1
                    CandidatTableAdapter.FillBy_simple(ModelDataSet.candidat, CInt(Me.CentreComboBox.SelectedValue), choix_opt)
                Case 2
                    ' Exam type 2 refreshes the jury list and filters by jury text. Types 1 and 3
                    ' filter by option.
                    JuryTableAdapter.FillBy2(Me.ModelDataSet.jury)
                    CandidatTableAdapter.FillBy_jury(ModelDataSet.candidat, CInt(Me.CentreComboBox.SelectedValue), Me.JuryComboBox.Text)
                Case 3
                    CandidatTableAdapter.FillBy_professionnel(ModelDataSet.candidat, CInt(Me.CentreComboBox.SelectedValue), choix_opt)
            End Select
            ToolStripLabel1.Text = "Prêt"
            Me.Refresh()
        End If
    End Sub

    Private Sub CentreComboBox_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CentreComboBox.SelectedIndexChanged
        ' Resets the option to all and saves pending grid edits before reloading for the new
        ' centre.
        choix_option.Text = "-"
        Me.Validate()
        Me.CandidatBindingSource.EndEdit()
        Me.CandidatTableAdapter.Update(Me.ModelDataSet)
        numero_par_defaut()
    End Sub
    Private Sub traiter()
        ' Opens its own connection, which the Finally always closes.
        OleDbConnection1.ConnectionString = cnn
        OleDbConnection1.Open()
        Try
            ' Like with no wildcard characters matches only the exact text "CFEE".
            If _db Like "CFEE" Then
                OleDbCommand1.CommandType = CommandType.Text
                OleDbCommand1.Parameters.Clear()
                ' Jet OLEDB parameters are positional, so the name is ignored. The single value
                ' fills the one "?" in both statements, which are limited to the selected centre.
                OleDbCommand1.Parameters.AddWithValue("@centre", Me.CentreComboBox.SelectedValue)
                ' Every Eo except FRANCO-ARABE becomes FRANCAIS, and a null Ef becomes NON.
                OleDbCommand1.CommandText = "UPDATE CANDIDAT SET candidat.Eo='FRANCAIS' where candidat.Eo <> 'FRANCO-ARABE' and candidat.centre=?"
                Dim nb_enrist = OleDbCommand1.ExecuteNonQuery
                OleDbCommand1.CommandText = "UPDATE CANDIDAT SET candidat.Ef='NON' where candidat.Ef IS NULL and candidat.centre=?"
                nb_enrist = OleDbCommand1.ExecuteNonQuery
            End If
        Finally
            OleDbConnection1.Close()
        End Try
    End Sub

    Private Sub JuryComboBox_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles JuryComboBox.SelectedIndexChanged
        ' A jury change reloads straight away, with an option filter that matches any value and no
        ' check of chg.
        CandidatTableAdapter.FillBy_tri_simple(Me.ModelDataSet.candidat, CInt(Me.CentreComboBox.SelectedValue), Me.JuryComboBox.Text, "%")
    End Sub

    Private Sub choix_option_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles choix_option.SelectedIndexChanged
        ' A change of option reloads through the same chg-gated path.
        numero_par_defaut()
    End Sub

    ''' <summary>
    ''' Starts False, so combo events raised during Load fill nothing.
    ''' </summary>
    Dim chg As Boolean = False
End Class
