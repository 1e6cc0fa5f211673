Imports System.Collections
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
        ' As in a program just started, no stage is read yet.
        etape_exam = 0
        Dim surveillant As New Threading.Thread(AddressOf Surveiller) With {.IsBackground = True}
        surveillant.Start()
    End Sub

    Public Shared Function Controle(Of T)(forme As Object, nom As String) As T
        Return CType(forme.GetType().GetProperty(nom, BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance).GetValue(forme, Nothing), T)
    End Function

    Public Shared Sub Appeler(forme As Object, methode As String, ParamArray arguments() As Object)
        Try
            forme.GetType().GetMethod(methode, BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance).Invoke(forme, arguments)
        Catch ex As TargetInvocationException
            Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(ex.InnerException).Throw()
        End Try
    End Sub

    ''' <summary>A file of the data folder, by its path under "c:/zalsatec silver".</summary>
    Public Function Fichier(nom As String) As String
        Return Path.Combine(Dossier, "c:", "zalsatec silver", nom)
    End Function

    ''' <summary>Runs SQL on a database file of the data folder and returns what sqlite3 prints.</summary>
    Public Function Sql(nom As String, requete As String) As String
        Dim p = Process.Start(New ProcessStartInfo("sqlite3", """" & Fichier(nom) & """ """ & requete & """") With {.UseShellExecute = False, .RedirectStandardOutput = True})
        Dim sortie = p.StandardOutput.ReadToEnd()
        p.WaitForExit()
        Return sortie.Trim()
    End Function

    ''' <summary>Logs in as the seeded administrator on an exam of this year, behind the licence check, and returns the main window.</summary>
    Public Shared Function Principale(Optional examen As String = "CFEE") As F_interface
        Dim login As New F_loginForm()
        login.Show()
        Dim utilisateurs = Controle(Of ComboBox)(login, "UtilisateurComboBox")
        utilisateurs.SelectedIndex = utilisateurs.FindStringExact("ADMIN")
        Dim examens = Controle(Of ComboBox)(login, "comboBox_examen")
        examens.SelectedIndex = examens.FindStringExact(examen)
        Controle(Of TextBox)(login, "Mot_passeTextBox").Text = "admin"
        Appeler(login, "connecter")
        Application.DoEvents()
        Return Application.OpenForms.OfType(Of F_interface)().Single()
    End Function

    ''' <summary>Answers the next message box with the button given, as the user would; the function returned gives its text.</summary>
    Public Shared Function Repondre(reponse As DialogResult) As Func(Of String)
        Dim texte As String = Nothing
        Dim guetteur As New Threading.Thread(
            Sub()
                For i = 1 To 500
                    Threading.Thread.Sleep(20)
                    Dim boite = Boite_ouverte()
                    If boite IsNot Nothing Then
                        texte = Fermer(boite, reponse)
                        Return
                    End If
                Next
            End Sub) With {.IsBackground = True}
        guetteur.Start()
        Return Function() texte
    End Function

    ''' <summary>Answers the next message boxes in turn; the function returned gives their texts.</summary>
    Public Shared Function RepondreEnSuite(ParamArray reponses() As DialogResult) As Func(Of String())
        Dim textes As New List(Of String)
        Dim guetteur As New Threading.Thread(
            Sub()
                For Each reponse In reponses
                    Dim texte = Repondre(reponse)
                    For i = 1 To 500
                        If texte() IsNot Nothing Then Exit For
                        Threading.Thread.Sleep(20)
                    Next
                    textes.Add(texte())
                    Threading.Thread.Sleep(300)
                Next
            End Sub) With {.IsBackground = True}
        guetteur.Start()
        Return Function()
                   guetteur.Join(15000)
                   Return textes.ToArray()
               End Function
    End Function

    ''' <summary>The message box on screen, if any, read from the list itself: closing the program holds Application.OpenForms while it asks.</summary>
    Private Shared Function Boite_ouverte() As Form
        Try
            Return CType(GetType(Application).GetField("forms", BindingFlags.NonPublic Or BindingFlags.Static).GetValue(Nothing), ReadOnlyCollectionBase).Cast(Of Form)().ToArray().FirstOrDefault(Function(f) f.GetType().Name = "MessageBoxForm")
        Catch ex As InvalidOperationException
            Return Nothing
        End Try
    End Function

    Private Shared Function Fermer(boite As Form, reponse As DialogResult) As String
        boite.BeginInvoke(Sub() boite.DialogResult = reponse)
        Return CStr(boite.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(boite))
    End Function

    ''' <summary>A message box that no test answers is closed after a while, and fails the test.</summary>
    Private Sub Surveiller()
        Dim vue As Form = Nothing, depuis = Date.Now
        Do Until fini
            Threading.Thread.Sleep(100)
            Dim boite = Boite_ouverte()
            If boite IsNot vue Then
                vue = boite
                depuis = Date.Now
            ElseIf boite IsNot Nothing AndAlso Date.Now > depuis.AddSeconds(3) Then
                inattendus.Add(Fermer(boite, DialogResult.Cancel))
                vue = Nothing
            End If
        Loop
    End Sub

    Private fini As Boolean
    Private ReadOnly inattendus As New List(Of String)

    Public Sub Dispose() Implements IDisposable.Dispose
        fini = True
        For Each f In Application.OpenForms.Cast(Of Form)().ToList()
            f.Dispose()
        Next
        ' The fonts of the forms are freed here, while nothing draws: Mono's drawing library can abort
        ' when a font is freed by the finalizer while another is in use.
        GC.Collect()
        GC.WaitForPendingFinalizers()
        Environment.CurrentDirectory = ancien
        Directory.Delete(Dossier, True)
        Assert.True(inattendus.Count = 0, "Message inattendu : " & String.Join(" / ", inattendus))
    End Sub
End Class

''' <summary>What the tests of every screen do to a form: click through a handler, reach a BindingSource.</summary>
Module Formes
    Sub Cliquer(f As Form, gestionnaire As String)
        Donnees.Appeler(f, gestionnaire, f, EventArgs.Empty)
    End Sub

    Function Source(f As Form, nom As String) As BindingSource
        Return Donnees.Controle(Of BindingSource)(f, nom)
    End Function

    ''' <summary>A click of the mouse on a column's header of a grid, as the grid takes it; then what it leaves to do is done.</summary>
    Sub Entete(g As DataGridView, colonne As Integer)
        Dim r = g.GetCellDisplayRectangle(colonne, -1, False)
        GetType(Control).GetMethod("OnMouseClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(g, {New MouseEventArgs(MouseButtons.Left, 1, r.X + r.Width \ 2, r.Y + r.Height \ 2, 0)})
        Application.DoEvents()
    End Sub
End Module
