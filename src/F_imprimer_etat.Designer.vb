<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class F_imprimer_etat
    Inherits System.Windows.Forms.Form

    'Form réécrit la méthode Dispose pour nettoyer la liste des composants.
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(F_imprimer_etat))
        Me.ComboBox_centre = New System.Windows.Forms.ComboBox()
        Me.RidenrcentreBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RiaridenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RiaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ModelDataSet = New Zalsatec.Net.modelDataSet()
        Me.ComboBox_etablissement = New System.Windows.Forms.ComboBox()
        Me.RcentreetablissementBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.EtablissementBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ComboBox_jury = New System.Windows.Forms.ComboBox()
        Me.JuryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ComboBox_imprimer = New System.Windows.Forms.ComboBox()
        Me.centre_Label = New System.Windows.Forms.Label()
        Me.Label_etab = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ComboBox_filtre = New System.Windows.Forms.ComboBox()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ImprimerToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripLabel4 = New System.Windows.Forms.ToolStripLabel()
        Me.JuryTableAdapter = New Zalsatec.Net.modelDataSetTableAdapters.juryTableAdapter()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.iaComboBox = New System.Windows.Forms.ComboBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.idenComboBox = New System.Windows.Forms.ComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.ComboBox_sexe = New System.Windows.Forms.ComboBox()
        Me.R_centreTableAdapter = New Zalsatec.Net.modelDataSetTableAdapters.r_centreTableAdapter()
        Me.EtablissementTableAdapter = New Zalsatec.Net.modelDataSetTableAdapters.etablissementTableAdapter()
        Me.DiplomeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DiplomeTableAdapter = New Zalsatec.Net.modelDataSetTableAdapters.diplomeTableAdapter()
        Me.R_iaTableAdapter = New Zalsatec.Net.modelDataSetTableAdapters.r_iaTableAdapter()
        Me.R_idenTableAdapter = New Zalsatec.Net.modelDataSetTableAdapters.r_idenTableAdapter()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.txt_code = New System.Windows.Forms.TextBox()
        Me.code_Label = New System.Windows.Forms.Label()
        Me.fermer_code = New System.Windows.Forms.PictureBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.CheckBox_2eme = New System.Windows.Forms.CheckBox()
        Me.absent_CheckBox = New System.Windows.Forms.CheckBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Panel_code = New System.Windows.Forms.Panel()
        Me.LogutilisateurBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Log_utilisateurTableAdapter = New Zalsatec.Net.modelDataSetTableAdapters.log_utilisateurTableAdapter()
        Me.bornes_Panel = New System.Windows.Forms.Panel()
        Me.b2TextBox = New System.Windows.Forms.TextBox()
        Me.b1TextBox = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.ComboBox_option = New System.Windows.Forms.ComboBox()
        Me.candidat_OleDbConnection = New System.Data.OleDb.OleDbConnection()
        Me.candidat_OleDbCommand = New System.Data.OleDb.OleDbCommand()
        CType(Me.RidenrcentreBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RiaridenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RiaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ModelDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RcentreetablissementBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EtablissementBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.JuryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip1.SuspendLayout()
        CType(Me.DiplomeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fermer_code, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_code.SuspendLayout()
        CType(Me.LogutilisateurBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.bornes_Panel.SuspendLayout()
        Me.SuspendLayout()
        '
        'ComboBox_centre
        '
        Me.ComboBox_centre.BackColor = System.Drawing.Color.White
        Me.ComboBox_centre.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ComboBox_centre.DataSource = Me.RidenrcentreBindingSource
        Me.ComboBox_centre.DisplayMember = "c4"
        Me.ComboBox_centre.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_centre.FormattingEnabled = True
        Me.ComboBox_centre.Location = New System.Drawing.Point(66, 98)
        Me.ComboBox_centre.MaxDropDownItems = 4
        Me.ComboBox_centre.Name = "ComboBox_centre"
        Me.ComboBox_centre.Size = New System.Drawing.Size(237, 21)
        Me.ComboBox_centre.TabIndex = 1
        Me.ComboBox_centre.ValueMember = "N_centre"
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
        'ComboBox_etablissement
        '
        Me.ComboBox_etablissement.BackColor = System.Drawing.Color.White
        Me.ComboBox_etablissement.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ComboBox_etablissement.DataSource = Me.RcentreetablissementBindingSource
        Me.ComboBox_etablissement.DisplayMember = "nom"
        Me.ComboBox_etablissement.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_etablissement.FormattingEnabled = True
        Me.ComboBox_etablissement.Location = New System.Drawing.Point(66, 164)
        Me.ComboBox_etablissement.MaxDropDownItems = 4
        Me.ComboBox_etablissement.Name = "ComboBox_etablissement"
        Me.ComboBox_etablissement.Size = New System.Drawing.Size(224, 21)
        Me.ComboBox_etablissement.TabIndex = 3
        Me.ComboBox_etablissement.ValueMember = "N_etablissement"
        '
        'RcentreetablissementBindingSource
        '
        Me.RcentreetablissementBindingSource.DataMember = "r_centre_etablissement"
        Me.RcentreetablissementBindingSource.DataSource = Me.RidenrcentreBindingSource
        '
        'EtablissementBindingSource
        '
        Me.EtablissementBindingSource.DataMember = "etablissement"
        Me.EtablissementBindingSource.DataSource = Me.ModelDataSet
        '
        'ComboBox_jury
        '
        Me.ComboBox_jury.BackColor = System.Drawing.Color.White
        Me.ComboBox_jury.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ComboBox_jury.DataSource = Me.JuryBindingSource
        Me.ComboBox_jury.DisplayMember = "nom_jury"
        Me.ComboBox_jury.FormattingEnabled = True
        Me.ComboBox_jury.Location = New System.Drawing.Point(66, 218)
        Me.ComboBox_jury.Name = "ComboBox_jury"
        Me.ComboBox_jury.Size = New System.Drawing.Size(103, 21)
        Me.ComboBox_jury.TabIndex = 7
        Me.ComboBox_jury.ValueMember = "nom_jury"
        '
        'JuryBindingSource
        '
        Me.JuryBindingSource.DataMember = "jury"
        Me.JuryBindingSource.DataSource = Me.ModelDataSet
        '
        'ComboBox_imprimer
        '
        Me.ComboBox_imprimer.BackColor = System.Drawing.Color.White
        Me.ComboBox_imprimer.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ComboBox_imprimer.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_imprimer.FormattingEnabled = True
        Me.ComboBox_imprimer.Location = New System.Drawing.Point(66, 245)
        Me.ComboBox_imprimer.MaxDropDownItems = 4
        Me.ComboBox_imprimer.Name = "ComboBox_imprimer"
        Me.ComboBox_imprimer.Size = New System.Drawing.Size(224, 21)
        Me.ComboBox_imprimer.Sorted = True
        Me.ComboBox_imprimer.TabIndex = 9
        '
        'centre_Label
        '
        Me.centre_Label.AutoSize = True
        Me.centre_Label.BackColor = System.Drawing.Color.Blue
        Me.centre_Label.ForeColor = System.Drawing.Color.White
        Me.centre_Label.Location = New System.Drawing.Point(6, 101)
        Me.centre_Label.Name = "centre_Label"
        Me.centre_Label.Size = New System.Drawing.Size(54, 13)
        Me.centre_Label.TabIndex = 0
        Me.centre_Label.Text = "CENTRE:"
        '
        'Label_etab
        '
        Me.Label_etab.Location = New System.Drawing.Point(13, 167)
        Me.Label_etab.Name = "Label_etab"
        Me.Label_etab.Size = New System.Drawing.Size(41, 13)
        Me.Label_etab.TabIndex = 2
        Me.Label_etab.Text = "ETAB:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(16, 221)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(38, 13)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "JURY:"
        '
        'ComboBox_filtre
        '
        Me.ComboBox_filtre.BackColor = System.Drawing.Color.White
        Me.ComboBox_filtre.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ComboBox_filtre.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_filtre.FormattingEnabled = True
        Me.ComboBox_filtre.Location = New System.Drawing.Point(66, 272)
        Me.ComboBox_filtre.MaxDropDownItems = 4
        Me.ComboBox_filtre.Name = "ComboBox_filtre"
        Me.ComboBox_filtre.Size = New System.Drawing.Size(128, 21)
        Me.ComboBox_filtre.Sorted = True
        Me.ComboBox_filtre.TabIndex = 11
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ImprimerToolStripButton, Me.ToolStripButton, Me.ToolStripLabel4})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 356)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(308, 25)
        Me.ToolStrip1.TabIndex = 13
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ImprimerToolStripButton
        '
        Me.ImprimerToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ImprimerToolStripButton.Image = My.Resources.Resources.imprimer
        Me.ImprimerToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ImprimerToolStripButton.Name = "ImprimerToolStripButton"
        Me.ImprimerToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.ImprimerToolStripButton.Text = "&Imprimer"
        '
        'ToolStripButton
        '
        Me.ToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton.Image = My.Resources.Resources.aides
        Me.ToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton.Name = "ToolStripButton"
        Me.ToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton.Text = "&?"
        '
        'ToolStripLabel4
        '
        Me.ToolStripLabel4.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripLabel4.Name = "ToolStripLabel4"
        Me.ToolStripLabel4.Size = New System.Drawing.Size(31, 22)
        Me.ToolStripLabel4.Text = "Prêt"
        '
        'JuryTableAdapter
        '
        Me.JuryTableAdapter.ClearBeforeFill = True
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(28, 275)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(32, 13)
        Me.Label7.TabIndex = 10
        Me.Label7.Text = "PAR:"
        '
        'iaComboBox
        '
        Me.iaComboBox.BackColor = System.Drawing.Color.White
        Me.iaComboBox.Cursor = System.Windows.Forms.Cursors.Hand
        Me.iaComboBox.DataSource = Me.RiaBindingSource
        Me.iaComboBox.DisplayMember = "c1"
        Me.iaComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.iaComboBox.FormattingEnabled = True
        Me.iaComboBox.Location = New System.Drawing.Point(179, 7)
        Me.iaComboBox.MaxDropDownItems = 4
        Me.iaComboBox.Name = "iaComboBox"
        Me.iaComboBox.Size = New System.Drawing.Size(123, 21)
        Me.iaComboBox.TabIndex = 1
        Me.iaComboBox.ValueMember = "c1"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(123, 10)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(20, 13)
        Me.Label8.TabIndex = 0
        Me.Label8.Text = "IA:"
        '
        'idenComboBox
        '
        Me.idenComboBox.BackColor = System.Drawing.Color.White
        Me.idenComboBox.Cursor = System.Windows.Forms.Cursors.Hand
        Me.idenComboBox.DataSource = Me.RiaridenBindingSource
        Me.idenComboBox.DisplayMember = "c2"
        Me.idenComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.idenComboBox.FormattingEnabled = True
        Me.idenComboBox.Location = New System.Drawing.Point(179, 34)
        Me.idenComboBox.MaxDropDownItems = 4
        Me.idenComboBox.Name = "idenComboBox"
        Me.idenComboBox.Size = New System.Drawing.Size(123, 21)
        Me.idenComboBox.TabIndex = 3
        Me.idenComboBox.ValueMember = "c2"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(123, 37)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(26, 13)
        Me.Label5.TabIndex = 2
        Me.Label5.Text = "IEF:"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(16, 194)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(38, 13)
        Me.Label16.TabIndex = 4
        Me.Label16.Text = "SEXE:"
        '
        'ComboBox_sexe
        '
        Me.ComboBox_sexe.BackColor = System.Drawing.Color.White
        Me.ComboBox_sexe.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_sexe.FormattingEnabled = True
        Me.ComboBox_sexe.Items.AddRange(New Object() {"", "F", "M"})
        Me.ComboBox_sexe.Location = New System.Drawing.Point(66, 191)
        Me.ComboBox_sexe.Name = "ComboBox_sexe"
        Me.ComboBox_sexe.Size = New System.Drawing.Size(47, 21)
        Me.ComboBox_sexe.TabIndex = 5
        '
        'R_centreTableAdapter
        '
        Me.R_centreTableAdapter.ClearBeforeFill = True
        '
        'EtablissementTableAdapter
        '
        Me.EtablissementTableAdapter.ClearBeforeFill = True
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
        'R_iaTableAdapter
        '
        Me.R_iaTableAdapter.ClearBeforeFill = True
        '
        'R_idenTableAdapter
        '
        Me.R_idenTableAdapter.ClearBeforeFill = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.logo2008
        Me.PictureBox1.Location = New System.Drawing.Point(3, 2)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(84, 88)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 12
        Me.PictureBox1.TabStop = False
        '
        'txt_code
        '
        Me.txt_code.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_code.Location = New System.Drawing.Point(61, 11)
        Me.txt_code.Name = "txt_code"
        Me.txt_code.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txt_code.Size = New System.Drawing.Size(65, 13)
        Me.txt_code.TabIndex = 2
        Me.txt_code.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'code_Label
        '
        Me.code_Label.AutoSize = True
        Me.code_Label.Location = New System.Drawing.Point(14, 9)
        Me.code_Label.Name = "code_Label"
        Me.code_Label.Size = New System.Drawing.Size(40, 13)
        Me.code_Label.TabIndex = 30
        Me.code_Label.Text = "CODE:"
        '
        'fermer_code
        '
        Me.fermer_code.Cursor = System.Windows.Forms.Cursors.Hand
        Me.fermer_code.Image = My.Resources.Resources.fermer
        Me.fermer_code.Location = New System.Drawing.Point(135, 9)
        Me.fermer_code.Name = "fermer_code"
        Me.fermer_code.Size = New System.Drawing.Size(17, 16)
        Me.fermer_code.TabIndex = 29
        Me.fermer_code.TabStop = False
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Blue
        Me.Label9.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RidenrcentreBindingSource, "N_centre", True))
        Me.Label9.Font = New System.Drawing.Font("C39HrP24DhTt", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.White
        Me.Label9.Location = New System.Drawing.Point(61, 122)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(75, 32)
        Me.Label9.TabIndex = 20
        Me.Label9.Text = "Label9"
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Blue
        Me.Label10.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RidenrcentreBindingSource, "N_centre", True))
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.White
        Me.Label10.Location = New System.Drawing.Point(179, 130)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(123, 20)
        Me.Label10.TabIndex = 112
        Me.Label10.Text = "n°"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Blue
        Me.Label11.Location = New System.Drawing.Point(3, 97)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(302, 59)
        Me.Label11.TabIndex = 113
        '
        'CheckBox_2eme
        '
        Me.CheckBox_2eme.AutoSize = True
        Me.CheckBox_2eme.BackColor = System.Drawing.Color.Blue
        Me.CheckBox_2eme.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox_2eme.ForeColor = System.Drawing.Color.White
        Me.CheckBox_2eme.Location = New System.Drawing.Point(65, 336)
        Me.CheckBox_2eme.Name = "CheckBox_2eme"
        Me.CheckBox_2eme.Size = New System.Drawing.Size(104, 17)
        Me.CheckBox_2eme.TabIndex = 13
        Me.CheckBox_2eme.Text = "2EME GROUPE"
        Me.CheckBox_2eme.UseVisualStyleBackColor = False
        '
        'absent_CheckBox
        '
        Me.absent_CheckBox.AutoSize = True
        Me.absent_CheckBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.absent_CheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.absent_CheckBox.ForeColor = System.Drawing.Color.Black
        Me.absent_CheckBox.Location = New System.Drawing.Point(174, 336)
        Me.absent_CheckBox.Name = "absent_CheckBox"
        Me.absent_CheckBox.Size = New System.Drawing.Size(82, 17)
        Me.absent_CheckBox.TabIndex = 14
        Me.absent_CheckBox.Text = "ABSENT(E)"
        Me.absent_CheckBox.UseVisualStyleBackColor = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(22, 248)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(38, 13)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "ETAT:"
        '
        'Panel_code
        '
        Me.Panel_code.Controls.Add(Me.txt_code)
        Me.Panel_code.Controls.Add(Me.code_Label)
        Me.Panel_code.Controls.Add(Me.fermer_code)
        Me.Panel_code.Location = New System.Drawing.Point(67, 164)
        Me.Panel_code.Name = "Panel_code"
        Me.Panel_code.Size = New System.Drawing.Size(223, 48)
        Me.Panel_code.TabIndex = 117
        Me.Panel_code.Visible = False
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
        'bornes_Panel
        '
        Me.bornes_Panel.Controls.Add(Me.b2TextBox)
        Me.bornes_Panel.Controls.Add(Me.b1TextBox)
        Me.bornes_Panel.Controls.Add(Me.Label6)
        Me.bornes_Panel.Controls.Add(Me.Label1)
        Me.bornes_Panel.Location = New System.Drawing.Point(66, 164)
        Me.bornes_Panel.Name = "bornes_Panel"
        Me.bornes_Panel.Size = New System.Drawing.Size(224, 48)
        Me.bornes_Panel.TabIndex = 119
        Me.bornes_Panel.Visible = False
        '
        'b2TextBox
        '
        Me.b2TextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.b2TextBox.Location = New System.Drawing.Point(57, 30)
        Me.b2TextBox.Name = "b2TextBox"
        Me.b2TextBox.Size = New System.Drawing.Size(65, 13)
        Me.b2TextBox.TabIndex = 34
        '
        'b1TextBox
        '
        Me.b1TextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.b1TextBox.Location = New System.Drawing.Point(57, 7)
        Me.b1TextBox.Name = "b1TextBox"
        Me.b1TextBox.Size = New System.Drawing.Size(65, 13)
        Me.b1TextBox.TabIndex = 33
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(34, 30)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(17, 13)
        Me.Label6.TabIndex = 36
        Me.Label6.Text = "A:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(26, 7)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(25, 13)
        Me.Label1.TabIndex = 35
        Me.Label1.Text = "DE:"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(9, 302)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(51, 13)
        Me.Label12.TabIndex = 120
        Me.Label12.Text = "OPTION:"
        '
        'ComboBox_option
        '
        Me.ComboBox_option.BackColor = System.Drawing.Color.White
        Me.ComboBox_option.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ComboBox_option.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_option.FormattingEnabled = True
        Me.ComboBox_option.Items.AddRange(New Object() {"", "ARABE", "FRANCAIS", "FRANCO-ARABE"})
        Me.ComboBox_option.Location = New System.Drawing.Point(66, 299)
        Me.ComboBox_option.MaxDropDownItems = 4
        Me.ComboBox_option.Name = "ComboBox_option"
        Me.ComboBox_option.Size = New System.Drawing.Size(128, 21)
        Me.ComboBox_option.Sorted = True
        Me.ComboBox_option.TabIndex = 12
        '
        'candidat_OleDbCommand
        '
        Me.candidat_OleDbCommand.Connection = Me.candidat_OleDbConnection
        '
        'F_imprimer_etat
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(308, 381)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.ComboBox_option)
        Me.Controls.Add(Me.bornes_Panel)
        Me.Controls.Add(Me.Panel_code)
        Me.Controls.Add(Me.iaComboBox)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.absent_CheckBox)
        Me.Controls.Add(Me.CheckBox_2eme)
        Me.Controls.Add(Me.idenComboBox)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.centre_Label)
        Me.Controls.Add(Me.ComboBox_centre)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label_etab)
        Me.Controls.Add(Me.ComboBox_sexe)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.ComboBox_etablissement)
        Me.Controls.Add(Me.ComboBox_imprimer)
        Me.Controls.Add(Me.ComboBox_jury)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.ComboBox_filtre)
        Me.Controls.Add(Me.Label11)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "F_imprimer_etat"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "IMPRESSIONS"
        Me.TopMost = True
        CType(Me.RidenrcentreBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RiaridenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RiaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ModelDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RcentreetablissementBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EtablissementBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.JuryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        CType(Me.DiplomeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fermer_code, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_code.ResumeLayout(False)
        Me.Panel_code.PerformLayout()
        CType(Me.LogutilisateurBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.bornes_Panel.ResumeLayout(False)
        Me.bornes_Panel.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ComboBox_centre As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox_etablissement As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox_jury As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox_imprimer As System.Windows.Forms.ComboBox
    Friend WithEvents ModelDataSet As Zalsatec.Net.modelDataSet
    Friend WithEvents centre_Label As System.Windows.Forms.Label
    Friend WithEvents Label_etab As System.Windows.Forms.Label
    Friend WithEvents JuryTableAdapter As Zalsatec.Net.modelDataSetTableAdapters.juryTableAdapter
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ComboBox_filtre As System.Windows.Forms.ComboBox
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ImprimerToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents idenComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents R_centreTableAdapter As Zalsatec.Net.modelDataSetTableAdapters.r_centreTableAdapter
    Friend WithEvents EtablissementBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents EtablissementTableAdapter As Zalsatec.Net.modelDataSetTableAdapters.etablissementTableAdapter
    Friend WithEvents JuryBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ToolStripLabel4 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents DiplomeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DiplomeTableAdapter As Zalsatec.Net.modelDataSetTableAdapters.diplomeTableAdapter
    Friend WithEvents iaComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents RiaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents R_iaTableAdapter As Zalsatec.Net.modelDataSetTableAdapters.r_iaTableAdapter
    Friend WithEvents RiaridenBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents R_idenTableAdapter As Zalsatec.Net.modelDataSetTableAdapters.r_idenTableAdapter
    Friend WithEvents RidenrcentreBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents ComboBox_sexe As System.Windows.Forms.ComboBox
    Friend WithEvents txt_code As System.Windows.Forms.TextBox
    Friend WithEvents fermer_code As System.Windows.Forms.PictureBox
    Friend WithEvents code_Label As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents CheckBox_2eme As System.Windows.Forms.CheckBox
    Friend WithEvents absent_CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Panel_code As System.Windows.Forms.Panel
    Friend WithEvents RcentreetablissementBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents LogutilisateurBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Log_utilisateurTableAdapter As Zalsatec.Net.modelDataSetTableAdapters.log_utilisateurTableAdapter
    Friend WithEvents bornes_Panel As System.Windows.Forms.Panel
    Friend WithEvents b2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents b1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents ComboBox_option As System.Windows.Forms.ComboBox
    Friend WithEvents candidat_OleDbConnection As System.Data.OleDb.OleDbConnection
    Friend WithEvents candidat_OleDbCommand As System.Data.OleDb.OleDbCommand

End Class
