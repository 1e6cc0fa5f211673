Partial Public Class F_candidats

    ''' <summary>
    ''' The written marks' screen, reached by its name through My.Forms until that form is in the build.
    ''' </summary>
    Private ReadOnly Property F_ecrits As Form
        Get
            Return CallByName(My.Forms, "F_ecrits", CallType.Get)
        End Get
    End Property
End Class
