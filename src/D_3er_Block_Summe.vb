' Declares, as WithEvents fields, the controls of a Windows Forms window: an action button, list
' boxes, a tab control with a page, many text boxes, labels, numeric up-down boxes, check boxes
' and a panel. Because each field is WithEvents, handlers in other parts of this partial class can
' attach with Handles clauses, and assigning a different control to a field moves those handlers
' to the new instance. Declaring a field creates no control, so each one stays Nothing until
' something assigns it. Only the placement and nesting set elsewhere decide what appears on
' screen.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class D_3er_Block_Summe
    Inherits System.Windows.Forms.Form

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' A Click handler bound with Handles stays wired only while this field holds the same Button,
    ''' so replacing the control at run time silently rebinds the handler to the replacement.
    ''' </summary>
    Friend WithEvents aktualisiere As System.Windows.Forms.Button
    ''' <summary>
    ''' This field and the one above spell out System.Windows.Forms in full, so unlike the fields
    ''' that follow they compile even if a namespace named Windows hides the shorter form.
    ''' </summary>
    Friend WithEvents TBAnzahlReihen As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The shorter Windows.Forms prefix relies on the project import of System. A namespace named
    ''' Windows inside Mivovel would be found first and stop these declarations from compiling.
    ''' </summary>
    Friend WithEvents ListBox1 As Windows.Forms.ListBox
    ''' <summary>
    ''' Friend access lets any code in the same assembly read or replace this control directly, not
    ''' only the form that owns it.
    ''' </summary>
    Friend WithEvents TBAnzahlReihen2 As Windows.Forms.TextBox
    Friend WithEvents ListBox2 As Windows.Forms.ListBox
    ''' <summary>
    ''' Declaring a TabPage does not place it inside a TabControl; it shows only after being added
    ''' to that control's TabPages collection.
    ''' </summary>
    Friend WithEvents TabControl1 As Windows.Forms.TabControl
    Friend WithEvents TabPage2 As Windows.Forms.TabPage
    ''' <summary>
    ''' The numeric suffixes in these names are neither contiguous nor declared in order: TextBox1
    ''' is followed by TextBox11 down to TextBox2, then TextBox23 to TextBox27, then TextBox12 to
    ''' TextBox22. Code that builds control names from numbers must not assume that every number
    ''' exists.
    ''' </summary>
    Friend WithEvents TextBox1 As Windows.Forms.TextBox
    Friend WithEvents TextBox11 As Windows.Forms.TextBox
    Friend WithEvents TextBox10 As Windows.Forms.TextBox
    Friend WithEvents TextBox9 As Windows.Forms.TextBox
    Friend WithEvents TextBox8 As Windows.Forms.TextBox
    Friend WithEvents TextBox7 As Windows.Forms.TextBox
    Friend WithEvents TextBox6 As Windows.Forms.TextBox
    Friend WithEvents TextBox5 As Windows.Forms.TextBox
    Friend WithEvents TextBox4 As Windows.Forms.TextBox
    Friend WithEvents TextBox3 As Windows.Forms.TextBox
    Friend WithEvents TextBox2 As Windows.Forms.TextBox
    Friend WithEvents TextBox23 As Windows.Forms.TextBox
    Friend WithEvents TextBox24 As Windows.Forms.TextBox
    Friend WithEvents TextBox25 As Windows.Forms.TextBox
    Friend WithEvents TextBox26 As Windows.Forms.TextBox
    Friend WithEvents TextBox27 As Windows.Forms.TextBox
    Friend WithEvents TextBox12 As Windows.Forms.TextBox
    Friend WithEvents TextBox13 As Windows.Forms.TextBox
    Friend WithEvents TextBox14 As Windows.Forms.TextBox
    Friend WithEvents TextBox15 As Windows.Forms.TextBox
    Friend WithEvents TextBox16 As Windows.Forms.TextBox
    Friend WithEvents TextBox17 As Windows.Forms.TextBox
    Friend WithEvents TextBox18 As Windows.Forms.TextBox
    Friend WithEvents TextBox19 As Windows.Forms.TextBox
    Friend WithEvents TextBox20 As Windows.Forms.TextBox
    Friend WithEvents TextBox21 As Windows.Forms.TextBox
    Friend WithEvents TextBox22 As Windows.Forms.TextBox
    ''' <summary>
    ''' The TB names run TB1, TB2, then TB10 down to TB3, so declaration order gives no numeric
    ''' ordering.
    ''' </summary>
    Friend WithEvents TB1 As Windows.Forms.TextBox
    Friend WithEvents TB2 As Windows.Forms.TextBox
    Friend WithEvents TB10 As Windows.Forms.TextBox
    Friend WithEvents TB9 As Windows.Forms.TextBox
    Friend WithEvents TB8 As Windows.Forms.TextBox
    Friend WithEvents TB7 As Windows.Forms.TextBox
    Friend WithEvents TB6 As Windows.Forms.TextBox
    Friend WithEvents TB5 As Windows.Forms.TextBox
    Friend WithEvents TB4 As Windows.Forms.TextBox
    Friend WithEvents TB3 As Windows.Forms.TextBox
    Friend WithEvents Label2 As Windows.Forms.Label
    ''' <summary>
    ''' NumericUpDown.Value is a Decimal, so reading it into an Integer narrows it; with Option
    ''' Strict On that needs an explicit conversion.
    ''' </summary>
    Friend WithEvents NumericUpDown2 As Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown1 As Windows.Forms.NumericUpDown
    ''' <summary>
    ''' TextBox82 through TextBox108 form one unbroken ascending run of names, unlike the scattered
    ''' suffixes declared earlier.
    ''' </summary>
    Friend WithEvents TextBox82 As Windows.Forms.TextBox
    Friend WithEvents TextBox83 As Windows.Forms.TextBox
    Friend WithEvents TextBox84 As Windows.Forms.TextBox
    Friend WithEvents TextBox85 As Windows.Forms.TextBox
    Friend WithEvents TextBox86 As Windows.Forms.TextBox
    Friend WithEvents TextBox87 As Windows.Forms.TextBox
    Friend WithEvents TextBox88 As Windows.Forms.TextBox
    Friend WithEvents TextBox89 As Windows.Forms.TextBox
    Friend WithEvents TextBox90 As Windows.Forms.TextBox
    Friend WithEvents TextBox91 As Windows.Forms.TextBox
    Friend WithEvents TextBox92 As Windows.Forms.TextBox
    Friend WithEvents TextBox93 As Windows.Forms.TextBox
    Friend WithEvents TextBox94 As Windows.Forms.TextBox
    Friend WithEvents TextBox95 As Windows.Forms.TextBox
    Friend WithEvents TextBox96 As Windows.Forms.TextBox
    Friend WithEvents TextBox97 As Windows.Forms.TextBox
    Friend WithEvents TextBox98 As Windows.Forms.TextBox
    Friend WithEvents TextBox99 As Windows.Forms.TextBox
    Friend WithEvents TextBox100 As Windows.Forms.TextBox
    Friend WithEvents TextBox101 As Windows.Forms.TextBox
    Friend WithEvents TextBox102 As Windows.Forms.TextBox
    Friend WithEvents TextBox103 As Windows.Forms.TextBox
    Friend WithEvents TextBox104 As Windows.Forms.TextBox
    Friend WithEvents TextBox105 As Windows.Forms.TextBox
    Friend WithEvents TextBox106 As Windows.Forms.TextBox
    Friend WithEvents TextBox107 As Windows.Forms.TextBox
    Friend WithEvents TextBox108 As Windows.Forms.TextBox
    ''' <summary>
    ''' TB2_145 stands alone; after it, declarations alternate between a run of nine TextBox fields
    ''' and a run of nine TB2_ fields numbered downward, e.g. TextBox109 to TextBox117, then TB2_144
    ''' down to TB2_136.
    ''' </summary>
    Friend WithEvents TB2_145 As Windows.Forms.TextBox
    Friend WithEvents TextBox109 As Windows.Forms.TextBox
    Friend WithEvents TextBox110 As Windows.Forms.TextBox
    Friend WithEvents TextBox111 As Windows.Forms.TextBox
    Friend WithEvents TextBox112 As Windows.Forms.TextBox
    Friend WithEvents TextBox113 As Windows.Forms.TextBox
    Friend WithEvents TextBox114 As Windows.Forms.TextBox
    Friend WithEvents TextBox115 As Windows.Forms.TextBox
    Friend WithEvents TextBox116 As Windows.Forms.TextBox
    Friend WithEvents TextBox117 As Windows.Forms.TextBox
    ''' <summary>
    ''' This run ends at TB2_136, and the TB2_ numbering continues downward in the next run, which
    ''' starts at TB2_135.
    ''' </summary>
    Friend WithEvents TB2_144 As Windows.Forms.TextBox
    Friend WithEvents TB2_143 As Windows.Forms.TextBox
    Friend WithEvents TB2_142 As Windows.Forms.TextBox
    Friend WithEvents TB2_141 As Windows.Forms.TextBox
    Friend WithEvents TB2_140 As Windows.Forms.TextBox
    Friend WithEvents TB2_139 As Windows.Forms.TextBox
    Friend WithEvents TB2_138 As Windows.Forms.TextBox
    Friend WithEvents TB2_137 As Windows.Forms.TextBox
    Friend WithEvents TB2_136 As Windows.Forms.TextBox
    Friend WithEvents TextBox127 As Windows.Forms.TextBox
    Friend WithEvents TextBox128 As Windows.Forms.TextBox
    Friend WithEvents TextBox129 As Windows.Forms.TextBox
    Friend WithEvents TextBox130 As Windows.Forms.TextBox
    Friend WithEvents TextBox131 As Windows.Forms.TextBox
    Friend WithEvents TextBox132 As Windows.Forms.TextBox
    Friend WithEvents TextBox133 As Windows.Forms.TextBox
    Friend WithEvents TextBox134 As Windows.Forms.TextBox
    Friend WithEvents TextBox135 As Windows.Forms.TextBox
    ''' <summary>
    ''' The TextBox names jump from 135 to 172 between neighbouring runs, so the gaps in TextBox
    ''' numbers do not line up with the steady step of nine in the TB2_ numbers.
    ''' </summary>
    Friend WithEvents TB2_135 As Windows.Forms.TextBox
    Friend WithEvents TB2_134 As Windows.Forms.TextBox
    Friend WithEvents TB2_133 As Windows.Forms.TextBox
    Friend WithEvents TB2_132 As Windows.Forms.TextBox
    Friend WithEvents TB2_131 As Windows.Forms.TextBox
    Friend WithEvents TB2_130 As Windows.Forms.TextBox
    Friend WithEvents TB2_129 As Windows.Forms.TextBox
    Friend WithEvents TB2_128 As Windows.Forms.TextBox
    Friend WithEvents TB2_127 As Windows.Forms.TextBox
    Friend WithEvents TextBox172 As Windows.Forms.TextBox
    Friend WithEvents TextBox173 As Windows.Forms.TextBox
    Friend WithEvents TextBox174 As Windows.Forms.TextBox
    Friend WithEvents TextBox175 As Windows.Forms.TextBox
    Friend WithEvents TextBox176 As Windows.Forms.TextBox
    Friend WithEvents TextBox177 As Windows.Forms.TextBox
    Friend WithEvents TextBox178 As Windows.Forms.TextBox
    Friend WithEvents TextBox179 As Windows.Forms.TextBox
    Friend WithEvents TextBox180 As Windows.Forms.TextBox
    ''' <summary>
    ''' This run covers TB2_126 down to TB2_118, the next stage of the same descending sequence.
    ''' </summary>
    Friend WithEvents TB2_126 As Windows.Forms.TextBox
    Friend WithEvents TB2_125 As Windows.Forms.TextBox
    Friend WithEvents TB2_124 As Windows.Forms.TextBox
    Friend WithEvents TB2_123 As Windows.Forms.TextBox
    Friend WithEvents TB2_122 As Windows.Forms.TextBox
    Friend WithEvents TB2_121 As Windows.Forms.TextBox
    Friend WithEvents TB2_120 As Windows.Forms.TextBox
    Friend WithEvents TB2_119 As Windows.Forms.TextBox
    Friend WithEvents TB2_118 As Windows.Forms.TextBox
    Friend WithEvents TextBox217 As Windows.Forms.TextBox
    Friend WithEvents TextBox218 As Windows.Forms.TextBox
    Friend WithEvents TextBox219 As Windows.Forms.TextBox
    Friend WithEvents TextBox220 As Windows.Forms.TextBox
    Friend WithEvents TextBox221 As Windows.Forms.TextBox
    Friend WithEvents TextBox222 As Windows.Forms.TextBox
    Friend WithEvents TextBox223 As Windows.Forms.TextBox
    Friend WithEvents TextBox224 As Windows.Forms.TextBox
    Friend WithEvents TextBox225 As Windows.Forms.TextBox
    ''' <summary>
    ''' TB2_117 down to TB2_109 is the last TB2_ run, so TB2_109 is the lowest TB2_ suffix declared
    ''' in this class.
    ''' </summary>
    Friend WithEvents TB2_117 As Windows.Forms.TextBox
    Friend WithEvents TB2_116 As Windows.Forms.TextBox
    Friend WithEvents TB2_115 As Windows.Forms.TextBox
    Friend WithEvents TB2_114 As Windows.Forms.TextBox
    Friend WithEvents TB2_113 As Windows.Forms.TextBox
    Friend WithEvents TB2_112 As Windows.Forms.TextBox
    Friend WithEvents TB2_111 As Windows.Forms.TextBox
    Friend WithEvents TB2_110 As Windows.Forms.TextBox
    Friend WithEvents TB2_109 As Windows.Forms.TextBox
    ''' <summary>
    ''' TextBox253 through TextBox261 is the last nine-field TextBox run in the alternating pattern
    ''' that began after TB2_145.
    ''' </summary>
    Friend WithEvents TextBox253 As Windows.Forms.TextBox
    Friend WithEvents TextBox254 As Windows.Forms.TextBox
    Friend WithEvents TextBox255 As Windows.Forms.TextBox
    Friend WithEvents TextBox256 As Windows.Forms.TextBox
    Friend WithEvents TextBox257 As Windows.Forms.TextBox
    Friend WithEvents TextBox258 As Windows.Forms.TextBox
    Friend WithEvents TextBox259 As Windows.Forms.TextBox
    Friend WithEvents TextBox260 As Windows.Forms.TextBox
    Friend WithEvents TextBox261 As Windows.Forms.TextBox
    Friend WithEvents Label25 As Windows.Forms.Label
    ''' <summary>
    ''' CheckBox.Checked is a plain Boolean; if ThreeState is enabled, the Indeterminate state is
    ''' visible only through CheckState.
    ''' </summary>
    Friend WithEvents CheckBox7 As Windows.Forms.CheckBox
    Friend WithEvents CheckBox8 As Windows.Forms.CheckBox
    Friend WithEvents CheckBox9 As Windows.Forms.CheckBox
    ''' <summary>
    ''' A Panel moves, hides and disables only the controls added to its own Controls collection;
    ''' declaring this field next to other controls does not make them its children.
    ''' </summary>
    Friend WithEvents Panel2 As Windows.Forms.Panel
    ''' <summary>
    ''' From here on, declarations go in pairs: two NumericUpDown fields, then two CheckBox fields,
    ''' then the same again, with up-down suffixes 22, 28, 30 and 32.
    ''' </summary>
    Friend WithEvents NumericUpDown22 As Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown28 As Windows.Forms.NumericUpDown
    Friend WithEvents CheckBox10 As Windows.Forms.CheckBox
    Friend WithEvents CheckBox11 As Windows.Forms.CheckBox
    Friend WithEvents NumericUpDown30 As Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown32 As Windows.Forms.NumericUpDown
    Friend WithEvents CheckBox12 As Windows.Forms.CheckBox
    ''' <summary>
    ''' CheckBox13 is the last control field; any new control needs its own declaration here before
    ''' a Handles clause can name it.
    ''' </summary>
    Friend WithEvents CheckBox13 As Windows.Forms.CheckBox
End Class
