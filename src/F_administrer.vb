''' <summary>
''' Manages users, their levels and the exams each user may open, and creates a yearly exam archive
''' file by copying a model file. On load it fills the exam list, the exams, the years and r_ia, and
''' sets up grid handlers for Mono; the user and level tables are filled only by actualiser or once
''' mon_code_TextChanged accepts the admin code. Before each database call an adapter is pointed at
''' route.ana or log.ana, on the local drive when _route is "C:" and otherwise as a \\ share path.
''' Edits stay in ModelDataSet until a save writes them back, and suivi logs each action to log.ana.
''' </summary>
Public Class F_administrer

    ''' <summary>
    ''' Closes the pending edit of every bound source, then writes levels, exams and users through
    ''' adapters pointed at route.ana. A failure anywhere stops the remaining steps and is shown in
    ''' a message box; the status label returns to Prêt in both cases.
    ''' </summary>
    Private Sub UtilisateurBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UtilisateurBindingNavigatorSaveItem.Click
        Me.ToolStripLabel1.Text = "Enregistrement en cours..."
        Me.ToolStripLabel1.Owner.Refresh()
        Try
            ' Validate pushes the focused control's value into its row first, so EndEdit on each
            ' source commits the value just typed and the updates below include it.
            Me.Validate()
            Me.UserlevelBindingSource.EndEdit()
            Me.Mes_liensBindingSource.EndEdit()
            Me.ExamenBindingSource.EndEdit()
            Me.CheminBindingSource.EndEdit()
            Me.UtilisateurBindingSource.EndEdit()

            ' _route is compared without regard to case, so "c:" also counts as local; any other
            ' value gets a \\ prefix, e.g. a route SRV gives \\SRV\…\model\route.ana.
            Select Case _route.ToUpper
                Case "C:"
                    Me.UserlevelTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & _route & "\zalsatec silver\model\route.ana;Persist Security Info=True;Jet OLEDB:Database Password=ROUTE_DB_PASSWORD"
                    Me.ExamenTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & _route & "\zalsatec silver\model\route.ana;Persist Security Info=True;Jet OLEDB:Database Password=ROUTE_DB_PASSWORD"
                    Me.UtilisateurTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & _route & "\zalsatec silver\model\route.ana;Persist Security Info=True;Jet OLEDB:Database Password=ROUTE_DB_PASSWORD"

                Case Else
                    Me.UserlevelTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=\\" & _route & "\zalsatec silver\model\route.ana;Persist Security Info=True;Jet OLEDB:Database Password=ROUTE_DB_PASSWORD"
                    Me.ExamenTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=\\" & _route & "\zalsatec silver\model\route.ana;Persist Security Info=True;Jet OLEDB:Database Password=ROUTE_DB_PASSWORD"
                    Me.UtilisateurTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=\\" & _route & "\zalsatec silver\model\route.ana;Persist Security Info=True;Jet OLEDB:Database Password=ROUTE_DB_PASSWORD"

            End Select

            ' Levels are written first, then exams, then users; if one Update throws, the tables
            ' after it keep their pending changes until the next save.
            Me.UserlevelTableAdapter.Update(Me.ModelDataSet.userlevel)
            Me.ExamenTableAdapter.Update(Me.ModelDataSet.examen)
            Me.UtilisateurTableAdapter.Update(Me.ModelDataSet.utilisateur)
            ' The exams are read again with the keys the file gave the new ones.
            Me.ExamenTableAdapter.Fill(Me.ModelDataSet.examen)
            ' Reached only when every update succeeded, since an exception jumps straight to the
            ' Catch and nothing is logged.
            suivi("ENREGISTRER")
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Synemex XP.NET" & String.Format(" version {0}", My.Application.Info.Version.ToString()), MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        Me.ToolStripLabel1.Text = "Prêt"
        Me.ToolStripLabel1.Owner.Refresh()
    End Sub

    Private Sub UtilisateurBindingSource_PositionChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.ToolStripLabel1.Text = "Prêt"
    End Sub

    ''' <summary>
    ''' The menu entry reuses the toolbar save button, so both run the same commit, update and log
    ''' sequence.
    ''' </summary>
    Private Sub ErToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ErToolStripMenuItem.Click
        Me.Refresh()
        UtilisateurBindingNavigatorSaveItem.PerformClick()
    End Sub

    Private Sub SuivantToolStripMenuItem_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        BindingNavigatorMoveNextItem.PerformClick()
    End Sub

    Private Sub PrécédentToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        BindingNavigatorMovePreviousItem.PerformClick()
    End Sub

    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        UtilisateurBindingNavigatorSaveItem.PerformClick()
    End Sub
    ''' <summary>
    ''' suivi catches its own exceptions, so a logging failure cannot stop the form from closing.
    ''' </summary>
    Private Sub F_administrer_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        suivi("FERMER")
    End Sub


    ''' <summary>
    ''' Fills only the tables that are needed before any admin code is given, then fills the year
    ''' list and installs the grid workarounds.
    ''' </summary>
    Private Sub administrer_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.ToolStripLabel1.Text = "Chargement en cours..."
        Me.ToolStripLabel1.Owner.Refresh()
        ' Only the exam list (log.ana) and the exams (route.ana) are pointed by route here; r_ia
        ' and annee use the shared cnn string.
        Select Case _route.ToUpper

            Case "C:"

                Me.Liste_examenTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & _route & "\zalsatec silver\model\log.ana;Persist Security Info=True;Jet OLEDB:Database Password=LOG_DB_PASSWORD"
                Me.ExamenTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & _route & "\zalsatec silver\model\route.ana;Persist Security Info=True;Jet OLEDB:Database Password=ROUTE_DB_PASSWORD"


            Case Else
                Me.Liste_examenTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=\\" & _route & "\zalsatec silver\model\log.ana;Persist Security Info=True;Jet OLEDB:Database Password=LOG_DB_PASSWORD"
                Me.ExamenTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=\\" & _route & "\zalsatec silver\model\route.ana;Persist Security Info=True;Jet OLEDB:Database Password=ROUTE_DB_PASSWORD"

        End Select

        Me.Liste_examenTableAdapter.Fill(Me.ModelDataSet.liste_examen)
        Me.ExamenTableAdapter.Fill(Me.ModelDataSet.examen)
        Me.R_iaTableAdapter.Connection.ConnectionString = cnn
        Me.R_iaTableAdapter.Fill(Me.ModelDataSet.r_ia)
        Me.AnneeTableAdapter.Connection.ConnectionString = cnn
        Me.AnneeTableAdapter.Fill(Me.ModelDataSet.annee)
        ' The year source is rewound so the loop below starts from the first year row.
        Me.AnneeBindingSource.MoveFirst()

        Me.combo_annee.Items.Clear()
        Dim annee As Integer

        ' annee_Label follows AnneeBindingSource, so each Position change exposes one year's text,
        ' e.g. three year rows give three combo items in the source's order; afterwards the source
        ' is left on the last year.
        For annee = 0 To AnneeBindingSource.Count - 1
            AnneeBindingSource.Position = annee
            combo_annee.Items.Add(annee_Label.Text)
        Next

        ' Under Mono a path bound as an image throws, where Windows shows no image.
        image_login.DataBindings("Image").ControlUpdateMode = ControlUpdateMode.Never
        ' Under Mono a grid that may add rows adds an empty row to its list as soon as the list
        ' fills, and the level list beside the user shares that list: rows are added to the levels
        ' only while their grid is shown.
        level_DataGridView.AllowUserToAddRows = False
        ' Under Mono the grid's new line adds a row only once and stays on it: a level is added to
        ' the list as soon as its number is given, the line the grid leaves for it is dropped, and
        ' the next new line adds a row again. A row added below the last level is given a new line
        ' at once, so the grid does not add a second row over it.
        AddHandler level_DataGridView.CellValueChanged,
            Sub(o, a)
                ' Acts only on an edit of the first column (the level number) of a row that is
                ' still new; EndEdit commits that row to the list, and the grid is then passed to
                ' oter_lignes_vides.
                If a.ColumnIndex <> 0 OrElse TryCast(UserlevelBindingSource.Current, DataRowView)?.IsNew <> True Then Exit Sub
                UserlevelBindingSource.EndEdit()
                oter_lignes_vides(level_DataGridView)
            End Sub
        AddHandler level_DataGridView.CurrentCellChanged,
            Sub()
                ' A current row with no bound item is cancelled; when the current row is already
                ' bound but sits at NewRowIndex, switching AllowUserToAddRows off and on makes the
                ' grid build a fresh new line below it.
                Dim ligne = level_DataGridView.CurrentRow
                If ligne?.DataBoundItem Is Nothing Then
                    level_DataGridView.CancelEdit()
                ElseIf ligne.Index = level_DataGridView.NewRowIndex Then
                    level_DataGridView.AllowUserToAddRows = False
                    level_DataGridView.AllowUserToAddRows = True
                End If
            End Sub
        suivre_grille(Liste_examenDataGridView)
        suivre_grille(examen_DataGridView)
        ecrire_grilles(Me)
        ' Under Mono Validate does nothing, so a box filled by code reaches its row as it changes.
        limitationTextBox.DataBindings("Text").DataSourceUpdateMode = DataSourceUpdateMode.OnPropertyChanged
        Me.ToolStripLabel1.Text = "Prêt"
        Me.ToolStripLabel1.Owner.Refresh()
        Me.Refresh()
        ' Focus is put on mon_code so the admin code can be typed at once.
        mon_code.Select()
    End Sub


    Private Sub UtilisateurexamenBindingSource_PositionChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.ToolStripLabel1.Text = "Prêt"
    End Sub

    ''' <summary>
    ''' Reloads levels, users and exams from route.ana and shows the user grid; mes_liens and chemin
    ''' are not refilled here.
    ''' </summary>
    Private Sub actualiser_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles actualiser.Click
        Me.ToolStripLabel1.Text = "Chargement en cours..."
        Me.Refresh()
        ' Empties any admin code still typed; setting Text raises mon_code_TextChanged again.
        Me.mon_code.Text = Nothing

        Select Case _route.ToUpper

            Case "C:"
                Me.UserlevelTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & _route & "\zalsatec silver\model\route.ana;Persist Security Info=True;Jet OLEDB:Database Password=ROUTE_DB_PASSWORD"
                Me.UtilisateurTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & _route & "\zalsatec silver\model\route.ana;Persist Security Info=True;Jet OLEDB:Database Password=ROUTE_DB_PASSWORD"
                Me.ExamenTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & _route & "\zalsatec silver\model\route.ana;Persist Security Info=True;Jet OLEDB:Database Password=ROUTE_DB_PASSWORD"

            Case Else
                Me.UserlevelTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=\\" & _route & "\zalsatec silver\model\route.ana;Persist Security Info=True;Jet OLEDB:Database Password=ROUTE_DB_PASSWORD"
                Me.UtilisateurTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=\\" & _route & "\zalsatec silver\model\route.ana;Persist Security Info=True;Jet OLEDB:Database Password=ROUTE_DB_PASSWORD"
                Me.ExamenTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=\\" & _route & "\zalsatec silver\model\route.ana;Persist Security Info=True;Jet OLEDB:Database Password=ROUTE_DB_PASSWORD"

        End Select

        Me.UserlevelTableAdapter.Fill(Me.ModelDataSet.userlevel)
        Me.UtilisateurTableAdapter.Fill(Me.ModelDataSet.utilisateur)
        Me.ExamenTableAdapter.Fill(Me.ModelDataSet.examen)
        Me.UtilisateurDataGridView.Visible = True
        suivi("AFFICHER")
        Me.ToolStripLabel1.Text = "Prêt"

    End Sub

    Private Sub CopierToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.UtilisateurDataGridView.MultiSelect = True
    End Sub
    Private Sub ExamenDataGridView_CellContentDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)
        annuler()
    End Sub

    Private Sub ExamenDataGridView_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)
        annuler()
    End Sub

    Private Sub UtilisateurDataGridView_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)
        annuler()
    End Sub

    Private Sub administrer_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.LostFocus
        annuler()
    End Sub
    ''' <summary>
    ''' Empties the system clipboard; every caller here runs it from a grid edit, key press, mouse
    ''' move or a loss of focus, so copied data lasts only until the next such event.
    ''' </summary>
    Private Sub annuler()
        System.Windows.Forms.Clipboard.Clear()
    End Sub

    Private Sub ExamenDataGridView_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        annuler()
    End Sub
    Private Sub UtilisateurDataGridView_CellLeave(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)
        ' When a column after the first is left and the fourth cell (index 3) shows nothing, it
        ' takes ServeurTextBox's text; an empty string also equals Nothing in this comparison, so
        ' a blank cell is filled too.
        If e.ColumnIndex > 0 And Me.UtilisateurDataGridView.CurrentRow.Cells(3).FormattedValue = Nothing Then
            Me.UtilisateurDataGridView.CurrentRow.Cells(3).Value = ServeurTextBox.Text
        End If
    End Sub


    Private Sub UtilisateurDataGridView_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        System.Windows.Forms.Clipboard.Clear()
    End Sub

    Private Sub ExamenDataGridView_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        annuler()
    End Sub

    Private Sub UtilisateurDataGridView_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        System.Windows.Forms.Clipboard.Clear()
    End Sub

    ''' <summary>
    ''' Goes through the navigator's delete button, so BindingNavigatorDeleteItem_Click removes the
    ''' user together with the user's exams.
    ''' </summary>
    Private Sub SupprimerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SupprimerToolStripMenuItem.Click
        Me.Refresh()
        BindingNavigatorDeleteItem.PerformClick()
    End Sub

    Private Sub SupprimerToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SupprimerToolStripMenuItem1.Click
        Me.Refresh()
        ' Removes the current exam only from the source; the file changes on the next save.
        Me.ExamenBindingSource.RemoveCurrent()

    End Sub

    Private Sub ActualiserToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ActualiserToolStripMenuItem.Click
        actualiser.PerformClick()
    End Sub
    ''' <summary>
    ''' Saves only users and exams, with no level or log step; an error is written to the status
    ''' label instead of a dialog and stays there.
    ''' </summary>
    Private Sub fermer_securite_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try

            Me.ToolStripLabel1.Text = "Enregistrement en cours..."
            Me.ToolStripLabel1.Owner.Refresh()
            Me.Validate()
            Me.UtilisateurBindingSource.EndEdit()
            Me.ExamenBindingSource.EndEdit()
            Me.UtilisateurTableAdapter.Update(Me.ModelDataSet.utilisateur)
            Me.ExamenTableAdapter.Update(Me.ModelDataSet.examen)
            Me.ToolStripLabel1.Text = "Prêt"
            Me.ToolStripLabel1.Owner.Refresh()
        Catch ex As Exception
            Me.ToolStripLabel1.Text = ex.Message
            Me.ToolStripLabel1.Owner.Refresh()
        End Try
    End Sub

    Private Sub F_administrer_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        ' Any resize of this form maximises F_interface, whatever size this form itself takes.
        F_interface.WindowState = FormWindowState.Maximized
    End Sub

    Private Sub bnt_ajouter_user_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bnt_ajouter_user.Click
        Me.Refresh()
        BindingNavigatorAddNewItem.PerformClick()
    End Sub

    ''' <summary>
    ''' Compute returns the largest id among the rows held in the table, e.g. ids 1, 4 and 7 give
    ''' the new user the id 8.
    ''' </summary>
    Private Sub BindingNavigatorAddNewItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorAddNewItem.Click

        ' The key is not generated: the new user takes the next id, as CREER UTILISATEUR gives it.
        Me.UtilisateurBindingSource.AddNew()("id") = Me.ModelDataSet.utilisateur.Compute("MAX(id)", "") + 1
        ' Under Mono AddNew leaves the current row where it was: the new user is made current.
        Me.UtilisateurBindingSource.MoveLast()
        suivi("AJOUTER UN UTILISATEUR")
        Panel_user.Visible = True
        ' An ia_choisi of "%" is shown as "*" in the limitation combo; any other value is shown as
        ' it is.
        If ia_choisi = "%" Then
            Me.limitation_ComboBox.Text = "*"
        Else
            Me.limitation_ComboBox.Text = ia_choisi
        End If

    End Sub
    ''' <summary>
    ''' Saves first, then walks the exam list and, for each row whose second cell (index 1) equals
    ''' 1, calls the exam adapter's ajouter with the id in Label_id and the text of exam_Label and
    ''' type_Label.
    ''' </summary>
    Private Sub ajouter_examen()
        Me.ToolStripLabel1.Text = "Traitement en cours..."

        Me.Liste_examenBindingSource.MoveFirst()

        UtilisateurBindingNavigatorSaveItem.PerformClick()
        Me.ToolStripLabel1.Owner.Refresh()
        Dim ix As Integer

        For ix = 0 To Me.Liste_examenBindingSource.Count - 1
            ' Position is moved before the cells and labels are read, so the grid's current row
            ' and the labels show row ix.
            Liste_examenBindingSource.Position = ix
            If Liste_examenDataGridView.CurrentRow.Cells(1).Value = 1 Then
                ExamenTableAdapter.ajouter(Convert.ToInt32(Label_id.Text), exam_Label.Text, type_Label.Text)

            End If

        Next

        Me.ToolStripLabel1.Text = "Prêt"
        Me.ToolStripLabel1.Owner.Refresh()
    End Sub


    Private Sub UtilisateurDataGridView_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles UtilisateurDataGridView.CellContentClick

        ' Only the first column opens the user panel; focus moves to the first-name box.
        If e.ColumnIndex = 0 Then
            Panel_user.Visible = True
            PrenomTextBox.Select()
        End If
    End Sub

    Private Sub Liste_examenDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Liste_examenDataGridView.CellContentClick
        ' A click in the first column adds a new row to the exam list source.
        If e.ColumnIndex = 0 Then
            Liste_examenBindingSource.AddNew()
        End If
    End Sub

    ''' <summary>
    ''' The exam adapter's supprimer is called at once with the id in Label_id, while the user row
    ''' is only removed from the source and reaches the file on the next save.
    ''' </summary>
    Private Sub BindingNavigatorDeleteItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorDeleteItem.Click
        Me.ToolStripLabel1.Text = "Suppression en cours..."
        Me.ToolStripLabel1.Owner.Refresh()
        Me.ExamenTableAdapter.supprimer(Convert.ToInt32(Label_id.Text))
        Me.UtilisateurBindingSource.RemoveCurrent()
        suivi("SUPPRIMER UN UTILISATEUR")
    End Sub


    Private Sub fermer_user_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        UtilisateurBindingNavigatorSaveItem.PerformClick()
    End Sub


    ''' <summary>
    ''' Toggles on the exam list grid's visibility: the first click shows the whole list for
    ''' editing, hides the exam grid and sets the save icon; the second saves liste_examen and
    ''' switches back.
    ''' </summary>
    Private Sub bnt_parametres_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bnt_parametres.Click
        Dim _on As Boolean = True
        ' The filter set by examen_DataGridView_CellEnter is cleared so every exam can be edited.
        Me.Liste_examenBindingSource.RemoveFilter()
        suivi("PARAMETRER L'ACCES A UN EXAMEN")
        Select Case Me.Liste_examenDataGridView.Visible
            Case False
                Me.Liste_examenDataGridView.Visible = True
                Me.examen_DataGridView.Visible = False
                Me.Liste_examenDataGridView.Select()
                Me.bnt_parametres.BackgroundImage = My.Resources.enregistrer
            Case _on
                Try
                    Me.Validate()
                    Me.Liste_examenBindingSource.EndEdit()
                    Me.Liste_examenTableAdapter.Update(Me.ModelDataSet.liste_examen)

                    ' Placed after the update, so on a failure the list grid stays visible with
                    ' its edits still pending.
                    Me.Liste_examenDataGridView.Visible = False
                    Me.examen_DataGridView.Visible = True
                    Me.bnt_parametres.BackgroundImage = My.Resources.parametres1
                Catch ex As Exception
                    MessageBox.Show(ex.Message)
                End Try

        End Select
    End Sub

    Private Sub examen_DataGridView_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles examen_DataGridView.CellContentClick
        If e.ColumnIndex = 0 Then
            ExamenBindingSource.AddNew()
        End If
    End Sub


    Private Sub examen_DataGridView_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles examen_DataGridView.CellEnter
        ' Entering any column after the second narrows the exam list to the exam named in cell 1
        ' and writes choix_type's text into cell 2.
        If e.ColumnIndex > 1 Then
            Me.Liste_examenBindingSource.RemoveFilter()
            ' Quotes are doubled for the filter syntax, e.g. l'oral becomes 'l''oral'; like is
            ' given no wildcard, so the filter matches that name itself.
            Me.Liste_examenBindingSource.Filter = "examen like " & "'" & Convert.ToString(examen_DataGridView.CurrentRow.Cells(1).FormattedValue).Replace("'", "''") & "'"
            examen_DataGridView.CurrentRow.Cells(2).Value = choix_type.Text
        End If

    End Sub

    Private Sub combo_annee_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles combo_annee.Click
        ' The create button becomes usable only once the year combo has been clicked.
        bnt_creer.Enabled = True
    End Sub

    ''' <summary>
    ''' Builds the archive name as the exam text followed by the year text plus .ana, e.g. exam A
    ''' and year B give AB.ana, always under the fixed c: archives folder whatever _route is.
    ''' </summary>
    Private Sub bnt_creer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bnt_creer.Click
        Dim x As Object

        x = MsgBox("Voulez vous réellement créer " & exam_Label.Text & " ?", MsgBoxStyle.YesNo, My.Application.Info.Title)
        If x = MsgBoxResult.Yes Then
            Try
                ' Under Mono File.Exists answers False on a path written with backslashes.
                If My.Computer.FileSystem.FileExists(("c:\zalsatec silver\archives\" & exam_Label.Text & combo_annee.Text & ".ana").Replace("\", "/")) = False Then
                    ' The final False means CopyFile does not overwrite, so a file created between
                    ' the check and the copy makes it throw into the Catch.
                    My.Computer.FileSystem.CopyFile("c:\zalsatec silver\model\model.ana", "c:\zalsatec silver\archives\" & exam_Label.Text & combo_annee.Text & ".ana", False)
                    Me.ToolStripLabel1.Text = exam_Label.Text & " est créé avec succés"
                    Me.ToolStripLabel1.Owner.Refresh()
                    suivi("CREER L' " & exam_Label.Text)

                Else

                    ' An existing archive is only reported and left unchanged.
                    MessageBox.Show(exam_Label.Text & combo_annee.Text & " existe...", My.Application.Info.Title, MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If

            Catch ex As Exception
                MessageBox.Show(ex.Message, "Synemex XP.NET" & String.Format(" version {0}", My.Application.Info.Version.ToString()), MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End If
    End Sub
    Private Sub mon_code_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mon_code.TextChanged

        ' With code_admin set, every keystroke is compared with a fixed prefix followed by the
        ' current UTC minute and then hour, without padding, e.g. at 9:05 UTC the suffix is 59.
        If code_admin <> Nothing Then
            If mon_code.Text = "ADMIN_CODE_PREFIX" + Convert.ToString(Date.UtcNow.Minute) + Convert.ToString(Date.UtcNow.Hour) Then

                Me.actualiser.Visible = True
                Me.ToolStripLabel1.Text = "Chargement en cours..."
                Me.ToolStripLabel1.Owner.Refresh()
                ' Emptying the box raises this handler again; the empty text matches nothing, so
                ' the nested call does no work.
                Me.mon_code.Text = Nothing
                Me.Panel_code.Visible = False
                Select Case _route.ToUpper

                    Case "C:"
                        Me.ExamenTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & _route & "\zalsatec silver\model\route.ana;Persist Security Info=True;Jet OLEDB:Database Password=ROUTE_DB_PASSWORD"
                        Me.UtilisateurTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & _route & "\zalsatec silver\model\route.ana;Persist Security Info=True;Jet OLEDB:Database Password=ROUTE_DB_PASSWORD"
                        Me.UserlevelTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & _route & "\zalsatec silver\model\route.ana;Persist Security Info=True;Jet OLEDB:Database Password=ROUTE_DB_PASSWORD"

                    Case Else
                        Me.UtilisateurTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=\\" & _route & "\zalsatec silver\model\route.ana;Persist Security Info=True;Jet OLEDB:Database Password=ROUTE_DB_PASSWORD"
                        Me.ExamenTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=\\" & _route & "\zalsatec silver\model\route.ana;Persist Security Info=True;Jet OLEDB:Database Password=ROUTE_DB_PASSWORD"
                        Me.UserlevelTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=\\" & _route & "\zalsatec silver\model\route.ana;Persist Security Info=True;Jet OLEDB:Database Password=ROUTE_DB_PASSWORD"

                End Select
                ' chemin and mes_liens are read through the shared cnn string, unlike the
                ' route.ana tables above.
                Me.CheminTableAdapter.Connection.ConnectionString = cnn

                Me.UserlevelTableAdapter.Fill(Me.ModelDataSet.userlevel)
                Me.UtilisateurTableAdapter.Fill(Me.ModelDataSet.utilisateur)
                Me.ExamenTableAdapter.Fill(Me.ModelDataSet.examen)
                Me.UtilisateurDataGridView.Visible = True
                ' The add, delete and save buttons and the navigator are enabled only here, once
                ' the code has matched.
                BindingNavigatorAddNewItem.Enabled = True
                BindingNavigatorDeleteItem.Enabled = True
                UtilisateurBindingNavigatorSaveItem.Enabled = True
                CheminTableAdapter.Fill(Me.ModelDataSet.chemin)
                Me.Mes_liensTableAdapter.Connection.ConnectionString = cnn
                Me.Mes_liensTableAdapter.Fill(Me.ModelDataSet.mes_liens)
                Me.Panel_administrer.Visible = True
                Me.UtilisateurBindingNavigator.Enabled = True
                Me.ToolStripLabel1.Text = "Prêt"
                Me.ToolStripLabel1.Owner.Refresh()
            End If

        Else
            ' Without code_admin, any typing is refused and the box is emptied again.
            Me.ToolStripLabel1.Text = "Non autorisée..."
            Me.ToolStripLabel1.Owner.Refresh()
            ' Under Mono, Nothing given to an empty box raises TextChanged again, without end: "" does not.
            Me.mon_code.Text = ""
        End If

    End Sub

    ''' <summary>
    ''' With the OnPropertyChanged binding set at load, the chosen limitation reaches the user's row
    ''' as soon as it is copied into limitationTextBox.
    ''' </summary>
    Private Sub bnt_valider_limitation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bnt_valider_limitation.Click
        suivi("CHOISIR LA LIMITATION")
        limitationTextBox.Text = limitation_ComboBox.Text
        limitation_Panel.Visible = False
    End Sub

    Private Sub bnt_limitation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bnt_limitation.Click
        limitation_Panel.Visible = True
        limitation_ComboBox.Select()
    End Sub

    Private Sub image_login_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles image_login.Click
        Try
            ' Any exception from the dialog or from setting the image path is caught and dropped,
            ' leaving the image as it was.
            If OpenFileDialog_choix.ShowDialog() = DialogResult.OK Then image_login.ImageLocation = OpenFileDialog_choix.FileName
        Catch ex As Exception

        End Try


    End Sub


    ''' <summary>
    ''' Same toggle as bnt_parametres, driven by the grid's visibility, which follows _level: new
    ''' rows are allowed only while the level grid is shown, matching the load-time setting.
    ''' </summary>
    Private Sub bnt_level_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bnt_level.Click
        Dim _on As Boolean = True
        Select Case Me.level_DataGridView.Visible
            Case False
                Me._level.Visible = True
                Me.level_DataGridView.AllowUserToAddRows = True
                Me.bnt_level.BackgroundImage = My.Resources.enregistrer

            Case _on
                Me.Validate()
                Me.UserlevelBindingSource.EndEdit()
                ' The level table is written here with no Try, so an Update error leaves the grid
                ' shown and the button still in save mode.
                Me.UserlevelTableAdapter.Update(Me.ModelDataSet.userlevel)
                Me.level_DataGridView.AllowUserToAddRows = False
                Me._level.Visible = False
                Me.bnt_level.BackgroundImage = My.Resources.parametres1
        End Select
    End Sub
    ''' <summary>
    ''' Writes one log row to log.ana: the form's title in upper case, the action text, the UTC
    ''' time, user and _db; any exception is swallowed, so logging never interrupts the action it
    ''' follows.
    ''' </summary>
    Private Sub suivi(ByVal x As String)
        Try
            Select Case _route.ToUpper

                Case "C:"
                    Me.Log_utilisateurTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & _route & "\zalsatec silver\model\log.ana;Persist Security Info=True;Jet OLEDB:Database Password=LOG_DB_PASSWORD"

                Case Else

                    Me.Log_utilisateurTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=\\" & _route & "\zalsatec silver\model\log.ana;Persist Security Info=True;Jet OLEDB:Database Password=LOG_DB_PASSWORD"
            End Select
            Me.Log_utilisateurTableAdapter.ecrire(Me.Text.ToUpper, x, Date.UtcNow, user, _db)
        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Points the step adapter at route.ana and calls modifier with the state from etat_ComboBox
    ''' and the id from id_Label.
    ''' </summary>
    Private Sub changer_etape()
        Me.ToolStripLabel1.Text = "Changement en cours..."
        Me.ToolStripLabel1.Owner.Refresh()
        Select Case _route.ToUpper
            Case "C:"
                Me.EtapeTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & _route & "\zalsatec silver\model\route.ana;Persist Security Info=True;Jet OLEDB:Database Password=ROUTE_DB_PASSWORD"
            Case Else
                Me.EtapeTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=\\" & _route & "\zalsatec silver\model\route.ana;Persist Security Info=True;Jet OLEDB:Database Password=ROUTE_DB_PASSWORD"

        End Select
        ' Both texts are converted to Int16, so an empty or non-numeric text, or a value above
        ' 32767, throws, and nothing in this method catches it.
        Me.EtapeTableAdapter.modifier(Convert.ToInt16(etat_ComboBox.Text), Convert.ToInt16(id_Label.Text))
        Me.ToolStripLabel1.Text = "Prêt"
        Me.ToolStripLabel1.Owner.Refresh()
    End Sub

    ''' <summary>
    ''' Under Mono a BindingSource chained through a relation does not bind when its parent was empty
    ''' at start-up and does not follow the parent's current row: the user's exams are chained again
    ''' to the user chosen.
    ''' </summary>
    Private Sub UtilisateurBindingSource_CurrentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles UtilisateurBindingSource.CurrentChanged
        ' With no users the chain is left alone; clearing DataMember first makes the second
        ' assignment a real change, since setting the same name again would not rebind.
        If Me.UtilisateurBindingSource.Count > 0 Then
            Me.ExamenBindingSource.DataMember = Nothing
            Me.ExamenBindingSource.DataMember = "utilisateur_examen"
        End If
    End Sub

    Private Sub bnt_etape_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bnt_etape.Click
        ' Runs the stage change at once, with no confirmation and no log entry.
        changer_etape()
    End Sub

End Class
