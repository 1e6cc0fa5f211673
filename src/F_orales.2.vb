' Handles entry of oral marks on a candidate form. Leaving any oral mark field runs calcul, which
' recomputes all fifteen weighted marks into t1 to t15 and passes a summary line to suivi. The
' handler then checks the typed mark against a limit read from the matching E field and sends
' focus back if the mark is above it. The combo boxes reload ModelDataSet.candidat through the
' table adapters, and ToolStripLabel1 shows the status. Leaving Total2TextBox moves the binding
' navigator to the next candidate and puts focus back on the first oral mark, so entry goes one
' candidate at a time.
Imports System.Data.OleDb
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared

Partial Public Class F_orales
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Recomputes every weighted mark from the current text of the mark and coefficient boxes, not
    ''' only the field just left, so it can be called from any field's LostFocus. Oral mark _2nK
    ''' pairs with coefficient coef(15+K), so _2n1 goes with coef16 and _2n15 with coef30.
    ''' </summary>
    Private Sub calcul()

        Dim j1 As Object
        ' In VB, comparing a String with Nothing treats Nothing as the empty string, so a blank
        ' mark or blank coefficient gives 0 rather than an error.
        If coef16TextBox.Text <> Nothing And _2n1TextBox.Text <> Nothing Then
            ' Both texts are converted to Double before multiplying, using the current culture.
            ' For example, "12" and "2" give 24. Non-numeric text such as "abs" throws, and the
            ' caller's Try swallows it, so none of t1 to t15 is updated for that pass.
            j1 = _2n1TextBox.Text * coef16TextBox.Text
        Else
            j1 = 0
        End If

        Dim j2 As Object
        If coef17TextBox.Text <> Nothing And _2n2TextBox.Text <> Nothing Then
            j2 = _2n2TextBox.Text * coef17TextBox.Text
        Else
            j2 = 0
        End If

        Dim j3 As Object
        If coef18TextBox.Text <> Nothing And _2n3TextBox.Text <> Nothing Then
            j3 = _2n3TextBox.Text * coef18TextBox.Text
        Else
            j3 = 0
        End If

        Dim j4 As Object
        If coef19TextBox.Text <> Nothing And _2n4TextBox.Text <> Nothing Then
            j4 = _2n4TextBox.Text * coef19TextBox.Text
        Else
            j4 = 0
        End If

        Dim j5 As Object
        If coef20TextBox.Text <> Nothing And _2n5TextBox.Text <> Nothing Then
            j5 = _2n5TextBox.Text * coef20TextBox.Text
        Else
            j5 = 0
        End If

        Dim j6 As Object
        If coef21TextBox.Text <> Nothing And _2n6TextBox.Text <> Nothing Then
            j6 = _2n6TextBox.Text * coef21TextBox.Text
        Else
            j6 = 0
        End If

        Dim j7 As Object
        If coef22TextBox.Text <> Nothing And _2n7TextBox.Text <> Nothing Then
            j7 = _2n7TextBox.Text * coef22TextBox.Text
        Else
            j7 = 0
        End If

        Dim j8 As Object
        If coef23TextBox.Text <> Nothing And _2n8TextBox.Text <> Nothing Then
            j8 = _2n8TextBox.Text * coef23TextBox.Text
        Else
            j8 = 0
        End If

        Dim j9 As Object
        If coef24TextBox.Text <> Nothing And _2n9TextBox.Text <> Nothing Then
            j9 = _2n9TextBox.Text * coef24TextBox.Text
        Else
            j9 = 0
        End If

        Dim j10 As Object
        If coef25TextBox.Text <> Nothing And _2n10TextBox.Text <> Nothing Then
            j10 = _2n10TextBox.Text * coef25TextBox.Text
        Else
            j10 = 0
        End If

        Dim j11 As Object
        If coef26TextBox.Text <> Nothing And _2n11TextBox.Text <> Nothing Then
            j11 = _2n11TextBox.Text * coef26TextBox.Text
        Else
            j11 = 0
        End If

        Dim j12 As Object
        If coef27TextBox.Text <> Nothing And _2n12TextBox.Text <> Nothing Then
            j12 = _2n12TextBox.Text * coef27TextBox.Text
        Else
            j12 = 0
        End If

        Dim j13 As Object
        If coef28TextBox.Text <> Nothing And _2n13TextBox.Text <> Nothing Then
            j13 = _2n13TextBox.Text * coef28TextBox.Text
        Else
            j13 = 0
        End If

        Dim j14 As Object
        If coef29TextBox.Text <> Nothing And _2n14TextBox.Text <> Nothing Then
            j14 = _2n14TextBox.Text * coef29TextBox.Text
        Else
            j14 = 0
        End If

        Dim j15 As Object
        If coef30TextBox.Text <> Nothing And _2n15TextBox.Text <> Nothing Then
            j15 = _2n15TextBox.Text * coef30TextBox.Text
        Else
            j15 = 0
        End If

        ' The same rule applied to N1 to N15 with coef1 to coef15 produces a1 to a15.
        Dim a1 As Object
        If coef1TextBox.Text <> Nothing And N1TextBox.Text <> Nothing Then
            a1 = N1TextBox.Text * coef1TextBox.Text
        Else
            a1 = 0
        End If

        Dim a2 As Object
        If coef2TextBox.Text <> Nothing And N2TextBox.Text <> Nothing Then
            a2 = N2TextBox.Text * coef2TextBox.Text
        Else
            a2 = 0
        End If

        Dim a3 As Object
        If coef3TextBox.Text <> Nothing And N3TextBox.Text <> Nothing Then
            a3 = N3TextBox.Text * coef3TextBox.Text
        Else
            a3 = 0
        End If

        Dim a4 As Object
        If coef4TextBox.Text <> Nothing And N4TextBox.Text <> Nothing Then
            a4 = N4TextBox.Text * coef4TextBox.Text
        Else
            a4 = 0
        End If

        Dim a5 As Object
        If coef5TextBox.Text <> Nothing And N5TextBox.Text <> Nothing Then
            a5 = N5TextBox.Text * coef5TextBox.Text
        Else
            a5 = 0
        End If

        Dim a6 As Object
        If coef6TextBox.Text <> Nothing And N6TextBox.Text <> Nothing Then
            a6 = N6TextBox.Text * coef6TextBox.Text
        Else
            a6 = 0
        End If

        Dim a7 As Object
        If coef7TextBox.Text <> Nothing And N7TextBox.Text <> Nothing Then
            a7 = N7TextBox.Text * coef7TextBox.Text
        Else
            a7 = 0
        End If

        Dim a8 As Object
        If coef8TextBox.Text <> Nothing And N8TextBox.Text <> Nothing Then
            a8 = N8TextBox.Text * coef8TextBox.Text
        Else
            a8 = 0
        End If

        Dim a9 As Object
        If coef9TextBox.Text <> Nothing And N9TextBox.Text <> Nothing Then
            a9 = N9TextBox.Text * coef9TextBox.Text
        Else
            a9 = 0
        End If

        Dim a10 As Object
        If coef10TextBox.Text <> Nothing And N10TextBox.Text <> Nothing Then
            a10 = N10TextBox.Text * coef10TextBox.Text
        Else
            a10 = 0
        End If

        Dim a11 As Object
        If coef11TextBox.Text <> Nothing And N11TextBox.Text <> Nothing Then
            a11 = N11TextBox.Text * coef11TextBox.Text
        Else
            a11 = 0
        End If

        Dim a12 As Object
        If coef12TextBox.Text <> Nothing And N12TextBox.Text <> Nothing Then
            a12 = N12TextBox.Text * coef12TextBox.Text
        Else
            a12 = 0
        End If

        Dim a13 As Object
        If coef13TextBox.Text <> Nothing And N13TextBox.Text <> Nothing Then
            a13 = N13TextBox.Text * coef13TextBox.Text
        Else
            a13 = 0
        End If

        Dim a14 As Object
        If coef14TextBox.Text <> Nothing And N14TextBox.Text <> Nothing Then
            a14 = N14TextBox.Text * coef14TextBox.Text
        Else
            a14 = 0
        End If

        Dim a15 As Object
        If coef15TextBox.Text <> Nothing And N15TextBox.Text <> Nothing Then
            a15 = N15TextBox.Text * coef15TextBox.Text
        Else
            a15 = 0
        End If

        ' Assigning the Double to Text converts it back to a string, so 24 shows as "24" and a
        ' blank pair shows as "0".
        t1TextBox.Text = j1
        t2TextBox.Text = j2
        t3TextBox.Text = j3
        t4TextBox.Text = j4
        t5TextBox.Text = j5
        t6TextBox.Text = j6
        t7TextBox.Text = j7
        t8TextBox.Text = j8
        t9TextBox.Text = j9
        t10TextBox.Text = j10
        t11TextBox.Text = j11
        t12TextBox.Text = j12
        t13TextBox.Text = j13
        t14TextBox.Text = j14
        t15TextBox.Text = j15
        ' The summary string is n_Label, then "-", then the fifteen weighted values each followed
        ' by "/", then moyEtape_TextBox. For example, it starts "NOTES ORALES : 12-24/0/…".
        suivi("NOTES ORALES : " + n_Label.Text + "-" + t1TextBox.Text + "/" + t2TextBox.Text + "/" + t3TextBox.Text + "/" + t4TextBox.Text + "/" + t5TextBox.Text + "/" + t6TextBox.Text + "/" + t7TextBox.Text + "/" + t8TextBox.Text + "/" + t9TextBox.Text + "/" + t10TextBox.Text + "/" + t11TextBox.Text + "/" + t12TextBox.Text + "/" + t13TextBox.Text + "/" + t14TextBox.Text + "/" + t15TextBox.Text + "/" + moyEtape_TextBox.Text)
    End Sub
    Private Sub Total2TextBox_KeyDown(sender As Object, e As KeyEventArgs) Handles Total2TextBox.KeyDown
        ' Either Escape or Enter in the last total moves on to the next candidate (LostFocus), and
        ' entry restarts at the first oral mark.
        If e.KeyCode = Keys.Escape Or e.KeyCode = Keys.Enter Then
            ' Moving focus to _2n1TextBox takes it away from Total2TextBox, which fires
            ' Total2TextBox_LostFocus below.
            _2n1TextBox.Select()
        End If
    End Sub

    ''' <summary>
    ''' The menu items forward to the navigator buttons with PerformClick, so the menu and the
    ''' toolbar run the same save and move logic.
    ''' </summary>
    Private Sub EnregistrerToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles EnregistrerToolStripMenuItem.Click
        CandidatBindingNavigatorSaveItem.PerformClick()
    End Sub

    Private Sub SuivantToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SuivantToolStripMenuItem.Click
        BindingNavigatorMoveNextItem.PerformClick()
    End Sub

    Private Sub PrécédentToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PrécédentToolStripMenuItem.Click
        BindingNavigatorMovePreviousItem.PerformClick()
    End Sub

    ''' <summary>
    ''' Runs on any loss of focus, not only after Enter or Escape. Clicking anywhere else also
    ''' advances to the next candidate.
    ''' </summary>
    Private Sub Total2TextBox_LostFocus(sender As Object, e As EventArgs) Handles Total2TextBox.LostFocus
        BindingNavigatorMoveNextItem.PerformClick()
        ' Focus goes to the panel first and then to the first oral mark, so a new entry pass
        ' starts on the record just reached.
        oral_Panel.Select()
        _2n1TextBox.Select()
    End Sub

    ''' <summary>
    ''' DropDownClosed fires even when the selection did not change, so closing the list always
    ''' reloads the data.
    ''' </summary>
    Private Sub CentreComboBox_DropDownClosed(sender As Object, e As EventArgs) Handles CentreComboBox.DropDownClosed
        ToolStripLabel1.Text = "Chargement en cours..."
        ' Repainting the strip makes the loading text visible before the fills below block the UI
        ' thread.
        ToolStripLabel1.Owner.Refresh()
        Try
            ' numCentre is set before the fills and stays set even if a fill then throws.
            numCentre = CentreComboBox.SelectedValue
            EtablissementTableAdapter.Fill(ModelDataSet.etablissement)
            JuryTableAdapter.Fill(ModelDataSet.jury)

            ' Only the candidates whose centre matches numCentre are loaded. The etablissement and
            ' jury tables are refilled first on every reload.
            CandidatTableAdapter.FillBy(ModelDataSet.candidat, numCentre)
            ToolStripLabel1.Text = "Prêt"
            ' An empty result replaces "Prêt" with a no-record message, so the label tells the
            ' user why the form is blank.
            If CandidatBindingSource.Count < 1 Then
                ToolStripLabel1.Text = "Pas d'enregistrement..."
            End If

            ToolStripLabel1.Owner.Refresh()
        Catch ex As Exception
            ' An error shows its message in a box titled with the application version. The status
            ' label keeps "Chargement en cours..." because the catch does not reset it.
            MessageBox.Show(ex.Message, "Synemex XP.NET" + String.Format(" version {0}", My.Application.Info.Version.ToString), MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Reloads candidates through FillBy3, filtered by ComboBox1's selected value. Unlike the
    ''' centre combo, it neither refills etablissement and jury nor changes numCentre.
    ''' </summary>
    Private Sub ComboBox1_DropDownClosed(sender As Object, e As EventArgs) Handles ComboBox1.DropDownClosed
        ToolStripLabel1.Text = "Chargement en cours..."
        ToolStripLabel1.Owner.Refresh()
        Try

            CandidatTableAdapter.FillBy3(ModelDataSet.candidat, ComboBox1.SelectedValue)
            ToolStripLabel1.Text = "Prêt"
            If CandidatBindingSource.Count < 1 Then
                ToolStripLabel1.Text = "Pas d'enregistrement..."
            End If

            ToolStripLabel1.Owner.Refresh()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Synemex XP.NET" + String.Format(" version {0}", My.Application.Info.Version.ToString), MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Recalculates first, so t1 is updated with the new mark even when the check below then
    ''' rejects it.
    ''' </summary>
    Private Sub _2n1TextBox_LostFocus(sender As Object, e As EventArgs) Handles _2n1TextBox.LostFocus
        Try
            calcul()
            ' The limit is the last three characters of E16TextBox converted to Double. For
            ' example, text ending in "020" gives 20.
            Dim note As Double = Microsoft.VisualBasic.Right(E16TextBox.Text, 3)
            ' The string is compared numerically with the Double. With a limit of 20, typing "25"
            ' sends focus back to this field until the mark is 20 or less. An empty mark cannot be
            ' converted and throws, and the empty Catch ignores it, so the field can be left
            ' blank.
            If _2n1TextBox.Text > note Then
                _2n1TextBox.Select()
            End If
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Same pattern as the _2n1 handler, with E17 as the limit. Each later handler shifts both
    ''' boxes by one, up to _2n14 with E29.
    ''' </summary>
    Private Sub _2n2TextBox_LostFocus(sender As Object, e As EventArgs) Handles _2n2TextBox.LostFocus
        Try
            calcul()
            Dim note As Double = Microsoft.VisualBasic.Right(E17TextBox.Text, 3)
            If _2n2TextBox.Text > note Then
                _2n2TextBox.Select()
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub _2n3TextBox_LostFocus(sender As Object, e As EventArgs) Handles _2n3TextBox.LostFocus
        Try
            calcul()
            Dim note As Double = Microsoft.VisualBasic.Right(E18TextBox.Text, 3)
            If _2n3TextBox.Text > note Then
                _2n3TextBox.Select()
            End If
        Catch ex As Exception

        End Try

    End Sub

    Private Sub _2n4TextBox_LostFocus(sender As Object, e As EventArgs) Handles _2n4TextBox.LostFocus
        Try
            calcul()
            Dim note As Double = Microsoft.VisualBasic.Right(E19TextBox.Text, 3)
            If _2n4TextBox.Text > note Then
                _2n4TextBox.Select()
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub _2n5TextBox_LostFocus(sender As Object, e As EventArgs) Handles _2n5TextBox.LostFocus
        Try
            calcul()
            Dim note As Double = Microsoft.VisualBasic.Right(E20TextBox.Text, 3)
            If _2n5TextBox.Text > note Then
                _2n5TextBox.Select()
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub _2n6TextBox_LostFocus(sender As Object, e As EventArgs) Handles _2n6TextBox.LostFocus
        Try
            calcul()
            Dim note As Double = Microsoft.VisualBasic.Right(E21TextBox.Text, 3)
            If _2n6TextBox.Text > note Then
                _2n6TextBox.Select()
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub _2n7TextBox_LostFocus(sender As Object, e As EventArgs) Handles _2n7TextBox.LostFocus
        Try
            calcul()
            Dim note As Double = Microsoft.VisualBasic.Right(E22TextBox.Text, 3)
            If _2n7TextBox.Text > note Then
                _2n7TextBox.Select()
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub _2n8TextBox_LostFocus(sender As Object, e As EventArgs) Handles _2n8TextBox.LostFocus
        Try
            calcul()
            Dim note As Double = Microsoft.VisualBasic.Right(E23TextBox.Text, 3)
            If _2n8TextBox.Text > note Then
                _2n8TextBox.Select()
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub _2n9TextBox_LostFocus(sender As Object, e As EventArgs) Handles _2n9TextBox.LostFocus
        Try
            calcul()
            Dim note As Double = Microsoft.VisualBasic.Right(E24TextBox.Text, 3)
            If _2n9TextBox.Text > note Then
                _2n9TextBox.Select()
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub _2n10TextBox_LostFocus(sender As Object, e As EventArgs) Handles _2n10TextBox.LostFocus
        Try
            calcul()
            Dim note As Double = Microsoft.VisualBasic.Right(E25TextBox.Text, 3)
            If _2n10TextBox.Text > note Then
                _2n10TextBox.Select()
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub _2n11TextBox_LostFocus(sender As Object, e As EventArgs) Handles _2n11TextBox.LostFocus
        Try
            calcul()
            Dim note As Double = Microsoft.VisualBasic.Right(E26TextBox.Text, 3)
            If _2n11TextBox.Text > note Then
                _2n11TextBox.Select()
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub _2n12TextBox_LostFocus(sender As Object, e As EventArgs) Handles _2n12TextBox.LostFocus
        Try
            calcul()
            Dim note As Double = Microsoft.VisualBasic.Right(E27TextBox.Text, 3)
            If _2n12TextBox.Text > note Then
                _2n12TextBox.Select()
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub _2n13TextBox_LostFocus(sender As Object, e As EventArgs) Handles _2n13TextBox.LostFocus
        Try
            calcul()
            Dim note As Double = Microsoft.VisualBasic.Right(E28TextBox.Text, 3)
            If _2n13TextBox.Text > note Then
                _2n13TextBox.Select()
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub _2n14TextBox_LostFocus(sender As Object, e As EventArgs) Handles _2n14TextBox.LostFocus
        Try
            calcul()
            Dim note As Double = Microsoft.VisualBasic.Right(E29TextBox.Text, 3)
            If _2n14TextBox.Text > note Then
                _2n14TextBox.Select()
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' The order is reversed here: the limit check runs before calcul. If the check throws, for
    ''' example because the mark or E30 is blank or non-numeric, calcul is skipped for this exit.
    ''' </summary>
    Private Sub _2n15TextBox_LostFocus(sender As Object, e As EventArgs) Handles _2n15TextBox.LostFocus
        Try
            Dim note As Double = Microsoft.VisualBasic.Right(E30TextBox.Text, 3)
            If _2n15TextBox.Text > note Then
                _2n15TextBox.Select()
            End If
            ' calcul runs even when the mark is above the limit, right after focus has been sent
            ' back.
            calcul()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' This handler has no Handles clause, so it runs only if it is attached to an event at run
    ''' time. When it runs, it clears the lookup box and resets the status to "Prêt".
    ''' </summary>
    Private Sub nom_numero_LostFocus(sender As Object, e As EventArgs)
        nom_numero.Text = Nothing
        ToolStripLabel1.Text = "Prêt"
        ToolStripLabel1.Owner.Refresh()
    End Sub

    ''' <summary>
    ''' Forwards to bnt_charger, so the menu item runs the same loading as that button.
    ''' </summary>
    Private Sub ChargementToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ChargementToolStripMenuItem.Click
        bnt_charger.PerformClick()
    End Sub

End Class
