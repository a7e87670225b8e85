' Declares the fields of a Windows Forms form: its controls plus one byte grid, with no behaviour
' in this part of the class. The DesignerGenerated attribute marks the class for the Windows Forms
' designer, and Partial lets other declarations of the same class add methods that use these
' fields. Every control field is declared WithEvents, so a method can attach to its events with a
' Handles clause. Each field is Nothing until something assigns it. The byte array im is a plain
' private field, not a control, and starts unallocated.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Lotto_to_Toto
    Inherits System.Windows.Forms.Form

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Text boxes are declared in blocks of nine, alternating between a TB-numbered block and a
    ''' TextBox-numbered block. The TB blocks count down without gaps from TB171 to TB109, seven
    ''' blocks of nine. Each TextBox block counts up, and the first number of each following TextBox
    ''' block is 18 lower, from 334 down to 226. Code that reaches these boxes by name has to follow
    ''' this order and these gaps rather than one running number.
    ''' </summary>
    Friend WithEvents TB171 As System.Windows.Forms.TextBox
    Friend WithEvents TB170 As System.Windows.Forms.TextBox
    Friend WithEvents TB169 As System.Windows.Forms.TextBox
    Friend WithEvents TB168 As System.Windows.Forms.TextBox
    Friend WithEvents TB167 As System.Windows.Forms.TextBox
    Friend WithEvents TB166 As System.Windows.Forms.TextBox
    Friend WithEvents TB165 As System.Windows.Forms.TextBox
    Friend WithEvents TB164 As System.Windows.Forms.TextBox
    Friend WithEvents TB163 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' This is the first upward-counting block, TextBox334 to TextBox342. The next one, after the
    ''' following TB block, is TextBox316 to TextBox324, which starts 18 lower.
    ''' </summary>
    Friend WithEvents TextBox334 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox335 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox336 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox337 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox338 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox339 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox340 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox341 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox342 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The TB numbers carry straight on from TB163 down to TB154, so all the TB blocks together
    ''' form one unbroken descending run.
    ''' </summary>
    Friend WithEvents TB162 As System.Windows.Forms.TextBox
    Friend WithEvents TB161 As System.Windows.Forms.TextBox
    Friend WithEvents TB160 As System.Windows.Forms.TextBox
    Friend WithEvents TB159 As System.Windows.Forms.TextBox
    Friend WithEvents TB158 As System.Windows.Forms.TextBox
    Friend WithEvents TB157 As System.Windows.Forms.TextBox
    Friend WithEvents TB156 As System.Windows.Forms.TextBox
    Friend WithEvents TB155 As System.Windows.Forms.TextBox
    Friend WithEvents TB154 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox316 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox317 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox318 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox319 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox320 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox321 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox322 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox323 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox324 As System.Windows.Forms.TextBox
    Friend WithEvents TB153 As System.Windows.Forms.TextBox
    Friend WithEvents TB152 As System.Windows.Forms.TextBox
    Friend WithEvents TB151 As System.Windows.Forms.TextBox
    Friend WithEvents TB150 As System.Windows.Forms.TextBox
    Friend WithEvents TB149 As System.Windows.Forms.TextBox
    Friend WithEvents TB148 As System.Windows.Forms.TextBox
    Friend WithEvents TB147 As System.Windows.Forms.TextBox
    Friend WithEvents TB146 As System.Windows.Forms.TextBox
    Friend WithEvents TB145 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox298 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox299 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox300 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox301 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox302 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox303 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox304 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox305 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox306 As System.Windows.Forms.TextBox
    Friend WithEvents TB144 As System.Windows.Forms.TextBox
    Friend WithEvents TB143 As System.Windows.Forms.TextBox
    Friend WithEvents TB142 As System.Windows.Forms.TextBox
    Friend WithEvents TB141 As System.Windows.Forms.TextBox
    Friend WithEvents TB140 As System.Windows.Forms.TextBox
    Friend WithEvents TB139 As System.Windows.Forms.TextBox
    Friend WithEvents TB138 As System.Windows.Forms.TextBox
    Friend WithEvents TB137 As System.Windows.Forms.TextBox
    Friend WithEvents TB136 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox280 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox281 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox282 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox283 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox284 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox285 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox286 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox287 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox288 As System.Windows.Forms.TextBox
    Friend WithEvents TB135 As System.Windows.Forms.TextBox
    Friend WithEvents TB134 As System.Windows.Forms.TextBox
    Friend WithEvents TB133 As System.Windows.Forms.TextBox
    Friend WithEvents TB132 As System.Windows.Forms.TextBox
    Friend WithEvents TB131 As System.Windows.Forms.TextBox
    Friend WithEvents TB130 As System.Windows.Forms.TextBox
    Friend WithEvents TB129 As System.Windows.Forms.TextBox
    Friend WithEvents TB128 As System.Windows.Forms.TextBox
    Friend WithEvents TB127 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox262 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox263 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox264 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox265 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox266 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox267 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox268 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox269 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox270 As System.Windows.Forms.TextBox
    Friend WithEvents TB126 As System.Windows.Forms.TextBox
    Friend WithEvents TB125 As System.Windows.Forms.TextBox
    Friend WithEvents TB124 As System.Windows.Forms.TextBox
    Friend WithEvents TB123 As System.Windows.Forms.TextBox
    Friend WithEvents TB122 As System.Windows.Forms.TextBox
    Friend WithEvents TB121 As System.Windows.Forms.TextBox
    Friend WithEvents TB120 As System.Windows.Forms.TextBox
    Friend WithEvents TB119 As System.Windows.Forms.TextBox
    Friend WithEvents TB118 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox244 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox245 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox246 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox247 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox248 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox249 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox250 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox251 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox252 As System.Windows.Forms.TextBox
    Friend WithEvents TB117 As System.Windows.Forms.TextBox
    Friend WithEvents TB116 As System.Windows.Forms.TextBox
    Friend WithEvents TB115 As System.Windows.Forms.TextBox
    Friend WithEvents TB114 As System.Windows.Forms.TextBox
    Friend WithEvents TB113 As System.Windows.Forms.TextBox
    Friend WithEvents TB112 As System.Windows.Forms.TextBox
    Friend WithEvents TB111 As System.Windows.Forms.TextBox
    Friend WithEvents TB110 As System.Windows.Forms.TextBox
    Friend WithEvents TB109 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox226 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox227 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox228 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox229 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox230 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox231 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox232 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox233 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox234 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Button_6, with an underscore, is a separate field from Button6 declared further down. A
    ''' Handles clause or a lookup by name that uses one of them does not reach the other.
    ''' </summary>
    Friend WithEvents Button_6 As System.Windows.Forms.Button
    ''' <summary>
    ''' As with every TextBox, Text is a String, so any number read from this box has to be
    ''' converted first. An empty box yields an empty string, not zero.
    ''' </summary>
    Friend WithEvents TBAnzahlReihen As System.Windows.Forms.TextBox
    ''' <summary>
    ''' ListBox1 and ListBox2 each keep their own Items collection and their own selection, and
    ''' nothing declared here links the two.
    ''' </summary>
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox2 As System.Windows.Forms.ListBox
    Friend WithEvents TBAnzahlReihen2 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' aktualisiere is a Button despite its lower-case name, so its click is handled through a
    ''' Handles aktualisiere.Click clause like the other buttons.
    ''' </summary>
    Friend WithEvents aktualisiere As System.Windows.Forms.Button
    ''' <summary>
    ''' OpenFileDialog1 is a component with no place on the form. It appears only when ShowDialog is
    ''' called, and its FileName is meaningful only when that call returns DialogResult.OK.
    ''' </summary>
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    ''' <summary>
    ''' Button39 down to Button1 are 39 fields declared in descending order. The order of field
    ''' declarations has no effect on tab order or on-screen position, which depend on the TabIndex
    ''' and Location properties.
    ''' </summary>
    Friend WithEvents Button39 As System.Windows.Forms.Button
    Friend WithEvents Button38 As System.Windows.Forms.Button
    Friend WithEvents Button37 As System.Windows.Forms.Button
    Friend WithEvents Button36 As System.Windows.Forms.Button
    Friend WithEvents Button35 As System.Windows.Forms.Button
    Friend WithEvents Button34 As System.Windows.Forms.Button
    Friend WithEvents Button33 As System.Windows.Forms.Button
    Friend WithEvents Button32 As System.Windows.Forms.Button
    Friend WithEvents Button31 As System.Windows.Forms.Button
    Friend WithEvents Button30 As System.Windows.Forms.Button
    Friend WithEvents Button29 As System.Windows.Forms.Button
    Friend WithEvents Button28 As System.Windows.Forms.Button
    Friend WithEvents Button27 As System.Windows.Forms.Button
    Friend WithEvents Button26 As System.Windows.Forms.Button
    Friend WithEvents Button25 As System.Windows.Forms.Button
    Friend WithEvents Button24 As System.Windows.Forms.Button
    Friend WithEvents Button23 As System.Windows.Forms.Button
    Friend WithEvents Button22 As System.Windows.Forms.Button
    Friend WithEvents Button21 As System.Windows.Forms.Button
    Friend WithEvents Button20 As System.Windows.Forms.Button
    Friend WithEvents Button19 As System.Windows.Forms.Button
    Friend WithEvents Button18 As System.Windows.Forms.Button
    Friend WithEvents Button17 As System.Windows.Forms.Button
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    ''' <summary>
    ''' ImageList1 holds images by index and by key. A control that points into it with an
    ''' ImageIndex outside the list shows no image rather than failing.
    ''' </summary>
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    ''' <summary>
    ''' TextBox13 down to TextBox1 are thirteen boxes numbered apart from the TextBox226 to
    ''' TextBox342 blocks, so no field here is named TextBox14 through TextBox225.
    ''' </summary>
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Button48 stands apart from the Button1 to Button39 run, and no field here is named Button40
    ''' through Button47.
    ''' </summary>
    Friend WithEvents Button48 As System.Windows.Forms.Button
    ''' <summary>
    ''' A Label only shows text and does not take input focus, so it never receives keyboard entry.
    ''' </summary>
    Friend WithEvents Label1 As System.Windows.Forms.Label

	''' <summary>
	''' Dim at class level declares a Private instance field, so each form instance has its own
	''' grid. It is Nothing until ReDim or an assignment gives it bounds, and indexing it before
	''' then throws NullReferenceException. Each element holds 0 to 255. With overflow checks on,
	''' storing a value outside that range throws OverflowException. The row and column limits come
	''' from GetUpperBound(0) and GetUpperBound(1).
	''' </summary>
	Dim im(,) As Byte
End Class
