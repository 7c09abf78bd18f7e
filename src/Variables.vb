''' <summary>
''' Declares program-wide public fields for update text, invoice dates, totals and flags, plus
''' transit values of the VariableRecord types; each holds its type default until assigned.
''' </summary>
Module Variables
    '--------------------
    '           UPDATE
    '--------------------
#Region "Update"
    Public Version As String
    Public Code As String
    Public Log As String
#End Region

    '--------------------
    '       DUPLICATA
    '--------------------
#Region "duplicate"
    Public DateFact, DateExpire, DateActuelle As Date
    Public TVA, TotalHTVA, TotalTVA, TotalTVAC, TotalAPayer As Double
    Public Modifier As Boolean
    ''' <summary>
    ''' Byte limits this and NumDeLigne to 0 through 255.
    ''' </summary>
    Public LigneFactActive As Byte
    Public NbreDeCopie As Double
#End Region
    Public LigneTransit, LigneTransitFact As FactureLigne
    Public RemTransit As String
    Public NumDeLigne As Byte
End Module
