Partial Class F_parametres
    Inherits System.Windows.Forms.Form

End Class
