Partial Public Class F_interface
    Inherits System.Windows.Forms.Form

    'Requise par le Concepteur Windows Form

#Region "dÈclarations de variables pour le chronomËtre du timer1"
    Dim x As Integer = 0    'pour le chronometre
    Dim x_pos As Integer = 0
    Dim nb As Integer = 1
    Dim chrono As Boolean = False
    Dim x_etape As String = "????"
#End Region

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form remplace la mÈthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Skip when disposing is False, as on the finalizer path, or when there is no
            ' component container.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Sits in Finally so the base form is still released if disposing the components
            ' throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
