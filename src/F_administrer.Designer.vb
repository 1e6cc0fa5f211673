<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class F_administrer
    Inherits System.Windows.Forms.Form

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim UserLevelLabel As System.Windows.Forms.Label
        Dim UtilisateurLabel As System.Windows.Forms.Label
        Dim LimitationLabel As System.Windows.Forms.Label
        Dim PrenomLabel As System.Windows.Forms.Label
        Dim NomLabel As System.Windows.Forms.Label
        Dim Mot_paseeLabel As System.Windows.Forms.Label
        Dim Code_adminLabel As System.Windows.Forms.Label
        Dim LienLabel As System.Windows.Forms.Label
        Dim EtapeLabel As System.Windows.Forms.Label
        Dim Id_decideurLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(F_administrer))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.UtilisateurBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.UtilisateurBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ModelDataSet = New Zalsatec.Net.modelDataSet
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton
        Me.UtilisateurBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel
        Me.combo_annee = New System.Windows.Forms.ToolStripComboBox
        Me.bnt_creer = New System.Windows.Forms.ToolStripButton
        Me.actualiser = New System.Windows.Forms.ToolStripButton
        Me.administrer_ContextMenuStrip = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.AjouterUnUtilisateurToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.bnt_ajouter_user = New System.Windows.Forms.ToolStripMenuItem
        Me.SupprimerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AjouterUnExamenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CréerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.bnt_ajouter_examen = New System.Windows.Forms.ToolStripMenuItem
        Me.SupprimerToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.ErToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ActualiserToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.id_utilisateur_examen = New System.Windows.Forms.Label
        Me.id_utilisateur = New System.Windows.Forms.TextBox
        Me.mon_code = New System.Windows.Forms.TextBox
        Me.AnneeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CheminBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.UserlevelBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.C1TextBox = New System.Windows.Forms.TextBox
        Me.RiaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataGridViewImageColumn1 = New System.Windows.Forms.DataGridViewImageColumn
        Me.DataGridViewImageColumn2 = New System.Windows.Forms.DataGridViewImageColumn
        Me.DataGridViewImageColumn3 = New System.Windows.Forms.DataGridViewImageColumn
        Me.DataGridViewImageColumn4 = New System.Windows.Forms.DataGridViewImageColumn
        Me.SerieBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.R_iaTableAdapter = New Zalsatec.Net.modelDataSetTableAdapters.r_iaTableAdapter
        Me.CheminTableAdapter = New Zalsatec.Net.modelDataSetTableAdapters.cheminTableAdapter
        Me.AnneeTableAdapter = New Zalsatec.Net.modelDataSetTableAdapters.anneeTableAdapter
        Me.Panel_code = New System.Windows.Forms.Panel
        Me.fermer_code = New System.Windows.Forms.PictureBox
        Me.UserlevelTableAdapter = New Zalsatec.Net.modelDataSetTableAdapters.userlevelTableAdapter
        Me.Panel_administrer = New System.Windows.Forms.Panel
        Me.Panel_user = New System.Windows.Forms.Panel
        Me._level = New System.Windows.Forms.Panel
        Me.level_DataGridView = New System.Windows.Forms.DataGridView
        Me.NiveauDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DesignationDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.bnt_etape = New System.Windows.Forms.PictureBox
        Me.etat_ComboBox = New System.Windows.Forms.ComboBox
        Me.id_Label = New System.Windows.Forms.Label
        Me.nom_decideur = New System.Windows.Forms.ComboBox
        Me.liste_decideur = New System.Windows.Forms.BindingSource(Me.components)
        Me.limitation_Panel = New System.Windows.Forms.Panel
        Me.bnt_valider_limitation = New System.Windows.Forms.PictureBox
        Me.limitation_ComboBox = New System.Windows.Forms.ComboBox
        Me.bnt_limitation = New System.Windows.Forms.PictureBox
        Me.bnt_level = New System.Windows.Forms.PictureBox
        Me.x_deciduer = New System.Windows.Forms.ComboBox
        Me.image_login = New System.Windows.Forms.PictureBox
        Me.limitationTextBox = New System.Windows.Forms.TextBox
        Me.choix_type = New System.Windows.Forms.Label
        Me.Liste_examenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.bnt_parametres = New System.Windows.Forms.PictureBox
        Me.Code_adminTextBox = New System.Windows.Forms.TextBox
        Me.Mot_passeTextBox = New System.Windows.Forms.TextBox
        Me.level_ComboBox = New System.Windows.Forms.ComboBox
        Me.NomTextBox = New System.Windows.Forms.TextBox
        Me.PrenomTextBox = New System.Windows.Forms.TextBox
        Me.UtilisateurTextBox = New System.Windows.Forms.TextBox
        Me.examen_DataGridView = New System.Windows.Forms.DataGridView
        Me.Column3 = New System.Windows.Forms.DataGridViewImageColumn
        Me.ExamenDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.examBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TypeexamenDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.ExamenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Liste_examenDataGridView = New System.Windows.Forms.DataGridView
        Me.creer = New System.Windows.Forms.DataGridViewImageColumn
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.total_points = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.bilan = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.LienTextBox = New System.Windows.Forms.TextBox
        Me.Mes_liensBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.exam_Label = New System.Windows.Forms.Label
        Me.type_Label = New System.Windows.Forms.Label
        Me.Label_id = New System.Windows.Forms.Label
        Me.ServeurTextBox = New System.Windows.Forms.TextBox
        Me.reseau_Label = New System.Windows.Forms.Label
        Me.UtilisateurDataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.passe = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.col_limitation = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.choix_decideur = New System.Windows.Forms.BindingSource(Me.components)
        Me.Liste_examenTableAdapter = New Zalsatec.Net.modelDataSetTableAdapters.liste_examenTableAdapter
        Me.UtilisateurTableAdapter = New Zalsatec.Net.modelDataSetTableAdapters.utilisateurTableAdapter
        Me.creer_examenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.annee_Label = New System.Windows.Forms.Label
        Me.ExamenTableAdapter = New Zalsatec.Net.modelDataSetTableAdapters.examenTableAdapter
        Me.choix_BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Mes_liensTableAdapter = New Zalsatec.Net.modelDataSetTableAdapters.mes_liensTableAdapter
        Me.administrer_ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.LogutilisateurBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Log_utilisateurTableAdapter = New Zalsatec.Net.modelDataSetTableAdapters.log_utilisateurTableAdapter
        Me.OpenFileDialog_choix = New System.Windows.Forms.OpenFileDialog
        Me.EtapeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.EtapeTableAdapter = New Zalsatec.Net.modelDataSetTableAdapters.etapeTableAdapter
        UserLevelLabel = New System.Windows.Forms.Label
        UtilisateurLabel = New System.Windows.Forms.Label
        LimitationLabel = New System.Windows.Forms.Label
        PrenomLabel = New System.Windows.Forms.Label
        NomLabel = New System.Windows.Forms.Label
        Mot_paseeLabel = New System.Windows.Forms.Label
        Code_adminLabel = New System.Windows.Forms.Label
        LienLabel = New System.Windows.Forms.Label
        EtapeLabel = New System.Windows.Forms.Label
        Id_decideurLabel = New System.Windows.Forms.Label
        CType(Me.UtilisateurBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UtilisateurBindingNavigator.SuspendLayout()
        CType(Me.UtilisateurBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ModelDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.administrer_ContextMenuStrip.SuspendLayout()
        CType(Me.AnneeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheminBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UserlevelBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RiaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SerieBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_code.SuspendLayout()
        CType(Me.fermer_code, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_administrer.SuspendLayout()
        Me.Panel_user.SuspendLayout()
        Me._level.SuspendLayout()
        CType(Me.level_DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bnt_etape, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.liste_decideur, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.limitation_Panel.SuspendLayout()
        CType(Me.bnt_valider_limitation, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bnt_limitation, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bnt_level, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.image_login, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Liste_examenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bnt_parametres, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.examen_DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.examBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ExamenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Liste_examenDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Mes_liensBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UtilisateurDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.choix_decideur, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.creer_examenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.choix_BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LogutilisateurBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EtapeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'UserLevelLabel
        '
        UserLevelLabel.AutoSize = True
        UserLevelLabel.Location = New System.Drawing.Point(7, 84)
        UserLevelLabel.Name = "UserLevelLabel"
        UserLevelLabel.Size = New System.Drawing.Size(76, 13)
        UserLevelLabel.TabIndex = 6
        UserLevelLabel.Text = "USER LEVEL:"
        '
        'UtilisateurLabel
        '
        UtilisateurLabel.AutoSize = True
        UtilisateurLabel.Location = New System.Drawing.Point(7, 58)
        UtilisateurLabel.Name = "UtilisateurLabel"
        UtilisateurLabel.Size = New System.Drawing.Size(81, 13)
        UtilisateurLabel.TabIndex = 4
        UtilisateurLabel.Text = "UTILISATEUR:"
        '
        'LimitationLabel
        '
        LimitationLabel.AutoSize = True
        LimitationLabel.Location = New System.Drawing.Point(7, 163)
        LimitationLabel.Name = "LimitationLabel"
        LimitationLabel.Size = New System.Drawing.Size(71, 13)
        LimitationLabel.TabIndex = 15
        LimitationLabel.Text = "LIMITATION:"
        '
        'PrenomLabel
        '
        PrenomLabel.AutoSize = True
        PrenomLabel.Location = New System.Drawing.Point(7, 6)
        PrenomLabel.Name = "PrenomLabel"
        PrenomLabel.Size = New System.Drawing.Size(70, 13)
        PrenomLabel.TabIndex = 0
        PrenomLabel.Text = "PRENOM(S):"
        '
        'NomLabel
        '
        NomLabel.AutoSize = True
        NomLabel.Location = New System.Drawing.Point(7, 32)
        NomLabel.Name = "NomLabel"
        NomLabel.Size = New System.Drawing.Size(35, 13)
        NomLabel.TabIndex = 2
        NomLabel.Text = "NOM:"
        '
        'Mot_paseeLabel
        '
        Mot_paseeLabel.AutoSize = True
        Mot_paseeLabel.Location = New System.Drawing.Point(7, 111)
        Mot_paseeLabel.Name = "Mot_paseeLabel"
        Mot_paseeLabel.Size = New System.Drawing.Size(90, 13)
        Mot_paseeLabel.TabIndex = 10
        Mot_paseeLabel.Text = "MOT DE PASSE:"
        '
        'Code_adminLabel
        '
        Code_adminLabel.AutoSize = True
        Code_adminLabel.Location = New System.Drawing.Point(7, 137)
        Code_adminLabel.Name = "Code_adminLabel"
        Code_adminLabel.Size = New System.Drawing.Size(78, 13)
        Code_adminLabel.TabIndex = 12
        Code_adminLabel.Text = "CODE ADMIN:"
        '
        'LienLabel
        '
        LienLabel.AutoSize = True
        LienLabel.Location = New System.Drawing.Point(22, 538)
        LienLabel.Name = "LienLabel"
        LienLabel.Size = New System.Drawing.Size(34, 13)
        LienLabel.TabIndex = 8
        LienLabel.Text = "LIEN:"
        '
        'EtapeLabel
        '
        EtapeLabel.AutoSize = True
        EtapeLabel.Location = New System.Drawing.Point(7, 216)
        EtapeLabel.Name = "EtapeLabel"
        EtapeLabel.Size = New System.Drawing.Size(45, 13)
        EtapeLabel.TabIndex = 64
        EtapeLabel.Text = "ETAPE:"
        '
        'Id_decideurLabel
        '
        Id_decideurLabel.AutoSize = True
        Id_decideurLabel.Location = New System.Drawing.Point(7, 189)
        Id_decideurLabel.Name = "Id_decideurLabel"
        Id_decideurLabel.Size = New System.Drawing.Size(69, 13)
        Id_decideurLabel.TabIndex = 65
        Id_decideurLabel.Text = "IMPUTER A:"
        '
        'UtilisateurBindingNavigator
        '
        Me.UtilisateurBindingNavigator.AddNewItem = Nothing
        Me.UtilisateurBindingNavigator.BindingSource = Me.UtilisateurBindingSource
        Me.UtilisateurBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.UtilisateurBindingNavigator.DeleteItem = Nothing
        Me.UtilisateurBindingNavigator.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.UtilisateurBindingNavigator.Enabled = False
        Me.UtilisateurBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.UtilisateurBindingNavigatorSaveItem, Me.ToolStripLabel1, Me.combo_annee, Me.bnt_creer, Me.actualiser})
        Me.UtilisateurBindingNavigator.Location = New System.Drawing.Point(0, 561)
        Me.UtilisateurBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.UtilisateurBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.UtilisateurBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.UtilisateurBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.UtilisateurBindingNavigator.Name = "UtilisateurBindingNavigator"
        Me.UtilisateurBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.UtilisateurBindingNavigator.Size = New System.Drawing.Size(809, 25)
        Me.UtilisateurBindingNavigator.TabIndex = 5
        Me.UtilisateurBindingNavigator.Text = "BindingNavigator_administrer"
        '
        'UtilisateurBindingSource
        '
        Me.UtilisateurBindingSource.DataMember = "utilisateur"
        Me.UtilisateurBindingSource.DataSource = Me.ModelDataSet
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
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Enabled = False
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorAddNewItem.Text = "Ajouter nouveau"
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem.Enabled = False
        Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorDeleteItem.Text = "Supprimer"
        '
        'UtilisateurBindingNavigatorSaveItem
        '
        Me.UtilisateurBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.UtilisateurBindingNavigatorSaveItem.Enabled = False
        Me.UtilisateurBindingNavigatorSaveItem.Image = CType(resources.GetObject("UtilisateurBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.UtilisateurBindingNavigatorSaveItem.Name = "UtilisateurBindingNavigatorSaveItem"
        Me.UtilisateurBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.UtilisateurBindingNavigatorSaveItem.Text = "Enregistrer les données"
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(31, 22)
        Me.ToolStripLabel1.Text = "Prêt"
        Me.ToolStripLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'combo_annee
        '
        Me.combo_annee.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.combo_annee.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.combo_annee.Name = "combo_annee"
        Me.combo_annee.Size = New System.Drawing.Size(100, 25)
        '
        'bnt_creer
        '
        Me.bnt_creer.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.bnt_creer.Enabled = False
        Me.bnt_creer.Image = Global.Zalsatec.Net.My.Resources.Resources.nouveau
        Me.bnt_creer.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.bnt_creer.Name = "bnt_creer"
        Me.bnt_creer.Size = New System.Drawing.Size(23, 22)
        Me.bnt_creer.Text = "Créer un examen"
        '
        'actualiser
        '
        Me.actualiser.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.actualiser.Image = CType(resources.GetObject("actualiser.Image"), System.Drawing.Image)
        Me.actualiser.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.actualiser.Name = "actualiser"
        Me.actualiser.Size = New System.Drawing.Size(68, 22)
        Me.actualiser.Text = "Charger"
        Me.actualiser.Visible = False
        '
        'administrer_ContextMenuStrip
        '
        Me.administrer_ContextMenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AjouterUnUtilisateurToolStripMenuItem, Me.AjouterUnExamenToolStripMenuItem, Me.ToolStripSeparator1, Me.ErToolStripMenuItem, Me.ActualiserToolStripMenuItem})
        Me.administrer_ContextMenuStrip.Name = "ContextMenuStrip1"
        Me.administrer_ContextMenuStrip.Size = New System.Drawing.Size(185, 98)
        '
        'AjouterUnUtilisateurToolStripMenuItem
        '
        Me.AjouterUnUtilisateurToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.bnt_ajouter_user, Me.SupprimerToolStripMenuItem})
        Me.AjouterUnUtilisateurToolStripMenuItem.Image = CType(resources.GetObject("AjouterUnUtilisateurToolStripMenuItem.Image"), System.Drawing.Image)
        Me.AjouterUnUtilisateurToolStripMenuItem.Name = "AjouterUnUtilisateurToolStripMenuItem"
        Me.AjouterUnUtilisateurToolStripMenuItem.Size = New System.Drawing.Size(184, 22)
        Me.AjouterUnUtilisateurToolStripMenuItem.Text = "Utilisateur"
        '
        'bnt_ajouter_user
        '
        Me.bnt_ajouter_user.Image = Global.Zalsatec.Net.My.Resources.Resources.nouveau
        Me.bnt_ajouter_user.Name = "bnt_ajouter_user"
        Me.bnt_ajouter_user.ShortcutKeys = System.Windows.Forms.Keys.Insert
        Me.bnt_ajouter_user.Size = New System.Drawing.Size(142, 22)
        Me.bnt_ajouter_user.Text = "Ajouter"
        '
        'SupprimerToolStripMenuItem
        '
        Me.SupprimerToolStripMenuItem.Image = CType(resources.GetObject("SupprimerToolStripMenuItem.Image"), System.Drawing.Image)
        Me.SupprimerToolStripMenuItem.Name = "SupprimerToolStripMenuItem"
        Me.SupprimerToolStripMenuItem.Size = New System.Drawing.Size(142, 22)
        Me.SupprimerToolStripMenuItem.Text = "Supprimer"
        '
        'AjouterUnExamenToolStripMenuItem
        '
        Me.AjouterUnExamenToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CréerToolStripMenuItem, Me.bnt_ajouter_examen, Me.SupprimerToolStripMenuItem1})
        Me.AjouterUnExamenToolStripMenuItem.Image = Global.Zalsatec.Net.My.Resources.Resources.diplomes
        Me.AjouterUnExamenToolStripMenuItem.Name = "AjouterUnExamenToolStripMenuItem"
        Me.AjouterUnExamenToolStripMenuItem.Size = New System.Drawing.Size(184, 22)
        Me.AjouterUnExamenToolStripMenuItem.Text = "Examen"
        '
        'CréerToolStripMenuItem
        '
        Me.CréerToolStripMenuItem.Image = Global.Zalsatec.Net.My.Resources.Resources.go
        Me.CréerToolStripMenuItem.Name = "CréerToolStripMenuItem"
        Me.CréerToolStripMenuItem.Size = New System.Drawing.Size(137, 22)
        Me.CréerToolStripMenuItem.Text = "Créer"
        '
        'bnt_ajouter_examen
        '
        Me.bnt_ajouter_examen.Image = Global.Zalsatec.Net.My.Resources.Resources.nouveau
        Me.bnt_ajouter_examen.Name = "bnt_ajouter_examen"
        Me.bnt_ajouter_examen.Size = New System.Drawing.Size(137, 22)
        Me.bnt_ajouter_examen.Text = "Ajouter"
        '
        'SupprimerToolStripMenuItem1
        '
        Me.SupprimerToolStripMenuItem1.Image = CType(resources.GetObject("SupprimerToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.SupprimerToolStripMenuItem1.Name = "SupprimerToolStripMenuItem1"
        Me.SupprimerToolStripMenuItem1.Size = New System.Drawing.Size(137, 22)
        Me.SupprimerToolStripMenuItem1.Text = "Supprimer"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(181, 6)
        '
        'ErToolStripMenuItem
        '
        Me.ErToolStripMenuItem.Image = CType(resources.GetObject("ErToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ErToolStripMenuItem.Name = "ErToolStripMenuItem"
        Me.ErToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.E), System.Windows.Forms.Keys)
        Me.ErToolStripMenuItem.Size = New System.Drawing.Size(184, 22)
        Me.ErToolStripMenuItem.Text = "Enregistrer"
        '
        'ActualiserToolStripMenuItem
        '
        Me.ActualiserToolStripMenuItem.Image = Global.Zalsatec.Net.My.Resources.Resources.annuler_filtre
        Me.ActualiserToolStripMenuItem.Name = "ActualiserToolStripMenuItem"
        Me.ActualiserToolStripMenuItem.Size = New System.Drawing.Size(184, 22)
        Me.ActualiserToolStripMenuItem.Text = "Actualiser"
        '
        'id_utilisateur_examen
        '
        Me.id_utilisateur_examen.Location = New System.Drawing.Point(212, 492)
        Me.id_utilisateur_examen.Name = "id_utilisateur_examen"
        Me.id_utilisateur_examen.Size = New System.Drawing.Size(0, 13)
        Me.id_utilisateur_examen.TabIndex = 2
        Me.id_utilisateur_examen.Text = "Label1"
        '
        'id_utilisateur
        '
        Me.id_utilisateur.Enabled = False
        Me.id_utilisateur.Location = New System.Drawing.Point(370, 521)
        Me.id_utilisateur.Name = "id_utilisateur"
        Me.id_utilisateur.Size = New System.Drawing.Size(0, 20)
        Me.id_utilisateur.TabIndex = 3
        '
        'mon_code
        '
        Me.mon_code.BackColor = System.Drawing.Color.WhiteSmoke
        Me.mon_code.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.mon_code.Location = New System.Drawing.Point(4, 3)
        Me.mon_code.Name = "mon_code"
        Me.mon_code.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.mon_code.Size = New System.Drawing.Size(91, 13)
        Me.mon_code.TabIndex = 0
        Me.mon_code.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AnneeBindingSource
        '
        Me.AnneeBindingSource.DataMember = "annee"
        Me.AnneeBindingSource.DataSource = Me.ModelDataSet
        '
        'CheminBindingSource
        '
        Me.CheminBindingSource.DataMember = "chemin"
        Me.CheminBindingSource.DataSource = Me.ModelDataSet
        '
        'UserlevelBindingSource
        '
        Me.UserlevelBindingSource.DataMember = "userlevel"
        Me.UserlevelBindingSource.DataSource = Me.ModelDataSet
        '
        'C1TextBox
        '
        Me.C1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RiaBindingSource, "c1", True))
        Me.C1TextBox.Enabled = False
        Me.C1TextBox.Location = New System.Drawing.Point(198, 2)
        Me.C1TextBox.Name = "C1TextBox"
        Me.C1TextBox.Size = New System.Drawing.Size(0, 20)
        Me.C1TextBox.TabIndex = 1
        Me.C1TextBox.TabStop = False
        '
        'RiaBindingSource
        '
        Me.RiaBindingSource.DataMember = "r_ia"
        Me.RiaBindingSource.DataSource = Me.ModelDataSet
        '
        'DataGridViewImageColumn1
        '
        Me.DataGridViewImageColumn1.HeaderText = "..."
        Me.DataGridViewImageColumn1.Image = Global.Zalsatec.Net.My.Resources.Resources.evaluation
        Me.DataGridViewImageColumn1.Name = "DataGridViewImageColumn1"
        Me.DataGridViewImageColumn1.Width = 20
        '
        'DataGridViewImageColumn2
        '
        Me.DataGridViewImageColumn2.HeaderText = "+"
        Me.DataGridViewImageColumn2.Image = Global.Zalsatec.Net.My.Resources.Resources.salaires
        Me.DataGridViewImageColumn2.Name = "DataGridViewImageColumn2"
        Me.DataGridViewImageColumn2.Width = 20
        '
        'DataGridViewImageColumn3
        '
        Me.DataGridViewImageColumn3.HeaderText = "+"
        Me.DataGridViewImageColumn3.Image = Global.Zalsatec.Net.My.Resources.Resources.user_1
        Me.DataGridViewImageColumn3.Name = "DataGridViewImageColumn3"
        Me.DataGridViewImageColumn3.Width = 20
        '
        'DataGridViewImageColumn4
        '
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle1.NullValue = Nothing
        Me.DataGridViewImageColumn4.DefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridViewImageColumn4.HeaderText = "..."
        Me.DataGridViewImageColumn4.Image = Global.Zalsatec.Net.My.Resources.Resources.b_usradd
        Me.DataGridViewImageColumn4.Name = "DataGridViewImageColumn4"
        Me.DataGridViewImageColumn4.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewImageColumn4.ToolTipText = "Créer un examen"
        Me.DataGridViewImageColumn4.Width = 20
        '
        'SerieBindingSource
        '
        Me.SerieBindingSource.DataMember = "serie"
        Me.SerieBindingSource.DataSource = Me.ModelDataSet
        '
        'R_iaTableAdapter
        '
        Me.R_iaTableAdapter.ClearBeforeFill = True
        '
        'CheminTableAdapter
        '
        Me.CheminTableAdapter.ClearBeforeFill = True
        '
        'AnneeTableAdapter
        '
        Me.AnneeTableAdapter.ClearBeforeFill = True
        '
        'Panel_code
        '
        Me.Panel_code.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel_code.Controls.Add(Me.fermer_code)
        Me.Panel_code.Controls.Add(Me.mon_code)
        Me.Panel_code.Location = New System.Drawing.Point(687, 564)
        Me.Panel_code.Name = "Panel_code"
        Me.Panel_code.Size = New System.Drawing.Size(122, 20)
        Me.Panel_code.TabIndex = 6
        '
        'fermer_code
        '
        Me.fermer_code.BackgroundImage = CType(resources.GetObject("fermer_code.BackgroundImage"), System.Drawing.Image)
        Me.fermer_code.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.fermer_code.Cursor = System.Windows.Forms.Cursors.Hand
        Me.fermer_code.Location = New System.Drawing.Point(102, 0)
        Me.fermer_code.Name = "fermer_code"
        Me.fermer_code.Size = New System.Drawing.Size(20, 20)
        Me.fermer_code.TabIndex = 31
        Me.fermer_code.TabStop = False
        '
        'UserlevelTableAdapter
        '
        Me.UserlevelTableAdapter.ClearBeforeFill = True
        '
        'Panel_administrer
        '
        Me.Panel_administrer.Controls.Add(Me.Panel_user)
        Me.Panel_administrer.Controls.Add(Me.LienTextBox)
        Me.Panel_administrer.Controls.Add(LienLabel)
        Me.Panel_administrer.Controls.Add(Me.exam_Label)
        Me.Panel_administrer.Controls.Add(Me.type_Label)
        Me.Panel_administrer.Controls.Add(Me.Label_id)
        Me.Panel_administrer.Controls.Add(Me.ServeurTextBox)
        Me.Panel_administrer.Controls.Add(Me.reseau_Label)
        Me.Panel_administrer.Controls.Add(Me.UtilisateurDataGridView)
        Me.Panel_administrer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_administrer.Location = New System.Drawing.Point(0, 0)
        Me.Panel_administrer.Name = "Panel_administrer"
        Me.Panel_administrer.Size = New System.Drawing.Size(809, 561)
        Me.Panel_administrer.TabIndex = 0
        Me.Panel_administrer.Visible = False
        '
        'Panel_user
        '
        Me.Panel_user.Controls.Add(Me._level)
        Me.Panel_user.Controls.Add(Me.bnt_etape)
        Me.Panel_user.Controls.Add(Me.etat_ComboBox)
        Me.Panel_user.Controls.Add(Me.id_Label)
        Me.Panel_user.Controls.Add(Me.nom_decideur)
        Me.Panel_user.Controls.Add(Me.limitation_Panel)
        Me.Panel_user.Controls.Add(Me.bnt_limitation)
        Me.Panel_user.Controls.Add(Me.bnt_level)
        Me.Panel_user.Controls.Add(Me.x_deciduer)
        Me.Panel_user.Controls.Add(Id_decideurLabel)
        Me.Panel_user.Controls.Add(EtapeLabel)
        Me.Panel_user.Controls.Add(Me.image_login)
        Me.Panel_user.Controls.Add(Me.limitationTextBox)
        Me.Panel_user.Controls.Add(Me.choix_type)
        Me.Panel_user.Controls.Add(Me.bnt_parametres)
        Me.Panel_user.Controls.Add(Me.Code_adminTextBox)
        Me.Panel_user.Controls.Add(Code_adminLabel)
        Me.Panel_user.Controls.Add(Me.Mot_passeTextBox)
        Me.Panel_user.Controls.Add(Mot_paseeLabel)
        Me.Panel_user.Controls.Add(Me.level_ComboBox)
        Me.Panel_user.Controls.Add(Me.NomTextBox)
        Me.Panel_user.Controls.Add(NomLabel)
        Me.Panel_user.Controls.Add(UserLevelLabel)
        Me.Panel_user.Controls.Add(Me.PrenomTextBox)
        Me.Panel_user.Controls.Add(PrenomLabel)
        Me.Panel_user.Controls.Add(LimitationLabel)
        Me.Panel_user.Controls.Add(UtilisateurLabel)
        Me.Panel_user.Controls.Add(Me.UtilisateurTextBox)
        Me.Panel_user.Controls.Add(Me.examen_DataGridView)
        Me.Panel_user.Controls.Add(Me.Liste_examenDataGridView)
        Me.Panel_user.Location = New System.Drawing.Point(449, 0)
        Me.Panel_user.Name = "Panel_user"
        Me.Panel_user.Size = New System.Drawing.Size(360, 502)
        Me.Panel_user.TabIndex = 8
        '
        '_level
        '
        Me._level.Controls.Add(Me.level_DataGridView)
        Me._level.Location = New System.Drawing.Point(117, 103)
        Me._level.Name = "_level"
        Me._level.Size = New System.Drawing.Size(240, 159)
        Me._level.TabIndex = 10
        Me._level.Visible = False
        '
        'level_DataGridView
        '
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.level_DataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle2
        Me.level_DataGridView.AutoGenerateColumns = False
        Me.level_DataGridView.BackgroundColor = System.Drawing.Color.White
        Me.level_DataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.level_DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.level_DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.NiveauDataGridViewTextBoxColumn, Me.DesignationDataGridViewTextBoxColumn})
        Me.level_DataGridView.DataSource = Me.UserlevelBindingSource
        Me.level_DataGridView.Location = New System.Drawing.Point(1, 1)
        Me.level_DataGridView.Name = "level_DataGridView"
        Me.level_DataGridView.RowHeadersWidth = 20
        Me.level_DataGridView.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.level_DataGridView.Size = New System.Drawing.Size(136, 152)
        Me.level_DataGridView.TabIndex = 10
        '
        'NiveauDataGridViewTextBoxColumn
        '
        Me.NiveauDataGridViewTextBoxColumn.DataPropertyName = "niveau"
        Me.NiveauDataGridViewTextBoxColumn.HeaderText = ""
        Me.NiveauDataGridViewTextBoxColumn.Name = "NiveauDataGridViewTextBoxColumn"
        Me.NiveauDataGridViewTextBoxColumn.Width = 20
        '
        'DesignationDataGridViewTextBoxColumn
        '
        Me.DesignationDataGridViewTextBoxColumn.DataPropertyName = "designation"
        Me.DesignationDataGridViewTextBoxColumn.HeaderText = "Level"
        Me.DesignationDataGridViewTextBoxColumn.Name = "DesignationDataGridViewTextBoxColumn"
        Me.DesignationDataGridViewTextBoxColumn.Width = 79
        '
        'bnt_etape
        '
        Me.bnt_etape.BackgroundImage = Global.Zalsatec.Net.My.Resources.Resources.Circle_Green
        Me.bnt_etape.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.bnt_etape.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.bnt_etape.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bnt_etape.Location = New System.Drawing.Point(160, 213)
        Me.bnt_etape.Name = "bnt_etape"
        Me.bnt_etape.Size = New System.Drawing.Size(20, 21)
        Me.bnt_etape.TabIndex = 69
        Me.bnt_etape.TabStop = False
        '
        'etat_ComboBox
        '
        Me.etat_ComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.etat_ComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.etat_ComboBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.etat_ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UtilisateurBindingSource, "etape", True))
        Me.etat_ComboBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.etat_ComboBox.FormattingEnabled = True
        Me.etat_ComboBox.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10"})
        Me.etat_ComboBox.Location = New System.Drawing.Point(118, 213)
        Me.etat_ComboBox.MaxDropDownItems = 4
        Me.etat_ComboBox.Name = "etat_ComboBox"
        Me.etat_ComboBox.Size = New System.Drawing.Size(43, 21)
        Me.etat_ComboBox.TabIndex = 9
        '
        'id_Label
        '
        Me.id_Label.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UtilisateurBindingSource, "id", True))
        Me.id_Label.Location = New System.Drawing.Point(282, 105)
        Me.id_Label.Name = "id_Label"
        Me.id_Label.Size = New System.Drawing.Size(0, 13)
        Me.id_Label.TabIndex = 68
        Me.id_Label.Text = "id"
        '
        'nom_decideur
        '
        Me.nom_decideur.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.nom_decideur.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.UtilisateurBindingSource, "decideur", True))
        Me.nom_decideur.DataSource = Me.liste_decideur
        Me.nom_decideur.DisplayMember = "utilisateur"
        Me.nom_decideur.Enabled = False
        Me.nom_decideur.FormattingEnabled = True
        Me.nom_decideur.Location = New System.Drawing.Point(224, 212)
        Me.nom_decideur.Name = "nom_decideur"
        Me.nom_decideur.Size = New System.Drawing.Size(0, 21)
        Me.nom_decideur.TabIndex = 67
        Me.nom_decideur.TabStop = False
        Me.nom_decideur.ValueMember = "utilisateur"
        '
        'liste_decideur
        '
        Me.liste_decideur.DataMember = "utilisateur"
        Me.liste_decideur.DataSource = Me.ModelDataSet
        '
        'limitation_Panel
        '
        Me.limitation_Panel.Controls.Add(Me.bnt_valider_limitation)
        Me.limitation_Panel.Controls.Add(Me.limitation_ComboBox)
        Me.limitation_Panel.Location = New System.Drawing.Point(118, 160)
        Me.limitation_Panel.Name = "limitation_Panel"
        Me.limitation_Panel.Size = New System.Drawing.Size(119, 21)
        Me.limitation_Panel.TabIndex = 10
        Me.limitation_Panel.Visible = False
        '
        'bnt_valider_limitation
        '
        Me.bnt_valider_limitation.BackgroundImage = Global.Zalsatec.Net.My.Resources.Resources.Doc_att
        Me.bnt_valider_limitation.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.bnt_valider_limitation.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.bnt_valider_limitation.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bnt_valider_limitation.Location = New System.Drawing.Point(99, 0)
        Me.bnt_valider_limitation.Name = "bnt_valider_limitation"
        Me.bnt_valider_limitation.Size = New System.Drawing.Size(20, 21)
        Me.bnt_valider_limitation.TabIndex = 64
        Me.bnt_valider_limitation.TabStop = False
        Me.administrer_ToolTip.SetToolTip(Me.bnt_valider_limitation, "Valider limitation")
        '
        'limitation_ComboBox
        '
        Me.limitation_ComboBox.Cursor = System.Windows.Forms.Cursors.Hand
        Me.limitation_ComboBox.DataSource = Me.RiaBindingSource
        Me.limitation_ComboBox.DisplayMember = "c1"
        Me.limitation_ComboBox.FormattingEnabled = True
        Me.limitation_ComboBox.Location = New System.Drawing.Point(0, 0)
        Me.limitation_ComboBox.Name = "limitation_ComboBox"
        Me.limitation_ComboBox.Size = New System.Drawing.Size(100, 21)
        Me.limitation_ComboBox.TabIndex = 7
        Me.limitation_ComboBox.ValueMember = "c1"
        '
        'bnt_limitation
        '
        Me.bnt_limitation.BackgroundImage = Global.Zalsatec.Net.My.Resources.Resources.notes_ecrites
        Me.bnt_limitation.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.bnt_limitation.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.bnt_limitation.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bnt_limitation.Location = New System.Drawing.Point(217, 186)
        Me.bnt_limitation.Name = "bnt_limitation"
        Me.bnt_limitation.Size = New System.Drawing.Size(20, 21)
        Me.bnt_limitation.TabIndex = 63
        Me.bnt_limitation.TabStop = False
        Me.administrer_ToolTip.SetToolTip(Me.bnt_limitation, "Choisir une limitation")
        '
        'bnt_level
        '
        Me.bnt_level.BackgroundImage = Global.Zalsatec.Net.My.Resources.Resources.parametres1
        Me.bnt_level.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.bnt_level.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.bnt_level.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bnt_level.Location = New System.Drawing.Point(217, 81)
        Me.bnt_level.Name = "bnt_level"
        Me.bnt_level.Size = New System.Drawing.Size(20, 21)
        Me.bnt_level.TabIndex = 66
        Me.bnt_level.TabStop = False
        '
        'x_deciduer
        '
        Me.x_deciduer.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.x_deciduer.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.UtilisateurBindingSource, "id_decideur", True))
        Me.x_deciduer.DataSource = Me.liste_decideur
        Me.x_deciduer.DisplayMember = "utilisateur"
        Me.x_deciduer.FormattingEnabled = True
        Me.x_deciduer.Location = New System.Drawing.Point(118, 186)
        Me.x_deciduer.Name = "x_deciduer"
        Me.x_deciduer.Size = New System.Drawing.Size(100, 21)
        Me.x_deciduer.TabIndex = 8
        Me.x_deciduer.ValueMember = "id"
        '
        'image_login
        '
        Me.image_login.BackColor = System.Drawing.Color.WhiteSmoke
        Me.image_login.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.image_login.Cursor = System.Windows.Forms.Cursors.Hand
        Me.image_login.DataBindings.Add(New System.Windows.Forms.Binding("Image", Me.UtilisateurBindingSource, "chemin_login_fond", True))
        Me.image_login.Location = New System.Drawing.Point(279, 29)
        Me.image_login.Name = "image_login"
        Me.image_login.Size = New System.Drawing.Size(78, 73)
        Me.image_login.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.image_login.TabIndex = 64
        Me.image_login.TabStop = False
        '
        'limitationTextBox
        '
        Me.limitationTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UtilisateurBindingSource, "limitation", True))
        Me.limitationTextBox.Location = New System.Drawing.Point(118, 160)
        Me.limitationTextBox.Name = "limitationTextBox"
        Me.limitationTextBox.Size = New System.Drawing.Size(100, 20)
        Me.limitationTextBox.TabIndex = 13
        '
        'choix_type
        '
        Me.choix_type.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Liste_examenBindingSource, "type", True))
        Me.choix_type.Location = New System.Drawing.Point(248, 212)
        Me.choix_type.Name = "choix_type"
        Me.choix_type.Size = New System.Drawing.Size(0, 23)
        Me.choix_type.TabIndex = 18
        Me.choix_type.Text = "type"
        '
        'Liste_examenBindingSource
        '
        Me.Liste_examenBindingSource.DataMember = "liste_examen"
        Me.Liste_examenBindingSource.DataSource = Me.ModelDataSet
        '
        'bnt_parametres
        '
        Me.bnt_parametres.BackgroundImage = Global.Zalsatec.Net.My.Resources.Resources.parametres1
        Me.bnt_parametres.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.bnt_parametres.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.bnt_parametres.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bnt_parametres.Location = New System.Drawing.Point(217, 55)
        Me.bnt_parametres.Name = "bnt_parametres"
        Me.bnt_parametres.Size = New System.Drawing.Size(20, 20)
        Me.bnt_parametres.TabIndex = 61
        Me.bnt_parametres.TabStop = False
        '
        'Code_adminTextBox
        '
        Me.Code_adminTextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Code_adminTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UtilisateurBindingSource, "code_admin", True))
        Me.Code_adminTextBox.Location = New System.Drawing.Point(118, 134)
        Me.Code_adminTextBox.Name = "Code_adminTextBox"
        Me.Code_adminTextBox.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.Code_adminTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Code_adminTextBox.TabIndex = 6
        '
        'Mot_passeTextBox
        '
        Me.Mot_passeTextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Mot_passeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UtilisateurBindingSource, "mot_passe", True))
        Me.Mot_passeTextBox.Location = New System.Drawing.Point(118, 108)
        Me.Mot_passeTextBox.Name = "Mot_passeTextBox"
        Me.Mot_passeTextBox.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.Mot_passeTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Mot_passeTextBox.TabIndex = 5
        '
        'level_ComboBox
        '
        Me.level_ComboBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.level_ComboBox.Cursor = System.Windows.Forms.Cursors.Hand
        Me.level_ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.UtilisateurBindingSource, "userLevel", True))
        Me.level_ComboBox.DataSource = Me.UserlevelBindingSource
        Me.level_ComboBox.DisplayMember = "designation"
        Me.level_ComboBox.FormattingEnabled = True
        Me.level_ComboBox.Location = New System.Drawing.Point(118, 81)
        Me.level_ComboBox.Name = "level_ComboBox"
        Me.level_ComboBox.Size = New System.Drawing.Size(100, 21)
        Me.level_ComboBox.TabIndex = 3
        Me.level_ComboBox.ValueMember = "niveau"
        '
        'NomTextBox
        '
        Me.NomTextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.NomTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UtilisateurBindingSource, "nom", True))
        Me.NomTextBox.Location = New System.Drawing.Point(118, 29)
        Me.NomTextBox.Name = "NomTextBox"
        Me.NomTextBox.Size = New System.Drawing.Size(100, 20)
        Me.NomTextBox.TabIndex = 1
        '
        'PrenomTextBox
        '
        Me.PrenomTextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.PrenomTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UtilisateurBindingSource, "prenom", True))
        Me.PrenomTextBox.Location = New System.Drawing.Point(118, 3)
        Me.PrenomTextBox.Name = "PrenomTextBox"
        Me.PrenomTextBox.Size = New System.Drawing.Size(239, 20)
        Me.PrenomTextBox.TabIndex = 0
        '
        'UtilisateurTextBox
        '
        Me.UtilisateurTextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UtilisateurTextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.UtilisateurTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UtilisateurBindingSource, "utilisateur", True))
        Me.UtilisateurTextBox.Location = New System.Drawing.Point(118, 55)
        Me.UtilisateurTextBox.Name = "UtilisateurTextBox"
        Me.UtilisateurTextBox.Size = New System.Drawing.Size(100, 20)
        Me.UtilisateurTextBox.TabIndex = 2
        '
        'examen_DataGridView
        '
        Me.examen_DataGridView.AllowUserToAddRows = False
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.examen_DataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle3
        Me.examen_DataGridView.AutoGenerateColumns = False
        Me.examen_DataGridView.BackgroundColor = System.Drawing.Color.White
        Me.examen_DataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.examen_DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.examen_DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column3, Me.ExamenDataGridViewTextBoxColumn, Me.TypeexamenDataGridViewTextBoxColumn})
        Me.examen_DataGridView.DataSource = Me.ExamenBindingSource
        Me.examen_DataGridView.Location = New System.Drawing.Point(7, 266)
        Me.examen_DataGridView.Name = "examen_DataGridView"
        Me.examen_DataGridView.Size = New System.Drawing.Size(348, 232)
        Me.examen_DataGridView.TabIndex = 17
        '
        'Column3
        '
        Me.Column3.HeaderText = "+"
        Me.Column3.Image = Global.Zalsatec.Net.My.Resources.Resources.ajouter_model
        Me.Column3.Name = "Column3"
        Me.Column3.ToolTipText = "Ajouter un examen"
        Me.Column3.Width = 20
        '
        'ExamenDataGridViewTextBoxColumn
        '
        Me.ExamenDataGridViewTextBoxColumn.DataPropertyName = "examen"
        Me.ExamenDataGridViewTextBoxColumn.DataSource = Me.examBindingSource
        Me.ExamenDataGridViewTextBoxColumn.DisplayMember = "Examen"
        Me.ExamenDataGridViewTextBoxColumn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ExamenDataGridViewTextBoxColumn.HeaderText = "Examen"
        Me.ExamenDataGridViewTextBoxColumn.Name = "ExamenDataGridViewTextBoxColumn"
        Me.ExamenDataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ExamenDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.ExamenDataGridViewTextBoxColumn.ValueMember = "Examen"
        Me.ExamenDataGridViewTextBoxColumn.Width = 150
        '
        'examBindingSource
        '
        Me.examBindingSource.DataMember = "liste_examen"
        Me.examBindingSource.DataSource = Me.ModelDataSet
        '
        'TypeexamenDataGridViewTextBoxColumn
        '
        Me.TypeexamenDataGridViewTextBoxColumn.DataPropertyName = "type_examen"
        Me.TypeexamenDataGridViewTextBoxColumn.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.TypeexamenDataGridViewTextBoxColumn.HeaderText = "Type           Examen"
        Me.TypeexamenDataGridViewTextBoxColumn.Items.AddRange(New Object() {"A JURY", "PROFESSIONNEL", "SIMPLE"})
        Me.TypeexamenDataGridViewTextBoxColumn.Name = "TypeexamenDataGridViewTextBoxColumn"
        Me.TypeexamenDataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.TypeexamenDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.TypeexamenDataGridViewTextBoxColumn.Width = 120
        '
        'ExamenBindingSource
        '
        Me.ExamenBindingSource.DataMember = "utilisateur_examen"
        Me.ExamenBindingSource.DataSource = Me.UtilisateurBindingSource
        '
        'Liste_examenDataGridView
        '
        Me.Liste_examenDataGridView.AllowUserToAddRows = False
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Liste_examenDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle4
        Me.Liste_examenDataGridView.AutoGenerateColumns = False
        Me.Liste_examenDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.Liste_examenDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Liste_examenDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Liste_examenDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.creer, Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn6, Me.total_points, Me.bilan})
        Me.Liste_examenDataGridView.DataSource = Me.Liste_examenBindingSource
        Me.Liste_examenDataGridView.Location = New System.Drawing.Point(7, 266)
        Me.Liste_examenDataGridView.Name = "Liste_examenDataGridView"
        Me.Liste_examenDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Liste_examenDataGridView.Size = New System.Drawing.Size(349, 232)
        Me.Liste_examenDataGridView.TabIndex = 14
        Me.Liste_examenDataGridView.Visible = False
        '
        'creer
        '
        Me.creer.HeaderText = "+"
        Me.creer.Image = Global.Zalsatec.Net.My.Resources.Resources.nouveau
        Me.creer.Name = "creer"
        Me.creer.Width = 20
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "Examen"
        Me.DataGridViewTextBoxColumn1.HeaderText = "Examen"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "type"
        Me.DataGridViewTextBoxColumn6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DataGridViewTextBoxColumn6.HeaderText = "Type Examen"
        Me.DataGridViewTextBoxColumn6.Items.AddRange(New Object() {"A JURY", "PROFESSIONNEL", "SIMPLE"})
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn6.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewTextBoxColumn6.Width = 90
        '
        'total_points
        '
        Me.total_points.DataPropertyName = "total_points"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.total_points.DefaultCellStyle = DataGridViewCellStyle5
        Me.total_points.HeaderText = "Points"
        Me.total_points.Name = "total_points"
        Me.total_points.Width = 40
        '
        'bilan
        '
        Me.bilan.DataPropertyName = "bilan"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.bilan.DefaultCellStyle = DataGridViewCellStyle6
        Me.bilan.HeaderText = "Bilan"
        Me.bilan.Name = "bilan"
        Me.bilan.Width = 40
        '
        'LienTextBox
        '
        Me.LienTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.LienTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Mes_liensBindingSource, "lien", True))
        Me.LienTextBox.Location = New System.Drawing.Point(55, 538)
        Me.LienTextBox.Name = "LienTextBox"
        Me.LienTextBox.Size = New System.Drawing.Size(362, 13)
        Me.LienTextBox.TabIndex = 9
        Me.LienTextBox.TabStop = False
        '
        'Mes_liensBindingSource
        '
        Me.Mes_liensBindingSource.DataMember = "mes_liens"
        Me.Mes_liensBindingSource.DataSource = Me.ModelDataSet
        '
        'exam_Label
        '
        Me.exam_Label.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ExamenBindingSource, "examen", True))
        Me.exam_Label.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.exam_Label.ForeColor = System.Drawing.Color.Blue
        Me.exam_Label.Location = New System.Drawing.Point(527, 530)
        Me.exam_Label.Name = "exam_Label"
        Me.exam_Label.Size = New System.Drawing.Size(281, 29)
        Me.exam_Label.TabIndex = 7
        Me.exam_Label.Text = "examen"
        Me.exam_Label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'type_Label
        '
        Me.type_Label.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Liste_examenBindingSource, "type", True))
        Me.type_Label.Location = New System.Drawing.Point(456, 538)
        Me.type_Label.Name = "type_Label"
        Me.type_Label.Size = New System.Drawing.Size(0, 13)
        Me.type_Label.TabIndex = 3
        Me.type_Label.Text = "type"
        '
        'Label_id
        '
        Me.Label_id.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UtilisateurBindingSource, "id", True))
        Me.Label_id.Location = New System.Drawing.Point(723, 174)
        Me.Label_id.Name = "Label_id"
        Me.Label_id.Size = New System.Drawing.Size(0, 23)
        Me.Label_id.TabIndex = 4
        Me.Label_id.Text = "id"
        '
        'ServeurTextBox
        '
        Me.ServeurTextBox.BackColor = System.Drawing.Color.White
        Me.ServeurTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ServeurTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CheminBindingSource, "serveur", True))
        Me.ServeurTextBox.Location = New System.Drawing.Point(55, 521)
        Me.ServeurTextBox.Multiline = True
        Me.ServeurTextBox.Name = "ServeurTextBox"
        Me.ServeurTextBox.Size = New System.Drawing.Size(362, 13)
        Me.ServeurTextBox.TabIndex = 6
        '
        'reseau_Label
        '
        Me.reseau_Label.AutoSize = True
        Me.reseau_Label.Location = New System.Drawing.Point(2, 521)
        Me.reseau_Label.Name = "reseau_Label"
        Me.reseau_Label.Size = New System.Drawing.Size(54, 13)
        Me.reseau_Label.TabIndex = 5
        Me.reseau_Label.Text = "RESEAU:"
        '
        'UtilisateurDataGridView
        '
        Me.UtilisateurDataGridView.AllowUserToAddRows = False
        DataGridViewCellStyle7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.UtilisateurDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle7
        Me.UtilisateurDataGridView.AutoGenerateColumns = False
        Me.UtilisateurDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.UtilisateurDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.UtilisateurDataGridView.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.Disable
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle8.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.UtilisateurDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle8
        Me.UtilisateurDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.passe, Me.col_limitation})
        Me.UtilisateurDataGridView.ContextMenuStrip = Me.administrer_ContextMenuStrip
        Me.UtilisateurDataGridView.DataSource = Me.UtilisateurBindingSource
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle9.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.UtilisateurDataGridView.DefaultCellStyle = DataGridViewCellStyle9
        Me.UtilisateurDataGridView.Location = New System.Drawing.Point(2, 0)
        Me.UtilisateurDataGridView.Name = "UtilisateurDataGridView"
        Me.UtilisateurDataGridView.ReadOnly = True
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle10.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle10.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle10.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle10.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.UtilisateurDataGridView.RowHeadersDefaultCellStyle = DataGridViewCellStyle10
        Me.UtilisateurDataGridView.RowTemplate.Height = 25
        Me.UtilisateurDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.UtilisateurDataGridView.Size = New System.Drawing.Size(443, 498)
        Me.UtilisateurDataGridView.TabIndex = 0
        Me.UtilisateurDataGridView.Visible = False
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.ContextMenuStrip = Me.administrer_ContextMenuStrip
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "utilisateur"
        DataGridViewCellStyle11.BackColor = System.Drawing.Color.White
        Me.DataGridViewTextBoxColumn4.DefaultCellStyle = DataGridViewCellStyle11
        Me.DataGridViewTextBoxColumn4.HeaderText = "Utilisateur"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Width = 140
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "mot_passe"
        DataGridViewCellStyle12.Font = New System.Drawing.Font("C39HrP24DlTt", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle12.Format = "*"
        DataGridViewCellStyle12.NullValue = Nothing
        Me.DataGridViewTextBoxColumn5.DefaultCellStyle = DataGridViewCellStyle12
        Me.DataGridViewTextBoxColumn5.HeaderText = "Mot de passe"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Visible = False
        '
        'passe
        '
        Me.passe.DataPropertyName = "code_admin"
        DataGridViewCellStyle13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        DataGridViewCellStyle13.Font = New System.Drawing.Font("C39HrP24DlTt", 8.249999!)
        DataGridViewCellStyle13.Format = "passwordchar"
        DataGridViewCellStyle13.NullValue = Nothing
        Me.passe.DefaultCellStyle = DataGridViewCellStyle13
        Me.passe.HeaderText = "Code admin"
        Me.passe.Name = "passe"
        Me.passe.ReadOnly = True
        Me.passe.Visible = False
        Me.passe.Width = 70
        '
        'col_limitation
        '
        Me.col_limitation.DataPropertyName = "limitation"
        Me.col_limitation.HeaderText = "Limitation"
        Me.col_limitation.Name = "col_limitation"
        Me.col_limitation.ReadOnly = True
        Me.col_limitation.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.col_limitation.Width = 75
        '
        'choix_decideur
        '
        Me.choix_decideur.DataMember = "utilisateur"
        Me.choix_decideur.DataSource = Me.ModelDataSet
        '
        'Liste_examenTableAdapter
        '
        Me.Liste_examenTableAdapter.ClearBeforeFill = True
        '
        'UtilisateurTableAdapter
        '
        Me.UtilisateurTableAdapter.ClearBeforeFill = True
        '
        'creer_examenBindingSource
        '
        Me.creer_examenBindingSource.DataMember = "liste_examen"
        Me.creer_examenBindingSource.DataSource = Me.ModelDataSet
        '
        'annee_Label
        '
        Me.annee_Label.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AnneeBindingSource, "Annee", True))
        Me.annee_Label.Location = New System.Drawing.Point(478, 538)
        Me.annee_Label.Name = "annee_Label"
        Me.annee_Label.Size = New System.Drawing.Size(0, 13)
        Me.annee_Label.TabIndex = 4
        Me.annee_Label.Text = "annee"
        '
        'ExamenTableAdapter
        '
        Me.ExamenTableAdapter.ClearBeforeFill = True
        '
        'choix_BindingSource
        '
        Me.choix_BindingSource.DataMember = "liste_examen"
        Me.choix_BindingSource.DataSource = Me.ModelDataSet
        '
        'Mes_liensTableAdapter
        '
        Me.Mes_liensTableAdapter.ClearBeforeFill = True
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
        'OpenFileDialog_choix
        '
        Me.OpenFileDialog_choix.FileName = "image"
        '
        'EtapeBindingSource
        '
        Me.EtapeBindingSource.DataMember = "etape"
        Me.EtapeBindingSource.DataSource = Me.ModelDataSet
        '
        'EtapeTableAdapter
        '
        Me.EtapeTableAdapter.ClearBeforeFill = True
        '
        'F_administrer
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(809, 586)
        Me.ContextMenuStrip = Me.administrer_ContextMenuStrip
        Me.Controls.Add(Me.Panel_code)
        Me.Controls.Add(Me.Panel_administrer)
        Me.Controls.Add(Me.id_utilisateur_examen)
        Me.Controls.Add(Me.C1TextBox)
        Me.Controls.Add(Me.id_utilisateur)
        Me.Controls.Add(Me.annee_Label)
        Me.Controls.Add(Me.UtilisateurBindingNavigator)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "F_administrer"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "ADMINISTRATION"
        Me.TopMost = True
        CType(Me.UtilisateurBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UtilisateurBindingNavigator.ResumeLayout(False)
        Me.UtilisateurBindingNavigator.PerformLayout()
        CType(Me.UtilisateurBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ModelDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.administrer_ContextMenuStrip.ResumeLayout(False)
        CType(Me.AnneeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheminBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UserlevelBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RiaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SerieBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_code.ResumeLayout(False)
        Me.Panel_code.PerformLayout()
        CType(Me.fermer_code, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_administrer.ResumeLayout(False)
        Me.Panel_administrer.PerformLayout()
        Me.Panel_user.ResumeLayout(False)
        Me.Panel_user.PerformLayout()
        Me._level.ResumeLayout(False)
        CType(Me.level_DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bnt_etape, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.liste_decideur, System.ComponentModel.ISupportInitialize).EndInit()
        Me.limitation_Panel.ResumeLayout(False)
        CType(Me.bnt_valider_limitation, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bnt_limitation, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bnt_level, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.image_login, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Liste_examenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bnt_parametres, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.examen_DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.examBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ExamenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Liste_examenDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Mes_liensBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UtilisateurDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.choix_decideur, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.creer_examenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.choix_BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LogutilisateurBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EtapeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ModelDataSet As Zalsatec.Net.modelDataSet
    Friend WithEvents UtilisateurBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents UtilisateurBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents id_utilisateur_examen As System.Windows.Forms.Label
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents administrer_ContextMenuStrip As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents AjouterUnUtilisateurToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ErToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents id_utilisateur As System.Windows.Forms.TextBox
    Friend WithEvents SerieBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents RiaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents R_iaTableAdapter As Zalsatec.Net.modelDataSetTableAdapters.r_iaTableAdapter
    Friend WithEvents mon_code As System.Windows.Forms.TextBox
    Friend WithEvents CheminBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CheminTableAdapter As Zalsatec.Net.modelDataSetTableAdapters.cheminTableAdapter
    Friend WithEvents C1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents actualiser As System.Windows.Forms.ToolStripButton
    Friend WithEvents AjouterUnExamenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents bnt_ajouter_user As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SupprimerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CréerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents bnt_ajouter_examen As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SupprimerToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ActualiserToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DataGridViewImageColumn1 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents DataGridViewImageColumn2 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents DataGridViewImageColumn3 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents DataGridViewImageColumn4 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents AnneeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AnneeTableAdapter As Zalsatec.Net.modelDataSetTableAdapters.anneeTableAdapter
    Friend WithEvents Panel_code As System.Windows.Forms.Panel
    Friend WithEvents fermer_code As System.Windows.Forms.PictureBox
    Friend WithEvents UserlevelBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents UserlevelTableAdapter As Zalsatec.Net.modelDataSetTableAdapters.userlevelTableAdapter
    Friend WithEvents PasseDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Panel_administrer As System.Windows.Forms.Panel
    Friend WithEvents ServeurTextBox As System.Windows.Forms.TextBox
    Friend WithEvents reseau_Label As System.Windows.Forms.Label
    Friend WithEvents UtilisateurDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Liste_examenBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Liste_examenTableAdapter As Zalsatec.Net.modelDataSetTableAdapters.liste_examenTableAdapter
    Friend WithEvents Label_id As System.Windows.Forms.Label
    Friend WithEvents UtilisateurBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents UtilisateurTableAdapter As Zalsatec.Net.modelDataSetTableAdapters.utilisateurTableAdapter
    Friend WithEvents type_Label As System.Windows.Forms.Label
    Friend WithEvents creer_examenBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents combo_annee As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents bnt_creer As System.Windows.Forms.ToolStripButton
    Friend WithEvents annee_Label As System.Windows.Forms.Label
    Friend WithEvents ExamenBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ExamenTableAdapter As Zalsatec.Net.modelDataSetTableAdapters.examenTableAdapter
    Friend WithEvents examen_DataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents UtilisateurTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PrenomTextBox As System.Windows.Forms.TextBox
    Friend WithEvents NomTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Mot_passeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Code_adminTextBox As System.Windows.Forms.TextBox
    Friend WithEvents level_ComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents limitation_ComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Liste_examenDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents bnt_parametres As System.Windows.Forms.PictureBox
    Friend WithEvents choix_type As System.Windows.Forms.Label
    Friend WithEvents choix_BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents exam_Label As System.Windows.Forms.Label
    Friend WithEvents Panel_user As System.Windows.Forms.Panel
    Friend WithEvents Mes_liensBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Mes_liensTableAdapter As Zalsatec.Net.modelDataSetTableAdapters.mes_liensTableAdapter
    Friend WithEvents LienTextBox As System.Windows.Forms.TextBox
    Friend WithEvents creer As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents total_points As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents bilan As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents limitation_Panel As System.Windows.Forms.Panel
    Friend WithEvents bnt_valider_limitation As System.Windows.Forms.PictureBox
    Friend WithEvents bnt_limitation As System.Windows.Forms.PictureBox
    Friend WithEvents limitationTextBox As System.Windows.Forms.TextBox
    Friend WithEvents administrer_ToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents LogutilisateurBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Log_utilisateurTableAdapter As Zalsatec.Net.modelDataSetTableAdapters.log_utilisateurTableAdapter
    Friend WithEvents image_login As System.Windows.Forms.PictureBox
    Friend WithEvents OpenFileDialog_choix As System.Windows.Forms.OpenFileDialog
    Friend WithEvents x_deciduer As System.Windows.Forms.ComboBox
    Friend WithEvents liste_decideur As System.Windows.Forms.BindingSource
    Friend WithEvents choix_decideur As System.Windows.Forms.BindingSource
    Friend WithEvents level_DataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents bnt_level As System.Windows.Forms.PictureBox
    Friend WithEvents nom_decideur As System.Windows.Forms.ComboBox
    Friend WithEvents id_Label As System.Windows.Forms.Label
    Friend WithEvents EtapeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents EtapeTableAdapter As Zalsatec.Net.modelDataSetTableAdapters.etapeTableAdapter
    Friend WithEvents bnt_etape As System.Windows.Forms.PictureBox
    Friend WithEvents etat_ComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents passe As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents col_limitation As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents examBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents _level As System.Windows.Forms.Panel
    Friend WithEvents NiveauDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DesignationDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents ExamenDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents TypeexamenDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewComboBoxColumn
End Class
