' Form for entering and saving candidates' oral or second-group marks. On load it points the table
' adapters at their databases, sets the grid columns and title from type_examen and
' mode_curriculum, fills the ModelDataSet tables, then calls afficher so that only the subject
' columns with a header text are shown. The save button writes edits to the candidat table back
' through CandidatTableAdapter, after stamping the user and UTC time. Load runs before the first
' Activated, so when mon_level is 4 the save button ends up disabled even if Load enabled it.
Partial Public Class F_orales
    Inherits System.Windows.Forms.Form

    Private Sub suivi(x As String)
    End Sub

    Private Sub copy()
        ' Repaints before copying; when d is Nothing the clipboard keeps its current content.
        Me.Refresh()
        If d IsNot Nothing Then Clipboard.SetDataObject(d)
    End Sub


    Private Sub CandidatBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CandidatBindingNavigatorSaveItem.Click
        ' Returns at once when saving is disabled, as orales_Activated does for mon_level 4.
        If Not CandidatBindingNavigatorSaveItem.Enabled Then Exit Sub
        ToolStripLabel1.Text = "Enregisrement cours..."
        ' The update runs on the UI thread, so the strip is repainted now or the status text would
        ' not show until the save ends.
        Me.ToolStripLabel1.Owner.Refresh()
        ' The login and the UTC time are set before Validate and EndEdit, so any binding on these
        ' boxes is committed with the row. The date is turned into text in the current culture's
        ' format.
        LoginTextBox.Text = user
        Date_heureTextBox.Text = Date.UtcNow

        Try
            ' Validate and EndEdit move pending grid and text box edits into
            ' ModelDataSet.candidat. Without them, Update would not see the last edited cell.
            Me.Validate()
            Me.CandidatBindingSource.EndEdit()

            Me.CandidatTableAdapter.Update(ModelDataSet.candidat)


        Catch ex As Exception
            ' On failure the message is shown and the method goes on, so the status still returns
            ' to "Prêt".
            MessageBox.Show(ex.Message, "Synemex XP.NET" + String.Format(" version {0}", My.Application.Info.Version.ToString()), MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        ToolStripLabel1.Text = "Prêt"
        Me.ToolStripLabel1.Owner.Refresh()
        suivi("VALIDER LES NUMEROS")
    End Sub

    Private Sub orales_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        ' Runs each time the form gets focus. Nothing here turns the button back on, so it stays
        ' off for level 4.
        If mon_level = 4 Then
            CandidatBindingNavigatorSaveItem.Enabled = False

        End If

    End Sub

    Private Sub F_orales_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        suivi("FERMER")
    End Sub

    Private Sub orales_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        ToolStripLabel1.Text = "Chargement en cours..."
        ' The candidat connection is set first, before any other adapter is used.
        Me.CandidatTableAdapter.Connection.ConnectionString = cnn
        ecrire_saisie(Me)

        If mode_curriculum Then
            bilan_Panel.Visible = True

        End If

        ' Case 2 switches the grid to the second-group layout: identity columns are hidden, the
        ' exam columns are shown and both totals are renamed. Any value other than 1, 2 or 3 keeps
        ' the designer layout and title.
        Select Case type_examen
            Case 1
                filtre_Panel.Visible = False
                Me.Text = "NOTES ORALES - " + nomCentre(numCentre)
            Case 2
                filtre_Panel.Visible = True
                DataGridView_ncorrection.Visible = True
                DataGridView_ninscrit.Visible = False
                DataGridView_prenom.Visible = False
                DataGridView_nom.Visible = False
                DataGridView_nele.Visible = False
                DataGridView_a.Visible = False
                DataGridView_candidature.Visible = False
                DataGridView_sexe.Visible = False
                DataGridView_jury.Visible = False
                DataGridView_Eo.Visible = True
                DataGridView_lv1.Visible = True
                DataGridView_Ep1.Visible = True
                DataGridView_Ep2.Visible = True
                DataGridView_Ef.Visible = True
                DataGridView_total1.HeaderText = "T.Grp1"
                DataGridView_total2.HeaderText = "T.Grp2"
                Ecrit.Text = "T.Grp1"
                Total.Text = "T.Grp2"
                Me.Text = "NOTES 2EME GROUPE "
            Case 3
                filtre_Panel.Visible = False
                DataGridView_matricule.Visible = True
                DataGridView_diplome.Visible = False
                Me.Text = "NOTES ORALES - " + nomCentre(numCentre)
        End Select


        Try

            Select Case _db
                Case Else
                    ' ToUpper lets "c:" match too. Any other route is treated as a machine name
                    ' and gets a UNC prefix: for example, "SRV01" gives \\SRV01\... Both adapters
                    ' always point at the same file.
                    Select Case _route.ToUpper
                        Case "C:"
                            Me.Liste_examenTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + _route + "\zalsatec silver\model\log.ana;Persist Security Info=True;Jet OLEDB:Database Password=<DATABASE_PASSWORD>"
                            Me.AutreTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + _route + "\zalsatec silver\model\log.ana;Persist Security Info=True;Jet OLEDB:Database Password=<DATABASE_PASSWORD>"
                        Case Else
                            Me.Liste_examenTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=\\" + _route + "\zalsatec silver\model\log.ana;Persist Security Info=True;Jet OLEDB:Database Password=<DATABASE_PASSWORD>"
                            Me.AutreTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=\\" + _route + "\zalsatec silver\model\log.ana;Persist Security Info=True;Jet OLEDB:Database Password=<DATABASE_PASSWORD>"
                    End Select
            End Select

            ' Each adapter gets its connection string just before its fill. liste_examen is
            ' filtered by _db, centre by nomIa(numCentre) and jury by numCentre.
            Me.Liste_examenTableAdapter.FillBy(Me.ModelDataSet.liste_examen, _db)
            Me.Entete_noteTableAdapter.Connection.ConnectionString = cnn
            Me.Entete_noteTableAdapter.Fill(Me.ModelDataSet.entete_note)
            Me.CentreTableAdapter.Connection.ConnectionString = cnn
            Me.CentreTableAdapter.FillBy1(Me.ModelDataSet.centre, nomIa(numCentre))
            Me.JuryTableAdapter.Connection.ConnectionString = cnn
            Me.JuryTableAdapter.FillBy(Me.ModelDataSet.jury, numCentre)
            Me.EtablissementTableAdapter.Connection.ConnectionString = cnn
            Me.EtablissementTableAdapter.Fill(Me.ModelDataSet.etablissement)
            ' Called only after both centre and etablissement are filled.
            suivre(Me.CentreBindingSource, Me.CentreetablissementBindingSource, "centreetablissement")
            Me.AutreTableAdapter.Fill(Me.ModelDataSet.autre)

            ' afficher reads the E16–E30 text boxes, so it runs after the fills. If any fill
            ' throws, it is skipped and the status stays at "Chargement en cours...".
            afficher()

            ToolStripLabel1.Text = "Prêt"
            Me.ToolStripLabel1.Owner.Refresh()



        Catch ex As Exception
            MessageBox.Show(ex.Message, "Synemex XP.NET" + String.Format(" version {0}", My.Application.Info.Version.ToString()), MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try
        ' With no centre, loading is disabled. The check below can turn bnt_charger back on:
        ' numCentre 0 with etape_exam 4 leaves it enabled.
        If numCentre = 0 Then
            bnt_charger.Enabled = False
            ChargementToolStripMenuItem.Enabled = False

        End If

        ' Placed after the type_examen block, so these titles override the ones set there.
        If mode_curriculum Then
            Me.Text = "Bilan"
            Ecrit.Text = "EXAMEN"
            Total.Text = "BILAN"
        End If

        ' Or evaluates both tests, which is harmless here because both are plain comparisons.
        If etape_exam = 4 Or etape_exam = 0 Then

            CandidatBindingNavigatorSaveItem.Enabled = True
            bnt_charger.Enabled = True
        End If

        choix_option.Text = "-"
        Me.Refresh()


    End Sub

    ''' <summary>
    ''' Fifteen header boxes map to slots by offset. E16 drives _2n1, t1 and column 38, and E30
    ''' drives _2n15, t15 and column 52. Comparing with Nothing also matches an empty string, so an
    ''' empty header leaves its slot as it is. Controls are only ever made visible here, never
    ''' hidden, so calling this again cannot hide a slot.
    ''' </summary>
    Private Sub afficher()
        If E16TextBox.Text <> Nothing Then
            _2n1TextBox.Visible = True
            t1TextBox.Visible = True
            DataGridViewTextBoxColumn38.Visible = True
            DataGridViewTextBoxColumn38.HeaderText = E16TextBox.Text

        End If
        If E17TextBox.Text <> Nothing Then
            _2n2TextBox.Visible = True
            t2TextBox.Visible = True
            DataGridViewTextBoxColumn39.Visible = True
            DataGridViewTextBoxColumn39.HeaderText = E17TextBox.Text

        End If
        If E18TextBox.Text <> Nothing Then
            _2n3TextBox.Visible = True
            t3TextBox.Visible = True
            DataGridViewTextBoxColumn40.Visible = True
            DataGridViewTextBoxColumn40.HeaderText = E18TextBox.Text

        End If
        If E19TextBox.Text <> Nothing Then
            _2n4TextBox.Visible = True
            t4TextBox.Visible = True
            DataGridViewTextBoxColumn41.Visible = True
            DataGridViewTextBoxColumn41.HeaderText = E19TextBox.Text

        End If
        If E20TextBox.Text <> Nothing Then
            _2n5TextBox.Visible = True
            t5TextBox.Visible = True
            DataGridViewTextBoxColumn42.Visible = True
            DataGridViewTextBoxColumn42.HeaderText = E20TextBox.Text

        End If
        If E21TextBox.Text <> Nothing Then
            _2n6TextBox.Visible = True
            t6TextBox.Visible = True
            DataGridViewTextBoxColumn43.Visible = True
            DataGridViewTextBoxColumn43.HeaderText = E21TextBox.Text

        End If
        If E22TextBox.Text <> Nothing Then
            _2n7TextBox.Visible = True
            t7TextBox.Visible = True
            DataGridViewTextBoxColumn44.Visible = True
            DataGridViewTextBoxColumn44.HeaderText = E22TextBox.Text
        End If
        If E23TextBox.Text <> Nothing Then
            _2n8TextBox.Visible = True
            t8TextBox.Visible = True
            DataGridViewTextBoxColumn45.Visible = True
            DataGridViewTextBoxColumn45.HeaderText = E23TextBox.Text

        End If
        If E24TextBox.Text <> Nothing Then
            _2n9TextBox.Visible = True
            t9TextBox.Visible = True
            DataGridViewTextBoxColumn46.Visible = True
            DataGridViewTextBoxColumn46.HeaderText = E24TextBox.Text

        End If
        If E25TextBox.Text <> Nothing Then
            _2n10TextBox.Visible = True
            t10TextBox.Visible = True
            DataGridViewTextBoxColumn47.Visible = True
            DataGridViewTextBoxColumn47.HeaderText = E25TextBox.Text
        End If
        If E26TextBox.Text <> Nothing Then
            _2n11TextBox.Visible = True
            t11TextBox.Visible = True
            DataGridViewTextBoxColumn48.Visible = True
            DataGridViewTextBoxColumn48.HeaderText = E26TextBox.Text

        End If
        If E27TextBox.Text <> Nothing Then
            _2n12TextBox.Visible = True
            t12TextBox.Visible = True
            DataGridViewTextBoxColumn49.Visible = True
            DataGridViewTextBoxColumn49.HeaderText = E27TextBox.Text

        End If
        If E28TextBox.Text <> Nothing Then
            _2n13TextBox.Visible = True
            t13TextBox.Visible = True
            DataGridViewTextBoxColumn50.Visible = True
            DataGridViewTextBoxColumn50.HeaderText = E28TextBox.Text

        End If
        If E29TextBox.Text <> Nothing Then
            _2n14TextBox.Visible = True
            t14TextBox.Visible = True
            DataGridViewTextBoxColumn51.Visible = True
            DataGridViewTextBoxColumn51.HeaderText = E29TextBox.Text

        End If
        If E30TextBox.Text <> Nothing Then
            _2n15TextBox.Visible = True
            t15TextBox.Visible = True
            DataGridViewTextBoxColumn52.Visible = True
            DataGridViewTextBoxColumn52.HeaderText = E30TextBox.Text

        End If
        Me.EcritTableAdapter.Connection.ConnectionString = cnn

        ' Only the "O" rows of ecrit are loaded. Exactly one row reveals the sixth mark set and
        ' puts the cursor in N6. Zero rows or two or more change nothing. t1TextBox is shown here
        ' even when E16 is empty.
        Me.EcritTableAdapter.FillBy(Me.ModelDataSet.ecrit, "O")
        If EcritBindingSource.Count = 1 Then
            t1TextBox.Visible = True
            E6TextBox.Visible = True
            coef6TextBox.Visible = True
            N6TextBox.Visible = True
            N6TextBox.Enabled = True
            N6TextBox.Select()
            DataGridViewTextBoxColumn27.Visible = True
            DataGridViewTextBoxColumn27.HeaderText = E6TextBox.Text
        End If


    End Sub

End Class
