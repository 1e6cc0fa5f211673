<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class F_Etablissements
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(F_Etablissements))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.ModelDataSet = New Zalsatec.Net.modelDataSet()
        Me.EtablissementTableAdapter = New Zalsatec.Net.modelDataSetTableAdapters.etablissementTableAdapter()
        Me.EtablissementBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.EtablissementBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.bnt_sup = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.bnt_ajout = New System.Windows.Forms.ToolStripButton()
        Me.bnt_enr = New System.Windows.Forms.ToolStripButton()
        Me.bnt_imprimer = New System.Windows.Forms.ToolStripDropDownButton()
        Me.ListeDesAdmisToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ListeDesInscritsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.erreur_etab = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.charger = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.EtablissementDataGridView = New System.Windows.Forms.DataGridView()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label_etab = New System.Windows.Forms.Label()
        Me.Label_autre = New System.Windows.Forms.Label()
        Me.ComboBox_statut = New System.Windows.Forms.ComboBox()
        Me.AutreBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.etablissement_TextBox = New System.Windows.Forms.TextBox()
        Me.AutreTableAdapter = New Zalsatec.Net.modelDataSetTableAdapters.autreTableAdapter()
        Me.etablissement_ContextMenuStrip = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.SuivantToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrécédentToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.AjouterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SupprimerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CopierToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ChangerLeCodeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EnregistrerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.AfficherLesCandidatsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ChargerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CentreTableAdapter = New Zalsatec.Net.modelDataSetTableAdapters.centreTableAdapter()
        Me.N_centreTextBox = New System.Windows.Forms.TextBox()
        Me.Etab_centreBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label_etablissement = New System.Windows.Forms.Label()
        Me.Panel_etablissements = New System.Windows.Forms.Panel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ComboBox3 = New System.Windows.Forms.ComboBox()
        Me.CentreBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.titre_etablissement_Label = New System.Windows.Forms.Label()
        Me.etablissement_connection = New System.Data.OleDb.OleDbConnection()
        Me.etablissement_Command = New System.Data.OleDb.OleDbCommand()
        Me.Log_utilisateurTableAdapter = New Zalsatec.Net.modelDataSetTableAdapters.log_utilisateurTableAdapter()
        Me.n_etablissement_Label = New System.Windows.Forms.Label()
        Me.iaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.iefBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Etab_centreTableAdapter = New Zalsatec.Net.modelDataSetTableAdapters.etab_centreTableAdapter()
        Me.LogutilisateurBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.N_etablissement = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c_valider = New System.Windows.Forms.DataGridViewImageColumn()
        Me.c_afficher = New System.Windows.Forms.DataGridViewImageColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.etablissement = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.statut = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column1 = New System.Windows.Forms.DataGridViewImageColumn()
        CType(Me.ModelDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EtablissementBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.EtablissementBindingNavigator.SuspendLayout()
        CType(Me.EtablissementBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EtablissementDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AutreBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.etablissement_ContextMenuStrip.SuspendLayout()
        CType(Me.Etab_centreBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_etablissements.SuspendLayout()
        CType(Me.CentreBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.iaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.iefBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LogutilisateurBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ModelDataSet
        '
        Me.ModelDataSet.DataSetName = "modelDataSet"
        Me.ModelDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'EtablissementTableAdapter
        '
        Me.EtablissementTableAdapter.ClearBeforeFill = True
        '
        'EtablissementBindingNavigator
        '
        Me.EtablissementBindingNavigator.AddNewItem = Nothing
        Me.EtablissementBindingNavigator.BindingSource = Me.EtablissementBindingSource
        Me.EtablissementBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.EtablissementBindingNavigator.DeleteItem = Nothing
        Me.EtablissementBindingNavigator.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.EtablissementBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.bnt_ajout, Me.bnt_sup, Me.bnt_enr, Me.bnt_imprimer, Me.erreur_etab, Me.ToolStripSeparator1, Me.charger, Me.ToolStripLabel1})
        Me.EtablissementBindingNavigator.Location = New System.Drawing.Point(0, 561)
        Me.EtablissementBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.EtablissementBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.EtablissementBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.EtablissementBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.EtablissementBindingNavigator.Name = "EtablissementBindingNavigator"
        Me.EtablissementBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.EtablissementBindingNavigator.Size = New System.Drawing.Size(809, 25)
        Me.EtablissementBindingNavigator.TabIndex = 2
        Me.EtablissementBindingNavigator.Text = "BindingNavigator1"
        '
        'EtablissementBindingSource
        '
        Me.EtablissementBindingSource.DataMember = "etablissement"
        Me.EtablissementBindingSource.DataSource = Me.ModelDataSet
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(42, 22)
        Me.BindingNavigatorCountItem.Text = "de {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Nombre total d'éléments"
        '
        'bnt_sup
        '
        Me.bnt_sup.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.bnt_sup.Image = CType(resources.GetObject("bnt_sup.Image"), System.Drawing.Image)
        Me.bnt_sup.Name = "bnt_sup"
        Me.bnt_sup.RightToLeftAutoMirrorImage = True
        Me.bnt_sup.Size = New System.Drawing.Size(23, 22)
        Me.bnt_sup.Text = "Supprimer"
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
        'bnt_ajout
        '
        Me.bnt_ajout.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.bnt_ajout.Image = CType(resources.GetObject("bnt_ajout.Image"), System.Drawing.Image)
        Me.bnt_ajout.Name = "bnt_ajout"
        Me.bnt_ajout.RightToLeftAutoMirrorImage = True
        Me.bnt_ajout.Size = New System.Drawing.Size(23, 22)
        Me.bnt_ajout.Text = "Ajouter nouveau"
        '
        'bnt_enr
        '
        Me.bnt_enr.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.bnt_enr.Image = CType(resources.GetObject("bnt_enr.Image"), System.Drawing.Image)
        Me.bnt_enr.Name = "bnt_enr"
        Me.bnt_enr.Size = New System.Drawing.Size(23, 22)
        Me.bnt_enr.Text = "Enregistrer les données"
        '
        'bnt_imprimer
        '
        Me.bnt_imprimer.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ListeDesAdmisToolStripMenuItem, Me.ListeDesInscritsToolStripMenuItem})
        Me.bnt_imprimer.Image = My.Resources.Resources.imprimer
        Me.bnt_imprimer.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.bnt_imprimer.Name = "bnt_imprimer"
        Me.bnt_imprimer.Size = New System.Drawing.Size(90, 22)
        Me.bnt_imprimer.Text = "Imprimer"
        '
        'ListeDesAdmisToolStripMenuItem
        '
        Me.ListeDesAdmisToolStripMenuItem.Image = My.Resources.Resources.candidat
        Me.ListeDesAdmisToolStripMenuItem.Name = "ListeDesAdmisToolStripMenuItem"
        Me.ListeDesAdmisToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)
        Me.ListeDesAdmisToolStripMenuItem.Size = New System.Drawing.Size(212, 22)
        Me.ListeDesAdmisToolStripMenuItem.Text = "Liste des &Admis"
        '
        'ListeDesInscritsToolStripMenuItem
        '
        Me.ListeDesInscritsToolStripMenuItem.Image = My.Resources.Resources.groupe
        Me.ListeDesInscritsToolStripMenuItem.Name = "ListeDesInscritsToolStripMenuItem"
        Me.ListeDesInscritsToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.I), System.Windows.Forms.Keys)
        Me.ListeDesInscritsToolStripMenuItem.Size = New System.Drawing.Size(212, 22)
        Me.ListeDesInscritsToolStripMenuItem.Text = "Liste des &Inscrits"
        '
        'erreur_etab
        '
        Me.erreur_etab.Image = My.Resources.Resources.notes_orales
        Me.erreur_etab.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.erreur_etab.Name = "erreur_etab"
        Me.erreur_etab.Size = New System.Drawing.Size(125, 22)
        Me.erreur_etab.Text = "Erreurs de saisie"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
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
        'EtablissementDataGridView
        '
        Me.EtablissementDataGridView.AllowUserToAddRows = False
        Me.EtablissementDataGridView.AutoGenerateColumns = False
        Me.EtablissementDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.EtablissementDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.EtablissementDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.N_etablissement, Me.c_valider, Me.c_afficher, Me.DataGridViewTextBoxColumn3, Me.etablissement, Me.statut, Me.Column1})
        Me.EtablissementDataGridView.DataSource = Me.EtablissementBindingSource
        Me.EtablissementDataGridView.Location = New System.Drawing.Point(380, 0)
        Me.EtablissementDataGridView.Name = "EtablissementDataGridView"
        Me.EtablissementDataGridView.RowHeadersWidth = 30
        Me.EtablissementDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.EtablissementDataGridView.Size = New System.Drawing.Size(427, 551)
        Me.EtablissementDataGridView.TabIndex = 0
        Me.EtablissementDataGridView.TabStop = False
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.White
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox1.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextBox1.Location = New System.Drawing.Point(102, 138)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(262, 13)
        Me.TextBox1.TabIndex = 7
        Me.TextBox1.TabStop = False
        '
        'Label_etab
        '
        Me.Label_etab.AutoSize = True
        Me.Label_etab.BackColor = System.Drawing.Color.White
        Me.Label_etab.Location = New System.Drawing.Point(20, 138)
        Me.Label_etab.Name = "Label_etab"
        Me.Label_etab.Size = New System.Drawing.Size(85, 13)
        Me.Label_etab.TabIndex = 18
        Me.Label_etab.Text = "RECHERCHER:"
        '
        'Label_autre
        '
        Me.Label_autre.BackColor = System.Drawing.Color.White
        Me.Label_autre.Location = New System.Drawing.Point(46, 114)
        Me.Label_autre.Name = "Label_autre"
        Me.Label_autre.Size = New System.Drawing.Size(55, 13)
        Me.Label_autre.TabIndex = 17
        Me.Label_autre.Text = "STATUT:"
        Me.Label_autre.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'ComboBox_statut
        '
        Me.ComboBox_statut.BackColor = System.Drawing.Color.White
        Me.ComboBox_statut.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ComboBox_statut.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.EtablissementBindingSource, "autre", True))
        Me.ComboBox_statut.DataSource = Me.AutreBindingSource
        Me.ComboBox_statut.DisplayMember = "autre"
        Me.ComboBox_statut.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_statut.FormattingEnabled = True
        Me.ComboBox_statut.Location = New System.Drawing.Point(102, 111)
        Me.ComboBox_statut.Name = "ComboBox_statut"
        Me.ComboBox_statut.Size = New System.Drawing.Size(86, 21)
        Me.ComboBox_statut.TabIndex = 5
        Me.ComboBox_statut.ValueMember = "autre"
        '
        'AutreBindingSource
        '
        Me.AutreBindingSource.DataMember = "autre"
        Me.AutreBindingSource.DataSource = Me.ModelDataSet
        '
        'etablissement_TextBox
        '
        Me.etablissement_TextBox.BackColor = System.Drawing.Color.White
        Me.etablissement_TextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.etablissement_TextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.etablissement_TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EtablissementBindingSource, "nom", True))
        Me.etablissement_TextBox.Location = New System.Drawing.Point(102, 6)
        Me.etablissement_TextBox.Name = "etablissement_TextBox"
        Me.etablissement_TextBox.Size = New System.Drawing.Size(256, 13)
        Me.etablissement_TextBox.TabIndex = 3
        '
        'AutreTableAdapter
        '
        Me.AutreTableAdapter.ClearBeforeFill = True
        '
        'etablissement_ContextMenuStrip
        '
        Me.etablissement_ContextMenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SuivantToolStripMenuItem, Me.PrécédentToolStripMenuItem, Me.ToolStripSeparator4, Me.AjouterToolStripMenuItem, Me.SupprimerToolStripMenuItem, Me.CopierToolStripMenuItem, Me.ChangerLeCodeToolStripMenuItem, Me.EnregistrerToolStripMenuItem, Me.ToolStripSeparator2, Me.AfficherLesCandidatsToolStripMenuItem, Me.ChargerToolStripMenuItem})
        Me.etablissement_ContextMenuStrip.Name = "ContextMenuStrip1"
        Me.etablissement_ContextMenuStrip.Size = New System.Drawing.Size(201, 214)
        '
        'SuivantToolStripMenuItem
        '
        Me.SuivantToolStripMenuItem.Image = My.Resources.Resources.suivant1
        Me.SuivantToolStripMenuItem.Name = "SuivantToolStripMenuItem"
        Me.SuivantToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.SuivantToolStripMenuItem.Size = New System.Drawing.Size(200, 22)
        Me.SuivantToolStripMenuItem.Text = "Suivant"
        '
        'PrécédentToolStripMenuItem
        '
        Me.PrécédentToolStripMenuItem.Image = My.Resources.Resources.precedent1
        Me.PrécédentToolStripMenuItem.Name = "PrécédentToolStripMenuItem"
        Me.PrécédentToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.P), System.Windows.Forms.Keys)
        Me.PrécédentToolStripMenuItem.Size = New System.Drawing.Size(200, 22)
        Me.PrécédentToolStripMenuItem.Text = "Précédent"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(197, 6)
        '
        'AjouterToolStripMenuItem
        '
        Me.AjouterToolStripMenuItem.Image = My.Resources.Resources.ajout
        Me.AjouterToolStripMenuItem.Name = "AjouterToolStripMenuItem"
        Me.AjouterToolStripMenuItem.ShortcutKeyDisplayString = ""
        Me.AjouterToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.Insert
        Me.AjouterToolStripMenuItem.Size = New System.Drawing.Size(200, 22)
        Me.AjouterToolStripMenuItem.Text = "&Ajouter"
        '
        'SupprimerToolStripMenuItem
        '
        Me.SupprimerToolStripMenuItem.Image = CType(resources.GetObject("SupprimerToolStripMenuItem.Image"), System.Drawing.Image)
        Me.SupprimerToolStripMenuItem.Name = "SupprimerToolStripMenuItem"
        Me.SupprimerToolStripMenuItem.Size = New System.Drawing.Size(200, 22)
        Me.SupprimerToolStripMenuItem.Text = "Supprimer"
        '
        'CopierToolStripMenuItem
        '
        Me.CopierToolStripMenuItem.Image = My.Resources.Resources.fichier
        Me.CopierToolStripMenuItem.Name = "CopierToolStripMenuItem"
        Me.CopierToolStripMenuItem.Size = New System.Drawing.Size(200, 22)
        Me.CopierToolStripMenuItem.Text = "Copier"
        '
        'ChangerLeCodeToolStripMenuItem
        '
        Me.ChangerLeCodeToolStripMenuItem.Enabled = False
        Me.ChangerLeCodeToolStripMenuItem.Image = My.Resources.Resources.smallsuccess
        Me.ChangerLeCodeToolStripMenuItem.Name = "ChangerLeCodeToolStripMenuItem"
        Me.ChangerLeCodeToolStripMenuItem.Size = New System.Drawing.Size(200, 22)
        Me.ChangerLeCodeToolStripMenuItem.Text = "Valider le code"
        '
        'EnregistrerToolStripMenuItem
        '
        Me.EnregistrerToolStripMenuItem.Image = My.Resources.Resources.enregistrer
        Me.EnregistrerToolStripMenuItem.Name = "EnregistrerToolStripMenuItem"
        Me.EnregistrerToolStripMenuItem.ShortcutKeyDisplayString = ""
        Me.EnregistrerToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.E), System.Windows.Forms.Keys)
        Me.EnregistrerToolStripMenuItem.Size = New System.Drawing.Size(200, 22)
        Me.EnregistrerToolStripMenuItem.Text = "&Enregistrer"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(197, 6)
        '
        'AfficherLesCandidatsToolStripMenuItem
        '
        Me.AfficherLesCandidatsToolStripMenuItem.Image = My.Resources.Resources.notes_orales
        Me.AfficherLesCandidatsToolStripMenuItem.Name = "AfficherLesCandidatsToolStripMenuItem"
        Me.AfficherLesCandidatsToolStripMenuItem.Size = New System.Drawing.Size(200, 22)
        Me.AfficherLesCandidatsToolStripMenuItem.Text = "Afficher les candidats"
        '
        'ChargerToolStripMenuItem
        '
        Me.ChargerToolStripMenuItem.Image = My.Resources.Resources.transfert
        Me.ChargerToolStripMenuItem.Name = "ChargerToolStripMenuItem"
        Me.ChargerToolStripMenuItem.ShortcutKeyDisplayString = ""
        Me.ChargerToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)
        Me.ChargerToolStripMenuItem.Size = New System.Drawing.Size(200, 22)
        Me.ChargerToolStripMenuItem.Text = "Charger"
        '
        'CentreTableAdapter
        '
        Me.CentreTableAdapter.ClearBeforeFill = True
        '
        'N_centreTextBox
        '
        Me.N_centreTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Etab_centreBindingSource, "N_centre", True))
        Me.N_centreTextBox.Enabled = False
        Me.N_centreTextBox.Location = New System.Drawing.Point(515, 474)
        Me.N_centreTextBox.Name = "N_centreTextBox"
        Me.N_centreTextBox.Size = New System.Drawing.Size(0, 20)
        Me.N_centreTextBox.TabIndex = 18
        Me.N_centreTextBox.TabStop = False
        '
        'Etab_centreBindingSource
        '
        Me.Etab_centreBindingSource.DataMember = "etab_centre"
        Me.Etab_centreBindingSource.DataSource = Me.ModelDataSet
        '
        'Label_etablissement
        '
        Me.Label_etablissement.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EtablissementBindingSource, "N_etablissement", True))
        Me.Label_etablissement.Location = New System.Drawing.Point(318, 13)
        Me.Label_etablissement.Name = "Label_etablissement"
        Me.Label_etablissement.Size = New System.Drawing.Size(0, 23)
        Me.Label_etablissement.TabIndex = 77
        Me.Label_etablissement.Text = "Label2"
        '
        'Panel_etablissements
        '
        Me.Panel_etablissements.Controls.Add(Me.TextBox1)
        Me.Panel_etablissements.Controls.Add(Me.Label4)
        Me.Panel_etablissements.Controls.Add(Me.Label3)
        Me.Panel_etablissements.Controls.Add(Me.ComboBox3)
        Me.Panel_etablissements.Controls.Add(Me.Label2)
        Me.Panel_etablissements.Controls.Add(Me.Label1)
        Me.Panel_etablissements.Controls.Add(Me.ComboBox2)
        Me.Panel_etablissements.Controls.Add(Me.ComboBox1)
        Me.Panel_etablissements.Controls.Add(Me.Label_etab)
        Me.Panel_etablissements.Controls.Add(Me.titre_etablissement_Label)
        Me.Panel_etablissements.Controls.Add(Me.ComboBox_statut)
        Me.Panel_etablissements.Controls.Add(Me.Label_autre)
        Me.Panel_etablissements.Controls.Add(Me.etablissement_TextBox)
        Me.Panel_etablissements.Location = New System.Drawing.Point(0, 0)
        Me.Panel_etablissements.Name = "Panel_etablissements"
        Me.Panel_etablissements.Size = New System.Drawing.Size(374, 182)
        Me.Panel_etablissements.TabIndex = 36
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(102, 142)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(262, 10)
        Me.Label4.TabIndex = 85
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(23, 87)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(73, 13)
        Me.Label3.TabIndex = 84
        Me.Label3.Text = "CENTRE:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'ComboBox3
        '
        Me.ComboBox3.BackColor = System.Drawing.Color.White
        Me.ComboBox3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ComboBox3.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.EtablissementBindingSource, "N_centre", True))
        Me.ComboBox3.DataSource = Me.CentreBindingSource
        Me.ComboBox3.DisplayMember = "c4"
        Me.ComboBox3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox3.Enabled = False
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Location = New System.Drawing.Point(102, 84)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(262, 21)
        Me.ComboBox3.TabIndex = 83
        Me.ComboBox3.ValueMember = "N_centre"
        '
        'CentreBindingSource
        '
        Me.CentreBindingSource.DataMember = "centre"
        Me.CentreBindingSource.DataSource = Me.ModelDataSet
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(63, 60)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(38, 13)
        Me.Label2.TabIndex = 82
        Me.Label2.Text = "IEF:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(46, 33)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(55, 13)
        Me.Label1.TabIndex = 81
        Me.Label1.Text = "IA:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'ComboBox2
        '
        Me.ComboBox2.BackColor = System.Drawing.Color.White
        Me.ComboBox2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ComboBox2.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.EtablissementBindingSource, "N_centre", True))
        Me.ComboBox2.DataSource = Me.CentreBindingSource
        Me.ComboBox2.DisplayMember = "c2"
        Me.ComboBox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox2.Enabled = False
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Location = New System.Drawing.Point(102, 57)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(262, 21)
        Me.ComboBox2.TabIndex = 80
        Me.ComboBox2.ValueMember = "N_centre"
        '
        'ComboBox1
        '
        Me.ComboBox1.BackColor = System.Drawing.Color.White
        Me.ComboBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ComboBox1.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.EtablissementBindingSource, "N_centre", True))
        Me.ComboBox1.DataSource = Me.CentreBindingSource
        Me.ComboBox1.DisplayMember = "c1"
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.Enabled = False
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(102, 30)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(86, 21)
        Me.ComboBox1.TabIndex = 79
        Me.ComboBox1.ValueMember = "N_centre"
        '
        'titre_etablissement_Label
        '
        Me.titre_etablissement_Label.AutoSize = True
        Me.titre_etablissement_Label.BackColor = System.Drawing.Color.White
        Me.titre_etablissement_Label.Location = New System.Drawing.Point(3, 6)
        Me.titre_etablissement_Label.Name = "titre_etablissement_Label"
        Me.titre_etablissement_Label.Size = New System.Drawing.Size(99, 13)
        Me.titre_etablissement_Label.TabIndex = 19
        Me.titre_etablissement_Label.Text = "ETABLISSEMENT:"
        '
        'etablissement_Command
        '
        Me.etablissement_Command.Connection = Me.etablissement_connection
        '
        'Log_utilisateurTableAdapter
        '
        Me.Log_utilisateurTableAdapter.ClearBeforeFill = True
        '
        'n_etablissement_Label
        '
        Me.n_etablissement_Label.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EtablissementBindingSource, "N_etablissement", True))
        Me.n_etablissement_Label.Location = New System.Drawing.Point(210, 175)
        Me.n_etablissement_Label.Name = "n_etablissement_Label"
        Me.n_etablissement_Label.Size = New System.Drawing.Size(0, 23)
        Me.n_etablissement_Label.TabIndex = 78
        Me.n_etablissement_Label.Text = "n_etablissement"
        '
        'iaBindingSource
        '
        Me.iaBindingSource.DataMember = "centre"
        Me.iaBindingSource.DataSource = Me.ModelDataSet
        '
        'iefBindingSource
        '
        Me.iefBindingSource.DataMember = "centre"
        Me.iefBindingSource.DataSource = Me.ModelDataSet
        '
        'Etab_centreTableAdapter
        '
        Me.Etab_centreTableAdapter.ClearBeforeFill = True
        '
        'LogutilisateurBindingSource
        '
        Me.LogutilisateurBindingSource.DataMember = "log_utilisateur"
        Me.LogutilisateurBindingSource.DataSource = Me.ModelDataSet
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "N_etablissement"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.DataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridViewTextBoxColumn1.HeaderText = "Code"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.Width = 70
        '
        'N_etablissement
        '
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.N_etablissement.DefaultCellStyle = DataGridViewCellStyle6
        Me.N_etablissement.HeaderText = "Nouveau code"
        Me.N_etablissement.Name = "N_etablissement"
        Me.N_etablissement.Visible = False
        Me.N_etablissement.Width = 60
        '
        'c_valider
        '
        Me.c_valider.HeaderText = "..."
        Me.c_valider.Image = My.Resources.Resources.enregistrer
        Me.c_valider.Name = "c_valider"
        Me.c_valider.ToolTipText = "Valider le nouveau code"
        Me.c_valider.Visible = False
        Me.c_valider.Width = 20
        '
        'c_afficher
        '
        Me.c_afficher.HeaderText = "..."
        Me.c_afficher.Image = My.Resources.Resources.Doc_att
        Me.c_afficher.Name = "c_afficher"
        Me.c_afficher.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.c_afficher.ToolTipText = "Modifier le code"
        Me.c_afficher.Width = 20
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "N_centre"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.DataGridViewTextBoxColumn3.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridViewTextBoxColumn3.HeaderText = "Centre"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn3.Visible = False
        Me.DataGridViewTextBoxColumn3.Width = 160
        '
        'etablissement
        '
        Me.etablissement.DataPropertyName = "nom"
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.Beige
        Me.etablissement.DefaultCellStyle = DataGridViewCellStyle3
        Me.etablissement.HeaderText = "Etablissements"
        Me.etablissement.Name = "etablissement"
        Me.etablissement.Width = 230
        '
        'statut
        '
        Me.statut.DataPropertyName = "autre"
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.statut.DefaultCellStyle = DataGridViewCellStyle4
        Me.statut.HeaderText = "Statut"
        Me.statut.Name = "statut"
        Me.statut.Width = 40
        '
        'Column1
        '
        Me.Column1.HeaderText = "..."
        Me.Column1.Image = My.Resources.Resources.etablissement
        Me.Column1.Name = "Column1"
        Me.Column1.ToolTipText = "Afficher les candidats de l'établissement"
        Me.Column1.Width = 20
        '
        'F_Etablissements
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(809, 586)
        Me.ContextMenuStrip = Me.etablissement_ContextMenuStrip
        Me.Controls.Add(Me.n_etablissement_Label)
        Me.Controls.Add(Me.Panel_etablissements)
        Me.Controls.Add(Me.Label_etablissement)
        Me.Controls.Add(Me.EtablissementBindingNavigator)
        Me.Controls.Add(Me.N_centreTextBox)
        Me.Controls.Add(Me.EtablissementDataGridView)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "F_Etablissements"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "ETABLISSEMENTS"
        Me.TopMost = True
        CType(Me.ModelDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EtablissementBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.EtablissementBindingNavigator.ResumeLayout(False)
        Me.EtablissementBindingNavigator.PerformLayout()
        CType(Me.EtablissementBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EtablissementDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AutreBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.etablissement_ContextMenuStrip.ResumeLayout(False)
        CType(Me.Etab_centreBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_etablissements.ResumeLayout(False)
        Me.Panel_etablissements.PerformLayout()
        CType(Me.CentreBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.iaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.iefBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LogutilisateurBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ModelDataSet As Zalsatec.Net.modelDataSet
    Friend WithEvents EtablissementBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents EtablissementTableAdapter As Zalsatec.Net.modelDataSetTableAdapters.etablissementTableAdapter
    Friend WithEvents EtablissementBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents bnt_sup As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents bnt_enr As System.Windows.Forms.ToolStripButton
    Friend WithEvents EtablissementDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents ComboBox_statut As System.Windows.Forms.ComboBox
    Friend WithEvents etablissement_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents AutreBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AutreTableAdapter As Zalsatec.Net.modelDataSetTableAdapters.autreTableAdapter
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents charger As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents bnt_ajout As System.Windows.Forms.ToolStripButton
    Friend WithEvents Label_autre As System.Windows.Forms.Label
    Friend WithEvents etablissement_ContextMenuStrip As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents SuivantToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrécédentToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AjouterToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SupprimerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EnregistrerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ChargerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AfficherLesCandidatsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CentreTableAdapter As Zalsatec.Net.modelDataSetTableAdapters.centreTableAdapter
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Etab_centreBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Etab_centreTableAdapter As Zalsatec.Net.modelDataSetTableAdapters.etab_centreTableAdapter
    Friend WithEvents N_centreTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label_etablissement As System.Windows.Forms.Label
    Friend WithEvents erreur_etab As System.Windows.Forms.ToolStripButton
    Friend WithEvents Label_etab As System.Windows.Forms.Label
    Friend WithEvents bnt_imprimer As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents ListeDesAdmisToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Panel_etablissements As System.Windows.Forms.Panel
    Friend WithEvents titre_etablissement_Label As System.Windows.Forms.Label
    Friend WithEvents ListeDesInscritsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CopierToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ChangerLeCodeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents etablissement_connection As System.Data.OleDb.OleDbConnection
    Friend WithEvents etablissement_Command As System.Data.OleDb.OleDbCommand
    Friend WithEvents LogutilisateurBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Log_utilisateurTableAdapter As Zalsatec.Net.modelDataSetTableAdapters.log_utilisateurTableAdapter
    Friend WithEvents n_etablissement_Label As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents CentreBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents iefBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents iaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents N_etablissement As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c_valider As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents c_afficher As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents etablissement As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents statut As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewImageColumn
End Class
