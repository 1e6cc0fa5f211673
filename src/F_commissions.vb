' Declares the designer-maintained half of a Windows Forms form: grid columns, three binding
' sources and a table adapter for the log_utilisateur table, all held as WithEvents fields so that
' Handles clauses in the class can attach to their events.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class F_commissions
    Inherits System.Windows.Forms.Form

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' With Friend WithEvents, other code in the assembly can reach each column, and Handles
    ''' clauses bind to its events; assigning a new object to the field moves those handlers to it.
    ''' </summary>
    Friend WithEvents place As DataGridViewTextBoxColumn
    Friend WithEvents matiere As DataGridViewTextBoxColumn
    Friend WithEvents date_convocation As DataGridViewTextBoxColumn
    Friend WithEvents poste As DataGridViewTextBoxColumn
    ''' <summary>
    ''' An image column shows a picture in each row rather than text.
    ''' </summary>
    Friend WithEvents Column1 As DataGridViewImageColumn
    Friend WithEvents PrenomDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents NomDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents nele As DataGridViewTextBoxColumn
    Friend WithEvents a As DataGridViewTextBoxColumn
    Friend WithEvents sexe As DataGridViewTextBoxColumn
    Friend WithEvents MatriculeDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents ServiceDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents PosteDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents corps As DataGridViewTextBoxColumn
    Friend WithEvents grade As DataGridViewTextBoxColumn
    Friend WithEvents FonctionDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents diplome As DataGridViewTextBoxColumn
    Friend WithEvents contact As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn15 As DataGridViewTextBoxColumn
    Friend WithEvents localite As DataGridViewTextBoxColumn
    ''' <summary>
    ''' A BindingSource sits between a data source and bound controls and tracks the current row.
    ''' </summary>
    Friend WithEvents LogutilisateurBindingSource As BindingSource
    ''' <summary>
    ''' The typed table adapter moves rows between the log_utilisateur table and the typed dataset.
    ''' </summary>
    Friend WithEvents Log_utilisateurTableAdapter As modelDataSetTableAdapters.log_utilisateurTableAdapter
    Friend WithEvents liste_JuryBindingSource As BindingSource
    Friend WithEvents juryBindingSource As BindingSource

    ''' <summary>
    ''' Dim at class level declares Private fields, and both strings are Nothing until code assigns
    ''' them.
    ''' </summary>
    Dim type_recherche, ma_date As String

End Class
