' Builds and exports exam statistics from an OLE DB database, all through the shared
' OleDbCommand_stat and OleDbConnection_stat. creer_stats rebuilds the stat table from candidat
' and resultat by way of the temporary tables temp_candidat and temp_resultat, then rebinds the
' grid. The three export buttons each copy a template workbook into the stats folder and append
' rows into a sortie_* table. The level combo boxes choose the Ia or Iden scope used by
' charger_donnees and bnt_calculer, and the parameter check boxes clear one another to act as
' exclusive groups. Each step overwrites CommandText before it runs, so steps must not interleave.
Imports System.Math

Partial Public Class F_statistiques
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Exports the stat rows: the template stats.xls is copied first, so a failed copy throws
    ''' before any row is inserted.
    ''' </summary>
    Private Sub bnt_sortie_stats_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles bnt_sortie_stats.Click
        ToolStripLabel1.Text = "Transfert en cours..."
        ' Refresh repaints now so the status text shows while the copy and insert block the UI
        ' thread.
        Refresh()
        FileCopy("c:\zalsatec silver\model\stats.xls", "c:\zalsatec silver\stats\stats.xls")

        OleDbCommand_stat.CommandType = CommandType.Text
        ' INSERT ... SELECT matches columns by position, so the target and source lists must keep
        ' the same order and count.
        OleDbCommand_stat.CommandText = "INSERT INTO sortie_stats ( Ia, Iden, Etablissement, N_etablissement, autre, [Inscrit Fille], [Inscrit Garcon], [Total Inscrit], [Present Fille], [Present Garcon], [Total Present], [Admis Fille], [Admis Garcon], [Total Admis], [Taux Present Fille], [Taux Present Garcon], [Taux Present], [Taux Admis Fille], [Taux Admis Garcon], [Taux Admis], nom_stat ) SELECT stat.Ia, stat.Iden, stat.Etablissement, stat.N_etablissement, stat.autre, stat.[Inscrit Fille], stat.[Inscrit Garcon], stat.[Total Inscrit], stat.[Present Fille], stat.[Present Garcon], stat.[Total Present], stat.[Admis Fille], stat.[Admis Garcon], stat.[Total Admis], stat.[Taux Present Fille], stat.[Taux Present Garcon], stat.[Taux Present], stat.[Taux Admis Fille], stat.[Taux Admis Garcon], stat.[Taux Admis], stat.nom_stat FROM stat"
        OleDbConnection_stat.Open()
        ' The Finally closes the connection even when the insert throws, so the next export or
        ' calculation can open it again.
        Try
            ' ExecuteNonQuery returns the number of rows written; for example, 42 rows in stat
            ' gives the label "42 lignes transférées".
            x = OleDbCommand_stat.ExecuteNonQuery
            ToolStripLabel1.Text = x & " lignes transférées"
        Finally
            OleDbConnection_stat.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Same copy-then-append sequence as the stat export, using ecart_type.xls and taking rows from
    ''' ecart_etab into sortie_ecart_type.
    ''' </summary>
    Private Sub bnt_sortie_ecart_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles bnt_sortie_ecart.Click
        ToolStripLabel1.Text = "Transfert en cours..."
        Refresh()
        FileCopy("c:\zalsatec silver\model\ecart_type.xls", "c:\zalsatec silver\stats\ecart_type.xls")

        OleDbCommand_stat.CommandType = CommandType.Text
        ' CompteDen11 sits in the eleventh value slot of both lists, so it lines up by position
        ' like every other column.
        OleDbCommand_stat.CommandText = "INSERT INTO sortie_ecart_type ( Ia, Iden, N_etablissement, Etablissement, Statut, ÉcartTypeDen1, ÉcartTypeDen2, ÉcartTypeDen3, ÉcartTypeDen4, ÉcartTypeDen5, ÉcartTypeDen6, ÉcartTypeDen7, ÉcartTypeDen8, ÉcartTypeDen9, ÉcartTypeDen10, CompteDen11, ÉcartTypeDen12, ÉcartTypeDen13, ÉcartTypeDen14, ÉcartTypeDen15, ÉcartTypeDe2n1, ÉcartTypeDe2n2, ÉcartTypeDe2n3, ÉcartTypeDe2n4, ÉcartTypeDe2n5, ÉcartTypeDe2n6, ÉcartTypeDe2n7, ÉcartTypeDe2n8, ÉcartTypeDe2n9, ÉcartTypeDe2n10, ÉcartTypeDe2n11, ÉcartTypeDe2n12, ÉcartTypeDe2n13, ÉcartTypeDe2n14, ÉcartTypeDe2n15 ) SELECT ecart_etab.Ia, ecart_etab.Iden, ecart_etab.N_etablissement, ecart_etab.Etablissement, ecart_etab.Statut, ecart_etab.ÉcartTypeDen1, ecart_etab.ÉcartTypeDen2, ecart_etab.ÉcartTypeDen3, ecart_etab.ÉcartTypeDen4, ecart_etab.ÉcartTypeDen5, ecart_etab.ÉcartTypeDen6, ecart_etab.ÉcartTypeDen7, ecart_etab.ÉcartTypeDen8, ecart_etab.ÉcartTypeDen9, ecart_etab.ÉcartTypeDen10, ecart_etab.CompteDen11, ecart_etab.ÉcartTypeDen12, ecart_etab.ÉcartTypeDen13, ecart_etab.ÉcartTypeDen14, ecart_etab.ÉcartTypeDen15, ecart_etab.ÉcartTypeDe2n1, ecart_etab.ÉcartTypeDe2n2, ecart_etab.ÉcartTypeDe2n3, ecart_etab.ÉcartTypeDe2n4, ecart_etab.ÉcartTypeDe2n5, ecart_etab.ÉcartTypeDe2n6, ecart_etab.ÉcartTypeDe2n7, ecart_etab.ÉcartTypeDe2n8, ecart_etab.ÉcartTypeDe2n9, ecart_etab.ÉcartTypeDe2n10, ecart_etab.ÉcartTypeDe2n11, ecart_etab.ÉcartTypeDe2n12, ecart_etab.ÉcartTypeDe2n13, ecart_etab.ÉcartTypeDe2n14, ecart_etab.ÉcartTypeDe2n15 FROM ecart_etab"
        OleDbConnection_stat.Open()
        Try
            x = OleDbCommand_stat.ExecuteNonQuery
            ToolStripLabel1.Text = x & " lignes transférées"
        Finally
            OleDbConnection_stat.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Same copy-then-append sequence, using moyenne.xls and taking rows from moy_etab into
    ''' sortie_moyenne.
    ''' </summary>
    Private Sub bnt_sortie_moyenne_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles bnt_sortie_moyenne.Click
        ToolStripLabel1.Text = "Transfert en cours..."
        Refresh()
        FileCopy("c:\zalsatec silver\model\moyenne.xls", "c:\zalsatec silver\stats\moyenne.xls")

        OleDbCommand_stat.CommandType = CommandType.Text
        OleDbCommand_stat.CommandText = "INSERT INTO sortie_moyenne ( Ia, Iden, N_etablissement, Etablissement, Statut, MoyenneDen1, MoyenneDen2, MoyenneDen3, MoyenneDen4, MoyenneDen5, MoyenneDen6, MoyenneDen7, MoyenneDen8, MoyenneDen9, MoyenneDen10, MoyenneDen11, MoyenneDen12, MoyenneDen13, MoyenneDen14, MoyenneDen15, MoyenneDe2n1, MoyenneDe2n2, MoyenneDe2n3, MoyenneDe2n4, MoyenneDe2n5, MoyenneDe2n6, MoyenneDe2n7, MoyenneDe2n8, MoyenneDe2n9, MoyenneDe2n10, MoyenneDe2n11, MoyenneDe2n12, MoyenneDe2n13, MoyenneDe2n14, MoyenneDe2n15 ) SELECT moy_etab.Ia, moy_etab.Iden, moy_etab.N_etablissement, moy_etab.Etablissement, moy_etab.Statut, moy_etab.MoyenneDen1, moy_etab.MoyenneDen2, moy_etab.MoyenneDen3, moy_etab.MoyenneDen4, moy_etab.MoyenneDen5, moy_etab.MoyenneDen6, moy_etab.MoyenneDen7, moy_etab.MoyenneDen8, moy_etab.MoyenneDen9, moy_etab.MoyenneDen10, moy_etab.MoyenneDen11, moy_etab.MoyenneDen12, moy_etab.MoyenneDen13, moy_etab.MoyenneDen14, moy_etab.MoyenneDen15, moy_etab.MoyenneDe2n1, moy_etab.MoyenneDe2n2, moy_etab.MoyenneDe2n3, moy_etab.MoyenneDe2n4, moy_etab.MoyenneDe2n5, moy_etab.MoyenneDe2n6, moy_etab.MoyenneDe2n7, moy_etab.MoyenneDe2n8, moy_etab.MoyenneDe2n9, moy_etab.MoyenneDe2n10, moy_etab.MoyenneDe2n11, moy_etab.MoyenneDe2n12, moy_etab.MoyenneDe2n13, moy_etab.MoyenneDe2n14, moy_etab.MoyenneDe2n15 FROM moy_etab"
        OleDbConnection_stat.Open()
        Try
            x = OleDbCommand_stat.ExecuteNonQuery
            ToolStripLabel1.Text = x & " lignes transférées"
        Finally
            OleDbConnection_stat.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Sets the status on F_interface around displaying frm. WindowState is set to Normal after
    ''' Show, so a form left minimized comes back at its normal size.
    ''' </summary>
    Private Sub afficher_formulaire(ByVal frm As Form)
        F_interface.Label_etat.Text = "Impression en cours.."
        Refresh()
        frm.ShowInTaskbar = True
        frm.Hide()
        frm.Show()
        frm.WindowState = FormWindowState.Normal
        F_interface.Label_etat.Text = "Prêt"
        Refresh()
    End Sub
    Private Sub F_statistiques_Resize(ByVal sender As Object, ByVal e As System.EventArgs)
        F_interface.WindowState = FormWindowState.Maximized
    End Sub

    Private Sub fermer_erreur_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles fermer_erreur.Click
        Panel_erreur.Visible = False
    End Sub

    Private Sub fermer_total_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Panel_total.Visible = False
    End Sub
    ''' <summary>
    ''' Computes the totals for the chosen scope through three StatTableAdapter queries. The
    ''' adapter's connection string is set from cnn first, so the queries use the current database.
    ''' </summary>
    Private Sub bnt_calculer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bnt_calculer.Click
        'declaration nécessaire pour lancer la cnx
        Try
            StatTableAdapter.Connection.ConnectionString = cnn
            ToolStripLabel1.Text = "Calcul en cours..."
            Refresh()
            Panel_total.Visible = True
            ' The totals are those of the level shown, as charger_donnees loads it.
            Dim ia As String = If(ComboBox_niveau_0.SelectedIndex = 1, ComboBox_niveau_1.Text, "%")
            ' For example, with SelectedIndex 2 and level text "X", ia is "%" and iden is "X".
            ' With index 0, both are "%".
            Dim iden As String = If(ComboBox_niveau_0.SelectedIndex = 2, ComboBox_niveau_1.Text, "%")
            ti = StatTableAdapter.total_inscrit(ia, iden)
            tp = StatTableAdapter.total_present(ia, iden)
            ta = StatTableAdapter.total_admis(ia, iden)

            Panel_stat.Visible = True
            tti.Text = ti
            ttp.Text = tp
            tta.Text = ta
            ' Admission rate as a percentage of those present, rounded to two decimals; for
            ' example, ta 45 and tp 60 give 75.
            Label_ta.Text = Round((ta / tp) * 100, 2)
            ToolStripLabel1.Text = "Prêt"
            Refresh()
        Catch ex As Exception
            OleDbConnection_stat.Close()
            MessageBox.Show(ex.Message, "Synemex XP.NET" & String.Format(" version {0}", My.Application.Info.Version.ToString), MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub rechercher_TextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rechercher_TextBox.TextChanged
        ' Keeps only establishments whose nom starts with the typed text. The text passes through
        ' echapper_filtre before it is placed inside the quoted pattern.
        Etab_centreBindingSource.Filter = "nom like '" & echapper_filtre(rechercher_TextBox.Text) & "%'"
    End Sub
    Private Sub r_etab_TextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles r_etab_TextBox.TextChanged
        ' Same prefix filter on the statistics grid, by Etablissement.
        StatBindingSource.Filter = "Etablissement like '" & echapper_filtre(r_etab_TextBox.Text) & "%'"
        Try
            ' Recomputes the rate from the eta and etp fields; for example, "30" and "40" give 75.
            ' If a conversion throws, such as on empty or non-numeric text, tx keeps its previous
            ' value.
            tx.Text = Round((Convert.ToInt32(eta.Text) / Convert.ToInt32(etp.Text)) * 100, 2)
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Rebinds the second combo box for the chosen level, then reloads the data. Index 0 keeps its
    ''' current binding, index 1 lists Ia values from r_ia, and index 2 lists Iden values for
    ''' nom_ia. Any other index does nothing.
    ''' </summary>
    Private Sub ComboBox_niveau_0_DropDownClosed(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox_niveau_0.DropDownClosed

        Select Case ComboBox_niveau_0.SelectedIndex

            Case 0
                ComboBox_niveau_1.Visible = True
                choix.Visible = False
                charger_donnees()
            Case 1
                ComboBox_niveau_1.Visible = True
                choix.Visible = False

                ComboBox_niveau_1.DataSource = RiaBindingSource
                ComboBox_niveau_1.DisplayMember = "c1"
                ComboBox_niveau_1.ValueMember = "c1"
                ' r_ia is filled before ComboBox_niveau_1.Text is read, so FillBy receives a value
                ' from the refreshed list.
                R_iaTableAdapter.Fill(ModelDataSet.r_ia)
                StatTableAdapter.FillBy(ModelDataSet.stat, ComboBox_niveau_1.Text, "%")
                charger_donnees()
            Case 2
                ComboBox_niveau_1.Visible = True
                choix.Visible = True
                choix.Text = "ETABLISSEMENT"
                ComboBox_niveau_1.DataSource = RidenBindingSource
                ComboBox_niveau_1.DisplayMember = "c2"
                ComboBox_niveau_1.ValueMember = "c2"
                ' The Iden list is limited to the establishments under nom_ia.
                R_idenTableAdapter.FillBy(ModelDataSet.r_iden, nom_ia)
                charger_donnees()


        End Select

    End Sub

    ''' <summary>
    ''' Closing the dropdown and changing the selection both reload, so the grid follows the second
    ''' level whichever way it changes.
    ''' </summary>
    Private Sub ComboBox_niveau_1_DropDownClosed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox_niveau_1.DropDownClosed
        charger_donnees()
    End Sub

    Private Sub ComboBox_niveau_1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox_niveau_1.SelectedIndexChanged

        charger_donnees()
    End Sub

    Private Sub CopierToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopierToolStripMenuItem.Click
        copy()
    End Sub

    Private Sub Etab_centreDataGridView_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Etab_centreDataGridView.Click
        ' d holds the selected cells of whichever grid was clicked last. GetClipboardContent
        ' returns Nothing when no cell is selected.
        d = Etab_centreDataGridView.GetClipboardContent
    End Sub

    Private Sub Stat_allDataGridView_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Stat_allDataGridView.Click
        d = Stat_allDataGridView.GetClipboardContent
    End Sub
    ''' <summary>
    ''' Rebuilds the stat table in order: normalise candidat, clear stat and the temp tables, stage
    ''' filtered candidates and results, run stat_all, apply the optional category deletion, run
    ''' mon_sql and formater_zero, then refill. The grid is detached during the rebuild and rebound
    ''' to StatBindingSource afterwards.
    ''' </summary>
    Private Sub creer_stats()
        ToolStripLabel1.Text = "Création du fichier en cours..."
        Stat_allDataGridView.DataSource = Nothing
        Refresh()

        ' For exam types 1 and 3, every candidate's jury is reset to '-' before the statistics are
        ' built.
        If type_examen = 1 Or type_examen = 3 Then
            OleDbCommand_stat.CommandType = CommandType.Text
            OleDbCommand_stat.CommandText = "Update candidat Set candidat.jury = '-'"
            executer_sql()
        End If
        OleDbCommand_stat.CommandType = CommandType.Text
        ' Copies the establishment name and autre onto each candidate, matching on both
        ' establishment number and centre.
        OleDbCommand_stat.CommandText = "UPDATE etablissement INNER JOIN candidat ON (etablissement.N_etablissement = candidat.N_etablissement) AND (etablissement.N_centre = candidat.centre) SET candidat.etablissement = [etablissement].[nom], candidat.autre = [etablissement].[autre]
        WHERE(((candidat.N_etablissement) = [etablissement].[N_etablissement]))"
        executer_sql()
        ' Normalises eo and sets empty sexe to 'M', so these candidates fall into one language
        ' group and one sex group.
        OleDbCommand_stat.CommandText = "UPDATE candidat SET eo='FRANCAIS' WHERE eo='Français'"
        executer_sql()
        OleDbCommand_stat.CommandText = "UPDATE candidat SET sexe='M' WHERE sexe=''"
        executer_sql()
        ' stat and both temp tables are emptied first, so the run starts only from rows staged
        ' below.
        OleDbCommand_stat.CommandText = "DELETE * from stat"
        executer_sql()
        OleDbCommand_stat.CommandText = "DELETE * from temp_candidat"
        executer_sql()
        OleDbCommand_stat.CommandText = "DELETE * from temp_resultat"
        executer_sql()
        ' condition_where_candidat is appended right after "FROM candidat", so it must be text
        ' that is valid there, such as a WHERE clause.
        OleDbCommand_stat.CommandText = "INSERT INTO temp_candidat ( N_ordre, N_inscrit, N_correction, centre, jury, nom, prenom, ne, lieu, N_etablissement, etablissement, autre, localite, eps, lv1, lv2, Eo, Ep, Ef, resultat, sexe, n1, n2, n3, n4, n5, n6, n7, n8, n9, n10, n11, n12, n13, n14, n15, total1, total_6eme, 2n1, 2n2, 2n3, 2n4, 2n5, 2n6, 2n7, 2n8, 2n9, 2n10, 2n11, 2n12, 2n13, 2n14, 2n15, oral, total2, etat, Candidature, login, date_heure, etat_inistial, etat_modifie, date_modification, code_entete, diplome, matricule, etape1, etape2, etape3, moy_etape, moy )
        SELECT candidat.N_ordre, candidat.N_inscrit, candidat.N_correction, candidat.centre, candidat.jury, candidat.nom, candidat.prenom, candidat.ne, candidat.lieu, candidat.N_etablissement, candidat.etablissement, candidat.autre, candidat.localite, candidat.eps, candidat.lv1, candidat.lv2, candidat.Eo, candidat.Ep, candidat.Ef, candidat.resultat, candidat.sexe, candidat.n1, candidat.n2, candidat.n3, candidat.n4, candidat.n5, candidat.n6, candidat.n7, candidat.n8, candidat.n9, candidat.n10, candidat.n11, candidat.n12, candidat.n13, candidat.n14, candidat.n15, candidat.total1, candidat.total_6eme, candidat.[2n1], candidat.[2n2], candidat.[2n3], candidat.[2n4], candidat.[2n5], candidat.[2n6], candidat.[2n7], candidat.[2n8], candidat.[2n9], candidat.[2n10], candidat.[2n11], candidat.[2n12], candidat.[2n13], candidat.[2n14], candidat.[2n15], candidat.oral, candidat.total2, candidat.etat, candidat.Candidature, candidat.login, candidat.date_heure, candidat.etat_inistial, candidat.etat_modifie, candidat.date_modification, candidat.code_entete, candidat.diplome, candidat.matricule, candidat.etape1, candidat.etape2, candidat.etape3, candidat.moy_etape, candidat.moy
        FROM candidat " & condition_where_candidat
        executer_sql()

        ' Stages result rows the same way, filtered by condition_where_resultat.
        OleDbCommand_stat.CommandText = "INSERT INTO temp_resultat ( N_ordre, N_inscrit, N_correction, centre, jury, nom, prenom, ne, lieu, N_etablissement, etablissement, autre, localite, eps, lv1, lv2, Eo, Ep, Ef, resultat, sexe, n1, n2, n3, n4, n5, n6, n7, n8, n9, n10, n11, n12, n13, n14, n15, total1, total_6eme, 2n1, 2n2, 2n3, 2n4, 2n5, 2n6, 2n7, 2n8, 2n9, 2n10, 2n11, 2n12, 2n13, 2n14, 2n15, oral, total2, etat, Candidature, login, date_heure, etat_inistial, etat_modifie, date_modification, code_entete, diplome, matricule, etape1, etape2, etape3, moy_etape, moy )
        SELECT resultat.N_ordre, resultat.N_inscrit, resultat.N_correction, resultat.centre, resultat.jury, resultat.nom, resultat.prenom, resultat.ne, resultat.lieu, resultat.N_etablissement, resultat.etablissement, resultat.autre, resultat.localite, resultat.eps, resultat.lv1, resultat.lv2, resultat.Eo, resultat.Ep, resultat.Ef, resultat.resultat, resultat.sexe, resultat.n1, resultat.n2, resultat.n3, resultat.n4, resultat.n5, resultat.n6, resultat.n7, resultat.n8, resultat.n9, resultat.n10, resultat.n11, resultat.n12, resultat.n13, resultat.n14, resultat.n15, resultat.total1, resultat.total_6eme, resultat.[2n1], resultat.[2n2], resultat.[2n3], resultat.[2n4], resultat.[2n5], resultat.[2n6], resultat.[2n7], resultat.[2n8], resultat.[2n9], resultat.[2n10], resultat.[2n11], resultat.[2n12], resultat.[2n13], resultat.[2n14], resultat.[2n15], resultat.oral, resultat.total2, resultat.etat, resultat.Candidature, resultat.login, resultat.date_heure, resultat.etat_inistial, resultat.etat_modifie, resultat.date_modification, resultat.code_entete, resultat.diplome, resultat.matricule, resultat.etape1, resultat.etape2, resultat.etape3, resultat.moy_etape, resultat.moy
        FROM resultat " & condition_where_resultat
        executer_sql()

        OleDbConnection_stat.ConnectionString = cnn
        OleDbConnection_stat.Open()
        Try
            ' stat_all is run while the shared connection is open. The Finally closes it even when
            ' the command fails.
            stat_all.ExecuteReader()
        Finally
            OleDbConnection_stat.Close()
        End Try

        ' The staged rows are removed once stat_all has run.
        OleDbCommand_stat.CommandText = "DELETE * from temp_candidat"
        executer_sql()
        OleDbCommand_stat.CommandText = "DELETE * from temp_resultat"
        executer_sql()
        Stat_allDataGridView.DataSource = StatBindingSource
        ToolStripLabel1.Text = "Chargement du fichier en cours..."
        ToolStripLabel1.Owner.Refresh()

        Dim sql_forme As String = ""
        ' When cl_CheckBox is ticked, the text of choix_ComboBox picks which rows of stat to
        ' delete. For example, "PUBLIC" deletes rows whose autre contains PR, CL, CI, PL or PP,
        ' which keeps the public ones. "G1" and "G2" delete rows by resultat.
        If cl_CheckBox.Checked Then
            Select Case choix_ComboBox.Text
                Case "SANS CL"
                    sql_forme = "WHERE stat.autre Like '%CL%' OR  stat.autre Like '%CI%';"
                Case "CL"
                    sql_forme = "WHERE stat.autre Like '%PU%' OR stat.autre Like '%PR%' OR stat.autre Like '%PL%' OR stat.autre Like '%PP%' OR stat.autre Like '%FA%' OR stat.autre Like '%AR%' OR stat.autre Like '%AS%' OR stat.autre Like '%CP%' OR stat.autre Like '%CO%'"

                Case "PRIVE"
                    sql_forme = "WHERE stat.autre Like '%PU%' OR stat.autre Like '%CL%' OR stat.autre Like '%CI%' OR stat.autre Like 'FAPU' OR stat.autre Like 'ARPU' OR stat.autre Like 'ASPU'OR stat.autre Like '%CO%' "
                Case "PUBLIC"
                    sql_forme = "WHERE stat.autre Like '%PR%' OR stat.autre Like '%CL%' OR stat.autre Like '%CI%' OR stat.autre Like '%PL%' OR stat.autre Like '%PP%'"
                Case "FA"
                    sql_forme = "WHERE stat.autre Like 'PU%' OR stat.autre Like 'PR%' OR stat.autre Like 'PL%' OR stat.autre Like 'PP%' OR stat.autre Like 'CL%' OR stat.autre Like 'CI%' OR stat.autre Like '%AS%' OR stat.autre Like '%CP%' OR stat.autre Like '%CO%'"
                Case "G1"
                    sql_forme = "WHERE stat.resultat Like 'G1'"
                Case "G2"
                    sql_forme = "WHERE stat.resultat Like 'G2'"


            End Select
            ' If the choice text matches no case, sql_forme stays empty and the DELETE has no
            ' WHERE, so it removes every row of stat.
            OleDbCommand_stat.CommandText = "DELETE stat.Ia, stat.Iden, stat.Etablissement, stat.N_etablissement, stat.autre, stat.[Inscrit Fille], stat.[Inscrit Garcon], stat.[Total Inscrit], stat.[Present Fille], stat.[Present Garcon], stat.[Total Present], stat.[Admis Fille], stat.[Admis Garcon], stat.[Total Admis], stat.[Taux Present Fille], stat.[Taux Present Garcon], stat.[Taux Present], stat.[Taux Admis Fille], stat.[Taux Admis Garcon], stat.[Taux Admis], stat.nom_stat FROM stat " & sql_forme
            executer_sql()
        End If

        ' mon_sql runs after the optional deletion, and formater_zero follows, before the grid is
        ' refilled.
        OleDbCommand_stat.CommandText = mon_sql
        executer_sql()
        formater_zero()

        Try
            ' If Fill throws, the error is swallowed and ModelDataSet.stat keeps whatever it held
            ' before.
            StatTableAdapter.Fill(ModelDataSet.stat)
        Catch ex As Exception
        End Try

        OleDbCommand_stat.CommandText = "DELETE * from temp_candidat"
        executer_sql()
        OleDbCommand_stat.CommandText = "DELETE * from temp_candidat"
        executer_sql()
        OleDbCommand_stat.CommandText = "DELETE * from temp_resultat"
        executer_sql()
        ToolStripLabel1.Text = "Prêt"
        ' The count comes from StatBindingSource after the refill and any active filter.
        ToolStripLabel_etablissement.Text = StatBindingSource.Count & " Etablissements"
        Refresh()
        parametres_Panel.Visible = False

    End Sub

    Private Sub fermer_parametres_Click(sender As Object, e As EventArgs) Handles fermer_parametres.Click
        parametres_Panel.Visible = False
    End Sub

    Private Sub ToolStripButton2_Click(sender As Object, e As EventArgs) Handles ToolStripButton2.Click
        ' Opens the parameter panel with every option cleared and the category choice disabled, so
        ' each run starts from no filter.
        parametres_Panel.Visible = True
        general_CheckBox.Checked = False
        sixieme_CheckBox.Checked = False
        cfee_CheckBox.Checked = False
        francais_CheckBox.Checked = False
        arabe_CheckBox.Checked = False
        cl_CheckBox.Checked = False
        choix_ComboBox.Enabled = False
        parametres_Panel.Refresh()

    End Sub

    ''' <summary>
    ''' Français and arabe exclude each other: checking one clears the other.
    ''' </summary>
    Private Sub francais_CheckBox_Click(sender As Object, e As EventArgs) Handles francais_CheckBox.Click
        arabe_CheckBox.Checked = False
    End Sub

    Private Sub NationalEtParÉtablissementToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles NationalEtParÉtablissementToolStripMenuItem.Click

        ' Sets the shared report settings that F_imprimer reads, so they must be assigned before
        ' afficher_formulaire shows it. The selection formula selects every Iden.
        monEtat = New Etat_stat_centre()
        selection_repport = "{stat.Iden} like'*'"
        ' ToUpper lets "c:" match too. Any other route is treated as a server name, for example
        ' "srv" gives \\srv\zalsatec silver\archives\ followed by _db, an and ".ana".
        Select Case _route.ToUpper

            Case "C:"
                server_report = _route & "\zalsatec silver\archives\" & _db & an & ".ana"
            Case Else
                server_report = "\\" & _route & "\zalsatec silver\archives\" & _db & an & ".ana"
        End Select
        titre_etat = "Statistiques"
        afficher_formulaire(F_imprimer)
    End Sub

    Private Sub arabe_CheckBox_Click(sender As Object, e As EventArgs) Handles arabe_CheckBox.Click
        francais_CheckBox.Checked = False
    End Sub

    ''' <summary>
    ''' General, sixième and CFEE form one exclusive group: clicking any one clears the other two,
    ''' and the clicked box keeps the state the click gave it.
    ''' </summary>
    Private Sub cfee_CheckBox_Click(sender As Object, e As EventArgs) Handles cfee_CheckBox.Click
        general_CheckBox.Checked = False
        sixieme_CheckBox.Checked = False
    End Sub

    Private Sub sixieme_CheckBox_Click(sender As Object, e As EventArgs) Handles sixieme_CheckBox.Click
        general_CheckBox.Checked = False
        cfee_CheckBox.Checked = False
    End Sub

    Private Sub general_CheckBox_Click(sender As Object, e As EventArgs) Handles general_CheckBox.Click
        sixieme_CheckBox.Checked = False
        cfee_CheckBox.Checked = False
    End Sub

End Class
