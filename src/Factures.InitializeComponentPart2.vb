Option Strict Off
Option Explicit On
Imports System.Data.SqlClient
Partial Public Class Factures
	Inherits System.Windows.Forms.Form
	
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart2()
        Me.PanelFact.Controls.Add(Me.TxtDes9)
        Me.PanelFact.Controls.Add(Me.TxtDes8)
        Me.PanelFact.Controls.Add(Me.TxtDes7)
        Me.PanelFact.Controls.Add(Me.TxtDes6)
        Me.PanelFact.Controls.Add(Me.TxtDes5)
        Me.PanelFact.Controls.Add(Me.TxtDes4)
        Me.PanelFact.Controls.Add(Me.TxtDes3)
        Me.PanelFact.Controls.Add(Me.TxtDes2)
        Me.PanelFact.Controls.Add(Me.TxtDes1)
        Me.PanelFact.Controls.Add(Me.TxtRef30)
        Me.PanelFact.Controls.Add(Me.TxtRef29)
        Me.PanelFact.Controls.Add(Me.TxtRef28)
        Me.PanelFact.Controls.Add(Me.TxtRef27)
        Me.PanelFact.Controls.Add(Me.TxtRef26)
        Me.PanelFact.Controls.Add(Me.TxtRef25)
        Me.PanelFact.Controls.Add(Me.TxtRef24)
        Me.PanelFact.Controls.Add(Me.TxtRef23)
        Me.PanelFact.Controls.Add(Me.TxtRef22)
        Me.PanelFact.Controls.Add(Me.TxtRef21)
        Me.PanelFact.Controls.Add(Me.TxtRef20)
        Me.PanelFact.Controls.Add(Me.TxtRef19)
        Me.PanelFact.Controls.Add(Me.TxtRef18)
        Me.PanelFact.Controls.Add(Me.TxtRef17)
        Me.PanelFact.Controls.Add(Me.TxtRef16)
        Me.PanelFact.Controls.Add(Me.TxtRef15)
        Me.PanelFact.Controls.Add(Me.TxtRef14)
        Me.PanelFact.Controls.Add(Me.TxtRef13)
        Me.PanelFact.Controls.Add(Me.TxtRef12)
        Me.PanelFact.Controls.Add(Me.TxtRef11)
        Me.PanelFact.Controls.Add(Me.TxtRef10)
        Me.PanelFact.Controls.Add(Me.TxtRef9)
        Me.PanelFact.Controls.Add(Me.TxtRef8)
        Me.PanelFact.Controls.Add(Me.TxtRef7)
        Me.PanelFact.Controls.Add(Me.TxtRef6)
        Me.PanelFact.Controls.Add(Me.TxtRef5)
        Me.PanelFact.Controls.Add(Me.TxtRef4)
        Me.PanelFact.Controls.Add(Me.TxtRef3)
        Me.PanelFact.Controls.Add(Me.TxtRef2)
        Me.PanelFact.Controls.Add(Me.TxtRef1)
        Me.PanelFact.Controls.Add(Me.TxtDate30)
        Me.PanelFact.Controls.Add(Me.TxtDate29)
        Me.PanelFact.Controls.Add(Me.TxtDate28)
        Me.PanelFact.Controls.Add(Me.TxtDate27)
        Me.PanelFact.Controls.Add(Me.TxtDate26)
        Me.PanelFact.Controls.Add(Me.TxtDate25)
        Me.PanelFact.Controls.Add(Me.TxtDate24)
        Me.PanelFact.Controls.Add(Me.TxtDate23)
        Me.PanelFact.Controls.Add(Me.TxtDate22)
        Me.PanelFact.Controls.Add(Me.TxtDate21)
        Me.PanelFact.Controls.Add(Me.TxtDate20)
        Me.PanelFact.Controls.Add(Me.TxtDate19)
        Me.PanelFact.Controls.Add(Me.TxtDate18)
        Me.PanelFact.Controls.Add(Me.TxtDate17)
        Me.PanelFact.Controls.Add(Me.TxtDate16)
        Me.PanelFact.Controls.Add(Me.TxtDate15)
        Me.PanelFact.Controls.Add(Me.TxtDate14)
        Me.PanelFact.Controls.Add(Me.TxtDate13)
        Me.PanelFact.Controls.Add(Me.TxtDate12)
        Me.PanelFact.Controls.Add(Me.TxtDate11)
        Me.PanelFact.Controls.Add(Me.TxtDate10)
        Me.PanelFact.Controls.Add(Me.TxtDate9)
        Me.PanelFact.Controls.Add(Me.TxtDate8)
        Me.PanelFact.Controls.Add(Me.TxtDate7)
        Me.PanelFact.Controls.Add(Me.TxtDate6)
        Me.PanelFact.Controls.Add(Me.TxtDate5)
        Me.PanelFact.Controls.Add(Me.TxtDate4)
        Me.PanelFact.Controls.Add(Me.TxtDate3)
        Me.PanelFact.Controls.Add(Me.TxtDate2)
        Me.PanelFact.Controls.Add(Me.TxtDate1)
        Me.PanelFact.Location = New System.Drawing.Point(8, 136)
        Me.PanelFact.Name = "PanelFact"
        Me.PanelFact.Size = New System.Drawing.Size(776, 352)
        Me.PanelFact.TabIndex = 25
        Me.PanelFact.Visible = False
        '
        'TxtQ30
        '
        Me.TxtQ30.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TxtQ30.Location = New System.Drawing.Point(600, 464)
        Me.TxtQ30.Name = "TxtQ30"
        Me.TxtQ30.ReadOnly = True
        Me.TxtQ30.Size = New System.Drawing.Size(80, 20)
        Me.TxtQ30.TabIndex = 225
        Me.TxtQ30.Text = ""
        Me.TxtQ30.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtT30
        '
        Me.TxtT30.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TxtT30.Location = New System.Drawing.Point(680, 464)
        Me.TxtT30.Name = "TxtT30"
        Me.TxtT30.ReadOnly = True
        Me.TxtT30.Size = New System.Drawing.Size(80, 20)
        Me.TxtT30.TabIndex = 224
        Me.TxtT30.Text = ""
        Me.TxtT30.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtT29
        '
        Me.TxtT29.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TxtT29.Location = New System.Drawing.Point(680, 448)
        Me.TxtT29.Name = "TxtT29"
        Me.TxtT29.ReadOnly = True
        Me.TxtT29.Size = New System.Drawing.Size(80, 20)
        Me.TxtT29.TabIndex = 223
        Me.TxtT29.Text = ""
        Me.TxtT29.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtT28
        '
        Me.TxtT28.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TxtT28.Location = New System.Drawing.Point(680, 432)
        Me.TxtT28.Name = "TxtT28"
        Me.TxtT28.ReadOnly = True
        Me.TxtT28.Size = New System.Drawing.Size(80, 20)
        Me.TxtT28.TabIndex = 222
        Me.TxtT28.Text = ""
        Me.TxtT28.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtT27
        '
        Me.TxtT27.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TxtT27.Location = New System.Drawing.Point(680, 416)
        Me.TxtT27.Name = "TxtT27"
        Me.TxtT27.ReadOnly = True
        Me.TxtT27.Size = New System.Drawing.Size(80, 20)
        Me.TxtT27.TabIndex = 221
        Me.TxtT27.Text = ""
        Me.TxtT27.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtT26
        '
        Me.TxtT26.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TxtT26.Location = New System.Drawing.Point(680, 400)
        Me.TxtT26.Name = "TxtT26"
        Me.TxtT26.ReadOnly = True
        Me.TxtT26.Size = New System.Drawing.Size(80, 20)
        Me.TxtT26.TabIndex = 220
        Me.TxtT26.Text = ""
        Me.TxtT26.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtT25
        '
        Me.TxtT25.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TxtT25.Location = New System.Drawing.Point(680, 384)
        Me.TxtT25.Name = "TxtT25"
        Me.TxtT25.ReadOnly = True
        Me.TxtT25.Size = New System.Drawing.Size(80, 20)
        Me.TxtT25.TabIndex = 219
        Me.TxtT25.Text = ""
        Me.TxtT25.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtT24
        '
        Me.TxtT24.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TxtT24.Location = New System.Drawing.Point(680, 368)
        Me.TxtT24.Name = "TxtT24"
        Me.TxtT24.ReadOnly = True
        Me.TxtT24.Size = New System.Drawing.Size(80, 20)
        Me.TxtT24.TabIndex = 218
        Me.TxtT24.Text = ""
        Me.TxtT24.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtT23
        '
        Me.TxtT23.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TxtT23.Location = New System.Drawing.Point(680, 352)
        Me.TxtT23.Name = "TxtT23"
        Me.TxtT23.ReadOnly = True
        Me.TxtT23.Size = New System.Drawing.Size(80, 20)
        Me.TxtT23.TabIndex = 217
        Me.TxtT23.Text = ""
        Me.TxtT23.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtT22
        '
        Me.TxtT22.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TxtT22.Location = New System.Drawing.Point(680, 336)
        Me.TxtT22.Name = "TxtT22"
        Me.TxtT22.ReadOnly = True
        Me.TxtT22.Size = New System.Drawing.Size(80, 20)
        Me.TxtT22.TabIndex = 216
        Me.TxtT22.Text = ""
        Me.TxtT22.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtT21
        '
        Me.TxtT21.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TxtT21.Location = New System.Drawing.Point(680, 320)
        Me.TxtT21.Name = "TxtT21"
        Me.TxtT21.ReadOnly = True
        Me.TxtT21.Size = New System.Drawing.Size(80, 20)
        Me.TxtT21.TabIndex = 215
        Me.TxtT21.Text = ""
        Me.TxtT21.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtT20
        '
        Me.TxtT20.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TxtT20.Location = New System.Drawing.Point(680, 304)
        Me.TxtT20.Name = "TxtT20"
        Me.TxtT20.ReadOnly = True
        Me.TxtT20.Size = New System.Drawing.Size(80, 20)
        Me.TxtT20.TabIndex = 214
        Me.TxtT20.Text = ""
        Me.TxtT20.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtT19
        '
        Me.TxtT19.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TxtT19.Location = New System.Drawing.Point(680, 288)
        Me.TxtT19.Name = "TxtT19"
        Me.TxtT19.ReadOnly = True
        Me.TxtT19.Size = New System.Drawing.Size(80, 20)
        Me.TxtT19.TabIndex = 213
        Me.TxtT19.Text = ""
        Me.TxtT19.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtT18
        '
        Me.TxtT18.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TxtT18.Location = New System.Drawing.Point(680, 272)
        Me.TxtT18.Name = "TxtT18"
        Me.TxtT18.ReadOnly = True
        Me.TxtT18.Size = New System.Drawing.Size(80, 20)
        Me.TxtT18.TabIndex = 212
        Me.TxtT18.Text = ""
        Me.TxtT18.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtT17
        '
        Me.TxtT17.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TxtT17.Location = New System.Drawing.Point(680, 256)
        Me.TxtT17.Name = "TxtT17"
        Me.TxtT17.ReadOnly = True
        Me.TxtT17.Size = New System.Drawing.Size(80, 20)
        Me.TxtT17.TabIndex = 211
        Me.TxtT17.Text = ""
        Me.TxtT17.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtT16
        '
        Me.TxtT16.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TxtT16.Location = New System.Drawing.Point(680, 240)
        Me.TxtT16.Name = "TxtT16"
        Me.TxtT16.ReadOnly = True
        Me.TxtT16.Size = New System.Drawing.Size(80, 20)
        Me.TxtT16.TabIndex = 210
        Me.TxtT16.Text = ""
        Me.TxtT16.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtT15
        '
        Me.TxtT15.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TxtT15.Location = New System.Drawing.Point(680, 224)
        Me.TxtT15.Name = "TxtT15"
        Me.TxtT15.ReadOnly = True
        Me.TxtT15.Size = New System.Drawing.Size(80, 20)
        Me.TxtT15.TabIndex = 209
        Me.TxtT15.Text = ""
        Me.TxtT15.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtT14
        '
        Me.TxtT14.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TxtT14.Location = New System.Drawing.Point(680, 208)
        Me.TxtT14.Name = "TxtT14"
        Me.TxtT14.ReadOnly = True
        Me.TxtT14.Size = New System.Drawing.Size(80, 20)
        Me.TxtT14.TabIndex = 208
        Me.TxtT14.Text = ""
        Me.TxtT14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtT13
        '
        Me.TxtT13.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TxtT13.Location = New System.Drawing.Point(680, 192)
        Me.TxtT13.Name = "TxtT13"
        Me.TxtT13.ReadOnly = True
        Me.TxtT13.Size = New System.Drawing.Size(80, 20)
        Me.TxtT13.TabIndex = 207
        Me.TxtT13.Text = ""
        Me.TxtT13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtT12
        '
        Me.TxtT12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TxtT12.Location = New System.Drawing.Point(680, 176)
        Me.TxtT12.Name = "TxtT12"
        Me.TxtT12.ReadOnly = True
        Me.TxtT12.Size = New System.Drawing.Size(80, 20)
        Me.TxtT12.TabIndex = 206
        Me.TxtT12.Text = ""
        Me.TxtT12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtT11
        '
        Me.TxtT11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TxtT11.Location = New System.Drawing.Point(680, 160)
        Me.TxtT11.Name = "TxtT11"
        Me.TxtT11.ReadOnly = True
        Me.TxtT11.Size = New System.Drawing.Size(80, 20)
        Me.TxtT11.TabIndex = 205
        Me.TxtT11.Text = ""
        Me.TxtT11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtT10
        '
        Me.TxtT10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TxtT10.Location = New System.Drawing.Point(680, 144)
        Me.TxtT10.Name = "TxtT10"
        Me.TxtT10.ReadOnly = True
        Me.TxtT10.Size = New System.Drawing.Size(80, 20)
        Me.TxtT10.TabIndex = 204
        Me.TxtT10.Text = ""
        Me.TxtT10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtT9
        '
        Me.TxtT9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TxtT9.Location = New System.Drawing.Point(680, 128)
        Me.TxtT9.Name = "TxtT9"
        Me.TxtT9.ReadOnly = True
        Me.TxtT9.Size = New System.Drawing.Size(80, 20)
        Me.TxtT9.TabIndex = 203
        Me.TxtT9.Text = ""
        Me.TxtT9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtT8
        '
        Me.TxtT8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TxtT8.Location = New System.Drawing.Point(680, 112)
        Me.TxtT8.Name = "TxtT8"
        Me.TxtT8.ReadOnly = True
        Me.TxtT8.Size = New System.Drawing.Size(80, 20)
        Me.TxtT8.TabIndex = 202
        Me.TxtT8.Text = ""
        Me.TxtT8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtT7
        '
        Me.TxtT7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TxtT7.Location = New System.Drawing.Point(680, 96)
        Me.TxtT7.Name = "TxtT7"
        Me.TxtT7.ReadOnly = True
        Me.TxtT7.Size = New System.Drawing.Size(80, 20)
        Me.TxtT7.TabIndex = 201
        Me.TxtT7.Text = ""
        Me.TxtT7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtT6
        '
        Me.TxtT6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TxtT6.Location = New System.Drawing.Point(680, 80)
        Me.TxtT6.Name = "TxtT6"
        Me.TxtT6.ReadOnly = True
        Me.TxtT6.Size = New System.Drawing.Size(80, 20)
        Me.TxtT6.TabIndex = 200
        Me.TxtT6.Text = ""
        Me.TxtT6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtT5
        '
        Me.TxtT5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TxtT5.Location = New System.Drawing.Point(680, 64)
        Me.TxtT5.Name = "TxtT5"
        Me.TxtT5.ReadOnly = True
        Me.TxtT5.Size = New System.Drawing.Size(80, 20)
        Me.TxtT5.TabIndex = 199
        Me.TxtT5.Text = ""
        Me.TxtT5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtT4
        '
        Me.TxtT4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TxtT4.Location = New System.Drawing.Point(680, 48)
        Me.TxtT4.Name = "TxtT4"
        Me.TxtT4.ReadOnly = True
        Me.TxtT4.Size = New System.Drawing.Size(80, 20)
        Me.TxtT4.TabIndex = 198
        Me.TxtT4.Text = ""
        Me.TxtT4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtT3
        '
        Me.TxtT3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TxtT3.Location = New System.Drawing.Point(680, 32)
        Me.TxtT3.Name = "TxtT3"
        Me.TxtT3.ReadOnly = True
        Me.TxtT3.Size = New System.Drawing.Size(80, 20)
        Me.TxtT3.TabIndex = 197
        Me.TxtT3.Text = ""
        Me.TxtT3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtT2
        '
        Me.TxtT2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TxtT2.Location = New System.Drawing.Point(680, 16)
        Me.TxtT2.Name = "TxtT2"
        Me.TxtT2.ReadOnly = True
        Me.TxtT2.Size = New System.Drawing.Size(80, 20)
        Me.TxtT2.TabIndex = 196
        Me.TxtT2.Text = ""
        Me.TxtT2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtT1
        '
        Me.TxtT1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TxtT1.Location = New System.Drawing.Point(680, 0)
        Me.TxtT1.Name = "TxtT1"
        Me.TxtT1.ReadOnly = True
        Me.TxtT1.Size = New System.Drawing.Size(80, 20)
        Me.TxtT1.TabIndex = 195
        Me.TxtT1.Text = ""
        Me.TxtT1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtQ29
        '
        Me.TxtQ29.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TxtQ29.Location = New System.Drawing.Point(600, 448)
        Me.TxtQ29.Name = "TxtQ29"
        Me.TxtQ29.ReadOnly = True
        Me.TxtQ29.Size = New System.Drawing.Size(80, 20)
        Me.TxtQ29.TabIndex = 194
        Me.TxtQ29.Text = ""
        Me.TxtQ29.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtQ28
        '
        Me.TxtQ28.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TxtQ28.Location = New System.Drawing.Point(600, 432)
        Me.TxtQ28.Name = "TxtQ28"
        Me.TxtQ28.ReadOnly = True
        Me.TxtQ28.Size = New System.Drawing.Size(80, 20)
        Me.TxtQ28.TabIndex = 193
        Me.TxtQ28.Text = ""
        Me.TxtQ28.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtQ27
        '
        Me.TxtQ27.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TxtQ27.Location = New System.Drawing.Point(600, 416)
        Me.TxtQ27.Name = "TxtQ27"
        Me.TxtQ27.ReadOnly = True
        Me.TxtQ27.Size = New System.Drawing.Size(80, 20)
        Me.TxtQ27.TabIndex = 192
        Me.TxtQ27.Text = ""
        Me.TxtQ27.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtQ26
        '
        Me.TxtQ26.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TxtQ26.Location = New System.Drawing.Point(600, 400)
        Me.TxtQ26.Name = "TxtQ26"
        Me.TxtQ26.ReadOnly = True
        Me.TxtQ26.Size = New System.Drawing.Size(80, 20)
        Me.TxtQ26.TabIndex = 191
        Me.TxtQ26.Text = ""
        Me.TxtQ26.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtQ25
        '
        Me.TxtQ25.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TxtQ25.Location = New System.Drawing.Point(600, 384)
        Me.TxtQ25.Name = "TxtQ25"
        Me.TxtQ25.ReadOnly = True
        Me.TxtQ25.Size = New System.Drawing.Size(80, 20)
        Me.TxtQ25.TabIndex = 189
        Me.TxtQ25.Text = ""
        Me.TxtQ25.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtQ24
        '
        Me.TxtQ24.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TxtQ24.Location = New System.Drawing.Point(600, 368)
        Me.TxtQ24.Name = "TxtQ24"
        Me.TxtQ24.ReadOnly = True
        Me.TxtQ24.Size = New System.Drawing.Size(80, 20)
        Me.TxtQ24.TabIndex = 188
        Me.TxtQ24.Text = ""
        Me.TxtQ24.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtQ23
        '
        Me.TxtQ23.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TxtQ23.Location = New System.Drawing.Point(600, 352)
        Me.TxtQ23.Name = "TxtQ23"
        Me.TxtQ23.ReadOnly = True
        Me.TxtQ23.Size = New System.Drawing.Size(80, 20)
        Me.TxtQ23.TabIndex = 187
        Me.TxtQ23.Text = ""
        Me.TxtQ23.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtQ22
        '
        Me.TxtQ22.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TxtQ22.Location = New System.Drawing.Point(600, 336)
        Me.TxtQ22.Name = "TxtQ22"
        Me.TxtQ22.ReadOnly = True
        Me.TxtQ22.Size = New System.Drawing.Size(80, 20)
        Me.TxtQ22.TabIndex = 186
        Me.TxtQ22.Text = ""
        Me.TxtQ22.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtQ21
        '
        Me.TxtQ21.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TxtQ21.Location = New System.Drawing.Point(600, 320)
        Me.TxtQ21.Name = "TxtQ21"
        Me.TxtQ21.ReadOnly = True
        Me.TxtQ21.Size = New System.Drawing.Size(80, 20)
        Me.TxtQ21.TabIndex = 185
        Me.TxtQ21.Text = ""
        Me.TxtQ21.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtQ20
        '
        Me.TxtQ20.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TxtQ20.Location = New System.Drawing.Point(600, 304)
        Me.TxtQ20.Name = "TxtQ20"
        Me.TxtQ20.ReadOnly = True
        Me.TxtQ20.Size = New System.Drawing.Size(80, 20)
        Me.TxtQ20.TabIndex = 184
        Me.TxtQ20.Text = ""
        Me.TxtQ20.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtQ19
        '
        Me.TxtQ19.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TxtQ19.Location = New System.Drawing.Point(600, 288)
        Me.TxtQ19.Name = "TxtQ19"
        Me.TxtQ19.ReadOnly = True
        Me.TxtQ19.Size = New System.Drawing.Size(80, 20)
        Me.TxtQ19.TabIndex = 183
        Me.TxtQ19.Text = ""
        Me.TxtQ19.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtQ18
        '
        Me.TxtQ18.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TxtQ18.Location = New System.Drawing.Point(600, 272)
        Me.TxtQ18.Name = "TxtQ18"
        Me.TxtQ18.ReadOnly = True
        Me.TxtQ18.Size = New System.Drawing.Size(80, 20)
        Me.TxtQ18.TabIndex = 182
        Me.TxtQ18.Text = ""
        Me.TxtQ18.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtQ17
        '
        Me.TxtQ17.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TxtQ17.Location = New System.Drawing.Point(600, 256)
        Me.TxtQ17.Name = "TxtQ17"
        Me.TxtQ17.ReadOnly = True
        Me.TxtQ17.Size = New System.Drawing.Size(80, 20)
        Me.TxtQ17.TabIndex = 181
        Me.TxtQ17.Text = ""
        Me.TxtQ17.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtQ16
        '
        Me.TxtQ16.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TxtQ16.Location = New System.Drawing.Point(600, 240)
        Me.TxtQ16.Name = "TxtQ16"
        Me.TxtQ16.ReadOnly = True
        Me.TxtQ16.Size = New System.Drawing.Size(80, 20)
        Me.TxtQ16.TabIndex = 180
        Me.TxtQ16.Text = ""
        Me.TxtQ16.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtQ15
        '
        Me.TxtQ15.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TxtQ15.Location = New System.Drawing.Point(600, 224)
        Me.TxtQ15.Name = "TxtQ15"
        Me.TxtQ15.ReadOnly = True
        Me.TxtQ15.Size = New System.Drawing.Size(80, 20)
        Me.TxtQ15.TabIndex = 179
        Me.TxtQ15.Text = ""
        Me.TxtQ15.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtQ14
        '
        Me.TxtQ14.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TxtQ14.Location = New System.Drawing.Point(600, 208)
        Me.TxtQ14.Name = "TxtQ14"
        Me.TxtQ14.ReadOnly = True
        Me.TxtQ14.Size = New System.Drawing.Size(80, 20)
        Me.TxtQ14.TabIndex = 178
        Me.TxtQ14.Text = ""
        Me.TxtQ14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtQ13
        '
        Me.TxtQ13.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TxtQ13.Location = New System.Drawing.Point(600, 192)
        Me.TxtQ13.Name = "TxtQ13"
        Me.TxtQ13.ReadOnly = True
        Me.TxtQ13.Size = New System.Drawing.Size(80, 20)
        Me.TxtQ13.TabIndex = 177
        Me.TxtQ13.Text = ""
        Me.TxtQ13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtQ12
        '
        Me.TxtQ12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TxtQ12.Location = New System.Drawing.Point(600, 176)
        Me.TxtQ12.Name = "TxtQ12"
        Me.TxtQ12.ReadOnly = True
        Me.TxtQ12.Size = New System.Drawing.Size(80, 20)
        Me.TxtQ12.TabIndex = 176
        Me.TxtQ12.Text = ""
        Me.TxtQ12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtQ11
        '
        Me.TxtQ11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TxtQ11.Location = New System.Drawing.Point(600, 160)
        Me.TxtQ11.Name = "TxtQ11"
        Me.TxtQ11.ReadOnly = True
        Me.TxtQ11.Size = New System.Drawing.Size(80, 20)
        Me.TxtQ11.TabIndex = 175
        Me.TxtQ11.Text = ""
        Me.TxtQ11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtQ10
        '
        Me.TxtQ10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TxtQ10.Location = New System.Drawing.Point(600, 144)
        Me.TxtQ10.Name = "TxtQ10"
        Me.TxtQ10.ReadOnly = True
        Me.TxtQ10.Size = New System.Drawing.Size(80, 20)
        Me.TxtQ10.TabIndex = 174
        Me.TxtQ10.Text = ""
        Me.TxtQ10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtQ9
        '
        Me.TxtQ9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TxtQ9.Location = New System.Drawing.Point(600, 128)
        Me.TxtQ9.Name = "TxtQ9"
        Me.TxtQ9.ReadOnly = True
        Me.TxtQ9.Size = New System.Drawing.Size(80, 20)
        Me.TxtQ9.TabIndex = 173
        Me.TxtQ9.Text = ""
        Me.TxtQ9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtQ8
        '
        Me.TxtQ8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TxtQ8.Location = New System.Drawing.Point(600, 112)
        Me.TxtQ8.Name = "TxtQ8"
        Me.TxtQ8.ReadOnly = True
        Me.TxtQ8.Size = New System.Drawing.Size(80, 20)
        Me.TxtQ8.TabIndex = 172
        Me.TxtQ8.Text = ""
        Me.TxtQ8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtQ7
        '
        Me.TxtQ7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TxtQ7.Location = New System.Drawing.Point(600, 96)
        Me.TxtQ7.Name = "TxtQ7"
        Me.TxtQ7.ReadOnly = True
        Me.TxtQ7.Size = New System.Drawing.Size(80, 20)
        Me.TxtQ7.TabIndex = 171
        Me.TxtQ7.Text = ""
        Me.TxtQ7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtQ6
        '
        Me.TxtQ6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TxtQ6.Location = New System.Drawing.Point(600, 80)
        Me.TxtQ6.Name = "TxtQ6"
        Me.TxtQ6.ReadOnly = True
        Me.TxtQ6.Size = New System.Drawing.Size(80, 20)
        Me.TxtQ6.TabIndex = 170
        Me.TxtQ6.Text = ""
        Me.TxtQ6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtQ5
        '
        Me.TxtQ5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TxtQ5.Location = New System.Drawing.Point(600, 64)
        Me.TxtQ5.Name = "TxtQ5"
        Me.TxtQ5.ReadOnly = True
        Me.TxtQ5.Size = New System.Drawing.Size(80, 20)
        Me.TxtQ5.TabIndex = 169
        Me.TxtQ5.Text = ""
        Me.TxtQ5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtQ4
        '
        Me.TxtQ4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TxtQ4.Location = New System.Drawing.Point(600, 48)
        Me.TxtQ4.Name = "TxtQ4"
        Me.TxtQ4.ReadOnly = True
        Me.TxtQ4.Size = New System.Drawing.Size(80, 20)
        Me.TxtQ4.TabIndex = 168
        Me.TxtQ4.Text = ""
        Me.TxtQ4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtQ3
        '
        Me.TxtQ3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TxtQ3.Location = New System.Drawing.Point(600, 32)
        Me.TxtQ3.Name = "TxtQ3"
        Me.TxtQ3.ReadOnly = True
        Me.TxtQ3.Size = New System.Drawing.Size(80, 20)
        Me.TxtQ3.TabIndex = 167
        Me.TxtQ3.Text = ""
        Me.TxtQ3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtQ2
        '
        Me.TxtQ2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TxtQ2.Location = New System.Drawing.Point(600, 16)
        Me.TxtQ2.Name = "TxtQ2"
        Me.TxtQ2.ReadOnly = True
        Me.TxtQ2.Size = New System.Drawing.Size(80, 20)
        Me.TxtQ2.TabIndex = 166
        Me.TxtQ2.Text = ""
        Me.TxtQ2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtQ1
        '
        Me.TxtQ1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TxtQ1.Location = New System.Drawing.Point(600, 0)
        Me.TxtQ1.Name = "TxtQ1"
        Me.TxtQ1.ReadOnly = True
        Me.TxtQ1.Size = New System.Drawing.Size(80, 20)
        Me.TxtQ1.TabIndex = 165
        Me.TxtQ1.Text = ""
        Me.TxtQ1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtPU30
        '
        Me.TxtPU30.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TxtPU30.Location = New System.Drawing.Point(512, 464)
        Me.TxtPU30.Name = "TxtPU30"
        Me.TxtPU30.ReadOnly = True
        Me.TxtPU30.Size = New System.Drawing.Size(88, 20)
        Me.TxtPU30.TabIndex = 164
        Me.TxtPU30.Text = ""
        Me.TxtPU30.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtPU29
        '
        Me.TxtPU29.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TxtPU29.Location = New System.Drawing.Point(512, 448)
        Me.TxtPU29.Name = "TxtPU29"
        Me.TxtPU29.ReadOnly = True
        Me.TxtPU29.Size = New System.Drawing.Size(88, 20)
        Me.TxtPU29.TabIndex = 163
        Me.TxtPU29.Text = ""
        Me.TxtPU29.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtPU28
        '
        Me.TxtPU28.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TxtPU28.Location = New System.Drawing.Point(512, 432)
        Me.TxtPU28.Name = "TxtPU28"
        Me.TxtPU28.ReadOnly = True
        Me.TxtPU28.Size = New System.Drawing.Size(88, 20)
        Me.TxtPU28.TabIndex = 162
        Me.TxtPU28.Text = ""
        Me.TxtPU28.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtPU27
        '
        Me.TxtPU27.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TxtPU27.Location = New System.Drawing.Point(512, 416)
        Me.TxtPU27.Name = "TxtPU27"
        Me.TxtPU27.ReadOnly = True
        Me.TxtPU27.Size = New System.Drawing.Size(88, 20)
        Me.TxtPU27.TabIndex = 161
        Me.TxtPU27.Text = ""
        Me.TxtPU27.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtPU26
        '
        Me.TxtPU26.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TxtPU26.Location = New System.Drawing.Point(512, 400)
        Me.TxtPU26.Name = "TxtPU26"
        Me.TxtPU26.ReadOnly = True
        Me.TxtPU26.Size = New System.Drawing.Size(88, 20)
        Me.TxtPU26.TabIndex = 160
        Me.TxtPU26.Text = ""
        Me.TxtPU26.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtPU25
        '
        Me.TxtPU25.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TxtPU25.Location = New System.Drawing.Point(512, 384)
        Me.TxtPU25.Name = "TxtPU25"
        Me.TxtPU25.ReadOnly = True
        Me.TxtPU25.Size = New System.Drawing.Size(88, 20)
        Me.TxtPU25.TabIndex = 159
        Me.TxtPU25.Text = ""
        Me.TxtPU25.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtPU24
        '
        Me.TxtPU24.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TxtPU24.Location = New System.Drawing.Point(512, 368)
        Me.TxtPU24.Name = "TxtPU24"
        Me.TxtPU24.ReadOnly = True
        Me.TxtPU24.Size = New System.Drawing.Size(88, 20)
        Me.TxtPU24.TabIndex = 158
        Me.TxtPU24.Text = ""
        Me.TxtPU24.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtPU23
        '
        Me.TxtPU23.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TxtPU23.Location = New System.Drawing.Point(512, 352)
        Me.TxtPU23.Name = "TxtPU23"
        Me.TxtPU23.ReadOnly = True
        Me.TxtPU23.Size = New System.Drawing.Size(88, 20)
        Me.TxtPU23.TabIndex = 157
        Me.TxtPU23.Text = ""
        Me.TxtPU23.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtPU22
        '
        Me.TxtPU22.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TxtPU22.Location = New System.Drawing.Point(512, 336)
        Me.TxtPU22.Name = "TxtPU22"
        Me.TxtPU22.ReadOnly = True
        Me.TxtPU22.Size = New System.Drawing.Size(88, 20)
        Me.TxtPU22.TabIndex = 156
        Me.TxtPU22.Text = ""
        Me.TxtPU22.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtPU21
        '
        Me.TxtPU21.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TxtPU21.Location = New System.Drawing.Point(512, 320)
        Me.TxtPU21.Name = "TxtPU21"
        Me.TxtPU21.ReadOnly = True
        Me.TxtPU21.Size = New System.Drawing.Size(88, 20)
        Me.TxtPU21.TabIndex = 155
        Me.TxtPU21.Text = ""
        Me.TxtPU21.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtPU20
        '
        Me.TxtPU20.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TxtPU20.Location = New System.Drawing.Point(512, 304)
        Me.TxtPU20.Name = "TxtPU20"
        Me.TxtPU20.ReadOnly = True
        Me.TxtPU20.Size = New System.Drawing.Size(88, 20)
        Me.TxtPU20.TabIndex = 154
        Me.TxtPU20.Text = ""
        Me.TxtPU20.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtPU19
        '
        Me.TxtPU19.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TxtPU19.Location = New System.Drawing.Point(512, 288)
        Me.TxtPU19.Name = "TxtPU19"
        Me.TxtPU19.ReadOnly = True
        Me.TxtPU19.Size = New System.Drawing.Size(88, 20)
        Me.TxtPU19.TabIndex = 153
        Me.TxtPU19.Text = ""
        Me.TxtPU19.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtPU18
        '
        Me.TxtPU18.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TxtPU18.Location = New System.Drawing.Point(512, 272)
        Me.TxtPU18.Name = "TxtPU18"
        Me.TxtPU18.ReadOnly = True
        Me.TxtPU18.Size = New System.Drawing.Size(88, 20)
    End Sub
End Class
