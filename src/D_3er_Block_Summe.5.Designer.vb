Partial Class D_3er_Block_Summe
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    '
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Me.CheckBox11.AutoSize = True
        Me.CheckBox11.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox11.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox11.Location = New System.Drawing.Point(349, 263)
        Me.CheckBox11.Name = "CheckBox11"
        Me.CheckBox11.Size = New System.Drawing.Size(171, 24)
        Me.CheckBox11.TabIndex = 1027
        Me.CheckBox11.Text = "Summe aussondern"
        Me.CheckBox11.UseVisualStyleBackColor = False
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Location = New System.Drawing.Point(346, 12)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(362, 23)
        Me.Label7.TabIndex = 475
        Me.Label7.Text = "Maximale Anzahl der einzelnen Paare"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDown13
        '
        Me.NumericUpDown13.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NumericUpDown13.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown13.Location = New System.Drawing.Point(673, 68)
        Me.NumericUpDown13.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.NumericUpDown13.Name = "NumericUpDown13"
        Me.NumericUpDown13.Size = New System.Drawing.Size(35, 26)
        Me.NumericUpDown13.TabIndex = 474
        Me.NumericUpDown13.Value = New Decimal(New Integer() {7, 0, 0, 0})
        '
        'NumericUpDown12
        '
        Me.NumericUpDown12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NumericUpDown12.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown12.Location = New System.Drawing.Point(633, 68)
        Me.NumericUpDown12.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.NumericUpDown12.Name = "NumericUpDown12"
        Me.NumericUpDown12.Size = New System.Drawing.Size(35, 26)
        Me.NumericUpDown12.TabIndex = 473
        Me.NumericUpDown12.Value = New Decimal(New Integer() {7, 0, 0, 0})
        '
        'NumericUpDown11
        '
        Me.NumericUpDown11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NumericUpDown11.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown11.Location = New System.Drawing.Point(593, 68)
        Me.NumericUpDown11.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.NumericUpDown11.Name = "NumericUpDown11"
        Me.NumericUpDown11.Size = New System.Drawing.Size(35, 26)
        Me.NumericUpDown11.TabIndex = 472
        Me.NumericUpDown11.Value = New Decimal(New Integer() {7, 0, 0, 0})
        '
        'NumericUpDown10
        '
        Me.NumericUpDown10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NumericUpDown10.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown10.Location = New System.Drawing.Point(552, 68)
        Me.NumericUpDown10.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.NumericUpDown10.Name = "NumericUpDown10"
        Me.NumericUpDown10.Size = New System.Drawing.Size(35, 26)
        Me.NumericUpDown10.TabIndex = 471
        Me.NumericUpDown10.Value = New Decimal(New Integer() {7, 0, 0, 0})
        '
        'NumericUpDown9
        '
        Me.NumericUpDown9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NumericUpDown9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown9.Location = New System.Drawing.Point(511, 68)
        Me.NumericUpDown9.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.NumericUpDown9.Name = "NumericUpDown9"
        Me.NumericUpDown9.Size = New System.Drawing.Size(35, 26)
        Me.NumericUpDown9.TabIndex = 470
        Me.NumericUpDown9.Value = New Decimal(New Integer() {7, 0, 0, 0})
        '
        'NumericUpDown8
        '
        Me.NumericUpDown8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NumericUpDown8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown8.Location = New System.Drawing.Point(472, 68)
        Me.NumericUpDown8.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.NumericUpDown8.Name = "NumericUpDown8"
        Me.NumericUpDown8.Size = New System.Drawing.Size(35, 26)
        Me.NumericUpDown8.TabIndex = 469
        Me.NumericUpDown8.Value = New Decimal(New Integer() {7, 0, 0, 0})
        '
        'NumericUpDown7
        '
        Me.NumericUpDown7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NumericUpDown7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown7.Location = New System.Drawing.Point(431, 68)
        Me.NumericUpDown7.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.NumericUpDown7.Name = "NumericUpDown7"
        Me.NumericUpDown7.Size = New System.Drawing.Size(35, 26)
        Me.NumericUpDown7.TabIndex = 468
        Me.NumericUpDown7.Value = New Decimal(New Integer() {7, 0, 0, 0})
        '
        'NumericUpDown6
        '
        Me.NumericUpDown6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NumericUpDown6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown6.Location = New System.Drawing.Point(390, 68)
        Me.NumericUpDown6.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.NumericUpDown6.Name = "NumericUpDown6"
        Me.NumericUpDown6.Size = New System.Drawing.Size(35, 26)
        Me.NumericUpDown6.TabIndex = 467
        Me.NumericUpDown6.Value = New Decimal(New Integer() {7, 0, 0, 0})
        '
        'NumericUpDown5
        '
        Me.NumericUpDown5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NumericUpDown5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown5.Location = New System.Drawing.Point(349, 68)
        Me.NumericUpDown5.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.NumericUpDown5.Name = "NumericUpDown5"
        Me.NumericUpDown5.Size = New System.Drawing.Size(35, 26)
        Me.NumericUpDown5.TabIndex = 466
        Me.NumericUpDown5.Value = New Decimal(New Integer() {7, 0, 0, 0})
        '
        'TextBox343
        '
        Me.TextBox343.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox343.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox343.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox343.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox343.ForeColor = System.Drawing.Color.White
        Me.TextBox343.Location = New System.Drawing.Point(673, 38)
        Me.TextBox343.Name = "TextBox343"
        Me.TextBox343.Size = New System.Drawing.Size(24, 23)
        Me.TextBox343.TabIndex = 465
        Me.TextBox343.Text = "9"
        Me.TextBox343.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox344
        '
        Me.TextBox344.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox344.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox344.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox344.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox344.ForeColor = System.Drawing.Color.White
        Me.TextBox344.Location = New System.Drawing.Point(633, 38)
        Me.TextBox344.Name = "TextBox344"
        Me.TextBox344.Size = New System.Drawing.Size(24, 23)
        Me.TextBox344.TabIndex = 464
        Me.TextBox344.Text = "8"
        Me.TextBox344.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox345
        '
        Me.TextBox345.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox345.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox345.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox345.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox345.ForeColor = System.Drawing.Color.White
        Me.TextBox345.Location = New System.Drawing.Point(593, 38)
        Me.TextBox345.Name = "TextBox345"
        Me.TextBox345.Size = New System.Drawing.Size(24, 23)
        Me.TextBox345.TabIndex = 463
        Me.TextBox345.Text = "7"
        Me.TextBox345.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox346
        '
        Me.TextBox346.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox346.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox346.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox346.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox346.ForeColor = System.Drawing.Color.White
        Me.TextBox346.Location = New System.Drawing.Point(552, 38)
        Me.TextBox346.Name = "TextBox346"
        Me.TextBox346.Size = New System.Drawing.Size(24, 23)
        Me.TextBox346.TabIndex = 462
        Me.TextBox346.Text = "6"
        Me.TextBox346.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox347
        '
        Me.TextBox347.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox347.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox347.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox347.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox347.ForeColor = System.Drawing.Color.White
        Me.TextBox347.Location = New System.Drawing.Point(511, 38)
        Me.TextBox347.Name = "TextBox347"
        Me.TextBox347.Size = New System.Drawing.Size(24, 23)
        Me.TextBox347.TabIndex = 461
        Me.TextBox347.Text = "5"
        Me.TextBox347.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox348
        '
        Me.TextBox348.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox348.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox348.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox348.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox348.ForeColor = System.Drawing.Color.White
        Me.TextBox348.Location = New System.Drawing.Point(472, 38)
        Me.TextBox348.Name = "TextBox348"
        Me.TextBox348.Size = New System.Drawing.Size(24, 23)
        Me.TextBox348.TabIndex = 460
        Me.TextBox348.Text = "4"
        Me.TextBox348.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox349
        '
        Me.TextBox349.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox349.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox349.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox349.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox349.ForeColor = System.Drawing.Color.White
        Me.TextBox349.Location = New System.Drawing.Point(431, 38)
        Me.TextBox349.Name = "TextBox349"
        Me.TextBox349.Size = New System.Drawing.Size(24, 23)
        Me.TextBox349.TabIndex = 459
        Me.TextBox349.Text = "3"
        Me.TextBox349.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox350
        '
        Me.TextBox350.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox350.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox350.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox350.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox350.ForeColor = System.Drawing.Color.White
        Me.TextBox350.Location = New System.Drawing.Point(390, 38)
        Me.TextBox350.Name = "TextBox350"
        Me.TextBox350.Size = New System.Drawing.Size(24, 23)
        Me.TextBox350.TabIndex = 458
        Me.TextBox350.Text = "2"
        Me.TextBox350.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox351
        '
        Me.TextBox351.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox351.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox351.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox351.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox351.ForeColor = System.Drawing.Color.White
        Me.TextBox351.Location = New System.Drawing.Point(349, 38)
        Me.TextBox351.Name = "TextBox351"
        Me.TextBox351.Size = New System.Drawing.Size(24, 23)
        Me.TextBox351.TabIndex = 457
        Me.TextBox351.Text = "1"
        Me.TextBox351.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button15
        '
        Me.Button15.Location = New System.Drawing.Point(45, 532)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(42, 51)
        Me.Button15.TabIndex = 456
        Me.Button15.Text = "13-14 ->>"
        Me.Button15.UseVisualStyleBackColor = True
        '
        'Button14
        '
        Me.Button14.Location = New System.Drawing.Point(45, 449)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(42, 51)
        Me.Button14.TabIndex = 455
        Me.Button14.Text = "11-12 ->>"
        Me.Button14.UseVisualStyleBackColor = True
        '
        'Button13
        '
        Me.Button13.Location = New System.Drawing.Point(42, 366)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(42, 51)
        Me.Button13.TabIndex = 454
        Me.Button13.Text = "9-10 ->>"
        Me.Button13.UseVisualStyleBackColor = True
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(43, 283)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(42, 51)
        Me.Button9.TabIndex = 453
        Me.Button9.Text = "7-8 ->>"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Button10
        '
        Me.Button10.Location = New System.Drawing.Point(43, 200)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(40, 51)
        Me.Button10.TabIndex = 452
        Me.Button10.Text = "5-6 ->>"
        Me.Button10.UseVisualStyleBackColor = True
        '
        'Button11
        '
        Me.Button11.Location = New System.Drawing.Point(43, 117)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(40, 51)
        Me.Button11.TabIndex = 451
        Me.Button11.Text = "3-4 ->>"
        Me.Button11.UseVisualStyleBackColor = True
        '
        'Button12
        '
        Me.Button12.Location = New System.Drawing.Point(42, 34)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(40, 51)
        Me.Button12.TabIndex = 450
        Me.Button12.Text = "1-2 ->>"
        Me.Button12.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.Gold
        Me.Button7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button7.Location = New System.Drawing.Point(552, 537)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(160, 41)
        Me.Button7.TabIndex = 449
        Me.Button7.Text = "Einstellungen zurücksetzen"
        Me.Button7.UseVisualStyleBackColor = False
        Me.Button7.Visible = False
        '
        'Button8
        '
        Me.Button8.BackColor = System.Drawing.Color.Gold
        Me.Button8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button8.Location = New System.Drawing.Point(552, 495)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(160, 41)
        Me.Button8.TabIndex = 448
        Me.Button8.Text = "Einstellungen speichern"
        Me.Button8.UseVisualStyleBackColor = False
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(500, 212)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(35, 23)
        Me.Label5.TabIndex = 446
        Me.Label5.Text = "bis"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDown3
        '
        Me.NumericUpDown3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NumericUpDown3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown3.Location = New System.Drawing.Point(441, 209)
        Me.NumericUpDown3.Maximum = New Decimal(New Integer() {63, 0, 0, 0})
        Me.NumericUpDown3.Name = "NumericUpDown3"
        Me.NumericUpDown3.Size = New System.Drawing.Size(55, 26)
        Me.NumericUpDown3.TabIndex = 444
        Me.NumericUpDown3.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'NumericUpDown4
        '
        Me.NumericUpDown4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NumericUpDown4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown4.Location = New System.Drawing.Point(541, 209)
        Me.NumericUpDown4.Maximum = New Decimal(New Integer() {63, 0, 0, 0})
        Me.NumericUpDown4.Name = "NumericUpDown4"
        Me.NumericUpDown4.Size = New System.Drawing.Size(51, 26)
        Me.NumericUpDown4.TabIndex = 443
        Me.NumericUpDown4.Value = New Decimal(New Integer() {40, 0, 0, 0})
        '
        'TB171
        '
        Me.TB171.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB171.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB171.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB171.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB171.ForeColor = System.Drawing.Color.Black
        Me.TB171.Location = New System.Drawing.Point(294, 532)
        Me.TB171.Multiline = True
        Me.TB171.Name = "TB171"
        Me.TB171.Size = New System.Drawing.Size(22, 51)
        Me.TB171.TabIndex = 382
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
        Me.TB170.Location = New System.Drawing.Point(268, 532)
        Me.TB170.Multiline = True
        Me.TB170.Name = "TB170"
        Me.TB170.Size = New System.Drawing.Size(22, 51)
        Me.TB170.TabIndex = 381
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
        Me.TB169.Location = New System.Drawing.Point(243, 532)
        Me.TB169.Multiline = True
        Me.TB169.Name = "TB169"
        Me.TB169.Size = New System.Drawing.Size(22, 51)
        Me.TB169.TabIndex = 380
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
        Me.TB168.Location = New System.Drawing.Point(218, 532)
        Me.TB168.Multiline = True
        Me.TB168.Name = "TB168"
        Me.TB168.Size = New System.Drawing.Size(22, 51)
        Me.TB168.TabIndex = 379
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
        Me.TB167.Location = New System.Drawing.Point(193, 532)
        Me.TB167.Multiline = True
        Me.TB167.Name = "TB167"
        Me.TB167.Size = New System.Drawing.Size(22, 51)
        Me.TB167.TabIndex = 378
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
        Me.TB166.Location = New System.Drawing.Point(168, 532)
        Me.TB166.Multiline = True
        Me.TB166.Name = "TB166"
        Me.TB166.Size = New System.Drawing.Size(22, 51)
        Me.TB166.TabIndex = 377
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
        Me.TB165.Location = New System.Drawing.Point(144, 532)
        Me.TB165.Multiline = True
        Me.TB165.Name = "TB165"
        Me.TB165.Size = New System.Drawing.Size(22, 51)
        Me.TB165.TabIndex = 376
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
        Me.TB164.Location = New System.Drawing.Point(119, 532)
        Me.TB164.Multiline = True
        Me.TB164.Name = "TB164"
        Me.TB164.Size = New System.Drawing.Size(22, 51)
        Me.TB164.TabIndex = 375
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
        Me.TB163.Location = New System.Drawing.Point(93, 532)
        Me.TB163.Multiline = True
        Me.TB163.Name = "TB163"
        Me.TB163.Size = New System.Drawing.Size(22, 51)
        Me.TB163.TabIndex = 374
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
        Me.TextBox334.Location = New System.Drawing.Point(292, 506)
        Me.TextBox334.Name = "TextBox334"
        Me.TextBox334.Size = New System.Drawing.Size(24, 23)
        Me.TextBox334.TabIndex = 373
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
        Me.TextBox335.Location = New System.Drawing.Point(267, 506)
        Me.TextBox335.Name = "TextBox335"
        Me.TextBox335.Size = New System.Drawing.Size(24, 23)
        Me.TextBox335.TabIndex = 372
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
        Me.TextBox336.Location = New System.Drawing.Point(242, 506)
        Me.TextBox336.Name = "TextBox336"
        Me.TextBox336.Size = New System.Drawing.Size(24, 23)
        Me.TextBox336.TabIndex = 371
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
        Me.TextBox337.Location = New System.Drawing.Point(217, 506)
        Me.TextBox337.Name = "TextBox337"
        Me.TextBox337.Size = New System.Drawing.Size(24, 23)
        Me.TextBox337.TabIndex = 370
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
        Me.TextBox338.Location = New System.Drawing.Point(192, 506)
        Me.TextBox338.Name = "TextBox338"
        Me.TextBox338.Size = New System.Drawing.Size(24, 23)
        Me.TextBox338.TabIndex = 369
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
        Me.TextBox339.Location = New System.Drawing.Point(167, 506)
        Me.TextBox339.Name = "TextBox339"
        Me.TextBox339.Size = New System.Drawing.Size(24, 23)
        Me.TextBox339.TabIndex = 368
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
        Me.TextBox340.Location = New System.Drawing.Point(142, 506)
        Me.TextBox340.Name = "TextBox340"
        Me.TextBox340.Size = New System.Drawing.Size(24, 23)
        Me.TextBox340.TabIndex = 367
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
        Me.TextBox341.Location = New System.Drawing.Point(117, 506)
        Me.TextBox341.Name = "TextBox341"
        Me.TextBox341.Size = New System.Drawing.Size(24, 23)
        Me.TextBox341.TabIndex = 366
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
        Me.TextBox342.Location = New System.Drawing.Point(92, 506)
        Me.TextBox342.Name = "TextBox342"
        Me.TextBox342.Size = New System.Drawing.Size(24, 23)
        Me.TextBox342.TabIndex = 365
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
        Me.TB162.Location = New System.Drawing.Point(293, 449)
        Me.TB162.Multiline = True
        Me.TB162.Name = "TB162"
        Me.TB162.Size = New System.Drawing.Size(22, 51)
        Me.TB162.TabIndex = 364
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
        Me.TB161.Location = New System.Drawing.Point(267, 449)
        Me.TB161.Multiline = True
        Me.TB161.Name = "TB161"
        Me.TB161.Size = New System.Drawing.Size(22, 51)
        Me.TB161.TabIndex = 363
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
        Me.TB160.Location = New System.Drawing.Point(242, 449)
        Me.TB160.Multiline = True
        Me.TB160.Name = "TB160"
        Me.TB160.Size = New System.Drawing.Size(22, 51)
        Me.TB160.TabIndex = 362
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
        Me.TB159.Location = New System.Drawing.Point(217, 449)
        Me.TB159.Multiline = True
        Me.TB159.Name = "TB159"
        Me.TB159.Size = New System.Drawing.Size(22, 51)
        Me.TB159.TabIndex = 361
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
        Me.TB158.Location = New System.Drawing.Point(192, 449)
        Me.TB158.Multiline = True
        Me.TB158.Name = "TB158"
        Me.TB158.Size = New System.Drawing.Size(22, 51)
        Me.TB158.TabIndex = 360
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
        Me.TB157.Location = New System.Drawing.Point(167, 449)
        Me.TB157.Multiline = True
        Me.TB157.Name = "TB157"
        Me.TB157.Size = New System.Drawing.Size(22, 51)
        Me.TB157.TabIndex = 359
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
        Me.TB156.Location = New System.Drawing.Point(143, 449)
        Me.TB156.Multiline = True
        Me.TB156.Name = "TB156"
        Me.TB156.Size = New System.Drawing.Size(22, 51)
        Me.TB156.TabIndex = 358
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
        Me.TB155.Location = New System.Drawing.Point(118, 449)
        Me.TB155.Multiline = True
        Me.TB155.Name = "TB155"
        Me.TB155.Size = New System.Drawing.Size(22, 51)
        Me.TB155.TabIndex = 357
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
        Me.TB154.Location = New System.Drawing.Point(92, 449)
        Me.TB154.Multiline = True
        Me.TB154.Name = "TB154"
        Me.TB154.Size = New System.Drawing.Size(22, 51)
        Me.TB154.TabIndex = 356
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
        Me.TextBox316.Location = New System.Drawing.Point(291, 423)
        Me.TextBox316.Name = "TextBox316"
        Me.TextBox316.Size = New System.Drawing.Size(24, 23)
        Me.TextBox316.TabIndex = 355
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
        Me.TextBox317.Location = New System.Drawing.Point(266, 423)
        Me.TextBox317.Name = "TextBox317"
        Me.TextBox317.Size = New System.Drawing.Size(24, 23)
        Me.TextBox317.TabIndex = 354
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
        Me.TextBox318.Location = New System.Drawing.Point(241, 423)
        Me.TextBox318.Name = "TextBox318"
        Me.TextBox318.Size = New System.Drawing.Size(24, 23)
        Me.TextBox318.TabIndex = 353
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
        Me.TextBox319.Location = New System.Drawing.Point(216, 423)
        Me.TextBox319.Name = "TextBox319"
        Me.TextBox319.Size = New System.Drawing.Size(24, 23)
        Me.TextBox319.TabIndex = 352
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
        Me.TextBox320.Location = New System.Drawing.Point(191, 423)
        Me.TextBox320.Name = "TextBox320"
        Me.TextBox320.Size = New System.Drawing.Size(24, 23)
        Me.TextBox320.TabIndex = 351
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
        Me.TextBox321.Location = New System.Drawing.Point(166, 423)
        Me.TextBox321.Name = "TextBox321"
        Me.TextBox321.Size = New System.Drawing.Size(24, 23)
        Me.TextBox321.TabIndex = 350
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
        Me.TextBox322.Location = New System.Drawing.Point(141, 423)
        Me.TextBox322.Name = "TextBox322"
        Me.TextBox322.Size = New System.Drawing.Size(24, 23)
        Me.TextBox322.TabIndex = 349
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
        Me.TextBox323.Location = New System.Drawing.Point(116, 423)
        Me.TextBox323.Name = "TextBox323"
        Me.TextBox323.Size = New System.Drawing.Size(24, 23)
        Me.TextBox323.TabIndex = 348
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
        Me.TextBox324.Location = New System.Drawing.Point(91, 423)
        Me.TextBox324.Name = "TextBox324"
        Me.TextBox324.Size = New System.Drawing.Size(24, 23)
        Me.TextBox324.TabIndex = 347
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
        Me.TB153.Location = New System.Drawing.Point(293, 366)
        Me.TB153.Multiline = True
        Me.TB153.Name = "TB153"
        Me.TB153.Size = New System.Drawing.Size(22, 51)
        Me.TB153.TabIndex = 346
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
        Me.TB152.Location = New System.Drawing.Point(267, 366)
        Me.TB152.Multiline = True
        Me.TB152.Name = "TB152"
        Me.TB152.Size = New System.Drawing.Size(22, 51)
        Me.TB152.TabIndex = 345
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
        Me.TB151.Location = New System.Drawing.Point(242, 366)
        Me.TB151.Multiline = True
        Me.TB151.Name = "TB151"
        Me.TB151.Size = New System.Drawing.Size(22, 51)
        Me.TB151.TabIndex = 344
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
        Me.TB150.Location = New System.Drawing.Point(217, 366)
        Me.TB150.Multiline = True
        Me.TB150.Name = "TB150"
        Me.TB150.Size = New System.Drawing.Size(22, 51)
        Me.TB150.TabIndex = 343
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
        Me.TB149.Location = New System.Drawing.Point(192, 366)
        Me.TB149.Multiline = True
        Me.TB149.Name = "TB149"
        Me.TB149.Size = New System.Drawing.Size(22, 51)
        Me.TB149.TabIndex = 342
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
        Me.TB148.Location = New System.Drawing.Point(167, 366)
        Me.TB148.Multiline = True
        Me.TB148.Name = "TB148"
        Me.TB148.Size = New System.Drawing.Size(22, 51)
        Me.TB148.TabIndex = 341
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
        Me.TB147.Location = New System.Drawing.Point(143, 366)
        Me.TB147.Multiline = True
        Me.TB147.Name = "TB147"
        Me.TB147.Size = New System.Drawing.Size(22, 51)
        Me.TB147.TabIndex = 340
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
        Me.TB146.Location = New System.Drawing.Point(118, 366)
        Me.TB146.Multiline = True
        Me.TB146.Name = "TB146"
        Me.TB146.Size = New System.Drawing.Size(22, 51)
        Me.TB146.TabIndex = 339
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
        Me.TB145.Location = New System.Drawing.Point(92, 366)
        Me.TB145.Multiline = True
        Me.TB145.Name = "TB145"
        Me.TB145.Size = New System.Drawing.Size(22, 51)
        Me.TB145.TabIndex = 338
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
        Me.TextBox298.Location = New System.Drawing.Point(291, 340)
        Me.TextBox298.Name = "TextBox298"
        Me.TextBox298.Size = New System.Drawing.Size(24, 23)
        Me.TextBox298.TabIndex = 337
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
        Me.TextBox299.Location = New System.Drawing.Point(266, 340)
        Me.TextBox299.Name = "TextBox299"
        Me.TextBox299.Size = New System.Drawing.Size(24, 23)
        Me.TextBox299.TabIndex = 336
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
        Me.TextBox300.Location = New System.Drawing.Point(241, 340)
        Me.TextBox300.Name = "TextBox300"
        Me.TextBox300.Size = New System.Drawing.Size(24, 23)
        Me.TextBox300.TabIndex = 335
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
        Me.TextBox301.Location = New System.Drawing.Point(216, 340)
        Me.TextBox301.Name = "TextBox301"
        Me.TextBox301.Size = New System.Drawing.Size(24, 23)
        Me.TextBox301.TabIndex = 334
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
        Me.TextBox302.Location = New System.Drawing.Point(191, 340)
        Me.TextBox302.Name = "TextBox302"
        Me.TextBox302.Size = New System.Drawing.Size(24, 23)
        Me.TextBox302.TabIndex = 333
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
        Me.TextBox303.Location = New System.Drawing.Point(166, 340)
        Me.TextBox303.Name = "TextBox303"
        Me.TextBox303.Size = New System.Drawing.Size(24, 23)
        Me.TextBox303.TabIndex = 332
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
        Me.TextBox304.Location = New System.Drawing.Point(141, 340)
        Me.TextBox304.Name = "TextBox304"
        Me.TextBox304.Size = New System.Drawing.Size(24, 23)
        Me.TextBox304.TabIndex = 331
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
        Me.TextBox305.Location = New System.Drawing.Point(116, 340)
        Me.TextBox305.Name = "TextBox305"
        Me.TextBox305.Size = New System.Drawing.Size(24, 23)
        Me.TextBox305.TabIndex = 330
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
        Me.TextBox306.Location = New System.Drawing.Point(91, 340)
        Me.TextBox306.Name = "TextBox306"
        Me.TextBox306.Size = New System.Drawing.Size(24, 23)
        Me.TextBox306.TabIndex = 329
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
        Me.TB144.Location = New System.Drawing.Point(292, 283)
        Me.TB144.Multiline = True
        Me.TB144.Name = "TB144"
        Me.TB144.Size = New System.Drawing.Size(22, 51)
        Me.TB144.TabIndex = 328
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
        Me.TB143.Location = New System.Drawing.Point(266, 283)
        Me.TB143.Multiline = True
        Me.TB143.Name = "TB143"
    End Sub

End Class
