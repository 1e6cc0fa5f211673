Namespace modelDataSetTableAdapters
    
    Partial Public Class entete_noteTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overridable Overloads Function Update(ByVal e1 As String, ByVal e2 As String, ByVal e3 As String, ByVal e4 As String, ByVal e5 As String, ByVal e6 As String, ByVal e7 As String, ByVal e8 As String, ByVal e9 As String, ByVal e10 As String, ByVal e11 As String, ByVal e12 As String, ByVal e13 As String, ByVal e14 As String, ByVal e15 As String, ByVal e16 As String, ByVal e17 As String, ByVal e18 As String, ByVal e19 As String, ByVal e20 As String, ByVal e21 As String, ByVal e22 As String, ByVal e23 As String, ByVal e24 As String, ByVal e25 As String, ByVal e26 As String, ByVal e27 As String, ByVal e28 As String, ByVal e29 As String, ByVal e30 As String, ByVal c1 As String, ByVal c10 As String, ByVal c11 As String, ByVal c12 As String, ByVal c13 As String, ByVal c14 As String, ByVal c15 As String, ByVal c16 As String, ByVal c17 As String, ByVal c18 As String, ByVal c19 As String, ByVal c2 As String, ByVal c20 As String, ByVal c21 As String, ByVal c22 As String, ByVal c23 As String, ByVal c24 As String, ByVal c25 As String, ByVal c26 As String, ByVal c27 As String, ByVal c28 As String, ByVal c29 As String, ByVal c3 As String, ByVal c30 As String, ByVal c4 As String, ByVal c5 As String, ByVal c6 As String, ByVal c7 As String, ByVal c8 As String, ByVal c9 As String, ByVal Original_e1 As String, ByVal Original_e2 As String, ByVal Original_e3 As String, ByVal Original_e4 As String, ByVal Original_e5 As String, ByVal Original_e6 As String, ByVal Original_e7 As String, ByVal Original_e8 As String, ByVal Original_e9 As String, ByVal Original_e10 As String, ByVal Original_e11 As String, ByVal Original_e12 As String, ByVal Original_e13 As String, ByVal Original_e14 As String, ByVal Original_e15 As String, ByVal Original_e16 As String, ByVal Original_e17 As String, ByVal Original_e18 As String, ByVal Original_e19 As String, ByVal Original_e20 As String, ByVal Original_e21 As String, ByVal Original_e22 As String, ByVal Original_e23 As String, ByVal Original_e24 As String, ByVal Original_e25 As String, ByVal Original_e26 As String, ByVal Original_e27 As String, ByVal Original_e28 As String, ByVal Original_e29 As String, ByVal Original_e30 As String, ByVal Original_c1 As String, ByVal Original_c10 As String, ByVal Original_c11 As String, ByVal Original_c12 As String, ByVal Original_c13 As String, ByVal Original_c14 As String, ByVal Original_c15 As String, ByVal Original_c16 As String, ByVal Original_c17 As String, ByVal Original_c18 As String, ByVal Original_c19 As String, ByVal Original_c2 As String, ByVal Original_c20 As String, ByVal Original_c21 As String, ByVal Original_c22 As String, ByVal Original_c23 As String, ByVal Original_c24 As String, ByVal Original_c25 As String, ByVal Original_c26 As String, ByVal Original_c27 As String, ByVal Original_c28 As String, ByVal Original_c29 As String, ByVal Original_c3 As String, ByVal Original_c30 As String, ByVal Original_c4 As String, ByVal Original_c5 As String, ByVal Original_c6 As String, ByVal Original_c7 As String, ByVal Original_c8 As String, ByVal Original_c9 As String, ByVal Original_examen As String) As Integer
            Return Me.Update(e1, e2, e3, e4, e5, e6, e7, e8, e9, e10, e11, e12, e13, e14, e15, e16, e17, e18, e19, e20, e21, e22, e23, e24, e25, e26, e27, e28, e29, e30, c1, c10, c11, c12, c13, c14, c15, c16, c17, c18, c19, c2, c20, c21, c22, c23, c24, c25, c26, c27, c28, c29, c3, c30, c4, c5, c6, c7, c8, c9, Original_examen, Original_e1, Original_e2, Original_e3, Original_e4, Original_e5, Original_e6, Original_e7, Original_e8, Original_e9, Original_e10, Original_e11, Original_e12, Original_e13, Original_e14, Original_e15, Original_e16, Original_e17, Original_e18, Original_e19, Original_e20, Original_e21, Original_e22, Original_e23, Original_e24, Original_e25, Original_e26, Original_e27, Original_e28, Original_e29, Original_e30, Original_c1, Original_c10, Original_c11, Original_c12, Original_c13, Original_c14, Original_c15, Original_c16, Original_c17, Original_c18, Original_c19, Original_c2, Original_c20, Original_c21, Original_c22, Original_c23, Original_c24, Original_c25, Original_c26, Original_c27, Original_c28, Original_c29, Original_c3, Original_c30, Original_c4, Original_c5, Original_c6, Original_c7, Original_c8, Original_c9, Original_examen)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, false)>  _
        Public Overridable Overloads Function ajouter_examen(ByVal examen As String) As Integer
            Dim command As Global.System.Data.OleDb.OleDbCommand = Me.CommandCollection(1)
            If (examen Is Nothing) Then
                command.Parameters(0).Value = Global.System.DBNull.Value
            Else
                command.Parameters(0).Value = CType(examen,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, false)>  _
        Public Overridable Overloads Function examen(ByVal examen1 As String) As Integer
            Dim command As Global.System.Data.OleDb.OleDbCommand = Me.CommandCollection(2)
            If (examen1 Is Nothing) Then
                command.Parameters(0).Value = Global.System.DBNull.Value
            Else
                command.Parameters(0).Value = CType(examen1,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, false)>  _
        Public Overridable Overloads Function supprimer() As Integer
            Dim command As Global.System.Data.OleDb.OleDbCommand = Me.CommandCollection(3)
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
    End Class
    
End Namespace
