Partial Class F_parametres
    Inherits System.Windows.Forms.Form

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim LienLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(F_parametres))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle27 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle28 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle29 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle30 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle31 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle32 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle33 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle34 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle35 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle36 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle37 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.parametresBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.Txt_sqlBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ModelDataSet = New Zalsatec.Net.modelDataSet()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.bnt_enr_parametres = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.EcritDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.saisie = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.EcritBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.OralDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.OralBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ef_DataGridView = New System.Windows.Forms.DataGridView()
        Me.EpreuveDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column6 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.LanguesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AutreBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Autre_par_epDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column1 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.Autre_par_epBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CandidatureDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column5 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.CandidatureBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LanguesDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.coef = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.Txt_sqlDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn22 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn23 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SectionDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn25 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn24 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SectionBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ContextMenuStrip_parametres = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.EnregistrerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ChargerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ParamétrerLaSaisieToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.E1TextBox = New System.Windows.Forms.TextBox()
        Me.Entete_noteBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.E2TextBox = New System.Windows.Forms.TextBox()
        Me.E3TextBox = New System.Windows.Forms.TextBox()
        Me.E4TextBox = New System.Windows.Forms.TextBox()
        Me.E5TextBox = New System.Windows.Forms.TextBox()
        Me.E6TextBox = New System.Windows.Forms.TextBox()
        Me.E7TextBox = New System.Windows.Forms.TextBox()
        Me.E8TextBox = New System.Windows.Forms.TextBox()
        Me.E9TextBox = New System.Windows.Forms.TextBox()
        Me.E10TextBox = New System.Windows.Forms.TextBox()
        Me.E11TextBox = New System.Windows.Forms.TextBox()
        Me.E12TextBox = New System.Windows.Forms.TextBox()
        Me.E13TextBox = New System.Windows.Forms.TextBox()
        Me.E14TextBox = New System.Windows.Forms.TextBox()
        Me.E15TextBox = New System.Windows.Forms.TextBox()
        Me.E16TextBox = New System.Windows.Forms.TextBox()
        Me.E17TextBox = New System.Windows.Forms.TextBox()
        Me.E18TextBox = New System.Windows.Forms.TextBox()
        Me.E19TextBox = New System.Windows.Forms.TextBox()
        Me.E20TextBox = New System.Windows.Forms.TextBox()
        Me.E21TextBox = New System.Windows.Forms.TextBox()
        Me.E22TextBox = New System.Windows.Forms.TextBox()
        Me.E23TextBox = New System.Windows.Forms.TextBox()
        Me.E24TextBox = New System.Windows.Forms.TextBox()
        Me.E25TextBox = New System.Windows.Forms.TextBox()
        Me.E26TextBox = New System.Windows.Forms.TextBox()
        Me.E27TextBox = New System.Windows.Forms.TextBox()
        Me.E28TextBox = New System.Windows.Forms.TextBox()
        Me.E29TextBox = New System.Windows.Forms.TextBox()
        Me.E30TextBox = New System.Windows.Forms.TextBox()
        Me.MatiereTextBox_ecrit = New System.Windows.Forms.TextBox()
        Me.MatiereTextBox_oral = New System.Windows.Forms.TextBox()
        Me.OpenFileDialog_choix = New System.Windows.Forms.OpenFileDialog()
        Me.OleDbConnection1 = New System.Data.OleDb.OleDbConnection()
        Me.OleDbCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.ExamenTextBox = New System.Windows.Forms.TextBox()
        Me.LienTextBox = New System.Windows.Forms.TextBox()
        Me.Mes_liensBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.C1TextBox = New System.Windows.Forms.TextBox()
        Me.C2TextBox = New System.Windows.Forms.TextBox()
        Me.C3TextBox = New System.Windows.Forms.TextBox()
        Me.C4TextBox = New System.Windows.Forms.TextBox()
        Me.C5TextBox = New System.Windows.Forms.TextBox()
        Me.C6TextBox = New System.Windows.Forms.TextBox()
        Me.C7TextBox = New System.Windows.Forms.TextBox()
        Me.C8TextBox = New System.Windows.Forms.TextBox()
        Me.C9TextBox = New System.Windows.Forms.TextBox()
        Me.C10TextBox = New System.Windows.Forms.TextBox()
        Me.C11TextBox = New System.Windows.Forms.TextBox()
        Me.C12TextBox = New System.Windows.Forms.TextBox()
        Me.C13TextBox = New System.Windows.Forms.TextBox()
        Me.C14TextBox = New System.Windows.Forms.TextBox()
        Me.C15TextBox = New System.Windows.Forms.TextBox()
        Me.C16TextBox = New System.Windows.Forms.TextBox()
        Me.C17TextBox = New System.Windows.Forms.TextBox()
        Me.C18TextBox = New System.Windows.Forms.TextBox()
        Me.C19TextBox = New System.Windows.Forms.TextBox()
        Me.C20TextBox = New System.Windows.Forms.TextBox()
        Me.C21TextBox = New System.Windows.Forms.TextBox()
        Me.C22TextBox = New System.Windows.Forms.TextBox()
        Me.C23TextBox = New System.Windows.Forms.TextBox()
        Me.C24TextBox = New System.Windows.Forms.TextBox()
        Me.C25TextBox = New System.Windows.Forms.TextBox()
        Me.C26TextBox = New System.Windows.Forms.TextBox()
        Me.C27TextBox = New System.Windows.Forms.TextBox()
        Me.C28TextBox = New System.Windows.Forms.TextBox()
        Me.C29TextBox = New System.Windows.Forms.TextBox()
        Me.C30TextBox = New System.Windows.Forms.TextBox()
        Me.Coef_ecritTextBox = New System.Windows.Forms.TextBox()
        Me.Coef_oralTextBox = New System.Windows.Forms.TextBox()
        Me.Panel_couleur = New System.Windows.Forms.Panel()
        Me.chemin_image_login = New System.Windows.Forms.Label()
        Me.UtilisateurBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.text_image_login = New System.Windows.Forms.Label()
        Me.image_login = New System.Windows.Forms.PictureBox()
        Me.Label_couleur = New System.Windows.Forms.Label()
        Me.CouleurTextBox = New System.Windows.Forms.TextBox()
        Me.couleur9 = New System.Windows.Forms.Label()
        Me.couleur8 = New System.Windows.Forms.Label()
        Me.couleur7 = New System.Windows.Forms.Label()
        Me.couleur6 = New System.Windows.Forms.Label()
        Me.couleur5 = New System.Windows.Forms.Label()
        Me.couleur4 = New System.Windows.Forms.Label()
        Me.couleur3 = New System.Windows.Forms.Label()
        Me.couleur2 = New System.Windows.Forms.Label()
        Me.couleur1 = New System.Windows.Forms.Label()
        Me.tritre_Label = New System.Windows.Forms.Label()
        Me.examen_entete_Label = New System.Windows.Forms.Label()
        Me.CachetBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.EcritTableAdapter = New Zalsatec.Net.modelDataSetTableAdapters.ecritTableAdapter()
        Me.OralTableAdapter = New Zalsatec.Net.modelDataSetTableAdapters.oralTableAdapter()
        Me.AutreTableAdapter = New Zalsatec.Net.modelDataSetTableAdapters.autreTableAdapter()
        Me.Autre_par_epTableAdapter = New Zalsatec.Net.modelDataSetTableAdapters.autre_par_epTableAdapter()
        Me.CandidatureTableAdapter = New Zalsatec.Net.modelDataSetTableAdapters.candidatureTableAdapter()
        Me.LanguesTableAdapter = New Zalsatec.Net.modelDataSetTableAdapters.languesTableAdapter()
        Me.Txt_sqlTableAdapter = New Zalsatec.Net.modelDataSetTableAdapters.txt_sqlTableAdapter()
        Me.SectionTableAdapter = New Zalsatec.Net.modelDataSetTableAdapters.sectionTableAdapter()
        Me.Entete_noteTableAdapter = New Zalsatec.Net.modelDataSetTableAdapters.entete_noteTableAdapter()
        Me.CachetTableAdapter = New Zalsatec.Net.modelDataSetTableAdapters.cachetTableAdapter()
        Me.Mes_liensTableAdapter = New Zalsatec.Net.modelDataSetTableAdapters.mes_liensTableAdapter()
        Me.UtilisateurTableAdapter = New Zalsatec.Net.modelDataSetTableAdapters.utilisateurTableAdapter()
        Me.Panel_code = New System.Windows.Forms.Panel()
        Me.fermer_code = New System.Windows.Forms.PictureBox()
        Me.mon_code = New System.Windows.Forms.TextBox()
        Me.LogutilisateurBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Log_utilisateurTableAdapter = New Zalsatec.Net.modelDataSetTableAdapters.log_utilisateurTableAdapter()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.jury_DataGridView = New System.Windows.Forms.DataGridView()
        Me.NomjuryDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewImageColumn1 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.N_centre = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.JuryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.JuryTableAdapter = New Zalsatec.Net.modelDataSetTableAdapters.juryTableAdapter()
        Me.bnt_rjury = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.x_saisie = New System.Windows.Forms.Label()
        LienLabel = New System.Windows.Forms.Label()
        CType(Me.parametresBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.parametresBindingNavigator.SuspendLayout()
        CType(Me.Txt_sqlBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ModelDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EcritDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EcritBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OralDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OralBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ef_DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LanguesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AutreBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Autre_par_epDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Autre_par_epBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CandidatureDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CandidatureBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LanguesDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Txt_sqlDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SectionDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SectionBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip_parametres.SuspendLayout()
        CType(Me.Entete_noteBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Mes_liensBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_couleur.SuspendLayout()
        CType(Me.UtilisateurBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.image_login, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CachetBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_code.SuspendLayout()
        CType(Me.fermer_code, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LogutilisateurBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.jury_DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.JuryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LienLabel
        '
        LienLabel.BackColor = System.Drawing.Color.White
        LienLabel.Location = New System.Drawing.Point(0, 544)
        LienLabel.Name = "LienLabel"
        LienLabel.Size = New System.Drawing.Size(139, 16)
        LienLabel.TabIndex = 76
        LienLabel.Text = "LIEN DE L'AIDE EN LIGNE"
        LienLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'parametresBindingNavigator
        '
        Me.parametresBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.parametresBindingNavigator.AutoSize = False
        Me.parametresBindingNavigator.BindingSource = Me.Txt_sqlBindingSource
        Me.parametresBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.parametresBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.parametresBindingNavigator.Dock = System.Windows.Forms.DockStyle.None
        Me.parametresBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.bnt_enr_parametres, Me.ToolStripLabel1, Me.ToolStripSeparator1, Me.ToolStripButton2})
        Me.parametresBindingNavigator.Location = New System.Drawing.Point(0, 561)
        Me.parametresBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.parametresBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.parametresBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.parametresBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.parametresBindingNavigator.Name = "parametresBindingNavigator"
        Me.parametresBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.parametresBindingNavigator.Size = New System.Drawing.Size(809, 25)
        Me.parametresBindingNavigator.TabIndex = 0
        Me.parametresBindingNavigator.Text = "BindingNavigator_txt_sql"
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorAddNewItem.Text = "Ajouter code sql"
        '
        'Txt_sqlBindingSource
        '
        Me.Txt_sqlBindingSource.DataMember = "txt_sql"
        Me.Txt_sqlBindingSource.DataSource = Me.ModelDataSet
        '
        'ModelDataSet
        '
        Me.ModelDataSet.DataSetName = "modelDataSet"
        Me.ModelDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(42, 22)
        Me.BindingNavigatorCountItem.Text = "de {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Nombre total d'éléments"
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorDeleteItem.Text = "Supprimer"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveFirstItem.Text = "Placer en premier"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMovePreviousItem.Text = "Déplacer vers le haut"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 23)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "Position actuelle"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveNextItem.Text = "Déplacer vers le bas"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveLastItem.Text = "Placer en dernier"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'bnt_enr_parametres
        '
        Me.bnt_enr_parametres.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.bnt_enr_parametres.Image = CType(resources.GetObject("bnt_enr_parametres.Image"), System.Drawing.Image)
        Me.bnt_enr_parametres.Name = "bnt_enr_parametres"
        Me.bnt_enr_parametres.Size = New System.Drawing.Size(23, 22)
        Me.bnt_enr_parametres.Text = "Enregistrer les données"
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(31, 22)
        Me.ToolStripLabel1.Text = "Prêt"
        Me.ToolStripLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripButton2.Image = My.Resources.Resources.transfert
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(71, 22)
        Me.ToolStripButton2.Text = "Charger"
        '
        'EcritDataGridView
        '
        Me.EcritDataGridView.AllowUserToAddRows = False
        Me.EcritDataGridView.AutoGenerateColumns = False
        Me.EcritDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.EcritDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.EcritDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.EcritDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.saisie, Me.Column4})
        Me.EcritDataGridView.DataSource = Me.EcritBindingSource
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.EcritDataGridView.DefaultCellStyle = DataGridViewCellStyle2
        Me.EcritDataGridView.Location = New System.Drawing.Point(0, 21)
        Me.EcritDataGridView.Name = "EcritDataGridView"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.EcritDataGridView.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.EcritDataGridView.RowTemplate.Height = 23
        Me.EcritDataGridView.Size = New System.Drawing.Size(235, 254)
        Me.EcritDataGridView.TabIndex = 1
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "matiere"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Ecrit"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.Width = 95
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "coef"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DataGridViewTextBoxColumn3.DefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridViewTextBoxColumn3.HeaderText = "Coef"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.Width = 30
        '
        'saisie
        '
        Me.saisie.DataPropertyName = "saisie"
        Me.saisie.HeaderText = "S"
        Me.saisie.Name = "saisie"
        Me.saisie.ReadOnly = True
        Me.saisie.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.saisie.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.saisie.ToolTipText = "Saisir avec N°Inscrit"
        Me.saisie.Width = 30
        '
        'Column4
        '
        Me.Column4.HeaderText = "+"
        Me.Column4.Image = My.Resources.Resources.ajout
        Me.Column4.Name = "Column4"
        Me.Column4.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Column4.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.Column4.ToolTipText = "Ajouter"
        Me.Column4.Width = 20
        '
        'EcritBindingSource
        '
        Me.EcritBindingSource.DataMember = "ecrit"
        Me.EcritBindingSource.DataSource = Me.ModelDataSet
        '
        'OralDataGridView
        '
        Me.OralDataGridView.AllowUserToAddRows = False
        Me.OralDataGridView.AutoGenerateColumns = False
        Me.OralDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.OralDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.OralDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle5
        Me.OralDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.Column3})
        Me.OralDataGridView.DataSource = Me.OralBindingSource
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.OralDataGridView.DefaultCellStyle = DataGridViewCellStyle6
        Me.OralDataGridView.Location = New System.Drawing.Point(239, 21)
        Me.OralDataGridView.Name = "OralDataGridView"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.OralDataGridView.RowHeadersDefaultCellStyle = DataGridViewCellStyle7
        Me.OralDataGridView.RowTemplate.Height = 23
        Me.OralDataGridView.Size = New System.Drawing.Size(200, 254)
        Me.OralDataGridView.TabIndex = 2
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "matiere"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Oral"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.Width = 90
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "coef"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DataGridViewTextBoxColumn6.DefaultCellStyle = DataGridViewCellStyle8
        Me.DataGridViewTextBoxColumn6.HeaderText = "Coef"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.Width = 30
        '
        'Column3
        '
        Me.Column3.HeaderText = "+"
        Me.Column3.Image = My.Resources.Resources.ajout
        Me.Column3.Name = "Column3"
        Me.Column3.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Column3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.Column3.ToolTipText = "Ajouter"
        Me.Column3.Width = 20
        '
        'OralBindingSource
        '
        Me.OralBindingSource.DataMember = "oral"
        Me.OralBindingSource.DataSource = Me.ModelDataSet
        '
        'ef_DataGridView
        '
        Me.ef_DataGridView.AllowUserToAddRows = False
        DataGridViewCellStyle9.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ef_DataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle9
        Me.ef_DataGridView.AutoGenerateColumns = False
        Me.ef_DataGridView.BackgroundColor = System.Drawing.Color.White
        Me.ef_DataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle10.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle10.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle10.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle10.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ef_DataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle10
        Me.ef_DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.EpreuveDataGridViewTextBoxColumn, Me.Column6})
        Me.ef_DataGridView.DataSource = Me.LanguesBindingSource
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle11.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle11.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle11.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle11.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ef_DataGridView.DefaultCellStyle = DataGridViewCellStyle11
        Me.ef_DataGridView.Location = New System.Drawing.Point(610, 21)
        Me.ef_DataGridView.Name = "ef_DataGridView"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle12.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle12.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle12.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle12.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle12.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ef_DataGridView.RowHeadersDefaultCellStyle = DataGridViewCellStyle12
        Me.ef_DataGridView.RowTemplate.Height = 23
        Me.ef_DataGridView.Size = New System.Drawing.Size(193, 115)
        Me.ef_DataGridView.TabIndex = 3
        '
        'EpreuveDataGridViewTextBoxColumn
        '
        Me.EpreuveDataGridViewTextBoxColumn.DataPropertyName = "epreuve"
        Me.EpreuveDataGridViewTextBoxColumn.HeaderText = "Epreuve"
        Me.EpreuveDataGridViewTextBoxColumn.Name = "EpreuveDataGridViewTextBoxColumn"
        Me.EpreuveDataGridViewTextBoxColumn.Width = 110
        '
        'Column6
        '
        Me.Column6.HeaderText = "+"
        Me.Column6.Image = My.Resources.Resources.ajout
        Me.Column6.Name = "Column6"
        Me.Column6.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Column6.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.Column6.ToolTipText = "Ajouter"
        Me.Column6.Width = 20
        '
        'LanguesBindingSource
        '
        Me.LanguesBindingSource.DataMember = "langues"
        Me.LanguesBindingSource.DataSource = Me.ModelDataSet
        '
        'AutreBindingSource
        '
        Me.AutreBindingSource.DataMember = "autre"
        Me.AutreBindingSource.DataSource = Me.ModelDataSet
        '
        'Autre_par_epDataGridView
        '
        Me.Autre_par_epDataGridView.AllowUserToAddRows = False
        Me.Autre_par_epDataGridView.AllowUserToDeleteRows = False
        Me.Autre_par_epDataGridView.AutoGenerateColumns = False
        Me.Autre_par_epDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.Autre_par_epDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle13.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle13.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle13.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle13.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle13.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Autre_par_epDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle13
        Me.Autre_par_epDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16, Me.Column1})
        Me.Autre_par_epDataGridView.DataSource = Me.Autre_par_epBindingSource
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle14.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle14.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle14.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle14.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle14.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Autre_par_epDataGridView.DefaultCellStyle = DataGridViewCellStyle14
        Me.Autre_par_epDataGridView.Location = New System.Drawing.Point(0, 290)
        Me.Autre_par_epDataGridView.Name = "Autre_par_epDataGridView"
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle15.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle15.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle15.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle15.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle15.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Autre_par_epDataGridView.RowHeadersDefaultCellStyle = DataGridViewCellStyle15
        Me.Autre_par_epDataGridView.RowTemplate.Height = 23
        Me.Autre_par_epDataGridView.Size = New System.Drawing.Size(808, 46)
        Me.Autre_par_epDataGridView.TabIndex = 4
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "examen"
        DataGridViewCellStyle16.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DataGridViewTextBoxColumn13.DefaultCellStyle = DataGridViewCellStyle16
        Me.DataGridViewTextBoxColumn13.HeaderText = "Examen"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn13.Width = 90
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "annee"
        Me.DataGridViewTextBoxColumn12.HeaderText = "Année"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.Width = 60
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "examen_date"
        Me.DataGridViewTextBoxColumn10.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.Width = 70
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "examen_heure"
        Me.DataGridViewTextBoxColumn11.HeaderText = "Heure"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.Width = 50
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "lieu"
        Me.DataGridViewTextBoxColumn14.HeaderText = "Lieu"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.Width = 120
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "coordonnateur"
        Me.DataGridViewTextBoxColumn15.HeaderText = "Coordonnateur"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.Width = 195
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "Adjoint"
        Me.DataGridViewTextBoxColumn16.HeaderText = "Adjoint"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.Width = 160
        '
        'Column1
        '
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle17.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle17.NullValue = CType(resources.GetObject("DataGridViewCellStyle52.NullValue"), Object)
        Me.Column1.DefaultCellStyle = DataGridViewCellStyle17
        Me.Column1.HeaderText = ""
        Me.Column1.Image = My.Resources.Resources.detail_centres
        Me.Column1.Name = "Column1"
        Me.Column1.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Column1.ToolTipText = "Mettre à jour"
        Me.Column1.Width = 20
        '
        'Autre_par_epBindingSource
        '
        Me.Autre_par_epBindingSource.DataMember = "autre_par_ep"
        Me.Autre_par_epBindingSource.DataSource = Me.ModelDataSet
        '
        'CandidatureDataGridView
        '
        Me.CandidatureDataGridView.AllowUserToAddRows = False
        DataGridViewCellStyle18.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CandidatureDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle18
        Me.CandidatureDataGridView.AutoGenerateColumns = False
        Me.CandidatureDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.CandidatureDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle19.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle19.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle19.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle19.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle19.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.CandidatureDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle19
        Me.CandidatureDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn17, Me.Column5})
        Me.CandidatureDataGridView.DataSource = Me.CandidatureBindingSource
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle20.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle20.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle20.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle20.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle20.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.CandidatureDataGridView.DefaultCellStyle = DataGridViewCellStyle20
        Me.CandidatureDataGridView.Location = New System.Drawing.Point(444, 21)
        Me.CandidatureDataGridView.Name = "CandidatureDataGridView"
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle21.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle21.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle21.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle21.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle21.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.CandidatureDataGridView.RowHeadersDefaultCellStyle = DataGridViewCellStyle21
        Me.CandidatureDataGridView.RowTemplate.Height = 23
        Me.CandidatureDataGridView.Size = New System.Drawing.Size(159, 254)
        Me.CandidatureDataGridView.TabIndex = 5
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "candidature"
        Me.DataGridViewTextBoxColumn18.HeaderText = "Candidature"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        Me.DataGridViewTextBoxColumn18.Width = 80
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "N_ordre"
        Me.DataGridViewTextBoxColumn17.HeaderText = "N_ordre"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.Visible = False
        '
        'Column5
        '
        Me.Column5.HeaderText = "+"
        Me.Column5.Image = My.Resources.Resources.ajout
        Me.Column5.Name = "Column5"
        Me.Column5.Width = 20
        '
        'CandidatureBindingSource
        '
        Me.CandidatureBindingSource.DataMember = "candidature"
        Me.CandidatureBindingSource.DataSource = Me.ModelDataSet
        '
        'LanguesDataGridView
        '
        Me.LanguesDataGridView.AllowUserToAddRows = False
        Me.LanguesDataGridView.AutoGenerateColumns = False
        Me.LanguesDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.LanguesDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle22.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle22.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle22.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle22.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle22.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.LanguesDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle22
        Me.LanguesDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn20, Me.coef, Me.Column2})
        Me.LanguesDataGridView.DataSource = Me.LanguesBindingSource
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle23.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle23.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle23.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle23.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle23.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.LanguesDataGridView.DefaultCellStyle = DataGridViewCellStyle23
        Me.LanguesDataGridView.Enabled = False
        Me.LanguesDataGridView.Location = New System.Drawing.Point(598, 1)
        Me.LanguesDataGridView.Name = "LanguesDataGridView"
        DataGridViewCellStyle24.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle24.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle24.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle24.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle24.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle24.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.LanguesDataGridView.RowHeadersDefaultCellStyle = DataGridViewCellStyle24
        Me.LanguesDataGridView.RowTemplate.Height = 23
        Me.LanguesDataGridView.Size = New System.Drawing.Size(0, 20)
        Me.LanguesDataGridView.TabIndex = 6
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "epreuve"
        Me.DataGridViewTextBoxColumn20.HeaderText = "Autres épreuves"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        '
        'coef
        '
        Me.coef.DataPropertyName = "coef"
        DataGridViewCellStyle25.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle25.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.coef.DefaultCellStyle = DataGridViewCellStyle25
        Me.coef.HeaderText = "Coef"
        Me.coef.Name = "coef"
        Me.coef.Width = 30
        '
        'Column2
        '
        Me.Column2.HeaderText = "+"
        Me.Column2.Image = My.Resources.Resources.ajout
        Me.Column2.Name = "Column2"
        Me.Column2.ToolTipText = "Ajouter"
        Me.Column2.Width = 20
        '
        'Txt_sqlDataGridView
        '
        Me.Txt_sqlDataGridView.AllowUserToAddRows = False
        Me.Txt_sqlDataGridView.AllowUserToDeleteRows = False
        DataGridViewCellStyle26.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle26.ForeColor = System.Drawing.Color.Black
        Me.Txt_sqlDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle26
        Me.Txt_sqlDataGridView.AutoGenerateColumns = False
        Me.Txt_sqlDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.Txt_sqlDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle27.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle27.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle27.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle27.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle27.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle27.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Txt_sqlDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle27
        Me.Txt_sqlDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn22, Me.DataGridViewTextBoxColumn23})
        Me.Txt_sqlDataGridView.DataSource = Me.Txt_sqlBindingSource
        DataGridViewCellStyle28.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle28.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle28.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle28.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle28.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle28.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Txt_sqlDataGridView.DefaultCellStyle = DataGridViewCellStyle28
        Me.Txt_sqlDataGridView.Location = New System.Drawing.Point(0, 356)
        Me.Txt_sqlDataGridView.Name = "Txt_sqlDataGridView"
        Me.Txt_sqlDataGridView.ReadOnly = True
        DataGridViewCellStyle29.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle29.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle29.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle29.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle29.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle29.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Txt_sqlDataGridView.RowHeadersDefaultCellStyle = DataGridViewCellStyle29
        Me.Txt_sqlDataGridView.RowTemplate.Height = 23
        Me.Txt_sqlDataGridView.Size = New System.Drawing.Size(414, 184)
        Me.Txt_sqlDataGridView.TabIndex = 7
        '
        'DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.DataPropertyName = "nom"
        Me.DataGridViewTextBoxColumn22.HeaderText = "Code"
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        Me.DataGridViewTextBoxColumn22.ReadOnly = True
        Me.DataGridViewTextBoxColumn22.Width = 155
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.DataPropertyName = "code"
        Me.DataGridViewTextBoxColumn23.HeaderText = "Sql code"
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        Me.DataGridViewTextBoxColumn23.ReadOnly = True
        Me.DataGridViewTextBoxColumn23.Width = 200
        '
        'SectionDataGridView
        '
        Me.SectionDataGridView.AllowUserToAddRows = False
        Me.SectionDataGridView.AllowUserToDeleteRows = False
        DataGridViewCellStyle30.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.SectionDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle30
        Me.SectionDataGridView.AutoGenerateColumns = False
        Me.SectionDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.SectionDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle31.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle31.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle31.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle31.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle31.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle31.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.SectionDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle31
        Me.SectionDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn25, Me.DataGridViewTextBoxColumn24})
        Me.SectionDataGridView.DataSource = Me.SectionBindingSource
        DataGridViewCellStyle32.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle32.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle32.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle32.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle32.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle32.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.SectionDataGridView.DefaultCellStyle = DataGridViewCellStyle32
        Me.SectionDataGridView.Enabled = False
        Me.SectionDataGridView.Location = New System.Drawing.Point(444, 1)
        Me.SectionDataGridView.Name = "SectionDataGridView"
        Me.SectionDataGridView.ReadOnly = True
        DataGridViewCellStyle33.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle33.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle33.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle33.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle33.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle33.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle33.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.SectionDataGridView.RowHeadersDefaultCellStyle = DataGridViewCellStyle33
        Me.SectionDataGridView.RowTemplate.Height = 23
        Me.SectionDataGridView.Size = New System.Drawing.Size(0, 20)
        Me.SectionDataGridView.TabIndex = 8
        '
        'DataGridViewTextBoxColumn25
        '
        Me.DataGridViewTextBoxColumn25.DataPropertyName = "section"
        Me.DataGridViewTextBoxColumn25.HeaderText = "Section"
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        Me.DataGridViewTextBoxColumn25.ReadOnly = True
        Me.DataGridViewTextBoxColumn25.Width = 90
        '
        'DataGridViewTextBoxColumn24
        '
        Me.DataGridViewTextBoxColumn24.DataPropertyName = "N°"
        Me.DataGridViewTextBoxColumn24.HeaderText = "N°"
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        Me.DataGridViewTextBoxColumn24.ReadOnly = True
        Me.DataGridViewTextBoxColumn24.Visible = False
        '
        'SectionBindingSource
        '
        Me.SectionBindingSource.DataMember = "section"
        Me.SectionBindingSource.DataSource = Me.ModelDataSet
        '
        'ContextMenuStrip_parametres
        '
        Me.ContextMenuStrip_parametres.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EnregistrerToolStripMenuItem, Me.ChargerToolStripMenuItem, Me.ParamétrerLaSaisieToolStripMenuItem})
        Me.ContextMenuStrip_parametres.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip_parametres.Size = New System.Drawing.Size(192, 70)
        '
        'EnregistrerToolStripMenuItem
        '
        Me.EnregistrerToolStripMenuItem.Enabled = False
        Me.EnregistrerToolStripMenuItem.Image = My.Resources.Resources.enregistrer
        Me.EnregistrerToolStripMenuItem.Name = "EnregistrerToolStripMenuItem"
        Me.EnregistrerToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.E), System.Windows.Forms.Keys)
        Me.EnregistrerToolStripMenuItem.Size = New System.Drawing.Size(191, 22)
        Me.EnregistrerToolStripMenuItem.Text = "Enregistrer"
        '
        'ChargerToolStripMenuItem
        '
        Me.ChargerToolStripMenuItem.Image = My.Resources.Resources.transfert
        Me.ChargerToolStripMenuItem.Name = "ChargerToolStripMenuItem"
        Me.ChargerToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)
        Me.ChargerToolStripMenuItem.Size = New System.Drawing.Size(191, 22)
        Me.ChargerToolStripMenuItem.Text = "Charger"
        '
        'ParamétrerLaSaisieToolStripMenuItem
        '
        Me.ParamétrerLaSaisieToolStripMenuItem.Image = My.Resources.Resources.parametres1
        Me.ParamétrerLaSaisieToolStripMenuItem.Name = "ParamétrerLaSaisieToolStripMenuItem"
        Me.ParamétrerLaSaisieToolStripMenuItem.Size = New System.Drawing.Size(191, 22)
        Me.ParamétrerLaSaisieToolStripMenuItem.Text = "Paramétrer la saisie"
        '
        'E1TextBox
        '
        Me.E1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Entete_noteBindingSource, "e1", True))
        Me.E1TextBox.Enabled = False
        Me.E1TextBox.Location = New System.Drawing.Point(513, 88)
        Me.E1TextBox.Name = "E1TextBox"
        Me.E1TextBox.Size = New System.Drawing.Size(0, 20)
        Me.E1TextBox.TabIndex = 13
        '
        'Entete_noteBindingSource
        '
        Me.Entete_noteBindingSource.DataMember = "entete_note"
        Me.Entete_noteBindingSource.DataSource = Me.ModelDataSet
        '
        'E2TextBox
        '
        Me.E2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Entete_noteBindingSource, "e2", True))
        Me.E2TextBox.Enabled = False
        Me.E2TextBox.Location = New System.Drawing.Point(669, 36)
        Me.E2TextBox.Name = "E2TextBox"
        Me.E2TextBox.Size = New System.Drawing.Size(0, 20)
        Me.E2TextBox.TabIndex = 15
        '
        'E3TextBox
        '
        Me.E3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Entete_noteBindingSource, "e3", True))
        Me.E3TextBox.Enabled = False
        Me.E3TextBox.Location = New System.Drawing.Point(669, 62)
        Me.E3TextBox.Name = "E3TextBox"
        Me.E3TextBox.Size = New System.Drawing.Size(0, 20)
        Me.E3TextBox.TabIndex = 17
        '
        'E4TextBox
        '
        Me.E4TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Entete_noteBindingSource, "e4", True))
        Me.E4TextBox.Enabled = False
        Me.E4TextBox.Location = New System.Drawing.Point(669, 88)
        Me.E4TextBox.Name = "E4TextBox"
        Me.E4TextBox.Size = New System.Drawing.Size(0, 20)
        Me.E4TextBox.TabIndex = 19
        '
        'E5TextBox
        '
        Me.E5TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Entete_noteBindingSource, "e5", True))
        Me.E5TextBox.Enabled = False
        Me.E5TextBox.Location = New System.Drawing.Point(669, 114)
        Me.E5TextBox.Name = "E5TextBox"
        Me.E5TextBox.Size = New System.Drawing.Size(0, 20)
        Me.E5TextBox.TabIndex = 21
        '
        'E6TextBox
        '
        Me.E6TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Entete_noteBindingSource, "e6", True))
        Me.E6TextBox.Enabled = False
        Me.E6TextBox.Location = New System.Drawing.Point(669, 140)
        Me.E6TextBox.Name = "E6TextBox"
        Me.E6TextBox.Size = New System.Drawing.Size(0, 20)
        Me.E6TextBox.TabIndex = 23
        '
        'E7TextBox
        '
        Me.E7TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Entete_noteBindingSource, "e7", True))
        Me.E7TextBox.Enabled = False
        Me.E7TextBox.Location = New System.Drawing.Point(669, 166)
        Me.E7TextBox.Name = "E7TextBox"
        Me.E7TextBox.Size = New System.Drawing.Size(0, 20)
        Me.E7TextBox.TabIndex = 25
        '
        'E8TextBox
        '
        Me.E8TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Entete_noteBindingSource, "e8", True))
        Me.E8TextBox.Enabled = False
        Me.E8TextBox.Location = New System.Drawing.Point(669, 214)
        Me.E8TextBox.Name = "E8TextBox"
        Me.E8TextBox.Size = New System.Drawing.Size(0, 20)
        Me.E8TextBox.TabIndex = 27
        '
        'E9TextBox
        '
        Me.E9TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Entete_noteBindingSource, "e9", True))
        Me.E9TextBox.Enabled = False
        Me.E9TextBox.Location = New System.Drawing.Point(669, 177)
        Me.E9TextBox.Name = "E9TextBox"
        Me.E9TextBox.Size = New System.Drawing.Size(0, 20)
        Me.E9TextBox.TabIndex = 29
        '
        'E10TextBox
        '
        Me.E10TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Entete_noteBindingSource, "e10", True))
        Me.E10TextBox.Enabled = False
        Me.E10TextBox.Location = New System.Drawing.Point(285, 12)
        Me.E10TextBox.Name = "E10TextBox"
        Me.E10TextBox.Size = New System.Drawing.Size(0, 20)
        Me.E10TextBox.TabIndex = 31
        '
        'E11TextBox
        '
        Me.E11TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Entete_noteBindingSource, "e11", True))
        Me.E11TextBox.Enabled = False
        Me.E11TextBox.Location = New System.Drawing.Point(526, 140)
        Me.E11TextBox.Name = "E11TextBox"
        Me.E11TextBox.Size = New System.Drawing.Size(0, 20)
        Me.E11TextBox.TabIndex = 33
        '
        'E12TextBox
        '
        Me.E12TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Entete_noteBindingSource, "e12", True))
        Me.E12TextBox.Enabled = False
        Me.E12TextBox.Location = New System.Drawing.Point(526, 161)
        Me.E12TextBox.Name = "E12TextBox"
        Me.E12TextBox.Size = New System.Drawing.Size(0, 20)
        Me.E12TextBox.TabIndex = 35
        '
        'E13TextBox
        '
        Me.E13TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Entete_noteBindingSource, "e13", True))
        Me.E13TextBox.Enabled = False
        Me.E13TextBox.Location = New System.Drawing.Point(669, 360)
        Me.E13TextBox.Name = "E13TextBox"
        Me.E13TextBox.Size = New System.Drawing.Size(0, 20)
        Me.E13TextBox.TabIndex = 37
        '
        'E14TextBox
        '
        Me.E14TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Entete_noteBindingSource, "e14", True))
        Me.E14TextBox.Enabled = False
        Me.E14TextBox.Location = New System.Drawing.Point(541, 88)
        Me.E14TextBox.Name = "E14TextBox"
        Me.E14TextBox.Size = New System.Drawing.Size(0, 20)
        Me.E14TextBox.TabIndex = 39
        '
        'E15TextBox
        '
        Me.E15TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Entete_noteBindingSource, "e15", True))
        Me.E15TextBox.Enabled = False
        Me.E15TextBox.Location = New System.Drawing.Point(697, 36)
        Me.E15TextBox.Name = "E15TextBox"
        Me.E15TextBox.Size = New System.Drawing.Size(0, 20)
        Me.E15TextBox.TabIndex = 41
        '
        'E16TextBox
        '
        Me.E16TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Entete_noteBindingSource, "e16", True))
        Me.E16TextBox.Enabled = False
        Me.E16TextBox.Location = New System.Drawing.Point(697, 62)
        Me.E16TextBox.Name = "E16TextBox"
        Me.E16TextBox.Size = New System.Drawing.Size(0, 20)
        Me.E16TextBox.TabIndex = 43
        '
        'E17TextBox
        '
        Me.E17TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Entete_noteBindingSource, "e17", True))
        Me.E17TextBox.Enabled = False
        Me.E17TextBox.Location = New System.Drawing.Point(697, 88)
        Me.E17TextBox.Name = "E17TextBox"
        Me.E17TextBox.Size = New System.Drawing.Size(0, 20)
        Me.E17TextBox.TabIndex = 45
        '
        'E18TextBox
        '
        Me.E18TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Entete_noteBindingSource, "e18", True))
        Me.E18TextBox.Enabled = False
        Me.E18TextBox.Location = New System.Drawing.Point(697, 114)
        Me.E18TextBox.Name = "E18TextBox"
        Me.E18TextBox.Size = New System.Drawing.Size(0, 20)
        Me.E18TextBox.TabIndex = 47
        '
        'E19TextBox
        '
        Me.E19TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Entete_noteBindingSource, "e19", True))
        Me.E19TextBox.Enabled = False
        Me.E19TextBox.Location = New System.Drawing.Point(697, 140)
        Me.E19TextBox.Name = "E19TextBox"
        Me.E19TextBox.Size = New System.Drawing.Size(0, 20)
        Me.E19TextBox.TabIndex = 49
        '
        'E20TextBox
        '
        Me.E20TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Entete_noteBindingSource, "e20", True))
        Me.E20TextBox.Enabled = False
        Me.E20TextBox.Location = New System.Drawing.Point(697, 166)
        Me.E20TextBox.Name = "E20TextBox"
        Me.E20TextBox.Size = New System.Drawing.Size(0, 20)
        Me.E20TextBox.TabIndex = 51
        '
        'E21TextBox
        '
        Me.E21TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Entete_noteBindingSource, "e21", True))
        Me.E21TextBox.Enabled = False
        Me.E21TextBox.Location = New System.Drawing.Point(697, 192)
        Me.E21TextBox.Name = "E21TextBox"
        Me.E21TextBox.Size = New System.Drawing.Size(0, 20)
        Me.E21TextBox.TabIndex = 53
        '
        'E22TextBox
        '
        Me.E22TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Entete_noteBindingSource, "e22", True))
        Me.E22TextBox.Enabled = False
        Me.E22TextBox.Location = New System.Drawing.Point(697, 176)
        Me.E22TextBox.Name = "E22TextBox"
        Me.E22TextBox.Size = New System.Drawing.Size(0, 20)
        Me.E22TextBox.TabIndex = 55
        '
        'E23TextBox
        '
        Me.E23TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Entete_noteBindingSource, "e23", True))
        Me.E23TextBox.Enabled = False
        Me.E23TextBox.Location = New System.Drawing.Point(697, 214)
        Me.E23TextBox.Name = "E23TextBox"
        Me.E23TextBox.Size = New System.Drawing.Size(0, 20)
        Me.E23TextBox.TabIndex = 57
        '
        'E24TextBox
        '
        Me.E24TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Entete_noteBindingSource, "e24", True))
        Me.E24TextBox.Enabled = False
        Me.E24TextBox.Location = New System.Drawing.Point(594, 140)
        Me.E24TextBox.Name = "E24TextBox"
        Me.E24TextBox.Size = New System.Drawing.Size(0, 20)
        Me.E24TextBox.TabIndex = 59
        '
        'E25TextBox
        '
        Me.E25TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Entete_noteBindingSource, "e25", True))
        Me.E25TextBox.Enabled = False
        Me.E25TextBox.Location = New System.Drawing.Point(594, 161)
        Me.E25TextBox.Name = "E25TextBox"
        Me.E25TextBox.Size = New System.Drawing.Size(0, 20)
        Me.E25TextBox.TabIndex = 61
        '
        'E26TextBox
        '
        Me.E26TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Entete_noteBindingSource, "e26", True))
        Me.E26TextBox.Enabled = False
        Me.E26TextBox.Location = New System.Drawing.Point(594, 279)
        Me.E26TextBox.Name = "E26TextBox"
        Me.E26TextBox.Size = New System.Drawing.Size(0, 20)
        Me.E26TextBox.TabIndex = 63
        '
        'E27TextBox
        '
        Me.E27TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Entete_noteBindingSource, "e27", True))
        Me.E27TextBox.Enabled = False
        Me.E27TextBox.Location = New System.Drawing.Point(635, 269)
        Me.E27TextBox.Name = "E27TextBox"
        Me.E27TextBox.Size = New System.Drawing.Size(0, 20)
        Me.E27TextBox.TabIndex = 65
        '
        'E28TextBox
        '
        Me.E28TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Entete_noteBindingSource, "e28", True))
        Me.E28TextBox.Enabled = False
        Me.E28TextBox.Location = New System.Drawing.Point(702, 370)
        Me.E28TextBox.Name = "E28TextBox"
        Me.E28TextBox.Size = New System.Drawing.Size(0, 20)
        Me.E28TextBox.TabIndex = 67
        '
        'E29TextBox
        '
        Me.E29TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Entete_noteBindingSource, "e29", True))
        Me.E29TextBox.Enabled = False
        Me.E29TextBox.Location = New System.Drawing.Point(702, 396)
        Me.E29TextBox.Name = "E29TextBox"
        Me.E29TextBox.Size = New System.Drawing.Size(0, 20)
        Me.E29TextBox.TabIndex = 69
        '
        'E30TextBox
        '
        Me.E30TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Entete_noteBindingSource, "e30", True))
        Me.E30TextBox.Enabled = False
        Me.E30TextBox.Location = New System.Drawing.Point(702, 422)
        Me.E30TextBox.Name = "E30TextBox"
        Me.E30TextBox.Size = New System.Drawing.Size(0, 20)
        Me.E30TextBox.TabIndex = 71
        '
        'MatiereTextBox_ecrit
        '
        Me.MatiereTextBox_ecrit.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EcritBindingSource, "matiere", True))
        Me.MatiereTextBox_ecrit.Enabled = False
        Me.MatiereTextBox_ecrit.Location = New System.Drawing.Point(70, 88)
        Me.MatiereTextBox_ecrit.Name = "MatiereTextBox_ecrit"
        Me.MatiereTextBox_ecrit.Size = New System.Drawing.Size(0, 20)
        Me.MatiereTextBox_ecrit.TabIndex = 72
        '
        'MatiereTextBox_oral
        '
        Me.MatiereTextBox_oral.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OralBindingSource, "matiere", True))
        Me.MatiereTextBox_oral.Enabled = False
        Me.MatiereTextBox_oral.Location = New System.Drawing.Point(76, 88)
        Me.MatiereTextBox_oral.Name = "MatiereTextBox_oral"
        Me.MatiereTextBox_oral.Size = New System.Drawing.Size(32, 20)
        Me.MatiereTextBox_oral.TabIndex = 73
        '
        'OpenFileDialog_choix
        '
        Me.OpenFileDialog_choix.FileName = "image"
        '
        'OleDbCommand1
        '
        Me.OleDbCommand1.Connection = Me.OleDbConnection1
        Me.OleDbCommand1.UpdatedRowSource = System.Data.UpdateRowSource.OutputParameters
        '
        'ExamenTextBox
        '
        Me.ExamenTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Autre_par_epBindingSource, "examen", True))
        Me.ExamenTextBox.Enabled = False
        Me.ExamenTextBox.Location = New System.Drawing.Point(285, 438)
        Me.ExamenTextBox.Name = "ExamenTextBox"
        Me.ExamenTextBox.Size = New System.Drawing.Size(0, 20)
        Me.ExamenTextBox.TabIndex = 76
        Me.ExamenTextBox.TabStop = False
        '
        'LienTextBox
        '
        Me.LienTextBox.BackColor = System.Drawing.Color.White
        Me.LienTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.LienTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Mes_liensBindingSource, "lien", True))
        Me.LienTextBox.Location = New System.Drawing.Point(138, 544)
        Me.LienTextBox.Multiline = True
        Me.LienTextBox.Name = "LienTextBox"
        Me.LienTextBox.Size = New System.Drawing.Size(276, 16)
        Me.LienTextBox.TabIndex = 77
        Me.LienTextBox.TabStop = False
        '
        'Mes_liensBindingSource
        '
        Me.Mes_liensBindingSource.DataMember = "mes_liens"
        Me.Mes_liensBindingSource.DataSource = Me.ModelDataSet
        '
        'C1TextBox
        '
        Me.C1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Entete_noteBindingSource, "c1", True))
        Me.C1TextBox.Enabled = False
        Me.C1TextBox.Location = New System.Drawing.Point(784, 0)
        Me.C1TextBox.Name = "C1TextBox"
        Me.C1TextBox.Size = New System.Drawing.Size(0, 20)
        Me.C1TextBox.TabIndex = 78
        Me.C1TextBox.TabStop = False
        '
        'C2TextBox
        '
        Me.C2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Entete_noteBindingSource, "c2", True))
        Me.C2TextBox.Enabled = False
        Me.C2TextBox.Location = New System.Drawing.Point(764, 38)
        Me.C2TextBox.Name = "C2TextBox"
        Me.C2TextBox.Size = New System.Drawing.Size(0, 20)
        Me.C2TextBox.TabIndex = 79
        Me.C2TextBox.TabStop = False
        '
        'C3TextBox
        '
        Me.C3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Entete_noteBindingSource, "c3", True))
        Me.C3TextBox.Enabled = False
        Me.C3TextBox.Location = New System.Drawing.Point(764, 81)
        Me.C3TextBox.Name = "C3TextBox"
        Me.C3TextBox.Size = New System.Drawing.Size(0, 20)
        Me.C3TextBox.TabIndex = 80
        Me.C3TextBox.TabStop = False
        '
        'C4TextBox
        '
        Me.C4TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Entete_noteBindingSource, "c4", True))
        Me.C4TextBox.Enabled = False
        Me.C4TextBox.Location = New System.Drawing.Point(764, 114)
        Me.C4TextBox.Name = "C4TextBox"
        Me.C4TextBox.Size = New System.Drawing.Size(0, 20)
        Me.C4TextBox.TabIndex = 81
        Me.C4TextBox.TabStop = False
        '
        'C5TextBox
        '
        Me.C5TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Entete_noteBindingSource, "c5", True))
        Me.C5TextBox.Enabled = False
        Me.C5TextBox.Location = New System.Drawing.Point(764, 151)
        Me.C5TextBox.Name = "C5TextBox"
        Me.C5TextBox.Size = New System.Drawing.Size(0, 20)
        Me.C5TextBox.TabIndex = 82
        Me.C5TextBox.TabStop = False
        '
        'C6TextBox
        '
        Me.C6TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Entete_noteBindingSource, "c6", True))
        Me.C6TextBox.Enabled = False
        Me.C6TextBox.Location = New System.Drawing.Point(764, 189)
        Me.C6TextBox.Name = "C6TextBox"
        Me.C6TextBox.Size = New System.Drawing.Size(0, 20)
        Me.C6TextBox.TabIndex = 83
        Me.C6TextBox.TabStop = False
        '
        'C7TextBox
        '
        Me.C7TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Entete_noteBindingSource, "c7", True))
        Me.C7TextBox.Enabled = False
        Me.C7TextBox.Location = New System.Drawing.Point(764, 224)
        Me.C7TextBox.Name = "C7TextBox"
        Me.C7TextBox.Size = New System.Drawing.Size(0, 20)
        Me.C7TextBox.TabIndex = 84
        Me.C7TextBox.TabStop = False
        '
        'C8TextBox
        '
        Me.C8TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Entete_noteBindingSource, "c8", True))
        Me.C8TextBox.Enabled = False
        Me.C8TextBox.Location = New System.Drawing.Point(764, 255)
        Me.C8TextBox.Name = "C8TextBox"
        Me.C8TextBox.Size = New System.Drawing.Size(0, 20)
        Me.C8TextBox.TabIndex = 85
        Me.C8TextBox.TabStop = False
        '
        'C9TextBox
        '
        Me.C9TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Entete_noteBindingSource, "c9", True))
        Me.C9TextBox.Enabled = False
        Me.C9TextBox.Location = New System.Drawing.Point(764, 289)
        Me.C9TextBox.Name = "C9TextBox"
        Me.C9TextBox.Size = New System.Drawing.Size(0, 20)
        Me.C9TextBox.TabIndex = 86
        Me.C9TextBox.TabStop = False
        '
        'C10TextBox
        '
        Me.C10TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Entete_noteBindingSource, "c10", True))
        Me.C10TextBox.Enabled = False
        Me.C10TextBox.Location = New System.Drawing.Point(764, 321)
        Me.C10TextBox.Name = "C10TextBox"
        Me.C10TextBox.Size = New System.Drawing.Size(0, 20)
        Me.C10TextBox.TabIndex = 87
        Me.C10TextBox.TabStop = False
        '
        'C11TextBox
        '
        Me.C11TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Entete_noteBindingSource, "c11", True))
        Me.C11TextBox.Enabled = False
        Me.C11TextBox.Location = New System.Drawing.Point(764, 351)
        Me.C11TextBox.Name = "C11TextBox"
        Me.C11TextBox.Size = New System.Drawing.Size(0, 20)
        Me.C11TextBox.TabIndex = 88
        Me.C11TextBox.TabStop = False
        '
        'C12TextBox
        '
        Me.C12TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Entete_noteBindingSource, "c12", True))
        Me.C12TextBox.Enabled = False
        Me.C12TextBox.Location = New System.Drawing.Point(764, 375)
        Me.C12TextBox.Name = "C12TextBox"
        Me.C12TextBox.Size = New System.Drawing.Size(0, 20)
        Me.C12TextBox.TabIndex = 89
        Me.C12TextBox.TabStop = False
        '
        'C13TextBox
        '
        Me.C13TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Entete_noteBindingSource, "c13", True))
        Me.C13TextBox.Enabled = False
        Me.C13TextBox.Location = New System.Drawing.Point(764, 409)
        Me.C13TextBox.Name = "C13TextBox"
        Me.C13TextBox.Size = New System.Drawing.Size(0, 20)
        Me.C13TextBox.TabIndex = 90
        Me.C13TextBox.TabStop = False
        '
        'C14TextBox
        '
        Me.C14TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Entete_noteBindingSource, "c14", True))
        Me.C14TextBox.Enabled = False
        Me.C14TextBox.Location = New System.Drawing.Point(764, 440)
        Me.C14TextBox.Name = "C14TextBox"
        Me.C14TextBox.Size = New System.Drawing.Size(0, 20)
        Me.C14TextBox.TabIndex = 91
        Me.C14TextBox.TabStop = False
        '
        'C15TextBox
        '
        Me.C15TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Entete_noteBindingSource, "c15", True))
        Me.C15TextBox.Enabled = False
        Me.C15TextBox.Location = New System.Drawing.Point(764, 469)
        Me.C15TextBox.Name = "C15TextBox"
        Me.C15TextBox.Size = New System.Drawing.Size(0, 20)
        Me.C15TextBox.TabIndex = 92
        Me.C15TextBox.TabStop = False
        '
        'C16TextBox
        '
        Me.C16TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Entete_noteBindingSource, "c16", True))
        Me.C16TextBox.Enabled = False
        Me.C16TextBox.Location = New System.Drawing.Point(808, 0)
        Me.C16TextBox.Name = "C16TextBox"
        Me.C16TextBox.Size = New System.Drawing.Size(0, 20)
        Me.C16TextBox.TabIndex = 93
        Me.C16TextBox.TabStop = False
        '
        'C17TextBox
        '
        Me.C17TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Entete_noteBindingSource, "c17", True))
        Me.C17TextBox.Enabled = False
        Me.C17TextBox.Location = New System.Drawing.Point(788, 38)
        Me.C17TextBox.Name = "C17TextBox"
        Me.C17TextBox.Size = New System.Drawing.Size(0, 20)
        Me.C17TextBox.TabIndex = 94
        Me.C17TextBox.TabStop = False
        '
        'C18TextBox
        '
        Me.C18TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Entete_noteBindingSource, "c18", True))
        Me.C18TextBox.Enabled = False
        Me.C18TextBox.Location = New System.Drawing.Point(788, 79)
        Me.C18TextBox.Name = "C18TextBox"
        Me.C18TextBox.Size = New System.Drawing.Size(0, 20)
        Me.C18TextBox.TabIndex = 95
        Me.C18TextBox.TabStop = False
        '
        'C19TextBox
        '
        Me.C19TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Entete_noteBindingSource, "c19", True))
        Me.C19TextBox.Enabled = False
        Me.C19TextBox.Location = New System.Drawing.Point(788, 109)
        Me.C19TextBox.Name = "C19TextBox"
        Me.C19TextBox.Size = New System.Drawing.Size(0, 20)
        Me.C19TextBox.TabIndex = 96
        Me.C19TextBox.TabStop = False
        '
        'C20TextBox
        '
        Me.C20TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Entete_noteBindingSource, "c20", True))
        Me.C20TextBox.Enabled = False
        Me.C20TextBox.Location = New System.Drawing.Point(788, 145)
        Me.C20TextBox.Name = "C20TextBox"
        Me.C20TextBox.Size = New System.Drawing.Size(0, 20)
        Me.C20TextBox.TabIndex = 97
        Me.C20TextBox.TabStop = False
        '
        'C21TextBox
        '
        Me.C21TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Entete_noteBindingSource, "c21", True))
        Me.C21TextBox.Enabled = False
        Me.C21TextBox.Location = New System.Drawing.Point(788, 177)
        Me.C21TextBox.Name = "C21TextBox"
        Me.C21TextBox.Size = New System.Drawing.Size(0, 20)
        Me.C21TextBox.TabIndex = 98
        Me.C21TextBox.TabStop = False
        '
        'C22TextBox
        '
        Me.C22TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Entete_noteBindingSource, "c22", True))
        Me.C22TextBox.Enabled = False
        Me.C22TextBox.Location = New System.Drawing.Point(788, 202)
        Me.C22TextBox.Name = "C22TextBox"
        Me.C22TextBox.Size = New System.Drawing.Size(0, 20)
        Me.C22TextBox.TabIndex = 99
        Me.C22TextBox.TabStop = False
        '
        'C23TextBox
        '
        Me.C23TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Entete_noteBindingSource, "c23", True))
        Me.C23TextBox.Enabled = False
        Me.C23TextBox.Location = New System.Drawing.Point(788, 229)
        Me.C23TextBox.Name = "C23TextBox"
        Me.C23TextBox.Size = New System.Drawing.Size(0, 20)
        Me.C23TextBox.TabIndex = 100
        Me.C23TextBox.TabStop = False
        '
        'C24TextBox
        '
        Me.C24TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Entete_noteBindingSource, "c24", True))
        Me.C24TextBox.Enabled = False
        Me.C24TextBox.Location = New System.Drawing.Point(788, 267)
        Me.C24TextBox.Name = "C24TextBox"
        Me.C24TextBox.Size = New System.Drawing.Size(0, 20)
        Me.C24TextBox.TabIndex = 101
        Me.C24TextBox.TabStop = False
        '
        'C25TextBox
        '
        Me.C25TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Entete_noteBindingSource, "c25", True))
        Me.C25TextBox.Enabled = False
        Me.C25TextBox.Location = New System.Drawing.Point(788, 300)
        Me.C25TextBox.Name = "C25TextBox"
        Me.C25TextBox.Size = New System.Drawing.Size(0, 20)
        Me.C25TextBox.TabIndex = 102
        Me.C25TextBox.TabStop = False
        '
        'C26TextBox
        '
        Me.C26TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Entete_noteBindingSource, "c26", True))
        Me.C26TextBox.Enabled = False
        Me.C26TextBox.Location = New System.Drawing.Point(788, 328)
        Me.C26TextBox.Name = "C26TextBox"
        Me.C26TextBox.Size = New System.Drawing.Size(0, 20)
        Me.C26TextBox.TabIndex = 103
        Me.C26TextBox.TabStop = False
        '
        'C27TextBox
        '
        Me.C27TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Entete_noteBindingSource, "c27", True))
        Me.C27TextBox.Enabled = False
        Me.C27TextBox.Location = New System.Drawing.Point(788, 362)
        Me.C27TextBox.Name = "C27TextBox"
        Me.C27TextBox.Size = New System.Drawing.Size(0, 20)
        Me.C27TextBox.TabIndex = 104
        Me.C27TextBox.TabStop = False
        '
        'C28TextBox
        '
        Me.C28TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Entete_noteBindingSource, "c28", True))
        Me.C28TextBox.Enabled = False
        Me.C28TextBox.Location = New System.Drawing.Point(788, 394)
        Me.C28TextBox.Name = "C28TextBox"
        Me.C28TextBox.Size = New System.Drawing.Size(0, 20)
        Me.C28TextBox.TabIndex = 105
        Me.C28TextBox.TabStop = False
        '
        'C29TextBox
        '
        Me.C29TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Entete_noteBindingSource, "c29", True))
        Me.C29TextBox.Enabled = False
        Me.C29TextBox.Location = New System.Drawing.Point(788, 420)
        Me.C29TextBox.Name = "C29TextBox"
        Me.C29TextBox.Size = New System.Drawing.Size(0, 20)
        Me.C29TextBox.TabIndex = 106
        Me.C29TextBox.TabStop = False
        '
        'C30TextBox
        '
        Me.C30TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Entete_noteBindingSource, "c30", True))
        Me.C30TextBox.Enabled = False
        Me.C30TextBox.Location = New System.Drawing.Point(788, 457)
        Me.C30TextBox.Name = "C30TextBox"
        Me.C30TextBox.Size = New System.Drawing.Size(0, 20)
        Me.C30TextBox.TabIndex = 107
        Me.C30TextBox.TabStop = False
        '
        'Coef_ecritTextBox
        '
        Me.Coef_ecritTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EcritBindingSource, "coef", True))
        Me.Coef_ecritTextBox.Enabled = False
        Me.Coef_ecritTextBox.Location = New System.Drawing.Point(541, 135)
        Me.Coef_ecritTextBox.Name = "Coef_ecritTextBox"
        Me.Coef_ecritTextBox.Size = New System.Drawing.Size(0, 20)
        Me.Coef_ecritTextBox.TabIndex = 108
        Me.Coef_ecritTextBox.TabStop = False
        '
        'Coef_oralTextBox
        '
        Me.Coef_oralTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OralBindingSource, "coef", True))
        Me.Coef_oralTextBox.Enabled = False
        Me.Coef_oralTextBox.Location = New System.Drawing.Point(541, 182)
        Me.Coef_oralTextBox.Name = "Coef_oralTextBox"
        Me.Coef_oralTextBox.Size = New System.Drawing.Size(0, 20)
        Me.Coef_oralTextBox.TabIndex = 109
        Me.Coef_oralTextBox.TabStop = False
        '
        'Panel_couleur
        '
        Me.Panel_couleur.BackColor = System.Drawing.Color.White
        Me.Panel_couleur.Controls.Add(Me.chemin_image_login)
        Me.Panel_couleur.Controls.Add(Me.text_image_login)
        Me.Panel_couleur.Controls.Add(Me.image_login)
        Me.Panel_couleur.Controls.Add(Me.Label_couleur)
        Me.Panel_couleur.Controls.Add(Me.CouleurTextBox)
        Me.Panel_couleur.Controls.Add(Me.couleur9)
        Me.Panel_couleur.Controls.Add(Me.couleur8)
        Me.Panel_couleur.Controls.Add(Me.couleur7)
        Me.Panel_couleur.Controls.Add(Me.couleur6)
        Me.Panel_couleur.Controls.Add(Me.couleur5)
        Me.Panel_couleur.Controls.Add(Me.couleur4)
        Me.Panel_couleur.Controls.Add(Me.couleur3)
        Me.Panel_couleur.Controls.Add(Me.couleur2)
        Me.Panel_couleur.Controls.Add(Me.couleur1)
        Me.Panel_couleur.Location = New System.Drawing.Point(430, 356)
        Me.Panel_couleur.Name = "Panel_couleur"
        Me.Panel_couleur.Size = New System.Drawing.Size(375, 203)
        Me.Panel_couleur.TabIndex = 110
        '
        'chemin_image_login
        '
        Me.chemin_image_login.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UtilisateurBindingSource, "chemin_login_fond", True))
        Me.chemin_image_login.Location = New System.Drawing.Point(115, 11)
        Me.chemin_image_login.Name = "chemin_image_login"
        Me.chemin_image_login.Size = New System.Drawing.Size(0, 20)
        Me.chemin_image_login.TabIndex = 36
        Me.chemin_image_login.Text = "chemin"
        '
        'UtilisateurBindingSource
        '
        Me.UtilisateurBindingSource.DataMember = "utilisateur"
        Me.UtilisateurBindingSource.DataSource = Me.ModelDataSet
        '
        'text_image_login
        '
        Me.text_image_login.AutoSize = True
        Me.text_image_login.Location = New System.Drawing.Point(164, 140)
        Me.text_image_login.Name = "text_image_login"
        Me.text_image_login.Size = New System.Drawing.Size(77, 13)
        Me.text_image_login.TabIndex = 34
        Me.text_image_login.Text = "IMAGE LOGIN"
        '
        'image_login
        '
        Me.image_login.BackColor = System.Drawing.Color.WhiteSmoke
        Me.image_login.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.image_login.Cursor = System.Windows.Forms.Cursors.Hand
        Me.image_login.DataBindings.Add(New System.Windows.Forms.Binding("Image", Me.UtilisateurBindingSource, "chemin_login_fond", True))
        Me.image_login.Location = New System.Drawing.Point(167, 37)
        Me.image_login.Name = "image_login"
        Me.image_login.Size = New System.Drawing.Size(100, 100)
        Me.image_login.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.image_login.TabIndex = 32
        Me.image_login.TabStop = False
        '
        'Label_couleur
        '
        Me.Label_couleur.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label_couleur.Location = New System.Drawing.Point(24, 184)
        Me.Label_couleur.Name = "Label_couleur"
        Me.Label_couleur.Size = New System.Drawing.Size(129, 13)
        Me.Label_couleur.TabIndex = 31
        Me.Label_couleur.Text = "COULEUR"
        Me.Label_couleur.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'CouleurTextBox
        '
        Me.CouleurTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UtilisateurBindingSource, "couleur", True))
        Me.CouleurTextBox.Enabled = False
        Me.CouleurTextBox.Location = New System.Drawing.Point(50, 20)
        Me.CouleurTextBox.Name = "CouleurTextBox"
        Me.CouleurTextBox.Size = New System.Drawing.Size(0, 20)
        Me.CouleurTextBox.TabIndex = 11
        Me.CouleurTextBox.TabStop = False
        '
        'couleur9
        '
        Me.couleur9.BackColor = System.Drawing.Color.DimGray
        Me.couleur9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.couleur9.ForeColor = System.Drawing.Color.White
        Me.couleur9.Location = New System.Drawing.Point(102, 131)
        Me.couleur9.Name = "couleur9"
        Me.couleur9.Size = New System.Drawing.Size(40, 40)
        Me.couleur9.TabIndex = 8
        '
        'couleur8
        '
        Me.couleur8.BackColor = System.Drawing.Color.SteelBlue
        Me.couleur8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.couleur8.ForeColor = System.Drawing.Color.White
        Me.couleur8.Location = New System.Drawing.Point(56, 131)
        Me.couleur8.Name = "couleur8"
        Me.couleur8.Size = New System.Drawing.Size(40, 40)
        Me.couleur8.TabIndex = 7
        '
        'couleur7
        '
        Me.couleur7.BackColor = System.Drawing.Color.Blue
        Me.couleur7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.couleur7.ForeColor = System.Drawing.Color.White
        Me.couleur7.Location = New System.Drawing.Point(10, 131)
        Me.couleur7.Name = "couleur7"
        Me.couleur7.Size = New System.Drawing.Size(40, 40)
        Me.couleur7.TabIndex = 6
        '
        'couleur6
        '
        Me.couleur6.BackColor = System.Drawing.Color.DarkOrange
        Me.couleur6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.couleur6.ForeColor = System.Drawing.Color.White
        Me.couleur6.Location = New System.Drawing.Point(102, 85)
        Me.couleur6.Name = "couleur6"
        Me.couleur6.Size = New System.Drawing.Size(40, 40)
        Me.couleur6.TabIndex = 5
        '
        'couleur5
        '
        Me.couleur5.BackColor = System.Drawing.Color.DarkCyan
        Me.couleur5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.couleur5.ForeColor = System.Drawing.Color.White
        Me.couleur5.Location = New System.Drawing.Point(56, 85)
        Me.couleur5.Name = "couleur5"
        Me.couleur5.Size = New System.Drawing.Size(40, 40)
        Me.couleur5.TabIndex = 4
        '
        'couleur4
        '
        Me.couleur4.BackColor = System.Drawing.Color.Black
        Me.couleur4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.couleur4.ForeColor = System.Drawing.Color.White
        Me.couleur4.Location = New System.Drawing.Point(10, 85)
        Me.couleur4.Name = "couleur4"
        Me.couleur4.Size = New System.Drawing.Size(40, 40)
        Me.couleur4.TabIndex = 3
        '
        'couleur3
        '
        Me.couleur3.BackColor = System.Drawing.Color.Red
        Me.couleur3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.couleur3.ForeColor = System.Drawing.Color.White
        Me.couleur3.Location = New System.Drawing.Point(102, 37)
        Me.couleur3.Name = "couleur3"
        Me.couleur3.Size = New System.Drawing.Size(40, 40)
        Me.couleur3.TabIndex = 2
        '
        'couleur2
        '
        Me.couleur2.BackColor = System.Drawing.Color.Magenta
        Me.couleur2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.couleur2.ForeColor = System.Drawing.Color.White
        Me.couleur2.Location = New System.Drawing.Point(56, 37)
        Me.couleur2.Name = "couleur2"
        Me.couleur2.Size = New System.Drawing.Size(40, 40)
        Me.couleur2.TabIndex = 1
        '
        'couleur1
        '
        Me.couleur1.BackColor = System.Drawing.Color.White
        Me.couleur1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.couleur1.ForeColor = System.Drawing.Color.White
        Me.couleur1.Location = New System.Drawing.Point(10, 37)
        Me.couleur1.Name = "couleur1"
        Me.couleur1.Size = New System.Drawing.Size(40, 40)
        Me.couleur1.TabIndex = 0
        '
        'tritre_Label
        '
        Me.tritre_Label.BackColor = System.Drawing.Color.White
        Me.tritre_Label.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tritre_Label.ForeColor = System.Drawing.Color.Black
        Me.tritre_Label.Location = New System.Drawing.Point(441, 340)
        Me.tritre_Label.Name = "tritre_Label"
        Me.tritre_Label.Size = New System.Drawing.Size(256, 16)
        Me.tritre_Label.TabIndex = 9
        Me.tritre_Label.Text = "PERSONNALISER"
        Me.tritre_Label.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'examen_entete_Label
        '
        Me.examen_entete_Label.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Entete_noteBindingSource, "examen", True))
        Me.examen_entete_Label.Location = New System.Drawing.Point(352, 189)
        Me.examen_entete_Label.Name = "examen_entete_Label"
        Me.examen_entete_Label.Size = New System.Drawing.Size(0, 20)
        Me.examen_entete_Label.TabIndex = 111
        Me.examen_entete_Label.Text = "examen"
        '
        'CachetBindingSource
        '
        Me.CachetBindingSource.DataMember = "cachet"
        Me.CachetBindingSource.DataSource = Me.ModelDataSet
        '
        'EcritTableAdapter
        '
        Me.EcritTableAdapter.ClearBeforeFill = True
        '
        'OralTableAdapter
        '
        Me.OralTableAdapter.ClearBeforeFill = True
        '
        'AutreTableAdapter
        '
        Me.AutreTableAdapter.ClearBeforeFill = True
        '
        'Autre_par_epTableAdapter
        '
        Me.Autre_par_epTableAdapter.ClearBeforeFill = True
        '
        'CandidatureTableAdapter
        '
        Me.CandidatureTableAdapter.ClearBeforeFill = True
        '
        'LanguesTableAdapter
        '
        Me.LanguesTableAdapter.ClearBeforeFill = True
        '
        'Txt_sqlTableAdapter
        '
        Me.Txt_sqlTableAdapter.ClearBeforeFill = True
        '
        'SectionTableAdapter
        '
        Me.SectionTableAdapter.ClearBeforeFill = True
        '
        'Entete_noteTableAdapter
        '
        Me.Entete_noteTableAdapter.ClearBeforeFill = True
        '
        'CachetTableAdapter
        '
        Me.CachetTableAdapter.ClearBeforeFill = True
        '
        'Mes_liensTableAdapter
        '
        Me.Mes_liensTableAdapter.ClearBeforeFill = True
        '
        'UtilisateurTableAdapter
        '
        Me.UtilisateurTableAdapter.ClearBeforeFill = True
        '
        'Panel_code
        '
        Me.Panel_code.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel_code.Controls.Add(Me.fermer_code)
        Me.Panel_code.Controls.Add(Me.mon_code)
        Me.Panel_code.Location = New System.Drawing.Point(686, 563)
        Me.Panel_code.Name = "Panel_code"
        Me.Panel_code.Size = New System.Drawing.Size(120, 20)
        Me.Panel_code.TabIndex = 113
        Me.Panel_code.Visible = False
        '
        'fermer_code
        '
        Me.fermer_code.BackgroundImage = CType(resources.GetObject("fermer_code.BackgroundImage"), System.Drawing.Image)
        Me.fermer_code.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.fermer_code.Cursor = System.Windows.Forms.Cursors.Hand
        Me.fermer_code.Location = New System.Drawing.Point(99, 0)
        Me.fermer_code.Name = "fermer_code"
        Me.fermer_code.Size = New System.Drawing.Size(20, 20)
        Me.fermer_code.TabIndex = 31
        Me.fermer_code.TabStop = False
        '
        'mon_code
        '
        Me.mon_code.BackColor = System.Drawing.Color.WhiteSmoke
        Me.mon_code.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.mon_code.Location = New System.Drawing.Point(4, 4)
        Me.mon_code.Name = "mon_code"
        Me.mon_code.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.mon_code.Size = New System.Drawing.Size(91, 13)
        Me.mon_code.TabIndex = 0
        Me.mon_code.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LogutilisateurBindingSource
        '
        Me.LogutilisateurBindingSource.DataMember = "log_utilisateur"
        Me.LogutilisateurBindingSource.DataSource = Me.ModelDataSet
        '
        'Log_utilisateurTableAdapter
        '
        Me.Log_utilisateurTableAdapter.ClearBeforeFill = True
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.White
        Me.Label1.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(0, 5)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(216, 16)
        Me.Label1.TabIndex = 114
        Me.Label1.Text = "EPREUVES"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.White
        Me.Label2.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(240, 5)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(181, 16)
        Me.Label2.TabIndex = 115
        Me.Label2.Text = "EPREUVES"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.White
        Me.Label3.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(444, 5)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(141, 16)
        Me.Label3.TabIndex = 116
        Me.Label3.Text = "TYPE CANDIDATURE"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.White
        Me.Label4.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(612, 5)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(176, 16)
        Me.Label4.TabIndex = 117
        Me.Label4.Text = "EPREUVES FACULTATIVES"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.White
        Me.Label6.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(0, 337)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(396, 16)
        Me.Label6.TabIndex = 119
        Me.Label6.Text = "BIBLIOTHEQUE DE CODES SQL"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.White
        Me.Label5.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(610, 141)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(176, 16)
        Me.Label5.TabIndex = 121
        Me.Label5.Text = "JURYS"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'jury_DataGridView
        '
        Me.jury_DataGridView.AllowUserToAddRows = False
        DataGridViewCellStyle34.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.jury_DataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle34
        Me.jury_DataGridView.AutoGenerateColumns = False
        Me.jury_DataGridView.BackgroundColor = System.Drawing.Color.White
        Me.jury_DataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle35.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle35.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle35.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle35.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle35.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle35.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle35.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.jury_DataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle35
        Me.jury_DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.NomjuryDataGridViewTextBoxColumn, Me.DataGridViewImageColumn1, Me.N_centre})
        Me.jury_DataGridView.DataSource = Me.JuryBindingSource
        DataGridViewCellStyle36.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle36.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle36.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle36.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle36.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle36.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle36.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.jury_DataGridView.DefaultCellStyle = DataGridViewCellStyle36
        Me.jury_DataGridView.Location = New System.Drawing.Point(610, 157)
        Me.jury_DataGridView.Name = "jury_DataGridView"
        DataGridViewCellStyle37.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle37.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle37.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle37.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle37.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle37.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle37.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.jury_DataGridView.RowHeadersDefaultCellStyle = DataGridViewCellStyle37
        Me.jury_DataGridView.RowTemplate.Height = 23
        Me.jury_DataGridView.Size = New System.Drawing.Size(193, 116)
        Me.jury_DataGridView.TabIndex = 120
        '
        'NomjuryDataGridViewTextBoxColumn
        '
        Me.NomjuryDataGridViewTextBoxColumn.DataPropertyName = "nom_jury"
        Me.NomjuryDataGridViewTextBoxColumn.HeaderText = "Jury"
        Me.NomjuryDataGridViewTextBoxColumn.Name = "NomjuryDataGridViewTextBoxColumn"
        '
        'DataGridViewImageColumn1
        '
        Me.DataGridViewImageColumn1.HeaderText = "+"
        Me.DataGridViewImageColumn1.Image = My.Resources.Resources.ajout
        Me.DataGridViewImageColumn1.Name = "DataGridViewImageColumn1"
        Me.DataGridViewImageColumn1.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewImageColumn1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewImageColumn1.ToolTipText = "Ajouter"
        Me.DataGridViewImageColumn1.Width = 20
        '
        'N_centre
        '
        Me.N_centre.DataPropertyName = "N_centre"
        Me.N_centre.HeaderText = "N_centre"
        Me.N_centre.Name = "N_centre"
        Me.N_centre.Visible = False
        '
        'JuryBindingSource
        '
        Me.JuryBindingSource.DataMember = "jury"
        Me.JuryBindingSource.DataSource = Me.ModelDataSet
        '
        'JuryTableAdapter
        '
        Me.JuryTableAdapter.ClearBeforeFill = True
        '
        'bnt_rjury
        '
        Me.bnt_rjury.Location = New System.Drawing.Point(611, 158)
        Me.bnt_rjury.Name = "bnt_rjury"
        Me.bnt_rjury.Size = New System.Drawing.Size(39, 21)
        Me.bnt_rjury.TabIndex = 122
        Me.bnt_rjury.Text = "..."
        Me.bnt_rjury.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToolTip1.SetToolTip(Me.bnt_rjury, "Récupérer les jurys")
        Me.bnt_rjury.UseVisualStyleBackColor = True
        '
        'x_saisie
        '
        Me.x_saisie.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EcritBindingSource, "saisie", True))
        Me.x_saisie.Location = New System.Drawing.Point(70, 176)
        Me.x_saisie.Name = "x_saisie"
        Me.x_saisie.Size = New System.Drawing.Size(0, 23)
        Me.x_saisie.TabIndex = 123
        Me.x_saisie.Text = "Label7"
        '
        'F_parametres
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(810, 586)
        Me.ContextMenuStrip = Me.ContextMenuStrip_parametres
        Me.Controls.Add(Me.x_saisie)
        Me.Controls.Add(Me.bnt_rjury)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.jury_DataGridView)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.tritre_Label)
        Me.Controls.Add(Me.EcritDataGridView)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Panel_code)
        Me.Controls.Add(Me.examen_entete_Label)
        Me.Controls.Add(Me.Panel_couleur)
        Me.Controls.Add(Me.LienTextBox)
        Me.Controls.Add(Me.Coef_oralTextBox)
        Me.Controls.Add(Me.Coef_ecritTextBox)
        Me.Controls.Add(Me.C30TextBox)
        Me.Controls.Add(Me.C29TextBox)
        Me.Controls.Add(Me.C28TextBox)
        Me.Controls.Add(Me.C27TextBox)
        Me.Controls.Add(Me.C26TextBox)
        Me.Controls.Add(Me.C25TextBox)
        Me.Controls.Add(Me.C24TextBox)
        Me.Controls.Add(Me.C23TextBox)
        Me.Controls.Add(Me.C22TextBox)
        Me.Controls.Add(Me.C21TextBox)
        Me.Controls.Add(Me.C20TextBox)
        Me.Controls.Add(Me.C19TextBox)
        Me.Controls.Add(Me.C18TextBox)
        Me.Controls.Add(Me.C17TextBox)
        Me.Controls.Add(Me.C16TextBox)
        Me.Controls.Add(Me.C15TextBox)
        Me.Controls.Add(Me.C14TextBox)
        Me.Controls.Add(Me.C13TextBox)
        Me.Controls.Add(Me.C12TextBox)
        Me.Controls.Add(Me.C11TextBox)
        Me.Controls.Add(Me.C10TextBox)
        Me.Controls.Add(Me.C9TextBox)
        Me.Controls.Add(Me.C8TextBox)
        Me.Controls.Add(Me.C7TextBox)
        Me.Controls.Add(Me.C6TextBox)
        Me.Controls.Add(Me.C5TextBox)
        Me.Controls.Add(Me.C4TextBox)
        Me.Controls.Add(Me.C3TextBox)
        Me.Controls.Add(Me.C2TextBox)
        Me.Controls.Add(Me.C1TextBox)
        Me.Controls.Add(Me.SectionDataGridView)
        Me.Controls.Add(Me.Txt_sqlDataGridView)
        Me.Controls.Add(Me.LanguesDataGridView)
        Me.Controls.Add(Me.CandidatureDataGridView)
        Me.Controls.Add(Me.ef_DataGridView)
        Me.Controls.Add(Me.E2TextBox)
        Me.Controls.Add(Me.Autre_par_epDataGridView)
        Me.Controls.Add(Me.OralDataGridView)
        Me.Controls.Add(Me.E1TextBox)
        Me.Controls.Add(Me.E3TextBox)
        Me.Controls.Add(Me.E4TextBox)
        Me.Controls.Add(Me.E5TextBox)
        Me.Controls.Add(Me.E6TextBox)
        Me.Controls.Add(Me.E7TextBox)
        Me.Controls.Add(Me.E8TextBox)
        Me.Controls.Add(Me.E9TextBox)
        Me.Controls.Add(Me.E11TextBox)
        Me.Controls.Add(Me.E13TextBox)
        Me.Controls.Add(Me.E12TextBox)
        Me.Controls.Add(Me.E15TextBox)
        Me.Controls.Add(Me.E14TextBox)
        Me.Controls.Add(Me.E16TextBox)
        Me.Controls.Add(Me.E17TextBox)
        Me.Controls.Add(Me.E18TextBox)
        Me.Controls.Add(Me.E19TextBox)
        Me.Controls.Add(Me.E20TextBox)
        Me.Controls.Add(Me.E21TextBox)
        Me.Controls.Add(Me.E22TextBox)
        Me.Controls.Add(Me.E23TextBox)
        Me.Controls.Add(Me.E24TextBox)
        Me.Controls.Add(Me.E26TextBox)
        Me.Controls.Add(Me.E25TextBox)
        Me.Controls.Add(Me.E27TextBox)
        Me.Controls.Add(Me.MatiereTextBox_oral)
        Me.Controls.Add(Me.E28TextBox)
        Me.Controls.Add(Me.E29TextBox)
        Me.Controls.Add(Me.E30TextBox)
        Me.Controls.Add(Me.MatiereTextBox_ecrit)
        Me.Controls.Add(Me.ExamenTextBox)
        Me.Controls.Add(Me.E10TextBox)
        Me.Controls.Add(LienLabel)
        Me.Controls.Add(Me.parametresBindingNavigator)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "F_parametres"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "PARAMETRES"
        Me.TopMost = True
        CType(Me.parametresBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.parametresBindingNavigator.ResumeLayout(False)
        Me.parametresBindingNavigator.PerformLayout()
        CType(Me.Txt_sqlBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ModelDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EcritDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EcritBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OralDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OralBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ef_DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LanguesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AutreBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Autre_par_epDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Autre_par_epBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CandidatureDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CandidatureBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LanguesDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Txt_sqlDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SectionDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SectionBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip_parametres.ResumeLayout(False)
        CType(Me.Entete_noteBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Mes_liensBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_couleur.ResumeLayout(False)
        Me.Panel_couleur.PerformLayout()
        CType(Me.UtilisateurBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.image_login, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CachetBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_code.ResumeLayout(False)
        Me.Panel_code.PerformLayout()
        CType(Me.fermer_code, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LogutilisateurBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.jury_DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.JuryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
