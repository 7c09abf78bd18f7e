''' <summary>
''' Shows the invoice totals held in TotalHTVA, TotalTVA and TotalTVAC, and collects a percentage
''' discount, a deposit, a credit, a payment mode and remarks. On confirmation it validates these
''' inputs, applies the discount to those totals and writes everything into Facture.FactDetails. It
''' then opens DerEtaFact modally before closing. When Modifier is set, the inputs start from the
''' values already stored in Facture.FactDetails. The totals must be set before the form loads,
''' because loading only formats them.
''' </summary>
Public Class ModuleDeFacturation

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' The text boxes are cleared first, so they are filled only when an existing invoice is being
    ''' edited.
    ''' </summary>
    Private Sub ModuleDeFacturation_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'Mise a jour de la valeur de la facture : total ht, tva, ttc

        LabelHTVA1.Text = FormatCurrency(TotalHTVA, 2)
        LabelTVA1.Text = FormatCurrency(TotalTVA, 2)
        LabelTOTAL1.Text = FormatCurrency(TotalTVAC, 2)

        TextBoxMention.Text = ""
        TextBoxMP.Text = ""

        If Modifier Then

            ' The percentage is shown as stored, while the deposit and credit amounts are shown in
            ' currency format.
            TextBoxPourcentage.Text = Facture.FactDetails.Pourcentage
            TextBoxAccompte.Text = FormatCurrency(Facture.FactDetails.Accompte, 2)
            TextBoxAvoir.Text = FormatCurrency(Facture.FactDetails.Avoir, 2)
            TextBoxMP.Text = Facture.FactDetails.ModePaiement
            TextBoxMention.Text = Facture.FactDetails.Remarques
        End If

    End Sub
    

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

        Me.Close()
    End Sub

    Private Sub ComboBoxMP_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxMP.SelectedIndexChanged
        ' The chosen item is copied into the text box, which stays editable; only the text box is
        ' saved.
        TextBoxMP.Text = ComboBoxMP.SelectedItem
    End Sub

    Private Sub ComboBoxMention_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxMention.SelectedIndexChanged
        TextBoxMention.Text = ComboBoxMention.SelectedItem
    End Sub

    ''' <summary>
    ''' Percentage, deposit and credit are validated in that order. Any failure shows a message and
    ''' leaves before a total is changed.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        'Pourcentage

        If TextBoxPourcentage.Text = "" Then TextBoxPourcentage.Text = "0"
        Dim Pourcentage As Integer, PourcentageMontant As Double

        Try

            ' Val reads only the leading number and ignores the rest, so "12abc" gives 12 and
            ' "abc" gives 0, which means this Catch rarely fires. CInt then rounds a fraction, so
            ' "12.6" becomes 13.
            Pourcentage = CInt(Val(TextBoxPourcentage.Text))

        Catch ex As Exception

            MsgBox("Le pourcentage est invalide.", MsgBoxStyle.Critical)
            Exit Sub


        End Try

        If Pourcentage < 0 Or Pourcentage > 100 Then

            MsgBox("Le pourcentage est invalide.", MsgBoxStyle.Critical)
            Exit Sub
        Else
            ' The normalised value is written back, so the box shows exactly the percentage used.
            TextBoxPourcentage.Text = Pourcentage
        End If

        'Accompte

        If TextBoxAccompte.Text = "" Then TextBoxAccompte.Text = "0,00"

        Dim Acompte As Double

        Try

            ' Unlike Val, CDbl follows the current culture and rejects text that is not a number,
            ' which the Catch reports.
            Acompte = CDbl(TextBoxAccompte.Text)

        Catch ex As Exception

            MsgBox("L'acompte est invalide.", MsgBoxStyle.Critical)
            Exit Sub


        End Try

        ' Here the deposit is compared with the total before any discount; the combined check
        ' below uses the discounted total.
        If Acompte > TotalTVAC Then

            MsgBox("L'acompte ne peut pas dépasser le montant de la facture.", MsgBoxStyle.Critical)
            Exit Sub
        ElseIf Acompte < 0 Then

            MsgBox("L'acompte est invalide.", MsgBoxStyle.Critical)
            Exit Sub
        Else

            TextBoxAccompte.Text = FormatCurrency(CStr(Acompte), 2)

        End If


        'Avoir

        If TextBoxAvoir.Text = "" Then TextBoxAvoir.Text = "0,00"

        Dim Avoir As Double

        Try

            Avoir = CDbl(TextBoxAvoir.Text)

        Catch ex As Exception

            MsgBox("Avoir invalide.", MsgBoxStyle.Critical)
            Exit Sub


        End Try

        If Avoir > TotalTVAC Then

            MsgBox("L'avoir ne peut pas dépasser le montant de la facture.", MsgBoxStyle.Critical)
            Exit Sub
        ElseIf Avoir < 0 Then

            MsgBox("Avoir invalide.", MsgBoxStyle.Critical)
            Exit Sub
        Else
            ' The value is reformatted to two decimals, as on load.
            TextBoxAvoir.Text = FormatCurrency(CStr(Avoir), 2)

        End If

        ' With a percentage of 0, the totals stay as they are and PourcentageMontant remains 0.
        If Pourcentage > 0 Then

            ' The discount is taken off the shared totals in place, so TVA and TTC follow the
            ' reduced base at the invoice's own rate. Example: 200 HT at 10 % leaves 180; with TVA
            ' at 21 that gives 37.80 TVA and 217.80 total.
            PourcentageMontant = TotalHTVA / 100 * Pourcentage
            TotalHTVA = TotalHTVA - PourcentageMontant
            TotalTVA = TotalHTVA / 100 * Facture.FactDetails.TauxTva
            TotalTVAC = TotalHTVA + TotalTVA

        End If


        ' Checked after the discount, because the deposit and the credit were each compared only
        ' with the undiscounted total. On refusal the shared totals go back to the undiscounted
        ' ones still held in Facture, so a retry does not discount twice.
        If Acompte + Avoir > TotalTVAC Then
            MsgBox("Le total de l'avoir et de l'accompte ne peut pas dépasser le montant de la facture.", MsgBoxStyle.Critical)
            TotalHTVA = Facture.FactDetails.HTVA
            TotalTVA = Facture.FactDetails.TVA
            TotalTVAC = Facture.FactDetails.Total
            Exit Sub

        Else
            ' Example: a total of 217.80 with a deposit of 50 and a credit of 20 leaves 147.80 to
            ' pay.
            TotalAPayer = TotalTVAC - Acompte - Avoir

            Facture.FactDetails.Accompte = Acompte
            Facture.FactDetails.Avoir = Avoir
            Facture.FactDetails.Pourcentage = Pourcentage
            ' The stored totals are the discounted ones; the discount itself is kept separately in
            ' MontantPourcentage.
            Facture.FactDetails.Total = TotalTVAC
            Facture.FactDetails.TVA = TotalTVA
            Facture.FactDetails.HTVA = TotalHTVA
            Facture.FactDetails.TotalAPayer = TotalAPayer
            Facture.FactDetails.ModePaiement = TextBoxMP.Text
            Facture.FactDetails.Remarques = TextBoxMention.Text
            Facture.FactDetails.MontantPourcentage = PourcentageMontant

            Dim NouvelInstance As DerEtaFact = New DerEtaFact
            ' DerEtaFact opens modally after the details are stored, and this form closes only
            ' once it is dismissed.
            NouvelInstance.ShowDialog()
            Me.Close()


        End If


    End Sub
End Class
