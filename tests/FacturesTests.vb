''' <summary>Factures (new and existing invoice) with the line editors, ModuleDeFacturation, DerEtaFact and PrintFact, as Form1's "Factures" button opens them.</summary>
Public Class FacturesTests
    Inherits Dialogues

    ''' <summary>
    ''' Answers one LigneFact editor by filling every field and clicking Valider. The reference is
    ''' "R" followed by the quantity, so quantity "4" gives "R4", which the .fac check expects.
    ''' </summary>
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

    ''' <summary>
    ''' The answers are listed in the order the dialogs open. The number InputBox, both line
    ''' editors, ModuleDeFacturation, DerEtaFact, the saved message and PrintFact all open while the
    ''' Factures answer is still running, because the timer keeps ticking in their nested message
    ''' loops.
    ''' </summary>
    <Test> Public Sub NouvelleFacture_DeuxLignesRemiseAcompteAvoir_SauveeDansLeFac()
        EcrireCoord()
        EcrireClient("Boulangerie Martin", "7")
        ' Coord.tsf already exists, so the start asks only for the start dialogs and not for the
        ' company details.
        Dim F = Demarrer()
        Repondre(AddressOf F.ButtonFacture.PerformClick,
                 Dlg(Of Factures)(Sub(X)
                                      ' Clicking the number label opens the InputBox, which the
                                      ' Saisie("F2026-001") answer fills. Actif then brings
                                      ' Factures back to the front so the next clicks reach it.
                                      Cliquer(X.LabelNumFact)
                                      Actif(X)
                                      X.Button2.PerformClick()
                                      X.ListBoxClient.SelectedIndex = 0
                                      ' Cliquer raises Click on the list, which loads the chosen
                                      ' client. The town label joins the client file's town and
                                      ' country lines with " - ".
                                      Cliquer(X.ListBoxClient)
                                      Assert.That(X.LabelClient.Text & " / " & X.LabelVille.Text, [Is].EqualTo("Boulangerie Martin / 4000 Liège - Belgique"))
                                      ' ButtonLancer shows PanelFact only once both the number and
                                      ' the client are set. The refusal test checks the case where
                                      ' the client is missing.
                                      X.ButtonLancer.PerformClick()
                                      Assert.That(X.PanelFact.Visible)
                                      ' Each click on a line's date opens a LigneFact that Ligne
                                      ' answers. The first line is 12,50 × 4 = 50, and the next
                                      ' assert checks that total.
                                      Cliquer(X.TxtDate1)
                                      Cliquer(X.TxtDate2)
                                      Assert.That(X.TxtT1.Text, [Is].EqualTo(FormatCurrency(50, 2)))
                                      ' ButCloFact opens ModuleDeFacturation. Its total with VAT
                                      ' is (50 + 100) × 1,21 = 181,5.
                                      X.ButCloFact.PerformClick()
                                  End Sub),
                 Saisie("F2026-001"), Ligne("12,50", "4", "Pains"), Ligne("100", "1", "Gâteau"),
                 Dlg(Of ModuleDeFacturation)(Sub(M)
                                                 Assert.That(M.LabelTOTAL1.Text, [Is].EqualTo(FormatCurrency(181.5, 2)))
                                                 M.TextBoxPourcentage.Text = "10"
                                                 M.TextBoxAccompte.Text = "20"
                                                 M.TextBoxAvoir.Text = "5"
                                                 M.ComboBoxMP.SelectedItem = "CASH"
                                                 ' The answer sets 10 % off, a 20 deposit and a 5
                                                 ' credit. Button2 accepts them and opens DerEtaFact.
                                                 M.Button2.PerformClick()
                                             End Sub),
                 Dlg(Of DerEtaFact)(Sub(D)
                                        ' The amount left to pay is worked out as 150 − 15 = 135
                                        ' before VAT, plus 28,35 VAT (21 %) gives 163,35, minus
                                        ' the 20 deposit and the 5 credit gives 138,35.
                                        Assert.That(D.LabelRp.Text, [Is].EqualTo(FormatCurrency(138.35, 2)))
                                        D.Button1.PerformClick()
                                    End Sub),
                 Msg("Facture n° : F2026-001 sauvée."), Dlg(Of PrintFact)(Sub(P) P.Button1.PerformClick()))
        ' Lines are trimmed before any comparison, so spaces around the stored values do not
        ' count.
        Dim Fac = File.ReadAllLines("F2026-001.fac").Select(Function(L) L.Trim())
        ' The file has 26 header lines and 30 invoice lines of 6 fields each: 26 + 180 = 206.
        Assert.That(Fac.Count, [Is].EqualTo(206))
        ' The address and VAT number come from the client file. Index 2 is today plus 30 days and
        ' index 3 is today. Then come 135 before VAT, the empty condition, rate 21, 163,35 with
        ' VAT, 28,35 VAT, 138,35 to pay, credit 5, percent 10, discount 15, deposit 20 and the
        ' payment mode.
        Assert.That(Fac.Take(18), [Is].EqualTo({"Rue Neuve, 12", "4000 Liège - Belgique", FormatDateTime(Today.AddDays(30), DateFormat.ShortDate), FormatDateTime(Today, DateFormat.ShortDate),
            "Boulangerie Martin", "135", "F2026-001", "", "21", "163,35", "28,35", "BE0987654321", "138,35", "5", "10", "15", "20", "CASH"}))
        ' Each invoice line is stored as date, description, unit price, quantity, reference and
        ' line total. The typed "12,50" is saved as "12,5".
        Assert.That(Fac.Skip(26).Take(12), [Is].EqualTo({"15-12-26", "Pains", "12,5", "4", "R4", "50", "15-12-26", "Gâteau", "100", "1", "R1", "100"}))
        Assert.That(File.ReadAllLines("ListeFact.tsf"), [Is].EqualTo({"F2026-001"}))
        Assert.That(File.ReadAllText("DerNumFac.tsf"), [Is].EqualTo("F2026-001"))
    End Sub

    ''' <summary>
    ''' Starts from a saved invoice whose header and lines are set up directly in the file.
    ''' </summary>
    <Test> Public Sub FactureExistante_AfficherModifierUneLigneSauverPuisSupprimer()
        EcrireCoord()
        EcrireFacture("F2026-001")
        ' a rate of 6 % kept from before the current 21 %, and a second line of 0,5 x 0,5
        Dim Lignes = File.ReadAllLines("F2026-001.fac")
        ' Index 8 holds the invoice's own VAT rate. Setting it to 6 shows that recalculation keeps
        ' this rate rather than the 21 from Coord.tsf.
        Lignes(8) = "6"
        ' Overwrites the second invoice line, which starts at index 32 (26 + 6).
        Array.Copy({"15-12-26", "Sel", "0,5", "0,5", "S01", "0,25"}, 0, Lignes, 32, 6)
        File.WriteAllLines("F2026-001.fac", Lignes)
        Dim F = Demarrer()
        Repondre(AddressOf F.ButtonFacture.PerformClick,
                 Dlg(Of Factures)(Sub(X)
                                      X.TabControl1.SelectedTab = X.TabPage2
                                      ' Button37 fills ListFacture from ListeFact.tsf. Selecting
                                      ' the first entry loads that invoice into the tab.
                                      X.Button37.PerformClick()
                                      X.ListFacture.SelectedIndex = 0
                                      Assert.That(X.LabelNumF.Text & " " & X.TRef1.Text & " " & X.Tdes1.Text & " " & X.TQ1.Text, [Is].EqualTo("F2026-001 P01 Pains 4"))
                                      ' The unit price and line total are shown as currency, while
                                      ' the quantity is shown as stored.
                                      Assert.That({X.TPu2.Text, X.TQ2.Text, X.TT2.Text}, [Is].EqualTo({FormatCurrency(0.5, 2), "0,5", FormatCurrency(0.25, 2)}))
                                      Cliquer(X.TDate1)
                                      Assert.That(X.TT1.Text, [Is].EqualTo(FormatCurrency(75, 2)))
                                      ' ButtonModifier opens ModuleDeFacturation, DerEtaFact, the
                                      ' saved message and PrintFact in that order, and rewrites
                                      ' the .fac file.
                                      X.ButtonModifier.PerformClick()
                                      Dim Fac = File.ReadAllLines("F2026-001.fac").Select(Function(L) L.Trim()).ToArray()
                                      Assert.That(Fac.Skip(26).Take(12), [Is].EqualTo({"15-12-26", "Pains", "12,5", "6", "P01", "75", "15-12-26", "Sel", "0,5", "0,5", "S01", "0,25"}))
                                      ' The new totals are worked out as 75 + 0,25 = 75,25, less
                                      ' the kept 10 % gives 67,725, plus 6 % VAT (4,0635) gives
                                      ' 71,7885. Deposit and credit are 0, so the amount to pay
                                      ' equals the total. The tolerance allows for floating-point
                                      ' rounding.
                                      Assert.That({CDbl(Fac(5)), CDbl(Fac(10)), CDbl(Fac(9)), CDbl(Fac(12))}, [Is].EqualTo({67.725, 4.0635, 71.7885, 71.7885}).Within(0.000001))
                                      Assert.That({Fac(8), Fac(14), Fac(17)}, [Is].EqualTo({"6", "10", "VIREMENT BANCAIRE"}))
                                      ' Saving a modified invoice adds no second entry to
                                      ' ListeFact.tsf.
                                      Assert.That(File.ReadAllLines("ListeFact.tsf"), [Is].EqualTo({"F2026-001"}))
                                      Actif(X)
                                      ' Supprimer asks for a Yes before it deletes the file and
                                      ' its entry in ListeFact.tsf.
                                      X.ButtonSupprimer.PerformClick()
                                      Assert.That(X.ListFacture.Items, [Is].Empty)
                                      X.Button5.PerformClick()
                                  End Sub),
                 Dlg(Of ModifFact)(Sub(L)
                                       ' ModifFact opens with the stored unit price and quantity,
                                       ' not the currency-formatted ones.
                                       Assert.That(L.TextPU.Text & " x " & L.TextQ.Text, [Is].EqualTo("12,5 x 4"))
                                       L.TextQ.Text = "6"
                                       L.ButtonValider.PerformClick()
                                   End Sub),
                 Dlg(Of ModuleDeFacturation)(Sub(M) M.Button2.PerformClick()), Dlg(Of DerEtaFact)(Sub(D) D.Button1.PerformClick()),
                 Msg("Facture n° : F2026-001 sauvée."), Dlg(Of PrintFact)(Sub(P) P.Button1.PerformClick()),
                 Msg("vous allez supprimer cette facture définitivement", DialogResult.Yes), Msg("Facture effacée."))
        Assert.That(File.Exists("F2026-001.fac"), [Is].False)
        Assert.That(File.ReadAllLines("ListeFact.tsf"), [Is].Empty)
    End Sub

    <Test> Public Sub Impression_ApercuChoixImprimanteEtDeuxCopiesEnPDF()
        EcrireCoord()
        EcrireFacture("F2026-002")
        ' PDF files go to the PDF folder in the user profile. Files already there are recorded so
        ' that only new ones count.
        Dim Dossier = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile), "PDF")
        Dim Avant = If(Directory.Exists(Dossier), Directory.GetFiles(Dossier, "*.pdf"), {})
        Dim F = Demarrer()
        Repondre(AddressOf F.ButtonFacture.PerformClick,
                 Dlg(Of Factures)(Sub(X)
                                      X.TabControl1.SelectedTab = X.TabPage2
                                      X.Button37.PerformClick()
                                      X.ListFacture.SelectedIndex = 0
                                      X.ButtonPrint.PerformClick()
                                  End Sub),
                 Dlg(Of PrintFact)(Sub(P)
                                       ' The preview is opened twice, and each time it must hold
                                       ' exactly one page. It is shown without blocking, so no
                                       ' answer is used for it.
                                       For Apercu = 1 To 2
                                           P.Button3.PerformClick()
                                           Assert.That(P.PrintPreviewDialog1.Visible)
                                           ' Pumps messages for about 50 × 20 ms = 1 s so the
                                           ' preview can draw its page.
                                           For Attente = 1 To 50 ' the preview draws its page
                                               Application.DoEvents()
                                               Threading.Thread.Sleep(20)
                                           Next
                                           ' page_infos is a non-public field read by reflection;
                                           ' its length gives the number of pages drawn.
                                           Dim Pages = GetType(PrintPreviewControl).GetField("page_infos", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                                           Assert.That(Pages.GetValue(P.PrintPreviewDialog1.Controls.OfType(Of PrintPreviewControl)().Single()), Has.Length.EqualTo(1))
                                           P.PrintPreviewDialog1.Close()
                                           Actif(P)
                                       Next
                                       ' One of the following clicks opens one more modal dialog.
                                       ' The final Dlg(Of Form) answer closes it with Cancel.
                                       P.Button4.PerformClick()
                                       Actif(P)
                                       ' Two copies are asked for, so Button2 is expected to
                                       ' produce two new PDF files.
                                       P.TextCopie.Text = "2"
                                       P.Button2.PerformClick()
                                   End Sub),
                 Dlg(Of Form)(Sub(D) D.DialogResult = DialogResult.Cancel))
        ' Printing carries on after the step returns, so the test waits up to 60 s, checking every
        ' 200 ms, until exactly two new files appear.
        Dim Fin = Now.AddSeconds(60), Nouveaux As String() = {}
        Do Until Nouveaux.Length = 2 OrElse Now > Fin
            Threading.Thread.Sleep(200)
            If Directory.Exists(Dossier) Then Nouveaux = Directory.GetFiles(Dossier, "*.pdf").Except(Avant).ToArray()
        Loop
        Assert.That(Nouveaux.Length, [Is].EqualTo(2))
    End Sub

    <Test> Public Sub EnTete_Refus_NumeroManquantRejeteOuExistant_ClientManquant()
        EcrireCoord()
        EcrireFacture("F2026-001")
        Dim F = Demarrer()
        Repondre(AddressOf F.ButtonFacture.PerformClick,
                 Dlg(Of Factures)(Sub(X)
                                      ' Lancer without a number shows the missing-number message.
                                      X.ButtonLancer.PerformClick()
                                      ' Two clicks on the number label are each refused, so the
                                      ' label stays empty. "a/b" is rejected by the file system
                                      ' and "F2026-001" already exists. The third click is
                                      ' accepted with "F2026-002".
                                      For Each Numero In {"a/b", "F2026-001"}
                                          Cliquer(X.LabelNumFact)
                                          Assert.That(X.LabelNumFact.Text, [Is].Empty)
                                      Next
                                      Cliquer(X.LabelNumFact)
                                      ' With a number but no client, Lancer refuses and PanelFact
                                      ' stays hidden.
                                      X.ButtonLancer.PerformClick()
                                      Assert.That(X.PanelFact.Visible, [Is].False)
                                      ' The first click on the VAT label is answered with "6" and
                                      ' accepted. The second is answered with "six", which is
                                      ' refused, so both the label and TVA keep 6.
                                      Cliquer(X.LabelTVAVal)
                                      Cliquer(X.LabelTVAVal)
                                      Assert.That(X.LabelTVAVal.Text & " " & TVA, [Is].EqualTo("6 6"))
                                      X.Close()
                                  End Sub),
                 Msg("Le numéro de facture est manquant."), Saisie("a/b"), Msg("Ce numéro a été rejeté par le système de fichier"),
                 Saisie("F2026-001"), Msg("Ce numéro de facture existe déjà."), Saisie("F2026-002"), Msg("La dénomination du client est manquante."),
                 Saisie("6"), Saisie("six"), Msg("Valeure invalide."))
    End Sub

    <Test> Public Sub EditeurDeLigne_RefuseUnNonNombre_AnnulerGardeLaLigne_QuantiteVideLEfface()
        EcrireCoord()
        Dim F = Demarrer()
        ' The refusal message opens while the first LigneFact answer is still running, so its
        ' answer sits right after that one in the queue.
        Repondre(AddressOf F.ButtonFacture.PerformClick,
                 Dlg(Of Factures)(Sub(X)
                                      Cliquer(X.TxtDate1)
                                      Assert.That(X.TxtT1.Text & " " & X.TxtQ1.Text, [Is].EqualTo(FormatCurrency(7.5, 2) & " 3"))
                                      ' The second editor is closed with Annuler, so "Thé" and 9
                                      ' are dropped and the line keeps 7,5 and "Café".
                                      Cliquer(X.TxtDate1)
                                      Assert.That(X.TxtT1.Text & " " & X.TxtDes1.Text, [Is].EqualTo(FormatCurrency(7.5, 2) & " Café"))
                                      ' In the third editor the quantity is emptied before
                                      ' Valider, which clears every field of the line.
                                      Cliquer(X.TxtDate1)
                                      Assert.That(X.TxtT1.Text & X.TxtDes1.Text & X.TxtRef1.Text & X.TxtDate1.Text, [Is].Empty)
                                      X.Close()
                                  End Sub),
                 Dlg(Of LigneFact)(Sub(L)
                                       L.TextDes.Text = "Café"
                                       L.TextPU.Text = "2,5"
                                       L.TextQ.Text = "trois"
                                       ' The non-numeric quantity keeps the editor open. The
                                       ' corrected "3" then gives 2,5 × 3 = 7,5.
                                       L.ButtonValider.PerformClick()
                                       Assert.That(L.Visible)
                                       L.TextQ.Text = "3"
                                       L.ButtonValider.PerformClick()
                                   End Sub), Msg("ce champs de donnée ne peut contenir que des chiffres."),
                 Dlg(Of LigneFact)(Sub(L)
                                       L.TextDes.Text = "Thé"
                                       L.TextQ.Text = "9"
                                       L.ButtonAnnuler.PerformClick()
                                   End Sub),
                 Dlg(Of LigneFact)(Sub(L)
                                       L.TextQ.Text = ""
                                       L.ButtonValider.PerformClick()
                                   End Sub))
    End Sub

    <Test> Public Sub ModuleDeFacturation_Refus_PourcentageAcompteAvoirEtLeurTotal()
        ' The globals and Facture.FactDetails are set to 100 before VAT, 21 VAT and 121 with VAT,
        ' so the dialog can be opened on its own.
        TVA = 21
        TotalHTVA = 100
        TotalTVA = 21
        TotalTVAC = 121
        Facture.FactDetails.TauxTva = 21
        Facture.FactDetails.HTVA = 100
        Facture.FactDetails.TVA = 21
        Facture.FactDetails.Total = 121
        Modifier = False
        Dim M As New ModuleDeFacturation
        ' ShowDialog opens the dialog itself, so it is the first answer.
        Repondre(AddressOf M.ShowDialog,
                 Dlg(Of ModuleDeFacturation)(Sub(X)
                                                 ' Each try is written as percent|deposit|credit. A
                                                 ' 130 credit or a 100 + 30 sum goes over 121. In the
                                                 ' last try, the 100 deposit passes alone, but half
                                                 ' off brings 121 down to 60,5.
                                                 For Each Essai In {"150|0|0", "-5|0|0", "0|200|0", "0|-1|0", "0|abc|0", "0|100|130", "0|0|-1", "0|100|30", "50|100|0"}
                                                     X.TextBoxPourcentage.Text = Essai.Split("|"c)(0)
                                                     X.TextBoxAccompte.Text = Essai.Split("|"c)(1)
                                                     X.TextBoxAvoir.Text = Essai.Split("|"c)(2)
                                                     X.Button2.PerformClick()
                                                 Next
                                                 ' Button3 leaves the dialog without keeping any
                                                 ' value.
                                                 X.Button3.PerformClick()
                                             End Sub),
                 Msg("Le pourcentage est invalide."), Msg("Le pourcentage est invalide."),
                 Msg("L'acompte ne peut pas dépasser le montant de la facture."), Msg("L'acompte est invalide."), Msg("L'acompte est invalide."),
                 Msg("L'avoir ne peut pas dépasser le montant de la facture."), Msg("Avoir invalide."),
                 Msg("Le total de l'avoir et de l'accompte ne peut pas dépasser le montant de la facture."),
                 Msg("Le total de l'avoir et de l'accompte ne peut pas dépasser le montant de la facture."))
        ' Neither the refusals nor the leave change the totals, and no .fac file is written.
        Assert.That({TotalHTVA, TotalTVA, TotalTVAC}, [Is].EqualTo({100, 21, 121}))
        Assert.That(Directory.GetFiles(".", "*.fac"), [Is].Empty)
    End Sub
End Class
