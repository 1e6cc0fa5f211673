<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class F_Explorer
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.ModelDataSet = New Zalsatec.Net.modelDataSet()
        Me.CentreTableAdapter = New Zalsatec.Net.modelDataSetTableAdapters.centreTableAdapter()
        Me.arbre_centres = New System.Windows.Forms.TreeView()
        CType(Me.ModelDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ModelDataSet
        '
        Me.ModelDataSet.DataSetName = "modelDataSet"
        Me.ModelDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CentreTableAdapter
        '
        Me.CentreTableAdapter.ClearBeforeFill = True
        '
        'arbre_centres
        '
        Me.arbre_centres.Dock = System.Windows.Forms.DockStyle.Fill
        Me.arbre_centres.HideSelection = False
        Me.arbre_centres.Location = New System.Drawing.Point(0, 0)
        Me.arbre_centres.Name = "arbre_centres"
        Me.arbre_centres.Size = New System.Drawing.Size(384, 461)
        Me.arbre_centres.TabIndex = 0
        '
        'F_Explorer
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(384, 461)
        Me.Controls.Add(Me.arbre_centres)
        Me.Name = "F_Explorer"
        Me.Text = "Explorateur des centres"
        CType(Me.ModelDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents ModelDataSet As Zalsatec.Net.modelDataSet
    Friend WithEvents CentreTableAdapter As Zalsatec.Net.modelDataSetTableAdapters.centreTableAdapter
    Friend WithEvents arbre_centres As System.Windows.Forms.TreeView
End Class
