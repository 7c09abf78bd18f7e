''' <summary>The main window: start and trial, company details, about/activation, help, links, conditions, quit.</summary>
Public Class Form1Tests
    Inherits Dialogues

    ''' <summary>
    ''' On a first start the details message opens, and the conditions dialog opens because the
    ''' trial marker is missing.
    ''' </summary>
    <Test> Public Sub Demarrage_EcritPuisLitLeMarqueur_CreeLesFichiers_OuvreLesCoordonnees()
        Dim F = Demarrer(Msg("VOUS DEVEZ EN PREMIER LIEU INTRODUIRE VOS DONNEES"))
        ' Facture and Clients stay disabled until the company details are saved.
        Assert.That(F.PanelCoord.Visible And Not F.ButtonFacture.Enabled And Not F.ButtonClients.Enabled)
        For Each Fichier In {"NumCli.tsf", "DerNumCli.tsf", "DenomCli.tsf", "DerNumFac.tsf", "Stock.sto", "ListeFact.tsf", "Coord.tsf", "Code.tsf"}
            Assert.That(File.Exists(Fichier), Fichier)
        Next
        Assert.That(Version, [Is].EqualTo("Fact1-SH"))
        ' The marker's first line is the first start's date. The second start reads it back and
        ' names the trial's end 15 days later.
        Dim Debut = CDate(File.ReadAllLines(Marqueur)(0))
        F.Close()

        ' The marker now exists, so this start opens no conditions dialog.
        Dim G As New Form1
        Repondre(AddressOf G.Show, Dlg(Of Splash)(),
                 Msg("pour la première fois le " & Debut & " et la période d'essai vient à terme le " & Debut.AddDays(15) & "."),
                 Msg("VOUS DEVEZ EN PREMIER LIEU"))
    End Sub

    ''' <summary>
    ''' The marker lies outside the scratch folder and is kept between tests. Its bytes are saved
    ''' here and written back in Finally.
    ''' </summary>
    <Test> Public Sub DemoExpiree_FermeLeProgrammeApresSonMessage()
        Demarrer(Msg("VOUS DEVEZ EN PREMIER LIEU")).Close()
        Dim Original = File.ReadAllBytes(Marqueur)
        Try
            ' A start date 16 days ago is past the 15-day trial. AProposDe then opens, and
            ' quitting it disposes Form1.
            File.WriteAllText(Marqueur, FormatDateTime(Today.AddDays(-16), DateFormat.ShortDate) & vbCrLf)
            Dim F As New Form1
            Repondre(AddressOf F.Show, Dlg(Of Splash)(),
                     Msg("Vous avez dépassé le délai d'utilisation de la version de démonstration"),
                     Dlg(Of AProposDe)(Sub(A) A.ButtonQuitter.PerformClick()))
            Assert.That(F.IsDisposed)
        Finally
            File.WriteAllBytes(Marqueur, Original)
        End Try
    End Sub

    <Test> Public Sub Coordonnees_TesterEtSauver_EcriventCoordTsfEtLeTauxDeTVA()
        Dim F = Demarrer(Msg("VOUS DEVEZ EN PREMIER LIEU"))
        F.TextDenomination.Text = "Atelier Dupont"
        F.TextRue.Text = "Rue Haute 5"
        F.TextVille.Text = "1000 Bruxelles"
        F.TextPays.Text = "Belgique"
        F.TextTVA.Text = "BE0123456789"
        F.TextCB.Text = "BE71 0961 2345 6769"
        ' Tester turns the "21.5" typed with a point into "21,5". The rate is then retyped so that
        ' Save is checked for the same conversion.
        F.TextTauxTVA.Text = "21.5"
        Repondre(AddressOf F.ButtonTester.PerformClick, Msg("Le taux de TVA entré est de 21,5%"))
        Assert.That(F.TextTauxTVA.Text, [Is].EqualTo("21,5"))
        F.TextTauxTVA.Text = "21.5"
        Repondre(AddressOf F.ButtonSave.PerformClick, Msg("Vos coordonnées ont bien été sauvées"))
        ' The three fields left blank are written as empty lines, and the rate is written last.
        Assert.That(File.ReadAllLines("Coord.tsf"), [Is].EqualTo({"Atelier Dupont", "Rue Haute 5", "1000 Bruxelles", "Belgique", "BE0123456789", "", "", "", "BE71 0961 2345 6769", "21,5"}))
        Assert.That(TVA, [Is].EqualTo(21.5))
        Assert.That(Not F.PanelCoord.Visible And F.ButtonFacture.Enabled And F.ButtonClients.Enabled)

        F.ButtonCoord.PerformClick()
        Assert.That(F.PanelCoord.Visible And F.TextVille.Text = "1000 Bruxelles" And F.TextTauxTVA.Text = "21,5")
        F.Close()
        ' TVA is cleared so that the next start must read it back from Coord.tsf, and the details
        ' panel stays hidden.
        TVA = 0
        Assert.That(Demarrer().PanelCoord.Visible, [Is].False)
        Assert.That(TVA, [Is].EqualTo(21.5))
    End Sub

    ''' <summary>
    ''' Each Save stops at the first missing field, in the order name, street, town, country. An
    ''' empty rate is reported as set to 0 %.
    ''' </summary>
    <Test> Public Sub Coordonnees_Refus()
        Dim F = Demarrer(Msg("VOUS DEVEZ EN PREMIER LIEU"))
        Repondre(AddressOf F.ButtonSave.PerformClick, Msg("Vous devez fournir une dénomination."))
        F.TextDenomination.Text = "Atelier Dupont"
        Repondre(AddressOf F.ButtonSave.PerformClick, Msg("Vous devez fournir une adresse."))
        F.TextRue.Text = "Rue Haute 5"
        Repondre(AddressOf F.ButtonSave.PerformClick, Msg("Vous devez fournir une adresse complète."))
        F.TextVille.Text = "1000 Bruxelles"
        Repondre(AddressOf F.ButtonSave.PerformClick, Msg("Vous devez fournir le pays de facturation."))
        F.TextPays.Text = "Belgique"
        Repondre(AddressOf F.ButtonSave.PerformClick, Msg("celui-ci a été mit à 0%"))
        F.TextTauxTVA.Text = "vingt"
        Repondre(AddressOf F.ButtonSave.PerformClick, Msg("La valeure introduite est inadéquate pour un taux de TVA."))
        Repondre(AddressOf F.ButtonTester.PerformClick, Msg("La valeure introduite est inadéquate pour un taux de TVA."))
        ' Coord.tsf, made at the first start, stays empty through every refusal.
        Assert.That(New FileInfo("Coord.tsf").Length, [Is].EqualTo(0))
    End Sub

    <Test> Public Sub AProposDe_MontreLaDemo_ActivationRefuseUnMauvaisCodeEtUnLoginCourt()
        EcrireCoord()
        Dim F = Demarrer()
        Dim Original = File.ReadAllBytes(Marqueur)
        Try
            Repondre(AddressOf F.ButtonAProposDe.PerformClick,
                Dlg(Of AProposDe)(Sub(A)
                                      Assert.That(A.LabelEtat.Text, [Is].EqualTo("Version standard en démo."))
                                      Assert.That(A.ButtonActiver.Enabled And A.ButtonAchat.Enabled)
                                      ' Each click on ButtonActiver opens an InCode dialog. Both
                                      ' tries are refused, and the short login first gets
                                      ' "Opération invalide.".
                                      A.ButtonActiver.PerformClick()
                                      A.ButtonActiver.PerformClick()
                                      A.ButtonQuitter.PerformClick()
                                  End Sub),
                Activer("client@exemple.be", "1-2-3"), Msg("Les informations d'activations fournies ne sont pas valables."),
                Activer("abc", "0"), Msg("Opération invalide."), Msg("Les informations d'activations fournies ne sont pas valables."))
        Finally
            ' an activation would have removed the trial marker: it is put back as it was
            File.WriteAllBytes(Marqueur, Original)
        End Try
        ' After the refused activations, Version and Code.tsf are unchanged.
        Assert.That(Version, [Is].EqualTo("Fact1-SH"))
        Assert.That(New FileInfo("Code.tsf").Length, [Is].EqualTo(0))
    End Sub

    <Test> Public Sub AideLiensConditionsQuitter()
        EcrireCoord()
        Dim F = Demarrer()
        ' aide.htm is copied from the test folder, since the help buttons open it from the current
        ' folder.
        File.Copy(Path.Combine(TestContext.CurrentContext.TestDirectory, "aide.htm"), "aide.htm")
        Dim A As New AProposDe
        A.Show()
        Dim Ouverts = Ouvrir(AddressOf F.ButtonAide.PerformClick, AddressOf A.Button1.PerformClick, AddressOf A.ButtonAchat.PerformClick,
                             AddressOf A.ButtonPrix.PerformClick, AddressOf A.Button2.PerformClick)
        Assert.That(Ouverts(0), Does.EndWith("/aide.htm"))
        Assert.That(Ouverts.Skip(1), [Is].EqualTo({"mailto:info@obtalia.example?subject=En provenance de FactBE1",
            "https://www.yaskifo.com/order.asp?ID=YOUR_PRODUCT_ID", "http://www.obtalia.example/pfbe1.htm", "http://www.obtalia.example"}))
        A.Close()
        Repondre(AddressOf F.ButtonFacture.PerformClick,
                 Dlg(Of Factures)(Sub(X)
                                      ' The Factures dialog has two help buttons, one on each tab,
                                      ' and both open the same aide.htm.
                                      Dim Aides = Ouvrir(AddressOf X.Button6.PerformClick, Sub()
                                                                                             X.TabControl1.SelectedTab = X.TabPage2
                                                                                             X.ButtonAide.PerformClick()
                                                                                         End Sub)
                                      Assert.That(Aides.Length = 2 AndAlso Aides.All(Function(O) O.EndsWith("/aide.htm")))
                                      X.Close()
                                  End Sub))
        ' Once aide.htm is gone, the help button reports it missing instead of opening anything.
        File.Delete("aide.htm")
        Repondre(AddressOf F.ButtonAide.PerformClick, Msg("Fichier d'aide introuvable."))

        Repondre(AddressOf F.ButtonCondi.PerformClick, Dlg(Of Condi)(
            Sub(C)
                ' The conditions text names the 15-day trial.
                Assert.That(C.TextConditions.Text, Does.Contain("15 jours"))
                C.ButtonFermer.PerformClick()
            End Sub))
        F.Button1.PerformClick()
        Assert.That(F.IsDisposed)
    End Sub

    ''' <summary>
    ''' Answers an InCode dialog with a login and a code, then clicks ButtonActiver.
    ''' </summary>
    Private Shared Function Activer(ByVal Login As String, ByVal Code As String) As Action(Of Form)
        Return Dlg(Of InCode)(Sub(I)
                                  I.TextLog.Text = Login
                                  I.TextCode.Text = Code
                                  I.ButtonActiver.PerformClick()
                              End Sub)
    End Function

    ''' <summary>What the desktop's opener stand-in receives from each click, in order.</summary>
    Protected Shared Function Ouvrir(ByVal ParamArray Clics() As Action) As String()
        ' OPENER_LOG names the file the opener appends one line to per call. Lines already there
        ' are skipped.
        Dim Journal = Environment.GetEnvironmentVariable("OPENER_LOG")
        Dim Avant = If(File.Exists(Journal), File.ReadAllLines(Journal).Length, 0)
        Dim Lignes As String() = {}
        For Each Clic In Clics
            Clic()
            ' After each click the test waits up to 10 s until the log holds more lines than that
            ' click's position in Clics, which is one line for each click so far.
            Dim Fin = Now.AddSeconds(10)
            Do
                Threading.Thread.Sleep(50)
                If File.Exists(Journal) Then Lignes = File.ReadAllLines(Journal).Skip(Avant).ToArray()
            Loop Until Lignes.Length > Array.IndexOf(Clics, Clic) OrElse Now > Fin
        Next
        ' Strips the "opened: " prefix, so each entry is just the path or link that was passed to
        ' the opener.
        Return Lignes.Select(Function(L) L.Replace("opened: ", "")).ToArray()
    End Function
End Class
