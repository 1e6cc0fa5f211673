Public Class F_imprimer

    ''' <summary>
    ''' Shows the report the caller put in monEtat, restricted to selection_repport and read from the
    ''' archive in server_report, under titre_etat. Callers set all of these before showing the form,
    ''' and hide it first when it is open already, so that it shows each print it is handed.
    ''' </summary>
    Private Sub F_imprimer_Load(sender As Object, e As EventArgs) Handles MyBase.Load, MyBase.VisibleChanged
        Me.Text = declaration.titre_etat
        ' With no report chosen, the viewer stays empty.
        If declaration.monEtat Is Nothing Then Exit Sub
        declaration.monEtat.RecordSelectionFormula = declaration.selection_repport
        ' A Jet archive is named by its path, as server and as database.
        declaration.monEtat.SetDatabaseLogon("", "", declaration.server_report, declaration.server_report)
        CrystalReportViewer1.ReportSource = declaration.monEtat
    End Sub
End Class
