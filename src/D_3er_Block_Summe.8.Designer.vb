Partial Class D_3er_Block_Summe
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        '
        'TB2_146
        '
        Me.TB2_146.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB2_146.ForeColor = System.Drawing.Color.Black
        Me.TB2_146.Location = New System.Drawing.Point(104, 365)
        Me.TB2_146.Multiline = True
        Me.TB2_146.Name = "TB2_146"
        Me.TB2_146.Size = New System.Drawing.Size(22, 51)
        Me.TB2_146.TabIndex = 558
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
        Me.TB2_145.Location = New System.Drawing.Point(78, 365)
        Me.TB2_145.Multiline = True
        Me.TB2_145.Name = "TB2_145"
        Me.TB2_145.Size = New System.Drawing.Size(22, 51)
        Me.TB2_145.TabIndex = 557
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
        Me.TextBox109.Location = New System.Drawing.Point(277, 339)
        Me.TextBox109.Name = "TextBox109"
        Me.TextBox109.Size = New System.Drawing.Size(24, 23)
        Me.TextBox109.TabIndex = 556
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
        Me.TextBox110.Location = New System.Drawing.Point(252, 339)
        Me.TextBox110.Name = "TextBox110"
        Me.TextBox110.Size = New System.Drawing.Size(24, 23)
        Me.TextBox110.TabIndex = 555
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
        Me.TextBox111.Location = New System.Drawing.Point(227, 339)
        Me.TextBox111.Name = "TextBox111"
        Me.TextBox111.Size = New System.Drawing.Size(24, 23)
        Me.TextBox111.TabIndex = 554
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
        Me.TextBox112.Location = New System.Drawing.Point(202, 339)
        Me.TextBox112.Name = "TextBox112"
        Me.TextBox112.Size = New System.Drawing.Size(24, 23)
        Me.TextBox112.TabIndex = 553
        Me.TextBox112.Text = "6"
        Me.TextBox112.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox113
        '
        Me.TextBox113.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox113.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox113.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox113.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox113.ForeColor = System.Drawing.Color.White
        Me.TextBox113.Location = New System.Drawing.Point(177, 339)
        Me.TextBox113.Name = "TextBox113"
        Me.TextBox113.Size = New System.Drawing.Size(24, 23)
        Me.TextBox113.TabIndex = 552
        Me.TextBox113.Text = "5"
        Me.TextBox113.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox114
        '
        Me.TextBox114.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox114.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox114.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox114.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox114.ForeColor = System.Drawing.Color.White
        Me.TextBox114.Location = New System.Drawing.Point(152, 339)
        Me.TextBox114.Name = "TextBox114"
        Me.TextBox114.Size = New System.Drawing.Size(24, 23)
        Me.TextBox114.TabIndex = 551
        Me.TextBox114.Text = "4"
        Me.TextBox114.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox115
        '
        Me.TextBox115.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox115.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox115.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox115.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox115.ForeColor = System.Drawing.Color.White
        Me.TextBox115.Location = New System.Drawing.Point(127, 339)
        Me.TextBox115.Name = "TextBox115"
        Me.TextBox115.Size = New System.Drawing.Size(24, 23)
        Me.TextBox115.TabIndex = 550
        Me.TextBox115.Text = "3"
        Me.TextBox115.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox116
        '
        Me.TextBox116.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox116.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox116.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox116.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox116.ForeColor = System.Drawing.Color.White
        Me.TextBox116.Location = New System.Drawing.Point(102, 339)
        Me.TextBox116.Name = "TextBox116"
        Me.TextBox116.Size = New System.Drawing.Size(24, 23)
        Me.TextBox116.TabIndex = 549
        Me.TextBox116.Text = "2"
        Me.TextBox116.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox117
        '
        Me.TextBox117.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox117.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox117.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox117.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox117.ForeColor = System.Drawing.Color.White
        Me.TextBox117.Location = New System.Drawing.Point(77, 339)
        Me.TextBox117.Name = "TextBox117"
        Me.TextBox117.Size = New System.Drawing.Size(24, 23)
        Me.TextBox117.TabIndex = 548
        Me.TextBox117.Text = "1"
        Me.TextBox117.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB2_144
        '
        Me.TB2_144.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB2_144.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB2_144.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB2_144.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB2_144.ForeColor = System.Drawing.Color.Black
        Me.TB2_144.Location = New System.Drawing.Point(278, 282)
        Me.TB2_144.Multiline = True
        Me.TB2_144.Name = "TB2_144"
        Me.TB2_144.Size = New System.Drawing.Size(22, 51)
        Me.TB2_144.TabIndex = 547
        Me.TB2_144.Tag = "539"
        Me.TB2_144.Text = "22"
        Me.TB2_144.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB2_143
        '
        Me.TB2_143.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB2_143.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB2_143.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB2_143.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB2_143.ForeColor = System.Drawing.Color.Black
        Me.TB2_143.Location = New System.Drawing.Point(252, 282)
        Me.TB2_143.Multiline = True
        Me.TB2_143.Name = "TB2_143"
        Me.TB2_143.Size = New System.Drawing.Size(22, 51)
        Me.TB2_143.TabIndex = 546
        Me.TB2_143.Tag = "538"
        Me.TB2_143.Text = "20"
        Me.TB2_143.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB2_142
        '
        Me.TB2_142.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB2_142.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB2_142.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB2_142.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB2_142.ForeColor = System.Drawing.Color.Black
        Me.TB2_142.Location = New System.Drawing.Point(227, 282)
        Me.TB2_142.Multiline = True
        Me.TB2_142.Name = "TB2_142"
        Me.TB2_142.Size = New System.Drawing.Size(22, 51)
        Me.TB2_142.TabIndex = 545
        Me.TB2_142.Tag = "537"
        Me.TB2_142.Text = "21"
        Me.TB2_142.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB2_141
        '
        Me.TB2_141.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB2_141.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB2_141.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB2_141.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB2_141.ForeColor = System.Drawing.Color.Black
        Me.TB2_141.Location = New System.Drawing.Point(202, 282)
        Me.TB2_141.Multiline = True
        Me.TB2_141.Name = "TB2_141"
        Me.TB2_141.Size = New System.Drawing.Size(22, 51)
        Me.TB2_141.TabIndex = 544
        Me.TB2_141.Tag = "536"
        Me.TB2_141.Text = "02"
        Me.TB2_141.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB2_140
        '
        Me.TB2_140.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB2_140.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB2_140.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB2_140.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB2_140.ForeColor = System.Drawing.Color.Black
        Me.TB2_140.Location = New System.Drawing.Point(177, 282)
        Me.TB2_140.Multiline = True
        Me.TB2_140.Name = "TB2_140"
        Me.TB2_140.Size = New System.Drawing.Size(22, 51)
        Me.TB2_140.TabIndex = 543
        Me.TB2_140.Tag = "535"
        Me.TB2_140.Text = "00"
        Me.TB2_140.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB2_139
        '
        Me.TB2_139.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB2_139.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB2_139.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB2_139.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB2_139.ForeColor = System.Drawing.Color.Black
        Me.TB2_139.Location = New System.Drawing.Point(152, 282)
        Me.TB2_139.Multiline = True
        Me.TB2_139.Name = "TB2_139"
        Me.TB2_139.Size = New System.Drawing.Size(22, 51)
        Me.TB2_139.TabIndex = 542
        Me.TB2_139.Tag = "534"
        Me.TB2_139.Text = "01"
        Me.TB2_139.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB2_138
        '
        Me.TB2_138.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB2_138.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB2_138.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB2_138.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB2_138.ForeColor = System.Drawing.Color.Black
        Me.TB2_138.Location = New System.Drawing.Point(128, 282)
        Me.TB2_138.Multiline = True
        Me.TB2_138.Name = "TB2_138"
        Me.TB2_138.Size = New System.Drawing.Size(22, 51)
        Me.TB2_138.TabIndex = 541
        Me.TB2_138.Tag = "533"
        Me.TB2_138.Text = "12"
        Me.TB2_138.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB2_137
        '
        Me.TB2_137.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB2_137.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB2_137.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB2_137.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB2_137.ForeColor = System.Drawing.Color.Black
        Me.TB2_137.Location = New System.Drawing.Point(103, 282)
        Me.TB2_137.Multiline = True
        Me.TB2_137.Name = "TB2_137"
        Me.TB2_137.Size = New System.Drawing.Size(22, 51)
        Me.TB2_137.TabIndex = 540
        Me.TB2_137.Tag = "532"
        Me.TB2_137.Text = "10"
        Me.TB2_137.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB2_136
        '
        Me.TB2_136.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB2_136.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB2_136.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB2_136.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB2_136.ForeColor = System.Drawing.Color.Black
        Me.TB2_136.Location = New System.Drawing.Point(77, 282)
        Me.TB2_136.Multiline = True
        Me.TB2_136.Name = "TB2_136"
        Me.TB2_136.Size = New System.Drawing.Size(22, 51)
        Me.TB2_136.TabIndex = 539
        Me.TB2_136.Tag = "531"
        Me.TB2_136.Text = "11"
        Me.TB2_136.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox127
        '
        Me.TextBox127.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox127.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox127.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox127.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox127.ForeColor = System.Drawing.Color.White
        Me.TextBox127.Location = New System.Drawing.Point(276, 256)
        Me.TextBox127.Name = "TextBox127"
        Me.TextBox127.Size = New System.Drawing.Size(24, 23)
        Me.TextBox127.TabIndex = 538
        Me.TextBox127.Text = "9"
        Me.TextBox127.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox128
        '
        Me.TextBox128.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox128.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox128.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox128.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox128.ForeColor = System.Drawing.Color.White
        Me.TextBox128.Location = New System.Drawing.Point(251, 256)
        Me.TextBox128.Name = "TextBox128"
        Me.TextBox128.Size = New System.Drawing.Size(24, 23)
        Me.TextBox128.TabIndex = 537
        Me.TextBox128.Text = "8"
        Me.TextBox128.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox129
        '
        Me.TextBox129.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox129.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox129.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox129.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox129.ForeColor = System.Drawing.Color.White
        Me.TextBox129.Location = New System.Drawing.Point(226, 256)
        Me.TextBox129.Name = "TextBox129"
        Me.TextBox129.Size = New System.Drawing.Size(24, 23)
        Me.TextBox129.TabIndex = 536
        Me.TextBox129.Text = "7"
        Me.TextBox129.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox130
        '
        Me.TextBox130.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox130.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox130.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox130.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox130.ForeColor = System.Drawing.Color.White
        Me.TextBox130.Location = New System.Drawing.Point(201, 256)
        Me.TextBox130.Name = "TextBox130"
        Me.TextBox130.Size = New System.Drawing.Size(24, 23)
        Me.TextBox130.TabIndex = 535
        Me.TextBox130.Text = "6"
        Me.TextBox130.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox131
        '
        Me.TextBox131.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox131.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox131.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox131.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox131.ForeColor = System.Drawing.Color.White
        Me.TextBox131.Location = New System.Drawing.Point(176, 256)
        Me.TextBox131.Name = "TextBox131"
        Me.TextBox131.Size = New System.Drawing.Size(24, 23)
        Me.TextBox131.TabIndex = 534
        Me.TextBox131.Text = "5"
        Me.TextBox131.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox132
        '
        Me.TextBox132.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox132.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox132.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox132.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox132.ForeColor = System.Drawing.Color.White
        Me.TextBox132.Location = New System.Drawing.Point(151, 256)
        Me.TextBox132.Name = "TextBox132"
        Me.TextBox132.Size = New System.Drawing.Size(24, 23)
        Me.TextBox132.TabIndex = 533
        Me.TextBox132.Text = "4"
        Me.TextBox132.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox133
        '
        Me.TextBox133.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox133.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox133.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox133.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox133.ForeColor = System.Drawing.Color.White
        Me.TextBox133.Location = New System.Drawing.Point(126, 256)
        Me.TextBox133.Name = "TextBox133"
        Me.TextBox133.Size = New System.Drawing.Size(24, 23)
        Me.TextBox133.TabIndex = 532
        Me.TextBox133.Text = "3"
        Me.TextBox133.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox134
        '
        Me.TextBox134.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox134.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox134.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox134.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox134.ForeColor = System.Drawing.Color.White
        Me.TextBox134.Location = New System.Drawing.Point(101, 256)
        Me.TextBox134.Name = "TextBox134"
        Me.TextBox134.Size = New System.Drawing.Size(24, 23)
        Me.TextBox134.TabIndex = 531
        Me.TextBox134.Text = "2"
        Me.TextBox134.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox135
        '
        Me.TextBox135.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox135.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox135.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox135.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox135.ForeColor = System.Drawing.Color.White
        Me.TextBox135.Location = New System.Drawing.Point(76, 256)
        Me.TextBox135.Name = "TextBox135"
        Me.TextBox135.Size = New System.Drawing.Size(24, 23)
        Me.TextBox135.TabIndex = 530
        Me.TextBox135.Text = "1"
        Me.TextBox135.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB2_135
        '
        Me.TB2_135.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB2_135.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB2_135.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB2_135.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB2_135.ForeColor = System.Drawing.Color.Black
        Me.TB2_135.Location = New System.Drawing.Point(277, 199)
        Me.TB2_135.Multiline = True
        Me.TB2_135.Name = "TB2_135"
        Me.TB2_135.Size = New System.Drawing.Size(22, 51)
        Me.TB2_135.TabIndex = 529
        Me.TB2_135.Tag = "529"
        Me.TB2_135.Text = "22"
        Me.TB2_135.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB2_134
        '
        Me.TB2_134.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB2_134.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB2_134.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB2_134.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB2_134.ForeColor = System.Drawing.Color.Black
        Me.TB2_134.Location = New System.Drawing.Point(251, 199)
        Me.TB2_134.Multiline = True
        Me.TB2_134.Name = "TB2_134"
        Me.TB2_134.Size = New System.Drawing.Size(22, 51)
        Me.TB2_134.TabIndex = 528
        Me.TB2_134.Tag = "528"
        Me.TB2_134.Text = "20"
        Me.TB2_134.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB2_133
        '
        Me.TB2_133.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB2_133.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB2_133.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB2_133.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB2_133.ForeColor = System.Drawing.Color.Black
        Me.TB2_133.Location = New System.Drawing.Point(226, 199)
        Me.TB2_133.Multiline = True
        Me.TB2_133.Name = "TB2_133"
        Me.TB2_133.Size = New System.Drawing.Size(22, 51)
        Me.TB2_133.TabIndex = 527
        Me.TB2_133.Tag = "527"
        Me.TB2_133.Text = "21"
        Me.TB2_133.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB2_132
        '
        Me.TB2_132.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB2_132.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB2_132.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB2_132.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB2_132.ForeColor = System.Drawing.Color.Black
        Me.TB2_132.Location = New System.Drawing.Point(201, 199)
        Me.TB2_132.Multiline = True
        Me.TB2_132.Name = "TB2_132"
        Me.TB2_132.Size = New System.Drawing.Size(22, 51)
        Me.TB2_132.TabIndex = 526
        Me.TB2_132.Tag = "526"
        Me.TB2_132.Text = "02"
        Me.TB2_132.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB2_131
        '
        Me.TB2_131.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB2_131.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB2_131.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB2_131.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB2_131.ForeColor = System.Drawing.Color.Black
        Me.TB2_131.Location = New System.Drawing.Point(176, 199)
        Me.TB2_131.Multiline = True
        Me.TB2_131.Name = "TB2_131"
        Me.TB2_131.Size = New System.Drawing.Size(22, 51)
        Me.TB2_131.TabIndex = 525
        Me.TB2_131.Tag = "525"
        Me.TB2_131.Text = "00"
        Me.TB2_131.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB2_130
        '
        Me.TB2_130.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB2_130.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB2_130.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB2_130.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB2_130.ForeColor = System.Drawing.Color.Black
        Me.TB2_130.Location = New System.Drawing.Point(151, 199)
        Me.TB2_130.Multiline = True
        Me.TB2_130.Name = "TB2_130"
        Me.TB2_130.Size = New System.Drawing.Size(22, 51)
        Me.TB2_130.TabIndex = 524
        Me.TB2_130.Tag = "524"
        Me.TB2_130.Text = "01"
        Me.TB2_130.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB2_129
        '
        Me.TB2_129.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB2_129.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB2_129.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB2_129.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB2_129.ForeColor = System.Drawing.Color.Black
        Me.TB2_129.Location = New System.Drawing.Point(127, 199)
        Me.TB2_129.Multiline = True
        Me.TB2_129.Name = "TB2_129"
        Me.TB2_129.Size = New System.Drawing.Size(22, 51)
        Me.TB2_129.TabIndex = 523
        Me.TB2_129.Tag = "523"
        Me.TB2_129.Text = "12"
        Me.TB2_129.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB2_128
        '
        Me.TB2_128.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB2_128.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB2_128.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB2_128.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB2_128.ForeColor = System.Drawing.Color.Black
        Me.TB2_128.Location = New System.Drawing.Point(102, 199)
        Me.TB2_128.Multiline = True
        Me.TB2_128.Name = "TB2_128"
        Me.TB2_128.Size = New System.Drawing.Size(22, 51)
        Me.TB2_128.TabIndex = 522
        Me.TB2_128.Tag = "522"
        Me.TB2_128.Text = "10"
        Me.TB2_128.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB2_127
        '
        Me.TB2_127.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB2_127.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB2_127.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB2_127.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB2_127.ForeColor = System.Drawing.Color.Black
        Me.TB2_127.Location = New System.Drawing.Point(76, 199)
        Me.TB2_127.Multiline = True
        Me.TB2_127.Name = "TB2_127"
        Me.TB2_127.Size = New System.Drawing.Size(22, 51)
        Me.TB2_127.TabIndex = 521
        Me.TB2_127.Tag = "521"
        Me.TB2_127.Text = "11"
        Me.TB2_127.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox172
        '
        Me.TextBox172.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox172.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox172.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox172.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox172.ForeColor = System.Drawing.Color.White
        Me.TextBox172.Location = New System.Drawing.Point(275, 173)
        Me.TextBox172.Name = "TextBox172"
        Me.TextBox172.Size = New System.Drawing.Size(24, 23)
        Me.TextBox172.TabIndex = 520
        Me.TextBox172.Text = "9"
        Me.TextBox172.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox173
        '
        Me.TextBox173.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox173.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox173.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox173.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox173.ForeColor = System.Drawing.Color.White
        Me.TextBox173.Location = New System.Drawing.Point(250, 173)
        Me.TextBox173.Name = "TextBox173"
        Me.TextBox173.Size = New System.Drawing.Size(24, 23)
        Me.TextBox173.TabIndex = 519
        Me.TextBox173.Text = "8"
        Me.TextBox173.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox174
        '
        Me.TextBox174.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox174.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox174.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox174.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox174.ForeColor = System.Drawing.Color.White
        Me.TextBox174.Location = New System.Drawing.Point(225, 173)
        Me.TextBox174.Name = "TextBox174"
        Me.TextBox174.Size = New System.Drawing.Size(24, 23)
        Me.TextBox174.TabIndex = 518
        Me.TextBox174.Text = "7"
        Me.TextBox174.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox175
        '
        Me.TextBox175.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox175.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox175.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox175.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox175.ForeColor = System.Drawing.Color.White
        Me.TextBox175.Location = New System.Drawing.Point(200, 173)
        Me.TextBox175.Name = "TextBox175"
        Me.TextBox175.Size = New System.Drawing.Size(24, 23)
        Me.TextBox175.TabIndex = 517
        Me.TextBox175.Text = "6"
        Me.TextBox175.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox176
        '
        Me.TextBox176.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox176.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox176.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox176.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox176.ForeColor = System.Drawing.Color.White
        Me.TextBox176.Location = New System.Drawing.Point(175, 173)
        Me.TextBox176.Name = "TextBox176"
        Me.TextBox176.Size = New System.Drawing.Size(24, 23)
        Me.TextBox176.TabIndex = 516
        Me.TextBox176.Text = "5"
        Me.TextBox176.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox177
        '
        Me.TextBox177.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox177.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox177.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox177.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox177.ForeColor = System.Drawing.Color.White
        Me.TextBox177.Location = New System.Drawing.Point(150, 173)
        Me.TextBox177.Name = "TextBox177"
        Me.TextBox177.Size = New System.Drawing.Size(24, 23)
        Me.TextBox177.TabIndex = 515
        Me.TextBox177.Text = "4"
        Me.TextBox177.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox178
        '
        Me.TextBox178.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox178.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox178.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox178.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox178.ForeColor = System.Drawing.Color.White
        Me.TextBox178.Location = New System.Drawing.Point(125, 173)
        Me.TextBox178.Name = "TextBox178"
        Me.TextBox178.Size = New System.Drawing.Size(24, 23)
        Me.TextBox178.TabIndex = 514
        Me.TextBox178.Text = "3"
        Me.TextBox178.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox179
        '
        Me.TextBox179.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox179.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox179.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox179.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox179.ForeColor = System.Drawing.Color.White
        Me.TextBox179.Location = New System.Drawing.Point(100, 173)
        Me.TextBox179.Name = "TextBox179"
        Me.TextBox179.Size = New System.Drawing.Size(24, 23)
        Me.TextBox179.TabIndex = 513
        Me.TextBox179.Text = "2"
        Me.TextBox179.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox180
        '
        Me.TextBox180.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox180.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox180.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox180.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox180.ForeColor = System.Drawing.Color.White
        Me.TextBox180.Location = New System.Drawing.Point(75, 173)
        Me.TextBox180.Name = "TextBox180"
        Me.TextBox180.Size = New System.Drawing.Size(24, 23)
        Me.TextBox180.TabIndex = 512
        Me.TextBox180.Text = "1"
        Me.TextBox180.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB2_126
        '
        Me.TB2_126.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB2_126.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB2_126.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB2_126.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB2_126.ForeColor = System.Drawing.Color.Black
        Me.TB2_126.Location = New System.Drawing.Point(276, 116)
        Me.TB2_126.Multiline = True
        Me.TB2_126.Name = "TB2_126"
        Me.TB2_126.Size = New System.Drawing.Size(22, 51)
        Me.TB2_126.TabIndex = 511
        Me.TB2_126.Tag = "519"
        Me.TB2_126.Text = "22"
        Me.TB2_126.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB2_125
        '
        Me.TB2_125.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB2_125.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB2_125.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB2_125.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB2_125.ForeColor = System.Drawing.Color.Black
        Me.TB2_125.Location = New System.Drawing.Point(250, 116)
        Me.TB2_125.Multiline = True
        Me.TB2_125.Name = "TB2_125"
        Me.TB2_125.Size = New System.Drawing.Size(22, 51)
        Me.TB2_125.TabIndex = 510
        Me.TB2_125.Tag = "518"
        Me.TB2_125.Text = "20"
        Me.TB2_125.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB2_124
        '
        Me.TB2_124.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB2_124.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB2_124.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB2_124.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB2_124.ForeColor = System.Drawing.Color.Black
        Me.TB2_124.Location = New System.Drawing.Point(225, 116)
        Me.TB2_124.Multiline = True
        Me.TB2_124.Name = "TB2_124"
        Me.TB2_124.Size = New System.Drawing.Size(22, 51)
        Me.TB2_124.TabIndex = 509
        Me.TB2_124.Tag = "517"
        Me.TB2_124.Text = "21"
        Me.TB2_124.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB2_123
        '
        Me.TB2_123.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB2_123.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB2_123.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB2_123.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB2_123.ForeColor = System.Drawing.Color.Black
        Me.TB2_123.Location = New System.Drawing.Point(200, 116)
        Me.TB2_123.Multiline = True
        Me.TB2_123.Name = "TB2_123"
        Me.TB2_123.Size = New System.Drawing.Size(22, 51)
        Me.TB2_123.TabIndex = 508
        Me.TB2_123.Tag = "516"
        Me.TB2_123.Text = "02"
        Me.TB2_123.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB2_122
        '
        Me.TB2_122.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB2_122.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB2_122.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB2_122.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB2_122.ForeColor = System.Drawing.Color.Black
        Me.TB2_122.Location = New System.Drawing.Point(175, 116)
        Me.TB2_122.Multiline = True
        Me.TB2_122.Name = "TB2_122"
        Me.TB2_122.Size = New System.Drawing.Size(22, 51)
        Me.TB2_122.TabIndex = 507
        Me.TB2_122.Tag = "515"
        Me.TB2_122.Text = "00"
        Me.TB2_122.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB2_121
        '
        Me.TB2_121.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB2_121.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB2_121.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB2_121.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB2_121.ForeColor = System.Drawing.Color.Black
        Me.TB2_121.Location = New System.Drawing.Point(150, 116)
        Me.TB2_121.Multiline = True
        Me.TB2_121.Name = "TB2_121"
        Me.TB2_121.Size = New System.Drawing.Size(22, 51)
        Me.TB2_121.TabIndex = 506
        Me.TB2_121.Tag = "514"
        Me.TB2_121.Text = "01"
        Me.TB2_121.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB2_120
        '
        Me.TB2_120.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB2_120.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB2_120.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB2_120.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB2_120.ForeColor = System.Drawing.Color.Black
        Me.TB2_120.Location = New System.Drawing.Point(126, 116)
        Me.TB2_120.Multiline = True
        Me.TB2_120.Name = "TB2_120"
        Me.TB2_120.Size = New System.Drawing.Size(22, 51)
        Me.TB2_120.TabIndex = 505
        Me.TB2_120.Tag = "513"
        Me.TB2_120.Text = "12"
        Me.TB2_120.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB2_119
        '
        Me.TB2_119.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB2_119.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB2_119.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB2_119.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB2_119.ForeColor = System.Drawing.Color.Black
        Me.TB2_119.Location = New System.Drawing.Point(101, 116)
        Me.TB2_119.Multiline = True
        Me.TB2_119.Name = "TB2_119"
        Me.TB2_119.Size = New System.Drawing.Size(22, 51)
        Me.TB2_119.TabIndex = 504
        Me.TB2_119.Tag = "512"
        Me.TB2_119.Text = "10"
        Me.TB2_119.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB2_118
        '
        Me.TB2_118.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB2_118.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB2_118.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB2_118.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB2_118.ForeColor = System.Drawing.Color.Black
        Me.TB2_118.Location = New System.Drawing.Point(75, 116)
        Me.TB2_118.Multiline = True
        Me.TB2_118.Name = "TB2_118"
        Me.TB2_118.Size = New System.Drawing.Size(22, 51)
        Me.TB2_118.TabIndex = 503
        Me.TB2_118.Tag = "511"
        Me.TB2_118.Text = "11"
        Me.TB2_118.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox217
        '
        Me.TextBox217.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox217.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox217.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox217.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox217.ForeColor = System.Drawing.Color.White
        Me.TextBox217.Location = New System.Drawing.Point(274, 90)
        Me.TextBox217.Name = "TextBox217"
        Me.TextBox217.Size = New System.Drawing.Size(24, 23)
        Me.TextBox217.TabIndex = 502
        Me.TextBox217.Text = "9"
        Me.TextBox217.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox218
        '
        Me.TextBox218.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox218.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox218.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox218.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox218.ForeColor = System.Drawing.Color.White
        Me.TextBox218.Location = New System.Drawing.Point(249, 90)
        Me.TextBox218.Name = "TextBox218"
        Me.TextBox218.Size = New System.Drawing.Size(24, 23)
        Me.TextBox218.TabIndex = 501
        Me.TextBox218.Text = "8"
        Me.TextBox218.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox219
        '
        Me.TextBox219.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox219.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox219.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox219.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox219.ForeColor = System.Drawing.Color.White
        Me.TextBox219.Location = New System.Drawing.Point(224, 90)
        Me.TextBox219.Name = "TextBox219"
        Me.TextBox219.Size = New System.Drawing.Size(24, 23)
        Me.TextBox219.TabIndex = 500
        Me.TextBox219.Text = "7"
        Me.TextBox219.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox220
        '
        Me.TextBox220.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox220.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox220.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox220.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox220.ForeColor = System.Drawing.Color.White
        Me.TextBox220.Location = New System.Drawing.Point(199, 90)
        Me.TextBox220.Name = "TextBox220"
        Me.TextBox220.Size = New System.Drawing.Size(24, 23)
        Me.TextBox220.TabIndex = 499
        Me.TextBox220.Text = "6"
        Me.TextBox220.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox221
        '
        Me.TextBox221.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox221.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox221.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox221.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox221.ForeColor = System.Drawing.Color.White
        Me.TextBox221.Location = New System.Drawing.Point(174, 90)
        Me.TextBox221.Name = "TextBox221"
        Me.TextBox221.Size = New System.Drawing.Size(24, 23)
        Me.TextBox221.TabIndex = 498
        Me.TextBox221.Text = "5"
        Me.TextBox221.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox222
        '
        Me.TextBox222.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox222.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox222.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox222.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox222.ForeColor = System.Drawing.Color.White
        Me.TextBox222.Location = New System.Drawing.Point(149, 90)
        Me.TextBox222.Name = "TextBox222"
        Me.TextBox222.Size = New System.Drawing.Size(24, 23)
        Me.TextBox222.TabIndex = 497
        Me.TextBox222.Text = "4"
        Me.TextBox222.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox223
        '
        Me.TextBox223.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox223.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox223.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox223.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox223.ForeColor = System.Drawing.Color.White
        Me.TextBox223.Location = New System.Drawing.Point(124, 90)
        Me.TextBox223.Name = "TextBox223"
        Me.TextBox223.Size = New System.Drawing.Size(24, 23)
        Me.TextBox223.TabIndex = 496
        Me.TextBox223.Text = "3"
        Me.TextBox223.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox224
        '
        Me.TextBox224.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox224.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox224.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox224.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox224.ForeColor = System.Drawing.Color.White
        Me.TextBox224.Location = New System.Drawing.Point(99, 90)
        Me.TextBox224.Name = "TextBox224"
        Me.TextBox224.Size = New System.Drawing.Size(24, 23)
        Me.TextBox224.TabIndex = 495
        Me.TextBox224.Text = "2"
        Me.TextBox224.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox225
        '
        Me.TextBox225.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox225.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox225.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox225.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox225.ForeColor = System.Drawing.Color.White
        Me.TextBox225.Location = New System.Drawing.Point(74, 90)
        Me.TextBox225.Name = "TextBox225"
        Me.TextBox225.Size = New System.Drawing.Size(24, 23)
        Me.TextBox225.TabIndex = 494
        Me.TextBox225.Text = "1"
        Me.TextBox225.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB2_117
        '
        Me.TB2_117.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB2_117.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB2_117.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB2_117.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB2_117.ForeColor = System.Drawing.Color.Black
        Me.TB2_117.Location = New System.Drawing.Point(277, 33)
        Me.TB2_117.Multiline = True
        Me.TB2_117.Name = "TB2_117"
        Me.TB2_117.Size = New System.Drawing.Size(22, 51)
        Me.TB2_117.TabIndex = 493
        Me.TB2_117.Tag = "509"
        Me.TB2_117.Text = "22"
        Me.TB2_117.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB2_116
        '
        Me.TB2_116.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB2_116.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB2_116.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB2_116.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB2_116.ForeColor = System.Drawing.Color.Black
        Me.TB2_116.Location = New System.Drawing.Point(251, 33)
        Me.TB2_116.Multiline = True
        Me.TB2_116.Name = "TB2_116"
        Me.TB2_116.Size = New System.Drawing.Size(22, 51)
        Me.TB2_116.TabIndex = 492
        Me.TB2_116.Tag = "508"
        Me.TB2_116.Text = "20"
        Me.TB2_116.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB2_115
        '
        Me.TB2_115.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB2_115.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB2_115.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB2_115.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB2_115.ForeColor = System.Drawing.Color.Black
        Me.TB2_115.Location = New System.Drawing.Point(226, 33)
        Me.TB2_115.Multiline = True
        Me.TB2_115.Name = "TB2_115"
        Me.TB2_115.Size = New System.Drawing.Size(22, 51)
        Me.TB2_115.TabIndex = 491
        Me.TB2_115.Tag = "507"
        Me.TB2_115.Text = "21"
        Me.TB2_115.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB2_114
        '
        Me.TB2_114.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB2_114.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB2_114.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB2_114.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB2_114.ForeColor = System.Drawing.Color.Black
        Me.TB2_114.Location = New System.Drawing.Point(201, 33)
        Me.TB2_114.Multiline = True
        Me.TB2_114.Name = "TB2_114"
        Me.TB2_114.Size = New System.Drawing.Size(22, 51)
        Me.TB2_114.TabIndex = 490
        Me.TB2_114.Tag = "506"
        Me.TB2_114.Text = "02"
        Me.TB2_114.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB2_113
        '
        Me.TB2_113.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB2_113.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB2_113.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB2_113.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB2_113.ForeColor = System.Drawing.Color.Black
        Me.TB2_113.Location = New System.Drawing.Point(176, 33)
        Me.TB2_113.Multiline = True
        Me.TB2_113.Name = "TB2_113"
        Me.TB2_113.Size = New System.Drawing.Size(22, 51)
        Me.TB2_113.TabIndex = 489
        Me.TB2_113.Tag = "505"
        Me.TB2_113.Text = "00"
        Me.TB2_113.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB2_112
        '
        Me.TB2_112.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB2_112.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB2_112.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB2_112.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB2_112.ForeColor = System.Drawing.Color.Black
        Me.TB2_112.Location = New System.Drawing.Point(151, 33)
        Me.TB2_112.Multiline = True
        Me.TB2_112.Name = "TB2_112"
        Me.TB2_112.Size = New System.Drawing.Size(22, 51)
        Me.TB2_112.TabIndex = 488
        Me.TB2_112.Tag = "504"
        Me.TB2_112.Text = "01"
        Me.TB2_112.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB2_111
        '
        Me.TB2_111.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB2_111.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB2_111.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB2_111.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB2_111.ForeColor = System.Drawing.Color.Black
        Me.TB2_111.Location = New System.Drawing.Point(127, 33)
        Me.TB2_111.Multiline = True
        Me.TB2_111.Name = "TB2_111"
        Me.TB2_111.Size = New System.Drawing.Size(22, 51)
        Me.TB2_111.TabIndex = 487
        Me.TB2_111.Tag = "503"
        Me.TB2_111.Text = "12"
        Me.TB2_111.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB2_110
        '
        Me.TB2_110.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB2_110.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB2_110.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB2_110.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB2_110.ForeColor = System.Drawing.Color.Black
        Me.TB2_110.Location = New System.Drawing.Point(102, 33)
        Me.TB2_110.Multiline = True
        Me.TB2_110.Name = "TB2_110"
        Me.TB2_110.Size = New System.Drawing.Size(22, 51)
        Me.TB2_110.TabIndex = 486
        Me.TB2_110.Tag = "502"
        Me.TB2_110.Text = "10"
        Me.TB2_110.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB2_109
        '
        Me.TB2_109.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB2_109.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB2_109.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB2_109.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB2_109.ForeColor = System.Drawing.Color.Black
        Me.TB2_109.Location = New System.Drawing.Point(76, 33)
        Me.TB2_109.Multiline = True
        Me.TB2_109.Name = "TB2_109"
        Me.TB2_109.Size = New System.Drawing.Size(22, 51)
        Me.TB2_109.TabIndex = 485
        Me.TB2_109.Tag = "501"
        Me.TB2_109.Text = "11"
        Me.TB2_109.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox253
        '
        Me.TextBox253.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox253.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox253.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox253.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox253.ForeColor = System.Drawing.Color.White
        Me.TextBox253.Location = New System.Drawing.Point(275, 7)
        Me.TextBox253.Name = "TextBox253"
        Me.TextBox253.Size = New System.Drawing.Size(24, 23)
        Me.TextBox253.TabIndex = 484
        Me.TextBox253.Text = "9"
        Me.TextBox253.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox254
        '
        Me.TextBox254.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox254.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox254.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox254.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox254.ForeColor = System.Drawing.Color.White
        Me.TextBox254.Location = New System.Drawing.Point(250, 7)
        Me.TextBox254.Name = "TextBox254"
        Me.TextBox254.Size = New System.Drawing.Size(24, 23)
        Me.TextBox254.TabIndex = 483
        Me.TextBox254.Text = "8"
        Me.TextBox254.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox255
        '
        Me.TextBox255.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox255.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox255.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox255.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox255.ForeColor = System.Drawing.Color.White
        Me.TextBox255.Location = New System.Drawing.Point(225, 7)
        Me.TextBox255.Name = "TextBox255"
        Me.TextBox255.Size = New System.Drawing.Size(24, 23)
        Me.TextBox255.TabIndex = 482
        Me.TextBox255.Text = "7"
        Me.TextBox255.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox256
        '
        Me.TextBox256.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox256.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox256.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox256.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox256.ForeColor = System.Drawing.Color.White
        Me.TextBox256.Location = New System.Drawing.Point(200, 7)
        Me.TextBox256.Name = "TextBox256"
        Me.TextBox256.Size = New System.Drawing.Size(24, 23)
        Me.TextBox256.TabIndex = 481
        Me.TextBox256.Text = "6"
        Me.TextBox256.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox257
        '
        Me.TextBox257.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox257.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox257.Cursor = System.Windows.Forms.Cursors.Hand
    End Sub

End Class
