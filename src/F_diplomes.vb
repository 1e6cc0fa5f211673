<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class F_diplomes
    Inherits System.Windows.Forms.Form

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Declaring these controls and columns WithEvents lets methods in this partial class attach to
    ''' their events through Handles clauses rather than AddHandler calls.
    ''' </summary>
    Friend WithEvents annee As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewImageColumn1 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents DataGridViewImageColumn2 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents CachetBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ARABEToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents x_niveau As System.Windows.Forms.ComboBox
    Friend WithEvents imprimer As System.Windows.Forms.ToolStripButton
    Friend WithEvents n_ordre As System.Windows.Forms.Label
    Friend WithEvents bnt_jury As System.Windows.Forms.PictureBox
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents Eo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents prenom As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents nom As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ne As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn55 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn21 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' From here the column type is written without the System.Windows.Forms prefix, which resolves
    ''' only through an imported namespace; it is the same type as the fully qualified declarations
    ''' above.
    ''' </summary>
    Friend WithEvents DataGridViewTextBoxColumn14 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn54 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As DataGridViewTextBoxColumn
    Friend WithEvents matricule As DataGridViewTextBoxColumn
    Friend WithEvents diplome As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn37 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn53 As DataGridViewTextBoxColumn
    Friend WithEvents jury As DataGridViewTextBoxColumn
    ''' <summary>
    ''' A BindingSource sits between bound controls and a data source, so those controls follow its
    ''' current position, sort and filter; the adapter type belongs to the modelDataSetTableAdapters
    ''' namespace of the typed dataset.
    ''' </summary>
    Friend WithEvents JuryBindingSource As BindingSource
    Friend WithEvents JuryTableAdapter As modelDataSetTableAdapters.juryTableAdapter

    ''' <summary>
    ''' Dim at class level makes these Private instance fields that every method of the form can
    ''' read and change; the Integer fields start at 0 and the String fields start at Nothing until
    ''' code assigns them, so any read before assignment must handle Nothing.
    ''' </summary>
    Dim nb As Integer
    Dim indiv As Integer
    Dim niveau_imprime As Integer
    Dim x_num As Integer
    Dim ma_minute As String
    Dim mon_option As String
End Class
