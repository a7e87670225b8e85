Partial Class Zweier_Block_Summe_Kylau
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        '
        'TextBox113
        '
        Me.TextBox113.ForeColor = System.Drawing.Color.White
        Me.TextBox113.Location = New System.Drawing.Point(664, 353)
        Me.TextBox113.Name = "TextBox113"
        Me.TextBox113.Size = New System.Drawing.Size(24, 23)
        Me.TextBox113.TabIndex = 691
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
        Me.TextBox114.Location = New System.Drawing.Point(639, 353)
        Me.TextBox114.Name = "TextBox114"
        Me.TextBox114.Size = New System.Drawing.Size(24, 23)
        Me.TextBox114.TabIndex = 690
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
        Me.TextBox115.Location = New System.Drawing.Point(614, 353)
        Me.TextBox115.Name = "TextBox115"
        Me.TextBox115.Size = New System.Drawing.Size(24, 23)
        Me.TextBox115.TabIndex = 689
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
        Me.TextBox116.Location = New System.Drawing.Point(589, 353)
        Me.TextBox116.Name = "TextBox116"
        Me.TextBox116.Size = New System.Drawing.Size(24, 23)
        Me.TextBox116.TabIndex = 688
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
        Me.TextBox117.Location = New System.Drawing.Point(564, 353)
        Me.TextBox117.Name = "TextBox117"
        Me.TextBox117.Size = New System.Drawing.Size(24, 23)
        Me.TextBox117.TabIndex = 687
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
        Me.TB2_144.Location = New System.Drawing.Point(765, 296)
        Me.TB2_144.Multiline = True
        Me.TB2_144.Name = "TB2_144"
        Me.TB2_144.Size = New System.Drawing.Size(22, 51)
        Me.TB2_144.TabIndex = 686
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
        Me.TB2_143.Location = New System.Drawing.Point(739, 296)
        Me.TB2_143.Multiline = True
        Me.TB2_143.Name = "TB2_143"
        Me.TB2_143.Size = New System.Drawing.Size(22, 51)
        Me.TB2_143.TabIndex = 685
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
        Me.TB2_142.Location = New System.Drawing.Point(714, 296)
        Me.TB2_142.Multiline = True
        Me.TB2_142.Name = "TB2_142"
        Me.TB2_142.Size = New System.Drawing.Size(22, 51)
        Me.TB2_142.TabIndex = 684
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
        Me.TB2_141.Location = New System.Drawing.Point(689, 296)
        Me.TB2_141.Multiline = True
        Me.TB2_141.Name = "TB2_141"
        Me.TB2_141.Size = New System.Drawing.Size(22, 51)
        Me.TB2_141.TabIndex = 683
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
        Me.TB2_140.Location = New System.Drawing.Point(664, 296)
        Me.TB2_140.Multiline = True
        Me.TB2_140.Name = "TB2_140"
        Me.TB2_140.Size = New System.Drawing.Size(22, 51)
        Me.TB2_140.TabIndex = 682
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
        Me.TB2_139.Location = New System.Drawing.Point(639, 296)
        Me.TB2_139.Multiline = True
        Me.TB2_139.Name = "TB2_139"
        Me.TB2_139.Size = New System.Drawing.Size(22, 51)
        Me.TB2_139.TabIndex = 681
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
        Me.TB2_138.Location = New System.Drawing.Point(615, 296)
        Me.TB2_138.Multiline = True
        Me.TB2_138.Name = "TB2_138"
        Me.TB2_138.Size = New System.Drawing.Size(22, 51)
        Me.TB2_138.TabIndex = 680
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
        Me.TB2_137.Location = New System.Drawing.Point(590, 296)
        Me.TB2_137.Multiline = True
        Me.TB2_137.Name = "TB2_137"
        Me.TB2_137.Size = New System.Drawing.Size(22, 51)
        Me.TB2_137.TabIndex = 679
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
        Me.TB2_136.Location = New System.Drawing.Point(564, 296)
        Me.TB2_136.Multiline = True
        Me.TB2_136.Name = "TB2_136"
        Me.TB2_136.Size = New System.Drawing.Size(22, 51)
        Me.TB2_136.TabIndex = 678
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
        Me.TextBox127.Location = New System.Drawing.Point(763, 270)
        Me.TextBox127.Name = "TextBox127"
        Me.TextBox127.Size = New System.Drawing.Size(24, 23)
        Me.TextBox127.TabIndex = 677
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
        Me.TextBox128.Location = New System.Drawing.Point(738, 270)
        Me.TextBox128.Name = "TextBox128"
        Me.TextBox128.Size = New System.Drawing.Size(24, 23)
        Me.TextBox128.TabIndex = 676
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
        Me.TextBox129.Location = New System.Drawing.Point(713, 270)
        Me.TextBox129.Name = "TextBox129"
        Me.TextBox129.Size = New System.Drawing.Size(24, 23)
        Me.TextBox129.TabIndex = 675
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
        Me.TextBox130.Location = New System.Drawing.Point(688, 270)
        Me.TextBox130.Name = "TextBox130"
        Me.TextBox130.Size = New System.Drawing.Size(24, 23)
        Me.TextBox130.TabIndex = 674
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
        Me.TextBox131.Location = New System.Drawing.Point(663, 270)
        Me.TextBox131.Name = "TextBox131"
        Me.TextBox131.Size = New System.Drawing.Size(24, 23)
        Me.TextBox131.TabIndex = 673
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
        Me.TextBox132.Location = New System.Drawing.Point(638, 270)
        Me.TextBox132.Name = "TextBox132"
        Me.TextBox132.Size = New System.Drawing.Size(24, 23)
        Me.TextBox132.TabIndex = 672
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
        Me.TextBox133.Location = New System.Drawing.Point(613, 270)
        Me.TextBox133.Name = "TextBox133"
        Me.TextBox133.Size = New System.Drawing.Size(24, 23)
        Me.TextBox133.TabIndex = 671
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
        Me.TextBox134.Location = New System.Drawing.Point(588, 270)
        Me.TextBox134.Name = "TextBox134"
        Me.TextBox134.Size = New System.Drawing.Size(24, 23)
        Me.TextBox134.TabIndex = 670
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
        Me.TextBox135.Location = New System.Drawing.Point(563, 270)
        Me.TextBox135.Name = "TextBox135"
        Me.TextBox135.Size = New System.Drawing.Size(24, 23)
        Me.TextBox135.TabIndex = 669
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
        Me.TB2_135.Location = New System.Drawing.Point(764, 213)
        Me.TB2_135.Multiline = True
        Me.TB2_135.Name = "TB2_135"
        Me.TB2_135.Size = New System.Drawing.Size(22, 51)
        Me.TB2_135.TabIndex = 668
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
        Me.TB2_134.Location = New System.Drawing.Point(738, 213)
        Me.TB2_134.Multiline = True
        Me.TB2_134.Name = "TB2_134"
        Me.TB2_134.Size = New System.Drawing.Size(22, 51)
        Me.TB2_134.TabIndex = 667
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
        Me.TB2_133.Location = New System.Drawing.Point(713, 213)
        Me.TB2_133.Multiline = True
        Me.TB2_133.Name = "TB2_133"
        Me.TB2_133.Size = New System.Drawing.Size(22, 51)
        Me.TB2_133.TabIndex = 666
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
        Me.TB2_132.Location = New System.Drawing.Point(688, 213)
        Me.TB2_132.Multiline = True
        Me.TB2_132.Name = "TB2_132"
        Me.TB2_132.Size = New System.Drawing.Size(22, 51)
        Me.TB2_132.TabIndex = 665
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
        Me.TB2_131.Location = New System.Drawing.Point(663, 213)
        Me.TB2_131.Multiline = True
        Me.TB2_131.Name = "TB2_131"
        Me.TB2_131.Size = New System.Drawing.Size(22, 51)
        Me.TB2_131.TabIndex = 664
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
        Me.TB2_130.Location = New System.Drawing.Point(638, 213)
        Me.TB2_130.Multiline = True
        Me.TB2_130.Name = "TB2_130"
        Me.TB2_130.Size = New System.Drawing.Size(22, 51)
        Me.TB2_130.TabIndex = 663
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
        Me.TB2_129.Location = New System.Drawing.Point(614, 213)
        Me.TB2_129.Multiline = True
        Me.TB2_129.Name = "TB2_129"
        Me.TB2_129.Size = New System.Drawing.Size(22, 51)
        Me.TB2_129.TabIndex = 662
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
        Me.TB2_128.Location = New System.Drawing.Point(589, 213)
        Me.TB2_128.Multiline = True
        Me.TB2_128.Name = "TB2_128"
        Me.TB2_128.Size = New System.Drawing.Size(22, 51)
        Me.TB2_128.TabIndex = 661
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
        Me.TB2_127.Location = New System.Drawing.Point(563, 213)
        Me.TB2_127.Multiline = True
        Me.TB2_127.Name = "TB2_127"
        Me.TB2_127.Size = New System.Drawing.Size(22, 51)
        Me.TB2_127.TabIndex = 660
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
        Me.TextBox172.Location = New System.Drawing.Point(762, 187)
        Me.TextBox172.Name = "TextBox172"
        Me.TextBox172.Size = New System.Drawing.Size(24, 23)
        Me.TextBox172.TabIndex = 659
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
        Me.TextBox173.Location = New System.Drawing.Point(737, 187)
        Me.TextBox173.Name = "TextBox173"
        Me.TextBox173.Size = New System.Drawing.Size(24, 23)
        Me.TextBox173.TabIndex = 658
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
        Me.TextBox174.Location = New System.Drawing.Point(712, 187)
        Me.TextBox174.Name = "TextBox174"
        Me.TextBox174.Size = New System.Drawing.Size(24, 23)
        Me.TextBox174.TabIndex = 657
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
        Me.TextBox175.Location = New System.Drawing.Point(687, 187)
        Me.TextBox175.Name = "TextBox175"
        Me.TextBox175.Size = New System.Drawing.Size(24, 23)
        Me.TextBox175.TabIndex = 656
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
        Me.TextBox176.Location = New System.Drawing.Point(662, 187)
        Me.TextBox176.Name = "TextBox176"
        Me.TextBox176.Size = New System.Drawing.Size(24, 23)
        Me.TextBox176.TabIndex = 655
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
        Me.TextBox177.Location = New System.Drawing.Point(637, 187)
        Me.TextBox177.Name = "TextBox177"
        Me.TextBox177.Size = New System.Drawing.Size(24, 23)
        Me.TextBox177.TabIndex = 654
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
        Me.TextBox178.Location = New System.Drawing.Point(612, 187)
        Me.TextBox178.Name = "TextBox178"
        Me.TextBox178.Size = New System.Drawing.Size(24, 23)
        Me.TextBox178.TabIndex = 653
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
        Me.TextBox179.Location = New System.Drawing.Point(587, 187)
        Me.TextBox179.Name = "TextBox179"
        Me.TextBox179.Size = New System.Drawing.Size(24, 23)
        Me.TextBox179.TabIndex = 652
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
        Me.TextBox180.Location = New System.Drawing.Point(562, 187)
        Me.TextBox180.Name = "TextBox180"
        Me.TextBox180.Size = New System.Drawing.Size(24, 23)
        Me.TextBox180.TabIndex = 651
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
        Me.TB2_126.Location = New System.Drawing.Point(763, 130)
        Me.TB2_126.Multiline = True
        Me.TB2_126.Name = "TB2_126"
        Me.TB2_126.Size = New System.Drawing.Size(22, 51)
        Me.TB2_126.TabIndex = 650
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
        Me.TB2_125.Location = New System.Drawing.Point(737, 130)
        Me.TB2_125.Multiline = True
        Me.TB2_125.Name = "TB2_125"
        Me.TB2_125.Size = New System.Drawing.Size(22, 51)
        Me.TB2_125.TabIndex = 649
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
        Me.TB2_124.Location = New System.Drawing.Point(712, 130)
        Me.TB2_124.Multiline = True
        Me.TB2_124.Name = "TB2_124"
        Me.TB2_124.Size = New System.Drawing.Size(22, 51)
        Me.TB2_124.TabIndex = 648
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
        Me.TB2_123.Location = New System.Drawing.Point(687, 130)
        Me.TB2_123.Multiline = True
        Me.TB2_123.Name = "TB2_123"
        Me.TB2_123.Size = New System.Drawing.Size(22, 51)
        Me.TB2_123.TabIndex = 647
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
        Me.TB2_122.Location = New System.Drawing.Point(662, 130)
        Me.TB2_122.Multiline = True
        Me.TB2_122.Name = "TB2_122"
        Me.TB2_122.Size = New System.Drawing.Size(22, 51)
        Me.TB2_122.TabIndex = 646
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
        Me.TB2_121.Location = New System.Drawing.Point(637, 130)
        Me.TB2_121.Multiline = True
        Me.TB2_121.Name = "TB2_121"
        Me.TB2_121.Size = New System.Drawing.Size(22, 51)
        Me.TB2_121.TabIndex = 645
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
        Me.TB2_120.Location = New System.Drawing.Point(613, 130)
        Me.TB2_120.Multiline = True
        Me.TB2_120.Name = "TB2_120"
        Me.TB2_120.Size = New System.Drawing.Size(22, 51)
        Me.TB2_120.TabIndex = 644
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
        Me.TB2_119.Location = New System.Drawing.Point(588, 130)
        Me.TB2_119.Multiline = True
        Me.TB2_119.Name = "TB2_119"
        Me.TB2_119.Size = New System.Drawing.Size(22, 51)
        Me.TB2_119.TabIndex = 643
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
        Me.TB2_118.Location = New System.Drawing.Point(562, 130)
        Me.TB2_118.Multiline = True
        Me.TB2_118.Name = "TB2_118"
        Me.TB2_118.Size = New System.Drawing.Size(22, 51)
        Me.TB2_118.TabIndex = 642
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
        Me.TextBox217.Location = New System.Drawing.Point(761, 104)
        Me.TextBox217.Name = "TextBox217"
        Me.TextBox217.Size = New System.Drawing.Size(24, 23)
        Me.TextBox217.TabIndex = 641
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
        Me.TextBox218.Location = New System.Drawing.Point(736, 104)
        Me.TextBox218.Name = "TextBox218"
        Me.TextBox218.Size = New System.Drawing.Size(24, 23)
        Me.TextBox218.TabIndex = 640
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
        Me.TextBox219.Location = New System.Drawing.Point(711, 104)
        Me.TextBox219.Name = "TextBox219"
        Me.TextBox219.Size = New System.Drawing.Size(24, 23)
        Me.TextBox219.TabIndex = 639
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
        Me.TextBox220.Location = New System.Drawing.Point(686, 104)
        Me.TextBox220.Name = "TextBox220"
        Me.TextBox220.Size = New System.Drawing.Size(24, 23)
        Me.TextBox220.TabIndex = 638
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
        Me.TextBox221.Location = New System.Drawing.Point(661, 104)
        Me.TextBox221.Name = "TextBox221"
        Me.TextBox221.Size = New System.Drawing.Size(24, 23)
        Me.TextBox221.TabIndex = 637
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
        Me.TextBox222.Location = New System.Drawing.Point(636, 104)
        Me.TextBox222.Name = "TextBox222"
        Me.TextBox222.Size = New System.Drawing.Size(24, 23)
        Me.TextBox222.TabIndex = 636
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
        Me.TextBox223.Location = New System.Drawing.Point(611, 104)
        Me.TextBox223.Name = "TextBox223"
        Me.TextBox223.Size = New System.Drawing.Size(24, 23)
        Me.TextBox223.TabIndex = 635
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
        Me.TextBox224.Location = New System.Drawing.Point(586, 104)
        Me.TextBox224.Name = "TextBox224"
        Me.TextBox224.Size = New System.Drawing.Size(24, 23)
        Me.TextBox224.TabIndex = 634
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
        Me.TextBox225.Location = New System.Drawing.Point(561, 104)
        Me.TextBox225.Name = "TextBox225"
        Me.TextBox225.Size = New System.Drawing.Size(24, 23)
        Me.TextBox225.TabIndex = 633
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
        Me.TB2_117.Location = New System.Drawing.Point(764, 47)
        Me.TB2_117.Multiline = True
        Me.TB2_117.Name = "TB2_117"
        Me.TB2_117.Size = New System.Drawing.Size(22, 51)
        Me.TB2_117.TabIndex = 632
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
        Me.TB2_116.Location = New System.Drawing.Point(738, 47)
        Me.TB2_116.Multiline = True
        Me.TB2_116.Name = "TB2_116"
        Me.TB2_116.Size = New System.Drawing.Size(22, 51)
        Me.TB2_116.TabIndex = 631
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
        Me.TB2_115.Location = New System.Drawing.Point(713, 47)
        Me.TB2_115.Multiline = True
        Me.TB2_115.Name = "TB2_115"
        Me.TB2_115.Size = New System.Drawing.Size(22, 51)
        Me.TB2_115.TabIndex = 630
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
        Me.TB2_114.Location = New System.Drawing.Point(688, 47)
        Me.TB2_114.Multiline = True
        Me.TB2_114.Name = "TB2_114"
        Me.TB2_114.Size = New System.Drawing.Size(22, 51)
        Me.TB2_114.TabIndex = 629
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
        Me.TB2_113.Location = New System.Drawing.Point(663, 47)
        Me.TB2_113.Multiline = True
        Me.TB2_113.Name = "TB2_113"
        Me.TB2_113.Size = New System.Drawing.Size(22, 51)
        Me.TB2_113.TabIndex = 628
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
        Me.TB2_112.Location = New System.Drawing.Point(638, 47)
        Me.TB2_112.Multiline = True
        Me.TB2_112.Name = "TB2_112"
        Me.TB2_112.Size = New System.Drawing.Size(22, 51)
        Me.TB2_112.TabIndex = 627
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
        Me.TB2_111.Location = New System.Drawing.Point(614, 47)
        Me.TB2_111.Multiline = True
        Me.TB2_111.Name = "TB2_111"
        Me.TB2_111.Size = New System.Drawing.Size(22, 51)
        Me.TB2_111.TabIndex = 626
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
        Me.TB2_110.Location = New System.Drawing.Point(589, 47)
        Me.TB2_110.Multiline = True
        Me.TB2_110.Name = "TB2_110"
        Me.TB2_110.Size = New System.Drawing.Size(22, 51)
        Me.TB2_110.TabIndex = 625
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
        Me.TB2_109.Location = New System.Drawing.Point(563, 47)
        Me.TB2_109.Multiline = True
        Me.TB2_109.Name = "TB2_109"
        Me.TB2_109.Size = New System.Drawing.Size(22, 51)
        Me.TB2_109.TabIndex = 624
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
        Me.TextBox253.Location = New System.Drawing.Point(762, 21)
        Me.TextBox253.Name = "TextBox253"
        Me.TextBox253.Size = New System.Drawing.Size(24, 23)
        Me.TextBox253.TabIndex = 623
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
        Me.TextBox254.Location = New System.Drawing.Point(737, 21)
        Me.TextBox254.Name = "TextBox254"
        Me.TextBox254.Size = New System.Drawing.Size(24, 23)
        Me.TextBox254.TabIndex = 622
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
        Me.TextBox255.Location = New System.Drawing.Point(712, 21)
        Me.TextBox255.Name = "TextBox255"
        Me.TextBox255.Size = New System.Drawing.Size(24, 23)
        Me.TextBox255.TabIndex = 621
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
        Me.TextBox256.Location = New System.Drawing.Point(687, 21)
        Me.TextBox256.Name = "TextBox256"
        Me.TextBox256.Size = New System.Drawing.Size(24, 23)
        Me.TextBox256.TabIndex = 620
        Me.TextBox256.Text = "6"
        Me.TextBox256.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox257
        '
        Me.TextBox257.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox257.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox257.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox257.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox257.ForeColor = System.Drawing.Color.White
        Me.TextBox257.Location = New System.Drawing.Point(662, 21)
        Me.TextBox257.Name = "TextBox257"
        Me.TextBox257.Size = New System.Drawing.Size(24, 23)
        Me.TextBox257.TabIndex = 619
        Me.TextBox257.Text = "5"
        Me.TextBox257.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox258
        '
        Me.TextBox258.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox258.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox258.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox258.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox258.ForeColor = System.Drawing.Color.White
        Me.TextBox258.Location = New System.Drawing.Point(637, 21)
        Me.TextBox258.Name = "TextBox258"
        Me.TextBox258.Size = New System.Drawing.Size(24, 23)
        Me.TextBox258.TabIndex = 618
        Me.TextBox258.Text = "4"
        Me.TextBox258.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox259
        '
        Me.TextBox259.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox259.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox259.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox259.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox259.ForeColor = System.Drawing.Color.White
        Me.TextBox259.Location = New System.Drawing.Point(612, 21)
        Me.TextBox259.Name = "TextBox259"
        Me.TextBox259.Size = New System.Drawing.Size(24, 23)
        Me.TextBox259.TabIndex = 617
        Me.TextBox259.Text = "3"
        Me.TextBox259.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox260
        '
        Me.TextBox260.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox260.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox260.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox260.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox260.ForeColor = System.Drawing.Color.White
        Me.TextBox260.Location = New System.Drawing.Point(587, 21)
        Me.TextBox260.Name = "TextBox260"
        Me.TextBox260.Size = New System.Drawing.Size(24, 23)
        Me.TextBox260.TabIndex = 616
        Me.TextBox260.Text = "2"
        Me.TextBox260.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox261
        '
        Me.TextBox261.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox261.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox261.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox261.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox261.ForeColor = System.Drawing.Color.White
        Me.TextBox261.Location = New System.Drawing.Point(562, 21)
        Me.TextBox261.Name = "TextBox261"
        Me.TextBox261.Size = New System.Drawing.Size(24, 23)
        Me.TextBox261.TabIndex = 615
        Me.TextBox261.Text = "1"
        Me.TextBox261.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(1029, 282)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(35, 23)
        Me.Label22.TabIndex = 883
        Me.Label22.Text = "bis"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDown2_3
        '
        Me.NumericUpDown2_3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NumericUpDown2_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown2_3.Location = New System.Drawing.Point(970, 279)
        Me.NumericUpDown2_3.Maximum = New Decimal(New Integer() {63, 0, 0, 0})
        Me.NumericUpDown2_3.Name = "NumericUpDown2_3"
        Me.NumericUpDown2_3.Size = New System.Drawing.Size(55, 26)
        Me.NumericUpDown2_3.TabIndex = 882
        Me.NumericUpDown2_3.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'NumericUpDown2_4
        '
        Me.NumericUpDown2_4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NumericUpDown2_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown2_4.Location = New System.Drawing.Point(1070, 279)
        Me.NumericUpDown2_4.Maximum = New Decimal(New Integer() {63, 0, 0, 0})
    End Sub

End Class
