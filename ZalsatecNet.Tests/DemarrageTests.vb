''' <summary>Start-up: the login window, its licence check and its password check.</summary>
Public Class DemarrageTests

    ''' <summary>
    ''' Only builds and shows a fresh login window; logging in is left to each test. Each test calls
    ''' it inside the Using block, so the data folder is laid out and is the working directory
    ''' before the form's constructor reads anything.
    ''' </summary>
    Private Function Connexion() As F_loginForm
        Dim login As New F_loginForm()
        login.Show()
        Return login
    End Function

    <Fact>
    Public Sub Le_login_s_ouvre_verrouille_par_la_licence_expiree()
        Using d As New Donnees()
            Dim login = Connexion()
            ' The licence check runs as the form opens. It writes its verdict to the status label
            ' and disables the button and the password box, while still filling in the user, the
            ' exam and the year.
            Dim etat = Donnees.Controle(Of ToolStripStatusLabel)(login, "etat_login")
            Assert.Equal("Licence expirée, veuillez réactiver Synemex...", etat.Text)
            Assert.False(Donnees.Controle(Of Button)(login, "bnt_connecter").Enabled)
            Assert.False(Donnees.Controle(Of TextBox)(login, "Mot_passeTextBox").Enabled)
            Assert.Equal("ADMIN", Donnees.Controle(Of ComboBox)(login, "UtilisateurComboBox").Text)
            Dim examens = Donnees.Controle(Of ComboBox)(login, "comboBox_examen")
            ' Six exams are listed and CFEE is the one selected. The year box starts on the
            ' current year, so the archive the login targets is named from today's date.
            Assert.Equal(6, examens.Items.Count)
            Assert.Equal("CFEE", examens.Text)
            Assert.Equal(CStr(Date.Now.Year), Donnees.Controle(Of ComboBox)(login, "anneeTextBox").Text)
        End Using
    End Sub

    <Fact>
    Public Sub Le_bon_mot_de_passe_ouvre_la_fenetre_principale_sur_l_archive()
        Using d As New Donnees()
            Dim login = Connexion()
            Dim examens = Donnees.Controle(Of ComboBox)(login, "comboBox_examen")
            ' FindStringExact returns -1 if the text is absent, which would clear the selection
            ' rather than fail here.
            examens.SelectedIndex = examens.FindStringExact("BAC")
            Donnees.Controle(Of TextBox)(login, "Mot_passeTextBox").Text = "admin"
            ' The handler is invoked by reflection, which reaches it even though the licence left
            ' the button disabled.
            Donnees.Appeler(login, "connecter")
            ' DoEvents lets the queued hiding of the login and showing of the main window run
            ' before the asserts read them.
            Application.DoEvents()

            Assert.Equal("Connection en cours...", Donnees.Controle(Of ToolStripStatusLabel)(login, "etat_login").Text)
            Assert.False(login.Visible)
            Dim principale = Application.OpenForms.OfType(Of F_interface)().Single()
            ' type_examen and cnn are shared state set during the login: BAC gives type 2, and the
            ' connection string names this year's BAC archive.
            Assert.Equal(2, type_examen)
            Assert.Contains("\zalsatec silver\archives\BAC" & Date.Now.Year & ".ana", cnn)
            Assert.Equal("ADMIN / BAC " & Date.Now.Year & " / LOCAL", Donnees.Controle(Of Label)(principale, "etat_user").Text)
            Assert.Equal(11, Donnees.Controle(Of modelDataSet)(principale, "ModelDataSet").annee.Count)
            Assert.Equal("NOTES 1ER GROUPE", Donnees.Controle(Of Label)(principale, "m_notes_orales").Text)
        End Using
    End Sub

    <Fact>
    Public Sub Sans_archive_pour_l_annee_la_connexion_reste_sur_le_login_avec_l_erreur()
        Using d As New Donnees()
            Dim login = Connexion()
            ' The laid-out folder has no archive for next year, so the login stays visible and its
            ' status names the missing file.
            Donnees.Controle(Of ComboBox)(login, "anneeTextBox").Text = CStr(Date.Now.Year + 1)
            Donnees.Controle(Of TextBox)(login, "Mot_passeTextBox").Text = "admin"
            Donnees.Appeler(login, "connecter")
            Application.DoEvents()

            Assert.Contains("CFEE" & (Date.Now.Year + 1) & ".ana", Donnees.Controle(Of ToolStripStatusLabel)(login, "etat_login").Text)
            Assert.True(login.Visible)
            Assert.Empty(Application.OpenForms.OfType(Of F_interface)())
        End Using
    End Sub

    <Fact>
    Public Sub Un_mauvais_mot_de_passe_est_refuse_avec_le_compte_des_essais()
        Using d As New Donnees()
            Dim login = Connexion()
            Dim passe = Donnees.Controle(Of TextBox)(login, "Mot_passeTextBox")
            Dim etat = Donnees.Controle(Of ToolStripStatusLabel)(login, "etat_login")
            passe.Text = "faux"
            Donnees.Appeler(login, "connecter")
            ' The first refusal already reads 2/3, and the password box is emptied after each
            ' refusal. After the third try the form is still not disposed and no main window
            ' opens.
            Assert.Equal(" Attention tentavive 2/3", etat.Text)
            Assert.Equal("", passe.Text)
            passe.Text = "Admin1"
            Donnees.Appeler(login, "connecter")
            Assert.Equal(" Attention tentavive 3/3", etat.Text)
            Assert.False(login.IsDisposed)
            Assert.Empty(Application.OpenForms.OfType(Of F_interface)())
        End Using
    End Sub
End Class
