Imports System.Windows.Forms
Imports System.Drawing
Imports System.Data.OleDb

Partial Public Class Factures
    Inherits System.Windows.Forms.Form

    Private Sub Button6_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Try
            ' Resolved against the current working directory, not necessarily the executable's
            ' folder.
            Process.Start("aide.htm")
        Catch
            ' Every exception shows this message, not only a missing file.
            MsgBox("Fichier d'aide introuvable.", MsgBoxStyle.Critical)
        End Try
    End Sub

End Class
