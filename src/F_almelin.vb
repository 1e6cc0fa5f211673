Public NotInheritable Class F_almelin
    Dim i As Integer
    Dim mon_lecteur As String

    Private Sub almelin_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If My.Application.Info.Title <> "" Then
            ApplicationTitle.Text = My.Application.Info.Title
        Else
            ' An empty assembly title falls back to the assembly name, with any extension
            ' stripped.
            ApplicationTitle.Text = System.IO.Path.GetFileNameWithoutExtension(My.Application.Info.AssemblyName)
        End If
        ' The label's own text is the format string, so {0} and {1} in it receive the major and
        ' minor version numbers, e.g. version 2.3 fills them with 2 and 3.
        Version.Text = System.String.Format(Version.Text, My.Application.Info.Version.Major, My.Application.Info.Version.Minor)
        Copyright.Text = My.Application.Info.Copyright
    End Sub
End Class
