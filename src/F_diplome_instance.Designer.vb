<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class F_diplome_instance
    Inherits System.Windows.Forms.Form

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim N_inscritLabel As System.Windows.Forms.Label
        Dim JuryLabel As System.Windows.Forms.Label
        Dim EoLabel As System.Windows.Forms.Label
        Dim SexeLabel As System.Windows.Forms.Label
        Dim LocaliteLabel As System.Windows.Forms.Label
        Dim N_etablissementLabel As System.Windows.Forms.Label
        Dim LieuLabel As System.Windows.Forms.Label
        Dim NeLabel As System.Windows.Forms.Label
        Dim PrenomLabel As System.Windows.Forms.Label
        Dim NomLabel As System.Windows.Forms.Label
        Dim CentreLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(F_diplome_instance))
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.ImpressionsBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.ImpressionsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ModelDataSet = New Zalsatec.Net.modelDataSet()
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
        Me.choix_combo = New System.Windows.Forms.ToolStripComboBox()
        Me.bnt_imprimer = New System.Windows.Forms.ToolStripButton()
        Me.charger = New System.Windows.Forms.ToolStripButton()
        Me.ImpressionsDataGridView = New System.Windows.Forms.DataGridView()
        Me.UtilisateurBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.etat_Label = New System.Windows.Forms.Label()
        Me.Label_decideur = New System.Windows.Forms.Label()
        Me.Label_date_validation = New System.Windows.Forms.Label()
        Me.objet_Label = New System.Windows.Forms.Label()
        Me.decideur_Label = New System.Windows.Forms.Label()
        Me.impression_ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.examen_encours_Label = New System.Windows.Forms.Label()
        Me.anneeLabel = New System.Windows.Forms.Label()
        Me.id_candidatLabel = New System.Windows.Forms.Label()
        Me.type_etatLabel = New System.Windows.Forms.Label()
        Me.ImpressionsTableAdapter = New Zalsatec.Net.modelDataSetTableAdapters.impressionsTableAdapter()
        Me.MessagesTableAdapter = New Zalsatec.Net.modelDataSetTableAdapters.messagesTableAdapter()
        Me.UtilisateurTableAdapter = New Zalsatec.Net.modelDataSetTableAdapters.utilisateurTableAdapter()
        Me.n_dossier_Label = New System.Windows.Forms.Label()
        Me.instance_ContextMenuStrip = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.CopierToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Log_utilisateurTableAdapter = New Zalsatec.Net.modelDataSetTableAdapters.log_utilisateurTableAdapter()
        Me.Label_mon_etat = New System.Windows.Forms.Label()
        Me.MessagesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LogutilisateurBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Panel_afficher = New System.Windows.Forms.Panel()
        Me.code_Label = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.CentreBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.fermer_impression = New System.Windows.Forms.PictureBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.ResultatBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.N_inscritTextBox = New System.Windows.Forms.TextBox()
        Me.JuryTextBox = New System.Windows.Forms.TextBox()
        Me.EoTextBox = New System.Windows.Forms.TextBox()
        Me.SexeTextBox = New System.Windows.Forms.TextBox()
        Me.NomTextBox = New System.Windows.Forms.TextBox()
        Me.PrenomTextBox = New System.Windows.Forms.TextBox()
        Me.LocaliteTextBox = New System.Windows.Forms.TextBox()
        Me.NeTextBox = New System.Windows.Forms.TextBox()
        Me.LieuTextBox = New System.Windows.Forms.TextBox()
        Me.x_centre = New System.Windows.Forms.TextBox()
        Me.x_candidat = New System.Windows.Forms.Label()
        Me.id_utilisateur = New System.Windows.Forms.ComboBox()
        Me.ResultatTableAdapter = New Zalsatec.Net.modelDataSetTableAdapters.resultatTableAdapter()
        Me.CentreTableAdapter = New Zalsatec.Net.modelDataSetTableAdapters.centreTableAdapter()
        Me.x_dossier = New System.Windows.Forms.Label()
        Me.x_examen = New System.Windows.Forms.Label()
        Me.x_annee = New System.Windows.Forms.Label()
        Me.x_rechercher = New System.Windows.Forms.TextBox()
        Me.col_n_dossier = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.decideur = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.date_validation = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.col_etat = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.examen = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.annee = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.id_contact = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.Col_enr = New System.Windows.Forms.DataGridViewImageColumn()
        Me.Column1 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.bnt_afficher = New System.Windows.Forms.DataGridViewImageColumn()
        N_inscritLabel = New System.Windows.Forms.Label()
        JuryLabel = New System.Windows.Forms.Label()
        EoLabel = New System.Windows.Forms.Label()
        SexeLabel = New System.Windows.Forms.Label()
        LocaliteLabel = New System.Windows.Forms.Label()
        N_etablissementLabel = New System.Windows.Forms.Label()
        LieuLabel = New System.Windows.Forms.Label()
        NeLabel = New System.Windows.Forms.Label()
        PrenomLabel = New System.Windows.Forms.Label()
        NomLabel = New System.Windows.Forms.Label()
        CentreLabel = New System.Windows.Forms.Label()
        CType(Me.ImpressionsBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ImpressionsBindingNavigator.SuspendLayout()
        CType(Me.ImpressionsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ModelDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImpressionsDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UtilisateurBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.instance_ContextMenuStrip.SuspendLayout()
        CType(Me.MessagesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LogutilisateurBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_afficher.SuspendLayout()
        CType(Me.CentreBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fermer_impression, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResultatBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'N_inscritLabel
        '
        N_inscritLabel.AutoSize = True
        N_inscritLabel.Location = New System.Drawing.Point(264, 59)
        N_inscritLabel.Name = "N_inscritLabel"
        N_inscritLabel.Size = New System.Drawing.Size(65, 13)
        N_inscritLabel.TabIndex = 0
        N_inscritLabel.Text = "N°INSCRIT:"
        '
        'JuryLabel
        '
        JuryLabel.AutoSize = True
        JuryLabel.Location = New System.Drawing.Point(291, 78)
        JuryLabel.Name = "JuryLabel"
        JuryLabel.Size = New System.Drawing.Size(38, 13)
        JuryLabel.TabIndex = 4
        JuryLabel.Text = "JURY:"
        '
        'EoLabel
        '
        EoLabel.AutoSize = True
        EoLabel.Location = New System.Drawing.Point(89, 331)
        EoLabel.Name = "EoLabel"
        EoLabel.Size = New System.Drawing.Size(41, 13)
        EoLabel.TabIndex = 18
        EoLabel.Text = "Option:"
        '
        'SexeLabel
        '
        SexeLabel.AutoSize = True
        SexeLabel.Location = New System.Drawing.Point(96, 283)
        SexeLabel.Name = "SexeLabel"
        SexeLabel.Size = New System.Drawing.Size(34, 13)
        SexeLabel.TabIndex = 36
        SexeLabel.Text = "Sexe:"
        '
        'LocaliteLabel
        '
        LocaliteLabel.AutoSize = True
        LocaliteLabel.Location = New System.Drawing.Point(83, 307)
        LocaliteLabel.Name = "LocaliteLabel"
        LocaliteLabel.Size = New System.Drawing.Size(47, 13)
        LocaliteLabel.TabIndex = 34
        LocaliteLabel.Text = "Localité:"
        '
        'N_etablissementLabel
        '
        N_etablissementLabel.AutoSize = True
        N_etablissementLabel.Location = New System.Drawing.Point(55, 163)
        N_etablissementLabel.Name = "N_etablissementLabel"
        N_etablissementLabel.Size = New System.Drawing.Size(75, 13)
        N_etablissementLabel.TabIndex = 32
        N_etablissementLabel.Text = "Etablissement:"
        '
        'LieuLabel
        '
        LieuLabel.AutoSize = True
        LieuLabel.Location = New System.Drawing.Point(114, 259)
        LieuLabel.Name = "LieuLabel"
        LieuLabel.Size = New System.Drawing.Size(16, 13)
        LieuLabel.TabIndex = 30
        LieuLabel.Text = "à:"
        '
        'NeLabel
        '
        NeLabel.AutoSize = True
        NeLabel.Location = New System.Drawing.Point(83, 235)
        NeLabel.Name = "NeLabel"
        NeLabel.Size = New System.Drawing.Size(47, 13)
        NeLabel.TabIndex = 28
        NeLabel.Text = "Né(e) le:"
        '
        'PrenomLabel
        '
        PrenomLabel.AutoSize = True
        PrenomLabel.Location = New System.Drawing.Point(73, 187)
        PrenomLabel.Name = "PrenomLabel"
        PrenomLabel.Size = New System.Drawing.Size(57, 13)
        PrenomLabel.TabIndex = 26
        PrenomLabel.Text = "Prénom(s):"
        '
        'NomLabel
        '
        NomLabel.AutoSize = True
        NomLabel.Location = New System.Drawing.Point(100, 211)
        NomLabel.Name = "NomLabel"
        NomLabel.Size = New System.Drawing.Size(30, 13)
        NomLabel.TabIndex = 24
        NomLabel.Text = "Non:"
        '
        'CentreLabel
        '
        CentreLabel.AutoSize = True
        CentreLabel.Location = New System.Drawing.Point(89, 139)
        CentreLabel.Name = "CentreLabel"
        CentreLabel.Size = New System.Drawing.Size(41, 13)
        CentreLabel.TabIndex = 22
        CentreLabel.Text = "Centre:"
        '
        'ImpressionsBindingNavigator
        '
        Me.ImpressionsBindingNavigator.AddNewItem = Nothing
        Me.ImpressionsBindingNavigator.BindingSource = Me.ImpressionsBindingSource
        Me.ImpressionsBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.ImpressionsBindingNavigator.DeleteItem = Nothing
        Me.ImpressionsBindingNavigator.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ImpressionsBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.ToolStripLabel1, Me.choix_combo, Me.bnt_imprimer, Me.charger})
        Me.ImpressionsBindingNavigator.Location = New System.Drawing.Point(0, 561)
        Me.ImpressionsBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.ImpressionsBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.ImpressionsBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.ImpressionsBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.ImpressionsBindingNavigator.Name = "ImpressionsBindingNavigator"
        Me.ImpressionsBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.ImpressionsBindingNavigator.Size = New System.Drawing.Size(603, 25)
        Me.ImpressionsBindingNavigator.TabIndex = 0
        Me.ImpressionsBindingNavigator.Text = "BindingNavigator1"
        '
        'ImpressionsBindingSource
        '
        Me.ImpressionsBindingSource.DataMember = "impressions"
        Me.ImpressionsBindingSource.DataSource = Me.ModelDataSet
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
        '
        'choix_combo
        '
        Me.choix_combo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.choix_combo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.choix_combo.Items.AddRange(New Object() {"INSTANCES", "HISTORIQUE", "VALIDES"})
        Me.choix_combo.Name = "choix_combo"
        Me.choix_combo.Size = New System.Drawing.Size(90, 25)
        '
        'bnt_imprimer
        '
        Me.bnt_imprimer.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.bnt_imprimer.Enabled = False
        Me.bnt_imprimer.Image = My.Resources.Resources.imprimer
        Me.bnt_imprimer.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.bnt_imprimer.Name = "bnt_imprimer"
        Me.bnt_imprimer.Size = New System.Drawing.Size(23, 22)
        Me.bnt_imprimer.Text = "Imprimer"
        '
        'charger
        '
        Me.charger.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.charger.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.charger.Image = My.Resources.Resources.transfert
        Me.charger.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.charger.Name = "charger"
        Me.charger.Size = New System.Drawing.Size(23, 22)
        Me.charger.Text = "Afficher"
        '
        'ImpressionsDataGridView
        '
        Me.ImpressionsDataGridView.AllowUserToAddRows = False
        Me.ImpressionsDataGridView.AllowUserToDeleteRows = False
        Me.ImpressionsDataGridView.AutoGenerateColumns = False
        Me.ImpressionsDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.ImpressionsDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ImpressionsDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.ImpressionsDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ImpressionsDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.col_n_dossier, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn5, Me.decideur, Me.date_validation, Me.col_etat, Me.examen, Me.annee, Me.id_contact, Me.Col_enr, Me.Column1, Me.bnt_afficher})
        Me.ImpressionsDataGridView.DataSource = Me.ImpressionsBindingSource
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ImpressionsDataGridView.DefaultCellStyle = DataGridViewCellStyle5
        Me.ImpressionsDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.ImpressionsDataGridView.Name = "ImpressionsDataGridView"
        Me.ImpressionsDataGridView.ReadOnly = True
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ImpressionsDataGridView.RowHeadersDefaultCellStyle = DataGridViewCellStyle6
        Me.ImpressionsDataGridView.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.ImpressionsDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.ImpressionsDataGridView.Size = New System.Drawing.Size(603, 541)
        Me.ImpressionsDataGridView.TabIndex = 1
        '
        'UtilisateurBindingSource
        '
        Me.UtilisateurBindingSource.DataMember = "utilisateur"
        Me.UtilisateurBindingSource.DataSource = Me.ModelDataSet
        '
        'etat_Label
        '
        Me.etat_Label.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ImpressionsBindingSource, "etat", True))
        Me.etat_Label.Location = New System.Drawing.Point(226, 287)
        Me.etat_Label.Name = "etat_Label"
        Me.etat_Label.Size = New System.Drawing.Size(0, 13)
        Me.etat_Label.TabIndex = 2
        Me.etat_Label.Text = "Etat"
        Me.etat_Label.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_decideur
        '
        Me.Label_decideur.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ImpressionsBindingSource, "decideur", True))
        Me.Label_decideur.Location = New System.Drawing.Point(277, 287)
        Me.Label_decideur.Name = "Label_decideur"
        Me.Label_decideur.Size = New System.Drawing.Size(0, 13)
        Me.Label_decideur.TabIndex = 3
        Me.Label_decideur.Text = "Etat"
        Me.Label_decideur.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_date_validation
        '
        Me.Label_date_validation.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ImpressionsBindingSource, "date_validation", True))
        Me.Label_date_validation.Location = New System.Drawing.Point(328, 287)
        Me.Label_date_validation.Name = "Label_date_validation"
        Me.Label_date_validation.Size = New System.Drawing.Size(0, 13)
        Me.Label_date_validation.TabIndex = 4
        Me.Label_date_validation.Text = "Etat"
        Me.Label_date_validation.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'objet_Label
        '
        Me.objet_Label.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ImpressionsBindingSource, "objet", True))
        Me.objet_Label.Location = New System.Drawing.Point(374, 287)
        Me.objet_Label.Name = "objet_Label"
        Me.objet_Label.Size = New System.Drawing.Size(0, 13)
        Me.objet_Label.TabIndex = 6
        Me.objet_Label.Text = "Etat"
        Me.objet_Label.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'decideur_Label
        '
        Me.decideur_Label.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ImpressionsBindingSource, "decideur", True))
        Me.decideur_Label.Location = New System.Drawing.Point(469, 131)
        Me.decideur_Label.Name = "decideur_Label"
        Me.decideur_Label.Size = New System.Drawing.Size(0, 13)
        Me.decideur_Label.TabIndex = 9
        Me.decideur_Label.Text = "decideur"
        '
        'examen_encours_Label
        '
        Me.examen_encours_Label.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ImpressionsBindingSource, "examen", True))
        Me.examen_encours_Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.examen_encours_Label.ForeColor = System.Drawing.Color.Teal
        Me.examen_encours_Label.Location = New System.Drawing.Point(142, 421)
        Me.examen_encours_Label.Name = "examen_encours_Label"
        Me.examen_encours_Label.Size = New System.Drawing.Size(233, 20)
        Me.examen_encours_Label.TabIndex = 52
        Me.examen_encours_Label.Text = "examen"
        Me.examen_encours_Label.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'anneeLabel
        '
        Me.anneeLabel.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ImpressionsBindingSource, "annee", True))
        Me.anneeLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.anneeLabel.ForeColor = System.Drawing.Color.Teal
        Me.anneeLabel.Location = New System.Drawing.Point(142, 441)
        Me.anneeLabel.Name = "anneeLabel"
        Me.anneeLabel.Size = New System.Drawing.Size(233, 20)
        Me.anneeLabel.TabIndex = 13
        Me.anneeLabel.Text = "annee"
        Me.anneeLabel.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'id_candidatLabel
        '
        Me.id_candidatLabel.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ImpressionsBindingSource, "id_candidat", True))
        Me.id_candidatLabel.Location = New System.Drawing.Point(619, 95)
        Me.id_candidatLabel.Name = "id_candidatLabel"
        Me.id_candidatLabel.Size = New System.Drawing.Size(0, 20)
        Me.id_candidatLabel.TabIndex = 15
        Me.id_candidatLabel.Text = "id_candidat"
        '
        'type_etatLabel
        '
        Me.type_etatLabel.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ImpressionsBindingSource, "type_etat", True))
        Me.type_etatLabel.Location = New System.Drawing.Point(619, 131)
        Me.type_etatLabel.Name = "type_etatLabel"
        Me.type_etatLabel.Size = New System.Drawing.Size(0, 20)
        Me.type_etatLabel.TabIndex = 16
        Me.type_etatLabel.Text = "type etat"
        '
        'ImpressionsTableAdapter
        '
        Me.ImpressionsTableAdapter.ClearBeforeFill = True
        '
        'MessagesTableAdapter
        '
        Me.MessagesTableAdapter.ClearBeforeFill = True
        '
        'UtilisateurTableAdapter
        '
        Me.UtilisateurTableAdapter.ClearBeforeFill = True
        '
        'n_dossier_Label
        '
        Me.n_dossier_Label.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ImpressionsBindingSource, "n_dossier", True))
        Me.n_dossier_Label.Location = New System.Drawing.Point(480, 155)
        Me.n_dossier_Label.Name = "n_dossier_Label"
        Me.n_dossier_Label.Size = New System.Drawing.Size(0, 20)
        Me.n_dossier_Label.TabIndex = 54
        Me.n_dossier_Label.Text = "N°dossier"
        '
        'instance_ContextMenuStrip
        '
        Me.instance_ContextMenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CopierToolStripMenuItem})
        Me.instance_ContextMenuStrip.Name = "instance_ContextMenuStrip"
        Me.instance_ContextMenuStrip.Size = New System.Drawing.Size(116, 26)
        '
        'CopierToolStripMenuItem
        '
        Me.CopierToolStripMenuItem.Image = My.Resources.Resources.fichier
        Me.CopierToolStripMenuItem.Name = "CopierToolStripMenuItem"
        Me.CopierToolStripMenuItem.Size = New System.Drawing.Size(115, 22)
        Me.CopierToolStripMenuItem.Text = "Copier"
        '
        'Log_utilisateurTableAdapter
        '
        Me.Log_utilisateurTableAdapter.ClearBeforeFill = True
        '
        'Label_mon_etat
        '
        Me.Label_mon_etat.BackColor = System.Drawing.Color.Teal
        Me.Label_mon_etat.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ImpressionsBindingSource, "type_etat", True))
        Me.Label_mon_etat.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label_mon_etat.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_mon_etat.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label_mon_etat.Location = New System.Drawing.Point(385, 543)
        Me.Label_mon_etat.Name = "Label_mon_etat"
        Me.Label_mon_etat.Size = New System.Drawing.Size(102, 18)
        Me.Label_mon_etat.TabIndex = 55
        Me.Label_mon_etat.Text = "diplome"
        Me.Label_mon_etat.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'MessagesBindingSource
        '
        Me.MessagesBindingSource.DataMember = "messages"
        Me.MessagesBindingSource.DataSource = Me.ModelDataSet
        '
        'LogutilisateurBindingSource
        '
        Me.LogutilisateurBindingSource.DataMember = "log_utilisateur"
        Me.LogutilisateurBindingSource.DataSource = Me.ModelDataSet
        '
        'Panel_afficher
        '
        Me.Panel_afficher.Controls.Add(Me.code_Label)
        Me.Panel_afficher.Controls.Add(Me.TextBox1)
        Me.Panel_afficher.Controls.Add(Me.fermer_impression)
        Me.Panel_afficher.Controls.Add(Me.TextBox2)
        Me.Panel_afficher.Controls.Add(Me.N_inscritTextBox)
        Me.Panel_afficher.Controls.Add(EoLabel)
        Me.Panel_afficher.Controls.Add(Me.JuryTextBox)
        Me.Panel_afficher.Controls.Add(JuryLabel)
        Me.Panel_afficher.Controls.Add(Me.EoTextBox)
        Me.Panel_afficher.Controls.Add(N_inscritLabel)
        Me.Panel_afficher.Controls.Add(SexeLabel)
        Me.Panel_afficher.Controls.Add(CentreLabel)
        Me.Panel_afficher.Controls.Add(Me.SexeTextBox)
        Me.Panel_afficher.Controls.Add(Me.NomTextBox)
        Me.Panel_afficher.Controls.Add(Me.examen_encours_Label)
        Me.Panel_afficher.Controls.Add(NomLabel)
        Me.Panel_afficher.Controls.Add(Me.anneeLabel)
        Me.Panel_afficher.Controls.Add(Me.PrenomTextBox)
        Me.Panel_afficher.Controls.Add(LocaliteLabel)
        Me.Panel_afficher.Controls.Add(PrenomLabel)
        Me.Panel_afficher.Controls.Add(Me.LocaliteTextBox)
        Me.Panel_afficher.Controls.Add(Me.NeTextBox)
        Me.Panel_afficher.Controls.Add(N_etablissementLabel)
        Me.Panel_afficher.Controls.Add(NeLabel)
        Me.Panel_afficher.Controls.Add(LieuLabel)
        Me.Panel_afficher.Controls.Add(Me.LieuTextBox)
        Me.Panel_afficher.Location = New System.Drawing.Point(2, 1)
        Me.Panel_afficher.Name = "Panel_afficher"
        Me.Panel_afficher.Size = New System.Drawing.Size(427, 540)
        Me.Panel_afficher.TabIndex = 56
        Me.Panel_afficher.Visible = False
        '
        'code_Label
        '
        Me.code_Label.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ImpressionsBindingSource, "id_candidat", True))
        Me.code_Label.Font = New System.Drawing.Font("C39HrP24DlTt", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.code_Label.ForeColor = System.Drawing.Color.Teal
        Me.code_Label.Location = New System.Drawing.Point(142, 383)
        Me.code_Label.Name = "code_Label"
        Me.code_Label.Size = New System.Drawing.Size(238, 38)
        Me.code_Label.TabIndex = 47
        Me.code_Label.Text = "Label1"
        Me.code_Label.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.White
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CentreBindingSource, "c4", True))
        Me.TextBox1.Location = New System.Drawing.Point(136, 139)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(238, 13)
        Me.TextBox1.TabIndex = 44
        '
        'CentreBindingSource
        '
        Me.CentreBindingSource.DataMember = "centre"
        Me.CentreBindingSource.DataSource = Me.ModelDataSet
        '
        'fermer_impression
        '
        Me.fermer_impression.Cursor = System.Windows.Forms.Cursors.Hand
        Me.fermer_impression.Image = My.Resources.Resources.fermer
        Me.fermer_impression.Location = New System.Drawing.Point(407, 0)
        Me.fermer_impression.Name = "fermer_impression"
        Me.fermer_impression.Size = New System.Drawing.Size(20, 20)
        Me.fermer_impression.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.fermer_impression.TabIndex = 31
        Me.fermer_impression.TabStop = False
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.Color.White
        Me.TextBox2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ResultatBindingSource, "etablissement", True))
        Me.TextBox2.Location = New System.Drawing.Point(136, 163)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(179, 13)
        Me.TextBox2.TabIndex = 42
        '
        'ResultatBindingSource
        '
        Me.ResultatBindingSource.DataMember = "resultat"
        Me.ResultatBindingSource.DataSource = Me.ModelDataSet
        '
        'N_inscritTextBox
        '
        Me.N_inscritTextBox.BackColor = System.Drawing.Color.White
        Me.N_inscritTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.N_inscritTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ResultatBindingSource, "N_inscrit", True))
        Me.N_inscritTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.N_inscritTextBox.ForeColor = System.Drawing.Color.Red
        Me.N_inscritTextBox.Location = New System.Drawing.Point(332, 58)
        Me.N_inscritTextBox.Name = "N_inscritTextBox"
        Me.N_inscritTextBox.Size = New System.Drawing.Size(45, 13)
        Me.N_inscritTextBox.TabIndex = 1
        '
        'JuryTextBox
        '
        Me.JuryTextBox.BackColor = System.Drawing.Color.White
        Me.JuryTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.JuryTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ResultatBindingSource, "jury", True))
        Me.JuryTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JuryTextBox.ForeColor = System.Drawing.Color.Red
        Me.JuryTextBox.Location = New System.Drawing.Point(332, 77)
        Me.JuryTextBox.Name = "JuryTextBox"
        Me.JuryTextBox.Size = New System.Drawing.Size(45, 13)
        Me.JuryTextBox.TabIndex = 5
        '
        'EoTextBox
        '
        Me.EoTextBox.BackColor = System.Drawing.Color.White
        Me.EoTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.EoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ResultatBindingSource, "Eo", True))
        Me.EoTextBox.Location = New System.Drawing.Point(136, 331)
        Me.EoTextBox.Name = "EoTextBox"
        Me.EoTextBox.Size = New System.Drawing.Size(85, 13)
        Me.EoTextBox.TabIndex = 19
        '
        'SexeTextBox
        '
        Me.SexeTextBox.BackColor = System.Drawing.Color.White
        Me.SexeTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.SexeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ResultatBindingSource, "sexe", True))
        Me.SexeTextBox.Location = New System.Drawing.Point(136, 283)
        Me.SexeTextBox.Name = "SexeTextBox"
        Me.SexeTextBox.Size = New System.Drawing.Size(40, 13)
        Me.SexeTextBox.TabIndex = 37
        '
        'NomTextBox
        '
        Me.NomTextBox.BackColor = System.Drawing.Color.White
        Me.NomTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.NomTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ResultatBindingSource, "nom", True))
        Me.NomTextBox.Location = New System.Drawing.Point(136, 211)
        Me.NomTextBox.Name = "NomTextBox"
        Me.NomTextBox.Size = New System.Drawing.Size(100, 13)
        Me.NomTextBox.TabIndex = 25
        '
        'PrenomTextBox
        '
        Me.PrenomTextBox.BackColor = System.Drawing.Color.White
        Me.PrenomTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.PrenomTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ResultatBindingSource, "prenom", True))
        Me.PrenomTextBox.Location = New System.Drawing.Point(136, 187)
        Me.PrenomTextBox.Name = "PrenomTextBox"
        Me.PrenomTextBox.Size = New System.Drawing.Size(179, 13)
        Me.PrenomTextBox.TabIndex = 27
        '
        'LocaliteTextBox
        '
        Me.LocaliteTextBox.BackColor = System.Drawing.Color.White
        Me.LocaliteTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.LocaliteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ResultatBindingSource, "localite", True))
        Me.LocaliteTextBox.Location = New System.Drawing.Point(136, 307)
        Me.LocaliteTextBox.Name = "LocaliteTextBox"
        Me.LocaliteTextBox.Size = New System.Drawing.Size(85, 13)
        Me.LocaliteTextBox.TabIndex = 35
        '
        'NeTextBox
        '
        Me.NeTextBox.BackColor = System.Drawing.Color.White
        Me.NeTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.NeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ResultatBindingSource, "ne", True))
        Me.NeTextBox.Location = New System.Drawing.Point(136, 235)
        Me.NeTextBox.Name = "NeTextBox"
        Me.NeTextBox.Size = New System.Drawing.Size(100, 13)
        Me.NeTextBox.TabIndex = 29
        '
        'LieuTextBox
        '
        Me.LieuTextBox.BackColor = System.Drawing.Color.White
        Me.LieuTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.LieuTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ResultatBindingSource, "lieu", True))
        Me.LieuTextBox.Location = New System.Drawing.Point(136, 259)
        Me.LieuTextBox.Name = "LieuTextBox"
        Me.LieuTextBox.Size = New System.Drawing.Size(181, 13)
        Me.LieuTextBox.TabIndex = 31
        '
        'x_centre
        '
        Me.x_centre.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.x_centre.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ImpressionsBindingSource, "n_centre", True))
        Me.x_centre.Location = New System.Drawing.Point(472, 332)
        Me.x_centre.Name = "x_centre"
        Me.x_centre.Size = New System.Drawing.Size(0, 20)
        Me.x_centre.TabIndex = 45
        Me.x_centre.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'x_candidat
        '
        Me.x_candidat.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ImpressionsBindingSource, "id_candidat", True))
        Me.x_candidat.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x_candidat.ForeColor = System.Drawing.Color.Teal
        Me.x_candidat.Location = New System.Drawing.Point(456, 371)
        Me.x_candidat.Name = "x_candidat"
        Me.x_candidat.Size = New System.Drawing.Size(0, 20)
        Me.x_candidat.TabIndex = 46
        Me.x_candidat.Text = "x_candidat"
        Me.x_candidat.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'id_utilisateur
        '
        Me.id_utilisateur.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ImpressionsBindingSource, "utilisateur", True))
        Me.id_utilisateur.DataSource = Me.UtilisateurBindingSource
        Me.id_utilisateur.DisplayMember = "id"
        Me.id_utilisateur.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.id_utilisateur.FormattingEnabled = True
        Me.id_utilisateur.Location = New System.Drawing.Point(462, 453)
        Me.id_utilisateur.Name = "id_utilisateur"
        Me.id_utilisateur.Size = New System.Drawing.Size(0, 21)
        Me.id_utilisateur.TabIndex = 57
        Me.id_utilisateur.ValueMember = "utilisateur"
        '
        'ResultatTableAdapter
        '
        Me.ResultatTableAdapter.ClearBeforeFill = True
        '
        'CentreTableAdapter
        '
        Me.CentreTableAdapter.ClearBeforeFill = True
        '
        'x_dossier
        '
        Me.x_dossier.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ImpressionsBindingSource, "n_dossier", True))
        Me.x_dossier.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x_dossier.ForeColor = System.Drawing.Color.Teal
        Me.x_dossier.Location = New System.Drawing.Point(449, 391)
        Me.x_dossier.Name = "x_dossier"
        Me.x_dossier.Size = New System.Drawing.Size(0, 20)
        Me.x_dossier.TabIndex = 58
        Me.x_dossier.Text = "x_dossier"
        Me.x_dossier.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.x_dossier.UseMnemonic = False
        '
        'x_examen
        '
        Me.x_examen.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ImpressionsBindingSource, "examen", True))
        Me.x_examen.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x_examen.ForeColor = System.Drawing.Color.Teal
        Me.x_examen.Location = New System.Drawing.Point(459, 411)
        Me.x_examen.Name = "x_examen"
        Me.x_examen.Size = New System.Drawing.Size(0, 20)
        Me.x_examen.TabIndex = 59
        Me.x_examen.Text = "x_examen"
        Me.x_examen.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.x_examen.UseMnemonic = False
        '
        'x_annee
        '
        Me.x_annee.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ImpressionsBindingSource, "annee", True))
        Me.x_annee.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x_annee.ForeColor = System.Drawing.Color.Teal
        Me.x_annee.Location = New System.Drawing.Point(459, 432)
        Me.x_annee.Name = "x_annee"
        Me.x_annee.Size = New System.Drawing.Size(0, 20)
        Me.x_annee.TabIndex = 60
        Me.x_annee.Text = "x_annee"
        Me.x_annee.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.x_annee.UseMnemonic = False
        '
        'x_rechercher
        '
        Me.x_rechercher.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.x_rechercher.Location = New System.Drawing.Point(107, 546)
        Me.x_rechercher.Name = "x_rechercher"
        Me.x_rechercher.Size = New System.Drawing.Size(59, 13)
        Me.x_rechercher.TabIndex = 61
        '
        'col_n_dossier
        '
        Me.col_n_dossier.DataPropertyName = "n_dossier"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle9.BackColor = System.Drawing.Color.White
        Me.col_n_dossier.DefaultCellStyle = DataGridViewCellStyle9
        Me.col_n_dossier.HeaderText = "N°"
        Me.col_n_dossier.Name = "col_n_dossier"
        Me.col_n_dossier.ReadOnly = True
        Me.col_n_dossier.Width = 45
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "objet"
        Me.DataGridViewTextBoxColumn6.HeaderText = "Objet"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn6.Width = 155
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
        'decideur
        '
        Me.decideur.DataPropertyName = "decideur"
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.decideur.DefaultCellStyle = DataGridViewCellStyle1
        Me.decideur.HeaderText = "Imputer à"
        Me.decideur.Name = "decideur"
        Me.decideur.ReadOnly = True
        Me.decideur.Visible = False
        Me.decideur.Width = 75
        '
        'date_validation
        '
        Me.date_validation.DataPropertyName = "date_validation"
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.date_validation.DefaultCellStyle = DataGridViewCellStyle2
        Me.date_validation.HeaderText = "Validée le"
        Me.date_validation.Name = "date_validation"
        Me.date_validation.ReadOnly = True
        Me.date_validation.Width = 75
        '
        'col_etat
        '
        Me.col_etat.DataPropertyName = "etat"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.col_etat.DefaultCellStyle = DataGridViewCellStyle3
        Me.col_etat.HeaderText = "Etat"
        Me.col_etat.Name = "col_etat"
        Me.col_etat.ReadOnly = True
        Me.col_etat.Width = 40
        '
        'examen
        '
        Me.examen.DataPropertyName = "examen"
        Me.examen.HeaderText = "Examen"
        Me.examen.Name = "examen"
        Me.examen.ReadOnly = True
        Me.examen.Visible = False
        Me.examen.Width = 120
        '
        'annee
        '
        Me.annee.DataPropertyName = "annee"
        Me.annee.HeaderText = "Année"
        Me.annee.Name = "annee"
        Me.annee.ReadOnly = True
        Me.annee.Visible = False
        Me.annee.Width = 40
        '
        'id_contact
        '
        Me.id_contact.DataPropertyName = "utilisateur"
        Me.id_contact.DataSource = Me.UtilisateurBindingSource
        Me.id_contact.DisplayMember = "id"
        Me.id_contact.HeaderText = "id_contact"
        Me.id_contact.Name = "id_contact"
        Me.id_contact.ReadOnly = True
        Me.id_contact.ValueMember = "utilisateur"
        Me.id_contact.Visible = False
        '
        'Col_enr
        '
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle7.BackColor = System.Drawing.Color.Lime
        DataGridViewCellStyle7.NullValue = Nothing
        Me.Col_enr.DefaultCellStyle = DataGridViewCellStyle7
        Me.Col_enr.HeaderText = "+"
        Me.Col_enr.Image = My.Resources.Resources.enregistrer
        Me.Col_enr.Name = "Col_enr"
        Me.Col_enr.ReadOnly = True
        Me.Col_enr.ToolTipText = "Valider"
        Me.Col_enr.Width = 20
        '
        'Column1
        '
        Me.Column1.HeaderText = ""
        Me.Column1.Image = My.Resources.Resources.imprimer
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        Me.Column1.ToolTipText = "Imprimer"
        Me.Column1.Width = 20
        '
        'bnt_afficher
        '
        Me.bnt_afficher.HeaderText = "..."
        Me.bnt_afficher.Image = My.Resources.Resources.diplomes
        Me.bnt_afficher.Name = "bnt_afficher"
        Me.bnt_afficher.ReadOnly = True
        Me.bnt_afficher.ToolTipText = "Afficher"
        Me.bnt_afficher.Visible = False
        Me.bnt_afficher.Width = 20
        '
        'F_diplome_instance
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(603, 586)
        Me.ContextMenuStrip = Me.instance_ContextMenuStrip
        Me.Controls.Add(Me.x_rechercher)
        Me.Controls.Add(Me.x_annee)
        Me.Controls.Add(Me.x_examen)
        Me.Controls.Add(Me.x_dossier)
        Me.Controls.Add(Me.x_centre)
        Me.Controls.Add(Me.x_candidat)
        Me.Controls.Add(Me.id_utilisateur)
        Me.Controls.Add(Me.Panel_afficher)
        Me.Controls.Add(Me.Label_mon_etat)
        Me.Controls.Add(Me.n_dossier_Label)
        Me.Controls.Add(Me.type_etatLabel)
        Me.Controls.Add(Me.id_candidatLabel)
        Me.Controls.Add(Me.decideur_Label)
        Me.Controls.Add(Me.ImpressionsDataGridView)
        Me.Controls.Add(Me.objet_Label)
        Me.Controls.Add(Me.Label_date_validation)
        Me.Controls.Add(Me.Label_decideur)
        Me.Controls.Add(Me.etat_Label)
        Me.Controls.Add(Me.ImpressionsBindingNavigator)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "F_diplome_instance"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "DIPLOMES EN INSTANCE"
        Me.TopMost = True
        CType(Me.ImpressionsBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ImpressionsBindingNavigator.ResumeLayout(False)
        Me.ImpressionsBindingNavigator.PerformLayout()
        CType(Me.ImpressionsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ModelDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImpressionsDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UtilisateurBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.instance_ContextMenuStrip.ResumeLayout(False)
        CType(Me.MessagesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LogutilisateurBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_afficher.ResumeLayout(False)
        Me.Panel_afficher.PerformLayout()
        CType(Me.CentreBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fermer_impression, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResultatBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ModelDataSet As Zalsatec.Net.modelDataSet
    Friend WithEvents ImpressionsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ImpressionsTableAdapter As Zalsatec.Net.modelDataSetTableAdapters.impressionsTableAdapter
    Friend WithEvents ImpressionsBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ImpressionsDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents etat_Label As System.Windows.Forms.Label
    Friend WithEvents Label_decideur As System.Windows.Forms.Label
    Friend WithEvents Label_date_validation As System.Windows.Forms.Label
    Friend WithEvents objet_Label As System.Windows.Forms.Label
    Friend WithEvents MessagesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MessagesTableAdapter As Zalsatec.Net.modelDataSetTableAdapters.messagesTableAdapter
    Friend WithEvents UtilisateurBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents UtilisateurTableAdapter As Zalsatec.Net.modelDataSetTableAdapters.utilisateurTableAdapter
    Friend WithEvents charger As System.Windows.Forms.ToolStripButton
    Friend WithEvents decideur_Label As System.Windows.Forms.Label
    Friend WithEvents choix_combo As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents impression_ToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents examen_encours_Label As System.Windows.Forms.Label
    Friend WithEvents anneeLabel As System.Windows.Forms.Label
    Friend WithEvents id_candidatLabel As System.Windows.Forms.Label
    Friend WithEvents type_etatLabel As System.Windows.Forms.Label
    Friend WithEvents n_dossier_Label As System.Windows.Forms.Label
    Friend WithEvents instance_ContextMenuStrip As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents CopierToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LogutilisateurBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Log_utilisateurTableAdapter As Zalsatec.Net.modelDataSetTableAdapters.log_utilisateurTableAdapter
    Friend WithEvents Label_mon_etat As System.Windows.Forms.Label
    Friend WithEvents Panel_afficher As System.Windows.Forms.Panel
    Friend WithEvents EoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents JuryTextBox As System.Windows.Forms.TextBox
    Friend WithEvents N_inscritTextBox As System.Windows.Forms.TextBox
    Friend WithEvents fermer_impression As System.Windows.Forms.PictureBox
    Friend WithEvents SexeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LocaliteTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LieuTextBox As System.Windows.Forms.TextBox
    Friend WithEvents NeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PrenomTextBox As System.Windows.Forms.TextBox
    Friend WithEvents NomTextBox As System.Windows.Forms.TextBox
    Friend WithEvents id_utilisateur As System.Windows.Forms.ComboBox
    Friend WithEvents ResultatBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ResultatTableAdapter As Zalsatec.Net.modelDataSetTableAdapters.resultatTableAdapter
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents CentreBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CentreTableAdapter As Zalsatec.Net.modelDataSetTableAdapters.centreTableAdapter
    Friend WithEvents x_centre As System.Windows.Forms.TextBox
    Friend WithEvents x_candidat As System.Windows.Forms.Label
    Friend WithEvents code_Label As System.Windows.Forms.Label
    Friend WithEvents x_dossier As System.Windows.Forms.Label
    Friend WithEvents x_examen As System.Windows.Forms.Label
    Friend WithEvents x_annee As System.Windows.Forms.Label
    Friend WithEvents x_rechercher As System.Windows.Forms.TextBox
    Friend WithEvents bnt_imprimer As System.Windows.Forms.ToolStripButton
    Friend WithEvents col_n_dossier As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents decideur As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents date_validation As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents col_etat As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents examen As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents annee As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents id_contact As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents Col_enr As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents bnt_afficher As System.Windows.Forms.DataGridViewImageColumn
End Class
