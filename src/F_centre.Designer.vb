<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class F_centre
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
        Dim N_centreLabel As System.Windows.Forms.Label
        Dim C1Label As System.Windows.Forms.Label
        Dim C2Label As System.Windows.Forms.Label
        Dim ExamenLabel As System.Windows.Forms.Label
        Dim C4Label As System.Windows.Forms.Label
        Dim TelLabel As System.Windows.Forms.Label
        Dim AdresseLabel As System.Windows.Forms.Label
        Dim LocaliteLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(F_centre))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle27 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.CentreBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.CentreBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ModelDataSet = New modelDataSet()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.CentreBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.bnt_rechercher = New System.Windows.Forms.ToolStripButton()
        Me.bnt_parametres = New System.Windows.Forms.ToolStripButton()
        Me.charger = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.CentreDataGridView = New System.Windows.Forms.DataGridView()
        Me.ExamenTextBox = New System.Windows.Forms.TextBox()
        Me.mon_centre = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.mon_iden = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.fermer_centre = New System.Windows.Forms.PictureBox()
        Me.etablissement_ContextMenuStrip = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.AjouterUnÉtablissementToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AjouterUnJuryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.EnregistrerToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.EtablissementDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.AutreBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Column1 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.CentreetablissementBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.fermer_etab = New System.Windows.Forms.PictureBox()
        Me.N_centreTextBox = New System.Windows.Forms.TextBox()
        Me.C1TextBox = New System.Windows.Forms.TextBox()
        Me.C2TextBox = New System.Windows.Forms.TextBox()
        Me.C4TextBox = New System.Windows.Forms.TextBox()
        Me.TelTextBox = New System.Windows.Forms.TextBox()
        Me.AdresseTextBox = New System.Windows.Forms.TextBox()
        Me.LocaliteTextBox = New System.Windows.Forms.TextBox()
        Me.num = New System.Windows.Forms.TextBox()
        Me.centre_ContextMenuStrip = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.SuivantToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrécédentToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.SupprimerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EnregistrerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.RechercherToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DéactiverToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ChargerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DataGridViewImageColumn1 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.Panel_centre = New System.Windows.Forms.Panel()
        Me.Panel_rechercher = New System.Windows.Forms.Panel()
        Me.fermer_rechercher = New System.Windows.Forms.PictureBox()
        Me.Panel_etablissement = New System.Windows.Forms.Panel()
        Me.CentreTableAdapter = New modelDataSetTableAdapters.centreTableAdapter()
        Me.EtablissementBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.EtablissementTableAdapter = New modelDataSetTableAdapters.etablissementTableAdapter()
        Me.AutreTableAdapter = New modelDataSetTableAdapters.autreTableAdapter()
        Me.LogutilisateurBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Log_utilisateurTableAdapter = New modelDataSetTableAdapters.log_utilisateurTableAdapter()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.localite = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.annee = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewImageColumn()
        N_centreLabel = New System.Windows.Forms.Label()
        C1Label = New System.Windows.Forms.Label()
        C2Label = New System.Windows.Forms.Label()
        ExamenLabel = New System.Windows.Forms.Label()
        C4Label = New System.Windows.Forms.Label()
        TelLabel = New System.Windows.Forms.Label()
        AdresseLabel = New System.Windows.Forms.Label()
        LocaliteLabel = New System.Windows.Forms.Label()
        CType(Me.CentreBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CentreBindingNavigator.SuspendLayout()
        CType(Me.CentreBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ModelDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CentreDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fermer_centre, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.etablissement_ContextMenuStrip.SuspendLayout()
        CType(Me.EtablissementDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AutreBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CentreetablissementBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fermer_etab, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.centre_ContextMenuStrip.SuspendLayout()
        Me.Panel_centre.SuspendLayout()
        Me.Panel_rechercher.SuspendLayout()
        CType(Me.fermer_rechercher, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_etablissement.SuspendLayout()
        CType(Me.EtablissementBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LogutilisateurBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'N_centreLabel
        '
        N_centreLabel.AutoSize = True
        N_centreLabel.Location = New System.Drawing.Point(317, 4)
        N_centreLabel.Name = "N_centreLabel"
        N_centreLabel.Size = New System.Drawing.Size(66, 13)
        N_centreLabel.TabIndex = 0
        N_centreLabel.Text = "N°CENTRE:"
        '
        'C1Label
        '
        C1Label.AutoSize = True
        C1Label.Location = New System.Drawing.Point(4, 30)
        C1Label.Name = "C1Label"
        C1Label.Size = New System.Drawing.Size(20, 13)
        C1Label.TabIndex = 2
        C1Label.Text = "IA:"
        '
        'C2Label
        '
        C2Label.AutoSize = True
        C2Label.Location = New System.Drawing.Point(209, 30)
        C2Label.Name = "C2Label"
        C2Label.Size = New System.Drawing.Size(26, 13)
        C2Label.TabIndex = 4
        C2Label.Text = "IEF:"
        '
        'ExamenLabel
        '
        ExamenLabel.AutoSize = True
        ExamenLabel.Location = New System.Drawing.Point(234, 144)
        ExamenLabel.Name = "ExamenLabel"
        ExamenLabel.Size = New System.Drawing.Size(55, 13)
        ExamenLabel.TabIndex = 14
        ExamenLabel.Text = "EXAMEN:"
        '
        'C4Label
        '
        C4Label.AutoSize = True
        C4Label.Location = New System.Drawing.Point(4, 56)
        C4Label.Name = "C4Label"
        C4Label.Size = New System.Drawing.Size(54, 13)
        C4Label.TabIndex = 6
        C4Label.Text = "CENTRE:"
        '
        'TelLabel
        '
        TelLabel.AutoSize = True
        TelLabel.Location = New System.Drawing.Point(32, 128)
        TelLabel.Name = "TelLabel"
        TelLabel.Size = New System.Drawing.Size(30, 13)
        TelLabel.TabIndex = 10
        TelLabel.Text = "TEL:"
        '
        'AdresseLabel
        '
        AdresseLabel.AutoSize = True
        AdresseLabel.Location = New System.Drawing.Point(4, 82)
        AdresseLabel.Name = "AdresseLabel"
        AdresseLabel.Size = New System.Drawing.Size(61, 13)
        AdresseLabel.TabIndex = 8
        AdresseLabel.Text = "ADRESSE:"
        '
        'LocaliteLabel
        '
        LocaliteLabel.AutoSize = True
        LocaliteLabel.Location = New System.Drawing.Point(234, 123)
        LocaliteLabel.Name = "LocaliteLabel"
        LocaliteLabel.Size = New System.Drawing.Size(61, 13)
        LocaliteLabel.TabIndex = 12
        LocaliteLabel.Text = "LOCALITE:"
        '
        'CentreBindingNavigator
        '
        Me.CentreBindingNavigator.AddNewItem = Nothing
        Me.CentreBindingNavigator.BindingSource = Me.CentreBindingSource
        Me.CentreBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.CentreBindingNavigator.DeleteItem = Nothing
        Me.CentreBindingNavigator.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.CentreBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.CentreBindingNavigatorSaveItem, Me.BindingNavigatorDeleteItem, Me.bnt_rechercher, Me.bnt_parametres, Me.charger, Me.ToolStripLabel1})
        Me.CentreBindingNavigator.Location = New System.Drawing.Point(0, 561)
        Me.CentreBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.CentreBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.CentreBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.CentreBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.CentreBindingNavigator.Name = "CentreBindingNavigator"
        Me.CentreBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.CentreBindingNavigator.Size = New System.Drawing.Size(809, 25)
        Me.CentreBindingNavigator.TabIndex = 0
        Me.CentreBindingNavigator.Text = "BindingNavigator1"
        '
        'CentreBindingSource
        '
        Me.CentreBindingSource.DataMember = "centre"
        Me.CentreBindingSource.DataSource = Me.ModelDataSet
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
        'CentreBindingNavigatorSaveItem
        '
        Me.CentreBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.CentreBindingNavigatorSaveItem.Image = CType(resources.GetObject("CentreBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.CentreBindingNavigatorSaveItem.Name = "CentreBindingNavigatorSaveItem"
        Me.CentreBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.CentreBindingNavigatorSaveItem.Text = "Enregistrer les données"
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorDeleteItem.Text = "Supprimer"
        '
        'bnt_rechercher
        '
        Me.bnt_rechercher.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.bnt_rechercher.Image = My.Resources.Resources.Orb_Search
        Me.bnt_rechercher.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.bnt_rechercher.Name = "bnt_rechercher"
        Me.bnt_rechercher.Size = New System.Drawing.Size(23, 22)
        Me.bnt_rechercher.Text = "Rechercher"
        '
        'bnt_parametres
        '
        Me.bnt_parametres.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.bnt_parametres.Image = My.Resources.Resources.parametres1
        Me.bnt_parametres.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.bnt_parametres.Name = "bnt_parametres"
        Me.bnt_parametres.Size = New System.Drawing.Size(23, 22)
        Me.bnt_parametres.Text = "Paramétres"
        '
        'charger
        '
        Me.charger.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.charger.Image = My.Resources.Resources.transfert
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
        'CentreDataGridView
        '
        Me.CentreDataGridView.AllowUserToAddRows = False
        Me.CentreDataGridView.AutoGenerateColumns = False
        Me.CentreDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.CentreDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.CentreDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.CentreDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn4, Me.localite, Me.annee, Me.Column3})
        Me.CentreDataGridView.DataSource = Me.CentreBindingSource
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.CentreDataGridView.DefaultCellStyle = DataGridViewCellStyle4
        Me.CentreDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.CentreDataGridView.Name = "CentreDataGridView"
        Me.CentreDataGridView.ReadOnly = True
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.CentreDataGridView.RowHeadersDefaultCellStyle = DataGridViewCellStyle5
        Me.CentreDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.CentreDataGridView.Size = New System.Drawing.Size(808, 397)
        Me.CentreDataGridView.TabIndex = 0
        Me.CentreDataGridView.TabStop = False
        '
        'ExamenTextBox
        '
        Me.ExamenTextBox.BackColor = System.Drawing.Color.White
        Me.ExamenTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ExamenTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CentreBindingSource, "examen", True))
        Me.ExamenTextBox.Enabled = False
        Me.ExamenTextBox.Location = New System.Drawing.Point(302, 146)
        Me.ExamenTextBox.Name = "ExamenTextBox"
        Me.ExamenTextBox.Size = New System.Drawing.Size(132, 13)
        Me.ExamenTextBox.TabIndex = 15
        Me.ExamenTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'mon_centre
        '
        Me.mon_centre.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.mon_centre.Location = New System.Drawing.Point(237, 2)
        Me.mon_centre.Name = "mon_centre"
        Me.mon_centre.Size = New System.Drawing.Size(175, 20)
        Me.mon_centre.TabIndex = 3
        Me.mon_centre.TabStop = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(181, 5)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(54, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "CENTRE:"
        '
        'mon_iden
        '
        Me.mon_iden.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.mon_iden.Location = New System.Drawing.Point(67, 2)
        Me.mon_iden.Name = "mon_iden"
        Me.mon_iden.Size = New System.Drawing.Size(95, 20)
        Me.mon_iden.TabIndex = 1
        Me.mon_iden.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(4, 5)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(26, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "IEF:"
        '
        'fermer_centre
        '
        Me.fermer_centre.Cursor = System.Windows.Forms.Cursors.Hand
        Me.fermer_centre.Image = My.Resources.Resources.fermer
        Me.fermer_centre.Location = New System.Drawing.Point(790, 1)
        Me.fermer_centre.Name = "fermer_centre"
        Me.fermer_centre.Size = New System.Drawing.Size(17, 16)
        Me.fermer_centre.TabIndex = 28
        Me.fermer_centre.TabStop = False
        '
        'etablissement_ContextMenuStrip
        '
        Me.etablissement_ContextMenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AjouterUnÉtablissementToolStripMenuItem, Me.AjouterUnJuryToolStripMenuItem, Me.ToolStripSeparator3, Me.EnregistrerToolStripMenuItem1})
        Me.etablissement_ContextMenuStrip.Name = "ContextMenuStrip2"
        Me.etablissement_ContextMenuStrip.Size = New System.Drawing.Size(221, 76)
        '
        'AjouterUnÉtablissementToolStripMenuItem
        '
        Me.AjouterUnÉtablissementToolStripMenuItem.Image = My.Resources.Resources.ajout
        Me.AjouterUnÉtablissementToolStripMenuItem.Name = "AjouterUnÉtablissementToolStripMenuItem"
        Me.AjouterUnÉtablissementToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.AjouterUnÉtablissementToolStripMenuItem.Text = "Ajouter un établissement"
        '
        'AjouterUnJuryToolStripMenuItem
        '
        Me.AjouterUnJuryToolStripMenuItem.Image = My.Resources.Resources.ajout
        Me.AjouterUnJuryToolStripMenuItem.Name = "AjouterUnJuryToolStripMenuItem"
        Me.AjouterUnJuryToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.AjouterUnJuryToolStripMenuItem.Text = "Ajouter un jury"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(217, 6)
        '
        'EnregistrerToolStripMenuItem1
        '
        Me.EnregistrerToolStripMenuItem1.Image = My.Resources.Resources.enregistrer
        Me.EnregistrerToolStripMenuItem1.Name = "EnregistrerToolStripMenuItem1"
        Me.EnregistrerToolStripMenuItem1.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.E), System.Windows.Forms.Keys)
        Me.EnregistrerToolStripMenuItem1.Size = New System.Drawing.Size(220, 22)
        Me.EnregistrerToolStripMenuItem1.Text = "Enregistrer"
        '
        'EtablissementDataGridView
        '
        Me.EtablissementDataGridView.AllowUserToAddRows = False
        Me.EtablissementDataGridView.AutoGenerateColumns = False
        Me.EtablissementDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.EtablissementDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle11.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle11.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle11.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle11.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.EtablissementDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle11
        Me.EtablissementDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.Column1})
        Me.EtablissementDataGridView.ContextMenuStrip = Me.etablissement_ContextMenuStrip
        Me.EtablissementDataGridView.DataSource = Me.CentreetablissementBindingSource
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle12.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle12.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle12.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle12.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle12.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.EtablissementDataGridView.DefaultCellStyle = DataGridViewCellStyle12
        Me.EtablissementDataGridView.Location = New System.Drawing.Point(3, 1)
        Me.EtablissementDataGridView.Name = "EtablissementDataGridView"
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle18.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle18.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle18.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle18.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle18.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.EtablissementDataGridView.RowHeadersDefaultCellStyle = DataGridViewCellStyle18
        Me.EtablissementDataGridView.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.EtablissementDataGridView.Size = New System.Drawing.Size(341, 155)
        Me.EtablissementDataGridView.TabIndex = 0
        Me.EtablissementDataGridView.TabStop = False
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "N_etablissement"
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle13.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.DataGridViewTextBoxColumn9.DefaultCellStyle = DataGridViewCellStyle13
        Me.DataGridViewTextBoxColumn9.HeaderText = "Code"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "nom"
        Me.DataGridViewTextBoxColumn10.HeaderText = "Etablissement"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.Width = 160
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "N_centre"
        Me.DataGridViewTextBoxColumn11.HeaderText = "N_centre"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.Visible = False
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "autre"
        Me.DataGridViewTextBoxColumn12.DataSource = Me.AutreBindingSource
        DataGridViewCellStyle14.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DataGridViewTextBoxColumn12.DefaultCellStyle = DataGridViewCellStyle14
        Me.DataGridViewTextBoxColumn12.DisplayMember = "autre"
        Me.DataGridViewTextBoxColumn12.HeaderText = "Statut"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn12.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewTextBoxColumn12.ValueMember = "autre"
        Me.DataGridViewTextBoxColumn12.Visible = False
        Me.DataGridViewTextBoxColumn12.Width = 50
        '
        'AutreBindingSource
        '
        Me.AutreBindingSource.DataMember = "autre"
        Me.AutreBindingSource.DataSource = Me.ModelDataSet
        '
        'Column1
        '
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle15.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle15.NullValue = CType(resources.GetObject("DataGridViewCellStyle13.NullValue"), Object)
        Me.Column1.DefaultCellStyle = DataGridViewCellStyle15
        Me.Column1.HeaderText = "+"
        Me.Column1.Image = My.Resources.Resources.ajouter_model
        Me.Column1.Name = "Column1"
        Me.Column1.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Column1.ToolTipText = "Ajouter un établissement"
        Me.Column1.Width = 20
        '
        'CentreetablissementBindingSource
        '
        Me.CentreetablissementBindingSource.DataMember = "centreetablissement"
        Me.CentreetablissementBindingSource.DataSource = Me.CentreBindingSource
        '
        'fermer_etab
        '
        Me.fermer_etab.Cursor = System.Windows.Forms.Cursors.Hand
        Me.fermer_etab.Image = My.Resources.Resources.fermer
        Me.fermer_etab.Location = New System.Drawing.Point(344, 0)
        Me.fermer_etab.Name = "fermer_etab"
        Me.fermer_etab.Size = New System.Drawing.Size(17, 16)
        Me.fermer_etab.TabIndex = 27
        Me.fermer_etab.TabStop = False
        '
        'N_centreTextBox
        '
        Me.N_centreTextBox.BackColor = System.Drawing.Color.White
        Me.N_centreTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CentreBindingSource, "N_centre", True))
        Me.N_centreTextBox.Location = New System.Drawing.Point(385, 1)
        Me.N_centreTextBox.Name = "N_centreTextBox"
        Me.N_centreTextBox.Size = New System.Drawing.Size(49, 20)
        Me.N_centreTextBox.TabIndex = 1
        Me.N_centreTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'C1TextBox
        '
        Me.C1TextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.C1TextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.C1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CentreBindingSource, "c1", True))
        Me.C1TextBox.Location = New System.Drawing.Point(67, 27)
        Me.C1TextBox.Name = "C1TextBox"
        Me.C1TextBox.Size = New System.Drawing.Size(129, 20)
        Me.C1TextBox.TabIndex = 3
        '
        'C2TextBox
        '
        Me.C2TextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.C2TextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.C2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CentreBindingSource, "c2", True))
        Me.C2TextBox.Location = New System.Drawing.Point(237, 27)
        Me.C2TextBox.Name = "C2TextBox"
        Me.C2TextBox.Size = New System.Drawing.Size(197, 20)
        Me.C2TextBox.TabIndex = 5
        '
        'C4TextBox
        '
        Me.C4TextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.C4TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CentreBindingSource, "c4", True))
        Me.C4TextBox.Location = New System.Drawing.Point(67, 53)
        Me.C4TextBox.Name = "C4TextBox"
        Me.C4TextBox.Size = New System.Drawing.Size(367, 20)
        Me.C4TextBox.TabIndex = 7
        '
        'TelTextBox
        '
        Me.TelTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CentreBindingSource, "Tel", True))
        Me.TelTextBox.Location = New System.Drawing.Point(67, 125)
        Me.TelTextBox.Name = "TelTextBox"
        Me.TelTextBox.Size = New System.Drawing.Size(132, 20)
        Me.TelTextBox.TabIndex = 11
        '
        'AdresseTextBox
        '
        Me.AdresseTextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.AdresseTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CentreBindingSource, "adresse", True))
        Me.AdresseTextBox.Location = New System.Drawing.Point(67, 79)
        Me.AdresseTextBox.Multiline = True
        Me.AdresseTextBox.Name = "AdresseTextBox"
        Me.AdresseTextBox.Size = New System.Drawing.Size(367, 40)
        Me.AdresseTextBox.TabIndex = 9
        '
        'LocaliteTextBox
        '
        Me.LocaliteTextBox.BackColor = System.Drawing.Color.White
        Me.LocaliteTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.LocaliteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CentreBindingSource, "localite", True))
        Me.LocaliteTextBox.Enabled = False
        Me.LocaliteTextBox.Location = New System.Drawing.Point(302, 125)
        Me.LocaliteTextBox.Name = "LocaliteTextBox"
        Me.LocaliteTextBox.ReadOnly = True
        Me.LocaliteTextBox.Size = New System.Drawing.Size(132, 13)
        Me.LocaliteTextBox.TabIndex = 13
        Me.LocaliteTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'num
        '
        Me.num.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CentreBindingSource, "N_centre", True))
        Me.num.Enabled = False
        Me.num.Location = New System.Drawing.Point(72, 25)
        Me.num.Name = "num"
        Me.num.Size = New System.Drawing.Size(0, 20)
        Me.num.TabIndex = 2
        Me.num.TabStop = False
        '
        'centre_ContextMenuStrip
        '
        Me.centre_ContextMenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SuivantToolStripMenuItem, Me.PrécédentToolStripMenuItem, Me.ToolStripSeparator4, Me.SupprimerToolStripMenuItem, Me.EnregistrerToolStripMenuItem, Me.ToolStripSeparator2, Me.RechercherToolStripMenuItem, Me.DéactiverToolStripMenuItem, Me.ChargerToolStripMenuItem})
        Me.centre_ContextMenuStrip.Name = "ContextMenuStrip1"
        Me.centre_ContextMenuStrip.Size = New System.Drawing.Size(187, 170)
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
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(183, 6)
        '
        'SupprimerToolStripMenuItem
        '
        Me.SupprimerToolStripMenuItem.Image = CType(resources.GetObject("SupprimerToolStripMenuItem.Image"), System.Drawing.Image)
        Me.SupprimerToolStripMenuItem.Name = "SupprimerToolStripMenuItem"
        Me.SupprimerToolStripMenuItem.Size = New System.Drawing.Size(186, 22)
        Me.SupprimerToolStripMenuItem.Text = "Supprimer"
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
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(183, 6)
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
        'DéactiverToolStripMenuItem
        '
        Me.DéactiverToolStripMenuItem.Name = "DéactiverToolStripMenuItem"
        Me.DéactiverToolStripMenuItem.Size = New System.Drawing.Size(186, 22)
        Me.DéactiverToolStripMenuItem.Text = "Désactiver"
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
        'DataGridViewImageColumn1
        '
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle16.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle16.NullValue = CType(resources.GetObject("DataGridViewCellStyle16.NullValue"), Object)
        Me.DataGridViewImageColumn1.DefaultCellStyle = DataGridViewCellStyle16
        Me.DataGridViewImageColumn1.HeaderText = "..."
        Me.DataGridViewImageColumn1.Image = My.Resources.Resources.etablissement
        Me.DataGridViewImageColumn1.Name = "DataGridViewImageColumn1"
        Me.DataGridViewImageColumn1.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewImageColumn1.ToolTipText = "Ajouter un établissement"
        Me.DataGridViewImageColumn1.Width = 20
        '
        'Panel_centre
        '
        Me.Panel_centre.Controls.Add(Me.Panel_rechercher)
        Me.Panel_centre.Controls.Add(Me.ExamenTextBox)
        Me.Panel_centre.Controls.Add(Me.fermer_centre)
        Me.Panel_centre.Controls.Add(Me.AdresseTextBox)
        Me.Panel_centre.Controls.Add(Me.LocaliteTextBox)
        Me.Panel_centre.Controls.Add(LocaliteLabel)
        Me.Panel_centre.Controls.Add(AdresseLabel)
        Me.Panel_centre.Controls.Add(N_centreLabel)
        Me.Panel_centre.Controls.Add(Me.TelTextBox)
        Me.Panel_centre.Controls.Add(Me.N_centreTextBox)
        Me.Panel_centre.Controls.Add(TelLabel)
        Me.Panel_centre.Controls.Add(C1Label)
        Me.Panel_centre.Controls.Add(Me.C4TextBox)
        Me.Panel_centre.Controls.Add(Me.C1TextBox)
        Me.Panel_centre.Controls.Add(C4Label)
        Me.Panel_centre.Controls.Add(C2Label)
        Me.Panel_centre.Controls.Add(ExamenLabel)
        Me.Panel_centre.Controls.Add(Me.C2TextBox)
        Me.Panel_centre.Controls.Add(Me.Panel_etablissement)
        Me.Panel_centre.Location = New System.Drawing.Point(0, 400)
        Me.Panel_centre.Name = "Panel_centre"
        Me.Panel_centre.Size = New System.Drawing.Size(807, 161)
        Me.Panel_centre.TabIndex = 3
        '
        'Panel_rechercher
        '
        Me.Panel_rechercher.Controls.Add(Me.fermer_rechercher)
        Me.Panel_rechercher.Controls.Add(Me.mon_centre)
        Me.Panel_rechercher.Controls.Add(Me.Label2)
        Me.Panel_rechercher.Controls.Add(Me.Label1)
        Me.Panel_rechercher.Controls.Add(Me.mon_iden)
        Me.Panel_rechercher.Location = New System.Drawing.Point(0, 125)
        Me.Panel_rechercher.Name = "Panel_rechercher"
        Me.Panel_rechercher.Size = New System.Drawing.Size(434, 36)
        Me.Panel_rechercher.TabIndex = 29
        Me.Panel_rechercher.Visible = False
        '
        'fermer_rechercher
        '
        Me.fermer_rechercher.Cursor = System.Windows.Forms.Cursors.Hand
        Me.fermer_rechercher.Image = My.Resources.Resources.fermer
        Me.fermer_rechercher.Location = New System.Drawing.Point(417, 3)
        Me.fermer_rechercher.Name = "fermer_rechercher"
        Me.fermer_rechercher.Size = New System.Drawing.Size(17, 16)
        Me.fermer_rechercher.TabIndex = 28
        Me.fermer_rechercher.TabStop = False
        '
        'Panel_etablissement
        '
        Me.Panel_etablissement.Controls.Add(Me.EtablissementDataGridView)
        Me.Panel_etablissement.Controls.Add(Me.fermer_etab)
        Me.Panel_etablissement.Location = New System.Drawing.Point(446, 0)
        Me.Panel_etablissement.Name = "Panel_etablissement"
        Me.Panel_etablissement.Size = New System.Drawing.Size(361, 160)
        Me.Panel_etablissement.TabIndex = 4
        '
        'CentreTableAdapter
        '
        Me.CentreTableAdapter.ClearBeforeFill = True
        '
        'EtablissementBindingSource
        '
        Me.EtablissementBindingSource.DataMember = "etablissement"
        Me.EtablissementBindingSource.DataSource = Me.ModelDataSet
        '
        'EtablissementTableAdapter
        '
        Me.EtablissementTableAdapter.ClearBeforeFill = True
        '
        'AutreTableAdapter
        '
        Me.AutreTableAdapter.ClearBeforeFill = True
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
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "N_centre"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.DataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle6
        Me.DataGridViewTextBoxColumn1.HeaderText = "N°centre"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Width = 60
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "c1"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Ia"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "c2"
        DataGridViewCellStyle27.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DataGridViewTextBoxColumn3.DefaultCellStyle = DataGridViewCellStyle27
        Me.DataGridViewTextBoxColumn3.HeaderText = "Ief"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Width = 120
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "c4"
        DataGridViewCellStyle7.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.DataGridViewTextBoxColumn5.DefaultCellStyle = DataGridViewCellStyle7
        Me.DataGridViewTextBoxColumn5.HeaderText = "Centre"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Width = 220
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "examen"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn4.DefaultCellStyle = DataGridViewCellStyle8
        Me.DataGridViewTextBoxColumn4.HeaderText = "Examen"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Width = 75
        '
        'localite
        '
        Me.localite.DataPropertyName = "localite"
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.localite.DefaultCellStyle = DataGridViewCellStyle3
        Me.localite.HeaderText = "Localité"
        Me.localite.Name = "localite"
        Me.localite.ReadOnly = True
        '
        'annee
        '
        Me.annee.DataPropertyName = "annee"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.annee.DefaultCellStyle = DataGridViewCellStyle2
        Me.annee.HeaderText = "Année"
        Me.annee.Name = "annee"
        Me.annee.ReadOnly = True
        Me.annee.Width = 50
        '
        'Column3
        '
        Me.Column3.HeaderText = "+"
        Me.Column3.Image = My.Resources.Resources.ajouter_model
        Me.Column3.Name = "Column3"
        Me.Column3.ReadOnly = True
        Me.Column3.ToolTipText = "Ajouter"
        Me.Column3.Width = 20
        '
        'F_centre
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(809, 586)
        Me.ContextMenuStrip = Me.centre_ContextMenuStrip
        Me.Controls.Add(Me.Panel_centre)
        Me.Controls.Add(Me.num)
        Me.Controls.Add(Me.CentreBindingNavigator)
        Me.Controls.Add(Me.CentreDataGridView)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "F_centre"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "CENTRES"
        Me.TopMost = True
        CType(Me.CentreBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CentreBindingNavigator.ResumeLayout(False)
        Me.CentreBindingNavigator.PerformLayout()
        CType(Me.CentreBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ModelDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CentreDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fermer_centre, System.ComponentModel.ISupportInitialize).EndInit()
        Me.etablissement_ContextMenuStrip.ResumeLayout(False)
        CType(Me.EtablissementDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AutreBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CentreetablissementBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fermer_etab, System.ComponentModel.ISupportInitialize).EndInit()
        Me.centre_ContextMenuStrip.ResumeLayout(False)
        Me.Panel_centre.ResumeLayout(False)
        Me.Panel_centre.PerformLayout()
        Me.Panel_rechercher.ResumeLayout(False)
        Me.Panel_rechercher.PerformLayout()
        CType(Me.fermer_rechercher, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_etablissement.ResumeLayout(False)
        CType(Me.EtablissementBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LogutilisateurBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ModelDataSet As modelDataSet
    Friend WithEvents CentreBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CentreTableAdapter As modelDataSetTableAdapters.centreTableAdapter
    Friend WithEvents CentreBindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents CentreBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents CentreDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents charger As System.Windows.Forms.ToolStripButton
    Friend WithEvents N_centreTextBox As System.Windows.Forms.TextBox
    Friend WithEvents C1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents C2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents ExamenTextBox As System.Windows.Forms.TextBox
    Friend WithEvents C4TextBox As System.Windows.Forms.TextBox
    Friend WithEvents TelTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AdresseTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LocaliteTextBox As System.Windows.Forms.TextBox
    Friend WithEvents EtablissementBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents EtablissementTableAdapter As modelDataSetTableAdapters.etablissementTableAdapter
    Friend WithEvents EtablissementDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents CentreetablissementBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents fermer_etab As System.Windows.Forms.PictureBox
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents fermer_centre As System.Windows.Forms.PictureBox
    Friend WithEvents mon_centre As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents mon_iden As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents num As System.Windows.Forms.TextBox
    Friend WithEvents AutreBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AutreTableAdapter As modelDataSetTableAdapters.autreTableAdapter
    Friend WithEvents bnt_rechercher As System.Windows.Forms.ToolStripButton
    Friend WithEvents etablissement_ContextMenuStrip As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents AjouterUnÉtablissementToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AjouterUnJuryToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents EnregistrerToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents centre_ContextMenuStrip As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents SuivantToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrécédentToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SupprimerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EnregistrerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents RechercherToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ChargerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DataGridViewImageColumn1 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents Panel_centre As System.Windows.Forms.Panel
    Friend WithEvents Panel_etablissement As System.Windows.Forms.Panel
    Friend WithEvents Panel_rechercher As System.Windows.Forms.Panel
    Friend WithEvents fermer_rechercher As System.Windows.Forms.PictureBox
    Friend WithEvents LogutilisateurBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Log_utilisateurTableAdapter As modelDataSetTableAdapters.log_utilisateurTableAdapter
    Friend WithEvents DéactiverToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents bnt_parametres As System.Windows.Forms.ToolStripButton
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents localite As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents annee As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewImageColumn
End Class
