' Runs the invoice header window. On load it fills the invoice list from ListeFact.tsf, shows the
' last invoice number from DerNumFac.tsf, and sets the invoice date to today with an expiry 30
' days later. The client is picked from the names in DenomCli.tsf, and that name then opens the
' client's own .tsn file. The dates, VAT rate and invoice number are edited by clicking their
' labels, which open an InputBox. ButtonLancer checks the header, then locks it and shows the
' invoice lines, whose thirty buttons store a line index in LigneFactActive before opening
' StockConsult. Every file access reuses file number 1, so each handler closes it before another
' opens it.
Option Strict Off
Option Explicit On
Partial Public Class Factures
	Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shows a warning that the field accepts only digits.
    ''' </summary>
    Private Sub ErrTxt()
        MsgBox("Attention, ce champs de donnée ne peut contenir que des chiffres.")
    End Sub

	Private Sub Button1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Button1.Click
		Me.Close()
	End Sub

	''' <summary>
	''' Leaves the form in its narrow 832-pixel layout, with the client list hidden until Button2
	''' widens it.
	''' </summary>
	Private Sub Factures_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		
		
		Dim TexteTemp As String
		ListFacture.Items.Clear()
		ListFacture.Visible = True
		Me.Width = 832
		
		' FileLen returns a Long, and Option Strict Off lets it stand as the condition, so a
		' zero-length list file is skipped and any other length is read.
		If FileLen("ListeFact.tsf") Then
			FileOpen(1, "ListeFact.tsf", OpenMode.Input, OpenAccess.Read)
			Do While (Not EOF(1))
				' Each line, commas included, becomes one entry in the list.
				TexteTemp = LineInput(1)
				ListFacture.Items.Add(TexteTemp)
			Loop 
			FileClose(1)
		End If
		
		ListBoxClient.Visible = False
		
		LabelTVAVal.Text = CStr(TVA)
		' These column labels stay hidden until ButtonLancer accepts the header.
		Label8.Visible = False
		Label10.Visible = False
		Label11.Visible = False
		Label12.Visible = False
		Label13.Visible = False
		Label14.Visible = False

        Dim DerNumFacture As String

		' An empty file shows the placeholder "(vide)". Otherwise Input reads only the first
		' field, stopping at a comma or line end, unlike the LineInput calls elsewhere.
		If FileLen("DerNumFac.tsf") = 0 Then
			DerNumFacture = "(vide)"
		Else
			FileOpen(1, "DerNumFac.tsf", OpenMode.Input, OpenAccess.Read)
			Input(1, DerNumFacture)
			FileClose(1)
		End If
		
		LabelDerNumFact.Text = DerNumFacture
		
		' Formatting Now as a short date and parsing it back drops the time of day, so a load at
		' half past two in the afternoon stores midnight of the same day in DateFact and
		' DateActuelle. Both steps use the current culture.
		Dim DateTemp As Date = Now
		Dim TempDate As String = FormatDateTime(DateTemp, DateFormat.ShortDate)
		LabelDateFact.Text = TempDate
		DateFact = CDate(TempDate)
		DateActuelle = CDate(TempDate)
		
		Dim DateExpireTemp As Date = Now
		' The expiry goes through the same round trip, so it is also midnight, exactly 30 days
		' after today.
		DateExpireTemp = DateAdd(DateInterval.Day, 30, DateExpireTemp)
		TempDate = FormatDateTime(DateExpireTemp, DateFormat.ShortDate)
		LabelDateExpire.Text = TempDate
		DateExpire = CDate(TempDate)
		
	End Sub

	''' <summary>
	''' Hides the client picker, then blocks in ShowDialog until NouveauClient closes. The picker is
	''' not refilled afterwards, so a new client only shows up after Button2 is pressed again.
	''' </summary>
	Private Sub Button3_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Button3.Click
		Dim MyForm As New NouveauClient
		
		ListBoxClient.Visible = False
		Button4.Visible = False
		MyForm.ShowDialog()
	End Sub

	''' <summary>
	''' Widens the form to 1056 pixels so the client list fits beside the header.
	''' </summary>
	Private Sub Button2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Button2.Click
		Dim DenomTemp As String
		Me.Width = 1056
		
		System.Windows.Forms.Form.ActiveForm.StartPosition = FormStartPosition.CenterScreen 'centrer
		' An empty client file only shows a message. Otherwise the list is cleared before
		' refilling, so repeated clicks never duplicate names.
		If FileLen("DenomCli.tsf") = 0 Then
			MsgBox("La liste de vos client est encore vide.", MsgBoxStyle.OKOnly + MsgBoxStyle.Information)
		Else
			Button4.Visible = True
			ListBoxClient.Items.Clear()
			ListBoxClient.Visible = True
			
			If FileLen("DenomCli.tsf") Then
				Button4.Visible = True
				FileOpen(1, "DenomCli.tsf", OpenMode.Input, OpenAccess.Read)
				Do While (Not EOF(1))
					' Each line holds one client name, and that exact text later becomes the
					' client file name in ListBoxClient_Click.
					DenomTemp = LineInput(1)
					ListBoxClient.Items.Add(DenomTemp)
				Loop 
				FileClose(1)
			End If
		End If
		
	End Sub

	Private Sub Button4_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Button4.Click
		ListBoxClient.Visible = False
		Button4.Visible = False
	End Sub

    Private Sub ListBoxClient_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ListBoxClient.Click
        Me.Width = 832
        Dim NumPageTmp As String

        ' SelectedItem is an Object, converted to String under Option Strict Off. A Nothing string
        ' compares equal to "", so a click with no item selected also exits here.
        NumPageTmp = ListBoxClient.SelectedItem

        If NumPageTmp = "" Then Exit Sub 'ignorer si vide

        ' Choosing a client closes the picker and restores the narrow layout set by Width 832
        ' above.
        ListBoxClient.Items.Clear()
        ListBoxClient.Visible = False
        Button4.Visible = False

        ' The file name is the selected name plus ".tsn". The twelve reads below must follow the
        ' order in which the file was written, and a file with fewer lines raises an error on the
        ' read past its end.
        FileOpen(1, NumPageTmp & ".tsn", OpenMode.Input, OpenAccess.Read)
        ' LineInput reads one whole line per field, commas included, as PrintLine wrote them.
        ClientFacture.Denomination = LineInput(1)
        ClientFacture.Nom = LineInput(1)
        ClientFacture.TVA = LineInput(1)
        ClientFacture.Rue = LineInput(1)
        ClientFacture.Ville = LineInput(1)
        ClientFacture.Pays = LineInput(1)
        ClientFacture.Tel = LineInput(1)
        ClientFacture.Fax = LineInput(1)
        ClientFacture.Mail = LineInput(1)
        ClientFacture.Internet = LineInput(1)
        ClientFacture.Remarques = LineInput(1)
        ClientFacture.NumCli = LineInput(1)
        FileClose(1)

        ' Only five fields are shown. Town and country are joined with " - ", so "Lyon" and
        ' "France" display as "Lyon - France".
        LabelClient.Text = ClientFacture.Denomination
        LabelTVA.Text = ClientFacture.TVA
        LabelNumCli.Text = ClientFacture.NumCli
        LabelAdresse.Text = ClientFacture.Rue
        LabelVille.Text = ClientFacture.Ville & " - " & ClientFacture.Pays

    End Sub

    Private Sub ButtonChangeDate1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)

    End Sub

    Private Sub ButtonChangeDate2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Under On Error Resume Next a typed value that cannot convert to a Date leaves DateFact
    ''' unchanged and sets Err. Cancel returns an empty string, which fails the same way and shows
    ''' the message. The prompt starts filled with the current date.
    ''' </summary>
    Private Sub LabelDateFact_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LabelDateFact.Click
        On Error Resume Next
        DateFact = InputBox("Date de facturation :", , DateFact)
        If Err.Number Then
            MsgBox("Attention, vous devez respecter le format de date d'origine", MsgBoxStyle.Critical)
            Exit Sub
        Else
            LabelDateFact.Text = DateFact
        End If
        ' Expiry is recomputed from the new invoice date and replaces any expiry set by hand. An
        ' invoice date ten days ahead of today gives an expiry forty days ahead.
        DateExpire = DateAdd(DateInterval.Day, 30, DateFact) 'faire expirer 30 jours après la facture
        LabelDateExpire.Text = DateExpire
    End Sub

    ''' <summary>
    ''' Sets the expiry on its own, with the same conversion check as the invoice date. A later
    ''' change of the invoice date overwrites it.
    ''' </summary>
    Private Sub LabelDateExpire_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LabelDateExpire.Click

        On Error Resume Next
        DateExpire = InputBox("Date d'expiration:", , DateExpire)
        If Err.Number Then
            MsgBox("Attention, vous devez respecter le format de date d'origine", MsgBoxStyle.Critical)
            Exit Sub
        Else : LabelDateExpire.Text = DateExpire
        End If
    End Sub

    Private Sub LabelNumFact_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LabelNumFact.Click
        ' Cancel leaves the label empty, and ButtonLancer then refuses to continue.
        LabelNumFact.Text = InputBox("Numéro de facture :")

        'vérif si fichier valide
        On Error Resume Next
        ' Creating a scratch file named after the number tests whether the file system accepts
        ' that name. The file is closed and deleted right away, so nothing is left behind.
        FileOpen(1, LabelNumFact.Text & ".ttt", OpenMode.Output, OpenAccess.Write)
        If Err.Number Then
            MsgBox("Ce numéro a été rejeté par le système de fichier, vous devez éviter les caractères spéciaux.", MsgBoxStyle.Critical)
            LabelNumFact.Text = ""
            Exit Sub
        Else
            FileClose(1)
            Kill(LabelNumFact.Text & ".ttt")
        End If

        'vérif si num fact existe déjà
        On Error Resume Next
        ' The On Error statement just above resets Err, so Err.Number reflects only this open.
        ' Opening for input succeeds only when the .fac file exists, so a zero means the number is
        ' already taken.
        FileOpen(1, LabelNumFact.Text & ".fac", OpenMode.Input, OpenAccess.Read)
        If Err.Number = 0 Then
            MsgBox("Ce numéro de facture existe déjà.", MsgBoxStyle.Critical)
            LabelNumFact.Text = ""
            FileClose(1)
        Else

        End If

    End Sub

    Private Sub ButtonLancer_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonLancer.Click

        'verif si tous les champs sont remplis
        LigneFactActive = 0

        ' LigneFactActive is zeroed first. The checks run in order and report only the first empty
        ' label, and the dates and client number are not checked.
        If LabelNumFact.Text = "" Then
            MsgBox("Le numéro de facture est manquant.", MsgBoxStyle.Critical)
            Exit Sub
        ElseIf LabelTVAVal.Text = "" Then
            MsgBox("Le taux de tva est manquant.", MsgBoxStyle.Critical)
            Exit Sub
        ElseIf LabelClient.Text = "" Then
            MsgBox("La dénomination du client est manquante.", MsgBoxStyle.Critical)
            Exit Sub
        ElseIf LabelAdresse.Text = "" Then
            MsgBox("L'adresse du client est manquante.", MsgBoxStyle.Critical)
            Exit Sub
        End If

        ' Disabling both panels freezes the header fields, while the invoice line panel and its
        ' close button appear.
        Panel2.Enabled = False
        Panel3.Enabled = False
        Label8.Visible = True
        Label10.Visible = True
        Label11.Visible = True
        Label12.Visible = True
        Label13.Visible = True
        Label14.Visible = True
        PanelFact.Visible = True
        ButCloFact.Visible = True

    End Sub

    Private Sub LabelTVAVal_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LabelTVAVal.Click
        On Error Resume Next
        ' The typed text converts to the numeric TVA under the current culture, which is why the
        ' prompt asks for a comma, for example "19,6". Text such as "abc" or Cancel raises the
        ' error branch.
        TVA = InputBox("Taux de tva, ne pas indiquer le symbole %. Si vous entrez une valeure décimale vous devez utiliser la virgule comme séparateur d'unité :")
        If Err.Number Then
            MsgBox("Valeure invalide.", MsgBoxStyle.Critical)
            ' On invalid input TVA goes back to the rate the label still shows.
            TVA = LabelTVAVal.Text
        Else
            LabelTVAVal.Text = TVA
        End If
    End Sub

    ''' <summary>
    ''' Sets the invoice line number, 1 here, then opens StockConsult as a modal dialog.
    ''' LigneFactActive is what tells the dialog which of the thirty lines is active.
    ''' </summary>
    Private Sub Button5_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
        Dim MyForm As New StockConsult
        LigneFactActive = 1
        MyForm.ShowDialog()
    End Sub

    Private Sub Button6_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
        Dim MyForm As New StockConsult
        LigneFactActive = 2
        MyForm.ShowDialog()
    End Sub

    Private Sub Button7_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
        Dim MyForm As New StockConsult
        LigneFactActive = 3
        MyForm.ShowDialog()
    End Sub

    Private Sub Button8_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
        Dim MyForm As New StockConsult
        LigneFactActive = 4
        MyForm.ShowDialog()
    End Sub

    Private Sub Button9_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
        Dim MyForm As New StockConsult
        LigneFactActive = 5
        MyForm.ShowDialog()
    End Sub

    Private Sub Button14_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
        Dim MyForm As New StockConsult
        LigneFactActive = 6
        MyForm.ShowDialog()
    End Sub

    Private Sub Button13_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
        Dim MyForm As New StockConsult
        LigneFactActive = 7
        MyForm.ShowDialog()
    End Sub

    Private Sub Button12_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
        Dim MyForm As New StockConsult
        LigneFactActive = 8
        MyForm.ShowDialog()
    End Sub

    Private Sub Button11_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
        Dim MyForm As New StockConsult
        LigneFactActive = 9
        MyForm.ShowDialog()
    End Sub

    Private Sub Button10_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
        Dim MyForm As New StockConsult
        LigneFactActive = 10
        MyForm.ShowDialog()
    End Sub

    Private Sub Button19_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
        Dim MyForm As New StockConsult
        LigneFactActive = 11
        MyForm.ShowDialog()
    End Sub

    Private Sub Button18_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
        Dim MyForm As New StockConsult
        LigneFactActive = 12
        MyForm.ShowDialog()
    End Sub

    Private Sub Button17_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
        Dim MyForm As New StockConsult
        LigneFactActive = 13
        MyForm.ShowDialog()
    End Sub

    Private Sub Button16_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
        Dim MyForm As New StockConsult
        LigneFactActive = 14
        MyForm.ShowDialog()
    End Sub

    Private Sub Button15_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
        Dim MyForm As New StockConsult
        LigneFactActive = 15
        MyForm.ShowDialog()
    End Sub

    Private Sub Button24_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
        Dim MyForm As New StockConsult
        LigneFactActive = 16
        MyForm.ShowDialog()
    End Sub

    Private Sub Button23_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
        Dim MyForm As New StockConsult
        LigneFactActive = 17
        MyForm.ShowDialog()
    End Sub

    Private Sub Button22_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
        Dim MyForm As New StockConsult
        LigneFactActive = 18
        MyForm.ShowDialog()
    End Sub

    Private Sub Button21_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
        Dim MyForm As New StockConsult
        LigneFactActive = 19
        MyForm.ShowDialog()
    End Sub

    Private Sub Button20_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
        Dim MyForm As New StockConsult
        LigneFactActive = 20
        MyForm.ShowDialog()
    End Sub

    Private Sub Button29_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
        Dim MyForm As New StockConsult
        LigneFactActive = 21
        MyForm.ShowDialog()
    End Sub

    Private Sub Button28_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
        Dim MyForm As New StockConsult
        LigneFactActive = 22
        MyForm.ShowDialog()
    End Sub

    Private Sub Button27_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
        Dim MyForm As New StockConsult
        LigneFactActive = 23
        MyForm.ShowDialog()
    End Sub

    Private Sub Button26_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
        Dim MyForm As New StockConsult
        LigneFactActive = 24
        MyForm.ShowDialog()
    End Sub

    Private Sub Button25_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
        Dim MyForm As New StockConsult
        LigneFactActive = 25
        MyForm.ShowDialog()
    End Sub

    Private Sub Button34_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
        Dim MyForm As New StockConsult
        LigneFactActive = 26
        MyForm.ShowDialog()
    End Sub

    Private Sub Button33_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
        Dim MyForm As New StockConsult
        LigneFactActive = 27
        MyForm.ShowDialog()
    End Sub

    Private Sub Button32_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
        Dim MyForm As New StockConsult
        LigneFactActive = 28
        MyForm.ShowDialog()
    End Sub

    Private Sub Button31_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
        Dim MyForm As New StockConsult
        LigneFactActive = 29
        MyForm.ShowDialog()
    End Sub

    Private Sub Button30_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
        Dim MyForm As New StockConsult
        LigneFactActive = 30
        MyForm.ShowDialog()
    End Sub

End Class
