''' <summary>
''' Maintains a flat-file client register through one form: each client lives in a text file named
''' after its denomination with the extension .tsn, holding twelve lines in a fixed order, while
''' DenomCli.tsf and NumCli.tsf list the saved denominations and client numbers and DerNumCli.tsf
''' holds the last number saved. Saving a new client stages the text boxes in VariableRecord.Client,
''' checks the name and number against the file system and the list files, then writes the record
''' and updates all three list files. Selecting a name in the list loads its record into a second
''' set of text boxes, from which it can be rewritten in place or deleted. Each handler opens file
''' number 1 (and 2 when filtering) and closes it within the same call, so no file stays open
''' between events.
''' </summary>
Public Class NouveauClient

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Button1, ButtonAnnuler and Button4 each close the form without writing any file, so unsaved
    ''' input is discarded.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub ButtonAnnuler_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonAnnuler.Click
        Me.Close()
    End Sub

    Private Sub ButtonSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSave.Click
        Dim iPos As Byte
        Dim sCar As String
        Dim bOkFile As Boolean
        Dim sLine As String
        Dim bDejaDansCli As Boolean

        ' bOkFile starts true and turns false on any of the six forbidden characters; for example
        ' "A.B" fails at position 2, though the loop still scans to the end.
        bOkFile = True
        For iPos = 1 To Len(TextBoxDenomination.Text)
            sCar = Mid$(TextBoxDenomination.Text, iPos, 1)
            If sCar = "." Or _
               sCar = "," Or _
               sCar = ":" Or _
               sCar = ";" Or _
               sCar = "/" Or _
               sCar = "\" Then
                bOkFile = False
            End If
        Next iPos
        If bOkFile = False Then
            MsgBox("La dénomination contient des caractères interdits. (. , : ; / \)", MsgBoxStyle.Critical)
            Exit Sub
        End If

        ' An empty VAT number is stored as "-", so the third line of the record is never empty;
        ' Button3_Click does the same.
        If TextBox2.Text = "" Then
            TextBox2.Text = "-"
        End If

        ' VariableRecord.Client is filled before the emptiness checks below, so a rejected save
        ' still leaves these values in the shared record.
        VariableRecord.Client.Denomination = TextBoxDenomination.Text
        VariableRecord.Client.Nom = TextBox1.Text
        VariableRecord.Client.TVA = TextBox2.Text
        VariableRecord.Client.Rue = TextBox3.Text
        VariableRecord.Client.Ville = TextBox4.Text
        VariableRecord.Client.Pays = TextBox5.Text
        VariableRecord.Client.Tel = TextBox6.Text
        VariableRecord.Client.Fax = TextBox7.Text
        VariableRecord.Client.Mail = TextBox8.Text
        VariableRecord.Client.Internet = TextBox9.Text
        VariableRecord.Client.Remarques = TextBox10.Text
        VariableRecord.Client.NumCli = TextBox11.Text

        If Len(VariableRecord.Client.Denomination) = 0 Then
            MsgBox("Pas de dénomination introduite, celle-ci est indispensable.", MsgBoxStyle.Critical, "Fact.BE")
            Exit Sub
        End If

        If Len(VariableRecord.Client.NumCli) = 0 Then
            MsgBox("Pas de numéro de client introduit, celui-ci est indispensable.", MsgBoxStyle.Critical, "Fact.BE")
            Exit Sub
        End If

        ' On Error Resume Next stays in effect for the rest of this handler, and each probe reads
        ' Err.Number right after the call it guards.
        On Error Resume Next
        ' voir si le nom du client peut faire office de nom de fichier
        FileOpen(1, VariableRecord.Client.Denomination & ".ttt", OpenMode.Output, OpenAccess.Write)
        If Err.Number <> 0 Then
            MsgBox("Cette dénomination a été rejetée par le système de fichier, vous devez éviter les caractères spéciaux.", MsgBoxStyle.Critical)
            Exit Sub
        End If
        ' The name proved usable as a file name, so the empty probe file is closed and deleted.
        FileClose(1)
        Kill(VariableRecord.Client.Denomination & ".ttt")

        ' vérifier si ce nom de client n'existe pas déjà
        On Error Resume Next
        ' Opening for reading succeeds only when <Denomination>.tsn already exists, so Err.Number
        ' of 0 means a duplicate name, and the handle is closed before leaving.
        FileOpen(1, VariableRecord.Client.Denomination & ".tsn", OpenMode.Input, OpenAccess.Read)
        If Err.Number = 0 Then
            MsgBox("Cette dénomination client existe déjà.", MsgBoxStyle.Critical)
            FileClose(1)
            Exit Sub
        End If

        ' voir si le numéro de client n'existe pas déjà
        bDejaDansCli = False
        ' A length of 0 means NumCli.tsf holds no number yet, so the scan is skipped; otherwise
        ' the loop stops at the first exact match.
        If FileLen("NumCli.tsf") = 0 Then
            bDejaDansCli = False
        Else
            FileOpen(1, "NumCli.tsf", OpenMode.Input, OpenAccess.Read)
            Do While EOF(1) = False
                Input(1, sLine)
                If sLine = VariableRecord.Client.NumCli Then
                    bDejaDansCli = True
                    Exit Do
                End If
            Loop
            FileClose(1)
        End If
        If bDejaDansCli Then
            MsgBox("Ce numéro de client existe déjà.", MsgBoxStyle.Critical)
            Exit Sub
        End If

        ' créer le fichier client
        FileOpen(1, VariableRecord.Client.Denomination & ".tsn", OpenMode.Output, OpenAccess.Write)
        ' The twelve lines are written in the order ListBoxClient_SelectedIndexChanged reads them
        ' back, Denomination first and NumCli twelfth; adding or moving a field needs the same
        ' change there and in Button3_Click.
        PrintLine((1), CType(VariableRecord.Client.Denomination, String))
        PrintLine((1), CType(VariableRecord.Client.Nom, String))
        PrintLine((1), CType(VariableRecord.Client.TVA, String))
        PrintLine((1), CType(VariableRecord.Client.Rue, String))
        PrintLine((1), CType(VariableRecord.Client.Ville, String))
        PrintLine((1), CType(VariableRecord.Client.Pays, String))
        PrintLine((1), CType(VariableRecord.Client.Tel, String))
        PrintLine((1), CType(VariableRecord.Client.Fax, String))
        PrintLine((1), CType(VariableRecord.Client.Mail, String))
        PrintLine((1), CType(VariableRecord.Client.Internet, String))
        PrintLine((1), CType(VariableRecord.Client.Remarques, String))
        PrintLine((1), CType(VariableRecord.Client.NumCli, String))
        FileClose(1)

        ' mise à jour de NUMCLI.tsf
        FileOpen(1, "NumCli.tsf", OpenMode.Append, OpenAccess.Write)
        ' NumCli.tsf gains one line per new client; the uniqueness scan above and
        ' ButtonSupprimer_Click both expect one number per line.
        PrintLine((1), CType(VariableRecord.Client.NumCli, String))
        FileClose(1)

        ' mémoriser le dernier numéro utilisé
        FileOpen(1, "DerNumCli.tsf", OpenMode.Output, OpenAccess.Write)
        ' Output mode truncates DerNumCli.tsf, so it holds only the number of the latest new
        ' client.
        PrintLine((1), CType(VariableRecord.Client.NumCli, String))
        FileClose(1)

        ' mise à jour de DENOMCLI.tsf
        FileOpen(1, "DenomCli.tsf", OpenMode.Append, OpenAccess.Write)
        ' Appending keeps DenomCli.tsf in creation order, which is the order the list box shows on
        ' the next load.
        PrintLine((1), CType(VariableRecord.Client.Denomination, String))
        FileClose(1)

        MsgBox("Sauvegarde effective.", MsgBoxStyle.Information)

        Me.Close()
    End Sub

    ''' <summary>
    ''' An empty DerNumCli.tsf shows "(vide)"; otherwise Input returns the first field of the file,
    ''' the number written by the last save.
    ''' </summary>
    Private Sub ButtonDernierNumero_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDernierNumero.Click, Button2.Click
        Dim sDer As String

        If FileLen("DerNumCli.tsf") = 0 Then
            sDer = "(vide)"
        Else
            FileOpen(1, "DerNumCli.tsf", OpenMode.Input, OpenAccess.Read)
            Input(1, sDer)
            FileClose(1)
        End If
        MsgBox("Le dernier numéro de client utilisé est le : " + sDer, MsgBoxStyle.Information)
    End Sub

    Private Sub NouveauClient_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim sCli As String

        ' mise à jour de la liste box client existant
        If FileLen("DenomCli.tsf") = 0 Then
        Else
            ' Each line of DenomCli.tsf becomes one list item, so the item text is exactly the
            ' denomination later used to build the .tsn file name.
            FileOpen(1, "DenomCli.tsf", OpenMode.Input, OpenAccess.Read)
            Do While EOF(1) = False
                sCli = LineInput(1)
                Me.ListBoxClient.Items.Add(sCli)
            Loop
            FileClose(1)
        End If
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Me.Close()
    End Sub

    Private Sub ListBoxClient_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBoxClient.SelectedIndexChanged
        Dim sWhatCli As String

        ' Both buttons are enabled on any selection change, before the empty-selection check;
        ' ButtonSupprimer_Click disables them again after clearing the list.
        Me.Button3.Enabled = True
        Me.ButtonSupprimer.Enabled = True

        sWhatCli = CType(Me.ListBoxClient.SelectedItem, String)
        ' Clearing the list after a deletion leaves no selection, and no record to read.
        If sWhatCli = "" Then Exit Sub
        ' The twelve LineInput calls follow the write order of ButtonSave_Click; for example the
        ' second line, Nom, lands in TextContact.
        FileOpen(1, sWhatCli & ".tsn", OpenMode.Input, OpenAccess.Read)
        Me.TextDenomination.Text = LineInput(1)
        Me.TextContact.Text = LineInput(1)
        Me.TextTVA.Text = LineInput(1)
        Me.TextRue.Text = LineInput(1)
        Me.TextVille.Text = LineInput(1)
        Me.TextPays.Text = LineInput(1)
        Me.TextTel.Text = LineInput(1)
        Me.TextFax.Text = LineInput(1)
        Me.TextMail.Text = LineInput(1)
        Me.TextWeb.Text = LineInput(1)
        Me.TextRem.Text = LineInput(1)
        Me.TextNumCli.Text = LineInput(1)

        FileClose(1)
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

        If Me.TextTVA.Text = "" Then
            Me.TextTVA.Text = "-"
        End If

        ' The record is saved under the current TextDenomination text, and NumCli.tsf,
        ' DenomCli.tsf and DerNumCli.tsf are not updated here.
        VariableRecord.Client.Denomination = Me.TextDenomination.Text
        VariableRecord.Client.Nom = Me.TextContact.Text
        VariableRecord.Client.TVA = Me.TextTVA.Text
        VariableRecord.Client.Rue = Me.TextRue.Text
        VariableRecord.Client.Ville = Me.TextVille.Text
        VariableRecord.Client.Pays = Me.TextPays.Text
        VariableRecord.Client.Tel = Me.TextTel.Text
        VariableRecord.Client.Fax = Me.TextFax.Text
        VariableRecord.Client.Mail = Me.TextMail.Text
        VariableRecord.Client.Internet = Me.TextWeb.Text
        VariableRecord.Client.Remarques = Me.TextRem.Text
        VariableRecord.Client.NumCli = Me.TextNumCli.Text

        ' créer le fichier client
        FileOpen(1, VariableRecord.Client.Denomination & ".tsn", OpenMode.Output, OpenAccess.Write)
        ' Output mode truncates the existing file, so the twelve lines replace the old record
        ' entirely.
        PrintLine((1), CType(VariableRecord.Client.Denomination, String))
        PrintLine((1), CType(VariableRecord.Client.Nom, String))
        PrintLine((1), CType(VariableRecord.Client.TVA, String))
        PrintLine((1), CType(VariableRecord.Client.Rue, String))
        PrintLine((1), CType(VariableRecord.Client.Ville, String))
        PrintLine((1), CType(VariableRecord.Client.Pays, String))
        PrintLine((1), CType(VariableRecord.Client.Tel, String))
        PrintLine((1), CType(VariableRecord.Client.Fax, String))
        PrintLine((1), CType(VariableRecord.Client.Mail, String))
        PrintLine((1), CType(VariableRecord.Client.Internet, String))
        PrintLine((1), CType(VariableRecord.Client.Remarques, String))
        PrintLine((1), CType(VariableRecord.Client.NumCli, String))
        FileClose(1)

        MsgBox("Modification(s) effectuée(s).", MsgBoxStyle.OkOnly)

        Me.Close()
    End Sub

    Private Sub ButtonSupprimer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSupprimer.Click
        Dim iRep As Integer
        Dim sLine As String
        Dim sFich As String
        iRep = MsgBox("ATTENTION : vous allez supprimer ce client définitivement.", MsgBoxStyle.YesNo, Nothing)
        ' Only an explicit No cancels; MsgBox returns a MsgBoxResult value compared here as an
        ' integer.
        If iRep = MsgBoxResult.No Then
            Exit Sub
        End If

        ' supprimer de DENOMCLI.tsf

        FileOpen(1, "DenomCli.tsf", OpenMode.Input, OpenAccess.Read)
        ' DenomCli.tsf is copied into a temporary file, skipping every line equal to the shown
        ' denomination, so any duplicates of that name are dropped too.
        FileOpen(2, "DENOMCLI.tmp", OpenMode.Output, OpenAccess.Write)
        Do
            sLine = LineInput(1)
            If sLine <> Me.TextDenomination.Text Then
                PrintLine((2), CType(sLine, String))
            End If
        Loop Until EOF(1)
        FileClose(1)
        FileClose(2)
        ' The old list is deleted first because Rename fails when the target name already exists.
        Kill("DenomCli.tsf")
        Rename("DENOMCLI.tmp", "DenomCli.tsf")

        ' supprimer de NUMCLI.TSF

        FileOpen(1, "NumCli.tsf", OpenMode.Input, OpenAccess.Read)
        ' The same filter removes the client number from NumCli.tsf; DerNumCli.tsf is left as it
        ' is.
        FileOpen(2, "NUMCLI.tmp", OpenMode.Output, OpenAccess.Write)
        Do
            sLine = LineInput(1)
            If sLine <> Me.TextNumCli.Text Then
                PrintLine((2), CType(sLine, String))
            End If
        Loop Until EOF(1)
        FileClose(1)
        FileClose(2)
        Kill("NumCli.tsf")
        Rename("NUMCLI.tmp", "NumCli.tsf")

        ' kill du fichier client.tsn

        sFich = Me.TextDenomination.Text & ".tsn"
        ' The record file name is rebuilt from the text box by the same rule used when it was
        ' created.
        Kill(sFich)

        ' rafraichir la liste box
        Me.ListBoxClient.Items.Clear()
        ' The list is reloaded from the filtered DenomCli.tsf as in NouveauClient_Load; clearing
        ' it first keeps entries from being listed twice.
        If FileLen("DenomCli.tsf") = 0 Then
        Else
            FileOpen(1, "DenomCli.tsf", OpenMode.Input, OpenAccess.Read)
            Do While EOF(1) = False
                sFich = LineInput(1)
                Me.ListBoxClient.Items.Add(sFich)
            Loop
            FileClose(1)
        End If

        ' effacer les textbox concernées
        Me.TextDenomination.Text = ""
        Me.TextContact.Text = ""
        Me.TextTVA.Text = ""
        Me.TextRue.Text = ""
        Me.TextVille.Text = ""
        Me.TextPays.Text = ""
        Me.TextTel.Text = ""
        Me.TextFax.Text = ""
        Me.TextMail.Text = ""
        Me.TextWeb.Text = ""
        Me.TextRem.Text = ""
        Me.TextNumCli.Text = ""
        ' With the fields emptied there is no record to modify or delete, so both buttons stay
        ' disabled until another name is selected.
        Me.ButtonSupprimer.Enabled = False
        Me.Button3.Enabled = False

        ' message
        MsgBox("Client effacé.", MsgBoxStyle.Information)
    End Sub

    Private Sub TabPage2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage2.Click

    End Sub
End Class
