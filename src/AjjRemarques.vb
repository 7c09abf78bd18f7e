Public Class AjjRemarques

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' An empty remark is stored as ".", the marker the remark viewer reads as "no remark".
        If RichTextBox1.Text = "" Then
            RichTextBox1.Text = "."
        End If

        VariableRecord.Facture.FactDetails.Remarques = RichTextBox1.Text
        Me.Close()
    End Sub
End Class
