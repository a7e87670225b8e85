Partial Class D_3er_Block_Summe
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Me.TextBox353.TabIndex = 449
        Me.TextBox353.Text = "Die Tippreihen können nicht abgespeichert werden, bitte diese Extra-Funktion kauf" & _
    "en und freischalten lassen."
        Me.TextBox353.Visible = False
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.Gold
        Me.Button5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button5.Location = New System.Drawing.Point(560, 505)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(160, 41)
        Me.Button5.TabIndex = 442
        Me.Button5.Text = "Einstellungen zurücksetzen"
        Me.Button5.UseVisualStyleBackColor = False
        Me.Button5.Visible = False
        '
        'Button100
        '
        Me.Button100.BackColor = System.Drawing.Color.Gold
        Me.Button100.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button100.Location = New System.Drawing.Point(397, 505)
        Me.Button100.Name = "Button100"
        Me.Button100.Size = New System.Drawing.Size(160, 41)
        Me.Button100.TabIndex = 441
        Me.Button100.Text = "Einstellungen speichern"
        Me.Button100.UseVisualStyleBackColor = False
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(4, 427)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(42, 71)
        Me.Button4.TabIndex = 440
        Me.Button4.Text = "10- 12 ->>"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(3, 312)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(40, 71)
        Me.Button3.TabIndex = 439
        Me.Button3.Text = "7-9 ->>"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(5, 188)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(40, 73)
        Me.Button2.TabIndex = 438
        Me.Button2.Text = "4-6 ->>"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(3, 65)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(40, 71)
        Me.Button1.TabIndex = 437
        Me.Button1.Text = "1-3 ->>"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'TB108
        '
        Me.TB108.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB108.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB108.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB108.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB108.ForeColor = System.Drawing.Color.Black
        Me.TB108.Location = New System.Drawing.Point(699, 424)
        Me.TB108.Multiline = True
        Me.TB108.Name = "TB108"
        Me.TB108.Size = New System.Drawing.Size(22, 75)
        Me.TB108.TabIndex = 436
        Me.TB108.Tag = "427"
        Me.TB108.Text = "222"
        Me.TB108.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB107
        '
        Me.TB107.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB107.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB107.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB107.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB107.ForeColor = System.Drawing.Color.Black
        Me.TB107.Location = New System.Drawing.Point(674, 424)
        Me.TB107.Multiline = True
        Me.TB107.Name = "TB107"
        Me.TB107.Size = New System.Drawing.Size(22, 75)
        Me.TB107.TabIndex = 435
        Me.TB107.Tag = "426"
        Me.TB107.Text = "220"
        Me.TB107.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB106
        '
        Me.TB106.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB106.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB106.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB106.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB106.ForeColor = System.Drawing.Color.Black
        Me.TB106.Location = New System.Drawing.Point(648, 424)
        Me.TB106.Multiline = True
        Me.TB106.Name = "TB106"
        Me.TB106.Size = New System.Drawing.Size(22, 75)
        Me.TB106.TabIndex = 434
        Me.TB106.Tag = "425"
        Me.TB106.Text = "221"
        Me.TB106.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB105
        '
        Me.TB105.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB105.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB105.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB105.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB105.ForeColor = System.Drawing.Color.Black
        Me.TB105.Location = New System.Drawing.Point(623, 424)
        Me.TB105.Multiline = True
        Me.TB105.Name = "TB105"
        Me.TB105.Size = New System.Drawing.Size(22, 75)
        Me.TB105.TabIndex = 433
        Me.TB105.Tag = "424"
        Me.TB105.Text = "202"
        Me.TB105.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB104
        '
        Me.TB104.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB104.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB104.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB104.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB104.ForeColor = System.Drawing.Color.Black
        Me.TB104.Location = New System.Drawing.Point(598, 424)
        Me.TB104.Multiline = True
        Me.TB104.Name = "TB104"
        Me.TB104.Size = New System.Drawing.Size(22, 75)
        Me.TB104.TabIndex = 432
        Me.TB104.Tag = "423"
        Me.TB104.Text = "200"
        Me.TB104.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB103
        '
        Me.TB103.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB103.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB103.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB103.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB103.ForeColor = System.Drawing.Color.Black
        Me.TB103.Location = New System.Drawing.Point(573, 424)
        Me.TB103.Multiline = True
        Me.TB103.Name = "TB103"
        Me.TB103.Size = New System.Drawing.Size(22, 75)
        Me.TB103.TabIndex = 431
        Me.TB103.Tag = "422"
        Me.TB103.Text = "201"
        Me.TB103.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB102
        '
        Me.TB102.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB102.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB102.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB102.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB102.ForeColor = System.Drawing.Color.Black
        Me.TB102.Location = New System.Drawing.Point(548, 424)
        Me.TB102.Multiline = True
        Me.TB102.Name = "TB102"
        Me.TB102.Size = New System.Drawing.Size(22, 75)
        Me.TB102.TabIndex = 430
        Me.TB102.Tag = "421"
        Me.TB102.Text = "212"
        Me.TB102.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB101
        '
        Me.TB101.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB101.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB101.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB101.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB101.ForeColor = System.Drawing.Color.Black
        Me.TB101.Location = New System.Drawing.Point(523, 424)
        Me.TB101.Multiline = True
        Me.TB101.Name = "TB101"
        Me.TB101.Size = New System.Drawing.Size(22, 75)
        Me.TB101.TabIndex = 429
        Me.TB101.Tag = "420"
        Me.TB101.Text = "210"
        Me.TB101.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB100
        '
        Me.TB100.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB100.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB100.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB100.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB100.ForeColor = System.Drawing.Color.Black
        Me.TB100.Location = New System.Drawing.Point(498, 424)
        Me.TB100.Multiline = True
        Me.TB100.Name = "TB100"
        Me.TB100.Size = New System.Drawing.Size(22, 75)
        Me.TB100.TabIndex = 428
        Me.TB100.Tag = "419"
        Me.TB100.Text = "211"
        Me.TB100.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB99
        '
        Me.TB99.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB99.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB99.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB99.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB99.ForeColor = System.Drawing.Color.Black
        Me.TB99.Location = New System.Drawing.Point(472, 424)
        Me.TB99.Multiline = True
        Me.TB99.Name = "TB99"
        Me.TB99.Size = New System.Drawing.Size(22, 75)
        Me.TB99.TabIndex = 427
        Me.TB99.Tag = "418"
        Me.TB99.Text = "022"
        Me.TB99.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB98
        '
        Me.TB98.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB98.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB98.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB98.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB98.ForeColor = System.Drawing.Color.Black
        Me.TB98.Location = New System.Drawing.Point(447, 424)
        Me.TB98.Multiline = True
        Me.TB98.Name = "TB98"
        Me.TB98.Size = New System.Drawing.Size(22, 75)
        Me.TB98.TabIndex = 426
        Me.TB98.Tag = "417"
        Me.TB98.Text = "020"
        Me.TB98.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB97
        '
        Me.TB97.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB97.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB97.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB97.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB97.ForeColor = System.Drawing.Color.Black
        Me.TB97.Location = New System.Drawing.Point(422, 424)
        Me.TB97.Multiline = True
        Me.TB97.Name = "TB97"
        Me.TB97.Size = New System.Drawing.Size(22, 75)
        Me.TB97.TabIndex = 425
        Me.TB97.Tag = "416"
        Me.TB97.Text = "021"
        Me.TB97.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB96
        '
        Me.TB96.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB96.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB96.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB96.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB96.ForeColor = System.Drawing.Color.Black
        Me.TB96.Location = New System.Drawing.Point(397, 424)
        Me.TB96.Multiline = True
        Me.TB96.Name = "TB96"
        Me.TB96.Size = New System.Drawing.Size(22, 75)
        Me.TB96.TabIndex = 424
        Me.TB96.Tag = "415"
        Me.TB96.Text = "002"
        Me.TB96.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB95
        '
        Me.TB95.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB95.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB95.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB95.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB95.ForeColor = System.Drawing.Color.Black
        Me.TB95.Location = New System.Drawing.Point(372, 424)
        Me.TB95.Multiline = True
        Me.TB95.Name = "TB95"
        Me.TB95.Size = New System.Drawing.Size(22, 75)
        Me.TB95.TabIndex = 423
        Me.TB95.Tag = "414"
        Me.TB95.Text = "000"
        Me.TB95.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB94
        '
        Me.TB94.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB94.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB94.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB94.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB94.ForeColor = System.Drawing.Color.Black
        Me.TB94.Location = New System.Drawing.Point(348, 424)
        Me.TB94.Multiline = True
        Me.TB94.Name = "TB94"
        Me.TB94.Size = New System.Drawing.Size(22, 75)
        Me.TB94.TabIndex = 422
        Me.TB94.Tag = "413"
        Me.TB94.Text = "001"
        Me.TB94.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB93
        '
        Me.TB93.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB93.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB93.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB93.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB93.ForeColor = System.Drawing.Color.Black
        Me.TB93.Location = New System.Drawing.Point(323, 424)
        Me.TB93.Multiline = True
        Me.TB93.Name = "TB93"
        Me.TB93.Size = New System.Drawing.Size(22, 75)
        Me.TB93.TabIndex = 421
        Me.TB93.Tag = "412"
        Me.TB93.Text = "012"
        Me.TB93.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB92
        '
        Me.TB92.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB92.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB92.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB92.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB92.ForeColor = System.Drawing.Color.Black
        Me.TB92.Location = New System.Drawing.Point(298, 424)
        Me.TB92.Multiline = True
        Me.TB92.Name = "TB92"
        Me.TB92.Size = New System.Drawing.Size(22, 74)
        Me.TB92.TabIndex = 420
        Me.TB92.Tag = "411"
        Me.TB92.Text = "010"
        Me.TB92.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB91
        '
        Me.TB91.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB91.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB91.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB91.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB91.ForeColor = System.Drawing.Color.Black
        Me.TB91.Location = New System.Drawing.Point(273, 424)
        Me.TB91.Multiline = True
        Me.TB91.Name = "TB91"
        Me.TB91.Size = New System.Drawing.Size(22, 75)
        Me.TB91.TabIndex = 419
        Me.TB91.Tag = "410"
        Me.TB91.Text = "011"
        Me.TB91.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB90
        '
        Me.TB90.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB90.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB90.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB90.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB90.ForeColor = System.Drawing.Color.Black
        Me.TB90.Location = New System.Drawing.Point(248, 424)
        Me.TB90.Multiline = True
        Me.TB90.Name = "TB90"
        Me.TB90.Size = New System.Drawing.Size(22, 75)
        Me.TB90.TabIndex = 418
        Me.TB90.Tag = "409"
        Me.TB90.Text = "122"
        Me.TB90.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB89
        '
        Me.TB89.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB89.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB89.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB89.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB89.ForeColor = System.Drawing.Color.Black
        Me.TB89.Location = New System.Drawing.Point(222, 424)
        Me.TB89.Multiline = True
        Me.TB89.Name = "TB89"
        Me.TB89.Size = New System.Drawing.Size(22, 75)
        Me.TB89.TabIndex = 417
        Me.TB89.Tag = "408"
        Me.TB89.Text = "120"
        Me.TB89.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB88
        '
        Me.TB88.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB88.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB88.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB88.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB88.ForeColor = System.Drawing.Color.Black
        Me.TB88.Location = New System.Drawing.Point(197, 424)
        Me.TB88.Multiline = True
        Me.TB88.Name = "TB88"
        Me.TB88.Size = New System.Drawing.Size(22, 75)
        Me.TB88.TabIndex = 416
        Me.TB88.Tag = "407"
        Me.TB88.Text = "121"
        Me.TB88.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB87
        '
        Me.TB87.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB87.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB87.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB87.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB87.ForeColor = System.Drawing.Color.Black
        Me.TB87.Location = New System.Drawing.Point(172, 424)
        Me.TB87.Multiline = True
        Me.TB87.Name = "TB87"
        Me.TB87.Size = New System.Drawing.Size(22, 75)
        Me.TB87.TabIndex = 415
        Me.TB87.Tag = "406"
        Me.TB87.Text = "102"
        Me.TB87.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB86
        '
        Me.TB86.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB86.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB86.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB86.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB86.ForeColor = System.Drawing.Color.Black
        Me.TB86.Location = New System.Drawing.Point(147, 424)
        Me.TB86.Multiline = True
        Me.TB86.Name = "TB86"
        Me.TB86.Size = New System.Drawing.Size(22, 75)
        Me.TB86.TabIndex = 414
        Me.TB86.Tag = "405"
        Me.TB86.Text = "100"
        Me.TB86.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB85
        '
        Me.TB85.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB85.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB85.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB85.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB85.ForeColor = System.Drawing.Color.Black
        Me.TB85.Location = New System.Drawing.Point(122, 424)
        Me.TB85.Multiline = True
        Me.TB85.Name = "TB85"
        Me.TB85.Size = New System.Drawing.Size(22, 75)
        Me.TB85.TabIndex = 413
        Me.TB85.Tag = "404"
        Me.TB85.Text = "101"
        Me.TB85.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB84
        '
        Me.TB84.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB84.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB84.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB84.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB84.ForeColor = System.Drawing.Color.Black
        Me.TB84.Location = New System.Drawing.Point(98, 424)
        Me.TB84.Multiline = True
        Me.TB84.Name = "TB84"
        Me.TB84.Size = New System.Drawing.Size(22, 75)
        Me.TB84.TabIndex = 412
        Me.TB84.Tag = "403"
        Me.TB84.Text = "112"
        Me.TB84.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB83
        '
        Me.TB83.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB83.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB83.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB83.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB83.ForeColor = System.Drawing.Color.Black
        Me.TB83.Location = New System.Drawing.Point(73, 424)
        Me.TB83.Multiline = True
        Me.TB83.Name = "TB83"
        Me.TB83.Size = New System.Drawing.Size(22, 75)
        Me.TB83.TabIndex = 411
        Me.TB83.Tag = "402"
        Me.TB83.Text = "110"
        Me.TB83.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB82
        '
        Me.TB82.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB82.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB82.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB82.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB82.ForeColor = System.Drawing.Color.Black
        Me.TB82.Location = New System.Drawing.Point(47, 424)
        Me.TB82.Multiline = True
        Me.TB82.Name = "TB82"
        Me.TB82.Size = New System.Drawing.Size(22, 74)
        Me.TB82.TabIndex = 410
        Me.TB82.Tag = "401"
        Me.TB82.Text = "111"
        Me.TB82.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox190
        '
        Me.TextBox190.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox190.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox190.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox190.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox190.ForeColor = System.Drawing.Color.White
        Me.TextBox190.Location = New System.Drawing.Point(696, 398)
        Me.TextBox190.Name = "TextBox190"
        Me.TextBox190.Size = New System.Drawing.Size(24, 23)
        Me.TextBox190.TabIndex = 409
        Me.TextBox190.Text = "27"
        Me.TextBox190.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox191
        '
        Me.TextBox191.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox191.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox191.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox191.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox191.ForeColor = System.Drawing.Color.White
        Me.TextBox191.Location = New System.Drawing.Point(671, 398)
        Me.TextBox191.Name = "TextBox191"
        Me.TextBox191.Size = New System.Drawing.Size(24, 23)
        Me.TextBox191.TabIndex = 408
        Me.TextBox191.Text = "26"
        Me.TextBox191.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox192
        '
        Me.TextBox192.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox192.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox192.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox192.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox192.ForeColor = System.Drawing.Color.White
        Me.TextBox192.Location = New System.Drawing.Point(646, 398)
        Me.TextBox192.Name = "TextBox192"
        Me.TextBox192.Size = New System.Drawing.Size(24, 23)
        Me.TextBox192.TabIndex = 407
        Me.TextBox192.Text = "25"
        Me.TextBox192.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox193
        '
        Me.TextBox193.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox193.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox193.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox193.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox193.ForeColor = System.Drawing.Color.White
        Me.TextBox193.Location = New System.Drawing.Point(621, 398)
        Me.TextBox193.Name = "TextBox193"
        Me.TextBox193.Size = New System.Drawing.Size(24, 23)
        Me.TextBox193.TabIndex = 406
        Me.TextBox193.Text = "24"
        Me.TextBox193.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox194
        '
        Me.TextBox194.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox194.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox194.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox194.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox194.ForeColor = System.Drawing.Color.White
        Me.TextBox194.Location = New System.Drawing.Point(596, 398)
        Me.TextBox194.Name = "TextBox194"
        Me.TextBox194.Size = New System.Drawing.Size(24, 23)
        Me.TextBox194.TabIndex = 405
        Me.TextBox194.Text = "23"
        Me.TextBox194.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox195
        '
        Me.TextBox195.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox195.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox195.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox195.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox195.ForeColor = System.Drawing.Color.White
        Me.TextBox195.Location = New System.Drawing.Point(571, 398)
        Me.TextBox195.Name = "TextBox195"
        Me.TextBox195.Size = New System.Drawing.Size(24, 23)
        Me.TextBox195.TabIndex = 404
        Me.TextBox195.Text = "22"
        Me.TextBox195.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox196
        '
        Me.TextBox196.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox196.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox196.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox196.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox196.ForeColor = System.Drawing.Color.White
        Me.TextBox196.Location = New System.Drawing.Point(546, 398)
        Me.TextBox196.Name = "TextBox196"
        Me.TextBox196.Size = New System.Drawing.Size(24, 23)
        Me.TextBox196.TabIndex = 403
        Me.TextBox196.Text = "21"
        Me.TextBox196.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox197
        '
        Me.TextBox197.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox197.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox197.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox197.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox197.ForeColor = System.Drawing.Color.White
        Me.TextBox197.Location = New System.Drawing.Point(521, 398)
        Me.TextBox197.Name = "TextBox197"
        Me.TextBox197.Size = New System.Drawing.Size(24, 23)
        Me.TextBox197.TabIndex = 402
        Me.TextBox197.Text = "20"
        Me.TextBox197.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox198
        '
        Me.TextBox198.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox198.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox198.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox198.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox198.ForeColor = System.Drawing.Color.White
        Me.TextBox198.Location = New System.Drawing.Point(496, 398)
        Me.TextBox198.Name = "TextBox198"
        Me.TextBox198.Size = New System.Drawing.Size(24, 23)
        Me.TextBox198.TabIndex = 401
        Me.TextBox198.Text = "19"
        Me.TextBox198.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox199
        '
        Me.TextBox199.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox199.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox199.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox199.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox199.ForeColor = System.Drawing.Color.White
        Me.TextBox199.Location = New System.Drawing.Point(471, 398)
        Me.TextBox199.Name = "TextBox199"
        Me.TextBox199.Size = New System.Drawing.Size(24, 23)
        Me.TextBox199.TabIndex = 400
        Me.TextBox199.Text = "18"
        Me.TextBox199.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox200
        '
        Me.TextBox200.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox200.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox200.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox200.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox200.ForeColor = System.Drawing.Color.White
        Me.TextBox200.Location = New System.Drawing.Point(446, 398)
        Me.TextBox200.Name = "TextBox200"
        Me.TextBox200.Size = New System.Drawing.Size(24, 23)
        Me.TextBox200.TabIndex = 399
        Me.TextBox200.Text = "17"
        Me.TextBox200.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox201
        '
        Me.TextBox201.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox201.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox201.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox201.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox201.ForeColor = System.Drawing.Color.White
        Me.TextBox201.Location = New System.Drawing.Point(421, 398)
        Me.TextBox201.Name = "TextBox201"
        Me.TextBox201.Size = New System.Drawing.Size(24, 23)
        Me.TextBox201.TabIndex = 398
        Me.TextBox201.Text = "16"
        Me.TextBox201.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox202
        '
        Me.TextBox202.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox202.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox202.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox202.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox202.ForeColor = System.Drawing.Color.White
        Me.TextBox202.Location = New System.Drawing.Point(396, 398)
        Me.TextBox202.Name = "TextBox202"
        Me.TextBox202.Size = New System.Drawing.Size(24, 23)
        Me.TextBox202.TabIndex = 397
        Me.TextBox202.Text = "15"
        Me.TextBox202.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox203
        '
        Me.TextBox203.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox203.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox203.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox203.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox203.ForeColor = System.Drawing.Color.White
        Me.TextBox203.Location = New System.Drawing.Point(371, 398)
        Me.TextBox203.Name = "TextBox203"
        Me.TextBox203.Size = New System.Drawing.Size(24, 23)
        Me.TextBox203.TabIndex = 396
        Me.TextBox203.Text = "14"
        Me.TextBox203.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox204
        '
        Me.TextBox204.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox204.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox204.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox204.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox204.ForeColor = System.Drawing.Color.White
        Me.TextBox204.Location = New System.Drawing.Point(346, 398)
        Me.TextBox204.Name = "TextBox204"
        Me.TextBox204.Size = New System.Drawing.Size(24, 23)
        Me.TextBox204.TabIndex = 395
        Me.TextBox204.Text = "13"
        Me.TextBox204.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox205
        '
        Me.TextBox205.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox205.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox205.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox205.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox205.ForeColor = System.Drawing.Color.White
        Me.TextBox205.Location = New System.Drawing.Point(321, 398)
        Me.TextBox205.Name = "TextBox205"
        Me.TextBox205.Size = New System.Drawing.Size(24, 23)
        Me.TextBox205.TabIndex = 394
        Me.TextBox205.Text = "12"
        Me.TextBox205.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox206
        '
        Me.TextBox206.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox206.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox206.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox206.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox206.ForeColor = System.Drawing.Color.White
        Me.TextBox206.Location = New System.Drawing.Point(296, 398)
        Me.TextBox206.Name = "TextBox206"
        Me.TextBox206.Size = New System.Drawing.Size(24, 23)
        Me.TextBox206.TabIndex = 393
        Me.TextBox206.Text = "11"
        Me.TextBox206.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox207
        '
        Me.TextBox207.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox207.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox207.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox207.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox207.ForeColor = System.Drawing.Color.White
        Me.TextBox207.Location = New System.Drawing.Point(271, 398)
        Me.TextBox207.Name = "TextBox207"
        Me.TextBox207.Size = New System.Drawing.Size(24, 23)
        Me.TextBox207.TabIndex = 392
        Me.TextBox207.Text = "10"
        Me.TextBox207.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox208
        '
        Me.TextBox208.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox208.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox208.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox208.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox208.ForeColor = System.Drawing.Color.White
        Me.TextBox208.Location = New System.Drawing.Point(246, 398)
        Me.TextBox208.Name = "TextBox208"
        Me.TextBox208.Size = New System.Drawing.Size(24, 23)
        Me.TextBox208.TabIndex = 391
        Me.TextBox208.Text = "9"
        Me.TextBox208.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox209
        '
        Me.TextBox209.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox209.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox209.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox209.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox209.ForeColor = System.Drawing.Color.White
        Me.TextBox209.Location = New System.Drawing.Point(221, 398)
        Me.TextBox209.Name = "TextBox209"
        Me.TextBox209.Size = New System.Drawing.Size(24, 23)
        Me.TextBox209.TabIndex = 390
        Me.TextBox209.Text = "8"
        Me.TextBox209.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox210
        '
        Me.TextBox210.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox210.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox210.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox210.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox210.ForeColor = System.Drawing.Color.White
        Me.TextBox210.Location = New System.Drawing.Point(196, 398)
        Me.TextBox210.Name = "TextBox210"
        Me.TextBox210.Size = New System.Drawing.Size(24, 23)
        Me.TextBox210.TabIndex = 389
        Me.TextBox210.Text = "7"
        Me.TextBox210.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox211
        '
        Me.TextBox211.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox211.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox211.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox211.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox211.ForeColor = System.Drawing.Color.White
        Me.TextBox211.Location = New System.Drawing.Point(171, 398)
        Me.TextBox211.Name = "TextBox211"
        Me.TextBox211.Size = New System.Drawing.Size(24, 23)
        Me.TextBox211.TabIndex = 388
        Me.TextBox211.Text = "6"
        Me.TextBox211.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox212
        '
        Me.TextBox212.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox212.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox212.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox212.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox212.ForeColor = System.Drawing.Color.White
        Me.TextBox212.Location = New System.Drawing.Point(146, 398)
        Me.TextBox212.Name = "TextBox212"
        Me.TextBox212.Size = New System.Drawing.Size(24, 23)
        Me.TextBox212.TabIndex = 387
        Me.TextBox212.Text = "5"
        Me.TextBox212.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox213
        '
        Me.TextBox213.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox213.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox213.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox213.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox213.ForeColor = System.Drawing.Color.White
        Me.TextBox213.Location = New System.Drawing.Point(121, 398)
        Me.TextBox213.Name = "TextBox213"
        Me.TextBox213.Size = New System.Drawing.Size(24, 23)
        Me.TextBox213.TabIndex = 386
        Me.TextBox213.Text = "4"
        Me.TextBox213.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox214
        '
        Me.TextBox214.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox214.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox214.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox214.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox214.ForeColor = System.Drawing.Color.White
        Me.TextBox214.Location = New System.Drawing.Point(96, 398)
        Me.TextBox214.Name = "TextBox214"
        Me.TextBox214.Size = New System.Drawing.Size(24, 23)
        Me.TextBox214.TabIndex = 385
        Me.TextBox214.Text = "3"
        Me.TextBox214.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox215
        '
        Me.TextBox215.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox215.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox215.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox215.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox215.ForeColor = System.Drawing.Color.White
        Me.TextBox215.Location = New System.Drawing.Point(71, 398)
        Me.TextBox215.Name = "TextBox215"
        Me.TextBox215.Size = New System.Drawing.Size(24, 23)
        Me.TextBox215.TabIndex = 384
        Me.TextBox215.Text = "2"
        Me.TextBox215.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox216
        '
        Me.TextBox216.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox216.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox216.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox216.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox216.ForeColor = System.Drawing.Color.White
        Me.TextBox216.Location = New System.Drawing.Point(46, 398)
        Me.TextBox216.Name = "TextBox216"
        Me.TextBox216.Size = New System.Drawing.Size(24, 23)
        Me.TextBox216.TabIndex = 383
        Me.TextBox216.Text = "1"
        Me.TextBox216.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB81
        '
        Me.TB81.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB81.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB81.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB81.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB81.ForeColor = System.Drawing.Color.Black
        Me.TB81.Location = New System.Drawing.Point(697, 309)
        Me.TB81.Multiline = True
        Me.TB81.Name = "TB81"
        Me.TB81.Size = New System.Drawing.Size(22, 75)
        Me.TB81.TabIndex = 382
        Me.TB81.Tag = "327"
        Me.TB81.Text = "222"
        Me.TB81.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB80
        '
        Me.TB80.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB80.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB80.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB80.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB80.ForeColor = System.Drawing.Color.Black
        Me.TB80.Location = New System.Drawing.Point(672, 309)
        Me.TB80.Multiline = True
        Me.TB80.Name = "TB80"
        Me.TB80.Size = New System.Drawing.Size(22, 75)
        Me.TB80.TabIndex = 381
        Me.TB80.Tag = "326"
        Me.TB80.Text = "220"
        Me.TB80.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB79
        '
        Me.TB79.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB79.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB79.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB79.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB79.ForeColor = System.Drawing.Color.Black
        Me.TB79.Location = New System.Drawing.Point(646, 309)
        Me.TB79.Multiline = True
        Me.TB79.Name = "TB79"
        Me.TB79.Size = New System.Drawing.Size(22, 75)
        Me.TB79.TabIndex = 380
        Me.TB79.Tag = "325"
        Me.TB79.Text = "221"
        Me.TB79.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB78
        '
        Me.TB78.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB78.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB78.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB78.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB78.ForeColor = System.Drawing.Color.Black
        Me.TB78.Location = New System.Drawing.Point(621, 309)
        Me.TB78.Multiline = True
        Me.TB78.Name = "TB78"
        Me.TB78.Size = New System.Drawing.Size(22, 75)
        Me.TB78.TabIndex = 379
        Me.TB78.Tag = "324"
        Me.TB78.Text = "202"
        Me.TB78.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB77
        '
        Me.TB77.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB77.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB77.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB77.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB77.ForeColor = System.Drawing.Color.Black
        Me.TB77.Location = New System.Drawing.Point(596, 309)
        Me.TB77.Multiline = True
        Me.TB77.Name = "TB77"
        Me.TB77.Size = New System.Drawing.Size(22, 75)
        Me.TB77.TabIndex = 378
        Me.TB77.Tag = "323"
        Me.TB77.Text = "200"
        Me.TB77.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB76
        '
        Me.TB76.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB76.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB76.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB76.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB76.ForeColor = System.Drawing.Color.Black
        Me.TB76.Location = New System.Drawing.Point(571, 309)
        Me.TB76.Multiline = True
        Me.TB76.Name = "TB76"
        Me.TB76.Size = New System.Drawing.Size(22, 75)
        Me.TB76.TabIndex = 377
        Me.TB76.Tag = "322"
        Me.TB76.Text = "201"
        Me.TB76.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB75
        '
        Me.TB75.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB75.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB75.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB75.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB75.ForeColor = System.Drawing.Color.Black
        Me.TB75.Location = New System.Drawing.Point(546, 309)
        Me.TB75.Multiline = True
        Me.TB75.Name = "TB75"
        Me.TB75.Size = New System.Drawing.Size(22, 75)
        Me.TB75.TabIndex = 376
        Me.TB75.Tag = "321"
        Me.TB75.Text = "212"
        Me.TB75.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB74
        '
        Me.TB74.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB74.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB74.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB74.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB74.ForeColor = System.Drawing.Color.Black
        Me.TB74.Location = New System.Drawing.Point(521, 309)
        Me.TB74.Multiline = True
        Me.TB74.Name = "TB74"
        Me.TB74.Size = New System.Drawing.Size(22, 75)
        Me.TB74.TabIndex = 375
        Me.TB74.Tag = "320"
        Me.TB74.Text = "210"
        Me.TB74.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB73
        '
        Me.TB73.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB73.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB73.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB73.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB73.ForeColor = System.Drawing.Color.Black
        Me.TB73.Location = New System.Drawing.Point(496, 309)
        Me.TB73.Multiline = True
        Me.TB73.Name = "TB73"
        Me.TB73.Size = New System.Drawing.Size(22, 75)
        Me.TB73.TabIndex = 374
        Me.TB73.Tag = "319"
        Me.TB73.Text = "211"
        Me.TB73.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB72
        '
        Me.TB72.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB72.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB72.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB72.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB72.ForeColor = System.Drawing.Color.Black
        Me.TB72.Location = New System.Drawing.Point(470, 309)
        Me.TB72.Multiline = True
        Me.TB72.Name = "TB72"
        Me.TB72.Size = New System.Drawing.Size(22, 75)
        Me.TB72.TabIndex = 373
        Me.TB72.Tag = "318"
        Me.TB72.Text = "022"
        Me.TB72.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB71
        '
        Me.TB71.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB71.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB71.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB71.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB71.ForeColor = System.Drawing.Color.Black
        Me.TB71.Location = New System.Drawing.Point(445, 309)
        Me.TB71.Multiline = True
        Me.TB71.Name = "TB71"
        Me.TB71.Size = New System.Drawing.Size(22, 75)
        Me.TB71.TabIndex = 372
        Me.TB71.Tag = "317"
        Me.TB71.Text = "020"
        Me.TB71.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB70
        '
        Me.TB70.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB70.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB70.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB70.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB70.ForeColor = System.Drawing.Color.Black
        Me.TB70.Location = New System.Drawing.Point(420, 309)
        Me.TB70.Multiline = True
        Me.TB70.Name = "TB70"
        Me.TB70.Size = New System.Drawing.Size(22, 75)
        Me.TB70.TabIndex = 371
        Me.TB70.Tag = "316"
        Me.TB70.Text = "021"
        Me.TB70.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB69
        '
        Me.TB69.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB69.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB69.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB69.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB69.ForeColor = System.Drawing.Color.Black
        Me.TB69.Location = New System.Drawing.Point(395, 309)
        Me.TB69.Multiline = True
        Me.TB69.Name = "TB69"
        Me.TB69.Size = New System.Drawing.Size(22, 75)
        Me.TB69.TabIndex = 370
        Me.TB69.Tag = "315"
        Me.TB69.Text = "002"
        Me.TB69.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB68
        '
        Me.TB68.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB68.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB68.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB68.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB68.ForeColor = System.Drawing.Color.Black
        Me.TB68.Location = New System.Drawing.Point(370, 309)
        Me.TB68.Multiline = True
        Me.TB68.Name = "TB68"
        Me.TB68.Size = New System.Drawing.Size(22, 75)
        Me.TB68.TabIndex = 369
        Me.TB68.Tag = "314"
        Me.TB68.Text = "000"
        Me.TB68.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB67
        '
        Me.TB67.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB67.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB67.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB67.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB67.ForeColor = System.Drawing.Color.Black
        Me.TB67.Location = New System.Drawing.Point(346, 309)
        Me.TB67.Multiline = True
        Me.TB67.Name = "TB67"
        Me.TB67.Size = New System.Drawing.Size(22, 75)
        Me.TB67.TabIndex = 368
        Me.TB67.Tag = "313"
        Me.TB67.Text = "001"
        Me.TB67.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB66
        '
        Me.TB66.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB66.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB66.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB66.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB66.ForeColor = System.Drawing.Color.Black
        Me.TB66.Location = New System.Drawing.Point(321, 309)
        Me.TB66.Multiline = True
        Me.TB66.Name = "TB66"
        Me.TB66.Size = New System.Drawing.Size(22, 75)
        Me.TB66.TabIndex = 367
        Me.TB66.Tag = "312"
        Me.TB66.Text = "012"
        Me.TB66.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB65
        '
        Me.TB65.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB65.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB65.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB65.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB65.ForeColor = System.Drawing.Color.Black
        Me.TB65.Location = New System.Drawing.Point(296, 309)
        Me.TB65.Multiline = True
        Me.TB65.Name = "TB65"
        Me.TB65.Size = New System.Drawing.Size(22, 74)
        Me.TB65.TabIndex = 366
        Me.TB65.Tag = "311"
        Me.TB65.Text = "010"
        Me.TB65.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB64
        '
        Me.TB64.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB64.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB64.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB64.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB64.ForeColor = System.Drawing.Color.Black
        Me.TB64.Location = New System.Drawing.Point(271, 309)
        Me.TB64.Multiline = True
        Me.TB64.Name = "TB64"
        Me.TB64.Size = New System.Drawing.Size(22, 75)
        Me.TB64.TabIndex = 365
        Me.TB64.Tag = "310"
        Me.TB64.Text = "011"
        Me.TB64.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB63
        '
        Me.TB63.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB63.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB63.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB63.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB63.ForeColor = System.Drawing.Color.Black
        Me.TB63.Location = New System.Drawing.Point(246, 309)
        Me.TB63.Multiline = True
        Me.TB63.Name = "TB63"
        Me.TB63.Size = New System.Drawing.Size(22, 75)
        Me.TB63.TabIndex = 364
        Me.TB63.Tag = "309"
        Me.TB63.Text = "122"
        Me.TB63.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB62
        '
        Me.TB62.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB62.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB62.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB62.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB62.ForeColor = System.Drawing.Color.Black
        Me.TB62.Location = New System.Drawing.Point(220, 309)
        Me.TB62.Multiline = True
        Me.TB62.Name = "TB62"
        Me.TB62.Size = New System.Drawing.Size(22, 75)
        Me.TB62.TabIndex = 363
        Me.TB62.Tag = "308"
        Me.TB62.Text = "120"
        Me.TB62.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB61
        '
        Me.TB61.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB61.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB61.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB61.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB61.ForeColor = System.Drawing.Color.Black
        Me.TB61.Location = New System.Drawing.Point(195, 309)
        Me.TB61.Multiline = True
        Me.TB61.Name = "TB61"
        Me.TB61.Size = New System.Drawing.Size(22, 75)
        Me.TB61.TabIndex = 362
        Me.TB61.Tag = "307"
        Me.TB61.Text = "121"
        Me.TB61.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB60
        '
        Me.TB60.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB60.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB60.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB60.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB60.ForeColor = System.Drawing.Color.Black
        Me.TB60.Location = New System.Drawing.Point(170, 309)
        Me.TB60.Multiline = True
        Me.TB60.Name = "TB60"
        Me.TB60.Size = New System.Drawing.Size(22, 75)
        Me.TB60.TabIndex = 361
        Me.TB60.Tag = "306"
        Me.TB60.Text = "102"
        Me.TB60.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB59
        '
        Me.TB59.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TB59.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB59.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB59.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB59.ForeColor = System.Drawing.Color.Black
        Me.TB59.Location = New System.Drawing.Point(145, 309)
        Me.TB59.Multiline = True
        Me.TB59.Name = "TB59"

    End Sub

End Class
