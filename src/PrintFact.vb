' Prints a one-page invoice with GDI+. PrintGraphic draws every rule and string at fixed page
' coordinates on the Graphics that PrintDocument1's PrintPage event passes in. The sender's
' letterhead comes from the text file Coord.tsf, which is read again on every page. The recipient,
' the totals and up to thirty item rows come from the shared VariableRecord.Facture record, so
' that record must be filled before any print or preview starts. Button2 prints the number of
' copies typed in TextCopie (stored in the shared Variables.NbreDeCopie), Button3 opens a preview,
' Button4 opens a printer dialog on the same document, and Button1 closes the form; each output
' button attaches PrintGraphic to PrintPage itself just before use.
Option Explicit On
Imports System.Drawing.Printing


''' <summary>
''' Form that drives invoice output. The print, preview and printer-dialog buttons all work on the
''' single PrintDocument1. Printer settings chosen through PrintDialog1 therefore stay on the
''' document that Button2 prints, and the page handler attached by any one button serves the others.
''' </summary>
Public Class PrintFact
    Inherits System.Windows.Forms.Form


    Private Sub PrintFact_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
    ''' <summary>
    ''' PrintPage handler that draws the whole invoice onto ev.Graphics in one pass. Coordinates are
    ''' absolute numbers in the page Graphics' default unit, which for printing is hundredths of an
    ''' inch. The outer frame of 750 by 1067 therefore spans about 7.5 by 10.7 inches, starting 0.4
    ''' inch from the Graphics origin. Nothing is measured from font metrics, so moving any block
    ''' means shifting its rules and the strings inside them together.
    ''' </summary>
    Private Sub PrintGraphic(ByVal sender As Object, ByVal ev As PrintPageEventArgs)

        'Imprimer la facture
        Dim Pencil As New Pen(Color.Black)

        '''''''''''''''''Genereque''''''''''''''''''''''''''''''
        'T et R cadre
        ev.Graphics.DrawRectangle(Pencil, 40, 40, 750, 1067)

        'letterhead cadre
        ev.Graphics.DrawLine(Pencil, 60, 60, 400, 60)
        ' Top border and left side of the sender's letterhead block. The left side runs on to
        ' y=230 so that it meets the double separator drawn at 230/231 below.
        ev.Graphics.DrawLine(Pencil, 60, 60, 60, 230)

        'letterhead Droite
        ev.Graphics.DrawLine(Pencil, 400, 60, 400, 210)
        ' The right edge of the letterhead stops at y=210 and turns right along y=210 out to
        ' x=770. The recipient box drawn next (x 420–770, y 100–202) sits inside this step, just
        ' above the line at 210.
        ev.Graphics.DrawLine(Pencil, 400, 210, 770, 210)
        ' The short drop at x=770 from 210 to 230 closes the letterhead frame on the right, at the
        ' point where the separator at 230 crosses the page.
        ev.Graphics.DrawLine(Pencil, 770, 210, 770, 230)

        'Destinataire
        ev.Graphics.DrawRectangle(Pencil, 420, 100, 350, 102)

        'carte d'identite oligne separation
        ev.Graphics.DrawLine(Pencil, 40, 230, 790, 230)
        ' Two lines one unit apart, at 230 and 231, give a thicker rule with the single-width pen.
        ' The same doubling is used at 269/270, around the table header band and on the table's
        ' outer verticals.
        ev.Graphics.DrawLine(Pencil, 40, 231, 790, 231)
        'tableau haut
        ev.Graphics.DrawLine(Pencil, 40, 270, 790, 270)
        ' The band between the separator at 231 and this rule at 269 holds the 'Doit pour ce qui
        ' suit' sentence drawn at y=240.
        ev.Graphics.DrawLine(Pencil, 40, 269, 790, 269)

        ' Draws the 33 horizontal rules of the item table. IndexLigne 0 to 32 gives y = 274 +
        ' 20·IndexLigne, that is 274, 294, … up to 274 + 32·20 = 914, which is where every
        ' vertical column line ends. The result is 32 bands of 20 units: the header band, thirty
        ' item rows and one extra band used for the discount.
        For IndexLigne As Integer = 0 To 32
            ' Each rule spans x 44 to 786, the table's inner width, so it meets the doubled outer
            ' verticals drawn below.
            ev.Graphics.DrawLine(Pencil, 44, 274 + IndexLigne * 20, 786, 274 + IndexLigne * 20)
        Next
        ' These extra rules at 275 and 295 sit one unit below the loop's 274 and 294. They thicken
        ' the edges of the header band, in which the column titles are drawn at y=277.
        ev.Graphics.DrawLine(Pencil, 44, 275, 786, 275)
        ev.Graphics.DrawLine(Pencil, 44, 295, 786, 295)
        'quadrillage
        'verticale
        ev.Graphics.DrawLine(Pencil, 44, 275, 44, 914)
        ' Each outer table edge is drawn twice, at 44/45 and at 786/785, for a heavier border. The
        ' column separators that follow are single lines, all running from 275 down to the last
        ' row rule at 914.
        ev.Graphics.DrawLine(Pencil, 45, 275, 45, 914)
        ev.Graphics.DrawLine(Pencil, 786, 275, 786, 914)
        ev.Graphics.DrawLine(Pencil, 785, 275, 785, 914)
        ' Column boundaries are DATE 44–106, REFERENCE 106–200, DESCRIPTION 200–470, P. unitaire
        ' 470–540, Qte. 540–580, Hors TVA 580–680 and TVA comprise 680–786. Every string in a
        ' column is drawn at its left boundary plus 2 (46, 108, 202, 472, 542, 582, 682), so
        ' moving a separator means moving those x values as well.
        ev.Graphics.DrawLine(Pencil, 106, 275, 106, 914)
        ev.Graphics.DrawLine(Pencil, 200, 275, 200, 914)
        ev.Graphics.DrawLine(Pencil, 470, 275, 470, 914)
        ev.Graphics.DrawLine(Pencil, 540, 275, 540, 914)
        ev.Graphics.DrawLine(Pencil, 580, 275, 580, 914)
        ' The last separator at 680 leaves 106 units for the tax-inclusive amounts of the
        ' rightmost column.
        ev.Graphics.DrawLine(Pencil, 680, 275, 680, 914)

        ' Coord.tsf is opened with the Visual Basic file-number API as file number 1, which must
        ' not already be open elsewhere while the page is drawn. The path is relative, so it is
        ' resolved against the process's current directory. Because the file is read on every
        ' page, each copy and each preview picks up its current contents.
        FileOpen(1, "Coord.tsf", OpenMode.Input, OpenAccess.Read)
        ' The file is read strictly in order, one LineInput per field, and nine lines are
        ' consumed: the name, three address lines, the VAT number, then the four registration
        ' fields. Adding or removing a line in the file shifts every later field into the wrong
        ' slot.
        Dim Ligne As String = LineInput(1)
        ' The first line is the sender name. It is the only bold letterhead line, at size 14,
        ' placed at (65,65) just inside the letterhead's top-left corner at (60,60).
        ev.Graphics.DrawString(Ligne, New Font("Arial", 14, FontStyle.Bold), Brushes.Black, 65, 65)
        Ligne = LineInput(1)
        ' Lines two to four are drawn 20 units apart at y 100, 120 and 140. The fifth line goes to
        ' 180, which leaves the 160 position empty.
        ev.Graphics.DrawString(Ligne, New Font("Arial", 13), Brushes.Black, 65, 100)
        Ligne = LineInput(1)
        ev.Graphics.DrawString(Ligne, New Font("Arial", 13), Brushes.Black, 65, 120)
        Ligne = LineInput(1)
        ev.Graphics.DrawString(Ligne, New Font("Arial", 13), Brushes.Black, 65, 140)
        Ligne = LineInput(1)
        ' The fifth line is optional. An empty line draws nothing at y 180, while a value such as
        ' 'X' prints as 'TVA/n°ets. : X'. Only a truly empty line is skipped, because Len of a
        ' line of spaces is not zero and the label still prints.
        If Len(Ligne) <> 0 Then
            ev.Graphics.DrawString("TVA/n°ets. : " & Ligne, New Font("Arial", 13), Brushes.Black, 65, 180)
        End If
        ' These four strings start as Nothing and are set only when their file line is not empty.
        ' The & concatenation below treats Nothing as an empty string, so a skipped field simply
        ' drops out of the combined footer line.
        Dim Reg As String
        Dim Siret As String
        Dim Ape As String
        Dim NumBanque As String
        Ligne = LineInput(1)
        ' Each label begins with a space so the pieces stay apart when joined. With only the SIRET
        ' and APE lines filled, as 'S' and 'A', the result is ' SIRET:S APE:A'.
        If Len(Ligne) <> 0 Then
            Reg = " Reg.C.:" & Ligne
        End If
        Ligne = LineInput(1)
        If Len(Ligne) <> 0 Then
            Siret = " SIRET:" & Ligne
        End If
        Ligne = LineInput(1)
        If Len(Ligne) <> 0 Then
            Ape = " APE:" & Ligne
        End If
        Ligne = LineInput(1)
        If Len(Ligne) <> 0 Then
            NumBanque = " N° cpt.:" & Ligne
        End If
        ' The four optional fields share one line in Arial 10 at y=213, inside the strip between
        ' the letterhead's bottom at 210 and the separator at 230. With all four empty, Ligne is
        ' an empty string and nothing visible is drawn. DrawString at a point neither wraps nor
        ' clips, so a long combination extends to the right on one line.
        Ligne = Reg & Siret & Ape & NumBanque
        ev.Graphics.DrawString(Ligne, New Font("Arial", 10), Brushes.Black, 65, 213)
        ' File 1 is closed only after all nine lines have been read. The rest of the drawing uses
        ' only the in-memory VariableRecord.
        FileClose(1)
        'fin coordonnees

        'Destinataire
        ev.Graphics.DrawString(VariableRecord.Facture.FactDetails.Denomination, New Font("Arial", 12, FontStyle.Bold), Brushes.Black, 423, 102)
        ' Recipient block inside the box at x 420–770, y 100–202: the name in bold at 102, the two
        ' address lines at 127 and 147, and the recipient's VAT number at 180. Unlike the sender's
        ' VAT line, this label prints even when TVANum is empty. The invoice number above is drawn
        ' in bold 16 at y 65, over the box and level with the sender name.
        ev.Graphics.DrawString(VariableRecord.Facture.FactDetails.Adresse1, New Font("Arial", 12), Brushes.Black, 423, 127)
        ' Adresse2 is drawn at 147 and the VAT line at 180, so the position at 167 stays empty
        ' between them.
        ev.Graphics.DrawString(VariableRecord.Facture.FactDetails.Adresse2, New Font("Arial", 12), Brushes.Black, 423, 147)
        ev.Graphics.DrawString("TVA/n°ets. : " & VariableRecord.Facture.FactDetails.TVANum, New Font("Arial", 12), Brushes.Black, 423, 180)

        'facture
        ev.Graphics.DrawString("FACTURE : " & VariableRecord.Facture.FactDetails.NumFact, New Font("Arial", 16, FontStyle.Bold), Brushes.Black, 423, 65)

        ' The sentence quotes Total, the same amount shown again in the 'TVA C.' row of the totals
        ' box, followed by DateFacture in its string form. FormatCurrency with 2 uses the current
        ' culture's currency symbol and separators, so 1234.5 always shows two decimals. Below the
        ' table, the payment mode (y 920) and the remarks label with the due date (y 945) use the
        ' left half of the page, and the totals box uses the right half.
        Ligne = "Doit pour ce qui suit la somme de " & FormatCurrency(VariableRecord.Facture.FactDetails.Total, 2) & " ce " & VariableRecord.Facture.FactDetails.DateFacture & "."
        'Doit pour ce qui suit la somme de .
        ev.Graphics.DrawString(Ligne, New Font("Arial", 14), Brushes.Black, 45, 240)
        'Mode paimeent
        ev.Graphics.DrawString(" Mode de paiement : " & VariableRecord.Facture.FactDetails.ModePaiement, New Font("Arial", 13, FontStyle.Italic), Brushes.Black, 45, 920)

        'remarques
        ev.Graphics.DrawString(" Remarques : ", New Font("Arial", 13, FontStyle.Underline), Brushes.Black, 45, 945)
        'expiration
        ev.Graphics.DrawString(" Echéance au  " & VariableRecord.Facture.FactDetails.DateExpiry, New Font("Arial", 13, FontStyle.Italic), Brushes.Black, 170, 945)
        ' Remarks print only when their first character is not '.', so a leading dot hides the
        ' whole block. An empty string passes the test because Mid returns an empty first
        ' character. The text is cut into six fixed 60-character slices (1–60, 61–120, … 301–360),
        ' drawn every 20 units from y 970 to 1070. A 130-character remark therefore fills three
        ' lines of 60, 60 and 10 characters, and characters past 360 are not printed. Slices break
        ' at character counts, not at words.
        If Mid(VariableRecord.Facture.FactDetails.Remarques, 1, 1) <> "." Then
            ev.Graphics.DrawString(Mid(VariableRecord.Facture.FactDetails.Remarques, 1, 60), New Font("Arial", 10), Brushes.Black, 55, 970)
            ev.Graphics.DrawString(Mid(VariableRecord.Facture.FactDetails.Remarques, 61, 60), New Font("Arial", 10), Brushes.Black, 55, 990)
            ev.Graphics.DrawString(Mid(VariableRecord.Facture.FactDetails.Remarques, 121, 60), New Font("Arial", 10), Brushes.Black, 55, 1010)
            ev.Graphics.DrawString(Mid(VariableRecord.Facture.FactDetails.Remarques, 181, 60), New Font("Arial", 10), Brushes.Black, 55, 1030)
            ev.Graphics.DrawString(Mid(VariableRecord.Facture.FactDetails.Remarques, 241, 60), New Font("Arial", 10), Brushes.Black, 55, 1050)
            ev.Graphics.DrawString(Mid(VariableRecord.Facture.FactDetails.Remarques, 301, 60), New Font("Arial", 10), Brushes.Black, 55, 1070)
        End If

        ' Totals box with six rows 30 units apart. Labels sit at x=500 and amounts at x=635. Text
        ' is at y 925, 955, … 1075, each 5 units below the rule that opens its row (920, 950, …
        ' 1070). The amounts are shown as stored in FactDetails; none is recomputed here.
        ev.Graphics.DrawString("H.TVA : ", New Font("Arial", 14), Brushes.Black, 500, 925)
        ' Amounts are anchored at a fixed left x of 635 rather than right-aligned, so their right
        ' ends line up only when the formatted strings have the same length.
        ev.Graphics.DrawString(FormatCurrency(VariableRecord.Facture.FactDetails.HTVA, 2), New Font("Arial", 14), Brushes.Black, 635, 925)

        ' The rate is printed exactly as stored in TauxTva, so a rate of 21 appears as 'TVA (21%)
        ' : '. The same TauxTva drives the per-row 'TVA comprise' amounts in the table.
        ev.Graphics.DrawString("TVA (" & VariableRecord.Facture.FactDetails.TauxTva & "%) : ", New Font("Arial", 14), Brushes.Black, 500, 955)
        ev.Graphics.DrawString(FormatCurrency(VariableRecord.Facture.FactDetails.TVA, 2), New Font("Arial", 14), Brushes.Black, 635, 955)

        ev.Graphics.DrawString("TVA C. : ", New Font("Arial", 14), Brushes.Black, 500, 985)
        ev.Graphics.DrawString(FormatCurrency(VariableRecord.Facture.FactDetails.Total, 2), New Font("Arial", 14), Brushes.Black, 635, 985)

        ' The deposit and credit rows always print with a leading '- ', including when the value
        ' is zero. The sign comes only from this prefix and not from the stored amount.
        ev.Graphics.DrawString("Acompte : ", New Font("Arial", 14), Brushes.Black, 500, 1015)
        ev.Graphics.DrawString("- " & FormatCurrency(VariableRecord.Facture.FactDetails.Accompte, 2), New Font("Arial", 14), Brushes.Black, 635, 1015)
        ev.Graphics.DrawString("Avoir : ", New Font("Arial", 14), Brushes.Black, 500, 1045)
        ev.Graphics.DrawString("- " & FormatCurrency(VariableRecord.Facture.FactDetails.Avoir, 2), New Font("Arial", 14), Brushes.Black, 635, 1045)

        ' The final row is the only bold one in the box. It shows TotalAPayer as held in the
        ' record; this method does not derive it from the rows above.
        ev.Graphics.DrawString("A PAYER : ", New Font("Arial", 14, FontStyle.Bold), Brushes.Black, 500, 1075)
        ev.Graphics.DrawString(FormatCurrency(VariableRecord.Facture.FactDetails.TotalAPayer, 2), New Font("Arial", 14, FontStyle.Bold), Brushes.Black, 635, 1075)

        'savoir
        'horizontale
        ev.Graphics.DrawLine(Pencil, 490, 920, 780, 920)
        ' Seven rules from y 920 to 1100, in steps of 30, bound the six total rows. The box's
        ' bottom at 1100 stays inside the outer frame, whose lower edge is at 40 + 1067 = 1107.
        ev.Graphics.DrawLine(Pencil, 490, 950, 780, 950)
        ev.Graphics.DrawLine(Pencil, 490, 980, 780, 980)
        ev.Graphics.DrawLine(Pencil, 490, 1010, 780, 1010)
        ev.Graphics.DrawLine(Pencil, 490, 1040, 780, 1040)
        ev.Graphics.DrawLine(Pencil, 490, 1070, 780, 1070)
        ev.Graphics.DrawLine(Pencil, 490, 1100, 780, 1100)

        'verticale
        ev.Graphics.DrawLine(Pencil, 490, 920, 490, 1100)
        ' The box walls at x 490 and 780 span 920 to 1100, placing the box under the Hors TVA and
        ' TVA comprise columns of the table above.
        ev.Graphics.DrawLine(Pencil, 780, 920, 780, 1100)

        '''''''''''''''''''''''''''''''''''''''TABLEAU''''''''''''''''''''''''''''''''''''''''
        'en tete
        ev.Graphics.DrawString("DATE", New Font("Arial", 9, FontStyle.Bold), Brushes.Black, 46, 277)
        ' Column titles are drawn in bold 9 at y=277, inside the header band (275–295) thickened
        ' earlier. Each title starts 2 units to the right of its column's left separator.
        ev.Graphics.DrawString("REFERENCE", New Font("Arial", 9, FontStyle.Bold), Brushes.Black, 108, 277)
        ev.Graphics.DrawString("DESCRIPTION", New Font("Arial", 9, FontStyle.Bold), Brushes.Black, 202, 277)
        ev.Graphics.DrawString("P. unitaire", New Font("Arial", 9, FontStyle.Bold), Brushes.Black, 472, 277)
        ev.Graphics.DrawString("Qte.", New Font("Arial", 9, FontStyle.Bold), Brushes.Black, 542, 277)
        ev.Graphics.DrawString("Hors TVA", New Font("Arial", 9, FontStyle.Bold), Brushes.Black, 582, 277)
        ev.Graphics.DrawString("TVA comprise", New Font("Arial", 9, FontStyle.Bold), Brushes.Black, 682, 277)


        'date
        ev.Graphics.DrawString(VariableRecord.Facture.FactContenu.Ligne1.DateLigne, New Font("Arial", 8), Brushes.Black, 46, 297)
        ' Dates, references and descriptions of all thirty rows are drawn without any emptiness
        ' test. Row N goes at y = 277 + 20·N, so Ligne1 is at 297 and Ligne30 at 877, each 3 units
        ' below its row rule at 294 + 20·(N−1). An unused row with empty fields draws nothing
        ' visible.
        ev.Graphics.DrawString(VariableRecord.Facture.FactContenu.Ligne2.DateLigne, New Font("Arial", 8), Brushes.Black, 46, 317)
        ev.Graphics.DrawString(VariableRecord.Facture.FactContenu.Ligne3.DateLigne, New Font("Arial", 8), Brushes.Black, 46, 337)
        ev.Graphics.DrawString(VariableRecord.Facture.FactContenu.Ligne4.DateLigne, New Font("Arial", 8), Brushes.Black, 46, 357)
        ev.Graphics.DrawString(VariableRecord.Facture.FactContenu.Ligne5.DateLigne, New Font("Arial", 8), Brushes.Black, 46, 377)
        ev.Graphics.DrawString(VariableRecord.Facture.FactContenu.Ligne6.DateLigne, New Font("Arial", 8), Brushes.Black, 46, 397)
        ev.Graphics.DrawString(VariableRecord.Facture.FactContenu.Ligne7.DateLigne, New Font("Arial", 8), Brushes.Black, 46, 417)
        ev.Graphics.DrawString(VariableRecord.Facture.FactContenu.Ligne8.DateLigne, New Font("Arial", 8), Brushes.Black, 46, 437)
        ev.Graphics.DrawString(VariableRecord.Facture.FactContenu.Ligne9.DateLigne, New Font("Arial", 8), Brushes.Black, 46, 457)
        ev.Graphics.DrawString(VariableRecord.Facture.FactContenu.Ligne10.DateLigne, New Font("Arial", 8), Brushes.Black, 46, 477)
        ev.Graphics.DrawString(VariableRecord.Facture.FactContenu.Ligne11.DateLigne, New Font("Arial", 8), Brushes.Black, 46, 497)
        ev.Graphics.DrawString(VariableRecord.Facture.FactContenu.Ligne12.DateLigne, New Font("Arial", 8), Brushes.Black, 46, 517)
        ev.Graphics.DrawString(VariableRecord.Facture.FactContenu.Ligne13.DateLigne, New Font("Arial", 8), Brushes.Black, 46, 537)
        ev.Graphics.DrawString(VariableRecord.Facture.FactContenu.Ligne14.DateLigne, New Font("Arial", 8), Brushes.Black, 46, 557)
        ev.Graphics.DrawString(VariableRecord.Facture.FactContenu.Ligne15.DateLigne, New Font("Arial", 8), Brushes.Black, 46, 577)
        ev.Graphics.DrawString(VariableRecord.Facture.FactContenu.Ligne16.DateLigne, New Font("Arial", 8), Brushes.Black, 46, 597)
        ev.Graphics.DrawString(VariableRecord.Facture.FactContenu.Ligne17.DateLigne, New Font("Arial", 8), Brushes.Black, 46, 617)
        ev.Graphics.DrawString(VariableRecord.Facture.FactContenu.Ligne18.DateLigne, New Font("Arial", 8), Brushes.Black, 46, 637)
        ev.Graphics.DrawString(VariableRecord.Facture.FactContenu.Ligne19.DateLigne, New Font("Arial", 8), Brushes.Black, 46, 657)
        ev.Graphics.DrawString(VariableRecord.Facture.FactContenu.Ligne20.DateLigne, New Font("Arial", 8), Brushes.Black, 46, 677)
        ev.Graphics.DrawString(VariableRecord.Facture.FactContenu.Ligne21.DateLigne, New Font("Arial", 8), Brushes.Black, 46, 697)
        ev.Graphics.DrawString(VariableRecord.Facture.FactContenu.Ligne22.DateLigne, New Font("Arial", 8), Brushes.Black, 46, 717)
        ev.Graphics.DrawString(VariableRecord.Facture.FactContenu.Ligne23.DateLigne, New Font("Arial", 8), Brushes.Black, 46, 737)
        ev.Graphics.DrawString(VariableRecord.Facture.FactContenu.Ligne24.DateLigne, New Font("Arial", 8), Brushes.Black, 46, 757)
        ev.Graphics.DrawString(VariableRecord.Facture.FactContenu.Ligne25.DateLigne, New Font("Arial", 8), Brushes.Black, 46, 777)
        ev.Graphics.DrawString(VariableRecord.Facture.FactContenu.Ligne26.DateLigne, New Font("Arial", 8), Brushes.Black, 46, 797)
        ev.Graphics.DrawString(VariableRecord.Facture.FactContenu.Ligne27.DateLigne, New Font("Arial", 8), Brushes.Black, 46, 817)
        ev.Graphics.DrawString(VariableRecord.Facture.FactContenu.Ligne28.DateLigne, New Font("Arial", 8), Brushes.Black, 46, 837)
        ev.Graphics.DrawString(VariableRecord.Facture.FactContenu.Ligne29.DateLigne, New Font("Arial", 8), Brushes.Black, 46, 857)
        ev.Graphics.DrawString(VariableRecord.Facture.FactContenu.Ligne30.DateLigne, New Font("Arial", 8), Brushes.Black, 46, 877)
        'reference
        ev.Graphics.DrawString(VariableRecord.Facture.FactContenu.Ligne1.Reference, New Font("Arial", 8), Brushes.Black, 108, 297)
        ' References use the same row positions as the dates, starting at x=108 in the 106–200
        ' column. Text drawn at a point is not clipped to the column, so a long reference
        ' continues into the description column.
        ev.Graphics.DrawString(VariableRecord.Facture.FactContenu.Ligne2.Reference, New Font("Arial", 8), Brushes.Black, 108, 317)
        ev.Graphics.DrawString(VariableRecord.Facture.FactContenu.Ligne3.Reference, New Font("Arial", 8), Brushes.Black, 108, 337)
        ev.Graphics.DrawString(VariableRecord.Facture.FactContenu.Ligne4.Reference, New Font("Arial", 8), Brushes.Black, 108, 357)
        ev.Graphics.DrawString(VariableRecord.Facture.FactContenu.Ligne5.Reference, New Font("Arial", 8), Brushes.Black, 108, 377)
        ev.Graphics.DrawString(VariableRecord.Facture.FactContenu.Ligne6.Reference, New Font("Arial", 8), Brushes.Black, 108, 397)
        ev.Graphics.DrawString(VariableRecord.Facture.FactContenu.Ligne7.Reference, New Font("Arial", 8), Brushes.Black, 108, 417)
        ev.Graphics.DrawString(VariableRecord.Facture.FactContenu.Ligne8.Reference, New Font("Arial", 8), Brushes.Black, 108, 437)
        ev.Graphics.DrawString(VariableRecord.Facture.FactContenu.Ligne9.Reference, New Font("Arial", 8), Brushes.Black, 108, 457)
        ev.Graphics.DrawString(VariableRecord.Facture.FactContenu.Ligne10.Reference, New Font("Arial", 8), Brushes.Black, 108, 477)
        ev.Graphics.DrawString(VariableRecord.Facture.FactContenu.Ligne11.Reference, New Font("Arial", 8), Brushes.Black, 108, 497)
        ev.Graphics.DrawString(VariableRecord.Facture.FactContenu.Ligne12.Reference, New Font("Arial", 8), Brushes.Black, 108, 517)
        ev.Graphics.DrawString(VariableRecord.Facture.FactContenu.Ligne13.Reference, New Font("Arial", 8), Brushes.Black, 108, 537)
        ev.Graphics.DrawString(VariableRecord.Facture.FactContenu.Ligne14.Reference, New Font("Arial", 8), Brushes.Black, 108, 557)
        ev.Graphics.DrawString(VariableRecord.Facture.FactContenu.Ligne15.Reference, New Font("Arial", 8), Brushes.Black, 108, 577)
        ev.Graphics.DrawString(VariableRecord.Facture.FactContenu.Ligne16.Reference, New Font("Arial", 8), Brushes.Black, 108, 597)
        ev.Graphics.DrawString(VariableRecord.Facture.FactContenu.Ligne17.Reference, New Font("Arial", 8), Brushes.Black, 108, 617)
        ev.Graphics.DrawString(VariableRecord.Facture.FactContenu.Ligne18.Reference, New Font("Arial", 8), Brushes.Black, 108, 637)
        ev.Graphics.DrawString(VariableRecord.Facture.FactContenu.Ligne19.Reference, New Font("Arial", 8), Brushes.Black, 108, 657)
        ev.Graphics.DrawString(VariableRecord.Facture.FactContenu.Ligne20.Reference, New Font("Arial", 8), Brushes.Black, 108, 677)
        ev.Graphics.DrawString(VariableRecord.Facture.FactContenu.Ligne21.Reference, New Font("Arial", 8), Brushes.Black, 108, 697)
        ev.Graphics.DrawString(VariableRecord.Facture.FactContenu.Ligne22.Reference, New Font("Arial", 8), Brushes.Black, 108, 717)
        ev.Graphics.DrawString(VariableRecord.Facture.FactContenu.Ligne23.Reference, New Font("Arial", 8), Brushes.Black, 108, 737)
        ev.Graphics.DrawString(VariableRecord.Facture.FactContenu.Ligne24.Reference, New Font("Arial", 8), Brushes.Black, 108, 757)
        ev.Graphics.DrawString(VariableRecord.Facture.FactContenu.Ligne25.Reference, New Font("Arial", 8), Brushes.Black, 108, 777)
        ev.Graphics.DrawString(VariableRecord.Facture.FactContenu.Ligne26.Reference, New Font("Arial", 8), Brushes.Black, 108, 797)
        ev.Graphics.DrawString(VariableRecord.Facture.FactContenu.Ligne27.Reference, New Font("Arial", 8), Brushes.Black, 108, 817)
        ev.Graphics.DrawString(VariableRecord.Facture.FactContenu.Ligne28.Reference, New Font("Arial", 8), Brushes.Black, 108, 837)
        ev.Graphics.DrawString(VariableRecord.Facture.FactContenu.Ligne29.Reference, New Font("Arial", 8), Brushes.Black, 108, 857)
        ev.Graphics.DrawString(VariableRecord.Facture.FactContenu.Ligne30.Reference, New Font("Arial", 8), Brushes.Black, 108, 877)

        'description
        ev.Graphics.DrawString(VariableRecord.Facture.FactContenu.Ligne1.Description, New Font("Arial", 8), Brushes.Black, 202, 297)
        ' Descriptions get the widest column, 200–470, starting at x=202. They use the same thirty
        ' y positions, so the three text cells of a row always line up.
        ev.Graphics.DrawString(VariableRecord.Facture.FactContenu.Ligne2.Description, New Font("Arial", 8), Brushes.Black, 202, 317)
        ev.Graphics.DrawString(VariableRecord.Facture.FactContenu.Ligne3.Description, New Font("Arial", 8), Brushes.Black, 202, 337)
        ev.Graphics.DrawString(VariableRecord.Facture.FactContenu.Ligne4.Description, New Font("Arial", 8), Brushes.Black, 202, 357)
        ev.Graphics.DrawString(VariableRecord.Facture.FactContenu.Ligne5.Description, New Font("Arial", 8), Brushes.Black, 202, 377)
        ev.Graphics.DrawString(VariableRecord.Facture.FactContenu.Ligne6.Description, New Font("Arial", 8), Brushes.Black, 202, 397)
        ev.Graphics.DrawString(VariableRecord.Facture.FactContenu.Ligne7.Description, New Font("Arial", 8), Brushes.Black, 202, 417)
        ev.Graphics.DrawString(VariableRecord.Facture.FactContenu.Ligne8.Description, New Font("Arial", 8), Brushes.Black, 202, 437)
        ev.Graphics.DrawString(VariableRecord.Facture.FactContenu.Ligne9.Description, New Font("Arial", 8), Brushes.Black, 202, 457)
        ev.Graphics.DrawString(VariableRecord.Facture.FactContenu.Ligne10.Description, New Font("Arial", 8), Brushes.Black, 202, 477)
        ev.Graphics.DrawString(VariableRecord.Facture.FactContenu.Ligne11.Description, New Font("Arial", 8), Brushes.Black, 202, 497)
        ev.Graphics.DrawString(VariableRecord.Facture.FactContenu.Ligne12.Description, New Font("Arial", 8), Brushes.Black, 202, 517)
        ev.Graphics.DrawString(VariableRecord.Facture.FactContenu.Ligne13.Description, New Font("Arial", 8), Brushes.Black, 202, 537)
        ev.Graphics.DrawString(VariableRecord.Facture.FactContenu.Ligne14.Description, New Font("Arial", 8), Brushes.Black, 202, 557)
        ev.Graphics.DrawString(VariableRecord.Facture.FactContenu.Ligne15.Description, New Font("Arial", 8), Brushes.Black, 202, 577)
        ev.Graphics.DrawString(VariableRecord.Facture.FactContenu.Ligne16.Description, New Font("Arial", 8), Brushes.Black, 202, 597)
        ev.Graphics.DrawString(VariableRecord.Facture.FactContenu.Ligne17.Description, New Font("Arial", 8), Brushes.Black, 202, 617)
        ev.Graphics.DrawString(VariableRecord.Facture.FactContenu.Ligne18.Description, New Font("Arial", 8), Brushes.Black, 202, 637)
        ev.Graphics.DrawString(VariableRecord.Facture.FactContenu.Ligne19.Description, New Font("Arial", 8), Brushes.Black, 202, 657)
        ev.Graphics.DrawString(VariableRecord.Facture.FactContenu.Ligne20.Description, New Font("Arial", 8), Brushes.Black, 202, 677)
        ev.Graphics.DrawString(VariableRecord.Facture.FactContenu.Ligne21.Description, New Font("Arial", 8), Brushes.Black, 202, 697)
        ev.Graphics.DrawString(VariableRecord.Facture.FactContenu.Ligne22.Description, New Font("Arial", 8), Brushes.Black, 202, 717)
        ev.Graphics.DrawString(VariableRecord.Facture.FactContenu.Ligne23.Description, New Font("Arial", 8), Brushes.Black, 202, 737)
        ev.Graphics.DrawString(VariableRecord.Facture.FactContenu.Ligne24.Description, New Font("Arial", 8), Brushes.Black, 202, 757)
        ev.Graphics.DrawString(VariableRecord.Facture.FactContenu.Ligne25.Description, New Font("Arial", 8), Brushes.Black, 202, 777)
        ev.Graphics.DrawString(VariableRecord.Facture.FactContenu.Ligne26.Description, New Font("Arial", 8), Brushes.Black, 202, 797)
        ev.Graphics.DrawString(VariableRecord.Facture.FactContenu.Ligne27.Description, New Font("Arial", 8), Brushes.Black, 202, 817)
        ev.Graphics.DrawString(VariableRecord.Facture.FactContenu.Ligne28.Description, New Font("Arial", 8), Brushes.Black, 202, 837)
        ev.Graphics.DrawString(VariableRecord.Facture.FactContenu.Ligne29.Description, New Font("Arial", 8), Brushes.Black, 202, 857)
        ev.Graphics.DrawString(VariableRecord.Facture.FactContenu.Ligne30.Description, New Font("Arial", 8), Brushes.Black, 202, 877)

        'pourcentage
        If VariableRecord.Facture.FactDetails.Pourcentage <> 0 Then
            ' A non-zero Pourcentage fills the 32nd band (y 897, between the rules at 894 and 914)
            ' with 'Remise de P%' in the description column, so 10 shows 'Remise de 10%'. The
            ' matching amount is drawn in the Hors TVA column by the test at the end of the
            ' method.
            ev.Graphics.DrawString("Remise de " & CStr(VariableRecord.Facture.FactDetails.Pourcentage) & "%", New Font("Arial", 8), Brushes.Black, 202, 897)
        End If

        'prix unitaire
        If Val(VariableRecord.Facture.FactContenu.Ligne1.PU) <> 0 Then
            ' Unit prices are shown only when Val of the field is non-zero. Val reads the leading
            ' number of the field's text, so an empty, zero or non-numeric PU leaves the cell
            ' blank; a shown value is formatted as currency with two decimals. This test repeats
            ' for each of Ligne1 to Ligne30, with y = 277 + 20·N.
            ev.Graphics.DrawString(FormatCurrency(VariableRecord.Facture.FactContenu.Ligne1.PU, 2), New Font("Arial", 8), Brushes.Black, 472, 297)
        End If
        If Val(VariableRecord.Facture.FactContenu.Ligne2.PU) <> 0 Then
            ev.Graphics.DrawString(FormatCurrency(VariableRecord.Facture.FactContenu.Ligne2.PU, 2), New Font("Arial", 8), Brushes.Black, 472, 317)
        End If
        If Val(VariableRecord.Facture.FactContenu.Ligne3.PU) <> 0 Then
            ev.Graphics.DrawString(FormatCurrency(VariableRecord.Facture.FactContenu.Ligne3.PU, 2), New Font("Arial", 8), Brushes.Black, 472, 337)
        End If
        If Val(VariableRecord.Facture.FactContenu.Ligne4.PU) <> 0 Then
            ev.Graphics.DrawString(FormatCurrency(VariableRecord.Facture.FactContenu.Ligne4.PU, 2), New Font("Arial", 8), Brushes.Black, 472, 357)
        End If
        If Val(VariableRecord.Facture.FactContenu.Ligne5.PU) <> 0 Then
            ev.Graphics.DrawString(FormatCurrency(VariableRecord.Facture.FactContenu.Ligne5.PU, 2), New Font("Arial", 8), Brushes.Black, 472, 377)
        End If
        If Val(VariableRecord.Facture.FactContenu.Ligne6.PU) <> 0 Then
            ev.Graphics.DrawString(FormatCurrency(VariableRecord.Facture.FactContenu.Ligne6.PU, 2), New Font("Arial", 8), Brushes.Black, 472, 397)
        End If
        If Val(VariableRecord.Facture.FactContenu.Ligne7.PU) <> 0 Then
            ev.Graphics.DrawString(FormatCurrency(VariableRecord.Facture.FactContenu.Ligne7.PU, 2), New Font("Arial", 8), Brushes.Black, 472, 417)
        End If
        If Val(VariableRecord.Facture.FactContenu.Ligne8.PU) <> 0 Then
            ev.Graphics.DrawString(FormatCurrency(VariableRecord.Facture.FactContenu.Ligne8.PU, 2), New Font("Arial", 8), Brushes.Black, 472, 437)
        End If
        If Val(VariableRecord.Facture.FactContenu.Ligne9.PU) <> 0 Then
            ev.Graphics.DrawString(FormatCurrency(VariableRecord.Facture.FactContenu.Ligne9.PU, 2), New Font("Arial", 8), Brushes.Black, 472, 457)
        End If
        If Val(VariableRecord.Facture.FactContenu.Ligne10.PU) <> 0 Then
            ev.Graphics.DrawString(FormatCurrency(VariableRecord.Facture.FactContenu.Ligne10.PU, 2), New Font("Arial", 8), Brushes.Black, 472, 477)
        End If
        If Val(VariableRecord.Facture.FactContenu.Ligne11.PU) <> 0 Then
            ev.Graphics.DrawString(FormatCurrency(VariableRecord.Facture.FactContenu.Ligne11.PU, 2), New Font("Arial", 8), Brushes.Black, 472, 497)
        End If
        If Val(VariableRecord.Facture.FactContenu.Ligne12.PU) <> 0 Then
            ev.Graphics.DrawString(FormatCurrency(VariableRecord.Facture.FactContenu.Ligne12.PU, 2), New Font("Arial", 8), Brushes.Black, 472, 517)
        End If
        If Val(VariableRecord.Facture.FactContenu.Ligne13.PU) <> 0 Then
            ev.Graphics.DrawString(FormatCurrency(VariableRecord.Facture.FactContenu.Ligne13.PU, 2), New Font("Arial", 8), Brushes.Black, 472, 537)
        End If
        If Val(VariableRecord.Facture.FactContenu.Ligne14.PU) <> 0 Then
            ev.Graphics.DrawString(FormatCurrency(VariableRecord.Facture.FactContenu.Ligne14.PU, 2), New Font("Arial", 8), Brushes.Black, 472, 557)
        End If
        If Val(VariableRecord.Facture.FactContenu.Ligne15.PU) <> 0 Then
            ev.Graphics.DrawString(FormatCurrency(VariableRecord.Facture.FactContenu.Ligne15.PU, 2), New Font("Arial", 8), Brushes.Black, 472, 577)
        End If
        If Val(VariableRecord.Facture.FactContenu.Ligne16.PU) <> 0 Then
            ev.Graphics.DrawString(FormatCurrency(VariableRecord.Facture.FactContenu.Ligne16.PU, 2), New Font("Arial", 8), Brushes.Black, 472, 597)
        End If
        If Val(VariableRecord.Facture.FactContenu.Ligne17.PU) <> 0 Then
            ev.Graphics.DrawString(FormatCurrency(VariableRecord.Facture.FactContenu.Ligne17.PU, 2), New Font("Arial", 8), Brushes.Black, 472, 617)
        End If
        If Val(VariableRecord.Facture.FactContenu.Ligne18.PU) <> 0 Then
            ev.Graphics.DrawString(FormatCurrency(VariableRecord.Facture.FactContenu.Ligne18.PU, 2), New Font("Arial", 8), Brushes.Black, 472, 637)
        End If
        If Val(VariableRecord.Facture.FactContenu.Ligne19.PU) <> 0 Then
            ev.Graphics.DrawString(FormatCurrency(VariableRecord.Facture.FactContenu.Ligne19.PU, 2), New Font("Arial", 8), Brushes.Black, 472, 657)
        End If
        If Val(VariableRecord.Facture.FactContenu.Ligne20.PU) <> 0 Then
            ev.Graphics.DrawString(FormatCurrency(VariableRecord.Facture.FactContenu.Ligne20.PU, 2), New Font("Arial", 8), Brushes.Black, 472, 677)
        End If
        If Val(VariableRecord.Facture.FactContenu.Ligne21.PU) <> 0 Then
            ev.Graphics.DrawString(FormatCurrency(VariableRecord.Facture.FactContenu.Ligne21.PU, 2), New Font("Arial", 8), Brushes.Black, 472, 697)
        End If
        If Val(VariableRecord.Facture.FactContenu.Ligne22.PU) <> 0 Then
            ev.Graphics.DrawString(FormatCurrency(VariableRecord.Facture.FactContenu.Ligne22.PU, 2), New Font("Arial", 8), Brushes.Black, 472, 717)
        End If
        If Val(VariableRecord.Facture.FactContenu.Ligne23.PU) <> 0 Then
            ev.Graphics.DrawString(FormatCurrency(VariableRecord.Facture.FactContenu.Ligne23.PU, 2), New Font("Arial", 8), Brushes.Black, 472, 737)
        End If
        If Val(VariableRecord.Facture.FactContenu.Ligne24.PU) <> 0 Then
            ev.Graphics.DrawString(FormatCurrency(VariableRecord.Facture.FactContenu.Ligne24.PU, 2), New Font("Arial", 8), Brushes.Black, 472, 757)
        End If
        If Val(VariableRecord.Facture.FactContenu.Ligne25.PU) <> 0 Then
            ev.Graphics.DrawString(FormatCurrency(VariableRecord.Facture.FactContenu.Ligne25.PU, 2), New Font("Arial", 8), Brushes.Black, 472, 777)
        End If
        If Val(VariableRecord.Facture.FactContenu.Ligne26.PU) <> 0 Then
            ev.Graphics.DrawString(FormatCurrency(VariableRecord.Facture.FactContenu.Ligne26.PU, 2), New Font("Arial", 8), Brushes.Black, 472, 797)
        End If
        If Val(VariableRecord.Facture.FactContenu.Ligne27.PU) <> 0 Then
            ev.Graphics.DrawString(FormatCurrency(VariableRecord.Facture.FactContenu.Ligne27.PU, 2), New Font("Arial", 8), Brushes.Black, 472, 817)
        End If
        If Val(VariableRecord.Facture.FactContenu.Ligne28.PU) <> 0 Then
            ev.Graphics.DrawString(FormatCurrency(VariableRecord.Facture.FactContenu.Ligne28.PU, 2), New Font("Arial", 8), Brushes.Black, 472, 837)
        End If
        If Val(VariableRecord.Facture.FactContenu.Ligne29.PU) <> 0 Then
            ev.Graphics.DrawString(FormatCurrency(VariableRecord.Facture.FactContenu.Ligne29.PU, 2), New Font("Arial", 8), Brushes.Black, 472, 857)
        End If
        If Val(VariableRecord.Facture.FactContenu.Ligne30.PU) <> 0 Then
            ev.Graphics.DrawString(FormatCurrency(VariableRecord.Facture.FactContenu.Ligne30.PU, 2), New Font("Arial", 8), Brushes.Black, 472, 877)
        End If

        'quantiteeee
        If Val(VariableRecord.Facture.FactContenu.Ligne1.Q) <> 0 Then
            ' Quantities use the same non-zero Val test but are printed with CStr instead of a
            ' currency or fixed-decimal format, so they appear in their plain text form.
            ev.Graphics.DrawString(CStr(VariableRecord.Facture.FactContenu.Ligne1.Q), New Font("Arial", 8), Brushes.Black, 542, 297)
        End If
        If Val(VariableRecord.Facture.FactContenu.Ligne2.Q) <> 0 Then
            ev.Graphics.DrawString(CStr(VariableRecord.Facture.FactContenu.Ligne2.Q), New Font("Arial", 8), Brushes.Black, 542, 317)
        End If
        If Val(VariableRecord.Facture.FactContenu.Ligne3.Q) <> 0 Then
            ev.Graphics.DrawString(CStr(VariableRecord.Facture.FactContenu.Ligne3.Q), New Font("Arial", 8), Brushes.Black, 542, 337)
        End If
        If Val(VariableRecord.Facture.FactContenu.Ligne4.Q) <> 0 Then
            ev.Graphics.DrawString(CStr(VariableRecord.Facture.FactContenu.Ligne4.Q), New Font("Arial", 8), Brushes.Black, 542, 357)
        End If
        If Val(VariableRecord.Facture.FactContenu.Ligne5.Q) <> 0 Then
            ev.Graphics.DrawString(CStr(VariableRecord.Facture.FactContenu.Ligne5.Q), New Font("Arial", 8), Brushes.Black, 542, 377)
        End If
        If Val(VariableRecord.Facture.FactContenu.Ligne6.Q) <> 0 Then
            ev.Graphics.DrawString(CStr(VariableRecord.Facture.FactContenu.Ligne6.Q), New Font("Arial", 8), Brushes.Black, 542, 397)
        End If
        If Val(VariableRecord.Facture.FactContenu.Ligne7.Q) <> 0 Then
            ev.Graphics.DrawString(CStr(VariableRecord.Facture.FactContenu.Ligne7.Q), New Font("Arial", 8), Brushes.Black, 542, 417)
        End If
        If Val(VariableRecord.Facture.FactContenu.Ligne8.Q) <> 0 Then
            ev.Graphics.DrawString(CStr(VariableRecord.Facture.FactContenu.Ligne8.Q), New Font("Arial", 8), Brushes.Black, 542, 437)
        End If
        If Val(VariableRecord.Facture.FactContenu.Ligne9.Q) <> 0 Then
            ev.Graphics.DrawString(CStr(VariableRecord.Facture.FactContenu.Ligne9.Q), New Font("Arial", 8), Brushes.Black, 542, 457)
        End If
        If Val(VariableRecord.Facture.FactContenu.Ligne10.Q) <> 0 Then
            ev.Graphics.DrawString(CStr(VariableRecord.Facture.FactContenu.Ligne10.Q), New Font("Arial", 8), Brushes.Black, 542, 477)
        End If
        If Val(VariableRecord.Facture.FactContenu.Ligne11.Q) <> 0 Then
            ev.Graphics.DrawString(CStr(VariableRecord.Facture.FactContenu.Ligne11.Q), New Font("Arial", 8), Brushes.Black, 542, 497)
        End If
        If Val(VariableRecord.Facture.FactContenu.Ligne12.Q) <> 0 Then
            ev.Graphics.DrawString(CStr(VariableRecord.Facture.FactContenu.Ligne12.Q), New Font("Arial", 8), Brushes.Black, 542, 517)
        End If
        If Val(VariableRecord.Facture.FactContenu.Ligne13.Q) <> 0 Then
            ev.Graphics.DrawString(CStr(VariableRecord.Facture.FactContenu.Ligne13.Q), New Font("Arial", 8), Brushes.Black, 542, 537)
        End If
        If Val(VariableRecord.Facture.FactContenu.Ligne14.Q) <> 0 Then
            ev.Graphics.DrawString(CStr(VariableRecord.Facture.FactContenu.Ligne14.Q), New Font("Arial", 8), Brushes.Black, 542, 557)
        End If
        If Val(VariableRecord.Facture.FactContenu.Ligne15.Q) <> 0 Then
            ev.Graphics.DrawString(CStr(VariableRecord.Facture.FactContenu.Ligne15.Q), New Font("Arial", 8), Brushes.Black, 542, 577)
        End If
        If Val(VariableRecord.Facture.FactContenu.Ligne16.Q) <> 0 Then
            ev.Graphics.DrawString(CStr(VariableRecord.Facture.FactContenu.Ligne16.Q), New Font("Arial", 8), Brushes.Black, 542, 597)
        End If
        If Val(VariableRecord.Facture.FactContenu.Ligne17.Q) <> 0 Then
            ev.Graphics.DrawString(CStr(VariableRecord.Facture.FactContenu.Ligne17.Q), New Font("Arial", 8), Brushes.Black, 542, 617)
        End If
        If Val(VariableRecord.Facture.FactContenu.Ligne18.Q) <> 0 Then
            ev.Graphics.DrawString(CStr(VariableRecord.Facture.FactContenu.Ligne18.Q), New Font("Arial", 8), Brushes.Black, 542, 637)
        End If
        If Val(VariableRecord.Facture.FactContenu.Ligne19.Q) <> 0 Then
            ev.Graphics.DrawString(CStr(VariableRecord.Facture.FactContenu.Ligne19.Q), New Font("Arial", 8), Brushes.Black, 542, 657)
        End If
        If Val(VariableRecord.Facture.FactContenu.Ligne20.Q) <> 0 Then
            ev.Graphics.DrawString(CStr(VariableRecord.Facture.FactContenu.Ligne20.Q), New Font("Arial", 8), Brushes.Black, 542, 677)
        End If
        If Val(VariableRecord.Facture.FactContenu.Ligne21.Q) <> 0 Then
            ev.Graphics.DrawString(CStr(VariableRecord.Facture.FactContenu.Ligne21.Q), New Font("Arial", 8), Brushes.Black, 542, 697)
        End If
        If Val(VariableRecord.Facture.FactContenu.Ligne22.Q) <> 0 Then
            ev.Graphics.DrawString(CStr(VariableRecord.Facture.FactContenu.Ligne22.Q), New Font("Arial", 8), Brushes.Black, 542, 717)
        End If
        If Val(VariableRecord.Facture.FactContenu.Ligne23.Q) <> 0 Then
            ev.Graphics.DrawString(CStr(VariableRecord.Facture.FactContenu.Ligne23.Q), New Font("Arial", 8), Brushes.Black, 542, 737)
        End If
        If Val(VariableRecord.Facture.FactContenu.Ligne24.Q) <> 0 Then
            ev.Graphics.DrawString(CStr(VariableRecord.Facture.FactContenu.Ligne24.Q), New Font("Arial", 8), Brushes.Black, 542, 757)
        End If
        If Val(VariableRecord.Facture.FactContenu.Ligne25.Q) <> 0 Then
            ev.Graphics.DrawString(CStr(VariableRecord.Facture.FactContenu.Ligne25.Q), New Font("Arial", 8), Brushes.Black, 542, 777)
        End If
        If Val(VariableRecord.Facture.FactContenu.Ligne26.Q) <> 0 Then
            ev.Graphics.DrawString(CStr(VariableRecord.Facture.FactContenu.Ligne26.Q), New Font("Arial", 8), Brushes.Black, 542, 797)
        End If
        If Val(VariableRecord.Facture.FactContenu.Ligne27.Q) <> 0 Then
            ev.Graphics.DrawString(CStr(VariableRecord.Facture.FactContenu.Ligne27.Q), New Font("Arial", 8), Brushes.Black, 542, 817)
        End If
        If Val(VariableRecord.Facture.FactContenu.Ligne28.Q) <> 0 Then
            ev.Graphics.DrawString(CStr(VariableRecord.Facture.FactContenu.Ligne28.Q), New Font("Arial", 8), Brushes.Black, 542, 837)
        End If
        If Val(VariableRecord.Facture.FactContenu.Ligne29.Q) <> 0 Then
            ev.Graphics.DrawString(CStr(VariableRecord.Facture.FactContenu.Ligne29.Q), New Font("Arial", 8), Brushes.Black, 542, 857)
        End If
        If Val(VariableRecord.Facture.FactContenu.Ligne30.Q) <> 0 Then
            ev.Graphics.DrawString(CStr(VariableRecord.Facture.FactContenu.Ligne30.Q), New Font("Arial", 8), Brushes.Black, 542, 877)
        End If

        'Hortva et TVAC
        If Val(VariableRecord.Facture.FactContenu.Ligne1.T) <> 0 Then
            ' When the row's T is non-zero, both the pre-tax amount and a tax-inclusive amount are
            ' printed. The second is computed here as T / 100 × TauxTva + T; for T = 200 and
            ' TauxTva = 21 that is 2 × 21 + 200 = 242, shown with two decimals. Rounding happens
            ' only in FormatCurrency's display, and the result is not stored back into the record.
            ev.Graphics.DrawString(FormatCurrency(VariableRecord.Facture.FactContenu.Ligne1.T, 2), New Font("Arial", 8), Brushes.Black, 582, 297)
            ' All thirty rows use the invoice-wide TauxTva, so every line is taxed at one rate. A
            ' row whose T is zero shows neither amount.
            ev.Graphics.DrawString(FormatCurrency(((VariableRecord.Facture.FactContenu.Ligne1.T / 100) * VariableRecord.Facture.FactDetails.TauxTva) + VariableRecord.Facture.FactContenu.Ligne1.T, 2), New Font("Arial", 8), Brushes.Black, 682, 297)
        End If
        If Val(VariableRecord.Facture.FactContenu.Ligne2.T) <> 0 Then
            ev.Graphics.DrawString(FormatCurrency(VariableRecord.Facture.FactContenu.Ligne2.T, 2), New Font("Arial", 8), Brushes.Black, 582, 317)
            ' Ligne2 repeats the Ligne1 pattern at y 317. Each block differs only in its row field
            ' and its y value, so a change to the formula or layout has to be made in all thirty
            ' blocks.
            ev.Graphics.DrawString(FormatCurrency(((VariableRecord.Facture.FactContenu.Ligne2.T / 100) * VariableRecord.Facture.FactDetails.TauxTva) + VariableRecord.Facture.FactContenu.Ligne2.T, 2), New Font("Arial", 8), Brushes.Black, 682, 317)
        End If
        If Val(VariableRecord.Facture.FactContenu.Ligne3.T) <> 0 Then
            ev.Graphics.DrawString(FormatCurrency(VariableRecord.Facture.FactContenu.Ligne3.T, 2), New Font("Arial", 8), Brushes.Black, 582, 337)
            ev.Graphics.DrawString(FormatCurrency(((VariableRecord.Facture.FactContenu.Ligne3.T / 100) * VariableRecord.Facture.FactDetails.TauxTva) + VariableRecord.Facture.FactContenu.Ligne3.T, 2), New Font("Arial", 8), Brushes.Black, 682, 337)
        End If
        If Val(VariableRecord.Facture.FactContenu.Ligne4.T) <> 0 Then
            ev.Graphics.DrawString(FormatCurrency(VariableRecord.Facture.FactContenu.Ligne4.T, 2), New Font("Arial", 8), Brushes.Black, 582, 357)
            ev.Graphics.DrawString(FormatCurrency(((VariableRecord.Facture.FactContenu.Ligne4.T / 100) * VariableRecord.Facture.FactDetails.TauxTva) + VariableRecord.Facture.FactContenu.Ligne4.T, 2), New Font("Arial", 8), Brushes.Black, 682, 357)
        End If
        If Val(VariableRecord.Facture.FactContenu.Ligne5.T) <> 0 Then
            ev.Graphics.DrawString(FormatCurrency(VariableRecord.Facture.FactContenu.Ligne5.T, 2), New Font("Arial", 8), Brushes.Black, 582, 377)
            ev.Graphics.DrawString(FormatCurrency(((VariableRecord.Facture.FactContenu.Ligne5.T / 100) * VariableRecord.Facture.FactDetails.TauxTva) + VariableRecord.Facture.FactContenu.Ligne5.T, 2), New Font("Arial", 8), Brushes.Black, 682, 377)
        End If
        If Val(VariableRecord.Facture.FactContenu.Ligne6.T) <> 0 Then
            ev.Graphics.DrawString(FormatCurrency(VariableRecord.Facture.FactContenu.Ligne6.T, 2), New Font("Arial", 8), Brushes.Black, 582, 397)
            ev.Graphics.DrawString(FormatCurrency(((VariableRecord.Facture.FactContenu.Ligne6.T / 100) * VariableRecord.Facture.FactDetails.TauxTva) + VariableRecord.Facture.FactContenu.Ligne6.T, 2), New Font("Arial", 8), Brushes.Black, 682, 397)
        End If
        If Val(VariableRecord.Facture.FactContenu.Ligne7.T) <> 0 Then
            ev.Graphics.DrawString(FormatCurrency(VariableRecord.Facture.FactContenu.Ligne7.T, 2), New Font("Arial", 8), Brushes.Black, 582, 417)
            ev.Graphics.DrawString(FormatCurrency(((VariableRecord.Facture.FactContenu.Ligne7.T / 100) * VariableRecord.Facture.FactDetails.TauxTva) + VariableRecord.Facture.FactContenu.Ligne7.T, 2), New Font("Arial", 8), Brushes.Black, 682, 417)
        End If
        If Val(VariableRecord.Facture.FactContenu.Ligne8.T) <> 0 Then
            ev.Graphics.DrawString(FormatCurrency(VariableRecord.Facture.FactContenu.Ligne8.T, 2), New Font("Arial", 8), Brushes.Black, 582, 437)
            ev.Graphics.DrawString(FormatCurrency(((VariableRecord.Facture.FactContenu.Ligne8.T / 100) * VariableRecord.Facture.FactDetails.TauxTva) + VariableRecord.Facture.FactContenu.Ligne8.T, 2), New Font("Arial", 8), Brushes.Black, 682, 437)
        End If
        If Val(VariableRecord.Facture.FactContenu.Ligne9.T) <> 0 Then
            ev.Graphics.DrawString(FormatCurrency(VariableRecord.Facture.FactContenu.Ligne9.T, 2), New Font("Arial", 8), Brushes.Black, 582, 457)
            ev.Graphics.DrawString(FormatCurrency(((VariableRecord.Facture.FactContenu.Ligne9.T / 100) * VariableRecord.Facture.FactDetails.TauxTva) + VariableRecord.Facture.FactContenu.Ligne9.T, 2), New Font("Arial", 8), Brushes.Black, 682, 457)
        End If
        If Val(VariableRecord.Facture.FactContenu.Ligne10.T) <> 0 Then
            ev.Graphics.DrawString(FormatCurrency(VariableRecord.Facture.FactContenu.Ligne10.T, 2), New Font("Arial", 8), Brushes.Black, 582, 477)
            ev.Graphics.DrawString(FormatCurrency(((VariableRecord.Facture.FactContenu.Ligne10.T / 100) * VariableRecord.Facture.FactDetails.TauxTva) + VariableRecord.Facture.FactContenu.Ligne10.T, 2), New Font("Arial", 8), Brushes.Black, 682, 477)
        End If
        If Val(VariableRecord.Facture.FactContenu.Ligne11.T) <> 0 Then
            ev.Graphics.DrawString(FormatCurrency(VariableRecord.Facture.FactContenu.Ligne11.T, 2), New Font("Arial", 8), Brushes.Black, 582, 497)
            ev.Graphics.DrawString(FormatCurrency(((VariableRecord.Facture.FactContenu.Ligne11.T / 100) * VariableRecord.Facture.FactDetails.TauxTva) + VariableRecord.Facture.FactContenu.Ligne11.T, 2), New Font("Arial", 8), Brushes.Black, 682, 497)
        End If
        If Val(VariableRecord.Facture.FactContenu.Ligne12.T) <> 0 Then
            ev.Graphics.DrawString(FormatCurrency(VariableRecord.Facture.FactContenu.Ligne12.T, 2), New Font("Arial", 8), Brushes.Black, 582, 517)
            ev.Graphics.DrawString(FormatCurrency(((VariableRecord.Facture.FactContenu.Ligne12.T / 100) * VariableRecord.Facture.FactDetails.TauxTva) + VariableRecord.Facture.FactContenu.Ligne12.T, 2), New Font("Arial", 8), Brushes.Black, 682, 517)
        End If
        If Val(VariableRecord.Facture.FactContenu.Ligne13.T) <> 0 Then
            ev.Graphics.DrawString(FormatCurrency(VariableRecord.Facture.FactContenu.Ligne13.T, 2), New Font("Arial", 8), Brushes.Black, 582, 537)
            ev.Graphics.DrawString(FormatCurrency(((VariableRecord.Facture.FactContenu.Ligne13.T / 100) * VariableRecord.Facture.FactDetails.TauxTva) + VariableRecord.Facture.FactContenu.Ligne13.T, 2), New Font("Arial", 8), Brushes.Black, 682, 537)
        End If
        If Val(VariableRecord.Facture.FactContenu.Ligne14.T) <> 0 Then
            ev.Graphics.DrawString(FormatCurrency(VariableRecord.Facture.FactContenu.Ligne14.T, 2), New Font("Arial", 8), Brushes.Black, 582, 557)
            ev.Graphics.DrawString(FormatCurrency(((VariableRecord.Facture.FactContenu.Ligne14.T / 100) * VariableRecord.Facture.FactDetails.TauxTva) + VariableRecord.Facture.FactContenu.Ligne14.T, 2), New Font("Arial", 8), Brushes.Black, 682, 557)
        End If
        If Val(VariableRecord.Facture.FactContenu.Ligne15.T) <> 0 Then
            ev.Graphics.DrawString(FormatCurrency(VariableRecord.Facture.FactContenu.Ligne15.T, 2), New Font("Arial", 8), Brushes.Black, 582, 577)
            ev.Graphics.DrawString(FormatCurrency(((VariableRecord.Facture.FactContenu.Ligne15.T / 100) * VariableRecord.Facture.FactDetails.TauxTva) + VariableRecord.Facture.FactContenu.Ligne15.T, 2), New Font("Arial", 8), Brushes.Black, 682, 577)
        End If
        If Val(VariableRecord.Facture.FactContenu.Ligne16.T) <> 0 Then
            ev.Graphics.DrawString(FormatCurrency(VariableRecord.Facture.FactContenu.Ligne16.T, 2), New Font("Arial", 8), Brushes.Black, 582, 597)
            ev.Graphics.DrawString(FormatCurrency(((VariableRecord.Facture.FactContenu.Ligne16.T / 100) * VariableRecord.Facture.FactDetails.TauxTva) + VariableRecord.Facture.FactContenu.Ligne16.T, 2), New Font("Arial", 8), Brushes.Black, 682, 597)
        End If
        If Val(VariableRecord.Facture.FactContenu.Ligne17.T) <> 0 Then
            ev.Graphics.DrawString(FormatCurrency(VariableRecord.Facture.FactContenu.Ligne17.T, 2), New Font("Arial", 8), Brushes.Black, 582, 617)
            ev.Graphics.DrawString(FormatCurrency(((VariableRecord.Facture.FactContenu.Ligne17.T / 100) * VariableRecord.Facture.FactDetails.TauxTva) + VariableRecord.Facture.FactContenu.Ligne17.T, 2), New Font("Arial", 8), Brushes.Black, 682, 617)
        End If
        If Val(VariableRecord.Facture.FactContenu.Ligne18.T) <> 0 Then
            ev.Graphics.DrawString(FormatCurrency(VariableRecord.Facture.FactContenu.Ligne18.T, 2), New Font("Arial", 8), Brushes.Black, 582, 637)
            ev.Graphics.DrawString(FormatCurrency(((VariableRecord.Facture.FactContenu.Ligne18.T / 100) * VariableRecord.Facture.FactDetails.TauxTva) + VariableRecord.Facture.FactContenu.Ligne18.T, 2), New Font("Arial", 8), Brushes.Black, 682, 637)
        End If
        If Val(VariableRecord.Facture.FactContenu.Ligne19.T) <> 0 Then
            ev.Graphics.DrawString(FormatCurrency(VariableRecord.Facture.FactContenu.Ligne19.T, 2), New Font("Arial", 8), Brushes.Black, 582, 657)
            ev.Graphics.DrawString(FormatCurrency(((VariableRecord.Facture.FactContenu.Ligne19.T / 100) * VariableRecord.Facture.FactDetails.TauxTva) + VariableRecord.Facture.FactContenu.Ligne19.T, 2), New Font("Arial", 8), Brushes.Black, 682, 657)
        End If
        If Val(VariableRecord.Facture.FactContenu.Ligne20.T) <> 0 Then
            ev.Graphics.DrawString(FormatCurrency(VariableRecord.Facture.FactContenu.Ligne20.T, 2), New Font("Arial", 8), Brushes.Black, 582, 677)
            ev.Graphics.DrawString(FormatCurrency(((VariableRecord.Facture.FactContenu.Ligne20.T / 100) * VariableRecord.Facture.FactDetails.TauxTva) + VariableRecord.Facture.FactContenu.Ligne20.T, 2), New Font("Arial", 8), Brushes.Black, 682, 677)
        End If
        If Val(VariableRecord.Facture.FactContenu.Ligne21.T) <> 0 Then
            ev.Graphics.DrawString(FormatCurrency(VariableRecord.Facture.FactContenu.Ligne21.T, 2), New Font("Arial", 8), Brushes.Black, 582, 697)
            ev.Graphics.DrawString(FormatCurrency(((VariableRecord.Facture.FactContenu.Ligne21.T / 100) * VariableRecord.Facture.FactDetails.TauxTva) + VariableRecord.Facture.FactContenu.Ligne21.T, 2), New Font("Arial", 8), Brushes.Black, 682, 697)
        End If
        If Val(VariableRecord.Facture.FactContenu.Ligne22.T) <> 0 Then
            ev.Graphics.DrawString(FormatCurrency(VariableRecord.Facture.FactContenu.Ligne22.T, 2), New Font("Arial", 8), Brushes.Black, 582, 717)
            ev.Graphics.DrawString(FormatCurrency(((VariableRecord.Facture.FactContenu.Ligne22.T / 100) * VariableRecord.Facture.FactDetails.TauxTva) + VariableRecord.Facture.FactContenu.Ligne22.T, 2), New Font("Arial", 8), Brushes.Black, 682, 717)
        End If
        If Val(VariableRecord.Facture.FactContenu.Ligne23.T) <> 0 Then
            ev.Graphics.DrawString(FormatCurrency(VariableRecord.Facture.FactContenu.Ligne23.T, 2), New Font("Arial", 8), Brushes.Black, 582, 737)
            ev.Graphics.DrawString(FormatCurrency(((VariableRecord.Facture.FactContenu.Ligne23.T / 100) * VariableRecord.Facture.FactDetails.TauxTva) + VariableRecord.Facture.FactContenu.Ligne23.T, 2), New Font("Arial", 8), Brushes.Black, 682, 737)
        End If
        If Val(VariableRecord.Facture.FactContenu.Ligne24.T) <> 0 Then
            ev.Graphics.DrawString(FormatCurrency(VariableRecord.Facture.FactContenu.Ligne24.T, 2), New Font("Arial", 8), Brushes.Black, 582, 757)
            ev.Graphics.DrawString(FormatCurrency(((VariableRecord.Facture.FactContenu.Ligne24.T / 100) * VariableRecord.Facture.FactDetails.TauxTva) + VariableRecord.Facture.FactContenu.Ligne24.T, 2), New Font("Arial", 8), Brushes.Black, 682, 757)
        End If
        If Val(VariableRecord.Facture.FactContenu.Ligne25.T) <> 0 Then
            ev.Graphics.DrawString(FormatCurrency(VariableRecord.Facture.FactContenu.Ligne25.T, 2), New Font("Arial", 8), Brushes.Black, 582, 777)
            ev.Graphics.DrawString(FormatCurrency(((VariableRecord.Facture.FactContenu.Ligne25.T / 100) * VariableRecord.Facture.FactDetails.TauxTva) + VariableRecord.Facture.FactContenu.Ligne25.T, 2), New Font("Arial", 8), Brushes.Black, 682, 777)
        End If
        If Val(VariableRecord.Facture.FactContenu.Ligne26.T) <> 0 Then
            ev.Graphics.DrawString(FormatCurrency(VariableRecord.Facture.FactContenu.Ligne26.T, 2), New Font("Arial", 8), Brushes.Black, 582, 797)
            ev.Graphics.DrawString(FormatCurrency(((VariableRecord.Facture.FactContenu.Ligne26.T / 100) * VariableRecord.Facture.FactDetails.TauxTva) + VariableRecord.Facture.FactContenu.Ligne26.T, 2), New Font("Arial", 8), Brushes.Black, 682, 797)
        End If
        If Val(VariableRecord.Facture.FactContenu.Ligne27.T) <> 0 Then
            ev.Graphics.DrawString(FormatCurrency(VariableRecord.Facture.FactContenu.Ligne27.T, 2), New Font("Arial", 8), Brushes.Black, 582, 817)
            ev.Graphics.DrawString(FormatCurrency(((VariableRecord.Facture.FactContenu.Ligne27.T / 100) * VariableRecord.Facture.FactDetails.TauxTva) + VariableRecord.Facture.FactContenu.Ligne27.T, 2), New Font("Arial", 8), Brushes.Black, 682, 817)
        End If
        If Val(VariableRecord.Facture.FactContenu.Ligne28.T) <> 0 Then
            ev.Graphics.DrawString(FormatCurrency(VariableRecord.Facture.FactContenu.Ligne28.T, 2), New Font("Arial", 8), Brushes.Black, 582, 837)
            ev.Graphics.DrawString(FormatCurrency(((VariableRecord.Facture.FactContenu.Ligne28.T / 100) * VariableRecord.Facture.FactDetails.TauxTva) + VariableRecord.Facture.FactContenu.Ligne28.T, 2), New Font("Arial", 8), Brushes.Black, 682, 837)
        End If
        If Val(VariableRecord.Facture.FactContenu.Ligne29.T) <> 0 Then
            ev.Graphics.DrawString(FormatCurrency(VariableRecord.Facture.FactContenu.Ligne29.T, 2), New Font("Arial", 8), Brushes.Black, 582, 857)
            ev.Graphics.DrawString(FormatCurrency(((VariableRecord.Facture.FactContenu.Ligne29.T / 100) * VariableRecord.Facture.FactDetails.TauxTva) + VariableRecord.Facture.FactContenu.Ligne29.T, 2), New Font("Arial", 8), Brushes.Black, 682, 857)
        End If
        If Val(VariableRecord.Facture.FactContenu.Ligne30.T) <> 0 Then
            ev.Graphics.DrawString(FormatCurrency(VariableRecord.Facture.FactContenu.Ligne30.T, 2), New Font("Arial", 8), Brushes.Black, 582, 877)
            ev.Graphics.DrawString(FormatCurrency(((VariableRecord.Facture.FactContenu.Ligne30.T / 100) * VariableRecord.Facture.FactDetails.TauxTva) + VariableRecord.Facture.FactContenu.Ligne30.T, 2), New Font("Arial", 8), Brushes.Black, 682, 877)
        End If


        ' The discount amount is the stored MontantPourcentage, printed with a leading '- ' in the
        ' Hors TVA column on the same y=897 band as the 'Remise de' text. Nothing is drawn at
        ' x=682 for this band, so its TVA comprise cell stays empty.
        If VariableRecord.Facture.FactDetails.Pourcentage <> 0 Then
            ev.Graphics.DrawString("- " & FormatCurrency(VariableRecord.Facture.FactDetails.MontantPourcentage, 2), New Font("Arial", 8), Brushes.Black, 582, 897)
        End If

        ' The page is the only page of the job, so printing ends after this call. Only Ligne1 to
        ' Ligne30 are read, and there is no continuation page for more rows.
        ev.HasMorePages = False
    End Sub
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        Try
            ' The assignment relies on Visual Basic converting the text to the type of
            ' NbreDeCopie. Text that cannot be converted throws, and the Catch turns that into the
            ' 'Valeure de copie inadéquate' message and leaves without printing.
            Variables.NbreDeCopie = TextCopie.Text
        Catch ex As Exception
            MsgBox("Valeure de copie inadéquate.", MsgBoxStyle.Critical)
            Exit Sub
        End Try

        ' A negative count is rejected with the same message as text that cannot be converted.
        If Variables.NbreDeCopie < 0 Then
            MsgBox("Valeure de copie inadéquate.", MsgBoxStyle.Critical)
            Exit Sub
        End If

        ' A count of zero closes the form without printing. Execution continues past this If, but
        ' the loop below runs from 1 to 0 and so never executes its body.
        If Variables.NbreDeCopie = 0 Then
            Me.Close()
        End If

        ' The counter is a Byte, so the upper bound is converted to Byte too. Counts from 1 to 255
        ' work, and a count above 255 throws an overflow outside the Try blocks. Each iteration
        ' sends a separate one-page job through PrintDocument1.Print.
        ' l'apercu (sous Mono) laisse son propre controleur au document : on imprime avec le standard
        PrintDocument1.PrintController = New StandardPrintController
        For IndexImpression As Byte = 1 To Variables.NbreDeCopie
            ' Each copy is a separate Print call inside its own Try, so an error in one job is
            ' reported and does not leave the loop.
            Try
                ' PrintGraphic is attached here at print time rather than through Handles. Here and
                ' in Button3 and Button4 it is detached first, so the page is drawn once.
                RemoveHandler PrintDocument1.PrintPage, AddressOf PrintGraphic
                AddHandler PrintDocument1.PrintPage, AddressOf PrintGraphic
                ' Print raises PrintPage, which runs PrintGraphic once because it sets
                ' HasMorePages to False. The StandardPrintController assigned above sends the job
                ' without a progress dialog.
                PrintDocument1.Print()
            Catch ex As Exception
                ' The second argument of MessageBox.Show is the caption, so the full exception
                ' text becomes the box's title under the fixed message.
                MessageBox.Show("Problème d'impression, merci de contôler.", ex.ToString)
            End Try
            Me.Close()
        Next

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Closes the form without printing; nothing in VariableRecord or Variables is changed.
        Me.Close()
    End Sub

    ''' <summary>
    ''' Shows a preview of PrintDocument1. The preview runs PrintGraphic to render its page, so
    ''' Coord.tsf must be readable and VariableRecord filled here just as for printing.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Try
            RemoveHandler PrintDocument1.PrintPage, AddressOf PrintGraphic
            AddHandler PrintDocument1.PrintPage, AddressOf PrintGraphic
            ' Closing the preview disposes it, so a new one is made for the next preview; the
            ' standard controller lets the new one put its own on the document (Mono).
            If PrintPreviewDialog1.IsDisposed Then PrintPreviewDialog1 = New PrintPreviewDialog
            PrintDocument1.PrintController = New StandardPrintController
            ' Document is assigned on every click so that a freshly created dialog also receives
            ' it. Show is non-modal and returns at once, so this handler ends while the preview
            ' stays open.
            PrintPreviewDialog1.Document = PrintDocument1
            PrintPreviewDialog1.Show()
        Catch ex As Exception
            MessageBox.Show("Problème lors de la création de l'aperçu.", ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Opens the printer dialog modally on PrintDocument1, so choices are made on that document's
    ''' own printer settings, the same settings Button2 prints with. The dialog's result is not
    ''' used, and no printing starts from this button.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Try
            RemoveHandler PrintDocument1.PrintPage, AddressOf PrintGraphic
            AddHandler PrintDocument1.PrintPage, AddressOf PrintGraphic
            PrintDialog1.Document = PrintDocument1
            PrintDialog1.ShowDialog()
        Catch ex As Exception
            MessageBox.Show("Problème lors de l'afficahge de la boite de dialogue.", ex.ToString)
        End Try
    End Sub
End Class
