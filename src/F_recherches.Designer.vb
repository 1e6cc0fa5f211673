<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class F_recherches
    Inherits System.Windows.Forms.Form

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim CentreLabel As System.Windows.Forms.Label
        Dim Label6 As System.Windows.Forms.Label
        Dim Label19 As System.Windows.Forms.Label
        Dim Label21 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(F_recherches))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.CandidatBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.CandidatBindingSource = New System.Windows.Forms.BindingSource(Me.components)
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
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.bnt_archives = New System.Windows.Forms.ToolStripButton()
        Me.bnt_archive = New System.Windows.Forms.ToolStripDropDownButton()
        Me.bnt_sans_etablissement = New System.Windows.Forms.ToolStripMenuItem()
        Me.bnt_rechercher = New System.Windows.Forms.ToolStripMenuItem()
        Me.ResultatBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.mon_lieu = New System.Windows.Forms.TextBox()
        Me.cdt_jury = New System.Windows.Forms.ComboBox()
        Me.JuryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label5 = New System.Windows.Forms.Label()
        Me.EtablissementBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.bnt_rech = New System.Windows.Forms.Button()
        Me.admis_RadioButton = New System.Windows.Forms.RadioButton()
        Me.candidat_RadioButton = New System.Windows.Forms.RadioButton()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ma_date = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.mon_nom = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.mon_prenom = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.CandidatTableAdapter = New Zalsatec.Net.modelDataSetTableAdapters.candidatTableAdapter()
        Me.ResultatTableAdapter = New Zalsatec.Net.modelDataSetTableAdapters.resultatTableAdapter()
        Me.candidats_dataview = New System.Windows.Forms.DataGridView()
        Me.rechercher_ContextMenuStrip = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.RelevéDeNotesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DemandeDimpressionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CopierToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ArchivesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.centre_candidat = New System.Windows.Forms.TextBox()
        Me.centre_resultat = New System.Windows.Forms.TextBox()
        Me.JuryTableAdapter = New Zalsatec.Net.modelDataSetTableAdapters.juryTableAdapter()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.LoginTextBox = New System.Windows.Forms.TextBox()
        Me.Date_heureTextBox = New System.Windows.Forms.TextBox()
        Me.N_ordreTextBox = New System.Windows.Forms.TextBox()
        Me.LocaliteTextBox = New System.Windows.Forms.TextBox()
        Me.Panel_recherches = New System.Windows.Forms.Panel()
        Me.Panel_choix = New System.Windows.Forms.Panel()
        Me.Panel_cdt = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.cdt_etab = New System.Windows.Forms.ComboBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.cdt_centre = New System.Windows.Forms.ComboBox()
        Me.CentreBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label17 = New System.Windows.Forms.Label()
        Me.ImpressionsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ImpressionsTableAdapter = New Zalsatec.Net.modelDataSetTableAdapters.impressionsTableAdapter()
        Me.UtilisateurBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MessagesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MessagesTableAdapter = New Zalsatec.Net.modelDataSetTableAdapters.messagesTableAdapter()
        Me.n_arrete_Label = New System.Windows.Forms.Label()
        Me.DiplomeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DiplomeTableAdapter = New Zalsatec.Net.modelDataSetTableAdapters.diplomeTableAdapter()
        Me.date_arreteLabel = New System.Windows.Forms.Label()
        Me.date_pvLabel = New System.Windows.Forms.Label()
        Me.date_sessionLabel = New System.Windows.Forms.Label()
        Me.etatLabel = New System.Windows.Forms.Label()
        Me.date_editionLabel = New System.Windows.Forms.Label()
        Me.option_Label = New System.Windows.Forms.Label()
        Me.nom_centreLabel = New System.Windows.Forms.Label()
        Me.autorisation_Label = New System.Windows.Forms.Label()
        Me.anneeLabel = New System.Windows.Forms.Label()
        Me.iaLabel = New System.Windows.Forms.Label()
        Me.idenLabel = New System.Windows.Forms.Label()
        Me.fait_aLabel = New System.Windows.Forms.Label()
        Me.etablissementLabel = New System.Windows.Forms.Label()
        Me.n_etablissementLabel = New System.Windows.Forms.Label()
        Me.juryLabel = New System.Windows.Forms.Label()
        Me.autoriation_valideLabel = New System.Windows.Forms.Label()
        Me.n_centreLabel = New System.Windows.Forms.Label()
        Me.examenLabel = New System.Windows.Forms.Label()
        Me.ModelDataSetBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.UtilisateurTableAdapter = New Zalsatec.Net.modelDataSetTableAdapters.utilisateurTableAdapter()
        Me.archives_Panel = New System.Windows.Forms.Panel()
        Me.bnt_code = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.fermer_archive = New System.Windows.Forms.PictureBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.idTextBox = New System.Windows.Forms.TextBox()
        Me.ninscritTextBox = New System.Windows.Forms.TextBox()
        Me.ncentreTextBox = New System.Windows.Forms.TextBox()
        Me.anneeTextBox = New System.Windows.Forms.TextBox()
        Me.examenComboBox = New System.Windows.Forms.ComboBox()
        Me.ExamenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ExamenTableAdapter = New Zalsatec.Net.modelDataSetTableAdapters.examenTableAdapter()
        Me.LogutilisateurBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Log_utilisateurTableAdapter = New Zalsatec.Net.modelDataSetTableAdapters.log_utilisateurTableAdapter()
        Me.EtablissementTableAdapter = New Zalsatec.Net.modelDataSetTableAdapters.etablissementTableAdapter()
        Me.n_ordre_cdt = New System.Windows.Forms.Label()
        Me.Panel_rst = New System.Windows.Forms.Panel()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.rst_jury = New System.Windows.Forms.ComboBox()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.rst_etab = New System.Windows.Forms.ComboBox()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.rst_centre = New System.Windows.Forms.ComboBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.CentreTableAdapter = New Zalsatec.Net.modelDataSetTableAdapters.centreTableAdapter()
        Me.Column5 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.centreColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Eo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cdt_n_inscrit = New System.Windows.Forms.Label()
        Me.rst_n_inscrit = New System.Windows.Forms.Label()
        CentreLabel = New System.Windows.Forms.Label()
        Label6 = New System.Windows.Forms.Label()
        Label19 = New System.Windows.Forms.Label()
        Label21 = New System.Windows.Forms.Label()
        CType(Me.CandidatBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CandidatBindingNavigator.SuspendLayout()
        CType(Me.CandidatBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ModelDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResultatBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.JuryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EtablissementBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.candidats_dataview, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.rechercher_ContextMenuStrip.SuspendLayout()
        Me.Panel_recherches.SuspendLayout()
        Me.Panel_choix.SuspendLayout()
        Me.Panel_cdt.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.CentreBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImpressionsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UtilisateurBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MessagesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DiplomeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ModelDataSetBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.archives_Panel.SuspendLayout()
        CType(Me.bnt_code, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fermer_archive, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ExamenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LogutilisateurBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_rst.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.SuspendLayout()
        '
        'CentreLabel
        '
        CentreLabel.AutoSize = True
        CentreLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CentreLabel.Location = New System.Drawing.Point(6, 14)
        CentreLabel.Name = "CentreLabel"
        CentreLabel.Size = New System.Drawing.Size(54, 13)
        CentreLabel.TabIndex = 2
        CentreLabel.Text = "CENTRE:"
        '
        'Label6
        '
        Label6.AutoSize = True
        Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label6.Location = New System.Drawing.Point(22, 68)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(38, 13)
        Label6.TabIndex = 7
        Label6.Text = "JURY:"
        '
        'Label19
        '
        Label19.AutoSize = True
        Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label19.Location = New System.Drawing.Point(6, 14)
        Label19.Name = "Label19"
        Label19.Size = New System.Drawing.Size(54, 13)
        Label19.TabIndex = 2
        Label19.Text = "CENTRE:"
        '
        'Label21
        '
        Label21.AutoSize = True
        Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label21.Location = New System.Drawing.Point(22, 68)
        Label21.Name = "Label21"
        Label21.Size = New System.Drawing.Size(38, 13)
        Label21.TabIndex = 7
        Label21.Text = "JURY:"
        '
        'CandidatBindingNavigator
        '
        Me.CandidatBindingNavigator.AddNewItem = Nothing
        Me.CandidatBindingNavigator.BindingSource = Me.CandidatBindingSource
        Me.CandidatBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.CandidatBindingNavigator.DeleteItem = Nothing
        Me.CandidatBindingNavigator.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.CandidatBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.ToolStripButton3, Me.ToolStripLabel1, Me.ToolStripSeparator1, Me.bnt_archives, Me.bnt_archive})
        Me.CandidatBindingNavigator.Location = New System.Drawing.Point(0, 561)
        Me.CandidatBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.CandidatBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.CandidatBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.CandidatBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.CandidatBindingNavigator.Name = "CandidatBindingNavigator"
        Me.CandidatBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.CandidatBindingNavigator.Size = New System.Drawing.Size(809, 25)
        Me.CandidatBindingNavigator.TabIndex = 0
        Me.CandidatBindingNavigator.Text = "BindingNavigator1"
        '
        'CandidatBindingSource
        '
        Me.CandidatBindingSource.DataMember = "candidat"
        Me.CandidatBindingSource.DataSource = Me.ModelDataSet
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
        'ToolStripButton3
        '
        Me.ToolStripButton3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton3.Enabled = False
        Me.ToolStripButton3.Image = My.Resources.Resources.transfert
        Me.ToolStripButton3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton3.Text = "Tout afficher"
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(133, 22)
        Me.ToolStripLabel1.Text = "Ficher des candidats"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'bnt_archives
        '
        Me.bnt_archives.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.bnt_archives.Image = My.Resources.Resources.donnees
        Me.bnt_archives.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.bnt_archives.Name = "bnt_archives"
        Me.bnt_archives.Size = New System.Drawing.Size(23, 22)
        Me.bnt_archives.Text = "Archives"
        '
        'bnt_archive
        '
        Me.bnt_archive.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.bnt_archive.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.bnt_sans_etablissement, Me.bnt_rechercher})
        Me.bnt_archive.Image = My.Resources.Resources.Orb_Search
        Me.bnt_archive.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.bnt_archive.Name = "bnt_archive"
        Me.bnt_archive.Size = New System.Drawing.Size(29, 22)
        Me.bnt_archive.Text = "Rechercher"
        '
        'bnt_sans_etablissement
        '
        Me.bnt_sans_etablissement.Image = My.Resources.Resources.doc_partage
        Me.bnt_sans_etablissement.Name = "bnt_sans_etablissement"
        Me.bnt_sans_etablissement.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.E), System.Windows.Forms.Keys)
        Me.bnt_sans_etablissement.Size = New System.Drawing.Size(292, 22)
        Me.bnt_sans_etablissement.Text = "Candidats sans établissement"
        '
        'bnt_rechercher
        '
        Me.bnt_rechercher.Image = My.Resources.Resources.go
        Me.bnt_rechercher.Name = "bnt_rechercher"
        Me.bnt_rechercher.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.R), System.Windows.Forms.Keys)
        Me.bnt_rechercher.Size = New System.Drawing.Size(292, 22)
        Me.bnt_rechercher.Text = "Rechercher"
        '
        'ResultatBindingSource
        '
        Me.ResultatBindingSource.DataMember = "resultat"
        Me.ResultatBindingSource.DataSource = Me.ModelDataSet
        '
        'mon_lieu
        '
        Me.mon_lieu.Location = New System.Drawing.Point(197, 37)
        Me.mon_lieu.Name = "mon_lieu"
        Me.mon_lieu.Size = New System.Drawing.Size(247, 20)
        Me.mon_lieu.TabIndex = 7
        '
        'cdt_jury
        '
        Me.cdt_jury.BackColor = System.Drawing.Color.White
        Me.cdt_jury.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cdt_jury.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.CandidatBindingSource, "jury", True))
        Me.cdt_jury.DataSource = Me.JuryBindingSource
        Me.cdt_jury.DisplayMember = "nom_jury"
        Me.cdt_jury.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.cdt_jury.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cdt_jury.FormattingEnabled = True
        Me.cdt_jury.Location = New System.Drawing.Point(-1, -1)
        Me.cdt_jury.MaxDropDownItems = 4
        Me.cdt_jury.Name = "cdt_jury"
        Me.cdt_jury.Size = New System.Drawing.Size(93, 21)
        Me.cdt_jury.TabIndex = 32
        Me.cdt_jury.TabStop = False
        Me.cdt_jury.ValueMember = "nom_jury"
        '
        'JuryBindingSource
        '
        Me.JuryBindingSource.DataMember = "jury"
        Me.JuryBindingSource.DataSource = Me.ModelDataSet
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(3, 39)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(57, 18)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "ETAB.:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'EtablissementBindingSource
        '
        Me.EtablissementBindingSource.DataMember = "etablissement"
        Me.EtablissementBindingSource.DataSource = Me.ModelDataSet
        '
        'bnt_rech
        '
        Me.bnt_rech.Image = My.Resources.Resources.Orb_Search
        Me.bnt_rech.Location = New System.Drawing.Point(153, -2)
        Me.bnt_rech.Name = "bnt_rech"
        Me.bnt_rech.Size = New System.Drawing.Size(25, 26)
        Me.bnt_rech.TabIndex = 29
        Me.bnt_rech.UseVisualStyleBackColor = True
        '
        'admis_RadioButton
        '
        Me.admis_RadioButton.AutoSize = True
        Me.admis_RadioButton.Location = New System.Drawing.Point(92, 2)
        Me.admis_RadioButton.Name = "admis_RadioButton"
        Me.admis_RadioButton.Size = New System.Drawing.Size(59, 17)
        Me.admis_RadioButton.TabIndex = 1
        Me.admis_RadioButton.TabStop = True
        Me.admis_RadioButton.Text = "ADMIS"
        Me.admis_RadioButton.UseVisualStyleBackColor = True
        '
        'candidat_RadioButton
        '
        Me.candidat_RadioButton.AutoSize = True
        Me.candidat_RadioButton.Checked = True
        Me.candidat_RadioButton.Location = New System.Drawing.Point(3, 2)
        Me.candidat_RadioButton.Name = "candidat_RadioButton"
        Me.candidat_RadioButton.Size = New System.Drawing.Size(87, 17)
        Me.candidat_RadioButton.TabIndex = 0
        Me.candidat_RadioButton.TabStop = True
        Me.candidat_RadioButton.Text = "CANDIDATS"
        Me.candidat_RadioButton.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(178, 40)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(17, 13)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "A:"
        '
        'ma_date
        '
        Me.ma_date.BackColor = System.Drawing.Color.White
        Me.ma_date.Location = New System.Drawing.Point(72, 37)
        Me.ma_date.Name = "ma_date"
        Me.ma_date.Size = New System.Drawing.Size(100, 20)
        Me.ma_date.TabIndex = 5
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(19, 40)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(54, 13)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "NE(E) LE:"
        '
        'mon_nom
        '
        Me.mon_nom.BackColor = System.Drawing.Color.White
        Me.mon_nom.Location = New System.Drawing.Point(316, 11)
        Me.mon_nom.Name = "mon_nom"
        Me.mon_nom.Size = New System.Drawing.Size(128, 20)
        Me.mon_nom.TabIndex = 3
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(284, 14)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(35, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "NOM:"
        '
        'mon_prenom
        '
        Me.mon_prenom.Location = New System.Drawing.Point(72, 11)
        Me.mon_prenom.Name = "mon_prenom"
        Me.mon_prenom.Size = New System.Drawing.Size(209, 20)
        Me.mon_prenom.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(3, 14)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(70, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "PRENOM(S):"
        '
        'CandidatTableAdapter
        '
        Me.CandidatTableAdapter.ClearBeforeFill = True
        '
        'ResultatTableAdapter
        '
        Me.ResultatTableAdapter.ClearBeforeFill = True
        '
        'candidats_dataview
        '
        Me.candidats_dataview.AllowUserToAddRows = False
        Me.candidats_dataview.AllowUserToDeleteRows = False
        Me.candidats_dataview.AutoGenerateColumns = False
        Me.candidats_dataview.BackgroundColor = System.Drawing.Color.White
        Me.candidats_dataview.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.candidats_dataview.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.candidats_dataview.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column5, Me.centreColumn, Me.DataGridViewTextBoxColumn1, Me.Eo, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.Column1, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9})
        Me.candidats_dataview.ContextMenuStrip = Me.rechercher_ContextMenuStrip
        Me.candidats_dataview.DataSource = Me.CandidatBindingSource
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.candidats_dataview.DefaultCellStyle = DataGridViewCellStyle2
        Me.candidats_dataview.Location = New System.Drawing.Point(2, 0)
        Me.candidats_dataview.Name = "candidats_dataview"
        Me.candidats_dataview.ReadOnly = True
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.candidats_dataview.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.candidats_dataview.RowTemplate.Height = 23
        Me.candidats_dataview.Size = New System.Drawing.Size(805, 437)
        Me.candidats_dataview.TabIndex = 3
        '
        'rechercher_ContextMenuStrip
        '
        Me.rechercher_ContextMenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RelevéDeNotesToolStripMenuItem, Me.DemandeDimpressionToolStripMenuItem, Me.CopierToolStripMenuItem, Me.ArchivesToolStripMenuItem})
        Me.rechercher_ContextMenuStrip.Name = "ContextMenuStrip1"
        Me.rechercher_ContextMenuStrip.Size = New System.Drawing.Size(212, 92)
        '
        'RelevéDeNotesToolStripMenuItem
        '
        Me.RelevéDeNotesToolStripMenuItem.Image = My.Resources.Resources.notes
        Me.RelevéDeNotesToolStripMenuItem.Name = "RelevéDeNotesToolStripMenuItem"
        Me.RelevéDeNotesToolStripMenuItem.Size = New System.Drawing.Size(211, 22)
        Me.RelevéDeNotesToolStripMenuItem.Text = "Relevé de notes"
        '
        'DemandeDimpressionToolStripMenuItem
        '
        Me.DemandeDimpressionToolStripMenuItem.Enabled = False
        Me.DemandeDimpressionToolStripMenuItem.Image = My.Resources.Resources.ajouter_model
        Me.DemandeDimpressionToolStripMenuItem.Name = "DemandeDimpressionToolStripMenuItem"
        Me.DemandeDimpressionToolStripMenuItem.Size = New System.Drawing.Size(211, 22)
        Me.DemandeDimpressionToolStripMenuItem.Text = "Demande d'impression"
        '
        'CopierToolStripMenuItem
        '
        Me.CopierToolStripMenuItem.Image = My.Resources.Resources.fichier
        Me.CopierToolStripMenuItem.Name = "CopierToolStripMenuItem"
        Me.CopierToolStripMenuItem.Size = New System.Drawing.Size(211, 22)
        Me.CopierToolStripMenuItem.Text = "Copier"
        '
        'ArchivesToolStripMenuItem
        '
        Me.ArchivesToolStripMenuItem.Image = My.Resources.Resources.donnees
        Me.ArchivesToolStripMenuItem.Name = "ArchivesToolStripMenuItem"
        Me.ArchivesToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)
        Me.ArchivesToolStripMenuItem.Size = New System.Drawing.Size(211, 22)
        Me.ArchivesToolStripMenuItem.Text = "Archive&s"
        '
        'centre_candidat
        '
        Me.centre_candidat.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CandidatBindingSource, "centre", True))
        Me.centre_candidat.Enabled = False
        Me.centre_candidat.Location = New System.Drawing.Point(307, 322)
        Me.centre_candidat.Name = "centre_candidat"
        Me.centre_candidat.Size = New System.Drawing.Size(0, 20)
        Me.centre_candidat.TabIndex = 4
        '
        'centre_resultat
        '
        Me.centre_resultat.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ResultatBindingSource, "centre", True))
        Me.centre_resultat.Enabled = False
        Me.centre_resultat.Location = New System.Drawing.Point(349, 322)
        Me.centre_resultat.Name = "centre_resultat"
        Me.centre_resultat.Size = New System.Drawing.Size(0, 20)
        Me.centre_resultat.TabIndex = 5
        '
        'JuryTableAdapter
        '
        Me.JuryTableAdapter.ClearBeforeFill = True
        '
        'LoginTextBox
        '
        Me.LoginTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CandidatBindingSource, "login", True))
        Me.LoginTextBox.Enabled = False
        Me.LoginTextBox.Location = New System.Drawing.Point(392, 270)
        Me.LoginTextBox.Name = "LoginTextBox"
        Me.LoginTextBox.Size = New System.Drawing.Size(0, 20)
        Me.LoginTextBox.TabIndex = 30
        Me.LoginTextBox.TabStop = False
        '
        'Date_heureTextBox
        '
        Me.Date_heureTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CandidatBindingSource, "date_heure", True))
        Me.Date_heureTextBox.Enabled = False
        Me.Date_heureTextBox.Location = New System.Drawing.Point(392, 292)
        Me.Date_heureTextBox.Name = "Date_heureTextBox"
        Me.Date_heureTextBox.Size = New System.Drawing.Size(0, 20)
        Me.Date_heureTextBox.TabIndex = 31
        Me.Date_heureTextBox.TabStop = False
        '
        'N_ordreTextBox
        '
        Me.N_ordreTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ResultatBindingSource, "N_ordre", True))
        Me.N_ordreTextBox.Enabled = False
        Me.N_ordreTextBox.Location = New System.Drawing.Point(179, 361)
        Me.N_ordreTextBox.Name = "N_ordreTextBox"
        Me.N_ordreTextBox.Size = New System.Drawing.Size(0, 20)
        Me.N_ordreTextBox.TabIndex = 29
        Me.N_ordreTextBox.TabStop = False
        '
        'LocaliteTextBox
        '
        Me.LocaliteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CandidatBindingSource, "localite", True))
        Me.LocaliteTextBox.Enabled = False
        Me.LocaliteTextBox.Location = New System.Drawing.Point(208, 361)
        Me.LocaliteTextBox.Name = "LocaliteTextBox"
        Me.LocaliteTextBox.Size = New System.Drawing.Size(0, 20)
        Me.LocaliteTextBox.TabIndex = 29
        Me.LocaliteTextBox.TabStop = False
        '
        'Panel_recherches
        '
        Me.Panel_recherches.Controls.Add(Me.mon_prenom)
        Me.Panel_recherches.Controls.Add(Me.Panel_choix)
        Me.Panel_recherches.Controls.Add(Me.mon_lieu)
        Me.Panel_recherches.Controls.Add(Me.mon_nom)
        Me.Panel_recherches.Controls.Add(Me.Label1)
        Me.Panel_recherches.Controls.Add(Me.Label4)
        Me.Panel_recherches.Controls.Add(Me.ma_date)
        Me.Panel_recherches.Controls.Add(Me.Label2)
        Me.Panel_recherches.Controls.Add(Me.Label3)
        Me.Panel_recherches.Location = New System.Drawing.Point(1, 459)
        Me.Panel_recherches.Name = "Panel_recherches"
        Me.Panel_recherches.Size = New System.Drawing.Size(455, 100)
        Me.Panel_recherches.TabIndex = 32
        '
        'Panel_choix
        '
        Me.Panel_choix.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Panel_choix.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_choix.Controls.Add(Me.bnt_rech)
        Me.Panel_choix.Controls.Add(Me.admis_RadioButton)
        Me.Panel_choix.Controls.Add(Me.candidat_RadioButton)
        Me.Panel_choix.Location = New System.Drawing.Point(266, 63)
        Me.Panel_choix.Name = "Panel_choix"
        Me.Panel_choix.Size = New System.Drawing.Size(178, 24)
        Me.Panel_choix.TabIndex = 33
        '
        'Panel_cdt
        '
        Me.Panel_cdt.Controls.Add(Me.cdt_n_inscrit)
        Me.Panel_cdt.Controls.Add(Me.Panel3)
        Me.Panel_cdt.Controls.Add(Me.Panel2)
        Me.Panel_cdt.Controls.Add(Me.Panel1)
        Me.Panel_cdt.Controls.Add(Me.Label17)
        Me.Panel_cdt.Controls.Add(CentreLabel)
        Me.Panel_cdt.Controls.Add(Me.Label5)
        Me.Panel_cdt.Controls.Add(Label6)
        Me.Panel_cdt.Location = New System.Drawing.Point(469, 459)
        Me.Panel_cdt.Name = "Panel_cdt"
        Me.Panel_cdt.Size = New System.Drawing.Size(338, 100)
        Me.Panel_cdt.TabIndex = 33
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.cdt_jury)
        Me.Panel3.Location = New System.Drawing.Point(66, 66)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(90, 19)
        Me.Panel3.TabIndex = 39
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.cdt_etab)
        Me.Panel2.Location = New System.Drawing.Point(66, 37)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(257, 19)
        Me.Panel2.TabIndex = 38
        '
        'cdt_etab
        '
        Me.cdt_etab.BackColor = System.Drawing.Color.White
        Me.cdt_etab.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cdt_etab.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.CandidatBindingSource, "N_etablissement", True))
        Me.cdt_etab.DataSource = Me.EtablissementBindingSource
        Me.cdt_etab.DisplayMember = "nom"
        Me.cdt_etab.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.cdt_etab.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cdt_etab.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cdt_etab.FormattingEnabled = True
        Me.cdt_etab.Location = New System.Drawing.Point(-1, -1)
        Me.cdt_etab.MaxDropDownItems = 4
        Me.cdt_etab.Name = "cdt_etab"
        Me.cdt_etab.Size = New System.Drawing.Size(259, 21)
        Me.cdt_etab.TabIndex = 61
        Me.cdt_etab.TabStop = False
        Me.cdt_etab.ValueMember = "N_etablissement"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.cdt_centre)
        Me.Panel1.Location = New System.Drawing.Point(66, 12)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(270, 19)
        Me.Panel1.TabIndex = 37
        '
        'cdt_centre
        '
        Me.cdt_centre.BackColor = System.Drawing.Color.White
        Me.cdt_centre.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cdt_centre.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.CandidatBindingSource, "centre", True))
        Me.cdt_centre.DataSource = Me.CentreBindingSource
        Me.cdt_centre.DisplayMember = "c4"
        Me.cdt_centre.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.cdt_centre.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cdt_centre.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cdt_centre.FormattingEnabled = True
        Me.cdt_centre.Location = New System.Drawing.Point(-1, -1)
        Me.cdt_centre.MaxDropDownItems = 4
        Me.cdt_centre.Name = "cdt_centre"
        Me.cdt_centre.Size = New System.Drawing.Size(272, 21)
        Me.cdt_centre.TabIndex = 34
        Me.cdt_centre.TabStop = False
        Me.cdt_centre.ValueMember = "N_centre"
        '
        'CentreBindingSource
        '
        Me.CentreBindingSource.DataMember = "centre"
        Me.CentreBindingSource.DataSource = Me.ModelDataSet
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label17.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CandidatBindingSource, "resultat", True))
        Me.Label17.Location = New System.Drawing.Point(302, 68)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(24, 17)
        Me.Label17.TabIndex = 36
        Me.Label17.Text = "A1"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ImpressionsBindingSource
        '
        Me.ImpressionsBindingSource.DataMember = "impressions"
        Me.ImpressionsBindingSource.DataSource = Me.ModelDataSet
        '
        'ImpressionsTableAdapter
        '
        Me.ImpressionsTableAdapter.ClearBeforeFill = True
        '
        'UtilisateurBindingSource
        '
        Me.UtilisateurBindingSource.DataMember = "utilisateur"
        Me.UtilisateurBindingSource.DataSource = Me.ModelDataSet
        '
        'MessagesBindingSource
        '
        Me.MessagesBindingSource.DataMember = "messages"
        Me.MessagesBindingSource.DataSource = Me.ModelDataSet
        '
        'MessagesTableAdapter
        '
        Me.MessagesTableAdapter.ClearBeforeFill = True
        '
        'n_arrete_Label
        '
        Me.n_arrete_Label.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DiplomeBindingSource, "N_arrete", True))
        Me.n_arrete_Label.Location = New System.Drawing.Point(195, 292)
        Me.n_arrete_Label.Name = "n_arrete_Label"
        Me.n_arrete_Label.Size = New System.Drawing.Size(0, 20)
        Me.n_arrete_Label.TabIndex = 32
        Me.n_arrete_Label.Text = "N°arrete"
        '
        'DiplomeBindingSource
        '
        Me.DiplomeBindingSource.DataMember = "diplome"
        Me.DiplomeBindingSource.DataSource = Me.ModelDataSet
        '
        'DiplomeTableAdapter
        '
        Me.DiplomeTableAdapter.ClearBeforeFill = True
        '
        'date_arreteLabel
        '
        Me.date_arreteLabel.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DiplomeBindingSource, "Date_arrete", True))
        Me.date_arreteLabel.Location = New System.Drawing.Point(195, 292)
        Me.date_arreteLabel.Name = "date_arreteLabel"
        Me.date_arreteLabel.Size = New System.Drawing.Size(0, 20)
        Me.date_arreteLabel.TabIndex = 33
        Me.date_arreteLabel.Text = "date arrete"
        '
        'date_pvLabel
        '
        Me.date_pvLabel.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DiplomeBindingSource, "Date_pv", True))
        Me.date_pvLabel.Location = New System.Drawing.Point(195, 292)
        Me.date_pvLabel.Name = "date_pvLabel"
        Me.date_pvLabel.Size = New System.Drawing.Size(0, 20)
        Me.date_pvLabel.TabIndex = 34
        Me.date_pvLabel.Text = "date pv"
        '
        'date_sessionLabel
        '
        Me.date_sessionLabel.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DiplomeBindingSource, "dte_session", True))
        Me.date_sessionLabel.Location = New System.Drawing.Point(195, 292)
        Me.date_sessionLabel.Name = "date_sessionLabel"
        Me.date_sessionLabel.Size = New System.Drawing.Size(0, 20)
        Me.date_sessionLabel.TabIndex = 35
        Me.date_sessionLabel.Text = "date session"
        '
        'etatLabel
        '
        Me.etatLabel.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DiplomeBindingSource, "etat", True))
        Me.etatLabel.Location = New System.Drawing.Point(195, 292)
        Me.etatLabel.Name = "etatLabel"
        Me.etatLabel.Size = New System.Drawing.Size(0, 20)
        Me.etatLabel.TabIndex = 36
        Me.etatLabel.Text = "etat"
        '
        'date_editionLabel
        '
        Me.date_editionLabel.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DiplomeBindingSource, "date_ed", True))
        Me.date_editionLabel.Location = New System.Drawing.Point(195, 292)
        Me.date_editionLabel.Name = "date_editionLabel"
        Me.date_editionLabel.Size = New System.Drawing.Size(0, 20)
        Me.date_editionLabel.TabIndex = 37
        Me.date_editionLabel.Text = "date edition"
        '
        'option_Label
        '
        Me.option_Label.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DiplomeBindingSource, "m_option", True))
        Me.option_Label.Location = New System.Drawing.Point(195, 292)
        Me.option_Label.Name = "option_Label"
        Me.option_Label.Size = New System.Drawing.Size(0, 20)
        Me.option_Label.TabIndex = 38
        Me.option_Label.Text = "option"
        '
        'nom_centreLabel
        '
        Me.nom_centreLabel.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DiplomeBindingSource, "nom_centre", True))
        Me.nom_centreLabel.Location = New System.Drawing.Point(195, 292)
        Me.nom_centreLabel.Name = "nom_centreLabel"
        Me.nom_centreLabel.Size = New System.Drawing.Size(0, 20)
        Me.nom_centreLabel.TabIndex = 39
        Me.nom_centreLabel.Text = "nom centre"
        '
        'autorisation_Label
        '
        Me.autorisation_Label.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DiplomeBindingSource, "aut", True))
        Me.autorisation_Label.Location = New System.Drawing.Point(195, 292)
        Me.autorisation_Label.Name = "autorisation_Label"
        Me.autorisation_Label.Size = New System.Drawing.Size(0, 20)
        Me.autorisation_Label.TabIndex = 40
        Me.autorisation_Label.Text = "autorisation"
        '
        'anneeLabel
        '
        Me.anneeLabel.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DiplomeBindingSource, "annee", True))
        Me.anneeLabel.Location = New System.Drawing.Point(195, 292)
        Me.anneeLabel.Name = "anneeLabel"
        Me.anneeLabel.Size = New System.Drawing.Size(0, 20)
        Me.anneeLabel.TabIndex = 41
        Me.anneeLabel.Text = "annee"
        '
        'iaLabel
        '
        Me.iaLabel.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DiplomeBindingSource, "ia", True))
        Me.iaLabel.Location = New System.Drawing.Point(381, 120)
        Me.iaLabel.Name = "iaLabel"
        Me.iaLabel.Size = New System.Drawing.Size(0, 20)
        Me.iaLabel.TabIndex = 49
        Me.iaLabel.Text = "ia"
        '
        'idenLabel
        '
        Me.idenLabel.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DiplomeBindingSource, "iden", True))
        Me.idenLabel.Location = New System.Drawing.Point(381, 120)
        Me.idenLabel.Name = "idenLabel"
        Me.idenLabel.Size = New System.Drawing.Size(0, 20)
        Me.idenLabel.TabIndex = 50
        Me.idenLabel.Text = "iden"
        '
        'fait_aLabel
        '
        Me.fait_aLabel.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DiplomeBindingSource, "fait_a", True))
        Me.fait_aLabel.Location = New System.Drawing.Point(381, 120)
        Me.fait_aLabel.Name = "fait_aLabel"
        Me.fait_aLabel.Size = New System.Drawing.Size(0, 20)
        Me.fait_aLabel.TabIndex = 51
        Me.fait_aLabel.Text = "fait_a"
        '
        'etablissementLabel
        '
        Me.etablissementLabel.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DiplomeBindingSource, "etablissement", True))
        Me.etablissementLabel.Location = New System.Drawing.Point(381, 120)
        Me.etablissementLabel.Name = "etablissementLabel"
        Me.etablissementLabel.Size = New System.Drawing.Size(0, 20)
        Me.etablissementLabel.TabIndex = 52
        Me.etablissementLabel.Text = "etablissement"
        '
        'n_etablissementLabel
        '
        Me.n_etablissementLabel.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DiplomeBindingSource, "N_etablissement", True))
        Me.n_etablissementLabel.Location = New System.Drawing.Point(381, 120)
        Me.n_etablissementLabel.Name = "n_etablissementLabel"
        Me.n_etablissementLabel.Size = New System.Drawing.Size(0, 20)
        Me.n_etablissementLabel.TabIndex = 53
        Me.n_etablissementLabel.Text = "N° etablissement"
        '
        'juryLabel
        '
        Me.juryLabel.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DiplomeBindingSource, "jury", True))
        Me.juryLabel.Location = New System.Drawing.Point(381, 120)
        Me.juryLabel.Name = "juryLabel"
        Me.juryLabel.Size = New System.Drawing.Size(0, 20)
        Me.juryLabel.TabIndex = 54
        Me.juryLabel.Text = "jury"
        '
        'autoriation_valideLabel
        '
        Me.autoriation_valideLabel.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DiplomeBindingSource, "aut_valider", True))
        Me.autoriation_valideLabel.Location = New System.Drawing.Point(381, 120)
        Me.autoriation_valideLabel.Name = "autoriation_valideLabel"
        Me.autoriation_valideLabel.Size = New System.Drawing.Size(0, 20)
        Me.autoriation_valideLabel.TabIndex = 55
        Me.autoriation_valideLabel.Text = "validation"
        '
        'n_centreLabel
        '
        Me.n_centreLabel.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DiplomeBindingSource, "N_centre", True))
        Me.n_centreLabel.Location = New System.Drawing.Point(381, 120)
        Me.n_centreLabel.Name = "n_centreLabel"
        Me.n_centreLabel.Size = New System.Drawing.Size(0, 20)
        Me.n_centreLabel.TabIndex = 56
        Me.n_centreLabel.Text = "N°centre"
        '
        'examenLabel
        '
        Me.examenLabel.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DiplomeBindingSource, "examen", True))
        Me.examenLabel.Location = New System.Drawing.Point(381, 120)
        Me.examenLabel.Name = "examenLabel"
        Me.examenLabel.Size = New System.Drawing.Size(0, 20)
        Me.examenLabel.TabIndex = 57
        Me.examenLabel.Text = "examen"
        '
        'ModelDataSetBindingSource
        '
        Me.ModelDataSetBindingSource.DataSource = Me.ModelDataSet
        Me.ModelDataSetBindingSource.Position = 0
        '
        'UtilisateurTableAdapter
        '
        Me.UtilisateurTableAdapter.ClearBeforeFill = True
        '
        'archives_Panel
        '
        Me.archives_Panel.Controls.Add(Me.bnt_code)
        Me.archives_Panel.Controls.Add(Me.PictureBox2)
        Me.archives_Panel.Controls.Add(Me.fermer_archive)
        Me.archives_Panel.Controls.Add(Me.Label12)
        Me.archives_Panel.Controls.Add(Me.Label11)
        Me.archives_Panel.Controls.Add(Me.Label10)
        Me.archives_Panel.Controls.Add(Me.Label9)
        Me.archives_Panel.Controls.Add(Me.Label8)
        Me.archives_Panel.Controls.Add(Me.idTextBox)
        Me.archives_Panel.Controls.Add(Me.ninscritTextBox)
        Me.archives_Panel.Controls.Add(Me.ncentreTextBox)
        Me.archives_Panel.Controls.Add(Me.anneeTextBox)
        Me.archives_Panel.Controls.Add(Me.examenComboBox)
        Me.archives_Panel.Location = New System.Drawing.Point(1, 459)
        Me.archives_Panel.Name = "archives_Panel"
        Me.archives_Panel.Size = New System.Drawing.Size(455, 100)
        Me.archives_Panel.TabIndex = 58
        Me.archives_Panel.Visible = False
        '
        'bnt_code
        '
        Me.bnt_code.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.bnt_code.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bnt_code.Image = My.Resources.Resources.code_barre
        Me.bnt_code.Location = New System.Drawing.Point(178, 29)
        Me.bnt_code.Name = "bnt_code"
        Me.bnt_code.Size = New System.Drawing.Size(20, 20)
        Me.bnt_code.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.bnt_code.TabIndex = 33
        Me.bnt_code.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox2.Image = My.Resources.Resources.Doc_att
        Me.PictureBox2.Location = New System.Drawing.Point(197, 29)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox2.TabIndex = 32
        Me.PictureBox2.TabStop = False
        '
        'fermer_archive
        '
        Me.fermer_archive.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.fermer_archive.Cursor = System.Windows.Forms.Cursors.Hand
        Me.fermer_archive.Image = My.Resources.Resources.fermer
        Me.fermer_archive.Location = New System.Drawing.Point(197, 3)
        Me.fermer_archive.Name = "fermer_archive"
        Me.fermer_archive.Size = New System.Drawing.Size(20, 21)
        Me.fermer_archive.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.fermer_archive.TabIndex = 31
        Me.fermer_archive.TabStop = False
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(138, 32)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(21, 13)
        Me.Label12.TabIndex = 9
        Me.Label12.Text = "ID:"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(8, 82)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(65, 13)
        Me.Label11.TabIndex = 8
        Me.Label11.Text = "N°INSCRIT:"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(8, 57)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(66, 13)
        Me.Label10.TabIndex = 7
        Me.Label10.Text = "N°CENTRE:"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(8, 32)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(47, 13)
        Me.Label9.TabIndex = 6
        Me.Label9.Text = "ANNEE:"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(8, 7)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(55, 13)
        Me.Label8.TabIndex = 5
        Me.Label8.Text = "EXAMEN:"
        '
        'idTextBox
        '
        Me.idTextBox.Location = New System.Drawing.Point(181, 29)
        Me.idTextBox.Name = "idTextBox"
        Me.idTextBox.Size = New System.Drawing.Size(17, 20)
        Me.idTextBox.TabIndex = 4
        Me.idTextBox.TabStop = False
        '
        'ninscritTextBox
        '
        Me.ninscritTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ninscritTextBox.Location = New System.Drawing.Point(77, 79)
        Me.ninscritTextBox.Name = "ninscritTextBox"
        Me.ninscritTextBox.Size = New System.Drawing.Size(55, 20)
        Me.ninscritTextBox.TabIndex = 3
        Me.ninscritTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ncentreTextBox
        '
        Me.ncentreTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ncentreTextBox.Location = New System.Drawing.Point(77, 54)
        Me.ncentreTextBox.Name = "ncentreTextBox"
        Me.ncentreTextBox.Size = New System.Drawing.Size(55, 20)
        Me.ncentreTextBox.TabIndex = 2
        Me.ncentreTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'anneeTextBox
        '
        Me.anneeTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.anneeTextBox.Location = New System.Drawing.Point(77, 29)
        Me.anneeTextBox.Name = "anneeTextBox"
        Me.anneeTextBox.Size = New System.Drawing.Size(55, 20)
        Me.anneeTextBox.TabIndex = 1
        Me.anneeTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'examenComboBox
        '
        Me.examenComboBox.Cursor = System.Windows.Forms.Cursors.Hand
        Me.examenComboBox.DataSource = Me.ExamenBindingSource
        Me.examenComboBox.DisplayMember = "examen"
        Me.examenComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.examenComboBox.FormattingEnabled = True
        Me.examenComboBox.Location = New System.Drawing.Point(77, 3)
        Me.examenComboBox.Name = "examenComboBox"
        Me.examenComboBox.Size = New System.Drawing.Size(121, 21)
        Me.examenComboBox.TabIndex = 0
        Me.examenComboBox.ValueMember = "type_examen"
        '
        'ExamenBindingSource
        '
        Me.ExamenBindingSource.DataMember = "examen"
        Me.ExamenBindingSource.DataSource = Me.ModelDataSet
        '
        'ExamenTableAdapter
        '
        Me.ExamenTableAdapter.ClearBeforeFill = True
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
        'EtablissementTableAdapter
        '
        Me.EtablissementTableAdapter.ClearBeforeFill = True
        '
        'n_ordre_cdt
        '
        Me.n_ordre_cdt.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CandidatBindingSource, "N_ordre", True))
        Me.n_ordre_cdt.Location = New System.Drawing.Point(404, 287)
        Me.n_ordre_cdt.Name = "n_ordre_cdt"
        Me.n_ordre_cdt.Size = New System.Drawing.Size(0, 13)
        Me.n_ordre_cdt.TabIndex = 60
        Me.n_ordre_cdt.Text = "n_ordre"
        '
        'Panel_rst
        '
        Me.Panel_rst.Controls.Add(Me.rst_n_inscrit)
        Me.Panel_rst.Controls.Add(Me.Panel5)
        Me.Panel_rst.Controls.Add(Me.Panel6)
        Me.Panel_rst.Controls.Add(Me.Panel7)
        Me.Panel_rst.Controls.Add(Label19)
        Me.Panel_rst.Controls.Add(Me.Label20)
        Me.Panel_rst.Controls.Add(Label21)
        Me.Panel_rst.Location = New System.Drawing.Point(469, 459)
        Me.Panel_rst.Name = "Panel_rst"
        Me.Panel_rst.Size = New System.Drawing.Size(338, 100)
        Me.Panel_rst.TabIndex = 61
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.rst_jury)
        Me.Panel5.Location = New System.Drawing.Point(66, 66)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(90, 19)
        Me.Panel5.TabIndex = 39
        '
        'rst_jury
        '
        Me.rst_jury.BackColor = System.Drawing.Color.White
        Me.rst_jury.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rst_jury.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ResultatBindingSource, "jury", True))
        Me.rst_jury.DataSource = Me.JuryBindingSource
        Me.rst_jury.DisplayMember = "nom_jury"
        Me.rst_jury.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.rst_jury.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.rst_jury.FormattingEnabled = True
        Me.rst_jury.Location = New System.Drawing.Point(-2, -1)
        Me.rst_jury.MaxDropDownItems = 4
        Me.rst_jury.Name = "rst_jury"
        Me.rst_jury.Size = New System.Drawing.Size(93, 21)
        Me.rst_jury.TabIndex = 32
        Me.rst_jury.TabStop = False
        Me.rst_jury.ValueMember = "nom_jury"
        '
        'Panel6
        '
        Me.Panel6.Controls.Add(Me.rst_etab)
        Me.Panel6.Location = New System.Drawing.Point(66, 37)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(257, 19)
        Me.Panel6.TabIndex = 38
        '
        'rst_etab
        '
        Me.rst_etab.BackColor = System.Drawing.Color.White
        Me.rst_etab.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rst_etab.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ResultatBindingSource, "N_etablissement", True))
        Me.rst_etab.DataSource = Me.EtablissementBindingSource
        Me.rst_etab.DisplayMember = "nom"
        Me.rst_etab.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.rst_etab.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.rst_etab.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rst_etab.FormattingEnabled = True
        Me.rst_etab.Location = New System.Drawing.Point(-1, -1)
        Me.rst_etab.MaxDropDownItems = 4
        Me.rst_etab.Name = "rst_etab"
        Me.rst_etab.Size = New System.Drawing.Size(259, 21)
        Me.rst_etab.TabIndex = 61
        Me.rst_etab.TabStop = False
        Me.rst_etab.ValueMember = "N_etablissement"
        '
        'Panel7
        '
        Me.Panel7.Controls.Add(Me.rst_centre)
        Me.Panel7.Location = New System.Drawing.Point(66, 12)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(270, 19)
        Me.Panel7.TabIndex = 37
        '
        'rst_centre
        '
        Me.rst_centre.BackColor = System.Drawing.Color.White
        Me.rst_centre.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rst_centre.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ResultatBindingSource, "centre", True))
        Me.rst_centre.DataSource = Me.CentreBindingSource
        Me.rst_centre.DisplayMember = "c4"
        Me.rst_centre.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.rst_centre.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.rst_centre.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rst_centre.FormattingEnabled = True
        Me.rst_centre.Location = New System.Drawing.Point(-1, -1)
        Me.rst_centre.MaxDropDownItems = 4
        Me.rst_centre.Name = "rst_centre"
        Me.rst_centre.Size = New System.Drawing.Size(272, 21)
        Me.rst_centre.TabIndex = 34
        Me.rst_centre.TabStop = False
        Me.rst_centre.ValueMember = "N_centre"
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(3, 39)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(57, 18)
        Me.Label20.TabIndex = 8
        Me.Label20.Text = "ETAB.:"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'CentreTableAdapter
        '
        Me.CentreTableAdapter.ClearBeforeFill = True
        '
        'Column5
        '
        Me.Column5.HeaderText = ""
        Me.Column5.Image = My.Resources.Resources.imprimer
        Me.Column5.Name = "Column5"
        Me.Column5.ReadOnly = True
        Me.Column5.ToolTipText = "Imprimer un relevé de notes"
        Me.Column5.Width = 20
        '
        'centreColumn
        '
        Me.centreColumn.DataPropertyName = "localite"
        Me.centreColumn.HeaderText = "Ief"
        Me.centreColumn.Name = "centreColumn"
        Me.centreColumn.ReadOnly = True
        Me.centreColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.centreColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "N_ordre"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle4.Font = New System.Drawing.Font("C39HrP24DlTt", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridViewTextBoxColumn1.HeaderText = "Id"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Visible = False
        '
        'Eo
        '
        Me.Eo.DataPropertyName = "Eo"
        Me.Eo.HeaderText = "Option/Section"
        Me.Eo.Name = "Eo"
        Me.Eo.ReadOnly = True
        Me.Eo.Width = 90
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "jury"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn17.DefaultCellStyle = DataGridViewCellStyle5
        Me.DataGridViewTextBoxColumn17.HeaderText = "Jury"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.ReadOnly = True
        Me.DataGridViewTextBoxColumn17.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn17.Width = 40
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "N_inscrit"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DataGridViewTextBoxColumn2.DefaultCellStyle = DataGridViewCellStyle6
        Me.DataGridViewTextBoxColumn2.HeaderText = "N°"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 40
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "prenom"
        DataGridViewCellStyle7.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DataGridViewTextBoxColumn5.DefaultCellStyle = DataGridViewCellStyle7
        Me.DataGridViewTextBoxColumn5.HeaderText = "Prénom(s)"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Width = 160
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "nom"
        DataGridViewCellStyle8.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DataGridViewTextBoxColumn6.DefaultCellStyle = DataGridViewCellStyle8
        Me.DataGridViewTextBoxColumn6.HeaderText = "Nom"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        '
        'Column1
        '
        Me.Column1.DataPropertyName = "ne"
        Me.Column1.HeaderText = "Né(e) le"
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        Me.Column1.Width = 70
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "lieu"
        Me.DataGridViewTextBoxColumn8.HeaderText = "à"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "sexe"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn9.DefaultCellStyle = DataGridViewCellStyle9
        Me.DataGridViewTextBoxColumn9.HeaderText = "S."
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        Me.DataGridViewTextBoxColumn9.Width = 25
        '
        'cdt_n_inscrit
        '
        Me.cdt_n_inscrit.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CandidatBindingSource, "N_inscrit", True))
        Me.cdt_n_inscrit.Location = New System.Drawing.Point(9, 82)
        Me.cdt_n_inscrit.Name = "cdt_n_inscrit"
        Me.cdt_n_inscrit.Size = New System.Drawing.Size(0, 13)
        Me.cdt_n_inscrit.TabIndex = 40
        Me.cdt_n_inscrit.Text = "Label7"
        '
        'rst_n_inscrit
        '
        Me.rst_n_inscrit.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ResultatBindingSource, "N_inscrit", True))
        Me.rst_n_inscrit.Location = New System.Drawing.Point(22, 86)
        Me.rst_n_inscrit.Name = "rst_n_inscrit"
        Me.rst_n_inscrit.Size = New System.Drawing.Size(0, 13)
        Me.rst_n_inscrit.TabIndex = 41
        Me.rst_n_inscrit.Text = "Label7"
        '
        'F_recherches
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(809, 586)
        Me.Controls.Add(Me.Panel_cdt)
        Me.Controls.Add(Me.Panel_rst)
        Me.Controls.Add(Me.n_ordre_cdt)
        Me.Controls.Add(Me.archives_Panel)
        Me.Controls.Add(Me.anneeLabel)
        Me.Controls.Add(Me.autorisation_Label)
        Me.Controls.Add(Me.nom_centreLabel)
        Me.Controls.Add(Me.examenLabel)
        Me.Controls.Add(Me.option_Label)
        Me.Controls.Add(Me.n_centreLabel)
        Me.Controls.Add(Me.date_editionLabel)
        Me.Controls.Add(Me.autoriation_valideLabel)
        Me.Controls.Add(Me.etatLabel)
        Me.Controls.Add(Me.juryLabel)
        Me.Controls.Add(Me.date_sessionLabel)
        Me.Controls.Add(Me.n_etablissementLabel)
        Me.Controls.Add(Me.date_pvLabel)
        Me.Controls.Add(Me.etablissementLabel)
        Me.Controls.Add(Me.date_arreteLabel)
        Me.Controls.Add(Me.fait_aLabel)
        Me.Controls.Add(Me.n_arrete_Label)
        Me.Controls.Add(Me.idenLabel)
        Me.Controls.Add(Me.iaLabel)
        Me.Controls.Add(Me.Panel_recherches)
        Me.Controls.Add(Me.CandidatBindingNavigator)
        Me.Controls.Add(Me.centre_resultat)
        Me.Controls.Add(Me.centre_candidat)
        Me.Controls.Add(Me.LoginTextBox)
        Me.Controls.Add(Me.Date_heureTextBox)
        Me.Controls.Add(Me.N_ordreTextBox)
        Me.Controls.Add(Me.LocaliteTextBox)
        Me.Controls.Add(Me.candidats_dataview)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "F_recherches"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "RECHERCHER UN CANDIDAT"
        Me.TopMost = True
        CType(Me.CandidatBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CandidatBindingNavigator.ResumeLayout(False)
        Me.CandidatBindingNavigator.PerformLayout()
        CType(Me.CandidatBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ModelDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResultatBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.JuryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EtablissementBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.candidats_dataview, System.ComponentModel.ISupportInitialize).EndInit()
        Me.rechercher_ContextMenuStrip.ResumeLayout(False)
        Me.Panel_recherches.ResumeLayout(False)
        Me.Panel_recherches.PerformLayout()
        Me.Panel_choix.ResumeLayout(False)
        Me.Panel_choix.PerformLayout()
        Me.Panel_cdt.ResumeLayout(False)
        Me.Panel_cdt.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        CType(Me.CentreBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImpressionsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UtilisateurBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MessagesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DiplomeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ModelDataSetBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.archives_Panel.ResumeLayout(False)
        Me.archives_Panel.PerformLayout()
        CType(Me.bnt_code, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fermer_archive, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ExamenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LogutilisateurBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_rst.ResumeLayout(False)
        Me.Panel_rst.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ModelDataSet As Zalsatec.Net.modelDataSet
    Friend WithEvents CandidatBindingSource As System.Windows.Forms.BindingSource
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
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents mon_nom As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents mon_prenom As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents mon_lieu As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents admis_RadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents candidat_RadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents ResultatBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ResultatTableAdapter As Zalsatec.Net.modelDataSetTableAdapters.resultatTableAdapter
    Friend WithEvents ma_date As System.Windows.Forms.TextBox
    Friend WithEvents candidats_dataview As System.Windows.Forms.DataGridView
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents centre_candidat As System.Windows.Forms.TextBox
    Friend WithEvents centre_resultat As System.Windows.Forms.TextBox
    Friend WithEvents JuryTableAdapter As Zalsatec.Net.modelDataSetTableAdapters.juryTableAdapter
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents LoginTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Date_heureTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents rechercher_ContextMenuStrip As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents RelevéDeNotesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents N_ordreTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents LocaliteTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ToolStripButton3 As System.Windows.Forms.ToolStripButton
    Friend WithEvents JuryBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents cdt_jury As System.Windows.Forms.ComboBox
    Friend WithEvents bnt_rech As System.Windows.Forms.Button
    Friend WithEvents Panel_recherches As System.Windows.Forms.Panel
    Friend WithEvents Panel_choix As System.Windows.Forms.Panel
    Friend WithEvents Panel_cdt As System.Windows.Forms.Panel
    Friend WithEvents DemandeDimpressionToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ImpressionsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ImpressionsTableAdapter As Zalsatec.Net.modelDataSetTableAdapters.impressionsTableAdapter
    Friend WithEvents MessagesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MessagesTableAdapter As Zalsatec.Net.modelDataSetTableAdapters.messagesTableAdapter
    Friend WithEvents n_arrete_Label As System.Windows.Forms.Label
    Friend WithEvents DiplomeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DiplomeTableAdapter As Zalsatec.Net.modelDataSetTableAdapters.diplomeTableAdapter
    Friend WithEvents anneeLabel As System.Windows.Forms.Label
    Friend WithEvents autorisation_Label As System.Windows.Forms.Label
    Friend WithEvents nom_centreLabel As System.Windows.Forms.Label
    Friend WithEvents option_Label As System.Windows.Forms.Label
    Friend WithEvents date_editionLabel As System.Windows.Forms.Label
    Friend WithEvents etatLabel As System.Windows.Forms.Label
    Friend WithEvents date_sessionLabel As System.Windows.Forms.Label
    Friend WithEvents date_pvLabel As System.Windows.Forms.Label
    Friend WithEvents date_arreteLabel As System.Windows.Forms.Label
    Friend WithEvents iaLabel As System.Windows.Forms.Label
    Friend WithEvents idenLabel As System.Windows.Forms.Label
    Friend WithEvents fait_aLabel As System.Windows.Forms.Label
    Friend WithEvents etablissementLabel As System.Windows.Forms.Label
    Friend WithEvents n_etablissementLabel As System.Windows.Forms.Label
    Friend WithEvents juryLabel As System.Windows.Forms.Label
    Friend WithEvents autoriation_valideLabel As System.Windows.Forms.Label
    Friend WithEvents n_centreLabel As System.Windows.Forms.Label
    Friend WithEvents examenLabel As System.Windows.Forms.Label
    Friend WithEvents cdt_centre As System.Windows.Forms.ComboBox
    Friend WithEvents ModelDataSetBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents UtilisateurBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents UtilisateurTableAdapter As Zalsatec.Net.modelDataSetTableAdapters.utilisateurTableAdapter
    Friend WithEvents CopierToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents archives_Panel As System.Windows.Forms.Panel
    Friend WithEvents fermer_archive As System.Windows.Forms.PictureBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents idTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ninscritTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ncentreTextBox As System.Windows.Forms.TextBox
    Friend WithEvents anneeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents examenComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents ExamenBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ExamenTableAdapter As Zalsatec.Net.modelDataSetTableAdapters.examenTableAdapter
    Friend WithEvents ArchivesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents LogutilisateurBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Log_utilisateurTableAdapter As Zalsatec.Net.modelDataSetTableAdapters.log_utilisateurTableAdapter
    Friend WithEvents id As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents bnt_archive As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents bnt_sans_etablissement As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents bnt_rechercher As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents bnt_archives As System.Windows.Forms.ToolStripButton
    Friend WithEvents bnt_code As System.Windows.Forms.PictureBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents EtablissementBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents EtablissementTableAdapter As Zalsatec.Net.modelDataSetTableAdapters.etablissementTableAdapter
    Friend WithEvents n_ordre_cdt As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents cdt_etab As System.Windows.Forms.ComboBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel_rst As System.Windows.Forms.Panel
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents rst_jury As System.Windows.Forms.ComboBox
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents rst_etab As System.Windows.Forms.ComboBox
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents rst_centre As System.Windows.Forms.ComboBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents CentreBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CentreTableAdapter As Zalsatec.Net.modelDataSetTableAdapters.centreTableAdapter
    Friend WithEvents Column5 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents centreColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Eo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cdt_n_inscrit As System.Windows.Forms.Label
    Friend WithEvents rst_n_inscrit As System.Windows.Forms.Label
End Class
