' Handles the candidate form's buttons, menus and navigation: deleting every candidate of one
' establishment or putting them all in one jury, narrowing the candidate grid by a column value,
' reloading a centre's or a locality's data, and opening a single candidate from a grid of
' entries. Every direct SQL statement goes through the shared candidat_OleDbCommand and
' candidat_OleDbConnection. Because of that, each handler sets CommandText and Parameters itself
' and opens and closes the connection around its own call. The delete and jury handlers end by
' pressing bnt_charger, which runs chg_centre, so the grid is reloaded and the edit state reset
' after each change. The exam year decides between combo_apres and combo_avant wherever the
' EoComboBox list is rebuilt, changed or left, and suivi records actions in the log database under
' _route.
Imports System.Data.OleDb


Partial Class F_candidats
    Inherits System.Windows.Forms.Form

    'SUPRIMMER TOUS LES CANDIDATS SE TROUVANT DANS UN LIEU DE COMPOSITION
    Private Sub suppr_all_Click(sender As Object, e As EventArgs) Handles suppr_all.Click

        ' The prompt names the establishment by its display text, while the delete below keys on
        ' the combo's SelectedValue; nothing is deleted unless the user answers Yes.
        Dim reponse As String = MsgBox("Vous êtes sur la point de supprimer définitivement tous les candidats de :" & vbCr & N_etablissementComboBox.Text & vbCr & "Attention..! cette opération est irréversible." & vbCr & "Voulez vous réellement le faire ?", MsgBoxStyle.YesNo)
        If reponse = vbYes Then
            ToolStripLabel1.Text = "Suppression en cours..."
            ' Refresh repaints the form so the status text is visible before the delete runs.
            Me.Refresh()
            Dim n As Integer
            Try
                candidat_OleDbCommand.CommandType = CommandType.Text
                candidat_OleDbCommand.CommandText = "delete from candidat where n_etablissement=?"
                ' The command object is shared with the other handlers, so its old parameters are
                ' cleared before the single ? placeholder is bound.
                candidat_OleDbCommand.Parameters.Clear()
                candidat_OleDbCommand.Parameters.AddWithValue("@n_etablissement", N_etablissementComboBox.SelectedValue)
                candidat_OleDbConnection.Open()
                ' n is the number of rows removed and is shown in the status text below.
                n = candidat_OleDbCommand.ExecuteNonQuery
                candidat_OleDbConnection.Close()
                CandidatDataGridView.CurrentRow.DefaultCellStyle.BackColor = Color.Red
                CandidatDataGridView.CurrentRow.DefaultCellStyle.ForeColor = Color.White
                ToolStripLabel1.Text = n & " candidats supprimé(s)."
                ' Reloading through bnt_charger runs chg_centre, which rebuilds the lists and
                ' reloads the grid without the deleted rows.
                bnt_charger.PerformClick()
                suivi("CANDIDATS SUPPRIMER UN CANDIDAT DU CENTRE " & F_interface.centre_ComboBox.Text)
            Catch ex As Exception
                ' Any exception in the block ends here with the same status text, whether it comes
                ' from the database, the row styling or the reload. Closing again does no harm
                ' when the connection is already closed.
                ToolStripLabel1.Text = "Code sql incorrect.."
                candidat_OleDbConnection.Close()
            End Try
        End If
    End Sub
    


    ''' <summary>
    ''' The year picks which of the two combo routines to apply. From 2018 on, the section list
    ''' chg_centre builds has a single MODERNE entry; before that year it has MODERNE-LV2 and
    ''' MODERNE-SP.
    ''' </summary>
    Private Sub EoComboBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles EoComboBox.SelectedIndexChanged
        If declaration.an >= 2018 Then
            combo_apres()
        Else
            combo_avant()

        End If
    End Sub

    ''' <summary>
    ''' tracer runs each time this box gains focus; option_proComboBox and Ep2ComboBox do the same.
    ''' </summary>
    Private Sub ef_simpleComboBox_GotFocus(sender As Object, e As EventArgs) Handles ef_simpleComboBox.GotFocus
        tracer()
    End Sub

    ''' <summary>
    ''' verrou_age is re-run whenever the current candidate can change: on each navigator move
    ''' button and on every CurrentChanged of CandidatBindingSource.
    ''' </summary>
    Private Sub BindingNavigatorMoveFirstItem_Click(sender As Object, e As EventArgs) Handles BindingNavigatorMoveFirstItem.Click
        verrou_age()

    End Sub

    Private Sub BindingNavigatorMovePreviousItem_Click(sender As Object, e As EventArgs) Handles BindingNavigatorMovePreviousItem.Click
        verrou_age()
    End Sub

    Private Sub BindingNavigatorMoveNextItem_Click(sender As Object, e As EventArgs) Handles BindingNavigatorMoveNextItem.Click
        verrou_age()
    End Sub

   
    ''' <summary>
    ''' Also fires for moves not made through the navigator, such as a filter or a reload changing
    ''' the current row.
    ''' </summary>
    Private Sub CandidatBindingSource_CurrentChanged(sender As Object, e As EventArgs) Handles CandidatBindingSource.CurrentChanged
        verrou_age()
    End Sub

    ''' <summary>
    ''' Any resize of this form, minimizing included, maximizes the main F_interface window.
    ''' </summary>
    Private Sub F_candidats_Resize(sender As Object, e As EventArgs) Handles Me.Resize
        F_interface.WindowState = FormWindowState.Maximized
    End Sub

    Private Sub ef_simpleComboBox_Leave(sender As Object, e As EventArgs) Handles ef_simpleComboBox.Leave

        ' Only the FRANCAIS and FRANCO-ARABE options force a value; any other option leaves the
        ' box as typed. NON is kept in both cases. For example, option FRANCAIS with ef ANGLAIS
        ' becomes ARABE.
        Select Case option_simpleComboBox.Text

            Case "FRANCAIS"

                If Not ef_simpleComboBox.Text = "NON" Then
                    ef_simpleComboBox.Text = "ARABE"
                End If
                Exit Sub
            Case "FRANCO-ARABE"
                If Not ef_simpleComboBox.Text = "NON" Then
                    ef_simpleComboBox.Text = "FRANCAIS"
                End If
        End Select
    End Sub

    ''' <summary>
    ''' Each of the four com buttons writes its own caption into the three dossier state fields and
    ''' saves at once. The stored value is therefore whatever text the button shows.
    ''' </summary>
    Private Sub com_1_Click(sender As Object, e As EventArgs) Handles com_1.Click
        dossier_etat_simple.Text = com_1.Text
        dossier_etat_jury.Text = com_1.Text
        dossier_etat_pro.Text = com_1.Text
        CandidatBindingNavigatorSaveItem.PerformClick()
    End Sub

    Private Sub com_2_Click(sender As Object, e As EventArgs) Handles com_2.Click
        dossier_etat_simple.Text = com_2.Text
        dossier_etat_jury.Text = com_2.Text
        dossier_etat_pro.Text = com_2.Text
        CandidatBindingNavigatorSaveItem.PerformClick()
    End Sub

    Private Sub com_3_Click(sender As Object, e As EventArgs) Handles com_3.Click
        dossier_etat_simple.Text = com_3.Text
        dossier_etat_jury.Text = com_3.Text
        dossier_etat_pro.Text = com_3.Text
        CandidatBindingNavigatorSaveItem.PerformClick()
    End Sub

    Private Sub com_4_Click(sender As Object, e As EventArgs) Handles com_4.Click
        dossier_etat_simple.Text = com_4.Text
        dossier_etat_jury.Text = com_4.Text
        dossier_etat_pro.Text = com_4.Text
        CandidatBindingNavigatorSaveItem.PerformClick()
    End Sub

    Private Sub bnt_sef_Click(sender As Object, e As EventArgs) Handles bnt_sef.Click
        ' Each filter button replaces any active filter with one on a single column. Text without
        ' wildcards acts as an exact match, while * or % in it matches a pattern, so ARAB* keeps
        ' ARABE rows.
        Dim xf As Object = ef_simpleComboBox.Text
        CandidatBindingSource.RemoveFilter()
        CandidatBindingSource.Filter = "ef like '" + xf + "'"
    End Sub

    Private Sub bnt_jef_Click(sender As Object, e As EventArgs) Handles bnt_jef.Click
        Dim xf As Object = EfComboBox.Text
        CandidatBindingSource.RemoveFilter()
        CandidatBindingSource.Filter = "ef like '" + xf + "'"
    End Sub

    Private Sub bnt_jep1_Click(sender As Object, e As EventArgs) Handles bnt_jep1.Click
        ' The ep1 box filters on the lv2 column, and the Ep2 box filters on ep.
        Dim xlv2 As Object = ep1ComboBox.Text
        CandidatBindingSource.RemoveFilter()
        CandidatBindingSource.Filter = "lv2 like '" + xlv2 + "'"
    End Sub

    Private Sub bnt_jep2_Click(sender As Object, e As EventArgs) Handles bnt_jep2.Click
        Dim xep As Object = Ep2ComboBox.Text
        CandidatBindingSource.RemoveFilter()
        CandidatBindingSource.Filter = "ep like '" + xep + "'"
    End Sub

    Private Sub bnt_pef_Click(sender As Object, e As EventArgs) Handles bnt_pef.Click
        Dim xf As Object = opEf_ComboBox.Text
        CandidatBindingSource.RemoveFilter()
        CandidatBindingSource.Filter = "ef like '" + xf + "'"
    End Sub

    Private Sub bnt_pdiplome_Click(sender As Object, e As EventArgs) Handles bnt_pdiplome.Click
        Dim xd As Object = opDiplomeComboBox.Text
        CandidatBindingSource.RemoveFilter()
        CandidatBindingSource.Filter = "diplome like '" + xd + "'"
    End Sub

    Private Sub bnt_jsection_Click(sender As Object, e As EventArgs) Handles bnt_jsection.Click
        Dim xe As Object = EoComboBox.Text
        CandidatBindingSource.RemoveFilter()
        CandidatBindingSource.Filter = "eo like '" + xe + "'"
    End Sub

    Private Sub bnt_jury1_Click(sender As Object, e As EventArgs) Handles bnt_jury1.Click
        ' Puts every candidate of the establishment in jury 1; the jury2 and jury3 buttons differ
        ' only in the number set.
        candidat_OleDbCommand.CommandType = CommandType.Text
        candidat_OleDbCommand.CommandText = "update candidat set jury=1 where n_etablissement=?"
        candidat_OleDbCommand.Parameters.Clear()
        ' CLng throws on non-numeric x_etablissement text, before the connection is opened.
        candidat_OleDbCommand.Parameters.AddWithValue("@n_etablissement", CLng(x_etablissement.Text))
        candidat_OleDbConnection.Open()
        Try
            Dim n As Object = candidat_OleDbCommand.ExecuteNonQuery
        Finally
            ' The connection is closed even when the update fails. In that case the exception
            ' carries on and the reload below does not run.
            candidat_OleDbConnection.Close()
        End Try
        bnt_charger.PerformClick()
    End Sub

    Private Sub bnt_jury2_Click(sender As Object, e As EventArgs) Handles bnt_jury2.Click
        candidat_OleDbCommand.CommandType = CommandType.Text
        candidat_OleDbCommand.CommandText = "update candidat set jury=2 where n_etablissement=?"
        candidat_OleDbCommand.Parameters.Clear()
        candidat_OleDbCommand.Parameters.AddWithValue("@n_etablissement", CLng(x_etablissement.Text))
        candidat_OleDbConnection.Open()
        Try
            Dim n As Object = candidat_OleDbCommand.ExecuteNonQuery
        Finally
            candidat_OleDbConnection.Close()
        End Try
        bnt_charger.PerformClick()
    End Sub

    Private Sub bnt_jury3_Click(sender As Object, e As EventArgs) Handles bnt_jury3.Click
        candidat_OleDbCommand.CommandType = CommandType.Text
        candidat_OleDbCommand.CommandText = "update candidat set jury=3 where n_etablissement=?"
        candidat_OleDbCommand.Parameters.Clear()
        candidat_OleDbCommand.Parameters.AddWithValue("@n_etablissement", CLng(x_etablissement.Text))
        candidat_OleDbConnection.Open()
        Try
            Dim n As Object = candidat_OleDbCommand.ExecuteNonQuery
        Finally
            candidat_OleDbConnection.Close()
        End Try
        bnt_charger.PerformClick()
    End Sub

    Private Sub chg_centre_Click(sender As Object, e As EventArgs) Handles chg_centre.Click

        ' Puts the form back in edit mode for the reloaded data: the registration number box is
        ' locked and etat_utilisateur is set to modification.
        charger_option = False
        N_inscritTextBox.Enabled = False
        etat_utilisateur = "modification"

        ' Like with no wildcard in the pattern compares the whole text, so only the BFEM and BFEM
        ' OCTOBRE databases get the section list rebuilt.
        If _db Like "BFEM" Or _db Like "BFEM OCTOBRE" Then
            EoComboBox.Items.Clear()
            ' From 2018 the single MODERNE section replaces MODERNE-LV2 and MODERNE-SP; the list
            ' is filled before combo_apres or combo_avant runs.
            If declaration.an >= 2018 Then
                EoComboBox.Items.Add("MODERNE")
                EoComboBox.Items.Add("CLASSIQUE A1")
                EoComboBox.Items.Add("CLASSIQUE A2")
                EoComboBox.Items.Add("TECHNIQUE")
                EoComboBox.Items.Add("FRANCO-ARABE")
                combo_apres()
            Else
                EoComboBox.Items.Add("MODERNE-LV2")
                EoComboBox.Items.Add("MODERNE-SP")
                EoComboBox.Items.Add("CLASSIQUE A1")
                EoComboBox.Items.Add("CLASSIQUE A2")
                EoComboBox.Items.Add("TECHNIQUE")
                EoComboBox.Items.Add("FRANCO-ARABE")
                combo_avant()
            End If
        End If
        ' The data load itself happens in the menu item's handler; the log entry and the move to
        ' the first record follow it.
        ChargerToolStripMenuItem.PerformClick()
        suivi("CHARGER LES DONNEES")
        ' verrou_age runs last, once the first record is current.
        CandidatureBindingSource.MoveFirst()
        verrou_age()
    End Sub

    Private Sub chg_ief_Click(sender As Object, e As EventArgs) Handles chg_ief.Click
        ToolStripLabel1.Text = "Chargement en cours."
        ' Owner.Refresh repaints the tool strip so the message is visible during the work below.
        ToolStripLabel1.Owner.Refresh()
        ' traiter_ief updates the locality's rows in the database before anything is read, so the
        ' grids show the updated values.
        traiter_ief()
        autres_donnees()


        charger_option = False
        N_inscritTextBox.Enabled = False
        etat_utilisateur = "modification"


        If _db Like "BFEM" Or _db Like "BFEM OCTOBRE" Then
            EoComboBox.Items.Clear()
            If declaration.an >= 2018 Then
                EoComboBox.Items.Add("MODERNE")
                EoComboBox.Items.Add("CLASSIQUE A1")
                EoComboBox.Items.Add("CLASSIQUE A2")
                EoComboBox.Items.Add("TECHNIQUE")
                EoComboBox.Items.Add("FRANCO-ARABE")
                combo_apres()
            Else
                EoComboBox.Items.Add("MODERNE-LV2")
                EoComboBox.Items.Add("MODERNE-SP")
                EoComboBox.Items.Add("CLASSIQUE A1")
                EoComboBox.Items.Add("CLASSIQUE A2")
                EoComboBox.Items.Add("TECHNIQUE")
                EoComboBox.Items.Add("FRANCO-ARABE")
                combo_avant()
            End If


        End If


        ' Each adapter is pointed at declaration.cnn before it fills. The centre and candidate
        ' tables are restricted to nomIden of the current centre, while the establishment table is
        ' loaded whole.
        CentreTableAdapter.Connection.ConnectionString = declaration.cnn
        CentreTableAdapter.FillBy3(ModelDataSet.centre, nomIden(declaration.numCentre))
        CandidatTableAdapter.Connection.ConnectionString = declaration.cnn
        EtablissementTableAdapter.Connection.ConnectionString = declaration.cnn

        EtablissementBindingSource.RemoveFilter()
        EtablissementTableAdapter.Fill(ModelDataSet.etablissement)
        CandidatBindingSource.RemoveFilter()
        CandidatTableAdapter.FillBy30(ModelDataSet.candidat, nomIden(declaration.numCentre))
        ' changer_etab is hidden in this locality view.
        changer_etab.Visible = False
        ToolStripLabel1.Text = "Prêt"
        ' With zero candidates the ready message is replaced by one saying there are no records.
        If CandidatBindingSource.Count < 1 Then
            ToolStripLabel1.Text = "Pas d'enregistrement..."
        End If

        suivi("CHARGER LES DONNEES")
        CandidatureBindingSource.MoveFirst()
        verrou_age()

    End Sub

    Private Sub BindingNavigatorMoveLastItem_Click(sender As Object, e As EventArgs) Handles BindingNavigatorMoveLastItem.Click
        verrou_age()
    End Sub

    Private Sub N_etablissementComboBox_Leave(sender As Object, e As EventArgs) Handles N_etablissementComboBox.Leave
        ' The establishment text is copied to xetablissement both on entering and on leaving the
        ' box, so it holds the latest text even when the user leaves without a change.
        xetablissement.Text = N_etablissementComboBox.Text
    End Sub

    Private Sub N_etablissementComboBox_Enter(sender As Object, e As EventArgs) Handles N_etablissementComboBox.Enter
        xetablissement.Text = N_etablissementComboBox.Text
    End Sub
    Private Sub bnt_SansEtablissement_Click(sender As Object, e As EventArgs) Handles bnt_SansEtablissement.Click
        ' Swaps the candidate grid for the entries grid and fills the tables behind it; any error
        ' is swallowed and leaves the entries grid shown.
        Try

            CandidatDataGridView.Visible = False
            saisie_DataGridView.Visible = True
            Candidats_etablissementTableAdapter.Connection.ConnectionString = declaration.cnn
            CentreTableAdapter.Connection.ConnectionString = declaration.cnn

            CentreTableAdapter.Fill(ModelDataSet.centre)
            Candidats_etablissementTableAdapter.Fill(ModelDataSet.candidats_etablissement)

        Catch ex As Exception

        End Try
    End Sub

    Private Sub saisie_DataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles saisie_DataGridView.CellContentClick
        ' Only a click in the first column opens the candidate; clicks elsewhere do nothing.
        If e.ColumnIndex = 0 Then
            Me.Refresh()
            CandidatDataGridView.Visible = True
            saisie_DataGridView.Visible = False
            Dim c As Integer
            Dim n As Decimal

            Select Case _route.ToUpper
                ' A route of exactly "C:" means a local drive. Any other route gets a "\\" prefix
                ' and is read as a machine name. For example, route PC1 gives \\PC1\zalsatec
                ' silver\model\log.ana.
                Case "C:"
                    SectionTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & _route & "\zalsatec silver\model\log.ana;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD"
                    AutreTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & _route & "\zalsatec silver\model\log.ana;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD"
                    CandidatureTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & _route & "\zalsatec silver\model\log.ana;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD"
                    LanguesTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & _route & "\zalsatec silver\model\log.ana;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD"

                Case Else
                    SectionTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=\\" & _route & "\zalsatec silver\model\log.ana;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD"
                    AutreTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=\\" & _route & "\zalsatec silver\model\log.ana;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD"
                    CandidatureTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=\\" & _route & "\zalsatec silver\model\log.ana;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD"
                    LanguesTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=\\" & _route & "\zalsatec silver\model\log.ana;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD"
            End Select
            ' The section, autre and candidature tables come from the log database chosen above,
            ' and langues is loaded only for exam type 3. The jury and establishment tables come
            ' from declaration.cnn.
            SectionTableAdapter.Fill(ModelDataSet.section)
            AutreTableAdapter.Fill(ModelDataSet.autre)
            CandidatureTableAdapter.Fill(ModelDataSet.candidature)
            If type_examen = 3 Then LanguesTableAdapter.Fill(ModelDataSet.langues)
            JuryTableAdapter.Connection.ConnectionString = declaration.cnn
            JuryTableAdapter.Fill(ModelDataSet.jury)
            EtablissementTableAdapter.Connection.ConnectionString = declaration.cnn
            EtablissementTableAdapter.Fill(ModelDataSet.etablissement)
            EtablissementBindingSource.RemoveFilter()
            ' The centre number is written without quotes, so the filter compares N_centre as a
            ' number.
            EtablissementBindingSource.Filter = "N_centre=" & _centre.Text
            ' changer_etab is bound to EtablissementBindingSource1, not to the filtered source
            ' above; it shows the name and its value is the establishment number.
            changer_etab.ComboBox.DataSource = EtablissementBindingSource1
            changer_etab.ComboBox.DisplayMember = "nom"
            changer_etab.ComboBox.ValueMember = "N_etablissement"

            ToolStripLabel1.Text = "Prêt"


            ' Convert.ToInt32 and Convert.ToDecimal throw on non-numeric text in _centre or
            ' _n_ordre, and this handler does not catch it.
            c = Convert.ToInt32(_centre.Text)

            n = Convert.ToDecimal(_n_ordre.Text)
            Me.Text = nomCentre(Convert.ToInt32(_centre.Text))
            CandidatTableAdapter.Connection.ConnectionString = declaration.cnn
            ' The whole centre is loaded first so that the filter below can pick the candidate out
            ' of it.
            CandidatTableAdapter.FillBy(ModelDataSet.candidat, c)


            ' Finds the clicked candidate among the centre's rows by first name, last name, birth
            ' value and place. The birth value is compared with =, and the other three with like;
            ' a quote or a wildcard in these texts is escaped.
            CandidatBindingSource.Filter = "prenom like '" & echapper_filtre(_prenom.Text) & "' and nom like '" & echapper_filtre(_nom.Text) & "' and ne ='" & _nele.Text.Replace("'", "''") & "' and lieu like '" & echapper_filtre(_lieu.Text) & "'"
            ' Setting the centre combo to c raises CentreComboBox_SelectedIndexChanged, and so
            ' change_centre, whenever this changes the selection.
            CentreComboBox.SelectedValue = c
            Me.Refresh()
        End If
    End Sub

    Private Sub ErreursDeSaisieToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ErreursDeSaisieToolStripMenuItem.Click

        ' The menu entry does exactly what the no-establishment button does.
        bnt_SansEtablissement.PerformClick()
    End Sub

    Private Sub admisa1_Click(sender As Object, e As EventArgs) Handles admisa1.Click
        ' admisa1 and admisA2 differ only in the code passed to selectionner.
        selectionner("A1")
    End Sub

    Private Sub admisA2_Click(sender As Object, e As EventArgs) Handles admisA2.Click
        selectionner("A2")
    End Sub

    Private Sub option_proComboBox_GotFocus(sender As Object, e As EventArgs) Handles option_proComboBox.GotFocus
        tracer()
    End Sub

    Private Sub Ep2ComboBox_GotFocus(sender As Object, e As EventArgs) Handles Ep2ComboBox.GotFocus
        tracer()
    End Sub

    Private Sub bnt_selectionner_Click(sender As Object, e As EventArgs)
        Me.Refresh()
    End Sub

    Private Sub bnt_charger_Click(sender As Object, e As EventArgs) Handles bnt_charger.Click
        ' Every reload in this form goes through chg_centre, so pressing bnt_charger also resets
        ' the edit state and the section list.
        chg_centre.PerformClick()
    End Sub

    ''' <summary>
    ''' Writes one log row with the form title in capitals, the action text x, the current UTC time,
    ''' the user and the database name. The log database lies under _route, as in the entries
    ''' handler. Any failure is swallowed, so logging never stops the caller.
    ''' </summary>
    Private Sub suivi(x As String)
        Try


            Select Case _route.ToUpper
                Case "C:"
                    Log_utilisateurTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & _route & "\zalsatec silver\model\log.ana;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD"
                Case Else
                    Log_utilisateurTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=\\" & _route & "\zalsatec silver\model\log.ana;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD"

            End Select


            Log_utilisateurTableAdapter.ecrire(Text.ToUpper, x, DateTime.UtcNow, user, _db)
        Catch ex As Exception

        End Try
    End Sub


    ''' <summary>
    ''' Updates one centre's candidates in the database: ARABE sections become FRANCO-ARABE except
    ''' for exam type 3, and a null or empty Ef becomes NON. The jury is cleared to - unless the
    ''' exam type is 2. numCentre is joined straight into each statement, so it has to be numeric
    ''' for the SQL to parse.
    ''' </summary>
    Private Sub traiter()
        ' The shared connection is pointed at cnn on every call, and all statements below run on
        ' this one open connection.
        candidat_OleDbConnection.ConnectionString = cnn
        candidat_OleDbConnection.Open()
        Try
            ' This is an exact string comparison: the BFEM database is skipped, while BFEM OCTOBRE
            ' gets the updates.
            If Not _db = "BFEM" Then
                candidat_OleDbCommand.CommandText = "UPDATE CANDIDAT SET candidat.Eo='FRANCO-ARABE' where candidat.Eo like 'ARABE' and candidat.centre=" & numCentre
                ' ARABE is an option of its own for type 3.
                Dim n As Object = Nothing
                If type_examen <> 3 Then n = candidat_OleDbCommand.ExecuteNonQuery
                ' Null and empty Ef values are handled by three statements that run one after
                ' another; the counts put in n are not used.
                candidat_OleDbCommand.CommandText = "UPDATE CANDIDAT SET candidat.Ef='NON' where candidat.Ef IS NULL and candidat.centre=" & numCentre
                n = candidat_OleDbCommand.ExecuteNonQuery

                candidat_OleDbCommand.CommandText = "UPDATE CANDIDAT SET candidat.Ef='NON' where candidat.Ef like '' and candidat.centre=" & numCentre
                n = candidat_OleDbCommand.ExecuteNonQuery

                candidat_OleDbCommand.CommandText = "UPDATE CANDIDAT SET candidat.Ef='NON' where candidat.Ef = '' and candidat.centre=" & numCentre
                n = candidat_OleDbCommand.ExecuteNonQuery
                candidat_OleDbCommand.CommandText = "UPDATE CANDIDAT SET candidat.jury='-' where candidat.centre=" & numCentre
                ' An exam with juries keeps the juries given to its candidates.
                If type_examen <> 2 Then n = candidat_OleDbCommand.ExecuteNonQuery
            End If

        Finally
            candidat_OleDbConnection.Close()
        End Try
    End Sub


    ''' <summary>
    ''' Same updates as traiter, but for every candidate whose localite matches nomIden of the
    ''' current centre rather than one centre number.
    ''' </summary>
    Private Sub traiter_ief()
        candidat_OleDbConnection.ConnectionString = cnn
        candidat_OleDbConnection.Open()
        Try
            If Not _db = "BFEM" Then
                ' One parameter is bound once and reused. Each statement below has a single ? and
                ' the collection is not cleared between them, so OleDb binds the same locality to
                ' each of them by position.
                candidat_OleDbCommand.Parameters.Clear()
                ' When nomIden gives Nothing, an empty string is bound, and like ? then matches
                ' only rows with an empty localite.
                candidat_OleDbCommand.Parameters.AddWithValue("@localite", If(nomIden(declaration.numCentre), ""))
                candidat_OleDbCommand.CommandText = "UPDATE CANDIDAT SET candidat.Eo='FRANCO-ARABE' where candidat.Eo like 'ARABE' and candidat.localite like ?"
                Dim n As Object = Nothing
                If type_examen <> 3 Then n = candidat_OleDbCommand.ExecuteNonQuery
                candidat_OleDbCommand.CommandText = "UPDATE CANDIDAT SET candidat.Ef='NON' where candidat.Ef IS NULL and candidat.localite like ?"
                n = candidat_OleDbCommand.ExecuteNonQuery

                candidat_OleDbCommand.CommandText = "UPDATE CANDIDAT SET candidat.Ef='NON' where candidat.Ef like '' and candidat.localite like ?"
                n = candidat_OleDbCommand.ExecuteNonQuery

                candidat_OleDbCommand.CommandText = "UPDATE CANDIDAT SET candidat.Ef='NON' where candidat.Ef = '' and candidat.localite like ?"
                n = candidat_OleDbCommand.ExecuteNonQuery
                ' An exam with juries keeps the juries given to its candidates.
                candidat_OleDbCommand.CommandText = "UPDATE CANDIDAT SET candidat.jury='-' where candidat.localite like ?"
                If type_examen <> 2 Then n = candidat_OleDbCommand.ExecuteNonQuery
            End If

        Finally
            candidat_OleDbConnection.Close()
        End Try
    End Sub

    
    Private Sub CentreComboBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CentreComboBox.SelectedIndexChanged

        ' change_centre also runs when the selection is set from code, as after opening a
        ' candidate from the entries grid.
        change_centre()

    End Sub

    ''' <summary>
    ''' Leaving the box re-applies the year's combo routine even when the selection did not change.
    ''' </summary>
    Private Sub EoComboBox_LostFocus(sender As Object, e As EventArgs) Handles EoComboBox.LostFocus
        If declaration.an >= 2018 Then
            combo_apres()
        Else
            combo_avant()
        End If
    End Sub
End Class
