Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' A fresh data folder for each test, laid out as the start command lays it out, and the program
''' run from it; and access to the forms' controls and handlers, as a user reaches them.
''' </summary>
Public Class Donnees
    Implements IDisposable

    Public ReadOnly Dossier As String = Path.Combine(Path.GetTempPath(), "zalsatec-" & Guid.NewGuid().ToString("N"))
    Private ReadOnly ancien As String = Environment.CurrentDirectory

    Public Sub New()
        Directory.CreateDirectory(Dossier)
        Dim racine = AppDomain.CurrentDomain.BaseDirectory
        Do Until File.Exists(Path.Combine(racine, "src", "data", "layout.sh"))
            racine = Path.GetDirectoryName(racine.TrimEnd("/"c))
        Loop
        Dim p = Process.Start(New ProcessStartInfo("bash", """" & Path.Combine(racine, "src", "data", "layout.sh") & """ """ & Dossier & """") With {.UseShellExecute = False})
        p.WaitForExit()
        Assert.Equal(0, p.ExitCode)
        Environment.CurrentDirectory = Dossier
    End Sub

    Public Shared Function Controle(Of T)(forme As Object, nom As String) As T
        Return CType(forme.GetType().GetProperty(nom, BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance).GetValue(forme, Nothing), T)
    End Function

    Public Shared Sub Appeler(forme As Object, methode As String, ParamArray arguments() As Object)
        forme.GetType().GetMethod(methode, BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance).Invoke(forme, arguments)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each f In Application.OpenForms.Cast(Of Form)().ToList()
            f.Dispose()
        Next
        Environment.CurrentDirectory = ancien
        Directory.Delete(Dossier, True)
    End Sub
End Class
