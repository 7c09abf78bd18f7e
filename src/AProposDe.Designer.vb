Partial Class AProposDe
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

    Friend WithEvents ButtonQuitter As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents LabelEtat As System.Windows.Forms.Label
    Friend WithEvents ButtonActiver As System.Windows.Forms.Button
    Friend WithEvents ButtonAchat As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents ButtonPrix As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(AProposDe))
        Me.ButtonQuitter = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.LabelEtat = New System.Windows.Forms.Label()
        Me.ButtonActiver = New System.Windows.Forms.Button()
        Me.ButtonAchat = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.ButtonPrix = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'ButtonQuitter
        '
        Me.ButtonQuitter.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonQuitter.Location = New System.Drawing.Point(376, 240)
        Me.ButtonQuitter.Name = "ButtonQuitter"
        Me.ButtonQuitter.Size = New System.Drawing.Size(160, 24)
        Me.ButtonQuitter.TabIndex = 0
        Me.ButtonQuitter.Text = "Quitter"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Comic Sans MS", 48.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Blue
        Me.Label1.Location = New System.Drawing.Point(8, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(536, 64)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Obtalia"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Blue
        Me.Label2.Location = New System.Drawing.Point(136, 72)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(304, 24)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Transport et Software."
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Red
        Me.Label3.Location = New System.Drawing.Point(8, 112)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(536, 24)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "Fact.BE"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.ForeColor = System.Drawing.Color.Red
        Me.Label4.Location = New System.Drawing.Point(320, 120)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(112, 16)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "ver 1.0"
        '
        'LabelEtat
        '
        Me.LabelEtat.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelEtat.Location = New System.Drawing.Point(136, 144)
        Me.LabelEtat.Name = "LabelEtat"
        Me.LabelEtat.Size = New System.Drawing.Size(304, 24)
        Me.LabelEtat.TabIndex = 5
        Me.LabelEtat.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ButtonActiver
        '
        Me.ButtonActiver.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonActiver.Enabled = False
        Me.ButtonActiver.Location = New System.Drawing.Point(8, 240)
        Me.ButtonActiver.Name = "ButtonActiver"
        Me.ButtonActiver.Size = New System.Drawing.Size(160, 24)
        Me.ButtonActiver.TabIndex = 6
        Me.ButtonActiver.Text = "Entrer un code d'activation"
        '
        'ButtonAchat
        '
        Me.ButtonAchat.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonAchat.Enabled = False
        Me.ButtonAchat.Location = New System.Drawing.Point(192, 240)
        Me.ButtonAchat.Name = "ButtonAchat"
        Me.ButtonAchat.Size = New System.Drawing.Size(160, 24)
        Me.ButtonAchat.TabIndex = 7
        Me.ButtonAchat.Text = "Acheter en ligne"
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Gray
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.ForeColor = System.Drawing.Color.Yellow
        Me.Label5.Location = New System.Drawing.Point(8, 176)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(528, 48)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "Programmé par Jean Dupont, Obtalia est une dénomination d'indépendant enreg" & _
        "istrée au registre de commerce de Ville(Belgique) sous le numéro 00.000, TVA/n" & _
        "°ets : 0000.000.000.  Adresse : Rue Exemple 1 à 0000 Ville(Belgique). "
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button1
        '
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.Location = New System.Drawing.Point(8, 272)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(160, 24)
        Me.Button1.TabIndex = 9
        Me.Button1.Text = "Nous envoyer un mail"
        '
        'ButtonPrix
        '
        Me.ButtonPrix.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonPrix.Location = New System.Drawing.Point(376, 272)
        Me.ButtonPrix.Name = "ButtonPrix"
        Me.ButtonPrix.Size = New System.Drawing.Size(160, 24)
        Me.ButtonPrix.TabIndex = 10
        Me.ButtonPrix.Text = "Prix actuel"
        '
        'Button2
        '
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2.Location = New System.Drawing.Point(192, 272)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(160, 24)
        Me.Button2.TabIndex = 11
        Me.Button2.Text = "www.obtalia.example"
        '
        'AProposDe
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(546, 304)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.ButtonPrix)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.ButtonAchat)
        Me.Controls.Add(Me.ButtonActiver)
        Me.Controls.Add(Me.LabelEtat)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ButtonQuitter)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "AProposDe"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "A propos de."
        Me.ResumeLayout(False)

    End Sub

End Class
