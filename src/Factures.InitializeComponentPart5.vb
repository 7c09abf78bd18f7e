Partial Public Class Factures
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart5()
        Me.Label24.Size = New System.Drawing.Size(96, 24)
        Me.Label24.TabIndex = 37
        Me.Label24.Text = "Total"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label23.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(128, Byte))
        Me.Label23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(280, 8)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(256, 24)
        Me.Label23.TabIndex = 36
        Me.Label23.Text = "Description"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label22.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(128, Byte))
        Me.Label22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(192, 8)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(88, 24)
        Me.Label22.TabIndex = 35
        Me.Label22.Text = "Réference"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label21.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(128, Byte))
        Me.Label21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(112, 8)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(80, 24)
        Me.Label21.TabIndex = 34
        Me.Label21.Text = "Date"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Panel5.AutoScroll = True
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel5.Controls.Add(Me.Tdes30)
        Me.Panel5.Controls.Add(Me.Tdes29)
        Me.Panel5.Controls.Add(Me.Tdes28)
        Me.Panel5.Controls.Add(Me.Tdes27)
        Me.Panel5.Controls.Add(Me.Tdes26)
        Me.Panel5.Controls.Add(Me.Tdes25)
        Me.Panel5.Controls.Add(Me.Tdes24)
        Me.Panel5.Controls.Add(Me.Tdes23)
        Me.Panel5.Controls.Add(Me.Tdes22)
        Me.Panel5.Controls.Add(Me.Tdes21)
        Me.Panel5.Controls.Add(Me.Tdes20)
        Me.Panel5.Controls.Add(Me.Tdes19)
        Me.Panel5.Controls.Add(Me.Tdes18)
        Me.Panel5.Controls.Add(Me.Tdes17)
        Me.Panel5.Controls.Add(Me.Tdes16)
        Me.Panel5.Controls.Add(Me.Tdes15)
        Me.Panel5.Controls.Add(Me.Tdes14)
        Me.Panel5.Controls.Add(Me.Tdes13)
        Me.Panel5.Controls.Add(Me.Tdes12)
        Me.Panel5.Controls.Add(Me.Tdes11)
        Me.Panel5.Controls.Add(Me.Tdes10)
        Me.Panel5.Controls.Add(Me.Tdes9)
        Me.Panel5.Controls.Add(Me.Tdes8)
        Me.Panel5.Controls.Add(Me.Tdes7)
        Me.Panel5.Controls.Add(Me.Tdes6)
        Me.Panel5.Controls.Add(Me.Tdes5)
        Me.Panel5.Controls.Add(Me.Tdes4)
        Me.Panel5.Controls.Add(Me.Tdes3)
        Me.Panel5.Controls.Add(Me.Tdes2)
        Me.Panel5.Controls.Add(Me.Tdes1)
        Me.Panel5.Controls.Add(Me.TPu30)
        Me.Panel5.Controls.Add(Me.TPu29)
        Me.Panel5.Controls.Add(Me.TPu28)
        Me.Panel5.Controls.Add(Me.TPu27)
        Me.Panel5.Controls.Add(Me.TPu26)
        Me.Panel5.Controls.Add(Me.TPu25)
        Me.Panel5.Controls.Add(Me.TPu24)
        Me.Panel5.Controls.Add(Me.TPu23)
        Me.Panel5.Controls.Add(Me.TPu22)
        Me.Panel5.Controls.Add(Me.TPu21)
        Me.Panel5.Controls.Add(Me.TPu20)
        Me.Panel5.Controls.Add(Me.TPu19)
        Me.Panel5.Controls.Add(Me.TPu18)
        Me.Panel5.Controls.Add(Me.TPu17)
        Me.Panel5.Controls.Add(Me.TPu16)
        Me.Panel5.Controls.Add(Me.TPu15)
        Me.Panel5.Controls.Add(Me.TPu14)
        Me.Panel5.Controls.Add(Me.TPu13)
        Me.Panel5.Controls.Add(Me.TPu12)
        Me.Panel5.Controls.Add(Me.TPu11)
        Me.Panel5.Controls.Add(Me.TPu10)
        Me.Panel5.Controls.Add(Me.TPu9)
        Me.Panel5.Controls.Add(Me.TPu8)
        Me.Panel5.Controls.Add(Me.TPu7)
        Me.Panel5.Controls.Add(Me.TPu6)
        Me.Panel5.Controls.Add(Me.TPu5)
        Me.Panel5.Controls.Add(Me.TPu4)
        Me.Panel5.Controls.Add(Me.TPu3)
        Me.Panel5.Controls.Add(Me.TPu2)
        Me.Panel5.Controls.Add(Me.TPu1)
        Me.Panel5.Controls.Add(Me.TQ30)
        Me.Panel5.Controls.Add(Me.TQ29)
        Me.Panel5.Controls.Add(Me.TQ28)
        Me.Panel5.Controls.Add(Me.TQ27)
        Me.Panel5.Controls.Add(Me.TQ26)
        Me.Panel5.Controls.Add(Me.TQ25)
        Me.Panel5.Controls.Add(Me.TQ24)
        Me.Panel5.Controls.Add(Me.TQ23)
        Me.Panel5.Controls.Add(Me.TQ22)
        Me.Panel5.Controls.Add(Me.TQ21)
        Me.Panel5.Controls.Add(Me.TQ20)
        Me.Panel5.Controls.Add(Me.TQ19)
        Me.Panel5.Controls.Add(Me.TQ18)
        Me.Panel5.Controls.Add(Me.TQ17)
        Me.Panel5.Controls.Add(Me.TQ16)
        Me.Panel5.Controls.Add(Me.TQ15)
        Me.Panel5.Controls.Add(Me.TQ14)
        Me.Panel5.Controls.Add(Me.TQ13)
        Me.Panel5.Controls.Add(Me.TQ12)
        Me.Panel5.Controls.Add(Me.TQ11)
        Me.Panel5.Controls.Add(Me.TQ10)
        Me.Panel5.Controls.Add(Me.TQ9)
        Me.Panel5.Controls.Add(Me.TQ8)
        Me.Panel5.Controls.Add(Me.TQ7)
        Me.Panel5.Controls.Add(Me.TQ6)
        Me.Panel5.Controls.Add(Me.TQ5)
        Me.Panel5.Controls.Add(Me.TQ4)
        Me.Panel5.Controls.Add(Me.TQ3)
        Me.Panel5.Controls.Add(Me.TQ2)
        Me.Panel5.Controls.Add(Me.TQ1)
        Me.Panel5.Controls.Add(Me.TT30)
        Me.Panel5.Controls.Add(Me.TT29)
        Me.Panel5.Controls.Add(Me.TT28)
        Me.Panel5.Controls.Add(Me.TT27)
        Me.Panel5.Controls.Add(Me.TT26)
        Me.Panel5.Controls.Add(Me.TT25)
        Me.Panel5.Controls.Add(Me.TT24)
        Me.Panel5.Controls.Add(Me.TT23)
        Me.Panel5.Controls.Add(Me.TT22)
        Me.Panel5.Controls.Add(Me.TT21)
        Me.Panel5.Controls.Add(Me.TT20)
        Me.Panel5.Controls.Add(Me.TT19)
        Me.Panel5.Controls.Add(Me.TT18)
        Me.Panel5.Controls.Add(Me.TT17)
        Me.Panel5.Controls.Add(Me.TT16)
        Me.Panel5.Controls.Add(Me.TT15)
        Me.Panel5.Controls.Add(Me.TT14)
        Me.Panel5.Controls.Add(Me.TT13)
        Me.Panel5.Controls.Add(Me.TT12)
        Me.Panel5.Controls.Add(Me.TT11)
        Me.Panel5.Controls.Add(Me.TT10)
        Me.Panel5.Controls.Add(Me.TT9)
        Me.Panel5.Controls.Add(Me.TT8)
        Me.Panel5.Controls.Add(Me.TT7)
        Me.Panel5.Controls.Add(Me.TT6)
        Me.Panel5.Controls.Add(Me.TT5)
        Me.Panel5.Controls.Add(Me.TT4)
        Me.Panel5.Controls.Add(Me.TT3)
        Me.Panel5.Controls.Add(Me.TT2)
        Me.Panel5.Controls.Add(Me.TT1)
        Me.Panel5.Controls.Add(Me.TRef30)
        Me.Panel5.Controls.Add(Me.TRef29)
        Me.Panel5.Controls.Add(Me.TRef28)
        Me.Panel5.Controls.Add(Me.TRef27)
        Me.Panel5.Controls.Add(Me.TRef26)
        Me.Panel5.Controls.Add(Me.TRef25)
        Me.Panel5.Controls.Add(Me.TRef24)
        Me.Panel5.Controls.Add(Me.TRef23)
        Me.Panel5.Controls.Add(Me.TDate30)
        Me.Panel5.Controls.Add(Me.TDate29)
        Me.Panel5.Controls.Add(Me.TDate28)
        Me.Panel5.Controls.Add(Me.TDate27)
        Me.Panel5.Controls.Add(Me.TDate26)
        Me.Panel5.Controls.Add(Me.TDate25)
        Me.Panel5.Controls.Add(Me.TDate24)
        Me.Panel5.Controls.Add(Me.TDate23)
        Me.Panel5.Controls.Add(Me.TRef22)
        Me.Panel5.Controls.Add(Me.TRef21)
        Me.Panel5.Controls.Add(Me.TRef20)
        Me.Panel5.Controls.Add(Me.TRef19)
        Me.Panel5.Controls.Add(Me.TRef18)
        Me.Panel5.Controls.Add(Me.TRef17)
        Me.Panel5.Controls.Add(Me.TRef16)
        Me.Panel5.Controls.Add(Me.TRef15)
        Me.Panel5.Controls.Add(Me.TRef14)
        Me.Panel5.Controls.Add(Me.TRef13)
        Me.Panel5.Controls.Add(Me.TRef12)
        Me.Panel5.Controls.Add(Me.TRef11)
        Me.Panel5.Controls.Add(Me.TRef10)
        Me.Panel5.Controls.Add(Me.TRef9)
        Me.Panel5.Controls.Add(Me.TRef8)
        Me.Panel5.Controls.Add(Me.TRef7)
        Me.Panel5.Controls.Add(Me.TRef6)
        Me.Panel5.Controls.Add(Me.TRef5)
        Me.Panel5.Controls.Add(Me.TRef4)
        Me.Panel5.Controls.Add(Me.TRef3)
        Me.Panel5.Controls.Add(Me.TRef2)
        Me.Panel5.Controls.Add(Me.TRef1)
        Me.Panel5.Controls.Add(Me.TDate22)
        Me.Panel5.Controls.Add(Me.TDate21)
        Me.Panel5.Controls.Add(Me.TDate20)
        Me.Panel5.Controls.Add(Me.TDate19)
        Me.Panel5.Controls.Add(Me.TDate18)
        Me.Panel5.Controls.Add(Me.TDate17)
        Me.Panel5.Controls.Add(Me.TDate16)
        Me.Panel5.Controls.Add(Me.TDate15)
        Me.Panel5.Controls.Add(Me.TDate14)
        Me.Panel5.Controls.Add(Me.TDate13)
        Me.Panel5.Controls.Add(Me.TDate12)
        Me.Panel5.Controls.Add(Me.TDate11)
        Me.Panel5.Controls.Add(Me.TDate10)
        Me.Panel5.Controls.Add(Me.TDate9)
        Me.Panel5.Controls.Add(Me.TDate8)
        Me.Panel5.Controls.Add(Me.TDate7)
        Me.Panel5.Controls.Add(Me.TDate6)
        Me.Panel5.Controls.Add(Me.TDate5)
        Me.Panel5.Controls.Add(Me.TDate4)
        Me.Panel5.Controls.Add(Me.TDate3)
        Me.Panel5.Controls.Add(Me.TDate2)
        Me.Panel5.Controls.Add(Me.TDate1)
        Me.Panel5.Location = New System.Drawing.Point(112, 32)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(688, 376)
        Me.Panel5.TabIndex = 33
        Me.Tdes30.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Tdes30.Location = New System.Drawing.Point(168, 464)
        Me.Tdes30.Name = "Tdes30"
        Me.Tdes30.ReadOnly = True
        Me.Tdes30.Size = New System.Drawing.Size(256, 20)
        Me.Tdes30.TabIndex = 324
        Me.Tdes30.Text = ""
        Me.Tdes29.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Tdes29.Location = New System.Drawing.Point(168, 448)
        Me.Tdes29.Name = "Tdes29"
        Me.Tdes29.ReadOnly = True
        Me.Tdes29.Size = New System.Drawing.Size(256, 20)
        Me.Tdes29.TabIndex = 323
        Me.Tdes29.Text = ""
        Me.Tdes28.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Tdes28.Location = New System.Drawing.Point(168, 432)
        Me.Tdes28.Name = "Tdes28"
        Me.Tdes28.ReadOnly = True
        Me.Tdes28.Size = New System.Drawing.Size(256, 20)
        Me.Tdes28.TabIndex = 322
        Me.Tdes28.Text = ""
        Me.Tdes27.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Tdes27.Location = New System.Drawing.Point(168, 416)
        Me.Tdes27.Name = "Tdes27"
        Me.Tdes27.ReadOnly = True
        Me.Tdes27.Size = New System.Drawing.Size(256, 20)
        Me.Tdes27.TabIndex = 321
        Me.Tdes27.Text = ""
        Me.Tdes26.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Tdes26.Location = New System.Drawing.Point(168, 400)
        Me.Tdes26.Name = "Tdes26"
        Me.Tdes26.ReadOnly = True
        Me.Tdes26.Size = New System.Drawing.Size(256, 20)
        Me.Tdes26.TabIndex = 320
        Me.Tdes26.Text = ""
        Me.Tdes25.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Tdes25.Location = New System.Drawing.Point(168, 384)
        Me.Tdes25.Name = "Tdes25"
        Me.Tdes25.ReadOnly = True
        Me.Tdes25.Size = New System.Drawing.Size(256, 20)
        Me.Tdes25.TabIndex = 319
        Me.Tdes25.Text = ""
        Me.Tdes24.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Tdes24.Location = New System.Drawing.Point(168, 368)
        Me.Tdes24.Name = "Tdes24"
        Me.Tdes24.ReadOnly = True
        Me.Tdes24.Size = New System.Drawing.Size(256, 20)
        Me.Tdes24.TabIndex = 318
        Me.Tdes24.Text = ""
        Me.Tdes23.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Tdes23.Location = New System.Drawing.Point(168, 352)
        Me.Tdes23.Name = "Tdes23"
        Me.Tdes23.ReadOnly = True
        Me.Tdes23.Size = New System.Drawing.Size(256, 20)
        Me.Tdes23.TabIndex = 317
        Me.Tdes23.Text = ""
        Me.Tdes22.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Tdes22.Location = New System.Drawing.Point(168, 336)
        Me.Tdes22.Name = "Tdes22"
        Me.Tdes22.ReadOnly = True
        Me.Tdes22.Size = New System.Drawing.Size(256, 20)
        Me.Tdes22.TabIndex = 316
        Me.Tdes22.Text = ""
        Me.Tdes21.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Tdes21.Location = New System.Drawing.Point(168, 320)
        Me.Tdes21.Name = "Tdes21"
        Me.Tdes21.ReadOnly = True
        Me.Tdes21.Size = New System.Drawing.Size(256, 20)
        Me.Tdes21.TabIndex = 315
        Me.Tdes21.Text = ""
        Me.Tdes20.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Tdes20.Location = New System.Drawing.Point(168, 304)
        Me.Tdes20.Name = "Tdes20"
        Me.Tdes20.ReadOnly = True
        Me.Tdes20.Size = New System.Drawing.Size(256, 20)
        Me.Tdes20.TabIndex = 314
        Me.Tdes20.Text = ""
        Me.Tdes19.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Tdes19.Location = New System.Drawing.Point(168, 288)
        Me.Tdes19.Name = "Tdes19"
        Me.Tdes19.ReadOnly = True
        Me.Tdes19.Size = New System.Drawing.Size(256, 20)
        Me.Tdes19.TabIndex = 313
        Me.Tdes19.Text = ""
        Me.Tdes18.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Tdes18.Location = New System.Drawing.Point(168, 272)
        Me.Tdes18.Name = "Tdes18"
        Me.Tdes18.ReadOnly = True
        Me.Tdes18.Size = New System.Drawing.Size(256, 20)
        Me.Tdes18.TabIndex = 312
        Me.Tdes18.Text = ""
        Me.Tdes17.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Tdes17.Location = New System.Drawing.Point(168, 256)
        Me.Tdes17.Name = "Tdes17"
        Me.Tdes17.ReadOnly = True
        Me.Tdes17.Size = New System.Drawing.Size(256, 20)
        Me.Tdes17.TabIndex = 311
        Me.Tdes17.Text = ""
        Me.Tdes16.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Tdes16.Location = New System.Drawing.Point(168, 240)
        Me.Tdes16.Name = "Tdes16"
        Me.Tdes16.ReadOnly = True
        Me.Tdes16.Size = New System.Drawing.Size(256, 20)
        Me.Tdes16.TabIndex = 310
        Me.Tdes16.Text = ""
        Me.Tdes15.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Tdes15.Location = New System.Drawing.Point(168, 224)
        Me.Tdes15.Name = "Tdes15"
        Me.Tdes15.ReadOnly = True
        Me.Tdes15.Size = New System.Drawing.Size(256, 20)
        Me.Tdes15.TabIndex = 309
        Me.Tdes15.Text = ""
        Me.Tdes14.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Tdes14.Location = New System.Drawing.Point(168, 208)
        Me.Tdes14.Name = "Tdes14"
        Me.Tdes14.ReadOnly = True
        Me.Tdes14.Size = New System.Drawing.Size(256, 20)
        Me.Tdes14.TabIndex = 308
        Me.Tdes14.Text = ""
        Me.Tdes13.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Tdes13.Location = New System.Drawing.Point(168, 192)
        Me.Tdes13.Name = "Tdes13"
        Me.Tdes13.ReadOnly = True
        Me.Tdes13.Size = New System.Drawing.Size(256, 20)
        Me.Tdes13.TabIndex = 307
        Me.Tdes13.Text = ""
        Me.Tdes12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Tdes12.Location = New System.Drawing.Point(168, 176)
        Me.Tdes12.Name = "Tdes12"
        Me.Tdes12.ReadOnly = True
        Me.Tdes12.Size = New System.Drawing.Size(256, 20)
        Me.Tdes12.TabIndex = 306
        Me.Tdes12.Text = ""
        Me.Tdes11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Tdes11.Location = New System.Drawing.Point(168, 160)
        Me.Tdes11.Name = "Tdes11"
        Me.Tdes11.ReadOnly = True
        Me.Tdes11.Size = New System.Drawing.Size(256, 20)
        Me.Tdes11.TabIndex = 305
        Me.Tdes11.Text = ""
        Me.Tdes10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Tdes10.Location = New System.Drawing.Point(168, 144)
        Me.Tdes10.Name = "Tdes10"
        Me.Tdes10.ReadOnly = True
        Me.Tdes10.Size = New System.Drawing.Size(256, 20)
        Me.Tdes10.TabIndex = 304
        Me.Tdes10.Text = ""
        Me.Tdes9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Tdes9.Location = New System.Drawing.Point(168, 128)
        Me.Tdes9.Name = "Tdes9"
        Me.Tdes9.ReadOnly = True
        Me.Tdes9.Size = New System.Drawing.Size(256, 20)
        Me.Tdes9.TabIndex = 303
        Me.Tdes9.Text = ""
        Me.Tdes8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Tdes8.Location = New System.Drawing.Point(168, 112)
        Me.Tdes8.Name = "Tdes8"
        Me.Tdes8.ReadOnly = True
        Me.Tdes8.Size = New System.Drawing.Size(256, 20)
        Me.Tdes8.TabIndex = 302
        Me.Tdes8.Text = ""
        Me.Tdes7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Tdes7.Location = New System.Drawing.Point(168, 96)
        Me.Tdes7.Name = "Tdes7"
        Me.Tdes7.ReadOnly = True
        Me.Tdes7.Size = New System.Drawing.Size(256, 20)
        Me.Tdes7.TabIndex = 301
        Me.Tdes7.Text = ""
        Me.Tdes6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Tdes6.Location = New System.Drawing.Point(168, 80)
        Me.Tdes6.Name = "Tdes6"
        Me.Tdes6.ReadOnly = True
        Me.Tdes6.Size = New System.Drawing.Size(256, 20)
        Me.Tdes6.TabIndex = 300
        Me.Tdes6.Text = ""
        Me.Tdes5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Tdes5.Location = New System.Drawing.Point(168, 64)
        Me.Tdes5.Name = "Tdes5"
        Me.Tdes5.ReadOnly = True
        Me.Tdes5.Size = New System.Drawing.Size(256, 20)
        Me.Tdes5.TabIndex = 299
        Me.Tdes5.Text = ""
        Me.Tdes4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Tdes4.Location = New System.Drawing.Point(168, 48)
        Me.Tdes4.Name = "Tdes4"
        Me.Tdes4.ReadOnly = True
        Me.Tdes4.Size = New System.Drawing.Size(256, 20)
        Me.Tdes4.TabIndex = 298
        Me.Tdes4.Text = ""
        Me.Tdes3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Tdes3.Location = New System.Drawing.Point(168, 32)
        Me.Tdes3.Name = "Tdes3"
        Me.Tdes3.ReadOnly = True
        Me.Tdes3.Size = New System.Drawing.Size(256, 20)
        Me.Tdes3.TabIndex = 297
        Me.Tdes3.Text = ""
        Me.Tdes2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Tdes2.Location = New System.Drawing.Point(168, 16)
        Me.Tdes2.Name = "Tdes2"
        Me.Tdes2.ReadOnly = True
        Me.Tdes2.Size = New System.Drawing.Size(256, 20)
        Me.Tdes2.TabIndex = 296
        Me.Tdes2.Text = ""
        Me.Tdes1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Tdes1.Location = New System.Drawing.Point(168, 0)
        Me.Tdes1.Name = "Tdes1"
        Me.Tdes1.ReadOnly = True
        Me.Tdes1.Size = New System.Drawing.Size(256, 20)
        Me.Tdes1.TabIndex = 293
        Me.Tdes1.Text = ""
        Me.TPu30.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TPu30.Location = New System.Drawing.Point(424, 464)
        Me.TPu30.Name = "TPu30"
        Me.TPu30.ReadOnly = True
        Me.TPu30.Size = New System.Drawing.Size(88, 20)
        Me.TPu30.TabIndex = 292
        Me.TPu30.Text = ""
        Me.TPu30.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TPu29.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TPu29.Location = New System.Drawing.Point(424, 448)
        Me.TPu29.Name = "TPu29"
        Me.TPu29.ReadOnly = True
        Me.TPu29.Size = New System.Drawing.Size(88, 20)
        Me.TPu29.TabIndex = 291
        Me.TPu29.Text = ""
        Me.TPu29.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TPu28.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TPu28.Location = New System.Drawing.Point(424, 432)
        Me.TPu28.Name = "TPu28"
        Me.TPu28.ReadOnly = True
        Me.TPu28.Size = New System.Drawing.Size(88, 20)
        Me.TPu28.TabIndex = 290
        Me.TPu28.Text = ""
        Me.TPu28.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TPu27.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TPu27.Location = New System.Drawing.Point(424, 416)
        Me.TPu27.Name = "TPu27"
        Me.TPu27.ReadOnly = True
        Me.TPu27.Size = New System.Drawing.Size(88, 20)
        Me.TPu27.TabIndex = 289
        Me.TPu27.Text = ""
        Me.TPu27.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TPu26.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TPu26.Location = New System.Drawing.Point(424, 400)
        Me.TPu26.Name = "TPu26"
        Me.TPu26.ReadOnly = True
        Me.TPu26.Size = New System.Drawing.Size(88, 20)
        Me.TPu26.TabIndex = 288
        Me.TPu26.Text = ""
        Me.TPu26.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TPu25.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TPu25.Location = New System.Drawing.Point(424, 384)
        Me.TPu25.Name = "TPu25"
        Me.TPu25.ReadOnly = True
        Me.TPu25.Size = New System.Drawing.Size(88, 20)
        Me.TPu25.TabIndex = 287
        Me.TPu25.Text = ""
        Me.TPu25.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TPu24.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TPu24.Location = New System.Drawing.Point(424, 368)
        Me.TPu24.Name = "TPu24"
        Me.TPu24.ReadOnly = True
        Me.TPu24.Size = New System.Drawing.Size(88, 20)
        Me.TPu24.TabIndex = 286
        Me.TPu24.Text = ""
        Me.TPu24.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TPu23.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TPu23.Location = New System.Drawing.Point(424, 352)
        Me.TPu23.Name = "TPu23"
        Me.TPu23.ReadOnly = True
        Me.TPu23.Size = New System.Drawing.Size(88, 20)
        Me.TPu23.TabIndex = 285
        Me.TPu23.Text = ""
        Me.TPu23.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TPu22.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TPu22.Location = New System.Drawing.Point(424, 336)
        Me.TPu22.Name = "TPu22"
        Me.TPu22.ReadOnly = True
        Me.TPu22.Size = New System.Drawing.Size(88, 20)
        Me.TPu22.TabIndex = 284
        Me.TPu22.Text = ""
        Me.TPu22.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TPu21.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TPu21.Location = New System.Drawing.Point(424, 320)
        Me.TPu21.Name = "TPu21"
        Me.TPu21.ReadOnly = True
        Me.TPu21.Size = New System.Drawing.Size(88, 20)
        Me.TPu21.TabIndex = 283
        Me.TPu21.Text = ""
        Me.TPu21.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TPu20.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TPu20.Location = New System.Drawing.Point(424, 304)
        Me.TPu20.Name = "TPu20"
        Me.TPu20.ReadOnly = True
        Me.TPu20.Size = New System.Drawing.Size(88, 20)
        Me.TPu20.TabIndex = 282
        Me.TPu20.Text = ""
        Me.TPu20.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TPu19.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TPu19.Location = New System.Drawing.Point(424, 288)
        Me.TPu19.Name = "TPu19"
        Me.TPu19.ReadOnly = True
        Me.TPu19.Size = New System.Drawing.Size(88, 20)
        Me.TPu19.TabIndex = 281
        Me.TPu19.Text = ""
        Me.TPu19.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TPu18.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TPu18.Location = New System.Drawing.Point(424, 272)
        Me.TPu18.Name = "TPu18"
        Me.TPu18.ReadOnly = True
        Me.TPu18.Size = New System.Drawing.Size(88, 20)
        Me.TPu18.TabIndex = 280
        Me.TPu18.Text = ""
        Me.TPu18.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TPu17.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TPu17.Location = New System.Drawing.Point(424, 256)
        Me.TPu17.Name = "TPu17"
        Me.TPu17.ReadOnly = True
        Me.TPu17.Size = New System.Drawing.Size(88, 20)
        Me.TPu17.TabIndex = 279
        Me.TPu17.Text = ""
        Me.TPu17.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TPu16.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TPu16.Location = New System.Drawing.Point(424, 240)
        Me.TPu16.Name = "TPu16"
        Me.TPu16.ReadOnly = True
        Me.TPu16.Size = New System.Drawing.Size(88, 20)
        Me.TPu16.TabIndex = 278
        Me.TPu16.Text = ""
        Me.TPu16.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TPu15.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TPu15.Location = New System.Drawing.Point(424, 224)
        Me.TPu15.Name = "TPu15"
        Me.TPu15.ReadOnly = True
        Me.TPu15.Size = New System.Drawing.Size(88, 20)
        Me.TPu15.TabIndex = 277
        Me.TPu15.Text = ""
        Me.TPu15.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TPu14.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TPu14.Location = New System.Drawing.Point(424, 208)
        Me.TPu14.Name = "TPu14"
        Me.TPu14.ReadOnly = True
        Me.TPu14.Size = New System.Drawing.Size(88, 20)
        Me.TPu14.TabIndex = 276
        Me.TPu14.Text = ""
        Me.TPu14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TPu13.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TPu13.Location = New System.Drawing.Point(424, 192)
        Me.TPu13.Name = "TPu13"
        Me.TPu13.ReadOnly = True
        Me.TPu13.Size = New System.Drawing.Size(88, 20)
        Me.TPu13.TabIndex = 275
        Me.TPu13.Text = ""
        Me.TPu13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TPu12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TPu12.Location = New System.Drawing.Point(424, 176)
        Me.TPu12.Name = "TPu12"
        Me.TPu12.ReadOnly = True
        Me.TPu12.Size = New System.Drawing.Size(88, 20)
        Me.TPu12.TabIndex = 274
        Me.TPu12.Text = ""
        Me.TPu12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TPu11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TPu11.Location = New System.Drawing.Point(424, 160)
        Me.TPu11.Name = "TPu11"
        Me.TPu11.ReadOnly = True
        Me.TPu11.Size = New System.Drawing.Size(88, 20)
        Me.TPu11.TabIndex = 273
        Me.TPu11.Text = ""
        Me.TPu11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TPu10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TPu10.Location = New System.Drawing.Point(424, 144)
        Me.TPu10.Name = "TPu10"
        Me.TPu10.ReadOnly = True
        Me.TPu10.Size = New System.Drawing.Size(88, 20)
        Me.TPu10.TabIndex = 272
        Me.TPu10.Text = ""
        Me.TPu10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TPu9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TPu9.Location = New System.Drawing.Point(424, 128)
        Me.TPu9.Name = "TPu9"
        Me.TPu9.ReadOnly = True
        Me.TPu9.Size = New System.Drawing.Size(88, 20)
        Me.TPu9.TabIndex = 271
        Me.TPu9.Text = ""
        Me.TPu9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TPu8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TPu8.Location = New System.Drawing.Point(424, 112)
        Me.TPu8.Name = "TPu8"
        Me.TPu8.ReadOnly = True
        Me.TPu8.Size = New System.Drawing.Size(88, 20)
        Me.TPu8.TabIndex = 270
        Me.TPu8.Text = ""
        Me.TPu8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TPu7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TPu7.Location = New System.Drawing.Point(424, 96)
        Me.TPu7.Name = "TPu7"
        Me.TPu7.ReadOnly = True
        Me.TPu7.Size = New System.Drawing.Size(88, 20)
        Me.TPu7.TabIndex = 269
        Me.TPu7.Text = ""
        Me.TPu7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TPu6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TPu6.Location = New System.Drawing.Point(424, 80)
        Me.TPu6.Name = "TPu6"
        Me.TPu6.ReadOnly = True
        Me.TPu6.Size = New System.Drawing.Size(88, 20)
        Me.TPu6.TabIndex = 268
        Me.TPu6.Text = ""
        Me.TPu6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TPu5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TPu5.Location = New System.Drawing.Point(424, 64)
        Me.TPu5.Name = "TPu5"
        Me.TPu5.ReadOnly = True
        Me.TPu5.Size = New System.Drawing.Size(88, 20)
        Me.TPu5.TabIndex = 267
        Me.TPu5.Text = ""
        Me.TPu5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TPu4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TPu4.Location = New System.Drawing.Point(424, 48)
        Me.TPu4.Name = "TPu4"
        Me.TPu4.ReadOnly = True
        Me.TPu4.Size = New System.Drawing.Size(88, 20)
        Me.TPu4.TabIndex = 266
        Me.TPu4.Text = ""
    End Sub
#End Region

End Class
