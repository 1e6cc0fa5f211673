''' <summary>Transfers (TRANSFERER): rows copied out of one exam archive to a folder the user picks, and recovered into another.</summary>
Public Class TransfertTests

    ''' <summary>
    ''' Both archives are of the current year: CFEE is the source of each copy and BFEM the target
    ''' of each recovery.
    ''' </summary>
    Private Shared ReadOnly Cfee As String = "archives/CFEE" & Date.Now.Year & ".ana"
    Private Shared ReadOnly Bfem As String = "archives/BFEM" & Date.Now.Year & ".ana"

    ''' <summary>Centres of two IAs in an archive, with a school, a jury and candidates (one with a result) in centre 101.</summary>
    Private Shared Sub Remplir(d As Donnees, archive As String)
        ' Centre 101 holds candidates 1001 and 1002 and centre 201 holds 2001; only 1001 has a
        ' resultat row. T7 selects on correction numbers 11, 12 and 21 and on 1002's FRANCO-ARABE
        ' option, and T1 carries centre 101's phone, address and locality.
        d.Sql(archive, "INSERT INTO centre (N_centre, c1, c2, c4, examen, Tel, adresse, localite) VALUES (101, 'DAKAR', 'DAKAR PLATEAU', 'CENTRE A', 'CFEE', '33 800', 'RUE 1', 'PLATEAU'), (102, 'DAKAR', 'PIKINE', 'CENTRE B', 'CFEE', NULL, NULL, NULL), (201, 'THIES', 'MBOUR', 'CENTRE C', 'CFEE', NULL, NULL, NULL);" &
              "INSERT INTO etablissement (N_etablissement, nom, N_centre, autre) VALUES (5001, 'ECOLE X', 101, 'PU'), (5002, 'ECOLE Y', 201, 'PR');" &
              "INSERT INTO jury (N_centre, nom_jury) VALUES (101, 'J1');" &
              "INSERT INTO candidat (N_ordre, N_inscrit, N_correction, centre, jury, nom, prenom, ne, N_etablissement, etablissement, Eo, sexe, resultat, n1, [2n1], total1, date_heure) VALUES " &
              "(1001, 1, 11, 101, 'J1', 'DIOP', 'AWA', '2012-01-05', 5001, 'ECOLE X', 'FRANCAIS', 'F', 'A1', 12.5, 9, 120.5, '2025-06-01 10:00:00'), (1002, 2, 12, 101, 'J1', 'FALL', 'MOUSSA', NULL, 5001, 'ECOLE X', 'FRANCO-ARABE', 'M', NULL, 8, NULL, 80, NULL), (2001, 1, 21, 201, '-', 'SY', 'ABDOU', NULL, 5002, 'ECOLE Y', 'FRANCAIS', 'M', NULL, NULL, NULL, NULL, NULL);" &
              "INSERT INTO resultat (N_ordre, centre, nom, resultat) VALUES (1001, 101, 'DIOP', 'A1')")
    End Sub

    ''' <summary>The main window on the CFEE archive; a second archive (BFEM of the same year) holds older rows.</summary>
    Private Shared Sub Ouvrir(d As Donnees)
        Remplir(d, Cfee)
        ' BFEM already holds an older centre 101 (named ANCIEN, with candidate 1009) that a
        ' recovery must replace. It also holds centre 301 in THIES (candidate 3001, school 5003)
        ' that a recovery must leave alone.
        d.Sql(Bfem, "INSERT INTO centre (N_centre, c1, c2, c4) VALUES (101, 'DAKAR', 'DAKAR PLATEAU', 'ANCIEN'), (301, 'THIES', 'TIVAOUANE', 'CENTRE D');" &
              "INSERT INTO etablissement (N_etablissement, nom, N_centre) VALUES (5001, 'ECOLE X', 101), (5003, 'ECOLE W', 301);" &
              "INSERT INTO jury (N_centre, nom_jury) VALUES (101, 'J1');" &
              "INSERT INTO candidat (N_ordre, centre, nom, N_etablissement, Eo) VALUES (1009, 101, 'ANCIEN', 5001, 'FRANCAIS'), (3001, 301, 'NDIAYE', 5003, 'FRANCAIS')")
        ' Logs in while cnn still names the CFEE archive.
        Donnees.Principale()
    End Sub

    ''' <summary>TRANSFERER opened from the main window on the archive in use, the action and file chosen, the folder picked.</summary>
    Private Shared Function Transfert(d As Donnees, action As String, fichier As String) As F_transfert
        ' Earlier transfer windows are closed so that Single below finds the new one, opened after
        ' any change to cnn.
        For Each f In Application.OpenForms.OfType(Of F_transfert)().ToList()
            f.Close()
        Next
        Cliquer(Application.OpenForms.OfType(Of F_interface)().Single(), "m_transfert_Click")
        Dim t = Application.OpenForms.OfType(Of F_transfert)().Single()
        ' SelectedItem takes the item text exactly as listed, such as "Récupérer" with its accent.
        Donnees.Controle(Of ComboBox)(t, "_action").SelectedItem = action
        Donnees.Controle(Of ComboBox)(t, "_fichier").SelectedItem = fichier
        ' The folder is created before its path is typed, since copies write their files into it
        ' and recoveries read from it.
        Directory.CreateDirectory(d.Fichier("cle"))
        Donnees.Controle(Of TextBox)(t, "chemin_TextBox").Text = d.Fichier("cle")
        Return t
    End Function

    ''' <summary>The archive in use becomes the BFEM one, as after logging in to it.</summary>
    Private Shared Sub Vers_BFEM()
        ' Rewrites the shared connection string, so windows opened after this, such as the next
        ' TRANSFERER, use the BFEM archive.
        cnn = cnn.Replace("CFEE", "BFEM")
    End Sub

    Private Shared Sub Choisir(t As F_transfert, liste As String, texte As String)
        Dim c = Donnees.Controle(Of ComboBox)(t, liste)
        ' FindStringExact returns -1 for an absent text, which leaves nothing selected.
        c.SelectedIndex = c.FindStringExact(texte)
    End Sub

    Private Shared Sub Agir(t As F_transfert)
        ' Every action runs through this one handler; what it does depends on the action, file,
        ' boxes and fields set before.
        Cliquer(t, "CentreToolStripMenuItem_Click")
    End Sub

    <Fact>
    Public Sub T1_Centres_d_une_IA_copies_puis_recuperes()
        Using d As New Donnees()
            Ouvrir(d)
            Dim t = Transfert(d, "Copier", "Centres")
            Choisir(t, "C1ComboBox", "DAKAR")
            Agir(t)
            ' The copy file is named after the IA and holds DAKAR's centres 101 and 102, not
            ' THIES's 201; empty contact fields come back empty.
            Assert.Equal("101|CENTRE A|33 800|RUE 1|PLATEAU" & vbLf & "102|CENTRE B|||", d.Sql("cle/CENTRES_DAKAR.ana", "SELECT N_centre, c4, Tel, adresse, localite FROM lcentre ORDER BY 1"))
            Vers_BFEM()
            t = Transfert(d, "Récupérer", "Centres")
            Choisir(t, "C1ComboBox", "DAKAR")
            Cocher(t, "choix_etab")
            Agir(t)
            ' Recovery reports the two centres: BFEM's 101 takes the copied name and contacts, 102
            ' is added, and 301 is kept.
            Assert.Equal("2 centres", Donnees.Controle(Of ToolStripLabel)(t, "ToolStripLabel1").Text)
            Assert.Equal("101|DAKAR|CENTRE A|33 800|RUE 1|PLATEAU" & vbLf & "102|DAKAR|CENTRE B|||" & vbLf & "301|THIES|CENTRE D|||", d.Sql(Bfem, "SELECT N_centre, c1, c4, Tel, adresse, localite FROM centre ORDER BY 1"))
            ' The chosen IA's centres are emptied; the other IA keeps its rows.
            Assert.Equal("3001", d.Sql(Bfem, "SELECT group_concat(N_ordre) FROM candidat"))
            Assert.Equal("5003", d.Sql(Bfem, "SELECT group_concat(N_etablissement) FROM etablissement"))
        End Using
    End Sub

    Private Shared Sub Cocher(t As F_transfert, choix As String)
        Donnees.Controle(Of CheckBox)(t, choix).Checked = True
    End Sub

    <Fact>
    Public Sub T2_Candidats_d_un_centre_copies_puis_recuperes_avec_chaque_colonne()
        Using d As New Donnees()
            Ouvrir(d)
            Dim t = Transfert(d, "Copier", "Candidats")
            ' With choix_centre the copy covers the current centre, 101, and the file is named
            ' after it.
            Cocher(t, "choix_centre")
            Agir(t)
            Assert.True(File.Exists(d.Fichier("cle/CAND_101.ana")))
            Vers_BFEM()
            t = Transfert(d, "Récupérer", "Candidats")
            Cocher(t, "choix_centre")
            Agir(t)
            ' Every column of the centre's candidates, the results, the centre's schools and the
            ' juries must match the source.
            For Each q In {"SELECT * FROM candidat WHERE centre = 101", "SELECT * FROM resultat", "SELECT * FROM etablissement WHERE N_centre = 101", "SELECT N_centre, nom_jury FROM jury"}
                Assert.Equal(d.Sql(Cfee, q), d.Sql(Bfem, q))
            Next
            ' Candidates outside centre 101 stay, while the older 1009 is gone.
            Assert.Equal("3001", d.Sql(Bfem, "SELECT N_ordre FROM candidat WHERE centre <> 101"))
        End Using
    End Sub

    <Fact>
    Public Sub T3_Candidats_d_un_etablissement_copies_en_classeur_puis_recuperes()
        Using d As New Donnees()
            Ouvrir(d)
            Dim t = Transfert(d, "Copier", "Candidats")
            ' By school, the copy writes a workbook named after the school, which is read back
            ' below by its path.
            Cocher(t, "choix_etab")
            Agir(t)
            Vers_BFEM()
            t = Transfert(d, "Récupérer", "Candidats")
            Cocher(t, "choix_etab")
            Donnees.Controle(Of TextBox)(t, "chemin_TextBox").Text = d.Fichier("cle/ECOLE X.xls")
            Agir(t)
            Dim q = "SELECT N_ordre, centre, jury, nom, prenom, ne, lieu, N_etablissement, etablissement, localite, Eo, sexe FROM candidat WHERE N_etablissement = 5001 ORDER BY 1"
            ' The recovered rows take the jury '-', the locality DAKAR PLATEAU (the IEF of centre
            ' 101) and an empty lieu. Names, birth date, school, option and sex are kept.
            Assert.Equal("1001|101|-|DIOP|AWA|2012-01-05||5001|ECOLE X|DAKAR PLATEAU|FRANCAIS|F" & vbLf & "1002|101|-|FALL|MOUSSA|||5001|ECOLE X|DAKAR PLATEAU|FRANCO-ARABE|M", d.Sql(Bfem, q))
        End Using
    End Sub

    <Fact>
    Public Sub T4_Candidats_d_un_jury_copies_en_classeur_puis_recuperes()
        Using d As New Donnees()
            Ouvrir(d)
            Dim t = Transfert(d, "Copier", "Candidats")
            ' By jury, the copy also leaves the PDF checked below in the folder.
            Cocher(t, "choix_jury")
            Choisir(t, "editjury", "J1")
            Agir(t)
            Assert.True(File.Exists(d.Fichier("cle/Manuel module jury 2022.pdf")))
            Vers_BFEM()
            t = Transfert(d, "Récupérer", "Candidats")
            Cocher(t, "choix_jury")
            Choisir(t, "editjury", "J1")
            Agir(t)
            ' J1's candidates match column for column, and only 1001's result comes across.
            Dim q = "SELECT * FROM candidat WHERE jury = 'J1'"
            Assert.Equal(d.Sql(Cfee, q), d.Sql(Bfem, q))
            Assert.Equal("1001|DIOP|A1", d.Sql(Bfem, "SELECT N_ordre, nom, resultat FROM resultat"))
        End Using
    End Sub

    <Fact>
    Public Sub T5_Feuille_module_d_un_etablissement_recuperee()
        Using d As New Donnees()
            Ouvrir(d)
            Dim t = Transfert(d, "Copier", "Candidats")
            Cocher(t, "choix_etab")
            Agir(t)
            Vers_BFEM()
            ' The Modules recovery reads the same workbook: its rows land in candidat, and
            ' _etab_candidats is left empty.
            t = Transfert(d, "Récupérer", "Modules")
            Donnees.Controle(Of TextBox)(t, "chemin_TextBox").Text = d.Fichier("cle/ECOLE X.xls")
            Agir(t)
            Dim q = "SELECT centre, jury, nom, prenom, ne, N_etablissement, etablissement, localite, Eo, sexe FROM candidat WHERE N_etablissement = 5001 ORDER BY nom"
            Assert.Equal("101|-|DIOP|AWA|2012-01-05|5001|ECOLE X|DAKAR PLATEAU|FRANCAIS|F" & vbLf & "101|-|FALL|MOUSSA||5001|ECOLE X|DAKAR PLATEAU|FRANCO-ARABE|M", d.Sql(Bfem, q))
            Assert.Equal("", d.Sql(Bfem, "SELECT * FROM _etab_candidats"))
        End Using
    End Sub
    ''' <summary>A bulk level chosen from the Action menu, then its code typed: the admin code and the minute.</summary>
    Private Shared Sub Niveau(t As F_transfert, menu As String, code As String)
        Cliquer(t, menu)
        Donnees.Controle(Of TextBox)(t, "txt_code").Text = code
    End Sub

    <Fact>
    Public Sub T6_Transfert_national_derriere_son_code()
        Using d As New Donnees()
            Ouvrir(d)
            Dim t = Transfert(d, "Copier", "Candidats")
            ' The code is code_admin followed by the current minute. With the right code the
            ' transfer runs with no further click.
            Niveau(t, "IaToolStripMenuItem_Click", code_admin & Date.Now.Minute)
            Assert.Equal("3/3/1", Donnees.Controle(Of ToolStripLabel)(t, "ToolStripLabel1").Text)
            Vers_BFEM()
            t = Transfert(d, "Récupérer", "Candidats")
            Niveau(t, "IaToolStripMenuItem_Click", code_admin & Date.Now.Minute)
            ' The national recovery replaces centre 101 with the source's rows, column for column.
            Dim q = "SELECT * FROM candidat WHERE centre = 101"
            Assert.Equal(d.Sql(Cfee, q), d.Sql(Bfem, q))
        End Using
    End Sub

    <Fact>
    Public Sub T7_Serie_de_numeros_de_correction_copiee_puis_recuperee()
        Using d As New Donnees()
            Ouvrir(d)
            Dim t = Transfert(d, "Copier", "Candidats")
            ' Bounds mode selects by correction number, here 11 to 21 inclusive.
            Cliquer(t, "BornesToolStripMenuItem_Click")
            Donnees.Controle(Of TextBox)(t, "debut_TextBox").Text = "11"
            Donnees.Controle(Of TextBox)(t, "fin_TextBox").Text = "21"
            Agir(t)
            ' Three candidates fall in the range (11, 12, 21), but the label counts 2 because
            ' 1002, the FRANCO-ARABE one, is left out.
            Assert.Equal("2 candidat(s)", Donnees.Controle(Of ToolStripLabel)(t, "ToolStripLabel1").Text)
            Vers_BFEM()
            t = Transfert(d, "Récupérer", "Candidats")
            Cliquer(t, "BornesToolStripMenuItem_Click")
            Donnees.Controle(Of TextBox)(t, "debut_TextBox").Text = "11"
            Donnees.Controle(Of TextBox)(t, "fin_TextBox").Text = "21"
            Agir(t)
            Dim q = "SELECT * FROM candidat WHERE N_correction BETWEEN 11 AND 21 ORDER BY 1"
            ' The source is filtered to FRANCAIS before comparing, so the target must hold 1001
            ' and 2001 with every column.
            Assert.Equal(d.Sql(Cfee, q.Replace("ORDER", "AND Eo = 'FRANCAIS' ORDER")), d.Sql(Bfem, q))
        End Using
    End Sub

    <Fact>
    Public Sub T8_Fichier_de_transfert_absent_rien_n_est_remplace()
        Using d As New Donnees()
            Ouvrir(d)
            Vers_BFEM()
            Dim t = Transfert(d, "Récupérer", "Candidats")
            Cocher(t, "choix_centre")
            ' Repondre answers the coming message box with OK and returns a function giving its
            ' text, which names the missing CAND_101.ana.
            Dim message = Donnees.Repondre(DialogResult.OK)
            Agir(t)
            Assert.Contains("CAND_101.ana", message())
            ' No copy was made, so the recovery stops and BFEM keeps 1009 and 3001.
            Assert.Equal("1009|3001", d.Sql(Bfem, "SELECT group_concat(N_ordre, '|') FROM candidat"))
        End Using
    End Sub

    <Fact>
    Public Sub T9_Transfert_national_refuse_sans_le_bon_code_ou_sans_dossier()
        Using d As New Donnees()
            Ouvrir(d)
            Dim t = Transfert(d, "Copier", "Candidats")
            ' Minute + 1 modulo 60 is always another minute, with 59 wrapping to 0, so the code is
            ' wrong: the code panel stays and no NATIONAL.ana is written.
            Niveau(t, "IaToolStripMenuItem_Click", code_admin & (Date.Now.Minute + 1) Mod 60)
            Assert.True(Donnees.Controle(Of Panel)(t, "Panel_code").Visible)
            Assert.False(File.Exists(d.Fichier("cle/NATIONAL.ana")))
            ' With the path emptied, the IEF level stops on the message that a drive is needed.
            Donnees.Controle(Of TextBox)(t, "chemin_TextBox").Text = ""
            Cliquer(t, "IefToolStripMenuItem_Click")
            Assert.Equal("Il faut un lecteur", Donnees.Controle(Of ToolStripLabel)(t, "ToolStripLabel1").Text)
        End Using
    End Sub
End Class
