''' <summary>
''' A search form for centres. Clicking the load button fills ModelDataSet.centre from the
''' connection in declaration.cnn. Text typed in the search box filters the bound grid. Whenever the
''' current row changes, the centre number shown in N_centre_TextBox goes to afficher_centre. That
''' routine stores the number in declaration.numCentre and copies the matching names onto
''' F_interface. A grid click saves the selected cells in declaration, and the Copy menu later
''' places them on the clipboard.
''' </summary>
Public Class F_rechercher_centre
    'Cette procedure est ajoutee au journal
    Private Sub suivi(ByVal x As String)
        ' Any exception from building the connection string or from writing the entry is caught
        ' and ignored, so the caller continues either way.
        Try
            ' A route of "C:" points at the local drive. Any other value is treated as a host name
            ' and prefixed with "\\", so "SRV" gives \\SRV\zalsatec silver\model\log.ana.
            Select Case declaration._route.ToUpper
                Case "C:"
                    Me.Log_utilisateurTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + _
                    declaration._route + "\zalsatec silver\model\log.ana" + _
                    ";Persist Security Info=True;Jet OLEDB:Database Password=DB_PASSWORD_PLACEHOLDER"
                Case Else
                    Me.Log_utilisateurTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=\\" + _
                    declaration._route + "\zalsatec silver\model\log.ana" + _
                    ";Persist Security Info=True;Jet OLEDB:Database Password=DB_PASSWORD_PLACEHOLDER"
            End Select
            ' The entry records this form's title in upper case, the message x, the current UTC
            ' time, declaration.user and declaration._db.
            Me.Log_utilisateurTableAdapter.ecrire(Me.Text.ToUpper, x, Date.UtcNow, declaration.user, declaration._db)
        Catch ex As Exception

        End Try


    End Sub

    Private Sub copy()
        Me.Refresh()
        ' This puts on the clipboard the content saved by CentreDataGridView_Click; if no click
        ' has saved anything yet, the clipboard is left unchanged.
        If declaration.d IsNot Nothing Then Clipboard.SetDataObject(declaration.d)
    End Sub
    Private Sub CentreBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    'Text change launches again the search automatically
    'le texte change lance automatiquement la recherche
    Private Sub TextBox_rechercher_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_rechercher.TextChanged
        ' The escaped text is wrapped in % wildcards, so "ab" gives c4 like '%ab%' and matches any
        ' row containing it; an empty box gives '%%', which matches every row.
        Me.CentreBindingSource.Filter = "c4 like '%" + echapper_filtre(Me.TextBox_rechercher.Text) + "%'"
        ' Moving to the first matching row can raise CurrentChanged, which then shows that row's
        ' centre on F_interface.
        CentreBindingSource.MoveFirst()
    End Sub
    Private Sub afficher_centre(ByVal x As Integer)
        Try
            declaration.numCentre = x
            F_interface.xn_centre.Text = x

            F_interface.ia_ComboBox.Text = declaration.nomIa(x)
            F_interface.iden_ComboBox.Text = declaration.nomIden(x)
            F_interface.centre_ComboBox.Text = declaration.nomCentre(x)

            F_interface.Label_ia_iden.Text = declaration.nomIa(declaration.numCentre) + " / " + declaration.nomIden(declaration.numCentre)
            F_interface.Label_centre.Text = declaration.nomCentre(x)
        Catch ex As Exception

        End Try
    End Sub

    'Affiche centre clique
    'si l'utilisateur clique sur une colonne on affiche les candidats
    Private Sub CentreDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles CentreDataGridView.CellContentClick
        afficher_centre(Convert.ToInt32(Me.N_centre_TextBox.Text))
        F_interface.etat_barre.Text = declaration.nomCentre(Me.N_centre_TextBox.Text)

        ' A click in the first column also opens F_candidats at the position of
        ' F_interface.grille_menu.
        If e.ColumnIndex = 0 Then
            F_candidats.Location = F_interface.grille_menu.Location
            F_candidats.Show()
        End If

    End Sub
    Private Sub bnt_charger_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bnt_charger.Click
        Me.ToolStripLabel1.Text = "Chargement en cours..."
        Me.Refresh()
        ' The connection string is set before Fill, so the rows come from the database currently
        ' named in declaration.cnn.
        CentreTableAdapter.Connection.ConnectionString = declaration.cnn
        Me.CentreTableAdapter.Fill(Me.ModelDataSet.centre)
        ' The number box is empty when no row is current, for example after a fill with no rows,
        ' so nothing is shown.
        If N_centre_TextBox.Text = "" Then

        Else
            afficher_centre(Convert.ToInt32(Me.N_centre_TextBox.Text))
        End If

        Me.ToolStripLabel1.Text = "Prêt"

        ' The search box gets focus, so typing starts filtering at once.
        Me.TextBox_rechercher.Select()
        Me.Refresh()
    End Sub
    Private Sub F_rechercher_centre_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        F_interface.WindowState = FormWindowState.Maximized
        Me.Refresh()

    End Sub
    'cette procedure copie les cellules selectionnees
    Private Sub CopierToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopierToolStripMenuItem.Click
        copy()
    End Sub
    'clic sur le Dtg
    Private Sub CentreDataGridView_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CentreDataGridView.Click
        ' The selected cells are saved at click time for the Copy menu item.
        declaration.d = CentreDataGridView.GetClipboardContent

        If N_centre_TextBox.Text <> "" Then
            afficher_centre(Convert.ToInt32(Me.N_centre_TextBox.Text))

        End If

    End Sub
    Private Sub N_centre_TextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles N_centre_TextBox.TextChanged

        ' The empty check keeps Convert.ToInt32 from receiving an empty string when the bound row
        ' clears the box.
        If N_centre_TextBox.Text <> "" Then
            afficher_centre(Convert.ToInt32(Me.N_centre_TextBox.Text))
        End If
    End Sub

    Private Sub CentreBindingSource_CurrentChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CentreBindingSource.CurrentChanged
        If N_centre_TextBox.Text <> "" Then
            afficher_centre(Convert.ToInt32(Me.N_centre_TextBox.Text))
        End If
    End Sub

    Private Sub F_rechercher_centre_Resize(sender As System.Object, e As System.EventArgs) Handles MyBase.Resize
        ' The main form is set back to maximized on load and on every resize of this form.
        F_interface.WindowState = FormWindowState.Maximized
    End Sub
End Class
