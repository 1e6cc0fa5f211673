<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class F_log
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
        Dim Label_du As System.Windows.Forms.Label
        Dim Label_au As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(F_log))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.ModelDataSet = New Zalsatec.Net.modelDataSet()
        Me.Log_utilisateurBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Log_utilisateurTableAdapter = New Zalsatec.Net.modelDataSetTableAdapters.log_utilisateurTableAdapter()
        Me.Log_utilisateurBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.bnt_supprimer = New System.Windows.Forms.ToolStripButton()
        Me.bnt_periode = New System.Windows.Forms.ToolStripButton()
        Me.bnt_charger = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.Log_utilisateurDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.date_action = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.date_du = New System.Windows.Forms.DateTimePicker()
        Me.date_au = New System.Windows.Forms.DateTimePicker()
        Me.Panel_periode = New System.Windows.Forms.Panel()
        Me.login_TextBox = New System.Windows.Forms.TextBox()
        Label_du = New System.Windows.Forms.Label()
        Label_au = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        CType(Me.ModelDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Log_utilisateurBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Log_utilisateurBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Log_utilisateurBindingNavigator.SuspendLayout()
        CType(Me.Log_utilisateurDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_periode.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label_du
        '
        Label_du.AutoSize = True
        Label_du.Location = New System.Drawing.Point(19, 9)
        Label_du.Name = "Label_du"
        Label_du.Size = New System.Drawing.Size(26, 13)
        Label_du.TabIndex = 10
        Label_du.Text = "DU:"
        '
        'Label_au
        '
        Label_au.AutoSize = True
        Label_au.Location = New System.Drawing.Point(20, 34)
        Label_au.Name = "Label_au"
        Label_au.Size = New System.Drawing.Size(25, 13)
        Label_au.TabIndex = 11
        Label_au.Text = "AU:"
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Location = New System.Drawing.Point(2, 58)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(43, 13)
        Label2.TabIndex = 12
        Label2.Text = "LOGIN:"
        '
        'ModelDataSet
        '
        Me.ModelDataSet.DataSetName = "modelDataSet"
        Me.ModelDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Log_utilisateurBindingSource
        '
        Me.Log_utilisateurBindingSource.DataMember = "log_utilisateur"
        Me.Log_utilisateurBindingSource.DataSource = Me.ModelDataSet
        '
        'Log_utilisateurTableAdapter
        '
        Me.Log_utilisateurTableAdapter.ClearBeforeFill = True
        '
        'Log_utilisateurBindingNavigator
        '
        Me.Log_utilisateurBindingNavigator.AddNewItem = Nothing
        Me.Log_utilisateurBindingNavigator.BindingSource = Me.Log_utilisateurBindingSource
        Me.Log_utilisateurBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.Log_utilisateurBindingNavigator.DeleteItem = Nothing
        Me.Log_utilisateurBindingNavigator.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Log_utilisateurBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.bnt_supprimer, Me.bnt_periode, Me.bnt_charger, Me.ToolStripLabel1})
        Me.Log_utilisateurBindingNavigator.Location = New System.Drawing.Point(0, 561)
        Me.Log_utilisateurBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.Log_utilisateurBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.Log_utilisateurBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.Log_utilisateurBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.Log_utilisateurBindingNavigator.Name = "Log_utilisateurBindingNavigator"
        Me.Log_utilisateurBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.Log_utilisateurBindingNavigator.Size = New System.Drawing.Size(809, 25)
        Me.Log_utilisateurBindingNavigator.TabIndex = 0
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
        'bnt_supprimer
        '
        Me.bnt_supprimer.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.bnt_supprimer.Image = My.Resources.Resources.Trash_Del
        Me.bnt_supprimer.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.bnt_supprimer.Name = "bnt_supprimer"
        Me.bnt_supprimer.Size = New System.Drawing.Size(23, 22)
        Me.bnt_supprimer.Text = "Supprimer"
        '
        'bnt_periode
        '
        Me.bnt_periode.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.bnt_periode.Image = My.Resources.Resources.Time
        Me.bnt_periode.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.bnt_periode.Name = "bnt_periode"
        Me.bnt_periode.Size = New System.Drawing.Size(23, 22)
        Me.bnt_periode.Text = "Période"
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
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(31, 22)
        Me.ToolStripLabel1.Text = "Prêt"
        Me.ToolStripLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Log_utilisateurDataGridView
        '
        Me.Log_utilisateurDataGridView.AllowUserToAddRows = False
        Me.Log_utilisateurDataGridView.AllowUserToDeleteRows = False
        Me.Log_utilisateurDataGridView.AutoGenerateColumns = False
        Me.Log_utilisateurDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.Log_utilisateurDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Log_utilisateurDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.Log_utilisateurDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Log_utilisateurDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.date_action, Me.DataGridViewTextBoxColumn6})
        Me.Log_utilisateurDataGridView.DataSource = Me.Log_utilisateurBindingSource
        Me.Log_utilisateurDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.Log_utilisateurDataGridView.Name = "Log_utilisateurDataGridView"
        Me.Log_utilisateurDataGridView.ReadOnly = True
        Me.Log_utilisateurDataGridView.RowHeadersVisible = False
        Me.Log_utilisateurDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Log_utilisateurDataGridView.Size = New System.Drawing.Size(807, 549)
        Me.Log_utilisateurDataGridView.TabIndex = 1
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "interface"
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.DataGridViewTextBoxColumn2.DefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridViewTextBoxColumn2.HeaderText = "Interface"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 150
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "action"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Action"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Width = 345
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "utilisateur"
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DataGridViewTextBoxColumn4.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridViewTextBoxColumn4.HeaderText = "Utilisateur"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Width = 80
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "date_action"
        DataGridViewCellStyle3.Format = "d"
        DataGridViewCellStyle3.NullValue = Nothing
        Me.DataGridViewTextBoxColumn5.DefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridViewTextBoxColumn5.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Width = 75
        '
        'date_action
        '
        Me.date_action.DataPropertyName = "date_action"
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle4.Format = "T"
        DataGridViewCellStyle4.NullValue = Nothing
        Me.date_action.DefaultCellStyle = DataGridViewCellStyle4
        Me.date_action.HeaderText = "Heure"
        Me.date_action.Name = "date_action"
        Me.date_action.ReadOnly = True
        Me.date_action.Width = 60
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "examen"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DataGridViewTextBoxColumn6.DefaultCellStyle = DataGridViewCellStyle5
        Me.DataGridViewTextBoxColumn6.HeaderText = "Examen"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.Width = 80
        '
        'date_du
        '
        Me.date_du.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.date_du.Location = New System.Drawing.Point(53, 5)
        Me.date_du.Name = "date_du"
        Me.date_du.Size = New System.Drawing.Size(96, 20)
        Me.date_du.TabIndex = 0
        Me.date_du.Value = New Date(2014, 9, 13, 0, 0, 0, 0)
        '
        'date_au
        '
        Me.date_au.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.date_au.Location = New System.Drawing.Point(53, 31)
        Me.date_au.Name = "date_au"
        Me.date_au.Size = New System.Drawing.Size(96, 20)
        Me.date_au.TabIndex = 1
        Me.date_au.Value = New Date(2014, 9, 13, 0, 0, 0, 0)
        '
        'Panel_periode
        '
        Me.Panel_periode.Controls.Add(Me.login_TextBox)
        Me.Panel_periode.Controls.Add(Label2)
        Me.Panel_periode.Controls.Add(Label_au)
        Me.Panel_periode.Controls.Add(Label_du)
        Me.Panel_periode.Controls.Add(Me.date_au)
        Me.Panel_periode.Controls.Add(Me.date_du)
        Me.Panel_periode.Location = New System.Drawing.Point(0, 483)
        Me.Panel_periode.Name = "Panel_periode"
        Me.Panel_periode.Size = New System.Drawing.Size(807, 75)
        Me.Panel_periode.TabIndex = 2
        Me.Panel_periode.Visible = False
        '
        'login_TextBox
        '
        Me.login_TextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.login_TextBox.Location = New System.Drawing.Point(53, 58)
        Me.login_TextBox.Name = "login_TextBox"
        Me.login_TextBox.Size = New System.Drawing.Size(182, 13)
        Me.login_TextBox.TabIndex = 13
        '
        'F_log
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(809, 586)
        Me.Controls.Add(Me.Panel_periode)
        Me.Controls.Add(Me.Log_utilisateurDataGridView)
        Me.Controls.Add(Me.Log_utilisateurBindingNavigator)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "F_log"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "SUIVIS"
        CType(Me.ModelDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Log_utilisateurBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Log_utilisateurBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Log_utilisateurBindingNavigator.ResumeLayout(False)
        Me.Log_utilisateurBindingNavigator.PerformLayout()
        CType(Me.Log_utilisateurDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_periode.ResumeLayout(False)
        Me.Panel_periode.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents ModelDataSet As modelDataSet
    Friend WithEvents Log_utilisateurBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Log_utilisateurTableAdapter As Zalsatec.Net.modelDataSetTableAdapters.log_utilisateurTableAdapter
    Friend WithEvents Log_utilisateurBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Log_utilisateurDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents bnt_charger As System.Windows.Forms.ToolStripButton
    Friend WithEvents date_du As System.Windows.Forms.DateTimePicker
    Friend WithEvents date_au As System.Windows.Forms.DateTimePicker
    Friend WithEvents Panel_periode As System.Windows.Forms.Panel
    Friend WithEvents login_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents bnt_periode As System.Windows.Forms.ToolStripButton
    Friend WithEvents bnt_supprimer As System.Windows.Forms.ToolStripButton
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents date_action As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
