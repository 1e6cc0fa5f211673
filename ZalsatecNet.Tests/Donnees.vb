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

    ''' <summary>A file of the data folder, named as the program names it.</summary>
    Public Function Fichier(nom As String) As String
        Return Path.Combine(Dossier, "c:", "zalsatec silver", nom.Replace("\", "/"))
    End Function

    ''' <summary>Runs a query on one of the data files and returns the first column of each row.</summary>
    Public Function Lire(nom As String, sql As String) As List(Of Object)
        Dim lignes As New List(Of Object)
        Using c As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & Fichier(nom))
            c.Open()
            Using cmd = c.CreateCommand()
                cmd.CommandText = sql
                Using r = cmd.ExecuteReader()
                    Do While r.Read()
                        lignes.Add(r.GetValue(0))
                    Loop
                End Using
            End Using
        End Using
        Return lignes
    End Function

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
