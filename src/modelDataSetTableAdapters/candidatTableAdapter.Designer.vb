Namespace modelDataSetTableAdapters
    
    Partial Public Class candidatTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.OleDb.OleDbCommand(40) {}
            Me._commandCollection(0) = New Global.System.Data.OleDb.OleDbCommand
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT [2n1], [2n10], [2n11], [2n12], [2n13], [2n14], [2n15], [2n2], [2n3], [2n4]"& _ 
                ", [2n5], [2n6], [2n7], [2n8], [2n9], Candidature, Ef, Eo, Ep, N_correction, N_eta"& _ 
                "blissement, N_inscrit, N_ordre, autre, centre, code_entete, date_heure, date_mod"& _ 
                "ification, diplome, eps, etablissement, etape1, etape2, etape3, etat, etat_inist"& _ 
                "ial, etat_modifie, jury, lieu, localite, login, lv1, lv2, matricule, moy, moy_et"& _ 
                "ape, n1, n10, n11, n12, n13, n14, n15, n2, n3, n4, n5, n6, n7, n8, n9, nom, oral"& _ 
                ", prenom, resultat, sexe, total1, total2, total_6eme, ne FROM candidat ORDER BY "& _ 
                "Candidature, jury, Eo, nom, prenom, lv1, lv2, Ep, Ef"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.OleDb.OleDbCommand
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT      MAX(N_ordre) AS dernier_candidat, centre"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM          candidat"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE      (centre = ?)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"GROUP BY centre"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("centre", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "centre", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(2) = New Global.System.Data.OleDb.OleDbCommand
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "SELECT   MAX(N_correction) AS dernier"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM      candidat"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(3) = New Global.System.Data.OleDb.OleDbCommand
            Me._commandCollection(3).Connection = Me.Connection
            Me._commandCollection(3).CommandText = "SELECT [2n1], [2n10], [2n11], [2n12], [2n13], [2n14], [2n15], [2n2], [2n3], [2n4]"& _ 
                ", [2n5], [2n6], [2n7], [2n8], [2n9], Candidature, Ef, Eo, Ep, N_correction, N_eta"& _ 
                "blissement, N_inscrit, N_ordre, autre, centre, code_entete, date_heure, date_mod"& _ 
                "ification, diplome, eps, etablissement, etape1, etape2, etape3, etat, etat_inist"& _ 
                "ial, etat_modifie, jury, lieu, localite, login, lv1, lv2, matricule, moy, moy_et"& _ 
                "ape, n1, n10, n11, n12, n13, n14, n15, n2, n3, n4, n5, n6, n7, n8, n9, nom, oral"& _ 
                ", prenom, resultat, sexe, total1, total2, total_6eme, ne FROM candidat WHERE (ce"& _ 
                "ntre = ?) ORDER BY Eo, diplome, Candidature, jury, nom, prenom, lv1, lv2, Ep, Ef"
            Me._commandCollection(3).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("centre", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "centre", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(4) = New Global.System.Data.OleDb.OleDbCommand
            Me._commandCollection(4).Connection = Me.Connection
            Me._commandCollection(4).CommandText = "SELECT [2n1], [2n10], [2n11], [2n12], [2n13], [2n14], [2n15], [2n2], [2n3], [2n4]"& _ 
                ", [2n5], [2n6], [2n7], [2n8], [2n9], Candidature, Ef, Eo, Ep, N_correction, N_eta"& _ 
                "blissement, N_inscrit, N_ordre, autre, centre, code_entete, date_heure, date_mod"& _ 
                "ification, diplome, eps, etablissement, etape1, etape2, etape3, etat, etat_inist"& _ 
                "ial, etat_modifie, jury, lieu, localite, login, lv1, lv2, matricule, moy, moy_et"& _ 
                "ape, n1, n10, n11, n12, n13, n14, n15, n2, n3, n4, n5, n6, n7, n8, n9, nom, oral"& _ 
                ", prenom, resultat, sexe, total1, total2, total_6eme, ne FROM candidat WHERE (ce"& _ 
                "ntre = ?) AND (jury LIKE ?) ORDER BY centre, jury, Eo, lv2, ep, nom,prenom"
            Me._commandCollection(4).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("centre", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "centre", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("jury", Global.System.Data.OleDb.OleDbType.VarChar, 10, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "jury", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(5) = New Global.System.Data.OleDb.OleDbCommand
            Me._commandCollection(5).Connection = Me.Connection
            Me._commandCollection(5).CommandText = "SELECT [2n1], [2n10], [2n11], [2n12], [2n13], [2n14], [2n15], [2n2], [2n3], [2n4]"& _ 
                ", [2n5], [2n6], [2n7], [2n8], [2n9], Candidature, Ef, Eo, Ep, N_correction, N_eta"& _ 
                "blissement, N_inscrit, N_ordre, autre, centre, code_entete, date_heure, date_mod"& _ 
                "ification, diplome, eps, etablissement, etape1, etape2, etape3, etat, etat_inist"& _ 
                "ial, etat_modifie, jury, lieu, localite, login, lv1, lv2, matricule, moy, moy_et"& _ 
                "ape, n1, n10, n11, n12, n13, n14, n15, n2, n3, n4, n5, n6, n7, n8, n9, nom, oral"& _ 
                ", prenom, resultat, sexe, total1, total2, total_6eme, ne FROM candidat WHERE (ce"& _ 
                "ntre = ?) AND (Eo LIKE ?) ORDER BY centre, Eo, diplome,  nom, prenom"
            Me._commandCollection(5).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(5).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("centre", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "centre", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(5).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Eo", Global.System.Data.OleDb.OleDbType.VarChar, 20, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Eo", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(6) = New Global.System.Data.OleDb.OleDbCommand
            Me._commandCollection(6).Connection = Me.Connection
            Me._commandCollection(6).CommandText = "SELECT   [2n1], [2n10], [2n11], [2n12], [2n13], [2n14], [2n15], [2n2], [2n3], [2n"& _ 
                "4], [2n5], [2n6], [2n7], [2n8], [2n9], Candidature, Ef, Eo, Ep, N_correction, N_e"& _ 
                "tablissement, N_inscrit, N_ordre, autre, centre, code_entete, date_heure, date_m"& _ 
                "odification, diplome, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                eps, etablissement, etape1, etape2, etape3, etat, etat_"& _ 
                "inistial, etat_modifie, jury, lieu, localite, login, lv1, lv2, matricule, moy, m"& _ 
                "oy_etape, n1, n10, n11, n12, n13, n14, n15, n2, n3, n4, n5, n6, n7, n8, n9, nom,"& _ 
                " oral, prenom, resultat, sexe, total1, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                total2, total_6eme, ne"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM      candidat"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE   "& _ 
                "(centre = ?) AND (Eo LIKE ?)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ORDER BY centre, Eo, Candidature, nom, prenom"
            Me._commandCollection(6).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(6).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("centre", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "centre", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(6).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Eo", Global.System.Data.OleDb.OleDbType.VarChar, 20, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Eo", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(7) = New Global.System.Data.OleDb.OleDbCommand
            Me._commandCollection(7).Connection = Me.Connection
            Me._commandCollection(7).CommandText = "SELECT   [2n1], [2n10], [2n11], [2n12], [2n13], [2n14], [2n15], [2n2], [2n3], [2n"& _ 
                "4], [2n5], [2n6], [2n7], [2n8], [2n9], Candidature, Ef, Eo, Ep, N_correction, N_e"& _ 
                "tablissement, N_inscrit, N_ordre, autre, centre, code_entete, date_heure, date_m"& _ 
                "odification, diplome, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                eps, etablissement, etape1, etape2, etape3, etat, etat_"& _ 
                "inistial, etat_modifie, jury, lieu, localite, login, lv1, lv2, matricule, moy, m"& _ 
                "oy_etape, n1, n10, n11, n12, n13, n14, n15, n2, n3, n4, n5, n6, n7, n8, n9, nom,"& _ 
                " oral, prenom, resultat, sexe, total1, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                total2, total_6eme, ne"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM      candidat"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE   "& _ 
                "(centre = ?) AND (jury LIKE ?) AND (Eo LIKE ?)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ORDER BY centre, jury, lv2, Eo, nom, prenom"
            Me._commandCollection(7).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(7).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("centre", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "centre", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(7).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("jury", Global.System.Data.OleDb.OleDbType.VarChar, 10, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "jury", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(7).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Eo", Global.System.Data.OleDb.OleDbType.VarChar, 20, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Eo", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(8) = New Global.System.Data.OleDb.OleDbCommand
            Me._commandCollection(8).Connection = Me.Connection
            Me._commandCollection(8).CommandText = "SELECT [2n1], [2n10], [2n11], [2n12], [2n13], [2n14], [2n15], [2n2], [2n3], [2n4]"& _ 
                ", [2n5], [2n6], [2n7], [2n8], [2n9], Candidature, Ef, Eo, Ep, N_correction, N_eta"& _ 
                "blissement, N_inscrit, N_ordre, autre, centre, code_entete, date_heure, date_mod"& _ 
                "ification, diplome, eps, etablissement, etape1, etape2, etape3, etat, etat_inist"& _ 
                "ial, etat_modifie, jury, lieu, localite, login, lv1, lv2, matricule, moy, moy_et"& _ 
                "ape, n1, n10, n11, n12, n13, n14, n15, n2, n3, n4, n5, n6, n7, n8, n9, nom, oral"& _ 
                ", prenom, resultat, sexe, total1, total2, total_6eme, ne FROM candidat WHERE (no"& _ 
                "m LIKE ?) AND (prenom LIKE ?) AND (ne = ?) AND (lieu LIKE ?) ORDER BY Candidatur"& _ 
                "e, jury, Eo, nom, prenom, lv1, lv2, Ep, Ef"
            Me._commandCollection(8).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(8).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("nom", Global.System.Data.OleDb.OleDbType.VarChar, 30, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "nom", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(8).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("prenom", Global.System.Data.OleDb.OleDbType.VarChar, 100, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "prenom", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(8).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("ne", Global.System.Data.OleDb.OleDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "ne", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(8).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("lieu", Global.System.Data.OleDb.OleDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "lieu", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(9) = New Global.System.Data.OleDb.OleDbCommand
            Me._commandCollection(9).Connection = Me.Connection
            Me._commandCollection(9).CommandText = "SELECT [2n1], [2n10], [2n11], [2n12], [2n13], [2n14], [2n15], [2n2], [2n3], [2n4]"& _ 
                ", [2n5], [2n6], [2n7], [2n8], [2n9], Candidature, Ef, Eo, Ep, N_correction, N_eta"& _ 
                "blissement, N_inscrit, N_ordre, autre, centre, code_entete, date_heure, date_mod"& _ 
                "ification, diplome, eps, etablissement, etape1, etape2, etape3, etat, etat_inist"& _ 
                "ial, etat_modifie, jury, lieu, localite, login, lv1, lv2, matricule, moy, moy_et"& _ 
                "ape, n1, n10, n11, n12, n13, n14, n15, n2, n3, n4, n5, n6, n7, n8, n9, nom, oral"& _ 
                ", prenom, resultat, sexe, total1, total2, total_6eme, ne FROM candidat WHERE (N_"& _ 
                "inscrit = ?) AND (centre = ?) ORDER BY centre, N_inscrit"
            Me._commandCollection(9).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(9).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("N_inscrit", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "N_inscrit", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(9).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("centre", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "centre", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(10) = New Global.System.Data.OleDb.OleDbCommand
            Me._commandCollection(10).Connection = Me.Connection
            Me._commandCollection(10).CommandText = "SELECT [2n1], [2n10], [2n11], [2n12], [2n13], [2n14], [2n15], [2n2], [2n3], [2n4]"& _ 
                ", [2n5], [2n6], [2n7], [2n8], [2n9], Candidature, Ef, Eo, Ep, N_correction, N_eta"& _ 
                "blissement, N_inscrit, N_ordre, autre, centre, code_entete, date_heure, date_mod"& _ 
                "ification, diplome, eps, etablissement, etape1, etape2, etape3, etat, etat_inist"& _ 
                "ial, etat_modifie, jury, lieu, localite, login, lv1, lv2, matricule, moy, moy_et"& _ 
                "ape, n1, n10, n11, n12, n13, n14, n15, n2, n3, n4, n5, n6, n7, n8, n9, nom, oral"& _ 
                ", prenom, resultat, sexe, total1, total2, total_6eme, ne FROM candidat WHERE (no"& _ 
                "m IN (SELECT nom FROM candidat Tmp GROUP BY nom, prenom, ne, lieu HAVING (COUNT"& _ 
                "(*) > 1) AND (prenom = candidat.prenom) AND (ne = candidat.ne) AND (lieu = candi"& _ 
                "dat.lieu))) ORDER BY nom, prenom, ne, lieu"
            Me._commandCollection(10).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(11) = New Global.System.Data.OleDb.OleDbCommand
            Me._commandCollection(11).Connection = Me.Connection
            Me._commandCollection(11).CommandText = "SELECT [2n1], [2n10], [2n11], [2n12], [2n13], [2n14], [2n15], [2n2], [2n3], [2n4]"& _ 
                ", [2n5], [2n6], [2n7], [2n8], [2n9], Candidature, Ef, Eo, Ep, N_correction, N_eta"& _ 
                "blissement, N_inscrit, N_ordre, autre, centre, code_entete, date_heure, date_mod"& _ 
                "ification, diplome, eps, etablissement, etape1, etape2, etape3, etat, etat_inist"& _ 
                "ial, etat_modifie, jury, lieu, localite, login, lv1, lv2, matricule, moy, moy_et"& _ 
                "ape, n1, n10, n11, n12, n13, n14, n15, n2, n3, n4, n5, n6, n7, n8, n9, nom, oral"& _ 
                ", prenom, resultat, sexe, total1, total2, total_6eme, ne FROM candidat WHERE (N_"& _ 
                "ordre = ?)"
            Me._commandCollection(11).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(11).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("N_ordre", Global.System.Data.OleDb.OleDbType.Numeric, 0, Global.System.Data.ParameterDirection.Input, CType(18,Byte), CType(0,Byte), "N_ordre", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(12) = New Global.System.Data.OleDb.OleDbCommand
            Me._commandCollection(12).Connection = Me.Connection
            Me._commandCollection(12).CommandText = "SELECT [2n1], [2n10], [2n11], [2n12], [2n13], [2n14], [2n15], [2n2], [2n3], [2n4]"& _ 
                ", [2n5], [2n6], [2n7], [2n8], [2n9], Candidature, Ef, Eo, Ep, N_correction, N_eta"& _ 
                "blissement, N_inscrit, N_ordre, autre, centre, code_entete, date_heure, date_mod"& _ 
                "ification, diplome, eps, etablissement, etape1, etape2, etape3, etat, etat_inist"& _ 
                "ial, etat_modifie, jury, lieu, localite, login, lv1, lv2, matricule, moy, moy_et"& _ 
                "ape, n1, n10, n11, n12, n13, n14, n15, n2, n3, n4, n5, n6, n7, n8, n9, nom, oral"& _ 
                ", prenom, resultat, sexe, total1, total2, total_6eme, ne FROM candidat WHERE (ce"& _ 
                "ntre = ?) AND (jury LIKE ?) AND (lv1 LIKE ?) AND (lv2 LIKE ?) AND (Eo LIKE ?) AN"& _ 
                "D (Ep LIKE ?) AND (Ef LIKE ?) ORDER BY Candidature, jury, Eo, nom, prenom, lv1, "& _ 
                "lv2, Ep, Ef"
            Me._commandCollection(12).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(12).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("centre", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "centre", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(12).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("jury", Global.System.Data.OleDb.OleDbType.VarChar, 10, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "jury", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(12).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("lv1", Global.System.Data.OleDb.OleDbType.VarChar, 20, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "lv1", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(12).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("lv2", Global.System.Data.OleDb.OleDbType.VarChar, 20, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "lv2", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(12).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Eo", Global.System.Data.OleDb.OleDbType.VarChar, 20, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Eo", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(12).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Ep", Global.System.Data.OleDb.OleDbType.VarChar, 20, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Ep", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(12).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Ef", Global.System.Data.OleDb.OleDbType.VarChar, 20, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Ef", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(13) = New Global.System.Data.OleDb.OleDbCommand
            Me._commandCollection(13).Connection = Me.Connection
            Me._commandCollection(13).CommandText = "SELECT [2n1], [2n10], [2n11], [2n12], [2n13], [2n14], [2n15], [2n2], [2n3], [2n4]"& _ 
                ", [2n5], [2n6], [2n7], [2n8], [2n9], Candidature, Ef, Eo, Ep, N_correction, N_eta"& _ 
                "blissement, N_inscrit, N_ordre, autre, centre, code_entete, date_heure, date_mod"& _ 
                "ification, diplome, eps, etablissement, etape1, etape2, etape3, etat, etat_inist"& _ 
                "ial, etat_modifie, jury, lieu, localite, login, lv1, lv2, matricule, moy, moy_et"& _ 
                "ape, n1, n10, n11, n12, n13, n14, n15, n2, n3, n4, n5, n6, n7, n8, n9, nom, oral"& _ 
                ", prenom, resultat, sexe, total1, total2, total_6eme, ne FROM candidat WHERE (ju"& _ 
                "ry LIKE ?) AND (lv1 LIKE ?) AND (lv2 LIKE ?) AND (Eo LIKE ?) AND (Ep LIKE ?) AND"& _ 
                " (Ef LIKE ?) ORDER BY Candidature, jury, Eo, nom, prenom, lv1, lv2, Ep, Ef"
            Me._commandCollection(13).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(13).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("jury", Global.System.Data.OleDb.OleDbType.VarChar, 10, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "jury", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(13).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("lv1", Global.System.Data.OleDb.OleDbType.VarChar, 20, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "lv1", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(13).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("lv2", Global.System.Data.OleDb.OleDbType.VarChar, 20, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "lv2", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(13).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Eo", Global.System.Data.OleDb.OleDbType.VarChar, 20, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Eo", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(13).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Ep", Global.System.Data.OleDb.OleDbType.VarChar, 20, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Ep", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(13).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Ef", Global.System.Data.OleDb.OleDbType.VarChar, 20, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Ef", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(14) = New Global.System.Data.OleDb.OleDbCommand
            Me._commandCollection(14).Connection = Me.Connection
            Me._commandCollection(14).CommandText = "SELECT [2n1], [2n10], [2n11], [2n12], [2n13], [2n14], [2n15], [2n2], [2n3], [2n4]"& _ 
                ", [2n5], [2n6], [2n7], [2n8], [2n9], Candidature, Ef, Eo, Ep, N_correction, N_eta"& _ 
                "blissement, N_inscrit, N_ordre, autre, centre, code_entete, date_heure, date_mod"& _ 
                "ification, diplome, eps, etablissement, etape1, etape2, etape3, etat, etat_inist"& _ 
                "ial, etat_modifie, jury, lieu, localite, login, lv1, lv2, matricule, moy, moy_et"& _ 
                "ape, n1, n10, n11, n12, n13, n14, n15, n2, n3, n4, n5, n6, n7, n8, n9, nom, oral"& _ 
                ", prenom, resultat, sexe, total1, total2, total_6eme, ne FROM candidat WHERE (N_"& _ 
                "etablissement = ?) AND (centre = ?)"
            Me._commandCollection(14).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(14).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("N_etablissement", Global.System.Data.OleDb.OleDbType.Numeric, 0, Global.System.Data.ParameterDirection.Input, CType(18,Byte), CType(0,Byte), "N_etablissement", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(14).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("centre", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "centre", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(15) = New Global.System.Data.OleDb.OleDbCommand
            Me._commandCollection(15).Connection = Me.Connection
            Me._commandCollection(15).CommandText = "SELECT [2n1], [2n10], [2n11], [2n12], [2n13], [2n14], [2n15], [2n2], [2n3], [2n4]"& _ 
                ", [2n5], [2n6], [2n7], [2n8], [2n9], Candidature, Ef, Eo, Ep, N_correction, N_eta"& _ 
                "blissement, N_inscrit, N_ordre, autre, centre, code_entete, date_heure, date_mod"& _ 
                "ification, diplome, eps, etablissement, etape1, etape2, etape3, etat, etat_inist"& _ 
                "ial, etat_modifie, jury, lieu, localite, login, lv1, lv2, matricule, moy, moy_et"& _ 
                "ape, n1, n10, n11, n12, n13, n14, n15, n2, n3, n4, n5, n6, n7, n8, n9, nom, oral"& _ 
                ", prenom, resultat, sexe, total1, total2, total_6eme, ne FROM candidat WHERE (ce"& _ 
                "ntre = ?) AND (jury LIKE ?) ORDER BY N_inscrit"
            Me._commandCollection(15).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(15).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("centre", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "centre", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(15).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("jury", Global.System.Data.OleDb.OleDbType.VarChar, 10, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "jury", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(16) = New Global.System.Data.OleDb.OleDbCommand
            Me._commandCollection(16).Connection = Me.Connection
            Me._commandCollection(16).CommandText = "SELECT [2n1], [2n10], [2n11], [2n12], [2n13], [2n14], [2n15], [2n2], [2n3], [2n4]"& _ 
                ", [2n5], [2n6], [2n7], [2n8], [2n9], Candidature, Ef, Eo, Ep, N_correction, N_eta"& _ 
                "blissement, N_inscrit, N_ordre, autre, centre, code_entete, date_heure, date_mod"& _ 
                "ification, diplome, eps, etablissement, etape1, etape2, etape3, etat, etat_inist"& _ 
                "ial, etat_modifie, jury, lieu, localite, login, lv1, lv2, matricule, moy, moy_et"& _ 
                "ape, n1, n10, n11, n12, n13, n14, n15, n2, n3, n4, n5, n6, n7, n8, n9, nom, oral"& _ 
                ", prenom, resultat, sexe, total1, total2, total_6eme, ne FROM candidat WHERE (N_"& _ 
                "correction >= ?) AND (N_correction <= ?) AND (localite LIKE ?) AND (resultat = '"& _ 
                "2eme groupe') ORDER BY N_correction"
            Me._commandCollection(16).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(16).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("N_correction", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "N_correction", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(16).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("N_correction1", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "N_correction", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(16).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("localite", Global.System.Data.OleDb.OleDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "localite", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(17) = New Global.System.Data.OleDb.OleDbCommand
            Me._commandCollection(17).Connection = Me.Connection
            Me._commandCollection(17).CommandText = "SELECT [2n1], [2n10], [2n11], [2n12], [2n13], [2n14], [2n15], [2n2], [2n3], [2n4]"& _ 
                ", [2n5], [2n6], [2n7], [2n8], [2n9], Candidature, Ef, Eo, Ep, N_correction, N_eta"& _ 
                "blissement, N_inscrit, N_ordre, autre, centre, code_entete, date_heure, date_mod"& _ 
                "ification, diplome, eps, etablissement, etape1, etape2, etape3, etat, etat_inist"& _ 
                "ial, etat_modifie, jury, lieu, localite, login, lv1, lv2, matricule, moy, moy_et"& _ 
                "ape, n1, n10, n11, n12, n13, n14, n15, n2, n3, n4, n5, n6, n7, n8, n9, nom, oral"& _ 
                ", prenom, resultat, sexe, total1, total2, total_6eme, ne FROM candidat WHERE (ce"& _ 
                "ntre = ?) AND (jury LIKE ?) AND (resultat LIKE '2eme groupe') AND (Eo LIKE ?) OR"& _ 
                "DER BY N_inscrit"
            Me._commandCollection(17).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(17).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("centre", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "centre", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(17).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("jury", Global.System.Data.OleDb.OleDbType.VarChar, 10, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "jury", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(17).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Eo", Global.System.Data.OleDb.OleDbType.VarChar, 20, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Eo", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(18) = New Global.System.Data.OleDb.OleDbCommand
            Me._commandCollection(18).Connection = Me.Connection
            Me._commandCollection(18).CommandText = "SELECT [2n1], [2n10], [2n11], [2n12], [2n13], [2n14], [2n15], [2n2], [2n3], [2n4]"& _ 
                ", [2n5], [2n6], [2n7], [2n8], [2n9], Candidature, Ef, Eo, Ep, N_correction, N_eta"& _ 
                "blissement, N_inscrit, N_ordre, autre, centre, code_entete, date_heure, date_mod"& _ 
                "ification, diplome, eps, etablissement, etape1, etape2, etape3, etat, etat_inist"& _ 
                "ial, etat_modifie, jury, lieu, localite, login, lv1, lv2, matricule, moy, moy_et"& _ 
                "ape, n1, n10, n11, n12, n13, n14, n15, n2, n3, n4, n5, n6, n7, n8, n9, nom, oral"& _ 
                ", prenom, resultat, sexe, total1, total2, total_6eme, ne FROM candidat WHERE (ce"& _ 
                "ntre = ?) AND (jury LIKE ?) ORDER BY diplome, Candidature, jury, Eo, nom, prenom"& _ 
                ", lv1, lv2, Ep, Ef"
            Me._commandCollection(18).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(18).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("centre", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "centre", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(18).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("jury", Global.System.Data.OleDb.OleDbType.VarChar, 10, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "jury", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(19) = New Global.System.Data.OleDb.OleDbCommand
            Me._commandCollection(19).Connection = Me.Connection
            Me._commandCollection(19).CommandText = "SELECT [2n1], [2n10], [2n11], [2n12], [2n13], [2n14], [2n15], [2n2], [2n3], [2n4]"& _ 
                ", [2n5], [2n6], [2n7], [2n8], [2n9], Candidature, Ef, Eo, Ep, N_correction, N_eta"& _ 
                "blissement, N_inscrit, N_ordre, autre, centre, code_entete, date_heure, date_mod"& _ 
                "ification, diplome, eps, etablissement, etape1, etape2, etape3, etat, etat_inist"& _ 
                "ial, etat_modifie, jury, lieu, localite, login, lv1, lv2, matricule, moy, moy_et"& _ 
                "ape, n1, n10, n11, n12, n13, n14, n15, n2, n3, n4, n5, n6, n7, n8, n9, nom, oral"& _ 
                ", prenom, resultat, sexe, total1, total2, total_6eme, ne FROM candidat WHERE (N_"& _ 
                "correction >= ?) AND (N_correction <= ?) AND (localite LIKE ?) ORDER BY N_correc"& _ 
                "tion"
            Me._commandCollection(19).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(19).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("N_correction", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "N_correction", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(19).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("N_correction1", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "N_correction", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(19).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("localite", Global.System.Data.OleDb.OleDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "localite", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(20) = New Global.System.Data.OleDb.OleDbCommand
            Me._commandCollection(20).Connection = Me.Connection
            Me._commandCollection(20).CommandText = "SELECT   [2n1], [2n10], [2n11], [2n12], [2n13], [2n14], [2n15], [2n2], [2n3], [2n"& _ 
                "4], [2n5], [2n6], [2n7], [2n8], [2n9], Candidature, Ef, Eo, Ep, N_correction, N_e"& _ 
                "tablissement, N_inscrit, N_ordre, autre, centre, code_entete, date_heure, date_m"& _ 
                "odification, diplome, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                eps, etablissement, etape1, etape2, etape3, etat, etat_"& _ 
                "inistial, etat_modifie, jury, lieu, localite, login, lv1, lv2, matricule, moy, m"& _ 
                "oy_etape, n1, n10, n11, n12, n13, n14, n15, n2, n3, n4, n5, n6, n7, n8, n9, nom,"& _ 
                " oral, prenom, resultat, sexe, total1, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                total2, total_6eme, ne"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM      candidat"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE   "& _ 
                "(centre = ?) AND (Eo LIKE ?) AND (jury LIKE ?)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ORDER BY N_inscrit, Eo, "& _ 
                "diplome, Candidature, jury, nom, prenom, lv1, lv2, Ep, Ef"
            Me._commandCollection(20).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(20).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("centre", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "centre", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(20).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Eo", Global.System.Data.OleDb.OleDbType.VarChar, 20, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Eo", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(20).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("jury", Global.System.Data.OleDb.OleDbType.VarChar, 10, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "jury", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(21) = New Global.System.Data.OleDb.OleDbCommand
            Me._commandCollection(21).Connection = Me.Connection
            Me._commandCollection(21).CommandText = "SELECT [2n1], [2n10], [2n11], [2n12], [2n13], [2n14], [2n15], [2n2], [2n3], [2n4]"& _ 
                ", [2n5], [2n6], [2n7], [2n8], [2n9], Candidature, Ef, Eo, Ep, N_correction, N_eta"& _ 
                "blissement, N_inscrit, N_ordre, autre, centre, code_entete, date_heure, date_mod"& _ 
                "ification, diplome, eps, etablissement, etape1, etape2, etape3, etat, etat_inist"& _ 
                "ial, etat_modifie, jury, lieu, localite, login, lv1, lv2, matricule, moy, moy_et"& _ 
                "ape, n1, n10, n11, n12, n13, n14, n15, n2, n3, n4, n5, n6, n7, n8, n9, nom, oral"& _ 
                ", prenom, resultat, sexe, total1, total2, total_6eme, ne FROM candidat WHERE (ce"& _ 
                "ntre = ?) AND (Eo LIKE ?) AND (jury LIKE ?) ORDER BY diplome, Candidature, jury,"& _ 
                " Eo, nom, prenom, lv1, lv2, Ep, Ef"
            Me._commandCollection(21).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(21).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("centre", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "centre", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(21).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Eo", Global.System.Data.OleDb.OleDbType.VarChar, 20, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Eo", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(21).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("jury", Global.System.Data.OleDb.OleDbType.VarChar, 10, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "jury", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(22) = New Global.System.Data.OleDb.OleDbCommand
            Me._commandCollection(22).Connection = Me.Connection
            Me._commandCollection(22).CommandText = "SELECT [2n1], [2n10], [2n11], [2n12], [2n13], [2n14], [2n15], [2n2], [2n3], [2n4]"& _ 
                ", [2n5], [2n6], [2n7], [2n8], [2n9], Candidature, Ef, Eo, Ep, N_correction, N_eta"& _ 
                "blissement, N_inscrit, N_ordre, autre, centre, code_entete, date_heure, date_mod"& _ 
                "ification, diplome, eps, etablissement, etape1, etape2, etape3, etat, etat_inist"& _ 
                "ial, etat_modifie, jury, lieu, localite, login, lv1, lv2, matricule, moy, moy_et"& _ 
                "ape, n1, n10, n11, n12, n13, n14, n15, n2, n3, n4, n5, n6, n7, n8, n9, nom, oral"& _ 
                ", prenom, resultat, sexe, total1, total2, total_6eme, ne FROM candidat WHERE (ce"& _ 
                "ntre = ?) AND (jury LIKE ?) ORDER BY N_inscrit"
            Me._commandCollection(22).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(22).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("centre", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "centre", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(22).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("jury", Global.System.Data.OleDb.OleDbType.VarChar, 10, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "jury", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(23) = New Global.System.Data.OleDb.OleDbCommand
            Me._commandCollection(23).Connection = Me.Connection
            Me._commandCollection(23).CommandText = "SELECT [2n1], [2n10], [2n11], [2n12], [2n13], [2n14], [2n15], [2n2], [2n3], [2n4]"& _ 
                ", [2n5], [2n6], [2n7], [2n8], [2n9], Candidature, Ef, Eo, Ep, N_correction, N_eta"& _ 
                "blissement, N_inscrit, N_ordre, autre, centre, code_entete, date_heure, date_mod"& _ 
                "ification, diplome, eps, etablissement, etape1, etape2, etape3, etat, etat_inist"& _ 
                "ial, etat_modifie, jury, lieu, localite, login, lv1, lv2, matricule, moy, moy_et"& _ 
                "ape, n1, n10, n11, n12, n13, n14, n15, n2, n3, n4, n5, n6, n7, n8, n9, nom, oral"& _ 
                ", prenom, resultat, sexe, total1, total2, total_6eme, ne FROM candidat WHERE (Eo"& _ 
                " IS NULL) ORDER BY Candidature, jury, Eo, nom, prenom, lv1, lv2, Ep, Ef"
            Me._commandCollection(23).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(24) = New Global.System.Data.OleDb.OleDbCommand
            Me._commandCollection(24).Connection = Me.Connection
            Me._commandCollection(24).CommandText = "SELECT [2n1], [2n10], [2n11], [2n12], [2n13], [2n14], [2n15], [2n2], [2n3], [2n4]"& _ 
                ", [2n5], [2n6], [2n7], [2n8], [2n9], Candidature, Ef, Eo, Ep, N_correction, N_eta"& _ 
                "blissement, N_inscrit, N_ordre, autre, centre, code_entete, date_heure, date_mod"& _ 
                "ification, diplome, eps, etablissement, etape1, etape2, etape3, etat, etat_inist"& _ 
                "ial, etat_modifie, jury, lieu, localite, login, lv1, lv2, matricule, moy, moy_et"& _ 
                "ape, n1, n10, n11, n12, n13, n14, n15, n2, n3, n4, n5, n6, n7, n8, n9, nom, oral"& _ 
                ", prenom, resultat, sexe, total1, total2, total_6eme, ne FROM candidat WHERE (Eo"& _ 
                " LIKE ?) AND (moy >= ?) ORDER BY moy DESC"
            Me._commandCollection(24).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(24).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Eo", Global.System.Data.OleDb.OleDbType.VarChar, 20, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Eo", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(24).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("moy", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "moy", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(25) = New Global.System.Data.OleDb.OleDbCommand
            Me._commandCollection(25).Connection = Me.Connection
            Me._commandCollection(25).CommandText = "SELECT [2n1], [2n10], [2n11], [2n12], [2n13], [2n14], [2n15], [2n2], [2n3], [2n4]"& _ 
                ", [2n5], [2n6], [2n7], [2n8], [2n9], Candidature, Ef, Eo, Ep, N_correction, N_eta"& _ 
                "blissement, N_inscrit, N_ordre, autre, centre, code_entete, date_heure, date_mod"& _ 
                "ification, diplome, eps, etablissement, etape1, etape2, etape3, etat, etat_inist"& _ 
                "ial, etat_modifie, jury, lieu, localite, login, lv1, lv2, matricule, moy, moy_et"& _ 
                "ape, n1, n10, n11, n12, n13, n14, n15, n2, n3, n4, n5, n6, n7, n8, n9, nom, oral"& _ 
                ", prenom, resultat, sexe, total1, total2, total_6eme, ne FROM candidat WHERE (Eo"& _ 
                " = ?) AND (moy >= ?) AND (moy <= ?) ORDER BY moy DESC"
            Me._commandCollection(25).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(25).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Eo", Global.System.Data.OleDb.OleDbType.VarChar, 20, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Eo", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(25).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("moy", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "moy", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(25).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("moy1", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "moy", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(26) = New Global.System.Data.OleDb.OleDbCommand
            Me._commandCollection(26).Connection = Me.Connection
            Me._commandCollection(26).CommandText = "SELECT [2n1], [2n10], [2n11], [2n12], [2n13], [2n14], [2n15], [2n2], [2n3], [2n4]"& _ 
                ", [2n5], [2n6], [2n7], [2n8], [2n9], Candidature, Ef, Eo, Ep, N_correction, N_eta"& _ 
                "blissement, N_inscrit, N_ordre, autre, centre, code_entete, date_heure, date_mod"& _ 
                "ification, diplome, eps, etablissement, etape1, etape2, etape3, etat, etat_inist"& _ 
                "ial, etat_modifie, jury, lieu, localite, login, lv1, lv2, matricule, moy, moy_et"& _ 
                "ape, n1, n10, n11, n12, n13, n14, n15, n2, n3, n4, n5, n6, n7, n8, n9, nom, oral"& _ 
                ", prenom, resultat, sexe, total1, total2, total_6eme, ne FROM candidat WHERE (to"& _ 
                "tal_6eme >= ?) AND (Eo LIKE ?) ORDER BY total1 DESC"
            Me._commandCollection(26).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(26).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("total_6eme", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "total_6eme", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(26).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Eo", Global.System.Data.OleDb.OleDbType.VarChar, 20, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Eo", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(27) = New Global.System.Data.OleDb.OleDbCommand
            Me._commandCollection(27).Connection = Me.Connection
            Me._commandCollection(27).CommandText = "SELECT [2n1], [2n10], [2n11], [2n12], [2n13], [2n14], [2n15], [2n2], [2n3], [2n4]"& _ 
                ", [2n5], [2n6], [2n7], [2n8], [2n9], Candidature, Ef, Eo, Ep, N_correction, N_eta"& _ 
                "blissement, N_inscrit, N_ordre, autre, centre, code_entete, date_heure, date_mod"& _ 
                "ification, diplome, eps, etablissement, etape1, etape2, etape3, etat, etat_inist"& _ 
                "ial, etat_modifie, jury, lieu, localite, login, lv1, lv2, matricule, moy, moy_et"& _ 
                "ape, n1, n10, n11, n12, n13, n14, n15, n2, n3, n4, n5, n6, n7, n8, n9, nom, oral"& _ 
                ", prenom, resultat, sexe, total1, total2, total_6eme, ne FROM candidat WHERE (to"& _ 
                "tal_6eme >= ?) AND (total_6eme <= ?) AND (Eo = ?) ORDER BY total_6eme DESC"
            Me._commandCollection(27).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(27).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("total_6eme", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "total_6eme", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(27).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("total_6eme1", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "total_6eme", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(27).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Eo", Global.System.Data.OleDb.OleDbType.VarChar, 20, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Eo", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(28) = New Global.System.Data.OleDb.OleDbCommand
            Me._commandCollection(28).Connection = Me.Connection
            Me._commandCollection(28).CommandText = "SELECT [2n1], [2n10], [2n11], [2n12], [2n13], [2n14], [2n15], [2n2], [2n3], [2n4]"& _ 
                ", [2n5], [2n6], [2n7], [2n8], [2n9], Candidature, Ef, Eo, Ep, N_correction, N_eta"& _ 
                "blissement, N_inscrit, N_ordre, autre, centre, code_entete, date_heure, date_mod"& _ 
                "ification, diplome, eps, etablissement, etape1, etape2, etape3, etat, etat_inist"& _ 
                "ial, etat_modifie, jury, lieu, localite, login, lv1, lv2, matricule, moy, moy_et"& _ 
                "ape, n1, n10, n11, n12, n13, n14, n15, n2, n3, n4, n5, n6, n7, n8, n9, nom, oral"& _ 
                ", prenom, resultat, sexe, total1, total2, total_6eme, ne FROM candidat ORDER BY "& _ 
                "Eo, localite, centre, N_inscrit"
            Me._commandCollection(28).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(29) = New Global.System.Data.OleDb.OleDbCommand
            Me._commandCollection(29).Connection = Me.Connection
            Me._commandCollection(29).CommandText = "SELECT     [2n1], [2n10], [2n11], [2n12], [2n13], [2n14], [2n15], [2n2], [2n3], [2"& _ 
                "n4], [2n5], [2n6], [2n7], [2n8], [2n9], Candidature, Ef, Eo, Ep, N_correction, N_"& _ 
                "etablissement, N_inscrit, N_ordre, autre, centre, code_entete, date_heure, date_"& _ 
                "modification, diplome, eps, etablissement, etape1, etape2, etape3, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                  etat, etat_inistial, etat_modifie, jury, lieu, localite, "& _ 
                "login, lv1, lv2, matricule, moy, moy_etape, n1, n10, n11, n12, n13, n14, n15, n2"& _ 
                ", n3, n4, n5, n6, n7, n8, n9, nom, oral, prenom, resultat, sexe, total1, total2,"& _ 
                " total_6eme, ne"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM        candidat"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE     (moy >= ?) AND (moy <="& _ 
                " ?) AND (Eo LIKE ?)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ORDER BY moy DESC"
            Me._commandCollection(29).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(29).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("moy", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "moy", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(29).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("moy1", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "moy", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(29).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Eo", Global.System.Data.OleDb.OleDbType.VarChar, 20, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Eo", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(30) = New Global.System.Data.OleDb.OleDbCommand
            Me._commandCollection(30).Connection = Me.Connection
            Me._commandCollection(30).CommandText = "SELECT   [2n1], [2n10], [2n11], [2n12], [2n13], [2n14], [2n15], [2n2], [2n3], [2n"& _ 
                "4], [2n5], [2n6], [2n7], [2n8], [2n9], Candidature, Ef, Eo, Ep, N_correction, N_e"& _ 
                "tablissement, N_inscrit, N_ordre, autre, centre, code_entete, date_heure, date_m"& _ 
                "odification, diplome, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                eps, etablissement, etape1, etape2, etape3, etat, etat_"& _ 
                "inistial, etat_modifie, jury, lieu, localite, login, lv1, lv2, matricule, moy, m"& _ 
                "oy_etape, n1, n10, n11, n12, n13, n14, n15, n2, n3, n4, n5, n6, n7, n8, n9, nom,"& _ 
                " oral, prenom, resultat, sexe, total1, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                total2, total_6eme, ne"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM      candidat"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE   "& _ 
                "(N_etablissement = ?)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ORDER BY N_inscrit, Candidature, jury, Eo, nom,"& _ 
                " prenom, lv1, lv2, Ep, Ef"
            Me._commandCollection(30).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(30).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("N_etablissement", Global.System.Data.OleDb.OleDbType.Numeric, 0, Global.System.Data.ParameterDirection.Input, CType(18,Byte), CType(0,Byte), "N_etablissement", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(31) = New Global.System.Data.OleDb.OleDbCommand
            Me._commandCollection(31).Connection = Me.Connection
            Me._commandCollection(31).CommandText = "SELECT   [2n1], [2n10], [2n11], [2n12], [2n13], [2n14], [2n15], [2n2], [2n3], [2n"& _ 
                "4], [2n5], [2n6], [2n7], [2n8], [2n9], Candidature, Ef, Eo, Ep, N_correction, N_e"& _ 
                "tablissement, N_inscrit, N_ordre, autre, centre, code_entete, date_heure, date_m"& _ 
                "odification, diplome, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                eps, etablissement, etape1, etape2, etape3, etat, etat_"& _ 
                "inistial, etat_modifie, jury, lieu, localite, login, lv1, lv2, matricule, moy, m"& _ 
                "oy_etape, n1, n10, n11, n12, n13, n14, n15, n2, n3, n4, n5, n6, n7, n8, n9, nom,"& _ 
                " oral, prenom, resultat, sexe, total1, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                total2, total_6eme, ne"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM      candidat"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE   "& _ 
                "(localite LIKE ?)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ORDER BY Eo, localite, centre, N_inscrit"
            Me._commandCollection(31).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(31).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("localite", Global.System.Data.OleDb.OleDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "localite", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(32) = New Global.System.Data.OleDb.OleDbCommand
            Me._commandCollection(32).Connection = Me.Connection
            Me._commandCollection(32).CommandText = "SELECT          [2n1], [2n10], [2n11], [2n12], [2n13], [2n14], [2n15], [2n2], ["& _ 
                "2n3], [2n4], [2n5], [2n6], [2n7], [2n8], [2n9], Candidature, Ef, Eo, Ep, N_correc"& _ 
                "tion, N_etablissement, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                            N_inscrit, N_ordre, autre, centre, code_entete,"& _ 
                " date_heure, date_modification, diplome, eps, etablissement, etape1, etape2, etap"& _ 
                "e3, etat, etat_inistial, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                            etat_modifie, jury, lieu, localite, lo"& _ 
                "gin, lv1, lv2, matricule, moy, moy_etape, n1, n10, n11, n12, n13, n14, n15, n2, n"& _ 
                "3, n4, n5, n6, n7, n8, n9, nom, oral, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                            prenom, resultat, sexe, total1, t"& _ 
                "otal2, total_6eme, ne"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM              candidat"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE          (Eo LIKE ?)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ORDER B"& _ 
                "Y   Candidature, jury, Eo, nom, prenom, lv1, lv2, Ep, Ef"
            Me._commandCollection(32).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(32).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Eo", Global.System.Data.OleDb.OleDbType.WChar, 20, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Eo", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(33) = New Global.System.Data.OleDb.OleDbCommand
            Me._commandCollection(33).Connection = Me.Connection
            Me._commandCollection(33).CommandText = "SELECT [2n1], [2n10], [2n11], [2n12], [2n13], [2n14], [2n15], [2n2], [2n3], [2n4]"& _ 
                ", [2n5], [2n6], [2n7], [2n8], [2n9], Candidature, Ef, Eo, Ep, N_correction, N_eta"& _ 
                "blissement, N_inscrit, N_ordre, autre, centre, code_entete, date_heure, date_mod"& _ 
                "ification, diplome, eps, etablissement, etape1, etape2, etape3, etat, etat_inist"& _ 
                "ial, etat_modifie, jury, lieu, localite, login, lv1, lv2, matricule, moy, moy_et"& _ 
                "ape, n1, n10, n11, n12, n13, n14, n15, n2, n3, n4, n5, n6, n7, n8, n9, nom, oral"& _ 
                ", prenom, resultat, sexe, total1, total2, total_6eme, ne FROM candidat WHERE (ce"& _ 
                "ntre = ?) AND (jury LIKE ?) AND (Eo LIKE ?) ORDER BY Candidature, jury, Eo, nom,"& _ 
                " prenom, lv1, lv2, Ep, Ef"
            Me._commandCollection(33).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(33).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("centre", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "centre", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(33).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("jury", Global.System.Data.OleDb.OleDbType.VarChar, 10, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "jury", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(33).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Eo", Global.System.Data.OleDb.OleDbType.VarChar, 20, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Eo", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(34) = New Global.System.Data.OleDb.OleDbCommand
            Me._commandCollection(34).Connection = Me.Connection
            Me._commandCollection(34).CommandText = "SELECT [2n1], [2n10], [2n11], [2n12], [2n13], [2n14], [2n15], [2n2], [2n3], [2n4]"& _ 
                ", [2n5], [2n6], [2n7], [2n8], [2n9], Candidature, Ef, Eo, Ep, N_correction, N_eta"& _ 
                "blissement, N_inscrit, N_ordre, autre, centre, code_entete, date_heure, date_mod"& _ 
                "ification, diplome, eps, etablissement, etape1, etape2, etape3, etat, etat_inist"& _ 
                "ial, etat_modifie, jury, lieu, localite, login, lv1, lv2, matricule, moy, moy_et"& _ 
                "ape, n1, n10, n11, n12, n13, n14, n15, n2, n3, n4, n5, n6, n7, n8, n9, nom, oral"& _ 
                ", prenom, resultat, sexe, total1, total2, total_6eme, ne FROM candidat WHERE (no"& _ 
                "m LIKE ?) AND (prenom LIKE ?) AND (lieu LIKE ?) ORDER BY Candidature, jury, Eo, "& _ 
                "nom, prenom, lv1, lv2, Ep, Ef"
            Me._commandCollection(34).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(34).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("nom", Global.System.Data.OleDb.OleDbType.VarChar, 30, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "nom", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(34).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("prenom", Global.System.Data.OleDb.OleDbType.VarChar, 100, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "prenom", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(34).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("lieu", Global.System.Data.OleDb.OleDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "lieu", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(35) = New Global.System.Data.OleDb.OleDbCommand
            Me._commandCollection(35).Connection = Me.Connection
            Me._commandCollection(35).CommandText = "SELECT [2n1], [2n10], [2n11], [2n12], [2n13], [2n14], [2n15], [2n2], [2n3], [2n4]"& _ 
                ", [2n5], [2n6], [2n7], [2n8], [2n9], Candidature, Ef, Eo, Ep, N_correction, N_eta"& _ 
                "blissement, N_inscrit, N_ordre, autre, centre, code_entete, date_heure, date_mod"& _ 
                "ification, diplome, eps, etablissement, etape1, etape2, etape3, etat, etat_inist"& _ 
                "ial, etat_modifie, jury, lieu, localite, login, lv1, lv2, matricule, moy, moy_et"& _ 
                "ape, n1, n10, n11, n12, n13, n14, n15, n2, n3, n4, n5, n6, n7, n8, n9, nom, oral"& _ 
                ", prenom, resultat, sexe, total1, total2, total_6eme, ne FROM candidat WHERE (ce"& _ 
                "ntre >= ?) AND (centre <= ?) ORDER BY centre, N_inscrit"
            Me._commandCollection(35).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(35).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("centre", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "centre", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(35).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("centre1", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "centre", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(36) = New Global.System.Data.OleDb.OleDbCommand
            Me._commandCollection(36).Connection = Me.Connection
            Me._commandCollection(36).CommandText = "SELECT   [2n1], [2n10], [2n11], [2n12], [2n13], [2n14], [2n15], [2n2], [2n3], [2n"& _ 
                "4], [2n5], [2n6], [2n7], [2n8], [2n9], Candidature, Ef, Eo, Ep, N_correction, N_e"& _ 
                "tablissement, N_inscrit, N_ordre, autre, centre, code_entete, date_heure, date_m"& _ 
                "odification, diplome, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                eps, etablissement, etape1, etape2, etape3, etat, etat_"& _ 
                "inistial, etat_modifie, jury, lieu, localite, login, lv1, lv2, matricule, moy, m"& _ 
                "oy_etape, n1, n10, n11, n12, n13, n14, n15, n2, n3, n4, n5, n6, n7, n8, n9, nom,"& _ 
                " oral, prenom, resultat, sexe, total1, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                total2, total_6eme, ne"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM      candidat"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE   "& _ 
                "(N_correction >= ?) AND (N_correction <= ?)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ORDER BY centre, N_correc"& _ 
                "tion, Eo"
            Me._commandCollection(36).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(36).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("N_correction", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "N_correction", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(36).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("N_correction1", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "N_correction", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(37) = New Global.System.Data.OleDb.OleDbCommand
            Me._commandCollection(37).Connection = Me.Connection
            Me._commandCollection(37).CommandText = "SELECT [2n1], [2n10], [2n11], [2n12], [2n13], [2n14], [2n15], [2n2], [2n3], [2n4]"& _ 
                ", [2n5], [2n6], [2n7], [2n8], [2n9], Candidature, Ef, Eo, Ep, N_correction, N_eta"& _ 
                "blissement, N_inscrit, N_ordre, autre, centre, code_entete, date_heure, date_mod"& _ 
                "ification, diplome, eps, etablissement, etape1, etape2, etape3, etat, etat_inist"& _ 
                "ial, etat_modifie, jury, lieu, localite, login, lv1, lv2, matricule, moy, moy_et"& _ 
                "ape, n1, n10, n11, n12, n13, n14, n15, n2, n3, n4, n5, n6, n7, n8, n9, nom, oral"& _ 
                ", prenom, resultat, sexe, total1, total2, total_6eme, ne FROM candidat WHERE (ce"& _ 
                "ntre = ?) AND (jury LIKE ?) ORDER BY N_ordre"
            Me._commandCollection(37).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(37).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("centre", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "centre", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(37).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("jury", Global.System.Data.OleDb.OleDbType.VarChar, 10, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "jury", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(38) = New Global.System.Data.OleDb.OleDbCommand
            Me._commandCollection(38).Connection = Me.Connection
            Me._commandCollection(38).CommandText = "SELECT [2n1], [2n10], [2n11], [2n12], [2n13], [2n14], [2n15], [2n2], [2n3], [2n4]"& _ 
                ", [2n5], [2n6], [2n7], [2n8], [2n9], Candidature, Ef, Eo, Ep, N_correction, N_eta"& _ 
                "blissement, N_inscrit, N_ordre, autre, centre, code_entete, date_heure, date_mod"& _ 
                "ification, diplome, eps, etablissement, etape1, etape2, etape3, etat, etat_inist"& _ 
                "ial, etat_modifie, jury, lieu, localite, login, lv1, lv2, matricule, moy, moy_et"& _ 
                "ape, n1, n10, n11, n12, n13, n14, n15, n2, n3, n4, n5, n6, n7, n8, n9, nom, oral"& _ 
                ", prenom, resultat, sexe, total1, total2, total_6eme, ne FROM candidat WHERE (no"& _ 
                "m LIKE ?) AND (prenom LIKE ?) AND (centre = ?) ORDER BY Candidature, jury, Eo, n"& _ 
                "om, prenom, lv1, lv2, Ep, Ef"
            Me._commandCollection(38).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(38).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("nom", Global.System.Data.OleDb.OleDbType.VarChar, 30, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "nom", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(38).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("prenom", Global.System.Data.OleDb.OleDbType.VarChar, 100, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "prenom", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(38).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("centre", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "centre", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(39) = New Global.System.Data.OleDb.OleDbCommand
            Me._commandCollection(39).Connection = Me.Connection
            Me._commandCollection(39).CommandText = "DELETE FROM candidat"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE        (centre = ?) AND (N_etablissement = ?)"
            Me._commandCollection(39).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(39).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("centre", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "centre", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._commandCollection(39).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("N_etablissement", Global.System.Data.OleDb.OleDbType.Numeric, 0, Global.System.Data.ParameterDirection.Input, CType(18,Byte), CType(0,Byte), "N_etablissement", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._commandCollection(40) = New Global.System.Data.OleDb.OleDbCommand
            Me._commandCollection(40).Connection = Me.Connection
            Me._commandCollection(40).CommandText = "DELETE FROM `candidat` WHERE (`N_ordre` = ?)"
            Me._commandCollection(40).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(40).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("N_ordre", Global.System.Data.OleDb.OleDbType.Numeric, 0, Global.System.Data.ParameterDirection.Input, CType(18,Byte), CType(0,Byte), "N_ordre", Global.System.Data.DataRowVersion.Original, false, Nothing))
        End Sub
        
    End Class
    
End Namespace
