Partial Class F_diplomes
    Inherits System.Windows.Forms.Form

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim N_arreteLabel As System.Windows.Forms.Label
        Dim Date_arreteLabel As System.Windows.Forms.Label
        Dim Dte_sessionLabel As System.Windows.Forms.Label
        Dim M_optionLabel As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Dim Label5 As System.Windows.Forms.Label
        Dim Label6 As System.Windows.Forms.Label
        Dim Fait_aLabel As System.Windows.Forms.Label
        Dim Date_pvLabel As System.Windows.Forms.Label
        Dim duplicata_Label As System.Windows.Forms.Label
        Dim Label8 As System.Windows.Forms.Label
        Dim Label9 As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(F_diplomes))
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
        Me.ResultatBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.ResultatBindingSource = New System.Windows.Forms.BindingSource(Me.components)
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
        Me.bnt_cachet = New System.Windows.Forms.ToolStripButton()
        Me.bnt_impression = New System.Windows.Forms.ToolStripButton()
        Me.imprimer = New System.Windows.Forms.ToolStripButton()
        Me.ResultatBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.bnt_reinitialiser = New System.Windows.Forms.ToolStripButton()
        Me.bnt_rechercher = New System.Windows.Forms.ToolStripButton()
        Me.bnt_changer_etab = New System.Windows.Forms.ToolStripButton()
        Me.bnt_filtrer = New System.Windows.Forms.ToolStripButton()
        Me.charger = New System.Windows.Forms.ToolStripSplitButton()
        Me.OptionFrancaiseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OptionArabbeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ARABEToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.etat = New System.Windows.Forms.ToolStripLabel()
        Me.ResultatDataGridView = New System.Windows.Forms.DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.Eo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.prenom = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.nom = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ne = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn55 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn54 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.matricule = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.diplome = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn37 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn53 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.jury = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.annee_Label = New System.Windows.Forms.Label()
        Me.N_centreTextBox = New System.Windows.Forms.Label()
        Me.DiplomeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.x_etat = New System.Windows.Forms.Label()
        Me.ImpressionsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ComboBox_option = New System.Windows.Forms.ComboBox()
        Me.x_imprimer = New System.Windows.Forms.ComboBox()
        Me.Fait_aTextBox = New System.Windows.Forms.TextBox()
        Me.duplicata_CheckBox = New System.Windows.Forms.CheckBox()
        Me.choix_N_etablissement = New System.Windows.Forms.Label()
        Me.RcentreetablissementBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RidenrcentreBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RiaridenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RiaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ComboBox_etablissement = New System.Windows.Forms.ComboBox()
        Me.ComboBox_centre = New System.Windows.Forms.ComboBox()
        Me.ComboBox_jury = New System.Windows.Forms.ComboBox()
        Me.JuryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TextBox_code = New System.Windows.Forms.TextBox()
        Me.N_arreteTextBox = New System.Windows.Forms.TextBox()
        Me.Date_arreteDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.Date_pvDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.Dte_sessionDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.Label_type_diplome = New System.Windows.Forms.Label()
        Me.AutTextBox = New System.Windows.Forms.TextBox()
        Me.ContextMenuStrip_diplome = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.SuivantToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrécédentToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CopierToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EnregistrerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.bnt_dossier = New System.Windows.Forms.ToolStripMenuItem()
        Me.ImprimerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CentreToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EtablissementToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CandidatToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ChargerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Nom_centreTextBox = New System.Windows.Forms.TextBox()
        Me.GroupBox_etab = New System.Windows.Forms.GroupBox()
        Me.fermer_etab = New System.Windows.Forms.PictureBox()
        Me.ComboBox_choix_etab = New System.Windows.Forms.ComboBox()
        Me.EtablissementBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.IaTextBox = New System.Windows.Forms.TextBox()
        Me.IdenTextBox = New System.Windows.Forms.TextBox()
        Me.EtablissementTextBox = New System.Windows.Forms.TextBox()
        Me.N_etablissementTextBox = New System.Windows.Forms.TextBox()
        Me.JuryTextBox = New System.Windows.Forms.TextBox()
        Me.Aut_validerTextBox = New System.Windows.Forms.TextBox()
        Me.Type_diplomeTextBox = New System.Windows.Forms.TextBox()
        Me.col_n_dossier = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.decideur = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.UtilisateurBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.col_etat = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Col_enr = New System.Windows.Forms.DataGridViewImageColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.objet_Label = New System.Windows.Forms.Label()
        Me.ResultatTableAdapter = New Zalsatec.Net.modelDataSetTableAdapters.resultatTableAdapter()
        Me.DiplomeTableAdapter = New Zalsatec.Net.modelDataSetTableAdapters.diplomeTableAdapter()
        Me.R_iaTableAdapter = New Zalsatec.Net.modelDataSetTableAdapters.r_iaTableAdapter()
        Me.R_idenTableAdapter = New Zalsatec.Net.modelDataSetTableAdapters.r_idenTableAdapter()
        Me.R_centreTableAdapter = New Zalsatec.Net.modelDataSetTableAdapters.r_centreTableAdapter()
        Me.EtablissementTableAdapter = New Zalsatec.Net.modelDataSetTableAdapters.etablissementTableAdapter()
        Me.Liste_etablissementsTableAdapter = New Zalsatec.Net.modelDataSetTableAdapters.liste_etablissementsTableAdapter()
        Me.ImpressionsTableAdapter = New Zalsatec.Net.modelDataSetTableAdapters.impressionsTableAdapter()
        Me.MessagesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MessagesTableAdapter = New Zalsatec.Net.modelDataSetTableAdapters.messagesTableAdapter()
        Me.UtilisateurTableAdapter = New Zalsatec.Net.modelDataSetTableAdapters.utilisateurTableAdapter()
        Me.id_contact_Label = New System.Windows.Forms.Label()
        Me.Panel_rechercher = New System.Windows.Forms.Panel()
        Me.mon_prenom = New System.Windows.Forms.TextBox()
        Me.mon_nom = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Panel_impression = New System.Windows.Forms.Panel()
        Me.n_dossier = New System.Windows.Forms.Label()
        Me.id_utilisateur = New System.Windows.Forms.Label()
        Me.ImpressionsDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewComboBoxColumn1 = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.DataGridViewComboBoxColumn2 = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.annee = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewImageColumn1 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.DataGridViewImageColumn2 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.v_examen = New System.Windows.Forms.Label()
        Me.id_resultat = New System.Windows.Forms.Label()
        Me.LogutilisateurBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Log_utilisateurTableAdapter = New Zalsatec.Net.modelDataSetTableAdapters.log_utilisateurTableAdapter()
        Me.Label_prenom = New System.Windows.Forms.Label()
        Me.Label_nom = New System.Windows.Forms.Label()
        Me.CachetPictureBox = New System.Windows.Forms.PictureBox()
        Me.CachetBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.OpenFileDialog_cachet = New System.Windows.Forms.OpenFileDialog()
        Me.CachetTableAdapter = New Zalsatec.Net.modelDataSetTableAdapters.cachetTableAdapter()
        Me.Panel_signature = New System.Windows.Forms.Panel()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Date_edition = New System.Windows.Forms.DateTimePicker()
        Me.OleDbCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbConnection1 = New System.Data.OleDb.OleDbConnection()
        Me._an = New System.Windows.Forms.Label()
        Me.x_niveau = New System.Windows.Forms.ComboBox()
        Me.n_ordre = New System.Windows.Forms.Label()
        Me.bnt_jury = New System.Windows.Forms.PictureBox()
        Me.JuryTableAdapter = New Zalsatec.Net.modelDataSetTableAdapters.juryTableAdapter()
        N_arreteLabel = New System.Windows.Forms.Label()
        Date_arreteLabel = New System.Windows.Forms.Label()
        Dte_sessionLabel = New System.Windows.Forms.Label()
        M_optionLabel = New System.Windows.Forms.Label()
        Label1 = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        Label4 = New System.Windows.Forms.Label()
        Label5 = New System.Windows.Forms.Label()
        Label6 = New System.Windows.Forms.Label()
        Fait_aLabel = New System.Windows.Forms.Label()
        Date_pvLabel = New System.Windows.Forms.Label()
        duplicata_Label = New System.Windows.Forms.Label()
        Label8 = New System.Windows.Forms.Label()
        Label9 = New System.Windows.Forms.Label()
        Label3 = New System.Windows.Forms.Label()
        CType(Me.ResultatBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ResultatBindingNavigator.SuspendLayout()
        CType(Me.ResultatBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ModelDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResultatDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DiplomeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImpressionsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RcentreetablissementBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RidenrcentreBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RiaridenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RiaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.JuryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip_diplome.SuspendLayout()
        Me.GroupBox_etab.SuspendLayout()
        CType(Me.fermer_etab, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EtablissementBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UtilisateurBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MessagesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_rechercher.SuspendLayout()
        Me.Panel_impression.SuspendLayout()
        CType(Me.ImpressionsDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LogutilisateurBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CachetPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CachetBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_signature.SuspendLayout()
        CType(Me.bnt_jury, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'N_arreteLabel
        '
        N_arreteLabel.AutoSize = True
        N_arreteLabel.Location = New System.Drawing.Point(429, 436)
        N_arreteLabel.Name = "N_arreteLabel"
        N_arreteLabel.Size = New System.Drawing.Size(22, 13)
        N_arreteLabel.TabIndex = 4
        N_arreteLabel.Text = "N°:"
        '
        'Date_arreteLabel
        '
        Date_arreteLabel.AutoSize = True
        Date_arreteLabel.Location = New System.Drawing.Point(558, 435)
        Date_arreteLabel.Name = "Date_arreteLabel"
        Date_arreteLabel.Size = New System.Drawing.Size(141, 13)
        Date_arreteLabel.TabIndex = 10
        Date_arreteLabel.Text = "DATE DECRET / ARRETE:"
        '
        'Dte_sessionLabel
        '
        Dte_sessionLabel.AutoSize = True
        Dte_sessionLabel.Location = New System.Drawing.Point(610, 462)
        Dte_sessionLabel.Name = "Dte_sessionLabel"
        Dte_sessionLabel.Size = New System.Drawing.Size(89, 13)
        Dte_sessionLabel.TabIndex = 12
        Dte_sessionLabel.Text = "DATE SESSION:"
        '
        'M_optionLabel
        '
        M_optionLabel.AutoSize = True
        M_optionLabel.Location = New System.Drawing.Point(166, 435)
        M_optionLabel.Name = "M_optionLabel"
        M_optionLabel.Size = New System.Drawing.Size(51, 13)
        M_optionLabel.TabIndex = 2
        M_optionLabel.Text = "OPTION:"
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Location = New System.Drawing.Point(396, 462)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(55, 13)
        Label1.TabIndex = 8
        Label1.Text = "EXAMEN:"
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Location = New System.Drawing.Point(166, 461)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(38, 13)
        Label2.TabIndex = 6
        Label2.Text = "ETAT:"
        '
        'Label4
        '
        Label4.AutoSize = True
        Label4.Location = New System.Drawing.Point(413, 539)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(38, 13)
        Label4.TabIndex = 2
        Label4.Text = "JURY:"
        '
        'Label5
        '
        Label5.AutoSize = True
        Label5.Location = New System.Drawing.Point(9, 512)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(54, 13)
        Label5.TabIndex = 0
        Label5.Text = "CENTRE:"
        '
        'Label6
        '
        Label6.AutoSize = True
        Label6.Location = New System.Drawing.Point(9, 538)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(41, 13)
        Label6.TabIndex = 4
        Label6.Text = "ETAB.:"
        '
        'Fait_aLabel
        '
        Fait_aLabel.AutoSize = True
        Fait_aLabel.Location = New System.Drawing.Point(408, 513)
        Fait_aLabel.Name = "Fait_aLabel"
        Fait_aLabel.Size = New System.Drawing.Size(43, 13)
        Fait_aLabel.TabIndex = 16
        Fait_aLabel.Text = "FAIT A:"
        '
        'Date_pvLabel
        '
        Date_pvLabel.AutoSize = True
        Date_pvLabel.Location = New System.Drawing.Point(643, 488)
        Date_pvLabel.Name = "Date_pvLabel"
        Date_pvLabel.Size = New System.Drawing.Size(56, 13)
        Date_pvLabel.TabIndex = 14
        Date_pvLabel.Text = "DATE PV:"
        '
        'duplicata_Label
        '
        duplicata_Label.AutoSize = True
        duplicata_Label.Location = New System.Drawing.Point(629, 512)
        duplicata_Label.Name = "duplicata_Label"
        duplicata_Label.Size = New System.Drawing.Size(70, 13)
        duplicata_Label.TabIndex = 53
        duplicata_Label.Text = "DUPLICATA:"
        '
        'Label8
        '
        Label8.AutoSize = True
        Label8.Location = New System.Drawing.Point(365, 488)
        Label8.Name = "Label8"
        Label8.Size = New System.Drawing.Size(86, 13)
        Label8.TabIndex = 55
        Label8.Text = "DATE EDITION:"
        '
        'Label9
        '
        Label9.AutoSize = True
        Label9.Location = New System.Drawing.Point(166, 487)
        Label9.Name = "Label9"
        Label9.Size = New System.Drawing.Size(32, 13)
        Label9.TabIndex = 58
        Label9.Text = "PAR:"
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.Location = New System.Drawing.Point(658, 538)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(40, 13)
        Label3.TabIndex = 115
        Label3.Text = "CODE:"
        '
        'ResultatBindingNavigator
        '
        Me.ResultatBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.ResultatBindingNavigator.BindingSource = Me.ResultatBindingSource
        Me.ResultatBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.ResultatBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.ResultatBindingNavigator.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ResultatBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.bnt_cachet, Me.bnt_impression, Me.imprimer, Me.ResultatBindingNavigatorSaveItem, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.bnt_reinitialiser, Me.bnt_rechercher, Me.bnt_changer_etab, Me.bnt_filtrer, Me.charger, Me.etat})
        Me.ResultatBindingNavigator.Location = New System.Drawing.Point(0, 561)
        Me.ResultatBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.ResultatBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.ResultatBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.ResultatBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.ResultatBindingNavigator.Name = "ResultatBindingNavigator"
        Me.ResultatBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.ResultatBindingNavigator.Size = New System.Drawing.Size(809, 25)
        Me.ResultatBindingNavigator.TabIndex = 2
        Me.ResultatBindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorAddNewItem.Text = "Ajouter nouveau"
        Me.BindingNavigatorAddNewItem.Visible = False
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
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(41, 22)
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
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 21)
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
        'bnt_cachet
        '
        Me.bnt_cachet.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.bnt_cachet.Image = My.Resources.Resources.valider_model
        Me.bnt_cachet.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.bnt_cachet.Name = "bnt_cachet"
        Me.bnt_cachet.Size = New System.Drawing.Size(23, 22)
        Me.bnt_cachet.Text = "Afficher/Fermer cachet"
        Me.bnt_cachet.ToolTipText = "Afficher/Fermer cachet"
        '
        'bnt_impression
        '
        Me.bnt_impression.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.bnt_impression.Image = My.Resources.Resources.diplomes
        Me.bnt_impression.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.bnt_impression.Name = "bnt_impression"
        Me.bnt_impression.Size = New System.Drawing.Size(23, 22)
        Me.bnt_impression.Text = "Impressions"
        '
        'imprimer
        '
        Me.imprimer.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.imprimer.Image = My.Resources.Resources.imprimer
        Me.imprimer.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.imprimer.Name = "imprimer"
        Me.imprimer.Size = New System.Drawing.Size(23, 22)
        Me.imprimer.Text = "Imprimer"
        '
        'ResultatBindingNavigatorSaveItem
        '
        Me.ResultatBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ResultatBindingNavigatorSaveItem.Image = CType(resources.GetObject("ResultatBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.ResultatBindingNavigatorSaveItem.Name = "ResultatBindingNavigatorSaveItem"
        Me.ResultatBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.ResultatBindingNavigatorSaveItem.Text = "Enregistrer les données"
        '
        'bnt_reinitialiser
        '
        Me.bnt_reinitialiser.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.bnt_reinitialiser.Enabled = False
        Me.bnt_reinitialiser.Image = My.Resources.Resources.go
        Me.bnt_reinitialiser.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.bnt_reinitialiser.Name = "bnt_reinitialiser"
        Me.bnt_reinitialiser.Size = New System.Drawing.Size(23, 22)
        Me.bnt_reinitialiser.Text = "Réinitialiser"
        '
        'bnt_rechercher
        '
        Me.bnt_rechercher.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.bnt_rechercher.Image = CType(resources.GetObject("bnt_rechercher.Image"), System.Drawing.Image)
        Me.bnt_rechercher.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.bnt_rechercher.Name = "bnt_rechercher"
        Me.bnt_rechercher.Size = New System.Drawing.Size(23, 22)
        Me.bnt_rechercher.Text = "Rechercher"
        '
        'bnt_changer_etab
        '
        Me.bnt_changer_etab.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.bnt_changer_etab.Image = My.Resources.Resources.code_barre
        Me.bnt_changer_etab.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.bnt_changer_etab.Name = "bnt_changer_etab"
        Me.bnt_changer_etab.Size = New System.Drawing.Size(23, 22)
        Me.bnt_changer_etab.Text = "Affiche le Code Administratif"
        '
        'bnt_filtrer
        '
        Me.bnt_filtrer.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.bnt_filtrer.Image = My.Resources.Resources.suivant
        Me.bnt_filtrer.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.bnt_filtrer.Name = "bnt_filtrer"
        Me.bnt_filtrer.Size = New System.Drawing.Size(23, 22)
        Me.bnt_filtrer.Text = "Filtrer"
        '
        'charger
        '
        Me.charger.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OptionFrancaiseToolStripMenuItem, Me.OptionArabbeToolStripMenuItem, Me.ARABEToolStripMenuItem})
        Me.charger.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.charger.Image = My.Resources.Resources.transfert
        Me.charger.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.charger.Name = "charger"
        Me.charger.Size = New System.Drawing.Size(83, 22)
        Me.charger.Text = "Charger"
        '
        'OptionFrancaiseToolStripMenuItem
        '
        Me.OptionFrancaiseToolStripMenuItem.Image = My.Resources.Resources.candidat
        Me.OptionFrancaiseToolStripMenuItem.Name = "OptionFrancaiseToolStripMenuItem"
        Me.OptionFrancaiseToolStripMenuItem.Size = New System.Drawing.Size(164, 22)
        Me.OptionFrancaiseToolStripMenuItem.Text = "FRANCAIS"
        '
        'OptionArabbeToolStripMenuItem
        '
        Me.OptionArabbeToolStripMenuItem.Image = My.Resources.Resources.candidat
        Me.OptionArabbeToolStripMenuItem.Name = "OptionArabbeToolStripMenuItem"
        Me.OptionArabbeToolStripMenuItem.Size = New System.Drawing.Size(164, 22)
        Me.OptionArabbeToolStripMenuItem.Text = "FRANCO-ARABE"
        '
        'ARABEToolStripMenuItem
        '
        Me.ARABEToolStripMenuItem.Image = My.Resources.Resources.candidat
        Me.ARABEToolStripMenuItem.Name = "ARABEToolStripMenuItem"
        Me.ARABEToolStripMenuItem.Size = New System.Drawing.Size(164, 22)
        Me.ARABEToolStripMenuItem.Text = "ARABE"
        '
        'etat
        '
        Me.etat.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.etat.Name = "etat"
        Me.etat.Size = New System.Drawing.Size(32, 22)
        Me.etat.Text = "Prêt"
        '
        'ResultatDataGridView
        '
        Me.ResultatDataGridView.AllowUserToAddRows = False
        Me.ResultatDataGridView.AutoGenerateColumns = False
        Me.ResultatDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.ResultatDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ResultatDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.ResultatDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2, Me.Eo, Me.DataGridViewTextBoxColumn2, Me.prenom, Me.nom, Me.ne, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn55, Me.DataGridViewTextBoxColumn21, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn54, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.matricule, Me.diplome, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn37, Me.DataGridViewTextBoxColumn53, Me.jury})
        Me.ResultatDataGridView.DataSource = Me.ResultatBindingSource
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ResultatDataGridView.DefaultCellStyle = DataGridViewCellStyle2
        Me.ResultatDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.ResultatDataGridView.Name = "ResultatDataGridView"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ResultatDataGridView.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.ResultatDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.ResultatDataGridView.Size = New System.Drawing.Size(809, 414)
        Me.ResultatDataGridView.TabIndex = 0
        Me.ResultatDataGridView.TabStop = False
        '
        'Column1
        '
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        DataGridViewCellStyle4.NullValue = False
        Me.Column1.DefaultCellStyle = DataGridViewCellStyle4
        Me.Column1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Column1.HeaderText = "..."
        Me.Column1.Name = "Column1"
        Me.Column1.Width = 20
        '
        'Column2
        '
        Me.Column2.HeaderText = ""
        Me.Column2.Image = My.Resources.Resources.imprimer
        Me.Column2.Name = "Column2"
        Me.Column2.ToolTipText = "Imprimer candidat"
        Me.Column2.Width = 20
        '
        'Eo
        '
        Me.Eo.DataPropertyName = "Eo"
        Me.Eo.HeaderText = "Opt/Section"
        Me.Eo.Name = "Eo"
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "N_inscrit"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.DataGridViewTextBoxColumn2.DefaultCellStyle = DataGridViewCellStyle5
        Me.DataGridViewTextBoxColumn2.HeaderText = "N°inscrit"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.Width = 60
        '
        'prenom
        '
        Me.prenom.DataPropertyName = "prenom"
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.prenom.DefaultCellStyle = DataGridViewCellStyle6
        Me.prenom.HeaderText = "Prénom(s)"
        Me.prenom.Name = "prenom"
        Me.prenom.Width = 150
        '
        'nom
        '
        Me.nom.DataPropertyName = "nom"
        DataGridViewCellStyle7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.nom.DefaultCellStyle = DataGridViewCellStyle7
        Me.nom.HeaderText = "Nom"
        Me.nom.Name = "nom"
        Me.nom.Width = 80
        '
        'ne
        '
        Me.ne.DataPropertyName = "ne"
        Me.ne.HeaderText = "Né(e) le"
        Me.ne.Name = "ne"
        Me.ne.Width = 80
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "lieu"
        Me.DataGridViewTextBoxColumn9.HeaderText = "à"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.Width = 150
        '
        'DataGridViewTextBoxColumn55
        '
        Me.DataGridViewTextBoxColumn55.DataPropertyName = "Candidature"
        Me.DataGridViewTextBoxColumn55.HeaderText = "Candidature"
        Me.DataGridViewTextBoxColumn55.Name = "DataGridViewTextBoxColumn55"
        Me.DataGridViewTextBoxColumn55.Width = 70
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "sexe"
        DataGridViewCellStyle8.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DataGridViewTextBoxColumn21.DefaultCellStyle = DataGridViewCellStyle8
        Me.DataGridViewTextBoxColumn21.FillWeight = 40.0!
        Me.DataGridViewTextBoxColumn21.HeaderText = "Sexe"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        Me.DataGridViewTextBoxColumn21.Width = 40
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "eps"
        DataGridViewCellStyle9.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.DataGridViewTextBoxColumn14.DefaultCellStyle = DataGridViewCellStyle9
        Me.DataGridViewTextBoxColumn14.HeaderText = "Eps"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.Width = 60
        '
        'DataGridViewTextBoxColumn54
        '
        Me.DataGridViewTextBoxColumn54.DataPropertyName = "etat"
        Me.DataGridViewTextBoxColumn54.HeaderText = "Etat"
        Me.DataGridViewTextBoxColumn54.Name = "DataGridViewTextBoxColumn54"
        Me.DataGridViewTextBoxColumn54.Width = 80
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "N_etablissement"
        Me.DataGridViewTextBoxColumn10.HeaderText = "Code Etablisement"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.Visible = False
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "etablissement"
        DataGridViewCellStyle10.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DataGridViewTextBoxColumn11.DefaultCellStyle = DataGridViewCellStyle10
        Me.DataGridViewTextBoxColumn11.HeaderText = "Etablissement"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.Width = 150
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "autre"
        DataGridViewCellStyle11.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DataGridViewTextBoxColumn12.DefaultCellStyle = DataGridViewCellStyle11
        Me.DataGridViewTextBoxColumn12.HeaderText = "Statut"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.Width = 40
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
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "localite"
        Me.DataGridViewTextBoxColumn13.HeaderText = "Localité"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.Width = 150
        '
        'DataGridViewTextBoxColumn37
        '
        Me.DataGridViewTextBoxColumn37.DataPropertyName = "total1"
        DataGridViewCellStyle12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DataGridViewTextBoxColumn37.DefaultCellStyle = DataGridViewCellStyle12
        Me.DataGridViewTextBoxColumn37.HeaderText = "Ecrit"
        Me.DataGridViewTextBoxColumn37.Name = "DataGridViewTextBoxColumn37"
        Me.DataGridViewTextBoxColumn37.Width = 60
        '
        'DataGridViewTextBoxColumn53
        '
        Me.DataGridViewTextBoxColumn53.DataPropertyName = "total2"
        DataGridViewCellStyle13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.DataGridViewTextBoxColumn53.DefaultCellStyle = DataGridViewCellStyle13
        Me.DataGridViewTextBoxColumn53.HeaderText = "Total"
        Me.DataGridViewTextBoxColumn53.Name = "DataGridViewTextBoxColumn53"
        Me.DataGridViewTextBoxColumn53.Width = 60
        '
        'jury
        '
        Me.jury.DataPropertyName = "jury"
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.jury.DefaultCellStyle = DataGridViewCellStyle14
        Me.jury.HeaderText = "Jury"
        Me.jury.Name = "jury"
        Me.jury.Width = 40
        '
        'annee_Label
        '
        Me.annee_Label.AutoSize = True
        Me.annee_Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.annee_Label.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.annee_Label.Location = New System.Drawing.Point(8, 434)
        Me.annee_Label.Name = "annee_Label"
        Me.annee_Label.Size = New System.Drawing.Size(58, 16)
        Me.annee_Label.TabIndex = 28
        Me.annee_Label.Text = "Année:"
        '
        'N_centreTextBox
        '
        Me.N_centreTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DiplomeBindingSource, "N_centre", True))
        Me.N_centreTextBox.Font = New System.Drawing.Font("C39HrP36DlTt", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.N_centreTextBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.N_centreTextBox.Location = New System.Drawing.Point(6, 453)
        Me.N_centreTextBox.Name = "N_centreTextBox"
        Me.N_centreTextBox.Size = New System.Drawing.Size(122, 30)
        Me.N_centreTextBox.TabIndex = 0
        Me.N_centreTextBox.Text = "centre"
        '
        'DiplomeBindingSource
        '
        Me.DiplomeBindingSource.DataMember = "diplome"
        Me.DiplomeBindingSource.DataSource = Me.ModelDataSet
        '
        'x_etat
        '
        Me.x_etat.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ImpressionsBindingSource, "etat", True))
        Me.x_etat.Location = New System.Drawing.Point(19, 470)
        Me.x_etat.Name = "x_etat"
        Me.x_etat.Size = New System.Drawing.Size(0, 13)
        Me.x_etat.TabIndex = 1
        Me.x_etat.Text = "Etat"
        Me.x_etat.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ImpressionsBindingSource
        '
        Me.ImpressionsBindingSource.DataMember = "impressions"
        Me.ImpressionsBindingSource.DataSource = Me.ModelDataSet
        '
        'ComboBox_option
        '
        Me.ComboBox_option.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.ComboBox_option.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ComboBox_option.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ComboBox_option.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ComboBox_option.DataBindings.Add(New System.Windows.Forms.Binding("SelectedItem", Me.DiplomeBindingSource, "m_option", True))
        Me.ComboBox_option.Enabled = False
        Me.ComboBox_option.FormattingEnabled = True
        Me.ComboBox_option.Items.AddRange(New Object() {"FRANCAIS", "FRANCO-ARABE", "ARABE"})
        Me.ComboBox_option.Location = New System.Drawing.Point(219, 432)
        Me.ComboBox_option.MaxDropDownItems = 4
        Me.ComboBox_option.Name = "ComboBox_option"
        Me.ComboBox_option.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox_option.TabIndex = 0
        '
        'x_imprimer
        '
        Me.x_imprimer.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.x_imprimer.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.x_imprimer.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.x_imprimer.Cursor = System.Windows.Forms.Cursors.Hand
        Me.x_imprimer.FormattingEnabled = True
        Me.x_imprimer.Items.AddRange(New Object() {"ATT. PROVISOIRE", "ATTESTATION", "DIPLOME", "REGISTRE"})
        Me.x_imprimer.Location = New System.Drawing.Point(219, 458)
        Me.x_imprimer.MaxDropDownItems = 4
        Me.x_imprimer.Name = "x_imprimer"
        Me.x_imprimer.Size = New System.Drawing.Size(121, 21)
        Me.x_imprimer.Sorted = True
        Me.x_imprimer.TabIndex = 1
        '
        'Fait_aTextBox
        '
        Me.Fait_aTextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.Fait_aTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DiplomeBindingSource, "fait_a", True))
        Me.Fait_aTextBox.Location = New System.Drawing.Point(457, 509)
        Me.Fait_aTextBox.Name = "Fait_aTextBox"
        Me.Fait_aTextBox.Size = New System.Drawing.Size(95, 20)
        Me.Fait_aTextBox.TabIndex = 5
        '
        'duplicata_CheckBox
        '
        Me.duplicata_CheckBox.AutoSize = True
        Me.duplicata_CheckBox.BackColor = System.Drawing.Color.White
        Me.duplicata_CheckBox.Location = New System.Drawing.Point(705, 511)
        Me.duplicata_CheckBox.Name = "duplicata_CheckBox"
        Me.duplicata_CheckBox.Size = New System.Drawing.Size(15, 14)
        Me.duplicata_CheckBox.TabIndex = 8
        Me.duplicata_CheckBox.UseVisualStyleBackColor = False
        '
        'choix_N_etablissement
        '
        Me.choix_N_etablissement.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RcentreetablissementBindingSource, "N_etablissement", True))
        Me.choix_N_etablissement.Font = New System.Drawing.Font("C39HrP24DlTt", 9.749999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.choix_N_etablissement.Location = New System.Drawing.Point(279, 537)
        Me.choix_N_etablissement.Name = "choix_N_etablissement"
        Me.choix_N_etablissement.Size = New System.Drawing.Size(61, 17)
        Me.choix_N_etablissement.TabIndex = 6
        Me.choix_N_etablissement.Text = "N_etablissement"
        Me.choix_N_etablissement.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RcentreetablissementBindingSource
        '
        Me.RcentreetablissementBindingSource.DataMember = "r_centre_etablissement"
        Me.RcentreetablissementBindingSource.DataSource = Me.RidenrcentreBindingSource
        '
        'RidenrcentreBindingSource
        '
        Me.RidenrcentreBindingSource.DataMember = "r_iden_r_centre"
        Me.RidenrcentreBindingSource.DataSource = Me.RiaridenBindingSource
        '
        'RiaridenBindingSource
        '
        Me.RiaridenBindingSource.DataMember = "r_ia_r_iden"
        Me.RiaridenBindingSource.DataSource = Me.RiaBindingSource
        '
        'RiaBindingSource
        '
        Me.RiaBindingSource.DataMember = "r_ia"
        Me.RiaBindingSource.DataSource = Me.ModelDataSet
        '
        'ComboBox_etablissement
        '
        Me.ComboBox_etablissement.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.ComboBox_etablissement.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ComboBox_etablissement.BackColor = System.Drawing.Color.White
        Me.ComboBox_etablissement.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ComboBox_etablissement.DataSource = Me.RcentreetablissementBindingSource
        Me.ComboBox_etablissement.DisplayMember = "nom"
        Me.ComboBox_etablissement.FormattingEnabled = True
        Me.ComboBox_etablissement.Location = New System.Drawing.Point(66, 535)
        Me.ComboBox_etablissement.Name = "ComboBox_etablissement"
        Me.ComboBox_etablissement.Size = New System.Drawing.Size(212, 21)
        Me.ComboBox_etablissement.TabIndex = 10
        Me.ComboBox_etablissement.TabStop = False
        Me.ComboBox_etablissement.ValueMember = "N_etablissement"
        '
        'ComboBox_centre
        '
        Me.ComboBox_centre.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.ComboBox_centre.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ComboBox_centre.BackColor = System.Drawing.Color.White
        Me.ComboBox_centre.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ComboBox_centre.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ResultatBindingSource, "centre", True))
        Me.ComboBox_centre.DataSource = Me.RidenrcentreBindingSource
        Me.ComboBox_centre.DisplayMember = "c4"
        Me.ComboBox_centre.Enabled = False
        Me.ComboBox_centre.FormattingEnabled = True
        Me.ComboBox_centre.Location = New System.Drawing.Point(66, 509)
        Me.ComboBox_centre.MaxDropDownItems = 4
        Me.ComboBox_centre.Name = "ComboBox_centre"
        Me.ComboBox_centre.Size = New System.Drawing.Size(274, 21)
        Me.ComboBox_centre.TabIndex = 9
        Me.ComboBox_centre.TabStop = False
        Me.ComboBox_centre.ValueMember = "N_centre"
        '
        'ComboBox_jury
        '
        Me.ComboBox_jury.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.ComboBox_jury.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ComboBox_jury.BackColor = System.Drawing.Color.White
        Me.ComboBox_jury.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ComboBox_jury.DataSource = Me.JuryBindingSource
        Me.ComboBox_jury.DisplayMember = "nom_jury"
        Me.ComboBox_jury.FormattingEnabled = True
        Me.ComboBox_jury.Location = New System.Drawing.Point(457, 535)
        Me.ComboBox_jury.MaxDropDownItems = 4
        Me.ComboBox_jury.Name = "ComboBox_jury"
        Me.ComboBox_jury.Size = New System.Drawing.Size(95, 21)
        Me.ComboBox_jury.TabIndex = 3
        Me.ComboBox_jury.TabStop = False
        Me.ComboBox_jury.ValueMember = "nom_jury"
        '
        'JuryBindingSource
        '
        Me.JuryBindingSource.DataMember = "jury"
        Me.JuryBindingSource.DataSource = Me.ModelDataSet
        '
        'TextBox_code
        '
        Me.TextBox_code.BackColor = System.Drawing.Color.White
        Me.TextBox_code.Enabled = False
        Me.TextBox_code.Location = New System.Drawing.Point(706, 535)
        Me.TextBox_code.Name = "TextBox_code"
        Me.TextBox_code.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.TextBox_code.Size = New System.Drawing.Size(94, 20)
        Me.TextBox_code.TabIndex = 12
        Me.TextBox_code.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'N_arreteTextBox
        '
        Me.N_arreteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DiplomeBindingSource, "N_arrete", True))
        Me.N_arreteTextBox.Location = New System.Drawing.Point(457, 432)
        Me.N_arreteTextBox.Name = "N_arreteTextBox"
        Me.N_arreteTextBox.Size = New System.Drawing.Size(95, 20)
        Me.N_arreteTextBox.TabIndex = 3
        '
        'Date_arreteDateTimePicker
        '
        Me.Date_arreteDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DiplomeBindingSource, "Date_arrete", True))
        Me.Date_arreteDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.Date_arreteDateTimePicker.Location = New System.Drawing.Point(705, 432)
        Me.Date_arreteDateTimePicker.Name = "Date_arreteDateTimePicker"
        Me.Date_arreteDateTimePicker.Size = New System.Drawing.Size(95, 20)
        Me.Date_arreteDateTimePicker.TabIndex = 6
        Me.Date_arreteDateTimePicker.Value = New Date(2014, 9, 29, 0, 0, 0, 0)
        '
        'Date_pvDateTimePicker
        '
        Me.Date_pvDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DiplomeBindingSource, "Date_pv", True))
        Me.Date_pvDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.Date_pvDateTimePicker.Location = New System.Drawing.Point(705, 485)
        Me.Date_pvDateTimePicker.Name = "Date_pvDateTimePicker"
        Me.Date_pvDateTimePicker.Size = New System.Drawing.Size(95, 20)
        Me.Date_pvDateTimePicker.TabIndex = 8
        Me.Date_pvDateTimePicker.Value = New Date(2014, 9, 29, 0, 0, 0, 0)
        '
        'Dte_sessionDateTimePicker
        '
        Me.Dte_sessionDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DiplomeBindingSource, "dte_session", True))
        Me.Dte_sessionDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.Dte_sessionDateTimePicker.Location = New System.Drawing.Point(705, 459)
        Me.Dte_sessionDateTimePicker.Name = "Dte_sessionDateTimePicker"
        Me.Dte_sessionDateTimePicker.Size = New System.Drawing.Size(95, 20)
        Me.Dte_sessionDateTimePicker.TabIndex = 7
        Me.Dte_sessionDateTimePicker.Value = New Date(2014, 9, 29, 0, 0, 0, 0)
        '
        'Label_type_diplome
        '
        Me.Label_type_diplome.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DiplomeBindingSource, "type_diplome", True))
        Me.Label_type_diplome.Location = New System.Drawing.Point(292, 308)
        Me.Label_type_diplome.Name = "Label_type_diplome"
        Me.Label_type_diplome.Size = New System.Drawing.Size(0, 20)
        Me.Label_type_diplome.TabIndex = 28
        Me.Label_type_diplome.Text = "Label9"
        '
        'AutTextBox
        '
        Me.AutTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DiplomeBindingSource, "etat", True))
        Me.AutTextBox.Enabled = False
        Me.AutTextBox.Location = New System.Drawing.Point(189, 259)
        Me.AutTextBox.Name = "AutTextBox"
        Me.AutTextBox.Size = New System.Drawing.Size(0, 20)
        Me.AutTextBox.TabIndex = 7
        Me.AutTextBox.TabStop = False
        '
        'ContextMenuStrip_diplome
        '
        Me.ContextMenuStrip_diplome.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SuivantToolStripMenuItem, Me.PrécédentToolStripMenuItem, Me.CopierToolStripMenuItem, Me.EnregistrerToolStripMenuItem, Me.ToolStripSeparator2, Me.bnt_dossier, Me.ImprimerToolStripMenuItem, Me.ChargerToolStripMenuItem})
        Me.ContextMenuStrip_diplome.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip_diplome.Size = New System.Drawing.Size(223, 164)
        '
        'SuivantToolStripMenuItem
        '
        Me.SuivantToolStripMenuItem.Image = My.Resources.Resources.suivant1
        Me.SuivantToolStripMenuItem.Name = "SuivantToolStripMenuItem"
        Me.SuivantToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.SuivantToolStripMenuItem.Size = New System.Drawing.Size(222, 22)
        Me.SuivantToolStripMenuItem.Text = "Suivant"
        '
        'PrécédentToolStripMenuItem
        '
        Me.PrécédentToolStripMenuItem.Image = My.Resources.Resources.precedent1
        Me.PrécédentToolStripMenuItem.Name = "PrécédentToolStripMenuItem"
        Me.PrécédentToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.P), System.Windows.Forms.Keys)
        Me.PrécédentToolStripMenuItem.Size = New System.Drawing.Size(222, 22)
        Me.PrécédentToolStripMenuItem.Text = "Précédent"
        '
        'CopierToolStripMenuItem
        '
        Me.CopierToolStripMenuItem.Image = My.Resources.Resources.fichier
        Me.CopierToolStripMenuItem.Name = "CopierToolStripMenuItem"
        Me.CopierToolStripMenuItem.Size = New System.Drawing.Size(222, 22)
        Me.CopierToolStripMenuItem.Text = "Copier"
        '
        'EnregistrerToolStripMenuItem
        '
        Me.EnregistrerToolStripMenuItem.Image = My.Resources.Resources.enregistrer
        Me.EnregistrerToolStripMenuItem.Name = "EnregistrerToolStripMenuItem"
        Me.EnregistrerToolStripMenuItem.ShortcutKeyDisplayString = ""
        Me.EnregistrerToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.E), System.Windows.Forms.Keys)
        Me.EnregistrerToolStripMenuItem.Size = New System.Drawing.Size(222, 22)
        Me.EnregistrerToolStripMenuItem.Text = "&Enregistrer"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(219, 6)
        '
        'bnt_dossier
        '
        Me.bnt_dossier.Image = My.Resources.Resources.diplomes
        Me.bnt_dossier.Name = "bnt_dossier"
        Me.bnt_dossier.ShortcutKeys = System.Windows.Forms.Keys.Insert
        Me.bnt_dossier.Size = New System.Drawing.Size(222, 22)
        Me.bnt_dossier.Text = "Dossier d'impression"
        '
        'ImprimerToolStripMenuItem
        '
        Me.ImprimerToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CentreToolStripMenuItem, Me.EtablissementToolStripMenuItem, Me.CandidatToolStripMenuItem})
        Me.ImprimerToolStripMenuItem.Image = My.Resources.Resources.imprimer
        Me.ImprimerToolStripMenuItem.Name = "ImprimerToolStripMenuItem"
        Me.ImprimerToolStripMenuItem.Size = New System.Drawing.Size(222, 22)
        Me.ImprimerToolStripMenuItem.Text = "Imprimer"
        '
        'CentreToolStripMenuItem
        '
        Me.CentreToolStripMenuItem.Image = My.Resources.Resources.detail_centres
        Me.CentreToolStripMenuItem.Name = "CentreToolStripMenuItem"
        Me.CentreToolStripMenuItem.Size = New System.Drawing.Size(156, 22)
        Me.CentreToolStripMenuItem.Text = "Centre"
        '
        'EtablissementToolStripMenuItem
        '
        Me.EtablissementToolStripMenuItem.Image = My.Resources.Resources.etablissement
        Me.EtablissementToolStripMenuItem.Name = "EtablissementToolStripMenuItem"
        Me.EtablissementToolStripMenuItem.Size = New System.Drawing.Size(156, 22)
        Me.EtablissementToolStripMenuItem.Text = "Etablissement"
        '
        'CandidatToolStripMenuItem
        '
        Me.CandidatToolStripMenuItem.Image = My.Resources.Resources.candidat
        Me.CandidatToolStripMenuItem.Name = "CandidatToolStripMenuItem"
        Me.CandidatToolStripMenuItem.Size = New System.Drawing.Size(156, 22)
        Me.CandidatToolStripMenuItem.Text = "Individuel"
        '
        'ChargerToolStripMenuItem
        '
        Me.ChargerToolStripMenuItem.Image = My.Resources.Resources.transfert
        Me.ChargerToolStripMenuItem.Name = "ChargerToolStripMenuItem"
        Me.ChargerToolStripMenuItem.ShortcutKeyDisplayString = ""
        Me.ChargerToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)
        Me.ChargerToolStripMenuItem.Size = New System.Drawing.Size(222, 22)
        Me.ChargerToolStripMenuItem.Text = "Charger"
        '
        'Nom_centreTextBox
        '
        Me.Nom_centreTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DiplomeBindingSource, "N_centre", True))
        Me.Nom_centreTextBox.Enabled = False
        Me.Nom_centreTextBox.Location = New System.Drawing.Point(188, 285)
        Me.Nom_centreTextBox.Name = "Nom_centreTextBox"
        Me.Nom_centreTextBox.Size = New System.Drawing.Size(0, 20)
        Me.Nom_centreTextBox.TabIndex = 6
        Me.Nom_centreTextBox.TabStop = False
        '
        'GroupBox_etab
        '
        Me.GroupBox_etab.Controls.Add(Me.fermer_etab)
        Me.GroupBox_etab.Controls.Add(Me.ComboBox_choix_etab)
        Me.GroupBox_etab.Enabled = False
        Me.GroupBox_etab.Location = New System.Drawing.Point(522, 387)
        Me.GroupBox_etab.Name = "GroupBox_etab"
        Me.GroupBox_etab.Size = New System.Drawing.Size(0, 59)
        Me.GroupBox_etab.TabIndex = 3
        Me.GroupBox_etab.TabStop = False
        Me.GroupBox_etab.Text = "Etablissements"
        Me.GroupBox_etab.UseWaitCursor = True
        '
        'fermer_etab
        '
        Me.fermer_etab.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.fermer_etab.Image = My.Resources.Resources.fermer
        Me.fermer_etab.Location = New System.Drawing.Point(266, 8)
        Me.fermer_etab.Name = "fermer_etab"
        Me.fermer_etab.Size = New System.Drawing.Size(17, 18)
        Me.fermer_etab.TabIndex = 32
        Me.fermer_etab.TabStop = False
        Me.fermer_etab.UseWaitCursor = True
        '
        'ComboBox_choix_etab
        '
        Me.ComboBox_choix_etab.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.ComboBox_choix_etab.DataSource = Me.EtablissementBindingSource
        Me.ComboBox_choix_etab.DisplayMember = "nom"
        Me.ComboBox_choix_etab.FormattingEnabled = True
        Me.ComboBox_choix_etab.Location = New System.Drawing.Point(19, 30)
        Me.ComboBox_choix_etab.Name = "ComboBox_choix_etab"
        Me.ComboBox_choix_etab.Size = New System.Drawing.Size(259, 21)
        Me.ComboBox_choix_etab.TabIndex = 0
        Me.ComboBox_choix_etab.UseWaitCursor = True
        Me.ComboBox_choix_etab.ValueMember = "N_etablissement"
        '
        'EtablissementBindingSource
        '
        Me.EtablissementBindingSource.DataMember = "etablissement"
        Me.EtablissementBindingSource.DataSource = Me.ModelDataSet
        '
        'IaTextBox
        '
        Me.IaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DiplomeBindingSource, "ia", True))
        Me.IaTextBox.Enabled = False
        Me.IaTextBox.Location = New System.Drawing.Point(189, 259)
        Me.IaTextBox.Name = "IaTextBox"
        Me.IaTextBox.Size = New System.Drawing.Size(0, 20)
        Me.IaTextBox.TabIndex = 10
        '
        'IdenTextBox
        '
        Me.IdenTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DiplomeBindingSource, "iden", True))
        Me.IdenTextBox.Enabled = False
        Me.IdenTextBox.Location = New System.Drawing.Point(189, 285)
        Me.IdenTextBox.Name = "IdenTextBox"
        Me.IdenTextBox.Size = New System.Drawing.Size(0, 20)
        Me.IdenTextBox.TabIndex = 12
        '
        'EtablissementTextBox
        '
        Me.EtablissementTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DiplomeBindingSource, "etablissement", True))
        Me.EtablissementTextBox.Enabled = False
        Me.EtablissementTextBox.Location = New System.Drawing.Point(295, 233)
        Me.EtablissementTextBox.Name = "EtablissementTextBox"
        Me.EtablissementTextBox.Size = New System.Drawing.Size(0, 20)
        Me.EtablissementTextBox.TabIndex = 14
        '
        'N_etablissementTextBox
        '
        Me.N_etablissementTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DiplomeBindingSource, "N_etablissement", True))
        Me.N_etablissementTextBox.Enabled = False
        Me.N_etablissementTextBox.Location = New System.Drawing.Point(295, 259)
        Me.N_etablissementTextBox.Name = "N_etablissementTextBox"
        Me.N_etablissementTextBox.Size = New System.Drawing.Size(0, 20)
        Me.N_etablissementTextBox.TabIndex = 16
        '
        'JuryTextBox
        '
        Me.JuryTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DiplomeBindingSource, "jury", True))
        Me.JuryTextBox.Enabled = False
        Me.JuryTextBox.Location = New System.Drawing.Point(189, 233)
        Me.JuryTextBox.Name = "JuryTextBox"
        Me.JuryTextBox.Size = New System.Drawing.Size(0, 20)
        Me.JuryTextBox.TabIndex = 18
        '
        'Aut_validerTextBox
        '
        Me.Aut_validerTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DiplomeBindingSource, "aut_valider", True))
        Me.Aut_validerTextBox.Enabled = False
        Me.Aut_validerTextBox.Location = New System.Drawing.Point(295, 285)
        Me.Aut_validerTextBox.Name = "Aut_validerTextBox"
        Me.Aut_validerTextBox.Size = New System.Drawing.Size(0, 20)
        Me.Aut_validerTextBox.TabIndex = 20
        '
        'Type_diplomeTextBox
        '
        Me.Type_diplomeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DiplomeBindingSource, "type_diplome", True))
        Me.Type_diplomeTextBox.Enabled = False
        Me.Type_diplomeTextBox.Location = New System.Drawing.Point(295, 311)
        Me.Type_diplomeTextBox.Name = "Type_diplomeTextBox"
        Me.Type_diplomeTextBox.Size = New System.Drawing.Size(0, 20)
        Me.Type_diplomeTextBox.TabIndex = 23
        '
        'col_n_dossier
        '
        Me.col_n_dossier.DataPropertyName = "n_dossier"
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.col_n_dossier.DefaultCellStyle = DataGridViewCellStyle15
        Me.col_n_dossier.HeaderText = "N°Dossier"
        Me.col_n_dossier.Name = "col_n_dossier"
        Me.col_n_dossier.ReadOnly = True
        Me.col_n_dossier.Width = 60
        '
        'decideur
        '
        Me.decideur.DataPropertyName = "decideur"
        Me.decideur.DataSource = Me.UtilisateurBindingSource
        Me.decideur.DisplayMember = "utilisateur"
        Me.decideur.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.decideur.HeaderText = "Imputer à"
        Me.decideur.Name = "decideur"
        Me.decideur.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.decideur.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.decideur.ValueMember = "utilisateur"
        Me.decideur.Width = 115
        '
        'UtilisateurBindingSource
        '
        Me.UtilisateurBindingSource.DataMember = "utilisateur"
        Me.UtilisateurBindingSource.DataSource = Me.ModelDataSet
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "objet"
        Me.DataGridViewTextBoxColumn6.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.ComboBox
        Me.DataGridViewTextBoxColumn6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DataGridViewTextBoxColumn6.HeaderText = "Objet"
        Me.DataGridViewTextBoxColumn6.Items.AddRange(New Object() {"RECTIFICATION", "DUPLICATA", "EDITION"})
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn6.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewTextBoxColumn6.Width = 125
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "utilisateur"
        Me.DataGridViewTextBoxColumn16.HeaderText = "Initié par"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.ReadOnly = True
        Me.DataGridViewTextBoxColumn16.Width = 115
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "date_impression"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Le"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Width = 75
        '
        'col_etat
        '
        Me.col_etat.DataPropertyName = "etat"
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle16.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.col_etat.DefaultCellStyle = DataGridViewCellStyle16
        Me.col_etat.HeaderText = "Etat"
        Me.col_etat.Name = "col_etat"
        Me.col_etat.ReadOnly = True
        Me.col_etat.Width = 40
        '
        'Col_enr
        '
        Me.Col_enr.HeaderText = "+"
        Me.Col_enr.Image = My.Resources.Resources.enregistrer
        Me.Col_enr.Name = "Col_enr"
        Me.Col_enr.ReadOnly = True
        Me.Col_enr.ToolTipText = "Ajouter"
        Me.Col_enr.Width = 20
        '
        'Column3
        '
        Me.Column3.HeaderText = "..."
        Me.Column3.Image = My.Resources.Resources.imprimer
        Me.Column3.Name = "Column3"
        Me.Column3.ToolTipText = "Imprimer"
        Me.Column3.Width = 20
        '
        'objet_Label
        '
        Me.objet_Label.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ImpressionsBindingSource, "objet", True))
        Me.objet_Label.Location = New System.Drawing.Point(324, 201)
        Me.objet_Label.Name = "objet_Label"
        Me.objet_Label.Size = New System.Drawing.Size(0, 13)
        Me.objet_Label.TabIndex = 33
        Me.objet_Label.Text = "etat"
        '
        'ResultatTableAdapter
        '
        Me.ResultatTableAdapter.ClearBeforeFill = True
        '
        'DiplomeTableAdapter
        '
        Me.DiplomeTableAdapter.ClearBeforeFill = True
        '
        'R_iaTableAdapter
        '
        Me.R_iaTableAdapter.ClearBeforeFill = True
        '
        'R_idenTableAdapter
        '
        Me.R_idenTableAdapter.ClearBeforeFill = True
        '
        'R_centreTableAdapter
        '
        Me.R_centreTableAdapter.ClearBeforeFill = True
        '
        'EtablissementTableAdapter
        '
        Me.EtablissementTableAdapter.ClearBeforeFill = True
        '
        'Liste_etablissementsTableAdapter
        '
        Me.Liste_etablissementsTableAdapter.ClearBeforeFill = True
        '
        'ImpressionsTableAdapter
        '
        Me.ImpressionsTableAdapter.ClearBeforeFill = True
        '
        'MessagesBindingSource
        '
        Me.MessagesBindingSource.DataMember = "messages"
        Me.MessagesBindingSource.DataSource = Me.ModelDataSet
        '
        'MessagesTableAdapter
        '
        Me.MessagesTableAdapter.ClearBeforeFill = True
        '
        'UtilisateurTableAdapter
        '
        Me.UtilisateurTableAdapter.ClearBeforeFill = True
        '
        'id_contact_Label
        '
        Me.id_contact_Label.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MessagesBindingSource, "id_contact", True))
        Me.id_contact_Label.Location = New System.Drawing.Point(301, 200)
        Me.id_contact_Label.Name = "id_contact_Label"
        Me.id_contact_Label.Size = New System.Drawing.Size(0, 13)
        Me.id_contact_Label.TabIndex = 34
        Me.id_contact_Label.Text = "id_contact"
        '
        'Panel_rechercher
        '
        Me.Panel_rechercher.Controls.Add(Me.mon_prenom)
        Me.Panel_rechercher.Controls.Add(Me.mon_nom)
        Me.Panel_rechercher.Controls.Add(Me.Label15)
        Me.Panel_rechercher.Controls.Add(Me.Label14)
        Me.Panel_rechercher.Location = New System.Drawing.Point(363, 535)
        Me.Panel_rechercher.Name = "Panel_rechercher"
        Me.Panel_rechercher.Size = New System.Drawing.Size(443, 22)
        Me.Panel_rechercher.TabIndex = 46
        Me.Panel_rechercher.Visible = False
        '
        'mon_prenom
        '
        Me.mon_prenom.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.mon_prenom.Location = New System.Drawing.Point(94, 1)
        Me.mon_prenom.Name = "mon_prenom"
        Me.mon_prenom.Size = New System.Drawing.Size(200, 20)
        Me.mon_prenom.TabIndex = 9
        '
        'mon_nom
        '
        Me.mon_nom.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.mon_nom.Location = New System.Drawing.Point(342, 1)
        Me.mon_nom.Name = "mon_nom"
        Me.mon_nom.Size = New System.Drawing.Size(100, 20)
        Me.mon_nom.TabIndex = 11
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(18, 5)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(70, 13)
        Me.Label15.TabIndex = 8
        Me.Label15.Text = "PRENOM(S):"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(300, 4)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(35, 13)
        Me.Label14.TabIndex = 10
        Me.Label14.Text = "NOM:"
        '
        'Panel_impression
        '
        Me.Panel_impression.Controls.Add(Me.n_dossier)
        Me.Panel_impression.Controls.Add(Me.id_utilisateur)
        Me.Panel_impression.Controls.Add(Me.ImpressionsDataGridView)
        Me.Panel_impression.Location = New System.Drawing.Point(0, 432)
        Me.Panel_impression.Name = "Panel_impression"
        Me.Panel_impression.Size = New System.Drawing.Size(701, 125)
        Me.Panel_impression.TabIndex = 47
        Me.Panel_impression.Visible = False
        '
        'n_dossier
        '
        Me.n_dossier.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ImpressionsBindingSource, "n_dossier", True))
        Me.n_dossier.Location = New System.Drawing.Point(328, 130)
        Me.n_dossier.Name = "n_dossier"
        Me.n_dossier.Size = New System.Drawing.Size(0, 13)
        Me.n_dossier.TabIndex = 33
        Me.n_dossier.Text = "n_dossier"
        '
        'id_utilisateur
        '
        Me.id_utilisateur.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UtilisateurBindingSource, "id", True))
        Me.id_utilisateur.Location = New System.Drawing.Point(295, 137)
        Me.id_utilisateur.Name = "id_utilisateur"
        Me.id_utilisateur.Size = New System.Drawing.Size(0, 13)
        Me.id_utilisateur.TabIndex = 32
        Me.id_utilisateur.Text = "id"
        '
        'ImpressionsDataGridView
        '
        Me.ImpressionsDataGridView.AllowUserToAddRows = False
        Me.ImpressionsDataGridView.AllowUserToDeleteRows = False
        Me.ImpressionsDataGridView.AutoGenerateColumns = False
        Me.ImpressionsDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.ImpressionsDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle17.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle17.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle17.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle17.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle17.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ImpressionsDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle17
        Me.ImpressionsDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ImpressionsDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn3, Me.DataGridViewComboBoxColumn1, Me.DataGridViewComboBoxColumn2, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn15, Me.annee, Me.DataGridViewImageColumn1, Me.DataGridViewImageColumn2})
        Me.ImpressionsDataGridView.DataSource = Me.ImpressionsBindingSource
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle18.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle18.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle18.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle18.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle18.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ImpressionsDataGridView.DefaultCellStyle = DataGridViewCellStyle18
        Me.ImpressionsDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.ImpressionsDataGridView.Name = "ImpressionsDataGridView"
        Me.ImpressionsDataGridView.RowHeadersWidth = 20
        Me.ImpressionsDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.ImpressionsDataGridView.Size = New System.Drawing.Size(698, 109)
        Me.ImpressionsDataGridView.TabIndex = 34
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "n_dossier"
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.DataGridViewTextBoxColumn3.DefaultCellStyle = DataGridViewCellStyle19
        Me.DataGridViewTextBoxColumn3.HeaderText = "N°Dossier"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Width = 60
        '
        'DataGridViewComboBoxColumn1
        '
        Me.DataGridViewComboBoxColumn1.DataPropertyName = "decideur"
        Me.DataGridViewComboBoxColumn1.DataSource = Me.UtilisateurBindingSource
        Me.DataGridViewComboBoxColumn1.DisplayMember = "utilisateur"
        Me.DataGridViewComboBoxColumn1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DataGridViewComboBoxColumn1.HeaderText = "Imputer à"
        Me.DataGridViewComboBoxColumn1.Name = "DataGridViewComboBoxColumn1"
        Me.DataGridViewComboBoxColumn1.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewComboBoxColumn1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewComboBoxColumn1.ValueMember = "utilisateur"
        Me.DataGridViewComboBoxColumn1.Width = 125
        '
        'DataGridViewComboBoxColumn2
        '
        Me.DataGridViewComboBoxColumn2.DataPropertyName = "objet"
        Me.DataGridViewComboBoxColumn2.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.ComboBox
        Me.DataGridViewComboBoxColumn2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DataGridViewComboBoxColumn2.HeaderText = "Objet"
        Me.DataGridViewComboBoxColumn2.Items.AddRange(New Object() {"RECTIFICATION", "DUPLICATA", "EDITION"})
        Me.DataGridViewComboBoxColumn2.Name = "DataGridViewComboBoxColumn2"
        Me.DataGridViewComboBoxColumn2.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewComboBoxColumn2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewComboBoxColumn2.Width = 150
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "utilisateur"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Initié par"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Width = 125
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "date_impression"
        Me.DataGridViewTextBoxColumn7.HeaderText = "Le"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        Me.DataGridViewTextBoxColumn7.Width = 75
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "etat"
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle20.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DataGridViewTextBoxColumn15.DefaultCellStyle = DataGridViewCellStyle20
        Me.DataGridViewTextBoxColumn15.HeaderText = "Etat"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.ReadOnly = True
        Me.DataGridViewTextBoxColumn15.Width = 40
        '
        'annee
        '
        Me.annee.DataPropertyName = "annee"
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.annee.DefaultCellStyle = DataGridViewCellStyle21
        Me.annee.FillWeight = 40.0!
        Me.annee.HeaderText = "Année"
        Me.annee.Name = "annee"
        Me.annee.ReadOnly = True
        Me.annee.Visible = False
        Me.annee.Width = 40
        '
        'DataGridViewImageColumn1
        '
        Me.DataGridViewImageColumn1.HeaderText = "+"
        Me.DataGridViewImageColumn1.Image = My.Resources.Resources.enregistrer
        Me.DataGridViewImageColumn1.Name = "DataGridViewImageColumn1"
        Me.DataGridViewImageColumn1.ReadOnly = True
        Me.DataGridViewImageColumn1.ToolTipText = "Ajouter"
        Me.DataGridViewImageColumn1.Width = 20
        '
        'DataGridViewImageColumn2
        '
        Me.DataGridViewImageColumn2.HeaderText = "..."
        Me.DataGridViewImageColumn2.Image = My.Resources.Resources.imprimer
        Me.DataGridViewImageColumn2.Name = "DataGridViewImageColumn2"
        Me.DataGridViewImageColumn2.ToolTipText = "Imprimer"
        Me.DataGridViewImageColumn2.Width = 20
        '
        'v_examen
        '
        Me.v_examen.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.v_examen.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DiplomeBindingSource, "examen", True))
        Me.v_examen.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.v_examen.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v_examen.ForeColor = System.Drawing.Color.White
        Me.v_examen.Location = New System.Drawing.Point(457, 458)
        Me.v_examen.Name = "v_examen"
        Me.v_examen.Size = New System.Drawing.Size(95, 20)
        Me.v_examen.TabIndex = 48
        Me.v_examen.Text = "examen"
        Me.v_examen.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'id_resultat
        '
        Me.id_resultat.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ResultatBindingSource, "N_ordre", True))
        Me.id_resultat.Location = New System.Drawing.Point(725, 70)
        Me.id_resultat.Name = "id_resultat"
        Me.id_resultat.Size = New System.Drawing.Size(0, 20)
        Me.id_resultat.TabIndex = 49
        Me.id_resultat.Text = "id_candidat"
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
        'Label_prenom
        '
        Me.Label_prenom.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ResultatBindingSource, "prenom", True))
        Me.Label_prenom.Location = New System.Drawing.Point(368, 104)
        Me.Label_prenom.Name = "Label_prenom"
        Me.Label_prenom.Size = New System.Drawing.Size(0, 20)
        Me.Label_prenom.TabIndex = 50
        Me.Label_prenom.Text = "prenom"
        '
        'Label_nom
        '
        Me.Label_nom.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ResultatBindingSource, "nom", True))
        Me.Label_nom.Location = New System.Drawing.Point(368, 141)
        Me.Label_nom.Name = "Label_nom"
        Me.Label_nom.Size = New System.Drawing.Size(0, 20)
        Me.Label_nom.TabIndex = 51
        Me.Label_nom.Text = "nom"
        '
        'CachetPictureBox
        '
        Me.CachetPictureBox.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CachetPictureBox.DataBindings.Add(New System.Windows.Forms.Binding("Image", Me.CachetBindingSource, "cachet", True))
        Me.CachetPictureBox.Image = My.Resources.Resources.sign
        Me.CachetPictureBox.Location = New System.Drawing.Point(131, 2)
        Me.CachetPictureBox.Name = "CachetPictureBox"
        Me.CachetPictureBox.Size = New System.Drawing.Size(120, 120)
        Me.CachetPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.CachetPictureBox.TabIndex = 1
        Me.CachetPictureBox.TabStop = False
        Me.CachetPictureBox.WaitOnLoad = True
        '
        'CachetBindingSource
        '
        Me.CachetBindingSource.DataMember = "cachet"
        Me.CachetBindingSource.DataSource = Me.ModelDataSet
        '
        'OpenFileDialog_cachet
        '
        Me.OpenFileDialog_cachet.FileName = "OpenFileDialog_cachet"
        '
        'CachetTableAdapter
        '
        Me.CachetTableAdapter.ClearBeforeFill = True
        '
        'Panel_signature
        '
        Me.Panel_signature.Controls.Add(Me.Label7)
        Me.Panel_signature.Controls.Add(Me.CachetPictureBox)
        Me.Panel_signature.Location = New System.Drawing.Point(555, 432)
        Me.Panel_signature.Name = "Panel_signature"
        Me.Panel_signature.Size = New System.Drawing.Size(251, 125)
        Me.Panel_signature.TabIndex = 52
        Me.Panel_signature.Visible = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(10, 6)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(73, 13)
        Me.Label7.TabIndex = 2
        Me.Label7.Text = "SIGNATURE:"
        '
        'Date_edition
        '
        Me.Date_edition.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DiplomeBindingSource, "date_ed", True))
        Me.Date_edition.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.Date_edition.Location = New System.Drawing.Point(457, 484)
        Me.Date_edition.Name = "Date_edition"
        Me.Date_edition.Size = New System.Drawing.Size(95, 20)
        Me.Date_edition.TabIndex = 4
        Me.Date_edition.Value = New Date(2014, 9, 29, 0, 0, 0, 0)
        '
        'OleDbCommand1
        '
        Me.OleDbCommand1.Connection = Me.OleDbConnection1
        '
        '_an
        '
        Me._an.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DiplomeBindingSource, "annee", True))
        Me._an.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._an.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._an.Location = New System.Drawing.Point(70, 435)
        Me._an.Name = "_an"
        Me._an.Size = New System.Drawing.Size(78, 16)
        Me._an.TabIndex = 56
        Me._an.Text = "0000"
        '
        'x_niveau
        '
        Me.x_niveau.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.x_niveau.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.x_niveau.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.x_niveau.Cursor = System.Windows.Forms.Cursors.Hand
        Me.x_niveau.FormattingEnabled = True
        Me.x_niveau.Items.AddRange(New Object() {"CENTRE", "ETABLISSEMENT", "IEF", "INDIVIDUEL"})
        Me.x_niveau.Location = New System.Drawing.Point(219, 484)
        Me.x_niveau.MaxDropDownItems = 4
        Me.x_niveau.Name = "x_niveau"
        Me.x_niveau.Size = New System.Drawing.Size(121, 21)
        Me.x_niveau.Sorted = True
        Me.x_niveau.TabIndex = 2
        '
        'n_ordre
        '
        Me.n_ordre.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ResultatBindingSource, "N_ordre", True))
        Me.n_ordre.Location = New System.Drawing.Point(331, 179)
        Me.n_ordre.Name = "n_ordre"
        Me.n_ordre.Size = New System.Drawing.Size(0, 23)
        Me.n_ordre.TabIndex = 59
        Me.n_ordre.Text = "Label10"
        '
        'bnt_jury
        '
        Me.bnt_jury.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bnt_jury.Image = My.Resources.Resources.transfert
        Me.bnt_jury.Location = New System.Drawing.Point(553, 536)
        Me.bnt_jury.Name = "bnt_jury"
        Me.bnt_jury.Size = New System.Drawing.Size(19, 19)
        Me.bnt_jury.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.bnt_jury.TabIndex = 114
        Me.bnt_jury.TabStop = False
        '
        'JuryTableAdapter
        '
        Me.JuryTableAdapter.ClearBeforeFill = True
        '
        'F_diplomes
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(809, 586)
        Me.ContextMenuStrip = Me.ContextMenuStrip_diplome
        Me.Controls.Add(Me.Panel_signature)
        Me.Controls.Add(Me.Panel_rechercher)
        Me.Controls.Add(Me.n_ordre)
        Me.Controls.Add(Me.Panel_impression)
        Me.Controls.Add(Label8)
        Me.Controls.Add(Me.Date_edition)
        Me.Controls.Add(duplicata_Label)
        Me.Controls.Add(Me.Label_nom)
        Me.Controls.Add(Me.Label_prenom)
        Me.Controls.Add(Me.N_arreteTextBox)
        Me.Controls.Add(Me.id_resultat)
        Me.Controls.Add(Me.choix_N_etablissement)
        Me.Controls.Add(Me.annee_Label)
        Me.Controls.Add(Label6)
        Me.Controls.Add(Me.Label_type_diplome)
        Me.Controls.Add(Me.ComboBox_etablissement)
        Me.Controls.Add(Me.id_contact_Label)
        Me.Controls.Add(Me.objet_Label)
        Me.Controls.Add(Label5)
        Me.Controls.Add(Me.x_etat)
        Me.Controls.Add(Me.EtablissementTextBox)
        Me.Controls.Add(Label4)
        Me.Controls.Add(Me.Type_diplomeTextBox)
        Me.Controls.Add(Me.ComboBox_option)
        Me.Controls.Add(Me.ComboBox_centre)
        Me.Controls.Add(Me.Aut_validerTextBox)
        Me.Controls.Add(Me.ComboBox_jury)
        Me.Controls.Add(Me.JuryTextBox)
        Me.Controls.Add(Me.x_imprimer)
        Me.Controls.Add(Me.N_etablissementTextBox)
        Me.Controls.Add(Fait_aLabel)
        Me.Controls.Add(Me.GroupBox_etab)
        Me.Controls.Add(Me.Fait_aTextBox)
        Me.Controls.Add(Me.IdenTextBox)
        Me.Controls.Add(Me.duplicata_CheckBox)
        Me.Controls.Add(Me.IaTextBox)
        Me.Controls.Add(Me.TextBox_code)
        Me.Controls.Add(Label2)
        Me.Controls.Add(Me.ResultatBindingNavigator)
        Me.Controls.Add(Label1)
        Me.Controls.Add(Me.AutTextBox)
        Me.Controls.Add(N_arreteLabel)
        Me.Controls.Add(Me.Nom_centreTextBox)
        Me.Controls.Add(Date_arreteLabel)
        Me.Controls.Add(Me.Date_arreteDateTimePicker)
        Me.Controls.Add(Date_pvLabel)
        Me.Controls.Add(M_optionLabel)
        Me.Controls.Add(Me.Date_pvDateTimePicker)
        Me.Controls.Add(Dte_sessionLabel)
        Me.Controls.Add(Me.Dte_sessionDateTimePicker)
        Me.Controls.Add(Me.ResultatDataGridView)
        Me.Controls.Add(Me.v_examen)
        Me.Controls.Add(Me._an)
        Me.Controls.Add(Me.N_centreTextBox)
        Me.Controls.Add(Me.x_niveau)
        Me.Controls.Add(Label9)
        Me.Controls.Add(Me.bnt_jury)
        Me.Controls.Add(Label3)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "F_diplomes"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "DIPLOMES"
        Me.TopMost = True
        CType(Me.ResultatBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResultatBindingNavigator.ResumeLayout(False)
        Me.ResultatBindingNavigator.PerformLayout()
        CType(Me.ResultatBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ModelDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResultatDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DiplomeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImpressionsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RcentreetablissementBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RidenrcentreBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RiaridenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RiaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.JuryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip_diplome.ResumeLayout(False)
        Me.GroupBox_etab.ResumeLayout(False)
        CType(Me.fermer_etab, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EtablissementBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UtilisateurBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MessagesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_rechercher.ResumeLayout(False)
        Me.Panel_rechercher.PerformLayout()
        Me.Panel_impression.ResumeLayout(False)
        CType(Me.ImpressionsDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LogutilisateurBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CachetPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CachetBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_signature.ResumeLayout(False)
        Me.Panel_signature.PerformLayout()
        CType(Me.bnt_jury, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
