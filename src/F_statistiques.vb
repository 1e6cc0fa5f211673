Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports Microsoft.Office.Interop
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class F_statistiques
    Inherits System.Windows.Forms.Form

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    Friend WithEvents eti As System.Windows.Forms.Label
    Friend WithEvents etp As System.Windows.Forms.Label
    Friend WithEvents eta As System.Windows.Forms.Label
    Friend WithEvents LogutilisateurBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Log_utilisateurTableAdapter As Zalsatec.Net.modelDataSetTableAdapters.log_utilisateurTableAdapter
    Friend WithEvents tx As System.Windows.Forms.Label
    Friend WithEvents NationalEtParÉtablissementToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IaDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IdenDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EtablissementDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AutreDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents InscritFilleDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents InscritGarconDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TotalInscritDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PresentFilleDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PresentGarconDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TotalPresentDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AdmisFilleDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AdmisGarconDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TotalAdmisDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TauxPresentFilleDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TauxPresentGarconDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TauxPresentDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TauxAdmisFilleDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TauxAdmisGarconDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TauxAdmisDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NomstatDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NetablissementDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn

    ''' <summary>
    ''' These Integer fields start at 0 when the form is created and keep their last value for the
    ''' life of this form instance. Nothing in this declaration resets them between runs. With
    ''' Visual Basic's default overflow checking, arithmetic on them past Integer.MaxValue throws
    ''' OverflowException instead of wrapping.
    ''' </summary>
    Private ti, tp, ta, x, y As Integer
    ''' <summary>
    ''' These String fields start as Nothing, not as assigned text. Calling a member such as Length,
    ''' Trim or Replace on one before it has been given a value throws NullReferenceException. They
    ''' are shared by the whole form, so any part that builds SQL or a filter into them overwrites
    ''' what an earlier step left there.
    ''' </summary>
    Private mon_entete, mon_type, nom_ia, filtre_plus_candidat, filtre_plus_resultat, condition_where_candidat, condition_where_resultat, mon_sql As String
End Class
#Region "information sur le decoupage de la form"
'The F_statistique.vb is divided into eight (8) part.
'== the first part : variables declaration, form load functions... (this part)
'== the second part : All ToolStrip functions (mouse over, mouse out, mouse click)
'== the third part : the node page functions
'== the fourth part : the envirenement page
'== the fifth part : serach data in the statistic data grid
'== the sixth part : Chang the type of the statistic school age, school ... 
'                    change the level (subject) or write a new object
'== the seventh part : the calcul page function, result in GDB, GDF, GAB... 
'== the last part: export statistic to word
#End Region
#Region "note importante utilisation des Table Adpeter"
'--------------------------------
'le projet de la l'application 
'        s'appel (Zalsatec.Net)
'les variables de ia table Stat
'       (ToCode as string) : text
'        (Libelle as string): text
'        (ordre as integer): integer(number)
'        (statut as String) (G, F)
'        (niveau as string) (1, A, B, C, D, E, F ...)
'        (GDB, GDF, MDB, MDF ...) : integer(number)
'        (NomStat as string)  : text
'        (Etablissement as string) : text
'        (NEtablissement as string): text
'***************************
'methode pour lier une form a une base des données
'      1  pour afficher un seule enregistrement par example
'           dans un texteBOx (Banque ...)
'        1-1 Double click sur une table dans l'explorateur des serveurs
'        1-2 dans la propriétes de la table faire :
'                    Dans la Proprieté (BindingSource) introduire le nom du 
'           (BindingSource) suivis par le nom du champs (Utiliser les Mayyscule 
'            et les minuscules correctement)
'-----------------------------------
'Methode pour afficher une enregistrement d'une liste ou table BDD
'pour ajouter une enregistrement dans une table BDD
'pour modifier ou suprimer une enregistrement dans une table BDD
'       1) Double click sur une table dans l'explorateur des serveurs
'       2) une fois la table s'affiche alors
'                  cliquer a'ds le clavier sur Ctrle+Echap pour 
'                  enregistrer (Fermer) la table 
'       3)    clique droit sur le BDD dans l'explorateur de serveurs
'                  (Ajouter Dataset) 
'       4) choisir le Table Adpeter de la Table que l'vons ajouter 
'             () (Datset de Table Adpeter)
'        5) Sous la form deplie (Boite a Outil On trouve Data avec tout
'           les objts susceptbile de sauvgarder les modifications apor
'           tes a ma table BDD
'--------------------------------------
#End Region
