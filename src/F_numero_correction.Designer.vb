<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class F_numero_correction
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(F_numero_correction))
        Me.ModelDataSet = New Zalsatec.Net.modelDataSet()
        Me.CandidatTableAdapter = New Zalsatec.Net.modelDataSetTableAdapters.candidatTableAdapter()
        Me.CandidatBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CandidatBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.bnt_creer = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.CandidatDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Panel_code = New System.Windows.Forms.Panel()
        Me.mon_code = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.fermer_code = New System.Windows.Forms.PictureBox()
        CType(Me.ModelDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CandidatBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CandidatBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CandidatBindingNavigator.SuspendLayout()
        CType(Me.CandidatDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_code.SuspendLayout()
        CType(Me.fermer_code, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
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
        'CandidatBindingSource
        '
        Me.CandidatBindingSource.DataMember = "candidat"
        Me.CandidatBindingSource.DataSource = Me.ModelDataSet
        '
        'CandidatBindingNavigator
        '
        Me.CandidatBindingNavigator.AddNewItem = Nothing
        Me.CandidatBindingNavigator.BindingSource = Me.CandidatBindingSource
        Me.CandidatBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.CandidatBindingNavigator.DeleteItem = Nothing
        Me.CandidatBindingNavigator.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.CandidatBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorCountItem, Me.bnt_creer, Me.ToolStripButton3, Me.ToolStripLabel1})
        Me.CandidatBindingNavigator.Location = New System.Drawing.Point(0, 561)
        Me.CandidatBindingNavigator.Name = "CandidatBindingNavigator"
        Me.CandidatBindingNavigator.Size = New System.Drawing.Size(809, 25)
        Me.CandidatBindingNavigator.TabIndex = 3
        Me.CandidatBindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(42, 22)
        Me.BindingNavigatorCountItem.Text = "de {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Nombre total d'éléments"
        '
        'bnt_creer
        '
        Me.bnt_creer.Image = My.Resources.Resources.go
        Me.bnt_creer.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.bnt_creer.Name = "bnt_creer"
        Me.bnt_creer.Size = New System.Drawing.Size(102, 22)
        Me.bnt_creer.Text = "N°Correction"
        Me.bnt_creer.ToolTipText = "Créer les numéros de correction"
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
        'CandidatDataGridView
        '
        Me.CandidatDataGridView.AllowUserToAddRows = False
        Me.CandidatDataGridView.AllowUserToDeleteRows = False
        Me.CandidatDataGridView.AutoGenerateColumns = False
        Me.CandidatDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.CandidatDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.CandidatDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6})
        Me.CandidatDataGridView.DataSource = Me.CandidatBindingSource
        Me.CandidatDataGridView.Location = New System.Drawing.Point(-1, 0)
        Me.CandidatDataGridView.Name = "CandidatDataGridView"
        Me.CandidatDataGridView.ReadOnly = True
        Me.CandidatDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.CandidatDataGridView.Size = New System.Drawing.Size(810, 555)
        Me.CandidatDataGridView.TabIndex = 10
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "N_correction"
        Me.DataGridViewTextBoxColumn1.HeaderText = "N°Correction"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Width = 80
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "Eo"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Option"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "centre"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Centre"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Width = 60
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "N_inscrit"
        Me.DataGridViewTextBoxColumn4.HeaderText = "N°Table"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Width = 60
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "prenom"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Prénom(s)"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Width = 150
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "nom"
        Me.DataGridViewTextBoxColumn6.HeaderText = "Nom"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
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
        'F_numero_correction
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(809, 586)
        Me.Controls.Add(Me.Panel_code)
        Me.Controls.Add(Me.CandidatBindingNavigator)
        Me.Controls.Add(Me.CandidatDataGridView)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "F_numero_correction"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "NUMEROS DE CORRECTION"
        Me.TopMost = True
        CType(Me.ModelDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CandidatBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CandidatBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CandidatBindingNavigator.ResumeLayout(False)
        Me.CandidatBindingNavigator.PerformLayout()
        CType(Me.CandidatDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_code.ResumeLayout(False)
        Me.Panel_code.PerformLayout()
        CType(Me.fermer_code, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ModelDataSet As Zalsatec.Net.modelDataSet
    Friend WithEvents CandidatTableAdapter As Zalsatec.Net.modelDataSetTableAdapters.candidatTableAdapter
    Friend WithEvents CandidatBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CandidatBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents bnt_creer As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton3 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents CandidatDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Panel_code As System.Windows.Forms.Panel
    Friend WithEvents mon_code As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents fermer_code As System.Windows.Forms.PictureBox
End Class
