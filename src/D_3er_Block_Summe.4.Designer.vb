Partial Class D_3er_Block_Summe
    Inherits System.Windows.Forms.Form

    'HINWEIS: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        '
        'TextBox103
        '
        Me.TextBox103.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox104
        '
        Me.TextBox104.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox104.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox104.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox104.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox104.ForeColor = System.Drawing.Color.White
        Me.TextBox104.Location = New System.Drawing.Point(145, 160)
        Me.TextBox104.Name = "TextBox104"
        Me.TextBox104.Size = New System.Drawing.Size(24, 23)
        Me.TextBox104.TabIndex = 279
        Me.TextBox104.Text = "5"
        Me.TextBox104.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox105
        '
        Me.TextBox105.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox105.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox105.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox105.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox105.ForeColor = System.Drawing.Color.White
        Me.TextBox105.Location = New System.Drawing.Point(120, 160)
        Me.TextBox105.Name = "TextBox105"
        Me.TextBox105.Size = New System.Drawing.Size(24, 23)
        Me.TextBox105.TabIndex = 278
        Me.TextBox105.Text = "4"
        Me.TextBox105.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox106
        '
        Me.TextBox106.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox106.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox106.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox106.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox106.ForeColor = System.Drawing.Color.White
        Me.TextBox106.Location = New System.Drawing.Point(95, 160)
        Me.TextBox106.Name = "TextBox106"
        Me.TextBox106.Size = New System.Drawing.Size(24, 23)
        Me.TextBox106.TabIndex = 277
        Me.TextBox106.Text = "3"
        Me.TextBox106.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox107
        '
        Me.TextBox107.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox107.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox107.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox107.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox107.ForeColor = System.Drawing.Color.White
        Me.TextBox107.Location = New System.Drawing.Point(70, 160)
        Me.TextBox107.Name = "TextBox107"
        Me.TextBox107.Size = New System.Drawing.Size(24, 23)
        Me.TextBox107.TabIndex = 276
        Me.TextBox107.Text = "2"
        Me.TextBox107.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox108
        '
        Me.TextBox108.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox108.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox108.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox108.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox108.ForeColor = System.Drawing.Color.White
        Me.TextBox108.Location = New System.Drawing.Point(45, 160)
        Me.TextBox108.Name = "TextBox108"
        Me.TextBox108.Size = New System.Drawing.Size(24, 23)
        Me.TextBox108.TabIndex = 275
        Me.TextBox108.Text = "1"
        Me.TextBox108.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB27
        '
        Me.TB27.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB27.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB27.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB27.ForeColor = System.Drawing.Color.Black
        Me.TB27.Location = New System.Drawing.Point(697, 64)
        Me.TB27.Multiline = True
        Me.TB27.Name = "TB27"
        Me.TB27.Size = New System.Drawing.Size(22, 75)
        Me.TB27.TabIndex = 274
        Me.TB27.Tag = "127"
        Me.TB27.Text = "222"
        Me.TB27.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB26
        '
        Me.TB26.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB26.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB26.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB26.ForeColor = System.Drawing.Color.Black
        Me.TB26.Location = New System.Drawing.Point(672, 64)
        Me.TB26.Multiline = True
        Me.TB26.Name = "TB26"
        Me.TB26.Size = New System.Drawing.Size(22, 75)
        Me.TB26.TabIndex = 273
        Me.TB26.Tag = "126"
        Me.TB26.Text = "220"
        Me.TB26.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB25
        '
        Me.TB25.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB25.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB25.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB25.ForeColor = System.Drawing.Color.Black
        Me.TB25.Location = New System.Drawing.Point(646, 64)
        Me.TB25.Multiline = True
        Me.TB25.Name = "TB25"
        Me.TB25.Size = New System.Drawing.Size(22, 75)
        Me.TB25.TabIndex = 272
        Me.TB25.Tag = "125"
        Me.TB25.Text = "221"
        Me.TB25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB24
        '
        Me.TB24.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB24.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB24.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB24.ForeColor = System.Drawing.Color.Black
        Me.TB24.Location = New System.Drawing.Point(621, 64)
        Me.TB24.Multiline = True
        Me.TB24.Name = "TB24"
        Me.TB24.Size = New System.Drawing.Size(22, 75)
        Me.TB24.TabIndex = 271
        Me.TB24.Tag = "124"
        Me.TB24.Text = "202"
        Me.TB24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB23
        '
        Me.TB23.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB23.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB23.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB23.ForeColor = System.Drawing.Color.Black
        Me.TB23.Location = New System.Drawing.Point(596, 64)
        Me.TB23.Multiline = True
        Me.TB23.Name = "TB23"
        Me.TB23.Size = New System.Drawing.Size(22, 75)
        Me.TB23.TabIndex = 270
        Me.TB23.Tag = "123"
        Me.TB23.Text = "200"
        Me.TB23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB22
        '
        Me.TB22.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB22.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB22.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB22.ForeColor = System.Drawing.Color.Black
        Me.TB22.Location = New System.Drawing.Point(571, 64)
        Me.TB22.Multiline = True
        Me.TB22.Name = "TB22"
        Me.TB22.Size = New System.Drawing.Size(22, 75)
        Me.TB22.TabIndex = 269
        Me.TB22.Tag = "122"
        Me.TB22.Text = "201"
        Me.TB22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB21
        '
        Me.TB21.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB21.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB21.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB21.ForeColor = System.Drawing.Color.Black
        Me.TB21.Location = New System.Drawing.Point(546, 64)
        Me.TB21.Multiline = True
        Me.TB21.Name = "TB21"
        Me.TB21.Size = New System.Drawing.Size(22, 75)
        Me.TB21.TabIndex = 268
        Me.TB21.Tag = "121"
        Me.TB21.Text = "212"
        Me.TB21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB20
        '
        Me.TB20.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB20.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB20.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB20.ForeColor = System.Drawing.Color.Black
        Me.TB20.Location = New System.Drawing.Point(521, 64)
        Me.TB20.Multiline = True
        Me.TB20.Name = "TB20"
        Me.TB20.Size = New System.Drawing.Size(22, 75)
        Me.TB20.TabIndex = 267
        Me.TB20.Tag = "120"
        Me.TB20.Text = "210"
        Me.TB20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB19
        '
        Me.TB19.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB19.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB19.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB19.ForeColor = System.Drawing.Color.Black
        Me.TB19.Location = New System.Drawing.Point(496, 64)
        Me.TB19.Multiline = True
        Me.TB19.Name = "TB19"
        Me.TB19.Size = New System.Drawing.Size(22, 75)
        Me.TB19.TabIndex = 266
        Me.TB19.Tag = "119"
        Me.TB19.Text = "211"
        Me.TB19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB18
        '
        Me.TB18.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB18.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB18.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB18.ForeColor = System.Drawing.Color.Black
        Me.TB18.Location = New System.Drawing.Point(470, 64)
        Me.TB18.Multiline = True
        Me.TB18.Name = "TB18"
        Me.TB18.Size = New System.Drawing.Size(22, 75)
        Me.TB18.TabIndex = 265
        Me.TB18.Tag = "118"
        Me.TB18.Text = "022"
        Me.TB18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB17
        '
        Me.TB17.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB17.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB17.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB17.ForeColor = System.Drawing.Color.Black
        Me.TB17.Location = New System.Drawing.Point(445, 64)
        Me.TB17.Multiline = True
        Me.TB17.Name = "TB17"
        Me.TB17.Size = New System.Drawing.Size(22, 75)
        Me.TB17.TabIndex = 264
        Me.TB17.Tag = "117"
        Me.TB17.Text = "020"
        Me.TB17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB16
        '
        Me.TB16.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB16.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB16.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB16.ForeColor = System.Drawing.Color.Black
        Me.TB16.Location = New System.Drawing.Point(420, 64)
        Me.TB16.Multiline = True
        Me.TB16.Name = "TB16"
        Me.TB16.Size = New System.Drawing.Size(22, 75)
        Me.TB16.TabIndex = 263
        Me.TB16.Tag = "116"
        Me.TB16.Text = "021"
        Me.TB16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB15
        '
        Me.TB15.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB15.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB15.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB15.ForeColor = System.Drawing.Color.Black
        Me.TB15.Location = New System.Drawing.Point(395, 64)
        Me.TB15.Multiline = True
        Me.TB15.Name = "TB15"
        Me.TB15.Size = New System.Drawing.Size(22, 75)
        Me.TB15.TabIndex = 262
        Me.TB15.Tag = "115"
        Me.TB15.Text = "002"
        Me.TB15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB14
        '
        Me.TB14.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB14.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB14.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB14.ForeColor = System.Drawing.Color.Black
        Me.TB14.Location = New System.Drawing.Point(370, 64)
        Me.TB14.Multiline = True
        Me.TB14.Name = "TB14"
        Me.TB14.Size = New System.Drawing.Size(22, 75)
        Me.TB14.TabIndex = 261
        Me.TB14.Tag = "114"
        Me.TB14.Text = "000"
        Me.TB14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB13
        '
        Me.TB13.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB13.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB13.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB13.ForeColor = System.Drawing.Color.Black
        Me.TB13.Location = New System.Drawing.Point(346, 64)
        Me.TB13.Multiline = True
        Me.TB13.Name = "TB13"
        Me.TB13.Size = New System.Drawing.Size(22, 75)
        Me.TB13.TabIndex = 260
        Me.TB13.Tag = "113"
        Me.TB13.Text = "001"
        Me.TB13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB12
        '
        Me.TB12.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB12.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB12.ForeColor = System.Drawing.Color.Black
        Me.TB12.Location = New System.Drawing.Point(321, 64)
        Me.TB12.Multiline = True
        Me.TB12.Name = "TB12"
        Me.TB12.Size = New System.Drawing.Size(22, 75)
        Me.TB12.TabIndex = 259
        Me.TB12.Tag = "112"
        Me.TB12.Text = "012"
        Me.TB12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB11
        '
        Me.TB11.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB11.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB11.ForeColor = System.Drawing.Color.Black
        Me.TB11.Location = New System.Drawing.Point(296, 64)
        Me.TB11.Multiline = True
        Me.TB11.Name = "TB11"
        Me.TB11.Size = New System.Drawing.Size(22, 74)
        Me.TB11.TabIndex = 258
        Me.TB11.Tag = "111"
        Me.TB11.Text = "010"
        Me.TB11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB10
        '
        Me.TB10.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB10.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB10.ForeColor = System.Drawing.Color.Black
        Me.TB10.Location = New System.Drawing.Point(271, 64)
        Me.TB10.Multiline = True
        Me.TB10.Name = "TB10"
        Me.TB10.Size = New System.Drawing.Size(22, 75)
        Me.TB10.TabIndex = 257
        Me.TB10.Tag = "110"
        Me.TB10.Text = "011"
        Me.TB10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB9
        '
        Me.TB9.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB9.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB9.ForeColor = System.Drawing.Color.Black
        Me.TB9.Location = New System.Drawing.Point(246, 64)
        Me.TB9.Multiline = True
        Me.TB9.Name = "TB9"
        Me.TB9.Size = New System.Drawing.Size(22, 75)
        Me.TB9.TabIndex = 256
        Me.TB9.Tag = "109"
        Me.TB9.Text = "122"
        Me.TB9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB8
        '
        Me.TB8.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB8.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB8.ForeColor = System.Drawing.Color.Black
        Me.TB8.Location = New System.Drawing.Point(220, 64)
        Me.TB8.Multiline = True
        Me.TB8.Name = "TB8"
        Me.TB8.Size = New System.Drawing.Size(22, 75)
        Me.TB8.TabIndex = 255
        Me.TB8.Tag = "108"
        Me.TB8.Text = "120"
        Me.TB8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB7
        '
        Me.TB7.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB7.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB7.ForeColor = System.Drawing.Color.Black
        Me.TB7.Location = New System.Drawing.Point(195, 64)
        Me.TB7.Multiline = True
        Me.TB7.Name = "TB7"
        Me.TB7.Size = New System.Drawing.Size(22, 75)
        Me.TB7.TabIndex = 254
        Me.TB7.Tag = "107"
        Me.TB7.Text = "121"
        Me.TB7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB6
        '
        Me.TB6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB6.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB6.ForeColor = System.Drawing.Color.Black
        Me.TB6.Location = New System.Drawing.Point(170, 64)
        Me.TB6.Multiline = True
        Me.TB6.Name = "TB6"
        Me.TB6.Size = New System.Drawing.Size(22, 75)
        Me.TB6.TabIndex = 253
        Me.TB6.Tag = "106"
        Me.TB6.Text = "102"
        Me.TB6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB5
        '
        Me.TB5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB5.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB5.ForeColor = System.Drawing.Color.Black
        Me.TB5.Location = New System.Drawing.Point(145, 64)
        Me.TB5.Multiline = True
        Me.TB5.Name = "TB5"
        Me.TB5.Size = New System.Drawing.Size(22, 75)
        Me.TB5.TabIndex = 252
        Me.TB5.Tag = "105"
        Me.TB5.Text = "100"
        Me.TB5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB4
        '
        Me.TB4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB4.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB4.ForeColor = System.Drawing.Color.Black
        Me.TB4.Location = New System.Drawing.Point(120, 64)
        Me.TB4.Multiline = True
        Me.TB4.Name = "TB4"
        Me.TB4.Size = New System.Drawing.Size(22, 75)
        Me.TB4.TabIndex = 251
        Me.TB4.Tag = "104"
        Me.TB4.Text = "101"
        Me.TB4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB3
        '
        Me.TB3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB3.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB3.ForeColor = System.Drawing.Color.Black
        Me.TB3.Location = New System.Drawing.Point(96, 64)
        Me.TB3.Multiline = True
        Me.TB3.Name = "TB3"
        Me.TB3.Size = New System.Drawing.Size(22, 75)
        Me.TB3.TabIndex = 250
        Me.TB3.Tag = "103"
        Me.TB3.Text = "112"
        Me.TB3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(211, 517)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(40, 23)
        Me.Label2.TabIndex = 248
        Me.Label2.Text = "bis"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDown2
        '
        Me.NumericUpDown2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NumericUpDown2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown2.Location = New System.Drawing.Point(257, 515)
        Me.NumericUpDown2.Maximum = New Decimal(New Integer() {108, 0, 0, 0})
        Me.NumericUpDown2.Name = "NumericUpDown2"
        Me.NumericUpDown2.Size = New System.Drawing.Size(72, 26)
        Me.NumericUpDown2.TabIndex = 246
        Me.NumericUpDown2.Value = New Decimal(New Integer() {50, 0, 0, 0})
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NumericUpDown1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown1.Location = New System.Drawing.Point(133, 515)
        Me.NumericUpDown1.Maximum = New Decimal(New Integer() {108, 0, 0, 0})
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.Size = New System.Drawing.Size(72, 26)
        Me.NumericUpDown1.TabIndex = 245
        Me.NumericUpDown1.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'TB2
        '
        Me.TB2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB2.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB2.ForeColor = System.Drawing.Color.Black
        Me.TB2.Location = New System.Drawing.Point(71, 64)
        Me.TB2.Multiline = True
        Me.TB2.Name = "TB2"
        Me.TB2.Size = New System.Drawing.Size(22, 75)
        Me.TB2.TabIndex = 244
        Me.TB2.Tag = "102"
        Me.TB2.Text = "110"
        Me.TB2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB1
        '
        Me.TB1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB1.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB1.ForeColor = System.Drawing.Color.Black
        Me.TB1.Location = New System.Drawing.Point(45, 64)
        Me.TB1.Multiline = True
        Me.TB1.Name = "TB1"
        Me.TB1.ReadOnly = True
        Me.TB1.Size = New System.Drawing.Size(22, 74)
        Me.TB1.TabIndex = 243
        Me.TB1.Tag = "101"
        Me.TB1.Text = "111"
        Me.TB1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox23
        '
        Me.TextBox23.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox23.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox23.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox23.ForeColor = System.Drawing.Color.White
        Me.TextBox23.Location = New System.Drawing.Point(694, 38)
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New System.Drawing.Size(24, 23)
        Me.TextBox23.TabIndex = 242
        Me.TextBox23.Text = "27"
        Me.TextBox23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox24
        '
        Me.TextBox24.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox24.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox24.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox24.ForeColor = System.Drawing.Color.White
        Me.TextBox24.Location = New System.Drawing.Point(669, 38)
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New System.Drawing.Size(24, 23)
        Me.TextBox24.TabIndex = 241
        Me.TextBox24.Text = "26"
        Me.TextBox24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox25
        '
        Me.TextBox25.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox25.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox25.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox25.ForeColor = System.Drawing.Color.White
        Me.TextBox25.Location = New System.Drawing.Point(644, 38)
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New System.Drawing.Size(24, 23)
        Me.TextBox25.TabIndex = 240
        Me.TextBox25.Text = "25"
        Me.TextBox25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox26
        '
        Me.TextBox26.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox26.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox26.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox26.ForeColor = System.Drawing.Color.White
        Me.TextBox26.Location = New System.Drawing.Point(619, 38)
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New System.Drawing.Size(24, 23)
        Me.TextBox26.TabIndex = 239
        Me.TextBox26.Text = "24"
        Me.TextBox26.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox27
        '
        Me.TextBox27.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox27.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox27.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox27.ForeColor = System.Drawing.Color.White
        Me.TextBox27.Location = New System.Drawing.Point(594, 38)
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New System.Drawing.Size(24, 23)
        Me.TextBox27.TabIndex = 238
        Me.TextBox27.Text = "23"
        Me.TextBox27.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox12
        '
        Me.TextBox12.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox12.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox12.ForeColor = System.Drawing.Color.White
        Me.TextBox12.Location = New System.Drawing.Point(569, 38)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(24, 23)
        Me.TextBox12.TabIndex = 237
        Me.TextBox12.Text = "22"
        Me.TextBox12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox13
        '
        Me.TextBox13.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox13.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox13.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox13.ForeColor = System.Drawing.Color.White
        Me.TextBox13.Location = New System.Drawing.Point(544, 38)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(24, 23)
        Me.TextBox13.TabIndex = 236
        Me.TextBox13.Text = "21"
        Me.TextBox13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox14
        '
        Me.TextBox14.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox14.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox14.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox14.ForeColor = System.Drawing.Color.White
        Me.TextBox14.Location = New System.Drawing.Point(519, 38)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(24, 23)
        Me.TextBox14.TabIndex = 235
        Me.TextBox14.Text = "20"
        Me.TextBox14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox15
        '
        Me.TextBox15.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox15.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox15.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox15.ForeColor = System.Drawing.Color.White
        Me.TextBox15.Location = New System.Drawing.Point(494, 38)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New System.Drawing.Size(24, 23)
        Me.TextBox15.TabIndex = 234
        Me.TextBox15.Text = "19"
        Me.TextBox15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox16
        '
        Me.TextBox16.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox16.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox16.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox16.ForeColor = System.Drawing.Color.White
        Me.TextBox16.Location = New System.Drawing.Point(469, 38)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New System.Drawing.Size(24, 23)
        Me.TextBox16.TabIndex = 233
        Me.TextBox16.Text = "18"
        Me.TextBox16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox17
        '
        Me.TextBox17.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox17.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox17.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox17.ForeColor = System.Drawing.Color.White
        Me.TextBox17.Location = New System.Drawing.Point(444, 38)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(24, 23)
        Me.TextBox17.TabIndex = 232
        Me.TextBox17.Text = "17"
        Me.TextBox17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox18
        '
        Me.TextBox18.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox18.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox18.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox18.ForeColor = System.Drawing.Color.White
        Me.TextBox18.Location = New System.Drawing.Point(419, 38)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New System.Drawing.Size(24, 23)
        Me.TextBox18.TabIndex = 231
        Me.TextBox18.Text = "16"
        Me.TextBox18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox19
        '
        Me.TextBox19.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox19.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox19.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox19.ForeColor = System.Drawing.Color.White
        Me.TextBox19.Location = New System.Drawing.Point(394, 38)
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New System.Drawing.Size(24, 23)
        Me.TextBox19.TabIndex = 230
        Me.TextBox19.Text = "15"
        Me.TextBox19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox20
        '
        Me.TextBox20.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox20.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox20.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox20.ForeColor = System.Drawing.Color.White
        Me.TextBox20.Location = New System.Drawing.Point(369, 38)
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New System.Drawing.Size(24, 23)
        Me.TextBox20.TabIndex = 229
        Me.TextBox20.Text = "14"
        Me.TextBox20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox21
        '
        Me.TextBox21.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox21.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox21.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox21.ForeColor = System.Drawing.Color.White
        Me.TextBox21.Location = New System.Drawing.Point(344, 38)
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New System.Drawing.Size(24, 23)
        Me.TextBox21.TabIndex = 228
        Me.TextBox21.Text = "13"
        Me.TextBox21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox22
        '
        Me.TextBox22.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox22.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox22.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox22.ForeColor = System.Drawing.Color.White
        Me.TextBox22.Location = New System.Drawing.Point(319, 38)
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New System.Drawing.Size(24, 23)
        Me.TextBox22.TabIndex = 227
        Me.TextBox22.Text = "12"
        Me.TextBox22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox11
        '
        Me.TextBox11.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox11.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox11.ForeColor = System.Drawing.Color.White
        Me.TextBox11.Location = New System.Drawing.Point(294, 38)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(24, 23)
        Me.TextBox11.TabIndex = 226
        Me.TextBox11.Text = "11"
        Me.TextBox11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox10
        '
        Me.TextBox10.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox10.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox10.ForeColor = System.Drawing.Color.White
        Me.TextBox10.Location = New System.Drawing.Point(269, 38)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(24, 23)
        Me.TextBox10.TabIndex = 225
        Me.TextBox10.Text = "10"
        Me.TextBox10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox9
        '
        Me.TextBox9.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox9.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox9.ForeColor = System.Drawing.Color.White
        Me.TextBox9.Location = New System.Drawing.Point(244, 38)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(24, 23)
        Me.TextBox9.TabIndex = 224
        Me.TextBox9.Text = "9"
        Me.TextBox9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox8
        '
        Me.TextBox8.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox8.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox8.ForeColor = System.Drawing.Color.White
        Me.TextBox8.Location = New System.Drawing.Point(219, 38)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(24, 23)
        Me.TextBox8.TabIndex = 223
        Me.TextBox8.Text = "8"
        Me.TextBox8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox7
        '
        Me.TextBox7.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox7.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox7.ForeColor = System.Drawing.Color.White
        Me.TextBox7.Location = New System.Drawing.Point(194, 38)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(24, 23)
        Me.TextBox7.TabIndex = 222
        Me.TextBox7.Text = "7"
        Me.TextBox7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox6
        '
        Me.TextBox6.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox6.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox6.ForeColor = System.Drawing.Color.White
        Me.TextBox6.Location = New System.Drawing.Point(169, 38)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(24, 23)
        Me.TextBox6.TabIndex = 221
        Me.TextBox6.Text = "6"
        Me.TextBox6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox5
        '
        Me.TextBox5.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox5.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox5.ForeColor = System.Drawing.Color.White
        Me.TextBox5.Location = New System.Drawing.Point(144, 38)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(24, 23)
        Me.TextBox5.TabIndex = 220
        Me.TextBox5.Text = "5"
        Me.TextBox5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox4
        '
        Me.TextBox4.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox4.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox4.ForeColor = System.Drawing.Color.White
        Me.TextBox4.Location = New System.Drawing.Point(119, 38)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(24, 23)
        Me.TextBox4.TabIndex = 219
        Me.TextBox4.Text = "4"
        Me.TextBox4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox3
        '
        Me.TextBox3.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox3.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox3.ForeColor = System.Drawing.Color.White
        Me.TextBox3.Location = New System.Drawing.Point(94, 38)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(24, 23)
        Me.TextBox3.TabIndex = 218
        Me.TextBox3.Text = "3"
        Me.TextBox3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox2.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2.ForeColor = System.Drawing.Color.White
        Me.TextBox2.Location = New System.Drawing.Point(69, 38)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(24, 23)
        Me.TextBox2.TabIndex = 217
        Me.TextBox2.Text = "2"
        Me.TextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox1.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.ForeColor = System.Drawing.Color.White
        Me.TextBox1.Location = New System.Drawing.Point(44, 38)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(24, 23)
        Me.TextBox1.TabIndex = 216
        Me.TextBox1.Text = "1"
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(44, 505)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(301, 44)
        Me.Label6.TabIndex = 448
        Me.Label6.Text = "Summe von"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TabPage3
        '
        Me.TabPage3.BackgroundImage = Global.Mivovel.My.Resources.Resources.Titelbild_Vollversion_hintergrund
        Me.TabPage3.Controls.Add(Me.NumericUpDown22)
        Me.TabPage3.Controls.Add(Me.NumericUpDown28)
        Me.TabPage3.Controls.Add(Me.CheckBox10)
        Me.TabPage3.Controls.Add(Me.CheckBox11)
        Me.TabPage3.Controls.Add(Me.Label7)
        Me.TabPage3.Controls.Add(Me.NumericUpDown13)
        Me.TabPage3.Controls.Add(Me.NumericUpDown12)
        Me.TabPage3.Controls.Add(Me.NumericUpDown11)
        Me.TabPage3.Controls.Add(Me.NumericUpDown10)
        Me.TabPage3.Controls.Add(Me.NumericUpDown9)
        Me.TabPage3.Controls.Add(Me.NumericUpDown8)
        Me.TabPage3.Controls.Add(Me.NumericUpDown7)
        Me.TabPage3.Controls.Add(Me.NumericUpDown6)
        Me.TabPage3.Controls.Add(Me.NumericUpDown5)
        Me.TabPage3.Controls.Add(Me.TextBox343)
        Me.TabPage3.Controls.Add(Me.TextBox344)
        Me.TabPage3.Controls.Add(Me.TextBox345)
        Me.TabPage3.Controls.Add(Me.TextBox346)
        Me.TabPage3.Controls.Add(Me.TextBox347)
        Me.TabPage3.Controls.Add(Me.TextBox348)
        Me.TabPage3.Controls.Add(Me.TextBox349)
        Me.TabPage3.Controls.Add(Me.TextBox350)
        Me.TabPage3.Controls.Add(Me.TextBox351)
        Me.TabPage3.Controls.Add(Me.Button15)
        Me.TabPage3.Controls.Add(Me.Button14)
        Me.TabPage3.Controls.Add(Me.Button13)
        Me.TabPage3.Controls.Add(Me.Button9)
        Me.TabPage3.Controls.Add(Me.Button10)
        Me.TabPage3.Controls.Add(Me.Button11)
        Me.TabPage3.Controls.Add(Me.Button12)
        Me.TabPage3.Controls.Add(Me.Button7)
        Me.TabPage3.Controls.Add(Me.Button8)
        Me.TabPage3.Controls.Add(Me.Label5)
        Me.TabPage3.Controls.Add(Me.NumericUpDown3)
        Me.TabPage3.Controls.Add(Me.NumericUpDown4)
        Me.TabPage3.Controls.Add(Me.TB171)
        Me.TabPage3.Controls.Add(Me.TB170)
        Me.TabPage3.Controls.Add(Me.TB169)
        Me.TabPage3.Controls.Add(Me.TB168)
        Me.TabPage3.Controls.Add(Me.TB167)
        Me.TabPage3.Controls.Add(Me.TB166)
        Me.TabPage3.Controls.Add(Me.TB165)
        Me.TabPage3.Controls.Add(Me.TB164)
        Me.TabPage3.Controls.Add(Me.TB163)
        Me.TabPage3.Controls.Add(Me.TextBox334)
        Me.TabPage3.Controls.Add(Me.TextBox335)
        Me.TabPage3.Controls.Add(Me.TextBox336)
        Me.TabPage3.Controls.Add(Me.TextBox337)
        Me.TabPage3.Controls.Add(Me.TextBox338)
        Me.TabPage3.Controls.Add(Me.TextBox339)
        Me.TabPage3.Controls.Add(Me.TextBox340)
        Me.TabPage3.Controls.Add(Me.TextBox341)
        Me.TabPage3.Controls.Add(Me.TextBox342)
        Me.TabPage3.Controls.Add(Me.TB162)
        Me.TabPage3.Controls.Add(Me.TB161)
        Me.TabPage3.Controls.Add(Me.TB160)
        Me.TabPage3.Controls.Add(Me.TB159)
        Me.TabPage3.Controls.Add(Me.TB158)
        Me.TabPage3.Controls.Add(Me.TB157)
        Me.TabPage3.Controls.Add(Me.TB156)
        Me.TabPage3.Controls.Add(Me.TB155)
        Me.TabPage3.Controls.Add(Me.TB154)
        Me.TabPage3.Controls.Add(Me.TextBox316)
        Me.TabPage3.Controls.Add(Me.TextBox317)
        Me.TabPage3.Controls.Add(Me.TextBox318)
        Me.TabPage3.Controls.Add(Me.TextBox319)
        Me.TabPage3.Controls.Add(Me.TextBox320)
        Me.TabPage3.Controls.Add(Me.TextBox321)
        Me.TabPage3.Controls.Add(Me.TextBox322)
        Me.TabPage3.Controls.Add(Me.TextBox323)
        Me.TabPage3.Controls.Add(Me.TextBox324)
        Me.TabPage3.Controls.Add(Me.TB153)
        Me.TabPage3.Controls.Add(Me.TB152)
        Me.TabPage3.Controls.Add(Me.TB151)
        Me.TabPage3.Controls.Add(Me.TB150)
        Me.TabPage3.Controls.Add(Me.TB149)
        Me.TabPage3.Controls.Add(Me.TB148)
        Me.TabPage3.Controls.Add(Me.TB147)
        Me.TabPage3.Controls.Add(Me.TB146)
        Me.TabPage3.Controls.Add(Me.TB145)
        Me.TabPage3.Controls.Add(Me.TextBox298)
        Me.TabPage3.Controls.Add(Me.TextBox299)
        Me.TabPage3.Controls.Add(Me.TextBox300)
        Me.TabPage3.Controls.Add(Me.TextBox301)
        Me.TabPage3.Controls.Add(Me.TextBox302)
        Me.TabPage3.Controls.Add(Me.TextBox303)
        Me.TabPage3.Controls.Add(Me.TextBox304)
        Me.TabPage3.Controls.Add(Me.TextBox305)
        Me.TabPage3.Controls.Add(Me.TextBox306)
        Me.TabPage3.Controls.Add(Me.TB144)
        Me.TabPage3.Controls.Add(Me.TB143)
        Me.TabPage3.Controls.Add(Me.TB142)
        Me.TabPage3.Controls.Add(Me.TB141)
        Me.TabPage3.Controls.Add(Me.TB140)
        Me.TabPage3.Controls.Add(Me.TB139)
        Me.TabPage3.Controls.Add(Me.TB138)
        Me.TabPage3.Controls.Add(Me.TB137)
        Me.TabPage3.Controls.Add(Me.TB136)
        Me.TabPage3.Controls.Add(Me.TextBox280)
        Me.TabPage3.Controls.Add(Me.TextBox281)
        Me.TabPage3.Controls.Add(Me.TextBox282)
        Me.TabPage3.Controls.Add(Me.TextBox283)
        Me.TabPage3.Controls.Add(Me.TextBox284)
        Me.TabPage3.Controls.Add(Me.TextBox285)
        Me.TabPage3.Controls.Add(Me.TextBox286)
        Me.TabPage3.Controls.Add(Me.TextBox287)
        Me.TabPage3.Controls.Add(Me.TextBox288)
        Me.TabPage3.Controls.Add(Me.TB135)
        Me.TabPage3.Controls.Add(Me.TB134)
        Me.TabPage3.Controls.Add(Me.TB133)
        Me.TabPage3.Controls.Add(Me.TB132)
        Me.TabPage3.Controls.Add(Me.TB131)
        Me.TabPage3.Controls.Add(Me.TB130)
        Me.TabPage3.Controls.Add(Me.TB129)
        Me.TabPage3.Controls.Add(Me.TB128)
        Me.TabPage3.Controls.Add(Me.TB127)
        Me.TabPage3.Controls.Add(Me.TextBox262)
        Me.TabPage3.Controls.Add(Me.TextBox263)
        Me.TabPage3.Controls.Add(Me.TextBox264)
        Me.TabPage3.Controls.Add(Me.TextBox265)
        Me.TabPage3.Controls.Add(Me.TextBox266)
        Me.TabPage3.Controls.Add(Me.TextBox267)
        Me.TabPage3.Controls.Add(Me.TextBox268)
        Me.TabPage3.Controls.Add(Me.TextBox269)
        Me.TabPage3.Controls.Add(Me.TextBox270)
        Me.TabPage3.Controls.Add(Me.TB126)
        Me.TabPage3.Controls.Add(Me.TB125)
        Me.TabPage3.Controls.Add(Me.TB124)
        Me.TabPage3.Controls.Add(Me.TB123)
        Me.TabPage3.Controls.Add(Me.TB122)
        Me.TabPage3.Controls.Add(Me.TB121)
        Me.TabPage3.Controls.Add(Me.TB120)
        Me.TabPage3.Controls.Add(Me.TB119)
        Me.TabPage3.Controls.Add(Me.TB118)
        Me.TabPage3.Controls.Add(Me.TextBox244)
        Me.TabPage3.Controls.Add(Me.TextBox245)
        Me.TabPage3.Controls.Add(Me.TextBox246)
        Me.TabPage3.Controls.Add(Me.TextBox247)
        Me.TabPage3.Controls.Add(Me.TextBox248)
        Me.TabPage3.Controls.Add(Me.TextBox249)
        Me.TabPage3.Controls.Add(Me.TextBox250)
        Me.TabPage3.Controls.Add(Me.TextBox251)
        Me.TabPage3.Controls.Add(Me.TextBox252)
        Me.TabPage3.Controls.Add(Me.TB117)
        Me.TabPage3.Controls.Add(Me.TB116)
        Me.TabPage3.Controls.Add(Me.TB115)
        Me.TabPage3.Controls.Add(Me.TB114)
        Me.TabPage3.Controls.Add(Me.TB113)
        Me.TabPage3.Controls.Add(Me.TB112)
        Me.TabPage3.Controls.Add(Me.TB111)
        Me.TabPage3.Controls.Add(Me.TB110)
        Me.TabPage3.Controls.Add(Me.TB109)
        Me.TabPage3.Controls.Add(Me.TextBox226)
        Me.TabPage3.Controls.Add(Me.TextBox227)
        Me.TabPage3.Controls.Add(Me.TextBox228)
        Me.TabPage3.Controls.Add(Me.TextBox229)
        Me.TabPage3.Controls.Add(Me.TextBox230)
        Me.TabPage3.Controls.Add(Me.TextBox231)
        Me.TabPage3.Controls.Add(Me.TextBox232)
        Me.TabPage3.Controls.Add(Me.TextBox233)
        Me.TabPage3.Controls.Add(Me.TextBox234)
        Me.TabPage3.Controls.Add(Me.Label4)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(727, 588)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "2er Blöcke"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'NumericUpDown22
        '
        Me.NumericUpDown22.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NumericUpDown22.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown22.Location = New System.Drawing.Point(526, 299)
        Me.NumericUpDown22.Maximum = New Decimal(New Integer() {63, 0, 0, 0})
        Me.NumericUpDown22.Name = "NumericUpDown22"
        Me.NumericUpDown22.Size = New System.Drawing.Size(55, 26)
        Me.NumericUpDown22.TabIndex = 1029
        Me.NumericUpDown22.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'NumericUpDown28
        '
        Me.NumericUpDown28.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NumericUpDown28.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown28.Location = New System.Drawing.Point(526, 262)
        Me.NumericUpDown28.Maximum = New Decimal(New Integer() {63, 0, 0, 0})
        Me.NumericUpDown28.Name = "NumericUpDown28"
        Me.NumericUpDown28.Size = New System.Drawing.Size(55, 26)
        Me.NumericUpDown28.TabIndex = 1030
        Me.NumericUpDown28.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'CheckBox10
        '
        Me.CheckBox10.AutoSize = True
        Me.CheckBox10.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox10.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox10.Location = New System.Drawing.Point(349, 299)
        Me.CheckBox10.Name = "CheckBox10"
        Me.CheckBox10.Size = New System.Drawing.Size(171, 24)
        Me.CheckBox10.TabIndex = 1028
        Me.CheckBox10.Text = "Summe aussondern"
        Me.CheckBox10.UseVisualStyleBackColor = False
        '
    End Sub

End Class
