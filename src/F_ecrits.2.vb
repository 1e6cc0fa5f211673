' Partial Windows form whose constructor builds its controls through InitializeComponent and whose
' Dispose releases the components container first.
Partial Public Class F_ecrits
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer

    Dim x_p As Integer = 0

    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Only an explicit dispose with an existing components container releases it; finalizer
        ' calls skip it.
        If disposing AndAlso components IsNot Nothing Then components.Dispose()
        MyBase.Dispose(disposing)
    End Sub
End Class
