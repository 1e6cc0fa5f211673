' Loads candidate records for oral-mark entry, records each candidate as present or absent, and
' writes edits back to the candidat table. The load button chooses a query: for type_examen 2 it
' uses the debut–fin number range; otherwise it uses numEtab when that is set, or else the centre,
' option and jury. Moving to another record raises CurrentChanged, which refreshes the form
' through lire and calcul and enables or disables the mark panel from the presence label. Saves go
' through Validate, EndEdit and Update. traiter then works on the database directly to zero empty
' marks and recompute the totals.
Partial Public Class F_orales
    Inherits System.Windows.Forms.Form

    Private Sub bnt_r_inscrit_Click(sender As Object, e As EventArgs) Handles bnt_r_inscrit.Click
        Try
            ToolStripLabel1.Text = "Recherche en cours..."
            ' Repainting the tool strip now makes the status text appear before the query blocks
            ' the UI thread.
            ToolStripLabel1.Owner.Refresh()
            ' CInt throws on a non-numeric search number, and that error is reported in the status
            ' text.
            Me.CandidatTableAdapter.FillBy10(Me.ModelDataSet.candidat, CInt(nom_numero.Text), declaration.numCentre)
            ToolStripLabel1.Text = "Prêt"
            ' An empty result replaces "Prêt", so the user can tell "nothing found" apart from
            ' success.
            If Me.CandidatBindingSource.Count < 1 Then ToolStripLabel1.Text = "Pas d'enregistrement..."
            ToolStripLabel1.Owner.Refresh()
        Catch ex As Exception
            ToolStripLabel1.Text = ex.Message
            ToolStripLabel1.Owner.Refresh()
        End Try
    End Sub

    Private Sub F_orales_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Resize
        F_interface.WindowState = FormWindowState.Maximized
    End Sub

    Private Sub etat_Label_Click(sender As Object, e As EventArgs) Handles etat_Label.Click
        ' Like has no wildcard here (parentheses are literal), so this is an exact text match. An
        ' absent candidate is skipped by moving on; a present one gets the mark panel and focus on
        ' the first oral mark.
        If etat_Label.Text Like "PRESENT(E)" Then
            etat_Label.Text = "ABSENT(E)"
            CandidatBindingSource.MoveNext()
        Else
            etat_Label.Text = "PRESENT(E)"
            oral_Panel.Enabled = True

            Me._2n1TextBox.Select()
        End If

        ' Validate pushes control values into the binding, EndEdit commits the row and Update
        ' writes it out. Because MoveNext ran first, CurrentChanged for the next record has
        ' already fired by the time the data is saved.
        Me.Validate()
        CandidatBindingSource.EndEdit()
        CandidatTableAdapter.Update(Me.ModelDataSet.candidat)
        etat_menu()

    End Sub

    Private Sub bnt_charger_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bnt_charger.Click
        If Not bnt_charger.Enabled Then Exit Sub
        ToolStripLabel1.Text = "Chargement en cours..."
        CandidatTableAdapter.Connection.ConnectionString = cnn

        ToolStripLabel1.Owner.Refresh()

        Me.CandidatBindingSource.RemoveFilter()
        ' Range mode: the debut and fin boxes must hold integers, or CInt throws and the error is
        ' shown in a message box instead of the status bar.
        If type_examen = 2 Then
            Try

                Dim code As String
                code = choix_option.Text
                If code = "-" Then code = "%"
                Me.CandidatTableAdapter.FillBy7(Me.ModelDataSet.candidat, CInt(Me.debut.Text), CInt(Me.fin.Text))
                If CandidatBindingSource.Count > 0 Then calcul()
                If CandidatBindingSource.Count < 1 Then ToolStripLabel1.Text = "Pas d'enregistrement..."
                Me.Refresh()
                suivi("AFFICHER LA SERIE " & Me.debut.Text & " A " & Me.fin.Text)
            Catch ex As Exception
                MessageBox.Show(ex.Message, "Synemex XP.NET" & String.Format(" version {0}", My.Application.Info.Version.ToString), MessageBoxButtons.OK,
           MessageBoxIcon.Information)
            End Try
        Else

            Dim jur As String

            ' An empty jury becomes "%", the match-all pattern, so every jury is loaded.
            If JuryComboBox.Text = "" Then
                jur = "%"
            Else
                jur = JuryComboBox.Text
            End If

            Me.CandidatBindingSource.RemoveFilter()
            Me.CandidatTableAdapter.Connection.ConnectionString = cnn

            ' numEtab takes precedence and is reset after one use, so the next load falls back to
            ' the centre/option/jury query.
            If numEtab > 0 Then
                Me.CandidatTableAdapter.FillBy3(Me.ModelDataSet.candidat, CDec(numEtab))
                numEtab = Nothing

            Else
                Dim code As String
                code = choix_option.Text
                ' "-" in the option list stands for all options and is sent as "%".
                If code = "-" Then code = "%"
                Me.CandidatTableAdapter.FillBy20(Me.ModelDataSet.candidat, declaration.numCentre, code, jur)

            End If
            If CandidatBindingSource.Count > 0 Then calcul()
            If CandidatBindingSource.Count < 1 Then ToolStripLabel1.Text = "Pas d'enregistrement..."
            ' In a single-line If, both statements after Then run only when the candidate is
            ' absent.
            If etat_Label.Text Like "ABSENT(E)" Then CandidatBindingSource.MoveNext() : oral_Panel.Enabled = False
            ToolStripLabel1.Owner.Refresh()
            etat_menu()
            suivi("AFFICHER")
        End If

        ' Only the empty-result message survives; any other status, including the earlier progress
        ' text, becomes "Prêt".
        If ToolStripLabel1.Text <> "Pas d'enregistrement..." Then ToolStripLabel1.Text = "Prêt"

        Me.Refresh()
    End Sub

    Private Sub CandidatBindingSource_CurrentChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CandidatBindingSource.CurrentChanged
        lire(Me, CandidatBindingSource)
        calcul()
        ' The statements before Else all belong to the absent case. Selecting Total2TextBox raises
        ' its Enter event, which saves pending edits.
        If etat_Label.Text Like "ABSENT(E)" Then Beep() : oral_Panel.Enabled = False : Total2TextBox.Select() Else oral_Panel.Enabled = True
        etat_menu()
    End Sub

    Private Sub AbsenteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AbsenteToolStripMenuItem.Click
        ' The menu item shares the label's toggle, including the save and skip-ahead.
        etat_Label_Click(sender, e)

    End Sub

    Private Sub etat_menu()
        ' The menu shows the opposite state, i.e. the action a click will perform. Any other label
        ' text leaves the menu caption unchanged.
        Select Case etat_Label.Text
            Case "ABSENT(E)"
                AbsenteToolStripMenuItem.Text = "PRESENT(E)"
            Case "PRESENT(E)"
                AbsenteToolStripMenuItem.Text = "ABSENT(E)"
        End Select
    End Sub

    Private Sub CopierToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopierToolStripMenuItem.Click
        copy()
    End Sub

    Private Sub CandidatDataGridView_Click(sender As Object, e As EventArgs) Handles CandidatDataGridView.Click
        d = CandidatDataGridView.GetClipboardContent

    End Sub


    Private Sub N6TextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles N6TextBox.TextChanged
        Try


            ' The comparison and product convert the text to numbers, and non-numeric input throws
            ' into the catch. Setting Text here raises TextChanged again. For example, 12 clears
            ' the box, "" then fails the comparison and becomes 0, and the third pass sets t1 to
            ' 0. With coef 2 and mark 4, t1 shows 8.
            If N6TextBox.Text > 10 Then N6TextBox.Text = ""
            t1TextBox.Text = coef6TextBox.Text * N6TextBox.Text

        Catch ex As Exception
            Me.N6TextBox.Text = 0
            Me.N6TextBox.SelectAll()
        End Try
    End Sub

    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        traiter()
    End Sub

    Private Sub traiter()
        Dim enreg As Integer
        Dim sql As String
        Dim sql1 As String
        ToolStripLabel1.Text = "Traitement en cours..."
        Me.Refresh()
        Try
            ' The connection is closed before its ConnectionString is replaced, which cannot be
            ' done while it is open.
            OleDbConnection1.Close()
            OleDbConnection1.ConnectionString = cnn

            OleDbConnection1.Open()
            OleDbCommand1.CommandType = CommandType.Text
            ' Null marks in columns n1..n14 and 2n1..2n14 are set to 0 first, because adding a
            ' Null would make the sums below Null.
            For i As Integer = 1 To 14

                sql = "Update candidat Set candidat.n" & CStr(i) & "=0 where candidat.n" & CStr(i) & " is Null"
                sql1 = "Update candidat Set candidat.[2n" & CStr(i) & "]=0 where candidat.[2n" & CStr(i) & "] is Null"
                OleDbCommand1.CommandText = sql
                enreg = OleDbCommand1.ExecuteNonQuery
                OleDbCommand1.CommandText = sql1
                enreg = OleDbCommand1.ExecuteNonQuery
            Next
            ' This has no WHERE clause, so every candidate row is recomputed. total2 is the sum of
            ' the first seven marks of both series, and total_6eme covers only n1–n4. enreg then
            ' holds this statement's row count.
            OleDbCommand1.CommandText = "update candidat set candidat.total1= cdbl(candidat.n1)+ cdbl(candidat.n2)+ cdbl(candidat.n3)+ cdbl(candidat.n4)+ cdbl(candidat.n5)+ cdbl(candidat.n6)+ cdbl(candidat.n7)
            ,candidat.oral= cdbl(candidat.[2n1])+ cdbl(candidat.[2n2])+ cdbl(candidat.[2n3])+ cdbl(candidat.[2n4])+ cdbl(candidat.[2n5])+ cdbl(candidat.[2n6])+ cdbl(candidat.[2n7])
            ,candidat.total_6eme= cdbl(candidat.[n1])+ cdbl(candidat.[n2])+ cdbl(candidat.[n3])+ cdbl(candidat.[n4])
            ,candidat.total2=cdbl(candidat.n1)+ cdbl(candidat.n2)+ cdbl(candidat.n3)+ cdbl(candidat.n4)+ cdbl(candidat.n5)+ cdbl(candidat.n6)+ cdbl(candidat.n7)+cdbl(candidat.[2n1])+ cdbl(candidat.[2n2])+ cdbl(candidat.[2n3])+ cdbl(candidat.[2n4])+ cdbl(candidat.[2n5])+ cdbl(candidat.[2n6])+ cdbl(candidat.[2n7])"
            enreg = OleDbCommand1.ExecuteNonQuery
            OleDbConnection1.Close()
            ToolStripLabel1.Text = CStr(enreg) & " candidats traités"
        Catch ex As Exception

            ' Any failure, including a connection error, shows this single message and closes the
            ' connection.
            ToolStripLabel1.Text = "Code sql incorrect.."
            OleDbConnection1.Close()
        End Try
    End Sub

    Private Sub Total2TextBox_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Total2TextBox.Enter

        CandidatTableAdapter.Connection.ConnectionString = cnn
        Try

            ' Entering this box commits and saves the current record, which is how an absent
            ' candidate's state gets persisted.
            Me.Validate()
            Me.CandidatBindingSource.EndEdit()
            Me.CandidatTableAdapter.Update(Me.ModelDataSet.candidat)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Synemex XP.NET" & String.Format(" version {0}", My.Application.Info.Version.ToString), MessageBoxButtons.OK,
           MessageBoxIcon.Information)
            ' When the save fails, type-2 mode refills the range from the database, discarding the
            ' rejected edits. The position index is then restored so the user stays at the same
            ' row number.
            Dim pos = CandidatBindingSource.Position
            If type_examen = 2 Then
                Dim code As String
                code = choix_option.Text
                If code = "-" Then code = "%"
                Me.CandidatTableAdapter.FillBy7(Me.ModelDataSet.candidat, CInt(Me.debut.Text), CInt(Me.fin.Text))
            End If
            Me.CandidatBindingSource.Position = pos
        End Try
    End Sub

    Private Sub arabe_CheckBox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Validate pushes the focused control's pending value into its binding.
        Me.Validate()
    End Sub
End Class
