Partial Class D_3er_Block_Summe
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Me.TabPage4.Controls.Add(Me.TextBox112)
        Me.TabPage4.Controls.Add(Me.TextBox113)
        Me.TabPage4.Controls.Add(Me.TextBox114)
        Me.TabPage4.Controls.Add(Me.TextBox115)
        Me.TabPage4.Controls.Add(Me.TextBox116)
        Me.TabPage4.Controls.Add(Me.TextBox117)
        Me.TabPage4.Controls.Add(Me.TB2_144)
        Me.TabPage4.Controls.Add(Me.TB2_143)
        Me.TabPage4.Controls.Add(Me.TB2_142)
        Me.TabPage4.Controls.Add(Me.TB2_141)
        Me.TabPage4.Controls.Add(Me.TB2_140)
        Me.TabPage4.Controls.Add(Me.TB2_139)
        Me.TabPage4.Controls.Add(Me.TB2_138)
        Me.TabPage4.Controls.Add(Me.TB2_137)
        Me.TabPage4.Controls.Add(Me.TB2_136)
        Me.TabPage4.Controls.Add(Me.TextBox127)
        Me.TabPage4.Controls.Add(Me.TextBox128)
        Me.TabPage4.Controls.Add(Me.TextBox129)
        Me.TabPage4.Controls.Add(Me.TextBox130)
        Me.TabPage4.Controls.Add(Me.TextBox131)
        Me.TabPage4.Controls.Add(Me.TextBox132)
        Me.TabPage4.Controls.Add(Me.TextBox133)
        Me.TabPage4.Controls.Add(Me.TextBox134)
        Me.TabPage4.Controls.Add(Me.TextBox135)
        Me.TabPage4.Controls.Add(Me.TB2_135)
        Me.TabPage4.Controls.Add(Me.TB2_134)
        Me.TabPage4.Controls.Add(Me.TB2_133)
        Me.TabPage4.Controls.Add(Me.TB2_132)
        Me.TabPage4.Controls.Add(Me.TB2_131)
        Me.TabPage4.Controls.Add(Me.TB2_130)
        Me.TabPage4.Controls.Add(Me.TB2_129)
        Me.TabPage4.Controls.Add(Me.TB2_128)
        Me.TabPage4.Controls.Add(Me.TB2_127)
        Me.TabPage4.Controls.Add(Me.TextBox172)
        Me.TabPage4.Controls.Add(Me.TextBox173)
        Me.TabPage4.Controls.Add(Me.TextBox174)
        Me.TabPage4.Controls.Add(Me.TextBox175)
        Me.TabPage4.Controls.Add(Me.TextBox176)
        Me.TabPage4.Controls.Add(Me.TextBox177)
        Me.TabPage4.Controls.Add(Me.TextBox178)
        Me.TabPage4.Controls.Add(Me.TextBox179)
        Me.TabPage4.Controls.Add(Me.TextBox180)
        Me.TabPage4.Controls.Add(Me.TB2_126)
        Me.TabPage4.Controls.Add(Me.TB2_125)
        Me.TabPage4.Controls.Add(Me.TB2_124)
        Me.TabPage4.Controls.Add(Me.TB2_123)
        Me.TabPage4.Controls.Add(Me.TB2_122)
        Me.TabPage4.Controls.Add(Me.TB2_121)
        Me.TabPage4.Controls.Add(Me.TB2_120)
        Me.TabPage4.Controls.Add(Me.TB2_119)
        Me.TabPage4.Controls.Add(Me.TB2_118)
        Me.TabPage4.Controls.Add(Me.TextBox217)
        Me.TabPage4.Controls.Add(Me.TextBox218)
        Me.TabPage4.Controls.Add(Me.TextBox219)
        Me.TabPage4.Controls.Add(Me.TextBox220)
        Me.TabPage4.Controls.Add(Me.TextBox221)
        Me.TabPage4.Controls.Add(Me.TextBox222)
        Me.TabPage4.Controls.Add(Me.TextBox223)
        Me.TabPage4.Controls.Add(Me.TextBox224)
        Me.TabPage4.Controls.Add(Me.TextBox225)
        Me.TabPage4.Controls.Add(Me.TB2_117)
        Me.TabPage4.Controls.Add(Me.TB2_116)
        Me.TabPage4.Controls.Add(Me.TB2_115)
        Me.TabPage4.Controls.Add(Me.TB2_114)
        Me.TabPage4.Controls.Add(Me.TB2_113)
        Me.TabPage4.Controls.Add(Me.TB2_112)
        Me.TabPage4.Controls.Add(Me.TB2_111)
        Me.TabPage4.Controls.Add(Me.TB2_110)
        Me.TabPage4.Controls.Add(Me.TB2_109)
        Me.TabPage4.Controls.Add(Me.TextBox253)
        Me.TabPage4.Controls.Add(Me.TextBox254)
        Me.TabPage4.Controls.Add(Me.TextBox255)
        Me.TabPage4.Controls.Add(Me.TextBox256)
        Me.TabPage4.Controls.Add(Me.TextBox257)
        Me.TabPage4.Controls.Add(Me.TextBox258)
        Me.TabPage4.Controls.Add(Me.TextBox259)
        Me.TabPage4.Controls.Add(Me.TextBox260)
        Me.TabPage4.Controls.Add(Me.TextBox261)
        Me.TabPage4.Controls.Add(Me.Label25)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(727, 588)
        Me.TabPage4.TabIndex = 4
        Me.TabPage4.Text = "2er Blöcke ungerade"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'NumericUpDown30
        '
        Me.NumericUpDown30.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NumericUpDown30.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown30.Location = New System.Drawing.Point(515, 260)
        Me.NumericUpDown30.Maximum = New Decimal(New Integer() {63, 0, 0, 0})
        Me.NumericUpDown30.Name = "NumericUpDown30"
        Me.NumericUpDown30.Size = New System.Drawing.Size(55, 26)
        Me.NumericUpDown30.TabIndex = 1029
        Me.NumericUpDown30.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'NumericUpDown32
        '
        Me.NumericUpDown32.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NumericUpDown32.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown32.Location = New System.Drawing.Point(515, 297)
        Me.NumericUpDown32.Maximum = New Decimal(New Integer() {63, 0, 0, 0})
        Me.NumericUpDown32.Name = "NumericUpDown32"
        Me.NumericUpDown32.Size = New System.Drawing.Size(55, 26)
        Me.NumericUpDown32.TabIndex = 1030
        Me.NumericUpDown32.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'CheckBox12
        '
        Me.CheckBox12.AutoSize = True
        Me.CheckBox12.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox12.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox12.Location = New System.Drawing.Point(335, 263)
        Me.CheckBox12.Name = "CheckBox12"
        Me.CheckBox12.Size = New System.Drawing.Size(171, 24)
        Me.CheckBox12.TabIndex = 1028
        Me.CheckBox12.Text = "Summe aussondern"
        Me.CheckBox12.UseVisualStyleBackColor = False
        '
        'CheckBox13
        '
        Me.CheckBox13.AutoSize = True
        Me.CheckBox13.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox13.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox13.Location = New System.Drawing.Point(335, 299)
        Me.CheckBox13.Name = "CheckBox13"
        Me.CheckBox13.Size = New System.Drawing.Size(171, 24)
        Me.CheckBox13.TabIndex = 1027
        Me.CheckBox13.Text = "Summe aussondern"
        Me.CheckBox13.UseVisualStyleBackColor = False
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label14.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.White
        Me.Label14.Location = New System.Drawing.Point(332, 11)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(362, 23)
        Me.Label14.TabIndex = 633
        Me.Label14.Text = "Maximale Anzahl der einzelnen Paare"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDown2_13
        '
        Me.NumericUpDown2_13.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NumericUpDown2_13.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown2_13.Location = New System.Drawing.Point(659, 67)
        Me.NumericUpDown2_13.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.NumericUpDown2_13.Name = "NumericUpDown2_13"
        Me.NumericUpDown2_13.Size = New System.Drawing.Size(35, 26)
        Me.NumericUpDown2_13.TabIndex = 632
        Me.NumericUpDown2_13.Value = New Decimal(New Integer() {7, 0, 0, 0})
        '
        'NumericUpDown2_12
        '
        Me.NumericUpDown2_12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NumericUpDown2_12.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown2_12.Location = New System.Drawing.Point(619, 67)
        Me.NumericUpDown2_12.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.NumericUpDown2_12.Name = "NumericUpDown2_12"
        Me.NumericUpDown2_12.Size = New System.Drawing.Size(35, 26)
        Me.NumericUpDown2_12.TabIndex = 631
        Me.NumericUpDown2_12.Value = New Decimal(New Integer() {7, 0, 0, 0})
        '
        'NumericUpDown2_11
        '
        Me.NumericUpDown2_11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NumericUpDown2_11.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown2_11.Location = New System.Drawing.Point(579, 67)
        Me.NumericUpDown2_11.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.NumericUpDown2_11.Name = "NumericUpDown2_11"
        Me.NumericUpDown2_11.Size = New System.Drawing.Size(35, 26)
        Me.NumericUpDown2_11.TabIndex = 630
        Me.NumericUpDown2_11.Value = New Decimal(New Integer() {7, 0, 0, 0})
        '
        'NumericUpDown2_10
        '
        Me.NumericUpDown2_10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NumericUpDown2_10.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown2_10.Location = New System.Drawing.Point(538, 67)
        Me.NumericUpDown2_10.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.NumericUpDown2_10.Name = "NumericUpDown2_10"
        Me.NumericUpDown2_10.Size = New System.Drawing.Size(35, 26)
        Me.NumericUpDown2_10.TabIndex = 629
        Me.NumericUpDown2_10.Value = New Decimal(New Integer() {7, 0, 0, 0})
        '
        'NumericUpDown2_9
        '
        Me.NumericUpDown2_9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NumericUpDown2_9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown2_9.Location = New System.Drawing.Point(497, 67)
        Me.NumericUpDown2_9.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.NumericUpDown2_9.Name = "NumericUpDown2_9"
        Me.NumericUpDown2_9.Size = New System.Drawing.Size(35, 26)
        Me.NumericUpDown2_9.TabIndex = 628
        Me.NumericUpDown2_9.Value = New Decimal(New Integer() {7, 0, 0, 0})
        '
        'NumericUpDown2_8
        '
        Me.NumericUpDown2_8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NumericUpDown2_8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown2_8.Location = New System.Drawing.Point(458, 67)
        Me.NumericUpDown2_8.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.NumericUpDown2_8.Name = "NumericUpDown2_8"
        Me.NumericUpDown2_8.Size = New System.Drawing.Size(35, 26)
        Me.NumericUpDown2_8.TabIndex = 627
        Me.NumericUpDown2_8.Value = New Decimal(New Integer() {7, 0, 0, 0})
        '
        'NumericUpDown2_7
        '
        Me.NumericUpDown2_7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NumericUpDown2_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown2_7.Location = New System.Drawing.Point(417, 67)
        Me.NumericUpDown2_7.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.NumericUpDown2_7.Name = "NumericUpDown2_7"
        Me.NumericUpDown2_7.Size = New System.Drawing.Size(35, 26)
        Me.NumericUpDown2_7.TabIndex = 626
        Me.NumericUpDown2_7.Value = New Decimal(New Integer() {7, 0, 0, 0})
        '
        'NumericUpDown2_6
        '
        Me.NumericUpDown2_6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NumericUpDown2_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown2_6.Location = New System.Drawing.Point(376, 67)
        Me.NumericUpDown2_6.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.NumericUpDown2_6.Name = "NumericUpDown2_6"
        Me.NumericUpDown2_6.Size = New System.Drawing.Size(35, 26)
        Me.NumericUpDown2_6.TabIndex = 625
        Me.NumericUpDown2_6.Value = New Decimal(New Integer() {7, 0, 0, 0})
        '
        'NumericUpDown2_5
        '
        Me.NumericUpDown2_5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NumericUpDown2_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown2_5.Location = New System.Drawing.Point(335, 67)
        Me.NumericUpDown2_5.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.NumericUpDown2_5.Name = "NumericUpDown2_5"
        Me.NumericUpDown2_5.Size = New System.Drawing.Size(35, 26)
        Me.NumericUpDown2_5.TabIndex = 624
        Me.NumericUpDown2_5.Value = New Decimal(New Integer() {7, 0, 0, 0})
        '
        'TextBox28
        '
        Me.TextBox28.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox28.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox28.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox28.ForeColor = System.Drawing.Color.White
        Me.TextBox28.Location = New System.Drawing.Point(659, 37)
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Size = New System.Drawing.Size(24, 23)
        Me.TextBox28.TabIndex = 623
        Me.TextBox28.Text = "9"
        Me.TextBox28.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox29
        '
        Me.TextBox29.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox29.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox29.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox29.ForeColor = System.Drawing.Color.White
        Me.TextBox29.Location = New System.Drawing.Point(619, 37)
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New System.Drawing.Size(24, 23)
        Me.TextBox29.TabIndex = 622
        Me.TextBox29.Text = "8"
        Me.TextBox29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox30
        '
        Me.TextBox30.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox30.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox30.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox30.ForeColor = System.Drawing.Color.White
        Me.TextBox30.Location = New System.Drawing.Point(579, 37)
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Size = New System.Drawing.Size(24, 23)
        Me.TextBox30.TabIndex = 621
        Me.TextBox30.Text = "7"
        Me.TextBox30.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox31
        '
        Me.TextBox31.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox31.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox31.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox31.ForeColor = System.Drawing.Color.White
        Me.TextBox31.Location = New System.Drawing.Point(538, 37)
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Size = New System.Drawing.Size(24, 23)
        Me.TextBox31.TabIndex = 620
        Me.TextBox31.Text = "6"
        Me.TextBox31.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox32
        '
        Me.TextBox32.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox32.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox32.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox32.ForeColor = System.Drawing.Color.White
        Me.TextBox32.Location = New System.Drawing.Point(497, 37)
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New System.Drawing.Size(24, 23)
        Me.TextBox32.TabIndex = 619
        Me.TextBox32.Text = "5"
        Me.TextBox32.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox33
        '
        Me.TextBox33.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox33.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox33.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox33.ForeColor = System.Drawing.Color.White
        Me.TextBox33.Location = New System.Drawing.Point(458, 37)
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New System.Drawing.Size(24, 23)
        Me.TextBox33.TabIndex = 618
        Me.TextBox33.Text = "4"
        Me.TextBox33.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox34
        '
        Me.TextBox34.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox34.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox34.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox34.ForeColor = System.Drawing.Color.White
        Me.TextBox34.Location = New System.Drawing.Point(417, 37)
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Size = New System.Drawing.Size(24, 23)
        Me.TextBox34.TabIndex = 617
        Me.TextBox34.Text = "3"
        Me.TextBox34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox35
        '
        Me.TextBox35.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox35.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox35.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox35.ForeColor = System.Drawing.Color.White
        Me.TextBox35.Location = New System.Drawing.Point(376, 37)
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.Size = New System.Drawing.Size(24, 23)
        Me.TextBox35.TabIndex = 616
        Me.TextBox35.Text = "2"
        Me.TextBox35.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox36
        '
        Me.TextBox36.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox36.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox36.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox36.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox36.ForeColor = System.Drawing.Color.White
        Me.TextBox36.Location = New System.Drawing.Point(335, 37)
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.Size = New System.Drawing.Size(24, 23)
        Me.TextBox36.TabIndex = 615
        Me.TextBox36.Text = "1"
        Me.TextBox36.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button2_15
        '
        Me.Button2_15.Location = New System.Drawing.Point(31, 531)
        Me.Button2_15.Name = "Button2_15"
        Me.Button2_15.Size = New System.Drawing.Size(42, 51)
        Me.Button2_15.TabIndex = 614
        Me.Button2_15.Text = "14-15 ->>"
        Me.Button2_15.UseVisualStyleBackColor = True
        Me.Button2_15.Visible = False
        '
        'Button2_14
        '
        Me.Button2_14.Location = New System.Drawing.Point(31, 448)
        Me.Button2_14.Name = "Button2_14"
        Me.Button2_14.Size = New System.Drawing.Size(42, 51)
        Me.Button2_14.TabIndex = 613
        Me.Button2_14.Text = "12-13 ->>"
        Me.Button2_14.UseVisualStyleBackColor = True
        '
        'Button2_13
        '
        Me.Button2_13.Location = New System.Drawing.Point(28, 365)
        Me.Button2_13.Name = "Button2_13"
        Me.Button2_13.Size = New System.Drawing.Size(42, 51)
        Me.Button2_13.TabIndex = 612
        Me.Button2_13.Text = "10-11 ->>"
        Me.Button2_13.UseVisualStyleBackColor = True
        '
        'Button2_9
        '
        Me.Button2_9.Location = New System.Drawing.Point(29, 282)
        Me.Button2_9.Name = "Button2_9"
        Me.Button2_9.Size = New System.Drawing.Size(42, 51)
        Me.Button2_9.TabIndex = 611
        Me.Button2_9.Text = "8-9 ->>"
        Me.Button2_9.UseVisualStyleBackColor = True
        '
        'Button2_10
        '
        Me.Button2_10.Location = New System.Drawing.Point(29, 199)
        Me.Button2_10.Name = "Button2_10"
        Me.Button2_10.Size = New System.Drawing.Size(40, 51)
        Me.Button2_10.TabIndex = 610
        Me.Button2_10.Text = "6-7 ->>"
        Me.Button2_10.UseVisualStyleBackColor = True
        '
        'Button2_11
        '
        Me.Button2_11.Location = New System.Drawing.Point(29, 116)
        Me.Button2_11.Name = "Button2_11"
        Me.Button2_11.Size = New System.Drawing.Size(40, 51)
        Me.Button2_11.TabIndex = 609
        Me.Button2_11.Text = "4-5 ->>"
        Me.Button2_11.UseVisualStyleBackColor = True
        '
        'Button2_12
        '
        Me.Button2_12.Location = New System.Drawing.Point(28, 33)
        Me.Button2_12.Name = "Button2_12"
        Me.Button2_12.Size = New System.Drawing.Size(40, 51)
        Me.Button2_12.TabIndex = 608
        Me.Button2_12.Text = "2-3 ->>"
        Me.Button2_12.UseVisualStyleBackColor = True
        '
        'Button2_7
        '
        Me.Button2_7.BackColor = System.Drawing.Color.Gold
        Me.Button2_7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2_7.Location = New System.Drawing.Point(538, 536)
        Me.Button2_7.Name = "Button2_7"
        Me.Button2_7.Size = New System.Drawing.Size(160, 41)
        Me.Button2_7.TabIndex = 607
        Me.Button2_7.Text = "Einstellungen zurücksetzen"
        Me.Button2_7.UseVisualStyleBackColor = False
        Me.Button2_7.Visible = False
        '
        'Button2_8
        '
        Me.Button2_8.BackColor = System.Drawing.Color.Gold
        Me.Button2_8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2_8.Location = New System.Drawing.Point(538, 494)
        Me.Button2_8.Name = "Button2_8"
        Me.Button2_8.Size = New System.Drawing.Size(160, 41)
        Me.Button2_8.TabIndex = 606
        Me.Button2_8.Text = "Einstellungen speichern"
        Me.Button2_8.UseVisualStyleBackColor = False
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(486, 211)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(35, 23)
        Me.Label22.TabIndex = 604
        Me.Label22.Text = "bis"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDown2_3
        '
        Me.NumericUpDown2_3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NumericUpDown2_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown2_3.Location = New System.Drawing.Point(427, 208)
        Me.NumericUpDown2_3.Maximum = New Decimal(New Integer() {63, 0, 0, 0})
        Me.NumericUpDown2_3.Name = "NumericUpDown2_3"
        Me.NumericUpDown2_3.Size = New System.Drawing.Size(55, 26)
        Me.NumericUpDown2_3.TabIndex = 603
        Me.NumericUpDown2_3.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'NumericUpDown2_4
        '
        Me.NumericUpDown2_4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NumericUpDown2_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown2_4.Location = New System.Drawing.Point(527, 208)
        Me.NumericUpDown2_4.Maximum = New Decimal(New Integer() {63, 0, 0, 0})
        Me.NumericUpDown2_4.Name = "NumericUpDown2_4"
        Me.NumericUpDown2_4.Size = New System.Drawing.Size(51, 26)
        Me.NumericUpDown2_4.TabIndex = 602
        Me.NumericUpDown2_4.Value = New Decimal(New Integer() {40, 0, 0, 0})
        '
        'TB2_171
        '
        Me.TB2_171.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB2_171.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB2_171.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB2_171.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB2_171.ForeColor = System.Drawing.Color.Black
        Me.TB2_171.Location = New System.Drawing.Point(280, 531)
        Me.TB2_171.Multiline = True
        Me.TB2_171.Name = "TB2_171"
        Me.TB2_171.Size = New System.Drawing.Size(22, 51)
        Me.TB2_171.TabIndex = 601
        Me.TB2_171.Tag = "569"
        Me.TB2_171.Text = "22"
        Me.TB2_171.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TB2_171.Visible = False
        '
        'TB2_170
        '
        Me.TB2_170.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB2_170.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB2_170.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB2_170.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB2_170.ForeColor = System.Drawing.Color.Black
        Me.TB2_170.Location = New System.Drawing.Point(254, 531)
        Me.TB2_170.Multiline = True
        Me.TB2_170.Name = "TB2_170"
        Me.TB2_170.Size = New System.Drawing.Size(22, 51)
        Me.TB2_170.TabIndex = 600
        Me.TB2_170.Tag = "568"
        Me.TB2_170.Text = "20"
        Me.TB2_170.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TB2_170.Visible = False
        '
        'TB2_169
        '
        Me.TB2_169.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB2_169.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB2_169.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB2_169.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB2_169.ForeColor = System.Drawing.Color.Black
        Me.TB2_169.Location = New System.Drawing.Point(229, 531)
        Me.TB2_169.Multiline = True
        Me.TB2_169.Name = "TB2_169"
        Me.TB2_169.Size = New System.Drawing.Size(22, 51)
        Me.TB2_169.TabIndex = 599
        Me.TB2_169.Tag = "567"
        Me.TB2_169.Text = "21"
        Me.TB2_169.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TB2_169.Visible = False
        '
        'TB2_168
        '
        Me.TB2_168.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB2_168.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB2_168.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB2_168.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB2_168.ForeColor = System.Drawing.Color.Black
        Me.TB2_168.Location = New System.Drawing.Point(204, 531)
        Me.TB2_168.Multiline = True
        Me.TB2_168.Name = "TB2_168"
        Me.TB2_168.Size = New System.Drawing.Size(22, 51)
        Me.TB2_168.TabIndex = 598
        Me.TB2_168.Tag = "566"
        Me.TB2_168.Text = "02"
        Me.TB2_168.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TB2_168.Visible = False
        '
        'TB2_167
        '
        Me.TB2_167.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB2_167.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB2_167.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB2_167.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB2_167.ForeColor = System.Drawing.Color.Black
        Me.TB2_167.Location = New System.Drawing.Point(179, 531)
        Me.TB2_167.Multiline = True
        Me.TB2_167.Name = "TB2_167"
        Me.TB2_167.Size = New System.Drawing.Size(22, 51)
        Me.TB2_167.TabIndex = 597
        Me.TB2_167.Tag = "565"
        Me.TB2_167.Text = "00"
        Me.TB2_167.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TB2_167.Visible = False
        '
        'TB2_166
        '
        Me.TB2_166.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB2_166.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB2_166.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB2_166.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB2_166.ForeColor = System.Drawing.Color.Black
        Me.TB2_166.Location = New System.Drawing.Point(154, 531)
        Me.TB2_166.Multiline = True
        Me.TB2_166.Name = "TB2_166"
        Me.TB2_166.Size = New System.Drawing.Size(22, 51)
        Me.TB2_166.TabIndex = 596
        Me.TB2_166.Tag = "564"
        Me.TB2_166.Text = "01"
        Me.TB2_166.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TB2_166.Visible = False
        '
        'TB2_165
        '
        Me.TB2_165.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB2_165.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB2_165.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB2_165.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB2_165.ForeColor = System.Drawing.Color.Black
        Me.TB2_165.Location = New System.Drawing.Point(130, 531)
        Me.TB2_165.Multiline = True
        Me.TB2_165.Name = "TB2_165"
        Me.TB2_165.Size = New System.Drawing.Size(22, 51)
        Me.TB2_165.TabIndex = 595
        Me.TB2_165.Tag = "563"
        Me.TB2_165.Text = "12"
        Me.TB2_165.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TB2_165.Visible = False
        '
        'TB2_164
        '
        Me.TB2_164.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB2_164.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB2_164.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB2_164.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB2_164.ForeColor = System.Drawing.Color.Black
        Me.TB2_164.Location = New System.Drawing.Point(105, 531)
        Me.TB2_164.Multiline = True
        Me.TB2_164.Name = "TB2_164"
        Me.TB2_164.Size = New System.Drawing.Size(22, 51)
        Me.TB2_164.TabIndex = 594
        Me.TB2_164.Tag = "562"
        Me.TB2_164.Text = "10"
        Me.TB2_164.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TB2_164.Visible = False
        '
        'TB2_163
        '
        Me.TB2_163.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB2_163.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB2_163.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB2_163.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB2_163.ForeColor = System.Drawing.Color.Black
        Me.TB2_163.Location = New System.Drawing.Point(79, 531)
        Me.TB2_163.Multiline = True
        Me.TB2_163.Name = "TB2_163"
        Me.TB2_163.Size = New System.Drawing.Size(22, 51)
        Me.TB2_163.TabIndex = 593
        Me.TB2_163.Tag = "561"
        Me.TB2_163.Text = "11"
        Me.TB2_163.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TB2_163.Visible = False
        '
        'TextBox46
        '
        Me.TextBox46.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox46.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox46.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox46.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox46.ForeColor = System.Drawing.Color.White
        Me.TextBox46.Location = New System.Drawing.Point(278, 505)
        Me.TextBox46.Name = "TextBox46"
        Me.TextBox46.Size = New System.Drawing.Size(24, 23)
        Me.TextBox46.TabIndex = 592
        Me.TextBox46.Text = "9"
        Me.TextBox46.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox46.Visible = False
        '
        'TextBox47
        '
        Me.TextBox47.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox47.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox47.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox47.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox47.ForeColor = System.Drawing.Color.White
        Me.TextBox47.Location = New System.Drawing.Point(253, 505)
        Me.TextBox47.Name = "TextBox47"
        Me.TextBox47.Size = New System.Drawing.Size(24, 23)
        Me.TextBox47.TabIndex = 591
        Me.TextBox47.Text = "8"
        Me.TextBox47.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox47.Visible = False
        '
        'TextBox48
        '
        Me.TextBox48.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox48.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox48.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox48.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox48.ForeColor = System.Drawing.Color.White
        Me.TextBox48.Location = New System.Drawing.Point(228, 505)
        Me.TextBox48.Name = "TextBox48"
        Me.TextBox48.Size = New System.Drawing.Size(24, 23)
        Me.TextBox48.TabIndex = 590
        Me.TextBox48.Text = "7"
        Me.TextBox48.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox48.Visible = False
        '
        'TextBox49
        '
        Me.TextBox49.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox49.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox49.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox49.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox49.ForeColor = System.Drawing.Color.White
        Me.TextBox49.Location = New System.Drawing.Point(203, 505)
        Me.TextBox49.Name = "TextBox49"
        Me.TextBox49.Size = New System.Drawing.Size(24, 23)
        Me.TextBox49.TabIndex = 589
        Me.TextBox49.Text = "6"
        Me.TextBox49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox49.Visible = False
        '
        'TextBox50
        '
        Me.TextBox50.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox50.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox50.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox50.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox50.ForeColor = System.Drawing.Color.White
        Me.TextBox50.Location = New System.Drawing.Point(178, 505)
        Me.TextBox50.Name = "TextBox50"
        Me.TextBox50.Size = New System.Drawing.Size(24, 23)
        Me.TextBox50.TabIndex = 588
        Me.TextBox50.Text = "5"
        Me.TextBox50.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox50.Visible = False
        '
        'TextBox51
        '
        Me.TextBox51.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox51.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox51.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox51.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox51.ForeColor = System.Drawing.Color.White
        Me.TextBox51.Location = New System.Drawing.Point(153, 505)
        Me.TextBox51.Name = "TextBox51"
        Me.TextBox51.Size = New System.Drawing.Size(24, 23)
        Me.TextBox51.TabIndex = 587
        Me.TextBox51.Text = "4"
        Me.TextBox51.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox51.Visible = False
        '
        'TextBox52
        '
        Me.TextBox52.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox52.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox52.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox52.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox52.ForeColor = System.Drawing.Color.White
        Me.TextBox52.Location = New System.Drawing.Point(128, 505)
        Me.TextBox52.Name = "TextBox52"
        Me.TextBox52.Size = New System.Drawing.Size(24, 23)
        Me.TextBox52.TabIndex = 586
        Me.TextBox52.Text = "3"
        Me.TextBox52.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox52.Visible = False
        '
        'TextBox53
        '
        Me.TextBox53.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox53.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox53.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox53.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox53.ForeColor = System.Drawing.Color.White
        Me.TextBox53.Location = New System.Drawing.Point(103, 505)
        Me.TextBox53.Name = "TextBox53"
        Me.TextBox53.Size = New System.Drawing.Size(24, 23)
        Me.TextBox53.TabIndex = 585
        Me.TextBox53.Text = "2"
        Me.TextBox53.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox53.Visible = False
        '
        'TextBox54
        '
        Me.TextBox54.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox54.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox54.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox54.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox54.ForeColor = System.Drawing.Color.White
        Me.TextBox54.Location = New System.Drawing.Point(78, 505)
        Me.TextBox54.Name = "TextBox54"
        Me.TextBox54.Size = New System.Drawing.Size(24, 23)
        Me.TextBox54.TabIndex = 584
        Me.TextBox54.Text = "1"
        Me.TextBox54.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox54.Visible = False
        '
        'TB2_162
        '
        Me.TB2_162.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB2_162.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB2_162.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB2_162.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB2_162.ForeColor = System.Drawing.Color.Black
        Me.TB2_162.Location = New System.Drawing.Point(279, 448)
        Me.TB2_162.Multiline = True
        Me.TB2_162.Name = "TB2_162"
        Me.TB2_162.Size = New System.Drawing.Size(22, 51)
        Me.TB2_162.TabIndex = 583
        Me.TB2_162.Tag = "559"
        Me.TB2_162.Text = "22"
        Me.TB2_162.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB2_161
        '
        Me.TB2_161.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB2_161.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB2_161.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB2_161.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB2_161.ForeColor = System.Drawing.Color.Black
        Me.TB2_161.Location = New System.Drawing.Point(253, 448)
        Me.TB2_161.Multiline = True
        Me.TB2_161.Name = "TB2_161"
        Me.TB2_161.Size = New System.Drawing.Size(22, 51)
        Me.TB2_161.TabIndex = 582
        Me.TB2_161.Tag = "558"
        Me.TB2_161.Text = "20"
        Me.TB2_161.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB2_160
        '
        Me.TB2_160.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB2_160.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB2_160.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB2_160.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB2_160.ForeColor = System.Drawing.Color.Black
        Me.TB2_160.Location = New System.Drawing.Point(228, 448)
        Me.TB2_160.Multiline = True
        Me.TB2_160.Name = "TB2_160"
        Me.TB2_160.Size = New System.Drawing.Size(22, 51)
        Me.TB2_160.TabIndex = 581
        Me.TB2_160.Tag = "557"
        Me.TB2_160.Text = "21"
        Me.TB2_160.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB2_159
        '
        Me.TB2_159.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB2_159.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB2_159.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB2_159.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB2_159.ForeColor = System.Drawing.Color.Black
        Me.TB2_159.Location = New System.Drawing.Point(203, 448)
        Me.TB2_159.Multiline = True
        Me.TB2_159.Name = "TB2_159"
        Me.TB2_159.Size = New System.Drawing.Size(22, 51)
        Me.TB2_159.TabIndex = 580
        Me.TB2_159.Tag = "556"
        Me.TB2_159.Text = "02"
        Me.TB2_159.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB2_158
        '
        Me.TB2_158.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB2_158.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB2_158.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB2_158.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB2_158.ForeColor = System.Drawing.Color.Black
        Me.TB2_158.Location = New System.Drawing.Point(178, 448)
        Me.TB2_158.Multiline = True
        Me.TB2_158.Name = "TB2_158"
        Me.TB2_158.Size = New System.Drawing.Size(22, 51)
        Me.TB2_158.TabIndex = 579
        Me.TB2_158.Tag = "555"
        Me.TB2_158.Text = "00"
        Me.TB2_158.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB2_157
        '
        Me.TB2_157.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB2_157.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB2_157.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB2_157.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB2_157.ForeColor = System.Drawing.Color.Black
        Me.TB2_157.Location = New System.Drawing.Point(153, 448)
        Me.TB2_157.Multiline = True
        Me.TB2_157.Name = "TB2_157"
        Me.TB2_157.Size = New System.Drawing.Size(22, 51)
        Me.TB2_157.TabIndex = 578
        Me.TB2_157.Tag = "554"
        Me.TB2_157.Text = "01"
        Me.TB2_157.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB2_156
        '
        Me.TB2_156.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB2_156.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB2_156.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB2_156.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB2_156.ForeColor = System.Drawing.Color.Black
        Me.TB2_156.Location = New System.Drawing.Point(129, 448)
        Me.TB2_156.Multiline = True
        Me.TB2_156.Name = "TB2_156"
        Me.TB2_156.Size = New System.Drawing.Size(22, 51)
        Me.TB2_156.TabIndex = 577
        Me.TB2_156.Tag = "553"
        Me.TB2_156.Text = "12"
        Me.TB2_156.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB2_155
        '
        Me.TB2_155.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB2_155.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB2_155.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB2_155.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB2_155.ForeColor = System.Drawing.Color.Black
        Me.TB2_155.Location = New System.Drawing.Point(104, 448)
        Me.TB2_155.Multiline = True
        Me.TB2_155.Name = "TB2_155"
        Me.TB2_155.Size = New System.Drawing.Size(22, 51)
        Me.TB2_155.TabIndex = 576
        Me.TB2_155.Tag = "552"
        Me.TB2_155.Text = "10"
        Me.TB2_155.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB2_154
        '
        Me.TB2_154.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB2_154.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB2_154.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB2_154.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB2_154.ForeColor = System.Drawing.Color.Black
        Me.TB2_154.Location = New System.Drawing.Point(78, 448)
        Me.TB2_154.Multiline = True
        Me.TB2_154.Name = "TB2_154"
        Me.TB2_154.Size = New System.Drawing.Size(22, 51)
        Me.TB2_154.TabIndex = 575
        Me.TB2_154.Tag = "551"
        Me.TB2_154.Text = "11"
        Me.TB2_154.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox64
        '
        Me.TextBox64.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox64.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox64.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox64.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox64.ForeColor = System.Drawing.Color.White
        Me.TextBox64.Location = New System.Drawing.Point(277, 422)
        Me.TextBox64.Name = "TextBox64"
        Me.TextBox64.Size = New System.Drawing.Size(24, 23)
        Me.TextBox64.TabIndex = 574
        Me.TextBox64.Text = "9"
        Me.TextBox64.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox65
        '
        Me.TextBox65.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox65.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox65.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox65.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox65.ForeColor = System.Drawing.Color.White
        Me.TextBox65.Location = New System.Drawing.Point(252, 422)
        Me.TextBox65.Name = "TextBox65"
        Me.TextBox65.Size = New System.Drawing.Size(24, 23)
        Me.TextBox65.TabIndex = 573
        Me.TextBox65.Text = "8"
        Me.TextBox65.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox66
        '
        Me.TextBox66.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox66.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox66.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox66.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox66.ForeColor = System.Drawing.Color.White
        Me.TextBox66.Location = New System.Drawing.Point(227, 422)
        Me.TextBox66.Name = "TextBox66"
        Me.TextBox66.Size = New System.Drawing.Size(24, 23)
        Me.TextBox66.TabIndex = 572
        Me.TextBox66.Text = "7"
        Me.TextBox66.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox67
        '
        Me.TextBox67.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox67.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox67.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox67.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox67.ForeColor = System.Drawing.Color.White
        Me.TextBox67.Location = New System.Drawing.Point(202, 422)
        Me.TextBox67.Name = "TextBox67"
        Me.TextBox67.Size = New System.Drawing.Size(24, 23)
        Me.TextBox67.TabIndex = 571
        Me.TextBox67.Text = "6"
        Me.TextBox67.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox68
        '
        Me.TextBox68.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox68.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox68.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox68.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox68.ForeColor = System.Drawing.Color.White
        Me.TextBox68.Location = New System.Drawing.Point(177, 422)
        Me.TextBox68.Name = "TextBox68"
        Me.TextBox68.Size = New System.Drawing.Size(24, 23)
        Me.TextBox68.TabIndex = 570
        Me.TextBox68.Text = "5"
        Me.TextBox68.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox69
        '
        Me.TextBox69.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox69.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox69.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox69.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox69.ForeColor = System.Drawing.Color.White
        Me.TextBox69.Location = New System.Drawing.Point(152, 422)
        Me.TextBox69.Name = "TextBox69"
        Me.TextBox69.Size = New System.Drawing.Size(24, 23)
        Me.TextBox69.TabIndex = 569
        Me.TextBox69.Text = "4"
        Me.TextBox69.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox70
        '
        Me.TextBox70.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox70.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox70.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox70.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox70.ForeColor = System.Drawing.Color.White
        Me.TextBox70.Location = New System.Drawing.Point(127, 422)
        Me.TextBox70.Name = "TextBox70"
        Me.TextBox70.Size = New System.Drawing.Size(24, 23)
        Me.TextBox70.TabIndex = 568
        Me.TextBox70.Text = "3"
        Me.TextBox70.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox71
        '
        Me.TextBox71.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox71.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox71.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox71.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox71.ForeColor = System.Drawing.Color.White
        Me.TextBox71.Location = New System.Drawing.Point(102, 422)
        Me.TextBox71.Name = "TextBox71"
        Me.TextBox71.Size = New System.Drawing.Size(24, 23)
        Me.TextBox71.TabIndex = 567
        Me.TextBox71.Text = "2"
        Me.TextBox71.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox72
        '
        Me.TextBox72.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox72.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox72.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox72.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox72.ForeColor = System.Drawing.Color.White
        Me.TextBox72.Location = New System.Drawing.Point(77, 422)
        Me.TextBox72.Name = "TextBox72"
        Me.TextBox72.Size = New System.Drawing.Size(24, 23)
        Me.TextBox72.TabIndex = 566
        Me.TextBox72.Text = "1"
        Me.TextBox72.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB2_153
        '
        Me.TB2_153.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB2_153.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB2_153.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB2_153.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB2_153.ForeColor = System.Drawing.Color.Black
        Me.TB2_153.Location = New System.Drawing.Point(279, 365)
        Me.TB2_153.Multiline = True
        Me.TB2_153.Name = "TB2_153"
        Me.TB2_153.Size = New System.Drawing.Size(22, 51)
        Me.TB2_153.TabIndex = 565
        Me.TB2_153.Tag = "549"
        Me.TB2_153.Text = "22"
        Me.TB2_153.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB2_152
        '
        Me.TB2_152.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB2_152.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB2_152.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB2_152.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB2_152.ForeColor = System.Drawing.Color.Black
        Me.TB2_152.Location = New System.Drawing.Point(253, 365)
        Me.TB2_152.Multiline = True
        Me.TB2_152.Name = "TB2_152"
        Me.TB2_152.Size = New System.Drawing.Size(22, 51)
        Me.TB2_152.TabIndex = 564
        Me.TB2_152.Tag = "548"
        Me.TB2_152.Text = "20"
        Me.TB2_152.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB2_151
        '
        Me.TB2_151.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB2_151.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB2_151.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB2_151.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB2_151.ForeColor = System.Drawing.Color.Black
        Me.TB2_151.Location = New System.Drawing.Point(228, 365)
        Me.TB2_151.Multiline = True
        Me.TB2_151.Name = "TB2_151"
        Me.TB2_151.Size = New System.Drawing.Size(22, 51)
        Me.TB2_151.TabIndex = 563
        Me.TB2_151.Tag = "547"
        Me.TB2_151.Text = "21"
        Me.TB2_151.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB2_150
        '
        Me.TB2_150.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB2_150.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB2_150.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB2_150.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB2_150.ForeColor = System.Drawing.Color.Black
        Me.TB2_150.Location = New System.Drawing.Point(203, 365)
        Me.TB2_150.Multiline = True
        Me.TB2_150.Name = "TB2_150"
        Me.TB2_150.Size = New System.Drawing.Size(22, 51)
        Me.TB2_150.TabIndex = 562
        Me.TB2_150.Tag = "546"
        Me.TB2_150.Text = "02"
        Me.TB2_150.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB2_149
        '
        Me.TB2_149.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB2_149.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB2_149.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB2_149.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB2_149.ForeColor = System.Drawing.Color.Black
        Me.TB2_149.Location = New System.Drawing.Point(178, 365)
        Me.TB2_149.Multiline = True
        Me.TB2_149.Name = "TB2_149"
        Me.TB2_149.Size = New System.Drawing.Size(22, 51)
        Me.TB2_149.TabIndex = 561
        Me.TB2_149.Tag = "545"
        Me.TB2_149.Text = "00"
        Me.TB2_149.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB2_148
        '
        Me.TB2_148.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB2_148.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB2_148.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB2_148.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB2_148.ForeColor = System.Drawing.Color.Black
        Me.TB2_148.Location = New System.Drawing.Point(153, 365)
        Me.TB2_148.Multiline = True
        Me.TB2_148.Name = "TB2_148"
        Me.TB2_148.Size = New System.Drawing.Size(22, 51)
        Me.TB2_148.TabIndex = 560
        Me.TB2_148.Tag = "544"
        Me.TB2_148.Text = "01"
        Me.TB2_148.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB2_147
        '
        Me.TB2_147.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB2_147.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB2_147.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB2_147.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB2_147.ForeColor = System.Drawing.Color.Black
        Me.TB2_147.Location = New System.Drawing.Point(129, 365)
        Me.TB2_147.Multiline = True
        Me.TB2_147.Name = "TB2_147"
        Me.TB2_147.Size = New System.Drawing.Size(22, 51)
        Me.TB2_147.TabIndex = 559
        Me.TB2_147.Tag = "543"
        Me.TB2_147.Text = "12"
        Me.TB2_147.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB2_146
        '
        Me.TB2_146.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB2_146.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB2_146.Cursor = System.Windows.Forms.Cursors.Hand
    End Sub

End Class
