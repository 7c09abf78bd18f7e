' Runs the same edit cycle for invoice rows 21 to 30, started by a click on that row's date box
' and covering the row's six boxes: date, reference, description, PU, Q and T. The handler copies
' the row into the shared LigneTransitFact fields, shows a LigneFact dialog modally, then reads
' those same fields back after the dialog closes. A non-zero Q writes the values back, with PU and
' T shown as currency, while a zero Q blanks the whole row. Because every handler shares
' LigneTransitFact, the fields must be filled just before ShowDialog and read just after it. The
' file also closes the form and opens the help page.
Imports System.Data.SqlClient

Partial Public Class Factures
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' A click on the row 21 date box starts an edit of the whole row, not just the date. The
    ''' handler ignores sender because each row has its own copy of this code.
    ''' </summary>
    Private Sub TxtDate21_click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtDate21.Click

        ' The dialog is created before the fields are filled but shown only after. The order that
        ' matters is fill, then ShowDialog, then read back.
        Dim frm As New LigneFact
        ' Date, reference and description are copied as text with no check. Only the three numeric
        ' fields below are guarded.
        LigneTransitFact.DateLigne = TxtDate21.Text
        LigneTransitFact.Reference = TxtRef21.Text
        LigneTransitFact.Description = TxtDes21.Text

        ' Each numeric field has its own Try, so one bad box does not stop the others. With PU
        ' 'abc', Q '3' and T '30', PU becomes 0 while Q and T still carry 3 and 30.
        Try
            ' The text is converted implicitly to the field's type. An empty box, or any other
            ' text that fails that conversion, throws, and the catch stores 0 instead.
            LigneTransitFact.PU = TxtPU21.Text
        Catch
            LigneTransitFact.PU = 0
        End Try
        Try
            LigneTransitFact.Q = TxtQ21.Text
        Catch
            LigneTransitFact.Q = 0
        End Try
        Try
            LigneTransitFact.T = TxtT21.Text
        Catch
            LigneTransitFact.T = 0
        End Try

        ' ShowDialog blocks until the dialog closes, so the lines below only see LigneTransitFact
        ' after the dialog has finished with it.
        frm.ShowDialog()
        ' Q alone decides the outcome from whatever value it holds when the dialog closes. Zero
        ' clears the row and any other value keeps it, so a row prefilled with a valid Q keeps its
        ' values if Q is left unchanged.
        If LigneTransitFact.Q <> 0 Then
            TxtDate21.Text = LigneTransitFact.DateLigne
            TxtRef21.Text = LigneTransitFact.Reference
            TxtDes21.Text = LigneTransitFact.Description
            ' PU and T are first written raw and then reformatted from the box text, so the
            ' formatting depends on that text converting back to a number.
            TxtPU21.Text = LigneTransitFact.PU
            TxtQ21.Text = LigneTransitFact.Q
            TxtT21.Text = LigneTransitFact.T
            ' FormatCurrency with 2 digits uses the current culture, so a PU of 12.5 shows as
            ' 12.50 with that culture's currency symbol and separators.
            TxtPU21.Text = FormatCurrency(TxtPU21.Text, 2)
            TxtT21.Text = FormatCurrency(TxtT21.Text, 2)
        Else
            ' Blanking all six boxes removes the row. A later click sends empty text again, which
            ' the guarded conversions turn into zeros.
            TxtPU21.Text = ""
            TxtQ21.Text = ""
            TxtT21.Text = ""
            TxtDate21.Text = ""
            TxtRef21.Text = ""
            TxtDes21.Text = ""
        End If

    End Sub
    ''' <summary>
    ''' This is the same edit cycle as row 21, bound to the row 22 boxes. Any change to the cycle
    ''' has to be repeated in every row handler.
    ''' </summary>
    Private Sub TxtDate22_click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtDate22.Click

        Dim frm As New LigneFact
        LigneTransitFact.DateLigne = TxtDate22.Text
        LigneTransitFact.Reference = TxtRef22.Text
        LigneTransitFact.Description = TxtDes22.Text

        Try
            LigneTransitFact.PU = TxtPU22.Text
        Catch
            LigneTransitFact.PU = 0
        End Try
        Try
            LigneTransitFact.Q = TxtQ22.Text
        Catch
            LigneTransitFact.Q = 0
        End Try
        Try
            LigneTransitFact.T = TxtT22.Text
        Catch
            LigneTransitFact.T = 0
        End Try
        frm.ShowDialog()
        ' A Q converted from a blank box is 0, so if the dialog leaves Q at 0 this branch clears
        ' the row even when the other fields hold text.
        If LigneTransitFact.Q <> 0 Then
            TxtDate22.Text = LigneTransitFact.DateLigne
            TxtRef22.Text = LigneTransitFact.Reference
            TxtDes22.Text = LigneTransitFact.Description
            TxtPU22.Text = LigneTransitFact.PU
            TxtQ22.Text = LigneTransitFact.Q
            TxtT22.Text = LigneTransitFact.T
            TxtPU22.Text = FormatCurrency(TxtPU22.Text, 2)
            TxtT22.Text = FormatCurrency(TxtT22.Text, 2)
        Else
            TxtPU22.Text = ""
            TxtQ22.Text = ""
            TxtT22.Text = ""
            TxtDate22.Text = ""
            TxtRef22.Text = ""
            TxtDes22.Text = ""
        End If

    End Sub

    ''' <summary>
    ''' This is the row 23 copy of the cycle. All six box names must end in 23, since a mistyped
    ''' suffix would silently read or write another row.
    ''' </summary>
    Private Sub TxtDate23_click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtDate23.Click
        Dim frm As New LigneFact
        LigneTransitFact.DateLigne = TxtDate23.Text
        LigneTransitFact.Reference = TxtRef23.Text
        LigneTransitFact.Description = TxtDes23.Text

        Try
            LigneTransitFact.PU = TxtPU23.Text
        Catch
            LigneTransitFact.PU = 0
        End Try
        Try
            LigneTransitFact.Q = TxtQ23.Text
        Catch
            LigneTransitFact.Q = 0
        End Try
        Try
            LigneTransitFact.T = TxtT23.Text
        Catch
            LigneTransitFact.T = 0
        End Try
        frm.ShowDialog()
        If LigneTransitFact.Q <> 0 Then
            TxtDate23.Text = LigneTransitFact.DateLigne
            TxtRef23.Text = LigneTransitFact.Reference
            TxtDes23.Text = LigneTransitFact.Description
            TxtPU23.Text = LigneTransitFact.PU
            TxtQ23.Text = LigneTransitFact.Q
            TxtT23.Text = LigneTransitFact.T
            ' T is shown as currency too, but Q stays as the plain value of its field.
            TxtPU23.Text = FormatCurrency(TxtPU23.Text, 2)
            TxtT23.Text = FormatCurrency(TxtT23.Text, 2)
        Else
            TxtPU23.Text = ""
            TxtQ23.Text = ""
            TxtT23.Text = ""
            TxtDate23.Text = ""
            TxtRef23.Text = ""
            TxtDes23.Text = ""
        End If

    End Sub
    ''' <summary>
    ''' This is the row 24 version of the cycle, with the same fill, show and read-back order.
    ''' </summary>
    Private Sub TxtDate24_click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtDate24.Click
        Dim frm As New LigneFact
        LigneTransitFact.DateLigne = TxtDate24.Text
        LigneTransitFact.Reference = TxtRef24.Text
        LigneTransitFact.Description = TxtDes24.Text

        Try
            LigneTransitFact.PU = TxtPU24.Text
        Catch
            LigneTransitFact.PU = 0
        End Try
        Try
            LigneTransitFact.Q = TxtQ24.Text
        Catch
            LigneTransitFact.Q = 0
        End Try
        Try
            LigneTransitFact.T = TxtT24.Text
        Catch
            LigneTransitFact.T = 0
        End Try
        ' The dialog instance is local and never reused, so each click starts from a new LigneFact
        ' and only LigneTransitFact carries data into it.
        frm.ShowDialog()
        If LigneTransitFact.Q <> 0 Then
            TxtDate24.Text = LigneTransitFact.DateLigne
            TxtRef24.Text = LigneTransitFact.Reference
            TxtDes24.Text = LigneTransitFact.Description
            TxtPU24.Text = LigneTransitFact.PU
            TxtQ24.Text = LigneTransitFact.Q
            TxtT24.Text = LigneTransitFact.T
            TxtPU24.Text = FormatCurrency(TxtPU24.Text, 2)
            TxtT24.Text = FormatCurrency(TxtT24.Text, 2)
        Else
            TxtPU24.Text = ""
            TxtQ24.Text = ""
            TxtT24.Text = ""
            TxtDate24.Text = ""
            TxtRef24.Text = ""
            TxtDes24.Text = ""
        End If

    End Sub
    ''' <summary>
    ''' This is the row 25 version of the cycle, bound to the boxes ending in 25.
    ''' </summary>
    Private Sub TxtDate25_click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtDate25.Click
        Dim frm As New LigneFact
        LigneTransitFact.DateLigne = TxtDate25.Text
        LigneTransitFact.Reference = TxtRef25.Text
        LigneTransitFact.Description = TxtDes25.Text

        Try
            LigneTransitFact.PU = TxtPU25.Text
        Catch
            LigneTransitFact.PU = 0
        End Try
        Try
            LigneTransitFact.Q = TxtQ25.Text
        Catch
            LigneTransitFact.Q = 0
        End Try
        Try
            LigneTransitFact.T = TxtT25.Text
        Catch
            LigneTransitFact.T = 0
        End Try
        frm.ShowDialog()
        ' Any non-zero Q keeps the row, negative values included, since the test is only against
        ' zero.
        If LigneTransitFact.Q <> 0 Then
            TxtDate25.Text = LigneTransitFact.DateLigne
            TxtRef25.Text = LigneTransitFact.Reference
            TxtDes25.Text = LigneTransitFact.Description
            TxtPU25.Text = LigneTransitFact.PU
            TxtQ25.Text = LigneTransitFact.Q
            TxtT25.Text = LigneTransitFact.T
            TxtPU25.Text = FormatCurrency(TxtPU25.Text, 2)
            TxtT25.Text = FormatCurrency(TxtT25.Text, 2)
        Else
            TxtPU25.Text = ""
            TxtQ25.Text = ""
            TxtT25.Text = ""
            TxtDate25.Text = ""
            TxtRef25.Text = ""
            TxtDes25.Text = ""
        End If

    End Sub
    ''' <summary>
    ''' This is the row 26 version of the cycle, bound to the boxes ending in 26.
    ''' </summary>
    Private Sub TxtDate26_click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtDate26.Click
        Dim frm As New LigneFact
        LigneTransitFact.DateLigne = TxtDate26.Text
        LigneTransitFact.Reference = TxtRef26.Text
        LigneTransitFact.Description = TxtDes26.Text

        Try
            LigneTransitFact.PU = TxtPU26.Text
        Catch
            LigneTransitFact.PU = 0
        End Try
        Try
            LigneTransitFact.Q = TxtQ26.Text
        Catch
            LigneTransitFact.Q = 0
        End Try
        Try
            LigneTransitFact.T = TxtT26.Text
        Catch
            LigneTransitFact.T = 0
        End Try
        frm.ShowDialog()
        If LigneTransitFact.Q <> 0 Then
            TxtDate26.Text = LigneTransitFact.DateLigne
            TxtRef26.Text = LigneTransitFact.Reference
            TxtDes26.Text = LigneTransitFact.Description
            ' Assigning the fields to Text turns them into strings before FormatCurrency reads the
            ' box back two lines later.
            TxtPU26.Text = LigneTransitFact.PU
            TxtQ26.Text = LigneTransitFact.Q
            TxtT26.Text = LigneTransitFact.T
            TxtPU26.Text = FormatCurrency(TxtPU26.Text, 2)
            TxtT26.Text = FormatCurrency(TxtT26.Text, 2)
        Else
            TxtPU26.Text = ""
            TxtQ26.Text = ""
            TxtT26.Text = ""
            TxtDate26.Text = ""
            TxtRef26.Text = ""
            TxtDes26.Text = ""
        End If

    End Sub
    ''' <summary>
    ''' This is the row 27 version of the cycle, bound to the boxes ending in 27.
    ''' </summary>
    Private Sub TxtDate27_click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtDate27.Click
        Dim frm As New LigneFact
        LigneTransitFact.DateLigne = TxtDate27.Text
        LigneTransitFact.Reference = TxtRef27.Text
        LigneTransitFact.Description = TxtDes27.Text

        ' A failure here never reaches the caller, because the bare Catch swallows every exception
        ' type, not only conversion errors.
        Try
            LigneTransitFact.PU = TxtPU27.Text
        Catch
            LigneTransitFact.PU = 0
        End Try
        Try
            LigneTransitFact.Q = TxtQ27.Text
        Catch
            LigneTransitFact.Q = 0
        End Try
        Try
            LigneTransitFact.T = TxtT27.Text
        Catch
            LigneTransitFact.T = 0
        End Try
        frm.ShowDialog()
        If LigneTransitFact.Q <> 0 Then
            TxtDate27.Text = LigneTransitFact.DateLigne
            TxtRef27.Text = LigneTransitFact.Reference
            TxtDes27.Text = LigneTransitFact.Description
            TxtPU27.Text = LigneTransitFact.PU
            TxtQ27.Text = LigneTransitFact.Q
            TxtT27.Text = LigneTransitFact.T
            TxtPU27.Text = FormatCurrency(TxtPU27.Text, 2)
            TxtT27.Text = FormatCurrency(TxtT27.Text, 2)
        Else
            TxtPU27.Text = ""
            TxtQ27.Text = ""
            TxtT27.Text = ""
            TxtDate27.Text = ""
            TxtRef27.Text = ""
            TxtDes27.Text = ""
        End If

    End Sub
    ''' <summary>
    ''' This is the row 28 version of the cycle, bound to the boxes ending in 28.
    ''' </summary>
    Private Sub TxtDate28_click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtDate28.Click
        Dim frm As New LigneFact
        LigneTransitFact.DateLigne = TxtDate28.Text
        LigneTransitFact.Reference = TxtRef28.Text
        LigneTransitFact.Description = TxtDes28.Text

        Try
            LigneTransitFact.PU = TxtPU28.Text
        Catch
            LigneTransitFact.PU = 0
        End Try
        Try
            LigneTransitFact.Q = TxtQ28.Text
        Catch
            LigneTransitFact.Q = 0
        End Try
        Try
            LigneTransitFact.T = TxtT28.Text
        Catch
            LigneTransitFact.T = 0
        End Try
        frm.ShowDialog()
        If LigneTransitFact.Q <> 0 Then
            TxtDate28.Text = LigneTransitFact.DateLigne
            TxtRef28.Text = LigneTransitFact.Reference
            TxtDes28.Text = LigneTransitFact.Description
            TxtPU28.Text = LigneTransitFact.PU
            TxtQ28.Text = LigneTransitFact.Q
            TxtT28.Text = LigneTransitFact.T
            TxtPU28.Text = FormatCurrency(TxtPU28.Text, 2)
            TxtT28.Text = FormatCurrency(TxtT28.Text, 2)
        Else
            TxtPU28.Text = ""
            TxtQ28.Text = ""
            TxtT28.Text = ""
            TxtDate28.Text = ""
            TxtRef28.Text = ""
            TxtDes28.Text = ""
        End If

    End Sub
    ''' <summary>
    ''' Row 30 is declared before row 29, which has no effect because each handler is bound by its
    ''' own Handles clause.
    ''' </summary>
    Private Sub TxtDate30_click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtDate30.Click
        Dim frm As New LigneFact
        LigneTransitFact.DateLigne = TxtDate30.Text
        LigneTransitFact.Reference = TxtRef30.Text
        LigneTransitFact.Description = TxtDes30.Text

        Try
            LigneTransitFact.PU = TxtPU30.Text
        Catch
            LigneTransitFact.PU = 0
        End Try
        Try
            LigneTransitFact.Q = TxtQ30.Text
        Catch
            LigneTransitFact.Q = 0
        End Try
        Try
            LigneTransitFact.T = TxtT30.Text
        Catch
            LigneTransitFact.T = 0
        End Try
        frm.ShowDialog()
        If LigneTransitFact.Q <> 0 Then
            TxtDate30.Text = LigneTransitFact.DateLigne
            TxtRef30.Text = LigneTransitFact.Reference
            TxtDes30.Text = LigneTransitFact.Description
            TxtPU30.Text = LigneTransitFact.PU
            TxtQ30.Text = LigneTransitFact.Q
            TxtT30.Text = LigneTransitFact.T
            TxtPU30.Text = FormatCurrency(TxtPU30.Text, 2)
            TxtT30.Text = FormatCurrency(TxtT30.Text, 2)
        Else
            TxtPU30.Text = ""
            TxtQ30.Text = ""
            TxtT30.Text = ""
            TxtDate30.Text = ""
            TxtRef30.Text = ""
            TxtDes30.Text = ""
        End If

    End Sub
    ''' <summary>
    ''' This is the row 29 edit cycle, identical to the others apart from its box names.
    ''' </summary>
    Private Sub TxtDate29_click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtDate29.Click
        Dim frm As New LigneFact
        LigneTransitFact.DateLigne = TxtDate29.Text
        LigneTransitFact.Reference = TxtRef29.Text
        LigneTransitFact.Description = TxtDes29.Text

        Try
            LigneTransitFact.PU = TxtPU29.Text
        Catch
            LigneTransitFact.PU = 0
        End Try
        Try
            LigneTransitFact.Q = TxtQ29.Text
        Catch
            LigneTransitFact.Q = 0
        End Try
        Try
            LigneTransitFact.T = TxtT29.Text
        Catch
            LigneTransitFact.T = 0
        End Try
        frm.ShowDialog()
        If LigneTransitFact.Q <> 0 Then
            TxtDate29.Text = LigneTransitFact.DateLigne
            TxtRef29.Text = LigneTransitFact.Reference
            TxtDes29.Text = LigneTransitFact.Description
            TxtPU29.Text = LigneTransitFact.PU
            TxtQ29.Text = LigneTransitFact.Q
            TxtT29.Text = LigneTransitFact.T
            TxtPU29.Text = FormatCurrency(TxtPU29.Text, 2)
            TxtT29.Text = FormatCurrency(TxtT29.Text, 2)
        Else
            TxtPU29.Text = ""
            TxtQ29.Text = ""
            TxtT29.Text = ""
            TxtDate29.Text = ""
            TxtRef29.Text = ""
            TxtDes29.Text = ""
        End If

    End Sub

    Private Sub Button5_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Close()

    End Sub

    Private Sub TxtDate1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtDate1.TextChanged

    End Sub

    ''' <summary>
    ''' Closes the form when Button5 is clicked.
    ''' </summary>
    Private Sub Button5_Click_2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Close()
    End Sub

    Private Sub ButtonAide_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonAide.Click
        Try
            ' Process.Start on a file name opens it with the program associated with .htm files.
            ' The relative name is resolved against the current working directory, not necessarily
            ' the program's folder.
            Process.Start("aide.htm")
        Catch
            ' Any failure, such as a missing file or no associated program, shows this same
            ' message.
            MsgBox("Fichier d'aide introuvable.", MsgBoxStyle.Critical)
        End Try
    End Sub
End Class
