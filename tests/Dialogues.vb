Imports System.Reflection

''' <summary>
''' Test helpers: each test runs in a scratch data folder of its own, and answers the modal
''' dialogs (MsgBox, InputBox, ShowDialog) that a step opens, in the order they open.
''' </summary>
Public MustInherit Class Dialogues

    Private Shared Dossier As String
    Private Attente As Queue(Of Action(Of Form))
    Private Traites As List(Of Form)
    Private Repondus As Dictionary(Of Form, Date)
    Private Erreurs As List(Of String)
    Private Veilleur As Timer

    ''' <summary>The trial marker, where Form1 keeps it when Windows' system folder is missing.</summary>
    Protected Shared ReadOnly Marqueur As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData), "FBEACT.DLL")

    <SetUp> Public Sub DossierNeuf()
        Dossier = Path.Combine(Path.GetTempPath(), "factbe-tests", Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(Dossier)
        ChDir(Dossier)
    End Sub

    <TearDown> Public Sub ToutFermer()
        FileSystem.Reset()
        For Each F As Form In Application.OpenForms.Cast(Of Form)().ToArray()
            F.Dispose()
        Next
        ChDir(Path.GetTempPath())
        Directory.Delete(Dossier, True)
    End Sub

    ''' <summary>Starts the program as its Main does, answering the start's dialogs, then Suite.</summary>
    Protected Function Demarrer(ByVal ParamArray Suite() As Action(Of Form)) As Form1
        Dim F As New Form1
        Dim Reponses As New List(Of Action(Of Form)) From {
            Dlg(Of Splash)(Sub(S) Assert.That(S.LabelTitre.Text, [Is].EqualTo(F.Text))),
            Msg("Vous avez mis en route le logiciel pour la première fois le ")}
        If Not File.Exists(Marqueur) Then Reponses.Add(Dlg(Of Condi)(Sub(C) C.ButtonFermer.PerformClick()))
        Reponses.AddRange(Suite)
        Repondre(AddressOf F.Show, Reponses.ToArray())
        Return F
    End Function

    ''' <summary>A client as NouveauClient's "Enregistrer" writes it, with its index entries.</summary>
    Protected Shared Sub EcrireClient(ByVal Nom As String, ByVal Numero As String)
        File.WriteAllLines(Nom & ".tsn", {Nom, "Jean Martin", "BE0987654321", "Rue Neuve, 12", "4000 Liège", "Belgique", "", "", "", "", "", Numero})
        File.AppendAllLines("NumCli.tsf", {Numero})
        File.AppendAllLines("DenomCli.tsf", {Nom})
        File.WriteAllLines("DerNumCli.tsf", {Numero})
    End Sub

    ''' <summary>A saved invoice as DerEtaFact's "Valider" writes it: 4 x 12,50 at 21 %, 10 % off.</summary>
    Protected Shared Sub EcrireFacture(ByVal Numero As String)
        Dim Lignes As New List(Of String) From {"Rue Neuve 12", "4000 Liège - Belgique", "14-01-27", "15-12-26", "Boulangerie Martin", "45",
            Numero, "Payable à 30 jours", "21", "54,45", "9,45", "BE0987654321", "54,45", "0", "10", "5", "0", "VIREMENT BANCAIRE", "0", "0", "0", "0", "", "", "", "",
            "15-12-26", "Pains", "12,5", "4", "P01", "50"}
        For I = 2 To 30
            Lignes.AddRange({"", "", "0", "0", "", "0"})
        Next
        File.WriteAllLines(Numero & ".fac", Lignes)
        File.AppendAllLines("ListeFact.tsf", {Numero})
    End Sub

    ''' <summary>Company details as Form1's "Sauver" writes them (VAT rate 21 %).</summary>
    Protected Shared Sub EcrireCoord()
        File.WriteAllLines("Coord.tsf", {"Atelier Dupont", "Rue Haute 5", "1000 Bruxelles", "Belgique", "BE0123456789", "RC 123", "", "", "BE71 0961 2345 6769", "21"})
    End Sub

    ''' <summary>Runs Etape, giving each modal dialog it opens to the next answer; fails on any other dialog.</summary>
    Protected Sub Repondre(ByVal Etape As Action, ByVal ParamArray Reponses() As Action(Of Form))
        Attente = New Queue(Of Action(Of Form))(Reponses)
        Traites = Application.OpenForms.Cast(Of Form)().ToList()
        Erreurs = New List(Of String)
        Repondus = New Dictionary(Of Form, Date)
        Veiller()
        Try
            Etape()
        Finally
            Veilleur.Stop()
        End Try
        If Attente.Count > 0 Then Erreurs.Add(Attente.Count & " dialogue(s) attendu(s) jamais ouvert(s)")
        If Erreurs.Count > 0 Then Assert.Fail(String.Join(vbLf, Erreurs))
    End Sub

    ' A new timer for each answer: the one whose tick is running stays busy while its answer runs.
    Private Sub Veiller()
        Veilleur = New Timer With {.Interval = 50}
        AddHandler Veilleur.Tick, AddressOf Regarder
        Veilleur.Start()
    End Sub

    Private Sub Regarder(ByVal sender As Object, ByVal e As EventArgs)
        If sender IsNot Veilleur Then Exit Sub
        ' a dialog still open 10 s after its answer would hang the test: it is closed and reported
        For Each Reste In Repondus.Where(Function(R) R.Key.Visible AndAlso Now > R.Value.AddSeconds(10)).ToArray()
            Erreurs.Add("resté ouvert : " & Reste.Key.GetType().Name & " " & Texte(Reste.Key))
            Repondus.Remove(Reste.Key)
            Reste.Key.DialogResult = DialogResult.Cancel
        Next
        Dim Dialogue = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(F) F.Visible AndAlso F.Modal AndAlso Not Traites.Contains(F))
        If Dialogue Is Nothing Then Exit Sub
        Veilleur.Stop()
        Traites.Add(Dialogue)
        Veiller()
        Try
            If Attente.Count = 0 Then Throw New AssertionException("dialogue inattendu")
            Attente.Dequeue()(Dialogue)
            Repondus(Dialogue) = Now
        Catch Ex As Exception
            Erreurs.Add(Ex.Message & " (" & Dialogue.GetType().Name & " " & Texte(Dialogue) & ")")
            If Not Dialogue.IsDisposed Then Dialogue.DialogResult = DialogResult.Cancel
        End Try
    End Sub

    Private Shared Function Texte(ByVal F As Form) As String
        Dim Champ = F.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
        If Champ Is Nothing Then Return "'" & F.Text & "'"
        Return "'" & CStr(Champ.GetValue(F)) & "'"
    End Function

    ''' <summary>A MsgBox whose text holds Attendu, answered with Reponse.</summary>
    Protected Shared Function Msg(ByVal Attendu As String, Optional ByVal Reponse As DialogResult = DialogResult.OK) As Action(Of Form)
        Return Sub(F)
                   Assert.That(Texte(F), Does.Contain(Attendu))
                   F.DialogResult = Reponse
               End Sub
    End Function

    ''' <summary>An InputBox, answered with Valeur.</summary>
    Protected Shared Function Saisie(ByVal Valeur As String) As Action(Of Form)
        Return Sub(F)
                   Assert.That(F.GetType(), [Is].EqualTo(GetType(Form)))
                   F.Controls.OfType(Of TextBox)().Single().Text = Valeur
                   F.AcceptButton.PerformClick()
               End Sub
    End Function

    ''' <summary>A form of type T, made active as a user's click makes it, handed to Faire (which closes it, or lets it close by itself).</summary>
    Protected Shared Function Dlg(Of T As Form)(Optional ByVal Faire As Action(Of T) = Nothing) As Action(Of Form)
        Return Sub(F)
                   Assert.That(F, [Is].InstanceOf(Of T)())
                   If Faire Is Nothing Then Exit Sub
                   Actif(F)
                   Faire(CType(F, T))
               End Sub
    End Function

    ''' <summary>Waits until F is the active window, as it is when a user clicks in it.</summary>
    Protected Shared Sub Actif(ByVal F As Form)
        F.Activate()
        Dim Fin = Now.AddSeconds(5)
        Do Until Form.ActiveForm Is F OrElse Now > Fin
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
    End Sub

    ''' <summary>Raises a control's Click, as a mouse click on it does.</summary>
    Protected Shared Sub Cliquer(ByVal C As Control)
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(C, {EventArgs.Empty})
    End Sub
End Class
