Public Class Condi

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Private Sub ButtonFermer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonFermer.Click
        Me.Close()
    End Sub
End Class
