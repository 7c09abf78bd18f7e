Partial Class DerEtaFact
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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer. 
    'Do not modify it using the code editor.
    Friend WithEvents LabelTOTAL1 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents LabelTVA1 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents LabelHTVA1 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents LabelAc As System.Windows.Forms.Label
    Friend WithEvents LabelAv As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents LabelRp As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(DerEtaFact))
        Me.LabelTOTAL1 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.LabelTVA1 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.LabelHTVA1 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.LabelAc = New System.Windows.Forms.Label
        Me.LabelAv = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.LabelRp = New System.Windows.Forms.Label
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'LabelTOTAL1
        '
        Me.LabelTOTAL1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelTOTAL1.Location = New System.Drawing.Point(136, 40)
        Me.LabelTOTAL1.Name = "LabelTOTAL1"
        Me.LabelTOTAL1.Size = New System.Drawing.Size(96, 16)
        Me.LabelTOTAL1.TabIndex = 20
        Me.LabelTOTAL1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Yellow
        Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label12.Location = New System.Drawing.Point(8, 40)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(128, 16)
        Me.Label12.TabIndex = 19
        Me.Label12.Text = "TOTAL:"
        '
        'LabelTVA1
        '
        Me.LabelTVA1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelTVA1.Location = New System.Drawing.Point(136, 24)
        Me.LabelTVA1.Name = "LabelTVA1"
        Me.LabelTVA1.Size = New System.Drawing.Size(96, 16)
        Me.LabelTVA1.TabIndex = 18
        Me.LabelTVA1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Yellow
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label10.Location = New System.Drawing.Point(8, 24)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(128, 16)
        Me.Label10.TabIndex = 17
        Me.Label10.Text = "TVA :"
        '
        'LabelHTVA1
        '
        Me.LabelHTVA1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelHTVA1.Location = New System.Drawing.Point(136, 8)
        Me.LabelHTVA1.Name = "LabelHTVA1"
        Me.LabelHTVA1.Size = New System.Drawing.Size(96, 16)
        Me.LabelHTVA1.TabIndex = 16
        Me.LabelHTVA1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Yellow
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label7.Location = New System.Drawing.Point(8, 8)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(128, 16)
        Me.Label7.TabIndex = 15
        Me.Label7.Text = "H.TVA :"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Yellow
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Location = New System.Drawing.Point(8, 72)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(128, 16)
        Me.Label1.TabIndex = 21
        Me.Label1.Text = " - ACOMPTE DE :"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Yellow
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Location = New System.Drawing.Point(8, 88)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(128, 16)
        Me.Label2.TabIndex = 22
        Me.Label2.Text = " - AVOIR DE :"
        '
        'LabelAc
        '
        Me.LabelAc.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelAc.Location = New System.Drawing.Point(136, 72)
        Me.LabelAc.Name = "LabelAc"
        Me.LabelAc.Size = New System.Drawing.Size(96, 16)
        Me.LabelAc.TabIndex = 23
        Me.LabelAc.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelAv
        '
        Me.LabelAv.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelAv.Location = New System.Drawing.Point(136, 88)
        Me.LabelAv.Name = "LabelAv"
        Me.LabelAv.Size = New System.Drawing.Size(96, 16)
        Me.LabelAv.TabIndex = 24
        Me.LabelAv.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Yellow
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.Location = New System.Drawing.Point(8, 120)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(128, 16)
        Me.Label5.TabIndex = 25
        Me.Label5.Text = "RESTE A PAYER :"
        '
        'LabelRp
        '
        Me.LabelRp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelRp.Location = New System.Drawing.Point(136, 120)
        Me.LabelRp.Name = "LabelRp"
        Me.LabelRp.Size = New System.Drawing.Size(96, 16)
        Me.LabelRp.TabIndex = 26
        Me.LabelRp.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Button2
        '
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.Image = CType(resources.GetObject("Button2.Image"), System.Drawing.Image)
        Me.Button2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button2.Location = New System.Drawing.Point(8, 160)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(96, 32)
        Me.Button2.TabIndex = 94
        Me.Button2.Text = "Annuler"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Image = CType(resources.GetObject("Button1.Image"), System.Drawing.Image)
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.Location = New System.Drawing.Point(136, 160)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(96, 32)
        Me.Button1.TabIndex = 95
        Me.Button1.Text = "Valider"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'DerEtaFact
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(242, 200)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.LabelRp)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.LabelAv)
        Me.Controls.Add(Me.LabelAc)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.LabelTOTAL1)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.LabelTVA1)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.LabelHTVA1)
        Me.Controls.Add(Me.Label7)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "DerEtaFact"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Résumé de la facturation."
        Me.ResumeLayout(False)

    End Sub

End Class
