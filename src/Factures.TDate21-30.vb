Option Explicit On 
Imports System.Data.OleDb
Partial Public Class Factures
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs when the row-21 date box is clicked, through its Handles clause. It copies the six
    ''' boxes of that row into the shared LigneTransit record and opens a ModifFact dialog modally.
    ''' Afterwards it either writes the record back into the same six boxes or empties them. The
    ''' handlers for rows 22 to 30 below repeat these steps on their own boxes, so a change in
    ''' behaviour has to be made in each of them.
    ''' </summary>
    Private Sub TDate21_click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TDate21.Click
        ' A new dialog instance is created on each click, so no instance of an earlier click is
        ' reused; LigneTransit is what links one click to the next.
        Dim Fmodif As New ModifFact

        ' Date, reference and description are passed on as raw text with no conversion, so they
        ' cannot fail and are taken over unchanged, even when empty.
        LigneTransit.DateLigne = TDate21.Text
        LigneTransit.Reference = TRef21.Text
        LigneTransit.Description = Tdes21.Text
        ' An empty or non-numeric price makes CDbl throw, so the price is passed on as 0 instead
        ' of ending the click with an error.
        Try
            LigneTransit.PU = CDbl(TPu21.Text)
        Catch
            LigneTransit.PU = 0
        End Try
        Try
            ' A quantity that cannot be read also reaches the dialog as 0. If LigneTransit.Q is
            ' still 0 after the dialog, the whole line is cleared below.
            LigneTransit.Q = CDbl(TQ21.Text)
        Catch
            LigneTransit.Q = 0
        End Try
        ' The total falls back to 0 in the same way as the price.
        Try
            LigneTransit.T = CDbl(TT21.Text)
        Catch
            LigneTransit.T = 0
        End Try
        ' ShowDialog blocks until the dialog closes, and its result is not checked. The write-back
        ' below therefore runs however the dialog was closed, using whatever LigneTransit then
        ' holds.
        Fmodif.ShowDialog()
        ' A quantity of exactly 0 is the signal to erase the line. Any other value, negative ones
        ' included, is written back.
        If LigneTransit.Q <> 0 Then
            TDate21.Text = LigneTransit.DateLigne
            TRef21.Text = LigneTransit.Reference
            Tdes21.Text = LigneTransit.Description
            ' The Double is turned into text with the current culture and reformatted a few lines
            ' below. The total is taken as LigneTransit returns it and is not recomputed from
            ' price and quantity here.
            TPu21.Text = LigneTransit.PU
            ' The quantity is left as plain number text, with no currency formatting.
            TQ21.Text = LigneTransit.Q
            TT21.Text = LigneTransit.T
            ' FormatCurrency reads the text back as a number and shows it with two decimals and
            ' the regional currency symbol. For example, a price of 12.5 is displayed as 12.50
            ' with that symbol.
            TPu21.Text = FormatCurrency(TPu21.Text, 2)
            TT21.Text = FormatCurrency(TT21.Text, 2)
        Else
            ' Every box of the line is emptied, including the date, reference and description, so
            ' nothing of the old line stays on the form.
            TPu21.Text = ""
            TQ21.Text = ""
            TT21.Text = ""
            TDate21.Text = ""
            TRef21.Text = ""
            Tdes21.Text = ""
        End If

    End Sub


    ''' <summary>
    ''' Same flow as the row-21 handler, bound to the Click of TDate22 and touching only the row-22
    ''' boxes. Using a box of another row by mistake here would read or overwrite the wrong invoice
    ''' line.
    ''' </summary>
    Private Sub TDate22_click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TDate22.Click
        Dim Fmodif As New ModifFact

        ' LigneTransit is a single record shared by every row handler. Each handler therefore
        ' assigns all six fields before opening the dialog, which replaces what the previously
        ' clicked row left there.
        LigneTransit.DateLigne = TDate22.Text
        LigneTransit.Reference = TRef22.Text
        LigneTransit.Description = Tdes22.Text
        ' Each conversion has its own Try, so a bad price does not stop the quantity and total
        ' from being read. For example, price "abc", quantity "2" and total "10" give PU 0, Q 2
        ' and T 10.
        Try
            LigneTransit.PU = CDbl(TPu22.Text)
        Catch
            LigneTransit.PU = 0
        End Try
        Try
            LigneTransit.Q = CDbl(TQ22.Text)
        Catch
            LigneTransit.Q = 0
        End Try
        Try
            LigneTransit.T = CDbl(TT22.Text)
        Catch
            LigneTransit.T = 0
        End Try
        ' The record is read back only after this call returns, so the values present when the
        ' dialog closes decide between write-back and clearing.
        Fmodif.ShowDialog()
        ' For example, a row that was blank when clicked starts with Q = 0. If the dialog leaves Q
        ' at 0, the Else branch runs, so clicking an empty row and closing the dialog leaves that
        ' row empty.
        If LigneTransit.Q <> 0 Then
            TDate22.Text = LigneTransit.DateLigne
            TRef22.Text = LigneTransit.Reference
            Tdes22.Text = LigneTransit.Description
            ' The box first receives the unformatted number as current-culture text, and the
            ' FormatCurrency call three lines down replaces it.
            TPu22.Text = LigneTransit.PU
            TQ22.Text = LigneTransit.Q
            TT22.Text = LigneTransit.T
            TPu22.Text = FormatCurrency(TPu22.Text, 2)
            TT22.Text = FormatCurrency(TT22.Text, 2)
        Else
            ' Clearing uses empty strings rather than 0. On the next click of this row, the three
            ' CDbl calls therefore fail and all three numbers start again at 0.
            TPu22.Text = ""
            TQ22.Text = ""
            TT22.Text = ""
            TDate22.Text = ""
            TRef22.Text = ""
            Tdes22.Text = ""
        End If

    End Sub


    ''' <summary>
    ''' Row-23 version of the same edit flow, attached to the Click of TDate23.
    ''' </summary>
    Private Sub TDate23_click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TDate23.Click
        Dim Fmodif As New ModifFact

        LigneTransit.DateLigne = TDate23.Text
        LigneTransit.Reference = TRef23.Text
        LigneTransit.Description = Tdes23.Text
        Try
            LigneTransit.PU = CDbl(TPu23.Text)
        Catch
            LigneTransit.PU = 0
        End Try
        Try
            LigneTransit.Q = CDbl(TQ23.Text)
        Catch
            LigneTransit.Q = 0
        End Try
        Try
            LigneTransit.T = CDbl(TT23.Text)
        Catch
            LigneTransit.T = 0
        End Try
        ' While the modal dialog is open, this form receives no clicks, so no other row handler
        ' can overwrite LigneTransit in the middle of this edit.
        Fmodif.ShowDialog()
        ' Only the quantity is tested. A line with quantity 1 but price 0 is kept and shown as a
        ' zero currency amount.
        If LigneTransit.Q <> 0 Then
            TDate23.Text = LigneTransit.DateLigne
            TRef23.Text = LigneTransit.Reference
            Tdes23.Text = LigneTransit.Description
            TPu23.Text = LigneTransit.PU
            TQ23.Text = LigneTransit.Q
            TT23.Text = LigneTransit.T
            ' The displayed total is whatever T holds. With PU 4 and Q 3, the box shows 12 only if
            ' T itself is 12, because nothing in this handler multiplies the two.
            TPu23.Text = FormatCurrency(TPu23.Text, 2)
            TT23.Text = FormatCurrency(TT23.Text, 2)
        Else
            ' The numeric boxes are emptied first, then the text boxes; the order has no effect,
            ' since nothing reads them in between.
            TPu23.Text = ""
            TQ23.Text = ""
            TT23.Text = ""
            TDate23.Text = ""
            TRef23.Text = ""
            Tdes23.Text = ""
        End If

    End Sub


    ''' <summary>
    ''' Row-24 version, bound to TDate24.Click. Its loading, dialog and write-back steps match row
    ''' 21 one for one.
    ''' </summary>
    Private Sub TDate24_click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TDate24.Click
        Dim Fmodif As New ModifFact

        LigneTransit.DateLigne = TDate24.Text
        LigneTransit.Reference = TRef24.Text
        LigneTransit.Description = Tdes24.Text
        Try
            LigneTransit.PU = CDbl(TPu24.Text)
        Catch
            LigneTransit.PU = 0
        End Try
        Try
            LigneTransit.Q = CDbl(TQ24.Text)
        Catch
            LigneTransit.Q = 0
        End Try
        Try
            LigneTransit.T = CDbl(TT24.Text)
        Catch
            LigneTransit.T = 0
        End Try
        ' The dialog's return value is discarded here as in every row, so closing it without
        ' confirming still goes through the Q test below.
        Fmodif.ShowDialog()
        ' A negative quantity counts as non-zero, so it is written back and the line stays
        ' visible.
        If LigneTransit.Q <> 0 Then
            TDate24.Text = LigneTransit.DateLigne
            TRef24.Text = LigneTransit.Reference
            Tdes24.Text = LigneTransit.Description
            TPu24.Text = LigneTransit.PU
            TQ24.Text = LigneTransit.Q
            TT24.Text = LigneTransit.T
            TPu24.Text = FormatCurrency(TPu24.Text, 2)
            TT24.Text = FormatCurrency(TT24.Text, 2)
        Else
            ' All six row-24 boxes are blanked so that no part of the removed line stays on the
            ' form.
            TPu24.Text = ""
            TQ24.Text = ""
            TT24.Text = ""
            TDate24.Text = ""
            TRef24.Text = ""
            Tdes24.Text = ""
        End If

    End Sub


    ''' <summary>
    ''' Row-25 version, bound to TDate25.Click.
    ''' </summary>
    Private Sub TDate25_click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TDate25.Click
        ' This dialog is shown with ShowDialog only and is not kept after the handler ends.
        Dim Fmodif As New ModifFact

        LigneTransit.DateLigne = TDate25.Text
        LigneTransit.Reference = TRef25.Text
        LigneTransit.Description = Tdes25.Text
        Try
            LigneTransit.PU = CDbl(TPu25.Text)
        Catch
            LigneTransit.PU = 0
        End Try
        Try
            LigneTransit.Q = CDbl(TQ25.Text)
        Catch
            LigneTransit.Q = 0
        End Try
        Try
            LigneTransit.T = CDbl(TT25.Text)
        Catch
            LigneTransit.T = 0
        End Try
        ' Everything above prepares LigneTransit; everything below only reads it.
        Fmodif.ShowDialog()
        If LigneTransit.Q <> 0 Then
            TDate25.Text = LigneTransit.DateLigne
            TRef25.Text = LigneTransit.Reference
            Tdes25.Text = LigneTransit.Description
            TPu25.Text = LigneTransit.PU
            TQ25.Text = LigneTransit.Q
            TT25.Text = LigneTransit.T
            ' FormatCurrency parses the text just assigned and rounds to two decimals for display,
            ' so a price of 3.456 appears as 3.46 with the currency symbol.
            TPu25.Text = FormatCurrency(TPu25.Text, 2)
            TT25.Text = FormatCurrency(TT25.Text, 2)
        Else
            TPu25.Text = ""
            TQ25.Text = ""
            TT25.Text = ""
            TDate25.Text = ""
            TRef25.Text = ""
            Tdes25.Text = ""
        End If

    End Sub


    ''' <summary>
    ''' Row-26 version, bound to TDate26.Click.
    ''' </summary>
    Private Sub TDate26_click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TDate26.Click
        Dim Fmodif As New ModifFact

        LigneTransit.DateLigne = TDate26.Text
        LigneTransit.Reference = TRef26.Text
        LigneTransit.Description = Tdes26.Text
        Try
            LigneTransit.PU = CDbl(TPu26.Text)
        Catch
            LigneTransit.PU = 0
        End Try
        Try
            LigneTransit.Q = CDbl(TQ26.Text)
        Catch
            LigneTransit.Q = 0
        End Try
        Try
            LigneTransit.T = CDbl(TT26.Text)
        Catch
            LigneTransit.T = 0
        End Try
        ' On return, LigneTransit holds whatever the dialog left in it, possibly the unchanged
        ' values loaded above.
        Fmodif.ShowDialog()
        ' The same zero-quantity rule applies as in every other row, so the row-26 line is removed
        ' exactly when Q is 0.
        If LigneTransit.Q <> 0 Then
            TDate26.Text = LigneTransit.DateLigne
            TRef26.Text = LigneTransit.Reference
            Tdes26.Text = LigneTransit.Description
            TPu26.Text = LigneTransit.PU
            TQ26.Text = LigneTransit.Q
            TT26.Text = LigneTransit.T
            TPu26.Text = FormatCurrency(TPu26.Text, 2)
            TT26.Text = FormatCurrency(TT26.Text, 2)
        Else
            TPu26.Text = ""
            TQ26.Text = ""
            TT26.Text = ""
            TDate26.Text = ""
            TRef26.Text = ""
            Tdes26.Text = ""
        End If

    End Sub


    ''' <summary>
    ''' Row-27 version, bound to TDate27.Click.
    ''' </summary>
    Private Sub TDate27_click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TDate27.Click
        Dim Fmodif As New ModifFact

        LigneTransit.DateLigne = TDate27.Text
        LigneTransit.Reference = TRef27.Text
        LigneTransit.Description = Tdes27.Text
        Try
            LigneTransit.PU = CDbl(TPu27.Text)
        Catch
            LigneTransit.PU = 0
        End Try
        Try
            LigneTransit.Q = CDbl(TQ27.Text)
        Catch
            LigneTransit.Q = 0
        End Try
        Try
            LigneTransit.T = CDbl(TT27.Text)
        Catch
            LigneTransit.T = 0
        End Try
        ' Opened modally, like the other rows; the handler continues only once the dialog is
        ' closed.
        Fmodif.ShowDialog()
        If LigneTransit.Q <> 0 Then
            TDate27.Text = LigneTransit.DateLigne
            TRef27.Text = LigneTransit.Reference
            Tdes27.Text = LigneTransit.Description
            TPu27.Text = LigneTransit.PU
            TQ27.Text = LigneTransit.Q
            TT27.Text = LigneTransit.T
            TPu27.Text = FormatCurrency(TPu27.Text, 2)
            TT27.Text = FormatCurrency(TT27.Text, 2)
        Else
            ' Emptying the boxes also clears the date box that was clicked to start this edit.
            TPu27.Text = ""
            TQ27.Text = ""
            TT27.Text = ""
            TDate27.Text = ""
            TRef27.Text = ""
            Tdes27.Text = ""
        End If

    End Sub


    ''' <summary>
    ''' Row-28 version, bound to TDate28.Click.
    ''' </summary>
    Private Sub TDate28_click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TDate28.Click
        Dim Fmodif As New ModifFact

        LigneTransit.DateLigne = TDate28.Text
        LigneTransit.Reference = TRef28.Text
        LigneTransit.Description = Tdes28.Text
        Try
            LigneTransit.PU = CDbl(TPu28.Text)
        Catch
            LigneTransit.PU = 0
        End Try
        Try
            LigneTransit.Q = CDbl(TQ28.Text)
        Catch
            LigneTransit.Q = 0
        End Try
        Try
            LigneTransit.T = CDbl(TT28.Text)
        Catch
            LigneTransit.T = 0
        End Try
        ' The prepared record for row 28 is handed over only through LigneTransit, not through a
        ' constructor argument or property of the dialog.
        Fmodif.ShowDialog()
        If LigneTransit.Q <> 0 Then
            TDate28.Text = LigneTransit.DateLigne
            TRef28.Text = LigneTransit.Reference
            Tdes28.Text = LigneTransit.Description
            TPu28.Text = LigneTransit.PU
            TQ28.Text = LigneTransit.Q
            TT28.Text = LigneTransit.T
            TPu28.Text = FormatCurrency(TPu28.Text, 2)
            TT28.Text = FormatCurrency(TT28.Text, 2)
        Else
            TPu28.Text = ""
            TQ28.Text = ""
            TT28.Text = ""
            TDate28.Text = ""
            TRef28.Text = ""
            Tdes28.Text = ""
        End If

    End Sub


    ''' <summary>
    ''' Row-30 version, placed before row 29 in this file. Handles binds each method to its own box,
    ''' so the order of the methods has no effect.
    ''' </summary>
    Private Sub TDate30_click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TDate30.Click
        Dim Fmodif As New ModifFact

        LigneTransit.DateLigne = TDate30.Text
        LigneTransit.Reference = TRef30.Text
        LigneTransit.Description = Tdes30.Text
        Try
            LigneTransit.PU = CDbl(TPu30.Text)
        Catch
            LigneTransit.PU = 0
        End Try
        Try
            LigneTransit.Q = CDbl(TQ30.Text)
        Catch
            LigneTransit.Q = 0
        End Try
        Try
            LigneTransit.T = CDbl(TT30.Text)
        Catch
            LigneTransit.T = 0
        End Try
        ' Same modal edit step; the row-30 boxes are read back only after it returns.
        Fmodif.ShowDialog()
        If LigneTransit.Q <> 0 Then
            TDate30.Text = LigneTransit.DateLigne
            TRef30.Text = LigneTransit.Reference
            Tdes30.Text = LigneTransit.Description
            TPu30.Text = LigneTransit.PU
            TQ30.Text = LigneTransit.Q
            TT30.Text = LigneTransit.T
            TPu30.Text = FormatCurrency(TPu30.Text, 2)
            TT30.Text = FormatCurrency(TT30.Text, 2)
        Else
            TPu30.Text = ""
            TQ30.Text = ""
            TT30.Text = ""
            TDate30.Text = ""
            TRef30.Text = ""
            Tdes30.Text = ""
        End If

    End Sub


    ''' <summary>
    ''' Row-29 version, bound to TDate29.Click, and the last of the identical row handlers in this
    ''' class part.
    ''' </summary>
    Private Sub TDate29_click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TDate29.Click
        Dim Fmodif As New ModifFact

        LigneTransit.DateLigne = TDate29.Text
        LigneTransit.Reference = TRef29.Text
        LigneTransit.Description = Tdes29.Text
        Try
            LigneTransit.PU = CDbl(TPu29.Text)
        Catch
            LigneTransit.PU = 0
        End Try
        Try
            LigneTransit.Q = CDbl(TQ29.Text)
        Catch
            LigneTransit.Q = 0
        End Try
        Try
            LigneTransit.T = CDbl(TT29.Text)
        Catch
            LigneTransit.T = 0
        End Try
        ' After this returns, Q alone decides whether row 29 is refreshed or emptied.
        Fmodif.ShowDialog()
        If LigneTransit.Q <> 0 Then
            TDate29.Text = LigneTransit.DateLigne
            TRef29.Text = LigneTransit.Reference
            Tdes29.Text = LigneTransit.Description
            TPu29.Text = LigneTransit.PU
            TQ29.Text = LigneTransit.Q
            TT29.Text = LigneTransit.T
            TPu29.Text = FormatCurrency(TPu29.Text, 2)
            TT29.Text = FormatCurrency(TT29.Text, 2)
        Else
            ' Blank boxes for row 29 convert to 0 again on its next click, as in every other row.
            TPu29.Text = ""
            TQ29.Text = ""
            TT29.Text = ""
            TDate29.Text = ""
            TRef29.Text = ""
            Tdes29.Text = ""
        End If

    End Sub
End Class
