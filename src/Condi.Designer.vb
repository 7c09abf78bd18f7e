Partial Class Condi
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents TextConditions As System.Windows.Forms.TextBox
    Friend WithEvents ButtonFermer As System.Windows.Forms.Button
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.TextConditions = New System.Windows.Forms.TextBox()
        Me.ButtonFermer = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'TextConditions
        '
        Me.TextConditions.Location = New System.Drawing.Point(8, 8)
        Me.TextConditions.Multiline = True
        Me.TextConditions.Name = "TextConditions"
        Me.TextConditions.ReadOnly = True
        Me.TextConditions.Size = New System.Drawing.Size(416, 160)
        Me.TextConditions.TabIndex = 1
        Me.TextConditions.Text = "Conditions d'utilisation." & vbCrLf & vbCrLf & _
            "Ceci est la version standard du logiciel. La version de démonstration est complète, " & _
            "mais son utilisation est limitée à 15 jours à partir de la première mise en route." & vbCrLf & vbCrLf & _
            "Passé ce délai, vous devez acquérir la licence si vous désirez poursuivre son utilisation, " & _
            "puis activer le produit avec votre login et votre code d'activation depuis le bouton 'A propos de'."
        '
        'ButtonFermer
        '
        Me.ButtonFermer.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonFermer.Location = New System.Drawing.Point(320, 176)
        Me.ButtonFermer.Name = "ButtonFermer"
        Me.ButtonFermer.Size = New System.Drawing.Size(104, 24)
        Me.ButtonFermer.TabIndex = 0
        Me.ButtonFermer.Text = "Fermer"
        '
        'Condi
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(432, 208)
        Me.Controls.Add(Me.ButtonFermer)
        Me.Controls.Add(Me.TextConditions)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "Condi"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Conditions d'utilisation."
        Me.ResumeLayout(False)

    End Sub

End Class
