<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class F_homonimies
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(F_homonimies))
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
        Me.HomonymieBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.HomonymieBindingSource = New System.Windows.Forms.BindingSource(Me.components)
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
        Me.bnt_trouver = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.CandidatBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.HomonymieDataGridView = New System.Windows.Forms.DataGridView()
        Me.CentreBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.EtablissementBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CentreBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.homonimies_ContextMenuStrip = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.SuivantToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrécédentToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SupprimerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CopierToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EnregistrerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ChargerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OleDbConnection1 = New System.Data.OleDb.OleDbConnection()
        Me.OleDbCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.DataGridViewImageColumn1 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.CentreetablissementBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CentreTableAdapter = New Zalsatec.Net.modelDataSetTableAdapters.centreTableAdapter()
        Me.JuryTableAdapter = New Zalsatec.Net.modelDataSetTableAdapters.juryTableAdapter()
        Me.EtablissementTableAdapter = New Zalsatec.Net.modelDataSetTableAdapters.etablissementTableAdapter()
        Me.CandidatTableAdapter = New Zalsatec.Net.modelDataSetTableAdapters.candidatTableAdapter()
        Me.HomonymieTableAdapter = New Zalsatec.Net.modelDataSetTableAdapters.homonymieTableAdapter()
        Me.N_ordreTextBox = New System.Windows.Forms.TextBox()
        Me.LogutilisateurBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Log_utilisateurTableAdapter = New Zalsatec.Net.modelDataSetTableAdapters.log_utilisateurTableAdapter()
        Me.x_centre = New System.Windows.Forms.Label()
        Me.x_etablissement = New System.Windows.Forms.Label()
        Me.x_n_ordre = New System.Windows.Forms.Label()
        Me.candidat_OleDbConnection = New System.Data.OleDb.OleDbConnection()
        Me.candidat_OleDbCommand = New System.Data.OleDb.OleDbCommand()
        Me.Column1 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.jury = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.HomonymieBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.HomonymieBindingNavigator.SuspendLayout()
        CType(Me.HomonymieBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ModelDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CandidatBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HomonymieDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CentreBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EtablissementBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CentreBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.homonimies_ContextMenuStrip.SuspendLayout()
        CType(Me.CentreetablissementBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LogutilisateurBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'HomonymieBindingNavigator
        '
        Me.HomonymieBindingNavigator.AddNewItem = Nothing
        Me.HomonymieBindingNavigator.BindingSource = Me.HomonymieBindingSource
        Me.HomonymieBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.HomonymieBindingNavigator.DeleteItem = Nothing
        Me.HomonymieBindingNavigator.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.HomonymieBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.bnt_trouver, Me.ToolStripLabel1})
        Me.HomonymieBindingNavigator.Location = New System.Drawing.Point(0, 561)
        Me.HomonymieBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.HomonymieBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.HomonymieBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.HomonymieBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.HomonymieBindingNavigator.Name = "HomonymieBindingNavigator"
        Me.HomonymieBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.HomonymieBindingNavigator.Size = New System.Drawing.Size(809, 25)
        Me.HomonymieBindingNavigator.TabIndex = 0
        Me.HomonymieBindingNavigator.Text = "BindingNavigator1"
        '
        'HomonymieBindingSource
        '
        Me.HomonymieBindingSource.DataMember = "homonymie"
        Me.HomonymieBindingSource.DataSource = Me.ModelDataSet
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
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 21)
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
        'bnt_trouver
        '
        Me.bnt_trouver.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bnt_trouver.Image = My.Resources.Resources.Orb_Search
        Me.bnt_trouver.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.bnt_trouver.Name = "bnt_trouver"
        Me.bnt_trouver.Size = New System.Drawing.Size(71, 22)
        Me.bnt_trouver.Text = "Trouver"
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(34, 22)
        Me.ToolStripLabel1.Text = "Prêt:"
        '
        'CandidatBindingSource
        '
        Me.CandidatBindingSource.DataMember = "candidat"
        Me.CandidatBindingSource.DataSource = Me.ModelDataSet
        '
        'HomonymieDataGridView
        '
        Me.HomonymieDataGridView.AllowUserToAddRows = False
        DataGridViewCellStyle12.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.HomonymieDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle12
        Me.HomonymieDataGridView.AutoGenerateColumns = False
        Me.HomonymieDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.HomonymieDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle13.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle13.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle13.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle13.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle13.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.HomonymieDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle13
        Me.HomonymieDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn2, Me.jury, Me.DataGridViewTextBoxColumn10})
        Me.HomonymieDataGridView.DataSource = Me.HomonymieBindingSource
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle14.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle14.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle14.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle14.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle14.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.HomonymieDataGridView.DefaultCellStyle = DataGridViewCellStyle14
        Me.HomonymieDataGridView.Location = New System.Drawing.Point(-1, 0)
        Me.HomonymieDataGridView.MultiSelect = False
        Me.HomonymieDataGridView.Name = "HomonymieDataGridView"
        Me.HomonymieDataGridView.ReadOnly = True
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle15.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle15.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle15.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle15.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle15.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.HomonymieDataGridView.RowHeadersDefaultCellStyle = DataGridViewCellStyle15
        Me.HomonymieDataGridView.RowTemplate.Height = 23
        Me.HomonymieDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.HomonymieDataGridView.Size = New System.Drawing.Size(808, 552)
        Me.HomonymieDataGridView.TabIndex = 1
        '
        'CentreBindingSource1
        '
        Me.CentreBindingSource1.DataMember = "centre"
        Me.CentreBindingSource1.DataSource = Me.ModelDataSet
        '
        'EtablissementBindingSource
        '
        Me.EtablissementBindingSource.DataMember = "etablissement"
        Me.EtablissementBindingSource.DataSource = Me.ModelDataSet
        '
        'CentreBindingSource
        '
        Me.CentreBindingSource.DataMember = "centre"
        Me.CentreBindingSource.DataSource = Me.ModelDataSet
        '
        'homonimies_ContextMenuStrip
        '
        Me.homonimies_ContextMenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SuivantToolStripMenuItem, Me.PrécédentToolStripMenuItem, Me.SupprimerToolStripMenuItem, Me.CopierToolStripMenuItem, Me.EnregistrerToolStripMenuItem, Me.ToolStripSeparator1, Me.ChargerToolStripMenuItem})
        Me.homonimies_ContextMenuStrip.Name = "ContextMenuStrip1"
        Me.homonimies_ContextMenuStrip.Size = New System.Drawing.Size(185, 142)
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
        'SupprimerToolStripMenuItem
        '
        Me.SupprimerToolStripMenuItem.Image = CType(resources.GetObject("SupprimerToolStripMenuItem.Image"), System.Drawing.Image)
        Me.SupprimerToolStripMenuItem.Name = "SupprimerToolStripMenuItem"
        Me.SupprimerToolStripMenuItem.Size = New System.Drawing.Size(184, 22)
        Me.SupprimerToolStripMenuItem.Text = "Supprimer"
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
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(181, 6)
        '
        'ChargerToolStripMenuItem
        '
        Me.ChargerToolStripMenuItem.Image = My.Resources.Resources.Orb_Search
        Me.ChargerToolStripMenuItem.Name = "ChargerToolStripMenuItem"
        Me.ChargerToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)
        Me.ChargerToolStripMenuItem.Size = New System.Drawing.Size(184, 22)
        Me.ChargerToolStripMenuItem.Text = "Chercher"
        '
        'OleDbCommand1
        '
        Me.OleDbCommand1.Connection = Me.OleDbConnection1
        Me.OleDbCommand1.UpdatedRowSource = System.Data.UpdateRowSource.OutputParameters
        '
        'DataGridViewImageColumn1
        '
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle16.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle16.NullValue = CType(resources.GetObject("DataGridViewCellStyle10.NullValue"), Object)
        Me.DataGridViewImageColumn1.DefaultCellStyle = DataGridViewCellStyle16
        Me.DataGridViewImageColumn1.HeaderText = "..."
        Me.DataGridViewImageColumn1.Image = My.Resources.Resources.permissions
        Me.DataGridViewImageColumn1.Name = "DataGridViewImageColumn1"
        Me.DataGridViewImageColumn1.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewImageColumn1.ToolTipText = "x"
        Me.DataGridViewImageColumn1.Width = 20
        '
        'CentreetablissementBindingSource
        '
        Me.CentreetablissementBindingSource.DataMember = "centreetablissement"
        Me.CentreetablissementBindingSource.DataSource = Me.CentreBindingSource
        '
        'CentreTableAdapter
        '
        Me.CentreTableAdapter.ClearBeforeFill = True
        '
        'JuryTableAdapter
        '
        Me.JuryTableAdapter.ClearBeforeFill = True
        '
        'EtablissementTableAdapter
        '
        Me.EtablissementTableAdapter.ClearBeforeFill = True
        '
        'CandidatTableAdapter
        '
        Me.CandidatTableAdapter.ClearBeforeFill = True
        '
        'HomonymieTableAdapter
        '
        Me.HomonymieTableAdapter.ClearBeforeFill = True
        '
        'N_ordreTextBox
        '
        Me.N_ordreTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.HomonymieBindingSource, "N_ordre", True))
        Me.N_ordreTextBox.Enabled = False
        Me.N_ordreTextBox.Location = New System.Drawing.Point(249, 543)
        Me.N_ordreTextBox.Name = "N_ordreTextBox"
        Me.N_ordreTextBox.Size = New System.Drawing.Size(0, 20)
        Me.N_ordreTextBox.TabIndex = 4
        Me.N_ordreTextBox.TabStop = False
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
        'x_centre
        '
        Me.x_centre.AutoSize = True
        Me.x_centre.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.HomonymieBindingSource, "centre", True))
        Me.x_centre.Location = New System.Drawing.Point(385, 325)
        Me.x_centre.Name = "x_centre"
        Me.x_centre.Size = New System.Drawing.Size(39, 13)
        Me.x_centre.TabIndex = 5
        Me.x_centre.Text = "Label1"
        '
        'x_etablissement
        '
        Me.x_etablissement.AutoSize = True
        Me.x_etablissement.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.HomonymieBindingSource, "N_etablissement", True))
        Me.x_etablissement.Location = New System.Drawing.Point(385, 325)
        Me.x_etablissement.Name = "x_etablissement"
        Me.x_etablissement.Size = New System.Drawing.Size(39, 13)
        Me.x_etablissement.TabIndex = 6
        Me.x_etablissement.Text = "Label1"
        '
        'x_n_ordre
        '
        Me.x_n_ordre.AutoSize = True
        Me.x_n_ordre.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.HomonymieBindingSource, "N_ordre", True))
        Me.x_n_ordre.Location = New System.Drawing.Point(385, 325)
        Me.x_n_ordre.Name = "x_n_ordre"
        Me.x_n_ordre.Size = New System.Drawing.Size(39, 13)
        Me.x_n_ordre.TabIndex = 7
        Me.x_n_ordre.Text = "Label1"
        '
        'candidat_OleDbCommand
        '
        Me.candidat_OleDbCommand.Connection = Me.candidat_OleDbConnection
        '
        'Column1
        '
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle17.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle17.NullValue = CType(resources.GetObject("DataGridViewCellStyle3.NullValue"), Object)
        Me.Column1.DefaultCellStyle = DataGridViewCellStyle17
        Me.Column1.HeaderText = "..."
        Me.Column1.Image = My.Resources.Resources.permissions
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        Me.Column1.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Column1.ToolTipText = "x"
        Me.Column1.Width = 20
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "prenom"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Prénom(s)"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Width = 150
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "nom"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Nom"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "ne"
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle18.Format = "d"
        DataGridViewCellStyle18.NullValue = Nothing
        Me.DataGridViewTextBoxColumn6.DefaultCellStyle = DataGridViewCellStyle18
        Me.DataGridViewTextBoxColumn6.HeaderText = "Né(e) le"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.Width = 70
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "lieu"
        Me.DataGridViewTextBoxColumn7.HeaderText = "à"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        Me.DataGridViewTextBoxColumn7.Width = 90
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "sexe"
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn8.DefaultCellStyle = DataGridViewCellStyle19
        Me.DataGridViewTextBoxColumn8.HeaderText = "S."
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        Me.DataGridViewTextBoxColumn8.Width = 20
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "N_etablissement"
        Me.DataGridViewTextBoxColumn2.DataSource = Me.EtablissementBindingSource
        Me.DataGridViewTextBoxColumn2.DisplayMember = "nom"
        Me.DataGridViewTextBoxColumn2.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.DataGridViewTextBoxColumn2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DataGridViewTextBoxColumn2.HeaderText = "Etablissement"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewTextBoxColumn2.ValueMember = "N_etablissement"
        Me.DataGridViewTextBoxColumn2.Width = 165
        '
        'jury
        '
        Me.jury.DataPropertyName = "jury"
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.jury.DefaultCellStyle = DataGridViewCellStyle20
        Me.jury.HeaderText = "Jury"
        Me.jury.Name = "jury"
        Me.jury.ReadOnly = True
        Me.jury.Width = 35
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "Eo"
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn10.DefaultCellStyle = DataGridViewCellStyle21
        Me.DataGridViewTextBoxColumn10.HeaderText = "Option/Section"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        '
        'F_homonimies
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(809, 586)
        Me.ContextMenuStrip = Me.homonimies_ContextMenuStrip
        Me.Controls.Add(Me.HomonymieDataGridView)
        Me.Controls.Add(Me.x_n_ordre)
        Me.Controls.Add(Me.x_etablissement)
        Me.Controls.Add(Me.x_centre)
        Me.Controls.Add(Me.N_ordreTextBox)
        Me.Controls.Add(Me.HomonymieBindingNavigator)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "F_homonimies"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "HOMONYMIES"
        Me.TopMost = True
        CType(Me.HomonymieBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.HomonymieBindingNavigator.ResumeLayout(False)
        Me.HomonymieBindingNavigator.PerformLayout()
        CType(Me.HomonymieBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ModelDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CandidatBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HomonymieDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CentreBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EtablissementBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CentreBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.homonimies_ContextMenuStrip.ResumeLayout(False)
        CType(Me.CentreetablissementBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LogutilisateurBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ModelDataSet As Zalsatec.Net.modelDataSet
    Friend WithEvents HomonymieBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents HomonymieDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents CentreBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CentreTableAdapter As Zalsatec.Net.modelDataSetTableAdapters.centreTableAdapter
    Friend WithEvents JuryTableAdapter As Zalsatec.Net.modelDataSetTableAdapters.juryTableAdapter
    Friend WithEvents homonimies_ContextMenuStrip As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ChargerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SuivantToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrécédentToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SupprimerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EnregistrerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents EtablissementBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents EtablissementTableAdapter As Zalsatec.Net.modelDataSetTableAdapters.etablissementTableAdapter
    Friend WithEvents CandidatBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CandidatTableAdapter As Zalsatec.Net.modelDataSetTableAdapters.candidatTableAdapter
    Friend WithEvents OleDbConnection1 As System.Data.OleDb.OleDbConnection
    Friend WithEvents OleDbCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents CentreetablissementBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataGridViewImageColumn1 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents HomonymieBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents HomonymieTableAdapter As Zalsatec.Net.modelDataSetTableAdapters.homonymieTableAdapter
    Friend WithEvents N_ordreTextBox As System.Windows.Forms.TextBox
    Friend WithEvents bnt_trouver As System.Windows.Forms.ToolStripButton
    Friend WithEvents CopierToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LogutilisateurBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Log_utilisateurTableAdapter As Zalsatec.Net.modelDataSetTableAdapters.log_utilisateurTableAdapter
    Friend WithEvents CentreBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents x_centre As System.Windows.Forms.Label
    Friend WithEvents x_etablissement As System.Windows.Forms.Label
    Friend WithEvents x_n_ordre As System.Windows.Forms.Label
    Friend WithEvents candidat_OleDbConnection As System.Data.OleDb.OleDbConnection
    Friend WithEvents candidat_OleDbCommand As System.Data.OleDb.OleDbCommand
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents jury As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
