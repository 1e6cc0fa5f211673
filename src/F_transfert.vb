' Moves exam data between the working database and portable transfer files. A transfer copy of
' data.ana and two Excel workbooks are reset from the model folder, filled or read by INSERT …
' SELECT queries over transfert_connection, copied out to or in from a user-chosen location, then
' reset again. transferer handles a single centre, bornes handles a correction-number range, and
' tout_centre walks a whole region once verifier accepts a minute-dependent code. The per-centre
' helpers read the selected centre, establishment and jury from the combo boxes and share
' transfert_command, whose parameters executer binds by position. The choix_centre, choix_etab and
' choix_jury checkboxes pick which tables each step touches, while Tcandidat and Tresultat total
' the row counts across a multi-centre pass.
Imports System.Data.OleDb

Public Class F_transfert
    ''' <summary>
    ''' Region level read by tout_centre. The menu handlers set it to "National", "Ia" or "Ief"
    ''' before asking for the code. Load resets it to Nothing, which matches no Case, so an accepted
    ''' code with no level chosen only zeroes the totals and shows "En cours...".
    ''' </summary>
    Dim mon_niveau As String
    ''' <summary>
    ''' Candidate rows written during one tout_centre pass. tout_centre zeroes it, the copy and
    ''' import helpers add their insert counts, and the status line shows it as the middle number.
    ''' </summary>
    Dim Tcandidat As Integer
    ''' <summary>
    ''' Result rows written during one tout_centre pass, kept like Tcandidat and shown as the last
    ''' number. The establishment branch of recuperer_candidats sets it to 0 rather than adding.
    ''' </summary>
    Dim Tresultat As Integer

    ''' <summary>
    ''' Turns a value into text for embedding in a single-quoted SQL literal. Concatenating with ""
    ''' maps Nothing to an empty string, and each apostrophe is doubled so Jet reads it back as one.
    ''' For example, L'Etoile becomes L''Etoile, and the literal 'L''Etoile' compares equal to
    ''' L'Etoile.
    ''' </summary>
    Private Function sql_texte(ByVal valeur As Object) As String
        Dim texte As String = "" & valeur
        Return texte.Replace("'", "''")
    End Function

    ''' <summary>
    ''' Runs whatever CommandText is already set on transfert_command, with the given values bound
    ''' in order, and returns the affected-row count. OLE DB placeholders are positional, so the "?"
    ''' name is ignored and the order of valeurs must match the ? marks: "n_etablissement=? and
    ''' centre =?" needs executer(etablissement, centre). A Nothing value is sent as DBNull.Value.
    ''' The connection is not opened here; the calling paths open transfert_connection first.
    ''' </summary>
    Private Function executer(ByVal ParamArray valeurs() As Object) As Integer
        ' Cleared before binding so only this call's values are attached.
        Me.transfert_command.Parameters.Clear()
        For Each valeur As Object In valeurs
            Me.transfert_command.Parameters.AddWithValue("?", If(valeur, DBNull.Value))
        Next
        Try
            Return Me.transfert_command.ExecuteNonQuery()
        Finally
            Me.transfert_command.Parameters.Clear()
        End Try
    End Function

    ''' <summary>
    ''' Writes one row to the user log. The log database path is built from declaration._route, then
    ''' ecrire records the upper-cased form caption, the message x, the current UTC time,
    ''' declaration.user and declaration._db. Every exception is swallowed, so a missing or locked
    ''' log file never interrupts the caller.
    ''' </summary>
    Private Sub suivi(ByVal x As String)
        Try
            ' The route is upper-cased, so "c:" and "C:" both count as the local drive.
            Dim _niveau As String = declaration._route.ToUpper

            Select Case _niveau
                Case "C:"
                    Me.Log_utilisateurTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & declaration._route & "\zalsatec silver\model\log.ana;Persist Security Info=True;Jet OLEDB:Database Password=<password>"
                ' Any other route is treated as a machine name and prefixed with \\ to form a UNC
                ' share path. For example, a route of SERVEUR gives \\SERVEUR\ followed by the
                ' same folder.
                Case Else
                    Me.Log_utilisateurTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=\\" & declaration._route & "\zalsatec silver\model\log.ana;Persist Security Info=True;Jet OLEDB:Database Password=<password>"
            End Select
            Me.Log_utilisateurTableAdapter.ecrire(Me.Text.ToUpper, x, DateTime.UtcNow, declaration.user, declaration._db)

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Runs a single-centre transfer chosen by joining the two combo texts: _action "Copier" and
    ''' _fichier "Centres" give "Copier Centres". A combination with no Case does nothing. Each
    ''' branch has the same shape: reset the transfer files from the model folder, open
    ''' transfert_connection, run the queries, close, copy the file out or in, then reset again so
    ''' the next run starts from the model copy.
    ''' </summary>
    Private Sub transferer()
        ToolStripLabel1.Text = Nothing
        ' An empty path stops here with a hint in the status strip, before any file or database
        ' work begins.
        If chemin_TextBox.Text = Nothing Then ToolStripLabel1.Text = " Vérifier vos paramétres de transfert..!" : Exit Sub
        Select Case _action.Text + " " + _fichier.Text
            Case "Copier Centres"
                Try
                    Dim acc_rowAffected As Object
                    ToolStripLabel1.Text = "Transfert en cours..."
                    ' Refresh paints the status text before the long synchronous copy blocks the
                    ' UI thread.
                    Me.Refresh()

                    ' Overwrites the transfer file with the model copy so rows from an earlier run
                    ' are not shipped again.
                    FileCopy("c:\zalsatec silver\model\data.ana", "c:\zalsatec silver\transfert\data.ana")
                    Me.transfert_command.CommandType = CommandType.Text
                    Me.transfert_connection.Open()
                    ' LIKE with no wildcard in the combo text matches exactly, and Jet compares
                    ' case-insensitively. With the OLE DB provider, % and _ are the wildcards, so
                    ' typing either widens the set of centres copied.
                    Me.transfert_command.CommandText = "INSERT INTO lcentre ( N_centre, c1, c2, examen, c4, Tel, adresse, localite ) SELECT centre.N_centre, centre.c1, centre.c2, centre.examen, centre.c4, centre.Tel, centre.adresse, centre.localite FROM centre where centre.c1 like '" & sql_texte(Me.C1ComboBox.Text) & "'"
                    acc_rowAffected = Me.transfert_command.ExecuteNonQuery()
                    ' ExecuteNonQuery returns the inserted row count, shown as for example "14
                    ' centres".
                    ToolStripLabel1.Text = acc_rowAffected & " centres"
                    ' Closed before the file copies below, so no database session is open while
                    ' the file is copied out.
                    Me.transfert_connection.Close()
                    ' The output is named CENTRES_ plus the C1 text, for example CENTRES_NORD.ana.
                    ' "Récupérer Centres" reads back exactly that name.
                    FileCopy("c:\zalsatec silver\transfert\data.ana", chemin_TextBox.Text & "\CENTRES_" & Me.C1ComboBox.Text & ".ana")
                    ' Resets the transfer file again so it does not keep this run's rows.
                    FileCopy("c:\zalsatec silver\model\data.ana", "c:\zalsatec silver\transfert\data.ana")
                    Me.Refresh()
                Catch ex As Exception
                    ' Closing in the Catch matters because Open on an already open OleDbConnection
                    ' throws, which would make every later transfer fail. Close on a closed
                    ' connection does nothing.
                    transfert_connection.Close()
                    ToolStripLabel1.Text = Nothing
                    MessageBox.Show(ex.Message)

                End Try
            ' Replaces the chosen region's centres with the contents of a CENTRES_ file. The
            ' incoming file is copied over the transfer file, and each centre's candidates, juries
            ' and establishments are cleared through supprimer_donnees. Only then are the centre
            ' rows deleted and reinserted from lcentre.
            Case "Récupérer Centres"
                Dim i, j, k, l As Integer
                Try
                    Dim acc_rowAffected As Object
                    ToolStripLabel1.Text = "Transfert en cours..."
                    Me.Refresh()

                    ' Reads CENTRES_<C1 text>.ana from the chosen folder, the same name the copy
                    ' branch writes.
                    FileCopy(chemin_TextBox.Text & "\CENTRES_" & Me.C1ComboBox.Text & ".ana", "c:\zalsatec silver\transfert\data.ana")

                    Me.transfert_command.CommandType = CommandType.Text
                    Me.transfert_connection.Open()

                    ' Setting Position on a parent binding source refilters the child sources
                    ' chained through r_ia_r_iden and r_iden_r_centre. Each inner Count is
                    ' therefore the number of children of the current parent.
                    ' editcentre.SelectedValue, read inside supprimer_donnees, follows
                    ' RidenrcentreBindingSource. The loop visits every centre under the chosen IA.
                    For i = Me.RiaBindingSource.Position To Me.RiaBindingSource.Position
                        RiaBindingSource.Position = i
                        For j = 0 To Me.RiaridenBindingSource.Count - 1
                            RiaridenBindingSource.Position = j
                            For k = 0 To Me.RidenrcentreBindingSource.Count - 1
                                RidenrcentreBindingSource.Position = k
                                l = l + 1
                                supprimer_donnees()
                            Next
                        Next
                    Next

                    ' Centre rows go only after their dependants are cleared. The delete runs
                    ' before the insert, so importing the same file twice replaces rows instead of
                    ' duplicating them.
                    Me.transfert_command.CommandText = "delete from centre where c1 like '" & sql_texte(Me.C1ComboBox.Text) & "'"
                    acc_rowAffected = Me.transfert_command.ExecuteNonQuery()

                    Me.transfert_command.CommandText = "INSERT INTO centre ( N_centre, c1, c2, examen, c4, Tel, adresse, localite ) SELECT lcentre.N_centre, lcentre.c1, lcentre.c2, lcentre.examen, lcentre.c4, lcentre.Tel, lcentre.adresse, lcentre.localite FROM lcentre where lcentre.c1 like '" & sql_texte(Me.C1ComboBox.Text) & "'"
                    acc_rowAffected = Me.transfert_command.ExecuteNonQuery()
                    ' Only the count of reinserted centres is shown; the delete count is
                    ' discarded.
                    ToolStripLabel1.Text = acc_rowAffected & " centres"

                    Me.transfert_connection.Close()
                    FileCopy("c:\zalsatec silver\model\data.ana", "c:\zalsatec silver\transfert\data.ana")
                    Me.Refresh()
                Catch ex As Exception

                    transfert_connection.Close()
                    ToolStripLabel1.Text = Nothing
                    MessageBox.Show(ex.Message)

                End Try
            ' Exports one centre's candidates in the form the checked mode calls for: a workbook
            ' per establishment, a workbook per jury with reference PDFs, or a full .ana file for
            ' the centre.
            Case "Copier Candidats"
                Try
                    ' Exit Sub inside the Try leaves before any file or connection work, so there
                    ' is nothing to close.
                    If editcentre.Text = Nothing Then ToolStripLabel1.Text = " Vérifier vos paramétres de transfert..!" : Exit Sub
                    ToolStripLabel1.Text = "Transfert en cours..."
                    Me.Refresh()

                    ' All three transfer files are reset whichever mode is checked. The
                    ' establishment workbook is reset from model candidat.xls but stored under the
                    ' name etab_candidats.xls.
                    FileCopy("c:\zalsatec silver\model\data.ana", "c:\zalsatec silver\transfert\data.ana")
                    FileCopy("c:\zalsatec silver\model\jury_candidats.xls", "c:\zalsatec silver\transfert\jury_candidats.xls")
                    FileCopy("c:\zalsatec silver\model\candidat.xls", "c:\zalsatec silver\transfert\etab_candidats.xls")

                    Me.transfert_command.CommandType = CommandType.Text
                    Me.transfert_connection.Open()

                    ' copier_candidats catches its own errors and shows them itself, so this
                    ' branch still closes the connection and goes on to the file copies.
                    copier_candidats()

                    Me.transfert_connection.Close()

                    If choix_etab.Checked Then
                        ' Named after the establishment's displayed text, for example LYCEE A.xls.
                        ' The import side does not rebuild this name: it takes the file path
                        ' straight from chemin_TextBox.
                        FileCopy("c:\zalsatec silver\transfert\etab_candidats.xls", chemin_TextBox.Text & "\" & editetab.Text & ".xls")
                    End If

                    If choix_jury.Checked Then
                        ' Jury mode also ships reference PDFs from the local legal-text and help
                        ' folders. FileCopy throws if any source is absent, which sends this
                        ' branch to the Catch before the jury workbook below is copied.
                        FileCopy("c:\zalsatec silver\textes juridiques\Arrêté BFEM JUIN 2022.pdf", chemin_TextBox.Text & "\Arrêté BFEM JUIN 2022.pdf")
                        FileCopy("c:\zalsatec silver\textes juridiques\Arrêté BFEM MAI 2021.pdf", chemin_TextBox.Text & "\Arrêté BFEM MAI 2021.pdf")
                        FileCopy("c:\zalsatec silver\textes juridiques\Décret n°2018-1102 BFEM.pdf", chemin_TextBox.Text & "\Décret n°2018-1102 BFEM.pdf")
                        FileCopy("c:\zalsatec silver\aides\Manuel module jury 2022.pdf", chemin_TextBox.Text & "\Manuel module jury 2022.pdf")
                        ' The name combines the centre's SelectedValue, not its displayed text,
                        ' with the jury text: JURY_<centre value>_<jury>.xls. "Récupérer
                        ' Candidats" builds the identical name.
                        FileCopy("c:\zalsatec silver\transfert\jury_candidats.xls", chemin_TextBox.Text & "\JURY_" & editcentre.SelectedValue & "_" & editjury.Text & ".xls")
                    End If

                    If choix_centre.Checked Then
                        ' CAND_ plus the centre's SelectedValue, matching the name the import
                        ' branch reads.
                        FileCopy("c:\zalsatec silver\transfert\data.ana", chemin_TextBox.Text & "\CAND_" & editcentre.SelectedValue & ".ana")
                    End If
                    Me.Refresh()
                Catch ex As Exception
                    transfert_connection.Close()
                    ToolStripLabel1.Text = Nothing
                    MessageBox.Show(ex.Message)
                End Try
            ' Imports in the checked mode. Each block copies its incoming file over the matching
            ' transfer file and keeps the connection open only around recuperer_candidats. The
            ' checkbox handlers uncheck the other two boxes whenever one is checked, so normally
            ' only one block runs.
            Case "Récupérer Candidats"
                Try
                    If editcentre.Text = Nothing Then ToolStripLabel1.Text = " Vérifier vos paramétres de transfert..!" : Exit Sub
                    ToolStripLabel1.Text = "Transfert en cours..."
                    Me.Refresh()

                    If choix_jury.Checked Then
                        FileCopy(chemin_TextBox.Text & "\JURY_" & editcentre.SelectedValue & "_" & editjury.Text & ".xls", "c:\zalsatec silver\transfert\jury_candidats.xls")
                        Me.transfert_connection.Open()
                        recuperer_candidats()
                        Me.transfert_connection.Close()
                    End If

                    If choix_etab.Checked Then
                        ' In establishment mode chemin_TextBox holds a workbook file path, because
                        ' bnt_parcourir opens a file dialog for this case, so the path is copied
                        ' as is.
                        FileCopy(chemin_TextBox.Text, "c:\zalsatec silver\transfert\etab_candidats.xls")
                        Me.transfert_connection.Open()
                        recuperer_candidats()
                        Me.transfert_connection.Close()
                    End If

                    If choix_centre.Checked Then
                        FileCopy(chemin_TextBox.Text & "\CAND_" & editcentre.SelectedValue & ".ana", "c:\zalsatec silver\transfert\data.ana")
                        Me.transfert_connection.Open()
                        recuperer_candidats()
                        Me.transfert_connection.Close()
                    End If

                    ' Resets all three transfer files after the import. Here the establishment
                    ' workbook is restored from model etab_candidats.xls.
                    FileCopy("c:\zalsatec silver\model\data.ana", "c:\zalsatec silver\transfert\data.ana")
                    FileCopy("c:\zalsatec silver\model\jury_candidats.xls", "c:\zalsatec silver\transfert\jury_candidats.xls")
                    FileCopy("c:\zalsatec silver\model\etab_candidats.xls", "c:\zalsatec silver\transfert\etab_candidats.xls")
                    Me.Refresh()
                Catch ex As Exception
                    transfert_connection.Close()
                    ToolStripLabel1.Text = Nothing
                    MessageBox.Show(ex.Message)
                End Try
            ' recuperer_module copies the chosen workbook itself and catches its own errors.
            Case "Récupérer Modules"
                Me.transfert_connection.Open()
                recuperer_module()
                Me.transfert_connection.Close()

        End Select
    End Sub
    ''' <summary>
    ''' Clears the current centre's data before its centre rows are replaced. Candidates are removed
    ''' by jury, by establishment (column N_etablissement) or all of them. Jury rows are removed
    ''' only in jury mode, and establishments in every mode.
    ''' </summary>
    Private Sub supprimer_donnees()
        ' Captured once so every delete below targets the same centre key.
        Dim A As Object = editcentre.SelectedValue
        Dim acc_rowAffected As Integer = 0
        If choix_jury.Checked Then
            ' The jury text is embedded as a quoted literal through sql_texte and only the centre
            ' is a ? mark, so executer receives one value.
            Me.transfert_command.CommandText = "delete from candidat where centre=? and jury like '" & sql_texte(Me.editjury.Text) & "'"
            acc_rowAffected = executer(A)
        ElseIf choix_etab.Checked Then
            ' Two ? marks, bound as the centre and then the establishment key, in that order.
            Me.transfert_command.CommandText = "delete from candidat where centre=? and N_etablissement=?"
            acc_rowAffected = executer(A, Me.editetab.SelectedValue)
        Else
            ' Reached when centre mode or no mode is checked; it clears every candidate of the
            ' centre.
            Me.transfert_command.CommandText = "delete from candidat where candidat.centre=?"
            acc_rowAffected = executer(A)
        End If
        ' In establishment and centre modes the centre's jury rows are left in place.
        If choix_jury.Checked Then
            Me.transfert_command.CommandText = "delete from jury where jury.N_centre=?"
            acc_rowAffected = executer(A)
        End If

        Me.transfert_command.CommandText = "delete from etablissement where etablissement.N_centre=?"
        acc_rowAffected = executer(A)
    End Sub

    ''' <summary>
    ''' Points every adapter and transfert_connection at declaration.cnn, then fills the dataset
    ''' behind the combo boxes: r_ia filtered by declaration.ia_choisi, then r_iden, r_centre, jury
    ''' and etablissement. The binding sources are then chained by relation, so choosing an IA
    ''' narrows the IEF list and choosing an IEF narrows the centre list. The region loops in
    ''' tout_centre and the "Récupérer Centres" branch rely on that chaining.
    ''' </summary>
    Private Sub transfert_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try
            Me.R_iaTableAdapter.Connection.ConnectionString = declaration.cnn
            ' Only the chosen IA is loaded, so RiaBindingSource.Count in the National loop equals
            ' the number of rows this FillBy returns.
            Me.R_iaTableAdapter.FillBy(Me.ModelDataSet.r_ia, declaration.ia_choisi)

            Me.R_idenTableAdapter.Connection.ConnectionString = declaration.cnn
            ' A failed r_iden or r_centre fill is ignored. The empty table leaves the dependent
            ' lists, and any loop over them, with a Count of 0.
            Try
                Me.R_idenTableAdapter.Fill(Me.ModelDataSet.r_iden)
            Catch ex As Exception

            End Try
            Me.R_centreTableAdapter.Connection.ConnectionString = declaration.cnn
            Try
                Me.R_centreTableAdapter.Fill(Me.ModelDataSet.r_centre)
            Catch ex As Exception
            End Try

            ' transfert_connection shares the working connection string; every transfer opens and
            ' closes this connection.
            Me.transfert_connection.ConnectionString = declaration.cnn
            Me.JuryTableAdapter.Connection.ConnectionString = declaration.cnn
            Me.JuryTableAdapter.FillBy2(Me.ModelDataSet.jury)

            Me.EtablissementTableAdapter.Connection.ConnectionString = declaration.cnn
            Me.EtablissementTableAdapter.Fill(Me.ModelDataSet.etablissement)
            suivre(RiaBindingSource, RiaridenBindingSource, "r_ia_r_iden")
            suivre(RiaridenBindingSource, RidenrcentreBindingSource, "r_iden_r_centre")
            suivre(RidenrcentreBindingSource, RcentreetablissementBindingSource, "r_centre_etablissement")
            ' Once more: under Mono the IEF list loses its filter while the centre list is still chained to it.
            suivre(RiaBindingSource, RiaridenBindingSource, "r_ia_r_iden")
            ' Modules is not listed here. _action_SelectedIndexChanged adds it when action index 1
            ' is chosen.
            _fichier.Items.Add("Centres")
            _fichier.Items.Add("Candidats")
            ' For exam type 3 the establishment checkbox is relabelled SERV.; its behaviour is
            ' unchanged.
            If declaration.type_examen = 3 Then
                choix_etab.Text = "SERV."
            End If

            ' No level is set until a region menu item is used.
            mon_niveau = Nothing

        Catch ex As Exception
            ' The error caption includes the assembly version from My.Application.Info.
            MessageBox.Show(ex.Message, "Synemex XP.NET" & String.Format(" version {0}", My.Application.Info.Version.ToString), MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        Me.Refresh()
    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        ToolStripLabel1.Text = Nothing
    End Sub

    Private Sub editcentre_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        ToolStripLabel1.Text = Nothing
    End Sub

    ''' <summary>
    ''' Relabels the path caption as a destination ("Vers") for Copier or a source ("De") for
    ''' Récupérer, and shows Prêt.
    ''' </summary>
    Private Sub ComboBox2_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        If _action.Text = "Copier" Then Label5.Text = "Vers"
        If _action.Text = "Récupérer" Then Label5.Text = "De"
        ToolStripLabel1.Text = "Prêt"
    End Sub

    Private Sub ComboBox1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        ToolStripLabel1.Text = "Prêt"
    End Sub

    ''' <summary>
    ''' Writes one centre's juries to ljury. In centre mode it also writes the centre's
    ''' establishments, candidates and results to letablissement, lcandidat and lresultat, adding
    ''' the candidate and result counts to the totals. This mirrors the centre-mode part of
    ''' copier_candidats, but with no Try, so an error propagates to the caller.
    ''' </summary>
    Private Sub copier_tout()
        Dim centre As Object = editcentre.SelectedValue
        Dim etablissement As Object = editetab.SelectedValue
        Dim jury As Object = editjury.Text
        Dim IEF As Object = C2ComboBox.Text

        Dim acc_rowAffected As Integer = 0
        Dim acc_rowAffected1 As Integer = 0
        Dim acc_rowAffected2 As Integer = 0

        Me.transfert_command.CommandType = CommandType.Text

        Me.transfert_command.CommandType = CommandType.Text
        ' The jury copy runs whichever mode is checked.
        Me.transfert_command.CommandText = "INSERT INTO ljury ( N_ordre, N_centre, nom_jury ) SELECT jury.N_ordre, jury.N_centre, jury.nom_jury FROM jury where(jury.N_centre = ?)"
        acc_rowAffected = executer(centre)

        If choix_centre.Checked Then
            Me.transfert_command.CommandText = "INSERT INTO letablissement ( N_etablissement, nom, N_centre, autre ) SELECT etablissement.N_etablissement, etablissement.nom, etablissement.N_centre, etablissement.autre FROM etablissement where(etablissement.N_centre = ?)"
            acc_rowAffected = executer(centre)

            Me.transfert_command.CommandText = "INSERT INTO lcandidat ( N_ordre, N_inscrit, N_correction, centre, jury, nom, prenom, ne, lieu, N_etablissement, etablissement, autre, localite, eps, lv1, lv2, Eo, Ep, Ef, resultat, sexe, n1, n2, n3, n4, n5, n6, n7, n8, n9, n10, n11, n12, n13, n14, n15, total1, total_6eme, 2n1, 2n2, 2n3, 2n4, 2n5, 2n6, 2n7, 2n8, 2n9, 2n10, 2n11, 2n12, 2n13, 2n14, 2n15, oral, total2, etat, Candidature, login, date_heure, etat_inistial, etat_modifie, date_modification, code_entete, diplome, matricule, etape1, etape2, etape3, moy_etape, moy )
                    SELECT candidat.N_ordre, candidat.N_inscrit, candidat.N_correction, candidat.centre, candidat.jury, candidat.nom, candidat.prenom, candidat.ne, candidat.lieu, candidat.N_etablissement, candidat.etablissement, candidat.autre, candidat.localite, candidat.eps, candidat.lv1, candidat.lv2, candidat.Eo, candidat.Ep, candidat.Ef, candidat.resultat, candidat.sexe, candidat.n1, candidat.n2, candidat.n3, candidat.n4, candidat.n5, candidat.n6, candidat.n7, candidat.n8, candidat.n9, candidat.n10, candidat.n11, candidat.n12, candidat.n13, candidat.n14, candidat.n15, candidat.total1, candidat.total_6eme, candidat.[2n1], candidat.[2n2], candidat.[2n3], candidat.[2n4], candidat.[2n5], candidat.[2n6], candidat.[2n7], candidat.[2n8], candidat.[2n9], candidat.[2n10], candidat.[2n11], candidat.[2n12], candidat.[2n13], candidat.[2n14], candidat.[2n15], candidat.oral, candidat.total2, candidat.etat, candidat.Candidature, candidat.login, candidat.date_heure, candidat.etat_inistial, candidat.etat_modifie, candidat.date_modification, candidat.code_entete, candidat.diplome, candidat.matricule, candidat.etape1, candidat.etape2, candidat.etape3, candidat.moy_etape, candidat.moy
                FROM candidat where candidat.centre = ? ORDER BY candidat.N_inscrit"

            acc_rowAffected = executer(centre)
            Me.Tcandidat += acc_rowAffected

            Me.transfert_command.CommandText = "INSERT INTO lresultat ( N_ordre, N_inscrit, N_correction, centre, jury, nom, prenom, ne, lieu, N_etablissement, etablissement, autre, localite, eps, lv1, lv2, Eo, Ep, Ef, resultat, sexe, n1, n2, n3, n4, n5, n6, n7, n8, n9, n10, n11, n12, n13, n14, n15, total1, total_6eme, 2n1, 2n2, 2n3, 2n4, 2n5, 2n6, 2n7, 2n8, 2n9, 2n10, 2n11, 2n12, 2n13, 2n14, 2n15, oral, total2, etat, Candidature, login, date_heure, etat_inistial, etat_modifie, date_modification, code_entete, diplome, matricule, etape1, etape2, etape3, moy_etape, moy )
                    SELECT resultat.N_ordre, resultat.N_inscrit, resultat.N_correction, resultat.centre, resultat.jury, resultat.nom, resultat.prenom, resultat.ne, resultat.lieu, resultat.N_etablissement, resultat.etablissement, resultat.autre, resultat.localite, resultat.eps, resultat.lv1, resultat.lv2, resultat.Eo, resultat.Ep, resultat.Ef, resultat.resultat, resultat.sexe, resultat.n1, resultat.n2, resultat.n3, resultat.n4, resultat.n5, resultat.n6, resultat.n7, resultat.n8, resultat.n9, resultat.n10, resultat.n11, resultat.n12, resultat.n13, resultat.n14, resultat.n15, resultat.total1, resultat.total_6eme, resultat.[2n1], resultat.[2n2], resultat.[2n3], resultat.[2n4], resultat.[2n5], resultat.[2n6], resultat.[2n7], resultat.[2n8], resultat.[2n9], resultat.[2n10], resultat.[2n11], resultat.[2n12], resultat.[2n13], resultat.[2n14], resultat.[2n15], resultat.oral, resultat.total2, resultat.etat, resultat.Candidature, resultat.login, resultat.date_heure, resultat.etat_inistial, resultat.etat_modifie, resultat.date_modification, resultat.code_entete, resultat.diplome, resultat.matricule, resultat.etape1, resultat.etape2, resultat.etape3, resultat.moy_etape, resultat.moy
                    FROM resultat where resultat.centre = ? ORDER BY resultat.N_inscrit"

            acc_rowAffected2 = executer(centre)
            Me.Tresultat += acc_rowAffected2
        End If
        ' acc_rowAffected ends as the last count assigned: the lcandidat count in centre mode,
        ' otherwise the ljury count with 0 after the slash. Example: 320/298 candidat(s).
        ToolStripLabel1.Text = acc_rowAffected & "/" & acc_rowAffected2 & " candidat(s)"

        Me.Refresh()
    End Sub
    ''' <summary>
    ''' Runs a multi-centre copy or import at the level held in mon_niveau, on one connection opened
    ''' for the whole pass. National walks every IA, IEF and centre, Ia walks the IEFs of the
    ''' selected IA, and Ief walks the centres of the selected IEF. Copy appends every visited
    ''' centre through copier_candidats into one transfer file, named NATIONAL.ana, after the C1
    ''' text, or after the C2 text. Import reads the same file back and replays it centre by centre
    ''' through recuperer_candidats.
    ''' </summary>
    Private Sub tout_centre()
        Dim nb As Integer
        Dim i, j, k As Integer
        Me.Tcandidat = 0
        Me.Tresultat = 0
        ToolStripLabel1.Text = "En cours..."
        Select Case mon_niveau
            Case "National"
                ' National always runs in centre mode. Setting these boxes fires their handlers,
                ' which leave only choix_centre checked.
                choix_centre.Checked = True
                choix_etab.Checked = False
                choix_jury.Checked = False

                If _action.Text = "Copier" Then
                    FileCopy("c:\zalsatec silver\model\data.ana", "c:\zalsatec silver\transfert\data.ana")
                    Me.transfert_connection.Open()
                    ' copier_candidats catches its own errors, so a failing centre shows a message
                    ' box and the loop moves on to the next centre.
                    For i = 0 To Me.RiaBindingSource.Count - 1
                        RiaBindingSource.Position = i
                        For j = 0 To Me.RiaridenBindingSource.Count - 1
                            RiaridenBindingSource.Position = j
                            For k = 0 To Me.RidenrcentreBindingSource.Count - 1
                                RidenrcentreBindingSource.Position = k
                                nb = nb + 1
                                copier_candidats()
                            Next
                        Next

                    Next
                    Me.transfert_connection.Close()
                    ' The transfer file is reset once before the loop and each copier_candidats
                    ' call only appends, so one file ends up holding every visited centre.
                    FileCopy("c:\zalsatec silver\transfert\data.ana", chemin_TextBox.Text & "\NATIONAL.ana")
                    FileCopy("c:\zalsatec silver\model\data.ana", "c:\zalsatec silver\transfert\data.ana")
                Else
                    ' Reads back the file written by the National copy branch, from the same
                    ' folder.
                    FileCopy(chemin_TextBox.Text & "\NATIONAL.ana", "c:\zalsatec silver\transfert\data.ana")
                    Me.transfert_connection.Open()
                    For i = 0 To Me.RiaBindingSource.Count - 1
                        RiaBindingSource.Position = i
                        For j = 0 To Me.RiaridenBindingSource.Count - 1
                            RiaridenBindingSource.Position = j
                            For k = 0 To Me.RidenrcentreBindingSource.Count - 1
                                RidenrcentreBindingSource.Position = k
                                nb = nb + 1
                                ' recuperer_candidats replaces data per visited centre. Centres
                                ' present in the file but absent from the loaded lists are not
                                ' imported.
                                recuperer_candidats()
                            Next
                        Next

                    Next

                    Me.transfert_connection.Close()
                    FileCopy("c:\zalsatec silver\model\data.ana", "c:\zalsatec silver\transfert\data.ana")
                End If
                ' Shows centres visited/candidate rows/result rows, for example 12/3400/3100.
                ToolStripLabel1.Text = nb & "/" & Me.Tcandidat & "/" & Me.Tresultat
                Me.Refresh()
            ' Keeps the current IA position and visits every IEF under it. Unlike National, the
            ' mode checkboxes stay as the user set them, so that mode decides what
            ' copier_candidats and recuperer_candidats touch.
            Case "Ia"
                Me.Tcandidat = 0
                Me.Tresultat = 0
                If _action.Text = "Copier" Then
                    FileCopy("c:\zalsatec silver\model\data.ana", "c:\zalsatec silver\transfert\data.ana")
                    Me.transfert_connection.Open()
                    For j = 0 To Me.RiaridenBindingSource.Count - 1
                        RiaridenBindingSource.Position = j
                        For k = 0 To Me.RidenrcentreBindingSource.Count - 1
                            RidenrcentreBindingSource.Position = k
                            nb = nb + 1
                            copier_candidats()
                        Next
                    Next
                    Me.transfert_connection.Close()
                    ' Named after the C1 combo text, for example NORD.ana; the import branch reads
                    ' the same name.
                    FileCopy("c:\zalsatec silver\transfert\data.ana", chemin_TextBox.Text & "\" & C1ComboBox.Text & ".ana")
                    FileCopy("c:\zalsatec silver\model\data.ana", "c:\zalsatec silver\transfert\data.ana")
                Else
                    FileCopy(chemin_TextBox.Text & "\" & C1ComboBox.Text & ".ana", "c:\zalsatec silver\transfert\data.ana")
                    Me.transfert_connection.Open()
                    For j = 0 To Me.RiaridenBindingSource.Count - 1
                        RiaridenBindingSource.Position = j
                        For k = 0 To Me.RidenrcentreBindingSource.Count - 1
                            RidenrcentreBindingSource.Position = k
                            nb = nb + 1
                            recuperer_candidats()
                        Next
                    Next
                    Me.transfert_connection.Close()
                    FileCopy("c:\zalsatec silver\model\data.ana", "c:\zalsatec silver\transfert\data.ana")
                End If
                ToolStripLabel1.Text = nb & "/" & Me.Tcandidat & "/" & Me.Tresultat
                Me.Refresh()
            ' Visits only the centres of the current IEF, with the file named after the C2 combo
            ' text. The mode checkboxes again stay as the user set them.
            Case "Ief"
                Me.Tcandidat = 0
                Me.Tresultat = 0
                If _action.Text = "Copier" Then
                    FileCopy("c:\zalsatec silver\model\data.ana", "c:\zalsatec silver\transfert\data.ana")
                    Me.transfert_connection.Open()
                    For k = 0 To Me.RidenrcentreBindingSource.Count - 1
                        RidenrcentreBindingSource.Position = k
                        nb = nb + 1
                        copier_candidats()
                    Next
                    Me.transfert_connection.Close()
                    FileCopy("c:\zalsatec silver\transfert\data.ana", chemin_TextBox.Text & "\" & C2ComboBox.Text & ".ana")
                    FileCopy("c:\zalsatec silver\model\data.ana", "c:\zalsatec silver\transfert\data.ana")
                Else
                    FileCopy(chemin_TextBox.Text & "\" & C2ComboBox.Text & ".ana", "c:\zalsatec silver\transfert\data.ana")
                    Me.transfert_connection.Open()
                    For k = 0 To Me.RidenrcentreBindingSource.Count - 1
                        RidenrcentreBindingSource.Position = k
                        nb = nb + 1
                        recuperer_candidats()
                        Me.Refresh()
                    Next
                    Me.transfert_connection.Close()
                    FileCopy("c:\zalsatec silver\model\data.ana", "c:\zalsatec silver\transfert\data.ana")
                End If
                ToolStripLabel1.Text = nb & "/" & Me.Tcandidat & "/" & Me.Tresultat
                Me.Refresh()
        End Select
    End Sub
    ''' <summary>
    ''' Starts tout_centre only when the typed code equals declaration.code_admin followed by the
    ''' current minute, with no padding. At 14:07 the expected text is code_admin then 7, and at
    ''' 14:30 it is code_admin then 30, so a code works only during its own minute.
    ''' </summary>
    Private Sub verifier()
        ' TextChanged fires on each keystroke, so the run starts as soon as the text matches. The
        ' <> Nothing test keeps the empty text set below from ever matching.
        If txt_code.Text <> Nothing And txt_code.Text = declaration.code_admin & Date.Now.Minute Then
            ' Clearing the box raises TextChanged again. That re-enters verifier with empty text,
            ' which returns at once.
            txt_code.Text = Nothing
            Panel_code.Visible = False
            Me.Refresh()

            tout_centre()

        End If
    End Sub


    ''' <summary>
    ''' Main run item. With the bounds panel visible it runs bornes; otherwise it runs transferer.
    ''' Nothing runs without a path.
    ''' </summary>
    Private Sub CentreToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CentreToolStripMenuItem.Click
        If chemin_TextBox.Text = Nothing Then
            ToolStripLabel1.Text = "Disque introuvable..."
            ' Refreshing the strip's owner paints the message immediately.
            ToolStripLabel1.Owner.Refresh()
        Else
            Me.Refresh()
            If Panel_bornes.Visible Then
                ' Both bounds must be filled in; if either is empty the click does nothing and
                ' shows no message.
                If debut_TextBox.Text <> "" And fin_TextBox.Text <> "" Then
                    bornes()
                End If
            Else
                transferer()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Sets the level to "Ia" and asks for the access code. The transfer itself starts from
    ''' verifier once the code matches.
    ''' </summary>
    Private Sub IdenToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles IdenToolStripMenuItem.Click
        If chemin_TextBox.Text = Nothing Then
            ToolStripLabel1.Text = "Disque introuvable..."
            ToolStripLabel1.Owner.Refresh()
        Else
            mon_niveau = "Ia"
            Panel_code.Visible = True
            txt_code.Select()
        End If
    End Sub
    ''' <summary>
    ''' Sets the level to "National". As with the other level items, nothing runs until the code is
    ''' accepted.
    ''' </summary>
    Private Sub IaToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles IaToolStripMenuItem.Click
        If chemin_TextBox.Text = Nothing Then
            ToolStripLabel1.Text = "Disque introuvable..."
            ToolStripLabel1.Owner.Refresh()
        Else
            mon_niveau = "National"
            Panel_code.Visible = True
            txt_code.Select()
        End If
    End Sub
    ''' <summary>
    ''' Mirrors the chosen action onto the toolbar button and the run menu item, so their captions
    ''' read Copier or Récupérer.
    ''' </summary>
    Private Sub ComboBox_type_DropDownClosed(ByVal sender As Object, ByVal e As System.EventArgs) Handles _action.DropDownClosed
        ToolStripButton_action.Text = _action.Text
        CentreToolStripMenuItem.Text = _action.Text
    End Sub

    Private Sub txt_code_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_code.TextChanged
        ' The file type is forced to Candidats on every keystroke, before the code check.
        _fichier.Text = "Candidats"
        verifier()
    End Sub

    Private Sub F_transfert_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Resize
        ' Any resize of this form sets F_interface's window state to maximised.
        F_interface.WindowState = FormWindowState.Maximized
    End Sub
 
    ''' <summary>
    ''' Imports one centre in the checked mode, replacing rather than merging. Each branch deletes
    ''' the matching candidat and resultat rows, then inserts from the incoming source:
    ''' etab_candidats, jury_candidats, or the l-prefixed tables for a whole centre. Centre,
    ''' establishment and jury come from the combo boxes, so loop callers move the binding sources
    ''' first. Errors are caught here, so a loop over centres continues after one fails.
    ''' </summary>
    Private Sub recuperer_candidats()
        Try
            Dim centre As Object = editcentre.SelectedValue
            Dim etablissement As Object = editetab.SelectedValue
            Dim nom_etablissement As Object = editetab.Text
            Dim jury As Object = editjury.Text

            Dim acc_rowAffected As Integer = 0
            Dim acc_rowAffected1 As Integer = 0
            Dim acc_rowAffected2 As Integer = 0

            If choix_etab.Checked Then
                ' Establishment mode removes this establishment's rows for the centre from both
                ' candidat and resultat before loading the sheet.
                Me.transfert_command.CommandText = "delete from candidat where centre=? and n_etablissement =?"
                acc_rowAffected = executer(centre, etablissement)

                Me.transfert_command.CommandText = "delete from resultat where resultat.centre=? and n_etablissement =?"
                acc_rowAffected = executer(centre, etablissement)

                ' Centre, jury "-", establishment key and name, autre from _statut and localite
                ' from the C2 combo are written as literals, so the sheet's own values for those
                ' columns are ignored. Rows whose nom or prenom is empty or null are skipped,
                ' because a null also fails the <>'' test.
                Me.transfert_command.CommandText = "INSERT INTO candidat ( N_ordre, centre, jury, nom, prenom, ne, lieu, N_etablissement, etablissement,autre,
            localite, eps, lv1, lv2, Eo, Ep, Ef, resultat, sexe, etat, Candidature )
            SELECT [etab_candidats].N_ordre, '" & sql_texte(centre) & "' AS centre, '-' AS jury, [etab_candidats].nom, 
            [etab_candidats].prenom, [etab_candidats].ne, [etab_candidats].lieu, '" & sql_texte(etablissement) & "' AS N_etablissement,'" & sql_texte(nom_etablissement) & "' AS etablissement,
            '" & sql_texte(_statut.Text) & "' AS autre,'" & sql_texte(Me.C2ComboBox.Text) & "' AS localite, [etab_candidats].eps, [etab_candidats].lv1, [etab_candidats].lv2, [etab_candidats].Eo, 
            [etab_candidats].Ep, [etab_candidats].Ef, [etab_candidats].resultat, [etab_candidats].sexe, [etab_candidats].etat, 
            [etab_candidats].Candidature FROM etab_candidats where(([etab_candidats].centre='" & sql_texte(centre) & "') and ([etab_candidats].N_etablissement='" & sql_texte(etablissement) & "') and ([etab_candidats].prenom <>'') and ([etab_candidats].nom<>''))"

                ' This mode writes no result rows, and Tresultat is set to 0 rather than added to.
                acc_rowAffected = Me.transfert_command.ExecuteNonQuery()
                Me.Tcandidat += acc_rowAffected
                Me.Tresultat = 0

            End If

            If choix_jury.Checked Then
                ' Jury mode replaces the centre's rows for one jury. The jury text is embedded as
                ' a literal and only the centre is bound as a parameter.
                Me.transfert_command.CommandText = "delete from candidat where centre=? and jury like '" & sql_texte(jury) & "'"
                acc_rowAffected = executer(centre)

                Me.transfert_command.CommandText = "delete from resultat where resultat.centre=? and jury like '" & sql_texte(jury) & "'"
                acc_rowAffected = executer(centre)

                ' Inserts only sheet rows for this centre and jury whose N_ordre is non-empty.
                ' oral, etat_inistial, etat_modifie and date_modification are not in the column
                ' list.
                Me.transfert_command.CommandText = "INSERT INTO candidat ( N_ordre, N_inscrit, N_correction, centre, jury, nom, prenom, ne, lieu, N_etablissement, etablissement, autre, localite, matricule, diplome, eps, lv1, lv2, Eo, Ep, Ef, resultat, sexe, n1, n2, n3, n4, n5, n6, n7, n8, n9, n10, n11, n12, n13, n14, n15, total1, total_6eme, 2n1, 2n2, 2n3, 2n4, 2n5, 2n6, 2n7, 2n8, 2n9, 2n10, 2n11, 2n12, 2n13, 2n14, 2n15, total2, etat, Candidature, login, date_heure, code_entete, etape1, etape2, etape3, moy_etape, moy )
                SELECT jury_candidats.N_ordre, jury_candidats.N_inscrit, jury_candidats.N_correction, jury_candidats.centre, jury_candidats.jury, jury_candidats.nom, jury_candidats.prenom, jury_candidats.ne, jury_candidats.lieu, jury_candidats.N_etablissement, jury_candidats.etablissement, jury_candidats.autre, jury_candidats.localite, jury_candidats.matricule, jury_candidats.diplome, jury_candidats.eps, jury_candidats.lv1, jury_candidats.lv2, jury_candidats.Eo, jury_candidats.Ep, jury_candidats.Ef, jury_candidats.resultat, jury_candidats.sexe, jury_candidats.n1, jury_candidats.n2, jury_candidats.n3, jury_candidats.n4, jury_candidats.n5, jury_candidats.n6, jury_candidats.n7, jury_candidats.n8, jury_candidats.n9, jury_candidats.n10, jury_candidats.n11, jury_candidats.n12, jury_candidats.n13, jury_candidats.n14, jury_candidats.n15, jury_candidats.total1, jury_candidats.total_6eme, jury_candidats.[2n1], jury_candidats.[2n2], jury_candidats.[2n3], jury_candidats.[2n4], jury_candidats.[2n5], jury_candidats.[2n6], jury_candidats.[2n7], jury_candidats.[2n8], jury_candidats.[2n9], jury_candidats.[2n10], jury_candidats.[2n11], jury_candidats.[2n12], jury_candidats.[2n13], jury_candidats.[2n14], jury_candidats.[2n15], jury_candidats.total2, jury_candidats.etat, jury_candidats.Candidature, jury_candidats.login, jury_candidats.date_heure, jury_candidats.code_entete, jury_candidats.etape1, jury_candidats.etape2, jury_candidats.etape3, jury_candidats.moy_etape, jury_candidats.moy
                FROM jury_candidats WHERE (((jury_candidats.N_ordre)<>'') AND ((jury_candidats.centre)='" & sql_texte(centre) & "') AND ((jury_candidats.jury)='" & sql_texte(jury) & "'))"
                acc_rowAffected = Me.transfert_command.ExecuteNonQuery()

                Me.transfert_command.CommandText = "INSERT INTO resultat ( N_ordre, N_inscrit, N_correction, centre, jury, nom, prenom, ne, lieu, N_etablissement, etablissement, autre, localite, matricule, diplome, eps, lv1, lv2, Eo, Ep, Ef, resultat, sexe, n1, n2, n3, n4, n5, n6, n7, n8, n9, n10, n11, n12, n13, n14, n15, total1, total_6eme, 2n1, 2n2, 2n3, 2n4, 2n5, 2n6, 2n7, 2n8, 2n9, 2n10, 2n11, 2n12, 2n13, 2n14, 2n15, total2, etat, Candidature, login, date_heure, code_entete, etape1, etape2, etape3, moy_etape, moy )
                SELECT jury_candidats.N_ordre, jury_candidats.N_inscrit, jury_candidats.N_correction, jury_candidats.centre, jury_candidats.jury, jury_candidats.nom, jury_candidats.prenom, jury_candidats.ne, jury_candidats.lieu, jury_candidats.N_etablissement, jury_candidats.etablissement, jury_candidats.autre, jury_candidats.localite, jury_candidats.matricule, jury_candidats.diplome, jury_candidats.eps, jury_candidats.lv1, jury_candidats.lv2, jury_candidats.Eo, jury_candidats.Ep, jury_candidats.Ef, jury_candidats.resultat, jury_candidats.sexe, jury_candidats.n1, jury_candidats.n2, jury_candidats.n3, jury_candidats.n4, jury_candidats.n5, jury_candidats.n6, jury_candidats.n7, jury_candidats.n8, jury_candidats.n9, jury_candidats.n10, jury_candidats.n11, jury_candidats.n12, jury_candidats.n13, jury_candidats.n14, jury_candidats.n15, jury_candidats.total1, jury_candidats.total_6eme, jury_candidats.[2n1], jury_candidats.[2n2], jury_candidats.[2n3], jury_candidats.[2n4], jury_candidats.[2n5], jury_candidats.[2n6], jury_candidats.[2n7], jury_candidats.[2n8], jury_candidats.[2n9], jury_candidats.[2n10], jury_candidats.[2n11], jury_candidats.[2n12], jury_candidats.[2n13], jury_candidats.[2n14], jury_candidats.[2n15], jury_candidats.total2, jury_candidats.etat, jury_candidats.Candidature, jury_candidats.login, jury_candidats.date_heure, jury_candidats.code_entete, jury_candidats.etape1, jury_candidats.etape2, jury_candidats.etape3, jury_candidats.moy_etape, jury_candidats.moy
                  FROM jury_candidats WHERE(((jury_candidats.centre) = '" & sql_texte(centre) & "') And ((jury_candidats.jury) = '" & sql_texte(jury) & "') And ((jury_candidats.resultat) = 'A1')) Or (((jury_candidats.resultat)='A2'))"
                acc_rowAffected2 = Me.transfert_command.ExecuteNonQuery()
                Me.Tresultat += acc_rowAffected2
            End If
            ' Centre mode clears every jury, establishment, candidate and result of the centre,
            ' then reinserts from ljury, letablissement, lcandidat and lresultat. Deleting first
            ' means importing the same file twice replaces rows instead of duplicating them.
            If choix_centre.Checked Then
                Me.transfert_command.CommandText = "delete from jury where jury.N_centre=?"
                acc_rowAffected = executer(centre)

                Me.transfert_command.CommandText = "delete from etablissement where etablissement.N_centre=?"
                acc_rowAffected = executer(centre)

                Me.transfert_command.CommandText = "delete from candidat where candidat.centre=?"
                acc_rowAffected = executer(centre)

                Me.transfert_command.CommandText = "delete from resultat where resultat.centre=?"
                acc_rowAffected = executer(centre)

                ' N_ordre is not in the jury column list, so each inserted jury gets whatever the
                ' jury table supplies for that column rather than its exported value.
                Me.transfert_command.CommandText = "INSERT INTO jury (N_centre, nom_jury ) SELECT ljury.N_centre, ljury.nom_jury FROM ljury where ljury.N_centre=?"
                acc_rowAffected = executer(centre)

                Me.transfert_command.CommandText = "INSERT INTO etablissement ( N_etablissement, nom, N_centre, autre ) SELECT letablissement.N_etablissement, letablissement.nom, letablissement.N_centre, letablissement.autre FROM letablissement where letablissement.N_centre=?"
                acc_rowAffected = executer(centre)

                Me.transfert_command.CommandText = "INSERT INTO candidat ( N_ordre, N_inscrit, N_correction, centre, jury, nom, prenom, ne, lieu, N_etablissement, etablissement, autre, localite, eps, lv1, lv2, Eo, Ep, Ef, resultat, sexe, n1, n2, n3, n4, n5, n6, n7, n8, n9, n10, n11, n12, n13, n14, n15, total1, total_6eme, 2n1, 2n2, 2n3, 2n4, 2n5, 2n6, 2n7, 2n8, 2n9, 2n10, 2n11, 2n12, 2n13, 2n14, 2n15, oral, total2, etat, Candidature, login, date_heure, etat_inistial, etat_modifie, date_modification, code_entete, diplome, matricule, etape1, etape2, etape3, moy_etape, moy )
                SELECT lcandidat.N_ordre, lcandidat.N_inscrit, lcandidat.N_correction, lcandidat.centre, lcandidat.jury, lcandidat.nom, lcandidat.prenom, lcandidat.ne, lcandidat.lieu, lcandidat.N_etablissement, lcandidat.etablissement, lcandidat.autre, lcandidat.localite, lcandidat.eps, lcandidat.lv1, lcandidat.lv2, lcandidat.Eo, lcandidat.Ep, lcandidat.Ef, lcandidat.resultat, lcandidat.sexe, lcandidat.n1, lcandidat.n2, lcandidat.n3, lcandidat.n4, lcandidat.n5, lcandidat.n6, lcandidat.n7, lcandidat.n8, lcandidat.n9, lcandidat.n10, lcandidat.n11, lcandidat.n12, lcandidat.n13, lcandidat.n14, lcandidat.n15, lcandidat.total1, lcandidat.total_6eme, lcandidat.[2n1], lcandidat.[2n2], lcandidat.[2n3], lcandidat.[2n4], lcandidat.[2n5], lcandidat.[2n6], lcandidat.[2n7], lcandidat.[2n8], lcandidat.[2n9], lcandidat.[2n10], lcandidat.[2n11], lcandidat.[2n12], lcandidat.[2n13], lcandidat.[2n14], lcandidat.[2n15], lcandidat.oral, lcandidat.total2, lcandidat.etat, lcandidat.Candidature, lcandidat.login, lcandidat.date_heure, lcandidat.etat_inistial, lcandidat.etat_modifie, lcandidat.date_modification, lcandidat.code_entete, lcandidat.diplome, lcandidat.matricule, lcandidat.etape1, lcandidat.etape2, lcandidat.etape3, lcandidat.moy_etape, lcandidat.moy
                FROM lcandidat where lcandidat.centre=?"
                acc_rowAffected = executer(centre)
                Me.Tcandidat += acc_rowAffected

                Me.transfert_command.CommandText = "INSERT INTO resultat ( N_ordre, N_inscrit, N_correction, centre, jury, nom, prenom, ne, lieu, N_etablissement, etablissement, autre, localite, eps, lv1, lv2, Eo, Ep, Ef, resultat, sexe, n1, n2, n3, n4, n5, n6, n7, n8, n9, n10, n11, n12, n13, n14, n15, total1, total_6eme, 2n1, 2n2, 2n3, 2n4, 2n5, 2n6, 2n7, 2n8, 2n9, 2n10, 2n11, 2n12, 2n13, 2n14, 2n15, oral, total2, etat, Candidature, login, date_heure, etat_inistial, etat_modifie, date_modification, code_entete, diplome, matricule, etape1, etape2, etape3, moy_etape, moy )
                SELECT lresultat.N_ordre, lresultat.N_inscrit, lresultat.N_correction, lresultat.centre, lresultat.jury, lresultat.nom, lresultat.prenom, lresultat.ne, lresultat.lieu, lresultat.N_etablissement, lresultat.etablissement, lresultat.autre, lresultat.localite, lresultat.eps, lresultat.lv1, lresultat.lv2, lresultat.Eo, lresultat.Ep, lresultat.Ef, lresultat.resultat, lresultat.sexe, lresultat.n1, lresultat.n2, lresultat.n3, lresultat.n4, lresultat.n5, lresultat.n6, lresultat.n7, lresultat.n8, lresultat.n9, lresultat.n10, lresultat.n11, lresultat.n12, lresultat.n13, lresultat.n14, lresultat.n15, lresultat.total1, lresultat.total_6eme, lresultat.[2n1], lresultat.[2n2], lresultat.[2n3], lresultat.[2n4], lresultat.[2n5], lresultat.[2n6], lresultat.[2n7], lresultat.[2n8], lresultat.[2n9], lresultat.[2n10], lresultat.[2n11], lresultat.[2n12], lresultat.[2n13], lresultat.[2n14], lresultat.[2n15], lresultat.oral, lresultat.total2, lresultat.etat, lresultat.Candidature, lresultat.login, lresultat.date_heure, lresultat.etat_inistial, lresultat.etat_modifie, lresultat.date_modification, lresultat.code_entete, lresultat.diplome, lresultat.matricule, lresultat.etape1, lresultat.etape2, lresultat.etape3, lresultat.moy_etape, lresultat.moy
                FROM lresultat where lresultat.centre=?"
                acc_rowAffected2 = executer(centre)
                Me.Tresultat += acc_rowAffected2
            End If
            ' Shows the last candidate insert count and the result count, for example 40/0
            ' candidats in establishment mode, where no result insert runs. With no mode checked
            ' nothing runs and the label shows 0/0.
            ToolStripLabel1.Text = acc_rowAffected & "/" & acc_rowAffected2 & " candidats"
            Me.Refresh()
        Catch ex As Exception
            ToolStripLabel1.Text = Nothing
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Exports one centre into the transfer tables for the checked mode and adds the counts to
    ''' Tcandidat and Tresultat. Establishment mode fills etab_candidats, jury mode fills
    ''' jury_candidats, and centre mode fills letablissement, lcandidat and lresultat. The centre's
    ''' juries always go to ljury first. Errors are caught and shown here, so tout_centre's loops
    ''' carry on.
    ''' </summary>
    Private Sub copier_candidats()
        Try
            Dim centre As Object = editcentre.SelectedValue
            Dim etablissement As Object = editetab.SelectedValue
            Dim jury As Object = editjury.Text
            Dim IEF As Object = Me.C2ComboBox.Text

            Dim acc_rowAffected As Integer = 0
            Dim acc_rowAffected1 As Integer = 0
            Dim acc_rowAffected2 As Integer = 0

            Me.transfert_command.CommandType = CommandType.Text

            Me.transfert_command.CommandType = CommandType.Text
            Me.transfert_command.CommandText = "INSERT INTO ljury ( N_ordre, N_centre, nom_jury ) SELECT jury.N_ordre, jury.N_centre, jury.nom_jury FROM jury where(jury.N_centre = ?)"
            acc_rowAffected = executer(centre)

            If choix_etab.Checked Then
                ' Takes only the centre's candidates whose n_etablissement matches the selected
                ' key, ordered by nom. oral, etat_inistial, etat_modifie and date_modification are
                ' not in this column list.
                Me.transfert_command.CommandText = "INSERT INTO etab_candidats ( N_ordre, N_inscrit, N_correction, centre, jury, nom, prenom, ne, lieu, N_etablissement, etablissement, autre, localite, eps, lv1, lv2, Eo, Ep, Ef, resultat, sexe, n1, n2, n3, n4, n5, n6, n7, n8, n9, n10, n11, n12, n13, n14, n15, total1, total_6eme, 2n1, 2n2, 2n3, 2n4, 2n5, 2n6, 2n7, 2n8, 2n9, 2n10, 2n11, 2n12, 2n13, 2n14, 2n15, total2, etat, Candidature, login, date_heure, code_entete, diplome, matricule, etape1, etape2, etape3, moy_etape, moy )
                    SELECT candidat.N_ordre, candidat.N_inscrit, candidat.N_correction, candidat.centre, candidat.jury, candidat.nom, candidat.prenom, candidat.ne, candidat.lieu, candidat.N_etablissement, candidat.etablissement, candidat.autre, candidat.localite, candidat.eps, candidat.lv1, candidat.lv2, candidat.Eo, candidat.Ep, candidat.Ef, candidat.resultat, candidat.sexe, candidat.n1, candidat.n2, candidat.n3, candidat.n4, candidat.n5, candidat.n6, candidat.n7, candidat.n8, candidat.n9, candidat.n10, candidat.n11, candidat.n12, candidat.n13, candidat.n14, candidat.n15, candidat.total1, candidat.total_6eme, candidat.[2n1], candidat.[2n2], candidat.[2n3], candidat.[2n4], candidat.[2n5], candidat.[2n6], candidat.[2n7], candidat.[2n8], candidat.[2n9], candidat.[2n10], candidat.[2n11], candidat.[2n12], candidat.[2n13], candidat.[2n14], candidat.[2n15], candidat.total2, candidat.etat, candidat.Candidature, candidat.login, candidat.date_heure, candidat.code_entete, candidat.diplome, candidat.matricule, candidat.etape1, candidat.etape2, candidat.etape3, candidat.moy_etape, candidat.moy
                      FROM candidat WHERE candidat.centre = ? and candidat.n_etablissement like '" & sql_texte(etablissement) & "' ORDER BY candidat.nom"
                acc_rowAffected = executer(centre)
                Me.Tcandidat += acc_rowAffected
                Me.Refresh()
            End If

            If choix_jury.Checked Then
                ' The jury filter is a LIKE on the jury text, which matches exactly unless the
                ' text contains % or _.
                Me.transfert_command.CommandText = "INSERT INTO jury_candidats ( N_ordre, N_inscrit, N_correction, centre, jury, nom, prenom, ne, lieu, N_etablissement, etablissement, autre, localite, eps, lv1, lv2, Eo, Ep, Ef, resultat, sexe, n1, n2, n3, n4, n5, n6, n7, n8, n9, n10, n11, n12, n13, n14, n15, total1, total_6eme, 2n1, 2n2, 2n3, 2n4, 2n5, 2n6, 2n7, 2n8, 2n9, 2n10, 2n11, 2n12, 2n13, 2n14, 2n15, total2, etat, Candidature, login, date_heure, code_entete, diplome, matricule, etape1, etape2, etape3, moy_etape, moy )
                    SELECT candidat.N_ordre, candidat.N_inscrit, candidat.N_correction, candidat.centre, candidat.jury, candidat.nom, candidat.prenom, candidat.ne, candidat.lieu, candidat.N_etablissement, candidat.etablissement, candidat.autre, candidat.localite, candidat.eps, candidat.lv1, candidat.lv2, candidat.Eo, candidat.Ep, candidat.Ef, candidat.resultat, candidat.sexe, candidat.n1, candidat.n2, candidat.n3, candidat.n4, candidat.n5, candidat.n6, candidat.n7, candidat.n8, candidat.n9, candidat.n10, candidat.n11, candidat.n12, candidat.n13, candidat.n14, candidat.n15, candidat.total1, candidat.total_6eme, candidat.[2n1], candidat.[2n2], candidat.[2n3], candidat.[2n4], candidat.[2n5], candidat.[2n6], candidat.[2n7], candidat.[2n8], candidat.[2n9], candidat.[2n10], candidat.[2n11], candidat.[2n12], candidat.[2n13], candidat.[2n14], candidat.[2n15], candidat.total2, candidat.etat, candidat.Candidature, candidat.login, candidat.date_heure, candidat.code_entete, candidat.diplome, candidat.matricule, candidat.etape1, candidat.etape2, candidat.etape3, candidat.moy_etape, candidat.moy
                      FROM candidat WHERE candidat.centre = ? And candidat.jury Like '" & sql_texte(jury) & "' ORDER BY candidat.N_inscrit"
                acc_rowAffected = executer(centre)
                Me.Tcandidat += acc_rowAffected
            End If

            If choix_centre.Checked Then
                Me.transfert_command.CommandText = "INSERT INTO letablissement ( N_etablissement, nom, N_centre, autre ) SELECT etablissement.N_etablissement, etablissement.nom, etablissement.N_centre, etablissement.autre FROM etablissement where(etablissement.N_centre = ?)"
                acc_rowAffected = executer(centre)

                ' Centre mode carries the full column list to lcandidat, including oral,
                ' etat_inistial, etat_modifie and date_modification.
                Me.transfert_command.CommandText = "INSERT INTO lcandidat ( N_ordre, N_inscrit, N_correction, centre, jury, nom, prenom, ne, lieu, N_etablissement, etablissement, autre, localite, eps, lv1, lv2, Eo, Ep, Ef, resultat, sexe, n1, n2, n3, n4, n5, n6, n7, n8, n9, n10, n11, n12, n13, n14, n15, total1, total_6eme, 2n1, 2n2, 2n3, 2n4, 2n5, 2n6, 2n7, 2n8, 2n9, 2n10, 2n11, 2n12, 2n13, 2n14, 2n15, oral, total2, etat, Candidature, login, date_heure, etat_inistial, etat_modifie, date_modification, code_entete, diplome, matricule, etape1, etape2, etape3, moy_etape, moy )
                    SELECT candidat.N_ordre, candidat.N_inscrit, candidat.N_correction, candidat.centre, candidat.jury, candidat.nom, candidat.prenom, candidat.ne, candidat.lieu, candidat.N_etablissement, candidat.etablissement, candidat.autre, candidat.localite, candidat.eps, candidat.lv1, candidat.lv2, candidat.Eo, candidat.Ep, candidat.Ef, candidat.resultat, candidat.sexe, candidat.n1, candidat.n2, candidat.n3, candidat.n4, candidat.n5, candidat.n6, candidat.n7, candidat.n8, candidat.n9, candidat.n10, candidat.n11, candidat.n12, candidat.n13, candidat.n14, candidat.n15, candidat.total1, candidat.total_6eme, candidat.[2n1], candidat.[2n2], candidat.[2n3], candidat.[2n4], candidat.[2n5], candidat.[2n6], candidat.[2n7], candidat.[2n8], candidat.[2n9], candidat.[2n10], candidat.[2n11], candidat.[2n12], candidat.[2n13], candidat.[2n14], candidat.[2n15], candidat.oral, candidat.total2, candidat.etat, candidat.Candidature, candidat.login, candidat.date_heure, candidat.etat_inistial, candidat.etat_modifie, candidat.date_modification, candidat.code_entete, candidat.diplome, candidat.matricule, candidat.etape1, candidat.etape2, candidat.etape3, candidat.moy_etape, candidat.moy
                FROM candidat where candidat.centre = ? ORDER BY candidat.N_inscrit"
                acc_rowAffected = executer(centre)
                Me.Tcandidat += acc_rowAffected

                Me.transfert_command.CommandText = "INSERT INTO lresultat ( N_ordre, N_inscrit, N_correction, centre, jury, nom, prenom, ne, lieu, N_etablissement, etablissement, autre, localite, eps, lv1, lv2, Eo, Ep, Ef, resultat, sexe, n1, n2, n3, n4, n5, n6, n7, n8, n9, n10, n11, n12, n13, n14, n15, total1, total_6eme, 2n1, 2n2, 2n3, 2n4, 2n5, 2n6, 2n7, 2n8, 2n9, 2n10, 2n11, 2n12, 2n13, 2n14, 2n15, oral, total2, etat, Candidature, login, date_heure, etat_inistial, etat_modifie, date_modification, code_entete, diplome, matricule, etape1, etape2, etape3, moy_etape, moy )
                    SELECT resultat.N_ordre, resultat.N_inscrit, resultat.N_correction, resultat.centre, resultat.jury, resultat.nom, resultat.prenom, resultat.ne, resultat.lieu, resultat.N_etablissement, resultat.etablissement, resultat.autre, resultat.localite, resultat.eps, resultat.lv1, resultat.lv2, resultat.Eo, resultat.Ep, resultat.Ef, resultat.resultat, resultat.sexe, resultat.n1, resultat.n2, resultat.n3, resultat.n4, resultat.n5, resultat.n6, resultat.n7, resultat.n8, resultat.n9, resultat.n10, resultat.n11, resultat.n12, resultat.n13, resultat.n14, resultat.n15, resultat.total1, resultat.total_6eme, resultat.[2n1], resultat.[2n2], resultat.[2n3], resultat.[2n4], resultat.[2n5], resultat.[2n6], resultat.[2n7], resultat.[2n8], resultat.[2n9], resultat.[2n10], resultat.[2n11], resultat.[2n12], resultat.[2n13], resultat.[2n14], resultat.[2n15], resultat.oral, resultat.total2, resultat.etat, resultat.Candidature, resultat.login, resultat.date_heure, resultat.etat_inistial, resultat.etat_modifie, resultat.date_modification, resultat.code_entete, resultat.diplome, resultat.matricule, resultat.etape1, resultat.etape2, resultat.etape3, resultat.moy_etape, resultat.moy
                    FROM resultat where resultat.centre = ? ORDER BY resultat.N_inscrit"
                acc_rowAffected2 = executer(centre)
                Me.Tresultat += acc_rowAffected2
            End If


            ' acc_rowAffected ends as the last count assigned: that mode's count in establishment
            ' or jury mode, with 0 after the slash, or the ljury count when no mode is checked.
            ToolStripLabel1.Text = acc_rowAffected & "/" & acc_rowAffected2 & " candidat(s)"

            Me.Refresh()
        Catch ex As Exception
            ToolStripLabel1.Text = Nothing
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Sets the level to "Ief". Its empty-path message differs from the other level items.
    ''' </summary>
    Private Sub IefToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles IefToolStripMenuItem.Click
        If chemin_TextBox.Text = Nothing Then
            ToolStripLabel1.Text = "Il faut un lecteur"
            ToolStripLabel1.Owner.Refresh()
        Else
            mon_niveau = "Ief"
            Panel_code.Visible = True
            txt_code.Select()
        End If
    End Sub

    ''' <summary>
    ''' Picks a single file when the next run reads one workbook directly (establishment import of
    ''' candidates, or Modules). Otherwise it picks a folder, because those runs build file names
    ''' inside it.
    ''' </summary>
    Private Sub bnt_parcourir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bnt_parcourir.Click
        Me.Refresh()
        ' Modules is only in the list while action index 1 is selected, so the second test applies
        ' to that action alone.
        If (choix_etab.Checked And _action.Text = "Récupérer" And _fichier.Text = "Candidats") Or _fichier.Text = "Modules" Then
            OpenFileDialog_fichier.ShowDialog()
            chemin_TextBox.Text = OpenFileDialog_fichier.FileName
        Else
            FolderBrowserDialog1.RootFolder = System.Environment.SpecialFolder.MyComputer
            FolderBrowserDialog1.ShowDialog()
            chemin_TextBox.Text = FolderBrowserDialog1.SelectedPath
        End If
    End Sub

    ''' <summary>
    ''' The mode checkboxes act like radio buttons: checking one clears the other two. Clearing
    ''' raises their CheckedChanged, which does nothing for an unchecked box, so the handlers do not
    ''' loop. Unchecking jury mode only disables the jury box, so all three can end up unchecked.
    ''' </summary>
    Private Sub choix_jury_CheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles choix_jury.CheckedChanged
        If choix_jury.Checked Then
            editjury.Enabled = True
            choix_centre.Checked = False
            choix_etab.Checked = False
        Else
            editjury.Enabled = False
        End If
    End Sub

    Private Sub PictureBox3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox3.Click
        ' Closes the code panel without starting a level run; mon_niveau keeps its value.
        Panel_code.Visible = False
    End Sub

    Private Sub fermer_borne_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles fermer_borne.Click
        ' With the panel hidden, the run menu item calls transferer again instead of bornes.
        Panel_bornes.Visible = False
    End Sub

    ''' <summary>
    ''' Shows the bounds panel, which makes the run menu item call bornes instead of transferer.
    ''' </summary>
    Private Sub BornesToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BornesToolStripMenuItem.Click
        _fichier.Text = "Candidats"
        Panel_bornes.Visible = True
        debut_TextBox.Select()
    End Sub
    ''' <summary>
    ''' Copies or imports candidates by correction-number range and language option. debut and fin
    ''' bound N_correction inclusively, and the Arabic option changes the Eo filter and the file
    ''' tag. The file is serie + tag + the bounds as typed: Arabic with 12 and 40 gives
    ''' serieAR12-40.ana, covering N_correction 12 through 40 with Eo ending in ARABE. Import
    ''' deletes the same range from candidat and reinserts it from lcandidat.
    ''' </summary>
    Private Sub bornes()
        Dim acc_rowAffected As Integer = 0
        Dim Sy As Object = "FRANCAIS"
        Dim Xy As Object = "FR"
        ' French matches Eo exactly as FRANCAIS, while the Arabic pattern %ARABE matches any Eo
        ' ending in ARABE.
        If option_arabe.Checked Then
            Sy = "%ARABE"
            Xy = "AR"
        End If
        Select Case _action.Text
            Case "Copier"
                Try
                    ToolStripLabel1.Text = "Transfert en cours..."
                    Me.Refresh()
                    FileCopy("c:\zalsatec silver\model\data.ana", "c:\zalsatec silver\transfert\data.ana")
                    Me.transfert_command.CommandType = CommandType.Text
                    Me.transfert_connection.Open()
                    ' Val reads the leading number of each box, so 12a gives 12 and non-numeric
                    ' text gives 0. The file name uses the raw text instead, so 012 and 12 select
                    ' the same range but produce different files.
                    Me.transfert_command.CommandText = "INSERT INTO lcandidat ( N_ordre, N_inscrit, N_correction, centre, jury, nom, prenom, ne, lieu, N_etablissement, etablissement, autre, localite, eps, lv1, lv2, Eo, Ep, Ef, resultat, sexe, n1, n2, n3, n4, n5, n6, n7, n8, n9, n10, n11, n12, n13, n14, n15, total1, total_6eme, 2n1, 2n2, 2n3, 2n4, 2n5, 2n6, 2n7, 2n8, 2n9, 2n10, 2n11, 2n12, 2n13, 2n14, 2n15, oral, total2, etat, Candidature, login, date_heure, etat_inistial, etat_modifie, date_modification, code_entete, diplome, matricule, etape1, etape2, etape3, moy_etape, moy )
                    SELECT candidat.N_ordre, candidat.N_inscrit, candidat.N_correction, candidat.centre, candidat.jury, candidat.nom, candidat.prenom, candidat.ne, candidat.lieu, candidat.N_etablissement, candidat.etablissement, candidat.autre, candidat.localite, candidat.eps, candidat.lv1, candidat.lv2, candidat.Eo, candidat.Ep, candidat.Ef, candidat.resultat, candidat.sexe, candidat.n1, candidat.n2, candidat.n3, candidat.n4, candidat.n5, candidat.n6, candidat.n7, candidat.n8, candidat.n9, candidat.n10, candidat.n11, candidat.n12, candidat.n13, candidat.n14, candidat.n15, candidat.total1, candidat.total_6eme, candidat.[2n1], candidat.[2n2], candidat.[2n3], candidat.[2n4], candidat.[2n5], candidat.[2n6], candidat.[2n7], candidat.[2n8], candidat.[2n9], candidat.[2n10], candidat.[2n11], candidat.[2n12], candidat.[2n13], candidat.[2n14], candidat.[2n15], candidat.oral, candidat.total2, candidat.etat, candidat.Candidature, candidat.login, candidat.date_heure, candidat.etat_inistial, candidat.etat_modifie, candidat.date_modification, candidat.code_entete, candidat.diplome, candidat.matricule, candidat.etape1, candidat.etape2, candidat.etape3, candidat.moy_etape, candidat.moy
                    FROM candidat where(candidat.N_correction >= " & Val(debut_TextBox.Text) & " and candidat.N_correction <=" & Val(fin_TextBox.Text) & " and candidat.Eo like '" & Sy & "')"
                    acc_rowAffected = Me.transfert_command.ExecuteNonQuery()
                    ToolStripLabel1.Text = acc_rowAffected & " candidat(s)"

                    Me.transfert_connection.Close()
                    FileCopy("c:\zalsatec silver\transfert\data.ana", chemin_TextBox.Text & "\serie" & Xy & debut_TextBox.Text & "-" & fin_TextBox.Text & ".ana")
                    FileCopy("c:\zalsatec silver\model\data.ana", "c:\zalsatec silver\transfert\data.ana")
                    Me.Refresh()
                Catch ex As Exception
                    transfert_connection.Close()
                    ToolStripLabel1.Text = Nothing
                    MessageBox.Show(ex.Message)
                End Try
            Case "Récupérer"
                Try
                    ToolStripLabel1.Text = "Transfert en cours..."
                    Me.Refresh()
                    ' The import must be given the same bounds and language option as the export,
                    ' because the file name is rebuilt from them.
                    FileCopy(chemin_TextBox.Text & "\serie" & Xy & debut_TextBox.Text & "-" & fin_TextBox.Text & ".ana", "c:\zalsatec silver\transfert\data.ana")

                    Me.transfert_command.CommandType = CommandType.Text
                    Me.transfert_connection.Open()
                    ' Deleting the range first makes the reinsert a replacement for those rows.
                    Me.transfert_command.CommandText = "delete FROM candidat where(candidat.N_correction >= " & Val(debut_TextBox.Text) & " and candidat.N_correction <=" & Val(fin_TextBox.Text) & " and candidat.Eo like '" & Sy & "')"

                    acc_rowAffected = Me.transfert_command.ExecuteNonQuery()
                    ToolStripLabel1.Text = acc_rowAffected & " candidats"

                    Me.transfert_command.CommandText = "INSERT INTO candidat ( N_ordre, N_inscrit, N_correction, centre, jury, nom, prenom, ne, lieu, N_etablissement, etablissement, autre, localite, eps, lv1, lv2, Eo, Ep, Ef, resultat, sexe, n1, n2, n3, n4, n5, n6, n7, n8, n9, n10, n11, n12, n13, n14, n15, total1, total_6eme, 2n1, 2n2, 2n3, 2n4, 2n5, 2n6, 2n7, 2n8, 2n9, 2n10, 2n11, 2n12, 2n13, 2n14, 2n15, oral, total2, etat, Candidature, login, date_heure, etat_inistial, etat_modifie, date_modification, code_entete, diplome, matricule, etape1, etape2, etape3, moy_etape, moy )
                    SELECT lcandidat.N_ordre, lcandidat.N_inscrit, lcandidat.N_correction, lcandidat.centre, lcandidat.jury, lcandidat.nom, lcandidat.prenom, lcandidat.ne, lcandidat.lieu, lcandidat.N_etablissement, lcandidat.etablissement, lcandidat.autre, lcandidat.localite, lcandidat.eps, lcandidat.lv1, lcandidat.lv2, lcandidat.Eo, lcandidat.Ep, lcandidat.Ef, lcandidat.resultat, lcandidat.sexe, lcandidat.n1, lcandidat.n2, lcandidat.n3, lcandidat.n4, lcandidat.n5, lcandidat.n6, lcandidat.n7, lcandidat.n8, lcandidat.n9, lcandidat.n10, lcandidat.n11, lcandidat.n12, lcandidat.n13, lcandidat.n14, lcandidat.n15, lcandidat.total1, lcandidat.total_6eme, lcandidat.[2n1], lcandidat.[2n2], lcandidat.[2n3], lcandidat.[2n4], lcandidat.[2n5], lcandidat.[2n6], lcandidat.[2n7], lcandidat.[2n8], lcandidat.[2n9], lcandidat.[2n10], lcandidat.[2n11], lcandidat.[2n12], lcandidat.[2n13], lcandidat.[2n14], lcandidat.[2n15], lcandidat.oral, lcandidat.total2, lcandidat.etat, lcandidat.Candidature, lcandidat.login, lcandidat.date_heure, lcandidat.etat_inistial, lcandidat.etat_modifie, lcandidat.date_modification, lcandidat.code_entete, lcandidat.diplome, lcandidat.matricule, lcandidat.etape1, lcandidat.etape2, lcandidat.etape3, lcandidat.moy_etape, lcandidat.moy
                    FROM lcandidat  where (lcandidat.N_correction>=" & Val(debut_TextBox.Text) & " and lcandidat.N_correction<= " & Val(fin_TextBox.Text) & " and lcandidat.Eo like '" & Sy & "')"
                    acc_rowAffected = Me.transfert_command.ExecuteNonQuery()
                    ' The delete count shown above is overwritten by the insert count.
                    ToolStripLabel1.Text = acc_rowAffected & " candidats"

                    Me.transfert_connection.Close()
                    FileCopy("c:\zalsatec silver\model\data.ana", "c:\zalsatec silver\transfert\data.ana")
                Catch ex As Exception
                    transfert_connection.Close()
                    ToolStripLabel1.Text = Nothing
                    MessageBox.Show(ex.Message)
                End Try
        End Select
    End Sub

    Private Sub ToolStripButton_action_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripButton_action.Click
        ToolStripLabel1.Text = Nothing
    End Sub

    Private Sub choix_centre_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles choix_centre.CheckedChanged
        If choix_centre.Checked = True Then
            choix_etab.Checked = False
            choix_jury.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' Unchecking the jury box here fires its handler, which disables editjury.
    ''' </summary>
    Private Sub choix_etab_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles choix_etab.CheckedChanged
        If choix_etab.Checked = True Then
            choix_centre.Checked = False
            choix_jury.Checked = False
        End If
    End Sub

    Private Sub _action_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _action.SelectedIndexChanged
        ' Index 1 lists Modules as a file type and index 0 removes it; Remove does nothing when
        ' the item is absent.
        Select Case _action.SelectedIndex
            Case 0
                _fichier.Items.Remove("Modules")
            Case 1
                _fichier.Items.Add("Modules")
        End Select
    End Sub
    ''' <summary>
    ''' Loads an establishment's module workbook into candidat. The chosen file replaces the
    ''' transfer workbook, and the establishment's candidates for the centre (and jury, in jury
    ''' mode) are deleted. Rows with a nom are staged in _etab_candidats, then inserted with centre,
    ''' jury, establishment, _statut and IEF written as literals. Eo values of - or Français are
    ''' then set to FRANCAIS, the staging table is emptied and the model workbook restored.
    ''' </summary>
    Private Sub recuperer_module()
        Try
            FileCopy(chemin_TextBox.Text, "c:\zalsatec silver\transfert\etab_candidats.xls")
            Dim centre As Object = editcentre.SelectedValue
            ' Outside jury mode the jury column is written as "-".
            Dim jury As Object = "-"
            Dim IEF As Object = Me.C2ComboBox.Text
            Dim etablissement As Object = editetab.SelectedValue
            Dim nom_etablissement As Object = editetab.Text

            Dim acc_rowAffected As Integer = 0
            Dim acc_rowAffected1 As Integer = 0
            Dim acc_rowAffected2 As Integer = 0
            If choix_jury.Checked Then
                jury = editjury.Text
                Me.transfert_command.CommandText = "delete from candidat where n_etablissement=? and centre =? and jury like '" & sql_texte(jury) & "'"
            Else
                Me.transfert_command.CommandText = "delete from candidat where n_etablissement=? and centre =?"
            End If

            ' Bound as establishment then centre, matching the order of the ? marks in both delete
            ' texts.
            acc_rowAffected = executer(etablissement, centre)

            ' Empties the staging table so rows from an earlier import are not inserted again.
            Me.transfert_command.CommandText = "delete from _etab_candidats"
            acc_rowAffected = Me.transfert_command.ExecuteNonQuery()

            ' Only rows with a non-null nom are staged. N_ordre is not copied here, so the N_ordre
            ' carried into candidat is whatever _etab_candidats supplies for it.
            Me.transfert_command.CommandText = "INSERT INTO _etab_candidats ( nom, prenom, ne, lieu, eps, lv1, lv2, Eo, Ep, Ef, resultat, sexe, etat, Candidature )
            SELECT etab_candidats.nom, etab_candidats.prenom, etab_candidats.ne, etab_candidats.lieu, etab_candidats.eps, etab_candidats.lv1, etab_candidats.lv2, 
            etab_candidats.Eo, etab_candidats.Ep, etab_candidats.Ef, etab_candidats.resultat, etab_candidats.sexe, etab_candidats.etat, etab_candidats.Candidature
            FROM etab_candidats WHERE (((etab_candidats.nom) Is Not Null))"
            acc_rowAffected = Me.transfert_command.ExecuteNonQuery()

            Me.transfert_command.CommandText = "INSERT INTO candidat ( N_ordre, centre, jury, nom, prenom, ne, lieu, N_etablissement, etablissement,autre,
            localite, eps, lv1, lv2, Eo, Ep, Ef, resultat, sexe, etat, Candidature )
            SELECT [_etab_candidats].N_ordre, '" & sql_texte(centre) & "' AS centre, '" & sql_texte(jury) & "' AS jury, [_etab_candidats].nom, 
            [_etab_candidats].prenom, [_etab_candidats].ne, [_etab_candidats].lieu, '" & sql_texte(etablissement) & "' AS N_etablissement,'" & sql_texte(nom_etablissement) & "' AS etablissement,
            '" & sql_texte(_statut.Text) & "' AS autre,'" & sql_texte(IEF) & "' AS localite, [_etab_candidats].eps, [_etab_candidats].lv1, [_etab_candidats].lv2, [_etab_candidats].Eo, 
            [_etab_candidats].Ep, [_etab_candidats].Ef, [_etab_candidats].resultat, [_etab_candidats].sexe, [_etab_candidats].etat, 
            [_etab_candidats].Candidature FROM _etab_candidats"
            acc_rowAffected = Me.transfert_command.ExecuteNonQuery()
            Me.Tcandidat += acc_rowAffected
            ' Shows the inserted candidate count followed by /0 candidats.
            ToolStripLabel1.Text = acc_rowAffected & "/" & acc_rowAffected1 & " candidats"
            '==========================uniform=====================================
            Me.transfert_command.CommandText = "Update candidat Set candidat.Eo='FRANCAIS' WHERE candidat.N_etablissement=? and (candidat.Eo like '-' OR candidat.Eo like'Français')"
            Dim acc_result As Object = executer(etablissement)

            Me.transfert_command.CommandText = "delete from _etab_candidats"
            ' Empties the staging table again after use.
            acc_rowAffected = Me.transfert_command.ExecuteNonQuery()
            ' Restores the transfer workbook from the model folder.
            FileCopy("c:\zalsatec silver\model\etab_candidats.xls", "c:\zalsatec silver\transfert\etab_candidats.xls")
            Me.Refresh()
        Catch ex As Exception
            ToolStripLabel1.Text = Nothing
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' On close, the main form's status bar is set to the current centre's name from declaration;
    ''' any error there is ignored.
    ''' </summary>
    Private Sub F_transfert_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        Try
            F_interface.etat_barre.Text = declaration.nomCentre(declaration.numCentre)
        Catch ex As Exception

        End Try
    End Sub
End Class
