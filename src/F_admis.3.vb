' F_admis's load handler points the table adapters at their databases and fills the dataset
' tables. It then builds the field list in champs and the totals list in ComboBox_total from _db
' and type_examen, and enables action buttons according to etape_exam. code_sql_examen and
' code_sql_concours turn the label chosen in champs into a column name and pass it to
' condition_examen or condition_concours. The two routines differ only in a few labels. Load has
' to run before either routine, since it is what puts the labels into champs.
Partial Public Class F_admis
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each adapter's connection string is set before its Fill. The cachet and txt_sql tables come
    ''' from log.ana under _route, while every other adapter uses cnn.
    ''' </summary>
    Private Sub mes_admis_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' ToUpper lets "c:" match too. A local route is used as a drive path. Any other value
        ' becomes a UNC share, so a route of "PC2" reads "\\PC2\zalsatec silver\model\log.ana".
        Select Case _route.ToUpper
            ' Only "C:" in any letter case takes the local branch. Another drive such as "D:" goes
            ' to Case Else and becomes "\\D:\zalsatec silver\model\log.ana".
            Case "C:"
                CachetTableAdapter.Connection.ConnectionString = _
                "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + _route + "\zalsatec silver\model\log.ana;Persist Security Info=True;Jet OLEDB:Database Password=<DB_PASSWORD>"
                Txt_sqlTableAdapter.Connection.ConnectionString = _
                "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + _route + "\zalsatec silver\model\log.ana;Persist Security Info=True;Jet OLEDB:Database Password=<DB_PASSWORD>"
            Case Else
                CachetTableAdapter.Connection.ConnectionString = _
                "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=\\" + _route + "\zalsatec silver\model\log.ana;Persist Security Info=True;Jet OLEDB:Database Password=<DB_PASSWORD>"
                Txt_sqlTableAdapter.Connection.ConnectionString = _
                "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=\\" + _route + "\zalsatec silver\model\log.ana;Persist Security Info=True;Jet OLEDB:Database Password=<DB_PASSWORD>"
        End Select

        ' These two fills have no Try, unlike the r_iden and r_centre fills below, so an error
        ' opening log.ana leaves Load at this point.
        Me.CachetTableAdapter.Fill(Me.ModelDataSet.cachet)
        ' _db is passed as the FillBy parameter, the same value that later picks the BFEM or other
        ' field set.
        Me.Txt_sqlTableAdapter.FillBy(Me.ModelDataSet.txt_sql, _db)
        R_idenTableAdapter.Connection.ConnectionString = cnn
        Try
            ' A failed fill is swallowed, so the form still opens with r_iden empty or partly
            ' filled.
            Me.R_idenTableAdapter.FillBy(Me.ModelDataSet.r_iden, ia_choisi)
        Catch ex As Exception
        End Try
        R_centreTableAdapter.Connection.ConnectionString = cnn
        Try
            ' r_centre must be filled before suivre links the two binding sources through the
            ' relation named "r_iden_r_centre", which has to match the dataset's relation name.
            Me.R_centreTableAdapter.Fill(Me.ModelDataSet.r_centre)
        Catch ex As Exception
        End Try
        ' Under Mono the centres do not follow the IEF chosen, and a code typed reaches its row only as it changes.
        suivre(RidenBindingSource, RidenrcentreBindingSource, "r_iden_r_centre")
        ecrire_saisie(Me)
        ' Under Mono a code added by the navigator does not become the current one: it is made current.
        AddHandler TxtsqlBindingSource.ListChanged, Sub(o, a) If a.ListChangedType = ComponentModel.ListChangedType.ItemAdded AndAlso CType(TxtsqlBindingSource(a.NewIndex), DataRowView).IsNew Then TxtsqlBindingSource.Position = a.NewIndex
        ' These three connections only get their strings here; no fill runs on them in Load.
        SelectionTableAdapter.Connection.ConnectionString = cnn
        ResultatTableAdapter.Connection.ConnectionString = cnn
        OleDbConnection1.ConnectionString = cnn
        ' Each label must match a Case string in code_sql_examen or code_sql_concours exactly,
        ' accents included. A label with no Case calls neither condition routine.
        champs.Items.Add("Eps")
        champs.Items.Add("Localité")
        champs.Items.Add("N°centre")
        champs.Items.Add("Jury")
        champs.Items.Add("Nom")
        champs.Items.Add("Prénom(s)")
        champs.Items.Add("Né(e) le")
        champs.Items.Add("à")

        champs.Items.Add("Sexe")
        champs.Items.Add("Etat")
        champs.Items.Add("Option")
        champs.Items.Add("Lv1")
        champs.Items.Add("MATHS")
        champs.Items.Add("LC")
        champs.Items.Add("DM")
        champs.Items.Add("EDD")
        champs.Items.Add("ER")
        champs.Items.Add("Resultat")
        ' BFEM gets group labels for both combos, and any other _db gets Lv2, Ecrit, Total and
        ' 6eme instead.
        If _db = "BFEM" Then
            champs.Items.Add("1er groupe")
            champs.Items.Add("2éme groupe")
            ComboBox_total.Items.Add("1er groupe")
            ComboBox_total.Items.Add("2éme groupe")
            champs.Items.Add("E.particuliére 1")
            champs.Items.Add("E.particuliére 2")
            champs.Items.Add("E.facultative")
        Else
            champs.Items.Add("Lv2")
            champs.Items.Add("Ecrit")
            champs.Items.Add("Total")
            champs.Items.Add("6eme")
            ComboBox_total.Items.Add("Ecrit")
            ComboBox_total.Items.Add("Total")
            ComboBox_total.Items.Add("6eme")
        End If
        ' Types 1 and 2 add the same items and show the candidature column. Type 3 swaps it for
        ' matricule and diploma columns, and any other value adds nothing.
        Select Case type_examen


            Case 1 : champs.Items.Add("Candidature")
                champs.Items.Add("Code établissement")
                champs.Items.Add("Statut")
                autre.HeaderText = "Statut"
                CandidatureDataGridViewTextBoxColumn.Visible = True
            Case 2 : champs.Items.Add("Candidature")
                champs.Items.Add("Code établissement")
                champs.Items.Add("Statut")
                autre.HeaderText = "Statut"
                CandidatureDataGridViewTextBoxColumn.Visible = True
            Case 3 : champs.Items.Add("Matricule")
                champs.Items.Add("Diplôme")
                champs.Items.Add("Code service")
                ' The cem column is shown only when mon_level is 0. Otherwise it keeps its
                ' designer setting.
                If mon_level = 0 Then CemDataGridViewTextBoxColumn.Visible = True
                CandidatureDataGridViewTextBoxColumn.Visible = False
                matricule.Visible = True
                diplome.Visible = True
        End Select

        ' Steps 7, 8 and 0 enable the code and result buttons, and other steps leave them as
        ' designed.
        If etape_exam = 7 Or etape_exam = 8 Then
            traiter_code.Enabled = True
            bnt_resultat.Enabled = True
            enr_code.Enabled = True
            traiter_code.Enabled = True
        End If
        If etape_exam = 0 Then
            enr_code.Enabled = True
            bnt_resultat.Enabled = True
            traiter_code.Enabled = True
        End If
        ' mjour runs last, after every combo, column and button has been set.
        mjour()
        Refresh()
    End Sub
    ''' <summary>
    ''' Several labels share a column: "EDD" and "ER" both give n4, "E.particuliére 1" gives lv2
    ''' like "Lv2", and both code labels give N_etablissement. "6eme" and the group labels have no
    ''' Case here.
    ''' </summary>
    Private Sub code_sql_examen()

        Select Case champs.Text
            Case "LC" : condition_examen("n1")
            Case "MATHS" : condition_examen("n2")
            Case "DM" : condition_examen("n3")
            Case "EDD" : condition_examen("n4")
            Case "ER" : condition_examen("n4")
            Case "Eps" : condition_examen("eps")
            Case "Ecrit" : condition_examen("total1")
            Case "Total" : condition_examen("total2")
            Case "Localité" : condition_examen("localite")
            Case "N°centre" : condition_examen("centre")
            Case "Jury" : condition_examen("jury")
            Case "Nom" : condition_examen("nom")
            Case "Prénom(s)" : condition_examen("prenom")
            Case "Né(e) le" : condition_examen("ne")
            Case "à" : condition_examen("lieu")
            Case "Diplôme" : condition_examen("diplome")
            Case "Statut" : condition_examen("autre")
            Case "Candidature" : condition_examen("candidature")
            Case "Matricule" : condition_examen("matricule")
            Case "Sexe" : condition_examen("sexe")
            Case "Etat" : condition_examen("etat")
            Case "Option" : condition_examen("eo")
            Case "Lv1" : condition_examen("lv1")
            Case "Lv2" : condition_examen("lv2")

            Case "E.particuliére 1" : condition_examen("lv2")
            Case "E.particuliére 2" : condition_examen("ep")
            Case "E.facultative" : condition_examen("ef")
            Case "Code service" : condition_examen("N_etablissement")
            Case "Code établissement" : condition_examen("N_etablissement")
            Case "Resultat" : condition_examen("resultat")

        End Select
    End Sub
    ''' <summary>
    ''' Beyond the exam mapping, "Autre" also gives autre and "6eme" gives total_6eme. The other
    ''' labels map to the same columns as in code_sql_examen.
    ''' </summary>
    Private Sub code_sql_concours()
        Select Case champs.Text

            Case "LC" : condition_concours("n1")
            Case "MATHS" : condition_concours("n2")
            Case "DM" : condition_concours("n3")
            Case "EDD" : condition_concours("n4")
            Case "ER" : condition_concours("n4")
            Case "Eps" : condition_concours("eps")
            Case "Ecrit" : condition_concours("total1")
            Case "Total" : condition_concours("total2")
            Case "Localité" : condition_concours("localite")
            Case "N°centre" : condition_concours("centre")
            Case "Jury" : condition_concours("jury")
            Case "Nom" : condition_concours("nom")
            Case "Prénom(s)" : condition_concours("prenom")
            Case "Né(e) le" : condition_concours("ne")
            Case "à" : condition_concours("lieu")
            Case "Diplôme" : condition_concours("diplome")
            Case "Autre" : condition_concours("autre")
            Case "Statut" : condition_concours("autre")
            Case "Candidature" : condition_concours("candidature")
            Case "Sexe" : condition_concours("sexe")
            Case "Etat" : condition_concours("etat")
            Case "Option" : condition_concours("eo")
            Case "Lv1" : condition_concours("lv1")
            Case "Lv2" : condition_concours("lv2")

            Case "E.particuliére 1" : condition_concours("lv2")
            Case "E.particuliére 2" : condition_concours("ep")
            Case "E.facultative" : condition_concours("ef")
            Case "Matricule" : condition_concours("matricule")
            Case "Code service" : condition_concours("N_etablissement")
            Case "Code établissement" : condition_concours("N_etablissement")
            Case "Resultat" : condition_concours("resultat")
            Case "6eme" : condition_concours("total_6eme")
        End Select
    End Sub

End Class
