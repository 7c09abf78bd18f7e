Public Class Splash

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Private Sub Splash_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' le nom et la version affiches sont ceux du titre de la fenetre principale
        For Each Fenetre As Form In Application.OpenForms
            If TypeOf Fenetre Is Form1 Then LabelTitre.Text = Fenetre.Text
        Next
        Timer1.Start()
    End Sub

    ' le splash se ferme tout seul apres un court moment, ou sur un clic
    Private Sub Fermer(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick, MyBase.Click, LabelTitre.Click
        Timer1.Stop()
        Me.Close()
    End Sub
End Class
