Partial Class F_admis
    Inherits System.Windows.Forms.Form

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(F_admis))
        Me.resultatDataGridView = New System.Windows.Forms.DataGridView()
        Me.CemDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.NordreDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NinscritDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NcorrectionDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CentreDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PrenomDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NomDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LieuDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NetablissementDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EtablissementDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.autre = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SexeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.matricule = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.diplome = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CandidatureDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EpsDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Lv1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Lv2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EpDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EfDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LocaliteDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ResultatDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.N1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.N2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.N3DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.N4DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.N5DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.N6DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.N7DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.N8DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.N9DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.N10DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.N11DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.N12DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.N13DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.N14DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.N15DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Total1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.N1DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.N2DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.N3DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.N4DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.N5DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.N6DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.N7DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.N8DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.N9DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.N10DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.N11DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.N12DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.N13DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.N14DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.N15DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Total2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LoginDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.etat = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ResultatBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ModelDataSet = New Zalsatec.Net.modelDataSet()
        Me.point = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.champs = New System.Windows.Forms.ComboBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.type_admis = New System.Windows.Forms.ComboBox()
        Me.ComboBox_total = New System.Windows.Forms.ComboBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.ief_ComboBox = New System.Windows.Forms.ComboBox()
        Me.RidenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label7 = New System.Windows.Forms.Label()
        Me.CentreComboBox = New System.Windows.Forms.ComboBox()
        Me.RidenrcentreBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.fermer_code = New System.Windows.Forms.PictureBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.ComboBox_type = New System.Windows.Forms.ComboBox()
        Me.txt_code = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.expression = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.oprerateur = New System.Windows.Forms.ComboBox()
        Me.BindingNavigator1 = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton6 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.bnt_resultat = New System.Windows.Forms.ToolStripDropDownButton()
        Me.ParamétresToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToutAnnulerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RésultatToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AjouterÀLaListeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.bnt_charger = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.bnt_repartition = New System.Windows.Forms.ToolStripButton()
        Me.bnt_stat = New System.Windows.Forms.ToolStripSplitButton()
        Me.ÉmeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CfeeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton = New System.Windows.Forms.ToolStripDropDownButton()
        Me.TotalPointToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OralToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EcritToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ÉmeToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripLabel4 = New System.Windows.Forms.ToolStripLabel()
        Me.admis_ContextMenuStrip = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.CodeSqlToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AfficherToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.FormaterDateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExécuterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CopierToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ResultatTableAdapter = New Zalsatec.Net.modelDataSetTableAdapters.resultatTableAdapter()
        Me.CentreTextBox = New System.Windows.Forms.TextBox()
        Me.SelectionBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SelectionTableAdapter = New Zalsatec.Net.modelDataSetTableAdapters.selectionTableAdapter()
        Me.CentreTextBox1 = New System.Windows.Forms.TextBox()
        Me.R_idenTableAdapter = New Zalsatec.Net.modelDataSetTableAdapters.r_idenTableAdapter()
        Me.R_centreTableAdapter = New Zalsatec.Net.modelDataSetTableAdapters.r_centreTableAdapter()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.BindingNavigator2 = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.TxtsqlBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingNavigatorCountItem1 = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveFirstItem1 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem1 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorPositionItem1 = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorMoveNextItem1 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem1 = New System.Windows.Forms.ToolStripButton()
        Me.enr_code = New System.Windows.Forms.ToolStripButton()
        Me.traiter_code = New System.Windows.Forms.ToolStripDropDownButton()
        Me.AdmisToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AdmissiblesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ListeDattenteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ÉmeGroupeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.ExécuterToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.biblio_code = New System.Windows.Forms.TextBox()
        Me.code_ComboBox = New System.Windows.Forms.ComboBox()
        Me.nom_code = New System.Windows.Forms.TextBox()
        Me.Txt_sqlTableAdapter = New Zalsatec.Net.modelDataSetTableAdapters.txt_sqlTableAdapter()
        Me.Panel_code = New System.Windows.Forms.Panel()
        Me.niveau_ComboBox = New System.Windows.Forms.ComboBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.trait1 = New System.Windows.Forms.Label()
        Me.trait = New System.Windows.Forms.Label()
        Me.Panel_biblio = New System.Windows.Forms.Panel()
        Me._examen = New System.Windows.Forms.Label()
        Me.fermer_bilio = New System.Windows.Forms.PictureBox()
        Me.OleDbConnection1 = New System.Data.OleDb.OleDbConnection()
        Me.OleDbCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.CachetBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CachetTableAdapter = New Zalsatec.Net.modelDataSetTableAdapters.cachetTableAdapter()
        Me.LogutilisateurBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Log_utilisateurTableAdapter = New Zalsatec.Net.modelDataSetTableAdapters.log_utilisateurTableAdapter()
        Me.bnt_enr = New System.Windows.Forms.ToolStripButton()
        CType(Me.resultatDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResultatBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ModelDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RidenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RidenrcentreBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fermer_code, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindingNavigator1.SuspendLayout()
        Me.admis_ContextMenuStrip.SuspendLayout()
        CType(Me.SelectionBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingNavigator2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindingNavigator2.SuspendLayout()
        CType(Me.TxtsqlBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_code.SuspendLayout()
        Me.Panel_biblio.SuspendLayout()
        CType(Me.fermer_bilio, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CachetBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LogutilisateurBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'resultatDataGridView
        '
        Me.resultatDataGridView.AllowUserToAddRows = False
        Me.resultatDataGridView.AutoGenerateColumns = False
        Me.resultatDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.resultatDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.resultatDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.resultatDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CemDataGridViewTextBoxColumn, Me.NordreDataGridViewTextBoxColumn, Me.NinscritDataGridViewTextBoxColumn, Me.NcorrectionDataGridViewTextBoxColumn, Me.CentreDataGridViewTextBoxColumn, Me.PrenomDataGridViewTextBoxColumn, Me.NomDataGridViewTextBoxColumn, Me.NeDataGridViewTextBoxColumn, Me.LieuDataGridViewTextBoxColumn, Me.NetablissementDataGridViewTextBoxColumn, Me.EtablissementDataGridViewTextBoxColumn, Me.autre, Me.SexeDataGridViewTextBoxColumn, Me.matricule, Me.diplome, Me.CandidatureDataGridViewTextBoxColumn, Me.EpsDataGridViewTextBoxColumn, Me.EoDataGridViewTextBoxColumn, Me.Lv1DataGridViewTextBoxColumn, Me.Lv2DataGridViewTextBoxColumn, Me.EpDataGridViewTextBoxColumn, Me.EfDataGridViewTextBoxColumn, Me.LocaliteDataGridViewTextBoxColumn, Me.ResultatDataGridViewTextBoxColumn, Me.N1DataGridViewTextBoxColumn, Me.N2DataGridViewTextBoxColumn, Me.N3DataGridViewTextBoxColumn, Me.N4DataGridViewTextBoxColumn, Me.N5DataGridViewTextBoxColumn, Me.N6DataGridViewTextBoxColumn, Me.N7DataGridViewTextBoxColumn, Me.N8DataGridViewTextBoxColumn, Me.N9DataGridViewTextBoxColumn, Me.N10DataGridViewTextBoxColumn, Me.N11DataGridViewTextBoxColumn, Me.N12DataGridViewTextBoxColumn, Me.N13DataGridViewTextBoxColumn, Me.N14DataGridViewTextBoxColumn, Me.N15DataGridViewTextBoxColumn, Me.Total1DataGridViewTextBoxColumn, Me.N1DataGridViewTextBoxColumn1, Me.N2DataGridViewTextBoxColumn1, Me.N3DataGridViewTextBoxColumn1, Me.N4DataGridViewTextBoxColumn1, Me.N5DataGridViewTextBoxColumn1, Me.N6DataGridViewTextBoxColumn1, Me.N7DataGridViewTextBoxColumn1, Me.N8DataGridViewTextBoxColumn1, Me.N9DataGridViewTextBoxColumn1, Me.N10DataGridViewTextBoxColumn1, Me.N11DataGridViewTextBoxColumn1, Me.N12DataGridViewTextBoxColumn1, Me.N13DataGridViewTextBoxColumn1, Me.N14DataGridViewTextBoxColumn1, Me.N15DataGridViewTextBoxColumn1, Me.Total2DataGridViewTextBoxColumn, Me.LoginDataGridViewTextBoxColumn, Me.etat})
        Me.resultatDataGridView.DataSource = Me.ResultatBindingSource
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.resultatDataGridView.DefaultCellStyle = DataGridViewCellStyle2
        Me.resultatDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.resultatDataGridView.Name = "resultatDataGridView"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.resultatDataGridView.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.resultatDataGridView.RowTemplate.Height = 23
        Me.resultatDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.resultatDataGridView.Size = New System.Drawing.Size(808, 561)
        Me.resultatDataGridView.TabIndex = 3
        Me.resultatDataGridView.TabStop = False
        '
        'CemDataGridViewTextBoxColumn
        '
        Me.CemDataGridViewTextBoxColumn.DataPropertyName = "cem"
        Me.CemDataGridViewTextBoxColumn.HeaderText = "Cem"
        Me.CemDataGridViewTextBoxColumn.Name = "CemDataGridViewTextBoxColumn"
        Me.CemDataGridViewTextBoxColumn.Visible = False
        '
        'NordreDataGridViewTextBoxColumn
        '
        Me.NordreDataGridViewTextBoxColumn.DataPropertyName = "N_ordre"
        Me.NordreDataGridViewTextBoxColumn.HeaderText = "N_ordre"
        Me.NordreDataGridViewTextBoxColumn.Name = "NordreDataGridViewTextBoxColumn"
        Me.NordreDataGridViewTextBoxColumn.Visible = False
        '
        'NinscritDataGridViewTextBoxColumn
        '
        Me.NinscritDataGridViewTextBoxColumn.DataPropertyName = "N_inscrit"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.NinscritDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle4
        Me.NinscritDataGridViewTextBoxColumn.HeaderText = "N°table"
        Me.NinscritDataGridViewTextBoxColumn.Name = "NinscritDataGridViewTextBoxColumn"
        Me.NinscritDataGridViewTextBoxColumn.Width = 50
        '
        'NcorrectionDataGridViewTextBoxColumn
        '
        Me.NcorrectionDataGridViewTextBoxColumn.DataPropertyName = "N_correction"
        Me.NcorrectionDataGridViewTextBoxColumn.HeaderText = "N_correction"
        Me.NcorrectionDataGridViewTextBoxColumn.Name = "NcorrectionDataGridViewTextBoxColumn"
        Me.NcorrectionDataGridViewTextBoxColumn.Visible = False
        '
        'CentreDataGridViewTextBoxColumn
        '
        Me.CentreDataGridViewTextBoxColumn.DataPropertyName = "centre"
        Me.CentreDataGridViewTextBoxColumn.HeaderText = "centre"
        Me.CentreDataGridViewTextBoxColumn.Name = "CentreDataGridViewTextBoxColumn"
        Me.CentreDataGridViewTextBoxColumn.Visible = False
        '
        'PrenomDataGridViewTextBoxColumn
        '
        Me.PrenomDataGridViewTextBoxColumn.DataPropertyName = "prenom"
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.White
        Me.PrenomDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle5
        Me.PrenomDataGridViewTextBoxColumn.HeaderText = "Prénom(s)"
        Me.PrenomDataGridViewTextBoxColumn.Name = "PrenomDataGridViewTextBoxColumn"
        Me.PrenomDataGridViewTextBoxColumn.Width = 150
        '
        'NomDataGridViewTextBoxColumn
        '
        Me.NomDataGridViewTextBoxColumn.DataPropertyName = "nom"
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.White
        Me.NomDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle6
        Me.NomDataGridViewTextBoxColumn.HeaderText = "Nom"
        Me.NomDataGridViewTextBoxColumn.Name = "NomDataGridViewTextBoxColumn"
        Me.NomDataGridViewTextBoxColumn.Width = 80
        '
        'NeDataGridViewTextBoxColumn
        '
        Me.NeDataGridViewTextBoxColumn.DataPropertyName = "ne"
        DataGridViewCellStyle7.NullValue = Nothing
        Me.NeDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle7
        Me.NeDataGridViewTextBoxColumn.HeaderText = "Né(e) le"
        Me.NeDataGridViewTextBoxColumn.Name = "NeDataGridViewTextBoxColumn"
        Me.NeDataGridViewTextBoxColumn.Width = 70
        '
        'LieuDataGridViewTextBoxColumn
        '
        Me.LieuDataGridViewTextBoxColumn.DataPropertyName = "lieu"
        Me.LieuDataGridViewTextBoxColumn.HeaderText = "à"
        Me.LieuDataGridViewTextBoxColumn.Name = "LieuDataGridViewTextBoxColumn"
        '
        'NetablissementDataGridViewTextBoxColumn
        '
        Me.NetablissementDataGridViewTextBoxColumn.DataPropertyName = "N_etablissement"
        Me.NetablissementDataGridViewTextBoxColumn.HeaderText = "N_etablissement"
        Me.NetablissementDataGridViewTextBoxColumn.Name = "NetablissementDataGridViewTextBoxColumn"
        Me.NetablissementDataGridViewTextBoxColumn.Visible = False
        '
        'EtablissementDataGridViewTextBoxColumn
        '
        Me.EtablissementDataGridViewTextBoxColumn.DataPropertyName = "etablissement"
        DataGridViewCellStyle8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.EtablissementDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle8
        Me.EtablissementDataGridViewTextBoxColumn.HeaderText = "Etablissement"
        Me.EtablissementDataGridViewTextBoxColumn.Name = "EtablissementDataGridViewTextBoxColumn"
        Me.EtablissementDataGridViewTextBoxColumn.Width = 150
        '
        'autre
        '
        Me.autre.DataPropertyName = "autre"
        DataGridViewCellStyle9.BackColor = System.Drawing.Color.Yellow
        Me.autre.DefaultCellStyle = DataGridViewCellStyle9
        Me.autre.HeaderText = "Statut"
        Me.autre.Name = "autre"
        Me.autre.Width = 70
        '
        'SexeDataGridViewTextBoxColumn
        '
        Me.SexeDataGridViewTextBoxColumn.DataPropertyName = "sexe"
        Me.SexeDataGridViewTextBoxColumn.HeaderText = "Sexe"
        Me.SexeDataGridViewTextBoxColumn.Name = "SexeDataGridViewTextBoxColumn"
        Me.SexeDataGridViewTextBoxColumn.Width = 35
        '
        'matricule
        '
        Me.matricule.DataPropertyName = "matricule"
        Me.matricule.HeaderText = "Matricule"
        Me.matricule.Name = "matricule"
        Me.matricule.Visible = False
        Me.matricule.Width = 60
        '
        'diplome
        '
        Me.diplome.DataPropertyName = "diplome"
        Me.diplome.HeaderText = "Diplôme"
        Me.diplome.Name = "diplome"
        Me.diplome.Visible = False
        Me.diplome.Width = 70
        '
        'CandidatureDataGridViewTextBoxColumn
        '
        Me.CandidatureDataGridViewTextBoxColumn.DataPropertyName = "Candidature"
        DataGridViewCellStyle10.BackColor = System.Drawing.Color.Yellow
        Me.CandidatureDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle10
        Me.CandidatureDataGridViewTextBoxColumn.HeaderText = "Candidature"
        Me.CandidatureDataGridViewTextBoxColumn.Name = "CandidatureDataGridViewTextBoxColumn"
        Me.CandidatureDataGridViewTextBoxColumn.Width = 65
        '
        'EpsDataGridViewTextBoxColumn
        '
        Me.EpsDataGridViewTextBoxColumn.DataPropertyName = "eps"
        DataGridViewCellStyle11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.EpsDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle11
        Me.EpsDataGridViewTextBoxColumn.HeaderText = "Eps"
        Me.EpsDataGridViewTextBoxColumn.Name = "EpsDataGridViewTextBoxColumn"
        Me.EpsDataGridViewTextBoxColumn.Width = 60
        '
        'EoDataGridViewTextBoxColumn
        '
        Me.EoDataGridViewTextBoxColumn.DataPropertyName = "Eo"
        Me.EoDataGridViewTextBoxColumn.HeaderText = "Option"
        Me.EoDataGridViewTextBoxColumn.Name = "EoDataGridViewTextBoxColumn"
        Me.EoDataGridViewTextBoxColumn.Width = 80
        '
        'Lv1DataGridViewTextBoxColumn
        '
        Me.Lv1DataGridViewTextBoxColumn.DataPropertyName = "lv1"
        Me.Lv1DataGridViewTextBoxColumn.HeaderText = "Lv1"
        Me.Lv1DataGridViewTextBoxColumn.Name = "Lv1DataGridViewTextBoxColumn"
        Me.Lv1DataGridViewTextBoxColumn.Width = 80
        '
        'Lv2DataGridViewTextBoxColumn
        '
        Me.Lv2DataGridViewTextBoxColumn.DataPropertyName = "lv2"
        Me.Lv2DataGridViewTextBoxColumn.HeaderText = "Lv2"
        Me.Lv2DataGridViewTextBoxColumn.Name = "Lv2DataGridViewTextBoxColumn"
        Me.Lv2DataGridViewTextBoxColumn.Width = 80
        '
        'EpDataGridViewTextBoxColumn
        '
        Me.EpDataGridViewTextBoxColumn.DataPropertyName = "Ep"
        Me.EpDataGridViewTextBoxColumn.HeaderText = "E.particuliére"
        Me.EpDataGridViewTextBoxColumn.Name = "EpDataGridViewTextBoxColumn"
        Me.EpDataGridViewTextBoxColumn.Width = 80
        '
        'EfDataGridViewTextBoxColumn
        '
        Me.EfDataGridViewTextBoxColumn.DataPropertyName = "Ef"
        Me.EfDataGridViewTextBoxColumn.HeaderText = "E.facultative"
        Me.EfDataGridViewTextBoxColumn.Name = "EfDataGridViewTextBoxColumn"
        Me.EfDataGridViewTextBoxColumn.Width = 80
        '
        'LocaliteDataGridViewTextBoxColumn
        '
        Me.LocaliteDataGridViewTextBoxColumn.DataPropertyName = "localite"
        Me.LocaliteDataGridViewTextBoxColumn.HeaderText = "localite"
        Me.LocaliteDataGridViewTextBoxColumn.Name = "LocaliteDataGridViewTextBoxColumn"
        Me.LocaliteDataGridViewTextBoxColumn.Visible = False
        '
        'ResultatDataGridViewTextBoxColumn
        '
        Me.ResultatDataGridViewTextBoxColumn.DataPropertyName = "resultat"
        Me.ResultatDataGridViewTextBoxColumn.HeaderText = "resultat"
        Me.ResultatDataGridViewTextBoxColumn.Name = "ResultatDataGridViewTextBoxColumn"
        Me.ResultatDataGridViewTextBoxColumn.Visible = False
        '
        'N1DataGridViewTextBoxColumn
        '
        Me.N1DataGridViewTextBoxColumn.DataPropertyName = "n1"
        Me.N1DataGridViewTextBoxColumn.HeaderText = "n1"
        Me.N1DataGridViewTextBoxColumn.Name = "N1DataGridViewTextBoxColumn"
        Me.N1DataGridViewTextBoxColumn.Visible = False
        '
        'N2DataGridViewTextBoxColumn
        '
        Me.N2DataGridViewTextBoxColumn.DataPropertyName = "n2"
        Me.N2DataGridViewTextBoxColumn.HeaderText = "n2"
        Me.N2DataGridViewTextBoxColumn.Name = "N2DataGridViewTextBoxColumn"
        Me.N2DataGridViewTextBoxColumn.Visible = False
        '
        'N3DataGridViewTextBoxColumn
        '
        Me.N3DataGridViewTextBoxColumn.DataPropertyName = "n3"
        Me.N3DataGridViewTextBoxColumn.HeaderText = "n3"
        Me.N3DataGridViewTextBoxColumn.Name = "N3DataGridViewTextBoxColumn"
        Me.N3DataGridViewTextBoxColumn.Visible = False
        '
        'N4DataGridViewTextBoxColumn
        '
        Me.N4DataGridViewTextBoxColumn.DataPropertyName = "n4"
        Me.N4DataGridViewTextBoxColumn.HeaderText = "n4"
        Me.N4DataGridViewTextBoxColumn.Name = "N4DataGridViewTextBoxColumn"
        Me.N4DataGridViewTextBoxColumn.Visible = False
        '
        'N5DataGridViewTextBoxColumn
        '
        Me.N5DataGridViewTextBoxColumn.DataPropertyName = "n5"
        Me.N5DataGridViewTextBoxColumn.HeaderText = "n5"
        Me.N5DataGridViewTextBoxColumn.Name = "N5DataGridViewTextBoxColumn"
        Me.N5DataGridViewTextBoxColumn.Visible = False
        '
        'N6DataGridViewTextBoxColumn
        '
        Me.N6DataGridViewTextBoxColumn.DataPropertyName = "n6"
        Me.N6DataGridViewTextBoxColumn.HeaderText = "n6"
        Me.N6DataGridViewTextBoxColumn.Name = "N6DataGridViewTextBoxColumn"
        Me.N6DataGridViewTextBoxColumn.Visible = False
        '
        'N7DataGridViewTextBoxColumn
        '
        Me.N7DataGridViewTextBoxColumn.DataPropertyName = "n7"
        Me.N7DataGridViewTextBoxColumn.HeaderText = "n7"
        Me.N7DataGridViewTextBoxColumn.Name = "N7DataGridViewTextBoxColumn"
        Me.N7DataGridViewTextBoxColumn.Visible = False
        '
        'N8DataGridViewTextBoxColumn
        '
        Me.N8DataGridViewTextBoxColumn.DataPropertyName = "n8"
        Me.N8DataGridViewTextBoxColumn.HeaderText = "n8"
        Me.N8DataGridViewTextBoxColumn.Name = "N8DataGridViewTextBoxColumn"
        Me.N8DataGridViewTextBoxColumn.Visible = False
        '
        'N9DataGridViewTextBoxColumn
        '
        Me.N9DataGridViewTextBoxColumn.DataPropertyName = "n9"
        Me.N9DataGridViewTextBoxColumn.HeaderText = "n9"
        Me.N9DataGridViewTextBoxColumn.Name = "N9DataGridViewTextBoxColumn"
        Me.N9DataGridViewTextBoxColumn.Visible = False
        '
        'N10DataGridViewTextBoxColumn
        '
        Me.N10DataGridViewTextBoxColumn.DataPropertyName = "n10"
        Me.N10DataGridViewTextBoxColumn.HeaderText = "n10"
        Me.N10DataGridViewTextBoxColumn.Name = "N10DataGridViewTextBoxColumn"
        Me.N10DataGridViewTextBoxColumn.Visible = False
        '
        'N11DataGridViewTextBoxColumn
        '
        Me.N11DataGridViewTextBoxColumn.DataPropertyName = "n11"
        Me.N11DataGridViewTextBoxColumn.HeaderText = "n11"
        Me.N11DataGridViewTextBoxColumn.Name = "N11DataGridViewTextBoxColumn"
        Me.N11DataGridViewTextBoxColumn.Visible = False
        '
        'N12DataGridViewTextBoxColumn
        '
        Me.N12DataGridViewTextBoxColumn.DataPropertyName = "n12"
        Me.N12DataGridViewTextBoxColumn.HeaderText = "n12"
        Me.N12DataGridViewTextBoxColumn.Name = "N12DataGridViewTextBoxColumn"
        Me.N12DataGridViewTextBoxColumn.Visible = False
        '
        'N13DataGridViewTextBoxColumn
        '
        Me.N13DataGridViewTextBoxColumn.DataPropertyName = "n13"
        Me.N13DataGridViewTextBoxColumn.HeaderText = "n13"
        Me.N13DataGridViewTextBoxColumn.Name = "N13DataGridViewTextBoxColumn"
        Me.N13DataGridViewTextBoxColumn.Visible = False
        '
        'N14DataGridViewTextBoxColumn
        '
        Me.N14DataGridViewTextBoxColumn.DataPropertyName = "n14"
        Me.N14DataGridViewTextBoxColumn.HeaderText = "n14"
        Me.N14DataGridViewTextBoxColumn.Name = "N14DataGridViewTextBoxColumn"
        Me.N14DataGridViewTextBoxColumn.Visible = False
        '
        'N15DataGridViewTextBoxColumn
        '
        Me.N15DataGridViewTextBoxColumn.DataPropertyName = "n15"
        Me.N15DataGridViewTextBoxColumn.HeaderText = "n15"
        Me.N15DataGridViewTextBoxColumn.Name = "N15DataGridViewTextBoxColumn"
        Me.N15DataGridViewTextBoxColumn.Visible = False
        '
        'Total1DataGridViewTextBoxColumn
        '
        Me.Total1DataGridViewTextBoxColumn.DataPropertyName = "total1"
        DataGridViewCellStyle12.BackColor = System.Drawing.Color.Khaki
        Me.Total1DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle12
        Me.Total1DataGridViewTextBoxColumn.HeaderText = "Ecrit"
        Me.Total1DataGridViewTextBoxColumn.Name = "Total1DataGridViewTextBoxColumn"
        Me.Total1DataGridViewTextBoxColumn.Width = 50
        '
        'N1DataGridViewTextBoxColumn1
        '
        Me.N1DataGridViewTextBoxColumn1.DataPropertyName = "2n1"
        Me.N1DataGridViewTextBoxColumn1.HeaderText = "2n1"
        Me.N1DataGridViewTextBoxColumn1.Name = "N1DataGridViewTextBoxColumn1"
        Me.N1DataGridViewTextBoxColumn1.Visible = False
        '
        'N2DataGridViewTextBoxColumn1
        '
        Me.N2DataGridViewTextBoxColumn1.DataPropertyName = "2n2"
        Me.N2DataGridViewTextBoxColumn1.HeaderText = "2n2"
        Me.N2DataGridViewTextBoxColumn1.Name = "N2DataGridViewTextBoxColumn1"
        Me.N2DataGridViewTextBoxColumn1.Visible = False
        '
        'N3DataGridViewTextBoxColumn1
        '
        Me.N3DataGridViewTextBoxColumn1.DataPropertyName = "2n3"
        Me.N3DataGridViewTextBoxColumn1.HeaderText = "2n3"
        Me.N3DataGridViewTextBoxColumn1.Name = "N3DataGridViewTextBoxColumn1"
        Me.N3DataGridViewTextBoxColumn1.Visible = False
        '
        'N4DataGridViewTextBoxColumn1
        '
        Me.N4DataGridViewTextBoxColumn1.DataPropertyName = "2n4"
        Me.N4DataGridViewTextBoxColumn1.HeaderText = "2n4"
        Me.N4DataGridViewTextBoxColumn1.Name = "N4DataGridViewTextBoxColumn1"
        Me.N4DataGridViewTextBoxColumn1.Visible = False
        '
        'N5DataGridViewTextBoxColumn1
        '
        Me.N5DataGridViewTextBoxColumn1.DataPropertyName = "2n5"
        Me.N5DataGridViewTextBoxColumn1.HeaderText = "2n5"
        Me.N5DataGridViewTextBoxColumn1.Name = "N5DataGridViewTextBoxColumn1"
        Me.N5DataGridViewTextBoxColumn1.Visible = False
        '
        'N6DataGridViewTextBoxColumn1
        '
        Me.N6DataGridViewTextBoxColumn1.DataPropertyName = "2n6"
        Me.N6DataGridViewTextBoxColumn1.HeaderText = "2n6"
        Me.N6DataGridViewTextBoxColumn1.Name = "N6DataGridViewTextBoxColumn1"
        Me.N6DataGridViewTextBoxColumn1.Visible = False
        '
        'N7DataGridViewTextBoxColumn1
        '
        Me.N7DataGridViewTextBoxColumn1.DataPropertyName = "2n7"
        Me.N7DataGridViewTextBoxColumn1.HeaderText = "2n7"
        Me.N7DataGridViewTextBoxColumn1.Name = "N7DataGridViewTextBoxColumn1"
        Me.N7DataGridViewTextBoxColumn1.Visible = False
        '
        'N8DataGridViewTextBoxColumn1
        '
        Me.N8DataGridViewTextBoxColumn1.DataPropertyName = "2n8"
        Me.N8DataGridViewTextBoxColumn1.HeaderText = "2n8"
        Me.N8DataGridViewTextBoxColumn1.Name = "N8DataGridViewTextBoxColumn1"
        Me.N8DataGridViewTextBoxColumn1.Visible = False
        '
        'N9DataGridViewTextBoxColumn1
        '
        Me.N9DataGridViewTextBoxColumn1.DataPropertyName = "2n9"
        Me.N9DataGridViewTextBoxColumn1.HeaderText = "2n9"
        Me.N9DataGridViewTextBoxColumn1.Name = "N9DataGridViewTextBoxColumn1"
        Me.N9DataGridViewTextBoxColumn1.Visible = False
        '
        'N10DataGridViewTextBoxColumn1
        '
        Me.N10DataGridViewTextBoxColumn1.DataPropertyName = "2n10"
        Me.N10DataGridViewTextBoxColumn1.HeaderText = "2n10"
        Me.N10DataGridViewTextBoxColumn1.Name = "N10DataGridViewTextBoxColumn1"
        Me.N10DataGridViewTextBoxColumn1.Visible = False
        '
        'N11DataGridViewTextBoxColumn1
        '
        Me.N11DataGridViewTextBoxColumn1.DataPropertyName = "2n11"
        Me.N11DataGridViewTextBoxColumn1.HeaderText = "2n11"
        Me.N11DataGridViewTextBoxColumn1.Name = "N11DataGridViewTextBoxColumn1"
        Me.N11DataGridViewTextBoxColumn1.Visible = False
        '
        'N12DataGridViewTextBoxColumn1
        '
        Me.N12DataGridViewTextBoxColumn1.DataPropertyName = "2n12"
        Me.N12DataGridViewTextBoxColumn1.HeaderText = "2n12"
        Me.N12DataGridViewTextBoxColumn1.Name = "N12DataGridViewTextBoxColumn1"
        Me.N12DataGridViewTextBoxColumn1.Visible = False
        '
        'N13DataGridViewTextBoxColumn1
        '
        Me.N13DataGridViewTextBoxColumn1.DataPropertyName = "2n13"
        Me.N13DataGridViewTextBoxColumn1.HeaderText = "2n13"
        Me.N13DataGridViewTextBoxColumn1.Name = "N13DataGridViewTextBoxColumn1"
        Me.N13DataGridViewTextBoxColumn1.Visible = False
        '
        'N14DataGridViewTextBoxColumn1
        '
        Me.N14DataGridViewTextBoxColumn1.DataPropertyName = "2n14"
        Me.N14DataGridViewTextBoxColumn1.HeaderText = "2n14"
        Me.N14DataGridViewTextBoxColumn1.Name = "N14DataGridViewTextBoxColumn1"
        Me.N14DataGridViewTextBoxColumn1.Visible = False
        '
        'N15DataGridViewTextBoxColumn1
        '
        Me.N15DataGridViewTextBoxColumn1.DataPropertyName = "2n15"
        Me.N15DataGridViewTextBoxColumn1.HeaderText = "2n15"
        Me.N15DataGridViewTextBoxColumn1.Name = "N15DataGridViewTextBoxColumn1"
        Me.N15DataGridViewTextBoxColumn1.Visible = False
        '
        'Total2DataGridViewTextBoxColumn
        '
        Me.Total2DataGridViewTextBoxColumn.DataPropertyName = "total2"
        DataGridViewCellStyle13.BackColor = System.Drawing.Color.LemonChiffon
        Me.Total2DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle13
        Me.Total2DataGridViewTextBoxColumn.HeaderText = "Total"
        Me.Total2DataGridViewTextBoxColumn.Name = "Total2DataGridViewTextBoxColumn"
        Me.Total2DataGridViewTextBoxColumn.Width = 50
        '
        'LoginDataGridViewTextBoxColumn
        '
        Me.LoginDataGridViewTextBoxColumn.DataPropertyName = "login"
        Me.LoginDataGridViewTextBoxColumn.HeaderText = "login"
        Me.LoginDataGridViewTextBoxColumn.Name = "LoginDataGridViewTextBoxColumn"
        Me.LoginDataGridViewTextBoxColumn.Visible = False
        '
        'etat
        '
        Me.etat.DataPropertyName = "resultat"
        DataGridViewCellStyle14.BackColor = System.Drawing.Color.Yellow
        Me.etat.DefaultCellStyle = DataGridViewCellStyle14
        Me.etat.HeaderText = "Résultat"
        Me.etat.Name = "etat"
        Me.etat.Width = 70
        '
        'ResultatBindingSource
        '
        Me.ResultatBindingSource.DataMember = "resultat"
        Me.ResultatBindingSource.DataSource = Me.ModelDataSet
        '
        'ModelDataSet
        '
        Me.ModelDataSet.DataSetName = "modelDataSet"
        Me.ModelDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'point
        '
        Me.point.BackColor = System.Drawing.Color.White
        Me.point.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.point.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.point.Location = New System.Drawing.Point(73, 69)
        Me.point.Multiline = True
        Me.point.Name = "point"
        Me.point.Size = New System.Drawing.Size(57, 13)
        Me.point.TabIndex = 9
        Me.point.Text = "0"
        Me.point.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(3, 37)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(67, 13)
        Me.Label1.TabIndex = 29
        Me.Label1.Text = "CHAMPS:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(5, 66)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(65, 16)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "POINTS:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'champs
        '
        Me.champs.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.champs.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.champs.BackColor = System.Drawing.Color.White
        Me.champs.Cursor = System.Windows.Forms.Cursors.Hand
        Me.champs.FormattingEnabled = True
        Me.champs.Location = New System.Drawing.Point(73, 34)
        Me.champs.MaxDropDownItems = 4
        Me.champs.Name = "champs"
        Me.champs.Size = New System.Drawing.Size(115, 21)
        Me.champs.TabIndex = 1
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(585, 68)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(67, 13)
        Me.Label12.TabIndex = 28
        Me.Label12.Text = "RESULTAT:"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(190, 66)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(33, 13)
        Me.Label11.TabIndex = 10
        Me.Label11.Text = "SUR:"
        '
        'type_admis
        '
        Me.type_admis.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.type_admis.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.type_admis.BackColor = System.Drawing.Color.White
        Me.type_admis.FormattingEnabled = True
        Me.type_admis.Items.AddRange(New Object() {"Admis", "Admissible", "Sélection", "Liste attente", "2éme groupe", "Repêché"})
        Me.type_admis.Location = New System.Drawing.Point(656, 63)
        Me.type_admis.Name = "type_admis"
        Me.type_admis.Size = New System.Drawing.Size(121, 21)
        Me.type_admis.TabIndex = 13
        '
        'ComboBox_total
        '
        Me.ComboBox_total.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.ComboBox_total.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ComboBox_total.BackColor = System.Drawing.Color.White
        Me.ComboBox_total.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ComboBox_total.FormattingEnabled = True
        Me.ComboBox_total.Location = New System.Drawing.Point(264, 61)
        Me.ComboBox_total.MaxDropDownItems = 4
        Me.ComboBox_total.Name = "ComboBox_total"
        Me.ComboBox_total.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox_total.TabIndex = 11
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.White
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(190, 10)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(26, 13)
        Me.Label8.TabIndex = 11
        Me.Label8.Text = "IEF:"
        '
        'ief_ComboBox
        '
        Me.ief_ComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.ief_ComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ief_ComboBox.BackColor = System.Drawing.Color.White
        Me.ief_ComboBox.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ief_ComboBox.DataSource = Me.RidenBindingSource
        Me.ief_ComboBox.DisplayMember = "c2"
        Me.ief_ComboBox.ForeColor = System.Drawing.Color.Black
        Me.ief_ComboBox.FormattingEnabled = True
        Me.ief_ComboBox.Location = New System.Drawing.Point(264, 7)
        Me.ief_ComboBox.MaxDropDownItems = 4
        Me.ief_ComboBox.Name = "ief_ComboBox"
        Me.ief_ComboBox.Size = New System.Drawing.Size(121, 21)
        Me.ief_ComboBox.TabIndex = 12
        Me.ief_ComboBox.TabStop = False
        Me.ief_ComboBox.ValueMember = "c2"
        '
        'RidenBindingSource
        '
        Me.RidenBindingSource.DataMember = "r_iden"
        Me.RidenBindingSource.DataSource = Me.ModelDataSet
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.White
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(415, 10)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(54, 13)
        Me.Label7.TabIndex = 13
        Me.Label7.Text = "CENTRE:"
        '
        'CentreComboBox
        '
        Me.CentreComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.CentreComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.CentreComboBox.BackColor = System.Drawing.Color.White
        Me.CentreComboBox.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CentreComboBox.DataSource = Me.RidenrcentreBindingSource
        Me.CentreComboBox.DisplayMember = "c4"
        Me.CentreComboBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CentreComboBox.ForeColor = System.Drawing.Color.Black
        Me.CentreComboBox.FormattingEnabled = True
        Me.CentreComboBox.Location = New System.Drawing.Point(473, 7)
        Me.CentreComboBox.MaxDropDownItems = 4
        Me.CentreComboBox.Name = "CentreComboBox"
        Me.CentreComboBox.Size = New System.Drawing.Size(304, 21)
        Me.CentreComboBox.TabIndex = 14
        Me.CentreComboBox.TabStop = False
        Me.CentreComboBox.ValueMember = "N_centre"
        '
        'RidenrcentreBindingSource
        '
        Me.RidenrcentreBindingSource.DataMember = "r_iden_r_centre"
        Me.RidenrcentreBindingSource.DataSource = Me.RidenBindingSource
        '
        'fermer_code
        '
        Me.fermer_code.Cursor = System.Windows.Forms.Cursors.Hand
        Me.fermer_code.Image = My.Resources.Resources.fermer
        Me.fermer_code.Location = New System.Drawing.Point(791, 1)
        Me.fermer_code.Name = "fermer_code"
        Me.fermer_code.Size = New System.Drawing.Size(17, 17)
        Me.fermer_code.TabIndex = 27
        Me.fermer_code.TabStop = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(616, 37)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(38, 13)
        Me.Label5.TabIndex = 6
        Me.Label5.Text = "TYPE:"
        '
        'ComboBox_type
        '
        Me.ComboBox_type.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.ComboBox_type.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ComboBox_type.BackColor = System.Drawing.Color.Yellow
        Me.ComboBox_type.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ComboBox_type.FormattingEnabled = True
        Me.ComboBox_type.Items.AddRange(New Object() {"Examen", "Concours", "2éme groupe"})
        Me.ComboBox_type.Location = New System.Drawing.Point(656, 34)
        Me.ComboBox_type.MaxDropDownItems = 4
        Me.ComboBox_type.Name = "ComboBox_type"
        Me.ComboBox_type.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox_type.TabIndex = 7
        '
        'txt_code
        '
        Me.txt_code.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txt_code.Location = New System.Drawing.Point(264, 90)
        Me.txt_code.Multiline = True
        Me.txt_code.Name = "txt_code"
        Me.txt_code.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txt_code.Size = New System.Drawing.Size(542, 57)
        Me.txt_code.TabIndex = 14
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(190, 93)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(40, 13)
        Me.Label6.TabIndex = 13
        Me.Label6.Text = "CODE:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(390, 37)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(79, 13)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "EXPRESSION:"
        '
        'expression
        '
        Me.expression.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.expression.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.expression.Location = New System.Drawing.Point(475, 37)
        Me.expression.Name = "expression"
        Me.expression.Size = New System.Drawing.Size(129, 13)
        Me.expression.TabIndex = 5
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(190, 37)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(77, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "OPERATEUR:"
        '
        'oprerateur
        '
        Me.oprerateur.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.oprerateur.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.oprerateur.BackColor = System.Drawing.Color.White
        Me.oprerateur.Cursor = System.Windows.Forms.Cursors.Hand
        Me.oprerateur.FormattingEnabled = True
        Me.oprerateur.Items.AddRange(New Object() {"Comme", "Egal", "Supérieur", "Supérieur ou égal", "Inférieur", "Inférieur ou égal", "Différent de"})
        Me.oprerateur.Location = New System.Drawing.Point(264, 34)
        Me.oprerateur.MaxDropDownItems = 4
        Me.oprerateur.Name = "oprerateur"
        Me.oprerateur.Size = New System.Drawing.Size(121, 21)
        Me.oprerateur.TabIndex = 3
        '
        'BindingNavigator1
        '
        Me.BindingNavigator1.AddNewItem = Nothing
        Me.BindingNavigator1.BindingSource = Me.ResultatBindingSource
        Me.BindingNavigator1.CountItem = Me.BindingNavigatorCountItem
        Me.BindingNavigator1.DeleteItem = Nothing
        Me.BindingNavigator1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BindingNavigator1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.ToolStripButton6, Me.ToolStripSeparator3, Me.bnt_resultat, Me.bnt_enr, Me.bnt_charger, Me.ToolStripSeparator4, Me.bnt_repartition, Me.bnt_stat, Me.ToolStripSeparator2, Me.ToolStripButton, Me.ToolStripLabel4})
        Me.BindingNavigator1.Location = New System.Drawing.Point(0, 561)
        Me.BindingNavigator1.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.BindingNavigator1.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.BindingNavigator1.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.BindingNavigator1.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.BindingNavigator1.Name = "BindingNavigator1"
        Me.BindingNavigator1.PositionItem = Me.BindingNavigatorPositionItem
        Me.BindingNavigator1.Size = New System.Drawing.Size(809, 25)
        Me.BindingNavigator1.TabIndex = 2
        Me.BindingNavigator1.Text = "BindingNavigator_resultat"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(41, 22)
        Me.BindingNavigatorCountItem.Text = "de {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Nombre total d'éléments"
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
        'ToolStripButton6
        '
        Me.ToolStripButton6.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton6.Image = My.Resources.Resources.Database_Run
        Me.ToolStripButton6.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton6.Name = "ToolStripButton6"
        Me.ToolStripButton6.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton6.Text = "Biliothéque des codes sql"
        Me.ToolStripButton6.ToolTipText = "Codes sql"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 25)
        '
        'bnt_resultat
        '
        Me.bnt_resultat.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ParamétresToolStripMenuItem, Me.ToutAnnulerToolStripMenuItem, Me.RésultatToolStripMenuItem, Me.AjouterÀLaListeToolStripMenuItem})
        Me.bnt_resultat.Enabled = False
        Me.bnt_resultat.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bnt_resultat.Image = My.Resources.Resources.annuler_filtre
        Me.bnt_resultat.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.bnt_resultat.Name = "bnt_resultat"
        Me.bnt_resultat.Size = New System.Drawing.Size(87, 22)
        Me.bnt_resultat.Text = "Résultats"
        '
        'ParamétresToolStripMenuItem
        '
        Me.ParamétresToolStripMenuItem.Image = My.Resources.Resources.parametres1
        Me.ParamétresToolStripMenuItem.Name = "ParamétresToolStripMenuItem"
        Me.ParamétresToolStripMenuItem.Size = New System.Drawing.Size(176, 22)
        Me.ParamétresToolStripMenuItem.Text = "Paramétres"
        '
        'ToutAnnulerToolStripMenuItem
        '
        Me.ToutAnnulerToolStripMenuItem.Image = My.Resources.Resources.permissions
        Me.ToutAnnulerToolStripMenuItem.Name = "ToutAnnulerToolStripMenuItem"
        Me.ToutAnnulerToolStripMenuItem.Size = New System.Drawing.Size(176, 22)
        Me.ToutAnnulerToolStripMenuItem.Text = "Annuler"
        '
        'RésultatToolStripMenuItem
        '
        Me.RésultatToolStripMenuItem.Image = My.Resources.Resources.Hourglass
        Me.RésultatToolStripMenuItem.Name = "RésultatToolStripMenuItem"
        Me.RésultatToolStripMenuItem.Size = New System.Drawing.Size(176, 22)
        Me.RésultatToolStripMenuItem.Text = "&Traiter"
        '
        'AjouterÀLaListeToolStripMenuItem
        '
        Me.AjouterÀLaListeToolStripMenuItem.Image = My.Resources.Resources.user_1
        Me.AjouterÀLaListeToolStripMenuItem.Name = "AjouterÀLaListeToolStripMenuItem"
        Me.AjouterÀLaListeToolStripMenuItem.Size = New System.Drawing.Size(176, 22)
        Me.AjouterÀLaListeToolStripMenuItem.Text = "Ajouter aux Admis"
        '
        'bnt_charger
        '
        Me.bnt_charger.Image = CType(resources.GetObject("bnt_charger.Image"), System.Drawing.Image)
        Me.bnt_charger.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.bnt_charger.Name = "bnt_charger"
        Me.bnt_charger.Size = New System.Drawing.Size(75, 22)
        Me.bnt_charger.Text = "Charger"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(6, 25)
        '
        'bnt_repartition
        '
        Me.bnt_repartition.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.bnt_repartition.Image = My.Resources.Resources.six
        Me.bnt_repartition.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.bnt_repartition.Name = "bnt_repartition"
        Me.bnt_repartition.Size = New System.Drawing.Size(23, 22)
        Me.bnt_repartition.Text = "Répartition des admis par Ia"
        '
        'bnt_stat
        '
        Me.bnt_stat.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.bnt_stat.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ÉmeToolStripMenuItem, Me.CfeeToolStripMenuItem})
        Me.bnt_stat.Image = My.Resources.Resources.cfee
        Me.bnt_stat.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.bnt_stat.Name = "bnt_stat"
        Me.bnt_stat.Size = New System.Drawing.Size(32, 22)
        Me.bnt_stat.Text = "Statistiques par statut"
        '
        'ÉmeToolStripMenuItem
        '
        Me.ÉmeToolStripMenuItem.Image = My.Resources.Resources.stat
        Me.ÉmeToolStripMenuItem.Name = "ÉmeToolStripMenuItem"
        Me.ÉmeToolStripMenuItem.Size = New System.Drawing.Size(108, 22)
        Me.ÉmeToolStripMenuItem.Text = "6éme"
        '
        'CfeeToolStripMenuItem
        '
        Me.CfeeToolStripMenuItem.Image = My.Resources.Resources.stat
        Me.CfeeToolStripMenuItem.Name = "CfeeToolStripMenuItem"
        Me.CfeeToolStripMenuItem.Size = New System.Drawing.Size(108, 22)
        Me.CfeeToolStripMenuItem.Text = "Cfee"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton
        '
        Me.ToolStripButton.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TotalPointToolStripMenuItem, Me.OralToolStripMenuItem, Me.EcritToolStripMenuItem, Me.ÉmeToolStripMenuItem1})
        Me.ToolStripButton.Image = CType(resources.GetObject("ToolStripButton.Image"), System.Drawing.Image)
        Me.ToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton.Name = "ToolStripButton"
        Me.ToolStripButton.Size = New System.Drawing.Size(67, 22)
        Me.ToolStripButton.Text = "Barre"
        Me.ToolStripButton.ToolTipText = "Afficher la barre"
        '
        'TotalPointToolStripMenuItem
        '
        Me.TotalPointToolStripMenuItem.Image = My.Resources.Resources.suivant
        Me.TotalPointToolStripMenuItem.Name = "TotalPointToolStripMenuItem"
        Me.TotalPointToolStripMenuItem.Size = New System.Drawing.Size(108, 22)
        Me.TotalPointToolStripMenuItem.Text = "Total"
        '
        'OralToolStripMenuItem
        '
        Me.OralToolStripMenuItem.Image = My.Resources.Resources.suivant
        Me.OralToolStripMenuItem.Name = "OralToolStripMenuItem"
        Me.OralToolStripMenuItem.Size = New System.Drawing.Size(108, 22)
        Me.OralToolStripMenuItem.Text = "Oral"
        '
        'EcritToolStripMenuItem
        '
        Me.EcritToolStripMenuItem.Image = My.Resources.Resources.suivant
        Me.EcritToolStripMenuItem.Name = "EcritToolStripMenuItem"
        Me.EcritToolStripMenuItem.Size = New System.Drawing.Size(108, 22)
        Me.EcritToolStripMenuItem.Text = "Ecrit"
        '
        'ÉmeToolStripMenuItem1
        '
        Me.ÉmeToolStripMenuItem1.Image = My.Resources.Resources.suivant
        Me.ÉmeToolStripMenuItem1.Name = "ÉmeToolStripMenuItem1"
        Me.ÉmeToolStripMenuItem1.Size = New System.Drawing.Size(108, 22)
        Me.ÉmeToolStripMenuItem1.Text = "6éme"
        '
        'ToolStripLabel4
        '
        Me.ToolStripLabel4.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripLabel4.Name = "ToolStripLabel4"
        Me.ToolStripLabel4.Size = New System.Drawing.Size(32, 22)
        Me.ToolStripLabel4.Text = "Prêt"
        '
        'admis_ContextMenuStrip
        '
        Me.admis_ContextMenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CodeSqlToolStripMenuItem, Me.AfficherToolStripMenuItem, Me.ToolStripSeparator1, Me.FormaterDateToolStripMenuItem, Me.ExécuterToolStripMenuItem, Me.CopierToolStripMenuItem})
        Me.admis_ContextMenuStrip.Name = "ContextMenuStrip1"
        Me.admis_ContextMenuStrip.Size = New System.Drawing.Size(194, 120)
        '
        'CodeSqlToolStripMenuItem
        '
        Me.CodeSqlToolStripMenuItem.Image = My.Resources.Resources.parametres1
        Me.CodeSqlToolStripMenuItem.Name = "CodeSqlToolStripMenuItem"
        Me.CodeSqlToolStripMenuItem.Size = New System.Drawing.Size(193, 22)
        Me.CodeSqlToolStripMenuItem.Text = "Code Sql"
        '
        'AfficherToolStripMenuItem
        '
        Me.AfficherToolStripMenuItem.Image = My.Resources.Resources.Paste
        Me.AfficherToolStripMenuItem.Name = "AfficherToolStripMenuItem"
        Me.AfficherToolStripMenuItem.Size = New System.Drawing.Size(193, 22)
        Me.AfficherToolStripMenuItem.Text = "Afficher les résultats"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(190, 6)
        '
        'FormaterDateToolStripMenuItem
        '
        Me.FormaterDateToolStripMenuItem.Image = My.Resources.Resources.notes
        Me.FormaterDateToolStripMenuItem.Name = "FormaterDateToolStripMenuItem"
        Me.FormaterDateToolStripMenuItem.Size = New System.Drawing.Size(193, 22)
        Me.FormaterDateToolStripMenuItem.Text = "Formater la date"
        '
        'ExécuterToolStripMenuItem
        '
        Me.ExécuterToolStripMenuItem.Image = My.Resources.Resources.annuler_filtre
        Me.ExécuterToolStripMenuItem.Name = "ExécuterToolStripMenuItem"
        Me.ExécuterToolStripMenuItem.Size = New System.Drawing.Size(193, 22)
        Me.ExécuterToolStripMenuItem.Text = "&Traiter"
        '
        'CopierToolStripMenuItem
        '
        Me.CopierToolStripMenuItem.Image = My.Resources.Resources.fichier
        Me.CopierToolStripMenuItem.Name = "CopierToolStripMenuItem"
        Me.CopierToolStripMenuItem.Size = New System.Drawing.Size(193, 22)
        Me.CopierToolStripMenuItem.Text = "Copier"
        '
        'ResultatTableAdapter
        '
        Me.ResultatTableAdapter.ClearBeforeFill = True
        '
        'CentreTextBox
        '
        Me.CentreTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ResultatBindingSource, "centre", True))
        Me.CentreTextBox.Enabled = False
        Me.CentreTextBox.Location = New System.Drawing.Point(342, 304)
        Me.CentreTextBox.Name = "CentreTextBox"
        Me.CentreTextBox.Size = New System.Drawing.Size(0, 20)
        Me.CentreTextBox.TabIndex = 1
        Me.CentreTextBox.TabStop = False
        '
        'SelectionBindingSource
        '
        Me.SelectionBindingSource.DataMember = "selection"
        Me.SelectionBindingSource.DataSource = Me.ModelDataSet
        '
        'SelectionTableAdapter
        '
        Me.SelectionTableAdapter.ClearBeforeFill = True
        '
        'CentreTextBox1
        '
        Me.CentreTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SelectionBindingSource, "centre", True))
        Me.CentreTextBox1.Enabled = False
        Me.CentreTextBox1.Location = New System.Drawing.Point(124, 331)
        Me.CentreTextBox1.Name = "CentreTextBox1"
        Me.CentreTextBox1.Size = New System.Drawing.Size(0, 20)
        Me.CentreTextBox1.TabIndex = 0
        '
        'R_idenTableAdapter
        '
        Me.R_idenTableAdapter.ClearBeforeFill = True
        '
        'R_centreTableAdapter
        '
        Me.R_centreTableAdapter.ClearBeforeFill = True
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(195, 36)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(35, 13)
        Me.Label10.TabIndex = 18
        Me.Label10.Text = "NOM:"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(195, 63)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(40, 13)
        Me.Label9.TabIndex = 17
        Me.Label9.Text = "CODE:"
        '
        'BindingNavigator2
        '
        Me.BindingNavigator2.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.BindingNavigator2.AutoSize = False
        Me.BindingNavigator2.BackColor = System.Drawing.Color.Transparent
        Me.BindingNavigator2.BindingSource = Me.TxtsqlBindingSource
        Me.BindingNavigator2.CountItem = Me.BindingNavigatorCountItem1
        Me.BindingNavigator2.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.BindingNavigator2.Dock = System.Windows.Forms.DockStyle.None
        Me.BindingNavigator2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem1, Me.BindingNavigatorMovePreviousItem1, Me.BindingNavigatorPositionItem1, Me.BindingNavigatorCountItem1, Me.BindingNavigatorMoveNextItem1, Me.BindingNavigatorMoveLastItem1, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.enr_code, Me.traiter_code})
        Me.BindingNavigator2.Location = New System.Drawing.Point(196, 3)
        Me.BindingNavigator2.MoveFirstItem = Me.BindingNavigatorMoveFirstItem1
        Me.BindingNavigator2.MoveLastItem = Me.BindingNavigatorMoveLastItem1
        Me.BindingNavigator2.MoveNextItem = Me.BindingNavigatorMoveNextItem1
        Me.BindingNavigator2.MovePreviousItem = Me.BindingNavigatorMovePreviousItem1
        Me.BindingNavigator2.Name = "BindingNavigator2"
        Me.BindingNavigator2.PositionItem = Me.BindingNavigatorPositionItem1
        Me.BindingNavigator2.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.BindingNavigator2.Size = New System.Drawing.Size(360, 25)
        Me.BindingNavigator2.TabIndex = 16
        Me.BindingNavigator2.Text = "BindingNavigator2"
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorAddNewItem.Text = "Ajouter nouveau"
        '
        'TxtsqlBindingSource
        '
        Me.TxtsqlBindingSource.DataMember = "txt_sql"
        Me.TxtsqlBindingSource.DataSource = Me.ModelDataSet
        '
        'BindingNavigatorCountItem1
        '
        Me.BindingNavigatorCountItem1.Name = "BindingNavigatorCountItem1"
        Me.BindingNavigatorCountItem1.Size = New System.Drawing.Size(41, 22)
        Me.BindingNavigatorCountItem1.Text = "de {0}"
        Me.BindingNavigatorCountItem1.ToolTipText = "Nombre total d'éléments"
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
        'BindingNavigatorMoveFirstItem1
        '
        Me.BindingNavigatorMoveFirstItem1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem1.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem1.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem1.Name = "BindingNavigatorMoveFirstItem1"
        Me.BindingNavigatorMoveFirstItem1.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem1.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveFirstItem1.Text = "Placer en premier"
        '
        'BindingNavigatorMovePreviousItem1
        '
        Me.BindingNavigatorMovePreviousItem1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem1.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem1.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem1.Name = "BindingNavigatorMovePreviousItem1"
        Me.BindingNavigatorMovePreviousItem1.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem1.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMovePreviousItem1.Text = "Déplacer vers le haut"
        '
        'BindingNavigatorPositionItem1
        '
        Me.BindingNavigatorPositionItem1.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem1.AutoSize = False
        Me.BindingNavigatorPositionItem1.Name = "BindingNavigatorPositionItem1"
        Me.BindingNavigatorPositionItem1.Size = New System.Drawing.Size(50, 20)
        Me.BindingNavigatorPositionItem1.Text = "0"
        Me.BindingNavigatorPositionItem1.ToolTipText = "Position actuelle"
        '
        'BindingNavigatorMoveNextItem1
        '
        Me.BindingNavigatorMoveNextItem1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem1.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem1.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem1.Name = "BindingNavigatorMoveNextItem1"
        Me.BindingNavigatorMoveNextItem1.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem1.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveNextItem1.Text = "Déplacer vers le bas"
        '
        'BindingNavigatorMoveLastItem1
        '
        Me.BindingNavigatorMoveLastItem1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem1.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem1.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem1.Name = "BindingNavigatorMoveLastItem1"
        Me.BindingNavigatorMoveLastItem1.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem1.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveLastItem1.Text = "Placer en dernier"
        '
        'enr_code
        '
        Me.enr_code.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.enr_code.Enabled = False
        Me.enr_code.Image = CType(resources.GetObject("enr_code.Image"), System.Drawing.Image)
        Me.enr_code.Name = "enr_code"
        Me.enr_code.Size = New System.Drawing.Size(23, 22)
        Me.enr_code.Text = "Enregistrer les données"
        '
        'traiter_code
        '
        Me.traiter_code.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AdmisToolStripMenuItem, Me.AdmissiblesToolStripMenuItem, Me.ListeDattenteToolStripMenuItem, Me.ÉmeGroupeToolStripMenuItem, Me.ToolStripSeparator5, Me.ExécuterToolStripMenuItem1})
        Me.traiter_code.Enabled = False
        Me.traiter_code.Image = My.Resources.Resources.annuler_filtre
        Me.traiter_code.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.traiter_code.Name = "traiter_code"
        Me.traiter_code.Size = New System.Drawing.Size(74, 22)
        Me.traiter_code.Text = "Traiter"
        '
        'AdmisToolStripMenuItem
        '
        Me.AdmisToolStripMenuItem.Image = My.Resources.Resources.Doc_att
        Me.AdmisToolStripMenuItem.Name = "AdmisToolStripMenuItem"
        Me.AdmisToolStripMenuItem.Size = New System.Drawing.Size(159, 22)
        Me.AdmisToolStripMenuItem.Text = "Admis"
        '
        'AdmissiblesToolStripMenuItem
        '
        Me.AdmissiblesToolStripMenuItem.Image = My.Resources.Resources.Doc_att
        Me.AdmissiblesToolStripMenuItem.Name = "AdmissiblesToolStripMenuItem"
        Me.AdmissiblesToolStripMenuItem.Size = New System.Drawing.Size(159, 22)
        Me.AdmissiblesToolStripMenuItem.Text = "Admissibles"
        '
        'ListeDattenteToolStripMenuItem
        '
        Me.ListeDattenteToolStripMenuItem.Image = My.Resources.Resources.Doc_att
        Me.ListeDattenteToolStripMenuItem.Name = "ListeDattenteToolStripMenuItem"
        Me.ListeDattenteToolStripMenuItem.Size = New System.Drawing.Size(159, 22)
        Me.ListeDattenteToolStripMenuItem.Text = "Liste d'attente"
        '
        'ÉmeGroupeToolStripMenuItem
        '
        Me.ÉmeGroupeToolStripMenuItem.Image = My.Resources.Resources.Doc_att
        Me.ÉmeGroupeToolStripMenuItem.Name = "ÉmeGroupeToolStripMenuItem"
        Me.ÉmeGroupeToolStripMenuItem.Size = New System.Drawing.Size(159, 22)
        Me.ÉmeGroupeToolStripMenuItem.Text = "2éme Groupe"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(156, 6)
        '
        'ExécuterToolStripMenuItem1
        '
        Me.ExécuterToolStripMenuItem1.Image = My.Resources.Resources.Doc_att
        Me.ExécuterToolStripMenuItem1.Name = "ExécuterToolStripMenuItem1"
        Me.ExécuterToolStripMenuItem1.Size = New System.Drawing.Size(159, 22)
        Me.ExécuterToolStripMenuItem1.Text = "Exécuter"
        '
        'biblio_code
        '
        Me.biblio_code.BackColor = System.Drawing.Color.LightCyan
        Me.biblio_code.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TxtsqlBindingSource, "code", True))
        Me.biblio_code.Location = New System.Drawing.Point(238, 60)
        Me.biblio_code.Multiline = True
        Me.biblio_code.Name = "biblio_code"
        Me.biblio_code.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.biblio_code.Size = New System.Drawing.Size(375, 87)
        Me.biblio_code.TabIndex = 17
        '
        'code_ComboBox
        '
        Me.code_ComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.code_ComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.code_ComboBox.BackColor = System.Drawing.Color.Cyan
        Me.code_ComboBox.Cursor = System.Windows.Forms.Cursors.Hand
        Me.code_ComboBox.DataSource = Me.TxtsqlBindingSource
        Me.code_ComboBox.DisplayMember = "nom"
        Me.code_ComboBox.FormattingEnabled = True
        Me.code_ComboBox.Location = New System.Drawing.Point(238, 33)
        Me.code_ComboBox.MaxDropDownItems = 4
        Me.code_ComboBox.Name = "code_ComboBox"
        Me.code_ComboBox.Size = New System.Drawing.Size(174, 21)
        Me.code_ComboBox.TabIndex = 16
        Me.code_ComboBox.ValueMember = "nom"
        '
        'nom_code
        '
        Me.nom_code.BackColor = System.Drawing.Color.LightCyan
        Me.nom_code.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TxtsqlBindingSource, "nom", True))
        Me.nom_code.Location = New System.Drawing.Point(238, 33)
        Me.nom_code.Multiline = True
        Me.nom_code.Name = "nom_code"
        Me.nom_code.Size = New System.Drawing.Size(174, 21)
        Me.nom_code.TabIndex = 29
        Me.nom_code.Visible = False
        '
        'Txt_sqlTableAdapter
        '
        Me.Txt_sqlTableAdapter.ClearBeforeFill = True
        '
        'Panel_code
        '
        Me.Panel_code.Controls.Add(Me.niveau_ComboBox)
        Me.Panel_code.Controls.Add(Me.Label13)
        Me.Panel_code.Controls.Add(Me.point)
        Me.Panel_code.Controls.Add(Me.trait1)
        Me.Panel_code.Controls.Add(Me.txt_code)
        Me.Panel_code.Controls.Add(Me.Label1)
        Me.Panel_code.Controls.Add(Me.oprerateur)
        Me.Panel_code.Controls.Add(Me.Label4)
        Me.Panel_code.Controls.Add(Me.Label2)
        Me.Panel_code.Controls.Add(Me.champs)
        Me.Panel_code.Controls.Add(Me.expression)
        Me.Panel_code.Controls.Add(Me.Label12)
        Me.Panel_code.Controls.Add(Me.Label3)
        Me.Panel_code.Controls.Add(Me.Label11)
        Me.Panel_code.Controls.Add(Me.Label6)
        Me.Panel_code.Controls.Add(Me.type_admis)
        Me.Panel_code.Controls.Add(Me.ComboBox_type)
        Me.Panel_code.Controls.Add(Me.ComboBox_total)
        Me.Panel_code.Controls.Add(Me.Label5)
        Me.Panel_code.Controls.Add(Me.Label8)
        Me.Panel_code.Controls.Add(Me.fermer_code)
        Me.Panel_code.Controls.Add(Me.ief_ComboBox)
        Me.Panel_code.Controls.Add(Me.CentreComboBox)
        Me.Panel_code.Controls.Add(Me.Label7)
        Me.Panel_code.Controls.Add(Me.trait)
        Me.Panel_code.Location = New System.Drawing.Point(0, 392)
        Me.Panel_code.Name = "Panel_code"
        Me.Panel_code.Size = New System.Drawing.Size(809, 152)
        Me.Panel_code.TabIndex = 9
        '
        'niveau_ComboBox
        '
        Me.niveau_ComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.niveau_ComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.niveau_ComboBox.BackColor = System.Drawing.Color.Yellow
        Me.niveau_ComboBox.Cursor = System.Windows.Forms.Cursors.Hand
        Me.niveau_ComboBox.FormattingEnabled = True
        Me.niveau_ComboBox.Items.AddRange(New Object() {"IA", "IEF"})
        Me.niveau_ComboBox.Location = New System.Drawing.Point(473, 63)
        Me.niveau_ComboBox.MaxDropDownItems = 4
        Me.niveau_ComboBox.Name = "niveau_ComboBox"
        Me.niveau_ComboBox.Size = New System.Drawing.Size(92, 21)
        Me.niveau_ComboBox.TabIndex = 12
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(433, 66)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(32, 13)
        Me.Label13.TabIndex = 32
        Me.Label13.Text = "PAR:"
        '
        'trait1
        '
        Me.trait1.BackColor = System.Drawing.Color.Black
        Me.trait1.Location = New System.Drawing.Point(73, 73)
        Me.trait1.Name = "trait1"
        Me.trait1.Size = New System.Drawing.Size(57, 10)
        Me.trait1.TabIndex = 31
        '
        'trait
        '
        Me.trait.BackColor = System.Drawing.Color.Black
        Me.trait.Location = New System.Drawing.Point(475, 41)
        Me.trait.Name = "trait"
        Me.trait.Size = New System.Drawing.Size(129, 10)
        Me.trait.TabIndex = 30
        '
        'Panel_biblio
        '
        Me.Panel_biblio.Controls.Add(Me._examen)
        Me.Panel_biblio.Controls.Add(Me.fermer_bilio)
        Me.Panel_biblio.Controls.Add(Me.biblio_code)
        Me.Panel_biblio.Controls.Add(Me.Label10)
        Me.Panel_biblio.Controls.Add(Me.Label9)
        Me.Panel_biblio.Controls.Add(Me.BindingNavigator2)
        Me.Panel_biblio.Controls.Add(Me.nom_code)
        Me.Panel_biblio.Controls.Add(Me.code_ComboBox)
        Me.Panel_biblio.Location = New System.Drawing.Point(192, 392)
        Me.Panel_biblio.Name = "Panel_biblio"
        Me.Panel_biblio.Size = New System.Drawing.Size(617, 152)
        Me.Panel_biblio.TabIndex = 10
        Me.Panel_biblio.Visible = False
        '
        '_examen
        '
        Me._examen.BackColor = System.Drawing.Color.White
        Me._examen.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TxtsqlBindingSource, "examen", True))
        Me._examen.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._examen.ForeColor = System.Drawing.Color.Black
        Me._examen.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me._examen.Location = New System.Drawing.Point(417, 36)
        Me._examen.Name = "_examen"
        Me._examen.Size = New System.Drawing.Size(85, 16)
        Me._examen.TabIndex = 31
        Me._examen.Text = "Examen"
        '
        'fermer_bilio
        '
        Me.fermer_bilio.Cursor = System.Windows.Forms.Cursors.Hand
        Me.fermer_bilio.Image = My.Resources.Resources.fermer
        Me.fermer_bilio.Location = New System.Drawing.Point(600, 0)
        Me.fermer_bilio.Name = "fermer_bilio"
        Me.fermer_bilio.Size = New System.Drawing.Size(17, 17)
        Me.fermer_bilio.TabIndex = 30
        Me.fermer_bilio.TabStop = False
        '
        'OleDbCommand1
        '
        Me.OleDbCommand1.Connection = Me.OleDbConnection1
        '
        'CachetBindingSource
        '
        Me.CachetBindingSource.DataMember = "cachet"
        Me.CachetBindingSource.DataSource = Me.ModelDataSet
        '
        'CachetTableAdapter
        '
        Me.CachetTableAdapter.ClearBeforeFill = True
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
        'bnt_enr
        '
        Me.bnt_enr.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.bnt_enr.Image = My.Resources.Resources.enregistrer
        Me.bnt_enr.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.bnt_enr.Name = "bnt_enr"
        Me.bnt_enr.Size = New System.Drawing.Size(23, 22)
        Me.bnt_enr.Text = "ToolStripButton1"
        '
        'F_admis
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(809, 586)
        Me.ContextMenuStrip = Me.admis_ContextMenuStrip
        Me.Controls.Add(Me.Panel_biblio)
        Me.Controls.Add(Me.Panel_code)
        Me.Controls.Add(Me.BindingNavigator1)
        Me.Controls.Add(Me.CentreTextBox)
        Me.Controls.Add(Me.CentreTextBox1)
        Me.Controls.Add(Me.resultatDataGridView)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "F_admis"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "RESULTATS"
        Me.TopMost = True
        CType(Me.resultatDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResultatBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ModelDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RidenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RidenrcentreBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fermer_code, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingNavigator1.ResumeLayout(False)
        Me.BindingNavigator1.PerformLayout()
        Me.admis_ContextMenuStrip.ResumeLayout(False)
        CType(Me.SelectionBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingNavigator2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingNavigator2.ResumeLayout(False)
        Me.BindingNavigator2.PerformLayout()
        CType(Me.TxtsqlBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_code.ResumeLayout(False)
        Me.Panel_code.PerformLayout()
        Me.Panel_biblio.ResumeLayout(False)
        Me.Panel_biblio.PerformLayout()
        CType(Me.fermer_bilio, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CachetBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LogutilisateurBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
