Imports System.Data.OleDb
Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports.Engine


Partial Public Class F_admis
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Maps the label chosen in the champs box to a candidat column name and passes it to
    ''' condition_2eme_groupe, which builds the whole UPDATE. Several labels share a column; for
    ''' example, "Ecrit" and "1er groupe" both give total1. A label that is not listed matches no
    ''' Case, so nothing is called and txt_sql_2eme_groupe keeps whatever it held before.
    ''' </summary>
    Private Sub code_sql_2eme_groupe()
        Select Case champs.Text
            Case "LC" : condition_2eme_groupe("n1")
            Case "MATHS" : condition_2eme_groupe("n2")
            Case "DM" : condition_2eme_groupe("n3")
            Case "EDD" : condition_2eme_groupe("n4")
            Case "ER" : condition_2eme_groupe("n4")
            Case "Eps" : condition_2eme_groupe("eps")
            Case "1er groupe" : condition_2eme_groupe("total1")
            Case "2éme groupe" : condition_2eme_groupe("total2")
            Case "Ecrit" : condition_2eme_groupe("total1")
            Case "Total" : condition_2eme_groupe("total2")
            Case "Localité" : condition_2eme_groupe("localite")
            Case "N°centre" : condition_2eme_groupe("centre")
            Case "Jury" : condition_2eme_groupe("jury")
            Case "Nom" : condition_2eme_groupe("nom")
            Case "Prénom(s)" : condition_2eme_groupe("prenom")
            Case "Né(e) le" : condition_2eme_groupe("ne")
            Case "à" : condition_2eme_groupe("lieu")
            Case "Diplôme" : condition_2eme_groupe("diplome")
            Case "Autre" : condition_2eme_groupe("autre")
            Case "Statut" : condition_2eme_groupe("autre")
            Case "Candidature" : condition_2eme_groupe("candidature")
            Case "Sexe" : condition_2eme_groupe("sexe")
            Case "Etat" : condition_2eme_groupe("etat")
            Case "Option" : condition_2eme_groupe("eo")
            Case "Lv1" : condition_2eme_groupe("lv1")
            Case "Lv2" : condition_2eme_groupe("lv2")
            Case "E.particuliére 1" : condition_2eme_groupe("lv2")
            Case "E.particuliére 2" : condition_2eme_groupe("ep")
            Case "E.facultative" : condition_2eme_groupe("ef")
            Case "Matricule" : condition_2eme_groupe("matricule")
            Case "Code service" : condition_2eme_groupe("N_etablissement")
            Case "Code établissement" : condition_2eme_groupe("N_etablissement")
            Case "Resultat" : condition_2eme_groupe("resultat")

        End Select
    End Sub


    ''' <summary>
    ''' Builds the WHERE and ORDER BY tail of the exam query. code_examen is called first, and the
    ''' clause is then appended to txt_sql_examen with &amp;=. Only candidates not marked ABSENT(E),
    ''' whose chosen total reaches the threshold typed in point, are kept.
    ''' </summary>
    Private Sub condition_examen(ByVal mon_champs As String)
        Call code_examen()
        ' Holds the part that follows the WHERE clause: an optional locality filter and the sort.
        ' It stays empty unless the level is IEF or IA.
        Dim txt_Sup As Object
        txt_Sup = ""
        ' mon_total arrives as a display label and is turned into a column name here. For example,
        ' "Ecrit" becomes Total1 and "Total" becomes Total2, while any other value is used
        ' unchanged as a column name. mon_total is not local, so the rewritten value remains after
        ' the call.
        If mon_total = "1er groupe" Then mon_total = "Total1"
        If mon_total = "2éme groupe" Then mon_total = "Total2"
        If mon_total = "Ecrit" Then mon_total = "Total1"
        If mon_total = "Total" Then mon_total = "Total2"
        ' IEF adds a LIKE test on locality against nomIden(numCentre) before the sort, and IA only
        ' sorts. Any other level leaves txt_Sup empty, so the query gets no ORDER BY.
        Select Case niveau_ComboBox.Text
            Case "IEF" : txt_Sup = " AND (candidat.localite like '" & nomIden(numCentre) & "') ORDER BY " & mon_total & " DESC"
            Case "IA" : txt_Sup = " ORDER BY " & mon_total & " DESC"
        End Select

        ' Only "Comme" and "Différent de" wrap the expression in quotes and double its
        ' apostrophes, so O'Brien becomes 'O''Brien'. The other operators insert the expression
        ' text as typed, so they only form valid SQL with a numeric value. An operator that is not
        ' listed appends nothing.
        Select Case oprerateur.Text
            ' Every exam branch adds the same ABSENT(E) exclusion and the total >= point test;
            ' only the comparison on mon_champs differs between branches.
            Case "Comme" : txt_sql_examen &= " WHERE (candidat." & mon_champs & " like '" & expression.Text.Replace("'", "''") & "') AND (candidat.etat <> 'ABSENT(E)' ) AND (candidat." & mon_total & ">=" & point.Text & ")" & txt_Sup
            Case "Egal" : txt_sql_examen &= " WHERE (candidat." & mon_champs & " =" & expression.Text & ") AND (candidat.etat <> 'ABSENT(E)' ) AND (candidat." & mon_total & ">=" & point.Text & ")" & txt_Sup
            Case "Supérieur" : txt_sql_examen &= " WHERE (candidat." & mon_champs & " >" & expression.Text & ") AND (candidat.etat <> 'ABSENT(E)' ) AND (candidat." & mon_total & ">=" & point.Text & ")" & txt_Sup
            Case "Supérieur ou égal" : txt_sql_examen &= " WHERE (candidat." & mon_champs & " >=" & expression.Text & ") AND (candidat.etat <> 'ABSENT(E)' ) AND (candidat." & mon_total & ">=" & point.Text & ")" & txt_Sup
            Case "Inférieur" : txt_sql_examen &= " WHERE (candidat." & mon_champs & " <" & expression.Text & ") AND (candidat.etat <> 'ABSENT(E)' ) AND (candidat." & mon_total & ">=" & point.Text & ")" & txt_Sup
            Case "Inférieur ou égal" : txt_sql_examen &= " WHERE (candidat." & mon_champs & " <=" & expression.Text & ") AND (candidat.etat <> 'ABSENT(E)' ) AND (candidat." & mon_total & ">=" & point.Text & ")" & txt_Sup
            Case "Différent de" : txt_sql_examen &= " WHERE (candidat." & mon_champs & " <> '" & expression.Text.Replace("'", "''") & "') AND (candidat.etat <> 'ABSENT(E)' ) AND (candidat." & mon_total & ">=" & point.Text & ")" & txt_Sup
        End Select
    End Sub
    ''' <summary>
    ''' Same shape as condition_examen, but for the competition INSERT. There is no score threshold
    ''' in the WHERE, because code_concours uses point as the TOP count. The descending ORDER BY in
    ''' txt_Sup is what makes TOP keep the highest totals.
    ''' </summary>
    Private Sub condition_concours(ByVal mon_champs As String)
        Call code_concours()
        Dim txt_Sup As Object
        txt_Sup = ""

        If mon_total = "1er groupe" Then mon_total = "Total1"
        If mon_total = "2éme groupe" Then mon_total = "Total2"
        If mon_total = "Ecrit" Then mon_total = "Total1"
        If mon_total = "Total" Then mon_total = "Total2"
        ' Only this variant maps the "6eme" label, to the total_6eme column that code_concours
        ' copies.
        If mon_total = "6eme" Then mon_total = "total_6eme"
        Select Case niveau_ComboBox.Text
            Case "IEF" : txt_Sup = " AND (candidat.localite like '" & nomIden(numCentre) & "') ORDER BY " & mon_total & " DESC"
            Case "IA" : txt_Sup = " ORDER BY " & mon_total & " DESC"
        End Select

        ' The operator branches quote and escape exactly as in condition_examen, but they add no
        ' test against point.
        Select Case oprerateur.Text
            Case "Comme" : txt_sql_concours &= " WHERE (candidat." & mon_champs & " like '" & expression.Text.Replace("'", "''") & "') AND (candidat.etat <> 'ABSENT(E)')" & txt_Sup
            Case "Egal" : txt_sql_concours &= " WHERE (candidat." & mon_champs & " =" & expression.Text & ") And (candidat.etat <> 'ABSENT(E)')" & txt_Sup
            Case "Supérieur" : txt_sql_concours &= " WHERE (candidat." & mon_champs & " >" & expression.Text & ") AND (candidat.etat <> 'ABSENT(E)')" & txt_Sup
            Case "Supérieur ou égal" : txt_sql_concours &= " WHERE (candidat." & mon_champs & " >=" & expression.Text & ") AND (candidat.etat <> 'ABSENT(E)')" & txt_Sup
            Case "Inférieur" : txt_sql_concours &= " WHERE (candidat." & mon_champs & " <" & expression.Text & ") AND (candidat.etat <> 'ABSENT(E)')" & txt_Sup
            Case "Inférieur ou égal" : txt_sql_concours &= " WHERE (candidat." & mon_champs & " <=" & expression.Text & ") AND (candidat.etat <> 'ABSENT(E)')" & txt_Sup
            Case "Différent de" : txt_sql_concours &= " WHERE (candidat." & mon_champs & " <> '" & expression.Text.Replace("'", "''") & "') AND (candidat.etat <> 'ABSENT(E)')" & txt_Sup
        End Select
    End Sub
    ''' <summary>
    ''' Unlike the other two, this keeps candidates at or below the threshold in point, with no
    ''' locality filter or ordering. It appends to an UPDATE, so matching rows are marked in place
    ''' rather than copied. For example, choosing total2 with point 10 marks each present candidate
    ''' who meets the field condition and has total2 of 10 or less.
    ''' </summary>
    Private Sub condition_2eme_groupe(ByVal mon_champs As String)
        Call code_2eme_groupe()

        ' This is the same label-to-column rewrite as in the other two conditions. It has no
        ' "6eme" case.
        If mon_total = "1er groupe" Then mon_total = "Total1"
        If mon_total = "2éme groupe" Then mon_total = "Total2"
        If mon_total = "Ecrit" Then mon_total = "Total1"
        If mon_total = "Total" Then mon_total = "Total2"

        ' The quoting rules match the other conditions: only "Comme" and "Différent de" quote and
        ' escape the expression.
        Select Case oprerateur.Text
            Case "Comme" : txt_sql_2eme_groupe &= " WHERE (candidat." & mon_champs & " like '" & expression.Text.Replace("'", "''") & "') AND (candidat.etat <> 'ABSENT(E)' ) AND (candidat." & mon_total & "<=" & point.Text & ")"
            Case "Egal" : txt_sql_2eme_groupe &= " WHERE (candidat." & mon_champs & " =" & expression.Text & ") AND (candidat.etat <> 'ABSENT(E)' ) AND (candidat." & mon_total & "<=" & point.Text & ")"
            Case "Supérieur" : txt_sql_2eme_groupe &= " WHERE (candidat." & mon_champs & " >" & expression.Text & ") AND (candidat.etat <> 'ABSENT(E)' ) AND (candidat." & mon_total & "<=" & point.Text & ")"
            Case "Supérieur ou égal" : txt_sql_2eme_groupe &= " WHERE (candidat." & mon_champs & " >=" & expression.Text & ") AND (candidat.etat <> 'ABSENT(E)' ) AND (candidat." & mon_total & "<=" & point.Text & ")"
            Case "Inférieur" : txt_sql_2eme_groupe &= " WHERE (candidat." & mon_champs & " <" & expression.Text & ") AND (candidat.etat <> 'ABSENT(E)' ) AND (candidat." & mon_total & "<=" & point.Text & ")"
            Case "Inférieur ou égal" : txt_sql_2eme_groupe &= " WHERE (candidat." & mon_champs & " <=" & expression.Text & ") AND (candidat.etat <> 'ABSENT(E)' ) AND (candidat." & mon_total & "<=" & point.Text & ")"
            Case "Différent de" : txt_sql_2eme_groupe &= " WHERE (candidat." & mon_champs & " <> '" & expression.Text.Replace("'", "''") & "') AND (candidat.etat <> 'ABSENT(E)' ) AND (candidat." & mon_total & "<=" & point.Text & ")"
        End Select
    End Sub

    ''' <summary>
    ''' Starts the competition query as INSERT ... SELECT TOP n FROM candidat, with n taken as typed
    ''' from point. condition_concours then appends the WHERE and ORDER BY.
    ''' </summary>
    Private Sub code_concours()
        txt_sql_concours = Nothing
        ' The target table comes from type_admis: "Sélection" copies into selection, and any other
        ' value copies into resultat. The choice is kept in the shared monType.
        If type_admis.Text = "Sélection" Then monType = "selection" Else monType = "resultat"

        ' Each candidat column is copied to the column of the same name, except resultat, which
        ' receives the type_admis text as a quoted literal with doubled apostrophes. The SELECT
        ' brackets the 2n columns because their names begin with a digit.
        txt_sql_concours = "INSERT INTO " & monType & " ( N_ordre, N_inscrit, N_correction, centre, jury, nom, prenom, ne, lieu, N_etablissement, etablissement, autre, localite, eps, lv1, lv2, Eo, Ep, Ef, resultat, sexe, n1, n2, n3, n4, n5, n6, n7, n8, n9, n10, n11, n12, n13, n14, n15, total1, total_6eme, 2n1, 2n2, 2n3, 2n4, 2n5, 2n6, 2n7, 2n8, 2n9, 2n10, 2n11, 2n12, 2n13, 2n14, 2n15, oral, total2, etat, Candidature, login, date_heure, etat_inistial, etat_modifie, date_modification, code_entete, diplome, matricule, etape1, etape2, etape3, moy_etape, moy )
        SELECT TOP " & point.Text & " candidat.N_ordre, candidat.N_inscrit, candidat.N_correction, candidat.centre, candidat.jury, candidat.nom, candidat.prenom, candidat.ne, candidat.lieu, candidat.N_etablissement, candidat.etablissement, candidat.autre, candidat.localite, candidat.eps, candidat.lv1, candidat.lv2, candidat.Eo, candidat.Ep, candidat.Ef, '" & type_admis.Text.Replace("'", "''") & "', candidat.sexe, candidat.n1, candidat.n2, candidat.n3, candidat.n4, candidat.n5, candidat.n6, candidat.n7, candidat.n8, candidat.n9, candidat.n10, candidat.n11, candidat.n12, candidat.n13, candidat.n14, candidat.n15, candidat.total1, candidat.total_6eme, candidat.[2n1], candidat.[2n2], candidat.[2n3], candidat.[2n4], candidat.[2n5], candidat.[2n6], candidat.[2n7], candidat.[2n8], candidat.[2n9], candidat.[2n10], candidat.[2n11], candidat.[2n12], candidat.[2n13], candidat.[2n14], candidat.[2n15], candidat.oral, candidat.total2, candidat.etat, candidat.Candidature, candidat.login, candidat.date_heure, candidat.etat_inistial, candidat.etat_modifie, candidat.date_modification, candidat.code_entete, candidat.diplome, candidat.matricule, candidat.etape1, candidat.etape2, candidat.etape3, candidat.moy_etape, candidat.moy
        FROM candidat "

    End Sub
    ''' <summary>
    ''' Starts the second-group statement, an UPDATE of candidat that writes the literal 2eme groupe
    ''' into resultat. condition_2eme_groupe supplies the WHERE.
    ''' </summary>
    Private Sub code_2eme_groupe()
        txt_sql_2eme_groupe = Nothing
        ' monType is set to candidat, the table this statement changes, replacing any target table
        ' left by code_concours.
        monType = "candidat"
        txt_sql_2eme_groupe = "UPDATE candidat Set candidat.resultat= '2eme groupe' "
    End Sub
End Class
