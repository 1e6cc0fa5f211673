<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class F_interface
    Inherits System.Windows.Forms.Form

    'REQUIRED BY THE WINDOWS FORM DESIGNER
    Private components As System.ComponentModel.IContainer

    Friend WithEvents x_ProgressBar As ToolStripProgressBar
    Friend WithEvents e8 As ToolStripMenuItem
    Friend WithEvents panel_changer As Panel
    Friend WithEvents Label11 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents _annee As ComboBox
    Friend WithEvents _liste_examen As ComboBox
    Friend WithEvents bnt_valider_changer As PictureBox
    Friend WithEvents bnt_annuler_changer As PictureBox
    Friend WithEvents m_changer As Label
    Friend WithEvents _couleur As Label
    Friend WithEvents ToolStripLabel1 As ToolStripLabel
    ''' <summary>
    ''' OleDbCommand execute methods throw InvalidOperationException when their connection is not
    ''' open. Any command bound to this connection therefore needs it opened first.
    ''' </summary>
    Friend WithEvents candidat_OleDbConnection As System.Data.OleDb.OleDbConnection
    ''' <summary>
    ''' The command runs only against the connection assigned to its Connection property. Changing
    ''' CommandText between calls reuses the same object, so parameters left from an earlier call
    ''' stay attached until cleared.
    ''' </summary>
    Friend WithEvents candidat_OleDbCommand As System.Data.OleDb.OleDbCommand

    'Définir les variables
    ''' <summary>
    ''' The single As clause makes all three fields Boolean, and they start False until code sets
    ''' them.
    ''' </summary>
    Dim sauver, action_restaurer, choix_centre As Boolean
    ''' <summary>
    ''' Long is 64-bit, so this field holds values beyond Integer's 2,147,483,647 limit without
    ''' overflow. It starts at 0.
    ''' </summary>
    Dim z As Long
    ''' <summary>
    ''' Both fields are String because the As clause covers every name in the list. They start as
    ''' Nothing, not as an empty string. VB's = "" comparison treats Nothing as equal to "", but
    ''' member calls such as .Length or .Trim throw NullReferenceException until a value is
    ''' assigned.
    ''' </summary>
    Dim x_server As String

End Class
