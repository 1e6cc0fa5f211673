' Drives a settings form that loads exam tables from Jet databases into ModelDataSet, lets the
' user edit them in bound grids and boxes, and writes some values back with direct SQL.
' ChargerToolStripMenuItem_Click points each table adapter at its file, either the shared cnn
' string or a log.ana or route.ana path built from _route, then fills every table.
' ToolStripButton2 and mjour both go through it again to reload. mjour writes the exam name _db
' and the year an to several tables through OleDbConnection1 and OleDbCommand1, which
' bnt_rjury_Click also uses, so each of them opens and closes that connection itself.
' format_entete copies subject names and coefficients from the written and oral grids into the
' entete and mon_coef arrays and then into the header text boxes.
Imports System.Data.OleDb

Partial Public Class F_parametres
    Inherits Form


    ''' <summary>
    ''' Repoints the table adapters and fills every table of ModelDataSet in an order that later
    ''' steps depend on. Any failure inside the Try stops the remaining fills and shows the message,
    ''' and the save item is then left as it was.
    ''' </summary>
    Private Sub ChargerToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ChargerToolStripMenuItem.Click
        ToolStripLabel1.Text = "Chargement en cours..."
        ' Refresh repaints now, so the status text appears before the blocking fills start.
        Me.Refresh()
        ' Only a route equal to "C:" (any case) is opened as a local drive. Anything else,
        ' including another drive letter, is treated as a server name and prefixed with \\. For
        ' example, "SRV1" gives \\SRV1\zalsatec silver\model\log.ana.
        Select Case _route.ToUpper()
            Case "C:"

                ' The section, txt_sql, langues, candidature and autre tables are read from
                ' log.ana, and utilisateur from route.ana with its own password. The other
                ' adapters use cnn instead.
                SectionTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + _route + "\zalsatec silver\model\log.ana;Persist Security Info=True;Jet OLEDB:Database Password=<log_password>"
                Txt_sqlTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + _route + "\zalsatec silver\model\log.ana;Persist Security Info=True;Jet OLEDB:Database Password=<log_password>"
                LanguesTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + _route + "\zalsatec silver\model\log.ana;Persist Security Info=True;Jet OLEDB:Database Password=<log_password>"
                CandidatureTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + _route + "\zalsatec silver\model\log.ana;Persist Security Info=True;Jet OLEDB:Database Password=<log_password>"
                AutreTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + _route + "\zalsatec silver\model\log.ana;Persist Security Info=True;Jet OLEDB:Database Password=<log_password>"
                UtilisateurTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + _route + "\zalsatec silver\model\route.ana;Persist Security Info=True;Jet OLEDB:Database Password=<route_password>"
            Case Else
                ' These are the same six files as in the local branch, reached as a share on the
                ' machine named by _route.
                SectionTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=\\" + _route + "\zalsatec silver\model\log.ana;Persist Security Info=True;Jet OLEDB:Database Password=<log_password>"
                Txt_sqlTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=\\" + _route + "\zalsatec silver\model\log.ana;Persist Security Info=True;Jet OLEDB:Database Password=<log_password>"
                LanguesTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=\\" + _route + "\zalsatec silver\model\log.ana;Persist Security Info=True;Jet OLEDB:Database Password=<log_password>"
                CandidatureTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=\\" + _route + "\zalsatec silver\model\log.ana;Persist Security Info=True;Jet OLEDB:Database Password=<log_password>"
                AutreTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=\\" + _route + "\zalsatec silver\model\log.ana;Persist Security Info=True;Jet OLEDB:Database Password=<log_password>"
                UtilisateurTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=\\" + _route + "\zalsatec silver\model\route.ana;Persist Security Info=True;Jet OLEDB:Database Password=<route_password>"
        End Select
        Try
            ' The mes_liens, entete_note, autre_par_ep, jury, oral and ecrit adapters all take the
            ' shared cnn string, unlike the six adapters set above.
            Mes_liensTableAdapter.Connection.ConnectionString = cnn
            Mes_liensTableAdapter.Fill(ModelDataSet.mes_liens)

            OleDbConnection1.ConnectionString = cnn
            Entete_noteTableAdapter.Connection.ConnectionString = cnn
            Entete_noteTableAdapter.Fill(ModelDataSet.entete_note)

            ' An empty entete_note table gets one row through ajouter_examen for the current exam
            ' _db, and is filled again so the binding source sees that row.
            If Entete_noteBindingSource.Count < 1 Then
                Entete_noteTableAdapter.ajouter_examen(_db)
                Entete_noteTableAdapter.Fill(ModelDataSet.entete_note)
            End If

            SectionTableAdapter.Fill(ModelDataSet.section)

            Txt_sqlTableAdapter.Fill(ModelDataSet.txt_sql)

            LanguesTableAdapter.Fill(ModelDataSet.langues)

            CandidatureTableAdapter.Fill(ModelDataSet.candidature)

            Autre_par_epTableAdapter.Connection.ConnectionString = cnn
            Autre_par_epTableAdapter.Fill(ModelDataSet.autre_par_ep)
            ' autre_par_ep must end up with exactly one row. With zero rows, or with two or more,
            ' supprimer runs, the table is filled again and a new row is started holding the exam
            ' name in upper case and the year an. That row stays only in the dataset until mjour
            ' saves it with Update.
            If Autre_par_epBindingSource.Count < 1 Or Autre_par_epBindingSource.Count > 1 Then
                Autre_par_epTableAdapter.supprimer()

                Autre_par_epTableAdapter.Fill(ModelDataSet.autre_par_ep)

                Autre_par_epBindingSource.AddNew()
                ' Under Mono the grid does not move to the row AddNew makes: it is put on it.
                Autre_par_epDataGridView.CurrentCell = Autre_par_epDataGridView.Rows(Autre_par_epDataGridView.Rows.Count - 1).Cells(0)

                Autre_par_epDataGridView.CurrentRow.Cells(0).Value = UCase(_db)
                Autre_par_epDataGridView.CurrentRow.Cells(1).Value = an
            End If

            JuryTableAdapter.Connection.ConnectionString = cnn
            JuryTableAdapter.Fill(ModelDataSet.jury)

            AutreTableAdapter.Fill(ModelDataSet.autre)

            OralTableAdapter.Connection.ConnectionString = cnn
            OralTableAdapter.Fill(ModelDataSet.oral)


            EcritTableAdapter.Connection.ConnectionString = cnn
            EcritTableAdapter.Fill(ModelDataSet.ecrit)

            ' Saving becomes possible only once every fill above has succeeded.
            EnregistrerToolStripMenuItem.Enabled = True

            ToolStripLabel1.Text = "Prêt"

            Try
                ' Errors from a missing or unreadable image are swallowed here, so they cannot
                ' reach the outer Catch and skip the utilisateur fill below.
                If chemin_login <> vbNullString Then image_login.BackgroundImage = Image.FromFile(chemin_login)

            Catch ex As Exception
            End Try

            ' FillBy loads only the rows that match id_user, unlike the plain Fill calls above.
            UtilisateurTableAdapter.FillBy(ModelDataSet.utilisateur,
                                           id_user)

        Catch ex As Exception

            ' The dialog title carries the application version read from the assembly.
            MessageBox.Show(ex.Message, "Synemex XP.NET" & String.Format(" version {0}", My.Application.Info.Version.ToString), MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try

    End Sub

    Private Sub EnregistrerToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles EnregistrerToolStripMenuItem.Click
        ' Save from the menu runs the same handler as the ecrit navigator's save button.
        EcritBindingNavigatorSaveItem_Click(sender, e)
    End Sub


    ''' <summary>
    ''' Moving in any of the bound lists resets the status text, which clears messages such as the
    ''' count written by mjour.
    ''' </summary>
    Private Sub Autre_par_epBindingSource_PositionChanged(sender As Object, e As EventArgs) Handles Autre_par_epBindingSource.PositionChanged

        ToolStripLabel1.Text = "Prêt"

    End Sub

    Private Sub AutreBindingSource_PositionChanged(sender As Object, e As EventArgs) Handles AutreBindingSource.PositionChanged

        ToolStripLabel1.Text = "Prêt"

    End Sub

    Private Sub CandidatureBindingSource_PositionChanged(sender As Object, e As EventArgs) Handles CandidatureBindingSource.PositionChanged

        ToolStripLabel1.Text = "Prêt"

    End Sub

    Private Sub EcritBindingSource_PositionChanged(sender As Object, e As EventArgs) Handles EcritBindingSource.PositionChanged

        ToolStripLabel1.Text = "Prêt"

    End Sub

    Private Sub LanguesBindingSource_PositionChanged(sender As Object, e As EventArgs) Handles LanguesBindingSource.PositionChanged

        ToolStripLabel1.Text = "Prêt"

    End Sub

    Private Sub OralBindingSource_PositionChanged(sender As Object, e As EventArgs) Handles OralBindingSource.PositionChanged

        ToolStripLabel1.Text = "Prêt"

    End Sub

    Private Sub SectionBindingSource_PositionChanged(sender As Object, e As EventArgs) Handles SectionBindingSource.PositionChanged

        ToolStripLabel1.Text = "Prêt"

    End Sub

    Private Sub Txt_sqlBindingSource_PositionChanged(sender As Object, e As EventArgs) Handles Txt_sqlBindingSource.PositionChanged

        ToolStripLabel1.Text = "Prêt"

    End Sub

    ''' <summary>
    ''' The form passes FERMER to suivi on closing, and ToolStripButton2 passes AFFICHER the same
    ''' way.
    ''' </summary>
    Private Sub F_parametres_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        suivi("FERMER")
    End Sub

    Private Sub parametres_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Only the exact upper-case value BFEM renames this column. The same text in other cases
        ' does not match.
        If _db = "BFEM" Then
            DataGridViewTextBoxColumn5.HeaderText = "2eme Groupe"
        End If

        If mode_curriculum Then
            EcritDataGridView.Columns(0).HeaderText = "Examen"
            OralDataGridView.Columns(0).HeaderText = "Bilan"
            OralDataGridView.Columns(1).Visible = False

        End If

        ' Under Mono a path bound as an image throws, where Windows shows no image.
        image_login.DataBindings("Image").ControlUpdateMode = ControlUpdateMode.Never
        ' Under Mono Validate does nothing, so the header boxes and the colour, filled by code, reach
        ' their rows as they change.
        For Each b As Binding In Entete_noteBindingSource.CurrencyManager.Bindings
            b.DataSourceUpdateMode = DataSourceUpdateMode.OnPropertyChanged
        Next
        CouleurTextBox.DataBindings("Text").DataSourceUpdateMode = DataSourceUpdateMode.OnPropertyChanged
        ' The grids are passed to suivre_grille and the whole form to ecrire_grilles only after
        ' the binding modes above are set.
        suivre_grille(ef_DataGridView)
        suivre_grille(CandidatureDataGridView)
        suivre_grille(jury_DataGridView)
        suivre_grille(OralDataGridView)
        suivre_grille(EcritDataGridView)
        ecrire_grilles(Me)
        Me.Refresh()

    End Sub

    ''' <summary>
    ''' Rebuilds the header row. entete_note goes through supprimer and ajouter_examen, then the
    ''' written grid fills slots 0 to 14 of entete and mon_coef and the oral grid fills slots 15 to
    ''' 29. Slots beyond a grid's row count keep their earlier values. A 16th written row would land
    ''' in slot 15, which the oral loop then overwrites.
    ''' </summary>
    Private Sub format_entete()
        Dim id As Object

        Entete_noteTableAdapter.supprimer()

        'Creer enregistrement
        Entete_noteTableAdapter.ajouter_examen(_db)

        EcritBindingSource.MoveFirst()
        ' Under Mono a bound box shows a change made in the grid only once the row moves: it is read again.
        EcritBindingSource.ResetBindings(False)
        ' Setting Position makes the bound boxes MatiereTextBox_ecrit and Coef_ecritTextBox show
        ' row id, and reading those boxes is how each row's values are collected.
        For id = 0 To EcritBindingSource.Count - 1 Step 1
            EcritBindingSource.Position = id
            entete(id) = MatiereTextBox_ecrit.Text
            mon_coef(id) = Coef_ecritTextBox.Text
        Next

        OralBindingSource.MoveFirst()
        ' Under Mono a bound box shows a change made in the grid only once the row moves: it is read again.
        OralBindingSource.ResetBindings(False)
        For id = 0 To OralBindingSource.Count - 1 Step 1
            OralBindingSource.Position = id
            ' Oral rows are offset by 15: oral row 0 goes to slot 15 and row 14 goes to slot 29.
            entete(id + 15) = MatiereTextBox_oral.Text
            mon_coef(id + 15) = Coef_oralTextBox.Text
        Next

        ' Load set these boxes' bindings to OnPropertyChanged, so after this refill each
        ' assignment below goes straight into the current entete_note row.
        Entete_noteTableAdapter.Fill(ModelDataSet.entete_note)
        With Entete_noteBindingSource
            E1TextBox.Text = entete(0)
            E2TextBox.Text = entete(1)
            E3TextBox.Text = entete(2)
            E4TextBox.Text = entete(3)
            E5TextBox.Text = entete(4)
            E6TextBox.Text = entete(5)
            E7TextBox.Text = entete(6)
            E8TextBox.Text = entete(7)
            E9TextBox.Text = entete(8)
            E10TextBox.Text = entete(9)

            E11TextBox.Text = entete(10)
            E12TextBox.Text = entete(11)
            E13TextBox.Text = entete(12)
            E14TextBox.Text = entete(13)
            E15TextBox.Text = entete(14)
            E16TextBox.Text = entete(15)
            E17TextBox.Text = entete(16)
            E18TextBox.Text = entete(17)
            E19TextBox.Text = entete(18)
            E20TextBox.Text = entete(19)
            E21TextBox.Text = entete(20)
            E22TextBox.Text = entete(21)
            E23TextBox.Text = entete(22)
            E24TextBox.Text = entete(23)
            E25TextBox.Text = entete(24)
            E26TextBox.Text = entete(25)
            E27TextBox.Text = entete(26)
            E28TextBox.Text = entete(27)
            E29TextBox.Text = entete(28)
            E30TextBox.Text = entete(29)
            C1TextBox.Text = mon_coef(0)
            C2TextBox.Text = mon_coef(1)
            C3TextBox.Text = mon_coef(2)
            C4TextBox.Text = mon_coef(3)
            C5TextBox.Text = mon_coef(4)
            C6TextBox.Text = mon_coef(5)
            C7TextBox.Text = mon_coef(6)
            C8TextBox.Text = mon_coef(7)
            C9TextBox.Text = mon_coef(8)
            C10TextBox.Text = mon_coef(9)

            C11TextBox.Text = mon_coef(10)
            C12TextBox.Text = mon_coef(11)
            C13TextBox.Text = mon_coef(12)
            C14TextBox.Text = mon_coef(13)
            C15TextBox.Text = mon_coef(14)
            C16TextBox.Text = mon_coef(15)
            C17TextBox.Text = mon_coef(16)
            C18TextBox.Text = mon_coef(17)
            C19TextBox.Text = mon_coef(18)
            C20TextBox.Text = mon_coef(19)
            C21TextBox.Text = mon_coef(20)
            C22TextBox.Text = mon_coef(21)
            C23TextBox.Text = mon_coef(22)
            C24TextBox.Text = mon_coef(23)
            C25TextBox.Text = mon_coef(24)
            C26TextBox.Text = mon_coef(25)
            C27TextBox.Text = mon_coef(26)
            C28TextBox.Text = mon_coef(27)
            C29TextBox.Text = mon_coef(28)
            C30TextBox.Text = mon_coef(29)

        End With

    End Sub

    ''' <summary>
    ''' Reloads every table, then passes AFFICHER to suivi. mjour ends by clicking this button so
    ''' that its writes are read back.
    ''' </summary>
    Private Sub ToolStripButton2_Click(sender As Object, e As EventArgs) Handles ToolStripButton2.Click
        ChargerToolStripMenuItem_Click(sender, e)

        suivi("AFFICHER")

    End Sub

    ''' <summary>
    ''' Writes the exam settings with direct SQL, then saves the autre_par_ep row and reloads
    ''' everything. All statements share one command object, so its parameters carry over from one
    ''' statement to the next unless they are cleared.
    ''' </summary>
    Private Sub mjour()

        Try

            ToolStripLabel1.Text = "Modification en cours..."
            Me.Refresh()

            Dim m As Integer
            Dim k As Integer

            OleDbConnection1.ConnectionString = cnn

            OleDbConnection1.Open()

            OleDbCommand1.CommandType = CommandType.Text

            ' Rows of candidat with no diplome are set to the text NON before the other updates
            ' run.
            OleDbCommand1.CommandText = "UPDATE candidat SET diplome=" & "'" & "NON" & "'" & " where diplome is Null"
            OleDbCommand1.ExecuteNonQuery()
            OleDbCommand1.Parameters.Clear()
            OleDbCommand1.CommandText = "UPDATE entete_note Set examen=?"
            ' If(_db, "") sends an empty string when _db is Nothing.
            OleDbCommand1.Parameters.AddWithValue("@examen", If(_db, ""))


            ' m is overwritten by the centre update below, so only that count reaches the status
            ' text.
            m = OleDbCommand1.ExecuteNonQuery()

            If Autre_par_epDataGridView.CurrentRow.Cells(0).FormattedValue <> "" Then
                OleDbCommand1.CommandText = "UPDATE centre SET examen=?"
            Else
                OleDbCommand1.CommandText = "UPDATE centre SET examen=?"
            End If

            ' No Parameters.Clear comes before this statement, so its single ? is bound to the
            ' @examen value added for entete_note.
            m = OleDbCommand1.ExecuteNonQuery()


            OleDbCommand1.Parameters.Clear()
            OleDbCommand1.CommandText = "UPDATE centre SET annee=?"
            ' The year is sent as text through CStr.
            OleDbCommand1.Parameters.AddWithValue("@annee", CStr(an))
            k = OleDbCommand1.ExecuteNonQuery()


            Me.Refresh()
            ' Shows the examen and annee counts for centre. For example, it reads 12/12 centres
            ' modifiés when both updates touch twelve rows.
            ToolStripLabel1.Text = m & "/" & k & " centres modifiés"

            OleDbCommand1.Parameters.Clear()
            OleDbCommand1.CommandText = "UPDATE diplome SET examen=?"
            OleDbCommand1.Parameters.AddWithValue("@examen", If(_db, ""))
            m = OleDbCommand1.ExecuteNonQuery()
            ' Clearing here means the next use of OleDbCommand1 starts with no parameters.
            OleDbCommand1.Parameters.Clear()

            OleDbConnection1.Close()

            ' Validate and EndEdit commit grid edits to the autre_par_ep row, including a row
            ' started by AddNew during loading, before Update writes it.
            Me.Validate()
            Autre_par_epBindingSource.EndEdit()

            Autre_par_epTableAdapter.Update(ModelDataSet.autre_par_ep)
            ' PerformClick reloads every table and passes AFFICHER to suivi, so the grids show
            ' what was just written.
            ToolStripButton2.PerformClick()

        Catch ex As Exception
            ' Closing the connection and clearing the parameters keeps the shared connection and
            ' command usable after a failed statement.
            OleDbConnection1.Close()
            OleDbCommand1.Parameters.Clear()
            MessageBox.Show(ex.Message, "Synemex XP.NET" & String.Format(" version {0}", My.Application.Info.Version.ToString), MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    Private Sub Autre_par_epDataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles Autre_par_epDataGridView.CellContentClick
        ' Column 7 of the autre_par_ep grid acts as the button that saves the exam settings.
        If e.ColumnIndex = 7 Then
            mjour()
        End If

    End Sub

    ''' <summary>
    ''' Colour codes are empty for the standard colour and 2 to 9 for the named ones. Load set
    ''' CouleurTextBox's binding to OnPropertyChanged, so the code goes into the row at once, while
    ''' the label shows its name.
    ''' </summary>
    Private Sub couleur1_Click(sender As Object, e As EventArgs) Handles couleur1.Click
        CouleurTextBox.Text = ""
        Label_couleur.Text = "Standard"
    End Sub

    Private Sub couleur2_Click(sender As Object, e As EventArgs) Handles couleur2.Click
        CouleurTextBox.Text = 2
        Label_couleur.Text = "Rose"
    End Sub

    Private Sub couleur3_Click(sender As Object, e As EventArgs) Handles couleur3.Click
        CouleurTextBox.Text = 3
        Label_couleur.Text = "Rouge"
    End Sub

    Private Sub couleur4_Click(sender As Object, e As EventArgs) Handles couleur4.Click
        CouleurTextBox.Text = 4
        Label_couleur.Text = "Noir"
    End Sub

    Private Sub couleur5_Click(sender As Object, e As EventArgs) Handles couleur5.Click
        CouleurTextBox.Text = 5
        Label_couleur.Text = "Cyan sombre"
    End Sub

    Private Sub couleur6_Click(sender As Object, e As EventArgs) Handles couleur6.Click
        CouleurTextBox.Text = 6
        Label_couleur.Text = "Orange"
    End Sub

    Private Sub couleur7_Click(sender As Object, e As EventArgs) Handles couleur7.Click
        CouleurTextBox.Text = 7
        Label_couleur.Text = "Bleu"
    End Sub

    Private Sub couleur8_Click(sender As Object, e As EventArgs) Handles couleur8.Click
        CouleurTextBox.Text = 8
        Label_couleur.Text = "Bleu gris"
    End Sub

    Private Sub couleur9_Click(sender As Object, e As EventArgs) Handles couleur9.Click
        CouleurTextBox.Text = 9
        Label_couleur.Text = "Gris"
    End Sub


    Private Sub F_parametres_Resize(sender As Object, e As EventArgs) Handles Me.Resize
        ' Each resize of this form sets F_interface to maximised.
        F_interface.WindowState = FormWindowState.Maximized
    End Sub

    Private Sub image_login_Click(sender As Object, e As EventArgs) Handles image_login.Click
        Try
            ' Setting ImageLocation loads the chosen picture. Any error, such as an unreadable
            ' file, is ignored.
            If OpenFileDialog_choix.ShowDialog() = DialogResult.OK Then image_login.ImageLocation = OpenFileDialog_choix.FileName

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Column 2 of the written grid is unlocked only when the typed text is the admin code twice
    ''' joined by @. For example, code ab needs ab@ab. An empty code_admin never unlocks it.
    ''' </summary>
    Private Sub mon_code_TextChanged(sender As Object, e As EventArgs) Handles mon_code.TextChanged

        If code_admin <> vbNullString Then

            If mon_code.Text = code_admin & "@" & code_admin Then
                EcritDataGridView.Columns(2).ReadOnly = False
                Panel_code.Visible = False
            End If

        End If

    End Sub

    ''' <summary>
    ''' Shows the code panel with an empty box that has the focus, so each attempt starts from
    ''' nothing.
    ''' </summary>
    Private Sub ParamétrerLaSaisieToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ParamétrerLaSaisieToolStripMenuItem.Click
        Panel_code.Visible = True
        mon_code.Text = ""
        mon_code.Select()
    End Sub

    Private Sub fermer_code_Click(sender As Object, e As EventArgs) Handles fermer_code.Click
        Panel_code.Visible = False
    End Sub

    ''' <summary>
    ''' In these grids a fixed column works as an add button: column 2 for languages, oral and
    ''' candidature, and column 1 in ef_DataGridView, which adds to LanguesBindingSource.
    ''' </summary>
    Private Sub LanguesDataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles LanguesDataGridView.CellContentClick
        If e.ColumnIndex = 2 Then LanguesBindingSource.AddNew()
    End Sub

    Private Sub OralDataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles OralDataGridView.CellContentClick

        If e.ColumnIndex = 2 Then OralBindingSource.AddNew()
    End Sub

    ''' <summary>
    ''' Column 2 flips the row's flag only after mon_code has unlocked it. x_saisie.Text holds the
    ''' current flag: empty or N becomes O, O becomes N, and any other text is left unchanged,
    ''' although the table is still saved.
    ''' </summary>
    Private Sub EcritDataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles EcritDataGridView.CellContentClick

        If e.ColumnIndex = 2 And Not EcritDataGridView.Columns(2).ReadOnly Then

            Select Case x_saisie.Text
                Case ""
                    EcritDataGridView.CurrentRow.Cells(2).Value = "O"
                Case "N"
                    EcritDataGridView.CurrentRow.Cells(2).Value = "O"
                Case "O"
                    EcritDataGridView.CurrentRow.Cells(2).Value = "N"
            End Select
            ' Validate and EndEdit commit the new flag to its row before Update writes the ecrit
            ' table.
            Me.Validate()
            EcritBindingSource.EndEdit()
            EcritTableAdapter.Update(ModelDataSet.ecrit)

        End If

        ' Column 3 adds a written row whose flag starts as N.
        If e.ColumnIndex = 3 Then
            EcritBindingSource.AddNew()
            ' Under Mono the grid does not move to the row AddNew makes: it is put on it.
            EcritDataGridView.CurrentCell = EcritDataGridView.Rows(EcritDataGridView.Rows.Count - 1).Cells(0)
            EcritDataGridView.CurrentRow.Cells(2).Value = "N"
        End If

    End Sub

    Private Sub CandidatureDataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles CandidatureDataGridView.CellContentClick
        If e.ColumnIndex = 2 Then CandidatureBindingSource.AddNew()
    End Sub

    Private Sub AutreDataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles ef_DataGridView.CellContentClick
        If e.ColumnIndex = 1 Then LanguesBindingSource.AddNew()
    End Sub

    ''' <summary>
    ''' Enforces the flag rule on the current written row: O is kept only on the row at index 5
    ''' whose subject contains EPS, and every other row is set to N. For example, O on index 5 named
    ''' Philosophie becomes N, while O on index 5 named EPS stays O. Any error leaves the cell as it
    ''' is.
    ''' </summary>
    Private Sub eps()
        Try

            If EcritDataGridView.CurrentRow.Cells(2).Value = "O" And EcritDataGridView.CurrentRow.Index = 5 Then
                If EcritDataGridView.CurrentRow.Cells(0).Value.ToString.Contains("EPS") = False Then
                    EcritDataGridView.CurrentRow.Cells(2).Value = "N"
                End If
            Else
                EcritDataGridView.CurrentRow.Cells(2).Value = "N"
            End If

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' The rule is checked each time a cell of the written grid loses focus.
    ''' </summary>
    Private Sub EcritDataGridView_CellLeave(sender As Object, e As DataGridViewCellEventArgs) Handles EcritDataGridView.CellLeave
        eps()
    End Sub

    ''' <summary>
    ''' Rebuilds jury from the jury values found in candidat, then reloads it. Open sits outside the
    ''' Try, so a failure to connect is not caught here. A failing statement closes the connection
    ''' and is otherwise ignored.
    ''' </summary>
    Private Sub bnt_rjury_Click(sender As Object, e As EventArgs) Handles bnt_rjury.Click

        Dim m As Integer = 0

        OleDbConnection1.ConnectionString = cnn
        OleDbConnection1.Open()
        OleDbCommand1.CommandType = CommandType.Text
        Try


            OleDbCommand1.CommandText = "DELETE from jury"
            m = OleDbCommand1.ExecuteNonQuery()

            ' GROUP BY gives one row for each distinct candidat.jury value, and candidates with no
            ' jury share a single row.
            OleDbCommand1.CommandText = "INSERT INTO jury ( nom_jury ) SELECT candidat.jury FROM candidat 
        GROUP BY candidat.jury"


            m = OleDbCommand1.ExecuteNonQuery()
            OleDbConnection1.Close()

        Catch ex As Exception
            OleDbConnection1.Close()
        End Try
        JuryTableAdapter.Fill(ModelDataSet.jury)
    End Sub

    Private Sub jury_DataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles jury_DataGridView.CellContentClick
        If e.ColumnIndex = 1 Then JuryBindingSource.AddNew()
        ' numCentre is written into the current row whichever column was clicked, not only after
        ' AddNew.
        jury_DataGridView.CurrentRow.Cells(2).Value = numCentre
    End Sub
End Class
