' Handles part of the main form: polling a per-user message log for new entries, copying the
' detail_notes table to the clipboard, an unlock panel for setting the exam stage by hand, and the
' stage buttons that move the exam forward. Every stage change takes the same path: point
' EtapeTableAdapter at route.ana under declaration._route, write the stage with modifier_examen
' for the current user, database and year, then call menu_etape. menu_etape reads the stage back
' and decides which stage buttons, panels and menu items are available. Database paths share one
' rule: a route of "C:" gives a local path, and any other route is treated as a network host and
' prefixed with two backslashes.
Imports System.Drawing.Printing
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared

Partial Public Class F_interface
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Polls the message log and alerts the user only when today's count for declaration.id_user
    ''' has grown past the count kept in x.
    ''' </summary>
    Private Sub notifications()
        ' Every exception, including an unreachable log file, falls into the empty Catch, so a
        ' failed poll changes neither the UI nor x.
        Try

            Dim y As Integer
            ' Only an exact "C:" after upper-casing gives a local path: route "c:" yields
            ' "c:\zalsatec silver\model\log.ana", while "SRV1" yields "\\SRV1\zalsatec
            ' silver\model\log.ana" and "D:" would also get the network prefix.
            Select Case declaration._route.ToUpper
                Case "C:"
                    MessagesTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & declaration._route & "\zalsatec silver\model\log.ana;Persist Security Info=True;Jet OLEDB:Database Password=<LOG_DB_PASSWORD>"
                Case Else
                    MessagesTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=\\" & declaration._route & "\zalsatec silver\model\log.ana;Persist Security Info=True;Jet OLEDB:Database Password=<LOG_DB_PASSWORD>"
            End Select

            ' The day passed is Date.UtcNow.Date, so "today" rolls over at UTC midnight, not local
            ' midnight; if the scalar cannot be converted to Int32, the Catch below absorbs it.
            y = Convert.ToInt32(MessagesTableAdapter.compter(declaration.id_user, Date.UtcNow.Date))
            ' Equal or lower counts do nothing, so deleting messages never triggers an alert and
            ' never lowers x here.
            If y > x Then
                MessagesTableAdapter.FillBy(ModelDataSet.messages, declaration.id_user, Date.UtcNow.Date)
                ' x is set from a fresh count taken after the fill, so the next poll reacts only
                ' to messages added after this one.
                x = Convert.ToInt32(MessagesTableAdapter.compter(declaration.id_user, Date.UtcNow.Date))
                Me.Text = "Synemex XP.NET" & String.Format(" version {0}", My.Application.Info.Version.ToString) & " - " & Me.Label_notification.Text
                MessageBox.Show(Me.Label_notification.Text, "Synemex XP.NET" & String.Format(" version {0}", My.Application.Info.Version.ToString), MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Each panel MouseMove handler in this file does only this: any mouse movement over one of the
    ''' eight panels resets nb to zero.
    ''' </summary>
    Private Sub Panel_centre_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel_centre.MouseMove
        nb = 0
    End Sub

    Private Sub Panel_candidats_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel_candidats.MouseMove
        nb = 0
    End Sub

    Private Sub Panel_notes_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel_notes.MouseMove
        nb = 0
    End Sub

    Private Sub Panel_resultats_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel_resultats.MouseMove
        nb = 0
    End Sub

    Private Sub Panel_parametres_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel_parametres.MouseMove
        nb = 0
    End Sub

    Private Sub Panel_outils_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel_outils.MouseMove
        nb = 0
    End Sub

    Private Sub Panel_preparation_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel_preparation.MouseMove
        nb = 0
    End Sub

    Private Sub Panel_sortie_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel_sortie.MouseMove
        nb = 0
    End Sub

    ''' <summary>
    ''' Copies the whole detail_notes table to the clipboard through the grid, then reloads the grid
    ''' with a filtered query.
    ''' </summary>
    Private Sub m_detail_notes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles m_detail_notes.Click
        Try
            etat_barre.Text = "Ouverture en cours..."
            ' Refresh repaints the form so the status text is visible before the blocking Fill
            ' runs.
            Refresh()
            ' This adapter uses the connection string held in cnn rather than one built from
            ' declaration._route.
            Detail_notesTableAdapter.Connection.ConnectionString = cnn
            Detail_notesTableAdapter.Fill(ModelDataSet.detail_notes)
            ' Selecting every cell is what makes GetClipboardContent return the full grid, not
            ' just the current selection.
            Detail_notesDataGridView.SelectAll()
            d = Detail_notesDataGridView.GetClipboardContent
            Clipboard.SetDataObject(d)
            ' The refill runs after the clipboard copy, so the copied data is the unfiltered table
            ' while the grid is left showing the result for 0, "vide", 0.
            Detail_notesTableAdapter.FillBy(ModelDataSet.detail_notes, 0, "vide", 0)
            etat_barre.Text = "Prêt"
            etat_barre.Owner.Refresh()
        Catch ex As Exception
            ' Any failure, whether from the database, the grid or the clipboard, produces this
            ' same message.
            etat_barre.Text = "Aucune donnée à copier."
            etat_barre.Owner.Refresh()
        End Try
    End Sub

    ''' <summary>
    ''' Runs on every keystroke; the unlock succeeds at the moment the typed text exactly matches
    ''' the fixed prefix followed by the current UTC minute and then the hour.
    ''' </summary>
    Private Sub txt_deverrou_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_deverrou.TextChanged
        ' Minute comes first and neither part is zero-padded: at 14:07 UTC the suffix is "7" &
        ' "14" = "714", so the same entry stops matching once the minute changes.
        If Me.txt_deverrou.Text = "<UNLOCK_KEY>" & Convert.ToString(Date.UtcNow.Minute) & Convert.ToString(Date.UtcNow.Hour) Then
            ' Unlocking enables the stage ComboBox and the validate button, which
            ' m_deverrouiller_Click disabled.
            x_id_user.Enabled = True
            etat_ComboBox.Enabled = True
            bnt_valider.Enabled = True
            etat_ComboBox.Select()
        End If

        ' Input longer than code_admin's length plus six characters is wiped, so the user starts
        ' over instead of the box growing without limit.
        If txt_deverrou.Text.Length > code_admin.Length + 6 Then
            Me.txt_deverrou.Text = ""
        End If

    End Sub

    Private Sub fermer_etat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles fermer_etat.Click
        ' Closing the panel restarts Timer_afficher, which m_deverrouiller_Click stopped when the
        ' panel was opened.
        Me.etat_Panel.Visible = False
        Me.Timer_afficher.Start()
    End Sub

    ''' <summary>
    ''' Opens the unlock panel in its locked state: the stage controls stay disabled until
    ''' txt_deverrou_TextChanged sees a matching entry.
    ''' </summary>
    Private Sub m_deverrouiller_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles m_deverrouiller.Click
        Timer_afficher.Stop()
        etat_Panel.Visible = True
        etat_ComboBox.Enabled = False
        bnt_valider.Enabled = False
        txt_deverrou.Text = ""
        txt_deverrou.Select()
    End Sub

    Private Sub bnt_valider_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bnt_valider.Click
        ' The route tested here is _route, while the path is built from declaration._route.
        Select Case _route.ToUpper
            Case "C:"
                EtapeTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & declaration._route & "\zalsatec silver\model\route.ana;Persist Security Info=True;Jet OLEDB:Database Password=<ROUTE_DB_PASSWORD>"
            Case Else
                EtapeTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=\\" & declaration._route & "\zalsatec silver\model\route.ana;Persist Security Info=True;Jet OLEDB:Database Password=<ROUTE_DB_PASSWORD>"
        End Select
        ' etat_ComboBox.Text must parse as an Int16; no Try surrounds this handler, so non-numeric
        ' text raises an exception from Convert.ToInt16.
        EtapeTableAdapter.modifier_examen(Convert.ToInt16(etat_ComboBox.Text), declaration.id_user, declaration._db, declaration.an)
        ' menu_etape reads the stage just written and rebuilds the menus; profils then runs again
        ' after menu_etape's own call to it.
        menu_etape()
        profils()
        etat_Panel.Visible = False
        Timer_afficher.Start()
    End Sub

    ''' <summary>
    ''' Loads the user and stage rows, creating a stage-1 row if none exists, then shows only the
    ''' stage buttons still ahead and enables panels and menu items for the stored stage.
    ''' </summary>
    Private Sub menu_etape()
        x_aller.Enabled = True
        x_an.Enabled = True
        Select Case _route.ToUpper
            Case "C:"
                UtilisateurTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & declaration._route & "\zalsatec silver\model\route.ana;Persist Security Info=True;Jet OLEDB:Database Password=<ROUTE_DB_PASSWORD>"
                EtapeTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & declaration._route & "\zalsatec silver\model\route.ana;Persist Security Info=True;Jet OLEDB:Database Password=<ROUTE_DB_PASSWORD>"
            Case Else
                UtilisateurTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=\\" & declaration._route & "\zalsatec silver\model\route.ana;Persist Security Info=True;Jet OLEDB:Database Password=<ROUTE_DB_PASSWORD>"
                EtapeTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=\\" & declaration._route & "\zalsatec silver\model\route.ana;Persist Security Info=True;Jet OLEDB:Database Password=<ROUTE_DB_PASSWORD>"
        End Select
        ' Both adapters are pointed at route.ana above before these fills, since FillBy opens
        ' whatever connection string is set at that moment.
        UtilisateurTableAdapter.FillBy(ModelDataSet.utilisateur, declaration.id_user)
        EtapeTableAdapter.FillBy(ModelDataSet.etape, declaration.id_user, declaration._db, declaration.an)
        ' With no stage row for this user, database and year, one is inserted at stage 1 and the
        ' table reloaded, so later steps normally see a row.
        If EtapeBindingSource.Count < 1 Then
            EtapeTableAdapter.ajouter(declaration.id_user, declaration._db, declaration.an, 1)
            EtapeTableAdapter.FillBy(ModelDataSet.etape, declaration.id_user, declaration._db, declaration.an)
        End If

        ' Val reads the leading number of the bound text, so non-numeric text gives 0 in
        ' declaration.etape_exam.
        declaration.etape_exam = Val(Me.etape_exemenTextBox.Text)

        ' The match is on the text, not the number: "05" or " 5" matches no case, leaving every
        ' control as it was, and only profils runs.
        Select Case Me.etape_exemenTextBox.Text
            ' Case "0" is the only one that enables Panel_preparation, and it leaves e8's
            ' visibility untouched.
            Case "0"  ' developer 0
                e1.Visible = True
                e2.Visible = True
                e4.Visible = True
                e5.Visible = True
                e6.Visible = True
                e7.Visible = True
                e9.Visible = True
                e10.Visible = True
                e3.Visible = True

                Panel_centre.Enabled = True
                Panel_candidats.Enabled = True
                Panel_notes.Enabled = True
                Panel_preparation.Enabled = True

                x_etape = "DEV"
                grille_menu.Refresh()
            ' From here on each case hides the stage buttons up to its own number and shows the
            ' rest, e.g. stage 3 hides e1 to e3 and shows e4 to e10.
            Case "1"
                e1.Visible = False
                e2.Visible = True
                e3.Visible = True
                e4.Visible = True
                e5.Visible = True
                e6.Visible = True
                e7.Visible = True
                e8.Visible = True
                e9.Visible = True
                e10.Visible = True

                Panel_centre.Enabled = True
                Panel_candidats.Enabled = True
                Panel_notes.Enabled = True
                x_etape = "SAISIE"
                m_transfert.Enabled = True

                grille_menu.Refresh()
            Case "2"
                e1.Visible = False
                e2.Visible = False
                e3.Visible = True
                e4.Visible = True
                e5.Visible = True
                e6.Visible = True
                e7.Visible = True
                e8.Visible = True
                e9.Visible = True
                e10.Visible = True

                ' Menu items and panels turned off in one stage are not turned back on when a
                ' later call selects a lower stage; within this method only case "10" enables them
                ' again.
                Panel_centre.Enabled = False
                Panel_candidats.Enabled = False
                x_etape = "CREER N°TABLE"
                m_transfert.Enabled = True

                grille_menu.Refresh()
            Case "3"
                e1.Visible = False
                e2.Visible = False
                e3.Visible = False
                e4.Visible = True
                e5.Visible = True
                e6.Visible = True
                e7.Visible = True
                e8.Visible = True
                e9.Visible = True
                e10.Visible = True

                Panel_centre.Enabled = False
                Panel_candidats.Enabled = True
                ' m_trouver_doublon is disabled only here, and no case in this method enables it
                ' again.
                m_trouver_doublon.Enabled = False
                m_creer_inscrit.Enabled = False
                x_etape = "ABSENCES"
                m_transfert.Enabled = True

                grille_menu.Refresh()
            Case "4"  '  notes orales 4
                e1.Visible = False
                e2.Visible = False
                e3.Visible = False
                e4.Visible = False
                e5.Visible = True
                e6.Visible = True
                e7.Visible = True
                e8.Visible = True
                e9.Visible = True
                e10.Visible = True

                Panel_centre.Enabled = False
                Panel_candidats.Enabled = True
                m_creer_inscrit.Enabled = False
                ' Only type_examen values 1, 2 and 3 set a label; any other value keeps whatever
                ' x_etape held before.
                Select Case type_examen
                    Case 1
                        x_etape = "SAISIE NOTES BILAN"
                    Case 2
                        x_etape = "SAISIE NOTES 2EME GROUPE"
                    Case 3
                        x_etape = "SAISIE NOTES ORALES"
                End Select

                m_transfert.Enabled = True

                grille_menu.Refresh()
            Case "5"
                e1.Visible = False
                e2.Visible = False
                e3.Visible = False
                e4.Visible = False
                e5.Visible = False
                e6.Visible = True
                e7.Visible = True
                e8.Visible = True
                e9.Visible = True
                e10.Visible = True

                Panel_centre.Enabled = False
                Panel_candidats.Enabled = False
                m_creer_inscrit.Enabled = False
                ' From stage 5, m_notes_orales is disabled; only case "10" enables it again here.
                m_notes_orales.Enabled = False
                x_etape = "CREER N°CORRECTION"
                m_transfert.Enabled = True

                m_transfert.Enabled = True
                grille_menu.Refresh()
            Case "6"  ' notes ecrites 6
                e1.Visible = False
                e2.Visible = False
                e3.Visible = False
                e4.Visible = False
                e5.Visible = False
                e6.Visible = False
                e7.Visible = True
                e8.Visible = True
                e9.Visible = True
                e10.Visible = True

                Panel_centre.Enabled = False
                Panel_candidats.Enabled = False
                m_creer_inscrit.Enabled = False
                m_notes_orales.Enabled = False
                m_creer_correction.Enabled = False
                m_imprime_spéciaux.Enabled = False
                ' Unlike stage 4, Case Else gives every other type_examen value a label.
                Select Case type_examen
                    Case 1
                        x_etape = "SAISIE NOTES EXAMEN"
                    Case 2
                        x_etape = "SAISIE NOTES 1ER GROUPE"
                    Case Else
                        x_etape = "SAISIE NOTES ECRITES"
                End Select
                m_transfert.Enabled = True
                grille_menu.Refresh()
            Case "7"  '  publier 7
                e1.Visible = False
                e2.Visible = False
                e3.Visible = False
                e4.Visible = False
                e5.Visible = False
                e6.Visible = False
                e7.Visible = False
                e8.Visible = True
                e9.Visible = True
                e10.Visible = True
                Panel_centre.Enabled = False
                Panel_candidats.Enabled = False
                ' Panel_notes is disabled at stages 7 and 9, and enabled again at stages 8 and 10.
                Panel_notes.Enabled = False
                m_transfert.Enabled = True
                x_etape = "PUBLIER LES RESULTATS"
                grille_menu.Refresh()
            Case "8"  '  regularisations 8
                e1.Visible = False
                e2.Visible = False
                e3.Visible = False
                e4.Visible = False
                e5.Visible = False
                e6.Visible = False
                e7.Visible = False
                e8.Visible = False
                e9.Visible = True
                e10.Visible = True

                Panel_centre.Enabled = False
                Panel_candidats.Enabled = True
                Panel_notes.Enabled = True
                m_creer_inscrit.Enabled = False
                m_creer_correction.Enabled = False
                m_imprime_spéciaux.Enabled = False
                m_transfert.Enabled = True
                x_etape = "REGULARISATIONS"
                grille_menu.Refresh()
            Case "9"
                e1.Visible = False
                e2.Visible = False
                e3.Visible = False
                e4.Visible = False
                e5.Visible = False
                e6.Visible = False
                e7.Visible = False
                e8.Visible = False
                e9.Visible = False
                e10.Visible = True

                Panel_centre.Enabled = False
                Panel_candidats.Enabled = False
                Panel_notes.Enabled = False
                m_transfert.Enabled = True
                ' m_publier is disabled only at stage 9 and enabled again only by the archive
                ' case.
                m_publier.Enabled = False
                x_etape = "ORIENTER LES ADMIS"
                grille_menu.Refresh()
            ' The archive stage hides every stage button and is the only case that disables
            ' m_transfert.
            Case "10"  '  archivé
                e1.Visible = False
                e2.Visible = False
                e3.Visible = False
                e4.Visible = False
                e5.Visible = False
                e6.Visible = False
                e7.Visible = False
                e8.Visible = False
                e9.Visible = False
                e10.Visible = False

                ' Re-enables the panels and menu items that earlier stages switched off.
                Panel_centre.Enabled = True
                Panel_candidats.Enabled = True
                Panel_notes.Enabled = True

                m_creer_inscrit.Enabled = True
                m_creer_correction.Enabled = True
                m_notes_orales.Enabled = True
                m_imprime_spéciaux.Enabled = True
                m_transfert.Enabled = False
                m_publier.Enabled = True
                x_etape = "ARCHIVE"
                grille_menu.Refresh()
        End Select
        ' profils runs after the stage settings, so anything it changes takes precedence over the
        ' choices made above.
        profils()
    End Sub

    ''' <summary>
    ''' Each stage button follows one pattern: confirm with Yes/No, point EtapeTableAdapter at
    ''' route.ana, store the button's stage number, then rebuild the menus; answering No changes
    ''' nothing.
    ''' </summary>
    Private Sub e1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles e1.Click
        Dim y = MsgBox("Etes vous prêt à saisir les candidats ?", MsgBoxStyle.YesNo, My.Application.Info.Title)
        If y = vbYes Then
            Select Case _route.ToUpper
                Case "C:"
                    EtapeTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & declaration._route & "\zalsatec silver\model\route.ana;Persist Security Info=True;Jet OLEDB:Database Password=<ROUTE_DB_PASSWORD>"
                Case Else
                    EtapeTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=\\" & declaration._route & "\zalsatec silver\model\route.ana;Persist Security Info=True;Jet OLEDB:Database Password=<ROUTE_DB_PASSWORD>"
            End Select

            ' Stores stage 1; menu_etape then hides e1.
            EtapeTableAdapter.modifier_examen(1, declaration.id_user, declaration._db, declaration.an)
            menu_etape()
        End If
    End Sub

    Private Sub e2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles e2.Click
        Dim y = MsgBox("Etes vous prêt à créer les numéros de table ?", MsgBoxStyle.YesNo, My.Application.Info.Title)
        If y = vbYes Then
            Select Case _route.ToUpper
                Case "C:"
                    EtapeTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & declaration._route & "\zalsatec silver\model\route.ana;Persist Security Info=True;Jet OLEDB:Database Password=<ROUTE_DB_PASSWORD>"
                Case Else
                    EtapeTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=\\" & declaration._route & "\zalsatec silver\model\route.ana;Persist Security Info=True;Jet OLEDB:Database Password=<ROUTE_DB_PASSWORD>"
            End Select
            ' Stores stage 2; menu_etape then hides e1 and e2 and disables Panel_centre and
            ' Panel_candidats.
            EtapeTableAdapter.modifier_examen(2, declaration.id_user, declaration._db, declaration.an)
            menu_etape()

        End If
    End Sub

    Private Sub e4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles e4.Click
        ' The question uses m_notes_orales.Text, so it follows whatever caption that menu item
        ' currently shows.
        Dim y = MsgBox("Etes vous prêt à saisir les " & m_notes_orales.Text & " ?", MsgBoxStyle.YesNo, My.Application.Info.Title)
        If y = vbYes Then
            Select Case _route.ToUpper
                Case "C:"
                    EtapeTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & declaration._route & "\zalsatec silver\model\route.ana;Persist Security Info=True;Jet OLEDB:Database Password=<ROUTE_DB_PASSWORD>"
                Case Else
                    EtapeTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=\\" & declaration._route & "\zalsatec silver\model\route.ana;Persist Security Info=True;Jet OLEDB:Database Password=<ROUTE_DB_PASSWORD>"
            End Select
            ' Stores stage 4, the stage whose label depends on type_examen.
            EtapeTableAdapter.modifier_examen(4, declaration.id_user, declaration._db, declaration.an)
            menu_etape()
        End If
    End Sub

    Private Sub e5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles e5.Click
        Dim y = MsgBox("Etes vous prêt à créer les numéros de correction ?", MsgBoxStyle.YesNo, My.Application.Info.Title)
        If y = vbYes Then
            Select Case _route.ToUpper
                Case "C:"
                    EtapeTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & declaration._route & "\zalsatec silver\model\route.ana;Persist Security Info=True;Jet OLEDB:Database Password=<ROUTE_DB_PASSWORD>"
                Case Else
                    EtapeTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=\\" & declaration._route & "\zalsatec silver\model\route.ana;Persist Security Info=True;Jet OLEDB:Database Password=<ROUTE_DB_PASSWORD>"
            End Select
            ' Stores stage 5.
            EtapeTableAdapter.modifier_examen(5, declaration.id_user, declaration._db, declaration.an)
            menu_etape()

        End If
    End Sub

    Private Sub e6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles e6.Click
        ' The question reuses m_notes_ecrites.Text as its wording.
        Dim y = MsgBox("Etes vous prêt à saisir les " & m_notes_ecrites.Text & " ?", MsgBoxStyle.YesNo, My.Application.Info.Title)
        If y = vbYes Then
            Select Case _route.ToUpper
                Case "C:"
                    EtapeTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & declaration._route & "\zalsatec silver\model\route.ana;Persist Security Info=True;Jet OLEDB:Database Password=<ROUTE_DB_PASSWORD>"
                Case Else
                    EtapeTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=\\" & declaration._route & "\zalsatec silver\model\route.ana;Persist Security Info=True;Jet OLEDB:Database Password=<ROUTE_DB_PASSWORD>"
            End Select
            ' Stores stage 6.
            EtapeTableAdapter.modifier_examen(6, declaration.id_user, declaration._db, declaration.an)
            menu_etape()
        End If
    End Sub

    Private Sub e7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles e7.Click
        Dim y = MsgBox("Etes vous prêt à publier les résultats ?", MsgBoxStyle.YesNo, My.Application.Info.Title)
        If y = vbYes Then
            Select Case _route.ToUpper
                Case "C:"
                    EtapeTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & declaration._route & "\zalsatec silver\model\route.ana;Persist Security Info=True;Jet OLEDB:Database Password=<ROUTE_DB_PASSWORD>"
                Case Else
                    EtapeTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=\\" & declaration._route & "\zalsatec silver\model\route.ana;Persist Security Info=True;Jet OLEDB:Database Password=<ROUTE_DB_PASSWORD>"
            End Select

            ' Stores stage 7, after which Panel_notes is disabled.
            EtapeTableAdapter.modifier_examen(7, declaration.id_user, declaration._db, declaration.an)
            menu_etape()
        End If
    End Sub

    Private Sub e9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles e9.Click
        Dim y = MsgBox("Etes vous prêt à orienter les admis ?", MsgBoxStyle.YesNo, My.Application.Info.Title)
        If y = vbYes Then
            Select Case _route.ToUpper
                Case "C:"
                    EtapeTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & declaration._route & "\zalsatec silver\model\route.ana;Persist Security Info=True;Jet OLEDB:Database Password=<ROUTE_DB_PASSWORD>"
                Case Else
                    EtapeTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=\\" & declaration._route & "\zalsatec silver\model\route.ana;Persist Security Info=True;Jet OLEDB:Database Password=<ROUTE_DB_PASSWORD>"
            End Select

            ' Stores stage 9; stage 8 is not set by any handler in this file.
            EtapeTableAdapter.modifier_examen(9, declaration.id_user, declaration._db, declaration.an)
            menu_etape()
        End If
    End Sub

    Private Sub m_monitoring_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles m_monitoring.Click
        ' Shows F_log through afficher_formulaire, then records the action through suivi.
        afficher_formulaire(F_log)
        suivi("AFFICHER MONITORING")
    End Sub

    Private Sub bnt_envoi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bnt_envoi.Click
        ' Sending is delegated entirely to envoyer_message.
        envoyer_message()
    End Sub

    ''' <summary>
    ''' This handler has no Handles clause, so it runs only if it is attached to an event some other
    ''' way.
    ''' </summary>
    Private Sub image_log_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' The dialog result is not checked; ImageLocation takes whatever FileName holds after the
        ' dialog closes, including after Cancel.
        Me.OpenFileDialog_choix.ShowDialog()
        Me.image_log.ImageLocation = Me.OpenFileDialog_choix.FileName
    End Sub

    Private Sub ia_ComboBox_DropDownClosed(ByVal sender As Object, ByVal e As System.EventArgs) Handles ia_ComboBox.DropDownClosed
        ' clef stores the selected index as text; with nothing selected SelectedIndex is -1, so
        ' clef becomes "-1".
        clef = Me.ia_ComboBox.SelectedIndex.ToString
    End Sub

    Private Sub ia_ComboBox_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ia_ComboBox.SelectedIndexChanged
        ' Assigns clef the same value as the DropDownClosed handler, so keyboard changes that
        ' never open the list also update it.
        clef = Me.ia_ComboBox.SelectedIndex.ToString
    End Sub

End Class
