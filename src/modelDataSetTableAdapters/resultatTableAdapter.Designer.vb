Option Strict Off
Option Explicit On

Namespace modelDataSetTableAdapters
    
    Partial Public Class resultatTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private _commandCollection() As Global.System.Data.OleDb.OleDbCommand
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.OleDb.OleDbCommand(27) {}
            Me._commandCollection(0) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT N_inscrit, N_correction, centre, jury, nom, prenom, lieu, N_etablissement" &
                ", etablissement, autre, localite, eps, lv1, lv2, Eo, Ep, Ef, resultat, sexe, n1," &
                " n2, n3, n4, n5, n6, n7, n8, n9, n10, n11, n12, n13, n14, n15, total1, [2n1], [2" &
                "n2], [2n3], [2n4], [2n5], [2n6], [2n7], [2n8], [2n9], [2n10], [2n11], [2n12], [2" &
                "n13], [2n14], [2n15], total2, etat, Candidature, login, date_heure, diplome, mat" &
                "ricule, code_entete, oral, etape1, etape2, etape3, moy, moy_etape, total_6eme, N" &
                "_ordre, date_modification, etat_inistial, etat_modifie, ne FROM resultat ORDER B" &
                "Y N_inscrit"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "UPDATE  resultat" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "SET         code_entete = 0" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "WHERE   (N_etablissement = ?)"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_N_etablissement", Global.System.Data.OleDb.OleDbType.Numeric, 0, Global.System.Data.ParameterDirection.Input, CType(18,Byte), CType(0,Byte), "N_etablissement", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._commandCollection(2) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "SELECT        MIN(total_6eme) AS barre" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM            resultat" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ORDER BY MIN(total_6eme) DESC"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(3) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(3).Connection = Me.Connection
            Me._commandCollection(3).CommandText = "SELECT        MIN(total1) AS barre" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM            resultat" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ORDER BY MIN(total1) DESC"
            Me._commandCollection(3).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(4) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(4).Connection = Me.Connection
            Me._commandCollection(4).CommandText = "SELECT        MIN(oral) AS barre" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM            resultat" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ORDER BY MIN(oral) DESC"
            Me._commandCollection(4).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(5) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(5).Connection = Me.Connection
            Me._commandCollection(5).CommandText = "SELECT        MIN(total2) AS barre" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM            resultat" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ORDER BY MIN(total2) DESC"
            Me._commandCollection(5).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(6) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(6).Connection = Me.Connection
            Me._commandCollection(6).CommandText = "SELECT   MAX(N_etablissement) AS code" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM      resultat"
            Me._commandCollection(6).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(7) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(7).Connection = Me.Connection
            Me._commandCollection(7).CommandText = "SELECT [2n1], [2n10], [2n11], [2n12], [2n13], [2n14], [2n15], [2n2], [2n3], [2n4]" &
                ", [2n5], [2n6], [2n7], [2n8], [2n9], Candidature, Ef, Eo, Ep, N_correction, N_eta"& _ 
                "blissement, N_inscrit, autre, centre, code_entete, date_heure, diplome, eps, eta"& _
                "blissement, etape1, etape2, etape3, etat, jury, lieu, localite, login, lv1, lv2, "& _ 
                "matricule, moy, moy_etape, n1, n10, n11, n12, n13, n14, n15, n2, n3, n4, n5, n6, "& _ 
                "n7, n8, n9, nom, oral, prenom, resultat, sexe, total1, total2, total_6eme, N_ord"& _
                "re, date_modification, etat_inistial, etat_modifie, ne FROM resultat WHERE (centr"& _ 
                "e = ?) ORDER BY N_inscrit"
            Me._commandCollection(7).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(7).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("centre", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "centre", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(8) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(8).Connection = Me.Connection
            Me._commandCollection(8).CommandText = "SELECT N_inscrit, N_correction, centre, jury, nom, prenom, lieu, N_etablissement" &
                ", etablissement, autre, localite, eps, lv1, lv2, Eo, Ep, Ef, resultat, sexe, n1," &
                " n2, n3, n4, n5, n6, n7, n8, n9, n10, n11, n12, n13, n14, n15, total1, [2n1], [2" &
                "n2], [2n3], [2n4], [2n5], [2n6], [2n7], [2n8], [2n9], [2n10], [2n11], [2n12], [2" &
                "n13], [2n14], [2n15], total2, etat, Candidature, login, date_heure, diplome, mat" &
                "ricule, code_entete, oral, etape1, etape2, etape3, moy, moy_etape, total_6eme, N" &
                "_ordre, date_modification, etat_inistial, etat_modifie, ne FROM resultat WHERE (c" &
                "entre = ?) AND (Eo LIKE ?) ORDER BY N_inscrit"
            Me._commandCollection(8).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(8).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("centre", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "centre", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(8).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Eo", Global.System.Data.OleDb.OleDbType.VarChar, 20, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Eo", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(9) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(9).Connection = Me.Connection
            Me._commandCollection(9).CommandText = "SELECT [2n1], [2n10], [2n11], [2n12], [2n13], [2n14], [2n15], [2n2], [2n3], [2n4]" &
                ", [2n5], [2n6], [2n7], [2n8], [2n9], Candidature, Ef, Eo, Ep, N_correction, N_eta"& _
                "blissement, N_inscrit, autre, centre, code_entete, date_heure, diplome, eps, eta"& _
                "blissement, etape1, etape2, etape3, etat, jury, lieu, localite, login, lv1, lv2, "& _ 
                "matricule, moy, moy_etape, n1, n10, n11, n12, n13, n14, n15, n2, n3, n4, n5, n6, "& _ 
                "n7, n8, n9, nom, oral, prenom, resultat, sexe, total1, total2, total_6eme, N_ord"& _
                "re, date_modification, etat_inistial, etat_modifie, ne FROM resultat WHERE (nom L"& _ 
                "IKE ?) AND (prenom LIKE ?) AND (ne = ?) AND (lieu LIKE ?) ORDER BY N_inscrit"
            Me._commandCollection(9).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(9).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("nom", Global.System.Data.OleDb.OleDbType.VarChar, 30, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "nom", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(9).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("prenom", Global.System.Data.OleDb.OleDbType.VarChar, 100, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "prenom", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(9).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("ne", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "ne", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(9).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("lieu", Global.System.Data.OleDb.OleDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "lieu", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(10) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(10).Connection = Me.Connection
            Me._commandCollection(10).CommandText = "SELECT [2n1], [2n10], [2n11], [2n12], [2n13], [2n14], [2n15], [2n2], [2n3], [2n4]" &
                ", [2n5], [2n6], [2n7], [2n8], [2n9], Candidature, Ef, Eo, Ep, N_correction, N_eta"& _
                "blissement, N_inscrit, autre, centre, code_entete, date_heure, diplome, eps, eta"& _
                "blissement, etape1, etape2, etape3, etat, jury, lieu, localite, login, lv1, lv2, "& _ 
                "matricule, moy, moy_etape, n1, n10, n11, n12, n13, n14, n15, n2, n3, n4, n5, n6, "& _ 
                "n7, n8, n9, nom, oral, prenom, resultat, sexe, total1, total2, total_6eme, N_ord"& _
                "re, date_modification, etat_inistial, etat_modifie, ne FROM resultat WHERE (centr"& _ 
                "e = ?) AND (N_etablissement = ?) ORDER BY N_inscrit"
            Me._commandCollection(10).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(10).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("centre", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "centre", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(10).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("N_etablissement", Global.System.Data.OleDb.OleDbType.Numeric, 0, Global.System.Data.ParameterDirection.Input, CType(18,Byte), CType(0,Byte), "N_etablissement", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(11) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(11).Connection = Me.Connection
            Me._commandCollection(11).CommandText = "SELECT [2n1], [2n10], [2n11], [2n12], [2n13], [2n14], [2n15], [2n2], [2n3], [2n4]" &
                ", [2n5], [2n6], [2n7], [2n8], [2n9], Candidature, Ef, Eo, Ep, N_correction, N_eta"& _
                "blissement, N_inscrit, autre, centre, code_entete, date_heure, diplome, eps, eta"& _
                "blissement, etape1, etape2, etape3, etat, jury, lieu, localite, login, lv1, lv2, "& _ 
                "matricule, moy, moy_etape, n1, n10, n11, n12, n13, n14, n15, n2, n3, n4, n5, n6, "& _ 
                "n7, n8, n9, nom, oral, prenom, resultat, sexe, total1, total2, total_6eme, N_ord"& _
                "re, date_modification, etat_inistial, etat_modifie, ne FROM resultat WHERE (id L"& _ 
                "IKE ?) ORDER BY N_inscrit"
            Me._commandCollection(11).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(11).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("id", Global.System.Data.OleDb.OleDbType.VarChar, 30, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "id", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(12) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(12).Connection = Me.Connection
            Me._commandCollection(12).CommandText = "SELECT N_inscrit, N_correction, centre, jury, nom, prenom, lieu, N_etablissement" &
                ", etablissement, autre, localite, eps, lv1, lv2, Eo, Ep, Ef, resultat, sexe, n1," &
                " n2, n3, n4, n5, n6, n7, n8, n9, n10, n11, n12, n13, n14, n15, total1, [2n1], [2" &
                "n2], [2n3], [2n4], [2n5], [2n6], [2n7], [2n8], [2n9], [2n10], [2n11], [2n12], [2" &
                "n13], [2n14], [2n15], total2, etat, Candidature, login, date_heure, diplome, mat" &
                "ricule, code_entete, oral, etape1, etape2, etape3, moy, moy_etape, total_6eme, N" &
                "_ordre, date_modification, etat_inistial, etat_modifie, ne FROM resultat WHERE (c" &
                "entre = ?) AND (N_etablissement = ?) AND (autre <> 'CL') ORDER BY N_inscrit"
            Me._commandCollection(12).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(12).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("centre", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "centre", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(12).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("N_etablissement", Global.System.Data.OleDb.OleDbType.Numeric, 0, Global.System.Data.ParameterDirection.Input, CType(18,Byte), CType(0,Byte), "N_etablissement", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(13) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(13).Connection = Me.Connection
            Me._commandCollection(13).CommandText = "SELECT N_etablissement, [2n1], [2n10], [2n11], [2n12], [2n13], [2n14], [2n15], [2" &
                "n2], [2n3], [2n4], [2n5], [2n6], [2n7], [2n8], [2n9], Candidature, Ef, Eo, Ep, N" &
                "_correction, N_inscrit, N_ordre, autre, centre, code_entete, date_heure, date_mo" &
                "dification, diplome, eps, etablissement, etape1, etape2, etape3, etat, etat_inist"& _
                "ial, etat_modifie, jury, lieu, localite, login, lv1, lv2, matricule, moy, moy_eta"& _
                "pe, n1, n10, n11, n12, n13, n14, n15, n2, n3, n4, n5, n6, n7, n8, n9, nom, oral,"& _ 
                " prenom, resultat, sexe, total1, total2, total_6eme, ne FROM resultat WHERE (code"& _ 
                "_entete = ?) ORDER BY N_inscrit"
            Me._commandCollection(13).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(13).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("code_entete", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "code_entete", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(14) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(14).Connection = Me.Connection
            Me._commandCollection(14).CommandText = "SELECT N_inscrit, N_correction, centre, jury, nom, prenom, lieu, N_etablissement" &
                ", etablissement, autre, localite, eps, lv1, lv2, Eo, Ep, Ef, resultat, sexe, n1," &
                " n2, n3, n4, n5, n6, n7, n8, n9, n10, n11, n12, n13, n14, n15, total1, [2n1], [2" &
                "n2], [2n3], [2n4], [2n5], [2n6], [2n7], [2n8], [2n9], [2n10], [2n11], [2n12], [2" &
                "n13], [2n14], [2n15], total2, etat, Candidature, login, date_heure, diplome, mat" &
                "ricule, code_entete, oral, etape1, etape2, etape3, moy, moy_etape, total_6eme, N" &
                "_ordre, date_modification, etat_inistial, etat_modifie, ne FROM resultat WHERE (c" &
                "entre = ?) AND (Eo <> ?) ORDER BY N_inscrit"
            Me._commandCollection(14).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(14).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("centre", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "centre", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(14).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Eo", Global.System.Data.OleDb.OleDbType.VarChar, 20, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Eo", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(15) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(15).Connection = Me.Connection
            Me._commandCollection(15).CommandText = "SELECT [2n1], [2n10], [2n11], [2n12], [2n13], [2n14], [2n15], [2n2], [2n3], [2n4]" &
                ", [2n5], [2n6], [2n7], [2n8], [2n9], Candidature, Ef, Eo, Ep, N_correction, N_eta"& _
                "blissement, N_inscrit, autre, centre, code_entete, date_heure, diplome, eps, eta"& _
                "blissement, etape1, etape2, etape3, etat, jury, lieu, localite, login, lv1, lv2, "& _ 
                "matricule, moy, moy_etape, n1, n10, n11, n12, n13, n14, n15, n2, n3, n4, n5, n6, "& _ 
                "n7, n8, n9, nom, oral, prenom, resultat, sexe, total1, total2, total_6eme, N_ord"& _
                "re, date_modification, etat_inistial, etat_modifie, ne FROM resultat WHERE (nom L"& _ 
                "IKE ?) AND (prenom LIKE ?) AND (lieu LIKE ?) ORDER BY N_inscrit"
            Me._commandCollection(15).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(15).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("nom", Global.System.Data.OleDb.OleDbType.VarChar, 30, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "nom", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(15).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("prenom", Global.System.Data.OleDb.OleDbType.VarChar, 100, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "prenom", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(15).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("lieu", Global.System.Data.OleDb.OleDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "lieu", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(16) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(16).Connection = Me.Connection
            Me._commandCollection(16).CommandText = "SELECT [2n1], [2n10], [2n11], [2n12], [2n13], [2n14], [2n15], [2n2], [2n3], [2n4]" &
                ", [2n5], [2n6], [2n7], [2n8], [2n9], Candidature, Ef, Eo, Ep, N_correction, N_eta"& _
                "blissement, N_inscrit, autre, centre, code_entete, date_heure, diplome, eps, eta"& _
                "blissement, etape1, etape2, etape3, etat, jury, lieu, localite, login, lv1, lv2, "& _ 
                "matricule, moy, moy_etape, n1, n10, n11, n12, n13, n14, n15, n2, n3, n4, n5, n6, "& _ 
                "n7, n8, n9, nom, oral, prenom, resultat, sexe, total1, total2, total_6eme, N_ord"& _
                "re, date_modification, etat_inistial, etat_modifie, ne FROM resultat WHERE (centr"& _ 
                "e = ?) AND (jury LIKE ?) ORDER BY N_inscrit"
            Me._commandCollection(16).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(16).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("centre", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "centre", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(16).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("jury", Global.System.Data.OleDb.OleDbType.WChar, 10, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "jury", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(17) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(17).Connection = Me.Connection
            Me._commandCollection(17).CommandText = "SELECT [2n1], [2n10], [2n11], [2n12], [2n13], [2n14], [2n15], [2n2], [2n3], [2n4]" &
                ", [2n5], [2n6], [2n7], [2n8], [2n9], Candidature, Ef, Eo, Ep, N_correction, N_eta"& _
                "blissement, N_inscrit, autre, centre, code_entete, date_heure, diplome, eps, eta"& _
                "blissement, etape1, etape2, etape3, etat, jury, lieu, localite, login, lv1, lv2, "& _ 
                "matricule, moy, moy_etape, n1, n10, n11, n12, n13, n14, n15, n2, n3, n4, n5, n6, "& _ 
                "n7, n8, n9, nom, oral, prenom, resultat, sexe, total1, total2, total_6eme, N_ord"& _
                "re, date_modification, etat_inistial, etat_modifie, ne FROM resultat WHERE (local"& _ 
                "ite LIKE ?) ORDER BY N_inscrit"
            Me._commandCollection(17).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(17).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("localite", Global.System.Data.OleDb.OleDbType.WChar, 50, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "localite", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(18) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(18).Connection = Me.Connection
            Me._commandCollection(18).CommandText = "SELECT [2n1], [2n10], [2n11], [2n12], [2n13], [2n14], [2n15], [2n2], [2n3], [2n4]" &
                ", [2n5], [2n6], [2n7], [2n8], [2n9], Candidature, Ef, Eo, Ep, N_correction, N_eta"& _
                "blissement, N_inscrit, autre, centre, code_entete, date_heure, diplome, eps, eta"& _
                "blissement, etape1, etape2, etape3, etat, jury, lieu, localite, login, lv1, lv2, "& _ 
                "matricule, moy, moy_etape, n1, n10, n11, n12, n13, n14, n15, n2, n3, n4, n5, n6, "& _ 
                "n7, n8, n9, nom, oral, prenom, resultat, sexe, total1, total2, total_6eme, N_ord"& _
                "re, date_modification, etat_inistial, etat_modifie, ne FROM resultat WHERE (centr"& _ 
                "e = ?) AND (sexe LIKE ?) ORDER BY centre, N_inscrit"
            Me._commandCollection(18).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(18).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("centre", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "centre", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(18).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("sexe", Global.System.Data.OleDb.OleDbType.WChar, 8, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "sexe", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(19) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(19).Connection = Me.Connection
            Me._commandCollection(19).CommandText = "SELECT [2n1], [2n10], [2n11], [2n12], [2n13], [2n14], [2n15], [2n2], [2n3], [2n4]" &
                ", [2n5], [2n6], [2n7], [2n8], [2n9], Candidature, Ef, Eo, Ep, N_correction, N_eta"& _
                "blissement, N_inscrit, autre, centre, code_entete, date_heure, diplome, eps, eta"& _
                "blissement, etape1, etape2, etape3, etat, jury, lieu, localite, login, lv1, lv2, "& _ 
                "matricule, moy, moy_etape, n1, n10, n11, n12, n13, n14, n15, n2, n3, n4, n5, n6, "& _ 
                "n7, n8, n9, nom, oral, prenom, resultat, sexe, total1, total2, total_6eme, N_ord"& _
                "re, date_modification, etat_inistial, etat_modifie, ne FROM resultat WHERE (cem ="& _ 
                " ?) AND (localite LIKE ?) ORDER BY centre, N_etablissement, N_inscrit"
            Me._commandCollection(19).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(19).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("cem", Global.System.Data.OleDb.OleDbType.Numeric, 0, Global.System.Data.ParameterDirection.Input, CType(18,Byte), CType(0,Byte), "cem", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(19).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("localite", Global.System.Data.OleDb.OleDbType.WChar, 50, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "localite", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(20) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(20).Connection = Me.Connection
            Me._commandCollection(20).CommandText = "SELECT [2n1], [2n10], [2n11], [2n12], [2n13], [2n14], [2n15], [2n2], [2n3], [2n4]" &
                ", [2n5], [2n6], [2n7], [2n8], [2n9], Candidature, Ef, Eo, Ep, N_correction, N_eta"& _
                "blissement, N_inscrit, autre, centre, code_entete, date_heure, diplome, eps, eta"& _
                "blissement, etape1, etape2, etape3, etat, jury, lieu, localite, login, lv1, lv2, "& _ 
                "matricule, moy, moy_etape, n1, n10, n11, n12, n13, n14, n15, n2, n3, n4, n5, n6, "& _ 
                "n7, n8, n9, nom, oral, prenom, resultat, sexe, total1, total2, total_6eme, N_ord"& _
                "re, date_modification, etat_inistial, etat_modifie, ne FROM resultat WHERE (N_eta"& _ 
                "blissement = ?) ORDER BY N_inscrit"
            Me._commandCollection(20).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(20).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("N_etablissement", Global.System.Data.OleDb.OleDbType.Numeric, 0, Global.System.Data.ParameterDirection.Input, CType(18,Byte), CType(0,Byte), "N_etablissement", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(21) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(21).Connection = Me.Connection
            Me._commandCollection(21).CommandText = "SELECT [2n1], [2n10], [2n11], [2n12], [2n13], [2n14], [2n15], [2n2], [2n3], [2n4]" &
                ", [2n5], [2n6], [2n7], [2n8], [2n9], Candidature, Ef, Eo, Ep, N_correction, N_eta"& _
                "blissement, N_inscrit, autre, centre, code_entete, date_heure, diplome, eps, eta"& _
                "blissement, etape1, etape2, etape3, etat, jury, lieu, localite, login, lv1, lv2, "& _ 
                "matricule, moy, moy_etape, n1, n10, n11, n12, n13, n14, n15, n2, n3, n4, n5, n6, "& _ 
                "n7, n8, n9, nom, oral, prenom, resultat, sexe, total1, total2, total_6eme, N_ord"& _
                "re, date_modification, etat_inistial, etat_modifie, ne FROM resultat WHERE (centr"& _ 
                "e = ?) AND (cem = 0) ORDER BY N_inscrit"
            Me._commandCollection(21).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(21).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("centre", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "centre", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(22) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(22).Connection = Me.Connection
            Me._commandCollection(22).CommandText = "SELECT [2n1], [2n10], [2n11], [2n12], [2n13], [2n14], [2n15], [2n2], [2n3], [2n4]" &
                ", [2n5], [2n6], [2n7], [2n8], [2n9], Candidature, Ef, Eo, Ep, N_correction, N_eta"& _
                "blissement, N_inscrit, autre, centre, code_entete, date_heure, diplome, eps, eta"& _
                "blissement, etape1, etape2, etape3, etat, jury, lieu, localite, login, lv1, lv2, "& _ 
                "matricule, moy, moy_etape, n1, n10, n11, n12, n13, n14, n15, n2, n3, n4, n5, n6, "& _ 
                "n7, n8, n9, nom, oral, prenom, resultat, sexe, total1, total2, total_6eme, N_ord"& _
                "re, date_modification, etat_inistial, etat_modifie, ne FROM resultat WHERE (N_eta"& _ 
                "blissement = ?) AND (cem = 0) ORDER BY N_inscrit"
            Me._commandCollection(22).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(22).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("N_etablissement", Global.System.Data.OleDb.OleDbType.Numeric, 0, Global.System.Data.ParameterDirection.Input, CType(18,Byte), CType(0,Byte), "N_etablissement", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(23) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(23).Connection = Me.Connection
            Me._commandCollection(23).CommandText = "UPDATE  resultat" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "SET         code_entete = 0"
            Me._commandCollection(23).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(24) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(24).Connection = Me.Connection
            Me._commandCollection(24).CommandText = "SELECT     COUNT(N_inscrit) AS nb_place" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM         resultat" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "GROUP BY cem" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "HAVING      (cem = ?)"
            Me._commandCollection(24).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(24).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("cem", Global.System.Data.OleDb.OleDbType.Numeric, 0, Global.System.Data.ParameterDirection.Input, CType(18,Byte), CType(0,Byte), "cem", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(25) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(25).Connection = Me.Connection
            Me._commandCollection(25).CommandText = "UPDATE `resultat` SET  `nom` = ?, `prenom` = ?, `ne` = ?, `lieu` = ?  WHERE (`N_" &
                "ordre` = ?)"
            Me._commandCollection(25).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(25).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("nom", Global.System.Data.OleDb.OleDbType.VarChar, 30, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "nom", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(25).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("prenom", Global.System.Data.OleDb.OleDbType.VarChar, 100, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "prenom", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(25).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("ne", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "ne", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(25).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("lieu", Global.System.Data.OleDb.OleDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "lieu", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(25).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_N_ordre", Global.System.Data.OleDb.OleDbType.Numeric, 0, Global.System.Data.ParameterDirection.Input, CType(18,Byte), CType(0,Byte), "N_ordre", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._commandCollection(26) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(26).Connection = Me.Connection
            Me._commandCollection(26).CommandText = "SELECT   COUNT(code_entete) AS nb" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM      resultat" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "WHERE   (code_ent" &
                "ete = ?)"
            Me._commandCollection(26).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(26).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("code_entete", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "code_entete", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(27) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(27).Connection = Me.Connection
            Me._commandCollection(27).CommandText = "UPDATE `resultat` SET `id` = ? WHERE (`N_ordre` = ?) "
            Me._commandCollection(27).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(27).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("id", Global.System.Data.OleDb.OleDbType.WChar, 30, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "id", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(27).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_N_ordre", Global.System.Data.OleDb.OleDbType.Numeric, 0, Global.System.Data.ParameterDirection.Input, CType(18,Byte), CType(0,Byte), "N_ordre", Global.System.Data.DataRowVersion.Original, false, Nothing))
        End Sub
        
    End Class
    
End Namespace
