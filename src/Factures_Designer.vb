Partial Class Factures
    Inherits System.Windows.Forms.Form

End Class
