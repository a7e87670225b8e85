Partial Class Lotto_to_Toto
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Lotto_to_Toto))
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
        Me.Button_6 = New System.Windows.Forms.Button()
        Me.TBAnzahlReihen = New System.Windows.Forms.TextBox()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.ListBox2 = New System.Windows.Forms.ListBox()
        Me.TBAnzahlReihen2 = New System.Windows.Forms.TextBox()
        Me.aktualisiere = New System.Windows.Forms.Button()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.Button39 = New System.Windows.Forms.Button()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.Button38 = New System.Windows.Forms.Button()
        Me.Button37 = New System.Windows.Forms.Button()
        Me.Button36 = New System.Windows.Forms.Button()
        Me.Button35 = New System.Windows.Forms.Button()
        Me.Button34 = New System.Windows.Forms.Button()
        Me.Button33 = New System.Windows.Forms.Button()
        Me.Button32 = New System.Windows.Forms.Button()
        Me.Button31 = New System.Windows.Forms.Button()
        Me.Button30 = New System.Windows.Forms.Button()
        Me.Button29 = New System.Windows.Forms.Button()
        Me.Button28 = New System.Windows.Forms.Button()
        Me.Button27 = New System.Windows.Forms.Button()
        Me.Button26 = New System.Windows.Forms.Button()
        Me.Button25 = New System.Windows.Forms.Button()
        Me.Button24 = New System.Windows.Forms.Button()
        Me.Button23 = New System.Windows.Forms.Button()
        Me.Button22 = New System.Windows.Forms.Button()
        Me.Button21 = New System.Windows.Forms.Button()
        Me.Button20 = New System.Windows.Forms.Button()
        Me.Button19 = New System.Windows.Forms.Button()
        Me.Button18 = New System.Windows.Forms.Button()
        Me.Button17 = New System.Windows.Forms.Button()
        Me.Button16 = New System.Windows.Forms.Button()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.TextBox13 = New System.Windows.Forms.TextBox()
        Me.TextBox12 = New System.Windows.Forms.TextBox()
        Me.TextBox11 = New System.Windows.Forms.TextBox()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Button48 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'TB171
        '
        Me.TB171.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB171.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB171.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB171.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB171.ForeColor = System.Drawing.Color.Black
        Me.TB171.Location = New System.Drawing.Point(492, 579)
        Me.TB171.Multiline = True
        Me.TB171.Name = "TB171"
        Me.TB171.ReadOnly = True
        Me.TB171.Size = New System.Drawing.Size(22, 51)
        Me.TB171.TabIndex = 582
        Me.TB171.Tag = "569"
        Me.TB171.Text = "22"
        Me.TB171.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB170
        '
        Me.TB170.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB170.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB170.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB170.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB170.ForeColor = System.Drawing.Color.Black
        Me.TB170.Location = New System.Drawing.Point(466, 579)
        Me.TB170.Multiline = True
        Me.TB170.Name = "TB170"
        Me.TB170.ReadOnly = True
        Me.TB170.Size = New System.Drawing.Size(22, 51)
        Me.TB170.TabIndex = 581
        Me.TB170.Tag = "568"
        Me.TB170.Text = "20"
        Me.TB170.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB169
        '
        Me.TB169.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB169.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB169.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB169.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB169.ForeColor = System.Drawing.Color.Black
        Me.TB169.Location = New System.Drawing.Point(441, 579)
        Me.TB169.Multiline = True
        Me.TB169.Name = "TB169"
        Me.TB169.ReadOnly = True
        Me.TB169.Size = New System.Drawing.Size(22, 51)
        Me.TB169.TabIndex = 580
        Me.TB169.Tag = "567"
        Me.TB169.Text = "21"
        Me.TB169.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB168
        '
        Me.TB168.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB168.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB168.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB168.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB168.ForeColor = System.Drawing.Color.Black
        Me.TB168.Location = New System.Drawing.Point(416, 579)
        Me.TB168.Multiline = True
        Me.TB168.Name = "TB168"
        Me.TB168.ReadOnly = True
        Me.TB168.Size = New System.Drawing.Size(22, 51)
        Me.TB168.TabIndex = 579
        Me.TB168.Tag = "566"
        Me.TB168.Text = "02"
        Me.TB168.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB167
        '
        Me.TB167.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB167.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB167.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB167.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB167.ForeColor = System.Drawing.Color.Black
        Me.TB167.Location = New System.Drawing.Point(391, 579)
        Me.TB167.Multiline = True
        Me.TB167.Name = "TB167"
        Me.TB167.ReadOnly = True
        Me.TB167.Size = New System.Drawing.Size(22, 51)
        Me.TB167.TabIndex = 578
        Me.TB167.Tag = "565"
        Me.TB167.Text = "00"
        Me.TB167.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB166
        '
        Me.TB166.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB166.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB166.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB166.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB166.ForeColor = System.Drawing.Color.Black
        Me.TB166.Location = New System.Drawing.Point(366, 579)
        Me.TB166.Multiline = True
        Me.TB166.Name = "TB166"
        Me.TB166.ReadOnly = True
        Me.TB166.Size = New System.Drawing.Size(22, 51)
        Me.TB166.TabIndex = 577
        Me.TB166.Tag = "564"
        Me.TB166.Text = "01"
        Me.TB166.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB165
        '
        Me.TB165.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB165.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB165.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB165.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB165.ForeColor = System.Drawing.Color.Black
        Me.TB165.Location = New System.Drawing.Point(342, 579)
        Me.TB165.Multiline = True
        Me.TB165.Name = "TB165"
        Me.TB165.ReadOnly = True
        Me.TB165.Size = New System.Drawing.Size(22, 51)
        Me.TB165.TabIndex = 576
        Me.TB165.Tag = "563"
        Me.TB165.Text = "12"
        Me.TB165.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB164
        '
        Me.TB164.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB164.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB164.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB164.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB164.ForeColor = System.Drawing.Color.Black
        Me.TB164.Location = New System.Drawing.Point(317, 579)
        Me.TB164.Multiline = True
        Me.TB164.Name = "TB164"
        Me.TB164.ReadOnly = True
        Me.TB164.Size = New System.Drawing.Size(22, 51)
        Me.TB164.TabIndex = 575
        Me.TB164.Tag = "562"
        Me.TB164.Text = "10"
        Me.TB164.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB163
        '
        Me.TB163.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB163.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB163.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB163.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB163.ForeColor = System.Drawing.Color.Black
        Me.TB163.Location = New System.Drawing.Point(291, 579)
        Me.TB163.Multiline = True
        Me.TB163.Name = "TB163"
        Me.TB163.ReadOnly = True
        Me.TB163.Size = New System.Drawing.Size(22, 51)
        Me.TB163.TabIndex = 574
        Me.TB163.Tag = "561"
        Me.TB163.Text = "11"
        Me.TB163.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox334
        '
        Me.TextBox334.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox334.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox334.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox334.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox334.ForeColor = System.Drawing.Color.White
        Me.TextBox334.Location = New System.Drawing.Point(490, 553)
        Me.TextBox334.Name = "TextBox334"
        Me.TextBox334.ReadOnly = True
        Me.TextBox334.Size = New System.Drawing.Size(24, 23)
        Me.TextBox334.TabIndex = 573
        Me.TextBox334.Text = "63"
        Me.TextBox334.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox335
        '
        Me.TextBox335.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox335.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox335.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox335.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox335.ForeColor = System.Drawing.Color.White
        Me.TextBox335.Location = New System.Drawing.Point(465, 553)
        Me.TextBox335.Name = "TextBox335"
        Me.TextBox335.ReadOnly = True
        Me.TextBox335.Size = New System.Drawing.Size(24, 23)
        Me.TextBox335.TabIndex = 572
        Me.TextBox335.Text = "62"
        Me.TextBox335.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox336
        '
        Me.TextBox336.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox336.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox336.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox336.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox336.ForeColor = System.Drawing.Color.White
        Me.TextBox336.Location = New System.Drawing.Point(440, 553)
        Me.TextBox336.Name = "TextBox336"
        Me.TextBox336.ReadOnly = True
        Me.TextBox336.Size = New System.Drawing.Size(24, 23)
        Me.TextBox336.TabIndex = 571
        Me.TextBox336.Text = "61"
        Me.TextBox336.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox337
        '
        Me.TextBox337.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox337.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox337.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox337.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox337.ForeColor = System.Drawing.Color.White
        Me.TextBox337.Location = New System.Drawing.Point(415, 553)
        Me.TextBox337.Name = "TextBox337"
        Me.TextBox337.ReadOnly = True
        Me.TextBox337.Size = New System.Drawing.Size(24, 23)
        Me.TextBox337.TabIndex = 570
        Me.TextBox337.Text = "60"
        Me.TextBox337.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox338
        '
        Me.TextBox338.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox338.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox338.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox338.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox338.ForeColor = System.Drawing.Color.White
        Me.TextBox338.Location = New System.Drawing.Point(390, 553)
        Me.TextBox338.Name = "TextBox338"
        Me.TextBox338.ReadOnly = True
        Me.TextBox338.Size = New System.Drawing.Size(24, 23)
        Me.TextBox338.TabIndex = 569
        Me.TextBox338.Text = "59"
        Me.TextBox338.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox339
        '
        Me.TextBox339.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox339.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox339.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox339.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox339.ForeColor = System.Drawing.Color.White
        Me.TextBox339.Location = New System.Drawing.Point(365, 553)
        Me.TextBox339.Name = "TextBox339"
        Me.TextBox339.ReadOnly = True
        Me.TextBox339.Size = New System.Drawing.Size(24, 23)
        Me.TextBox339.TabIndex = 568
        Me.TextBox339.Text = "58"
        Me.TextBox339.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox340
        '
        Me.TextBox340.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox340.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox340.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox340.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox340.ForeColor = System.Drawing.Color.White
        Me.TextBox340.Location = New System.Drawing.Point(340, 553)
        Me.TextBox340.Name = "TextBox340"
        Me.TextBox340.ReadOnly = True
        Me.TextBox340.Size = New System.Drawing.Size(24, 23)
        Me.TextBox340.TabIndex = 567
        Me.TextBox340.Text = "57"
        Me.TextBox340.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox341
        '
        Me.TextBox341.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox341.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox341.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox341.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox341.ForeColor = System.Drawing.Color.White
        Me.TextBox341.Location = New System.Drawing.Point(315, 553)
        Me.TextBox341.Name = "TextBox341"
        Me.TextBox341.ReadOnly = True
        Me.TextBox341.Size = New System.Drawing.Size(24, 23)
        Me.TextBox341.TabIndex = 566
        Me.TextBox341.Text = "56"
        Me.TextBox341.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox342
        '
        Me.TextBox342.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox342.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox342.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox342.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox342.ForeColor = System.Drawing.Color.White
        Me.TextBox342.Location = New System.Drawing.Point(290, 553)
        Me.TextBox342.Name = "TextBox342"
        Me.TextBox342.ReadOnly = True
        Me.TextBox342.Size = New System.Drawing.Size(24, 23)
        Me.TextBox342.TabIndex = 565
        Me.TextBox342.Text = "55"
        Me.TextBox342.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB162
        '
        Me.TB162.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB162.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB162.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB162.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB162.ForeColor = System.Drawing.Color.Black
        Me.TB162.Location = New System.Drawing.Point(491, 496)
        Me.TB162.Multiline = True
        Me.TB162.Name = "TB162"
        Me.TB162.ReadOnly = True
        Me.TB162.Size = New System.Drawing.Size(22, 51)
        Me.TB162.TabIndex = 564
        Me.TB162.Tag = "559"
        Me.TB162.Text = "22"
        Me.TB162.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB161
        '
        Me.TB161.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB161.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB161.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB161.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB161.ForeColor = System.Drawing.Color.Black
        Me.TB161.Location = New System.Drawing.Point(465, 496)
        Me.TB161.Multiline = True
        Me.TB161.Name = "TB161"
        Me.TB161.ReadOnly = True
        Me.TB161.Size = New System.Drawing.Size(22, 51)
        Me.TB161.TabIndex = 563
        Me.TB161.Tag = "558"
        Me.TB161.Text = "20"
        Me.TB161.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB160
        '
        Me.TB160.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB160.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB160.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB160.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB160.ForeColor = System.Drawing.Color.Black
        Me.TB160.Location = New System.Drawing.Point(440, 496)
        Me.TB160.Multiline = True
        Me.TB160.Name = "TB160"
        Me.TB160.ReadOnly = True
        Me.TB160.Size = New System.Drawing.Size(22, 51)
        Me.TB160.TabIndex = 562
        Me.TB160.Tag = "557"
        Me.TB160.Text = "21"
        Me.TB160.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB159
        '
        Me.TB159.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB159.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB159.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB159.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB159.ForeColor = System.Drawing.Color.Black
        Me.TB159.Location = New System.Drawing.Point(415, 496)
        Me.TB159.Multiline = True
        Me.TB159.Name = "TB159"
        Me.TB159.ReadOnly = True
        Me.TB159.Size = New System.Drawing.Size(22, 51)
        Me.TB159.TabIndex = 561
        Me.TB159.Tag = "556"
        Me.TB159.Text = "02"
        Me.TB159.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB158
        '
        Me.TB158.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB158.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB158.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB158.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB158.ForeColor = System.Drawing.Color.Black
        Me.TB158.Location = New System.Drawing.Point(390, 496)
        Me.TB158.Multiline = True
        Me.TB158.Name = "TB158"
        Me.TB158.ReadOnly = True
        Me.TB158.Size = New System.Drawing.Size(22, 51)
        Me.TB158.TabIndex = 560
        Me.TB158.Tag = "555"
        Me.TB158.Text = "00"
        Me.TB158.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB157
        '
        Me.TB157.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB157.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB157.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB157.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB157.ForeColor = System.Drawing.Color.Black
        Me.TB157.Location = New System.Drawing.Point(365, 496)
        Me.TB157.Multiline = True
        Me.TB157.Name = "TB157"
        Me.TB157.ReadOnly = True
        Me.TB157.Size = New System.Drawing.Size(22, 51)
        Me.TB157.TabIndex = 559
        Me.TB157.Tag = "554"
        Me.TB157.Text = "01"
        Me.TB157.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB156
        '
        Me.TB156.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB156.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB156.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB156.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB156.ForeColor = System.Drawing.Color.Black
        Me.TB156.Location = New System.Drawing.Point(341, 496)
        Me.TB156.Multiline = True
        Me.TB156.Name = "TB156"
        Me.TB156.ReadOnly = True
        Me.TB156.Size = New System.Drawing.Size(22, 51)
        Me.TB156.TabIndex = 558
        Me.TB156.Tag = "553"
        Me.TB156.Text = "12"
        Me.TB156.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB155
        '
        Me.TB155.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB155.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB155.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB155.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB155.ForeColor = System.Drawing.Color.Black
        Me.TB155.Location = New System.Drawing.Point(316, 496)
        Me.TB155.Multiline = True
        Me.TB155.Name = "TB155"
        Me.TB155.ReadOnly = True
        Me.TB155.Size = New System.Drawing.Size(22, 51)
        Me.TB155.TabIndex = 557
        Me.TB155.Tag = "552"
        Me.TB155.Text = "10"
        Me.TB155.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB154
        '
        Me.TB154.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB154.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB154.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB154.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB154.ForeColor = System.Drawing.Color.Black
        Me.TB154.Location = New System.Drawing.Point(290, 496)
        Me.TB154.Multiline = True
        Me.TB154.Name = "TB154"
        Me.TB154.ReadOnly = True
        Me.TB154.Size = New System.Drawing.Size(22, 51)
        Me.TB154.TabIndex = 556
        Me.TB154.Tag = "551"
        Me.TB154.Text = "11"
        Me.TB154.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox316
        '
        Me.TextBox316.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox316.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox316.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox316.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox316.ForeColor = System.Drawing.Color.White
        Me.TextBox316.Location = New System.Drawing.Point(489, 470)
        Me.TextBox316.Name = "TextBox316"
        Me.TextBox316.ReadOnly = True
        Me.TextBox316.Size = New System.Drawing.Size(24, 23)
        Me.TextBox316.TabIndex = 555
        Me.TextBox316.Text = "54"
        Me.TextBox316.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox317
        '
        Me.TextBox317.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox317.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox317.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox317.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox317.ForeColor = System.Drawing.Color.White
        Me.TextBox317.Location = New System.Drawing.Point(464, 470)
        Me.TextBox317.Name = "TextBox317"
        Me.TextBox317.ReadOnly = True
        Me.TextBox317.Size = New System.Drawing.Size(24, 23)
        Me.TextBox317.TabIndex = 554
        Me.TextBox317.Text = "53"
        Me.TextBox317.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox318
        '
        Me.TextBox318.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox318.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox318.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox318.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox318.ForeColor = System.Drawing.Color.White
        Me.TextBox318.Location = New System.Drawing.Point(439, 470)
        Me.TextBox318.Name = "TextBox318"
        Me.TextBox318.ReadOnly = True
        Me.TextBox318.Size = New System.Drawing.Size(24, 23)
        Me.TextBox318.TabIndex = 553
        Me.TextBox318.Text = "52"
        Me.TextBox318.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox319
        '
        Me.TextBox319.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox319.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox319.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox319.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox319.ForeColor = System.Drawing.Color.White
        Me.TextBox319.Location = New System.Drawing.Point(414, 470)
        Me.TextBox319.Name = "TextBox319"
        Me.TextBox319.ReadOnly = True
        Me.TextBox319.Size = New System.Drawing.Size(24, 23)
        Me.TextBox319.TabIndex = 552
        Me.TextBox319.Text = "51"
        Me.TextBox319.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox320
        '
        Me.TextBox320.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox320.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox320.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox320.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox320.ForeColor = System.Drawing.Color.White
        Me.TextBox320.Location = New System.Drawing.Point(389, 470)
        Me.TextBox320.Name = "TextBox320"
        Me.TextBox320.ReadOnly = True
        Me.TextBox320.Size = New System.Drawing.Size(24, 23)
        Me.TextBox320.TabIndex = 551
        Me.TextBox320.Text = "50"
        Me.TextBox320.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox321
        '
        Me.TextBox321.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox321.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox321.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox321.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox321.ForeColor = System.Drawing.Color.White
        Me.TextBox321.Location = New System.Drawing.Point(364, 470)
        Me.TextBox321.Name = "TextBox321"
        Me.TextBox321.ReadOnly = True
        Me.TextBox321.Size = New System.Drawing.Size(24, 23)
        Me.TextBox321.TabIndex = 550
        Me.TextBox321.Text = "49"
        Me.TextBox321.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox322
        '
        Me.TextBox322.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox322.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox322.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox322.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox322.ForeColor = System.Drawing.Color.White
        Me.TextBox322.Location = New System.Drawing.Point(339, 470)
        Me.TextBox322.Name = "TextBox322"
        Me.TextBox322.ReadOnly = True
        Me.TextBox322.Size = New System.Drawing.Size(24, 23)
        Me.TextBox322.TabIndex = 549
        Me.TextBox322.Text = "48"
        Me.TextBox322.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox323
        '
        Me.TextBox323.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox323.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox323.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox323.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox323.ForeColor = System.Drawing.Color.White
        Me.TextBox323.Location = New System.Drawing.Point(314, 470)
        Me.TextBox323.Name = "TextBox323"
        Me.TextBox323.ReadOnly = True
        Me.TextBox323.Size = New System.Drawing.Size(24, 23)
        Me.TextBox323.TabIndex = 548
        Me.TextBox323.Text = "47"
        Me.TextBox323.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox324
        '
        Me.TextBox324.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox324.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox324.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox324.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox324.ForeColor = System.Drawing.Color.White
        Me.TextBox324.Location = New System.Drawing.Point(289, 470)
        Me.TextBox324.Name = "TextBox324"
        Me.TextBox324.ReadOnly = True
        Me.TextBox324.Size = New System.Drawing.Size(24, 23)
        Me.TextBox324.TabIndex = 547
        Me.TextBox324.Text = "46"
        Me.TextBox324.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB153
        '
        Me.TB153.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB153.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB153.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB153.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB153.ForeColor = System.Drawing.Color.Black
        Me.TB153.Location = New System.Drawing.Point(491, 413)
        Me.TB153.Multiline = True
        Me.TB153.Name = "TB153"
        Me.TB153.ReadOnly = True
        Me.TB153.Size = New System.Drawing.Size(22, 51)
        Me.TB153.TabIndex = 546
        Me.TB153.Tag = "549"
        Me.TB153.Text = "22"
        Me.TB153.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB152
        '
        Me.TB152.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB152.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB152.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB152.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB152.ForeColor = System.Drawing.Color.Black
        Me.TB152.Location = New System.Drawing.Point(465, 413)
        Me.TB152.Multiline = True
        Me.TB152.Name = "TB152"
        Me.TB152.ReadOnly = True
        Me.TB152.Size = New System.Drawing.Size(22, 51)
        Me.TB152.TabIndex = 545
        Me.TB152.Tag = "548"
        Me.TB152.Text = "20"
        Me.TB152.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB151
        '
        Me.TB151.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB151.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB151.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB151.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB151.ForeColor = System.Drawing.Color.Black
        Me.TB151.Location = New System.Drawing.Point(440, 413)
        Me.TB151.Multiline = True
        Me.TB151.Name = "TB151"
        Me.TB151.ReadOnly = True
        Me.TB151.Size = New System.Drawing.Size(22, 51)
        Me.TB151.TabIndex = 544
        Me.TB151.Tag = "547"
        Me.TB151.Text = "21"
        Me.TB151.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB150
        '
        Me.TB150.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB150.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB150.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB150.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB150.ForeColor = System.Drawing.Color.Black
        Me.TB150.Location = New System.Drawing.Point(415, 413)
        Me.TB150.Multiline = True
        Me.TB150.Name = "TB150"
        Me.TB150.ReadOnly = True
        Me.TB150.Size = New System.Drawing.Size(22, 51)
        Me.TB150.TabIndex = 543
        Me.TB150.Tag = "546"
        Me.TB150.Text = "02"
        Me.TB150.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB149
        '
        Me.TB149.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB149.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB149.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB149.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB149.ForeColor = System.Drawing.Color.Black
        Me.TB149.Location = New System.Drawing.Point(390, 413)
        Me.TB149.Multiline = True
        Me.TB149.Name = "TB149"
        Me.TB149.ReadOnly = True
        Me.TB149.Size = New System.Drawing.Size(22, 51)
        Me.TB149.TabIndex = 542
        Me.TB149.Tag = "545"
        Me.TB149.Text = "00"
        Me.TB149.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB148
        '
        Me.TB148.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB148.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB148.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB148.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB148.ForeColor = System.Drawing.Color.Black
        Me.TB148.Location = New System.Drawing.Point(365, 413)
        Me.TB148.Multiline = True
        Me.TB148.Name = "TB148"
        Me.TB148.ReadOnly = True
        Me.TB148.Size = New System.Drawing.Size(22, 51)
        Me.TB148.TabIndex = 541
        Me.TB148.Tag = "544"
        Me.TB148.Text = "01"
        Me.TB148.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB147
        '
        Me.TB147.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB147.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB147.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB147.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB147.ForeColor = System.Drawing.Color.Black
        Me.TB147.Location = New System.Drawing.Point(341, 413)
        Me.TB147.Multiline = True
        Me.TB147.Name = "TB147"
        Me.TB147.ReadOnly = True
        Me.TB147.Size = New System.Drawing.Size(22, 51)
        Me.TB147.TabIndex = 540
        Me.TB147.Tag = "543"
        Me.TB147.Text = "12"
        Me.TB147.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB146
        '
        Me.TB146.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB146.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB146.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB146.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB146.ForeColor = System.Drawing.Color.Black
        Me.TB146.Location = New System.Drawing.Point(316, 413)
        Me.TB146.Multiline = True
        Me.TB146.Name = "TB146"
        Me.TB146.ReadOnly = True
        Me.TB146.Size = New System.Drawing.Size(22, 51)
        Me.TB146.TabIndex = 539
        Me.TB146.Tag = "542"
        Me.TB146.Text = "10"
        Me.TB146.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB145
        '
        Me.TB145.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB145.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB145.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB145.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB145.ForeColor = System.Drawing.Color.Black
        Me.TB145.Location = New System.Drawing.Point(290, 413)
        Me.TB145.Multiline = True
        Me.TB145.Name = "TB145"
        Me.TB145.ReadOnly = True
        Me.TB145.Size = New System.Drawing.Size(22, 51)
        Me.TB145.TabIndex = 538
        Me.TB145.Tag = "541"
        Me.TB145.Text = "11"
        Me.TB145.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox298
        '
        Me.TextBox298.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox298.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox298.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox298.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox298.ForeColor = System.Drawing.Color.White
        Me.TextBox298.Location = New System.Drawing.Point(489, 387)
        Me.TextBox298.Name = "TextBox298"
        Me.TextBox298.ReadOnly = True
        Me.TextBox298.Size = New System.Drawing.Size(24, 23)
        Me.TextBox298.TabIndex = 537
        Me.TextBox298.Text = "45"
        Me.TextBox298.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox299
        '
        Me.TextBox299.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox299.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox299.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox299.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox299.ForeColor = System.Drawing.Color.White
        Me.TextBox299.Location = New System.Drawing.Point(464, 387)
        Me.TextBox299.Name = "TextBox299"
        Me.TextBox299.ReadOnly = True
        Me.TextBox299.Size = New System.Drawing.Size(24, 23)
        Me.TextBox299.TabIndex = 536
        Me.TextBox299.Text = "44"
        Me.TextBox299.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox300
        '
        Me.TextBox300.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox300.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox300.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox300.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox300.ForeColor = System.Drawing.Color.White
        Me.TextBox300.Location = New System.Drawing.Point(439, 387)
        Me.TextBox300.Name = "TextBox300"
        Me.TextBox300.ReadOnly = True
        Me.TextBox300.Size = New System.Drawing.Size(24, 23)
        Me.TextBox300.TabIndex = 535
        Me.TextBox300.Text = "43"
        Me.TextBox300.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox301
        '
        Me.TextBox301.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox301.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox301.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox301.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox301.ForeColor = System.Drawing.Color.White
        Me.TextBox301.Location = New System.Drawing.Point(414, 387)
        Me.TextBox301.Name = "TextBox301"
        Me.TextBox301.ReadOnly = True
        Me.TextBox301.Size = New System.Drawing.Size(24, 23)
        Me.TextBox301.TabIndex = 534
        Me.TextBox301.Text = "42"
        Me.TextBox301.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox302
        '
        Me.TextBox302.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox302.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox302.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox302.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox302.ForeColor = System.Drawing.Color.White
        Me.TextBox302.Location = New System.Drawing.Point(389, 387)
        Me.TextBox302.Name = "TextBox302"
        Me.TextBox302.ReadOnly = True
        Me.TextBox302.Size = New System.Drawing.Size(24, 23)
        Me.TextBox302.TabIndex = 533
        Me.TextBox302.Text = "41"
        Me.TextBox302.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox303
        '
        Me.TextBox303.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox303.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox303.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox303.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox303.ForeColor = System.Drawing.Color.White
        Me.TextBox303.Location = New System.Drawing.Point(364, 387)
        Me.TextBox303.Name = "TextBox303"
        Me.TextBox303.ReadOnly = True
        Me.TextBox303.Size = New System.Drawing.Size(24, 23)
        Me.TextBox303.TabIndex = 532
        Me.TextBox303.Text = "40"
        Me.TextBox303.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox304
        '
        Me.TextBox304.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox304.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox304.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox304.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox304.ForeColor = System.Drawing.Color.White
        Me.TextBox304.Location = New System.Drawing.Point(339, 387)
        Me.TextBox304.Name = "TextBox304"
        Me.TextBox304.ReadOnly = True
        Me.TextBox304.Size = New System.Drawing.Size(24, 23)
        Me.TextBox304.TabIndex = 531
        Me.TextBox304.Text = "39"
        Me.TextBox304.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox305
        '
        Me.TextBox305.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox305.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox305.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox305.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox305.ForeColor = System.Drawing.Color.White
        Me.TextBox305.Location = New System.Drawing.Point(314, 387)
        Me.TextBox305.Name = "TextBox305"
        Me.TextBox305.ReadOnly = True
        Me.TextBox305.Size = New System.Drawing.Size(24, 23)
        Me.TextBox305.TabIndex = 530
        Me.TextBox305.Text = "38"
        Me.TextBox305.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox306
        '
        Me.TextBox306.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox306.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox306.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox306.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox306.ForeColor = System.Drawing.Color.White
        Me.TextBox306.Location = New System.Drawing.Point(289, 387)
        Me.TextBox306.Name = "TextBox306"
        Me.TextBox306.ReadOnly = True
        Me.TextBox306.Size = New System.Drawing.Size(24, 23)
        Me.TextBox306.TabIndex = 529
        Me.TextBox306.Text = "37"
        Me.TextBox306.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB144
        '
        Me.TB144.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB144.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB144.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB144.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB144.ForeColor = System.Drawing.Color.Black
        Me.TB144.Location = New System.Drawing.Point(490, 330)
        Me.TB144.Multiline = True
        Me.TB144.Name = "TB144"
        Me.TB144.ReadOnly = True
        Me.TB144.Size = New System.Drawing.Size(22, 51)
        Me.TB144.TabIndex = 528
        Me.TB144.Tag = "539"
        Me.TB144.Text = "22"
        Me.TB144.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB143
        '
        Me.TB143.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB143.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB143.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB143.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB143.ForeColor = System.Drawing.Color.Black
        Me.TB143.Location = New System.Drawing.Point(464, 330)
        Me.TB143.Multiline = True
        Me.TB143.Name = "TB143"
        Me.TB143.ReadOnly = True
        Me.TB143.Size = New System.Drawing.Size(22, 51)
        Me.TB143.TabIndex = 527
        Me.TB143.Tag = "538"
        Me.TB143.Text = "20"
        Me.TB143.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB142
        '
        Me.TB142.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB142.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB142.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB142.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB142.ForeColor = System.Drawing.Color.Black
        Me.TB142.Location = New System.Drawing.Point(439, 330)
        Me.TB142.Multiline = True
        Me.TB142.Name = "TB142"
        Me.TB142.ReadOnly = True
        Me.TB142.Size = New System.Drawing.Size(22, 51)
        Me.TB142.TabIndex = 526
        Me.TB142.Tag = "537"
        Me.TB142.Text = "21"
        Me.TB142.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB141
        '
        Me.TB141.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB141.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB141.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB141.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB141.ForeColor = System.Drawing.Color.Black
        Me.TB141.Location = New System.Drawing.Point(414, 330)
        Me.TB141.Multiline = True
        Me.TB141.Name = "TB141"
        Me.TB141.ReadOnly = True
        Me.TB141.Size = New System.Drawing.Size(22, 51)
        Me.TB141.TabIndex = 525
        Me.TB141.Tag = "536"
        Me.TB141.Text = "02"
        Me.TB141.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB140
        '
        Me.TB140.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB140.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB140.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB140.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB140.ForeColor = System.Drawing.Color.Black
        Me.TB140.Location = New System.Drawing.Point(389, 330)
        Me.TB140.Multiline = True
        Me.TB140.Name = "TB140"
        Me.TB140.ReadOnly = True
        Me.TB140.Size = New System.Drawing.Size(22, 51)
        Me.TB140.TabIndex = 524
        Me.TB140.Tag = "535"
        Me.TB140.Text = "00"
        Me.TB140.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB139
        '
        Me.TB139.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB139.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB139.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB139.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB139.ForeColor = System.Drawing.Color.Black
        Me.TB139.Location = New System.Drawing.Point(364, 330)
        Me.TB139.Multiline = True
        Me.TB139.Name = "TB139"
        Me.TB139.ReadOnly = True
        Me.TB139.Size = New System.Drawing.Size(22, 51)
        Me.TB139.TabIndex = 523
        Me.TB139.Tag = "534"
        Me.TB139.Text = "01"
        Me.TB139.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB138
        '
        Me.TB138.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB138.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB138.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB138.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB138.ForeColor = System.Drawing.Color.Black
        Me.TB138.Location = New System.Drawing.Point(340, 330)
        Me.TB138.Multiline = True
        Me.TB138.Name = "TB138"
        Me.TB138.ReadOnly = True
        Me.TB138.Size = New System.Drawing.Size(22, 51)
        Me.TB138.TabIndex = 522
        Me.TB138.Tag = "533"
        Me.TB138.Text = "12"
        Me.TB138.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB137
        '
        Me.TB137.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB137.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB137.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB137.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB137.ForeColor = System.Drawing.Color.Black
        Me.TB137.Location = New System.Drawing.Point(315, 330)
        Me.TB137.Multiline = True
        Me.TB137.Name = "TB137"
        Me.TB137.ReadOnly = True
        Me.TB137.Size = New System.Drawing.Size(22, 51)
        Me.TB137.TabIndex = 521
        Me.TB137.Tag = "532"
        Me.TB137.Text = "10"
        Me.TB137.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB136
        '
        Me.TB136.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB136.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB136.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB136.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB136.ForeColor = System.Drawing.Color.Black
        Me.TB136.Location = New System.Drawing.Point(289, 330)
        Me.TB136.Multiline = True
        Me.TB136.Name = "TB136"
        Me.TB136.ReadOnly = True
        Me.TB136.Size = New System.Drawing.Size(22, 51)
        Me.TB136.TabIndex = 520
        Me.TB136.Tag = "531"
        Me.TB136.Text = "11"
        Me.TB136.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox280
        '
        Me.TextBox280.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox280.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox280.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox280.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox280.ForeColor = System.Drawing.Color.White
        Me.TextBox280.Location = New System.Drawing.Point(488, 304)
        Me.TextBox280.Name = "TextBox280"
        Me.TextBox280.ReadOnly = True
        Me.TextBox280.Size = New System.Drawing.Size(24, 23)
        Me.TextBox280.TabIndex = 519
        Me.TextBox280.Text = "36"
        Me.TextBox280.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox281
        '
        Me.TextBox281.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox281.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox281.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox281.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox281.ForeColor = System.Drawing.Color.White
        Me.TextBox281.Location = New System.Drawing.Point(463, 304)
        Me.TextBox281.Name = "TextBox281"
        Me.TextBox281.ReadOnly = True
        Me.TextBox281.Size = New System.Drawing.Size(24, 23)
        Me.TextBox281.TabIndex = 518
        Me.TextBox281.Text = "35"
        Me.TextBox281.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox282
        '
        Me.TextBox282.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox282.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox282.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox282.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox282.ForeColor = System.Drawing.Color.White
        Me.TextBox282.Location = New System.Drawing.Point(438, 304)
        Me.TextBox282.Name = "TextBox282"
        Me.TextBox282.ReadOnly = True
        Me.TextBox282.Size = New System.Drawing.Size(24, 23)
        Me.TextBox282.TabIndex = 517
        Me.TextBox282.Text = "34"
        Me.TextBox282.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox283
        '
        Me.TextBox283.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox283.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox283.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox283.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox283.ForeColor = System.Drawing.Color.White
        Me.TextBox283.Location = New System.Drawing.Point(413, 304)
        Me.TextBox283.Name = "TextBox283"
        Me.TextBox283.ReadOnly = True
        Me.TextBox283.Size = New System.Drawing.Size(24, 23)
        Me.TextBox283.TabIndex = 516
        Me.TextBox283.Text = "33"
        Me.TextBox283.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox284
        '
        Me.TextBox284.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox284.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox284.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox284.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox284.ForeColor = System.Drawing.Color.White
        Me.TextBox284.Location = New System.Drawing.Point(388, 304)
        Me.TextBox284.Name = "TextBox284"
        Me.TextBox284.ReadOnly = True
        Me.TextBox284.Size = New System.Drawing.Size(24, 23)
        Me.TextBox284.TabIndex = 515
        Me.TextBox284.Text = "32"
        Me.TextBox284.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox285
        '
        Me.TextBox285.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox285.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox285.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox285.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox285.ForeColor = System.Drawing.Color.White
        Me.TextBox285.Location = New System.Drawing.Point(363, 304)
        Me.TextBox285.Name = "TextBox285"
        Me.TextBox285.ReadOnly = True
        Me.TextBox285.Size = New System.Drawing.Size(24, 23)
        Me.TextBox285.TabIndex = 514
        Me.TextBox285.Text = "31"
        Me.TextBox285.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox286
        '
        Me.TextBox286.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox286.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox286.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox286.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox286.ForeColor = System.Drawing.Color.White
        Me.TextBox286.Location = New System.Drawing.Point(338, 304)
        Me.TextBox286.Name = "TextBox286"
        Me.TextBox286.ReadOnly = True
        Me.TextBox286.Size = New System.Drawing.Size(24, 23)
        Me.TextBox286.TabIndex = 513
        Me.TextBox286.Text = "30"
        Me.TextBox286.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox287
        '
        Me.TextBox287.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox287.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox287.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox287.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox287.ForeColor = System.Drawing.Color.White
        Me.TextBox287.Location = New System.Drawing.Point(313, 304)
        Me.TextBox287.Name = "TextBox287"
        Me.TextBox287.ReadOnly = True
        Me.TextBox287.Size = New System.Drawing.Size(24, 23)
        Me.TextBox287.TabIndex = 512
        Me.TextBox287.Text = "29"
        Me.TextBox287.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox288
        '
        Me.TextBox288.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox288.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox288.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox288.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox288.ForeColor = System.Drawing.Color.White
        Me.TextBox288.Location = New System.Drawing.Point(288, 304)
        Me.TextBox288.Name = "TextBox288"
        Me.TextBox288.ReadOnly = True
        Me.TextBox288.Size = New System.Drawing.Size(24, 23)
        Me.TextBox288.TabIndex = 511
        Me.TextBox288.Text = "28"
        Me.TextBox288.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB135
        '
        Me.TB135.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB135.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB135.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB135.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB135.ForeColor = System.Drawing.Color.Black
        Me.TB135.Location = New System.Drawing.Point(489, 247)
        Me.TB135.Multiline = True
        Me.TB135.Name = "TB135"
        Me.TB135.ReadOnly = True
        Me.TB135.Size = New System.Drawing.Size(22, 51)
        Me.TB135.TabIndex = 510
        Me.TB135.Tag = "529"
        Me.TB135.Text = "22"
        Me.TB135.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB134
        '
        Me.TB134.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB134.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB134.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB134.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB134.ForeColor = System.Drawing.Color.Black
        Me.TB134.Location = New System.Drawing.Point(463, 247)
        Me.TB134.Multiline = True
        Me.TB134.Name = "TB134"
        Me.TB134.ReadOnly = True
        Me.TB134.Size = New System.Drawing.Size(22, 51)
        Me.TB134.TabIndex = 509
        Me.TB134.Tag = "528"
        Me.TB134.Text = "20"
        Me.TB134.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB133
        '
        Me.TB133.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB133.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB133.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB133.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB133.ForeColor = System.Drawing.Color.Black
        Me.TB133.Location = New System.Drawing.Point(438, 247)
        Me.TB133.Multiline = True
        Me.TB133.Name = "TB133"
        Me.TB133.ReadOnly = True
        Me.TB133.Size = New System.Drawing.Size(22, 51)
        Me.TB133.TabIndex = 508
        Me.TB133.Tag = "527"
        Me.TB133.Text = "21"
        Me.TB133.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB132
        '
        Me.TB132.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB132.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB132.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB132.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB132.ForeColor = System.Drawing.Color.Black
        Me.TB132.Location = New System.Drawing.Point(413, 247)
        Me.TB132.Multiline = True
        Me.TB132.Name = "TB132"
        Me.TB132.ReadOnly = True
        Me.TB132.Size = New System.Drawing.Size(22, 51)
        Me.TB132.TabIndex = 507
        Me.TB132.Tag = "526"
        Me.TB132.Text = "02"
        Me.TB132.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB131
        '
        Me.TB131.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB131.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB131.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB131.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB131.ForeColor = System.Drawing.Color.Black
        Me.TB131.Location = New System.Drawing.Point(388, 247)
        Me.TB131.Multiline = True
        Me.TB131.Name = "TB131"
        Me.TB131.ReadOnly = True
        Me.TB131.Size = New System.Drawing.Size(22, 51)
        Me.TB131.TabIndex = 506
        Me.TB131.Tag = "525"
        Me.TB131.Text = "00"
        Me.TB131.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB130
        '
        Me.TB130.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB130.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB130.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB130.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB130.ForeColor = System.Drawing.Color.Black
        Me.TB130.Location = New System.Drawing.Point(363, 247)
        Me.TB130.Multiline = True
        Me.TB130.Name = "TB130"
        Me.TB130.ReadOnly = True
        Me.TB130.Size = New System.Drawing.Size(22, 51)
        Me.TB130.TabIndex = 505
        Me.TB130.Tag = "524"
        Me.TB130.Text = "01"
        Me.TB130.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB129
        '
        Me.TB129.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB129.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB129.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB129.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB129.ForeColor = System.Drawing.Color.Black
        Me.TB129.Location = New System.Drawing.Point(339, 247)
        Me.TB129.Multiline = True
        Me.TB129.Name = "TB129"
        Me.TB129.ReadOnly = True
        Me.TB129.Size = New System.Drawing.Size(22, 51)
        Me.TB129.TabIndex = 504
        Me.TB129.Tag = "523"
        Me.TB129.Text = "12"
        Me.TB129.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB128
        '
        Me.TB128.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB128.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB128.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB128.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB128.ForeColor = System.Drawing.Color.Black
        Me.TB128.Location = New System.Drawing.Point(314, 247)
        Me.TB128.Multiline = True
        Me.TB128.Name = "TB128"
        Me.TB128.ReadOnly = True
        Me.TB128.Size = New System.Drawing.Size(22, 51)
        Me.TB128.TabIndex = 503
        Me.TB128.Tag = "522"
        Me.TB128.Text = "10"
        Me.TB128.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB127
        '
        Me.TB127.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB127.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB127.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB127.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB127.ForeColor = System.Drawing.Color.Black
        Me.TB127.Location = New System.Drawing.Point(288, 247)
        Me.TB127.Multiline = True
        Me.TB127.Name = "TB127"
        Me.TB127.ReadOnly = True
        Me.TB127.Size = New System.Drawing.Size(22, 51)
        Me.TB127.TabIndex = 502
        Me.TB127.Tag = "521"
        Me.TB127.Text = "11"
        Me.TB127.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox262
        '
        Me.TextBox262.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox262.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox262.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox262.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox262.ForeColor = System.Drawing.Color.White
        Me.TextBox262.Location = New System.Drawing.Point(487, 221)
        Me.TextBox262.Name = "TextBox262"
        Me.TextBox262.ReadOnly = True
        Me.TextBox262.Size = New System.Drawing.Size(24, 23)
        Me.TextBox262.TabIndex = 501
        Me.TextBox262.Text = "27"
        Me.TextBox262.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox263
        '
        Me.TextBox263.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox263.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox263.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox263.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox263.ForeColor = System.Drawing.Color.White
        Me.TextBox263.Location = New System.Drawing.Point(462, 221)
        Me.TextBox263.Name = "TextBox263"
        Me.TextBox263.ReadOnly = True
        Me.TextBox263.Size = New System.Drawing.Size(24, 23)
        Me.TextBox263.TabIndex = 500
        Me.TextBox263.Text = "26"
        Me.TextBox263.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox264
        '
        Me.TextBox264.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox264.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox264.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox264.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox264.ForeColor = System.Drawing.Color.White
        Me.TextBox264.Location = New System.Drawing.Point(437, 221)
        Me.TextBox264.Name = "TextBox264"
        Me.TextBox264.ReadOnly = True
        Me.TextBox264.Size = New System.Drawing.Size(24, 23)
        Me.TextBox264.TabIndex = 499
        Me.TextBox264.Text = "25"
        Me.TextBox264.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox265
        '
        Me.TextBox265.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox265.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox265.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox265.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox265.ForeColor = System.Drawing.Color.White
        Me.TextBox265.Location = New System.Drawing.Point(412, 221)
        Me.TextBox265.Name = "TextBox265"
        Me.TextBox265.ReadOnly = True
        Me.TextBox265.Size = New System.Drawing.Size(24, 23)
        Me.TextBox265.TabIndex = 498
        Me.TextBox265.Text = "24"
        Me.TextBox265.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox266
        '
        Me.TextBox266.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox266.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox266.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox266.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox266.ForeColor = System.Drawing.Color.White
        Me.TextBox266.Location = New System.Drawing.Point(387, 221)
        Me.TextBox266.Name = "TextBox266"
        Me.TextBox266.ReadOnly = True
        Me.TextBox266.Size = New System.Drawing.Size(24, 23)
        Me.TextBox266.TabIndex = 497
        Me.TextBox266.Text = "23"
        Me.TextBox266.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox267
        '
        Me.TextBox267.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox267.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox267.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox267.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox267.ForeColor = System.Drawing.Color.White
        Me.TextBox267.Location = New System.Drawing.Point(362, 221)
        Me.TextBox267.Name = "TextBox267"
        Me.TextBox267.ReadOnly = True
        Me.TextBox267.Size = New System.Drawing.Size(24, 23)
        Me.TextBox267.TabIndex = 496
        Me.TextBox267.Text = "22"
        Me.TextBox267.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox268
        '
        Me.TextBox268.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox268.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox268.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox268.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox268.ForeColor = System.Drawing.Color.White
        Me.TextBox268.Location = New System.Drawing.Point(337, 221)
        Me.TextBox268.Name = "TextBox268"
        Me.TextBox268.ReadOnly = True
        Me.TextBox268.Size = New System.Drawing.Size(24, 23)
        Me.TextBox268.TabIndex = 495
        Me.TextBox268.Text = "21"
        Me.TextBox268.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox269
        '
        Me.TextBox269.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox269.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox269.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox269.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox269.ForeColor = System.Drawing.Color.White
        Me.TextBox269.Location = New System.Drawing.Point(312, 221)
        Me.TextBox269.Name = "TextBox269"
        Me.TextBox269.ReadOnly = True
        Me.TextBox269.Size = New System.Drawing.Size(24, 23)
        Me.TextBox269.TabIndex = 494
        Me.TextBox269.Text = "20"
        Me.TextBox269.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox270
        '
        Me.TextBox270.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox270.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox270.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox270.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox270.ForeColor = System.Drawing.Color.White
        Me.TextBox270.Location = New System.Drawing.Point(287, 221)
        Me.TextBox270.Name = "TextBox270"
        Me.TextBox270.ReadOnly = True
        Me.TextBox270.Size = New System.Drawing.Size(24, 23)
        Me.TextBox270.TabIndex = 493
        Me.TextBox270.Text = "19"
        Me.TextBox270.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB126
        '
        Me.TB126.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB126.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB126.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB126.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB126.ForeColor = System.Drawing.Color.Black
        Me.TB126.Location = New System.Drawing.Point(488, 164)
        Me.TB126.Multiline = True
        Me.TB126.Name = "TB126"
        Me.TB126.ReadOnly = True
        Me.TB126.Size = New System.Drawing.Size(22, 51)
        Me.TB126.TabIndex = 492
        Me.TB126.Tag = "519"
        Me.TB126.Text = "22"
        Me.TB126.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB125
        '
        Me.TB125.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB125.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB125.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB125.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB125.ForeColor = System.Drawing.Color.Black
        Me.TB125.Location = New System.Drawing.Point(462, 164)
        Me.TB125.Multiline = True
        Me.TB125.Name = "TB125"
        Me.TB125.ReadOnly = True
        Me.TB125.Size = New System.Drawing.Size(22, 51)
        Me.TB125.TabIndex = 491
        Me.TB125.Tag = "518"
        Me.TB125.Text = "20"
        Me.TB125.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB124
        '
        Me.TB124.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB124.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB124.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB124.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB124.ForeColor = System.Drawing.Color.Black
        Me.TB124.Location = New System.Drawing.Point(437, 164)
        Me.TB124.Multiline = True
        Me.TB124.Name = "TB124"
        Me.TB124.ReadOnly = True
        Me.TB124.Size = New System.Drawing.Size(22, 51)
        Me.TB124.TabIndex = 490
        Me.TB124.Tag = "517"
        Me.TB124.Text = "21"
        Me.TB124.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB123
        '
        Me.TB123.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB123.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB123.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB123.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB123.ForeColor = System.Drawing.Color.Black
        Me.TB123.Location = New System.Drawing.Point(412, 164)
        Me.TB123.Multiline = True
        Me.TB123.Name = "TB123"
        Me.TB123.ReadOnly = True
        Me.TB123.Size = New System.Drawing.Size(22, 51)
        Me.TB123.TabIndex = 489
        Me.TB123.Tag = "516"
        Me.TB123.Text = "02"
        Me.TB123.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB122
        '
        Me.TB122.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB122.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB122.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB122.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB122.ForeColor = System.Drawing.Color.Black
        Me.TB122.Location = New System.Drawing.Point(387, 164)
        Me.TB122.Multiline = True
        Me.TB122.Name = "TB122"
        Me.TB122.ReadOnly = True
        Me.TB122.Size = New System.Drawing.Size(22, 51)
        Me.TB122.TabIndex = 488
        Me.TB122.Tag = "515"
        Me.TB122.Text = "00"
        Me.TB122.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB121
        '
        Me.TB121.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB121.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB121.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB121.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB121.ForeColor = System.Drawing.Color.Black
        Me.TB121.Location = New System.Drawing.Point(362, 164)
        Me.TB121.Multiline = True
        Me.TB121.Name = "TB121"
        Me.TB121.ReadOnly = True
        Me.TB121.Size = New System.Drawing.Size(22, 51)
        Me.TB121.TabIndex = 487
        Me.TB121.Tag = "514"
        Me.TB121.Text = "01"
        Me.TB121.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB120
        '
        Me.TB120.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB120.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB120.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB120.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB120.ForeColor = System.Drawing.Color.Black
        Me.TB120.Location = New System.Drawing.Point(338, 164)
        Me.TB120.Multiline = True
        Me.TB120.Name = "TB120"
        Me.TB120.ReadOnly = True
        Me.TB120.Size = New System.Drawing.Size(22, 51)
        Me.TB120.TabIndex = 486
        Me.TB120.Tag = "513"
        Me.TB120.Text = "12"
        Me.TB120.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB119
        '
        Me.TB119.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB119.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB119.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB119.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB119.ForeColor = System.Drawing.Color.Black
        Me.TB119.Location = New System.Drawing.Point(313, 164)
        Me.TB119.Multiline = True
        Me.TB119.Name = "TB119"
        Me.TB119.ReadOnly = True
        Me.TB119.Size = New System.Drawing.Size(22, 51)
        Me.TB119.TabIndex = 485
        Me.TB119.Tag = "512"
        Me.TB119.Text = "10"
        Me.TB119.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB118
        '
        Me.TB118.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB118.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB118.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB118.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB118.ForeColor = System.Drawing.Color.Black
        Me.TB118.Location = New System.Drawing.Point(287, 164)
        Me.TB118.Multiline = True
        Me.TB118.Name = "TB118"
        Me.TB118.ReadOnly = True
        Me.TB118.Size = New System.Drawing.Size(22, 51)
        Me.TB118.TabIndex = 484
        Me.TB118.Tag = "511"
        Me.TB118.Text = "11"
        Me.TB118.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox244
        '
        Me.TextBox244.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox244.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox244.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox244.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox244.ForeColor = System.Drawing.Color.White
        Me.TextBox244.Location = New System.Drawing.Point(486, 138)
        Me.TextBox244.Name = "TextBox244"
        Me.TextBox244.ReadOnly = True
        Me.TextBox244.Size = New System.Drawing.Size(24, 23)
        Me.TextBox244.TabIndex = 483
        Me.TextBox244.Text = "18"
        Me.TextBox244.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox245
        '
        Me.TextBox245.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox245.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox245.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox245.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox245.ForeColor = System.Drawing.Color.White
        Me.TextBox245.Location = New System.Drawing.Point(461, 138)
        Me.TextBox245.Name = "TextBox245"
        Me.TextBox245.ReadOnly = True
        Me.TextBox245.Size = New System.Drawing.Size(24, 23)
        Me.TextBox245.TabIndex = 482
        Me.TextBox245.Text = "17"
        Me.TextBox245.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox246
        '
        Me.TextBox246.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox246.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox246.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox246.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox246.ForeColor = System.Drawing.Color.White
        Me.TextBox246.Location = New System.Drawing.Point(436, 138)
        Me.TextBox246.Name = "TextBox246"
        Me.TextBox246.ReadOnly = True
        Me.TextBox246.Size = New System.Drawing.Size(24, 23)
        Me.TextBox246.TabIndex = 481
        Me.TextBox246.Text = "16"
        Me.TextBox246.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox247
        '
        Me.TextBox247.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox247.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox247.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox247.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox247.ForeColor = System.Drawing.Color.White
        Me.TextBox247.Location = New System.Drawing.Point(411, 138)
        Me.TextBox247.Name = "TextBox247"
        Me.TextBox247.ReadOnly = True
        Me.TextBox247.Size = New System.Drawing.Size(24, 23)
        Me.TextBox247.TabIndex = 480
        Me.TextBox247.Text = "15"
        Me.TextBox247.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox248
        '
        Me.TextBox248.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox248.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox248.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox248.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox248.ForeColor = System.Drawing.Color.White
        Me.TextBox248.Location = New System.Drawing.Point(386, 138)
        Me.TextBox248.Name = "TextBox248"
        Me.TextBox248.ReadOnly = True
        Me.TextBox248.Size = New System.Drawing.Size(24, 23)
        Me.TextBox248.TabIndex = 479
        Me.TextBox248.Text = "14"
        Me.TextBox248.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox249
        '
        Me.TextBox249.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox249.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox249.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox249.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox249.ForeColor = System.Drawing.Color.White
        Me.TextBox249.Location = New System.Drawing.Point(361, 138)
        Me.TextBox249.Name = "TextBox249"
        Me.TextBox249.ReadOnly = True
        Me.TextBox249.Size = New System.Drawing.Size(24, 23)
        Me.TextBox249.TabIndex = 478
        Me.TextBox249.Text = "13"
        Me.TextBox249.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox250
        '
        Me.TextBox250.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox250.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox250.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox250.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox250.ForeColor = System.Drawing.Color.White
        Me.TextBox250.Location = New System.Drawing.Point(336, 138)
        Me.TextBox250.Name = "TextBox250"
        Me.TextBox250.ReadOnly = True
        Me.TextBox250.Size = New System.Drawing.Size(24, 23)
        Me.TextBox250.TabIndex = 477
        Me.TextBox250.Text = "12"
        Me.TextBox250.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox251
        '
        Me.TextBox251.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox251.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox251.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox251.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox251.ForeColor = System.Drawing.Color.White
        Me.TextBox251.Location = New System.Drawing.Point(311, 138)
        Me.TextBox251.Name = "TextBox251"
        Me.TextBox251.ReadOnly = True
        Me.TextBox251.Size = New System.Drawing.Size(24, 23)
        Me.TextBox251.TabIndex = 476
        Me.TextBox251.Text = "11"
        Me.TextBox251.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox252
        '
        Me.TextBox252.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox252.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox252.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox252.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox252.ForeColor = System.Drawing.Color.White
        Me.TextBox252.Location = New System.Drawing.Point(286, 138)
        Me.TextBox252.Name = "TextBox252"
        Me.TextBox252.ReadOnly = True
        Me.TextBox252.Size = New System.Drawing.Size(24, 23)
        Me.TextBox252.TabIndex = 475
        Me.TextBox252.Text = "10"
        Me.TextBox252.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB117
        '
        Me.TB117.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB117.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB117.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB117.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB117.ForeColor = System.Drawing.Color.Black
        Me.TB117.Location = New System.Drawing.Point(489, 81)
        Me.TB117.Multiline = True
        Me.TB117.Name = "TB117"
        Me.TB117.ReadOnly = True
        Me.TB117.Size = New System.Drawing.Size(22, 51)
        Me.TB117.TabIndex = 474
        Me.TB117.Tag = "509"
        Me.TB117.Text = "22"
        Me.TB117.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB116
        '
        Me.TB116.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB116.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB116.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB116.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB116.ForeColor = System.Drawing.Color.Black
        Me.TB116.Location = New System.Drawing.Point(463, 81)
        Me.TB116.Multiline = True
        Me.TB116.Name = "TB116"
        Me.TB116.ReadOnly = True
        Me.TB116.Size = New System.Drawing.Size(22, 51)
        Me.TB116.TabIndex = 473
        Me.TB116.Tag = "508"
        Me.TB116.Text = "20"
        Me.TB116.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB115
        '
        Me.TB115.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB115.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB115.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB115.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB115.ForeColor = System.Drawing.Color.Black
        Me.TB115.Location = New System.Drawing.Point(438, 81)
        Me.TB115.Multiline = True
        Me.TB115.Name = "TB115"
        Me.TB115.ReadOnly = True
        Me.TB115.Size = New System.Drawing.Size(22, 51)
        Me.TB115.TabIndex = 472
        Me.TB115.Tag = "507"
        Me.TB115.Text = "21"
        Me.TB115.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB114
        '
        Me.TB114.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB114.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB114.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB114.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB114.ForeColor = System.Drawing.Color.Black
        Me.TB114.Location = New System.Drawing.Point(413, 81)
        Me.TB114.Multiline = True
        Me.TB114.Name = "TB114"
        Me.TB114.ReadOnly = True
        Me.TB114.Size = New System.Drawing.Size(22, 51)
        Me.TB114.TabIndex = 471
        Me.TB114.Tag = "506"
        Me.TB114.Text = "02"
        Me.TB114.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB113
        '
        Me.TB113.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB113.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB113.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB113.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB113.ForeColor = System.Drawing.Color.Black
        Me.TB113.Location = New System.Drawing.Point(388, 81)
        Me.TB113.Multiline = True
        Me.TB113.Name = "TB113"
        Me.TB113.ReadOnly = True
        Me.TB113.Size = New System.Drawing.Size(22, 51)
        Me.TB113.TabIndex = 470
        Me.TB113.Tag = "505"
        Me.TB113.Text = "00"
        Me.TB113.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB112
        '
        Me.TB112.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB112.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB112.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB112.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB112.ForeColor = System.Drawing.Color.Black
        Me.TB112.Location = New System.Drawing.Point(363, 81)
        Me.TB112.Multiline = True
        Me.TB112.Name = "TB112"
        Me.TB112.ReadOnly = True
        Me.TB112.Size = New System.Drawing.Size(22, 51)
        Me.TB112.TabIndex = 469
        Me.TB112.Tag = "504"
        Me.TB112.Text = "01"
        Me.TB112.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB111
        '
        Me.TB111.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB111.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB111.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB111.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB111.ForeColor = System.Drawing.Color.Black
        Me.TB111.Location = New System.Drawing.Point(339, 81)
        Me.TB111.Multiline = True
        Me.TB111.Name = "TB111"
        Me.TB111.ReadOnly = True
        Me.TB111.Size = New System.Drawing.Size(22, 51)
        Me.TB111.TabIndex = 468
        Me.TB111.Tag = "503"
        Me.TB111.Text = "12"
        Me.TB111.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB110
        '
        Me.TB110.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB110.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB110.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB110.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB110.ForeColor = System.Drawing.Color.Black
        Me.TB110.Location = New System.Drawing.Point(314, 81)
        Me.TB110.Multiline = True
        Me.TB110.Name = "TB110"
        Me.TB110.ReadOnly = True
        Me.TB110.Size = New System.Drawing.Size(22, 51)
        Me.TB110.TabIndex = 467
        Me.TB110.Tag = "502"
        Me.TB110.Text = "10"
        Me.TB110.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB109
        '
        Me.TB109.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB109.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB109.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB109.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB109.ForeColor = System.Drawing.Color.Black
        Me.TB109.Location = New System.Drawing.Point(288, 81)
        Me.TB109.Multiline = True
        Me.TB109.Name = "TB109"
        Me.TB109.ReadOnly = True
        Me.TB109.Size = New System.Drawing.Size(22, 51)
        Me.TB109.TabIndex = 466
        Me.TB109.Tag = "501"
        Me.TB109.Text = "11"
        Me.TB109.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox226
        '
        Me.TextBox226.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox226.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox226.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox226.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox226.ForeColor = System.Drawing.Color.White
        Me.TextBox226.Location = New System.Drawing.Point(487, 55)
        Me.TextBox226.Name = "TextBox226"
        Me.TextBox226.ReadOnly = True
        Me.TextBox226.Size = New System.Drawing.Size(24, 23)
        Me.TextBox226.TabIndex = 465
        Me.TextBox226.Text = "9"
        Me.TextBox226.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox227
        '
        Me.TextBox227.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox227.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox227.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox227.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox227.ForeColor = System.Drawing.Color.White
        Me.TextBox227.Location = New System.Drawing.Point(462, 55)
        Me.TextBox227.Name = "TextBox227"
        Me.TextBox227.ReadOnly = True
        Me.TextBox227.Size = New System.Drawing.Size(24, 23)
        Me.TextBox227.TabIndex = 464
        Me.TextBox227.Text = "8"
        Me.TextBox227.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox228
        '
        Me.TextBox228.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox228.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox228.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox228.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox228.ForeColor = System.Drawing.Color.White
        Me.TextBox228.Location = New System.Drawing.Point(437, 55)
        Me.TextBox228.Name = "TextBox228"
        Me.TextBox228.ReadOnly = True
        Me.TextBox228.Size = New System.Drawing.Size(24, 23)
        Me.TextBox228.TabIndex = 463
        Me.TextBox228.Text = "7"
        Me.TextBox228.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox229
        '
        Me.TextBox229.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox229.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox229.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox229.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox229.ForeColor = System.Drawing.Color.White
        Me.TextBox229.Location = New System.Drawing.Point(412, 55)
        Me.TextBox229.Name = "TextBox229"
        Me.TextBox229.ReadOnly = True
        Me.TextBox229.Size = New System.Drawing.Size(24, 23)
        Me.TextBox229.TabIndex = 462
        Me.TextBox229.Text = "6"
        Me.TextBox229.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox230
        '
        Me.TextBox230.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox230.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox230.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox230.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox230.ForeColor = System.Drawing.Color.White
        Me.TextBox230.Location = New System.Drawing.Point(387, 55)
        Me.TextBox230.Name = "TextBox230"
        Me.TextBox230.ReadOnly = True
        Me.TextBox230.Size = New System.Drawing.Size(24, 23)
        Me.TextBox230.TabIndex = 461
        Me.TextBox230.Text = "5"
        Me.TextBox230.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox231
        '
        Me.TextBox231.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox231.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox231.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox231.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox231.ForeColor = System.Drawing.Color.White
        Me.TextBox231.Location = New System.Drawing.Point(362, 55)
        Me.TextBox231.Name = "TextBox231"
        Me.TextBox231.ReadOnly = True
        Me.TextBox231.Size = New System.Drawing.Size(24, 23)
        Me.TextBox231.TabIndex = 460
        Me.TextBox231.Text = "4"
        Me.TextBox231.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox232
        '
        Me.TextBox232.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox232.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox232.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox232.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox232.ForeColor = System.Drawing.Color.White
        Me.TextBox232.Location = New System.Drawing.Point(337, 55)
        Me.TextBox232.Name = "TextBox232"
        Me.TextBox232.ReadOnly = True
        Me.TextBox232.Size = New System.Drawing.Size(24, 23)
        Me.TextBox232.TabIndex = 459
        Me.TextBox232.Text = "3"
        Me.TextBox232.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox233
        '
        Me.TextBox233.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox233.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox233.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox233.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox233.ForeColor = System.Drawing.Color.White
        Me.TextBox233.Location = New System.Drawing.Point(312, 55)
        Me.TextBox233.Name = "TextBox233"
        Me.TextBox233.ReadOnly = True
        Me.TextBox233.Size = New System.Drawing.Size(24, 23)
        Me.TextBox233.TabIndex = 458
        Me.TextBox233.Text = "2"
        Me.TextBox233.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox234
        '
        Me.TextBox234.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox234.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox234.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox234.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox234.ForeColor = System.Drawing.Color.White
        Me.TextBox234.Location = New System.Drawing.Point(287, 55)
        Me.TextBox234.Name = "TextBox234"
        Me.TextBox234.ReadOnly = True
        Me.TextBox234.Size = New System.Drawing.Size(24, 23)
        Me.TextBox234.TabIndex = 457
        Me.TextBox234.Text = "1"
        Me.TextBox234.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button_6
        '
        Me.Button_6.BackColor = System.Drawing.Color.SpringGreen
        Me.Button_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_6.Location = New System.Drawing.Point(530, 12)
        Me.Button_6.Name = "Button_6"
        Me.Button_6.Size = New System.Drawing.Size(344, 32)
        Me.Button_6.TabIndex = 588
        Me.Button_6.Text = "2. System konvertieren"
        Me.Button_6.UseVisualStyleBackColor = False
        '
        'TBAnzahlReihen
        '
        Me.TBAnzahlReihen.Location = New System.Drawing.Point(11, 631)
        Me.TBAnzahlReihen.Name = "TBAnzahlReihen"
        Me.TBAnzahlReihen.ReadOnly = True
        Me.TBAnzahlReihen.Size = New System.Drawing.Size(241, 20)
        Me.TBAnzahlReihen.TabIndex = 584
        Me.TBAnzahlReihen.Text = "Anzahl Reihen :"
        '
        'ListBox1
        '
        Me.ListBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox1.ItemHeight = 16
        Me.ListBox1.Location = New System.Drawing.Point(12, 50)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(240, 580)
        Me.ListBox1.TabIndex = 583
        '
        'ListBox2
        '
        Me.ListBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox2.HorizontalScrollbar = True
        Me.ListBox2.ItemHeight = 16
        Me.ListBox2.Location = New System.Drawing.Point(530, 50)
        Me.ListBox2.Name = "ListBox2"
        Me.ListBox2.Size = New System.Drawing.Size(344, 580)
        Me.ListBox2.TabIndex = 586
        '
        'TBAnzahlReihen2
        '
        Me.TBAnzahlReihen2.Location = New System.Drawing.Point(530, 631)
        Me.TBAnzahlReihen2.Name = "TBAnzahlReihen2"
        Me.TBAnzahlReihen2.ReadOnly = True
        Me.TBAnzahlReihen2.Size = New System.Drawing.Size(344, 20)
        Me.TBAnzahlReihen2.TabIndex = 587
        Me.TBAnzahlReihen2.Text = "Anzahl Reihen :"
        '
        'aktualisiere
        '
        Me.aktualisiere.BackColor = System.Drawing.Color.SpringGreen
        Me.aktualisiere.Cursor = System.Windows.Forms.Cursors.Hand
        Me.aktualisiere.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aktualisiere.Location = New System.Drawing.Point(12, 12)
        Me.aktualisiere.Name = "aktualisiere"
        Me.aktualisiere.Size = New System.Drawing.Size(240, 32)
        Me.aktualisiere.TabIndex = 585
        Me.aktualisiere.Text = "1. Lotto System importieren"
        Me.aktualisiere.UseVisualStyleBackColor = False
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.AddExtension = False
        Me.OpenFileDialog1.Title = "Welches System soll importiert werden?"
        '
        'Button39
        '
        Me.Button39.ImageAlign = System.Drawing.ContentAlignment.BottomRight
        Me.Button39.ImageIndex = 4
        Me.Button39.ImageList = Me.ImageList1
        Me.Button39.Location = New System.Drawing.Point(1128, 418)
        Me.Button39.Name = "Button39"
        Me.Button39.Size = New System.Drawing.Size(35, 35)
        Me.Button39.TabIndex = 627
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "")
        Me.ImageList1.Images.SetKeyName(1, "")
        Me.ImageList1.Images.SetKeyName(2, "")
        Me.ImageList1.Images.SetKeyName(3, "")
        Me.ImageList1.Images.SetKeyName(4, "")
        Me.ImageList1.Images.SetKeyName(5, "")
        '
        'Button38
        '
        Me.Button38.ImageAlign = System.Drawing.ContentAlignment.BottomRight
        Me.Button38.ImageIndex = 2
        Me.Button38.ImageList = Me.ImageList1
        Me.Button38.Location = New System.Drawing.Point(1088, 418)
        Me.Button38.Name = "Button38"
        Me.Button38.Size = New System.Drawing.Size(35, 35)
        Me.Button38.TabIndex = 626
        '
        'Button37
        '
        Me.Button37.ImageAlign = System.Drawing.ContentAlignment.BottomRight
        Me.Button37.ImageIndex = 0
        Me.Button37.ImageList = Me.ImageList1
        Me.Button37.Location = New System.Drawing.Point(1048, 418)
        Me.Button37.Name = "Button37"
        Me.Button37.Size = New System.Drawing.Size(35, 35)
        Me.Button37.TabIndex = 625
        '
        'Button36
        '
        Me.Button36.ImageAlign = System.Drawing.ContentAlignment.BottomRight
        Me.Button36.ImageIndex = 4
        Me.Button36.ImageList = Me.ImageList1
        Me.Button36.Location = New System.Drawing.Point(1128, 386)
        Me.Button36.Name = "Button36"
        Me.Button36.Size = New System.Drawing.Size(35, 35)
        Me.Button36.TabIndex = 624
        '
        'Button35
        '
        Me.Button35.ImageAlign = System.Drawing.ContentAlignment.BottomRight
        Me.Button35.ImageIndex = 2
        Me.Button35.ImageList = Me.ImageList1
        Me.Button35.Location = New System.Drawing.Point(1088, 386)
        Me.Button35.Name = "Button35"
        Me.Button35.Size = New System.Drawing.Size(35, 35)
        Me.Button35.TabIndex = 623
        '
        'Button34
        '
        Me.Button34.ImageAlign = System.Drawing.ContentAlignment.BottomRight
        Me.Button34.ImageIndex = 0
        Me.Button34.ImageList = Me.ImageList1
        Me.Button34.Location = New System.Drawing.Point(1048, 386)
        Me.Button34.Name = "Button34"
        Me.Button34.Size = New System.Drawing.Size(35, 35)
        Me.Button34.TabIndex = 622
        '
        'Button33
        '
        Me.Button33.ImageAlign = System.Drawing.ContentAlignment.BottomRight
        Me.Button33.ImageIndex = 4
        Me.Button33.ImageList = Me.ImageList1
        Me.Button33.Location = New System.Drawing.Point(1128, 354)
        Me.Button33.Name = "Button33"
        Me.Button33.Size = New System.Drawing.Size(35, 35)
        Me.Button33.TabIndex = 621
        '
        'Button32
        '
        Me.Button32.ImageAlign = System.Drawing.ContentAlignment.BottomRight
        Me.Button32.ImageIndex = 2
        Me.Button32.ImageList = Me.ImageList1
        Me.Button32.Location = New System.Drawing.Point(1088, 354)
        Me.Button32.Name = "Button32"
        Me.Button32.Size = New System.Drawing.Size(35, 35)
        Me.Button32.TabIndex = 620
        '
        'Button31
        '
        Me.Button31.ImageAlign = System.Drawing.ContentAlignment.BottomRight
        Me.Button31.ImageIndex = 0
        Me.Button31.ImageList = Me.ImageList1
        Me.Button31.Location = New System.Drawing.Point(1048, 354)
        Me.Button31.Name = "Button31"
        Me.Button31.Size = New System.Drawing.Size(35, 35)
        Me.Button31.TabIndex = 619
        '
        'Button30
        '
        Me.Button30.ImageAlign = System.Drawing.ContentAlignment.BottomRight
        Me.Button30.ImageIndex = 4
        Me.Button30.ImageList = Me.ImageList1
        Me.Button30.Location = New System.Drawing.Point(1128, 322)
        Me.Button30.Name = "Button30"
        Me.Button30.Size = New System.Drawing.Size(35, 35)
        Me.Button30.TabIndex = 618
        '
        'Button29
        '
        Me.Button29.ImageAlign = System.Drawing.ContentAlignment.BottomRight
        Me.Button29.ImageIndex = 2
        Me.Button29.ImageList = Me.ImageList1
        Me.Button29.Location = New System.Drawing.Point(1088, 322)
        Me.Button29.Name = "Button29"
        Me.Button29.Size = New System.Drawing.Size(35, 35)
        Me.Button29.TabIndex = 617
        '
        'Button28
        '
        Me.Button28.ImageAlign = System.Drawing.ContentAlignment.BottomRight
        Me.Button28.ImageIndex = 0
        Me.Button28.ImageList = Me.ImageList1
        Me.Button28.Location = New System.Drawing.Point(1048, 322)
        Me.Button28.Name = "Button28"
        Me.Button28.Size = New System.Drawing.Size(35, 35)
        Me.Button28.TabIndex = 616
        '
        'Button27
        '
        Me.Button27.ImageAlign = System.Drawing.ContentAlignment.BottomRight
        Me.Button27.ImageIndex = 4
        Me.Button27.ImageList = Me.ImageList1
        Me.Button27.Location = New System.Drawing.Point(1128, 290)
        Me.Button27.Name = "Button27"
        Me.Button27.Size = New System.Drawing.Size(35, 35)
        Me.Button27.TabIndex = 615
        '
        'Button26
        '
        Me.Button26.ImageAlign = System.Drawing.ContentAlignment.BottomRight
        Me.Button26.ImageIndex = 2
        Me.Button26.ImageList = Me.ImageList1
        Me.Button26.Location = New System.Drawing.Point(1088, 290)
        Me.Button26.Name = "Button26"
        Me.Button26.Size = New System.Drawing.Size(35, 35)
        Me.Button26.TabIndex = 614
        '
        'Button25
        '
        Me.Button25.ImageAlign = System.Drawing.ContentAlignment.BottomRight
        Me.Button25.ImageIndex = 0
        Me.Button25.ImageList = Me.ImageList1
        Me.Button25.Location = New System.Drawing.Point(1048, 290)
        Me.Button25.Name = "Button25"
        Me.Button25.Size = New System.Drawing.Size(35, 35)
        Me.Button25.TabIndex = 613
        '
        'Button24
        '
        Me.Button24.ImageAlign = System.Drawing.ContentAlignment.BottomRight
        Me.Button24.ImageIndex = 4
        Me.Button24.ImageList = Me.ImageList1
        Me.Button24.Location = New System.Drawing.Point(1128, 258)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(35, 35)
        Me.Button24.TabIndex = 612
        '
        'Button23
        '
        Me.Button23.ImageAlign = System.Drawing.ContentAlignment.BottomRight
        Me.Button23.ImageIndex = 2
        Me.Button23.ImageList = Me.ImageList1
        Me.Button23.Location = New System.Drawing.Point(1088, 258)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(35, 35)
        Me.Button23.TabIndex = 611
        '
        'Button22
        '
        Me.Button22.ImageAlign = System.Drawing.ContentAlignment.BottomRight
        Me.Button22.ImageIndex = 0
        Me.Button22.ImageList = Me.ImageList1
        Me.Button22.Location = New System.Drawing.Point(1048, 258)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(35, 35)
        Me.Button22.TabIndex = 610
        '
        'Button21
        '
        Me.Button21.ImageAlign = System.Drawing.ContentAlignment.BottomRight
        Me.Button21.ImageIndex = 4
        Me.Button21.ImageList = Me.ImageList1
        Me.Button21.Location = New System.Drawing.Point(1128, 226)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(35, 35)
        Me.Button21.TabIndex = 609
        '
        'Button20
        '
        Me.Button20.ImageAlign = System.Drawing.ContentAlignment.BottomRight
        Me.Button20.ImageIndex = 2
        Me.Button20.ImageList = Me.ImageList1
        Me.Button20.Location = New System.Drawing.Point(1088, 226)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(35, 35)
        Me.Button20.TabIndex = 608
        '
        'Button19
        '
        Me.Button19.ImageAlign = System.Drawing.ContentAlignment.BottomRight
        Me.Button19.ImageIndex = 0
        Me.Button19.ImageList = Me.ImageList1
        Me.Button19.Location = New System.Drawing.Point(1048, 226)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(35, 35)
        Me.Button19.TabIndex = 607
        '
        'Button18
        '
        Me.Button18.ImageAlign = System.Drawing.ContentAlignment.BottomRight
        Me.Button18.ImageIndex = 4
        Me.Button18.ImageList = Me.ImageList1
        Me.Button18.Location = New System.Drawing.Point(1128, 194)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(35, 35)
        Me.Button18.TabIndex = 606
        '
        'Button17
        '
        Me.Button17.ImageAlign = System.Drawing.ContentAlignment.BottomRight
        Me.Button17.ImageIndex = 2
        Me.Button17.ImageList = Me.ImageList1
        Me.Button17.Location = New System.Drawing.Point(1088, 194)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(35, 35)
        Me.Button17.TabIndex = 605
        '
        'Button16
        '
        Me.Button16.ImageAlign = System.Drawing.ContentAlignment.BottomRight
        Me.Button16.ImageIndex = 0
        Me.Button16.ImageList = Me.ImageList1
        Me.Button16.Location = New System.Drawing.Point(1048, 194)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(35, 35)
        Me.Button16.TabIndex = 604
        '
        'Button15
        '
        Me.Button15.ImageAlign = System.Drawing.ContentAlignment.BottomRight
        Me.Button15.ImageIndex = 4
        Me.Button15.ImageList = Me.ImageList1
        Me.Button15.Location = New System.Drawing.Point(1128, 162)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(35, 35)
        Me.Button15.TabIndex = 603
        '
        'Button14
        '
        Me.Button14.ImageAlign = System.Drawing.ContentAlignment.BottomRight
        Me.Button14.ImageIndex = 2
        Me.Button14.ImageList = Me.ImageList1
        Me.Button14.Location = New System.Drawing.Point(1088, 162)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(35, 35)
        Me.Button14.TabIndex = 602
        '
        'Button13
        '
        Me.Button13.ImageAlign = System.Drawing.ContentAlignment.BottomRight
        Me.Button13.ImageIndex = 0
        Me.Button13.ImageList = Me.ImageList1
        Me.Button13.Location = New System.Drawing.Point(1048, 162)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(35, 35)
        Me.Button13.TabIndex = 601
        '
        'Button12
        '
        Me.Button12.ImageAlign = System.Drawing.ContentAlignment.BottomRight
        Me.Button12.ImageIndex = 4
        Me.Button12.ImageList = Me.ImageList1
        Me.Button12.Location = New System.Drawing.Point(1128, 130)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(35, 35)
        Me.Button12.TabIndex = 600
        '
        'Button11
        '
        Me.Button11.ImageAlign = System.Drawing.ContentAlignment.BottomRight
        Me.Button11.ImageIndex = 2
        Me.Button11.ImageList = Me.ImageList1
        Me.Button11.Location = New System.Drawing.Point(1088, 130)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(35, 35)
        Me.Button11.TabIndex = 599
        '
        'Button10
        '
        Me.Button10.ImageAlign = System.Drawing.ContentAlignment.BottomRight
        Me.Button10.ImageIndex = 0
        Me.Button10.ImageList = Me.ImageList1
        Me.Button10.Location = New System.Drawing.Point(1048, 130)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(35, 35)
        Me.Button10.TabIndex = 598
        '
        'Button9
        '
        Me.Button9.ImageAlign = System.Drawing.ContentAlignment.BottomRight
        Me.Button9.ImageIndex = 4
        Me.Button9.ImageList = Me.ImageList1
        Me.Button9.Location = New System.Drawing.Point(1128, 98)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(35, 35)
        Me.Button9.TabIndex = 597
        '
        'Button8
        '
        Me.Button8.ImageAlign = System.Drawing.ContentAlignment.BottomRight
        Me.Button8.ImageIndex = 2
        Me.Button8.ImageList = Me.ImageList1
        Me.Button8.Location = New System.Drawing.Point(1088, 98)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(35, 35)
        Me.Button8.TabIndex = 596
        '
        'Button7
        '
        Me.Button7.ImageAlign = System.Drawing.ContentAlignment.BottomRight
        Me.Button7.ImageIndex = 0
        Me.Button7.ImageList = Me.ImageList1
        Me.Button7.Location = New System.Drawing.Point(1048, 98)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(35, 35)
        Me.Button7.TabIndex = 595
        '
        'Button6
        '
        Me.Button6.ImageAlign = System.Drawing.ContentAlignment.BottomRight
        Me.Button6.ImageIndex = 4
        Me.Button6.ImageList = Me.ImageList1
        Me.Button6.Location = New System.Drawing.Point(1128, 66)
        Me.Button6.Name = "Button6"
        Me.Button6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button6.Size = New System.Drawing.Size(35, 35)
        Me.Button6.TabIndex = 594
        '
        'Button5
        '
        Me.Button5.ImageAlign = System.Drawing.ContentAlignment.BottomRight
        Me.Button5.ImageIndex = 2
        Me.Button5.ImageList = Me.ImageList1
        Me.Button5.Location = New System.Drawing.Point(1088, 66)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(35, 35)
        Me.Button5.TabIndex = 593
        '
        'Button4
        '
        Me.Button4.ImageAlign = System.Drawing.ContentAlignment.BottomRight
        Me.Button4.ImageIndex = 0
        Me.Button4.ImageList = Me.ImageList1
        Me.Button4.Location = New System.Drawing.Point(1048, 66)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(35, 35)
        Me.Button4.TabIndex = 592
        '
        'Button3
        '
        Me.Button3.ImageAlign = System.Drawing.ContentAlignment.BottomRight
        Me.Button3.ImageIndex = 4
        Me.Button3.ImageList = Me.ImageList1
        Me.Button3.Location = New System.Drawing.Point(1128, 34)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(35, 35)
        Me.Button3.TabIndex = 591
        '
        'Button2
        '
        Me.Button2.ImageAlign = System.Drawing.ContentAlignment.BottomRight
        Me.Button2.ImageIndex = 2
        Me.Button2.ImageList = Me.ImageList1
        Me.Button2.Location = New System.Drawing.Point(1088, 34)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(35, 35)
        Me.Button2.TabIndex = 590
        '
        'Button1
        '
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.BottomRight
        Me.Button1.ImageIndex = 0
        Me.Button1.ImageList = Me.ImageList1
        Me.Button1.Location = New System.Drawing.Point(1048, 34)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(35, 35)
        Me.Button1.TabIndex = 589
        '
        'TextBox13
        '
        Me.TextBox13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox13.Location = New System.Drawing.Point(919, 417)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.ReadOnly = True
        Me.TextBox13.Size = New System.Drawing.Size(100, 22)
        Me.TextBox13.TabIndex = 648
        Me.TextBox13.Text = "Spiel-Nr.: 13"
        '
        'TextBox12
        '
        Me.TextBox12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox12.Location = New System.Drawing.Point(919, 385)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.ReadOnly = True
        Me.TextBox12.Size = New System.Drawing.Size(100, 22)
        Me.TextBox12.TabIndex = 647
        Me.TextBox12.Text = "Spiel-Nr.: 12"
        '
        'TextBox11
        '
        Me.TextBox11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox11.Location = New System.Drawing.Point(919, 353)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.ReadOnly = True
        Me.TextBox11.Size = New System.Drawing.Size(100, 22)
        Me.TextBox11.TabIndex = 646
        Me.TextBox11.Text = "Spiel-Nr.: 11"
        '
        'TextBox10
        '
        Me.TextBox10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox10.Location = New System.Drawing.Point(919, 321)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.ReadOnly = True
        Me.TextBox10.Size = New System.Drawing.Size(100, 22)
        Me.TextBox10.TabIndex = 645
        Me.TextBox10.Text = "Spiel-Nr.: 10"
        '
        'TextBox9
        '
        Me.TextBox9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox9.Location = New System.Drawing.Point(919, 289)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.ReadOnly = True
        Me.TextBox9.Size = New System.Drawing.Size(100, 22)
        Me.TextBox9.TabIndex = 644
        Me.TextBox9.Text = "Spiel-Nr.: 09"
        '
        'TextBox8
        '
        Me.TextBox8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox8.Location = New System.Drawing.Point(919, 257)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.ReadOnly = True
        Me.TextBox8.Size = New System.Drawing.Size(100, 22)
        Me.TextBox8.TabIndex = 643
        Me.TextBox8.Text = "Spiel-Nr.: 08"
        '
        'TextBox7
        '
        Me.TextBox7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox7.Location = New System.Drawing.Point(919, 225)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.ReadOnly = True
        Me.TextBox7.Size = New System.Drawing.Size(100, 22)
        Me.TextBox7.TabIndex = 642
        Me.TextBox7.Text = "Spiel-Nr.: 07"
        '
        'TextBox6
        '
        Me.TextBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox6.Location = New System.Drawing.Point(919, 193)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.ReadOnly = True
        Me.TextBox6.Size = New System.Drawing.Size(100, 22)
        Me.TextBox6.TabIndex = 641
        Me.TextBox6.Text = "Spiel-Nr.: 06"
        '
        'TextBox5
        '
        Me.TextBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox5.Location = New System.Drawing.Point(919, 161)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.ReadOnly = True
        Me.TextBox5.Size = New System.Drawing.Size(100, 22)
        Me.TextBox5.TabIndex = 640
        Me.TextBox5.Text = "Spiel-Nr.: 05"
        '
        'TextBox4
        '
        Me.TextBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox4.Location = New System.Drawing.Point(919, 129)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.ReadOnly = True
        Me.TextBox4.Size = New System.Drawing.Size(100, 22)
        Me.TextBox4.TabIndex = 639
        Me.TextBox4.Text = "Spiel-Nr.: 04"
        '
        'TextBox3
        '
        Me.TextBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox3.Location = New System.Drawing.Point(919, 97)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.ReadOnly = True
        Me.TextBox3.Size = New System.Drawing.Size(100, 22)
        Me.TextBox3.TabIndex = 638
        Me.TextBox3.Text = "Spiel-Nr.: 03"
        '
        'TextBox2
        '
        Me.TextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2.Location = New System.Drawing.Point(919, 65)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ReadOnly = True
        Me.TextBox2.Size = New System.Drawing.Size(100, 22)
        Me.TextBox2.TabIndex = 637
        Me.TextBox2.Text = "Spiel-Nr.: 02"
        '
        'TextBox1
        '
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(919, 33)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(100, 22)
        Me.TextBox1.TabIndex = 636
        Me.TextBox1.Text = "Spiel-Nr.: 01"
        '
        'Button48
        '
        Me.Button48.BackgroundImage = CType(resources.GetObject("Button48.BackgroundImage"), System.Drawing.Image)
        Me.Button48.Location = New System.Drawing.Point(1037, 459)
        Me.Button48.Name = "Button48"
        Me.Button48.Size = New System.Drawing.Size(136, 23)
        Me.Button48.TabIndex = 634
        Me.Button48.Text = "Einstellung abspeichern"
        Me.Button48.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 654)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(118, 13)
        Me.Label1.TabIndex = 649
        Me.Label1.Text = "Max. 1.000.000 Reihen"
        '
        'Lotto_to_Toto
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.Titelbild_Vollversion_hintergrund
        Me.ClientSize = New System.Drawing.Size(1264, 680)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TextBox13)
        Me.Controls.Add(Me.TextBox12)
        Me.Controls.Add(Me.TextBox11)
        Me.Controls.Add(Me.TextBox10)
        Me.Controls.Add(Me.TextBox9)
        Me.Controls.Add(Me.TextBox8)
        Me.Controls.Add(Me.TextBox7)
        Me.Controls.Add(Me.TextBox6)
        Me.Controls.Add(Me.TextBox5)
        Me.Controls.Add(Me.TextBox4)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Button48)
        Me.Controls.Add(Me.Button39)
        Me.Controls.Add(Me.Button38)
        Me.Controls.Add(Me.Button37)
        Me.Controls.Add(Me.Button36)
        Me.Controls.Add(Me.Button35)
        Me.Controls.Add(Me.Button34)
        Me.Controls.Add(Me.Button33)
        Me.Controls.Add(Me.Button32)
        Me.Controls.Add(Me.Button31)
        Me.Controls.Add(Me.Button30)
        Me.Controls.Add(Me.Button29)
        Me.Controls.Add(Me.Button28)
        Me.Controls.Add(Me.Button27)
        Me.Controls.Add(Me.Button26)
        Me.Controls.Add(Me.Button25)
        Me.Controls.Add(Me.Button24)
        Me.Controls.Add(Me.Button23)
        Me.Controls.Add(Me.Button22)
        Me.Controls.Add(Me.Button21)
        Me.Controls.Add(Me.Button20)
        Me.Controls.Add(Me.Button19)
        Me.Controls.Add(Me.Button18)
        Me.Controls.Add(Me.Button17)
        Me.Controls.Add(Me.Button16)
        Me.Controls.Add(Me.Button15)
        Me.Controls.Add(Me.Button14)
        Me.Controls.Add(Me.Button13)
        Me.Controls.Add(Me.Button12)
        Me.Controls.Add(Me.Button11)
        Me.Controls.Add(Me.Button10)
        Me.Controls.Add(Me.Button9)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button_6)
        Me.Controls.Add(Me.TBAnzahlReihen)
        Me.Controls.Add(Me.ListBox1)
        Me.Controls.Add(Me.ListBox2)
        Me.Controls.Add(Me.TBAnzahlReihen2)
        Me.Controls.Add(Me.aktualisiere)
        Me.Controls.Add(Me.TB171)
        Me.Controls.Add(Me.TB170)
        Me.Controls.Add(Me.TB169)
        Me.Controls.Add(Me.TB168)
        Me.Controls.Add(Me.TB167)
        Me.Controls.Add(Me.TB166)
        Me.Controls.Add(Me.TB165)
        Me.Controls.Add(Me.TB164)
        Me.Controls.Add(Me.TB163)
        Me.Controls.Add(Me.TextBox334)
        Me.Controls.Add(Me.TextBox335)
        Me.Controls.Add(Me.TextBox336)
        Me.Controls.Add(Me.TextBox337)
        Me.Controls.Add(Me.TextBox338)
        Me.Controls.Add(Me.TextBox339)
        Me.Controls.Add(Me.TextBox340)
        Me.Controls.Add(Me.TextBox341)
        Me.Controls.Add(Me.TextBox342)
        Me.Controls.Add(Me.TB162)
        Me.Controls.Add(Me.TB161)
        Me.Controls.Add(Me.TB160)
        Me.Controls.Add(Me.TB159)
        Me.Controls.Add(Me.TB158)
        Me.Controls.Add(Me.TB157)
        Me.Controls.Add(Me.TB156)
        Me.Controls.Add(Me.TB155)
        Me.Controls.Add(Me.TB154)
        Me.Controls.Add(Me.TextBox316)
        Me.Controls.Add(Me.TextBox317)
        Me.Controls.Add(Me.TextBox318)
        Me.Controls.Add(Me.TextBox319)
        Me.Controls.Add(Me.TextBox320)
        Me.Controls.Add(Me.TextBox321)
        Me.Controls.Add(Me.TextBox322)
        Me.Controls.Add(Me.TextBox323)
        Me.Controls.Add(Me.TextBox324)
        Me.Controls.Add(Me.TB153)
        Me.Controls.Add(Me.TB152)
        Me.Controls.Add(Me.TB151)
        Me.Controls.Add(Me.TB150)
        Me.Controls.Add(Me.TB149)
        Me.Controls.Add(Me.TB148)
        Me.Controls.Add(Me.TB147)
        Me.Controls.Add(Me.TB146)
        Me.Controls.Add(Me.TB145)
        Me.Controls.Add(Me.TextBox298)
        Me.Controls.Add(Me.TextBox299)
        Me.Controls.Add(Me.TextBox300)
        Me.Controls.Add(Me.TextBox301)
        Me.Controls.Add(Me.TextBox302)
        Me.Controls.Add(Me.TextBox303)
        Me.Controls.Add(Me.TextBox304)
        Me.Controls.Add(Me.TextBox305)
        Me.Controls.Add(Me.TextBox306)
        Me.Controls.Add(Me.TB144)
        Me.Controls.Add(Me.TB143)
        Me.Controls.Add(Me.TB142)
        Me.Controls.Add(Me.TB141)
        Me.Controls.Add(Me.TB140)
        Me.Controls.Add(Me.TB139)
        Me.Controls.Add(Me.TB138)
        Me.Controls.Add(Me.TB137)
        Me.Controls.Add(Me.TB136)
        Me.Controls.Add(Me.TextBox280)
        Me.Controls.Add(Me.TextBox281)
        Me.Controls.Add(Me.TextBox282)
        Me.Controls.Add(Me.TextBox283)
        Me.Controls.Add(Me.TextBox284)
        Me.Controls.Add(Me.TextBox285)
        Me.Controls.Add(Me.TextBox286)
        Me.Controls.Add(Me.TextBox287)
        Me.Controls.Add(Me.TextBox288)
        Me.Controls.Add(Me.TB135)
        Me.Controls.Add(Me.TB134)
        Me.Controls.Add(Me.TB133)
        Me.Controls.Add(Me.TB132)
        Me.Controls.Add(Me.TB131)
        Me.Controls.Add(Me.TB130)
        Me.Controls.Add(Me.TB129)
        Me.Controls.Add(Me.TB128)
        Me.Controls.Add(Me.TB127)
        Me.Controls.Add(Me.TextBox262)
        Me.Controls.Add(Me.TextBox263)
        Me.Controls.Add(Me.TextBox264)
        Me.Controls.Add(Me.TextBox265)
        Me.Controls.Add(Me.TextBox266)
        Me.Controls.Add(Me.TextBox267)
        Me.Controls.Add(Me.TextBox268)
        Me.Controls.Add(Me.TextBox269)
        Me.Controls.Add(Me.TextBox270)
        Me.Controls.Add(Me.TB126)
        Me.Controls.Add(Me.TB125)
        Me.Controls.Add(Me.TB124)
        Me.Controls.Add(Me.TB123)
        Me.Controls.Add(Me.TB122)
        Me.Controls.Add(Me.TB121)
        Me.Controls.Add(Me.TB120)
        Me.Controls.Add(Me.TB119)
        Me.Controls.Add(Me.TB118)
        Me.Controls.Add(Me.TextBox244)
        Me.Controls.Add(Me.TextBox245)
        Me.Controls.Add(Me.TextBox246)
        Me.Controls.Add(Me.TextBox247)
        Me.Controls.Add(Me.TextBox248)
        Me.Controls.Add(Me.TextBox249)
        Me.Controls.Add(Me.TextBox250)
        Me.Controls.Add(Me.TextBox251)
        Me.Controls.Add(Me.TextBox252)
        Me.Controls.Add(Me.TB117)
        Me.Controls.Add(Me.TB116)
        Me.Controls.Add(Me.TB115)
        Me.Controls.Add(Me.TB114)
        Me.Controls.Add(Me.TB113)
        Me.Controls.Add(Me.TB112)
        Me.Controls.Add(Me.TB111)
        Me.Controls.Add(Me.TB110)
        Me.Controls.Add(Me.TB109)
        Me.Controls.Add(Me.TextBox226)
        Me.Controls.Add(Me.TextBox227)
        Me.Controls.Add(Me.TextBox228)
        Me.Controls.Add(Me.TextBox229)
        Me.Controls.Add(Me.TextBox230)
        Me.Controls.Add(Me.TextBox231)
        Me.Controls.Add(Me.TextBox232)
        Me.Controls.Add(Me.TextBox233)
        Me.Controls.Add(Me.TextBox234)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Lotto_to_Toto"
        Me.Text = "Lotto_to_Toto"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
