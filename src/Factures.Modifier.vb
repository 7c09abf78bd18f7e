' Recomputes an invoice's totals from the thirty line-total text boxes when the modify button is
' clicked, then opens a ModuleDeFacturation dialog. Before the dialog opens, it writes each line's
' date, reference, description, unit price, quantity and total into the shared
' VariableRecord.Facture structure. The steps run in a fixed order. First come the sum excluding
' tax, the tax from FactDetails.TauxTva, the tax-inclusive total and the three labels. Then the
' per-line copies are made, and the three totals are stored in FactDetails just before the dialog
' is shown. State passes through the shared Variables members and VariableRecord rather than
' through arguments, so the dialog sees whatever this handler left there.
#Region " Imports "

Imports System.Data.SqlClient
Imports System.Security.Cryptography
Imports Microsoft.Win32
Imports System.Drawing.Printing

#End Region


Partial Public Class Factures
    Inherits System.Windows.Forms.Form

#Region " Fonctions de traitement sépciaux "

    ''' <summary>
    ''' Each click rebuilds the totals and all thirty lines from the current text of the controls.
    ''' There is no error handling here. Non-empty text in a TT, TPu or TQ box that cannot be read
    ''' as a number makes a conversion throw, and the click ends at that point with no dialog shown.
    ''' How much of the record was already written depends on which block threw.
    ''' </summary>
    Private Sub ButtonModifier_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonModifier.Click


        ' The dialog object is created first but shown only at the very end, once the record and
        ' totals are complete. If a conversion throws before then, this instance is never
        ' displayed.
        Dim _Saisie As ModuleDeFacturation = New ModuleDeFacturation()

        ' This is set before any value is computed, so Variables.Modifier is already True when
        ' ModuleDeFacturation opens. It also stays True if a later conversion throws and the
        ' dialog never appears.
        Variables.Modifier = True

        ' The reset is required because Variables.TotalHTVA keeps its value between clicks and the
        ' block below only adds to it. Without it, a second click would add the same lines on top
        ' of the first result: lines of 100 and 50 would show 150, then 300.
        Variables.TotalHTVA = 0.0R

#Region "#       RECUPERATION DU TOTAL HT"

        ' Each TT box holds one line's total excluding tax. An empty box is skipped, so unused
        ' lines count as zero. Any other text is turned into a Double by the implicit string
        ' conversion, which follows the current culture's decimal separator. Line totals are taken
        ' as typed: TPu and TQ are not multiplied here, so a total that disagrees with price times
        ' quantity is kept as it is. Example: TT1 = "100", TT2 = "", TT3 = "50" adds up to 150.
        If TT1.Text <> "" Then
            Variables.TotalHTVA += TT1.Text
        End If

        If TT2.Text <> "" Then
            Variables.TotalHTVA += TT2.Text
        End If

        If TT3.Text <> "" Then
            Variables.TotalHTVA += TT3.Text
        End If

        If TT4.Text <> "" Then
            Variables.TotalHTVA += TT4.Text
        End If

        If TT5.Text <> "" Then
            Variables.TotalHTVA += TT5.Text
        End If

        If TT6.Text <> "" Then
            Variables.TotalHTVA += TT6.Text
        End If

        If TT7.Text <> "" Then
            Variables.TotalHTVA += TT7.Text
        End If

        If TT8.Text <> "" Then
            Variables.TotalHTVA += TT8.Text
        End If

        If TT9.Text <> "" Then
            Variables.TotalHTVA += TT9.Text
        End If

        If TT10.Text <> "" Then
            Variables.TotalHTVA += TT10.Text
        End If

        If TT11.Text <> "" Then
            Variables.TotalHTVA += TT11.Text
        End If

        If TT12.Text <> "" Then
            Variables.TotalHTVA += TT12.Text
        End If

        If TT13.Text <> "" Then
            Variables.TotalHTVA += TT13.Text
        End If

        If TT14.Text <> "" Then
            Variables.TotalHTVA += TT14.Text
        End If

        If TT15.Text <> "" Then
            Variables.TotalHTVA += TT15.Text
        End If

        If TT16.Text <> "" Then
            Variables.TotalHTVA += TT16.Text
        End If

        If TT17.Text <> "" Then
            Variables.TotalHTVA += TT17.Text
        End If

        If TT18.Text <> "" Then
            Variables.TotalHTVA += TT18.Text
        End If

        If TT19.Text <> "" Then
            Variables.TotalHTVA += TT19.Text
        End If

        If TT20.Text <> "" Then
            Variables.TotalHTVA += TT20.Text
        End If

        If TT21.Text <> "" Then
            Variables.TotalHTVA += TT21.Text
        End If

        If TT22.Text <> "" Then
            Variables.TotalHTVA += TT22.Text
        End If

        If TT23.Text <> "" Then
            Variables.TotalHTVA += TT23.Text
        End If

        If TT24.Text <> "" Then
            Variables.TotalHTVA += TT24.Text
        End If

        If TT25.Text <> "" Then
            Variables.TotalHTVA += TT25.Text
        End If

        If TT26.Text <> "" Then
            Variables.TotalHTVA += TT26.Text
        End If

        If TT27.Text <> "" Then
            Variables.TotalHTVA += TT27.Text
        End If

        If TT28.Text <> "" Then
            Variables.TotalHTVA += TT28.Text
        End If

        If TT29.Text <> "" Then
            Variables.TotalHTVA += TT29.Text
        End If

        ' All thirty checks are identical and address lines by fixed name. Adding a thirty-first
        ' line therefore means adding a check here and a matching assignment in every copy block
        ' below, not just one place.
        If TT30.Text <> "" Then
            Variables.TotalHTVA += TT30.Text
        End If

