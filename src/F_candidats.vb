' A Windows Forms window holding designer-managed grid columns and a menu item, plus private
' form-level fields that keep an identifier string, an identifier number and a set of untyped
' values between the form's event handlers.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class F_candidats
    Inherits System.Windows.Forms.Form

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets any Handles clause in this class attach to these controls, and assigning a
    ''' new object to one of these fields moves those handlers to the new object.
    ''' </summary>
    Friend WithEvents col_resultat As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As DataGridViewTextBoxColumn
    Friend WithEvents ErreursDeSaisieToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Column4 As DataGridViewImageColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn22 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn15 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn16 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn17 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn18 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn19 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn20 As DataGridViewTextBoxColumn
    ''' <summary>
    ''' Despite its name, this field is a combo box column, so its cells offer a drop-down list
    ''' rather than free text.
    ''' </summary>
    Friend WithEvents DataGridViewTextBoxColumn24 As DataGridViewComboBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn27 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn28 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn29 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn30 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn31 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn32 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn33 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn34 As DataGridViewTextBoxColumn

    ''' <summary>
    ''' A class-level Dim makes this field private, and it stays Nothing until something assigns it.
    ''' </summary>
    Dim monId_cand As String

    ''' <summary>
    ''' Holds 0 until a value is stored.
    ''' </summary>
    Dim monId_etab As Integer

    Dim d As DataObject
    ''' <summary>
    ''' The shared As clause types each of these eleven fields as Object.
    ''' </summary>
    Dim Scentre, Snom, Slien, Ssexe, Scandidature, Setablissement, Sn_etablissement, Seps, Sautre, Sdiplome, Slocalite As Object
    ''' <summary>
    ''' With no As clause this field is typed Object, which compiles only with Option Strict Off.
    ''' </summary>
    Dim choix_option


End Class
