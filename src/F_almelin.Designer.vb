<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class F_almelin
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ApplicationTitle = New System.Windows.Forms.Label()
        Me.Version = New System.Windows.Forms.Label()
        Me.Copyright = New System.Windows.Forms.Label()
        Me.info_titre_Label = New System.Windows.Forms.Label()
        Me.SerieBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ModelDataSet = New Zalsatec.Net.modelDataSet()
        Me.nb_key = New System.Windows.Forms.Label()
        Me.LogoPictureBox = New System.Windows.Forms.PictureBox()
        Me.OleDbCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbConnection1 = New System.Data.OleDb.OleDbConnection()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.ServeurTextBox = New System.Windows.Forms.TextBox()
        Me.CheminBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CheminTableAdapter = New Zalsatec.Net.modelDataSetTableAdapters.cheminTableAdapter()
        CType(Me.SerieBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ModelDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LogoPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheminBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ApplicationTitle
        '
        Me.ApplicationTitle.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ApplicationTitle.BackColor = System.Drawing.Color.Transparent
        Me.ApplicationTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ApplicationTitle.ForeColor = System.Drawing.Color.Blue
        Me.ApplicationTitle.Location = New System.Drawing.Point(220, 161)
        Me.ApplicationTitle.Name = "ApplicationTitle"
        Me.ApplicationTitle.Size = New System.Drawing.Size(196, 33)
        Me.ApplicationTitle.TabIndex = 3
        Me.ApplicationTitle.Text = "ApplicationTitle"
        Me.ApplicationTitle.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Version
        '
        Me.Version.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Version.BackColor = System.Drawing.Color.White
        Me.Version.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Version.ForeColor = System.Drawing.Color.Blue
        Me.Version.Location = New System.Drawing.Point(220, 194)
        Me.Version.Name = "Version"
        Me.Version.Size = New System.Drawing.Size(196, 20)
        Me.Version.TabIndex = 4
        Me.Version.Text = "Version {0}.{1:00}"
        '
        'Copyright
        '
        Me.Copyright.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Copyright.BackColor = System.Drawing.Color.White
        Me.Copyright.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Copyright.ForeColor = System.Drawing.Color.Blue
        Me.Copyright.Location = New System.Drawing.Point(220, 214)
        Me.Copyright.Name = "Copyright"
        Me.Copyright.Size = New System.Drawing.Size(196, 19)
        Me.Copyright.TabIndex = 5
        Me.Copyright.Text = "Copyright"
        '
        'info_titre_Label
        '
        Me.info_titre_Label.BackColor = System.Drawing.Color.Blue
        Me.info_titre_Label.ForeColor = System.Drawing.Color.White
        Me.info_titre_Label.Location = New System.Drawing.Point(213, 0)
        Me.info_titre_Label.Name = "info_titre_Label"
        Me.info_titre_Label.Size = New System.Drawing.Size(203, 16)
        Me.info_titre_Label.TabIndex = 10
        Me.info_titre_Label.Text = "Logiciel du systéme d'information Synemex"
        '
        'SerieBindingSource
        '
        Me.SerieBindingSource.DataMember = "serie"
        Me.SerieBindingSource.DataSource = Me.ModelDataSet
        '
        'ModelDataSet
        '
        Me.ModelDataSet.DataSetName = "modelDataSet"
        Me.ModelDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'nb_key
        '
        Me.nb_key.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SerieBindingSource, "nb_key", True))
        Me.nb_key.Location = New System.Drawing.Point(199, 135)
        Me.nb_key.Name = "nb_key"
        Me.nb_key.Size = New System.Drawing.Size(0, 13)
        Me.nb_key.TabIndex = 12
        Me.nb_key.Text = "nb_key"
        '
        'LogoPictureBox
        '
        Me.LogoPictureBox.Image = Global.Zalsatec.Net.My.Resources.Resources.logo_education
        Me.LogoPictureBox.Location = New System.Drawing.Point(7, 58)
        Me.LogoPictureBox.Name = "LogoPictureBox"
        Me.LogoPictureBox.Size = New System.Drawing.Size(206, 138)
        Me.LogoPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.LogoPictureBox.TabIndex = 29
        Me.LogoPictureBox.TabStop = False
        '
        'OleDbCommand1
        '
        Me.OleDbCommand1.Connection = Me.OleDbConnection1
        Me.OleDbCommand1.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("Parameter1", System.Data.OleDb.OleDbType.VarWChar, 1, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "n_key", System.Data.DataRowVersion.Current, "1")})
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = Global.Zalsatec.Net.My.Resources.Resources.logo2008
        Me.PictureBox1.Location = New System.Drawing.Point(327, 21)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(89, 84)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 31
        Me.PictureBox1.TabStop = False
        '
        'ServeurTextBox
        '
        Me.ServeurTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CheminBindingSource, "serveur", True))
        Me.ServeurTextBox.Enabled = False
        Me.ServeurTextBox.Location = New System.Drawing.Point(39, 96)
        Me.ServeurTextBox.Name = "ServeurTextBox"
        Me.ServeurTextBox.Size = New System.Drawing.Size(0, 20)
        Me.ServeurTextBox.TabIndex = 32
        Me.ServeurTextBox.TabStop = False
        '
        'CheminBindingSource
        '
        Me.CheminBindingSource.DataMember = "chemin"
        Me.CheminBindingSource.DataSource = Me.ModelDataSet
        '
        'CheminTableAdapter
        '
        Me.CheminTableAdapter.ClearBeforeFill = True
        '
        'F_almelin
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(417, 265)
        Me.ControlBox = False
        Me.Controls.Add(Me.LogoPictureBox)
        Me.Controls.Add(Me.Copyright)
        Me.Controls.Add(Me.Version)
        Me.Controls.Add(Me.ServeurTextBox)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.ApplicationTitle)
        Me.Controls.Add(Me.info_titre_Label)
        Me.Controls.Add(Me.nb_key)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "F_almelin"
        Me.Opacity = 0.7R
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        CType(Me.SerieBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ModelDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LogoPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheminBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ApplicationTitle As System.Windows.Forms.Label
    Friend WithEvents Version As System.Windows.Forms.Label
    Friend WithEvents Copyright As System.Windows.Forms.Label
    Friend WithEvents info_titre_Label As System.Windows.Forms.Label
    Friend WithEvents ModelDataSet As Zalsatec.Net.modelDataSet
    Friend WithEvents SerieBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents nb_key As System.Windows.Forms.Label
    Friend WithEvents LogoPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents OleDbCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbConnection1 As System.Data.OleDb.OleDbConnection
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents CheminBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CheminTableAdapter As Zalsatec.Net.modelDataSetTableAdapters.cheminTableAdapter
    Friend WithEvents ServeurTextBox As TextBox
End Class
