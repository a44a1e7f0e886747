Partial Class mdiPrincipal
    Inherits System.Windows.Forms.Form

End Class
