<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class Form1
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
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form1))
        Me.ButtonFacture = New System.Windows.Forms.Button
        Me.ButtonDevis = New System.Windows.Forms.Button
        Me.ButtonClients = New System.Windows.Forms.Button
        Me.PanelCoord = New System.Windows.Forms.Panel
        Me.ButtonSave = New System.Windows.Forms.Button
        Me.ButtonTester = New System.Windows.Forms.Button
        Me.Label14 = New System.Windows.Forms.Label
        Me.TextTauxTVA = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.TextCB = New System.Windows.Forms.TextBox
        Me.TextAPE = New System.Windows.Forms.TextBox
        Me.TextSIRET = New System.Windows.Forms.TextBox
        Me.TextRC = New System.Windows.Forms.TextBox
        Me.TextTVA = New System.Windows.Forms.TextBox
        Me.TextPays = New System.Windows.Forms.TextBox
        Me.TextVille = New System.Windows.Forms.TextBox
        Me.TextRue = New System.Windows.Forms.TextBox
        Me.TextDenomination = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.ButtonCoord = New System.Windows.Forms.Button
        Me.ButtonStock = New System.Windows.Forms.Button
        Me.ButtonAProposDe = New System.Windows.Forms.Button
        Me.ButtonAide = New System.Windows.Forms.Button
        Me.ButtonCondi = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.PanelCoord.SuspendLayout()
        Me.SuspendLayout()
        '
        'ButtonFacture
        '
        Me.ButtonFacture.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonFacture.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonFacture.Location = New System.Drawing.Point(8, 8)
        Me.ButtonFacture.Name = "ButtonFacture"
        Me.ButtonFacture.Size = New System.Drawing.Size(104, 24)
        Me.ButtonFacture.TabIndex = 0
        Me.ButtonFacture.Text = "Factures"
        '
        'ButtonDevis
        '
        Me.ButtonDevis.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonDevis.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonDevis.Location = New System.Drawing.Point(896, 16)
        Me.ButtonDevis.Name = "ButtonDevis"
        Me.ButtonDevis.Size = New System.Drawing.Size(104, 24)
        Me.ButtonDevis.TabIndex = 1
        Me.ButtonDevis.Text = "Devis"
        Me.ButtonDevis.Visible = False
        '
        'ButtonClients
        '
        Me.ButtonClients.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonClients.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonClients.Location = New System.Drawing.Point(120, 8)
        Me.ButtonClients.Name = "ButtonClients"
        Me.ButtonClients.Size = New System.Drawing.Size(104, 24)
        Me.ButtonClients.TabIndex = 2
        Me.ButtonClients.Text = "Clients"
        '
        'PanelCoord
        '
        Me.PanelCoord.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PanelCoord.Controls.Add(Me.ButtonSave)
        Me.PanelCoord.Controls.Add(Me.ButtonTester)
        Me.PanelCoord.Controls.Add(Me.Label14)
        Me.PanelCoord.Controls.Add(Me.TextTauxTVA)
        Me.PanelCoord.Controls.Add(Me.Label13)
        Me.PanelCoord.Controls.Add(Me.Label12)
        Me.PanelCoord.Controls.Add(Me.TextCB)
        Me.PanelCoord.Controls.Add(Me.TextAPE)
        Me.PanelCoord.Controls.Add(Me.TextSIRET)
        Me.PanelCoord.Controls.Add(Me.TextRC)
        Me.PanelCoord.Controls.Add(Me.TextTVA)
        Me.PanelCoord.Controls.Add(Me.TextPays)
        Me.PanelCoord.Controls.Add(Me.TextVille)
        Me.PanelCoord.Controls.Add(Me.TextRue)
        Me.PanelCoord.Controls.Add(Me.TextDenomination)
        Me.PanelCoord.Controls.Add(Me.Label11)
        Me.PanelCoord.Controls.Add(Me.Label10)
        Me.PanelCoord.Controls.Add(Me.Label9)
        Me.PanelCoord.Controls.Add(Me.Label8)
        Me.PanelCoord.Controls.Add(Me.Label7)
        Me.PanelCoord.Controls.Add(Me.Label6)
        Me.PanelCoord.Controls.Add(Me.Label5)
        Me.PanelCoord.Controls.Add(Me.Label4)
        Me.PanelCoord.Controls.Add(Me.Label3)
        Me.PanelCoord.Controls.Add(Me.Label2)
        Me.PanelCoord.Controls.Add(Me.Label1)
        Me.PanelCoord.Location = New System.Drawing.Point(8, 48)
        Me.PanelCoord.Name = "PanelCoord"
        Me.PanelCoord.Size = New System.Drawing.Size(488, 312)
        Me.PanelCoord.TabIndex = 3
        Me.PanelCoord.Visible = False
        '
        'ButtonSave
        '
        Me.ButtonSave.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonSave.Location = New System.Drawing.Point(320, 232)
        Me.ButtonSave.Name = "ButtonSave"
        Me.ButtonSave.Size = New System.Drawing.Size(160, 24)
        Me.ButtonSave.TabIndex = 25
        Me.ButtonSave.Text = "Sauver / Modifier / Quitter"
        '
        'ButtonTester
        '
        Me.ButtonTester.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonTester.Location = New System.Drawing.Point(360, 184)
        Me.ButtonTester.Name = "ButtonTester"
        Me.ButtonTester.Size = New System.Drawing.Size(80, 24)
        Me.ButtonTester.TabIndex = 24
        Me.ButtonTester.Text = "Tester"
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label14.Location = New System.Drawing.Point(320, 128)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(160, 88)
        Me.Label14.TabIndex = 23
        Me.Label14.Text = "Selon la version de votre OS le'.' séparateur décimal peut-être mal défini, utili" & _
            "sez la ',' et cliquez sur 'tester'."
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TextTauxTVA
        '
        Me.TextTauxTVA.Location = New System.Drawing.Point(384, 104)
        Me.TextTauxTVA.Name = "TextTauxTVA"
        Me.TextTauxTVA.Size = New System.Drawing.Size(46, 20)
        Me.TextTauxTVA.TabIndex = 22
        Me.TextTauxTVA.Text = ""
        Me.TextTauxTVA.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(432, 112)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(16, 16)
        Me.Label13.TabIndex = 21
        Me.Label13.Text = "%"
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(320, 112)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(64, 16)
        Me.Label12.TabIndex = 20
        Me.Label12.Text = "Taux TVA :"
        '
        'TextCB
        '
        Me.TextCB.Location = New System.Drawing.Point(136, 224)
        Me.TextCB.Name = "TextCB"
        Me.TextCB.Size = New System.Drawing.Size(176, 20)
        Me.TextCB.TabIndex = 19
        Me.TextCB.Text = ""
        '
        'TextAPE
        '
        Me.TextAPE.Location = New System.Drawing.Point(136, 200)
        Me.TextAPE.Name = "TextAPE"
        Me.TextAPE.Size = New System.Drawing.Size(176, 20)
        Me.TextAPE.TabIndex = 18
        Me.TextAPE.Text = ""
        '
        'TextSIRET
        '
        Me.TextSIRET.Location = New System.Drawing.Point(136, 176)
        Me.TextSIRET.Name = "TextSIRET"
        Me.TextSIRET.Size = New System.Drawing.Size(176, 20)
        Me.TextSIRET.TabIndex = 17
        Me.TextSIRET.Text = ""
        '
        'TextRC
        '
        Me.TextRC.Location = New System.Drawing.Point(136, 152)
        Me.TextRC.Name = "TextRC"
        Me.TextRC.Size = New System.Drawing.Size(176, 20)
        Me.TextRC.TabIndex = 16
        Me.TextRC.Text = ""
        '
        'TextTVA
        '
        Me.TextTVA.Location = New System.Drawing.Point(136, 128)
        Me.TextTVA.Name = "TextTVA"
        Me.TextTVA.Size = New System.Drawing.Size(176, 20)
        Me.TextTVA.TabIndex = 15
        Me.TextTVA.Text = ""
        '
        'TextPays
        '
        Me.TextPays.Location = New System.Drawing.Point(136, 104)
        Me.TextPays.Name = "TextPays"
        Me.TextPays.Size = New System.Drawing.Size(176, 20)
        Me.TextPays.TabIndex = 14
        Me.TextPays.Text = ""
        '
        'TextVille
        '
        Me.TextVille.Location = New System.Drawing.Point(136, 80)
        Me.TextVille.Name = "TextVille"
        Me.TextVille.Size = New System.Drawing.Size(336, 20)
        Me.TextVille.TabIndex = 13
        Me.TextVille.Text = ""
        '
        'TextRue
        '
        Me.TextRue.Location = New System.Drawing.Point(136, 56)
        Me.TextRue.Name = "TextRue"
        Me.TextRue.Size = New System.Drawing.Size(336, 20)
        Me.TextRue.TabIndex = 12
        Me.TextRue.Text = ""
        '
        'TextDenomination
        '
        Me.TextDenomination.Location = New System.Drawing.Point(136, 32)
        Me.TextDenomination.Name = "TextDenomination"
        Me.TextDenomination.Size = New System.Drawing.Size(336, 20)
        Me.TextDenomination.TabIndex = 11
        Me.TextDenomination.Text = ""
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label11.Location = New System.Drawing.Point(8, 264)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(472, 32)
        Me.Label11.TabIndex = 10
        Me.Label11.Text = "Certaine(s) de ces informations ne sont pas utilisée(s) dans tous les pays, rempl" & _
            "issez uniquement ce qui vous est utiles. Les champs vides ne seront pas imprimés" & _
            ". "
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(8, 232)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(128, 16)
        Me.Label10.TabIndex = 9
        Me.Label10.Text = "Compte bancaire :"
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(8, 208)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(128, 16)
        Me.Label9.TabIndex = 8
        Me.Label9.Text = "APE :"
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(8, 160)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(128, 16)
        Me.Label8.TabIndex = 7
        Me.Label8.Text = "Registre de commerce :"
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(8, 184)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(128, 16)
        Me.Label7.TabIndex = 6
        Me.Label7.Text = "SIRET  :"
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(8, 136)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(128, 16)
        Me.Label6.TabIndex = 5
        Me.Label6.Text = "TVA / n° ets. :"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(8, 112)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(128, 16)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "Pays :"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(8, 88)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(128, 16)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "Localité, code p. :"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(8, 64)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(128, 16)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Rue, n° :"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(8, 40)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(128, 16)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Dénomination :"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(8, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(472, 24)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Introduisez ou modifiez vos coordonnées : (celles-ci apparaissent sur vos facture" & _
            "s,...)"
        '
        'ButtonCoord
        '
        Me.ButtonCoord.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonCoord.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonCoord.Location = New System.Drawing.Point(232, 8)
        Me.ButtonCoord.Name = "ButtonCoord"
        Me.ButtonCoord.Size = New System.Drawing.Size(112, 24)
        Me.ButtonCoord.TabIndex = 4
        Me.ButtonCoord.Text = "Vos coordonnées"
        '
        'ButtonStock
        '
        Me.ButtonStock.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonStock.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonStock.Location = New System.Drawing.Point(896, 64)
        Me.ButtonStock.Name = "ButtonStock"
        Me.ButtonStock.Size = New System.Drawing.Size(104, 24)
        Me.ButtonStock.TabIndex = 5
        Me.ButtonStock.Text = "Stock"
        Me.ButtonStock.Visible = False
        '
        'ButtonAProposDe
        '
        Me.ButtonAProposDe.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonAProposDe.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonAProposDe.Location = New System.Drawing.Point(352, 8)
        Me.ButtonAProposDe.Name = "ButtonAProposDe"
        Me.ButtonAProposDe.Size = New System.Drawing.Size(104, 24)
        Me.ButtonAProposDe.TabIndex = 6
        Me.ButtonAProposDe.Text = "A propos de"
        '
        'ButtonAide
        '
        Me.ButtonAide.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonAide.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonAide.Location = New System.Drawing.Point(464, 8)
        Me.ButtonAide.Name = "ButtonAide"
        Me.ButtonAide.Size = New System.Drawing.Size(104, 24)
        Me.ButtonAide.TabIndex = 7
        Me.ButtonAide.Text = "Aide"
        '
        'ButtonCondi
        '
        Me.ButtonCondi.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonCondi.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonCondi.Location = New System.Drawing.Point(576, 8)
        Me.ButtonCondi.Name = "ButtonCondi"
        Me.ButtonCondi.Size = New System.Drawing.Size(104, 24)
        Me.ButtonCondi.TabIndex = 8
        Me.ButtonCondi.Text = "Conditions"
        '
        'Button1
        '
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(688, 8)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(104, 24)
        Me.Button1.TabIndex = 9
        Me.Button1.Text = "Quitter"
        '
        'Form1
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.Gainsboro
        Me.ClientSize = New System.Drawing.Size(1016, 725)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.ButtonCondi)
        Me.Controls.Add(Me.ButtonAide)
        Me.Controls.Add(Me.ButtonAProposDe)
        Me.Controls.Add(Me.ButtonStock)
        Me.Controls.Add(Me.ButtonCoord)
        Me.Controls.Add(Me.PanelCoord)
        Me.Controls.Add(Me.ButtonClients)
        Me.Controls.Add(Me.ButtonDevis)
        Me.Controls.Add(Me.ButtonFacture)
        Me.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Obtalia FENSATO - Fact.BE ver 1.0 - VERSION STANDARD"
        Me.PanelCoord.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ButtonFacture As System.Windows.Forms.Button
    Friend WithEvents ButtonDevis As System.Windows.Forms.Button
    Friend WithEvents ButtonClients As System.Windows.Forms.Button
    Friend WithEvents PanelCoord As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents TextTauxTVA As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents ButtonTester As System.Windows.Forms.Button
    Friend WithEvents TextCB As System.Windows.Forms.TextBox
    Friend WithEvents TextAPE As System.Windows.Forms.TextBox
    Friend WithEvents TextSIRET As System.Windows.Forms.TextBox
    Friend WithEvents TextRC As System.Windows.Forms.TextBox
    Friend WithEvents TextTVA As System.Windows.Forms.TextBox
    Friend WithEvents TextPays As System.Windows.Forms.TextBox
    Friend WithEvents TextVille As System.Windows.Forms.TextBox
    Friend WithEvents TextRue As System.Windows.Forms.TextBox
    Friend WithEvents TextDenomination As System.Windows.Forms.TextBox
    Friend WithEvents ButtonSave As System.Windows.Forms.Button
    Friend WithEvents ButtonCoord As System.Windows.Forms.Button
    Friend WithEvents ButtonStock As System.Windows.Forms.Button
    Friend WithEvents ButtonAProposDe As System.Windows.Forms.Button
    Friend WithEvents ButtonAide As System.Windows.Forms.Button
    Friend WithEvents ButtonCondi As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button

End Class
