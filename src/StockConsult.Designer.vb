Partial Class StockConsult
    Inherits System.Windows.Forms.Form

    Friend WithEvents PanelStock As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents TextBoxRecherche As System.Windows.Forms.TextBox
    Friend WithEvents ListBoxAlpha As System.Windows.Forms.ListBox
    Friend WithEvents ListBoxRef As System.Windows.Forms.ListBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TextBoxPrix As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxQ As System.Windows.Forms.TextBox
    Friend WithEvents ButtonEnvoyerFact As System.Windows.Forms.Button
    Friend WithEvents ButRechercheD As System.Windows.Forms.Button
    Friend WithEvents ButRechercheR As System.Windows.Forms.Button

    'La méthode substituée Dispose du formulaire pour nettoyer la liste des composants.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.PanelStock = New System.Windows.Forms.Panel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ListBoxRef = New System.Windows.Forms.ListBox()
        Me.ListBoxAlpha = New System.Windows.Forms.ListBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.TextBoxRecherche = New System.Windows.Forms.TextBox()
        Me.ButRechercheD = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TextBoxPrix = New System.Windows.Forms.TextBox()
        Me.TextBoxQ = New System.Windows.Forms.TextBox()
        Me.ButtonEnvoyerFact = New System.Windows.Forms.Button()
        Me.ButRechercheR = New System.Windows.Forms.Button()
        Me.PanelStock.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelStock
        '
        Me.PanelStock.BackColor = System.Drawing.SystemColors.Control
        Me.PanelStock.Controls.Add(Me.Label3)
        Me.PanelStock.Controls.Add(Me.Label2)
        Me.PanelStock.Controls.Add(Me.ListBoxRef)
        Me.PanelStock.Controls.Add(Me.ListBoxAlpha)
        Me.PanelStock.Location = New System.Drawing.Point(8, 24)
        Me.PanelStock.Name = "PanelStock"
        Me.PanelStock.Size = New System.Drawing.Size(592, 304)
        Me.PanelStock.TabIndex = 0
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(408, 8)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(112, 16)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "Réferences"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(16, 8)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(112, 16)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Descriptions"
        '
        'ListBoxRef
        '
        Me.ListBoxRef.Location = New System.Drawing.Point(408, 32)
        Me.ListBoxRef.Name = "ListBoxRef"
        Me.ListBoxRef.Size = New System.Drawing.Size(168, 251)
        Me.ListBoxRef.Sorted = True
        Me.ListBoxRef.TabIndex = 1
        '
        'ListBoxAlpha
        '
        Me.ListBoxAlpha.Location = New System.Drawing.Point(16, 32)
        Me.ListBoxAlpha.Name = "ListBoxAlpha"
        Me.ListBoxAlpha.Size = New System.Drawing.Size(376, 251)
        Me.ListBoxAlpha.Sorted = True
        Me.ListBoxAlpha.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(8, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(104, 24)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Aperçu du stock"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button1
        '
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.Location = New System.Drawing.Point(584, 0)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(24, 24)
        Me.Button1.TabIndex = 4
        Me.Button1.Text = "X"
        '
        'TextBoxRecherche
        '
        Me.TextBoxRecherche.Location = New System.Drawing.Point(120, 0)
        Me.TextBoxRecherche.Name = "TextBoxRecherche"
        Me.TextBoxRecherche.Size = New System.Drawing.Size(184, 20)
        Me.TextBoxRecherche.TabIndex = 5
        Me.TextBoxRecherche.Text = "Tapez votre recherche ici"
        '
        'ButRechercheD
        '
        Me.ButRechercheD.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButRechercheD.Location = New System.Drawing.Point(304, 0)
        Me.ButRechercheD.Name = "ButRechercheD"
        Me.ButRechercheD.Size = New System.Drawing.Size(128, 24)
        Me.ButRechercheD.TabIndex = 6
        Me.ButRechercheD.Text = "Recherche description"
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(8, 336)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(48, 16)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "Prix :"
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(184, 336)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(136, 16)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "Quantité demandée :"
        '
        'TextBoxPrix
        '
        Me.TextBoxPrix.Location = New System.Drawing.Point(56, 336)
        Me.TextBoxPrix.Name = "TextBoxPrix"
        Me.TextBoxPrix.ReadOnly = True
        Me.TextBoxPrix.Size = New System.Drawing.Size(72, 20)
        Me.TextBoxPrix.TabIndex = 9
        Me.TextBoxPrix.Text = "0,00€"
        Me.TextBoxPrix.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBoxQ
        '
        Me.TextBoxQ.Location = New System.Drawing.Point(320, 336)
        Me.TextBoxQ.Name = "TextBoxQ"
        Me.TextBoxQ.Size = New System.Drawing.Size(40, 20)
        Me.TextBoxQ.TabIndex = 10
        Me.TextBoxQ.Text = "0"
        Me.TextBoxQ.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ButtonEnvoyerFact
        '
        Me.ButtonEnvoyerFact.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonEnvoyerFact.Location = New System.Drawing.Point(392, 336)
        Me.ButtonEnvoyerFact.Name = "ButtonEnvoyerFact"
        Me.ButtonEnvoyerFact.Size = New System.Drawing.Size(176, 24)
        Me.ButtonEnvoyerFact.TabIndex = 11
        Me.ButtonEnvoyerFact.Text = "Envoyer dans la facture"
        '
        'ButRechercheR
        '
        Me.ButRechercheR.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButRechercheR.Location = New System.Drawing.Point(432, 0)
        Me.ButRechercheR.Name = "ButRechercheR"
        Me.ButRechercheR.Size = New System.Drawing.Size(128, 24)
        Me.ButRechercheR.TabIndex = 12
        Me.ButRechercheR.Text = "Recherche réference"
        '
        'StockConsult
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.Silver
        Me.ClientSize = New System.Drawing.Size(608, 368)
        Me.Controls.Add(Me.ButRechercheR)
        Me.Controls.Add(Me.ButtonEnvoyerFact)
        Me.Controls.Add(Me.TextBoxQ)
        Me.Controls.Add(Me.TextBoxPrix)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.ButRechercheD)
        Me.Controls.Add(Me.TextBoxRecherche)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PanelStock)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "StockConsult"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.PanelStock.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
