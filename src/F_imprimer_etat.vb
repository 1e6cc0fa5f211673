' Lets the user pick a report and a scope level, builds a record selection formula for that
' report, and then opens the print form. A print click runs nom_rapport, which stores a report
' object in monEtat and sets the three clause fields. It then calls one of three builders, which
' write the combined formula into selection_repport. affiche_code then either prints at once or
' first asks for a code in Panel_code. Printing runs traiter to normalise candidate rows of the
' chosen centre, sets server_report and shows F_imprimer. The clause fields, b1 and b2 persist
' between clicks, so each report case must reset what it does not use.
Imports System.Data.OleDb


Public Class F_imprimer_etat


    ''' <summary>
    ''' Clause fragments that the mon_filtre* methods append after the scope clause, always in the
    ''' order plus, option, sexe; a value of Nothing adds nothing to the formula.
    ''' </summary>
    Dim filtre_plus As String
    Dim filtre_option As String
    Dim filtre_sexe As String

    ''' <summary>
    ''' Fills the scope list and the report list, and loads the lookup tables behind the IA, IEF,
    ''' centre, school and jury combo boxes. Each adapter is given cnn before it fills.
    ''' </summary>
    Private Sub imprimer_etat_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        filtre_option = Nothing
        ToolStripLabel4.Text = "Chargement en cours..."
        Try


            ComboBox_filtre.Items.Add("NATIONAL")
            ComboBox_filtre.Items.Add("IA")
            ComboBox_filtre.Items.Add("IEF")
            ComboBox_filtre.Items.Add("CENTRE")
            ComboBox_filtre.Items.Add("JURY")
            Label_etab.Text = "ETAB.:"
            ' type_examen 1 or 2 adds ETABLISSEMENT, and 3 adds SERVICE and relabels the school
            ' label; any other value adds neither, so JURY is then the last level.
            Select Case type_examen
                Case 1
                    ComboBox_filtre.Items.Add("ETABLISSEMENT")
                Case 2
                    ComboBox_filtre.Items.Add("ETABLISSEMENT")
                Case 3
                    Label_etab.Text = "SERV.:"
                    ComboBox_filtre.Items.Add("SERVICE")
            End Select

            R_iaTableAdapter.Connection.ConnectionString = cnn
            ' A failure loading r_ia, r_iden or r_centre is swallowed, which leaves that table
            ' empty and lets loading go on. The etablissement and jury fills below have no handler
            ' of their own, so an exception there jumps to the outer Catch and skips building the
            ' report list.
            Try
                ' Only the IA rows matching ia_choisi are loaded.
                Me.R_iaTableAdapter.FillBy(ModelDataSet.r_ia, ia_choisi)
            Catch ex As Exception

            End Try
            R_idenTableAdapter.Connection.ConnectionString = cnn
            Try
                Me.R_idenTableAdapter.Fill(Me.ModelDataSet.r_iden)
            Catch ex As Exception

            End Try
            R_centreTableAdapter.Connection.ConnectionString = cnn
            Try
                Me.R_centreTableAdapter.Fill(Me.ModelDataSet.r_centre)
            Catch ex As Exception

            End Try
            EtablissementTableAdapter.Connection.ConnectionString = cnn
            EtablissementTableAdapter.Fill(Me.ModelDataSet.etablissement)
            JuryTableAdapter.Connection.ConnectionString = cnn
            JuryTableAdapter.Fill(Me.ModelDataSet.jury)
            ' The three calls pair each binding source with the next one through a relation name,
            ' running from the IA level down to the school level in that order.
            suivre(RiaBindingSource, RiaridenBindingSource, "r_ia_r_iden")
            suivre(RiaridenBindingSource, RidenrcentreBindingSource, "r_iden_r_centre")
            suivre(RidenrcentreBindingSource, RcentreetablissementBindingSource, "r_centre_etablissement")

            ' Type-specific reports come first in the list, followed by the reports shared by
            ' every type.
            ComboBox_imprimer.Items.Clear()
            Select Case type_examen
                Case 1
                    ComboBox_imprimer.Items.Add("AVIS")
                    ComboBox_imprimer.Items.Add("ORIENTATION")
                    ComboBox_imprimer.Items.Add("MARIAMA BA")
                Case 2
                    ComboBox_imprimer.Items.Add("AVIS")
                    ComboBox_imprimer.Items.Add("ORIENTATION")
                    ComboBox_imprimer.Items.Add("STATISTIQUES PAR EPREUVE")
                Case 3
                    ComboBox_imprimer.Items.Add("STATISTIQUES PAR EPREUVE")
                    ComboBox_imprimer.Items.Add("ADMIS-PROFESSIONNEL")
                    ComboBox_imprimer.Items.Add("ATTENTE-PROFESSIONNEL")
            End Select

            ComboBox_imprimer.Items.Add("CONVOCATION COMMISSION")
            ComboBox_imprimer.Items.Add("CONVOCATIONS")
            ComboBox_imprimer.Items.Add("LISTE D'APPEL")
            ComboBox_imprimer.Items.Add("LISTE DES COMMISSIONS")
            ComboBox_imprimer.Items.Add("LISTE DES ADMIS")
            ComboBox_imprimer.Items.Add("LISTE DES ADMISSIBLES")
            ComboBox_imprimer.Items.Add("LISTE D'ATTENTE")
            ComboBox_imprimer.Items.Add("LISTE DE CONTROLE")
            ComboBox_imprimer.Items.Add("LISTE DES CENTRES")
            ComboBox_imprimer.Items.Add("LISTE ETABLISSEMENT PAR CENTRES")
            ComboBox_imprimer.Items.Add("LISTE EPS")
            ComboBox_imprimer.Items.Add("REPARTITION PAR CANDIDATURE")
            ComboBox_imprimer.Items.Add("REPARTITION PAR SEXE")
            ComboBox_imprimer.Items.Add("REPARTITION PAR EPREUVE")
            ComboBox_imprimer.Items.Add("REPARTITION ADMIS PAR STATUT")
            ComboBox_imprimer.Items.Add("SELECTIONNES A L'ECRIT")
            ComboBox_imprimer.Items.Add("SELECTIONNES")
            ComboBox_imprimer.Items.Add("ANONYMAT")
            ComboBox_imprimer.Items.Add("LEVER L'ANONYMAT")
            ComboBox_imprimer.Items.Add("HISTORIQUE DE SAISIE")
            ' The comparison is exact: "BFEM" gets the group statements and the bounds report, and
            ' every other name gets the oral and written statements.
            If _db = "BFEM" Then
                ComboBox_imprimer.Items.Add("RELEVE DU 2EME GROUPE")
                ComboBox_imprimer.Items.Add("RELEVE DU 1ER GROUPE")
                ComboBox_imprimer.Items.Add("BORNES NOTES ECRITES")
            Else
                ComboBox_imprimer.Items.Add("RELEVE NOTES ORALES")
                ComboBox_imprimer.Items.Add("RELEVE NOTES ECRITES")
            End If

            ComboBox_imprimer.Items.Add("ATTESTATION")
            EtablissementTableAdapter.Fill(Me.ModelDataSet.etablissement)
            JuryTableAdapter.Fill(Me.ModelDataSet.jury)

            ToolStripLabel4.Text = "Prêt"
        Catch ex As Exception
            ' On any load error the status label keeps "Chargement en cours..." and the lists hold
            ' whatever was added before the error.
            MessageBox.Show(ex.Message, "Synemex XP.NET" & String.Format(" version {0}", My.Application.Info.Version.ToString), MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        Me.Refresh()
    End Sub

    ''' <summary>
    ''' Builds the clause fragments and monEtat for the report named in ComboBox_imprimer. Candidate
    ''' reports go through mon_repport, reports on the selection table go through
    ''' mon_repport_selection, and reports on the resultat table go through mon_repport_admis.
    ''' </summary>
    Private Sub nom_rapport()
        ' Commits any pending edit in the focused control before its text is read.
        Me.Validate()
        Dim option_enre As Object = ComboBox_option.Text
        ' The option becomes a prefix pattern: empty text gives "*", which matches any Eo value,
        ' and "fr" gives "FR*".
        If option_enre = "" Then option_enre = "*" Else option_enre = UCase(ComboBox_option.Text) & "*"
        'REGARDE L'ETAT QUE LE C SOUHAITE
        Select Case ComboBox_imprimer.Text
            Case "LISTE DES CENTRES"
                ' Centres whose C4 column holds 'DESACTIVE' are left out of both centre lists.
                filtre_plus = " and {centre.C4}<>'DESACTIVE'"
                filtre_option = Nothing
                filtre_sexe = Nothing
                monEtat = New Etat_liste_nationale_centres
                mon_repport()
            Case "LISTE ETABLISSEMENT PAR CENTRES"
                filtre_plus = " and {centre.C4}<>'DESACTIVE'"
                filtre_option = Nothing
                filtre_sexe = Nothing
                monEtat = New Etat_liste_centre_etablissement
                mon_repport()

            Case "CONVOCATION COMMISSION"
                filtre_plus = Nothing
                filtre_option = Nothing
                filtre_sexe = Nothing
                monEtat = New Etat_convocation_commission
                mon_repport()
            Case "LISTE D'APPEL"
                filtre_plus = Nothing
                filtre_option = Nothing
                ' The default pattern '*' accepts every sex value; choosing a sex replaces it with
                ' that exact value, for example " and {candidat.sexe} like 'F'".
                filtre_sexe = " and {candidat.sexe} like '*'"
                If ComboBox_sexe.Text <> Nothing Then filtre_sexe = " and {candidat.sexe} like '" & ComboBox_sexe.Text & "'"
                filtre_option = " and {candidat.Eo} like '" & option_enre & "'"
                ' With both boxes checked, filtre_plus becomes " and {candidat.resultat} like
                ' '2eme groupe' and {candidat.etat} like 'ABSENT(E)'". With only the absent box
                ' checked, it holds just the etat clause.
                If CheckBox_2eme.Checked Then filtre_plus = " and {candidat.resultat} like '2eme groupe'"
                If absent_CheckBox.Checked Then filtre_plus += " and {candidat.etat} like 'ABSENT(E)'"
                ' A type_examen outside 1 to 3 leaves monEtat as the previous report set it.
                If type_examen = 1 Then monEtat = New Etat_Appel
                If type_examen = 2 Then monEtat = New Etat_Appel_jury
                If type_examen = 3 Then monEtat = New Etat_Appel_Ep
                mon_repport()
            Case "LISTE EPS"
                filtre_plus = Nothing
                filtre_option = Nothing
                filtre_sexe = " and {candidat.sexe} like '*'"
                filtre_option = " and {candidat.Eo} like '" & option_enre & "'"
                Select Case type_examen
                    Case 1
                        monEtat = New Etat_Eps_simple 'ETAT POUR RECCUPERER LES NOTES DEJA SAISIES"
                        ' For type 1, the absent filter also drops candidates whose candidature is
                        ' 'SIMPLE'.
                        If absent_CheckBox.Checked Then filtre_plus = " and {candidat.etat} like 'ABSENT(E)' and  {candidat.candidature} <> 'SIMPLE'"
                        If ComboBox_sexe.Text <> Nothing Then filtre_sexe = " and {candidat.sexe} like '" & ComboBox_sexe.Text & "'"
                    Case 2
                        monEtat = New Etat_Eps_autre 'ETAT POUR RECCUPERER LES NOTES DEJA SAISIES"
                        If absent_CheckBox.Checked Then filtre_plus = " and {candidat.etat} like 'ABSENT(E)'"
                        If ComboBox_sexe.Text <> Nothing Then filtre_sexe = " and {candidat.sexe} like '" & ComboBox_sexe.Text & "'"
                    Case 3
                        filtre_option = " and {candidat.Eo} like '" & option_enre & "'"
                        monEtat = New Etat_Eps_autre
                        If absent_CheckBox.Checked Then filtre_plus = " and {candidat.etat} like 'ABSENT(E)'"
                        If ComboBox_sexe.Text <> Nothing Then filtre_sexe = " and {candidat.sexe} like '" & ComboBox_sexe.Text & "'"
                End Select
                mon_repport()
            Case "RELEVE NOTES ORALES"
                filtre_plus = Nothing
                filtre_sexe = " and {candidat.sexe} like '*'"
                filtre_option = " and {candidat.Eo} like '" & option_enre & "'"
                monEtat = New Etat_releve_oral
                mon_repport()
            Case "RELEVE NOTES ECRITES"
                filtre_plus = Nothing
                filtre_sexe = " and {candidat.sexe} like '*'"
                filtre_option = " and {candidat.Eo} like '" & option_enre & "'"
                monEtat = New Etat_releve_ecrit
                mon_repport()
            Case "BORNES NOTES ECRITES"
                ' Each bound is reduced to a number and back: b1 "8.5" gives Val 8.5, Str gives "
                ' 8.5", and Trim gives "8.5". Non-numeric text gives "0", so empty boxes select
                ' n_correction between 0 and 0.
                filtre_plus = " and {candidat.n_correction}>=" & Trim(Str(Val(b1))) & " and {candidat.n_correction}<=" & Trim(Str(Val(b2)))
                filtre_sexe = " And {candidat.sexe} Like '*'"
                filtre_option = " and {candidat.Eo} like '" & option_enre & "'"
                monEtat = New Etat_releve_ecrit
                mon_repport()
            Case "RELEVE DU 1ER GROUPE"
                filtre_plus = Nothing
                filtre_sexe = " and {candidat.sexe} like '*'"
                filtre_option = " and {candidat.Eo} like '" & option_enre & "'"
                ' This assignment replaces the Nothing set above, so the written statement keeps
                ' only results 'A1'.
                filtre_plus = " and {candidat.resultat} like 'A1'"
                monEtat = New Etat_releve_ecrit
                mon_repport()
            Case "RELEVE DU 2EME GROUPE"
                filtre_plus = Nothing
                filtre_sexe = " and {candidat.sexe} like '*'"
                filtre_option = " and {candidat.Eo} like '" & option_enre & "'"
                ' Results 'A2' use the oral statement, while 'A1' uses the written one.
                filtre_plus = " and {candidat.resultat} like 'A2'"
                monEtat = New Etat_releve_oral
                mon_repport()
            Case "LEVER L'ANONYMAT"
                filtre_plus = Nothing
                filtre_option = Nothing
                filtre_sexe = " and {candidat.sexe} like '*'"
                filtre_option = " and {candidat.Eo} like '" & option_enre & "'"
                monEtat = New Etat_releve_generaux
                mon_repport()

            Case "2EME GROUPE"
                filtre_plus = Nothing
                filtre_sexe = " and {candidat.sexe} like '*'"
                If ComboBox_sexe.Text <> Nothing Then filtre_sexe = " and {candidat.sexe} like '" & ComboBox_sexe.Text & "'"
                filtre_option = " and {candidat.Eo} like '" & option_enre & "'"
                If CheckBox_2eme.Checked Then filtre_plus = " and {candidat.resultat} like 'A2'"
                If absent_CheckBox.Checked Then filtre_plus += " and {candidat.etat} like 'ABSENT(E)'"
                monEtat = New Etat_admis_jury
                mon_repport()

            Case "CONVOCATIONS"

                filtre_plus = Nothing
                filtre_sexe = " and {candidat.sexe} like '*'"
                filtre_option = " and {candidat.Eo} like '" & option_enre & "'"
                monEtat = New Etat_convocation_examen
                mon_repport()
            Case "LISTE DE CONTROLE"
                filtre_plus = Nothing
                filtre_sexe = " and {candidat.sexe} like '*'"
                If ComboBox_sexe.Text <> Nothing Then filtre_sexe = " and {candidat.sexe} like '" & ComboBox_sexe.Text & "'"
                filtre_option = " and {candidat.Eo} like '" & option_enre & "'"
                If absent_CheckBox.Checked Then filtre_plus += " and {candidat.etat} like 'ABSENT(E)'"
                monEtat = New Etat_liste_control
                mon_repport()
            Case "ANONYMAT"
                filtre_plus = Nothing
                filtre_option = Nothing
                filtre_sexe = " and {candidat.sexe} like '*'"
                filtre_option = " and {candidat.Eo} like '" & option_enre & "'"
                monEtat = New Etat_anonymat
                mon_repport()
                Log_utilisateurTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & _route & "model\log.ana;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD"
            Case "MARIAMA BA"
                filtre_plus = Nothing
                ' The selection reports filter on fields of the selection table, which
                ' mon_filtre_selection uses for its jury and school clauses too.
                filtre_sexe = " and {selection.sexe} like '*'"
                filtre_option = " and {selection.Eo} like '" & option_enre & "'"
                If ComboBox_sexe.Text <> Nothing Then filtre_sexe = " and {selection.sexe} like '" & ComboBox_sexe.Text & "'"
                monEtat = New Etat_selection_mariama_ba
                mon_repport_selection()
                Log_utilisateurTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & _route & "model\log.ana;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD"
            Case "SELECTIONNES A L'ECRIT"
                filtre_plus = Nothing
                filtre_sexe = " and {selection.sexe} like '*'"
                If ComboBox_sexe.Text <> Nothing Then filtre_sexe = " and {selection.sexe} like '" & ComboBox_sexe.Text & "'"
                filtre_option = " and {selection.Eo} like '" & option_enre & "'"
                monEtat = New Etat_selection_ecrit
                mon_repport_selection()
            Case "SELECTIONNES"
                filtre_plus = Nothing
                filtre_sexe = " and {selection.sexe} like '*'"
                If ComboBox_sexe.Text <> Nothing Then filtre_sexe = " and {selection.sexe} like '" & ComboBox_sexe.Text & "'"
                filtre_option = " and {selection.Eo} like '" & option_enre & "'"
                monEtat = New Etat_selection_oral
                mon_repport_selection()

            Case "LISTE DES ADMIS"
                filtre_plus = Nothing
                filtre_option = Nothing
                ' Reports from here on filter on the resultat table and are built by
                ' mon_filtre_admis.
                filtre_option = " and {resultat.Eo} like '" & option_enre & "'"
                filtre_sexe = " and {resultat.sexe} like '*'"
                If ComboBox_sexe.Text <> Nothing Then filtre_sexe = " and {resultat.sexe} like '" & ComboBox_sexe.Text & "'"
                ' Unlike the exact test in Load, Like "BFEM*" matches any _db starting with BFEM.
                ' Such databases get 'A2' when the second-group box is checked and 'A1' otherwise,
                ' while other databases add no result clause.
                If _db Like "BFEM*" Then
                    If CheckBox_2eme.Checked Then filtre_plus = " and {resultat.resultat} like 'A2'" Else filtre_plus = " and {resultat.resultat} like 'A1'"
                End If

                Select Case type_examen
                    Case 1
                        monEtat = New Etat_Admis
                    Case 2
                        monEtat = New Etat_admis_jury
                    Case 3
                        monEtat = New Etat_Admis_ep
                End Select
                mon_repport_admis()
            Case "ADMIS-PROFESSIONNEL"
                filtre_option = " and {resultat.Eo} like '" & option_enre & "'"
                filtre_plus = " and {resultat.resultat} like 'Admis'"
                filtre_sexe = " and {resultat.sexe} like '*'"
                If ComboBox_sexe.Text <> Nothing Then filtre_sexe = " and {resultat.sexe} like '" & ComboBox_sexe.Text & "'"
                monEtat = New Etat_Admis_ep
                mon_repport_admis()
            Case "HISTORIQUE DE SAISIE"

                ' All three fragments are cleared, so no clause left by the previous report is
                ' appended.
                filtre_plus = ""
                filtre_option = ""
                filtre_sexe = ""
                monEtat = New Etat_historique_saisie
                mon_repport_admis()
            Case "ATTENTE-PROFESSIONNEL"
                filtre_plus = Nothing
                filtre_sexe = " and {resultat.sexe} like '*'"
                If ComboBox_sexe.Text <> Nothing Then filtre_sexe = " and {resultat.sexe} like '" & ComboBox_sexe.Text & "'"
                filtre_option = " and {resultat.Eo} like '" & option_enre & "'"
                filtre_plus = " and {resultat.resultat} like 'Liste attente'"
                monEtat = New Etat_Admis_ep
                mon_repport_admis()
            Case "LISTE DES ADMISSIBLES"
                filtre_plus = Nothing
                filtre_sexe = " and {resultat.sexe} like '*'"
                If ComboBox_sexe.Text <> Nothing Then filtre_sexe = " and {resultat.sexe} like '" & ComboBox_sexe.Text & "'"
                filtre_option = " and {resultat.Eo} like '" & option_enre & "'"
                ' Admissible, waiting-list and admitted lists share report classes and differ only
                ' in the resultat value they match.
                filtre_plus = " and {resultat.resultat} like 'Admissible'"
                Select Case type_examen
                    Case 1
                        monEtat = New Etat_Admis
                    Case 2
                        monEtat = New Etat_Admis
                    Case 3
                        monEtat = New Etat_Admis_ep
                End Select
                mon_repport_admis()
            Case "LISTE D'ATTENTE"
                filtre_plus = Nothing
                filtre_sexe = " and {resultat.sexe} like '*'"
                If ComboBox_sexe.Text <> Nothing Then filtre_sexe = " and {resultat.sexe} like '" & ComboBox_sexe.Text & "'"
                filtre_option = " and {resultat.Eo} like '" & option_enre & "'"
                filtre_plus = " and {resultat.resultat} like 'Liste attente'"
                Select Case type_examen
                    Case 1
                        monEtat = New Etat_Admis
                    Case 2
                        monEtat = New Etat_Admis
                    Case 3
                        monEtat = New Etat_Admis_ep
                End Select
                mon_repport_admis()
            Case "AVIS"
                filtre_plus = Nothing
                filtre_sexe = " and {resultat.sexe} like '*'"
                filtre_option = " and {resultat.Eo} like '" & option_enre & "'"
                monEtat = New Etat_avis
                mon_repport_admis()
            Case "ORIENTATION"
                filtre_plus = Nothing
                filtre_sexe = " and {resultat.sexe} like '*'"
                filtre_option = " and {resultat.Eo} like '" & option_enre & "'"
                monEtat = New Etat_orientation
                mon_repport_admis()
            Case "ATTESTATION"
                filtre_plus = Nothing
                filtre_sexe = " and {resultat.sexe} like '*'"
                filtre_option = " and {resultat.Eo} like '" & option_enre & "'"
                monEtat = New Etat_attestation
                mon_repport_admis()
            Case "LISTE DES COMMISSIONS"
                filtre_plus = Nothing
                filtre_option = Nothing
                filtre_sexe = Nothing
                monEtat = New Etat_commission
                mon_repport()
            Case "STATISTIQUES PAR EPREUVE"
                filtre_plus = Nothing
                filtre_option = Nothing
                filtre_sexe = Nothing
                monEtat = New etat_stat_epreuve
                mon_repport()
            Case "REPARTITION PAR EPREUVE"
                filtre_plus = Nothing
                filtre_option = Nothing
                filtre_sexe = Nothing
                ' The jury and centre clause goes into filtre_plus, so it follows the scope
                ' clause. For example, level CENTRE, centre 12 and jury "J3" give
                ' "{centre.N_centre}=12 and {candidat.jury} like 'J3' and {centre.N_centre}=12".
                filtre_plus = " and {candidat.jury} like '" & ComboBox_jury.Text & "' and {centre.N_centre}=" & ComboBox_centre.SelectedValue
                monEtat = New Etat_analyse_jury
                mon_repport()
            Case "REPARTITION PAR SEXE"
                filtre_plus = Nothing
                filtre_option = Nothing
                filtre_sexe = Nothing
                Select Case ComboBox_filtre.Text
                    ' Quotes in the name are doubled so the literal stays closed: L'EST becomes
                    ' 'L''EST'.
                    Case "IA" : selection_repport = "{centre.c1} like'" & iaComboBox.Text.Replace("'", "''") & "'"
                    Case "IEF" : selection_repport = "{centre.c2} like'" & idenComboBox.Text.Replace("'", "''") & "'"
                    Case "CENTRE" : selection_repport = "{centre.N_centre}=" & ComboBox_centre.SelectedValue
                    Case "ETABLISSEMENT" : selection_repport = "{candidat.N_etablissement}=" & ComboBox_etablissement.SelectedValue
                    Case "SERVICE" : selection_repport = "{candidat.N_etablissement}=" & ComboBox_etablissement.SelectedValue
                End Select
                monEtat = New Etat_analyse_sexe
                mon_repport()

            Case "REPARTITION ADMIS PAR STATUT"
                filtre_plus = Nothing
                filtre_option = Nothing
                filtre_sexe = Nothing
                monEtat = New Etat_repartition_admis_statut
                Select Case ComboBox_filtre.Text

                    Case "CENTRE" : selection_repport = "{centre.N_centre}=" & ComboBox_centre.SelectedValue
                    Case "IA" : selection_repport = "{centre.c1} like'" & iaComboBox.Text.Replace("'", "''") & "'"
                    Case "IEF" : selection_repport = "{centre.c2} like'" & idenComboBox.Text.Replace("'", "''") & "'"
                    ' NATIONAL matches every centre with a number above zero.
                    Case "NATIONAL" : selection_repport = "{centre.N_centre} >0"
                End Select
                mon_repport()
            Case "REPARTITION PAR CANDIDATURE"
                filtre_plus = Nothing
                filtre_option = Nothing
                filtre_sexe = Nothing
                Select Case ComboBox_filtre.Text
                    ' NATIONAL and IA share the IA breakdown report, IEF has its own report, and
                    ' JURY, CENTRE, ETABLISSEMENT and SERVICE use the per-centre report.
                    Case "NATIONAL" : monEtat = New Etat_analyse_cand_ia
                    Case "JURY" : monEtat = New Etat_analyse_cand
                    Case "IA" : monEtat = New Etat_analyse_cand_ia
                        selection_repport = "{centre.c1} like'" & iaComboBox.Text.Replace("'", "''") & "'"
                    Case "IEF" : monEtat = New Etat_analyse_cand_iden
                        selection_repport = "{centre.c2} like'" & idenComboBox.Text.Replace("'", "''") & "'"
                    Case "CENTRE" : monEtat = New Etat_analyse_cand
                        selection_repport = "{centre.N_centre}=" & ComboBox_centre.SelectedValue
                    Case "ETABLISSEMENT" : monEtat = New Etat_analyse_cand
                        selection_repport = "{candidat.N_etablissement}=" & ComboBox_etablissement.SelectedValue
                    Case "SERVICE" : monEtat = New Etat_analyse_cand
                        selection_repport = "{candidat.N_etablissement}=" & ComboBox_etablissement.SelectedValue
                End Select
                mon_repport()
        End Select

    End Sub

    ''' <summary>
    ''' For JURY the jury is tested on {selection.jury}, and for ETABLISSEMENT the school number is
    ''' read from {selection.N_etablissement}.
    ''' </summary>
    Private Sub mon_filtre_selection(ByVal etat_Type As Object)
        Select Case etat_Type
            ' Each case starts with its scope clause and appends the three fragments. For example,
            ' IA with "DAKAR", no plus, option "*" and sex "*" give "{centre.c1} like'DAKAR' and
            ' {selection.Eo} like '*' and {selection.sexe} like '*'".
            Case "NATIONAL" : selection_repport = "{centre.N_centre}>0" & filtre_plus & filtre_option & filtre_sexe
            Case "IA" : selection_repport = "{centre.c1} like'" & iaComboBox.Text.Replace("'", "''") & "'" & filtre_plus & filtre_option & filtre_sexe
            ' The IEF name comes from nomIden of the selected centre, not from idenComboBox, so a
            ' centre must be selected for this level.
            Case "IEF" : selection_repport = "{centre.c2} like'" & Replace(nomIden(ComboBox_centre.SelectedValue), "'", "''") & "'" & filtre_plus & filtre_option & filtre_sexe
            Case "CENTRE" : selection_repport = "{centre.N_centre}=" & ComboBox_centre.SelectedValue & filtre_plus & filtre_option & filtre_sexe
            ' The jury level names both the centre and the jury, so a jury is always bounded by
            ' its centre.
            Case "JURY" : selection_repport = "{centre.N_centre}=" & ComboBox_centre.SelectedValue & " and {selection.jury} like'" & ComboBox_jury.SelectedValue & "'" & filtre_plus & filtre_option & filtre_sexe
            Case "ETABLISSEMENT" : selection_repport = "{selection.N_etablissement}=" & ComboBox_etablissement.SelectedValue & filtre_plus & filtre_option & filtre_sexe
        End Select
    End Sub

    ''' <summary>
    ''' Builds the same formulas as mon_filtre_selection, but takes the jury and school fields from
    ''' resultat. A level it does not list leaves selection_repport unchanged.
    ''' </summary>
    Private Sub mon_filtre_admis(ByVal etat_Type As Object)
        Select Case etat_Type
            Case "NATIONAL" : selection_repport = "{centre.N_centre}>0" & filtre_plus & filtre_option & filtre_sexe
            Case "IA" : selection_repport = "{centre.c1} like'" & iaComboBox.Text.Replace("'", "''") & "'" & filtre_plus & filtre_option & filtre_sexe
            Case "IEF" : selection_repport = "{centre.c2} like'" & Replace(nomIden(ComboBox_centre.SelectedValue), "'", "''") & "'" & filtre_plus & filtre_option & filtre_sexe
            Case "CENTRE" : selection_repport = "{centre.N_centre}=" & ComboBox_centre.SelectedValue & filtre_plus & filtre_option & filtre_sexe
            Case "JURY" : selection_repport = "{centre.N_centre}=" & ComboBox_centre.SelectedValue & " and {resultat.jury} like'" & ComboBox_jury.SelectedValue & "'" & filtre_plus & filtre_option & filtre_sexe
            Case "ETABLISSEMENT" : selection_repport = "{resultat.N_etablissement}=" & ComboBox_etablissement.SelectedValue & filtre_plus & filtre_option & filtre_sexe
        End Select

    End Sub
    ''' <summary>
    ''' Candidate-table version of the formula builder. For example, CENTRE 12 with option and sex
    ''' '*' gives "{centre.N_centre}=12 and {candidat.Eo} like '*' and {candidat.sexe} like '*'".
    ''' </summary>
    Private Sub mon_filtre(ByVal etat_Type As Object)
        Select Case etat_Type
            Case "NATIONAL" : selection_repport = "{centre.N_centre}>0 " & filtre_plus & filtre_option & filtre_sexe
            Case "IA" : selection_repport = "{centre.c1} like'" & iaComboBox.Text.Replace("'", "''") & "'" & filtre_plus & filtre_option & filtre_sexe
            Case "IEF" : selection_repport = "{centre.c2} like'" & Replace(nomIden(ComboBox_centre.SelectedValue), "'", "''") & "'" & filtre_plus & filtre_option & filtre_sexe
            Case "CENTRE" : selection_repport = "{centre.N_centre}=" & ComboBox_centre.SelectedValue & filtre_plus & filtre_option & filtre_sexe
            Case "JURY" : selection_repport = "{centre.N_centre}=" & ComboBox_centre.SelectedValue & " and {candidat.jury} like'" & ComboBox_jury.SelectedValue & "'" & filtre_plus & filtre_option & filtre_sexe
            Case "ETABLISSEMENT" : selection_repport = "{candidat.N_etablissement}=" & ComboBox_etablissement.SelectedValue & filtre_plus & filtre_option & filtre_sexe
        End Select
    End Sub

    ''' <summary>
    ''' Sends the level chosen in ComboBox_filtre to mon_filtre. SERVICE is built as ETABLISSEMENT,
    ''' since both filter on the school number, and an empty or unknown level builds nothing.
    ''' </summary>
    Private Sub mon_repport()
        Select Case ComboBox_filtre.Text
            Case "NATIONAL" : mon_filtre("NATIONAL")
            Case "IA" : mon_filtre("IA")
            Case "IEF" : mon_filtre("IEF")
            Case "CENTRE" : mon_filtre("CENTRE")
            Case "JURY" : mon_filtre("JURY")
            Case "ETABLISSEMENT" : mon_filtre("ETABLISSEMENT")
            Case "SERVICE" : mon_filtre("ETABLISSEMENT")
        End Select


    End Sub

    ''' <summary>
    ''' Same level mapping as mon_repport, but it feeds mon_filtre_admis for reports on the resultat
    ''' table.
    ''' </summary>
    Private Sub mon_repport_admis()
        Select Case ComboBox_filtre.Text
            Case "NATIONAL" : mon_filtre_admis("NATIONAL")
            Case "IA" : mon_filtre_admis("IA")
            Case "IEF" : mon_filtre_admis("IEF")
            Case "CENTRE" : mon_filtre_admis("CENTRE")
            Case "JURY" : mon_filtre_admis("JURY")
            Case "ETABLISSEMENT" : mon_filtre_admis("ETABLISSEMENT")
            Case "SERVICE" : mon_filtre_admis("ETABLISSEMENT")
        End Select


    End Sub
    ''' <summary>
    ''' Same level mapping, but it feeds mon_filtre_selection for reports on the selection table.
    ''' </summary>
    Private Sub mon_repport_selection()
        Select Case ComboBox_filtre.Text
            Case "NATIONAL" : mon_filtre_selection("NATIONAL")
            Case "IA" : mon_filtre_selection("IA")
            Case "IEF" : mon_filtre_selection("IEF")
            Case "CENTRE" : mon_filtre_selection("CENTRE")
            Case "JURY" : mon_filtre_selection("JURY")
            Case "ETABLISSEMENT" : mon_filtre_selection("ETABLISSEMENT")
            Case "SERVICE" : mon_filtre_selection("ETABLISSEMENT")
        End Select

    End Sub

    ''' <summary>
    ''' The bounds are copied from their text boxes at each print click, and only the BORNES NOTES
    ''' ECRITES clause reads them.
    ''' </summary>
    Dim b1, b2 As Object

    ''' <summary>
    ''' Reads the bounds, checks that a report and a level are chosen, builds the formula, then
    ''' prints or asks for the code.
    ''' </summary>
    Private Sub ImprimerToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImprimerToolStripButton.Click
        b1 = b1TextBox.Text
        b2 = b2TextBox.Text
        bornes_Panel.Visible = False
        ' Without a report or a level, only the status message changes and nothing is built.
        If ComboBox_imprimer.Text = Nothing Then
            ToolStripLabel4.Text = "Il faut un imprimer"
            ToolStripLabel4.Owner.Refresh()

        Else
            If ComboBox_filtre.Text = Nothing Then
                ToolStripLabel4.Text = "Il faut un niveau"
                ToolStripLabel4.Owner.Refresh()

            Else
                ' nom_rapport must run before affiche_code, because printing, whether immediate or
                ' after the code, reads the monEtat and selection_repport that it sets.
                nom_rapport()

                Me.affiche_code()
                ' The second-group box is cleared after every print request, so the next report
                ' starts without the 'A2' or '2eme groupe' clause.
                CheckBox_2eme.Checked = False
            End If
        End If

    End Sub

    ''' <summary>
    ''' Commits the diplome edits through the binding source, then writes them back with the
    ''' adapter; any error is shown with the application version in the title.
    ''' </summary>
    Private Sub enrg()
        Try
            Me.Validate()
            Me.DiplomeBindingSource.EndEdit()
            Me.DiplomeTableAdapter.Update(Me.ModelDataSet.diplome)

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Synemex XP.NET" & String.Format(" version {0}", My.Application.Info.Version.ToString), MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try
    End Sub

    Private Sub TabControl1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)

        ToolStripLabel4.Text = Nothing
    End Sub
    ''' <summary>
    ''' Reloads the school and jury tables with only the rows of the selected centre, so those combo
    ''' boxes offer choices from that centre.
    ''' </summary>
    Private Sub N_centreTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ToolStripLabel4.Text = "Chargement en cours.."
        EtablissementTableAdapter.FillBy(Me.ModelDataSet.etablissement, ComboBox_centre.SelectedValue)
        JuryTableAdapter.FillBy(Me.ModelDataSet.jury, ComboBox_centre.SelectedValue)
        ToolStripLabel4.Text = "Prêt"
    End Sub

    ''' <summary>
    ''' Final step of a print. It resets the filter boxes, names the report, normalises data, sets
    ''' the archive path and shows F_imprimer. Any error is reported in a message box and the print
    ''' form is not shown.
    ''' </summary>
    Private Sub imprimer()

        Try
            CheckBox_2eme.Checked = False
            absent_CheckBox.Checked = False
            ' The report's display title is the name chosen in the list.
            titre_etat = ComboBox_imprimer.Text
            ' traiter writes to the database before the report form opens, so the report reads the
            ' normalised Eo, Ef and jury values.
            traiter()
            Me.Validate()

            ' Only a _route of exactly "C:", in any case, builds a local path. Any other value,
            ' including "C:\" or "D:", is treated as a machine name, so "PC1" gives "\\PC1\zalsatec
            ' silver\archives\" followed by _db, an and ".ana".
            Select Case _route.ToUpper
                Case "C:" : server_report = _route & "\zalsatec silver\archives\" & _db & an & ".ana"
                Case Else : server_report = "\\" & _route & "\zalsatec silver\archives\" & _db & an & ".ana"
            End Select

            ' F_imprimer is shown once monEtat, selection_repport, titre_etat and server_report
            ' are all set.
            afficher_formulaire(F_imprimer)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Synemex XP.NET" & String.Format(" version {0}", My.Application.Info.Version.ToString), MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try

    End Sub


    ''' <summary>
    ''' Reports in the cases below wait for the code typed in Panel_code; every other report prints
    ''' at once.
    ''' </summary>
    Private Sub affiche_code()
        ToolStripLabel4.Text = "Prêt"
        ToolStripLabel4.Owner.Refresh()
        Select Case ComboBox_imprimer.Text

            Case "Relevé des sélectionnés"
                Panel_code.Visible = True
                txt_code.Select()

            Case "SELECTIONNES A L'ECRIT"
                Panel_code.Visible = True
                txt_code.Select()

            Case "SELECTIONNES"
                Panel_code.Visible = True
                txt_code.Select()

            Case "Relevé des admis"
                Panel_code.Visible = True
                txt_code.Select()

            Case "LEVER L'ANONYMAT"
                Panel_code.Visible = True
                txt_code.Select()
            Case "ANONYMAT"
                Panel_code.Visible = True
                txt_code.Select()
            Case "BORNES NOTES ECRITES"
                Panel_code.Visible = True
                txt_code.Select()

            ' Any report not listed above prints without a code.
            Case Else
                imprimer()
        End Select
    End Sub

    ''' <summary>
    ''' Runs on every keystroke, so the code is accepted as soon as the typed text matches, with no
    ''' confirm button.
    ''' </summary>
    Private Sub txt_code_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_code.TextChanged
        ' With no code_admin, every keystroke is erased. Clearing the box raises this event once
        ' more with empty text, which leaves it empty.
        If code_admin = Nothing Then
            ToolStripLabel4.Text = "Non autorisée..."
            ToolStripLabel4.Owner.Refresh()
            txt_code.Text = Nothing
        Else

            ' The expected text is code_admin followed by the current UTC minute with no padding;
            ' code_admin "X" at 14:05 UTC expects "X5". The code changes every minute, so it must
            ' be finished within that minute.
            If txt_code.Text = code_admin & Date.UtcNow.Minute Then
                txt_code.Text = Nothing
                Panel_code.Visible = False
                imprimer()
            Else

            End If
        End If

    End Sub

    ''' <summary>
    ''' Shows frm with a status message on F_interface during the switch.
    ''' </summary>
    Private Sub afficher_formulaire(ByVal frm As Form)
        F_interface.etat_barre.Text = "Impression en cours.."
        Me.Refresh()
        frm.ShowInTaskbar = True
        ' Hiding before Show makes the form appear again even if it is already open, and setting
        ' WindowState to Normal restores it if it is minimised.
        frm.Hide()
        frm.Show()
        frm.WindowState = FormWindowState.Normal
        F_interface.etat_barre.Text = "Prêt"
        Me.Refresh()
    End Sub

    ''' <summary>
    ''' Any resize of this form maximises F_interface.
    ''' </summary>
    Private Sub F_imprimer_etat_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        F_interface.WindowState = FormWindowState.Maximized
    End Sub
    Private Sub fermer_code_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles fermer_code.Click
        Panel_code.Visible = False
    End Sub

    Private Sub ComboBox_imprimer_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox_imprimer.LostFocus
        ' Choosing the bounds report opens the bounds panel and puts the cursor in the first
        ' bound, before the level is chosen.
        If ComboBox_imprimer.Text = "BORNES NOTES ECRITES" Then
            bornes_Panel.Visible = True
            b1TextBox.Select()
        End If
    End Sub

    Private Sub b2TextBox_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles b2TextBox.LostFocus
        ' Leaving the second bound moves focus to the level list, the next field needed before
        ' printing.
        ComboBox_filtre.Select()
    End Sub

    ''' <summary>
    ''' For databases other than exactly "BFEM", runs a fixed series of updates on the candidates of
    ''' the selected centre before printing. These updates normalise Eo and Ef and reset the jury.
    ''' </summary>
    Private Sub traiter()
        candidat_OleDbConnection.ConnectionString = cnn
        ' Open is outside the Try, so if it fails the Finally is skipped and the exception reaches
        ' imprimer's handler.
        candidat_OleDbConnection.Open()
        Try

            If _db <> "BFEM" Then
                candidat_OleDbCommand.CommandType = CommandType.Text
                candidat_OleDbCommand.Parameters.Clear()
                ' The single positional parameter is added once and reused, since each command
                ' text below has exactly one "?" for the centre.
                candidat_OleDbCommand.Parameters.AddWithValue("@centre", ComboBox_centre.SelectedValue)
                ' NULL Eo is set first because the later "<> 'FRANCO-ARABE'" test does not match
                ' NULL values.
                candidat_OleDbCommand.CommandText = "UPDATE CANDIDAT SET candidat.Eo='FRANCAIS' where candidat.Eo IS NULL and candidat.centre=?"
                Dim record As Object = candidat_OleDbCommand.ExecuteNonQuery()
                ' Like without wildcards acts as equality here: only Eo exactly 'ARABE' or 'AR'
                ' becomes 'FRANCO-ARABE'.
                candidat_OleDbCommand.CommandText = "UPDATE CANDIDAT SET candidat.Eo='FRANCO-ARABE' where candidat.Eo like 'ARABE' and candidat.centre=?"
                record = candidat_OleDbCommand.ExecuteNonQuery()
                candidat_OleDbCommand.CommandText = "UPDATE CANDIDAT SET candidat.Eo='FRANCAIS' where candidat.Eo like 'FR' and candidat.centre=?"
                record = candidat_OleDbCommand.ExecuteNonQuery()
                candidat_OleDbCommand.CommandText = "UPDATE CANDIDAT SET candidat.Eo='FRANCO-ARABE' where candidat.Eo like 'AR' and candidat.centre=?"
                record = candidat_OleDbCommand.ExecuteNonQuery()
                ' This catch-all must stay after the Arabic mappings. Otherwise 'ARABE' and 'AR'
                ' would be turned into 'FRANCAIS' first. For example, 'ANGLAIS' ends as
                ' 'FRANCAIS'.
                candidat_OleDbCommand.CommandText = "UPDATE CANDIDAT SET candidat.Eo='FRANCAIS' where candidat.Eo <> 'FRANCO-ARABE' and candidat.centre=?"
                record = candidat_OleDbCommand.ExecuteNonQuery()

                ' NULL and empty Ef both become 'NON', so filters on Ef see only set values.
                candidat_OleDbCommand.CommandText = "UPDATE CANDIDAT SET candidat.Ef='NON' where candidat.Ef IS NULL and candidat.centre=?"
                record = candidat_OleDbCommand.ExecuteNonQuery()
                candidat_OleDbCommand.CommandText = "UPDATE CANDIDAT SET candidat.Ef='NON' where candidat.Ef like '' and candidat.centre=?"
                record = candidat_OleDbCommand.ExecuteNonQuery()
                candidat_OleDbCommand.CommandText = "UPDATE CANDIDAT SET candidat.Ef='NON' where candidat.Ef = '' and candidat.centre=?"
                record = candidat_OleDbCommand.ExecuteNonQuery()

                ' Every candidate of the centre gets jury '-', whatever value it held before.
                candidat_OleDbCommand.CommandText = "UPDATE CANDIDAT SET candidat.jury='-' where candidat.centre=?"
                record = candidat_OleDbCommand.ExecuteNonQuery()

            End If

        Finally
            ' The connection is closed whether the updates succeed or throw.
            candidat_OleDbConnection.Close()
        End Try

    End Sub

End Class
