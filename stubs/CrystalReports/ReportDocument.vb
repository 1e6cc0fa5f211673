' Stand-in for the Crystal Reports engine (CrystalDecisions.*), a report renderer that is not
' available here: the types and members the program calls, keeping what the code hands them so
' that the program runs. It renders nothing.
Namespace Global.CrystalDecisions.CrystalReports.Engine

    Public Class ReportDocument
        Inherits System.ComponentModel.Component
    End Class

End Namespace
