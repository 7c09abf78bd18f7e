Partial Class LigneFact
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

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextDate As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TextRef As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TextDes As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TextPU As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TextQ As System.Windows.Forms.TextBox
    Friend WithEvents ButtonValider As System.Windows.Forms.Button
    Friend WithEvents ButtonAnnuler As System.Windows.Forms.Button
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TextDate = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TextRef = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TextDes = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TextPU = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TextQ = New System.Windows.Forms.TextBox()
        Me.ButtonValider = New System.Windows.Forms.Button()
        Me.ButtonAnnuler = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(8, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(96, 16)
        Me.Label1.TabIndex = 10
        Me.Label1.Text = "Date :"
        '
        'TextDate
        '
        Me.TextDate.Location = New System.Drawing.Point(104, 16)
        Me.TextDate.Name = "TextDate"
        Me.TextDate.Size = New System.Drawing.Size(96, 20)
        Me.TextDate.TabIndex = 0
        Me.TextDate.Text = ""
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(8, 46)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(96, 16)
        Me.Label2.TabIndex = 11
        Me.Label2.Text = "Référence :"
        '
        'TextRef
        '
        Me.TextRef.Location = New System.Drawing.Point(104, 44)
        Me.TextRef.Name = "TextRef"
        Me.TextRef.Size = New System.Drawing.Size(160, 20)
        Me.TextRef.TabIndex = 1
        Me.TextRef.Text = ""
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(8, 74)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(96, 16)
        Me.Label3.TabIndex = 12
        Me.Label3.Text = "Description :"
        '
        'TextDes
        '
        Me.TextDes.Location = New System.Drawing.Point(104, 72)
        Me.TextDes.Name = "TextDes"
        Me.TextDes.Size = New System.Drawing.Size(360, 20)
        Me.TextDes.TabIndex = 2
        Me.TextDes.Text = ""
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(8, 102)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(96, 16)
        Me.Label4.TabIndex = 13
        Me.Label4.Text = "Prix unitaire :"
        '
        'TextPU
        '
        Me.TextPU.Location = New System.Drawing.Point(104, 100)
        Me.TextPU.Name = "TextPU"
        Me.TextPU.Size = New System.Drawing.Size(96, 20)
        Me.TextPU.TabIndex = 3
        Me.TextPU.Text = ""
        Me.TextPU.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(8, 130)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(96, 16)
        Me.Label5.TabIndex = 14
        Me.Label5.Text = "Quantité :"
        '
        'TextQ
        '
        Me.TextQ.Location = New System.Drawing.Point(104, 128)
        Me.TextQ.Name = "TextQ"
        Me.TextQ.Size = New System.Drawing.Size(96, 20)
        Me.TextQ.TabIndex = 4
        Me.TextQ.Text = ""
        Me.TextQ.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ButtonValider
        '
        Me.ButtonValider.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonValider.Location = New System.Drawing.Point(256, 160)
        Me.ButtonValider.Name = "ButtonValider"
        Me.ButtonValider.Size = New System.Drawing.Size(96, 24)
        Me.ButtonValider.TabIndex = 5
        Me.ButtonValider.Text = "Valider"
        '
        'ButtonAnnuler
        '
        Me.ButtonAnnuler.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonAnnuler.Location = New System.Drawing.Point(360, 160)
        Me.ButtonAnnuler.Name = "ButtonAnnuler"
        Me.ButtonAnnuler.Size = New System.Drawing.Size(96, 24)
        Me.ButtonAnnuler.TabIndex = 6
        Me.ButtonAnnuler.Text = "Annuler"
        '
        'LigneFact
        '
        Me.AcceptButton = Me.ButtonValider
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.CancelButton = Me.ButtonAnnuler
        Me.ClientSize = New System.Drawing.Size(472, 192)
        Me.Controls.Add(Me.ButtonAnnuler)
        Me.Controls.Add(Me.ButtonValider)
        Me.Controls.Add(Me.TextDate)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TextRef)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TextDes)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TextPU)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.TextQ)
        Me.Controls.Add(Me.Label5)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "LigneFact"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ligne de facture."
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
