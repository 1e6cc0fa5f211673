Option Strict Off
Option Explicit On

Partial Public Class licenceDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class liste_enseignantsDataTable
        Inherits Global.System.Data.TypedTableBase(Of liste_enseignantsRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New liste_enseignantsDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnN_ordre = MyBase.Columns("N_ordre")
            Me.columnservice = MyBase.Columns("service")
            Me.columnia = MyBase.Columns("ia")
            Me.columniden = MyBase.Columns("iden")
            Me.columnlocalite = MyBase.Columns("localite")
            Me.columnPROGRAMME = MyBase.Columns("PROGRAMME")
            Me.columnType = MyBase.Columns("Type")
            Me.columnSTATUT = MyBase.Columns("STATUT")
            Me.columnmatricule = MyBase.Columns("matricule")
            Me.columnprenom = MyBase.Columns("prenom")
            Me.columnnom = MyBase.Columns("nom")
            Me.columnsexe = MyBase.Columns("sexe")
            Me.columnCNI = MyBase.Columns("CNI")
            Me.columnnele = MyBase.Columns("nele")
            Me.columna = MyBase.Columns("a")
            Me.columnSituation_matrimoniale = MyBase.Columns("Situation matrimoniale")
            Me.columncorps = MyBase.Columns("corps")
            Me.columngrade = MyBase.Columns("grade")
            Me.columndiplome = MyBase.Columns("diplome")
            Me.columnDipl_Prof = MyBase.Columns("Dipl_Prof")
            Me._columnDate_entrée_dans_l_enseignement = MyBase.Columns("Date entrée dans l'enseignement")
            Me.columnfonction = MyBase.Columns("fonction")
            Me.columnposte = MyBase.Columns("poste")
            Me.columnDate_de_prise_de_service = MyBase.Columns("Date de prise de service")
            Me._columnCours_Section_s__tenu_s_ = MyBase.Columns("Cours/Section(s) tenu(s)")
            Me.columnType_classe = MyBase.Columns("Type classe")
            Me._columnEffectifs_cours_section_s__tenu_es_ = MyBase.Columns("Effectifs cours/section(s) tenu(es)")
            Me._columnNbre_d_heures = MyBase.Columns("Nbre d'heures")
            Me.columnDécharge = MyBase.Columns("Décharge")
            Me.columncontact = MyBase.Columns("contact")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnN_ordre = New Global.System.Data.DataColumn("N_ordre", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnN_ordre)
            Me.columnservice = New Global.System.Data.DataColumn("service", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnservice)
            Me.columnia = New Global.System.Data.DataColumn("ia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnia)
            Me.columniden = New Global.System.Data.DataColumn("iden", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columniden)
            Me.columnlocalite = New Global.System.Data.DataColumn("localite", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlocalite)
            Me.columnPROGRAMME = New Global.System.Data.DataColumn("PROGRAMME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPROGRAMME)
            Me.columnType = New Global.System.Data.DataColumn("Type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnType)
            Me.columnSTATUT = New Global.System.Data.DataColumn("STATUT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSTATUT)
            Me.columnmatricule = New Global.System.Data.DataColumn("matricule", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmatricule)
            Me.columnprenom = New Global.System.Data.DataColumn("prenom", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprenom)
            Me.columnnom = New Global.System.Data.DataColumn("nom", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnom)
            Me.columnsexe = New Global.System.Data.DataColumn("sexe", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsexe)
            Me.columnCNI = New Global.System.Data.DataColumn("CNI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCNI)
            Me.columnnele = New Global.System.Data.DataColumn("nele", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnele)
            Me.columna = New Global.System.Data.DataColumn("a", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columna)
            Me.columnSituation_matrimoniale = New Global.System.Data.DataColumn("Situation matrimoniale", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSituation_matrimoniale)
            Me.columncorps = New Global.System.Data.DataColumn("corps", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncorps)
            Me.columngrade = New Global.System.Data.DataColumn("grade", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngrade)
            Me.columndiplome = New Global.System.Data.DataColumn("diplome", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndiplome)
            Me.columnDipl_Prof = New Global.System.Data.DataColumn("Dipl_Prof", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDipl_Prof)
            Me._columnDate_entrée_dans_l_enseignement = New Global.System.Data.DataColumn("Date entrée dans l'enseignement", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me._columnDate_entrée_dans_l_enseignement.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnDate_entrée_dans_l_enseignement")
            Me._columnDate_entrée_dans_l_enseignement.ExtendedProperties.Add("Generator_UserColumnName", "Date entrée dans l'enseignement")
            MyBase.Columns.Add(Me._columnDate_entrée_dans_l_enseignement)
            Me.columnfonction = New Global.System.Data.DataColumn("fonction", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfonction)
            Me.columnposte = New Global.System.Data.DataColumn("poste", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnposte)
            Me.columnDate_de_prise_de_service = New Global.System.Data.DataColumn("Date de prise de service", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDate_de_prise_de_service)
            Me._columnCours_Section_s__tenu_s_ = New Global.System.Data.DataColumn("Cours/Section(s) tenu(s)", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnCours_Section_s__tenu_s_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnCours_Section_s__tenu_s_")
            Me._columnCours_Section_s__tenu_s_.ExtendedProperties.Add("Generator_UserColumnName", "Cours/Section(s) tenu(s)")
            MyBase.Columns.Add(Me._columnCours_Section_s__tenu_s_)
            Me.columnType_classe = New Global.System.Data.DataColumn("Type classe", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnType_classe)
            Me._columnEffectifs_cours_section_s__tenu_es_ = New Global.System.Data.DataColumn("Effectifs cours/section(s) tenu(es)", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnEffectifs_cours_section_s__tenu_es_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnEffectifs_cours_section_s__tenu_es_")
            Me._columnEffectifs_cours_section_s__tenu_es_.ExtendedProperties.Add("Generator_UserColumnName", "Effectifs cours/section(s) tenu(es)")
            MyBase.Columns.Add(Me._columnEffectifs_cours_section_s__tenu_es_)
            Me._columnNbre_d_heures = New Global.System.Data.DataColumn("Nbre d'heures", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnNbre_d_heures.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnNbre_d_heures")
            Me._columnNbre_d_heures.ExtendedProperties.Add("Generator_UserColumnName", "Nbre d'heures")
            MyBase.Columns.Add(Me._columnNbre_d_heures)
            Me.columnDécharge = New Global.System.Data.DataColumn("Décharge", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDécharge)
            Me.columncontact = New Global.System.Data.DataColumn("contact", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncontact)
            Me.columnservice.MaxLength = 255
            Me.columnia.MaxLength = 255
            Me.columniden.MaxLength = 255
            Me.columnlocalite.MaxLength = 255
            Me.columnPROGRAMME.MaxLength = 255
            Me.columnType.MaxLength = 255
            Me.columnSTATUT.MaxLength = 255
            Me.columnmatricule.MaxLength = 255
            Me.columnprenom.MaxLength = 255
            Me.columnnom.MaxLength = 255
            Me.columnsexe.MaxLength = 255
            Me.columnCNI.MaxLength = 255
            Me.columnnele.MaxLength = 255
            Me.columnSituation_matrimoniale.MaxLength = 255
            Me.columncorps.MaxLength = 255
            Me.columngrade.MaxLength = 255
            Me.columndiplome.MaxLength = 255
            Me.columnDipl_Prof.MaxLength = 255
            Me.columnfonction.MaxLength = 255
            Me.columnposte.MaxLength = 255
            Me._columnCours_Section_s__tenu_s_.MaxLength = 255
            Me.columnType_classe.MaxLength = 255
            Me._columnEffectifs_cours_section_s__tenu_es_.MaxLength = 255
            Me._columnNbre_d_heures.MaxLength = 255
            Me.columnDécharge.MaxLength = 255
            Me.columncontact.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function Newliste_enseignantsRow() As liste_enseignantsRow
            Return CType(Me.NewRow,liste_enseignantsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New liste_enseignantsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(liste_enseignantsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.liste_enseignantsRowChangedEvent) Is Nothing) Then
                RaiseEvent liste_enseignantsRowChanged(Me, New liste_enseignantsRowChangeEvent(CType(e.Row,liste_enseignantsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.liste_enseignantsRowChangingEvent) Is Nothing) Then
                RaiseEvent liste_enseignantsRowChanging(Me, New liste_enseignantsRowChangeEvent(CType(e.Row,liste_enseignantsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.liste_enseignantsRowDeletedEvent) Is Nothing) Then
                RaiseEvent liste_enseignantsRowDeleted(Me, New liste_enseignantsRowChangeEvent(CType(e.Row,liste_enseignantsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.liste_enseignantsRowDeletingEvent) Is Nothing) Then
                RaiseEvent liste_enseignantsRowDeleting(Me, New liste_enseignantsRowChangeEvent(CType(e.Row,liste_enseignantsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub Removeliste_enseignantsRow(ByVal row As liste_enseignantsRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As licenceDataSet = New licenceDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "liste_enseignantsDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class anneeRow
        Inherits Global.System.Data.DataRow
        
        Private tableannee As anneeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableannee = CType(Me.Table,anneeDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Annee() As Double
            Get
                Try 
                    Return CType(Me(Me.tableannee.AnneeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Annee' dans la table 'annee' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableannee.AnneeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsAnneeNull() As Boolean
            Return Me.IsNull(Me.tableannee.AnneeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetAnneeNull()
            Me(Me.tableannee.AnneeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class BASERow
        Inherits Global.System.Data.DataRow
        
        Private tableBASE As BASEDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableBASE = CType(Me.Table,BASEDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property IA() As String
            Get
                Try 
                    Return CType(Me(Me.tableBASE.IAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'IA' dans la table 'BASE' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBASE.IAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property IDEN() As String
            Get
                Try 
                    Return CType(Me(Me.tableBASE.IDENColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'IDEN' dans la table 'BASE' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBASE.IDENColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property COMMUNE() As String
            Get
                Try 
                    Return CType(Me(Me.tableBASE.COMMUNEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'COMMUNE' dans la table 'BASE' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBASE.COMMUNEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property STATUT() As String
            Get
                Try 
                    Return CType(Me(Me.tableBASE.STATUTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'STATUT' dans la table 'BASE' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBASE.STATUTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NOM_ETABLISSEMENT() As String
            Get
                Try 
                    Return CType(Me(Me.tableBASE.NOM_ETABLISSEMENTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'NOM ETABLISSEMENT' dans la table 'BASE' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBASE.NOM_ETABLISSEMENTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CODE_ADMINISTRATIF() As String
            Get
                Try 
                    Return CType(Me(Me.tableBASE.CODE_ADMINISTRATIFColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'CODE ADMINISTRATIF' dans la table 'BASE' est DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableBASE.CODE_ADMINISTRATIFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SYSTEME_ENSEIGNEMENT() As String
            Get
                Try 
                    Return CType(Me(Me.tableBASE.SYSTEME_ENSEIGNEMENTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'SYSTEME_ENSEIGNEMENT' dans la table 'BASE' est DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableBASE.SYSTEME_ENSEIGNEMENTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsIANull() As Boolean
            Return Me.IsNull(Me.tableBASE.IAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetIANull()
            Me(Me.tableBASE.IAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsIDENNull() As Boolean
            Return Me.IsNull(Me.tableBASE.IDENColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetIDENNull()
            Me(Me.tableBASE.IDENColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsCOMMUNENull() As Boolean
            Return Me.IsNull(Me.tableBASE.COMMUNEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetCOMMUNENull()
            Me(Me.tableBASE.COMMUNEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsSTATUTNull() As Boolean
            Return Me.IsNull(Me.tableBASE.STATUTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetSTATUTNull()
            Me(Me.tableBASE.STATUTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsNOM_ETABLISSEMENTNull() As Boolean
            Return Me.IsNull(Me.tableBASE.NOM_ETABLISSEMENTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetNOM_ETABLISSEMENTNull()
            Me(Me.tableBASE.NOM_ETABLISSEMENTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsCODE_ADMINISTRATIFNull() As Boolean
            Return Me.IsNull(Me.tableBASE.CODE_ADMINISTRATIFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetCODE_ADMINISTRATIFNull()
            Me(Me.tableBASE.CODE_ADMINISTRATIFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsSYSTEME_ENSEIGNEMENTNull() As Boolean
            Return Me.IsNull(Me.tableBASE.SYSTEME_ENSEIGNEMENTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetSYSTEME_ENSEIGNEMENTNull()
            Me(Me.tableBASE.SYSTEME_ENSEIGNEMENTColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class cheminRow
        Inherits Global.System.Data.DataRow
        
        Private tablechemin As cheminDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablechemin = CType(Me.Table,cheminDataTable)
        End Sub
        
    End Class
    
End Class
