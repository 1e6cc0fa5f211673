''' <summary>
''' Windows form for browsing a list of establishments and turning a chosen entry into a new row of
''' either the etablissement table or the base_cem table, then saving both. Load fills the r_ia and
''' r_iden tables and links them, and the load button fills the other tables and chains r_iden to
''' the list and r_centre, and r_centre to etablissement. The system, statut, ia and iden combos all
''' reload and filter the list through filtre_systeme. The two radio buttons choose which target
''' grid is shown, which one the shared navigator drives, and which table polariser adds to.
''' </summary>
Public Class F_base_etablissements
    Private Sub suivi(ByVal x As String)
        Try
            ' A route of "C:" points at a local path. Any other route is treated as a machine name
            ' and prefixed with "\\", so "SRV" gives "\\SRV\zalsatec silver\model\log.ana".
            Select Case declaration._route.ToUpper

                Case "C:"
                    Me.Log_utilisateurTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & declaration._route & "\zalsatec silver\model\log.ana;Persist Security Info=True;Jet OLEDB:Database Password=<password>"
                Case Else
                    Me.Log_utilisateurTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=\\" & declaration._route & "\zalsatec silver\model\log.ana;Persist Security Info=True;Jet OLEDB:Database Password=<password>"
            End Select
            ' Records the upper-cased form title, the message x, the UTC time, the user and the
            ' database. Any failure is swallowed, so logging never interrupts the caller.
            Me.Log_utilisateurTableAdapter.ecrire(Me.Text.ToUpper, x, Date.UtcNow, declaration.user, declaration._db)


        Catch ex As Exception

        End Try
    End Sub
    Private Sub copy()
        Me.Refresh()
        ' declaration.d is captured by the grid Click handlers below. The guard leaves the
        ' clipboard unchanged when nothing has been captured.
        If declaration.d IsNot Nothing Then Clipboard.SetDataObject(declaration.d)
    End Sub
    Private Sub bnt_charger_Click(sender As Object, e As EventArgs) Handles bnt_charger.Click
        Me.etat.Text = "Chargement en cours..."
        Me.etat.Owner.Refresh()
        Me.Base_cemTableAdapter.Connection.ConnectionString = declaration.cnn
        Me.Base_cemTableAdapter.Fill(Me.ModelDataSet.base_cem)
        Me.Liste_etablissementsTableAdapter.Connection.ConnectionString = declaration.cnn
        Me.Liste_etablissementsTableAdapter.Fill(Me.ModelDataSet.liste_etablissements)
        Me.EtablissementTableAdapter.Connection.ConnectionString = declaration.cnn
        Me.EtablissementTableAdapter.Fill(Me.ModelDataSet.etablissement)
        Me.R_centreTableAdapter.Connection.ConnectionString = declaration.cnn
        ' Only the r_centre fill is guarded. If it fails, that table stays as it was and loading
        ' continues.
        Try
            Me.R_centreTableAdapter.Fill(Me.ModelDataSet.r_centre)
        Catch ex As Exception

        End Try
        Me.ComboBox_statut.Text = ""
        ' Code 2 is the one filtre_systeme uses for "PRIMAIRE", the text Load puts in the system
        ' combo.
        Me.Liste_etablissementsTableAdapter.FillBy1(Me.ModelDataSet.liste_etablissements, 2)
        ' The links are set after all the fills, so each child list follows the current row of its
        ' parent.
        suivre(Me.R_idenBindingSource, Me.Liste_etablissementsBindingSource, "r_iden_liste_etablissements")
        suivre(Me.R_idenBindingSource, Me.R_centreBindingSource, "r_iden_r_centre")
        suivre(Me.R_centreBindingSource, Me.EtablissementBindingSource, "r_centre_etablissement")

        Me.etat.Text = "Prêt"
        Me.etat.Owner.Refresh()
    End Sub

    Private Sub EnregistrerToolStripButton_Click(sender As Object, e As EventArgs) Handles EnregistrerToolStripButton.Click
        Try
            Me.etat.Text = "Enregistrement en cours..."
            Me.etat.Owner.Refresh()
            ' Validate and EndEdit push any pending cell edit into the row before Update sends it.
            ' Otherwise the last edited value would not be saved.
            Me.Validate()
            Me.EtablissementBindingSource.EndEdit()
            Me.EtablissementTableAdapter.Update(Me.ModelDataSet.etablissement)
            Me.BasecemBindingSource.EndEdit()
            ' etablissement is saved before base_cem. If the first Update throws, the second is
            ' skipped and the message stays in the status bar.
            Me.Base_cemTableAdapter.Update(Me.ModelDataSet.base_cem)

            Me.etat.Text = "Prêt"
            Me.etat.Owner.Refresh()
        Catch ex As Exception
            Me.etat.Text = ex.Message
            Me.etat.Owner.Refresh()
        End Try

    End Sub

    Private Sub BindingNavigatorDeleteItem1_Click(sender As Object, e As EventArgs) Handles BindingNavigatorDeleteItem_pol.Click
        Me.etat.Text = "Ajout en cours..."
        Me.etat.Text = "Suppression en cours..."
        Me.etat.Owner.Refresh()

    End Sub

    Private Sub Liste_etablissementsDataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles Liste_etablissementsDataGridView.CellContentClick
        ' Only a click in the first column adds a target row from the clicked establishment.
        If e.ColumnIndex = 0 Then polariser()

    End Sub

    Private Sub trouver_etab_TextChanged(sender As Object, e As EventArgs) Handles trouver_etab.TextChanged
        ' Brackets are needed because the column name contains a space. The match is by prefix, so
        ' typing "Al" gives "[Nom etablissement] like 'Al%'". This filter is replaced whenever
        ' filtre_systeme runs.
        Me.Liste_etablissementsBindingSource.Filter = "[Nom etablissement]" & " like '" & echapper_filtre(trouver_etab.Text) & "%'"
    End Sub

    Private Sub SuivantToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SuivantToolStripMenuItem.Click
        Me.Refresh()
        ' Menu items reuse the toolbar buttons through PerformClick, so both routes run the same
        ' handler.
        Me.BindingNavigatorMoveNextItem.PerformClick()

    End Sub

    Private Sub PrécédentToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PrécédentToolStripMenuItem.Click
        Me.Refresh()
        Me.BindingNavigatorMovePreviousItem.PerformClick()

    End Sub

    Private Sub EnregistrerToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles EnregistrerToolStripMenuItem.Click
        Me.Refresh()
        Me.EnregistrerToolStripButton.PerformClick()


    End Sub

    Private Sub polariser_etab_Click(sender As Object, e As EventArgs)
        Me.Refresh()


        ' Checking the cem radio button here makes polariser add to base_cem. If it was not
        ' already checked, its handler first reloads the list with code 3, which can change the
        ' list's current row.
        Me.RadioButton_cem.PerformClick()
        polariser()
    End Sub

    Private Sub PolariserLeCemToolStripMenuItem_Click(sender As Object, e As EventArgs)
        Me.Refresh()
        Me.RadioButton_etablissement.PerformClick()
        polariser()
    End Sub
    Private Sub polariser()

        Try

            ' AddNew makes the new row current, so CurrentRow on the target grid is the row just
            ' added. Cells 2 to 4 of the list row fill cells 0 to 2 of an etablissement row.
            If Me.RadioButton_etablissement.Checked = True Then


                Me.EtablissementBindingSource.AddNew()
                Me.EtablissementDataGridView.CurrentRow.Cells(0).Value = Me.Liste_etablissementsDataGridView.CurrentRow.Cells(2).Value
                Me.EtablissementDataGridView.CurrentRow.Cells(1).Value = Me.Liste_etablissementsDataGridView.CurrentRow.Cells(3).Value
                Me.EtablissementDataGridView.CurrentRow.Cells(2).Value = Me.Liste_etablissementsDataGridView.CurrentRow.Cells(4).Value


            Else

                ' A base_cem row takes only list cells 2 and 3, and its third cell starts at 0.
                ' New rows stay local until the save button runs.
                Me.BasecemBindingSource.AddNew()
                Me.cemDataGridView.CurrentRow.Cells(0).Value = Me.Liste_etablissementsDataGridView.CurrentRow.Cells(2).Value
                Me.cemDataGridView.CurrentRow.Cells(1).Value = Me.Liste_etablissementsDataGridView.CurrentRow.Cells(3).Value
                Me.cemDataGridView.CurrentRow.Cells(2).Value = 0


            End If

        Catch ex As Exception

            ' Errors such as having no current list row are shown in the status bar instead of
            ' propagating.
            Me.etat.Text = ex.Message
            Me.etat.Owner.Refresh()


        End Try
    End Sub


    ''' <summary>
    ''' With no Checked test, this runs both when the button is checked and when it is unchecked.
    ''' </summary>
    Private Sub RadioButton_etablissement_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton_etablissement.CheckedChanged
        Me.EtablissementDataGridView.Visible = True
        Me.cemDataGridView.Visible = False

        Me.BindingNavigator_etab_cem.BindingSource = Me.EtablissementBindingSource

    End Sub

    Private Sub RadioButton_cem_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton_cem.CheckedChanged
        ' Unchecking returns at once, so the grids, navigator and list change only when cem
        ' becomes selected.
        If Not Me.RadioButton_cem.Checked Then Return
        Me.ComboBox_systeme.SelectedValue = 3
        ' Code 3 is the one filtre_systeme maps to "MOYEN".
        Me.Liste_etablissementsTableAdapter.FillBy1(Me.ModelDataSet.liste_etablissements, 3)
        Me.EtablissementDataGridView.Visible = False
        Me.cemDataGridView.Visible = True

        Me.BindingNavigator_etab_cem.BindingSource = Me.BasecemBindingSource

    End Sub


    Private Sub ToolStripButton1_Click(sender As Object, e As EventArgs) Handles bnt_id.Click
        If Me.Label_id.Visible = True Then
            Me.Label_id.Visible = False
        Else
            Me.Label_id.Visible = True

        End If

    End Sub

    Private Sub F_base_etablissements_Resize(sender As Object, e As EventArgs) Handles MyBase.Resize
        ' Every resize of this form re-maximizes F_interface.
        F_interface.WindowState = FormWindowState.Maximized
    End Sub

    Private Sub CopierToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CopierToolStripMenuItem.Click
        copy()
    End Sub

    Private Sub Liste_etablissementsDataGridView_Click(sender As Object, e As EventArgs) Handles Liste_etablissementsDataGridView.Click
        ' Each grid's Click stores its selected cells for the Copy menu item.
        declaration.d = Liste_etablissementsDataGridView.GetClipboardContent
    End Sub

    Private Sub EtablissementDataGridView_Click(sender As Object, e As EventArgs) Handles EtablissementDataGridView.Click
        declaration.d = EtablissementDataGridView.GetClipboardContent
    End Sub

    Private Sub cemDataGridView_Click(sender As Object, e As EventArgs) Handles cemDataGridView.Click
        declaration.d = cemDataGridView.GetClipboardContent
    End Sub

    Private Sub F_base_etablissements_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.R_iaTableAdapter.Connection.ConnectionString = declaration.cnn
        Me.R_iaTableAdapter.Fill(Me.ModelDataSet.r_ia)
        Me.R_idenTableAdapter.Connection.ConnectionString = declaration.cnn
        Me.R_idenTableAdapter.Fill(Me.ModelDataSet.r_iden)
        ' The iden list is bound to follow the current ia row through the "r_ia_r_iden" relation.
        suivre(Me.R_iaBindingSource, Me.R_idenBindingSource, "r_ia_r_iden")
        Me.EtablissementDataGridView.Visible = True
        Me.cemDataGridView.Visible = False
        suivre_grille(Me.EtablissementDataGridView)
        suivre_grille(Me.cemDataGridView)
        suivre_grille(Me.Liste_etablissementsDataGridView)
        ecrire_grilles(Me)

        Me.BindingNavigator_etab_cem.BindingSource = Me.EtablissementBindingSource
        ' Setting Text does not raise DropDownClosed, so no reload happens here. The list is
        ' filled later by the load button with the matching code 2.
        Me.ComboBox_systeme.Text = "PRIMAIRE"
        Me.Refresh()

    End Sub
#Region "trie combo"
    Private Sub filtre_systeme()
        Me.Liste_etablissementsTableAdapter.Connection.ConnectionString = declaration.cnn
        ' Each system name maps to a code from 1 to 4. Any other text leaves the list table as it
        ' was and applies only the statut filter.
        Select Case Me.ComboBox_systeme.Text

            Case "PRESCOLAIRE"
                Me.Liste_etablissementsTableAdapter.FillBy1(Me.ModelDataSet.liste_etablissements, 1)
            Case "PRIMAIRE"
                Me.Liste_etablissementsTableAdapter.FillBy1(Me.ModelDataSet.liste_etablissements, 2)
            Case "MOYEN"
                Me.Liste_etablissementsTableAdapter.FillBy1(Me.ModelDataSet.liste_etablissements, 3)
            Case "SECONDAIRE"
                Me.Liste_etablissementsTableAdapter.FillBy1(Me.ModelDataSet.liste_etablissements, 4)
        End Select

        Me.Liste_etablissementsBindingSource.RemoveFilter()
        ' The statut text is used as a prefix with the "*" wildcard. An empty combo gives "statut
        ' like '*'", which matches every row with a non-null statut. Any name search filter is
        ' dropped here.
        Me.Liste_etablissementsBindingSource.Filter = "statut like '" & Me.ComboBox_statut.Text & "*'"

    End Sub

    Private Sub ComboBox_ia_DropDownClosed(sender As Object, e As EventArgs) Handles ComboBox_ia.DropDownClosed
        ' Closing any of the four combos triggers the same reload and statut filtering.
        filtre_systeme()
    End Sub

    Private Sub ComboBox_iden_DropDownClosed(sender As Object, e As EventArgs) Handles ComboBox_iden.DropDownClosed
        filtre_systeme()
    End Sub

    Private Sub ComboBox_statut_DropDownClosed(sender As Object, e As EventArgs) Handles ComboBox_statut.DropDownClosed
        filtre_systeme()

    End Sub

    Private Sub ComboBox_systeme_DropDownClosed(sender As Object, e As EventArgs) Handles ComboBox_systeme.DropDownClosed
        filtre_systeme()
    End Sub
#End Region

End Class
