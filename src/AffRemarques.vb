''' <summary>
''' Shows the invoice's remarks, or closes with a message when there are none.
''' </summary>
Public Class AffRemarques

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Private Sub AffRemarques_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' A leading period means no remark, because AjjRemarques saves an empty box as ".".
        If Mid(VariableRecord.Facture.FactDetails.Remarques, 1, 1) = "." Then
            MsgBox("Cette facture ne contient pas de remarque.")
            Me.Close()
        Else
            RichTextBox1.Text = VariableRecord.Facture.FactDetails.Remarques
        End If
    End Sub
End Class
