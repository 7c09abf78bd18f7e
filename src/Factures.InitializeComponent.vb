Partial Public Class Factures
	Inherits System.Windows.Forms.Form

#Region " Code généré par le Concepteur Windows Form "

	'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
	'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
	'Ne la modifiez pas à l'aide de l'éditeur de code.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Factures))
		Me.Button1 = New System.Windows.Forms.Button
		Me.TabControl1 = New System.Windows.Forms.TabControl
		Me.TabPage1 = New System.Windows.Forms.TabPage
		Me.Panel1 = New System.Windows.Forms.Panel
		Me.Panel3 = New System.Windows.Forms.Panel
		Me.LabelVille = New System.Windows.Forms.Label
		Me.LabelNumCli = New System.Windows.Forms.Label
		Me.LabelAdresse = New System.Windows.Forms.Label
		Me.LabelTVA = New System.Windows.Forms.Label
		Me.Label2 = New System.Windows.Forms.Label
		Me.Button3 = New System.Windows.Forms.Button
		Me.Button2 = New System.Windows.Forms.Button
		Me.LabelClient = New System.Windows.Forms.Label
		Me.Label1 = New System.Windows.Forms.Label
		Me.Panel2 = New System.Windows.Forms.Panel
		Me.ButtonLancer = New System.Windows.Forms.Button
		Me.Label9 = New System.Windows.Forms.Label
		Me.LabelTVAVal = New System.Windows.Forms.Label
		Me.Label7 = New System.Windows.Forms.Label
		Me.LabelNumFact = New System.Windows.Forms.Label
		Me.Label6 = New System.Windows.Forms.Label
		Me.LabelDerNumFact = New System.Windows.Forms.Label
		Me.Label5 = New System.Windows.Forms.Label
		Me.LabelDateExpire = New System.Windows.Forms.Label
		Me.LabelDateFact = New System.Windows.Forms.Label
		Me.Label4 = New System.Windows.Forms.Label
		Me.Label3 = New System.Windows.Forms.Label
		Me.ButCloFact = New System.Windows.Forms.Button
		Me.PanelFact = New System.Windows.Forms.Panel
		Me.TxtQ30 = New System.Windows.Forms.TextBox
		Me.TxtT30 = New System.Windows.Forms.TextBox
		Me.TxtT29 = New System.Windows.Forms.TextBox
		Me.TxtT28 = New System.Windows.Forms.TextBox
		Me.TxtT27 = New System.Windows.Forms.TextBox
		Me.TxtT26 = New System.Windows.Forms.TextBox
		Me.TxtT25 = New System.Windows.Forms.TextBox
		Me.TxtT24 = New System.Windows.Forms.TextBox
		Me.TxtT23 = New System.Windows.Forms.TextBox
		Me.TxtT22 = New System.Windows.Forms.TextBox
		Me.TxtT21 = New System.Windows.Forms.TextBox
		Me.TxtT20 = New System.Windows.Forms.TextBox
		Me.TxtT19 = New System.Windows.Forms.TextBox
		Me.TxtT18 = New System.Windows.Forms.TextBox
		Me.TxtT17 = New System.Windows.Forms.TextBox
		Me.TxtT16 = New System.Windows.Forms.TextBox
		Me.TxtT15 = New System.Windows.Forms.TextBox
		Me.TxtT14 = New System.Windows.Forms.TextBox
		Me.TxtT13 = New System.Windows.Forms.TextBox
		Me.TxtT12 = New System.Windows.Forms.TextBox
		Me.TxtT11 = New System.Windows.Forms.TextBox
		Me.TxtT10 = New System.Windows.Forms.TextBox
		Me.TxtT9 = New System.Windows.Forms.TextBox
		Me.TxtT8 = New System.Windows.Forms.TextBox
		Me.TxtT7 = New System.Windows.Forms.TextBox
		Me.TxtT6 = New System.Windows.Forms.TextBox
		Me.TxtT5 = New System.Windows.Forms.TextBox
		Me.TxtT4 = New System.Windows.Forms.TextBox
		Me.TxtT3 = New System.Windows.Forms.TextBox
		Me.TxtT2 = New System.Windows.Forms.TextBox
		Me.TxtT1 = New System.Windows.Forms.TextBox
		Me.TxtQ29 = New System.Windows.Forms.TextBox
		Me.TxtQ28 = New System.Windows.Forms.TextBox
		Me.TxtQ27 = New System.Windows.Forms.TextBox
		Me.TxtQ26 = New System.Windows.Forms.TextBox
		Me.TxtQ25 = New System.Windows.Forms.TextBox
		Me.TxtQ24 = New System.Windows.Forms.TextBox
		Me.TxtQ23 = New System.Windows.Forms.TextBox
		Me.TxtQ22 = New System.Windows.Forms.TextBox
		Me.TxtQ21 = New System.Windows.Forms.TextBox
		Me.TxtQ20 = New System.Windows.Forms.TextBox
		Me.TxtQ19 = New System.Windows.Forms.TextBox
		Me.TxtQ18 = New System.Windows.Forms.TextBox
		Me.TxtQ17 = New System.Windows.Forms.TextBox
		Me.TxtQ16 = New System.Windows.Forms.TextBox
		Me.TxtQ15 = New System.Windows.Forms.TextBox
		Me.TxtQ14 = New System.Windows.Forms.TextBox
		Me.TxtQ13 = New System.Windows.Forms.TextBox
		Me.TxtQ12 = New System.Windows.Forms.TextBox
		Me.TxtQ11 = New System.Windows.Forms.TextBox
		Me.TxtQ10 = New System.Windows.Forms.TextBox
		Me.TxtQ9 = New System.Windows.Forms.TextBox
		Me.TxtQ8 = New System.Windows.Forms.TextBox
		Me.TxtQ7 = New System.Windows.Forms.TextBox
		Me.TxtQ6 = New System.Windows.Forms.TextBox
		Me.TxtQ5 = New System.Windows.Forms.TextBox
		Me.TxtQ4 = New System.Windows.Forms.TextBox
		Me.TxtQ3 = New System.Windows.Forms.TextBox
		Me.TxtQ2 = New System.Windows.Forms.TextBox
		Me.TxtQ1 = New System.Windows.Forms.TextBox
		Me.TxtPU30 = New System.Windows.Forms.TextBox
		Me.TxtPU29 = New System.Windows.Forms.TextBox
		Me.TxtPU28 = New System.Windows.Forms.TextBox
		Me.TxtPU27 = New System.Windows.Forms.TextBox
		Me.TxtPU26 = New System.Windows.Forms.TextBox
		Me.TxtPU25 = New System.Windows.Forms.TextBox
		Me.TxtPU24 = New System.Windows.Forms.TextBox
		Me.TxtPU23 = New System.Windows.Forms.TextBox
		Me.TxtPU22 = New System.Windows.Forms.TextBox
		Me.TxtPU21 = New System.Windows.Forms.TextBox
		Me.TxtPU20 = New System.Windows.Forms.TextBox
		Me.TxtPU19 = New System.Windows.Forms.TextBox
		Me.TxtPU18 = New System.Windows.Forms.TextBox
		Me.TxtPU17 = New System.Windows.Forms.TextBox
		Me.TxtPU16 = New System.Windows.Forms.TextBox
		Me.TxtPU15 = New System.Windows.Forms.TextBox
		Me.TxtPU14 = New System.Windows.Forms.TextBox
		Me.TxtPU13 = New System.Windows.Forms.TextBox
		Me.TxtPU12 = New System.Windows.Forms.TextBox
		Me.TxtPU11 = New System.Windows.Forms.TextBox
		Me.TxtPU10 = New System.Windows.Forms.TextBox
		Me.TxtPU9 = New System.Windows.Forms.TextBox
		Me.TxtPU8 = New System.Windows.Forms.TextBox
		Me.TxtPU7 = New System.Windows.Forms.TextBox
		Me.TxtPU6 = New System.Windows.Forms.TextBox
		Me.TxtPU5 = New System.Windows.Forms.TextBox
		Me.TxtPU4 = New System.Windows.Forms.TextBox
		Me.TxtPU3 = New System.Windows.Forms.TextBox
		Me.TxtPU2 = New System.Windows.Forms.TextBox
		Me.TxtPU1 = New System.Windows.Forms.TextBox
		Me.TxtDes30 = New System.Windows.Forms.TextBox
		Me.TxtDes29 = New System.Windows.Forms.TextBox
		Me.TxtDes28 = New System.Windows.Forms.TextBox
		Me.TxtDes27 = New System.Windows.Forms.TextBox
		Me.TxtDes26 = New System.Windows.Forms.TextBox
		Me.TxtDes25 = New System.Windows.Forms.TextBox
		Me.TxtDes24 = New System.Windows.Forms.TextBox
		Me.TxtDes23 = New System.Windows.Forms.TextBox
		Me.TxtDes22 = New System.Windows.Forms.TextBox
		Me.TxtDes21 = New System.Windows.Forms.TextBox
		Me.TxtDes20 = New System.Windows.Forms.TextBox
		Me.TxtDes19 = New System.Windows.Forms.TextBox
		Me.TxtDes18 = New System.Windows.Forms.TextBox
		Me.TxtDes17 = New System.Windows.Forms.TextBox
		Me.TxtDes16 = New System.Windows.Forms.TextBox
		Me.TxtDes15 = New System.Windows.Forms.TextBox
		Me.TxtDes14 = New System.Windows.Forms.TextBox
		Me.TxtDes13 = New System.Windows.Forms.TextBox
		Me.TxtDes12 = New System.Windows.Forms.TextBox
		Me.TxtDes11 = New System.Windows.Forms.TextBox
		Me.TxtDes10 = New System.Windows.Forms.TextBox
		Me.TxtDes9 = New System.Windows.Forms.TextBox
		Me.TxtDes8 = New System.Windows.Forms.TextBox
		Me.TxtDes7 = New System.Windows.Forms.TextBox
		Me.TxtDes6 = New System.Windows.Forms.TextBox
		Me.TxtDes5 = New System.Windows.Forms.TextBox
		Me.TxtDes4 = New System.Windows.Forms.TextBox
		Me.TxtDes3 = New System.Windows.Forms.TextBox
		Me.TxtDes2 = New System.Windows.Forms.TextBox
		Me.TxtDes1 = New System.Windows.Forms.TextBox
		Me.TxtRef30 = New System.Windows.Forms.TextBox
		Me.TxtRef29 = New System.Windows.Forms.TextBox
		Me.TxtRef28 = New System.Windows.Forms.TextBox
		Me.TxtRef27 = New System.Windows.Forms.TextBox
		Me.TxtRef26 = New System.Windows.Forms.TextBox
		Me.TxtRef25 = New System.Windows.Forms.TextBox
		Me.TxtRef24 = New System.Windows.Forms.TextBox
		Me.TxtRef23 = New System.Windows.Forms.TextBox
		Me.TxtRef22 = New System.Windows.Forms.TextBox
		Me.TxtRef21 = New System.Windows.Forms.TextBox
		Me.TxtRef20 = New System.Windows.Forms.TextBox
		Me.TxtRef19 = New System.Windows.Forms.TextBox
		Me.TxtRef18 = New System.Windows.Forms.TextBox
		Me.TxtRef17 = New System.Windows.Forms.TextBox
		Me.TxtRef16 = New System.Windows.Forms.TextBox
		Me.TxtRef15 = New System.Windows.Forms.TextBox
		Me.TxtRef14 = New System.Windows.Forms.TextBox
		Me.TxtRef13 = New System.Windows.Forms.TextBox
		Me.TxtRef12 = New System.Windows.Forms.TextBox
		Me.TxtRef11 = New System.Windows.Forms.TextBox
		Me.TxtRef10 = New System.Windows.Forms.TextBox
		Me.TxtRef9 = New System.Windows.Forms.TextBox
		Me.TxtRef8 = New System.Windows.Forms.TextBox
		Me.TxtRef7 = New System.Windows.Forms.TextBox
		Me.TxtRef6 = New System.Windows.Forms.TextBox
		Me.TxtRef5 = New System.Windows.Forms.TextBox
		Me.TxtRef4 = New System.Windows.Forms.TextBox
		Me.TxtRef3 = New System.Windows.Forms.TextBox
		Me.TxtRef2 = New System.Windows.Forms.TextBox
		Me.TxtRef1 = New System.Windows.Forms.TextBox
		Me.TxtDate30 = New System.Windows.Forms.TextBox
		Me.TxtDate29 = New System.Windows.Forms.TextBox
		Me.TxtDate28 = New System.Windows.Forms.TextBox
		Me.TxtDate27 = New System.Windows.Forms.TextBox
		Me.TxtDate26 = New System.Windows.Forms.TextBox
		Me.TxtDate25 = New System.Windows.Forms.TextBox
		Me.TxtDate24 = New System.Windows.Forms.TextBox
		Me.TxtDate23 = New System.Windows.Forms.TextBox
		Me.TxtDate22 = New System.Windows.Forms.TextBox
		Me.TxtDate21 = New System.Windows.Forms.TextBox
		Me.TxtDate20 = New System.Windows.Forms.TextBox
		Me.TxtDate19 = New System.Windows.Forms.TextBox
		Me.TxtDate18 = New System.Windows.Forms.TextBox
		Me.TxtDate17 = New System.Windows.Forms.TextBox
		Me.TxtDate16 = New System.Windows.Forms.TextBox
		Me.TxtDate15 = New System.Windows.Forms.TextBox
		Me.TxtDate14 = New System.Windows.Forms.TextBox
		Me.TxtDate13 = New System.Windows.Forms.TextBox
		Me.TxtDate12 = New System.Windows.Forms.TextBox
		Me.TxtDate11 = New System.Windows.Forms.TextBox
		Me.TxtDate10 = New System.Windows.Forms.TextBox
		Me.TxtDate9 = New System.Windows.Forms.TextBox
		Me.TxtDate8 = New System.Windows.Forms.TextBox
		Me.TxtDate7 = New System.Windows.Forms.TextBox
		Me.TxtDate6 = New System.Windows.Forms.TextBox
		Me.TxtDate5 = New System.Windows.Forms.TextBox
		Me.TxtDate4 = New System.Windows.Forms.TextBox
		Me.TxtDate3 = New System.Windows.Forms.TextBox
		Me.TxtDate2 = New System.Windows.Forms.TextBox
		Me.TxtDate1 = New System.Windows.Forms.TextBox
		Me.Button4 = New System.Windows.Forms.Button
		Me.Label8 = New System.Windows.Forms.Label
		Me.Label10 = New System.Windows.Forms.Label
		Me.Label11 = New System.Windows.Forms.Label
		Me.Label12 = New System.Windows.Forms.Label
		Me.Label13 = New System.Windows.Forms.Label
		Me.Label14 = New System.Windows.Forms.Label
		Me.TabPage2 = New System.Windows.Forms.TabPage
		Me.Panel6 = New System.Windows.Forms.Panel
		Me.Button5 = New System.Windows.Forms.Button
		Me.Label29 = New System.Windows.Forms.Label
		Me.ButtonSupprimer = New System.Windows.Forms.Button
		Me.ButtonModifier = New System.Windows.Forms.Button
		Me.ButtonPrint = New System.Windows.Forms.Button
		Me.LabelTTC = New System.Windows.Forms.Label
		Me.LabelT = New System.Windows.Forms.Label
		Me.LabelTHT = New System.Windows.Forms.Label
		Me.Label44 = New System.Windows.Forms.Label
		Me.Label43 = New System.Windows.Forms.Label
		Me.Label42 = New System.Windows.Forms.Label
		Me.LabelNumF = New System.Windows.Forms.Label
		Me.LabelDE = New System.Windows.Forms.Label
		Me.LabelDF = New System.Windows.Forms.Label
		Me.LabelTTVA2 = New System.Windows.Forms.Label
		Me.Label37 = New System.Windows.Forms.Label
		Me.Label36 = New System.Windows.Forms.Label
		Me.Label35 = New System.Windows.Forms.Label
		Me.Label34 = New System.Windows.Forms.Label
		Me.LabelTVA2 = New System.Windows.Forms.Label
		Me.Label32 = New System.Windows.Forms.Label
		Me.LabelAdresse2 = New System.Windows.Forms.Label
		Me.LabelAdresse1 = New System.Windows.Forms.Label
		Me.LabelDEnomination = New System.Windows.Forms.Label
		Me.Label28 = New System.Windows.Forms.Label
		Me.Label27 = New System.Windows.Forms.Label
		Me.Label25 = New System.Windows.Forms.Label
		Me.Label24 = New System.Windows.Forms.Label
		Me.Label23 = New System.Windows.Forms.Label
		Me.Label22 = New System.Windows.Forms.Label
		Me.Label21 = New System.Windows.Forms.Label
		Me.Panel5 = New System.Windows.Forms.Panel
		Me.Tdes30 = New System.Windows.Forms.TextBox
		Me.Tdes29 = New System.Windows.Forms.TextBox
		Me.Tdes28 = New System.Windows.Forms.TextBox
		Me.Tdes27 = New System.Windows.Forms.TextBox
		Me.Tdes26 = New System.Windows.Forms.TextBox
		Me.Tdes25 = New System.Windows.Forms.TextBox
		Me.Tdes24 = New System.Windows.Forms.TextBox
		Me.Tdes23 = New System.Windows.Forms.TextBox
		Me.Tdes22 = New System.Windows.Forms.TextBox
		Me.Tdes21 = New System.Windows.Forms.TextBox
		Me.Tdes20 = New System.Windows.Forms.TextBox
		Me.Tdes19 = New System.Windows.Forms.TextBox
		Me.Tdes18 = New System.Windows.Forms.TextBox
		Me.Tdes17 = New System.Windows.Forms.TextBox
		Me.Tdes16 = New System.Windows.Forms.TextBox
		Me.Tdes15 = New System.Windows.Forms.TextBox
		Me.Tdes14 = New System.Windows.Forms.TextBox
		Me.Tdes13 = New System.Windows.Forms.TextBox
		Me.Tdes12 = New System.Windows.Forms.TextBox
		Me.Tdes11 = New System.Windows.Forms.TextBox
		Me.Tdes10 = New System.Windows.Forms.TextBox
		Me.Tdes9 = New System.Windows.Forms.TextBox
		Me.Tdes8 = New System.Windows.Forms.TextBox
		Me.Tdes7 = New System.Windows.Forms.TextBox
		Me.Tdes6 = New System.Windows.Forms.TextBox
		Me.Tdes5 = New System.Windows.Forms.TextBox
		Me.Tdes4 = New System.Windows.Forms.TextBox
		Me.Tdes3 = New System.Windows.Forms.TextBox
		Me.Tdes2 = New System.Windows.Forms.TextBox
		Me.Tdes1 = New System.Windows.Forms.TextBox
		Me.TPu30 = New System.Windows.Forms.TextBox
		Me.TPu29 = New System.Windows.Forms.TextBox
		Me.TPu28 = New System.Windows.Forms.TextBox
		Me.TPu27 = New System.Windows.Forms.TextBox
		Me.TPu26 = New System.Windows.Forms.TextBox
		Me.TPu25 = New System.Windows.Forms.TextBox
		Me.TPu24 = New System.Windows.Forms.TextBox
		Me.TPu23 = New System.Windows.Forms.TextBox
		Me.TPu22 = New System.Windows.Forms.TextBox
		Me.TPu21 = New System.Windows.Forms.TextBox
		Me.TPu20 = New System.Windows.Forms.TextBox
		Me.TPu19 = New System.Windows.Forms.TextBox
		Me.TPu18 = New System.Windows.Forms.TextBox
		Me.TPu17 = New System.Windows.Forms.TextBox
		Me.TPu16 = New System.Windows.Forms.TextBox
		Me.TPu15 = New System.Windows.Forms.TextBox
		Me.TPu14 = New System.Windows.Forms.TextBox
		Me.TPu13 = New System.Windows.Forms.TextBox
		Me.TPu12 = New System.Windows.Forms.TextBox
		Me.TPu11 = New System.Windows.Forms.TextBox
		Me.TPu10 = New System.Windows.Forms.TextBox
		Me.TPu9 = New System.Windows.Forms.TextBox
		Me.TPu8 = New System.Windows.Forms.TextBox
		Me.TPu7 = New System.Windows.Forms.TextBox
		Me.TPu6 = New System.Windows.Forms.TextBox
		Me.TPu5 = New System.Windows.Forms.TextBox
		Me.TPu4 = New System.Windows.Forms.TextBox
		Me.TPu3 = New System.Windows.Forms.TextBox
		Me.TPu2 = New System.Windows.Forms.TextBox
		Me.TPu1 = New System.Windows.Forms.TextBox
		Me.TQ30 = New System.Windows.Forms.TextBox
		Me.TQ29 = New System.Windows.Forms.TextBox
		Me.TQ28 = New System.Windows.Forms.TextBox
		Me.TQ27 = New System.Windows.Forms.TextBox
		Me.TQ26 = New System.Windows.Forms.TextBox
		Me.TQ25 = New System.Windows.Forms.TextBox
		Me.TQ24 = New System.Windows.Forms.TextBox
		Me.TQ23 = New System.Windows.Forms.TextBox
		Me.TQ22 = New System.Windows.Forms.TextBox
		Me.TQ21 = New System.Windows.Forms.TextBox
		Me.TQ20 = New System.Windows.Forms.TextBox
		Me.TQ19 = New System.Windows.Forms.TextBox
		Me.TQ18 = New System.Windows.Forms.TextBox
		Me.TQ17 = New System.Windows.Forms.TextBox
		Me.TQ16 = New System.Windows.Forms.TextBox
		Me.TQ15 = New System.Windows.Forms.TextBox
		Me.TQ14 = New System.Windows.Forms.TextBox
		Me.TQ13 = New System.Windows.Forms.TextBox
		Me.TQ12 = New System.Windows.Forms.TextBox
		Me.TQ11 = New System.Windows.Forms.TextBox
		Me.TQ10 = New System.Windows.Forms.TextBox
		Me.TQ9 = New System.Windows.Forms.TextBox
		Me.TQ8 = New System.Windows.Forms.TextBox
		Me.TQ7 = New System.Windows.Forms.TextBox
		Me.TQ6 = New System.Windows.Forms.TextBox
		Me.TQ5 = New System.Windows.Forms.TextBox
		Me.TQ4 = New System.Windows.Forms.TextBox
		Me.TQ3 = New System.Windows.Forms.TextBox
		Me.TQ2 = New System.Windows.Forms.TextBox
		Me.TQ1 = New System.Windows.Forms.TextBox
		Me.TT30 = New System.Windows.Forms.TextBox
		Me.TT29 = New System.Windows.Forms.TextBox
		Me.TT28 = New System.Windows.Forms.TextBox
		Me.TT27 = New System.Windows.Forms.TextBox
		Me.TT26 = New System.Windows.Forms.TextBox
		Me.TT25 = New System.Windows.Forms.TextBox
		Me.TT24 = New System.Windows.Forms.TextBox
		Me.TT23 = New System.Windows.Forms.TextBox
		Me.TT22 = New System.Windows.Forms.TextBox
		Me.TT21 = New System.Windows.Forms.TextBox
		Me.TT20 = New System.Windows.Forms.TextBox
		Me.TT19 = New System.Windows.Forms.TextBox
		Me.TT18 = New System.Windows.Forms.TextBox
		Me.TT17 = New System.Windows.Forms.TextBox
		Me.TT16 = New System.Windows.Forms.TextBox
		Me.TT15 = New System.Windows.Forms.TextBox
		Me.TT14 = New System.Windows.Forms.TextBox
		Me.TT13 = New System.Windows.Forms.TextBox
		Me.TT12 = New System.Windows.Forms.TextBox
		Me.TT11 = New System.Windows.Forms.TextBox
		Me.TT10 = New System.Windows.Forms.TextBox
		Me.TT9 = New System.Windows.Forms.TextBox
		Me.TT8 = New System.Windows.Forms.TextBox
		Me.TT7 = New System.Windows.Forms.TextBox
		Me.TT6 = New System.Windows.Forms.TextBox
		Me.TT5 = New System.Windows.Forms.TextBox
		Me.TT4 = New System.Windows.Forms.TextBox
		Me.TT3 = New System.Windows.Forms.TextBox
		Me.TT2 = New System.Windows.Forms.TextBox
		Me.TT1 = New System.Windows.Forms.TextBox
		Me.TRef30 = New System.Windows.Forms.TextBox
		Me.TRef29 = New System.Windows.Forms.TextBox
		Me.TRef28 = New System.Windows.Forms.TextBox
		Me.TRef27 = New System.Windows.Forms.TextBox
		Me.TRef26 = New System.Windows.Forms.TextBox
		Me.TRef25 = New System.Windows.Forms.TextBox
		Me.TRef24 = New System.Windows.Forms.TextBox
		Me.TRef23 = New System.Windows.Forms.TextBox
		Me.TDate30 = New System.Windows.Forms.TextBox
		Me.TDate29 = New System.Windows.Forms.TextBox
		Me.TDate28 = New System.Windows.Forms.TextBox
		Me.TDate27 = New System.Windows.Forms.TextBox
		Me.TDate26 = New System.Windows.Forms.TextBox
		Me.TDate25 = New System.Windows.Forms.TextBox
		Me.TDate24 = New System.Windows.Forms.TextBox
		Me.TDate23 = New System.Windows.Forms.TextBox
		Me.TRef22 = New System.Windows.Forms.TextBox
		Me.TRef21 = New System.Windows.Forms.TextBox
		Me.TRef20 = New System.Windows.Forms.TextBox
		Me.TRef19 = New System.Windows.Forms.TextBox
		Me.TRef18 = New System.Windows.Forms.TextBox
		Me.TRef17 = New System.Windows.Forms.TextBox
		Me.TRef16 = New System.Windows.Forms.TextBox
		Me.TRef15 = New System.Windows.Forms.TextBox
		Me.TRef14 = New System.Windows.Forms.TextBox
		Me.TRef13 = New System.Windows.Forms.TextBox
		Me.TRef12 = New System.Windows.Forms.TextBox
		Me.TRef11 = New System.Windows.Forms.TextBox
		Me.TRef10 = New System.Windows.Forms.TextBox
		Me.TRef9 = New System.Windows.Forms.TextBox
		Me.TRef8 = New System.Windows.Forms.TextBox
		Me.TRef7 = New System.Windows.Forms.TextBox
		Me.TRef6 = New System.Windows.Forms.TextBox
		Me.TRef5 = New System.Windows.Forms.TextBox
		Me.TRef4 = New System.Windows.Forms.TextBox
		Me.TRef3 = New System.Windows.Forms.TextBox
		Me.TRef2 = New System.Windows.Forms.TextBox
		Me.TRef1 = New System.Windows.Forms.TextBox
		Me.TDate22 = New System.Windows.Forms.TextBox
		Me.TDate21 = New System.Windows.Forms.TextBox
		Me.TDate20 = New System.Windows.Forms.TextBox
		Me.TDate19 = New System.Windows.Forms.TextBox
		Me.TDate18 = New System.Windows.Forms.TextBox
		Me.TDate17 = New System.Windows.Forms.TextBox
		Me.TDate16 = New System.Windows.Forms.TextBox
		Me.TDate15 = New System.Windows.Forms.TextBox
		Me.TDate14 = New System.Windows.Forms.TextBox
		Me.TDate13 = New System.Windows.Forms.TextBox
		Me.TDate12 = New System.Windows.Forms.TextBox
		Me.TDate11 = New System.Windows.Forms.TextBox
		Me.TDate10 = New System.Windows.Forms.TextBox
		Me.TDate9 = New System.Windows.Forms.TextBox
		Me.TDate8 = New System.Windows.Forms.TextBox
		Me.TDate7 = New System.Windows.Forms.TextBox
		Me.TDate6 = New System.Windows.Forms.TextBox
		Me.TDate5 = New System.Windows.Forms.TextBox
		Me.TDate4 = New System.Windows.Forms.TextBox
		Me.TDate3 = New System.Windows.Forms.TextBox
		Me.TDate2 = New System.Windows.Forms.TextBox
		Me.TDate1 = New System.Windows.Forms.TextBox
		Me.Panel4 = New System.Windows.Forms.Panel
		Me.Button37 = New System.Windows.Forms.Button
		Me.ListFacture = New System.Windows.Forms.ListBox
		Me.Label20 = New System.Windows.Forms.Label
		Me.Label26 = New System.Windows.Forms.Label
		Me.ListBoxClient = New System.Windows.Forms.ListBox
		Me.ButtonAide = New System.Windows.Forms.Button
		Me.Button6 = New System.Windows.Forms.Button
		Me.TabControl1.SuspendLayout()
		Me.TabPage1.SuspendLayout()
		Me.Panel1.SuspendLayout()
		Me.Panel3.SuspendLayout()
		Me.Panel2.SuspendLayout()
		Me.PanelFact.SuspendLayout()
		Me.TabPage2.SuspendLayout()
		Me.Panel6.SuspendLayout()
		Me.Panel5.SuspendLayout()
		Me.Panel4.SuspendLayout()
		Me.SuspendLayout()
		'
		'Button1
		'
		Me.Button1.Location = New System.Drawing.Point(792, 0)
		Me.Button1.Name = "Button1"
		Me.Button1.Size = New System.Drawing.Size(16, 16)
		Me.Button1.TabIndex = 0
		Me.Button1.Text = "X"
		Me.Button1.Visible = False
		'
		'TabControl1
		'
		Me.TabControl1.Controls.Add(Me.TabPage1)
		Me.TabControl1.Controls.Add(Me.TabPage2)
		Me.TabControl1.Location = New System.Drawing.Point(0, 0)
		Me.TabControl1.Name = "TabControl1"
		Me.TabControl1.SelectedIndex = 0
		Me.TabControl1.Size = New System.Drawing.Size(816, 552)
		Me.TabControl1.TabIndex = 1
		'
		'TabPage1
		'
		Me.TabPage1.Controls.Add(Me.Button6)
		Me.TabPage1.Controls.Add(Me.Panel1)
		Me.TabPage1.Controls.Add(Me.ButCloFact)
		Me.TabPage1.Controls.Add(Me.PanelFact)
		Me.TabPage1.Controls.Add(Me.Button4)
		Me.TabPage1.Controls.Add(Me.Label8)
		Me.TabPage1.Controls.Add(Me.Label10)
		Me.TabPage1.Controls.Add(Me.Label11)
		Me.TabPage1.Controls.Add(Me.Label12)
		Me.TabPage1.Controls.Add(Me.Label13)
		Me.TabPage1.Controls.Add(Me.Label14)
		Me.TabPage1.Cursor = System.Windows.Forms.Cursors.Arrow
		Me.TabPage1.Location = New System.Drawing.Point(4, 22)
		Me.TabPage1.Name = "TabPage1"
		Me.TabPage1.Size = New System.Drawing.Size(808, 526)
		Me.TabPage1.TabIndex = 0
		Me.TabPage1.Text = "Nouvelle facture"
		'
		'Panel1
		'
		Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Panel1.Controls.Add(Me.Panel3)
		Me.Panel1.Controls.Add(Me.Panel2)
		Me.Panel1.Location = New System.Drawing.Point(0, 0)
		Me.Panel1.Name = "Panel1"
		Me.Panel1.Size = New System.Drawing.Size(808, 104)
		Me.Panel1.TabIndex = 0
		'
		'Panel3
		'
		Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Panel3.Controls.Add(Me.LabelVille)
		Me.Panel3.Controls.Add(Me.LabelNumCli)
		Me.Panel3.Controls.Add(Me.LabelAdresse)
		Me.Panel3.Controls.Add(Me.LabelTVA)
		Me.Panel3.Controls.Add(Me.Label2)
		Me.Panel3.Controls.Add(Me.Button3)
		Me.Panel3.Controls.Add(Me.Button2)
		Me.Panel3.Controls.Add(Me.LabelClient)
		Me.Panel3.Controls.Add(Me.Label1)
		Me.Panel3.Location = New System.Drawing.Point(376, 8)
		Me.Panel3.Name = "Panel3"
		Me.Panel3.Size = New System.Drawing.Size(424, 88)
		Me.Panel3.TabIndex = 1
		'
		'LabelVille
		'
		Me.LabelVille.BackColor = System.Drawing.Color.White
		Me.LabelVille.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.LabelVille.Location = New System.Drawing.Point(40, 64)
		Me.LabelVille.Name = "LabelVille"
		Me.LabelVille.Size = New System.Drawing.Size(272, 16)
		Me.LabelVille.TabIndex = 9
		Me.LabelVille.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'LabelNumCli
		'
		Me.LabelNumCli.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.LabelNumCli.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.LabelNumCli.Location = New System.Drawing.Point(312, 64)
		Me.LabelNumCli.Name = "LabelNumCli"
		Me.LabelNumCli.Size = New System.Drawing.Size(104, 16)
		Me.LabelNumCli.TabIndex = 8
		Me.LabelNumCli.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'LabelAdresse
		'
		Me.LabelAdresse.BackColor = System.Drawing.Color.White
		Me.LabelAdresse.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.LabelAdresse.Location = New System.Drawing.Point(40, 48)
		Me.LabelAdresse.Name = "LabelAdresse"
		Me.LabelAdresse.Size = New System.Drawing.Size(376, 16)
		Me.LabelAdresse.TabIndex = 7
		Me.LabelAdresse.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'LabelTVA
		'
		Me.LabelTVA.BackColor = System.Drawing.Color.White
		Me.LabelTVA.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.LabelTVA.Location = New System.Drawing.Point(280, 8)
		Me.LabelTVA.Name = "LabelTVA"
		Me.LabelTVA.Size = New System.Drawing.Size(136, 24)
		Me.LabelTVA.TabIndex = 6
		Me.LabelTVA.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label2
		'
		Me.Label2.Location = New System.Drawing.Point(240, 8)
		Me.Label2.Name = "Label2"
		Me.Label2.Size = New System.Drawing.Size(40, 24)
		Me.Label2.TabIndex = 5
		Me.Label2.Text = "TVA :"
		Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Button3
		'
		Me.Button3.Cursor = System.Windows.Forms.Cursors.Hand
		Me.Button3.Image = CType(resources.GetObject("Button3.Image"), System.Drawing.Image)
		Me.Button3.Location = New System.Drawing.Point(216, 8)
		Me.Button3.Name = "Button3"
		Me.Button3.Size = New System.Drawing.Size(24, 24)
		Me.Button3.TabIndex = 3
		'
		'Button2
		'
		Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
		Me.Button2.Image = CType(resources.GetObject("Button2.Image"), System.Drawing.Image)
		Me.Button2.Location = New System.Drawing.Point(192, 8)
		Me.Button2.Name = "Button2"
		Me.Button2.Size = New System.Drawing.Size(24, 24)
		Me.Button2.TabIndex = 2
		Me.Button2.Text = "L"
		'
		'LabelClient
		'
		Me.LabelClient.BackColor = System.Drawing.Color.White
		Me.LabelClient.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.LabelClient.Location = New System.Drawing.Point(40, 8)
		Me.LabelClient.Name = "LabelClient"
		Me.LabelClient.Size = New System.Drawing.Size(152, 24)
		Me.LabelClient.TabIndex = 1
		Me.LabelClient.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label1
		'
		Me.Label1.Location = New System.Drawing.Point(0, 8)
		Me.Label1.Name = "Label1"
		Me.Label1.Size = New System.Drawing.Size(40, 24)
		Me.Label1.TabIndex = 0
		Me.Label1.Text = "Client :"
		Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Panel2
		'
		Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Panel2.Controls.Add(Me.ButtonLancer)
		Me.Panel2.Controls.Add(Me.Label9)
		Me.Panel2.Controls.Add(Me.LabelTVAVal)
		Me.Panel2.Controls.Add(Me.Label7)
		Me.Panel2.Controls.Add(Me.LabelNumFact)
		Me.Panel2.Controls.Add(Me.Label6)
		Me.Panel2.Controls.Add(Me.LabelDerNumFact)
		Me.Panel2.Controls.Add(Me.Label5)
		Me.Panel2.Controls.Add(Me.LabelDateExpire)
		Me.Panel2.Controls.Add(Me.LabelDateFact)
		Me.Panel2.Controls.Add(Me.Label4)
		Me.Panel2.Controls.Add(Me.Label3)
		Me.Panel2.Location = New System.Drawing.Point(8, 8)
		Me.Panel2.Name = "Panel2"
		Me.Panel2.Size = New System.Drawing.Size(360, 88)
		Me.Panel2.TabIndex = 0
		'
		'ButtonLancer
		'
		Me.ButtonLancer.Cursor = System.Windows.Forms.Cursors.Hand
		Me.ButtonLancer.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ButtonLancer.Image = CType(resources.GetObject("ButtonLancer.Image"), System.Drawing.Image)
		Me.ButtonLancer.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.ButtonLancer.Location = New System.Drawing.Point(184, 56)
		Me.ButtonLancer.Name = "ButtonLancer"
		Me.ButtonLancer.Size = New System.Drawing.Size(160, 24)
		Me.ButtonLancer.TabIndex = 19
		Me.ButtonLancer.Text = "Lancer la facturation"
		Me.ButtonLancer.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'Label9
		'
		Me.Label9.Location = New System.Drawing.Point(320, 32)
		Me.Label9.Name = "Label9"
		Me.Label9.Size = New System.Drawing.Size(24, 16)
		Me.Label9.TabIndex = 18
		Me.Label9.Text = "%"
		'
		'LabelTVAVal
		'
		Me.LabelTVAVal.BackColor = System.Drawing.Color.White
		Me.LabelTVAVal.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.LabelTVAVal.Cursor = System.Windows.Forms.Cursors.Hand
		Me.LabelTVAVal.Location = New System.Drawing.Point(280, 32)
		Me.LabelTVAVal.Name = "LabelTVAVal"
		Me.LabelTVAVal.Size = New System.Drawing.Size(40, 16)
		Me.LabelTVAVal.TabIndex = 17
		Me.LabelTVAVal.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'Label7
		'
		Me.Label7.Location = New System.Drawing.Point(200, 32)
		Me.Label7.Name = "Label7"
		Me.Label7.Size = New System.Drawing.Size(64, 16)
		Me.Label7.TabIndex = 16
		Me.Label7.Text = "Taux TVA :"
		'
		'LabelNumFact
		'
		Me.LabelNumFact.BackColor = System.Drawing.Color.White
		Me.LabelNumFact.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.LabelNumFact.Cursor = System.Windows.Forms.Cursors.Hand
		Me.LabelNumFact.Location = New System.Drawing.Point(104, 32)
		Me.LabelNumFact.Name = "LabelNumFact"
		Me.LabelNumFact.Size = New System.Drawing.Size(64, 16)
		Me.LabelNumFact.TabIndex = 15
		Me.LabelNumFact.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'Label6
		'
		Me.Label6.Location = New System.Drawing.Point(0, 56)
		Me.Label6.Name = "Label6"
		Me.Label6.Size = New System.Drawing.Size(96, 16)
		Me.Label6.TabIndex = 14
		Me.Label6.Text = "Dernier n° utilisé :"
		'
		'LabelDerNumFact
		'
		Me.LabelDerNumFact.BackColor = System.Drawing.SystemColors.Control
		Me.LabelDerNumFact.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.LabelDerNumFact.Cursor = System.Windows.Forms.Cursors.Arrow
		Me.LabelDerNumFact.Location = New System.Drawing.Point(104, 56)
		Me.LabelDerNumFact.Name = "LabelDerNumFact"
		Me.LabelDerNumFact.Size = New System.Drawing.Size(64, 16)
		Me.LabelDerNumFact.TabIndex = 13
		Me.LabelDerNumFact.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'Label5
		'
		Me.Label5.Location = New System.Drawing.Point(0, 32)
		Me.Label5.Name = "Label5"
		Me.Label5.Size = New System.Drawing.Size(104, 16)
		Me.Label5.TabIndex = 12
		Me.Label5.Text = "Numéro de facture :"
		'
		'LabelDateExpire
		'
		Me.LabelDateExpire.BackColor = System.Drawing.Color.White
		Me.LabelDateExpire.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.LabelDateExpire.Cursor = System.Windows.Forms.Cursors.Hand
		Me.LabelDateExpire.Location = New System.Drawing.Point(256, 8)
		Me.LabelDateExpire.Name = "LabelDateExpire"
		Me.LabelDateExpire.Size = New System.Drawing.Size(64, 16)
		Me.LabelDateExpire.TabIndex = 9
		Me.LabelDateExpire.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'LabelDateFact
		'
		Me.LabelDateFact.BackColor = System.Drawing.Color.White
		Me.LabelDateFact.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.LabelDateFact.Cursor = System.Windows.Forms.Cursors.Hand
		Me.LabelDateFact.Location = New System.Drawing.Point(104, 8)
		Me.LabelDateFact.Name = "LabelDateFact"
		Me.LabelDateFact.Size = New System.Drawing.Size(64, 16)
		Me.LabelDateFact.TabIndex = 8
		Me.LabelDateFact.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label4
		'
		Me.Label4.Location = New System.Drawing.Point(200, 8)
		Me.Label4.Name = "Label4"
		Me.Label4.Size = New System.Drawing.Size(56, 16)
		Me.Label4.TabIndex = 1
		Me.Label4.Text = "Expire le :"
		'
		'Label3
		'
		Me.Label3.Location = New System.Drawing.Point(0, 8)
		Me.Label3.Name = "Label3"
		Me.Label3.Size = New System.Drawing.Size(112, 16)
		Me.Label3.TabIndex = 0
		Me.Label3.Text = "Date de facturation :"
		'
		'ButCloFact
		'
		Me.ButCloFact.BackColor = System.Drawing.SystemColors.Control
		Me.ButCloFact.Cursor = System.Windows.Forms.Cursors.Hand
		Me.ButCloFact.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ButCloFact.Image = CType(resources.GetObject("ButCloFact.Image"), System.Drawing.Image)
		Me.ButCloFact.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.ButCloFact.Location = New System.Drawing.Point(608, 488)
		Me.ButCloFact.Name = "ButCloFact"
		Me.ButCloFact.Size = New System.Drawing.Size(160, 32)
		Me.ButCloFact.TabIndex = 27
		Me.ButCloFact.Text = "Clôturer la facture"
		Me.ButCloFact.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me.ButCloFact.Visible = False
		'
		'PanelFact
		'
		Me.PanelFact.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
			Or System.Windows.Forms.AnchorStyles.Left) _
			Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.PanelFact.AutoScroll = True
		Me.PanelFact.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
		Me.PanelFact.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.PanelFact.Controls.Add(Me.TxtQ30)
		Me.PanelFact.Controls.Add(Me.TxtT30)
		Me.PanelFact.Controls.Add(Me.TxtT29)
		Me.PanelFact.Controls.Add(Me.TxtT28)
		Me.PanelFact.Controls.Add(Me.TxtT27)
		Me.PanelFact.Controls.Add(Me.TxtT26)
		Me.PanelFact.Controls.Add(Me.TxtT25)
		Me.PanelFact.Controls.Add(Me.TxtT24)
		Me.PanelFact.Controls.Add(Me.TxtT23)
		Me.PanelFact.Controls.Add(Me.TxtT22)
		Me.PanelFact.Controls.Add(Me.TxtT21)
		Me.PanelFact.Controls.Add(Me.TxtT20)
		Me.PanelFact.Controls.Add(Me.TxtT19)
		Me.PanelFact.Controls.Add(Me.TxtT18)
		Me.PanelFact.Controls.Add(Me.TxtT17)
		Me.PanelFact.Controls.Add(Me.TxtT16)
		Me.PanelFact.Controls.Add(Me.TxtT15)
		Me.PanelFact.Controls.Add(Me.TxtT14)
		Me.PanelFact.Controls.Add(Me.TxtT13)
		Me.PanelFact.Controls.Add(Me.TxtT12)
		Me.PanelFact.Controls.Add(Me.TxtT11)
		Me.PanelFact.Controls.Add(Me.TxtT10)
		Me.PanelFact.Controls.Add(Me.TxtT9)
		Me.PanelFact.Controls.Add(Me.TxtT8)
		Me.PanelFact.Controls.Add(Me.TxtT7)
		Me.PanelFact.Controls.Add(Me.TxtT6)
		Me.PanelFact.Controls.Add(Me.TxtT5)
		Me.PanelFact.Controls.Add(Me.TxtT4)
		Me.PanelFact.Controls.Add(Me.TxtT3)
		Me.PanelFact.Controls.Add(Me.TxtT2)
		Me.PanelFact.Controls.Add(Me.TxtT1)
		Me.PanelFact.Controls.Add(Me.TxtQ29)
		Me.PanelFact.Controls.Add(Me.TxtQ28)
		Me.PanelFact.Controls.Add(Me.TxtQ27)
		Me.PanelFact.Controls.Add(Me.TxtQ26)
		Me.PanelFact.Controls.Add(Me.TxtQ25)
		Me.PanelFact.Controls.Add(Me.TxtQ24)
		Me.PanelFact.Controls.Add(Me.TxtQ23)
		Me.PanelFact.Controls.Add(Me.TxtQ22)
		Me.PanelFact.Controls.Add(Me.TxtQ21)
		Me.PanelFact.Controls.Add(Me.TxtQ20)
		Me.PanelFact.Controls.Add(Me.TxtQ19)
		Me.PanelFact.Controls.Add(Me.TxtQ18)
		Me.PanelFact.Controls.Add(Me.TxtQ17)
		Me.PanelFact.Controls.Add(Me.TxtQ16)
		Me.PanelFact.Controls.Add(Me.TxtQ15)
		Me.PanelFact.Controls.Add(Me.TxtQ14)
		Me.PanelFact.Controls.Add(Me.TxtQ13)
		Me.PanelFact.Controls.Add(Me.TxtQ12)
		Me.PanelFact.Controls.Add(Me.TxtQ11)
		Me.PanelFact.Controls.Add(Me.TxtQ10)
		Me.PanelFact.Controls.Add(Me.TxtQ9)
		Me.PanelFact.Controls.Add(Me.TxtQ8)
		Me.PanelFact.Controls.Add(Me.TxtQ7)
		Me.PanelFact.Controls.Add(Me.TxtQ6)
		Me.PanelFact.Controls.Add(Me.TxtQ5)
		Me.PanelFact.Controls.Add(Me.TxtQ4)
		Me.PanelFact.Controls.Add(Me.TxtQ3)
		Me.PanelFact.Controls.Add(Me.TxtQ2)
		Me.PanelFact.Controls.Add(Me.TxtQ1)
		Me.PanelFact.Controls.Add(Me.TxtPU30)
		Me.PanelFact.Controls.Add(Me.TxtPU29)
		Me.PanelFact.Controls.Add(Me.TxtPU28)
		Me.PanelFact.Controls.Add(Me.TxtPU27)
		Me.PanelFact.Controls.Add(Me.TxtPU26)
		Me.PanelFact.Controls.Add(Me.TxtPU25)
		Me.PanelFact.Controls.Add(Me.TxtPU24)
		Me.PanelFact.Controls.Add(Me.TxtPU23)
		Me.PanelFact.Controls.Add(Me.TxtPU22)
		Me.PanelFact.Controls.Add(Me.TxtPU21)
		Me.PanelFact.Controls.Add(Me.TxtPU20)
		Me.PanelFact.Controls.Add(Me.TxtPU19)
		Me.PanelFact.Controls.Add(Me.TxtPU18)
		Me.PanelFact.Controls.Add(Me.TxtPU17)
		Me.PanelFact.Controls.Add(Me.TxtPU16)
		Me.PanelFact.Controls.Add(Me.TxtPU15)
		Me.PanelFact.Controls.Add(Me.TxtPU14)
		Me.PanelFact.Controls.Add(Me.TxtPU13)
		Me.PanelFact.Controls.Add(Me.TxtPU12)
		Me.PanelFact.Controls.Add(Me.TxtPU11)
		Me.PanelFact.Controls.Add(Me.TxtPU10)
		Me.PanelFact.Controls.Add(Me.TxtPU9)
		Me.PanelFact.Controls.Add(Me.TxtPU8)
		Me.PanelFact.Controls.Add(Me.TxtPU7)
		Me.PanelFact.Controls.Add(Me.TxtPU6)
		Me.PanelFact.Controls.Add(Me.TxtPU5)
		Me.PanelFact.Controls.Add(Me.TxtPU4)
		Me.PanelFact.Controls.Add(Me.TxtPU3)
		Me.PanelFact.Controls.Add(Me.TxtPU2)
		Me.PanelFact.Controls.Add(Me.TxtPU1)
		Me.PanelFact.Controls.Add(Me.TxtDes30)
		Me.PanelFact.Controls.Add(Me.TxtDes29)
		Me.PanelFact.Controls.Add(Me.TxtDes28)
		Me.PanelFact.Controls.Add(Me.TxtDes27)
		Me.PanelFact.Controls.Add(Me.TxtDes26)
		Me.PanelFact.Controls.Add(Me.TxtDes25)
		Me.PanelFact.Controls.Add(Me.TxtDes24)
		Me.PanelFact.Controls.Add(Me.TxtDes23)
		Me.PanelFact.Controls.Add(Me.TxtDes22)
		Me.PanelFact.Controls.Add(Me.TxtDes21)
		Me.PanelFact.Controls.Add(Me.TxtDes20)
		Me.PanelFact.Controls.Add(Me.TxtDes19)
		Me.PanelFact.Controls.Add(Me.TxtDes18)
		Me.PanelFact.Controls.Add(Me.TxtDes17)
		Me.PanelFact.Controls.Add(Me.TxtDes16)
		Me.PanelFact.Controls.Add(Me.TxtDes15)
		Me.PanelFact.Controls.Add(Me.TxtDes14)
		Me.PanelFact.Controls.Add(Me.TxtDes13)
		Me.PanelFact.Controls.Add(Me.TxtDes12)
		Me.PanelFact.Controls.Add(Me.TxtDes11)
		Me.PanelFact.Controls.Add(Me.TxtDes10)
		InitializeComponentPart2()
		InitializeComponentPart3()
		InitializeComponentPart4()
		InitializeComponentPart5()
		InitializeComponentPart6()
		InitializeComponentPart7()
	End Sub

#End Region
End Class
