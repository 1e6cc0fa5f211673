<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class F_orientations
    Inherits System.Windows.Forms.Form

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(F_orientations))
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
        Me.ModelDataSet = New Zalsatec.Net.modelDataSet()
        Me.CentreBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CentreTableAdapter = New Zalsatec.Net.modelDataSetTableAdapters.centreTableAdapter()
        Me.resultatBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.ResultatBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.bnt_enregistrer = New System.Windows.Forms.ToolStripButton()
        Me.bnt_imprimer = New System.Windows.Forms.ToolStripButton()
        Me.bnt_orienter = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.bnt_initialiser = New System.Windows.Forms.ToolStripButton()
        Me.charger = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.EtablissementBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.EtablissementTableAdapter = New Zalsatec.Net.modelDataSetTableAdapters.etablissementTableAdapter()
        Me.Base_cemBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Base_cemTableAdapter = New Zalsatec.Net.modelDataSetTableAdapters.base_cemTableAdapter()
        Me.TabControl_orientation = New System.Windows.Forms.TabControl()
        Me.TabPage_afficher = New System.Windows.Forms.TabPage()
        Me.afficher_ecole = New System.Windows.Forms.PictureBox()
        Me.x_etablissement = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.code_cem = New System.Windows.Forms.Label()
        Me.CemDataGridView = New System.Windows.Forms.DataGridView()
        Me.etab = New System.Windows.Forms.Label()
        Me.x_centre = New System.Windows.Forms.ComboBox()
        Me.x_cem = New System.Windows.Forms.ComboBox()
        Me.x_option = New System.Windows.Forms.CheckBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.etab_Label = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TabPage_rechercher = New System.Windows.Forms.TabPage()
        Me.r_sexe = New System.Windows.Forms.TextBox()
        Me.r_nom = New System.Windows.Forms.TextBox()
        Me.centre_resultat = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.r_lieu = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.r_date = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.r_prenom = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.liste_cemBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.orienter_cem_label = New System.Windows.Forms.Label()
        Me.mon_etablissement = New System.Windows.Forms.TextBox()
        Me.mon_centre = New System.Windows.Forms.TextBox()
        Me.Nb_placeTextBox = New System.Windows.Forms.Label()
        Me.ResultatDataGridView = New System.Windows.Forms.DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.NinscritDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PrenomDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NomDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LieuDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SexeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.etablissement = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.autre = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Eo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CandidatureDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OralDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.total2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.code_entete = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.orrientation_ContextMenuStrip = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.SuivantToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrécédentToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EnregistrerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.CopierToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RechercherToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OrrienterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LesNonOrientésToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AnnulerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ChargerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.cemBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ResultatTableAdapter = New Zalsatec.Net.modelDataSetTableAdapters.resultatTableAdapter()
        Me.afficher_ComboBox = New System.Windows.Forms.ComboBox()
        Me.choix_cemBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.afficher_cem_BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.cem_nb = New System.Windows.Forms.Label()
        Me.LogutilisateurBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Log_utilisateurTableAdapter = New Zalsatec.Net.modelDataSetTableAdapters.log_utilisateurTableAdapter()
        Me.nb_Label = New System.Windows.Forms.Label()
        Me.id_label = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.r_etablissement = New System.Windows.Forms.Label()
        Me.Column4 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.CemDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NbplaceDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.choix = New System.Windows.Forms.DataGridViewImageColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewImageColumn()
        CType(Me.ModelDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CentreBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.resultatBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.resultatBindingNavigator.SuspendLayout()
        CType(Me.ResultatBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EtablissementBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Base_cemBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl_orientation.SuspendLayout()
        Me.TabPage_afficher.SuspendLayout()
        CType(Me.afficher_ecole, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CemDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage_rechercher.SuspendLayout()
        CType(Me.liste_cemBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResultatDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.orrientation_ContextMenuStrip.SuspendLayout()
        CType(Me.cemBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.choix_cemBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.afficher_cem_BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LogutilisateurBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ModelDataSet
        '
        Me.ModelDataSet.DataSetName = "modelDataSet"
        Me.ModelDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        'resultatBindingNavigator
        '
        Me.resultatBindingNavigator.AddNewItem = Nothing
        Me.resultatBindingNavigator.BindingSource = Me.ResultatBindingSource
        Me.resultatBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.resultatBindingNavigator.DeleteItem = Nothing
        Me.resultatBindingNavigator.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.resultatBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.bnt_enregistrer, Me.bnt_imprimer, Me.bnt_orienter, Me.ToolStripButton1, Me.bnt_initialiser, Me.charger, Me.ToolStripLabel1})
        Me.resultatBindingNavigator.Location = New System.Drawing.Point(0, 561)
        Me.resultatBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.resultatBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.resultatBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.resultatBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.resultatBindingNavigator.Name = "resultatBindingNavigator"
        Me.resultatBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.resultatBindingNavigator.Size = New System.Drawing.Size(809, 25)
        Me.resultatBindingNavigator.TabIndex = 0
        Me.resultatBindingNavigator.Text = "BindingNavigator1"
        '
        'ResultatBindingSource
        '
        Me.ResultatBindingSource.DataMember = "resultat"
        Me.ResultatBindingSource.DataSource = Me.ModelDataSet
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
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 22)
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
        'bnt_enregistrer
        '
        Me.bnt_enregistrer.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.bnt_enregistrer.Enabled = False
        Me.bnt_enregistrer.Image = CType(resources.GetObject("bnt_enregistrer.Image"), System.Drawing.Image)
        Me.bnt_enregistrer.Name = "bnt_enregistrer"
        Me.bnt_enregistrer.Size = New System.Drawing.Size(23, 22)
        Me.bnt_enregistrer.Text = "Enregistrer les données"
        '
        'bnt_imprimer
        '
        Me.bnt_imprimer.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.bnt_imprimer.Image = My.Resources.Resources.imprimer
        Me.bnt_imprimer.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.bnt_imprimer.Name = "bnt_imprimer"
        Me.bnt_imprimer.Size = New System.Drawing.Size(23, 22)
        Me.bnt_imprimer.Text = "Imprimer"
        '
        'bnt_orienter
        '
        Me.bnt_orienter.Image = My.Resources.Resources.personne_verte
        Me.bnt_orienter.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.bnt_orienter.Name = "bnt_orienter"
        Me.bnt_orienter.Size = New System.Drawing.Size(76, 22)
        Me.bnt_orienter.Text = "Orienter"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.Image = My.Resources.Resources.personne_rouge
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(72, 22)
        Me.ToolStripButton1.Text = "Annuler"
        '
        'bnt_initialiser
        '
        Me.bnt_initialiser.Image = My.Resources.Resources.parametres1
        Me.bnt_initialiser.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.bnt_initialiser.Name = "bnt_initialiser"
        Me.bnt_initialiser.Size = New System.Drawing.Size(79, 22)
        Me.bnt_initialiser.Text = "Initialiser"
        '
        'charger
        '
        Me.charger.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.charger.Image = CType(resources.GetObject("charger.Image"), System.Drawing.Image)
        Me.charger.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.charger.Name = "charger"
        Me.charger.Size = New System.Drawing.Size(71, 22)
        Me.charger.Text = "Charger"
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(31, 22)
        Me.ToolStripLabel1.Text = "Prêt"
        '
        'EtablissementBindingSource
        '
        Me.EtablissementBindingSource.DataMember = "centreetablissement"
        Me.EtablissementBindingSource.DataSource = Me.CentreBindingSource
        '
        'EtablissementTableAdapter
        '
        Me.EtablissementTableAdapter.ClearBeforeFill = True
        '
        'Base_cemBindingSource
        '
        Me.Base_cemBindingSource.DataMember = "base_cem"
        Me.Base_cemBindingSource.DataSource = Me.ModelDataSet
        '
        'Base_cemTableAdapter
        '
        Me.Base_cemTableAdapter.ClearBeforeFill = True
        '
        'TabControl_orientation
        '
        Me.TabControl_orientation.Controls.Add(Me.TabPage_afficher)
        Me.TabControl_orientation.Controls.Add(Me.TabPage_rechercher)
        Me.TabControl_orientation.Location = New System.Drawing.Point(0, 432)
        Me.TabControl_orientation.Name = "TabControl_orientation"
        Me.TabControl_orientation.SelectedIndex = 0
        Me.TabControl_orientation.Size = New System.Drawing.Size(808, 128)
        Me.TabControl_orientation.TabIndex = 9
        '
        'TabPage_afficher
        '
        Me.TabPage_afficher.BackColor = System.Drawing.Color.White
        Me.TabPage_afficher.Controls.Add(Me.afficher_ecole)
        Me.TabPage_afficher.Controls.Add(Me.x_etablissement)
        Me.TabPage_afficher.Controls.Add(Me.Label2)
        Me.TabPage_afficher.Controls.Add(Me.code_cem)
        Me.TabPage_afficher.Controls.Add(Me.CemDataGridView)
        Me.TabPage_afficher.Controls.Add(Me.etab)
        Me.TabPage_afficher.Controls.Add(Me.x_centre)
        Me.TabPage_afficher.Controls.Add(Me.x_cem)
        Me.TabPage_afficher.Controls.Add(Me.x_option)
        Me.TabPage_afficher.Controls.Add(Me.Label1)
        Me.TabPage_afficher.Controls.Add(Me.etab_Label)
        Me.TabPage_afficher.Controls.Add(Me.Label3)
        Me.TabPage_afficher.Location = New System.Drawing.Point(4, 22)
        Me.TabPage_afficher.Name = "TabPage_afficher"
        Me.TabPage_afficher.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage_afficher.Size = New System.Drawing.Size(800, 102)
        Me.TabPage_afficher.TabIndex = 0
        Me.TabPage_afficher.Text = "AFFICHER"
        '
        'afficher_ecole
        '
        Me.afficher_ecole.Cursor = System.Windows.Forms.Cursors.Hand
        Me.afficher_ecole.Image = My.Resources.Resources.etablissement
        Me.afficher_ecole.Location = New System.Drawing.Point(310, 32)
        Me.afficher_ecole.Name = "afficher_ecole"
        Me.afficher_ecole.Size = New System.Drawing.Size(20, 19)
        Me.afficher_ecole.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.afficher_ecole.TabIndex = 36
        Me.afficher_ecole.TabStop = False
        '
        'x_etablissement
        '
        Me.x_etablissement.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.x_etablissement.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.x_etablissement.BackColor = System.Drawing.Color.White
        Me.x_etablissement.Cursor = System.Windows.Forms.Cursors.Hand
        Me.x_etablissement.DataSource = Me.EtablissementBindingSource
        Me.x_etablissement.DisplayMember = "nom"
        Me.x_etablissement.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x_etablissement.ForeColor = System.Drawing.Color.Black
        Me.x_etablissement.FormattingEnabled = True
        Me.x_etablissement.Location = New System.Drawing.Point(79, 31)
        Me.x_etablissement.MaxDropDownItems = 4
        Me.x_etablissement.Name = "x_etablissement"
        Me.x_etablissement.Size = New System.Drawing.Size(272, 21)
        Me.x_etablissement.TabIndex = 3
        Me.x_etablissement.ValueMember = "N_etablissement"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.White
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(1, 31)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(84, 21)
        Me.Label2.TabIndex = 35
        Me.Label2.Text = "ECOLE:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'code_cem
        '
        Me.code_cem.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.code_cem.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Base_cemBindingSource, "N_ordre", True))
        Me.code_cem.ForeColor = System.Drawing.Color.White
        Me.code_cem.Location = New System.Drawing.Point(278, 60)
        Me.code_cem.Name = "code_cem"
        Me.code_cem.Size = New System.Drawing.Size(51, 17)
        Me.code_cem.TabIndex = 6
        Me.code_cem.Text = "cem code"
        Me.code_cem.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CemDataGridView
        '
        Me.CemDataGridView.AllowUserToAddRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CemDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.CemDataGridView.AutoGenerateColumns = False
        Me.CemDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.CemDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.CemDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.CemDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column4, Me.CemDataGridViewTextBoxColumn, Me.NbplaceDataGridViewTextBoxColumn, Me.choix, Me.Column2})
        Me.CemDataGridView.DataSource = Me.Base_cemBindingSource
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.CemDataGridView.DefaultCellStyle = DataGridViewCellStyle3
        Me.CemDataGridView.Location = New System.Drawing.Point(381, 4)
        Me.CemDataGridView.Name = "CemDataGridView"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.CemDataGridView.RowHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.CemDataGridView.RowHeadersWidth = 20
        Me.CemDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.CemDataGridView.Size = New System.Drawing.Size(417, 89)
        Me.CemDataGridView.TabIndex = 6
        Me.CemDataGridView.TabStop = False
        '
        'etab
        '
        Me.etab.AutoSize = True
        Me.etab.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ResultatBindingSource, "etablissement", True))
        Me.etab.ForeColor = System.Drawing.Color.Teal
        Me.etab.Location = New System.Drawing.Point(541, 7)
        Me.etab.Name = "etab"
        Me.etab.Size = New System.Drawing.Size(71, 13)
        Me.etab.TabIndex = 32
        Me.etab.Text = "etablissement"
        '
        'x_centre
        '
        Me.x_centre.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.x_centre.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.x_centre.BackColor = System.Drawing.Color.Yellow
        Me.x_centre.Cursor = System.Windows.Forms.Cursors.Hand
        Me.x_centre.DataSource = Me.CentreBindingSource
        Me.x_centre.DisplayMember = "c4"
        Me.x_centre.FormattingEnabled = True
        Me.x_centre.Location = New System.Drawing.Point(79, 4)
        Me.x_centre.MaxDropDownItems = 4
        Me.x_centre.Name = "x_centre"
        Me.x_centre.Size = New System.Drawing.Size(271, 21)
        Me.x_centre.TabIndex = 1
        Me.x_centre.ValueMember = "N_centre"
        '
        'x_cem
        '
        Me.x_cem.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.x_cem.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.x_cem.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.x_cem.Cursor = System.Windows.Forms.Cursors.Hand
        Me.x_cem.DataSource = Me.Base_cemBindingSource
        Me.x_cem.DisplayMember = "cem"
        Me.x_cem.FormattingEnabled = True
        Me.x_cem.Location = New System.Drawing.Point(79, 58)
        Me.x_cem.MaxDropDownItems = 4
        Me.x_cem.Name = "x_cem"
        Me.x_cem.Size = New System.Drawing.Size(271, 21)
        Me.x_cem.TabIndex = 5
        Me.x_cem.ValueMember = "N_ordre"
        '
        'x_option
        '
        Me.x_option.AutoSize = True
        Me.x_option.Location = New System.Drawing.Point(242, 85)
        Me.x_option.Name = "x_option"
        Me.x_option.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.x_option.Size = New System.Drawing.Size(109, 17)
        Me.x_option.TabIndex = 30
        Me.x_option.Text = "FRANCO-ARABE"
        Me.x_option.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(1, 7)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(54, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "CENTRE:"
        '
        'etab_Label
        '
        Me.etab_Label.AutoSize = True
        Me.etab_Label.Location = New System.Drawing.Point(499, 7)
        Me.etab_Label.Name = "etab_Label"
        Me.etab_Label.Size = New System.Drawing.Size(41, 13)
        Me.etab_Label.TabIndex = 2
        Me.etab_Label.Text = "ETAB.:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(1, 61)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(33, 13)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "CEM:"
        '
        'TabPage_rechercher
        '
        Me.TabPage_rechercher.BackColor = System.Drawing.Color.White
        Me.TabPage_rechercher.Controls.Add(Me.r_sexe)
        Me.TabPage_rechercher.Controls.Add(Me.r_nom)
        Me.TabPage_rechercher.Controls.Add(Me.centre_resultat)
        Me.TabPage_rechercher.Controls.Add(Me.Label4)
        Me.TabPage_rechercher.Controls.Add(Me.r_lieu)
        Me.TabPage_rechercher.Controls.Add(Me.Label6)
        Me.TabPage_rechercher.Controls.Add(Me.r_date)
        Me.TabPage_rechercher.Controls.Add(Me.Label7)
        Me.TabPage_rechercher.Controls.Add(Me.Label8)
        Me.TabPage_rechercher.Controls.Add(Me.r_prenom)
        Me.TabPage_rechercher.Controls.Add(Me.Label9)
        Me.TabPage_rechercher.Location = New System.Drawing.Point(4, 22)
        Me.TabPage_rechercher.Name = "TabPage_rechercher"
        Me.TabPage_rechercher.Size = New System.Drawing.Size(800, 102)
        Me.TabPage_rechercher.TabIndex = 2
        Me.TabPage_rechercher.Text = "RECHERCHER"
        '
        'r_sexe
        '
        Me.r_sexe.Location = New System.Drawing.Point(79, 67)
        Me.r_sexe.Name = "r_sexe"
        Me.r_sexe.Size = New System.Drawing.Size(21, 20)
        Me.r_sexe.TabIndex = 21
        '
        'r_nom
        '
        Me.r_nom.Location = New System.Drawing.Point(329, 15)
        Me.r_nom.Name = "r_nom"
        Me.r_nom.Size = New System.Drawing.Size(133, 20)
        Me.r_nom.TabIndex = 13
        '
        'centre_resultat
        '
        Me.centre_resultat.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ResultatBindingSource, "centre", True))
        Me.centre_resultat.Enabled = False
        Me.centre_resultat.Location = New System.Drawing.Point(527, 53)
        Me.centre_resultat.Name = "centre_resultat"
        Me.centre_resultat.Size = New System.Drawing.Size(0, 20)
        Me.centre_resultat.TabIndex = 20
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(4, 70)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(38, 13)
        Me.Label4.TabIndex = 18
        Me.Label4.Text = "SEXE:"
        '
        'r_lieu
        '
        Me.r_lieu.Location = New System.Drawing.Point(230, 41)
        Me.r_lieu.Name = "r_lieu"
        Me.r_lieu.Size = New System.Drawing.Size(232, 20)
        Me.r_lieu.TabIndex = 17
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(208, 44)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(17, 13)
        Me.Label6.TabIndex = 16
        Me.Label6.Text = "A:"
        '
        'r_date
        '
        Me.r_date.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.r_date.Location = New System.Drawing.Point(79, 41)
        Me.r_date.Name = "r_date"
        Me.r_date.Size = New System.Drawing.Size(125, 20)
        Me.r_date.TabIndex = 15
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(4, 44)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(54, 13)
        Me.Label7.TabIndex = 14
        Me.Label7.Text = "NE(E) LE:"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(294, 18)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(35, 13)
        Me.Label8.TabIndex = 12
        Me.Label8.Text = "NOM:"
        '
        'r_prenom
        '
        Me.r_prenom.BackColor = System.Drawing.Color.Yellow
        Me.r_prenom.Location = New System.Drawing.Point(79, 15)
        Me.r_prenom.Name = "r_prenom"
        Me.r_prenom.Size = New System.Drawing.Size(209, 20)
        Me.r_prenom.TabIndex = 11
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(4, 18)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(70, 13)
        Me.Label9.TabIndex = 10
        Me.Label9.Text = "PRENOM(S):"
        '
        'liste_cemBindingSource
        '
        Me.liste_cemBindingSource.DataMember = "base_cem"
        Me.liste_cemBindingSource.DataSource = Me.ModelDataSet
        '
        'orienter_cem_label
        '
        Me.orienter_cem_label.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ResultatBindingSource, "code_entete", True))
        Me.orienter_cem_label.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.orienter_cem_label.ForeColor = System.Drawing.Color.Green
        Me.orienter_cem_label.Location = New System.Drawing.Point(110, 406)
        Me.orienter_cem_label.Name = "orienter_cem_label"
        Me.orienter_cem_label.Size = New System.Drawing.Size(97, 13)
        Me.orienter_cem_label.TabIndex = 7
        Me.orienter_cem_label.Text = "numero"
        Me.orienter_cem_label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'mon_etablissement
        '
        Me.mon_etablissement.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EtablissementBindingSource, "N_etablissement", True))
        Me.mon_etablissement.Enabled = False
        Me.mon_etablissement.Location = New System.Drawing.Point(441, 279)
        Me.mon_etablissement.Name = "mon_etablissement"
        Me.mon_etablissement.Size = New System.Drawing.Size(0, 20)
        Me.mon_etablissement.TabIndex = 14
        '
        'mon_centre
        '
        Me.mon_centre.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CentreBindingSource, "N_centre", True))
        Me.mon_centre.Enabled = False
        Me.mon_centre.Location = New System.Drawing.Point(441, 251)
        Me.mon_centre.Name = "mon_centre"
        Me.mon_centre.Size = New System.Drawing.Size(0, 20)
        Me.mon_centre.TabIndex = 13
        '
        'Nb_placeTextBox
        '
        Me.Nb_placeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Base_cemBindingSource, "nb_place", True))
        Me.Nb_placeTextBox.Location = New System.Drawing.Point(395, 322)
        Me.Nb_placeTextBox.Name = "Nb_placeTextBox"
        Me.Nb_placeTextBox.Size = New System.Drawing.Size(0, 23)
        Me.Nb_placeTextBox.TabIndex = 6
        Me.Nb_placeTextBox.Text = "nb"
        '
        'ResultatDataGridView
        '
        Me.ResultatDataGridView.AllowUserToAddRows = False
        Me.ResultatDataGridView.AllowUserToDeleteRows = False
        Me.ResultatDataGridView.AutoGenerateColumns = False
        Me.ResultatDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.ResultatDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ResultatDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle5
        Me.ResultatDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column3, Me.NinscritDataGridViewTextBoxColumn, Me.PrenomDataGridViewTextBoxColumn, Me.NomDataGridViewTextBoxColumn, Me.NeDataGridViewTextBoxColumn, Me.LieuDataGridViewTextBoxColumn, Me.SexeDataGridViewTextBoxColumn, Me.etablissement, Me.autre, Me.Eo, Me.CandidatureDataGridViewTextBoxColumn, Me.OralDataGridViewTextBoxColumn, Me.total2, Me.code_entete})
        Me.ResultatDataGridView.DataSource = Me.ResultatBindingSource
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ResultatDataGridView.DefaultCellStyle = DataGridViewCellStyle6
        Me.ResultatDataGridView.Location = New System.Drawing.Point(1, 0)
        Me.ResultatDataGridView.Name = "ResultatDataGridView"
        Me.ResultatDataGridView.ReadOnly = True
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ResultatDataGridView.RowHeadersDefaultCellStyle = DataGridViewCellStyle7
        Me.ResultatDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.ResultatDataGridView.Size = New System.Drawing.Size(806, 419)
        Me.ResultatDataGridView.TabIndex = 10
        '
        'Column1
        '
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle8.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle8.NullValue = Nothing
        Me.Column1.DefaultCellStyle = DataGridViewCellStyle8
        Me.Column1.HeaderText = "..."
        Me.Column1.Image = My.Resources.Resources.ajouter
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        Me.Column1.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Column1.ToolTipText = "Orientation individuelle"
        Me.Column1.Width = 20
        '
        'Column3
        '
        Me.Column3.HeaderText = ""
        Me.Column3.Image = My.Resources.Resources.imprimer
        Me.Column3.Name = "Column3"
        Me.Column3.ReadOnly = True
        Me.Column3.ToolTipText = "Imprimer"
        Me.Column3.Width = 20
        '
        'NinscritDataGridViewTextBoxColumn
        '
        Me.NinscritDataGridViewTextBoxColumn.DataPropertyName = "N_inscrit"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.NinscritDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle9
        Me.NinscritDataGridViewTextBoxColumn.HeaderText = "N°"
        Me.NinscritDataGridViewTextBoxColumn.Name = "NinscritDataGridViewTextBoxColumn"
        Me.NinscritDataGridViewTextBoxColumn.ReadOnly = True
        Me.NinscritDataGridViewTextBoxColumn.Width = 30
        '
        'PrenomDataGridViewTextBoxColumn
        '
        Me.PrenomDataGridViewTextBoxColumn.DataPropertyName = "prenom"
        Me.PrenomDataGridViewTextBoxColumn.HeaderText = "Prénom(s)"
        Me.PrenomDataGridViewTextBoxColumn.Name = "PrenomDataGridViewTextBoxColumn"
        Me.PrenomDataGridViewTextBoxColumn.ReadOnly = True
        Me.PrenomDataGridViewTextBoxColumn.Width = 130
        '
        'NomDataGridViewTextBoxColumn
        '
        Me.NomDataGridViewTextBoxColumn.DataPropertyName = "nom"
        Me.NomDataGridViewTextBoxColumn.HeaderText = "Nom"
        Me.NomDataGridViewTextBoxColumn.Name = "NomDataGridViewTextBoxColumn"
        Me.NomDataGridViewTextBoxColumn.ReadOnly = True
        Me.NomDataGridViewTextBoxColumn.Width = 80
        '
        'NeDataGridViewTextBoxColumn
        '
        Me.NeDataGridViewTextBoxColumn.DataPropertyName = "ne"
        DataGridViewCellStyle10.BackColor = System.Drawing.Color.LightGreen
        Me.NeDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle10
        Me.NeDataGridViewTextBoxColumn.HeaderText = "Né(e) le"
        Me.NeDataGridViewTextBoxColumn.Name = "NeDataGridViewTextBoxColumn"
        Me.NeDataGridViewTextBoxColumn.ReadOnly = True
        Me.NeDataGridViewTextBoxColumn.Width = 75
        '
        'LieuDataGridViewTextBoxColumn
        '
        Me.LieuDataGridViewTextBoxColumn.DataPropertyName = "lieu"
        Me.LieuDataGridViewTextBoxColumn.HeaderText = "à"
        Me.LieuDataGridViewTextBoxColumn.Name = "LieuDataGridViewTextBoxColumn"
        Me.LieuDataGridViewTextBoxColumn.ReadOnly = True
        '
        'SexeDataGridViewTextBoxColumn
        '
        Me.SexeDataGridViewTextBoxColumn.DataPropertyName = "sexe"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle11.BackColor = System.Drawing.Color.LawnGreen
        Me.SexeDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle11
        Me.SexeDataGridViewTextBoxColumn.HeaderText = "G."
        Me.SexeDataGridViewTextBoxColumn.Name = "SexeDataGridViewTextBoxColumn"
        Me.SexeDataGridViewTextBoxColumn.ReadOnly = True
        Me.SexeDataGridViewTextBoxColumn.Width = 20
        '
        'etablissement
        '
        Me.etablissement.DataPropertyName = "etablissement"
        Me.etablissement.HeaderText = "Etablissement"
        Me.etablissement.Name = "etablissement"
        Me.etablissement.ReadOnly = True
        Me.etablissement.Width = 120
        '
        'autre
        '
        Me.autre.DataPropertyName = "autre"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.autre.DefaultCellStyle = DataGridViewCellStyle12
        Me.autre.HeaderText = "St."
        Me.autre.Name = "autre"
        Me.autre.ReadOnly = True
        Me.autre.Width = 30
        '
        'Eo
        '
        Me.Eo.DataPropertyName = "Eo"
        Me.Eo.HeaderText = "Option"
        Me.Eo.Name = "Eo"
        Me.Eo.ReadOnly = True
        Me.Eo.Width = 70
        '
        'CandidatureDataGridViewTextBoxColumn
        '
        Me.CandidatureDataGridViewTextBoxColumn.DataPropertyName = "total_6eme"
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.CandidatureDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle13
        Me.CandidatureDataGridViewTextBoxColumn.HeaderText = "Points."
        Me.CandidatureDataGridViewTextBoxColumn.Name = "CandidatureDataGridViewTextBoxColumn"
        Me.CandidatureDataGridViewTextBoxColumn.ReadOnly = True
        Me.CandidatureDataGridViewTextBoxColumn.Width = 50
        '
        'OralDataGridViewTextBoxColumn
        '
        Me.OralDataGridViewTextBoxColumn.DataPropertyName = "total_6eme"
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle14.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.OralDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle14
        Me.OralDataGridViewTextBoxColumn.HeaderText = "Points"
        Me.OralDataGridViewTextBoxColumn.Name = "OralDataGridViewTextBoxColumn"
        Me.OralDataGridViewTextBoxColumn.ReadOnly = True
        Me.OralDataGridViewTextBoxColumn.Visible = False
        Me.OralDataGridViewTextBoxColumn.Width = 40
        '
        'total2
        '
        Me.total2.DataPropertyName = "total2"
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle15.BackColor = System.Drawing.Color.Lime
        Me.total2.DefaultCellStyle = DataGridViewCellStyle15
        Me.total2.HeaderText = "Total"
        Me.total2.Name = "total2"
        Me.total2.ReadOnly = True
        Me.total2.Visible = False
        Me.total2.Width = 40
        '
        'code_entete
        '
        Me.code_entete.DataPropertyName = "code_entete"
        Me.code_entete.HeaderText = "Cem"
        Me.code_entete.Name = "code_entete"
        Me.code_entete.ReadOnly = True
        Me.code_entete.Visible = False
        Me.code_entete.Width = 40
        '
        'orrientation_ContextMenuStrip
        '
        Me.orrientation_ContextMenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SuivantToolStripMenuItem, Me.PrécédentToolStripMenuItem, Me.EnregistrerToolStripMenuItem, Me.ToolStripSeparator1, Me.CopierToolStripMenuItem, Me.RechercherToolStripMenuItem, Me.OrrienterToolStripMenuItem, Me.LesNonOrientésToolStripMenuItem, Me.AnnulerToolStripMenuItem, Me.ChargerToolStripMenuItem})
        Me.orrientation_ContextMenuStrip.Name = "ContextMenuStrip1"
        Me.orrientation_ContextMenuStrip.Size = New System.Drawing.Size(187, 208)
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
        'EnregistrerToolStripMenuItem
        '
        Me.EnregistrerToolStripMenuItem.Image = My.Resources.Resources.enregistrer
        Me.EnregistrerToolStripMenuItem.Name = "EnregistrerToolStripMenuItem"
        Me.EnregistrerToolStripMenuItem.ShortcutKeyDisplayString = ""
        Me.EnregistrerToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.E), System.Windows.Forms.Keys)
        Me.EnregistrerToolStripMenuItem.Size = New System.Drawing.Size(186, 22)
        Me.EnregistrerToolStripMenuItem.Text = "&Enregistrer"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(183, 6)
        '
        'CopierToolStripMenuItem
        '
        Me.CopierToolStripMenuItem.Image = My.Resources.Resources.fichier
        Me.CopierToolStripMenuItem.Name = "CopierToolStripMenuItem"
        Me.CopierToolStripMenuItem.Size = New System.Drawing.Size(186, 22)
        Me.CopierToolStripMenuItem.Text = "Copier"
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
        'OrrienterToolStripMenuItem
        '
        Me.OrrienterToolStripMenuItem.Image = My.Resources.Resources.personne_verte
        Me.OrrienterToolStripMenuItem.Name = "OrrienterToolStripMenuItem"
        Me.OrrienterToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.O), System.Windows.Forms.Keys)
        Me.OrrienterToolStripMenuItem.Size = New System.Drawing.Size(186, 22)
        Me.OrrienterToolStripMenuItem.Text = "Orienter"
        '
        'LesNonOrientésToolStripMenuItem
        '
        Me.LesNonOrientésToolStripMenuItem.Image = My.Resources.Resources.groupe
        Me.LesNonOrientésToolStripMenuItem.Name = "LesNonOrientésToolStripMenuItem"
        Me.LesNonOrientésToolStripMenuItem.Size = New System.Drawing.Size(186, 22)
        Me.LesNonOrientésToolStripMenuItem.Text = "Les non orientés"
        '
        'AnnulerToolStripMenuItem
        '
        Me.AnnulerToolStripMenuItem.Image = My.Resources.Resources.personne_rouge
        Me.AnnulerToolStripMenuItem.Name = "AnnulerToolStripMenuItem"
        Me.AnnulerToolStripMenuItem.Size = New System.Drawing.Size(186, 22)
        Me.AnnulerToolStripMenuItem.Text = "Annuler"
        '
        'ChargerToolStripMenuItem
        '
        Me.ChargerToolStripMenuItem.Image = My.Resources.Resources.transfert
        Me.ChargerToolStripMenuItem.Name = "ChargerToolStripMenuItem"
        Me.ChargerToolStripMenuItem.ShortcutKeyDisplayString = ""
        Me.ChargerToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)
        Me.ChargerToolStripMenuItem.Size = New System.Drawing.Size(186, 22)
        Me.ChargerToolStripMenuItem.Text = "Charger"
        '
        'ResultatTableAdapter
        '
        Me.ResultatTableAdapter.ClearBeforeFill = True
        '
        'afficher_ComboBox
        '
        Me.afficher_ComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.afficher_ComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.afficher_ComboBox.BackColor = System.Drawing.Color.White
        Me.afficher_ComboBox.Cursor = System.Windows.Forms.Cursors.Hand
        Me.afficher_ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ResultatBindingSource, "code_entete", True))
        Me.afficher_ComboBox.DataSource = Me.choix_cemBindingSource
        Me.afficher_ComboBox.DisplayMember = "cem"
        Me.afficher_ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.afficher_ComboBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.afficher_ComboBox.ForeColor = System.Drawing.Color.Black
        Me.afficher_ComboBox.FormattingEnabled = True
        Me.afficher_ComboBox.Location = New System.Drawing.Point(-1, -1)
        Me.afficher_ComboBox.MaxDropDownItems = 4
        Me.afficher_ComboBox.Name = "afficher_ComboBox"
        Me.afficher_ComboBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.afficher_ComboBox.Size = New System.Drawing.Size(376, 21)
        Me.afficher_ComboBox.TabIndex = 15
        Me.afficher_ComboBox.ValueMember = "N_ordre"
        '
        'choix_cemBindingSource
        '
        Me.choix_cemBindingSource.DataMember = "base_cem"
        Me.choix_cemBindingSource.DataSource = Me.ModelDataSet
        '
        'afficher_cem_BindingSource
        '
        Me.afficher_cem_BindingSource.DataMember = "base_cem"
        Me.afficher_cem_BindingSource.DataSource = Me.ModelDataSet
        '
        'cem_nb
        '
        Me.cem_nb.AutoSize = True
        Me.cem_nb.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Base_cemBindingSource, "nb_place", True))
        Me.cem_nb.Location = New System.Drawing.Point(65, 406)
        Me.cem_nb.Name = "cem_nb"
        Me.cem_nb.Size = New System.Drawing.Size(39, 13)
        Me.cem_nb.TabIndex = 17
        Me.cem_nb.Text = "cm_nb"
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
        'nb_Label
        '
        Me.nb_Label.AutoSize = True
        Me.nb_Label.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.nb_Label.ForeColor = System.Drawing.Color.White
        Me.nb_Label.Location = New System.Drawing.Point(156, 436)
        Me.nb_Label.Name = "nb_Label"
        Me.nb_Label.Size = New System.Drawing.Size(0, 13)
        Me.nb_Label.TabIndex = 19
        Me.nb_Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'id_label
        '
        Me.id_label.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ResultatBindingSource, "N_ordre", True))
        Me.id_label.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.id_label.ForeColor = System.Drawing.Color.Green
        Me.id_label.Location = New System.Drawing.Point(213, 406)
        Me.id_label.Name = "id_label"
        Me.id_label.Size = New System.Drawing.Size(97, 13)
        Me.id_label.TabIndex = 20
        Me.id_label.Text = "numero"
        Me.id_label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.afficher_ComboBox)
        Me.Panel1.Location = New System.Drawing.Point(385, 431)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(374, 19)
        Me.Panel1.TabIndex = 21
        '
        'r_etablissement
        '
        Me.r_etablissement.AutoSize = True
        Me.r_etablissement.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ResultatBindingSource, "etablissement", True))
        Me.r_etablissement.Location = New System.Drawing.Point(355, 149)
        Me.r_etablissement.Name = "r_etablissement"
        Me.r_etablissement.Size = New System.Drawing.Size(71, 13)
        Me.r_etablissement.TabIndex = 22
        Me.r_etablissement.Text = "etablissement"
        '
        'Column4
        '
        Me.Column4.Description = "Ajouter un cem"
        Me.Column4.HeaderText = "+"
        Me.Column4.Image = My.Resources.Resources.ajouter_model
        Me.Column4.Name = "Column4"
        Me.Column4.Width = 20
        '
        'CemDataGridViewTextBoxColumn
        '
        Me.CemDataGridViewTextBoxColumn.DataPropertyName = "cem"
        Me.CemDataGridViewTextBoxColumn.HeaderText = "Cem"
        Me.CemDataGridViewTextBoxColumn.Name = "CemDataGridViewTextBoxColumn"
        Me.CemDataGridViewTextBoxColumn.Width = 260
        '
        'NbplaceDataGridViewTextBoxColumn
        '
        Me.NbplaceDataGridViewTextBoxColumn.DataPropertyName = "nb_place"
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.NbplaceDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle16
        Me.NbplaceDataGridViewTextBoxColumn.HeaderText = "Nb Place"
        Me.NbplaceDataGridViewTextBoxColumn.Name = "NbplaceDataGridViewTextBoxColumn"
        Me.NbplaceDataGridViewTextBoxColumn.Width = 60
        '
        'choix
        '
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle17.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle17.NullValue = Nothing
        Me.choix.DefaultCellStyle = DataGridViewCellStyle17
        Me.choix.HeaderText = "..."
        Me.choix.Image = My.Resources.Resources.etablissement
        Me.choix.Name = "choix"
        Me.choix.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.choix.ToolTipText = "Ajouter Cem/Lycée"
        Me.choix.Width = 20
        '
        'Column2
        '
        Me.Column2.Description = "Imprimer"
        Me.Column2.HeaderText = ""
        Me.Column2.Image = My.Resources.Resources.imprimer
        Me.Column2.Name = "Column2"
        Me.Column2.ToolTipText = "Imprimer"
        Me.Column2.Width = 20
        '
        'F_orientations
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(809, 586)
        Me.ContextMenuStrip = Me.orrientation_ContextMenuStrip
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.ResultatDataGridView)
        Me.Controls.Add(Me.id_label)
        Me.Controls.Add(Me.nb_Label)
        Me.Controls.Add(Me.orienter_cem_label)
        Me.Controls.Add(Me.cem_nb)
        Me.Controls.Add(Me.mon_etablissement)
        Me.Controls.Add(Me.Nb_placeTextBox)
        Me.Controls.Add(Me.mon_centre)
        Me.Controls.Add(Me.TabControl_orientation)
        Me.Controls.Add(Me.resultatBindingNavigator)
        Me.Controls.Add(Me.r_etablissement)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "F_orientations"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "ORIENTATIONS"
        Me.TopMost = True
        CType(Me.ModelDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CentreBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.resultatBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.resultatBindingNavigator.ResumeLayout(False)
        Me.resultatBindingNavigator.PerformLayout()
        CType(Me.ResultatBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EtablissementBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Base_cemBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl_orientation.ResumeLayout(False)
        Me.TabPage_afficher.ResumeLayout(False)
        Me.TabPage_afficher.PerformLayout()
        CType(Me.afficher_ecole, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CemDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage_rechercher.ResumeLayout(False)
        Me.TabPage_rechercher.PerformLayout()
        CType(Me.liste_cemBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResultatDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.orrientation_ContextMenuStrip.ResumeLayout(False)
        CType(Me.cemBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.choix_cemBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.afficher_cem_BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LogutilisateurBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ModelDataSet As Zalsatec.Net.modelDataSet
    Friend WithEvents CentreBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CentreTableAdapter As Zalsatec.Net.modelDataSetTableAdapters.centreTableAdapter
    Friend WithEvents resultatBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents bnt_enregistrer As System.Windows.Forms.ToolStripButton
    Friend WithEvents EtablissementBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents EtablissementTableAdapter As Zalsatec.Net.modelDataSetTableAdapters.etablissementTableAdapter
    Friend WithEvents Base_cemBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Base_cemTableAdapter As Zalsatec.Net.modelDataSetTableAdapters.base_cemTableAdapter
    Friend WithEvents bnt_orienter As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents charger As System.Windows.Forms.ToolStripButton
    Public WithEvents TabControl_orientation As System.Windows.Forms.TabControl
    Friend WithEvents x_centre As ComboBox
    Friend WithEvents Label1 As Label
    Friend WithEvents x_etablissement As ComboBox
    Friend WithEvents etab_Label As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents orienter_cem_label As Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents r_lieu As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents r_date As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents r_nom As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents r_prenom As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ResultatDataGridView As DataGridView
    Friend WithEvents Nb_placeTextBox As Label
    Friend WithEvents orrientation_ContextMenuStrip As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents SuivantToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrécédentToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EnregistrerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ChargerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents RechercherToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OrrienterToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cemBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents liste_cemBindingSource As BindingSource
    Friend WithEvents LesNonOrientésToolStripMenuItem As ToolStripMenuItem
    Public WithEvents TabPage_afficher As TabPage
    Public WithEvents CemDataGridView As DataGridView
    Public WithEvents TabPage_rechercher As TabPage
    Friend WithEvents AnnulerToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents bnt_imprimer As ToolStripButton
    Friend WithEvents ResultatBindingSource As BindingSource
    Friend WithEvents ResultatTableAdapter As modelDataSetTableAdapters.resultatTableAdapter
    Friend WithEvents mon_etablissement As TextBox
    Friend WithEvents mon_centre As TextBox
    Friend WithEvents centre_resultat As TextBox
    Friend WithEvents afficher_ComboBox As ComboBox
    Friend WithEvents afficher_cem_BindingSource As BindingSource
    Public WithEvents x_cem As ComboBox
    Public WithEvents code_cem As Label
    Public WithEvents cem_nb As Label
    Friend WithEvents x_option As CheckBox
    Friend WithEvents CopierToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents choix_cemBindingSource As BindingSource
    Friend WithEvents LogutilisateurBindingSource As BindingSource
    Friend WithEvents Log_utilisateurTableAdapter As modelDataSetTableAdapters.log_utilisateurTableAdapter
    Friend WithEvents etab As Label
    Friend WithEvents nb_Label As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents id_label As Label
    Friend WithEvents Panel1 As Panel
    Friend WithEvents r_sexe As TextBox
    Friend WithEvents r_etablissement As Label
    Friend WithEvents bnt_initialiser As ToolStripButton
    Friend WithEvents afficher_ecole As PictureBox
    Friend WithEvents Column1 As DataGridViewImageColumn
    Friend WithEvents Column3 As DataGridViewImageColumn
    Friend WithEvents NinscritDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents PrenomDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents NomDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents NeDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents LieuDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents SexeDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents etablissement As DataGridViewTextBoxColumn
    Friend WithEvents autre As DataGridViewTextBoxColumn
    Friend WithEvents Eo As DataGridViewTextBoxColumn
    Friend WithEvents CandidatureDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents OralDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents total2 As DataGridViewTextBoxColumn
    Friend WithEvents code_entete As DataGridViewTextBoxColumn
    Friend WithEvents Column4 As DataGridViewImageColumn
    Friend WithEvents CemDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents NbplaceDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents choix As DataGridViewImageColumn
    Friend WithEvents Column2 As DataGridViewImageColumn
End Class
