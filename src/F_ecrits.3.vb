Partial Public Class F_ecrits
    Inherits System.Windows.Forms.Form

    Private Sub suivi(ByVal x As String)

    End Sub

    ''' <summary>
    ''' Activated fires after Load and again each time the form regains focus, so level 4 ends up
    ''' with saving disabled even when the exam stage enabled it in Load.
    ''' </summary>
    Private Sub frm_ecrits_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        If mon_level = 4 Then
            EnregistrerToolStripButton.Enabled = False
        End If
    End Sub
    Private Sub copy()
        Me.Refresh()
        If d IsNot Nothing Then Clipboard.SetDataObject(d) ''et on fais pour coller les donnés
    End Sub
    Private Sub F_ecrits_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        suivi("FERMER")
    End Sub

    Private Sub frm_ecrits_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim x = _db
        Dim lot_charge As Boolean = False

        ' Only a route of exactly "C:" (any case) is used as a local drive path. Any other value,
        ' including another drive letter, is taken as a network name and prefixed with "\\", e.g.
        ' "SRV" gives "\\SRV\zalsatec silver\model\log.ana".
        Dim chgt As String = _route.ToUpper
        If chgt = "C:" Then
            ' The exam list and autre tables both read log.ana, while the adapters further down
            ' use cnn instead.
            Me.Liste_examenTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & _route & "\zalsatec silver\model\log.ana" & ";Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD"
            Me.AutreTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & _route & "\zalsatec silver\model\log.ana" & ";Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD"
        Else
            Me.Liste_examenTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=\\" & _route & "\zalsatec silver\model\log.ana" & ";Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD"
            Me.AutreTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=\\" & _route & "\zalsatec silver\model\log.ana" & ";Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD"

        End If
        ' Only exams matching the current database name (_db) are listed.
        Me.Liste_examenTableAdapter.FillBy(Me.ModelDataSet.liste_examen, CStr(x))
        ToolStripLabel1.Text = "Chargement en cours..."
        Me.AutreTableAdapter.Fill(Me.ModelDataSet.autre)
        ' Column 5 is shown only for type 2, and column 12 is hidden for every listed type. Any
        ' other type_examen leaves both columns as the designer set them.
        Select Case type_examen
            Case 1
                Me.DataGridViewTextBoxColumn5.Visible = False
                Me.DataGridViewTextBoxColumn12.HeaderText = "Statut"
                Me.DataGridViewTextBoxColumn12.Visible = False
            Case 2
                Me.DataGridViewTextBoxColumn5.Visible = True

                Me.DataGridViewTextBoxColumn12.HeaderText = "Statut"
                Me.DataGridViewTextBoxColumn12.Visible = False
            Case 3
                Me.DataGridViewTextBoxColumn5.Visible = False
                Me.DataGridViewTextBoxColumn12.Visible = False
        End Select
        ' BFEM reuses the written and total fields for first and second group marks and has no
        ' oral mark, so the oral box and label are hidden.
        If _db = "BFEM" Then
            Me.Text = "NOTES 1ER GROUPE"
            Me.DataGridViewTextBoxColumn15.Visible = True

            Me.DataGridViewTextBoxColumn16.Visible = True

            Me.DataGridViewTextBoxColumn17.Visible = True
            Me.DataGridViewTextBoxColumn18.Visible = True
            Me.DataGridViewTextBoxColumn19.Visible = True
            Me.note_Label.Text = "Note"
            Me.Label_ecrit.Text = "1ER GRP"
            Me.Label_total.Text = "2EME GRP"
            Me.oralTextBox.Visible = False
            Me.Label_oral.Visible = False
        End If
        If _db = "6EME" Then
            total_6eme.Visible = True

        End If
        ' This runs after the BFEM block, so in curriculum mode its title and labels replace the
        ' BFEM ones.
        If mode_curriculum Then
            Me.Text = "Examen"
            Me.Label_ecrit.Text = "EXAMEN:"
            Me.Label_oral.Text = "BILAN:"
            Me.Label_total.Visible = False
            Me.Total2TextBox.Visible = False
        End If
        ' Each adapter gets cnn before its first fill. The tables below come from that database
        ' rather than from log.ana.
        Me.R_idenTableAdapter.Connection.ConnectionString = cnn
        ' Identifiers are filtered by the name nomIa gives for the current centre, and juries by
        ' the centre number itself.
        Me.R_idenTableAdapter.FillBy(Me.ModelDataSet.r_iden, nomIa(numCentre))
        Me.R_idenTableAdapter.FillBy(Me.ModelDataSet.r_iden, nomIa(numCentre))

        Me.JuryTableAdapter.Connection.ConnectionString = cnn
        Me.JuryTableAdapter.FillBy1(Me.ModelDataSet.jury, numCentre)
        Me.Entete_noteTableAdapter.Connection.ConnectionString = cnn
        ' afficher reads E1TextBox to E15TextBox, so it is called only after the note header table
        ' has been filled.
        Me.Entete_noteTableAdapter.Fill(Me.ModelDataSet.entete_note)
        ' The candidate connection is set here, but candidates are loaded on opening only in the
        ' correction branch below.
        Me.CandidatTableAdapter.Connection.ConnectionString = cnn
        ecrire_saisie(Me)
        afficher()

        ' A positive num_correction means the form was opened to load one correction batch
        ' directly. The entry panel is locked first, and Refresh paints the loading message before
        ' the fill.
        If num_correction > 0 Then
            ecrit_Panel.Enabled = False
            ToolStripLabel1.Text = "Chargement en cours..."
            Me.Refresh()
            ' Only level 0 loads the batch. For other levels the panel stays disabled and
            ' num_correction keeps its value.
            If mon_level = 0 Then   '' levé pour admin
                Me.CandidatTableAdapter.FillBy2(ModelDataSet.candidat, num_correction, num_correction, nomIden(numCentre))
                ' calcul runs only when at least one candidate was returned.
                If CandidatBindingSource.Count > 0 Then
                    calcul()
                End If
                If CandidatBindingSource.Count = 0 Then
                    ToolStripLabel1.Text = ("Pas d'enregistrement...")
                End If
                Me.Refresh()
                ' Resetting num_correction stops the next opening from loading the batch again.
                ' The range boxes, identifier choice and load button are locked so the loaded
                ' batch cannot be replaced.
                num_correction = 0 : debut.Enabled = False : fin.Enabled = False : ComboBox_iden.Enabled = False : bnt_charger.Enabled = False : lot_charge = True
            End If

        End If
        ' The menu item takes its caption from etat_Label.
        AbsentsToolStripMenuItem.Text = etat_Label.Text
        debut.Select()
        If ToolStripLabel1.Text <> "Pas d'enregistrement..." Then ToolStripLabel1.Text = "Prêt"
        ' The form opens at the same position as the main menu grid.
        Me.Location = F_interface.grille_menu.Location
        ' In stages 6, 8 and 0 saving is enabled, and loading too unless a correction batch was
        ' loaded above. Other stages keep the designer state.
        If etape_exam = 6 Or etape_exam = 8 Or etape_exam = 0 Then
            EnregistrerToolStripButton.Enabled = True
            If Not lot_charge Then bnt_charger.Enabled = True
        End If
        ' "-" is the starting option choice.
        choix_option.Text = "-"


        Me.Refresh()
    End Sub
    ''' <summary>
    ''' For each subject header 1 to 15 that has text, this shows its mark box (N), its t box and
    ''' its grid column, and uses the header as the column title. Header n maps to grid column n +
    ''' 21, so E1 goes with column 22 and E15 with column 36. An empty header counts as no subject,
    ''' because a string equals Nothing when it is empty. Nothing here hides a control, so anything
    ''' already shown stays shown.
    ''' </summary>
    Private Sub afficher()
        If E1TextBox.Text <> Nothing Then N1TextBox.Visible = True : t1TextBox.Visible = True : Me.DataGridViewTextBoxColumn22.Visible = True : Me.DataGridViewTextBoxColumn22.HeaderText = E1TextBox.Text
        If E2TextBox.Text <> Nothing Then N2TextBox.Visible = True : t2TextBox.Visible = True : Me.DataGridViewTextBoxColumn23.Visible = True : Me.DataGridViewTextBoxColumn23.HeaderText = E2TextBox.Text
        If E3TextBox.Text <> Nothing Then N3TextBox.Visible = True : t3TextBox.Visible = True : Me.DataGridViewTextBoxColumn24.Visible = True : Me.DataGridViewTextBoxColumn24.HeaderText = E3TextBox.Text
        If E4TextBox.Text <> Nothing Then N4TextBox.Visible = True : t4TextBox.Visible = True : Me.DataGridViewTextBoxColumn25.Visible = True : Me.DataGridViewTextBoxColumn25.HeaderText = E4TextBox.Text
        If E5TextBox.Text <> Nothing Then N5TextBox.Visible = True : t5TextBox.Visible = True : Me.DataGridViewTextBoxColumn26.Visible = True : Me.DataGridViewTextBoxColumn26.HeaderText = E5TextBox.Text
        If E6TextBox.Text <> Nothing Then N6TextBox.Visible = True : t6TextBox.Visible = True : Me.DataGridViewTextBoxColumn27.Visible = True : Me.DataGridViewTextBoxColumn27.HeaderText = E6TextBox.Text
        If E7TextBox.Text <> Nothing Then N7TextBox.Visible = True : t7TextBox.Visible = True : Me.DataGridViewTextBoxColumn28.Visible = True : Me.DataGridViewTextBoxColumn28.HeaderText = E7TextBox.Text
        If E8TextBox.Text <> Nothing Then N8TextBox.Visible = True : t8TextBox.Visible = True : Me.DataGridViewTextBoxColumn29.Visible = True : Me.DataGridViewTextBoxColumn29.HeaderText = E8TextBox.Text
        If E9TextBox.Text <> Nothing Then N9TextBox.Visible = True : t9TextBox.Visible = True : Me.DataGridViewTextBoxColumn30.Visible = True : Me.DataGridViewTextBoxColumn30.HeaderText = E9TextBox.Text
        If E10TextBox.Text <> Nothing Then N10TextBox.Visible = True : t10TextBox.Visible = True : Me.DataGridViewTextBoxColumn31.Visible = True : Me.DataGridViewTextBoxColumn31.HeaderText = E10TextBox.Text
        If E11TextBox.Text <> Nothing Then N11TextBox.Visible = True : t11TextBox.Visible = True : Me.DataGridViewTextBoxColumn32.Visible = True : Me.DataGridViewTextBoxColumn32.HeaderText = E11TextBox.Text
        If E12TextBox.Text <> Nothing Then N12TextBox.Visible = True : t12TextBox.Visible = True : Me.DataGridViewTextBoxColumn33.Visible = True : Me.DataGridViewTextBoxColumn33.HeaderText = E12TextBox.Text
        If E13TextBox.Text <> Nothing Then N13TextBox.Visible = True : t13TextBox.Visible = True : Me.DataGridViewTextBoxColumn34.Visible = True : Me.DataGridViewTextBoxColumn34.HeaderText = E13TextBox.Text
        If E14TextBox.Text <> Nothing Then N14TextBox.Visible = True : t14TextBox.Visible = True : Me.DataGridViewTextBoxColumn35.Visible = True : Me.DataGridViewTextBoxColumn35.HeaderText = E14TextBox.Text
        If E15TextBox.Text <> Nothing Then N15TextBox.Visible = True : t15TextBox.Visible = True : Me.DataGridViewTextBoxColumn36.Visible = True : Me.DataGridViewTextBoxColumn36.HeaderText = E15TextBox.Text
    End Sub

    ''' <summary>
    ''' Each written mark N1 to N15 times its coefficient c1 to c15 gives its points t1 to t15; a
    ''' blank mark or coefficient gives 0. The written total is the sum of the points, the total adds
    ''' the oral, and the average is the written total over the coefficients of the subjects the
    ''' header names. A mark that is not a number leaves every box as it was.
    ''' </summary>
    Private Sub calcul()
        Dim notes() As TextBox = {N1TextBox, N2TextBox, N3TextBox, N4TextBox, N5TextBox, N6TextBox, N7TextBox, N8TextBox, N9TextBox, N10TextBox, N11TextBox, N12TextBox, N13TextBox, N14TextBox, N15TextBox}
        Dim coefs() As TextBox = {coef1TextBox, coef2TextBox, coef3TextBox, coef4TextBox, coef5TextBox, coef6TextBox, coef7TextBox, coef8TextBox, coef9TextBox, coef10TextBox, coef11TextBox, coef12TextBox, coef13TextBox, coef14TextBox, coef15TextBox}
        Dim points() As TextBox = {t1TextBox, t2TextBox, t3TextBox, t4TextBox, t5TextBox, t6TextBox, t7TextBox, t8TextBox, t9TextBox, t10TextBox, t11TextBox, t12TextBox, t13TextBox, t14TextBox, t15TextBox}
        Dim entetes() As TextBox = {E1TextBox, E2TextBox, E3TextBox, E4TextBox, E5TextBox, E6TextBox, E7TextBox, E8TextBox, E9TextBox, E10TextBox, E11TextBox, E12TextBox, E13TextBox, E14TextBox, E15TextBox}
        Dim a(14) As Object
        Dim total As Double = 0
        Dim somme_coef As Double = 0
        Try
            For k As Integer = 0 To 14
                a(k) = 0
                If coefs(k).Text <> Nothing And notes(k).Text <> Nothing Then a(k) = notes(k).Text * coefs(k).Text
                total += a(k)
                If entetes(k).Text <> Nothing And coefs(k).Text <> Nothing Then somme_coef += coefs(k).Text
            Next
            Dim oral As Double = 0
            If oralTextBox.Text <> Nothing Then oral = oralTextBox.Text
            For k As Integer = 0 To 14
                points(k).Text = a(k)
            Next
            Total1TextBox.Text = total
            Total2TextBox.Text = total + oral
            If somme_coef > 0 Then moy_txt.Text = Math.Round(total / somme_coef, 2)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Recalculates the marks, then stamps the user and, for a change of marks, the time and the
    ''' totals as the modified state of the candidate.
    ''' </summary>
    Private Sub tracer()
        calcul()
        LoginTextBox.Text = user
        Select Case etat_utilisateur
            Case "modification"
                etat_modifie_Label.Text = Total1TextBox.Text & "/" & Total2TextBox.Text & "/" & moy_txt.Text
                date_modification_Label.Text = Date.UtcNow
        End Select
    End Sub

    ''' <summary>
    ''' Recalculates the totals and averages of every candidate loaded, then saves them through the
    ''' save button, so the stage and level that allow saving apply.
    ''' </summary>
    Private Sub traiter()
        For i As Integer = 0 To CandidatBindingSource.Count - 1
            CandidatBindingSource.Position = i
            calcul()
        Next
        EnregistrerToolStripButton.PerformClick()
        suivi("RECALCULER")
    End Sub

    ''' <summary>
    ''' In curriculum mode, opens the detail of mark x_p for the current candidate: its questions
    ''' (r1 to r15) and criteria (c1 to c5) in detail_notes, under the candidate, its school and the
    ''' subject's header; a new detail when there is none yet. Otherwise Enter moves on.
    ''' </summary>
    Private Sub afficher_curriculum()
        If Not mode_curriculum Then
            SelectNextControl(ActiveControl, True, True, True, True)
            Exit Sub
        End If
        Dim activite As String = ecrit_Panel.Controls("E" & x_p & "TextBox").Text
        Detail_notesTableAdapter.Connection.ConnectionString = cnn
        Detail_notesTableAdapter.FillBy(ModelDataSet.detail_notes, CDec(Val(id_Label.Text)), activite, CDec(Val(n_etablissement_Label.Text)))
        If Detail_notesBindingSource.Count < 1 Then
            Dim r As modelDataSet.detail_notesRow = ModelDataSet.detail_notes.Newdetail_notesRow()
            r.id = CDec(Val(id_Label.Text)) : r.activite = activite : r.n_etablissement = CDec(Val(n_etablissement_Label.Text))
            ModelDataSet.detail_notes.Adddetail_notesRow(r)
        End If
        curriculum_Panel.Visible = True
        curriculum_Panel.BringToFront()
        R1TextBox.Select()
    End Sub

    ''' <summary>
    ''' Closes the detail: its total becomes mark x_p, the detail is saved where saving is allowed,
    ''' and the cursor goes back to the mark.
    ''' </summary>
    Private Sub positionnner()
        curriculum_Panel.Visible = False
        If Detail_notesBindingSource.Count < 1 Then Exit Sub
        Detail_notesBindingSource.EndEdit()
        If EnregistrerToolStripButton.Enabled Then Detail_notesTableAdapter.Update(ModelDataSet.detail_notes)
        ecrit_Panel.Controls("N" & x_p & "TextBox").Text = TtTextBox.Text
        ecrit_Panel.Controls("N" & x_p & "TextBox").Select()
    End Sub

    Private Sub Label4_Click(sender As Object, e As EventArgs)
        fin.Select()
    End Sub

    Private Sub Label5_Click(sender As Object, e As EventArgs)
        debut.Select()
    End Sub
End Class
