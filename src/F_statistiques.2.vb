' Loads exam statistics into the stat table at national, IA or IDEN level, shows how many rows are
' bound, and opens printed reports. On load, every table adapter is pointed at the shared
' connection string cnn and the lookup tables are filled. The load buttons then call
' charger_donnees followed by nb_etablissement. The report menus fill the shared declaration
' fields (monEtat, selection_repport, server_report, titre_etat) before handing off to F_imprimer,
' so those fields must all be set before afficher_formulaire runs. Paths are built from
' declaration._route, and a value of "C:" is treated as local while any other value is treated as
' a network host.
Imports Zalsatec.Net.declaration
Imports Zalsatec.Net.modelDataSetTableAdapters

Partial Public Class F_statistiques
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Writes one log row to log.ana. When _route is "C:" (in any case), the database path is
    ''' local; otherwise "\\" is prepended, so a route of SRV gives \\SRV\zalsatec
    ''' silver\model\log.ana. Any exception is swallowed, so a failed log write never interrupts the
    ''' caller.
    ''' </summary>
    Private Sub suivi(ByVal x As String)
        Try
            Select Case declaration._route.ToUpper
                Case "C:"

                    Me.Log_utilisateurTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & declaration._route & "\zalsatec silver\model\log.ana;Persist Security Info=True;Jet OLEDB:Database Password=<DB_PASSWORD>"
                Case Else
                    Me.Log_utilisateurTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=\\" & declaration._route & "\zalsatec silver\model\log.ana;Persist Security Info=True;Jet OLEDB:Database Password=<DB_PASSWORD>"
            End Select

            ' The log row holds the form title in upper case, the message x, the UTC time, the
            ' current user and the current database name.
            Me.Log_utilisateurTableAdapter.ecrire(Me.Text.ToUpper, x, Date.UtcNow, declaration.user, declaration._db)

        Catch ex As Exception

        End Try

    End Sub
    Private Sub copy()
        Me.Refresh()
        ' The clipboard is only touched when declaration.d holds an object, so an empty d leaves
        ' the clipboard's current contents in place.
        If declaration.d IsNot Nothing Then Clipboard.SetDataObject(declaration.d)

    End Sub


    Private Sub ChargerToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ChargerToolStripMenuItem.Click
        ' In VB, a string compared with Nothing is also equal to "", so an empty level box stops
        ' the load here with a message.
        If ComboBox_niveau_0.Text = Nothing Then
            MessageBox.Show("Il faut choisir un niveau", "Synemex XP.NET" &
                                    String.Format(" version {0}", My.Application.Info.Version.ToString), MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return
        End If
        Try
            Me.Refresh()

            ToolStripLabel1.Text = "Chargement en cours..."
            mon_type = "stats"
            Stat_allDataGridView.Visible = True

            ' The order matters: nb_etablissement counts rows through StatBindingSource, so it
            ' must run after the fill, or it would report the previous level's count.
            Call charger_donnees()
            Call nb_etablissement()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Synemex XP.NET" &
                                    String.Format(" version {0}", My.Application.Info.Version.ToString), MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try
        ' This is outside the Try, so the status returns to "Prêt" even after an error was shown.
        ToolStripLabel1.Text = "Prêt"
        Me.Refresh()
    End Sub



    Private Sub F_statistiques_FormClosed(sender As Object, e As FormClosedEventArgs)
    End Sub
    Private Sub statistiques_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ToolStripLabel1.Text = "Chargement en cours..."
        ToolStripLabel1.Owner.Refresh()
        ' For values above 3 the columns read Etablissement/Statut, and for exactly 3 they read
        ' Service/Diplôme. Any lower value keeps the headers as they already are.
        Select Case type_examen
            Case Is > 3
                EtablissementDataGridViewTextBoxColumn.HeaderText = "Etablissement"
                AutreDataGridViewTextBoxColumn.HeaderText = "Statut"

            Case 3
                EtablissementDataGridViewTextBoxColumn.HeaderText = "Service"
                AutreDataGridViewTextBoxColumn.HeaderText = "Diplôme"

        End Select

        Try
            ' Each adapter receives cnn before its first Fill. A Fill that ran before its
            ' connection string was set would use whatever the adapter held before.
            OleDbConnection_stat.ConnectionString = cnn
            Ecart_etabTableAdapter.Connection.ConnectionString = cnn
            Entete_noteTableAdapter.Connection.ConnectionString = cnn
            Me.Entete_noteTableAdapter.Fill(Me.ModelDataSet.entete_note)
            Moy_etabTableAdapter.Connection.ConnectionString = cnn
            StatTableAdapter.Connection.ConnectionString = cnn
            R_iaTableAdapter.Connection.ConnectionString = cnn
            Me.R_iaTableAdapter.Fill(Me.ModelDataSet.r_ia)
            R_idenTableAdapter.Connection.ConnectionString = cnn
            ' The IDEN list and nom_ia both come from nomIa(numCentre), so they refer to the same
            ' IA as the current centre.
            Me.R_idenTableAdapter.FillBy(Me.ModelDataSet.r_iden, nomIa(numCentre))
            nom_ia = nomIa(numCentre)
            ComboBox_niveau_0.SelectedIndex = 0
            ToolStripLabel1.Text = "Prêt"
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Synemex XP.NET" &
                                    String.Format(" version {0}", My.Application.Info.Version.ToString), MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try
        Me.Refresh()

    End Sub

    Private Sub charger_donnees()
        ' Index 0 fills the whole table and hides the second selector. Index 1 passes the chosen
        ' IA with "%" for the second parameter, and index 2 passes "%" first and the chosen IDEN
        ' second. Any other index loads nothing.
        Select Case Me.ComboBox_niveau_0.SelectedIndex
            Case 0 'national
                ToolStripLabel1.Text = "Chargement en cours..."
                ToolStripLabel1.Owner.Refresh()
                Me.ComboBox_niveau_1.Visible = False
                Me.StatTableAdapter.Fill(ModelDataSet.stat)
                ToolStripLabel1.Text = "Prêt"
            Case 1 'IA
                ToolStripLabel1.Text = "Chargement en cours..."
                ToolStripLabel1.Owner.Refresh()
                ' nom_ia is only updated at IA level. The national and IDEN levels leave it at its
                ' previous value.
                nom_ia = ComboBox_niveau_1.Text
                Me.StatTableAdapter.FillBy(ModelDataSet.stat, ComboBox_niveau_1.Text, "%")
                ToolStripLabel1.Text = "Prêt"
            Case 2 'l'ensemble des etbs
                ToolStripLabel1.Text = "Chargement en cours..."
                ToolStripLabel1.Owner.Refresh()
                Me.StatTableAdapter.FillBy(ModelDataSet.stat, "%", ComboBox_niveau_1.Text)
                ToolStripLabel1.Text = "Prêt"

            Case Else
        End Select

    End Sub
    Private Sub nb_etablissement()
        ' Shows the number of rows currently bound, for example 42 rows give "Nb
        ' Etablissement:42".
        ToolStripLabel_etablissement.Text = "Nb Etablissement:" & StatBindingSource.Count
    End Sub
    ''' <summary>
    ''' This handler, along with the next two, refreshes the row count and status in the same way.
    ''' </summary>
    Private Sub Stat_allBindingSource_PositionChanged(sender As Object, e As EventArgs)
        Call nb_etablissement()
        ToolStripLabel1.Text = "Prêt"
        Me.Refresh()

    End Sub
    Private Sub Stat_cfeeBindingSource_PositionChanged(sender As Object, e As EventArgs)
        Call nb_etablissement()
        ToolStripLabel1.Text = "Prêt"
        Me.Refresh()

    End Sub
    Private Sub Stat_sixBindingSource_PositionChanged(sender As Object, e As EventArgs)
        Call nb_etablissement()
        ToolStripLabel1.Text = "Prêt"
        Me.Refresh()

    End Sub

    Private Sub ToolStripButton3_Click(sender As Object, e As EventArgs) Handles ToolStripButton3.Click
        Call ChargerToolStripMenuItem_Click(sender, e)
        Try
            ' Computes eta/etp as a percentage rounded to 2 decimals, for example 45 and 60 give
            ' 75. Non-numeric text makes Convert.ToInt32 throw, the error is swallowed, and tx
            ' keeps its old value.
            tx.Text = Math.Round(CDbl(Convert.ToInt32(eta.Text)) / CDbl(Convert.ToInt32(etp.Text)) * 100, 2)
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Runs whatever text OleDbCommand_stat currently holds. The Finally block closes the
    ''' connection even when the command fails.
    ''' </summary>
    Private Sub executer_sql()
        OleDbConnection_stat.ConnectionString = cnn
        OleDbConnection_stat.Open()
        Try
            OleDbCommand_stat.ExecuteReader()
        Finally
            OleDbConnection_stat.Close()
        End Try

    End Sub

    Private Sub ComboBox4_SelectedIndexChanged(sender As Object, e As EventArgs)
        ToolStripLabel1.Text = "Prêt"
        Me.Refresh()

    End Sub
    ''' <summary>
    ''' The null-to-zero updates must run before each total, because in Jet, Null plus a number
    ''' stays Null. For example, Fille 12 with Garcon Null first becomes Garcon 0, and the total is
    ''' then 12. Each statement opens and closes the connection on its own.
    ''' </summary>
    Private Sub formater_zero()
        Try
            OleDbCommand_stat.CommandText = "UPDATE stat SET stat.[Inscrit Garcon] = 0 WHERE stat.[Inscrit Garcon] Is Null;"
            OleDbConnection_stat.Open()
            OleDbCommand_stat.ExecuteReader()
            OleDbConnection_stat.Close()

            OleDbCommand_stat.CommandText = "UPDATE stat SET stat.[Inscrit Fille] = 0 WHERE stat.[Inscrit Fille] Is Null;"
            OleDbConnection_stat.Open()
            OleDbCommand_stat.ExecuteReader()
            OleDbConnection_stat.Close()

            OleDbCommand_stat.CommandText = "UPDATE stat SET stat.[Total Inscrit] = stat.[Inscrit Fille] + stat.[Inscrit Garcon]"
            OleDbConnection_stat.Open()
            OleDbCommand_stat.ExecuteReader()
            OleDbConnection_stat.Close()

            OleDbCommand_stat.CommandText = "UPDATE stat SET stat.[Present Garcon] = 0 WHERE stat.[Present Garcon] Is Null;"
            OleDbConnection_stat.Open()
            OleDbCommand_stat.ExecuteReader()
            OleDbConnection_stat.Close()


            OleDbCommand_stat.CommandText = "UPDATE stat SET stat.[Present Fille] = 0 WHERE stat.[Present Fille] Is Null;"
            OleDbConnection_stat.Open()
            OleDbCommand_stat.ExecuteReader()
            OleDbConnection_stat.Close()


            OleDbCommand_stat.CommandText = "UPDATE stat SET stat.[Total Present] = stat.[Present Fille] + stat.[Present Garcon]"
            OleDbConnection_stat.Open()
            OleDbCommand_stat.ExecuteReader()
            OleDbConnection_stat.Close()

            OleDbCommand_stat.CommandText = "UPDATE stat SET stat.[Admis Garcon] = 0 WHERE stat.[Admis Garcon] Is Null;"
            OleDbConnection_stat.Open()
            OleDbCommand_stat.ExecuteReader()
            OleDbConnection_stat.Close()


            OleDbCommand_stat.CommandText = "UPDATE stat SET stat.[Admis Fille] = 0 WHERE stat.[Admis Fille] Is Null;"
            OleDbConnection_stat.Open()
            OleDbCommand_stat.ExecuteReader()
            OleDbConnection_stat.Close()

            OleDbCommand_stat.CommandText = "UPDATE stat SET stat.[Total Admis] = stat.[Admis Fille] + stat.[Admis Garcon]"
            OleDbConnection_stat.Open()
            OleDbCommand_stat.ExecuteReader()
            OleDbConnection_stat.Close()

        Catch ex As Exception
            ' Updates already executed stay applied. Only the steps after the failing one are
            ' skipped.
            OleDbConnection_stat.Close()
            MessageBox.Show(ex.Message, "Synemex XP.NET" & String.Format(" version {0}", My.Application.Info.Version.ToString), MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    Private Sub affiche_centre()
        F_interface.CentreBindingSource.MoveFirst()
        ' Moves F_interface's centre binding to the row whose N_centre equals the current
        ' numCentre.
        F_interface.CentreBindingSource.Position = F_interface.CentreBindingSource.Find("N_centre", declaration.numCentre)

    End Sub

    Private Sub TextBox2_TextChanged(sender As Object, e As EventArgs)
        ' Keeps rows whose nom starts with the escaped search text, so "Lyc" matches any name
        ' beginning with Lyc.
        Etab_centreBindingSource.Filter = "nom like '" & echapper_filtre(rechercher_TextBox.Text) & "%'"

    End Sub

    Private Sub ListeToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ListeToolStripMenuItem.Click
        ToolStripLabel1.Text = "Chargement en cours..."
        Me.Refresh()
        CentreTableAdapter.Connection.ConnectionString = declaration.cnn
        Me.CentreTableAdapter.Fill(Me.ModelDataSet.centre)
        Etab_centreTableAdapter.Connection.ConnectionString = declaration.cnn
        Me.Etab_centreTableAdapter.Fill(ModelDataSet.etab_centre)
        ' The panel is shown and the search box focused only after both tables have loaded, so
        ' filtering works on complete data.
        Panel_erreur.Visible = True
        rechercher_TextBox.Select()
        ToolStripLabel1.Text = "Prêt"
        Me.Refresh()

    End Sub

    Private Sub StatistiquesToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles StatistiquesToolStripMenuItem1.Click
        If ComboBox_niveau_0.Text = Nothing Then
            ' Unlike the load button, an empty level here only updates the status label and shows
            ' no dialog.
            ToolStripLabel1.Text = "Il faut choisir un niveau..."
            Return
        End If
        Try
            Select Case Me.ComboBox_niveau_0.SelectedIndex
                Case 0 'form etat statistique national
                    declaration.monEtat = New Etat_stat_national
                    declaration.selection_repport = "{stat.Ia} <> ''"

                Case 1 'etat stat ia
                    declaration.monEtat = New Etat_stat_ia
                    ' Single quotes are doubled so a name like O'Neil stays inside the formula's
                    ' quoted literal as O''Neil.
                    declaration.selection_repport = "{stat.Ia} like'" & ComboBox_niveau_1.Text.Replace("'", "''") & "'"

                Case 2 'etbs stat idn
                    ' At IDEN level, "ETABLISSEMENT" selects the per-establishment report and any
                    ' other choice selects the per-centre report. Both use the same IDEN filter.
                    If choix.Text = "ETABLISSEMENT" Then
                        declaration.monEtat = New Etat_stat_iden
                    Else
                        declaration.monEtat = New Etat_stat_centre
                    End If
                    declaration.selection_repport = "{stat.Iden} like'" & ComboBox_niveau_1.Text.Replace("'", "''") & "'"
            End Select

            Select Case declaration._route.ToUpper
                Case "C:"

                    ' The archive file name is the database name followed directly by an and
                    ' ".ana", for example _db "exam" and an "X" give examX.ana.
                    declaration.server_report = declaration._route & "\zalsatec silver\archives\" & declaration._db & declaration.an & ".ana"
                Case Else

                    declaration.server_report = "\\" & declaration._route & "\zalsatec silver\archives\" & declaration._db & declaration.an & ".ana"
            End Select

            declaration.titre_etat = "Statistiques"
            afficher_formulaire(F_imprimer)

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Synemex XP.NET" &
                                    String.Format(" version {0}", My.Application.Info.Version.ToString), MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub StatistiqueParNiveauDétudeToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles StatistiqueParNiveauDétudeToolStripMenuItem.Click
        ' Uses the same local-or-network archive path rule as the statistics report. The fixed
        ' N_centre > 0 formula selects every row with a positive centre number.
        Select Case declaration._route.ToUpper
            Case "C:"

                declaration.server_report = declaration._route & "\zalsatec silver\archives\" & declaration._db & declaration.an & ".ana"
            Case Else
                declaration.server_report = "\\" & declaration._route & "\zalsatec silver\archives\" & declaration._db & declaration.an & ".ana"
        End Select
        declaration.monEtat = New Etat_repartition_diplome
        declaration.selection_repport = "{repartition_diplome.N_centre} >0"
        declaration.titre_etat = "Statistiques par niveau d'étude"
        afficher_formulaire(F_imprimer)
    End Sub


End Class
