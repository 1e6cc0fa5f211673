' Stand-in for the Crystal Reports engine (CrystalDecisions.CrystalReports.Engine: ReportDocument,
' ReportClass, ReportDefinition, Section), a report renderer that is not available here: the types
' and members the program calls, keeping what the code hands them so that the program runs. It
' renders nothing.
Namespace Global.CrystalDecisions.CrystalReports.Engine

    Public Class ReportDocument
        Inherits System.ComponentModel.Component

        ' The record selection formula, kept as handed.
        Public Property RecordSelectionFormula As String

        ' No report design is loaded, so the definition holds no sections.
        Public ReadOnly Property ReportDefinition As New ReportDefinition

        ' The database the report reads (for a Jet file, its path), as handed to SetDatabaseLogon.
        Friend Property ServerName As String
        Friend Property DatabaseName As String

        ' The user and password are accepted and ignored.
        Public Sub SetDatabaseLogon(ByVal user As String, ByVal password As String, ByVal server As String, ByVal database As String)
            ServerName = server
            DatabaseName = database
        End Sub
    End Class

    ' Base of the report classes, which name their design in these properties.
    Public Class ReportClass
        Inherits ReportDocument

        Public Overridable Property ResourceName As String
        Public Overridable Property NewGenerator As Boolean
        Public Overridable Property FullResourceName As String
    End Class

    Public Class ReportDefinition
        Public ReadOnly Property Sections As New Global.System.Collections.Generic.List(Of Section)
    End Class

    Public Class Section
    End Class

End Namespace
