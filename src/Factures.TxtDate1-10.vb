Partial Public Class Factures
    Inherits System.Windows.Forms.Form

    Private Sub TxtDate1_click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtDate1.Click
        ' A new editor is built on every click, so it carries no state over from another line.
        Dim FrmLigneFact As New LigneFact
        ' Data passes to and from the editor only through Variables.LigneTransitFact. All six
        ' fields are overwritten below, so nothing from the previously edited line stays in the
        ' record.
        Variables.LigneTransitFact.DateLigne = TxtDate1.Text
        Variables.LigneTransitFact.Reference = TxtRef1.Text
        Variables.LigneTransitFact.Description = TxtDes1.Text
        ' CDbl throws on empty or non-numeric text. The Catch turns that into 0, so a blank line
        ' still opens the editor instead of failing the click.
        Try
            ' After an earlier edit this box holds currency text from FormatCurrency, and that
            ' text is what gets converted here. If it does not convert, the price reopens as 0.
            Variables.LigneTransitFact.PU = CDbl(TxtPU1.Text)
        Catch
            Variables.LigneTransitFact.PU = 0
        End Try
        ' An empty or unreadable quantity opens as 0. Closing the editor without changing it then
        ' clears the line below.
        Try
            Variables.LigneTransitFact.Q = CDbl(TxtQ1.Text)
        Catch
            Variables.LigneTransitFact.Q = 0
        End Try
        ' The total is taken from the box as it stands. Nothing in this handler recomputes it from
        ' price and quantity.
        Try
            Variables.LigneTransitFact.T = CDbl(TxtT1.Text)
        Catch
            Variables.LigneTransitFact.T = 0
        End Try
        ' ShowDialog blocks until the editor closes, so the reads below only see what it left in
        ' the shared record.
        FrmLigneFact.ShowDialog()
        ' Only an exact zero quantity empties the line. Negative or fractional quantities keep it.
        If Variables.LigneTransitFact.Q <> 0 Then
            TxtDate1.Text = Variables.LigneTransitFact.DateLigne
            TxtRef1.Text = Variables.LigneTransitFact.Reference
            TxtDes1.Text = Variables.LigneTransitFact.Description
            ' The price and total are first written as plain numbers and then replaced with
            ' currency text. The quantity box stays plain.
            TxtPU1.Text = CStr(Variables.LigneTransitFact.PU)
            ' CStr uses the current culture. Where the comma is the decimal separator, 2.5 is
            ' written as 2,5, and CDbl reads it back under the same culture on the next click.
            TxtQ1.Text = CStr(Variables.LigneTransitFact.Q)
            TxtT1.Text = CStr(Variables.LigneTransitFact.T)

            ' FormatCurrency converts the text back to a number and shows it with two decimals in
            ' the regional currency format. For example, a price of 3.456 is shown as 3.46, and
            ' the next edit of this line starts from 3.46, not 3.456.
            TxtPU1.Text = FormatCurrency(TxtPU1.Text, 2)
            TxtT1.Text = FormatCurrency(TxtT1.Text, 2)
        Else
            ' All six boxes are emptied, so a zero-quantity line leaves no date, reference or
            ' description behind.
            TxtPU1.Text = ""
            TxtQ1.Text = ""
            TxtT1.Text = ""
            TxtDate1.Text = ""
            TxtRef1.Text = ""
            TxtDes1.Text = ""
        End If
    End Sub

    Private Sub TxtDate2_click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtDate2.Click
        Dim FrmLigneFact As New LigneFact
        Variables.LigneTransitFact.DateLigne = TxtDate2.Text
        Variables.LigneTransitFact.Reference = TxtRef2.Text
        Variables.LigneTransitFact.Description = TxtDes2.Text
        ' Each conversion has its own Try, so a bad price does not stop the quantity and total
        ' from being read. With TxtPU2 = abc and TxtQ2 = 3, PU becomes 0 and Q becomes 3.
        Try
            Variables.LigneTransitFact.PU = CDbl(TxtPU2.Text)
        Catch
            Variables.LigneTransitFact.PU = 0
        End Try
        Try
            Variables.LigneTransitFact.Q = CDbl(TxtQ2.Text)
        Catch
            Variables.LigneTransitFact.Q = 0
        End Try
        Try
            Variables.LigneTransitFact.T = CDbl(TxtT2.Text)
        Catch
            Variables.LigneTransitFact.T = 0
        End Try
        FrmLigneFact.ShowDialog()
        ' The test compares a Double exactly, so a quantity of 0.0001 keeps the line and is shown
        ' as 0.0001 in TxtQ2.
        If Variables.LigneTransitFact.Q <> 0 Then
            TxtDate2.Text = Variables.LigneTransitFact.DateLigne
            TxtRef2.Text = Variables.LigneTransitFact.Reference
            TxtDes2.Text = Variables.LigneTransitFact.Description
            TxtPU2.Text = CStr(Variables.LigneTransitFact.PU)
            TxtQ2.Text = CStr(Variables.LigneTransitFact.Q)
            TxtT2.Text = CStr(Variables.LigneTransitFact.T)

            TxtPU2.Text = FormatCurrency(TxtPU2.Text, 2)
            TxtT2.Text = FormatCurrency(TxtT2.Text, 2)
        Else
            TxtPU2.Text = ""
            TxtQ2.Text = ""
            TxtT2.Text = ""
            TxtDate2.Text = ""
            TxtRef2.Text = ""
            TxtDes2.Text = ""
        End If
    End Sub
    ''' <summary>
    ''' Runs the row 3 version of the same edit cycle, reading and writing TxtDate3, TxtRef3,
    ''' TxtDes3, TxtPU3, TxtQ3 and TxtT3.
    ''' </summary>
    Private Sub TxtDate3_click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtDate3.Click
        Dim FrmLigneFact As New LigneFact
        Variables.LigneTransitFact.DateLigne = TxtDate3.Text
        Variables.LigneTransitFact.Reference = TxtRef3.Text
        Variables.LigneTransitFact.Description = TxtDes3.Text
        Try
            Variables.LigneTransitFact.PU = CDbl(TxtPU3.Text)
        Catch
            Variables.LigneTransitFact.PU = 0
        End Try
        Try
            Variables.LigneTransitFact.Q = CDbl(TxtQ3.Text)
        Catch
            Variables.LigneTransitFact.Q = 0
        End Try
        ' The total box holds the two-decimal currency text written by the last save, and that
        ' text is what CDbl converts here. If the conversion fails, the editor opens with T = 0
        ' even though the box showed an amount.
        Try
            Variables.LigneTransitFact.T = CDbl(TxtT3.Text)
        Catch
            Variables.LigneTransitFact.T = 0
        End Try
        FrmLigneFact.ShowDialog()
        If Variables.LigneTransitFact.Q <> 0 Then
            TxtDate3.Text = Variables.LigneTransitFact.DateLigne
            TxtRef3.Text = Variables.LigneTransitFact.Reference
            TxtDes3.Text = Variables.LigneTransitFact.Description
            TxtPU3.Text = CStr(Variables.LigneTransitFact.PU)
            TxtQ3.Text = CStr(Variables.LigneTransitFact.Q)
            TxtT3.Text = CStr(Variables.LigneTransitFact.T)

            ' Worked example: the editor leaves PU = 4.5, Q = 2 and T = 9. The boxes end as the
            ' currency form of 4.50, the plain text 2, and the currency form of 9.00.
            TxtPU3.Text = FormatCurrency(TxtPU3.Text, 2)
            TxtT3.Text = FormatCurrency(TxtT3.Text, 2)
        Else
            TxtPU3.Text = ""
            TxtQ3.Text = ""
            TxtT3.Text = ""
            TxtDate3.Text = ""
            TxtRef3.Text = ""
            TxtDes3.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Runs the row 4 version of the cycle. It shares Variables.LigneTransitFact with the other
    ''' nine handlers, and ShowDialog keeps the invoice form from taking clicks while the editor is
    ''' open, so two handlers do not fill the record at once.
    ''' </summary>
    Private Sub TxtDate4_click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtDate4.Click
        Dim FrmLigneFact As New LigneFact
        Variables.LigneTransitFact.DateLigne = TxtDate4.Text
        Variables.LigneTransitFact.Reference = TxtRef4.Text
        Variables.LigneTransitFact.Description = TxtDes4.Text
        Try
            Variables.LigneTransitFact.PU = CDbl(TxtPU4.Text)
        Catch
            Variables.LigneTransitFact.PU = 0
        End Try
        Try
            Variables.LigneTransitFact.Q = CDbl(TxtQ4.Text)
        Catch
            Variables.LigneTransitFact.Q = 0
        End Try
        Try
            Variables.LigneTransitFact.T = CDbl(TxtT4.Text)
        Catch
            Variables.LigneTransitFact.T = 0
        End Try
        FrmLigneFact.ShowDialog()
        ' Price and total are written back without any range check. A negative total left by the
        ' editor is shown in the regional negative currency form.
        If Variables.LigneTransitFact.Q <> 0 Then
            TxtDate4.Text = Variables.LigneTransitFact.DateLigne
            TxtRef4.Text = Variables.LigneTransitFact.Reference
            TxtDes4.Text = Variables.LigneTransitFact.Description
            TxtPU4.Text = CStr(Variables.LigneTransitFact.PU)
            TxtQ4.Text = CStr(Variables.LigneTransitFact.Q)
            TxtT4.Text = CStr(Variables.LigneTransitFact.T)

            TxtPU4.Text = FormatCurrency(TxtPU4.Text, 2)
            TxtT4.Text = FormatCurrency(TxtT4.Text, 2)
        Else
            ' The emptied boxes make all three CDbl calls fail on the next click of this row, so
            ' it reopens with price, quantity and total at 0.
            TxtPU4.Text = ""
            TxtQ4.Text = ""
            TxtT4.Text = ""
            TxtDate4.Text = ""
            TxtRef4.Text = ""
            TxtDes4.Text = ""
        End If
    End Sub
    ''' <summary>
    ''' Runs the row 5 version of the cycle, using TxtDate5 through TxtT5.
    ''' </summary>
    Private Sub TxtDate5_click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtDate5.Click
        Dim FrmLigneFact As New LigneFact
        Variables.LigneTransitFact.DateLigne = TxtDate5.Text
        Variables.LigneTransitFact.Reference = TxtRef5.Text
        Variables.LigneTransitFact.Description = TxtDes5.Text
        Try
            Variables.LigneTransitFact.PU = CDbl(TxtPU5.Text)
        Catch
            Variables.LigneTransitFact.PU = 0
        End Try
        Try
            ' With TxtQ5 empty, CDbl throws and Q starts at 0. The row then stays empty after the
            ' editor closes unless the editor sets a nonzero quantity.
            Variables.LigneTransitFact.Q = CDbl(TxtQ5.Text)
        Catch
            Variables.LigneTransitFact.Q = 0
        End Try
        Try
            Variables.LigneTransitFact.T = CDbl(TxtT5.Text)
        Catch
            Variables.LigneTransitFact.T = 0
        End Try
        FrmLigneFact.ShowDialog()
        If Variables.LigneTransitFact.Q <> 0 Then
            TxtDate5.Text = Variables.LigneTransitFact.DateLigne
            TxtRef5.Text = Variables.LigneTransitFact.Reference
            TxtDes5.Text = Variables.LigneTransitFact.Description
            TxtPU5.Text = CStr(Variables.LigneTransitFact.PU)
            TxtQ5.Text = CStr(Variables.LigneTransitFact.Q)
            TxtT5.Text = CStr(Variables.LigneTransitFact.T)

            ' FormatCurrency reads the CStr text under the current culture. Converting to text and
            ' then formatting therefore uses the same culture at both steps.
            TxtPU5.Text = FormatCurrency(TxtPU5.Text, 2)
            TxtT5.Text = FormatCurrency(TxtT5.Text, 2)
        Else
            TxtPU5.Text = ""
            TxtQ5.Text = ""
            TxtT5.Text = ""
            TxtDate5.Text = ""
            TxtRef5.Text = ""
            TxtDes5.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Runs the row 6 version of the cycle, using TxtDate6 through TxtT6.
    ''' </summary>
    Private Sub TxtDate6_click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtDate6.Click
        Dim FrmLigneFact As New LigneFact
        Variables.LigneTransitFact.DateLigne = TxtDate6.Text
        Variables.LigneTransitFact.Reference = TxtRef6.Text
        Variables.LigneTransitFact.Description = TxtDes6.Text
        Try
            Variables.LigneTransitFact.PU = CDbl(TxtPU6.Text)
        Catch
            Variables.LigneTransitFact.PU = 0
        End Try
        Try
            Variables.LigneTransitFact.Q = CDbl(TxtQ6.Text)
        Catch
            Variables.LigneTransitFact.Q = 0
        End Try
        Try
            Variables.LigneTransitFact.T = CDbl(TxtT6.Text)
        Catch
            Variables.LigneTransitFact.T = 0
        End Try
        FrmLigneFact.ShowDialog()
        ' Only the quantity decides whether the line is kept. A line with price 0 and quantity 1
        ' stays, and both its price and total show a zero currency amount.
        If Variables.LigneTransitFact.Q <> 0 Then
            TxtDate6.Text = Variables.LigneTransitFact.DateLigne
            TxtRef6.Text = Variables.LigneTransitFact.Reference
            TxtDes6.Text = Variables.LigneTransitFact.Description
            TxtPU6.Text = CStr(Variables.LigneTransitFact.PU)
            TxtQ6.Text = CStr(Variables.LigneTransitFact.Q)
            ' TxtQ6 keeps plain CStr text, so 1.5 stays 1.5 with no currency symbol for the next
            ' CDbl to deal with.
            TxtT6.Text = CStr(Variables.LigneTransitFact.T)

            TxtPU6.Text = FormatCurrency(TxtPU6.Text, 2)
            TxtT6.Text = FormatCurrency(TxtT6.Text, 2)
        Else
            TxtPU6.Text = ""
            TxtQ6.Text = ""
            TxtT6.Text = ""
            TxtDate6.Text = ""
            TxtRef6.Text = ""
            TxtDes6.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Runs the row 7 version of the cycle, using TxtDate7 through TxtT7.
    ''' </summary>
    Private Sub TxtDate7_click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtDate7.Click
        Dim FrmLigneFact As New LigneFact
        Variables.LigneTransitFact.DateLigne = TxtDate7.Text
        Variables.LigneTransitFact.Reference = TxtRef7.Text
        Variables.LigneTransitFact.Description = TxtDes7.Text
        Try
            Variables.LigneTransitFact.PU = CDbl(TxtPU7.Text)
        Catch
            Variables.LigneTransitFact.PU = 0
        End Try
        Try
            Variables.LigneTransitFact.Q = CDbl(TxtQ7.Text)
        Catch
            Variables.LigneTransitFact.Q = 0
        End Try
        Try
            Variables.LigneTransitFact.T = CDbl(TxtT7.Text)
        Catch
            Variables.LigneTransitFact.T = 0
        End Try
        ' Nothing after this call checks how the editor was closed. Only the values left in the
        ' record decide whether row 7 is rewritten or cleared.
        FrmLigneFact.ShowDialog()
        If Variables.LigneTransitFact.Q <> 0 Then
            TxtDate7.Text = Variables.LigneTransitFact.DateLigne
            TxtRef7.Text = Variables.LigneTransitFact.Reference
            TxtDes7.Text = Variables.LigneTransitFact.Description
            TxtPU7.Text = CStr(Variables.LigneTransitFact.PU)
            TxtQ7.Text = CStr(Variables.LigneTransitFact.Q)
            TxtT7.Text = CStr(Variables.LigneTransitFact.T)

            TxtPU7.Text = FormatCurrency(TxtPU7.Text, 2)
            TxtT7.Text = FormatCurrency(TxtT7.Text, 2)
        Else
            ' Clearing empties the row on screen only. The record keeps its zero-quantity values
            ' until the next click on any row overwrites all six fields.
            TxtPU7.Text = ""
            TxtQ7.Text = ""
            TxtT7.Text = ""
            TxtDate7.Text = ""
            TxtRef7.Text = ""
            TxtDes7.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Runs the row 8 version of the cycle, using TxtDate8 through TxtT8.
    ''' </summary>
    Private Sub TxtDate8_click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtDate8.Click
        Dim FrmLigneFact As New LigneFact
        Variables.LigneTransitFact.DateLigne = TxtDate8.Text
        Variables.LigneTransitFact.Reference = TxtRef8.Text
        Variables.LigneTransitFact.Description = TxtDes8.Text
        Try
            Variables.LigneTransitFact.PU = CDbl(TxtPU8.Text)
        Catch
            Variables.LigneTransitFact.PU = 0
        End Try
        Try
            Variables.LigneTransitFact.Q = CDbl(TxtQ8.Text)
        Catch
            Variables.LigneTransitFact.Q = 0
        End Try
        ' The total is read separately from price and quantity. A total of 10 beside a price of 3
        ' and a quantity of 2 therefore opens the editor with T = 10, not 6.
        Try
            Variables.LigneTransitFact.T = CDbl(TxtT8.Text)
        Catch
            Variables.LigneTransitFact.T = 0
        End Try
        FrmLigneFact.ShowDialog()
        If Variables.LigneTransitFact.Q <> 0 Then
            TxtDate8.Text = Variables.LigneTransitFact.DateLigne
            TxtRef8.Text = Variables.LigneTransitFact.Reference
            TxtDes8.Text = Variables.LigneTransitFact.Description
            TxtPU8.Text = CStr(Variables.LigneTransitFact.PU)
            TxtQ8.Text = CStr(Variables.LigneTransitFact.Q)
            TxtT8.Text = CStr(Variables.LigneTransitFact.T)

            TxtPU8.Text = FormatCurrency(TxtPU8.Text, 2)
            ' Two decimals are passed explicitly, so a total of 12 shows as 12.00 in the regional
            ' currency form whatever the system's default digit count is.
            TxtT8.Text = FormatCurrency(TxtT8.Text, 2)
        Else
            TxtPU8.Text = ""
            TxtQ8.Text = ""
            TxtT8.Text = ""
            TxtDate8.Text = ""
            TxtRef8.Text = ""
            TxtDes8.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Runs the row 10 version of the cycle, using TxtDate10 through TxtT10. It appears before the
    ''' row 9 handler, which has no effect because each handler runs only on its own box's Click.
    ''' </summary>
    Private Sub TxtDate10_click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtDate10.Click
        Dim FrmLigneFact As New LigneFact
        Variables.LigneTransitFact.DateLigne = TxtDate10.Text
        Variables.LigneTransitFact.Reference = TxtRef10.Text
        Variables.LigneTransitFact.Description = TxtDes10.Text
        Try
            Variables.LigneTransitFact.PU = CDbl(TxtPU10.Text)
        Catch
            Variables.LigneTransitFact.PU = 0
        End Try
        Try
            Variables.LigneTransitFact.Q = CDbl(TxtQ10.Text)
        Catch
            Variables.LigneTransitFact.Q = 0
        End Try
        Try
            Variables.LigneTransitFact.T = CDbl(TxtT10.Text)
        Catch
            Variables.LigneTransitFact.T = 0
        End Try
        FrmLigneFact.ShowDialog()
        ' A quantity of -1 is nonzero, so the line is kept and the quantity box shows -1.
        If Variables.LigneTransitFact.Q <> 0 Then
            TxtDate10.Text = Variables.LigneTransitFact.DateLigne
            TxtRef10.Text = Variables.LigneTransitFact.Reference
            TxtDes10.Text = Variables.LigneTransitFact.Description
            TxtPU10.Text = CStr(Variables.LigneTransitFact.PU)
            TxtQ10.Text = CStr(Variables.LigneTransitFact.Q)
            TxtT10.Text = CStr(Variables.LigneTransitFact.T)

            TxtPU10.Text = FormatCurrency(TxtPU10.Text, 2)
            TxtT10.Text = FormatCurrency(TxtT10.Text, 2)
        Else
            ' Emptying all six boxes makes row 10 read back as price, quantity and total 0 on its
            ' next click, the same as a row that was never filled.
            TxtPU10.Text = ""
            TxtQ10.Text = ""
            TxtT10.Text = ""
            TxtDate10.Text = ""
            TxtRef10.Text = ""
            TxtDes10.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Runs the row 9 version of the cycle, using TxtDate9 through TxtT9.
    ''' </summary>
    Private Sub TxtDate9_click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtDate9.Click
        Dim FrmLigneFact As New LigneFact
        Variables.LigneTransitFact.DateLigne = TxtDate9.Text
        Variables.LigneTransitFact.Reference = TxtRef9.Text
        Variables.LigneTransitFact.Description = TxtDes9.Text
        Try
            Variables.LigneTransitFact.PU = CDbl(TxtPU9.Text)
        Catch
            Variables.LigneTransitFact.PU = 0
        End Try
        Try
            Variables.LigneTransitFact.Q = CDbl(TxtQ9.Text)
        Catch
            Variables.LigneTransitFact.Q = 0
        End Try
        Try
            Variables.LigneTransitFact.T = CDbl(TxtT9.Text)
        Catch
            Variables.LigneTransitFact.T = 0
        End Try
        ' The record is written back only after ShowDialog returns. Closing the editor without
        ' changes therefore rewrites row 9 from the values loaded above, which turns the price and
        ' total into two-decimal currency text.
        FrmLigneFact.ShowDialog()
        If Variables.LigneTransitFact.Q <> 0 Then
            TxtDate9.Text = Variables.LigneTransitFact.DateLigne
            TxtRef9.Text = Variables.LigneTransitFact.Reference
            TxtDes9.Text = Variables.LigneTransitFact.Description
            TxtPU9.Text = CStr(Variables.LigneTransitFact.PU)
            TxtQ9.Text = CStr(Variables.LigneTransitFact.Q)
            TxtT9.Text = CStr(Variables.LigneTransitFact.T)

            TxtPU9.Text = FormatCurrency(TxtPU9.Text, 2)
            TxtT9.Text = FormatCurrency(TxtT9.Text, 2)
        Else
            ' The zero-quantity case clears row 9 completely rather than keeping the old date,
            ' reference or description beside empty amounts.
            TxtPU9.Text = ""
            TxtQ9.Text = ""
            TxtT9.Text = ""
            TxtDate9.Text = ""
            TxtRef9.Text = ""
            TxtDes9.Text = ""
        End If
    End Sub

End Class
