Imports System.Drawing.Drawing2D
Imports System.Runtime.InteropServices

Partial Public Class F_parametres
    Inherits System.Windows.Forms.Form

    'Requise par le Concepteur Windows Form

    ''' <summary>
    ''' Bound 30 is the upper index: 31 slots, 0 to 30.
    ''' </summary>
    Dim entete(30) As String
    Dim mon_coef(30) As String

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' components is Nothing when the designer adds none.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

End Class
