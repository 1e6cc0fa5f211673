<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class F_imprimer_speciaux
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
        Dim MatiereLabel As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(F_imprimer_speciaux))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.ModelDataSet = New Zalsatec.Net.modelDataSet()
        Me.EnteteBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.EnteteBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.bnt_enr = New System.Windows.Forms.ToolStripButton()
        Me.bnt_imprimer = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.bnt_charger = New System.Windows.Forms.ToolStripButton()
        Me.fermer_entete = New System.Windows.Forms.PictureBox()
        Me.E15TextBox = New System.Windows.Forms.TextBox()
        Me.EpreuveComboBox = New System.Windows.Forms.ComboBox()
        Me.LanguesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.E14TextBox = New System.Windows.Forms.TextBox()
        Me.TitreTextBox = New System.Windows.Forms.TextBox()
        Me.E13TextBox = New System.Windows.Forms.TextBox()
        Me.E1TextBox = New System.Windows.Forms.TextBox()
        Me.E12TextBox = New System.Windows.Forms.TextBox()
        Me.E3TextBox = New System.Windows.Forms.TextBox()
        Me.E11TextBox = New System.Windows.Forms.TextBox()
        Me.E2TextBox = New System.Windows.Forms.TextBox()
        Me.E10TextBox = New System.Windows.Forms.TextBox()
        Me.E4TextBox = New System.Windows.Forms.TextBox()
        Me.E9TextBox = New System.Windows.Forms.TextBox()
        Me.E5TextBox = New System.Windows.Forms.TextBox()
        Me.E8TextBox = New System.Windows.Forms.TextBox()
        Me.E6TextBox = New System.Windows.Forms.TextBox()
        Me.E7TextBox = New System.Windows.Forms.TextBox()
        Me.RadioButton_ecrit = New System.Windows.Forms.RadioButton()
        Me.RadioButton_oral = New System.Windows.Forms.RadioButton()
        Me.ComboBox_centre = New System.Windows.Forms.ComboBox()
        Me.RcentreBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ComboBox_nom_centre = New System.Windows.Forms.ComboBox()
        Me.C4TextBox = New System.Windows.Forms.TextBox()
        Me.imprimer_ContextMenuStrip = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.SuivantToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrécédentToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AjouterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SuprimerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CopierToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EnregistrerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ImprimerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ChargerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.LanguesTableAdapter = New Zalsatec.Net.modelDataSetTableAdapters.languesTableAdapter()
        Me.EnteteTableAdapter = New Zalsatec.Net.modelDataSetTableAdapters.enteteTableAdapter()
        Me.EnteteDataGridView = New System.Windows.Forms.DataGridView()
        Me.R_centreTableAdapter = New Zalsatec.Net.modelDataSetTableAdapters.r_centreTableAdapter()
        Me.n_ordre = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Panel_parametres = New System.Windows.Forms.Panel()
        Me.LogutilisateurBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Log_utilisateurTableAdapter = New Zalsatec.Net.modelDataSetTableAdapters.log_utilisateurTableAdapter()
        Me.Column2 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.Column1 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewComboBoxColumn()
        MatiereLabel = New System.Windows.Forms.Label()
        Label1 = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        CType(Me.ModelDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EnteteBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.EnteteBindingNavigator.SuspendLayout()
        CType(Me.EnteteBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fermer_entete, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LanguesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RcentreBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.imprimer_ContextMenuStrip.SuspendLayout()
        CType(Me.EnteteDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_parametres.SuspendLayout()
        CType(Me.LogutilisateurBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MatiereLabel
        '
        MatiereLabel.AutoSize = True
        MatiereLabel.Cursor = System.Windows.Forms.Cursors.Default
        MatiereLabel.Location = New System.Drawing.Point(175, 33)
        MatiereLabel.Name = "MatiereLabel"
        MatiereLabel.Size = New System.Drawing.Size(58, 13)
        MatiereLabel.TabIndex = 0
        MatiereLabel.Text = "MATIERE:"
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Cursor = System.Windows.Forms.Cursors.Default
        Label1.Location = New System.Drawing.Point(97, 51)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(39, 13)
        Label1.TabIndex = 2
        Label1.Text = "TITRE"
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Cursor = System.Windows.Forms.Cursors.Default
        Label2.Location = New System.Drawing.Point(97, 106)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(57, 13)
        Label2.TabIndex = 4
        Label2.Text = "ENTETES"
        '
        'ModelDataSet
        '
        Me.ModelDataSet.DataSetName = "modelDataSet"
        Me.ModelDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'EnteteBindingNavigator
        '
        Me.EnteteBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.EnteteBindingNavigator.BindingSource = Me.EnteteBindingSource
        Me.EnteteBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.EnteteBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.EnteteBindingNavigator.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.EnteteBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.bnt_enr, Me.bnt_imprimer, Me.ToolStripLabel1, Me.bnt_charger})
        Me.EnteteBindingNavigator.Location = New System.Drawing.Point(0, 561)
        Me.EnteteBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.EnteteBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.EnteteBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.EnteteBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.EnteteBindingNavigator.Name = "EnteteBindingNavigator"
        Me.EnteteBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.EnteteBindingNavigator.Size = New System.Drawing.Size(603, 25)
        Me.EnteteBindingNavigator.TabIndex = 1
        Me.EnteteBindingNavigator.Text = "BindingNavigator_entete"
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorAddNewItem.Text = "Ajouter nouveau"
        '
        'EnteteBindingSource
        '
        Me.EnteteBindingSource.DataMember = "entete"
        Me.EnteteBindingSource.DataSource = Me.ModelDataSet
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(42, 22)
        Me.BindingNavigatorCountItem.Text = "de {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Nombre total d'éléments"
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
        'bnt_enr
        '
        Me.bnt_enr.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.bnt_enr.Enabled = False
        Me.bnt_enr.Image = CType(resources.GetObject("bnt_enr.Image"), System.Drawing.Image)
        Me.bnt_enr.Name = "bnt_enr"
        Me.bnt_enr.Size = New System.Drawing.Size(23, 22)
        Me.bnt_enr.Text = "Enregistrer les données"
        '
        'bnt_imprimer
        '
        Me.bnt_imprimer.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.bnt_imprimer.Image = My.Resources.Resources.imprimer
        Me.bnt_imprimer.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.bnt_imprimer.Name = "bnt_imprimer"
        Me.bnt_imprimer.Size = New System.Drawing.Size(23, 22)
        Me.bnt_imprimer.Text = "&Imprimer"
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(31, 22)
        Me.ToolStripLabel1.Text = "Prêt"
        Me.ToolStripLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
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
        'fermer_entete
        '
        Me.fermer_entete.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.fermer_entete.Cursor = System.Windows.Forms.Cursors.Hand
        Me.fermer_entete.Image = My.Resources.Resources.fermer
        Me.fermer_entete.Location = New System.Drawing.Point(480, 29)
        Me.fermer_entete.Name = "fermer_entete"
        Me.fermer_entete.Size = New System.Drawing.Size(21, 21)
        Me.fermer_entete.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.fermer_entete.TabIndex = 31
        Me.fermer_entete.TabStop = False
        '
        'E15TextBox
        '
        Me.E15TextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.E15TextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.E15TextBox.Cursor = System.Windows.Forms.Cursors.Default
        Me.E15TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EnteteBindingSource, "e15", True))
        Me.E15TextBox.Location = New System.Drawing.Point(368, 206)
        Me.E15TextBox.Multiline = True
        Me.E15TextBox.Name = "E15TextBox"
        Me.E15TextBox.Size = New System.Drawing.Size(133, 20)
        Me.E15TextBox.TabIndex = 19
        '
        'EpreuveComboBox
        '
        Me.EpreuveComboBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.EpreuveComboBox.Cursor = System.Windows.Forms.Cursors.Default
        Me.EpreuveComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.EnteteBindingSource, "matiere", True))
        Me.EpreuveComboBox.DataSource = Me.LanguesBindingSource
        Me.EpreuveComboBox.DisplayMember = "epreuve"
        Me.EpreuveComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.EpreuveComboBox.FormattingEnabled = True
        Me.EpreuveComboBox.Location = New System.Drawing.Point(234, 29)
        Me.EpreuveComboBox.MaxDropDownItems = 4
        Me.EpreuveComboBox.Name = "EpreuveComboBox"
        Me.EpreuveComboBox.Size = New System.Drawing.Size(248, 21)
        Me.EpreuveComboBox.TabIndex = 1
        Me.EpreuveComboBox.ValueMember = "epreuve"
        '
        'LanguesBindingSource
        '
        Me.LanguesBindingSource.DataMember = "langues"
        Me.LanguesBindingSource.DataSource = Me.ModelDataSet
        '
        'E14TextBox
        '
        Me.E14TextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.E14TextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.E14TextBox.Cursor = System.Windows.Forms.Cursors.Default
        Me.E14TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EnteteBindingSource, "e14", True))
        Me.E14TextBox.Location = New System.Drawing.Point(234, 206)
        Me.E14TextBox.Multiline = True
        Me.E14TextBox.Name = "E14TextBox"
        Me.E14TextBox.Size = New System.Drawing.Size(133, 20)
        Me.E14TextBox.TabIndex = 18
        '
        'TitreTextBox
        '
        Me.TitreTextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TitreTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TitreTextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TitreTextBox.Cursor = System.Windows.Forms.Cursors.Default
        Me.TitreTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EnteteBindingSource, "Titre", True))
        Me.TitreTextBox.Location = New System.Drawing.Point(100, 67)
        Me.TitreTextBox.Multiline = True
        Me.TitreTextBox.Name = "TitreTextBox"
        Me.TitreTextBox.Size = New System.Drawing.Size(401, 38)
        Me.TitreTextBox.TabIndex = 3
        '
        'E13TextBox
        '
        Me.E13TextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.E13TextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.E13TextBox.Cursor = System.Windows.Forms.Cursors.Default
        Me.E13TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EnteteBindingSource, "e13", True))
        Me.E13TextBox.Location = New System.Drawing.Point(100, 206)
        Me.E13TextBox.Multiline = True
        Me.E13TextBox.Name = "E13TextBox"
        Me.E13TextBox.Size = New System.Drawing.Size(133, 20)
        Me.E13TextBox.TabIndex = 17
        '
        'E1TextBox
        '
        Me.E1TextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.E1TextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.E1TextBox.Cursor = System.Windows.Forms.Cursors.Default
        Me.E1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EnteteBindingSource, "e1", True))
        Me.E1TextBox.Location = New System.Drawing.Point(100, 122)
        Me.E1TextBox.Multiline = True
        Me.E1TextBox.Name = "E1TextBox"
        Me.E1TextBox.Size = New System.Drawing.Size(133, 20)
        Me.E1TextBox.TabIndex = 5
        '
        'E12TextBox
        '
        Me.E12TextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.E12TextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.E12TextBox.Cursor = System.Windows.Forms.Cursors.Default
        Me.E12TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EnteteBindingSource, "e12", True))
        Me.E12TextBox.Location = New System.Drawing.Point(368, 185)
        Me.E12TextBox.Multiline = True
        Me.E12TextBox.Name = "E12TextBox"
        Me.E12TextBox.Size = New System.Drawing.Size(133, 20)
        Me.E12TextBox.TabIndex = 16
        '
        'E3TextBox
        '
        Me.E3TextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.E3TextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.E3TextBox.Cursor = System.Windows.Forms.Cursors.Default
        Me.E3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EnteteBindingSource, "e3", True))
        Me.E3TextBox.Location = New System.Drawing.Point(368, 122)
        Me.E3TextBox.Multiline = True
        Me.E3TextBox.Name = "E3TextBox"
        Me.E3TextBox.Size = New System.Drawing.Size(133, 20)
        Me.E3TextBox.TabIndex = 7
        '
        'E11TextBox
        '
        Me.E11TextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.E11TextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.E11TextBox.Cursor = System.Windows.Forms.Cursors.Default
        Me.E11TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EnteteBindingSource, "e11", True))
        Me.E11TextBox.Location = New System.Drawing.Point(234, 185)
        Me.E11TextBox.Multiline = True
        Me.E11TextBox.Name = "E11TextBox"
        Me.E11TextBox.Size = New System.Drawing.Size(133, 20)
        Me.E11TextBox.TabIndex = 15
        '
        'E2TextBox
        '
        Me.E2TextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.E2TextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.E2TextBox.Cursor = System.Windows.Forms.Cursors.Default
        Me.E2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EnteteBindingSource, "e2", True))
        Me.E2TextBox.Location = New System.Drawing.Point(234, 122)
        Me.E2TextBox.Multiline = True
        Me.E2TextBox.Name = "E2TextBox"
        Me.E2TextBox.Size = New System.Drawing.Size(133, 20)
        Me.E2TextBox.TabIndex = 6
        '
        'E10TextBox
        '
        Me.E10TextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.E10TextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.E10TextBox.Cursor = System.Windows.Forms.Cursors.Default
        Me.E10TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EnteteBindingSource, "e10", True))
        Me.E10TextBox.Location = New System.Drawing.Point(100, 185)
        Me.E10TextBox.Multiline = True
        Me.E10TextBox.Name = "E10TextBox"
        Me.E10TextBox.Size = New System.Drawing.Size(133, 20)
        Me.E10TextBox.TabIndex = 14
        '
        'E4TextBox
        '
        Me.E4TextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.E4TextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.E4TextBox.Cursor = System.Windows.Forms.Cursors.Default
        Me.E4TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EnteteBindingSource, "e4", True))
        Me.E4TextBox.Location = New System.Drawing.Point(100, 143)
        Me.E4TextBox.Multiline = True
        Me.E4TextBox.Name = "E4TextBox"
        Me.E4TextBox.Size = New System.Drawing.Size(133, 20)
        Me.E4TextBox.TabIndex = 8
        '
        'E9TextBox
        '
        Me.E9TextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.E9TextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.E9TextBox.Cursor = System.Windows.Forms.Cursors.Default
        Me.E9TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EnteteBindingSource, "e9", True))
        Me.E9TextBox.Location = New System.Drawing.Point(368, 164)
        Me.E9TextBox.Multiline = True
        Me.E9TextBox.Name = "E9TextBox"
        Me.E9TextBox.Size = New System.Drawing.Size(133, 20)
        Me.E9TextBox.TabIndex = 13
        '
        'E5TextBox
        '
        Me.E5TextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.E5TextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.E5TextBox.Cursor = System.Windows.Forms.Cursors.Default
        Me.E5TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EnteteBindingSource, "e5", True))
        Me.E5TextBox.Location = New System.Drawing.Point(234, 143)
        Me.E5TextBox.Multiline = True
        Me.E5TextBox.Name = "E5TextBox"
        Me.E5TextBox.Size = New System.Drawing.Size(133, 20)
        Me.E5TextBox.TabIndex = 9
        '
        'E8TextBox
        '
        Me.E8TextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.E8TextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.E8TextBox.Cursor = System.Windows.Forms.Cursors.Default
        Me.E8TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EnteteBindingSource, "e8", True))
        Me.E8TextBox.Location = New System.Drawing.Point(234, 164)
        Me.E8TextBox.Multiline = True
        Me.E8TextBox.Name = "E8TextBox"
        Me.E8TextBox.Size = New System.Drawing.Size(133, 20)
        Me.E8TextBox.TabIndex = 12
        '
        'E6TextBox
        '
        Me.E6TextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.E6TextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.E6TextBox.Cursor = System.Windows.Forms.Cursors.Default
        Me.E6TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EnteteBindingSource, "e6", True))
        Me.E6TextBox.Location = New System.Drawing.Point(368, 143)
        Me.E6TextBox.Multiline = True
        Me.E6TextBox.Name = "E6TextBox"
        Me.E6TextBox.Size = New System.Drawing.Size(133, 20)
        Me.E6TextBox.TabIndex = 10
        '
        'E7TextBox
        '
        Me.E7TextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.E7TextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.E7TextBox.Cursor = System.Windows.Forms.Cursors.Default
        Me.E7TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EnteteBindingSource, "e7", True))
        Me.E7TextBox.Location = New System.Drawing.Point(100, 164)
        Me.E7TextBox.Multiline = True
        Me.E7TextBox.Name = "E7TextBox"
        Me.E7TextBox.Size = New System.Drawing.Size(133, 20)
        Me.E7TextBox.TabIndex = 11
        '
        'RadioButton_ecrit
        '
        Me.RadioButton_ecrit.AutoSize = True
        Me.RadioButton_ecrit.BackColor = System.Drawing.Color.White
        Me.RadioButton_ecrit.Location = New System.Drawing.Point(82, 541)
        Me.RadioButton_ecrit.Name = "RadioButton_ecrit"
        Me.RadioButton_ecrit.Size = New System.Drawing.Size(108, 17)
        Me.RadioButton_ecrit.TabIndex = 7
        Me.RadioButton_ecrit.TabStop = True
        Me.RadioButton_ecrit.Text = "N°CORRECTION"
        Me.RadioButton_ecrit.UseVisualStyleBackColor = False
        '
        'RadioButton_oral
        '
        Me.RadioButton_oral.AutoSize = True
        Me.RadioButton_oral.BackColor = System.Drawing.Color.White
        Me.RadioButton_oral.Checked = True
        Me.RadioButton_oral.Location = New System.Drawing.Point(3, 541)
        Me.RadioButton_oral.Name = "RadioButton_oral"
        Me.RadioButton_oral.Size = New System.Drawing.Size(80, 17)
        Me.RadioButton_oral.TabIndex = 6
        Me.RadioButton_oral.TabStop = True
        Me.RadioButton_oral.Text = "N°INSCRIT"
        Me.RadioButton_oral.UseVisualStyleBackColor = False
        '
        'ComboBox_centre
        '
        Me.ComboBox_centre.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ComboBox_centre.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.EnteteBindingSource, "N_centre", True))
        Me.ComboBox_centre.DataSource = Me.RcentreBindingSource
        Me.ComboBox_centre.DisplayMember = "c4"
        Me.ComboBox_centre.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_centre.FormattingEnabled = True
        Me.ComboBox_centre.Location = New System.Drawing.Point(81, 514)
        Me.ComboBox_centre.Name = "ComboBox_centre"
        Me.ComboBox_centre.Size = New System.Drawing.Size(274, 21)
        Me.ComboBox_centre.TabIndex = 8
        Me.ComboBox_centre.ValueMember = "N_centre"
        '
        'RcentreBindingSource
        '
        Me.RcentreBindingSource.DataMember = "r_centre"
        Me.RcentreBindingSource.DataSource = Me.ModelDataSet
        '
        'ComboBox_nom_centre
        '
        Me.ComboBox_nom_centre.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.EnteteBindingSource, "c4", True))
        Me.ComboBox_nom_centre.DataSource = Me.RcentreBindingSource
        Me.ComboBox_nom_centre.DisplayMember = "c4"
        Me.ComboBox_nom_centre.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_nom_centre.Enabled = False
        Me.ComboBox_nom_centre.FormattingEnabled = True
        Me.ComboBox_nom_centre.Location = New System.Drawing.Point(70, 536)
        Me.ComboBox_nom_centre.Name = "ComboBox_nom_centre"
        Me.ComboBox_nom_centre.Size = New System.Drawing.Size(0, 21)
        Me.ComboBox_nom_centre.TabIndex = 10
        Me.ComboBox_nom_centre.ValueMember = "c4"
        '
        'C4TextBox
        '
        Me.C4TextBox.Location = New System.Drawing.Point(100, 115)
        Me.C4TextBox.Name = "C4TextBox"
        Me.C4TextBox.Size = New System.Drawing.Size(0, 20)
        Me.C4TextBox.TabIndex = 2
        '
        'imprimer_ContextMenuStrip
        '
        Me.imprimer_ContextMenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SuivantToolStripMenuItem, Me.PrécédentToolStripMenuItem, Me.AjouterToolStripMenuItem, Me.SuprimerToolStripMenuItem, Me.CopierToolStripMenuItem, Me.EnregistrerToolStripMenuItem, Me.ToolStripSeparator1, Me.ImprimerToolStripMenuItem, Me.ChargerToolStripMenuItem})
        Me.imprimer_ContextMenuStrip.Name = "ContextMenuStrip1"
        Me.imprimer_ContextMenuStrip.Size = New System.Drawing.Size(185, 186)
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
        'AjouterToolStripMenuItem
        '
        Me.AjouterToolStripMenuItem.Image = My.Resources.Resources.ajout
        Me.AjouterToolStripMenuItem.Name = "AjouterToolStripMenuItem"
        Me.AjouterToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.Insert
        Me.AjouterToolStripMenuItem.Size = New System.Drawing.Size(184, 22)
        Me.AjouterToolStripMenuItem.Text = "Ajouter"
        '
        'SuprimerToolStripMenuItem
        '
        Me.SuprimerToolStripMenuItem.Image = CType(resources.GetObject("SuprimerToolStripMenuItem.Image"), System.Drawing.Image)
        Me.SuprimerToolStripMenuItem.Name = "SuprimerToolStripMenuItem"
        Me.SuprimerToolStripMenuItem.Size = New System.Drawing.Size(184, 22)
        Me.SuprimerToolStripMenuItem.Text = "Supprimer"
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
        'ImprimerToolStripMenuItem
        '
        Me.ImprimerToolStripMenuItem.Image = My.Resources.Resources.imprimer
        Me.ImprimerToolStripMenuItem.Name = "ImprimerToolStripMenuItem"
        Me.ImprimerToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.I), System.Windows.Forms.Keys)
        Me.ImprimerToolStripMenuItem.Size = New System.Drawing.Size(184, 22)
        Me.ImprimerToolStripMenuItem.Text = "Imprimer"
        '
        'ChargerToolStripMenuItem
        '
        Me.ChargerToolStripMenuItem.Image = My.Resources.Resources.transfert
        Me.ChargerToolStripMenuItem.Name = "ChargerToolStripMenuItem"
        Me.ChargerToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)
        Me.ChargerToolStripMenuItem.Size = New System.Drawing.Size(184, 22)
        Me.ChargerToolStripMenuItem.Text = "Charger"
        '
        'LanguesTableAdapter
        '
        Me.LanguesTableAdapter.ClearBeforeFill = True
        '
        'EnteteTableAdapter
        '
        Me.EnteteTableAdapter.ClearBeforeFill = True
        '
        'EnteteDataGridView
        '
        Me.EnteteDataGridView.AllowUserToAddRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EnteteDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.EnteteDataGridView.AutoGenerateColumns = False
        Me.EnteteDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.EnteteDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.EnteteDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.EnteteDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column2, Me.Column1, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn2})
        Me.EnteteDataGridView.DataSource = Me.EnteteBindingSource
        Me.EnteteDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.EnteteDataGridView.Name = "EnteteDataGridView"
        Me.EnteteDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.EnteteDataGridView.Size = New System.Drawing.Size(603, 508)
        Me.EnteteDataGridView.TabIndex = 3
        '
        'R_centreTableAdapter
        '
        Me.R_centreTableAdapter.ClearBeforeFill = True
        '
        'n_ordre
        '
        Me.n_ordre.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EnteteBindingSource, "N_ordre", True))
        Me.n_ordre.Location = New System.Drawing.Point(309, 88)
        Me.n_ordre.Name = "n_ordre"
        Me.n_ordre.Size = New System.Drawing.Size(0, 13)
        Me.n_ordre.TabIndex = 5
        Me.n_ordre.Text = "ordre"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(2, 517)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(54, 13)
        Me.Label3.TabIndex = 11
        Me.Label3.Text = "CENTRE:"
        '
        'Panel_parametres
        '
        Me.Panel_parametres.Controls.Add(Me.fermer_entete)
        Me.Panel_parametres.Controls.Add(Label2)
        Me.Panel_parametres.Controls.Add(Me.E7TextBox)
        Me.Panel_parametres.Controls.Add(Label1)
        Me.Panel_parametres.Controls.Add(Me.E6TextBox)
        Me.Panel_parametres.Controls.Add(Me.E15TextBox)
        Me.Panel_parametres.Controls.Add(Me.E8TextBox)
        Me.Panel_parametres.Controls.Add(Me.EpreuveComboBox)
        Me.Panel_parametres.Controls.Add(Me.E5TextBox)
        Me.Panel_parametres.Controls.Add(MatiereLabel)
        Me.Panel_parametres.Controls.Add(Me.E9TextBox)
        Me.Panel_parametres.Controls.Add(Me.E14TextBox)
        Me.Panel_parametres.Controls.Add(Me.E4TextBox)
        Me.Panel_parametres.Controls.Add(Me.TitreTextBox)
        Me.Panel_parametres.Controls.Add(Me.E10TextBox)
        Me.Panel_parametres.Controls.Add(Me.E13TextBox)
        Me.Panel_parametres.Controls.Add(Me.E2TextBox)
        Me.Panel_parametres.Controls.Add(Me.E1TextBox)
        Me.Panel_parametres.Controls.Add(Me.E11TextBox)
        Me.Panel_parametres.Controls.Add(Me.E12TextBox)
        Me.Panel_parametres.Controls.Add(Me.E3TextBox)
        Me.Panel_parametres.Location = New System.Drawing.Point(0, 272)
        Me.Panel_parametres.Name = "Panel_parametres"
        Me.Panel_parametres.Size = New System.Drawing.Size(603, 237)
        Me.Panel_parametres.TabIndex = 12
        Me.Panel_parametres.Visible = False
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
        'Column2
        '
        Me.Column2.HeaderText = "..."
        Me.Column2.Image = My.Resources.Resources.notes_orales
        Me.Column2.Name = "Column2"
        Me.Column2.ToolTipText = "Editer"
        Me.Column2.Width = 20
        '
        'Column1
        '
        Me.Column1.HeaderText = ""
        Me.Column1.Image = My.Resources.Resources.imprimer
        Me.Column1.Name = "Column1"
        Me.Column1.Width = 20
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "matiere"
        Me.DataGridViewTextBoxColumn14.HeaderText = "Matiére"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.Width = 200
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "Titre"
        Me.DataGridViewTextBoxColumn13.HeaderText = "Titre"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.Width = 300
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "c4"
        Me.DataGridViewTextBoxColumn2.DataSource = Me.RcentreBindingSource
        Me.DataGridViewTextBoxColumn2.DisplayMember = "c4"
        Me.DataGridViewTextBoxColumn2.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.DataGridViewTextBoxColumn2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DataGridViewTextBoxColumn2.HeaderText = "Centre"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewTextBoxColumn2.ValueMember = "c4"
        Me.DataGridViewTextBoxColumn2.Visible = False
        Me.DataGridViewTextBoxColumn2.Width = 195
        '
        'F_imprimer_speciaux
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(603, 586)
        Me.ContextMenuStrip = Me.imprimer_ContextMenuStrip
        Me.Controls.Add(Me.RadioButton_ecrit)
        Me.Controls.Add(Me.Panel_parametres)
        Me.Controls.Add(Me.n_ordre)
        Me.Controls.Add(Me.EnteteBindingNavigator)
        Me.Controls.Add(Me.C4TextBox)
        Me.Controls.Add(Me.RadioButton_oral)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.ComboBox_nom_centre)
        Me.Controls.Add(Me.EnteteDataGridView)
        Me.Controls.Add(Me.ComboBox_centre)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "F_imprimer_speciaux"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "IMPRIMERS SPECIAUX"
        Me.TopMost = True
        CType(Me.ModelDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EnteteBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.EnteteBindingNavigator.ResumeLayout(False)
        Me.EnteteBindingNavigator.PerformLayout()
        CType(Me.EnteteBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fermer_entete, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LanguesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RcentreBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.imprimer_ContextMenuStrip.ResumeLayout(False)
        CType(Me.EnteteDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_parametres.ResumeLayout(False)
        Me.Panel_parametres.PerformLayout()
        CType(Me.LogutilisateurBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ModelDataSet As Zalsatec.Net.modelDataSet
    Friend WithEvents EnteteBindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents bnt_enr As System.Windows.Forms.ToolStripButton
    Friend WithEvents TitreTextBox As System.Windows.Forms.TextBox
    Friend WithEvents C4TextBox As System.Windows.Forms.TextBox
    Friend WithEvents E1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents E2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents E3TextBox As System.Windows.Forms.TextBox
    Friend WithEvents E4TextBox As System.Windows.Forms.TextBox
    Friend WithEvents E5TextBox As System.Windows.Forms.TextBox
    Friend WithEvents E6TextBox As System.Windows.Forms.TextBox
    Friend WithEvents E7TextBox As System.Windows.Forms.TextBox
    Friend WithEvents bnt_imprimer As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents imprimer_ContextMenuStrip As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents SuivantToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrécédentToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AjouterToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SuprimerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EnregistrerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ChargerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ImprimerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents bnt_charger As System.Windows.Forms.ToolStripButton
    Friend WithEvents LanguesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents LanguesTableAdapter As Zalsatec.Net.modelDataSetTableAdapters.languesTableAdapter
    Friend WithEvents EpreuveComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents E15TextBox As System.Windows.Forms.TextBox
    Friend WithEvents E14TextBox As System.Windows.Forms.TextBox
    Friend WithEvents E13TextBox As System.Windows.Forms.TextBox
    Friend WithEvents E12TextBox As System.Windows.Forms.TextBox
    Friend WithEvents E11TextBox As System.Windows.Forms.TextBox
    Friend WithEvents E10TextBox As System.Windows.Forms.TextBox
    Friend WithEvents E9TextBox As System.Windows.Forms.TextBox
    Friend WithEvents E8TextBox As System.Windows.Forms.TextBox
    Friend WithEvents EnteteBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents EnteteTableAdapter As Zalsatec.Net.modelDataSetTableAdapters.enteteTableAdapter
    Friend WithEvents EnteteDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents RcentreBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents R_centreTableAdapter As Zalsatec.Net.modelDataSetTableAdapters.r_centreTableAdapter
    Friend WithEvents fermer_entete As System.Windows.Forms.PictureBox
    Friend WithEvents n_ordre As System.Windows.Forms.Label
    Friend WithEvents RadioButton_oral As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_ecrit As System.Windows.Forms.RadioButton
    Friend WithEvents ComboBox_centre As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox_nom_centre As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Panel_parametres As System.Windows.Forms.Panel
    Friend WithEvents CopierToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LogutilisateurBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Log_utilisateurTableAdapter As Zalsatec.Net.modelDataSetTableAdapters.log_utilisateurTableAdapter
	Friend WithEvents Column2 As DataGridViewImageColumn
	Friend WithEvents Column1 As DataGridViewImageColumn
	Friend WithEvents DataGridViewTextBoxColumn14 As DataGridViewTextBoxColumn
	Friend WithEvents DataGridViewTextBoxColumn13 As DataGridViewTextBoxColumn
	Friend WithEvents DataGridViewTextBoxColumn2 As DataGridViewComboBoxColumn
End Class
