<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class F_loginForm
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
        Dim Mot_passeLabel As System.Windows.Forms.Label
        Dim UtilisateurLabel As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim Label5 As System.Windows.Forms.Label
        Dim Label6 As System.Windows.Forms.Label
        Dim Label7 As System.Windows.Forms.Label
        Dim UtilisateurLabel1 As System.Windows.Forms.Label
        Dim Label_annee As System.Windows.Forms.Label
        Dim mode_Label As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(F_loginForm))
        Me.ModelDataSet = New Zalsatec.Net.modelDataSet()
        Me.UtilisateurBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.login_StatusStrip = New System.Windows.Forms.StatusStrip()
        Me.etat_login = New System.Windows.Forms.ToolStripStatusLabel()
        Me.UtilisateurTableAdapter = New Zalsatec.Net.modelDataSetTableAdapters.utilisateurTableAdapter()
        Me.serveur = New System.Windows.Forms.Label()
        Me.CentreBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CentreTableAdapter = New Zalsatec.Net.modelDataSetTableAdapters.centreTableAdapter()
        Me.__route = New System.Windows.Forms.Label()
        Me.userlevel = New System.Windows.Forms.Label()
        Me.ia = New System.Windows.Forms.Label()
        Me.n_centre = New System.Windows.Forms.Label()
        Me.iden = New System.Windows.Forms.Label()
        Me.centre = New System.Windows.Forms.Label()
        Me.NblienceBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.bnt_quitter = New System.Windows.Forms.Button()
        Me.bnt_connecter = New System.Windows.Forms.Button()
        Me.Mot_passeTextBox = New System.Windows.Forms.TextBox()
        Me.UtilisateurComboBox = New System.Windows.Forms.ComboBox()
        Me.Application = New System.Windows.Forms.Label()
        Me.mon_ia = New System.Windows.Forms.Label()
        Me.comboBox_examen = New System.Windows.Forms.ComboBox()
        Me.ExamenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.monLevel = New System.Windows.Forms.Label()
        Me.id = New System.Windows.Forms.Label()
        Me.EventLog_synemex = New System.Diagnostics.EventLog()
        Me.NblienceTableAdapter = New Zalsatec.Net.modelDataSetTableAdapters.nblienceTableAdapter()
        Me._licence = New System.Windows.Forms.TextBox()
        Me.DatelicenceBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LicenceDataSet = New licenceDataSet()
        Me.SerieBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LicenceTextBox = New System.Windows.Forms.TextBox()
        Me.LogoPictureBox = New System.Windows.Forms.PictureBox()
        Me.logo = New System.Windows.Forms.PictureBox()
        Me.login_ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.bnt_local = New System.Windows.Forms.Button()
        Me.bnt_changer_passe = New System.Windows.Forms.Button()
        Me.bnt_valider = New System.Windows.Forms.PictureBox()
        Me.bnt_reinitialiser = New System.Windows.Forms.PictureBox()
        Me.login_command = New System.Data.OleDb.OleDbCommand()
        Me.login_dbconnection = New System.Data.OleDb.OleDbConnection()
        Me.titre_Label = New System.Windows.Forms.Label()
        Me.MesliensBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ServeurTextBox = New System.Windows.Forms.TextBox()
        Me.fermer_passe = New System.Windows.Forms.PictureBox()
        Me.UtilisateurTextBox = New System.Windows.Forms.TextBox()
        Me.enr_passe = New System.Windows.Forms.Button()
        Me.confirmer_passe = New System.Windows.Forms.TextBox()
        Me.nouveau_passe = New System.Windows.Forms.TextBox()
        Me.ancien_passe = New System.Windows.Forms.TextBox()
        Me.Mes_liensTableAdapter = New Zalsatec.Net.modelDataSetTableAdapters.mes_liensTableAdapter()
        Me.anneeTextBox = New System.Windows.Forms.ComboBox()
        Me.AnneeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AnneeTableAdapter = New Zalsatec.Net.modelDataSetTableAdapters.anneeTableAdapter()
        Me.ma_couleur = New System.Windows.Forms.Label()
        Me.chemin_image_login = New System.Windows.Forms.Label()
        Me.valeur_deverrou = New System.Windows.Forms.Label()
        Me.valeur_code_admin = New System.Windows.Forms.Label()
        Me.ExamenTableAdapter = New Zalsatec.Net.modelDataSetTableAdapters.examenTableAdapter()
        Me.Panel_passe = New System.Windows.Forms.Panel()
        Me.mes_LinkLabel = New System.Windows.Forms.LinkLabel()
        Me.x_mode = New System.Windows.Forms.ComboBox()
        Me.reseau_Panel = New System.Windows.Forms.Panel()
        Me.serveur_TextBox = New System.Windows.Forms.TextBox()
        Me.serveurLabel = New System.Windows.Forms.Label()
        Me.Label_nb_licence = New System.Windows.Forms.Label()
        Me.SerieTableAdapter = New Zalsatec.Net.modelDataSetTableAdapters.serieTableAdapter()
        Me.x_date = New System.Windows.Forms.Label()
        Me.decideur_BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.x_nom_decideur = New System.Windows.Forms.Label()
        Me.x_id_decideur = New System.Windows.Forms.Label()
        Me.Date_licenceTableAdapter = New Zalsatec.Net.licenceDataSetTableAdapters.date_licenceTableAdapter()
        Me._chemin = New System.Windows.Forms.Label()
        Me.CheminBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CheminTableAdapter = New Zalsatec.Net.licenceDataSetTableAdapters.cheminTableAdapter()
        Me.Copyright = New System.Windows.Forms.Label()
        Me.Version = New System.Windows.Forms.Label()
        Mot_passeLabel = New System.Windows.Forms.Label()
        UtilisateurLabel = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        Label5 = New System.Windows.Forms.Label()
        Label6 = New System.Windows.Forms.Label()
        Label7 = New System.Windows.Forms.Label()
        UtilisateurLabel1 = New System.Windows.Forms.Label()
        Label_annee = New System.Windows.Forms.Label()
        mode_Label = New System.Windows.Forms.Label()
        CType(Me.ModelDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UtilisateurBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.login_StatusStrip.SuspendLayout()
        CType(Me.CentreBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NblienceBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ExamenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EventLog_synemex, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DatelicenceBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LicenceDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SerieBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LogoPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.logo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bnt_valider, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bnt_reinitialiser, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MesliensBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fermer_passe, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AnneeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_passe.SuspendLayout()
        Me.reseau_Panel.SuspendLayout()
        CType(Me.decideur_BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheminBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Mot_passeLabel
        '
        Mot_passeLabel.AutoSize = True
        Mot_passeLabel.Location = New System.Drawing.Point(196, 193)
        Mot_passeLabel.Name = "Mot_passeLabel"
        Mot_passeLabel.Size = New System.Drawing.Size(57, 13)
        Mot_passeLabel.TabIndex = 6
        Mot_passeLabel.Text = "M.PASSE:"
        '
        'UtilisateurLabel
        '
        UtilisateurLabel.AutoSize = True
        UtilisateurLabel.Location = New System.Drawing.Point(196, 89)
        UtilisateurLabel.Name = "UtilisateurLabel"
        UtilisateurLabel.Size = New System.Drawing.Size(81, 13)
        UtilisateurLabel.TabIndex = 0
        UtilisateurLabel.Text = "UTILISATEUR:"
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Location = New System.Drawing.Point(196, 115)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(55, 13)
        Label2.TabIndex = 2
        Label2.Text = "EXAMEN:"
        '
        'Label5
        '
        Label5.AutoSize = True
        Label5.Location = New System.Drawing.Point(8, 53)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(88, 13)
        Label5.TabIndex = 2
        Label5.Text = "ANCIEN PASSE:"
        '
        'Label6
        '
        Label6.AutoSize = True
        Label6.Location = New System.Drawing.Point(8, 79)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(101, 13)
        Label6.TabIndex = 4
        Label6.Text = "NOUVEAU PASSE:"
        '
        'Label7
        '
        Label7.AutoSize = True
        Label7.Location = New System.Drawing.Point(8, 105)
        Label7.Name = "Label7"
        Label7.Size = New System.Drawing.Size(74, 13)
        Label7.TabIndex = 6
        Label7.Text = "CONFIRMER:"
        '
        'UtilisateurLabel1
        '
        UtilisateurLabel1.AutoSize = True
        UtilisateurLabel1.Location = New System.Drawing.Point(8, 27)
        UtilisateurLabel1.Name = "UtilisateurLabel1"
        UtilisateurLabel1.Size = New System.Drawing.Size(119, 13)
        UtilisateurLabel1.TabIndex = 0
        UtilisateurLabel1.Text = "NOM D'UTILISATEUR:"
        '
        'Label_annee
        '
        Label_annee.AutoSize = True
        Label_annee.Location = New System.Drawing.Point(196, 140)
        Label_annee.Name = "Label_annee"
        Label_annee.Size = New System.Drawing.Size(47, 13)
        Label_annee.TabIndex = 4
        Label_annee.Text = "ANNEE:"
        '
        'mode_Label
        '
        mode_Label.AutoSize = True
        mode_Label.Location = New System.Drawing.Point(196, 166)
        mode_Label.Name = "mode_Label"
        mode_Label.Size = New System.Drawing.Size(42, 13)
        mode_Label.TabIndex = 126
        mode_Label.Text = "MODE:"
        '
        'ModelDataSet
        '
        Me.ModelDataSet.DataSetName = "modelDataSet"
        Me.ModelDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'UtilisateurBindingSource
        '
        Me.UtilisateurBindingSource.DataMember = "utilisateur"
        Me.UtilisateurBindingSource.DataSource = Me.ModelDataSet
        '
        'login_StatusStrip
        '
        Me.login_StatusStrip.BackColor = System.Drawing.Color.Transparent
        Me.login_StatusStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.etat_login})
        Me.login_StatusStrip.Location = New System.Drawing.Point(0, 214)
        Me.login_StatusStrip.Name = "login_StatusStrip"
        Me.login_StatusStrip.Size = New System.Drawing.Size(411, 22)
        Me.login_StatusStrip.TabIndex = 9
        Me.login_StatusStrip.Text = "StatusStrip1"
        '
        'etat_login
        '
        Me.etat_login.BackColor = System.Drawing.Color.Fuchsia
        Me.etat_login.ForeColor = System.Drawing.Color.White
        Me.etat_login.Name = "etat_login"
        Me.etat_login.Size = New System.Drawing.Size(66, 17)
        Me.etat_login.Text = "Bienvenue"
        '
        'UtilisateurTableAdapter
        '
        Me.UtilisateurTableAdapter.ClearBeforeFill = True
        '
        'serveur
        '
        Me.serveur.Location = New System.Drawing.Point(9, 94)
        Me.serveur.Name = "serveur"
        Me.serveur.Size = New System.Drawing.Size(0, 13)
        Me.serveur.TabIndex = 10
        Me.serveur.Text = "serveur"
        '
        'CentreBindingSource
        '
        Me.CentreBindingSource.DataMember = "centre"
        Me.CentreBindingSource.DataSource = Me.ModelDataSet
        '
        'CentreTableAdapter
        '
        Me.CentreTableAdapter.ClearBeforeFill = True
        '
        '__route
        '
        Me.__route.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UtilisateurBindingSource, "route", True))
        Me.__route.Location = New System.Drawing.Point(10, 7)
        Me.__route.Name = "__route"
        Me.__route.Size = New System.Drawing.Size(0, 20)
        Me.__route.TabIndex = 10
        Me.__route.Text = "route"
        '
        'userlevel
        '
        Me.userlevel.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UtilisateurBindingSource, "userLevel", True))
        Me.userlevel.Location = New System.Drawing.Point(87, 174)
        Me.userlevel.Name = "userlevel"
        Me.userlevel.Size = New System.Drawing.Size(0, 13)
        Me.userlevel.TabIndex = 9
        Me.userlevel.Text = "userlevel"
        '
        'ia
        '
        Me.ia.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CentreBindingSource, "c1", True))
        Me.ia.Location = New System.Drawing.Point(30, 152)
        Me.ia.Name = "ia"
        Me.ia.Size = New System.Drawing.Size(0, 13)
        Me.ia.TabIndex = 11
        Me.ia.Text = "ia"
        '
        'n_centre
        '
        Me.n_centre.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CentreBindingSource, "N_centre", True))
        Me.n_centre.Location = New System.Drawing.Point(30, 109)
        Me.n_centre.Name = "n_centre"
        Me.n_centre.Size = New System.Drawing.Size(0, 13)
        Me.n_centre.TabIndex = 12
        Me.n_centre.Text = "n_centre"
        '
        'iden
        '
        Me.iden.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CentreBindingSource, "c2", True))
        Me.iden.Location = New System.Drawing.Point(30, 152)
        Me.iden.Name = "iden"
        Me.iden.Size = New System.Drawing.Size(0, 13)
        Me.iden.TabIndex = 18
        Me.iden.Text = "iden"
        '
        'centre
        '
        Me.centre.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CentreBindingSource, "c4", True))
        Me.centre.Location = New System.Drawing.Point(20, 152)
        Me.centre.Name = "centre"
        Me.centre.Size = New System.Drawing.Size(0, 13)
        Me.centre.TabIndex = 11
        Me.centre.Text = "centre"
        '
        'NblienceBindingSource
        '
        Me.NblienceBindingSource.DataMember = "nblience"
        Me.NblienceBindingSource.DataSource = Me.ModelDataSet
        '
        'bnt_quitter
        '
        Me.bnt_quitter.BackgroundImage = My.Resources.Resources.quitter
        Me.bnt_quitter.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.bnt_quitter.Location = New System.Drawing.Point(388, 190)
        Me.bnt_quitter.Name = "bnt_quitter"
        Me.bnt_quitter.Size = New System.Drawing.Size(22, 21)
        Me.bnt_quitter.TabIndex = 10
        Me.bnt_quitter.UseVisualStyleBackColor = True
        '
        'bnt_connecter
        '
        Me.bnt_connecter.BackgroundImage = My.Resources.Resources.deconnecter_user
        Me.bnt_connecter.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.bnt_connecter.Location = New System.Drawing.Point(367, 190)
        Me.bnt_connecter.Name = "bnt_connecter"
        Me.bnt_connecter.Size = New System.Drawing.Size(22, 21)
        Me.bnt_connecter.TabIndex = 8
        Me.bnt_connecter.UseVisualStyleBackColor = True
        '
        'Mot_passeTextBox
        '
        Me.Mot_passeTextBox.BackColor = System.Drawing.Color.Honeydew
        Me.Mot_passeTextBox.Location = New System.Drawing.Point(278, 190)
        Me.Mot_passeTextBox.Name = "Mot_passeTextBox"
        Me.Mot_passeTextBox.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.Mot_passeTextBox.Size = New System.Drawing.Size(63, 20)
        Me.Mot_passeTextBox.TabIndex = 7
        Me.Mot_passeTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'UtilisateurComboBox
        '
        Me.UtilisateurComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.UtilisateurComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.UtilisateurComboBox.BackColor = System.Drawing.Color.Honeydew
        Me.UtilisateurComboBox.Cursor = System.Windows.Forms.Cursors.Hand
        Me.UtilisateurComboBox.DataSource = Me.UtilisateurBindingSource
        Me.UtilisateurComboBox.DisplayMember = "utilisateur"
        Me.UtilisateurComboBox.Location = New System.Drawing.Point(278, 85)
        Me.UtilisateurComboBox.MaxDropDownItems = 4
        Me.UtilisateurComboBox.Name = "UtilisateurComboBox"
        Me.UtilisateurComboBox.Size = New System.Drawing.Size(102, 21)
        Me.UtilisateurComboBox.TabIndex = 1
        Me.UtilisateurComboBox.ValueMember = "id"
        '
        'Application
        '
        Me.Application.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Application.AutoSize = True
        Me.Application.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Application.Font = New System.Drawing.Font("Arial Rounded MT Bold", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Application.ForeColor = System.Drawing.Color.White
        Me.Application.Location = New System.Drawing.Point(4, 3)
        Me.Application.Name = "Application"
        Me.Application.Size = New System.Drawing.Size(170, 24)
        Me.Application.TabIndex = 8
        Me.Application.Text = "ApplicationTitle"
        '
        'mon_ia
        '
        Me.mon_ia.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UtilisateurBindingSource, "limitation", True))
        Me.mon_ia.Location = New System.Drawing.Point(0, 152)
        Me.mon_ia.Name = "mon_ia"
        Me.mon_ia.Size = New System.Drawing.Size(0, 13)
        Me.mon_ia.TabIndex = 12
        Me.mon_ia.Text = "ia"
        '
        'comboBox_examen
        '
        Me.comboBox_examen.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.comboBox_examen.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.comboBox_examen.BackColor = System.Drawing.Color.White
        Me.comboBox_examen.Cursor = System.Windows.Forms.Cursors.Hand
        Me.comboBox_examen.DataSource = Me.ExamenBindingSource
        Me.comboBox_examen.DisplayMember = "examen"
        Me.comboBox_examen.FormattingEnabled = True
        Me.comboBox_examen.Location = New System.Drawing.Point(278, 111)
        Me.comboBox_examen.MaxDropDownItems = 4
        Me.comboBox_examen.Name = "comboBox_examen"
        Me.comboBox_examen.Size = New System.Drawing.Size(127, 21)
        Me.comboBox_examen.TabIndex = 3
        Me.comboBox_examen.ValueMember = "type_examen"
        '
        'ExamenBindingSource
        '
        Me.ExamenBindingSource.DataMember = "utilisateur_examen"
        Me.ExamenBindingSource.DataSource = Me.UtilisateurBindingSource
        '
        'monLevel
        '
        Me.monLevel.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UtilisateurBindingSource, "userLevel", True))
        Me.monLevel.Location = New System.Drawing.Point(90, 37)
        Me.monLevel.Name = "monLevel"
        Me.monLevel.Size = New System.Drawing.Size(0, 20)
        Me.monLevel.TabIndex = 36
        Me.monLevel.Text = "level"
        '
        'id
        '
        Me.id.Location = New System.Drawing.Point(34, 154)
        Me.id.Name = "id"
        Me.id.Size = New System.Drawing.Size(0, 13)
        Me.id.TabIndex = 37
        Me.id.Text = "id"
        '
        'EventLog_synemex
        '
        Me.EventLog_synemex.SynchronizingObject = Me
        '
        'NblienceTableAdapter
        '
        Me.NblienceTableAdapter.ClearBeforeFill = True
        '
        '_licence
        '
        Me._licence.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DatelicenceBindingSource, "fin", True))
        Me._licence.Enabled = False
        Me._licence.Location = New System.Drawing.Point(0, 191)
        Me._licence.Name = "_licence"
        Me._licence.Size = New System.Drawing.Size(0, 20)
        Me._licence.TabIndex = 14
        Me._licence.TabStop = False
        '
        'DatelicenceBindingSource
        '
        Me.DatelicenceBindingSource.DataMember = "date_licence"
        Me.DatelicenceBindingSource.DataSource = Me.LicenceDataSet
        '
        'LicenceDataSet
        '
        Me.LicenceDataSet.DataSetName = "licenceDataSet"
        Me.LicenceDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'SerieBindingSource
        '
        Me.SerieBindingSource.DataMember = "serie"
        Me.SerieBindingSource.DataSource = Me.ModelDataSet
        '
        'LicenceTextBox
        '
        Me.LicenceTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NblienceBindingSource, "licence", True))
        Me.LicenceTextBox.Enabled = False
        Me.LicenceTextBox.Location = New System.Drawing.Point(299, 204)
        Me.LicenceTextBox.Name = "LicenceTextBox"
        Me.LicenceTextBox.Size = New System.Drawing.Size(0, 20)
        Me.LicenceTextBox.TabIndex = 13
        Me.LicenceTextBox.TabStop = False
        '
        'LogoPictureBox
        '
        Me.LogoPictureBox.Image = My.Resources.Resources.logo2008
        Me.LogoPictureBox.Location = New System.Drawing.Point(360, 1)
        Me.LogoPictureBox.Name = "LogoPictureBox"
        Me.LogoPictureBox.Size = New System.Drawing.Size(49, 48)
        Me.LogoPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.LogoPictureBox.TabIndex = 107
        Me.LogoPictureBox.TabStop = False
        '
        'logo
        '
        Me.logo.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.logo.Image = My.Resources.Resources.logo_education
        Me.logo.Location = New System.Drawing.Point(1, 57)
        Me.logo.Name = "logo"
        Me.logo.Size = New System.Drawing.Size(192, 133)
        Me.logo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.logo.TabIndex = 108
        Me.logo.TabStop = False
        '
        'bnt_local
        '
        Me.bnt_local.BackgroundImage = My.Resources.Resources.doc_partage
        Me.bnt_local.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.bnt_local.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.bnt_local.Location = New System.Drawing.Point(383, 84)
        Me.bnt_local.Name = "bnt_local"
        Me.bnt_local.Size = New System.Drawing.Size(23, 23)
        Me.bnt_local.TabIndex = 10
        Me.bnt_local.TabStop = False
        Me.bnt_local.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.login_ToolTip.SetToolTip(Me.bnt_local, "Se connecter en local")
        Me.bnt_local.UseVisualStyleBackColor = True
        '
        'bnt_changer_passe
        '
        Me.bnt_changer_passe.BackgroundImage = My.Resources.Resources.activation
        Me.bnt_changer_passe.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.bnt_changer_passe.Location = New System.Drawing.Point(346, 190)
        Me.bnt_changer_passe.Name = "bnt_changer_passe"
        Me.bnt_changer_passe.Size = New System.Drawing.Size(22, 21)
        Me.bnt_changer_passe.TabIndex = 8
        Me.bnt_changer_passe.TabStop = False
        Me.login_ToolTip.SetToolTip(Me.bnt_changer_passe, "Changer de mot de passe")
        Me.bnt_changer_passe.UseVisualStyleBackColor = True
        '
        'bnt_valider
        '
        Me.bnt_valider.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bnt_valider.Image = My.Resources.Resources.Doc_att
        Me.bnt_valider.Location = New System.Drawing.Point(176, 3)
        Me.bnt_valider.Name = "bnt_valider"
        Me.bnt_valider.Size = New System.Drawing.Size(17, 18)
        Me.bnt_valider.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.bnt_valider.TabIndex = 35
        Me.bnt_valider.TabStop = False
        Me.login_ToolTip.SetToolTip(Me.bnt_valider, "Valider le serveur")
        '
        'bnt_reinitialiser
        '
        Me.bnt_reinitialiser.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bnt_reinitialiser.Image = My.Resources.Resources.notes_ecrites
        Me.bnt_reinitialiser.Location = New System.Drawing.Point(193, 3)
        Me.bnt_reinitialiser.Name = "bnt_reinitialiser"
        Me.bnt_reinitialiser.Size = New System.Drawing.Size(17, 18)
        Me.bnt_reinitialiser.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.bnt_reinitialiser.TabIndex = 34
        Me.bnt_reinitialiser.TabStop = False
        Me.login_ToolTip.SetToolTip(Me.bnt_reinitialiser, "Rétablir les paramétres par défaut")
        '
        'login_command
        '
        Me.login_command.Connection = Me.login_dbconnection
        Me.login_command.UpdatedRowSource = System.Data.UpdateRowSource.OutputParameters
        '
        'titre_Label
        '
        Me.titre_Label.BackColor = System.Drawing.Color.Transparent
        Me.titre_Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.titre_Label.ForeColor = System.Drawing.Color.Blue
        Me.titre_Label.Location = New System.Drawing.Point(264, 37)
        Me.titre_Label.Name = "titre_Label"
        Me.titre_Label.Size = New System.Drawing.Size(92, 13)
        Me.titre_Label.TabIndex = 111
        Me.titre_Label.Text = "1998-2020"
        Me.titre_Label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'MesliensBindingSource
        '
        Me.MesliensBindingSource.DataMember = "mes_liens"
        Me.MesliensBindingSource.DataSource = Me.ModelDataSet
        '
        'ServeurTextBox
        '
        Me.ServeurTextBox.Enabled = False
        Me.ServeurTextBox.Location = New System.Drawing.Point(558, 193)
        Me.ServeurTextBox.Name = "ServeurTextBox"
        Me.ServeurTextBox.Size = New System.Drawing.Size(0, 20)
        Me.ServeurTextBox.TabIndex = 115
        Me.ServeurTextBox.TabStop = False
        '
        'fermer_passe
        '
        Me.fermer_passe.Cursor = System.Windows.Forms.Cursors.Hand
        Me.fermer_passe.Image = My.Resources.Resources.fermer
        Me.fermer_passe.Location = New System.Drawing.Point(199, 0)
        Me.fermer_passe.Name = "fermer_passe"
        Me.fermer_passe.Size = New System.Drawing.Size(17, 17)
        Me.fermer_passe.TabIndex = 29
        Me.fermer_passe.TabStop = False
        '
        'UtilisateurTextBox
        '
        Me.UtilisateurTextBox.BackColor = System.Drawing.Color.White
        Me.UtilisateurTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UtilisateurBindingSource, "utilisateur", True))
        Me.UtilisateurTextBox.Location = New System.Drawing.Point(131, 24)
        Me.UtilisateurTextBox.Name = "UtilisateurTextBox"
        Me.UtilisateurTextBox.Size = New System.Drawing.Size(79, 20)
        Me.UtilisateurTextBox.TabIndex = 1
        '
        'enr_passe
        '
        Me.enr_passe.Location = New System.Drawing.Point(130, 127)
        Me.enr_passe.Name = "enr_passe"
        Me.enr_passe.Size = New System.Drawing.Size(80, 23)
        Me.enr_passe.TabIndex = 8
        Me.enr_passe.Text = "&Enregistrer"
        Me.enr_passe.UseVisualStyleBackColor = True
        '
        'confirmer_passe
        '
        Me.confirmer_passe.BackColor = System.Drawing.Color.White
        Me.confirmer_passe.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UtilisateurBindingSource, "mot_passe", True))
        Me.confirmer_passe.Enabled = False
        Me.confirmer_passe.Location = New System.Drawing.Point(131, 102)
        Me.confirmer_passe.Name = "confirmer_passe"
        Me.confirmer_passe.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.confirmer_passe.Size = New System.Drawing.Size(79, 20)
        Me.confirmer_passe.TabIndex = 7
        Me.confirmer_passe.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'nouveau_passe
        '
        Me.nouveau_passe.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.nouveau_passe.Enabled = False
        Me.nouveau_passe.Location = New System.Drawing.Point(131, 76)
        Me.nouveau_passe.Name = "nouveau_passe"
        Me.nouveau_passe.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.nouveau_passe.Size = New System.Drawing.Size(79, 20)
        Me.nouveau_passe.TabIndex = 5
        Me.nouveau_passe.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ancien_passe
        '
        Me.ancien_passe.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ancien_passe.Location = New System.Drawing.Point(131, 50)
        Me.ancien_passe.Name = "ancien_passe"
        Me.ancien_passe.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.ancien_passe.Size = New System.Drawing.Size(79, 20)
        Me.ancien_passe.TabIndex = 3
        Me.ancien_passe.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Mes_liensTableAdapter
        '
        Me.Mes_liensTableAdapter.ClearBeforeFill = True
        '
        'anneeTextBox
        '
        Me.anneeTextBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.anneeTextBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.anneeTextBox.BackColor = System.Drawing.Color.White
        Me.anneeTextBox.Cursor = System.Windows.Forms.Cursors.Hand
        Me.anneeTextBox.DataSource = Me.AnneeBindingSource
        Me.anneeTextBox.DisplayMember = "Annee"
        Me.anneeTextBox.FormattingEnabled = True
        Me.anneeTextBox.Location = New System.Drawing.Point(278, 137)
        Me.anneeTextBox.MaxDropDownItems = 4
        Me.anneeTextBox.Name = "anneeTextBox"
        Me.anneeTextBox.Size = New System.Drawing.Size(63, 21)
        Me.anneeTextBox.TabIndex = 4
        Me.anneeTextBox.ValueMember = "Annee"
        '
        'AnneeBindingSource
        '
        Me.AnneeBindingSource.DataMember = "annee"
        Me.AnneeBindingSource.DataSource = Me.ModelDataSet
        '
        'AnneeTableAdapter
        '
        Me.AnneeTableAdapter.ClearBeforeFill = True
        '
        'ma_couleur
        '
        Me.ma_couleur.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UtilisateurBindingSource, "couleur", True))
        Me.ma_couleur.Location = New System.Drawing.Point(146, 38)
        Me.ma_couleur.Name = "ma_couleur"
        Me.ma_couleur.Size = New System.Drawing.Size(0, 13)
        Me.ma_couleur.TabIndex = 30
        Me.ma_couleur.Text = "couleur"
        '
        'chemin_image_login
        '
        Me.chemin_image_login.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UtilisateurBindingSource, "chemin_login_fond", True))
        Me.chemin_image_login.Location = New System.Drawing.Point(127, 110)
        Me.chemin_image_login.Name = "chemin_image_login"
        Me.chemin_image_login.Size = New System.Drawing.Size(0, 20)
        Me.chemin_image_login.TabIndex = 117
        Me.chemin_image_login.Text = "chemin"
        '
        'valeur_deverrou
        '
        Me.valeur_deverrou.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UtilisateurBindingSource, "mot_passe", True))
        Me.valeur_deverrou.Location = New System.Drawing.Point(72, 47)
        Me.valeur_deverrou.Name = "valeur_deverrou"
        Me.valeur_deverrou.Size = New System.Drawing.Size(0, 13)
        Me.valeur_deverrou.TabIndex = 119
        Me.valeur_deverrou.Text = "mot de passe"
        '
        'valeur_code_admin
        '
        Me.valeur_code_admin.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UtilisateurBindingSource, "code_admin", True))
        Me.valeur_code_admin.Location = New System.Drawing.Point(87, 72)
        Me.valeur_code_admin.Name = "valeur_code_admin"
        Me.valeur_code_admin.Size = New System.Drawing.Size(0, 13)
        Me.valeur_code_admin.TabIndex = 120
        Me.valeur_code_admin.Text = "code_admin"
        '
        'ExamenTableAdapter
        '
        Me.ExamenTableAdapter.ClearBeforeFill = True
        '
        'Panel_passe
        '
        Me.Panel_passe.Controls.Add(Me.fermer_passe)
        Me.Panel_passe.Controls.Add(Me.enr_passe)
        Me.Panel_passe.Controls.Add(UtilisateurLabel1)
        Me.Panel_passe.Controls.Add(Me.ancien_passe)
        Me.Panel_passe.Controls.Add(Me.UtilisateurTextBox)
        Me.Panel_passe.Controls.Add(Label5)
        Me.Panel_passe.Controls.Add(Me.nouveau_passe)
        Me.Panel_passe.Controls.Add(Label6)
        Me.Panel_passe.Controls.Add(Label7)
        Me.Panel_passe.Controls.Add(Me.confirmer_passe)
        Me.Panel_passe.Location = New System.Drawing.Point(194, 57)
        Me.Panel_passe.Name = "Panel_passe"
        Me.Panel_passe.Size = New System.Drawing.Size(216, 154)
        Me.Panel_passe.TabIndex = 121
        Me.Panel_passe.Visible = False
        '
        'mes_LinkLabel
        '
        Me.mes_LinkLabel.BackColor = System.Drawing.Color.Transparent
        Me.mes_LinkLabel.Location = New System.Drawing.Point(2, 35)
        Me.mes_LinkLabel.Name = "mes_LinkLabel"
        Me.mes_LinkLabel.Size = New System.Drawing.Size(192, 14)
        Me.mes_LinkLabel.TabIndex = 125
        Me.mes_LinkLabel.TabStop = True
        Me.mes_LinkLabel.Text = "Fabrikam"
        '
        'x_mode
        '
        Me.x_mode.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.x_mode.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.x_mode.BackColor = System.Drawing.Color.White
        Me.x_mode.Cursor = System.Windows.Forms.Cursors.Hand
        Me.x_mode.FormattingEnabled = True
        Me.x_mode.Items.AddRange(New Object() {"CURRICULUM", "STANDARD"})
        Me.x_mode.Location = New System.Drawing.Point(278, 163)
        Me.x_mode.MaxDropDownItems = 4
        Me.x_mode.Name = "x_mode"
        Me.x_mode.Size = New System.Drawing.Size(102, 21)
        Me.x_mode.TabIndex = 5
        '
        'reseau_Panel
        '
        Me.reseau_Panel.Controls.Add(Me.serveur_TextBox)
        Me.reseau_Panel.Controls.Add(Me.serveurLabel)
        Me.reseau_Panel.Controls.Add(Me.bnt_valider)
        Me.reseau_Panel.Controls.Add(Me.bnt_reinitialiser)
        Me.reseau_Panel.Location = New System.Drawing.Point(198, 83)
        Me.reseau_Panel.Name = "reseau_Panel"
        Me.reseau_Panel.Size = New System.Drawing.Size(212, 24)
        Me.reseau_Panel.TabIndex = 127
        Me.reseau_Panel.Visible = False
        '
        'serveur_TextBox
        '
        Me.serveur_TextBox.Location = New System.Drawing.Point(80, 2)
        Me.serveur_TextBox.Name = "serveur_TextBox"
        Me.serveur_TextBox.Size = New System.Drawing.Size(91, 20)
        Me.serveur_TextBox.TabIndex = 33
        '
        'serveurLabel
        '
        Me.serveurLabel.AutoSize = True
        Me.serveurLabel.Location = New System.Drawing.Point(1, 5)
        Me.serveurLabel.Name = "serveurLabel"
        Me.serveurLabel.Size = New System.Drawing.Size(62, 13)
        Me.serveurLabel.TabIndex = 36
        Me.serveurLabel.Text = "SERVEUR:"
        '
        'Label_nb_licence
        '
        Me.Label_nb_licence.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SerieBindingSource, "nb_key", True))
        Me.Label_nb_licence.Location = New System.Drawing.Point(112, 7)
        Me.Label_nb_licence.Name = "Label_nb_licence"
        Me.Label_nb_licence.Size = New System.Drawing.Size(0, 20)
        Me.Label_nb_licence.TabIndex = 129
        Me.Label_nb_licence.Text = "nb_licence"
        '
        'SerieTableAdapter
        '
        Me.SerieTableAdapter.ClearBeforeFill = True
        '
        'x_date
        '
        Me.x_date.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SerieBindingSource, "date", True))
        Me.x_date.Location = New System.Drawing.Point(3, 193)
        Me.x_date.Name = "x_date"
        Me.x_date.Size = New System.Drawing.Size(0, 20)
        Me.x_date.TabIndex = 130
        Me.x_date.Text = "date_licence"
        '
        'decideur_BindingSource
        '
        Me.decideur_BindingSource.DataMember = "utilisateur"
        Me.decideur_BindingSource.DataSource = Me.ModelDataSet
        '
        'x_nom_decideur
        '
        Me.x_nom_decideur.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UtilisateurBindingSource, "decideur", True))
        Me.x_nom_decideur.Location = New System.Drawing.Point(254, 191)
        Me.x_nom_decideur.Name = "x_nom_decideur"
        Me.x_nom_decideur.Size = New System.Drawing.Size(0, 20)
        Me.x_nom_decideur.TabIndex = 131
        Me.x_nom_decideur.Text = "decideur"
        '
        'x_id_decideur
        '
        Me.x_id_decideur.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UtilisateurBindingSource, "id_decideur", True))
        Me.x_id_decideur.Location = New System.Drawing.Point(308, 191)
        Me.x_id_decideur.Name = "x_id_decideur"
        Me.x_id_decideur.Size = New System.Drawing.Size(0, 13)
        Me.x_id_decideur.TabIndex = 132
        Me.x_id_decideur.Text = "id_decideur"
        '
        'Date_licenceTableAdapter
        '
        Me.Date_licenceTableAdapter.ClearBeforeFill = True
        '
        '_chemin
        '
        Me._chemin.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CheminBindingSource, "serveur", True))
        Me._chemin.Location = New System.Drawing.Point(9, 194)
        Me._chemin.Name = "_chemin"
        Me._chemin.Size = New System.Drawing.Size(0, 23)
        Me._chemin.TabIndex = 133
        Me._chemin.Text = "Label1"
        '
        'CheminBindingSource
        '
        Me.CheminBindingSource.DataMember = "chemin"
        Me.CheminBindingSource.DataSource = Me.LicenceDataSet
        '
        'CheminTableAdapter
        '
        Me.CheminTableAdapter.ClearBeforeFill = True
        '
        'Copyright
        '
        Me.Copyright.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Copyright.BackColor = System.Drawing.Color.Transparent
        Me.Copyright.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Copyright.ForeColor = System.Drawing.Color.Blue
        Me.Copyright.Location = New System.Drawing.Point(205, 20)
        Me.Copyright.Name = "Copyright"
        Me.Copyright.Size = New System.Drawing.Size(151, 15)
        Me.Copyright.TabIndex = 135
        Me.Copyright.Text = "Copyright"
        Me.Copyright.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Version
        '
        Me.Version.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Version.BackColor = System.Drawing.Color.Transparent
        Me.Version.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Version.ForeColor = System.Drawing.Color.Blue
        Me.Version.Location = New System.Drawing.Point(216, 1)
        Me.Version.Name = "Version"
        Me.Version.Size = New System.Drawing.Size(140, 20)
        Me.Version.TabIndex = 134
        Me.Version.Text = "Version {0}.{1:00}"
        Me.Version.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'F_loginForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(411, 236)
        Me.Controls.Add(Me.Panel_passe)
        Me.Controls.Add(Me.Version)
        Me.Controls.Add(Me.Copyright)
        Me.Controls.Add(Me._chemin)
        Me.Controls.Add(Me.x_id_decideur)
        Me.Controls.Add(Me.x_nom_decideur)
        Me.Controls.Add(Me.monLevel)
        Me.Controls.Add(Me.x_date)
        Me.Controls.Add(Me.Label_nb_licence)
        Me.Controls.Add(Me.reseau_Panel)
        Me.Controls.Add(Me.x_mode)
        Me.Controls.Add(mode_Label)
        Me.Controls.Add(Me.mes_LinkLabel)
        Me.Controls.Add(Me.valeur_code_admin)
        Me.Controls.Add(Me.valeur_deverrou)
        Me.Controls.Add(Me.chemin_image_login)
        Me.Controls.Add(Me.ma_couleur)
        Me.Controls.Add(Me.serveur)
        Me.Controls.Add(Me.anneeTextBox)
        Me.Controls.Add(Label_annee)
        Me.Controls.Add(Me.LogoPictureBox)
        Me.Controls.Add(Me.bnt_changer_passe)
        Me.Controls.Add(Me.ServeurTextBox)
        Me.Controls.Add(Me.titre_Label)
        Me.Controls.Add(Me.bnt_local)
        Me.Controls.Add(Label2)
        Me.Controls.Add(Me.comboBox_examen)
        Me.Controls.Add(Me.bnt_quitter)
        Me.Controls.Add(Me.bnt_connecter)
        Me.Controls.Add(Mot_passeLabel)
        Me.Controls.Add(Me.Mot_passeTextBox)
        Me.Controls.Add(UtilisateurLabel)
        Me.Controls.Add(Me.UtilisateurComboBox)
        Me.Controls.Add(Me.login_StatusStrip)
        Me.Controls.Add(Me.userlevel)
        Me.Controls.Add(Me.ia)
        Me.Controls.Add(Me.LicenceTextBox)
        Me.Controls.Add(Me._licence)
        Me.Controls.Add(Me.iden)
        Me.Controls.Add(Me.__route)
        Me.Controls.Add(Me.mon_ia)
        Me.Controls.Add(Me.id)
        Me.Controls.Add(Me.n_centre)
        Me.Controls.Add(Me.centre)
        Me.Controls.Add(Me.logo)
        Me.Controls.Add(Me.Application)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "F_loginForm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "LOGIN"
        CType(Me.ModelDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UtilisateurBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.login_StatusStrip.ResumeLayout(False)
        Me.login_StatusStrip.PerformLayout()
        CType(Me.CentreBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NblienceBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ExamenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EventLog_synemex, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DatelicenceBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LicenceDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SerieBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LogoPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.logo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bnt_valider, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bnt_reinitialiser, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MesliensBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fermer_passe, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AnneeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_passe.ResumeLayout(False)
        Me.Panel_passe.PerformLayout()
        Me.reseau_Panel.ResumeLayout(False)
        Me.reseau_Panel.PerformLayout()
        CType(Me.decideur_BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheminBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents login_StatusStrip As System.Windows.Forms.StatusStrip
    Friend WithEvents ModelDataSet As Zalsatec.Net.modelDataSet
    Friend WithEvents UtilisateurBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents UtilisateurTableAdapter As Zalsatec.Net.modelDataSetTableAdapters.utilisateurTableAdapter
    Friend WithEvents serveur As System.Windows.Forms.Label
    Friend WithEvents CentreBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CentreTableAdapter As Zalsatec.Net.modelDataSetTableAdapters.centreTableAdapter
    Friend WithEvents __route As System.Windows.Forms.Label
    Friend WithEvents userlevel As System.Windows.Forms.Label
    Friend WithEvents ia As System.Windows.Forms.Label
    Friend WithEvents n_centre As System.Windows.Forms.Label
    Friend WithEvents iden As System.Windows.Forms.Label
    Friend WithEvents centre As System.Windows.Forms.Label
    Friend WithEvents bnt_quitter As System.Windows.Forms.Button
    Friend WithEvents bnt_connecter As System.Windows.Forms.Button
    Friend WithEvents Mot_passeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents UtilisateurComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Application As System.Windows.Forms.Label
    Friend WithEvents mon_ia As System.Windows.Forms.Label
    Friend WithEvents comboBox_examen As System.Windows.Forms.ComboBox
    Friend WithEvents monLevel As System.Windows.Forms.Label
    Friend WithEvents id As System.Windows.Forms.Label
    Friend WithEvents EventLog_synemex As System.Diagnostics.EventLog
    Friend WithEvents NblienceBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents NblienceTableAdapter As Zalsatec.Net.modelDataSetTableAdapters.nblienceTableAdapter
    Friend WithEvents LicenceTextBox As System.Windows.Forms.TextBox
    Friend WithEvents _licence As System.Windows.Forms.TextBox
    Friend WithEvents LogoPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents logo As System.Windows.Forms.PictureBox
    Friend WithEvents login_ToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents login_command As System.Data.OleDb.OleDbCommand
    Friend WithEvents login_dbconnection As System.Data.OleDb.OleDbConnection
    Friend WithEvents bnt_local As System.Windows.Forms.Button
    Friend WithEvents titre_Label As System.Windows.Forms.Label
    Friend WithEvents ServeurTextBox As System.Windows.Forms.TextBox
    Friend WithEvents bnt_changer_passe As System.Windows.Forms.Button
    Friend WithEvents nouveau_passe As System.Windows.Forms.TextBox
    Friend WithEvents ancien_passe As System.Windows.Forms.TextBox
    Friend WithEvents confirmer_passe As System.Windows.Forms.TextBox
    Friend WithEvents enr_passe As System.Windows.Forms.Button
    Friend WithEvents UtilisateurTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MesliensBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Mes_liensTableAdapter As Zalsatec.Net.modelDataSetTableAdapters.mes_liensTableAdapter
    Friend WithEvents fermer_passe As System.Windows.Forms.PictureBox
    Friend WithEvents anneeTextBox As System.Windows.Forms.ComboBox
    Friend WithEvents AnneeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AnneeTableAdapter As Zalsatec.Net.modelDataSetTableAdapters.anneeTableAdapter
    Friend WithEvents ma_couleur As System.Windows.Forms.Label

    Friend WithEvents chemin_image_login As System.Windows.Forms.Label
    Friend WithEvents valeur_code_admin As System.Windows.Forms.Label
    Friend WithEvents valeur_deverrou As System.Windows.Forms.Label
    Friend WithEvents ExamenBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ExamenTableAdapter As Zalsatec.Net.modelDataSetTableAdapters.examenTableAdapter
    Friend WithEvents Panel_passe As System.Windows.Forms.Panel
    Friend WithEvents mes_LinkLabel As System.Windows.Forms.LinkLabel
    Friend WithEvents x_mode As System.Windows.Forms.ComboBox
    Friend WithEvents reseau_Panel As System.Windows.Forms.Panel
    Friend WithEvents serveur_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents bnt_valider As System.Windows.Forms.PictureBox
    Friend WithEvents bnt_reinitialiser As System.Windows.Forms.PictureBox
    Friend WithEvents serveurLabel As System.Windows.Forms.Label
    Friend WithEvents Label_nb_licence As System.Windows.Forms.Label
    Friend WithEvents SerieBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SerieTableAdapter As Zalsatec.Net.modelDataSetTableAdapters.serieTableAdapter
    Friend WithEvents x_date As System.Windows.Forms.Label
    Friend WithEvents etat_login As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents decideur_BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents x_id_decideur As System.Windows.Forms.Label
    Friend WithEvents x_nom_decideur As System.Windows.Forms.Label
    Friend WithEvents LicenceDataSet As licenceDataSet
    Friend WithEvents DatelicenceBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Date_licenceTableAdapter As Zalsatec.Net.licenceDataSetTableAdapters.date_licenceTableAdapter
    Friend WithEvents _chemin As System.Windows.Forms.Label
    Friend WithEvents CheminBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CheminTableAdapter As Zalsatec.Net.licenceDataSetTableAdapters.cheminTableAdapter
    Friend WithEvents Copyright As System.Windows.Forms.Label
    Friend WithEvents Version As System.Windows.Forms.Label

End Class
