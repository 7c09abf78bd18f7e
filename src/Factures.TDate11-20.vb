Option Strict Off
Option Explicit On

Partial Public Class Factures
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Copies the six fields ending in 11 into LigneTransit, opens a ModifFact dialog, then either
    ''' writes the edited values back into those same fields or blanks them all. Each handler down
    ''' to TDate20_click repeats these steps with only the field suffix changed, so any change to
    ''' one must be made in all ten to keep the rows alike.
    ''' </summary>
    Private Sub TDate11_click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TDate11.Click
        ' A new dialog is created on every click. The handler exchanges data with it only through
        ' LigneTransit, never through members of K.
        Dim K As New ModifFact
        ' The line is copied into the shared LigneTransit before the dialog opens, and read back
        ' from it after the dialog closes. Filling it first is what lets the dialog start from the
        ' line's current values.
        LigneTransit.DateLigne = TDate11.Text
        LigneTransit.Reference = TRef11.Text
        LigneTransit.Description = Tdes11.Text
        ' With Option Strict Off, the text is converted implicitly when assigned. An empty or
        ' non-numeric field throws, and the catch falls back to 0 rather than stopping the
        ' handler.
        Try
            ' After an earlier edit this field holds the FormatCurrency text written further down.
            ' On a later click the conversion therefore receives currency-formatted text rather
            ' than a bare number, and if that text does not convert, PU starts the dialog at 0.
            LigneTransit.PU = TPu11.Text
        Catch
            LigneTransit.PU = 0
        End Try
        ' An empty quantity field becomes 0 here. Unless the dialog sets a nonzero quantity, the
        ' test after ShowDialog then clears the line.
        Try
            LigneTransit.Q = TQ11.Text
        Catch
            LigneTransit.Q = 0
        End Try
        Try
            ' The total is read as displayed, independently of PU and Q. A failed read sends 0 to
            ' the dialog even when PU and Q are both valid.
            LigneTransit.T = TT11.Text
        Catch
            LigneTransit.T = 0
        End Try
        ' ShowDialog is modal, so the lines below run only after the dialog has closed. Its
        ' DialogResult is not checked. Whether the line is kept depends only on LigneTransit.Q.
        K.ShowDialog()
        ' A quantity of zero, whether returned by the dialog or left from a failed conversion,
        ' means the line is removed rather than updated.
        If LigneTransit.Q <> 0 Then
            ' Date, reference and description come back in whatever form LigneTransit holds them.
            ' Only PU and T are reformatted below.
            TDate11.Text = LigneTransit.DateLigne
            TRef11.Text = LigneTransit.Reference
            Tdes11.Text = LigneTransit.Description
            ' The raw value is written first and then reformatted from the text. FormatCurrency
            ' therefore parses what this line just produced.
            TPu11.Text = LigneTransit.PU
            ' The test above is "<> 0", not "> 0", so a negative quantity such as -2 keeps the
            ' line, and the field shows it unformatted as -2.
            TQ11.Text = LigneTransit.Q
            ' The total is shown exactly as LigneTransit.T holds it. It is not recomputed from PU
            ' and Q in this handler.
            TT11.Text = LigneTransit.T
            ' FormatCurrency uses two decimals and the regional settings for the symbol, grouping
            ' and negatives. For example, 12.5 shows as 12.50 with the culture's currency symbol.
            ' The quantity is left unformatted.
            TPu11.Text = FormatCurrency(TPu11.Text, 2, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)
            ' Only Q decides whether the line survives. A T of 0 left by a failed read, and not
            ' changed by the dialog, is still shown as a zero currency amount rather than cleared.
            TT11.Text = FormatCurrency(TT11.Text, 2, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)
        Else
            ' All six fields are cleared, including the date that was clicked, so the line shows
            ' as empty.
            TPu11.Text = ""
            TQ11.Text = ""
            TT11.Text = ""
            ' After this clearing, the next click on the row sends empty strings for date,
            ' reference and description. Each of PU, Q and T then goes through its catch and
            ' starts at 0.
            TDate11.Text = ""
            TRef11.Text = ""
            Tdes11.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Same round trip as TDate11_click, applied to the fields ending in 12. The comments there on
    ''' conversion, the quantity test and formatting hold here unchanged.
    ''' </summary>
    Private Sub TDate12_click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TDate12.Click
        Dim K As New ModifFact
        LigneTransit.DateLigne = TDate12.Text
        LigneTransit.Reference = TRef12.Text
        LigneTransit.Description = Tdes12.Text
        Try
            ' PU, Q and T each sit in their own Try. A bad entry in one field zeroes only that
            ' value, and the other two still carry their converted values into the dialog.
            LigneTransit.PU = TPu12.Text
        Catch
            LigneTransit.PU = 0
        End Try
        Try
            LigneTransit.Q = TQ12.Text
        Catch
            LigneTransit.Q = 0
        End Try
        Try
            LigneTransit.T = TT12.Text
        Catch
            LigneTransit.T = 0
        End Try
        ' All six LigneTransit values used here are overwritten before ShowDialog. Values left by
        ' a dialog opened from another row therefore do not carry into this one.
        K.ShowDialog()
        If LigneTransit.Q <> 0 Then
            TDate12.Text = LigneTransit.DateLigne
            TRef12.Text = LigneTransit.Reference
            Tdes12.Text = LigneTransit.Description
            TPu12.Text = LigneTransit.PU
            TQ12.Text = LigneTransit.Q
            TT12.Text = LigneTransit.T
            TPu12.Text = FormatCurrency(TPu12.Text, 2, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)
            TT12.Text = FormatCurrency(TT12.Text, 2, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)
        Else
            TPu12.Text = ""
            TQ12.Text = ""
            TT12.Text = ""
            TDate12.Text = ""
            TRef12.Text = ""
            Tdes12.Text = ""
        End If
    End Sub
    ''' <summary>
    ''' Same round trip for the fields ending in 13.
    ''' </summary>
    Private Sub TDate13_click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TDate13.Click
        Dim K As New ModifFact
        LigneTransit.DateLigne = TDate13.Text
        LigneTransit.Reference = TRef13.Text
        LigneTransit.Description = Tdes13.Text
        Try
            LigneTransit.PU = TPu13.Text
        Catch
            LigneTransit.PU = 0
        End Try
        Try
            LigneTransit.Q = TQ13.Text
        Catch
            LigneTransit.Q = 0
        End Try
        Try
            LigneTransit.T = TT13.Text
        Catch
            LigneTransit.T = 0
        End Try
        K.ShowDialog()
        ' For example, if TQ13 held "2" and the dialog leaves Q at 2, this branch rewrites all six
        ' fields even when nothing was edited. PU and T are formatted again from their current
        ' values.
        If LigneTransit.Q <> 0 Then
            TDate13.Text = LigneTransit.DateLigne
            TRef13.Text = LigneTransit.Reference
            Tdes13.Text = LigneTransit.Description
            TPu13.Text = LigneTransit.PU
            TQ13.Text = LigneTransit.Q
            TT13.Text = LigneTransit.T
            TPu13.Text = FormatCurrency(TPu13.Text, 2, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)
            TT13.Text = FormatCurrency(TT13.Text, 2, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)
        Else
            TPu13.Text = ""
            TQ13.Text = ""
            TT13.Text = ""
            TDate13.Text = ""
            TRef13.Text = ""
            Tdes13.Text = ""
        End If
    End Sub
    ''' <summary>
    ''' Same round trip for the fields ending in 14.
    ''' </summary>
    Private Sub TDate14_click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TDate14.Click
        Dim K As New ModifFact
        LigneTransit.DateLigne = TDate14.Text
        LigneTransit.Reference = TRef14.Text
        LigneTransit.Description = Tdes14.Text
        Try
            LigneTransit.PU = TPu14.Text
        Catch
            LigneTransit.PU = 0
        End Try
        Try
            LigneTransit.Q = TQ14.Text
        Catch
            LigneTransit.Q = 0
        End Try
        Try
            LigneTransit.T = TT14.Text
        Catch
            LigneTransit.T = 0
        End Try
        K.ShowDialog()
        ' Clearing a row depends on the quantity alone. A row whose PU or T could not be read is
        ' still kept, as long as Q comes back nonzero.
        If LigneTransit.Q <> 0 Then
            TDate14.Text = LigneTransit.DateLigne
            TRef14.Text = LigneTransit.Reference
            Tdes14.Text = LigneTransit.Description
            TPu14.Text = LigneTransit.PU
            TQ14.Text = LigneTransit.Q
            TT14.Text = LigneTransit.T
            ' The raw number written to TPu14 just above is parsed back here and replaced, so PU
            ' is displayed with two decimals and the culture's currency symbol.
            TPu14.Text = FormatCurrency(TPu14.Text, 2, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)
            TT14.Text = FormatCurrency(TT14.Text, 2, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)
        Else
            TPu14.Text = ""
            TQ14.Text = ""
            TT14.Text = ""
            TDate14.Text = ""
            TRef14.Text = ""
            Tdes14.Text = ""
        End If
    End Sub
    ''' <summary>
    ''' Same round trip for the fields ending in 15.
    ''' </summary>
    Private Sub TDate15_click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TDate15.Click
        Dim K As New ModifFact
        LigneTransit.DateLigne = TDate15.Text
        LigneTransit.Reference = TRef15.Text
        LigneTransit.Description = Tdes15.Text
        Try
            LigneTransit.PU = TPu15.Text
        Catch
            LigneTransit.PU = 0
        End Try
        Try
            LigneTransit.Q = TQ15.Text
        Catch
            LigneTransit.Q = 0
        End Try
        Try
            LigneTransit.T = TT15.Text
        Catch
            LigneTransit.T = 0
        End Try
        K.ShowDialog()
        ' Q is read only after the modal dialog has returned, so this test sees the value the
        ' dialog left in LigneTransit, not the one copied in from TQ15.
        If LigneTransit.Q <> 0 Then
            TDate15.Text = LigneTransit.DateLigne
            TRef15.Text = LigneTransit.Reference
            Tdes15.Text = LigneTransit.Description
            TPu15.Text = LigneTransit.PU
            TQ15.Text = LigneTransit.Q
            TT15.Text = LigneTransit.T
            TPu15.Text = FormatCurrency(TPu15.Text, 2, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)
            TT15.Text = FormatCurrency(TT15.Text, 2, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)
        Else
            TPu15.Text = ""
            TQ15.Text = ""
            TT15.Text = ""
            TDate15.Text = ""
            TRef15.Text = ""
            Tdes15.Text = ""
        End If
    End Sub
    ''' <summary>
    ''' Same round trip for the fields ending in 16.
    ''' </summary>
    Private Sub TDate16_click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TDate16.Click
        Dim K As New ModifFact
        LigneTransit.DateLigne = TDate16.Text
        LigneTransit.Reference = TRef16.Text
        LigneTransit.Description = Tdes16.Text
        Try
            LigneTransit.PU = TPu16.Text
        Catch
            LigneTransit.PU = 0
        End Try
        Try
            LigneTransit.Q = TQ16.Text
        Catch
            LigneTransit.Q = 0
        End Try
        Try
            LigneTransit.T = TT16.Text
        Catch
            LigneTransit.T = 0
        End Try
        K.ShowDialog()
        ' For example, a Q field that was empty before the click becomes 0 through its catch.
        ' Unless the dialog sets it to something else, the Else branch below then blanks the whole
        ' row.
        If LigneTransit.Q <> 0 Then
            TDate16.Text = LigneTransit.DateLigne
            TRef16.Text = LigneTransit.Reference
            Tdes16.Text = LigneTransit.Description
            TPu16.Text = LigneTransit.PU
            TQ16.Text = LigneTransit.Q
            TT16.Text = LigneTransit.T
            TPu16.Text = FormatCurrency(TPu16.Text, 2, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)
            TT16.Text = FormatCurrency(TT16.Text, 2, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)
        Else
            TPu16.Text = ""
            TQ16.Text = ""
            TT16.Text = ""
            TDate16.Text = ""
            TRef16.Text = ""
            Tdes16.Text = ""
        End If
    End Sub
    ''' <summary>
    ''' Same round trip for the fields ending in 17.
    ''' </summary>
    Private Sub TDate17_click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TDate17.Click
        Dim K As New ModifFact
        LigneTransit.DateLigne = TDate17.Text
        LigneTransit.Reference = TRef17.Text
        LigneTransit.Description = Tdes17.Text
        Try
            LigneTransit.PU = TPu17.Text
        Catch
            LigneTransit.PU = 0
        End Try
        Try
            LigneTransit.Q = TQ17.Text
        Catch
            LigneTransit.Q = 0
        End Try
        Try
            LigneTransit.T = TT17.Text
        Catch
            LigneTransit.T = 0
        End Try
        K.ShowDialog()
        If LigneTransit.Q <> 0 Then
            TDate17.Text = LigneTransit.DateLigne
            TRef17.Text = LigneTransit.Reference
            Tdes17.Text = LigneTransit.Description
            TPu17.Text = LigneTransit.PU
            TQ17.Text = LigneTransit.Q
            ' T goes back to the total field exactly as held. Any product of PU and Q shown here
            ' comes from the dialog, not from this handler.
            TT17.Text = LigneTransit.T
            TPu17.Text = FormatCurrency(TPu17.Text, 2, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)
            TT17.Text = FormatCurrency(TT17.Text, 2, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)
        Else
            TPu17.Text = ""
            TQ17.Text = ""
            TT17.Text = ""
            TDate17.Text = ""
            TRef17.Text = ""
            Tdes17.Text = ""
        End If
    End Sub
    ''' <summary>
    ''' Same round trip for the fields ending in 18.
    ''' </summary>
    Private Sub TDate18_click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TDate18.Click
        Dim K As New ModifFact
        LigneTransit.DateLigne = TDate18.Text
        LigneTransit.Reference = TRef18.Text
        LigneTransit.Description = Tdes18.Text
        Try
            LigneTransit.PU = TPu18.Text
        Catch
            LigneTransit.PU = 0
        End Try
        Try
            LigneTransit.Q = TQ18.Text
        Catch
            LigneTransit.Q = 0
        End Try
        Try
            LigneTransit.T = TT18.Text
        Catch
            LigneTransit.T = 0
        End Try
        ' Nothing after ShowDialog inspects its return value. Closing the dialog by any means
        ' leads to the same Q test.
        K.ShowDialog()
        If LigneTransit.Q <> 0 Then
            TDate18.Text = LigneTransit.DateLigne
            TRef18.Text = LigneTransit.Reference
            Tdes18.Text = LigneTransit.Description
            TPu18.Text = LigneTransit.PU
            TQ18.Text = LigneTransit.Q
            TT18.Text = LigneTransit.T
            TPu18.Text = FormatCurrency(TPu18.Text, 2, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)
            TT18.Text = FormatCurrency(TT18.Text, 2, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)
        Else
            TPu18.Text = ""
            TQ18.Text = ""
            TT18.Text = ""
            TDate18.Text = ""
            TRef18.Text = ""
            Tdes18.Text = ""
        End If
    End Sub
    ''' <summary>
    ''' Same round trip for the fields ending in 19.
    ''' </summary>
    Private Sub TDate19_click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TDate19.Click
        Dim K As New ModifFact
        LigneTransit.DateLigne = TDate19.Text
        LigneTransit.Reference = TRef19.Text
        LigneTransit.Description = Tdes19.Text
        Try
            LigneTransit.PU = TPu19.Text
        Catch
            LigneTransit.PU = 0
        End Try
        Try
            LigneTransit.Q = TQ19.Text
        Catch
            LigneTransit.Q = 0
        End Try
        Try
            LigneTransit.T = TT19.Text
        Catch
            LigneTransit.T = 0
        End Try
        K.ShowDialog()
        If LigneTransit.Q <> 0 Then
            TDate19.Text = LigneTransit.DateLigne
            TRef19.Text = LigneTransit.Reference
            Tdes19.Text = LigneTransit.Description
            TPu19.Text = LigneTransit.PU
            TQ19.Text = LigneTransit.Q
            TT19.Text = LigneTransit.T
            TPu19.Text = FormatCurrency(TPu19.Text, 2, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)
            ' The quantity field stays as written from LigneTransit.Q. Of the three numeric
            ' fields, only PU and T get currency formatting.
            TT19.Text = FormatCurrency(TT19.Text, 2, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)
        Else
            TPu19.Text = ""
            TQ19.Text = ""
            TT19.Text = ""
            TDate19.Text = ""
            TRef19.Text = ""
            Tdes19.Text = ""
        End If
    End Sub
    ''' <summary>
    ''' Same round trip for the fields ending in 20, the last row handled in this partial class
    ''' file.
    ''' </summary>
    Private Sub TDate20_click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TDate20.Click
        Dim K As New ModifFact
        LigneTransit.DateLigne = TDate20.Text
        LigneTransit.Reference = TRef20.Text
        LigneTransit.Description = Tdes20.Text
        Try
            LigneTransit.PU = TPu20.Text
        Catch
            LigneTransit.PU = 0
        End Try
        Try
            LigneTransit.Q = TQ20.Text
        Catch
            LigneTransit.Q = 0
        End Try
        Try
            LigneTransit.T = TT20.Text
        Catch
            LigneTransit.T = 0
        End Try
        ' LigneTransit was filled from row 20 just above, so the dialog starts from this row's
        ' values regardless of which row was clicked before.
        K.ShowDialog()
        If LigneTransit.Q <> 0 Then
            TDate20.Text = LigneTransit.DateLigne
            TRef20.Text = LigneTransit.Reference
            Tdes20.Text = LigneTransit.Description
            TPu20.Text = LigneTransit.PU
            TQ20.Text = LigneTransit.Q
            TT20.Text = LigneTransit.T
            TPu20.Text = FormatCurrency(TPu20.Text, 2, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)
            TT20.Text = FormatCurrency(TT20.Text, 2, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)
        Else
            TPu20.Text = ""
            TQ20.Text = ""
            TT20.Text = ""
            TDate20.Text = ""
            TRef20.Text = ""
            ' Clearing TDate20 as well makes the row look unused. The Handles clause stays bound,
            ' though, so clicking the empty date field again still opens the dialog, starting from
            ' empty text and zero values.
            Tdes20.Text = ""
        End If
    End Sub
End Class
