Partial Class F_candidats
    Inherits System.Windows.Forms.Form

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(F_candidats))
        Me.ModelDataSet = New Zalsatec.Net.modelDataSet()
        Me.CandidatBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CandidatTableAdapter = New Zalsatec.Net.modelDataSetTableAdapters.candidatTableAdapter()
        Me.CentreBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CentreTableAdapter = New Zalsatec.Net.modelDataSetTableAdapters.centreTableAdapter()
        Me.CentreetablissementBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.EtablissementBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.EtablissementBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.EtablissementTableAdapter = New Zalsatec.Net.modelDataSetTableAdapters.etablissementTableAdapter()
        Me.JuryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.JuryTableAdapter = New Zalsatec.Net.modelDataSetTableAdapters.juryTableAdapter()
        Me.CandidatureBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CandidatureTableAdapter = New Zalsatec.Net.modelDataSetTableAdapters.candidatureTableAdapter()
        Me.AutreBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AutreTableAdapter = New Zalsatec.Net.modelDataSetTableAdapters.autreTableAdapter()
        Me.SectionTableAdapter = New Zalsatec.Net.modelDataSetTableAdapters.sectionTableAdapter()
        Me.LanguesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LanguesTableAdapter = New Zalsatec.Net.modelDataSetTableAdapters.languesTableAdapter()
        Me.EcritBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.EcritTableAdapter = New Zalsatec.Net.modelDataSetTableAdapters.ecritTableAdapter()
        Me.CandidatsetablissementBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Candidats_etablissementTableAdapter = New Zalsatec.Net.modelDataSetTableAdapters.candidats_etablissementTableAdapter()
        Me.Log_utilisateurTableAdapter = New Zalsatec.Net.modelDataSetTableAdapters.log_utilisateurTableAdapter()
        Me.candidat_OleDbConnection = New System.Data.OleDb.OleDbConnection()
        Me.candidat_OleDbCommand = New System.Data.OleDb.OleDbCommand()
        Me.CandidatBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.CandidatBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.bnt_ajouter = New System.Windows.Forms.ToolStripButton()
        Me.bnt_charger = New System.Windows.Forms.ToolStripSplitButton()
        Me.chg_centre = New System.Windows.Forms.ToolStripMenuItem()
        Me.chg_ief = New System.Windows.Forms.ToolStripMenuItem()
        Me.bnt_SansEtablissement = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.bnt_saisie = New System.Windows.Forms.ToolStripButton()
        Me.bnt_commentaires = New System.Windows.Forms.ToolStripDropDownButton()
        Me.com_1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.com_2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.com_3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.com_4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.changer_etab = New System.Windows.Forms.ToolStripComboBox()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.ContextMenuStrip_candidat = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.SuivantToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrécédentToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.AjouterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EnregistrerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SupprimerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RechercherToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ChargerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AfficherLeDernierCandidatSaisieToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CopierToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.AfficherNcorrectionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.mode_saisie = New System.Windows.Forms.ToolStripMenuItem()
        Me.ErreursDeSaisieToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.admisa1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.admisA2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.echec = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContextMenuStrip_etab = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.EnregistrerToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.AfficherLesCandidatsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AfficherLesCandidatsToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ChangerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.JuryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.bnt_jury1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.bnt_jury2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.bnt_jury3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CopierToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.SupprimerToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.suppr_all = New System.Windows.Forms.ToolStripMenuItem()
        Me.CentreComboBox = New System.Windows.Forms.ComboBox()
        Me.N_inscritTextBox = New System.Windows.Forms.TextBox()
        Me.PrenomTextBox = New System.Windows.Forms.TextBox()
        Me.NomTextBox = New System.Windows.Forms.TextBox()
        Me.nele_MaskedTextBox = New System.Windows.Forms.MaskedTextBox()
        Me.LieuTextBox = New System.Windows.Forms.TextBox()
        Me.SexeComboBox = New System.Windows.Forms.ComboBox()
        Me.etablissement_Label = New System.Windows.Forms.Label()
        Me.N_etablissementComboBox = New System.Windows.Forms.ComboBox()
        Me.statut_etab = New System.Windows.Forms.Label()
        Me.jury_ComboBox = New System.Windows.Forms.ComboBox()
        Me.bnt_jury = New System.Windows.Forms.PictureBox()
        Me.N_correctionTextBox = New System.Windows.Forms.TextBox()
        Me.label_n_correction = New System.Windows.Forms.TextBox()
        Me.bnt_affiche_ncentre = New System.Windows.Forms.PictureBox()
        Me.Label_age = New System.Windows.Forms.Label()
        Me.op_simple = New System.Windows.Forms.Panel()
        Me.N_ordreTextBox_simple = New System.Windows.Forms.Label()
        Me.option_simpleComboBox = New System.Windows.Forms.ComboBox()
        Me.bnt_filtre_option_simple = New System.Windows.Forms.PictureBox()
        Me.ef_simpleComboBox = New System.Windows.Forms.ComboBox()
        Me.bnt_sef = New System.Windows.Forms.PictureBox()
        Me.AutreComboBox_simple = New System.Windows.Forms.ComboBox()
        Me.CandidatureComboBox = New System.Windows.Forms.ComboBox()
        Me.EpsComboBox = New System.Windows.Forms.ComboBox()
        Me.EtatComboBox = New System.Windows.Forms.ComboBox()
        Me.LocaliteTextBox_simple = New System.Windows.Forms.Label()
        Me.dossier_etat_simple = New System.Windows.Forms.Label()
        Me.op_jury = New System.Windows.Forms.Panel()
        Me.N_ordreTextBox_jury = New System.Windows.Forms.Label()
        Me.EoComboBox = New System.Windows.Forms.ComboBox()
        Me.bnt_jsection = New System.Windows.Forms.PictureBox()
        Me.Lv1ComboBox = New System.Windows.Forms.ComboBox()
        Me.ep1ComboBox = New System.Windows.Forms.ComboBox()
        Me.bnt_jep1 = New System.Windows.Forms.PictureBox()
        Me.Ep2ComboBox = New System.Windows.Forms.ComboBox()
        Me.bnt_jep2 = New System.Windows.Forms.PictureBox()
        Me.EfComboBox = New System.Windows.Forms.ComboBox()
        Me.bnt_jef = New System.Windows.Forms.PictureBox()
        Me.Autre_jury_Label = New System.Windows.Forms.Label()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.etat_ComboBox = New System.Windows.Forms.ComboBox()
        Me.LocaliteTextBox_jury = New System.Windows.Forms.Label()
        Me.dossier_etat_jury = New System.Windows.Forms.Label()
        Me.op_pro = New System.Windows.Forms.Panel()
        Me.N_ordreTextBox_prof = New System.Windows.Forms.Label()
        Me.option_proComboBox = New System.Windows.Forms.ComboBox()
        Me.bnt_filtre_option_pro = New System.Windows.Forms.PictureBox()
        Me.opDiplomeComboBox = New System.Windows.Forms.ComboBox()
        Me.bnt_pdiplome = New System.Windows.Forms.PictureBox()
        Me.opEf_ComboBox = New System.Windows.Forms.ComboBox()
        Me.bnt_pef = New System.Windows.Forms.PictureBox()
        Me.opEpsComboBox = New System.Windows.Forms.ComboBox()
        Me.opEtat_ComboBox = New System.Windows.Forms.ComboBox()
        Me.LocaliteTextBox_prof = New System.Windows.Forms.Label()
        Me.dossier_etat_pro = New System.Windows.Forms.Label()
        Me.LoginTextBox = New System.Windows.Forms.TextBox()
        Me.Date_heureTextBox = New System.Windows.Forms.TextBox()
        Me.etat_initial_Label = New System.Windows.Forms.Label()
        Me.etat_modifie_Label = New System.Windows.Forms.Label()
        Me.date_modification_Label = New System.Windows.Forms.Label()
        Me.selection_Label = New System.Windows.Forms.Label()
        Me.id_Label = New System.Windows.Forms.Label()
        Me.xordre = New System.Windows.Forms.Label()
        Me.xetablissement = New System.Windows.Forms.Label()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.col_section = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.col_candidature = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.col_etablissement = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.col_statut = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.col_lv1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.col_ep1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.col_ep2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.col_ef = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.col_matricule = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.col_diplome = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CandidatDataGridView = New System.Windows.Forms.DataGridView()
        Me.n1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.n2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.n3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.n4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.n5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.n6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.n7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.n8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.n9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.n10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.n11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.n12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.n13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.n14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.n15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.oral_DataGridView = New System.Windows.Forms.DataGridView()
        Me.etablissement = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.autre = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NetablissementDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NcentreDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column1 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.EtablissementDataGridView = New System.Windows.Forms.DataGridView()
        Me.Column4 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.saisie_DataGridView = New System.Windows.Forms.DataGridView()
        Me.N_etablissementTextBox = New System.Windows.Forms.TextBox()
        Me.x_etablissement = New System.Windows.Forms.Label()
        Me._centre = New System.Windows.Forms.Label()
        Me._n_ordre = New System.Windows.Forms.Label()
        Me._prenom = New System.Windows.Forms.Label()
        Me._nom = New System.Windows.Forms.Label()
        Me._nele = New System.Windows.Forms.Label()
        Me._lieu = New System.Windows.Forms.Label()
        Me.MatiereTextBox = New System.Windows.Forms.TextBox()
        Me.SaisieTextBox = New System.Windows.Forms.TextBox()
        Me.Panel_rechercher = New System.Windows.Forms.Panel()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.mon_prenom = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.mon_nom = New System.Windows.Forms.TextBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.Panel_code = New System.Windows.Forms.Panel()
        Me.txt_code = New System.Windows.Forms.TextBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Panel_jury = New System.Windows.Forms.Panel()
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.juryDataGridView = New System.Windows.Forms.DataGridView()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.affiche_ncentre_Panel = New System.Windows.Forms.Panel()
        Me.recup_Ncentre = New System.Windows.Forms.TextBox()
        CType(Me.ModelDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CandidatBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CentreBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CentreetablissementBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EtablissementBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EtablissementBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.JuryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CandidatureBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AutreBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LanguesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EcritBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CandidatsetablissementBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CandidatBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CandidatBindingNavigator.SuspendLayout()
        Me.ContextMenuStrip_candidat.SuspendLayout()
        Me.ContextMenuStrip_etab.SuspendLayout()
        CType(Me.bnt_jury, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bnt_affiche_ncentre, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.op_simple.SuspendLayout()
        CType(Me.bnt_filtre_option_simple, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bnt_sef, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.op_jury.SuspendLayout()
        CType(Me.bnt_jsection, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bnt_jep1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bnt_jep2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bnt_jef, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.op_pro.SuspendLayout()
        CType(Me.bnt_filtre_option_pro, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bnt_pdiplome, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bnt_pef, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CandidatDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.oral_DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EtablissementDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.saisie_DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_rechercher.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_code.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_jury.SuspendLayout()
        CType(Me.juryDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.affiche_ncentre_Panel.SuspendLayout()
        Me.SuspendLayout()
        '
        'ModelDataSet
        '
        Me.ModelDataSet.DataSetName = "modelDataSet"
        Me.ModelDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CandidatBindingSource
        '
        Me.CandidatBindingSource.DataMember = "candidat"
        Me.CandidatBindingSource.DataSource = Me.ModelDataSet
        '
        'CandidatTableAdapter
        '
        Me.CandidatTableAdapter.ClearBeforeFill = True
        '
        'CentreBindingSource
        '
        Me.CentreBindingSource.DataMember = "centre"
        Me.CentreBindingSource.DataSource = Me.ModelDataSet
        '
        'CentreTableAdapter
        '
        Me.CentreTableAdapter.ClearBeforeFill = True
        '
        'CentreetablissementBindingSource
        '
        Me.CentreetablissementBindingSource.DataMember = "centreetablissement"
        Me.CentreetablissementBindingSource.DataSource = Me.CentreBindingSource
        '
        'EtablissementBindingSource
        '
        Me.EtablissementBindingSource.DataMember = "etablissement"
        Me.EtablissementBindingSource.DataSource = Me.ModelDataSet
        '
        'EtablissementBindingSource1
        '
        Me.EtablissementBindingSource1.DataMember = "etablissement"
        Me.EtablissementBindingSource1.DataSource = Me.ModelDataSet
        '
        'EtablissementTableAdapter
        '
        Me.EtablissementTableAdapter.ClearBeforeFill = True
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
        'CandidatureBindingSource
        '
        Me.CandidatureBindingSource.DataMember = "candidature"
        Me.CandidatureBindingSource.DataSource = Me.ModelDataSet
        '
        'CandidatureTableAdapter
        '
        Me.CandidatureTableAdapter.ClearBeforeFill = True
        '
        'AutreBindingSource
        '
        Me.AutreBindingSource.DataMember = "autre"
        Me.AutreBindingSource.DataSource = Me.ModelDataSet
        '
        'AutreTableAdapter
        '
        Me.AutreTableAdapter.ClearBeforeFill = True
        '
        'SectionTableAdapter
        '
        Me.SectionTableAdapter.ClearBeforeFill = True
        '
        'LanguesBindingSource
        '
        Me.LanguesBindingSource.DataMember = "langues"
        Me.LanguesBindingSource.DataSource = Me.ModelDataSet
        '
        'LanguesTableAdapter
        '
        Me.LanguesTableAdapter.ClearBeforeFill = True
        '
        'EcritBindingSource
        '
        Me.EcritBindingSource.DataMember = "ecrit"
        Me.EcritBindingSource.DataSource = Me.ModelDataSet
        '
        'EcritTableAdapter
        '
        Me.EcritTableAdapter.ClearBeforeFill = True
        '
        'CandidatsetablissementBindingSource
        '
        Me.CandidatsetablissementBindingSource.DataMember = "candidats_etablissement"
        Me.CandidatsetablissementBindingSource.DataSource = Me.ModelDataSet
        '
        'Candidats_etablissementTableAdapter
        '
        Me.Candidats_etablissementTableAdapter.ClearBeforeFill = True
        '
        'Log_utilisateurTableAdapter
        '
        Me.Log_utilisateurTableAdapter.ClearBeforeFill = True
        '
        'candidat_OleDbConnection
        '
        '
        'candidat_OleDbCommand
        '
        Me.candidat_OleDbCommand.Connection = Me.candidat_OleDbConnection
        '
        'CandidatBindingNavigator
        '
        Me.CandidatBindingNavigator.AddNewItem = Nothing
        Me.CandidatBindingNavigator.BindingSource = Me.CandidatBindingSource
        Me.CandidatBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.CandidatBindingNavigator.DeleteItem = Nothing
        Me.CandidatBindingNavigator.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.CandidatBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.CandidatBindingNavigatorSaveItem, Me.BindingNavigatorDeleteItem, Me.bnt_ajouter, Me.bnt_charger, Me.ToolStripButton1, Me.bnt_saisie, Me.bnt_commentaires, Me.changer_etab, Me.ToolStripLabel1})
        Me.CandidatBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.CandidatBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.CandidatBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.CandidatBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.CandidatBindingNavigator.Name = "CandidatBindingNavigator"
        Me.CandidatBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.CandidatBindingNavigator.Size = New System.Drawing.Size(1000, 25)
        Me.CandidatBindingNavigator.TabIndex = 0
        Me.CandidatBindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.Text = "Placer en premier"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.Text = "Déplacer vers le haut"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 23)
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Text = "0"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Text = "de {0}"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.Text = "Déplacer vers le bas"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.Text = "Placer en dernier"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        '
        'CandidatBindingNavigatorSaveItem
        '
        Me.CandidatBindingNavigatorSaveItem.Enabled = False
        Me.CandidatBindingNavigatorSaveItem.Image = My.Resources.Resources.enregistrer
        Me.CandidatBindingNavigatorSaveItem.Name = "CandidatBindingNavigatorSaveItem"
        Me.CandidatBindingNavigatorSaveItem.Text = "Enregistrer"
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.Image = My.Resources.Resources.sup
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.Text = "Supprimer"
        '
        'bnt_ajouter
        '
        Me.bnt_ajouter.Image = My.Resources.Resources.ajouter
        Me.bnt_ajouter.Name = "bnt_ajouter"
        Me.bnt_ajouter.Text = "Ajouter"
        '
        'bnt_charger
        '
        Me.bnt_charger.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.chg_centre, Me.chg_ief, Me.bnt_SansEtablissement})
        Me.bnt_charger.Image = My.Resources.Resources.transfert
        Me.bnt_charger.Name = "bnt_charger"
        Me.bnt_charger.Text = "Charger"
        '
        'chg_centre
        '
        Me.chg_centre.Image = My.Resources.Resources.transfert
        Me.chg_centre.Name = "chg_centre"
        Me.chg_centre.Text = "Le centre"
        '
        'chg_ief
        '
        Me.chg_ief.Image = My.Resources.Resources.transfert
        Me.chg_ief.Name = "chg_ief"
        Me.chg_ief.Text = "Tous les centres de l'IEF"
        '
        'bnt_SansEtablissement
        '
        Me.bnt_SansEtablissement.Image = My.Resources.Resources.etablissement
        Me.bnt_SansEtablissement.Name = "bnt_SansEtablissement"
        Me.bnt_SansEtablissement.Text = "Sans établissement"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.Image = My.Resources.Resources.Orb_Search
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Text = "Rechercher"
        '
        'bnt_saisie
        '
        Me.bnt_saisie.Image = My.Resources.Resources.notes
        Me.bnt_saisie.Name = "bnt_saisie"
        Me.bnt_saisie.Text = "N° Table"
        '
        'bnt_commentaires
        '
        Me.bnt_commentaires.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.com_1, Me.com_2, Me.com_3, Me.com_4})
        Me.bnt_commentaires.Enabled = False
        Me.bnt_commentaires.Image = My.Resources.Resources.dossier
        Me.bnt_commentaires.Name = "bnt_commentaires"
        Me.bnt_commentaires.Text = "Commentaires"
        '
        'com_1
        '
        Me.com_1.Name = "com_1"
        Me.com_1.Text = "PRESENT(E)"
        '
        'com_2
        '
        Me.com_2.Name = "com_2"
        Me.com_2.Text = "ABSENT(E)"
        '
        'com_3
        '
        Me.com_3.Name = "com_3"
        Me.com_3.Text = "ABANDON"
        '
        'com_4
        '
        Me.com_4.Name = "com_4"
        Me.com_4.Text = "EXCLU(E)"
        '
        'changer_etab
        '
        Me.changer_etab.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.changer_etab.Size = New System.Drawing.Size(200, 25)
        Me.changer_etab.Visible = False
        Me.changer_etab.Name = "changer_etab"
        Me.changer_etab.Text = ""
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Text = "Prêt"
        '
        'ContextMenuStrip_candidat
        '
        Me.ContextMenuStrip_candidat.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SuivantToolStripMenuItem, Me.PrécédentToolStripMenuItem, Me.ToolStripSeparator4, Me.AjouterToolStripMenuItem, Me.EnregistrerToolStripMenuItem, Me.SupprimerToolStripMenuItem, Me.RechercherToolStripMenuItem, Me.ChargerToolStripMenuItem, Me.AfficherLeDernierCandidatSaisieToolStripMenuItem, Me.CopierToolStripMenuItem, Me.ToolStripSeparator3, Me.AfficherNcorrectionToolStripMenuItem, Me.mode_saisie, Me.ErreursDeSaisieToolStripMenuItem, Me.ToolStripSeparator2, Me.admisa1, Me.admisA2, Me.echec})
        Me.ContextMenuStrip_candidat.Name = "ContextMenuStrip_candidat"
        '
        'SuivantToolStripMenuItem
        '
        Me.SuivantToolStripMenuItem.Image = My.Resources.Resources.suivant1
        Me.SuivantToolStripMenuItem.Name = "SuivantToolStripMenuItem"
        Me.SuivantToolStripMenuItem.Text = "Suivant"
        '
        'PrécédentToolStripMenuItem
        '
        Me.PrécédentToolStripMenuItem.Image = My.Resources.Resources.precedent1
        Me.PrécédentToolStripMenuItem.Name = "PrécédentToolStripMenuItem"
        Me.PrécédentToolStripMenuItem.Text = "Précédent"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        '
        'AjouterToolStripMenuItem
        '
        Me.AjouterToolStripMenuItem.Image = My.Resources.Resources.ajouter
        Me.AjouterToolStripMenuItem.Name = "AjouterToolStripMenuItem"
        Me.AjouterToolStripMenuItem.Text = "Ajouter"
        '
        'EnregistrerToolStripMenuItem
        '
        Me.EnregistrerToolStripMenuItem.Image = My.Resources.Resources.enregistrer
        Me.EnregistrerToolStripMenuItem.Name = "EnregistrerToolStripMenuItem"
        Me.EnregistrerToolStripMenuItem.Text = "Enregistrer"
        '
        'SupprimerToolStripMenuItem
        '
        Me.SupprimerToolStripMenuItem.Image = My.Resources.Resources.sup
        Me.SupprimerToolStripMenuItem.Name = "SupprimerToolStripMenuItem"
        Me.SupprimerToolStripMenuItem.Text = "Supprimer"
        '
        'RechercherToolStripMenuItem
        '
        Me.RechercherToolStripMenuItem.Image = My.Resources.Resources.Orb_Search
        Me.RechercherToolStripMenuItem.Name = "RechercherToolStripMenuItem"
        Me.RechercherToolStripMenuItem.Text = "Rechercher"
        '
        'ChargerToolStripMenuItem
        '
        Me.ChargerToolStripMenuItem.Image = My.Resources.Resources.transfert
        Me.ChargerToolStripMenuItem.Name = "ChargerToolStripMenuItem"
        Me.ChargerToolStripMenuItem.Text = "Charger"
        '
        'AfficherLeDernierCandidatSaisieToolStripMenuItem
        '
        Me.AfficherLeDernierCandidatSaisieToolStripMenuItem.Image = My.Resources.Resources.candidat
        Me.AfficherLeDernierCandidatSaisieToolStripMenuItem.Name = "AfficherLeDernierCandidatSaisieToolStripMenuItem"
        Me.AfficherLeDernierCandidatSaisieToolStripMenuItem.Text = "Afficher le dernier candidat saisi"
        '
        'CopierToolStripMenuItem
        '
        Me.CopierToolStripMenuItem.Image = My.Resources.Resources.fichier
        Me.CopierToolStripMenuItem.Name = "CopierToolStripMenuItem"
        Me.CopierToolStripMenuItem.Text = "Copier"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        '
        'AfficherNcorrectionToolStripMenuItem
        '
        Me.AfficherNcorrectionToolStripMenuItem.Image = My.Resources.Resources.permissions
        Me.AfficherNcorrectionToolStripMenuItem.Name = "AfficherNcorrectionToolStripMenuItem"
        Me.AfficherNcorrectionToolStripMenuItem.Text = "Afficher le N° correction"
        '
        'mode_saisie
        '
        Me.mode_saisie.Image = My.Resources.Resources.notes_ecrites
        Me.mode_saisie.Name = "mode_saisie"
        Me.mode_saisie.Text = "Saisie notes"
        '
        'ErreursDeSaisieToolStripMenuItem
        '
        Me.ErreursDeSaisieToolStripMenuItem.Image = My.Resources.Resources.etablissement
        Me.ErreursDeSaisieToolStripMenuItem.Name = "ErreursDeSaisieToolStripMenuItem"
        Me.ErreursDeSaisieToolStripMenuItem.Text = "Erreurs de saisie"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        '
        'admisa1
        '
        Me.admisa1.Image = My.Resources.Resources.smallsuccess
        Me.admisa1.Name = "admisa1"
        Me.admisa1.Text = "Admis(e) A1"
        '
        'admisA2
        '
        Me.admisA2.Image = My.Resources.Resources.smallsuccess
        Me.admisA2.Name = "admisA2"
        Me.admisA2.Text = "Admis(e) A2"
        '
        'echec
        '
        Me.echec.Image = My.Resources.Resources.smallfail
        Me.echec.Name = "echec"
        Me.echec.Text = "Echec"
        '
        'ContextMenuStrip_etab
        '
        Me.ContextMenuStrip_etab.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EnregistrerToolStripMenuItem2, Me.AfficherLesCandidatsToolStripMenuItem, Me.AfficherLesCandidatsToolStripMenuItem1, Me.ChangerToolStripMenuItem, Me.JuryToolStripMenuItem, Me.CopierToolStripMenuItem1, Me.SupprimerToolStripMenuItem2, Me.suppr_all})
        Me.ContextMenuStrip_etab.Name = "ContextMenuStrip_etab"
        '
        'EnregistrerToolStripMenuItem2
        '
        Me.EnregistrerToolStripMenuItem2.Image = My.Resources.Resources.enregistrer
        Me.EnregistrerToolStripMenuItem2.Name = "EnregistrerToolStripMenuItem2"
        Me.EnregistrerToolStripMenuItem2.Text = "Enregistrer"
        '
        'AfficherLesCandidatsToolStripMenuItem
        '
        Me.AfficherLesCandidatsToolStripMenuItem.Image = My.Resources.Resources.candidat
        Me.AfficherLesCandidatsToolStripMenuItem.Name = "AfficherLesCandidatsToolStripMenuItem"
        Me.AfficherLesCandidatsToolStripMenuItem.Text = "Afficher les candidats"
        '
        'AfficherLesCandidatsToolStripMenuItem1
        '
        Me.AfficherLesCandidatsToolStripMenuItem1.Image = My.Resources.Resources.candidat
        Me.AfficherLesCandidatsToolStripMenuItem1.Name = "AfficherLesCandidatsToolStripMenuItem1"
        Me.AfficherLesCandidatsToolStripMenuItem1.Text = "Afficher tous les candidats"
        '
        'ChangerToolStripMenuItem
        '
        Me.ChangerToolStripMenuItem.Image = My.Resources.Resources.etablissement
        Me.ChangerToolStripMenuItem.Name = "ChangerToolStripMenuItem"
        Me.ChangerToolStripMenuItem.Text = "Changer d'établissement"
        '
        'JuryToolStripMenuItem
        '
        Me.JuryToolStripMenuItem.Image = My.Resources.Resources.groupe
        Me.JuryToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.bnt_jury1, Me.bnt_jury2, Me.bnt_jury3})
        Me.JuryToolStripMenuItem.Name = "JuryToolStripMenuItem"
        Me.JuryToolStripMenuItem.Text = "Jury"
        '
        'bnt_jury1
        '
        Me.bnt_jury1.Name = "bnt_jury1"
        Me.bnt_jury1.Text = "Jury 1"
        '
        'bnt_jury2
        '
        Me.bnt_jury2.Name = "bnt_jury2"
        Me.bnt_jury2.Text = "Jury 2"
        '
        'bnt_jury3
        '
        Me.bnt_jury3.Name = "bnt_jury3"
        Me.bnt_jury3.Text = "Jury 3"
        '
        'CopierToolStripMenuItem1
        '
        Me.CopierToolStripMenuItem1.Image = My.Resources.Resources.fichier
        Me.CopierToolStripMenuItem1.Name = "CopierToolStripMenuItem1"
        Me.CopierToolStripMenuItem1.Text = "Copier"
        '
        'SupprimerToolStripMenuItem2
        '
        Me.SupprimerToolStripMenuItem2.Image = My.Resources.Resources.sup
        Me.SupprimerToolStripMenuItem2.Name = "SupprimerToolStripMenuItem2"
        Me.SupprimerToolStripMenuItem2.Text = "Supprimer l'établissement"
        '
        'suppr_all
        '
        Me.suppr_all.Image = My.Resources.Resources.Trash_Del
        Me.suppr_all.Name = "suppr_all"
        Me.suppr_all.Text = "Supprimer tous les candidats"
        '
        'CentreComboBox
        '
        Me.CentreComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.CandidatBindingSource, "centre", True))
        Me.CentreComboBox.DataSource = Me.CentreBindingSource
        Me.CentreComboBox.DisplayMember = "c4"
        Me.CentreComboBox.FormattingEnabled = True
        Me.CentreComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CentreComboBox.ValueMember = "N_centre"
        Me.CentreComboBox.Location = New System.Drawing.Point(5, 20)
        Me.CentreComboBox.Name = "CentreComboBox"
        Me.CentreComboBox.Size = New System.Drawing.Size(200, 21)
        Me.CentreComboBox.TabIndex = 0
        '
        'N_inscritTextBox
        '
        Me.N_inscritTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CandidatBindingSource, "N_inscrit", True))
        Me.N_inscritTextBox.Enabled = False
        Me.N_inscritTextBox.Location = New System.Drawing.Point(210, 20)
        Me.N_inscritTextBox.Name = "N_inscritTextBox"
        Me.N_inscritTextBox.Size = New System.Drawing.Size(50, 20)
        Me.N_inscritTextBox.TabIndex = 1
        '
        'PrenomTextBox
        '
        Me.PrenomTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CandidatBindingSource, "prenom", True))
        Me.PrenomTextBox.Location = New System.Drawing.Point(265, 20)
        Me.PrenomTextBox.Name = "PrenomTextBox"
        Me.PrenomTextBox.Size = New System.Drawing.Size(150, 20)
        Me.PrenomTextBox.TabIndex = 2
        '
        'NomTextBox
        '
        Me.NomTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CandidatBindingSource, "nom", True))
        Me.NomTextBox.Location = New System.Drawing.Point(420, 20)
        Me.NomTextBox.Name = "NomTextBox"
        Me.NomTextBox.Size = New System.Drawing.Size(100, 20)
        Me.NomTextBox.TabIndex = 3
        '
        'nele_MaskedTextBox
        '
        Me.nele_MaskedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CandidatBindingSource, "ne", True))
        Me.nele_MaskedTextBox.Mask = "00/00/0000"
        Me.nele_MaskedTextBox.Location = New System.Drawing.Point(525, 20)
        Me.nele_MaskedTextBox.Name = "nele_MaskedTextBox"
        Me.nele_MaskedTextBox.Size = New System.Drawing.Size(75, 20)
        Me.nele_MaskedTextBox.TabIndex = 4
        '
        'LieuTextBox
        '
        Me.LieuTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CandidatBindingSource, "lieu", True))
        Me.LieuTextBox.Location = New System.Drawing.Point(605, 20)
        Me.LieuTextBox.Name = "LieuTextBox"
        Me.LieuTextBox.Size = New System.Drawing.Size(120, 20)
        Me.LieuTextBox.TabIndex = 5
        '
        'SexeComboBox
        '
        Me.SexeComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CandidatBindingSource, "sexe", True))
        Me.SexeComboBox.FormattingEnabled = True
        Me.SexeComboBox.Items.AddRange(New Object() {"M", "F"})
        Me.SexeComboBox.Location = New System.Drawing.Point(730, 20)
        Me.SexeComboBox.Name = "SexeComboBox"
        Me.SexeComboBox.Size = New System.Drawing.Size(40, 21)
        Me.SexeComboBox.TabIndex = 6
        '
        'etablissement_Label
        '
        Me.etablissement_Label.Location = New System.Drawing.Point(5, 47)
        Me.etablissement_Label.Name = "etablissement_Label"
        Me.etablissement_Label.Size = New System.Drawing.Size(75, 13)
        Me.etablissement_Label.Text = "Etablissement:"
        '
        'N_etablissementComboBox
        '
        Me.N_etablissementComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.CandidatBindingSource, "N_etablissement", True))
        Me.N_etablissementComboBox.DataSource = Me.EtablissementBindingSource
        Me.N_etablissementComboBox.DisplayMember = "nom"
        Me.N_etablissementComboBox.FormattingEnabled = True
        Me.N_etablissementComboBox.ValueMember = "N_etablissement"
        Me.N_etablissementComboBox.Location = New System.Drawing.Point(80, 44)
        Me.N_etablissementComboBox.Name = "N_etablissementComboBox"
        Me.N_etablissementComboBox.Size = New System.Drawing.Size(250, 21)
        Me.N_etablissementComboBox.TabIndex = 7
        '
        'statut_etab
        '
        Me.statut_etab.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EtablissementBindingSource, "autre", True))
        Me.statut_etab.Location = New System.Drawing.Point(335, 47)
        Me.statut_etab.Name = "statut_etab"
        Me.statut_etab.Size = New System.Drawing.Size(30, 13)
        Me.statut_etab.Text = ""
        '
        'jury_ComboBox
        '
        Me.jury_ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CandidatBindingSource, "jury", True))
        Me.jury_ComboBox.DataSource = Me.JuryBindingSource
        Me.jury_ComboBox.DisplayMember = "nom_jury"
        Me.jury_ComboBox.FormattingEnabled = True
        Me.jury_ComboBox.ValueMember = "nom_jury"
        Me.jury_ComboBox.Location = New System.Drawing.Point(400, 44)
        Me.jury_ComboBox.Name = "jury_ComboBox"
        Me.jury_ComboBox.Size = New System.Drawing.Size(60, 21)
        Me.jury_ComboBox.TabIndex = 8
        '
        'bnt_jury
        '
        Me.bnt_jury.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bnt_jury.Image = My.Resources.Resources.Orb_Search
        Me.bnt_jury.Location = New System.Drawing.Point(465, 46)
        Me.bnt_jury.Name = "bnt_jury"
        Me.bnt_jury.Size = New System.Drawing.Size(17, 16)
        '
        'N_correctionTextBox
        '
        Me.N_correctionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CandidatBindingSource, "N_correction", True))
        Me.N_correctionTextBox.ReadOnly = True
        Me.N_correctionTextBox.Visible = False
        Me.N_correctionTextBox.Location = New System.Drawing.Point(520, 44)
        Me.N_correctionTextBox.Name = "N_correctionTextBox"
        Me.N_correctionTextBox.Size = New System.Drawing.Size(60, 20)
        Me.N_correctionTextBox.TabIndex = 9
        '
        'label_n_correction
        '
        Me.label_n_correction.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.label_n_correction.ReadOnly = True
        Me.label_n_correction.Visible = False
        Me.label_n_correction.Location = New System.Drawing.Point(585, 44)
        Me.label_n_correction.Name = "label_n_correction"
        Me.label_n_correction.Size = New System.Drawing.Size(80, 20)
        Me.label_n_correction.TabIndex = 10
        Me.label_n_correction.Text = "N° correction"
        '
        'bnt_affiche_ncentre
        '
        Me.bnt_affiche_ncentre.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bnt_affiche_ncentre.Image = My.Resources.Resources.l_info
        Me.bnt_affiche_ncentre.Location = New System.Drawing.Point(680, 46)
        Me.bnt_affiche_ncentre.Name = "bnt_affiche_ncentre"
        Me.bnt_affiche_ncentre.Size = New System.Drawing.Size(17, 16)
        '
        'Label_age
        '
        Me.Label_age.ForeColor = System.Drawing.Color.Red
        Me.Label_age.Location = New System.Drawing.Point(5, 68)
        Me.Label_age.Name = "Label_age"
        Me.Label_age.Size = New System.Drawing.Size(400, 13)
        Me.Label_age.Text = ""
        '
        'op_simple
        '
        Me.op_simple.Visible = False
        Me.op_simple.Controls.Add(Me.dossier_etat_simple)
        Me.op_simple.Controls.Add(Me.LocaliteTextBox_simple)
        Me.op_simple.Controls.Add(Me.EtatComboBox)
        Me.op_simple.Controls.Add(Me.EpsComboBox)
        Me.op_simple.Controls.Add(Me.CandidatureComboBox)
        Me.op_simple.Controls.Add(Me.AutreComboBox_simple)
        Me.op_simple.Controls.Add(Me.bnt_sef)
        Me.op_simple.Controls.Add(Me.ef_simpleComboBox)
        Me.op_simple.Controls.Add(Me.bnt_filtre_option_simple)
        Me.op_simple.Controls.Add(Me.option_simpleComboBox)
        Me.op_simple.Controls.Add(Me.N_ordreTextBox_simple)
        Me.op_simple.Location = New System.Drawing.Point(0, 84)
        Me.op_simple.Name = "op_simple"
        Me.op_simple.Size = New System.Drawing.Size(1000, 55)
        '
        'N_ordreTextBox_simple
        '
        Me.N_ordreTextBox_simple.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CandidatBindingSource, "N_ordre", True))
        Me.N_ordreTextBox_simple.Location = New System.Drawing.Point(5, 5)
        Me.N_ordreTextBox_simple.Name = "N_ordreTextBox_simple"
        Me.N_ordreTextBox_simple.Size = New System.Drawing.Size(100, 13)
        Me.N_ordreTextBox_simple.Text = ""
        '
        'option_simpleComboBox
        '
        Me.option_simpleComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CandidatBindingSource, "Eo", True))
        Me.option_simpleComboBox.FormattingEnabled = True
        Me.option_simpleComboBox.Location = New System.Drawing.Point(110, 2)
        Me.option_simpleComboBox.Name = "option_simpleComboBox"
        Me.option_simpleComboBox.Size = New System.Drawing.Size(110, 21)
        Me.option_simpleComboBox.TabIndex = 11
        '
        'bnt_filtre_option_simple
        '
        Me.bnt_filtre_option_simple.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bnt_filtre_option_simple.Image = My.Resources.Resources.annuler_filtre
        Me.bnt_filtre_option_simple.Location = New System.Drawing.Point(222, 4)
        Me.bnt_filtre_option_simple.Name = "bnt_filtre_option_simple"
        Me.bnt_filtre_option_simple.Size = New System.Drawing.Size(17, 16)
        '
        'ef_simpleComboBox
        '
        Me.ef_simpleComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CandidatBindingSource, "Ef", True))
        Me.ef_simpleComboBox.FormattingEnabled = True
        Me.ef_simpleComboBox.Items.AddRange(New Object() {"NON", "ARABE", "FRANCAIS"})
        Me.ef_simpleComboBox.Location = New System.Drawing.Point(245, 2)
        Me.ef_simpleComboBox.Name = "ef_simpleComboBox"
        Me.ef_simpleComboBox.Size = New System.Drawing.Size(90, 21)
        Me.ef_simpleComboBox.TabIndex = 12
        '
        'bnt_sef
        '
        Me.bnt_sef.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bnt_sef.Image = My.Resources.Resources.annuler_filtre
        Me.bnt_sef.Location = New System.Drawing.Point(337, 4)
        Me.bnt_sef.Name = "bnt_sef"
        Me.bnt_sef.Size = New System.Drawing.Size(17, 16)
        '
        'AutreComboBox_simple
        '
        Me.AutreComboBox_simple.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CandidatBindingSource, "autre", True))
        Me.AutreComboBox_simple.DataSource = Me.AutreBindingSource
        Me.AutreComboBox_simple.DisplayMember = "autre"
        Me.AutreComboBox_simple.FormattingEnabled = True
        Me.AutreComboBox_simple.ValueMember = "autre"
        Me.AutreComboBox_simple.Location = New System.Drawing.Point(360, 2)
        Me.AutreComboBox_simple.Name = "AutreComboBox_simple"
        Me.AutreComboBox_simple.Size = New System.Drawing.Size(50, 21)
        Me.AutreComboBox_simple.TabIndex = 13
        '
        'CandidatureComboBox
        '
        Me.CandidatureComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CandidatBindingSource, "Candidature", True))
        Me.CandidatureComboBox.DataSource = Me.CandidatureBindingSource
        Me.CandidatureComboBox.DisplayMember = "candidature"
        Me.CandidatureComboBox.FormattingEnabled = True
        Me.CandidatureComboBox.ValueMember = "candidature"
        Me.CandidatureComboBox.Location = New System.Drawing.Point(415, 2)
        Me.CandidatureComboBox.Name = "CandidatureComboBox"
        Me.CandidatureComboBox.Size = New System.Drawing.Size(110, 21)
        Me.CandidatureComboBox.TabIndex = 14
        '
        'EpsComboBox
        '
        Me.EpsComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CandidatBindingSource, "eps", True))
        Me.EpsComboBox.FormattingEnabled = True
        Me.EpsComboBox.Items.AddRange(New Object() {"APTE", "INAPTE"})
        Me.EpsComboBox.Location = New System.Drawing.Point(530, 2)
        Me.EpsComboBox.Name = "EpsComboBox"
        Me.EpsComboBox.Size = New System.Drawing.Size(80, 21)
        Me.EpsComboBox.TabIndex = 15
        '
        'EtatComboBox
        '
        Me.EtatComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CandidatBindingSource, "etat", True))
        Me.EtatComboBox.FormattingEnabled = True
        Me.EtatComboBox.Items.AddRange(New Object() {"PRESENT(E)", "ABSENT(E)"})
        Me.EtatComboBox.Location = New System.Drawing.Point(615, 2)
        Me.EtatComboBox.Name = "EtatComboBox"
        Me.EtatComboBox.Size = New System.Drawing.Size(90, 21)
        Me.EtatComboBox.TabIndex = 16
        '
        'LocaliteTextBox_simple
        '
        Me.LocaliteTextBox_simple.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CandidatBindingSource, "localite", True))
        Me.LocaliteTextBox_simple.Location = New System.Drawing.Point(5, 30)
        Me.LocaliteTextBox_simple.Name = "LocaliteTextBox_simple"
        Me.LocaliteTextBox_simple.Size = New System.Drawing.Size(200, 13)
        Me.LocaliteTextBox_simple.Text = ""
        '
        'dossier_etat_simple
        '
        Me.dossier_etat_simple.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CandidatBindingSource, "etat", True))
        Me.dossier_etat_simple.Location = New System.Drawing.Point(210, 30)
        Me.dossier_etat_simple.Name = "dossier_etat_simple"
        Me.dossier_etat_simple.Size = New System.Drawing.Size(200, 13)
        Me.dossier_etat_simple.Text = ""
        '
        'op_jury
        '
        Me.op_jury.Visible = False
        Me.op_jury.Controls.Add(Me.dossier_etat_jury)
        Me.op_jury.Controls.Add(Me.LocaliteTextBox_jury)
        Me.op_jury.Controls.Add(Me.etat_ComboBox)
        Me.op_jury.Controls.Add(Me.ComboBox1)
        Me.op_jury.Controls.Add(Me.Autre_jury_Label)
        Me.op_jury.Controls.Add(Me.bnt_jef)
        Me.op_jury.Controls.Add(Me.EfComboBox)
        Me.op_jury.Controls.Add(Me.bnt_jep2)
        Me.op_jury.Controls.Add(Me.Ep2ComboBox)
        Me.op_jury.Controls.Add(Me.bnt_jep1)
        Me.op_jury.Controls.Add(Me.ep1ComboBox)
        Me.op_jury.Controls.Add(Me.Lv1ComboBox)
        Me.op_jury.Controls.Add(Me.bnt_jsection)
        Me.op_jury.Controls.Add(Me.EoComboBox)
        Me.op_jury.Controls.Add(Me.N_ordreTextBox_jury)
        Me.op_jury.Location = New System.Drawing.Point(0, 84)
        Me.op_jury.Name = "op_jury"
        Me.op_jury.Size = New System.Drawing.Size(1000, 55)
        '
        'N_ordreTextBox_jury
        '
        Me.N_ordreTextBox_jury.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CandidatBindingSource, "N_ordre", True))
        Me.N_ordreTextBox_jury.Location = New System.Drawing.Point(5, 5)
        Me.N_ordreTextBox_jury.Name = "N_ordreTextBox_jury"
        Me.N_ordreTextBox_jury.Size = New System.Drawing.Size(100, 13)
        Me.N_ordreTextBox_jury.Text = ""
        '
        'EoComboBox
        '
        Me.EoComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CandidatBindingSource, "Eo", True))
        Me.EoComboBox.FormattingEnabled = True
        Me.EoComboBox.Location = New System.Drawing.Point(110, 2)
        Me.EoComboBox.Name = "EoComboBox"
        Me.EoComboBox.Size = New System.Drawing.Size(110, 21)
        Me.EoComboBox.TabIndex = 17
        '
        'bnt_jsection
        '
        Me.bnt_jsection.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bnt_jsection.Image = My.Resources.Resources.annuler_filtre
        Me.bnt_jsection.Location = New System.Drawing.Point(222, 4)
        Me.bnt_jsection.Name = "bnt_jsection"
        Me.bnt_jsection.Size = New System.Drawing.Size(17, 16)
        '
        'Lv1ComboBox
        '
        Me.Lv1ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CandidatBindingSource, "lv1", True))
        Me.Lv1ComboBox.FormattingEnabled = True
        Me.Lv1ComboBox.Location = New System.Drawing.Point(245, 2)
        Me.Lv1ComboBox.Name = "Lv1ComboBox"
        Me.Lv1ComboBox.Size = New System.Drawing.Size(90, 21)
        Me.Lv1ComboBox.TabIndex = 18
        '
        'ep1ComboBox
        '
        Me.ep1ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CandidatBindingSource, "lv2", True))
        Me.ep1ComboBox.FormattingEnabled = True
        Me.ep1ComboBox.Location = New System.Drawing.Point(340, 2)
        Me.ep1ComboBox.Name = "ep1ComboBox"
        Me.ep1ComboBox.Size = New System.Drawing.Size(130, 21)
        Me.ep1ComboBox.TabIndex = 19
        '
        'bnt_jep1
        '
        Me.bnt_jep1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bnt_jep1.Image = My.Resources.Resources.annuler_filtre
        Me.bnt_jep1.Location = New System.Drawing.Point(472, 4)
        Me.bnt_jep1.Name = "bnt_jep1"
        Me.bnt_jep1.Size = New System.Drawing.Size(17, 16)
        '
        'Ep2ComboBox
        '
        Me.Ep2ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CandidatBindingSource, "Ep", True))
        Me.Ep2ComboBox.FormattingEnabled = True
        Me.Ep2ComboBox.Location = New System.Drawing.Point(495, 2)
        Me.Ep2ComboBox.Name = "Ep2ComboBox"
        Me.Ep2ComboBox.Size = New System.Drawing.Size(130, 21)
        Me.Ep2ComboBox.TabIndex = 20
        '
        'bnt_jep2
        '
        Me.bnt_jep2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bnt_jep2.Image = My.Resources.Resources.annuler_filtre
        Me.bnt_jep2.Location = New System.Drawing.Point(627, 4)
        Me.bnt_jep2.Name = "bnt_jep2"
        Me.bnt_jep2.Size = New System.Drawing.Size(17, 16)
        '
        'EfComboBox
        '
        Me.EfComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CandidatBindingSource, "Ef", True))
        Me.EfComboBox.FormattingEnabled = True
        Me.EfComboBox.Location = New System.Drawing.Point(650, 2)
        Me.EfComboBox.Name = "EfComboBox"
        Me.EfComboBox.Size = New System.Drawing.Size(100, 21)
        Me.EfComboBox.TabIndex = 21
        '
        'bnt_jef
        '
        Me.bnt_jef.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bnt_jef.Image = My.Resources.Resources.annuler_filtre
        Me.bnt_jef.Location = New System.Drawing.Point(752, 4)
        Me.bnt_jef.Name = "bnt_jef"
        Me.bnt_jef.Size = New System.Drawing.Size(17, 16)
        '
        'Autre_jury_Label
        '
        Me.Autre_jury_Label.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CandidatBindingSource, "autre", True))
        Me.Autre_jury_Label.Location = New System.Drawing.Point(775, 5)
        Me.Autre_jury_Label.Name = "Autre_jury_Label"
        Me.Autre_jury_Label.Size = New System.Drawing.Size(40, 13)
        Me.Autre_jury_Label.Text = ""
        '
        'ComboBox1
        '
        Me.ComboBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CandidatBindingSource, "eps", True))
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"APTE", "INAPTE"})
        Me.ComboBox1.Location = New System.Drawing.Point(5, 28)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(80, 21)
        Me.ComboBox1.TabIndex = 22
        '
        'etat_ComboBox
        '
        Me.etat_ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CandidatBindingSource, "etat", True))
        Me.etat_ComboBox.FormattingEnabled = True
        Me.etat_ComboBox.Items.AddRange(New Object() {"PRESENT(E)", "ABSENT(E)"})
        Me.etat_ComboBox.Location = New System.Drawing.Point(90, 28)
        Me.etat_ComboBox.Name = "etat_ComboBox"
        Me.etat_ComboBox.Size = New System.Drawing.Size(90, 21)
        Me.etat_ComboBox.TabIndex = 23
        '
        'LocaliteTextBox_jury
        '
        Me.LocaliteTextBox_jury.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CandidatBindingSource, "localite", True))
        Me.LocaliteTextBox_jury.Location = New System.Drawing.Point(185, 31)
        Me.LocaliteTextBox_jury.Name = "LocaliteTextBox_jury"
        Me.LocaliteTextBox_jury.Size = New System.Drawing.Size(200, 13)
        Me.LocaliteTextBox_jury.Text = ""
        '
        'dossier_etat_jury
        '
        Me.dossier_etat_jury.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CandidatBindingSource, "etat", True))
        Me.dossier_etat_jury.Location = New System.Drawing.Point(390, 31)
        Me.dossier_etat_jury.Name = "dossier_etat_jury"
        Me.dossier_etat_jury.Size = New System.Drawing.Size(200, 13)
        Me.dossier_etat_jury.Text = ""
        '
        'op_pro
        '
        Me.op_pro.Visible = False
        Me.op_pro.Controls.Add(Me.dossier_etat_pro)
        Me.op_pro.Controls.Add(Me.LocaliteTextBox_prof)
        Me.op_pro.Controls.Add(Me.opEtat_ComboBox)
        Me.op_pro.Controls.Add(Me.opEpsComboBox)
        Me.op_pro.Controls.Add(Me.bnt_pef)
        Me.op_pro.Controls.Add(Me.opEf_ComboBox)
        Me.op_pro.Controls.Add(Me.bnt_pdiplome)
        Me.op_pro.Controls.Add(Me.opDiplomeComboBox)
        Me.op_pro.Controls.Add(Me.bnt_filtre_option_pro)
        Me.op_pro.Controls.Add(Me.option_proComboBox)
        Me.op_pro.Controls.Add(Me.N_ordreTextBox_prof)
        Me.op_pro.Location = New System.Drawing.Point(0, 84)
        Me.op_pro.Name = "op_pro"
        Me.op_pro.Size = New System.Drawing.Size(1000, 55)
        '
        'N_ordreTextBox_prof
        '
        Me.N_ordreTextBox_prof.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CandidatBindingSource, "N_ordre", True))
        Me.N_ordreTextBox_prof.Location = New System.Drawing.Point(5, 5)
        Me.N_ordreTextBox_prof.Name = "N_ordreTextBox_prof"
        Me.N_ordreTextBox_prof.Size = New System.Drawing.Size(100, 13)
        Me.N_ordreTextBox_prof.Text = ""
        '
        'option_proComboBox
        '
        Me.option_proComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CandidatBindingSource, "Eo", True))
        Me.option_proComboBox.FormattingEnabled = True
        Me.option_proComboBox.Location = New System.Drawing.Point(110, 2)
        Me.option_proComboBox.Name = "option_proComboBox"
        Me.option_proComboBox.Size = New System.Drawing.Size(110, 21)
        Me.option_proComboBox.TabIndex = 24
        '
        'bnt_filtre_option_pro
        '
        Me.bnt_filtre_option_pro.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bnt_filtre_option_pro.Image = My.Resources.Resources.annuler_filtre
        Me.bnt_filtre_option_pro.Location = New System.Drawing.Point(222, 4)
        Me.bnt_filtre_option_pro.Name = "bnt_filtre_option_pro"
        Me.bnt_filtre_option_pro.Size = New System.Drawing.Size(17, 16)
        '
        'opDiplomeComboBox
        '
        Me.opDiplomeComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CandidatBindingSource, "diplome", True))
        Me.opDiplomeComboBox.FormattingEnabled = True
        Me.opDiplomeComboBox.Location = New System.Drawing.Point(245, 2)
        Me.opDiplomeComboBox.Name = "opDiplomeComboBox"
        Me.opDiplomeComboBox.Size = New System.Drawing.Size(110, 21)
        Me.opDiplomeComboBox.TabIndex = 25
        '
        'bnt_pdiplome
        '
        Me.bnt_pdiplome.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bnt_pdiplome.Image = My.Resources.Resources.annuler_filtre
        Me.bnt_pdiplome.Location = New System.Drawing.Point(357, 4)
        Me.bnt_pdiplome.Name = "bnt_pdiplome"
        Me.bnt_pdiplome.Size = New System.Drawing.Size(17, 16)
        '
        'opEf_ComboBox
        '
        Me.opEf_ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CandidatBindingSource, "Ef", True))
        Me.opEf_ComboBox.DataSource = Me.LanguesBindingSource
        Me.opEf_ComboBox.DisplayMember = "epreuve"
        Me.opEf_ComboBox.FormattingEnabled = True
        Me.opEf_ComboBox.ValueMember = "epreuve"
        Me.opEf_ComboBox.Location = New System.Drawing.Point(380, 2)
        Me.opEf_ComboBox.Name = "opEf_ComboBox"
        Me.opEf_ComboBox.Size = New System.Drawing.Size(110, 21)
        Me.opEf_ComboBox.TabIndex = 26
        '
        'bnt_pef
        '
        Me.bnt_pef.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bnt_pef.Image = My.Resources.Resources.annuler_filtre
        Me.bnt_pef.Location = New System.Drawing.Point(492, 4)
        Me.bnt_pef.Name = "bnt_pef"
        Me.bnt_pef.Size = New System.Drawing.Size(17, 16)
        '
        'opEpsComboBox
        '
        Me.opEpsComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CandidatBindingSource, "eps", True))
        Me.opEpsComboBox.FormattingEnabled = True
        Me.opEpsComboBox.Items.AddRange(New Object() {"APTE", "INAPTE"})
        Me.opEpsComboBox.Location = New System.Drawing.Point(515, 2)
        Me.opEpsComboBox.Name = "opEpsComboBox"
        Me.opEpsComboBox.Size = New System.Drawing.Size(80, 21)
        Me.opEpsComboBox.TabIndex = 27
        '
        'opEtat_ComboBox
        '
        Me.opEtat_ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CandidatBindingSource, "etat", True))
        Me.opEtat_ComboBox.FormattingEnabled = True
        Me.opEtat_ComboBox.Items.AddRange(New Object() {"PRESENT(E)", "ABSENT(E)"})
        Me.opEtat_ComboBox.Location = New System.Drawing.Point(600, 2)
        Me.opEtat_ComboBox.Name = "opEtat_ComboBox"
        Me.opEtat_ComboBox.Size = New System.Drawing.Size(90, 21)
        Me.opEtat_ComboBox.TabIndex = 28
        '
        'LocaliteTextBox_prof
        '
        Me.LocaliteTextBox_prof.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CandidatBindingSource, "localite", True))
        Me.LocaliteTextBox_prof.Location = New System.Drawing.Point(5, 30)
        Me.LocaliteTextBox_prof.Name = "LocaliteTextBox_prof"
        Me.LocaliteTextBox_prof.Size = New System.Drawing.Size(200, 13)
        Me.LocaliteTextBox_prof.Text = ""
        '
        'dossier_etat_pro
        '
        Me.dossier_etat_pro.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CandidatBindingSource, "etat", True))
        Me.dossier_etat_pro.Location = New System.Drawing.Point(210, 30)
        Me.dossier_etat_pro.Name = "dossier_etat_pro"
        Me.dossier_etat_pro.Size = New System.Drawing.Size(200, 13)
        Me.dossier_etat_pro.Text = ""
        '
        'LoginTextBox
        '
        Me.LoginTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CandidatBindingSource, "login", True))
        Me.LoginTextBox.ReadOnly = True
        Me.LoginTextBox.Location = New System.Drawing.Point(5, 142)
        Me.LoginTextBox.Name = "LoginTextBox"
        Me.LoginTextBox.Size = New System.Drawing.Size(80, 20)
        Me.LoginTextBox.TabIndex = 29
        '
        'Date_heureTextBox
        '
        Me.Date_heureTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CandidatBindingSource, "date_heure", True))
        Me.Date_heureTextBox.ReadOnly = True
        Me.Date_heureTextBox.Location = New System.Drawing.Point(90, 142)
        Me.Date_heureTextBox.Name = "Date_heureTextBox"
        Me.Date_heureTextBox.Size = New System.Drawing.Size(120, 20)
        Me.Date_heureTextBox.TabIndex = 30
        '
        'etat_initial_Label
        '
        Me.etat_initial_Label.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CandidatBindingSource, "etat_inistial", True))
        Me.etat_initial_Label.Location = New System.Drawing.Point(215, 145)
        Me.etat_initial_Label.Name = "etat_initial_Label"
        Me.etat_initial_Label.Size = New System.Drawing.Size(150, 13)
        Me.etat_initial_Label.Text = ""
        '
        'etat_modifie_Label
        '
        Me.etat_modifie_Label.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CandidatBindingSource, "etat_modifie", True))
        Me.etat_modifie_Label.Location = New System.Drawing.Point(370, 145)
        Me.etat_modifie_Label.Name = "etat_modifie_Label"
        Me.etat_modifie_Label.Size = New System.Drawing.Size(150, 13)
        Me.etat_modifie_Label.Text = ""
        '
        'date_modification_Label
        '
        Me.date_modification_Label.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CandidatBindingSource, "date_modification", True))
        Me.date_modification_Label.Location = New System.Drawing.Point(525, 145)
        Me.date_modification_Label.Name = "date_modification_Label"
        Me.date_modification_Label.Size = New System.Drawing.Size(120, 13)
        Me.date_modification_Label.Text = ""
        '
        'selection_Label
        '
        Me.selection_Label.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CandidatBindingSource, "resultat", True))
        Me.selection_Label.Location = New System.Drawing.Point(650, 145)
        Me.selection_Label.Name = "selection_Label"
        Me.selection_Label.Size = New System.Drawing.Size(30, 13)
        Me.selection_Label.Text = ""
        '
        'id_Label
        '
        Me.id_Label.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CandidatBindingSource, "N_ordre", True))
        Me.id_Label.Visible = False
        Me.id_Label.Location = New System.Drawing.Point(685, 145)
        Me.id_Label.Name = "id_Label"
        Me.id_Label.Size = New System.Drawing.Size(10, 13)
        Me.id_Label.Text = ""
        '
        'xordre
        '
        Me.xordre.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CandidatBindingSource, "N_ordre", True))
        Me.xordre.Visible = False
        Me.xordre.Location = New System.Drawing.Point(700, 145)
        Me.xordre.Name = "xordre"
        Me.xordre.Size = New System.Drawing.Size(10, 13)
        Me.xordre.Text = ""
        '
        'xetablissement
        '
        Me.xetablissement.Visible = False
        Me.xetablissement.Location = New System.Drawing.Point(715, 145)
        Me.xetablissement.Name = "xetablissement"
        Me.xetablissement.Size = New System.Drawing.Size(10, 13)
        Me.xetablissement.Text = ""
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "N_ordre"
        Me.DataGridViewTextBoxColumn6.HeaderText = "N° ordre"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "N_inscrit"
        Me.DataGridViewTextBoxColumn7.HeaderText = "N° table"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "prenom"
        Me.DataGridViewTextBoxColumn8.HeaderText = "Prénom"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "nom"
        Me.DataGridViewTextBoxColumn11.HeaderText = "Nom"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "ne"
        Me.DataGridViewTextBoxColumn10.HeaderText = "Né(e) le"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "lieu"
        Me.DataGridViewTextBoxColumn12.HeaderText = "A"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "sexe"
        Me.DataGridViewTextBoxColumn13.HeaderText = "Sexe"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        '
        'col_section
        '
        Me.col_section.DataPropertyName = "Eo"
        Me.col_section.HeaderText = "Section"
        Me.col_section.Name = "col_section"
        '
        'col_candidature
        '
        Me.col_candidature.DataPropertyName = "Candidature"
        Me.col_candidature.HeaderText = "Candidature"
        Me.col_candidature.Name = "col_candidature"
        '
        'col_etablissement
        '
        Me.col_etablissement.DataPropertyName = "N_etablissement"
        Me.col_etablissement.HeaderText = "Etablissement"
        Me.col_etablissement.Name = "col_etablissement"
        '
        'col_statut
        '
        Me.col_statut.DataPropertyName = "autre"
        Me.col_statut.HeaderText = "Statut"
        Me.col_statut.Name = "col_statut"
        '
        'col_lv1
        '
        Me.col_lv1.DataPropertyName = "lv1"
        Me.col_lv1.HeaderText = "LV1"
        Me.col_lv1.Name = "col_lv1"
        '
        'col_ep1
        '
        Me.col_ep1.DataPropertyName = "lv2"
        Me.col_ep1.HeaderText = "EP1"
        Me.col_ep1.Name = "col_ep1"
        '
        'col_ep2
        '
        Me.col_ep2.DataPropertyName = "Ep"
        Me.col_ep2.HeaderText = "EP2"
        Me.col_ep2.Name = "col_ep2"
        '
        'col_ef
        '
        Me.col_ef.DataPropertyName = "Ef"
        Me.col_ef.HeaderText = "EF"
        Me.col_ef.Name = "col_ef"
        '
        'col_matricule
        '
        Me.col_matricule.DataPropertyName = "matricule"
        Me.col_matricule.HeaderText = "Matricule"
        Me.col_matricule.Name = "col_matricule"
        '
        'col_diplome
        '
        Me.col_diplome.DataPropertyName = "diplome"
        Me.col_diplome.HeaderText = "Diplôme"
        Me.col_diplome.Name = "col_diplome"
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "total_6eme"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Total 6ème"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'CandidatDataGridView
        '
        Me.CandidatDataGridView.AllowUserToAddRows = False
        Me.CandidatDataGridView.AllowUserToDeleteRows = False
        Me.CandidatDataGridView.AutoGenerateColumns = False
        Me.CandidatDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.CandidatDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.col_section, Me.col_candidature, Me.col_etablissement, Me.col_statut, Me.col_lv1, Me.col_ep1, Me.col_ep2, Me.col_ef, Me.col_matricule, Me.col_diplome, Me.DataGridViewTextBoxColumn2})
        Me.CandidatDataGridView.ContextMenuStrip = Me.ContextMenuStrip_candidat
        Me.CandidatDataGridView.DataSource = Me.CandidatBindingSource
        Me.CandidatDataGridView.Location = New System.Drawing.Point(0, 168)
        Me.CandidatDataGridView.Name = "CandidatDataGridView"
        Me.CandidatDataGridView.Size = New System.Drawing.Size(760, 316)
        Me.CandidatDataGridView.TabIndex = 31
        '
        'n1
        '
        Me.n1.DataPropertyName = "n1"
        Me.n1.Visible = False
        Me.n1.HeaderText = "n1"
        Me.n1.Name = "n1"
        '
        'n2
        '
        Me.n2.DataPropertyName = "n2"
        Me.n2.Visible = False
        Me.n2.HeaderText = "n2"
        Me.n2.Name = "n2"
        '
        'n3
        '
        Me.n3.DataPropertyName = "n3"
        Me.n3.Visible = False
        Me.n3.HeaderText = "n3"
        Me.n3.Name = "n3"
        '
        'n4
        '
        Me.n4.DataPropertyName = "n4"
        Me.n4.Visible = False
        Me.n4.HeaderText = "n4"
        Me.n4.Name = "n4"
        '
        'n5
        '
        Me.n5.DataPropertyName = "n5"
        Me.n5.Visible = False
        Me.n5.HeaderText = "n5"
        Me.n5.Name = "n5"
        '
        'n6
        '
        Me.n6.DataPropertyName = "n6"
        Me.n6.Visible = False
        Me.n6.HeaderText = "n6"
        Me.n6.Name = "n6"
        '
        'n7
        '
        Me.n7.DataPropertyName = "n7"
        Me.n7.Visible = False
        Me.n7.HeaderText = "n7"
        Me.n7.Name = "n7"
        '
        'n8
        '
        Me.n8.DataPropertyName = "n8"
        Me.n8.Visible = False
        Me.n8.HeaderText = "n8"
        Me.n8.Name = "n8"
        '
        'n9
        '
        Me.n9.DataPropertyName = "n9"
        Me.n9.Visible = False
        Me.n9.HeaderText = "n9"
        Me.n9.Name = "n9"
        '
        'n10
        '
        Me.n10.DataPropertyName = "n10"
        Me.n10.Visible = False
        Me.n10.HeaderText = "n10"
        Me.n10.Name = "n10"
        '
        'n11
        '
        Me.n11.DataPropertyName = "n11"
        Me.n11.Visible = False
        Me.n11.HeaderText = "n11"
        Me.n11.Name = "n11"
        '
        'n12
        '
        Me.n12.DataPropertyName = "n12"
        Me.n12.Visible = False
        Me.n12.HeaderText = "n12"
        Me.n12.Name = "n12"
        '
        'n13
        '
        Me.n13.DataPropertyName = "n13"
        Me.n13.Visible = False
        Me.n13.HeaderText = "n13"
        Me.n13.Name = "n13"
        '
        'n14
        '
        Me.n14.DataPropertyName = "n14"
        Me.n14.Visible = False
        Me.n14.HeaderText = "n14"
        Me.n14.Name = "n14"
        '
        'n15
        '
        Me.n15.DataPropertyName = "n15"
        Me.n15.Visible = False
        Me.n15.HeaderText = "n15"
        Me.n15.Name = "n15"
        '
        'oral_DataGridView
        '
        Me.oral_DataGridView.AllowUserToAddRows = False
        Me.oral_DataGridView.AllowUserToDeleteRows = False
        Me.oral_DataGridView.AutoGenerateColumns = False
        Me.oral_DataGridView.BackgroundColor = System.Drawing.Color.White
        Me.oral_DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.n1, Me.n2, Me.n3, Me.n4, Me.n5, Me.n6, Me.n7, Me.n8, Me.n9, Me.n10, Me.n11, Me.n12, Me.n13, Me.n14, Me.n15})
        Me.oral_DataGridView.DataSource = Me.CandidatBindingSource
        Me.oral_DataGridView.Visible = False
        Me.oral_DataGridView.Location = New System.Drawing.Point(0, 467)
        Me.oral_DataGridView.Name = "oral_DataGridView"
        Me.oral_DataGridView.Size = New System.Drawing.Size(760, 60)
        Me.oral_DataGridView.TabIndex = 32
        '
        'etablissement
        '
        Me.etablissement.DataPropertyName = "nom"
        Me.etablissement.HeaderText = "Etablissement"
        Me.etablissement.Name = "etablissement"
        '
        'autre
        '
        Me.autre.DataPropertyName = "autre"
        Me.autre.HeaderText = "Statut"
        Me.autre.Name = "autre"
        '
        'NetablissementDataGridViewTextBoxColumn
        '
        Me.NetablissementDataGridViewTextBoxColumn.DataPropertyName = "N_etablissement"
        Me.NetablissementDataGridViewTextBoxColumn.HeaderText = "N°"
        Me.NetablissementDataGridViewTextBoxColumn.Name = "NetablissementDataGridViewTextBoxColumn"
        '
        'NcentreDataGridViewTextBoxColumn
        '
        Me.NcentreDataGridViewTextBoxColumn.DataPropertyName = "N_centre"
        Me.NcentreDataGridViewTextBoxColumn.Visible = False
        Me.NcentreDataGridViewTextBoxColumn.HeaderText = "Centre"
        Me.NcentreDataGridViewTextBoxColumn.Name = "NcentreDataGridViewTextBoxColumn"
        '
        'Column1
        '
        Me.Column1.HeaderText = ""
        Me.Column1.Image = My.Resources.Resources.ajouter
        Me.Column1.Name = "Column1"
        '
        'Column3
        '
        Me.Column3.HeaderText = ""
        Me.Column3.Image = My.Resources.Resources.candidat
        Me.Column3.Name = "Column3"
        '
        'EtablissementDataGridView
        '
        Me.EtablissementDataGridView.AllowUserToAddRows = False
        Me.EtablissementDataGridView.AllowUserToDeleteRows = False
        Me.EtablissementDataGridView.AutoGenerateColumns = False
        Me.EtablissementDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.EtablissementDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.etablissement, Me.autre, Me.NetablissementDataGridViewTextBoxColumn, Me.NcentreDataGridViewTextBoxColumn, Me.Column1, Me.Column3})
        Me.EtablissementDataGridView.ContextMenuStrip = Me.ContextMenuStrip_etab
        Me.EtablissementDataGridView.DataSource = Me.CentreetablissementBindingSource
        Me.EtablissementDataGridView.Location = New System.Drawing.Point(765, 168)
        Me.EtablissementDataGridView.Name = "EtablissementDataGridView"
        Me.EtablissementDataGridView.Size = New System.Drawing.Size(235, 316)
        Me.EtablissementDataGridView.TabIndex = 33
        '
        'Column4
        '
        Me.Column4.HeaderText = ""
        Me.Column4.Image = My.Resources.Resources.go
        Me.Column4.Name = "Column4"
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "centre"
        Me.DataGridViewTextBoxColumn1.HeaderText = "Centre"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "N_ordre"
        Me.DataGridViewTextBoxColumn3.HeaderText = "N° ordre"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "prenom"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Prénom"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "nom"
        Me.DataGridViewTextBoxColumn14.HeaderText = "Nom"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "ne"
        Me.DataGridViewTextBoxColumn15.HeaderText = "Né(e) le"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "lieu"
        Me.DataGridViewTextBoxColumn16.HeaderText = "A"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        '
        'saisie_DataGridView
        '
        Me.saisie_DataGridView.AllowUserToAddRows = False
        Me.saisie_DataGridView.AllowUserToDeleteRows = False
        Me.saisie_DataGridView.AutoGenerateColumns = False
        Me.saisie_DataGridView.BackgroundColor = System.Drawing.Color.White
        Me.saisie_DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column4, Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16})
        Me.saisie_DataGridView.DataSource = Me.CandidatsetablissementBindingSource
        Me.saisie_DataGridView.Visible = False
        Me.saisie_DataGridView.Location = New System.Drawing.Point(0, 168)
        Me.saisie_DataGridView.Name = "saisie_DataGridView"
        Me.saisie_DataGridView.Size = New System.Drawing.Size(760, 316)
        Me.saisie_DataGridView.TabIndex = 34
        '
        'N_etablissementTextBox
        '
        Me.N_etablissementTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CentreetablissementBindingSource, "N_etablissement", True))
        Me.N_etablissementTextBox.Visible = False
        Me.N_etablissementTextBox.Location = New System.Drawing.Point(765, 488)
        Me.N_etablissementTextBox.Name = "N_etablissementTextBox"
        Me.N_etablissementTextBox.Size = New System.Drawing.Size(60, 20)
        Me.N_etablissementTextBox.TabIndex = 35
        '
        'x_etablissement
        '
        Me.x_etablissement.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CentreetablissementBindingSource, "N_etablissement", True))
        Me.x_etablissement.Visible = False
        Me.x_etablissement.Location = New System.Drawing.Point(830, 491)
        Me.x_etablissement.Name = "x_etablissement"
        Me.x_etablissement.Size = New System.Drawing.Size(10, 13)
        Me.x_etablissement.Text = ""
        '
        '_centre
        '
        Me._centre.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CandidatsetablissementBindingSource, "centre", True))
        Me._centre.Visible = False
        Me._centre.Location = New System.Drawing.Point(845, 491)
        Me._centre.Name = "_centre"
        Me._centre.Size = New System.Drawing.Size(10, 13)
        Me._centre.Text = ""
        '
        '_n_ordre
        '
        Me._n_ordre.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CandidatsetablissementBindingSource, "N_ordre", True))
        Me._n_ordre.Visible = False
        Me._n_ordre.Location = New System.Drawing.Point(845, 491)
        Me._n_ordre.Name = "_n_ordre"
        Me._n_ordre.Size = New System.Drawing.Size(10, 13)
        Me._n_ordre.Text = ""
        '
        '_prenom
        '
        Me._prenom.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CandidatsetablissementBindingSource, "prenom", True))
        Me._prenom.Visible = False
        Me._prenom.Location = New System.Drawing.Point(845, 491)
        Me._prenom.Name = "_prenom"
        Me._prenom.Size = New System.Drawing.Size(10, 13)
        Me._prenom.Text = ""
        '
        '_nom
        '
        Me._nom.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CandidatsetablissementBindingSource, "nom", True))
        Me._nom.Visible = False
        Me._nom.Location = New System.Drawing.Point(845, 491)
        Me._nom.Name = "_nom"
        Me._nom.Size = New System.Drawing.Size(10, 13)
        Me._nom.Text = ""
        '
        '_nele
        '
        Me._nele.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CandidatsetablissementBindingSource, "ne", True))
        Me._nele.Visible = False
        Me._nele.Location = New System.Drawing.Point(845, 491)
        Me._nele.Name = "_nele"
        Me._nele.Size = New System.Drawing.Size(10, 13)
        Me._nele.Text = ""
        '
        '_lieu
        '
        Me._lieu.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CandidatsetablissementBindingSource, "lieu", True))
        Me._lieu.Visible = False
        Me._lieu.Location = New System.Drawing.Point(845, 491)
        Me._lieu.Name = "_lieu"
        Me._lieu.Size = New System.Drawing.Size(10, 13)
        Me._lieu.Text = ""
        '
        'MatiereTextBox
        '
        Me.MatiereTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EcritBindingSource, "matiere", True))
        Me.MatiereTextBox.Visible = False
        Me.MatiereTextBox.Location = New System.Drawing.Point(860, 488)
        Me.MatiereTextBox.Name = "MatiereTextBox"
        Me.MatiereTextBox.Size = New System.Drawing.Size(10, 20)
        Me.MatiereTextBox.TabIndex = 36
        '
        'SaisieTextBox
        '
        Me.SaisieTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EcritBindingSource, "saisie", True))
        Me.SaisieTextBox.Visible = False
        Me.SaisieTextBox.Location = New System.Drawing.Point(875, 488)
        Me.SaisieTextBox.Name = "SaisieTextBox"
        Me.SaisieTextBox.Size = New System.Drawing.Size(10, 20)
        Me.SaisieTextBox.TabIndex = 37
        '
        'Panel_rechercher
        '
        Me.Panel_rechercher.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_rechercher.Visible = False
        Me.Panel_rechercher.Controls.Add(Me.PictureBox3)
        Me.Panel_rechercher.Controls.Add(Me.mon_nom)
        Me.Panel_rechercher.Controls.Add(Me.Label14)
        Me.Panel_rechercher.Controls.Add(Me.mon_prenom)
        Me.Panel_rechercher.Controls.Add(Me.Label15)
        Me.Panel_rechercher.Location = New System.Drawing.Point(265, 42)
        Me.Panel_rechercher.Name = "Panel_rechercher"
        Me.Panel_rechercher.Size = New System.Drawing.Size(330, 26)
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(3, 5)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(45, 13)
        Me.Label15.Text = "Prénom:"
        '
        'mon_prenom
        '
        Me.mon_prenom.Location = New System.Drawing.Point(50, 2)
        Me.mon_prenom.Name = "mon_prenom"
        Me.mon_prenom.Size = New System.Drawing.Size(110, 20)
        Me.mon_prenom.TabIndex = 38
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(165, 5)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(32, 13)
        Me.Label14.Text = "Nom:"
        '
        'mon_nom
        '
        Me.mon_nom.Location = New System.Drawing.Point(198, 2)
        Me.mon_nom.Name = "mon_nom"
        Me.mon_nom.Size = New System.Drawing.Size(100, 20)
        Me.mon_nom.TabIndex = 39
        '
        'PictureBox3
        '
        Me.PictureBox3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox3.Image = My.Resources.Resources.fermer
        Me.PictureBox3.Location = New System.Drawing.Point(305, 4)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(17, 16)
        '
        'Panel_code
        '
        Me.Panel_code.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_code.Visible = False
        Me.Panel_code.Controls.Add(Me.PictureBox1)
        Me.Panel_code.Controls.Add(Me.txt_code)
        Me.Panel_code.Location = New System.Drawing.Point(600, 42)
        Me.Panel_code.Name = "Panel_code"
        Me.Panel_code.Size = New System.Drawing.Size(130, 24)
        '
        'txt_code
        '
        Me.txt_code.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txt_code.Location = New System.Drawing.Point(5, 2)
        Me.txt_code.Name = "txt_code"
        Me.txt_code.Size = New System.Drawing.Size(100, 20)
        Me.txt_code.TabIndex = 40
        '
        'PictureBox1
        '
        Me.PictureBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox1.Image = My.Resources.Resources.fermer
        Me.PictureBox1.Location = New System.Drawing.Point(110, 4)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(17, 16)
        '
        'Panel_jury
        '
        Me.Panel_jury.Controls.Add(Me.PictureBox4)
        Me.Panel_jury.Controls.Add(Me.juryDataGridView)
        Me.Panel_jury.Location = New System.Drawing.Point(780, 5)
        Me.Panel_jury.Name = "Panel_jury"
        Me.Panel_jury.Size = New System.Drawing.Size(215, 75)
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "nom_jury"
        Me.DataGridViewTextBoxColumn17.HeaderText = "Jury"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        '
        'juryDataGridView
        '
        Me.juryDataGridView.AllowUserToAddRows = False
        Me.juryDataGridView.AllowUserToDeleteRows = False
        Me.juryDataGridView.AutoGenerateColumns = False
        Me.juryDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.juryDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn17})
        Me.juryDataGridView.DataSource = Me.JuryBindingSource
        Me.juryDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.juryDataGridView.Name = "juryDataGridView"
        Me.juryDataGridView.Size = New System.Drawing.Size(190, 75)
        Me.juryDataGridView.TabIndex = 41
        '
        'PictureBox4
        '
        Me.PictureBox4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox4.Image = My.Resources.Resources.ok
        Me.PictureBox4.Location = New System.Drawing.Point(195, 4)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(17, 16)
        '
        'affiche_ncentre_Panel
        '
        Me.affiche_ncentre_Panel.Visible = False
        Me.affiche_ncentre_Panel.Controls.Add(Me.recup_Ncentre)
        Me.affiche_ncentre_Panel.Location = New System.Drawing.Point(700, 42)
        Me.affiche_ncentre_Panel.Name = "affiche_ncentre_Panel"
        Me.affiche_ncentre_Panel.Size = New System.Drawing.Size(75, 24)
        '
        'recup_Ncentre
        '
        Me.recup_Ncentre.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CandidatBindingSource, "centre", True))
        Me.recup_Ncentre.ReadOnly = True
        Me.recup_Ncentre.Location = New System.Drawing.Point(2, 2)
        Me.recup_Ncentre.Name = "recup_Ncentre"
        Me.recup_Ncentre.Size = New System.Drawing.Size(70, 20)
        Me.recup_Ncentre.TabIndex = 42
        '
        'F_candidats
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1000, 575)
        Me.Controls.Add(Me.CentreComboBox)
        Me.Controls.Add(Me.N_inscritTextBox)
        Me.Controls.Add(Me.PrenomTextBox)
        Me.Controls.Add(Me.NomTextBox)
        Me.Controls.Add(Me.nele_MaskedTextBox)
        Me.Controls.Add(Me.LieuTextBox)
        Me.Controls.Add(Me.SexeComboBox)
        Me.Controls.Add(Me.etablissement_Label)
        Me.Controls.Add(Me.N_etablissementComboBox)
        Me.Controls.Add(Me.statut_etab)
        Me.Controls.Add(Me.jury_ComboBox)
        Me.Controls.Add(Me.bnt_jury)
        Me.Controls.Add(Me.N_correctionTextBox)
        Me.Controls.Add(Me.label_n_correction)
        Me.Controls.Add(Me.bnt_affiche_ncentre)
        Me.Controls.Add(Me.Label_age)
        Me.Controls.Add(Me.op_simple)
        Me.Controls.Add(Me.op_jury)
        Me.Controls.Add(Me.op_pro)
        Me.Controls.Add(Me.LoginTextBox)
        Me.Controls.Add(Me.Date_heureTextBox)
        Me.Controls.Add(Me.etat_initial_Label)
        Me.Controls.Add(Me.etat_modifie_Label)
        Me.Controls.Add(Me.date_modification_Label)
        Me.Controls.Add(Me.selection_Label)
        Me.Controls.Add(Me.id_Label)
        Me.Controls.Add(Me.xordre)
        Me.Controls.Add(Me.xetablissement)
        Me.Controls.Add(Me.CandidatDataGridView)
        Me.Controls.Add(Me.oral_DataGridView)
        Me.Controls.Add(Me.EtablissementDataGridView)
        Me.Controls.Add(Me.saisie_DataGridView)
        Me.Controls.Add(Me.N_etablissementTextBox)
        Me.Controls.Add(Me.x_etablissement)
        Me.Controls.Add(Me._centre)
        Me.Controls.Add(Me._n_ordre)
        Me.Controls.Add(Me._prenom)
        Me.Controls.Add(Me._nom)
        Me.Controls.Add(Me._nele)
        Me.Controls.Add(Me._lieu)
        Me.Controls.Add(Me.MatiereTextBox)
        Me.Controls.Add(Me.SaisieTextBox)
        Me.Controls.Add(Me.Panel_rechercher)
        Me.Controls.Add(Me.Panel_code)
        Me.Controls.Add(Me.Panel_jury)
        Me.Controls.Add(Me.affiche_ncentre_Panel)
        Me.Controls.Add(Me.CandidatBindingNavigator)
        Me.Name = "F_candidats"
        Me.Text = "CANDIDATS"
        Me.affiche_ncentre_Panel.ResumeLayout(False)
        Me.affiche_ncentre_Panel.PerformLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.juryDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_jury.ResumeLayout(False)
        Me.Panel_jury.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_code.ResumeLayout(False)
        Me.Panel_code.PerformLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_rechercher.ResumeLayout(False)
        Me.Panel_rechercher.PerformLayout()
        CType(Me.saisie_DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EtablissementDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.oral_DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CandidatDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bnt_pef, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bnt_pdiplome, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bnt_filtre_option_pro, System.ComponentModel.ISupportInitialize).EndInit()
        Me.op_pro.ResumeLayout(False)
        Me.op_pro.PerformLayout()
        CType(Me.bnt_jef, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bnt_jep2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bnt_jep1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bnt_jsection, System.ComponentModel.ISupportInitialize).EndInit()
        Me.op_jury.ResumeLayout(False)
        Me.op_jury.PerformLayout()
        CType(Me.bnt_sef, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bnt_filtre_option_simple, System.ComponentModel.ISupportInitialize).EndInit()
        Me.op_simple.ResumeLayout(False)
        Me.op_simple.PerformLayout()
        CType(Me.bnt_affiche_ncentre, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bnt_jury, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip_etab.ResumeLayout(False)
        Me.ContextMenuStrip_candidat.ResumeLayout(False)
        CType(Me.CandidatBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CandidatBindingNavigator.ResumeLayout(False)
        Me.CandidatBindingNavigator.PerformLayout()
        CType(Me.CandidatsetablissementBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EcritBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LanguesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AutreBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CandidatureBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.JuryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EtablissementBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EtablissementBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CentreetablissementBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CentreBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CandidatBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ModelDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
