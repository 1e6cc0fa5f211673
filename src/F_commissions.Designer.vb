Partial Class F_commissions
    Inherits System.Windows.Forms.Form

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()>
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(F_commissions))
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
        Me.TextBox_recherche_prenom = New System.Windows.Forms.TextBox()
        Me.Base_enseignantsDataGridView = New System.Windows.Forms.DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.PrenomDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NomDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.nele = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.a = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.sexe = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MatriculeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ServiceDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PosteDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.corps = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grade = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FonctionDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.diplome = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.contact = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.localite = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ListeenseignantsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ModelDataSet = New Zalsatec.Net.modelDataSet()
        Me.BindingNavigator_poste = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.PosteBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.nb_poste = New System.Windows.Forms.ToolStripLabel()
        Me.bnt_sup_poste = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem1 = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.bnt_enr_poste = New System.Windows.Forms.ToolStripButton()
        Me.PosteDataGridView = New System.Windows.Forms.DataGridView()
        Me.PosteDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.centre_ListBox = New System.Windows.Forms.ListBox()
        Me.CentreBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.jury_ListBox = New System.Windows.Forms.ListBox()
        Me.epreuve_ListBox = New System.Windows.Forms.ListBox()
        Me.LanguesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.entete_centres = New System.Windows.Forms.Label()
        Me.entete_jurys = New System.Windows.Forms.Label()
        Me.entete_poste = New System.Windows.Forms.Label()
        Me.entete_epreuves = New System.Windows.Forms.Label()
        Me.centre_ComboBox = New System.Windows.Forms.ComboBox()
        Me.BindingSource_centre = New System.Windows.Forms.BindingSource(Me.components)
        Me.centre_BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.jury_ComboBox = New System.Windows.Forms.ComboBox()
        Me.nom_centre_Label = New System.Windows.Forms.Label()
        Me.jury_Label = New System.Windows.Forms.Label()
        Me.TextBox_recherche_nom = New System.Windows.Forms.TextBox()
        Me.ComboBox_recherche = New System.Windows.Forms.ComboBox()
        Me.Label_fond = New System.Windows.Forms.Label()
        Me.Liste_enseignantsTableAdapter = New Zalsatec.Net.modelDataSetTableAdapters.liste_enseignantsTableAdapter()
        Me.EnseignantsTableAdapter = New Zalsatec.Net.modelDataSetTableAdapters.enseignantsTableAdapter()
        Me.PosteTableAdapter = New Zalsatec.Net.modelDataSetTableAdapters.posteTableAdapter()
        Me.JuryTableAdapter = New Zalsatec.Net.modelDataSetTableAdapters.juryTableAdapter()
        Me.LanguesTableAdapter = New Zalsatec.Net.modelDataSetTableAdapters.languesTableAdapter()
        Me.BindingNavigator_commission = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.bnt_base = New System.Windows.Forms.ToolStripButton()
        Me.bnt_commission = New System.Windows.Forms.ToolStripButton()
        Me.bnt_date = New System.Windows.Forms.ToolStripButton()
        Me.bnt_poste = New System.Windows.Forms.ToolStripButton()
        Me.toolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.bnt_reinitialiser = New System.Windows.Forms.ToolStripButton()
        Me.bnt_enr = New System.Windows.Forms.ToolStripButton()
        Me.bnt_imprimer = New System.Windows.Forms.ToolStripDropDownButton()
        Me.ConvocationsIndivuduellesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ConvocationsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.bnt_charger = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.ContextMenuStrip_commission = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.AjouterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SupprimerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CopierToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EnregistrerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.PostesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ImprimerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ChargerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolTip_commission = New System.Windows.Forms.ToolTip(Me.components)
        Me.ajout_enseignants_DataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewImageColumn1 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.matricule = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn23 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.mat_enseig = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn25 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn26 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn24 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn28 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn29 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn30 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.centre = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.jury = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn27 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.place = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.matiere = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.date_convocation = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.poste = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EnseignantsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.valider_date = New System.Windows.Forms.PictureBox()
        Me.CentreTableAdapter = New Zalsatec.Net.modelDataSetTableAdapters.centreTableAdapter()
        Me.poste_ListBox = New System.Windows.Forms.ListBox()
        Me.OleDbConnection_commission = New System.Data.OleDb.OleDbConnection()
        Me.OleDbCommand_commission = New System.Data.OleDb.OleDbCommand()
        Me.DataGridView_afficher_commission = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.afficher_commission_BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label_date_convocation = New System.Windows.Forms.Label()
        Me.Label_date_enseignant = New System.Windows.Forms.Label()
        Me.n_ordre = New System.Windows.Forms.Label()
        Me.Panel_poste = New System.Windows.Forms.Panel()
        Me.Panel_recherches = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ma_date_convocation = New System.Windows.Forms.TextBox()
        Me.date_Panel = New System.Windows.Forms.Panel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.LogutilisateurBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Log_utilisateurTableAdapter = New Zalsatec.Net.modelDataSetTableAdapters.log_utilisateurTableAdapter()
        Me.liste_JuryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.juryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.Base_enseignantsDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ListeenseignantsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ModelDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingNavigator_poste, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindingNavigator_poste.SuspendLayout()
        CType(Me.PosteBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PosteDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CentreBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LanguesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource_centre, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.centre_BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingNavigator_commission, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindingNavigator_commission.SuspendLayout()
        Me.ContextMenuStrip_commission.SuspendLayout()
        CType(Me.ajout_enseignants_DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EnseignantsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.valider_date, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView_afficher_commission, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.afficher_commission_BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_poste.SuspendLayout()
        Me.Panel_recherches.SuspendLayout()
        Me.date_Panel.SuspendLayout()
        CType(Me.LogutilisateurBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.liste_JuryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.juryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TextBox_recherche_prenom
        '
        Me.TextBox_recherche_prenom.BackColor = System.Drawing.Color.White
        Me.TextBox_recherche_prenom.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox_recherche_prenom.ForeColor = System.Drawing.Color.Black
        Me.TextBox_recherche_prenom.Location = New System.Drawing.Point(202, 20)
        Me.TextBox_recherche_prenom.Name = "TextBox_recherche_prenom"
        Me.TextBox_recherche_prenom.Size = New System.Drawing.Size(114, 13)
        Me.TextBox_recherche_prenom.TabIndex = 1
        '
        'Base_enseignantsDataGridView
        '
        Me.Base_enseignantsDataGridView.AllowUserToAddRows = False
        Me.Base_enseignantsDataGridView.AutoGenerateColumns = False
        Me.Base_enseignantsDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.Base_enseignantsDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Base_enseignantsDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.Base_enseignantsDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.PrenomDataGridViewTextBoxColumn, Me.NomDataGridViewTextBoxColumn, Me.nele, Me.a, Me.sexe, Me.MatriculeDataGridViewTextBoxColumn, Me.ServiceDataGridViewTextBoxColumn, Me.PosteDataGridViewTextBoxColumn, Me.corps, Me.grade, Me.FonctionDataGridViewTextBoxColumn, Me.diplome, Me.contact, Me.DataGridViewTextBoxColumn15, Me.localite})
        Me.Base_enseignantsDataGridView.DataSource = Me.ListeenseignantsBindingSource
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Base_enseignantsDataGridView.DefaultCellStyle = DataGridViewCellStyle2
        Me.Base_enseignantsDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.Base_enseignantsDataGridView.Name = "Base_enseignantsDataGridView"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Base_enseignantsDataGridView.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.Base_enseignantsDataGridView.RowTemplate.Height = 23
        Me.Base_enseignantsDataGridView.Size = New System.Drawing.Size(808, 270)
        Me.Base_enseignantsDataGridView.TabIndex = 0
        Me.ToolTip_commission.SetToolTip(Me.Base_enseignantsDataGridView, "Double click pour ajouter ou enlever un membre de la commission")
        '
        'Column1
        '
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle4.NullValue = Nothing
        Me.Column1.DefaultCellStyle = DataGridViewCellStyle4
        Me.Column1.HeaderText = ""
        Me.Column1.Image = My.Resources.Resources.ajouter
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        Me.Column1.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Column1.Width = 20
        '
        'PrenomDataGridViewTextBoxColumn
        '
        Me.PrenomDataGridViewTextBoxColumn.DataPropertyName = "prenom"
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PrenomDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle5
        Me.PrenomDataGridViewTextBoxColumn.HeaderText = "Prénom(s)"
        Me.PrenomDataGridViewTextBoxColumn.Name = "PrenomDataGridViewTextBoxColumn"
        Me.PrenomDataGridViewTextBoxColumn.Width = 150
        '
        'NomDataGridViewTextBoxColumn
        '
        Me.NomDataGridViewTextBoxColumn.DataPropertyName = "nom"
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.NomDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle6
        Me.NomDataGridViewTextBoxColumn.HeaderText = "Nom"
        Me.NomDataGridViewTextBoxColumn.Name = "NomDataGridViewTextBoxColumn"
        Me.NomDataGridViewTextBoxColumn.Width = 80
        '
        'nele
        '
        Me.nele.DataPropertyName = "nele"
        DataGridViewCellStyle7.Format = "d"
        DataGridViewCellStyle7.NullValue = Nothing
        Me.nele.DefaultCellStyle = DataGridViewCellStyle7
        Me.nele.HeaderText = "Né(e) le"
        Me.nele.Name = "nele"
        Me.nele.Width = 70
        '
        'a
        '
        Me.a.DataPropertyName = "a"
        Me.a.HeaderText = "à"
        Me.a.Name = "a"
        '
        'sexe
        '
        Me.sexe.DataPropertyName = "sexe"
        Me.sexe.HeaderText = "Sexe"
        Me.sexe.Name = "sexe"
        Me.sexe.Width = 40
        '
        'MatriculeDataGridViewTextBoxColumn
        '
        Me.MatriculeDataGridViewTextBoxColumn.DataPropertyName = "matricule"
        DataGridViewCellStyle8.BackColor = System.Drawing.Color.White
        Me.MatriculeDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle8
        Me.MatriculeDataGridViewTextBoxColumn.HeaderText = "Matricule"
        Me.MatriculeDataGridViewTextBoxColumn.Name = "MatriculeDataGridViewTextBoxColumn"
        Me.MatriculeDataGridViewTextBoxColumn.Width = 70
        '
        'ServiceDataGridViewTextBoxColumn
        '
        Me.ServiceDataGridViewTextBoxColumn.DataPropertyName = "service"
        DataGridViewCellStyle9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ServiceDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle9
        Me.ServiceDataGridViewTextBoxColumn.HeaderText = "En service"
        Me.ServiceDataGridViewTextBoxColumn.Name = "ServiceDataGridViewTextBoxColumn"
        '
        'PosteDataGridViewTextBoxColumn
        '
        Me.PosteDataGridViewTextBoxColumn.DataPropertyName = "poste"
        DataGridViewCellStyle10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.PosteDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle10
        Me.PosteDataGridViewTextBoxColumn.HeaderText = "Poste/Mat. Enseig."
        Me.PosteDataGridViewTextBoxColumn.Name = "PosteDataGridViewTextBoxColumn"
        Me.PosteDataGridViewTextBoxColumn.Width = 120
        '
        'corps
        '
        Me.corps.DataPropertyName = "corps"
        Me.corps.HeaderText = "Corps"
        Me.corps.Name = "corps"
        '
        'grade
        '
        Me.grade.DataPropertyName = "grade"
        Me.grade.HeaderText = "Grade"
        Me.grade.Name = "grade"
        Me.grade.Width = 40
        '
        'FonctionDataGridViewTextBoxColumn
        '
        Me.FonctionDataGridViewTextBoxColumn.DataPropertyName = "fonction"
        Me.FonctionDataGridViewTextBoxColumn.HeaderText = "Fonction"
        Me.FonctionDataGridViewTextBoxColumn.Name = "FonctionDataGridViewTextBoxColumn"
        Me.FonctionDataGridViewTextBoxColumn.Width = 105
        '
        'diplome
        '
        Me.diplome.DataPropertyName = "diplome"
        Me.diplome.HeaderText = "Diplome"
        Me.diplome.Name = "diplome"
        '
        'contact
        '
        Me.contact.DataPropertyName = "contact"
        Me.contact.HeaderText = "Contact"
        Me.contact.Name = "contact"
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "N_ordre"
        Me.DataGridViewTextBoxColumn15.HeaderText = "N_ordre"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        '
        'localite
        '
        Me.localite.DataPropertyName = "localite"
        Me.localite.HeaderText = "Localité"
        Me.localite.Name = "localite"
        '
        'ListeenseignantsBindingSource
        '
        Me.ListeenseignantsBindingSource.DataMember = "liste_enseignants"
        Me.ListeenseignantsBindingSource.DataSource = Me.ModelDataSet
        '
        'ModelDataSet
        '
        Me.ModelDataSet.DataSetName = "modelDataSet"
        Me.ModelDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BindingNavigator_poste
        '
        Me.BindingNavigator_poste.AddNewItem = Nothing
        Me.BindingNavigator_poste.AutoSize = False
        Me.BindingNavigator_poste.BindingSource = Me.PosteBindingSource
        Me.BindingNavigator_poste.CountItem = Me.nb_poste
        Me.BindingNavigator_poste.DeleteItem = Me.bnt_sup_poste
        Me.BindingNavigator_poste.Dock = System.Windows.Forms.DockStyle.None
        Me.BindingNavigator_poste.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorSeparator3, Me.BindingNavigatorPositionItem1, Me.nb_poste, Me.BindingNavigatorSeparator4, Me.bnt_sup_poste, Me.bnt_enr_poste})
        Me.BindingNavigator_poste.Location = New System.Drawing.Point(2, 108)
        Me.BindingNavigator_poste.MoveFirstItem = Nothing
        Me.BindingNavigator_poste.MoveLastItem = Nothing
        Me.BindingNavigator_poste.MoveNextItem = Nothing
        Me.BindingNavigator_poste.MovePreviousItem = Nothing
        Me.BindingNavigator_poste.Name = "BindingNavigator_poste"
        Me.BindingNavigator_poste.PositionItem = Me.BindingNavigatorPositionItem1
        Me.BindingNavigator_poste.Size = New System.Drawing.Size(221, 25)
        Me.BindingNavigator_poste.TabIndex = 30
        Me.BindingNavigator_poste.Text = "BindingNavigator_poste"
        '
        'PosteBindingSource
        '
        Me.PosteBindingSource.DataMember = "poste"
        Me.PosteBindingSource.DataSource = Me.ModelDataSet
        '
        'nb_poste
        '
        Me.nb_poste.Name = "nb_poste"
        Me.nb_poste.Size = New System.Drawing.Size(42, 22)
        Me.nb_poste.Text = "de {0}"
        Me.nb_poste.ToolTipText = "Nombre total d'éléments"
        '
        'bnt_sup_poste
        '
        Me.bnt_sup_poste.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.bnt_sup_poste.Image = CType(resources.GetObject("bnt_sup_poste.Image"), System.Drawing.Image)
        Me.bnt_sup_poste.Name = "bnt_sup_poste"
        Me.bnt_sup_poste.RightToLeftAutoMirrorImage = True
        Me.bnt_sup_poste.Size = New System.Drawing.Size(23, 22)
        Me.bnt_sup_poste.Text = "Supprimer"
        '
        'BindingNavigatorSeparator3
        '
        Me.BindingNavigatorSeparator3.Name = "BindingNavigatorSeparator3"
        Me.BindingNavigatorSeparator3.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorPositionItem1
        '
        Me.BindingNavigatorPositionItem1.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem1.AutoSize = False
        Me.BindingNavigatorPositionItem1.Name = "BindingNavigatorPositionItem1"
        Me.BindingNavigatorPositionItem1.ShortcutsEnabled = False
        Me.BindingNavigatorPositionItem1.Size = New System.Drawing.Size(50, 23)
        Me.BindingNavigatorPositionItem1.Text = "0"
        Me.BindingNavigatorPositionItem1.ToolTipText = "Position actuelle"
        '
        'BindingNavigatorSeparator4
        '
        Me.BindingNavigatorSeparator4.Name = "BindingNavigatorSeparator4"
        Me.BindingNavigatorSeparator4.Size = New System.Drawing.Size(6, 25)
        '
        'bnt_enr_poste
        '
        Me.bnt_enr_poste.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.bnt_enr_poste.Image = CType(resources.GetObject("bnt_enr_poste.Image"), System.Drawing.Image)
        Me.bnt_enr_poste.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.bnt_enr_poste.Name = "bnt_enr_poste"
        Me.bnt_enr_poste.Size = New System.Drawing.Size(23, 22)
        Me.bnt_enr_poste.Text = "&Enregistrer"
        '
        'PosteDataGridView
        '
        DataGridViewCellStyle11.BackColor = System.Drawing.Color.Cyan
        Me.PosteDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle11
        Me.PosteDataGridView.AutoGenerateColumns = False
        Me.PosteDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.PosteDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle12.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle12.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle12.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle12.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle12.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.PosteDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle12
        Me.PosteDataGridView.ColumnHeadersHeight = 35
        Me.PosteDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.PosteDataGridViewTextBoxColumn2, Me.NDataGridViewTextBoxColumn})
        Me.PosteDataGridView.DataSource = Me.PosteBindingSource
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle13.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle13.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle13.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle13.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle13.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.PosteDataGridView.DefaultCellStyle = DataGridViewCellStyle13
        Me.PosteDataGridView.Location = New System.Drawing.Point(8, 0)
        Me.PosteDataGridView.Name = "PosteDataGridView"
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle14.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle14.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle14.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle14.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle14.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.PosteDataGridView.RowHeadersDefaultCellStyle = DataGridViewCellStyle14
        Me.PosteDataGridView.RowTemplate.Height = 23
        Me.PosteDataGridView.Size = New System.Drawing.Size(216, 104)
        Me.PosteDataGridView.TabIndex = 0
        Me.PosteDataGridView.TabStop = False
        '
        'PosteDataGridViewTextBoxColumn2
        '
        Me.PosteDataGridViewTextBoxColumn2.DataPropertyName = "poste"
        Me.PosteDataGridViewTextBoxColumn2.HeaderText = "Poste"
        Me.PosteDataGridViewTextBoxColumn2.Name = "PosteDataGridViewTextBoxColumn2"
        Me.PosteDataGridViewTextBoxColumn2.Width = 155
        '
        'NDataGridViewTextBoxColumn
        '
        Me.NDataGridViewTextBoxColumn.DataPropertyName = "N°"
        Me.NDataGridViewTextBoxColumn.HeaderText = "N°"
        Me.NDataGridViewTextBoxColumn.Name = "NDataGridViewTextBoxColumn"
        Me.NDataGridViewTextBoxColumn.Visible = False
        '
        'centre_ListBox
        '
        Me.centre_ListBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.centre_ListBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.centre_ListBox.Cursor = System.Windows.Forms.Cursors.Hand
        Me.centre_ListBox.DataSource = Me.CentreBindingSource
        Me.centre_ListBox.DisplayMember = "c4"
        Me.centre_ListBox.FormattingEnabled = True
        Me.centre_ListBox.Location = New System.Drawing.Point(1, 296)
        Me.centre_ListBox.Name = "centre_ListBox"
        Me.centre_ListBox.Size = New System.Drawing.Size(289, 156)
        Me.centre_ListBox.TabIndex = 6
        Me.centre_ListBox.TabStop = False
        Me.centre_ListBox.ValueMember = "N_centre"
        '
        'CentreBindingSource
        '
        Me.CentreBindingSource.DataMember = "centre"
        Me.CentreBindingSource.DataSource = Me.ModelDataSet
        '
        'jury_ListBox
        '
        Me.jury_ListBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.jury_ListBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.jury_ListBox.DataSource = Me.liste_JuryBindingSource
        Me.jury_ListBox.DisplayMember = "nom_jury"
        Me.jury_ListBox.FormattingEnabled = True
        Me.jury_ListBox.Location = New System.Drawing.Point(296, 296)
        Me.jury_ListBox.Name = "jury_ListBox"
        Me.jury_ListBox.Size = New System.Drawing.Size(130, 156)
        Me.jury_ListBox.TabIndex = 8
        Me.jury_ListBox.TabStop = False
        Me.jury_ListBox.ValueMember = "nom_jury"
        '
        'epreuve_ListBox
        '
        Me.epreuve_ListBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.epreuve_ListBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.epreuve_ListBox.Cursor = System.Windows.Forms.Cursors.Hand
        Me.epreuve_ListBox.DataSource = Me.LanguesBindingSource
        Me.epreuve_ListBox.DisplayMember = "epreuve"
        Me.epreuve_ListBox.FormattingEnabled = True
        Me.epreuve_ListBox.Location = New System.Drawing.Point(631, 296)
        Me.epreuve_ListBox.Name = "epreuve_ListBox"
        Me.epreuve_ListBox.Size = New System.Drawing.Size(176, 156)
        Me.epreuve_ListBox.TabIndex = 12
        Me.epreuve_ListBox.ValueMember = "epreuve"
        '
        'LanguesBindingSource
        '
        Me.LanguesBindingSource.DataMember = "langues"
        Me.LanguesBindingSource.DataSource = Me.ModelDataSet
        '
        'entete_centres
        '
        Me.entete_centres.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.entete_centres.Location = New System.Drawing.Point(1, 272)
        Me.entete_centres.Name = "entete_centres"
        Me.entete_centres.Size = New System.Drawing.Size(289, 23)
        Me.entete_centres.TabIndex = 5
        Me.entete_centres.Text = "Centres"
        Me.entete_centres.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'entete_jurys
        '
        Me.entete_jurys.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.entete_jurys.Location = New System.Drawing.Point(296, 272)
        Me.entete_jurys.Name = "entete_jurys"
        Me.entete_jurys.Size = New System.Drawing.Size(130, 23)
        Me.entete_jurys.TabIndex = 7
        Me.entete_jurys.Text = "Jurys"
        Me.entete_jurys.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'entete_poste
        '
        Me.entete_poste.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.entete_poste.Location = New System.Drawing.Point(432, 272)
        Me.entete_poste.Name = "entete_poste"
        Me.entete_poste.Size = New System.Drawing.Size(193, 23)
        Me.entete_poste.TabIndex = 9
        Me.entete_poste.Text = "Postes"
        Me.entete_poste.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'entete_epreuves
        '
        Me.entete_epreuves.BackColor = System.Drawing.Color.Silver
        Me.entete_epreuves.Location = New System.Drawing.Point(631, 272)
        Me.entete_epreuves.Name = "entete_epreuves"
        Me.entete_epreuves.Size = New System.Drawing.Size(176, 23)
        Me.entete_epreuves.TabIndex = 11
        Me.entete_epreuves.Text = "Epreuves"
        Me.entete_epreuves.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'centre_ComboBox
        '
        Me.centre_ComboBox.Cursor = System.Windows.Forms.Cursors.Hand
        Me.centre_ComboBox.DataSource = Me.BindingSource_centre
        Me.centre_ComboBox.DisplayMember = "c4"
        Me.centre_ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.centre_ComboBox.FormattingEnabled = True
        Me.centre_ComboBox.Location = New System.Drawing.Point(452, 16)
        Me.centre_ComboBox.MaxDropDownItems = 4
        Me.centre_ComboBox.Name = "centre_ComboBox"
        Me.centre_ComboBox.Size = New System.Drawing.Size(228, 21)
        Me.centre_ComboBox.TabIndex = 3
        Me.centre_ComboBox.ValueMember = "N_centre"
        '
        'BindingSource_centre
        '
        Me.BindingSource_centre.DataMember = "centre"
        Me.BindingSource_centre.DataSource = Me.ModelDataSet
        '
        'centre_BindingSource
        '
        Me.centre_BindingSource.DataMember = "centre"
        Me.centre_BindingSource.DataSource = Me.ModelDataSet
        '
        'jury_ComboBox
        '
        Me.jury_ComboBox.Cursor = System.Windows.Forms.Cursors.Hand
        Me.jury_ComboBox.DataSource = Me.juryBindingSource
        Me.jury_ComboBox.DisplayMember = "nom_jury"
        Me.jury_ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.jury_ComboBox.FormattingEnabled = True
        Me.jury_ComboBox.Location = New System.Drawing.Point(719, 16)
        Me.jury_ComboBox.MaxDropDownItems = 4
        Me.jury_ComboBox.Name = "jury_ComboBox"
        Me.jury_ComboBox.Size = New System.Drawing.Size(87, 21)
        Me.jury_ComboBox.TabIndex = 5
        Me.jury_ComboBox.ValueMember = "nom_jury"
        '
        'nom_centre_Label
        '
        Me.nom_centre_Label.AutoSize = True
        Me.nom_centre_Label.Location = New System.Drawing.Point(401, 20)
        Me.nom_centre_Label.Name = "nom_centre_Label"
        Me.nom_centre_Label.Size = New System.Drawing.Size(54, 13)
        Me.nom_centre_Label.TabIndex = 2
        Me.nom_centre_Label.Text = "CENTRE:"
        '
        'jury_Label
        '
        Me.jury_Label.AutoSize = True
        Me.jury_Label.Location = New System.Drawing.Point(683, 20)
        Me.jury_Label.Name = "jury_Label"
        Me.jury_Label.Size = New System.Drawing.Size(38, 13)
        Me.jury_Label.TabIndex = 4
        Me.jury_Label.Text = "JURY:"
        '
        'TextBox_recherche_nom
        '
        Me.TextBox_recherche_nom.BackColor = System.Drawing.Color.White
        Me.TextBox_recherche_nom.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox_recherche_nom.ForeColor = System.Drawing.Color.Black
        Me.TextBox_recherche_nom.Location = New System.Drawing.Point(322, 20)
        Me.TextBox_recherche_nom.Name = "TextBox_recherche_nom"
        Me.TextBox_recherche_nom.Size = New System.Drawing.Size(75, 13)
        Me.TextBox_recherche_nom.TabIndex = 2
        Me.TextBox_recherche_nom.Visible = False
        '
        'ComboBox_recherche
        '
        Me.ComboBox_recherche.BackColor = System.Drawing.Color.White
        Me.ComboBox_recherche.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ComboBox_recherche.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_recherche.FormattingEnabled = True
        Me.ComboBox_recherche.Items.AddRange(New Object() {"Par matricule", "Par fonction", "Par lieu de servive", "Par prénom et nom", "Par poste/mat. enseig.", "Par grade", "Par corps", "Par localité", "Par contact"})
        Me.ComboBox_recherche.Location = New System.Drawing.Point(87, 17)
        Me.ComboBox_recherche.MaxDropDownItems = 4
        Me.ComboBox_recherche.Name = "ComboBox_recherche"
        Me.ComboBox_recherche.Size = New System.Drawing.Size(112, 21)
        Me.ComboBox_recherche.TabIndex = 0
        '
        'Label_fond
        '
        Me.Label_fond.BackColor = System.Drawing.Color.White
        Me.Label_fond.Location = New System.Drawing.Point(3, 12)
        Me.Label_fond.Name = "Label_fond"
        Me.Label_fond.Size = New System.Drawing.Size(325, 23)
        Me.Label_fond.TabIndex = 6
        '
        'Liste_enseignantsTableAdapter
        '
        Me.Liste_enseignantsTableAdapter.ClearBeforeFill = True
        '
        'EnseignantsTableAdapter
        '
        Me.EnseignantsTableAdapter.ClearBeforeFill = True
        '
        'PosteTableAdapter
        '
        Me.PosteTableAdapter.ClearBeforeFill = True
        '
        'JuryTableAdapter
        '
        Me.JuryTableAdapter.ClearBeforeFill = True
        '
        'LanguesTableAdapter
        '
        Me.LanguesTableAdapter.ClearBeforeFill = True
        '
        'BindingNavigator_commission
        '
        Me.BindingNavigator_commission.AddNewItem = Nothing
        Me.BindingNavigator_commission.CountItem = Me.BindingNavigatorCountItem
        Me.BindingNavigator_commission.DeleteItem = Nothing
        Me.BindingNavigator_commission.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BindingNavigator_commission.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.ToolStripLabel1, Me.bnt_base, Me.bnt_commission, Me.bnt_date, Me.bnt_poste, Me.toolStripSeparator1, Me.bnt_reinitialiser, Me.bnt_enr, Me.bnt_imprimer, Me.bnt_charger, Me.ToolStripSeparator3})
        Me.BindingNavigator_commission.Location = New System.Drawing.Point(0, 561)
        Me.BindingNavigator_commission.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.BindingNavigator_commission.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.BindingNavigator_commission.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.BindingNavigator_commission.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.BindingNavigator_commission.Name = "BindingNavigator_commission"
        Me.BindingNavigator_commission.PositionItem = Me.BindingNavigatorPositionItem
        Me.BindingNavigator_commission.Size = New System.Drawing.Size(809, 25)
        Me.BindingNavigator_commission.TabIndex = 15
        Me.BindingNavigator_commission.Text = "BindingNavigator_commission"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(42, 22)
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
        Me.BindingNavigatorPositionItem.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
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
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(31, 22)
        Me.ToolStripLabel1.Text = "Prêt"
        '
        'bnt_base
        '
        Me.bnt_base.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.bnt_base.Image = My.Resources.Resources.Database_Run
        Me.bnt_base.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.bnt_base.Name = "bnt_base"
        Me.bnt_base.Size = New System.Drawing.Size(23, 22)
        Me.bnt_base.Text = "Afficher/Fermer la base"
        '
        'bnt_commission
        '
        Me.bnt_commission.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.bnt_commission.Image = My.Resources.Resources.candidat
        Me.bnt_commission.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.bnt_commission.Name = "bnt_commission"
        Me.bnt_commission.Size = New System.Drawing.Size(23, 22)
        Me.bnt_commission.Text = "Afficher la commission du centre"
        '
        'bnt_date
        '
        Me.bnt_date.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.bnt_date.Image = My.Resources.Resources.Time
        Me.bnt_date.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.bnt_date.Name = "bnt_date"
        Me.bnt_date.Size = New System.Drawing.Size(23, 22)
        Me.bnt_date.Text = "Date convocation"
        '
        'bnt_poste
        '
        Me.bnt_poste.Image = My.Resources.Resources.notes_ecrites
        Me.bnt_poste.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.bnt_poste.Name = "bnt_poste"
        Me.bnt_poste.Size = New System.Drawing.Size(66, 22)
        Me.bnt_poste.Text = "Postes"
        '
        'toolStripSeparator1
        '
        Me.toolStripSeparator1.Name = "toolStripSeparator1"
        Me.toolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'bnt_reinitialiser
        '
        Me.bnt_reinitialiser.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.bnt_reinitialiser.Image = My.Resources.Resources.annuler_filtre
        Me.bnt_reinitialiser.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.bnt_reinitialiser.Name = "bnt_reinitialiser"
        Me.bnt_reinitialiser.Size = New System.Drawing.Size(23, 22)
        Me.bnt_reinitialiser.Text = "Réinitialiser le fichier"
        '
        'bnt_enr
        '
        Me.bnt_enr.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.bnt_enr.Enabled = False
        Me.bnt_enr.Image = CType(resources.GetObject("bnt_enr.Image"), System.Drawing.Image)
        Me.bnt_enr.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.bnt_enr.Name = "bnt_enr"
        Me.bnt_enr.Size = New System.Drawing.Size(23, 22)
        Me.bnt_enr.Text = "&Enregistrer"
        '
        'bnt_imprimer
        '
        Me.bnt_imprimer.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.bnt_imprimer.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ConvocationsIndivuduellesToolStripMenuItem, Me.ConvocationsToolStripMenuItem})
        Me.bnt_imprimer.Image = My.Resources.Resources.imprimer
        Me.bnt_imprimer.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.bnt_imprimer.Name = "bnt_imprimer"
        Me.bnt_imprimer.Size = New System.Drawing.Size(29, 22)
        Me.bnt_imprimer.Text = "&Imprimer"
        '
        'ConvocationsIndivuduellesToolStripMenuItem
        '
        Me.ConvocationsIndivuduellesToolStripMenuItem.Image = My.Resources.Resources.candidat
        Me.ConvocationsIndivuduellesToolStripMenuItem.Name = "ConvocationsIndivuduellesToolStripMenuItem"
        Me.ConvocationsIndivuduellesToolStripMenuItem.Size = New System.Drawing.Size(233, 22)
        Me.ConvocationsIndivuduellesToolStripMenuItem.Text = "Convocations indivuduelles"
        '
        'ConvocationsToolStripMenuItem
        '
        Me.ConvocationsToolStripMenuItem.Image = My.Resources.Resources.candidat
        Me.ConvocationsToolStripMenuItem.Name = "ConvocationsToolStripMenuItem"
        Me.ConvocationsToolStripMenuItem.Size = New System.Drawing.Size(233, 22)
        Me.ConvocationsToolStripMenuItem.Text = "Convocations"
        '
        'bnt_charger
        '
        Me.bnt_charger.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bnt_charger.Image = My.Resources.Resources.transfert
        Me.bnt_charger.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.bnt_charger.Name = "bnt_charger"
        Me.bnt_charger.Size = New System.Drawing.Size(71, 22)
        Me.bnt_charger.Text = "Charger"
        Me.bnt_charger.ToolTipText = "Charger"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 25)
        '
        'ContextMenuStrip_commission
        '
        Me.ContextMenuStrip_commission.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AjouterToolStripMenuItem, Me.SupprimerToolStripMenuItem, Me.CopierToolStripMenuItem, Me.EnregistrerToolStripMenuItem, Me.ToolStripSeparator2, Me.PostesToolStripMenuItem, Me.ImprimerToolStripMenuItem, Me.ChargerToolStripMenuItem})
        Me.ContextMenuStrip_commission.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip_commission.Size = New System.Drawing.Size(185, 164)
        '
        'AjouterToolStripMenuItem
        '
        Me.AjouterToolStripMenuItem.Image = My.Resources.Resources.ajouter
        Me.AjouterToolStripMenuItem.Name = "AjouterToolStripMenuItem"
        Me.AjouterToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.Insert
        Me.AjouterToolStripMenuItem.Size = New System.Drawing.Size(184, 22)
        Me.AjouterToolStripMenuItem.Text = "Ajouter"
        '
        'SupprimerToolStripMenuItem
        '
        Me.SupprimerToolStripMenuItem.Image = My.Resources.Resources.permissions
        Me.SupprimerToolStripMenuItem.Name = "SupprimerToolStripMenuItem"
        Me.SupprimerToolStripMenuItem.Size = New System.Drawing.Size(184, 22)
        Me.SupprimerToolStripMenuItem.Text = "Enlever"
        '
        'CopierToolStripMenuItem
        '
        Me.CopierToolStripMenuItem.Image = My.Resources.Resources.fichier
        Me.CopierToolStripMenuItem.Name = "CopierToolStripMenuItem"
        Me.CopierToolStripMenuItem.Size = New System.Drawing.Size(184, 22)
        Me.CopierToolStripMenuItem.Text = "Copier"
        '
        'EnregistrerToolStripMenuItem
        '
        Me.EnregistrerToolStripMenuItem.Image = My.Resources.Resources.enregistrer
        Me.EnregistrerToolStripMenuItem.Name = "EnregistrerToolStripMenuItem"
        Me.EnregistrerToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.E), System.Windows.Forms.Keys)
        Me.EnregistrerToolStripMenuItem.Size = New System.Drawing.Size(184, 22)
        Me.EnregistrerToolStripMenuItem.Text = "Enregistrer"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(181, 6)
        '
        'PostesToolStripMenuItem
        '
        Me.PostesToolStripMenuItem.Image = My.Resources.Resources.notes_ecrites
        Me.PostesToolStripMenuItem.Name = "PostesToolStripMenuItem"
        Me.PostesToolStripMenuItem.Size = New System.Drawing.Size(184, 22)
        Me.PostesToolStripMenuItem.Text = "Postes"
        '
        'ImprimerToolStripMenuItem
        '
        Me.ImprimerToolStripMenuItem.Image = My.Resources.Resources.imprimer
        Me.ImprimerToolStripMenuItem.Name = "ImprimerToolStripMenuItem"
        Me.ImprimerToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.P), System.Windows.Forms.Keys)
        Me.ImprimerToolStripMenuItem.Size = New System.Drawing.Size(184, 22)
        Me.ImprimerToolStripMenuItem.Text = "Imprimer"
        '
        'ChargerToolStripMenuItem
        '
        Me.ChargerToolStripMenuItem.Image = My.Resources.Resources.transfert
        Me.ChargerToolStripMenuItem.Name = "ChargerToolStripMenuItem"
        Me.ChargerToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)
        Me.ChargerToolStripMenuItem.Size = New System.Drawing.Size(184, 22)
        Me.ChargerToolStripMenuItem.Text = "Charger"
        '
        'ajout_enseignants_DataGridView
        '
        Me.ajout_enseignants_DataGridView.AllowUserToAddRows = False
        Me.ajout_enseignants_DataGridView.AllowUserToDeleteRows = False
        Me.ajout_enseignants_DataGridView.AutoGenerateColumns = False
        Me.ajout_enseignants_DataGridView.BackgroundColor = System.Drawing.Color.White
        Me.ajout_enseignants_DataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle15.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle15.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle15.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle15.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle15.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ajout_enseignants_DataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle15
        Me.ajout_enseignants_DataGridView.ColumnHeadersHeight = 35
        Me.ajout_enseignants_DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewImageColumn1, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn21, Me.matricule, Me.DataGridViewTextBoxColumn23, Me.mat_enseig, Me.DataGridViewTextBoxColumn25, Me.DataGridViewTextBoxColumn26, Me.DataGridViewTextBoxColumn24, Me.DataGridViewTextBoxColumn28, Me.DataGridViewTextBoxColumn29, Me.DataGridViewTextBoxColumn30, Me.centre, Me.jury, Me.DataGridViewTextBoxColumn27, Me.place, Me.matiere, Me.date_convocation, Me.poste})
        Me.ajout_enseignants_DataGridView.DataSource = Me.EnseignantsBindingSource
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle16.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle16.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle16.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle16.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle16.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ajout_enseignants_DataGridView.DefaultCellStyle = DataGridViewCellStyle16
        Me.ajout_enseignants_DataGridView.Location = New System.Drawing.Point(0, 452)
        Me.ajout_enseignants_DataGridView.Name = "ajout_enseignants_DataGridView"
        Me.ajout_enseignants_DataGridView.ReadOnly = True
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle17.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle17.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle17.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle17.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle17.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ajout_enseignants_DataGridView.RowHeadersDefaultCellStyle = DataGridViewCellStyle17
        Me.ajout_enseignants_DataGridView.RowTemplate.Height = 23
        Me.ajout_enseignants_DataGridView.Size = New System.Drawing.Size(809, 58)
        Me.ajout_enseignants_DataGridView.TabIndex = 121
        Me.ToolTip_commission.SetToolTip(Me.ajout_enseignants_DataGridView, "Double click pour ajouter ou enlever un membre de la commission")
        '
        'DataGridViewImageColumn1
        '
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle18.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle18.NullValue = Nothing
        Me.DataGridViewImageColumn1.DefaultCellStyle = DataGridViewCellStyle18
        Me.DataGridViewImageColumn1.HeaderText = ""
        Me.DataGridViewImageColumn1.Image = My.Resources.Resources.ajouter
        Me.DataGridViewImageColumn1.Name = "DataGridViewImageColumn1"
        Me.DataGridViewImageColumn1.ReadOnly = True
        Me.DataGridViewImageColumn1.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewImageColumn1.Visible = False
        Me.DataGridViewImageColumn1.Width = 20
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "prenom"
        DataGridViewCellStyle19.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DataGridViewTextBoxColumn17.DefaultCellStyle = DataGridViewCellStyle19
        Me.DataGridViewTextBoxColumn17.HeaderText = "Prénom(s)"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.ReadOnly = True
        Me.DataGridViewTextBoxColumn17.Width = 150
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "nom"
        DataGridViewCellStyle20.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DataGridViewTextBoxColumn18.DefaultCellStyle = DataGridViewCellStyle20
        Me.DataGridViewTextBoxColumn18.HeaderText = "Nom"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        Me.DataGridViewTextBoxColumn18.ReadOnly = True
        Me.DataGridViewTextBoxColumn18.Width = 80
        '
        'DataGridViewTextBoxColumn19
        '
        DataGridViewCellStyle21.Format = "d"
        DataGridViewCellStyle21.NullValue = Nothing
        Me.DataGridViewTextBoxColumn19.DefaultCellStyle = DataGridViewCellStyle21
        Me.DataGridViewTextBoxColumn19.HeaderText = "Né(e) le"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        Me.DataGridViewTextBoxColumn19.ReadOnly = True
        Me.DataGridViewTextBoxColumn19.Visible = False
        Me.DataGridViewTextBoxColumn19.Width = 70
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.HeaderText = "à"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        Me.DataGridViewTextBoxColumn20.ReadOnly = True
        Me.DataGridViewTextBoxColumn20.Visible = False
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.HeaderText = "Sexe"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        Me.DataGridViewTextBoxColumn21.ReadOnly = True
        Me.DataGridViewTextBoxColumn21.Visible = False
        Me.DataGridViewTextBoxColumn21.Width = 40
        '
        'matricule
        '
        Me.matricule.DataPropertyName = "matricule"
        Me.matricule.HeaderText = "Matricule"
        Me.matricule.Name = "matricule"
        Me.matricule.ReadOnly = True
        Me.matricule.Visible = False
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.DataPropertyName = "service"
        DataGridViewCellStyle22.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DataGridViewTextBoxColumn23.DefaultCellStyle = DataGridViewCellStyle22
        Me.DataGridViewTextBoxColumn23.HeaderText = "En service"
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        Me.DataGridViewTextBoxColumn23.ReadOnly = True
        Me.DataGridViewTextBoxColumn23.Width = 112
        '
        'mat_enseig
        '
        Me.mat_enseig.HeaderText = "mat_enseig"
        Me.mat_enseig.Name = "mat_enseig"
        Me.mat_enseig.ReadOnly = True
        Me.mat_enseig.Visible = False
        '
        'DataGridViewTextBoxColumn25
        '
        Me.DataGridViewTextBoxColumn25.DataPropertyName = "corps"
        Me.DataGridViewTextBoxColumn25.HeaderText = "Corps"
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        Me.DataGridViewTextBoxColumn25.ReadOnly = True
        Me.DataGridViewTextBoxColumn25.Width = 65
        '
        'DataGridViewTextBoxColumn26
        '
        Me.DataGridViewTextBoxColumn26.DataPropertyName = "grade"
        Me.DataGridViewTextBoxColumn26.HeaderText = "Grade"
        Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        Me.DataGridViewTextBoxColumn26.ReadOnly = True
        Me.DataGridViewTextBoxColumn26.Width = 50
        '
        'DataGridViewTextBoxColumn24
        '
        Me.DataGridViewTextBoxColumn24.DataPropertyName = "fonction"
        DataGridViewCellStyle23.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.DataGridViewTextBoxColumn24.DefaultCellStyle = DataGridViewCellStyle23
        Me.DataGridViewTextBoxColumn24.HeaderText = "Fonction"
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        Me.DataGridViewTextBoxColumn24.ReadOnly = True
        Me.DataGridViewTextBoxColumn24.Visible = False
        Me.DataGridViewTextBoxColumn24.Width = 120
        '
        'DataGridViewTextBoxColumn28
        '
        Me.DataGridViewTextBoxColumn28.HeaderText = "Diplome"
        Me.DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28"
        Me.DataGridViewTextBoxColumn28.ReadOnly = True
        Me.DataGridViewTextBoxColumn28.Visible = False
        Me.DataGridViewTextBoxColumn28.Width = 60
        '
        'DataGridViewTextBoxColumn29
        '
        Me.DataGridViewTextBoxColumn29.HeaderText = "Contact"
        Me.DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29"
        Me.DataGridViewTextBoxColumn29.ReadOnly = True
        Me.DataGridViewTextBoxColumn29.Visible = False
        '
        'DataGridViewTextBoxColumn30
        '
        Me.DataGridViewTextBoxColumn30.DataPropertyName = "mon_id"
        Me.DataGridViewTextBoxColumn30.HeaderText = "id"
        Me.DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30"
        Me.DataGridViewTextBoxColumn30.ReadOnly = True
        Me.DataGridViewTextBoxColumn30.Visible = False
        '
        'centre
        '
        Me.centre.DataPropertyName = "centre"
        Me.centre.HeaderText = "centre"
        Me.centre.Name = "centre"
        Me.centre.ReadOnly = True
        Me.centre.Visible = False
        '
        'jury
        '
        Me.jury.DataPropertyName = "jury"
        Me.jury.HeaderText = "Jury"
        Me.jury.Name = "jury"
        Me.jury.ReadOnly = True
        Me.jury.Width = 55
        '
        'DataGridViewTextBoxColumn27
        '
        Me.DataGridViewTextBoxColumn27.DataPropertyName = "poste"
        Me.DataGridViewTextBoxColumn27.HeaderText = "Poste"
        Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        Me.DataGridViewTextBoxColumn27.ReadOnly = True
        Me.DataGridViewTextBoxColumn27.Width = 105
        '
        'place
        '
        Me.place.DataPropertyName = "place"
        Me.place.HeaderText = "place"
        Me.place.Name = "place"
        Me.place.ReadOnly = True
        Me.place.Visible = False
        '
        'matiere
        '
        Me.matiere.DataPropertyName = "matiere"
        Me.matiere.HeaderText = "Epreuve"
        Me.matiere.Name = "matiere"
        Me.matiere.ReadOnly = True
        Me.matiere.Width = 80
        '
        'date_convocation
        '
        Me.date_convocation.DataPropertyName = "date_convocation"
        DataGridViewCellStyle24.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.date_convocation.DefaultCellStyle = DataGridViewCellStyle24
        Me.date_convocation.HeaderText = "Convoqué le"
        Me.date_convocation.Name = "date_convocation"
        Me.date_convocation.ReadOnly = True
        Me.date_convocation.Width = 70
        '
        'poste
        '
        Me.poste.DataPropertyName = "mon_id"
        Me.poste.HeaderText = "mon_id"
        Me.poste.Name = "poste"
        Me.poste.ReadOnly = True
        Me.poste.Visible = False
        '
        'EnseignantsBindingSource
        '
        Me.EnseignantsBindingSource.DataMember = "liste_enseignants_enseignants"
        Me.EnseignantsBindingSource.DataSource = Me.ListeenseignantsBindingSource
        '
        'valider_date
        '
        Me.valider_date.Cursor = System.Windows.Forms.Cursors.Hand
        Me.valider_date.Image = My.Resources.Resources.notes_orales
        Me.valider_date.Location = New System.Drawing.Point(218, 16)
        Me.valider_date.Name = "valider_date"
        Me.valider_date.Size = New System.Drawing.Size(20, 20)
        Me.valider_date.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.valider_date.TabIndex = 33
        Me.valider_date.TabStop = False
        Me.ToolTip_commission.SetToolTip(Me.valider_date, "Valider la date")
        '
        'CentreTableAdapter
        '
        Me.CentreTableAdapter.ClearBeforeFill = True
        '
        'poste_ListBox
        '
        Me.poste_ListBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.poste_ListBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.poste_ListBox.Cursor = System.Windows.Forms.Cursors.Hand
        Me.poste_ListBox.DataSource = Me.PosteBindingSource
        Me.poste_ListBox.DisplayMember = "poste"
        Me.poste_ListBox.FormattingEnabled = True
        Me.poste_ListBox.Location = New System.Drawing.Point(432, 296)
        Me.poste_ListBox.Name = "poste_ListBox"
        Me.poste_ListBox.Size = New System.Drawing.Size(193, 156)
        Me.poste_ListBox.TabIndex = 110
        Me.poste_ListBox.TabStop = False
        Me.poste_ListBox.ValueMember = "N°"
        '
        'OleDbCommand_commission
        '
        Me.OleDbCommand_commission.Connection = Me.OleDbConnection_commission
        Me.OleDbCommand_commission.UpdatedRowSource = System.Data.UpdateRowSource.OutputParameters
        '
        'DataGridView_afficher_commission
        '
        Me.DataGridView_afficher_commission.AllowUserToAddRows = False
        Me.DataGridView_afficher_commission.AllowUserToDeleteRows = False
        Me.DataGridView_afficher_commission.AutoGenerateColumns = False
        Me.DataGridView_afficher_commission.BackgroundColor = System.Drawing.Color.White
        Me.DataGridView_afficher_commission.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle25.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle25.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle25.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle25.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle25.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle25.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView_afficher_commission.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle25
        Me.DataGridView_afficher_commission.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.Column3})
        Me.DataGridView_afficher_commission.DataSource = Me.afficher_commission_BindingSource
        DataGridViewCellStyle26.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle26.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle26.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle26.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle26.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle26.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView_afficher_commission.DefaultCellStyle = DataGridViewCellStyle26
        Me.DataGridView_afficher_commission.Location = New System.Drawing.Point(0, 0)
        Me.DataGridView_afficher_commission.Name = "DataGridView_afficher_commission"
        Me.DataGridView_afficher_commission.ReadOnly = True
        DataGridViewCellStyle27.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle27.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle27.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle27.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle27.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle27.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView_afficher_commission.RowHeadersDefaultCellStyle = DataGridViewCellStyle27
        Me.DataGridView_afficher_commission.RowTemplate.Height = 23
        Me.DataGridView_afficher_commission.Size = New System.Drawing.Size(808, 269)
        Me.DataGridView_afficher_commission.TabIndex = 114
        Me.DataGridView_afficher_commission.Visible = False
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "prenom"
        DataGridViewCellStyle28.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DataGridViewTextBoxColumn3.DefaultCellStyle = DataGridViewCellStyle28
        Me.DataGridViewTextBoxColumn3.HeaderText = "Prénom(s)"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Width = 150
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "nom"
        DataGridViewCellStyle29.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DataGridViewTextBoxColumn4.DefaultCellStyle = DataGridViewCellStyle29
        Me.DataGridViewTextBoxColumn4.HeaderText = "Nom"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Width = 70
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "fonction"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Fonction"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Width = 125
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "grade"
        Me.DataGridViewTextBoxColumn7.HeaderText = "Grade"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        Me.DataGridViewTextBoxColumn7.Width = 80
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "service"
        DataGridViewCellStyle30.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DataGridViewTextBoxColumn8.DefaultCellStyle = DataGridViewCellStyle30
        Me.DataGridViewTextBoxColumn8.HeaderText = "En service"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        Me.DataGridViewTextBoxColumn8.Width = 130
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "centre"
        Me.DataGridViewTextBoxColumn9.HeaderText = "centre"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        Me.DataGridViewTextBoxColumn9.Visible = False
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "jury"
        Me.DataGridViewTextBoxColumn10.HeaderText = "Jury"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        Me.DataGridViewTextBoxColumn10.Width = 60
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "matiere"
        Me.DataGridViewTextBoxColumn11.HeaderText = "Mat. Enseig."
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        Me.DataGridViewTextBoxColumn11.Visible = False
        Me.DataGridViewTextBoxColumn11.Width = 140
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "poste"
        DataGridViewCellStyle31.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.DataGridViewTextBoxColumn12.DefaultCellStyle = DataGridViewCellStyle31
        Me.DataGridViewTextBoxColumn12.HeaderText = "Poste"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.ReadOnly = True
        Me.DataGridViewTextBoxColumn12.Width = 110
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "place"
        Me.DataGridViewTextBoxColumn13.HeaderText = "place"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.ReadOnly = True
        Me.DataGridViewTextBoxColumn13.Visible = False
        Me.DataGridViewTextBoxColumn13.Width = 50
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "mon_id"
        Me.DataGridViewTextBoxColumn14.HeaderText = "mon_id"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.ReadOnly = True
        Me.DataGridViewTextBoxColumn14.Visible = False
        '
        'Column3
        '
        Me.Column3.HeaderText = "x"
        Me.Column3.Image = My.Resources.Resources.permissions
        Me.Column3.Name = "Column3"
        Me.Column3.ReadOnly = True
        Me.Column3.ToolTipText = "Enlever"
        Me.Column3.Width = 20
        '
        'afficher_commission_BindingSource
        '
        Me.afficher_commission_BindingSource.DataMember = "enseignants"
        Me.afficher_commission_BindingSource.DataSource = Me.ModelDataSet
        '
        'Label_date_convocation
        '
        Me.Label_date_convocation.BackColor = System.Drawing.Color.White
        Me.Label_date_convocation.Location = New System.Drawing.Point(806, 485)
        Me.Label_date_convocation.Name = "Label_date_convocation"
        Me.Label_date_convocation.Size = New System.Drawing.Size(0, 19)
        Me.Label_date_convocation.TabIndex = 115
        Me.Label_date_convocation.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_date_enseignant
        '
        Me.Label_date_enseignant.Location = New System.Drawing.Point(282, 126)
        Me.Label_date_enseignant.Name = "Label_date_enseignant"
        Me.Label_date_enseignant.Size = New System.Drawing.Size(0, 13)
        Me.Label_date_enseignant.TabIndex = 116
        Me.Label_date_enseignant.Text = "Label_date_enseignant"
        '
        'n_ordre
        '
        Me.n_ordre.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ListeenseignantsBindingSource, "N_ordre", True))
        Me.n_ordre.Location = New System.Drawing.Point(297, 126)
        Me.n_ordre.Name = "n_ordre"
        Me.n_ordre.Size = New System.Drawing.Size(0, 13)
        Me.n_ordre.TabIndex = 117
        Me.n_ordre.Text = "n_ordre"
        '
        'Panel_poste
        '
        Me.Panel_poste.Controls.Add(Me.BindingNavigator_poste)
        Me.Panel_poste.Controls.Add(Me.PosteDataGridView)
        Me.Panel_poste.Location = New System.Drawing.Point(584, 452)
        Me.Panel_poste.Name = "Panel_poste"
        Me.Panel_poste.Size = New System.Drawing.Size(225, 135)
        Me.Panel_poste.TabIndex = 119
        Me.Panel_poste.Visible = False
        '
        'Panel_recherches
        '
        Me.Panel_recherches.Controls.Add(Me.ComboBox_recherche)
        Me.Panel_recherches.Controls.Add(Me.Label1)
        Me.Panel_recherches.Controls.Add(Me.centre_ComboBox)
        Me.Panel_recherches.Controls.Add(Me.TextBox_recherche_nom)
        Me.Panel_recherches.Controls.Add(Me.jury_ComboBox)
        Me.Panel_recherches.Controls.Add(Me.jury_Label)
        Me.Panel_recherches.Controls.Add(Me.TextBox_recherche_prenom)
        Me.Panel_recherches.Controls.Add(Me.nom_centre_Label)
        Me.Panel_recherches.Controls.Add(Me.Label_fond)
        Me.Panel_recherches.Location = New System.Drawing.Point(1, 510)
        Me.Panel_recherches.Name = "Panel_recherches"
        Me.Panel_recherches.Size = New System.Drawing.Size(807, 50)
        Me.Panel_recherches.TabIndex = 120
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(3, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(85, 13)
        Me.Label1.TabIndex = 32
        Me.Label1.Text = "RECHERCHER:"
        '
        'ma_date_convocation
        '
        Me.ma_date_convocation.Location = New System.Drawing.Point(126, 16)
        Me.ma_date_convocation.Name = "ma_date_convocation"
        Me.ma_date_convocation.Size = New System.Drawing.Size(86, 20)
        Me.ma_date_convocation.TabIndex = 31
        Me.ma_date_convocation.TabStop = False
        '
        'date_Panel
        '
        Me.date_Panel.Controls.Add(Me.valider_date)
        Me.date_Panel.Controls.Add(Me.Label2)
        Me.date_Panel.Controls.Add(Me.ma_date_convocation)
        Me.date_Panel.Location = New System.Drawing.Point(1, 510)
        Me.date_Panel.Name = "date_Panel"
        Me.date_Panel.Size = New System.Drawing.Size(395, 50)
        Me.date_Panel.TabIndex = 122
        Me.date_Panel.Visible = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(3, 19)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(123, 13)
        Me.Label2.TabIndex = 32
        Me.Label2.Text = "DATE CONVOCATION::"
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
        'liste_JuryBindingSource
        '
        Me.liste_JuryBindingSource.DataMember = "jury"
        Me.liste_JuryBindingSource.DataSource = Me.ModelDataSet
        '
        'juryBindingSource
        '
        Me.juryBindingSource.DataMember = "jury"
        Me.juryBindingSource.DataSource = Me.ModelDataSet
        '
        'F_commissions
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(809, 586)
        Me.ContextMenuStrip = Me.ContextMenuStrip_commission
        Me.Controls.Add(Me.date_Panel)
        Me.Controls.Add(Me.Panel_poste)
        Me.Controls.Add(Me.Panel_recherches)
        Me.Controls.Add(Me.n_ordre)
        Me.Controls.Add(Me.Label_date_enseignant)
        Me.Controls.Add(Me.DataGridView_afficher_commission)
        Me.Controls.Add(Me.Label_date_convocation)
        Me.Controls.Add(Me.entete_centres)
        Me.Controls.Add(Me.poste_ListBox)
        Me.Controls.Add(Me.BindingNavigator_commission)
        Me.Controls.Add(Me.entete_poste)
        Me.Controls.Add(Me.entete_epreuves)
        Me.Controls.Add(Me.entete_jurys)
        Me.Controls.Add(Me.Base_enseignantsDataGridView)
        Me.Controls.Add(Me.epreuve_ListBox)
        Me.Controls.Add(Me.jury_ListBox)
        Me.Controls.Add(Me.centre_ListBox)
        Me.Controls.Add(Me.ajout_enseignants_DataGridView)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "F_commissions"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "COMMISSIONS"
        Me.TopMost = True
        CType(Me.Base_enseignantsDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ListeenseignantsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ModelDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingNavigator_poste, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingNavigator_poste.ResumeLayout(False)
        Me.BindingNavigator_poste.PerformLayout()
        CType(Me.PosteBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PosteDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CentreBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LanguesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource_centre, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.centre_BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingNavigator_commission, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingNavigator_commission.ResumeLayout(False)
        Me.BindingNavigator_commission.PerformLayout()
        Me.ContextMenuStrip_commission.ResumeLayout(False)
        CType(Me.ajout_enseignants_DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EnseignantsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.valider_date, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView_afficher_commission, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.afficher_commission_BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_poste.ResumeLayout(False)
        Me.Panel_recherches.ResumeLayout(False)
        Me.Panel_recherches.PerformLayout()
        Me.date_Panel.ResumeLayout(False)
        Me.date_Panel.PerformLayout()
        CType(Me.LogutilisateurBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.liste_JuryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.juryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
