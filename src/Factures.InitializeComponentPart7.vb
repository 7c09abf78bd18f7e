Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Public Class Factures
	Inherits System.Windows.Forms.Form
#Region "Code généré par le Concepteur Windows Form "
	
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart7()
		Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Factures))
        '
        'TRef18
        '
        Me.TRef18.Location = New System.Drawing.Point(80, 272)
        Me.TRef18.Name = "TRef18"
        Me.TRef18.ReadOnly = True
        Me.TRef18.Size = New System.Drawing.Size(89, 20)
        Me.TRef18.TabIndex = 61
        Me.TRef18.Text = ""
        Me.TRef18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TRef17
        '
        Me.TRef17.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TRef17.Location = New System.Drawing.Point(80, 256)
        Me.TRef17.Name = "TRef17"
        Me.TRef17.ReadOnly = True
        Me.TRef17.Size = New System.Drawing.Size(89, 20)
        Me.TRef17.TabIndex = 60
        Me.TRef17.Text = ""
        Me.TRef17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TRef16
        '
        Me.TRef16.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TRef16.Location = New System.Drawing.Point(80, 240)
        Me.TRef16.Name = "TRef16"
        Me.TRef16.ReadOnly = True
        Me.TRef16.Size = New System.Drawing.Size(89, 20)
        Me.TRef16.TabIndex = 59
        Me.TRef16.Text = ""
        Me.TRef16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TRef15
        '
        Me.TRef15.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TRef15.Location = New System.Drawing.Point(80, 224)
        Me.TRef15.Name = "TRef15"
        Me.TRef15.ReadOnly = True
        Me.TRef15.Size = New System.Drawing.Size(89, 20)
        Me.TRef15.TabIndex = 58
        Me.TRef15.Text = ""
        Me.TRef15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TRef14
        '
        Me.TRef14.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TRef14.Location = New System.Drawing.Point(80, 208)
        Me.TRef14.Name = "TRef14"
        Me.TRef14.ReadOnly = True
        Me.TRef14.Size = New System.Drawing.Size(89, 20)
        Me.TRef14.TabIndex = 57
        Me.TRef14.Text = ""
        Me.TRef14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TRef13
        '
        Me.TRef13.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TRef13.Location = New System.Drawing.Point(80, 192)
        Me.TRef13.Name = "TRef13"
        Me.TRef13.ReadOnly = True
        Me.TRef13.Size = New System.Drawing.Size(89, 20)
        Me.TRef13.TabIndex = 56
        Me.TRef13.Text = ""
        Me.TRef13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TRef12
        '
        Me.TRef12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TRef12.Location = New System.Drawing.Point(80, 176)
        Me.TRef12.Name = "TRef12"
        Me.TRef12.ReadOnly = True
        Me.TRef12.Size = New System.Drawing.Size(89, 20)
        Me.TRef12.TabIndex = 55
        Me.TRef12.Text = ""
        Me.TRef12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TRef11
        '
        Me.TRef11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TRef11.Location = New System.Drawing.Point(80, 160)
        Me.TRef11.Name = "TRef11"
        Me.TRef11.ReadOnly = True
        Me.TRef11.Size = New System.Drawing.Size(89, 20)
        Me.TRef11.TabIndex = 54
        Me.TRef11.Text = ""
        Me.TRef11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TRef10
        '
        Me.TRef10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TRef10.Location = New System.Drawing.Point(80, 144)
        Me.TRef10.Name = "TRef10"
        Me.TRef10.ReadOnly = True
        Me.TRef10.Size = New System.Drawing.Size(89, 20)
        Me.TRef10.TabIndex = 53
        Me.TRef10.Text = ""
        Me.TRef10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TRef9
        '
        Me.TRef9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TRef9.Location = New System.Drawing.Point(80, 128)
        Me.TRef9.Name = "TRef9"
        Me.TRef9.ReadOnly = True
        Me.TRef9.Size = New System.Drawing.Size(89, 20)
        Me.TRef9.TabIndex = 52
        Me.TRef9.Text = ""
        Me.TRef9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TRef8
        '
        Me.TRef8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TRef8.Location = New System.Drawing.Point(80, 112)
        Me.TRef8.Name = "TRef8"
        Me.TRef8.ReadOnly = True
        Me.TRef8.Size = New System.Drawing.Size(89, 20)
        Me.TRef8.TabIndex = 51
        Me.TRef8.Text = ""
        Me.TRef8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TRef7
        '
        Me.TRef7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TRef7.Location = New System.Drawing.Point(80, 96)
        Me.TRef7.Name = "TRef7"
        Me.TRef7.ReadOnly = True
        Me.TRef7.Size = New System.Drawing.Size(89, 20)
        Me.TRef7.TabIndex = 50
        Me.TRef7.Text = ""
        Me.TRef7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TRef6
        '
        Me.TRef6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TRef6.Location = New System.Drawing.Point(80, 80)
        Me.TRef6.Name = "TRef6"
        Me.TRef6.ReadOnly = True
        Me.TRef6.Size = New System.Drawing.Size(89, 20)
        Me.TRef6.TabIndex = 49
        Me.TRef6.Text = ""
        Me.TRef6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TRef5
        '
        Me.TRef5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TRef5.Location = New System.Drawing.Point(80, 64)
        Me.TRef5.Name = "TRef5"
        Me.TRef5.ReadOnly = True
        Me.TRef5.Size = New System.Drawing.Size(89, 20)
        Me.TRef5.TabIndex = 48
        Me.TRef5.Text = ""
        Me.TRef5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TRef4
        '
        Me.TRef4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TRef4.Location = New System.Drawing.Point(80, 48)
        Me.TRef4.Name = "TRef4"
        Me.TRef4.ReadOnly = True
        Me.TRef4.Size = New System.Drawing.Size(89, 20)
        Me.TRef4.TabIndex = 47
        Me.TRef4.Text = ""
        Me.TRef4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TRef3
        '
        Me.TRef3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TRef3.Location = New System.Drawing.Point(80, 32)
        Me.TRef3.Name = "TRef3"
        Me.TRef3.ReadOnly = True
        Me.TRef3.Size = New System.Drawing.Size(89, 20)
        Me.TRef3.TabIndex = 46
        Me.TRef3.Text = ""
        Me.TRef3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TRef2
        '
        Me.TRef2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TRef2.Location = New System.Drawing.Point(80, 16)
        Me.TRef2.Name = "TRef2"
        Me.TRef2.ReadOnly = True
        Me.TRef2.Size = New System.Drawing.Size(88, 20)
        Me.TRef2.TabIndex = 45
        Me.TRef2.Text = ""
        Me.TRef2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TRef1
        '
        Me.TRef1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TRef1.Location = New System.Drawing.Point(80, 0)
        Me.TRef1.Name = "TRef1"
        Me.TRef1.ReadOnly = True
        Me.TRef1.Size = New System.Drawing.Size(88, 20)
        Me.TRef1.TabIndex = 44
        Me.TRef1.Text = ""
        Me.TRef1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TDate22
        '
        Me.TDate22.BackColor = System.Drawing.SystemColors.Control
        Me.TDate22.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TDate22.Enabled = False
        Me.TDate22.Location = New System.Drawing.Point(0, 336)
        Me.TDate22.Name = "TDate22"
        Me.TDate22.ReadOnly = True
        Me.TDate22.Size = New System.Drawing.Size(80, 20)
        Me.TDate22.TabIndex = 43
        Me.TDate22.Text = ""
        Me.TDate22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TDate21
        '
        Me.TDate21.BackColor = System.Drawing.SystemColors.Control
        Me.TDate21.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TDate21.Enabled = False
        Me.TDate21.Location = New System.Drawing.Point(0, 320)
        Me.TDate21.Name = "TDate21"
        Me.TDate21.ReadOnly = True
        Me.TDate21.Size = New System.Drawing.Size(81, 20)
        Me.TDate21.TabIndex = 42
        Me.TDate21.Text = ""
        Me.TDate21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TDate20
        '
        Me.TDate20.BackColor = System.Drawing.SystemColors.Control
        Me.TDate20.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TDate20.Enabled = False
        Me.TDate20.Location = New System.Drawing.Point(0, 304)
        Me.TDate20.Name = "TDate20"
        Me.TDate20.ReadOnly = True
        Me.TDate20.Size = New System.Drawing.Size(81, 20)
        Me.TDate20.TabIndex = 41
        Me.TDate20.Text = ""
        Me.TDate20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TDate19
        '
        Me.TDate19.BackColor = System.Drawing.SystemColors.Control
        Me.TDate19.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TDate19.Enabled = False
        Me.TDate19.Location = New System.Drawing.Point(0, 288)
        Me.TDate19.Name = "TDate19"
        Me.TDate19.ReadOnly = True
        Me.TDate19.Size = New System.Drawing.Size(81, 20)
        Me.TDate19.TabIndex = 40
        Me.TDate19.Text = ""
        Me.TDate19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TDate18
        '
        Me.TDate18.BackColor = System.Drawing.SystemColors.Control
        Me.TDate18.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TDate18.Enabled = False
        Me.TDate18.Location = New System.Drawing.Point(0, 272)
        Me.TDate18.Name = "TDate18"
        Me.TDate18.ReadOnly = True
        Me.TDate18.Size = New System.Drawing.Size(81, 20)
        Me.TDate18.TabIndex = 39
        Me.TDate18.Text = ""
        Me.TDate18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TDate17
        '
        Me.TDate17.BackColor = System.Drawing.SystemColors.Control
        Me.TDate17.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TDate17.Enabled = False
        Me.TDate17.Location = New System.Drawing.Point(0, 256)
        Me.TDate17.Name = "TDate17"
        Me.TDate17.ReadOnly = True
        Me.TDate17.Size = New System.Drawing.Size(81, 20)
        Me.TDate17.TabIndex = 38
        Me.TDate17.Text = ""
        Me.TDate17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TDate16
        '
        Me.TDate16.BackColor = System.Drawing.SystemColors.Control
        Me.TDate16.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TDate16.Enabled = False
        Me.TDate16.Location = New System.Drawing.Point(0, 240)
        Me.TDate16.Name = "TDate16"
        Me.TDate16.ReadOnly = True
        Me.TDate16.Size = New System.Drawing.Size(81, 20)
        Me.TDate16.TabIndex = 37
        Me.TDate16.Text = ""
        Me.TDate16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TDate15
        '
        Me.TDate15.BackColor = System.Drawing.SystemColors.Control
        Me.TDate15.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TDate15.Enabled = False
        Me.TDate15.Location = New System.Drawing.Point(0, 224)
        Me.TDate15.Name = "TDate15"
        Me.TDate15.ReadOnly = True
        Me.TDate15.Size = New System.Drawing.Size(81, 20)
        Me.TDate15.TabIndex = 36
        Me.TDate15.Text = ""
        Me.TDate15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TDate14
        '
        Me.TDate14.BackColor = System.Drawing.SystemColors.Control
        Me.TDate14.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TDate14.Enabled = False
        Me.TDate14.Location = New System.Drawing.Point(0, 208)
        Me.TDate14.Name = "TDate14"
        Me.TDate14.ReadOnly = True
        Me.TDate14.Size = New System.Drawing.Size(81, 20)
        Me.TDate14.TabIndex = 35
        Me.TDate14.Text = ""
        Me.TDate14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TDate13
        '
        Me.TDate13.BackColor = System.Drawing.SystemColors.Control
        Me.TDate13.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TDate13.Enabled = False
        Me.TDate13.Location = New System.Drawing.Point(0, 192)
        Me.TDate13.Name = "TDate13"
        Me.TDate13.ReadOnly = True
        Me.TDate13.Size = New System.Drawing.Size(81, 20)
        Me.TDate13.TabIndex = 34
        Me.TDate13.Text = ""
        Me.TDate13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TDate12
        '
        Me.TDate12.BackColor = System.Drawing.SystemColors.Control
        Me.TDate12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TDate12.Enabled = False
        Me.TDate12.Location = New System.Drawing.Point(0, 176)
        Me.TDate12.Name = "TDate12"
        Me.TDate12.ReadOnly = True
        Me.TDate12.Size = New System.Drawing.Size(81, 20)
        Me.TDate12.TabIndex = 33
        Me.TDate12.Text = ""
        Me.TDate12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TDate11
        '
        Me.TDate11.BackColor = System.Drawing.SystemColors.Control
        Me.TDate11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TDate11.Enabled = False
        Me.TDate11.Location = New System.Drawing.Point(0, 160)
        Me.TDate11.Name = "TDate11"
        Me.TDate11.ReadOnly = True
        Me.TDate11.Size = New System.Drawing.Size(81, 20)
        Me.TDate11.TabIndex = 32
        Me.TDate11.Text = ""
        Me.TDate11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TDate10
        '
        Me.TDate10.BackColor = System.Drawing.SystemColors.Control
        Me.TDate10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TDate10.Enabled = False
        Me.TDate10.Location = New System.Drawing.Point(0, 144)
        Me.TDate10.Name = "TDate10"
        Me.TDate10.ReadOnly = True
        Me.TDate10.Size = New System.Drawing.Size(81, 20)
        Me.TDate10.TabIndex = 31
        Me.TDate10.Text = ""
        Me.TDate10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TDate9
        '
        Me.TDate9.BackColor = System.Drawing.SystemColors.Control
        Me.TDate9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TDate9.Enabled = False
        Me.TDate9.Location = New System.Drawing.Point(0, 128)
        Me.TDate9.Name = "TDate9"
        Me.TDate9.ReadOnly = True
        Me.TDate9.Size = New System.Drawing.Size(81, 20)
        Me.TDate9.TabIndex = 30
        Me.TDate9.Text = ""
        Me.TDate9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TDate8
        '
        Me.TDate8.BackColor = System.Drawing.SystemColors.Control
        Me.TDate8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TDate8.Enabled = False
        Me.TDate8.Location = New System.Drawing.Point(0, 112)
        Me.TDate8.Name = "TDate8"
        Me.TDate8.ReadOnly = True
        Me.TDate8.Size = New System.Drawing.Size(81, 20)
        Me.TDate8.TabIndex = 29
        Me.TDate8.Text = ""
        Me.TDate8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TDate7
        '
        Me.TDate7.BackColor = System.Drawing.SystemColors.Control
        Me.TDate7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TDate7.Enabled = False
        Me.TDate7.Location = New System.Drawing.Point(0, 96)
        Me.TDate7.Name = "TDate7"
        Me.TDate7.ReadOnly = True
        Me.TDate7.Size = New System.Drawing.Size(81, 20)
        Me.TDate7.TabIndex = 28
        Me.TDate7.Text = ""
        Me.TDate7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TDate6
        '
        Me.TDate6.BackColor = System.Drawing.SystemColors.Control
        Me.TDate6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TDate6.Enabled = False
        Me.TDate6.Location = New System.Drawing.Point(0, 80)
        Me.TDate6.Name = "TDate6"
        Me.TDate6.ReadOnly = True
        Me.TDate6.Size = New System.Drawing.Size(81, 20)
        Me.TDate6.TabIndex = 27
        Me.TDate6.Text = ""
        Me.TDate6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TDate5
        '
        Me.TDate5.BackColor = System.Drawing.SystemColors.Control
        Me.TDate5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TDate5.Enabled = False
        Me.TDate5.Location = New System.Drawing.Point(0, 64)
        Me.TDate5.Name = "TDate5"
        Me.TDate5.ReadOnly = True
        Me.TDate5.Size = New System.Drawing.Size(81, 20)
        Me.TDate5.TabIndex = 26
        Me.TDate5.Text = ""
        Me.TDate5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TDate4
        '
        Me.TDate4.BackColor = System.Drawing.SystemColors.Control
        Me.TDate4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TDate4.Enabled = False
        Me.TDate4.Location = New System.Drawing.Point(0, 48)
        Me.TDate4.Name = "TDate4"
        Me.TDate4.ReadOnly = True
        Me.TDate4.Size = New System.Drawing.Size(81, 20)
        Me.TDate4.TabIndex = 25
        Me.TDate4.Text = ""
        Me.TDate4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TDate3
        '
        Me.TDate3.BackColor = System.Drawing.SystemColors.Control
        Me.TDate3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TDate3.Enabled = False
        Me.TDate3.Location = New System.Drawing.Point(0, 32)
        Me.TDate3.Name = "TDate3"
        Me.TDate3.ReadOnly = True
        Me.TDate3.Size = New System.Drawing.Size(81, 20)
        Me.TDate3.TabIndex = 24
        Me.TDate3.Text = ""
        Me.TDate3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TDate2
        '
        Me.TDate2.BackColor = System.Drawing.SystemColors.Control
        Me.TDate2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TDate2.Enabled = False
        Me.TDate2.Location = New System.Drawing.Point(0, 16)
        Me.TDate2.Name = "TDate2"
        Me.TDate2.ReadOnly = True
        Me.TDate2.Size = New System.Drawing.Size(81, 20)
        Me.TDate2.TabIndex = 23
        Me.TDate2.Text = ""
        Me.TDate2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TDate1
        '
        Me.TDate1.BackColor = System.Drawing.SystemColors.Control
        Me.TDate1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TDate1.Enabled = False
        Me.TDate1.Location = New System.Drawing.Point(0, 0)
        Me.TDate1.Name = "TDate1"
        Me.TDate1.ReadOnly = True
        Me.TDate1.Size = New System.Drawing.Size(80, 20)
        Me.TDate1.TabIndex = 22
        Me.TDate1.Text = ""
        Me.TDate1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel4
        '
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.Button37)
        Me.Panel4.Controls.Add(Me.ListFacture)
        Me.Panel4.Controls.Add(Me.Label20)
        Me.Panel4.Location = New System.Drawing.Point(8, 8)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(96, 400)
        Me.Panel4.TabIndex = 0
        '
        'Button37
        '
        Me.Button37.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button37.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button37.Image = CType(resources.GetObject("Button37.Image"), System.Drawing.Image)
        Me.Button37.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button37.Location = New System.Drawing.Point(0, 24)
        Me.Button37.Name = "Button37"
        Me.Button37.Size = New System.Drawing.Size(96, 32)
        Me.Button37.TabIndex = 2
        Me.Button37.Text = "Actualiser"
        Me.Button37.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ListFacture
        '
        Me.ListFacture.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ListFacture.Location = New System.Drawing.Point(8, 64)
        Me.ListFacture.Name = "ListFacture"
        Me.ListFacture.Size = New System.Drawing.Size(80, 316)
        Me.ListFacture.Sorted = True
        Me.ListFacture.TabIndex = 1
        '
        'Label20
        '
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(0, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(96, 24)
        Me.Label20.TabIndex = 0
        Me.Label20.Text = "Factures :"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(536, 8)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(88, 24)
        Me.Label26.TabIndex = 325
        Me.Label26.Text = "Prix unitaire"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ListBoxClient
        '
        Me.ListBoxClient.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.ListBoxClient.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ListBoxClient.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBoxClient.ItemHeight = 15
        Me.ListBoxClient.Location = New System.Drawing.Point(824, 24)
        Me.ListBoxClient.Name = "ListBoxClient"
        Me.ListBoxClient.Size = New System.Drawing.Size(216, 529)
        Me.ListBoxClient.Sorted = True
        Me.ListBoxClient.TabIndex = 1
        Me.ListBoxClient.Visible = False
        '
        'ButtonAide
        '
        Me.ButtonAide.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonAide.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonAide.Image = CType(resources.GetObject("ButtonAide.Image"), System.Drawing.Image)
        Me.ButtonAide.Location = New System.Drawing.Point(752, 64)
        Me.ButtonAide.Name = "ButtonAide"
        Me.ButtonAide.Size = New System.Drawing.Size(24, 32)
        Me.ButtonAide.TabIndex = 62
        Me.ButtonAide.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Button6
        '
        Me.Button6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button6.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button6.Image = CType(resources.GetObject("Button6.Image"), System.Drawing.Image)
        Me.Button6.Location = New System.Drawing.Point(776, 488)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(24, 32)
        Me.Button6.TabIndex = 63
        Me.Button6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Factures
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(818, 560)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.ListBoxClient)
        Me.Cursor = System.Windows.Forms.Cursors.Hand
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(12, 100)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Factures"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = " Factures."
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.PanelFact.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
#End Region


End Class
