Option Strict Off
Option Explicit On

Public Class InCode
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()

        'Cet appel est requis par le Concepteur Windows Form
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' On a match with Generation's result, sets Version, writes the login and code to Code.tsf in
    ''' the current folder, and removes FBEACT.DLL from the system folder; otherwise sets Version to
    ''' the other value. Both branches close the form.
    ''' </summary>
    Private Sub ButtonActiver_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonActiver.Click
        Dim CodeComparaison As String
        Dim chemin_encour As String
        Dim chem_window As String
        chemin_encour = CurDir()
        chem_window = Environment.SystemDirectory
        If chem_window = "" Then chem_window = Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData)
        CodeComparaison = Generation()
        ' Generation returns "0" for a login of fewer than five characters, so that case never
        ' activates.
        If CodeComparaison <> "0" And CodeComparaison = TextCode.Text Then ' "0" : login refuse par Generation
            Version = "Fact1-CP"
            MsgBox("Produit activé, vous devez redémarrez le logiciel pour activer totalement celui-ci.", MsgBoxStyle.Information)
            ' Written before ChDir, so Code.tsf lands in the directory that was current on entry.
            FileOpen(1, "Code.tsf", OpenMode.Output, OpenAccess.Write)
            PrintLine(1, TextLog.Text)
            PrintLine(1, TextCode.Text)
            FileClose(1)
            ChDir(chem_window)
            Try
                ' Opening first throws if the file is absent; the empty Catch then skips Kill.
                FileOpen(1, "FBEACT.DLL", OpenMode.Input, OpenAccess.Read)
                FileClose(1)
                Kill("FBEACT.DLL")
            Catch ex As Exception
            End Try
            ' Restores the saved directory so later relative paths resolve as before.
            ChDir(chemin_encour)
            Close()
        Else
            Version = "Fact1-SH"
            MsgBox("Les informations d'activations fournies ne sont pas valables.", MsgBoxStyle.Critical)
            Close()
        End If
    End Sub

    ''' <summary>
    ''' Derives the expected code from the first five login characters only; characters beyond the
    ''' fifth are ignored.
    ''' </summary>
    Private Function Generation() As String
        Dim CodeLog(5) As String
        Dim CodeLogT(10) As String
        Dim CodeIm, Termine As String
        Dim I As Byte
        Dim CodeP, somme1, somme2 As Double
        Dim Log As String
        Log = TextLog.Text
        If Len(Log) < 5 Then
            MsgBox("Opération invalide.", MsgBoxStyle.Critical)
            Generation = "0"
        Else
            CodeLog(1) = Mid(Log, 1, 1)
            CodeLog(2) = Mid(Log, 2, 1)
            CodeLog(3) = Mid(Log, 3, 1)
            CodeLog(4) = Mid(Log, 4, 1)
            CodeLog(5) = Mid(Log, 5, 1)
            ' Reorders those characters into ten. For "ABCDE" this gives "CAECBDAEDA".
            CodeIm = CodeLog(3) _
              + CodeLog(1) _
              + CodeLog(5) _
              + CodeLog(3) _
              + CodeLog(2) _
              + CodeLog(4) _
              + CodeLog(1) _
              + CodeLog(5) _
              + CodeLog(4) _
              + CodeLog(1)
            For I = 1 To 10
                ' Stores each character's ASCII code as text in slots 1 to 10; Option Strict Off
                ' converts them back for the sums.
                CodeLogT(I) = Asc(Mid(CodeIm, I, 1))
            Next
            'Somme des 10
            somme1 = 0
            For I = 1 To 10
                somme1 = somme1 + CodeLogT(I)
            Next
            somme2 = 0
            somme2 = somme1 + (CodeLogT(5) + CodeLogT(2)) * 9
            CodeP = 0
            ' Tracing "ABCDE": somme1 = 669, somme2 = 669 + (66+65)*9 = 1848, CodeP = 3696 - 669 +
            ' 67*5 = 3362, so the result is "669-1848-3362".
            CodeP = (somme2 * 2) - somme1 + (CodeLogT(4) * 5)
            Termine = ""
            Termine = somme1 & "-" & somme2 & "-" & CodeP
            Generation = Termine
        End If
        Exit Function
    End Function
End Class
