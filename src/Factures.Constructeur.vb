' Windows Forms form whose constructor runs InitializeComponent; explicit disposal releases
' components, when set, before the base form's own Dispose runs.
Partial Public Class Factures
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

End Class
