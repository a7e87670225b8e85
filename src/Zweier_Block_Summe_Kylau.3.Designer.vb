Partial Class Zweier_Block_Summe_Kylau
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        '
        'NumericUpDown2_4
        '
        Me.NumericUpDown2_4.Name = "NumericUpDown2_4"
        Me.NumericUpDown2_4.Size = New System.Drawing.Size(51, 26)
        Me.NumericUpDown2_4.TabIndex = 881
        Me.NumericUpDown2_4.Value = New Decimal(New Integer() {40, 0, 0, 0})
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label25.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.White
        Me.Label25.Location = New System.Drawing.Point(839, 270)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(294, 44)
        Me.Label25.TabIndex = 884
        Me.Label25.Text = "Summe von"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(1029, 65)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(35, 23)
        Me.Label1.TabIndex = 887
        Me.Label1.Text = "bis"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NumericUpDown1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown1.Location = New System.Drawing.Point(970, 62)
        Me.NumericUpDown1.Maximum = New Decimal(New Integer() {63, 0, 0, 0})
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.Size = New System.Drawing.Size(55, 26)
        Me.NumericUpDown1.TabIndex = 886
        Me.NumericUpDown1.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'NumericUpDown2
        '
        Me.NumericUpDown2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NumericUpDown2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown2.Location = New System.Drawing.Point(1070, 62)
        Me.NumericUpDown2.Maximum = New Decimal(New Integer() {63, 0, 0, 0})
        Me.NumericUpDown2.Name = "NumericUpDown2"
        Me.NumericUpDown2.Size = New System.Drawing.Size(51, 26)
        Me.NumericUpDown2.TabIndex = 885
        Me.NumericUpDown2.Value = New Decimal(New Integer() {40, 0, 0, 0})
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(839, 53)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(294, 44)
        Me.Label2.TabIndex = 888
        Me.Label2.Text = "Summe von"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button15
        '
        Me.Button15.Location = New System.Drawing.Point(204, 545)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(55, 51)
        Me.Button15.TabIndex = 1021
        Me.Button15.Text = "11/13 ->>"
        Me.Button15.UseVisualStyleBackColor = True
        '
        'Button14
        '
        Me.Button14.Location = New System.Drawing.Point(204, 462)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(55, 51)
        Me.Button14.TabIndex = 1020
        Me.Button14.Text = "10/12 ->>"
        Me.Button14.UseVisualStyleBackColor = True
        '
        'Button13
        '
        Me.Button13.Location = New System.Drawing.Point(204, 380)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(51, 51)
        Me.Button13.TabIndex = 1019
        Me.Button13.Text = "7/9 ->>"
        Me.Button13.UseVisualStyleBackColor = True
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(204, 296)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(53, 51)
        Me.Button9.TabIndex = 1018
        Me.Button9.Text = "6/8 ->>"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Button10
        '
        Me.Button10.Location = New System.Drawing.Point(204, 213)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(51, 51)
        Me.Button10.TabIndex = 1017
        Me.Button10.Text = "3/5 ->>"
        Me.Button10.UseVisualStyleBackColor = True
        '
        'Button11
        '
        Me.Button11.Location = New System.Drawing.Point(204, 130)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(51, 51)
        Me.Button11.TabIndex = 1016
        Me.Button11.Text = "2/4 ->>"
        Me.Button11.UseVisualStyleBackColor = True
        '
        'Button12
        '
        Me.Button12.Location = New System.Drawing.Point(204, 47)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(50, 51)
        Me.Button12.TabIndex = 1015
        Me.Button12.Text = "1"
        Me.Button12.UseVisualStyleBackColor = True
        '
        'TB171
        '
        Me.TB171.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB171.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB171.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB171.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB171.ForeColor = System.Drawing.Color.Black
        Me.TB171.Location = New System.Drawing.Point(466, 545)
        Me.TB171.Multiline = True
        Me.TB171.Name = "TB171"
        Me.TB171.Size = New System.Drawing.Size(22, 51)
        Me.TB171.TabIndex = 1014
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
        Me.TB170.Location = New System.Drawing.Point(440, 545)
        Me.TB170.Multiline = True
        Me.TB170.Name = "TB170"
        Me.TB170.Size = New System.Drawing.Size(22, 51)
        Me.TB170.TabIndex = 1013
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
        Me.TB169.Location = New System.Drawing.Point(415, 545)
        Me.TB169.Multiline = True
        Me.TB169.Name = "TB169"
        Me.TB169.Size = New System.Drawing.Size(22, 51)
        Me.TB169.TabIndex = 1012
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
        Me.TB168.Location = New System.Drawing.Point(390, 545)
        Me.TB168.Multiline = True
        Me.TB168.Name = "TB168"
        Me.TB168.Size = New System.Drawing.Size(22, 51)
        Me.TB168.TabIndex = 1011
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
        Me.TB167.Location = New System.Drawing.Point(365, 545)
        Me.TB167.Multiline = True
        Me.TB167.Name = "TB167"
        Me.TB167.Size = New System.Drawing.Size(22, 51)
        Me.TB167.TabIndex = 1010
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
        Me.TB166.Location = New System.Drawing.Point(340, 545)
        Me.TB166.Multiline = True
        Me.TB166.Name = "TB166"
        Me.TB166.Size = New System.Drawing.Size(22, 51)
        Me.TB166.TabIndex = 1009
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
        Me.TB165.Location = New System.Drawing.Point(316, 545)
        Me.TB165.Multiline = True
        Me.TB165.Name = "TB165"
        Me.TB165.Size = New System.Drawing.Size(22, 51)
        Me.TB165.TabIndex = 1008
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
        Me.TB164.Location = New System.Drawing.Point(291, 545)
        Me.TB164.Multiline = True
        Me.TB164.Name = "TB164"
        Me.TB164.Size = New System.Drawing.Size(22, 51)
        Me.TB164.TabIndex = 1007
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
        Me.TB163.Location = New System.Drawing.Point(265, 545)
        Me.TB163.Multiline = True
        Me.TB163.Name = "TB163"
        Me.TB163.Size = New System.Drawing.Size(22, 51)
        Me.TB163.TabIndex = 1006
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
        Me.TextBox334.Location = New System.Drawing.Point(464, 519)
        Me.TextBox334.Name = "TextBox334"
        Me.TextBox334.Size = New System.Drawing.Size(24, 23)
        Me.TextBox334.TabIndex = 1005
        Me.TextBox334.Text = "9"
        Me.TextBox334.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox335
        '
        Me.TextBox335.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox335.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox335.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox335.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox335.ForeColor = System.Drawing.Color.White
        Me.TextBox335.Location = New System.Drawing.Point(439, 519)
        Me.TextBox335.Name = "TextBox335"
        Me.TextBox335.Size = New System.Drawing.Size(24, 23)
        Me.TextBox335.TabIndex = 1004
        Me.TextBox335.Text = "8"
        Me.TextBox335.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox336
        '
        Me.TextBox336.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox336.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox336.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox336.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox336.ForeColor = System.Drawing.Color.White
        Me.TextBox336.Location = New System.Drawing.Point(414, 519)
        Me.TextBox336.Name = "TextBox336"
        Me.TextBox336.Size = New System.Drawing.Size(24, 23)
        Me.TextBox336.TabIndex = 1003
        Me.TextBox336.Text = "7"
        Me.TextBox336.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox337
        '
        Me.TextBox337.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox337.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox337.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox337.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox337.ForeColor = System.Drawing.Color.White
        Me.TextBox337.Location = New System.Drawing.Point(389, 519)
        Me.TextBox337.Name = "TextBox337"
        Me.TextBox337.Size = New System.Drawing.Size(24, 23)
        Me.TextBox337.TabIndex = 1002
        Me.TextBox337.Text = "6"
        Me.TextBox337.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox338
        '
        Me.TextBox338.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox338.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox338.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox338.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox338.ForeColor = System.Drawing.Color.White
        Me.TextBox338.Location = New System.Drawing.Point(364, 519)
        Me.TextBox338.Name = "TextBox338"
        Me.TextBox338.Size = New System.Drawing.Size(24, 23)
        Me.TextBox338.TabIndex = 1001
        Me.TextBox338.Text = "5"
        Me.TextBox338.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox339
        '
        Me.TextBox339.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox339.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox339.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox339.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox339.ForeColor = System.Drawing.Color.White
        Me.TextBox339.Location = New System.Drawing.Point(339, 519)
        Me.TextBox339.Name = "TextBox339"
        Me.TextBox339.Size = New System.Drawing.Size(24, 23)
        Me.TextBox339.TabIndex = 1000
        Me.TextBox339.Text = "4"
        Me.TextBox339.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox340
        '
        Me.TextBox340.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox340.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox340.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox340.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox340.ForeColor = System.Drawing.Color.White
        Me.TextBox340.Location = New System.Drawing.Point(314, 519)
        Me.TextBox340.Name = "TextBox340"
        Me.TextBox340.Size = New System.Drawing.Size(24, 23)
        Me.TextBox340.TabIndex = 999
        Me.TextBox340.Text = "3"
        Me.TextBox340.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox341
        '
        Me.TextBox341.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox341.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox341.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox341.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox341.ForeColor = System.Drawing.Color.White
        Me.TextBox341.Location = New System.Drawing.Point(289, 519)
        Me.TextBox341.Name = "TextBox341"
        Me.TextBox341.Size = New System.Drawing.Size(24, 23)
        Me.TextBox341.TabIndex = 998
        Me.TextBox341.Text = "2"
        Me.TextBox341.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox342
        '
        Me.TextBox342.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox342.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox342.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox342.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox342.ForeColor = System.Drawing.Color.White
        Me.TextBox342.Location = New System.Drawing.Point(264, 519)
        Me.TextBox342.Name = "TextBox342"
        Me.TextBox342.Size = New System.Drawing.Size(24, 23)
        Me.TextBox342.TabIndex = 997
        Me.TextBox342.Text = "1"
        Me.TextBox342.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB162
        '
        Me.TB162.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB162.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB162.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB162.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB162.ForeColor = System.Drawing.Color.Black
        Me.TB162.Location = New System.Drawing.Point(465, 462)
        Me.TB162.Multiline = True
        Me.TB162.Name = "TB162"
        Me.TB162.Size = New System.Drawing.Size(22, 51)
        Me.TB162.TabIndex = 996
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
        Me.TB161.Location = New System.Drawing.Point(439, 462)
        Me.TB161.Multiline = True
        Me.TB161.Name = "TB161"
        Me.TB161.Size = New System.Drawing.Size(22, 51)
        Me.TB161.TabIndex = 995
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
        Me.TB160.Location = New System.Drawing.Point(414, 462)
        Me.TB160.Multiline = True
        Me.TB160.Name = "TB160"
        Me.TB160.Size = New System.Drawing.Size(22, 51)
        Me.TB160.TabIndex = 994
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
        Me.TB159.Location = New System.Drawing.Point(389, 462)
        Me.TB159.Multiline = True
        Me.TB159.Name = "TB159"
        Me.TB159.Size = New System.Drawing.Size(22, 51)
        Me.TB159.TabIndex = 993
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
        Me.TB158.Location = New System.Drawing.Point(364, 462)
        Me.TB158.Multiline = True
        Me.TB158.Name = "TB158"
        Me.TB158.Size = New System.Drawing.Size(22, 51)
        Me.TB158.TabIndex = 992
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
        Me.TB157.Location = New System.Drawing.Point(339, 462)
        Me.TB157.Multiline = True
        Me.TB157.Name = "TB157"
        Me.TB157.Size = New System.Drawing.Size(22, 51)
        Me.TB157.TabIndex = 991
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
        Me.TB156.Location = New System.Drawing.Point(315, 462)
        Me.TB156.Multiline = True
        Me.TB156.Name = "TB156"
        Me.TB156.Size = New System.Drawing.Size(22, 51)
        Me.TB156.TabIndex = 990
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
        Me.TB155.Location = New System.Drawing.Point(290, 462)
        Me.TB155.Multiline = True
        Me.TB155.Name = "TB155"
        Me.TB155.Size = New System.Drawing.Size(22, 51)
        Me.TB155.TabIndex = 989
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
        Me.TB154.Location = New System.Drawing.Point(264, 462)
        Me.TB154.Multiline = True
        Me.TB154.Name = "TB154"
        Me.TB154.Size = New System.Drawing.Size(22, 51)
        Me.TB154.TabIndex = 988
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
        Me.TextBox316.Location = New System.Drawing.Point(463, 436)
        Me.TextBox316.Name = "TextBox316"
        Me.TextBox316.Size = New System.Drawing.Size(24, 23)
        Me.TextBox316.TabIndex = 987
        Me.TextBox316.Text = "9"
        Me.TextBox316.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox317
        '
        Me.TextBox317.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox317.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox317.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox317.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox317.ForeColor = System.Drawing.Color.White
        Me.TextBox317.Location = New System.Drawing.Point(438, 436)
        Me.TextBox317.Name = "TextBox317"
        Me.TextBox317.Size = New System.Drawing.Size(24, 23)
        Me.TextBox317.TabIndex = 986
        Me.TextBox317.Text = "8"
        Me.TextBox317.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox318
        '
        Me.TextBox318.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox318.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox318.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox318.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox318.ForeColor = System.Drawing.Color.White
        Me.TextBox318.Location = New System.Drawing.Point(413, 436)
        Me.TextBox318.Name = "TextBox318"
        Me.TextBox318.Size = New System.Drawing.Size(24, 23)
        Me.TextBox318.TabIndex = 985
        Me.TextBox318.Text = "7"
        Me.TextBox318.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox319
        '
        Me.TextBox319.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox319.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox319.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox319.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox319.ForeColor = System.Drawing.Color.White
        Me.TextBox319.Location = New System.Drawing.Point(388, 436)
        Me.TextBox319.Name = "TextBox319"
        Me.TextBox319.Size = New System.Drawing.Size(24, 23)
        Me.TextBox319.TabIndex = 984
        Me.TextBox319.Text = "6"
        Me.TextBox319.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox320
        '
        Me.TextBox320.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox320.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox320.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox320.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox320.ForeColor = System.Drawing.Color.White
        Me.TextBox320.Location = New System.Drawing.Point(363, 436)
        Me.TextBox320.Name = "TextBox320"
        Me.TextBox320.Size = New System.Drawing.Size(24, 23)
        Me.TextBox320.TabIndex = 983
        Me.TextBox320.Text = "5"
        Me.TextBox320.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox321
        '
        Me.TextBox321.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox321.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox321.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox321.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox321.ForeColor = System.Drawing.Color.White
        Me.TextBox321.Location = New System.Drawing.Point(338, 436)
        Me.TextBox321.Name = "TextBox321"
        Me.TextBox321.Size = New System.Drawing.Size(24, 23)
        Me.TextBox321.TabIndex = 982
        Me.TextBox321.Text = "4"
        Me.TextBox321.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox322
        '
        Me.TextBox322.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox322.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox322.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox322.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox322.ForeColor = System.Drawing.Color.White
        Me.TextBox322.Location = New System.Drawing.Point(313, 436)
        Me.TextBox322.Name = "TextBox322"
        Me.TextBox322.Size = New System.Drawing.Size(24, 23)
        Me.TextBox322.TabIndex = 981
        Me.TextBox322.Text = "3"
        Me.TextBox322.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox323
        '
        Me.TextBox323.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox323.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox323.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox323.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox323.ForeColor = System.Drawing.Color.White
        Me.TextBox323.Location = New System.Drawing.Point(288, 436)
        Me.TextBox323.Name = "TextBox323"
        Me.TextBox323.Size = New System.Drawing.Size(24, 23)
        Me.TextBox323.TabIndex = 980
        Me.TextBox323.Text = "2"
        Me.TextBox323.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox324
        '
        Me.TextBox324.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox324.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox324.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox324.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox324.ForeColor = System.Drawing.Color.White
        Me.TextBox324.Location = New System.Drawing.Point(263, 436)
        Me.TextBox324.Name = "TextBox324"
        Me.TextBox324.Size = New System.Drawing.Size(24, 23)
        Me.TextBox324.TabIndex = 979
        Me.TextBox324.Text = "1"
        Me.TextBox324.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB153
        '
        Me.TB153.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB153.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB153.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB153.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB153.ForeColor = System.Drawing.Color.Black
        Me.TB153.Location = New System.Drawing.Point(465, 379)
        Me.TB153.Multiline = True
        Me.TB153.Name = "TB153"
        Me.TB153.Size = New System.Drawing.Size(22, 51)
        Me.TB153.TabIndex = 978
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
        Me.TB152.Location = New System.Drawing.Point(439, 379)
        Me.TB152.Multiline = True
        Me.TB152.Name = "TB152"
        Me.TB152.Size = New System.Drawing.Size(22, 51)
        Me.TB152.TabIndex = 977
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
        Me.TB151.Location = New System.Drawing.Point(414, 379)
        Me.TB151.Multiline = True
        Me.TB151.Name = "TB151"
        Me.TB151.Size = New System.Drawing.Size(22, 51)
        Me.TB151.TabIndex = 976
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
        Me.TB150.Location = New System.Drawing.Point(389, 379)
        Me.TB150.Multiline = True
        Me.TB150.Name = "TB150"
        Me.TB150.Size = New System.Drawing.Size(22, 51)
        Me.TB150.TabIndex = 975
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
        Me.TB149.Location = New System.Drawing.Point(364, 379)
        Me.TB149.Multiline = True
        Me.TB149.Name = "TB149"
        Me.TB149.Size = New System.Drawing.Size(22, 51)
        Me.TB149.TabIndex = 974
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
        Me.TB148.Location = New System.Drawing.Point(339, 379)
        Me.TB148.Multiline = True
        Me.TB148.Name = "TB148"
        Me.TB148.Size = New System.Drawing.Size(22, 51)
        Me.TB148.TabIndex = 973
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
        Me.TB147.Location = New System.Drawing.Point(315, 379)
        Me.TB147.Multiline = True
        Me.TB147.Name = "TB147"
        Me.TB147.Size = New System.Drawing.Size(22, 51)
        Me.TB147.TabIndex = 972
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
        Me.TB146.Location = New System.Drawing.Point(290, 379)
        Me.TB146.Multiline = True
        Me.TB146.Name = "TB146"
        Me.TB146.Size = New System.Drawing.Size(22, 51)
        Me.TB146.TabIndex = 971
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
        Me.TB145.Location = New System.Drawing.Point(264, 379)
        Me.TB145.Multiline = True
        Me.TB145.Name = "TB145"
        Me.TB145.Size = New System.Drawing.Size(22, 51)
        Me.TB145.TabIndex = 970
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
        Me.TextBox298.Location = New System.Drawing.Point(463, 353)
        Me.TextBox298.Name = "TextBox298"
        Me.TextBox298.Size = New System.Drawing.Size(24, 23)
        Me.TextBox298.TabIndex = 969
        Me.TextBox298.Text = "9"
        Me.TextBox298.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox299
        '
        Me.TextBox299.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox299.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox299.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox299.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox299.ForeColor = System.Drawing.Color.White
        Me.TextBox299.Location = New System.Drawing.Point(438, 353)
        Me.TextBox299.Name = "TextBox299"
        Me.TextBox299.Size = New System.Drawing.Size(24, 23)
        Me.TextBox299.TabIndex = 968
        Me.TextBox299.Text = "8"
        Me.TextBox299.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox300
        '
        Me.TextBox300.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox300.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox300.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox300.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox300.ForeColor = System.Drawing.Color.White
        Me.TextBox300.Location = New System.Drawing.Point(413, 353)
        Me.TextBox300.Name = "TextBox300"
        Me.TextBox300.Size = New System.Drawing.Size(24, 23)
        Me.TextBox300.TabIndex = 967
        Me.TextBox300.Text = "7"
        Me.TextBox300.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox301
        '
        Me.TextBox301.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox301.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox301.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox301.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox301.ForeColor = System.Drawing.Color.White
        Me.TextBox301.Location = New System.Drawing.Point(388, 353)
        Me.TextBox301.Name = "TextBox301"
        Me.TextBox301.Size = New System.Drawing.Size(24, 23)
        Me.TextBox301.TabIndex = 966
        Me.TextBox301.Text = "6"
        Me.TextBox301.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox302
        '
        Me.TextBox302.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox302.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox302.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox302.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox302.ForeColor = System.Drawing.Color.White
        Me.TextBox302.Location = New System.Drawing.Point(363, 353)
        Me.TextBox302.Name = "TextBox302"
        Me.TextBox302.Size = New System.Drawing.Size(24, 23)
        Me.TextBox302.TabIndex = 965
        Me.TextBox302.Text = "5"
        Me.TextBox302.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox303
        '
        Me.TextBox303.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox303.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox303.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox303.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox303.ForeColor = System.Drawing.Color.White
        Me.TextBox303.Location = New System.Drawing.Point(338, 353)
        Me.TextBox303.Name = "TextBox303"
        Me.TextBox303.Size = New System.Drawing.Size(24, 23)
        Me.TextBox303.TabIndex = 964
        Me.TextBox303.Text = "4"
        Me.TextBox303.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox304
        '
        Me.TextBox304.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox304.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox304.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox304.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox304.ForeColor = System.Drawing.Color.White
        Me.TextBox304.Location = New System.Drawing.Point(313, 353)
        Me.TextBox304.Name = "TextBox304"
        Me.TextBox304.Size = New System.Drawing.Size(24, 23)
        Me.TextBox304.TabIndex = 963
        Me.TextBox304.Text = "3"
        Me.TextBox304.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox305
        '
        Me.TextBox305.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox305.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox305.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox305.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox305.ForeColor = System.Drawing.Color.White
        Me.TextBox305.Location = New System.Drawing.Point(288, 353)
        Me.TextBox305.Name = "TextBox305"
        Me.TextBox305.Size = New System.Drawing.Size(24, 23)
        Me.TextBox305.TabIndex = 962
        Me.TextBox305.Text = "2"
        Me.TextBox305.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox306
        '
        Me.TextBox306.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox306.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox306.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox306.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox306.ForeColor = System.Drawing.Color.White
        Me.TextBox306.Location = New System.Drawing.Point(263, 353)
        Me.TextBox306.Name = "TextBox306"
        Me.TextBox306.Size = New System.Drawing.Size(24, 23)
        Me.TextBox306.TabIndex = 961
        Me.TextBox306.Text = "1"
        Me.TextBox306.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB144
        '
        Me.TB144.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB144.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB144.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB144.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB144.ForeColor = System.Drawing.Color.Black
        Me.TB144.Location = New System.Drawing.Point(464, 296)
        Me.TB144.Multiline = True
        Me.TB144.Name = "TB144"
        Me.TB144.Size = New System.Drawing.Size(22, 51)
        Me.TB144.TabIndex = 960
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
        Me.TB143.Location = New System.Drawing.Point(438, 296)
        Me.TB143.Multiline = True
        Me.TB143.Name = "TB143"
        Me.TB143.Size = New System.Drawing.Size(22, 51)
        Me.TB143.TabIndex = 959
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
        Me.TB142.Location = New System.Drawing.Point(413, 296)
        Me.TB142.Multiline = True
        Me.TB142.Name = "TB142"
        Me.TB142.Size = New System.Drawing.Size(22, 51)
        Me.TB142.TabIndex = 958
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
        Me.TB141.Location = New System.Drawing.Point(388, 296)
        Me.TB141.Multiline = True
        Me.TB141.Name = "TB141"
        Me.TB141.Size = New System.Drawing.Size(22, 51)
        Me.TB141.TabIndex = 957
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
        Me.TB140.Location = New System.Drawing.Point(363, 296)
        Me.TB140.Multiline = True
        Me.TB140.Name = "TB140"
        Me.TB140.Size = New System.Drawing.Size(22, 51)
        Me.TB140.TabIndex = 956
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
        Me.TB139.Location = New System.Drawing.Point(338, 296)
        Me.TB139.Multiline = True
        Me.TB139.Name = "TB139"
        Me.TB139.Size = New System.Drawing.Size(22, 51)
        Me.TB139.TabIndex = 955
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
        Me.TB138.Location = New System.Drawing.Point(314, 296)
        Me.TB138.Multiline = True
        Me.TB138.Name = "TB138"
        Me.TB138.Size = New System.Drawing.Size(22, 51)
        Me.TB138.TabIndex = 954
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
        Me.TB137.Location = New System.Drawing.Point(289, 296)
        Me.TB137.Multiline = True
        Me.TB137.Name = "TB137"
        Me.TB137.Size = New System.Drawing.Size(22, 51)
        Me.TB137.TabIndex = 953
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
        Me.TB136.Location = New System.Drawing.Point(263, 296)
        Me.TB136.Multiline = True
        Me.TB136.Name = "TB136"
        Me.TB136.Size = New System.Drawing.Size(22, 51)
        Me.TB136.TabIndex = 952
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
        Me.TextBox280.Location = New System.Drawing.Point(462, 270)
        Me.TextBox280.Name = "TextBox280"
        Me.TextBox280.Size = New System.Drawing.Size(24, 23)
        Me.TextBox280.TabIndex = 951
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
        Me.TextBox281.Location = New System.Drawing.Point(437, 270)
        Me.TextBox281.Name = "TextBox281"
        Me.TextBox281.Size = New System.Drawing.Size(24, 23)
        Me.TextBox281.TabIndex = 950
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
        Me.TextBox282.Location = New System.Drawing.Point(412, 270)
        Me.TextBox282.Name = "TextBox282"
        Me.TextBox282.Size = New System.Drawing.Size(24, 23)
        Me.TextBox282.TabIndex = 949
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
        Me.TextBox283.Location = New System.Drawing.Point(387, 270)
        Me.TextBox283.Name = "TextBox283"
        Me.TextBox283.Size = New System.Drawing.Size(24, 23)
        Me.TextBox283.TabIndex = 948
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
        Me.TextBox284.Location = New System.Drawing.Point(362, 270)
        Me.TextBox284.Name = "TextBox284"
        Me.TextBox284.Size = New System.Drawing.Size(24, 23)
        Me.TextBox284.TabIndex = 947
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
        Me.TextBox285.Location = New System.Drawing.Point(337, 270)
        Me.TextBox285.Name = "TextBox285"
        Me.TextBox285.Size = New System.Drawing.Size(24, 23)
        Me.TextBox285.TabIndex = 946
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
        Me.TextBox286.Location = New System.Drawing.Point(312, 270)
        Me.TextBox286.Name = "TextBox286"
        Me.TextBox286.Size = New System.Drawing.Size(24, 23)
        Me.TextBox286.TabIndex = 945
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
        Me.TextBox287.Location = New System.Drawing.Point(287, 270)
        Me.TextBox287.Name = "TextBox287"
        Me.TextBox287.Size = New System.Drawing.Size(24, 23)
        Me.TextBox287.TabIndex = 944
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
        Me.TextBox288.Location = New System.Drawing.Point(262, 270)
        Me.TextBox288.Name = "TextBox288"
        Me.TextBox288.Size = New System.Drawing.Size(24, 23)
        Me.TextBox288.TabIndex = 943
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
        Me.TB135.Location = New System.Drawing.Point(463, 213)
        Me.TB135.Multiline = True
        Me.TB135.Name = "TB135"
        Me.TB135.Size = New System.Drawing.Size(22, 51)
        Me.TB135.TabIndex = 942
        Me.TB135.Tag = "529"
        Me.TB135.Text = "22"
        Me.TB135.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    End Sub

End Class