#End Region


#Region "#       CALCUL DE LA TVA"

        ' TauxTva is treated as a percentage: the sum excluding tax is divided by 100 and then
        ' multiplied by the rate. With a sum of 250 and a rate of 21, the tax is 250 / 100 * 21 =
        ' 52.5; a rate of 0 gives no tax. The rate is read from the record, not from a box on this
        ' form, so it must already be set in FactDetails before the click. The result keeps full
        ' Double precision, and only the labels round it.
        Variables.TotalTVA = Variables.TotalHTVA / 100R * VariableRecord.Facture.FactDetails.TauxTva

#End Region


#Region "#       CALCUL DU TOTAL TTC"

        ' The tax-inclusive total is the plain, unrounded sum of the two values above. Continuing
        ' the example, 250 + 52.5 = 302.5.
        Variables.TotalTVAC = Variables.TotalHTVA + Variables.TotalTVA

        ' FormatCurrency with 2 digits rounds only the displayed text, using the current culture's
        ' currency sign and separators; 302.5 is shown with two decimals. The unrounded Doubles in
        ' Variables are what gets stored in FactDetails further down.
        LabelTHT.Text = FormatCurrency(Variables.TotalHTVA, 2)
        LabelT.Text = FormatCurrency(Variables.TotalTVA, 2)
        LabelTTC.Text = FormatCurrency(Variables.TotalTVAC, 2)

#End Region


