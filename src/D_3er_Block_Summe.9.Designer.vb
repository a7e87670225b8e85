Partial Class D_3er_Block_Summe
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(D_3er_Block_Summe))
        Me.TextBox257.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox257.ForeColor = System.Drawing.Color.White
        Me.TextBox257.Location = New System.Drawing.Point(175, 7)
        Me.TextBox257.Name = "TextBox257"
        Me.TextBox257.Size = New System.Drawing.Size(24, 23)
        Me.TextBox257.TabIndex = 480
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
        Me.TextBox258.Location = New System.Drawing.Point(150, 7)
        Me.TextBox258.Name = "TextBox258"
        Me.TextBox258.Size = New System.Drawing.Size(24, 23)
        Me.TextBox258.TabIndex = 479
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
        Me.TextBox259.Location = New System.Drawing.Point(125, 7)
        Me.TextBox259.Name = "TextBox259"
        Me.TextBox259.Size = New System.Drawing.Size(24, 23)
        Me.TextBox259.TabIndex = 478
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
        Me.TextBox260.Location = New System.Drawing.Point(100, 7)
        Me.TextBox260.Name = "TextBox260"
        Me.TextBox260.Size = New System.Drawing.Size(24, 23)
        Me.TextBox260.TabIndex = 477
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
        Me.TextBox261.Location = New System.Drawing.Point(75, 7)
        Me.TextBox261.Name = "TextBox261"
        Me.TextBox261.Size = New System.Drawing.Size(24, 23)
        Me.TextBox261.TabIndex = 476
        Me.TextBox261.Text = "1"
        Me.TextBox261.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label25.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.White
        Me.Label25.Location = New System.Drawing.Point(335, 199)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(359, 44)
        Me.Label25.TabIndex = 605
        Me.Label25.Text = "Summe von"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TabPage1
        '
        Me.TabPage1.BackgroundImage = My.Resources.Resources.Titelbild_Vollversion_hintergrund
        Me.TabPage1.Controls.Add(Me.TextBox364)
        Me.TabPage1.Controls.Add(Me.TextBox365)
        Me.TabPage1.Controls.Add(Me.TextBox362)
        Me.TabPage1.Controls.Add(Me.TextBox363)
        Me.TabPage1.Controls.Add(Me.TextBox360)
        Me.TabPage1.Controls.Add(Me.TextBox361)
        Me.TabPage1.Controls.Add(Me.Label24)
        Me.TabPage1.Controls.Add(Me.NumericUpDown31)
        Me.TabPage1.Controls.Add(Me.Label26)
        Me.TabPage1.Controls.Add(Me.Label21)
        Me.TabPage1.Controls.Add(Me.NumericUpDown29)
        Me.TabPage1.Controls.Add(Me.Label23)
        Me.TabPage1.Controls.Add(Me.Label19)
        Me.TabPage1.Controls.Add(Me.NumericUpDown26)
        Me.TabPage1.Controls.Add(Me.NumericUpDown27)
        Me.TabPage1.Controls.Add(Me.TextBox358)
        Me.TabPage1.Controls.Add(Me.TextBox359)
        Me.TabPage1.Controls.Add(Me.Label20)
        Me.TabPage1.Controls.Add(Me.Label17)
        Me.TabPage1.Controls.Add(Me.NumericUpDown24)
        Me.TabPage1.Controls.Add(Me.NumericUpDown25)
        Me.TabPage1.Controls.Add(Me.TextBox355)
        Me.TabPage1.Controls.Add(Me.TextBox357)
        Me.TabPage1.Controls.Add(Me.Label18)
        Me.TabPage1.Controls.Add(Me.Button16)
        Me.TabPage1.Controls.Add(Me.Label16)
        Me.TabPage1.Controls.Add(Me.NumericUpDown23)
        Me.TabPage1.Controls.Add(Me.Label15)
        Me.TabPage1.Controls.Add(Me.Label12)
        Me.TabPage1.Controls.Add(Me.NumericUpDown20)
        Me.TabPage1.Controls.Add(Me.NumericUpDown21)
        Me.TabPage1.Controls.Add(Me.TextBox356)
        Me.TabPage1.Controls.Add(Me.TextBox354)
        Me.TabPage1.Controls.Add(Me.Label13)
        Me.TabPage1.Controls.Add(Me.TextBox443)
        Me.TabPage1.Controls.Add(Me.Label10)
        Me.TabPage1.Controls.Add(Me.NumericUpDown18)
        Me.TabPage1.Controls.Add(Me.NumericUpDown19)
        Me.TabPage1.Controls.Add(Me.Label8)
        Me.TabPage1.Controls.Add(Me.NumericUpDown16)
        Me.TabPage1.Controls.Add(Me.NumericUpDown17)
        Me.TabPage1.Controls.Add(Me.Label9)
        Me.TabPage1.Controls.Add(Me.TextBox461)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Controls.Add(Me.NumericUpDown14)
        Me.TabPage1.Controls.Add(Me.NumericUpDown15)
        Me.TabPage1.Controls.Add(Me.Label3)
        Me.TabPage1.Controls.Add(Me.TextBox459)
        Me.TabPage1.Controls.Add(Me.Label11)
        Me.TabPage1.Controls.Add(Me.Panel1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(727, 588)
        Me.TabPage1.TabIndex = 3
        Me.TabPage1.Text = "Einzelpositionen"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'TextBox364
        '
        Me.TextBox364.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox364.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox364.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox364.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox364.ForeColor = System.Drawing.Color.White
        Me.TextBox364.Location = New System.Drawing.Point(375, 502)
        Me.TextBox364.Name = "TextBox364"
        Me.TextBox364.Size = New System.Drawing.Size(24, 23)
        Me.TextBox364.TabIndex = 602
        Me.TextBox364.Text = "2"
        Me.TextBox364.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox365
        '
        Me.TextBox365.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox365.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox365.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox365.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox365.ForeColor = System.Drawing.Color.White
        Me.TextBox365.Location = New System.Drawing.Point(344, 502)
        Me.TextBox365.Name = "TextBox365"
        Me.TextBox365.Size = New System.Drawing.Size(24, 23)
        Me.TextBox365.TabIndex = 603
        Me.TextBox365.Text = "0"
        Me.TextBox365.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox362
        '
        Me.TextBox362.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox362.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox362.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox362.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox362.ForeColor = System.Drawing.Color.White
        Me.TextBox362.Location = New System.Drawing.Point(375, 446)
        Me.TextBox362.Name = "TextBox362"
        Me.TextBox362.Size = New System.Drawing.Size(24, 23)
        Me.TextBox362.TabIndex = 596
        Me.TextBox362.Text = "2"
        Me.TextBox362.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox363
        '
        Me.TextBox363.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox363.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox363.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox363.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox363.ForeColor = System.Drawing.Color.White
        Me.TextBox363.Location = New System.Drawing.Point(344, 445)
        Me.TextBox363.Name = "TextBox363"
        Me.TextBox363.Size = New System.Drawing.Size(24, 23)
        Me.TextBox363.TabIndex = 597
        Me.TextBox363.Text = "1"
        Me.TextBox363.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox360
        '
        Me.TextBox360.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox360.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox360.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox360.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox360.ForeColor = System.Drawing.Color.White
        Me.TextBox360.Location = New System.Drawing.Point(375, 389)
        Me.TextBox360.Name = "TextBox360"
        Me.TextBox360.Size = New System.Drawing.Size(24, 23)
        Me.TextBox360.TabIndex = 582
        Me.TextBox360.Text = "0"
        Me.TextBox360.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox361
        '
        Me.TextBox361.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox361.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox361.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox361.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox361.ForeColor = System.Drawing.Color.White
        Me.TextBox361.Location = New System.Drawing.Point(343, 389)
        Me.TextBox361.Name = "TextBox361"
        Me.TextBox361.Size = New System.Drawing.Size(24, 23)
        Me.TextBox361.TabIndex = 582
        Me.TextBox361.Text = "1"
        Me.TextBox361.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.White
        Me.Label24.Location = New System.Drawing.Point(216, 508)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(116, 16)
        Me.Label24.TabIndex = 617
        Me.Label24.Text = "Gesamt System"
        '
        'NumericUpDown31
        '
        Me.NumericUpDown31.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NumericUpDown31.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown31.Location = New System.Drawing.Point(106, 498)
        Me.NumericUpDown31.Maximum = New Decimal(New Integer() {9000000, 0, 0, 0})
        Me.NumericUpDown31.Name = "NumericUpDown31"
        Me.NumericUpDown31.Size = New System.Drawing.Size(94, 26)
        Me.NumericUpDown31.TabIndex = 613
        Me.NumericUpDown31.Value = New Decimal(New Integer() {10000, 0, 0, 0})
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label26.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.White
        Me.Label26.Location = New System.Drawing.Point(14, 489)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(394, 44)
        Me.Label26.TabIndex = 616
        Me.Label26.Text = "Summe bis"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.White
        Me.Label21.Location = New System.Drawing.Point(216, 452)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(116, 16)
        Me.Label21.TabIndex = 612
        Me.Label21.Text = "Gesamt System"
        '
        'NumericUpDown29
        '
        Me.NumericUpDown29.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NumericUpDown29.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown29.Location = New System.Drawing.Point(106, 442)
        Me.NumericUpDown29.Maximum = New Decimal(New Integer() {9000000, 0, 0, 0})
        Me.NumericUpDown29.Name = "NumericUpDown29"
        Me.NumericUpDown29.Size = New System.Drawing.Size(94, 26)
        Me.NumericUpDown29.TabIndex = 608
        Me.NumericUpDown29.Value = New Decimal(New Integer() {10000, 0, 0, 0})
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label23.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.White
        Me.Label23.Location = New System.Drawing.Point(14, 432)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(394, 44)
        Me.Label23.TabIndex = 611
        Me.Label23.Text = "Summe bis"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(165, 323)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(35, 23)
        Me.Label19.TabIndex = 606
        Me.Label19.Text = "bis"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDown26
        '
        Me.NumericUpDown26.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NumericUpDown26.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown26.Location = New System.Drawing.Point(106, 320)
        Me.NumericUpDown26.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown26.Name = "NumericUpDown26"
        Me.NumericUpDown26.Size = New System.Drawing.Size(55, 26)
        Me.NumericUpDown26.TabIndex = 605
        '
        'NumericUpDown27
        '
        Me.NumericUpDown27.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NumericUpDown27.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown27.Location = New System.Drawing.Point(206, 320)
        Me.NumericUpDown27.Maximum = New Decimal(New Integer() {270, 0, 0, 0})
        Me.NumericUpDown27.Name = "NumericUpDown27"
        Me.NumericUpDown27.Size = New System.Drawing.Size(61, 26)
        Me.NumericUpDown27.TabIndex = 604
        Me.NumericUpDown27.Value = New Decimal(New Integer() {120, 0, 0, 0})
        '
        'TextBox358
        '
        Me.TextBox358.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox358.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox358.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox358.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox358.ForeColor = System.Drawing.Color.White
        Me.TextBox358.Location = New System.Drawing.Point(273, 323)
        Me.TextBox358.Name = "TextBox358"
        Me.TextBox358.Size = New System.Drawing.Size(24, 23)
        Me.TextBox358.TabIndex = 603
        Me.TextBox358.Text = "0"
        Me.TextBox358.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox359
        '
        Me.TextBox359.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox359.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox359.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox359.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox359.ForeColor = System.Drawing.Color.White
        Me.TextBox359.Location = New System.Drawing.Point(306, 323)
        Me.TextBox359.Name = "TextBox359"
        Me.TextBox359.Size = New System.Drawing.Size(24, 23)
        Me.TextBox359.TabIndex = 602
        Me.TextBox359.Text = "2"
        Me.TextBox359.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label20.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.White
        Me.Label20.Location = New System.Drawing.Point(14, 311)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(359, 44)
        Me.Label20.TabIndex = 607
        Me.Label20.Text = "Summe von"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(165, 274)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(35, 23)
        Me.Label17.TabIndex = 600
        Me.Label17.Text = "bis"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDown24
        '
        Me.NumericUpDown24.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NumericUpDown24.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown24.Location = New System.Drawing.Point(106, 271)
        Me.NumericUpDown24.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown24.Name = "NumericUpDown24"
        Me.NumericUpDown24.Size = New System.Drawing.Size(55, 26)
        Me.NumericUpDown24.TabIndex = 599
        '
        'NumericUpDown25
        '
        Me.NumericUpDown25.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NumericUpDown25.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown25.Location = New System.Drawing.Point(206, 271)
        Me.NumericUpDown25.Maximum = New Decimal(New Integer() {270, 0, 0, 0})
        Me.NumericUpDown25.Name = "NumericUpDown25"
        Me.NumericUpDown25.Size = New System.Drawing.Size(58, 26)
        Me.NumericUpDown25.TabIndex = 598
        Me.NumericUpDown25.Value = New Decimal(New Integer() {120, 0, 0, 0})
        '
        'TextBox355
        '
        Me.TextBox355.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox355.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox355.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox355.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox355.ForeColor = System.Drawing.Color.White
        Me.TextBox355.Location = New System.Drawing.Point(273, 274)
        Me.TextBox355.Name = "TextBox355"
        Me.TextBox355.Size = New System.Drawing.Size(24, 23)
        Me.TextBox355.TabIndex = 597
        Me.TextBox355.Text = "1"
        Me.TextBox355.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox357
        '
        Me.TextBox357.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox357.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox357.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox357.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox357.ForeColor = System.Drawing.Color.White
        Me.TextBox357.Location = New System.Drawing.Point(306, 274)
        Me.TextBox357.Name = "TextBox357"
        Me.TextBox357.Size = New System.Drawing.Size(24, 23)
        Me.TextBox357.TabIndex = 596
        Me.TextBox357.Text = "2"
        Me.TextBox357.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label18.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.White
        Me.Label18.Location = New System.Drawing.Point(14, 262)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(359, 44)
        Me.Label18.TabIndex = 601
        Me.Label18.Text = "Summe von"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button16
        '
        Me.Button16.BackColor = System.Drawing.Color.SpringGreen
        Me.Button16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button16.Location = New System.Drawing.Point(13, 539)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(386, 23)
        Me.Button16.TabIndex = 595
        Me.Button16.Text = "einzeln berechnen"
        Me.Button16.UseVisualStyleBackColor = False
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.White
        Me.Label16.Location = New System.Drawing.Point(216, 396)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(116, 16)
        Me.Label16.TabIndex = 594
        Me.Label16.Text = "Gesamt System"
        '
        'NumericUpDown23
        '
        Me.NumericUpDown23.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NumericUpDown23.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown23.Location = New System.Drawing.Point(106, 387)
        Me.NumericUpDown23.Maximum = New Decimal(New Integer() {9000000, 0, 0, 0})
        Me.NumericUpDown23.Name = "NumericUpDown23"
        Me.NumericUpDown23.Size = New System.Drawing.Size(94, 26)
        Me.NumericUpDown23.TabIndex = 590
        Me.NumericUpDown23.Value = New Decimal(New Integer() {10000, 0, 0, 0})
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label15.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.White
        Me.Label15.Location = New System.Drawing.Point(14, 378)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(394, 44)
        Me.Label15.TabIndex = 593
        Me.Label15.Text = "Summe bis"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(165, 225)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(35, 23)
        Me.Label12.TabIndex = 585
        Me.Label12.Text = "bis"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDown20
        '
        Me.NumericUpDown20.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NumericUpDown20.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown20.Location = New System.Drawing.Point(106, 222)
        Me.NumericUpDown20.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown20.Name = "NumericUpDown20"
        Me.NumericUpDown20.Size = New System.Drawing.Size(55, 26)
        Me.NumericUpDown20.TabIndex = 584
        '
        'NumericUpDown21
        '
        Me.NumericUpDown21.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NumericUpDown21.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown21.Location = New System.Drawing.Point(206, 222)
        Me.NumericUpDown21.Maximum = New Decimal(New Integer() {270, 0, 0, 0})
        Me.NumericUpDown21.Name = "NumericUpDown21"
        Me.NumericUpDown21.Size = New System.Drawing.Size(58, 26)
        Me.NumericUpDown21.TabIndex = 583
        Me.NumericUpDown21.Value = New Decimal(New Integer() {120, 0, 0, 0})
        '
        'TextBox356
        '
        Me.TextBox356.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox356.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox356.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox356.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox356.ForeColor = System.Drawing.Color.White
        Me.TextBox356.Location = New System.Drawing.Point(274, 225)
        Me.TextBox356.Name = "TextBox356"
        Me.TextBox356.Size = New System.Drawing.Size(24, 23)
        Me.TextBox356.TabIndex = 582
        Me.TextBox356.Text = "1"
        Me.TextBox356.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox354
        '
        Me.TextBox354.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox354.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox354.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox354.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox354.ForeColor = System.Drawing.Color.White
        Me.TextBox354.Location = New System.Drawing.Point(306, 225)
        Me.TextBox354.Name = "TextBox354"
        Me.TextBox354.Size = New System.Drawing.Size(24, 23)
        Me.TextBox354.TabIndex = 582
        Me.TextBox354.Text = "0"
        Me.TextBox354.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label13.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.White
        Me.Label13.Location = New System.Drawing.Point(14, 213)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(359, 44)
        Me.Label13.TabIndex = 586
        Me.Label13.Text = "Summe von"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox443
        '
        Me.TextBox443.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox443.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox443.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox443.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox443.ForeColor = System.Drawing.Color.White
        Me.TextBox443.Location = New System.Drawing.Point(281, 98)
        Me.TextBox443.Name = "TextBox443"
        Me.TextBox443.Size = New System.Drawing.Size(24, 23)
        Me.TextBox443.TabIndex = 474
        Me.TextBox443.Text = "0"
        Me.TextBox443.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(165, 149)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(35, 23)
        Me.Label10.TabIndex = 580
        Me.Label10.Text = "bis"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDown18
        '
        Me.NumericUpDown18.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NumericUpDown18.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown18.Location = New System.Drawing.Point(106, 146)
        Me.NumericUpDown18.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown18.Name = "NumericUpDown18"
        Me.NumericUpDown18.Size = New System.Drawing.Size(55, 26)
        Me.NumericUpDown18.TabIndex = 579
        '
        'NumericUpDown19
        '
        Me.NumericUpDown19.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NumericUpDown19.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown19.Location = New System.Drawing.Point(206, 146)
        Me.NumericUpDown19.Maximum = New Decimal(New Integer() {120, 0, 0, 0})
        Me.NumericUpDown19.Name = "NumericUpDown19"
        Me.NumericUpDown19.Size = New System.Drawing.Size(58, 26)
        Me.NumericUpDown19.TabIndex = 578
        Me.NumericUpDown19.Value = New Decimal(New Integer() {120, 0, 0, 0})
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(165, 99)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(35, 23)
        Me.Label8.TabIndex = 576
        Me.Label8.Text = "bis"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDown16
        '
        Me.NumericUpDown16.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NumericUpDown16.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown16.Location = New System.Drawing.Point(106, 97)
        Me.NumericUpDown16.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown16.Name = "NumericUpDown16"
        Me.NumericUpDown16.Size = New System.Drawing.Size(55, 26)
        Me.NumericUpDown16.TabIndex = 575
        '
        'NumericUpDown17
        '
        Me.NumericUpDown17.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NumericUpDown17.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown17.Location = New System.Drawing.Point(206, 97)
        Me.NumericUpDown17.Maximum = New Decimal(New Integer() {120, 0, 0, 0})
        Me.NumericUpDown17.Name = "NumericUpDown17"
        Me.NumericUpDown17.Size = New System.Drawing.Size(58, 26)
        Me.NumericUpDown17.TabIndex = 574
        Me.NumericUpDown17.Value = New Decimal(New Integer() {120, 0, 0, 0})
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label9.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.White
        Me.Label9.Location = New System.Drawing.Point(14, 88)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(359, 44)
        Me.Label9.TabIndex = 577
        Me.Label9.Text = "Summe von"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox461
        '
        Me.TextBox461.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox461.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox461.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox461.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox461.ForeColor = System.Drawing.Color.White
        Me.TextBox461.Location = New System.Drawing.Point(281, 49)
        Me.TextBox461.Name = "TextBox461"
        Me.TextBox461.Size = New System.Drawing.Size(24, 23)
        Me.TextBox461.TabIndex = 456
        Me.TextBox461.Text = "1"
        Me.TextBox461.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(165, 50)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(35, 23)
        Me.Label1.TabIndex = 572
        Me.Label1.Text = "bis"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDown14
        '
        Me.NumericUpDown14.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NumericUpDown14.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown14.Location = New System.Drawing.Point(106, 47)
        Me.NumericUpDown14.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown14.Name = "NumericUpDown14"
        Me.NumericUpDown14.Size = New System.Drawing.Size(55, 26)
        Me.NumericUpDown14.TabIndex = 571
        '
        'NumericUpDown15
        '
        Me.NumericUpDown15.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NumericUpDown15.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown15.Location = New System.Drawing.Point(206, 47)
        Me.NumericUpDown15.Maximum = New Decimal(New Integer() {120, 0, 0, 0})
        Me.NumericUpDown15.Name = "NumericUpDown15"
        Me.NumericUpDown15.Size = New System.Drawing.Size(58, 26)
        Me.NumericUpDown15.TabIndex = 570
        Me.NumericUpDown15.Value = New Decimal(New Integer() {120, 0, 0, 0})
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(14, 38)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(359, 44)
        Me.Label3.TabIndex = 573
        Me.Label3.Text = "Summe von"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox459
        '
        Me.TextBox459.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox459.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox459.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox459.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox459.ForeColor = System.Drawing.Color.White
        Me.TextBox459.Location = New System.Drawing.Point(281, 148)
        Me.TextBox459.Name = "TextBox459"
        Me.TextBox459.Size = New System.Drawing.Size(24, 23)
        Me.TextBox459.TabIndex = 458
        Me.TextBox459.Text = "2"
        Me.TextBox459.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label11.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.White
        Me.Label11.Location = New System.Drawing.Point(14, 137)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(359, 44)
        Me.Label11.TabIndex = 581
        Me.Label11.Text = "Summe von"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Location = New System.Drawing.Point(3, 365)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(420, 203)
        Me.Panel1.TabIndex = 618
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Checked = True
        Me.CheckBox2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox2.Location = New System.Drawing.Point(936, 91)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(148, 17)
        Me.CheckBox2.TabIndex = 192
        Me.CheckBox2.Text = "Berechnen mit 2er Blöcke"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Checked = True
        Me.CheckBox1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox1.Location = New System.Drawing.Point(936, 26)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(148, 17)
        Me.CheckBox1.TabIndex = 191
        Me.CheckBox1.Text = "Berechnen mit 3er Blöcke"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.SpringGreen
        Me.Button6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button6.Location = New System.Drawing.Point(934, 289)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(150, 23)
        Me.Button6.TabIndex = 189
        Me.Button6.Text = "berechnen"
        Me.Button6.UseVisualStyleBackColor = False
        '
        'CheckBox3
        '
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.Checked = True
        Me.CheckBox3.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox3.Location = New System.Drawing.Point(936, 49)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(148, 17)
        Me.CheckBox3.TabIndex = 200
        Me.CheckBox3.Text = "mit Dreiwegaussonderung"
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'CheckBox4
        '
        Me.CheckBox4.AutoSize = True
        Me.CheckBox4.Checked = True
        Me.CheckBox4.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox4.Location = New System.Drawing.Point(936, 114)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(152, 17)
        Me.CheckBox4.TabIndex = 201
        Me.CheckBox4.Text = "mit Zweiwegaussonderung"
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'CheckBox5
        '
        Me.CheckBox5.AutoSize = True
        Me.CheckBox5.Checked = True
        Me.CheckBox5.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox5.Location = New System.Drawing.Point(936, 137)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(89, 17)
        Me.CheckBox5.TabIndex = 202
        Me.CheckBox5.Text = "Anzahl Paare"
        Me.CheckBox5.UseVisualStyleBackColor = True
        '
        'CheckBox6
        '
        Me.CheckBox6.AutoSize = True
        Me.CheckBox6.Checked = True
        Me.CheckBox6.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox6.Location = New System.Drawing.Point(936, 257)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Size = New System.Drawing.Size(173, 17)
        Me.CheckBox6.TabIndex = 202
        Me.CheckBox6.Text = "Berechnen mit Einzelpositionen"
        Me.CheckBox6.UseVisualStyleBackColor = True
        '
        'CheckBox7
        '
        Me.CheckBox7.AutoSize = True
        Me.CheckBox7.Checked = True
        Me.CheckBox7.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox7.Location = New System.Drawing.Point(3, 3)
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Size = New System.Drawing.Size(125, 17)
        Me.CheckBox7.TabIndex = 192
        Me.CheckBox7.Text = "2er Blöcke ungerade"
        Me.CheckBox7.UseVisualStyleBackColor = True
        '
        'CheckBox8
        '
        Me.CheckBox8.AutoSize = True
        Me.CheckBox8.Checked = True
        Me.CheckBox8.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox8.Location = New System.Drawing.Point(3, 26)
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.Size = New System.Drawing.Size(152, 17)
        Me.CheckBox8.TabIndex = 201
        Me.CheckBox8.Text = "mit Zweiwegaussonderung"
        Me.CheckBox8.UseVisualStyleBackColor = True
        '
        'CheckBox9
        '
        Me.CheckBox9.AutoSize = True
        Me.CheckBox9.Checked = True
        Me.CheckBox9.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox9.Location = New System.Drawing.Point(3, 45)
        Me.CheckBox9.Name = "CheckBox9"
        Me.CheckBox9.Size = New System.Drawing.Size(89, 17)
        Me.CheckBox9.TabIndex = 202
        Me.CheckBox9.Text = "Anzahl Paare"
        Me.CheckBox9.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Transparent
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel2.Controls.Add(Me.CheckBox7)
        Me.Panel2.Controls.Add(Me.CheckBox8)
        Me.Panel2.Controls.Add(Me.CheckBox9)
        Me.Panel2.Location = New System.Drawing.Point(930, 177)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(178, 74)
        Me.Panel2.TabIndex = 203
        '
        'D_3er_Block_Summe
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.Titelbild_Vollversion_hintergrund
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1116, 629)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.CheckBox6)
        Me.Controls.Add(Me.CheckBox5)
        Me.Controls.Add(Me.CheckBox4)
        Me.Controls.Add(Me.CheckBox3)
        Me.Controls.Add(Me.CheckBox2)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.TBAnzahlReihen)
        Me.Controls.Add(Me.ListBox1)
        Me.Controls.Add(Me.ListBox2)
        Me.Controls.Add(Me.TBAnzahlReihen2)
        Me.Controls.Add(Me.aktualisiere)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "D_3er_Block_Summe"
        Me.Text = "3er_Block_Summe"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        CType(Me.NumericUpDown22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        CType(Me.NumericUpDown30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown2_13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown2_12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown2_11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown2_10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown2_9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown2_8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown2_7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown2_6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown2_5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown2_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown2_4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        CType(Me.NumericUpDown31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown15, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
