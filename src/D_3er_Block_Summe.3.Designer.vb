Partial Class D_3er_Block_Summe
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        '
        'TB59
        '
        Me.TB59.Size = New System.Drawing.Size(22, 75)
        Me.TB59.TabIndex = 360
        Me.TB59.Tag = "305"
        Me.TB59.Text = "100"
        Me.TB59.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB58
        '
        Me.TB58.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB58.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB58.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB58.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB58.ForeColor = System.Drawing.Color.Black
        Me.TB58.Location = New System.Drawing.Point(120, 309)
        Me.TB58.Multiline = True
        Me.TB58.Name = "TB58"
        Me.TB58.Size = New System.Drawing.Size(22, 75)
        Me.TB58.TabIndex = 359
        Me.TB58.Tag = "304"
        Me.TB58.Text = "101"
        Me.TB58.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB57
        '
        Me.TB57.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB57.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB57.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB57.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB57.ForeColor = System.Drawing.Color.Black
        Me.TB57.Location = New System.Drawing.Point(96, 309)
        Me.TB57.Multiline = True
        Me.TB57.Name = "TB57"
        Me.TB57.Size = New System.Drawing.Size(22, 75)
        Me.TB57.TabIndex = 358
        Me.TB57.Tag = "303"
        Me.TB57.Text = "112"
        Me.TB57.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB56
        '
        Me.TB56.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB56.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB56.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB56.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB56.ForeColor = System.Drawing.Color.Black
        Me.TB56.Location = New System.Drawing.Point(71, 309)
        Me.TB56.Multiline = True
        Me.TB56.Name = "TB56"
        Me.TB56.Size = New System.Drawing.Size(22, 75)
        Me.TB56.TabIndex = 357
        Me.TB56.Tag = "302"
        Me.TB56.Text = "110"
        Me.TB56.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB55
        '
        Me.TB55.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB55.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB55.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB55.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB55.ForeColor = System.Drawing.Color.Black
        Me.TB55.Location = New System.Drawing.Point(45, 309)
        Me.TB55.Multiline = True
        Me.TB55.Name = "TB55"
        Me.TB55.Size = New System.Drawing.Size(22, 74)
        Me.TB55.TabIndex = 356
        Me.TB55.Tag = "301"
        Me.TB55.Text = "111"
        Me.TB55.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox136
        '
        Me.TextBox136.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox136.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox136.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox136.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox136.ForeColor = System.Drawing.Color.White
        Me.TextBox136.Location = New System.Drawing.Point(694, 283)
        Me.TextBox136.Name = "TextBox136"
        Me.TextBox136.Size = New System.Drawing.Size(24, 23)
        Me.TextBox136.TabIndex = 355
        Me.TextBox136.Text = "27"
        Me.TextBox136.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox137
        '
        Me.TextBox137.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox137.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox137.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox137.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox137.ForeColor = System.Drawing.Color.White
        Me.TextBox137.Location = New System.Drawing.Point(669, 283)
        Me.TextBox137.Name = "TextBox137"
        Me.TextBox137.Size = New System.Drawing.Size(24, 23)
        Me.TextBox137.TabIndex = 354
        Me.TextBox137.Text = "26"
        Me.TextBox137.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox138
        '
        Me.TextBox138.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox138.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox138.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox138.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox138.ForeColor = System.Drawing.Color.White
        Me.TextBox138.Location = New System.Drawing.Point(644, 283)
        Me.TextBox138.Name = "TextBox138"
        Me.TextBox138.Size = New System.Drawing.Size(24, 23)
        Me.TextBox138.TabIndex = 353
        Me.TextBox138.Text = "25"
        Me.TextBox138.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox139
        '
        Me.TextBox139.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox139.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox139.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox139.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox139.ForeColor = System.Drawing.Color.White
        Me.TextBox139.Location = New System.Drawing.Point(619, 283)
        Me.TextBox139.Name = "TextBox139"
        Me.TextBox139.Size = New System.Drawing.Size(24, 23)
        Me.TextBox139.TabIndex = 352
        Me.TextBox139.Text = "24"
        Me.TextBox139.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox140
        '
        Me.TextBox140.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox140.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox140.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox140.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox140.ForeColor = System.Drawing.Color.White
        Me.TextBox140.Location = New System.Drawing.Point(594, 283)
        Me.TextBox140.Name = "TextBox140"
        Me.TextBox140.Size = New System.Drawing.Size(24, 23)
        Me.TextBox140.TabIndex = 351
        Me.TextBox140.Text = "23"
        Me.TextBox140.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox141
        '
        Me.TextBox141.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox141.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox141.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox141.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox141.ForeColor = System.Drawing.Color.White
        Me.TextBox141.Location = New System.Drawing.Point(569, 283)
        Me.TextBox141.Name = "TextBox141"
        Me.TextBox141.Size = New System.Drawing.Size(24, 23)
        Me.TextBox141.TabIndex = 350
        Me.TextBox141.Text = "22"
        Me.TextBox141.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox142
        '
        Me.TextBox142.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox142.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox142.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox142.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox142.ForeColor = System.Drawing.Color.White
        Me.TextBox142.Location = New System.Drawing.Point(544, 283)
        Me.TextBox142.Name = "TextBox142"
        Me.TextBox142.Size = New System.Drawing.Size(24, 23)
        Me.TextBox142.TabIndex = 349
        Me.TextBox142.Text = "21"
        Me.TextBox142.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox143
        '
        Me.TextBox143.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox143.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox143.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox143.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox143.ForeColor = System.Drawing.Color.White
        Me.TextBox143.Location = New System.Drawing.Point(519, 283)
        Me.TextBox143.Name = "TextBox143"
        Me.TextBox143.Size = New System.Drawing.Size(24, 23)
        Me.TextBox143.TabIndex = 348
        Me.TextBox143.Text = "20"
        Me.TextBox143.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox144
        '
        Me.TextBox144.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox144.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox144.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox144.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox144.ForeColor = System.Drawing.Color.White
        Me.TextBox144.Location = New System.Drawing.Point(494, 283)
        Me.TextBox144.Name = "TextBox144"
        Me.TextBox144.Size = New System.Drawing.Size(24, 23)
        Me.TextBox144.TabIndex = 347
        Me.TextBox144.Text = "19"
        Me.TextBox144.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox145
        '
        Me.TextBox145.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox145.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox145.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox145.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox145.ForeColor = System.Drawing.Color.White
        Me.TextBox145.Location = New System.Drawing.Point(469, 283)
        Me.TextBox145.Name = "TextBox145"
        Me.TextBox145.Size = New System.Drawing.Size(24, 23)
        Me.TextBox145.TabIndex = 346
        Me.TextBox145.Text = "18"
        Me.TextBox145.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox146
        '
        Me.TextBox146.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox146.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox146.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox146.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox146.ForeColor = System.Drawing.Color.White
        Me.TextBox146.Location = New System.Drawing.Point(444, 283)
        Me.TextBox146.Name = "TextBox146"
        Me.TextBox146.Size = New System.Drawing.Size(24, 23)
        Me.TextBox146.TabIndex = 345
        Me.TextBox146.Text = "17"
        Me.TextBox146.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox147
        '
        Me.TextBox147.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox147.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox147.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox147.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox147.ForeColor = System.Drawing.Color.White
        Me.TextBox147.Location = New System.Drawing.Point(419, 283)
        Me.TextBox147.Name = "TextBox147"
        Me.TextBox147.Size = New System.Drawing.Size(24, 23)
        Me.TextBox147.TabIndex = 344
        Me.TextBox147.Text = "16"
        Me.TextBox147.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox148
        '
        Me.TextBox148.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox148.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox148.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox148.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox148.ForeColor = System.Drawing.Color.White
        Me.TextBox148.Location = New System.Drawing.Point(394, 283)
        Me.TextBox148.Name = "TextBox148"
        Me.TextBox148.Size = New System.Drawing.Size(24, 23)
        Me.TextBox148.TabIndex = 343
        Me.TextBox148.Text = "15"
        Me.TextBox148.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox149
        '
        Me.TextBox149.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox149.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox149.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox149.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox149.ForeColor = System.Drawing.Color.White
        Me.TextBox149.Location = New System.Drawing.Point(369, 283)
        Me.TextBox149.Name = "TextBox149"
        Me.TextBox149.Size = New System.Drawing.Size(24, 23)
        Me.TextBox149.TabIndex = 342
        Me.TextBox149.Text = "14"
        Me.TextBox149.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox150
        '
        Me.TextBox150.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox150.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox150.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox150.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox150.ForeColor = System.Drawing.Color.White
        Me.TextBox150.Location = New System.Drawing.Point(344, 283)
        Me.TextBox150.Name = "TextBox150"
        Me.TextBox150.Size = New System.Drawing.Size(24, 23)
        Me.TextBox150.TabIndex = 341
        Me.TextBox150.Text = "13"
        Me.TextBox150.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox151
        '
        Me.TextBox151.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox151.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox151.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox151.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox151.ForeColor = System.Drawing.Color.White
        Me.TextBox151.Location = New System.Drawing.Point(319, 283)
        Me.TextBox151.Name = "TextBox151"
        Me.TextBox151.Size = New System.Drawing.Size(24, 23)
        Me.TextBox151.TabIndex = 340
        Me.TextBox151.Text = "12"
        Me.TextBox151.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox152
        '
        Me.TextBox152.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox152.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox152.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox152.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox152.ForeColor = System.Drawing.Color.White
        Me.TextBox152.Location = New System.Drawing.Point(294, 283)
        Me.TextBox152.Name = "TextBox152"
        Me.TextBox152.Size = New System.Drawing.Size(24, 23)
        Me.TextBox152.TabIndex = 339
        Me.TextBox152.Text = "11"
        Me.TextBox152.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox153
        '
        Me.TextBox153.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox153.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox153.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox153.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox153.ForeColor = System.Drawing.Color.White
        Me.TextBox153.Location = New System.Drawing.Point(269, 283)
        Me.TextBox153.Name = "TextBox153"
        Me.TextBox153.Size = New System.Drawing.Size(24, 23)
        Me.TextBox153.TabIndex = 338
        Me.TextBox153.Text = "10"
        Me.TextBox153.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox154
        '
        Me.TextBox154.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox154.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox154.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox154.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox154.ForeColor = System.Drawing.Color.White
        Me.TextBox154.Location = New System.Drawing.Point(244, 283)
        Me.TextBox154.Name = "TextBox154"
        Me.TextBox154.Size = New System.Drawing.Size(24, 23)
        Me.TextBox154.TabIndex = 337
        Me.TextBox154.Text = "9"
        Me.TextBox154.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox155
        '
        Me.TextBox155.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox155.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox155.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox155.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox155.ForeColor = System.Drawing.Color.White
        Me.TextBox155.Location = New System.Drawing.Point(219, 283)
        Me.TextBox155.Name = "TextBox155"
        Me.TextBox155.Size = New System.Drawing.Size(24, 23)
        Me.TextBox155.TabIndex = 336
        Me.TextBox155.Text = "8"
        Me.TextBox155.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox156
        '
        Me.TextBox156.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox156.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox156.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox156.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox156.ForeColor = System.Drawing.Color.White
        Me.TextBox156.Location = New System.Drawing.Point(194, 283)
        Me.TextBox156.Name = "TextBox156"
        Me.TextBox156.Size = New System.Drawing.Size(24, 23)
        Me.TextBox156.TabIndex = 335
        Me.TextBox156.Text = "7"
        Me.TextBox156.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox157
        '
        Me.TextBox157.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox157.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox157.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox157.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox157.ForeColor = System.Drawing.Color.White
        Me.TextBox157.Location = New System.Drawing.Point(169, 283)
        Me.TextBox157.Name = "TextBox157"
        Me.TextBox157.Size = New System.Drawing.Size(24, 23)
        Me.TextBox157.TabIndex = 334
        Me.TextBox157.Text = "6"
        Me.TextBox157.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox158
        '
        Me.TextBox158.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox158.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox158.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox158.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox158.ForeColor = System.Drawing.Color.White
        Me.TextBox158.Location = New System.Drawing.Point(144, 283)
        Me.TextBox158.Name = "TextBox158"
        Me.TextBox158.Size = New System.Drawing.Size(24, 23)
        Me.TextBox158.TabIndex = 333
        Me.TextBox158.Text = "5"
        Me.TextBox158.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox159
        '
        Me.TextBox159.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox159.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox159.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox159.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox159.ForeColor = System.Drawing.Color.White
        Me.TextBox159.Location = New System.Drawing.Point(119, 283)
        Me.TextBox159.Name = "TextBox159"
        Me.TextBox159.Size = New System.Drawing.Size(24, 23)
        Me.TextBox159.TabIndex = 332
        Me.TextBox159.Text = "4"
        Me.TextBox159.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox160
        '
        Me.TextBox160.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox160.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox160.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox160.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox160.ForeColor = System.Drawing.Color.White
        Me.TextBox160.Location = New System.Drawing.Point(94, 283)
        Me.TextBox160.Name = "TextBox160"
        Me.TextBox160.Size = New System.Drawing.Size(24, 23)
        Me.TextBox160.TabIndex = 331
        Me.TextBox160.Text = "3"
        Me.TextBox160.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox161
        '
        Me.TextBox161.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox161.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox161.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox161.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox161.ForeColor = System.Drawing.Color.White
        Me.TextBox161.Location = New System.Drawing.Point(69, 283)
        Me.TextBox161.Name = "TextBox161"
        Me.TextBox161.Size = New System.Drawing.Size(24, 23)
        Me.TextBox161.TabIndex = 330
        Me.TextBox161.Text = "2"
        Me.TextBox161.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox162
        '
        Me.TextBox162.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox162.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox162.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox162.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox162.ForeColor = System.Drawing.Color.White
        Me.TextBox162.Location = New System.Drawing.Point(44, 283)
        Me.TextBox162.Name = "TextBox162"
        Me.TextBox162.Size = New System.Drawing.Size(24, 23)
        Me.TextBox162.TabIndex = 329
        Me.TextBox162.Text = "1"
        Me.TextBox162.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB54
        '
        Me.TB54.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB54.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB54.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB54.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB54.ForeColor = System.Drawing.Color.Black
        Me.TB54.Location = New System.Drawing.Point(698, 186)
        Me.TB54.Multiline = True
        Me.TB54.Name = "TB54"
        Me.TB54.Size = New System.Drawing.Size(22, 75)
        Me.TB54.TabIndex = 328
        Me.TB54.Tag = "227"
        Me.TB54.Text = "222"
        Me.TB54.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB53
        '
        Me.TB53.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB53.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB53.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB53.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB53.ForeColor = System.Drawing.Color.Black
        Me.TB53.Location = New System.Drawing.Point(673, 186)
        Me.TB53.Multiline = True
        Me.TB53.Name = "TB53"
        Me.TB53.Size = New System.Drawing.Size(22, 75)
        Me.TB53.TabIndex = 327
        Me.TB53.Tag = "226"
        Me.TB53.Text = "220"
        Me.TB53.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB52
        '
        Me.TB52.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB52.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB52.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB52.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB52.ForeColor = System.Drawing.Color.Black
        Me.TB52.Location = New System.Drawing.Point(647, 186)
        Me.TB52.Multiline = True
        Me.TB52.Name = "TB52"
        Me.TB52.Size = New System.Drawing.Size(22, 75)
        Me.TB52.TabIndex = 326
        Me.TB52.Tag = "225"
        Me.TB52.Text = "221"
        Me.TB52.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB51
        '
        Me.TB51.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB51.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB51.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB51.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB51.ForeColor = System.Drawing.Color.Black
        Me.TB51.Location = New System.Drawing.Point(622, 186)
        Me.TB51.Multiline = True
        Me.TB51.Name = "TB51"
        Me.TB51.Size = New System.Drawing.Size(22, 75)
        Me.TB51.TabIndex = 325
        Me.TB51.Tag = "224"
        Me.TB51.Text = "202"
        Me.TB51.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB50
        '
        Me.TB50.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB50.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB50.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB50.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB50.ForeColor = System.Drawing.Color.Black
        Me.TB50.Location = New System.Drawing.Point(597, 186)
        Me.TB50.Multiline = True
        Me.TB50.Name = "TB50"
        Me.TB50.Size = New System.Drawing.Size(22, 75)
        Me.TB50.TabIndex = 324
        Me.TB50.Tag = "223"
        Me.TB50.Text = "200"
        Me.TB50.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB49
        '
        Me.TB49.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB49.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB49.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB49.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB49.ForeColor = System.Drawing.Color.Black
        Me.TB49.Location = New System.Drawing.Point(572, 186)
        Me.TB49.Multiline = True
        Me.TB49.Name = "TB49"
        Me.TB49.Size = New System.Drawing.Size(22, 75)
        Me.TB49.TabIndex = 323
        Me.TB49.Tag = "222"
        Me.TB49.Text = "201"
        Me.TB49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB48
        '
        Me.TB48.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB48.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB48.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB48.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB48.ForeColor = System.Drawing.Color.Black
        Me.TB48.Location = New System.Drawing.Point(547, 186)
        Me.TB48.Multiline = True
        Me.TB48.Name = "TB48"
        Me.TB48.Size = New System.Drawing.Size(22, 75)
        Me.TB48.TabIndex = 322
        Me.TB48.Tag = "221"
        Me.TB48.Text = "212"
        Me.TB48.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB47
        '
        Me.TB47.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB47.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB47.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB47.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB47.ForeColor = System.Drawing.Color.Black
        Me.TB47.Location = New System.Drawing.Point(522, 186)
        Me.TB47.Multiline = True
        Me.TB47.Name = "TB47"
        Me.TB47.Size = New System.Drawing.Size(22, 75)
        Me.TB47.TabIndex = 321
        Me.TB47.Tag = "220"
        Me.TB47.Text = "210"
        Me.TB47.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB46
        '
        Me.TB46.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB46.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB46.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB46.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB46.ForeColor = System.Drawing.Color.Black
        Me.TB46.Location = New System.Drawing.Point(497, 186)
        Me.TB46.Multiline = True
        Me.TB46.Name = "TB46"
        Me.TB46.Size = New System.Drawing.Size(22, 75)
        Me.TB46.TabIndex = 320
        Me.TB46.Tag = "219"
        Me.TB46.Text = "211"
        Me.TB46.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB45
        '
        Me.TB45.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB45.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB45.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB45.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB45.ForeColor = System.Drawing.Color.Black
        Me.TB45.Location = New System.Drawing.Point(471, 186)
        Me.TB45.Multiline = True
        Me.TB45.Name = "TB45"
        Me.TB45.Size = New System.Drawing.Size(22, 75)
        Me.TB45.TabIndex = 319
        Me.TB45.Tag = "218"
        Me.TB45.Text = "022"
        Me.TB45.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB44
        '
        Me.TB44.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB44.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB44.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB44.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB44.ForeColor = System.Drawing.Color.Black
        Me.TB44.Location = New System.Drawing.Point(446, 186)
        Me.TB44.Multiline = True
        Me.TB44.Name = "TB44"
        Me.TB44.Size = New System.Drawing.Size(22, 75)
        Me.TB44.TabIndex = 318
        Me.TB44.Tag = "217"
        Me.TB44.Text = "020"
        Me.TB44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB43
        '
        Me.TB43.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB43.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB43.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB43.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB43.ForeColor = System.Drawing.Color.Black
        Me.TB43.Location = New System.Drawing.Point(421, 186)
        Me.TB43.Multiline = True
        Me.TB43.Name = "TB43"
        Me.TB43.Size = New System.Drawing.Size(22, 75)
        Me.TB43.TabIndex = 317
        Me.TB43.Tag = "216"
        Me.TB43.Text = "021"
        Me.TB43.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB42
        '
        Me.TB42.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB42.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB42.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB42.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB42.ForeColor = System.Drawing.Color.Black
        Me.TB42.Location = New System.Drawing.Point(396, 186)
        Me.TB42.Multiline = True
        Me.TB42.Name = "TB42"
        Me.TB42.Size = New System.Drawing.Size(22, 75)
        Me.TB42.TabIndex = 316
        Me.TB42.Tag = "215"
        Me.TB42.Text = "002"
        Me.TB42.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB41
        '
        Me.TB41.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB41.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB41.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB41.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB41.ForeColor = System.Drawing.Color.Black
        Me.TB41.Location = New System.Drawing.Point(371, 186)
        Me.TB41.Multiline = True
        Me.TB41.Name = "TB41"
        Me.TB41.Size = New System.Drawing.Size(22, 75)
        Me.TB41.TabIndex = 315
        Me.TB41.Tag = "214"
        Me.TB41.Text = "000"
        Me.TB41.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB40
        '
        Me.TB40.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB40.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB40.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB40.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB40.ForeColor = System.Drawing.Color.Black
        Me.TB40.Location = New System.Drawing.Point(347, 186)
        Me.TB40.Multiline = True
        Me.TB40.Name = "TB40"
        Me.TB40.Size = New System.Drawing.Size(22, 75)
        Me.TB40.TabIndex = 314
        Me.TB40.Tag = "213"
        Me.TB40.Text = "001"
        Me.TB40.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB39
        '
        Me.TB39.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB39.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB39.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB39.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB39.ForeColor = System.Drawing.Color.Black
        Me.TB39.Location = New System.Drawing.Point(322, 186)
        Me.TB39.Multiline = True
        Me.TB39.Name = "TB39"
        Me.TB39.Size = New System.Drawing.Size(22, 75)
        Me.TB39.TabIndex = 313
        Me.TB39.Tag = "212"
        Me.TB39.Text = "012"
        Me.TB39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB38
        '
        Me.TB38.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB38.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB38.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB38.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB38.ForeColor = System.Drawing.Color.Black
        Me.TB38.Location = New System.Drawing.Point(297, 186)
        Me.TB38.Multiline = True
        Me.TB38.Name = "TB38"
        Me.TB38.Size = New System.Drawing.Size(22, 74)
        Me.TB38.TabIndex = 312
        Me.TB38.Tag = "211"
        Me.TB38.Text = "010"
        Me.TB38.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB37
        '
        Me.TB37.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB37.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB37.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB37.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB37.ForeColor = System.Drawing.Color.Black
        Me.TB37.Location = New System.Drawing.Point(272, 186)
        Me.TB37.Multiline = True
        Me.TB37.Name = "TB37"
        Me.TB37.Size = New System.Drawing.Size(22, 75)
        Me.TB37.TabIndex = 311
        Me.TB37.Tag = "210"
        Me.TB37.Text = "011"
        Me.TB37.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB36
        '
        Me.TB36.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB36.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB36.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB36.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB36.ForeColor = System.Drawing.Color.Black
        Me.TB36.Location = New System.Drawing.Point(247, 186)
        Me.TB36.Multiline = True
        Me.TB36.Name = "TB36"
        Me.TB36.Size = New System.Drawing.Size(22, 75)
        Me.TB36.TabIndex = 310
        Me.TB36.Tag = "209"
        Me.TB36.Text = "122"
        Me.TB36.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB35
        '
        Me.TB35.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB35.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB35.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB35.ForeColor = System.Drawing.Color.Black
        Me.TB35.Location = New System.Drawing.Point(221, 186)
        Me.TB35.Multiline = True
        Me.TB35.Name = "TB35"
        Me.TB35.Size = New System.Drawing.Size(22, 75)
        Me.TB35.TabIndex = 309
        Me.TB35.Tag = "208"
        Me.TB35.Text = "120"
        Me.TB35.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB34
        '
        Me.TB34.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB34.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB34.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB34.ForeColor = System.Drawing.Color.Black
        Me.TB34.Location = New System.Drawing.Point(196, 186)
        Me.TB34.Multiline = True
        Me.TB34.Name = "TB34"
        Me.TB34.Size = New System.Drawing.Size(22, 75)
        Me.TB34.TabIndex = 308
        Me.TB34.Tag = "207"
        Me.TB34.Text = "121"
        Me.TB34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB33
        '
        Me.TB33.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB33.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB33.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB33.ForeColor = System.Drawing.Color.Black
        Me.TB33.Location = New System.Drawing.Point(171, 186)
        Me.TB33.Multiline = True
        Me.TB33.Name = "TB33"
        Me.TB33.Size = New System.Drawing.Size(22, 75)
        Me.TB33.TabIndex = 307
        Me.TB33.Tag = "206"
        Me.TB33.Text = "102"
        Me.TB33.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB32
        '
        Me.TB32.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB32.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB32.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB32.ForeColor = System.Drawing.Color.Black
        Me.TB32.Location = New System.Drawing.Point(146, 186)
        Me.TB32.Multiline = True
        Me.TB32.Name = "TB32"
        Me.TB32.Size = New System.Drawing.Size(22, 75)
        Me.TB32.TabIndex = 306
        Me.TB32.Tag = "205"
        Me.TB32.Text = "100"
        Me.TB32.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB31
        '
        Me.TB31.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB31.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB31.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB31.ForeColor = System.Drawing.Color.Black
        Me.TB31.Location = New System.Drawing.Point(121, 186)
        Me.TB31.Multiline = True
        Me.TB31.Name = "TB31"
        Me.TB31.Size = New System.Drawing.Size(22, 75)
        Me.TB31.TabIndex = 305
        Me.TB31.Tag = "204"
        Me.TB31.Text = "101"
        Me.TB31.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB30
        '
        Me.TB30.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB30.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB30.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB30.ForeColor = System.Drawing.Color.Black
        Me.TB30.Location = New System.Drawing.Point(97, 186)
        Me.TB30.Multiline = True
        Me.TB30.Name = "TB30"
        Me.TB30.Size = New System.Drawing.Size(22, 75)
        Me.TB30.TabIndex = 304
        Me.TB30.Tag = "203"
        Me.TB30.Text = "112"
        Me.TB30.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB29
        '
        Me.TB29.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB29.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB29.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB29.ForeColor = System.Drawing.Color.Black
        Me.TB29.Location = New System.Drawing.Point(72, 186)
        Me.TB29.Multiline = True
        Me.TB29.Name = "TB29"
        Me.TB29.Size = New System.Drawing.Size(22, 75)
        Me.TB29.TabIndex = 303
        Me.TB29.Tag = "202"
        Me.TB29.Text = "110"
        Me.TB29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB28
        '
        Me.TB28.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB28.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB28.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB28.ForeColor = System.Drawing.Color.Black
        Me.TB28.Location = New System.Drawing.Point(46, 186)
        Me.TB28.Multiline = True
        Me.TB28.Name = "TB28"
        Me.TB28.Size = New System.Drawing.Size(22, 74)
        Me.TB28.TabIndex = 302
        Me.TB28.Tag = "201"
        Me.TB28.Text = "111"
        Me.TB28.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox82
        '
        Me.TextBox82.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox82.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox82.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox82.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox82.ForeColor = System.Drawing.Color.White
        Me.TextBox82.Location = New System.Drawing.Point(695, 160)
        Me.TextBox82.Name = "TextBox82"
        Me.TextBox82.Size = New System.Drawing.Size(24, 23)
        Me.TextBox82.TabIndex = 301
        Me.TextBox82.Text = "27"
        Me.TextBox82.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox83
        '
        Me.TextBox83.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox83.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox83.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox83.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox83.ForeColor = System.Drawing.Color.White
        Me.TextBox83.Location = New System.Drawing.Point(670, 160)
        Me.TextBox83.Name = "TextBox83"
        Me.TextBox83.Size = New System.Drawing.Size(24, 23)
        Me.TextBox83.TabIndex = 300
        Me.TextBox83.Text = "26"
        Me.TextBox83.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox84
        '
        Me.TextBox84.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox84.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox84.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox84.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox84.ForeColor = System.Drawing.Color.White
        Me.TextBox84.Location = New System.Drawing.Point(645, 160)
        Me.TextBox84.Name = "TextBox84"
        Me.TextBox84.Size = New System.Drawing.Size(24, 23)
        Me.TextBox84.TabIndex = 299
        Me.TextBox84.Text = "25"
        Me.TextBox84.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox85
        '
        Me.TextBox85.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox85.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox85.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox85.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox85.ForeColor = System.Drawing.Color.White
        Me.TextBox85.Location = New System.Drawing.Point(620, 160)
        Me.TextBox85.Name = "TextBox85"
        Me.TextBox85.Size = New System.Drawing.Size(24, 23)
        Me.TextBox85.TabIndex = 298
        Me.TextBox85.Text = "24"
        Me.TextBox85.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox86
        '
        Me.TextBox86.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox86.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox86.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox86.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox86.ForeColor = System.Drawing.Color.White
        Me.TextBox86.Location = New System.Drawing.Point(595, 160)
        Me.TextBox86.Name = "TextBox86"
        Me.TextBox86.Size = New System.Drawing.Size(24, 23)
        Me.TextBox86.TabIndex = 297
        Me.TextBox86.Text = "23"
        Me.TextBox86.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox87
        '
        Me.TextBox87.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox87.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox87.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox87.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox87.ForeColor = System.Drawing.Color.White
        Me.TextBox87.Location = New System.Drawing.Point(570, 160)
        Me.TextBox87.Name = "TextBox87"
        Me.TextBox87.Size = New System.Drawing.Size(24, 23)
        Me.TextBox87.TabIndex = 296
        Me.TextBox87.Text = "22"
        Me.TextBox87.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox88
        '
        Me.TextBox88.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox88.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox88.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox88.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox88.ForeColor = System.Drawing.Color.White
        Me.TextBox88.Location = New System.Drawing.Point(545, 160)
        Me.TextBox88.Name = "TextBox88"
        Me.TextBox88.Size = New System.Drawing.Size(24, 23)
        Me.TextBox88.TabIndex = 295
        Me.TextBox88.Text = "21"
        Me.TextBox88.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox89
        '
        Me.TextBox89.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox89.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox89.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox89.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox89.ForeColor = System.Drawing.Color.White
        Me.TextBox89.Location = New System.Drawing.Point(520, 160)
        Me.TextBox89.Name = "TextBox89"
        Me.TextBox89.Size = New System.Drawing.Size(24, 23)
        Me.TextBox89.TabIndex = 294
        Me.TextBox89.Text = "20"
        Me.TextBox89.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox90
        '
        Me.TextBox90.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox90.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox90.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox90.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox90.ForeColor = System.Drawing.Color.White
        Me.TextBox90.Location = New System.Drawing.Point(495, 160)
        Me.TextBox90.Name = "TextBox90"
        Me.TextBox90.Size = New System.Drawing.Size(24, 23)
        Me.TextBox90.TabIndex = 293
        Me.TextBox90.Text = "19"
        Me.TextBox90.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox91
        '
        Me.TextBox91.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox91.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox91.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox91.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox91.ForeColor = System.Drawing.Color.White
        Me.TextBox91.Location = New System.Drawing.Point(470, 160)
        Me.TextBox91.Name = "TextBox91"
        Me.TextBox91.Size = New System.Drawing.Size(24, 23)
        Me.TextBox91.TabIndex = 292
        Me.TextBox91.Text = "18"
        Me.TextBox91.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox92
        '
        Me.TextBox92.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox92.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox92.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox92.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox92.ForeColor = System.Drawing.Color.White
        Me.TextBox92.Location = New System.Drawing.Point(445, 160)
        Me.TextBox92.Name = "TextBox92"
        Me.TextBox92.Size = New System.Drawing.Size(24, 23)
        Me.TextBox92.TabIndex = 291
        Me.TextBox92.Text = "17"
        Me.TextBox92.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox93
        '
        Me.TextBox93.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox93.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox93.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox93.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox93.ForeColor = System.Drawing.Color.White
        Me.TextBox93.Location = New System.Drawing.Point(420, 160)
        Me.TextBox93.Name = "TextBox93"
        Me.TextBox93.Size = New System.Drawing.Size(24, 23)
        Me.TextBox93.TabIndex = 290
        Me.TextBox93.Text = "16"
        Me.TextBox93.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox94
        '
        Me.TextBox94.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox94.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox94.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox94.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox94.ForeColor = System.Drawing.Color.White
        Me.TextBox94.Location = New System.Drawing.Point(395, 160)
        Me.TextBox94.Name = "TextBox94"
        Me.TextBox94.Size = New System.Drawing.Size(24, 23)
        Me.TextBox94.TabIndex = 289
        Me.TextBox94.Text = "15"
        Me.TextBox94.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox95
        '
        Me.TextBox95.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox95.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox95.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox95.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox95.ForeColor = System.Drawing.Color.White
        Me.TextBox95.Location = New System.Drawing.Point(370, 160)
        Me.TextBox95.Name = "TextBox95"
        Me.TextBox95.Size = New System.Drawing.Size(24, 23)
        Me.TextBox95.TabIndex = 288
        Me.TextBox95.Text = "14"
        Me.TextBox95.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox96
        '
        Me.TextBox96.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox96.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox96.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox96.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox96.ForeColor = System.Drawing.Color.White
        Me.TextBox96.Location = New System.Drawing.Point(345, 160)
        Me.TextBox96.Name = "TextBox96"
        Me.TextBox96.Size = New System.Drawing.Size(24, 23)
        Me.TextBox96.TabIndex = 287
        Me.TextBox96.Text = "13"
        Me.TextBox96.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox97
        '
        Me.TextBox97.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox97.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox97.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox97.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox97.ForeColor = System.Drawing.Color.White
        Me.TextBox97.Location = New System.Drawing.Point(320, 160)
        Me.TextBox97.Name = "TextBox97"
        Me.TextBox97.Size = New System.Drawing.Size(24, 23)
        Me.TextBox97.TabIndex = 286
        Me.TextBox97.Text = "12"
        Me.TextBox97.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox98
        '
        Me.TextBox98.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox98.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox98.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox98.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox98.ForeColor = System.Drawing.Color.White
        Me.TextBox98.Location = New System.Drawing.Point(295, 160)
        Me.TextBox98.Name = "TextBox98"
        Me.TextBox98.Size = New System.Drawing.Size(24, 23)
        Me.TextBox98.TabIndex = 285
        Me.TextBox98.Text = "11"
        Me.TextBox98.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox99
        '
        Me.TextBox99.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox99.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox99.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox99.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox99.ForeColor = System.Drawing.Color.White
        Me.TextBox99.Location = New System.Drawing.Point(270, 160)
        Me.TextBox99.Name = "TextBox99"
        Me.TextBox99.Size = New System.Drawing.Size(24, 23)
        Me.TextBox99.TabIndex = 284
        Me.TextBox99.Text = "10"
        Me.TextBox99.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox100
        '
        Me.TextBox100.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox100.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox100.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox100.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox100.ForeColor = System.Drawing.Color.White
        Me.TextBox100.Location = New System.Drawing.Point(245, 160)
        Me.TextBox100.Name = "TextBox100"
        Me.TextBox100.Size = New System.Drawing.Size(24, 23)
        Me.TextBox100.TabIndex = 283
        Me.TextBox100.Text = "9"
        Me.TextBox100.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox101
        '
        Me.TextBox101.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox101.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox101.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox101.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox101.ForeColor = System.Drawing.Color.White
        Me.TextBox101.Location = New System.Drawing.Point(220, 160)
        Me.TextBox101.Name = "TextBox101"
        Me.TextBox101.Size = New System.Drawing.Size(24, 23)
        Me.TextBox101.TabIndex = 282
        Me.TextBox101.Text = "8"
        Me.TextBox101.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox102
        '
        Me.TextBox102.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox102.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox102.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox102.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox102.ForeColor = System.Drawing.Color.White
        Me.TextBox102.Location = New System.Drawing.Point(195, 160)
        Me.TextBox102.Name = "TextBox102"
        Me.TextBox102.Size = New System.Drawing.Size(24, 23)
        Me.TextBox102.TabIndex = 281
        Me.TextBox102.Text = "7"
        Me.TextBox102.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox103
        '
        Me.TextBox103.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox103.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox103.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox103.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox103.ForeColor = System.Drawing.Color.White
        Me.TextBox103.Location = New System.Drawing.Point(170, 160)
        Me.TextBox103.Name = "TextBox103"
        Me.TextBox103.Size = New System.Drawing.Size(24, 23)
        Me.TextBox103.TabIndex = 280
        Me.TextBox103.Text = "6"
    End Sub

End Class
