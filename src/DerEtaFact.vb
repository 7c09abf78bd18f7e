' Displays the final totals of the invoice held in the shared Facture structure and, when the user
' confirms, saves that invoice to a text file before opening the print form. Nothing is computed
' here: the Load handler only formats values already stored in Facture.FactDetails, so they must
' be filled before the form is shown. Button1 runs EcrireFact, reports the saved number, shows
' PrintFact modally and then closes, while Button2 closes without writing anything. EcrireFact
' writes one field per line in a fixed order and, only when Modifier is False, also records the
' invoice number in two index files.
Option Explicit On

''' <summary>
''' Read-only summary dialog; every value it shows or saves comes from Facture, and the form keeps
''' no state of its own.
''' </summary>
Public Class DerEtaFact

    Public Sub New()

        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    ''' <summary>
    ''' Fills the labels once when the form opens, so later changes to Facture.FactDetails are not
    ''' reflected until the form is reopened.
    ''' </summary>
    Private Sub DerEtaFact_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The discount rate is concatenated as is, so a Pourcentage of 10 gives the caption "HTVA
        ' - remise de 10% :", and a fractional rate prints with all its digits.
        Label7.Text = "HTVA - remise de " & Facture.FactDetails.Pourcentage & "% :"
        ' FormatCurrency rounds to two decimals and uses the current culture's currency symbol and
        ' separators, so 1234.5 shows as something like "1 234,50 €" under a French locale.
        LabelHTVA1.Text = FormatCurrency(Facture.FactDetails.HTVA, 2)
        ' The VAT rate caption is built the same way as the discount caption, with the raw TauxTva
        ' value followed by a percent sign.
        Label10.Text = "TVA (" & Facture.FactDetails.TauxTva & "%) :"
        LabelTVA1.Text = FormatCurrency(Facture.FactDetails.TVA, 2)
        LabelTOTAL1.Text = FormatCurrency(Facture.FactDetails.Total, 2)
        ' Deposit, credit note and amount due are shown exactly as stored; this form does not
        ' check that TotalAPayer matches Total minus Accompte and Avoir.
        LabelAc.Text = FormatCurrency(Facture.FactDetails.Accompte, 2)
        LabelAv.Text = FormatCurrency(Facture.FactDetails.Avoir, 2)
        LabelRp.Text = FormatCurrency(Facture.FactDetails.TotalAPayer, 2)
    End Sub

    ''' <summary>
    ''' Cancels the dialog without saving; the data in Facture is left unchanged for the calling
    ''' form.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Close()
    End Sub

    ''' <summary>
    ''' The order matters: the file is written before the confirmation message and the print form,
    ''' so the invoice is already on disk even if printing is abandoned, and ShowDialog blocks until
    ''' PrintFact is closed before this form closes.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        EcrireFact()
        ' Reports the number used as the file name, so the user can see which .fac file was
        ' written.
        MsgBox("Facture n° : " & Facture.FactDetails.NumFact & " sauvée.", MsgBoxStyle.Information, Nothing)
        Dim Imp As New PrintFact
        Imp.ShowDialog()
        Close()
    End Sub

    ''' <summary>
    ''' Serialises the invoice as plain text with no field names, so a field is identified only by
    ''' its line position. Any code that reads a .fac file back must follow exactly this order, and
    ''' adding, removing or reordering a PrintLine shifts every later field.
    ''' </summary>
    Private Sub EcrireFact()
        ' The file name is the invoice number plus ".fac", relative to the current directory.
        ' OpenMode.Output creates the file or truncates an existing one, so saving the same number
        ' again overwrites the earlier invoice. File number 1 is fixed, so it must not already be
        ' open elsewhere when this runs.
        FileOpen(1, Facture.FactDetails.NumFact & ".fac", OpenMode.Output, OpenAccess.Write)


        ' The first 26 lines hold the header and totals fields, from Adresse1 down to
        ' AutreChaine4, including the numeric totals written in their raw, unformatted form.
        PrintLine(1, Facture.FactDetails.Adresse1)
        PrintLine(1, Facture.FactDetails.Adresse2)
        PrintLine(1, Facture.FactDetails.DateExpiry)
        PrintLine(1, Facture.FactDetails.DateFacture)
        PrintLine(1, Facture.FactDetails.Denomination)
        PrintLine(1, Facture.FactDetails.HTVA)
        PrintLine(1, Facture.FactDetails.NumFact)
        PrintLine(1, Facture.FactDetails.Remarques)
        PrintLine(1, Facture.FactDetails.TauxTva)
        PrintLine(1, Facture.FactDetails.Total)
        PrintLine(1, Facture.FactDetails.TVA)
        PrintLine(1, Facture.FactDetails.TVANum)
        PrintLine(1, Facture.FactDetails.TotalAPayer)
        PrintLine(1, Facture.FactDetails.Avoir)
        PrintLine(1, Facture.FactDetails.Pourcentage)
        PrintLine(1, Facture.FactDetails.MontantPourcentage)
        PrintLine(1, Facture.FactDetails.Accompte)
        PrintLine(1, Facture.FactDetails.ModePaiement)
        PrintLine(1, Facture.FactDetails.AutreNum1)
        PrintLine(1, Facture.FactDetails.AutreNum2)
        PrintLine(1, Facture.FactDetails.AutreNum3)
        PrintLine(1, Facture.FactDetails.AutreNum4)
        PrintLine(1, Facture.FactDetails.AutreChaine1)
        PrintLine(1, Facture.FactDetails.AutreChaine2)
        PrintLine(1, Facture.FactDetails.AutreChaine3)
        PrintLine(1, Facture.FactDetails.AutreChaine4)
        ' Next come 30 invoice lines, each written as six consecutive lines in the order
        ' DateLigne, Description, PU, Q, Reference, T. That gives 180 lines, so a complete file
        ' always has 26 + 180 = 206 lines, whether or not the invoice lines are used.
        PrintLine(1, Facture.FactContenu.Ligne1.DateLigne)
        PrintLine(1, Facture.FactContenu.Ligne1.Description)
        PrintLine(1, Facture.FactContenu.Ligne1.PU)
        PrintLine(1, Facture.FactContenu.Ligne1.Q)
        PrintLine(1, Facture.FactContenu.Ligne1.Reference)
        PrintLine(1, Facture.FactContenu.Ligne1.T)
        PrintLine(1, Facture.FactContenu.Ligne2.DateLigne)
        PrintLine(1, Facture.FactContenu.Ligne2.Description)
        PrintLine(1, Facture.FactContenu.Ligne2.PU)
        PrintLine(1, Facture.FactContenu.Ligne2.Q)
        PrintLine(1, Facture.FactContenu.Ligne2.Reference)
        PrintLine(1, Facture.FactContenu.Ligne2.T)
        PrintLine(1, Facture.FactContenu.Ligne3.DateLigne)
        PrintLine(1, Facture.FactContenu.Ligne3.Description)
        PrintLine(1, Facture.FactContenu.Ligne3.PU)
        PrintLine(1, Facture.FactContenu.Ligne3.Q)
        PrintLine(1, Facture.FactContenu.Ligne3.Reference)
        PrintLine(1, Facture.FactContenu.Ligne3.T)
        PrintLine(1, Facture.FactContenu.Ligne4.DateLigne)
        PrintLine(1, Facture.FactContenu.Ligne4.Description)
        PrintLine(1, Facture.FactContenu.Ligne4.PU)
        PrintLine(1, Facture.FactContenu.Ligne4.Q)
        PrintLine(1, Facture.FactContenu.Ligne4.Reference)
        PrintLine(1, Facture.FactContenu.Ligne4.T)
        PrintLine(1, Facture.FactContenu.Ligne5.DateLigne)
        PrintLine(1, Facture.FactContenu.Ligne5.Description)
        PrintLine(1, Facture.FactContenu.Ligne5.PU)
        PrintLine(1, Facture.FactContenu.Ligne5.Q)
        PrintLine(1, Facture.FactContenu.Ligne5.Reference)
        PrintLine(1, Facture.FactContenu.Ligne5.T)
        PrintLine(1, Facture.FactContenu.Ligne6.DateLigne)
        PrintLine(1, Facture.FactContenu.Ligne6.Description)
        PrintLine(1, Facture.FactContenu.Ligne6.PU)
        PrintLine(1, Facture.FactContenu.Ligne6.Q)
        PrintLine(1, Facture.FactContenu.Ligne6.Reference)
        PrintLine(1, Facture.FactContenu.Ligne6.T)
        PrintLine(1, Facture.FactContenu.Ligne7.DateLigne)
        PrintLine(1, Facture.FactContenu.Ligne7.Description)
        PrintLine(1, Facture.FactContenu.Ligne7.PU)
        PrintLine(1, Facture.FactContenu.Ligne7.Q)
        PrintLine(1, Facture.FactContenu.Ligne7.Reference)
        PrintLine(1, Facture.FactContenu.Ligne7.T)
        PrintLine(1, Facture.FactContenu.Ligne8.DateLigne)
        PrintLine(1, Facture.FactContenu.Ligne8.Description)
        PrintLine(1, Facture.FactContenu.Ligne8.PU)
        PrintLine(1, Facture.FactContenu.Ligne8.Q)
        PrintLine(1, Facture.FactContenu.Ligne8.Reference)
        PrintLine(1, Facture.FactContenu.Ligne8.T)
        PrintLine(1, Facture.FactContenu.Ligne9.DateLigne)
        PrintLine(1, Facture.FactContenu.Ligne9.Description)
        PrintLine(1, Facture.FactContenu.Ligne9.PU)
        PrintLine(1, Facture.FactContenu.Ligne9.Q)
        PrintLine(1, Facture.FactContenu.Ligne9.Reference)
        PrintLine(1, Facture.FactContenu.Ligne9.T)
        PrintLine(1, Facture.FactContenu.Ligne10.DateLigne)
        PrintLine(1, Facture.FactContenu.Ligne10.Description)
        PrintLine(1, Facture.FactContenu.Ligne10.PU)
        PrintLine(1, Facture.FactContenu.Ligne10.Q)
        PrintLine(1, Facture.FactContenu.Ligne10.Reference)
        PrintLine(1, Facture.FactContenu.Ligne10.T)
        PrintLine(1, Facture.FactContenu.Ligne11.DateLigne)
        PrintLine(1, Facture.FactContenu.Ligne11.Description)
        PrintLine(1, Facture.FactContenu.Ligne11.PU)
        PrintLine(1, Facture.FactContenu.Ligne11.Q)
        PrintLine(1, Facture.FactContenu.Ligne11.Reference)
        PrintLine(1, Facture.FactContenu.Ligne11.T)
        PrintLine(1, Facture.FactContenu.Ligne12.DateLigne)
        PrintLine(1, Facture.FactContenu.Ligne12.Description)
        PrintLine(1, Facture.FactContenu.Ligne12.PU)
        PrintLine(1, Facture.FactContenu.Ligne12.Q)
        PrintLine(1, Facture.FactContenu.Ligne12.Reference)
        PrintLine(1, Facture.FactContenu.Ligne12.T)
        PrintLine(1, Facture.FactContenu.Ligne13.DateLigne)
        PrintLine(1, Facture.FactContenu.Ligne13.Description)
        PrintLine(1, Facture.FactContenu.Ligne13.PU)
        PrintLine(1, Facture.FactContenu.Ligne13.Q)
        PrintLine(1, Facture.FactContenu.Ligne13.Reference)
        PrintLine(1, Facture.FactContenu.Ligne13.T)
        PrintLine(1, Facture.FactContenu.Ligne14.DateLigne)
        PrintLine(1, Facture.FactContenu.Ligne14.Description)
        PrintLine(1, Facture.FactContenu.Ligne14.PU)
        PrintLine(1, Facture.FactContenu.Ligne14.Q)
        PrintLine(1, Facture.FactContenu.Ligne14.Reference)
        PrintLine(1, Facture.FactContenu.Ligne14.T)
        PrintLine(1, Facture.FactContenu.Ligne15.DateLigne)
        PrintLine(1, Facture.FactContenu.Ligne15.Description)
        PrintLine(1, Facture.FactContenu.Ligne15.PU)
        PrintLine(1, Facture.FactContenu.Ligne15.Q)
        PrintLine(1, Facture.FactContenu.Ligne15.Reference)
        PrintLine(1, Facture.FactContenu.Ligne15.T)
        PrintLine(1, Facture.FactContenu.Ligne16.DateLigne)
        PrintLine(1, Facture.FactContenu.Ligne16.Description)
        PrintLine(1, Facture.FactContenu.Ligne16.PU)
        PrintLine(1, Facture.FactContenu.Ligne16.Q)
        PrintLine(1, Facture.FactContenu.Ligne16.Reference)
        PrintLine(1, Facture.FactContenu.Ligne16.T)
        PrintLine(1, Facture.FactContenu.Ligne17.DateLigne)
        PrintLine(1, Facture.FactContenu.Ligne17.Description)
        PrintLine(1, Facture.FactContenu.Ligne17.PU)
        PrintLine(1, Facture.FactContenu.Ligne17.Q)
        PrintLine(1, Facture.FactContenu.Ligne17.Reference)
        PrintLine(1, Facture.FactContenu.Ligne17.T)
        PrintLine(1, Facture.FactContenu.Ligne18.DateLigne)
        PrintLine(1, Facture.FactContenu.Ligne18.Description)
        PrintLine(1, Facture.FactContenu.Ligne18.PU)
        PrintLine(1, Facture.FactContenu.Ligne18.Q)
        PrintLine(1, Facture.FactContenu.Ligne18.Reference)
        PrintLine(1, Facture.FactContenu.Ligne18.T)
        PrintLine(1, Facture.FactContenu.Ligne19.DateLigne)
        PrintLine(1, Facture.FactContenu.Ligne19.Description)
        PrintLine(1, Facture.FactContenu.Ligne19.PU)
        PrintLine(1, Facture.FactContenu.Ligne19.Q)
        PrintLine(1, Facture.FactContenu.Ligne19.Reference)
        PrintLine(1, Facture.FactContenu.Ligne19.T)
        PrintLine(1, Facture.FactContenu.Ligne20.DateLigne)
        PrintLine(1, Facture.FactContenu.Ligne20.Description)
        PrintLine(1, Facture.FactContenu.Ligne20.PU)
        PrintLine(1, Facture.FactContenu.Ligne20.Q)
        PrintLine(1, Facture.FactContenu.Ligne20.Reference)
        PrintLine(1, Facture.FactContenu.Ligne20.T)
        PrintLine(1, Facture.FactContenu.Ligne21.DateLigne)
        PrintLine(1, Facture.FactContenu.Ligne21.Description)
        PrintLine(1, Facture.FactContenu.Ligne21.PU)
        PrintLine(1, Facture.FactContenu.Ligne21.Q)
        PrintLine(1, Facture.FactContenu.Ligne21.Reference)
        PrintLine(1, Facture.FactContenu.Ligne21.T)
        PrintLine(1, Facture.FactContenu.Ligne22.DateLigne)
        PrintLine(1, Facture.FactContenu.Ligne22.Description)
        PrintLine(1, Facture.FactContenu.Ligne22.PU)
        PrintLine(1, Facture.FactContenu.Ligne22.Q)
        PrintLine(1, Facture.FactContenu.Ligne22.Reference)
        PrintLine(1, Facture.FactContenu.Ligne22.T)
        PrintLine(1, Facture.FactContenu.Ligne23.DateLigne)
        PrintLine(1, Facture.FactContenu.Ligne23.Description)
        PrintLine(1, Facture.FactContenu.Ligne23.PU)
        PrintLine(1, Facture.FactContenu.Ligne23.Q)
        PrintLine(1, Facture.FactContenu.Ligne23.Reference)
        PrintLine(1, Facture.FactContenu.Ligne23.T)
        PrintLine(1, Facture.FactContenu.Ligne24.DateLigne)
        PrintLine(1, Facture.FactContenu.Ligne24.Description)
        PrintLine(1, Facture.FactContenu.Ligne24.PU)
        PrintLine(1, Facture.FactContenu.Ligne24.Q)
        PrintLine(1, Facture.FactContenu.Ligne24.Reference)
        PrintLine(1, Facture.FactContenu.Ligne24.T)
        PrintLine(1, Facture.FactContenu.Ligne25.DateLigne)
        PrintLine(1, Facture.FactContenu.Ligne25.Description)
        PrintLine(1, Facture.FactContenu.Ligne25.PU)
        PrintLine(1, Facture.FactContenu.Ligne25.Q)
        PrintLine(1, Facture.FactContenu.Ligne25.Reference)
        PrintLine(1, Facture.FactContenu.Ligne25.T)
        PrintLine(1, Facture.FactContenu.Ligne26.DateLigne)
        PrintLine(1, Facture.FactContenu.Ligne26.Description)
        PrintLine(1, Facture.FactContenu.Ligne26.PU)
        PrintLine(1, Facture.FactContenu.Ligne26.Q)
        PrintLine(1, Facture.FactContenu.Ligne26.Reference)
        PrintLine(1, Facture.FactContenu.Ligne26.T)
        PrintLine(1, Facture.FactContenu.Ligne27.DateLigne)
        PrintLine(1, Facture.FactContenu.Ligne27.Description)
        PrintLine(1, Facture.FactContenu.Ligne27.PU)
        PrintLine(1, Facture.FactContenu.Ligne27.Q)
        PrintLine(1, Facture.FactContenu.Ligne27.Reference)
        PrintLine(1, Facture.FactContenu.Ligne27.T)
        PrintLine(1, Facture.FactContenu.Ligne28.DateLigne)
        PrintLine(1, Facture.FactContenu.Ligne28.Description)
        PrintLine(1, Facture.FactContenu.Ligne28.PU)
        PrintLine(1, Facture.FactContenu.Ligne28.Q)
        PrintLine(1, Facture.FactContenu.Ligne28.Reference)
        PrintLine(1, Facture.FactContenu.Ligne28.T)
        PrintLine(1, Facture.FactContenu.Ligne29.DateLigne)
        PrintLine(1, Facture.FactContenu.Ligne29.Description)
        PrintLine(1, Facture.FactContenu.Ligne29.PU)
        PrintLine(1, Facture.FactContenu.Ligne29.Q)
        PrintLine(1, Facture.FactContenu.Ligne29.Reference)
        PrintLine(1, Facture.FactContenu.Ligne29.T)
        PrintLine(1, Facture.FactContenu.Ligne30.DateLigne)
        PrintLine(1, Facture.FactContenu.Ligne30.Description)
        PrintLine(1, Facture.FactContenu.Ligne30.PU)
        PrintLine(1, Facture.FactContenu.Ligne30.Q)
        PrintLine(1, Facture.FactContenu.Ligne30.Reference)
        PrintLine(1, Facture.FactContenu.Ligne30.T)
        ' The invoice file must be closed here because file number 1 is reused for the index files
        ' below.
        FileClose(1)
        ' The index files are updated only when Modifier is False; when it is True, only the .fac
        ' file is rewritten and neither the invoice list nor the last-number file changes.
        If Modifier = False Then
            ' Append mode adds the number as a new line at the end of the list, creating the file
            ' if it does not exist. The list therefore keeps every number saved in this mode, one
            ' per line, in saving order.
            FileOpen(1, "ListeFact.tsf", OpenMode.Append, OpenAccess.Write)
            PrintLine(1, Facture.FactDetails.NumFact)
            FileClose(1)
            ' Output mode truncates the file, so after this block it holds only the number of the
            ' invoice just saved.
            FileOpen(1, "DerNumFac.tsf", OpenMode.Output, OpenAccess.Write)
            ' Print writes no line terminator, unlike PrintLine, so the file contains the bare
            ' number with nothing after it.
            Print(1, Facture.FactDetails.NumFact)
            FileClose(1)
        End If
    End Sub
End Class 'DerEtaFact
