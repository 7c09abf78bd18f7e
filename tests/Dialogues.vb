Imports System.Reflection

''' <summary>
''' Test helpers: each test runs in a scratch data folder of its own, and answers the modal
''' dialogs (MsgBox, InputBox, ShowDialog) that a step opens, in the order they open.
''' </summary>
Public MustInherit Class Dialogues

    Private Shared Dossier As String
    Private Attente As Queue(Of Action(Of Form))
    Private Traites As List(Of Form)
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

    ''' <summary>Company details as Form1's "Sauver" writes them (VAT rate 21 %).</summary>
    Protected Shared Sub EcrireCoord()
        File.WriteAllLines("Coord.tsf", {"Atelier Dupont", "Rue Haute 5", "1000 Bruxelles", "Belgique", "BE0123456789", "RC 123", "", "", "BE71 0961 2345 6769", "21"})
    End Sub

    ''' <summary>Runs Etape, giving each modal dialog it opens to the next answer; fails on any other dialog.</summary>
    Protected Sub Repondre(ByVal Etape As Action, ByVal ParamArray Reponses() As Action(Of Form))
        Attente = New Queue(Of Action(Of Form))(Reponses)
        Traites = Application.OpenForms.Cast(Of Form)().ToList()
        Erreurs = New List(Of String)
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
        Dim Dialogue = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(F) F.Visible AndAlso F.Modal AndAlso Not Traites.Contains(F))
        If Dialogue Is Nothing OrElse sender IsNot Veilleur Then Exit Sub
        Veilleur.Stop()
        Traites.Add(Dialogue)
        Veiller()
        Try
            If Attente.Count = 0 Then Throw New AssertionException("dialogue inattendu")
            Attente.Dequeue()(Dialogue)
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

    ''' <summary>A form of type T, handed to Faire (which closes it, or lets it close by itself).</summary>
    Protected Shared Function Dlg(Of T As Form)(Optional ByVal Faire As Action(Of T) = Nothing) As Action(Of Form)
        Return Sub(F)
                   Assert.That(F, [Is].InstanceOf(Of T)())
                   If Faire IsNot Nothing Then Faire(CType(F, T))
               End Sub
    End Function

    ''' <summary>Raises a control's Click, as a mouse click on it does.</summary>
    Protected Shared Sub Cliquer(ByVal C As Control)
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(C, {EventArgs.Empty})
    End Sub
End Class
