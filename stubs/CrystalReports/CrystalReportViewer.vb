' Stand-in for the Crystal Reports viewer control (CrystalDecisions.Windows.Forms.CrystalReportViewer),
' part of a report renderer that is not available here: a plain control that keeps the report it is
' given to show, and draws nothing of it.
Namespace Global.CrystalDecisions.Windows.Forms

    Public Class CrystalReportViewer
        Inherits Global.System.Windows.Forms.Control

        Public Property ReportSource As Object
    End Class

End Namespace
