<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class F_numero_inscrit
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
        Me.components = New System.ComponentModel.Container()
        Dim Label2 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(F_numero_inscrit))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.label_option = New System.Windows.Forms.Label()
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
        Me.bnt_creer = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.CentreBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.mon_code = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.fermer_code = New System.Windows.Forms.PictureBox()
        Me.JuryComboBox = New System.Windows.Forms.ComboBox()
        Me.JuryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CentreComboBox = New System.Windows.Forms.ComboBox()
        Me.RcentreBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.creer_ContextMenuStrip = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.SuivantToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrécédentToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CopierToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.EnregisterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CréerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ChargerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TriSimpleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ParDéfautToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.JuryTableAdapter = New Zalsatec.Net.modelDataSetTableAdapters.juryTableAdapter()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.CandidatDataGridView = New System.Windows.Forms.DataGridView()
        Me.R_centreTableAdapter = New Zalsatec.Net.modelDataSetTableAdapters.r_centreTableAdapter()
        Me.Panel_code = New System.Windows.Forms.Panel()
        Me.Label_bac = New System.Windows.Forms.Label()
        Me.OleDbConnection1 = New System.Data.OleDb.OleDbConnection()
        Me.OleDbCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.etape_Label = New System.Windows.Forms.Label()
        Me.LogutilisateurBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Log_utilisateurTableAdapter = New Zalsatec.Net.modelDataSetTableAdapters.log_utilisateurTableAdapter()
        Me.choix_option = New System.Windows.Forms.ComboBox()
        Me.DataGridViewTextBoxColumn75 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn63 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.col_cand = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.col_diplome = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.col_lv1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn60 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn64 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn65 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn74 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn76 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Ef = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Label2 = New System.Windows.Forms.Label()
        CType(Me.ModelDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CandidatBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CandidatBindingNavigator.SuspendLayout()
        CType(Me.CandidatBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CentreBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fermer_code, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.JuryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RcentreBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.creer_ContextMenuStrip.SuspendLayout()
        CType(Me.CandidatDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_code.SuspendLayout()
        CType(Me.LogutilisateurBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label2.Location = New System.Drawing.Point(2, 542)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(54, 13)
        Label2.TabIndex = 28
        Label2.Text = "CENTRE:"
        '
        'label_option
        '
        Me.label_option.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_option.Location = New System.Drawing.Point(351, 543)
        Me.label_option.Name = "label_option"
        Me.label_option.Size = New System.Drawing.Size(51, 13)
        Me.label_option.TabIndex = 169
        Me.label_option.Text = "OPTION:"
        Me.label_option.TextAlign = System.Drawing.ContentAlignment.TopRight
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
        Me.CandidatBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.bnt_creer, Me.ToolStripButton3, Me.ToolStripLabel1})
        Me.CandidatBindingNavigator.Location = New System.Drawing.Point(0, 561)
        Me.CandidatBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.CandidatBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.CandidatBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.CandidatBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.CandidatBindingNavigator.Name = "CandidatBindingNavigator"
        Me.CandidatBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.CandidatBindingNavigator.Size = New System.Drawing.Size(809, 25)
        Me.CandidatBindingNavigator.TabIndex = 3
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
        'bnt_creer
        '
        Me.bnt_creer.Enabled = False
        Me.bnt_creer.Image = My.Resources.Resources.go
        Me.bnt_creer.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.bnt_creer.Name = "bnt_creer"
        Me.bnt_creer.Size = New System.Drawing.Size(74, 22)
        Me.bnt_creer.Text = "N°Table"
        Me.bnt_creer.ToolTipText = "Créer les numéros d'inscrit"
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripButton3.Image = My.Resources.Resources.transfert
        Me.ToolStripButton3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.Size = New System.Drawing.Size(71, 22)
        Me.ToolStripButton3.Text = "Charger"
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(34, 22)
        Me.ToolStripLabel1.Text = "Prêt:"
        '
        'CentreBindingSource
        '
        Me.CentreBindingSource.DataMember = "centre"
        Me.CentreBindingSource.DataSource = Me.ModelDataSet
        '
        'mon_code
        '
        Me.mon_code.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.mon_code.Location = New System.Drawing.Point(43, 4)
        Me.mon_code.Name = "mon_code"
        Me.mon_code.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.mon_code.Size = New System.Drawing.Size(65, 13)
        Me.mon_code.TabIndex = 0
        Me.mon_code.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(5, 4)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(38, 13)
        Me.Label6.TabIndex = 30
        Me.Label6.Text = "Code :"
        '
        'fermer_code
        '
        Me.fermer_code.Cursor = System.Windows.Forms.Cursors.Hand
        Me.fermer_code.Image = My.Resources.Resources.fermer
        Me.fermer_code.Location = New System.Drawing.Point(113, 2)
        Me.fermer_code.Name = "fermer_code"
        Me.fermer_code.Size = New System.Drawing.Size(17, 16)
        Me.fermer_code.TabIndex = 29
        Me.fermer_code.TabStop = False
        '
        'JuryComboBox
        '
        Me.JuryComboBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.JuryComboBox.Cursor = System.Windows.Forms.Cursors.Hand
        Me.JuryComboBox.DataSource = Me.JuryBindingSource
        Me.JuryComboBox.DisplayMember = "nom_jury"
        Me.JuryComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.JuryComboBox.FormattingEnabled = True
        Me.JuryComboBox.Location = New System.Drawing.Point(407, 539)
        Me.JuryComboBox.MaxDropDownItems = 4
        Me.JuryComboBox.Name = "JuryComboBox"
        Me.JuryComboBox.Size = New System.Drawing.Size(79, 21)
        Me.JuryComboBox.TabIndex = 4
        Me.JuryComboBox.TabStop = False
        Me.JuryComboBox.ValueMember = "nom_jury"
        '
        'JuryBindingSource
        '
        Me.JuryBindingSource.DataMember = "jury"
        Me.JuryBindingSource.DataSource = Me.ModelDataSet
        '
        'CentreComboBox
        '
        Me.CentreComboBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CentreComboBox.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CentreComboBox.DataSource = Me.RcentreBindingSource
        Me.CentreComboBox.DisplayMember = "c4"
        Me.CentreComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CentreComboBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CentreComboBox.FormattingEnabled = True
        Me.CentreComboBox.Location = New System.Drawing.Point(59, 538)
        Me.CentreComboBox.MaxDropDownItems = 4
        Me.CentreComboBox.Name = "CentreComboBox"
        Me.CentreComboBox.Size = New System.Drawing.Size(284, 21)
        Me.CentreComboBox.TabIndex = 1
        Me.CentreComboBox.TabStop = False
        Me.CentreComboBox.ValueMember = "N_centre"
        '
        'RcentreBindingSource
        '
        Me.RcentreBindingSource.DataMember = "r_centre"
        Me.RcentreBindingSource.DataSource = Me.ModelDataSet
        '
        'creer_ContextMenuStrip
        '
        Me.creer_ContextMenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SuivantToolStripMenuItem, Me.PrécédentToolStripMenuItem, Me.CopierToolStripMenuItem, Me.ToolStripSeparator1, Me.EnregisterToolStripMenuItem, Me.CréerToolStripMenuItem, Me.ChargerToolStripMenuItem})
        Me.creer_ContextMenuStrip.Name = "ContextMenuStrip1"
        Me.creer_ContextMenuStrip.Size = New System.Drawing.Size(185, 142)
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
        'CopierToolStripMenuItem
        '
        Me.CopierToolStripMenuItem.Image = My.Resources.Resources.fichier
        Me.CopierToolStripMenuItem.Name = "CopierToolStripMenuItem"
        Me.CopierToolStripMenuItem.Size = New System.Drawing.Size(184, 22)
        Me.CopierToolStripMenuItem.Text = "Copier"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(181, 6)
        '
        'EnregisterToolStripMenuItem
        '
        Me.EnregisterToolStripMenuItem.Image = My.Resources.Resources.enregistrer
        Me.EnregisterToolStripMenuItem.Name = "EnregisterToolStripMenuItem"
        Me.EnregisterToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.E), System.Windows.Forms.Keys)
        Me.EnregisterToolStripMenuItem.Size = New System.Drawing.Size(184, 22)
        Me.EnregisterToolStripMenuItem.Text = "Enregistrer"
        '
        'CréerToolStripMenuItem
        '
        Me.CréerToolStripMenuItem.Image = My.Resources.Resources.annuler_filtre
        Me.CréerToolStripMenuItem.Name = "CréerToolStripMenuItem"
        Me.CréerToolStripMenuItem.Size = New System.Drawing.Size(184, 22)
        Me.CréerToolStripMenuItem.Text = "Créer"
        '
        'ChargerToolStripMenuItem
        '
        Me.ChargerToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TriSimpleToolStripMenuItem, Me.ParDéfautToolStripMenuItem})
        Me.ChargerToolStripMenuItem.Image = My.Resources.Resources.transfert
        Me.ChargerToolStripMenuItem.Name = "ChargerToolStripMenuItem"
        Me.ChargerToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)
        Me.ChargerToolStripMenuItem.Size = New System.Drawing.Size(184, 22)
        Me.ChargerToolStripMenuItem.Text = "Charger"
        '
        'TriSimpleToolStripMenuItem
        '
        Me.TriSimpleToolStripMenuItem.Image = My.Resources.Resources.Doc_att
        Me.TriSimpleToolStripMenuItem.Name = "TriSimpleToolStripMenuItem"
        Me.TriSimpleToolStripMenuItem.Size = New System.Drawing.Size(136, 22)
        Me.TriSimpleToolStripMenuItem.Text = "Tri simple"
        '
        'ParDéfautToolStripMenuItem
        '
        Me.ParDéfautToolStripMenuItem.Image = My.Resources.Resources.Doc_att
        Me.ParDéfautToolStripMenuItem.Name = "ParDéfautToolStripMenuItem"
        Me.ParDéfautToolStripMenuItem.Size = New System.Drawing.Size(136, 22)
        Me.ParDéfautToolStripMenuItem.Text = "Par défaut"
        '
        'JuryTableAdapter
        '
        Me.JuryTableAdapter.ClearBeforeFill = True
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
        Me.CandidatDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn75, Me.DataGridViewTextBoxColumn63, Me.col_cand, Me.col_diplome, Me.col_lv1, Me.DataGridViewTextBoxColumn60, Me.DataGridViewTextBoxColumn64, Me.DataGridViewTextBoxColumn65, Me.DataGridViewTextBoxColumn74, Me.DataGridViewTextBoxColumn76, Me.Ef})
        Me.CandidatDataGridView.DataSource = Me.CandidatBindingSource
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.CandidatDataGridView.DefaultCellStyle = DataGridViewCellStyle2
        Me.CandidatDataGridView.Location = New System.Drawing.Point(-1, 0)
        Me.CandidatDataGridView.Name = "CandidatDataGridView"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.CandidatDataGridView.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.CandidatDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.CandidatDataGridView.Size = New System.Drawing.Size(810, 529)
        Me.CandidatDataGridView.TabIndex = 10
        '
        'R_centreTableAdapter
        '
        Me.R_centreTableAdapter.ClearBeforeFill = True
        '
        'Panel_code
        '
        Me.Panel_code.Controls.Add(Me.mon_code)
        Me.Panel_code.Controls.Add(Me.Label6)
        Me.Panel_code.Controls.Add(Me.fermer_code)
        Me.Panel_code.Location = New System.Drawing.Point(678, 561)
        Me.Panel_code.Name = "Panel_code"
        Me.Panel_code.Size = New System.Drawing.Size(130, 22)
        Me.Panel_code.TabIndex = 12
        Me.Panel_code.Visible = False
        '
        'Label_bac
        '
        Me.Label_bac.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CandidatBindingSource, "diplome", True))
        Me.Label_bac.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_bac.Location = New System.Drawing.Point(707, 542)
        Me.Label_bac.Name = "Label_bac"
        Me.Label_bac.Size = New System.Drawing.Size(0, 14)
        Me.Label_bac.TabIndex = 12
        Me.Label_bac.Text = "diplome"
        Me.Label_bac.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label_bac.UseWaitCursor = True
        '
        'OleDbCommand1
        '
        Me.OleDbCommand1.Connection = Me.OleDbConnection1
        '
        'etape_Label
        '
        Me.etape_Label.Location = New System.Drawing.Point(404, 287)
        Me.etape_Label.Name = "etape_Label"
        Me.etape_Label.Size = New System.Drawing.Size(0, 13)
        Me.etape_Label.TabIndex = 112
        Me.etape_Label.Text = "etape"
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
        'choix_option
        '
        Me.choix_option.Cursor = System.Windows.Forms.Cursors.Hand
        Me.choix_option.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.choix_option.FormattingEnabled = True
        Me.choix_option.Items.AddRange(New Object() {"-", "FRANCAIS", "FRANCO-ARABE", "ARABE"})
        Me.choix_option.Location = New System.Drawing.Point(408, 539)
        Me.choix_option.Name = "choix_option"
        Me.choix_option.Size = New System.Drawing.Size(126, 21)
        Me.choix_option.TabIndex = 168
        '
        'DataGridViewTextBoxColumn75
        '
        Me.DataGridViewTextBoxColumn75.DataPropertyName = "Eo"
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.DataGridViewTextBoxColumn75.DefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridViewTextBoxColumn75.HeaderText = "Section/Option"
        Me.DataGridViewTextBoxColumn75.Name = "DataGridViewTextBoxColumn75"
        '
        'DataGridViewTextBoxColumn63
        '
        Me.DataGridViewTextBoxColumn63.DataPropertyName = "jury"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn63.DefaultCellStyle = DataGridViewCellStyle5
        Me.DataGridViewTextBoxColumn63.HeaderText = "Jury"
        Me.DataGridViewTextBoxColumn63.Name = "DataGridViewTextBoxColumn63"
        Me.DataGridViewTextBoxColumn63.Width = 30
        '
        'col_cand
        '
        Me.col_cand.DataPropertyName = "Candidature"
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.col_cand.DefaultCellStyle = DataGridViewCellStyle6
        Me.col_cand.HeaderText = "Candidature"
        Me.col_cand.Name = "col_cand"
        Me.col_cand.Width = 70
        '
        'col_diplome
        '
        Me.col_diplome.DataPropertyName = "diplome"
        Me.col_diplome.HeaderText = "Diplome"
        Me.col_diplome.Name = "col_diplome"
        Me.col_diplome.Visible = False
        Me.col_diplome.Width = 70
        '
        'col_lv1
        '
        Me.col_lv1.DataPropertyName = "lv1"
        Me.col_lv1.HeaderText = "Lv1"
        Me.col_lv1.Name = "col_lv1"
        Me.col_lv1.Visible = False
        Me.col_lv1.Width = 70
        '
        'DataGridViewTextBoxColumn60
        '
        Me.DataGridViewTextBoxColumn60.DataPropertyName = "N_inscrit"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle7.BackColor = System.Drawing.Color.Yellow
        Me.DataGridViewTextBoxColumn60.DefaultCellStyle = DataGridViewCellStyle7
        Me.DataGridViewTextBoxColumn60.HeaderText = "N°Table"
        Me.DataGridViewTextBoxColumn60.Name = "DataGridViewTextBoxColumn60"
        Me.DataGridViewTextBoxColumn60.Width = 50
        '
        'DataGridViewTextBoxColumn64
        '
        Me.DataGridViewTextBoxColumn64.DataPropertyName = "nom"
        DataGridViewCellStyle8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.DataGridViewTextBoxColumn64.DefaultCellStyle = DataGridViewCellStyle8
        Me.DataGridViewTextBoxColumn64.HeaderText = "Nom"
        Me.DataGridViewTextBoxColumn64.Name = "DataGridViewTextBoxColumn64"
        Me.DataGridViewTextBoxColumn64.ReadOnly = True
        Me.DataGridViewTextBoxColumn64.Width = 80
        '
        'DataGridViewTextBoxColumn65
        '
        Me.DataGridViewTextBoxColumn65.DataPropertyName = "prenom"
        Me.DataGridViewTextBoxColumn65.HeaderText = "Prénom(s)"
        Me.DataGridViewTextBoxColumn65.Name = "DataGridViewTextBoxColumn65"
        Me.DataGridViewTextBoxColumn65.ReadOnly = True
        Me.DataGridViewTextBoxColumn65.Width = 150
        '
        'DataGridViewTextBoxColumn74
        '
        Me.DataGridViewTextBoxColumn74.DataPropertyName = "lv2"
        DataGridViewCellStyle9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DataGridViewTextBoxColumn74.DefaultCellStyle = DataGridViewCellStyle9
        Me.DataGridViewTextBoxColumn74.HeaderText = "E.Particulière.1"
        Me.DataGridViewTextBoxColumn74.Name = "DataGridViewTextBoxColumn74"
        Me.DataGridViewTextBoxColumn74.Width = 90
        '
        'DataGridViewTextBoxColumn76
        '
        Me.DataGridViewTextBoxColumn76.DataPropertyName = "Ep"
        Me.DataGridViewTextBoxColumn76.HeaderText = "E.Particulière.2"
        Me.DataGridViewTextBoxColumn76.Name = "DataGridViewTextBoxColumn76"
        Me.DataGridViewTextBoxColumn76.Width = 90
        '
        'Ef
        '
        Me.Ef.DataPropertyName = "Ef"
        Me.Ef.HeaderText = "E.Facultative"
        Me.Ef.Name = "Ef"
        Me.Ef.Width = 90
        '
        'F_numero_inscrit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(809, 586)
        Me.ContextMenuStrip = Me.creer_ContextMenuStrip
        Me.Controls.Add(Me.label_option)
        Me.Controls.Add(Me.etape_Label)
        Me.Controls.Add(Me.Panel_code)
        Me.Controls.Add(Me.Label_bac)
        Me.Controls.Add(Me.JuryComboBox)
        Me.Controls.Add(Me.CentreComboBox)
        Me.Controls.Add(Label2)
        Me.Controls.Add(Me.CandidatBindingNavigator)
        Me.Controls.Add(Me.CandidatDataGridView)
        Me.Controls.Add(Me.choix_option)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "F_numero_inscrit"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "NUMEROS DE TABLE"
        Me.TopMost = True
        CType(Me.ModelDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CandidatBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CandidatBindingNavigator.ResumeLayout(False)
        Me.CandidatBindingNavigator.PerformLayout()
        CType(Me.CandidatBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CentreBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fermer_code, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.JuryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RcentreBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.creer_ContextMenuStrip.ResumeLayout(False)
        CType(Me.CandidatDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_code.ResumeLayout(False)
        Me.Panel_code.PerformLayout()
        CType(Me.LogutilisateurBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ModelDataSet As Zalsatec.Net.modelDataSet
    Friend WithEvents CandidatTableAdapter As Zalsatec.Net.modelDataSetTableAdapters.candidatTableAdapter
    Friend WithEvents CandidatBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CentreBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents JuryComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents CentreComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents creer_ContextMenuStrip As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ChargerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SuivantToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrécédentToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EnregisterToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CréerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents JuryTableAdapter As Zalsatec.Net.modelDataSetTableAdapters.juryTableAdapter
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn21 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn55 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn54 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn22 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn23 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn24 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn25 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn26 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn27 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn28 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn29 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn30 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn31 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn32 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn33 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn34 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn35 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn36 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn37 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn38 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn39 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn40 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn41 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn42 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn43 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn44 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn45 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn46 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn47 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn48 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn49 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn50 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn51 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn52 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn53 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn56 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn57 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn58 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents CandidatBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CandidatDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents RcentreBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents R_centreTableAdapter As Zalsatec.Net.modelDataSetTableAdapters.r_centreTableAdapter
    Friend WithEvents JuryBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents mon_code As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents fermer_code As System.Windows.Forms.PictureBox
    Friend WithEvents Panel_code As System.Windows.Forms.Panel
    Friend WithEvents Label_bac As System.Windows.Forms.Label
    Friend WithEvents bnt_creer As System.Windows.Forms.ToolStripButton
    Friend WithEvents CopierToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OleDbConnection1 As System.Data.OleDb.OleDbConnection
    Friend WithEvents OleDbCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents etape_Label As System.Windows.Forms.Label
    Friend WithEvents LogutilisateurBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Log_utilisateurTableAdapter As Zalsatec.Net.modelDataSetTableAdapters.log_utilisateurTableAdapter
    Friend WithEvents TriSimpleToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ParDéfautToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents choix_option As System.Windows.Forms.ComboBox
    Friend WithEvents label_option As System.Windows.Forms.Label
    Friend WithEvents ToolStripButton3 As System.Windows.Forms.ToolStripButton
    Friend WithEvents DataGridViewTextBoxColumn75 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn63 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents col_cand As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents col_diplome As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents col_lv1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn60 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn64 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn65 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn74 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn76 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Ef As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
