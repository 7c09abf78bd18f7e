''' <summary>Factures (new and existing invoice) with the line editors, ModuleDeFacturation, DerEtaFact and PrintFact, as Form1's "Factures" button opens them.</summary>
Public Class FacturesTests
    Inherits Dialogues

    Private Shared Function Ligne(ByVal PU As String, ByVal Q As String, Optional ByVal Description As String = "") As Action(Of Form)
        Return Dlg(Of LigneFact)(Sub(L)
                                     L.TextDate.Text = "15-12-26"
                                     L.TextRef.Text = "R" & Q
                                     L.TextDes.Text = Description
                                     L.TextPU.Text = PU
                                     L.TextQ.Text = Q
                                     L.ButtonValider.PerformClick()
                                 End Sub)
    End Function

    <Test> Public Sub NouvelleFacture_DeuxLignesRemiseAcompteAvoir_SauveeDansLeFac()
        EcrireCoord()
        EcrireClient("Boulangerie Martin", "7")
        Dim F = Demarrer()
        Repondre(AddressOf F.ButtonFacture.PerformClick,
                 Dlg(Of Factures)(Sub(X)
                                      Cliquer(X.LabelNumFact)
                                      Actif(X)
                                      X.Button2.PerformClick()
                                      X.ListBoxClient.SelectedIndex = 0
                                      Cliquer(X.ListBoxClient)
                                      Assert.That(X.LabelClient.Text & " / " & X.LabelVille.Text, [Is].EqualTo("Boulangerie Martin / 4000 Liège - Belgique"))
                                      X.ButtonLancer.PerformClick()
                                      Assert.That(X.PanelFact.Visible)
                                      Cliquer(X.TxtDate1)
                                      Cliquer(X.TxtDate2)
                                      Assert.That(X.TxtT1.Text, [Is].EqualTo(FormatCurrency(50, 2)))
                                      X.ButCloFact.PerformClick()
                                  End Sub),
                 Saisie("F2026-001"), Ligne("12,50", "4", "Pains"), Ligne("100", "1", "Gâteau"),
                 Dlg(Of ModuleDeFacturation)(Sub(M)
                                                 Assert.That(M.LabelTOTAL1.Text, [Is].EqualTo(FormatCurrency(181.5, 2)))
                                                 M.TextBoxPourcentage.Text = "10"
                                                 M.TextBoxAccompte.Text = "20"
                                                 M.TextBoxAvoir.Text = "5"
                                                 M.ComboBoxMP.SelectedItem = "CASH"
                                                 M.Button2.PerformClick()
                                             End Sub),
                 Dlg(Of DerEtaFact)(Sub(D)
                                        Assert.That(D.LabelRp.Text, [Is].EqualTo(FormatCurrency(138.35, 2)))
                                        D.Button1.PerformClick()
                                    End Sub),
                 Msg("Facture n° : F2026-001 sauvée."), Dlg(Of PrintFact)(Sub(P) P.Button1.PerformClick()))
        Dim Fac = File.ReadAllLines("F2026-001.fac").Select(Function(L) L.Trim())
        Assert.That(Fac.Count, [Is].EqualTo(206))
        Assert.That(Fac.Take(18), [Is].EqualTo({"Rue Neuve 12", "4000 Liège - Belgique", FormatDateTime(Today.AddDays(30), DateFormat.ShortDate), FormatDateTime(Today, DateFormat.ShortDate),
            "Boulangerie Martin", "135", "F2026-001", "", "21", "163,35", "28,35", "BE0987654321", "138,35", "5", "10", "15", "20", "CASH"}))
        Assert.That(Fac.Skip(26).Take(12), [Is].EqualTo({"15-12-26", "Pains", "12,5", "4", "R4", "50", "15-12-26", "Gâteau", "100", "1", "R1", "100"}))
        Assert.That(File.ReadAllLines("ListeFact.tsf"), [Is].EqualTo({"F2026-001"}))
        Assert.That(File.ReadAllText("DerNumFac.tsf"), [Is].EqualTo("F2026-001"))
    End Sub
End Class
