' Declares the F_admis Windows Forms form, marked for the Windows Forms designer. It declares grid
' text columns in this order: identity columns, fifteen mark columns ending in a first total,
' fifteen more ending in a second total, then a login column and a state column. It also declares
' a toolbar button and a set of private strings and integers that are kept for the whole life of
' each form instance.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class F_admis
    Inherits System.Windows.Forms.Form

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer


    ''' <summary>
    ''' WithEvents lets methods of this class attach to these columns' events through Handles
    ''' clauses. The order of these declarations does not set the column order on screen; that order
    ''' comes from how the columns are added to a grid.
    ''' </summary>
    Friend WithEvents LieuDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents NetablissementDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents EtablissementDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents autre As DataGridViewTextBoxColumn
    Friend WithEvents SexeDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents matricule As DataGridViewTextBoxColumn
    Friend WithEvents diplome As DataGridViewTextBoxColumn
    Friend WithEvents CandidatureDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents EpsDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents EoDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents Lv1DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents Lv2DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents EpDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents EfDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents LocaliteDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents ResultatDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents N1DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents N2DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents N3DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents N4DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents N5DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents N6DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents N7DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents N8DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents N9DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents N10DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents N11DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents N12DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents N13DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents N14DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents N15DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents Total1DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    ''' <summary>
    ''' The names ending in 1 are separate fields from N1 to N15 above. Each series of fifteen
    ''' columns is followed by its own total column: Total1 ends the first series and Total2 the
    ''' second.
    ''' </summary>
    Friend WithEvents N1DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents N2DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents N3DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents N4DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents N5DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents N6DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents N7DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents N8DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents N9DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents N10DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents N11DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents N12DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents N13DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents N14DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents N15DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents Total2DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents LoginDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents etat As DataGridViewTextBoxColumn
    ''' <summary>
    ''' Because the button is declared WithEvents, a method in this class can handle its Click event
    ''' with a Handles clause rather than by attaching a handler in code.
    ''' </summary>
    Friend WithEvents bnt_enr As ToolStripButton

    ''' <summary>
    ''' At class level, Dim declares Private fields, so these are visible only inside F_admis and
    ''' keep their values between calls for as long as the form exists.
    ''' </summary>
    Dim d As DataObject
    ''' <summary>
    ''' String fields start as Nothing until assigned. Concatenating with &amp; treats Nothing as no
    ''' text, but calling a String method on an unassigned field raises NullReferenceException.
    ''' </summary>
    Dim txt_sql_examen As String 'texte permettant de constituer le sql
    Dim txt_sql_concours As String
    Dim txt_sql_2eme_groupe As String
    Dim ma_table As String
    Dim mon_total As String
    Dim monType As String 'permtet de savoir si les admis pour le concours ou pour l'examen
    Dim type_resultat As String
    'pour les calcul
    Dim nb As Integer 'permet de stocker le nombre d'admis
    ''' <summary>
    ''' Integer fields start at 0 on each new form instance and are not reset between calls unless
    ''' code assigns them.
    ''' </summary>
    Dim x As Integer

End Class
