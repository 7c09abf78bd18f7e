Partial Public Class Factures
    Inherits System.Windows.Forms.Form

    Private Sub TDate1_click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TDate1.Click
        Dim F As New ModifFact

        ' Chargement des données de la ligne
        LigneTransit.DateLigne = TDate1.Text
        ' LigneTransit must be fully loaded before ShowDialog. After the dialog returns, its
        ' fields are read back as the result.
        LigneTransit.Reference = TRef1.Text
        LigneTransit.Description = Tdes1.Text
        ' Each numeric field is converted in its own Try, so one bad field does not zero the
        ' others. Empty text from a cleared line, or anything CDbl rejects, including overflow,
        ' becomes 0.
        Try
            LigneTransit.PU = CDbl(TPu1.Text)
        Catch
            LigneTransit.PU = 0
        End Try
        ' A quantity of 0 here means the line is cleared when the dialog returns, unless the
        ' dialog sets a nonzero quantity.
        Try
            LigneTransit.Q = CDbl(TQ1.Text)
        Catch
            LigneTransit.Q = 0
        End Try
        ' The total is taken as shown and as returned. It is never recomputed from PU and Q in
        ' this form.
        Try
            LigneTransit.T = CDbl(TT1.Text)
        Catch
            LigneTransit.T = 0
        End Try

        ' Ouverture de la fenetre de modif
        F.ShowDialog()

        ' On lance la capture que si une ligne a été saisie
        If LigneTransit.Q <> 0 Then

            ' Remplissage des champs 
            TDate1.Text = LigneTransit.DateLigne
            ' Any nonzero quantity, negative included, writes the whole line back.
            TRef1.Text = LigneTransit.Reference
            Tdes1.Text = LigneTransit.Description
            ' PU and T go through CStr first. FormatCurrency below then reads that string back as
            ' a number in the current culture.
            TPu1.Text = CStr(LigneTransit.PU)
            ' Quantity stays plain CStr text, without currency formatting.
            TQ1.Text = CStr(LigneTransit.Q)
            TT1.Text = CStr(LigneTransit.T)

            'Mise au format monétaire
            TPu1.Text = FormatCurrency(TPu1.Text, 2)
            ' Two decimals: a total of 12.5 shows as 12.50 with the culture's currency symbol.
            ' This formatted text is what CDbl reads on the next click.
            TT1.Text = FormatCurrency(TT1.Text, 2)

        Else

            ' On sauvegarde des lignes vides
            TPu1.Text = ""
            ' Q of 0 after the dialog, whether from an empty, zero or unreadable quantity, blanks
            ' all six fields, including date, reference and description.
            TQ1.Text = ""
            TT1.Text = ""
            TDate1.Text = ""
            TRef1.Text = ""
            Tdes1.Text = ""

        End If
    End Sub

    Private Sub TDate2_click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TDate2.Click
        Dim F As New ModifFact

        ' Chargement des données de la ligne
        LigneTransit.DateLigne = TDate2.Text
        LigneTransit.Reference = TRef2.Text
        LigneTransit.Description = Tdes2.Text
        Try
            LigneTransit.PU = CDbl(TPu2.Text)
        Catch
            LigneTransit.PU = 0
        End Try
        Try
            LigneTransit.Q = CDbl(TQ2.Text)
        Catch
            LigneTransit.Q = 0
        End Try
        Try
            LigneTransit.T = CDbl(TT2.Text)
        Catch
            LigneTransit.T = 0
        End Try

        ' Ouverture de la fenetre de modif
        F.ShowDialog()

        ' On lance la capture que si une ligne a été saisie
        If LigneTransit.Q <> 0 Then

            ' Remplissage des champs 
            TDate2.Text = LigneTransit.DateLigne
            TRef2.Text = LigneTransit.Reference
            Tdes2.Text = LigneTransit.Description
            TPu2.Text = CStr(LigneTransit.PU)
            TQ2.Text = CStr(LigneTransit.Q)
            TT2.Text = CStr(LigneTransit.T)

            'Mise au format monétaire
            TPu2.Text = FormatCurrency(TPu2.Text, 2)
            TT2.Text = FormatCurrency(TT2.Text, 2)

        Else

            ' On sauvegarde des lignes vides
            TPu2.Text = ""
            TQ2.Text = ""
            TT2.Text = ""
            TDate2.Text = ""
            TRef2.Text = ""
            Tdes2.Text = ""

        End If

    End Sub

    Private Sub TDate3_click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TDate3.Click
        Dim F As New ModifFact

        ' Chargement des données de la ligne
        LigneTransit.DateLigne = TDate3.Text
        LigneTransit.Reference = TRef3.Text
        LigneTransit.Description = Tdes3.Text
        Try
            LigneTransit.PU = CDbl(TPu3.Text)
        Catch
            LigneTransit.PU = 0
        End Try
        Try
            LigneTransit.Q = CDbl(TQ3.Text)
        Catch
            LigneTransit.Q = 0
        End Try
        Try
            LigneTransit.T = CDbl(TT3.Text)
        Catch
            LigneTransit.T = 0
        End Try

        ' Ouverture de la fenetre de modif
        F.ShowDialog()

        ' On lance la capture que si une ligne a été saisie
        If LigneTransit.Q <> 0 Then

            ' Remplissage des champs 
            TDate3.Text = LigneTransit.DateLigne
            TRef3.Text = LigneTransit.Reference
            Tdes3.Text = LigneTransit.Description
            TPu3.Text = CStr(LigneTransit.PU)
            TQ3.Text = CStr(LigneTransit.Q)
            TT3.Text = CStr(LigneTransit.T)

            'Mise au format monétaire
            TPu3.Text = FormatCurrency(TPu3.Text, 2)
            TT3.Text = FormatCurrency(TT3.Text, 2)

        Else

            ' On sauvegarde des lignes vides
            TPu3.Text = ""
            TQ3.Text = ""
            TT3.Text = ""
            TDate3.Text = ""
            TRef3.Text = ""
            Tdes3.Text = ""

        End If
    End Sub

    Private Sub TDate4_click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TDate4.Click
        Dim F As New ModifFact

        ' Chargement des données de la ligne
        LigneTransit.DateLigne = TDate4.Text
        LigneTransit.Reference = TRef4.Text
        LigneTransit.Description = Tdes4.Text
        Try
            LigneTransit.PU = CDbl(TPu4.Text)
        Catch
            LigneTransit.PU = 0
        End Try
        Try
            LigneTransit.Q = CDbl(TQ4.Text)
        Catch
            LigneTransit.Q = 0
        End Try
        Try
            LigneTransit.T = CDbl(TT4.Text)
        Catch
            LigneTransit.T = 0
        End Try

        ' Ouverture de la fenetre de modif
        F.ShowDialog()

        ' On lance la capture que si une ligne a été saisie
        If LigneTransit.Q <> 0 Then

            ' Remplissage des champs 
            TDate4.Text = LigneTransit.DateLigne
            TRef4.Text = LigneTransit.Reference
            Tdes4.Text = LigneTransit.Description
            TPu4.Text = CStr(LigneTransit.PU)
            TQ4.Text = CStr(LigneTransit.Q)
            TT4.Text = CStr(LigneTransit.T)

            'Mise au format monétaire
            TPu4.Text = FormatCurrency(TPu4.Text, 2)
            TT4.Text = FormatCurrency(TT4.Text, 2)

        Else

            ' On sauvegarde des lignes vides
            TPu4.Text = ""
            TQ4.Text = ""
            TT4.Text = ""
            TDate4.Text = ""
            TRef4.Text = ""
            Tdes4.Text = ""

        End If
    End Sub

    Private Sub TDate5_click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TDate5.Click
        Dim F As New ModifFact

        ' Chargement des données de la ligne
        LigneTransit.DateLigne = TDate5.Text
        LigneTransit.Reference = TRef5.Text
        LigneTransit.Description = Tdes5.Text
        Try
            LigneTransit.PU = CDbl(TPu5.Text)
        Catch
            LigneTransit.PU = 0
        End Try
        Try
            LigneTransit.Q = CDbl(TQ5.Text)
        Catch
            LigneTransit.Q = 0
        End Try
        Try
            LigneTransit.T = CDbl(TT5.Text)
        Catch
            LigneTransit.T = 0
        End Try

        ' Ouverture de la fenetre de modif
        F.ShowDialog()

        ' On lance la capture que si une ligne a été saisie
        If LigneTransit.Q <> 0 Then

            ' Remplissage des champs 
            TDate5.Text = LigneTransit.DateLigne
            TRef5.Text = LigneTransit.Reference
            Tdes5.Text = LigneTransit.Description
            TPu5.Text = CStr(LigneTransit.PU)
            TQ5.Text = CStr(LigneTransit.Q)
            TT5.Text = CStr(LigneTransit.T)

            'Mise au format monétaire
            TPu5.Text = FormatCurrency(TPu5.Text, 2)
            TT5.Text = FormatCurrency(TT5.Text, 2)

        Else

            ' On sauvegarde des lignes vides
            TPu5.Text = ""
            TQ5.Text = ""
            TT5.Text = ""
            TDate5.Text = ""
            TRef5.Text = ""
            Tdes5.Text = ""

        End If
    End Sub

    Private Sub TDate6_click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TDate6.Click
        Dim F As New ModifFact

        ' Chargement des données de la ligne
        LigneTransit.DateLigne = TDate6.Text
        LigneTransit.Reference = TRef6.Text
        LigneTransit.Description = Tdes6.Text
        Try
            LigneTransit.PU = CDbl(TPu6.Text)
        Catch
            LigneTransit.PU = 0
        End Try
        Try
            LigneTransit.Q = CDbl(TQ6.Text)
        Catch
            LigneTransit.Q = 0
        End Try
        Try
            LigneTransit.T = CDbl(TT6.Text)
        Catch
            LigneTransit.T = 0
        End Try

        ' Ouverture de la fenetre de modif
        F.ShowDialog()

        ' On lance la capture que si une ligne a été saisie
        If LigneTransit.Q <> 0 Then

            ' Remplissage des champs 
            TDate6.Text = LigneTransit.DateLigne
            TRef6.Text = LigneTransit.Reference
            Tdes6.Text = LigneTransit.Description
            TPu6.Text = CStr(LigneTransit.PU)
            TQ6.Text = CStr(LigneTransit.Q)
            TT6.Text = CStr(LigneTransit.T)

            'Mise au format monétaire
            TPu6.Text = FormatCurrency(TPu6.Text, 2)
            TT6.Text = FormatCurrency(TT6.Text, 2)
        Else

            ' On sauvegarde des lignes vides
            TPu6.Text = ""
            TQ6.Text = ""
            TT6.Text = ""
            TDate6.Text = ""
            TRef6.Text = ""
            Tdes6.Text = ""

        End If
    End Sub

    Private Sub TDate7_click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TDate7.Click
        Dim F As New ModifFact

        ' Chargement des données de la ligne
        LigneTransit.DateLigne = TDate7.Text
        LigneTransit.Reference = TRef7.Text
        LigneTransit.Description = Tdes7.Text
        Try
            LigneTransit.PU = CDbl(TPu7.Text)
        Catch
            LigneTransit.PU = 0
        End Try
        Try
            LigneTransit.Q = CDbl(TQ7.Text)
        Catch
            LigneTransit.Q = 0
        End Try
        Try
            LigneTransit.T = CDbl(TT7.Text)
        Catch
            LigneTransit.T = 0
        End Try

        ' Ouverture de la fenetre de modif
        F.ShowDialog()

        ' On lance la capture que si une ligne a été saisie
        If LigneTransit.Q <> 0 Then

            ' Remplissage des champs 
            TDate7.Text = LigneTransit.DateLigne
            TRef7.Text = LigneTransit.Reference
            Tdes7.Text = LigneTransit.Description
            TPu7.Text = CStr(LigneTransit.PU)
            TQ7.Text = CStr(LigneTransit.Q)
            TT7.Text = CStr(LigneTransit.T)

            'Mise au format monétaire
            TPu7.Text = FormatCurrency(TPu7.Text, 2)
            TT7.Text = FormatCurrency(TT7.Text, 2)

        Else

            ' On sauvegarde des lignes vides
            TPu7.Text = ""
            TQ7.Text = ""
            TT7.Text = ""
            TDate7.Text = ""
            TRef7.Text = ""
            Tdes7.Text = ""

        End If
    End Sub

    Private Sub TDate8_click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TDate8.Click
        Dim F As New ModifFact

        ' Chargement des données de la ligne
        LigneTransit.DateLigne = TDate8.Text
        LigneTransit.Reference = TRef8.Text
        LigneTransit.Description = Tdes8.Text
        Try
            LigneTransit.PU = CDbl(TPu8.Text)
        Catch
            LigneTransit.PU = 0
        End Try
        Try
            LigneTransit.Q = CDbl(TQ8.Text)
        Catch
            LigneTransit.Q = 0
        End Try
        Try
            LigneTransit.T = CDbl(TT8.Text)
        Catch
            LigneTransit.T = 0
        End Try

        ' Ouverture de la fenetre de modif
        F.ShowDialog()

        ' On lance la capture que si une ligne a été saisie
        If LigneTransit.Q <> 0 Then

            ' Remplissage des champs 
            TDate8.Text = LigneTransit.DateLigne
            TRef8.Text = LigneTransit.Reference
            Tdes8.Text = LigneTransit.Description
            TPu8.Text = CStr(LigneTransit.PU)
            TQ8.Text = CStr(LigneTransit.Q)
            TT8.Text = CStr(LigneTransit.T)

            'Mise au format monétaire
            TPu8.Text = FormatCurrency(TPu8.Text, 2)
            TT8.Text = FormatCurrency(TT8.Text, 2)

        Else

            ' On sauvegarde des lignes vides
            TPu8.Text = ""
            TQ8.Text = ""
            TT8.Text = ""
            TDate8.Text = ""
            TRef8.Text = ""
            Tdes8.Text = ""

        End If
    End Sub

    Private Sub TDate10_click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TDate10.Click
        Dim F As New ModifFact

        ' Chargement des données de la ligne
        LigneTransit.DateLigne = TDate10.Text
        LigneTransit.Reference = TRef10.Text
        LigneTransit.Description = Tdes10.Text
        Try
            LigneTransit.PU = CDbl(TPu10.Text)
        Catch
            LigneTransit.PU = 0
        End Try
        Try
            LigneTransit.Q = CDbl(TQ10.Text)
        Catch
            LigneTransit.Q = 0
        End Try
        Try
            LigneTransit.T = CDbl(TT10.Text)
        Catch
            LigneTransit.T = 0
        End Try

        ' Ouverture de la fenetre de modif
        F.ShowDialog()

        ' On lance la capture que si une ligne a été saisie
        If LigneTransit.Q <> 0 Then

            ' Remplissage des champs 
            TDate10.Text = LigneTransit.DateLigne
            TRef10.Text = LigneTransit.Reference
            Tdes10.Text = LigneTransit.Description
            TPu10.Text = CStr(LigneTransit.PU)
            TQ10.Text = CStr(LigneTransit.Q)
            TT10.Text = CStr(LigneTransit.T)

            'Mise au format monétaire
            TPu10.Text = FormatCurrency(TPu10.Text, 2)
            TT10.Text = FormatCurrency(TT10.Text, 2)

        Else

            ' On sauvegarde des lignes vides
            TPu10.Text = ""
            TQ10.Text = ""
            TT10.Text = ""
            TDate10.Text = ""
            TRef10.Text = ""
            Tdes10.Text = ""

        End If
    End Sub

    Private Sub TDate9_click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TDate9.Click
        Dim F As New ModifFact

        ' Chargement des données de la ligne
        LigneTransit.DateLigne = TDate9.Text
        LigneTransit.Reference = TRef9.Text
        LigneTransit.Description = Tdes9.Text
        Try
            LigneTransit.PU = CDbl(TPu9.Text)
        Catch
            LigneTransit.PU = 0
        End Try
        Try
            LigneTransit.Q = CDbl(TQ9.Text)
        Catch
            LigneTransit.Q = 0
        End Try
        Try
            LigneTransit.T = CDbl(TT9.Text)
        Catch
            LigneTransit.T = 0
        End Try

        ' Ouverture de la fenetre de modif
        F.ShowDialog()

        ' On lance la capture que si une ligne a été saisie
        If LigneTransit.Q <> 0 Then

            ' Remplissage des champs 
            TDate9.Text = LigneTransit.DateLigne
            TRef9.Text = LigneTransit.Reference
            Tdes9.Text = LigneTransit.Description
            TPu9.Text = CStr(LigneTransit.PU)
            TQ9.Text = CStr(LigneTransit.Q)
            TT9.Text = CStr(LigneTransit.T)

            'Mise au format monétaire
            TPu9.Text = FormatCurrency(TPu9.Text, 2)
            TT9.Text = FormatCurrency(TT9.Text, 2)

        Else

            ' On sauvegarde des lignes vides
            TPu9.Text = ""
            TQ9.Text = ""
            TT9.Text = ""
            TDate9.Text = ""
            TRef9.Text = ""
            Tdes9.Text = ""

        End If
    End Sub
End Class
