Partial Public Class Factures
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Order matters here. The thirty line amounts are summed and the VAT and total including VAT
    ''' are derived first. Then each row and the client and invoice details are copied into Facture,
    ''' and only then is the invoicing window shown modally.
    ''' </summary>
    Private Sub ButCloFact_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButCloFact.Click
        ' A new window is created on every click, but it is shown only at the end, once Facture
        ' holds the new totals and rows.
        Dim F As New ModuleDeFacturation
        ' This is cleared before the dialog opens, so the check after ShowDialog sees False unless
        ' something sets it while the invoicing window is open.
        Modifier = False

        ' TotalHTVA is not declared in this method, so it keeps its value between clicks. Zeroing
        ' it here stops a second click from adding onto the previous total.
        TotalHTVA = 0
        ' Empty boxes are skipped because converting "" to a number throws. Any other text, spaces
        ' included, is converted implicitly using the current culture's number format. Text that
        ' does not parse throws InvalidCastException and ends the handler before Facture has been
        ' written to.
        If TxtT1.Text <> "" Then TotalHTVA = TotalHTVA + TxtT1.Text
        ' Each box is added in row order and only the amount boxes are read, so a row with a price
        ' and a quantity but an empty amount box adds nothing. For example, with "100" in the
        ' first box, the second box empty and "150" in the third, TotalHTVA reaches 250 after this
        ' group.
        If TxtT2.Text <> "" Then TotalHTVA = TotalHTVA + TxtT2.Text
        If TxtT3.Text <> "" Then TotalHTVA = TotalHTVA + TxtT3.Text
        If TxtT4.Text <> "" Then TotalHTVA = TotalHTVA + TxtT4.Text
        If TxtT5.Text <> "" Then TotalHTVA = TotalHTVA + TxtT5.Text
        ' Nothing in this group rejects a sign, so a box holding -20 is converted and subtracted
        ' from the running total like any other amount. With the earlier example plus -20 in the
        ' fifth box, the total excluding VAT becomes 230.
        If TxtT6.Text <> "" Then TotalHTVA = TotalHTVA + TxtT6.Text
        If TxtT7.Text <> "" Then TotalHTVA = TotalHTVA + TxtT7.Text
        If TxtT8.Text <> "" Then TotalHTVA = TotalHTVA + TxtT8.Text
        If TxtT9.Text <> "" Then TotalHTVA = TotalHTVA + TxtT9.Text
        If TxtT10.Text <> "" Then TotalHTVA = TotalHTVA + TxtT10.Text
        If TxtT11.Text <> "" Then TotalHTVA = TotalHTVA + TxtT11.Text
        If TxtT12.Text <> "" Then TotalHTVA = TotalHTVA + TxtT12.Text
        If TxtT13.Text <> "" Then TotalHTVA = TotalHTVA + TxtT13.Text
        If TxtT14.Text <> "" Then TotalHTVA = TotalHTVA + TxtT14.Text
        If TxtT15.Text <> "" Then TotalHTVA = TotalHTVA + TxtT15.Text
        ' Whichever box fails to convert first stops the handler at that line. Later boxes in this
        ' group are never read, and the totals in FactDetails keep whatever they held before this
        ' click.
        If TxtT16.Text <> "" Then TotalHTVA = TotalHTVA + TxtT16.Text
        If TxtT17.Text <> "" Then TotalHTVA = TotalHTVA + TxtT17.Text
        If TxtT18.Text <> "" Then TotalHTVA = TotalHTVA + TxtT18.Text
        If TxtT19.Text <> "" Then TotalHTVA = TotalHTVA + TxtT19.Text
        If TxtT20.Text <> "" Then TotalHTVA = TotalHTVA + TxtT20.Text
        If TxtT21.Text <> "" Then TotalHTVA = TotalHTVA + TxtT21.Text
        If TxtT22.Text <> "" Then TotalHTVA = TotalHTVA + TxtT22.Text
        If TxtT23.Text <> "" Then TotalHTVA = TotalHTVA + TxtT23.Text
        If TxtT24.Text <> "" Then TotalHTVA = TotalHTVA + TxtT24.Text
        If TxtT25.Text <> "" Then TotalHTVA = TotalHTVA + TxtT25.Text
        If TxtT26.Text <> "" Then TotalHTVA = TotalHTVA + TxtT26.Text
        If TxtT27.Text <> "" Then TotalHTVA = TotalHTVA + TxtT27.Text
        If TxtT28.Text <> "" Then TotalHTVA = TotalHTVA + TxtT28.Text
        If TxtT29.Text <> "" Then TotalHTVA = TotalHTVA + TxtT29.Text
        ' After the thirtieth box, TotalHTVA holds the whole amount excluding VAT for this click.
        ' Adding a thirty-first row would need a line here and a matching line in each copy group
        ' below, because every group names its boxes and rows one by one.
        If TxtT30.Text <> "" Then TotalHTVA = TotalHTVA + TxtT30.Text

        ' The rate is a percentage, so it is divided by 100 before multiplying. With 250 excluding
        ' VAT and a rate of 21, TotalTVA is 250 / 100 * 21 = 52.5, and TotalTVAC below becomes
        ' 302.5. Nothing in this handler rounds either amount. When every amount box is empty, all
        ' three totals are zero.
        If Modifier = False Then TotalTVA = TotalHTVA / 100 * TVA
        ' The two rate tests are separate If statements, not If/Else. On this branch the rate
        ' comes from the record's TauxTva as it stood before this click, because TauxTva is
        ' overwritten from LabelTVAVal only further down in this handler.
        If Modifier = True Then TotalTVA = TotalHTVA / 100 * Facture.FactDetails.TauxTva
        ' Both operands come from this click's calculation, so the total including VAT stays
        ' consistent with the HTVA and TVA amounts written to FactDetails at the end. Neither
        ' value is rounded before this addition.
        TotalTVAC = TotalHTVA + TotalTVA

        'End Calculs
        Facture.FactContenu.Ligne1.DateLigne = TxtDate1.Text
        ' Box suffix n always feeds LigneN in every group below. Moving, renaming or renumbering a
        ' box on the form therefore means editing the matching line in each group, not just in
        ' one.
        Facture.FactContenu.Ligne2.DateLigne = TxtDate2.Text
        Facture.FactContenu.Ligne3.DateLigne = TxtDate3.Text
        Facture.FactContenu.Ligne4.DateLigne = TxtDate4.Text
        Facture.FactContenu.Ligne5.DateLigne = TxtDate5.Text
        Facture.FactContenu.Ligne6.DateLigne = TxtDate6.Text
        Facture.FactContenu.Ligne7.DateLigne = TxtDate7.Text
        Facture.FactContenu.Ligne8.DateLigne = TxtDate8.Text
        Facture.FactContenu.Ligne9.DateLigne = TxtDate9.Text
        Facture.FactContenu.Ligne10.DateLigne = TxtDate10.Text
        Facture.FactContenu.Ligne11.DateLigne = TxtDate11.Text
        Facture.FactContenu.Ligne12.DateLigne = TxtDate12.Text
        Facture.FactContenu.Ligne13.DateLigne = TxtDate13.Text
        Facture.FactContenu.Ligne14.DateLigne = TxtDate14.Text
        Facture.FactContenu.Ligne15.DateLigne = TxtDate15.Text
        ' Unlike the three numeric groups, the dates have no empty-text test, so every row's date
        ' box text is assigned whether the row is used or not. This handler does no date parsing
        ' or format check of its own.
        Facture.FactContenu.Ligne16.DateLigne = TxtDate16.Text
        Facture.FactContenu.Ligne17.DateLigne = TxtDate17.Text
        Facture.FactContenu.Ligne18.DateLigne = TxtDate18.Text
        Facture.FactContenu.Ligne19.DateLigne = TxtDate19.Text
        Facture.FactContenu.Ligne20.DateLigne = TxtDate20.Text
        Facture.FactContenu.Ligne21.DateLigne = TxtDate21.Text
        Facture.FactContenu.Ligne22.DateLigne = TxtDate22.Text
        Facture.FactContenu.Ligne23.DateLigne = TxtDate23.Text
        Facture.FactContenu.Ligne24.DateLigne = TxtDate24.Text
        Facture.FactContenu.Ligne25.DateLigne = TxtDate25.Text
        Facture.FactContenu.Ligne26.DateLigne = TxtDate26.Text
        Facture.FactContenu.Ligne27.DateLigne = TxtDate27.Text
        Facture.FactContenu.Ligne28.DateLigne = TxtDate28.Text
        Facture.FactContenu.Ligne29.DateLigne = TxtDate29.Text
        ' Row thirty closes the date group. Nothing here checks that a row carrying an amount also
        ' has a date, or that the dates follow any order from row to row.
        Facture.FactContenu.Ligne30.DateLigne = TxtDate30.Text

        ' The dates above, these references and the descriptions below are written for all thirty
        ' rows on every click, filled or not. A row emptied on screen therefore replaces whatever
        ' the record held for it before.
        Facture.FactContenu.Ligne1.Reference = TxtRef1.Text
        ' References follow the same suffix-to-row mapping as the dates; for example, TxtRef7
        ' feeds Ligne7. Text is copied exactly as typed, with no length or content check in this
        ' handler.
        Facture.FactContenu.Ligne2.Reference = TxtRef2.Text
        Facture.FactContenu.Ligne3.Reference = TxtRef3.Text
        Facture.FactContenu.Ligne4.Reference = TxtRef4.Text
        Facture.FactContenu.Ligne5.Reference = TxtRef5.Text
        Facture.FactContenu.Ligne6.Reference = TxtRef6.Text
        Facture.FactContenu.Ligne7.Reference = TxtRef7.Text
        Facture.FactContenu.Ligne8.Reference = TxtRef8.Text
        Facture.FactContenu.Ligne9.Reference = TxtRef9.Text
        Facture.FactContenu.Ligne10.Reference = TxtRef10.Text
        Facture.FactContenu.Ligne11.Reference = TxtRef11.Text
        Facture.FactContenu.Ligne12.Reference = TxtRef12.Text
        Facture.FactContenu.Ligne13.Reference = TxtRef13.Text
        Facture.FactContenu.Ligne14.Reference = TxtRef14.Text
        Facture.FactContenu.Ligne15.Reference = TxtRef15.Text
        Facture.FactContenu.Ligne16.Reference = TxtRef16.Text
        ' An empty reference box is assigned like a filled one, so clearing a reference on screen
        ' clears it in the record at the next click.
        Facture.FactContenu.Ligne17.Reference = TxtRef17.Text
        Facture.FactContenu.Ligne18.Reference = TxtRef18.Text
        Facture.FactContenu.Ligne19.Reference = TxtRef19.Text
        Facture.FactContenu.Ligne20.Reference = TxtRef20.Text
        Facture.FactContenu.Ligne21.Reference = TxtRef21.Text
        Facture.FactContenu.Ligne22.Reference = TxtRef22.Text
        Facture.FactContenu.Ligne23.Reference = TxtRef23.Text
        Facture.FactContenu.Ligne24.Reference = TxtRef24.Text
        Facture.FactContenu.Ligne25.Reference = TxtRef25.Text
        Facture.FactContenu.Ligne26.Reference = TxtRef26.Text
        Facture.FactContenu.Ligne27.Reference = TxtRef27.Text
        Facture.FactContenu.Ligne28.Reference = TxtRef28.Text
        Facture.FactContenu.Ligne29.Reference = TxtRef29.Text
        Facture.FactContenu.Ligne30.Reference = TxtRef30.Text

        ' Descriptions are copied without trimming, so leading or trailing spaces typed in a box
        ' reach the record as they are.
        Facture.FactContenu.Ligne1.Description = TxtDes1.Text
        Facture.FactContenu.Ligne2.Description = TxtDes2.Text
        Facture.FactContenu.Ligne3.Description = TxtDes3.Text
        Facture.FactContenu.Ligne4.Description = TxtDes4.Text
        Facture.FactContenu.Ligne5.Description = TxtDes5.Text
        Facture.FactContenu.Ligne6.Description = TxtDes6.Text
        Facture.FactContenu.Ligne7.Description = TxtDes7.Text
        Facture.FactContenu.Ligne8.Description = TxtDes8.Text
        Facture.FactContenu.Ligne9.Description = TxtDes9.Text
        Facture.FactContenu.Ligne10.Description = TxtDes10.Text
        Facture.FactContenu.Ligne11.Description = TxtDes11.Text
        Facture.FactContenu.Ligne12.Description = TxtDes12.Text
        Facture.FactContenu.Ligne13.Description = TxtDes13.Text
        Facture.FactContenu.Ligne14.Description = TxtDes14.Text
        Facture.FactContenu.Ligne15.Description = TxtDes15.Text
        ' These assignments cannot fail on content in this handler because no conversion is
        ' written here. The first lines that can throw after the totals are in the price group
        ' below.
        Facture.FactContenu.Ligne16.Description = TxtDes16.Text
        Facture.FactContenu.Ligne17.Description = TxtDes17.Text
        Facture.FactContenu.Ligne18.Description = TxtDes18.Text
        Facture.FactContenu.Ligne19.Description = TxtDes19.Text
        Facture.FactContenu.Ligne20.Description = TxtDes20.Text
        Facture.FactContenu.Ligne21.Description = TxtDes21.Text
        Facture.FactContenu.Ligne22.Description = TxtDes22.Text
        Facture.FactContenu.Ligne23.Description = TxtDes23.Text
        Facture.FactContenu.Ligne24.Description = TxtDes24.Text
        Facture.FactContenu.Ligne25.Description = TxtDes25.Text
        Facture.FactContenu.Ligne26.Description = TxtDes26.Text
        Facture.FactContenu.Ligne27.Description = TxtDes27.Text
        Facture.FactContenu.Ligne28.Description = TxtDes28.Text
        Facture.FactContenu.Ligne29.Description = TxtDes29.Text
        ' Once this line runs, the date, reference and description of all thirty rows match the
        ' screen. The three numeric groups follow, and each of those can throw.
        Facture.FactContenu.Ligne30.Description = TxtDes30.Text

        ' An empty box stores 0 instead of leaving the row's previous price. Non-empty text is
        ' converted to PU's type and throws if it does not parse. The dates, references and
        ' descriptions of all thirty rows are already written by this point, so a failure here
        ' leaves Facture partly updated.
        If TxtPU1.Text <> "" Then
            ' The price and quantity are stored for the row but never multiplied in this handler.
            ' A row with price 10 and quantity 3 keeps whatever amount was typed in its T box,
            ' even if that amount is not 30.
            Facture.FactContenu.Ligne1.PU = TxtPU1.Text
        Else
            Facture.FactContenu.Ligne1.PU = 0
        End If

        If TxtPU2.Text <> "" Then
            Facture.FactContenu.Ligne2.PU = TxtPU2.Text
        Else
            Facture.FactContenu.Ligne2.PU = 0
        End If

        If TxtPU3.Text <> "" Then
            Facture.FactContenu.Ligne3.PU = TxtPU3.Text
        Else
            Facture.FactContenu.Ligne3.PU = 0
        End If

        If TxtPU4.Text <> "" Then
            Facture.FactContenu.Ligne4.PU = TxtPU4.Text
        Else
            Facture.FactContenu.Ligne4.PU = 0
        End If

        If TxtPU5.Text <> "" Then
            ' As a worked case, "abc" here stops the handler with the prices of rows one to four
            ' replaced. Rows five to thirty keep their previous price, quantity and amount,
            ' FactDetails is not written, and the invoicing window does not open.
            Facture.FactContenu.Ligne5.PU = TxtPU5.Text
        Else
            Facture.FactContenu.Ligne5.PU = 0
        End If

        If TxtPU6.Text <> "" Then
            Facture.FactContenu.Ligne6.PU = TxtPU6.Text
        Else
            Facture.FactContenu.Ligne6.PU = 0
        End If

        If TxtPU7.Text <> "" Then
            Facture.FactContenu.Ligne7.PU = TxtPU7.Text
        Else
            Facture.FactContenu.Ligne7.PU = 0
        End If

        If TxtPU8.Text <> "" Then
            Facture.FactContenu.Ligne8.PU = TxtPU8.Text
        Else
            Facture.FactContenu.Ligne8.PU = 0
        End If

        If TxtPU9.Text <> "" Then
            Facture.FactContenu.Ligne9.PU = TxtPU9.Text
        Else
            Facture.FactContenu.Ligne9.PU = 0
        End If

        If TxtPU10.Text <> "" Then
            Facture.FactContenu.Ligne10.PU = TxtPU10.Text
        Else
            Facture.FactContenu.Ligne10.PU = 0
        End If

        If TxtPU11.Text <> "" Then
            Facture.FactContenu.Ligne11.PU = TxtPU11.Text
        Else
            Facture.FactContenu.Ligne11.PU = 0
        End If

        If TxtPU12.Text <> "" Then
            Facture.FactContenu.Ligne12.PU = TxtPU12.Text
        Else
            Facture.FactContenu.Ligne12.PU = 0
        End If

        If TxtPU13.Text <> "" Then
            Facture.FactContenu.Ligne13.PU = TxtPU13.Text
        Else
            Facture.FactContenu.Ligne13.PU = 0
        End If

        If TxtPU14.Text <> "" Then
            Facture.FactContenu.Ligne14.PU = TxtPU14.Text
        Else
            Facture.FactContenu.Ligne14.PU = 0
        End If

        If TxtPU15.Text <> "" Then
            ' Conversion follows the current culture. Under a culture that uses a comma as the
            ' decimal separator, "12,5" is read as twelve and a half.
            Facture.FactContenu.Ligne15.PU = TxtPU15.Text
        Else
            Facture.FactContenu.Ligne15.PU = 0
        End If

        If TxtPU16.Text <> "" Then
            Facture.FactContenu.Ligne16.PU = TxtPU16.Text
        Else
            Facture.FactContenu.Ligne16.PU = 0
        End If

        If TxtPU17.Text <> "" Then
            Facture.FactContenu.Ligne17.PU = TxtPU17.Text
        Else
            Facture.FactContenu.Ligne17.PU = 0
        End If

        If TxtPU18.Text <> "" Then
            Facture.FactContenu.Ligne18.PU = TxtPU18.Text
        Else
            Facture.FactContenu.Ligne18.PU = 0
        End If

        If TxtPU19.Text <> "" Then
            Facture.FactContenu.Ligne19.PU = TxtPU19.Text
        Else
            Facture.FactContenu.Ligne19.PU = 0
        End If

        If TxtPU20.Text <> "" Then
            Facture.FactContenu.Ligne20.PU = TxtPU20.Text
        Else
            Facture.FactContenu.Ligne20.PU = 0
        End If

        If TxtPU21.Text <> "" Then
            Facture.FactContenu.Ligne21.PU = TxtPU21.Text
        Else
            Facture.FactContenu.Ligne21.PU = 0
        End If

        If TxtPU22.Text <> "" Then
            Facture.FactContenu.Ligne22.PU = TxtPU22.Text
        Else
            Facture.FactContenu.Ligne22.PU = 0
        End If

        If TxtPU23.Text <> "" Then
            Facture.FactContenu.Ligne23.PU = TxtPU23.Text
        Else
            Facture.FactContenu.Ligne23.PU = 0
        End If

        If TxtPU24.Text <> "" Then
            Facture.FactContenu.Ligne24.PU = TxtPU24.Text
        Else
            Facture.FactContenu.Ligne24.PU = 0
        End If

        If TxtPU25.Text <> "" Then
            Facture.FactContenu.Ligne25.PU = TxtPU25.Text
        Else
            Facture.FactContenu.Ligne25.PU = 0
        End If

        If TxtPU26.Text <> "" Then
            Facture.FactContenu.Ligne26.PU = TxtPU26.Text
        Else
            Facture.FactContenu.Ligne26.PU = 0
        End If

        If TxtPU27.Text <> "" Then
            Facture.FactContenu.Ligne27.PU = TxtPU27.Text
        Else
            Facture.FactContenu.Ligne27.PU = 0
        End If

        If TxtPU28.Text <> "" Then
            Facture.FactContenu.Ligne28.PU = TxtPU28.Text
        Else
            Facture.FactContenu.Ligne28.PU = 0
        End If

        If TxtPU29.Text <> "" Then
            Facture.FactContenu.Ligne29.PU = TxtPU29.Text
        Else
            Facture.FactContenu.Ligne29.PU = 0
        End If

        If TxtPU30.Text <> "" Then
            Facture.FactContenu.Ligne30.PU = TxtPU30.Text
        Else
            ' Row thirty's price is the last write before the quantities. A conversion failure
            ' anywhere in the quantity or amount groups still leaves all thirty prices already
            ' replaced.
            Facture.FactContenu.Ligne30.PU = 0
        End If

        ' Same rule as the prices: an empty box stores 0, and any other text must parse as a
        ' quantity or the conversion throws.
        If TxtQ1.Text <> "" Then
            ' No range check is applied to a quantity. A zero or negative value that converts is
            ' stored as typed, and it has no effect on TotalHTVA, which reads only the amount
            ' boxes.
            Facture.FactContenu.Ligne1.Q = TxtQ1.Text
        Else
            Facture.FactContenu.Ligne1.Q = 0
        End If

        If TxtQ2.Text <> "" Then
            Facture.FactContenu.Ligne2.Q = TxtQ2.Text
        Else
            ' Unused rows normally have all boxes empty and so end up with 0 here and in the price
            ' and amount groups, next to their empty text fields.
            Facture.FactContenu.Ligne2.Q = 0
        End If
        If TxtQ3.Text <> "" Then
            Facture.FactContenu.Ligne3.Q = TxtQ3.Text
        Else
            Facture.FactContenu.Ligne3.Q = 0
        End If

        If TxtQ4.Text <> "" Then
            Facture.FactContenu.Ligne4.Q = TxtQ4.Text
        Else
            Facture.FactContenu.Ligne4.Q = 0
        End If

        If TxtQ5.Text <> "" Then
            Facture.FactContenu.Ligne5.Q = TxtQ5.Text
        Else
            Facture.FactContenu.Ligne5.Q = 0
        End If

        If TxtQ6.Text <> "" Then
            Facture.FactContenu.Ligne6.Q = TxtQ6.Text
        Else
            Facture.FactContenu.Ligne6.Q = 0
        End If

        If TxtQ7.Text <> "" Then
            Facture.FactContenu.Ligne7.Q = TxtQ7.Text
        Else
            Facture.FactContenu.Ligne7.Q = 0
        End If

        If TxtQ8.Text <> "" Then
            Facture.FactContenu.Ligne8.Q = TxtQ8.Text
        Else
            Facture.FactContenu.Ligne8.Q = 0
        End If

        If TxtQ9.Text <> "" Then
            Facture.FactContenu.Ligne9.Q = TxtQ9.Text
        Else
            Facture.FactContenu.Ligne9.Q = 0
        End If

        If TxtQ10.Text <> "" Then
            Facture.FactContenu.Ligne10.Q = TxtQ10.Text
        Else
            Facture.FactContenu.Ligne10.Q = 0
        End If

        If TxtQ11.Text <> "" Then
            Facture.FactContenu.Ligne11.Q = TxtQ11.Text
        Else
            Facture.FactContenu.Ligne11.Q = 0
        End If

        If TxtQ12.Text <> "" Then
            Facture.FactContenu.Ligne12.Q = TxtQ12.Text
        Else
            Facture.FactContenu.Ligne12.Q = 0
        End If

        If TxtQ13.Text <> "" Then
            Facture.FactContenu.Ligne13.Q = TxtQ13.Text
        Else
            Facture.FactContenu.Ligne13.Q = 0
        End If
        If TxtQ14.Text <> "" Then
            Facture.FactContenu.Ligne14.Q = TxtQ14.Text
        Else
            Facture.FactContenu.Ligne14.Q = 0
        End If

        If TxtQ15.Text <> "" Then
            Facture.FactContenu.Ligne15.Q = TxtQ15.Text
        Else
            Facture.FactContenu.Ligne15.Q = 0
        End If

        If TxtQ16.Text <> "" Then
            ' Like the prices, each row's quantity is written in row order. A failure at row n
            ' leaves rows one to n−1 updated and the rest as they were.
            Facture.FactContenu.Ligne16.Q = TxtQ16.Text
        Else
            Facture.FactContenu.Ligne16.Q = 0
        End If

        If TxtQ17.Text <> "" Then
            Facture.FactContenu.Ligne17.Q = TxtQ17.Text
        Else
            Facture.FactContenu.Ligne17.Q = 0
        End If

        If TxtQ18.Text <> "" Then
            Facture.FactContenu.Ligne18.Q = TxtQ18.Text
        Else
            Facture.FactContenu.Ligne18.Q = 0
        End If

        If TxtQ19.Text <> "" Then
            Facture.FactContenu.Ligne19.Q = TxtQ19.Text
        Else
            Facture.FactContenu.Ligne19.Q = 0
        End If

        If TxtQ20.Text <> "" Then
            Facture.FactContenu.Ligne20.Q = TxtQ20.Text
        Else
            Facture.FactContenu.Ligne20.Q = 0
        End If

        If TxtQ21.Text <> "" Then
            Facture.FactContenu.Ligne21.Q = TxtQ21.Text
        Else
            Facture.FactContenu.Ligne21.Q = 0
        End If

        If TxtQ22.Text <> "" Then
            Facture.FactContenu.Ligne22.Q = TxtQ22.Text
        Else
            Facture.FactContenu.Ligne22.Q = 0
        End If

        If TxtQ23.Text <> "" Then
            Facture.FactContenu.Ligne23.Q = TxtQ23.Text
        Else
            Facture.FactContenu.Ligne23.Q = 0
        End If

        If TxtQ24.Text <> "" Then
            Facture.FactContenu.Ligne24.Q = TxtQ24.Text
        Else
            Facture.FactContenu.Ligne24.Q = 0
        End If
        If TxtQ25.Text <> "" Then
            Facture.FactContenu.Ligne25.Q = TxtQ25.Text
        Else
            Facture.FactContenu.Ligne25.Q = 0
        End If

        If TxtQ26.Text <> "" Then
            Facture.FactContenu.Ligne26.Q = TxtQ26.Text
        Else
            Facture.FactContenu.Ligne26.Q = 0
        End If

        If TxtQ27.Text <> "" Then
            Facture.FactContenu.Ligne27.Q = TxtQ27.Text
        Else
            Facture.FactContenu.Ligne27.Q = 0
        End If

        If TxtQ28.Text <> "" Then
            Facture.FactContenu.Ligne28.Q = TxtQ28.Text
        Else
            Facture.FactContenu.Ligne28.Q = 0
        End If

        If TxtQ29.Text <> "" Then
            Facture.FactContenu.Ligne29.Q = TxtQ29.Text
        Else
            Facture.FactContenu.Ligne29.Q = 0
        End If

        If TxtQ30.Text <> "" Then
            Facture.FactContenu.Ligne30.Q = TxtQ30.Text
        Else
            ' After row thirty's quantity, only the amount column remains before the invoice-level
            ' details are written.
            Facture.FactContenu.Ligne30.Q = 0
        End If

        ' The stored line amount comes from the same text that was summed into TotalHTVA, so
        ' FactDetails.HTVA is the total of these thirty values as typed. Nothing here recomputes T
        ' from PU and Q.
        If TxtT1.Text <> "" Then
            ' This text was already converted once while summing at the top. Text that could not
            ' be converted would have ended the handler there, before any row was copied.
            Facture.FactContenu.Ligne1.T = (TxtT1.Text)
        Else
            ' Storing 0 for an empty box matches how that box was treated in the sum, where it was
            ' skipped and so contributed nothing to TotalHTVA.
            Facture.FactContenu.Ligne1.T = 0
        End If

        If TxtT2.Text <> "" Then
            Facture.FactContenu.Ligne2.T = (TxtT2.Text)
        Else
            Facture.FactContenu.Ligne2.T = 0
        End If
        If TxtT3.Text <> "" Then
            Facture.FactContenu.Ligne3.T = (TxtT3.Text)
        Else
            Facture.FactContenu.Ligne3.T = 0
        End If

        If TxtT4.Text <> "" Then
            Facture.FactContenu.Ligne4.T = (TxtT4.Text)
        Else
            Facture.FactContenu.Ligne4.T = 0
        End If

        If TxtT5.Text <> "" Then
            Facture.FactContenu.Ligne5.T = (TxtT5.Text)
        Else
            Facture.FactContenu.Ligne5.T = 0
        End If

        If TxtT6.Text <> "" Then
            Facture.FactContenu.Ligne6.T = (TxtT6.Text)
        Else
            Facture.FactContenu.Ligne6.T = 0
        End If

        If TxtT7.Text <> "" Then
            Facture.FactContenu.Ligne7.T = (TxtT7.Text)
        Else
            Facture.FactContenu.Ligne7.T = 0
        End If

        If TxtT8.Text <> "" Then
            Facture.FactContenu.Ligne8.T = (TxtT8.Text)
        Else
            Facture.FactContenu.Ligne8.T = 0
        End If
        If TxtT9.Text <> "" Then
            Facture.FactContenu.Ligne9.T = (TxtT9.Text)
        Else
            Facture.FactContenu.Ligne9.T = 0
        End If

        If TxtT10.Text <> "" Then
            Facture.FactContenu.Ligne10.T = (TxtT10.Text)
        Else
            Facture.FactContenu.Ligne10.T = 0
        End If

        If TxtT11.Text <> "" Then
            Facture.FactContenu.Ligne11.T = (TxtT11.Text)
        Else
            Facture.FactContenu.Ligne11.T = 0
        End If

        If TxtT12.Text <> "" Then
            Facture.FactContenu.Ligne12.T = (TxtT12.Text)
        Else
            Facture.FactContenu.Ligne12.T = 0
        End If

        If TxtT13.Text <> "" Then
            Facture.FactContenu.Ligne13.T = (TxtT13.Text)
        Else
            Facture.FactContenu.Ligne13.T = 0
        End If
        If TxtT14.Text <> "" Then
            Facture.FactContenu.Ligne14.T = (TxtT14.Text)
        Else
            Facture.FactContenu.Ligne14.T = 0
        End If

        If TxtT15.Text <> "" Then
            Facture.FactContenu.Ligne15.T = (TxtT15.Text)
        Else
            Facture.FactContenu.Ligne15.T = 0
        End If

        If TxtT16.Text <> "" Then
            Facture.FactContenu.Ligne16.T = (TxtT16.Text)
        Else
            Facture.FactContenu.Ligne16.T = 0
        End If

        ' The row's amount is taken from its own box and does not depend on the price and quantity
        ' just stored for the same row.
        If TxtT17.Text <> "" Then
            Facture.FactContenu.Ligne17.T = (TxtT17.Text)
        Else
            Facture.FactContenu.Ligne17.T = 0
        End If

        If TxtT18.Text <> "" Then
            Facture.FactContenu.Ligne18.T = (TxtT18.Text)
        Else
            Facture.FactContenu.Ligne18.T = 0
        End If

        If TxtT19.Text <> "" Then
            Facture.FactContenu.Ligne19.T = (TxtT19.Text)
        Else
            Facture.FactContenu.Ligne19.T = 0
        End If

        If TxtT20.Text <> "" Then
            Facture.FactContenu.Ligne20.T = (TxtT20.Text)
        Else
            Facture.FactContenu.Ligne20.T = 0
        End If

        If TxtT21.Text <> "" Then
            Facture.FactContenu.Ligne21.T = (TxtT21.Text)
        Else
            Facture.FactContenu.Ligne21.T = 0
        End If

        If TxtT22.Text <> "" Then
            Facture.FactContenu.Ligne22.T = (TxtT22.Text)
        Else
            Facture.FactContenu.Ligne22.T = 0
        End If

        If TxtT23.Text <> "" Then
            Facture.FactContenu.Ligne23.T = (TxtT23.Text)
        Else
            Facture.FactContenu.Ligne23.T = 0
        End If

        If TxtT24.Text <> "" Then
            Facture.FactContenu.Ligne24.T = (TxtT24.Text)
        Else
            Facture.FactContenu.Ligne24.T = 0
        End If

        If TxtT25.Text <> "" Then
            Facture.FactContenu.Ligne25.T = (TxtT25.Text)
        Else
            Facture.FactContenu.Ligne25.T = 0
        End If

        If TxtT26.Text <> "" Then
            Facture.FactContenu.Ligne26.T = (TxtT26.Text)
        Else
            Facture.FactContenu.Ligne26.T = 0
        End If

        If TxtT27.Text <> "" Then
            Facture.FactContenu.Ligne27.T = (TxtT27.Text)
        Else
            Facture.FactContenu.Ligne27.T = 0
        End If

        If TxtT28.Text <> "" Then
            Facture.FactContenu.Ligne28.T = (TxtT28.Text)
        Else
            Facture.FactContenu.Ligne28.T = 0
        End If

        If TxtT29.Text <> "" Then
            Facture.FactContenu.Ligne29.T = (TxtT29.Text)
        Else
            Facture.FactContenu.Ligne29.T = 0
        End If

        If TxtT30.Text <> "" Then
            Facture.FactContenu.Ligne30.T = (TxtT30.Text)
        Else
            ' Row thirty's amount is the last row-level write. From here on, only FactDetails is
            ' changed, using the totals and the labels on this form.
            Facture.FactContenu.Ligne30.T = 0
        End If

        ' These are the totals computed at the top of the handler; nothing between there and here
        ' recalculates them.
        Facture.FactDetails.HTVA = TotalHTVA
        ' Because nothing rounds the VAT, 33.33 excluding VAT at a rate of 21 stores a VAT of
        ' about 6.9993 and a total of about 40.3293.
        Facture.FactDetails.TVA = TotalTVA
        Facture.FactDetails.Total = TotalTVAC
        ' The invoice date, expiry date and number come from labels, not text boxes, so the record
        ' gets whatever those labels display at the moment of the click.
        Facture.FactDetails.DateFacture = LabelDateFact.Text
        Facture.FactDetails.DateExpiry = LabelDateExpire.Text
        ' The invoice number is taken as the label shows it. This handler neither creates nor
        ' increments the number; it only copies it.
        Facture.FactDetails.NumFact = LabelNumFact.Text
        ' The stored rate is read from LabelTVAVal, while TotalTVA above was computed with TVA.
        ' Keep the label showing that same rate, or the saved rate will not match the saved VAT
        ' amount.
        Facture.FactDetails.TauxTva = LabelTVAVal.Text
        ' The client name and client VAT number are read from LabelClient and LabelTVA. LabelTVA
        ' is a different label from LabelTVAVal, which supplies the rate.
        Facture.FactDetails.Denomination = LabelClient.Text
        Facture.FactDetails.TVANum = LabelTVA.Text
        ' The first address line comes from LabelAdresse, while the second is filled from
        ' LabelVille rather than from a separate second address field.
        Facture.FactDetails.Adresse1 = LabelAdresse.Text
        ' This is the last write to Facture before the invoicing window opens, so anything that
        ' window reads from FactDetails is set for this click by the time it appears.
        Facture.FactDetails.Adresse2 = LabelVille.Text

        ' ShowDialog blocks until the invoicing window closes. Facture is therefore fully filled
        ' in before the window opens, and the check below runs only after it closes.
        F.ShowDialog()
        ' This form closes only when Modifier is still False after the dialog returns. If it is
        ' True, the entry screen stays open with its fields unchanged.
        If Modifier = False Then Me.Close()
    End Sub

End Class
