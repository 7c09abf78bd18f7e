''' <summary>
''' Holds the program's shared invoice and client data as public module fields. Client and
''' ClientFacture are ClientClient records, and Facture joins a Details header with a FactureContenu
''' body of thirty fixed line slots, each a FactureLigne. These are structures, so assigning one to
''' another copies its values, and a changed copy must be assigned back to the module field to take
''' effect.
''' </summary>
Module VariableRecord
    Public Client As ClientClient
    Public ClientFacture As ClientClient
    Public Facture As FactFacture

    Structure FactFacture
        Dim FactDetails As Details
        Dim FactContenu As FactureContenu
    End Structure 'facture


    Structure Details
        'détail facture
        Dim DateFacture As Date
        Dim DateExpiry As Date
        'TVA
        Dim TauxTva As Double
        Dim TVA As Double
        'HTVA
        Dim HTVA As Double
        'TVAC
        Dim Total As Double
        'A payer donc après acompte, etc
        Dim TotalAPayer As Double
        Dim NumFact As String
        Dim Denomination As String 'FactDen1
        Dim Adresse1 As String     'FactFact21
        Dim Adresse2 As String     'FactFact22
        Dim TVANum As String
        'notes
        Dim Remarques As String
        'avoir
        Dim Avoir As Double
        'Acompte
        Dim Pourcentage As Integer
        Dim MontantPourcentage As Double
        Dim Accompte As Double
        'payement fact
        Dim ModePaiement As String
        'autre info
        Dim AutreNum1, AutreNum2, AutreNum3, AutreNum4 As Double
        Dim AutreChaine1, AutreChaine2, AutreChaine3, AutreChaine4 As String
    End Structure 'details

    Structure FactureContenu
        'lignes facture
        Dim Ligne1, Ligne2, Ligne3, Ligne4, Ligne5, Ligne6, Ligne7, Ligne8, Ligne9, Ligne10, Ligne11, Ligne12, Ligne13, Ligne14, Ligne15, Ligne16 As FactureLigne
        Dim Ligne17 As FactureLigne
        Dim Ligne18 As FactureLigne
        Dim Ligne19 As FactureLigne
        Dim Ligne20 As FactureLigne
        Dim Ligne21 As FactureLigne
        Dim Ligne22 As FactureLigne
        Dim Ligne23 As FactureLigne
        Dim Ligne24 As FactureLigne
        Dim Ligne25 As FactureLigne
        Dim Ligne26 As FactureLigne
        Dim Ligne27 As FactureLigne
        Dim Ligne28 As FactureLigne
        Dim Ligne29 As FactureLigne
        Dim Ligne30 As FactureLigne
    End Structure

    Structure FactureLigne
        ''' <summary>
        ''' The shared As clauses make DateLigne, Reference and Description Strings, and PU, Q and T
        ''' Doubles.
        ''' </summary>
        Dim DateLigne, Reference, Description As String
        Dim PU, Q, T As Double
    End Structure

    Structure ClientClient
        Dim Denomination As String
        Dim Nom As String
        Dim TVA As String
        Dim Rue As String
        Dim Ville As String
        Dim Pays As String
        Dim Tel As String
        Dim Fax As String
        Dim Mail As String
        Dim Internet As String
        Dim Remarques As String
        Dim NumCli As String
    End Structure
End Module
