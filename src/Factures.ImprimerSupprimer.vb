' Prints the current invoice and deletes it for good, in which case the list box and the form are
' reset. Deletion copies every line of ListeFact.tsf except the one equal to FactName into
' TMPLISTEFAC.tsf, swaps the copy in, deletes the invoice's own file, then rebuilds ListFacture
' from the new list file. File numbers 1 and 2 are fixed, so neither may already be open elsewhere
' when deletion runs. After deletion, VideForm blanks the displayed invoice and the buttons that
' need a selected invoice are disabled.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Partial Public Class Factures
	Inherits System.Windows.Forms.Form

    Private Sub ButtonPrint_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonPrint.Click
        ' PrintFact is shown modally, so this form closes only after the print dialog has been
        ' dismissed.
        Dim FormPrint As New PrintFact
        FormPrint.ShowDialog()
        Me.Close()

    End Sub

    Private Sub Button38_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
        ' AffRemarques is shown modally and this form stays open afterwards.
        Dim FormRem As New AffRemarques
        FormRem.ShowDialog()
    End Sub


    Private Sub ButtonSupprimer_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonSupprimer.Click
        Dim Reponse As Integer
        Dim LigneL As String

        ' With the YesNo style MsgBox can only return Yes or No, so one of the two branches below
        ' is always taken.
        Reponse = MsgBox("ATTENTION : vous allez supprimer cette facture définitivement.", MsgBoxStyle.YesNo)
        If Reponse = MsgBoxResult.No Then
            Exit Sub
        ElseIf Reponse = MsgBoxResult.Yes Then
            FileOpen(1, "ListeFact.tsf", OpenMode.Input, OpenAccess.Read)
            FileOpen(2, "TMPLISTEFAC.tsf", OpenMode.Output, OpenAccess.Write)
            ' The loop reads a line before testing EOF, so it assumes ListeFact.tsf holds at least
            ' one line.
            Do
                LigneL = LineInput(1)
                ' Every line equal to FactName is dropped, not just the first; with lines F001,
                ' F002, F001 and FactName F001, the copy holds only F002.
                If LigneL <> FactName Then
                    PrintLine(2, LigneL) 'facture à recopier
                End If
            Loop Until EOF(1)
            FileClose(1)
            FileClose(2)

        End If
        ' The old list is deleted before the rename because Rename fails when the target name
        ' already exists.
        Kill("ListeFact.tsf")
        Rename("TMPLISTEFAC.tsf", "ListeFact.tsf")
        ' The invoice's own file is named after its list entry plus ".fac". It is removed after
        ' the list is rewritten, so a failure here leaves the entry already gone from the list.
        Kill(FactName & ".fac")
        ' The list box is rebuilt from the file rather than having one item removed, so it matches
        ' ListeFact.tsf exactly.
        ListFacture.Items.Clear()
        Button37.Enabled = False
        ' When the last invoice has been deleted the file is empty, so the list stays empty and
        ' Button37 stays disabled.
        If FileLen("ListeFact.tsf") <> 0 Then
            FileOpen(1, "ListeFact.tsf", OpenMode.Input, OpenAccess.Read)
            ' Unlike the copy loop, this one tests EOF before reading, though the FileLen check
            ' already excludes an empty file.
            Do While Not EOF(1)
                ' LineInput, as in the copy loop above: one line is one item.
                LigneL = LineInput(1)
                ListFacture.Items.Add(LigneL)
            Loop
            FileClose(1)
            Button37.Enabled = True
        End If
        VideForm()
        MsgBox("Facture effacée.")
        ' No invoice is selected once the form is blank, so printing, deleting and modifying are
        ' switched off until another is chosen.
        ButtonSupprimer.Enabled = False
        ButtonPrint.Enabled = False
        ButtonModifier.Enabled = False

    End Sub

    ''' <summary>
    ''' Blanks the Text of all thirty rows of six text boxes each, then eleven labels; it does not
    ''' touch the list box or any button state.
    ''' </summary>
    Sub VideForm()
        TDate1.Text = ""
        TDate2.Text = ""
        TDate3.Text = ""
        TDate4.Text = ""
        TDate5.Text = ""
        TDate6.Text = ""
        TDate7.Text = ""
        TDate8.Text = ""
        TDate9.Text = ""
        TDate10.Text = ""
        TDate11.Text = ""
        TDate12.Text = ""
        TDate13.Text = ""
        TDate14.Text = ""
        TDate15.Text = ""
        TDate16.Text = ""
        TDate17.Text = ""
        TDate18.Text = ""
        TDate19.Text = ""
        TDate20.Text = ""
        TDate21.Text = ""
        TDate22.Text = ""
        TDate23.Text = ""
        TDate24.Text = ""
        TDate25.Text = ""
        TDate26.Text = ""
        TDate27.Text = ""
        TDate28.Text = ""
        TDate29.Text = ""
        TDate30.Text = ""
        TRef1.Text = ""
        TRef2.Text = ""
        TRef3.Text = ""
        TRef4.Text = ""
        TRef5.Text = ""
        TRef6.Text = ""
        TRef7.Text = ""
        TRef8.Text = ""
        TRef9.Text = ""
        TRef10.Text = ""
        TRef11.Text = ""
        TRef12.Text = ""
        TRef13.Text = ""
        TRef14.Text = ""
        TRef15.Text = ""
        TRef16.Text = ""
        TRef17.Text = ""
        TRef18.Text = ""
        TRef19.Text = ""
        TRef20.Text = ""
        TRef21.Text = ""
        TRef22.Text = ""
        TRef23.Text = ""
        TRef24.Text = ""
        TRef25.Text = ""
        TRef26.Text = ""
        TRef27.Text = ""
        TRef28.Text = ""
        TRef29.Text = ""
        TRef30.Text = ""
        Tdes1.Text = ""
        Tdes2.Text = ""
        Tdes3.Text = ""
        Tdes4.Text = ""
        Tdes5.Text = ""
        Tdes6.Text = ""
        Tdes7.Text = ""
        Tdes8.Text = ""
        Tdes9.Text = ""
        Tdes10.Text = ""
        Tdes11.Text = ""
        Tdes12.Text = ""
        Tdes13.Text = ""
        Tdes14.Text = ""
        Tdes15.Text = ""
        Tdes16.Text = ""
        Tdes17.Text = ""
        Tdes18.Text = ""
        Tdes19.Text = ""
        Tdes20.Text = ""
        Tdes21.Text = ""
        Tdes22.Text = ""
        Tdes23.Text = ""
        Tdes24.Text = ""
        Tdes25.Text = ""
        Tdes26.Text = ""
        Tdes27.Text = ""
        Tdes28.Text = ""
        Tdes29.Text = ""
        Tdes30.Text = ""
        TPu1.Text = ""
        TPu2.Text = ""
        TPu3.Text = ""
        TPu4.Text = ""
        TPu5.Text = ""
        TPu6.Text = ""
        TPu7.Text = ""
        TPu8.Text = ""
        TPu9.Text = ""
        TPu10.Text = ""
        TPu11.Text = ""
        TPu12.Text = ""
        TPu13.Text = ""
        TPu14.Text = ""
        TPu15.Text = ""
        TPu16.Text = ""
        TPu17.Text = ""
        TPu18.Text = ""
        TPu19.Text = ""
        TPu20.Text = ""
        TPu21.Text = ""
        TPu22.Text = ""
        TPu23.Text = ""
        TPu24.Text = ""
        TPu25.Text = ""
        TPu26.Text = ""
        TPu27.Text = ""
        TPu28.Text = ""
        TPu29.Text = ""
        TPu30.Text = ""
        TQ1.Text = ""
        TQ2.Text = ""
        TQ3.Text = ""
        TQ4.Text = ""
        TQ5.Text = ""
        TQ6.Text = ""
        TQ7.Text = ""
        TQ8.Text = ""
        TQ9.Text = ""
        TQ10.Text = ""
        TQ11.Text = ""
        TQ12.Text = ""
        TQ13.Text = ""
        TQ14.Text = ""
        TQ15.Text = ""
        TQ16.Text = ""
        TQ17.Text = ""
        TQ18.Text = ""
        TQ19.Text = ""
        TQ20.Text = ""
        TQ21.Text = ""
        TQ22.Text = ""
        TQ23.Text = ""
        TQ24.Text = ""
        TQ25.Text = ""
        TQ26.Text = ""
        TQ27.Text = ""
        TQ28.Text = ""
        TQ29.Text = ""
        TQ30.Text = ""
        TT1.Text = ""
        TT2.Text = ""
        TT3.Text = ""
        TT4.Text = ""
        TT5.Text = ""
        TT6.Text = ""
        TT7.Text = ""
        TT8.Text = ""
        TT9.Text = ""
        TT10.Text = ""
        TT11.Text = ""
        TT12.Text = ""
        TT13.Text = ""
        TT14.Text = ""
        TT15.Text = ""
        TT16.Text = ""
        TT17.Text = ""
        TT18.Text = ""
        TT19.Text = ""
        TT20.Text = ""
        TT21.Text = ""
        TT22.Text = ""
        TT23.Text = ""
        TT24.Text = ""
        TT25.Text = ""
        TT26.Text = ""
        TT27.Text = ""
        TT28.Text = ""
        TT29.Text = ""
        TT30.Text = ""
        LabelDEnomination.Text = ""
        LabelAdresse1.Text = ""
        LabelAdresse2.Text = ""
        LabelTVA2.Text = ""
        LabelTTVA2.Text = ""
        LabelDF.Text = ""
        LabelDE.Text = ""
        LabelNumF.Text = ""
        LabelTHT.Text = ""
        LabelT.Text = ""
        LabelTTC.Text = ""
    End Sub
End Class
