' Runs the candidate entry form's name search, subject option lists and field defaults. Typing in
' the name boxes filters CandidatBindingSource by name prefix, and the close picture clears that
' filter. combo_avant and combo_apres rebuild the four subject lists from the option chosen in
' EoComboBox while keeping what each box already showed. recuperer copies key entries into form
' fields and restaurer writes them back, so recuperer must run first for anything to be restored.
' valider_ajout and the first-name focus handler fill defaults keyed on declaration.type_examen
' (1, 2 or 3), and create an order number only when none exists.
Imports System.Drawing.Imaging
Imports CrystalDecisions
Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports.Engine
Imports System.Drawing.Printing
Imports System.Data.SqlClient
Imports System.Security.Policy
Partial Public Class F_candidats
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Pressing Enter in the surname box runs chercher; other keys have no effect here.
    ''' </summary>
    Private Sub mon_nom_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles mon_nom.KeyDown
        If e.KeyCode = Keys.Enter Then
            chercher()
            Exit Sub
        End If

    End Sub

    ''' <summary>
    ''' When the establishment box loses focus, its text is mirrored into xetablissement. The
    ''' establishment status then goes to the control used by the current exam type: the simple-exam
    ''' box for type 1 and the jury label for type 2. Type 3 copies nothing. An empty status leaves
    ''' the target unchanged, because comparing a String with Nothing treats Nothing as "".
    ''' </summary>
    Private Sub N_etablissementComboBox_LostFocus(sender As Object, e As EventArgs) Handles N_etablissementComboBox.LostFocus
        xetablissement.Text = N_etablissementComboBox.Text

        Select Case Zalsatec.Net.declaration.type_examen
            Case 1
                If statut_etab.Text <> Nothing Then AutreComboBox_simple.Text = statut_etab.Text

            Case 2
                If statut_etab.Text <> Nothing Then Autre_jury_Label.Text = statut_etab.Text

            Case 3

        End Select
    End Sub


    ''' <summary>
    ''' Closes the search panel and drops the name filter so the grid lists every candidate again,
    ''' then resets the status label.
    ''' </summary>
    Private Sub PictureBox3_Click(sender As Object, e As EventArgs) Handles PictureBox3.Click
        Panel_rechercher.Visible = False
        Me.CandidatBindingSource.RemoveFilter()
        Me.ToolStripLabel1.Text = "Prêt"
        Me.Refresh()
    End Sub


    ''' <summary>
    ''' Both name handlers rebuild the whole filter from both boxes, so editing either box keeps the
    ''' other criterion. Each criterion is a prefix match: first name "Jo" with an empty surname
    ''' gives "prenom like 'Jo%' and nom like '%'", which matches every surname. Each input passes
    ''' through echapper_filtre before it is placed inside the quotes, and verrou_age runs after
    ''' every filter change.
    ''' </summary>
    Private Sub mon_prenom_TextChanged(sender As Object, e As EventArgs) Handles mon_prenom.TextChanged
        CandidatBindingSource.Filter = "prenom like '" & echapper_filtre(Me.mon_prenom.Text) & "%'" & " and " & "nom like '" & echapper_filtre(Me.mon_nom.Text) & "%'"
        verrou_age()
    End Sub
    ''' <summary>
    ''' Builds the same filter as the first-name handler, so the result does not depend on which box
    ''' was edited last.
    ''' </summary>
    Private Sub mon_nom_TextChanged(sender As Object, e As EventArgs) Handles mon_nom.TextChanged
        CandidatBindingSource.Filter = "prenom like '" & echapper_filtre(Me.mon_prenom.Text) & "%'" & " and " & "nom like '" & echapper_filtre(Me.mon_nom.Text) & "%'"
        verrou_age()
    End Sub

    ''' <summary>
    ''' Rebuilds the four subject lists from the option in EoComboBox: MODERNE-LV2, MODERNE-SP,
    ''' TECHNIQUE, CLASSIQUE A1, CLASSIQUE A2 or FRANCO-ARABE. Any other option, including an empty
    ''' one, leaves all four lists empty. The blank "" item added at the end of most lists lets the
    ''' user clear a choice.
    ''' </summary>
    Private Sub combo_avant()
        ' === 1. Sauvegarde ET effacement des valeurs précédentes ===
        Dim lv1_text_actuel = Lv1ComboBox.Text
        ' Texts are read before the lists are cleared, because clearing the items can reset the
        ' displayed choice.
        Dim ep1_text_actuel = ep1ComboBox.Text
        Dim ep2_text_actuel = Ep2ComboBox.Text
        Dim ef_text_actuel = EfComboBox.Text

        ' Supprimer toutes les valeurs existantes dans les ComboBox
        Lv1ComboBox.Items.Clear()
        ep1ComboBox.Items.Clear()
        Ep2ComboBox.Items.Clear()
        EfComboBox.Items.Clear()


        ' === 2. Ajout des langues optionnelles ===
        Select Case EoComboBox.Text

            Case "MODERNE-LV2"
                Lv1ComboBox.Items.Add("ANGLAIS")
                Lv1ComboBox.Items.Add("ALLEMAND")

                ep1ComboBox.Items.Add("RUSSE")
                ep1ComboBox.Items.Add("ARABE")
                ep1ComboBox.Items.Add("ESPAGNOL")
                ep1ComboBox.Items.Add("PORTUGAIS")
                ep1ComboBox.Items.Add("ITALIEN")

                Ep2ComboBox.Items.Add("")

                EfComboBox.Items.Add("DESSIN")
                EfComboBox.Items.Add("MUSIQUE")
                EfComboBox.Items.Add("ECO-FAM")
                EfComboBox.Items.Add("")

            Case "MODERNE-SP"
                Lv1ComboBox.Items.Add("ANGLAIS")
                Lv1ComboBox.Items.Add("ALLEMAND")

                ep1ComboBox.Items.Add("S.PHYSIQUE")

                Ep2ComboBox.Items.Add("")

                EfComboBox.Items.Add("DESSIN")
                EfComboBox.Items.Add("MUSIQUE")
                EfComboBox.Items.Add("ECO-FAM")
                EfComboBox.Items.Add("")

            ' In this option the second list holds the technical subjects, and the last list adds
            ' the languages offered as electives elsewhere.
            Case "TECHNIQUE"
                Lv1ComboBox.Items.Add("ANGLAIS")
                Lv1ComboBox.Items.Add("ALLEMAND")

                ep1ComboBox.Items.Add("S.PHYSIQUE")

                Ep2ComboBox.Items.Add("TECHNOLOGIE")
                Ep2ComboBox.Items.Add("ECO-FAM")
                Ep2ComboBox.Items.Add("INT.ECONOMIE")
                Ep2ComboBox.Items.Add("")

                EfComboBox.Items.Add("DESSIN")
                EfComboBox.Items.Add("MUSIQUE")
                EfComboBox.Items.Add("RUSSE")
                EfComboBox.Items.Add("ARABE")
                EfComboBox.Items.Add("ESPAGNOL")
                EfComboBox.Items.Add("PORTUGAIS")
                EfComboBox.Items.Add("ITALIEN")
                EfComboBox.Items.Add("")

            Case "CLASSIQUE A1"
                Lv1ComboBox.Items.Add("ANGLAIS")

                ep1ComboBox.Items.Add("LATIN")

                Ep2ComboBox.Items.Add("GREC")
                Ep2ComboBox.Items.Add("")

                EfComboBox.Items.Add("DESSIN")
                EfComboBox.Items.Add("MUSIQUE")
                EfComboBox.Items.Add("ECO-FAM")
                EfComboBox.Items.Add("")

            Case "CLASSIQUE A2"
                Lv1ComboBox.Items.Add("ANGLAIS")

                ep1ComboBox.Items.Add("LATIN")
                ep1ComboBox.Items.Add("ARABE")

                Ep2ComboBox.Items.Add("ALLEMAND")
                Ep2ComboBox.Items.Add("RUSSE")
                Ep2ComboBox.Items.Add("ESPAGNOL")
                Ep2ComboBox.Items.Add("PORTUGAIS")
                Ep2ComboBox.Items.Add("ITALIEN")
                Ep2ComboBox.Items.Add("")

                EfComboBox.Items.Add("DESSIN")
                EfComboBox.Items.Add("MUSIQUE")
                EfComboBox.Items.Add("ECO-FAM")
                EfComboBox.Items.Add("")

            Case "FRANCO-ARABE"
                Lv1ComboBox.Items.Add("ARABE")

                ep1ComboBox.Items.Add("FRANCAIS")

                Ep2ComboBox.Items.Add("")

                EfComboBox.Items.Add("ED. CIVIQUE")
                EfComboBox.Items.Add("ANGLAIS")
                EfComboBox.Items.Add("")

        End Select

        ' === 3. Restauration des valeurs précédentes (chacune indépendante) ===
        If lv1_text_actuel <> "" Then Lv1ComboBox.Text = lv1_text_actuel
        ' Each box gets its old text back through Text rather than by matching an item. A choice
        ' therefore carries over a change of option even when the new list lacks it. An empty old
        ' text leaves the box as cleared.
        If ep1_text_actuel <> "" Then ep1ComboBox.Text = ep1_text_actuel
        If ep2_text_actuel <> "" Then Ep2ComboBox.Text = ep2_text_actuel
        If ef_text_actuel <> "" Then EfComboBox.Text = ef_text_actuel

    End Sub
    ''' <summary>
    ''' Does the same rebuild as combo_avant for a different set of options. MODERNE replaces the
    ''' two MODERNE variants, and the classical options offer paired subjects such as "LATIN +
    ''' ALLEMAND". Unknown options again leave all four lists empty.
    ''' </summary>
    Private Sub combo_apres()
        ' === 1. Sauvegarde ET effacement des valeurs précédentes ===
        Dim lv1_text_actuel = Lv1ComboBox.Text
        Dim ep1_text_actuel = ep1ComboBox.Text
        Dim ep2_text_actuel = Ep2ComboBox.Text
        Dim ef_text_actuel = EfComboBox.Text

        ' Supprimer toutes les valeurs existantes dans les ComboBox
        Lv1ComboBox.Items.Clear()
        ep1ComboBox.Items.Clear()
        Ep2ComboBox.Items.Clear()
        EfComboBox.Items.Clear()

        ' === 2. Ajout des langues optionnelles ===
        Select Case EoComboBox.Text

            Case "MODERNE"
                Lv1ComboBox.Items.Add("ANGLAIS")

                ep1ComboBox.Items.Add("S.PHYSIQUE")
                ep1ComboBox.Items.Add("RUSSE")
                ep1ComboBox.Items.Add("ALLEMAND")
                ep1ComboBox.Items.Add("ARABE")
                ep1ComboBox.Items.Add("ESPAGNOL")
                ep1ComboBox.Items.Add("PORTUGAIS")
                ep1ComboBox.Items.Add("ITALIEN")

                Ep2ComboBox.Items.Add("ALLEMAND")
                Ep2ComboBox.Items.Add("RUSSE")
                Ep2ComboBox.Items.Add("ARABE")
                Ep2ComboBox.Items.Add("ESPAGNOL")
                Ep2ComboBox.Items.Add("PORTUGAIS")
                Ep2ComboBox.Items.Add("ITALIEN")
                Ep2ComboBox.Items.Add("")

                EfComboBox.Items.Add("DESSIN")
                EfComboBox.Items.Add("MUSIQUE")
                EfComboBox.Items.Add("ECO-FAM")
                EfComboBox.Items.Add("")

            ' Unlike combo_avant's TECHNIQUE case, the last list here also repeats the three
            ' technical subjects of the second list.
            Case "TECHNIQUE"
                Lv1ComboBox.Items.Add("ANGLAIS")

                ep1ComboBox.Items.Add("S.PHYSIQUE")

                Ep2ComboBox.Items.Add("TECHNOLOGIE")
                Ep2ComboBox.Items.Add("ECO-FAM")
                Ep2ComboBox.Items.Add("INT.ECONOMIE")
                Ep2ComboBox.Items.Add("")

                EfComboBox.Items.Add("DESSIN")
                EfComboBox.Items.Add("MUSIQUE")
                EfComboBox.Items.Add("RUSSE")
                EfComboBox.Items.Add("ARABE")
                EfComboBox.Items.Add("ESPAGNOL")
                EfComboBox.Items.Add("PORTUGAIS")
                EfComboBox.Items.Add("ITALIEN")
                EfComboBox.Items.Add("TECHNOLOGIE")
                EfComboBox.Items.Add("ECO-FAM")
                EfComboBox.Items.Add("INT.ECONOMIE")
                EfComboBox.Items.Add("")

            Case "CLASSIQUE A1"
                Lv1ComboBox.Items.Add("ANGLAIS")

                ep1ComboBox.Items.Add("LATIN + GREC")
                ep1ComboBox.Items.Add("S.PHYSIQUE")

                Ep2ComboBox.Items.Add("LATIN + GREC")
                Ep2ComboBox.Items.Add("")

                EfComboBox.Items.Add("DESSIN")
                EfComboBox.Items.Add("MUSIQUE")
                EfComboBox.Items.Add("ECO-FAM")
                EfComboBox.Items.Add("")


            ' The first two lists offer the same Latin and Arabic pairs in a slightly different
            ' order. Only the first adds S.PHYSIQUE, and only the second ends with a blank item.
            Case "CLASSIQUE A2"
                Lv1ComboBox.Items.Add("ANGLAIS")

                ep1ComboBox.Items.Add("LATIN + ALLEMAND")
                ep1ComboBox.Items.Add("LATIN + ARABE")
                ep1ComboBox.Items.Add("LATIN + RUSSE")
                ep1ComboBox.Items.Add("LATIN + ESPAGNOL")
                ep1ComboBox.Items.Add("LATIN + PORTUGAIS")
                ep1ComboBox.Items.Add("LATIN + ITALIEN")

                ep1ComboBox.Items.Add("ARABE + ALLEMAND")
                ep1ComboBox.Items.Add("ARABE + RUSSE")
                ep1ComboBox.Items.Add("ARABE + ESPAGNOL")
                ep1ComboBox.Items.Add("ARABE + PORTUGAIS")
                ep1ComboBox.Items.Add("ARABE + ITALIEN")
                ep1ComboBox.Items.Add("S.PHYSIQUE")

                Ep2ComboBox.Items.Add("LATIN + ARABE")
                Ep2ComboBox.Items.Add("LATIN + ALLEMAND")
                Ep2ComboBox.Items.Add("LATIN + RUSSE")
                Ep2ComboBox.Items.Add("LATIN + ESPAGNOL")
                Ep2ComboBox.Items.Add("LATIN + PORTUGAIS")
                Ep2ComboBox.Items.Add("LATIN + ITALIEN")

                Ep2ComboBox.Items.Add("ARABE + ALLEMAND")
                Ep2ComboBox.Items.Add("ARABE + RUSSE")
                Ep2ComboBox.Items.Add("ARABE + ESPAGNOL")
                Ep2ComboBox.Items.Add("ARABE + PORTUGAIS")
                Ep2ComboBox.Items.Add("ARABE + ITALIEN")
                Ep2ComboBox.Items.Add("")

                EfComboBox.Items.Add("DESSIN")
                EfComboBox.Items.Add("MUSIQUE")
                EfComboBox.Items.Add("ECO-FAM")
                EfComboBox.Items.Add("")


            Case "FRANCO-ARABE"
                Lv1ComboBox.Items.Add("FRANCAIS")

                ep1ComboBox.Items.Add("ARABE")
                ep1ComboBox.Items.Add("S.PHYSIQUE")

                Ep2ComboBox.Items.Add("ARABE")
                Ep2ComboBox.Items.Add("")

                EfComboBox.Items.Add("ED. CIVIQUE")
                EfComboBox.Items.Add("ANGLAIS")
                EfComboBox.Items.Add("")

        End Select

        ' === 3. Restauration des valeurs précédentes (chacune indépendante) ===
        If lv1_text_actuel <> "" Then Lv1ComboBox.Text = lv1_text_actuel
        ' Each box is restored on its own, exactly as in combo_avant.
        If ep1_text_actuel <> "" Then ep1ComboBox.Text = ep1_text_actuel
        If ep2_text_actuel <> "" Then Ep2ComboBox.Text = ep2_text_actuel
        If ef_text_actuel <> "" Then EfComboBox.Text = ef_text_actuel

    End Sub

    ''' <summary>
    ''' Moves focus to the registration number when that box is editable, otherwise to the first
    ''' name. The prof and simple variants below do the same.
    ''' </summary>
    Private Sub LocaliteTextBox_jury_LostFocus(sender As Object, e As EventArgs)
        If N_inscritTextBox.Enabled Then
            N_inscritTextBox.Select()
        Else
            PrenomTextBox.Select()
        End If

    End Sub

    Private Sub LocaliteTextBox_prof_LostFocus(sender As Object, e As EventArgs)
        If N_inscritTextBox.Enabled Then
            N_inscritTextBox.Select()
        Else
            PrenomTextBox.Select()
        End If
    End Sub


    Private Sub LocaliteTextBox_simple_LostFocus(sender As Object, e As EventArgs)
        If N_inscritTextBox.Enabled Then
            N_inscritTextBox.Select()
        Else
            PrenomTextBox.Select()
        End If
    End Sub
    ''' <summary>
    ''' Copies the current key entries into form fields so restaurer can put them back on the next
    ''' record. A box with empty text is skipped, so its field keeps the value saved from an earlier
    ''' candidate.
    ''' </summary>
    Private Sub recuperer()
        If recup_Ncentre.Text <> Nothing Then Scentre = recup_Ncentre.Text
        If NomTextBox.Text <> Nothing Then Snom = NomTextBox.Text
        If LieuTextBox.Text <> Nothing Then Slien = LieuTextBox.Text
        ' The test is on the displayed text, but the value saved is SelectedValue, which restaurer
        ' assigns back the same way.
        If N_etablissementComboBox.Text <> Nothing Then Sn_etablissement = N_etablissementComboBox.SelectedValue

        If SexeComboBox.Text <> Nothing Then Ssexe = SexeComboBox.Text
        ' The locality is always taken from the declared centre, whatever the form shows.
        Slocalite = declaration.nomIden(declaration.numCentre)

        ' Only type 1 saves the candidature and only type 3 saves the diploma option. Type 2 saves
        ' nothing extra.
        Select Case Zalsatec.Net.declaration.type_examen
            Case 1
                If CandidatureComboBox.Text <> Nothing Then Scandidature = CandidatureComboBox.Text
            Case 2

            Case 3
                If opDiplomeComboBox.Text <> Nothing Then Sautre = opDiplomeComboBox.Text
        End Select

    End Sub

    ''' <summary>
    ''' Writes back what recuperer saved and fills per-type defaults: APTE, PRESENT(E) and the
    ''' centre's locality. If any step throws, for instance CInt on a non-numeric Scentre, the empty
    ''' Catch skips every later step, including the login and the timestamp.
    ''' </summary>
    Private Sub restaurer()
        Try
            ' The centre saved from recup_Ncentre's text is applied as CentreComboBox's
            ' SelectedValue, as the number the list holds.
            If (Scentre <> Nothing) Then CentreComboBox.SelectedValue = CInt(Scentre)
            If (Snom <> Nothing) Then NomTextBox.Text = Snom
            If (Slien <> Nothing) Then LieuTextBox.Text = Slien
            ' Sex is saved from Text and restored as SelectedItem, so it takes effect only when
            ' the saved text equals an item in the list.
            If (Ssexe <> Nothing) Then SexeComboBox.SelectedItem = Ssexe
            If (Sn_etablissement <> Nothing) Then N_etablissementComboBox.SelectedValue = Sn_etablissement

            Select Case Zalsatec.Net.declaration.type_examen
                Case 1
                    ' Scandidature was saved from the box's text and is assigned here as
                    ' SelectedValue, so it selects only an item whose value equals that text.
                    If (Scandidature <> Nothing) Then CandidatureComboBox.SelectedValue = Scandidature
                    EpsComboBox.SelectedItem = "APTE"
                    EtatComboBox.SelectedItem = "PRESENT(E)"
                    LocaliteTextBox_simple.Text = Zalsatec.Net.declaration.nomIden(Zalsatec.Net.declaration.numCentre)

                Case 2
                    ComboBox1.SelectedItem = "APTE"
                    etat_ComboBox.SelectedItem = "PRESENT(E)"
                    LocaliteTextBox_jury.Text = Zalsatec.Net.declaration.nomIden(Zalsatec.Net.declaration.numCentre)

                Case 3
                    If (Sautre <> Nothing) Then opDiplomeComboBox.Text = Sautre
                    opEpsComboBox.SelectedItem = "APTE"
                    opEtat_ComboBox.SelectedItem = "PRESENT(E)"
                    LocaliteTextBox_prof.Text = Zalsatec.Net.declaration.nomIden(Zalsatec.Net.declaration.numCentre)

            End Select

            ' Records the current user and the UTC time, turned into text in the current culture's
            ' format.
            LoginTextBox.Text = declaration.user
            Date_heureTextBox.Text = DateTime.UtcNow

            CandidatDataGridView.Update()
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Runs whenever the navigator moves to another record. While changer_etab is visible, its text
    ''' overrides the establishment box on every move, so one establishment can be kept across
    ''' records. Double-clicking changer_etab hides it and ends that override. tracer runs on every
    ''' move.
    ''' </summary>
    Private Sub BindingNavigatorPositionItem_TextChanged(sender As Object, e As EventArgs) Handles BindingNavigatorPositionItem.TextChanged
        If changer_etab.Visible Then N_etablissementComboBox.Text = changer_etab.Text
        tracer()
    End Sub

    ''' <summary>
    ''' The menu captions are refreshed on each mouse move over the establishment grid, so they name
    ''' the current establishment whenever a menu opens. Errors are ignored.
    ''' </summary>
    Private Sub EtablissementDataGridView_MouseMove(sender As Object, e As MouseEventArgs) Handles EtablissementDataGridView.MouseMove

        Try
            AfficherLesCandidatsToolStripMenuItem1.Text = "Afficher tous les candidats " & N_etablissementComboBox.Text
            AfficherLesCandidatsToolStripMenuItem.Text = "Afficher les candidats " & N_etablissementComboBox.Text
            suppr_all.Text = "Supprimer tous les candidats de " & N_etablissementComboBox.Text

        Catch ex As Exception

        End Try
    End Sub

    Private Sub changer_etab_MouseDoubleClick(sender As Object, e As MouseEventArgs)
        changer_etab.Visible = False
    End Sub

    ''' <summary>
    ''' Asks the table adapter for the last candidate's N_ordre in the declared centre and moves the
    ''' binding position to the row holding that value.
    ''' </summary>
    Private Sub AfficherLeDernierCandidatSaisieToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AfficherLeDernierCandidatSaisieToolStripMenuItem.Click
        CandidatBindingSource.Position = CandidatBindingSource.Find("N_ordre", CandidatTableAdapter.dernier_candidat(declaration.numCentre))
    End Sub

    Private Sub PictureBox4_Click(sender As Object, e As EventArgs) Handles PictureBox4.Click
        valider_ajout()
    End Sub
    ''' <summary>
    ''' Finishes a new entry. Me.Validate first commits the focused control's pending edit, then the
    ''' centre and per-type defaults are set. An order number is created only if its box is empty,
    ''' and type 3 refills a blank diploma option from Sautre.
    ''' </summary>
    Private Sub valider_ajout()
        Try
            Me.Validate()
            CentreComboBox.SelectedValue = Zalsatec.Net.declaration.numCentre
            Select Case Zalsatec.Net.declaration.type_examen
                Case 1
                    EtatComboBox.Text = "PRESENT(E)"
                    EpsComboBox.Text = "APTE"
                    LocaliteTextBox_simple.Text = Zalsatec.Net.declaration.nomIden(Zalsatec.Net.declaration.numCentre)
                    ' Order number is the centre number followed by the UTC day, hour, minute,
                    ' second, month and year, each on two digits (four for the year). For example
                    ' centre 12 at day 5, 09:07:03, month 3 gives "1205090703" & "03" followed by
                    ' the year. It is only generated while the box is empty, so an existing number
                    ' is kept.
                    If N_ordreTextBox_simple.Text = "" Then N_ordreTextBox_simple.Text = Zalsatec.Net.declaration.numCentre & DateTime.UtcNow.ToString("ddHHmmssMMyyyy")
                Case 2
                    ComboBox1.Text = "APTE"
                    etat_ComboBox.Text = "PRESENT(E)"
                    LocaliteTextBox_jury.Text = Zalsatec.Net.declaration.nomIden(Zalsatec.Net.declaration.numCentre)
                    ' Uses the same order-number format as type 1.
                    If N_ordreTextBox_jury.Text = "" Then N_ordreTextBox_jury.Text = Zalsatec.Net.declaration.numCentre & DateTime.UtcNow.ToString("ddHHmmssMMyyyy")
                Case 3
                    If opDiplomeComboBox.Text = Nothing Then opDiplomeComboBox.Text = Sautre
                    opEtat_ComboBox.Text = "PRESENT(E)"
                    opEpsComboBox.Text = "APTE"
                    LocaliteTextBox_prof.Text = Zalsatec.Net.declaration.nomIden(Zalsatec.Net.declaration.numCentre)
                    ' numero d'otdre s'il n'existe pas
                    If N_ordreTextBox_prof.Text = "" Then N_ordreTextBox_prof.Text = Zalsatec.Net.declaration.numCentre & DateTime.UtcNow.ToString("ddHHmmssMMyyyy")
            End Select


            ' The jury panel is hidden on success and on failure, but focus moves to the
            ' registration number or first name only when no exception occurred.
            Panel_jury.Visible = False
            If (N_inscritTextBox.Enabled) Then
                N_inscritTextBox.Select()
            Else
                PrenomTextBox.Select()
            End If

        Catch ex As Exception
            Panel_jury.Visible = False
        End Try
    End Sub
    Private Sub PrenomTextBox_GotFocus(sender As Object, e As EventArgs) Handles PrenomTextBox.GotFocus
        ' Defaults are only filled in for the first candidate added to an empty list, so an existing
        ' candidate shown alone (after a search) keeps its values.
        If CandidatBindingSource.Count > 1 Or etat_utilisateur <> "ajout" Then Exit Sub
        ' Applies the same defaults as valider_ajout, here at the moment focus enters the
        ' first-name box.
        CentreComboBox.SelectedValue = Zalsatec.Net.declaration.numCentre
        Select Case Zalsatec.Net.declaration.type_examen
            Case 1
                EtatComboBox.Text = "PRESENT(E)"
                EpsComboBox.Text = "APTE"
                LocaliteTextBox_simple.Text = Zalsatec.Net.declaration.nomIden(Zalsatec.Net.declaration.numCentre)
                If N_ordreTextBox_simple.Text = "" Then N_ordreTextBox_simple.Text = Zalsatec.Net.declaration.numCentre & DateTime.UtcNow.ToString("ddHHmmssMMyyyy")
            Case 2
                ComboBox1.Text = "APTE"
                etat_ComboBox.Text = "PRESENT(E)"
                LocaliteTextBox_jury.Text = Zalsatec.Net.declaration.nomIden(Zalsatec.Net.declaration.numCentre)
                If N_ordreTextBox_jury.Text = "" Then N_ordreTextBox_jury.Text = Zalsatec.Net.declaration.numCentre & DateTime.UtcNow.ToString("ddHHmmssMMyyyy")
            Case 3
                If opDiplomeComboBox.Text = Nothing Then opDiplomeComboBox.Text = Sautre
                opEtat_ComboBox.Text = "PRESENT(E)"
                opEpsComboBox.Text = "APTE"
                LocaliteTextBox_prof.Text = Zalsatec.Net.declaration.nomIden(Zalsatec.Net.declaration.numCentre)
                ' numero d'otdre s'il n'existe pas
                If N_ordreTextBox_prof.Text = "" Then N_ordreTextBox_prof.Text = Zalsatec.Net.declaration.numCentre & DateTime.UtcNow.ToString("ddHHmmssMMyyyy")
        End Select
    End Sub

End Class
