Imports System.IO

Public Class Form1
    Inherits System.Windows.Forms.Form

	' cette partie gere tout ce qui vient quand on clique s/ "factures"
    Private Sub ButtonFacture_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonFacture.Click
        Dim NouvFact As New Factures
        NouvFact.ShowDialog()
    End Sub

	' cette partie gere tout ce qui vient quand on clique s/ "client"
    Private Sub ButtonClients_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonClients.Click
        Dim Client As New NouveauClient
        Client.ShowDialog()
    End Sub


    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
		' les prechargements au demarrage
		' demarre variable temps
		Dim TimeOnStart As Date
		TimeOnStart = Now
		Dim APropos As New AProposDe
		Dim Condition As New Condi
		' on cree une nouvelle instance du splash
		Dim Spl As New Splash
		Spl.ShowDialog()

		' verifie si le logiciel est la version demo ou pas grace a une dll qu on considere comme variable globale.
		Dim souris As String
		souris = CurDir() ' on sauve la directory courante
		Dim Wind1 As String
		Wind1 = System.Environment.SystemDirectory ' on sauve la directory system ou se trouve la dll de la version non demo
		If Wind1 = "" Then Wind1 = System.Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData) ' pas de directory system (Mono) : celle des donnees communes
		Dim chaine2 As String
		Dim chaine As String
		chaine = FormatDateTime(TimeOnStart, vbShortDate)
		Dim CreerDll As Boolean

		CreerDll = False

		Version = "Fact1-SH"


		' on verifie les versions

		If Version = "Fact1-SH" Then

			' on verifie si code est utilisable
			Dim verifcode As String
			FileOpen(1, "Code.tsf", OpenMode.Append)
			FileClose(1)
			If FileLen("Code.tsf") = 0 Then
				Version = "Fact1-SH"
			Else


				Try
					FileOpen(1, "Code.tsf", OpenMode.Input, OpenAccess.Read)
					Log = LineInput(1)
					Code = LineInput(1)
					FileClose(1)
				Catch
					MsgBox("Vote fichier contenant le login et le code d'activation est corromput, vous devez ré-introduire les informations.", vbCritical)
					Exit Sub
				End Try

				' on verifie que Log existe bien

				If Len(Log) < 5 Then
					Version = "Fact1-SH"
					Exit Sub
				End If

				' on teste grace a la combinaison log/code si on est bien en version normale
				verifcode = Generation()
				If verifcode = Code Then
					Version = "Fact1-CP"
				Else
					Version = "Fact1-SH"
				End If
			End If


			If Version = "Fact1-SH" Then

				' plusieurs possibilites sont envisageables ici, a savoir que LogIn est cool ou pas, mais que le
				' code est pas bon; d ou un check par 'else' inutile ( on laisse tourner en version de base)

				' version gratuite pour 15 jours, le temps est grave dans une dll comprenant la date de l'install

				' on va recuperer la date sur laquelle on a fait le premier check et verifier par rapport a current date

				' pour commencer on retourne dans le folder system

				' on verifie si la dll est toujours la
				ChDir(Wind1)
				Try
					FileOpen(1, "FBEACT.DLL", OpenMode.Input, OpenAccess.Read)
				Catch ex As Exception ' la dll n existe pas, il faut donc la creer avec une valeur par defaut.
					FileOpen(1, "FBEACT.DLL", OpenMode.Output, OpenAccess.Write)
					PrintLine(1, chaine)
					CreerDll = True
				End Try
				' une fois creee ou si elle etait la, on passe a sa lecture
				Dim DDDebut As Date
				Try
					FileClose(1)
					FileOpen(1, "FBEACT.DLL", OpenMode.Input, OpenAccess.Read)
					DDDebut = LineInput(1)
					FileClose(1)
				Catch ex As Exception
					MsgBox("Erreure d'accès DLL, impossible de lire la DLL." & Err.Description & " - " & Err.Number, vbCritical)
					ChDir(souris)
					Me.Close()
					Exit Sub
				End Try

				' puis on repositionne le current directory
				ChDir(souris)

				Dim date1 As Date
				date1 = DateAdd(DateInterval.Day, 15, DDDebut) ' sert a afficher la derniere date d utilisation

				If date1 < CDate(chaine) Then
					' le controle a detecte 15 jours d utilisation, on ferme donc le programme
					MsgBox("Vous avez dépassé le délai d'utilisation de la version de démonstration, vous devez acquérir la license si vous désirez poursuivre son utilisation.", vbInformation)
					APropos.ShowDialog()
					Me.Close()
					Exit Sub
				End If

				MsgBox("Vous avez mis en route le logiciel pour la première fois le " & CDate(DDDebut) & " et la période d'essai vient à terme le " & CDate(date1) & ".", vbInformation)

			End If
		End If

		If Version = "Fact2-SH" Then

			' on verifie si code est utilisable
			Dim verifcode As String
			FileOpen(1, "Code.tsf", OpenMode.Append)
			FileClose(1)
			If FileLen("Code.tsf") = 0 Then
				Version = "Fact2-SH"
			End If

			If Version = "Fact2-SH" Then
			End If
		End If

        If CreerDll Then
            Condition.ShowDialog()
        End If


		FileOpen(1, "NumCli.tsf", OpenMode.Append)
		FileClose(1)
		FileOpen(1, "DerNumCli.tsf", OpenMode.Append)
		FileClose(1)
		FileOpen(1, "DenomCli.tsf", OpenMode.Append)
		FileClose(1)
		FileOpen(1, "DerNumFac.tsf", OpenMode.Append)
		FileClose(1)
		FileOpen(1, "Stock.sto", OpenMode.Append)
		FileClose(1)
		FileOpen(1, "ListeFact.tsf", OpenMode.Append)
		FileClose(1)
		FileOpen(1, "Coord.tsf", OpenMode.Append)
		FileClose(1)


		If FileLen("Coord.tsf") = 0 Then
			MsgBox("ATTENTION, VOUS DEVEZ EN PREMIER LIEU INTRODUIRE VOS DONNEES AFIN DE POUVOIR EDITER DES FACTURES.")
			' on bloque les boutons et on affiche la frame des coordonnees.


			PanelCoord.Visible = True
			ButtonFacture.Enabled = False
			ButtonDevis.Enabled = False
			ButtonClients.Enabled = False
			ButtonAProposDe.Enabled = False
			ButtonCoord.Enabled = False
		Else
			Dim x, a, tempo7 As Byte ' variables utilisees pour boucles diverses et varies
			Dim tempo8, tempo9 As String 'variables utilisees pour la lecture de variables diverses et varies

			' on lit et on rentre le taux de tva dans la variables globale TVA
			FileOpen(1, "Coord.tsf", OpenMode.Input, OpenAccess.Read)
			For tempo7 = 1 To 9
				tempo9 = LineInput(1)
			Next
			tempo8 = LineInput(1)
			FileClose(1)

			' on rentre le taux dans la variuable Globale TVA
			TVA = CDbl(tempo8)
		End If
	End Sub

	Private Sub ButtonTester_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonTester.Click
		Dim testTVA As String ' sert a tester si la tva est conforme
		Dim Virgule As Double

		testTVA = TextTauxTVA.Text
		testTVA = testTVA.Replace(".", ",")
		TextTauxTVA.Text = testTVA

		If TextTauxTVA.Text = "" Then
			TextTauxTVA.Text = 0
			MsgBox("Le taux de TVA entré est de " & TextTauxTVA.Text & "%")
		Else

			Try
				Virgule = CDbl(TextTauxTVA.Text)
			Catch
				MsgBox("La valeure introduite est inadéquate pour un taux de TVA.")
				Exit Sub
			End Try
			MsgBox("Le taux de TVA entré est de " & CStr(Virgule) & "%")
		End If
	End Sub
	Private Sub ButtonSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSave.Click
		' ecrit (ou modifie) les coordonnees dans le fichier
		' ecrit aussi les coordonnees dans les variables pour les donnees suivantes

		If TextDenomination.Text = "" Then
			MsgBox("Vous devez fournir une dénomination.")
			Exit Sub
		End If

		If TextRue.Text = "" Then
			MsgBox("Vous devez fournir une adresse.")
			Exit Sub
		End If

		If TextVille.Text = "" Then
			MsgBox("Vous devez fournir une adresse complète.")
			Exit Sub
		End If


		If TextPays.Text = "" Then
			MsgBox("Vous devez fournir le pays de facturation.")
			Exit Sub
		End If

		If TextTauxTVA.Text = "" Then
			TextTauxTVA.Text = CStr(0)
			MsgBox("Etant donné le manque d'information du taux de TVA celui-ci a été mit à 0%.")
			Exit Sub
		End If

		Dim TauxTVA As Double
		Try
			TauxTVA = CDbl(TextTauxTVA.Text.Replace(".", ","))
		Catch
			MsgBox("La valeure introduite est inadéquate pour un taux de TVA.")
			Exit Sub
		End Try


		Dim testTVA As String ' sert a tester si la tva est conforme
		testTVA = TextTauxTVA.Text
		testTVA = testTVA.Replace(".", ",")
		TextTauxTVA.Text = testTVA

		FileOpen(1, "Coord.tsf", OpenMode.Output, OpenAccess.Write)
		PrintLine(1, TextDenomination.Text)
		PrintLine(1, TextRue.Text)
		PrintLine(1, TextVille.Text)
		PrintLine(1, TextPays.Text)
		PrintLine(1, TextTVA.Text)
		PrintLine(1, TextRC.Text)
		PrintLine(1, TextSIRET.Text)
		PrintLine(1, TextAPE.Text)
		PrintLine(1, TextCB.Text)
		PrintLine(1, TextTauxTVA.Text)
		FileClose(1)
		TVA = TauxTVA
		MsgBox("Vos coordonnées ont bien été sauvées, vous pouvez y accéder pour les modifier à tout moment.")


		' on redonne acces aux boutons et on cache la frame
		PanelCoord.Visible = False
		ButtonFacture.Enabled = True
		ButtonDevis.Enabled = True
		ButtonClients.Enabled = True
		ButtonAProposDe.Enabled = True
		ButtonCoord.Enabled = True

	End Sub
	Private Sub ButtonDevis_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDevis.Click
		If Version = "Fact1-SH" Or Version = "Fact1-CP" Then
			MsgBox("Fact.BE est décliné en deux versions, la standard et la professionelle; toutes deux peuvent être testées en mode démo avant achat : ceci est la version standard, elle ne comporte pas de gestion des devis. Rendez-vous sur www.obtalia.org pour plus d'informations; vous y trouverez aussi en démo la version pro. Les démos sont complètes mais limitées dans le temps.")
			Exit Sub
		End If
	End Sub

	Private Sub ButtonStock_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonStock.Click
		If Version = "Fact1-SH" Or Version = "Fact1-CP" Then
			MsgBox("Fact.BE est décliné en deux versions, la standard et la professionelle; toutes deux peuvent être testées en mode démo avant achat : ceci est la version standard, elle ne comporte pas de gestion de stock. Rendez-vous sur www.obtalia.org pour plus d'informations; vous y trouverez aussi en démo la version pro. Les démos sont complètes mais limitées dans le temps.")
			Exit Sub
		End If
	End Sub

	Private Sub ButtonCoord_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCoord.Click
		' affiche le contenu actuel des coordonnees

		FileOpen(1, "Coord.tsf", OpenMode.Input, OpenAccess.Read)
		TextDenomination.Text = LineInput(1)
		TextRue.Text = LineInput(1)
		TextVille.Text = LineInput(1)
		TextPays.Text = LineInput(1)
		TextTVA.Text = LineInput(1)
		TextRC.Text = LineInput(1)
		TextSIRET.Text = LineInput(1)
		TextAPE.Text = LineInput(1)
		TextCB.Text = LineInput(1)
		TextTauxTVA.Text = LineInput(1)
		FileClose(1)

		' bloque les autres boutons

		PanelCoord.Visible = True
		ButtonClients.Enabled = False
		ButtonFacture.Enabled = False
		ButtonAProposDe.Enabled = False
		ButtonCoord.Enabled = False
	End Sub

	Private Sub ButtonAProposDe_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonAProposDe.Click

		Dim MonAProposDe As New AProposDe
		MonAProposDe.ShowDialog()
	End Sub

	Private Function Generation() As String
		Dim X As Byte
		Dim chaine1, UniPourTous, TheCode As String
		Dim Code1, Code2, Code3 As Double
		Dim retour As String
		Dim Email(5), Value(10) As String


		' on genere un code de securite

		chaine1 = Log

		Email(1) = Mid(chaine1, 1, 1)
		Email(2) = Mid(chaine1, 2, 1)
		Email(3) = Mid(chaine1, 3, 1)
		Email(4) = Mid(chaine1, 4, 1)
		Email(5) = Mid(chaine1, 5, 1)

		UniPourTous = Email(3) & Email(1) & Email(5) & Email(3) & Email(2) & Email(4) & Email(1) & Email(5) & Email(4) & Email(1)

		For X = 1 To 10
			Value(X) = CStr(Asc(Mid(UniPourTous, X, 1)))
		Next X

		Code1 = 0
		For X = 1 To 10
			Code1 = Code1 + CDbl(Value(X))
		Next X

		Code2 = 0
		Code2 = Code1 + (CDbl(Value(5) & Value(2)) * 9)

		Code3 = 0
		Code3 = (Code2 * 2) - Code1 + CDbl(Value(4)) * 5

		TheCode = ""
		TheCode = CStr(Code1) & "-" & CStr(Code2) & "-" & CStr(Code3)
		retour = TheCode

		Return retour
	End Function


    Private Sub ButtonAide_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonAide.Click
        Try
            Process.Start("aide.htm") ' ouvre aide.htm dans le browser defini par defaut
        Catch
            MsgBox("Fichier d'aide introuvable.", vbCritical)
        End Try
        ' aide.htm doit se trouver dans le meme dossier que EXE
    End Sub

    Private Sub ButtonCondi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCondi.Click
        Dim MaCond As New Condi
        MaCond.ShowDialog()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub


End Class
