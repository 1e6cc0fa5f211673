''' <summary>
''' Holds application-wide state as public module fields (connection string, session user, exam
''' settings, report objects, lookup name arrays), readable and writable from any code in the
''' project, plus one helper that escapes text before it is placed inside a quoted filter pattern.
''' </summary>
Module declaration
    Public cnn As String
    ''' <summary>
    ''' A bound of 999999 gives 1,000,000 slots (indices 0 to 999999), allocated when the module
    ''' initializes.
    ''' </summary>
    Public nomIden(999999) As String
    Public nomIa(999999) As String
    Public nomCentre(999999) As String
    Public etape_exam As Integer
    Public option_arabe As Boolean
    Public type_examen As Integer
    Public ia_choisi As String
    Public date_licence As Date
    Public nb_licence As Integer
    Public selection_repport As String
    Public numCentre As Integer
    Public titre_etat As String
    Public mon_level As Integer
    Public _route As String
    Public user As String
    Public id_user As Integer
    Public id_decideur As Integer
    Public mon_decideur As String
    Public id_collegue As Integer
    Public numEtab As Decimal
    Public nomEtab As String
    Public monJury As String
    Public monEtat As CrystalDecisions.CrystalReports.Engine.ReportDocument
    Public etat_Type As String
    Public _db As String
    Public server_report As String
    Public an As Integer
    Public couleur_menu As String
    Public num_correction As Integer
    Public code_deverrou As String
    Public code_admin As String
    Public chemin_fond As String
    Public chemin_login As String
    Public mode_curriculum As Boolean
    Public d As DataObject
    Public etat_utilisateur As String
    ''' <summary>
    ''' VB.NET applies the trailing As String to all three names.
    ''' </summary>
    Public x_chemin, clef, x_orrientation As String
    Public Function echapper_filtre(ByVal s As String) As String
        Dim r As String = ""
        ' Nothing yields an empty string instead of an exception.
        If s Is Nothing Then Return r
        For Each ch As Char In s
            Select Case ch
                ' Example: O'Brien*% becomes O''Brien[*][%], with each quote doubled and each
                ' listed character wrapped in brackets.
                Case "'"c
                    r &= "''"
                Case "*"c, "%"c, "["c, "]"c
                    r &= "[" & ch & "]"
                Case Else
                    r &= ch
            End Select
        Next
        Return r
    End Function
End Module
