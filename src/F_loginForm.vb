Imports System.Data
Imports System.Data.OleDb


''' <summary>
''' Reads the stored server location and the year list from a licence database on drive C. It then
''' points the user and exam adapters at the model database, either on the local drive when the
''' location is "C:" or on a network share otherwise. On connect, it builds an archive database path
''' from the chosen exam and year and checks the typed password against the value in
''' valeur_deverrou. On success it loads centre names into shared lookups, copies the user's
''' settings into shared variables, opens F_interface and closes itself. Side panels change the
''' unlock password or rewrite the stored location, and both paths restart the application so
''' loading runs again.
''' </summary>
Public Class F_loginForm

    ''' <summary>
    ''' Counts failed password attempts across calls to connecter; nothing in the form resets it, so
    ''' the third failure ends the application.
    ''' </summary>
    Private nb As Integer

    Private Sub logform_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try

            ' The licence file path is fixed to drive C, because that file holds the chemin table
            ' from which the server location is read.
            CheminTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & "c:\zalsatec silver\licence.lic" & ";Persist Security Info=True;Jet OLEDB:Database Password=<db-password>"
            CheminTableAdapter.Fill(Me.LicenceDataSet.chemin)


            AnneeTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & "c:\zalsatec silver\licence.lic" & ";Persist Security Info=True;Jet OLEDB:Database Password=<db-password>"
            AnneeTableAdapter.Fill(Me.ModelDataSet.annee)

            ' The location is upper-cased first, so "c:" also takes the local branch. Any other
            ' value is treated as a host name behind two backslashes, e.g. SRV gives \\SRV\
            ' followed by the model folder and route.ana.
            Select Case _chemin.Text.ToUpper
                Case "C:"
                    UtilisateurTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & _chemin.Text & "\zalsatec silver\model\route.ana;Persist Security Info=True;Jet OLEDB:Database Password=<db-password>"
                    ExamenTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & _chemin.Text & "\zalsatec silver\model\route.ana;Persist Security Info=True;Jet OLEDB:Database Password=<db-password>"

                Case Else
                    UtilisateurTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=\\" & _chemin.Text & "\zalsatec silver\model\route.ana;Persist Security Info=True;Jet OLEDB:Database Password=<db-password>"
                    ExamenTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=\\" & _chemin.Text & "\zalsatec silver\model\route.ana;Persist Security Info=True;Jet OLEDB:Database Password=<db-password>"
            End Select

            ' Both fills must come after the connection strings are chosen above, and the exam
            ' table must be filled before the exam list is chained to it below.
            UtilisateurTableAdapter.Fill(Me.ModelDataSet.utilisateur)

            ExamenTableAdapter.Fill(Me.ModelDataSet.examen)
            ' Under Mono a BindingSource chained through a relation neither binds when its parent was
            ' empty at start-up nor follows the parent's current row: the exam list is chained again
            ' to the user chosen.
            Dim chainer As EventHandler = Sub(o, ev) If UtilisateurBindingSource.Count > 0 Then comboBox_examen.DataSource = New BindingSource(UtilisateurBindingSource, "utilisateur_examen")
            AddHandler UtilisateurBindingSource.CurrentChanged, chainer
            ' Calling the handler once by hand binds the exam list to the user who is already
            ' current at load time, before any CurrentChanged event fires.
            chainer(Nothing, Nothing)

            x_mode.Text = "STANDARD"

            ' The status label shows the stored location until a login attempt replaces it.
            etat_login.Text = _chemin.Text
            ' The year becomes part of the archive file name, so it defaults to the current year.
            anneeTextBox.Text = Date.Now.Year
            ' The designer text of Version acts as the format string, so it needs {0} and {1};
            ' with "V{0}.{1}" and version 2.3 the label reads "V2.3".
            Version.Text = System.String.Format(Version.Text, My.Application.Info.Version.Major, My.Application.Info.Version.Minor)


            Me.Application.Text = My.Application.Info.Title
            Me.mes_LinkLabel.Text = My.Application.Info.CompanyName
            Me.Copyright.Text = My.Application.Info.Copyright

            ' The licence check runs last, so its disabling of controls is not undone by the setup
            ' steps above it.
            acces()

        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Shared path for the connect button and the Enter key in the password box.
    ''' </summary>
    Private Sub connecter()
        Me.Refresh()
        Try
            ' Maps the exam's bound value to a numeric type: SIMPLE gives 1, A JURY gives 2 and
            ' PROFESSIONNEL gives 3. Any other value leaves type_examen as it was.
            Select Case comboBox_examen.SelectedValue

                Case "SIMPLE" : type_examen = 1
                Case "A JURY" : type_examen = 2
                Case "PROFESSIONNEL" : type_examen = 3

            End Select


            Select Case _chemin.Text.ToUpper
                Case "C:"
                    ' The exam text and year are joined with no separator, e.g. exam X and year
                    ' 2024 give archives\X2024.ana. server_report keeps the bare file path,
                    ' without provider options.
                    cnn = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & _chemin.Text & "\zalsatec silver\archives\" & comboBox_examen.Text & anneeTextBox.Text & ".ana" & ";Persist Security Info=True;Jet OLEDB:Database Password=<archive-db-password>"
                    server_report = _chemin.Text & "\zalsatec silver\archives\" & comboBox_examen.Text & anneeTextBox.Text & ".ana"
                Case Else
                    cnn = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=\\" & _chemin.Text & "\zalsatec silver\archives\" & comboBox_examen.Text & anneeTextBox.Text & ".ana" & ";Persist Security Info=True;Jet OLEDB:Database Password=<archive-db-password>"
                    server_report = "\\" & _chemin.Text & "\zalsatec silver\archives\" & comboBox_examen.Text & anneeTextBox.Text & ".ana"

            End Select

            If Mot_passeTextBox.Text = valeur_deverrou.Text Then

                etat_login.Text = "Connection en cours..."

                ia_choisi = mon_ia.Text
                ' "*" is replaced by "%", the SQL LIKE wildcard, so ia_choisi can match every
                ' value when used in a LIKE query.
                If mon_ia.Text = "*" Then
                    ia_choisi = "%"
                End If

                ' Centres are read from the archive file just built, so they depend on the chosen
                ' exam and year.
                Me.CentreTableAdapter.Connection.ConnectionString = cnn
                Me.CentreTableAdapter.Fill(Me.ModelDataSet.centre)
                Dim ix As Integer
                ' Moving Position makes the bound text boxes show each row in turn. Rows with an
                ' empty n_centre are skipped, and the other rows are stored under their n_centre
                ' key.
                For ix = 0 To CentreBindingSource.Count - 1
                    CentreBindingSource.Position = ix
                    If n_centre.Text <> "" Then
                        declaration.nomCentre(n_centre.Text) = centre.Text
                        declaration.nomIa(n_centre.Text) = ia.Text
                        declaration.nomIden(n_centre.Text) = iden.Text
                    End If
                Next

                If x_mode.Text = "CURRICULUM" Then
                    declaration.mode_curriculum = True
                Else
                    declaration.mode_curriculum = False
                End If

                ' These shared values carry the session choices to the forms opened after login.
                _db = comboBox_examen.Text
                _route = _chemin.Text
                mon_level = monLevel.Text
                user = UtilisateurComboBox.Text
                an = anneeTextBox.Text
                code_admin = valeur_code_admin.Text
                code_deverrou = valeur_deverrou.Text

                id_user = UtilisateurComboBox.SelectedValue
                ' Convert.ToInt16 throws on empty or non-numeric text, and the Catch below then
                ' shows the error message.
                id_decideur = Convert.ToInt16(x_id_decideur.Text)
                mon_decideur = x_nom_decideur.Text

                If ma_couleur.Text <> "" Then
                    couleur_menu = ma_couleur.Text
                End If


                ' AddNew starts a pending licence row holding the user id; this method does not
                ' save it.
                NblienceBindingSource.AddNew()
                LicenceTextBox.Text = id_user

                ' For strings, comparing with Nothing is the same as comparing with "", so an
                ' empty path also keeps the previous chemin_login.
                If chemin_image_login.Text <> Nothing Then
                    chemin_login = chemin_image_login.Text
                End If

                F_interface.Show()
                Me.Close()

            Else
                ' First failure: nb is 1 and the label shows 2/3. Second: nb is 2 and it shows
                ' 3/3. Third: nb is 3, which reaches Case Else and exits.
                nb += 1
                Select Case nb

                    Case Is < 3
                        Mot_passeTextBox.Enabled = True
                        Mot_passeTextBox.Text = Nothing
                        Mot_passeTextBox.Focus()
                        etat_login.Text = " Attention tentavive " & nb + 1 & "/3"

                    Case Else
                        etat_login.Text = "Impossible de se connecter..."
                        Me.Refresh()
                        System.Windows.Forms.Application.Exit()


                End Select

            End If


        Catch ex As Exception

            ' Any exception above leaves the form open with the message shown, plus a beep.
            etat_login.Text = ex.Message
            Me.Refresh()
            My.Computer.Audio.PlaySystemSound(Media.SystemSounds.Beep)

        End Try
    End Sub
    Private Sub Mot_passeTextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Mot_passeTextBox.KeyDown
        If e.KeyCode = Keys.Enter Then
            connecter()
        End If
    End Sub

    Private Sub Mot_passeTextBox_LostFocus1(ByVal sender As Object, ByVal e As System.EventArgs) Handles Mot_passeTextBox.LostFocus
        ' The connect button is enabled only when an exam is chosen, and this is re-evaluated only
        ' when the password box loses focus.
        If (comboBox_examen.Text = Nothing) Or (comboBox_examen.SelectedValue = Nothing) Then
            bnt_connecter.Enabled = False
        Else
            bnt_connecter.Enabled = True
        End If
    End Sub
    Private Sub examen_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles comboBox_examen.LostFocus
        ' Keeps the shared database name in step with the combo box, even before connecting.
        _db = comboBox_examen.Text
    End Sub
    Private Sub UtilisateurComboBox_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles UtilisateurComboBox.LostFocus
        user = UtilisateurComboBox.Text
    End Sub
    ''' <summary>
    ''' Chooses the branch from _chemin but builds the path from the shared _route set by connecter.
    ''' Any exception from the adapter's connecter query is reported as the user already being
    ''' connected.
    ''' </summary>
    Private Sub enr_user()

        Try

            Select Case _chemin.Text.ToUpper
                Case "C:"

                    UtilisateurTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & _route & "\zalsatec silver\model\route.ana;Persist Security Info=True;Jet OLEDB:Database Password=<db-password>"

                Case Else
                    UtilisateurTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=\\" & _route & "\zalsatec silver\model\route.ana;Persist Security Info=True;Jet OLEDB:Database Password=<db-password>"

            End Select

            UtilisateurTableAdapter.connecter(_db & an, id_user)
            etat_login.Text = "Connection réussie..."


            Me.Refresh()
            F_interface.Show()
            Me.Close()
        Catch ex As Exception
            etat_login.Text = UCase(user) & " est déjà connecté..."
            Me.Refresh()
            My.Computer.Audio.PlaySystemSound(Media.SystemSounds.Beep)

        End Try
    End Sub
    Private Sub ancien_passe_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ancien_passe.TextChanged
        ' Re-checked on every keystroke, so the new-password fields unlock only while the old
        ' password exactly matches the current unlock value.
        If ancien_passe.Text = valeur_deverrou.Text Then
            nouveau_passe.Enabled = True
            confirmer_passe.Enabled = True
            nouveau_passe.Select()
        Else
            nouveau_passe.Enabled = False
            confirmer_passe.Enabled = False

        End If
    End Sub

    Private Sub confirmer_passe_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles confirmer_passe.TextChanged
        ' The save button follows the match between confirmation and new value. Because focusing
        ' nouveau_passe clears the confirmation, editing the new value forces it to be confirmed
        ' again.
        If confirmer_passe.Text = nouveau_passe.Text Then
            enr_passe.Enabled = True
        Else
            enr_passe.Enabled = False
        End If
    End Sub

    Private Sub valider_change_passe()
        Try
            ' Validate and EndEdit push the edit still held by the bound controls into the
            ' utilisateur table. Without them, Update would not see the new password.
            Me.Validate()
            Me.UtilisateurBindingSource.EndEdit()
            Me.UtilisateurTableAdapter.Update(Me.ModelDataSet.utilisateur)
            etat_login.Text = "Redémarrage en cours..."
            etat_login.Owner.Refresh()
            ' The restart reloads every table, so the new unlock value applies to the next login.
            System.Windows.Forms.Application.Restart()

        Catch ex As Exception
            ' On failure, the panel returns to its opening state, with the dependent fields locked
            ' until the old password is typed again.
            etat_login.Text = "changement non effectué..."
            ancien_passe.Text = Nothing
            nouveau_passe.Text = Nothing
            confirmer_passe.Text = Nothing
            nouveau_passe.Enabled = False
            confirmer_passe.Enabled = False
            enr_passe.Enabled = False

            ancien_passe.Select()
            etat_login.Owner.Refresh()

        End Try
    End Sub

    ''' <summary>
    ''' Hides the password panel and locks its fields.
    ''' </summary>
    Private Sub PictureBox3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        nouveau_passe.Enabled = False
        confirmer_passe.Enabled = False
        enr_passe.Enabled = False

        Panel_passe.Visible = False

    End Sub

    Private Sub nouveau_passe_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nouveau_passe.GotFocus
        confirmer_passe.Text = Nothing
    End Sub

    Private Sub bnt_connecter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bnt_connecter.Click
        connecter()
    End Sub

    Private Sub bnt_changer_passe_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bnt_changer_passe.Click
        ' Opening the panel clears all three fields and locks the dependent ones, matching the
        ' state ancien_passe_TextChanged expects.
        Panel_passe.Visible = True
        ancien_passe.Text = Nothing
        nouveau_passe.Text = Nothing
        confirmer_passe.Text = Nothing

        nouveau_passe.Enabled = False
        confirmer_passe.Enabled = False
        enr_passe.Enabled = False

    End Sub

    Private Sub bnt_quitter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bnt_quitter.Click
        Me.Dispose()
        System.Windows.Forms.Application.Exit()
    End Sub

    Private Sub acces()

        ' Reads the licence end date; _licence shows it after the fill.
        Date_licenceTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & "c:\zalsatec silver\licence.lic" & ";Persist Security Info=True;Jet OLEDB:Database Password=<db-password>"
        Date_licenceTableAdapter.Fill(Me.LicenceDataSet.date_licence)

        ' Convert.ToDateTime parses with the current culture, and empty or unparsable text throws
        ' into the Catch of the Load handler. Once UTC time passes the stored date, every login
        ' control, including the network and password buttons, is disabled.
        If Date.UtcNow > Convert.ToDateTime(_licence.Text) Then


            bnt_local.Enabled = False
            comboBox_examen.Enabled = False
            UtilisateurComboBox.Enabled = False
            Mot_passeTextBox.Enabled = False
            bnt_connecter.Enabled = False
            anneeTextBox.Enabled = False
            x_mode.Enabled = False
            bnt_changer_passe.Enabled = False
            etat_login.BackColor = Color.DarkRed
            etat_login.ForeColor = Color.White

            etat_login.Text = "Licence expirée, veuillez réactiver Synemex..."


        End If
    End Sub

    Private Sub enr_passe_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles enr_passe.Click
        valider_change_passe()
    End Sub

    Private Sub fermer_passe_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles fermer_passe.Click
        Panel_passe.Visible = False
    End Sub


    Private Sub bnt_valider_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles bnt_valider.Click

        Dim x
        login_dbconnection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source= c:\zalsatec silver\licence.lic;Persist Security Info=True;Jet OLEDB:Database Password=<db-password>"
        Try
            login_dbconnection.Open()
            login_command.CommandType = CommandType.Text
            ' With no WHERE clause, every row of chemin gets the new location. OleDb binds
            ' parameters by position to the ?, so the name @serveur is ignored.
            login_command.CommandText = "UPDATE chemin SET serveur= ?"
            ' login_command is reused on each call, so clearing ensures exactly one value is bound
            ' to the single placeholder.
            login_command.Parameters.Clear()
            login_command.Parameters.AddWithValue("@serveur", serveur_TextBox.Text)
            x = login_command.ExecuteNonQuery
        Finally
            login_dbconnection.Close()
        End Try
        ' Reset closes files opened through the Visual Basic file functions, and the restart makes
        ' Load read the new location.
        Microsoft.VisualBasic.Reset()
        System.Windows.Forms.Application.Exit()
        System.Windows.Forms.Application.Restart()

    End Sub

    Private Sub bnt_reinitialiser_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles bnt_reinitialiser.Click
        reinitialiser()

    End Sub
    ''' <summary>
    ''' Writes "c:" back as the location; Load upper-cases it, so the local-drive paths are used
    ''' after the restart.
    ''' </summary>
    Private Sub reinitialiser()

        Dim x
        login_dbconnection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source= c:\zalsatec silver\licence.lic;Persist Security Info=True;Jet OLEDB:Database Password=<db-password>"
        Try
            login_dbconnection.Open()
            login_command.CommandType = CommandType.Text
            login_command.CommandText = "UPDATE chemin SET serveur= 'c:'"
            x = login_command.ExecuteNonQuery

        Finally
            login_dbconnection.Close()
        End Try

        Microsoft.VisualBasic.Reset()
        System.Windows.Forms.Application.Exit()
        System.Windows.Forms.Application.Restart()


    End Sub


    Private Sub bnt_local_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bnt_local.Click
        ' Shows the panel where a server location is typed for bnt_valider_Click to store.
        reseau_Panel.Visible = True
    End Sub

End Class
