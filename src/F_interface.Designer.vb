Partial Class F_interface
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(F_interface))
        Me.R_iaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ModelDataSet = New Zalsatec.Net.modelDataSet()
        Me.R_idenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.R_centreBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MessagesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CentreBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CentreTableAdapter = New Zalsatec.Net.modelDataSetTableAdapters.centreTableAdapter()
        Me.NblienceBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.NblienceTableAdapter = New Zalsatec.Net.modelDataSetTableAdapters.nblienceTableAdapter()
        Me.MessagesTableAdapter = New Zalsatec.Net.modelDataSetTableAdapters.messagesTableAdapter()
        Me.R_iaTableAdapter = New Zalsatec.Net.modelDataSetTableAdapters.r_iaTableAdapter()
        Me.R_idenTableAdapter = New Zalsatec.Net.modelDataSetTableAdapters.r_idenTableAdapter()
        Me.R_centreTableAdapter = New Zalsatec.Net.modelDataSetTableAdapters.r_centreTableAdapter()
        Me.grille_menu = New System.Windows.Forms.TableLayoutPanel()
        Me.etape_ContextMenuStrip = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.e1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.e2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.e3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.e4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.e5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.e6 = New System.Windows.Forms.ToolStripMenuItem()
        Me.e7 = New System.Windows.Forms.ToolStripMenuItem()
        Me.e8 = New System.Windows.Forms.ToolStripMenuItem()
        Me.e9 = New System.Windows.Forms.ToolStripMenuItem()
        Me.e10 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Panel_verrou = New System.Windows.Forms.Panel()
        Me.bnt_demarrer = New System.Windows.Forms.Label()
        Me.txt_verrou = New System.Windows.Forms.TextBox()
        Me.iden_ComboBox = New System.Windows.Forms.ComboBox()
        Me.Panel_centre = New System.Windows.Forms.Panel()
        Me.m_rechercher_centre = New System.Windows.Forms.Label()
        Me.m_liste_etablissement = New System.Windows.Forms.Label()
        Me.m_explorateur_centre = New System.Windows.Forms.Label()
        Me.m_liste_centres = New System.Windows.Forms.Label()
        Me.t_centre = New System.Windows.Forms.Label()
        Me.Panel_resultats = New System.Windows.Forms.Panel()
        Me.m_fichier_ecart = New System.Windows.Forms.Label()
        Me.m_fichier_moyenne = New System.Windows.Forms.Label()
        Me.m_fichier_stat = New System.Windows.Forms.Label()
        Me.m_instance_diplomes = New System.Windows.Forms.Label()
        Me.m_statistiques = New System.Windows.Forms.Label()
        Me.m_orienter = New System.Windows.Forms.Label()
        Me.m_diplomes = New System.Windows.Forms.Label()
        Me.m_publier = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Panel_parametres = New System.Windows.Forms.Panel()
        Me.etat_Panel = New System.Windows.Forms.Panel()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.x_id_user = New System.Windows.Forms.ComboBox()
        Me.UtilisateurBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.bnt_valider = New System.Windows.Forms.PictureBox()
        Me.fermer_etat = New System.Windows.Forms.PictureBox()
        Me.etat_ComboBox = New System.Windows.Forms.ComboBox()
        Me.code_label = New System.Windows.Forms.Label()
        Me.txt_deverrou = New System.Windows.Forms.TextBox()
        Me.m_deverrouiller = New System.Windows.Forms.Label()
        Me.m_user = New System.Windows.Forms.Label()
        Me.m_annee = New System.Windows.Forms.Label()
        Me.m_aides = New System.Windows.Forms.Label()
        Me.m_a_propos = New System.Windows.Forms.Label()
        Me.m_parametre_examen = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.m_administrer = New System.Windows.Forms.Label()
        Me.Panel_candidats = New System.Windows.Forms.Panel()
        Me._couleur = New System.Windows.Forms.Label()
        Me.centre = New System.Windows.Forms.TextBox()
        Me.m_rechercher_candidat = New System.Windows.Forms.Label()
        Me.x_centre = New System.Windows.Forms.TextBox()
        Me.iden = New System.Windows.Forms.TextBox()
        Me.ia = New System.Windows.Forms.TextBox()
        Me.xn_centre = New System.Windows.Forms.TextBox()
        Me.etape_exemenTextBox = New System.Windows.Forms.Label()
        Me.EtapeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.choix_n_centre = New System.Windows.Forms.Label()
        Me.m_trouver_doublon = New System.Windows.Forms.Label()
        Me.m_candidats = New System.Windows.Forms.Label()
        Me.t_candidats = New System.Windows.Forms.Label()
        Me.Panel_outils = New System.Windows.Forms.Panel()
        Me.m_restaurer = New System.Windows.Forms.Label()
        Me.m_imprimer = New System.Windows.Forms.Label()
        Me.m_activation = New System.Windows.Forms.Label()
        Me.m_monitoring = New System.Windows.Forms.Label()
        Me.m_mise_jour = New System.Windows.Forms.Label()
        Me.m_sauvegarder = New System.Windows.Forms.Label()
        Me.m_izi = New System.Windows.Forms.Label()
        Me.m_transfert = New System.Windows.Forms.Label()
        Me.Label_candidats = New System.Windows.Forms.Label()
        Me.Panel_sortie = New System.Windows.Forms.Panel()
        Me.panel_changer = New System.Windows.Forms.Panel()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me._annee = New System.Windows.Forms.ComboBox()
        Me._liste_examen = New System.Windows.Forms.ComboBox()
        Me.ExamenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.bnt_valider_changer = New System.Windows.Forms.PictureBox()
        Me.bnt_annuler_changer = New System.Windows.Forms.PictureBox()
        Me.m_changer = New System.Windows.Forms.Label()
        Me.n_centre = New System.Windows.Forms.Label()
        Me.m_mes_messages = New System.Windows.Forms.Label()
        Me.m_quitter = New System.Windows.Forms.Label()
        Me.m_changer_examen = New System.Windows.Forms.Label()
        Me.t_sortie = New System.Windows.Forms.Label()
        Me.Panel_notes = New System.Windows.Forms.Panel()
        Me.Detail_notesDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn22 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn23 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn24 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn25 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn26 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn27 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn28 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn29 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn30 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn31 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn32 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Detail_notesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.m_detail_notes = New System.Windows.Forms.Label()
        Me.m_creer_correction = New System.Windows.Forms.Label()
        Me.m_creer_inscrit = New System.Windows.Forms.Label()
        Me.m_imprime_spéciaux = New System.Windows.Forms.Label()
        Me.m_notes_ecrites = New System.Windows.Forms.Label()
        Me.m_notes_orales = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Panel_preparation = New System.Windows.Forms.Panel()
        Me.m_contacts = New System.Windows.Forms.Label()
        Me.m_personnel = New System.Windows.Forms.Label()
        Me.m_base_etab = New System.Windows.Forms.Label()
        Me.m_commissions = New System.Windows.Forms.Label()
        Me.m_base_etablissement = New System.Windows.Forms.Label()
        Me.t_preparation = New System.Windows.Forms.Label()
        Me.etat_user = New System.Windows.Forms.Label()
        Me.Label_ia_iden = New System.Windows.Forms.Label()
        Me.Label_centre = New System.Windows.Forms.Label()
        Me.Label_etat = New System.Windows.Forms.Label()
        Me.centre_ComboBox = New System.Windows.Forms.ComboBox()
        Me.ia_ComboBox = New System.Windows.Forms.ComboBox()
        Me.AnneeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.envoi_Panel = New System.Windows.Forms.Panel()
        Me.id_destinataire = New System.Windows.Forms.ComboBox()
        Me.bnt_envoi = New System.Windows.Forms.Button()
        Me.Label_ecrire = New System.Windows.Forms.Label()
        Me.message_fermer = New System.Windows.Forms.PictureBox()
        Me.txt_message = New System.Windows.Forms.RichTextBox()
        Me.Timer_afficher = New System.Windows.Forms.Timer(Me.components)
        Me.OpenFileDialog_choix = New System.Windows.Forms.OpenFileDialog()
        Me.UtilisateurTableAdapter = New Zalsatec.Net.modelDataSetTableAdapters.utilisateurTableAdapter()
        Me.n_centreLabel = New System.Windows.Forms.Label()
        Me.Label_notification = New System.Windows.Forms.Label()
        Me.Detail_notesTableAdapter = New Zalsatec.Net.modelDataSetTableAdapters.detail_notesTableAdapter()
        Me.interface_ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.LogutilisateurBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Log_utilisateurTableAdapter = New Zalsatec.Net.modelDataSetTableAdapters.log_utilisateurTableAdapter()
        Me.AnneeTableAdapter = New Zalsatec.Net.modelDataSetTableAdapters.anneeTableAdapter()
        Me.EtapeTableAdapter = New Zalsatec.Net.modelDataSetTableAdapters.etapeTableAdapter()
        Me.ExamenTableAdapter = New Zalsatec.Net.modelDataSetTableAdapters.examenTableAdapter()
        Me.image_log = New System.Windows.Forms.PictureBox()
        Me.barre = New System.Windows.Forms.ToolStrip()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.x_aller = New System.Windows.Forms.ToolStripComboBox()
        Me.x_an = New System.Windows.Forms.ToolStripComboBox()
        Me.etat_barre = New System.Windows.Forms.ToolStripLabel()
        Me.x_ProgressBar = New System.Windows.Forms.ToolStripProgressBar()
        Me.candidat_OleDbConnection = New System.Data.OleDb.OleDbConnection()
        Me.candidat_OleDbCommand = New System.Data.OleDb.OleDbCommand()
        CType(Me.R_iaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ModelDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.R_idenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.R_centreBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MessagesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CentreBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NblienceBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grille_menu.SuspendLayout()
        Me.etape_ContextMenuStrip.SuspendLayout()
        Me.Panel_verrou.SuspendLayout()
        Me.Panel_centre.SuspendLayout()
        Me.Panel_resultats.SuspendLayout()
        Me.Panel_parametres.SuspendLayout()
        Me.etat_Panel.SuspendLayout()
        CType(Me.UtilisateurBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bnt_valider, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fermer_etat, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_candidats.SuspendLayout()
        CType(Me.EtapeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_outils.SuspendLayout()
        Me.Panel_sortie.SuspendLayout()
        Me.panel_changer.SuspendLayout()
        CType(Me.ExamenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bnt_valider_changer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bnt_annuler_changer, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_notes.SuspendLayout()
        CType(Me.Detail_notesDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Detail_notesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_preparation.SuspendLayout()
        CType(Me.AnneeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.envoi_Panel.SuspendLayout()
        CType(Me.message_fermer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LogutilisateurBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.image_log, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.barre.SuspendLayout()
        Me.SuspendLayout()
        '
        'R_iaBindingSource
        '
        Me.R_iaBindingSource.DataMember = "r_ia"
        Me.R_iaBindingSource.DataSource = Me.ModelDataSet
        '
        'ModelDataSet
        '
        Me.ModelDataSet.DataSetName = "modelDataSet"
        Me.ModelDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'R_idenBindingSource
        '
        Me.R_idenBindingSource.DataMember = "r_ia_r_iden"
        Me.R_idenBindingSource.DataSource = Me.R_iaBindingSource
        '
        'R_centreBindingSource
        '
        Me.R_centreBindingSource.DataMember = "r_iden_r_centre"
        Me.R_centreBindingSource.DataSource = Me.R_idenBindingSource
        '
        'MessagesBindingSource
        '
        Me.MessagesBindingSource.DataMember = "messages"
        Me.MessagesBindingSource.DataSource = Me.ModelDataSet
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
        'NblienceBindingSource
        '
        Me.NblienceBindingSource.DataMember = "nblience"
        Me.NblienceBindingSource.DataSource = Me.ModelDataSet
        '
        'NblienceTableAdapter
        '
        Me.NblienceTableAdapter.ClearBeforeFill = True
        '
        'MessagesTableAdapter
        '
        Me.MessagesTableAdapter.ClearBeforeFill = True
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
        'grille_menu
        '
        Me.grille_menu.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.grille_menu.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.grille_menu.BackColor = System.Drawing.Color.Transparent
        Me.grille_menu.ColumnCount = 4
        Me.grille_menu.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.grille_menu.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.grille_menu.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.grille_menu.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.grille_menu.ContextMenuStrip = Me.etape_ContextMenuStrip
        Me.grille_menu.Controls.Add(Me.Panel_verrou, 0, 0)
        Me.grille_menu.Controls.Add(Me.iden_ComboBox, 2, 0)
        Me.grille_menu.Controls.Add(Me.Panel_centre, 0, 1)
        Me.grille_menu.Controls.Add(Me.Panel_resultats, 3, 1)
        Me.grille_menu.Controls.Add(Me.Panel_parametres, 0, 2)
        Me.grille_menu.Controls.Add(Me.Panel_candidats, 1, 1)
        Me.grille_menu.Controls.Add(Me.Panel_outils, 1, 2)
        Me.grille_menu.Controls.Add(Me.Panel_sortie, 3, 2)
        Me.grille_menu.Controls.Add(Me.Panel_notes, 2, 1)
        Me.grille_menu.Controls.Add(Me.Panel_preparation, 2, 2)
        Me.grille_menu.Controls.Add(Me.etat_user, 0, 3)
        Me.grille_menu.Controls.Add(Me.Label_ia_iden, 1, 3)
        Me.grille_menu.Controls.Add(Me.Label_centre, 2, 3)
        Me.grille_menu.Controls.Add(Me.Label_etat, 3, 3)
        Me.grille_menu.Controls.Add(Me.centre_ComboBox, 3, 0)
        Me.grille_menu.Controls.Add(Me.ia_ComboBox, 1, 0)
        Me.grille_menu.Cursor = System.Windows.Forms.Cursors.Hand
        Me.grille_menu.Location = New System.Drawing.Point(5, 5)
        Me.grille_menu.Name = "grille_menu"
        Me.grille_menu.RowCount = 4
        Me.grille_menu.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.grille_menu.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 48.42152!))
        Me.grille_menu.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 48.42152!))
        Me.grille_menu.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 3.15696!))
        Me.grille_menu.Size = New System.Drawing.Size(815, 633)
        Me.grille_menu.TabIndex = 2
        '
        'etape_ContextMenuStrip
        '
        Me.etape_ContextMenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.e1, Me.e2, Me.e3, Me.e4, Me.e5, Me.e6, Me.e7, Me.e8, Me.e9, Me.e10})
        Me.etape_ContextMenuStrip.Name = "etape_ContextMenuStrip"
        Me.etape_ContextMenuStrip.Size = New System.Drawing.Size(196, 224)
        '
        'e1
        '
        Me.e1.BackColor = System.Drawing.Color.White
        Me.e1.Image = My.Resources.Resources.notes
        Me.e1.Name = "e1"
        Me.e1.Size = New System.Drawing.Size(195, 22)
        Me.e1.Text = "Saisie                      "
        '
        'e2
        '
        Me.e2.BackColor = System.Drawing.Color.White
        Me.e2.Image = My.Resources.Resources.go
        Me.e2.Name = "e2"
        Me.e2.Size = New System.Drawing.Size(195, 22)
        Me.e2.Text = "Créer les n° tables"
        '
        'e3
        '
        Me.e3.Image = My.Resources.Resources.salaires
        Me.e3.Name = "e3"
        Me.e3.Size = New System.Drawing.Size(195, 22)
        Me.e3.Text = "Exploiter les PV"
        '
        'e4
        '
        Me.e4.BackColor = System.Drawing.Color.White
        Me.e4.Image = My.Resources.Resources.notes_ecrites
        Me.e4.Name = "e4"
        Me.e4.Size = New System.Drawing.Size(195, 22)
        Me.e4.Text = "Saisie notes orales"
        '
        'e5
        '
        Me.e5.BackColor = System.Drawing.Color.White
        Me.e5.Image = My.Resources.Resources.go
        Me.e5.Name = "e5"
        Me.e5.Size = New System.Drawing.Size(195, 22)
        Me.e5.Text = "Créer n° corrections"
        '
        'e6
        '
        Me.e6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.e6.Image = My.Resources.Resources.notes_orales
        Me.e6.Name = "e6"
        Me.e6.Size = New System.Drawing.Size(195, 22)
        Me.e6.Text = "Saisie notes écrites"
        '
        'e7
        '
        Me.e7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.e7.Image = My.Resources.Resources.diplomes
        Me.e7.Name = "e7"
        Me.e7.Size = New System.Drawing.Size(195, 22)
        Me.e7.Text = "Publier les résultats"
        '
        'e8
        '
        Me.e8.Image = My.Resources.Resources.valider_model
        Me.e8.Name = "e8"
        Me.e8.Size = New System.Drawing.Size(195, 22)
        Me.e8.Text = "Régularisations"
        '
        'e9
        '
        Me.e9.Image = My.Resources.Resources.detail_centres
        Me.e9.Name = "e9"
        Me.e9.Size = New System.Drawing.Size(195, 22)
        Me.e9.Text = "Orienter les admis"
        '
        'e10
        '
        Me.e10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.e10.Image = My.Resources.Resources.donnees
        Me.e10.Name = "e10"
        Me.e10.Size = New System.Drawing.Size(195, 22)
        Me.e10.Text = "Archiver"
        '
        'Panel_verrou
        '
        Me.Panel_verrou.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Panel_verrou.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel_verrou.Controls.Add(Me.bnt_demarrer)
        Me.Panel_verrou.Controls.Add(Me.txt_verrou)
        Me.Panel_verrou.Location = New System.Drawing.Point(3, 3)
        Me.Panel_verrou.Name = "Panel_verrou"
        Me.Panel_verrou.Size = New System.Drawing.Size(197, 19)
        Me.Panel_verrou.TabIndex = 34
        '
        'bnt_demarrer
        '
        Me.bnt_demarrer.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.bnt_demarrer.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bnt_demarrer.Font = New System.Drawing.Font("Haettenschweiler", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bnt_demarrer.ForeColor = System.Drawing.Color.Blue
        Me.bnt_demarrer.Location = New System.Drawing.Point(-3, -2)
        Me.bnt_demarrer.Name = "bnt_demarrer"
        Me.bnt_demarrer.Size = New System.Drawing.Size(87, 21)
        Me.bnt_demarrer.TabIndex = 3
        Me.bnt_demarrer.Text = "DEMARRER"
        Me.interface_ToolTip.SetToolTip(Me.bnt_demarrer, "Cliquer et taper le mot de passe")
        '
        'txt_verrou
        '
        Me.txt_verrou.BackColor = System.Drawing.Color.Yellow
        Me.txt_verrou.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_verrou.ForeColor = System.Drawing.Color.Blue
        Me.txt_verrou.Location = New System.Drawing.Point(81, 1)
        Me.txt_verrou.Multiline = True
        Me.txt_verrou.Name = "txt_verrou"
        Me.txt_verrou.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txt_verrou.Size = New System.Drawing.Size(0, 14)
        Me.txt_verrou.TabIndex = 32
        Me.txt_verrou.Text = "****"
        Me.txt_verrou.Visible = False
        '
        'iden_ComboBox
        '
        Me.iden_ComboBox.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.iden_ComboBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.iden_ComboBox.Cursor = System.Windows.Forms.Cursors.Hand
        Me.iden_ComboBox.DataSource = Me.R_idenBindingSource
        Me.iden_ComboBox.DisplayMember = "c2"
        Me.iden_ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.iden_ComboBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.iden_ComboBox.ForeColor = System.Drawing.Color.Black
        Me.iden_ComboBox.FormattingEnabled = True
        Me.iden_ComboBox.Location = New System.Drawing.Point(409, 3)
        Me.iden_ComboBox.Name = "iden_ComboBox"
        Me.iden_ComboBox.Size = New System.Drawing.Size(197, 22)
        Me.iden_ComboBox.TabIndex = 2
        Me.iden_ComboBox.ValueMember = "c2"
        '
        'Panel_centre
        '
        Me.Panel_centre.BackColor = System.Drawing.Color.MediumTurquoise
        Me.Panel_centre.Controls.Add(Me.m_rechercher_centre)
        Me.Panel_centre.Controls.Add(Me.m_liste_etablissement)
        Me.Panel_centre.Controls.Add(Me.m_explorateur_centre)
        Me.Panel_centre.Controls.Add(Me.m_liste_centres)
        Me.Panel_centre.Controls.Add(Me.t_centre)
        Me.Panel_centre.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_centre.Enabled = False
        Me.Panel_centre.Location = New System.Drawing.Point(3, 28)
        Me.Panel_centre.Name = "Panel_centre"
        Me.Panel_centre.Size = New System.Drawing.Size(197, 288)
        Me.Panel_centre.TabIndex = 0
        '
        'm_rechercher_centre
        '
        Me.m_rechercher_centre.AutoSize = True
        Me.m_rechercher_centre.Cursor = System.Windows.Forms.Cursors.Hand
        Me.m_rechercher_centre.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_rechercher_centre.ForeColor = System.Drawing.Color.White
        Me.m_rechercher_centre.Location = New System.Drawing.Point(23, 146)
        Me.m_rechercher_centre.Name = "m_rechercher_centre"
        Me.m_rechercher_centre.Size = New System.Drawing.Size(87, 18)
        Me.m_rechercher_centre.TabIndex = 6
        Me.m_rechercher_centre.Text = "RECHERCHER"
        '
        'm_liste_etablissement
        '
        Me.m_liste_etablissement.AutoSize = True
        Me.m_liste_etablissement.Cursor = System.Windows.Forms.Cursors.Hand
        Me.m_liste_etablissement.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_liste_etablissement.ForeColor = System.Drawing.Color.White
        Me.m_liste_etablissement.Location = New System.Drawing.Point(23, 122)
        Me.m_liste_etablissement.Name = "m_liste_etablissement"
        Me.m_liste_etablissement.Size = New System.Drawing.Size(154, 18)
        Me.m_liste_etablissement.TabIndex = 6
        Me.m_liste_etablissement.Text = "LISTER ETABLISSEMENTS"
        '
        'm_explorateur_centre
        '
        Me.m_explorateur_centre.AutoSize = True
        Me.m_explorateur_centre.Cursor = System.Windows.Forms.Cursors.Hand
        Me.m_explorateur_centre.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_explorateur_centre.ForeColor = System.Drawing.Color.White
        Me.m_explorateur_centre.Location = New System.Drawing.Point(23, 98)
        Me.m_explorateur_centre.Name = "m_explorateur_centre"
        Me.m_explorateur_centre.Size = New System.Drawing.Size(70, 18)
        Me.m_explorateur_centre.TabIndex = 5
        Me.m_explorateur_centre.Text = "EXPLORER"
        '
        'm_liste_centres
        '
        Me.m_liste_centres.AutoSize = True
        Me.m_liste_centres.Cursor = System.Windows.Forms.Cursors.Hand
        Me.m_liste_centres.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_liste_centres.ForeColor = System.Drawing.Color.White
        Me.m_liste_centres.Location = New System.Drawing.Point(23, 74)
        Me.m_liste_centres.Name = "m_liste_centres"
        Me.m_liste_centres.Size = New System.Drawing.Size(67, 18)
        Me.m_liste_centres.TabIndex = 3
        Me.m_liste_centres.Text = "AFFICHER"
        '
        't_centre
        '
        Me.t_centre.AutoSize = True
        Me.t_centre.Font = New System.Drawing.Font("Haettenschweiler", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_centre.ForeColor = System.Drawing.Color.White
        Me.t_centre.Location = New System.Drawing.Point(2, 4)
        Me.t_centre.Name = "t_centre"
        Me.t_centre.Size = New System.Drawing.Size(139, 50)
        Me.t_centre.TabIndex = 0
        Me.t_centre.Text = "Centres"
        '
        'Panel_resultats
        '
        Me.Panel_resultats.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Panel_resultats.Controls.Add(Me.m_fichier_ecart)
        Me.Panel_resultats.Controls.Add(Me.m_fichier_moyenne)
        Me.Panel_resultats.Controls.Add(Me.m_fichier_stat)
        Me.Panel_resultats.Controls.Add(Me.m_instance_diplomes)
        Me.Panel_resultats.Controls.Add(Me.m_statistiques)
        Me.Panel_resultats.Controls.Add(Me.m_orienter)
        Me.Panel_resultats.Controls.Add(Me.m_diplomes)
        Me.Panel_resultats.Controls.Add(Me.m_publier)
        Me.Panel_resultats.Controls.Add(Me.Label1)
        Me.Panel_resultats.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_resultats.Enabled = False
        Me.Panel_resultats.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel_resultats.Location = New System.Drawing.Point(612, 28)
        Me.Panel_resultats.Name = "Panel_resultats"
        Me.Panel_resultats.Size = New System.Drawing.Size(200, 288)
        Me.Panel_resultats.TabIndex = 2
        '
        'm_fichier_ecart
        '
        Me.m_fichier_ecart.AutoSize = True
        Me.m_fichier_ecart.Cursor = System.Windows.Forms.Cursors.Hand
        Me.m_fichier_ecart.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_fichier_ecart.ForeColor = System.Drawing.Color.White
        Me.m_fichier_ecart.Location = New System.Drawing.Point(22, 242)
        Me.m_fichier_ecart.Name = "m_fichier_ecart"
        Me.m_fichier_ecart.Size = New System.Drawing.Size(146, 18)
        Me.m_fichier_ecart.TabIndex = 12
        Me.m_fichier_ecart.Text = "EXPORTER ECART-TYPE"
        '
        'm_fichier_moyenne
        '
        Me.m_fichier_moyenne.AutoSize = True
        Me.m_fichier_moyenne.Cursor = System.Windows.Forms.Cursors.Hand
        Me.m_fichier_moyenne.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_fichier_moyenne.ForeColor = System.Drawing.Color.White
        Me.m_fichier_moyenne.Location = New System.Drawing.Point(22, 218)
        Me.m_fichier_moyenne.Name = "m_fichier_moyenne"
        Me.m_fichier_moyenne.Size = New System.Drawing.Size(136, 18)
        Me.m_fichier_moyenne.TabIndex = 11
        Me.m_fichier_moyenne.Text = "EXPOTER MOYENNES"
        '
        'm_fichier_stat
        '
        Me.m_fichier_stat.AutoSize = True
        Me.m_fichier_stat.Cursor = System.Windows.Forms.Cursors.Hand
        Me.m_fichier_stat.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_fichier_stat.ForeColor = System.Drawing.Color.White
        Me.m_fichier_stat.Location = New System.Drawing.Point(22, 194)
        Me.m_fichier_stat.Name = "m_fichier_stat"
        Me.m_fichier_stat.Size = New System.Drawing.Size(157, 18)
        Me.m_fichier_stat.TabIndex = 10
        Me.m_fichier_stat.Text = "EXPORTER STATISTIQUES"
        '
        'm_instance_diplomes
        '
        Me.m_instance_diplomes.AutoSize = True
        Me.m_instance_diplomes.Cursor = System.Windows.Forms.Cursors.Hand
        Me.m_instance_diplomes.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_instance_diplomes.ForeColor = System.Drawing.Color.White
        Me.m_instance_diplomes.Location = New System.Drawing.Point(22, 146)
        Me.m_instance_diplomes.Name = "m_instance_diplomes"
        Me.m_instance_diplomes.Size = New System.Drawing.Size(162, 18)
        Me.m_instance_diplomes.TabIndex = 9
        Me.m_instance_diplomes.Text = "DIPLOMES EN INSTANCES"
        '
        'm_statistiques
        '
        Me.m_statistiques.AutoSize = True
        Me.m_statistiques.Cursor = System.Windows.Forms.Cursors.Hand
        Me.m_statistiques.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_statistiques.ForeColor = System.Drawing.Color.White
        Me.m_statistiques.Location = New System.Drawing.Point(22, 170)
        Me.m_statistiques.Name = "m_statistiques"
        Me.m_statistiques.Size = New System.Drawing.Size(91, 18)
        Me.m_statistiques.TabIndex = 8
        Me.m_statistiques.Text = "STATISTIQUES"
        '
        'm_orienter
        '
        Me.m_orienter.AutoSize = True
        Me.m_orienter.Cursor = System.Windows.Forms.Cursors.Hand
        Me.m_orienter.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_orienter.ForeColor = System.Drawing.Color.White
        Me.m_orienter.Location = New System.Drawing.Point(22, 98)
        Me.m_orienter.Name = "m_orienter"
        Me.m_orienter.Size = New System.Drawing.Size(69, 18)
        Me.m_orienter.TabIndex = 7
        Me.m_orienter.Text = "ORIENTER"
        '
        'm_diplomes
        '
        Me.m_diplomes.AutoSize = True
        Me.m_diplomes.Cursor = System.Windows.Forms.Cursors.Hand
        Me.m_diplomes.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_diplomes.ForeColor = System.Drawing.Color.White
        Me.m_diplomes.Location = New System.Drawing.Point(22, 122)
        Me.m_diplomes.Name = "m_diplomes"
        Me.m_diplomes.Size = New System.Drawing.Size(137, 18)
        Me.m_diplomes.TabIndex = 6
        Me.m_diplomes.Text = "IMPRIMER DIPLOMES"
        '
        'm_publier
        '
        Me.m_publier.AutoSize = True
        Me.m_publier.Cursor = System.Windows.Forms.Cursors.Hand
        Me.m_publier.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_publier.ForeColor = System.Drawing.Color.White
        Me.m_publier.Location = New System.Drawing.Point(22, 74)
        Me.m_publier.Name = "m_publier"
        Me.m_publier.Size = New System.Drawing.Size(72, 18)
        Me.m_publier.TabIndex = 5
        Me.m_publier.Text = "DELIBERER"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Haettenschweiler", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(1, 4)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(162, 50)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Résultats"
        '
        'Panel_parametres
        '
        Me.Panel_parametres.BackColor = System.Drawing.Color.CadetBlue
        Me.Panel_parametres.Controls.Add(Me.etat_Panel)
        Me.Panel_parametres.Controls.Add(Me.m_deverrouiller)
        Me.Panel_parametres.Controls.Add(Me.m_user)
        Me.Panel_parametres.Controls.Add(Me.m_annee)
        Me.Panel_parametres.Controls.Add(Me.m_aides)
        Me.Panel_parametres.Controls.Add(Me.m_a_propos)
        Me.Panel_parametres.Controls.Add(Me.m_parametre_examen)
        Me.Panel_parametres.Controls.Add(Me.Label3)
        Me.Panel_parametres.Controls.Add(Me.m_administrer)
        Me.Panel_parametres.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_parametres.Enabled = False
        Me.Panel_parametres.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel_parametres.Location = New System.Drawing.Point(3, 322)
        Me.Panel_parametres.Name = "Panel_parametres"
        Me.Panel_parametres.Size = New System.Drawing.Size(197, 288)
        Me.Panel_parametres.TabIndex = 4
        '
        'etat_Panel
        '
        Me.etat_Panel.Controls.Add(Me.Label10)
        Me.etat_Panel.Controls.Add(Me.Label5)
        Me.etat_Panel.Controls.Add(Me.x_id_user)
        Me.etat_Panel.Controls.Add(Me.bnt_valider)
        Me.etat_Panel.Controls.Add(Me.fermer_etat)
        Me.etat_Panel.Controls.Add(Me.etat_ComboBox)
        Me.etat_Panel.Controls.Add(Me.code_label)
        Me.etat_Panel.Controls.Add(Me.txt_deverrou)
        Me.etat_Panel.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.etat_Panel.Location = New System.Drawing.Point(15, 199)
        Me.etat_Panel.Name = "etat_Panel"
        Me.etat_Panel.Size = New System.Drawing.Size(162, 76)
        Me.etat_Panel.TabIndex = 34
        Me.etat_Panel.Visible = False
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.White
        Me.Label10.Location = New System.Drawing.Point(8, 52)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(49, 18)
        Me.Label10.TabIndex = 40
        Me.Label10.Text = "ETAPE:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(8, 27)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(43, 18)
        Me.Label5.TabIndex = 39
        Me.Label5.Text = "USER:"
        '
        'x_id_user
        '
        Me.x_id_user.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.x_id_user.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.x_id_user.BackColor = System.Drawing.Color.White
        Me.x_id_user.DataSource = Me.UtilisateurBindingSource
        Me.x_id_user.DisplayMember = "utilisateur"
        Me.x_id_user.Enabled = False
        Me.x_id_user.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x_id_user.FormattingEnabled = True
        Me.x_id_user.Location = New System.Drawing.Point(61, 27)
        Me.x_id_user.MaxDropDownItems = 4
        Me.x_id_user.Name = "x_id_user"
        Me.x_id_user.Size = New System.Drawing.Size(95, 21)
        Me.x_id_user.TabIndex = 1
        Me.x_id_user.ValueMember = "id"
        '
        'UtilisateurBindingSource
        '
        Me.UtilisateurBindingSource.DataMember = "utilisateur"
        Me.UtilisateurBindingSource.DataSource = Me.ModelDataSet
        '
        'bnt_valider
        '
        Me.bnt_valider.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bnt_valider.Enabled = False
        Me.bnt_valider.Image = My.Resources.Resources.Circle_Green
        Me.bnt_valider.Location = New System.Drawing.Point(106, 52)
        Me.bnt_valider.Name = "bnt_valider"
        Me.bnt_valider.Size = New System.Drawing.Size(20, 20)
        Me.bnt_valider.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.bnt_valider.TabIndex = 37
        Me.bnt_valider.TabStop = False
        Me.interface_ToolTip.SetToolTip(Me.bnt_valider, "Valider l'étape")
        '
        'fermer_etat
        '
        Me.fermer_etat.Cursor = System.Windows.Forms.Cursors.Hand
        Me.fermer_etat.Image = My.Resources.Resources.fermer
        Me.fermer_etat.Location = New System.Drawing.Point(134, 3)
        Me.fermer_etat.Name = "fermer_etat"
        Me.fermer_etat.Size = New System.Drawing.Size(20, 20)
        Me.fermer_etat.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.fermer_etat.TabIndex = 36
        Me.fermer_etat.TabStop = False
        '
        'etat_ComboBox
        '
        Me.etat_ComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.etat_ComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.etat_ComboBox.BackColor = System.Drawing.Color.White
        Me.etat_ComboBox.Enabled = False
        Me.etat_ComboBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.etat_ComboBox.FormattingEnabled = True
        Me.etat_ComboBox.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10"})
        Me.etat_ComboBox.Location = New System.Drawing.Point(61, 52)
        Me.etat_ComboBox.MaxDropDownItems = 4
        Me.etat_ComboBox.Name = "etat_ComboBox"
        Me.etat_ComboBox.Size = New System.Drawing.Size(43, 21)
        Me.etat_ComboBox.TabIndex = 2
        '
        'code_label
        '
        Me.code_label.AutoSize = True
        Me.code_label.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.code_label.ForeColor = System.Drawing.Color.White
        Me.code_label.Location = New System.Drawing.Point(8, 3)
        Me.code_label.Name = "code_label"
        Me.code_label.Size = New System.Drawing.Size(46, 18)
        Me.code_label.TabIndex = 34
        Me.code_label.Text = "CODE:"
        '
        'txt_deverrou
        '
        Me.txt_deverrou.BackColor = System.Drawing.Color.White
        Me.txt_deverrou.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_deverrou.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_deverrou.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txt_deverrou.Location = New System.Drawing.Point(62, 3)
        Me.txt_deverrou.Multiline = True
        Me.txt_deverrou.Name = "txt_deverrou"
        Me.txt_deverrou.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txt_deverrou.Size = New System.Drawing.Size(69, 20)
        Me.txt_deverrou.TabIndex = 0
        Me.txt_deverrou.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'm_deverrouiller
        '
        Me.m_deverrouiller.AutoSize = True
        Me.m_deverrouiller.Cursor = System.Windows.Forms.Cursors.Hand
        Me.m_deverrouiller.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_deverrouiller.ForeColor = System.Drawing.Color.White
        Me.m_deverrouiller.Location = New System.Drawing.Point(23, 196)
        Me.m_deverrouiller.Name = "m_deverrouiller"
        Me.m_deverrouiller.Size = New System.Drawing.Size(108, 18)
        Me.m_deverrouiller.TabIndex = 20
        Me.m_deverrouiller.Text = "CHANGER ETAPE"
        '
        'm_user
        '
        Me.m_user.AutoSize = True
        Me.m_user.Cursor = System.Windows.Forms.Cursors.Hand
        Me.m_user.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_user.ForeColor = System.Drawing.Color.White
        Me.m_user.Location = New System.Drawing.Point(23, 102)
        Me.m_user.Name = "m_user"
        Me.m_user.Size = New System.Drawing.Size(125, 18)
        Me.m_user.TabIndex = 18
        Me.m_user.Text = "CREER UTILISATEUR"
        '
        'm_annee
        '
        Me.m_annee.AutoSize = True
        Me.m_annee.Cursor = System.Windows.Forms.Cursors.Hand
        Me.m_annee.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_annee.ForeColor = System.Drawing.Color.White
        Me.m_annee.Location = New System.Drawing.Point(23, 149)
        Me.m_annee.Name = "m_annee"
        Me.m_annee.Size = New System.Drawing.Size(123, 18)
        Me.m_annee.TabIndex = 17
        Me.m_annee.Text = "DECLARER ANNEES"
        Me.m_annee.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'm_aides
        '
        Me.m_aides.AutoSize = True
        Me.m_aides.Cursor = System.Windows.Forms.Cursors.Hand
        Me.m_aides.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_aides.ForeColor = System.Drawing.Color.White
        Me.m_aides.Location = New System.Drawing.Point(23, 174)
        Me.m_aides.Name = "m_aides"
        Me.m_aides.Size = New System.Drawing.Size(44, 18)
        Me.m_aides.TabIndex = 16
        Me.m_aides.Text = "AIDES"
        '
        'm_a_propos
        '
        Me.m_a_propos.AutoSize = True
        Me.m_a_propos.Cursor = System.Windows.Forms.Cursors.Hand
        Me.m_a_propos.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_a_propos.ForeColor = System.Drawing.Color.White
        Me.m_a_propos.Location = New System.Drawing.Point(23, 218)
        Me.m_a_propos.Name = "m_a_propos"
        Me.m_a_propos.Size = New System.Drawing.Size(71, 18)
        Me.m_a_propos.TabIndex = 15
        Me.m_a_propos.Text = "A PROPOS"
        '
        'm_parametre_examen
        '
        Me.m_parametre_examen.AutoSize = True
        Me.m_parametre_examen.Cursor = System.Windows.Forms.Cursors.Hand
        Me.m_parametre_examen.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_parametre_examen.ForeColor = System.Drawing.Color.White
        Me.m_parametre_examen.Location = New System.Drawing.Point(23, 126)
        Me.m_parametre_examen.Name = "m_parametre_examen"
        Me.m_parametre_examen.Size = New System.Drawing.Size(146, 18)
        Me.m_parametre_examen.TabIndex = 3
        Me.m_parametre_examen.Text = "PARAMETRER EXAMEN"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Haettenschweiler", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(1, 4)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(199, 50)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "Paramétres"
        '
        'm_administrer
        '
        Me.m_administrer.AutoSize = True
        Me.m_administrer.Cursor = System.Windows.Forms.Cursors.Hand
        Me.m_administrer.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_administrer.ForeColor = System.Drawing.Color.White
        Me.m_administrer.Location = New System.Drawing.Point(23, 78)
        Me.m_administrer.Name = "m_administrer"
        Me.m_administrer.Size = New System.Drawing.Size(93, 18)
        Me.m_administrer.TabIndex = 2
        Me.m_administrer.Text = "ADMINISTRER"
        '
        'Panel_candidats
        '
        Me.Panel_candidats.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Panel_candidats.Controls.Add(Me._couleur)
        Me.Panel_candidats.Controls.Add(Me.centre)
        Me.Panel_candidats.Controls.Add(Me.m_rechercher_candidat)
        Me.Panel_candidats.Controls.Add(Me.x_centre)
        Me.Panel_candidats.Controls.Add(Me.iden)
        Me.Panel_candidats.Controls.Add(Me.ia)
        Me.Panel_candidats.Controls.Add(Me.xn_centre)
        Me.Panel_candidats.Controls.Add(Me.etape_exemenTextBox)
        Me.Panel_candidats.Controls.Add(Me.choix_n_centre)
        Me.Panel_candidats.Controls.Add(Me.m_trouver_doublon)
        Me.Panel_candidats.Controls.Add(Me.m_candidats)
        Me.Panel_candidats.Controls.Add(Me.t_candidats)
        Me.Panel_candidats.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_candidats.Enabled = False
        Me.Panel_candidats.Location = New System.Drawing.Point(206, 28)
        Me.Panel_candidats.Name = "Panel_candidats"
        Me.Panel_candidats.Size = New System.Drawing.Size(197, 288)
        Me.Panel_candidats.TabIndex = 5
        '
        '_couleur
        '
        Me._couleur.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UtilisateurBindingSource, "couleur", True))
        Me._couleur.Location = New System.Drawing.Point(44, 185)
        Me._couleur.Name = "_couleur"
        Me._couleur.Size = New System.Drawing.Size(0, 13)
        Me._couleur.TabIndex = 16
        '
        'centre
        '
        Me.centre.ContextMenuStrip = Me.etape_ContextMenuStrip
        Me.centre.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CentreBindingSource, "c4", True))
        Me.centre.Enabled = False
        Me.centre.Location = New System.Drawing.Point(11, 157)
        Me.centre.Name = "centre"
        Me.centre.Size = New System.Drawing.Size(0, 20)
        Me.centre.TabIndex = 15
        '
        'm_rechercher_candidat
        '
        Me.m_rechercher_candidat.AutoSize = True
        Me.m_rechercher_candidat.Cursor = System.Windows.Forms.Cursors.Hand
        Me.m_rechercher_candidat.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_rechercher_candidat.ForeColor = System.Drawing.Color.White
        Me.m_rechercher_candidat.Location = New System.Drawing.Point(23, 122)
        Me.m_rechercher_candidat.Name = "m_rechercher_candidat"
        Me.m_rechercher_candidat.Size = New System.Drawing.Size(87, 18)
        Me.m_rechercher_candidat.TabIndex = 6
        Me.m_rechercher_candidat.Text = "RECHERCHER"
        '
        'x_centre
        '
        Me.x_centre.ContextMenuStrip = Me.etape_ContextMenuStrip
        Me.x_centre.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CentreBindingSource, "N_centre", True))
        Me.x_centre.Enabled = False
        Me.x_centre.Location = New System.Drawing.Point(41, 183)
        Me.x_centre.Name = "x_centre"
        Me.x_centre.Size = New System.Drawing.Size(0, 20)
        Me.x_centre.TabIndex = 14
        '
        'iden
        '
        Me.iden.ContextMenuStrip = Me.etape_ContextMenuStrip
        Me.iden.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CentreBindingSource, "c2", True))
        Me.iden.Enabled = False
        Me.iden.Location = New System.Drawing.Point(41, 259)
        Me.iden.Name = "iden"
        Me.iden.Size = New System.Drawing.Size(0, 20)
        Me.iden.TabIndex = 13
        '
        'ia
        '
        Me.ia.ContextMenuStrip = Me.etape_ContextMenuStrip
        Me.ia.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CentreBindingSource, "c1", True))
        Me.ia.Enabled = False
        Me.ia.Location = New System.Drawing.Point(41, 233)
        Me.ia.Name = "ia"
        Me.ia.Size = New System.Drawing.Size(0, 20)
        Me.ia.TabIndex = 12
        '
        'xn_centre
        '
        Me.xn_centre.ContextMenuStrip = Me.etape_ContextMenuStrip
        Me.xn_centre.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.R_centreBindingSource, "N_centre", True))
        Me.xn_centre.Enabled = False
        Me.xn_centre.Location = New System.Drawing.Point(41, 209)
        Me.xn_centre.Name = "xn_centre"
        Me.xn_centre.Size = New System.Drawing.Size(0, 20)
        Me.xn_centre.TabIndex = 11
        '
        'etape_exemenTextBox
        '
        Me.etape_exemenTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EtapeBindingSource, "etape", True))
        Me.etape_exemenTextBox.Location = New System.Drawing.Point(11, 241)
        Me.etape_exemenTextBox.Name = "etape_exemenTextBox"
        Me.etape_exemenTextBox.Size = New System.Drawing.Size(0, 20)
        Me.etape_exemenTextBox.TabIndex = 10
        Me.etape_exemenTextBox.Text = "etape"
        '
        'EtapeBindingSource
        '
        Me.EtapeBindingSource.DataMember = "etape"
        Me.EtapeBindingSource.DataSource = Me.ModelDataSet
        '
        'choix_n_centre
        '
        Me.choix_n_centre.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.R_centreBindingSource, "N_centre", True))
        Me.choix_n_centre.Location = New System.Drawing.Point(23, 281)
        Me.choix_n_centre.Name = "choix_n_centre"
        Me.choix_n_centre.Size = New System.Drawing.Size(0, 13)
        Me.choix_n_centre.TabIndex = 8
        Me.choix_n_centre.Text = "num_centre"
        '
        'm_trouver_doublon
        '
        Me.m_trouver_doublon.AutoSize = True
        Me.m_trouver_doublon.Cursor = System.Windows.Forms.Cursors.Hand
        Me.m_trouver_doublon.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_trouver_doublon.ForeColor = System.Drawing.Color.White
        Me.m_trouver_doublon.Location = New System.Drawing.Point(23, 98)
        Me.m_trouver_doublon.Name = "m_trouver_doublon"
        Me.m_trouver_doublon.Size = New System.Drawing.Size(157, 18)
        Me.m_trouver_doublon.TabIndex = 5
        Me.m_trouver_doublon.Text = "TROUVER HOMONYMIES"
        '
        'm_candidats
        '
        Me.m_candidats.AutoSize = True
        Me.m_candidats.Cursor = System.Windows.Forms.Cursors.Hand
        Me.m_candidats.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_candidats.ForeColor = System.Drawing.Color.White
        Me.m_candidats.Location = New System.Drawing.Point(23, 74)
        Me.m_candidats.Name = "m_candidats"
        Me.m_candidats.Size = New System.Drawing.Size(67, 18)
        Me.m_candidats.TabIndex = 4
        Me.m_candidats.Text = "AFFICHER"
        '
        't_candidats
        '
        Me.t_candidats.AutoSize = True
        Me.t_candidats.Font = New System.Drawing.Font("Haettenschweiler", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_candidats.ForeColor = System.Drawing.Color.White
        Me.t_candidats.Location = New System.Drawing.Point(2, 4)
        Me.t_candidats.Name = "t_candidats"
        Me.t_candidats.Size = New System.Drawing.Size(164, 50)
        Me.t_candidats.TabIndex = 0
        Me.t_candidats.Text = "Candidats"
        '
        'Panel_outils
        '
        Me.Panel_outils.BackColor = System.Drawing.Color.Green
        Me.Panel_outils.Controls.Add(Me.m_restaurer)
        Me.Panel_outils.Controls.Add(Me.m_imprimer)
        Me.Panel_outils.Controls.Add(Me.m_activation)
        Me.Panel_outils.Controls.Add(Me.m_monitoring)
        Me.Panel_outils.Controls.Add(Me.m_mise_jour)
        Me.Panel_outils.Controls.Add(Me.m_sauvegarder)
        Me.Panel_outils.Controls.Add(Me.m_izi)
        Me.Panel_outils.Controls.Add(Me.m_transfert)
        Me.Panel_outils.Controls.Add(Me.Label_candidats)
        Me.Panel_outils.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_outils.Enabled = False
        Me.Panel_outils.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel_outils.Location = New System.Drawing.Point(206, 322)
        Me.Panel_outils.Name = "Panel_outils"
        Me.Panel_outils.Size = New System.Drawing.Size(197, 288)
        Me.Panel_outils.TabIndex = 1
        '
        'm_restaurer
        '
        Me.m_restaurer.AutoSize = True
        Me.m_restaurer.Cursor = System.Windows.Forms.Cursors.Hand
        Me.m_restaurer.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_restaurer.ForeColor = System.Drawing.Color.White
        Me.m_restaurer.Location = New System.Drawing.Point(23, 150)
        Me.m_restaurer.Name = "m_restaurer"
        Me.m_restaurer.Size = New System.Drawing.Size(77, 18)
        Me.m_restaurer.TabIndex = 12
        Me.m_restaurer.Text = "RESTAURER"
        '
        'm_imprimer
        '
        Me.m_imprimer.AutoSize = True
        Me.m_imprimer.Cursor = System.Windows.Forms.Cursors.Hand
        Me.m_imprimer.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_imprimer.ForeColor = System.Drawing.Color.White
        Me.m_imprimer.Location = New System.Drawing.Point(23, 245)
        Me.m_imprimer.Name = "m_imprimer"
        Me.m_imprimer.Size = New System.Drawing.Size(71, 18)
        Me.m_imprimer.TabIndex = 11
        Me.m_imprimer.Text = "IMPRIMER"
        '
        'm_activation
        '
        Me.m_activation.AutoSize = True
        Me.m_activation.Cursor = System.Windows.Forms.Cursors.Hand
        Me.m_activation.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_activation.ForeColor = System.Drawing.Color.White
        Me.m_activation.Location = New System.Drawing.Point(23, 221)
        Me.m_activation.Name = "m_activation"
        Me.m_activation.Size = New System.Drawing.Size(60, 18)
        Me.m_activation.TabIndex = 10
        Me.m_activation.Text = "ACTIVER"
        '
        'm_monitoring
        '
        Me.m_monitoring.AutoSize = True
        Me.m_monitoring.Cursor = System.Windows.Forms.Cursors.Hand
        Me.m_monitoring.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_monitoring.ForeColor = System.Drawing.Color.White
        Me.m_monitoring.Location = New System.Drawing.Point(23, 197)
        Me.m_monitoring.Name = "m_monitoring"
        Me.m_monitoring.Size = New System.Drawing.Size(110, 18)
        Me.m_monitoring.TabIndex = 9
        Me.m_monitoring.Text = "AFFICHER SUIVIS"
        '
        'm_mise_jour
        '
        Me.m_mise_jour.AutoSize = True
        Me.m_mise_jour.Cursor = System.Windows.Forms.Cursors.Hand
        Me.m_mise_jour.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_mise_jour.ForeColor = System.Drawing.Color.White
        Me.m_mise_jour.Location = New System.Drawing.Point(23, 173)
        Me.m_mise_jour.Name = "m_mise_jour"
        Me.m_mise_jour.Size = New System.Drawing.Size(103, 18)
        Me.m_mise_jour.TabIndex = 8
        Me.m_mise_jour.Text = "METTRE A JOUR"
        '
        'm_sauvegarder
        '
        Me.m_sauvegarder.AutoSize = True
        Me.m_sauvegarder.Cursor = System.Windows.Forms.Cursors.Hand
        Me.m_sauvegarder.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_sauvegarder.ForeColor = System.Drawing.Color.White
        Me.m_sauvegarder.Location = New System.Drawing.Point(23, 126)
        Me.m_sauvegarder.Name = "m_sauvegarder"
        Me.m_sauvegarder.Size = New System.Drawing.Size(99, 18)
        Me.m_sauvegarder.TabIndex = 7
        Me.m_sauvegarder.Text = "SAUVEGARDER"
        '
        'm_izi
        '
        Me.m_izi.AutoSize = True
        Me.m_izi.Cursor = System.Windows.Forms.Cursors.Hand
        Me.m_izi.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_izi.ForeColor = System.Drawing.Color.White
        Me.m_izi.Location = New System.Drawing.Point(23, 102)
        Me.m_izi.Name = "m_izi"
        Me.m_izi.Size = New System.Drawing.Size(23, 18)
        Me.m_izi.TabIndex = 6
        Me.m_izi.Text = "IZI"
        '
        'm_transfert
        '
        Me.m_transfert.AutoSize = True
        Me.m_transfert.Cursor = System.Windows.Forms.Cursors.Hand
        Me.m_transfert.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_transfert.ForeColor = System.Drawing.Color.White
        Me.m_transfert.Location = New System.Drawing.Point(23, 78)
        Me.m_transfert.Name = "m_transfert"
        Me.m_transfert.Size = New System.Drawing.Size(86, 18)
        Me.m_transfert.TabIndex = 5
        Me.m_transfert.Text = "TRANSFERER"
        '
        'Label_candidats
        '
        Me.Label_candidats.AutoSize = True
        Me.Label_candidats.Font = New System.Drawing.Font("Haettenschweiler", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_candidats.ForeColor = System.Drawing.Color.White
        Me.Label_candidats.Location = New System.Drawing.Point(2, 4)
        Me.Label_candidats.Name = "Label_candidats"
        Me.Label_candidats.Size = New System.Drawing.Size(104, 50)
        Me.Label_candidats.TabIndex = 0
        Me.Label_candidats.Text = "Outils"
        '
        'Panel_sortie
        '
        Me.Panel_sortie.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Panel_sortie.Controls.Add(Me.panel_changer)
        Me.Panel_sortie.Controls.Add(Me.m_changer)
        Me.Panel_sortie.Controls.Add(Me.n_centre)
        Me.Panel_sortie.Controls.Add(Me.m_mes_messages)
        Me.Panel_sortie.Controls.Add(Me.m_quitter)
        Me.Panel_sortie.Controls.Add(Me.m_changer_examen)
        Me.Panel_sortie.Controls.Add(Me.t_sortie)
        Me.Panel_sortie.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_sortie.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel_sortie.Location = New System.Drawing.Point(612, 322)
        Me.Panel_sortie.Name = "Panel_sortie"
        Me.Panel_sortie.Size = New System.Drawing.Size(200, 288)
        Me.Panel_sortie.TabIndex = 3
        '
        'panel_changer
        '
        Me.panel_changer.Controls.Add(Me.Label11)
        Me.panel_changer.Controls.Add(Me.Label4)
        Me.panel_changer.Controls.Add(Me._annee)
        Me.panel_changer.Controls.Add(Me._liste_examen)
        Me.panel_changer.Controls.Add(Me.bnt_valider_changer)
        Me.panel_changer.Controls.Add(Me.bnt_annuler_changer)
        Me.panel_changer.Location = New System.Drawing.Point(2, 108)
        Me.panel_changer.Name = "panel_changer"
        Me.panel_changer.Size = New System.Drawing.Size(0, 54)
        Me.panel_changer.TabIndex = 43
        Me.panel_changer.Visible = False
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label11.Location = New System.Drawing.Point(7, 29)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(44, 20)
        Me.Label11.TabIndex = 42
        Me.Label11.Text = "Année"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(7, 3)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(55, 20)
        Me.Label4.TabIndex = 41
        Me.Label4.Text = "Examen"
        '
        '_annee
        '
        Me._annee.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me._annee.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me._annee.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._annee.DisplayMember = "Examen"
        Me._annee.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._annee.FormattingEnabled = True
        Me._annee.Location = New System.Drawing.Point(65, 27)
        Me._annee.Name = "_annee"
        Me._annee.Size = New System.Drawing.Size(61, 21)
        Me._annee.TabIndex = 40
        Me._annee.ValueMember = "Examen"
        '
        '_liste_examen
        '
        Me._liste_examen.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me._liste_examen.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me._liste_examen.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._liste_examen.DataSource = Me.ExamenBindingSource
        Me._liste_examen.DisplayMember = "Examen"
        Me._liste_examen.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._liste_examen.FormattingEnabled = True
        Me._liste_examen.Location = New System.Drawing.Point(65, 0)
        Me._liste_examen.Name = "_liste_examen"
        Me._liste_examen.Size = New System.Drawing.Size(111, 21)
        Me._liste_examen.TabIndex = 39
        Me._liste_examen.ValueMember = "Examen"
        '
        'ExamenBindingSource
        '
        Me.ExamenBindingSource.DataMember = "examen"
        Me.ExamenBindingSource.DataSource = Me.ModelDataSet
        '
        'bnt_valider_changer
        '
        Me.bnt_valider_changer.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bnt_valider_changer.Image = My.Resources.Resources.Doc_att
        Me.bnt_valider_changer.Location = New System.Drawing.Point(128, 27)
        Me.bnt_valider_changer.Name = "bnt_valider_changer"
        Me.bnt_valider_changer.Size = New System.Drawing.Size(20, 20)
        Me.bnt_valider_changer.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.bnt_valider_changer.TabIndex = 38
        Me.bnt_valider_changer.TabStop = False
        Me.interface_ToolTip.SetToolTip(Me.bnt_valider_changer, "afficher le log utilisateur")
        '
        'bnt_annuler_changer
        '
        Me.bnt_annuler_changer.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bnt_annuler_changer.Image = My.Resources.Resources.fermer
        Me.bnt_annuler_changer.Location = New System.Drawing.Point(147, 27)
        Me.bnt_annuler_changer.Name = "bnt_annuler_changer"
        Me.bnt_annuler_changer.Size = New System.Drawing.Size(20, 20)
        Me.bnt_annuler_changer.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.bnt_annuler_changer.TabIndex = 37
        Me.bnt_annuler_changer.TabStop = False
        '
        'm_changer
        '
        Me.m_changer.Cursor = System.Windows.Forms.Cursors.Hand
        Me.m_changer.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_changer.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.m_changer.Location = New System.Drawing.Point(8, 156)
        Me.m_changer.Name = "m_changer"
        Me.m_changer.Size = New System.Drawing.Size(0, 20)
        Me.m_changer.TabIndex = 41
        Me.m_changer.Text = "Changer d'examen"
        '
        'n_centre
        '
        Me.n_centre.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CentreBindingSource, "N_centre", True))
        Me.n_centre.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.n_centre.Location = New System.Drawing.Point(145, 34)
        Me.n_centre.Name = "n_centre"
        Me.n_centre.Size = New System.Drawing.Size(0, 20)
        Me.n_centre.TabIndex = 40
        Me.n_centre.Text = "n_centre"
        '
        'm_mes_messages
        '
        Me.m_mes_messages.AutoSize = True
        Me.m_mes_messages.BackColor = System.Drawing.Color.Transparent
        Me.m_mes_messages.Cursor = System.Windows.Forms.Cursors.Hand
        Me.m_mes_messages.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_mes_messages.ForeColor = System.Drawing.Color.White
        Me.m_mes_messages.Location = New System.Drawing.Point(23, 78)
        Me.m_mes_messages.Name = "m_mes_messages"
        Me.m_mes_messages.Size = New System.Drawing.Size(85, 18)
        Me.m_mes_messages.TabIndex = 14
        Me.m_mes_messages.Text = "MESSAGERIE"
        '
        'm_quitter
        '
        Me.m_quitter.AutoSize = True
        Me.m_quitter.Cursor = System.Windows.Forms.Cursors.Hand
        Me.m_quitter.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_quitter.ForeColor = System.Drawing.Color.White
        Me.m_quitter.Location = New System.Drawing.Point(23, 126)
        Me.m_quitter.Name = "m_quitter"
        Me.m_quitter.Size = New System.Drawing.Size(60, 18)
        Me.m_quitter.TabIndex = 7
        Me.m_quitter.Text = "QUITTER"
        '
        'm_changer_examen
        '
        Me.m_changer_examen.AutoSize = True
        Me.m_changer_examen.Cursor = System.Windows.Forms.Cursors.Hand
        Me.m_changer_examen.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_changer_examen.ForeColor = System.Drawing.Color.White
        Me.m_changer_examen.Location = New System.Drawing.Point(23, 102)
        Me.m_changer_examen.Name = "m_changer_examen"
        Me.m_changer_examen.Size = New System.Drawing.Size(99, 18)
        Me.m_changer_examen.TabIndex = 6
        Me.m_changer_examen.Text = "DECONNECTER"
        '
        't_sortie
        '
        Me.t_sortie.AutoSize = True
        Me.t_sortie.Font = New System.Drawing.Font("Haettenschweiler", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_sortie.ForeColor = System.Drawing.Color.White
        Me.t_sortie.Location = New System.Drawing.Point(2, 4)
        Me.t_sortie.Name = "t_sortie"
        Me.t_sortie.Size = New System.Drawing.Size(113, 50)
        Me.t_sortie.TabIndex = 0
        Me.t_sortie.Text = "Sortie"
        '
        'Panel_notes
        '
        Me.Panel_notes.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel_notes.Controls.Add(Me.Detail_notesDataGridView)
        Me.Panel_notes.Controls.Add(Me.m_detail_notes)
        Me.Panel_notes.Controls.Add(Me.m_creer_correction)
        Me.Panel_notes.Controls.Add(Me.m_creer_inscrit)
        Me.Panel_notes.Controls.Add(Me.m_imprime_spéciaux)
        Me.Panel_notes.Controls.Add(Me.m_notes_ecrites)
        Me.Panel_notes.Controls.Add(Me.m_notes_orales)
        Me.Panel_notes.Controls.Add(Me.Label6)
        Me.Panel_notes.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_notes.Enabled = False
        Me.Panel_notes.Location = New System.Drawing.Point(409, 28)
        Me.Panel_notes.Name = "Panel_notes"
        Me.Panel_notes.Size = New System.Drawing.Size(197, 288)
        Me.Panel_notes.TabIndex = 7
        '
        'Detail_notesDataGridView
        '
        Me.Detail_notesDataGridView.AllowUserToAddRows = False
        Me.Detail_notesDataGridView.AllowUserToDeleteRows = False
        Me.Detail_notesDataGridView.AutoGenerateColumns = False
        Me.Detail_notesDataGridView.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText
        Me.Detail_notesDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Detail_notesDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn21, Me.DataGridViewTextBoxColumn22, Me.DataGridViewTextBoxColumn23, Me.DataGridViewTextBoxColumn24, Me.DataGridViewTextBoxColumn25, Me.DataGridViewTextBoxColumn26, Me.DataGridViewTextBoxColumn27, Me.DataGridViewTextBoxColumn28, Me.DataGridViewTextBoxColumn29, Me.DataGridViewTextBoxColumn30, Me.DataGridViewTextBoxColumn31, Me.DataGridViewTextBoxColumn32})
        Me.Detail_notesDataGridView.DataSource = Me.Detail_notesBindingSource
        Me.Detail_notesDataGridView.Location = New System.Drawing.Point(10, 210)
        Me.Detail_notesDataGridView.Name = "Detail_notesDataGridView"
        Me.Detail_notesDataGridView.ReadOnly = True
        Me.Detail_notesDataGridView.Size = New System.Drawing.Size(0, 23)
        Me.Detail_notesDataGridView.TabIndex = 8
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "id"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle1.NullValue = Nothing
        Me.DataGridViewTextBoxColumn3.DefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridViewTextBoxColumn3.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "activite"
        Me.DataGridViewTextBoxColumn5.HeaderText = "ACTIVITE"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "n_etablissement"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle2.NullValue = Nothing
        Me.DataGridViewTextBoxColumn9.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridViewTextBoxColumn9.HeaderText = "CODE ETABLISSEMENT"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "r1"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle3.Format = "N2"
        DataGridViewCellStyle3.NullValue = Nothing
        Me.DataGridViewTextBoxColumn10.DefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridViewTextBoxColumn10.HeaderText = "Q1"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "r2"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle4.Format = "N2"
        DataGridViewCellStyle4.NullValue = Nothing
        Me.DataGridViewTextBoxColumn11.DefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridViewTextBoxColumn11.HeaderText = "Q2"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "r3"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle5.Format = "N2"
        DataGridViewCellStyle5.NullValue = Nothing
        Me.DataGridViewTextBoxColumn12.DefaultCellStyle = DataGridViewCellStyle5
        Me.DataGridViewTextBoxColumn12.HeaderText = "Q3"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.ReadOnly = True
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "r4"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle6.Format = "N2"
        DataGridViewCellStyle6.NullValue = Nothing
        Me.DataGridViewTextBoxColumn13.DefaultCellStyle = DataGridViewCellStyle6
        Me.DataGridViewTextBoxColumn13.HeaderText = "Q4"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.ReadOnly = True
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "r5"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle7.Format = "N2"
        DataGridViewCellStyle7.NullValue = Nothing
        Me.DataGridViewTextBoxColumn14.DefaultCellStyle = DataGridViewCellStyle7
        Me.DataGridViewTextBoxColumn14.HeaderText = "Q5"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.ReadOnly = True
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "r6"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle8.Format = "N2"
        DataGridViewCellStyle8.NullValue = Nothing
        Me.DataGridViewTextBoxColumn15.DefaultCellStyle = DataGridViewCellStyle8
        Me.DataGridViewTextBoxColumn15.HeaderText = "Q6"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.ReadOnly = True
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "r7"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle9.Format = "N2"
        DataGridViewCellStyle9.NullValue = Nothing
        Me.DataGridViewTextBoxColumn16.DefaultCellStyle = DataGridViewCellStyle9
        Me.DataGridViewTextBoxColumn16.HeaderText = "Q7"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.ReadOnly = True
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "r8"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle10.Format = "N2"
        DataGridViewCellStyle10.NullValue = Nothing
        Me.DataGridViewTextBoxColumn17.DefaultCellStyle = DataGridViewCellStyle10
        Me.DataGridViewTextBoxColumn17.HeaderText = "Q8"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.ReadOnly = True
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "r9"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle11.Format = "N2"
        DataGridViewCellStyle11.NullValue = Nothing
        Me.DataGridViewTextBoxColumn18.DefaultCellStyle = DataGridViewCellStyle11
        Me.DataGridViewTextBoxColumn18.HeaderText = "Q9"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        Me.DataGridViewTextBoxColumn18.ReadOnly = True
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "r10"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle12.Format = "N2"
        DataGridViewCellStyle12.NullValue = Nothing
        Me.DataGridViewTextBoxColumn19.DefaultCellStyle = DataGridViewCellStyle12
        Me.DataGridViewTextBoxColumn19.HeaderText = "Q10"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        Me.DataGridViewTextBoxColumn19.ReadOnly = True
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "r11"
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle13.Format = "N2"
        DataGridViewCellStyle13.NullValue = Nothing
        Me.DataGridViewTextBoxColumn20.DefaultCellStyle = DataGridViewCellStyle13
        Me.DataGridViewTextBoxColumn20.HeaderText = "Q11"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        Me.DataGridViewTextBoxColumn20.ReadOnly = True
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "r12"
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle14.Format = "N2"
        DataGridViewCellStyle14.NullValue = Nothing
        Me.DataGridViewTextBoxColumn21.DefaultCellStyle = DataGridViewCellStyle14
        Me.DataGridViewTextBoxColumn21.HeaderText = "Q12"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        Me.DataGridViewTextBoxColumn21.ReadOnly = True
        '
        'DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.DataPropertyName = "r13"
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle15.Format = "N2"
        DataGridViewCellStyle15.NullValue = Nothing
        Me.DataGridViewTextBoxColumn22.DefaultCellStyle = DataGridViewCellStyle15
        Me.DataGridViewTextBoxColumn22.HeaderText = "Q13"
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        Me.DataGridViewTextBoxColumn22.ReadOnly = True
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.DataPropertyName = "r14"
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle16.Format = "N2"
        DataGridViewCellStyle16.NullValue = Nothing
        Me.DataGridViewTextBoxColumn23.DefaultCellStyle = DataGridViewCellStyle16
        Me.DataGridViewTextBoxColumn23.HeaderText = "Q14"
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        Me.DataGridViewTextBoxColumn23.ReadOnly = True
        '
        'DataGridViewTextBoxColumn24
        '
        Me.DataGridViewTextBoxColumn24.DataPropertyName = "r15"
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle17.Format = "N2"
        DataGridViewCellStyle17.NullValue = Nothing
        Me.DataGridViewTextBoxColumn24.DefaultCellStyle = DataGridViewCellStyle17
        Me.DataGridViewTextBoxColumn24.HeaderText = "Q15"
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        Me.DataGridViewTextBoxColumn24.ReadOnly = True
        '
        'DataGridViewTextBoxColumn25
        '
        Me.DataGridViewTextBoxColumn25.DataPropertyName = "c1"
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle18.Format = "N2"
        DataGridViewCellStyle18.NullValue = Nothing
        Me.DataGridViewTextBoxColumn25.DefaultCellStyle = DataGridViewCellStyle18
        Me.DataGridViewTextBoxColumn25.HeaderText = "CRITERE 1"
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        Me.DataGridViewTextBoxColumn25.ReadOnly = True
        '
        'DataGridViewTextBoxColumn26
        '
        Me.DataGridViewTextBoxColumn26.DataPropertyName = "c2"
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle19.Format = "N2"
        DataGridViewCellStyle19.NullValue = Nothing
        Me.DataGridViewTextBoxColumn26.DefaultCellStyle = DataGridViewCellStyle19
        Me.DataGridViewTextBoxColumn26.HeaderText = "CRITERE 2"
        Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        Me.DataGridViewTextBoxColumn26.ReadOnly = True
        '
        'DataGridViewTextBoxColumn27
        '
        Me.DataGridViewTextBoxColumn27.DataPropertyName = "c3"
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle20.Format = "N2"
        DataGridViewCellStyle20.NullValue = Nothing
        Me.DataGridViewTextBoxColumn27.DefaultCellStyle = DataGridViewCellStyle20
        Me.DataGridViewTextBoxColumn27.HeaderText = "CRITERE 3"
        Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        Me.DataGridViewTextBoxColumn27.ReadOnly = True
        '
        'DataGridViewTextBoxColumn28
        '
        Me.DataGridViewTextBoxColumn28.DataPropertyName = "c4"
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle21.Format = "N2"
        DataGridViewCellStyle21.NullValue = Nothing
        Me.DataGridViewTextBoxColumn28.DefaultCellStyle = DataGridViewCellStyle21
        Me.DataGridViewTextBoxColumn28.HeaderText = "CRITERE 4"
        Me.DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28"
        Me.DataGridViewTextBoxColumn28.ReadOnly = True
        '
        'DataGridViewTextBoxColumn29
        '
        Me.DataGridViewTextBoxColumn29.DataPropertyName = "c5"
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle22.Format = "N2"
        DataGridViewCellStyle22.NullValue = Nothing
        Me.DataGridViewTextBoxColumn29.DefaultCellStyle = DataGridViewCellStyle22
        Me.DataGridViewTextBoxColumn29.HeaderText = "CRITERE 5"
        Me.DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29"
        Me.DataGridViewTextBoxColumn29.ReadOnly = True
        '
        'DataGridViewTextBoxColumn30
        '
        Me.DataGridViewTextBoxColumn30.DataPropertyName = "T_res"
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle23.Format = "N2"
        DataGridViewCellStyle23.NullValue = Nothing
        Me.DataGridViewTextBoxColumn30.DefaultCellStyle = DataGridViewCellStyle23
        Me.DataGridViewTextBoxColumn30.HeaderText = "TOTAL RESSOURCE"
        Me.DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30"
        Me.DataGridViewTextBoxColumn30.ReadOnly = True
        '
        'DataGridViewTextBoxColumn31
        '
        Me.DataGridViewTextBoxColumn31.DataPropertyName = "T_comp"
        DataGridViewCellStyle24.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle24.Format = "N2"
        DataGridViewCellStyle24.NullValue = Nothing
        Me.DataGridViewTextBoxColumn31.DefaultCellStyle = DataGridViewCellStyle24
        Me.DataGridViewTextBoxColumn31.HeaderText = "TOTAL COMPETENCE"
        Me.DataGridViewTextBoxColumn31.Name = "DataGridViewTextBoxColumn31"
        Me.DataGridViewTextBoxColumn31.ReadOnly = True
        '
        'DataGridViewTextBoxColumn32
        '
        Me.DataGridViewTextBoxColumn32.DataPropertyName = "Total"
        DataGridViewCellStyle25.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle25.Format = "N2"
        DataGridViewCellStyle25.NullValue = Nothing
        Me.DataGridViewTextBoxColumn32.DefaultCellStyle = DataGridViewCellStyle25
        Me.DataGridViewTextBoxColumn32.HeaderText = "TOTAL EPREUVE"
        Me.DataGridViewTextBoxColumn32.Name = "DataGridViewTextBoxColumn32"
        Me.DataGridViewTextBoxColumn32.ReadOnly = True
        '
        'Detail_notesBindingSource
        '
        Me.Detail_notesBindingSource.DataMember = "detail_notes"
        Me.Detail_notesBindingSource.DataSource = Me.ModelDataSet
        '
        'm_detail_notes
        '
        Me.m_detail_notes.AutoSize = True
        Me.m_detail_notes.Cursor = System.Windows.Forms.Cursors.Hand
        Me.m_detail_notes.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_detail_notes.ForeColor = System.Drawing.Color.White
        Me.m_detail_notes.Location = New System.Drawing.Point(23, 194)
        Me.m_detail_notes.Name = "m_detail_notes"
        Me.m_detail_notes.Size = New System.Drawing.Size(148, 18)
        Me.m_detail_notes.TabIndex = 9
        Me.m_detail_notes.Text = "COPIER DETAILS NOTES"
        '
        'm_creer_correction
        '
        Me.m_creer_correction.AutoSize = True
        Me.m_creer_correction.Cursor = System.Windows.Forms.Cursors.Hand
        Me.m_creer_correction.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_creer_correction.ForeColor = System.Drawing.Color.White
        Me.m_creer_correction.Location = New System.Drawing.Point(23, 98)
        Me.m_creer_correction.Name = "m_creer_correction"
        Me.m_creer_correction.Size = New System.Drawing.Size(147, 18)
        Me.m_creer_correction.TabIndex = 8
        Me.m_creer_correction.Text = "CREER N° CORRECTION"
        '
        'm_creer_inscrit
        '
        Me.m_creer_inscrit.AutoSize = True
        Me.m_creer_inscrit.Cursor = System.Windows.Forms.Cursors.Hand
        Me.m_creer_inscrit.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_creer_inscrit.ForeColor = System.Drawing.Color.White
        Me.m_creer_inscrit.Location = New System.Drawing.Point(23, 74)
        Me.m_creer_inscrit.Name = "m_creer_inscrit"
        Me.m_creer_inscrit.Size = New System.Drawing.Size(103, 18)
        Me.m_creer_inscrit.TabIndex = 7
        Me.m_creer_inscrit.Text = "CREER N° TABLE"
        '
        'm_imprime_spéciaux
        '
        Me.m_imprime_spéciaux.AutoSize = True
        Me.m_imprime_spéciaux.Cursor = System.Windows.Forms.Cursors.Hand
        Me.m_imprime_spéciaux.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_imprime_spéciaux.ForeColor = System.Drawing.Color.White
        Me.m_imprime_spéciaux.Location = New System.Drawing.Point(23, 122)
        Me.m_imprime_spéciaux.Name = "m_imprime_spéciaux"
        Me.m_imprime_spéciaux.Size = New System.Drawing.Size(138, 18)
        Me.m_imprime_spéciaux.TabIndex = 6
        Me.m_imprime_spéciaux.Text = "CREER IMP. SPECIAUX"
        '
        'm_notes_ecrites
        '
        Me.m_notes_ecrites.AutoSize = True
        Me.m_notes_ecrites.Cursor = System.Windows.Forms.Cursors.Hand
        Me.m_notes_ecrites.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_notes_ecrites.ForeColor = System.Drawing.Color.White
        Me.m_notes_ecrites.Location = New System.Drawing.Point(23, 170)
        Me.m_notes_ecrites.Name = "m_notes_ecrites"
        Me.m_notes_ecrites.Size = New System.Drawing.Size(100, 18)
        Me.m_notes_ecrites.TabIndex = 5
        Me.m_notes_ecrites.Text = "NOTES ECRITES"
        '
        'm_notes_orales
        '
        Me.m_notes_orales.AutoSize = True
        Me.m_notes_orales.Cursor = System.Windows.Forms.Cursors.Hand
        Me.m_notes_orales.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_notes_orales.ForeColor = System.Drawing.Color.White
        Me.m_notes_orales.Location = New System.Drawing.Point(23, 146)
        Me.m_notes_orales.Name = "m_notes_orales"
        Me.m_notes_orales.Size = New System.Drawing.Size(99, 18)
        Me.m_notes_orales.TabIndex = 4
        Me.m_notes_orales.Text = "NOTES ORALES"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Haettenschweiler", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(1, 4)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(107, 50)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "Notes"
        '
        'Panel_preparation
        '
        Me.Panel_preparation.BackColor = System.Drawing.Color.Navy
        Me.Panel_preparation.Controls.Add(Me.m_contacts)
        Me.Panel_preparation.Controls.Add(Me.m_personnel)
        Me.Panel_preparation.Controls.Add(Me.m_base_etab)
        Me.Panel_preparation.Controls.Add(Me.m_commissions)
        Me.Panel_preparation.Controls.Add(Me.m_base_etablissement)
        Me.Panel_preparation.Controls.Add(Me.t_preparation)
        Me.Panel_preparation.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_preparation.Enabled = False
        Me.Panel_preparation.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel_preparation.Location = New System.Drawing.Point(409, 322)
        Me.Panel_preparation.Name = "Panel_preparation"
        Me.Panel_preparation.Size = New System.Drawing.Size(197, 288)
        Me.Panel_preparation.TabIndex = 6
        '
        'm_contacts
        '
        Me.m_contacts.AutoSize = True
        Me.m_contacts.Cursor = System.Windows.Forms.Cursors.Hand
        Me.m_contacts.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_contacts.ForeColor = System.Drawing.Color.White
        Me.m_contacts.Location = New System.Drawing.Point(23, 125)
        Me.m_contacts.Name = "m_contacts"
        Me.m_contacts.Size = New System.Drawing.Size(115, 18)
        Me.m_contacts.TabIndex = 13
        Me.m_contacts.Text = "GERER CONTACTS"
        '
        'm_personnel
        '
        Me.m_personnel.AutoSize = True
        Me.m_personnel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.m_personnel.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_personnel.ForeColor = System.Drawing.Color.White
        Me.m_personnel.Location = New System.Drawing.Point(23, 174)
        Me.m_personnel.Name = "m_personnel"
        Me.m_personnel.Size = New System.Drawing.Size(103, 18)
        Me.m_personnel.TabIndex = 12
        Me.m_personnel.Text = "FIC PERSONNEL"
        '
        'm_base_etab
        '
        Me.m_base_etab.AutoSize = True
        Me.m_base_etab.Cursor = System.Windows.Forms.Cursors.Hand
        Me.m_base_etab.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_base_etab.ForeColor = System.Drawing.Color.White
        Me.m_base_etab.Location = New System.Drawing.Point(23, 150)
        Me.m_base_etab.Name = "m_base_etab"
        Me.m_base_etab.Size = New System.Drawing.Size(172, 18)
        Me.m_base_etab.TabIndex = 11
        Me.m_base_etab.Text = "FIC. BASE ETABLISSEMENTS"
        '
        'm_commissions
        '
        Me.m_commissions.AutoSize = True
        Me.m_commissions.Cursor = System.Windows.Forms.Cursors.Hand
        Me.m_commissions.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_commissions.ForeColor = System.Drawing.Color.White
        Me.m_commissions.Location = New System.Drawing.Point(23, 102)
        Me.m_commissions.Name = "m_commissions"
        Me.m_commissions.Size = New System.Drawing.Size(141, 18)
        Me.m_commissions.TabIndex = 6
        Me.m_commissions.Text = "GERER COMMISSIONS"
        '
        'm_base_etablissement
        '
        Me.m_base_etablissement.AutoSize = True
        Me.m_base_etablissement.Cursor = System.Windows.Forms.Cursors.Hand
        Me.m_base_etablissement.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_base_etablissement.ForeColor = System.Drawing.Color.White
        Me.m_base_etablissement.Location = New System.Drawing.Point(23, 78)
        Me.m_base_etablissement.Name = "m_base_etablissement"
        Me.m_base_etablissement.Size = New System.Drawing.Size(146, 18)
        Me.m_base_etablissement.TabIndex = 5
        Me.m_base_etablissement.Text = "BASE ETABLISSEMENTS"
        '
        't_preparation
        '
        Me.t_preparation.AutoSize = True
        Me.t_preparation.Font = New System.Drawing.Font("Haettenschweiler", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_preparation.ForeColor = System.Drawing.Color.White
        Me.t_preparation.Location = New System.Drawing.Point(1, 4)
        Me.t_preparation.Name = "t_preparation"
        Me.t_preparation.Size = New System.Drawing.Size(198, 50)
        Me.t_preparation.TabIndex = 0
        Me.t_preparation.Text = "Préparation"
        '
        'etat_user
        '
        Me.etat_user.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.etat_user.BackColor = System.Drawing.Color.CadetBlue
        Me.etat_user.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.etat_user.ForeColor = System.Drawing.Color.White
        Me.etat_user.Location = New System.Drawing.Point(3, 613)
        Me.etat_user.Name = "etat_user"
        Me.etat_user.Size = New System.Drawing.Size(197, 18)
        Me.etat_user.TabIndex = 9
        Me.etat_user.Text = "user"
        '
        'Label_ia_iden
        '
        Me.Label_ia_iden.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label_ia_iden.BackColor = System.Drawing.Color.Green
        Me.Label_ia_iden.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_ia_iden.ForeColor = System.Drawing.Color.White
        Me.Label_ia_iden.Location = New System.Drawing.Point(206, 613)
        Me.Label_ia_iden.Name = "Label_ia_iden"
        Me.Label_ia_iden.Size = New System.Drawing.Size(197, 18)
        Me.Label_ia_iden.TabIndex = 10
        Me.Label_ia_iden.Text = "Ia / Iden"
        '
        'Label_centre
        '
        Me.Label_centre.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label_centre.BackColor = System.Drawing.Color.Navy
        Me.Label_centre.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_centre.ForeColor = System.Drawing.Color.White
        Me.Label_centre.Location = New System.Drawing.Point(409, 613)
        Me.Label_centre.Name = "Label_centre"
        Me.Label_centre.Size = New System.Drawing.Size(197, 18)
        Me.Label_centre.TabIndex = 11
        Me.Label_centre.Text = "centre"
        '
        'Label_etat
        '
        Me.Label_etat.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label_etat.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_etat.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_etat.ForeColor = System.Drawing.Color.White
        Me.Label_etat.Location = New System.Drawing.Point(613, 613)
        Me.Label_etat.Name = "Label_etat"
        Me.Label_etat.Size = New System.Drawing.Size(198, 18)
        Me.Label_etat.TabIndex = 12
        Me.Label_etat.Text = "Date"
        Me.Label_etat.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'centre_ComboBox
        '
        Me.centre_ComboBox.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.centre_ComboBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.centre_ComboBox.Cursor = System.Windows.Forms.Cursors.Hand
        Me.centre_ComboBox.DataSource = Me.R_centreBindingSource
        Me.centre_ComboBox.DisplayMember = "c4"
        Me.centre_ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.centre_ComboBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.centre_ComboBox.ForeColor = System.Drawing.Color.Black
        Me.centre_ComboBox.FormattingEnabled = True
        Me.centre_ComboBox.Location = New System.Drawing.Point(612, 3)
        Me.centre_ComboBox.Name = "centre_ComboBox"
        Me.centre_ComboBox.Size = New System.Drawing.Size(198, 22)
        Me.centre_ComboBox.TabIndex = 3
        Me.centre_ComboBox.ValueMember = "N_centre"
        '
        'ia_ComboBox
        '
        Me.ia_ComboBox.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ia_ComboBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ia_ComboBox.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ia_ComboBox.DataSource = Me.R_iaBindingSource
        Me.ia_ComboBox.DisplayMember = "c1"
        Me.ia_ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ia_ComboBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ia_ComboBox.ForeColor = System.Drawing.Color.Black
        Me.ia_ComboBox.FormattingEnabled = True
        Me.ia_ComboBox.Location = New System.Drawing.Point(206, 3)
        Me.ia_ComboBox.Name = "ia_ComboBox"
        Me.ia_ComboBox.Size = New System.Drawing.Size(197, 22)
        Me.ia_ComboBox.TabIndex = 1
        Me.ia_ComboBox.ValueMember = "c1"
        '
        'AnneeBindingSource
        '
        Me.AnneeBindingSource.DataMember = "annee"
        Me.AnneeBindingSource.DataSource = Me.ModelDataSet
        '
        'envoi_Panel
        '
        Me.envoi_Panel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.envoi_Panel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.envoi_Panel.Controls.Add(Me.id_destinataire)
        Me.envoi_Panel.Controls.Add(Me.bnt_envoi)
        Me.envoi_Panel.Controls.Add(Me.Label_ecrire)
        Me.envoi_Panel.Controls.Add(Me.message_fermer)
        Me.envoi_Panel.Controls.Add(Me.txt_message)
        Me.envoi_Panel.Location = New System.Drawing.Point(463, 541)
        Me.envoi_Panel.Name = "envoi_Panel"
        Me.envoi_Panel.Size = New System.Drawing.Size(304, 74)
        Me.envoi_Panel.TabIndex = 27
        Me.envoi_Panel.Visible = False
        '
        'id_destinataire
        '
        Me.id_destinataire.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.id_destinataire.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.id_destinataire.DataSource = Me.UtilisateurBindingSource
        Me.id_destinataire.DisplayMember = "utilisateur"
        Me.id_destinataire.FormattingEnabled = True
        Me.id_destinataire.Location = New System.Drawing.Point(125, 3)
        Me.id_destinataire.Name = "id_destinataire"
        Me.id_destinataire.Size = New System.Drawing.Size(159, 21)
        Me.id_destinataire.TabIndex = 33
        Me.id_destinataire.ValueMember = "id"
        '
        'bnt_envoi
        '
        Me.bnt_envoi.Image = My.Resources.Resources.personne_verte
        Me.bnt_envoi.Location = New System.Drawing.Point(264, 30)
        Me.bnt_envoi.Name = "bnt_envoi"
        Me.bnt_envoi.Size = New System.Drawing.Size(38, 39)
        Me.bnt_envoi.TabIndex = 34
        Me.bnt_envoi.UseVisualStyleBackColor = True
        '
        'Label_ecrire
        '
        Me.Label_ecrire.AutoSize = True
        Me.Label_ecrire.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_ecrire.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label_ecrire.Location = New System.Drawing.Point(73, 5)
        Me.Label_ecrire.Name = "Label_ecrire"
        Me.Label_ecrire.Size = New System.Drawing.Size(48, 16)
        Me.Label_ecrire.TabIndex = 32
        Me.Label_ecrire.Text = "Ecrire à:"
        '
        'message_fermer
        '
        Me.message_fermer.BackColor = System.Drawing.Color.Transparent
        Me.message_fermer.Cursor = System.Windows.Forms.Cursors.Hand
        Me.message_fermer.Image = My.Resources.Resources.fermer
        Me.message_fermer.Location = New System.Drawing.Point(283, 3)
        Me.message_fermer.Name = "message_fermer"
        Me.message_fermer.Size = New System.Drawing.Size(20, 21)
        Me.message_fermer.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.message_fermer.TabIndex = 28
        Me.message_fermer.TabStop = False
        '
        'txt_message
        '
        Me.txt_message.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txt_message.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_message.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_message.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txt_message.Location = New System.Drawing.Point(3, 30)
        Me.txt_message.Name = "txt_message"
        Me.txt_message.Size = New System.Drawing.Size(260, 39)
        Me.txt_message.TabIndex = 1
        Me.txt_message.Text = ""
        '
        'Timer_afficher
        '
        Me.Timer_afficher.Interval = 1000
        '
        'OpenFileDialog_choix
        '
        Me.OpenFileDialog_choix.SupportMultiDottedExtensions = True
        '
        'UtilisateurTableAdapter
        '
        Me.UtilisateurTableAdapter.ClearBeforeFill = True
        '
        'n_centreLabel
        '
        Me.n_centreLabel.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.R_centreBindingSource, "N_centre", True))
        Me.n_centreLabel.Location = New System.Drawing.Point(367, 13)
        Me.n_centreLabel.Name = "n_centreLabel"
        Me.n_centreLabel.Size = New System.Drawing.Size(0, 23)
        Me.n_centreLabel.TabIndex = 35
        Me.n_centreLabel.Text = "num_centre"
        '
        'Label_notification
        '
        Me.Label_notification.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MessagesBindingSource, "message", True))
        Me.Label_notification.Location = New System.Drawing.Point(84, 671)
        Me.Label_notification.Name = "Label_notification"
        Me.Label_notification.Size = New System.Drawing.Size(0, 23)
        Me.Label_notification.TabIndex = 36
        Me.Label_notification.Text = "Label5"
        '
        'Detail_notesTableAdapter
        '
        Me.Detail_notesTableAdapter.ClearBeforeFill = True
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
        'AnneeTableAdapter
        '
        Me.AnneeTableAdapter.ClearBeforeFill = True
        '
        'EtapeTableAdapter
        '
        Me.EtapeTableAdapter.ClearBeforeFill = True
        '
        'ExamenTableAdapter
        '
        Me.ExamenTableAdapter.ClearBeforeFill = True
        '
        'image_log
        '
        Me.image_log.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.image_log.BackColor = System.Drawing.Color.Transparent
        Me.image_log.BackgroundImage = My.Resources.Resources.photo
        Me.image_log.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.image_log.DataBindings.Add(New System.Windows.Forms.Binding("Image", Me.UtilisateurBindingSource, "chemin_login_fond", True))
        Me.image_log.Location = New System.Drawing.Point(762, 27)
        Me.image_log.Name = "image_log"
        Me.image_log.Size = New System.Drawing.Size(0, 0)
        Me.image_log.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.image_log.TabIndex = 37
        Me.image_log.TabStop = False
        '
        'barre
        '
        Me.barre.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.barre.Dock = System.Windows.Forms.DockStyle.None
        Me.barre.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.barre.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripLabel1, Me.x_aller, Me.x_an, Me.etat_barre, Me.x_ProgressBar})
        Me.barre.Location = New System.Drawing.Point(0, 4)
        Me.barre.Name = "barre"
        Me.barre.Size = New System.Drawing.Size(299, 25)
        Me.barre.TabIndex = 39
        Me.barre.Text = "ToolStrip1"
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.ForeColor = System.Drawing.Color.Blue
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(45, 22)
        Me.ToolStripLabel1.Text = "MENU"
        '
        'x_aller
        '
        Me.x_aller.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.x_aller.Enabled = False
        Me.x_aller.ForeColor = System.Drawing.Color.Blue
        Me.x_aller.Items.AddRange(New Object() {"ALLER A", "EXPLORER", "CENTRES", "RECHERCHER CENTRE", "ETABLISSEMENTS", "CANDIDATS", "DELIBERER", "DIPLOMES", "TRANSFERER", "IMPRIMER"})
        Me.x_aller.Name = "x_aller"
        Me.x_aller.Size = New System.Drawing.Size(140, 25)
        '
        'x_an
        '
        Me.x_an.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.x_an.Enabled = False
        Me.x_an.ForeColor = System.Drawing.Color.Blue
        Me.x_an.Name = "x_an"
        Me.x_an.Size = New System.Drawing.Size(75, 25)
        '
        'etat_barre
        '
        Me.etat_barre.ForeColor = System.Drawing.Color.Blue
        Me.etat_barre.Name = "etat_barre"
        Me.etat_barre.Size = New System.Drawing.Size(32, 22)
        Me.etat_barre.Text = "Prêt"
        '
        'x_ProgressBar
        '
        Me.x_ProgressBar.ForeColor = System.Drawing.Color.Blue
        Me.x_ProgressBar.Name = "x_ProgressBar"
        Me.x_ProgressBar.Size = New System.Drawing.Size(75, 26)
        Me.x_ProgressBar.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.x_ProgressBar.Visible = False
        '
        'candidat_OleDbCommand
        '
        Me.candidat_OleDbCommand.Connection = Me.candidat_OleDbConnection
        '
        'F_interface
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(826, 642)
        Me.ContextMenuStrip = Me.etape_ContextMenuStrip
        Me.Controls.Add(Me.barre)
        Me.Controls.Add(Me.image_log)
        Me.Controls.Add(Me.envoi_Panel)
        Me.Controls.Add(Me.Label_notification)
        Me.Controls.Add(Me.n_centreLabel)
        Me.Controls.Add(Me.grille_menu)
        Me.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "F_interface"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "F_interface"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.R_iaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ModelDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.R_idenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.R_centreBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MessagesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CentreBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NblienceBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grille_menu.ResumeLayout(False)
        Me.etape_ContextMenuStrip.ResumeLayout(False)
        Me.Panel_verrou.ResumeLayout(False)
        Me.Panel_verrou.PerformLayout()
        Me.Panel_centre.ResumeLayout(False)
        Me.Panel_centre.PerformLayout()
        Me.Panel_resultats.ResumeLayout(False)
        Me.Panel_resultats.PerformLayout()
        Me.Panel_parametres.ResumeLayout(False)
        Me.Panel_parametres.PerformLayout()
        Me.etat_Panel.ResumeLayout(False)
        Me.etat_Panel.PerformLayout()
        CType(Me.UtilisateurBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bnt_valider, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fermer_etat, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_candidats.ResumeLayout(False)
        Me.Panel_candidats.PerformLayout()
        CType(Me.EtapeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_outils.ResumeLayout(False)
        Me.Panel_outils.PerformLayout()
        Me.Panel_sortie.ResumeLayout(False)
        Me.Panel_sortie.PerformLayout()
        Me.panel_changer.ResumeLayout(False)
        Me.panel_changer.PerformLayout()
        CType(Me.ExamenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bnt_valider_changer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bnt_annuler_changer, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_notes.ResumeLayout(False)
        Me.Panel_notes.PerformLayout()
        CType(Me.Detail_notesDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Detail_notesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_preparation.ResumeLayout(False)
        Me.Panel_preparation.PerformLayout()
        CType(Me.AnneeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.envoi_Panel.ResumeLayout(False)
        Me.envoi_Panel.PerformLayout()
        CType(Me.message_fermer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LogutilisateurBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.image_log, System.ComponentModel.ISupportInitialize).EndInit()
        Me.barre.ResumeLayout(False)
        Me.barre.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
