Option Strict Off
Option Explicit On 
Imports VB = Microsoft.VisualBasic
Partial Public Class Factures
#Region "Variable Globale"
	Inherits System.Windows.Forms.Form

       ''' <summary>
       ''' Stays Nothing until something assigns it. Calling Dispose on it while it is Nothing
       ''' throws NullReferenceException.
       ''' </summary>
       Private components As System.ComponentModel.IContainer

       ''' <summary>
       ''' Starts as Nothing, not an empty string. The VB = operator treats Nothing as equal to "",
       ''' so FactName = "" is True at first. Calling a member such as FactName.Length throws
       ''' NullReferenceException until a value is assigned.
       ''' </summary>
       Private FactName As String
	''' <summary>
	''' Starts False on every new instance of the form. It is not shared between instances.
	''' </summary>
	Private SaveOk As Boolean

	''' <summary>
	''' Class-level Dim is Private and starts at 0. Option Strict Off lets text be assigned here
	''' without a cast; the conversion runs at run time with the current culture and throws
	''' InvalidCastException on non-numeric text. For example, "1,5" becomes 1.5 under a French
	''' culture but 15 under an English one.
	''' </summary>
	Dim Conversion As Decimal
#End Region

   ''' <summary>
   ''' The TxtT fields are not declared in numeric order, and the whole list mixes series freely. A
   ''' control's place here has no effect on where it appears or on focus order, which come from
   ''' each control's Location and TabIndex properties.
   ''' </summary>
   Friend WithEvents TxtT24 As System.Windows.Forms.TextBox
   Friend WithEvents TxtT25 As System.Windows.Forms.TextBox
   Friend WithEvents TxtT26 As System.Windows.Forms.TextBox
   Friend WithEvents TxtT27 As System.Windows.Forms.TextBox
   Friend WithEvents TxtT28 As System.Windows.Forms.TextBox
   Friend WithEvents TxtT29 As System.Windows.Forms.TextBox
   Friend WithEvents TxtT30 As System.Windows.Forms.TextBox
   ''' <summary>
   ''' WithEvents lets a method declared with Handles TxtT11.SomeEvent run for this box. If the
   ''' field is given another control, the handler follows the new one and stops firing for the old
   ''' one. Assigning Nothing detaches it.
   ''' </summary>
   Friend WithEvents TxtT11 As System.Windows.Forms.TextBox
   Friend WithEvents TxtT12 As System.Windows.Forms.TextBox
   Friend WithEvents TxtT13 As System.Windows.Forms.TextBox
   Friend WithEvents TxtT14 As System.Windows.Forms.TextBox
   Friend WithEvents TxtT15 As System.Windows.Forms.TextBox
   Friend WithEvents TxtT16 As System.Windows.Forms.TextBox
   Friend WithEvents TxtT17 As System.Windows.Forms.TextBox
   Friend WithEvents TxtT18 As System.Windows.Forms.TextBox
   Friend WithEvents TxtT19 As System.Windows.Forms.TextBox
   Friend WithEvents TxtT20 As System.Windows.Forms.TextBox
   Friend WithEvents Label7 As System.Windows.Forms.Label
   ''' <summary>
   ''' TextBox.Text never returns Nothing, so an empty box reads as "" and compares equal to ""
   ''' directly. Turning that "" into a number with CDec or CInt throws InvalidCastException, while
   ''' Val("") returns 0.
   ''' </summary>
   Friend WithEvents TxtT6 As System.Windows.Forms.TextBox
   Friend WithEvents TxtT7 As System.Windows.Forms.TextBox
   Friend WithEvents Label10 As System.Windows.Forms.Label
   Friend WithEvents TxtT8 As System.Windows.Forms.TextBox
   Friend WithEvents TxtT9 As System.Windows.Forms.TextBox
   Friend WithEvents Label12 As System.Windows.Forms.Label
   Friend WithEvents TxtT10 As System.Windows.Forms.TextBox
   ''' <summary>
   ''' Friend access lets any code in the same assembly read or overwrite this box's Text, so its
   ''' value can change without the user typing. Such an assignment still raises TextChanged when
   ''' the text actually changes.
   ''' </summary>
   Friend WithEvents TxtT5 As System.Windows.Forms.TextBox
   Friend WithEvents TxtT4 As System.Windows.Forms.TextBox
   Friend WithEvents TxtT3 As System.Windows.Forms.TextBox
   Friend WithEvents TxtT2 As System.Windows.Forms.TextBox
   Friend WithEvents TxtT1 As System.Windows.Forms.TextBox
   ''' <summary>
   ''' The TRef fields are a series separate from the TxtRef fields declared further down. Writing
   ''' TRef5.Text leaves TxtRef5.Text unchanged, and nothing here links the two.
   ''' </summary>
   Friend WithEvents TRef11 As System.Windows.Forms.TextBox
   Friend WithEvents TRef10 As System.Windows.Forms.TextBox
   Friend WithEvents TRef9 As System.Windows.Forms.TextBox
   Friend WithEvents TRef8 As System.Windows.Forms.TextBox
   Friend WithEvents TxtQ23 As System.Windows.Forms.TextBox
   ''' <summary>
   ''' A Label takes no keyboard focus and cannot be edited by the user, so its Text changes only
   ''' when code sets it.
   ''' </summary>
   Friend WithEvents Label1 As System.Windows.Forms.Label
   Friend WithEvents TRef7 As System.Windows.Forms.TextBox
   Friend WithEvents Label2 As System.Windows.Forms.Label
   Friend WithEvents TRef6 As System.Windows.Forms.TextBox
   Friend WithEvents Label3 As System.Windows.Forms.Label
   Friend WithEvents TRef5 As System.Windows.Forms.TextBox
   Friend WithEvents Label4 As System.Windows.Forms.Label
   Friend WithEvents TRef4 As System.Windows.Forms.TextBox
   Friend WithEvents TRef3 As System.Windows.Forms.TextBox
   Friend WithEvents TRef2 As System.Windows.Forms.TextBox
   Friend WithEvents TRef1 As System.Windows.Forms.TextBox
   Friend WithEvents Label5 As System.Windows.Forms.Label
   Friend WithEvents TxtQ24 As System.Windows.Forms.TextBox
   ''' <summary>
   ''' Tdes and TxtDes are distinct series despite the similar prefixes; a value placed in Tdes18
   ''' does not appear in TxtDes18.
   ''' </summary>
   Friend WithEvents Tdes18 As System.Windows.Forms.TextBox
   Friend WithEvents Tdes17 As System.Windows.Forms.TextBox
   ''' <summary>
   ''' Pressing Space or Enter on a focused Button raises Click just as a mouse click does, so a
   ''' Click handler also runs from the keyboard.
   ''' </summary>
   Friend WithEvents Button2 As System.Windows.Forms.Button
   Friend WithEvents Tdes16 As System.Windows.Forms.TextBox
   Friend WithEvents Tdes15 As System.Windows.Forms.TextBox
   Friend WithEvents Tdes14 As System.Windows.Forms.TextBox
   Friend WithEvents Tdes13 As System.Windows.Forms.TextBox
   Friend WithEvents Tdes12 As System.Windows.Forms.TextBox
   Friend WithEvents Tdes11 As System.Windows.Forms.TextBox
   Friend WithEvents Tdes10 As System.Windows.Forms.TextBox
   Friend WithEvents Tdes9 As System.Windows.Forms.TextBox
   Friend WithEvents Tdes8 As System.Windows.Forms.TextBox
   Friend WithEvents TxtQ25 As System.Windows.Forms.TextBox
   Friend WithEvents Tdes7 As System.Windows.Forms.TextBox
   Friend WithEvents Tdes6 As System.Windows.Forms.TextBox
   Friend WithEvents Tdes5 As System.Windows.Forms.TextBox
   Friend WithEvents Tdes4 As System.Windows.Forms.TextBox
   Friend WithEvents Tdes3 As System.Windows.Forms.TextBox
   Friend WithEvents Tdes2 As System.Windows.Forms.TextBox
   ''' <summary>
   ''' Setting Enabled to False stops the user from raising Click on this button until it is set
   ''' back to True.
   ''' </summary>
   Friend WithEvents Button1 As System.Windows.Forms.Button
   Friend WithEvents Tdes1 As System.Windows.Forms.TextBox
   Friend WithEvents Tdes30 As System.Windows.Forms.TextBox
   Friend WithEvents Tdes29 As System.Windows.Forms.TextBox
   Friend WithEvents Tdes28 As System.Windows.Forms.TextBox
   Friend WithEvents Tdes27 As System.Windows.Forms.TextBox
   Friend WithEvents TxtQ26 As System.Windows.Forms.TextBox
   Friend WithEvents Tdes26 As System.Windows.Forms.TextBox
   Friend WithEvents Tdes25 As System.Windows.Forms.TextBox
   Friend WithEvents Tdes24 As System.Windows.Forms.TextBox
   Friend WithEvents Tdes23 As System.Windows.Forms.TextBox
   Friend WithEvents Tdes22 As System.Windows.Forms.TextBox
   Friend WithEvents Tdes21 As System.Windows.Forms.TextBox
   Friend WithEvents Tdes20 As System.Windows.Forms.TextBox
   Friend WithEvents Tdes19 As System.Windows.Forms.TextBox
   ''' <summary>
   ''' Val reads only a period as the decimal point and stops at the first character it cannot use.
   ''' Val("12,50") therefore gives 12, while CDec("12,50") gives 12.5 under a culture whose decimal
   ''' separator is a comma.
   ''' </summary>
   Friend WithEvents TPu30 As System.Windows.Forms.TextBox
   Friend WithEvents TPu29 As System.Windows.Forms.TextBox
   Friend WithEvents TPu28 As System.Windows.Forms.TextBox
   Friend WithEvents TPu27 As System.Windows.Forms.TextBox
   Friend WithEvents TxtQ27 As System.Windows.Forms.TextBox
   Friend WithEvents TPu26 As System.Windows.Forms.TextBox
   Friend WithEvents TPu25 As System.Windows.Forms.TextBox
   Friend WithEvents TPu24 As System.Windows.Forms.TextBox
   Friend WithEvents TPu23 As System.Windows.Forms.TextBox
   Friend WithEvents TPu22 As System.Windows.Forms.TextBox
   Friend WithEvents TPu21 As System.Windows.Forms.TextBox
   Friend WithEvents TPu20 As System.Windows.Forms.TextBox
   Friend WithEvents TPu19 As System.Windows.Forms.TextBox
   Friend WithEvents TPu18 As System.Windows.Forms.TextBox
   Friend WithEvents TPu17 As System.Windows.Forms.TextBox
   Friend WithEvents TPu16 As System.Windows.Forms.TextBox
   Friend WithEvents TPu15 As System.Windows.Forms.TextBox
   Friend WithEvents TxtQ28 As System.Windows.Forms.TextBox
   Friend WithEvents TPu14 As System.Windows.Forms.TextBox
   Friend WithEvents TPu13 As System.Windows.Forms.TextBox
   Friend WithEvents TPu12 As System.Windows.Forms.TextBox
   Friend WithEvents TPu11 As System.Windows.Forms.TextBox
   Friend WithEvents TPu10 As System.Windows.Forms.TextBox
   Friend WithEvents TPu9 As System.Windows.Forms.TextBox
   Friend WithEvents TPu8 As System.Windows.Forms.TextBox
   Friend WithEvents TPu7 As System.Windows.Forms.TextBox
   Friend WithEvents TPu6 As System.Windows.Forms.TextBox
   Friend WithEvents TPu5 As System.Windows.Forms.TextBox
   Friend WithEvents TPu4 As System.Windows.Forms.TextBox
   Friend WithEvents TPu3 As System.Windows.Forms.TextBox
   Friend WithEvents TxtQ29 As System.Windows.Forms.TextBox
   Friend WithEvents TPu2 As System.Windows.Forms.TextBox
   Friend WithEvents TPu1 As System.Windows.Forms.TextBox
   ''' <summary>
   ''' Multiplying two Decimal values read from boxes such as these throws OverflowException once
   ''' the product passes about 7.9 × 10^28. CInt overflows sooner, past 2,147,483,647.
   ''' </summary>
   Friend WithEvents TQ30 As System.Windows.Forms.TextBox
   Friend WithEvents TQ29 As System.Windows.Forms.TextBox
   Friend WithEvents TQ28 As System.Windows.Forms.TextBox
   Friend WithEvents TQ27 As System.Windows.Forms.TextBox
   Friend WithEvents TQ26 As System.Windows.Forms.TextBox
   Friend WithEvents TQ25 As System.Windows.Forms.TextBox
   Friend WithEvents TQ24 As System.Windows.Forms.TextBox
   Friend WithEvents TQ23 As System.Windows.Forms.TextBox
   Friend WithEvents TQ22 As System.Windows.Forms.TextBox
   Friend WithEvents TQ21 As System.Windows.Forms.TextBox
   ''' <summary>
   ''' CInt rounds a half to the nearest even number. Under a culture that uses a period,
   ''' CInt("2.5") gives 2 and CInt("3.5") gives 4, while Fix and Int drop the fraction instead.
   ''' </summary>
   Friend WithEvents TxtQ1 As System.Windows.Forms.TextBox
   Friend WithEvents TQ20 As System.Windows.Forms.TextBox
   Friend WithEvents TxtQ2 As System.Windows.Forms.TextBox
   Friend WithEvents TxtQ3 As System.Windows.Forms.TextBox
   Friend WithEvents TxtQ4 As System.Windows.Forms.TextBox
   Friend WithEvents TxtQ5 As System.Windows.Forms.TextBox
   Friend WithEvents TxtQ6 As System.Windows.Forms.TextBox
   Friend WithEvents TxtQ7 As System.Windows.Forms.TextBox
   ''' <summary>
   ''' The controls on each tab page are created with the form even while their page is hidden.
   ''' Fields on the page that is not shown still hold their values.
   ''' </summary>
   Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
   ''' <summary>
   ''' A TabPage is brought to the front through the TabControl's SelectedTab or SelectedIndex.
   ''' Setting the page's own Visible property does not remove its tab header.
   ''' </summary>
   Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
   Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
   Friend WithEvents TxtQ8 As System.Windows.Forms.TextBox
   ''' <summary>
   ''' Disabling or hiding a Panel disables or hides every control inside it, because child controls
   ''' follow their container's Enabled and Visible state.
   ''' </summary>
   Friend WithEvents Panel1 As System.Windows.Forms.Panel
   Friend WithEvents Panel2 As System.Windows.Forms.Panel
   Friend WithEvents Panel3 As System.Windows.Forms.Panel
   ''' <summary>
   ''' A Label treats an ampersand as a mnemonic marker unless UseMnemonic is False. Text such as
   ''' "R&amp;D" then shows as "RD" with the D underlined.
   ''' </summary>
   Friend WithEvents LabelClient As System.Windows.Forms.Label
   Friend WithEvents Button3 As System.Windows.Forms.Button
   Friend WithEvents LabelTVA As System.Windows.Forms.Label
   Friend WithEvents LabelAdresse As System.Windows.Forms.Label
   Friend WithEvents LabelNumCli As System.Windows.Forms.Label
   Friend WithEvents LabelVille As System.Windows.Forms.Label
   ''' <summary>
   ''' A Date put into a Label's Text is formatted with the current culture, so day and month order
   ''' depends on that culture. Reading it back with CDate relies on the same culture to get the
   ''' original value.
   ''' </summary>
   Friend WithEvents LabelDateFact As System.Windows.Forms.Label
   ''' <summary>
   ''' Dates held as label text compare as strings, not as dates: "10" &lt; "9" is True character by
   ''' character. Convert with CDate before using &lt; or &gt;.
   ''' </summary>
   Friend WithEvents LabelDateExpire As System.Windows.Forms.Label
   Friend WithEvents Label6 As System.Windows.Forms.Label
   Friend WithEvents TxtQ9 As System.Windows.Forms.TextBox
   ''' <summary>
   ''' With Option Strict Off, LabelDerNumFact.Text + 1 converts the text to Double and adds, so "5"
   ''' + 1 gives 6. In contrast, "5" + "1" and "5" &amp; 1 both give "51".
   ''' </summary>
   Friend WithEvents LabelDerNumFact As System.Windows.Forms.Label
   Friend WithEvents LabelNumFact As System.Windows.Forms.Label
   Friend WithEvents Label9 As System.Windows.Forms.Label
   ''' <summary>
   ''' Also string-valued. A rate held here must be converted before use, and text that does not
   ''' parse under the current culture throws InvalidCastException.
   ''' </summary>
   Friend WithEvents LabelTVAVal As System.Windows.Forms.Label
   Friend WithEvents ButtonLancer As System.Windows.Forms.Button
   ''' <summary>
   ''' Controls inside this panel are removed from view along with it when it is hidden, but their
   ''' Text values stay as they were.
   ''' </summary>
   Friend WithEvents PanelFact As System.Windows.Forms.Panel
   Friend WithEvents Label8 As System.Windows.Forms.Label
   Friend WithEvents Label11 As System.Windows.Forms.Label
   Friend WithEvents Label13 As System.Windows.Forms.Label
   Friend WithEvents Label14 As System.Windows.Forms.Label
   ''' <summary>
   ''' Each TxtDate box holds free text, so IsDate should be checked before calling CDate. CDate
   ''' throws InvalidCastException on text that does not form a date, and IsDate("") returns False.
   ''' </summary>
   Friend WithEvents TxtDate1 As System.Windows.Forms.TextBox
   Friend WithEvents TxtDate2 As System.Windows.Forms.TextBox
   Friend WithEvents TxtQ10 As System.Windows.Forms.TextBox
   Friend WithEvents TxtDate3 As System.Windows.Forms.TextBox
   Friend WithEvents TxtDate4 As System.Windows.Forms.TextBox
   Friend WithEvents TxtDate5 As System.Windows.Forms.TextBox
   Friend WithEvents TxtDate6 As System.Windows.Forms.TextBox
   Friend WithEvents TxtDate7 As System.Windows.Forms.TextBox
   Friend WithEvents TxtDate8 As System.Windows.Forms.TextBox
   Friend WithEvents TxtDate9 As System.Windows.Forms.TextBox
   Friend WithEvents TxtDate10 As System.Windows.Forms.TextBox
   Friend WithEvents TxtDate11 As System.Windows.Forms.TextBox
   Friend WithEvents TxtDate12 As System.Windows.Forms.TextBox
   Friend WithEvents TxtDate20 As System.Windows.Forms.TextBox
   Friend WithEvents TxtDate19 As System.Windows.Forms.TextBox
   Friend WithEvents TxtQ11 As System.Windows.Forms.TextBox
   Friend WithEvents TxtDate18 As System.Windows.Forms.TextBox
   Friend WithEvents TxtDate17 As System.Windows.Forms.TextBox
   Friend WithEvents TxtDate16 As System.Windows.Forms.TextBox
   Friend WithEvents TxtDate15 As System.Windows.Forms.TextBox
   Friend WithEvents TxtDate14 As System.Windows.Forms.TextBox
   Friend WithEvents TxtDate13 As System.Windows.Forms.TextBox
   Friend WithEvents TxtDate30 As System.Windows.Forms.TextBox
   Friend WithEvents TxtDate29 As System.Windows.Forms.TextBox
   Friend WithEvents TxtDate28 As System.Windows.Forms.TextBox
   Friend WithEvents TxtDate27 As System.Windows.Forms.TextBox
   Friend WithEvents TxtDate26 As System.Windows.Forms.TextBox
   Friend WithEvents TxtDate25 As System.Windows.Forms.TextBox
   Friend WithEvents TxtQ12 As System.Windows.Forms.TextBox
   Friend WithEvents TxtDate24 As System.Windows.Forms.TextBox
   Friend WithEvents TxtDate23 As System.Windows.Forms.TextBox
   Friend WithEvents TxtDate22 As System.Windows.Forms.TextBox
   Friend WithEvents TxtDate21 As System.Windows.Forms.TextBox
   ''' <summary>
   ''' TxtRef1 to TxtRef30 are all declared, as are the TxtDes, TxtPU and TxtDate series. Looking
   ''' one up by name with Me.Controls("TxtRef" &amp; i) searches only direct children and returns
   ''' Nothing for a box nested in a panel or tab page. Controls.Find with searchAllChildren True
   ''' searches nested controls too and returns an empty array when nothing matches.
   ''' </summary>
   Friend WithEvents TxtRef14 As System.Windows.Forms.TextBox
   Friend WithEvents TxtRef13 As System.Windows.Forms.TextBox
   Friend WithEvents TxtRef12 As System.Windows.Forms.TextBox
   Friend WithEvents TxtRef11 As System.Windows.Forms.TextBox
   Friend WithEvents TxtRef10 As System.Windows.Forms.TextBox
   Friend WithEvents TxtRef9 As System.Windows.Forms.TextBox
   Friend WithEvents TxtRef8 As System.Windows.Forms.TextBox
   Friend WithEvents TxtRef7 As System.Windows.Forms.TextBox
   Friend WithEvents TxtQ13 As System.Windows.Forms.TextBox
   Friend WithEvents TxtRef6 As System.Windows.Forms.TextBox
   Friend WithEvents TxtRef5 As System.Windows.Forms.TextBox
   Friend WithEvents TxtRef4 As System.Windows.Forms.TextBox
   Friend WithEvents TxtRef3 As System.Windows.Forms.TextBox
   Friend WithEvents TxtRef2 As System.Windows.Forms.TextBox
   Friend WithEvents TxtRef1 As System.Windows.Forms.TextBox
   Friend WithEvents TxtRef28 As System.Windows.Forms.TextBox
   Friend WithEvents TxtRef27 As System.Windows.Forms.TextBox
   Friend WithEvents TxtRef26 As System.Windows.Forms.TextBox
   Friend WithEvents TxtRef25 As System.Windows.Forms.TextBox
   Friend WithEvents TxtRef24 As System.Windows.Forms.TextBox
   Friend WithEvents TxtRef23 As System.Windows.Forms.TextBox
   Friend WithEvents TxtQ14 As System.Windows.Forms.TextBox
   Friend WithEvents TxtRef22 As System.Windows.Forms.TextBox
   Friend WithEvents TxtRef21 As System.Windows.Forms.TextBox
   Friend WithEvents TxtRef20 As System.Windows.Forms.TextBox
   Friend WithEvents TxtRef19 As System.Windows.Forms.TextBox
   Friend WithEvents TxtRef18 As System.Windows.Forms.TextBox
   Friend WithEvents TxtRef17 As System.Windows.Forms.TextBox
   Friend WithEvents TxtRef16 As System.Windows.Forms.TextBox
   Friend WithEvents TxtRef15 As System.Windows.Forms.TextBox
   Friend WithEvents TxtRef30 As System.Windows.Forms.TextBox
   Friend WithEvents TxtRef29 As System.Windows.Forms.TextBox
   ''' <summary>
   ''' MaxLength defaults to 32767 characters and limits only what the user types. Text assigned
   ''' from code is not cut to that length.
   ''' </summary>
   Friend WithEvents TxtDes1 As System.Windows.Forms.TextBox
   ''' <summary>
   ''' Close raises FormClosing first, and setting e.Cancel to True there keeps the form open. A
   ''' form shown with Show is disposed once it closes, after which its controls can no longer be
   ''' used. A form shown with ShowDialog is not disposed on close.
   ''' </summary>
   Friend WithEvents ButCloFact As System.Windows.Forms.Button
   Friend WithEvents TxtQ15 As System.Windows.Forms.TextBox
   Friend WithEvents TxtDes2 As System.Windows.Forms.TextBox
   Friend WithEvents TxtDes3 As System.Windows.Forms.TextBox
   Friend WithEvents TxtDes4 As System.Windows.Forms.TextBox
   Friend WithEvents TxtDes5 As System.Windows.Forms.TextBox
   Friend WithEvents TxtDes10 As System.Windows.Forms.TextBox
   Friend WithEvents TxtDes9 As System.Windows.Forms.TextBox
   Friend WithEvents TxtDes8 As System.Windows.Forms.TextBox
   Friend WithEvents TxtDes7 As System.Windows.Forms.TextBox
   Friend WithEvents TxtDes6 As System.Windows.Forms.TextBox
   Friend WithEvents TxtDes11 As System.Windows.Forms.TextBox
   Friend WithEvents TxtDes18 As System.Windows.Forms.TextBox
   Friend WithEvents TxtQ16 As System.Windows.Forms.TextBox
   Friend WithEvents TxtDes17 As System.Windows.Forms.TextBox
   Friend WithEvents TxtDes16 As System.Windows.Forms.TextBox
   Friend WithEvents TxtDes15 As System.Windows.Forms.TextBox
   Friend WithEvents TxtDes14 As System.Windows.Forms.TextBox
   Friend WithEvents TxtDes13 As System.Windows.Forms.TextBox
   Friend WithEvents TxtDes12 As System.Windows.Forms.TextBox
   Friend WithEvents TxtDes20 As System.Windows.Forms.TextBox
   Friend WithEvents TxtDes19 As System.Windows.Forms.TextBox
   Friend WithEvents TxtDes25 As System.Windows.Forms.TextBox
   Friend WithEvents TxtDes24 As System.Windows.Forms.TextBox
   Friend WithEvents TxtDes23 As System.Windows.Forms.TextBox
   Friend WithEvents TxtDes22 As System.Windows.Forms.TextBox
   Friend WithEvents TxtQ17 As System.Windows.Forms.TextBox
   Friend WithEvents TxtDes21 As System.Windows.Forms.TextBox
   Friend WithEvents TxtDes30 As System.Windows.Forms.TextBox
   Friend WithEvents TxtDes29 As System.Windows.Forms.TextBox
   Friend WithEvents TxtDes28 As System.Windows.Forms.TextBox
   Friend WithEvents TxtDes27 As System.Windows.Forms.TextBox
   Friend WithEvents TxtDes26 As System.Windows.Forms.TextBox
   ''' <summary>
   ''' Formatting a Decimal with ToString("0.00") rounds a midpoint away from zero, so 12.345 shows
   ''' as 12.35. Math.Round(12.345D, 2) rounds to even and gives 12.34. The shown value and a stored
   ''' rounded value can therefore differ by one cent.
   ''' </summary>
   Friend WithEvents TxtPU1 As System.Windows.Forms.TextBox
   Friend WithEvents TxtPU2 As System.Windows.Forms.TextBox
   Friend WithEvents TxtPU3 As System.Windows.Forms.TextBox
   Friend WithEvents TxtPU4 As System.Windows.Forms.TextBox
   Friend WithEvents TxtPU5 As System.Windows.Forms.TextBox
   Friend WithEvents TxtPU10 As System.Windows.Forms.TextBox
   Friend WithEvents TxtQ18 As System.Windows.Forms.TextBox
   Friend WithEvents TxtPU9 As System.Windows.Forms.TextBox
   Friend WithEvents TxtPU8 As System.Windows.Forms.TextBox
   Friend WithEvents TxtPU7 As System.Windows.Forms.TextBox
   Friend WithEvents TxtPU6 As System.Windows.Forms.TextBox
   Friend WithEvents TxtPU20 As System.Windows.Forms.TextBox
   Friend WithEvents TxtPU19 As System.Windows.Forms.TextBox
   Friend WithEvents TxtPU18 As System.Windows.Forms.TextBox
   Friend WithEvents TxtPU17 As System.Windows.Forms.TextBox
   Friend WithEvents TxtPU16 As System.Windows.Forms.TextBox
   Friend WithEvents TxtPU15 As System.Windows.Forms.TextBox
   Friend WithEvents TxtPU14 As System.Windows.Forms.TextBox
   Friend WithEvents TxtPU13 As System.Windows.Forms.TextBox
   Friend WithEvents TxtQ19 As System.Windows.Forms.TextBox
   Friend WithEvents TxtPU12 As System.Windows.Forms.TextBox
   Friend WithEvents TxtPU11 As System.Windows.Forms.TextBox
   Friend WithEvents TxtPU25 As System.Windows.Forms.TextBox
   Friend WithEvents TxtPU24 As System.Windows.Forms.TextBox
   Friend WithEvents TxtPU23 As System.Windows.Forms.TextBox
   Friend WithEvents TxtPU22 As System.Windows.Forms.TextBox
   Friend WithEvents TxtPU21 As System.Windows.Forms.TextBox
   Friend WithEvents TxtPU30 As System.Windows.Forms.TextBox
   Friend WithEvents TxtPU29 As System.Windows.Forms.TextBox
   Friend WithEvents TxtPU28 As System.Windows.Forms.TextBox
   Friend WithEvents TxtPU27 As System.Windows.Forms.TextBox
   Friend WithEvents TxtPU26 As System.Windows.Forms.TextBox
   ''' <summary>
   ''' In this list the TxtQ series covers TxtQ1 to TxtQ29 and the TQ series covers TQ20 to TQ30. A
   ''' loop that reaches both series by the same index must stay within the numbers each one
   ''' declares.
   ''' </summary>
   Friend WithEvents TxtQ20 As System.Windows.Forms.TextBox
   Friend WithEvents TxtQ22 As System.Windows.Forms.TextBox
   Friend WithEvents TxtQ21 As System.Windows.Forms.TextBox
End Class
