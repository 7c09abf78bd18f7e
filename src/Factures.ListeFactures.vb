' Event handlers for the Factures form: one re-enables ButCloFact, one sets the invoice remark
' (with an optional AjjRemarques dialog) before calling EcrireFact, and one reloads ListFacture
' from ListeFact.tsf.
Imports Microsoft.Win32

Partial Public Class Factures
    Inherits System.Windows.Forms.Form

    Private Sub Button36_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ButCloFact.Enabled = True

    End Sub

    Private Sub Button35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Dim Rmq As New AjjRemarques
        Dim Rep As Integer

        VariableRecord.Facture.FactDetails.Remarques = ""

        Rep = MsgBox("Désirez-vous ajouter une remarque sur la facture ?", MsgBoxStyle.YesNo)
        VariableRecord.Facture.FactDetails.Remarques = "."

        ' Any answer other than Yes leaves "." as the remark.
        If Rep = MsgBoxResult.Yes Then
            ' On Yes the "." is cleared before the modal dialog opens, and EcrireFact runs only
            ' after that dialog closes.
            VariableRecord.Facture.FactDetails.Remarques = ""
            Rmq.ShowDialog()
        End If

        EcrireFact()

    End Sub

    Private Sub Button37_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button37.Click

        ' Clearing first makes each click reload the list rather than append to it.
        ListFacture.Items.Clear()
        ListFacture.Visible = True
        Dim FichierEntrer As String
        ' An empty file is never opened, so the list stays empty but visible.
        If FileLen("ListeFact.tsf") <> 0 Then
            ' File number 1 is fixed, so it must be closed before file number 1 is opened again.
            FileOpen(1, "ListeFact.tsf", OpenMode.Input, OpenAccess.Read, OpenShare.Default, -1)
            While EOF(1) <> True
                ' One line, commas included, is one entry.
                FichierEntrer = LineInput(1)
                ListFacture.Items.Add(FichierEntrer)
            End While
            FileClose(1)
        End If
    End Sub


End Class
