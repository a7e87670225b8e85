Partial Class D_3er_Block_Summe
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        '
        'TB143
        '
        Me.TB143.Size = New System.Drawing.Size(22, 51)
        Me.TB143.TabIndex = 327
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
        Me.TB142.Location = New System.Drawing.Point(241, 283)
        Me.TB142.Multiline = True
        Me.TB142.Name = "TB142"
        Me.TB142.Size = New System.Drawing.Size(22, 51)
        Me.TB142.TabIndex = 326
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
        Me.TB141.Location = New System.Drawing.Point(216, 283)
        Me.TB141.Multiline = True
        Me.TB141.Name = "TB141"
        Me.TB141.Size = New System.Drawing.Size(22, 51)
        Me.TB141.TabIndex = 325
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
        Me.TB140.Location = New System.Drawing.Point(191, 283)
        Me.TB140.Multiline = True
        Me.TB140.Name = "TB140"
        Me.TB140.Size = New System.Drawing.Size(22, 51)
        Me.TB140.TabIndex = 324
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
        Me.TB139.Location = New System.Drawing.Point(166, 283)
        Me.TB139.Multiline = True
        Me.TB139.Name = "TB139"
        Me.TB139.Size = New System.Drawing.Size(22, 51)
        Me.TB139.TabIndex = 323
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
        Me.TB138.Location = New System.Drawing.Point(142, 283)
        Me.TB138.Multiline = True
        Me.TB138.Name = "TB138"
        Me.TB138.Size = New System.Drawing.Size(22, 51)
        Me.TB138.TabIndex = 322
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
        Me.TB137.Location = New System.Drawing.Point(117, 283)
        Me.TB137.Multiline = True
        Me.TB137.Name = "TB137"
        Me.TB137.Size = New System.Drawing.Size(22, 51)
        Me.TB137.TabIndex = 321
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
        Me.TB136.Location = New System.Drawing.Point(91, 283)
        Me.TB136.Multiline = True
        Me.TB136.Name = "TB136"
        Me.TB136.Size = New System.Drawing.Size(22, 51)
        Me.TB136.TabIndex = 320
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
        Me.TextBox280.Location = New System.Drawing.Point(290, 257)
        Me.TextBox280.Name = "TextBox280"
        Me.TextBox280.Size = New System.Drawing.Size(24, 23)
        Me.TextBox280.TabIndex = 319
        Me.TextBox280.Text = "9"
        Me.TextBox280.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox281
        '
        Me.TextBox281.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox281.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox281.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox281.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox281.ForeColor = System.Drawing.Color.White
        Me.TextBox281.Location = New System.Drawing.Point(265, 257)
        Me.TextBox281.Name = "TextBox281"
        Me.TextBox281.Size = New System.Drawing.Size(24, 23)
        Me.TextBox281.TabIndex = 318
        Me.TextBox281.Text = "8"
        Me.TextBox281.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox282
        '
        Me.TextBox282.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox282.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox282.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox282.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox282.ForeColor = System.Drawing.Color.White
        Me.TextBox282.Location = New System.Drawing.Point(240, 257)
        Me.TextBox282.Name = "TextBox282"
        Me.TextBox282.Size = New System.Drawing.Size(24, 23)
        Me.TextBox282.TabIndex = 317
        Me.TextBox282.Text = "7"
        Me.TextBox282.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox283
        '
        Me.TextBox283.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox283.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox283.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox283.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox283.ForeColor = System.Drawing.Color.White
        Me.TextBox283.Location = New System.Drawing.Point(215, 257)
        Me.TextBox283.Name = "TextBox283"
        Me.TextBox283.Size = New System.Drawing.Size(24, 23)
        Me.TextBox283.TabIndex = 316
        Me.TextBox283.Text = "6"
        Me.TextBox283.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox284
        '
        Me.TextBox284.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox284.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox284.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox284.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox284.ForeColor = System.Drawing.Color.White
        Me.TextBox284.Location = New System.Drawing.Point(190, 257)
        Me.TextBox284.Name = "TextBox284"
        Me.TextBox284.Size = New System.Drawing.Size(24, 23)
        Me.TextBox284.TabIndex = 315
        Me.TextBox284.Text = "5"
        Me.TextBox284.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox285
        '
        Me.TextBox285.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox285.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox285.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox285.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox285.ForeColor = System.Drawing.Color.White
        Me.TextBox285.Location = New System.Drawing.Point(165, 257)
        Me.TextBox285.Name = "TextBox285"
        Me.TextBox285.Size = New System.Drawing.Size(24, 23)
        Me.TextBox285.TabIndex = 314
        Me.TextBox285.Text = "4"
        Me.TextBox285.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox286
        '
        Me.TextBox286.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox286.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox286.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox286.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox286.ForeColor = System.Drawing.Color.White
        Me.TextBox286.Location = New System.Drawing.Point(140, 257)
        Me.TextBox286.Name = "TextBox286"
        Me.TextBox286.Size = New System.Drawing.Size(24, 23)
        Me.TextBox286.TabIndex = 313
        Me.TextBox286.Text = "3"
        Me.TextBox286.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox287
        '
        Me.TextBox287.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox287.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox287.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox287.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox287.ForeColor = System.Drawing.Color.White
        Me.TextBox287.Location = New System.Drawing.Point(115, 257)
        Me.TextBox287.Name = "TextBox287"
        Me.TextBox287.Size = New System.Drawing.Size(24, 23)
        Me.TextBox287.TabIndex = 312
        Me.TextBox287.Text = "2"
        Me.TextBox287.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox288
        '
        Me.TextBox288.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox288.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox288.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox288.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox288.ForeColor = System.Drawing.Color.White
        Me.TextBox288.Location = New System.Drawing.Point(90, 257)
        Me.TextBox288.Name = "TextBox288"
        Me.TextBox288.Size = New System.Drawing.Size(24, 23)
        Me.TextBox288.TabIndex = 311
        Me.TextBox288.Text = "1"
        Me.TextBox288.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB135
        '
        Me.TB135.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB135.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB135.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB135.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB135.ForeColor = System.Drawing.Color.Black
        Me.TB135.Location = New System.Drawing.Point(291, 200)
        Me.TB135.Multiline = True
        Me.TB135.Name = "TB135"
        Me.TB135.Size = New System.Drawing.Size(22, 51)
        Me.TB135.TabIndex = 310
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
        Me.TB134.Location = New System.Drawing.Point(265, 200)
        Me.TB134.Multiline = True
        Me.TB134.Name = "TB134"
        Me.TB134.Size = New System.Drawing.Size(22, 51)
        Me.TB134.TabIndex = 309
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
        Me.TB133.Location = New System.Drawing.Point(240, 200)
        Me.TB133.Multiline = True
        Me.TB133.Name = "TB133"
        Me.TB133.Size = New System.Drawing.Size(22, 51)
        Me.TB133.TabIndex = 308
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
        Me.TB132.Location = New System.Drawing.Point(215, 200)
        Me.TB132.Multiline = True
        Me.TB132.Name = "TB132"
        Me.TB132.Size = New System.Drawing.Size(22, 51)
        Me.TB132.TabIndex = 307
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
        Me.TB131.Location = New System.Drawing.Point(190, 200)
        Me.TB131.Multiline = True
        Me.TB131.Name = "TB131"
        Me.TB131.Size = New System.Drawing.Size(22, 51)
        Me.TB131.TabIndex = 306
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
        Me.TB130.Location = New System.Drawing.Point(165, 200)
        Me.TB130.Multiline = True
        Me.TB130.Name = "TB130"
        Me.TB130.Size = New System.Drawing.Size(22, 51)
        Me.TB130.TabIndex = 305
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
        Me.TB129.Location = New System.Drawing.Point(141, 200)
        Me.TB129.Multiline = True
        Me.TB129.Name = "TB129"
        Me.TB129.Size = New System.Drawing.Size(22, 51)
        Me.TB129.TabIndex = 304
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
        Me.TB128.Location = New System.Drawing.Point(116, 200)
        Me.TB128.Multiline = True
        Me.TB128.Name = "TB128"
        Me.TB128.Size = New System.Drawing.Size(22, 51)
        Me.TB128.TabIndex = 303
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
        Me.TB127.Location = New System.Drawing.Point(90, 200)
        Me.TB127.Multiline = True
        Me.TB127.Name = "TB127"
        Me.TB127.Size = New System.Drawing.Size(22, 51)
        Me.TB127.TabIndex = 302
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
        Me.TextBox262.Location = New System.Drawing.Point(289, 174)
        Me.TextBox262.Name = "TextBox262"
        Me.TextBox262.Size = New System.Drawing.Size(24, 23)
        Me.TextBox262.TabIndex = 301
        Me.TextBox262.Text = "9"
        Me.TextBox262.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox263
        '
        Me.TextBox263.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox263.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox263.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox263.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox263.ForeColor = System.Drawing.Color.White
        Me.TextBox263.Location = New System.Drawing.Point(264, 174)
        Me.TextBox263.Name = "TextBox263"
        Me.TextBox263.Size = New System.Drawing.Size(24, 23)
        Me.TextBox263.TabIndex = 300
        Me.TextBox263.Text = "8"
        Me.TextBox263.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox264
        '
        Me.TextBox264.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox264.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox264.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox264.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox264.ForeColor = System.Drawing.Color.White
        Me.TextBox264.Location = New System.Drawing.Point(239, 174)
        Me.TextBox264.Name = "TextBox264"
        Me.TextBox264.Size = New System.Drawing.Size(24, 23)
        Me.TextBox264.TabIndex = 299
        Me.TextBox264.Text = "7"
        Me.TextBox264.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox265
        '
        Me.TextBox265.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox265.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox265.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox265.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox265.ForeColor = System.Drawing.Color.White
        Me.TextBox265.Location = New System.Drawing.Point(214, 174)
        Me.TextBox265.Name = "TextBox265"
        Me.TextBox265.Size = New System.Drawing.Size(24, 23)
        Me.TextBox265.TabIndex = 298
        Me.TextBox265.Text = "6"
        Me.TextBox265.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox266
        '
        Me.TextBox266.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox266.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox266.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox266.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox266.ForeColor = System.Drawing.Color.White
        Me.TextBox266.Location = New System.Drawing.Point(189, 174)
        Me.TextBox266.Name = "TextBox266"
        Me.TextBox266.Size = New System.Drawing.Size(24, 23)
        Me.TextBox266.TabIndex = 297
        Me.TextBox266.Text = "5"
        Me.TextBox266.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox267
        '
        Me.TextBox267.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox267.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox267.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox267.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox267.ForeColor = System.Drawing.Color.White
        Me.TextBox267.Location = New System.Drawing.Point(164, 174)
        Me.TextBox267.Name = "TextBox267"
        Me.TextBox267.Size = New System.Drawing.Size(24, 23)
        Me.TextBox267.TabIndex = 296
        Me.TextBox267.Text = "4"
        Me.TextBox267.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox268
        '
        Me.TextBox268.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox268.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox268.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox268.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox268.ForeColor = System.Drawing.Color.White
        Me.TextBox268.Location = New System.Drawing.Point(139, 174)
        Me.TextBox268.Name = "TextBox268"
        Me.TextBox268.Size = New System.Drawing.Size(24, 23)
        Me.TextBox268.TabIndex = 295
        Me.TextBox268.Text = "3"
        Me.TextBox268.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox269
        '
        Me.TextBox269.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox269.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox269.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox269.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox269.ForeColor = System.Drawing.Color.White
        Me.TextBox269.Location = New System.Drawing.Point(114, 174)
        Me.TextBox269.Name = "TextBox269"
        Me.TextBox269.Size = New System.Drawing.Size(24, 23)
        Me.TextBox269.TabIndex = 294
        Me.TextBox269.Text = "2"
        Me.TextBox269.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox270
        '
        Me.TextBox270.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox270.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox270.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox270.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox270.ForeColor = System.Drawing.Color.White
        Me.TextBox270.Location = New System.Drawing.Point(89, 174)
        Me.TextBox270.Name = "TextBox270"
        Me.TextBox270.Size = New System.Drawing.Size(24, 23)
        Me.TextBox270.TabIndex = 293
        Me.TextBox270.Text = "1"
        Me.TextBox270.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB126
        '
        Me.TB126.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB126.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB126.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB126.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB126.ForeColor = System.Drawing.Color.Black
        Me.TB126.Location = New System.Drawing.Point(290, 117)
        Me.TB126.Multiline = True
        Me.TB126.Name = "TB126"
        Me.TB126.Size = New System.Drawing.Size(22, 51)
        Me.TB126.TabIndex = 292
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
        Me.TB125.Location = New System.Drawing.Point(264, 117)
        Me.TB125.Multiline = True
        Me.TB125.Name = "TB125"
        Me.TB125.Size = New System.Drawing.Size(22, 51)
        Me.TB125.TabIndex = 291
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
        Me.TB124.Location = New System.Drawing.Point(239, 117)
        Me.TB124.Multiline = True
        Me.TB124.Name = "TB124"
        Me.TB124.Size = New System.Drawing.Size(22, 51)
        Me.TB124.TabIndex = 290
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
        Me.TB123.Location = New System.Drawing.Point(214, 117)
        Me.TB123.Multiline = True
        Me.TB123.Name = "TB123"
        Me.TB123.Size = New System.Drawing.Size(22, 51)
        Me.TB123.TabIndex = 289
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
        Me.TB122.Location = New System.Drawing.Point(189, 117)
        Me.TB122.Multiline = True
        Me.TB122.Name = "TB122"
        Me.TB122.Size = New System.Drawing.Size(22, 51)
        Me.TB122.TabIndex = 288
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
        Me.TB121.Location = New System.Drawing.Point(164, 117)
        Me.TB121.Multiline = True
        Me.TB121.Name = "TB121"
        Me.TB121.Size = New System.Drawing.Size(22, 51)
        Me.TB121.TabIndex = 287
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
        Me.TB120.Location = New System.Drawing.Point(140, 117)
        Me.TB120.Multiline = True
        Me.TB120.Name = "TB120"
        Me.TB120.Size = New System.Drawing.Size(22, 51)
        Me.TB120.TabIndex = 286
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
        Me.TB119.Location = New System.Drawing.Point(115, 117)
        Me.TB119.Multiline = True
        Me.TB119.Name = "TB119"
        Me.TB119.Size = New System.Drawing.Size(22, 51)
        Me.TB119.TabIndex = 285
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
        Me.TB118.Location = New System.Drawing.Point(89, 117)
        Me.TB118.Multiline = True
        Me.TB118.Name = "TB118"
        Me.TB118.Size = New System.Drawing.Size(22, 51)
        Me.TB118.TabIndex = 284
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
        Me.TextBox244.Location = New System.Drawing.Point(288, 91)
        Me.TextBox244.Name = "TextBox244"
        Me.TextBox244.Size = New System.Drawing.Size(24, 23)
        Me.TextBox244.TabIndex = 283
        Me.TextBox244.Text = "9"
        Me.TextBox244.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox245
        '
        Me.TextBox245.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox245.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox245.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox245.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox245.ForeColor = System.Drawing.Color.White
        Me.TextBox245.Location = New System.Drawing.Point(263, 91)
        Me.TextBox245.Name = "TextBox245"
        Me.TextBox245.Size = New System.Drawing.Size(24, 23)
        Me.TextBox245.TabIndex = 282
        Me.TextBox245.Text = "8"
        Me.TextBox245.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox246
        '
        Me.TextBox246.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox246.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox246.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox246.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox246.ForeColor = System.Drawing.Color.White
        Me.TextBox246.Location = New System.Drawing.Point(238, 91)
        Me.TextBox246.Name = "TextBox246"
        Me.TextBox246.Size = New System.Drawing.Size(24, 23)
        Me.TextBox246.TabIndex = 281
        Me.TextBox246.Text = "7"
        Me.TextBox246.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox247
        '
        Me.TextBox247.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox247.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox247.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox247.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox247.ForeColor = System.Drawing.Color.White
        Me.TextBox247.Location = New System.Drawing.Point(213, 91)
        Me.TextBox247.Name = "TextBox247"
        Me.TextBox247.Size = New System.Drawing.Size(24, 23)
        Me.TextBox247.TabIndex = 280
        Me.TextBox247.Text = "6"
        Me.TextBox247.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox248
        '
        Me.TextBox248.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox248.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox248.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox248.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox248.ForeColor = System.Drawing.Color.White
        Me.TextBox248.Location = New System.Drawing.Point(188, 91)
        Me.TextBox248.Name = "TextBox248"
        Me.TextBox248.Size = New System.Drawing.Size(24, 23)
        Me.TextBox248.TabIndex = 279
        Me.TextBox248.Text = "5"
        Me.TextBox248.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox249
        '
        Me.TextBox249.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox249.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox249.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox249.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox249.ForeColor = System.Drawing.Color.White
        Me.TextBox249.Location = New System.Drawing.Point(163, 91)
        Me.TextBox249.Name = "TextBox249"
        Me.TextBox249.Size = New System.Drawing.Size(24, 23)
        Me.TextBox249.TabIndex = 278
        Me.TextBox249.Text = "4"
        Me.TextBox249.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox250
        '
        Me.TextBox250.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox250.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox250.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox250.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox250.ForeColor = System.Drawing.Color.White
        Me.TextBox250.Location = New System.Drawing.Point(138, 91)
        Me.TextBox250.Name = "TextBox250"
        Me.TextBox250.Size = New System.Drawing.Size(24, 23)
        Me.TextBox250.TabIndex = 277
        Me.TextBox250.Text = "3"
        Me.TextBox250.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox251
        '
        Me.TextBox251.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox251.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox251.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox251.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox251.ForeColor = System.Drawing.Color.White
        Me.TextBox251.Location = New System.Drawing.Point(113, 91)
        Me.TextBox251.Name = "TextBox251"
        Me.TextBox251.Size = New System.Drawing.Size(24, 23)
        Me.TextBox251.TabIndex = 276
        Me.TextBox251.Text = "2"
        Me.TextBox251.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox252
        '
        Me.TextBox252.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox252.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox252.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox252.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox252.ForeColor = System.Drawing.Color.White
        Me.TextBox252.Location = New System.Drawing.Point(88, 91)
        Me.TextBox252.Name = "TextBox252"
        Me.TextBox252.Size = New System.Drawing.Size(24, 23)
        Me.TextBox252.TabIndex = 275
        Me.TextBox252.Text = "1"
        Me.TextBox252.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB117
        '
        Me.TB117.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB117.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB117.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB117.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB117.ForeColor = System.Drawing.Color.Black
        Me.TB117.Location = New System.Drawing.Point(291, 34)
        Me.TB117.Multiline = True
        Me.TB117.Name = "TB117"
        Me.TB117.Size = New System.Drawing.Size(22, 51)
        Me.TB117.TabIndex = 274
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
        Me.TB116.Location = New System.Drawing.Point(265, 34)
        Me.TB116.Multiline = True
        Me.TB116.Name = "TB116"
        Me.TB116.Size = New System.Drawing.Size(22, 51)
        Me.TB116.TabIndex = 273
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
        Me.TB115.Location = New System.Drawing.Point(240, 34)
        Me.TB115.Multiline = True
        Me.TB115.Name = "TB115"
        Me.TB115.Size = New System.Drawing.Size(22, 51)
        Me.TB115.TabIndex = 272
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
        Me.TB114.Location = New System.Drawing.Point(215, 34)
        Me.TB114.Multiline = True
        Me.TB114.Name = "TB114"
        Me.TB114.Size = New System.Drawing.Size(22, 51)
        Me.TB114.TabIndex = 271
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
        Me.TB113.Location = New System.Drawing.Point(190, 34)
        Me.TB113.Multiline = True
        Me.TB113.Name = "TB113"
        Me.TB113.Size = New System.Drawing.Size(22, 51)
        Me.TB113.TabIndex = 270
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
        Me.TB112.Location = New System.Drawing.Point(165, 34)
        Me.TB112.Multiline = True
        Me.TB112.Name = "TB112"
        Me.TB112.Size = New System.Drawing.Size(22, 51)
        Me.TB112.TabIndex = 269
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
        Me.TB111.Location = New System.Drawing.Point(141, 34)
        Me.TB111.Multiline = True
        Me.TB111.Name = "TB111"
        Me.TB111.Size = New System.Drawing.Size(22, 51)
        Me.TB111.TabIndex = 268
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
        Me.TB110.Location = New System.Drawing.Point(116, 34)
        Me.TB110.Multiline = True
        Me.TB110.Name = "TB110"
        Me.TB110.Size = New System.Drawing.Size(22, 51)
        Me.TB110.TabIndex = 267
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
        Me.TB109.Location = New System.Drawing.Point(90, 34)
        Me.TB109.Multiline = True
        Me.TB109.Name = "TB109"
        Me.TB109.Size = New System.Drawing.Size(22, 51)
        Me.TB109.TabIndex = 266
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
        Me.TextBox226.Location = New System.Drawing.Point(289, 8)
        Me.TextBox226.Name = "TextBox226"
        Me.TextBox226.Size = New System.Drawing.Size(24, 23)
        Me.TextBox226.TabIndex = 265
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
        Me.TextBox227.Location = New System.Drawing.Point(264, 8)
        Me.TextBox227.Name = "TextBox227"
        Me.TextBox227.Size = New System.Drawing.Size(24, 23)
        Me.TextBox227.TabIndex = 264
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
        Me.TextBox228.Location = New System.Drawing.Point(239, 8)
        Me.TextBox228.Name = "TextBox228"
        Me.TextBox228.Size = New System.Drawing.Size(24, 23)
        Me.TextBox228.TabIndex = 263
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
        Me.TextBox229.Location = New System.Drawing.Point(214, 8)
        Me.TextBox229.Name = "TextBox229"
        Me.TextBox229.Size = New System.Drawing.Size(24, 23)
        Me.TextBox229.TabIndex = 262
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
        Me.TextBox230.Location = New System.Drawing.Point(189, 8)
        Me.TextBox230.Name = "TextBox230"
        Me.TextBox230.Size = New System.Drawing.Size(24, 23)
        Me.TextBox230.TabIndex = 261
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
        Me.TextBox231.Location = New System.Drawing.Point(164, 8)
        Me.TextBox231.Name = "TextBox231"
        Me.TextBox231.Size = New System.Drawing.Size(24, 23)
        Me.TextBox231.TabIndex = 260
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
        Me.TextBox232.Location = New System.Drawing.Point(139, 8)
        Me.TextBox232.Name = "TextBox232"
        Me.TextBox232.Size = New System.Drawing.Size(24, 23)
        Me.TextBox232.TabIndex = 259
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
        Me.TextBox233.Location = New System.Drawing.Point(114, 8)
        Me.TextBox233.Name = "TextBox233"
        Me.TextBox233.Size = New System.Drawing.Size(24, 23)
        Me.TextBox233.TabIndex = 258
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
        Me.TextBox234.Location = New System.Drawing.Point(89, 8)
        Me.TextBox234.Name = "TextBox234"
        Me.TextBox234.Size = New System.Drawing.Size(24, 23)
        Me.TextBox234.TabIndex = 257
        Me.TextBox234.Text = "1"
        Me.TextBox234.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(349, 200)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(359, 44)
        Me.Label4.TabIndex = 447
        Me.Label4.Text = "Summe von"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TabPage4
        '
        Me.TabPage4.BackgroundImage = Global.Mivovel.My.Resources.Resources.Titelbild_Vollversion_hintergrund
        Me.TabPage4.Controls.Add(Me.NumericUpDown30)
        Me.TabPage4.Controls.Add(Me.NumericUpDown32)
        Me.TabPage4.Controls.Add(Me.CheckBox12)
        Me.TabPage4.Controls.Add(Me.CheckBox13)
        Me.TabPage4.Controls.Add(Me.Label14)
        Me.TabPage4.Controls.Add(Me.NumericUpDown2_13)
        Me.TabPage4.Controls.Add(Me.NumericUpDown2_12)
        Me.TabPage4.Controls.Add(Me.NumericUpDown2_11)
        Me.TabPage4.Controls.Add(Me.NumericUpDown2_10)
        Me.TabPage4.Controls.Add(Me.NumericUpDown2_9)
        Me.TabPage4.Controls.Add(Me.NumericUpDown2_8)
        Me.TabPage4.Controls.Add(Me.NumericUpDown2_7)
        Me.TabPage4.Controls.Add(Me.NumericUpDown2_6)
        Me.TabPage4.Controls.Add(Me.NumericUpDown2_5)
        Me.TabPage4.Controls.Add(Me.TextBox28)
        Me.TabPage4.Controls.Add(Me.TextBox29)
        Me.TabPage4.Controls.Add(Me.TextBox30)
        Me.TabPage4.Controls.Add(Me.TextBox31)
        Me.TabPage4.Controls.Add(Me.TextBox32)
        Me.TabPage4.Controls.Add(Me.TextBox33)
        Me.TabPage4.Controls.Add(Me.TextBox34)
        Me.TabPage4.Controls.Add(Me.TextBox35)
        Me.TabPage4.Controls.Add(Me.TextBox36)
        Me.TabPage4.Controls.Add(Me.Button2_15)
        Me.TabPage4.Controls.Add(Me.Button2_14)
        Me.TabPage4.Controls.Add(Me.Button2_13)
        Me.TabPage4.Controls.Add(Me.Button2_9)
        Me.TabPage4.Controls.Add(Me.Button2_10)
        Me.TabPage4.Controls.Add(Me.Button2_11)
        Me.TabPage4.Controls.Add(Me.Button2_12)
        Me.TabPage4.Controls.Add(Me.Button2_7)
        Me.TabPage4.Controls.Add(Me.Button2_8)
        Me.TabPage4.Controls.Add(Me.Label22)
        Me.TabPage4.Controls.Add(Me.NumericUpDown2_3)
        Me.TabPage4.Controls.Add(Me.NumericUpDown2_4)
        Me.TabPage4.Controls.Add(Me.TB2_171)
        Me.TabPage4.Controls.Add(Me.TB2_170)
        Me.TabPage4.Controls.Add(Me.TB2_169)
        Me.TabPage4.Controls.Add(Me.TB2_168)
        Me.TabPage4.Controls.Add(Me.TB2_167)
        Me.TabPage4.Controls.Add(Me.TB2_166)
        Me.TabPage4.Controls.Add(Me.TB2_165)
        Me.TabPage4.Controls.Add(Me.TB2_164)
        Me.TabPage4.Controls.Add(Me.TB2_163)
        Me.TabPage4.Controls.Add(Me.TextBox46)
        Me.TabPage4.Controls.Add(Me.TextBox47)
        Me.TabPage4.Controls.Add(Me.TextBox48)
        Me.TabPage4.Controls.Add(Me.TextBox49)
        Me.TabPage4.Controls.Add(Me.TextBox50)
        Me.TabPage4.Controls.Add(Me.TextBox51)
        Me.TabPage4.Controls.Add(Me.TextBox52)
        Me.TabPage4.Controls.Add(Me.TextBox53)
        Me.TabPage4.Controls.Add(Me.TextBox54)
        Me.TabPage4.Controls.Add(Me.TB2_162)
        Me.TabPage4.Controls.Add(Me.TB2_161)
        Me.TabPage4.Controls.Add(Me.TB2_160)
        Me.TabPage4.Controls.Add(Me.TB2_159)
        Me.TabPage4.Controls.Add(Me.TB2_158)
        Me.TabPage4.Controls.Add(Me.TB2_157)
        Me.TabPage4.Controls.Add(Me.TB2_156)
        Me.TabPage4.Controls.Add(Me.TB2_155)
        Me.TabPage4.Controls.Add(Me.TB2_154)
        Me.TabPage4.Controls.Add(Me.TextBox64)
        Me.TabPage4.Controls.Add(Me.TextBox65)
        Me.TabPage4.Controls.Add(Me.TextBox66)
        Me.TabPage4.Controls.Add(Me.TextBox67)
        Me.TabPage4.Controls.Add(Me.TextBox68)
        Me.TabPage4.Controls.Add(Me.TextBox69)
        Me.TabPage4.Controls.Add(Me.TextBox70)
        Me.TabPage4.Controls.Add(Me.TextBox71)
        Me.TabPage4.Controls.Add(Me.TextBox72)
        Me.TabPage4.Controls.Add(Me.TB2_153)
        Me.TabPage4.Controls.Add(Me.TB2_152)
        Me.TabPage4.Controls.Add(Me.TB2_151)
        Me.TabPage4.Controls.Add(Me.TB2_150)
        Me.TabPage4.Controls.Add(Me.TB2_149)
        Me.TabPage4.Controls.Add(Me.TB2_148)
        Me.TabPage4.Controls.Add(Me.TB2_147)
        Me.TabPage4.Controls.Add(Me.TB2_146)
        Me.TabPage4.Controls.Add(Me.TB2_145)
        Me.TabPage4.Controls.Add(Me.TextBox109)
        Me.TabPage4.Controls.Add(Me.TextBox110)
        Me.TabPage4.Controls.Add(Me.TextBox111)
    End Sub

End Class
