Partial Class F_ecrits
    Inherits System.Windows.Forms.Form

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Label4 As System.Windows.Forms.Label
        Dim Label5 As System.Windows.Forms.Label
        Dim ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
        Dim R1Label As System.Windows.Forms.Label
        Dim R2Label As System.Windows.Forms.Label
        Dim R3Label As System.Windows.Forms.Label
        Dim R4Label As System.Windows.Forms.Label
        Dim R5Label As System.Windows.Forms.Label
        Dim R6Label As System.Windows.Forms.Label
        Dim R7Label As System.Windows.Forms.Label
        Dim R8Label As System.Windows.Forms.Label
        Dim R9Label As System.Windows.Forms.Label
        Dim R10Label As System.Windows.Forms.Label
        Dim R11Label As System.Windows.Forms.Label
        Dim R12Label As System.Windows.Forms.Label
        Dim R13Label As System.Windows.Forms.Label
        Dim C1Label As System.Windows.Forms.Label
        Dim C2Label As System.Windows.Forms.Label
        Dim C3Label As System.Windows.Forms.Label
        Dim R14Label As System.Windows.Forms.Label
        Dim R15Label As System.Windows.Forms.Label
        Dim ress_Label As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(F_ecrits))
        Me.SuivantToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrécédentToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AbsentsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.bnt_interoger = New System.Windows.Forms.ToolStripMenuItem()
        Me.CopierToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.RecalculerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EnregistrerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ChargerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label_ecrit = New System.Windows.Forms.Label()
        Me.Label_total = New System.Windows.Forms.Label()
        Me.ModelDataSet = New Zalsatec.Net.modelDataSet()
        Me.CandidatBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CandidatTableAdapter = New Zalsatec.Net.modelDataSetTableAdapters.candidatTableAdapter()
        Me.CandidatDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn54 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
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
        Me.DataGridViewTextBoxColumn33 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn34 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn35 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn36 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.total_6eme = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn37 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn53 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn55 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn56 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn57 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn58 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.moy = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.oral_BindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.txt_rechercher = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.EnregistrerToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.bnt_charger = New System.Windows.Forms.ToolStripButton()
        Me.toolStripSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.N1TextBox = New System.Windows.Forms.TextBox()
        Me.N2TextBox = New System.Windows.Forms.TextBox()
        Me.N3TextBox = New System.Windows.Forms.TextBox()
        Me.N4TextBox = New System.Windows.Forms.TextBox()
        Me.N5TextBox = New System.Windows.Forms.TextBox()
        Me.N6TextBox = New System.Windows.Forms.TextBox()
        Me.N7TextBox = New System.Windows.Forms.TextBox()
        Me.N8TextBox = New System.Windows.Forms.TextBox()
        Me.N9TextBox = New System.Windows.Forms.TextBox()
        Me.N10TextBox = New System.Windows.Forms.TextBox()
        Me.N11TextBox = New System.Windows.Forms.TextBox()
        Me.N12TextBox = New System.Windows.Forms.TextBox()
        Me.N13TextBox = New System.Windows.Forms.TextBox()
        Me.Total1TextBox = New System.Windows.Forms.TextBox()
        Me.Total2TextBox = New System.Windows.Forms.TextBox()
        Me.JuryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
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
        Me.debut = New System.Windows.Forms.TextBox()
        Me.fin = New System.Windows.Forms.TextBox()
        Me.JuryTableAdapter = New Zalsatec.Net.modelDataSetTableAdapters.juryTableAdapter()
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
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.LoginTextBox = New System.Windows.Forms.TextBox()
        Me.Date_heureTextBox = New System.Windows.Forms.TextBox()
        Me.ComboBox_iden = New System.Windows.Forms.ComboBox()
        Me.RidenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.R_idenTableAdapter = New Zalsatec.Net.modelDataSetTableAdapters.r_idenTableAdapter()
        Me.mon_iden = New System.Windows.Forms.CheckBox()
        Me.Label_ncorrection = New System.Windows.Forms.Label()
        Me.etat_Label = New System.Windows.Forms.Label()
        Me.ecrit_Panel = New System.Windows.Forms.Panel()
        Me.t1TextBox = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.note_Label = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.N15TextBox = New System.Windows.Forms.TextBox()
        Me.N14TextBox = New System.Windows.Forms.TextBox()
        Me.t2TextBox = New System.Windows.Forms.TextBox()
        Me.t3TextBox = New System.Windows.Forms.TextBox()
        Me.t15TextBox = New System.Windows.Forms.TextBox()
        Me.t4TextBox = New System.Windows.Forms.TextBox()
        Me.t5TextBox = New System.Windows.Forms.TextBox()
        Me.t6TextBox = New System.Windows.Forms.TextBox()
        Me.t7TextBox = New System.Windows.Forms.TextBox()
        Me.t8TextBox = New System.Windows.Forms.TextBox()
        Me.t9TextBox = New System.Windows.Forms.TextBox()
        Me.t10TextBox = New System.Windows.Forms.TextBox()
        Me.t11TextBox = New System.Windows.Forms.TextBox()
        Me.t12TextBox = New System.Windows.Forms.TextBox()
        Me.t13TextBox = New System.Windows.Forms.TextBox()
        Me.t14TextBox = New System.Windows.Forms.TextBox()
        Me.coef15TextBox = New System.Windows.Forms.TextBox()
        Me.coef14TextBox = New System.Windows.Forms.TextBox()
        Me.coef13TextBox = New System.Windows.Forms.TextBox()
        Me.coef12TextBox = New System.Windows.Forms.TextBox()
        Me.coef1TextBox = New System.Windows.Forms.TextBox()
        Me.coef11TextBox = New System.Windows.Forms.TextBox()
        Me.coef2TextBox = New System.Windows.Forms.TextBox()
        Me.coef10TextBox = New System.Windows.Forms.TextBox()
        Me.coef3TextBox = New System.Windows.Forms.TextBox()
        Me.coef9TextBox = New System.Windows.Forms.TextBox()
        Me.coef4TextBox = New System.Windows.Forms.TextBox()
        Me.coef8TextBox = New System.Windows.Forms.TextBox()
        Me.coef5TextBox = New System.Windows.Forms.TextBox()
        Me.coef7TextBox = New System.Windows.Forms.TextBox()
        Me.coef6TextBox = New System.Windows.Forms.TextBox()
        Me.choix_option = New System.Windows.Forms.ComboBox()
        Me.curriculum_Panel = New System.Windows.Forms.Panel()
        Me.TcTextBox = New System.Windows.Forms.TextBox()
        Me.Detail_notesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TrTextBox = New System.Windows.Forms.TextBox()
        Me.C5TextBox = New System.Windows.Forms.TextBox()
        Me.TtTextBox = New System.Windows.Forms.TextBox()
        Me.C4TextBox = New System.Windows.Forms.TextBox()
        Me.R15TextBox = New System.Windows.Forms.TextBox()
        Me.R14TextBox = New System.Windows.Forms.TextBox()
        Me.C3TextBox = New System.Windows.Forms.TextBox()
        Me.C2TextBox = New System.Windows.Forms.TextBox()
        Me.C1TextBox = New System.Windows.Forms.TextBox()
        Me.R13TextBox = New System.Windows.Forms.TextBox()
        Me.R12TextBox = New System.Windows.Forms.TextBox()
        Me.R11TextBox = New System.Windows.Forms.TextBox()
        Me.R10TextBox = New System.Windows.Forms.TextBox()
        Me.R9TextBox = New System.Windows.Forms.TextBox()
        Me.R8TextBox = New System.Windows.Forms.TextBox()
        Me.R7TextBox = New System.Windows.Forms.TextBox()
        Me.R6TextBox = New System.Windows.Forms.TextBox()
        Me.R5TextBox = New System.Windows.Forms.TextBox()
        Me.R4TextBox = New System.Windows.Forms.TextBox()
        Me.R3TextBox = New System.Windows.Forms.TextBox()
        Me.R2TextBox = New System.Windows.Forms.TextBox()
        Me.R1TextBox = New System.Windows.Forms.TextBox()
        Me.fermer_curriculum = New System.Windows.Forms.PictureBox()
        Me.fond_Label = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label_oral = New System.Windows.Forms.Label()
        Me.oralTextBox = New System.Windows.Forms.TextBox()
        Me.AutreBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AutreTableAdapter = New Zalsatec.Net.modelDataSetTableAdapters.autreTableAdapter()
        Me.coef16TextBox = New System.Windows.Forms.TextBox()
        Me.coef17TextBox = New System.Windows.Forms.TextBox()
        Me.coef18TextBox = New System.Windows.Forms.TextBox()
        Me.coef19TextBox = New System.Windows.Forms.TextBox()
        Me.coef20TextBox = New System.Windows.Forms.TextBox()
        Me.coef21TextBox = New System.Windows.Forms.TextBox()
        Me.coef22TextBox = New System.Windows.Forms.TextBox()
        Me.coef23TextBox = New System.Windows.Forms.TextBox()
        Me.coef24TextBox = New System.Windows.Forms.TextBox()
        Me.coef25TextBox = New System.Windows.Forms.TextBox()
        Me.coef26TextBox = New System.Windows.Forms.TextBox()
        Me.coef27TextBox = New System.Windows.Forms.TextBox()
        Me.coef28TextBox = New System.Windows.Forms.TextBox()
        Me.coef29TextBox = New System.Windows.Forms.TextBox()
        Me.coef30TextBox = New System.Windows.Forms.TextBox()
        Me.Panel_notes_ecrites = New System.Windows.Forms.Panel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.moy_txt = New System.Windows.Forms.Label()
        Me.moy_fondLabel = New System.Windows.Forms.Label()
        Me.filtre_Panel = New System.Windows.Forms.Panel()
        Me.nom_jury = New System.Windows.Forms.TextBox()
        Me.resulsts_Label = New System.Windows.Forms.Label()
        Me.eps_Label = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Detail_notesTableAdapter = New Zalsatec.Net.modelDataSetTableAdapters.detail_notesTableAdapter()
        Me.id_Label = New System.Windows.Forms.Label()
        Me.n_etablissement_Label = New System.Windows.Forms.Label()
        Me.d_activiteLabel = New System.Windows.Forms.Label()
        Me.d_idLabel = New System.Windows.Forms.Label()
        Me.d_n_etablissementLabel = New System.Windows.Forms.Label()
        Me.total_pointLabel = New System.Windows.Forms.Label()
        Me.ListeexamenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Liste_examenTableAdapter = New Zalsatec.Net.modelDataSetTableAdapters.liste_examenTableAdapter()
        Me.bilan_Label = New System.Windows.Forms.Label()
        Me.bilan_Panel = New System.Windows.Forms.Panel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.moy_etape_Label = New System.Windows.Forms.Label()
        Me.total_6emeLabel = New System.Windows.Forms.Label()
        Me.date_modification_Label = New System.Windows.Forms.Label()
        Me.etat_modifie_Label = New System.Windows.Forms.Label()
        Me.etat_initial_Label = New System.Windows.Forms.Label()
        Me.LogutilisateurBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Log_utilisateurTableAdapter = New Zalsatec.Net.modelDataSetTableAdapters.log_utilisateurTableAdapter()
        Me.borne_Panel = New System.Windows.Forms.Panel()
        Me.bnt_bornes = New System.Windows.Forms.PictureBox()
        Me.fermer_borne = New System.Windows.Forms.PictureBox()
        Me.b2 = New System.Windows.Forms.TextBox()
        Me.b1 = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.choix = New System.Windows.Forms.ComboBox()
        Me.OleDbCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbConnection1 = New System.Data.OleDb.OleDbConnection()
        Label4 = New System.Windows.Forms.Label()
        Label5 = New System.Windows.Forms.Label()
        ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        R1Label = New System.Windows.Forms.Label()
        R2Label = New System.Windows.Forms.Label()
        R3Label = New System.Windows.Forms.Label()
        R4Label = New System.Windows.Forms.Label()
        R5Label = New System.Windows.Forms.Label()
        R6Label = New System.Windows.Forms.Label()
        R7Label = New System.Windows.Forms.Label()
        R8Label = New System.Windows.Forms.Label()
        R9Label = New System.Windows.Forms.Label()
        R10Label = New System.Windows.Forms.Label()
        R11Label = New System.Windows.Forms.Label()
        R12Label = New System.Windows.Forms.Label()
        R13Label = New System.Windows.Forms.Label()
        C1Label = New System.Windows.Forms.Label()
        C2Label = New System.Windows.Forms.Label()
        C3Label = New System.Windows.Forms.Label()
        R14Label = New System.Windows.Forms.Label()
        R15Label = New System.Windows.Forms.Label()
        ress_Label = New System.Windows.Forms.Label()
        Label1 = New System.Windows.Forms.Label()
        ContextMenuStrip1.SuspendLayout()
        CType(Me.ModelDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CandidatBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CandidatDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.oral_BindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.oral_BindingNavigator.SuspendLayout()
        CType(Me.JuryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Entete_noteBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RidenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ecrit_Panel.SuspendLayout()
        Me.curriculum_Panel.SuspendLayout()
        CType(Me.Detail_notesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fermer_curriculum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AutreBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_notes_ecrites.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.filtre_Panel.SuspendLayout()
        CType(Me.ListeexamenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.bilan_Panel.SuspendLayout()
        CType(Me.LogutilisateurBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.borne_Panel.SuspendLayout()
        CType(Me.bnt_bornes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fermer_borne, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label4
        '
        Label4.AutoSize = True
        Label4.BackColor = System.Drawing.Color.White
        Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Label4.Location = New System.Drawing.Point(89, 6)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(15, 13)
        Label4.TabIndex = 3
        Label4.Text = "A"
        AddHandler Label4.Click, AddressOf Me.Label4_Click
        '
        'Label5
        '
        Label5.AutoSize = True
        Label5.BackColor = System.Drawing.Color.White
        Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Label5.Location = New System.Drawing.Point(2, 6)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(24, 13)
        Label5.TabIndex = 1
        Label5.Text = "DE"
        AddHandler Label5.Click, AddressOf Me.Label5_Click
        '
        'ContextMenuStrip1
        '
        ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SuivantToolStripMenuItem, Me.PrécédentToolStripMenuItem, Me.AbsentsToolStripMenuItem, Me.bnt_interoger, Me.CopierToolStripMenuItem, Me.ToolStripSeparator4, Me.RecalculerToolStripMenuItem, Me.EnregistrerToolStripMenuItem, Me.ChargerToolStripMenuItem})
        ContextMenuStrip1.Name = "ContextMenuStrip1"
        ContextMenuStrip1.Size = New System.Drawing.Size(185, 186)
        '
        'SuivantToolStripMenuItem
        '
        Me.SuivantToolStripMenuItem.Image = My.Resources.Resources.suivant1
        Me.SuivantToolStripMenuItem.Name = "SuivantToolStripMenuItem"
        Me.SuivantToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.SuivantToolStripMenuItem.Size = New System.Drawing.Size(184, 22)
        Me.SuivantToolStripMenuItem.Text = "Suivant"
        '
        'PrécédentToolStripMenuItem
        '
        Me.PrécédentToolStripMenuItem.Image = My.Resources.Resources.precedent1
        Me.PrécédentToolStripMenuItem.Name = "PrécédentToolStripMenuItem"
        Me.PrécédentToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.P), System.Windows.Forms.Keys)
        Me.PrécédentToolStripMenuItem.Size = New System.Drawing.Size(184, 22)
        Me.PrécédentToolStripMenuItem.Text = "Précédent"
        '
        'AbsentsToolStripMenuItem
        '
        Me.AbsentsToolStripMenuItem.Image = My.Resources.Resources.personne_rouge
        Me.AbsentsToolStripMenuItem.Name = "AbsentsToolStripMenuItem"
        Me.AbsentsToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)
        Me.AbsentsToolStripMenuItem.Size = New System.Drawing.Size(184, 22)
        Me.AbsentsToolStripMenuItem.Text = "Absent(e)"
        '
        'bnt_interoger
        '
        Me.bnt_interoger.Image = My.Resources.Resources.barre
        Me.bnt_interoger.Name = "bnt_interoger"
        Me.bnt_interoger.Size = New System.Drawing.Size(184, 22)
        Me.bnt_interoger.Text = "Intérroger"
        '
        'CopierToolStripMenuItem
        '
        Me.CopierToolStripMenuItem.Image = My.Resources.Resources.fichier
        Me.CopierToolStripMenuItem.Name = "CopierToolStripMenuItem"
        Me.CopierToolStripMenuItem.Size = New System.Drawing.Size(184, 22)
        Me.CopierToolStripMenuItem.Text = "Copier"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(181, 6)
        '
        'RecalculerToolStripMenuItem
        '
        Me.RecalculerToolStripMenuItem.Image = My.Resources.Resources.note
        Me.RecalculerToolStripMenuItem.Name = "RecalculerToolStripMenuItem"
        Me.RecalculerToolStripMenuItem.Size = New System.Drawing.Size(184, 22)
        Me.RecalculerToolStripMenuItem.Text = "Recalculer"
        '
        'EnregistrerToolStripMenuItem
        '
        Me.EnregistrerToolStripMenuItem.Image = My.Resources.Resources.enregistrer
        Me.EnregistrerToolStripMenuItem.Name = "EnregistrerToolStripMenuItem"
        Me.EnregistrerToolStripMenuItem.ShortcutKeyDisplayString = ""
        Me.EnregistrerToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.E), System.Windows.Forms.Keys)
        Me.EnregistrerToolStripMenuItem.Size = New System.Drawing.Size(184, 22)
        Me.EnregistrerToolStripMenuItem.Text = "&Enregistrer"
        '
        'ChargerToolStripMenuItem
        '
        Me.ChargerToolStripMenuItem.Image = My.Resources.Resources.transfert
        Me.ChargerToolStripMenuItem.Name = "ChargerToolStripMenuItem"
        Me.ChargerToolStripMenuItem.ShortcutKeyDisplayString = ""
        Me.ChargerToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)
        Me.ChargerToolStripMenuItem.Size = New System.Drawing.Size(184, 22)
        Me.ChargerToolStripMenuItem.Text = "Charger"
        '
        'R1Label
        '
        R1Label.AutoSize = True
        R1Label.Cursor = System.Windows.Forms.Cursors.Hand
        R1Label.Location = New System.Drawing.Point(4, 3)
        R1Label.Name = "R1Label"
        R1Label.Size = New System.Drawing.Size(24, 13)
        R1Label.TabIndex = 124
        R1Label.Text = "Q1:"
        '
        'R2Label
        '
        R2Label.AutoSize = True
        R2Label.Cursor = System.Windows.Forms.Cursors.Hand
        R2Label.Location = New System.Drawing.Point(4, 29)
        R2Label.Name = "R2Label"
        R2Label.Size = New System.Drawing.Size(24, 13)
        R2Label.TabIndex = 125
        R2Label.Text = "Q2:"
        '
        'R3Label
        '
        R3Label.AutoSize = True
        R3Label.Cursor = System.Windows.Forms.Cursors.Hand
        R3Label.Location = New System.Drawing.Point(4, 55)
        R3Label.Name = "R3Label"
        R3Label.Size = New System.Drawing.Size(24, 13)
        R3Label.TabIndex = 126
        R3Label.Text = "Q3:"
        '
        'R4Label
        '
        R4Label.AutoSize = True
        R4Label.Cursor = System.Windows.Forms.Cursors.Hand
        R4Label.Location = New System.Drawing.Point(4, 81)
        R4Label.Name = "R4Label"
        R4Label.Size = New System.Drawing.Size(24, 13)
        R4Label.TabIndex = 127
        R4Label.Text = "Q4:"
        '
        'R5Label
        '
        R5Label.AutoSize = True
        R5Label.Cursor = System.Windows.Forms.Cursors.Hand
        R5Label.Location = New System.Drawing.Point(4, 107)
        R5Label.Name = "R5Label"
        R5Label.Size = New System.Drawing.Size(24, 13)
        R5Label.TabIndex = 128
        R5Label.Text = "Q5:"
        '
        'R6Label
        '
        R6Label.AutoSize = True
        R6Label.Cursor = System.Windows.Forms.Cursors.Hand
        R6Label.Location = New System.Drawing.Point(4, 133)
        R6Label.Name = "R6Label"
        R6Label.Size = New System.Drawing.Size(24, 13)
        R6Label.TabIndex = 129
        R6Label.Text = "Q6:"
        '
        'R7Label
        '
        R7Label.AutoSize = True
        R7Label.Cursor = System.Windows.Forms.Cursors.Hand
        R7Label.Location = New System.Drawing.Point(4, 159)
        R7Label.Name = "R7Label"
        R7Label.Size = New System.Drawing.Size(24, 13)
        R7Label.TabIndex = 130
        R7Label.Text = "Q7:"
        '
        'R8Label
        '
        R8Label.AutoSize = True
        R8Label.Cursor = System.Windows.Forms.Cursors.Hand
        R8Label.Location = New System.Drawing.Point(4, 185)
        R8Label.Name = "R8Label"
        R8Label.Size = New System.Drawing.Size(24, 13)
        R8Label.TabIndex = 131
        R8Label.Text = "Q8:"
        '
        'R9Label
        '
        R9Label.AutoSize = True
        R9Label.Cursor = System.Windows.Forms.Cursors.Hand
        R9Label.Location = New System.Drawing.Point(4, 211)
        R9Label.Name = "R9Label"
        R9Label.Size = New System.Drawing.Size(24, 13)
        R9Label.TabIndex = 132
        R9Label.Text = "Q9:"
        '
        'R10Label
        '
        R10Label.AutoSize = True
        R10Label.Cursor = System.Windows.Forms.Cursors.Hand
        R10Label.Location = New System.Drawing.Point(4, 237)
        R10Label.Name = "R10Label"
        R10Label.Size = New System.Drawing.Size(30, 13)
        R10Label.TabIndex = 133
        R10Label.Text = "Q10:"
        '
        'R11Label
        '
        R11Label.AutoSize = True
        R11Label.Cursor = System.Windows.Forms.Cursors.Hand
        R11Label.Location = New System.Drawing.Point(4, 263)
        R11Label.Name = "R11Label"
        R11Label.Size = New System.Drawing.Size(30, 13)
        R11Label.TabIndex = 134
        R11Label.Text = "Q11:"
        '
        'R12Label
        '
        R12Label.AutoSize = True
        R12Label.Cursor = System.Windows.Forms.Cursors.Hand
        R12Label.Location = New System.Drawing.Point(4, 289)
        R12Label.Name = "R12Label"
        R12Label.Size = New System.Drawing.Size(30, 13)
        R12Label.TabIndex = 135
        R12Label.Text = "Q12:"
        '
        'R13Label
        '
        R13Label.AutoSize = True
        R13Label.Cursor = System.Windows.Forms.Cursors.Hand
        R13Label.Location = New System.Drawing.Point(4, 315)
        R13Label.Name = "R13Label"
        R13Label.Size = New System.Drawing.Size(30, 13)
        R13Label.TabIndex = 136
        R13Label.Text = "Q13:"
        '
        'C1Label
        '
        C1Label.AutoSize = True
        C1Label.BackColor = System.Drawing.Color.White
        C1Label.Cursor = System.Windows.Forms.Cursors.Hand
        C1Label.Location = New System.Drawing.Point(4, 393)
        C1Label.Name = "C1Label"
        C1Label.Size = New System.Drawing.Size(31, 13)
        C1Label.TabIndex = 137
        C1Label.Text = "CR1:"
        '
        'C2Label
        '
        C2Label.AutoSize = True
        C2Label.BackColor = System.Drawing.Color.White
        C2Label.Cursor = System.Windows.Forms.Cursors.Hand
        C2Label.Location = New System.Drawing.Point(4, 419)
        C2Label.Name = "C2Label"
        C2Label.Size = New System.Drawing.Size(31, 13)
        C2Label.TabIndex = 138
        C2Label.Text = "CR2:"
        '
        'C3Label
        '
        C3Label.BackColor = System.Drawing.Color.White
        C3Label.Cursor = System.Windows.Forms.Cursors.Hand
        C3Label.Location = New System.Drawing.Point(4, 444)
        C3Label.Name = "C3Label"
        C3Label.Size = New System.Drawing.Size(28, 17)
        C3Label.TabIndex = 139
        C3Label.Text = "CR3:"
        C3Label.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'R14Label
        '
        R14Label.AutoSize = True
        R14Label.Cursor = System.Windows.Forms.Cursors.Hand
        R14Label.Location = New System.Drawing.Point(4, 341)
        R14Label.Name = "R14Label"
        R14Label.Size = New System.Drawing.Size(30, 13)
        R14Label.TabIndex = 140
        R14Label.Text = "Q14:"
        '
        'R15Label
        '
        R15Label.BackColor = System.Drawing.Color.WhiteSmoke
        R15Label.Location = New System.Drawing.Point(4, 364)
        R15Label.Name = "R15Label"
        R15Label.Size = New System.Drawing.Size(75, 21)
        R15Label.TabIndex = 141
        R15Label.Text = "Q15:"
        R15Label.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ress_Label
        '
        ress_Label.BackColor = System.Drawing.Color.Black
        ress_Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ress_Label.ForeColor = System.Drawing.Color.White
        ress_Label.Location = New System.Drawing.Point(82, 338)
        ress_Label.Name = "ress_Label"
        ress_Label.Size = New System.Drawing.Size(45, 46)
        ress_Label.TabIndex = 148
        ress_Label.Text = "RESS."
        ress_Label.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label1
        '
        Label1.BackColor = System.Drawing.Color.Black
        Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1.ForeColor = System.Drawing.Color.White
        Label1.Location = New System.Drawing.Point(81, 417)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(46, 45)
        Label1.TabIndex = 149
        Label1.Text = "COMP."
        Label1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label_ecrit
        '
        Me.Label_ecrit.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label_ecrit.Location = New System.Drawing.Point(116, 5)
        Me.Label_ecrit.Name = "Label_ecrit"
        Me.Label_ecrit.Size = New System.Drawing.Size(57, 13)
        Me.Label_ecrit.TabIndex = 43
        Me.Label_ecrit.Text = "ECRIT:"
        Me.Label_ecrit.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label_total
        '
        Me.Label_total.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label_total.Location = New System.Drawing.Point(119, 31)
        Me.Label_total.Name = "Label_total"
        Me.Label_total.Size = New System.Drawing.Size(54, 13)
        Me.Label_total.TabIndex = 45
        Me.Label_total.Text = "POINTS:"
        Me.Label_total.TextAlign = System.Drawing.ContentAlignment.TopRight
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
        'CandidatDataGridView
        '
        Me.CandidatDataGridView.AllowUserToAddRows = False
        Me.CandidatDataGridView.AllowUserToDeleteRows = False
        Me.CandidatDataGridView.AutoGenerateColumns = False
        Me.CandidatDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.CandidatDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle13.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle13.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle13.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle13.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle13.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.CandidatDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle13
        Me.CandidatDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn54, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn21, Me.DataGridViewTextBoxColumn22, Me.DataGridViewTextBoxColumn23, Me.DataGridViewTextBoxColumn24, Me.DataGridViewTextBoxColumn25, Me.DataGridViewTextBoxColumn26, Me.DataGridViewTextBoxColumn27, Me.DataGridViewTextBoxColumn28, Me.DataGridViewTextBoxColumn29, Me.DataGridViewTextBoxColumn30, Me.DataGridViewTextBoxColumn31, Me.DataGridViewTextBoxColumn32, Me.DataGridViewTextBoxColumn33, Me.DataGridViewTextBoxColumn34, Me.DataGridViewTextBoxColumn35, Me.DataGridViewTextBoxColumn36, Me.total_6eme, Me.DataGridViewTextBoxColumn37, Me.DataGridViewTextBoxColumn53, Me.DataGridViewTextBoxColumn55, Me.DataGridViewTextBoxColumn56, Me.DataGridViewTextBoxColumn57, Me.DataGridViewTextBoxColumn58, Me.moy})
        Me.CandidatDataGridView.DataSource = Me.CandidatBindingSource
        Me.CandidatDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.CandidatDataGridView.Name = "CandidatDataGridView"
        Me.CandidatDataGridView.ReadOnly = True
        Me.CandidatDataGridView.RowTemplate.Height = 23
        Me.CandidatDataGridView.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.CandidatDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.CandidatDataGridView.Size = New System.Drawing.Size(538, 552)
        Me.CandidatDataGridView.TabIndex = 3
        Me.CandidatDataGridView.TabStop = False
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "N_ordre"
        Me.DataGridViewTextBoxColumn1.HeaderText = "N_ordre"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Visible = False
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "N_inscrit"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.DataGridViewTextBoxColumn2.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridViewTextBoxColumn2.HeaderText = "N_inscrit"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Visible = False
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "N_correction"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DataGridViewTextBoxColumn3.DefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridViewTextBoxColumn3.HeaderText = "N°COR."
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Width = 50
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "centre"
        Me.DataGridViewTextBoxColumn4.HeaderText = "centre"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Visible = False
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "jury"
        DataGridViewCellStyle20.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DataGridViewTextBoxColumn5.DefaultCellStyle = DataGridViewCellStyle20
        Me.DataGridViewTextBoxColumn5.HeaderText = "Jury"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Visible = False
        Me.DataGridViewTextBoxColumn5.Width = 50
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "nom"
        Me.DataGridViewTextBoxColumn6.HeaderText = "nom"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.Visible = False
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "prenom"
        Me.DataGridViewTextBoxColumn7.HeaderText = "prenom"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        Me.DataGridViewTextBoxColumn7.Visible = False
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "ne"
        Me.DataGridViewTextBoxColumn8.HeaderText = "ne"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        Me.DataGridViewTextBoxColumn8.Visible = False
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "lieu"
        Me.DataGridViewTextBoxColumn9.HeaderText = "lieu"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        Me.DataGridViewTextBoxColumn9.Visible = False
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "N_etablissement"
        Me.DataGridViewTextBoxColumn10.HeaderText = "N_etablissement"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        Me.DataGridViewTextBoxColumn10.Visible = False
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "etablissement"
        Me.DataGridViewTextBoxColumn11.HeaderText = "etablissement"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        Me.DataGridViewTextBoxColumn11.Visible = False
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "autre"
        DataGridViewCellStyle21.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DataGridViewTextBoxColumn12.DefaultCellStyle = DataGridViewCellStyle21
        Me.DataGridViewTextBoxColumn12.HeaderText = "STATUT."
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.ReadOnly = True
        Me.DataGridViewTextBoxColumn12.Width = 50
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "localite"
        Me.DataGridViewTextBoxColumn13.HeaderText = "localite"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.ReadOnly = True
        Me.DataGridViewTextBoxColumn13.Visible = False
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "eps"
        DataGridViewCellStyle22.BackColor = System.Drawing.Color.Cyan
        Me.DataGridViewTextBoxColumn14.DefaultCellStyle = DataGridViewCellStyle22
        Me.DataGridViewTextBoxColumn14.HeaderText = "EPS"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.ReadOnly = True
        Me.DataGridViewTextBoxColumn14.Width = 40
        '
        'DataGridViewTextBoxColumn54
        '
        Me.DataGridViewTextBoxColumn54.DataPropertyName = "etat"
        DataGridViewCellStyle17.BackColor = System.Drawing.Color.Yellow
        Me.DataGridViewTextBoxColumn54.DefaultCellStyle = DataGridViewCellStyle17
        Me.DataGridViewTextBoxColumn54.HeaderText = "Etat"
        Me.DataGridViewTextBoxColumn54.Name = "DataGridViewTextBoxColumn54"
        Me.DataGridViewTextBoxColumn54.ReadOnly = True
        Me.DataGridViewTextBoxColumn54.Visible = False
        Me.DataGridViewTextBoxColumn54.Width = 60
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "Eo"
        Me.DataGridViewTextBoxColumn17.HeaderText = "Section"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.ReadOnly = True
        Me.DataGridViewTextBoxColumn17.Visible = False
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "lv1"
        Me.DataGridViewTextBoxColumn15.FillWeight = 60.0!
        Me.DataGridViewTextBoxColumn15.HeaderText = "Lv1"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.ReadOnly = True
        Me.DataGridViewTextBoxColumn15.Visible = False
        Me.DataGridViewTextBoxColumn15.Width = 80
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "lv2"
        Me.DataGridViewTextBoxColumn16.HeaderText = "E. Part 1"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.ReadOnly = True
        Me.DataGridViewTextBoxColumn16.Visible = False
        Me.DataGridViewTextBoxColumn16.Width = 80
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "Ep"
        Me.DataGridViewTextBoxColumn18.HeaderText = "E. Part 2"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        Me.DataGridViewTextBoxColumn18.ReadOnly = True
        Me.DataGridViewTextBoxColumn18.Visible = False
        Me.DataGridViewTextBoxColumn18.Width = 80
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "Ef"
        Me.DataGridViewTextBoxColumn19.HeaderText = "E.Faclt."
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        Me.DataGridViewTextBoxColumn19.ReadOnly = True
        Me.DataGridViewTextBoxColumn19.Visible = False
        Me.DataGridViewTextBoxColumn19.Width = 80
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "resultat"
        Me.DataGridViewTextBoxColumn20.HeaderText = "R."
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        Me.DataGridViewTextBoxColumn20.ReadOnly = True
        Me.DataGridViewTextBoxColumn20.Visible = False
        Me.DataGridViewTextBoxColumn20.Width = 40
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "sexe"
        Me.DataGridViewTextBoxColumn21.HeaderText = "sexe"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        Me.DataGridViewTextBoxColumn21.ReadOnly = True
        Me.DataGridViewTextBoxColumn21.Visible = False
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
        'DataGridViewTextBoxColumn36
        '
        Me.DataGridViewTextBoxColumn36.DataPropertyName = "n15"
        Me.DataGridViewTextBoxColumn36.HeaderText = "n15"
        Me.DataGridViewTextBoxColumn36.Name = "DataGridViewTextBoxColumn36"
        Me.DataGridViewTextBoxColumn36.ReadOnly = True
        Me.DataGridViewTextBoxColumn36.Visible = False
        Me.DataGridViewTextBoxColumn36.Width = 40
        '
        'total_6eme
        '
        Me.total_6eme.DataPropertyName = "total_6eme"
        Me.total_6eme.HeaderText = "6eme"
        Me.total_6eme.Name = "total_6eme"
        Me.total_6eme.ReadOnly = True
        Me.total_6eme.Visible = False
        Me.total_6eme.Width = 40
        '
        'DataGridViewTextBoxColumn37
        '
        Me.DataGridViewTextBoxColumn37.DataPropertyName = "total1"
        DataGridViewCellStyle14.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DataGridViewTextBoxColumn37.DefaultCellStyle = DataGridViewCellStyle14
        Me.DataGridViewTextBoxColumn37.HeaderText = "ECRIT"
        Me.DataGridViewTextBoxColumn37.Name = "DataGridViewTextBoxColumn37"
        Me.DataGridViewTextBoxColumn37.ReadOnly = True
        Me.DataGridViewTextBoxColumn37.Width = 40
        '
        'DataGridViewTextBoxColumn53
        '
        Me.DataGridViewTextBoxColumn53.DataPropertyName = "total2"
        DataGridViewCellStyle15.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        DataGridViewCellStyle15.Format = "N2"
        DataGridViewCellStyle15.NullValue = Nothing
        Me.DataGridViewTextBoxColumn53.DefaultCellStyle = DataGridViewCellStyle15
        Me.DataGridViewTextBoxColumn53.HeaderText = "TOTAL"
        Me.DataGridViewTextBoxColumn53.Name = "DataGridViewTextBoxColumn53"
        Me.DataGridViewTextBoxColumn53.ReadOnly = True
        Me.DataGridViewTextBoxColumn53.Width = 45
        '
        'DataGridViewTextBoxColumn55
        '
        Me.DataGridViewTextBoxColumn55.DataPropertyName = "Candidature"
        Me.DataGridViewTextBoxColumn55.HeaderText = "Cand."
        Me.DataGridViewTextBoxColumn55.Name = "DataGridViewTextBoxColumn55"
        Me.DataGridViewTextBoxColumn55.ReadOnly = True
        Me.DataGridViewTextBoxColumn55.Visible = False
        Me.DataGridViewTextBoxColumn55.Width = 40
        '
        'DataGridViewTextBoxColumn56
        '
        Me.DataGridViewTextBoxColumn56.DataPropertyName = "login"
        Me.DataGridViewTextBoxColumn56.HeaderText = "login"
        Me.DataGridViewTextBoxColumn56.Name = "DataGridViewTextBoxColumn56"
        Me.DataGridViewTextBoxColumn56.ReadOnly = True
        Me.DataGridViewTextBoxColumn56.Visible = False
        Me.DataGridViewTextBoxColumn56.Width = 140
        '
        'DataGridViewTextBoxColumn57
        '
        Me.DataGridViewTextBoxColumn57.DataPropertyName = "date_heure"
        Me.DataGridViewTextBoxColumn57.HeaderText = "date_heure"
        Me.DataGridViewTextBoxColumn57.Name = "DataGridViewTextBoxColumn57"
        Me.DataGridViewTextBoxColumn57.ReadOnly = True
        Me.DataGridViewTextBoxColumn57.Visible = False
        Me.DataGridViewTextBoxColumn57.Width = 40
        '
        'DataGridViewTextBoxColumn58
        '
        Me.DataGridViewTextBoxColumn58.DataPropertyName = "code_entete"
        Me.DataGridViewTextBoxColumn58.HeaderText = "code_entete"
        Me.DataGridViewTextBoxColumn58.Name = "DataGridViewTextBoxColumn58"
        Me.DataGridViewTextBoxColumn58.ReadOnly = True
        Me.DataGridViewTextBoxColumn58.Visible = False
        Me.DataGridViewTextBoxColumn58.Width = 40
        '
        'moy
        '
        Me.moy.DataPropertyName = "moy"
        DataGridViewCellStyle16.Format = "N2"
        DataGridViewCellStyle16.NullValue = Nothing
        Me.moy.DefaultCellStyle = DataGridViewCellStyle16
        Me.moy.HeaderText = "MOY."
        Me.moy.Name = "moy"
        Me.moy.ReadOnly = True
        Me.moy.Width = 45
        '
        'oral_BindingNavigator
        '
        Me.oral_BindingNavigator.AddNewItem = Nothing
        Me.oral_BindingNavigator.BindingSource = Me.CandidatBindingSource
        Me.oral_BindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.oral_BindingNavigator.DeleteItem = Nothing
        Me.oral_BindingNavigator.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.oral_BindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.ToolStripButton1, Me.txt_rechercher, Me.ToolStripSeparator1, Me.EnregistrerToolStripButton, Me.ToolStripButton2, Me.bnt_charger, Me.toolStripSeparator, Me.ToolStripLabel1})
        Me.oral_BindingNavigator.Location = New System.Drawing.Point(0, 561)
        Me.oral_BindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.oral_BindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.oral_BindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.oral_BindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.oral_BindingNavigator.Name = "oral_BindingNavigator"
        Me.oral_BindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.oral_BindingNavigator.Size = New System.Drawing.Size(809, 25)
        Me.oral_BindingNavigator.TabIndex = 65
        Me.oral_BindingNavigator.Text = "BindingNavigator1"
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
        'ToolStripButton1
        '
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton1.Image = My.Resources.Resources.Orb_Search
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton1.Text = "Rechercher"
        '
        'txt_rechercher
        '
        Me.txt_rechercher.BackColor = System.Drawing.Color.White
        Me.txt_rechercher.Name = "txt_rechercher"
        Me.txt_rechercher.Size = New System.Drawing.Size(80, 25)
        Me.txt_rechercher.TextBoxTextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'EnregistrerToolStripButton
        '
        Me.EnregistrerToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.EnregistrerToolStripButton.Enabled = False
        Me.EnregistrerToolStripButton.Image = CType(resources.GetObject("EnregistrerToolStripButton.Image"), System.Drawing.Image)
        Me.EnregistrerToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.EnregistrerToolStripButton.Name = "EnregistrerToolStripButton"
        Me.EnregistrerToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.EnregistrerToolStripButton.Text = "&Enregistrer"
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
        'toolStripSeparator
        '
        Me.toolStripSeparator.Name = "toolStripSeparator"
        Me.toolStripSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(31, 22)
        Me.ToolStripLabel1.Text = "Prêt"
        Me.ToolStripLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'N1TextBox
        '
        Me.N1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CandidatBindingSource, "n1", True))
        Me.N1TextBox.Location = New System.Drawing.Point(174, 20)
        Me.N1TextBox.Name = "N1TextBox"
        Me.N1TextBox.Size = New System.Drawing.Size(42, 20)
        Me.N1TextBox.TabIndex = 14
        Me.N1TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.N1TextBox.Visible = False
        '
        'N2TextBox
        '
        Me.N2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CandidatBindingSource, "n2", True))
        Me.N2TextBox.Location = New System.Drawing.Point(174, 46)
        Me.N2TextBox.Name = "N2TextBox"
        Me.N2TextBox.Size = New System.Drawing.Size(42, 20)
        Me.N2TextBox.TabIndex = 16
        Me.N2TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.N2TextBox.Visible = False
        '
        'N3TextBox
        '
        Me.N3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CandidatBindingSource, "n3", True))
        Me.N3TextBox.Location = New System.Drawing.Point(174, 72)
        Me.N3TextBox.Name = "N3TextBox"
        Me.N3TextBox.Size = New System.Drawing.Size(42, 20)
        Me.N3TextBox.TabIndex = 18
        Me.N3TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.N3TextBox.Visible = False
        '
        'N4TextBox
        '
        Me.N4TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CandidatBindingSource, "n4", True))
        Me.N4TextBox.Location = New System.Drawing.Point(174, 98)
        Me.N4TextBox.Name = "N4TextBox"
        Me.N4TextBox.Size = New System.Drawing.Size(42, 20)
        Me.N4TextBox.TabIndex = 20
        Me.N4TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.N4TextBox.Visible = False
        '
        'N5TextBox
        '
        Me.N5TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CandidatBindingSource, "n5", True))
        Me.N5TextBox.Location = New System.Drawing.Point(174, 124)
        Me.N5TextBox.Name = "N5TextBox"
        Me.N5TextBox.Size = New System.Drawing.Size(42, 20)
        Me.N5TextBox.TabIndex = 22
        Me.N5TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.N5TextBox.Visible = False
        '
        'N6TextBox
        '
        Me.N6TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CandidatBindingSource, "n6", True))
        Me.N6TextBox.Location = New System.Drawing.Point(174, 150)
        Me.N6TextBox.Name = "N6TextBox"
        Me.N6TextBox.Size = New System.Drawing.Size(42, 20)
        Me.N6TextBox.TabIndex = 24
        Me.N6TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.N6TextBox.Visible = False
        '
        'N7TextBox
        '
        Me.N7TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CandidatBindingSource, "n7", True))
        Me.N7TextBox.Location = New System.Drawing.Point(174, 176)
        Me.N7TextBox.Name = "N7TextBox"
        Me.N7TextBox.Size = New System.Drawing.Size(42, 20)
        Me.N7TextBox.TabIndex = 26
        Me.N7TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.N7TextBox.Visible = False
        '
        'N8TextBox
        '
        Me.N8TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CandidatBindingSource, "n8", True))
        Me.N8TextBox.Location = New System.Drawing.Point(174, 202)
        Me.N8TextBox.Name = "N8TextBox"
        Me.N8TextBox.Size = New System.Drawing.Size(42, 20)
        Me.N8TextBox.TabIndex = 28
        Me.N8TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.N8TextBox.Visible = False
        '
        'N9TextBox
        '
        Me.N9TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CandidatBindingSource, "n9", True))
        Me.N9TextBox.Location = New System.Drawing.Point(174, 228)
        Me.N9TextBox.Name = "N9TextBox"
        Me.N9TextBox.Size = New System.Drawing.Size(42, 20)
        Me.N9TextBox.TabIndex = 30
        Me.N9TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.N9TextBox.Visible = False
        '
        'N10TextBox
        '
        Me.N10TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CandidatBindingSource, "n10", True))
        Me.N10TextBox.Location = New System.Drawing.Point(174, 254)
        Me.N10TextBox.Name = "N10TextBox"
        Me.N10TextBox.Size = New System.Drawing.Size(42, 20)
        Me.N10TextBox.TabIndex = 32
        Me.N10TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.N10TextBox.Visible = False
        '
        'N11TextBox
        '
        Me.N11TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CandidatBindingSource, "n11", True))
        Me.N11TextBox.Location = New System.Drawing.Point(174, 280)
        Me.N11TextBox.Name = "N11TextBox"
        Me.N11TextBox.Size = New System.Drawing.Size(42, 20)
        Me.N11TextBox.TabIndex = 34
        Me.N11TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.N11TextBox.Visible = False
        '
        'N12TextBox
        '
        Me.N12TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CandidatBindingSource, "n12", True))
        Me.N12TextBox.Location = New System.Drawing.Point(174, 306)
        Me.N12TextBox.Name = "N12TextBox"
        Me.N12TextBox.Size = New System.Drawing.Size(42, 20)
        Me.N12TextBox.TabIndex = 36
        Me.N12TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.N12TextBox.Visible = False
        '
        'N13TextBox
        '
        Me.N13TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CandidatBindingSource, "n13", True))
        Me.N13TextBox.Location = New System.Drawing.Point(174, 332)
        Me.N13TextBox.Name = "N13TextBox"
        Me.N13TextBox.Size = New System.Drawing.Size(42, 20)
        Me.N13TextBox.TabIndex = 38
        Me.N13TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.N13TextBox.Visible = False
        '
        'Total1TextBox
        '
        Me.Total1TextBox.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Total1TextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Total1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CandidatBindingSource, "total1", True))
        Me.Total1TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Total1TextBox.Location = New System.Drawing.Point(175, 5)
        Me.Total1TextBox.Name = "Total1TextBox"
        Me.Total1TextBox.ReadOnly = True
        Me.Total1TextBox.Size = New System.Drawing.Size(42, 13)
        Me.Total1TextBox.TabIndex = 43
        Me.Total1TextBox.Text = "0"
        Me.Total1TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Total2TextBox
        '
        Me.Total2TextBox.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Total2TextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Total2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CandidatBindingSource, "total2", True))
        Me.Total2TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Total2TextBox.Location = New System.Drawing.Point(175, 31)
        Me.Total2TextBox.Name = "Total2TextBox"
        Me.Total2TextBox.ReadOnly = True
        Me.Total2TextBox.Size = New System.Drawing.Size(42, 13)
        Me.Total2TextBox.TabIndex = 2
        Me.Total2TextBox.Text = "0"
        Me.Total2TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'JuryBindingSource
        '
        Me.JuryBindingSource.DataMember = "jury"
        Me.JuryBindingSource.DataSource = Me.ModelDataSet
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
        Me.E1TextBox.BackColor = System.Drawing.Color.White
        Me.E1TextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.E1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Entete_noteBindingSource, "e1", True))
        Me.E1TextBox.Enabled = False
        Me.E1TextBox.Location = New System.Drawing.Point(4, 23)
        Me.E1TextBox.Name = "E1TextBox"
        Me.E1TextBox.Size = New System.Drawing.Size(135, 13)
        Me.E1TextBox.TabIndex = 13
        '
        'E2TextBox
        '
        Me.E2TextBox.BackColor = System.Drawing.Color.White
        Me.E2TextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.E2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Entete_noteBindingSource, "e2", True))
        Me.E2TextBox.Enabled = False
        Me.E2TextBox.Location = New System.Drawing.Point(4, 49)
        Me.E2TextBox.Name = "E2TextBox"
        Me.E2TextBox.Size = New System.Drawing.Size(135, 13)
        Me.E2TextBox.TabIndex = 15
        '
        'E3TextBox
        '
        Me.E3TextBox.BackColor = System.Drawing.Color.White
        Me.E3TextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.E3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Entete_noteBindingSource, "e3", True))
        Me.E3TextBox.Enabled = False
        Me.E3TextBox.Location = New System.Drawing.Point(4, 75)
        Me.E3TextBox.Name = "E3TextBox"
        Me.E3TextBox.Size = New System.Drawing.Size(135, 13)
        Me.E3TextBox.TabIndex = 17
        '
        'E4TextBox
        '
        Me.E4TextBox.BackColor = System.Drawing.Color.White
        Me.E4TextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.E4TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Entete_noteBindingSource, "e4", True))
        Me.E4TextBox.Enabled = False
        Me.E4TextBox.Location = New System.Drawing.Point(4, 101)
        Me.E4TextBox.Name = "E4TextBox"
        Me.E4TextBox.Size = New System.Drawing.Size(135, 13)
        Me.E4TextBox.TabIndex = 19
        '
        'E5TextBox
        '
        Me.E5TextBox.BackColor = System.Drawing.Color.White
        Me.E5TextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.E5TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Entete_noteBindingSource, "e5", True))
        Me.E5TextBox.Enabled = False
        Me.E5TextBox.Location = New System.Drawing.Point(4, 127)
        Me.E5TextBox.Name = "E5TextBox"
        Me.E5TextBox.Size = New System.Drawing.Size(135, 13)
        Me.E5TextBox.TabIndex = 21
        '
        'E6TextBox
        '
        Me.E6TextBox.BackColor = System.Drawing.Color.White
        Me.E6TextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.E6TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Entete_noteBindingSource, "e6", True))
        Me.E6TextBox.Enabled = False
        Me.E6TextBox.Location = New System.Drawing.Point(4, 153)
        Me.E6TextBox.Name = "E6TextBox"
        Me.E6TextBox.Size = New System.Drawing.Size(135, 13)
        Me.E6TextBox.TabIndex = 23
        '
        'E7TextBox
        '
        Me.E7TextBox.BackColor = System.Drawing.Color.White
        Me.E7TextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.E7TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Entete_noteBindingSource, "e7", True))
        Me.E7TextBox.Enabled = False
        Me.E7TextBox.Location = New System.Drawing.Point(4, 179)
        Me.E7TextBox.Name = "E7TextBox"
        Me.E7TextBox.Size = New System.Drawing.Size(135, 13)
        Me.E7TextBox.TabIndex = 25
        '
        'E8TextBox
        '
        Me.E8TextBox.BackColor = System.Drawing.Color.White
        Me.E8TextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.E8TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Entete_noteBindingSource, "e8", True))
        Me.E8TextBox.Enabled = False
        Me.E8TextBox.Location = New System.Drawing.Point(4, 205)
        Me.E8TextBox.Name = "E8TextBox"
        Me.E8TextBox.Size = New System.Drawing.Size(135, 13)
        Me.E8TextBox.TabIndex = 27
        '
        'E9TextBox
        '
        Me.E9TextBox.BackColor = System.Drawing.Color.White
        Me.E9TextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.E9TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Entete_noteBindingSource, "e9", True))
        Me.E9TextBox.Enabled = False
        Me.E9TextBox.Location = New System.Drawing.Point(4, 231)
        Me.E9TextBox.Name = "E9TextBox"
        Me.E9TextBox.Size = New System.Drawing.Size(135, 13)
        Me.E9TextBox.TabIndex = 29
        '
        'E10TextBox
        '
        Me.E10TextBox.BackColor = System.Drawing.Color.White
        Me.E10TextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.E10TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Entete_noteBindingSource, "e10", True))
        Me.E10TextBox.Enabled = False
        Me.E10TextBox.Location = New System.Drawing.Point(4, 257)
        Me.E10TextBox.Name = "E10TextBox"
        Me.E10TextBox.Size = New System.Drawing.Size(135, 13)
        Me.E10TextBox.TabIndex = 31
        '
        'E11TextBox
        '
        Me.E11TextBox.BackColor = System.Drawing.Color.White
        Me.E11TextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.E11TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Entete_noteBindingSource, "e11", True))
        Me.E11TextBox.Enabled = False
        Me.E11TextBox.Location = New System.Drawing.Point(4, 283)
        Me.E11TextBox.Name = "E11TextBox"
        Me.E11TextBox.Size = New System.Drawing.Size(135, 13)
        Me.E11TextBox.TabIndex = 33
        '
        'E12TextBox
        '
        Me.E12TextBox.BackColor = System.Drawing.Color.White
        Me.E12TextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.E12TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Entete_noteBindingSource, "e12", True))
        Me.E12TextBox.Enabled = False
        Me.E12TextBox.Location = New System.Drawing.Point(4, 309)
        Me.E12TextBox.Name = "E12TextBox"
        Me.E12TextBox.Size = New System.Drawing.Size(135, 13)
        Me.E12TextBox.TabIndex = 35
        '
        'E13TextBox
        '
        Me.E13TextBox.BackColor = System.Drawing.Color.White
        Me.E13TextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.E13TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Entete_noteBindingSource, "e13", True))
        Me.E13TextBox.Enabled = False
        Me.E13TextBox.Location = New System.Drawing.Point(4, 335)
        Me.E13TextBox.Name = "E13TextBox"
        Me.E13TextBox.Size = New System.Drawing.Size(135, 13)
        Me.E13TextBox.TabIndex = 37
        '
        'E14TextBox
        '
        Me.E14TextBox.BackColor = System.Drawing.Color.White
        Me.E14TextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.E14TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Entete_noteBindingSource, "e14", True))
        Me.E14TextBox.Enabled = False
        Me.E14TextBox.Location = New System.Drawing.Point(4, 361)
        Me.E14TextBox.Name = "E14TextBox"
        Me.E14TextBox.Size = New System.Drawing.Size(135, 13)
        Me.E14TextBox.TabIndex = 39
        '
        'E15TextBox
        '
        Me.E15TextBox.BackColor = System.Drawing.Color.White
        Me.E15TextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.E15TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Entete_noteBindingSource, "e15", True))
        Me.E15TextBox.Enabled = False
        Me.E15TextBox.Location = New System.Drawing.Point(4, 387)
        Me.E15TextBox.Name = "E15TextBox"
        Me.E15TextBox.Size = New System.Drawing.Size(135, 13)
        Me.E15TextBox.TabIndex = 41
        '
        'debut
        '
        Me.debut.BackColor = System.Drawing.Color.White
        Me.debut.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.debut.Location = New System.Drawing.Point(28, 6)
        Me.debut.Name = "debut"
        Me.debut.Size = New System.Drawing.Size(58, 13)
        Me.debut.TabIndex = 150
        Me.debut.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'fin
        '
        Me.fin.BackColor = System.Drawing.Color.White
        Me.fin.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.fin.Location = New System.Drawing.Point(108, 6)
        Me.fin.Name = "fin"
        Me.fin.Size = New System.Drawing.Size(56, 13)
        Me.fin.TabIndex = 151
        Me.fin.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'JuryTableAdapter
        '
        Me.JuryTableAdapter.ClearBeforeFill = True
        '
        '_2n1TextBox
        '
        Me._2n1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CandidatBindingSource, "2n1", True))
        Me._2n1TextBox.Enabled = False
        Me._2n1TextBox.Location = New System.Drawing.Point(425, 57)
        Me._2n1TextBox.Name = "_2n1TextBox"
        Me._2n1TextBox.Size = New System.Drawing.Size(0, 20)
        Me._2n1TextBox.TabIndex = 48
        Me._2n1TextBox.TabStop = False
        '
        '_2n2TextBox
        '
        Me._2n2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CandidatBindingSource, "2n2", True))
        Me._2n2TextBox.Enabled = False
        Me._2n2TextBox.Location = New System.Drawing.Point(425, 83)
        Me._2n2TextBox.Name = "_2n2TextBox"
        Me._2n2TextBox.Size = New System.Drawing.Size(0, 20)
        Me._2n2TextBox.TabIndex = 49
        Me._2n2TextBox.TabStop = False
        '
        '_2n3TextBox
        '
        Me._2n3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CandidatBindingSource, "2n3", True))
        Me._2n3TextBox.Enabled = False
        Me._2n3TextBox.Location = New System.Drawing.Point(425, 109)
        Me._2n3TextBox.Name = "_2n3TextBox"
        Me._2n3TextBox.Size = New System.Drawing.Size(0, 20)
        Me._2n3TextBox.TabIndex = 50
        Me._2n3TextBox.TabStop = False
        '
        '_2n4TextBox
        '
        Me._2n4TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CandidatBindingSource, "2n4", True))
        Me._2n4TextBox.Enabled = False
        Me._2n4TextBox.Location = New System.Drawing.Point(425, 135)
        Me._2n4TextBox.Name = "_2n4TextBox"
        Me._2n4TextBox.Size = New System.Drawing.Size(0, 20)
        Me._2n4TextBox.TabIndex = 51
        Me._2n4TextBox.TabStop = False
        '
        '_2n5TextBox
        '
        Me._2n5TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CandidatBindingSource, "2n5", True))
        Me._2n5TextBox.Enabled = False
        Me._2n5TextBox.Location = New System.Drawing.Point(425, 161)
        Me._2n5TextBox.Name = "_2n5TextBox"
        Me._2n5TextBox.Size = New System.Drawing.Size(0, 20)
        Me._2n5TextBox.TabIndex = 52
        Me._2n5TextBox.TabStop = False
        '
        '_2n6TextBox
        '
        Me._2n6TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CandidatBindingSource, "2n6", True))
        Me._2n6TextBox.Enabled = False
        Me._2n6TextBox.Location = New System.Drawing.Point(425, 187)
        Me._2n6TextBox.Name = "_2n6TextBox"
        Me._2n6TextBox.Size = New System.Drawing.Size(0, 20)
        Me._2n6TextBox.TabIndex = 53
        Me._2n6TextBox.TabStop = False
        '
        '_2n7TextBox
        '
        Me._2n7TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CandidatBindingSource, "2n7", True))
        Me._2n7TextBox.Enabled = False
        Me._2n7TextBox.Location = New System.Drawing.Point(425, 213)
        Me._2n7TextBox.Name = "_2n7TextBox"
        Me._2n7TextBox.Size = New System.Drawing.Size(0, 20)
        Me._2n7TextBox.TabIndex = 54
        Me._2n7TextBox.TabStop = False
        '
        '_2n8TextBox
        '
        Me._2n8TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CandidatBindingSource, "2n8", True))
        Me._2n8TextBox.Enabled = False
        Me._2n8TextBox.Location = New System.Drawing.Point(425, 239)
        Me._2n8TextBox.Name = "_2n8TextBox"
        Me._2n8TextBox.Size = New System.Drawing.Size(0, 20)
        Me._2n8TextBox.TabIndex = 55
        Me._2n8TextBox.TabStop = False
        '
        '_2n9TextBox
        '
        Me._2n9TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CandidatBindingSource, "2n9", True))
        Me._2n9TextBox.Enabled = False
        Me._2n9TextBox.Location = New System.Drawing.Point(425, 265)
        Me._2n9TextBox.Name = "_2n9TextBox"
        Me._2n9TextBox.Size = New System.Drawing.Size(0, 20)
        Me._2n9TextBox.TabIndex = 56
        Me._2n9TextBox.TabStop = False
        '
        '_2n10TextBox
        '
        Me._2n10TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CandidatBindingSource, "2n10", True))
        Me._2n10TextBox.Enabled = False
        Me._2n10TextBox.Location = New System.Drawing.Point(425, 291)
        Me._2n10TextBox.Name = "_2n10TextBox"
        Me._2n10TextBox.Size = New System.Drawing.Size(0, 20)
        Me._2n10TextBox.TabIndex = 57
        Me._2n10TextBox.TabStop = False
        '
        '_2n11TextBox
        '
        Me._2n11TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CandidatBindingSource, "2n11", True))
        Me._2n11TextBox.Enabled = False
        Me._2n11TextBox.Location = New System.Drawing.Point(425, 317)
        Me._2n11TextBox.Name = "_2n11TextBox"
        Me._2n11TextBox.Size = New System.Drawing.Size(0, 20)
        Me._2n11TextBox.TabIndex = 58
        Me._2n11TextBox.TabStop = False
        '
        '_2n12TextBox
        '
        Me._2n12TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CandidatBindingSource, "2n12", True))
        Me._2n12TextBox.Enabled = False
        Me._2n12TextBox.Location = New System.Drawing.Point(425, 346)
        Me._2n12TextBox.Name = "_2n12TextBox"
        Me._2n12TextBox.Size = New System.Drawing.Size(0, 20)
        Me._2n12TextBox.TabIndex = 59
        Me._2n12TextBox.TabStop = False
        '
        '_2n13TextBox
        '
        Me._2n13TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CandidatBindingSource, "2n13", True))
        Me._2n13TextBox.Enabled = False
        Me._2n13TextBox.Location = New System.Drawing.Point(425, 372)
        Me._2n13TextBox.Name = "_2n13TextBox"
        Me._2n13TextBox.Size = New System.Drawing.Size(0, 20)
        Me._2n13TextBox.TabIndex = 60
        Me._2n13TextBox.TabStop = False
        '
        '_2n14TextBox
        '
        Me._2n14TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CandidatBindingSource, "2n14", True))
        Me._2n14TextBox.Enabled = False
        Me._2n14TextBox.Location = New System.Drawing.Point(425, 398)
        Me._2n14TextBox.Name = "_2n14TextBox"
        Me._2n14TextBox.Size = New System.Drawing.Size(0, 20)
        Me._2n14TextBox.TabIndex = 61
        Me._2n14TextBox.TabStop = False
        '
        '_2n15TextBox
        '
        Me._2n15TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CandidatBindingSource, "2n15", True))
        Me._2n15TextBox.Enabled = False
        Me._2n15TextBox.Location = New System.Drawing.Point(425, 424)
        Me._2n15TextBox.Name = "_2n15TextBox"
        Me._2n15TextBox.Size = New System.Drawing.Size(0, 20)
        Me._2n15TextBox.TabIndex = 62
        Me._2n15TextBox.TabStop = False
        '
        'LoginTextBox
        '
        Me.LoginTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CandidatBindingSource, "login", True))
        Me.LoginTextBox.Enabled = False
        Me.LoginTextBox.Location = New System.Drawing.Point(378, 266)
        Me.LoginTextBox.Name = "LoginTextBox"
        Me.LoginTextBox.Size = New System.Drawing.Size(0, 20)
        Me.LoginTextBox.TabIndex = 63
        Me.LoginTextBox.TabStop = False
        '
        'Date_heureTextBox
        '
        Me.Date_heureTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CandidatBindingSource, "date_heure", True))
        Me.Date_heureTextBox.Enabled = False
        Me.Date_heureTextBox.Location = New System.Drawing.Point(378, 288)
        Me.Date_heureTextBox.Name = "Date_heureTextBox"
        Me.Date_heureTextBox.Size = New System.Drawing.Size(0, 20)
        Me.Date_heureTextBox.TabIndex = 64
        Me.Date_heureTextBox.TabStop = False
        '
        'ComboBox_iden
        '
        Me.ComboBox_iden.BackColor = System.Drawing.Color.White
        Me.ComboBox_iden.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ComboBox_iden.DataSource = Me.RidenBindingSource
        Me.ComboBox_iden.DisplayMember = "c2"
        Me.ComboBox_iden.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_iden.FormattingEnabled = True
        Me.ComboBox_iden.Location = New System.Drawing.Point(92, 28)
        Me.ComboBox_iden.MaxDropDownItems = 4
        Me.ComboBox_iden.Name = "ComboBox_iden"
        Me.ComboBox_iden.Size = New System.Drawing.Size(175, 21)
        Me.ComboBox_iden.TabIndex = 204
        Me.ComboBox_iden.TabStop = False
        Me.ComboBox_iden.ValueMember = "c2"
        '
        'RidenBindingSource
        '
        Me.RidenBindingSource.DataMember = "r_iden"
        Me.RidenBindingSource.DataSource = Me.ModelDataSet
        '
        'R_idenTableAdapter
        '
        Me.R_idenTableAdapter.ClearBeforeFill = True
        '
        'mon_iden
        '
        Me.mon_iden.AutoSize = True
        Me.mon_iden.BackColor = System.Drawing.Color.White
        Me.mon_iden.Location = New System.Drawing.Point(4, 30)
        Me.mon_iden.Name = "mon_iden"
        Me.mon_iden.Size = New System.Drawing.Size(45, 17)
        Me.mon_iden.TabIndex = 153
        Me.mon_iden.TabStop = False
        Me.mon_iden.Text = "IEF:"
        Me.mon_iden.UseVisualStyleBackColor = False
        '
        'Label_ncorrection
        '
        Me.Label_ncorrection.BackColor = System.Drawing.Color.White
        Me.Label_ncorrection.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CandidatBindingSource, "N_correction", True))
        Me.Label_ncorrection.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_ncorrection.ForeColor = System.Drawing.Color.Red
        Me.Label_ncorrection.Location = New System.Drawing.Point(184, 51)
        Me.Label_ncorrection.Name = "Label_ncorrection"
        Me.Label_ncorrection.Size = New System.Drawing.Size(83, 21)
        Me.Label_ncorrection.TabIndex = 207
        Me.Label_ncorrection.Text = "N°"
        '
        'etat_Label
        '
        Me.etat_Label.BackColor = System.Drawing.Color.WhiteSmoke
        Me.etat_Label.Cursor = System.Windows.Forms.Cursors.Hand
        Me.etat_Label.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CandidatBindingSource, "etat", True))
        Me.etat_Label.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.etat_Label.Location = New System.Drawing.Point(186, 4)
        Me.etat_Label.Name = "etat_Label"
        Me.etat_Label.Size = New System.Drawing.Size(81, 20)
        Me.etat_Label.TabIndex = 152
        Me.etat_Label.Text = "Etat"
        Me.etat_Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ecrit_Panel
        '
        Me.ecrit_Panel.Controls.Add(Me.t1TextBox)
        Me.ecrit_Panel.Controls.Add(Me.E8TextBox)
        Me.ecrit_Panel.Controls.Add(Me.E7TextBox)
        Me.ecrit_Panel.Controls.Add(Me.Label3)
        Me.ecrit_Panel.Controls.Add(Me.E9TextBox)
        Me.ecrit_Panel.Controls.Add(Me.note_Label)
        Me.ecrit_Panel.Controls.Add(Me.E6TextBox)
        Me.ecrit_Panel.Controls.Add(Me.Label9)
        Me.ecrit_Panel.Controls.Add(Me.E10TextBox)
        Me.ecrit_Panel.Controls.Add(Me.Label10)
        Me.ecrit_Panel.Controls.Add(Me.E5TextBox)
        Me.ecrit_Panel.Controls.Add(Me.N15TextBox)
        Me.ecrit_Panel.Controls.Add(Me.E11TextBox)
        Me.ecrit_Panel.Controls.Add(Me.N14TextBox)
        Me.ecrit_Panel.Controls.Add(Me.E4TextBox)
        Me.ecrit_Panel.Controls.Add(Me.E12TextBox)
        Me.ecrit_Panel.Controls.Add(Me.t2TextBox)
        Me.ecrit_Panel.Controls.Add(Me.E13TextBox)
        Me.ecrit_Panel.Controls.Add(Me.t3TextBox)
        Me.ecrit_Panel.Controls.Add(Me.E3TextBox)
        Me.ecrit_Panel.Controls.Add(Me.t15TextBox)
        Me.ecrit_Panel.Controls.Add(Me.E14TextBox)
        Me.ecrit_Panel.Controls.Add(Me.t4TextBox)
        Me.ecrit_Panel.Controls.Add(Me.N13TextBox)
        Me.ecrit_Panel.Controls.Add(Me.E15TextBox)
        Me.ecrit_Panel.Controls.Add(Me.N12TextBox)
        Me.ecrit_Panel.Controls.Add(Me.t5TextBox)
        Me.ecrit_Panel.Controls.Add(Me.N11TextBox)
        Me.ecrit_Panel.Controls.Add(Me.t6TextBox)
        Me.ecrit_Panel.Controls.Add(Me.E2TextBox)
        Me.ecrit_Panel.Controls.Add(Me.t7TextBox)
        Me.ecrit_Panel.Controls.Add(Me.N10TextBox)
        Me.ecrit_Panel.Controls.Add(Me.t8TextBox)
        Me.ecrit_Panel.Controls.Add(Me.N9TextBox)
        Me.ecrit_Panel.Controls.Add(Me.t9TextBox)
        Me.ecrit_Panel.Controls.Add(Me.E1TextBox)
        Me.ecrit_Panel.Controls.Add(Me.t10TextBox)
        Me.ecrit_Panel.Controls.Add(Me.N8TextBox)
        Me.ecrit_Panel.Controls.Add(Me.t11TextBox)
        Me.ecrit_Panel.Controls.Add(Me.N7TextBox)
        Me.ecrit_Panel.Controls.Add(Me.t12TextBox)
        Me.ecrit_Panel.Controls.Add(Me.N6TextBox)
        Me.ecrit_Panel.Controls.Add(Me.t13TextBox)
        Me.ecrit_Panel.Controls.Add(Me.N5TextBox)
        Me.ecrit_Panel.Controls.Add(Me.t14TextBox)
        Me.ecrit_Panel.Controls.Add(Me.N4TextBox)
        Me.ecrit_Panel.Controls.Add(Me.coef15TextBox)
        Me.ecrit_Panel.Controls.Add(Me.N3TextBox)
        Me.ecrit_Panel.Controls.Add(Me.coef14TextBox)
        Me.ecrit_Panel.Controls.Add(Me.N2TextBox)
        Me.ecrit_Panel.Controls.Add(Me.coef13TextBox)
        Me.ecrit_Panel.Controls.Add(Me.N1TextBox)
        Me.ecrit_Panel.Controls.Add(Me.coef12TextBox)
        Me.ecrit_Panel.Controls.Add(Me.coef1TextBox)
        Me.ecrit_Panel.Controls.Add(Me.coef11TextBox)
        Me.ecrit_Panel.Controls.Add(Me.coef2TextBox)
        Me.ecrit_Panel.Controls.Add(Me.coef10TextBox)
        Me.ecrit_Panel.Controls.Add(Me.coef3TextBox)
        Me.ecrit_Panel.Controls.Add(Me.coef9TextBox)
        Me.ecrit_Panel.Controls.Add(Me.coef4TextBox)
        Me.ecrit_Panel.Controls.Add(Me.coef8TextBox)
        Me.ecrit_Panel.Controls.Add(Me.coef5TextBox)
        Me.ecrit_Panel.Controls.Add(Me.coef7TextBox)
        Me.ecrit_Panel.Controls.Add(Me.coef6TextBox)
        Me.ecrit_Panel.Location = New System.Drawing.Point(0, 87)
        Me.ecrit_Panel.Name = "ecrit_Panel"
        Me.ecrit_Panel.Size = New System.Drawing.Size(268, 420)
        Me.ecrit_Panel.TabIndex = 2
        '
        't1TextBox
        '
        Me.t1TextBox.Enabled = False
        Me.t1TextBox.Location = New System.Drawing.Point(222, 20)
        Me.t1TextBox.Name = "t1TextBox"
        Me.t1TextBox.ReadOnly = True
        Me.t1TextBox.Size = New System.Drawing.Size(42, 20)
        Me.t1TextBox.TabIndex = 98
        Me.t1TextBox.Text = "0"
        Me.t1TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.t1TextBox.Visible = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(219, 3)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(36, 13)
        Me.Label3.TabIndex = 118
        Me.Label3.Text = "Points"
        '
        'note_Label
        '
        Me.note_Label.AutoSize = True
        Me.note_Label.Location = New System.Drawing.Point(171, 3)
        Me.note_Label.Name = "note_Label"
        Me.note_Label.Size = New System.Drawing.Size(30, 13)
        Me.note_Label.TabIndex = 117
        Me.note_Label.Text = "Note"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(141, 3)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(29, 13)
        Me.Label9.TabIndex = 116
        Me.Label9.Text = "Coef"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(1, 3)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(65, 13)
        Me.Label10.TabIndex = 115
        Me.Label10.Text = "EPREUVES"
        '
        'N15TextBox
        '
        Me.N15TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CandidatBindingSource, "n15", True))
        Me.N15TextBox.Location = New System.Drawing.Point(174, 384)
        Me.N15TextBox.Name = "N15TextBox"
        Me.N15TextBox.Size = New System.Drawing.Size(42, 20)
        Me.N15TextBox.TabIndex = 42
        Me.N15TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.N15TextBox.Visible = False
        '
        'N14TextBox
        '
        Me.N14TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CandidatBindingSource, "n14", True))
        Me.N14TextBox.Location = New System.Drawing.Point(174, 358)
        Me.N14TextBox.Name = "N14TextBox"
        Me.N14TextBox.Size = New System.Drawing.Size(42, 20)
        Me.N14TextBox.TabIndex = 40
        Me.N14TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.N14TextBox.Visible = False
        '
        't2TextBox
        '
        Me.t2TextBox.Enabled = False
        Me.t2TextBox.Location = New System.Drawing.Point(222, 46)
        Me.t2TextBox.Name = "t2TextBox"
        Me.t2TextBox.ReadOnly = True
        Me.t2TextBox.Size = New System.Drawing.Size(42, 20)
        Me.t2TextBox.TabIndex = 99
        Me.t2TextBox.Text = "0"
        Me.t2TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.t2TextBox.Visible = False
        '
        't3TextBox
        '
        Me.t3TextBox.Enabled = False
        Me.t3TextBox.Location = New System.Drawing.Point(222, 72)
        Me.t3TextBox.Name = "t3TextBox"
        Me.t3TextBox.ReadOnly = True
        Me.t3TextBox.Size = New System.Drawing.Size(42, 20)
        Me.t3TextBox.TabIndex = 100
        Me.t3TextBox.Text = "0"
        Me.t3TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.t3TextBox.Visible = False
        '
        't15TextBox
        '
        Me.t15TextBox.Enabled = False
        Me.t15TextBox.Location = New System.Drawing.Point(222, 384)
        Me.t15TextBox.Name = "t15TextBox"
        Me.t15TextBox.ReadOnly = True
        Me.t15TextBox.Size = New System.Drawing.Size(42, 20)
        Me.t15TextBox.TabIndex = 112
        Me.t15TextBox.Text = "0"
        Me.t15TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.t15TextBox.Visible = False
        '
        't4TextBox
        '
        Me.t4TextBox.Enabled = False
        Me.t4TextBox.Location = New System.Drawing.Point(222, 98)
        Me.t4TextBox.Name = "t4TextBox"
        Me.t4TextBox.ReadOnly = True
        Me.t4TextBox.Size = New System.Drawing.Size(42, 20)
        Me.t4TextBox.TabIndex = 101
        Me.t4TextBox.Text = "0"
        Me.t4TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.t4TextBox.Visible = False
        '
        't5TextBox
        '
        Me.t5TextBox.Enabled = False
        Me.t5TextBox.Location = New System.Drawing.Point(222, 124)
        Me.t5TextBox.Name = "t5TextBox"
        Me.t5TextBox.ReadOnly = True
        Me.t5TextBox.Size = New System.Drawing.Size(42, 20)
        Me.t5TextBox.TabIndex = 102
        Me.t5TextBox.Text = "0"
        Me.t5TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.t5TextBox.Visible = False
        '
        't6TextBox
        '
        Me.t6TextBox.Enabled = False
        Me.t6TextBox.Location = New System.Drawing.Point(222, 150)
        Me.t6TextBox.Name = "t6TextBox"
        Me.t6TextBox.ReadOnly = True
        Me.t6TextBox.Size = New System.Drawing.Size(42, 20)
        Me.t6TextBox.TabIndex = 103
        Me.t6TextBox.Text = "0"
        Me.t6TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.t6TextBox.Visible = False
        '
        't7TextBox
        '
        Me.t7TextBox.Enabled = False
        Me.t7TextBox.Location = New System.Drawing.Point(222, 176)
        Me.t7TextBox.Name = "t7TextBox"
        Me.t7TextBox.ReadOnly = True
        Me.t7TextBox.Size = New System.Drawing.Size(42, 20)
        Me.t7TextBox.TabIndex = 104
        Me.t7TextBox.Text = "0"
        Me.t7TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.t7TextBox.Visible = False
        '
        't8TextBox
        '
        Me.t8TextBox.Enabled = False
        Me.t8TextBox.Location = New System.Drawing.Point(222, 202)
        Me.t8TextBox.Name = "t8TextBox"
        Me.t8TextBox.ReadOnly = True
        Me.t8TextBox.Size = New System.Drawing.Size(42, 20)
        Me.t8TextBox.TabIndex = 105
        Me.t8TextBox.Text = "0"
        Me.t8TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.t8TextBox.Visible = False
        '
        't9TextBox
        '
        Me.t9TextBox.Enabled = False
        Me.t9TextBox.Location = New System.Drawing.Point(222, 228)
        Me.t9TextBox.Name = "t9TextBox"
        Me.t9TextBox.ReadOnly = True
        Me.t9TextBox.Size = New System.Drawing.Size(42, 20)
        Me.t9TextBox.TabIndex = 106
        Me.t9TextBox.Text = "0"
        Me.t9TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.t9TextBox.Visible = False
        '
        't10TextBox
        '
        Me.t10TextBox.Enabled = False
        Me.t10TextBox.Location = New System.Drawing.Point(222, 254)
        Me.t10TextBox.Name = "t10TextBox"
        Me.t10TextBox.ReadOnly = True
        Me.t10TextBox.Size = New System.Drawing.Size(42, 20)
        Me.t10TextBox.TabIndex = 107
        Me.t10TextBox.Text = "0"
        Me.t10TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.t10TextBox.Visible = False
        '
        't11TextBox
        '
        Me.t11TextBox.Enabled = False
        Me.t11TextBox.Location = New System.Drawing.Point(222, 280)
        Me.t11TextBox.Name = "t11TextBox"
        Me.t11TextBox.ReadOnly = True
        Me.t11TextBox.Size = New System.Drawing.Size(42, 20)
        Me.t11TextBox.TabIndex = 108
        Me.t11TextBox.Text = "0"
        Me.t11TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.t11TextBox.Visible = False
        '
        't12TextBox
        '
        Me.t12TextBox.Enabled = False
        Me.t12TextBox.Location = New System.Drawing.Point(222, 306)
        Me.t12TextBox.Name = "t12TextBox"
        Me.t12TextBox.ReadOnly = True
        Me.t12TextBox.Size = New System.Drawing.Size(42, 20)
        Me.t12TextBox.TabIndex = 109
        Me.t12TextBox.Text = "0"
        Me.t12TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.t12TextBox.Visible = False
        '
        't13TextBox
        '
        Me.t13TextBox.Enabled = False
        Me.t13TextBox.Location = New System.Drawing.Point(222, 332)
        Me.t13TextBox.Name = "t13TextBox"
        Me.t13TextBox.ReadOnly = True
        Me.t13TextBox.Size = New System.Drawing.Size(42, 20)
        Me.t13TextBox.TabIndex = 110
        Me.t13TextBox.Text = "0"
        Me.t13TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.t13TextBox.Visible = False
        '
        't14TextBox
        '
        Me.t14TextBox.Enabled = False
        Me.t14TextBox.Location = New System.Drawing.Point(222, 358)
        Me.t14TextBox.Name = "t14TextBox"
        Me.t14TextBox.ReadOnly = True
        Me.t14TextBox.Size = New System.Drawing.Size(42, 20)
        Me.t14TextBox.TabIndex = 111
        Me.t14TextBox.Text = "0"
        Me.t14TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.t14TextBox.Visible = False
        '
        'coef15TextBox
        '
        Me.coef15TextBox.BackColor = System.Drawing.Color.White
        Me.coef15TextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.coef15TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Entete_noteBindingSource, "c15", True))
        Me.coef15TextBox.Enabled = False
        Me.coef15TextBox.Location = New System.Drawing.Point(143, 387)
        Me.coef15TextBox.Name = "coef15TextBox"
        Me.coef15TextBox.Size = New System.Drawing.Size(25, 13)
        Me.coef15TextBox.TabIndex = 97
        Me.coef15TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'coef14TextBox
        '
        Me.coef14TextBox.BackColor = System.Drawing.Color.White
        Me.coef14TextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.coef14TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Entete_noteBindingSource, "c14", True))
        Me.coef14TextBox.Enabled = False
        Me.coef14TextBox.Location = New System.Drawing.Point(143, 361)
        Me.coef14TextBox.Name = "coef14TextBox"
        Me.coef14TextBox.Size = New System.Drawing.Size(25, 13)
        Me.coef14TextBox.TabIndex = 96
        Me.coef14TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'coef13TextBox
        '
        Me.coef13TextBox.BackColor = System.Drawing.Color.White
        Me.coef13TextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.coef13TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Entete_noteBindingSource, "c13", True))
        Me.coef13TextBox.Enabled = False
        Me.coef13TextBox.Location = New System.Drawing.Point(143, 335)
        Me.coef13TextBox.Name = "coef13TextBox"
        Me.coef13TextBox.Size = New System.Drawing.Size(25, 13)
        Me.coef13TextBox.TabIndex = 95
        Me.coef13TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'coef12TextBox
        '
        Me.coef12TextBox.BackColor = System.Drawing.Color.White
        Me.coef12TextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.coef12TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Entete_noteBindingSource, "c12", True))
        Me.coef12TextBox.Enabled = False
        Me.coef12TextBox.Location = New System.Drawing.Point(143, 309)
        Me.coef12TextBox.Name = "coef12TextBox"
        Me.coef12TextBox.Size = New System.Drawing.Size(25, 13)
        Me.coef12TextBox.TabIndex = 94
        Me.coef12TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'coef1TextBox
        '
        Me.coef1TextBox.BackColor = System.Drawing.Color.White
        Me.coef1TextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.coef1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Entete_noteBindingSource, "c1", True))
        Me.coef1TextBox.Enabled = False
        Me.coef1TextBox.Location = New System.Drawing.Point(143, 23)
        Me.coef1TextBox.Name = "coef1TextBox"
        Me.coef1TextBox.Size = New System.Drawing.Size(25, 13)
        Me.coef1TextBox.TabIndex = 83
        Me.coef1TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'coef11TextBox
        '
        Me.coef11TextBox.BackColor = System.Drawing.Color.White
        Me.coef11TextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.coef11TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Entete_noteBindingSource, "c11", True))
        Me.coef11TextBox.Enabled = False
        Me.coef11TextBox.Location = New System.Drawing.Point(143, 283)
        Me.coef11TextBox.Name = "coef11TextBox"
        Me.coef11TextBox.Size = New System.Drawing.Size(25, 13)
        Me.coef11TextBox.TabIndex = 93
        Me.coef11TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'coef2TextBox
        '
        Me.coef2TextBox.BackColor = System.Drawing.Color.White
        Me.coef2TextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.coef2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Entete_noteBindingSource, "c2", True))
        Me.coef2TextBox.Enabled = False
        Me.coef2TextBox.Location = New System.Drawing.Point(143, 49)
        Me.coef2TextBox.Name = "coef2TextBox"
        Me.coef2TextBox.Size = New System.Drawing.Size(25, 13)
        Me.coef2TextBox.TabIndex = 84
        Me.coef2TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'coef10TextBox
        '
        Me.coef10TextBox.BackColor = System.Drawing.Color.White
        Me.coef10TextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.coef10TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Entete_noteBindingSource, "c10", True))
        Me.coef10TextBox.Enabled = False
        Me.coef10TextBox.Location = New System.Drawing.Point(143, 257)
        Me.coef10TextBox.Name = "coef10TextBox"
        Me.coef10TextBox.Size = New System.Drawing.Size(25, 13)
        Me.coef10TextBox.TabIndex = 92
        Me.coef10TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'coef3TextBox
        '
        Me.coef3TextBox.BackColor = System.Drawing.Color.White
        Me.coef3TextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.coef3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Entete_noteBindingSource, "c3", True))
        Me.coef3TextBox.Enabled = False
        Me.coef3TextBox.Location = New System.Drawing.Point(143, 75)
        Me.coef3TextBox.Name = "coef3TextBox"
        Me.coef3TextBox.Size = New System.Drawing.Size(25, 13)
        Me.coef3TextBox.TabIndex = 85
        Me.coef3TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'coef9TextBox
        '
        Me.coef9TextBox.BackColor = System.Drawing.Color.White
        Me.coef9TextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.coef9TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Entete_noteBindingSource, "c9", True))
        Me.coef9TextBox.Enabled = False
        Me.coef9TextBox.Location = New System.Drawing.Point(143, 231)
        Me.coef9TextBox.Name = "coef9TextBox"
        Me.coef9TextBox.Size = New System.Drawing.Size(25, 13)
        Me.coef9TextBox.TabIndex = 91
        Me.coef9TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'coef4TextBox
        '
        Me.coef4TextBox.BackColor = System.Drawing.Color.White
        Me.coef4TextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.coef4TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Entete_noteBindingSource, "c4", True))
        Me.coef4TextBox.Enabled = False
        Me.coef4TextBox.Location = New System.Drawing.Point(143, 101)
        Me.coef4TextBox.Name = "coef4TextBox"
        Me.coef4TextBox.Size = New System.Drawing.Size(25, 13)
        Me.coef4TextBox.TabIndex = 86
        Me.coef4TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'coef8TextBox
        '
        Me.coef8TextBox.BackColor = System.Drawing.Color.White
        Me.coef8TextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.coef8TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Entete_noteBindingSource, "c8", True))
        Me.coef8TextBox.Enabled = False
        Me.coef8TextBox.Location = New System.Drawing.Point(143, 205)
        Me.coef8TextBox.Name = "coef8TextBox"
        Me.coef8TextBox.Size = New System.Drawing.Size(25, 13)
        Me.coef8TextBox.TabIndex = 90
        Me.coef8TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'coef5TextBox
        '
        Me.coef5TextBox.BackColor = System.Drawing.Color.White
        Me.coef5TextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.coef5TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Entete_noteBindingSource, "c5", True))
        Me.coef5TextBox.Enabled = False
        Me.coef5TextBox.Location = New System.Drawing.Point(143, 127)
        Me.coef5TextBox.Name = "coef5TextBox"
        Me.coef5TextBox.Size = New System.Drawing.Size(25, 13)
        Me.coef5TextBox.TabIndex = 87
        Me.coef5TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'coef7TextBox
        '
        Me.coef7TextBox.BackColor = System.Drawing.Color.White
        Me.coef7TextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.coef7TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Entete_noteBindingSource, "c7", True))
        Me.coef7TextBox.Enabled = False
        Me.coef7TextBox.Location = New System.Drawing.Point(143, 179)
        Me.coef7TextBox.Name = "coef7TextBox"
        Me.coef7TextBox.Size = New System.Drawing.Size(25, 13)
        Me.coef7TextBox.TabIndex = 89
        Me.coef7TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'coef6TextBox
        '
        Me.coef6TextBox.BackColor = System.Drawing.Color.White
        Me.coef6TextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.coef6TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Entete_noteBindingSource, "c6", True))
        Me.coef6TextBox.Enabled = False
        Me.coef6TextBox.Location = New System.Drawing.Point(143, 153)
        Me.coef6TextBox.Name = "coef6TextBox"
        Me.coef6TextBox.Size = New System.Drawing.Size(25, 13)
        Me.coef6TextBox.TabIndex = 88
        Me.coef6TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'choix_option
        '
        Me.choix_option.Cursor = System.Windows.Forms.Cursors.Hand
        Me.choix_option.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.choix_option.FormattingEnabled = True
        Me.choix_option.Items.AddRange(New Object() {"-", "FRANCAIS", "FRANCO-ARABE", "ARABE"})
        Me.choix_option.Location = New System.Drawing.Point(0, 0)
        Me.choix_option.Name = "choix_option"
        Me.choix_option.Size = New System.Drawing.Size(100, 21)
        Me.choix_option.TabIndex = 168
        Me.choix_option.TabStop = False
        '
        'curriculum_Panel
        '
        Me.curriculum_Panel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.curriculum_Panel.Controls.Add(Me.TcTextBox)
        Me.curriculum_Panel.Controls.Add(Label1)
        Me.curriculum_Panel.Controls.Add(Me.TrTextBox)
        Me.curriculum_Panel.Controls.Add(Me.C5TextBox)
        Me.curriculum_Panel.Controls.Add(Me.TtTextBox)
        Me.curriculum_Panel.Controls.Add(Me.C4TextBox)
        Me.curriculum_Panel.Controls.Add(Me.R15TextBox)
        Me.curriculum_Panel.Controls.Add(R14Label)
        Me.curriculum_Panel.Controls.Add(Me.R14TextBox)
        Me.curriculum_Panel.Controls.Add(Me.C3TextBox)
        Me.curriculum_Panel.Controls.Add(C2Label)
        Me.curriculum_Panel.Controls.Add(Me.C2TextBox)
        Me.curriculum_Panel.Controls.Add(C1Label)
        Me.curriculum_Panel.Controls.Add(Me.C1TextBox)
        Me.curriculum_Panel.Controls.Add(R13Label)
        Me.curriculum_Panel.Controls.Add(Me.R13TextBox)
        Me.curriculum_Panel.Controls.Add(R12Label)
        Me.curriculum_Panel.Controls.Add(Me.R12TextBox)
        Me.curriculum_Panel.Controls.Add(R11Label)
        Me.curriculum_Panel.Controls.Add(Me.R11TextBox)
        Me.curriculum_Panel.Controls.Add(R10Label)
        Me.curriculum_Panel.Controls.Add(Me.R10TextBox)
        Me.curriculum_Panel.Controls.Add(R9Label)
        Me.curriculum_Panel.Controls.Add(Me.R9TextBox)
        Me.curriculum_Panel.Controls.Add(R8Label)
        Me.curriculum_Panel.Controls.Add(Me.R8TextBox)
        Me.curriculum_Panel.Controls.Add(R7Label)
        Me.curriculum_Panel.Controls.Add(Me.R7TextBox)
        Me.curriculum_Panel.Controls.Add(R6Label)
        Me.curriculum_Panel.Controls.Add(Me.R6TextBox)
        Me.curriculum_Panel.Controls.Add(R5Label)
        Me.curriculum_Panel.Controls.Add(Me.R5TextBox)
        Me.curriculum_Panel.Controls.Add(R4Label)
        Me.curriculum_Panel.Controls.Add(Me.R4TextBox)
        Me.curriculum_Panel.Controls.Add(R3Label)
        Me.curriculum_Panel.Controls.Add(Me.R3TextBox)
        Me.curriculum_Panel.Controls.Add(R2Label)
        Me.curriculum_Panel.Controls.Add(Me.R2TextBox)
        Me.curriculum_Panel.Controls.Add(R1Label)
        Me.curriculum_Panel.Controls.Add(Me.R1TextBox)
        Me.curriculum_Panel.Controls.Add(Me.fermer_curriculum)
        Me.curriculum_Panel.Controls.Add(C3Label)
        Me.curriculum_Panel.Controls.Add(R15Label)
        Me.curriculum_Panel.Controls.Add(Me.fond_Label)
        Me.curriculum_Panel.Controls.Add(ress_Label)
        Me.curriculum_Panel.Location = New System.Drawing.Point(677, 89)
        Me.curriculum_Panel.Name = "curriculum_Panel"
        Me.curriculum_Panel.Size = New System.Drawing.Size(130, 470)
        Me.curriculum_Panel.TabIndex = 1
        Me.curriculum_Panel.Visible = False
        '
        'TcTextBox
        '
        Me.TcTextBox.BackColor = System.Drawing.Color.Black
        Me.TcTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TcTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Detail_notesBindingSource, "T_comp", True))
        Me.TcTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TcTextBox.ForeColor = System.Drawing.Color.White
        Me.TcTextBox.Location = New System.Drawing.Point(84, 445)
        Me.TcTextBox.Name = "TcTextBox"
        Me.TcTextBox.ReadOnly = True
        Me.TcTextBox.Size = New System.Drawing.Size(39, 13)
        Me.TcTextBox.TabIndex = 143
        Me.TcTextBox.TabStop = False
        Me.TcTextBox.Text = "0"
        Me.TcTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Detail_notesBindingSource
        '
        Me.Detail_notesBindingSource.DataMember = "detail_notes"
        Me.Detail_notesBindingSource.DataSource = Me.ModelDataSet
        '
        'TrTextBox
        '
        Me.TrTextBox.BackColor = System.Drawing.Color.Black
        Me.TrTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TrTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Detail_notesBindingSource, "T_res", True))
        Me.TrTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TrTextBox.ForeColor = System.Drawing.Color.White
        Me.TrTextBox.Location = New System.Drawing.Point(87, 367)
        Me.TrTextBox.Name = "TrTextBox"
        Me.TrTextBox.ReadOnly = True
        Me.TrTextBox.Size = New System.Drawing.Size(35, 13)
        Me.TrTextBox.TabIndex = 144
        Me.TrTextBox.TabStop = False
        Me.TrTextBox.Text = "0"
        Me.TrTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'C5TextBox
        '
        Me.C5TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Detail_notesBindingSource, "c5", True))
        Me.C5TextBox.Enabled = False
        Me.C5TextBox.Location = New System.Drawing.Point(26, 227)
        Me.C5TextBox.Name = "C5TextBox"
        Me.C5TextBox.Size = New System.Drawing.Size(0, 20)
        Me.C5TextBox.TabIndex = 147
        Me.C5TextBox.TabStop = False
        '
        'TtTextBox
        '
        Me.TtTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Detail_notesBindingSource, "Total", True))
        Me.TtTextBox.Enabled = False
        Me.TtTextBox.Location = New System.Drawing.Point(85, 442)
        Me.TtTextBox.Name = "TtTextBox"
        Me.TtTextBox.Size = New System.Drawing.Size(0, 20)
        Me.TtTextBox.TabIndex = 145
        Me.TtTextBox.TabStop = False
        '
        'C4TextBox
        '
        Me.C4TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Detail_notesBindingSource, "c4", True))
        Me.C4TextBox.Enabled = False
        Me.C4TextBox.Location = New System.Drawing.Point(25, 250)
        Me.C4TextBox.Name = "C4TextBox"
        Me.C4TextBox.Size = New System.Drawing.Size(0, 20)
        Me.C4TextBox.TabIndex = 146
        Me.C4TextBox.TabStop = False
        '
        'R15TextBox
        '
        Me.R15TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Detail_notesBindingSource, "r15", True))
        Me.R15TextBox.Location = New System.Drawing.Point(46, 364)
        Me.R15TextBox.Name = "R15TextBox"
        Me.R15TextBox.Size = New System.Drawing.Size(33, 20)
        Me.R15TextBox.TabIndex = 139
        Me.R15TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'R14TextBox
        '
        Me.R14TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Detail_notesBindingSource, "r14", True))
        Me.R14TextBox.Location = New System.Drawing.Point(46, 338)
        Me.R14TextBox.Name = "R14TextBox"
        Me.R14TextBox.Size = New System.Drawing.Size(33, 20)
        Me.R14TextBox.TabIndex = 138
        Me.R14TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'C3TextBox
        '
        Me.C3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Detail_notesBindingSource, "c3", True))
        Me.C3TextBox.Location = New System.Drawing.Point(46, 442)
        Me.C3TextBox.Name = "C3TextBox"
        Me.C3TextBox.Size = New System.Drawing.Size(33, 20)
        Me.C3TextBox.TabIndex = 142
        Me.C3TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'C2TextBox
        '
        Me.C2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Detail_notesBindingSource, "c2", True))
        Me.C2TextBox.Location = New System.Drawing.Point(46, 416)
        Me.C2TextBox.Name = "C2TextBox"
        Me.C2TextBox.Size = New System.Drawing.Size(33, 20)
        Me.C2TextBox.TabIndex = 141
        Me.C2TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'C1TextBox
        '
        Me.C1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Detail_notesBindingSource, "c1", True))
        Me.C1TextBox.Location = New System.Drawing.Point(46, 390)
        Me.C1TextBox.Name = "C1TextBox"
        Me.C1TextBox.Size = New System.Drawing.Size(33, 20)
        Me.C1TextBox.TabIndex = 140
        Me.C1TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'R13TextBox
        '
        Me.R13TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Detail_notesBindingSource, "r13", True))
        Me.R13TextBox.Location = New System.Drawing.Point(46, 312)
        Me.R13TextBox.Name = "R13TextBox"
        Me.R13TextBox.Size = New System.Drawing.Size(33, 20)
        Me.R13TextBox.TabIndex = 137
        Me.R13TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'R12TextBox
        '
        Me.R12TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Detail_notesBindingSource, "r12", True))
        Me.R12TextBox.Location = New System.Drawing.Point(46, 286)
        Me.R12TextBox.Name = "R12TextBox"
        Me.R12TextBox.Size = New System.Drawing.Size(33, 20)
        Me.R12TextBox.TabIndex = 136
        Me.R12TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'R11TextBox
        '
        Me.R11TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Detail_notesBindingSource, "r11", True))
        Me.R11TextBox.Location = New System.Drawing.Point(46, 260)
        Me.R11TextBox.Name = "R11TextBox"
        Me.R11TextBox.Size = New System.Drawing.Size(33, 20)
        Me.R11TextBox.TabIndex = 135
        Me.R11TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'R10TextBox
        '
        Me.R10TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Detail_notesBindingSource, "r10", True))
        Me.R10TextBox.Location = New System.Drawing.Point(46, 234)
        Me.R10TextBox.Name = "R10TextBox"
        Me.R10TextBox.Size = New System.Drawing.Size(33, 20)
        Me.R10TextBox.TabIndex = 134
        Me.R10TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'R9TextBox
        '
        Me.R9TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Detail_notesBindingSource, "r9", True))
        Me.R9TextBox.Location = New System.Drawing.Point(46, 208)
        Me.R9TextBox.Name = "R9TextBox"
        Me.R9TextBox.Size = New System.Drawing.Size(33, 20)
        Me.R9TextBox.TabIndex = 133
        Me.R9TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'R8TextBox
        '
        Me.R8TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Detail_notesBindingSource, "r8", True))
        Me.R8TextBox.Location = New System.Drawing.Point(46, 182)
        Me.R8TextBox.Name = "R8TextBox"
        Me.R8TextBox.Size = New System.Drawing.Size(33, 20)
        Me.R8TextBox.TabIndex = 132
        Me.R8TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'R7TextBox
        '
        Me.R7TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Detail_notesBindingSource, "r7", True))
        Me.R7TextBox.Location = New System.Drawing.Point(46, 156)
        Me.R7TextBox.Name = "R7TextBox"
        Me.R7TextBox.Size = New System.Drawing.Size(33, 20)
        Me.R7TextBox.TabIndex = 131
        Me.R7TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'R6TextBox
        '
        Me.R6TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Detail_notesBindingSource, "r6", True))
        Me.R6TextBox.Location = New System.Drawing.Point(46, 130)
        Me.R6TextBox.Name = "R6TextBox"
        Me.R6TextBox.Size = New System.Drawing.Size(33, 20)
        Me.R6TextBox.TabIndex = 130
        Me.R6TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'R5TextBox
        '
        Me.R5TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Detail_notesBindingSource, "r5", True))
        Me.R5TextBox.Location = New System.Drawing.Point(46, 104)
        Me.R5TextBox.Name = "R5TextBox"
        Me.R5TextBox.Size = New System.Drawing.Size(33, 20)
        Me.R5TextBox.TabIndex = 129
        Me.R5TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'R4TextBox
        '
        Me.R4TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Detail_notesBindingSource, "r4", True))
        Me.R4TextBox.Location = New System.Drawing.Point(46, 78)
        Me.R4TextBox.Name = "R4TextBox"
        Me.R4TextBox.Size = New System.Drawing.Size(33, 20)
        Me.R4TextBox.TabIndex = 128
        Me.R4TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'R3TextBox
        '
        Me.R3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Detail_notesBindingSource, "r3", True))
        Me.R3TextBox.Location = New System.Drawing.Point(46, 52)
        Me.R3TextBox.Name = "R3TextBox"
        Me.R3TextBox.Size = New System.Drawing.Size(33, 20)
        Me.R3TextBox.TabIndex = 127
        Me.R3TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'R2TextBox
        '
        Me.R2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Detail_notesBindingSource, "r2", True))
        Me.R2TextBox.Location = New System.Drawing.Point(46, 26)
        Me.R2TextBox.Name = "R2TextBox"
        Me.R2TextBox.Size = New System.Drawing.Size(33, 20)
        Me.R2TextBox.TabIndex = 126
        Me.R2TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'R1TextBox
        '
        Me.R1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Detail_notesBindingSource, "r1", True))
        Me.R1TextBox.Location = New System.Drawing.Point(46, 0)
        Me.R1TextBox.Name = "R1TextBox"
        Me.R1TextBox.Size = New System.Drawing.Size(33, 20)
        Me.R1TextBox.TabIndex = 125
        Me.R1TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'fermer_curriculum
        '
        Me.fermer_curriculum.Cursor = System.Windows.Forms.Cursors.Hand
        Me.fermer_curriculum.Image = My.Resources.Resources.fermer
        Me.fermer_curriculum.Location = New System.Drawing.Point(113, 0)
        Me.fermer_curriculum.Name = "fermer_curriculum"
        Me.fermer_curriculum.Size = New System.Drawing.Size(17, 17)
        Me.fermer_curriculum.TabIndex = 124
        Me.fermer_curriculum.TabStop = False
        '
        'fond_Label
        '
        Me.fond_Label.BackColor = System.Drawing.Color.White
        Me.fond_Label.Location = New System.Drawing.Point(1, 388)
        Me.fond_Label.Name = "fond_Label"
        Me.fond_Label.Size = New System.Drawing.Size(128, 81)
        Me.fond_Label.TabIndex = 119
        '
        'Label11
        '
        Me.Label11.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CandidatBindingSource, "oral", True))
        Me.Label11.Location = New System.Drawing.Point(425, 28)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(0, 23)
        Me.Label11.TabIndex = 66
        Me.Label11.Text = "T_oral"
        '
        'Label_oral
        '
        Me.Label_oral.AutoSize = True
        Me.Label_oral.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label_oral.Location = New System.Drawing.Point(1, 31)
        Me.Label_oral.Name = "Label_oral"
        Me.Label_oral.Size = New System.Drawing.Size(39, 13)
        Me.Label_oral.TabIndex = 73
        Me.Label_oral.Text = "ORAL:"
        '
        'oralTextBox
        '
        Me.oralTextBox.BackColor = System.Drawing.Color.WhiteSmoke
        Me.oralTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.oralTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CandidatBindingSource, "oral", True))
        Me.oralTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oralTextBox.Location = New System.Drawing.Point(56, 31)
        Me.oralTextBox.Name = "oralTextBox"
        Me.oralTextBox.ReadOnly = True
        Me.oralTextBox.Size = New System.Drawing.Size(44, 13)
        Me.oralTextBox.TabIndex = 74
        Me.oralTextBox.TabStop = False
        Me.oralTextBox.Text = "0"
        Me.oralTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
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
        'coef16TextBox
        '
        Me.coef16TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Entete_noteBindingSource, "c16", True))
        Me.coef16TextBox.Enabled = False
        Me.coef16TextBox.Location = New System.Drawing.Point(444, 112)
        Me.coef16TextBox.Name = "coef16TextBox"
        Me.coef16TextBox.Size = New System.Drawing.Size(0, 20)
        Me.coef16TextBox.TabIndex = 76
        Me.coef16TextBox.TabStop = False
        '
        'coef17TextBox
        '
        Me.coef17TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Entete_noteBindingSource, "c17", True))
        Me.coef17TextBox.Enabled = False
        Me.coef17TextBox.Location = New System.Drawing.Point(444, 140)
        Me.coef17TextBox.Name = "coef17TextBox"
        Me.coef17TextBox.Size = New System.Drawing.Size(0, 20)
        Me.coef17TextBox.TabIndex = 77
        Me.coef17TextBox.TabStop = False
        '
        'coef18TextBox
        '
        Me.coef18TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Entete_noteBindingSource, "c18", True))
        Me.coef18TextBox.Enabled = False
        Me.coef18TextBox.Location = New System.Drawing.Point(444, 168)
        Me.coef18TextBox.Name = "coef18TextBox"
        Me.coef18TextBox.Size = New System.Drawing.Size(0, 20)
        Me.coef18TextBox.TabIndex = 121
        Me.coef18TextBox.TabStop = False
        '
        'coef19TextBox
        '
        Me.coef19TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Entete_noteBindingSource, "c19", True))
        Me.coef19TextBox.Enabled = False
        Me.coef19TextBox.Location = New System.Drawing.Point(444, 195)
        Me.coef19TextBox.Name = "coef19TextBox"
        Me.coef19TextBox.Size = New System.Drawing.Size(0, 20)
        Me.coef19TextBox.TabIndex = 78
        Me.coef19TextBox.TabStop = False
        '
        'coef20TextBox
        '
        Me.coef20TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Entete_noteBindingSource, "c20", True))
        Me.coef20TextBox.Enabled = False
        Me.coef20TextBox.Location = New System.Drawing.Point(444, 222)
        Me.coef20TextBox.Name = "coef20TextBox"
        Me.coef20TextBox.Size = New System.Drawing.Size(0, 20)
        Me.coef20TextBox.TabIndex = 79
        Me.coef20TextBox.TabStop = False
        '
        'coef21TextBox
        '
        Me.coef21TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Entete_noteBindingSource, "c21", True))
        Me.coef21TextBox.Enabled = False
        Me.coef21TextBox.Location = New System.Drawing.Point(444, 247)
        Me.coef21TextBox.Name = "coef21TextBox"
        Me.coef21TextBox.Size = New System.Drawing.Size(0, 20)
        Me.coef21TextBox.TabIndex = 80
        Me.coef21TextBox.TabStop = False
        '
        'coef22TextBox
        '
        Me.coef22TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Entete_noteBindingSource, "c22", True))
        Me.coef22TextBox.Enabled = False
        Me.coef22TextBox.Location = New System.Drawing.Point(444, 276)
        Me.coef22TextBox.Name = "coef22TextBox"
        Me.coef22TextBox.Size = New System.Drawing.Size(0, 20)
        Me.coef22TextBox.TabIndex = 81
        Me.coef22TextBox.TabStop = False
        '
        'coef23TextBox
        '
        Me.coef23TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Entete_noteBindingSource, "c23", True))
        Me.coef23TextBox.Enabled = False
        Me.coef23TextBox.Location = New System.Drawing.Point(444, 301)
        Me.coef23TextBox.Name = "coef23TextBox"
        Me.coef23TextBox.Size = New System.Drawing.Size(0, 20)
        Me.coef23TextBox.TabIndex = 82
        Me.coef23TextBox.TabStop = False
        '
        'coef24TextBox
        '
        Me.coef24TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Entete_noteBindingSource, "c24", True))
        Me.coef24TextBox.Enabled = False
        Me.coef24TextBox.Location = New System.Drawing.Point(444, 325)
        Me.coef24TextBox.Name = "coef24TextBox"
        Me.coef24TextBox.Size = New System.Drawing.Size(0, 20)
        Me.coef24TextBox.TabIndex = 83
        Me.coef24TextBox.TabStop = False
        '
        'coef25TextBox
        '
        Me.coef25TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Entete_noteBindingSource, "c25", True))
        Me.coef25TextBox.Enabled = False
        Me.coef25TextBox.Location = New System.Drawing.Point(444, 348)
        Me.coef25TextBox.Name = "coef25TextBox"
        Me.coef25TextBox.Size = New System.Drawing.Size(0, 20)
        Me.coef25TextBox.TabIndex = 84
        Me.coef25TextBox.TabStop = False
        '
        'coef26TextBox
        '
        Me.coef26TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Entete_noteBindingSource, "c26", True))
        Me.coef26TextBox.Enabled = False
        Me.coef26TextBox.Location = New System.Drawing.Point(444, 374)
        Me.coef26TextBox.Name = "coef26TextBox"
        Me.coef26TextBox.Size = New System.Drawing.Size(0, 20)
        Me.coef26TextBox.TabIndex = 85
        Me.coef26TextBox.TabStop = False
        '
        'coef27TextBox
        '
        Me.coef27TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Entete_noteBindingSource, "c27", True))
        Me.coef27TextBox.Enabled = False
        Me.coef27TextBox.Location = New System.Drawing.Point(444, 397)
        Me.coef27TextBox.Name = "coef27TextBox"
        Me.coef27TextBox.Size = New System.Drawing.Size(0, 20)
        Me.coef27TextBox.TabIndex = 86
        Me.coef27TextBox.TabStop = False
        '
        'coef28TextBox
        '
        Me.coef28TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Entete_noteBindingSource, "c28", True))
        Me.coef28TextBox.Enabled = False
        Me.coef28TextBox.Location = New System.Drawing.Point(444, 422)
        Me.coef28TextBox.Name = "coef28TextBox"
        Me.coef28TextBox.Size = New System.Drawing.Size(0, 20)
        Me.coef28TextBox.TabIndex = 87
        Me.coef28TextBox.TabStop = False
        '
        'coef29TextBox
        '
        Me.coef29TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Entete_noteBindingSource, "c29", True))
        Me.coef29TextBox.Enabled = False
        Me.coef29TextBox.Location = New System.Drawing.Point(444, 446)
        Me.coef29TextBox.Name = "coef29TextBox"
        Me.coef29TextBox.Size = New System.Drawing.Size(0, 20)
        Me.coef29TextBox.TabIndex = 88
        Me.coef29TextBox.TabStop = False
        '
        'coef30TextBox
        '
        Me.coef30TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Entete_noteBindingSource, "c30", True))
        Me.coef30TextBox.Enabled = False
        Me.coef30TextBox.Location = New System.Drawing.Point(444, 472)
        Me.coef30TextBox.Name = "coef30TextBox"
        Me.coef30TextBox.Size = New System.Drawing.Size(0, 20)
        Me.coef30TextBox.TabIndex = 89
        Me.coef30TextBox.TabStop = False
        '
        'Panel_notes_ecrites
        '
        Me.Panel_notes_ecrites.Controls.Add(Me.Panel1)
        Me.Panel_notes_ecrites.Controls.Add(Me.filtre_Panel)
        Me.Panel_notes_ecrites.Controls.Add(Me.ecrit_Panel)
        Me.Panel_notes_ecrites.Location = New System.Drawing.Point(539, 2)
        Me.Panel_notes_ecrites.Name = "Panel_notes_ecrites"
        Me.Panel_notes_ecrites.Size = New System.Drawing.Size(268, 557)
        Me.Panel_notes_ecrites.TabIndex = 0
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel1.Controls.Add(Me.choix_option)
        Me.Panel1.Controls.Add(Me.moy_txt)
        Me.Panel1.Controls.Add(Me.moy_fondLabel)
        Me.Panel1.Controls.Add(Me.Total1TextBox)
        Me.Panel1.Controls.Add(Me.Label_oral)
        Me.Panel1.Controls.Add(Me.Total2TextBox)
        Me.Panel1.Controls.Add(Me.oralTextBox)
        Me.Panel1.Controls.Add(Me.Label_ecrit)
        Me.Panel1.Controls.Add(Me.Label_total)
        Me.Panel1.Location = New System.Drawing.Point(0, 509)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(268, 50)
        Me.Panel1.TabIndex = 3
        '
        'moy_txt
        '
        Me.moy_txt.BackColor = System.Drawing.Color.Black
        Me.moy_txt.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CandidatBindingSource, "moy", True))
        Me.moy_txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.moy_txt.ForeColor = System.Drawing.Color.White
        Me.moy_txt.Location = New System.Drawing.Point(223, 30)
        Me.moy_txt.Name = "moy_txt"
        Me.moy_txt.Size = New System.Drawing.Size(41, 13)
        Me.moy_txt.TabIndex = 146
        Me.moy_txt.Text = "0"
        Me.moy_txt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'moy_fondLabel
        '
        Me.moy_fondLabel.BackColor = System.Drawing.Color.Black
        Me.moy_fondLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.moy_fondLabel.ForeColor = System.Drawing.Color.White
        Me.moy_fondLabel.Location = New System.Drawing.Point(221, 0)
        Me.moy_fondLabel.Name = "moy_fondLabel"
        Me.moy_fondLabel.Size = New System.Drawing.Size(45, 48)
        Me.moy_fondLabel.TabIndex = 148
        Me.moy_fondLabel.Text = "MOY."
        Me.moy_fondLabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'filtre_Panel
        '
        Me.filtre_Panel.Controls.Add(Me.nom_jury)
        Me.filtre_Panel.Controls.Add(Me.resulsts_Label)
        Me.filtre_Panel.Controls.Add(Me.eps_Label)
        Me.filtre_Panel.Controls.Add(Me.etat_Label)
        Me.filtre_Panel.Controls.Add(Me.Label_ncorrection)
        Me.filtre_Panel.Controls.Add(Label4)
        Me.filtre_Panel.Controls.Add(Me.debut)
        Me.filtre_Panel.Controls.Add(Me.mon_iden)
        Me.filtre_Panel.Controls.Add(Me.ComboBox_iden)
        Me.filtre_Panel.Controls.Add(Me.fin)
        Me.filtre_Panel.Controls.Add(Label5)
        Me.filtre_Panel.Controls.Add(Me.Label7)
        Me.filtre_Panel.Controls.Add(Me.Label8)
        Me.filtre_Panel.Controls.Add(Me.Label12)
        Me.filtre_Panel.Controls.Add(Me.Label13)
        Me.filtre_Panel.Location = New System.Drawing.Point(0, -1)
        Me.filtre_Panel.Name = "filtre_Panel"
        Me.filtre_Panel.Size = New System.Drawing.Size(270, 88)
        Me.filtre_Panel.TabIndex = 4
        '
        'nom_jury
        '
        Me.nom_jury.Enabled = False
        Me.nom_jury.Location = New System.Drawing.Point(92, 53)
        Me.nom_jury.Name = "nom_jury"
        Me.nom_jury.Size = New System.Drawing.Size(0, 20)
        Me.nom_jury.TabIndex = 213
        Me.nom_jury.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'resulsts_Label
        '
        Me.resulsts_Label.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CandidatBindingSource, "resultat", True))
        Me.resulsts_Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.resulsts_Label.ForeColor = System.Drawing.Color.Red
        Me.resulsts_Label.Location = New System.Drawing.Point(2, 72)
        Me.resulsts_Label.Name = "resulsts_Label"
        Me.resulsts_Label.Size = New System.Drawing.Size(22, 13)
        Me.resulsts_Label.TabIndex = 209
        Me.resulsts_Label.Text = "Résultat"
        '
        'eps_Label
        '
        Me.eps_Label.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CandidatBindingSource, "eps", True))
        Me.eps_Label.Location = New System.Drawing.Point(213, 72)
        Me.eps_Label.Name = "eps_Label"
        Me.eps_Label.Size = New System.Drawing.Size(56, 13)
        Me.eps_Label.TabIndex = 208
        Me.eps_Label.Text = "eps"
        Me.eps_Label.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Red
        Me.Label7.Location = New System.Drawing.Point(28, 6)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(55, 10)
        Me.Label7.TabIndex = 210
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Red
        Me.Label8.Location = New System.Drawing.Point(108, 6)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(55, 10)
        Me.Label8.TabIndex = 211
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label12.Location = New System.Drawing.Point(30, 11)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(56, 9)
        Me.Label12.TabIndex = 214
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label13.Location = New System.Drawing.Point(108, 11)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(56, 9)
        Me.Label13.TabIndex = 215
        '
        'Detail_notesTableAdapter
        '
        Me.Detail_notesTableAdapter.ClearBeforeFill = True
        '
        'id_Label
        '
        Me.id_Label.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CandidatBindingSource, "N_ordre", True))
        Me.id_Label.Location = New System.Drawing.Point(329, 200)
        Me.id_Label.Name = "id_Label"
        Me.id_Label.Size = New System.Drawing.Size(0, 22)
        Me.id_Label.TabIndex = 124
        Me.id_Label.Text = "id"
        '
        'n_etablissement_Label
        '
        Me.n_etablissement_Label.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CandidatBindingSource, "N_etablissement", True))
        Me.n_etablissement_Label.Location = New System.Drawing.Point(221, 220)
        Me.n_etablissement_Label.Name = "n_etablissement_Label"
        Me.n_etablissement_Label.Size = New System.Drawing.Size(0, 20)
        Me.n_etablissement_Label.TabIndex = 125
        Me.n_etablissement_Label.Text = "N_etablissement"
        '
        'd_activiteLabel
        '
        Me.d_activiteLabel.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Detail_notesBindingSource, "activite", True))
        Me.d_activiteLabel.Location = New System.Drawing.Point(403, 161)
        Me.d_activiteLabel.Name = "d_activiteLabel"
        Me.d_activiteLabel.Size = New System.Drawing.Size(0, 22)
        Me.d_activiteLabel.TabIndex = 143
        Me.d_activiteLabel.Text = "activite"
        '
        'd_idLabel
        '
        Me.d_idLabel.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Detail_notesBindingSource, "id", True))
        Me.d_idLabel.Location = New System.Drawing.Point(404, 140)
        Me.d_idLabel.Name = "d_idLabel"
        Me.d_idLabel.Size = New System.Drawing.Size(0, 22)
        Me.d_idLabel.TabIndex = 144
        Me.d_idLabel.Text = "id"
        '
        'd_n_etablissementLabel
        '
        Me.d_n_etablissementLabel.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Detail_notesBindingSource, "n_etablissement", True))
        Me.d_n_etablissementLabel.Location = New System.Drawing.Point(326, 179)
        Me.d_n_etablissementLabel.Name = "d_n_etablissementLabel"
        Me.d_n_etablissementLabel.Size = New System.Drawing.Size(0, 20)
        Me.d_n_etablissementLabel.TabIndex = 145
        Me.d_n_etablissementLabel.Text = "n_etablissement"
        '
        'total_pointLabel
        '
        Me.total_pointLabel.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ListeexamenBindingSource, "total_points", True))
        Me.total_pointLabel.Location = New System.Drawing.Point(189, 163)
        Me.total_pointLabel.Name = "total_pointLabel"
        Me.total_pointLabel.Size = New System.Drawing.Size(0, 13)
        Me.total_pointLabel.TabIndex = 147
        Me.total_pointLabel.Text = "total_point"
        '
        'ListeexamenBindingSource
        '
        Me.ListeexamenBindingSource.DataMember = "liste_examen"
        Me.ListeexamenBindingSource.DataSource = Me.ModelDataSet
        '
        'Liste_examenTableAdapter
        '
        Me.Liste_examenTableAdapter.ClearBeforeFill = True
        '
        'bilan_Label
        '
        Me.bilan_Label.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ListeexamenBindingSource, "bilan", True))
        Me.bilan_Label.Location = New System.Drawing.Point(189, 194)
        Me.bilan_Label.Name = "bilan_Label"
        Me.bilan_Label.Size = New System.Drawing.Size(0, 13)
        Me.bilan_Label.TabIndex = 149
        Me.bilan_Label.Text = "bilan"
        '
        'bilan_Panel
        '
        Me.bilan_Panel.BackColor = System.Drawing.Color.White
        Me.bilan_Panel.Controls.Add(Me.Label2)
        Me.bilan_Panel.Controls.Add(Me.moy_etape_Label)
        Me.bilan_Panel.Location = New System.Drawing.Point(334, 284)
        Me.bilan_Panel.Name = "bilan_Panel"
        Me.bilan_Panel.Size = New System.Drawing.Size(0, 19)
        Me.bilan_Panel.TabIndex = 165
        Me.bilan_Panel.Visible = False
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(2, 3)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(68, 13)
        Me.Label2.TabIndex = 164
        Me.Label2.Text = "MOY BILAN:"
        '
        'moy_etape_Label
        '
        Me.moy_etape_Label.BackColor = System.Drawing.Color.Transparent
        Me.moy_etape_Label.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CandidatBindingSource, "moy_etape", True))
        Me.moy_etape_Label.Enabled = False
        Me.moy_etape_Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.moy_etape_Label.ForeColor = System.Drawing.Color.Black
        Me.moy_etape_Label.Location = New System.Drawing.Point(78, 3)
        Me.moy_etape_Label.Name = "moy_etape_Label"
        Me.moy_etape_Label.Size = New System.Drawing.Size(62, 13)
        Me.moy_etape_Label.TabIndex = 163
        Me.moy_etape_Label.Text = "0"
        Me.moy_etape_Label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'total_6emeLabel
        '
        Me.total_6emeLabel.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CandidatBindingSource, "total_6eme", True))
        Me.total_6emeLabel.Location = New System.Drawing.Point(290, 253)
        Me.total_6emeLabel.Name = "total_6emeLabel"
        Me.total_6emeLabel.Size = New System.Drawing.Size(0, 23)
        Me.total_6emeLabel.TabIndex = 166
        Me.total_6emeLabel.Text = "total 6eme"
        '
        'date_modification_Label
        '
        Me.date_modification_Label.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CandidatBindingSource, "date_modification", True))
        Me.date_modification_Label.Location = New System.Drawing.Point(359, 309)
        Me.date_modification_Label.Name = "date_modification_Label"
        Me.date_modification_Label.Size = New System.Drawing.Size(0, 20)
        Me.date_modification_Label.TabIndex = 169
        Me.date_modification_Label.Text = "date_modification"
        '
        'etat_modifie_Label
        '
        Me.etat_modifie_Label.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CandidatBindingSource, "etat_modifie", True))
        Me.etat_modifie_Label.Location = New System.Drawing.Point(359, 287)
        Me.etat_modifie_Label.Name = "etat_modifie_Label"
        Me.etat_modifie_Label.Size = New System.Drawing.Size(0, 20)
        Me.etat_modifie_Label.TabIndex = 168
        Me.etat_modifie_Label.Text = "etat_modifie"
        '
        'etat_initial_Label
        '
        Me.etat_initial_Label.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CandidatBindingSource, "etat_inistial", True))
        Me.etat_initial_Label.Location = New System.Drawing.Point(359, 264)
        Me.etat_initial_Label.Name = "etat_initial_Label"
        Me.etat_initial_Label.Size = New System.Drawing.Size(0, 20)
        Me.etat_initial_Label.TabIndex = 167
        Me.etat_initial_Label.Text = "etat_initial"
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
        'borne_Panel
        '
        Me.borne_Panel.Controls.Add(Me.bnt_bornes)
        Me.borne_Panel.Controls.Add(Me.fermer_borne)
        Me.borne_Panel.Controls.Add(Me.b2)
        Me.borne_Panel.Controls.Add(Me.b1)
        Me.borne_Panel.Controls.Add(Me.Label6)
        Me.borne_Panel.Controls.Add(Me.choix)
        Me.borne_Panel.Location = New System.Drawing.Point(539, 0)
        Me.borne_Panel.Name = "borne_Panel"
        Me.borne_Panel.Size = New System.Drawing.Size(268, 91)
        Me.borne_Panel.TabIndex = 170
        Me.borne_Panel.Visible = False
        '
        'bnt_bornes
        '
        Me.bnt_bornes.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bnt_bornes.Image = My.Resources.Resources.transfert
        Me.bnt_bornes.Location = New System.Drawing.Point(120, 60)
        Me.bnt_bornes.Name = "bnt_bornes"
        Me.bnt_bornes.Size = New System.Drawing.Size(20, 20)
        Me.bnt_bornes.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.bnt_bornes.TabIndex = 126
        Me.bnt_bornes.TabStop = False
        '
        'fermer_borne
        '
        Me.fermer_borne.Cursor = System.Windows.Forms.Cursors.Hand
        Me.fermer_borne.Image = My.Resources.Resources.fermer
        Me.fermer_borne.Location = New System.Drawing.Point(251, 0)
        Me.fermer_borne.Name = "fermer_borne"
        Me.fermer_borne.Size = New System.Drawing.Size(17, 17)
        Me.fermer_borne.TabIndex = 125
        Me.fermer_borne.TabStop = False
        '
        'b2
        '
        Me.b2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.b2.Enabled = False
        Me.b2.Location = New System.Drawing.Point(68, 59)
        Me.b2.Multiline = True
        Me.b2.Name = "b2"
        Me.b2.Size = New System.Drawing.Size(49, 21)
        Me.b2.TabIndex = 3
        Me.b2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'b1
        '
        Me.b1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.b1.Location = New System.Drawing.Point(68, 33)
        Me.b1.Name = "b1"
        Me.b1.Size = New System.Drawing.Size(49, 20)
        Me.b1.TabIndex = 2
        Me.b1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(23, 9)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(39, 13)
        Me.Label6.TabIndex = 1
        Me.Label6.Text = "Points:"
        '
        'choix
        '
        Me.choix.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.choix.FormattingEnabled = True
        Me.choix.Items.AddRange(New Object() {"supérieur ou égal", "entre"})
        Me.choix.Location = New System.Drawing.Point(68, 4)
        Me.choix.Name = "choix"
        Me.choix.Size = New System.Drawing.Size(148, 21)
        Me.choix.TabIndex = 0
        '
        'OleDbCommand1
        '
        Me.OleDbCommand1.Connection = Me.OleDbConnection1
        '
        'F_ecrits
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(809, 586)
        Me.ContextMenuStrip = ContextMenuStrip1
        Me.Controls.Add(Me.borne_Panel)
        Me.Controls.Add(Me.curriculum_Panel)
        Me.Controls.Add(Me.date_modification_Label)
        Me.Controls.Add(Me.etat_modifie_Label)
        Me.Controls.Add(Me.etat_initial_Label)
        Me.Controls.Add(Me.total_6emeLabel)
        Me.Controls.Add(Me.bilan_Panel)
        Me.Controls.Add(Me.bilan_Label)
        Me.Controls.Add(Me.total_pointLabel)
        Me.Controls.Add(Me.d_n_etablissementLabel)
        Me.Controls.Add(Me.d_activiteLabel)
        Me.Controls.Add(Me.d_idLabel)
        Me.Controls.Add(Me.n_etablissement_Label)
        Me.Controls.Add(Me.id_Label)
        Me.Controls.Add(Me.Panel_notes_ecrites)
        Me.Controls.Add(Me.coef18TextBox)
        Me.Controls.Add(Me.coef30TextBox)
        Me.Controls.Add(Me.coef29TextBox)
        Me.Controls.Add(Me.coef28TextBox)
        Me.Controls.Add(Me.coef27TextBox)
        Me.Controls.Add(Me.coef26TextBox)
        Me.Controls.Add(Me.coef25TextBox)
        Me.Controls.Add(Me.coef24TextBox)
        Me.Controls.Add(Me.coef23TextBox)
        Me.Controls.Add(Me.coef22TextBox)
        Me.Controls.Add(Me.coef21TextBox)
        Me.Controls.Add(Me.coef20TextBox)
        Me.Controls.Add(Me.coef19TextBox)
        Me.Controls.Add(Me.coef17TextBox)
        Me.Controls.Add(Me.coef16TextBox)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.oral_BindingNavigator)
        Me.Controls.Add(Me._2n15TextBox)
        Me.Controls.Add(Me._2n14TextBox)
        Me.Controls.Add(Me._2n13TextBox)
        Me.Controls.Add(Me._2n12TextBox)
        Me.Controls.Add(Me._2n11TextBox)
        Me.Controls.Add(Me._2n10TextBox)
        Me.Controls.Add(Me._2n9TextBox)
        Me.Controls.Add(Me._2n8TextBox)
        Me.Controls.Add(Me._2n7TextBox)
        Me.Controls.Add(Me._2n6TextBox)
        Me.Controls.Add(Me._2n5TextBox)
        Me.Controls.Add(Me._2n4TextBox)
        Me.Controls.Add(Me._2n3TextBox)
        Me.Controls.Add(Me._2n2TextBox)
        Me.Controls.Add(Me._2n1TextBox)
        Me.Controls.Add(Me.LoginTextBox)
        Me.Controls.Add(Me.Date_heureTextBox)
        Me.Controls.Add(Me.CandidatDataGridView)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "F_ecrits"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "NOTES ECRITES"
        Me.TopMost = True
        ContextMenuStrip1.ResumeLayout(False)
        CType(Me.ModelDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CandidatBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CandidatDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.oral_BindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.oral_BindingNavigator.ResumeLayout(False)
        Me.oral_BindingNavigator.PerformLayout()
        CType(Me.JuryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Entete_noteBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RidenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ecrit_Panel.ResumeLayout(False)
        Me.ecrit_Panel.PerformLayout()
        Me.curriculum_Panel.ResumeLayout(False)
        Me.curriculum_Panel.PerformLayout()
        CType(Me.Detail_notesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fermer_curriculum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AutreBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_notes_ecrites.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.filtre_Panel.ResumeLayout(False)
        Me.filtre_Panel.PerformLayout()
        CType(Me.ListeexamenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.bilan_Panel.ResumeLayout(False)
        CType(Me.LogutilisateurBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.borne_Panel.ResumeLayout(False)
        Me.borne_Panel.PerformLayout()
        CType(Me.bnt_bornes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fermer_borne, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
