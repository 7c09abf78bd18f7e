''' <summary>NouveauClient, as Form1's "Clients" button opens it.</summary>
Public Class ClientsTests
    Inherits Dialogues

    ''' <summary>
    ''' Runs one client through creation, viewing, editing, last-number lookup and deletion,
    ''' checking the files on disk after each dialog closes.
    ''' </summary>
    <Test> Public Sub Clients_CreerAfficherModifierDernierNumeroSupprimer()
        EcrireCoord()
        Dim F = Demarrer()
        ' The messages passed after the dialog handler are expected in the order listed, each one
        ' answering the box that the click raises.
        Repondre(AddressOf F.ButtonClients.PerformClick,
                 Dlg(Of NouveauClient)(Sub(C)
                                           C.TextBoxDenomination.Text = "Boulangerie Martin"
                                           C.TextBox1.Text = "Jean Martin"
                                           C.TextBox3.Text = "Rue Neuve 12"
                                           C.TextBox4.Text = "4000 Liège"
                                           C.TextBox5.Text = "Belgique"
                                           C.TextBox11.Text = "7"
                                           C.ButtonSave.PerformClick()
                                       End Sub), Msg("Sauvegarde effective."))
        ' The record is twelve lines: name, contact, a fixed "-", street, town, country, five
        ' blank fields, then the client number last.
        Assert.That(File.ReadAllLines("Boulangerie Martin.tsn"), [Is].EqualTo({"Boulangerie Martin", "Jean Martin", "-", "Rue Neuve 12", "4000 Liège", "Belgique", "", "", "", "", "", "7"}))
        Assert.That(File.ReadAllLines("DenomCli.tsf"), [Is].EqualTo({"Boulangerie Martin"}))
        Assert.That(File.ReadAllLines("NumCli.tsf"), [Is].EqualTo({"7"}))
        Assert.That(File.ReadAllLines("DerNumCli.tsf"), [Is].EqualTo({"7"}))
        ' Saving leaves no .ttt file in the folder.
        Assert.That(Directory.GetFiles(".", "*.ttt"), [Is].Empty)

        Repondre(AddressOf F.ButtonClients.PerformClick,
                 Dlg(Of NouveauClient)(Sub(C)
                                           C.TabControl1.SelectedTab = C.TabPage2
                                           C.ListBoxClient.SelectedIndex = 0
                                           ' Selecting index 0 on the second tab fills the detail
                                           ' boxes from the saved record.
                                           Assert.That(C.TextRue.Text & " " & C.TextVille.Text & " " & C.TextNumCli.Text, [Is].EqualTo("Rue Neuve 12 4000 Liège 7"))
                                           C.TextTel.Text = "04 123 45 67"
                                           C.Button3.PerformClick()
                                       End Sub), Msg("Modification(s) effectuée(s)."))
        ' Index 6 is the seventh line, blank after creation, which now holds the phone number
        ' typed into TextTel.
        Assert.That(File.ReadAllLines("Boulangerie Martin.tsn")(6), [Is].EqualTo("04 123 45 67"))

        Repondre(AddressOf F.ButtonClients.PerformClick,
                 Dlg(Of NouveauClient)(Sub(C)
                                           C.ButtonDernierNumero.PerformClick()
                                           C.TabControl1.SelectedTab = C.TabPage2
                                           C.Button2.PerformClick()
                                           C.ListBoxClient.SelectedIndex = 0
                                           ' The confirmation is answered Yes, so the delete goes
                                           ' through and the list then empties.
                                           C.ButtonSupprimer.PerformClick()
                                           Assert.That(C.ListBoxClient.Items, [Is].Empty)
                                           C.Button4.PerformClick()
                                       End Sub),
                 Msg("Le dernier numéro de client utilisé est le : 7"), Msg("Le dernier numéro de client utilisé est le : 7"),
                 Msg("vous allez supprimer ce client définitivement", DialogResult.Yes), Msg("Client effacé."))
        Assert.That(File.Exists("Boulangerie Martin.tsn"), [Is].False)
        ' Deletion removes the client from both DenomCli.tsf and NumCli.tsf as well as deleting
        ' its .tsn file.
        Assert.That(File.ReadAllLines("DenomCli.tsf").Concat(File.ReadAllLines("NumCli.tsf")), [Is].Empty)
    End Sub

    <Test> Public Sub Clients_Refus()
        EcrireCoord()
        ' Seeds "Boulangerie Martin" with number 7 so that the last two attempts collide with an
        ' existing name and number.
        EcrireClient("Boulangerie Martin", "7")
        Dim F = Demarrer()
        Repondre(AddressOf F.ButtonClients.PerformClick,
                 Dlg(Of NouveauClient)(Sub(C)
                                           ' Each attempt is "name|number"; in order they hit the
                                           ' forbidden dot, the empty name, the empty number, the
                                           ' taken name and the taken number, one message each.
                                           For Each Essai In {"Martin et Fils.|8", "|8", "Martin et Fils|", "Boulangerie Martin|8", "Martin et Fils|7"}
                                               C.TextBoxDenomination.Text = Essai.Split("|"c)(0)
                                               C.TextBox11.Text = Essai.Split("|"c)(1)
                                               C.ButtonSave.PerformClick()
                                           Next
                                           C.ButtonAnnuler.PerformClick()
                                       End Sub),
                 Msg("La dénomination contient des caractères interdits."), Msg("Pas de dénomination introduite"),
                 Msg("Pas de numéro de client introduit"), Msg("Cette dénomination client existe déjà."), Msg("Ce numéro de client existe déjà."))
        ' No refused attempt touched the name index or created a second record file.
        Assert.That(File.ReadAllLines("DenomCli.tsf"), [Is].EqualTo({"Boulangerie Martin"}))
        Assert.That(Directory.GetFiles(".", "*.tsn").Length, [Is].EqualTo(1))
    End Sub
End Class
