' Connects the main form to its Jet databases and applies the signed-in user's profile. The route
' and log databases sit in a model folder under declaration._route, which is read as a local drive
' when it equals "C:" and otherwise as a share name given a \\ prefix. On load, charger_donnees
' points the table adapters at those files or at declaration.cnn and fills the data set. profils
' then relabels the notes menus, colours the panels and locks menus by level before
' afficher_connection writes the caption and status bar. Closing offers a backup and logs the
' exit, while restaurer copies a backup back and restarts with action_restaurer set so that prompt
' is skipped.
Imports System.Data.SqlClient
Imports System.Data.OleDb

Partial Public Class F_interface
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Writes one log row: the form caption upper-cased, the action text x, the UTC time, the user
    ''' and the current base. The connection string is rebuilt on every call, so it always follows
    ''' the current route. Any exception ends the call without a message, so a missing log file does
    ''' not stop the action that asked for the entry.
    ''' </summary>
    Private Sub suivi(x As String)
        Try
            ' Only "C:" in any case counts as local. A route such as "D:" or "srv01" is treated as
            ' a server, so "srv01" yields \\srv01\ followed by the model folder path.
            Select Case declaration._route.ToUpper
                Case "C:"

                    Log_utilisateurTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & declaration._route & "\zalsatec silver\model\log.ana;Persist Security Info=True;Jet OLEDB:Database Password=<LOG_DB_PASSWORD>"

                Case Else

                    Log_utilisateurTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=\\" & declaration._route & "\zalsatec silver\model\log.ana;Persist Security Info=True;Jet OLEDB:Database Password=<LOG_DB_PASSWORD>"

            End Select
            Log_utilisateurTableAdapter.ecrire(Text.ToUpper, x, Date.UtcNow, declaration.user, declaration._db)
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Expects charger_donnees to have run first, as F_interface_Load does. Its last step rewrites
    ''' the caption that charger_donnees set.
    ''' </summary>
    Private Sub profils()

        ' type_examen 1 labels the notes as bilan/examen or oral/written depending on
        ' mode_curriculum, 2 uses first and second group, and 3 uses oral/written. Any other value
        ' keeps the designer labels.
        Select Case type_examen
            Case 1
                ' This compares the Boolean result with True, so the first branch runs exactly
                ' when mode_curriculum is True.
                Select Case mode_curriculum = True
                    Case True
                        e4.Text = "Saisie notes bilan"
                        e6.Text = "Saisie notes examen"
                        m_notes_orales.Text = "NOTES BILAN"
                        m_notes_ecrites.Text = "NOTES EXAMEN"
                    Case Else
                        e4.Text = "Saisie notes orales"
                        e6.Text = "Saisie notes écrites"
                        m_notes_orales.Text = "NOTES ORALES"
                        m_notes_ecrites.Text = "NOTES ECRITES"
                End Select

            Case 2
                e4.Text = "Saisie notes 1er groupe"
                e6.Text = "Saisie notes 2éme groupe"
                m_notes_orales.Text = "NOTES 1ER GROUPE"
                m_notes_ecrites.Text = "NOTES 2EME GROUPE"

            Case 3
                e4.Text = "Saisie notes orales"
                e6.Text = "Saisie notes écrites"
                m_notes_orales.Text = "NOTES ORALES"
                m_notes_ecrites.Text = "NOTES ECRITES"
        End Select


        ' The user adapter is pointed at the route database again before FillBy, so the user row
        ' is reloaded from the same place charger_donnees used.
        Select Case declaration._route.ToUpper
            Case "C:"

                UtilisateurTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & declaration._route & "\zalsatec silver\model\route.ana;Persist Security Info=True;Jet OLEDB:Database Password=<ROUTE_DB_PASSWORD>"

            Case Else

                UtilisateurTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=\\" & declaration._route & "\zalsatec silver\model\route.ana;Persist Security Info=True;Jet OLEDB:Database Password=<ROUTE_DB_PASSWORD>"

        End Select

        UtilisateurTableAdapter.FillBy(ModelDataSet.utilisateur, id_user)

        ' Each listed code from "2" to "9" gives every panel the same colour. "1" and any unlisted
        ' text leave the designer colours.
        Select Case _couleur.Text
            Case "1"
            Case "2"
                Panel_centre.BackColor = Color.Magenta
                Panel_candidats.BackColor = Color.Magenta
                Panel_notes.BackColor = Color.Magenta
                Panel_resultats.BackColor = Color.Magenta
                Panel_parametres.BackColor = Color.Magenta
                Panel_outils.BackColor = Color.Magenta
                Panel_outils.BackColor = Color.Magenta
                Panel_preparation.BackColor = Color.Magenta

            Case "3"

                Panel_centre.BackColor = Color.Red
                Panel_candidats.BackColor = Color.Red
                Panel_notes.BackColor = Color.Red
                Panel_resultats.BackColor = Color.Red
                Panel_parametres.BackColor = Color.Red
                Panel_outils.BackColor = Color.Red
                Panel_outils.BackColor = Color.Red
                Panel_preparation.BackColor = Color.Red


            Case "4"

                Panel_centre.BackColor = Color.Black
                Panel_candidats.BackColor = Color.Black
                Panel_notes.BackColor = Color.Black
                Panel_resultats.BackColor = Color.Black
                Panel_parametres.BackColor = Color.Black
                Panel_outils.BackColor = Color.Black
                Panel_outils.BackColor = Color.Black
                Panel_preparation.BackColor = Color.Black


            Case "5"

                Panel_centre.BackColor = Color.DarkCyan
                Panel_candidats.BackColor = Color.DarkCyan
                Panel_notes.BackColor = Color.DarkCyan
                Panel_resultats.BackColor = Color.DarkCyan
                Panel_parametres.BackColor = Color.DarkCyan
                Panel_outils.BackColor = Color.DarkCyan
                Panel_outils.BackColor = Color.DarkCyan
                Panel_preparation.BackColor = Color.DarkCyan

            Case "6"

                Panel_centre.BackColor = Color.DarkOrange
                Panel_candidats.BackColor = Color.DarkOrange
                Panel_notes.BackColor = Color.DarkOrange
                Panel_resultats.BackColor = Color.DarkOrange
                Panel_parametres.BackColor = Color.DarkOrange
                Panel_outils.BackColor = Color.DarkOrange
                Panel_outils.BackColor = Color.DarkOrange
                Panel_preparation.BackColor = Color.DarkOrange

            Case "7"

                Panel_centre.BackColor = Color.Blue
                Panel_candidats.BackColor = Color.Blue
                Panel_notes.BackColor = Color.Blue
                Panel_resultats.BackColor = Color.Blue
                Panel_parametres.BackColor = Color.Blue
                Panel_outils.BackColor = Color.Blue
                Panel_outils.BackColor = Color.Blue
                Panel_preparation.BackColor = Color.Blue

            Case "8"

                Panel_centre.BackColor = Color.SteelBlue
                Panel_candidats.BackColor = Color.SteelBlue
                Panel_notes.BackColor = Color.SteelBlue
                Panel_resultats.BackColor = Color.SteelBlue
                Panel_parametres.BackColor = Color.SteelBlue
                Panel_outils.BackColor = Color.SteelBlue
                Panel_outils.BackColor = Color.SteelBlue
                Panel_preparation.BackColor = Color.SteelBlue

            Case "9"

                Panel_centre.BackColor = Color.DimGray
                Panel_candidats.BackColor = Color.DimGray
                Panel_notes.BackColor = Color.DimGray
                Panel_resultats.BackColor = Color.DimGray
                Panel_parametres.BackColor = Color.DimGray
                Panel_outils.BackColor = Color.DimGray
                Panel_outils.BackColor = Color.DimGray
                Panel_preparation.BackColor = Color.DimGray
        End Select

        ' Level 0 enables all seven panels, and any level above 2 disables the listed menu items
        ' and the parameters panel. Levels 1 and 2, and negative values, change nothing here.
        Select Case mon_level
            Case 0
                Panel_candidats.Enabled = True
                Panel_centre.Enabled = True
                Panel_notes.Enabled = True
                Panel_outils.Enabled = True
                Panel_parametres.Enabled = True
                Panel_preparation.Enabled = True
                Panel_resultats.Enabled = True

            Case Is > 2

                m_liste_centres.Enabled = False
                m_imprime_spéciaux.Enabled = False
                m_creer_inscrit.Enabled = False
                m_publier.Enabled = False
                m_creer_correction.Enabled = False
                m_orienter.Enabled = False

                Panel_parametres.Enabled = False
                m_transfert.Enabled = False
                m_monitoring.Enabled = False
                m_restaurer.Enabled = False
                m_base_etablissement.Enabled = False
                m_commissions.Enabled = False
                m_activation.Enabled = False
        End Select

        ' Runs last, so the status bar shows the route and user after the profile is applied.
        afficher_connection()
        Refresh()

    End Sub

    Private Sub afficher_connection()
        ' This test uses the same exact, upper-cased match used when building connection strings,
        ' so the status bar and the paths chosen agree on local versus server.
        If declaration._route.ToUpper = "C:" Then
            x_server = "LOCAL"
        Else
            x_server = "SERVEUR"
        End If

        ' Replaces the ProductName caption set in charger_donnees. The format string begins with a
        ' space, so the caption has two spaces before "V", followed by the four-part assembly
        ' version.
        Text = "SYNEMEX XP.NET " & String.Format(" V {0}", My.Application.Info.Version)
        ' Shows the upper-cased user, a slash, the upper-cased base followed by the year an, a
        ' slash, and LOCAL or SERVEUR.
        etat_user.Text = UCase(user) & " / " & UCase(_db) & " " & an & " / " & x_server
        Label_etat.Text = x_etape
    End Sub

    ''' <summary>
    ''' After a Yes, copies the backup of the current base, _db plus an, from the local backups folder
    ''' back over its archive, then starts the program again on it. Without a backup the archive
    ''' is left as it is.
    ''' </summary>
    Private Sub restaurer()
        Dim handle = MsgBox("Voulez vous restaurer la base " & _db & " " & an & " ?", MsgBoxStyle.YesNo, My.Application.Info.Title)
        If handle = MsgBoxResult.Yes Then
            Try
                ' FileSystem.Reset closes every file opened through the Visual Basic FileOpen
                ' functions, so the program holds none of those handles when the copy runs.
                FileSystem.Reset()
                etat_barre.Text = "Restauration en cours.."
                Select Case declaration._route.ToUpper
                    Case "C:"
                        ' The source is always the local C: backups folder, and only the
                        ' destination follows the route. The file name joins _db and an with no
                        ' separator, so _db "abc" and an "7" give abc7.ana. The True argument
                        ' overwrites the archive.
                        My.Computer.FileSystem.CopyFile("c:\zalsatec silver\sauvegardes\" & _db & an & ".ana", declaration._route & "\zalsatec silver\archives\" & _db & an & ".ana", True)
                    Case Else
                        My.Computer.FileSystem.CopyFile("c:\zalsatec silver\sauvegardes\" & _db & an & ".ana", "\\" & declaration._route & "\zalsatec silver\archives\" & _db & an & ".ana", True)
                End Select
            Catch ex As Exception
                etat_barre.Text = "Aucune sauvegarde de " & UCase(_db & " " & an)
                Exit Sub
            End Try
            ' FormClosing skips its prompt and backup while the restore restarts the program.
            action_restaurer = True
            ' Restart closes this form, which raises FormClosing before the new instance starts.
            Application.Restart()
        End If
    End Sub
    ''' <summary>
    ''' Copies the current base, _db plus an, from the archives folder to the local backups folder.
    ''' The status text is restored whether or not the copy succeeds, and a failure is shown.
    ''' </summary>
    Private Sub sauvegarder()

        Try
            ' The copy runs in the opposite direction from restaurer: from the route's archives
            ' folder to the local C: backups folder, overwriting any earlier backup of the same
            ' name.
            FileSystem.Reset()
            etat_barre.Text = "Sauvegarde en cours.."
            Select Case declaration._route.ToUpper
                Case "C:"
                    My.Computer.FileSystem.CopyFile(declaration._route & "\zalsatec silver\archives\" & _db & an & ".ana", "c:\zalsatec silver\sauvegardes\" & _db & an & ".ana", True)
                Case Else
                    My.Computer.FileSystem.CopyFile("\\" & declaration._route & "\zalsatec silver\archives\" & _db & an & ".ana", "c:\zalsatec silver\sauvegardes\" & _db & an & ".ana", True)
            End Select
            etat_barre.Text = UCase(_db & " " & an)

        Catch ex As Exception
            etat_barre.Text = UCase(_db & " " & an)
            ' The message is the exception's own text, for example a missing archive or a locked
            ' file.
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' The order matters. Validate commits the focused control's value, EndEdit moves pending edits
    ''' from the binding source into the data table, and only then can Update see and write the
    ''' changed centre rows to the base in declaration.cnn.
    ''' </summary>
    Private Sub CentreBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            Validate()
            CentreBindingSource.EndEdit()
            CentreTableAdapter.Connection.ConnectionString = declaration.cnn
            CentreTableAdapter.Update(ModelDataSet.centre)
        Catch ex As Exception
            My.Computer.Audio.PlaySystemSound(System.Media.SystemSounds.Beep)
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Runs on every close, including the close raised by Application.Restart.
    ''' </summary>
    Private Sub F_interface_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            ' When a restore is restarting the program, the whole block is skipped: no backup
            ' prompt, no log entry and no Exit call.
            If action_restaurer = False Then
                Dim handle = MsgBox("Voulez vous sauvegarder la base " & _db & " " & an & " ?", MsgBoxStyle.YesNo, My.Application.Info.Title)
                If handle = MsgBoxResult.Yes Then
                    sauvegarder()
                End If
                ' Both log writes come before FileSystem.Reset and Application.Exit. suivi records
                ' the exit through the log adapter.
                eng_log()
                suivi("QUITTER SYNEMEX")
                FileSystem.Reset()
                ' Exit closes the application's other open forms as well.
                Application.Exit()
            End If
        Catch ex As Exception
            ' Any exception only beeps. e.Cancel is never set, so the form closes anyway.
            My.Computer.Audio.PlaySystemSound(System.Media.SystemSounds.Beep)
        End Try

    End Sub


    ''' <summary>
    ''' charger_donnees must come first: it sets the connection strings and fills the data set that
    ''' profils relies on, and profils then overwrites the caption it set.
    ''' </summary>
    Private Sub F_interface_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        etape_ContextMenuStrip.Refresh()
        charger_donnees()
        profils()

    End Sub

    ''' <summary>
    ''' Both year lists use the same AnneeBindingSource, so choosing a year in one moves the other
    ''' to it.
    ''' </summary>
    Private Sub charger_donnees()
        Try

            x_an.ComboBox.DataSource = AnneeBindingSource
            x_an.ComboBox.ValueMember = "annee"
            x_an.ComboBox.DisplayMember = "annee"

            _annee.DataSource = AnneeBindingSource
            _annee.ValueMember = "annee"
            _annee.DisplayMember = "annee"

            ' These adapters read the shared route and log databases, while the year, IA,
            ' identifier and centre adapters below use declaration.cnn, the current base.
            Select Case declaration._route.ToUpper
                Case "C:"

                    EtapeTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & declaration._route & "\zalsatec silver\model\route.ana;Persist Security Info=True;Jet OLEDB:Database Password=<ROUTE_DB_PASSWORD>"
                    ExamenTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & declaration._route & "\zalsatec silver\model\route.ana;Persist Security Info=True;Jet OLEDB:Database Password=<ROUTE_DB_PASSWORD>"
                    UtilisateurTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & declaration._route & "\zalsatec silver\model\route.ana;Persist Security Info=True;Jet OLEDB:Database Password=<ROUTE_DB_PASSWORD>"
                    MessagesTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & declaration._route & "\zalsatec silver\model\log.ana;Persist Security Info=True;Jet OLEDB:Database Password=<LOG_DB_PASSWORD>"
                    Log_utilisateurTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & declaration._route & "\zalsatec silver\model\log.ana;Persist Security Info=True;Jet OLEDB:Database Password=<LOG_DB_PASSWORD>"
                Case Else
                    EtapeTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=\\" & declaration._route & "\zalsatec silver\model\route.ana;Persist Security Info=True;Jet OLEDB:Database Password=<ROUTE_DB_PASSWORD>"
                    ExamenTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=\\" & declaration._route & "\zalsatec silver\model\route.ana;Persist Security Info=True;Jet OLEDB:Database Password=<ROUTE_DB_PASSWORD>"
                    UtilisateurTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=\\" & declaration._route & "\zalsatec silver\model\route.ana;Persist Security Info=True;Jet OLEDB:Database Password=<ROUTE_DB_PASSWORD>"
                    MessagesTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=\\" & declaration._route & "\zalsatec silver\model\log.ana;Persist Security Info=True;Jet OLEDB:Database Password=<LOG_DB_PASSWORD>"
                    Log_utilisateurTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=\\" & declaration._route & "\zalsatec silver\model\log.ana;Persist Security Info=True;Jet OLEDB:Database Password=<LOG_DB_PASSWORD>"

            End Select

            AnneeTableAdapter.Connection.ConnectionString = declaration.cnn
            AnneeTableAdapter.Fill(ModelDataSet.annee)
            ' Exams and the user row are filtered by declaration.id_user.
            ExamenTableAdapter.FillBy2(ModelDataSet.examen, declaration.id_user)
            UtilisateurTableAdapter.FillBy(ModelDataSet.utilisateur, declaration.id_user)
            R_iaTableAdapter.Connection.ConnectionString = declaration.cnn
            R_iaTableAdapter.FillBy(ModelDataSet.r_ia, ia_choisi)

            R_idenTableAdapter.Connection.ConnectionString = declaration.cnn
            ' The r_iden and r_centre fills have their own handlers: if one fails, its table stays
            ' empty and loading continues. A failure anywhere else in the outer block skips every
            ' later step and only shows the message.
            Try
                R_idenTableAdapter.Fill(ModelDataSet.r_iden)
            Catch ex As Exception
            End Try


            R_centreTableAdapter.Connection.ConnectionString = declaration.cnn
            Try
                R_centreTableAdapter.Fill(ModelDataSet.r_centre)
            Catch ex As Exception
            End Try

            ' Under Mono a drop-down list shows no row until one is chosen: the lists open on their
            ' first IA, and its IEF and centres follow.
            If R_iaBindingSource.Count > 0 Then
                ia_ComboBox.SelectedIndex = 0
                R_iaBindingSource_CurrentChanged(Nothing, Nothing)
            End If
            ' Under Mono a path bound as an image throws, where Windows shows no image.
            image_log.DataBindings("Image").ControlUpdateMode = ControlUpdateMode.Never

            CentreTableAdapter.Connection.ConnectionString = declaration.cnn
            ' Only the centres of the chosen IA, ia_choisi, are loaded, and the list opens on the
            ' first one.
            CentreTableAdapter.FillBy1(ModelDataSet.centre, declaration.ia_choisi)
            CentreBindingSource.MoveFirst()

            sauver = True
            etape_ContextMenuStrip.Enabled = False
            Me.Text = My.Application.Info.ProductName

            ' Counts this user's messages dated today in UTC from the log database. The result
            ' goes into x.
            x = Convert.ToInt32(MessagesTableAdapter.compter(declaration.id_user, Date.UtcNow.Date))
            x_aller.Text = "ALLER A"
            ' Selecting declaration.an puts both year lists on the current year, since they share
            ' one binding source.
            x_an.ComboBox.SelectedValue = declaration.an
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub envoyer_message()

        ' A recipient must be chosen in id_destinataire.
        If id_destinataire.SelectedIndex >= 0 Then

            ' The messages adapter is reconnected here as well, so a send uses the current route
            ' even if it changed after loading.
            Select Case declaration._route.ToUpper
                Case "C:"

                    MessagesTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & declaration._route & "\zalsatec silver\model\log.ana;Persist Security Info=True;Jet OLEDB:Database Password=<LOG_DB_PASSWORD>"

                Case Else

                    MessagesTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=\\" & declaration._route & "\zalsatec silver\model\log.ana;Persist Security Info=True;Jet OLEDB:Database Password=<LOG_DB_PASSWORD>"

            End Select

            ' The recipient id must fit in an Int16. A value above 32767 raises OverflowException,
            ' which is not caught here. The text is prefixed with the sender's name and ": ", and
            ' the row is stamped with today's UTC date and the sender's id.
            MessagesTableAdapter.ecrire(Convert.ToInt16(id_destinataire.SelectedValue), user & ": " + txt_message.Text, Date.UtcNow.Date, id_user)
            ' Reloads the sender's messages for today, so the one just sent appears in the list.
            MessagesTableAdapter.FillBy(ModelDataSet.messages, id_user, Date.UtcNow.Date)
            ' Clearing the text, hiding the panel and resetting the button label return the screen
            ' to its state before the message was started.
            txt_message.Text = ""
            envoi_Panel.Visible = False
            t_sortie.Text = "Sortie"
        Else
            MessageBox.Show("Il faut un destinataire.", "Synemex XP.NET" & String.Format(" version {0}", My.Application.Info.Version.ToString), MessageBoxButtons.OK, MessageBoxIcon.Information)

        End If


    End Sub

    ''' <summary>
    ''' Matches by prefix on c1, c2 and c4. Each box's text goes through echapper_filtre before it
    ''' is placed in quotes, so typed text E gives c1 like 'E%'.
    ''' </summary>
    Private Sub txt_rechercher_ia_TextChanged(sender As Object, e As EventArgs)
        Me.CentreBindingSource.Filter = "c1 like '" & echapper_filtre(txt_rechercher_ia.Text) & "%' and c2 like '" & echapper_filtre(txt_rechercher_iden.Text) & "%' and c4 like '" & echapper_filtre(txt_rechercher_centre.Text) & "%'"
    End Sub

    Private Sub txt_rechercher_iden_TextChanged(sender As Object, e As EventArgs)
        ' Each filter is rebuilt from all three search boxes, so narrowing is cumulative. An
        ' empty box contributes a bare % pattern.
        Me.CentreBindingSource.Filter = "c1 like '" & echapper_filtre(txt_rechercher_ia.Text) & "%' and c2 like '" & echapper_filtre(txt_rechercher_iden.Text) & "%' and c4 like '" & echapper_filtre(txt_rechercher_centre.Text) & "%'"
    End Sub

    ''' <summary>
    ''' This is the same expression as in the other two handlers, so a change to the filter must be
    ''' made in all three.
    ''' </summary>
    Private Sub txt_rechercher_centre_TextChanged(sender As Object, e As EventArgs)
        Me.CentreBindingSource.Filter = "c1 like '" & echapper_filtre(txt_rechercher_ia.Text) & "%' and c2 like '" & echapper_filtre(txt_rechercher_iden.Text) & "%' and c4 like '" & echapper_filtre(txt_rechercher_centre.Text) & "%'"
    End Sub

    ''' <summary>
    ''' About is opened through afficher_formulaire rather than shown directly.
    ''' </summary>
    Private Sub m_a_propos_Click(sender As Object, e As EventArgs) Handles m_a_propos.Click
        afficher_formulaire(About)

    End Sub
End Class