#Region " Récupère les valeurs de tous les champs "

        ' From here, each of the thirty lines of FactContenu is filled from the boxes carrying the
        ' same number, so a box tied to the wrong line would move data between lines. Dates are
        ' copied as raw text without parsing. Any string, including an empty one, is stored and
        ' overwrites the line's previous date.
        VariableRecord.Facture.FactContenu.Ligne1.DateLigne = TDate1.Text
        VariableRecord.Facture.FactContenu.Ligne2.DateLigne = TDate2.Text
        VariableRecord.Facture.FactContenu.Ligne3.DateLigne = TDate3.Text
        VariableRecord.Facture.FactContenu.Ligne4.DateLigne = TDate4.Text
        VariableRecord.Facture.FactContenu.Ligne5.DateLigne = TDate5.Text
        VariableRecord.Facture.FactContenu.Ligne6.DateLigne = TDate6.Text
        VariableRecord.Facture.FactContenu.Ligne7.DateLigne = TDate7.Text
        VariableRecord.Facture.FactContenu.Ligne8.DateLigne = TDate8.Text
        VariableRecord.Facture.FactContenu.Ligne9.DateLigne = TDate9.Text
        VariableRecord.Facture.FactContenu.Ligne10.DateLigne = TDate10.Text
        VariableRecord.Facture.FactContenu.Ligne11.DateLigne = TDate11.Text
        VariableRecord.Facture.FactContenu.Ligne12.DateLigne = TDate12.Text
        VariableRecord.Facture.FactContenu.Ligne13.DateLigne = TDate13.Text
        VariableRecord.Facture.FactContenu.Ligne14.DateLigne = TDate14.Text
        VariableRecord.Facture.FactContenu.Ligne15.DateLigne = TDate15.Text
        VariableRecord.Facture.FactContenu.Ligne16.DateLigne = TDate16.Text
        VariableRecord.Facture.FactContenu.Ligne17.DateLigne = TDate17.Text
        VariableRecord.Facture.FactContenu.Ligne18.DateLigne = TDate18.Text
        VariableRecord.Facture.FactContenu.Ligne19.DateLigne = TDate19.Text
        VariableRecord.Facture.FactContenu.Ligne20.DateLigne = TDate20.Text
        VariableRecord.Facture.FactContenu.Ligne21.DateLigne = TDate21.Text
        VariableRecord.Facture.FactContenu.Ligne22.DateLigne = TDate22.Text
        VariableRecord.Facture.FactContenu.Ligne23.DateLigne = TDate23.Text
        VariableRecord.Facture.FactContenu.Ligne24.DateLigne = TDate24.Text
        VariableRecord.Facture.FactContenu.Ligne25.DateLigne = TDate25.Text
        VariableRecord.Facture.FactContenu.Ligne26.DateLigne = TDate26.Text
        VariableRecord.Facture.FactContenu.Ligne27.DateLigne = TDate27.Text
        VariableRecord.Facture.FactContenu.Ligne28.DateLigne = TDate28.Text
        VariableRecord.Facture.FactContenu.Ligne29.DateLigne = TDate29.Text
        VariableRecord.Facture.FactContenu.Ligne30.DateLigne = TDate30.Text


        ' References are copied unchanged as text. An empty box stores an empty string rather than
        ' keeping the reference the line held before.
        VariableRecord.Facture.FactContenu.Ligne1.Reference = TRef1.Text
        VariableRecord.Facture.FactContenu.Ligne2.Reference = TRef2.Text
        VariableRecord.Facture.FactContenu.Ligne3.Reference = TRef3.Text
        VariableRecord.Facture.FactContenu.Ligne4.Reference = TRef4.Text
        VariableRecord.Facture.FactContenu.Ligne5.Reference = TRef5.Text
        VariableRecord.Facture.FactContenu.Ligne6.Reference = TRef6.Text
        VariableRecord.Facture.FactContenu.Ligne7.Reference = TRef7.Text
        VariableRecord.Facture.FactContenu.Ligne8.Reference = TRef8.Text
        VariableRecord.Facture.FactContenu.Ligne9.Reference = TRef9.Text
        VariableRecord.Facture.FactContenu.Ligne10.Reference = TRef10.Text
        VariableRecord.Facture.FactContenu.Ligne11.Reference = TRef11.Text
        VariableRecord.Facture.FactContenu.Ligne12.Reference = TRef12.Text
        VariableRecord.Facture.FactContenu.Ligne13.Reference = TRef13.Text
        VariableRecord.Facture.FactContenu.Ligne14.Reference = TRef14.Text
        VariableRecord.Facture.FactContenu.Ligne15.Reference = TRef15.Text
        VariableRecord.Facture.FactContenu.Ligne16.Reference = TRef16.Text
        VariableRecord.Facture.FactContenu.Ligne17.Reference = TRef17.Text
        VariableRecord.Facture.FactContenu.Ligne18.Reference = TRef18.Text
        VariableRecord.Facture.FactContenu.Ligne19.Reference = TRef19.Text
        VariableRecord.Facture.FactContenu.Ligne20.Reference = TRef20.Text
        VariableRecord.Facture.FactContenu.Ligne21.Reference = TRef21.Text
        VariableRecord.Facture.FactContenu.Ligne22.Reference = TRef22.Text
        VariableRecord.Facture.FactContenu.Ligne23.Reference = TRef23.Text
        VariableRecord.Facture.FactContenu.Ligne24.Reference = TRef24.Text
        VariableRecord.Facture.FactContenu.Ligne25.Reference = TRef25.Text
        VariableRecord.Facture.FactContenu.Ligne26.Reference = TRef26.Text
        VariableRecord.Facture.FactContenu.Ligne27.Reference = TRef27.Text
        VariableRecord.Facture.FactContenu.Ligne28.Reference = TRef28.Text
        VariableRecord.Facture.FactContenu.Ligne29.Reference = TRef29.Text
        VariableRecord.Facture.FactContenu.Ligne30.Reference = TRef30.Text


        ' Descriptions follow the same rule as dates and references: raw text, empty included,
        ' overwriting whatever the line held.
        VariableRecord.Facture.FactContenu.Ligne1.Description = Tdes1.Text
        VariableRecord.Facture.FactContenu.Ligne2.Description = Tdes2.Text
        VariableRecord.Facture.FactContenu.Ligne3.Description = Tdes3.Text
        VariableRecord.Facture.FactContenu.Ligne4.Description = Tdes4.Text
        VariableRecord.Facture.FactContenu.Ligne5.Description = Tdes5.Text
        VariableRecord.Facture.FactContenu.Ligne6.Description = Tdes6.Text
        VariableRecord.Facture.FactContenu.Ligne7.Description = Tdes7.Text
        VariableRecord.Facture.FactContenu.Ligne8.Description = Tdes8.Text
        VariableRecord.Facture.FactContenu.Ligne9.Description = Tdes9.Text
        VariableRecord.Facture.FactContenu.Ligne10.Description = Tdes10.Text
        VariableRecord.Facture.FactContenu.Ligne11.Description = Tdes11.Text
        VariableRecord.Facture.FactContenu.Ligne12.Description = Tdes12.Text
        VariableRecord.Facture.FactContenu.Ligne13.Description = Tdes13.Text
        VariableRecord.Facture.FactContenu.Ligne14.Description = Tdes14.Text
        VariableRecord.Facture.FactContenu.Ligne15.Description = Tdes15.Text
        VariableRecord.Facture.FactContenu.Ligne16.Description = Tdes16.Text
        VariableRecord.Facture.FactContenu.Ligne17.Description = Tdes17.Text
        VariableRecord.Facture.FactContenu.Ligne18.Description = Tdes18.Text
        VariableRecord.Facture.FactContenu.Ligne19.Description = Tdes19.Text
        VariableRecord.Facture.FactContenu.Ligne20.Description = Tdes20.Text
        VariableRecord.Facture.FactContenu.Ligne21.Description = Tdes21.Text
        VariableRecord.Facture.FactContenu.Ligne22.Description = Tdes22.Text
        VariableRecord.Facture.FactContenu.Ligne23.Description = Tdes23.Text
        VariableRecord.Facture.FactContenu.Ligne24.Description = Tdes24.Text
        VariableRecord.Facture.FactContenu.Ligne25.Description = Tdes25.Text
        VariableRecord.Facture.FactContenu.Ligne26.Description = Tdes26.Text
        VariableRecord.Facture.FactContenu.Ligne27.Description = Tdes27.Text
        VariableRecord.Facture.FactContenu.Ligne28.Description = Tdes28.Text
        VariableRecord.Facture.FactContenu.Ligne29.Description = Tdes29.Text
        VariableRecord.Facture.FactContenu.Ligne30.Description = Tdes30.Text


        ' Unit prices are numeric. An empty box stores 0.0 explicitly, so clearing a box replaces
        ' an older price instead of keeping it. Other text goes through the same implicit
        ' conversion as the totals and throws if it is not a number. Dates, references and
        ' descriptions are already written by then, so a throw here leaves the record partly
        ' updated.
        If TPu1.Text <> "" Then VariableRecord.Facture.FactContenu.Ligne1.PU = TPu1.Text Else VariableRecord.Facture.FactContenu.Ligne1.PU = 0.0R
        If TPu2.Text <> "" Then VariableRecord.Facture.FactContenu.Ligne2.PU = TPu2.Text Else VariableRecord.Facture.FactContenu.Ligne2.PU = 0.0R
        If TPu3.Text <> "" Then VariableRecord.Facture.FactContenu.Ligne3.PU = TPu3.Text Else VariableRecord.Facture.FactContenu.Ligne3.PU = 0.0R
        If TPu4.Text <> "" Then VariableRecord.Facture.FactContenu.Ligne4.PU = TPu4.Text Else VariableRecord.Facture.FactContenu.Ligne4.PU = 0.0R
        If TPu5.Text <> "" Then VariableRecord.Facture.FactContenu.Ligne5.PU = TPu5.Text Else VariableRecord.Facture.FactContenu.Ligne5.PU = 0.0R
        If TPu6.Text <> "" Then VariableRecord.Facture.FactContenu.Ligne6.PU = TPu6.Text Else VariableRecord.Facture.FactContenu.Ligne6.PU = 0.0R
        If TPu7.Text <> "" Then VariableRecord.Facture.FactContenu.Ligne7.PU = TPu7.Text Else VariableRecord.Facture.FactContenu.Ligne7.PU = 0.0R
        If TPu8.Text <> "" Then VariableRecord.Facture.FactContenu.Ligne8.PU = TPu8.Text Else VariableRecord.Facture.FactContenu.Ligne8.PU = 0.0R
        If TPu9.Text <> "" Then VariableRecord.Facture.FactContenu.Ligne9.PU = TPu9.Text Else VariableRecord.Facture.FactContenu.Ligne9.PU = 0.0R
        If TPu10.Text <> "" Then VariableRecord.Facture.FactContenu.Ligne10.PU = TPu10.Text Else VariableRecord.Facture.FactContenu.Ligne10.PU = 0.0R
        If TPu11.Text <> "" Then VariableRecord.Facture.FactContenu.Ligne11.PU = TPu11.Text Else VariableRecord.Facture.FactContenu.Ligne11.PU = 0.0R
        If TPu12.Text <> "" Then VariableRecord.Facture.FactContenu.Ligne12.PU = TPu12.Text Else VariableRecord.Facture.FactContenu.Ligne12.PU = 0.0R
        If TPu13.Text <> "" Then VariableRecord.Facture.FactContenu.Ligne13.PU = TPu13.Text Else VariableRecord.Facture.FactContenu.Ligne13.PU = 0.0R
        If TPu14.Text <> "" Then VariableRecord.Facture.FactContenu.Ligne14.PU = TPu14.Text Else VariableRecord.Facture.FactContenu.Ligne14.PU = 0.0R
        If TPu15.Text <> "" Then VariableRecord.Facture.FactContenu.Ligne15.PU = TPu15.Text Else VariableRecord.Facture.FactContenu.Ligne15.PU = 0.0R
        If TPu16.Text <> "" Then VariableRecord.Facture.FactContenu.Ligne16.PU = TPu16.Text Else VariableRecord.Facture.FactContenu.Ligne16.PU = 0.0R
        If TPu17.Text <> "" Then VariableRecord.Facture.FactContenu.Ligne17.PU = TPu17.Text Else VariableRecord.Facture.FactContenu.Ligne17.PU = 0.0R
        If TPu18.Text <> "" Then VariableRecord.Facture.FactContenu.Ligne18.PU = TPu18.Text Else VariableRecord.Facture.FactContenu.Ligne18.PU = 0.0R
        If TPu19.Text <> "" Then VariableRecord.Facture.FactContenu.Ligne19.PU = TPu19.Text Else VariableRecord.Facture.FactContenu.Ligne19.PU = 0.0R
        If TPu20.Text <> "" Then VariableRecord.Facture.FactContenu.Ligne20.PU = TPu20.Text Else VariableRecord.Facture.FactContenu.Ligne20.PU = 0.0R
        If TPu21.Text <> "" Then VariableRecord.Facture.FactContenu.Ligne21.PU = TPu21.Text Else VariableRecord.Facture.FactContenu.Ligne21.PU = 0.0R
        If TPu22.Text <> "" Then VariableRecord.Facture.FactContenu.Ligne22.PU = TPu22.Text Else VariableRecord.Facture.FactContenu.Ligne22.PU = 0.0R
        If TPu23.Text <> "" Then VariableRecord.Facture.FactContenu.Ligne23.PU = TPu23.Text Else VariableRecord.Facture.FactContenu.Ligne23.PU = 0.0R
        If TPu24.Text <> "" Then VariableRecord.Facture.FactContenu.Ligne24.PU = TPu24.Text Else VariableRecord.Facture.FactContenu.Ligne24.PU = 0.0R
        If TPu25.Text <> "" Then VariableRecord.Facture.FactContenu.Ligne25.PU = TPu25.Text Else VariableRecord.Facture.FactContenu.Ligne25.PU = 0.0R
        If TPu26.Text <> "" Then VariableRecord.Facture.FactContenu.Ligne26.PU = TPu26.Text Else VariableRecord.Facture.FactContenu.Ligne26.PU = 0.0R
        If TPu27.Text <> "" Then VariableRecord.Facture.FactContenu.Ligne27.PU = TPu27.Text Else VariableRecord.Facture.FactContenu.Ligne27.PU = 0.0R
        If TPu28.Text <> "" Then VariableRecord.Facture.FactContenu.Ligne28.PU = TPu28.Text Else VariableRecord.Facture.FactContenu.Ligne28.PU = 0.0R
        If TPu29.Text <> "" Then VariableRecord.Facture.FactContenu.Ligne29.PU = TPu29.Text Else VariableRecord.Facture.FactContenu.Ligne29.PU = 0.0R
        If TPu30.Text <> "" Then VariableRecord.Facture.FactContenu.Ligne30.PU = TPu30.Text Else VariableRecord.Facture.FactContenu.Ligne30.PU = 0.0R


        ' Quantities follow the unit-price rule: empty means 0.0 and anything else is converted. A
        ' bad entry here stops the handler after the prices have been written.
        If TQ1.Text <> "" Then VariableRecord.Facture.FactContenu.Ligne1.Q = TQ1.Text Else VariableRecord.Facture.FactContenu.Ligne1.Q = 0.0R
        If TQ2.Text <> "" Then VariableRecord.Facture.FactContenu.Ligne2.Q = TQ2.Text Else VariableRecord.Facture.FactContenu.Ligne2.Q = 0.0R
        If TQ3.Text <> "" Then VariableRecord.Facture.FactContenu.Ligne3.Q = TQ3.Text Else VariableRecord.Facture.FactContenu.Ligne3.Q = 0.0R
        If TQ4.Text <> "" Then VariableRecord.Facture.FactContenu.Ligne4.Q = TQ4.Text Else VariableRecord.Facture.FactContenu.Ligne4.Q = 0.0R
        If TQ5.Text <> "" Then VariableRecord.Facture.FactContenu.Ligne5.Q = TQ5.Text Else VariableRecord.Facture.FactContenu.Ligne5.Q = 0.0R
        If TQ6.Text <> "" Then VariableRecord.Facture.FactContenu.Ligne6.Q = TQ6.Text Else VariableRecord.Facture.FactContenu.Ligne6.Q = 0.0R
        If TQ7.Text <> "" Then VariableRecord.Facture.FactContenu.Ligne7.Q = TQ7.Text Else VariableRecord.Facture.FactContenu.Ligne7.Q = 0.0R
        If TQ8.Text <> "" Then VariableRecord.Facture.FactContenu.Ligne8.Q = TQ8.Text Else VariableRecord.Facture.FactContenu.Ligne8.Q = 0.0R
        If TQ9.Text <> "" Then VariableRecord.Facture.FactContenu.Ligne9.Q = TQ9.Text Else VariableRecord.Facture.FactContenu.Ligne9.Q = 0.0R
        If TQ10.Text <> "" Then VariableRecord.Facture.FactContenu.Ligne10.Q = TQ10.Text Else VariableRecord.Facture.FactContenu.Ligne10.Q = 0.0R
        If TQ11.Text <> "" Then VariableRecord.Facture.FactContenu.Ligne11.Q = TQ11.Text Else VariableRecord.Facture.FactContenu.Ligne11.Q = 0.0R
        If TQ12.Text <> "" Then VariableRecord.Facture.FactContenu.Ligne12.Q = TQ12.Text Else VariableRecord.Facture.FactContenu.Ligne12.Q = 0.0R
        If TQ13.Text <> "" Then VariableRecord.Facture.FactContenu.Ligne13.Q = TQ13.Text Else VariableRecord.Facture.FactContenu.Ligne13.Q = 0.0R
        If TQ14.Text <> "" Then VariableRecord.Facture.FactContenu.Ligne14.Q = TQ14.Text Else VariableRecord.Facture.FactContenu.Ligne14.Q = 0.0R
        If TQ15.Text <> "" Then VariableRecord.Facture.FactContenu.Ligne15.Q = TQ15.Text Else VariableRecord.Facture.FactContenu.Ligne15.Q = 0.0R
        If TQ16.Text <> "" Then VariableRecord.Facture.FactContenu.Ligne16.Q = TQ16.Text Else VariableRecord.Facture.FactContenu.Ligne16.Q = 0.0R
        If TQ17.Text <> "" Then VariableRecord.Facture.FactContenu.Ligne17.Q = TQ17.Text Else VariableRecord.Facture.FactContenu.Ligne17.Q = 0.0R
        If TQ18.Text <> "" Then VariableRecord.Facture.FactContenu.Ligne18.Q = TQ18.Text Else VariableRecord.Facture.FactContenu.Ligne18.Q = 0.0R
        If TQ19.Text <> "" Then VariableRecord.Facture.FactContenu.Ligne19.Q = TQ19.Text Else VariableRecord.Facture.FactContenu.Ligne19.Q = 0.0R
        If TQ20.Text <> "" Then VariableRecord.Facture.FactContenu.Ligne20.Q = TQ20.Text Else VariableRecord.Facture.FactContenu.Ligne20.Q = 0.0R
        If TQ21.Text <> "" Then VariableRecord.Facture.FactContenu.Ligne21.Q = TQ21.Text Else VariableRecord.Facture.FactContenu.Ligne21.Q = 0.0R
        If TQ22.Text <> "" Then VariableRecord.Facture.FactContenu.Ligne22.Q = TQ22.Text Else VariableRecord.Facture.FactContenu.Ligne22.Q = 0.0R
        If TQ23.Text <> "" Then VariableRecord.Facture.FactContenu.Ligne23.Q = TQ23.Text Else VariableRecord.Facture.FactContenu.Ligne23.Q = 0.0R
        If TQ24.Text <> "" Then VariableRecord.Facture.FactContenu.Ligne24.Q = TQ24.Text Else VariableRecord.Facture.FactContenu.Ligne24.Q = 0.0R
        If TQ25.Text <> "" Then VariableRecord.Facture.FactContenu.Ligne25.Q = TQ25.Text Else VariableRecord.Facture.FactContenu.Ligne25.Q = 0.0R
        If TQ26.Text <> "" Then VariableRecord.Facture.FactContenu.Ligne26.Q = TQ26.Text Else VariableRecord.Facture.FactContenu.Ligne26.Q = 0.0R
        If TQ27.Text <> "" Then VariableRecord.Facture.FactContenu.Ligne27.Q = TQ27.Text Else VariableRecord.Facture.FactContenu.Ligne27.Q = 0.0R
        If TQ28.Text <> "" Then VariableRecord.Facture.FactContenu.Ligne28.Q = TQ28.Text Else VariableRecord.Facture.FactContenu.Ligne28.Q = 0.0R
        If TQ29.Text <> "" Then VariableRecord.Facture.FactContenu.Ligne29.Q = TQ29.Text Else VariableRecord.Facture.FactContenu.Ligne29.Q = 0.0R
        If TQ30.Text <> "" Then VariableRecord.Facture.FactContenu.Ligne30.Q = TQ30.Text Else VariableRecord.Facture.FactContenu.Ligne30.Q = 0.0R

        ' Line totals are stored with an explicit CDbl, which converts the same way as the
        ' additions in the summing block. Each stored T therefore equals the amount that went into
        ' TotalHTVA, and an empty box gives 0.0 here just as it added nothing there. Text that
        ' would fail to convert here already failed in the summing block, before anything was
        ' copied.
        If TT1.Text <> "" Then VariableRecord.Facture.FactContenu.Ligne1.T = CDbl(TT1.Text) Else VariableRecord.Facture.FactContenu.Ligne1.T = 0.0R
        If TT2.Text <> "" Then VariableRecord.Facture.FactContenu.Ligne2.T = CDbl(TT2.Text) Else VariableRecord.Facture.FactContenu.Ligne2.T = 0.0R
        If TT3.Text <> "" Then VariableRecord.Facture.FactContenu.Ligne3.T = CDbl(TT3.Text) Else VariableRecord.Facture.FactContenu.Ligne3.T = 0.0R
        If TT4.Text <> "" Then VariableRecord.Facture.FactContenu.Ligne4.T = CDbl(TT4.Text) Else VariableRecord.Facture.FactContenu.Ligne4.T = 0.0R
        If TT5.Text <> "" Then VariableRecord.Facture.FactContenu.Ligne5.T = CDbl(TT5.Text) Else VariableRecord.Facture.FactContenu.Ligne5.T = 0.0R
        If TT6.Text <> "" Then VariableRecord.Facture.FactContenu.Ligne6.T = CDbl(TT6.Text) Else VariableRecord.Facture.FactContenu.Ligne6.T = 0.0R
        If TT7.Text <> "" Then VariableRecord.Facture.FactContenu.Ligne7.T = CDbl(TT7.Text) Else VariableRecord.Facture.FactContenu.Ligne7.T = 0.0R
        If TT8.Text <> "" Then VariableRecord.Facture.FactContenu.Ligne8.T = CDbl(TT8.Text) Else VariableRecord.Facture.FactContenu.Ligne8.T = 0.0R
        If TT9.Text <> "" Then VariableRecord.Facture.FactContenu.Ligne9.T = CDbl(TT9.Text) Else VariableRecord.Facture.FactContenu.Ligne9.T = 0.0R
        If TT10.Text <> "" Then VariableRecord.Facture.FactContenu.Ligne10.T = CDbl(TT10.Text) Else VariableRecord.Facture.FactContenu.Ligne10.T = 0.0R
        If TT11.Text <> "" Then VariableRecord.Facture.FactContenu.Ligne11.T = CDbl(TT11.Text) Else VariableRecord.Facture.FactContenu.Ligne11.T = 0.0R
        If TT12.Text <> "" Then VariableRecord.Facture.FactContenu.Ligne12.T = CDbl(TT12.Text) Else VariableRecord.Facture.FactContenu.Ligne12.T = 0.0R
        If TT13.Text <> "" Then VariableRecord.Facture.FactContenu.Ligne13.T = CDbl(TT13.Text) Else VariableRecord.Facture.FactContenu.Ligne13.T = 0.0R
        If TT14.Text <> "" Then VariableRecord.Facture.FactContenu.Ligne14.T = CDbl(TT14.Text) Else VariableRecord.Facture.FactContenu.Ligne14.T = 0.0R
        If TT15.Text <> "" Then VariableRecord.Facture.FactContenu.Ligne15.T = CDbl(TT15.Text) Else VariableRecord.Facture.FactContenu.Ligne15.T = 0.0R
        If TT16.Text <> "" Then VariableRecord.Facture.FactContenu.Ligne16.T = CDbl(TT16.Text) Else VariableRecord.Facture.FactContenu.Ligne16.T = 0.0R
        If TT17.Text <> "" Then VariableRecord.Facture.FactContenu.Ligne17.T = CDbl(TT17.Text) Else VariableRecord.Facture.FactContenu.Ligne17.T = 0.0R
        If TT18.Text <> "" Then VariableRecord.Facture.FactContenu.Ligne18.T = CDbl(TT18.Text) Else VariableRecord.Facture.FactContenu.Ligne18.T = 0.0R
        If TT19.Text <> "" Then VariableRecord.Facture.FactContenu.Ligne19.T = CDbl(TT19.Text) Else VariableRecord.Facture.FactContenu.Ligne19.T = 0.0R
        If TT20.Text <> "" Then VariableRecord.Facture.FactContenu.Ligne20.T = CDbl(TT20.Text) Else VariableRecord.Facture.FactContenu.Ligne20.T = 0.0R
        If TT21.Text <> "" Then VariableRecord.Facture.FactContenu.Ligne21.T = CDbl(TT21.Text) Else VariableRecord.Facture.FactContenu.Ligne21.T = 0.0R
        If TT22.Text <> "" Then VariableRecord.Facture.FactContenu.Ligne22.T = CDbl(TT22.Text) Else VariableRecord.Facture.FactContenu.Ligne22.T = 0.0R
        If TT23.Text <> "" Then VariableRecord.Facture.FactContenu.Ligne23.T = CDbl(TT23.Text) Else VariableRecord.Facture.FactContenu.Ligne23.T = 0.0R
        If TT24.Text <> "" Then VariableRecord.Facture.FactContenu.Ligne24.T = CDbl(TT24.Text) Else VariableRecord.Facture.FactContenu.Ligne24.T = 0.0R
        If TT25.Text <> "" Then VariableRecord.Facture.FactContenu.Ligne25.T = CDbl(TT25.Text) Else VariableRecord.Facture.FactContenu.Ligne25.T = 0.0R
        If TT26.Text <> "" Then VariableRecord.Facture.FactContenu.Ligne26.T = CDbl(TT26.Text) Else VariableRecord.Facture.FactContenu.Ligne26.T = 0.0R
        If TT27.Text <> "" Then VariableRecord.Facture.FactContenu.Ligne27.T = CDbl(TT27.Text) Else VariableRecord.Facture.FactContenu.Ligne27.T = 0.0R
        If TT28.Text <> "" Then VariableRecord.Facture.FactContenu.Ligne28.T = CDbl(TT28.Text) Else VariableRecord.Facture.FactContenu.Ligne28.T = 0.0R
        If TT29.Text <> "" Then VariableRecord.Facture.FactContenu.Ligne29.T = CDbl(TT29.Text) Else VariableRecord.Facture.FactContenu.Ligne29.T = 0.0R
        If TT30.Text <> "" Then VariableRecord.Facture.FactContenu.Ligne30.T = CDbl(TT30.Text) Else VariableRecord.Facture.FactContenu.Ligne30.T = 0.0R

        ' The three invoice totals are written last, from the same Variables values shown in the
        ' labels, so FactDetails holds the unrounded amounts. For the example, these are HTVA 250,
        ' TVA 52.5 and Total 302.5. These lines must stay after the summing and tax steps; moved
        ' earlier, they would store stale values.
        VariableRecord.Facture.FactDetails.HTVA = Variables.TotalHTVA
        VariableRecord.Facture.FactDetails.TVA = Variables.TotalTVA
        VariableRecord.Facture.FactDetails.Total = Variables.TotalTVAC

#End Region


        ' ShowDialog is modal, so the handler waits here until the dialog closes. The record, the
        ' totals and Modifier = True are all in place before it opens. The returned DialogResult
        ' is not read, and no state is changed after the dialog returns.
        _Saisie.ShowDialog()

    End Sub

#End Region

End Class
