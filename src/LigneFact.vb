''' <summary>
''' Editeur d'une ligne de la nouvelle facture. Il lit et rend la ligne par Variables.LigneTransitFact ;
''' Valider calcule le total T = PU x Q, Annuler laisse la ligne telle quelle.
''' </summary>
Public Class LigneFact

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    ' la ligne echangee avec la facture
    Friend Overridable Property Ligne() As FactureLigne
        Get
            Return Variables.LigneTransitFact
        End Get
        Set(ByVal Value As FactureLigne)
            Variables.LigneTransitFact = Value
        End Set
    End Property

    Private Sub LigneFact_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TextDate.Text = Ligne.DateLigne
        TextRef.Text = Ligne.Reference
        TextDes.Text = Ligne.Description
        TextPU.Text = CStr(Ligne.PU)
        TextQ.Text = CStr(Ligne.Q)
    End Sub

    Private Sub ButtonValider_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonValider.Click
        Dim NouvLigne As FactureLigne

        ' une quantite vide vaut 0, ce qui efface la ligne
        If TextQ.Text = "" Then TextQ.Text = "0"
        Try
            NouvLigne.PU = CDbl(TextPU.Text)
            NouvLigne.Q = CDbl(TextQ.Text)
        Catch
            MsgBox("Attention, ce champs de donnée ne peut contenir que des chiffres.")
            Exit Sub
        End Try
        NouvLigne.T = NouvLigne.PU * NouvLigne.Q
        NouvLigne.DateLigne = TextDate.Text
        NouvLigne.Reference = TextRef.Text
        NouvLigne.Description = TextDes.Text
        Ligne = NouvLigne
        Me.Close()
    End Sub

    Private Sub ButtonAnnuler_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonAnnuler.Click
        Me.Close()
    End Sub
End Class
