Option Strict Off
Option Explicit On

Namespace modelDataSetTableAdapters
    
    Partial Public Class selectionTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal N_inscrit As Global.System.Nullable(Of Integer), ByVal N_correction As Global.System.Nullable(Of Integer), ByVal centre As Integer, ByVal jury As String, ByVal nom As String, ByVal prenom As String, ByVal lieu As String, ByVal N_etablissement As Global.System.Nullable(Of Decimal), ByVal etablissement As String, ByVal autre As String, ByVal localite As String, ByVal eps As String, ByVal lv1 As String, ByVal lv2 As String, ByVal Eo As String, ByVal Ep As String, ByVal Ef As String, ByVal resultat As String, ByVal sexe As String, ByVal n1 As Global.System.Nullable(Of Double), ByVal n2 As Global.System.Nullable(Of Double), ByVal n3 As Global.System.Nullable(Of Double), ByVal n4 As Global.System.Nullable(Of Double), ByVal n5 As Global.System.Nullable(Of Double), ByVal n6 As Global.System.Nullable(Of Double), ByVal n7 As Global.System.Nullable(Of Double), ByVal n8 As Global.System.Nullable(Of Double), ByVal n9 As Global.System.Nullable(Of Double), ByVal n10 As Global.System.Nullable(Of Double), ByVal n11 As Global.System.Nullable(Of Double), ByVal n12 As Global.System.Nullable(Of Double), ByVal n13 As Global.System.Nullable(Of Double), ByVal n14 As Global.System.Nullable(Of Double), ByVal n15 As Global.System.Nullable(Of Double), ByVal total1 As Global.System.Nullable(Of Double), ByVal _2n1 As Global.System.Nullable(Of Double), ByVal _2n2 As Global.System.Nullable(Of Double), ByVal _2n3 As Global.System.Nullable(Of Double), ByVal _2n4 As Global.System.Nullable(Of Double), ByVal _2n5 As Global.System.Nullable(Of Double), ByVal _2n6 As Global.System.Nullable(Of Double), ByVal _2n7 As Global.System.Nullable(Of Double), ByVal _2n8 As Global.System.Nullable(Of Double), ByVal _2n9 As Global.System.Nullable(Of Double), ByVal _2n10 As Global.System.Nullable(Of Double), ByVal _2n11 As Global.System.Nullable(Of Double), ByVal _2n12 As Global.System.Nullable(Of Double), ByVal _2n13 As Global.System.Nullable(Of Double), ByVal _2n14 As Global.System.Nullable(Of Double), ByVal _2n15 As Global.System.Nullable(Of Double), ByVal total2 As Global.System.Nullable(Of Double), ByVal etat As String, ByVal Candidature As String, ByVal login As String, ByVal date_heure As Global.System.Nullable(Of Date), ByVal diplome As String, ByVal matricule As String, ByVal code_entete As Global.System.Nullable(Of Integer), ByVal oral As Global.System.Nullable(Of Double), ByVal etape1 As Global.System.Nullable(Of Double), ByVal etape2 As Global.System.Nullable(Of Double), ByVal etape3 As Global.System.Nullable(Of Double), ByVal moy As Global.System.Nullable(Of Double), ByVal moy_etape As Global.System.Nullable(Of Double), ByVal total_6eme As Global.System.Nullable(Of Double), ByVal N_ordre As String, ByVal date_modification As Global.System.Nullable(Of Date), ByVal etat_inistial As String, ByVal etat_modifie As String, ByVal ne As String) As Integer
            If (N_inscrit.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(N_inscrit.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (N_correction.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(N_correction.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(2).Value = CType(centre,Integer)
            If (jury Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(jury,String)
            End If
            If (nom Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(nom,String)
            End If
            If (prenom Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(prenom,String)
            End If
            If (lieu Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(lieu,String)
            End If
            If (N_etablissement.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(N_etablissement.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (etablissement Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(etablissement,String)
            End If
            If (autre Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(autre,String)
            End If
            If (localite Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(localite,String)
            End If
            If (eps Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(eps,String)
            End If
            If (lv1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(lv1,String)
            End If
            If (lv2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(lv2,String)
            End If
            If (Eo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(Eo,String)
            End If
            If (Ep Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(Ep,String)
            End If
            If (Ef Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(Ef,String)
            End If
            If (resultat Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(resultat,String)
            End If
            If (sexe Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(sexe,String)
            End If
            If (n1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(n1.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (n2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(n2.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (n3.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(n3.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (n4.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(n4.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (n5.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(n5.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (n6.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(n6.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (n7.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(n7.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (n8.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(n8.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (n9.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(n9.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (n10.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(n10.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (n11.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(n11.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (n12.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(n12.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (n13.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(n13.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (n14.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(n14.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (n15.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(n15.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (total1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(total1.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (_2n1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(_2n1.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (_2n2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(_2n2.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (_2n3.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(_2n3.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (_2n4.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(_2n4.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (_2n5.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(_2n5.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (_2n6.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(_2n6.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (_2n7.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(_2n7.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (_2n8.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(_2n8.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (_2n9.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(_2n9.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (_2n10.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(_2n10.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (_2n11.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(_2n11.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (_2n12.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(_2n12.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            If (_2n13.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(_2n13.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = Global.System.DBNull.Value
            End If
            If (_2n14.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(48).Value = CType(_2n14.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (_2n15.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(49).Value = CType(_2n15.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(49).Value = Global.System.DBNull.Value
            End If
            If (total2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(50).Value = CType(total2.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(50).Value = Global.System.DBNull.Value
            End If
            If (etat Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(51).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(51).Value = CType(etat,String)
            End If
            If (Candidature Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(52).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(52).Value = CType(Candidature,String)
            End If
            If (login Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(53).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(53).Value = CType(login,String)
            End If
            If (date_heure.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(54).Value = CType(date_heure.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(54).Value = Global.System.DBNull.Value
            End If
            If (diplome Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(55).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(55).Value = CType(diplome,String)
            End If
            If (matricule Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(56).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(56).Value = CType(matricule,String)
            End If
            If (code_entete.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(57).Value = CType(code_entete.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(57).Value = Global.System.DBNull.Value
            End If
            If (oral.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(58).Value = CType(oral.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(58).Value = Global.System.DBNull.Value
            End If
            If (etape1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(59).Value = CType(etape1.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(59).Value = Global.System.DBNull.Value
            End If
            If (etape2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(60).Value = CType(etape2.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(60).Value = Global.System.DBNull.Value
            End If
            If (etape3.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(61).Value = CType(etape3.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(61).Value = Global.System.DBNull.Value
            End If
            If (moy.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(62).Value = CType(moy.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(62).Value = Global.System.DBNull.Value
            End If
            If (moy_etape.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(63).Value = CType(moy_etape.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(63).Value = Global.System.DBNull.Value
            End If
            If (total_6eme.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(64).Value = CType(total_6eme.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(64).Value = Global.System.DBNull.Value
            End If
            If (N_ordre Is Nothing) Then
                Throw New Global.System.ArgumentNullException("N_ordre")
            Else
                Me.Adapter.InsertCommand.Parameters(65).Value = CType(N_ordre,String)
            End If
            If (date_modification.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(66).Value = CType(date_modification.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(66).Value = Global.System.DBNull.Value
            End If
            If (etat_inistial Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(67).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(67).Value = CType(etat_inistial,String)
            End If
            If (etat_modifie Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(68).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(68).Value = CType(etat_modifie,String)
            End If
            If (ne Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(69).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(69).Value = CType(ne,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
        
    End Class
    
End Namespace
