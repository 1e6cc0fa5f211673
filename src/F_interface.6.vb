' Reloads the main form's data when the user switches the exam year or the exam, and keeps the
' status bar showing the chosen centre's name. changer_annee and changer_examen both rebuild the
' archive connection string cnn and server_report from _route, _db and the year, then refill the
' centre table. They then rebuild the nomCentre, nomIa and nomIden arrays, indexed by centre
' number, which the selection handlers read for labels and status text. The step buttons record a
' new exam step in the route database and redraw the menu through menu_etape. The relation
' handlers at the end refresh the IA, IEF and centre lists in turn, and Option Strict Off allows
' the implicit conversions used throughout.
Option Strict Off
Imports System.Data.OleDb
Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports.Engine
Imports System.Threading

Partial Public Class F_interface
    Inherits System.Windows.Forms.Form

    Private Sub changer_annee(x As Integer)
        ' Timer_afficher is held off for the whole reload and started again only once the names,
        ' menu and connection display are rebuilt.
        Timer_afficher.Stop()
        'On reconfigure la connexion pour rechager les données de centres
        Select Case _route.ToUpper()
            ' ToUpper lets "c:" match too; a local drive gives a plain path, and any other route
            ' is taken as a server name prefixed with \\. For _db "EX", x 7 and route "SRV", the
            ' file is \\SRV\...\archives\EX7.ana.
            Case "C:"
                [cnn] = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + _route + "\zalsatec silver\archives\" & _db & x & ".ana;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_ARCHIVE_DB_PASSWORD"
                server_report = (_route + "\zalsatec silver\archives\") & _db & x & ".ana"
            Case Else
                [cnn] = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=\\" + _route + "\zalsatec silver\archives\" & _db & x & ".ana;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_ARCHIVE_DB_PASSWORD"
                server_report = ("\\" + _route + "\zalsatec silver\archives\") & _db & x & ".ana"
        End Select
        ' The centre adapter takes the new cnn before its Fill below, and an is set before
        ' charger_donnees so the shared year matches the archive just opened.
        Me.CentreTableAdapter.Connection.ConnectionString = cnn
        x_ProgressBar.Visible = True
        x_ProgressBar.Step = 1
        an = x
        charger_donnees()
        Me.CentreTableAdapter.Fill(Me.ModelDataSet.centre)
        ' Value runs from 0 to Count - 1 below, so the maximum is one less than the row count (0
        ' for an archive with no centre yet).
        x_ProgressBar.Maximum = Math.Max(0, Me.CentreBindingSource.Count - 1)
        ' Clears every slot from 0 to 999998 so that centres absent from the new archive don't
        ' keep names left over from the previous one.
        For j = 0 To 999998
            nomCentre(j) = 0
            nomIa(j) = ""
            nomIden(j) = ""
        Next
        'On recharge les noms
        Me.CentreBindingSource.MoveFirst()
        ' Moving Position loads each row into the bound boxes, and the loop copies them into the
        ' arrays at the slot given by the centre number in x_centre, converted implicitly from
        ' text. Rows whose n_centre box is empty are skipped. For example, a row whose x_centre
        ' shows "12" fills nomCentre(12), nomIa(12) and nomIden(12).
        For i = 0 To Me.CentreBindingSource.Count - 1
            Me.CentreBindingSource.Position = i
            x_ProgressBar.Value = i
            If Me.n_centre.Text <> vbNullString Then
                nomCentre(x_centre.Text) = centre.Text
                nomIa(x_centre.Text) = ia.Text
                nomIden(x_centre.Text) = iden.Text
            End If
        Next
        ' The menu and connection display are refreshed only after the names are in place.
        menu_etape()
        Refresh()
        x_ProgressBar.Visible = False
        afficher_connection()
        Timer_afficher.Start()
    End Sub
    Private Sub c_annee_Click(sender As Object, e As EventArgs)
        Me.AnneeTableAdapter.Connection.ConnectionString = cnn
        Me.AnneeTableAdapter.Fill(Me.ModelDataSet.annee)

    End Sub

    Private Sub xn_centre_TextChanged(sender As Object, e As EventArgs) Handles xn_centre.TextChanged

        ' Convert.ToInt32 throws on empty or non-numeric text, so the box must hold a centre
        ' number before the labels are read.
        numCentre = Convert.ToInt32(xn_centre.Text)
        Me.Label_ia_iden.Text = nomIa(numCentre) & " / " & nomIden(numCentre)
        Me.Label_centre.Text = nomCentre(numCentre)
        afficher_connection()
        ' SelectedValue may be Nothing or unusable as an index while the list loads; the error is
        ' swallowed and the status text stays as it was.
        Try
            etat_barre.Text = nomCentre(centre_ComboBox.SelectedValue)
        Catch ex As Exception

        End Try
        ' Choosing a centre sets the colleague back to the logged-in user and clears the restore
        ' flag and the counter nb.
        id_collegue = id_user

        action_restaurer = False
        nb = 0


    End Sub


    Private Sub e3_Click(sender As Object, e As EventArgs) Handles e3.Click
        Dim x As Object
        x = MsgBox("Etes vous prêt à exploiter les PV", MsgBoxStyle.YesNo, My.Application.Info.Title)
        ' The Object result compares directly to MsgBoxResult.Yes because Option Strict is off.
        If x = MsgBoxResult.Yes Then
            ' The step is written to route.ana, a database separate from the yearly archive, so
            ' the adapter is pointed at it on each click.
            Select Case _route.ToUpper()
                Case "C:"
                    EtapeTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + _route + "\zalsatec silver\model\route.ana;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_ROUTE_DB_PASSWORD"
                Case Else
                    EtapeTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=\\" + _route + "\zalsatec silver\model\route.ana;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_ROUTE_DB_PASSWORD"
            End Select

            ' Records step 3 for the current user, exam _db and year an; menu_etape then redraws
            ' the menu.
            EtapeTableAdapter.modifier_examen(3, id_user, _db, an)
            menu_etape()
        End If
    End Sub

    Private Sub x_aller_SelectedIndexChanged(sender As Object, e As EventArgs) Handles x_aller.SelectedIndexChanged
        ' Index 0 is the ALLER A title entry and does nothing; indexes 1 to 9 each run the
        ' matching menu handler.
        Select Case x_aller.SelectedIndex
            Case 1
                Me.m_explorateur_centre_Click(sender, e)
            Case 2
                Me.m_liste_centres_Click(sender, e)
            Case 3
                Me.m_rechercher_centre_Click(sender, e)
            Case 4
                Me.m_liste_etablissement_Click(sender, e)
            Case 5
                Me.m_candidats_Click(sender, e)
            Case 6
                Me.m_publier_Click(sender, e)
            Case 7
                Me.m_diplomes_Click(sender, e)
            Case 8
                Me.m_transfert_Click(sender, e)
            Case 9
                Me.m_imprimer_Click(sender, e)
        End Select
        ' Puts the title text back in the box after the chosen action has run.
        x_aller.Text = "ALLER A"

    End Sub

    Private Sub x_an_DropDownClosed(sender As Object, e As EventArgs) Handles x_an.DropDownClosed
        ' The year shown before is kept so it can be reloaded if the new one fails.
        Dim ancienne As Integer = an
        Try
            changer_annee(x_an.ComboBox.SelectedValue)
            ' Sets the list back to an, the year actually loaded.
            x_an.ComboBox.SelectedValue = an
        Catch ex As Exception
            ' The load has shown why the archive can't be read: the year loaded before comes back.
            changer_annee(ancienne)
            x_an.ComboBox.SelectedValue = an
        End Try
    End Sub

    Private Sub e10_Click(sender As Object, e As EventArgs) Handles e10.Click
        Dim x As Object
        x = MsgBox("Etes vous prêt à archiver l'examen ?", MsgBoxStyle.YesNo, My.Application.Info.Title)
        If x = MsgBoxResult.Yes Then
            Select Case _route.ToUpper()
                Case "C:"
                    EtapeTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + _route + "\zalsatec silver\model\route.ana;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_ROUTE_DB_PASSWORD"
                Case Else
                    EtapeTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=\\" + _route + "\zalsatec silver\model\route.ana;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_ROUTE_DB_PASSWORD"
            End Select

            ' Same sequence as e3_Click, recording step 10.
            EtapeTableAdapter.modifier_examen(10, id_user, _db, an)
            menu_etape()
        End If
    End Sub

    Private Sub e8_Click(sender As Object, e As EventArgs) Handles e8.Click
        Dim x As Object
        x = MsgBox("Etes vous prêt à régulariser des candidats ?", MsgBoxStyle.YesNo, My.Application.Info.Title)
        If x = MsgBoxResult.Yes Then
            Select Case _route.ToUpper()
                Case "C:"
                    EtapeTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + _route + "\zalsatec silver\model\route.ana;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_ROUTE_DB_PASSWORD"
                Case Else
                    EtapeTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=\\" + _route + "\zalsatec silver\model\route.ana;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_ROUTE_DB_PASSWORD"
            End Select

            ' Same sequence as e3_Click, recording step 8.
            EtapeTableAdapter.modifier_examen(8, id_user, _db, an)
            menu_etape()
        End If
    End Sub

    Private Sub m_changer_Click(sender As Object, e As EventArgs) Handles m_changer.Click

        Me.panel_changer.Visible = True

    End Sub

    Private Sub bnt_annuler_changer_Click(sender As Object, e As EventArgs) Handles bnt_annuler_changer.Click
        Me.panel_changer.Visible = False
    End Sub

    ''' <summary>
    ''' Same reload as changer_annee, but it first switches the exam name _db, so the archive file
    ''' name changes with the year; x_an is hidden for the length of the load.
    ''' </summary>
    Private Sub changer_examen(x As Integer, exam As String)
        Timer_afficher.Stop()
        _db = exam
        ' The exam's type, as the login sets it, gives the note labels that profils shows.
        Select Case CType(ExamenBindingSource.Current, DataRowView)("type_examen")
            ' A type other than these three leaves type_examen at its previous value.
            Case "SIMPLE" : type_examen = 1
            Case "A JURY" : type_examen = 2
            Case "PROFESSIONNEL" : type_examen = 3
        End Select
        Me.panel_changer.Visible = False
        Me.Refresh()
        'On reconfigure la connexion pour rechager les données de centres
        Select Case _route.ToUpper()
            Case "C:"
                [cnn] = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + _route + "\zalsatec silver\archives\" & _db & x & ".ana;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_ARCHIVE_DB_PASSWORD"
                server_report = _route + "\zalsatec silver\archives\" & _db & x & ".ana"
            Case Else
                [cnn] = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=\\" & _route & "\zalsatec silver\archives\" & _db & x & ".ana;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_ARCHIVE_DB_PASSWORD"
                server_report = "\\" & _route & "\zalsatec silver\archives\" & _db & x & ".ana"
        End Select
        Me.CentreTableAdapter.Connection.ConnectionString = cnn
        x_an.Visible = False
        x_ProgressBar.Visible = True
        x_ProgressBar.Step = 1
        an = x
        charger_donnees()
        Me.CentreTableAdapter.Fill(Me.ModelDataSet.centre)
        x_ProgressBar.Maximum = Math.Max(0, Me.CentreBindingSource.Count - 1)
        For j = 0 To 999998
            nomCentre(j) = 0
            nomIa(j) = ""
            nomIden(j) = ""
        Next
        'On recharge les noms
        Me.CentreBindingSource.MoveFirst()
        For i = 0 To Me.CentreBindingSource.Count - 1
            Me.CentreBindingSource.Position = i
            x_ProgressBar.Value = i
            If Me.n_centre.Text <> vbNullString Then
                nomCentre(x_centre.Text) = centre.Text
                nomIa(x_centre.Text) = ia.Text
                nomIden(x_centre.Text) = iden.Text
            End If
        Next
        menu_etape()
        x_ProgressBar.Visible = False
        x_an.Visible = True
        afficher_connection()
        Timer_afficher.Start()
    End Sub
    Private Sub bnt_valider_changer_Click(sender As Object, e As EventArgs) Handles bnt_valider_changer.Click
        ' The SelectedValue of each list is passed as the year and the exam; F_interface_Load then
        ' runs again over the reloaded data.
        Me.changer_examen(_annee.SelectedValue, _liste_examen.SelectedValue)
        F_interface_Load(sender, e)
    End Sub

    Private Sub Label_logiciel_Click(sender As Object, e As EventArgs)
        bnt_demarrer_Click(sender, e)
    End Sub

    ''' <summary>
    ''' These handlers all put the chosen centre's name in etat_barre; the guarded ones ignore a
    ''' selection that can't index nomCentre.
    ''' </summary>
    Private Sub centre_ComboBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles centre_ComboBox.SelectedIndexChanged
        Try
            etat_barre.Text = nomCentre(centre_ComboBox.SelectedValue)
        Catch ex As Exception

        End Try

    End Sub

    Private Sub centre_ComboBox_DropDownClosed(sender As Object, e As EventArgs) Handles centre_ComboBox.DropDownClosed
        Try
            etat_barre.Text = nomCentre(centre_ComboBox.SelectedValue)
        Catch ex As Exception

        End Try

    End Sub

    Private Sub centre_ComboBox_MouseHover(sender As Object, e As EventArgs) Handles centre_ComboBox.MouseHover
        Try
            etat_barre.Text = nomCentre(centre_ComboBox.SelectedValue)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub CentreBindingSource_CurrentChanged(sender As Object, e As EventArgs) Handles CentreBindingSource.CurrentChanged
        ' Same lookup as the handlers above, but without a guard.
        etat_barre.Text = nomCentre(centre_ComboBox.SelectedValue)
    End Sub

    Private Sub F_interface_GotFocus(sender As Object, e As EventArgs) Handles MyBase.GotFocus
        etat_barre.Text = nomCentre(centre_ComboBox.SelectedValue)
    End Sub

    Private Sub F_interface_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        etat_barre.Text = nomCentre(centre_ComboBox.SelectedValue)
    End Sub

    Private Sub grille_menu_MouseMove(sender As Object, e As MouseEventArgs) Handles grille_menu.MouseMove
        etat_barre.Text = nomCentre(centre_ComboBox.SelectedValue)
    End Sub
    ''' <summary>
    ''' Under Mono a BindingSource chained through a relation does not follow its parent's current
    ''' row, and a drop-down list shows no row until one is chosen: naming the relation again lists
    ''' the IEF of the IA chosen, then the centres of the IEF chosen, each from its first row. The
    ''' centre's bound boxes wait for the final list.
    ''' </summary>
    Private Sub R_iaBindingSource_CurrentChanged(sender As Object, e As EventArgs) Handles R_iaBindingSource.CurrentChanged
        ' An empty IA list leaves the IEF and centre lists as they are.
        If R_iaBindingSource.Count > 0 Then
            R_centreBindingSource.SuspendBinding()
            R_idenBindingSource.DataMember = Nothing
            R_idenBindingSource.DataMember = "r_ia_r_iden"
            If iden_ComboBox.Items.Count > 0 Then iden_ComboBox.SelectedIndex = 0
            R_centreBindingSource.ResumeBinding()
        End If
    End Sub

    Private Sub R_idenBindingSource_CurrentChanged(sender As Object, e As EventArgs) Handles R_idenBindingSource.CurrentChanged
        ' The DataMember check skips the change raised while the IEF source is briefly unbound
        ' during the IA handler's reset, so the centre list is rebound only once the relation is
        ' named again.
        If R_idenBindingSource.Count > 0 AndAlso R_idenBindingSource.DataMember = "r_ia_r_iden" Then
            R_centreBindingSource.SuspendBinding()
            R_centreBindingSource.DataMember = Nothing
            R_centreBindingSource.DataMember = "r_iden_r_centre"
            If centre_ComboBox.Items.Count > 0 Then centre_ComboBox.SelectedIndex = 0
            R_centreBindingSource.ResumeBinding()
        End If
    End Sub

    Private Sub F_interface_MinimumSizeChanged(sender As Object, e As EventArgs) Handles MyBase.MinimumSizeChanged

    End Sub


End Class
