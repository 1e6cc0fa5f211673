''' <summary>
''' Edits a table of centres and each centre's établissements through data-bound grids and text
''' boxes, loading both tables from the connection string in declaration and saving them back
''' through their table adapters. The charger button fills both tables and links them with suivre.
''' Changes to N_centreTextBox then push the current centre number and names into F_interface
''' through afficher_centre. A new centre is numbered one past num_centre for its C2 value and
''' written at once, while a new établissement takes a code built from numCentre and the UTC clock.
''' Most actions also record an entry through suivi, which writes to a separate log database.
''' </summary>
Public Class F_centre
    Private mon_code As Integer
    Private x_charger As Boolean = False
    ''' <summary>
    ''' Puts on the clipboard whatever grid content one of the grid Click handlers last stored in
    ''' declaration.d; until such a click, d may be Nothing and nothing is copied.
    ''' </summary>
    Private Sub copy()
        Me.Refresh()
        If declaration.d IsNot Nothing Then Clipboard.SetDataObject(declaration.d)
    End Sub

    Private Sub CentreBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles CentreBindingNavigatorSaveItem.Click

        ToolStripLabel1.Text = "Enregistrement en cours..."


        ' Validate pushes the focused control's pending value into its binding before EndEdit, so
        ' a value still being typed reaches the dataset before Update runs.
        Me.Validate()
        Me.CentreBindingSource.EndEdit()
        Me.CentreetablissementBindingSource.EndEdit()
        ' Parent centre rows are sent before the child établissement rows.
        Me.CentreTableAdapter.Update(Me.ModelDataSet.centre)
        Me.EtablissementTableAdapter.Update(Me.ModelDataSet.etablissement)
        suivi("ENREGISTRER LES MODIFICATIONS")
        ToolStripLabel1.Text = "Prêt"
        Me.Refresh()


    End Sub

    Private Sub charger_Click(sender As Object, e As EventArgs) Handles charger.Click
        Try
            ToolStripLabel1.Text = "Chargement en cours..."
            Me.Refresh()
            ' Each adapter gets its connection string just before Fill, so every reload uses
            ' whatever declaration.cnn holds at the moment of the click.
            Me.CentreTableAdapter.Connection.ConnectionString = declaration.cnn
            Me.CentreTableAdapter.Fill(Me.ModelDataSet.centre)
            Me.EtablissementTableAdapter.Connection.ConnectionString = declaration.cnn
            Me.EtablissementTableAdapter.Fill(Me.ModelDataSet.etablissement)
            ' Both tables are filled before suivre receives the two binding sources and the
            ' relation name "centreetablissement".
            suivre(Me.CentreBindingSource, Me.CentreetablissementBindingSource, "centreetablissement")
            ' Emptying the two search boxes can fire their TextChanged handlers, which rebuild the
            ' centre filter from the empty prefixes.
            mon_iden.Text = Nothing
            mon_centre.Text = Nothing
            ' After a fill, the box holds the current row's number, so F_interface is brought in
            ' line with it; text that is not a number throws and lands in the Catch below.
            If N_centreTextBox.Text <> "" Then afficher_centre(Convert.ToInt32(N_centreTextBox.Text))

            ToolStripLabel1.Text = "Prêt"
            suivi("AFFICHER " & System.DateTime.UtcNow & " " & declaration.user & " " & declaration._db & " " & declaration.an)
            Me.Refresh()
        Catch ex As Exception
            ' On any failure the status label keeps "Chargement en cours...", because the line
            ' setting it back to "Prêt" is skipped.
            MessageBox.Show(ex.Message, "Synemex XP.NET" & String.Format(" version {0}", My.Application.Info.Version.ToString), MessageBoxButtons.OK, MessageBoxIcon.Error)

            Exit Sub
        End Try

    End Sub

    Private Sub centre_Activated(sender As Object, e As EventArgs) Handles Me.Activated

        ' Level 4 turns delete off each time the form is activated; no branch here turns it back
        ' on for other levels.
        If declaration.mon_level = 4 Then
            BindingNavigatorDeleteItem.Enabled = False
        End If

    End Sub

    Private Sub F_centre_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        suivi("FERMER")
    End Sub


    Private Sub centre_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        x_charger = False


        ' A route of "C:" (in any case, since ToUpper is applied) gives a local path, and any
        ' other route is prefixed with "\\" as a network share; for example, route "srv" gives a
        ' path starting "\\srv\". The suivi method applies the same rule.
        Select Case declaration._route.ToUpper
            Case "C:"
                Me.AutreTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & declaration._route & "\zalsatec silver\model\log.ana;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD"
            Case Else
                Me.AutreTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=\\" & declaration._route & "\zalsatec silver\model\log.ana;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD"
        End Select

        ' The autre table comes from the log database, not from declaration.cnn.
        Me.AutreTableAdapter.Fill(Me.ModelDataSet.autre)
        ecrire_saisie(Me)
        suivre_grille(CentreDataGridView)
        suivre_grille(EtablissementDataGridView)
        afficher()
        Me.Refresh()
    End Sub
    ''' <summary>
    ''' Sets grid headers by declaration.type_examen. Values 1 and 2 make column 12 an editable
    ''' "Statut", and 3 relabels column 10 "Services" and makes column 12 read-only with no header.
    ''' Any other value changes nothing, and case 2 leaves column 10's header as it already was.
    ''' </summary>
    Private Sub afficher()

        Select Case declaration.type_examen

            Case 1
                DataGridViewTextBoxColumn10.HeaderText = "Etablissements"
                DataGridViewTextBoxColumn12.HeaderText = "Statut"
                DataGridViewTextBoxColumn12.ReadOnly = False
            Case 2

                DataGridViewTextBoxColumn12.HeaderText = "Statut"
                DataGridViewTextBoxColumn12.ReadOnly = False

            Case 3
                DataGridViewTextBoxColumn10.HeaderText = "Services"
                DataGridViewTextBoxColumn12.HeaderText = Nothing
                DataGridViewTextBoxColumn12.ReadOnly = True

        End Select
    End Sub

    ''' <summary>
    ''' Copies C2 into LocaliteTextBox, as the C2TextBox LostFocus and TextChanged handlers also do.
    ''' </summary>
    Private Sub C4TextBox_GotFocus(sender As Object, e As EventArgs)
        LocaliteTextBox.Text = C2TextBox.Text
    End Sub


    Private Sub EtablissementDataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles EtablissementDataGridView.CellContentClick

        Try
            ToolStripLabel1.Text = "Ajout en cours..."
            ToolStripLabel1.Owner.Refresh()


            ' Only column index 4 adds a row; a click on any other column still leaves the status
            ' label at "Ajout en cours...".
            If e.ColumnIndex = 4 Then

                Me.Validate()
                ' Validate commits the pending edit first; AddNew then makes the new row current,
                ' so CurrentRow below points at it.
                Me.CentreetablissementBindingSource.AddNew()
                ' The code is numCentre followed by the UTC day, month, hour, minute and second,
                ' each on two digits. For centre 12 at 14:05:09 on 3 November this is
                ' "12"+"03"+"11"+"14"+"05"+"09", which gives 120311140509. Cells(0) is the
                ' N_etablissement column.
                EtablissementDataGridView.CurrentRow.Cells(0).Value = CDec(declaration.numCentre & System.DateTime.UtcNow.ToString("ddMMHHmmss"))
                suivi("AJOUTER UN ETABLISSEMENT AU CENTRE " & C4TextBox.Text & "")

            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Synemex XP.NET" & String.Format(" version {0}", My.Application.Info.Version.ToString), MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try
    End Sub

    Private Sub EnregistrerToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles EnregistrerToolStripMenuItem1.Click
        CentreBindingNavigatorSaveItem.PerformClick()
    End Sub

    Private Sub AjouterUnÉtablissementToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AjouterUnÉtablissementToolStripMenuItem.Click
        Try
            ToolStripLabel1.Text = "Ajout en cours..."
            ToolStripLabel1.Owner.Refresh()

            ' Unlike the grid-click path, this path shows the grid and reapplies afficher before
            ' adding, and any error is dropped without a message.
            EtablissementDataGridView.Visible = True
            afficher()

            Me.Validate()
            Me.CentreetablissementBindingSource.AddNew()
            EtablissementDataGridView.CurrentRow.Cells(0).Value = CDec(declaration.numCentre & System.DateTime.UtcNow.ToString("ddMMHHmmss"))
            suivi("AJOUTER UN ETABLISSEMENT AU CENTRE " & C4TextBox.Text & "")

        Catch ex As Exception


        End Try
    End Sub

    Private Sub SuivantToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SuivantToolStripMenuItem.Click
        BindingNavigatorMoveNextItem.PerformClick()
    End Sub

    Private Sub PrécédentToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PrécédentToolStripMenuItem.Click
        BindingNavigatorMovePreviousItem.PerformClick()
    End Sub

    Private Sub SupprimerToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SupprimerToolStripMenuItem.Click
        BindingNavigatorDeleteItem.PerformClick()
    End Sub

    Private Sub EnregistrerToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles EnregistrerToolStripMenuItem.Click
        CentreBindingNavigatorSaveItem.PerformClick()
    End Sub

    Private Sub RechercherToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RechercherToolStripMenuItem.Click
        bnt_rechercher.PerformClick()
    End Sub

    Private Sub ChargerToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ChargerToolStripMenuItem.Click
        charger.PerformClick()
    End Sub

    Private Sub mon_centre_TextChanged(sender As Object, e As EventArgs) Handles mon_centre.TextChanged
        ' Both search boxes build the same filter, so typing in either one applies both prefixes;
        ' for example, "AB" in mon_iden and nothing in mon_centre matches rows whose c2 starts
        ' with AB, whatever their c4.
        Me.CentreBindingSource.Filter = "c2 like '" & echapper_filtre(mon_iden.Text) & "%' and c4 like '" & echapper_filtre(mon_centre.Text) & "%'"
    End Sub

    Private Sub mon_iden_TextChanged(sender As Object, e As EventArgs) Handles mon_iden.TextChanged
        Me.CentreBindingSource.Filter = "c2 like '" & echapper_filtre(mon_iden.Text) & "%' and c4 like '" & echapper_filtre(mon_centre.Text) & "%'"
    End Sub

    Private Sub CentreDataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles CentreDataGridView.CellContentClick

        Dim n As Integer
        Dim s1 As String = Nothing
        Dim s2 As String = Nothing
        Dim s3 As String = Nothing
        s1 = Me.C1TextBox.Text
        s2 = Me.C2TextBox.Text
        s3 = Me.ExamenTextBox.Text

        ' Adding needs a click on column 7 while declaration.etape_exam is 0; s1 to s3 keep the
        ' current row's C1, C2 and examen values so the new row can reuse them.
        If e.ColumnIndex = 7 And declaration.etape_exam = 0 Then

            Try

                ToolStripLabel1.Text = "Ajout en cours..."
                ToolStripLabel1.Owner.Refresh()

                Panel_centre.Visible = True
                s1 = Me.C1TextBox.Text
                s2 = Me.C2TextBox.Text
                ExamenTextBox.Text = s3
                ' The search filter is removed before AddNew so the new row cannot be hidden by
                ' the current search.
                Me.CentreBindingSource.RemoveFilter()
                Me.CentreBindingSource.AddNew()
                ' GetValueOrDefault turns a null result into 0, so the first centre for a C2 value
                ' gets number 1; if the highest is 7, the new one gets 8.
                n = Me.CentreTableAdapter.num_centre(s2).GetValueOrDefault() + 1
                Me.N_centreTextBox.Text = n
                Me.C1TextBox.Text = s1
                Me.C2TextBox.Text = s2
                LocaliteTextBox.Text = s2
                Me.ExamenTextBox.Text = s3
                Me.Validate()
                Me.CentreBindingSource.EndEdit()
                ' The new row is saved at once, so its number is in the database before the user
                ' types a name in C4TextBox, which gets the focus next.
                Me.CentreTableAdapter.Update(Me.ModelDataSet.centre)
                C4TextBox.Select()
                suivi("AJOUTER")
            Catch ex As Exception
                MessageBox.Show(ex.Message, "Synemex XP.NET" & String.Format(" version {0}", My.Application.Info.Version.ToString), MessageBoxButtons.OK, MessageBoxIcon.Error)

            End Try
        End If

    End Sub

    Private Sub bnt_rechercher_Click(sender As Object, e As EventArgs) Handles bnt_rechercher.Click
        Panel_rechercher.Visible = True
        Me.mon_iden.Select()

    End Sub

    Private Sub F_centre_Resize(sender As Object, e As EventArgs) Handles Me.Resize
        ' Any resize of this form maximizes the main F_interface window.
        F_interface.WindowState = FormWindowState.Maximized
    End Sub

    Private Sub fermer_centre_Click(sender As Object, e As EventArgs) Handles fermer_centre.Click

        Me.Validate()
        ' The centre and its établissements are written before the panel is hidden. Height 551
        ' lets the grid use the space the panel leaves.
        Me.CentreetablissementBindingSource.EndEdit()
        Me.CentreTableAdapter.Update(Me.ModelDataSet.centre)
        Me.EtablissementTableAdapter.Update(Me.ModelDataSet.etablissement)
        Panel_centre.Visible = False
        CentreDataGridView.Height = 551

    End Sub

    Private Sub fermer_rechercher_Click(sender As Object, e As EventArgs) Handles fermer_rechercher.Click

        Panel_rechercher.Visible = False

    End Sub

    Private Sub CentreDataGridView_Click(sender As Object, e As EventArgs) Handles CentreDataGridView.Click
        ' Keeps the grid's selected cells for copy().
        declaration.d = CentreDataGridView.GetClipboardContent

    End Sub

    Private Sub EtablissementDataGridView_Click(sender As Object, e As EventArgs) Handles EtablissementDataGridView.Click
        declaration.d = EtablissementDataGridView.GetClipboardContent

    End Sub

    ''' <summary>
    ''' Writes one log entry: the form title in upper case, the action text, the UTC time, the user
    ''' and the database name. The connection string is rebuilt on each call from _route, and any
    ''' error is ignored, so logging never interrupts the caller.
    ''' </summary>
    Private Sub suivi(ByVal x As String)

        Try
            Select Case declaration._route.ToUpper
                Case "C:"
                    Me.Log_utilisateurTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & declaration._route & "\zalsatec silver\model\log.ana;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD"
                Case Else
                    Me.Log_utilisateurTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=\\" & declaration._route & "\zalsatec silver\model\log.ana;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD"
            End Select

            Me.Log_utilisateurTableAdapter.ecrire(Me.Text.ToUpper, x, System.DateTime.UtcNow, declaration.user, declaration._db)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub DéactiverToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DéactiverToolStripMenuItem.Click
        ' Marks the centre by overwriting four bound fields with "DESACTIVE"; nothing reaches the
        ' database until a save runs.
        C1TextBox.Text = "DESACTIVE"
        C2TextBox.Text = "DESACTIVE"
        C4TextBox.Text = "DESACTIVE"
        LocaliteTextBox.Text = "DESACTIVE"
    End Sub

    Private Sub C2TextBox_LostFocus(sender As Object, e As EventArgs) Handles C2TextBox.LostFocus
        LocaliteTextBox.Text = C2TextBox.Text
    End Sub

    Private Sub N_centreTextBox_TextChanged(sender As Object, e As EventArgs) Handles N_centreTextBox.TextChanged
        ' An empty box is skipped; any other text is converted to a number and passed to
        ' afficher_centre.
        If N_centreTextBox.Text <> "" Then afficher_centre(Convert.ToInt32(N_centreTextBox.Text))
    End Sub
    ''' <summary>
    ''' Stores x in declaration.numCentre first, so the calls using numCentre below see the same
    ''' number as x. If a lookup throws, the labels already set stay and the rest are skipped.
    ''' </summary>
    Private Sub afficher_centre(ByVal x As Integer)
        Try
            declaration.numCentre = x
            F_interface.xn_centre.Text = x
            F_interface.ia_ComboBox.Text = declaration.nomIa(x)
            F_interface.iden_ComboBox.Text = declaration.nomIden(x)
            F_interface.centre_ComboBox.Text = declaration.nomCentre(x)
            F_interface.Label_ia_iden.Text = declaration.nomIa(declaration.numCentre) & " / " & declaration.nomIden(declaration.numCentre)
            F_interface.Label_centre.Text = declaration.nomCentre(x)

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Renames the centre in the database directly through changer_nom, without going through the
    ''' dataset; the form shows no Handles clause for it.
    ''' </summary>
    Private Sub enr_centre_Click(sender As Object, e As EventArgs)
        ToolStripLabel1.Text = "Enregistrement en cours..."

        Me.CentreTableAdapter.changer_nom(Me.C4TextBox.Text, Convert.ToInt32(Me.N_centreTextBox.Text))
        ToolStripLabel1.Text = "Prêt"
        Me.Refresh()

    End Sub

    ''' <summary>
    ''' Deletes the centre's établissements and then the centre itself, by number, straight in the
    ''' database. It then reloads both tables through charger and steps back one row; for example, a
    ''' deletion at position 3 leaves position 2 current.
    ''' </summary>
    Private Sub BindingNavigatorDeleteItem_Click(sender As Object, e As EventArgs) Handles BindingNavigatorDeleteItem.Click
        ToolStripLabel1.Text = "Suppresssion en cours..."
        ' The position is read before charger reloads the tables.
        Dim i As Integer = CentreBindingSource.Position
        Me.EtablissementTableAdapter.supprimer_etablissement(Convert.ToInt32(N_centreTextBox.Text))
        Me.CentreTableAdapter.supprimer_centre(Convert.ToInt32(N_centreTextBox.Text))
        suivi("SUPRIMER" & C4TextBox.Text & "")
        charger.PerformClick()
        Me.CentreBindingSource.Position = i - 1
        ToolStripLabel1.Text = "Prêt"
        Me.Refresh()
    End Sub

    Private Sub bnt_parametres_Click(sender As Object, e As EventArgs) Handles bnt_parametres.Click
        ' Shows the centre panel without adding a row.
        Panel_centre.Visible = True
    End Sub

    Private Sub C2TextBox_TextChanged(sender As Object, e As EventArgs) Handles C2TextBox.TextChanged
        ' LocaliteTextBox follows every change to C2, including the new values written when a
        ' centre is added or deactivated.
        LocaliteTextBox.Text = C2TextBox.Text
    End Sub
End Class
