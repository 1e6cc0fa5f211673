<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class F_base_etablissements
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
        Dim CentreLabel As System.Windows.Forms.Label
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(F_base_etablissements))
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.ModelDataSet = New Zalsatec.Net.modelDataSet()
        Me.Liste_etablissementsDataGridView = New System.Windows.Forms.DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.IdenDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CodeAdministratifDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NomEtablissementDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StatutDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SYSTEME_ENSEIGNEMENT = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Liste_etablissementsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.R_idenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.R_iaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingNavigator_etab_cem = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.EtablissementBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.R_centreBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingNavigatorCountItem1 = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorDeleteItem_pol = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveFirstItem_pol = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem_pol = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem1 = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem_pol = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem_pol = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.EnregistrerToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.etat = New System.Windows.Forms.ToolStripLabel()
        Me.cemDataGridView = New System.Windows.Forms.DataGridView()
        Me.NordreDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CemDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NbplaceDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BasecemBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.EtablissementDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CentreComboBox = New System.Windows.Forms.ComboBox()
        Me.ComboBox_iden = New System.Windows.Forms.ComboBox()
        Me.ComboBox_statut = New System.Windows.Forms.ComboBox()
        Me.ComboBox_ia = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.trouver_etab = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.RadioButton_cem = New System.Windows.Forms.RadioButton()
        Me.RadioButton_etablissement = New System.Windows.Forms.RadioButton()
        Me.code1 = New System.Windows.Forms.Label()
        Me.etablissement1 = New System.Windows.Forms.Label()
        Me.statut1 = New System.Windows.Forms.Label()
        Me.statut2 = New System.Windows.Forms.Label()
        Me.etablissement2 = New System.Windows.Forms.Label()
        Me.code2 = New System.Windows.Forms.Label()
        Me.etablissement3 = New System.Windows.Forms.Label()
        Me.code3 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.L_id = New System.Windows.Forms.Label()
        Me.Label_id = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.SuivantToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrécédentToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.CopierToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EnregistrerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ChargerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.centre1 = New System.Windows.Forms.Label()
        Me.centre2 = New System.Windows.Forms.Label()
        Me.mon_systeme = New System.Windows.Forms.Label()
        Me.R_iaTableAdapter = New Zalsatec.Net.modelDataSetTableAdapters.r_iaTableAdapter()
        Me.R_idenTableAdapter = New Zalsatec.Net.modelDataSetTableAdapters.r_idenTableAdapter()
        Me.EtablissementTableAdapter = New Zalsatec.Net.modelDataSetTableAdapters.etablissementTableAdapter()
        Me.BindingNavigator_liste_etablissement = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.bnt_id = New System.Windows.Forms.ToolStripButton()
        Me.bnt_charger = New System.Windows.Forms.ToolStripButton()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.ComboBox_systeme = New System.Windows.Forms.ComboBox()
        Me.CheminBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LicenceDataSet = New Zalsatec.Net.licenceDataSet()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Log_utilisateurTableAdapter = New Zalsatec.Net.modelDataSetTableAdapters.log_utilisateurTableAdapter()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.CheminTableAdapter = New Zalsatec.Net.licenceDataSetTableAdapters.cheminTableAdapter()
        Me.Base_cemTableAdapter = New Zalsatec.Net.modelDataSetTableAdapters.base_cemTableAdapter()
        Me.R_centreTableAdapter = New Zalsatec.Net.modelDataSetTableAdapters.r_centreTableAdapter()
        Me.Liste_etablissementsTableAdapter = New Zalsatec.Net.modelDataSetTableAdapters.liste_etablissementsTableAdapter()
        Me.LogutilisateurBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        CentreLabel = New System.Windows.Forms.Label()
        CType(Me.ModelDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Liste_etablissementsDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Liste_etablissementsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.R_idenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.R_iaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingNavigator_etab_cem, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindingNavigator_etab_cem.SuspendLayout()
        CType(Me.EtablissementBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.R_centreBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cemDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BasecemBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EtablissementDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.BindingNavigator_liste_etablissement, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindingNavigator_liste_etablissement.SuspendLayout()
        CType(Me.CheminBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LicenceDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.LogutilisateurBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'CentreLabel
        '
        CentreLabel.AutoSize = True
        CentreLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CentreLabel.Location = New System.Drawing.Point(10, 201)
        CentreLabel.Name = "CentreLabel"
        CentreLabel.Size = New System.Drawing.Size(54, 13)
        CentreLabel.TabIndex = 0
        CentreLabel.Text = "CENTRE:"
        '
        'ModelDataSet
        '
        Me.ModelDataSet.DataSetName = "modelDataSet"
        Me.ModelDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Liste_etablissementsDataGridView
        '
        Me.Liste_etablissementsDataGridView.AllowUserToAddRows = False
        Me.Liste_etablissementsDataGridView.AutoGenerateColumns = False
        Me.Liste_etablissementsDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.Liste_etablissementsDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Liste_etablissementsDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.IdenDataGridViewTextBoxColumn, Me.CodeAdministratifDataGridViewTextBoxColumn, Me.NomEtablissementDataGridViewTextBoxColumn, Me.StatutDataGridViewTextBoxColumn, Me.SYSTEME_ENSEIGNEMENT})
        Me.Liste_etablissementsDataGridView.DataSource = Me.Liste_etablissementsBindingSource
        Me.Liste_etablissementsDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.Liste_etablissementsDataGridView.Name = "Liste_etablissementsDataGridView"
        Me.Liste_etablissementsDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Liste_etablissementsDataGridView.Size = New System.Drawing.Size(809, 331)
        Me.Liste_etablissementsDataGridView.TabIndex = 0
        Me.ToolTip1.SetToolTip(Me.Liste_etablissementsDataGridView, "Double clic pour polariser un établissement")
        '
        'Column1
        '
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.Cyan
        DataGridViewCellStyle2.NullValue = CType(resources.GetObject("DataGridViewCellStyle1.NullValue"), Object)
        Me.Column1.DefaultCellStyle = DataGridViewCellStyle2
        Me.Column1.HeaderText = "..."
        Me.Column1.Image = My.Resources.Resources.ajouter_model
        Me.Column1.Name = "Column1"
        Me.Column1.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Column1.Width = 20
        '
        'IdenDataGridViewTextBoxColumn
        '
        Me.IdenDataGridViewTextBoxColumn.DataPropertyName = "Iden"
        Me.IdenDataGridViewTextBoxColumn.HeaderText = "Ief"
        Me.IdenDataGridViewTextBoxColumn.Name = "IdenDataGridViewTextBoxColumn"
        Me.IdenDataGridViewTextBoxColumn.ReadOnly = True
        Me.IdenDataGridViewTextBoxColumn.Width = 160
        '
        'CodeAdministratifDataGridViewTextBoxColumn
        '
        Me.CodeAdministratifDataGridViewTextBoxColumn.DataPropertyName = "Code Administratif"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CodeAdministratifDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle4
        Me.CodeAdministratifDataGridViewTextBoxColumn.HeaderText = "Code"
        Me.CodeAdministratifDataGridViewTextBoxColumn.Name = "CodeAdministratifDataGridViewTextBoxColumn"
        Me.CodeAdministratifDataGridViewTextBoxColumn.ReadOnly = True
        Me.CodeAdministratifDataGridViewTextBoxColumn.Width = 70
        '
        'NomEtablissementDataGridViewTextBoxColumn
        '
        Me.NomEtablissementDataGridViewTextBoxColumn.DataPropertyName = "Nom Etablissement"
        Me.NomEtablissementDataGridViewTextBoxColumn.HeaderText = "Etablissement"
        Me.NomEtablissementDataGridViewTextBoxColumn.Name = "NomEtablissementDataGridViewTextBoxColumn"
        Me.NomEtablissementDataGridViewTextBoxColumn.ReadOnly = True
        Me.NomEtablissementDataGridViewTextBoxColumn.Width = 460
        '
        'StatutDataGridViewTextBoxColumn
        '
        Me.StatutDataGridViewTextBoxColumn.DataPropertyName = "statut"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.StatutDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle5
        Me.StatutDataGridViewTextBoxColumn.HeaderText = "Statut"
        Me.StatutDataGridViewTextBoxColumn.Name = "StatutDataGridViewTextBoxColumn"
        Me.StatutDataGridViewTextBoxColumn.ReadOnly = True
        Me.StatutDataGridViewTextBoxColumn.Width = 40
        '
        'SYSTEME_ENSEIGNEMENT
        '
        Me.SYSTEME_ENSEIGNEMENT.DataPropertyName = "SYSTEME_ENSEIGNEMENT"
        Me.SYSTEME_ENSEIGNEMENT.HeaderText = "SYSTEME_ENSEIGNEMENT"
        Me.SYSTEME_ENSEIGNEMENT.Name = "SYSTEME_ENSEIGNEMENT"
        Me.SYSTEME_ENSEIGNEMENT.Visible = False
        '
        'Liste_etablissementsBindingSource
        '
        Me.Liste_etablissementsBindingSource.DataMember = "r_iden_liste_etablissements"
        Me.Liste_etablissementsBindingSource.DataSource = Me.R_idenBindingSource
        '
        'R_idenBindingSource
        '
        Me.R_idenBindingSource.DataMember = "r_ia_r_iden"
        Me.R_idenBindingSource.DataSource = Me.R_iaBindingSource
        '
        'R_iaBindingSource
        '
        Me.R_iaBindingSource.DataMember = "r_ia"
        Me.R_iaBindingSource.DataSource = Me.ModelDataSet
        '
        'BindingNavigator_etab_cem
        '
        Me.BindingNavigator_etab_cem.AddNewItem = Nothing
        Me.BindingNavigator_etab_cem.AutoSize = False
        Me.BindingNavigator_etab_cem.BindingSource = Me.EtablissementBindingSource
        Me.BindingNavigator_etab_cem.CountItem = Me.BindingNavigatorCountItem1
        Me.BindingNavigator_etab_cem.DeleteItem = Me.BindingNavigatorDeleteItem_pol
        Me.BindingNavigator_etab_cem.Dock = System.Windows.Forms.DockStyle.None
        Me.BindingNavigator_etab_cem.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem_pol, Me.BindingNavigatorMovePreviousItem_pol, Me.BindingNavigatorSeparator3, Me.BindingNavigatorPositionItem1, Me.BindingNavigatorCountItem1, Me.BindingNavigatorSeparator4, Me.BindingNavigatorMoveNextItem_pol, Me.BindingNavigatorMoveLastItem_pol, Me.BindingNavigatorSeparator5, Me.BindingNavigatorDeleteItem_pol, Me.EnregistrerToolStripButton, Me.etat})
        Me.BindingNavigator_etab_cem.Location = New System.Drawing.Point(1, 221)
        Me.BindingNavigator_etab_cem.MoveFirstItem = Me.BindingNavigatorMoveFirstItem_pol
        Me.BindingNavigator_etab_cem.MoveLastItem = Me.BindingNavigatorMoveLastItem_pol
        Me.BindingNavigator_etab_cem.MoveNextItem = Me.BindingNavigatorMoveNextItem_pol
        Me.BindingNavigator_etab_cem.MovePreviousItem = Me.BindingNavigatorMovePreviousItem_pol
        Me.BindingNavigator_etab_cem.Name = "BindingNavigator_etab_cem"
        Me.BindingNavigator_etab_cem.PositionItem = Me.BindingNavigatorPositionItem1
        Me.BindingNavigator_etab_cem.Size = New System.Drawing.Size(432, 25)
        Me.BindingNavigator_etab_cem.TabIndex = 3
        '
        'EtablissementBindingSource
        '
        Me.EtablissementBindingSource.DataMember = "r_centre_etablissement"
        Me.EtablissementBindingSource.DataSource = Me.R_centreBindingSource
        '
        'R_centreBindingSource
        '
        Me.R_centreBindingSource.DataMember = "r_iden_r_centre"
        Me.R_centreBindingSource.DataSource = Me.R_idenBindingSource
        '
        'BindingNavigatorCountItem1
        '
        Me.BindingNavigatorCountItem1.Name = "BindingNavigatorCountItem1"
        Me.BindingNavigatorCountItem1.Size = New System.Drawing.Size(41, 22)
        Me.BindingNavigatorCountItem1.Text = "de {0}"
        Me.BindingNavigatorCountItem1.ToolTipText = "Nombre total d'éléments"
        '
        'BindingNavigatorDeleteItem_pol
        '
        Me.BindingNavigatorDeleteItem_pol.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem_pol.Image = CType(resources.GetObject("BindingNavigatorDeleteItem_pol.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem_pol.Name = "BindingNavigatorDeleteItem_pol"
        Me.BindingNavigatorDeleteItem_pol.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem_pol.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorDeleteItem_pol.Text = "Supprimer"
        '
        'BindingNavigatorMoveFirstItem_pol
        '
        Me.BindingNavigatorMoveFirstItem_pol.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem_pol.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem_pol.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem_pol.Name = "BindingNavigatorMoveFirstItem_pol"
        Me.BindingNavigatorMoveFirstItem_pol.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem_pol.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveFirstItem_pol.Text = "Placer en premier"
        '
        'BindingNavigatorMovePreviousItem_pol
        '
        Me.BindingNavigatorMovePreviousItem_pol.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem_pol.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem_pol.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem_pol.Name = "BindingNavigatorMovePreviousItem_pol"
        Me.BindingNavigatorMovePreviousItem_pol.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem_pol.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMovePreviousItem_pol.Text = "Déplacer vers le haut"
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
        Me.BindingNavigatorPositionItem1.Size = New System.Drawing.Size(50, 21)
        Me.BindingNavigatorPositionItem1.Text = "0"
        Me.BindingNavigatorPositionItem1.ToolTipText = "Position actuelle"
        '
        'BindingNavigatorSeparator4
        '
        Me.BindingNavigatorSeparator4.Name = "BindingNavigatorSeparator4"
        Me.BindingNavigatorSeparator4.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorMoveNextItem_pol
        '
        Me.BindingNavigatorMoveNextItem_pol.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem_pol.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem_pol.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem_pol.Name = "BindingNavigatorMoveNextItem_pol"
        Me.BindingNavigatorMoveNextItem_pol.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem_pol.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveNextItem_pol.Text = "Déplacer vers le bas"
        '
        'BindingNavigatorMoveLastItem_pol
        '
        Me.BindingNavigatorMoveLastItem_pol.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem_pol.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem_pol.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem_pol.Name = "BindingNavigatorMoveLastItem_pol"
        Me.BindingNavigatorMoveLastItem_pol.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem_pol.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveLastItem_pol.Text = "Placer en dernier"
        '
        'BindingNavigatorSeparator5
        '
        Me.BindingNavigatorSeparator5.Name = "BindingNavigatorSeparator5"
        Me.BindingNavigatorSeparator5.Size = New System.Drawing.Size(6, 25)
        '
        'EnregistrerToolStripButton
        '
        Me.EnregistrerToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.EnregistrerToolStripButton.Image = CType(resources.GetObject("EnregistrerToolStripButton.Image"), System.Drawing.Image)
        Me.EnregistrerToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.EnregistrerToolStripButton.Name = "EnregistrerToolStripButton"
        Me.EnregistrerToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.EnregistrerToolStripButton.Text = "&Enregistrer"
        '
        'etat
        '
        Me.etat.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.etat.Name = "etat"
        Me.etat.Size = New System.Drawing.Size(32, 22)
        Me.etat.Text = "Prêt"
        '
        'cemDataGridView
        '
        Me.cemDataGridView.AllowUserToAddRows = False
        Me.cemDataGridView.AutoGenerateColumns = False
        Me.cemDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.cemDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.cemDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.NordreDataGridViewTextBoxColumn, Me.CemDataGridViewTextBoxColumn, Me.NbplaceDataGridViewTextBoxColumn})
        Me.cemDataGridView.DataSource = Me.BasecemBindingSource
        Me.cemDataGridView.Location = New System.Drawing.Point(13, 1)
        Me.cemDataGridView.Name = "cemDataGridView"
        Me.cemDataGridView.Size = New System.Drawing.Size(421, 178)
        Me.cemDataGridView.TabIndex = 20
        '
        'NordreDataGridViewTextBoxColumn
        '
        Me.NordreDataGridViewTextBoxColumn.DataPropertyName = "N_ordre"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.NordreDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle7
        Me.NordreDataGridViewTextBoxColumn.HeaderText = "Code"
        Me.NordreDataGridViewTextBoxColumn.Name = "NordreDataGridViewTextBoxColumn"
        Me.NordreDataGridViewTextBoxColumn.ReadOnly = True
        Me.NordreDataGridViewTextBoxColumn.Width = 70
        '
        'CemDataGridViewTextBoxColumn
        '
        Me.CemDataGridViewTextBoxColumn.DataPropertyName = "cem"
        DataGridViewCellStyle9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CemDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle9
        Me.CemDataGridViewTextBoxColumn.HeaderText = "Lycée ou Cem"
        Me.CemDataGridViewTextBoxColumn.Name = "CemDataGridViewTextBoxColumn"
        Me.CemDataGridViewTextBoxColumn.ReadOnly = True
        Me.CemDataGridViewTextBoxColumn.Width = 250
        '
        'NbplaceDataGridViewTextBoxColumn
        '
        Me.NbplaceDataGridViewTextBoxColumn.DataPropertyName = "nb_place"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.Yellow
        Me.NbplaceDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle6
        Me.NbplaceDataGridViewTextBoxColumn.HeaderText = "Places"
        Me.NbplaceDataGridViewTextBoxColumn.Name = "NbplaceDataGridViewTextBoxColumn"
        Me.NbplaceDataGridViewTextBoxColumn.Width = 40
        '
        'BasecemBindingSource
        '
        Me.BasecemBindingSource.DataMember = "base_cem"
        Me.BasecemBindingSource.DataSource = Me.ModelDataSet
        '
        'EtablissementDataGridView
        '
        Me.EtablissementDataGridView.AllowUserToAddRows = False
        Me.EtablissementDataGridView.AutoGenerateColumns = False
        Me.EtablissementDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.EtablissementDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.EtablissementDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn13})
        Me.EtablissementDataGridView.DataSource = Me.EtablissementBindingSource
        Me.EtablissementDataGridView.Location = New System.Drawing.Point(13, 1)
        Me.EtablissementDataGridView.Name = "EtablissementDataGridView"
        Me.EtablissementDataGridView.Size = New System.Drawing.Size(421, 178)
        Me.EtablissementDataGridView.TabIndex = 3
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "N_etablissement"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DataGridViewTextBoxColumn14.DefaultCellStyle = DataGridViewCellStyle8
        Me.DataGridViewTextBoxColumn14.HeaderText = "Code"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.ReadOnly = True
        Me.DataGridViewTextBoxColumn14.Width = 70
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "nom"
        Me.DataGridViewTextBoxColumn11.HeaderText = "Etablissement"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        Me.DataGridViewTextBoxColumn11.Width = 250
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "autre"
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.Yellow
        Me.DataGridViewTextBoxColumn13.DefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridViewTextBoxColumn13.HeaderText = "Statut"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.ReadOnly = True
        Me.DataGridViewTextBoxColumn13.Width = 40
        '
        'CentreComboBox
        '
        Me.CentreComboBox.BackColor = System.Drawing.Color.Yellow
        Me.CentreComboBox.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CentreComboBox.DataSource = Me.R_centreBindingSource
        Me.CentreComboBox.DisplayMember = "c4"
        Me.CentreComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CentreComboBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CentreComboBox.FormattingEnabled = True
        Me.CentreComboBox.Location = New System.Drawing.Point(64, 198)
        Me.CentreComboBox.MaxDropDownItems = 4
        Me.CentreComboBox.Name = "CentreComboBox"
        Me.CentreComboBox.Size = New System.Drawing.Size(368, 21)
        Me.CentreComboBox.TabIndex = 1
        Me.CentreComboBox.TabStop = False
        Me.CentreComboBox.ValueMember = "N_centre"
        '
        'ComboBox_iden
        '
        Me.ComboBox_iden.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.ComboBox_iden.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ComboBox_iden.DataSource = Me.R_idenBindingSource
        Me.ComboBox_iden.DisplayMember = "c2"
        Me.ComboBox_iden.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_iden.FormattingEnabled = True
        Me.ComboBox_iden.Location = New System.Drawing.Point(62, 368)
        Me.ComboBox_iden.Name = "ComboBox_iden"
        Me.ComboBox_iden.Size = New System.Drawing.Size(150, 21)
        Me.ComboBox_iden.TabIndex = 6
        Me.ComboBox_iden.ValueMember = "c1"
        '
        'ComboBox_statut
        '
        Me.ComboBox_statut.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ComboBox_statut.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_statut.FormattingEnabled = True
        Me.ComboBox_statut.Items.AddRange(New Object() {"", "PU", "PR", "CA", "CL"})
        Me.ComboBox_statut.Location = New System.Drawing.Point(62, 422)
        Me.ComboBox_statut.Name = "ComboBox_statut"
        Me.ComboBox_statut.Size = New System.Drawing.Size(79, 21)
        Me.ComboBox_statut.TabIndex = 10
        '
        'ComboBox_ia
        '
        Me.ComboBox_ia.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ComboBox_ia.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ComboBox_ia.DataSource = Me.R_iaBindingSource
        Me.ComboBox_ia.DisplayMember = "c1"
        Me.ComboBox_ia.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_ia.FormattingEnabled = True
        Me.ComboBox_ia.Location = New System.Drawing.Point(62, 341)
        Me.ComboBox_ia.Name = "ComboBox_ia"
        Me.ComboBox_ia.Size = New System.Drawing.Size(150, 21)
        Me.ComboBox_ia.TabIndex = 4
        Me.ComboBox_ia.ValueMember = "c1"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(3, 344)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(20, 13)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "IA:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(3, 371)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(26, 13)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "IEF:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(3, 425)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(53, 13)
        Me.Label3.TabIndex = 9
        Me.Label3.Text = "STATUT:"
        '
        'trouver_etab
        '
        Me.trouver_etab.BackColor = System.Drawing.Color.White
        Me.trouver_etab.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.trouver_etab.Location = New System.Drawing.Point(66, 540)
        Me.trouver_etab.Name = "trouver_etab"
        Me.trouver_etab.Size = New System.Drawing.Size(301, 13)
        Me.trouver_etab.TabIndex = 2
        Me.trouver_etab.TabStop = False
        Me.ToolTip1.SetToolTip(Me.trouver_etab, "Rechercher un établissement")
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(3, 540)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(63, 13)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "TROUVER:"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.RadioButton_cem)
        Me.GroupBox2.Controls.Add(Me.RadioButton_etablissement)
        Me.GroupBox2.Location = New System.Drawing.Point(6, 451)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(206, 73)
        Me.GroupBox2.TabIndex = 9
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Etablir la liste"
        '
        'RadioButton_cem
        '
        Me.RadioButton_cem.AutoSize = True
        Me.RadioButton_cem.Location = New System.Drawing.Point(36, 47)
        Me.RadioButton_cem.Name = "RadioButton_cem"
        Me.RadioButton_cem.Size = New System.Drawing.Size(103, 17)
        Me.RadioButton_cem.TabIndex = 1
        Me.RadioButton_cem.Text = "Cems ou Lycées"
        Me.RadioButton_cem.UseVisualStyleBackColor = True
        '
        'RadioButton_etablissement
        '
        Me.RadioButton_etablissement.AutoSize = True
        Me.RadioButton_etablissement.Checked = True
        Me.RadioButton_etablissement.Location = New System.Drawing.Point(36, 24)
        Me.RadioButton_etablissement.Name = "RadioButton_etablissement"
        Me.RadioButton_etablissement.Size = New System.Drawing.Size(142, 17)
        Me.RadioButton_etablissement.TabIndex = 0
        Me.RadioButton_etablissement.TabStop = True
        Me.RadioButton_etablissement.Text = "Etablissements polarisés "
        Me.RadioButton_etablissement.UseVisualStyleBackColor = True
        '
        'code1
        '
        Me.code1.Location = New System.Drawing.Point(157, 171)
        Me.code1.Name = "code1"
        Me.code1.Size = New System.Drawing.Size(20, 0)
        Me.code1.TabIndex = 12
        Me.code1.Text = "code"
        '
        'etablissement1
        '
        Me.etablissement1.Location = New System.Drawing.Point(157, 189)
        Me.etablissement1.Name = "etablissement1"
        Me.etablissement1.Size = New System.Drawing.Size(20, 0)
        Me.etablissement1.TabIndex = 13
        Me.etablissement1.Text = "etablissement"
        '
        'statut1
        '
        Me.statut1.Location = New System.Drawing.Point(157, 189)
        Me.statut1.Name = "statut1"
        Me.statut1.Size = New System.Drawing.Size(0, 19)
        Me.statut1.TabIndex = 14
        Me.statut1.Text = "statut"
        '
        'statut2
        '
        Me.statut2.Location = New System.Drawing.Point(258, 208)
        Me.statut2.Name = "statut2"
        Me.statut2.Size = New System.Drawing.Size(20, 0)
        Me.statut2.TabIndex = 17
        Me.statut2.Text = "statut"
        '
        'etablissement2
        '
        Me.etablissement2.Location = New System.Drawing.Point(258, 189)
        Me.etablissement2.Name = "etablissement2"
        Me.etablissement2.Size = New System.Drawing.Size(20, 0)
        Me.etablissement2.TabIndex = 16
        Me.etablissement2.Text = "etablissement"
        '
        'code2
        '
        Me.code2.Location = New System.Drawing.Point(258, 171)
        Me.code2.Name = "code2"
        Me.code2.Size = New System.Drawing.Size(20, 0)
        Me.code2.TabIndex = 15
        Me.code2.Text = "code"
        '
        'etablissement3
        '
        Me.etablissement3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BasecemBindingSource, "cem", True))
        Me.etablissement3.Location = New System.Drawing.Point(352, 189)
        Me.etablissement3.Name = "etablissement3"
        Me.etablissement3.Size = New System.Drawing.Size(20, 0)
        Me.etablissement3.TabIndex = 19
        Me.etablissement3.Text = "etablissement"
        '
        'code3
        '
        Me.code3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BasecemBindingSource, "N_ordre", True))
        Me.code3.Location = New System.Drawing.Point(352, 171)
        Me.code3.Name = "code3"
        Me.code3.Size = New System.Drawing.Size(20, 0)
        Me.code3.TabIndex = 18
        Me.code3.Text = "code"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label12)
        Me.GroupBox3.Controls.Add(Me.Label13)
        Me.GroupBox3.Controls.Add(Me.L_id)
        Me.GroupBox3.Controls.Add(Me.Label_id)
        Me.GroupBox3.Controls.Add(Me.Label6)
        Me.GroupBox3.Location = New System.Drawing.Point(218, 334)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(149, 190)
        Me.GroupBox3.TabIndex = 10
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "STATUTS"
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.White
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Blue
        Me.Label12.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label12.Location = New System.Drawing.Point(6, 34)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(136, 13)
        Me.Label12.TabIndex = 34
        Me.Label12.Text = "PR: privé"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.White
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Blue
        Me.Label13.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label13.Location = New System.Drawing.Point(6, 17)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(136, 13)
        Me.Label13.TabIndex = 33
        Me.Label13.Text = "PU: public"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'L_id
        '
        Me.L_id.AutoSize = True
        Me.L_id.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.L_id.ForeColor = System.Drawing.Color.White
        Me.L_id.Location = New System.Drawing.Point(7, 166)
        Me.L_id.Name = "L_id"
        Me.L_id.Size = New System.Drawing.Size(35, 13)
        Me.L_id.TabIndex = 25
        Me.L_id.Text = "Code:"
        '
        'Label_id
        '
        Me.Label_id.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_id.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Label_id.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Liste_etablissementsBindingSource, "Code Administratif", True))
        Me.Label_id.Font = New System.Drawing.Font("Haettenschweiler", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_id.ForeColor = System.Drawing.Color.White
        Me.Label_id.Location = New System.Drawing.Point(7, 165)
        Me.Label_id.Multiline = True
        Me.Label_id.Name = "Label_id"
        Me.Label_id.Size = New System.Drawing.Size(136, 20)
        Me.Label_id.TabIndex = 26
        Me.Label_id.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.White
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Blue
        Me.Label6.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label6.Location = New System.Drawing.Point(6, 42)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(136, 43)
        Me.Label6.TabIndex = 35
        Me.Label6.Text = "CA: communautaire ou associatif"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SuivantToolStripMenuItem, Me.PrécédentToolStripMenuItem, Me.ToolStripSeparator4, Me.CopierToolStripMenuItem, Me.EnregistrerToolStripMenuItem, Me.ToolStripSeparator2, Me.ChargerToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(186, 126)
        '
        'SuivantToolStripMenuItem
        '
        Me.SuivantToolStripMenuItem.Image = My.Resources.Resources.suivant1
        Me.SuivantToolStripMenuItem.Name = "SuivantToolStripMenuItem"
        Me.SuivantToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.SuivantToolStripMenuItem.Size = New System.Drawing.Size(185, 22)
        Me.SuivantToolStripMenuItem.Text = "Suivant"
        '
        'PrécédentToolStripMenuItem
        '
        Me.PrécédentToolStripMenuItem.Image = My.Resources.Resources.precedent1
        Me.PrécédentToolStripMenuItem.Name = "PrécédentToolStripMenuItem"
        Me.PrécédentToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.P), System.Windows.Forms.Keys)
        Me.PrécédentToolStripMenuItem.Size = New System.Drawing.Size(185, 22)
        Me.PrécédentToolStripMenuItem.Text = "Précédent"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(182, 6)
        '
        'CopierToolStripMenuItem
        '
        Me.CopierToolStripMenuItem.Image = My.Resources.Resources.fichier
        Me.CopierToolStripMenuItem.Name = "CopierToolStripMenuItem"
        Me.CopierToolStripMenuItem.Size = New System.Drawing.Size(185, 22)
        Me.CopierToolStripMenuItem.Text = "Copier"
        '
        'EnregistrerToolStripMenuItem
        '
        Me.EnregistrerToolStripMenuItem.Image = My.Resources.Resources.enregistrer
        Me.EnregistrerToolStripMenuItem.Name = "EnregistrerToolStripMenuItem"
        Me.EnregistrerToolStripMenuItem.ShortcutKeyDisplayString = ""
        Me.EnregistrerToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.E), System.Windows.Forms.Keys)
        Me.EnregistrerToolStripMenuItem.Size = New System.Drawing.Size(185, 22)
        Me.EnregistrerToolStripMenuItem.Text = "&Enregistrer"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(182, 6)
        '
        'ChargerToolStripMenuItem
        '
        Me.ChargerToolStripMenuItem.Image = My.Resources.Resources.transfert
        Me.ChargerToolStripMenuItem.Name = "ChargerToolStripMenuItem"
        Me.ChargerToolStripMenuItem.ShortcutKeyDisplayString = ""
        Me.ChargerToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)
        Me.ChargerToolStripMenuItem.Size = New System.Drawing.Size(185, 22)
        Me.ChargerToolStripMenuItem.Text = "Charger"
        '
        'centre1
        '
        Me.centre1.Location = New System.Drawing.Point(72, 255)
        Me.centre1.Name = "centre1"
        Me.centre1.Size = New System.Drawing.Size(0, 23)
        Me.centre1.TabIndex = 20
        Me.centre1.Text = "centre"
        '
        'centre2
        '
        Me.centre2.Location = New System.Drawing.Point(167, 255)
        Me.centre2.Name = "centre2"
        Me.centre2.Size = New System.Drawing.Size(0, 23)
        Me.centre2.TabIndex = 21
        Me.centre2.Text = "centre"
        '
        'mon_systeme
        '
        Me.mon_systeme.Location = New System.Drawing.Point(0, 0)
        Me.mon_systeme.Name = "mon_systeme"
        Me.mon_systeme.Size = New System.Drawing.Size(100, 23)
        Me.mon_systeme.TabIndex = 1
        '
        'R_iaTableAdapter
        '
        Me.R_iaTableAdapter.ClearBeforeFill = True
        '
        'R_idenTableAdapter
        '
        Me.R_idenTableAdapter.ClearBeforeFill = True
        '
        'EtablissementTableAdapter
        '
        Me.EtablissementTableAdapter.ClearBeforeFill = True
        '
        'BindingNavigator_liste_etablissement
        '
        Me.BindingNavigator_liste_etablissement.AddNewItem = Nothing
        Me.BindingNavigator_liste_etablissement.AutoSize = False
        Me.BindingNavigator_liste_etablissement.BindingSource = Me.Liste_etablissementsBindingSource
        Me.BindingNavigator_liste_etablissement.CountItem = Me.BindingNavigatorCountItem
        Me.BindingNavigator_liste_etablissement.DeleteItem = Nothing
        Me.BindingNavigator_liste_etablissement.Dock = System.Windows.Forms.DockStyle.None
        Me.BindingNavigator_liste_etablissement.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.bnt_id, Me.bnt_charger})
        Me.BindingNavigator_liste_etablissement.Location = New System.Drawing.Point(0, 562)
        Me.BindingNavigator_liste_etablissement.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.BindingNavigator_liste_etablissement.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.BindingNavigator_liste_etablissement.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.BindingNavigator_liste_etablissement.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.BindingNavigator_liste_etablissement.Name = "BindingNavigator_liste_etablissement"
        Me.BindingNavigator_liste_etablissement.PositionItem = Me.BindingNavigatorPositionItem
        Me.BindingNavigator_liste_etablissement.Size = New System.Drawing.Size(367, 25)
        Me.BindingNavigator_liste_etablissement.TabIndex = 22
        Me.BindingNavigator_liste_etablissement.Text = "BindingNavigator2"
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
        'bnt_id
        '
        Me.bnt_id.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.bnt_id.Image = My.Resources.Resources.code_barre
        Me.bnt_id.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.bnt_id.Name = "bnt_id"
        Me.bnt_id.Size = New System.Drawing.Size(23, 22)
        Me.bnt_id.Text = "Code"
        Me.bnt_id.ToolTipText = "Code"
        '
        'bnt_charger
        '
        Me.bnt_charger.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bnt_charger.Image = My.Resources.Resources.transfert
        Me.bnt_charger.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.bnt_charger.Name = "bnt_charger"
        Me.bnt_charger.Size = New System.Drawing.Size(71, 22)
        Me.bnt_charger.Text = "Charger"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(3, 398)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(61, 13)
        Me.Label5.TabIndex = 7
        Me.Label5.Text = "SYSTEME:"
        '
        'ComboBox_systeme
        '
        Me.ComboBox_systeme.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ComboBox_systeme.DisplayMember = "system_educatif"
        Me.ComboBox_systeme.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_systeme.FormattingEnabled = True
        Me.ComboBox_systeme.Items.AddRange(New Object() {"PRESCOLAIRE", "PRIMAIRE", "MOYEN", "SECONDAIRE"})
        Me.ComboBox_systeme.Location = New System.Drawing.Point(62, 395)
        Me.ComboBox_systeme.Name = "ComboBox_systeme"
        Me.ComboBox_systeme.Size = New System.Drawing.Size(150, 21)
        Me.ComboBox_systeme.TabIndex = 8
        Me.ComboBox_systeme.ValueMember = "num"
        '
        'CheminBindingSource
        '
        Me.CheminBindingSource.DataMember = "chemin"
        Me.CheminBindingSource.DataSource = Me.LicenceDataSet
        '
        'LicenceDataSet
        '
        Me.LicenceDataSet.DataSetName = "licenceDataSet"
        Me.LicenceDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.BindingNavigator_etab_cem)
        Me.Panel1.Controls.Add(CentreLabel)
        Me.Panel1.Controls.Add(Me.CentreComboBox)
        Me.Panel1.Controls.Add(Me.EtablissementDataGridView)
        Me.Panel1.Controls.Add(Me.cemDataGridView)
        Me.Panel1.Location = New System.Drawing.Point(373, 339)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(436, 246)
        Me.Panel1.TabIndex = 23
        '
        'Log_utilisateurTableAdapter
        '
        Me.Log_utilisateurTableAdapter.ClearBeforeFill = True
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.Red
        Me.Label15.Location = New System.Drawing.Point(66, 544)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(295, 10)
        Me.Label15.TabIndex = 24
        '
        'CheminTableAdapter
        '
        Me.CheminTableAdapter.ClearBeforeFill = True
        '
        'Base_cemTableAdapter
        '
        Me.Base_cemTableAdapter.ClearBeforeFill = True
        '
        'R_centreTableAdapter
        '
        Me.R_centreTableAdapter.ClearBeforeFill = True
        '
        'Liste_etablissementsTableAdapter
        '
        Me.Liste_etablissementsTableAdapter.ClearBeforeFill = True
        '
        'LogutilisateurBindingSource
        '
        Me.LogutilisateurBindingSource.DataMember = "log_utilisateur"
        Me.LogutilisateurBindingSource.DataSource = Me.ModelDataSet
        '
        'F_base_etablissements
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(809, 586)
        Me.ContextMenuStrip = Me.ContextMenuStrip1
        Me.Controls.Add(Me.ComboBox_systeme)
        Me.Controls.Add(Me.ComboBox_ia)
        Me.Controls.Add(Me.ComboBox_iden)
        Me.Controls.Add(Me.ComboBox_statut)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.BindingNavigator_liste_etablissement)
        Me.Controls.Add(Me.Liste_etablissementsDataGridView)
        Me.Controls.Add(Me.mon_systeme)
        Me.Controls.Add(Me.centre2)
        Me.Controls.Add(Me.centre1)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.etablissement3)
        Me.Controls.Add(Me.code3)
        Me.Controls.Add(Me.statut2)
        Me.Controls.Add(Me.etablissement2)
        Me.Controls.Add(Me.code2)
        Me.Controls.Add(Me.statut1)
        Me.Controls.Add(Me.etablissement1)
        Me.Controls.Add(Me.code1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.trouver_etab)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Label15)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "F_base_etablissements"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "BASE DES ETABLISSEMENTS"
        Me.TopMost = True
        CType(Me.ModelDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Liste_etablissementsDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Liste_etablissementsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.R_idenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.R_iaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingNavigator_etab_cem, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingNavigator_etab_cem.ResumeLayout(False)
        Me.BindingNavigator_etab_cem.PerformLayout()
        CType(Me.EtablissementBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.R_centreBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cemDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BasecemBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EtablissementDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.BindingNavigator_liste_etablissement, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingNavigator_liste_etablissement.ResumeLayout(False)
        Me.BindingNavigator_liste_etablissement.PerformLayout()
        CType(Me.CheminBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LicenceDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.LogutilisateurBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ModelDataSet As Zalsatec.Net.modelDataSet
    Friend WithEvents Liste_etablissementsDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents CentreComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox_iden As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox_statut As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox_ia As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents trouver_etab As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton_cem As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_etablissement As System.Windows.Forms.RadioButton
    Friend WithEvents BasecemBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Base_cemTableAdapter As Zalsatec.Net.modelDataSetTableAdapters.base_cemTableAdapter
    Friend WithEvents code1 As System.Windows.Forms.Label
    Friend WithEvents etablissement1 As System.Windows.Forms.Label
    Friend WithEvents statut1 As System.Windows.Forms.Label
    Friend WithEvents statut2 As System.Windows.Forms.Label
    Friend WithEvents etablissement2 As System.Windows.Forms.Label
    Friend WithEvents code2 As System.Windows.Forms.Label
    Friend WithEvents etablissement3 As System.Windows.Forms.Label
    Friend WithEvents code3 As System.Windows.Forms.Label
    Friend WithEvents BindingNavigator_etab_cem As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorCountItem1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorDeleteItem_pol As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem_pol As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem_pol As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem1 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem_pol As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem_pol As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents EnregistrerToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents SuivantToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrécédentToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents EnregistrerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ChargerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents EtablissementDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents cemDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents centre1 As System.Windows.Forms.Label
    Friend WithEvents centre2 As System.Windows.Forms.Label
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents mon_systeme As System.Windows.Forms.Label
    Friend WithEvents NetablissementDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NomDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NcentreDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AutreDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents R_centreTableAdapter As Zalsatec.Net.modelDataSetTableAdapters.r_centreTableAdapter
    Friend WithEvents R_iaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents R_iaTableAdapter As Zalsatec.Net.modelDataSetTableAdapters.r_iaTableAdapter
    Friend WithEvents R_idenBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents R_idenTableAdapter As Zalsatec.Net.modelDataSetTableAdapters.r_idenTableAdapter
    Friend WithEvents R_centreBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents EtablissementBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents EtablissementTableAdapter As Zalsatec.Net.modelDataSetTableAdapters.etablissementTableAdapter
    Friend WithEvents Liste_etablissementsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Liste_etablissementsTableAdapter As Zalsatec.Net.modelDataSetTableAdapters.liste_etablissementsTableAdapter
    Friend WithEvents BindingNavigator_liste_etablissement As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents bnt_charger As System.Windows.Forms.ToolStripButton
    Friend WithEvents bnt_id As System.Windows.Forms.ToolStripButton
    Friend WithEvents L_id As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents ComboBox_systeme As System.Windows.Forms.ComboBox
    Friend WithEvents etat As System.Windows.Forms.ToolStripLabel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents CopierToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LogutilisateurBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Log_utilisateurTableAdapter As Zalsatec.Net.modelDataSetTableAdapters.log_utilisateurTableAdapter
    Friend WithEvents Label_id As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents LicenceDataSet As Zalsatec.Net.licenceDataSet
    Friend WithEvents CheminBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CheminTableAdapter As Zalsatec.Net.licenceDataSetTableAdapters.cheminTableAdapter
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents DataGridViewTextBoxColumn14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NordreDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CemDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NbplaceDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SystemeTableAdapter As Zalsatec.Net.modelDataSetTableAdapters.systemeTableAdapter
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents IdenDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CodeAdministratifDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NomEtablissementDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StatutDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SYSTEME_ENSEIGNEMENT As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
