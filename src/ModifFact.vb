''' <summary>
''' Le meme editeur de ligne pour la facture existante : il travaille sur Variables.LigneTransit.
''' </summary>
Public Class ModifFact
    Inherits LigneFact

    Friend Overrides Property Ligne() As FactureLigne
        Get
            Return Variables.LigneTransit
        End Get
        Set(ByVal Value As FactureLigne)
            Variables.LigneTransit = Value
        End Set
    End Property
End Class
