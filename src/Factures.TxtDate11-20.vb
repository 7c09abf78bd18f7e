Partial Public Class Factures
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Clicking the row-11 date box, rather than typing into it, opens the line editor. The Handles
    ''' clause binds this method to the Click event of TxtDate11, so renaming that box means
    ''' updating this clause as well.
    ''' </summary>
    Private Sub TxtDate11_click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtDate11.Click

        ' A new editor form is created on every click, so the form itself carries nothing over
        ' from earlier clicks. Row values travel only through LigneTransitFact. The local variable
        ' has the same name as its type.
        Dim LigneFact As New LigneFact()

        ' LigneTransitFact must be filled before ShowDialog, because the boxes are refilled from
        ' it once the editor closes.
        LigneTransitFact.DateLigne = TxtDate11.Text
        ' Reference and Description are copied as plain text with no conversion, so unlike the
        ' numeric fields they cannot throw and need no fallback.
        LigneTransitFact.Reference = TxtRef11.Text
        LigneTransitFact.Description = TxtDes11.Text
        ' CDbl throws on text it cannot convert, such as the empty boxes of an unused line. Each
        ' numeric field therefore falls back to 0 on its own instead of aborting the click.
        Try
            ' On a later click this box holds the currency text written further down. The value
            ' read back therefore depends on CDbl accepting that format in the current culture,
            ' and when it does not, PU becomes 0.
            LigneTransitFact.PU = CDbl(TxtPU11.Text)
        Catch
            LigneTransitFact.PU = 0
        End Try
        Try
            LigneTransitFact.Q = CDbl(TxtQ11.Text)
        Catch
            LigneTransitFact.Q = 0
        End Try
        Try
            ' T is read from its own box, not computed from PU and Q, so whatever total the box
            ' shows is passed on as it stands.
            LigneTransitFact.T = CDbl(TxtT11.Text)
        Catch
            LigneTransitFact.T = 0
        End Try

        ' ShowDialog is modal, so nothing below runs until the editor is closed. Its DialogResult
        ' is ignored, and the outcome rests only on Q as it stands afterwards.
        LigneFact.ShowDialog()

        ' Quantity alone decides the line's fate. Any non-zero Q, negative included, keeps the
        ' line. Q = 0 clears all six boxes, even when a price, reference or description was
        ' entered.
        If LigneTransitFact.Q <> 0 Then
            ' The date, reference and description go back unformatted, in whatever form
            ' LigneTransitFact holds them once the editor has closed.
            TxtDate11.Text = LigneTransitFact.DateLigne
            TxtRef11.Text = LigneTransitFact.Reference
            TxtDes11.Text = LigneTransitFact.Description
            TxtPU11.Text = CStr(LigneTransitFact.PU)
            ' Q is written with CStr only. A quantity of 2.5 shows as "2.5" in a culture that uses
            ' a decimal point, which CDbl reads back unchanged on the next click.
            TxtQ11.Text = CStr(LigneTransitFact.Q)
            ' T is copied back as it stands. It is not recomputed here from PU and Q.
            TxtT11.Text = CStr(LigneTransitFact.T)
            ' The value goes through CStr and then FormatCurrency with two decimals. For example,
            ' a PU of 12.5 becomes "12.5" and is then shown in the current culture's currency
            ' format, such as "$12.50". Q is left as a plain number.
            TxtPU11.Text = FormatCurrency(TxtPU11.Text, 2)
            ' A kept line can still show a zero total. For example, a T of 0 with a Q of 3
            ' displays as "$0.00" in a dollar culture, because only Q decides whether the line
            ' stays.
            TxtT11.Text = FormatCurrency(TxtT11.Text, 2)
        Else
            ' Once cleared, every box is empty, so the next click on this date reads PU, Q and T
            ' as 0 through the Catch branches.
            TxtPU11.Text = ""
            TxtQ11.Text = ""
            TxtT11.Text = ""
            TxtDate11.Text = ""
            TxtRef11.Text = ""
            TxtDes11.Text = ""
        End If

    End Sub

    ''' <summary>
    ''' Row 12's handler repeats the row 11 flow exactly, using the TxtDate12 to TxtDes12 boxes. A
    ''' change to the row logic has to be made in each of these ten handlers, or the rows start to
    ''' behave differently.
    ''' </summary>
    Private Sub TxtDate12_click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtDate12.Click
        Dim LigneFact As New LigneFact()

        ' Every handler copies its row into the same LigneTransitFact, so it only ever holds the
        ' row clicked most recently.
        LigneTransitFact.DateLigne = TxtDate12.Text
        LigneTransitFact.Reference = TxtRef12.Text
        LigneTransitFact.Description = TxtDes12.Text
        Try
            LigneTransitFact.PU = CDbl(TxtPU12.Text)
        Catch
            LigneTransitFact.PU = 0
        End Try
        Try
            LigneTransitFact.Q = CDbl(TxtQ12.Text)
        Catch
            LigneTransitFact.Q = 0
        End Try
        Try
            LigneTransitFact.T = CDbl(TxtT12.Text)
        Catch
            LigneTransitFact.T = 0
        End Try

        LigneFact.ShowDialog()

        ' Worked cases: a quantity box reading "-2" gives Q = -2 and the row is kept. A box
        ' reading "abc" makes CDbl throw, so Q starts at 0, and the row is cleared unless Q is
        ' non-zero once the editor has closed.
        If LigneTransitFact.Q <> 0 Then

            TxtDate12.Text = LigneTransitFact.DateLigne
            TxtRef12.Text = LigneTransitFact.Reference
            TxtDes12.Text = LigneTransitFact.Description
            TxtPU12.Text = CStr(LigneTransitFact.PU)
            TxtQ12.Text = CStr(LigneTransitFact.Q)
            TxtT12.Text = CStr(LigneTransitFact.T)
            TxtPU12.Text = FormatCurrency(TxtPU12.Text, 2)
            TxtT12.Text = FormatCurrency(TxtT12.Text, 2)
        Else
            TxtPU12.Text = ""
            TxtQ12.Text = ""
            TxtT12.Text = ""
            TxtDate12.Text = ""
            TxtRef12.Text = ""
            TxtDes12.Text = ""
        End If

    End Sub

    ''' <summary>
    ''' Row 13 handler, with the same flow as the others, bound to the Click event of TxtDate13.
    ''' </summary>
    Private Sub TxtDate13_click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtDate13.Click

        Dim LigneFact As New LigneFact()

        LigneTransitFact.DateLigne = TxtDate13.Text
        LigneTransitFact.Reference = TxtRef13.Text
        LigneTransitFact.Description = TxtDes13.Text
        Try
            LigneTransitFact.PU = CDbl(TxtPU13.Text)
        Catch
            LigneTransitFact.PU = 0
        End Try
        Try
            LigneTransitFact.Q = CDbl(TxtQ13.Text)
        Catch
            LigneTransitFact.Q = 0
        End Try
        Try
            LigneTransitFact.T = CDbl(TxtT13.Text)
        Catch
            LigneTransitFact.T = 0
        End Try

        ' The dialog is modal, so only one row can be open in the editor at a time. This is what
        ' lets all the handlers share one LigneTransitFact without one row's values replacing
        ' another's in the middle of an edit.
        LigneFact.ShowDialog()

        If LigneTransitFact.Q <> 0 Then

            TxtDate13.Text = LigneTransitFact.DateLigne
            TxtRef13.Text = LigneTransitFact.Reference
            TxtDes13.Text = LigneTransitFact.Description
            TxtPU13.Text = CStr(LigneTransitFact.PU)
            TxtQ13.Text = CStr(LigneTransitFact.Q)
            TxtT13.Text = CStr(LigneTransitFact.T)
            TxtPU13.Text = FormatCurrency(TxtPU13.Text, 2)
            TxtT13.Text = FormatCurrency(TxtT13.Text, 2)
        Else
            TxtPU13.Text = ""
            TxtQ13.Text = ""
            TxtT13.Text = ""
            TxtDate13.Text = ""
            TxtRef13.Text = ""
            TxtDes13.Text = ""
        End If


    End Sub

    ''' <summary>
    ''' Row 14 handler, using the TxtDate14 to TxtDes14 boxes.
    ''' </summary>
    Private Sub TxtDate14_click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtDate14.Click

        Dim LigneFact As New LigneFact()

        LigneTransitFact.DateLigne = TxtDate14.Text
        LigneTransitFact.Reference = TxtRef14.Text
        LigneTransitFact.Description = TxtDes14.Text
        Try
            ' An empty price box, as on a row never filled, makes CDbl throw, so PU is 0 when the
            ' editor opens.
            LigneTransitFact.PU = CDbl(TxtPU14.Text)
        Catch
            LigneTransitFact.PU = 0
        End Try
        Try
            LigneTransitFact.Q = CDbl(TxtQ14.Text)
        Catch
            LigneTransitFact.Q = 0
        End Try
        Try
            LigneTransitFact.T = CDbl(TxtT14.Text)
        Catch
            LigneTransitFact.T = 0
        End Try

        LigneFact.ShowDialog()

        If LigneTransitFact.Q <> 0 Then

            TxtDate14.Text = LigneTransitFact.DateLigne
            TxtRef14.Text = LigneTransitFact.Reference
            TxtDes14.Text = LigneTransitFact.Description
            TxtPU14.Text = CStr(LigneTransitFact.PU)
            TxtQ14.Text = CStr(LigneTransitFact.Q)
            TxtT14.Text = CStr(LigneTransitFact.T)
            TxtPU14.Text = FormatCurrency(TxtPU14.Text, 2)
            ' Both money boxes get their text from CStr of a Double before formatting. A PU of
            ' 1234.5 passes through as "1234.5" and shows with the culture's group separator and
            ' two decimals, such as "$1,234.50".
            TxtT14.Text = FormatCurrency(TxtT14.Text, 2)
        Else
            TxtPU14.Text = ""
            TxtQ14.Text = ""
            TxtT14.Text = ""
            TxtDate14.Text = ""
            TxtRef14.Text = ""
            TxtDes14.Text = ""
        End If

    End Sub

    ''' <summary>
    ''' Row 15 handler, using the TxtDate15 to TxtDes15 boxes.
    ''' </summary>
    Private Sub TxtDate15_click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtDate15.Click

        Dim LigneFact As New LigneFact()

        LigneTransitFact.DateLigne = TxtDate15.Text
        LigneTransitFact.Reference = TxtRef15.Text
        LigneTransitFact.Description = TxtDes15.Text
        Try
            LigneTransitFact.PU = CDbl(TxtPU15.Text)
        Catch
            LigneTransitFact.PU = 0
        End Try
        Try
            LigneTransitFact.Q = CDbl(TxtQ15.Text)
        Catch
            LigneTransitFact.Q = 0
        End Try
        Try
            LigneTransitFact.T = CDbl(TxtT15.Text)
        Catch
            LigneTransitFact.T = 0
        End Try

        LigneFact.ShowDialog()

        ' Only Q is tested here. A row with a non-zero price or total but a Q of 0 is cleared, and
        ' that price and total are lost.
        If LigneTransitFact.Q <> 0 Then

            TxtDate15.Text = LigneTransitFact.DateLigne
            TxtRef15.Text = LigneTransitFact.Reference
            TxtDes15.Text = LigneTransitFact.Description
            TxtPU15.Text = CStr(LigneTransitFact.PU)
            TxtQ15.Text = CStr(LigneTransitFact.Q)
            TxtT15.Text = CStr(LigneTransitFact.T)
            TxtPU15.Text = FormatCurrency(TxtPU15.Text, 2)
            TxtT15.Text = FormatCurrency(TxtT15.Text, 2)
        Else
            TxtPU15.Text = ""
            TxtQ15.Text = ""
            TxtT15.Text = ""
            TxtDate15.Text = ""
            TxtRef15.Text = ""
            TxtDes15.Text = ""
        End If

    End Sub

    ''' <summary>
    ''' Row 16 handler, using the TxtDate16 to TxtDes16 boxes.
    ''' </summary>
    Private Sub TxtDate16_click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtDate16.Click

        Dim LigneFact As New LigneFact()

        LigneTransitFact.DateLigne = TxtDate16.Text
        LigneTransitFact.Reference = TxtRef16.Text
        LigneTransitFact.Description = TxtDes16.Text
        Try
            LigneTransitFact.PU = CDbl(TxtPU16.Text)
        Catch
            LigneTransitFact.PU = 0
        End Try
        Try
            LigneTransitFact.Q = CDbl(TxtQ16.Text)
        Catch
            LigneTransitFact.Q = 0
        End Try
        Try
            LigneTransitFact.T = CDbl(TxtT16.Text)
        Catch
            LigneTransitFact.T = 0
        End Try

        LigneFact.ShowDialog()

        ' The test is an exact comparison on a Double, so a small quantity such as 0.001 counts as
        ' non-zero and keeps the row.
        If LigneTransitFact.Q <> 0 Then

            TxtDate16.Text = LigneTransitFact.DateLigne
            TxtRef16.Text = LigneTransitFact.Reference
            TxtDes16.Text = LigneTransitFact.Description
            TxtPU16.Text = CStr(LigneTransitFact.PU)
            TxtQ16.Text = CStr(LigneTransitFact.Q)
            TxtT16.Text = CStr(LigneTransitFact.T)
            TxtPU16.Text = FormatCurrency(TxtPU16.Text, 2)
            TxtT16.Text = FormatCurrency(TxtT16.Text, 2)
        Else
            TxtPU16.Text = ""
            TxtQ16.Text = ""
            TxtT16.Text = ""
            TxtDate16.Text = ""
            TxtRef16.Text = ""
            TxtDes16.Text = ""
        End If

    End Sub

    ''' <summary>
    ''' Row 17 handler, using the TxtDate17 to TxtDes17 boxes.
    ''' </summary>
    Private Sub TxtDate17_click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtDate17.Click

        Dim LigneFact As New LigneFact()

        LigneTransitFact.DateLigne = TxtDate17.Text
        LigneTransitFact.Reference = TxtRef17.Text
        LigneTransitFact.Description = TxtDes17.Text
        Try
            LigneTransitFact.PU = CDbl(TxtPU17.Text)
        Catch
            LigneTransitFact.PU = 0
        End Try
        Try
            LigneTransitFact.Q = CDbl(TxtQ17.Text)
        Catch
            LigneTransitFact.Q = 0
        End Try
        Try
            LigneTransitFact.T = CDbl(TxtT17.Text)
        Catch
            LigneTransitFact.T = 0
        End Try

        ' As in every row, the editor's return value is discarded. However the dialog is closed,
        ' the same check on Q follows.
        LigneFact.ShowDialog()

        If LigneTransitFact.Q <> 0 Then

            TxtDate17.Text = LigneTransitFact.DateLigne
            TxtRef17.Text = LigneTransitFact.Reference
            TxtDes17.Text = LigneTransitFact.Description
            TxtPU17.Text = CStr(LigneTransitFact.PU)
            TxtQ17.Text = CStr(LigneTransitFact.Q)
            TxtT17.Text = CStr(LigneTransitFact.T)
            TxtPU17.Text = FormatCurrency(TxtPU17.Text, 2)
            TxtT17.Text = FormatCurrency(TxtT17.Text, 2)
        Else
            TxtPU17.Text = ""
            TxtQ17.Text = ""
            TxtT17.Text = ""
            TxtDate17.Text = ""
            TxtRef17.Text = ""
            TxtDes17.Text = ""
        End If

    End Sub

    ''' <summary>
    ''' Row 18 handler, using the TxtDate18 to TxtDes18 boxes.
    ''' </summary>
    Private Sub TxtDate18_click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtDate18.Click

        Dim LigneFact As New LigneFact()

        LigneTransitFact.DateLigne = TxtDate18.Text
        LigneTransitFact.Reference = TxtRef18.Text
        LigneTransitFact.Description = TxtDes18.Text
        Try
            LigneTransitFact.PU = CDbl(TxtPU18.Text)
        Catch
            LigneTransitFact.PU = 0
        End Try
        Try
            LigneTransitFact.Q = CDbl(TxtQ18.Text)
        Catch
            LigneTransitFact.Q = 0
        End Try
        Try
            LigneTransitFact.T = CDbl(TxtT18.Text)
        Catch
            LigneTransitFact.T = 0
        End Try

        LigneFact.ShowDialog()

        If LigneTransitFact.Q <> 0 Then

            TxtDate18.Text = LigneTransitFact.DateLigne
            TxtRef18.Text = LigneTransitFact.Reference
            TxtDes18.Text = LigneTransitFact.Description
            TxtPU18.Text = CStr(LigneTransitFact.PU)
            TxtQ18.Text = CStr(LigneTransitFact.Q)
            TxtT18.Text = CStr(LigneTransitFact.T)
            TxtPU18.Text = FormatCurrency(TxtPU18.Text, 2)
            TxtT18.Text = FormatCurrency(TxtT18.Text, 2)
        Else
            ' The date, reference and description are cleared along with the numbers. The next
            ' click on this row therefore passes empty text for all three to LigneTransitFact.
            TxtPU18.Text = ""
            TxtQ18.Text = ""
            TxtT18.Text = ""
            TxtDate18.Text = ""
            TxtRef18.Text = ""
            TxtDes18.Text = ""
        End If

    End Sub

    ''' <summary>
    ''' Row 19 handler, using the TxtDate19 to TxtDes19 boxes.
    ''' </summary>
    Private Sub TxtDate19_click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtDate19.Click

        Dim LigneFact As New LigneFact()

        LigneTransitFact.DateLigne = TxtDate19.Text
        LigneTransitFact.Reference = TxtRef19.Text
        LigneTransitFact.Description = TxtDes19.Text
        Try
            LigneTransitFact.PU = CDbl(TxtPU19.Text)
        Catch
            LigneTransitFact.PU = 0
        End Try
        Try
            LigneTransitFact.Q = CDbl(TxtQ19.Text)
        Catch
            LigneTransitFact.Q = 0
        End Try
        Try
            LigneTransitFact.T = CDbl(TxtT19.Text)
        Catch
            LigneTransitFact.T = 0
        End Try

        LigneFact.ShowDialog()

        If LigneTransitFact.Q <> 0 Then

            TxtDate19.Text = LigneTransitFact.DateLigne
            TxtRef19.Text = LigneTransitFact.Reference
            TxtDes19.Text = LigneTransitFact.Description
            TxtPU19.Text = CStr(LigneTransitFact.PU)
            TxtQ19.Text = CStr(LigneTransitFact.Q)
            TxtT19.Text = CStr(LigneTransitFact.T)
            ' PU is reformatted from the CStr text just written, so the currency form always
            ' matches the number LigneTransitFact held after the editor closed.
            TxtPU19.Text = FormatCurrency(TxtPU19.Text, 2)
            TxtT19.Text = FormatCurrency(TxtT19.Text, 2)
        Else
            TxtPU19.Text = ""
            TxtQ19.Text = ""
            TxtT19.Text = ""
            TxtDate19.Text = ""
            TxtRef19.Text = ""
            TxtDes19.Text = ""
        End If

    End Sub

    ''' <summary>
    ''' Row 20 handler, the last in this file. Like the others, it touches only its own row's six
    ''' boxes and LigneTransitFact.
    ''' </summary>
    Private Sub TxtDate20_click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtDate20.Click

        Dim LigneFact As New LigneFact()

        LigneTransitFact.DateLigne = TxtDate20.Text
        LigneTransitFact.Reference = TxtRef20.Text
        LigneTransitFact.Description = TxtDes20.Text
        Try
            LigneTransitFact.PU = CDbl(TxtPU20.Text)
        Catch
            LigneTransitFact.PU = 0
        End Try
        Try
            LigneTransitFact.Q = CDbl(TxtQ20.Text)
        Catch
            LigneTransitFact.Q = 0
        End Try
        Try
            LigneTransitFact.T = CDbl(TxtT20.Text)
        Catch
            LigneTransitFact.T = 0
        End Try

        LigneFact.ShowDialog()

        If LigneTransitFact.Q <> 0 Then
            TxtDate20.Text = LigneTransitFact.DateLigne
            TxtRef20.Text = LigneTransitFact.Reference
            TxtDes20.Text = LigneTransitFact.Description
            TxtPU20.Text = CStr(LigneTransitFact.PU)
            TxtQ20.Text = CStr(LigneTransitFact.Q)
            TxtT20.Text = CStr(LigneTransitFact.T)
            TxtPU20.Text = FormatCurrency(TxtPU20.Text, 2)
            ' Here too, Q is left as a plain number while PU and T get currency formatting. Only
            ' the price and total boxes carry currency symbols into the next click's CDbl calls.
            TxtT20.Text = FormatCurrency(TxtT20.Text, 2)
        Else
            TxtPU20.Text = ""
            TxtQ20.Text = ""
            TxtT20.Text = ""
            TxtDate20.Text = ""
            TxtRef20.Text = ""
            TxtDes20.Text = ""
        End If

    End Sub
End Class
