Partial Class F_orales
    Inherits System.Windows.Forms.Form

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim CentreLabel As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim JuryLabel As System.Windows.Forms.Label
        Dim Label9 As System.Windows.Forms.Label
        Dim Label10 As System.Windows.Forms.Label
        Dim Label11 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(F_orales))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle31 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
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
        Dim DataGridViewCellStyle32 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle33 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Label_points = New System.Windows.Forms.Label()
        Me.Ecrit = New System.Windows.Forms.Label()
        Me.Total = New System.Windows.Forms.Label()
        Me.ModelDataSet = New Zalsatec.Net.modelDataSet()
        Me.CandidatTableAdapter = New Zalsatec.Net.modelDataSetTableAdapters.candidatTableAdapter()
        Me.CandidatBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.CandidatBindingSource = New System.Windows.Forms.BindingSource(Me.components)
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
        Me.bnt_r_inscrit = New System.Windows.Forms.ToolStripButton()
        Me.nom_numero = New System.Windows.Forms.ToolStripTextBox()
        Me.CandidatBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.bnt_charger = New System.Windows.Forms.ToolStripButton()
        Me.CentreComboBox = New System.Windows.Forms.ComboBox()
        Me.CentreBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.JuryComboBox = New System.Windows.Forms.ComboBox()
        Me._2n1TextBox = New System.Windows.Forms.TextBox()
        Me._2n2TextBox = New System.Windows.Forms.TextBox()
        Me._2n3TextBox = New System.Windows.Forms.TextBox()
        Me._2n4TextBox = New System.Windows.Forms.TextBox()
        Me._2n5TextBox = New System.Windows.Forms.TextBox()
        Me._2n6TextBox = New System.Windows.Forms.TextBox()
        Me._2n7TextBox = New System.Windows.Forms.TextBox()
        Me._2n8TextBox = New System.Windows.Forms.TextBox()
        Me._2n9TextBox = New System.Windows.Forms.TextBox()
        Me._2n10TextBox = New System.Windows.Forms.TextBox()
        Me._2n11TextBox = New System.Windows.Forms.TextBox()
        Me._2n12TextBox = New System.Windows.Forms.TextBox()
        Me._2n13TextBox = New System.Windows.Forms.TextBox()
        Me._2n14TextBox = New System.Windows.Forms.TextBox()
        Me._2n15TextBox = New System.Windows.Forms.TextBox()
        Me.Total1TextBox = New System.Windows.Forms.TextBox()
        Me.Total2TextBox = New System.Windows.Forms.TextBox()
        Me.JuryTableAdapter = New Zalsatec.Net.modelDataSetTableAdapters.juryTableAdapter()
        Me.CentreTableAdapter = New Zalsatec.Net.modelDataSetTableAdapters.centreTableAdapter()
        Me.CandidatDataGridView = New System.Windows.Forms.DataGridView()
        Me.E16TextBox = New System.Windows.Forms.TextBox()
        Me.EntetenoteBindingSource = New System.Windows.Forms.BindingSource(Me.components)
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
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.CentreetablissementBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.oral_ContextMenuStrip = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.SuivantToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrécédentToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AbsenteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CopierToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.EnregistrerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RechercherToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ChargementToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.LoginTextBox = New System.Windows.Forms.TextBox()
        Me.Date_heureTextBox = New System.Windows.Forms.TextBox()
        Me.EtablissementTableAdapter = New Zalsatec.Net.modelDataSetTableAdapters.etablissementTableAdapter()
        Me.n_Label = New System.Windows.Forms.Label()
        Me.oral_Panel = New System.Windows.Forms.Panel()
        Me.E6TextBox = New System.Windows.Forms.TextBox()
        Me.t1TextBox = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.t2TextBox = New System.Windows.Forms.TextBox()
        Me.t3TextBox = New System.Windows.Forms.TextBox()
        Me.t15TextBox = New System.Windows.Forms.TextBox()
        Me.t4TextBox = New System.Windows.Forms.TextBox()
        Me.t5TextBox = New System.Windows.Forms.TextBox()
        Me.t6TextBox = New System.Windows.Forms.TextBox()
        Me.N6TextBox = New System.Windows.Forms.TextBox()
        Me.t7TextBox = New System.Windows.Forms.TextBox()
        Me.t8TextBox = New System.Windows.Forms.TextBox()
        Me.t9TextBox = New System.Windows.Forms.TextBox()
        Me.t10TextBox = New System.Windows.Forms.TextBox()
        Me.t11TextBox = New System.Windows.Forms.TextBox()
        Me.t12TextBox = New System.Windows.Forms.TextBox()
        Me.t13TextBox = New System.Windows.Forms.TextBox()
        Me.coef6TextBox = New System.Windows.Forms.TextBox()
        Me.t14TextBox = New System.Windows.Forms.TextBox()
        Me.coef30TextBox = New System.Windows.Forms.TextBox()
        Me.coef29TextBox = New System.Windows.Forms.TextBox()
        Me.coef28TextBox = New System.Windows.Forms.TextBox()
        Me.TextBox14 = New System.Windows.Forms.TextBox()
        Me.coef27TextBox = New System.Windows.Forms.TextBox()
        Me.coef26TextBox = New System.Windows.Forms.TextBox()
        Me.coef25TextBox = New System.Windows.Forms.TextBox()
        Me.coef24TextBox = New System.Windows.Forms.TextBox()
        Me.TextBox19 = New System.Windows.Forms.TextBox()
        Me.coef23TextBox = New System.Windows.Forms.TextBox()
        Me.coef22TextBox = New System.Windows.Forms.TextBox()
        Me.coef21TextBox = New System.Windows.Forms.TextBox()
        Me.coef20TextBox = New System.Windows.Forms.TextBox()
        Me.coef16TextBox = New System.Windows.Forms.TextBox()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.coef17TextBox = New System.Windows.Forms.TextBox()
        Me.coef19TextBox = New System.Windows.Forms.TextBox()
        Me.coef18TextBox = New System.Windows.Forms.TextBox()
        Me.choix_option = New System.Windows.Forms.ComboBox()
        Me.E4TextBox = New System.Windows.Forms.TextBox()
        Me.N4TextBox = New System.Windows.Forms.TextBox()
        Me.etat_Label = New System.Windows.Forms.Label()
        Me.moyEtape_TextBox = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.coef15TextBox = New System.Windows.Forms.TextBox()
        Me.coef14TextBox = New System.Windows.Forms.TextBox()
        Me.coef13TextBox = New System.Windows.Forms.TextBox()
        Me.coef12TextBox = New System.Windows.Forms.TextBox()
        Me.coef11TextBox = New System.Windows.Forms.TextBox()
        Me.coef10TextBox = New System.Windows.Forms.TextBox()
        Me.coef9TextBox = New System.Windows.Forms.TextBox()
        Me.coef8TextBox = New System.Windows.Forms.TextBox()
        Me.coef7TextBox = New System.Windows.Forms.TextBox()
        Me.coef5TextBox = New System.Windows.Forms.TextBox()
        Me.coef4TextBox = New System.Windows.Forms.TextBox()
        Me.coef3TextBox = New System.Windows.Forms.TextBox()
        Me.coef2TextBox = New System.Windows.Forms.TextBox()
        Me.coef1TextBox = New System.Windows.Forms.TextBox()
        Me.N1TextBox = New System.Windows.Forms.TextBox()
        Me.N2TextBox = New System.Windows.Forms.TextBox()
        Me.N3TextBox = New System.Windows.Forms.TextBox()
        Me.N5TextBox = New System.Windows.Forms.TextBox()
        Me.N7TextBox = New System.Windows.Forms.TextBox()
        Me.N8TextBox = New System.Windows.Forms.TextBox()
        Me.N9TextBox = New System.Windows.Forms.TextBox()
        Me.N10TextBox = New System.Windows.Forms.TextBox()
        Me.N11TextBox = New System.Windows.Forms.TextBox()
        Me.N12TextBox = New System.Windows.Forms.TextBox()
        Me.N13TextBox = New System.Windows.Forms.TextBox()
        Me.N14TextBox = New System.Windows.Forms.TextBox()
        Me.N15TextBox = New System.Windows.Forms.TextBox()
        Me.Panel_notes_orales = New System.Windows.Forms.Panel()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.AutreTableAdapter = New Zalsatec.Net.modelDataSetTableAdapters.autreTableAdapter()
        Me.bilan_Label = New System.Windows.Forms.Label()
        Me.ListeexamenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.moy_Label = New System.Windows.Forms.Label()
        Me.total_pointLabel = New System.Windows.Forms.Label()
        Me.moy_txt = New System.Windows.Forms.Label()
        Me.bilan_Panel = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Log_utilisateurTableAdapter = New Zalsatec.Net.modelDataSetTableAdapters.log_utilisateurTableAdapter()
        Me.EcritTableAdapter = New Zalsatec.Net.modelDataSetTableAdapters.ecritTableAdapter()
        Me.filtre_Panel = New System.Windows.Forms.Panel()
        Me.nom_jury = New System.Windows.Forms.TextBox()
        Me.resulsts_Label = New System.Windows.Forms.Label()
        Me.eps_Label = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label_ncorrection = New System.Windows.Forms.Label()
        Me.debut = New System.Windows.Forms.TextBox()
        Me.mon_iden = New System.Windows.Forms.CheckBox()
        Me.ComboBox_iden = New System.Windows.Forms.ComboBox()
        Me.fin = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.oralTextBox = New System.Windows.Forms.TextBox()
        Me.OleDbCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbConnection1 = New System.Data.OleDb.OleDbConnection()
        Me.JuryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.EtablissementBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AutreBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LogutilisateurBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.EcritBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Entete_noteTableAdapter = New Zalsatec.Net.modelDataSetTableAdapters.entete_noteTableAdapter()
        Me.Liste_examenTableAdapter = New Zalsatec.Net.modelDataSetTableAdapters.liste_examenTableAdapter()
        Me.DataGridView_nordre = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridView_ninscrit = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridView_ncorrection = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridView_centre = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridView_prenom = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridView_nom = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridView_nele = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridView_a = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridView_etablissement = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridView_statut = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridView_netablissement = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridView_localite = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridView_eps = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridView_candidature = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridView_sexe = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridView_jury = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridView_Eo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridView_lv1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridView_Ep1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridView_Ep2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridView_Ef = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridView_resultat = New System.Windows.Forms.DataGridViewTextBoxColumn()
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
        Me.DataGridViewTextBoxColumn36 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn33 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn34 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn35 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn38 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn39 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn40 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn41 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn42 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn43 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn44 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn45 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn46 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn47 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn48 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn49 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn50 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn51 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn52 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.oral = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridView_total1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridView_total2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn54 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn56 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn57 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn58 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridView_diplome = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridView_matricule = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CentreLabel = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        JuryLabel = New System.Windows.Forms.Label()
        Label9 = New System.Windows.Forms.Label()
        Label10 = New System.Windows.Forms.Label()
        Label11 = New System.Windows.Forms.Label()
        CType(Me.ModelDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CandidatBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CandidatBindingNavigator.SuspendLayout()
        CType(Me.CandidatBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CentreBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CandidatDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EntetenoteBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CentreetablissementBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.oral_ContextMenuStrip.SuspendLayout()
        Me.oral_Panel.SuspendLayout()
        Me.Panel_notes_orales.SuspendLayout()
        CType(Me.ListeexamenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.bilan_Panel.SuspendLayout()
        Me.filtre_Panel.SuspendLayout()
        CType(Me.JuryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EtablissementBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AutreBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LogutilisateurBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EcritBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'CentreLabel
        '
        CentreLabel.AutoSize = True
        CentreLabel.Location = New System.Drawing.Point(3, 542)
        CentreLabel.Name = "CentreLabel"
        CentreLabel.Size = New System.Drawing.Size(54, 13)
        CentreLabel.TabIndex = 1
        CentreLabel.Text = "CENTRE:"
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Location = New System.Drawing.Point(313, 542)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(41, 13)
        Label2.TabIndex = 3
        Label2.Text = "ETAB.:"
        '
        'JuryLabel
        '
        JuryLabel.BackColor = System.Drawing.Color.White
        JuryLabel.Location = New System.Drawing.Point(119, 4)
        JuryLabel.Name = "JuryLabel"
        JuryLabel.Size = New System.Drawing.Size(38, 18)
        JuryLabel.TabIndex = 5
        JuryLabel.Text = "JURY:"
        '
        'Label9
        '
        Label9.AutoSize = True
        Label9.BackColor = System.Drawing.Color.White
        Label9.Location = New System.Drawing.Point(2, 54)
        Label9.Name = "Label9"
        Label9.Size = New System.Drawing.Size(38, 13)
        Label9.TabIndex = 205
        Label9.Text = "JURY:"
        '
        'Label10
        '
        Label10.AutoSize = True
        Label10.BackColor = System.Drawing.Color.White
        Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Label10.Location = New System.Drawing.Point(89, 2)
        Label10.Name = "Label10"
        Label10.Size = New System.Drawing.Size(15, 13)
        Label10.TabIndex = 3
        Label10.Text = "A"
        '
        'Label11
        '
        Label11.AutoSize = True
        Label11.BackColor = System.Drawing.Color.White
        Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Label11.Location = New System.Drawing.Point(2, 2)
        Label11.Name = "Label11"
        Label11.Size = New System.Drawing.Size(24, 13)
        Label11.TabIndex = 1
        Label11.Text = "DE"
        '
        'Label_points
        '
        Me.Label_points.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_points.ForeColor = System.Drawing.Color.White
        Me.Label_points.Location = New System.Drawing.Point(553, 540)
        Me.Label_points.Name = "Label_points"
        Me.Label_points.Size = New System.Drawing.Size(53, 13)
        Me.Label_points.TabIndex = 49
        Me.Label_points.Text = "POINTS:"
        '
        'Ecrit
        '
        Me.Ecrit.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Ecrit.ForeColor = System.Drawing.Color.White
        Me.Ecrit.Location = New System.Drawing.Point(661, 514)
        Me.Ecrit.Name = "Ecrit"
        Me.Ecrit.Size = New System.Drawing.Size(46, 13)
        Me.Ecrit.TabIndex = 44
        Me.Ecrit.Text = "ECRIT:"
        Me.Ecrit.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Total
        '
        Me.Total.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Total.ForeColor = System.Drawing.Color.White
        Me.Total.Location = New System.Drawing.Point(661, 540)
        Me.Total.Name = "Total"
        Me.Total.Size = New System.Drawing.Size(49, 13)
        Me.Total.TabIndex = 45
        Me.Total.Text = "ORAL:"
        Me.Total.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ModelDataSet
        '
        Me.ModelDataSet.DataSetName = "modelDataSet"
        Me.ModelDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CandidatTableAdapter
        '
        Me.CandidatTableAdapter.ClearBeforeFill = True
        '
        'CandidatBindingNavigator
        '
        Me.CandidatBindingNavigator.AddNewItem = Nothing
        Me.CandidatBindingNavigator.BindingSource = Me.CandidatBindingSource
        Me.CandidatBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.CandidatBindingNavigator.DeleteItem = Nothing
        Me.CandidatBindingNavigator.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.CandidatBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.ToolStripLabel1, Me.bnt_r_inscrit, Me.nom_numero, Me.CandidatBindingNavigatorSaveItem, Me.ToolStripButton2, Me.bnt_charger})
        Me.CandidatBindingNavigator.Location = New System.Drawing.Point(0, 561)
        Me.CandidatBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.CandidatBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.CandidatBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.CandidatBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.CandidatBindingNavigator.Name = "CandidatBindingNavigator"
        Me.CandidatBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.CandidatBindingNavigator.Size = New System.Drawing.Size(809, 25)
        Me.CandidatBindingNavigator.TabIndex = 44
        Me.CandidatBindingNavigator.Text = "BindingNavigator1"
        '
        'CandidatBindingSource
        '
        Me.CandidatBindingSource.DataMember = "candidat"
        Me.CandidatBindingSource.DataSource = Me.ModelDataSet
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
        Me.ToolStripLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'bnt_r_inscrit
        '
        Me.bnt_r_inscrit.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.bnt_r_inscrit.Image = My.Resources.Resources.Orb_Search
        Me.bnt_r_inscrit.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.bnt_r_inscrit.Name = "bnt_r_inscrit"
        Me.bnt_r_inscrit.Size = New System.Drawing.Size(23, 22)
        Me.bnt_r_inscrit.Text = "Rechercher N°inscrit"
        '
        'nom_numero
        '
        Me.nom_numero.BackColor = System.Drawing.Color.White
        Me.nom_numero.Name = "nom_numero"
        Me.nom_numero.Size = New System.Drawing.Size(80, 25)
        '
        'CandidatBindingNavigatorSaveItem
        '
        Me.CandidatBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.CandidatBindingNavigatorSaveItem.Enabled = False
        Me.CandidatBindingNavigatorSaveItem.Image = CType(resources.GetObject("CandidatBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.CandidatBindingNavigatorSaveItem.Name = "CandidatBindingNavigatorSaveItem"
        Me.CandidatBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.CandidatBindingNavigatorSaveItem.Text = "Enregistrer les données"
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton2.Image = My.Resources.Resources.note
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton2.Text = "bnt_calculer"
        '
        'bnt_charger
        '
        Me.bnt_charger.Enabled = False
        Me.bnt_charger.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bnt_charger.Image = My.Resources.Resources.transfert
        Me.bnt_charger.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.bnt_charger.Name = "bnt_charger"
        Me.bnt_charger.Size = New System.Drawing.Size(71, 22)
        Me.bnt_charger.Text = "Charger"
        '
        'CentreComboBox
        '
        Me.CentreComboBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CentreComboBox.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CentreComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.CandidatBindingSource, "centre", True))
        Me.CentreComboBox.DataSource = Me.CentreBindingSource
        Me.CentreComboBox.DisplayMember = "c4"
        Me.CentreComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CentreComboBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CentreComboBox.FormattingEnabled = True
        Me.CentreComboBox.Location = New System.Drawing.Point(59, 538)
        Me.CentreComboBox.MaxDropDownItems = 4
        Me.CentreComboBox.Name = "CentreComboBox"
        Me.CentreComboBox.Size = New System.Drawing.Size(249, 21)
        Me.CentreComboBox.TabIndex = 2
        Me.CentreComboBox.TabStop = False
        Me.CentreComboBox.ValueMember = "N_centre"
        '
        'CentreBindingSource
        '
        Me.CentreBindingSource.DataMember = "centre"
        Me.CentreBindingSource.DataSource = Me.ModelDataSet
        '
        'JuryComboBox
        '
        Me.JuryComboBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.JuryComboBox.Cursor = System.Windows.Forms.Cursors.Hand
        Me.JuryComboBox.DisplayMember = "nom_jury"
        Me.JuryComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.JuryComboBox.FormattingEnabled = True
        Me.JuryComboBox.Location = New System.Drawing.Point(161, 1)
        Me.JuryComboBox.MaxDropDownItems = 4
        Me.JuryComboBox.Name = "JuryComboBox"
        Me.JuryComboBox.Size = New System.Drawing.Size(92, 21)
        Me.JuryComboBox.TabIndex = 6
        Me.JuryComboBox.TabStop = False
        Me.JuryComboBox.ValueMember = "nom_jury"
        '
        '_2n1TextBox
        '
        Me._2n1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CandidatBindingSource, "2n1", True))
        Me._2n1TextBox.Location = New System.Drawing.Point(162, 20)
        Me._2n1TextBox.Name = "_2n1TextBox"
        Me._2n1TextBox.Size = New System.Drawing.Size(42, 20)
        Me._2n1TextBox.TabIndex = 11
        Me._2n1TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._2n1TextBox.Visible = False
        '
        '_2n2TextBox
        '
        Me._2n2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CandidatBindingSource, "2n2", True))
        Me._2n2TextBox.Location = New System.Drawing.Point(162, 46)
        Me._2n2TextBox.Name = "_2n2TextBox"
        Me._2n2TextBox.Size = New System.Drawing.Size(42, 20)
        Me._2n2TextBox.TabIndex = 12
        Me._2n2TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._2n2TextBox.Visible = False
        '
        '_2n3TextBox
        '
        Me._2n3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CandidatBindingSource, "2n3", True))
        Me._2n3TextBox.Location = New System.Drawing.Point(162, 72)
        Me._2n3TextBox.Name = "_2n3TextBox"
        Me._2n3TextBox.Size = New System.Drawing.Size(42, 20)
        Me._2n3TextBox.TabIndex = 13
        Me._2n3TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._2n3TextBox.Visible = False
        '
        '_2n4TextBox
        '
        Me._2n4TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CandidatBindingSource, "2n4", True))
        Me._2n4TextBox.Location = New System.Drawing.Point(162, 98)
        Me._2n4TextBox.Name = "_2n4TextBox"
        Me._2n4TextBox.Size = New System.Drawing.Size(42, 20)
        Me._2n4TextBox.TabIndex = 14
        Me._2n4TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._2n4TextBox.Visible = False
        '
        '_2n5TextBox
        '
        Me._2n5TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CandidatBindingSource, "2n5", True))
        Me._2n5TextBox.Location = New System.Drawing.Point(162, 124)
        Me._2n5TextBox.Name = "_2n5TextBox"
        Me._2n5TextBox.Size = New System.Drawing.Size(42, 20)
        Me._2n5TextBox.TabIndex = 15
        Me._2n5TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._2n5TextBox.Visible = False
        '
        '_2n6TextBox
        '
        Me._2n6TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CandidatBindingSource, "2n6", True))
        Me._2n6TextBox.Location = New System.Drawing.Point(162, 150)
        Me._2n6TextBox.Name = "_2n6TextBox"
        Me._2n6TextBox.Size = New System.Drawing.Size(42, 20)
        Me._2n6TextBox.TabIndex = 16
        Me._2n6TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._2n6TextBox.Visible = False
        '
        '_2n7TextBox
        '
        Me._2n7TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CandidatBindingSource, "2n7", True))
        Me._2n7TextBox.Location = New System.Drawing.Point(162, 176)
        Me._2n7TextBox.Name = "_2n7TextBox"
        Me._2n7TextBox.Size = New System.Drawing.Size(42, 20)
        Me._2n7TextBox.TabIndex = 17
        Me._2n7TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._2n7TextBox.Visible = False
        '
        '_2n8TextBox
        '
        Me._2n8TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CandidatBindingSource, "2n8", True))
        Me._2n8TextBox.Location = New System.Drawing.Point(162, 202)
        Me._2n8TextBox.Name = "_2n8TextBox"
        Me._2n8TextBox.Size = New System.Drawing.Size(42, 20)
        Me._2n8TextBox.TabIndex = 18
        Me._2n8TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._2n8TextBox.Visible = False
        '
        '_2n9TextBox
        '
        Me._2n9TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CandidatBindingSource, "2n9", True))
        Me._2n9TextBox.Location = New System.Drawing.Point(162, 228)
        Me._2n9TextBox.Name = "_2n9TextBox"
        Me._2n9TextBox.Size = New System.Drawing.Size(42, 20)
        Me._2n9TextBox.TabIndex = 19
        Me._2n9TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._2n9TextBox.Visible = False
        '
        '_2n10TextBox
        '
        Me._2n10TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CandidatBindingSource, "2n10", True))
        Me._2n10TextBox.Location = New System.Drawing.Point(162, 254)
        Me._2n10TextBox.Name = "_2n10TextBox"
        Me._2n10TextBox.Size = New System.Drawing.Size(42, 20)
        Me._2n10TextBox.TabIndex = 20
        Me._2n10TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._2n10TextBox.Visible = False
        '
        '_2n11TextBox
        '
        Me._2n11TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CandidatBindingSource, "2n11", True))
        Me._2n11TextBox.Location = New System.Drawing.Point(162, 280)
        Me._2n11TextBox.Name = "_2n11TextBox"
        Me._2n11TextBox.Size = New System.Drawing.Size(42, 20)
        Me._2n11TextBox.TabIndex = 21
        Me._2n11TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._2n11TextBox.Visible = False
        '
        '_2n12TextBox
        '
        Me._2n12TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CandidatBindingSource, "2n12", True))
        Me._2n12TextBox.Location = New System.Drawing.Point(162, 306)
        Me._2n12TextBox.Name = "_2n12TextBox"
        Me._2n12TextBox.Size = New System.Drawing.Size(42, 20)
        Me._2n12TextBox.TabIndex = 22
        Me._2n12TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._2n12TextBox.Visible = False
        '
        '_2n13TextBox
        '
        Me._2n13TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CandidatBindingSource, "2n13", True))
        Me._2n13TextBox.Location = New System.Drawing.Point(162, 332)
        Me._2n13TextBox.Name = "_2n13TextBox"
        Me._2n13TextBox.Size = New System.Drawing.Size(42, 20)
        Me._2n13TextBox.TabIndex = 23
        Me._2n13TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._2n13TextBox.Visible = False
        '
        '_2n14TextBox
        '
        Me._2n14TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CandidatBindingSource, "2n14", True))
        Me._2n14TextBox.Location = New System.Drawing.Point(162, 358)
        Me._2n14TextBox.Name = "_2n14TextBox"
        Me._2n14TextBox.Size = New System.Drawing.Size(42, 20)
        Me._2n14TextBox.TabIndex = 25
        Me._2n14TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._2n14TextBox.Visible = False
        '
        '_2n15TextBox
        '
        Me._2n15TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CandidatBindingSource, "2n15", True))
        Me._2n15TextBox.Location = New System.Drawing.Point(162, 384)
        Me._2n15TextBox.Name = "_2n15TextBox"
        Me._2n15TextBox.Size = New System.Drawing.Size(42, 20)
        Me._2n15TextBox.TabIndex = 26
        Me._2n15TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._2n15TextBox.Visible = False
        '
        'Total1TextBox
        '
        Me.Total1TextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Total1TextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Total1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CandidatBindingSource, "total1", True))
        Me.Total1TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Total1TextBox.ForeColor = System.Drawing.Color.White
        Me.Total1TextBox.Location = New System.Drawing.Point(711, 514)
        Me.Total1TextBox.Name = "Total1TextBox"
        Me.Total1TextBox.ReadOnly = True
        Me.Total1TextBox.Size = New System.Drawing.Size(41, 13)
        Me.Total1TextBox.TabIndex = 1
        Me.Total1TextBox.Text = "0"
        Me.Total1TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Total2TextBox
        '
        Me.Total2TextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Total2TextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Total2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CandidatBindingSource, "oral", True))
        Me.Total2TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Total2TextBox.ForeColor = System.Drawing.Color.White
        Me.Total2TextBox.Location = New System.Drawing.Point(711, 540)
        Me.Total2TextBox.Name = "Total2TextBox"
        Me.Total2TextBox.ReadOnly = True
        Me.Total2TextBox.Size = New System.Drawing.Size(41, 13)
        Me.Total2TextBox.TabIndex = 2
        Me.Total2TextBox.Text = "0"
        Me.Total2TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'JuryTableAdapter
        '
        Me.JuryTableAdapter.ClearBeforeFill = True
        '
        'CentreTableAdapter
        '
        Me.CentreTableAdapter.ClearBeforeFill = True
        '
        'CandidatDataGridView
        '
        Me.CandidatDataGridView.AllowUserToAddRows = False
        Me.CandidatDataGridView.AllowUserToDeleteRows = False
        Me.CandidatDataGridView.AutoGenerateColumns = False
        Me.CandidatDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.CandidatDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.CandidatDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.CandidatDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridView_nordre, Me.DataGridView_ninscrit, Me.DataGridView_ncorrection, Me.DataGridView_centre, Me.DataGridView_prenom, Me.DataGridView_nom, Me.DataGridView_nele, Me.DataGridView_a, Me.DataGridView_etablissement, Me.DataGridView_statut, Me.DataGridView_netablissement, Me.DataGridView_localite, Me.DataGridView_eps, Me.DataGridView_candidature, Me.DataGridView_sexe, Me.DataGridView_jury, Me.DataGridView_Eo, Me.DataGridView_lv1, Me.DataGridView_Ep1, Me.DataGridView_Ep2, Me.DataGridView_Ef, Me.DataGridView_resultat, Me.DataGridViewTextBoxColumn22, Me.DataGridViewTextBoxColumn23, Me.DataGridViewTextBoxColumn24, Me.DataGridViewTextBoxColumn25, Me.DataGridViewTextBoxColumn26, Me.DataGridViewTextBoxColumn27, Me.DataGridViewTextBoxColumn28, Me.DataGridViewTextBoxColumn29, Me.DataGridViewTextBoxColumn30, Me.DataGridViewTextBoxColumn31, Me.DataGridViewTextBoxColumn32, Me.DataGridViewTextBoxColumn36, Me.DataGridViewTextBoxColumn33, Me.DataGridViewTextBoxColumn34, Me.DataGridViewTextBoxColumn35, Me.DataGridViewTextBoxColumn38, Me.DataGridViewTextBoxColumn39, Me.DataGridViewTextBoxColumn40, Me.DataGridViewTextBoxColumn41, Me.DataGridViewTextBoxColumn42, Me.DataGridViewTextBoxColumn43, Me.DataGridViewTextBoxColumn44, Me.DataGridViewTextBoxColumn45, Me.DataGridViewTextBoxColumn46, Me.DataGridViewTextBoxColumn47, Me.DataGridViewTextBoxColumn48, Me.DataGridViewTextBoxColumn49, Me.DataGridViewTextBoxColumn50, Me.DataGridViewTextBoxColumn51, Me.DataGridViewTextBoxColumn52, Me.oral, Me.DataGridView_total1, Me.DataGridView_total2, Me.DataGridViewTextBoxColumn54, Me.DataGridViewTextBoxColumn56, Me.DataGridViewTextBoxColumn57, Me.DataGridViewTextBoxColumn58, Me.DataGridView_diplome, Me.DataGridView_matricule})
        Me.CandidatDataGridView.DataSource = Me.CandidatBindingSource
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.CandidatDataGridView.DefaultCellStyle = DataGridViewCellStyle2
        Me.CandidatDataGridView.Location = New System.Drawing.Point(1, 3)
        Me.CandidatDataGridView.MultiSelect = False
        Me.CandidatDataGridView.Name = "CandidatDataGridView"
        Me.CandidatDataGridView.ReadOnly = True
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle9.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.CandidatDataGridView.RowHeadersDefaultCellStyle = DataGridViewCellStyle9
        Me.CandidatDataGridView.RowTemplate.Height = 23
        Me.CandidatDataGridView.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.CandidatDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.CandidatDataGridView.Size = New System.Drawing.Size(545, 529)
        Me.CandidatDataGridView.TabIndex = 3
        Me.CandidatDataGridView.TabStop = False
        '
        'E16TextBox
        '
        Me.E16TextBox.BackColor = System.Drawing.Color.White
        Me.E16TextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.E16TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EntetenoteBindingSource, "e16", True))
        Me.E16TextBox.Enabled = False
        Me.E16TextBox.Location = New System.Drawing.Point(11, 23)
        Me.E16TextBox.Name = "E16TextBox"
        Me.E16TextBox.Size = New System.Drawing.Size(120, 13)
        Me.E16TextBox.TabIndex = 29
        Me.E16TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'EntetenoteBindingSource
        '
        Me.EntetenoteBindingSource.DataMember = "entete_note"
        Me.EntetenoteBindingSource.DataSource = Me.ModelDataSet
        '
        'E17TextBox
        '
        Me.E17TextBox.BackColor = System.Drawing.Color.White
        Me.E17TextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.E17TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EntetenoteBindingSource, "e17", True))
        Me.E17TextBox.Enabled = False
        Me.E17TextBox.Location = New System.Drawing.Point(11, 49)
        Me.E17TextBox.Name = "E17TextBox"
        Me.E17TextBox.Size = New System.Drawing.Size(120, 13)
        Me.E17TextBox.TabIndex = 30
        Me.E17TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'E18TextBox
        '
        Me.E18TextBox.BackColor = System.Drawing.Color.White
        Me.E18TextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.E18TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EntetenoteBindingSource, "e18", True))
        Me.E18TextBox.Enabled = False
        Me.E18TextBox.Location = New System.Drawing.Point(11, 75)
        Me.E18TextBox.Name = "E18TextBox"
        Me.E18TextBox.Size = New System.Drawing.Size(120, 13)
        Me.E18TextBox.TabIndex = 31
        Me.E18TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'E19TextBox
        '
        Me.E19TextBox.BackColor = System.Drawing.Color.White
        Me.E19TextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.E19TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EntetenoteBindingSource, "e19", True))
        Me.E19TextBox.Enabled = False
        Me.E19TextBox.Location = New System.Drawing.Point(11, 101)
        Me.E19TextBox.Name = "E19TextBox"
        Me.E19TextBox.Size = New System.Drawing.Size(120, 13)
        Me.E19TextBox.TabIndex = 32
        Me.E19TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'E20TextBox
        '
        Me.E20TextBox.BackColor = System.Drawing.Color.White
        Me.E20TextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.E20TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EntetenoteBindingSource, "e20", True))
        Me.E20TextBox.Enabled = False
        Me.E20TextBox.Location = New System.Drawing.Point(11, 127)
        Me.E20TextBox.Name = "E20TextBox"
        Me.E20TextBox.Size = New System.Drawing.Size(120, 13)
        Me.E20TextBox.TabIndex = 33
        Me.E20TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'E21TextBox
        '
        Me.E21TextBox.BackColor = System.Drawing.Color.White
        Me.E21TextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.E21TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EntetenoteBindingSource, "e21", True))
        Me.E21TextBox.Enabled = False
        Me.E21TextBox.Location = New System.Drawing.Point(11, 153)
        Me.E21TextBox.Name = "E21TextBox"
        Me.E21TextBox.Size = New System.Drawing.Size(120, 13)
        Me.E21TextBox.TabIndex = 34
        Me.E21TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'E22TextBox
        '
        Me.E22TextBox.BackColor = System.Drawing.Color.White
        Me.E22TextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.E22TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EntetenoteBindingSource, "e22", True))
        Me.E22TextBox.Enabled = False
        Me.E22TextBox.Location = New System.Drawing.Point(11, 179)
        Me.E22TextBox.Name = "E22TextBox"
        Me.E22TextBox.Size = New System.Drawing.Size(120, 13)
        Me.E22TextBox.TabIndex = 35
        Me.E22TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'E23TextBox
        '
        Me.E23TextBox.BackColor = System.Drawing.Color.White
        Me.E23TextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.E23TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EntetenoteBindingSource, "e23", True))
        Me.E23TextBox.Enabled = False
        Me.E23TextBox.Location = New System.Drawing.Point(11, 205)
        Me.E23TextBox.Name = "E23TextBox"
        Me.E23TextBox.Size = New System.Drawing.Size(120, 13)
        Me.E23TextBox.TabIndex = 36
        Me.E23TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'E24TextBox
        '
        Me.E24TextBox.BackColor = System.Drawing.Color.White
        Me.E24TextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.E24TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EntetenoteBindingSource, "e24", True))
        Me.E24TextBox.Enabled = False
        Me.E24TextBox.Location = New System.Drawing.Point(11, 231)
        Me.E24TextBox.Name = "E24TextBox"
        Me.E24TextBox.Size = New System.Drawing.Size(120, 13)
        Me.E24TextBox.TabIndex = 37
        Me.E24TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'E25TextBox
        '
        Me.E25TextBox.BackColor = System.Drawing.Color.White
        Me.E25TextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.E25TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EntetenoteBindingSource, "e25", True))
        Me.E25TextBox.Enabled = False
        Me.E25TextBox.Location = New System.Drawing.Point(11, 257)
        Me.E25TextBox.Name = "E25TextBox"
        Me.E25TextBox.Size = New System.Drawing.Size(120, 13)
        Me.E25TextBox.TabIndex = 38
        Me.E25TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'E26TextBox
        '
        Me.E26TextBox.BackColor = System.Drawing.Color.White
        Me.E26TextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.E26TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EntetenoteBindingSource, "e26", True))
        Me.E26TextBox.Enabled = False
        Me.E26TextBox.Location = New System.Drawing.Point(11, 283)
        Me.E26TextBox.Name = "E26TextBox"
        Me.E26TextBox.Size = New System.Drawing.Size(120, 13)
        Me.E26TextBox.TabIndex = 39
        Me.E26TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'E27TextBox
        '
        Me.E27TextBox.BackColor = System.Drawing.Color.White
        Me.E27TextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.E27TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EntetenoteBindingSource, "e27", True))
        Me.E27TextBox.Enabled = False
        Me.E27TextBox.Location = New System.Drawing.Point(11, 309)
        Me.E27TextBox.Name = "E27TextBox"
        Me.E27TextBox.Size = New System.Drawing.Size(120, 13)
        Me.E27TextBox.TabIndex = 40
        Me.E27TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'E28TextBox
        '
        Me.E28TextBox.BackColor = System.Drawing.Color.White
        Me.E28TextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.E28TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EntetenoteBindingSource, "e28", True))
        Me.E28TextBox.Enabled = False
        Me.E28TextBox.Location = New System.Drawing.Point(11, 335)
        Me.E28TextBox.Name = "E28TextBox"
        Me.E28TextBox.Size = New System.Drawing.Size(120, 13)
        Me.E28TextBox.TabIndex = 41
        Me.E28TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'E29TextBox
        '
        Me.E29TextBox.BackColor = System.Drawing.Color.White
        Me.E29TextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.E29TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EntetenoteBindingSource, "e29", True))
        Me.E29TextBox.Enabled = False
        Me.E29TextBox.Location = New System.Drawing.Point(11, 361)
        Me.E29TextBox.Name = "E29TextBox"
        Me.E29TextBox.Size = New System.Drawing.Size(120, 13)
        Me.E29TextBox.TabIndex = 42
        Me.E29TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'E30TextBox
        '
        Me.E30TextBox.BackColor = System.Drawing.Color.White
        Me.E30TextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.E30TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EntetenoteBindingSource, "e30", True))
        Me.E30TextBox.Enabled = False
        Me.E30TextBox.Location = New System.Drawing.Point(11, 387)
        Me.E30TextBox.Name = "E30TextBox"
        Me.E30TextBox.Size = New System.Drawing.Size(120, 13)
        Me.E30TextBox.TabIndex = 43
        Me.E30TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ComboBox1
        '
        Me.ComboBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.ComboBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ComboBox1.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.CandidatBindingSource, "N_etablissement", True))
        Me.ComboBox1.DataSource = Me.CentreetablissementBindingSource
        Me.ComboBox1.DisplayMember = "nom"
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(352, 538)
        Me.ComboBox1.MaxDropDownItems = 4
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(194, 21)
        Me.ComboBox1.TabIndex = 4
        Me.ComboBox1.TabStop = False
        Me.ComboBox1.ValueMember = "N_etablissement"
        '
        'CentreetablissementBindingSource
        '
        Me.CentreetablissementBindingSource.DataMember = "centreetablissement"
        Me.CentreetablissementBindingSource.DataSource = Me.CentreBindingSource
        '
        'oral_ContextMenuStrip
        '
        Me.oral_ContextMenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SuivantToolStripMenuItem, Me.PrécédentToolStripMenuItem, Me.AbsenteToolStripMenuItem, Me.CopierToolStripMenuItem, Me.ToolStripSeparator4, Me.EnregistrerToolStripMenuItem, Me.RechercherToolStripMenuItem, Me.ChargementToolStripMenuItem})
        Me.oral_ContextMenuStrip.Name = "ContextMenuStrip1"
        Me.oral_ContextMenuStrip.Size = New System.Drawing.Size(187, 164)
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
        'AbsenteToolStripMenuItem
        '
        Me.AbsenteToolStripMenuItem.Image = My.Resources.Resources.personne_rouge
        Me.AbsenteToolStripMenuItem.Name = "AbsenteToolStripMenuItem"
        Me.AbsenteToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)
        Me.AbsenteToolStripMenuItem.Size = New System.Drawing.Size(186, 22)
        Me.AbsenteToolStripMenuItem.Text = "Absent(e)"
        '
        'CopierToolStripMenuItem
        '
        Me.CopierToolStripMenuItem.Image = My.Resources.Resources.fichier
        Me.CopierToolStripMenuItem.Name = "CopierToolStripMenuItem"
        Me.CopierToolStripMenuItem.Size = New System.Drawing.Size(186, 22)
        Me.CopierToolStripMenuItem.Text = "Copier"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(183, 6)
        '
        'EnregistrerToolStripMenuItem
        '
        Me.EnregistrerToolStripMenuItem.Image = My.Resources.Resources.enregistrer
        Me.EnregistrerToolStripMenuItem.Name = "EnregistrerToolStripMenuItem"
        Me.EnregistrerToolStripMenuItem.ShortcutKeyDisplayString = ""
        Me.EnregistrerToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.E), System.Windows.Forms.Keys)
        Me.EnregistrerToolStripMenuItem.Size = New System.Drawing.Size(186, 22)
        Me.EnregistrerToolStripMenuItem.Text = "&Enregistrer"
        '
        'RechercherToolStripMenuItem
        '
        Me.RechercherToolStripMenuItem.Image = My.Resources.Resources.Orb_Search
        Me.RechercherToolStripMenuItem.Name = "RechercherToolStripMenuItem"
        Me.RechercherToolStripMenuItem.ShortcutKeyDisplayString = ""
        Me.RechercherToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.R), System.Windows.Forms.Keys)
        Me.RechercherToolStripMenuItem.Size = New System.Drawing.Size(186, 22)
        Me.RechercherToolStripMenuItem.Text = "Rechercher"
        '
        'ChargementToolStripMenuItem
        '
        Me.ChargementToolStripMenuItem.Image = My.Resources.Resources.transfert
        Me.ChargementToolStripMenuItem.Name = "ChargementToolStripMenuItem"
        Me.ChargementToolStripMenuItem.ShortcutKeyDisplayString = ""
        Me.ChargementToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)
        Me.ChargementToolStripMenuItem.Size = New System.Drawing.Size(186, 22)
        Me.ChargementToolStripMenuItem.Text = "Charger"
        '
        'LoginTextBox
        '
        Me.LoginTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CandidatBindingSource, "login", True))
        Me.LoginTextBox.Enabled = False
        Me.LoginTextBox.Location = New System.Drawing.Point(489, 71)
        Me.LoginTextBox.Name = "LoginTextBox"
        Me.LoginTextBox.Size = New System.Drawing.Size(56, 20)
        Me.LoginTextBox.TabIndex = 46
        Me.LoginTextBox.TabStop = False
        '
        'Date_heureTextBox
        '
        Me.Date_heureTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CandidatBindingSource, "date_heure", True))
        Me.Date_heureTextBox.Enabled = False
        Me.Date_heureTextBox.Location = New System.Drawing.Point(489, 494)
        Me.Date_heureTextBox.Name = "Date_heureTextBox"
        Me.Date_heureTextBox.Size = New System.Drawing.Size(0, 20)
        Me.Date_heureTextBox.TabIndex = 47
        Me.Date_heureTextBox.TabStop = False
        '
        'EtablissementTableAdapter
        '
        Me.EtablissementTableAdapter.ClearBeforeFill = True
        '
        'n_Label
        '
        Me.n_Label.AutoSize = True
        Me.n_Label.BackColor = System.Drawing.Color.White
        Me.n_Label.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CandidatBindingSource, "N_inscrit", True))
        Me.n_Label.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold)
        Me.n_Label.Location = New System.Drawing.Point(156, 53)
        Me.n_Label.Name = "n_Label"
        Me.n_Label.Size = New System.Drawing.Size(29, 23)
        Me.n_Label.TabIndex = 49
        Me.n_Label.Text = "N°"
        '
        'oral_Panel
        '
        Me.oral_Panel.Controls.Add(Me._2n15TextBox)
        Me.oral_Panel.Controls.Add(Me.E6TextBox)
        Me.oral_Panel.Controls.Add(Me.t1TextBox)
        Me.oral_Panel.Controls.Add(Me.Label7)
        Me.oral_Panel.Controls.Add(Me.E27TextBox)
        Me.oral_Panel.Controls.Add(Me.Label6)
        Me.oral_Panel.Controls.Add(Me.E26TextBox)
        Me.oral_Panel.Controls.Add(Me.Label5)
        Me.oral_Panel.Controls.Add(Me.E28TextBox)
        Me.oral_Panel.Controls.Add(Me.Label4)
        Me.oral_Panel.Controls.Add(Me.E25TextBox)
        Me.oral_Panel.Controls.Add(Me.E29TextBox)
        Me.oral_Panel.Controls.Add(Me.t2TextBox)
        Me.oral_Panel.Controls.Add(Me.E24TextBox)
        Me.oral_Panel.Controls.Add(Me.t3TextBox)
        Me.oral_Panel.Controls.Add(Me.E30TextBox)
        Me.oral_Panel.Controls.Add(Me.t15TextBox)
        Me.oral_Panel.Controls.Add(Me.E23TextBox)
        Me.oral_Panel.Controls.Add(Me.t4TextBox)
        Me.oral_Panel.Controls.Add(Me._2n14TextBox)
        Me.oral_Panel.Controls.Add(Me.t5TextBox)
        Me.oral_Panel.Controls.Add(Me.E22TextBox)
        Me.oral_Panel.Controls.Add(Me.t6TextBox)
        Me.oral_Panel.Controls.Add(Me.N6TextBox)
        Me.oral_Panel.Controls.Add(Me._2n13TextBox)
        Me.oral_Panel.Controls.Add(Me.t7TextBox)
        Me.oral_Panel.Controls.Add(Me.E21TextBox)
        Me.oral_Panel.Controls.Add(Me.t8TextBox)
        Me.oral_Panel.Controls.Add(Me._2n12TextBox)
        Me.oral_Panel.Controls.Add(Me.t9TextBox)
        Me.oral_Panel.Controls.Add(Me._2n11TextBox)
        Me.oral_Panel.Controls.Add(Me.t10TextBox)
        Me.oral_Panel.Controls.Add(Me.E20TextBox)
        Me.oral_Panel.Controls.Add(Me.t11TextBox)
        Me.oral_Panel.Controls.Add(Me._2n10TextBox)
        Me.oral_Panel.Controls.Add(Me.t12TextBox)
        Me.oral_Panel.Controls.Add(Me._2n9TextBox)
        Me.oral_Panel.Controls.Add(Me.t13TextBox)
        Me.oral_Panel.Controls.Add(Me._2n8TextBox)
        Me.oral_Panel.Controls.Add(Me.coef6TextBox)
        Me.oral_Panel.Controls.Add(Me.t14TextBox)
        Me.oral_Panel.Controls.Add(Me.E19TextBox)
        Me.oral_Panel.Controls.Add(Me.coef30TextBox)
        Me.oral_Panel.Controls.Add(Me._2n7TextBox)
        Me.oral_Panel.Controls.Add(Me.coef29TextBox)
        Me.oral_Panel.Controls.Add(Me._2n6TextBox)
        Me.oral_Panel.Controls.Add(Me.coef28TextBox)
        Me.oral_Panel.Controls.Add(Me.E18TextBox)
        Me.oral_Panel.Controls.Add(Me.TextBox14)
        Me.oral_Panel.Controls.Add(Me._2n5TextBox)
        Me.oral_Panel.Controls.Add(Me.coef27TextBox)
        Me.oral_Panel.Controls.Add(Me.E17TextBox)
        Me.oral_Panel.Controls.Add(Me.coef26TextBox)
        Me.oral_Panel.Controls.Add(Me._2n4TextBox)
        Me.oral_Panel.Controls.Add(Me.coef25TextBox)
        Me.oral_Panel.Controls.Add(Me.coef24TextBox)
        Me.oral_Panel.Controls.Add(Me._2n3TextBox)
        Me.oral_Panel.Controls.Add(Me.TextBox19)
        Me.oral_Panel.Controls.Add(Me._2n2TextBox)
        Me.oral_Panel.Controls.Add(Me.coef23TextBox)
        Me.oral_Panel.Controls.Add(Me._2n1TextBox)
        Me.oral_Panel.Controls.Add(Me.coef22TextBox)
        Me.oral_Panel.Controls.Add(Me.E16TextBox)
        Me.oral_Panel.Controls.Add(Me.coef21TextBox)
        Me.oral_Panel.Controls.Add(Me.coef20TextBox)
        Me.oral_Panel.Controls.Add(Me.coef16TextBox)
        Me.oral_Panel.Controls.Add(Me.TextBox9)
        Me.oral_Panel.Controls.Add(Me.coef17TextBox)
        Me.oral_Panel.Controls.Add(Me.coef19TextBox)
        Me.oral_Panel.Controls.Add(Me.coef18TextBox)
        Me.oral_Panel.Location = New System.Drawing.Point(0, 83)
        Me.oral_Panel.Name = "oral_Panel"
        Me.oral_Panel.Size = New System.Drawing.Size(256, 419)
        Me.oral_Panel.TabIndex = 158
        '
        'E6TextBox
        '
        Me.E6TextBox.BackColor = System.Drawing.Color.White
        Me.E6TextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.E6TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EntetenoteBindingSource, "e6", True))
        Me.E6TextBox.Enabled = False
        Me.E6TextBox.Location = New System.Drawing.Point(11, 23)
        Me.E6TextBox.Name = "E6TextBox"
        Me.E6TextBox.Size = New System.Drawing.Size(120, 13)
        Me.E6TextBox.TabIndex = 166
        Me.E6TextBox.Visible = False
        '
        't1TextBox
        '
        Me.t1TextBox.Enabled = False
        Me.t1TextBox.Location = New System.Drawing.Point(211, 20)
        Me.t1TextBox.Name = "t1TextBox"
        Me.t1TextBox.ReadOnly = True
        Me.t1TextBox.Size = New System.Drawing.Size(42, 20)
        Me.t1TextBox.TabIndex = 68
        Me.t1TextBox.Text = "0"
        Me.t1TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.t1TextBox.Visible = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(209, 5)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(47, 13)
        Me.Label7.TabIndex = 86
        Me.Label7.Text = "POINTS"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(161, 5)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(37, 13)
        Me.Label6.TabIndex = 85
        Me.Label6.Text = "NOTE"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(129, 5)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(35, 13)
        Me.Label5.TabIndex = 84
        Me.Label5.Text = "COEF"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(8, 5)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(65, 13)
        Me.Label4.TabIndex = 83
        Me.Label4.Text = "EPREUVES"
        '
        't2TextBox
        '
        Me.t2TextBox.Enabled = False
        Me.t2TextBox.Location = New System.Drawing.Point(211, 46)
        Me.t2TextBox.Name = "t2TextBox"
        Me.t2TextBox.ReadOnly = True
        Me.t2TextBox.Size = New System.Drawing.Size(42, 20)
        Me.t2TextBox.TabIndex = 69
        Me.t2TextBox.Text = "0"
        Me.t2TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.t2TextBox.Visible = False
        '
        't3TextBox
        '
        Me.t3TextBox.Enabled = False
        Me.t3TextBox.Location = New System.Drawing.Point(211, 72)
        Me.t3TextBox.Name = "t3TextBox"
        Me.t3TextBox.ReadOnly = True
        Me.t3TextBox.Size = New System.Drawing.Size(42, 20)
        Me.t3TextBox.TabIndex = 70
        Me.t3TextBox.Text = "0"
        Me.t3TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.t3TextBox.Visible = False
        '
        't15TextBox
        '
        Me.t15TextBox.Enabled = False
        Me.t15TextBox.Location = New System.Drawing.Point(211, 384)
        Me.t15TextBox.Name = "t15TextBox"
        Me.t15TextBox.ReadOnly = True
        Me.t15TextBox.Size = New System.Drawing.Size(42, 20)
        Me.t15TextBox.TabIndex = 82
        Me.t15TextBox.Text = "0"
        Me.t15TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.t15TextBox.Visible = False
        '
        't4TextBox
        '
        Me.t4TextBox.Enabled = False
        Me.t4TextBox.Location = New System.Drawing.Point(211, 98)
        Me.t4TextBox.Name = "t4TextBox"
        Me.t4TextBox.ReadOnly = True
        Me.t4TextBox.Size = New System.Drawing.Size(42, 20)
        Me.t4TextBox.TabIndex = 71
        Me.t4TextBox.Text = "0"
        Me.t4TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.t4TextBox.Visible = False
        '
        't5TextBox
        '
        Me.t5TextBox.Enabled = False
        Me.t5TextBox.Location = New System.Drawing.Point(211, 124)
        Me.t5TextBox.Name = "t5TextBox"
        Me.t5TextBox.ReadOnly = True
        Me.t5TextBox.Size = New System.Drawing.Size(42, 20)
        Me.t5TextBox.TabIndex = 72
        Me.t5TextBox.Text = "0"
        Me.t5TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.t5TextBox.Visible = False
        '
        't6TextBox
        '
        Me.t6TextBox.Enabled = False
        Me.t6TextBox.Location = New System.Drawing.Point(211, 150)
        Me.t6TextBox.Name = "t6TextBox"
        Me.t6TextBox.ReadOnly = True
        Me.t6TextBox.Size = New System.Drawing.Size(42, 20)
        Me.t6TextBox.TabIndex = 73
        Me.t6TextBox.Text = "0"
        Me.t6TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.t6TextBox.Visible = False
        '
        'N6TextBox
        '
        Me.N6TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CandidatBindingSource, "n6", True))
        Me.N6TextBox.Enabled = False
        Me.N6TextBox.Location = New System.Drawing.Point(162, 20)
        Me.N6TextBox.Name = "N6TextBox"
        Me.N6TextBox.Size = New System.Drawing.Size(42, 20)
        Me.N6TextBox.TabIndex = 148
        Me.N6TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.N6TextBox.Visible = False
        '
        't7TextBox
        '
        Me.t7TextBox.Enabled = False
        Me.t7TextBox.Location = New System.Drawing.Point(211, 176)
        Me.t7TextBox.Name = "t7TextBox"
        Me.t7TextBox.ReadOnly = True
        Me.t7TextBox.Size = New System.Drawing.Size(42, 20)
        Me.t7TextBox.TabIndex = 74
        Me.t7TextBox.Text = "0"
        Me.t7TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.t7TextBox.Visible = False
        '
        't8TextBox
        '
        Me.t8TextBox.Enabled = False
        Me.t8TextBox.Location = New System.Drawing.Point(211, 202)
        Me.t8TextBox.Name = "t8TextBox"
        Me.t8TextBox.ReadOnly = True
        Me.t8TextBox.Size = New System.Drawing.Size(42, 20)
        Me.t8TextBox.TabIndex = 75
        Me.t8TextBox.Text = "0"
        Me.t8TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.t8TextBox.Visible = False
        '
        't9TextBox
        '
        Me.t9TextBox.Enabled = False
        Me.t9TextBox.Location = New System.Drawing.Point(211, 228)
        Me.t9TextBox.Name = "t9TextBox"
        Me.t9TextBox.ReadOnly = True
        Me.t9TextBox.Size = New System.Drawing.Size(42, 20)
        Me.t9TextBox.TabIndex = 76
        Me.t9TextBox.Text = "0"
        Me.t9TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.t9TextBox.Visible = False
        '
        't10TextBox
        '
        Me.t10TextBox.Enabled = False
        Me.t10TextBox.Location = New System.Drawing.Point(211, 254)
        Me.t10TextBox.Name = "t10TextBox"
        Me.t10TextBox.ReadOnly = True
        Me.t10TextBox.Size = New System.Drawing.Size(42, 20)
        Me.t10TextBox.TabIndex = 77
        Me.t10TextBox.Text = "0"
        Me.t10TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.t10TextBox.Visible = False
        '
        't11TextBox
        '
        Me.t11TextBox.Enabled = False
        Me.t11TextBox.Location = New System.Drawing.Point(211, 280)
        Me.t11TextBox.Name = "t11TextBox"
        Me.t11TextBox.ReadOnly = True
        Me.t11TextBox.Size = New System.Drawing.Size(42, 20)
        Me.t11TextBox.TabIndex = 78
        Me.t11TextBox.Text = "0"
        Me.t11TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.t11TextBox.Visible = False
        '
        't12TextBox
        '
        Me.t12TextBox.Enabled = False
        Me.t12TextBox.Location = New System.Drawing.Point(211, 306)
        Me.t12TextBox.Name = "t12TextBox"
        Me.t12TextBox.ReadOnly = True
        Me.t12TextBox.Size = New System.Drawing.Size(42, 20)
        Me.t12TextBox.TabIndex = 79
        Me.t12TextBox.Text = "0"
        Me.t12TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.t12TextBox.Visible = False
        '
        't13TextBox
        '
        Me.t13TextBox.Enabled = False
        Me.t13TextBox.Location = New System.Drawing.Point(211, 332)
        Me.t13TextBox.Name = "t13TextBox"
        Me.t13TextBox.ReadOnly = True
        Me.t13TextBox.Size = New System.Drawing.Size(42, 20)
        Me.t13TextBox.TabIndex = 80
        Me.t13TextBox.Text = "0"
        Me.t13TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.t13TextBox.Visible = False
        '
        'coef6TextBox
        '
        Me.coef6TextBox.BackColor = System.Drawing.Color.White
        Me.coef6TextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.coef6TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EntetenoteBindingSource, "c6", True))
        Me.coef6TextBox.Enabled = False
        Me.coef6TextBox.Location = New System.Drawing.Point(132, 23)
        Me.coef6TextBox.Name = "coef6TextBox"
        Me.coef6TextBox.Size = New System.Drawing.Size(24, 13)
        Me.coef6TextBox.TabIndex = 133
        Me.coef6TextBox.TabStop = False
        Me.coef6TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.coef6TextBox.Visible = False
        '
        't14TextBox
        '
        Me.t14TextBox.Enabled = False
        Me.t14TextBox.Location = New System.Drawing.Point(211, 358)
        Me.t14TextBox.Name = "t14TextBox"
        Me.t14TextBox.ReadOnly = True
        Me.t14TextBox.Size = New System.Drawing.Size(42, 20)
        Me.t14TextBox.TabIndex = 81
        Me.t14TextBox.Text = "0"
        Me.t14TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.t14TextBox.Visible = False
        '
        'coef30TextBox
        '
        Me.coef30TextBox.BackColor = System.Drawing.Color.White
        Me.coef30TextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.coef30TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EntetenoteBindingSource, "c30", True))
        Me.coef30TextBox.Enabled = False
        Me.coef30TextBox.Location = New System.Drawing.Point(132, 387)
        Me.coef30TextBox.Name = "coef30TextBox"
        Me.coef30TextBox.Size = New System.Drawing.Size(25, 13)
        Me.coef30TextBox.TabIndex = 67
        Me.coef30TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'coef29TextBox
        '
        Me.coef29TextBox.BackColor = System.Drawing.Color.White
        Me.coef29TextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.coef29TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EntetenoteBindingSource, "c29", True))
        Me.coef29TextBox.Enabled = False
        Me.coef29TextBox.Location = New System.Drawing.Point(132, 361)
        Me.coef29TextBox.Name = "coef29TextBox"
        Me.coef29TextBox.Size = New System.Drawing.Size(25, 13)
        Me.coef29TextBox.TabIndex = 66
        Me.coef29TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'coef28TextBox
        '
        Me.coef28TextBox.BackColor = System.Drawing.Color.White
        Me.coef28TextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.coef28TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EntetenoteBindingSource, "c28", True))
        Me.coef28TextBox.Enabled = False
        Me.coef28TextBox.Location = New System.Drawing.Point(132, 335)
        Me.coef28TextBox.Name = "coef28TextBox"
        Me.coef28TextBox.Size = New System.Drawing.Size(25, 13)
        Me.coef28TextBox.TabIndex = 65
        Me.coef28TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox14
        '
        Me.TextBox14.BackColor = System.Drawing.Color.White
        Me.TextBox14.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox14.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EntetenoteBindingSource, "e16", True))
        Me.TextBox14.Enabled = False
        Me.TextBox14.Location = New System.Drawing.Point(135, 335)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(21, 13)
        Me.TextBox14.TabIndex = 64
        Me.TextBox14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'coef27TextBox
        '
        Me.coef27TextBox.BackColor = System.Drawing.Color.White
        Me.coef27TextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.coef27TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EntetenoteBindingSource, "c27", True))
        Me.coef27TextBox.Enabled = False
        Me.coef27TextBox.Location = New System.Drawing.Point(132, 309)
        Me.coef27TextBox.Name = "coef27TextBox"
        Me.coef27TextBox.Size = New System.Drawing.Size(25, 13)
        Me.coef27TextBox.TabIndex = 63
        Me.coef27TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'coef26TextBox
        '
        Me.coef26TextBox.BackColor = System.Drawing.Color.White
        Me.coef26TextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.coef26TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EntetenoteBindingSource, "c26", True))
        Me.coef26TextBox.Enabled = False
        Me.coef26TextBox.Location = New System.Drawing.Point(132, 283)
        Me.coef26TextBox.Name = "coef26TextBox"
        Me.coef26TextBox.Size = New System.Drawing.Size(25, 13)
        Me.coef26TextBox.TabIndex = 62
        Me.coef26TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'coef25TextBox
        '
        Me.coef25TextBox.BackColor = System.Drawing.Color.White
        Me.coef25TextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.coef25TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EntetenoteBindingSource, "c25", True))
        Me.coef25TextBox.Enabled = False
        Me.coef25TextBox.Location = New System.Drawing.Point(132, 257)
        Me.coef25TextBox.Name = "coef25TextBox"
        Me.coef25TextBox.Size = New System.Drawing.Size(25, 13)
        Me.coef25TextBox.TabIndex = 61
        Me.coef25TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'coef24TextBox
        '
        Me.coef24TextBox.BackColor = System.Drawing.Color.White
        Me.coef24TextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.coef24TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EntetenoteBindingSource, "c24", True))
        Me.coef24TextBox.Enabled = False
        Me.coef24TextBox.Location = New System.Drawing.Point(132, 231)
        Me.coef24TextBox.Name = "coef24TextBox"
        Me.coef24TextBox.Size = New System.Drawing.Size(25, 13)
        Me.coef24TextBox.TabIndex = 60
        Me.coef24TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox19
        '
        Me.TextBox19.BackColor = System.Drawing.Color.White
        Me.TextBox19.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox19.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EntetenoteBindingSource, "e16", True))
        Me.TextBox19.Enabled = False
        Me.TextBox19.Location = New System.Drawing.Point(135, 231)
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New System.Drawing.Size(21, 13)
        Me.TextBox19.TabIndex = 59
        Me.TextBox19.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'coef23TextBox
        '
        Me.coef23TextBox.BackColor = System.Drawing.Color.White
        Me.coef23TextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.coef23TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EntetenoteBindingSource, "c23", True))
        Me.coef23TextBox.Enabled = False
        Me.coef23TextBox.Location = New System.Drawing.Point(132, 205)
        Me.coef23TextBox.Name = "coef23TextBox"
        Me.coef23TextBox.Size = New System.Drawing.Size(25, 13)
        Me.coef23TextBox.TabIndex = 58
        Me.coef23TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'coef22TextBox
        '
        Me.coef22TextBox.BackColor = System.Drawing.Color.White
        Me.coef22TextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.coef22TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EntetenoteBindingSource, "c22", True))
        Me.coef22TextBox.Enabled = False
        Me.coef22TextBox.Location = New System.Drawing.Point(132, 179)
        Me.coef22TextBox.Name = "coef22TextBox"
        Me.coef22TextBox.Size = New System.Drawing.Size(25, 13)
        Me.coef22TextBox.TabIndex = 57
        Me.coef22TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'coef21TextBox
        '
        Me.coef21TextBox.BackColor = System.Drawing.Color.White
        Me.coef21TextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.coef21TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EntetenoteBindingSource, "c21", True))
        Me.coef21TextBox.Enabled = False
        Me.coef21TextBox.Location = New System.Drawing.Point(132, 153)
        Me.coef21TextBox.Name = "coef21TextBox"
        Me.coef21TextBox.Size = New System.Drawing.Size(25, 13)
        Me.coef21TextBox.TabIndex = 56
        Me.coef21TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'coef20TextBox
        '
        Me.coef20TextBox.BackColor = System.Drawing.Color.White
        Me.coef20TextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.coef20TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EntetenoteBindingSource, "c20", True))
        Me.coef20TextBox.Enabled = False
        Me.coef20TextBox.Location = New System.Drawing.Point(132, 127)
        Me.coef20TextBox.Name = "coef20TextBox"
        Me.coef20TextBox.Size = New System.Drawing.Size(25, 13)
        Me.coef20TextBox.TabIndex = 55
        Me.coef20TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'coef16TextBox
        '
        Me.coef16TextBox.BackColor = System.Drawing.Color.White
        Me.coef16TextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.coef16TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EntetenoteBindingSource, "c16", True))
        Me.coef16TextBox.Enabled = False
        Me.coef16TextBox.Location = New System.Drawing.Point(132, 23)
        Me.coef16TextBox.Name = "coef16TextBox"
        Me.coef16TextBox.Size = New System.Drawing.Size(25, 13)
        Me.coef16TextBox.TabIndex = 50
        Me.coef16TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox9
        '
        Me.TextBox9.BackColor = System.Drawing.Color.White
        Me.TextBox9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox9.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EntetenoteBindingSource, "e16", True))
        Me.TextBox9.Enabled = False
        Me.TextBox9.Location = New System.Drawing.Point(135, 127)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(21, 13)
        Me.TextBox9.TabIndex = 54
        Me.TextBox9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'coef17TextBox
        '
        Me.coef17TextBox.BackColor = System.Drawing.Color.White
        Me.coef17TextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.coef17TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EntetenoteBindingSource, "c17", True))
        Me.coef17TextBox.Enabled = False
        Me.coef17TextBox.Location = New System.Drawing.Point(132, 49)
        Me.coef17TextBox.Name = "coef17TextBox"
        Me.coef17TextBox.Size = New System.Drawing.Size(25, 13)
        Me.coef17TextBox.TabIndex = 51
        Me.coef17TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'coef19TextBox
        '
        Me.coef19TextBox.BackColor = System.Drawing.Color.White
        Me.coef19TextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.coef19TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EntetenoteBindingSource, "c19", True))
        Me.coef19TextBox.Enabled = False
        Me.coef19TextBox.Location = New System.Drawing.Point(132, 101)
        Me.coef19TextBox.Name = "coef19TextBox"
        Me.coef19TextBox.Size = New System.Drawing.Size(25, 13)
        Me.coef19TextBox.TabIndex = 53
        Me.coef19TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'coef18TextBox
        '
        Me.coef18TextBox.BackColor = System.Drawing.Color.White
        Me.coef18TextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.coef18TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EntetenoteBindingSource, "c18", True))
        Me.coef18TextBox.Enabled = False
        Me.coef18TextBox.Location = New System.Drawing.Point(132, 75)
        Me.coef18TextBox.Name = "coef18TextBox"
        Me.coef18TextBox.Size = New System.Drawing.Size(25, 13)
        Me.coef18TextBox.TabIndex = 52
        Me.coef18TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'choix_option
        '
        Me.choix_option.Cursor = System.Windows.Forms.Cursors.Hand
        Me.choix_option.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.choix_option.FormattingEnabled = True
        Me.choix_option.Items.AddRange(New Object() {"-", "FRANCAIS", "FRANCO-ARABE", "ARABE"})
        Me.choix_option.Location = New System.Drawing.Point(554, 510)
        Me.choix_option.Name = "choix_option"
        Me.choix_option.Size = New System.Drawing.Size(101, 21)
        Me.choix_option.TabIndex = 167
        Me.choix_option.TabStop = False
        '
        'E4TextBox
        '
        Me.E4TextBox.BackColor = System.Drawing.Color.White
        Me.E4TextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.E4TextBox.Enabled = False
        Me.E4TextBox.Location = New System.Drawing.Point(385, 182)
        Me.E4TextBox.Name = "E4TextBox"
        Me.E4TextBox.Size = New System.Drawing.Size(0, 13)
        Me.E4TextBox.TabIndex = 165
        Me.E4TextBox.Visible = False
        '
        'N4TextBox
        '
        Me.N4TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CandidatBindingSource, "n4", True))
        Me.N4TextBox.Enabled = False
        Me.N4TextBox.Location = New System.Drawing.Point(388, 135)
        Me.N4TextBox.Name = "N4TextBox"
        Me.N4TextBox.Size = New System.Drawing.Size(0, 20)
        Me.N4TextBox.TabIndex = 146
        Me.N4TextBox.Visible = False
        '
        'etat_Label
        '
        Me.etat_Label.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.etat_Label.Cursor = System.Windows.Forms.Cursors.Hand
        Me.etat_Label.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CandidatBindingSource, "etat", True))
        Me.etat_Label.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.etat_Label.Location = New System.Drawing.Point(161, 28)
        Me.etat_Label.Name = "etat_Label"
        Me.etat_Label.Size = New System.Drawing.Size(92, 20)
        Me.etat_Label.TabIndex = 87
        Me.etat_Label.Text = "Etat"
        Me.etat_Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'moyEtape_TextBox
        '
        Me.moyEtape_TextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.moyEtape_TextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.moyEtape_TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CandidatBindingSource, "total2", True))
        Me.moyEtape_TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.moyEtape_TextBox.ForeColor = System.Drawing.Color.White
        Me.moyEtape_TextBox.Location = New System.Drawing.Point(609, 540)
        Me.moyEtape_TextBox.Name = "moyEtape_TextBox"
        Me.moyEtape_TextBox.ReadOnly = True
        Me.moyEtape_TextBox.Size = New System.Drawing.Size(42, 13)
        Me.moyEtape_TextBox.TabIndex = 48
        Me.moyEtape_TextBox.Text = "0"
        Me.moyEtape_TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label8.Location = New System.Drawing.Point(550, 507)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(258, 52)
        Me.Label8.TabIndex = 51
        '
        'coef15TextBox
        '
        Me.coef15TextBox.BackColor = System.Drawing.Color.White
        Me.coef15TextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.coef15TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EntetenoteBindingSource, "c15", True))
        Me.coef15TextBox.Enabled = False
        Me.coef15TextBox.Location = New System.Drawing.Point(439, 471)
        Me.coef15TextBox.Name = "coef15TextBox"
        Me.coef15TextBox.Size = New System.Drawing.Size(0, 13)
        Me.coef15TextBox.TabIndex = 142
        Me.coef15TextBox.TabStop = False
        Me.coef15TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'coef14TextBox
        '
        Me.coef14TextBox.BackColor = System.Drawing.Color.White
        Me.coef14TextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.coef14TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EntetenoteBindingSource, "c14", True))
        Me.coef14TextBox.Enabled = False
        Me.coef14TextBox.Location = New System.Drawing.Point(427, 445)
        Me.coef14TextBox.Name = "coef14TextBox"
        Me.coef14TextBox.Size = New System.Drawing.Size(0, 13)
        Me.coef14TextBox.TabIndex = 141
        Me.coef14TextBox.TabStop = False
        Me.coef14TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'coef13TextBox
        '
        Me.coef13TextBox.BackColor = System.Drawing.Color.White
        Me.coef13TextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.coef13TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EntetenoteBindingSource, "c13", True))
        Me.coef13TextBox.Enabled = False
        Me.coef13TextBox.Location = New System.Drawing.Point(427, 419)
        Me.coef13TextBox.Name = "coef13TextBox"
        Me.coef13TextBox.Size = New System.Drawing.Size(0, 13)
        Me.coef13TextBox.TabIndex = 140
        Me.coef13TextBox.TabStop = False
        Me.coef13TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'coef12TextBox
        '
        Me.coef12TextBox.BackColor = System.Drawing.Color.White
        Me.coef12TextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.coef12TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EntetenoteBindingSource, "c12", True))
        Me.coef12TextBox.Enabled = False
        Me.coef12TextBox.Location = New System.Drawing.Point(427, 393)
        Me.coef12TextBox.Name = "coef12TextBox"
        Me.coef12TextBox.Size = New System.Drawing.Size(0, 13)
        Me.coef12TextBox.TabIndex = 139
        Me.coef12TextBox.TabStop = False
        Me.coef12TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'coef11TextBox
        '
        Me.coef11TextBox.BackColor = System.Drawing.Color.White
        Me.coef11TextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.coef11TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EntetenoteBindingSource, "c11", True))
        Me.coef11TextBox.Enabled = False
        Me.coef11TextBox.Location = New System.Drawing.Point(427, 369)
        Me.coef11TextBox.Name = "coef11TextBox"
        Me.coef11TextBox.Size = New System.Drawing.Size(0, 13)
        Me.coef11TextBox.TabIndex = 138
        Me.coef11TextBox.TabStop = False
        Me.coef11TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'coef10TextBox
        '
        Me.coef10TextBox.BackColor = System.Drawing.Color.White
        Me.coef10TextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.coef10TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EntetenoteBindingSource, "c10", True))
        Me.coef10TextBox.Enabled = False
        Me.coef10TextBox.Location = New System.Drawing.Point(427, 343)
        Me.coef10TextBox.Name = "coef10TextBox"
        Me.coef10TextBox.Size = New System.Drawing.Size(0, 13)
        Me.coef10TextBox.TabIndex = 137
        Me.coef10TextBox.TabStop = False
        Me.coef10TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'coef9TextBox
        '
        Me.coef9TextBox.BackColor = System.Drawing.Color.White
        Me.coef9TextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.coef9TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EntetenoteBindingSource, "c9", True))
        Me.coef9TextBox.Enabled = False
        Me.coef9TextBox.Location = New System.Drawing.Point(427, 317)
        Me.coef9TextBox.Name = "coef9TextBox"
        Me.coef9TextBox.Size = New System.Drawing.Size(0, 13)
        Me.coef9TextBox.TabIndex = 136
        Me.coef9TextBox.TabStop = False
        Me.coef9TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'coef8TextBox
        '
        Me.coef8TextBox.BackColor = System.Drawing.Color.White
        Me.coef8TextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.coef8TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EntetenoteBindingSource, "c8", True))
        Me.coef8TextBox.Enabled = False
        Me.coef8TextBox.Location = New System.Drawing.Point(427, 291)
        Me.coef8TextBox.Name = "coef8TextBox"
        Me.coef8TextBox.Size = New System.Drawing.Size(0, 13)
        Me.coef8TextBox.TabIndex = 135
        Me.coef8TextBox.TabStop = False
        Me.coef8TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'coef7TextBox
        '
        Me.coef7TextBox.BackColor = System.Drawing.Color.White
        Me.coef7TextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.coef7TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EntetenoteBindingSource, "c7", True))
        Me.coef7TextBox.Enabled = False
        Me.coef7TextBox.Location = New System.Drawing.Point(427, 263)
        Me.coef7TextBox.Name = "coef7TextBox"
        Me.coef7TextBox.Size = New System.Drawing.Size(0, 13)
        Me.coef7TextBox.TabIndex = 134
        Me.coef7TextBox.TabStop = False
        Me.coef7TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'coef5TextBox
        '
        Me.coef5TextBox.BackColor = System.Drawing.Color.White
        Me.coef5TextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.coef5TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EntetenoteBindingSource, "c5", True))
        Me.coef5TextBox.Enabled = False
        Me.coef5TextBox.Location = New System.Drawing.Point(427, 211)
        Me.coef5TextBox.Name = "coef5TextBox"
        Me.coef5TextBox.Size = New System.Drawing.Size(0, 13)
        Me.coef5TextBox.TabIndex = 132
        Me.coef5TextBox.TabStop = False
        Me.coef5TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'coef4TextBox
        '
        Me.coef4TextBox.BackColor = System.Drawing.Color.White
        Me.coef4TextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.coef4TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EntetenoteBindingSource, "c4", True))
        Me.coef4TextBox.Enabled = False
        Me.coef4TextBox.Location = New System.Drawing.Point(388, 166)
        Me.coef4TextBox.Name = "coef4TextBox"
        Me.coef4TextBox.Size = New System.Drawing.Size(0, 13)
        Me.coef4TextBox.TabIndex = 131
        Me.coef4TextBox.TabStop = False
        Me.coef4TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.coef4TextBox.Visible = False
        '
        'coef3TextBox
        '
        Me.coef3TextBox.BackColor = System.Drawing.Color.White
        Me.coef3TextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.coef3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EntetenoteBindingSource, "c3", True))
        Me.coef3TextBox.Enabled = False
        Me.coef3TextBox.Location = New System.Drawing.Point(427, 159)
        Me.coef3TextBox.Name = "coef3TextBox"
        Me.coef3TextBox.Size = New System.Drawing.Size(0, 13)
        Me.coef3TextBox.TabIndex = 130
        Me.coef3TextBox.TabStop = False
        Me.coef3TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'coef2TextBox
        '
        Me.coef2TextBox.BackColor = System.Drawing.Color.White
        Me.coef2TextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.coef2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EntetenoteBindingSource, "c2", True))
        Me.coef2TextBox.Enabled = False
        Me.coef2TextBox.Location = New System.Drawing.Point(427, 131)
        Me.coef2TextBox.Name = "coef2TextBox"
        Me.coef2TextBox.Size = New System.Drawing.Size(0, 13)
        Me.coef2TextBox.TabIndex = 129
        Me.coef2TextBox.TabStop = False
        Me.coef2TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'coef1TextBox
        '
        Me.coef1TextBox.BackColor = System.Drawing.Color.White
        Me.coef1TextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.coef1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EntetenoteBindingSource, "c1", True))
        Me.coef1TextBox.Enabled = False
        Me.coef1TextBox.Location = New System.Drawing.Point(427, 105)
        Me.coef1TextBox.Name = "coef1TextBox"
        Me.coef1TextBox.Size = New System.Drawing.Size(0, 13)
        Me.coef1TextBox.TabIndex = 128
        Me.coef1TextBox.TabStop = False
        Me.coef1TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'N1TextBox
        '
        Me.N1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CandidatBindingSource, "n1", True))
        Me.N1TextBox.Enabled = False
        Me.N1TextBox.Location = New System.Drawing.Point(385, 159)
        Me.N1TextBox.Name = "N1TextBox"
        Me.N1TextBox.Size = New System.Drawing.Size(0, 20)
        Me.N1TextBox.TabIndex = 143
        Me.N1TextBox.TabStop = False
        '
        'N2TextBox
        '
        Me.N2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CandidatBindingSource, "n2", True))
        Me.N2TextBox.Enabled = False
        Me.N2TextBox.Location = New System.Drawing.Point(489, 128)
        Me.N2TextBox.Name = "N2TextBox"
        Me.N2TextBox.Size = New System.Drawing.Size(0, 20)
        Me.N2TextBox.TabIndex = 144
        Me.N2TextBox.TabStop = False
        '
        'N3TextBox
        '
        Me.N3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CandidatBindingSource, "n3", True))
        Me.N3TextBox.Enabled = False
        Me.N3TextBox.Location = New System.Drawing.Point(489, 156)
        Me.N3TextBox.Name = "N3TextBox"
        Me.N3TextBox.Size = New System.Drawing.Size(0, 20)
        Me.N3TextBox.TabIndex = 145
        Me.N3TextBox.TabStop = False
        '
        'N5TextBox
        '
        Me.N5TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CandidatBindingSource, "n5", True))
        Me.N5TextBox.Enabled = False
        Me.N5TextBox.Location = New System.Drawing.Point(489, 208)
        Me.N5TextBox.Name = "N5TextBox"
        Me.N5TextBox.Size = New System.Drawing.Size(0, 20)
        Me.N5TextBox.TabIndex = 147
        Me.N5TextBox.TabStop = False
        '
        'N7TextBox
        '
        Me.N7TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CandidatBindingSource, "n7", True))
        Me.N7TextBox.Enabled = False
        Me.N7TextBox.Location = New System.Drawing.Point(489, 260)
        Me.N7TextBox.Name = "N7TextBox"
        Me.N7TextBox.Size = New System.Drawing.Size(0, 20)
        Me.N7TextBox.TabIndex = 149
        Me.N7TextBox.TabStop = False
        '
        'N8TextBox
        '
        Me.N8TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CandidatBindingSource, "n8", True))
        Me.N8TextBox.Enabled = False
        Me.N8TextBox.Location = New System.Drawing.Point(489, 288)
        Me.N8TextBox.Name = "N8TextBox"
        Me.N8TextBox.Size = New System.Drawing.Size(0, 20)
        Me.N8TextBox.TabIndex = 150
        Me.N8TextBox.TabStop = False
        '
        'N9TextBox
        '
        Me.N9TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CandidatBindingSource, "n9", True))
        Me.N9TextBox.Enabled = False
        Me.N9TextBox.Location = New System.Drawing.Point(489, 314)
        Me.N9TextBox.Name = "N9TextBox"
        Me.N9TextBox.Size = New System.Drawing.Size(0, 20)
        Me.N9TextBox.TabIndex = 151
        Me.N9TextBox.TabStop = False
        '
        'N10TextBox
        '
        Me.N10TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CandidatBindingSource, "n10", True))
        Me.N10TextBox.Enabled = False
        Me.N10TextBox.Location = New System.Drawing.Point(489, 340)
        Me.N10TextBox.Name = "N10TextBox"
        Me.N10TextBox.Size = New System.Drawing.Size(0, 20)
        Me.N10TextBox.TabIndex = 152
        Me.N10TextBox.TabStop = False
        '
        'N11TextBox
        '
        Me.N11TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CandidatBindingSource, "n11", True))
        Me.N11TextBox.Enabled = False
        Me.N11TextBox.Location = New System.Drawing.Point(489, 366)
        Me.N11TextBox.Name = "N11TextBox"
        Me.N11TextBox.Size = New System.Drawing.Size(0, 20)
        Me.N11TextBox.TabIndex = 153
        Me.N11TextBox.TabStop = False
        '
        'N12TextBox
        '
        Me.N12TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CandidatBindingSource, "n12", True))
        Me.N12TextBox.Enabled = False
        Me.N12TextBox.Location = New System.Drawing.Point(491, 390)
        Me.N12TextBox.Name = "N12TextBox"
        Me.N12TextBox.Size = New System.Drawing.Size(0, 20)
        Me.N12TextBox.TabIndex = 154
        Me.N12TextBox.TabStop = False
        '
        'N13TextBox
        '
        Me.N13TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CandidatBindingSource, "n13", True))
        Me.N13TextBox.Enabled = False
        Me.N13TextBox.Location = New System.Drawing.Point(491, 416)
        Me.N13TextBox.Name = "N13TextBox"
        Me.N13TextBox.Size = New System.Drawing.Size(0, 20)
        Me.N13TextBox.TabIndex = 155
        Me.N13TextBox.TabStop = False
        '
        'N14TextBox
        '
        Me.N14TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CandidatBindingSource, "n14", True))
        Me.N14TextBox.Enabled = False
        Me.N14TextBox.Location = New System.Drawing.Point(489, 442)
        Me.N14TextBox.Name = "N14TextBox"
        Me.N14TextBox.Size = New System.Drawing.Size(0, 20)
        Me.N14TextBox.TabIndex = 156
        Me.N14TextBox.TabStop = False
        '
        'N15TextBox
        '
        Me.N15TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CandidatBindingSource, "n15", True))
        Me.N15TextBox.Enabled = False
        Me.N15TextBox.Location = New System.Drawing.Point(489, 468)
        Me.N15TextBox.Name = "N15TextBox"
        Me.N15TextBox.Size = New System.Drawing.Size(0, 20)
        Me.N15TextBox.TabIndex = 157
        Me.N15TextBox.TabStop = False
        '
        'Panel_notes_orales
        '
        Me.Panel_notes_orales.Controls.Add(Me.Label14)
        Me.Panel_notes_orales.Controls.Add(Me.oral_Panel)
        Me.Panel_notes_orales.Controls.Add(Me.JuryComboBox)
        Me.Panel_notes_orales.Controls.Add(Me.etat_Label)
        Me.Panel_notes_orales.Controls.Add(JuryLabel)
        Me.Panel_notes_orales.Controls.Add(Me.n_Label)
        Me.Panel_notes_orales.Location = New System.Drawing.Point(550, 2)
        Me.Panel_notes_orales.Name = "Panel_notes_orales"
        Me.Panel_notes_orales.Size = New System.Drawing.Size(256, 502)
        Me.Panel_notes_orales.TabIndex = 158
        '
        'Label14
        '
        Me.Label14.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CandidatBindingSource, "eps", True))
        Me.Label14.Location = New System.Drawing.Point(9, 63)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(56, 13)
        Me.Label14.TabIndex = 209
        Me.Label14.Text = "Eps"
        '
        'AutreTableAdapter
        '
        Me.AutreTableAdapter.ClearBeforeFill = True
        '
        'bilan_Label
        '
        Me.bilan_Label.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ListeexamenBindingSource, "bilan", True))
        Me.bilan_Label.Location = New System.Drawing.Point(288, 274)
        Me.bilan_Label.Name = "bilan_Label"
        Me.bilan_Label.Size = New System.Drawing.Size(0, 20)
        Me.bilan_Label.TabIndex = 160
        Me.bilan_Label.Text = "bilan"
        '
        'ListeexamenBindingSource
        '
        Me.ListeexamenBindingSource.DataMember = "liste_examen"
        Me.ListeexamenBindingSource.DataSource = Me.ModelDataSet
        '
        'moy_Label
        '
        Me.moy_Label.BackColor = System.Drawing.Color.Green
        Me.moy_Label.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CandidatBindingSource, "moy", True))
        Me.moy_Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.moy_Label.ForeColor = System.Drawing.Color.White
        Me.moy_Label.Location = New System.Drawing.Point(385, 287)
        Me.moy_Label.Name = "moy_Label"
        Me.moy_Label.Size = New System.Drawing.Size(0, 13)
        Me.moy_Label.TabIndex = 161
        Me.moy_Label.Text = "0"
        Me.moy_Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'total_pointLabel
        '
        Me.total_pointLabel.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ListeexamenBindingSource, "total_points", True))
        Me.total_pointLabel.Location = New System.Drawing.Point(352, 295)
        Me.total_pointLabel.Name = "total_pointLabel"
        Me.total_pointLabel.Size = New System.Drawing.Size(0, 13)
        Me.total_pointLabel.TabIndex = 162
        Me.total_pointLabel.Text = "total_point"
        '
        'moy_txt
        '
        Me.moy_txt.BackColor = System.Drawing.Color.Transparent
        Me.moy_txt.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CandidatBindingSource, "moy", True))
        Me.moy_txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.moy_txt.ForeColor = System.Drawing.Color.White
        Me.moy_txt.Location = New System.Drawing.Point(3, 32)
        Me.moy_txt.Name = "moy_txt"
        Me.moy_txt.Size = New System.Drawing.Size(44, 13)
        Me.moy_txt.TabIndex = 163
        Me.moy_txt.Text = "0"
        Me.moy_txt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'bilan_Panel
        '
        Me.bilan_Panel.BackColor = System.Drawing.Color.Black
        Me.bilan_Panel.Controls.Add(Me.moy_txt)
        Me.bilan_Panel.Controls.Add(Me.Label1)
        Me.bilan_Panel.Location = New System.Drawing.Point(761, 508)
        Me.bilan_Panel.Name = "bilan_Panel"
        Me.bilan_Panel.Size = New System.Drawing.Size(46, 50)
        Me.bilan_Panel.TabIndex = 164
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(3, 6)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(42, 13)
        Me.Label1.TabIndex = 164
        Me.Label1.Text = "MOY"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Log_utilisateurTableAdapter
        '
        Me.Log_utilisateurTableAdapter.ClearBeforeFill = True
        '
        'EcritTableAdapter
        '
        Me.EcritTableAdapter.ClearBeforeFill = True
        '
        'filtre_Panel
        '
        Me.filtre_Panel.Controls.Add(Me.nom_jury)
        Me.filtre_Panel.Controls.Add(Me.resulsts_Label)
        Me.filtre_Panel.Controls.Add(Me.eps_Label)
        Me.filtre_Panel.Controls.Add(Me.Label3)
        Me.filtre_Panel.Controls.Add(Me.Label_ncorrection)
        Me.filtre_Panel.Controls.Add(Label9)
        Me.filtre_Panel.Controls.Add(Label10)
        Me.filtre_Panel.Controls.Add(Me.debut)
        Me.filtre_Panel.Controls.Add(Me.mon_iden)
        Me.filtre_Panel.Controls.Add(Me.ComboBox_iden)
        Me.filtre_Panel.Controls.Add(Me.fin)
        Me.filtre_Panel.Controls.Add(Label11)
        Me.filtre_Panel.Controls.Add(Me.Label12)
        Me.filtre_Panel.Controls.Add(Me.Label13)
        Me.filtre_Panel.Location = New System.Drawing.Point(550, 2)
        Me.filtre_Panel.Name = "filtre_Panel"
        Me.filtre_Panel.Size = New System.Drawing.Size(256, 84)
        Me.filtre_Panel.TabIndex = 167
        '
        'nom_jury
        '
        Me.nom_jury.Location = New System.Drawing.Point(92, 51)
        Me.nom_jury.Name = "nom_jury"
        Me.nom_jury.Size = New System.Drawing.Size(39, 20)
        Me.nom_jury.TabIndex = 212
        Me.nom_jury.TabStop = False
        Me.nom_jury.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'resulsts_Label
        '
        Me.resulsts_Label.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CandidatBindingSource, "resultat", True))
        Me.resulsts_Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.resulsts_Label.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.resulsts_Label.Location = New System.Drawing.Point(2, 69)
        Me.resulsts_Label.Name = "resulsts_Label"
        Me.resulsts_Label.Size = New System.Drawing.Size(22, 13)
        Me.resulsts_Label.TabIndex = 209
        Me.resulsts_Label.Text = "Résultat"
        '
        'eps_Label
        '
        Me.eps_Label.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CandidatBindingSource, "eps", True))
        Me.eps_Label.Location = New System.Drawing.Point(197, 68)
        Me.eps_Label.Name = "eps_Label"
        Me.eps_Label.Size = New System.Drawing.Size(56, 13)
        Me.eps_Label.TabIndex = 208
        Me.eps_Label.Text = "Eps"
        Me.eps_Label.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CandidatBindingSource, "etat", True))
        Me.Label3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(163, 1)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(90, 20)
        Me.Label3.TabIndex = 152
        Me.Label3.Text = "Etat"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_ncorrection
        '
        Me.Label_ncorrection.BackColor = System.Drawing.Color.White
        Me.Label_ncorrection.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CandidatBindingSource, "N_correction", True))
        Me.Label_ncorrection.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_ncorrection.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label_ncorrection.Location = New System.Drawing.Point(160, 50)
        Me.Label_ncorrection.Name = "Label_ncorrection"
        Me.Label_ncorrection.Size = New System.Drawing.Size(93, 18)
        Me.Label_ncorrection.TabIndex = 207
        Me.Label_ncorrection.Text = "N°"
        Me.Label_ncorrection.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'debut
        '
        Me.debut.BackColor = System.Drawing.Color.White
        Me.debut.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.debut.Location = New System.Drawing.Point(27, 2)
        Me.debut.Name = "debut"
        Me.debut.Size = New System.Drawing.Size(59, 13)
        Me.debut.TabIndex = 150
        Me.debut.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'mon_iden
        '
        Me.mon_iden.AutoSize = True
        Me.mon_iden.BackColor = System.Drawing.Color.White
        Me.mon_iden.Location = New System.Drawing.Point(4, 27)
        Me.mon_iden.Name = "mon_iden"
        Me.mon_iden.Size = New System.Drawing.Size(45, 17)
        Me.mon_iden.TabIndex = 153
        Me.mon_iden.TabStop = False
        Me.mon_iden.Text = "IEF:"
        Me.mon_iden.UseVisualStyleBackColor = False
        '
        'ComboBox_iden
        '
        Me.ComboBox_iden.BackColor = System.Drawing.Color.White
        Me.ComboBox_iden.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ComboBox_iden.DisplayMember = "c2"
        Me.ComboBox_iden.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_iden.FormattingEnabled = True
        Me.ComboBox_iden.Location = New System.Drawing.Point(92, 25)
        Me.ComboBox_iden.MaxDropDownItems = 4
        Me.ComboBox_iden.Name = "ComboBox_iden"
        Me.ComboBox_iden.Size = New System.Drawing.Size(163, 21)
        Me.ComboBox_iden.TabIndex = 204
        Me.ComboBox_iden.TabStop = False
        Me.ComboBox_iden.ValueMember = "c2"
        '
        'fin
        '
        Me.fin.BackColor = System.Drawing.Color.White
        Me.fin.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.fin.Location = New System.Drawing.Point(108, 2)
        Me.fin.Name = "fin"
        Me.fin.Size = New System.Drawing.Size(55, 13)
        Me.fin.TabIndex = 151
        Me.fin.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label12.Location = New System.Drawing.Point(27, 6)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(59, 10)
        Me.Label12.TabIndex = 210
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label13.Location = New System.Drawing.Point(108, 6)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(53, 10)
        Me.Label13.TabIndex = 211
        '
        'oralTextBox
        '
        Me.oralTextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.oralTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.oralTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CandidatBindingSource, "total2", True))
        Me.oralTextBox.Enabled = False
        Me.oralTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oralTextBox.Location = New System.Drawing.Point(384, 287)
        Me.oralTextBox.Name = "oralTextBox"
        Me.oralTextBox.ReadOnly = True
        Me.oralTextBox.Size = New System.Drawing.Size(0, 13)
        Me.oralTextBox.TabIndex = 168
        Me.oralTextBox.Text = "0"
        Me.oralTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'OleDbCommand1
        '
        Me.OleDbCommand1.Connection = Me.OleDbConnection1
        '
        'JuryBindingSource
        '
        Me.JuryBindingSource.DataMember = "jury"
        Me.JuryBindingSource.DataSource = Me.ModelDataSet
        '
        'EtablissementBindingSource
        '
        Me.EtablissementBindingSource.DataMember = "etablissement"
        Me.EtablissementBindingSource.DataSource = Me.ModelDataSet
        '
        'AutreBindingSource
        '
        Me.AutreBindingSource.DataMember = "autre"
        Me.AutreBindingSource.DataSource = Me.ModelDataSet
        '
        'LogutilisateurBindingSource
        '
        Me.LogutilisateurBindingSource.DataMember = "log_utilisateur"
        Me.LogutilisateurBindingSource.DataSource = Me.ModelDataSet
        '
        'EcritBindingSource
        '
        Me.EcritBindingSource.DataMember = "ecrit"
        Me.EcritBindingSource.DataSource = Me.ModelDataSet
        '
        'Entete_noteTableAdapter
        '
        Me.Entete_noteTableAdapter.ClearBeforeFill = True
        '
        'Liste_examenTableAdapter
        '
        Me.Liste_examenTableAdapter.ClearBeforeFill = True
        '
        'DataGridView_nordre
        '
        Me.DataGridView_nordre.DataPropertyName = "N_ordre"
        Me.DataGridView_nordre.HeaderText = "N_ordre"
        Me.DataGridView_nordre.Name = "DataGridView_nordre"
        Me.DataGridView_nordre.ReadOnly = True
        Me.DataGridView_nordre.Visible = False
        '
        'DataGridView_ninscrit
        '
        Me.DataGridView_ninscrit.DataPropertyName = "N_inscrit"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.DataGridView_ninscrit.DefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridView_ninscrit.HeaderText = "N°inscrit"
        Me.DataGridView_ninscrit.Name = "DataGridView_ninscrit"
        Me.DataGridView_ninscrit.ReadOnly = True
        Me.DataGridView_ninscrit.Width = 50
        '
        'DataGridView_ncorrection
        '
        Me.DataGridView_ncorrection.DataPropertyName = "N_correction"
        Me.DataGridView_ncorrection.HeaderText = "N°corr."
        Me.DataGridView_ncorrection.Name = "DataGridView_ncorrection"
        Me.DataGridView_ncorrection.ReadOnly = True
        Me.DataGridView_ncorrection.Visible = False
        Me.DataGridView_ncorrection.Width = 50
        '
        'DataGridView_centre
        '
        Me.DataGridView_centre.DataPropertyName = "centre"
        Me.DataGridView_centre.HeaderText = "centre"
        Me.DataGridView_centre.Name = "DataGridView_centre"
        Me.DataGridView_centre.ReadOnly = True
        Me.DataGridView_centre.Visible = False
        '
        'DataGridView_prenom
        '
        Me.DataGridView_prenom.DataPropertyName = "prenom"
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DataGridView_prenom.DefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridView_prenom.HeaderText = "Prénom(s)"
        Me.DataGridView_prenom.Name = "DataGridView_prenom"
        Me.DataGridView_prenom.ReadOnly = True
        Me.DataGridView_prenom.Width = 137
        '
        'DataGridView_nom
        '
        Me.DataGridView_nom.DataPropertyName = "nom"
        DataGridViewCellStyle15.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.DataGridView_nom.DefaultCellStyle = DataGridViewCellStyle15
        Me.DataGridView_nom.HeaderText = "Nom"
        Me.DataGridView_nom.Name = "DataGridView_nom"
        Me.DataGridView_nom.ReadOnly = True
        Me.DataGridView_nom.Width = 85
        '
        'DataGridView_nele
        '
        Me.DataGridView_nele.DataPropertyName = "ne"
        DataGridViewCellStyle5.NullValue = Nothing
        Me.DataGridView_nele.DefaultCellStyle = DataGridViewCellStyle5
        Me.DataGridView_nele.HeaderText = "Né(e) le"
        Me.DataGridView_nele.Name = "DataGridView_nele"
        Me.DataGridView_nele.ReadOnly = True
        Me.DataGridView_nele.Width = 75
        '
        'DataGridView_a
        '
        Me.DataGridView_a.DataPropertyName = "lieu"
        Me.DataGridView_a.HeaderText = "à"
        Me.DataGridView_a.Name = "DataGridView_a"
        Me.DataGridView_a.ReadOnly = True
        '
        'DataGridView_etablissement
        '
        Me.DataGridView_etablissement.DataPropertyName = "etablissement"
        Me.DataGridView_etablissement.HeaderText = "etablissement"
        Me.DataGridView_etablissement.Name = "DataGridView_etablissement"
        Me.DataGridView_etablissement.ReadOnly = True
        Me.DataGridView_etablissement.Visible = False
        '
        'DataGridView_statut
        '
        Me.DataGridView_statut.DataPropertyName = "autre"
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DataGridView_statut.DefaultCellStyle = DataGridViewCellStyle6
        Me.DataGridView_statut.HeaderText = "Statut"
        Me.DataGridView_statut.Name = "DataGridView_statut"
        Me.DataGridView_statut.ReadOnly = True
        Me.DataGridView_statut.Visible = False
        Me.DataGridView_statut.Width = 40
        '
        'DataGridView_netablissement
        '
        Me.DataGridView_netablissement.DataPropertyName = "N_etablissement"
        Me.DataGridView_netablissement.HeaderText = "N_etablissement"
        Me.DataGridView_netablissement.Name = "DataGridView_netablissement"
        Me.DataGridView_netablissement.ReadOnly = True
        Me.DataGridView_netablissement.Visible = False
        '
        'DataGridView_localite
        '
        Me.DataGridView_localite.DataPropertyName = "localite"
        Me.DataGridView_localite.HeaderText = "localite"
        Me.DataGridView_localite.Name = "DataGridView_localite"
        Me.DataGridView_localite.ReadOnly = True
        Me.DataGridView_localite.Visible = False
        '
        'DataGridView_eps
        '
        Me.DataGridView_eps.DataPropertyName = "eps"
        DataGridViewCellStyle7.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.DataGridView_eps.DefaultCellStyle = DataGridViewCellStyle7
        Me.DataGridView_eps.FillWeight = 60.0!
        Me.DataGridView_eps.HeaderText = "Eps"
        Me.DataGridView_eps.Name = "DataGridView_eps"
        Me.DataGridView_eps.ReadOnly = True
        Me.DataGridView_eps.Visible = False
        Me.DataGridView_eps.Width = 60
        '
        'DataGridView_candidature
        '
        Me.DataGridView_candidature.DataPropertyName = "Candidature"
        DataGridViewCellStyle8.BackColor = System.Drawing.Color.Beige
        Me.DataGridView_candidature.DefaultCellStyle = DataGridViewCellStyle8
        Me.DataGridView_candidature.HeaderText = "Candidature"
        Me.DataGridView_candidature.Name = "DataGridView_candidature"
        Me.DataGridView_candidature.ReadOnly = True
        Me.DataGridView_candidature.Visible = False
        Me.DataGridView_candidature.Width = 70
        '
        'DataGridView_sexe
        '
        Me.DataGridView_sexe.DataPropertyName = "sexe"
        Me.DataGridView_sexe.HeaderText = "Sexe"
        Me.DataGridView_sexe.Name = "DataGridView_sexe"
        Me.DataGridView_sexe.ReadOnly = True
        Me.DataGridView_sexe.Visible = False
        Me.DataGridView_sexe.Width = 50
        '
        'DataGridView_jury
        '
        Me.DataGridView_jury.DataPropertyName = "jury"
        DataGridViewCellStyle31.BackColor = System.Drawing.Color.White
        Me.DataGridView_jury.DefaultCellStyle = DataGridViewCellStyle31
        Me.DataGridView_jury.HeaderText = "Jury"
        Me.DataGridView_jury.Name = "DataGridView_jury"
        Me.DataGridView_jury.ReadOnly = True
        Me.DataGridView_jury.Visible = False
        Me.DataGridView_jury.Width = 65
        '
        'DataGridView_Eo
        '
        Me.DataGridView_Eo.DataPropertyName = "Eo"
        DataGridViewCellStyle10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DataGridView_Eo.DefaultCellStyle = DataGridViewCellStyle10
        Me.DataGridView_Eo.HeaderText = "Section"
        Me.DataGridView_Eo.Name = "DataGridView_Eo"
        Me.DataGridView_Eo.ReadOnly = True
        Me.DataGridView_Eo.Visible = False
        '
        'DataGridView_lv1
        '
        Me.DataGridView_lv1.DataPropertyName = "lv1"
        DataGridViewCellStyle11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DataGridView_lv1.DefaultCellStyle = DataGridViewCellStyle11
        Me.DataGridView_lv1.HeaderText = "Lv1"
        Me.DataGridView_lv1.Name = "DataGridView_lv1"
        Me.DataGridView_lv1.ReadOnly = True
        Me.DataGridView_lv1.Visible = False
        Me.DataGridView_lv1.Width = 70
        '
        'DataGridView_Ep1
        '
        Me.DataGridView_Ep1.DataPropertyName = "lv2"
        DataGridViewCellStyle12.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.DataGridView_Ep1.DefaultCellStyle = DataGridViewCellStyle12
        Me.DataGridView_Ep1.HeaderText = "Ep1"
        Me.DataGridView_Ep1.Name = "DataGridView_Ep1"
        Me.DataGridView_Ep1.ReadOnly = True
        Me.DataGridView_Ep1.Visible = False
        Me.DataGridView_Ep1.Width = 70
        '
        'DataGridView_Ep2
        '
        Me.DataGridView_Ep2.DataPropertyName = "Ep"
        DataGridViewCellStyle13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.DataGridView_Ep2.DefaultCellStyle = DataGridViewCellStyle13
        Me.DataGridView_Ep2.HeaderText = "Ep2"
        Me.DataGridView_Ep2.Name = "DataGridView_Ep2"
        Me.DataGridView_Ep2.ReadOnly = True
        Me.DataGridView_Ep2.Visible = False
        Me.DataGridView_Ep2.Width = 70
        '
        'DataGridView_Ef
        '
        Me.DataGridView_Ef.DataPropertyName = "Ef"
        DataGridViewCellStyle14.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DataGridView_Ef.DefaultCellStyle = DataGridViewCellStyle14
        Me.DataGridView_Ef.HeaderText = "Ef"
        Me.DataGridView_Ef.Name = "DataGridView_Ef"
        Me.DataGridView_Ef.ReadOnly = True
        Me.DataGridView_Ef.Visible = False
        Me.DataGridView_Ef.Width = 70
        '
        'DataGridView_resultat
        '
        Me.DataGridView_resultat.DataPropertyName = "resultat"
        Me.DataGridView_resultat.HeaderText = "resultat"
        Me.DataGridView_resultat.Name = "DataGridView_resultat"
        Me.DataGridView_resultat.ReadOnly = True
        Me.DataGridView_resultat.Visible = False
        '
        'DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.DataPropertyName = "n1"
        Me.DataGridViewTextBoxColumn22.HeaderText = "n1"
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        Me.DataGridViewTextBoxColumn22.ReadOnly = True
        Me.DataGridViewTextBoxColumn22.Visible = False
        Me.DataGridViewTextBoxColumn22.Width = 40
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.DataPropertyName = "n2"
        Me.DataGridViewTextBoxColumn23.HeaderText = "n2"
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        Me.DataGridViewTextBoxColumn23.ReadOnly = True
        Me.DataGridViewTextBoxColumn23.Visible = False
        Me.DataGridViewTextBoxColumn23.Width = 40
        '
        'DataGridViewTextBoxColumn24
        '
        Me.DataGridViewTextBoxColumn24.DataPropertyName = "n3"
        Me.DataGridViewTextBoxColumn24.HeaderText = "n3"
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        Me.DataGridViewTextBoxColumn24.ReadOnly = True
        Me.DataGridViewTextBoxColumn24.Visible = False
        Me.DataGridViewTextBoxColumn24.Width = 40
        '
        'DataGridViewTextBoxColumn25
        '
        Me.DataGridViewTextBoxColumn25.DataPropertyName = "n4"
        Me.DataGridViewTextBoxColumn25.HeaderText = "n4"
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        Me.DataGridViewTextBoxColumn25.ReadOnly = True
        Me.DataGridViewTextBoxColumn25.Visible = False
        Me.DataGridViewTextBoxColumn25.Width = 40
        '
        'DataGridViewTextBoxColumn26
        '
        Me.DataGridViewTextBoxColumn26.DataPropertyName = "n5"
        Me.DataGridViewTextBoxColumn26.HeaderText = "n5"
        Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        Me.DataGridViewTextBoxColumn26.ReadOnly = True
        Me.DataGridViewTextBoxColumn26.Visible = False
        Me.DataGridViewTextBoxColumn26.Width = 40
        '
        'DataGridViewTextBoxColumn27
        '
        Me.DataGridViewTextBoxColumn27.DataPropertyName = "n6"
        Me.DataGridViewTextBoxColumn27.HeaderText = "n6"
        Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        Me.DataGridViewTextBoxColumn27.ReadOnly = True
        Me.DataGridViewTextBoxColumn27.Visible = False
        Me.DataGridViewTextBoxColumn27.Width = 40
        '
        'DataGridViewTextBoxColumn28
        '
        Me.DataGridViewTextBoxColumn28.DataPropertyName = "n7"
        Me.DataGridViewTextBoxColumn28.HeaderText = "n7"
        Me.DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28"
        Me.DataGridViewTextBoxColumn28.ReadOnly = True
        Me.DataGridViewTextBoxColumn28.Visible = False
        Me.DataGridViewTextBoxColumn28.Width = 40
        '
        'DataGridViewTextBoxColumn29
        '
        Me.DataGridViewTextBoxColumn29.DataPropertyName = "n8"
        Me.DataGridViewTextBoxColumn29.HeaderText = "n8"
        Me.DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29"
        Me.DataGridViewTextBoxColumn29.ReadOnly = True
        Me.DataGridViewTextBoxColumn29.Visible = False
        Me.DataGridViewTextBoxColumn29.Width = 40
        '
        'DataGridViewTextBoxColumn30
        '
        Me.DataGridViewTextBoxColumn30.DataPropertyName = "n9"
        Me.DataGridViewTextBoxColumn30.HeaderText = "n9"
        Me.DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30"
        Me.DataGridViewTextBoxColumn30.ReadOnly = True
        Me.DataGridViewTextBoxColumn30.Visible = False
        Me.DataGridViewTextBoxColumn30.Width = 40
        '
        'DataGridViewTextBoxColumn31
        '
        Me.DataGridViewTextBoxColumn31.DataPropertyName = "n10"
        Me.DataGridViewTextBoxColumn31.HeaderText = "n10"
        Me.DataGridViewTextBoxColumn31.Name = "DataGridViewTextBoxColumn31"
        Me.DataGridViewTextBoxColumn31.ReadOnly = True
        Me.DataGridViewTextBoxColumn31.Visible = False
        Me.DataGridViewTextBoxColumn31.Width = 40
        '
        'DataGridViewTextBoxColumn32
        '
        Me.DataGridViewTextBoxColumn32.DataPropertyName = "n11"
        Me.DataGridViewTextBoxColumn32.HeaderText = "n11"
        Me.DataGridViewTextBoxColumn32.Name = "DataGridViewTextBoxColumn32"
        Me.DataGridViewTextBoxColumn32.ReadOnly = True
        Me.DataGridViewTextBoxColumn32.Visible = False
        Me.DataGridViewTextBoxColumn32.Width = 40
        '
        'DataGridViewTextBoxColumn36
        '
        Me.DataGridViewTextBoxColumn36.DataPropertyName = "n15"
        Me.DataGridViewTextBoxColumn36.HeaderText = "n15"
        Me.DataGridViewTextBoxColumn36.Name = "DataGridViewTextBoxColumn36"
        Me.DataGridViewTextBoxColumn36.ReadOnly = True
        Me.DataGridViewTextBoxColumn36.Visible = False
        Me.DataGridViewTextBoxColumn36.Width = 40
        '
        'DataGridViewTextBoxColumn33
        '
        Me.DataGridViewTextBoxColumn33.DataPropertyName = "n12"
        Me.DataGridViewTextBoxColumn33.HeaderText = "n12"
        Me.DataGridViewTextBoxColumn33.Name = "DataGridViewTextBoxColumn33"
        Me.DataGridViewTextBoxColumn33.ReadOnly = True
        Me.DataGridViewTextBoxColumn33.Visible = False
        Me.DataGridViewTextBoxColumn33.Width = 40
        '
        'DataGridViewTextBoxColumn34
        '
        Me.DataGridViewTextBoxColumn34.DataPropertyName = "n13"
        Me.DataGridViewTextBoxColumn34.HeaderText = "n13"
        Me.DataGridViewTextBoxColumn34.Name = "DataGridViewTextBoxColumn34"
        Me.DataGridViewTextBoxColumn34.ReadOnly = True
        Me.DataGridViewTextBoxColumn34.Visible = False
        Me.DataGridViewTextBoxColumn34.Width = 40
        '
        'DataGridViewTextBoxColumn35
        '
        Me.DataGridViewTextBoxColumn35.DataPropertyName = "n14"
        Me.DataGridViewTextBoxColumn35.HeaderText = "n14"
        Me.DataGridViewTextBoxColumn35.Name = "DataGridViewTextBoxColumn35"
        Me.DataGridViewTextBoxColumn35.ReadOnly = True
        Me.DataGridViewTextBoxColumn35.Visible = False
        Me.DataGridViewTextBoxColumn35.Width = 40
        '
        'DataGridViewTextBoxColumn38
        '
        Me.DataGridViewTextBoxColumn38.DataPropertyName = "2n1"
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle16.Format = "N2"
        DataGridViewCellStyle16.NullValue = Nothing
        Me.DataGridViewTextBoxColumn38.DefaultCellStyle = DataGridViewCellStyle16
        Me.DataGridViewTextBoxColumn38.HeaderText = "2n1"
        Me.DataGridViewTextBoxColumn38.Name = "DataGridViewTextBoxColumn38"
        Me.DataGridViewTextBoxColumn38.ReadOnly = True
        Me.DataGridViewTextBoxColumn38.Visible = False
        Me.DataGridViewTextBoxColumn38.Width = 40
        '
        'DataGridViewTextBoxColumn39
        '
        Me.DataGridViewTextBoxColumn39.DataPropertyName = "2n2"
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle17.Format = "N2"
        Me.DataGridViewTextBoxColumn39.DefaultCellStyle = DataGridViewCellStyle17
        Me.DataGridViewTextBoxColumn39.HeaderText = "2n2"
        Me.DataGridViewTextBoxColumn39.Name = "DataGridViewTextBoxColumn39"
        Me.DataGridViewTextBoxColumn39.ReadOnly = True
        Me.DataGridViewTextBoxColumn39.Visible = False
        Me.DataGridViewTextBoxColumn39.Width = 40
        '
        'DataGridViewTextBoxColumn40
        '
        Me.DataGridViewTextBoxColumn40.DataPropertyName = "2n3"
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle18.Format = "N2"
        Me.DataGridViewTextBoxColumn40.DefaultCellStyle = DataGridViewCellStyle18
        Me.DataGridViewTextBoxColumn40.HeaderText = "2n3"
        Me.DataGridViewTextBoxColumn40.Name = "DataGridViewTextBoxColumn40"
        Me.DataGridViewTextBoxColumn40.ReadOnly = True
        Me.DataGridViewTextBoxColumn40.Visible = False
        Me.DataGridViewTextBoxColumn40.Width = 40
        '
        'DataGridViewTextBoxColumn41
        '
        Me.DataGridViewTextBoxColumn41.DataPropertyName = "2n4"
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle19.Format = "N2"
        Me.DataGridViewTextBoxColumn41.DefaultCellStyle = DataGridViewCellStyle19
        Me.DataGridViewTextBoxColumn41.HeaderText = "2n4"
        Me.DataGridViewTextBoxColumn41.Name = "DataGridViewTextBoxColumn41"
        Me.DataGridViewTextBoxColumn41.ReadOnly = True
        Me.DataGridViewTextBoxColumn41.Visible = False
        Me.DataGridViewTextBoxColumn41.Width = 40
        '
        'DataGridViewTextBoxColumn42
        '
        Me.DataGridViewTextBoxColumn42.DataPropertyName = "2n5"
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle20.Format = "N2"
        Me.DataGridViewTextBoxColumn42.DefaultCellStyle = DataGridViewCellStyle20
        Me.DataGridViewTextBoxColumn42.HeaderText = "2n5"
        Me.DataGridViewTextBoxColumn42.Name = "DataGridViewTextBoxColumn42"
        Me.DataGridViewTextBoxColumn42.ReadOnly = True
        Me.DataGridViewTextBoxColumn42.Visible = False
        Me.DataGridViewTextBoxColumn42.Width = 40
        '
        'DataGridViewTextBoxColumn43
        '
        Me.DataGridViewTextBoxColumn43.DataPropertyName = "2n6"
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle21.Format = "N2"
        Me.DataGridViewTextBoxColumn43.DefaultCellStyle = DataGridViewCellStyle21
        Me.DataGridViewTextBoxColumn43.HeaderText = "2n6"
        Me.DataGridViewTextBoxColumn43.Name = "DataGridViewTextBoxColumn43"
        Me.DataGridViewTextBoxColumn43.ReadOnly = True
        Me.DataGridViewTextBoxColumn43.Visible = False
        Me.DataGridViewTextBoxColumn43.Width = 40
        '
        'DataGridViewTextBoxColumn44
        '
        Me.DataGridViewTextBoxColumn44.DataPropertyName = "2n7"
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle22.Format = "N2"
        Me.DataGridViewTextBoxColumn44.DefaultCellStyle = DataGridViewCellStyle22
        Me.DataGridViewTextBoxColumn44.HeaderText = "2n7"
        Me.DataGridViewTextBoxColumn44.Name = "DataGridViewTextBoxColumn44"
        Me.DataGridViewTextBoxColumn44.ReadOnly = True
        Me.DataGridViewTextBoxColumn44.Visible = False
        Me.DataGridViewTextBoxColumn44.Width = 40
        '
        'DataGridViewTextBoxColumn45
        '
        Me.DataGridViewTextBoxColumn45.DataPropertyName = "2n8"
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle23.Format = "N2"
        Me.DataGridViewTextBoxColumn45.DefaultCellStyle = DataGridViewCellStyle23
        Me.DataGridViewTextBoxColumn45.HeaderText = "2n8"
        Me.DataGridViewTextBoxColumn45.Name = "DataGridViewTextBoxColumn45"
        Me.DataGridViewTextBoxColumn45.ReadOnly = True
        Me.DataGridViewTextBoxColumn45.Visible = False
        Me.DataGridViewTextBoxColumn45.Width = 40
        '
        'DataGridViewTextBoxColumn46
        '
        Me.DataGridViewTextBoxColumn46.DataPropertyName = "2n9"
        DataGridViewCellStyle24.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle24.Format = "N2"
        Me.DataGridViewTextBoxColumn46.DefaultCellStyle = DataGridViewCellStyle24
        Me.DataGridViewTextBoxColumn46.HeaderText = "2n9"
        Me.DataGridViewTextBoxColumn46.Name = "DataGridViewTextBoxColumn46"
        Me.DataGridViewTextBoxColumn46.ReadOnly = True
        Me.DataGridViewTextBoxColumn46.Visible = False
        Me.DataGridViewTextBoxColumn46.Width = 40
        '
        'DataGridViewTextBoxColumn47
        '
        Me.DataGridViewTextBoxColumn47.DataPropertyName = "2n10"
        DataGridViewCellStyle25.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle25.Format = "N2"
        Me.DataGridViewTextBoxColumn47.DefaultCellStyle = DataGridViewCellStyle25
        Me.DataGridViewTextBoxColumn47.HeaderText = "2n10"
        Me.DataGridViewTextBoxColumn47.Name = "DataGridViewTextBoxColumn47"
        Me.DataGridViewTextBoxColumn47.ReadOnly = True
        Me.DataGridViewTextBoxColumn47.Visible = False
        Me.DataGridViewTextBoxColumn47.Width = 40
        '
        'DataGridViewTextBoxColumn48
        '
        Me.DataGridViewTextBoxColumn48.DataPropertyName = "2n11"
        DataGridViewCellStyle26.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle26.Format = "N2"
        Me.DataGridViewTextBoxColumn48.DefaultCellStyle = DataGridViewCellStyle26
        Me.DataGridViewTextBoxColumn48.HeaderText = "2n11"
        Me.DataGridViewTextBoxColumn48.Name = "DataGridViewTextBoxColumn48"
        Me.DataGridViewTextBoxColumn48.ReadOnly = True
        Me.DataGridViewTextBoxColumn48.Visible = False
        Me.DataGridViewTextBoxColumn48.Width = 40
        '
        'DataGridViewTextBoxColumn49
        '
        Me.DataGridViewTextBoxColumn49.DataPropertyName = "2n12"
        DataGridViewCellStyle27.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle27.Format = "N2"
        Me.DataGridViewTextBoxColumn49.DefaultCellStyle = DataGridViewCellStyle27
        Me.DataGridViewTextBoxColumn49.HeaderText = "2n12"
        Me.DataGridViewTextBoxColumn49.Name = "DataGridViewTextBoxColumn49"
        Me.DataGridViewTextBoxColumn49.ReadOnly = True
        Me.DataGridViewTextBoxColumn49.Visible = False
        Me.DataGridViewTextBoxColumn49.Width = 40
        '
        'DataGridViewTextBoxColumn50
        '
        Me.DataGridViewTextBoxColumn50.DataPropertyName = "2n13"
        DataGridViewCellStyle28.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle28.Format = "N2"
        Me.DataGridViewTextBoxColumn50.DefaultCellStyle = DataGridViewCellStyle28
        Me.DataGridViewTextBoxColumn50.HeaderText = "2n13"
        Me.DataGridViewTextBoxColumn50.Name = "DataGridViewTextBoxColumn50"
        Me.DataGridViewTextBoxColumn50.ReadOnly = True
        Me.DataGridViewTextBoxColumn50.Visible = False
        Me.DataGridViewTextBoxColumn50.Width = 40
        '
        'DataGridViewTextBoxColumn51
        '
        Me.DataGridViewTextBoxColumn51.DataPropertyName = "2n14"
        DataGridViewCellStyle29.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle29.Format = "N2"
        Me.DataGridViewTextBoxColumn51.DefaultCellStyle = DataGridViewCellStyle29
        Me.DataGridViewTextBoxColumn51.HeaderText = "2n14"
        Me.DataGridViewTextBoxColumn51.Name = "DataGridViewTextBoxColumn51"
        Me.DataGridViewTextBoxColumn51.ReadOnly = True
        Me.DataGridViewTextBoxColumn51.Visible = False
        Me.DataGridViewTextBoxColumn51.Width = 40
        '
        'DataGridViewTextBoxColumn52
        '
        Me.DataGridViewTextBoxColumn52.DataPropertyName = "2n15"
        DataGridViewCellStyle30.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle30.Format = "N2"
        Me.DataGridViewTextBoxColumn52.DefaultCellStyle = DataGridViewCellStyle30
        Me.DataGridViewTextBoxColumn52.HeaderText = "2n15"
        Me.DataGridViewTextBoxColumn52.Name = "DataGridViewTextBoxColumn52"
        Me.DataGridViewTextBoxColumn52.ReadOnly = True
        Me.DataGridViewTextBoxColumn52.Visible = False
        Me.DataGridViewTextBoxColumn52.Width = 40
        '
        'oral
        '
        Me.oral.DataPropertyName = "oral"
        Me.oral.HeaderText = "ORAL"
        Me.oral.Name = "oral"
        Me.oral.ReadOnly = True
        Me.oral.Visible = False
        Me.oral.Width = 40
        '
        'DataGridView_total1
        '
        Me.DataGridView_total1.DataPropertyName = "total1"
        DataGridViewCellStyle32.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle32.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle32.Format = "N2"
        Me.DataGridView_total1.DefaultCellStyle = DataGridViewCellStyle32
        Me.DataGridView_total1.HeaderText = "ECRIT"
        Me.DataGridView_total1.Name = "DataGridView_total1"
        Me.DataGridView_total1.ReadOnly = True
        Me.DataGridView_total1.Visible = False
        Me.DataGridView_total1.Width = 40
        '
        'DataGridView_total2
        '
        Me.DataGridView_total2.DataPropertyName = "total2"
        DataGridViewCellStyle33.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle33.BackColor = System.Drawing.Color.Lime
        DataGridViewCellStyle33.Format = "N2"
        Me.DataGridView_total2.DefaultCellStyle = DataGridViewCellStyle33
        Me.DataGridView_total2.HeaderText = "Points"
        Me.DataGridView_total2.Name = "DataGridView_total2"
        Me.DataGridView_total2.ReadOnly = True
        Me.DataGridView_total2.Visible = False
        Me.DataGridView_total2.Width = 40
        '
        'DataGridViewTextBoxColumn54
        '
        Me.DataGridViewTextBoxColumn54.DataPropertyName = "etat"
        Me.DataGridViewTextBoxColumn54.HeaderText = "etat"
        Me.DataGridViewTextBoxColumn54.Name = "DataGridViewTextBoxColumn54"
        Me.DataGridViewTextBoxColumn54.ReadOnly = True
        Me.DataGridViewTextBoxColumn54.Visible = False
        Me.DataGridViewTextBoxColumn54.Width = 70
        '
        'DataGridViewTextBoxColumn56
        '
        Me.DataGridViewTextBoxColumn56.DataPropertyName = "login"
        Me.DataGridViewTextBoxColumn56.HeaderText = "login"
        Me.DataGridViewTextBoxColumn56.Name = "DataGridViewTextBoxColumn56"
        Me.DataGridViewTextBoxColumn56.ReadOnly = True
        Me.DataGridViewTextBoxColumn56.Visible = False
        '
        'DataGridViewTextBoxColumn57
        '
        Me.DataGridViewTextBoxColumn57.DataPropertyName = "date_heure"
        Me.DataGridViewTextBoxColumn57.HeaderText = "date_heure"
        Me.DataGridViewTextBoxColumn57.Name = "DataGridViewTextBoxColumn57"
        Me.DataGridViewTextBoxColumn57.ReadOnly = True
        Me.DataGridViewTextBoxColumn57.Visible = False
        '
        'DataGridViewTextBoxColumn58
        '
        Me.DataGridViewTextBoxColumn58.DataPropertyName = "code_entete"
        Me.DataGridViewTextBoxColumn58.HeaderText = "code_entete"
        Me.DataGridViewTextBoxColumn58.Name = "DataGridViewTextBoxColumn58"
        Me.DataGridViewTextBoxColumn58.ReadOnly = True
        Me.DataGridViewTextBoxColumn58.Visible = False
        '
        'DataGridView_diplome
        '
        Me.DataGridView_diplome.DataPropertyName = "diplome"
        Me.DataGridView_diplome.HeaderText = "Diplome"
        Me.DataGridView_diplome.Name = "DataGridView_diplome"
        Me.DataGridView_diplome.ReadOnly = True
        Me.DataGridView_diplome.Visible = False
        Me.DataGridView_diplome.Width = 60
        '
        'DataGridView_matricule
        '
        Me.DataGridView_matricule.DataPropertyName = "matricule"
        Me.DataGridView_matricule.HeaderText = "Matricule"
        Me.DataGridView_matricule.Name = "DataGridView_matricule"
        Me.DataGridView_matricule.ReadOnly = True
        Me.DataGridView_matricule.Visible = False
        Me.DataGridView_matricule.Width = 70
        '
        'F_orales
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(809, 586)
        Me.ContextMenuStrip = Me.oral_ContextMenuStrip
        Me.Controls.Add(Me.choix_option)
        Me.Controls.Add(Me.oralTextBox)
        Me.Controls.Add(Me.filtre_Panel)
        Me.Controls.Add(Me.E4TextBox)
        Me.Controls.Add(Me.bilan_Panel)
        Me.Controls.Add(Me.total_pointLabel)
        Me.Controls.Add(Me.moy_Label)
        Me.Controls.Add(Me.bilan_Label)
        Me.Controls.Add(Me.moyEtape_TextBox)
        Me.Controls.Add(Me.Panel_notes_orales)
        Me.Controls.Add(Me.CentreComboBox)
        Me.Controls.Add(Me.N15TextBox)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(CentreLabel)
        Me.Controls.Add(Me.N14TextBox)
        Me.Controls.Add(Label2)
        Me.Controls.Add(Me.N13TextBox)
        Me.Controls.Add(Me.coef15TextBox)
        Me.Controls.Add(Me.N12TextBox)
        Me.Controls.Add(Me.N11TextBox)
        Me.Controls.Add(Me.N10TextBox)
        Me.Controls.Add(Me.N9TextBox)
        Me.Controls.Add(Me.N8TextBox)
        Me.Controls.Add(Me.N7TextBox)
        Me.Controls.Add(Me.N4TextBox)
        Me.Controls.Add(Me.N5TextBox)
        Me.Controls.Add(Me.N3TextBox)
        Me.Controls.Add(Me.N1TextBox)
        Me.Controls.Add(Me.N2TextBox)
        Me.Controls.Add(Me.coef14TextBox)
        Me.Controls.Add(Me.coef13TextBox)
        Me.Controls.Add(Me.coef12TextBox)
        Me.Controls.Add(Me.coef11TextBox)
        Me.Controls.Add(Me.coef10TextBox)
        Me.Controls.Add(Me.coef9TextBox)
        Me.Controls.Add(Me.coef8TextBox)
        Me.Controls.Add(Me.coef7TextBox)
        Me.Controls.Add(Me.coef4TextBox)
        Me.Controls.Add(Me.coef5TextBox)
        Me.Controls.Add(Me.coef3TextBox)
        Me.Controls.Add(Me.coef1TextBox)
        Me.Controls.Add(Me.coef2TextBox)
        Me.Controls.Add(Me.Label_points)
        Me.Controls.Add(Me.Ecrit)
        Me.Controls.Add(Me.Total)
        Me.Controls.Add(Me.Total2TextBox)
        Me.Controls.Add(Me.Total1TextBox)
        Me.Controls.Add(Me.CandidatBindingNavigator)
        Me.Controls.Add(Me.CandidatDataGridView)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.LoginTextBox)
        Me.Controls.Add(Me.Date_heureTextBox)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.Name = "F_orales"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "NOTES ORALES"
        Me.TopMost = True
        CType(Me.ModelDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CandidatBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CandidatBindingNavigator.ResumeLayout(False)
        Me.CandidatBindingNavigator.PerformLayout()
        CType(Me.CandidatBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CentreBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CandidatDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EntetenoteBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CentreetablissementBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.oral_ContextMenuStrip.ResumeLayout(False)
        Me.oral_Panel.ResumeLayout(False)
        Me.oral_Panel.PerformLayout()
        Me.Panel_notes_orales.ResumeLayout(False)
        Me.Panel_notes_orales.PerformLayout()
        CType(Me.ListeexamenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.bilan_Panel.ResumeLayout(False)
        Me.filtre_Panel.ResumeLayout(False)
        Me.filtre_Panel.PerformLayout()
        CType(Me.JuryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EtablissementBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AutreBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LogutilisateurBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EcritBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
