Partial Class F_orales
    Inherits System.Windows.Forms.Form

End Class
