Partial Class Zweier_Block_Summe
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        Me.TB134.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB134.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB134.ForeColor = System.Drawing.Color.Black
        Me.TB134.Location = New System.Drawing.Point(437, 213)
        Me.TB134.Multiline = True
        Me.TB134.Name = "TB134"
        Me.TB134.Size = New System.Drawing.Size(22, 51)
        Me.TB134.TabIndex = 941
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
        Me.TB133.Location = New System.Drawing.Point(412, 213)
        Me.TB133.Multiline = True
        Me.TB133.Name = "TB133"
        Me.TB133.Size = New System.Drawing.Size(22, 51)
        Me.TB133.TabIndex = 940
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
        Me.TB132.Location = New System.Drawing.Point(387, 213)
        Me.TB132.Multiline = True
        Me.TB132.Name = "TB132"
        Me.TB132.Size = New System.Drawing.Size(22, 51)
        Me.TB132.TabIndex = 939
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
        Me.TB131.Location = New System.Drawing.Point(362, 213)
        Me.TB131.Multiline = True
        Me.TB131.Name = "TB131"
        Me.TB131.Size = New System.Drawing.Size(22, 51)
        Me.TB131.TabIndex = 938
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
        Me.TB130.Location = New System.Drawing.Point(337, 213)
        Me.TB130.Multiline = True
        Me.TB130.Name = "TB130"
        Me.TB130.Size = New System.Drawing.Size(22, 51)
        Me.TB130.TabIndex = 937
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
        Me.TB129.Location = New System.Drawing.Point(313, 213)
        Me.TB129.Multiline = True
        Me.TB129.Name = "TB129"
        Me.TB129.Size = New System.Drawing.Size(22, 51)
        Me.TB129.TabIndex = 936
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
        Me.TB128.Location = New System.Drawing.Point(288, 213)
        Me.TB128.Multiline = True
        Me.TB128.Name = "TB128"
        Me.TB128.Size = New System.Drawing.Size(22, 51)
        Me.TB128.TabIndex = 935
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
        Me.TB127.Location = New System.Drawing.Point(262, 213)
        Me.TB127.Multiline = True
        Me.TB127.Name = "TB127"
        Me.TB127.Size = New System.Drawing.Size(22, 51)
        Me.TB127.TabIndex = 934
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
        Me.TextBox262.Location = New System.Drawing.Point(461, 187)
        Me.TextBox262.Name = "TextBox262"
        Me.TextBox262.Size = New System.Drawing.Size(24, 23)
        Me.TextBox262.TabIndex = 933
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
        Me.TextBox263.Location = New System.Drawing.Point(436, 187)
        Me.TextBox263.Name = "TextBox263"
        Me.TextBox263.Size = New System.Drawing.Size(24, 23)
        Me.TextBox263.TabIndex = 932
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
        Me.TextBox264.Location = New System.Drawing.Point(411, 187)
        Me.TextBox264.Name = "TextBox264"
        Me.TextBox264.Size = New System.Drawing.Size(24, 23)
        Me.TextBox264.TabIndex = 931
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
        Me.TextBox265.Location = New System.Drawing.Point(386, 187)
        Me.TextBox265.Name = "TextBox265"
        Me.TextBox265.Size = New System.Drawing.Size(24, 23)
        Me.TextBox265.TabIndex = 930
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
        Me.TextBox266.Location = New System.Drawing.Point(361, 187)
        Me.TextBox266.Name = "TextBox266"
        Me.TextBox266.Size = New System.Drawing.Size(24, 23)
        Me.TextBox266.TabIndex = 929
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
        Me.TextBox267.Location = New System.Drawing.Point(336, 187)
        Me.TextBox267.Name = "TextBox267"
        Me.TextBox267.Size = New System.Drawing.Size(24, 23)
        Me.TextBox267.TabIndex = 928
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
        Me.TextBox268.Location = New System.Drawing.Point(311, 187)
        Me.TextBox268.Name = "TextBox268"
        Me.TextBox268.Size = New System.Drawing.Size(24, 23)
        Me.TextBox268.TabIndex = 927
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
        Me.TextBox269.Location = New System.Drawing.Point(286, 187)
        Me.TextBox269.Name = "TextBox269"
        Me.TextBox269.Size = New System.Drawing.Size(24, 23)
        Me.TextBox269.TabIndex = 926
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
        Me.TextBox270.Location = New System.Drawing.Point(261, 187)
        Me.TextBox270.Name = "TextBox270"
        Me.TextBox270.Size = New System.Drawing.Size(24, 23)
        Me.TextBox270.TabIndex = 925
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
        Me.TB126.Location = New System.Drawing.Point(462, 130)
        Me.TB126.Multiline = True
        Me.TB126.Name = "TB126"
        Me.TB126.Size = New System.Drawing.Size(22, 51)
        Me.TB126.TabIndex = 924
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
        Me.TB125.Location = New System.Drawing.Point(436, 130)
        Me.TB125.Multiline = True
        Me.TB125.Name = "TB125"
        Me.TB125.Size = New System.Drawing.Size(22, 51)
        Me.TB125.TabIndex = 923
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
        Me.TB124.Location = New System.Drawing.Point(411, 130)
        Me.TB124.Multiline = True
        Me.TB124.Name = "TB124"
        Me.TB124.Size = New System.Drawing.Size(22, 51)
        Me.TB124.TabIndex = 922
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
        Me.TB123.Location = New System.Drawing.Point(386, 130)
        Me.TB123.Multiline = True
        Me.TB123.Name = "TB123"
        Me.TB123.Size = New System.Drawing.Size(22, 51)
        Me.TB123.TabIndex = 921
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
        Me.TB122.Location = New System.Drawing.Point(361, 130)
        Me.TB122.Multiline = True
        Me.TB122.Name = "TB122"
        Me.TB122.Size = New System.Drawing.Size(22, 51)
        Me.TB122.TabIndex = 920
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
        Me.TB121.Location = New System.Drawing.Point(336, 130)
        Me.TB121.Multiline = True
        Me.TB121.Name = "TB121"
        Me.TB121.Size = New System.Drawing.Size(22, 51)
        Me.TB121.TabIndex = 919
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
        Me.TB120.Location = New System.Drawing.Point(312, 130)
        Me.TB120.Multiline = True
        Me.TB120.Name = "TB120"
        Me.TB120.Size = New System.Drawing.Size(22, 51)
        Me.TB120.TabIndex = 918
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
        Me.TB119.Location = New System.Drawing.Point(287, 130)
        Me.TB119.Multiline = True
        Me.TB119.Name = "TB119"
        Me.TB119.Size = New System.Drawing.Size(22, 51)
        Me.TB119.TabIndex = 917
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
        Me.TB118.Location = New System.Drawing.Point(261, 130)
        Me.TB118.Multiline = True
        Me.TB118.Name = "TB118"
        Me.TB118.Size = New System.Drawing.Size(22, 51)
        Me.TB118.TabIndex = 916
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
        Me.TextBox244.Location = New System.Drawing.Point(460, 104)
        Me.TextBox244.Name = "TextBox244"
        Me.TextBox244.Size = New System.Drawing.Size(24, 23)
        Me.TextBox244.TabIndex = 915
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
        Me.TextBox245.Location = New System.Drawing.Point(435, 104)
        Me.TextBox245.Name = "TextBox245"
        Me.TextBox245.Size = New System.Drawing.Size(24, 23)
        Me.TextBox245.TabIndex = 914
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
        Me.TextBox246.Location = New System.Drawing.Point(410, 104)
        Me.TextBox246.Name = "TextBox246"
        Me.TextBox246.Size = New System.Drawing.Size(24, 23)
        Me.TextBox246.TabIndex = 913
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
        Me.TextBox247.Location = New System.Drawing.Point(385, 104)
        Me.TextBox247.Name = "TextBox247"
        Me.TextBox247.Size = New System.Drawing.Size(24, 23)
        Me.TextBox247.TabIndex = 912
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
        Me.TextBox248.Location = New System.Drawing.Point(360, 104)
        Me.TextBox248.Name = "TextBox248"
        Me.TextBox248.Size = New System.Drawing.Size(24, 23)
        Me.TextBox248.TabIndex = 911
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
        Me.TextBox249.Location = New System.Drawing.Point(335, 104)
        Me.TextBox249.Name = "TextBox249"
        Me.TextBox249.Size = New System.Drawing.Size(24, 23)
        Me.TextBox249.TabIndex = 910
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
        Me.TextBox250.Location = New System.Drawing.Point(310, 104)
        Me.TextBox250.Name = "TextBox250"
        Me.TextBox250.Size = New System.Drawing.Size(24, 23)
        Me.TextBox250.TabIndex = 909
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
        Me.TextBox251.Location = New System.Drawing.Point(285, 104)
        Me.TextBox251.Name = "TextBox251"
        Me.TextBox251.Size = New System.Drawing.Size(24, 23)
        Me.TextBox251.TabIndex = 908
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
        Me.TextBox252.Location = New System.Drawing.Point(260, 104)
        Me.TextBox252.Name = "TextBox252"
        Me.TextBox252.Size = New System.Drawing.Size(24, 23)
        Me.TextBox252.TabIndex = 907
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
        Me.TB117.Location = New System.Drawing.Point(463, 47)
        Me.TB117.Multiline = True
        Me.TB117.Name = "TB117"
        Me.TB117.Size = New System.Drawing.Size(22, 51)
        Me.TB117.TabIndex = 906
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
        Me.TB116.Location = New System.Drawing.Point(437, 47)
        Me.TB116.Multiline = True
        Me.TB116.Name = "TB116"
        Me.TB116.Size = New System.Drawing.Size(22, 51)
        Me.TB116.TabIndex = 905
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
        Me.TB115.Location = New System.Drawing.Point(412, 47)
        Me.TB115.Multiline = True
        Me.TB115.Name = "TB115"
        Me.TB115.Size = New System.Drawing.Size(22, 51)
        Me.TB115.TabIndex = 904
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
        Me.TB114.Location = New System.Drawing.Point(387, 47)
        Me.TB114.Multiline = True
        Me.TB114.Name = "TB114"
        Me.TB114.Size = New System.Drawing.Size(22, 51)
        Me.TB114.TabIndex = 903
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
        Me.TB113.Location = New System.Drawing.Point(362, 47)
        Me.TB113.Multiline = True
        Me.TB113.Name = "TB113"
        Me.TB113.Size = New System.Drawing.Size(22, 51)
        Me.TB113.TabIndex = 902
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
        Me.TB112.Location = New System.Drawing.Point(337, 47)
        Me.TB112.Multiline = True
        Me.TB112.Name = "TB112"
        Me.TB112.Size = New System.Drawing.Size(22, 51)
        Me.TB112.TabIndex = 901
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
        Me.TB111.Location = New System.Drawing.Point(313, 47)
        Me.TB111.Multiline = True
        Me.TB111.Name = "TB111"
        Me.TB111.Size = New System.Drawing.Size(22, 51)
        Me.TB111.TabIndex = 900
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
        Me.TB110.Location = New System.Drawing.Point(288, 47)
        Me.TB110.Multiline = True
        Me.TB110.Name = "TB110"
        Me.TB110.Size = New System.Drawing.Size(22, 51)
        Me.TB110.TabIndex = 899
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
        Me.TB109.Location = New System.Drawing.Point(262, 47)
        Me.TB109.Multiline = True
        Me.TB109.Name = "TB109"
        Me.TB109.Size = New System.Drawing.Size(22, 51)
        Me.TB109.TabIndex = 898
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
        Me.TextBox226.Location = New System.Drawing.Point(461, 21)
        Me.TextBox226.Name = "TextBox226"
        Me.TextBox226.Size = New System.Drawing.Size(24, 23)
        Me.TextBox226.TabIndex = 897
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
        Me.TextBox227.Location = New System.Drawing.Point(436, 21)
        Me.TextBox227.Name = "TextBox227"
        Me.TextBox227.Size = New System.Drawing.Size(24, 23)
        Me.TextBox227.TabIndex = 896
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
        Me.TextBox228.Location = New System.Drawing.Point(411, 21)
        Me.TextBox228.Name = "TextBox228"
        Me.TextBox228.Size = New System.Drawing.Size(24, 23)
        Me.TextBox228.TabIndex = 895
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
        Me.TextBox229.Location = New System.Drawing.Point(386, 21)
        Me.TextBox229.Name = "TextBox229"
        Me.TextBox229.Size = New System.Drawing.Size(24, 23)
        Me.TextBox229.TabIndex = 894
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
        Me.TextBox230.Location = New System.Drawing.Point(361, 21)
        Me.TextBox230.Name = "TextBox230"
        Me.TextBox230.Size = New System.Drawing.Size(24, 23)
        Me.TextBox230.TabIndex = 893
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
        Me.TextBox231.Location = New System.Drawing.Point(336, 21)
        Me.TextBox231.Name = "TextBox231"
        Me.TextBox231.Size = New System.Drawing.Size(24, 23)
        Me.TextBox231.TabIndex = 892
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
        Me.TextBox232.Location = New System.Drawing.Point(311, 21)
        Me.TextBox232.Name = "TextBox232"
        Me.TextBox232.Size = New System.Drawing.Size(24, 23)
        Me.TextBox232.TabIndex = 891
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
        Me.TextBox233.Location = New System.Drawing.Point(286, 21)
        Me.TextBox233.Name = "TextBox233"
        Me.TextBox233.Size = New System.Drawing.Size(24, 23)
        Me.TextBox233.TabIndex = 890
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
        Me.TextBox234.Location = New System.Drawing.Point(261, 21)
        Me.TextBox234.Name = "TextBox234"
        Me.TextBox234.Size = New System.Drawing.Size(24, 23)
        Me.TextBox234.TabIndex = 889
        Me.TextBox234.Text = "1"
        Me.TextBox234.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox353
        '
        Me.TextBox353.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.TextBox353.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox353.ForeColor = System.Drawing.Color.Maroon
        Me.TextBox353.Location = New System.Drawing.Point(217, 602)
        Me.TextBox353.Multiline = True
        Me.TextBox353.Name = "TextBox353"
        Me.TextBox353.Size = New System.Drawing.Size(649, 24)
        Me.TextBox353.TabIndex = 1022
        Me.TextBox353.Text = "Die Tippreihen können nicht abgespeichert werden, bitte diese Extra-Funktion kauf" &
    "en und freischalten lassen."
        Me.TextBox353.Visible = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(842, 32)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(62, 13)
        Me.Label3.TabIndex = 1023
        Me.Label3.Text = "linker Block"
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox1.Location = New System.Drawing.Point(845, 121)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(171, 24)
        Me.CheckBox1.TabIndex = 1024
        Me.CheckBox1.Text = "Summe aussondern"
        Me.CheckBox1.UseVisualStyleBackColor = False
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox2.Location = New System.Drawing.Point(845, 157)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(171, 24)
        Me.CheckBox2.TabIndex = 1025
        Me.CheckBox2.Text = "Summe aussondern"
        Me.CheckBox2.UseVisualStyleBackColor = False
        '
        'NumericUpDown3
        '
        Me.NumericUpDown3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NumericUpDown3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown3.Location = New System.Drawing.Point(1022, 120)
        Me.NumericUpDown3.Maximum = New Decimal(New Integer() {63, 0, 0, 0})
        Me.NumericUpDown3.Name = "NumericUpDown3"
        Me.NumericUpDown3.Size = New System.Drawing.Size(55, 26)
        Me.NumericUpDown3.TabIndex = 1026
        Me.NumericUpDown3.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'NumericUpDown4
        '
        Me.NumericUpDown4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NumericUpDown4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown4.Location = New System.Drawing.Point(1022, 157)
        Me.NumericUpDown4.Maximum = New Decimal(New Integer() {63, 0, 0, 0})
        Me.NumericUpDown4.Name = "NumericUpDown4"
        Me.NumericUpDown4.Size = New System.Drawing.Size(55, 26)
        Me.NumericUpDown4.TabIndex = 1026
        Me.NumericUpDown4.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'NumericUpDown5
        '
        Me.NumericUpDown5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NumericUpDown5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown5.Location = New System.Drawing.Point(1019, 341)
        Me.NumericUpDown5.Maximum = New Decimal(New Integer() {63, 0, 0, 0})
        Me.NumericUpDown5.Name = "NumericUpDown5"
        Me.NumericUpDown5.Size = New System.Drawing.Size(55, 26)
        Me.NumericUpDown5.TabIndex = 1029
        Me.NumericUpDown5.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'NumericUpDown6
        '
        Me.NumericUpDown6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NumericUpDown6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown6.Location = New System.Drawing.Point(1019, 380)
        Me.NumericUpDown6.Maximum = New Decimal(New Integer() {63, 0, 0, 0})
        Me.NumericUpDown6.Name = "NumericUpDown6"
        Me.NumericUpDown6.Size = New System.Drawing.Size(55, 26)
        Me.NumericUpDown6.TabIndex = 1030
        Me.NumericUpDown6.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'CheckBox3
        '
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox3.Location = New System.Drawing.Point(842, 341)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(171, 24)
        Me.CheckBox3.TabIndex = 1028
        Me.CheckBox3.Text = "Summe aussondern"
        Me.CheckBox3.UseVisualStyleBackColor = False
        '
        'CheckBox4
        '
        Me.CheckBox4.AutoSize = True
        Me.CheckBox4.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox4.Location = New System.Drawing.Point(842, 380)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(171, 24)
        Me.CheckBox4.TabIndex = 1027
        Me.CheckBox4.Text = "Summe aussondern"
        Me.CheckBox4.UseVisualStyleBackColor = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(839, 251)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(70, 13)
        Me.Label4.TabIndex = 1023
        Me.Label4.Text = "rechter Block"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(262, 5)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(62, 13)
        Me.Label5.TabIndex = 1023
        Me.Label5.Text = "linker Block"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(-9, -241)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(62, 13)
        Me.Label6.TabIndex = 1023
        Me.Label6.Text = "linker Block"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(568, 5)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(70, 13)
        Me.Label7.TabIndex = 1023
        Me.Label7.Text = "rechter Block"
        '
        'Zweier_Block_Summe
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.Titelbild_Vollversion_hintergrund
        Me.ClientSize = New System.Drawing.Size(1386, 636)
        Me.Controls.Add(Me.NumericUpDown5)
        Me.Controls.Add(Me.NumericUpDown6)
        Me.Controls.Add(Me.CheckBox3)
        Me.Controls.Add(Me.CheckBox4)
        Me.Controls.Add(Me.NumericUpDown4)
        Me.Controls.Add(Me.NumericUpDown3)
        Me.Controls.Add(Me.CheckBox2)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TextBox353)
        Me.Controls.Add(Me.Button15)
        Me.Controls.Add(Me.Button14)
        Me.Controls.Add(Me.Button13)
        Me.Controls.Add(Me.Button9)
        Me.Controls.Add(Me.Button10)
        Me.Controls.Add(Me.Button11)
        Me.Controls.Add(Me.Button12)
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

    End Sub
End Class
