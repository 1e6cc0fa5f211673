' Builds the form's designer-created controls on construction and, on disposal, frees their
' component container before the base form cleans up.
Imports System.Windows.Forms
Imports System.Diagnostics
Imports Zalsatec.Net.libelleParcour
Imports System.Data.SqlClient

Imports System.Drawing.Printing
Imports CrystalDecisions.CrystalReports.Engine
Partial Public Class F_candidats
    Inherits System.Windows.Forms.Form

    Dim x_charger As Boolean = False
    Dim charger_option = False

    Dim enr_selection As Boolean = True

    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Components are released only during an explicit Dispose, not from the finalizer, and
        ' only if the designer created a container.
        If disposing AndAlso components IsNot Nothing Then components.Dispose()
        MyBase.Dispose(disposing)
    End Sub

End Class
