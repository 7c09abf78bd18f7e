Partial Public Class Factures
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Loads the invoice file for the selected list item into Facture and shows it on the form. On
    ''' a complete read every field of Facture.FactDetails and all 30 lines of Facture.FactContenu
    ''' are overwritten, so nothing from the previously shown invoice remains in them.
    ''' </summary>
    Private Sub ListFacture_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListFacture.SelectedIndexChanged
        ' These buttons are enabled only while an invoice is selected.
        ButtonPrint.Enabled = ListFacture.SelectedIndex >= 0
        ' The three Enabled updates come before the empty-selection check. They therefore still
        ' run, and switch the buttons off, when the handler leaves early because nothing is
        ' selected.
        ButtonSupprimer.Enabled = ListFacture.SelectedIndex >= 0
        ButtonModifier.Enabled = ListFacture.SelectedIndex >= 0
        ' The file name is relative, so it resolves against the current working directory.
        ' Factures_Load reads ListeFact.tsf from that same place.
        Dim FacturePathSel As String
        ' SelectedItem is an Object and is converted to String here. With no item selected it is
        ' Nothing, and VB string comparison treats Nothing as equal to "". The check below
        ' therefore also covers a cleared selection.
        FacturePathSel = ListFacture.SelectedItem
        ' FactName takes the selection before the empty check, so it becomes empty when nothing is
        ' selected.
        FactName = FacturePathSel
        ' Leaving here skips the read and the display entirely. Facture and all the line controls
        ' keep the last invoice shown, even though the buttons above are now disabled and FactName
        ' is empty.
        If FacturePathSel = "" Then
            Exit Sub
        End If
        ' File number 1 is fixed, so this call throws if number 1 is already open elsewhere in the
        ' program. Nothing in this handler catches errors. A missing file, or one with fewer lines
        ' than the reads below expect, raises an exception before FileClose(1) runs. That leaves
        ' number 1 open, and the next selection then fails on this same call. The list items hold
        ' the path without its extension, and ".fac" is appended here.
        FileOpen(1, FacturePathSel & ".fac", OpenMode.Input, OpenAccess.Read, OpenShare.Default)
        ' The order of the reads below is the file layout: 26 header lines, then 6 lines for each
        ' of the 30 invoice lines, 206 lines in all. Whatever writes .fac files must use exactly
        ' this order. LineInput reads one text line per field, so a value that contains a line
        ' break shifts every later field by one. Values go straight into Facture as they are read.
        ' An exception partway through therefore leaves the earlier fields from this file and the
        ' later ones from whatever was loaded before.
        Facture.FactDetails.Adresse1 = LineInput(1)
        ' Adresse2 is the second line of the file. The two address lines reach LabelAdresse1 and
        ' LabelAdresse2 in the order they are read.
        Facture.FactDetails.Adresse2 = LineInput(1)
        ' The expiry date is stored before the invoice date. Swapping these two reads would not
        ' raise an error, but each date would then show in the other's label, LabelDE and LabelDF.
        Facture.FactDetails.DateExpiry = LineInput(1)
        Facture.FactDetails.DateFacture = LineInput(1)
        Facture.FactDetails.Denomination = LineInput(1)
        ' HTVA, like TVA and Total further on, is later passed to FormatCurrency. The stored text
        ' must therefore convert to a number, or the display step after FileClose throws.
        Facture.FactDetails.HTVA = LineInput(1)
        ' NumFact is read from inside the file. LabelNumF shows the number stored there, even if
        ' it differs from the list entry used to build the file name.
        Facture.FactDetails.NumFact = LineInput(1)
        ' Remarques sits between NumFact and TauxTva in the layout. Its line must be present even
        ' though this handler never displays it.
        Facture.FactDetails.Remarques = LineInput(1)
        Facture.FactDetails.TauxTva = LineInput(1)
        ' Total is stored before TVA and TVANum, although it is shown last, in LabelTTC.
        Facture.FactDetails.Total = LineInput(1)
        ' This TVA line holds the amount shown in LabelT. The next line, TVANum, is a separate
        ' value shown in LabelTVA2, so the two reads must stay in this order.
        Facture.FactDetails.TVA = LineInput(1)
        Facture.FactDetails.TVANum = LineInput(1)
        ' TotalAPayer through AutreChaine4 make up fourteen lines. Each must be present, even if
        ' empty, because the first invoice-line field is read right after AutreChaine4. A missing
        ' line here shifts all 30 invoice lines by one.
        Facture.FactDetails.TotalAPayer = LineInput(1)
        Facture.FactDetails.Avoir = LineInput(1)
        Facture.FactDetails.Pourcentage = LineInput(1)
        Facture.FactDetails.MontantPourcentage = LineInput(1)
        Facture.FactDetails.Accompte = LineInput(1)
        Facture.FactDetails.ModePaiement = LineInput(1)
        Facture.FactDetails.AutreNum1 = LineInput(1)
        Facture.FactDetails.AutreNum2 = LineInput(1)
        Facture.FactDetails.AutreNum3 = LineInput(1)
        Facture.FactDetails.AutreNum4 = LineInput(1)
        Facture.FactDetails.AutreChaine1 = LineInput(1)
        Facture.FactDetails.AutreChaine2 = LineInput(1)
        Facture.FactDetails.AutreChaine3 = LineInput(1)
        Facture.FactDetails.AutreChaine4 = LineInput(1)
        Facture.FactContenu.Ligne1.DateLigne = LineInput(1)
        Facture.FactContenu.Ligne1.Description = LineInput(1)
        ' PU, Q and T are formatted and compared with zero further down. Even an unused line must
        ' therefore store numbers here, such as 0, rather than empty text.
        Facture.FactContenu.Ligne1.PU = LineInput(1)
        Facture.FactContenu.Ligne1.Q = LineInput(1)
        ' Reference is the fifth field of each block, although the form shows it in the second
        ' column, right after the date.
        Facture.FactContenu.Ligne1.Reference = LineInput(1)
        Facture.FactContenu.Ligne1.T = LineInput(1)
        Facture.FactContenu.Ligne2.DateLigne = LineInput(1)
        Facture.FactContenu.Ligne2.Description = LineInput(1)
        Facture.FactContenu.Ligne2.PU = LineInput(1)
        Facture.FactContenu.Ligne2.Q = LineInput(1)
        Facture.FactContenu.Ligne2.Reference = LineInput(1)
        Facture.FactContenu.Ligne2.T = LineInput(1)
        Facture.FactContenu.Ligne3.DateLigne = LineInput(1)
        Facture.FactContenu.Ligne3.Description = LineInput(1)
        Facture.FactContenu.Ligne3.PU = LineInput(1)
        Facture.FactContenu.Ligne3.Q = LineInput(1)
        Facture.FactContenu.Ligne3.Reference = LineInput(1)
        Facture.FactContenu.Ligne3.T = LineInput(1)
        Facture.FactContenu.Ligne4.DateLigne = LineInput(1)
        Facture.FactContenu.Ligne4.Description = LineInput(1)
        Facture.FactContenu.Ligne4.PU = LineInput(1)
        Facture.FactContenu.Ligne4.Q = LineInput(1)
        Facture.FactContenu.Ligne4.Reference = LineInput(1)
        Facture.FactContenu.Ligne4.T = LineInput(1)
        Facture.FactContenu.Ligne5.DateLigne = LineInput(1)
        Facture.FactContenu.Ligne5.Description = LineInput(1)
        Facture.FactContenu.Ligne5.PU = LineInput(1)
        Facture.FactContenu.Ligne5.Q = LineInput(1)
        Facture.FactContenu.Ligne5.Reference = LineInput(1)
        Facture.FactContenu.Ligne5.T = LineInput(1)
        Facture.FactContenu.Ligne6.DateLigne = LineInput(1)
        Facture.FactContenu.Ligne6.Description = LineInput(1)
        Facture.FactContenu.Ligne6.PU = LineInput(1)
        Facture.FactContenu.Ligne6.Q = LineInput(1)
        Facture.FactContenu.Ligne6.Reference = LineInput(1)
        Facture.FactContenu.Ligne6.T = LineInput(1)
        Facture.FactContenu.Ligne7.DateLigne = LineInput(1)
        Facture.FactContenu.Ligne7.Description = LineInput(1)
        Facture.FactContenu.Ligne7.PU = LineInput(1)
        Facture.FactContenu.Ligne7.Q = LineInput(1)
        Facture.FactContenu.Ligne7.Reference = LineInput(1)
        Facture.FactContenu.Ligne7.T = LineInput(1)
        Facture.FactContenu.Ligne8.DateLigne = LineInput(1)
        Facture.FactContenu.Ligne8.Description = LineInput(1)
        Facture.FactContenu.Ligne8.PU = LineInput(1)
        Facture.FactContenu.Ligne8.Q = LineInput(1)
        Facture.FactContenu.Ligne8.Reference = LineInput(1)
        Facture.FactContenu.Ligne8.T = LineInput(1)
        Facture.FactContenu.Ligne9.DateLigne = LineInput(1)
        Facture.FactContenu.Ligne9.Description = LineInput(1)
        Facture.FactContenu.Ligne9.PU = LineInput(1)
        Facture.FactContenu.Ligne9.Q = LineInput(1)
        Facture.FactContenu.Ligne9.Reference = LineInput(1)
        Facture.FactContenu.Ligne9.T = LineInput(1)
        Facture.FactContenu.Ligne10.DateLigne = LineInput(1)
        Facture.FactContenu.Ligne10.Description = LineInput(1)
        Facture.FactContenu.Ligne10.PU = LineInput(1)
        Facture.FactContenu.Ligne10.Q = LineInput(1)
        Facture.FactContenu.Ligne10.Reference = LineInput(1)
        Facture.FactContenu.Ligne10.T = LineInput(1)
        Facture.FactContenu.Ligne11.DateLigne = LineInput(1)
        Facture.FactContenu.Ligne11.Description = LineInput(1)
        Facture.FactContenu.Ligne11.PU = LineInput(1)
        Facture.FactContenu.Ligne11.Q = LineInput(1)
        Facture.FactContenu.Ligne11.Reference = LineInput(1)
        Facture.FactContenu.Ligne11.T = LineInput(1)
        Facture.FactContenu.Ligne12.DateLigne = LineInput(1)
        Facture.FactContenu.Ligne12.Description = LineInput(1)
        Facture.FactContenu.Ligne12.PU = LineInput(1)
        Facture.FactContenu.Ligne12.Q = LineInput(1)
        Facture.FactContenu.Ligne12.Reference = LineInput(1)
        Facture.FactContenu.Ligne12.T = LineInput(1)
        Facture.FactContenu.Ligne13.DateLigne = LineInput(1)
        Facture.FactContenu.Ligne13.Description = LineInput(1)
        Facture.FactContenu.Ligne13.PU = LineInput(1)
        Facture.FactContenu.Ligne13.Q = LineInput(1)
        Facture.FactContenu.Ligne13.Reference = LineInput(1)
        Facture.FactContenu.Ligne13.T = LineInput(1)
        Facture.FactContenu.Ligne14.DateLigne = LineInput(1)
        Facture.FactContenu.Ligne14.Description = LineInput(1)
        Facture.FactContenu.Ligne14.PU = LineInput(1)
        Facture.FactContenu.Ligne14.Q = LineInput(1)
        Facture.FactContenu.Ligne14.Reference = LineInput(1)
        Facture.FactContenu.Ligne14.T = LineInput(1)
        Facture.FactContenu.Ligne15.DateLigne = LineInput(1)
        Facture.FactContenu.Ligne15.Description = LineInput(1)
        Facture.FactContenu.Ligne15.PU = LineInput(1)
        Facture.FactContenu.Ligne15.Q = LineInput(1)
        Facture.FactContenu.Ligne15.Reference = LineInput(1)
        Facture.FactContenu.Ligne15.T = LineInput(1)
        Facture.FactContenu.Ligne16.DateLigne = LineInput(1)
        Facture.FactContenu.Ligne16.Description = LineInput(1)
        Facture.FactContenu.Ligne16.PU = LineInput(1)
        Facture.FactContenu.Ligne16.Q = LineInput(1)
        Facture.FactContenu.Ligne16.Reference = LineInput(1)
        Facture.FactContenu.Ligne16.T = LineInput(1)

        Facture.FactContenu.Ligne17.DateLigne = LineInput(1)
        Facture.FactContenu.Ligne17.Description = LineInput(1)
        Facture.FactContenu.Ligne17.PU = LineInput(1)
        Facture.FactContenu.Ligne17.Q = LineInput(1)
        Facture.FactContenu.Ligne17.Reference = LineInput(1)
        Facture.FactContenu.Ligne17.T = LineInput(1)
        Facture.FactContenu.Ligne18.DateLigne = LineInput(1)
        Facture.FactContenu.Ligne18.Description = LineInput(1)
        Facture.FactContenu.Ligne18.PU = LineInput(1)
        Facture.FactContenu.Ligne18.Q = LineInput(1)
        Facture.FactContenu.Ligne18.Reference = LineInput(1)
        Facture.FactContenu.Ligne18.T = LineInput(1)
        Facture.FactContenu.Ligne19.DateLigne = LineInput(1)
        Facture.FactContenu.Ligne19.Description = LineInput(1)
        Facture.FactContenu.Ligne19.PU = LineInput(1)
        Facture.FactContenu.Ligne19.Q = LineInput(1)
        Facture.FactContenu.Ligne19.Reference = LineInput(1)
        Facture.FactContenu.Ligne19.T = LineInput(1)
        Facture.FactContenu.Ligne20.DateLigne = LineInput(1)
        Facture.FactContenu.Ligne20.Description = LineInput(1)
        Facture.FactContenu.Ligne20.PU = LineInput(1)
        Facture.FactContenu.Ligne20.Q = LineInput(1)
        Facture.FactContenu.Ligne20.Reference = LineInput(1)
        Facture.FactContenu.Ligne20.T = LineInput(1)
        Facture.FactContenu.Ligne21.DateLigne = LineInput(1)
        Facture.FactContenu.Ligne21.Description = LineInput(1)
        Facture.FactContenu.Ligne21.PU = LineInput(1)
        Facture.FactContenu.Ligne21.Q = LineInput(1)
        Facture.FactContenu.Ligne21.Reference = LineInput(1)
        Facture.FactContenu.Ligne21.T = LineInput(1)
        Facture.FactContenu.Ligne22.DateLigne = LineInput(1)
        Facture.FactContenu.Ligne22.Description = LineInput(1)
        Facture.FactContenu.Ligne22.PU = LineInput(1)
        Facture.FactContenu.Ligne22.Q = LineInput(1)
        Facture.FactContenu.Ligne22.Reference = LineInput(1)
        Facture.FactContenu.Ligne22.T = LineInput(1)

        Facture.FactContenu.Ligne23.DateLigne = LineInput(1)
        Facture.FactContenu.Ligne23.Description = LineInput(1)
        Facture.FactContenu.Ligne23.PU = LineInput(1)
        Facture.FactContenu.Ligne23.Q = LineInput(1)
        Facture.FactContenu.Ligne23.Reference = LineInput(1)
        Facture.FactContenu.Ligne23.T = LineInput(1)
        Facture.FactContenu.Ligne24.DateLigne = LineInput(1)
        Facture.FactContenu.Ligne24.Description = LineInput(1)
        Facture.FactContenu.Ligne24.PU = LineInput(1)
        Facture.FactContenu.Ligne24.Q = LineInput(1)
        Facture.FactContenu.Ligne24.Reference = LineInput(1)
        Facture.FactContenu.Ligne24.T = LineInput(1)
        Facture.FactContenu.Ligne25.DateLigne = LineInput(1)
        Facture.FactContenu.Ligne25.Description = LineInput(1)
        Facture.FactContenu.Ligne25.PU = LineInput(1)
        Facture.FactContenu.Ligne25.Q = LineInput(1)
        Facture.FactContenu.Ligne25.Reference = LineInput(1)
        Facture.FactContenu.Ligne25.T = LineInput(1)
        Facture.FactContenu.Ligne26.DateLigne = LineInput(1)
        Facture.FactContenu.Ligne26.Description = LineInput(1)
        Facture.FactContenu.Ligne26.PU = LineInput(1)
        Facture.FactContenu.Ligne26.Q = LineInput(1)
        Facture.FactContenu.Ligne26.Reference = LineInput(1)
        Facture.FactContenu.Ligne26.T = LineInput(1)
        Facture.FactContenu.Ligne27.DateLigne = LineInput(1)
        Facture.FactContenu.Ligne27.Description = LineInput(1)
        Facture.FactContenu.Ligne27.PU = LineInput(1)
        Facture.FactContenu.Ligne27.Q = LineInput(1)
        Facture.FactContenu.Ligne27.Reference = LineInput(1)
        Facture.FactContenu.Ligne27.T = LineInput(1)
        Facture.FactContenu.Ligne28.DateLigne = LineInput(1)
        Facture.FactContenu.Ligne28.Description = LineInput(1)
        Facture.FactContenu.Ligne28.PU = LineInput(1)
        Facture.FactContenu.Ligne28.Q = LineInput(1)
        Facture.FactContenu.Ligne28.Reference = LineInput(1)
        Facture.FactContenu.Ligne28.T = LineInput(1)
        Facture.FactContenu.Ligne29.DateLigne = LineInput(1)
        Facture.FactContenu.Ligne29.Description = LineInput(1)
        Facture.FactContenu.Ligne29.PU = LineInput(1)
        Facture.FactContenu.Ligne29.Q = LineInput(1)
        Facture.FactContenu.Ligne29.Reference = LineInput(1)
        Facture.FactContenu.Ligne29.T = LineInput(1)
        Facture.FactContenu.Ligne30.DateLigne = LineInput(1)
        Facture.FactContenu.Ligne30.Description = LineInput(1)
        Facture.FactContenu.Ligne30.PU = LineInput(1)
        Facture.FactContenu.Ligne30.Q = LineInput(1)
        Facture.FactContenu.Ligne30.Reference = LineInput(1)
        Facture.FactContenu.Ligne30.T = LineInput(1)

        ' Closing here, before any control is filled, frees file number 1 even if one of the
        ' formatting calls below throws.
        FileClose(1)

        ' Dates, references and descriptions are copied as plain text, with no parsing or
        ' blanking, so they appear exactly as stored.
        TDate1.Text = Facture.FactContenu.Ligne1.DateLigne
        ' Each numbered control belongs to the invoice line with the same number, so TDate2,
        ' TRef2, Tdes2, TPu2, TQ2 and TT2 all come from Ligne2.
        TDate2.Text = Facture.FactContenu.Ligne2.DateLigne
        TDate3.Text = Facture.FactContenu.Ligne3.DateLigne
        TDate4.Text = Facture.FactContenu.Ligne4.DateLigne
        TDate5.Text = Facture.FactContenu.Ligne5.DateLigne
        TDate6.Text = Facture.FactContenu.Ligne6.DateLigne
        TDate7.Text = Facture.FactContenu.Ligne7.DateLigne
        TDate8.Text = Facture.FactContenu.Ligne8.DateLigne
        TDate9.Text = Facture.FactContenu.Ligne9.DateLigne
        TDate10.Text = Facture.FactContenu.Ligne10.DateLigne
        TDate11.Text = Facture.FactContenu.Ligne11.DateLigne
        TDate12.Text = Facture.FactContenu.Ligne12.DateLigne
        TDate13.Text = Facture.FactContenu.Ligne13.DateLigne
        TDate14.Text = Facture.FactContenu.Ligne14.DateLigne
        TDate15.Text = Facture.FactContenu.Ligne15.DateLigne
        TDate16.Text = Facture.FactContenu.Ligne16.DateLigne
        TDate17.Text = Facture.FactContenu.Ligne17.DateLigne
        TDate18.Text = Facture.FactContenu.Ligne18.DateLigne
        TDate19.Text = Facture.FactContenu.Ligne19.DateLigne
        TDate20.Text = Facture.FactContenu.Ligne20.DateLigne
        TDate21.Text = Facture.FactContenu.Ligne21.DateLigne
        TDate22.Text = Facture.FactContenu.Ligne22.DateLigne
        TDate23.Text = Facture.FactContenu.Ligne23.DateLigne
        TDate24.Text = Facture.FactContenu.Ligne24.DateLigne
        TDate25.Text = Facture.FactContenu.Ligne25.DateLigne
        TDate26.Text = Facture.FactContenu.Ligne26.DateLigne
        TDate27.Text = Facture.FactContenu.Ligne27.DateLigne
        TDate28.Text = Facture.FactContenu.Ligne28.DateLigne
        TDate29.Text = Facture.FactContenu.Ligne29.DateLigne
        TDate30.Text = Facture.FactContenu.Ligne30.DateLigne

        ' The reference column is filled from the fifth field of each block. The order of the
        ' controls here therefore does not follow the read order above.
        TRef1.Text = Facture.FactContenu.Ligne1.Reference
        TRef2.Text = Facture.FactContenu.Ligne2.Reference
        TRef3.Text = Facture.FactContenu.Ligne3.Reference
        TRef4.Text = Facture.FactContenu.Ligne4.Reference
        TRef5.Text = Facture.FactContenu.Ligne5.Reference
        TRef6.Text = Facture.FactContenu.Ligne6.Reference
        TRef7.Text = Facture.FactContenu.Ligne7.Reference
        TRef8.Text = Facture.FactContenu.Ligne8.Reference
        TRef9.Text = Facture.FactContenu.Ligne9.Reference
        TRef10.Text = Facture.FactContenu.Ligne10.Reference
        TRef11.Text = Facture.FactContenu.Ligne11.Reference
        TRef12.Text = Facture.FactContenu.Ligne12.Reference
        TRef13.Text = Facture.FactContenu.Ligne13.Reference
        TRef14.Text = Facture.FactContenu.Ligne14.Reference
        TRef15.Text = Facture.FactContenu.Ligne15.Reference
        TRef16.Text = Facture.FactContenu.Ligne16.Reference
        TRef17.Text = Facture.FactContenu.Ligne17.Reference
        TRef18.Text = Facture.FactContenu.Ligne18.Reference
        TRef19.Text = Facture.FactContenu.Ligne19.Reference
        TRef20.Text = Facture.FactContenu.Ligne20.Reference
        TRef21.Text = Facture.FactContenu.Ligne21.Reference
        TRef22.Text = Facture.FactContenu.Ligne22.Reference
        TRef23.Text = Facture.FactContenu.Ligne23.Reference
        TRef24.Text = Facture.FactContenu.Ligne24.Reference
        TRef25.Text = Facture.FactContenu.Ligne25.Reference
        TRef26.Text = Facture.FactContenu.Ligne26.Reference
        TRef27.Text = Facture.FactContenu.Ligne27.Reference
        TRef28.Text = Facture.FactContenu.Ligne28.Reference
        TRef29.Text = Facture.FactContenu.Ligne29.Reference
        TRef30.Text = Facture.FactContenu.Ligne30.Reference

        ' Descriptions are copied after the references. The display code fills columns in the
        ' order DateLigne, Reference, Description, PU, Q, T.
        Tdes1.Text = Facture.FactContenu.Ligne1.Description
        Tdes2.Text = Facture.FactContenu.Ligne2.Description
        Tdes3.Text = Facture.FactContenu.Ligne3.Description
        Tdes4.Text = Facture.FactContenu.Ligne4.Description
        Tdes5.Text = Facture.FactContenu.Ligne5.Description
        Tdes6.Text = Facture.FactContenu.Ligne6.Description
        Tdes7.Text = Facture.FactContenu.Ligne7.Description
        Tdes8.Text = Facture.FactContenu.Ligne8.Description
        Tdes9.Text = Facture.FactContenu.Ligne9.Description
        Tdes10.Text = Facture.FactContenu.Ligne10.Description
        Tdes11.Text = Facture.FactContenu.Ligne11.Description
        Tdes12.Text = Facture.FactContenu.Ligne12.Description
        Tdes13.Text = Facture.FactContenu.Ligne13.Description
        Tdes14.Text = Facture.FactContenu.Ligne14.Description
        Tdes15.Text = Facture.FactContenu.Ligne15.Description
        Tdes16.Text = Facture.FactContenu.Ligne16.Description
        Tdes17.Text = Facture.FactContenu.Ligne17.Description
        Tdes18.Text = Facture.FactContenu.Ligne18.Description
        Tdes19.Text = Facture.FactContenu.Ligne19.Description
        Tdes20.Text = Facture.FactContenu.Ligne20.Description
        Tdes21.Text = Facture.FactContenu.Ligne21.Description
        Tdes22.Text = Facture.FactContenu.Ligne22.Description
        Tdes23.Text = Facture.FactContenu.Ligne23.Description
        Tdes24.Text = Facture.FactContenu.Ligne24.Description
        Tdes25.Text = Facture.FactContenu.Ligne25.Description
        Tdes26.Text = Facture.FactContenu.Ligne26.Description
        Tdes27.Text = Facture.FactContenu.Ligne27.Description
        Tdes28.Text = Facture.FactContenu.Ligne28.Description
        Tdes29.Text = Facture.FactContenu.Ligne29.Description
        Tdes30.Text = Facture.FactContenu.Ligne30.Description

        ' FormatCurrency converts PU to a number shown with 2 decimals. The omitted arguments keep
        ' their defaults, so the leading zero, negative style and digit grouping follow the
        ' regional settings.
        TPu1.Text = FormatCurrency(Facture.FactContenu.Ligne1.PU, 2, , , )

        ' A zero price is blanked. The stored number is tested, not the formatted text, so a
        ' currency symbol or a decimal comma changes nothing. Every PU, Q and T field below uses
        ' this same test.
        If Facture.FactContenu.Ligne1.PU = 0 Then
            TPu1.Text = ""
        End If


        ' A PU of 12.5 becomes a two-decimal currency string, such as 12,50 with the local symbol.
        ' A PU of 0 is first formatted as a zero amount and then replaced by empty text.
        TPu2.Text = FormatCurrency(Facture.FactContenu.Ligne2.PU, 2, , , )
        If Facture.FactContenu.Ligne2.PU = 0 Then
            TPu2.Text = ""
        End If

        TPu3.Text = FormatCurrency(Facture.FactContenu.Ligne3.PU, 2, , , )
        If Facture.FactContenu.Ligne3.PU = 0 Then
            TPu3.Text = ""
        End If

        TPu4.Text = FormatCurrency(Facture.FactContenu.Ligne4.PU, 2, , , )
        If Facture.FactContenu.Ligne4.PU = 0 Then
            TPu4.Text = ""
        End If

        TPu5.Text = FormatCurrency(Facture.FactContenu.Ligne5.PU, 2, , , )
        If Facture.FactContenu.Ligne5.PU = 0 Then
            TPu5.Text = ""
        End If

        TPu6.Text = FormatCurrency(Facture.FactContenu.Ligne6.PU, 2, , , )
        If Facture.FactContenu.Ligne6.PU = 0 Then
            TPu6.Text = ""
        End If

        TPu7.Text = FormatCurrency(Facture.FactContenu.Ligne7.PU, 2, , , )
        If Facture.FactContenu.Ligne7.PU = 0 Then
            TPu7.Text = ""
        End If

        TPu8.Text = FormatCurrency(Facture.FactContenu.Ligne8.PU, 2, , , )
        If Facture.FactContenu.Ligne8.PU = 0 Then
            TPu8.Text = ""
        End If

        TPu9.Text = FormatCurrency(Facture.FactContenu.Ligne9.PU, 2, , , )
        If Facture.FactContenu.Ligne9.PU = 0 Then
            TPu9.Text = ""
        End If

        TPu10.Text = FormatCurrency(Facture.FactContenu.Ligne10.PU, 2, , , )
        If Facture.FactContenu.Ligne10.PU = 0 Then
            TPu10.Text = ""
        End If

        TPu11.Text = FormatCurrency(Facture.FactContenu.Ligne11.PU, 2, , , )
        If Facture.FactContenu.Ligne11.PU = 0 Then
            TPu11.Text = ""
        End If

        TPu12.Text = FormatCurrency(Facture.FactContenu.Ligne12.PU, 2, , , )
        If Facture.FactContenu.Ligne12.PU = 0 Then
            TPu12.Text = ""
        End If

        TPu13.Text = FormatCurrency(Facture.FactContenu.Ligne13.PU, 2, , , )
        If Facture.FactContenu.Ligne13.PU = 0 Then
            TPu13.Text = ""
        End If

        TPu14.Text = FormatCurrency(Facture.FactContenu.Ligne14.PU, 2, , , )
        If Facture.FactContenu.Ligne14.PU = 0 Then
            TPu14.Text = ""
        End If

        TPu15.Text = FormatCurrency(Facture.FactContenu.Ligne15.PU, 2, , , )
        If Facture.FactContenu.Ligne15.PU = 0 Then
            TPu15.Text = ""
        End If

        ' FormatCurrency runs before the zero test. A PU that cannot be read as a number throws
        ' here, and the handler stops with the remaining fields unfilled.
        TPu16.Text = FormatCurrency(Facture.FactContenu.Ligne16.PU, 2, , , )
        If Facture.FactContenu.Ligne16.PU = 0 Then
            TPu16.Text = ""
        End If

        TPu17.Text = FormatCurrency(Facture.FactContenu.Ligne17.PU, 2, , , )
        If Facture.FactContenu.Ligne17.PU = 0 Then
            TPu17.Text = ""
        End If

        TPu18.Text = FormatCurrency(Facture.FactContenu.Ligne18.PU, 2, , , )
        If Facture.FactContenu.Ligne18.PU = 0 Then
            TPu18.Text = ""
        End If

        TPu19.Text = FormatCurrency(Facture.FactContenu.Ligne19.PU, 2, , , )
        If Facture.FactContenu.Ligne19.PU = 0 Then
            TPu19.Text = ""
        End If

        TPu20.Text = FormatCurrency(Facture.FactContenu.Ligne20.PU, 2, , , )
        If Facture.FactContenu.Ligne20.PU = 0 Then
            TPu20.Text = ""
        End If

        TPu21.Text = FormatCurrency(Facture.FactContenu.Ligne21.PU, 2, , , )
        If Facture.FactContenu.Ligne21.PU = 0 Then
            TPu21.Text = ""
        End If

        TPu22.Text = FormatCurrency(Facture.FactContenu.Ligne22.PU, 2, , , )
        If Facture.FactContenu.Ligne22.PU = 0 Then
            TPu22.Text = ""
        End If

        TPu23.Text = FormatCurrency(Facture.FactContenu.Ligne23.PU, 2, , , )
        If Facture.FactContenu.Ligne23.PU = 0 Then
            TPu23.Text = ""
        End If

        TPu24.Text = FormatCurrency(Facture.FactContenu.Ligne24.PU, 2, , , )
        If Facture.FactContenu.Ligne24.PU = 0 Then
            TPu24.Text = ""
        End If

        TPu25.Text = FormatCurrency(Facture.FactContenu.Ligne25.PU, 2, , , )
        If Facture.FactContenu.Ligne25.PU = 0 Then
            TPu25.Text = ""
        End If

        TPu26.Text = FormatCurrency(Facture.FactContenu.Ligne26.PU, 2, , , )
        If Facture.FactContenu.Ligne26.PU = 0 Then
            TPu26.Text = ""
        End If

        TPu27.Text = FormatCurrency(Facture.FactContenu.Ligne27.PU, 2, , , )
        If Facture.FactContenu.Ligne27.PU = 0 Then
            TPu27.Text = ""
        End If

        TPu28.Text = FormatCurrency(Facture.FactContenu.Ligne28.PU, 2, , , )
        If Facture.FactContenu.Ligne28.PU = 0 Then
            TPu28.Text = ""
        End If

        TPu29.Text = FormatCurrency(Facture.FactContenu.Ligne29.PU, 2, , , )
        If Facture.FactContenu.Ligne29.PU = 0 Then
            TPu29.Text = ""
        End If

        TPu30.Text = FormatCurrency(Facture.FactContenu.Ligne30.PU, 2, , , )
        If Facture.FactContenu.Ligne30.PU = 0 Then
            TPu30.Text = ""
        End If

        ' Quantities are shown as read, without number formatting. Only a zero quantity is
        ' blanked: "0,5", "2,5" and "-3" stay.
        TQ1.Text = Facture.FactContenu.Ligne1.Q
        ' Like the PU test, this compares Q with the number 0, so Q must also convert to a number
        ' for the test to run.
        If Facture.FactContenu.Ligne1.Q = 0 Then
            TQ1.Text = ""
        End If

        TQ2.Text = Facture.FactContenu.Ligne2.Q
        If Facture.FactContenu.Ligne2.Q = 0 Then
            TQ2.Text = ""
        End If

        TQ3.Text = Facture.FactContenu.Ligne3.Q
        If Facture.FactContenu.Ligne3.Q = 0 Then
            TQ3.Text = ""
        End If


        ' Unlike PU and T, a quantity is not rounded for display. A stored quantity with three
        ' decimals keeps all of them, while the amounts beside it show two.
        TQ4.Text = Facture.FactContenu.Ligne4.Q
        If Facture.FactContenu.Ligne4.Q = 0 Then
            TQ4.Text = ""
        End If


        TQ5.Text = Facture.FactContenu.Ligne5.Q
        If Facture.FactContenu.Ligne5.Q = 0 Then
            TQ5.Text = ""
        End If


        TQ6.Text = Facture.FactContenu.Ligne6.Q
        If Facture.FactContenu.Ligne6.Q = 0 Then
            TQ6.Text = ""
        End If


        TQ7.Text = Facture.FactContenu.Ligne7.Q
        If Facture.FactContenu.Ligne7.Q = 0 Then
            TQ7.Text = ""
        End If


        TQ8.Text = Facture.FactContenu.Ligne8.Q
        If Facture.FactContenu.Ligne8.Q = 0 Then
            TQ8.Text = ""
        End If

        TQ9.Text = Facture.FactContenu.Ligne9.Q
        If Facture.FactContenu.Ligne9.Q = 0 Then
            TQ9.Text = ""
        End If

        TQ10.Text = Facture.FactContenu.Ligne10.Q
        If Facture.FactContenu.Ligne10.Q = 0 Then
            TQ10.Text = ""
        End If

        TQ11.Text = Facture.FactContenu.Ligne11.Q
        If Facture.FactContenu.Ligne11.Q = 0 Then
            TQ11.Text = ""
        End If

        TQ12.Text = Facture.FactContenu.Ligne12.Q
        If Facture.FactContenu.Ligne12.Q = 0 Then
            TQ12.Text = ""
        End If


        TQ13.Text = Facture.FactContenu.Ligne13.Q
        If Facture.FactContenu.Ligne13.Q = 0 Then
            TQ13.Text = ""
        End If

        TQ14.Text = Facture.FactContenu.Ligne14.Q
        If Facture.FactContenu.Ligne14.Q = 0 Then
            TQ14.Text = ""
        End If


        TQ15.Text = Facture.FactContenu.Ligne15.Q
        If Facture.FactContenu.Ligne15.Q = 0 Then
            TQ15.Text = ""
        End If

        TQ16.Text = Facture.FactContenu.Ligne16.Q
        If Facture.FactContenu.Ligne16.Q = 0 Then
            TQ16.Text = ""
        End If

        TQ17.Text = Facture.FactContenu.Ligne17.Q
        If Facture.FactContenu.Ligne17.Q = 0 Then
            TQ17.Text = ""
        End If

        TQ18.Text = Facture.FactContenu.Ligne18.Q
        If Facture.FactContenu.Ligne18.Q = 0 Then
            TQ18.Text = ""
        End If

        TQ19.Text = Facture.FactContenu.Ligne19.Q
        If Facture.FactContenu.Ligne19.Q = 0 Then
            TQ19.Text = ""
        End If


        TQ20.Text = Facture.FactContenu.Ligne20.Q
        If Facture.FactContenu.Ligne20.Q = 0 Then
            TQ20.Text = ""
        End If

        TQ21.Text = Facture.FactContenu.Ligne21.Q
        If Facture.FactContenu.Ligne21.Q = 0 Then
            TQ21.Text = ""
        End If

        TQ22.Text = Facture.FactContenu.Ligne22.Q
        If Facture.FactContenu.Ligne22.Q = 0 Then
            TQ22.Text = ""
        End If

        TQ23.Text = Facture.FactContenu.Ligne23.Q
        If Facture.FactContenu.Ligne23.Q = 0 Then
            TQ23.Text = ""
        End If

        TQ24.Text = Facture.FactContenu.Ligne24.Q
        If Facture.FactContenu.Ligne24.Q = 0 Then
            TQ24.Text = ""
        End If

        TQ25.Text = Facture.FactContenu.Ligne25.Q
        If Facture.FactContenu.Ligne25.Q = 0 Then
            TQ25.Text = ""
        End If

        TQ26.Text = Facture.FactContenu.Ligne26.Q
        If Facture.FactContenu.Ligne26.Q = 0 Then
            TQ26.Text = ""
        End If

        TQ27.Text = Facture.FactContenu.Ligne27.Q
        If Facture.FactContenu.Ligne27.Q = 0 Then
            TQ27.Text = ""
        End If

        TQ28.Text = Facture.FactContenu.Ligne28.Q
        If Facture.FactContenu.Ligne28.Q = 0 Then
            TQ28.Text = ""
        End If

        TQ29.Text = Facture.FactContenu.Ligne29.Q
        If Facture.FactContenu.Ligne29.Q = 0 Then
            TQ29.Text = ""
        End If

        TQ30.Text = Facture.FactContenu.Ligne30.Q
        If Facture.FactContenu.Ligne30.Q = 0 Then
            TQ30.Text = ""
        End If

        ' This matches the PU formatting without the trailing empty arguments. The result is the
        ' same, since those optional parameters are left at their defaults either way.
        TT1.Text = FormatCurrency(Facture.FactContenu.Ligne1.T, 2)
        ' T is shown as stored and is not recomputed from PU × Q. A file holding PU 10, Q 3 and T
        ' 25 therefore shows 25 with two decimals in TT1, not 30.
        If Facture.FactContenu.Ligne1.T = 0 Then
            TT1.Text = ""
        End If

        TT2.Text = FormatCurrency(Facture.FactContenu.Ligne2.T, 2)
        If Facture.FactContenu.Ligne2.T = 0 Then
            TT2.Text = ""
        End If

        TT3.Text = FormatCurrency(Facture.FactContenu.Ligne3.T, 2)
        If Facture.FactContenu.Ligne3.T = 0 Then
            TT3.Text = ""
        End If

        TT4.Text = FormatCurrency(Facture.FactContenu.Ligne4.T, 2)
        If Facture.FactContenu.Ligne4.T = 0 Then
            TT4.Text = ""
        End If

        TT5.Text = FormatCurrency(Facture.FactContenu.Ligne5.T, 2)
        If Facture.FactContenu.Ligne5.T = 0 Then
            TT5.Text = ""
        End If

        TT6.Text = FormatCurrency(Facture.FactContenu.Ligne6.T, 2)
        If Facture.FactContenu.Ligne6.T = 0 Then
            TT6.Text = ""
        End If

        TT7.Text = FormatCurrency(Facture.FactContenu.Ligne7.T, 2)
        If Facture.FactContenu.Ligne7.T = 0 Then
            TT7.Text = ""
        End If

        TT8.Text = FormatCurrency(Facture.FactContenu.Ligne8.T, 2)
        If Facture.FactContenu.Ligne8.T = 0 Then
            TT8.Text = ""
        End If

        TT9.Text = FormatCurrency(Facture.FactContenu.Ligne9.T, 2)
        If Facture.FactContenu.Ligne9.T = 0 Then
            TT9.Text = ""
        End If

        TT10.Text = FormatCurrency(Facture.FactContenu.Ligne10.T, 2)
        If Facture.FactContenu.Ligne10.T = 0 Then
            TT10.Text = ""
        End If

        TT11.Text = FormatCurrency(Facture.FactContenu.Ligne11.T, 2)
        If Facture.FactContenu.Ligne11.T = 0 Then
            TT11.Text = ""
        End If

        TT12.Text = FormatCurrency(Facture.FactContenu.Ligne12.T, 2)
        If Facture.FactContenu.Ligne12.T = 0 Then
            TT12.Text = ""
        End If

        TT13.Text = FormatCurrency(Facture.FactContenu.Ligne13.T, 2)
        If Facture.FactContenu.Ligne13.T = 0 Then
            TT13.Text = ""
        End If


        TT14.Text = FormatCurrency(Facture.FactContenu.Ligne14.T, 2)
        If Facture.FactContenu.Ligne14.T = 0 Then
            TT14.Text = ""
        End If

        TT15.Text = FormatCurrency(Facture.FactContenu.Ligne15.T, 2)
        If Facture.FactContenu.Ligne15.T = 0 Then
            TT15.Text = ""
        End If

        TT16.Text = FormatCurrency(Facture.FactContenu.Ligne16.T, 2)
        If Facture.FactContenu.Ligne16.T = 0 Then
            TT16.Text = ""
        End If

        TT17.Text = FormatCurrency(Facture.FactContenu.Ligne17.T, 2)
        If Facture.FactContenu.Ligne17.T = 0 Then
            TT17.Text = ""
        End If

        TT18.Text = FormatCurrency(Facture.FactContenu.Ligne18.T, 2)
        If Facture.FactContenu.Ligne18.T = 0 Then
            TT18.Text = ""
        End If

        TT19.Text = FormatCurrency(Facture.FactContenu.Ligne19.T, 2)
        If Facture.FactContenu.Ligne19.T = 0 Then
            TT19.Text = ""
        End If

        ' Line prices and line totals both use two fixed decimals, so equal amounts look the same
        ' in both columns. Only the header totals below use the regional digit count.
        TT20.Text = FormatCurrency(Facture.FactContenu.Ligne20.T, 2)
        If Facture.FactContenu.Ligne20.T = 0 Then
            TT20.Text = ""
        End If

        TT21.Text = FormatCurrency(Facture.FactContenu.Ligne21.T, 2)
        If Facture.FactContenu.Ligne21.T = 0 Then
            TT21.Text = ""
        End If

        TT22.Text = FormatCurrency(Facture.FactContenu.Ligne22.T, 2)
        If Facture.FactContenu.Ligne22.T = 0 Then
            TT22.Text = ""
        End If

        TT23.Text = FormatCurrency(Facture.FactContenu.Ligne23.T, 2)
        If Facture.FactContenu.Ligne23.T = 0 Then
            TT23.Text = ""
        End If

        TT24.Text = FormatCurrency(Facture.FactContenu.Ligne24.T, 2)
        If Facture.FactContenu.Ligne24.T = 0 Then
            TT24.Text = ""
        End If

        TT25.Text = FormatCurrency(Facture.FactContenu.Ligne25.T, 2)
        If Facture.FactContenu.Ligne25.T = 0 Then
            TT25.Text = ""
        End If

        TT26.Text = FormatCurrency(Facture.FactContenu.Ligne26.T, 2)
        If Facture.FactContenu.Ligne26.T = 0 Then
            TT26.Text = ""
        End If

        TT27.Text = FormatCurrency(Facture.FactContenu.Ligne27.T, 2)
        If Facture.FactContenu.Ligne27.T = 0 Then
            TT27.Text = ""
        End If

        TT28.Text = FormatCurrency(Facture.FactContenu.Ligne28.T, 2)
        If Facture.FactContenu.Ligne28.T = 0 Then
            TT28.Text = ""
        End If

        TT29.Text = FormatCurrency(Facture.FactContenu.Ligne29.T, 2)
        If Facture.FactContenu.Ligne29.T = 0 Then
            TT29.Text = ""
        End If

        TT30.Text = FormatCurrency(Facture.FactContenu.Ligne30.T, 2)
        If Facture.FactContenu.Ligne30.T = 0 Then
            TT30.Text = ""
        End If

        ' Only these header fields reach the form. TotalAPayer, Avoir, Pourcentage,
        ' MontantPourcentage, Accompte, ModePaiement, Remarques, AutreNum1 to AutreNum4 and
        ' AutreChaine1 to AutreChaine4 stay in Facture.FactDetails and are not shown by this
        ' handler.
        LabelDEnomination.Text = Facture.FactDetails.Denomination
        ' The header labels are filled after all the line controls. A conversion error in any line
        ' amount therefore leaves these labels showing the previous invoice.
        LabelAdresse1.Text = Facture.FactDetails.Adresse1
        LabelAdresse2.Text = Facture.FactDetails.Adresse2
        LabelTVA2.Text = Facture.FactDetails.TVANum
        ' TauxTva is shown exactly as stored, with no number or percent formatting, unlike the
        ' amounts below.
        LabelTTVA2.Text = Facture.FactDetails.TauxTva
        ' LabelDF takes DateFacture and LabelDE takes DateExpiry, the reverse of their order in
        ' the file.
        LabelDF.Text = Facture.FactDetails.DateFacture
        LabelDE.Text = Facture.FactDetails.DateExpiry
        LabelNumF.Text = Facture.FactDetails.NumFact
        ' A digit count of -1 takes the number of decimals from the regional settings, whereas the
        ' line amounts above are fixed at 2. These totals are not blanked when zero, unlike the
        ' line amounts, so a zero total shows as a formatted zero.
        LabelTHT.Text = FormatCurrency(Facture.FactDetails.HTVA, -1)
        LabelT.Text = FormatCurrency(Facture.FactDetails.TVA, -1)
        LabelTTC.Text = FormatCurrency(Facture.FactDetails.Total, -1)

        ' Only the date fields are enabled here. The enabled state of the TRef, Tdes, TPu, TQ and
        ' TT fields is left as it was.
        TDate1.Enabled = True
        TDate2.Enabled = True
        TDate3.Enabled = True
        TDate4.Enabled = True
        TDate5.Enabled = True
        TDate6.Enabled = True
        TDate7.Enabled = True
        TDate8.Enabled = True
        TDate9.Enabled = True
        TDate10.Enabled = True
        TDate11.Enabled = True
        TDate12.Enabled = True
        TDate13.Enabled = True
        TDate14.Enabled = True
        TDate15.Enabled = True
        TDate16.Enabled = True
        TDate17.Enabled = True
        TDate18.Enabled = True
        TDate19.Enabled = True
        TDate20.Enabled = True
        TDate21.Enabled = True
        TDate22.Enabled = True
        TDate23.Enabled = True
        TDate24.Enabled = True
        TDate25.Enabled = True
        TDate26.Enabled = True
        TDate27.Enabled = True
        TDate28.Enabled = True
        TDate29.Enabled = True
        ' This is the last step. An exception anywhere above leaves the date fields in the enabled
        ' state they had before the selection.
        TDate30.Enabled = True
    End Sub

End Class
