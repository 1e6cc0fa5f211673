' Saves every table the form edits and writes a usage trace to a separate log database. A save
' commits each binding source's pending edit and then pushes that table through its table adapter,
' in a fixed order. It then calls mjour and logs an "ENREGISTRER" action through suivi. suivi
' rebuilds the log connection from declaration._route on every call, and any failure while logging
' is ignored.
Partial Public Class F_parametres
    Inherits System.Windows.Forms.Form

    Private Sub suivi(ByVal x As String)
        Try
            Select Case declaration._route.ToUpper
                ' The match is exact after upper-casing, so "c:" takes this branch but "C:\" or
                ' "D:" build a UNC path.
                Case "C:"
                    Log_utilisateurTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + declaration._route + "\zalsatec silver\model\log.ana;Persist Security Info=True;Jet OLEDB:Database Password=<password>"
                Case Else
                    ' Any value other than a local "C:" is taken as a host name and turned into a
                    ' UNC path. For example, "server1" gives \\server1\zalsatec
                    ' silver\model\log.ana.
                    Log_utilisateurTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=\\" + declaration._route + "\zalsatec silver\model\log.ana;Persist Security Info=True;Jet OLEDB:Database Password=<password>"
            End Select

            ' The entry holds the upper-cased form caption, the action text, a UTC timestamp, the
            ' current user and declaration._db.
            Log_utilisateurTableAdapter.ecrire(Me.Text.ToUpper, x, Date.UtcNow, declaration.user, declaration._db)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub EcritBindingNavigatorSaveItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles bnt_enr_parametres.Click
        Try

            ToolStripLabel1.Text = "Enregistrement en cours..."
            ' Forcing a repaint makes the status text show before the long save blocks the UI
            ' thread.
            ToolStripLabel1.Owner.Refresh()
            ' On an empty mes_liens table a row is created here, and the EndEdit below commits it.
            If Mes_liensBindingSource.Count < 1 Then
                Mes_liensBindingSource.AddNew()
            End If
            format_entete()
            ' Validate pushes the focused control's value into its binding source before the
            ' EndEdit calls run.
            Me.Validate()
            ' If any Update throws, the tables after it stay unsaved, the ones before it stay
            ' written, and the label keeps "Enregistrement en cours...".
            Me.JuryBindingSource.EndEdit()
            Me.JuryTableAdapter.Update(Me.ModelDataSet.jury)
            Me.UtilisateurBindingSource.EndEdit()
            Me.UtilisateurTableAdapter.Update(Me.ModelDataSet.utilisateur)
            Me.Mes_liensBindingSource.EndEdit()
            Me.Mes_liensTableAdapter.Update(Me.ModelDataSet.mes_liens)
            Me.Entete_noteBindingSource.EndEdit()
            Me.Entete_noteTableAdapter.Update(Me.ModelDataSet.entete_note)
            Me.SectionBindingSource.EndEdit()
            Me.SectionTableAdapter.Update(Me.ModelDataSet.section)
            Me.Txt_sqlBindingSource.EndEdit()
            Me.Txt_sqlTableAdapter.Update(Me.ModelDataSet.txt_sql)
            Me.LanguesBindingSource.EndEdit()
            Me.LanguesTableAdapter.Update(Me.ModelDataSet.langues)
            Me.CandidatureBindingSource.EndEdit()
            Me.CandidatureTableAdapter.Update(Me.ModelDataSet.candidature)
            Me.Autre_par_epBindingSource.EndEdit()
            Me.Autre_par_epTableAdapter.Update(Me.ModelDataSet.autre_par_ep)
            Me.AutreBindingSource.EndEdit()
            Me.AutreTableAdapter.Update(Me.ModelDataSet.autre)
            Me.OralBindingSource.EndEdit()
            Me.OralTableAdapter.Update(Me.ModelDataSet.oral)
            Me.EcritBindingSource.EndEdit()
            Me.EcritTableAdapter.Update(Me.ModelDataSet.ecrit)
            ' mjour and the log entry run only after every Update has succeeded.
            mjour()
            ToolStripLabel1.Text = "Prêt"
            ToolStripLabel1.Owner.Refresh()
            suivi("ENREGISTRER")

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Synemex XP.NET" & String.Format(" version {0}", My.Application.Info.Version.ToString()), MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

End Class
