Option Strict Off
Option Explicit On

Namespace modelDataSetTableAdapters
    
    Partial Public Class selectionTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update( _
                    ByVal N_inscrit As Global.System.Nullable(Of Integer),  _
                    ByVal N_correction As Global.System.Nullable(Of Integer),  _
                    ByVal centre As Integer,  _
                    ByVal jury As String,  _
                    ByVal nom As String,  _
                    ByVal prenom As String,  _
                    ByVal lieu As String,  _
                    ByVal N_etablissement As Global.System.Nullable(Of Decimal),  _
                    ByVal etablissement As String,  _
                    ByVal autre As String,  _
                    ByVal localite As String,  _
                    ByVal eps As String,  _
                    ByVal lv1 As String,  _
                    ByVal lv2 As String,  _
                    ByVal Eo As String,  _
                    ByVal Ep As String,  _
                    ByVal Ef As String,  _
                    ByVal resultat As String,  _
                    ByVal sexe As String,  _
                    ByVal n1 As Global.System.Nullable(Of Double),  _
                    ByVal n2 As Global.System.Nullable(Of Double),  _
                    ByVal n3 As Global.System.Nullable(Of Double),  _
                    ByVal n4 As Global.System.Nullable(Of Double),  _
                    ByVal n5 As Global.System.Nullable(Of Double),  _
                    ByVal n6 As Global.System.Nullable(Of Double),  _
                    ByVal n7 As Global.System.Nullable(Of Double),  _
                    ByVal n8 As Global.System.Nullable(Of Double),  _
                    ByVal n9 As Global.System.Nullable(Of Double),  _
                    ByVal n10 As Global.System.Nullable(Of Double),  _
                    ByVal n11 As Global.System.Nullable(Of Double),  _
                    ByVal n12 As Global.System.Nullable(Of Double),  _
                    ByVal n13 As Global.System.Nullable(Of Double),  _
                    ByVal n14 As Global.System.Nullable(Of Double),  _
                    ByVal n15 As Global.System.Nullable(Of Double),  _
                    ByVal total1 As Global.System.Nullable(Of Double),  _
                    ByVal _2n1 As Global.System.Nullable(Of Double),  _
                    ByVal _2n2 As Global.System.Nullable(Of Double),  _
                    ByVal _2n3 As Global.System.Nullable(Of Double),  _
                    ByVal _2n4 As Global.System.Nullable(Of Double),  _
                    ByVal _2n5 As Global.System.Nullable(Of Double),  _
                    ByVal _2n6 As Global.System.Nullable(Of Double),  _
                    ByVal _2n7 As Global.System.Nullable(Of Double),  _
                    ByVal _2n8 As Global.System.Nullable(Of Double),  _
                    ByVal _2n9 As Global.System.Nullable(Of Double),  _
                    ByVal _2n10 As Global.System.Nullable(Of Double),  _
                    ByVal _2n11 As Global.System.Nullable(Of Double),  _
                    ByVal _2n12 As Global.System.Nullable(Of Double),  _
                    ByVal _2n13 As Global.System.Nullable(Of Double),  _
                    ByVal _2n14 As Global.System.Nullable(Of Double),  _
                    ByVal _2n15 As Global.System.Nullable(Of Double),  _
                    ByVal total2 As Global.System.Nullable(Of Double),  _
                    ByVal etat As String,  _
                    ByVal Candidature As String,  _
                    ByVal login As String,  _
                    ByVal date_heure As Global.System.Nullable(Of Date),  _
                    ByVal diplome As String,  _
                    ByVal matricule As String,  _
                    ByVal code_entete As Global.System.Nullable(Of Integer),  _
                    ByVal oral As Global.System.Nullable(Of Double),  _
                    ByVal etape1 As Global.System.Nullable(Of Double),  _
                    ByVal etape2 As Global.System.Nullable(Of Double),  _
                    ByVal etape3 As Global.System.Nullable(Of Double),  _
                    ByVal moy As Global.System.Nullable(Of Double),  _
                    ByVal moy_etape As Global.System.Nullable(Of Double),  _
                    ByVal total_6eme As Global.System.Nullable(Of Double),  _
                    ByVal date_modification As Global.System.Nullable(Of Date),  _
                    ByVal etat_inistial As String,  _
                    ByVal etat_modifie As String,  _
                    ByVal ne As String,  _
                    ByVal Original_N_inscrit As Global.System.Nullable(Of Integer),  _
                    ByVal Original_N_correction As Global.System.Nullable(Of Integer),  _
                    ByVal Original_centre As Integer,  _
                    ByVal Original_jury As String,  _
                    ByVal Original_nom As String,  _
                    ByVal Original_prenom As String,  _
                    ByVal Original_lieu As String,  _
                    ByVal Original_N_etablissement As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_etablissement As String,  _
                    ByVal Original_autre As String,  _
                    ByVal Original_localite As String,  _
                    ByVal Original_eps As String,  _
                    ByVal Original_lv1 As String,  _
                    ByVal Original_lv2 As String,  _
                    ByVal Original_Eo As String,  _
                    ByVal Original_Ep As String,  _
                    ByVal Original_Ef As String,  _
                    ByVal Original_resultat As String,  _
                    ByVal Original_sexe As String,  _
                    ByVal Original_n1 As Global.System.Nullable(Of Double),  _
                    ByVal Original_n2 As Global.System.Nullable(Of Double),  _
                    ByVal Original_n3 As Global.System.Nullable(Of Double),  _
                    ByVal Original_n4 As Global.System.Nullable(Of Double),  _
                    ByVal Original_n5 As Global.System.Nullable(Of Double),  _
                    ByVal Original_n6 As Global.System.Nullable(Of Double),  _
                    ByVal Original_n7 As Global.System.Nullable(Of Double),  _
                    ByVal Original_n8 As Global.System.Nullable(Of Double),  _
                    ByVal Original_n9 As Global.System.Nullable(Of Double),  _
                    ByVal Original_n10 As Global.System.Nullable(Of Double),  _
                    ByVal Original_n11 As Global.System.Nullable(Of Double),  _
                    ByVal Original_n12 As Global.System.Nullable(Of Double),  _
                    ByVal Original_n13 As Global.System.Nullable(Of Double),  _
                    ByVal Original_n14 As Global.System.Nullable(Of Double),  _
                    ByVal Original_n15 As Global.System.Nullable(Of Double),  _
                    ByVal Original_total1 As Global.System.Nullable(Of Double),  _
                    ByVal Original_2n1 As Global.System.Nullable(Of Double),  _
                    ByVal Original_2n2 As Global.System.Nullable(Of Double),  _
                    ByVal Original_2n3 As Global.System.Nullable(Of Double),  _
                    ByVal Original_2n4 As Global.System.Nullable(Of Double),  _
                    ByVal Original_2n5 As Global.System.Nullable(Of Double),  _
                    ByVal Original_2n6 As Global.System.Nullable(Of Double),  _
                    ByVal Original_2n7 As Global.System.Nullable(Of Double),  _
                    ByVal Original_2n8 As Global.System.Nullable(Of Double),  _
                    ByVal Original_2n9 As Global.System.Nullable(Of Double),  _
                    ByVal Original_2n10 As Global.System.Nullable(Of Double),  _
                    ByVal Original_2n11 As Global.System.Nullable(Of Double),  _
                    ByVal Original_2n12 As Global.System.Nullable(Of Double),  _
                    ByVal Original_2n13 As Global.System.Nullable(Of Double),  _
                    ByVal Original_2n14 As Global.System.Nullable(Of Double),  _
                    ByVal Original_2n15 As Global.System.Nullable(Of Double),  _
                    ByVal Original_total2 As Global.System.Nullable(Of Double),  _
                    ByVal Original_etat As String,  _
                    ByVal Original_Candidature As String,  _
                    ByVal Original_login As String,  _
                    ByVal Original_date_heure As Global.System.Nullable(Of Date),  _
                    ByVal Original_diplome As String,  _
                    ByVal Original_matricule As String,  _
                    ByVal Original_code_entete As Global.System.Nullable(Of Integer),  _
                    ByVal Original_oral As Global.System.Nullable(Of Double),  _
                    ByVal Original_etape1 As Global.System.Nullable(Of Double),  _
                    ByVal Original_etape2 As Global.System.Nullable(Of Double),  _
                    ByVal Original_etape3 As Global.System.Nullable(Of Double),  _
                    ByVal Original_moy As Global.System.Nullable(Of Double),  _
                    ByVal Original_moy_etape As Global.System.Nullable(Of Double),  _
                    ByVal Original_total_6eme As Global.System.Nullable(Of Double),  _
                    ByVal Original_N_ordre As String,  _
                    ByVal Original_date_modification As Global.System.Nullable(Of Date),  _
                    ByVal Original_etat_inistial As String,  _
                    ByVal Original_etat_modifie As String,  _
                    ByVal Original_ne As String) As Integer
            Return Me.Update(N_inscrit, N_correction, centre, jury, nom, prenom, lieu, N_etablissement, etablissement, autre, localite, eps, lv1, lv2, Eo, Ep, Ef, resultat, sexe, n1, n2, n3, n4, n5, n6, n7, n8, n9, n10, n11, n12, n13, n14, n15, total1, _2n1, _2n2, _2n3, _2n4, _2n5, _2n6, _2n7, _2n8, _2n9, _2n10, _2n11, _2n12, _2n13, _2n14, _2n15, total2, etat, Candidature, login, date_heure, diplome, matricule, code_entete, oral, etape1, etape2, etape3, moy, moy_etape, total_6eme, Original_N_ordre, date_modification, etat_inistial, etat_modifie, ne, Original_N_inscrit, Original_N_correction, Original_centre, Original_jury, Original_nom, Original_prenom, Original_lieu, Original_N_etablissement, Original_etablissement, Original_autre, Original_localite, Original_eps, Original_lv1, Original_lv2, Original_Eo, Original_Ep, Original_Ef, Original_resultat, Original_sexe, Original_n1, Original_n2, Original_n3, Original_n4, Original_n5, Original_n6, Original_n7, Original_n8, Original_n9, Original_n10, Original_n11, Original_n12, Original_n13, Original_n14, Original_n15, Original_total1, Original_2n1, Original_2n2, Original_2n3, Original_2n4, Original_2n5, Original_2n6, Original_2n7, Original_2n8, Original_2n9, Original_2n10, Original_2n11, Original_2n12, Original_2n13, Original_2n14, Original_2n15, Original_total2, Original_etat, Original_Candidature, Original_login, Original_date_heure, Original_diplome, Original_matricule, Original_code_entete, Original_oral, Original_etape1, Original_etape2, Original_etape3, Original_moy, Original_moy_etape, Original_total_6eme, Original_N_ordre, Original_date_modification, Original_etat_inistial, Original_etat_modifie, Original_ne)
        End Function
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class etab_centreTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.OleDb.OleDbDataAdapter
        
        Private _connection As Global.System.Data.OleDb.OleDbConnection
        
        Private _commandCollection() As Global.System.Data.OleDb.OleDbCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private ReadOnly Property Adapter() As Global.System.Data.OleDb.OleDbDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Property Connection() As Global.System.Data.OleDb.OleDbConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.OleDb.OleDbCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.OleDb.OleDbCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.OleDb.OleDbDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "etab_centre"
            tableMapping.ColumnMappings.Add("N_etablissement", "N_etablissement")
            tableMapping.ColumnMappings.Add("nom", "nom")
            tableMapping.ColumnMappings.Add("autre", "autre")
            tableMapping.ColumnMappings.Add("N_centre", "N_centre")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.OleDb.OleDbConnection()
            Me._connection.ConnectionString = My.MySettings.Default.synemexConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.OleDb.OleDbCommand(2) {}
            Me._commandCollection(0) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT N_etablissement, nom, autre, N_centre FROM etab_centre"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT        N_etablissement"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            etab_" & _ 
                "centre"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"GROUP BY N_etablissement"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(2) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "SELECT        N_etablissement, nom, autre, N_centre"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"F"& _ 
                "ROM            etab_centre"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE        (N_etablissement I"& _ 
                "N"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                             (SELECT        N_etablissement"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"     "& _ 
                "                          FROM            etab_centre Tmp"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"  "& _ 
                "                             GROUP BY N_etablissement"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"            "& _ 
                "                 HAVING         (COUNT(*) > 1)))"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ORD"& _ 
                "ER BY N_etablissement"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As modelDataSet.etab_centreDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As modelDataSet.etab_centreDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As modelDataSet.etab_centreDataTable = New modelDataSet.etab_centreDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillBy(ByVal dataTable As modelDataSet.etab_centreDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataBy() As modelDataSet.etab_centreDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            Dim dataTable As modelDataSet.etab_centreDataTable = New modelDataSet.etab_centreDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillBy1(ByVal dataTable As modelDataSet.etab_centreDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataBy1() As modelDataSet.etab_centreDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            Dim dataTable As modelDataSet.etab_centreDataTable = New modelDataSet.etab_centreDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
    End Class
    
End Namespace
