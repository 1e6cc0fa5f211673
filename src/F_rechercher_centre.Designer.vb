<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class F_rechercher_centre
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(F_rechercher_centre))
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.CentreBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.CentreBindingSource = New System.Windows.Forms.BindingSource(Me.components)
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
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.bnt_charger = New System.Windows.Forms.ToolStripButton()
        Me.CentreDataGridView = New System.Windows.Forms.DataGridView()
        Me.TextBox_rechercher = New System.Windows.Forms.TextBox()
        Me.trouver_Label = New System.Windows.Forms.Label()
        Me.N_centre_TextBox = New System.Windows.Forms.TextBox()
        Me.ia_TextBox = New System.Windows.Forms.TextBox()
        Me.iden_TextBox = New System.Windows.Forms.TextBox()
        Me.rechercher_ContextMenuStrip = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.CopierToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.CentreTableAdapter = New Zalsatec.Net.modelDataSetTableAdapters.centreTableAdapter()
        Me.LogutilisateurBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Log_utilisateurTableAdapter = New Zalsatec.Net.modelDataSetTableAdapters.log_utilisateurTableAdapter()
        Me.n_centre = New System.Windows.Forms.Label()
        Me._centre = New System.Windows.Forms.Label()
        Me.bnt_afficher = New System.Windows.Forms.DataGridViewImageColumn()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.CentreBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CentreBindingNavigator.SuspendLayout()
        CType(Me.CentreBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ModelDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CentreDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.rechercher_ContextMenuStrip.SuspendLayout()
        CType(Me.LogutilisateurBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'CentreBindingNavigator
        '
        Me.CentreBindingNavigator.AddNewItem = Nothing
        Me.CentreBindingNavigator.BindingSource = Me.CentreBindingSource
        Me.CentreBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.CentreBindingNavigator.DeleteItem = Nothing
        Me.CentreBindingNavigator.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.CentreBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.ToolStripLabel1, Me.bnt_charger})
        Me.CentreBindingNavigator.Location = New System.Drawing.Point(0, 561)
        Me.CentreBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.CentreBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.CentreBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.CentreBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.CentreBindingNavigator.Name = "CentreBindingNavigator"
        Me.CentreBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.CentreBindingNavigator.Size = New System.Drawing.Size(603, 25)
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
        Me.bnt_charger.Image = Global.Zalsatec.Net.My.Resources.Resources.transfert
        Me.bnt_charger.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.bnt_charger.Name = "bnt_charger"
        Me.bnt_charger.Size = New System.Drawing.Size(71, 22)
        Me.bnt_charger.Text = "Charger"
        '
        'CentreDataGridView
        '
        Me.CentreDataGridView.AllowUserToAddRows = False
        Me.CentreDataGridView.AllowUserToDeleteRows = False
        Me.CentreDataGridView.AutoGenerateColumns = False
        Me.CentreDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.CentreDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.CentreDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.CentreDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.bnt_afficher, Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn5})
        Me.CentreDataGridView.DataSource = Me.CentreBindingSource
        Me.CentreDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.CentreDataGridView.Name = "CentreDataGridView"
        Me.CentreDataGridView.Size = New System.Drawing.Size(599, 527)
        Me.CentreDataGridView.TabIndex = 2
        Me.CentreDataGridView.TabStop = False
        '
        'TextBox_rechercher
        '
        Me.TextBox_rechercher.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox_rechercher.Location = New System.Drawing.Point(132, 541)
        Me.TextBox_rechercher.Name = "TextBox_rechercher"
        Me.TextBox_rechercher.Size = New System.Drawing.Size(470, 13)
        Me.TextBox_rechercher.TabIndex = 0
        '
        'trouver_Label
        '
        Me.trouver_Label.AutoSize = True
        Me.trouver_Label.ForeColor = System.Drawing.Color.Blue
        Me.trouver_Label.Location = New System.Drawing.Point(2, 541)
        Me.trouver_Label.Name = "trouver_Label"
        Me.trouver_Label.Size = New System.Drawing.Size(129, 13)
        Me.trouver_Label.TabIndex = 1
        Me.trouver_Label.Text = "TROUVER UN CENTRE:"
        '
        'N_centre_TextBox
        '
        Me.N_centre_TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CentreBindingSource, "N_centre", True))
        Me.N_centre_TextBox.Enabled = False
        Me.N_centre_TextBox.Location = New System.Drawing.Point(393, 406)
        Me.N_centre_TextBox.Name = "N_centre_TextBox"
        Me.N_centre_TextBox.Size = New System.Drawing.Size(0, 20)
        Me.N_centre_TextBox.TabIndex = 3
        Me.N_centre_TextBox.TabStop = False
        '
        'ia_TextBox
        '
        Me.ia_TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CentreBindingSource, "c1", True))
        Me.ia_TextBox.Enabled = False
        Me.ia_TextBox.Location = New System.Drawing.Point(343, 395)
        Me.ia_TextBox.Name = "ia_TextBox"
        Me.ia_TextBox.Size = New System.Drawing.Size(0, 20)
        Me.ia_TextBox.TabIndex = 4
        Me.ia_TextBox.TabStop = False
        '
        'iden_TextBox
        '
        Me.iden_TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CentreBindingSource, "c2", True))
        Me.iden_TextBox.Enabled = False
        Me.iden_TextBox.Location = New System.Drawing.Point(343, 421)
        Me.iden_TextBox.Name = "iden_TextBox"
        Me.iden_TextBox.Size = New System.Drawing.Size(0, 20)
        Me.iden_TextBox.TabIndex = 5
        Me.iden_TextBox.TabStop = False
        '
        'rechercher_ContextMenuStrip
        '
        Me.rechercher_ContextMenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CopierToolStripMenuItem})
        Me.rechercher_ContextMenuStrip.Name = "rechercher_ContextMenuStrip"
        Me.rechercher_ContextMenuStrip.Size = New System.Drawing.Size(116, 26)
        '
        'CopierToolStripMenuItem
        '
        Me.CopierToolStripMenuItem.Image = Global.Zalsatec.Net.My.Resources.Resources.fichier
        Me.CopierToolStripMenuItem.Name = "CopierToolStripMenuItem"
        Me.CopierToolStripMenuItem.Size = New System.Drawing.Size(115, 22)
        Me.CopierToolStripMenuItem.Text = "Copier"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Blue
        Me.Label1.Location = New System.Drawing.Point(135, 544)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(456, 11)
        Me.Label1.TabIndex = 6
        '
        'CentreTableAdapter
        '
        Me.CentreTableAdapter.ClearBeforeFill = True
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
        'n_centre
        '
        Me.n_centre.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CentreBindingSource, "N_centre", True))
        Me.n_centre.Location = New System.Drawing.Point(282, 137)
        Me.n_centre.Name = "n_centre"
        Me.n_centre.Size = New System.Drawing.Size(0, 13)
        Me.n_centre.TabIndex = 7
        Me.n_centre.Text = "n_centre"
        '
        '_centre
        '
        Me._centre.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CentreBindingSource, "c4", True))
        Me._centre.Location = New System.Drawing.Point(282, 287)
        Me._centre.Name = "_centre"
        Me._centre.Size = New System.Drawing.Size(0, 13)
        Me._centre.TabIndex = 8
        Me._centre.Text = "centre"
        '
        'bnt_afficher
        '
        Me.bnt_afficher.HeaderText = "..."
        Me.bnt_afficher.Image = Global.Zalsatec.Net.My.Resources.Resources.suivant
        Me.bnt_afficher.Name = "bnt_afficher"
        Me.bnt_afficher.ToolTipText = "Afficher les candidats"
        Me.bnt_afficher.Width = 20
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "N_centre"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.AliceBlue
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.DataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle5
        Me.DataGridViewTextBoxColumn1.HeaderText = "N°centre"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.Width = 70
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "c1"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Ia"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "c2"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Ief"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "c4"
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.PaleTurquoise
        Me.DataGridViewTextBoxColumn5.DefaultCellStyle = DataGridViewCellStyle6
        Me.DataGridViewTextBoxColumn5.HeaderText = "Centre"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.Width = 250
        '
        'F_rechercher_centre
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(603, 586)
        Me.ContextMenuStrip = Me.rechercher_ContextMenuStrip
        Me.Controls.Add(Me._centre)
        Me.Controls.Add(Me.n_centre)
        Me.Controls.Add(Me.TextBox_rechercher)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.iden_TextBox)
        Me.Controls.Add(Me.ia_TextBox)
        Me.Controls.Add(Me.N_centre_TextBox)
        Me.Controls.Add(Me.CentreDataGridView)
        Me.Controls.Add(Me.trouver_Label)
        Me.Controls.Add(Me.CentreBindingNavigator)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "F_rechercher_centre"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "RECHERCHER UN CENTRE"
        Me.TopMost = True
        CType(Me.CentreBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CentreBindingNavigator.ResumeLayout(False)
        Me.CentreBindingNavigator.PerformLayout()
        CType(Me.CentreBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ModelDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CentreDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.rechercher_ContextMenuStrip.ResumeLayout(False)
        CType(Me.LogutilisateurBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents ModelDataSet As Zalsatec.Net.modelDataSet
    Friend WithEvents CentreBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CentreTableAdapter As Zalsatec.Net.modelDataSetTableAdapters.centreTableAdapter
    Friend WithEvents CentreBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CentreDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents TextBox_rechercher As System.Windows.Forms.TextBox
    Friend WithEvents trouver_Label As System.Windows.Forms.Label
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents N_centre_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents ia_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents iden_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents bnt_charger As System.Windows.Forms.ToolStripButton
    Friend WithEvents rechercher_ContextMenuStrip As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents CopierToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LogutilisateurBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Log_utilisateurTableAdapter As Zalsatec.Net.modelDataSetTableAdapters.log_utilisateurTableAdapter
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents n_centre As System.Windows.Forms.Label
    Friend WithEvents _centre As System.Windows.Forms.Label
    Friend WithEvents bnt_afficher As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
