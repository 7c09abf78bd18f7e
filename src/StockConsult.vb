''' <summary>
''' A stock consultation dialog that closes at once when the global Version is one of two edition
''' values, or when Stock.sto is missing or empty. On load, the quantity box is set to "0" and both
''' it and the send button are disabled. Selecting an entry in either list box enables them again.
''' The search button only warns when the search box still holds its prompt text.
''' </summary>
Public Class StockConsult
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()

        'Cet appel est requis par le Concepteur Windows Form.
        InitializeComponent()

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub ButtonRecherche_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButRechercheD.Click
        If TextBoxRecherche.Text = "Tapez votre recherche ici" Then
            MsgBox("Veuilez spécifier votre recherche.", MsgBoxStyle.Information)
        Else
        End If
    End Sub

    Private Sub StockConsult_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Exit Sub after Close keeps the remaining setup from running on a form that is already
        ' closing.
        If Version = "Fact1-SH" Or Version = "Fact1-CP" Then
            MsgBox("La gestion du stock n'est pas disponible dans la version standard de Fact.BE")
            Me.Close()
            Exit Sub
        Else
        End If
        ButtonEnvoyerFact.Enabled = False
        TextBoxQ.Text = "0"
        TextBoxQ.Enabled = False
        ' A missing or empty Stock.sto closes the dialog.
        If Dir("Stock.sto") = "" OrElse (FileLen("Stock.sto") = 0) Then
            MsgBox("Le stock ne contient aucune information actuellement.", MsgBoxStyle.Information)
            Me.Close()
        Else
        End If
    End Sub

    Private Sub ListBoxAlpha_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBoxAlpha.SelectedIndexChanged
        ButtonEnvoyerFact.Enabled = True
        TextBoxQ.Enabled = True
    End Sub

    Private Sub ListBoxRef_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListBoxRef.SelectedIndexChanged
        ButtonEnvoyerFact.Enabled = True
        TextBoxQ.Enabled = True
    End Sub
End Class
