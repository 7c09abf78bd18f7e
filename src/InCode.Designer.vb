Partial Class InCode
    Inherits System.Windows.Forms.Form

    'La méthode substituée Dispose du formulaire pour nettoyer la liste des composants.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not components Is Nothing Then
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
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TextLog As System.Windows.Forms.TextBox
    Friend WithEvents TextCode As System.Windows.Forms.TextBox
    Friend WithEvents ButtonActiver As System.Windows.Forms.Button
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(InCode))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TextLog = New System.Windows.Forms.TextBox()
        Me.TextCode = New System.Windows.Forms.TextBox()
        Me.ButtonActiver = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(16, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(56, 24)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Login :"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(16, 56)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(56, 24)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Code :"
        '
        'TextLog
        '
        Me.TextLog.Location = New System.Drawing.Point(80, 16)
        Me.TextLog.Name = "TextLog"
        Me.TextLog.Size = New System.Drawing.Size(240, 20)
        Me.TextLog.TabIndex = 2
        Me.TextLog.Text = ""
        '
        'TextCode
        '
        Me.TextCode.Location = New System.Drawing.Point(80, 56)
        Me.TextCode.Name = "TextCode"
        Me.TextCode.Size = New System.Drawing.Size(240, 20)
        Me.TextCode.TabIndex = 3
        Me.TextCode.Text = ""
        '
        'ButtonActiver
        '
        Me.ButtonActiver.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonActiver.Location = New System.Drawing.Point(352, 32)
        Me.ButtonActiver.Name = "ButtonActiver"
        Me.ButtonActiver.Size = New System.Drawing.Size(104, 32)
        Me.ButtonActiver.TabIndex = 4
        Me.ButtonActiver.Text = "Activer"
        '
        'InCode
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(466, 88)
        Me.Controls.Add(Me.ButtonActiver)
        Me.Controls.Add(Me.TextCode)
        Me.Controls.Add(Me.TextLog)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "InCode"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Activation de votre produit, veuillez introduire votre login et code."
        Me.ResumeLayout(False)

    End Sub
End Class
