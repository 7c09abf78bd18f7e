<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ModuleDeFacturation
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

        Private components As System.ComponentModel.IContainer

        Friend WithEvents Button1 As System.Windows.Forms.Button
        Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
        Friend WithEvents Label1 As System.Windows.Forms.Label
        Friend WithEvents Label2 As System.Windows.Forms.Label
        Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
        Friend WithEvents Label3 As System.Windows.Forms.Label
        Friend WithEvents Label4 As System.Windows.Forms.Label
        Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
        Friend WithEvents Label5 As System.Windows.Forms.Label
        Friend WithEvents Label6 As System.Windows.Forms.Label
        Friend WithEvents Label7 As System.Windows.Forms.Label
        Friend WithEvents Label10 As System.Windows.Forms.Label
        Friend WithEvents Label12 As System.Windows.Forms.Label
        Friend WithEvents LabelHTVA1 As System.Windows.Forms.Label
        Friend WithEvents LabelTVA1 As System.Windows.Forms.Label
        Friend WithEvents LabelTOTAL1 As System.Windows.Forms.Label
        Friend WithEvents Button2 As System.Windows.Forms.Button
        Friend WithEvents Button3 As System.Windows.Forms.Button
        Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
        Friend WithEvents ComboBoxMP As System.Windows.Forms.ComboBox
        Friend WithEvents Label8 As System.Windows.Forms.Label
        Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
        Friend WithEvents Label9 As System.Windows.Forms.Label
        Friend WithEvents ComboBoxMention As System.Windows.Forms.ComboBox
        Friend WithEvents TextBoxMention As System.Windows.Forms.TextBox
        Friend WithEvents TextBoxMP As System.Windows.Forms.TextBox
        Friend WithEvents TextBoxPourcentage As System.Windows.Forms.TextBox
        Friend WithEvents TextBoxAvoir As System.Windows.Forms.TextBox
        Friend WithEvents TextBoxAccompte As System.Windows.Forms.TextBox
        <System.Diagnostics.DebuggerStepThrough()> _
        Private Sub InitializeComponent()
            Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(ModuleDeFacturation))
            Me.Button1 = New System.Windows.Forms.Button
            Me.GroupBox1 = New System.Windows.Forms.GroupBox
            Me.Label2 = New System.Windows.Forms.Label
            Me.TextBoxAvoir = New System.Windows.Forms.TextBox
            Me.Label1 = New System.Windows.Forms.Label
            Me.GroupBox2 = New System.Windows.Forms.GroupBox
            Me.Label3 = New System.Windows.Forms.Label
            Me.TextBoxPourcentage = New System.Windows.Forms.TextBox
            Me.Label4 = New System.Windows.Forms.Label
            Me.GroupBox3 = New System.Windows.Forms.GroupBox
            Me.Label5 = New System.Windows.Forms.Label
            Me.TextBoxAccompte = New System.Windows.Forms.TextBox
            Me.Label6 = New System.Windows.Forms.Label
            Me.Label7 = New System.Windows.Forms.Label
            Me.LabelHTVA1 = New System.Windows.Forms.Label
            Me.LabelTVA1 = New System.Windows.Forms.Label
            Me.Label10 = New System.Windows.Forms.Label
            Me.LabelTOTAL1 = New System.Windows.Forms.Label
            Me.Label12 = New System.Windows.Forms.Label
            Me.Button2 = New System.Windows.Forms.Button
            Me.Button3 = New System.Windows.Forms.Button
            Me.GroupBox4 = New System.Windows.Forms.GroupBox
            Me.TextBoxMP = New System.Windows.Forms.TextBox
            Me.Label8 = New System.Windows.Forms.Label
            Me.ComboBoxMP = New System.Windows.Forms.ComboBox
            Me.GroupBox5 = New System.Windows.Forms.GroupBox
            Me.TextBoxMention = New System.Windows.Forms.TextBox
            Me.ComboBoxMention = New System.Windows.Forms.ComboBox
            Me.Label9 = New System.Windows.Forms.Label
            Me.GroupBox1.SuspendLayout()
            Me.GroupBox2.SuspendLayout()
            Me.GroupBox3.SuspendLayout()
            Me.GroupBox4.SuspendLayout()
            Me.GroupBox5.SuspendLayout()
            Me.SuspendLayout()
            '
            'Button1
            '
            Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
            Me.Button1.DialogResult = System.Windows.Forms.DialogResult.Cancel
            Me.Button1.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Button1.Image = CType(resources.GetObject("Button1.Image"), System.Drawing.Image)
            Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
            Me.Button1.Location = New System.Drawing.Point(744, 328)
            Me.Button1.Name = "Button1"
            Me.Button1.Size = New System.Drawing.Size(96, 32)
            Me.Button1.TabIndex = 5
            Me.Button1.Text = "Annuler"
            Me.Button1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
            '
            'GroupBox1
            '
            Me.GroupBox1.Controls.Add(Me.Label2)
            Me.GroupBox1.Controls.Add(Me.TextBoxAvoir)
            Me.GroupBox1.Controls.Add(Me.Label1)
            Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.GroupBox1.Location = New System.Drawing.Point(8, 184)
            Me.GroupBox1.Name = "GroupBox1"
            Me.GroupBox1.Size = New System.Drawing.Size(424, 56)
            Me.GroupBox1.TabIndex = 6
            Me.GroupBox1.TabStop = False
            Me.GroupBox1.Text = "Avoir :"
            '
            'Label2
            '
            Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Label2.Location = New System.Drawing.Point(344, 24)
            Me.Label2.Name = "Label2"
            Me.Label2.Size = New System.Drawing.Size(24, 16)
            Me.Label2.TabIndex = 2
            Me.Label2.Text = "€"
            '
            'TextBoxAvoir
            '
            Me.TextBoxAvoir.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.TextBoxAvoir.Location = New System.Drawing.Point(280, 24)
            Me.TextBoxAvoir.Name = "TextBoxAvoir"
            Me.TextBoxAvoir.Size = New System.Drawing.Size(64, 20)
            Me.TextBoxAvoir.TabIndex = 1
            Me.TextBoxAvoir.Text = "0,00"
            Me.TextBoxAvoir.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
            '
            'Label1
            '
            Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Label1.Location = New System.Drawing.Point(8, 24)
            Me.Label1.Name = "Label1"
            Me.Label1.Size = New System.Drawing.Size(288, 16)
            Me.Label1.TabIndex = 0
            Me.Label1.Text = "Si votre client à encore un avoir en cour indiquez le ici :"
            '
            'GroupBox2
            '
            Me.GroupBox2.Controls.Add(Me.Label3)
            Me.GroupBox2.Controls.Add(Me.TextBoxPourcentage)
            Me.GroupBox2.Controls.Add(Me.Label4)
            Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.GroupBox2.Location = New System.Drawing.Point(8, 72)
            Me.GroupBox2.Name = "GroupBox2"
            Me.GroupBox2.Size = New System.Drawing.Size(424, 56)
            Me.GroupBox2.TabIndex = 7
            Me.GroupBox2.TabStop = False
            Me.GroupBox2.Text = "Remise (%) :"
            '
            'Label3
            '
            Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Label3.Location = New System.Drawing.Point(400, 24)
            Me.Label3.Name = "Label3"
            Me.Label3.Size = New System.Drawing.Size(16, 16)
            Me.Label3.TabIndex = 2
            Me.Label3.Text = "%"
            '
            'TextBoxPourcentage
            '
            Me.TextBoxPourcentage.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.TextBoxPourcentage.Location = New System.Drawing.Point(352, 24)
            Me.TextBoxPourcentage.Name = "TextBoxPourcentage"
            Me.TextBoxPourcentage.Size = New System.Drawing.Size(48, 20)
            Me.TextBoxPourcentage.TabIndex = 1
            Me.TextBoxPourcentage.Text = "0"
            Me.TextBoxPourcentage.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
            '
            'Label4
            '
            Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Label4.Location = New System.Drawing.Point(8, 24)
            Me.Label4.Name = "Label4"
            Me.Label4.Size = New System.Drawing.Size(352, 16)
            Me.Label4.TabIndex = 0
            Me.Label4.Text = "Si votre client peut bénéficier d'une remise, précisez le pourcentage  :"
            '
            'GroupBox3
            '
            Me.GroupBox3.Controls.Add(Me.Label5)
            Me.GroupBox3.Controls.Add(Me.TextBoxAccompte)
            Me.GroupBox3.Controls.Add(Me.Label6)
            Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.GroupBox3.Location = New System.Drawing.Point(8, 128)
            Me.GroupBox3.Name = "GroupBox3"
            Me.GroupBox3.Size = New System.Drawing.Size(424, 56)
            Me.GroupBox3.TabIndex = 8
            Me.GroupBox3.TabStop = False
            Me.GroupBox3.Text = "Acompte :"
            '
            'Label5
            '
            Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Label5.Location = New System.Drawing.Point(344, 24)
            Me.Label5.Name = "Label5"
            Me.Label5.Size = New System.Drawing.Size(24, 16)
            Me.Label5.TabIndex = 2
            Me.Label5.Text = "€"
            '
            'TextBoxAccompte
            '
            Me.TextBoxAccompte.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.TextBoxAccompte.Location = New System.Drawing.Point(280, 24)
            Me.TextBoxAccompte.Name = "TextBoxAccompte"
            Me.TextBoxAccompte.Size = New System.Drawing.Size(64, 20)
            Me.TextBoxAccompte.TabIndex = 1
            Me.TextBoxAccompte.Text = "0,00"
            Me.TextBoxAccompte.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
            '
            'Label6
            '
            Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Label6.Location = New System.Drawing.Point(8, 24)
            Me.Label6.Name = "Label6"
            Me.Label6.Size = New System.Drawing.Size(288, 16)
            Me.Label6.TabIndex = 0
            Me.Label6.Text = "Si votre client à déjà versé un acompte indiquez le ici :"
            '
            'Label7
            '
            Me.Label7.BackColor = System.Drawing.Color.Yellow
            Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            Me.Label7.Location = New System.Drawing.Point(8, 8)
            Me.Label7.Name = "Label7"
            Me.Label7.Size = New System.Drawing.Size(48, 16)
            Me.Label7.TabIndex = 9
            Me.Label7.Text = "H.TVA :"
            '
            'LabelHTVA1
            '
            Me.LabelHTVA1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            Me.LabelHTVA1.Location = New System.Drawing.Point(56, 8)
            Me.LabelHTVA1.Name = "LabelHTVA1"
            Me.LabelHTVA1.Size = New System.Drawing.Size(96, 16)
            Me.LabelHTVA1.TabIndex = 10
            Me.LabelHTVA1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
            '
            'LabelTVA1
            '
            Me.LabelTVA1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            Me.LabelTVA1.Location = New System.Drawing.Point(56, 24)
            Me.LabelTVA1.Name = "LabelTVA1"
            Me.LabelTVA1.Size = New System.Drawing.Size(96, 16)
            Me.LabelTVA1.TabIndex = 12
            Me.LabelTVA1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
            '
            'Label10
            '
            Me.Label10.BackColor = System.Drawing.Color.Yellow
            Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            Me.Label10.Location = New System.Drawing.Point(8, 24)
            Me.Label10.Name = "Label10"
            Me.Label10.Size = New System.Drawing.Size(48, 16)
            Me.Label10.TabIndex = 11
            Me.Label10.Text = "TVA :"
            '
            'LabelTOTAL1
            '
            Me.LabelTOTAL1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            Me.LabelTOTAL1.Location = New System.Drawing.Point(56, 48)
            Me.LabelTOTAL1.Name = "LabelTOTAL1"
            Me.LabelTOTAL1.Size = New System.Drawing.Size(96, 16)
            Me.LabelTOTAL1.TabIndex = 14
            Me.LabelTOTAL1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
            '
            'Label12
            '
            Me.Label12.BackColor = System.Drawing.Color.Yellow
            Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            Me.Label12.Location = New System.Drawing.Point(8, 48)
            Me.Label12.Name = "Label12"
            Me.Label12.Size = New System.Drawing.Size(48, 16)
            Me.Label12.TabIndex = 13
            Me.Label12.Text = "TOTAL:"
            '
            'Button2
            '
            Me.Button2.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Button2.Image = CType(resources.GetObject("Button2.Image"), System.Drawing.Image)
            Me.Button2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
            Me.Button2.Location = New System.Drawing.Point(288, 488)
            Me.Button2.Name = "Button2"
            Me.Button2.Size = New System.Drawing.Size(144, 32)
            Me.Button2.TabIndex = 15
            Me.Button2.Text = "Créer la facture"
            Me.Button2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
            '
            'Button3
            '
            Me.Button3.Cursor = System.Windows.Forms.Cursors.Hand
            Me.Button3.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Button3.Image = CType(resources.GetObject("Button3.Image"), System.Drawing.Image)
            Me.Button3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
            Me.Button3.Location = New System.Drawing.Point(8, 488)
            Me.Button3.Name = "Button3"
            Me.Button3.Size = New System.Drawing.Size(96, 32)
            Me.Button3.TabIndex = 16
            Me.Button3.Text = "Annuler"
            Me.Button3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
            '
            'GroupBox4
            '
            Me.GroupBox4.Controls.Add(Me.TextBoxMP)
            Me.GroupBox4.Controls.Add(Me.Label8)
            Me.GroupBox4.Controls.Add(Me.ComboBoxMP)
            Me.GroupBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.GroupBox4.Location = New System.Drawing.Point(8, 240)
            Me.GroupBox4.Name = "GroupBox4"
            Me.GroupBox4.Size = New System.Drawing.Size(424, 96)
            Me.GroupBox4.TabIndex = 17
            Me.GroupBox4.TabStop = False
            Me.GroupBox4.Text = "Mode de paiements :"
            '
            'TextBoxMP
            '
            Me.TextBoxMP.Cursor = System.Windows.Forms.Cursors.Hand
            Me.TextBoxMP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.TextBoxMP.Location = New System.Drawing.Point(8, 56)
            Me.TextBoxMP.MaxLength = 50
            Me.TextBoxMP.Name = "TextBoxMP"
            Me.TextBoxMP.ReadOnly = True
            Me.TextBoxMP.Size = New System.Drawing.Size(192, 20)
            Me.TextBoxMP.TabIndex = 2
            Me.TextBoxMP.Text = ""
            '
            'Label8
            '
            Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Label8.Location = New System.Drawing.Point(8, 24)
            Me.Label8.Name = "Label8"
            Me.Label8.Size = New System.Drawing.Size(248, 32)
            Me.Label8.TabIndex = 1
            Me.Label8.Text = "Choisissez le mode de paiement :"
            '
            'ComboBoxMP
            '
            Me.ComboBoxMP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.ComboBoxMP.Items.AddRange(New Object() {"CASH", "CHEQUES", "VISA", "MASTER CARD", "DINER'S CLUB", "AMERICAN EXPRESS", "PROTON", "BANCONTACT", "CARTE BLEUE", "AURORA", "VIREMENT BANCAIRE", "AUTRE"})
            Me.ComboBoxMP.Location = New System.Drawing.Point(272, 24)
            Me.ComboBoxMP.Name = "ComboBoxMP"
            Me.ComboBoxMP.Size = New System.Drawing.Size(144, 21)
            Me.ComboBoxMP.TabIndex = 0
            '
            'GroupBox5
            '
            Me.GroupBox5.Controls.Add(Me.TextBoxMention)
            Me.GroupBox5.Controls.Add(Me.ComboBoxMention)
            Me.GroupBox5.Controls.Add(Me.Label9)
            Me.GroupBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.GroupBox5.Location = New System.Drawing.Point(8, 336)
            Me.GroupBox5.Name = "GroupBox5"
            Me.GroupBox5.Size = New System.Drawing.Size(424, 144)
            Me.GroupBox5.TabIndex = 18
            Me.GroupBox5.TabStop = False
            Me.GroupBox5.Text = "Remarques / mentions légales :"
            '
            'TextBoxMention
            '
            Me.TextBoxMention.Cursor = System.Windows.Forms.Cursors.Hand
            Me.TextBoxMention.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.TextBoxMention.Location = New System.Drawing.Point(8, 72)
            Me.TextBoxMention.MaxLength = 150
            Me.TextBoxMention.Multiline = True
            Me.TextBoxMention.Name = "TextBoxMention"
            Me.TextBoxMention.ReadOnly = True
            Me.TextBoxMention.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
            Me.TextBoxMention.Size = New System.Drawing.Size(400, 56)
            Me.TextBoxMention.TabIndex = 4
            Me.TextBoxMention.Text = ""
            '
            'ComboBoxMention
            '
            Me.ComboBoxMention.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.ComboBoxMention.Items.AddRange(New Object() {"Paiement à la livraison", "Paiement à l'enlèvement", "Paiement comptant", "Garantie contractuelle", "Support média non remboursé / échangé", "Echange avec emballage d'origine", "Echange/remboursement endéans les 15 jours avec preuve d'achat."})
            Me.ComboBoxMention.Location = New System.Drawing.Point(8, 40)
            Me.ComboBoxMention.Name = "ComboBoxMention"
            Me.ComboBoxMention.Size = New System.Drawing.Size(400, 21)
            Me.ComboBoxMention.TabIndex = 3
            '
            'Label9
            '
            Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Label9.Location = New System.Drawing.Point(8, 24)
            Me.Label9.Name = "Label9"
            Me.Label9.Size = New System.Drawing.Size(376, 16)
            Me.Label9.TabIndex = 2
            Me.Label9.Text = "Choisissez la mention  : "
            '
            'ModuleDeFacturation
            '
            Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
            Me.ClientSize = New System.Drawing.Size(442, 528)
            Me.Controls.Add(Me.GroupBox5)
            Me.Controls.Add(Me.GroupBox4)
            Me.Controls.Add(Me.Button3)
            Me.Controls.Add(Me.Button2)
            Me.Controls.Add(Me.LabelTOTAL1)
            Me.Controls.Add(Me.Label12)
            Me.Controls.Add(Me.LabelTVA1)
            Me.Controls.Add(Me.Label10)
            Me.Controls.Add(Me.LabelHTVA1)
            Me.Controls.Add(Me.Label7)
            Me.Controls.Add(Me.GroupBox3)
            Me.Controls.Add(Me.GroupBox2)
            Me.Controls.Add(Me.GroupBox1)
            Me.Controls.Add(Me.Button1)
            Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
            Me.Name = "ModuleDeFacturation"
            Me.ShowInTaskbar = False
            Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
            Me.Text = "Module de facturation."
            Me.GroupBox1.ResumeLayout(False)
            Me.GroupBox2.ResumeLayout(False)
            Me.GroupBox3.ResumeLayout(False)
            Me.GroupBox4.ResumeLayout(False)
            Me.GroupBox5.ResumeLayout(False)
            Me.ResumeLayout(False)

        End Sub

End Class
