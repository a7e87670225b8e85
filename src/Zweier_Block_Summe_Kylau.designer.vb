<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Zweier_Block_Summe_Kylau
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Zweier_Block_Summe_Kylau))
        Me.Button6 = New System.Windows.Forms.Button()
        Me.TBAnzahlReihen = New System.Windows.Forms.TextBox()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.ListBox2 = New System.Windows.Forms.ListBox()
        Me.TBAnzahlReihen2 = New System.Windows.Forms.TextBox()
        Me.aktualisiere = New System.Windows.Forms.Button()
        Me.Button2_15 = New System.Windows.Forms.Button()
        Me.Button2_14 = New System.Windows.Forms.Button()
        Me.Button2_13 = New System.Windows.Forms.Button()
        Me.Button2_9 = New System.Windows.Forms.Button()
        Me.Button2_10 = New System.Windows.Forms.Button()
        Me.Button2_11 = New System.Windows.Forms.Button()
        Me.Button2_12 = New System.Windows.Forms.Button()
        Me.TB2_171 = New System.Windows.Forms.TextBox()
        Me.TB2_170 = New System.Windows.Forms.TextBox()
        Me.TB2_169 = New System.Windows.Forms.TextBox()
        Me.TB2_168 = New System.Windows.Forms.TextBox()
        Me.TB2_167 = New System.Windows.Forms.TextBox()
        Me.TB2_166 = New System.Windows.Forms.TextBox()
        Me.TB2_165 = New System.Windows.Forms.TextBox()
        Me.TB2_164 = New System.Windows.Forms.TextBox()
        Me.TB2_163 = New System.Windows.Forms.TextBox()
        Me.TextBox46 = New System.Windows.Forms.TextBox()
        Me.TextBox47 = New System.Windows.Forms.TextBox()
        Me.TextBox48 = New System.Windows.Forms.TextBox()
        Me.TextBox49 = New System.Windows.Forms.TextBox()
        Me.TextBox50 = New System.Windows.Forms.TextBox()
        Me.TextBox51 = New System.Windows.Forms.TextBox()
        Me.TextBox52 = New System.Windows.Forms.TextBox()
        Me.TextBox53 = New System.Windows.Forms.TextBox()
        Me.TextBox54 = New System.Windows.Forms.TextBox()
        Me.TB2_162 = New System.Windows.Forms.TextBox()
        Me.TB2_161 = New System.Windows.Forms.TextBox()
        Me.TB2_160 = New System.Windows.Forms.TextBox()
        Me.TB2_159 = New System.Windows.Forms.TextBox()
        Me.TB2_158 = New System.Windows.Forms.TextBox()
        Me.TB2_157 = New System.Windows.Forms.TextBox()
        Me.TB2_156 = New System.Windows.Forms.TextBox()
        Me.TB2_155 = New System.Windows.Forms.TextBox()
        Me.TB2_154 = New System.Windows.Forms.TextBox()
        Me.TextBox64 = New System.Windows.Forms.TextBox()
        Me.TextBox65 = New System.Windows.Forms.TextBox()
        Me.TextBox66 = New System.Windows.Forms.TextBox()
        Me.TextBox67 = New System.Windows.Forms.TextBox()
        Me.TextBox68 = New System.Windows.Forms.TextBox()
        Me.TextBox69 = New System.Windows.Forms.TextBox()
        Me.TextBox70 = New System.Windows.Forms.TextBox()
        Me.TextBox71 = New System.Windows.Forms.TextBox()
        Me.TextBox72 = New System.Windows.Forms.TextBox()
        Me.TB2_153 = New System.Windows.Forms.TextBox()
        Me.TB2_152 = New System.Windows.Forms.TextBox()
        Me.TB2_151 = New System.Windows.Forms.TextBox()
        Me.TB2_150 = New System.Windows.Forms.TextBox()
        Me.TB2_149 = New System.Windows.Forms.TextBox()
        Me.TB2_148 = New System.Windows.Forms.TextBox()
        Me.TB2_147 = New System.Windows.Forms.TextBox()
        Me.TB2_146 = New System.Windows.Forms.TextBox()
        Me.TB2_145 = New System.Windows.Forms.TextBox()
        Me.TextBox109 = New System.Windows.Forms.TextBox()
        Me.TextBox110 = New System.Windows.Forms.TextBox()
        Me.TextBox111 = New System.Windows.Forms.TextBox()
        Me.TextBox112 = New System.Windows.Forms.TextBox()
        Me.TextBox113 = New System.Windows.Forms.TextBox()
        Me.TextBox114 = New System.Windows.Forms.TextBox()
        Me.TextBox115 = New System.Windows.Forms.TextBox()
        Me.TextBox116 = New System.Windows.Forms.TextBox()
        Me.TextBox117 = New System.Windows.Forms.TextBox()
        Me.TB2_144 = New System.Windows.Forms.TextBox()
        Me.TB2_143 = New System.Windows.Forms.TextBox()
        Me.TB2_142 = New System.Windows.Forms.TextBox()
        Me.TB2_141 = New System.Windows.Forms.TextBox()
        Me.TB2_140 = New System.Windows.Forms.TextBox()
        Me.TB2_139 = New System.Windows.Forms.TextBox()
        Me.TB2_138 = New System.Windows.Forms.TextBox()
        Me.TB2_137 = New System.Windows.Forms.TextBox()
        Me.TB2_136 = New System.Windows.Forms.TextBox()
        Me.TextBox127 = New System.Windows.Forms.TextBox()
        Me.TextBox128 = New System.Windows.Forms.TextBox()
        Me.TextBox129 = New System.Windows.Forms.TextBox()
        Me.TextBox130 = New System.Windows.Forms.TextBox()
        Me.TextBox131 = New System.Windows.Forms.TextBox()
        Me.TextBox132 = New System.Windows.Forms.TextBox()
        Me.TextBox133 = New System.Windows.Forms.TextBox()
        Me.TextBox134 = New System.Windows.Forms.TextBox()
        Me.TextBox135 = New System.Windows.Forms.TextBox()
        Me.TB2_135 = New System.Windows.Forms.TextBox()
        Me.TB2_134 = New System.Windows.Forms.TextBox()
        Me.TB2_133 = New System.Windows.Forms.TextBox()
        Me.TB2_132 = New System.Windows.Forms.TextBox()
        Me.TB2_131 = New System.Windows.Forms.TextBox()
        Me.TB2_130 = New System.Windows.Forms.TextBox()
        Me.TB2_129 = New System.Windows.Forms.TextBox()
        Me.TB2_128 = New System.Windows.Forms.TextBox()
        Me.TB2_127 = New System.Windows.Forms.TextBox()
        Me.TextBox172 = New System.Windows.Forms.TextBox()
        Me.TextBox173 = New System.Windows.Forms.TextBox()
        Me.TextBox174 = New System.Windows.Forms.TextBox()
        Me.TextBox175 = New System.Windows.Forms.TextBox()
        Me.TextBox176 = New System.Windows.Forms.TextBox()
        Me.TextBox177 = New System.Windows.Forms.TextBox()
        Me.TextBox178 = New System.Windows.Forms.TextBox()
        Me.TextBox179 = New System.Windows.Forms.TextBox()
        Me.TextBox180 = New System.Windows.Forms.TextBox()
        Me.TB2_126 = New System.Windows.Forms.TextBox()
        Me.TB2_125 = New System.Windows.Forms.TextBox()
        Me.TB2_124 = New System.Windows.Forms.TextBox()
        Me.TB2_123 = New System.Windows.Forms.TextBox()
        Me.TB2_122 = New System.Windows.Forms.TextBox()
        Me.TB2_121 = New System.Windows.Forms.TextBox()
        Me.TB2_120 = New System.Windows.Forms.TextBox()
        Me.TB2_119 = New System.Windows.Forms.TextBox()
        Me.TB2_118 = New System.Windows.Forms.TextBox()
        Me.TextBox217 = New System.Windows.Forms.TextBox()
        Me.TextBox218 = New System.Windows.Forms.TextBox()
        Me.TextBox219 = New System.Windows.Forms.TextBox()
        Me.TextBox220 = New System.Windows.Forms.TextBox()
        Me.TextBox221 = New System.Windows.Forms.TextBox()
        Me.TextBox222 = New System.Windows.Forms.TextBox()
        Me.TextBox223 = New System.Windows.Forms.TextBox()
        Me.TextBox224 = New System.Windows.Forms.TextBox()
        Me.TextBox225 = New System.Windows.Forms.TextBox()
        Me.TB2_117 = New System.Windows.Forms.TextBox()
        Me.TB2_116 = New System.Windows.Forms.TextBox()
        Me.TB2_115 = New System.Windows.Forms.TextBox()
        Me.TB2_114 = New System.Windows.Forms.TextBox()
        Me.TB2_113 = New System.Windows.Forms.TextBox()
        Me.TB2_112 = New System.Windows.Forms.TextBox()
        Me.TB2_111 = New System.Windows.Forms.TextBox()
        Me.TB2_110 = New System.Windows.Forms.TextBox()
        Me.TB2_109 = New System.Windows.Forms.TextBox()
        Me.TextBox253 = New System.Windows.Forms.TextBox()
        Me.TextBox254 = New System.Windows.Forms.TextBox()
        Me.TextBox255 = New System.Windows.Forms.TextBox()
        Me.TextBox256 = New System.Windows.Forms.TextBox()
        Me.TextBox257 = New System.Windows.Forms.TextBox()
        Me.TextBox258 = New System.Windows.Forms.TextBox()
        Me.TextBox259 = New System.Windows.Forms.TextBox()
        Me.TextBox260 = New System.Windows.Forms.TextBox()
        Me.TextBox261 = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.NumericUpDown2_3 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown2_4 = New System.Windows.Forms.NumericUpDown()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown2 = New System.Windows.Forms.NumericUpDown()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.TB171 = New System.Windows.Forms.TextBox()
        Me.TB170 = New System.Windows.Forms.TextBox()
        Me.TB169 = New System.Windows.Forms.TextBox()
        Me.TB168 = New System.Windows.Forms.TextBox()
        Me.TB167 = New System.Windows.Forms.TextBox()
        Me.TB166 = New System.Windows.Forms.TextBox()
        Me.TB165 = New System.Windows.Forms.TextBox()
        Me.TB164 = New System.Windows.Forms.TextBox()
        Me.TB163 = New System.Windows.Forms.TextBox()
        Me.TextBox334 = New System.Windows.Forms.TextBox()
        Me.TextBox335 = New System.Windows.Forms.TextBox()
        Me.TextBox336 = New System.Windows.Forms.TextBox()
        Me.TextBox337 = New System.Windows.Forms.TextBox()
        Me.TextBox338 = New System.Windows.Forms.TextBox()
        Me.TextBox339 = New System.Windows.Forms.TextBox()
        Me.TextBox340 = New System.Windows.Forms.TextBox()
        Me.TextBox341 = New System.Windows.Forms.TextBox()
        Me.TextBox342 = New System.Windows.Forms.TextBox()
        Me.TB162 = New System.Windows.Forms.TextBox()
        Me.TB161 = New System.Windows.Forms.TextBox()
        Me.TB160 = New System.Windows.Forms.TextBox()
        Me.TB159 = New System.Windows.Forms.TextBox()
        Me.TB158 = New System.Windows.Forms.TextBox()
        Me.TB157 = New System.Windows.Forms.TextBox()
        Me.TB156 = New System.Windows.Forms.TextBox()
        Me.TB155 = New System.Windows.Forms.TextBox()
        Me.TB154 = New System.Windows.Forms.TextBox()
        Me.TextBox316 = New System.Windows.Forms.TextBox()
        Me.TextBox317 = New System.Windows.Forms.TextBox()
        Me.TextBox318 = New System.Windows.Forms.TextBox()
        Me.TextBox319 = New System.Windows.Forms.TextBox()
        Me.TextBox320 = New System.Windows.Forms.TextBox()
        Me.TextBox321 = New System.Windows.Forms.TextBox()
        Me.TextBox322 = New System.Windows.Forms.TextBox()
        Me.TextBox323 = New System.Windows.Forms.TextBox()
        Me.TextBox324 = New System.Windows.Forms.TextBox()
        Me.TB153 = New System.Windows.Forms.TextBox()
        Me.TB152 = New System.Windows.Forms.TextBox()
        Me.TB151 = New System.Windows.Forms.TextBox()
        Me.TB150 = New System.Windows.Forms.TextBox()
        Me.TB149 = New System.Windows.Forms.TextBox()
        Me.TB148 = New System.Windows.Forms.TextBox()
        Me.TB147 = New System.Windows.Forms.TextBox()
        Me.TB146 = New System.Windows.Forms.TextBox()
        Me.TB145 = New System.Windows.Forms.TextBox()
        Me.TextBox298 = New System.Windows.Forms.TextBox()
        Me.TextBox299 = New System.Windows.Forms.TextBox()
        Me.TextBox300 = New System.Windows.Forms.TextBox()
        Me.TextBox301 = New System.Windows.Forms.TextBox()
        Me.TextBox302 = New System.Windows.Forms.TextBox()
        Me.TextBox303 = New System.Windows.Forms.TextBox()
        Me.TextBox304 = New System.Windows.Forms.TextBox()
        Me.TextBox305 = New System.Windows.Forms.TextBox()
        Me.TextBox306 = New System.Windows.Forms.TextBox()
        Me.TB144 = New System.Windows.Forms.TextBox()
        Me.TB143 = New System.Windows.Forms.TextBox()
        Me.TB142 = New System.Windows.Forms.TextBox()
        Me.TB141 = New System.Windows.Forms.TextBox()
        Me.TB140 = New System.Windows.Forms.TextBox()
        Me.TB139 = New System.Windows.Forms.TextBox()
        Me.TB138 = New System.Windows.Forms.TextBox()
        Me.TB137 = New System.Windows.Forms.TextBox()
        Me.TB136 = New System.Windows.Forms.TextBox()
        Me.TextBox280 = New System.Windows.Forms.TextBox()
        Me.TextBox281 = New System.Windows.Forms.TextBox()
        Me.TextBox282 = New System.Windows.Forms.TextBox()
        Me.TextBox283 = New System.Windows.Forms.TextBox()
        Me.TextBox284 = New System.Windows.Forms.TextBox()
        Me.TextBox285 = New System.Windows.Forms.TextBox()
        Me.TextBox286 = New System.Windows.Forms.TextBox()
        Me.TextBox287 = New System.Windows.Forms.TextBox()
        Me.TextBox288 = New System.Windows.Forms.TextBox()
        Me.TB135 = New System.Windows.Forms.TextBox()
        Me.TB134 = New System.Windows.Forms.TextBox()
        Me.TB133 = New System.Windows.Forms.TextBox()
        Me.TB132 = New System.Windows.Forms.TextBox()
        Me.TB131 = New System.Windows.Forms.TextBox()
        Me.TB130 = New System.Windows.Forms.TextBox()
        Me.TB129 = New System.Windows.Forms.TextBox()
        Me.TB128 = New System.Windows.Forms.TextBox()
        Me.TB127 = New System.Windows.Forms.TextBox()
        Me.TextBox262 = New System.Windows.Forms.TextBox()
        Me.TextBox263 = New System.Windows.Forms.TextBox()
        Me.TextBox264 = New System.Windows.Forms.TextBox()
        Me.TextBox265 = New System.Windows.Forms.TextBox()
        Me.TextBox266 = New System.Windows.Forms.TextBox()
        Me.TextBox267 = New System.Windows.Forms.TextBox()
        Me.TextBox268 = New System.Windows.Forms.TextBox()
        Me.TextBox269 = New System.Windows.Forms.TextBox()
        Me.TextBox270 = New System.Windows.Forms.TextBox()
        Me.TB126 = New System.Windows.Forms.TextBox()
        Me.TB125 = New System.Windows.Forms.TextBox()
        Me.TB124 = New System.Windows.Forms.TextBox()
        Me.TB123 = New System.Windows.Forms.TextBox()
        Me.TB122 = New System.Windows.Forms.TextBox()
        Me.TB121 = New System.Windows.Forms.TextBox()
        Me.TB120 = New System.Windows.Forms.TextBox()
        Me.TB119 = New System.Windows.Forms.TextBox()
        Me.TB118 = New System.Windows.Forms.TextBox()
        Me.TextBox244 = New System.Windows.Forms.TextBox()
        Me.TextBox245 = New System.Windows.Forms.TextBox()
        Me.TextBox246 = New System.Windows.Forms.TextBox()
        Me.TextBox247 = New System.Windows.Forms.TextBox()
        Me.TextBox248 = New System.Windows.Forms.TextBox()
        Me.TextBox249 = New System.Windows.Forms.TextBox()
        Me.TextBox250 = New System.Windows.Forms.TextBox()
        Me.TextBox251 = New System.Windows.Forms.TextBox()
        Me.TextBox252 = New System.Windows.Forms.TextBox()
        Me.TB117 = New System.Windows.Forms.TextBox()
        Me.TB116 = New System.Windows.Forms.TextBox()
        Me.TB115 = New System.Windows.Forms.TextBox()
        Me.TB114 = New System.Windows.Forms.TextBox()
        Me.TB113 = New System.Windows.Forms.TextBox()
        Me.TB112 = New System.Windows.Forms.TextBox()
        Me.TB111 = New System.Windows.Forms.TextBox()
        Me.TB110 = New System.Windows.Forms.TextBox()
        Me.TB109 = New System.Windows.Forms.TextBox()
        Me.TextBox226 = New System.Windows.Forms.TextBox()
        Me.TextBox227 = New System.Windows.Forms.TextBox()
        Me.TextBox228 = New System.Windows.Forms.TextBox()
        Me.TextBox229 = New System.Windows.Forms.TextBox()
        Me.TextBox230 = New System.Windows.Forms.TextBox()
        Me.TextBox231 = New System.Windows.Forms.TextBox()
        Me.TextBox232 = New System.Windows.Forms.TextBox()
        Me.TextBox233 = New System.Windows.Forms.TextBox()
        Me.TextBox234 = New System.Windows.Forms.TextBox()
        Me.TextBox353 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.NumericUpDown3 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown4 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown5 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown6 = New System.Windows.Forms.NumericUpDown()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.CheckBox4 = New System.Windows.Forms.CheckBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        CType(Me.NumericUpDown2_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown2_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.SpringGreen
        Me.Button6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button6.Location = New System.Drawing.Point(1186, 51)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(167, 23)
        Me.Button6.TabIndex = 195
        Me.Button6.Text = "berechnen"
        Me.Button6.UseVisualStyleBackColor = False
        '
        'TBAnzahlReihen
        '
        Me.TBAnzahlReihen.Location = New System.Drawing.Point(12, 597)
        Me.TBAnzahlReihen.Name = "TBAnzahlReihen"
        Me.TBAnzahlReihen.ReadOnly = True
        Me.TBAnzahlReihen.Size = New System.Drawing.Size(171, 20)
        Me.TBAnzahlReihen.TabIndex = 191
        Me.TBAnzahlReihen.Text = "Anzahl Reihen :"
        '
        'ListBox1
        '
        Me.ListBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox1.ItemHeight = 16
        Me.ListBox1.Location = New System.Drawing.Point(13, 48)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(171, 548)
        Me.ListBox1.TabIndex = 190
        '
        'ListBox2
        '
        Me.ListBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox2.HorizontalScrollbar = True
        Me.ListBox2.ItemHeight = 16
        Me.ListBox2.Location = New System.Drawing.Point(1186, 80)
        Me.ListBox2.Name = "ListBox2"
        Me.ListBox2.Size = New System.Drawing.Size(167, 276)
        Me.ListBox2.TabIndex = 193
        '
        'TBAnzahlReihen2
        '
        Me.TBAnzahlReihen2.Location = New System.Drawing.Point(1187, 356)
        Me.TBAnzahlReihen2.Name = "TBAnzahlReihen2"
        Me.TBAnzahlReihen2.ReadOnly = True
        Me.TBAnzahlReihen2.Size = New System.Drawing.Size(167, 20)
        Me.TBAnzahlReihen2.TabIndex = 194
        Me.TBAnzahlReihen2.Text = "Anzahl Reihen :"
        '
        'aktualisiere
        '
        Me.aktualisiere.BackColor = System.Drawing.Color.SpringGreen
        Me.aktualisiere.Cursor = System.Windows.Forms.Cursors.Hand
        Me.aktualisiere.Image = CType(resources.GetObject("aktualisiere.Image"), System.Drawing.Image)
        Me.aktualisiere.Location = New System.Drawing.Point(13, 19)
        Me.aktualisiere.Name = "aktualisiere"
        Me.aktualisiere.Size = New System.Drawing.Size(40, 23)
        Me.aktualisiere.TabIndex = 192
        Me.aktualisiere.UseVisualStyleBackColor = False
        '
        'Button2_15
        '
        Me.Button2_15.Location = New System.Drawing.Point(518, 545)
        Me.Button2_15.Name = "Button2_15"
        Me.Button2_15.Size = New System.Drawing.Size(42, 51)
        Me.Button2_15.TabIndex = 747
        Me.Button2_15.Text = "13 ->>"
        Me.Button2_15.UseVisualStyleBackColor = True
        '
        'Button2_14
        '
        Me.Button2_14.Location = New System.Drawing.Point(518, 462)
        Me.Button2_14.Name = "Button2_14"
        Me.Button2_14.Size = New System.Drawing.Size(42, 51)
        Me.Button2_14.TabIndex = 746
        Me.Button2_14.Text = "2/12 ->>"
        Me.Button2_14.UseVisualStyleBackColor = True
        '
        'Button2_13
        '
        Me.Button2_13.Location = New System.Drawing.Point(515, 379)
        Me.Button2_13.Name = "Button2_13"
        Me.Button2_13.Size = New System.Drawing.Size(42, 51)
        Me.Button2_13.TabIndex = 745
        Me.Button2_13.Text = "9-11 ->>"
        Me.Button2_13.UseVisualStyleBackColor = True
        '
        'Button2_9
        '
        Me.Button2_9.Location = New System.Drawing.Point(516, 296)
        Me.Button2_9.Name = "Button2_9"
        Me.Button2_9.Size = New System.Drawing.Size(42, 51)
        Me.Button2_9.TabIndex = 744
        Me.Button2_9.Text = "8/10 ->>"
        Me.Button2_9.UseVisualStyleBackColor = True
        '
        'Button2_10
        '
        Me.Button2_10.Location = New System.Drawing.Point(516, 213)
        Me.Button2_10.Name = "Button2_10"
        Me.Button2_10.Size = New System.Drawing.Size(40, 51)
        Me.Button2_10.TabIndex = 743
        Me.Button2_10.Text = "5/7 ->>"
        Me.Button2_10.UseVisualStyleBackColor = True
        '
        'Button2_11
        '
        Me.Button2_11.Location = New System.Drawing.Point(516, 130)
        Me.Button2_11.Name = "Button2_11"
        Me.Button2_11.Size = New System.Drawing.Size(40, 51)
        Me.Button2_11.TabIndex = 742
        Me.Button2_11.Text = "4/6 ->>"
        Me.Button2_11.UseVisualStyleBackColor = True
        '
        'Button2_12
        '
        Me.Button2_12.Location = New System.Drawing.Point(515, 47)
        Me.Button2_12.Name = "Button2_12"
        Me.Button2_12.Size = New System.Drawing.Size(40, 51)
        Me.Button2_12.TabIndex = 741
        Me.Button2_12.Text = "1/3 ->>"
        Me.Button2_12.UseVisualStyleBackColor = True
        '
        'TB2_171
        '
        Me.TB2_171.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB2_171.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB2_171.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB2_171.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB2_171.ForeColor = System.Drawing.Color.Black
        Me.TB2_171.Location = New System.Drawing.Point(767, 545)
        Me.TB2_171.Multiline = True
        Me.TB2_171.Name = "TB2_171"
        Me.TB2_171.Size = New System.Drawing.Size(22, 51)
        Me.TB2_171.TabIndex = 740
        Me.TB2_171.Tag = "569"
        Me.TB2_171.Text = "2"
        Me.TB2_171.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB2_170
        '
        Me.TB2_170.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB2_170.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB2_170.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB2_170.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB2_170.ForeColor = System.Drawing.Color.Black
        Me.TB2_170.Location = New System.Drawing.Point(741, 545)
        Me.TB2_170.Multiline = True
        Me.TB2_170.Name = "TB2_170"
        Me.TB2_170.Size = New System.Drawing.Size(22, 51)
        Me.TB2_170.TabIndex = 739
        Me.TB2_170.Tag = "568"
        Me.TB2_170.Text = "2"
        Me.TB2_170.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB2_169
        '
        Me.TB2_169.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB2_169.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB2_169.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB2_169.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB2_169.ForeColor = System.Drawing.Color.Black
        Me.TB2_169.Location = New System.Drawing.Point(716, 545)
        Me.TB2_169.Multiline = True
        Me.TB2_169.Name = "TB2_169"
        Me.TB2_169.Size = New System.Drawing.Size(22, 51)
        Me.TB2_169.TabIndex = 738
        Me.TB2_169.Tag = "567"
        Me.TB2_169.Text = "2"
        Me.TB2_169.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB2_168
        '
        Me.TB2_168.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB2_168.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB2_168.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB2_168.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB2_168.ForeColor = System.Drawing.Color.Black
        Me.TB2_168.Location = New System.Drawing.Point(691, 545)
        Me.TB2_168.Multiline = True
        Me.TB2_168.Name = "TB2_168"
        Me.TB2_168.Size = New System.Drawing.Size(22, 51)
        Me.TB2_168.TabIndex = 737
        Me.TB2_168.Tag = "566"
        Me.TB2_168.Text = "0"
        Me.TB2_168.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB2_167
        '
        Me.TB2_167.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB2_167.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB2_167.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB2_167.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB2_167.ForeColor = System.Drawing.Color.Black
        Me.TB2_167.Location = New System.Drawing.Point(666, 545)
        Me.TB2_167.Multiline = True
        Me.TB2_167.Name = "TB2_167"
        Me.TB2_167.Size = New System.Drawing.Size(22, 51)
        Me.TB2_167.TabIndex = 736
        Me.TB2_167.Tag = "565"
        Me.TB2_167.Text = "0"
        Me.TB2_167.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB2_166
        '
        Me.TB2_166.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB2_166.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB2_166.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB2_166.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB2_166.ForeColor = System.Drawing.Color.Black
        Me.TB2_166.Location = New System.Drawing.Point(641, 545)
        Me.TB2_166.Multiline = True
        Me.TB2_166.Name = "TB2_166"
        Me.TB2_166.Size = New System.Drawing.Size(22, 51)
        Me.TB2_166.TabIndex = 735
        Me.TB2_166.Tag = "564"
        Me.TB2_166.Text = "0"
        Me.TB2_166.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB2_165
        '
        Me.TB2_165.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB2_165.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB2_165.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB2_165.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB2_165.ForeColor = System.Drawing.Color.Black
        Me.TB2_165.Location = New System.Drawing.Point(617, 545)
        Me.TB2_165.Multiline = True
        Me.TB2_165.Name = "TB2_165"
        Me.TB2_165.Size = New System.Drawing.Size(22, 51)
        Me.TB2_165.TabIndex = 734
        Me.TB2_165.Tag = "563"
        Me.TB2_165.Text = "1"
        Me.TB2_165.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB2_164
        '
        Me.TB2_164.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB2_164.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB2_164.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB2_164.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB2_164.ForeColor = System.Drawing.Color.Black
        Me.TB2_164.Location = New System.Drawing.Point(592, 545)
        Me.TB2_164.Multiline = True
        Me.TB2_164.Name = "TB2_164"
        Me.TB2_164.Size = New System.Drawing.Size(22, 51)
        Me.TB2_164.TabIndex = 733
        Me.TB2_164.Tag = "562"
        Me.TB2_164.Text = "1"
        Me.TB2_164.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB2_163
        '
        Me.TB2_163.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB2_163.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB2_163.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB2_163.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB2_163.ForeColor = System.Drawing.Color.Black
        Me.TB2_163.Location = New System.Drawing.Point(566, 545)
        Me.TB2_163.Multiline = True
        Me.TB2_163.Name = "TB2_163"
        Me.TB2_163.Size = New System.Drawing.Size(22, 51)
        Me.TB2_163.TabIndex = 732
        Me.TB2_163.Tag = "561"
        Me.TB2_163.Text = "1"
        Me.TB2_163.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox46
        '
        Me.TextBox46.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox46.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox46.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox46.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox46.ForeColor = System.Drawing.Color.White
        Me.TextBox46.Location = New System.Drawing.Point(765, 519)
        Me.TextBox46.Name = "TextBox46"
        Me.TextBox46.Size = New System.Drawing.Size(24, 23)
        Me.TextBox46.TabIndex = 731
        Me.TextBox46.Text = "9"
        Me.TextBox46.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox47
        '
        Me.TextBox47.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox47.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox47.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox47.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox47.ForeColor = System.Drawing.Color.White
        Me.TextBox47.Location = New System.Drawing.Point(740, 519)
        Me.TextBox47.Name = "TextBox47"
        Me.TextBox47.Size = New System.Drawing.Size(24, 23)
        Me.TextBox47.TabIndex = 730
        Me.TextBox47.Text = "8"
        Me.TextBox47.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox48
        '
        Me.TextBox48.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox48.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox48.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox48.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox48.ForeColor = System.Drawing.Color.White
        Me.TextBox48.Location = New System.Drawing.Point(715, 519)
        Me.TextBox48.Name = "TextBox48"
        Me.TextBox48.Size = New System.Drawing.Size(24, 23)
        Me.TextBox48.TabIndex = 729
        Me.TextBox48.Text = "7"
        Me.TextBox48.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox49
        '
        Me.TextBox49.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox49.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox49.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox49.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox49.ForeColor = System.Drawing.Color.White
        Me.TextBox49.Location = New System.Drawing.Point(690, 519)
        Me.TextBox49.Name = "TextBox49"
        Me.TextBox49.Size = New System.Drawing.Size(24, 23)
        Me.TextBox49.TabIndex = 728
        Me.TextBox49.Text = "6"
        Me.TextBox49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox50
        '
        Me.TextBox50.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox50.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox50.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox50.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox50.ForeColor = System.Drawing.Color.White
        Me.TextBox50.Location = New System.Drawing.Point(665, 519)
        Me.TextBox50.Name = "TextBox50"
        Me.TextBox50.Size = New System.Drawing.Size(24, 23)
        Me.TextBox50.TabIndex = 727
        Me.TextBox50.Text = "5"
        Me.TextBox50.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox51
        '
        Me.TextBox51.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox51.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox51.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox51.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox51.ForeColor = System.Drawing.Color.White
        Me.TextBox51.Location = New System.Drawing.Point(640, 519)
        Me.TextBox51.Name = "TextBox51"
        Me.TextBox51.Size = New System.Drawing.Size(24, 23)
        Me.TextBox51.TabIndex = 726
        Me.TextBox51.Text = "4"
        Me.TextBox51.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox52
        '
        Me.TextBox52.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox52.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox52.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox52.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox52.ForeColor = System.Drawing.Color.White
        Me.TextBox52.Location = New System.Drawing.Point(615, 519)
        Me.TextBox52.Name = "TextBox52"
        Me.TextBox52.Size = New System.Drawing.Size(24, 23)
        Me.TextBox52.TabIndex = 725
        Me.TextBox52.Text = "3"
        Me.TextBox52.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox53
        '
        Me.TextBox53.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox53.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox53.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox53.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox53.ForeColor = System.Drawing.Color.White
        Me.TextBox53.Location = New System.Drawing.Point(590, 519)
        Me.TextBox53.Name = "TextBox53"
        Me.TextBox53.Size = New System.Drawing.Size(24, 23)
        Me.TextBox53.TabIndex = 724
        Me.TextBox53.Text = "2"
        Me.TextBox53.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox54
        '
        Me.TextBox54.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox54.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox54.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox54.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox54.ForeColor = System.Drawing.Color.White
        Me.TextBox54.Location = New System.Drawing.Point(565, 519)
        Me.TextBox54.Name = "TextBox54"
        Me.TextBox54.Size = New System.Drawing.Size(24, 23)
        Me.TextBox54.TabIndex = 723
        Me.TextBox54.Text = "1"
        Me.TextBox54.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB2_162
        '
        Me.TB2_162.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB2_162.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB2_162.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB2_162.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB2_162.ForeColor = System.Drawing.Color.Black
        Me.TB2_162.Location = New System.Drawing.Point(766, 462)
        Me.TB2_162.Multiline = True
        Me.TB2_162.Name = "TB2_162"
        Me.TB2_162.Size = New System.Drawing.Size(22, 51)
        Me.TB2_162.TabIndex = 722
        Me.TB2_162.Tag = "559"
        Me.TB2_162.Text = "22"
        Me.TB2_162.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB2_161
        '
        Me.TB2_161.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB2_161.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB2_161.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB2_161.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB2_161.ForeColor = System.Drawing.Color.Black
        Me.TB2_161.Location = New System.Drawing.Point(740, 462)
        Me.TB2_161.Multiline = True
        Me.TB2_161.Name = "TB2_161"
        Me.TB2_161.Size = New System.Drawing.Size(22, 51)
        Me.TB2_161.TabIndex = 721
        Me.TB2_161.Tag = "558"
        Me.TB2_161.Text = "20"
        Me.TB2_161.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB2_160
        '
        Me.TB2_160.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB2_160.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB2_160.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB2_160.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB2_160.ForeColor = System.Drawing.Color.Black
        Me.TB2_160.Location = New System.Drawing.Point(715, 462)
        Me.TB2_160.Multiline = True
        Me.TB2_160.Name = "TB2_160"
        Me.TB2_160.Size = New System.Drawing.Size(22, 51)
        Me.TB2_160.TabIndex = 720
        Me.TB2_160.Tag = "557"
        Me.TB2_160.Text = "21"
        Me.TB2_160.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB2_159
        '
        Me.TB2_159.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB2_159.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB2_159.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB2_159.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB2_159.ForeColor = System.Drawing.Color.Black
        Me.TB2_159.Location = New System.Drawing.Point(690, 462)
        Me.TB2_159.Multiline = True
        Me.TB2_159.Name = "TB2_159"
        Me.TB2_159.Size = New System.Drawing.Size(22, 51)
        Me.TB2_159.TabIndex = 719
        Me.TB2_159.Tag = "556"
        Me.TB2_159.Text = "02"
        Me.TB2_159.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB2_158
        '
        Me.TB2_158.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB2_158.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB2_158.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB2_158.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB2_158.ForeColor = System.Drawing.Color.Black
        Me.TB2_158.Location = New System.Drawing.Point(665, 462)
        Me.TB2_158.Multiline = True
        Me.TB2_158.Name = "TB2_158"
        Me.TB2_158.Size = New System.Drawing.Size(22, 51)
        Me.TB2_158.TabIndex = 718
        Me.TB2_158.Tag = "555"
        Me.TB2_158.Text = "00"
        Me.TB2_158.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB2_157
        '
        Me.TB2_157.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB2_157.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB2_157.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB2_157.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB2_157.ForeColor = System.Drawing.Color.Black
        Me.TB2_157.Location = New System.Drawing.Point(640, 462)
        Me.TB2_157.Multiline = True
        Me.TB2_157.Name = "TB2_157"
        Me.TB2_157.Size = New System.Drawing.Size(22, 51)
        Me.TB2_157.TabIndex = 717
        Me.TB2_157.Tag = "554"
        Me.TB2_157.Text = "01"
        Me.TB2_157.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB2_156
        '
        Me.TB2_156.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB2_156.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB2_156.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB2_156.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB2_156.ForeColor = System.Drawing.Color.Black
        Me.TB2_156.Location = New System.Drawing.Point(616, 462)
        Me.TB2_156.Multiline = True
        Me.TB2_156.Name = "TB2_156"
        Me.TB2_156.Size = New System.Drawing.Size(22, 51)
        Me.TB2_156.TabIndex = 716
        Me.TB2_156.Tag = "553"
        Me.TB2_156.Text = "12"
        Me.TB2_156.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB2_155
        '
        Me.TB2_155.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB2_155.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB2_155.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB2_155.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB2_155.ForeColor = System.Drawing.Color.Black
        Me.TB2_155.Location = New System.Drawing.Point(591, 462)
        Me.TB2_155.Multiline = True
        Me.TB2_155.Name = "TB2_155"
        Me.TB2_155.Size = New System.Drawing.Size(22, 51)
        Me.TB2_155.TabIndex = 715
        Me.TB2_155.Tag = "552"
        Me.TB2_155.Text = "10"
        Me.TB2_155.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB2_154
        '
        Me.TB2_154.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB2_154.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB2_154.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB2_154.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB2_154.ForeColor = System.Drawing.Color.Black
        Me.TB2_154.Location = New System.Drawing.Point(565, 462)
        Me.TB2_154.Multiline = True
        Me.TB2_154.Name = "TB2_154"
        Me.TB2_154.Size = New System.Drawing.Size(22, 51)
        Me.TB2_154.TabIndex = 714
        Me.TB2_154.Tag = "551"
        Me.TB2_154.Text = "11"
        Me.TB2_154.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox64
        '
        Me.TextBox64.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox64.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox64.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox64.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox64.ForeColor = System.Drawing.Color.White
        Me.TextBox64.Location = New System.Drawing.Point(764, 436)
        Me.TextBox64.Name = "TextBox64"
        Me.TextBox64.Size = New System.Drawing.Size(24, 23)
        Me.TextBox64.TabIndex = 713
        Me.TextBox64.Text = "9"
        Me.TextBox64.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox65
        '
        Me.TextBox65.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox65.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox65.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox65.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox65.ForeColor = System.Drawing.Color.White
        Me.TextBox65.Location = New System.Drawing.Point(739, 436)
        Me.TextBox65.Name = "TextBox65"
        Me.TextBox65.Size = New System.Drawing.Size(24, 23)
        Me.TextBox65.TabIndex = 712
        Me.TextBox65.Text = "8"
        Me.TextBox65.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox66
        '
        Me.TextBox66.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox66.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox66.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox66.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox66.ForeColor = System.Drawing.Color.White
        Me.TextBox66.Location = New System.Drawing.Point(714, 436)
        Me.TextBox66.Name = "TextBox66"
        Me.TextBox66.Size = New System.Drawing.Size(24, 23)
        Me.TextBox66.TabIndex = 711
        Me.TextBox66.Text = "7"
        Me.TextBox66.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox67
        '
        Me.TextBox67.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox67.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox67.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox67.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox67.ForeColor = System.Drawing.Color.White
        Me.TextBox67.Location = New System.Drawing.Point(689, 436)
        Me.TextBox67.Name = "TextBox67"
        Me.TextBox67.Size = New System.Drawing.Size(24, 23)
        Me.TextBox67.TabIndex = 710
        Me.TextBox67.Text = "6"
        Me.TextBox67.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox68
        '
        Me.TextBox68.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox68.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox68.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox68.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox68.ForeColor = System.Drawing.Color.White
        Me.TextBox68.Location = New System.Drawing.Point(664, 436)
        Me.TextBox68.Name = "TextBox68"
        Me.TextBox68.Size = New System.Drawing.Size(24, 23)
        Me.TextBox68.TabIndex = 709
        Me.TextBox68.Text = "5"
        Me.TextBox68.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox69
        '
        Me.TextBox69.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox69.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox69.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox69.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox69.ForeColor = System.Drawing.Color.White
        Me.TextBox69.Location = New System.Drawing.Point(639, 436)
        Me.TextBox69.Name = "TextBox69"
        Me.TextBox69.Size = New System.Drawing.Size(24, 23)
        Me.TextBox69.TabIndex = 708
        Me.TextBox69.Text = "4"
        Me.TextBox69.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox70
        '
        Me.TextBox70.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox70.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox70.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox70.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox70.ForeColor = System.Drawing.Color.White
        Me.TextBox70.Location = New System.Drawing.Point(614, 436)
        Me.TextBox70.Name = "TextBox70"
        Me.TextBox70.Size = New System.Drawing.Size(24, 23)
        Me.TextBox70.TabIndex = 707
        Me.TextBox70.Text = "3"
        Me.TextBox70.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox71
        '
        Me.TextBox71.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox71.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox71.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox71.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox71.ForeColor = System.Drawing.Color.White
        Me.TextBox71.Location = New System.Drawing.Point(589, 436)
        Me.TextBox71.Name = "TextBox71"
        Me.TextBox71.Size = New System.Drawing.Size(24, 23)
        Me.TextBox71.TabIndex = 706
        Me.TextBox71.Text = "2"
        Me.TextBox71.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox72
        '
        Me.TextBox72.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox72.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox72.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox72.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox72.ForeColor = System.Drawing.Color.White
        Me.TextBox72.Location = New System.Drawing.Point(564, 436)
        Me.TextBox72.Name = "TextBox72"
        Me.TextBox72.Size = New System.Drawing.Size(24, 23)
        Me.TextBox72.TabIndex = 705
        Me.TextBox72.Text = "1"
        Me.TextBox72.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB2_153
        '
        Me.TB2_153.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB2_153.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB2_153.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB2_153.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB2_153.ForeColor = System.Drawing.Color.Black
        Me.TB2_153.Location = New System.Drawing.Point(766, 379)
        Me.TB2_153.Multiline = True
        Me.TB2_153.Name = "TB2_153"
        Me.TB2_153.Size = New System.Drawing.Size(22, 51)
        Me.TB2_153.TabIndex = 704
        Me.TB2_153.Tag = "549"
        Me.TB2_153.Text = "22"
        Me.TB2_153.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB2_152
        '
        Me.TB2_152.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB2_152.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB2_152.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB2_152.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB2_152.ForeColor = System.Drawing.Color.Black
        Me.TB2_152.Location = New System.Drawing.Point(740, 379)
        Me.TB2_152.Multiline = True
        Me.TB2_152.Name = "TB2_152"
        Me.TB2_152.Size = New System.Drawing.Size(22, 51)
        Me.TB2_152.TabIndex = 703
        Me.TB2_152.Tag = "548"
        Me.TB2_152.Text = "20"
        Me.TB2_152.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB2_151
        '
        Me.TB2_151.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB2_151.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB2_151.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB2_151.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB2_151.ForeColor = System.Drawing.Color.Black
        Me.TB2_151.Location = New System.Drawing.Point(715, 379)
        Me.TB2_151.Multiline = True
        Me.TB2_151.Name = "TB2_151"
        Me.TB2_151.Size = New System.Drawing.Size(22, 51)
        Me.TB2_151.TabIndex = 702
        Me.TB2_151.Tag = "547"
        Me.TB2_151.Text = "21"
        Me.TB2_151.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB2_150
        '
        Me.TB2_150.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB2_150.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB2_150.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB2_150.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB2_150.ForeColor = System.Drawing.Color.Black
        Me.TB2_150.Location = New System.Drawing.Point(690, 379)
        Me.TB2_150.Multiline = True
        Me.TB2_150.Name = "TB2_150"
        Me.TB2_150.Size = New System.Drawing.Size(22, 51)
        Me.TB2_150.TabIndex = 701
        Me.TB2_150.Tag = "546"
        Me.TB2_150.Text = "02"
        Me.TB2_150.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB2_149
        '
        Me.TB2_149.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB2_149.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB2_149.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB2_149.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB2_149.ForeColor = System.Drawing.Color.Black
        Me.TB2_149.Location = New System.Drawing.Point(665, 379)
        Me.TB2_149.Multiline = True
        Me.TB2_149.Name = "TB2_149"
        Me.TB2_149.Size = New System.Drawing.Size(22, 51)
        Me.TB2_149.TabIndex = 700
        Me.TB2_149.Tag = "545"
        Me.TB2_149.Text = "00"
        Me.TB2_149.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB2_148
        '
        Me.TB2_148.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB2_148.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB2_148.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB2_148.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB2_148.ForeColor = System.Drawing.Color.Black
        Me.TB2_148.Location = New System.Drawing.Point(640, 379)
        Me.TB2_148.Multiline = True
        Me.TB2_148.Name = "TB2_148"
        Me.TB2_148.Size = New System.Drawing.Size(22, 51)
        Me.TB2_148.TabIndex = 699
        Me.TB2_148.Tag = "544"
        Me.TB2_148.Text = "01"
        Me.TB2_148.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB2_147
        '
        Me.TB2_147.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB2_147.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB2_147.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB2_147.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB2_147.ForeColor = System.Drawing.Color.Black
        Me.TB2_147.Location = New System.Drawing.Point(616, 379)
        Me.TB2_147.Multiline = True
        Me.TB2_147.Name = "TB2_147"
        Me.TB2_147.Size = New System.Drawing.Size(22, 51)
        Me.TB2_147.TabIndex = 698
        Me.TB2_147.Tag = "543"
        Me.TB2_147.Text = "12"
        Me.TB2_147.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB2_146
        '
        Me.TB2_146.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB2_146.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB2_146.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB2_146.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB2_146.ForeColor = System.Drawing.Color.Black
        Me.TB2_146.Location = New System.Drawing.Point(591, 379)
        Me.TB2_146.Multiline = True
        Me.TB2_146.Name = "TB2_146"
        Me.TB2_146.Size = New System.Drawing.Size(22, 51)
        Me.TB2_146.TabIndex = 697
        Me.TB2_146.Tag = "542"
        Me.TB2_146.Text = "10"
        Me.TB2_146.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB2_145
        '
        Me.TB2_145.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB2_145.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB2_145.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB2_145.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB2_145.ForeColor = System.Drawing.Color.Black
        Me.TB2_145.Location = New System.Drawing.Point(565, 379)
        Me.TB2_145.Multiline = True
        Me.TB2_145.Name = "TB2_145"
        Me.TB2_145.Size = New System.Drawing.Size(22, 51)
        Me.TB2_145.TabIndex = 696
        Me.TB2_145.Tag = "541"
        Me.TB2_145.Text = "11"
        Me.TB2_145.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox109
        '
        Me.TextBox109.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox109.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox109.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox109.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox109.ForeColor = System.Drawing.Color.White
        Me.TextBox109.Location = New System.Drawing.Point(764, 353)
        Me.TextBox109.Name = "TextBox109"
        Me.TextBox109.Size = New System.Drawing.Size(24, 23)
        Me.TextBox109.TabIndex = 695
        Me.TextBox109.Text = "9"
        Me.TextBox109.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox110
        '
        Me.TextBox110.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox110.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox110.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox110.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox110.ForeColor = System.Drawing.Color.White
        Me.TextBox110.Location = New System.Drawing.Point(739, 353)
        Me.TextBox110.Name = "TextBox110"
        Me.TextBox110.Size = New System.Drawing.Size(24, 23)
        Me.TextBox110.TabIndex = 694
        Me.TextBox110.Text = "8"
        Me.TextBox110.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox111
        '
        Me.TextBox111.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox111.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox111.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox111.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox111.ForeColor = System.Drawing.Color.White
        Me.TextBox111.Location = New System.Drawing.Point(714, 353)
        Me.TextBox111.Name = "TextBox111"
        Me.TextBox111.Size = New System.Drawing.Size(24, 23)
        Me.TextBox111.TabIndex = 693
        Me.TextBox111.Text = "7"
        Me.TextBox111.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox112
        '
        Me.TextBox112.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox112.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox112.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox112.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox112.ForeColor = System.Drawing.Color.White
        Me.TextBox112.Location = New System.Drawing.Point(689, 353)
        Me.TextBox112.Name = "TextBox112"
        Me.TextBox112.Size = New System.Drawing.Size(24, 23)
        Me.TextBox112.TabIndex = 692
        Me.TextBox112.Text = "6"
        Me.TextBox112.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox113
        '
        Me.TextBox113.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox113.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox113.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox113.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
    End Sub
End Class
