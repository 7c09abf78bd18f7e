#Region " Imports "

Imports System.Drawing.Printing

#End Region

Partial Public Class Factures
    Inherits System.Windows.Forms.Form

#Region " Code généré par le Concepteur Windows Form "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart4()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Factures))
        '
        'TxtDate28
        '
        Me.TxtDate28.Location = New System.Drawing.Point(0, 432)
        Me.TxtDate28.Name = "TxtDate28"
        Me.TxtDate28.ReadOnly = True
        Me.TxtDate28.Size = New System.Drawing.Size(80, 20)
        Me.TxtDate28.TabIndex = 27
        Me.TxtDate28.Text = ""
        Me.TxtDate28.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtDate27
        '
        Me.TxtDate27.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TxtDate27.Location = New System.Drawing.Point(0, 416)
        Me.TxtDate27.Name = "TxtDate27"
        Me.TxtDate27.ReadOnly = True
        Me.TxtDate27.Size = New System.Drawing.Size(80, 20)
        Me.TxtDate27.TabIndex = 26
        Me.TxtDate27.Text = ""
        Me.TxtDate27.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtDate26
        '
        Me.TxtDate26.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TxtDate26.Location = New System.Drawing.Point(0, 400)
        Me.TxtDate26.Name = "TxtDate26"
        Me.TxtDate26.ReadOnly = True
        Me.TxtDate26.Size = New System.Drawing.Size(80, 20)
        Me.TxtDate26.TabIndex = 25
        Me.TxtDate26.Text = ""
        Me.TxtDate26.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtDate25
        '
        Me.TxtDate25.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TxtDate25.Location = New System.Drawing.Point(0, 384)
        Me.TxtDate25.Name = "TxtDate25"
        Me.TxtDate25.ReadOnly = True
        Me.TxtDate25.Size = New System.Drawing.Size(80, 20)
        Me.TxtDate25.TabIndex = 24
        Me.TxtDate25.Text = ""
        Me.TxtDate25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtDate24
        '
        Me.TxtDate24.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TxtDate24.Location = New System.Drawing.Point(0, 368)
        Me.TxtDate24.Name = "TxtDate24"
        Me.TxtDate24.ReadOnly = True
        Me.TxtDate24.Size = New System.Drawing.Size(80, 20)
        Me.TxtDate24.TabIndex = 23
        Me.TxtDate24.Text = ""
        Me.TxtDate24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtDate23
        '
        Me.TxtDate23.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TxtDate23.Location = New System.Drawing.Point(0, 352)
        Me.TxtDate23.Name = "TxtDate23"
        Me.TxtDate23.ReadOnly = True
        Me.TxtDate23.Size = New System.Drawing.Size(80, 20)
        Me.TxtDate23.TabIndex = 22
        Me.TxtDate23.Text = ""
        Me.TxtDate23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtDate22
        '
        Me.TxtDate22.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TxtDate22.Location = New System.Drawing.Point(0, 336)
        Me.TxtDate22.Name = "TxtDate22"
        Me.TxtDate22.ReadOnly = True
        Me.TxtDate22.Size = New System.Drawing.Size(80, 20)
        Me.TxtDate22.TabIndex = 21
        Me.TxtDate22.Text = ""
        Me.TxtDate22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtDate21
        '
        Me.TxtDate21.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TxtDate21.Location = New System.Drawing.Point(0, 320)
        Me.TxtDate21.Name = "TxtDate21"
        Me.TxtDate21.ReadOnly = True
        Me.TxtDate21.Size = New System.Drawing.Size(80, 20)
        Me.TxtDate21.TabIndex = 20
        Me.TxtDate21.Text = ""
        Me.TxtDate21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtDate20
        '
        Me.TxtDate20.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TxtDate20.Location = New System.Drawing.Point(0, 304)
        Me.TxtDate20.Name = "TxtDate20"
        Me.TxtDate20.ReadOnly = True
        Me.TxtDate20.Size = New System.Drawing.Size(80, 20)
        Me.TxtDate20.TabIndex = 19
        Me.TxtDate20.Text = ""
        Me.TxtDate20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtDate19
        '
        Me.TxtDate19.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TxtDate19.Location = New System.Drawing.Point(0, 288)
        Me.TxtDate19.MaxLength = 10
        Me.TxtDate19.Name = "TxtDate19"
        Me.TxtDate19.ReadOnly = True
        Me.TxtDate19.Size = New System.Drawing.Size(80, 20)
        Me.TxtDate19.TabIndex = 18
        Me.TxtDate19.Text = ""
        Me.TxtDate19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtDate18
        '
        Me.TxtDate18.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TxtDate18.Location = New System.Drawing.Point(0, 272)
        Me.TxtDate18.MaxLength = 10
        Me.TxtDate18.Name = "TxtDate18"
        Me.TxtDate18.ReadOnly = True
        Me.TxtDate18.Size = New System.Drawing.Size(80, 20)
        Me.TxtDate18.TabIndex = 17
        Me.TxtDate18.Text = ""
        Me.TxtDate18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtDate17
        '
        Me.TxtDate17.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TxtDate17.Location = New System.Drawing.Point(0, 256)
        Me.TxtDate17.MaxLength = 10
        Me.TxtDate17.Name = "TxtDate17"
        Me.TxtDate17.ReadOnly = True
        Me.TxtDate17.Size = New System.Drawing.Size(80, 20)
        Me.TxtDate17.TabIndex = 16
        Me.TxtDate17.Text = ""
        Me.TxtDate17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtDate16
        '
        Me.TxtDate16.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TxtDate16.Location = New System.Drawing.Point(0, 240)
        Me.TxtDate16.MaxLength = 10
        Me.TxtDate16.Name = "TxtDate16"
        Me.TxtDate16.ReadOnly = True
        Me.TxtDate16.Size = New System.Drawing.Size(80, 20)
        Me.TxtDate16.TabIndex = 15
        Me.TxtDate16.Text = ""
        Me.TxtDate16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtDate15
        '
        Me.TxtDate15.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TxtDate15.Location = New System.Drawing.Point(0, 224)
        Me.TxtDate15.MaxLength = 10
        Me.TxtDate15.Name = "TxtDate15"
        Me.TxtDate15.ReadOnly = True
        Me.TxtDate15.Size = New System.Drawing.Size(80, 20)
        Me.TxtDate15.TabIndex = 14
        Me.TxtDate15.Text = ""
        Me.TxtDate15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtDate14
        '
        Me.TxtDate14.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TxtDate14.Location = New System.Drawing.Point(0, 208)
        Me.TxtDate14.MaxLength = 10
        Me.TxtDate14.Name = "TxtDate14"
        Me.TxtDate14.ReadOnly = True
        Me.TxtDate14.Size = New System.Drawing.Size(80, 20)
        Me.TxtDate14.TabIndex = 13
        Me.TxtDate14.Text = ""
        Me.TxtDate14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtDate13
        '
        Me.TxtDate13.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TxtDate13.Location = New System.Drawing.Point(0, 192)
        Me.TxtDate13.MaxLength = 10
        Me.TxtDate13.Name = "TxtDate13"
        Me.TxtDate13.ReadOnly = True
        Me.TxtDate13.Size = New System.Drawing.Size(80, 20)
        Me.TxtDate13.TabIndex = 12
        Me.TxtDate13.Text = ""
        Me.TxtDate13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtDate12
        '
        Me.TxtDate12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TxtDate12.Location = New System.Drawing.Point(0, 176)
        Me.TxtDate12.MaxLength = 10
        Me.TxtDate12.Name = "TxtDate12"
        Me.TxtDate12.ReadOnly = True
        Me.TxtDate12.Size = New System.Drawing.Size(80, 20)
        Me.TxtDate12.TabIndex = 11
        Me.TxtDate12.Text = ""
        Me.TxtDate12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtDate11
        '
        Me.TxtDate11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TxtDate11.Location = New System.Drawing.Point(0, 160)
        Me.TxtDate11.MaxLength = 10
        Me.TxtDate11.Name = "TxtDate11"
        Me.TxtDate11.ReadOnly = True
        Me.TxtDate11.Size = New System.Drawing.Size(80, 20)
        Me.TxtDate11.TabIndex = 10
        Me.TxtDate11.Text = ""
        Me.TxtDate11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtDate10
        '
        Me.TxtDate10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TxtDate10.Location = New System.Drawing.Point(0, 144)
        Me.TxtDate10.MaxLength = 10
        Me.TxtDate10.Name = "TxtDate10"
        Me.TxtDate10.ReadOnly = True
        Me.TxtDate10.Size = New System.Drawing.Size(80, 20)
        Me.TxtDate10.TabIndex = 9
        Me.TxtDate10.Text = ""
        Me.TxtDate10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtDate9
        '
        Me.TxtDate9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TxtDate9.Location = New System.Drawing.Point(0, 128)
        Me.TxtDate9.MaxLength = 10
        Me.TxtDate9.Name = "TxtDate9"
        Me.TxtDate9.ReadOnly = True
        Me.TxtDate9.Size = New System.Drawing.Size(80, 20)
        Me.TxtDate9.TabIndex = 8
        Me.TxtDate9.Text = ""
        Me.TxtDate9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtDate8
        '
        Me.TxtDate8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TxtDate8.Location = New System.Drawing.Point(0, 112)
        Me.TxtDate8.MaxLength = 10
        Me.TxtDate8.Name = "TxtDate8"
        Me.TxtDate8.ReadOnly = True
        Me.TxtDate8.Size = New System.Drawing.Size(80, 20)
        Me.TxtDate8.TabIndex = 7
        Me.TxtDate8.Text = ""
        Me.TxtDate8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtDate7
        '
        Me.TxtDate7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TxtDate7.Location = New System.Drawing.Point(0, 96)
        Me.TxtDate7.MaxLength = 10
        Me.TxtDate7.Name = "TxtDate7"
        Me.TxtDate7.ReadOnly = True
        Me.TxtDate7.Size = New System.Drawing.Size(80, 20)
        Me.TxtDate7.TabIndex = 6
        Me.TxtDate7.Text = ""
        Me.TxtDate7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtDate6
        '
        Me.TxtDate6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TxtDate6.Location = New System.Drawing.Point(0, 80)
        Me.TxtDate6.MaxLength = 10
        Me.TxtDate6.Name = "TxtDate6"
        Me.TxtDate6.ReadOnly = True
        Me.TxtDate6.Size = New System.Drawing.Size(80, 20)
        Me.TxtDate6.TabIndex = 5
        Me.TxtDate6.Text = ""
        Me.TxtDate6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtDate5
        '
        Me.TxtDate5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TxtDate5.Location = New System.Drawing.Point(0, 64)
        Me.TxtDate5.MaxLength = 10
        Me.TxtDate5.Name = "TxtDate5"
        Me.TxtDate5.ReadOnly = True
        Me.TxtDate5.Size = New System.Drawing.Size(80, 20)
        Me.TxtDate5.TabIndex = 4
        Me.TxtDate5.Text = ""
        Me.TxtDate5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtDate4
        '
        Me.TxtDate4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TxtDate4.Location = New System.Drawing.Point(0, 48)
        Me.TxtDate4.MaxLength = 10
        Me.TxtDate4.Name = "TxtDate4"
        Me.TxtDate4.ReadOnly = True
        Me.TxtDate4.Size = New System.Drawing.Size(80, 20)
        Me.TxtDate4.TabIndex = 3
        Me.TxtDate4.Text = ""
        Me.TxtDate4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtDate3
        '
        Me.TxtDate3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TxtDate3.Location = New System.Drawing.Point(0, 32)
        Me.TxtDate3.MaxLength = 10
        Me.TxtDate3.Name = "TxtDate3"
        Me.TxtDate3.ReadOnly = True
        Me.TxtDate3.Size = New System.Drawing.Size(80, 20)
        Me.TxtDate3.TabIndex = 2
        Me.TxtDate3.Text = ""
        Me.TxtDate3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtDate2
        '
        Me.TxtDate2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TxtDate2.Location = New System.Drawing.Point(0, 16)
        Me.TxtDate2.MaxLength = 10
        Me.TxtDate2.Name = "TxtDate2"
        Me.TxtDate2.ReadOnly = True
        Me.TxtDate2.Size = New System.Drawing.Size(80, 20)
        Me.TxtDate2.TabIndex = 1
        Me.TxtDate2.Text = ""
        Me.TxtDate2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtDate1
        '
        Me.TxtDate1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TxtDate1.Location = New System.Drawing.Point(0, 0)
        Me.TxtDate1.MaxLength = 10
        Me.TxtDate1.Name = "TxtDate1"
        Me.TxtDate1.ReadOnly = True
        Me.TxtDate1.Size = New System.Drawing.Size(80, 20)
        Me.TxtDate1.TabIndex = 0
        Me.TxtDate1.Text = ""
        Me.TxtDate1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button4
        '
        Me.Button4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button4.Location = New System.Drawing.Point(672, 48)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(16, 16)
        Me.Button4.TabIndex = 2
        Me.Button4.Text = "X"
        Me.Button4.Visible = False
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(8, 112)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(80, 24)
        Me.Label8.TabIndex = 0
        Me.Label8.Text = "Date"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label8.Visible = False
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(88, 112)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(88, 24)
        Me.Label10.TabIndex = 1
        Me.Label10.Text = "Réference"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label10.Visible = False
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(176, 112)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(344, 24)
        Me.Label11.TabIndex = 2
        Me.Label11.Text = "Description"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label11.Visible = False
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(520, 112)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(88, 24)
        Me.Label12.TabIndex = 3
        Me.Label12.Text = "Prix unitaire"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label12.Visible = False
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(608, 112)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(80, 24)
        Me.Label13.TabIndex = 4
        Me.Label13.Text = "Quantité"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label13.Visible = False
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(688, 112)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(88, 24)
        Me.Label14.TabIndex = 5
        Me.Label14.Text = "Total"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label14.Visible = False
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.Panel6)
        Me.TabPage2.Controls.Add(Me.Label25)
        Me.TabPage2.Controls.Add(Me.Label24)
        Me.TabPage2.Controls.Add(Me.Label23)
        Me.TabPage2.Controls.Add(Me.Label22)
        Me.TabPage2.Controls.Add(Me.Label21)
        Me.TabPage2.Controls.Add(Me.Panel5)
        Me.TabPage2.Controls.Add(Me.Panel4)
        Me.TabPage2.Controls.Add(Me.Label26)
        Me.TabPage2.Cursor = System.Windows.Forms.Cursors.Default
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(808, 526)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Facture existante"
        '
        'Panel6
        '
        Me.Panel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel6.Controls.Add(Me.ButtonAide)
        Me.Panel6.Controls.Add(Me.Button5)
        Me.Panel6.Controls.Add(Me.Label29)
        Me.Panel6.Controls.Add(Me.ButtonSupprimer)
        Me.Panel6.Controls.Add(Me.ButtonModifier)
        Me.Panel6.Controls.Add(Me.ButtonPrint)
        Me.Panel6.Controls.Add(Me.LabelTTC)
        Me.Panel6.Controls.Add(Me.LabelT)
        Me.Panel6.Controls.Add(Me.LabelTHT)
        Me.Panel6.Controls.Add(Me.Label44)
        Me.Panel6.Controls.Add(Me.Label43)
        Me.Panel6.Controls.Add(Me.Label42)
        Me.Panel6.Controls.Add(Me.LabelNumF)
        Me.Panel6.Controls.Add(Me.LabelDE)
        Me.Panel6.Controls.Add(Me.LabelDF)
        Me.Panel6.Controls.Add(Me.LabelTTVA2)
        Me.Panel6.Controls.Add(Me.Label37)
        Me.Panel6.Controls.Add(Me.Label36)
        Me.Panel6.Controls.Add(Me.Label35)
        Me.Panel6.Controls.Add(Me.Label34)
        Me.Panel6.Controls.Add(Me.LabelTVA2)
        Me.Panel6.Controls.Add(Me.Label32)
        Me.Panel6.Controls.Add(Me.LabelAdresse2)
        Me.Panel6.Controls.Add(Me.LabelAdresse1)
        Me.Panel6.Controls.Add(Me.LabelDEnomination)
        Me.Panel6.Controls.Add(Me.Label28)
        Me.Panel6.Controls.Add(Me.Label27)
        Me.Panel6.Location = New System.Drawing.Point(8, 416)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(792, 104)
        Me.Panel6.TabIndex = 326
        '
        'Button5
        '
        Me.Button5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button5.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.Image = CType(resources.GetObject("Button5.Image"), System.Drawing.Image)
        Me.Button5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button5.Location = New System.Drawing.Point(648, 64)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(96, 32)
        Me.Button5.TabIndex = 61
        Me.Button5.Text = "Annuler"
        Me.Button5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label29
        '
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(160, 72)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(24, 16)
        Me.Label29.TabIndex = 60
        Me.Label29.Text = "%"
        '
        'ButtonSupprimer
        '
        Me.ButtonSupprimer.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonSupprimer.Enabled = False
        Me.ButtonSupprimer.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSupprimer.Image = CType(resources.GetObject("ButtonSupprimer.Image"), System.Drawing.Image)
        Me.ButtonSupprimer.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonSupprimer.Location = New System.Drawing.Point(248, 64)
        Me.ButtonSupprimer.Name = "ButtonSupprimer"
        Me.ButtonSupprimer.Size = New System.Drawing.Size(104, 32)
        Me.ButtonSupprimer.TabIndex = 59
        Me.ButtonSupprimer.Text = "Supprimer"
        Me.ButtonSupprimer.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ButtonModifier
        '
        Me.ButtonModifier.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonModifier.Enabled = False
        Me.ButtonModifier.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonModifier.Image = CType(resources.GetObject("ButtonModifier.Image"), System.Drawing.Image)
        Me.ButtonModifier.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonModifier.Location = New System.Drawing.Point(360, 64)
        Me.ButtonModifier.Name = "ButtonModifier"
        Me.ButtonModifier.Size = New System.Drawing.Size(168, 32)
        Me.ButtonModifier.TabIndex = 58
        Me.ButtonModifier.Text = "Sauver modifications"
        Me.ButtonModifier.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ButtonPrint
        '
        Me.ButtonPrint.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonPrint.Enabled = False
        Me.ButtonPrint.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonPrint.Image = CType(resources.GetObject("ButtonPrint.Image"), System.Drawing.Image)
        Me.ButtonPrint.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonPrint.Location = New System.Drawing.Point(536, 64)
        Me.ButtonPrint.Name = "ButtonPrint"
        Me.ButtonPrint.Size = New System.Drawing.Size(104, 32)
        Me.ButtonPrint.TabIndex = 56
        Me.ButtonPrint.Text = "Imprimer"
        Me.ButtonPrint.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelTTC
        '
        Me.LabelTTC.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelTTC.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelTTC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTTC.Location = New System.Drawing.Point(656, 40)
        Me.LabelTTC.Name = "LabelTTC"
        Me.LabelTTC.Size = New System.Drawing.Size(120, 16)
        Me.LabelTTC.TabIndex = 55
        Me.LabelTTC.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelT
        '
        Me.LabelT.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelT.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelT.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelT.Location = New System.Drawing.Point(656, 24)
        Me.LabelT.Name = "LabelT"
        Me.LabelT.Size = New System.Drawing.Size(120, 16)
        Me.LabelT.TabIndex = 54
        Me.LabelT.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelTHT
        '
        Me.LabelTHT.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelTHT.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelTHT.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTHT.Location = New System.Drawing.Point(656, 8)
        Me.LabelTHT.Name = "LabelTHT"
        Me.LabelTHT.Size = New System.Drawing.Size(120, 16)
        Me.LabelTHT.TabIndex = 53
        Me.LabelTHT.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label44
        '
        Me.Label44.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label44.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label44.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.Location = New System.Drawing.Point(576, 40)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(80, 16)
        Me.Label44.TabIndex = 52
        Me.Label44.Text = "Total TVA c. :"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label43
        '
        Me.Label43.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label43.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.Location = New System.Drawing.Point(576, 24)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(80, 16)
        Me.Label43.TabIndex = 51
        Me.Label43.Text = "Total TVA :"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label42
        '
        Me.Label42.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label42.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label42.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.Location = New System.Drawing.Point(576, 8)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(80, 16)
        Me.Label42.TabIndex = 50
        Me.Label42.Text = "Total h.TVA :"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelNumF
        '
        Me.LabelNumF.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelNumF.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelNumF.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelNumF.Location = New System.Drawing.Point(472, 40)
        Me.LabelNumF.Name = "LabelNumF"
        Me.LabelNumF.Size = New System.Drawing.Size(96, 16)
        Me.LabelNumF.TabIndex = 49
        Me.LabelNumF.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelDE
        '
        Me.LabelDE.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelDE.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelDE.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelDE.Location = New System.Drawing.Point(472, 24)
        Me.LabelDE.Name = "LabelDE"
        Me.LabelDE.Size = New System.Drawing.Size(96, 16)
        Me.LabelDE.TabIndex = 48
        Me.LabelDE.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelDF
        '
        Me.LabelDF.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelDF.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelDF.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelDF.Location = New System.Drawing.Point(472, 8)
        Me.LabelDF.Name = "LabelDF"
        Me.LabelDF.Size = New System.Drawing.Size(96, 16)
        Me.LabelDF.TabIndex = 47
        Me.LabelDF.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelTTVA2
        '
        Me.LabelTTVA2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelTTVA2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelTTVA2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTTVA2.Location = New System.Drawing.Point(104, 72)
        Me.LabelTTVA2.Name = "LabelTTVA2"
        Me.LabelTTVA2.Size = New System.Drawing.Size(56, 16)
        Me.LabelTTVA2.TabIndex = 46
        Me.LabelTTVA2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label37
        '
        Me.Label37.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label37.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(8, 72)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(96, 16)
        Me.Label37.TabIndex = 45
        Me.Label37.Text = "Taux de TVA :"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label36
        '
        Me.Label36.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label36.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(376, 40)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(96, 16)
        Me.Label36.TabIndex = 44
        Me.Label36.Text = "Numéro facture :"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label35
        '
        Me.Label35.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(376, 24)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(96, 16)
        Me.Label35.TabIndex = 43
        Me.Label35.Text = "Date expire :"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label34
        '
        Me.Label34.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(376, 8)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(96, 16)
        Me.Label34.TabIndex = 42
        Me.Label34.Text = "Date facture :"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelTVA2
        '
        Me.LabelTVA2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelTVA2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelTVA2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTVA2.Location = New System.Drawing.Point(104, 56)
        Me.LabelTVA2.Name = "LabelTVA2"
        Me.LabelTVA2.Size = New System.Drawing.Size(136, 16)
        Me.LabelTVA2.TabIndex = 41
        Me.LabelTVA2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label32
        '
        Me.Label32.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(8, 56)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(96, 16)
        Me.Label32.TabIndex = 40
        Me.Label32.Text = "TVA :"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelAdresse2
        '
        Me.LabelAdresse2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelAdresse2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelAdresse2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelAdresse2.Location = New System.Drawing.Point(104, 40)
        Me.LabelAdresse2.Name = "LabelAdresse2"
        Me.LabelAdresse2.Size = New System.Drawing.Size(264, 16)
        Me.LabelAdresse2.TabIndex = 39
        Me.LabelAdresse2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelAdresse1
        '
        Me.LabelAdresse1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelAdresse1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelAdresse1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelAdresse1.Location = New System.Drawing.Point(104, 24)
        Me.LabelAdresse1.Name = "LabelAdresse1"
        Me.LabelAdresse1.Size = New System.Drawing.Size(264, 16)
        Me.LabelAdresse1.TabIndex = 38
        Me.LabelAdresse1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelDEnomination
        '
        Me.LabelDEnomination.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelDEnomination.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelDEnomination.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelDEnomination.Location = New System.Drawing.Point(104, 8)
        Me.LabelDEnomination.Name = "LabelDEnomination"
        Me.LabelDEnomination.Size = New System.Drawing.Size(264, 16)
        Me.LabelDEnomination.TabIndex = 37
        Me.LabelDEnomination.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label28
        '
        Me.Label28.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(8, 24)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(96, 16)
        Me.Label28.TabIndex = 36
        Me.Label28.Text = "Adresse :"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label27
        '
        Me.Label27.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(8, 8)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(96, 16)
        Me.Label27.TabIndex = 35
        Me.Label27.Text = "Dénomination :"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(624, 8)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(80, 24)
        Me.Label25.TabIndex = 38
        Me.Label25.Text = "Quantité"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(704, 8)
        Me.Label24.Name = "Label24"
    End Sub

#End Region

End Class
