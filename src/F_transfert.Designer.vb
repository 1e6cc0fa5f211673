<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class F_transfert
    Inherits System.Windows.Forms.Form

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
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
        Dim Label1 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(F_transfert))
        Me.transfert_connection = New System.Data.OleDb.OleDbConnection()
        Me.bnt_parcourir = New System.Windows.Forms.Button()
        Me._action = New System.Windows.Forms.ComboBox()
        Me.fichier_Label = New System.Windows.Forms.Label()
        Me.action_Label = New System.Windows.Forms.Label()
        Me.chemin_TextBox = New System.Windows.Forms.TextBox()
        Me._fichier = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.editcentre = New System.Windows.Forms.ComboBox()
        Me.RidenrcentreBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RiaridenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RiaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ModelDataSet = New Zalsatec.Net.modelDataSet()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButton_action = New System.Windows.Forms.ToolStripDropDownButton()
        Me.IaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BornesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.IdenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.IefToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CentreToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.C1ComboBox = New System.Windows.Forms.ComboBox()
        Me.C2_Label = New System.Windows.Forms.Label()
        Me.C2ComboBox = New System.Windows.Forms.ComboBox()
        Me.ExamenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ExamenTableAdapter = New Zalsatec.Net.modelDataSetTableAdapters.examenTableAdapter()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.transfert_command = New System.Data.OleDb.OleDbCommand()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.R_iaTableAdapter = New Zalsatec.Net.modelDataSetTableAdapters.r_iaTableAdapter()
        Me.R_idenTableAdapter = New Zalsatec.Net.modelDataSetTableAdapters.r_idenTableAdapter()
        Me.R_centreTableAdapter = New Zalsatec.Net.modelDataSetTableAdapters.r_centreTableAdapter()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txt_code = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.N_centreTextBox = New System.Windows.Forms.Label()
        Me.fond = New System.Windows.Forms.Label()
        Me.Panel_code = New System.Windows.Forms.Panel()
        Me.editetab = New System.Windows.Forms.ComboBox()
        Me.RcentreetablissementBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.EtablissementTableAdapter = New Zalsatec.Net.modelDataSetTableAdapters.etablissementTableAdapter()
        Me.editjury = New System.Windows.Forms.ComboBox()
        Me.JuryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.choix_jury = New System.Windows.Forms.CheckBox()
        Me.JuryTableAdapter = New Zalsatec.Net.modelDataSetTableAdapters.juryTableAdapter()
        Me.Panel_bornes = New System.Windows.Forms.Panel()
        Me.debut_TextBox = New System.Windows.Forms.TextBox()
        Me.option_arabe = New System.Windows.Forms.CheckBox()
        Me.fermer_borne = New System.Windows.Forms.PictureBox()
        Me.fin_Label = New System.Windows.Forms.Label()
        Me.debut_Label = New System.Windows.Forms.Label()
        Me.fin_TextBox = New System.Windows.Forms.TextBox()
        Me.LogutilisateurBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Log_utilisateurTableAdapter = New Zalsatec.Net.modelDataSetTableAdapters.log_utilisateurTableAdapter()
        Me.OpenFileDialog_fichier = New System.Windows.Forms.OpenFileDialog()
        Me.x_statut = New System.Windows.Forms.Label()
        Me.choix_etab = New System.Windows.Forms.CheckBox()
        Me._statut = New System.Windows.Forms.Label()
        Me.choix_centre = New System.Windows.Forms.CheckBox()
        Label1 = New System.Windows.Forms.Label()
        CType(Me.RidenrcentreBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RiaridenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RiaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ModelDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip1.SuspendLayout()
        CType(Me.ExamenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_code.SuspendLayout()
        CType(Me.RcentreetablissementBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.JuryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_bornes.SuspendLayout()
        CType(Me.fermer_borne, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LogutilisateurBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Location = New System.Drawing.Point(117, 41)
        Label1.Name = "C1Label"
        Label1.Size = New System.Drawing.Size(20, 13)
        Label1.TabIndex = 0
        Label1.Text = "IA:"
        '
        'transfert_connection
        '
        Me.transfert_connection.ConnectionString = resources.GetString("transfert_connection.ConnectionString")
        '
        'bnt_parcourir
        '
        Me.bnt_parcourir.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.bnt_parcourir.Location = New System.Drawing.Point(241, 300)
        Me.bnt_parcourir.Name = "bnt_parcourir"
        Me.bnt_parcourir.Size = New System.Drawing.Size(58, 40)
        Me.bnt_parcourir.TabIndex = 17
        Me.bnt_parcourir.Text = "Parcourir"
        Me.ToolTip1.SetToolTip(Me.bnt_parcourir, "Parcourir")
        Me.bnt_parcourir.UseVisualStyleBackColor = True
        '
        '_action
        '
        Me._action.BackColor = System.Drawing.Color.Ivory
        Me._action.Cursor = System.Windows.Forms.Cursors.Hand
        Me._action.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._action.FormattingEnabled = True
        Me._action.Items.AddRange(New Object() {"Copier", "Récupérer"})
        Me._action.Location = New System.Drawing.Point(74, 239)
        Me._action.MaxDropDownItems = 4
        Me._action.Name = "_action"
        Me._action.Size = New System.Drawing.Size(94, 21)
        Me._action.TabIndex = 13
        '
        'fichier_Label
        '
        Me.fichier_Label.AutoSize = True
        Me.fichier_Label.Location = New System.Drawing.Point(7, 269)
        Me.fichier_Label.Name = "fichier_Label"
        Me.fichier_Label.Size = New System.Drawing.Size(52, 13)
        Me.fichier_Label.TabIndex = 14
        Me.fichier_Label.Text = "FICHIER:"
        '
        'action_Label
        '
        Me.action_Label.AutoSize = True
        Me.action_Label.Location = New System.Drawing.Point(7, 242)
        Me.action_Label.Name = "action_Label"
        Me.action_Label.Size = New System.Drawing.Size(50, 13)
        Me.action_Label.TabIndex = 12
        Me.action_Label.Text = "ACTION:"
        '
        'chemin_TextBox
        '
        Me.chemin_TextBox.BackColor = System.Drawing.Color.White
        Me.chemin_TextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.chemin_TextBox.Location = New System.Drawing.Point(74, 300)
        Me.chemin_TextBox.Multiline = True
        Me.chemin_TextBox.Name = "chemin_TextBox"
        Me.chemin_TextBox.Size = New System.Drawing.Size(166, 40)
        Me.chemin_TextBox.TabIndex = 16
        '
        '_fichier
        '
        Me._fichier.BackColor = System.Drawing.Color.LightYellow
        Me._fichier.Cursor = System.Windows.Forms.Cursors.Hand
        Me._fichier.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._fichier.FormattingEnabled = True
        Me._fichier.Location = New System.Drawing.Point(74, 266)
        Me._fichier.MaxDropDownItems = 4
        Me._fichier.Name = "_fichier"
        Me._fichier.Size = New System.Drawing.Size(94, 21)
        Me._fichier.TabIndex = 15
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(2, 100)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(298, 68)
        Me.Label4.TabIndex = 2
        '
        'editcentre
        '
        Me.editcentre.DataSource = Me.RidenrcentreBindingSource
        Me.editcentre.DisplayMember = "c4"
        Me.editcentre.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.editcentre.FormattingEnabled = True
        Me.editcentre.Location = New System.Drawing.Point(75, 101)
        Me.editcentre.Name = "editcentre"
        Me.editcentre.Size = New System.Drawing.Size(225, 21)
        Me.editcentre.TabIndex = 5
        Me.editcentre.ValueMember = "N_centre"
        '
        'RidenrcentreBindingSource
        '
        Me.RidenrcentreBindingSource.DataMember = "r_iden_r_centre"
        Me.RidenrcentreBindingSource.DataSource = Me.RiaridenBindingSource
        '
        'RiaridenBindingSource
        '
        Me.RiaridenBindingSource.DataMember = "r_ia_r_iden"
        Me.RiaridenBindingSource.DataSource = Me.RiaBindingSource
        '
        'RiaBindingSource
        '
        Me.RiaBindingSource.DataMember = "r_ia"
        Me.RiaBindingSource.DataSource = Me.ModelDataSet
        '
        'ModelDataSet
        '
        Me.ModelDataSet.DataSetName = "modelDataSet"
        Me.ModelDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton_action, Me.ToolStripLabel1})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 348)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(303, 25)
        Me.ToolStrip1.TabIndex = 8
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripButton_action
        '
        Me.ToolStripButton_action.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.IaToolStripMenuItem, Me.BornesToolStripMenuItem, Me.IdenToolStripMenuItem, Me.IefToolStripMenuItem, Me.CentreToolStripMenuItem})
        Me.ToolStripButton_action.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripButton_action.Image = My.Resources.Resources.Circle_Green
        Me.ToolStripButton_action.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton_action.Name = "ToolStripButton_action"
        Me.ToolStripButton_action.Size = New System.Drawing.Size(72, 22)
        Me.ToolStripButton_action.Text = "Action"
        '
        'IaToolStripMenuItem
        '
        Me.IaToolStripMenuItem.Image = My.Resources.Resources.Database_Run
        Me.IaToolStripMenuItem.Name = "IaToolStripMenuItem"
        Me.IaToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.N), System.Windows.Forms.Keys)
        Me.IaToolStripMenuItem.Size = New System.Drawing.Size(164, 22)
        Me.IaToolStripMenuItem.Text = "&National"
        '
        'BornesToolStripMenuItem
        '
        Me.BornesToolStripMenuItem.Image = My.Resources.Resources.Database_Run
        Me.BornesToolStripMenuItem.Name = "BornesToolStripMenuItem"
        Me.BornesToolStripMenuItem.Size = New System.Drawing.Size(164, 22)
        Me.BornesToolStripMenuItem.Text = "Bornes"
        '
        'IdenToolStripMenuItem
        '
        Me.IdenToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IdenToolStripMenuItem.Image = My.Resources.Resources.Database_Run
        Me.IdenToolStripMenuItem.Name = "IdenToolStripMenuItem"
        Me.IdenToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)
        Me.IdenToolStripMenuItem.Size = New System.Drawing.Size(164, 22)
        Me.IdenToolStripMenuItem.Text = "&Ia"
        '
        'IefToolStripMenuItem
        '
        Me.IefToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IefToolStripMenuItem.Image = My.Resources.Resources.Database_Run
        Me.IefToolStripMenuItem.Name = "IefToolStripMenuItem"
        Me.IefToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.D), System.Windows.Forms.Keys)
        Me.IefToolStripMenuItem.Size = New System.Drawing.Size(164, 22)
        Me.IefToolStripMenuItem.Text = "I&ef"
        '
        'CentreToolStripMenuItem
        '
        Me.CentreToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CentreToolStripMenuItem.Image = My.Resources.Resources.Database_Run
        Me.CentreToolStripMenuItem.Name = "CentreToolStripMenuItem"
        Me.CentreToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.T), System.Windows.Forms.Keys)
        Me.CentreToolStripMenuItem.Size = New System.Drawing.Size(164, 22)
        Me.CentreToolStripMenuItem.Text = "&Action"
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(0, 22)
        '
        'C1ComboBox
        '
        Me.C1ComboBox.DataSource = Me.RiaBindingSource
        Me.C1ComboBox.DisplayMember = "c1"
        Me.C1ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.C1ComboBox.FormattingEnabled = True
        Me.C1ComboBox.Location = New System.Drawing.Point(169, 38)
        Me.C1ComboBox.Name = "C1ComboBox"
        Me.C1ComboBox.Size = New System.Drawing.Size(130, 21)
        Me.C1ComboBox.TabIndex = 1
        '
        'C2_Label
        '
        Me.C2_Label.AutoSize = True
        Me.C2_Label.Location = New System.Drawing.Point(117, 68)
        Me.C2_Label.Name = "C2_Label"
        Me.C2_Label.Size = New System.Drawing.Size(26, 13)
        Me.C2_Label.TabIndex = 2
        Me.C2_Label.Text = "IEF:"
        '
        'C2ComboBox
        '
        Me.C2ComboBox.BackColor = System.Drawing.Color.White
        Me.C2ComboBox.Cursor = System.Windows.Forms.Cursors.Hand
        Me.C2ComboBox.DataSource = Me.RiaridenBindingSource
        Me.C2ComboBox.DisplayMember = "c2"
        Me.C2ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.C2ComboBox.FormattingEnabled = True
        Me.C2ComboBox.Location = New System.Drawing.Point(169, 65)
        Me.C2ComboBox.MaxDropDownItems = 4
        Me.C2ComboBox.Name = "C2ComboBox"
        Me.C2ComboBox.Size = New System.Drawing.Size(130, 21)
        Me.C2ComboBox.TabIndex = 3
        Me.C2ComboBox.TabStop = False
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
        'transfert_command
        '
        Me.transfert_command.Connection = Me.transfert_connection
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(4, Byte), Integer))
        Me.PictureBox1.Image = My.Resources.Resources.logo2008
        Me.PictureBox1.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(87, 84)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 107
        Me.PictureBox1.TabStop = False
        '
        'R_iaTableAdapter
        '
        Me.R_iaTableAdapter.ClearBeforeFill = True
        '
        'R_idenTableAdapter
        '
        Me.R_idenTableAdapter.ClearBeforeFill = True
        '
        'R_centreTableAdapter
        '
        Me.R_centreTableAdapter.ClearBeforeFill = True
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label9.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RidenrcentreBindingSource, "N_centre", True))
        Me.Label9.Font = New System.Drawing.Font("C39HrP36DlTt", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(6, 132)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(105, 33)
        Me.Label9.TabIndex = 6
        Me.Label9.Text = "Label9"
        '
        'txt_code
        '
        Me.txt_code.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_code.Location = New System.Drawing.Point(60, 4)
        Me.txt_code.Name = "txt_code"
        Me.txt_code.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txt_code.Size = New System.Drawing.Size(65, 13)
        Me.txt_code.TabIndex = 0
        Me.txt_code.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(16, 4)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(38, 13)
        Me.Label5.TabIndex = 30
        Me.Label5.Text = "Code :"
        '
        'PictureBox3
        '
        Me.PictureBox3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox3.Image = My.Resources.Resources.fermer
        Me.PictureBox3.Location = New System.Drawing.Point(130, 2)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(17, 16)
        Me.PictureBox3.TabIndex = 29
        Me.PictureBox3.TabStop = False
        '
        'N_centreTextBox
        '
        Me.N_centreTextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.N_centreTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RidenrcentreBindingSource, "N_centre", True))
        Me.N_centreTextBox.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.N_centreTextBox.ForeColor = System.Drawing.Color.Black
        Me.N_centreTextBox.Location = New System.Drawing.Point(211, 123)
        Me.N_centreTextBox.Name = "N_centreTextBox"
        Me.N_centreTextBox.Size = New System.Drawing.Size(81, 19)
        Me.N_centreTextBox.TabIndex = 7
        Me.N_centreTextBox.Text = "n°"
        Me.N_centreTextBox.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'fond
        '
        Me.fond.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.fond.Location = New System.Drawing.Point(73, 299)
        Me.fond.Name = "fond"
        Me.fond.Size = New System.Drawing.Size(227, 42)
        Me.fond.TabIndex = 112
        '
        'Panel_code
        '
        Me.Panel_code.Controls.Add(Me.txt_code)
        Me.Panel_code.Controls.Add(Me.Label5)
        Me.Panel_code.Controls.Add(Me.PictureBox3)
        Me.Panel_code.Location = New System.Drawing.Point(153, 350)
        Me.Panel_code.Name = "Panel_code"
        Me.Panel_code.Size = New System.Drawing.Size(147, 22)
        Me.Panel_code.TabIndex = 18
        Me.Panel_code.Visible = False
        '
        'editetab
        '
        Me.editetab.DataSource = Me.RcentreetablissementBindingSource
        Me.editetab.DisplayMember = "nom"
        Me.editetab.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.editetab.FormattingEnabled = True
        Me.editetab.Location = New System.Drawing.Point(74, 183)
        Me.editetab.Name = "editetab"
        Me.editetab.Size = New System.Drawing.Size(181, 21)
        Me.editetab.TabIndex = 9
        Me.editetab.ValueMember = "N_etablissement"
        '
        'RcentreetablissementBindingSource
        '
        Me.RcentreetablissementBindingSource.DataMember = "r_centre_etablissement"
        Me.RcentreetablissementBindingSource.DataSource = Me.RidenrcentreBindingSource
        '
        'EtablissementTableAdapter
        '
        Me.EtablissementTableAdapter.ClearBeforeFill = True
        '
        'editjury
        '
        Me.editjury.BackColor = System.Drawing.Color.Ivory
        Me.editjury.Cursor = System.Windows.Forms.Cursors.Hand
        Me.editjury.DataSource = Me.JuryBindingSource
        Me.editjury.DisplayMember = "nom_jury"
        Me.editjury.Enabled = False
        Me.editjury.FormattingEnabled = True
        Me.editjury.Location = New System.Drawing.Point(74, 212)
        Me.editjury.MaxDropDownItems = 4
        Me.editjury.Name = "editjury"
        Me.editjury.Size = New System.Drawing.Size(94, 21)
        Me.editjury.TabIndex = 11
        Me.editjury.ValueMember = "nom_jury"
        '
        'JuryBindingSource
        '
        Me.JuryBindingSource.DataMember = "jury"
        Me.JuryBindingSource.DataSource = Me.ModelDataSet
        '
        'choix_jury
        '
        Me.choix_jury.AutoSize = True
        Me.choix_jury.Location = New System.Drawing.Point(9, 214)
        Me.choix_jury.Name = "choix_jury"
        Me.choix_jury.Size = New System.Drawing.Size(57, 17)
        Me.choix_jury.TabIndex = 10
        Me.choix_jury.Text = "JURY:"
        Me.choix_jury.UseVisualStyleBackColor = True
        '
        'JuryTableAdapter
        '
        Me.JuryTableAdapter.ClearBeforeFill = True
        '
        'Panel_bornes
        '
        Me.Panel_bornes.Controls.Add(Me.debut_TextBox)
        Me.Panel_bornes.Controls.Add(Me.option_arabe)
        Me.Panel_bornes.Controls.Add(Me.fermer_borne)
        Me.Panel_bornes.Controls.Add(Me.fin_Label)
        Me.Panel_bornes.Controls.Add(Me.debut_Label)
        Me.Panel_bornes.Controls.Add(Me.fin_TextBox)
        Me.Panel_bornes.Location = New System.Drawing.Point(1, 181)
        Me.Panel_bornes.Name = "Panel_bornes"
        Me.Panel_bornes.Size = New System.Drawing.Size(300, 114)
        Me.Panel_bornes.TabIndex = 113
        Me.Panel_bornes.Visible = False
        '
        'debut_TextBox
        '
        Me.debut_TextBox.Location = New System.Drawing.Point(74, 2)
        Me.debut_TextBox.Name = "debut_TextBox"
        Me.debut_TextBox.Size = New System.Drawing.Size(94, 20)
        Me.debut_TextBox.TabIndex = 0
        '
        'option_arabe
        '
        Me.option_arabe.AutoSize = True
        Me.option_arabe.Location = New System.Drawing.Point(74, 55)
        Me.option_arabe.Name = "option_arabe"
        Me.option_arabe.Size = New System.Drawing.Size(156, 17)
        Me.option_arabe.TabIndex = 32
        Me.option_arabe.Text = "FRANCO-ARABE / ARABE"
        Me.option_arabe.UseVisualStyleBackColor = True
        '
        'fermer_borne
        '
        Me.fermer_borne.Cursor = System.Windows.Forms.Cursors.Hand
        Me.fermer_borne.Image = My.Resources.Resources.fermer
        Me.fermer_borne.Location = New System.Drawing.Point(167, 2)
        Me.fermer_borne.Name = "fermer_borne"
        Me.fermer_borne.Size = New System.Drawing.Size(20, 20)
        Me.fermer_borne.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.fermer_borne.TabIndex = 30
        Me.fermer_borne.TabStop = False
        '
        'fin_Label
        '
        Me.fin_Label.AutoSize = True
        Me.fin_Label.Location = New System.Drawing.Point(39, 31)
        Me.fin_Label.Name = "fin_Label"
        Me.fin_Label.Size = New System.Drawing.Size(27, 13)
        Me.fin_Label.TabIndex = 14
        Me.fin_Label.Text = "FIN:"
        '
        'debut_Label
        '
        Me.debut_Label.AutoSize = True
        Me.debut_Label.Location = New System.Drawing.Point(21, 5)
        Me.debut_Label.Name = "debut_Label"
        Me.debut_Label.Size = New System.Drawing.Size(47, 13)
        Me.debut_Label.TabIndex = 13
        Me.debut_Label.Text = "DEBUT:"
        '
        'fin_TextBox
        '
        Me.fin_TextBox.Location = New System.Drawing.Point(74, 29)
        Me.fin_TextBox.Name = "fin_TextBox"
        Me.fin_TextBox.Size = New System.Drawing.Size(94, 20)
        Me.fin_TextBox.TabIndex = 1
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
        'OpenFileDialog_fichier
        '
        Me.OpenFileDialog_fichier.FileName = "OpenFileDialog1"
        '
        'x_statut
        '
        Me.x_statut.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RcentreetablissementBindingSource, "autre", True))
        Me.x_statut.Location = New System.Drawing.Point(207, 241)
        Me.x_statut.Name = "x_statut"
        Me.x_statut.Size = New System.Drawing.Size(0, 23)
        Me.x_statut.TabIndex = 115
        Me.x_statut.Text = "Label1"
        '
        'choix_etab
        '
        Me.choix_etab.AutoSize = True
        Me.choix_etab.Location = New System.Drawing.Point(9, 187)
        Me.choix_etab.Name = "choix_etab"
        Me.choix_etab.Size = New System.Drawing.Size(57, 17)
        Me.choix_etab.TabIndex = 114
        Me.choix_etab.Text = "ETAB:"
        Me.choix_etab.UseVisualStyleBackColor = True
        '
        '_statut
        '
        Me._statut.BackColor = System.Drawing.Color.Red
        Me._statut.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RcentreetablissementBindingSource, "autre", True))
        Me._statut.ForeColor = System.Drawing.Color.White
        Me._statut.Location = New System.Drawing.Point(233, 207)
        Me._statut.Name = "_statut"
        Me._statut.Size = New System.Drawing.Size(22, 18)
        Me._statut.TabIndex = 116
        Me._statut.Text = "statut"
        Me._statut.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'choix_centre
        '
        Me.choix_centre.AutoSize = True
        Me.choix_centre.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.choix_centre.ForeColor = System.Drawing.Color.Black
        Me.choix_centre.Location = New System.Drawing.Point(5, 103)
        Me.choix_centre.Name = "choix_centre"
        Me.choix_centre.Size = New System.Drawing.Size(73, 17)
        Me.choix_centre.TabIndex = 117
        Me.choix_centre.Text = "CENTRE:"
        Me.choix_centre.UseVisualStyleBackColor = False
        '
        'F_transfert
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(303, 373)
        Me.Controls.Add(Me.Panel_bornes)
        Me.Controls.Add(Me.editcentre)
        Me.Controls.Add(Me.choix_centre)
        Me.Controls.Add(Me._statut)
        Me.Controls.Add(Me.editetab)
        Me.Controls.Add(Me.x_statut)
        Me.Controls.Add(Me.choix_etab)
        Me.Controls.Add(Me.choix_jury)
        Me.Controls.Add(Me.editjury)
        Me.Controls.Add(Me.Panel_code)
        Me.Controls.Add(Label1)
        Me.Controls.Add(Me.C1ComboBox)
        Me.Controls.Add(Me.C2_Label)
        Me.Controls.Add(Me.N_centreTextBox)
        Me.Controls.Add(Me.C2ComboBox)
        Me.Controls.Add(Me.bnt_parcourir)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.chemin_TextBox)
        Me.Controls.Add(Me._action)
        Me.Controls.Add(Me.fichier_Label)
        Me.Controls.Add(Me._fichier)
        Me.Controls.Add(Me.action_Label)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.fond)
        Me.Controls.Add(Me.Label4)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "F_transfert"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "TRANSFERTS"
        Me.TopMost = True
        CType(Me.RidenrcentreBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RiaridenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RiaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ModelDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        CType(Me.ExamenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_code.ResumeLayout(False)
        Me.Panel_code.PerformLayout()
        CType(Me.RcentreetablissementBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.JuryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_bornes.ResumeLayout(False)
        Me.Panel_bornes.PerformLayout()
        CType(Me.fermer_borne, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LogutilisateurBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents OpenFileDialog_fichier As System.Windows.Forms.OpenFileDialog
    Friend WithEvents choix_etab As System.Windows.Forms.CheckBox
    Friend WithEvents _statut As System.Windows.Forms.Label
    Friend WithEvents choix_centre As System.Windows.Forms.CheckBox
    Friend WithEvents JuryBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents x_statut As System.Windows.Forms.Label
    Friend WithEvents transfert_connection As System.Data.OleDb.OleDbConnection
    Friend WithEvents _action As System.Windows.Forms.ComboBox
    Friend WithEvents action_Label As System.Windows.Forms.Label
    Friend WithEvents _fichier As System.Windows.Forms.ComboBox
    Friend WithEvents fichier_Label As System.Windows.Forms.Label
    Friend WithEvents ModelDataSet As Zalsatec.Net.modelDataSet
    Friend WithEvents chemin_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents bnt_parcourir As System.Windows.Forms.Button
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents C2_Label As System.Windows.Forms.Label
    Friend WithEvents C2ComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents ExamenBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ExamenTableAdapter As Zalsatec.Net.modelDataSetTableAdapters.examenTableAdapter
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents transfert_command As System.Data.OleDb.OleDbCommand
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents ToolStripButton_action As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents IdenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents C1ComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents RiaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents R_iaTableAdapter As Zalsatec.Net.modelDataSetTableAdapters.r_iaTableAdapter
    Friend WithEvents RiaridenBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents R_idenTableAdapter As Zalsatec.Net.modelDataSetTableAdapters.r_idenTableAdapter
    Friend WithEvents R_centreTableAdapter As Zalsatec.Net.modelDataSetTableAdapters.r_centreTableAdapter
    Friend WithEvents editcentre As System.Windows.Forms.ComboBox
    Friend WithEvents IaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IefToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RidenrcentreBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txt_code As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents N_centreTextBox As System.Windows.Forms.Label
    Friend WithEvents fond As System.Windows.Forms.Label
    Friend WithEvents Panel_code As System.Windows.Forms.Panel
    Friend WithEvents editetab As System.Windows.Forms.ComboBox
    Friend WithEvents RcentreetablissementBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents EtablissementTableAdapter As Zalsatec.Net.modelDataSetTableAdapters.etablissementTableAdapter
    Friend WithEvents editjury As System.Windows.Forms.ComboBox
    Friend WithEvents choix_jury As System.Windows.Forms.CheckBox
    Friend WithEvents JuryTableAdapter As Zalsatec.Net.modelDataSetTableAdapters.juryTableAdapter
    Friend WithEvents BornesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Panel_bornes As System.Windows.Forms.Panel
    Friend WithEvents debut_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents fin_Label As System.Windows.Forms.Label
    Friend WithEvents debut_Label As System.Windows.Forms.Label
    Friend WithEvents fin_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents fermer_borne As System.Windows.Forms.PictureBox
    Friend WithEvents option_arabe As System.Windows.Forms.CheckBox
    Friend WithEvents LogutilisateurBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Log_utilisateurTableAdapter As Zalsatec.Net.modelDataSetTableAdapters.log_utilisateurTableAdapter
    Friend WithEvents CentreToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
