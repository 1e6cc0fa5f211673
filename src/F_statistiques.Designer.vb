Partial Class F_statistiques
    Inherits System.Windows.Forms.Form

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Label10 As System.Windows.Forms.Label
        Dim Label12 As System.Windows.Forms.Label
        Dim Label13 As System.Windows.Forms.Label
        Dim Label14 As System.Windows.Forms.Label
        Dim Label15 As System.Windows.Forms.Label
        Dim Label16 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(F_statistiques))
        Dim DataGridViewCellStyle64 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle65 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle66 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle67 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle68 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle69 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle70 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle71 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle72 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle73 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle74 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle75 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle76 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle77 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle78 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle79 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle80 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle81 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle82 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle83 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle84 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle85 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle86 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle87 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle88 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle89 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle90 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.StatBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ModelDataSet = New Zalsatec.Net.modelDataSet()
        Me.Stat_allBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripLabel_etablissement = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ImprimerToolStripButton = New System.Windows.Forms.ToolStripDropDownButton()
        Me.StatistiqueParNiveauDétudeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StatistiquesToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ClassementToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NationalEtParÉtablissementToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.EtablissementsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ListeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripDropDownButton1 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.bnt_sortie_stats = New System.Windows.Forms.ToolStripMenuItem()
        Me.bnt_sortie_moyenne = New System.Windows.Forms.ToolStripMenuItem()
        Me.bnt_sortie_ecart = New System.Windows.Forms.ToolStripMenuItem()
        Me.bnt_calculer = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton()
        Me.Stat_allDataGridView = New System.Windows.Forms.DataGridView()
        Me.stat_ContextMenuStrip = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.SuivantToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrécédentToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RechercherToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CopierToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ChargerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.ComboBox_niveau_0 = New System.Windows.Forms.ComboBox()
        Me.r_etab_TextBox = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ComboBox_niveau_1 = New System.Windows.Forms.ComboBox()
        Me.RiaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RidenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.R_iaTableAdapter = New Zalsatec.Net.modelDataSetTableAdapters.r_iaTableAdapter()
        Me.R_idenTableAdapter = New Zalsatec.Net.modelDataSetTableAdapters.r_idenTableAdapter()
        Me.Moy_etabBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Moy_etabTableAdapter = New Zalsatec.Net.modelDataSetTableAdapters.moy_etabTableAdapter()
        Me.Ecart_etabBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Entete_noteBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Entete_noteTableAdapter = New Zalsatec.Net.modelDataSetTableAdapters.entete_noteTableAdapter()
        Me.E1TextBox = New System.Windows.Forms.TextBox()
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
        Me.Ecart_etabTableAdapter = New Zalsatec.Net.modelDataSetTableAdapters.ecart_etabTableAdapter()
        Me.StatTableAdapter = New Zalsatec.Net.modelDataSetTableAdapters.statTableAdapter()
        Me.stat_all = New System.Data.OleDb.OleDbCommand()
        Me.OleDbConnection_stat = New System.Data.OleDb.OleDbConnection()
        Me.stat_cfee = New System.Data.OleDb.OleDbCommand()
        Me.stat_six = New System.Data.OleDb.OleDbCommand()
        Me.OleDbCommand_stat = New System.Data.OleDb.OleDbCommand()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label_ta = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.tta = New System.Windows.Forms.Label()
        Me.ttp = New System.Windows.Forms.Label()
        Me.tti = New System.Windows.Forms.Label()
        Me.Inscrit_FilleTextBox = New System.Windows.Forms.TextBox()
        Me.Inscrit_GarconTextBox = New System.Windows.Forms.TextBox()
        Me.Present_FilleTextBox = New System.Windows.Forms.TextBox()
        Me.Present_GarconTextBox = New System.Windows.Forms.TextBox()
        Me.Admis_FilleTextBox = New System.Windows.Forms.TextBox()
        Me.Admis_GarconTextBox = New System.Windows.Forms.TextBox()
        Me.Etab_centreBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CentreBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Etab_centreTableAdapter = New Zalsatec.Net.modelDataSetTableAdapters.etab_centreTableAdapter()
        Me.CentreTableAdapter = New Zalsatec.Net.modelDataSetTableAdapters.centreTableAdapter()
        Me.Panel_erreur = New System.Windows.Forms.Panel()
        Me.fermer_erreur = New System.Windows.Forms.PictureBox()
        Me.Label_Ncentre = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.rechercher_TextBox = New System.Windows.Forms.TextBox()
        Me.Etab_centreDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column1 = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.parametres_Panel = New System.Windows.Forms.Panel()
        Me.choix_ComboBox = New System.Windows.Forms.ComboBox()
        Me.bnt_creer = New System.Windows.Forms.Label()
        Me.cl_CheckBox = New System.Windows.Forms.CheckBox()
        Me.fermer_parametres = New System.Windows.Forms.PictureBox()
        Me.arabe_CheckBox = New System.Windows.Forms.CheckBox()
        Me.francais_CheckBox = New System.Windows.Forms.CheckBox()
        Me.cfee_CheckBox = New System.Windows.Forms.CheckBox()
        Me.sixieme_CheckBox = New System.Windows.Forms.CheckBox()
        Me.general_CheckBox = New System.Windows.Forms.CheckBox()
        Me.Panel_stat = New System.Windows.Forms.Panel()
        Me.tx = New System.Windows.Forms.Label()
        Me.etta = New System.Windows.Forms.Label()
        Me.eti = New System.Windows.Forms.Label()
        Me.etp = New System.Windows.Forms.Label()
        Me.eta = New System.Windows.Forms.Label()
        Me.choix = New System.Windows.Forms.ComboBox()
        Me.Panel_total = New System.Windows.Forms.Panel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.LogutilisateurBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Log_utilisateurTableAdapter = New Zalsatec.Net.modelDataSetTableAdapters.log_utilisateurTableAdapter()
        Me.IaDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IdenDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EtablissementDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AutreDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.InscritFilleDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.InscritGarconDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TotalInscritDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PresentFilleDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PresentGarconDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TotalPresentDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AdmisFilleDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AdmisGarconDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TotalAdmisDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TauxPresentFilleDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TauxPresentGarconDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TauxPresentDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TauxAdmisFilleDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TauxAdmisGarconDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TauxAdmisDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NomstatDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NetablissementDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Label10 = New System.Windows.Forms.Label()
        Label12 = New System.Windows.Forms.Label()
        Label13 = New System.Windows.Forms.Label()
        Label14 = New System.Windows.Forms.Label()
        Label15 = New System.Windows.Forms.Label()
        Label16 = New System.Windows.Forms.Label()
        CType(Me.StatBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ModelDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Stat_allBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Stat_allBindingNavigator.SuspendLayout()
        CType(Me.Stat_allDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.stat_ContextMenuStrip.SuspendLayout()
        CType(Me.RiaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RidenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Moy_etabBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ecart_etabBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Entete_noteBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Etab_centreBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CentreBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_erreur.SuspendLayout()
        CType(Me.fermer_erreur, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Etab_centreDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.parametres_Panel.SuspendLayout()
        CType(Me.fermer_parametres, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_stat.SuspendLayout()
        Me.Panel_total.SuspendLayout()
        CType(Me.LogutilisateurBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label10
        '
        Label10.AutoSize = True
        Label10.BackColor = System.Drawing.Color.White
        Label10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Label10.Location = New System.Drawing.Point(428, 85)
        Label10.Name = "Taux_AdmisLabel"
        Label10.Size = New System.Drawing.Size(76, 13)
        Label10.TabIndex = 32
        Label10.Text = "TAUX ADMIS:"
        '
        'Label12
        '
        Label12.AutoSize = True
        Label12.BackColor = System.Drawing.Color.White
        Label12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Label12.Location = New System.Drawing.Point(428, 65)
        Label12.Name = "Total_AdmisLabel1"
        Label12.Size = New System.Drawing.Size(82, 13)
        Label12.TabIndex = 68
        Label12.Text = "TOTAL ADMIS:"
        '
        'Label13
        '
        Label13.AutoSize = True
        Label13.BackColor = System.Drawing.Color.White
        Label13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Label13.Location = New System.Drawing.Point(428, 25)
        Label13.Name = "Total_InscritLabel"
        Label13.Size = New System.Drawing.Size(91, 13)
        Label13.TabIndex = 69
        Label13.Text = "TOTAL INSCRIT:"
        '
        'Label14
        '
        Label14.AutoSize = True
        Label14.BackColor = System.Drawing.Color.White
        Label14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Label14.Location = New System.Drawing.Point(428, 45)
        Label14.Name = "Total_PresentLabel"
        Label14.Size = New System.Drawing.Size(99, 13)
        Label14.TabIndex = 70
        Label14.Text = "TOTAL PRESENT:"
        '
        'Label15
        '
        Label15.BackColor = System.Drawing.Color.White
        Label15.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.StatBindingSource, "Etablissement", True))
        Label15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Label15.Location = New System.Drawing.Point(42, 67)
        Label15.Name = "afficher_etablissement_Label"
        Label15.Size = New System.Drawing.Size(377, 13)
        Label15.TabIndex = 79
        Label15.Text = "établissement"
        Label15.Visible = False
        '
        'StatBindingSource
        '
        Me.StatBindingSource.DataMember = "stat"
        Me.StatBindingSource.DataSource = Me.ModelDataSet
        '
        'ModelDataSet
        '
        Me.ModelDataSet.DataSetName = "modelDataSet"
        Me.ModelDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label16
        '
        Label16.AutoSize = True
        Label16.BackColor = System.Drawing.Color.White
        Label16.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.StatBindingSource, "nom_stat", True))
        Label16.ForeColor = System.Drawing.Color.DarkGreen
        Label16.Location = New System.Drawing.Point(8, 3)
        Label16.Name = "Nom_statTextBox"
        Label16.Size = New System.Drawing.Size(49, 13)
        Label16.TabIndex = 80
        Label16.Text = "Nom stat"
        Label16.Visible = False
        '
        'Stat_allBindingNavigator
        '
        Me.Stat_allBindingNavigator.AddNewItem = Nothing
        Me.Stat_allBindingNavigator.CountItem = Nothing
        Me.Stat_allBindingNavigator.DeleteItem = Nothing
        Me.Stat_allBindingNavigator.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Stat_allBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorSeparator1, Me.ToolStripLabel_etablissement, Me.BindingNavigatorSeparator2, Me.ImprimerToolStripButton, Me.ToolStripSeparator5, Me.ToolStripButton2, Me.ToolStripLabel1, Me.ToolStripButton4, Me.ToolStripDropDownButton1, Me.bnt_calculer, Me.ToolStripSeparator2, Me.ToolStripButton3})
        Me.Stat_allBindingNavigator.Location = New System.Drawing.Point(0, 561)
        Me.Stat_allBindingNavigator.MoveFirstItem = Nothing
        Me.Stat_allBindingNavigator.MoveLastItem = Nothing
        Me.Stat_allBindingNavigator.MoveNextItem = Nothing
        Me.Stat_allBindingNavigator.MovePreviousItem = Nothing
        Me.Stat_allBindingNavigator.Name = "Stat_allBindingNavigator"
        Me.Stat_allBindingNavigator.PositionItem = Nothing
        Me.Stat_allBindingNavigator.Size = New System.Drawing.Size(809, 25)
        Me.Stat_allBindingNavigator.TabIndex = 2
        Me.Stat_allBindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripLabel_etablissement
        '
        Me.ToolStripLabel_etablissement.Name = "ToolStripLabel_etablissement"
        Me.ToolStripLabel_etablissement.Size = New System.Drawing.Size(113, 22)
        Me.ToolStripLabel_etablissement.Text = "Nb Etablissement:"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'ImprimerToolStripButton
        '
        Me.ImprimerToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ImprimerToolStripButton.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.StatistiqueParNiveauDétudeToolStripMenuItem, Me.StatistiquesToolStripMenuItem1, Me.ClassementToolStripMenuItem, Me.NationalEtParÉtablissementToolStripMenuItem})
        Me.ImprimerToolStripButton.Image = My.Resources.Resources.imprimer
        Me.ImprimerToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ImprimerToolStripButton.Name = "ImprimerToolStripButton"
        Me.ImprimerToolStripButton.Size = New System.Drawing.Size(29, 22)
        Me.ImprimerToolStripButton.Text = "&Imprimer"
        '
        'StatistiqueParNiveauDétudeToolStripMenuItem
        '
        Me.StatistiqueParNiveauDétudeToolStripMenuItem.Image = My.Resources.Resources.bilan
        Me.StatistiqueParNiveauDétudeToolStripMenuItem.Name = "StatistiqueParNiveauDétudeToolStripMenuItem"
        Me.StatistiqueParNiveauDétudeToolStripMenuItem.ShowShortcutKeys = False
        Me.StatistiqueParNiveauDétudeToolStripMenuItem.Size = New System.Drawing.Size(248, 22)
        Me.StatistiqueParNiveauDétudeToolStripMenuItem.Text = "Statistiques par niveau d'étude"
        '
        'StatistiquesToolStripMenuItem1
        '
        Me.StatistiquesToolStripMenuItem1.Image = My.Resources.Resources.bilan
        Me.StatistiquesToolStripMenuItem1.Name = "StatistiquesToolStripMenuItem1"
        Me.StatistiquesToolStripMenuItem1.Size = New System.Drawing.Size(248, 22)
        Me.StatistiquesToolStripMenuItem1.Text = "Statistiques"
        '
        'ClassementToolStripMenuItem
        '
        Me.ClassementToolStripMenuItem.Image = My.Resources.Resources.bilan
        Me.ClassementToolStripMenuItem.Name = "ClassementToolStripMenuItem"
        Me.ClassementToolStripMenuItem.Size = New System.Drawing.Size(248, 22)
        Me.ClassementToolStripMenuItem.Text = "Classement"
        '
        'NationalEtParÉtablissementToolStripMenuItem
        '
        Me.NationalEtParÉtablissementToolStripMenuItem.Image = My.Resources.Resources.bilan
        Me.NationalEtParÉtablissementToolStripMenuItem.Name = "NationalEtParÉtablissementToolStripMenuItem"
        Me.NationalEtParÉtablissementToolStripMenuItem.Size = New System.Drawing.Size(248, 22)
        Me.NationalEtParÉtablissementToolStripMenuItem.Text = "National et par établissement"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.Image = My.Resources.Resources.stat
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(123, 22)
        Me.ToolStripButton2.Text = "Créer statistique"
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(31, 22)
        Me.ToolStripLabel1.Text = "Prêt"
        '
        'ToolStripButton4
        '
        Me.ToolStripButton4.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EtablissementsToolStripMenuItem})
        Me.ToolStripButton4.Image = My.Resources.Resources.etat
        Me.ToolStripButton4.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton4.Name = "ToolStripButton4"
        Me.ToolStripButton4.Size = New System.Drawing.Size(81, 22)
        Me.ToolStripButton4.Text = "Afficher"
        '
        'EtablissementsToolStripMenuItem
        '
        Me.EtablissementsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ListeToolStripMenuItem})
        Me.EtablissementsToolStripMenuItem.Image = My.Resources.Resources.etablissement
        Me.EtablissementsToolStripMenuItem.Name = "EtablissementsToolStripMenuItem"
        Me.EtablissementsToolStripMenuItem.Size = New System.Drawing.Size(162, 22)
        Me.EtablissementsToolStripMenuItem.Text = "Etablissements"
        '
        'ListeToolStripMenuItem
        '
        Me.ListeToolStripMenuItem.Image = My.Resources.Resources.tout_afficher
        Me.ListeToolStripMenuItem.Name = "ListeToolStripMenuItem"
        Me.ListeToolStripMenuItem.Size = New System.Drawing.Size(162, 22)
        Me.ListeToolStripMenuItem.Text = "Liste Nationale"
        '
        'ToolStripDropDownButton1
        '
        Me.ToolStripDropDownButton1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.bnt_sortie_stats, Me.bnt_sortie_moyenne, Me.bnt_sortie_ecart})
        Me.ToolStripDropDownButton1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripDropDownButton1.Image = My.Resources.Resources.excel
        Me.ToolStripDropDownButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripDropDownButton1.Name = "ToolStripDropDownButton1"
        Me.ToolStripDropDownButton1.Size = New System.Drawing.Size(75, 22)
        Me.ToolStripDropDownButton1.Text = "Exporter"
        '
        'bnt_sortie_stats
        '
        Me.bnt_sortie_stats.Image = My.Resources.Resources.ok
        Me.bnt_sortie_stats.Name = "bnt_sortie_stats"
        Me.bnt_sortie_stats.Size = New System.Drawing.Size(128, 22)
        Me.bnt_sortie_stats.Text = "Statistiques"
        '
        'bnt_sortie_moyenne
        '
        Me.bnt_sortie_moyenne.Image = My.Resources.Resources.ok
        Me.bnt_sortie_moyenne.Name = "bnt_sortie_moyenne"
        Me.bnt_sortie_moyenne.Size = New System.Drawing.Size(128, 22)
        Me.bnt_sortie_moyenne.Text = "Moyenne"
        '
        'bnt_sortie_ecart
        '
        Me.bnt_sortie_ecart.Image = My.Resources.Resources.ok
        Me.bnt_sortie_ecart.Name = "bnt_sortie_ecart"
        Me.bnt_sortie_ecart.Size = New System.Drawing.Size(128, 22)
        Me.bnt_sortie_ecart.Text = "Ecart-type"
        '
        'bnt_calculer
        '
        Me.bnt_calculer.Image = My.Resources.Resources.note
        Me.bnt_calculer.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.bnt_calculer.Name = "bnt_calculer"
        Me.bnt_calculer.Size = New System.Drawing.Size(74, 22)
        Me.bnt_calculer.Text = "Calculer"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripButton3.Image = CType(resources.GetObject("ToolStripButton3.Image"), System.Drawing.Image)
        Me.ToolStripButton3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.Size = New System.Drawing.Size(71, 22)
        Me.ToolStripButton3.Text = "Charger"
        '
        'Stat_allDataGridView
        '
        Me.Stat_allDataGridView.AllowUserToAddRows = False
        Me.Stat_allDataGridView.AllowUserToDeleteRows = False
        Me.Stat_allDataGridView.AutoGenerateColumns = False
        Me.Stat_allDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.Stat_allDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle64.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle64.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle64.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle64.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle64.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle64.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle64.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Stat_allDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle64
        Me.Stat_allDataGridView.ColumnHeadersHeight = 45
        Me.Stat_allDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IaDataGridViewTextBoxColumn, Me.IdenDataGridViewTextBoxColumn, Me.EtablissementDataGridViewTextBoxColumn, Me.AutreDataGridViewTextBoxColumn, Me.InscritFilleDataGridViewTextBoxColumn, Me.InscritGarconDataGridViewTextBoxColumn, Me.TotalInscritDataGridViewTextBoxColumn, Me.PresentFilleDataGridViewTextBoxColumn, Me.PresentGarconDataGridViewTextBoxColumn, Me.TotalPresentDataGridViewTextBoxColumn, Me.AdmisFilleDataGridViewTextBoxColumn, Me.AdmisGarconDataGridViewTextBoxColumn, Me.TotalAdmisDataGridViewTextBoxColumn, Me.TauxPresentFilleDataGridViewTextBoxColumn, Me.TauxPresentGarconDataGridViewTextBoxColumn, Me.TauxPresentDataGridViewTextBoxColumn, Me.TauxAdmisFilleDataGridViewTextBoxColumn, Me.TauxAdmisGarconDataGridViewTextBoxColumn, Me.TauxAdmisDataGridViewTextBoxColumn, Me.NomstatDataGridViewTextBoxColumn, Me.NetablissementDataGridViewTextBoxColumn})
        Me.Stat_allDataGridView.DataSource = Me.StatBindingSource
        DataGridViewCellStyle65.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle65.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle65.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle65.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle65.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle65.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle65.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Stat_allDataGridView.DefaultCellStyle = DataGridViewCellStyle65
        Me.Stat_allDataGridView.Location = New System.Drawing.Point(1, 0)
        Me.Stat_allDataGridView.Name = "Stat_allDataGridView"
        Me.Stat_allDataGridView.ReadOnly = True
        DataGridViewCellStyle66.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle66.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle66.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle66.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle66.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle66.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle66.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Stat_allDataGridView.RowHeadersDefaultCellStyle = DataGridViewCellStyle66
        Me.Stat_allDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Stat_allDataGridView.Size = New System.Drawing.Size(807, 458)
        Me.Stat_allDataGridView.TabIndex = 0
        '
        'stat_ContextMenuStrip
        '
        Me.stat_ContextMenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SuivantToolStripMenuItem, Me.PrécédentToolStripMenuItem, Me.RechercherToolStripMenuItem, Me.CopierToolStripMenuItem, Me.ToolStripSeparator1, Me.ChargerToolStripMenuItem})
        Me.stat_ContextMenuStrip.Name = "ContextMenuStrip1"
        Me.stat_ContextMenuStrip.Size = New System.Drawing.Size(187, 120)
        '
        'SuivantToolStripMenuItem
        '
        Me.SuivantToolStripMenuItem.Image = My.Resources.Resources.suivant1
        Me.SuivantToolStripMenuItem.Name = "SuivantToolStripMenuItem"
        Me.SuivantToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.SuivantToolStripMenuItem.Size = New System.Drawing.Size(186, 22)
        Me.SuivantToolStripMenuItem.Text = "Suivant"
        '
        'PrécédentToolStripMenuItem
        '
        Me.PrécédentToolStripMenuItem.Image = My.Resources.Resources.precedent1
        Me.PrécédentToolStripMenuItem.Name = "PrécédentToolStripMenuItem"
        Me.PrécédentToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.P), System.Windows.Forms.Keys)
        Me.PrécédentToolStripMenuItem.Size = New System.Drawing.Size(186, 22)
        Me.PrécédentToolStripMenuItem.Text = "Précédent"
        '
        'RechercherToolStripMenuItem
        '
        Me.RechercherToolStripMenuItem.Image = My.Resources.Resources.Orb_Search
        Me.RechercherToolStripMenuItem.Name = "RechercherToolStripMenuItem"
        Me.RechercherToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.R), System.Windows.Forms.Keys)
        Me.RechercherToolStripMenuItem.Size = New System.Drawing.Size(186, 22)
        Me.RechercherToolStripMenuItem.Text = "Rechercher"
        '
        'CopierToolStripMenuItem
        '
        Me.CopierToolStripMenuItem.Image = My.Resources.Resources.fichier
        Me.CopierToolStripMenuItem.Name = "CopierToolStripMenuItem"
        Me.CopierToolStripMenuItem.Size = New System.Drawing.Size(186, 22)
        Me.CopierToolStripMenuItem.Text = "Copier"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(183, 6)
        '
        'ChargerToolStripMenuItem
        '
        Me.ChargerToolStripMenuItem.Image = My.Resources.Resources.transfert
        Me.ChargerToolStripMenuItem.Name = "ChargerToolStripMenuItem"
        Me.ChargerToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)
        Me.ChargerToolStripMenuItem.Size = New System.Drawing.Size(186, 22)
        Me.ChargerToolStripMenuItem.Text = "Charger"
        '
        'RichTextBox1
        '
        Me.RichTextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox1.Enabled = False
        Me.RichTextBox1.Location = New System.Drawing.Point(54, 73)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.ReadOnly = True
        Me.RichTextBox1.Size = New System.Drawing.Size(0, 27)
        Me.RichTextBox1.TabIndex = 73
        Me.RichTextBox1.TabStop = False
        Me.RichTextBox1.Text = ""
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(8, 23)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(32, 13)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "PAR:"
        '
        'ComboBox_niveau_0
        '
        Me.ComboBox_niveau_0.BackColor = System.Drawing.Color.White
        Me.ComboBox_niveau_0.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ComboBox_niveau_0.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_niveau_0.FormattingEnabled = True
        Me.ComboBox_niveau_0.Items.AddRange(New Object() {"NATIONAL", "IA", "IEF"})
        Me.ComboBox_niveau_0.Location = New System.Drawing.Point(42, 20)
        Me.ComboBox_niveau_0.MaxDropDownItems = 4
        Me.ComboBox_niveau_0.Name = "ComboBox_niveau_0"
        Me.ComboBox_niveau_0.Size = New System.Drawing.Size(117, 21)
        Me.ComboBox_niveau_0.TabIndex = 1
        '
        'r_etab_TextBox
        '
        Me.r_etab_TextBox.BackColor = System.Drawing.Color.White
        Me.r_etab_TextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.r_etab_TextBox.Location = New System.Drawing.Point(163, 49)
        Me.r_etab_TextBox.Name = "r_etab_TextBox"
        Me.r_etab_TextBox.Size = New System.Drawing.Size(256, 13)
        Me.r_etab_TextBox.TabIndex = 6
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(39, 49)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(99, 13)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "ETABLISSEMENT:"
        '
        'ComboBox_niveau_1
        '
        Me.ComboBox_niveau_1.BackColor = System.Drawing.Color.White
        Me.ComboBox_niveau_1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ComboBox_niveau_1.DataSource = Me.RiaBindingSource
        Me.ComboBox_niveau_1.DisplayMember = "c1"
        Me.ComboBox_niveau_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_niveau_1.FormattingEnabled = True
        Me.ComboBox_niveau_1.Location = New System.Drawing.Point(162, 20)
        Me.ComboBox_niveau_1.MaxDropDownItems = 4
        Me.ComboBox_niveau_1.Name = "ComboBox_niveau_1"
        Me.ComboBox_niveau_1.Size = New System.Drawing.Size(136, 21)
        Me.ComboBox_niveau_1.TabIndex = 0
        Me.ComboBox_niveau_1.ValueMember = "c1"
        Me.ComboBox_niveau_1.Visible = False
        '
        'RiaBindingSource
        '
        Me.RiaBindingSource.DataMember = "r_ia"
        Me.RiaBindingSource.DataSource = Me.ModelDataSet
        '
        'RidenBindingSource
        '
        Me.RidenBindingSource.DataMember = "r_iden"
        Me.RidenBindingSource.DataSource = Me.ModelDataSet
        '
        'R_iaTableAdapter
        '
        Me.R_iaTableAdapter.ClearBeforeFill = True
        '
        'R_idenTableAdapter
        '
        Me.R_idenTableAdapter.ClearBeforeFill = True
        '
        'Moy_etabBindingSource
        '
        Me.Moy_etabBindingSource.DataMember = "moy_etab"
        Me.Moy_etabBindingSource.DataSource = Me.ModelDataSet
        '
        'Moy_etabTableAdapter
        '
        Me.Moy_etabTableAdapter.ClearBeforeFill = True
        '
        'Ecart_etabBindingSource
        '
        Me.Ecart_etabBindingSource.DataMember = "ecart_etab"
        Me.Ecart_etabBindingSource.DataSource = Me.ModelDataSet
        '
        'Entete_noteBindingSource
        '
        Me.Entete_noteBindingSource.DataMember = "entete_note"
        Me.Entete_noteBindingSource.DataSource = Me.ModelDataSet
        '
        'Entete_noteTableAdapter
        '
        Me.Entete_noteTableAdapter.ClearBeforeFill = True
        '
        'E1TextBox
        '
        Me.E1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Entete_noteBindingSource, "e1", True))
        Me.E1TextBox.Enabled = False
        Me.E1TextBox.Location = New System.Drawing.Point(293, 141)
        Me.E1TextBox.Name = "E1TextBox"
        Me.E1TextBox.Size = New System.Drawing.Size(0, 20)
        Me.E1TextBox.TabIndex = 8
        '
        'E2TextBox
        '
        Me.E2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Entete_noteBindingSource, "e2", True))
        Me.E2TextBox.Enabled = False
        Me.E2TextBox.Location = New System.Drawing.Point(293, 141)
        Me.E2TextBox.Name = "E2TextBox"
        Me.E2TextBox.Size = New System.Drawing.Size(0, 20)
        Me.E2TextBox.TabIndex = 10
        '
        'E3TextBox
        '
        Me.E3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Entete_noteBindingSource, "e3", True))
        Me.E3TextBox.Enabled = False
        Me.E3TextBox.Location = New System.Drawing.Point(293, 141)
        Me.E3TextBox.Name = "E3TextBox"
        Me.E3TextBox.Size = New System.Drawing.Size(0, 20)
        Me.E3TextBox.TabIndex = 12
        '
        'E4TextBox
        '
        Me.E4TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Entete_noteBindingSource, "e4", True))
        Me.E4TextBox.Enabled = False
        Me.E4TextBox.Location = New System.Drawing.Point(293, 141)
        Me.E4TextBox.Name = "E4TextBox"
        Me.E4TextBox.Size = New System.Drawing.Size(0, 20)
        Me.E4TextBox.TabIndex = 14
        '
        'E5TextBox
        '
        Me.E5TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Entete_noteBindingSource, "e5", True))
        Me.E5TextBox.Enabled = False
        Me.E5TextBox.Location = New System.Drawing.Point(293, 141)
        Me.E5TextBox.Name = "E5TextBox"
        Me.E5TextBox.Size = New System.Drawing.Size(0, 20)
        Me.E5TextBox.TabIndex = 16
        '
        'E6TextBox
        '
        Me.E6TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Entete_noteBindingSource, "e6", True))
        Me.E6TextBox.Enabled = False
        Me.E6TextBox.Location = New System.Drawing.Point(293, 141)
        Me.E6TextBox.Name = "E6TextBox"
        Me.E6TextBox.Size = New System.Drawing.Size(0, 20)
        Me.E6TextBox.TabIndex = 18
        '
        'E7TextBox
        '
        Me.E7TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Entete_noteBindingSource, "e7", True))
        Me.E7TextBox.Enabled = False
        Me.E7TextBox.Location = New System.Drawing.Point(293, 141)
        Me.E7TextBox.Name = "E7TextBox"
        Me.E7TextBox.Size = New System.Drawing.Size(0, 20)
        Me.E7TextBox.TabIndex = 20
        '
        'E8TextBox
        '
        Me.E8TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Entete_noteBindingSource, "e8", True))
        Me.E8TextBox.Enabled = False
        Me.E8TextBox.Location = New System.Drawing.Point(293, 141)
        Me.E8TextBox.Name = "E8TextBox"
        Me.E8TextBox.Size = New System.Drawing.Size(0, 20)
        Me.E8TextBox.TabIndex = 22
        '
        'E9TextBox
        '
        Me.E9TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Entete_noteBindingSource, "e9", True))
        Me.E9TextBox.Enabled = False
        Me.E9TextBox.Location = New System.Drawing.Point(293, 141)
        Me.E9TextBox.Name = "E9TextBox"
        Me.E9TextBox.Size = New System.Drawing.Size(0, 20)
        Me.E9TextBox.TabIndex = 24
        '
        'E10TextBox
        '
        Me.E10TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Entete_noteBindingSource, "e10", True))
        Me.E10TextBox.Enabled = False
        Me.E10TextBox.Location = New System.Drawing.Point(293, 141)
        Me.E10TextBox.Name = "E10TextBox"
        Me.E10TextBox.Size = New System.Drawing.Size(0, 20)
        Me.E10TextBox.TabIndex = 26
        '
        'E11TextBox
        '
        Me.E11TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Entete_noteBindingSource, "e11", True))
        Me.E11TextBox.Enabled = False
        Me.E11TextBox.Location = New System.Drawing.Point(293, 141)
        Me.E11TextBox.Name = "E11TextBox"
        Me.E11TextBox.Size = New System.Drawing.Size(0, 20)
        Me.E11TextBox.TabIndex = 28
        '
        'E12TextBox
        '
        Me.E12TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Entete_noteBindingSource, "e12", True))
        Me.E12TextBox.Enabled = False
        Me.E12TextBox.Location = New System.Drawing.Point(293, 141)
        Me.E12TextBox.Name = "E12TextBox"
        Me.E12TextBox.Size = New System.Drawing.Size(0, 20)
        Me.E12TextBox.TabIndex = 30
        '
        'E13TextBox
        '
        Me.E13TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Entete_noteBindingSource, "e13", True))
        Me.E13TextBox.Enabled = False
        Me.E13TextBox.Location = New System.Drawing.Point(293, 141)
        Me.E13TextBox.Name = "E13TextBox"
        Me.E13TextBox.Size = New System.Drawing.Size(0, 20)
        Me.E13TextBox.TabIndex = 32
        '
        'E14TextBox
        '
        Me.E14TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Entete_noteBindingSource, "e14", True))
        Me.E14TextBox.Enabled = False
        Me.E14TextBox.Location = New System.Drawing.Point(293, 141)
        Me.E14TextBox.Name = "E14TextBox"
        Me.E14TextBox.Size = New System.Drawing.Size(0, 20)
        Me.E14TextBox.TabIndex = 34
        '
        'E15TextBox
        '
        Me.E15TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Entete_noteBindingSource, "e15", True))
        Me.E15TextBox.Enabled = False
        Me.E15TextBox.Location = New System.Drawing.Point(293, 141)
        Me.E15TextBox.Name = "E15TextBox"
        Me.E15TextBox.Size = New System.Drawing.Size(0, 20)
        Me.E15TextBox.TabIndex = 36
        '
        'E16TextBox
        '
        Me.E16TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Entete_noteBindingSource, "e16", True))
        Me.E16TextBox.Enabled = False
        Me.E16TextBox.Location = New System.Drawing.Point(293, 141)
        Me.E16TextBox.Name = "E16TextBox"
        Me.E16TextBox.Size = New System.Drawing.Size(0, 20)
        Me.E16TextBox.TabIndex = 38
        '
        'E17TextBox
        '
        Me.E17TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Entete_noteBindingSource, "e17", True))
        Me.E17TextBox.Enabled = False
        Me.E17TextBox.Location = New System.Drawing.Point(293, 141)
        Me.E17TextBox.Name = "E17TextBox"
        Me.E17TextBox.Size = New System.Drawing.Size(0, 20)
        Me.E17TextBox.TabIndex = 40
        '
        'E18TextBox
        '
        Me.E18TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Entete_noteBindingSource, "e18", True))
        Me.E18TextBox.Enabled = False
        Me.E18TextBox.Location = New System.Drawing.Point(293, 141)
        Me.E18TextBox.Name = "E18TextBox"
        Me.E18TextBox.Size = New System.Drawing.Size(0, 20)
        Me.E18TextBox.TabIndex = 42
        '
        'E19TextBox
        '
        Me.E19TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Entete_noteBindingSource, "e19", True))
        Me.E19TextBox.Enabled = False
        Me.E19TextBox.Location = New System.Drawing.Point(293, 141)
        Me.E19TextBox.Name = "E19TextBox"
        Me.E19TextBox.Size = New System.Drawing.Size(0, 20)
        Me.E19TextBox.TabIndex = 44
        '
        'E20TextBox
        '
        Me.E20TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Entete_noteBindingSource, "e20", True))
        Me.E20TextBox.Enabled = False
        Me.E20TextBox.Location = New System.Drawing.Point(293, 141)
        Me.E20TextBox.Name = "E20TextBox"
        Me.E20TextBox.Size = New System.Drawing.Size(0, 20)
        Me.E20TextBox.TabIndex = 46
        '
        'E21TextBox
        '
        Me.E21TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Entete_noteBindingSource, "e21", True))
        Me.E21TextBox.Enabled = False
        Me.E21TextBox.Location = New System.Drawing.Point(293, 141)
        Me.E21TextBox.Name = "E21TextBox"
        Me.E21TextBox.Size = New System.Drawing.Size(0, 20)
        Me.E21TextBox.TabIndex = 48
        '
        'E22TextBox
        '
        Me.E22TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Entete_noteBindingSource, "e22", True))
        Me.E22TextBox.Enabled = False
        Me.E22TextBox.Location = New System.Drawing.Point(293, 141)
        Me.E22TextBox.Name = "E22TextBox"
        Me.E22TextBox.Size = New System.Drawing.Size(0, 20)
        Me.E22TextBox.TabIndex = 50
        '
        'E23TextBox
        '
        Me.E23TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Entete_noteBindingSource, "e23", True))
        Me.E23TextBox.Enabled = False
        Me.E23TextBox.Location = New System.Drawing.Point(293, 141)
        Me.E23TextBox.Name = "E23TextBox"
        Me.E23TextBox.Size = New System.Drawing.Size(0, 20)
        Me.E23TextBox.TabIndex = 52
        '
        'E24TextBox
        '
        Me.E24TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Entete_noteBindingSource, "e24", True))
        Me.E24TextBox.Enabled = False
        Me.E24TextBox.Location = New System.Drawing.Point(293, 141)
        Me.E24TextBox.Name = "E24TextBox"
        Me.E24TextBox.Size = New System.Drawing.Size(0, 20)
        Me.E24TextBox.TabIndex = 54
        '
        'E25TextBox
        '
        Me.E25TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Entete_noteBindingSource, "e25", True))
        Me.E25TextBox.Enabled = False
        Me.E25TextBox.Location = New System.Drawing.Point(293, 141)
        Me.E25TextBox.Name = "E25TextBox"
        Me.E25TextBox.Size = New System.Drawing.Size(0, 20)
        Me.E25TextBox.TabIndex = 56
        '
        'E26TextBox
        '
        Me.E26TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Entete_noteBindingSource, "e26", True))
        Me.E26TextBox.Enabled = False
        Me.E26TextBox.Location = New System.Drawing.Point(293, 141)
        Me.E26TextBox.Name = "E26TextBox"
        Me.E26TextBox.Size = New System.Drawing.Size(0, 20)
        Me.E26TextBox.TabIndex = 58
        '
        'E27TextBox
        '
        Me.E27TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Entete_noteBindingSource, "e27", True))
        Me.E27TextBox.Enabled = False
        Me.E27TextBox.Location = New System.Drawing.Point(293, 141)
        Me.E27TextBox.Name = "E27TextBox"
        Me.E27TextBox.Size = New System.Drawing.Size(0, 20)
        Me.E27TextBox.TabIndex = 60
        '
        'E28TextBox
        '
        Me.E28TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Entete_noteBindingSource, "e28", True))
        Me.E28TextBox.Enabled = False
        Me.E28TextBox.Location = New System.Drawing.Point(293, 141)
        Me.E28TextBox.Name = "E28TextBox"
        Me.E28TextBox.Size = New System.Drawing.Size(0, 20)
        Me.E28TextBox.TabIndex = 62
        '
        'E29TextBox
        '
        Me.E29TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Entete_noteBindingSource, "e29", True))
        Me.E29TextBox.Enabled = False
        Me.E29TextBox.Location = New System.Drawing.Point(293, 141)
        Me.E29TextBox.Name = "E29TextBox"
        Me.E29TextBox.Size = New System.Drawing.Size(0, 20)
        Me.E29TextBox.TabIndex = 64
        '
        'E30TextBox
        '
        Me.E30TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Entete_noteBindingSource, "e30", True))
        Me.E30TextBox.Enabled = False
        Me.E30TextBox.Location = New System.Drawing.Point(293, 141)
        Me.E30TextBox.Name = "E30TextBox"
        Me.E30TextBox.Size = New System.Drawing.Size(0, 20)
        Me.E30TextBox.TabIndex = 66
        '
        'Ecart_etabTableAdapter
        '
        Me.Ecart_etabTableAdapter.ClearBeforeFill = True
        '
        'StatTableAdapter
        '
        Me.StatTableAdapter.ClearBeforeFill = True
        '
        'stat_all
        '
        Me.stat_all.CommandText = "stat_all"
        Me.stat_all.CommandType = System.Data.CommandType.StoredProcedure
        Me.stat_all.Connection = Me.OleDbConnection_stat
        '
        'stat_cfee
        '
        Me.stat_cfee.CommandText = "stat_cfee"
        Me.stat_cfee.CommandType = System.Data.CommandType.StoredProcedure
        Me.stat_cfee.Connection = Me.OleDbConnection_stat
        '
        'stat_six
        '
        Me.stat_six.CommandText = "stat_six"
        Me.stat_six.CommandType = System.Data.CommandType.StoredProcedure
        Me.stat_six.Connection = Me.OleDbConnection_stat
        '
        'OleDbCommand_stat
        '
        Me.OleDbCommand_stat.Connection = Me.OleDbConnection_stat
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.White
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label7.Location = New System.Drawing.Point(4, 85)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(73, 13)
        Me.Label7.TabIndex = 32
        Me.Label7.Text = "TAUX ADMIS"
        '
        'Label_ta
        '
        Me.Label_ta.BackColor = System.Drawing.Color.White
        Me.Label_ta.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_ta.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label_ta.Location = New System.Drawing.Point(99, 85)
        Me.Label_ta.Name = "Label_ta"
        Me.Label_ta.Size = New System.Drawing.Size(90, 15)
        Me.Label_ta.TabIndex = 31
        Me.Label_ta.Text = "0"
        Me.Label_ta.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.White
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(4, 65)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(77, 15)
        Me.Label5.TabIndex = 5
        Me.Label5.Text = "ADMIS:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.White
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(4, 45)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(68, 13)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "PRESENTS:"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.White
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(4, 25)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(77, 16)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "INSCRITS:"
        '
        'tta
        '
        Me.tta.BackColor = System.Drawing.Color.White
        Me.tta.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tta.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tta.Location = New System.Drawing.Point(99, 65)
        Me.tta.Name = "tta"
        Me.tta.Size = New System.Drawing.Size(90, 15)
        Me.tta.TabIndex = 2
        Me.tta.Text = "0"
        Me.tta.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'ttp
        '
        Me.ttp.BackColor = System.Drawing.Color.White
        Me.ttp.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ttp.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ttp.Location = New System.Drawing.Point(99, 45)
        Me.ttp.Name = "ttp"
        Me.ttp.Size = New System.Drawing.Size(90, 15)
        Me.ttp.TabIndex = 1
        Me.ttp.Text = "0"
        Me.ttp.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'tti
        '
        Me.tti.BackColor = System.Drawing.Color.White
        Me.tti.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tti.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tti.Location = New System.Drawing.Point(99, 25)
        Me.tti.Name = "tti"
        Me.tti.Size = New System.Drawing.Size(90, 16)
        Me.tti.TabIndex = 0
        Me.tti.Text = "0"
        Me.tti.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Inscrit_FilleTextBox
        '
        Me.Inscrit_FilleTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.StatBindingSource, "Inscrit Fille", True))
        Me.Inscrit_FilleTextBox.Location = New System.Drawing.Point(12, 379)
        Me.Inscrit_FilleTextBox.Name = "Inscrit_FilleTextBox"
        Me.Inscrit_FilleTextBox.Size = New System.Drawing.Size(0, 20)
        Me.Inscrit_FilleTextBox.TabIndex = 73
        Me.Inscrit_FilleTextBox.TabStop = False
        '
        'Inscrit_GarconTextBox
        '
        Me.Inscrit_GarconTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.StatBindingSource, "Inscrit Garcon", True))
        Me.Inscrit_GarconTextBox.Location = New System.Drawing.Point(118, 379)
        Me.Inscrit_GarconTextBox.Name = "Inscrit_GarconTextBox"
        Me.Inscrit_GarconTextBox.Size = New System.Drawing.Size(0, 20)
        Me.Inscrit_GarconTextBox.TabIndex = 73
        Me.Inscrit_GarconTextBox.TabStop = False
        '
        'Present_FilleTextBox
        '
        Me.Present_FilleTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.StatBindingSource, "Present Fille", True))
        Me.Present_FilleTextBox.Location = New System.Drawing.Point(224, 379)
        Me.Present_FilleTextBox.Name = "Present_FilleTextBox"
        Me.Present_FilleTextBox.Size = New System.Drawing.Size(0, 20)
        Me.Present_FilleTextBox.TabIndex = 73
        Me.Present_FilleTextBox.TabStop = False
        '
        'Present_GarconTextBox
        '
        Me.Present_GarconTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.StatBindingSource, "Present Garcon", True))
        Me.Present_GarconTextBox.Location = New System.Drawing.Point(330, 379)
        Me.Present_GarconTextBox.Name = "Present_GarconTextBox"
        Me.Present_GarconTextBox.Size = New System.Drawing.Size(0, 20)
        Me.Present_GarconTextBox.TabIndex = 73
        Me.Present_GarconTextBox.TabStop = False
        '
        'Admis_FilleTextBox
        '
        Me.Admis_FilleTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.StatBindingSource, "Admis Fille", True))
        Me.Admis_FilleTextBox.Location = New System.Drawing.Point(436, 379)
        Me.Admis_FilleTextBox.Name = "Admis_FilleTextBox"
        Me.Admis_FilleTextBox.Size = New System.Drawing.Size(0, 20)
        Me.Admis_FilleTextBox.TabIndex = 73
        Me.Admis_FilleTextBox.TabStop = False
        '
        'Admis_GarconTextBox
        '
        Me.Admis_GarconTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.StatBindingSource, "Admis Garcon", True))
        Me.Admis_GarconTextBox.Location = New System.Drawing.Point(542, 379)
        Me.Admis_GarconTextBox.Name = "Admis_GarconTextBox"
        Me.Admis_GarconTextBox.Size = New System.Drawing.Size(0, 20)
        Me.Admis_GarconTextBox.TabIndex = 74
        Me.Admis_GarconTextBox.TabStop = False
        '
        'Etab_centreBindingSource
        '
        Me.Etab_centreBindingSource.DataMember = "etab_centre"
        Me.Etab_centreBindingSource.DataSource = Me.ModelDataSet
        '
        'CentreBindingSource
        '
        Me.CentreBindingSource.DataMember = "centre"
        Me.CentreBindingSource.DataSource = Me.ModelDataSet
        '
        'Etab_centreTableAdapter
        '
        Me.Etab_centreTableAdapter.ClearBeforeFill = True
        '
        'CentreTableAdapter
        '
        Me.CentreTableAdapter.ClearBeforeFill = True
        '
        'Panel_erreur
        '
        Me.Panel_erreur.Controls.Add(Me.fermer_erreur)
        Me.Panel_erreur.Controls.Add(Me.Label_Ncentre)
        Me.Panel_erreur.Controls.Add(Me.Label8)
        Me.Panel_erreur.Controls.Add(Me.rechercher_TextBox)
        Me.Panel_erreur.Controls.Add(Me.Etab_centreDataGridView)
        Me.Panel_erreur.Location = New System.Drawing.Point(0, 0)
        Me.Panel_erreur.Name = "Panel_erreur"
        Me.Panel_erreur.Size = New System.Drawing.Size(809, 558)
        Me.Panel_erreur.TabIndex = 76
        Me.Panel_erreur.Visible = False
        '
        'fermer_erreur
        '
        Me.fermer_erreur.Cursor = System.Windows.Forms.Cursors.Hand
        Me.fermer_erreur.Image = My.Resources.Resources.fermer
        Me.fermer_erreur.Location = New System.Drawing.Point(790, 0)
        Me.fermer_erreur.Name = "fermer_erreur"
        Me.fermer_erreur.Size = New System.Drawing.Size(17, 17)
        Me.fermer_erreur.TabIndex = 36
        Me.fermer_erreur.TabStop = False
        '
        'Label_Ncentre
        '
        Me.Label_Ncentre.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Etab_centreBindingSource, "N_centre", True))
        Me.Label_Ncentre.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Ncentre.Location = New System.Drawing.Point(631, 513)
        Me.Label_Ncentre.Name = "Label_Ncentre"
        Me.Label_Ncentre.Size = New System.Drawing.Size(0, 20)
        Me.Label_Ncentre.TabIndex = 39
        Me.Label_Ncentre.Text = "N_centre"
        Me.Label_Ncentre.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(9, 533)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(163, 13)
        Me.Label8.TabIndex = 38
        Me.Label8.Text = "TROUVER L'ETABLISSEMENT:"
        '
        'rechercher_TextBox
        '
        Me.rechercher_TextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.rechercher_TextBox.Location = New System.Drawing.Point(170, 533)
        Me.rechercher_TextBox.Name = "rechercher_TextBox"
        Me.rechercher_TextBox.Size = New System.Drawing.Size(271, 13)
        Me.rechercher_TextBox.TabIndex = 37
        '
        'Etab_centreDataGridView
        '
        Me.Etab_centreDataGridView.AllowUserToAddRows = False
        Me.Etab_centreDataGridView.AutoGenerateColumns = False
        Me.Etab_centreDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.Etab_centreDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle67.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle67.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle67.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle67.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle67.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle67.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle67.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Etab_centreDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle67
        Me.Etab_centreDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Etab_centreDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn6, Me.Column1, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.Column2})
        Me.Etab_centreDataGridView.DataSource = Me.Etab_centreBindingSource
        DataGridViewCellStyle68.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle68.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle68.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle68.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle68.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle68.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle68.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Etab_centreDataGridView.DefaultCellStyle = DataGridViewCellStyle68
        Me.Etab_centreDataGridView.Location = New System.Drawing.Point(2, 0)
        Me.Etab_centreDataGridView.Name = "Etab_centreDataGridView"
        DataGridViewCellStyle69.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle69.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle69.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle69.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle69.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle69.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle69.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Etab_centreDataGridView.RowHeadersDefaultCellStyle = DataGridViewCellStyle69
        Me.Etab_centreDataGridView.Size = New System.Drawing.Size(805, 453)
        Me.Etab_centreDataGridView.TabIndex = 35
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "N_etablissement"
        DataGridViewCellStyle70.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle70.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DataGridViewTextBoxColumn6.DefaultCellStyle = DataGridViewCellStyle70
        Me.DataGridViewTextBoxColumn6.HeaderText = " Code Etablissement"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        '
        'Column1
        '
        Me.Column1.DataPropertyName = "N_centre"
        Me.Column1.DataSource = Me.CentreBindingSource
        DataGridViewCellStyle71.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Column1.DefaultCellStyle = DataGridViewCellStyle71
        Me.Column1.DisplayMember = "c2"
        Me.Column1.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.Column1.HeaderText = "Ief"
        Me.Column1.Name = "Column1"
        Me.Column1.ValueMember = "N_centre"
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "N_centre"
        Me.DataGridViewTextBoxColumn9.DataSource = Me.CentreBindingSource
        Me.DataGridViewTextBoxColumn9.DisplayMember = "c4"
        Me.DataGridViewTextBoxColumn9.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.DataGridViewTextBoxColumn9.HeaderText = "Centre"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn9.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewTextBoxColumn9.ValueMember = "N_centre"
        Me.DataGridViewTextBoxColumn9.Width = 235
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "nom"
        DataGridViewCellStyle72.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.DataGridViewTextBoxColumn7.DefaultCellStyle = DataGridViewCellStyle72
        Me.DataGridViewTextBoxColumn7.HeaderText = "Etablissement"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.Width = 220
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "autre"
        Me.DataGridViewTextBoxColumn8.HeaderText = "Statut"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.Width = 70
        '
        'Column2
        '
        Me.Column2.HeaderText = "..."
        Me.Column2.Image = My.Resources.Resources.etablissement
        Me.Column2.Name = "Column2"
        Me.Column2.Width = 20
        '
        'parametres_Panel
        '
        Me.parametres_Panel.Controls.Add(Me.choix_ComboBox)
        Me.parametres_Panel.Controls.Add(Me.bnt_creer)
        Me.parametres_Panel.Controls.Add(Me.cl_CheckBox)
        Me.parametres_Panel.Controls.Add(Me.fermer_parametres)
        Me.parametres_Panel.Controls.Add(Me.arabe_CheckBox)
        Me.parametres_Panel.Controls.Add(Me.francais_CheckBox)
        Me.parametres_Panel.Controls.Add(Me.cfee_CheckBox)
        Me.parametres_Panel.Controls.Add(Me.sixieme_CheckBox)
        Me.parametres_Panel.Controls.Add(Me.general_CheckBox)
        Me.parametres_Panel.Location = New System.Drawing.Point(0, 458)
        Me.parametres_Panel.Name = "parametres_Panel"
        Me.parametres_Panel.Size = New System.Drawing.Size(614, 102)
        Me.parametres_Panel.TabIndex = 40
        Me.parametres_Panel.Visible = False
        '
        'choix_ComboBox
        '
        Me.choix_ComboBox.Cursor = System.Windows.Forms.Cursors.Hand
        Me.choix_ComboBox.Enabled = False
        Me.choix_ComboBox.FormattingEnabled = True
        Me.choix_ComboBox.Items.AddRange(New Object() {"SANS CL", "PRIVE", "PUBLIC", "FA", "CL", "G1", "G2"})
        Me.choix_ComboBox.Location = New System.Drawing.Point(305, 71)
        Me.choix_ComboBox.Name = "choix_ComboBox"
        Me.choix_ComboBox.Size = New System.Drawing.Size(70, 21)
        Me.choix_ComboBox.TabIndex = 39
        '
        'bnt_creer
        '
        Me.bnt_creer.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.bnt_creer.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bnt_creer.Location = New System.Drawing.Point(419, 2)
        Me.bnt_creer.Name = "bnt_creer"
        Me.bnt_creer.Size = New System.Drawing.Size(50, 18)
        Me.bnt_creer.TabIndex = 38
        Me.bnt_creer.Text = "CREER"
        Me.bnt_creer.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cl_CheckBox
        '
        Me.cl_CheckBox.AutoSize = True
        Me.cl_CheckBox.ForeColor = System.Drawing.Color.Red
        Me.cl_CheckBox.Location = New System.Drawing.Point(288, 75)
        Me.cl_CheckBox.Name = "cl_CheckBox"
        Me.cl_CheckBox.Size = New System.Drawing.Size(15, 14)
        Me.cl_CheckBox.TabIndex = 6
        Me.cl_CheckBox.UseVisualStyleBackColor = True
        '
        'fermer_parametres
        '
        Me.fermer_parametres.Cursor = System.Windows.Forms.Cursors.Hand
        Me.fermer_parametres.Image = My.Resources.Resources.fermer
        Me.fermer_parametres.Location = New System.Drawing.Point(474, 3)
        Me.fermer_parametres.Name = "fermer_parametres"
        Me.fermer_parametres.Size = New System.Drawing.Size(17, 17)
        Me.fermer_parametres.TabIndex = 37
        Me.fermer_parametres.TabStop = False
        '
        'arabe_CheckBox
        '
        Me.arabe_CheckBox.AutoSize = True
        Me.arabe_CheckBox.BackColor = System.Drawing.Color.Yellow
        Me.arabe_CheckBox.Location = New System.Drawing.Point(288, 52)
        Me.arabe_CheckBox.Name = "arabe_CheckBox"
        Me.arabe_CheckBox.Size = New System.Drawing.Size(156, 17)
        Me.arabe_CheckBox.TabIndex = 4
        Me.arabe_CheckBox.Text = "FRANCO-ARABE / ARABE"
        Me.arabe_CheckBox.UseVisualStyleBackColor = False
        '
        'francais_CheckBox
        '
        Me.francais_CheckBox.AutoSize = True
        Me.francais_CheckBox.Location = New System.Drawing.Point(288, 29)
        Me.francais_CheckBox.Name = "francais_CheckBox"
        Me.francais_CheckBox.Size = New System.Drawing.Size(79, 17)
        Me.francais_CheckBox.TabIndex = 3
        Me.francais_CheckBox.Text = "FRANCAIS"
        Me.francais_CheckBox.UseVisualStyleBackColor = True
        '
        'cfee_CheckBox
        '
        Me.cfee_CheckBox.AutoSize = True
        Me.cfee_CheckBox.Location = New System.Drawing.Point(140, 75)
        Me.cfee_CheckBox.Name = "cfee_CheckBox"
        Me.cfee_CheckBox.Size = New System.Drawing.Size(53, 17)
        Me.cfee_CheckBox.TabIndex = 2
        Me.cfee_CheckBox.Text = "CFEE"
        Me.cfee_CheckBox.UseVisualStyleBackColor = True
        '
        'sixieme_CheckBox
        '
        Me.sixieme_CheckBox.AutoSize = True
        Me.sixieme_CheckBox.Location = New System.Drawing.Point(140, 52)
        Me.sixieme_CheckBox.Name = "sixieme_CheckBox"
        Me.sixieme_CheckBox.Size = New System.Drawing.Size(55, 17)
        Me.sixieme_CheckBox.TabIndex = 1
        Me.sixieme_CheckBox.Text = "6EME"
        Me.sixieme_CheckBox.UseVisualStyleBackColor = True
        '
        'general_CheckBox
        '
        Me.general_CheckBox.AutoSize = True
        Me.general_CheckBox.Location = New System.Drawing.Point(140, 29)
        Me.general_CheckBox.Name = "general_CheckBox"
        Me.general_CheckBox.Size = New System.Drawing.Size(77, 17)
        Me.general_CheckBox.TabIndex = 0
        Me.general_CheckBox.Text = "GENERAL"
        Me.general_CheckBox.UseVisualStyleBackColor = True
        '
        'Panel_stat
        '
        Me.Panel_stat.Controls.Add(Me.tx)
        Me.Panel_stat.Controls.Add(Me.etta)
        Me.Panel_stat.Controls.Add(Me.eti)
        Me.Panel_stat.Controls.Add(Me.etp)
        Me.Panel_stat.Controls.Add(Me.eta)
        Me.Panel_stat.Controls.Add(Label16)
        Me.Panel_stat.Controls.Add(Label15)
        Me.Panel_stat.Controls.Add(Me.choix)
        Me.Panel_stat.Controls.Add(Me.RichTextBox1)
        Me.Panel_stat.Controls.Add(Me.ComboBox_niveau_1)
        Me.Panel_stat.Controls.Add(Label14)
        Me.Panel_stat.Controls.Add(Me.Label3)
        Me.Panel_stat.Controls.Add(Me.r_etab_TextBox)
        Me.Panel_stat.Controls.Add(Label13)
        Me.Panel_stat.Controls.Add(Me.ComboBox_niveau_0)
        Me.Panel_stat.Controls.Add(Me.Label6)
        Me.Panel_stat.Controls.Add(Label12)
        Me.Panel_stat.Controls.Add(Label10)
        Me.Panel_stat.Location = New System.Drawing.Point(0, 458)
        Me.Panel_stat.Name = "Panel_stat"
        Me.Panel_stat.Size = New System.Drawing.Size(807, 102)
        Me.Panel_stat.TabIndex = 77
        '
        'tx
        '
        Me.tx.BackColor = System.Drawing.Color.White
        Me.tx.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tx.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.tx.Location = New System.Drawing.Point(524, 85)
        Me.tx.Name = "tx"
        Me.tx.Size = New System.Drawing.Size(90, 15)
        Me.tx.TabIndex = 85
        Me.tx.Text = "0"
        Me.tx.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'etta
        '
        Me.etta.BackColor = System.Drawing.Color.White
        Me.etta.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.StatBindingSource, "Taux Admis", True))
        Me.etta.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.etta.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.etta.Location = New System.Drawing.Point(312, 80)
        Me.etta.Name = "etta"
        Me.etta.Size = New System.Drawing.Size(0, 15)
        Me.etta.TabIndex = 84
        Me.etta.Text = "0"
        Me.etta.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'eti
        '
        Me.eti.BackColor = System.Drawing.Color.White
        Me.eti.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.StatBindingSource, "Total Inscrit", True))
        Me.eti.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eti.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.eti.Location = New System.Drawing.Point(524, 25)
        Me.eti.Name = "eti"
        Me.eti.Size = New System.Drawing.Size(90, 16)
        Me.eti.TabIndex = 81
        Me.eti.Text = "0"
        Me.eti.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'etp
        '
        Me.etp.BackColor = System.Drawing.Color.White
        Me.etp.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.StatBindingSource, "Total Present", True))
        Me.etp.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.etp.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.etp.Location = New System.Drawing.Point(524, 45)
        Me.etp.Name = "etp"
        Me.etp.Size = New System.Drawing.Size(90, 15)
        Me.etp.TabIndex = 82
        Me.etp.Text = "0"
        Me.etp.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'eta
        '
        Me.eta.BackColor = System.Drawing.Color.White
        Me.eta.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.StatBindingSource, "Total Admis", True))
        Me.eta.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eta.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.eta.Location = New System.Drawing.Point(524, 65)
        Me.eta.Name = "eta"
        Me.eta.Size = New System.Drawing.Size(90, 15)
        Me.eta.TabIndex = 83
        Me.eta.Text = "0"
        Me.eta.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'choix
        '
        Me.choix.BackColor = System.Drawing.Color.White
        Me.choix.Cursor = System.Windows.Forms.Cursors.Hand
        Me.choix.DisplayMember = "c1"
        Me.choix.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.choix.FormattingEnabled = True
        Me.choix.Items.AddRange(New Object() {"ETABLISSEMENT", "CENTRE"})
        Me.choix.Location = New System.Drawing.Point(301, 20)
        Me.choix.MaxDropDownItems = 4
        Me.choix.Name = "choix"
        Me.choix.Size = New System.Drawing.Size(118, 21)
        Me.choix.TabIndex = 78
        Me.choix.ValueMember = "c1"
        Me.choix.Visible = False
        '
        'Panel_total
        '
        Me.Panel_total.Controls.Add(Me.Label4)
        Me.Panel_total.Controls.Add(Me.Label7)
        Me.Panel_total.Controls.Add(Me.Label_ta)
        Me.Panel_total.Controls.Add(Me.tti)
        Me.Panel_total.Controls.Add(Me.ttp)
        Me.Panel_total.Controls.Add(Me.Label5)
        Me.Panel_total.Controls.Add(Me.tta)
        Me.Panel_total.Controls.Add(Me.Label2)
        Me.Panel_total.Controls.Add(Me.Label1)
        Me.Panel_total.Location = New System.Drawing.Point(613, 458)
        Me.Panel_total.Name = "Panel_total"
        Me.Panel_total.Size = New System.Drawing.Size(194, 102)
        Me.Panel_total.TabIndex = 78
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(4, 3)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(68, 13)
        Me.Label4.TabIndex = 33
        Me.Label4.Text = "TOTAUX:"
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
        'IaDataGridViewTextBoxColumn
        '
        Me.IaDataGridViewTextBoxColumn.DataPropertyName = "Ia"
        Me.IaDataGridViewTextBoxColumn.HeaderText = "Ia"
        Me.IaDataGridViewTextBoxColumn.Name = "IaDataGridViewTextBoxColumn"
        Me.IaDataGridViewTextBoxColumn.ReadOnly = True
        Me.IaDataGridViewTextBoxColumn.Visible = False
        Me.IaDataGridViewTextBoxColumn.Width = 80
        '
        'IdenDataGridViewTextBoxColumn
        '
        Me.IdenDataGridViewTextBoxColumn.DataPropertyName = "Iden"
        DataGridViewCellStyle73.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.IdenDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle73
        Me.IdenDataGridViewTextBoxColumn.HeaderText = "Ief"
        Me.IdenDataGridViewTextBoxColumn.Name = "IdenDataGridViewTextBoxColumn"
        Me.IdenDataGridViewTextBoxColumn.ReadOnly = True
        '
        'EtablissementDataGridViewTextBoxColumn
        '
        Me.EtablissementDataGridViewTextBoxColumn.DataPropertyName = "Etablissement"
        DataGridViewCellStyle74.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.EtablissementDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle74
        Me.EtablissementDataGridViewTextBoxColumn.HeaderText = "Etablissement"
        Me.EtablissementDataGridViewTextBoxColumn.Name = "EtablissementDataGridViewTextBoxColumn"
        Me.EtablissementDataGridViewTextBoxColumn.ReadOnly = True
        Me.EtablissementDataGridViewTextBoxColumn.Width = 155
        '
        'AutreDataGridViewTextBoxColumn
        '
        Me.AutreDataGridViewTextBoxColumn.DataPropertyName = "autre"
        DataGridViewCellStyle75.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.AutreDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle75
        Me.AutreDataGridViewTextBoxColumn.HeaderText = "..."
        Me.AutreDataGridViewTextBoxColumn.Name = "AutreDataGridViewTextBoxColumn"
        Me.AutreDataGridViewTextBoxColumn.ReadOnly = True
        Me.AutreDataGridViewTextBoxColumn.Width = 30
        '
        'InscritFilleDataGridViewTextBoxColumn
        '
        Me.InscritFilleDataGridViewTextBoxColumn.DataPropertyName = "Inscrit Fille"
        DataGridViewCellStyle76.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.InscritFilleDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle76
        Me.InscritFilleDataGridViewTextBoxColumn.HeaderText = "Inscrit Fille"
        Me.InscritFilleDataGridViewTextBoxColumn.Name = "InscritFilleDataGridViewTextBoxColumn"
        Me.InscritFilleDataGridViewTextBoxColumn.ReadOnly = True
        Me.InscritFilleDataGridViewTextBoxColumn.Width = 42
        '
        'InscritGarconDataGridViewTextBoxColumn
        '
        Me.InscritGarconDataGridViewTextBoxColumn.DataPropertyName = "Inscrit Garcon"
        DataGridViewCellStyle77.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.InscritGarconDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle77
        Me.InscritGarconDataGridViewTextBoxColumn.HeaderText = "Inscrit Garcon"
        Me.InscritGarconDataGridViewTextBoxColumn.Name = "InscritGarconDataGridViewTextBoxColumn"
        Me.InscritGarconDataGridViewTextBoxColumn.ReadOnly = True
        Me.InscritGarconDataGridViewTextBoxColumn.Width = 42
        '
        'TotalInscritDataGridViewTextBoxColumn
        '
        Me.TotalInscritDataGridViewTextBoxColumn.DataPropertyName = "Total Inscrit"
        DataGridViewCellStyle78.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle78.BackColor = System.Drawing.Color.GhostWhite
        Me.TotalInscritDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle78
        Me.TotalInscritDataGridViewTextBoxColumn.HeaderText = "Total Inscrit"
        Me.TotalInscritDataGridViewTextBoxColumn.Name = "TotalInscritDataGridViewTextBoxColumn"
        Me.TotalInscritDataGridViewTextBoxColumn.ReadOnly = True
        Me.TotalInscritDataGridViewTextBoxColumn.Width = 42
        '
        'PresentFilleDataGridViewTextBoxColumn
        '
        Me.PresentFilleDataGridViewTextBoxColumn.DataPropertyName = "Present Fille"
        DataGridViewCellStyle79.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.PresentFilleDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle79
        Me.PresentFilleDataGridViewTextBoxColumn.HeaderText = "Present Fille"
        Me.PresentFilleDataGridViewTextBoxColumn.Name = "PresentFilleDataGridViewTextBoxColumn"
        Me.PresentFilleDataGridViewTextBoxColumn.ReadOnly = True
        Me.PresentFilleDataGridViewTextBoxColumn.Width = 42
        '
        'PresentGarconDataGridViewTextBoxColumn
        '
        Me.PresentGarconDataGridViewTextBoxColumn.DataPropertyName = "Present Garcon"
        DataGridViewCellStyle80.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.PresentGarconDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle80
        Me.PresentGarconDataGridViewTextBoxColumn.HeaderText = "Present Garcon"
        Me.PresentGarconDataGridViewTextBoxColumn.Name = "PresentGarconDataGridViewTextBoxColumn"
        Me.PresentGarconDataGridViewTextBoxColumn.ReadOnly = True
        Me.PresentGarconDataGridViewTextBoxColumn.Width = 42
        '
        'TotalPresentDataGridViewTextBoxColumn
        '
        Me.TotalPresentDataGridViewTextBoxColumn.DataPropertyName = "Total Present"
        DataGridViewCellStyle81.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle81.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TotalPresentDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle81
        Me.TotalPresentDataGridViewTextBoxColumn.HeaderText = "Total Present"
        Me.TotalPresentDataGridViewTextBoxColumn.Name = "TotalPresentDataGridViewTextBoxColumn"
        Me.TotalPresentDataGridViewTextBoxColumn.ReadOnly = True
        Me.TotalPresentDataGridViewTextBoxColumn.Width = 42
        '
        'AdmisFilleDataGridViewTextBoxColumn
        '
        Me.AdmisFilleDataGridViewTextBoxColumn.DataPropertyName = "Admis Fille"
        DataGridViewCellStyle82.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.AdmisFilleDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle82
        Me.AdmisFilleDataGridViewTextBoxColumn.HeaderText = "Admis Fille"
        Me.AdmisFilleDataGridViewTextBoxColumn.Name = "AdmisFilleDataGridViewTextBoxColumn"
        Me.AdmisFilleDataGridViewTextBoxColumn.ReadOnly = True
        Me.AdmisFilleDataGridViewTextBoxColumn.Width = 42
        '
        'AdmisGarconDataGridViewTextBoxColumn
        '
        Me.AdmisGarconDataGridViewTextBoxColumn.DataPropertyName = "Admis Garcon"
        DataGridViewCellStyle83.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.AdmisGarconDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle83
        Me.AdmisGarconDataGridViewTextBoxColumn.HeaderText = "Admis Garcon"
        Me.AdmisGarconDataGridViewTextBoxColumn.Name = "AdmisGarconDataGridViewTextBoxColumn"
        Me.AdmisGarconDataGridViewTextBoxColumn.ReadOnly = True
        Me.AdmisGarconDataGridViewTextBoxColumn.Width = 42
        '
        'TotalAdmisDataGridViewTextBoxColumn
        '
        Me.TotalAdmisDataGridViewTextBoxColumn.DataPropertyName = "Total Admis"
        DataGridViewCellStyle84.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle84.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.TotalAdmisDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle84
        Me.TotalAdmisDataGridViewTextBoxColumn.HeaderText = "Total Admis"
        Me.TotalAdmisDataGridViewTextBoxColumn.Name = "TotalAdmisDataGridViewTextBoxColumn"
        Me.TotalAdmisDataGridViewTextBoxColumn.ReadOnly = True
        Me.TotalAdmisDataGridViewTextBoxColumn.Width = 42
        '
        'TauxPresentFilleDataGridViewTextBoxColumn
        '
        Me.TauxPresentFilleDataGridViewTextBoxColumn.DataPropertyName = "Taux Present Fille"
        DataGridViewCellStyle85.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.TauxPresentFilleDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle85
        Me.TauxPresentFilleDataGridViewTextBoxColumn.HeaderText = "Taux Present Fille"
        Me.TauxPresentFilleDataGridViewTextBoxColumn.Name = "TauxPresentFilleDataGridViewTextBoxColumn"
        Me.TauxPresentFilleDataGridViewTextBoxColumn.ReadOnly = True
        Me.TauxPresentFilleDataGridViewTextBoxColumn.Width = 42
        '
        'TauxPresentGarconDataGridViewTextBoxColumn
        '
        Me.TauxPresentGarconDataGridViewTextBoxColumn.DataPropertyName = "Taux Present Garcon"
        DataGridViewCellStyle86.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.TauxPresentGarconDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle86
        Me.TauxPresentGarconDataGridViewTextBoxColumn.HeaderText = "Taux Present Garcon"
        Me.TauxPresentGarconDataGridViewTextBoxColumn.Name = "TauxPresentGarconDataGridViewTextBoxColumn"
        Me.TauxPresentGarconDataGridViewTextBoxColumn.ReadOnly = True
        Me.TauxPresentGarconDataGridViewTextBoxColumn.Width = 42
        '
        'TauxPresentDataGridViewTextBoxColumn
        '
        Me.TauxPresentDataGridViewTextBoxColumn.DataPropertyName = "Taux Present"
        DataGridViewCellStyle87.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle87.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TauxPresentDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle87
        Me.TauxPresentDataGridViewTextBoxColumn.HeaderText = "Taux Present"
        Me.TauxPresentDataGridViewTextBoxColumn.Name = "TauxPresentDataGridViewTextBoxColumn"
        Me.TauxPresentDataGridViewTextBoxColumn.ReadOnly = True
        Me.TauxPresentDataGridViewTextBoxColumn.Width = 42
        '
        'TauxAdmisFilleDataGridViewTextBoxColumn
        '
        Me.TauxAdmisFilleDataGridViewTextBoxColumn.DataPropertyName = "Taux Admis Fille"
        DataGridViewCellStyle88.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.TauxAdmisFilleDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle88
        Me.TauxAdmisFilleDataGridViewTextBoxColumn.HeaderText = "Taux Admis Fille"
        Me.TauxAdmisFilleDataGridViewTextBoxColumn.Name = "TauxAdmisFilleDataGridViewTextBoxColumn"
        Me.TauxAdmisFilleDataGridViewTextBoxColumn.ReadOnly = True
        Me.TauxAdmisFilleDataGridViewTextBoxColumn.Width = 42
        '
        'TauxAdmisGarconDataGridViewTextBoxColumn
        '
        Me.TauxAdmisGarconDataGridViewTextBoxColumn.DataPropertyName = "Taux Admis Garcon"
        DataGridViewCellStyle89.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.TauxAdmisGarconDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle89
        Me.TauxAdmisGarconDataGridViewTextBoxColumn.HeaderText = "Taux Admis Garcon"
        Me.TauxAdmisGarconDataGridViewTextBoxColumn.Name = "TauxAdmisGarconDataGridViewTextBoxColumn"
        Me.TauxAdmisGarconDataGridViewTextBoxColumn.ReadOnly = True
        Me.TauxAdmisGarconDataGridViewTextBoxColumn.Width = 42
        '
        'TauxAdmisDataGridViewTextBoxColumn
        '
        Me.TauxAdmisDataGridViewTextBoxColumn.DataPropertyName = "Taux Admis"
        DataGridViewCellStyle90.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle90.BackColor = System.Drawing.Color.Lime
        Me.TauxAdmisDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle90
        Me.TauxAdmisDataGridViewTextBoxColumn.HeaderText = "Taux Admis"
        Me.TauxAdmisDataGridViewTextBoxColumn.Name = "TauxAdmisDataGridViewTextBoxColumn"
        Me.TauxAdmisDataGridViewTextBoxColumn.ReadOnly = True
        Me.TauxAdmisDataGridViewTextBoxColumn.Width = 42
        '
        'NomstatDataGridViewTextBoxColumn
        '
        Me.NomstatDataGridViewTextBoxColumn.DataPropertyName = "nom_stat"
        Me.NomstatDataGridViewTextBoxColumn.HeaderText = "nom_stat"
        Me.NomstatDataGridViewTextBoxColumn.Name = "NomstatDataGridViewTextBoxColumn"
        Me.NomstatDataGridViewTextBoxColumn.ReadOnly = True
        Me.NomstatDataGridViewTextBoxColumn.Visible = False
        Me.NomstatDataGridViewTextBoxColumn.Width = 42
        '
        'NetablissementDataGridViewTextBoxColumn
        '
        Me.NetablissementDataGridViewTextBoxColumn.DataPropertyName = "N_etablissement"
        Me.NetablissementDataGridViewTextBoxColumn.HeaderText = "N_etablissement"
        Me.NetablissementDataGridViewTextBoxColumn.Name = "NetablissementDataGridViewTextBoxColumn"
        Me.NetablissementDataGridViewTextBoxColumn.ReadOnly = True
        Me.NetablissementDataGridViewTextBoxColumn.Visible = False
        Me.NetablissementDataGridViewTextBoxColumn.Width = 42
        '
        'F_statistiques
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(809, 586)
        Me.ContextMenuStrip = Me.stat_ContextMenuStrip
        Me.Controls.Add(Me.Panel_total)
        Me.Controls.Add(Me.parametres_Panel)
        Me.Controls.Add(Me.Admis_FilleTextBox)
        Me.Controls.Add(Me.Present_GarconTextBox)
        Me.Controls.Add(Me.Admis_GarconTextBox)
        Me.Controls.Add(Me.Present_FilleTextBox)
        Me.Controls.Add(Me.Inscrit_GarconTextBox)
        Me.Controls.Add(Me.Inscrit_FilleTextBox)
        Me.Controls.Add(Me.Stat_allBindingNavigator)
        Me.Controls.Add(Me.E2TextBox)
        Me.Controls.Add(Me.E1TextBox)
        Me.Controls.Add(Me.E3TextBox)
        Me.Controls.Add(Me.E4TextBox)
        Me.Controls.Add(Me.E5TextBox)
        Me.Controls.Add(Me.E6TextBox)
        Me.Controls.Add(Me.E7TextBox)
        Me.Controls.Add(Me.E8TextBox)
        Me.Controls.Add(Me.E9TextBox)
        Me.Controls.Add(Me.E10TextBox)
        Me.Controls.Add(Me.E11TextBox)
        Me.Controls.Add(Me.E12TextBox)
        Me.Controls.Add(Me.E13TextBox)
        Me.Controls.Add(Me.E14TextBox)
        Me.Controls.Add(Me.E15TextBox)
        Me.Controls.Add(Me.E16TextBox)
        Me.Controls.Add(Me.E17TextBox)
        Me.Controls.Add(Me.E18TextBox)
        Me.Controls.Add(Me.E19TextBox)
        Me.Controls.Add(Me.E20TextBox)
        Me.Controls.Add(Me.E21TextBox)
        Me.Controls.Add(Me.E22TextBox)
        Me.Controls.Add(Me.E23TextBox)
        Me.Controls.Add(Me.E24TextBox)
        Me.Controls.Add(Me.E25TextBox)
        Me.Controls.Add(Me.E26TextBox)
        Me.Controls.Add(Me.E27TextBox)
        Me.Controls.Add(Me.E28TextBox)
        Me.Controls.Add(Me.E29TextBox)
        Me.Controls.Add(Me.E30TextBox)
        Me.Controls.Add(Me.Stat_allDataGridView)
        Me.Controls.Add(Me.Panel_stat)
        Me.Controls.Add(Me.Panel_erreur)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "F_statistiques"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "STATISTIQUES"
        Me.TopMost = True
        CType(Me.StatBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ModelDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Stat_allBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Stat_allBindingNavigator.ResumeLayout(False)
        Me.Stat_allBindingNavigator.PerformLayout()
        CType(Me.Stat_allDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.stat_ContextMenuStrip.ResumeLayout(False)
        CType(Me.RiaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RidenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Moy_etabBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ecart_etabBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Entete_noteBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Etab_centreBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CentreBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_erreur.ResumeLayout(False)
        Me.Panel_erreur.PerformLayout()
        CType(Me.fermer_erreur, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Etab_centreDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.parametres_Panel.ResumeLayout(False)
        Me.parametres_Panel.PerformLayout()
        CType(Me.fermer_parametres, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_stat.ResumeLayout(False)
        Me.Panel_stat.PerformLayout()
        Me.Panel_total.ResumeLayout(False)
        Me.Panel_total.PerformLayout()
        CType(Me.LogutilisateurBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
