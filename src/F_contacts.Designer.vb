<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class F_contacts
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
        Me.ModelDataSet = New Zalsatec.Net.modelDataSet()
        Me.ListeenseignantsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Liste_enseignantsTableAdapter = New Zalsatec.Net.modelDataSetTableAdapters.liste_enseignantsTableAdapter()
        Me.barre_contacts = New System.Windows.Forms.ToolStrip()
        Me.bnt_enregistrer = New System.Windows.Forms.ToolStripButton()
        Me.etat_contacts = New System.Windows.Forms.ToolStripLabel()
        Me.contacts_DataGridView = New System.Windows.Forms.DataGridView()
        Me.PrenomDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NomDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FonctionDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ServiceDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LocaliteDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ContactDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.ModelDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ListeenseignantsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.barre_contacts.SuspendLayout()
        CType(Me.contacts_DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ModelDataSet
        '
        Me.ModelDataSet.DataSetName = "modelDataSet"
        Me.ModelDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ListeenseignantsBindingSource
        '
        Me.ListeenseignantsBindingSource.DataMember = "liste_enseignants"
        Me.ListeenseignantsBindingSource.DataSource = Me.ModelDataSet
        '
        'Liste_enseignantsTableAdapter
        '
        Me.Liste_enseignantsTableAdapter.ClearBeforeFill = True
        '
        'barre_contacts
        '
        Me.barre_contacts.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.bnt_enregistrer, Me.etat_contacts})
        Me.barre_contacts.Location = New System.Drawing.Point(0, 0)
        Me.barre_contacts.Name = "barre_contacts"
        Me.barre_contacts.Size = New System.Drawing.Size(760, 25)
        Me.barre_contacts.TabIndex = 0
        '
        'bnt_enregistrer
        '
        Me.bnt_enregistrer.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.bnt_enregistrer.Name = "bnt_enregistrer"
        Me.bnt_enregistrer.Size = New System.Drawing.Size(73, 22)
        Me.bnt_enregistrer.Text = "Enregistrer"
        '
        'etat_contacts
        '
        Me.etat_contacts.Name = "etat_contacts"
        Me.etat_contacts.Size = New System.Drawing.Size(0, 22)
        '
        'contacts_DataGridView
        '
        Me.contacts_DataGridView.AllowUserToAddRows = False
        Me.contacts_DataGridView.AutoGenerateColumns = False
        Me.contacts_DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.PrenomDataGridViewTextBoxColumn, Me.NomDataGridViewTextBoxColumn, Me.FonctionDataGridViewTextBoxColumn, Me.ServiceDataGridViewTextBoxColumn, Me.LocaliteDataGridViewTextBoxColumn, Me.ContactDataGridViewTextBoxColumn})
        Me.contacts_DataGridView.DataSource = Me.ListeenseignantsBindingSource
        Me.contacts_DataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.contacts_DataGridView.Location = New System.Drawing.Point(0, 25)
        Me.contacts_DataGridView.Name = "contacts_DataGridView"
        Me.contacts_DataGridView.Size = New System.Drawing.Size(760, 425)
        Me.contacts_DataGridView.TabIndex = 1
        '
        'PrenomDataGridViewTextBoxColumn
        '
        Me.PrenomDataGridViewTextBoxColumn.DataPropertyName = "prenom"
        Me.PrenomDataGridViewTextBoxColumn.HeaderText = "Prénom"
        Me.PrenomDataGridViewTextBoxColumn.Name = "PrenomDataGridViewTextBoxColumn"
        Me.PrenomDataGridViewTextBoxColumn.ReadOnly = True
        '
        'NomDataGridViewTextBoxColumn
        '
        Me.NomDataGridViewTextBoxColumn.DataPropertyName = "nom"
        Me.NomDataGridViewTextBoxColumn.HeaderText = "Nom"
        Me.NomDataGridViewTextBoxColumn.Name = "NomDataGridViewTextBoxColumn"
        Me.NomDataGridViewTextBoxColumn.ReadOnly = True
        '
        'FonctionDataGridViewTextBoxColumn
        '
        Me.FonctionDataGridViewTextBoxColumn.DataPropertyName = "fonction"
        Me.FonctionDataGridViewTextBoxColumn.HeaderText = "Fonction"
        Me.FonctionDataGridViewTextBoxColumn.Name = "FonctionDataGridViewTextBoxColumn"
        Me.FonctionDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ServiceDataGridViewTextBoxColumn
        '
        Me.ServiceDataGridViewTextBoxColumn.DataPropertyName = "service"
        Me.ServiceDataGridViewTextBoxColumn.HeaderText = "Service"
        Me.ServiceDataGridViewTextBoxColumn.Name = "ServiceDataGridViewTextBoxColumn"
        Me.ServiceDataGridViewTextBoxColumn.ReadOnly = True
        '
        'LocaliteDataGridViewTextBoxColumn
        '
        Me.LocaliteDataGridViewTextBoxColumn.DataPropertyName = "localite"
        Me.LocaliteDataGridViewTextBoxColumn.HeaderText = "Localité"
        Me.LocaliteDataGridViewTextBoxColumn.Name = "LocaliteDataGridViewTextBoxColumn"
        Me.LocaliteDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ContactDataGridViewTextBoxColumn
        '
        Me.ContactDataGridViewTextBoxColumn.DataPropertyName = "contact"
        Me.ContactDataGridViewTextBoxColumn.HeaderText = "Contact"
        Me.ContactDataGridViewTextBoxColumn.Name = "ContactDataGridViewTextBoxColumn"
        Me.ContactDataGridViewTextBoxColumn.Width = 200
        '
        'F_contacts
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(760, 450)
        Me.Controls.Add(Me.contacts_DataGridView)
        Me.Controls.Add(Me.barre_contacts)
        Me.Name = "F_contacts"
        Me.Text = "Contacts"
        CType(Me.ModelDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ListeenseignantsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.barre_contacts.ResumeLayout(False)
        Me.barre_contacts.PerformLayout()
        CType(Me.contacts_DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ModelDataSet As Zalsatec.Net.modelDataSet
    Friend WithEvents ListeenseignantsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Liste_enseignantsTableAdapter As Zalsatec.Net.modelDataSetTableAdapters.liste_enseignantsTableAdapter
    Friend WithEvents barre_contacts As System.Windows.Forms.ToolStrip
    Friend WithEvents bnt_enregistrer As System.Windows.Forms.ToolStripButton
    Friend WithEvents etat_contacts As System.Windows.Forms.ToolStripLabel
    Friend WithEvents contacts_DataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents PrenomDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NomDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FonctionDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ServiceDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LocaliteDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ContactDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
