Partial Class Zweier_Block_Summe
    Inherits System.Windows.Forms.Form

    'WICHTIG: Die folgende Prozedur wird vom Windows Form-Designer benötigt.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        TextBox113.Location = New System.Drawing.Point(664, 353)
        TextBox113.Name = "TextBox113"
        TextBox113.Size = New System.Drawing.Size(24, 23)
        TextBox113.TabIndex = 691
        TextBox113.Text = "5"
        TextBox113.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox114
        '
        TextBox114.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        TextBox114.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        TextBox114.Cursor = System.Windows.Forms.Cursors.Hand
        TextBox114.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox114.ForeColor = System.Drawing.Color.White
        TextBox114.Location = New System.Drawing.Point(639, 353)
        TextBox114.Name = "TextBox114"
        TextBox114.Size = New System.Drawing.Size(24, 23)
        TextBox114.TabIndex = 690
        TextBox114.Text = "4"
        TextBox114.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox115
        '
        TextBox115.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        TextBox115.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        TextBox115.Cursor = System.Windows.Forms.Cursors.Hand
        TextBox115.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox115.ForeColor = System.Drawing.Color.White
        TextBox115.Location = New System.Drawing.Point(614, 353)
        TextBox115.Name = "TextBox115"
        TextBox115.Size = New System.Drawing.Size(24, 23)
        TextBox115.TabIndex = 689
        TextBox115.Text = "3"
        TextBox115.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox116
        '
        TextBox116.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        TextBox116.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        TextBox116.Cursor = System.Windows.Forms.Cursors.Hand
        TextBox116.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox116.ForeColor = System.Drawing.Color.White
        TextBox116.Location = New System.Drawing.Point(589, 353)
        TextBox116.Name = "TextBox116"
        TextBox116.Size = New System.Drawing.Size(24, 23)
        TextBox116.TabIndex = 688
        TextBox116.Text = "2"
        TextBox116.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox117
        '
        TextBox117.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        TextBox117.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        TextBox117.Cursor = System.Windows.Forms.Cursors.Hand
        TextBox117.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox117.ForeColor = System.Drawing.Color.White
        TextBox117.Location = New System.Drawing.Point(564, 353)
        TextBox117.Name = "TextBox117"
        TextBox117.Size = New System.Drawing.Size(24, 23)
        TextBox117.TabIndex = 687
        TextBox117.Text = "1"
        TextBox117.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB2_144
        '
        TB2_144.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        TB2_144.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        TB2_144.Cursor = System.Windows.Forms.Cursors.Hand
        TB2_144.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TB2_144.ForeColor = System.Drawing.Color.Black
        TB2_144.Location = New System.Drawing.Point(765, 296)
        TB2_144.Multiline = True
        TB2_144.Name = "TB2_144"
        TB2_144.Size = New System.Drawing.Size(22, 51)
        TB2_144.TabIndex = 686
        TB2_144.Tag = "539"
        TB2_144.Text = "22"
        TB2_144.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB2_143
        '
        TB2_143.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        TB2_143.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        TB2_143.Cursor = System.Windows.Forms.Cursors.Hand
        TB2_143.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TB2_143.ForeColor = System.Drawing.Color.Black
        TB2_143.Location = New System.Drawing.Point(739, 296)
        TB2_143.Multiline = True
        TB2_143.Name = "TB2_143"
        TB2_143.Size = New System.Drawing.Size(22, 51)
        TB2_143.TabIndex = 685
        TB2_143.Tag = "538"
        TB2_143.Text = "20"
        TB2_143.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB2_142
        '
        TB2_142.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        TB2_142.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        TB2_142.Cursor = System.Windows.Forms.Cursors.Hand
        TB2_142.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TB2_142.ForeColor = System.Drawing.Color.Black
        TB2_142.Location = New System.Drawing.Point(714, 296)
        TB2_142.Multiline = True
        TB2_142.Name = "TB2_142"
        TB2_142.Size = New System.Drawing.Size(22, 51)
        TB2_142.TabIndex = 684
        TB2_142.Tag = "537"
        TB2_142.Text = "21"
        TB2_142.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB2_141
        '
        TB2_141.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        TB2_141.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        TB2_141.Cursor = System.Windows.Forms.Cursors.Hand
        TB2_141.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TB2_141.ForeColor = System.Drawing.Color.Black
        TB2_141.Location = New System.Drawing.Point(689, 296)
        TB2_141.Multiline = True
        TB2_141.Name = "TB2_141"
        TB2_141.Size = New System.Drawing.Size(22, 51)
        TB2_141.TabIndex = 683
        TB2_141.Tag = "536"
        TB2_141.Text = "02"
        TB2_141.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB2_140
        '
        TB2_140.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        TB2_140.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        TB2_140.Cursor = System.Windows.Forms.Cursors.Hand
        TB2_140.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TB2_140.ForeColor = System.Drawing.Color.Black
        TB2_140.Location = New System.Drawing.Point(664, 296)
        TB2_140.Multiline = True
        TB2_140.Name = "TB2_140"
        TB2_140.Size = New System.Drawing.Size(22, 51)
        TB2_140.TabIndex = 682
        TB2_140.Tag = "535"
        TB2_140.Text = "00"
        TB2_140.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB2_139
        '
        TB2_139.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        TB2_139.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        TB2_139.Cursor = System.Windows.Forms.Cursors.Hand
        TB2_139.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TB2_139.ForeColor = System.Drawing.Color.Black
        TB2_139.Location = New System.Drawing.Point(639, 296)
        TB2_139.Multiline = True
        TB2_139.Name = "TB2_139"
        TB2_139.Size = New System.Drawing.Size(22, 51)
        TB2_139.TabIndex = 681
        TB2_139.Tag = "534"
        TB2_139.Text = "01"
        TB2_139.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB2_138
        '
        TB2_138.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        TB2_138.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        TB2_138.Cursor = System.Windows.Forms.Cursors.Hand
        TB2_138.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TB2_138.ForeColor = System.Drawing.Color.Black
        TB2_138.Location = New System.Drawing.Point(615, 296)
        TB2_138.Multiline = True
        TB2_138.Name = "TB2_138"
        TB2_138.Size = New System.Drawing.Size(22, 51)
        TB2_138.TabIndex = 680
        TB2_138.Tag = "533"
        TB2_138.Text = "12"
        TB2_138.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB2_137
        '
        TB2_137.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        TB2_137.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        TB2_137.Cursor = System.Windows.Forms.Cursors.Hand
        TB2_137.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TB2_137.ForeColor = System.Drawing.Color.Black
        TB2_137.Location = New System.Drawing.Point(590, 296)
        TB2_137.Multiline = True
        TB2_137.Name = "TB2_137"
        TB2_137.Size = New System.Drawing.Size(22, 51)
        TB2_137.TabIndex = 679
        TB2_137.Tag = "532"
        TB2_137.Text = "10"
        TB2_137.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB2_136
        '
        TB2_136.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        TB2_136.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        TB2_136.Cursor = System.Windows.Forms.Cursors.Hand
        TB2_136.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TB2_136.ForeColor = System.Drawing.Color.Black
        TB2_136.Location = New System.Drawing.Point(564, 296)
        TB2_136.Multiline = True
        TB2_136.Name = "TB2_136"
        TB2_136.Size = New System.Drawing.Size(22, 51)
        TB2_136.TabIndex = 678
        TB2_136.Tag = "531"
        TB2_136.Text = "11"
        TB2_136.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox127
        '
        TextBox127.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        TextBox127.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        TextBox127.Cursor = System.Windows.Forms.Cursors.Hand
        TextBox127.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox127.ForeColor = System.Drawing.Color.White
        TextBox127.Location = New System.Drawing.Point(763, 270)
        TextBox127.Name = "TextBox127"
        TextBox127.Size = New System.Drawing.Size(24, 23)
        TextBox127.TabIndex = 677
        TextBox127.Text = "9"
        TextBox127.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox128
        '
        TextBox128.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        TextBox128.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        TextBox128.Cursor = System.Windows.Forms.Cursors.Hand
        TextBox128.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox128.ForeColor = System.Drawing.Color.White
        TextBox128.Location = New System.Drawing.Point(738, 270)
        TextBox128.Name = "TextBox128"
        TextBox128.Size = New System.Drawing.Size(24, 23)
        TextBox128.TabIndex = 676
        TextBox128.Text = "8"
        TextBox128.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox129
        '
        TextBox129.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        TextBox129.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        TextBox129.Cursor = System.Windows.Forms.Cursors.Hand
        TextBox129.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox129.ForeColor = System.Drawing.Color.White
        TextBox129.Location = New System.Drawing.Point(713, 270)
        TextBox129.Name = "TextBox129"
        TextBox129.Size = New System.Drawing.Size(24, 23)
        TextBox129.TabIndex = 675
        TextBox129.Text = "7"
        TextBox129.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox130
        '
        TextBox130.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        TextBox130.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        TextBox130.Cursor = System.Windows.Forms.Cursors.Hand
        TextBox130.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox130.ForeColor = System.Drawing.Color.White
        TextBox130.Location = New System.Drawing.Point(688, 270)
        TextBox130.Name = "TextBox130"
        TextBox130.Size = New System.Drawing.Size(24, 23)
        TextBox130.TabIndex = 674
        TextBox130.Text = "6"
        TextBox130.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox131
        '
        TextBox131.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        TextBox131.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        TextBox131.Cursor = System.Windows.Forms.Cursors.Hand
        TextBox131.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox131.ForeColor = System.Drawing.Color.White
        TextBox131.Location = New System.Drawing.Point(663, 270)
        TextBox131.Name = "TextBox131"
        TextBox131.Size = New System.Drawing.Size(24, 23)
        TextBox131.TabIndex = 673
        TextBox131.Text = "5"
        TextBox131.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox132
        '
        TextBox132.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        TextBox132.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        TextBox132.Cursor = System.Windows.Forms.Cursors.Hand
        TextBox132.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox132.ForeColor = System.Drawing.Color.White
        TextBox132.Location = New System.Drawing.Point(638, 270)
        TextBox132.Name = "TextBox132"
        TextBox132.Size = New System.Drawing.Size(24, 23)
        TextBox132.TabIndex = 672
        TextBox132.Text = "4"
        TextBox132.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox133
        '
        TextBox133.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        TextBox133.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        TextBox133.Cursor = System.Windows.Forms.Cursors.Hand
        TextBox133.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox133.ForeColor = System.Drawing.Color.White
        TextBox133.Location = New System.Drawing.Point(613, 270)
        TextBox133.Name = "TextBox133"
        TextBox133.Size = New System.Drawing.Size(24, 23)
        TextBox133.TabIndex = 671
        TextBox133.Text = "3"
        TextBox133.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox134
        '
        TextBox134.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        TextBox134.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        TextBox134.Cursor = System.Windows.Forms.Cursors.Hand
        TextBox134.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox134.ForeColor = System.Drawing.Color.White
        TextBox134.Location = New System.Drawing.Point(588, 270)
        TextBox134.Name = "TextBox134"
        TextBox134.Size = New System.Drawing.Size(24, 23)
        TextBox134.TabIndex = 670
        TextBox134.Text = "2"
        TextBox134.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox135
        '
        TextBox135.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        TextBox135.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        TextBox135.Cursor = System.Windows.Forms.Cursors.Hand
        TextBox135.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox135.ForeColor = System.Drawing.Color.White
        TextBox135.Location = New System.Drawing.Point(563, 270)
        TextBox135.Name = "TextBox135"
        TextBox135.Size = New System.Drawing.Size(24, 23)
        TextBox135.TabIndex = 669
        TextBox135.Text = "1"
        TextBox135.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB2_135
        '
        TB2_135.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        TB2_135.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        TB2_135.Cursor = System.Windows.Forms.Cursors.Hand
        TB2_135.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TB2_135.ForeColor = System.Drawing.Color.Black
        TB2_135.Location = New System.Drawing.Point(764, 213)
        TB2_135.Multiline = True
        TB2_135.Name = "TB2_135"
        TB2_135.Size = New System.Drawing.Size(22, 51)
        TB2_135.TabIndex = 668
        TB2_135.Tag = "529"
        TB2_135.Text = "22"
        TB2_135.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB2_134
        '
        TB2_134.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        TB2_134.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        TB2_134.Cursor = System.Windows.Forms.Cursors.Hand
        TB2_134.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TB2_134.ForeColor = System.Drawing.Color.Black
        TB2_134.Location = New System.Drawing.Point(738, 213)
        TB2_134.Multiline = True
        TB2_134.Name = "TB2_134"
        TB2_134.Size = New System.Drawing.Size(22, 51)
        TB2_134.TabIndex = 667
        TB2_134.Tag = "528"
        TB2_134.Text = "20"
        TB2_134.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB2_133
        '
        TB2_133.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        TB2_133.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        TB2_133.Cursor = System.Windows.Forms.Cursors.Hand
        TB2_133.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TB2_133.ForeColor = System.Drawing.Color.Black
        TB2_133.Location = New System.Drawing.Point(713, 213)
        TB2_133.Multiline = True
        TB2_133.Name = "TB2_133"
        TB2_133.Size = New System.Drawing.Size(22, 51)
        TB2_133.TabIndex = 666
        TB2_133.Tag = "527"
        TB2_133.Text = "21"
        TB2_133.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB2_132
        '
        TB2_132.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        TB2_132.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        TB2_132.Cursor = System.Windows.Forms.Cursors.Hand
        TB2_132.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TB2_132.ForeColor = System.Drawing.Color.Black
        TB2_132.Location = New System.Drawing.Point(688, 213)
        TB2_132.Multiline = True
        TB2_132.Name = "TB2_132"
        TB2_132.Size = New System.Drawing.Size(22, 51)
        TB2_132.TabIndex = 665
        TB2_132.Tag = "526"
        TB2_132.Text = "02"
        TB2_132.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB2_131
        '
        TB2_131.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        TB2_131.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        TB2_131.Cursor = System.Windows.Forms.Cursors.Hand
        TB2_131.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TB2_131.ForeColor = System.Drawing.Color.Black
        TB2_131.Location = New System.Drawing.Point(663, 213)
        TB2_131.Multiline = True
        TB2_131.Name = "TB2_131"
        TB2_131.Size = New System.Drawing.Size(22, 51)
        TB2_131.TabIndex = 664
        TB2_131.Tag = "525"
        TB2_131.Text = "00"
        TB2_131.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB2_130
        '
        TB2_130.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        TB2_130.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        TB2_130.Cursor = System.Windows.Forms.Cursors.Hand
        TB2_130.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TB2_130.ForeColor = System.Drawing.Color.Black
        TB2_130.Location = New System.Drawing.Point(638, 213)
        TB2_130.Multiline = True
        TB2_130.Name = "TB2_130"
        TB2_130.Size = New System.Drawing.Size(22, 51)
        TB2_130.TabIndex = 663
        TB2_130.Tag = "524"
        TB2_130.Text = "01"
        TB2_130.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB2_129
        '
        TB2_129.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        TB2_129.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        TB2_129.Cursor = System.Windows.Forms.Cursors.Hand
        TB2_129.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TB2_129.ForeColor = System.Drawing.Color.Black
        TB2_129.Location = New System.Drawing.Point(614, 213)
        TB2_129.Multiline = True
        TB2_129.Name = "TB2_129"
        TB2_129.Size = New System.Drawing.Size(22, 51)
        TB2_129.TabIndex = 662
        TB2_129.Tag = "523"
        TB2_129.Text = "12"
        TB2_129.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB2_128
        '
        TB2_128.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        TB2_128.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        TB2_128.Cursor = System.Windows.Forms.Cursors.Hand
        TB2_128.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TB2_128.ForeColor = System.Drawing.Color.Black
        TB2_128.Location = New System.Drawing.Point(589, 213)
        TB2_128.Multiline = True
        TB2_128.Name = "TB2_128"
        TB2_128.Size = New System.Drawing.Size(22, 51)
        TB2_128.TabIndex = 661
        TB2_128.Tag = "522"
        TB2_128.Text = "10"
        TB2_128.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB2_127
        '
        TB2_127.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        TB2_127.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        TB2_127.Cursor = System.Windows.Forms.Cursors.Hand
        TB2_127.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TB2_127.ForeColor = System.Drawing.Color.Black
        TB2_127.Location = New System.Drawing.Point(563, 213)
        TB2_127.Multiline = True
        TB2_127.Name = "TB2_127"
        TB2_127.Size = New System.Drawing.Size(22, 51)
        TB2_127.TabIndex = 660
        TB2_127.Tag = "521"
        TB2_127.Text = "11"
        TB2_127.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox172
        '
        TextBox172.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        TextBox172.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        TextBox172.Cursor = System.Windows.Forms.Cursors.Hand
        TextBox172.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox172.ForeColor = System.Drawing.Color.White
        TextBox172.Location = New System.Drawing.Point(762, 187)
        TextBox172.Name = "TextBox172"
        TextBox172.Size = New System.Drawing.Size(24, 23)
        TextBox172.TabIndex = 659
        TextBox172.Text = "9"
        TextBox172.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox173
        '
        TextBox173.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        TextBox173.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        TextBox173.Cursor = System.Windows.Forms.Cursors.Hand
        TextBox173.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox173.ForeColor = System.Drawing.Color.White
        TextBox173.Location = New System.Drawing.Point(737, 187)
        TextBox173.Name = "TextBox173"
        TextBox173.Size = New System.Drawing.Size(24, 23)
        TextBox173.TabIndex = 658
        TextBox173.Text = "8"
        TextBox173.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox174
        '
        TextBox174.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        TextBox174.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        TextBox174.Cursor = System.Windows.Forms.Cursors.Hand
        TextBox174.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox174.ForeColor = System.Drawing.Color.White
        TextBox174.Location = New System.Drawing.Point(712, 187)
        TextBox174.Name = "TextBox174"
        TextBox174.Size = New System.Drawing.Size(24, 23)
        TextBox174.TabIndex = 657
        TextBox174.Text = "7"
        TextBox174.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox175
        '
        TextBox175.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        TextBox175.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        TextBox175.Cursor = System.Windows.Forms.Cursors.Hand
        TextBox175.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox175.ForeColor = System.Drawing.Color.White
        TextBox175.Location = New System.Drawing.Point(687, 187)
        TextBox175.Name = "TextBox175"
        TextBox175.Size = New System.Drawing.Size(24, 23)
        TextBox175.TabIndex = 656
        TextBox175.Text = "6"
        TextBox175.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox176
        '
        TextBox176.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        TextBox176.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        TextBox176.Cursor = System.Windows.Forms.Cursors.Hand
        TextBox176.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox176.ForeColor = System.Drawing.Color.White
        TextBox176.Location = New System.Drawing.Point(662, 187)
        TextBox176.Name = "TextBox176"
        TextBox176.Size = New System.Drawing.Size(24, 23)
        TextBox176.TabIndex = 655
        TextBox176.Text = "5"
        TextBox176.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox177
        '
        TextBox177.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        TextBox177.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        TextBox177.Cursor = System.Windows.Forms.Cursors.Hand
        TextBox177.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox177.ForeColor = System.Drawing.Color.White
        TextBox177.Location = New System.Drawing.Point(637, 187)
        TextBox177.Name = "TextBox177"
        TextBox177.Size = New System.Drawing.Size(24, 23)
        TextBox177.TabIndex = 654
        TextBox177.Text = "4"
        TextBox177.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox178
        '
        TextBox178.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        TextBox178.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        TextBox178.Cursor = System.Windows.Forms.Cursors.Hand
        TextBox178.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox178.ForeColor = System.Drawing.Color.White
        TextBox178.Location = New System.Drawing.Point(612, 187)
        TextBox178.Name = "TextBox178"
        TextBox178.Size = New System.Drawing.Size(24, 23)
        TextBox178.TabIndex = 653
        TextBox178.Text = "3"
        TextBox178.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox179
        '
        TextBox179.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        TextBox179.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        TextBox179.Cursor = System.Windows.Forms.Cursors.Hand
        TextBox179.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox179.ForeColor = System.Drawing.Color.White
        TextBox179.Location = New System.Drawing.Point(587, 187)
        TextBox179.Name = "TextBox179"
        TextBox179.Size = New System.Drawing.Size(24, 23)
        TextBox179.TabIndex = 652
        TextBox179.Text = "2"
        TextBox179.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox180
        '
        TextBox180.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        TextBox180.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        TextBox180.Cursor = System.Windows.Forms.Cursors.Hand
        TextBox180.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox180.ForeColor = System.Drawing.Color.White
        TextBox180.Location = New System.Drawing.Point(562, 187)
        TextBox180.Name = "TextBox180"
        TextBox180.Size = New System.Drawing.Size(24, 23)
        TextBox180.TabIndex = 651
        TextBox180.Text = "1"
        TextBox180.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB2_126
        '
        TB2_126.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        TB2_126.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        TB2_126.Cursor = System.Windows.Forms.Cursors.Hand
        TB2_126.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TB2_126.ForeColor = System.Drawing.Color.Black
        TB2_126.Location = New System.Drawing.Point(763, 130)
        TB2_126.Multiline = True
        TB2_126.Name = "TB2_126"
        TB2_126.Size = New System.Drawing.Size(22, 51)
        TB2_126.TabIndex = 650
        TB2_126.Tag = "519"
        TB2_126.Text = "22"
        TB2_126.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB2_125
        '
        TB2_125.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        TB2_125.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        TB2_125.Cursor = System.Windows.Forms.Cursors.Hand
        TB2_125.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TB2_125.ForeColor = System.Drawing.Color.Black
        TB2_125.Location = New System.Drawing.Point(737, 130)
        TB2_125.Multiline = True
        TB2_125.Name = "TB2_125"
        TB2_125.Size = New System.Drawing.Size(22, 51)
        TB2_125.TabIndex = 649
        TB2_125.Tag = "518"
        TB2_125.Text = "20"
        TB2_125.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB2_124
        '
        TB2_124.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        TB2_124.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        TB2_124.Cursor = System.Windows.Forms.Cursors.Hand
        TB2_124.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TB2_124.ForeColor = System.Drawing.Color.Black
        TB2_124.Location = New System.Drawing.Point(712, 130)
        TB2_124.Multiline = True
        TB2_124.Name = "TB2_124"
        TB2_124.Size = New System.Drawing.Size(22, 51)
        TB2_124.TabIndex = 648
        TB2_124.Tag = "517"
        TB2_124.Text = "21"
        TB2_124.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB2_123
        '
        TB2_123.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        TB2_123.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        TB2_123.Cursor = System.Windows.Forms.Cursors.Hand
        TB2_123.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TB2_123.ForeColor = System.Drawing.Color.Black
        TB2_123.Location = New System.Drawing.Point(687, 130)
        TB2_123.Multiline = True
        TB2_123.Name = "TB2_123"
        TB2_123.Size = New System.Drawing.Size(22, 51)
        TB2_123.TabIndex = 647
        TB2_123.Tag = "516"
        TB2_123.Text = "02"
        TB2_123.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB2_122
        '
        TB2_122.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        TB2_122.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        TB2_122.Cursor = System.Windows.Forms.Cursors.Hand
        TB2_122.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TB2_122.ForeColor = System.Drawing.Color.Black
        TB2_122.Location = New System.Drawing.Point(662, 130)
        TB2_122.Multiline = True
        TB2_122.Name = "TB2_122"
        TB2_122.Size = New System.Drawing.Size(22, 51)
        TB2_122.TabIndex = 646
        TB2_122.Tag = "515"
        TB2_122.Text = "00"
        TB2_122.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB2_121
        '
        TB2_121.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        TB2_121.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        TB2_121.Cursor = System.Windows.Forms.Cursors.Hand
        TB2_121.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TB2_121.ForeColor = System.Drawing.Color.Black
        TB2_121.Location = New System.Drawing.Point(637, 130)
        TB2_121.Multiline = True
        TB2_121.Name = "TB2_121"
        TB2_121.Size = New System.Drawing.Size(22, 51)
        TB2_121.TabIndex = 645
        TB2_121.Tag = "514"
        TB2_121.Text = "01"
        TB2_121.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB2_120
        '
        TB2_120.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        TB2_120.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        TB2_120.Cursor = System.Windows.Forms.Cursors.Hand
        TB2_120.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TB2_120.ForeColor = System.Drawing.Color.Black
        TB2_120.Location = New System.Drawing.Point(613, 130)
        TB2_120.Multiline = True
        TB2_120.Name = "TB2_120"
        TB2_120.Size = New System.Drawing.Size(22, 51)
        TB2_120.TabIndex = 644
        TB2_120.Tag = "513"
        TB2_120.Text = "12"
        TB2_120.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB2_119
        '
        TB2_119.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        TB2_119.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        TB2_119.Cursor = System.Windows.Forms.Cursors.Hand
        TB2_119.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TB2_119.ForeColor = System.Drawing.Color.Black
        TB2_119.Location = New System.Drawing.Point(588, 130)
        TB2_119.Multiline = True
        TB2_119.Name = "TB2_119"
        TB2_119.Size = New System.Drawing.Size(22, 51)
        TB2_119.TabIndex = 643
        TB2_119.Tag = "512"
        TB2_119.Text = "10"
        TB2_119.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB2_118
        '
        TB2_118.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        TB2_118.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        TB2_118.Cursor = System.Windows.Forms.Cursors.Hand
        TB2_118.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TB2_118.ForeColor = System.Drawing.Color.Black
        TB2_118.Location = New System.Drawing.Point(562, 130)
        TB2_118.Multiline = True
        TB2_118.Name = "TB2_118"
        TB2_118.Size = New System.Drawing.Size(22, 51)
        TB2_118.TabIndex = 642
        TB2_118.Tag = "511"
        TB2_118.Text = "11"
        TB2_118.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox217
        '
        TextBox217.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        TextBox217.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        TextBox217.Cursor = System.Windows.Forms.Cursors.Hand
        TextBox217.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox217.ForeColor = System.Drawing.Color.White
        TextBox217.Location = New System.Drawing.Point(761, 104)
        TextBox217.Name = "TextBox217"
        TextBox217.Size = New System.Drawing.Size(24, 23)
        TextBox217.TabIndex = 641
        TextBox217.Text = "9"
        TextBox217.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox218
        '
        TextBox218.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        TextBox218.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        TextBox218.Cursor = System.Windows.Forms.Cursors.Hand
        TextBox218.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox218.ForeColor = System.Drawing.Color.White
        TextBox218.Location = New System.Drawing.Point(736, 104)
        TextBox218.Name = "TextBox218"
        TextBox218.Size = New System.Drawing.Size(24, 23)
        TextBox218.TabIndex = 640
        TextBox218.Text = "8"
        TextBox218.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox219
        '
        TextBox219.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        TextBox219.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        TextBox219.Cursor = System.Windows.Forms.Cursors.Hand
        TextBox219.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox219.ForeColor = System.Drawing.Color.White
        TextBox219.Location = New System.Drawing.Point(711, 104)
        TextBox219.Name = "TextBox219"
        TextBox219.Size = New System.Drawing.Size(24, 23)
        TextBox219.TabIndex = 639
        TextBox219.Text = "7"
        TextBox219.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox220
        '
        TextBox220.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        TextBox220.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        TextBox220.Cursor = System.Windows.Forms.Cursors.Hand
        TextBox220.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox220.ForeColor = System.Drawing.Color.White
        TextBox220.Location = New System.Drawing.Point(686, 104)
        TextBox220.Name = "TextBox220"
        TextBox220.Size = New System.Drawing.Size(24, 23)
        TextBox220.TabIndex = 638
        TextBox220.Text = "6"
        TextBox220.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox221
        '
        TextBox221.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        TextBox221.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        TextBox221.Cursor = System.Windows.Forms.Cursors.Hand
        TextBox221.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox221.ForeColor = System.Drawing.Color.White
        TextBox221.Location = New System.Drawing.Point(661, 104)
        TextBox221.Name = "TextBox221"
        TextBox221.Size = New System.Drawing.Size(24, 23)
        TextBox221.TabIndex = 637
        TextBox221.Text = "5"
        TextBox221.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox222
        '
        TextBox222.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        TextBox222.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        TextBox222.Cursor = System.Windows.Forms.Cursors.Hand
        TextBox222.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox222.ForeColor = System.Drawing.Color.White
        TextBox222.Location = New System.Drawing.Point(636, 104)
        TextBox222.Name = "TextBox222"
        TextBox222.Size = New System.Drawing.Size(24, 23)
        TextBox222.TabIndex = 636
        TextBox222.Text = "4"
        TextBox222.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox223
        '
        TextBox223.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        TextBox223.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        TextBox223.Cursor = System.Windows.Forms.Cursors.Hand
        TextBox223.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox223.ForeColor = System.Drawing.Color.White
        TextBox223.Location = New System.Drawing.Point(611, 104)
        TextBox223.Name = "TextBox223"
        TextBox223.Size = New System.Drawing.Size(24, 23)
        TextBox223.TabIndex = 635
        TextBox223.Text = "3"
        TextBox223.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox224
        '
        TextBox224.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        TextBox224.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        TextBox224.Cursor = System.Windows.Forms.Cursors.Hand
        TextBox224.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox224.ForeColor = System.Drawing.Color.White
        TextBox224.Location = New System.Drawing.Point(586, 104)
        TextBox224.Name = "TextBox224"
        TextBox224.Size = New System.Drawing.Size(24, 23)
        TextBox224.TabIndex = 634
        TextBox224.Text = "2"
        TextBox224.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox225
        '
        TextBox225.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        TextBox225.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        TextBox225.Cursor = System.Windows.Forms.Cursors.Hand
        TextBox225.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox225.ForeColor = System.Drawing.Color.White
        TextBox225.Location = New System.Drawing.Point(561, 104)
        TextBox225.Name = "TextBox225"
        TextBox225.Size = New System.Drawing.Size(24, 23)
        TextBox225.TabIndex = 633
        TextBox225.Text = "1"
        TextBox225.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB2_117
        '
        TB2_117.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        TB2_117.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        TB2_117.Cursor = System.Windows.Forms.Cursors.Hand
        TB2_117.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TB2_117.ForeColor = System.Drawing.Color.Black
        TB2_117.Location = New System.Drawing.Point(764, 47)
        TB2_117.Multiline = True
        TB2_117.Name = "TB2_117"
        TB2_117.Size = New System.Drawing.Size(22, 51)
        TB2_117.TabIndex = 632
        TB2_117.Tag = "509"
        TB2_117.Text = "2"
        TB2_117.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB2_116
        '
        TB2_116.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        TB2_116.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        TB2_116.Cursor = System.Windows.Forms.Cursors.Hand
        TB2_116.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TB2_116.ForeColor = System.Drawing.Color.Black
        TB2_116.Location = New System.Drawing.Point(738, 47)
        TB2_116.Multiline = True
        TB2_116.Name = "TB2_116"
        TB2_116.Size = New System.Drawing.Size(22, 51)
        TB2_116.TabIndex = 631
        TB2_116.Tag = "508"
        TB2_116.Text = "2"
        TB2_116.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB2_115
        '
        TB2_115.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        TB2_115.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        TB2_115.Cursor = System.Windows.Forms.Cursors.Hand
        TB2_115.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TB2_115.ForeColor = System.Drawing.Color.Black
        TB2_115.Location = New System.Drawing.Point(713, 47)
        TB2_115.Multiline = True
        TB2_115.Name = "TB2_115"
        TB2_115.Size = New System.Drawing.Size(22, 51)
        TB2_115.TabIndex = 630
        TB2_115.Tag = "507"
        TB2_115.Text = "2"
        TB2_115.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB2_114
        '
        TB2_114.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        TB2_114.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        TB2_114.Cursor = System.Windows.Forms.Cursors.Hand
        TB2_114.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TB2_114.ForeColor = System.Drawing.Color.Black
        TB2_114.Location = New System.Drawing.Point(688, 47)
        TB2_114.Multiline = True
        TB2_114.Name = "TB2_114"
        TB2_114.Size = New System.Drawing.Size(22, 51)
        TB2_114.TabIndex = 629
        TB2_114.Tag = "506"
        TB2_114.Text = "0"
        TB2_114.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB2_113
        '
        TB2_113.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        TB2_113.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        TB2_113.Cursor = System.Windows.Forms.Cursors.Hand
        TB2_113.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TB2_113.ForeColor = System.Drawing.Color.Black
        TB2_113.Location = New System.Drawing.Point(663, 47)
        TB2_113.Multiline = True
        TB2_113.Name = "TB2_113"
        TB2_113.Size = New System.Drawing.Size(22, 51)
        TB2_113.TabIndex = 628
        TB2_113.Tag = "505"
        TB2_113.Text = "0"
        TB2_113.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB2_112
        '
        TB2_112.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        TB2_112.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        TB2_112.Cursor = System.Windows.Forms.Cursors.Hand
        TB2_112.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TB2_112.ForeColor = System.Drawing.Color.Black
        TB2_112.Location = New System.Drawing.Point(638, 47)
        TB2_112.Multiline = True
        TB2_112.Name = "TB2_112"
        TB2_112.Size = New System.Drawing.Size(22, 51)
        TB2_112.TabIndex = 627
        TB2_112.Tag = "504"
        TB2_112.Text = "0"
        TB2_112.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB2_111
        '
        TB2_111.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        TB2_111.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        TB2_111.Cursor = System.Windows.Forms.Cursors.Hand
        TB2_111.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TB2_111.ForeColor = System.Drawing.Color.Black
        TB2_111.Location = New System.Drawing.Point(614, 47)
        TB2_111.Multiline = True
        TB2_111.Name = "TB2_111"
        TB2_111.Size = New System.Drawing.Size(22, 51)
        TB2_111.TabIndex = 626
        TB2_111.Tag = "503"
        TB2_111.Text = "1"
        TB2_111.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB2_110
        '
        TB2_110.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        TB2_110.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        TB2_110.Cursor = System.Windows.Forms.Cursors.Hand
        TB2_110.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TB2_110.ForeColor = System.Drawing.Color.Black
        TB2_110.Location = New System.Drawing.Point(589, 47)
        TB2_110.Multiline = True
        TB2_110.Name = "TB2_110"
        TB2_110.Size = New System.Drawing.Size(22, 51)
        TB2_110.TabIndex = 625
        TB2_110.Tag = "502"
        TB2_110.Text = "1"
        TB2_110.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB2_109
        '
        TB2_109.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        TB2_109.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        TB2_109.Cursor = System.Windows.Forms.Cursors.Hand
        TB2_109.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TB2_109.ForeColor = System.Drawing.Color.Black
        TB2_109.Location = New System.Drawing.Point(563, 47)
        TB2_109.Multiline = True
        TB2_109.Name = "TB2_109"
        TB2_109.Size = New System.Drawing.Size(22, 51)
        TB2_109.TabIndex = 624
        TB2_109.Tag = "501"
        TB2_109.Text = "1"
        TB2_109.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox253
        '
        TextBox253.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        TextBox253.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        TextBox253.Cursor = System.Windows.Forms.Cursors.Hand
        TextBox253.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox253.ForeColor = System.Drawing.Color.White
        TextBox253.Location = New System.Drawing.Point(762, 21)
        TextBox253.Name = "TextBox253"
        TextBox253.Size = New System.Drawing.Size(24, 23)
        TextBox253.TabIndex = 623
        TextBox253.Text = "9"
        TextBox253.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox254
        '
        TextBox254.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        TextBox254.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        TextBox254.Cursor = System.Windows.Forms.Cursors.Hand
        TextBox254.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox254.ForeColor = System.Drawing.Color.White
        TextBox254.Location = New System.Drawing.Point(737, 21)
        TextBox254.Name = "TextBox254"
        TextBox254.Size = New System.Drawing.Size(24, 23)
        TextBox254.TabIndex = 622
        TextBox254.Text = "8"
        TextBox254.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox255
        '
        TextBox255.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        TextBox255.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        TextBox255.Cursor = System.Windows.Forms.Cursors.Hand
        TextBox255.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox255.ForeColor = System.Drawing.Color.White
        TextBox255.Location = New System.Drawing.Point(712, 21)
        TextBox255.Name = "TextBox255"
        TextBox255.Size = New System.Drawing.Size(24, 23)
        TextBox255.TabIndex = 621
        TextBox255.Text = "7"
        TextBox255.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox256
        '
        TextBox256.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        TextBox256.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        TextBox256.Cursor = System.Windows.Forms.Cursors.Hand
        TextBox256.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox256.ForeColor = System.Drawing.Color.White
        TextBox256.Location = New System.Drawing.Point(687, 21)
        TextBox256.Name = "TextBox256"
        TextBox256.Size = New System.Drawing.Size(24, 23)
        TextBox256.TabIndex = 620
        TextBox256.Text = "6"
        TextBox256.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox257
        '
        TextBox257.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        TextBox257.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        TextBox257.Cursor = System.Windows.Forms.Cursors.Hand
        TextBox257.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox257.ForeColor = System.Drawing.Color.White
        TextBox257.Location = New System.Drawing.Point(662, 21)
        TextBox257.Name = "TextBox257"
        TextBox257.Size = New System.Drawing.Size(24, 23)
        TextBox257.TabIndex = 619
        TextBox257.Text = "5"
        TextBox257.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox258
        '
        TextBox258.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        TextBox258.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        TextBox258.Cursor = System.Windows.Forms.Cursors.Hand
        TextBox258.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox258.ForeColor = System.Drawing.Color.White
        TextBox258.Location = New System.Drawing.Point(637, 21)
        TextBox258.Name = "TextBox258"
        TextBox258.Size = New System.Drawing.Size(24, 23)
        TextBox258.TabIndex = 618
        TextBox258.Text = "4"
        TextBox258.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox259
        '
        TextBox259.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        TextBox259.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        TextBox259.Cursor = System.Windows.Forms.Cursors.Hand
        TextBox259.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox259.ForeColor = System.Drawing.Color.White
        TextBox259.Location = New System.Drawing.Point(612, 21)
        TextBox259.Name = "TextBox259"
        TextBox259.Size = New System.Drawing.Size(24, 23)
        TextBox259.TabIndex = 617
        TextBox259.Text = "3"
        TextBox259.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox260
        '
        TextBox260.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        TextBox260.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        TextBox260.Cursor = System.Windows.Forms.Cursors.Hand
        TextBox260.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox260.ForeColor = System.Drawing.Color.White
        TextBox260.Location = New System.Drawing.Point(587, 21)
        TextBox260.Name = "TextBox260"
        TextBox260.Size = New System.Drawing.Size(24, 23)
        TextBox260.TabIndex = 616
        TextBox260.Text = "2"
        TextBox260.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox261
        '
        TextBox261.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        TextBox261.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        TextBox261.Cursor = System.Windows.Forms.Cursors.Hand
        TextBox261.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox261.ForeColor = System.Drawing.Color.White
        TextBox261.Location = New System.Drawing.Point(562, 21)
        TextBox261.Name = "TextBox261"
        TextBox261.Size = New System.Drawing.Size(24, 23)
        TextBox261.TabIndex = 615
        TextBox261.Text = "1"
        TextBox261.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label22
        '
        Label22.BackColor = System.Drawing.Color.Transparent
        Label22.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label22.Location = New System.Drawing.Point(1029, 282)
        Label22.Name = "Label22"
        Label22.Size = New System.Drawing.Size(35, 23)
        Label22.TabIndex = 883
        Label22.Text = "bis"
        Label22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDown2_3
        '
        NumericUpDown2_3.Cursor = System.Windows.Forms.Cursors.Hand
        NumericUpDown2_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        NumericUpDown2_3.Location = New System.Drawing.Point(970, 279)
        NumericUpDown2_3.Maximum = New Decimal(New Integer() {63, 0, 0, 0})
        NumericUpDown2_3.Name = "NumericUpDown2_3"
        NumericUpDown2_3.Size = New System.Drawing.Size(55, 26)
        NumericUpDown2_3.TabIndex = 882
        NumericUpDown2_3.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'NumericUpDown2_4
        '
        NumericUpDown2_4.Cursor = System.Windows.Forms.Cursors.Hand
        NumericUpDown2_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        NumericUpDown2_4.Location = New System.Drawing.Point(1070, 279)
        NumericUpDown2_4.Maximum = New Decimal(New Integer() {63, 0, 0, 0})
        NumericUpDown2_4.Name = "NumericUpDown2_4"
        NumericUpDown2_4.Size = New System.Drawing.Size(51, 26)
    End Sub

End Class
