Partial Class Verschieben
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Verschieben))
        Me.TextBox16 = New System.Windows.Forms.TextBox()
        Me.TextBox17 = New System.Windows.Forms.TextBox()
        Me.TextBox63 = New System.Windows.Forms.TextBox()
        Me.TextBox64 = New System.Windows.Forms.TextBox()
        Me.TextBox65 = New System.Windows.Forms.TextBox()
        Me.TextBox66 = New System.Windows.Forms.TextBox()
        Me.TextBox67 = New System.Windows.Forms.TextBox()
        Me.TextBox68 = New System.Windows.Forms.TextBox()
        Me.TextBox69 = New System.Windows.Forms.TextBox()
        Me.TextBox70 = New System.Windows.Forms.TextBox()
        Me.TextBox71 = New System.Windows.Forms.TextBox()
        Me.TextBox72 = New System.Windows.Forms.TextBox()
        Me.TextBox73 = New System.Windows.Forms.TextBox()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.aktualisiere = New System.Windows.Forms.Button()
        Me.TextBox62 = New System.Windows.Forms.TextBox()
        Me.TextBox61 = New System.Windows.Forms.TextBox()
        Me.TextBox60 = New System.Windows.Forms.TextBox()
        Me.TextBox59 = New System.Windows.Forms.TextBox()
        Me.TextBox58 = New System.Windows.Forms.TextBox()
        Me.TextBox57 = New System.Windows.Forms.TextBox()
        Me.TextBox56 = New System.Windows.Forms.TextBox()
        Me.TextBox55 = New System.Windows.Forms.TextBox()
        Me.TextBox54 = New System.Windows.Forms.TextBox()
        Me.TextBox53 = New System.Windows.Forms.TextBox()
        Me.TextBox52 = New System.Windows.Forms.TextBox()
        Me.TextBox51 = New System.Windows.Forms.TextBox()
        Me.TextBox50 = New System.Windows.Forms.TextBox()
        Me.TextBox49 = New System.Windows.Forms.TextBox()
        Me.TextBox48 = New System.Windows.Forms.TextBox()
        Me.TextBox47 = New System.Windows.Forms.TextBox()
        Me.TextBox46 = New System.Windows.Forms.TextBox()
        Me.TextBox45 = New System.Windows.Forms.TextBox()
        Me.TextBox44 = New System.Windows.Forms.TextBox()
        Me.TextBox43 = New System.Windows.Forms.TextBox()
        Me.TextBox42 = New System.Windows.Forms.TextBox()
        Me.TextBox41 = New System.Windows.Forms.TextBox()
        Me.TextBox40 = New System.Windows.Forms.TextBox()
        Me.TextBox39 = New System.Windows.Forms.TextBox()
        Me.TextBox38 = New System.Windows.Forms.TextBox()
        Me.TextBox37 = New System.Windows.Forms.TextBox()
        Me.TextBox36 = New System.Windows.Forms.TextBox()
        Me.TextBox35 = New System.Windows.Forms.TextBox()
        Me.TextBox34 = New System.Windows.Forms.TextBox()
        Me.TextBox33 = New System.Windows.Forms.TextBox()
        Me.TextBox32 = New System.Windows.Forms.TextBox()
        Me.TextBox31 = New System.Windows.Forms.TextBox()
        Me.TextBox30 = New System.Windows.Forms.TextBox()
        Me.TextBox29 = New System.Windows.Forms.TextBox()
        Me.TextBox28 = New System.Windows.Forms.TextBox()
        Me.TextBox27 = New System.Windows.Forms.TextBox()
        Me.TextBox26 = New System.Windows.Forms.TextBox()
        Me.TextBox25 = New System.Windows.Forms.TextBox()
        Me.TextBox24 = New System.Windows.Forms.TextBox()
        Me.TextBox23 = New System.Windows.Forms.TextBox()
        Me.TextBox22 = New System.Windows.Forms.TextBox()
        Me.TextBox21 = New System.Windows.Forms.TextBox()
        Me.TextBox20 = New System.Windows.Forms.TextBox()
        Me.TextBox19 = New System.Windows.Forms.TextBox()
        Me.TextBox18 = New System.Windows.Forms.TextBox()
        Me.TBAnzahlReihen = New System.Windows.Forms.TextBox()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.TBAnzahlReihen2 = New System.Windows.Forms.TextBox()
        Me.Button46 = New System.Windows.Forms.Button()
        Me.ListBox2 = New System.Windows.Forms.ListBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.T15 = New System.Windows.Forms.Label()
        Me.T14 = New System.Windows.Forms.Label()
        Me.T13 = New System.Windows.Forms.Label()
        Me.T12 = New System.Windows.Forms.Label()
        Me.T11 = New System.Windows.Forms.Label()
        Me.T10 = New System.Windows.Forms.Label()
        Me.T8 = New System.Windows.Forms.Label()
        Me.T9 = New System.Windows.Forms.Label()
        Me.T7 = New System.Windows.Forms.Label()
        Me.T6 = New System.Windows.Forms.Label()
        Me.T5 = New System.Windows.Forms.Label()
        Me.T3 = New System.Windows.Forms.Label()
        Me.T2 = New System.Windows.Forms.Label()
        Me.T1 = New System.Windows.Forms.Label()
        Me.T4 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.TextBox11 = New System.Windows.Forms.TextBox()
        Me.TextBox12 = New System.Windows.Forms.TextBox()
        Me.TextBox13 = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.TextBox162 = New System.Windows.Forms.TextBox()
        Me.TextBox161 = New System.Windows.Forms.TextBox()
        Me.TextBox160 = New System.Windows.Forms.TextBox()
        Me.TextBox159 = New System.Windows.Forms.TextBox()
        Me.TextBox158 = New System.Windows.Forms.TextBox()
        Me.TextBox157 = New System.Windows.Forms.TextBox()
        Me.TextBox156 = New System.Windows.Forms.TextBox()
        Me.TextBox155 = New System.Windows.Forms.TextBox()
        Me.TextBox154 = New System.Windows.Forms.TextBox()
        Me.TextBox153 = New System.Windows.Forms.TextBox()
        Me.TextBox152 = New System.Windows.Forms.TextBox()
        Me.TextBox151 = New System.Windows.Forms.TextBox()
        Me.TextBox150 = New System.Windows.Forms.TextBox()
        Me.TextBox149 = New System.Windows.Forms.TextBox()
        Me.TextBox148 = New System.Windows.Forms.TextBox()
        Me.TextBox147 = New System.Windows.Forms.TextBox()
        Me.TextBox146 = New System.Windows.Forms.TextBox()
        Me.TextBox145 = New System.Windows.Forms.TextBox()
        Me.TextBox144 = New System.Windows.Forms.TextBox()
        Me.TextBox143 = New System.Windows.Forms.TextBox()
        Me.TextBox142 = New System.Windows.Forms.TextBox()
        Me.TextBox141 = New System.Windows.Forms.TextBox()
        Me.TextBox140 = New System.Windows.Forms.TextBox()
        Me.TextBox139 = New System.Windows.Forms.TextBox()
        Me.TextBox138 = New System.Windows.Forms.TextBox()
        Me.TextBox137 = New System.Windows.Forms.TextBox()
        Me.TextBox136 = New System.Windows.Forms.TextBox()
        Me.TextBox135 = New System.Windows.Forms.TextBox()
        Me.TextBox134 = New System.Windows.Forms.TextBox()
        Me.TextBox133 = New System.Windows.Forms.TextBox()
        Me.TextBox132 = New System.Windows.Forms.TextBox()
        Me.TextBox131 = New System.Windows.Forms.TextBox()
        Me.TextBox130 = New System.Windows.Forms.TextBox()
        Me.TextBox129 = New System.Windows.Forms.TextBox()
        Me.TextBox128 = New System.Windows.Forms.TextBox()
        Me.TextBox127 = New System.Windows.Forms.TextBox()
        Me.TextBox126 = New System.Windows.Forms.TextBox()
        Me.TextBox125 = New System.Windows.Forms.TextBox()
        Me.TextBox124 = New System.Windows.Forms.TextBox()
        Me.TextBox123 = New System.Windows.Forms.TextBox()
        Me.TextBox122 = New System.Windows.Forms.TextBox()
        Me.TextBox121 = New System.Windows.Forms.TextBox()
        Me.TextBox120 = New System.Windows.Forms.TextBox()
        Me.TextBox119 = New System.Windows.Forms.TextBox()
        Me.TextBox118 = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'TextBox16
        '
        Me.TextBox16.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TextBox16.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox16.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox16.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox16.ForeColor = System.Drawing.Color.Black
        Me.TextBox16.Location = New System.Drawing.Point(253, 440)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.ReadOnly = True
        Me.TextBox16.Size = New System.Drawing.Size(24, 13)
        Me.TextBox16.TabIndex = 362
        Me.TextBox16.TabStop = False
        Me.TextBox16.Text = "13 :"
        Me.TextBox16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox17
        '
        Me.TextBox17.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TextBox17.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox17.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox17.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox17.ForeColor = System.Drawing.Color.Black
        Me.TextBox17.Location = New System.Drawing.Point(253, 408)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.ReadOnly = True
        Me.TextBox17.Size = New System.Drawing.Size(24, 13)
        Me.TextBox17.TabIndex = 361
        Me.TextBox17.TabStop = False
        Me.TextBox17.Text = "12 :"
        Me.TextBox17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox63
        '
        Me.TextBox63.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TextBox63.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox63.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox63.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox63.ForeColor = System.Drawing.Color.Black
        Me.TextBox63.Location = New System.Drawing.Point(253, 376)
        Me.TextBox63.Name = "TextBox63"
        Me.TextBox63.ReadOnly = True
        Me.TextBox63.Size = New System.Drawing.Size(24, 13)
        Me.TextBox63.TabIndex = 360
        Me.TextBox63.TabStop = False
        Me.TextBox63.Text = "11 :"
        Me.TextBox63.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox64
        '
        Me.TextBox64.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TextBox64.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox64.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox64.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox64.ForeColor = System.Drawing.Color.Black
        Me.TextBox64.Location = New System.Drawing.Point(253, 344)
        Me.TextBox64.Name = "TextBox64"
        Me.TextBox64.ReadOnly = True
        Me.TextBox64.Size = New System.Drawing.Size(24, 13)
        Me.TextBox64.TabIndex = 359
        Me.TextBox64.TabStop = False
        Me.TextBox64.Text = "10 :"
        Me.TextBox64.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox65
        '
        Me.TextBox65.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TextBox65.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox65.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox65.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox65.ForeColor = System.Drawing.Color.Black
        Me.TextBox65.Location = New System.Drawing.Point(253, 312)
        Me.TextBox65.Name = "TextBox65"
        Me.TextBox65.ReadOnly = True
        Me.TextBox65.Size = New System.Drawing.Size(24, 13)
        Me.TextBox65.TabIndex = 358
        Me.TextBox65.TabStop = False
        Me.TextBox65.Text = "09 :"
        Me.TextBox65.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox66
        '
        Me.TextBox66.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TextBox66.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox66.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox66.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox66.ForeColor = System.Drawing.Color.Black
        Me.TextBox66.Location = New System.Drawing.Point(253, 280)
        Me.TextBox66.Name = "TextBox66"
        Me.TextBox66.ReadOnly = True
        Me.TextBox66.Size = New System.Drawing.Size(24, 13)
        Me.TextBox66.TabIndex = 357
        Me.TextBox66.TabStop = False
        Me.TextBox66.Text = "08 :"
        Me.TextBox66.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox67
        '
        Me.TextBox67.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TextBox67.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox67.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox67.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox67.ForeColor = System.Drawing.Color.Black
        Me.TextBox67.Location = New System.Drawing.Point(253, 248)
        Me.TextBox67.Name = "TextBox67"
        Me.TextBox67.ReadOnly = True
        Me.TextBox67.Size = New System.Drawing.Size(24, 13)
        Me.TextBox67.TabIndex = 356
        Me.TextBox67.TabStop = False
        Me.TextBox67.Text = "07 :"
        Me.TextBox67.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox68
        '
        Me.TextBox68.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TextBox68.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox68.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox68.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox68.ForeColor = System.Drawing.Color.Black
        Me.TextBox68.Location = New System.Drawing.Point(253, 216)
        Me.TextBox68.Name = "TextBox68"
        Me.TextBox68.ReadOnly = True
        Me.TextBox68.Size = New System.Drawing.Size(24, 13)
        Me.TextBox68.TabIndex = 355
        Me.TextBox68.TabStop = False
        Me.TextBox68.Text = "06 :"
        Me.TextBox68.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox69
        '
        Me.TextBox69.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TextBox69.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox69.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox69.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox69.ForeColor = System.Drawing.Color.Black
        Me.TextBox69.Location = New System.Drawing.Point(253, 184)
        Me.TextBox69.Name = "TextBox69"
        Me.TextBox69.ReadOnly = True
        Me.TextBox69.Size = New System.Drawing.Size(24, 13)
        Me.TextBox69.TabIndex = 354
        Me.TextBox69.TabStop = False
        Me.TextBox69.Text = "05 :"
        Me.TextBox69.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox70
        '
        Me.TextBox70.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TextBox70.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox70.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox70.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox70.ForeColor = System.Drawing.Color.Black
        Me.TextBox70.Location = New System.Drawing.Point(253, 152)
        Me.TextBox70.Name = "TextBox70"
        Me.TextBox70.ReadOnly = True
        Me.TextBox70.Size = New System.Drawing.Size(24, 13)
        Me.TextBox70.TabIndex = 353
        Me.TextBox70.TabStop = False
        Me.TextBox70.Text = "04 :"
        Me.TextBox70.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox71
        '
        Me.TextBox71.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TextBox71.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox71.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox71.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox71.ForeColor = System.Drawing.Color.Black
        Me.TextBox71.Location = New System.Drawing.Point(253, 120)
        Me.TextBox71.Name = "TextBox71"
        Me.TextBox71.ReadOnly = True
        Me.TextBox71.Size = New System.Drawing.Size(24, 13)
        Me.TextBox71.TabIndex = 352
        Me.TextBox71.TabStop = False
        Me.TextBox71.Text = "03 :"
        Me.TextBox71.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox72
        '
        Me.TextBox72.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TextBox72.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox72.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox72.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox72.ForeColor = System.Drawing.Color.Black
        Me.TextBox72.Location = New System.Drawing.Point(253, 88)
        Me.TextBox72.Name = "TextBox72"
        Me.TextBox72.ReadOnly = True
        Me.TextBox72.Size = New System.Drawing.Size(24, 13)
        Me.TextBox72.TabIndex = 351
        Me.TextBox72.TabStop = False
        Me.TextBox72.Text = "02 :"
        Me.TextBox72.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox73
        '
        Me.TextBox73.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TextBox73.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox73.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox73.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox73.ForeColor = System.Drawing.Color.Black
        Me.TextBox73.Location = New System.Drawing.Point(253, 56)
        Me.TextBox73.Name = "TextBox73"
        Me.TextBox73.ReadOnly = True
        Me.TextBox73.Size = New System.Drawing.Size(24, 13)
        Me.TextBox73.TabIndex = 350
        Me.TextBox73.TabStop = False
        Me.TextBox73.Text = "01 :"
        Me.TextBox73.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label43
        '
        Me.Label43.BackColor = System.Drawing.Color.Transparent
        Me.Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.Location = New System.Drawing.Point(388, 28)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(24, 23)
        Me.Label43.TabIndex = 349
        Me.Label43.Text = "2"
        '
        'Label41
        '
        Me.Label41.BackColor = System.Drawing.Color.Transparent
        Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.Location = New System.Drawing.Point(340, 28)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(24, 23)
        Me.Label41.TabIndex = 348
        Me.Label41.Text = "0"
        '
        'Label40
        '
        Me.Label40.BackColor = System.Drawing.Color.Transparent
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(296, 28)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(16, 23)
        Me.Label40.TabIndex = 347
        Me.Label40.Text = "1"
        '
        'aktualisiere
        '
        Me.aktualisiere.BackColor = System.Drawing.Color.SpringGreen
        Me.aktualisiere.Cursor = System.Windows.Forms.Cursors.Hand
        Me.aktualisiere.Image = CType(resources.GetObject("aktualisiere.Image"), System.Drawing.Image)
        Me.aktualisiere.Location = New System.Drawing.Point(23, 29)
        Me.aktualisiere.Name = "aktualisiere"
        Me.aktualisiere.Size = New System.Drawing.Size(40, 23)
        Me.aktualisiere.TabIndex = 346
        Me.aktualisiere.UseVisualStyleBackColor = False
        '
        'TextBox62
        '
        Me.TextBox62.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox62.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox62.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox62.Location = New System.Drawing.Point(379, 501)
        Me.TextBox62.Name = "TextBox62"
        Me.TextBox62.ReadOnly = True
        Me.TextBox62.Size = New System.Drawing.Size(48, 22)
        Me.TextBox62.TabIndex = 345
        Me.TextBox62.Text = "0"
        Me.TextBox62.Visible = False
        '
        'TextBox61
        '
        Me.TextBox61.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox61.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox61.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox61.Location = New System.Drawing.Point(331, 501)
        Me.TextBox61.Name = "TextBox61"
        Me.TextBox61.ReadOnly = True
        Me.TextBox61.Size = New System.Drawing.Size(48, 22)
        Me.TextBox61.TabIndex = 344
        Me.TextBox61.Text = "0"
        Me.TextBox61.Visible = False
        '
        'TextBox60
        '
        Me.TextBox60.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox60.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox60.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox60.Location = New System.Drawing.Point(283, 501)
        Me.TextBox60.Name = "TextBox60"
        Me.TextBox60.ReadOnly = True
        Me.TextBox60.Size = New System.Drawing.Size(48, 22)
        Me.TextBox60.TabIndex = 343
        Me.TextBox60.Text = "0"
        Me.TextBox60.Visible = False
        '
        'TextBox59
        '
        Me.TextBox59.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox59.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox59.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox59.Location = New System.Drawing.Point(379, 469)
        Me.TextBox59.Name = "TextBox59"
        Me.TextBox59.ReadOnly = True
        Me.TextBox59.Size = New System.Drawing.Size(48, 22)
        Me.TextBox59.TabIndex = 342
        Me.TextBox59.Text = "0"
        Me.TextBox59.Visible = False
        '
        'TextBox58
        '
        Me.TextBox58.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox58.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox58.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox58.Location = New System.Drawing.Point(331, 469)
        Me.TextBox58.Name = "TextBox58"
        Me.TextBox58.ReadOnly = True
        Me.TextBox58.Size = New System.Drawing.Size(48, 22)
        Me.TextBox58.TabIndex = 341
        Me.TextBox58.Text = "0"
        Me.TextBox58.Visible = False
        '
        'TextBox57
        '
        Me.TextBox57.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox57.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox57.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox57.Location = New System.Drawing.Point(283, 469)
        Me.TextBox57.Name = "TextBox57"
        Me.TextBox57.ReadOnly = True
        Me.TextBox57.Size = New System.Drawing.Size(48, 22)
        Me.TextBox57.TabIndex = 340
        Me.TextBox57.Text = "0"
        Me.TextBox57.Visible = False
        '
        'TextBox56
        '
        Me.TextBox56.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox56.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox56.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox56.Location = New System.Drawing.Point(379, 437)
        Me.TextBox56.Name = "TextBox56"
        Me.TextBox56.ReadOnly = True
        Me.TextBox56.Size = New System.Drawing.Size(48, 22)
        Me.TextBox56.TabIndex = 339
        Me.TextBox56.Text = "0"
        '
        'TextBox55
        '
        Me.TextBox55.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox55.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox55.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox55.Location = New System.Drawing.Point(331, 437)
        Me.TextBox55.Name = "TextBox55"
        Me.TextBox55.ReadOnly = True
        Me.TextBox55.Size = New System.Drawing.Size(48, 22)
        Me.TextBox55.TabIndex = 338
        Me.TextBox55.Text = "0"
        '
        'TextBox54
        '
        Me.TextBox54.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox54.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox54.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox54.Location = New System.Drawing.Point(283, 437)
        Me.TextBox54.Name = "TextBox54"
        Me.TextBox54.ReadOnly = True
        Me.TextBox54.Size = New System.Drawing.Size(48, 22)
        Me.TextBox54.TabIndex = 337
        Me.TextBox54.Text = "0"
        '
        'TextBox53
        '
        Me.TextBox53.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox53.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox53.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox53.Location = New System.Drawing.Point(379, 405)
        Me.TextBox53.Name = "TextBox53"
        Me.TextBox53.ReadOnly = True
        Me.TextBox53.Size = New System.Drawing.Size(48, 22)
        Me.TextBox53.TabIndex = 336
        Me.TextBox53.Text = "0"
        '
        'TextBox52
        '
        Me.TextBox52.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox52.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox52.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox52.Location = New System.Drawing.Point(331, 405)
        Me.TextBox52.Name = "TextBox52"
        Me.TextBox52.ReadOnly = True
        Me.TextBox52.Size = New System.Drawing.Size(48, 22)
        Me.TextBox52.TabIndex = 335
        Me.TextBox52.Text = "0"
        '
        'TextBox51
        '
        Me.TextBox51.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox51.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox51.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox51.Location = New System.Drawing.Point(283, 405)
        Me.TextBox51.Name = "TextBox51"
        Me.TextBox51.ReadOnly = True
        Me.TextBox51.Size = New System.Drawing.Size(48, 22)
        Me.TextBox51.TabIndex = 334
        Me.TextBox51.Text = "0"
        '
        'TextBox50
        '
        Me.TextBox50.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox50.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox50.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox50.Location = New System.Drawing.Point(379, 373)
        Me.TextBox50.Name = "TextBox50"
        Me.TextBox50.ReadOnly = True
        Me.TextBox50.Size = New System.Drawing.Size(48, 22)
        Me.TextBox50.TabIndex = 333
        Me.TextBox50.Text = "0"
        '
        'TextBox49
        '
        Me.TextBox49.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox49.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox49.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox49.Location = New System.Drawing.Point(331, 373)
        Me.TextBox49.Name = "TextBox49"
        Me.TextBox49.ReadOnly = True
        Me.TextBox49.Size = New System.Drawing.Size(48, 22)
        Me.TextBox49.TabIndex = 332
        Me.TextBox49.Text = "0"
        '
        'TextBox48
        '
        Me.TextBox48.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox48.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox48.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox48.Location = New System.Drawing.Point(283, 373)
        Me.TextBox48.Name = "TextBox48"
        Me.TextBox48.ReadOnly = True
        Me.TextBox48.Size = New System.Drawing.Size(48, 22)
        Me.TextBox48.TabIndex = 331
        Me.TextBox48.Text = "0"
        '
        'TextBox47
        '
        Me.TextBox47.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox47.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox47.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox47.Location = New System.Drawing.Point(379, 341)
        Me.TextBox47.Name = "TextBox47"
        Me.TextBox47.ReadOnly = True
        Me.TextBox47.Size = New System.Drawing.Size(48, 22)
        Me.TextBox47.TabIndex = 330
        Me.TextBox47.Text = "0"
        '
        'TextBox46
        '
        Me.TextBox46.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox46.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox46.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox46.Location = New System.Drawing.Point(331, 341)
        Me.TextBox46.Name = "TextBox46"
        Me.TextBox46.ReadOnly = True
        Me.TextBox46.Size = New System.Drawing.Size(48, 22)
        Me.TextBox46.TabIndex = 329
        Me.TextBox46.Text = "0"
        '
        'TextBox45
        '
        Me.TextBox45.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox45.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox45.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox45.Location = New System.Drawing.Point(283, 341)
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.ReadOnly = True
        Me.TextBox45.Size = New System.Drawing.Size(48, 22)
        Me.TextBox45.TabIndex = 328
        Me.TextBox45.Text = "0"
        '
        'TextBox44
        '
        Me.TextBox44.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox44.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox44.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox44.Location = New System.Drawing.Point(379, 309)
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox44.ReadOnly = True
        Me.TextBox44.Size = New System.Drawing.Size(48, 22)
        Me.TextBox44.TabIndex = 327
        Me.TextBox44.Text = "0"
        '
        'TextBox43
        '
        Me.TextBox43.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox43.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox43.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox43.Location = New System.Drawing.Point(331, 309)
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox43.ReadOnly = True
        Me.TextBox43.Size = New System.Drawing.Size(48, 22)
        Me.TextBox43.TabIndex = 326
        Me.TextBox43.Text = "0"
        '
        'TextBox42
        '
        Me.TextBox42.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox42.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox42.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox42.Location = New System.Drawing.Point(283, 309)
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.ReadOnly = True
        Me.TextBox42.Size = New System.Drawing.Size(48, 22)
        Me.TextBox42.TabIndex = 325
        Me.TextBox42.Text = "0"
        '
        'TextBox41
        '
        Me.TextBox41.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox41.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox41.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox41.Location = New System.Drawing.Point(379, 277)
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.ReadOnly = True
        Me.TextBox41.Size = New System.Drawing.Size(48, 22)
        Me.TextBox41.TabIndex = 324
        Me.TextBox41.Text = "0"
        '
        'TextBox40
        '
        Me.TextBox40.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox40.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox40.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox40.Location = New System.Drawing.Point(331, 277)
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.ReadOnly = True
        Me.TextBox40.Size = New System.Drawing.Size(48, 22)
        Me.TextBox40.TabIndex = 323
        Me.TextBox40.Text = "0"
        '
        'TextBox39
        '
        Me.TextBox39.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox39.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox39.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox39.Location = New System.Drawing.Point(283, 277)
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.ReadOnly = True
        Me.TextBox39.Size = New System.Drawing.Size(48, 22)
        Me.TextBox39.TabIndex = 322
        Me.TextBox39.Text = "0"
        '
        'TextBox38
        '
        Me.TextBox38.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox38.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox38.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox38.Location = New System.Drawing.Point(379, 245)
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.ReadOnly = True
        Me.TextBox38.Size = New System.Drawing.Size(48, 22)
        Me.TextBox38.TabIndex = 321
        Me.TextBox38.Text = "0"
        '
        'TextBox37
        '
        Me.TextBox37.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox37.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox37.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox37.Location = New System.Drawing.Point(331, 245)
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.ReadOnly = True
        Me.TextBox37.Size = New System.Drawing.Size(48, 22)
        Me.TextBox37.TabIndex = 320
        Me.TextBox37.Text = "0"
        '
        'TextBox36
        '
        Me.TextBox36.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox36.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox36.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox36.Location = New System.Drawing.Point(283, 245)
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.ReadOnly = True
        Me.TextBox36.Size = New System.Drawing.Size(48, 22)
        Me.TextBox36.TabIndex = 319
        Me.TextBox36.Text = "0"
        '
        'TextBox35
        '
        Me.TextBox35.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox35.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox35.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox35.Location = New System.Drawing.Point(379, 213)
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.ReadOnly = True
        Me.TextBox35.Size = New System.Drawing.Size(48, 22)
        Me.TextBox35.TabIndex = 318
        Me.TextBox35.Text = "0"
        '
        'TextBox34
        '
        Me.TextBox34.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox34.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox34.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox34.Location = New System.Drawing.Point(331, 213)
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.ReadOnly = True
        Me.TextBox34.Size = New System.Drawing.Size(48, 22)
        Me.TextBox34.TabIndex = 317
        Me.TextBox34.Text = "0"
        '
        'TextBox33
        '
        Me.TextBox33.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox33.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox33.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox33.Location = New System.Drawing.Point(283, 213)
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.ReadOnly = True
        Me.TextBox33.Size = New System.Drawing.Size(48, 22)
        Me.TextBox33.TabIndex = 316
        Me.TextBox33.Text = "0"
        '
        'TextBox32
        '
        Me.TextBox32.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox32.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox32.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox32.Location = New System.Drawing.Point(379, 181)
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.ReadOnly = True
        Me.TextBox32.Size = New System.Drawing.Size(48, 22)
        Me.TextBox32.TabIndex = 315
        Me.TextBox32.Text = "0"
        '
        'TextBox31
        '
        Me.TextBox31.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox31.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox31.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox31.Location = New System.Drawing.Point(331, 181)
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.ReadOnly = True
        Me.TextBox31.Size = New System.Drawing.Size(48, 22)
        Me.TextBox31.TabIndex = 314
        Me.TextBox31.Text = "0"
        '
        'TextBox30
        '
        Me.TextBox30.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox30.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox30.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox30.Location = New System.Drawing.Point(283, 181)
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.ReadOnly = True
        Me.TextBox30.Size = New System.Drawing.Size(48, 22)
        Me.TextBox30.TabIndex = 313
        Me.TextBox30.Text = "0"
        '
        'TextBox29
        '
        Me.TextBox29.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox29.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox29.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox29.Location = New System.Drawing.Point(379, 149)
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.ReadOnly = True
        Me.TextBox29.Size = New System.Drawing.Size(48, 22)
        Me.TextBox29.TabIndex = 312
        Me.TextBox29.Text = "0"
        '
        'TextBox28
        '
        Me.TextBox28.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox28.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox28.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox28.Location = New System.Drawing.Point(331, 149)
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.ReadOnly = True
        Me.TextBox28.Size = New System.Drawing.Size(48, 22)
        Me.TextBox28.TabIndex = 311
        Me.TextBox28.Text = "0"
        '
        'TextBox27
        '
        Me.TextBox27.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox27.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox27.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox27.Location = New System.Drawing.Point(283, 149)
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.ReadOnly = True
        Me.TextBox27.Size = New System.Drawing.Size(48, 22)
        Me.TextBox27.TabIndex = 310
        Me.TextBox27.Text = "0"
        '
        'TextBox26
        '
        Me.TextBox26.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox26.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox26.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox26.Location = New System.Drawing.Point(379, 117)
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.ReadOnly = True
        Me.TextBox26.Size = New System.Drawing.Size(48, 22)
        Me.TextBox26.TabIndex = 309
        Me.TextBox26.Text = "0"
        '
        'TextBox25
        '
        Me.TextBox25.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox25.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox25.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox25.Location = New System.Drawing.Point(331, 117)
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.ReadOnly = True
        Me.TextBox25.Size = New System.Drawing.Size(48, 22)
        Me.TextBox25.TabIndex = 308
        Me.TextBox25.Text = "0"
        '
        'TextBox24
        '
        Me.TextBox24.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox24.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox24.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox24.Location = New System.Drawing.Point(283, 117)
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.ReadOnly = True
        Me.TextBox24.Size = New System.Drawing.Size(48, 22)
        Me.TextBox24.TabIndex = 307
        Me.TextBox24.Text = "0"
        '
        'TextBox23
        '
        Me.TextBox23.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox23.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox23.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox23.Location = New System.Drawing.Point(379, 85)
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.ReadOnly = True
        Me.TextBox23.Size = New System.Drawing.Size(48, 22)
        Me.TextBox23.TabIndex = 306
        Me.TextBox23.Text = "0"
        '
        'TextBox22
        '
        Me.TextBox22.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox22.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox22.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox22.Location = New System.Drawing.Point(331, 85)
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.ReadOnly = True
        Me.TextBox22.Size = New System.Drawing.Size(48, 22)
        Me.TextBox22.TabIndex = 305
        Me.TextBox22.Text = "0"
        '
        'TextBox21
        '
        Me.TextBox21.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox21.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox21.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox21.Location = New System.Drawing.Point(283, 85)
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.ReadOnly = True
        Me.TextBox21.Size = New System.Drawing.Size(48, 22)
        Me.TextBox21.TabIndex = 304
        Me.TextBox21.Text = "0"
        '
        'TextBox20
        '
        Me.TextBox20.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox20.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox20.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox20.Location = New System.Drawing.Point(379, 53)
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.ReadOnly = True
        Me.TextBox20.Size = New System.Drawing.Size(48, 22)
        Me.TextBox20.TabIndex = 303
        Me.TextBox20.Text = "0"
        '
        'TextBox19
        '
        Me.TextBox19.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox19.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox19.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox19.Location = New System.Drawing.Point(331, 53)
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.ReadOnly = True
        Me.TextBox19.Size = New System.Drawing.Size(48, 22)
        Me.TextBox19.TabIndex = 302
        Me.TextBox19.Text = "0"
        '
        'TextBox18
        '
        Me.TextBox18.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox18.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox18.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox18.Location = New System.Drawing.Point(283, 53)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.ReadOnly = True
        Me.TextBox18.Size = New System.Drawing.Size(48, 22)
        Me.TextBox18.TabIndex = 301
        Me.TextBox18.Text = "0"
        '
        'TBAnzahlReihen
        '
        Me.TBAnzahlReihen.Location = New System.Drawing.Point(15, 493)
        Me.TBAnzahlReihen.Name = "TBAnzahlReihen"
        Me.TBAnzahlReihen.Size = New System.Drawing.Size(232, 20)
        Me.TBAnzahlReihen.TabIndex = 300
        '
        'ListBox1
        '
        Me.ListBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox1.ItemHeight = 16
        Me.ListBox1.Location = New System.Drawing.Point(15, 53)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(232, 436)
        Me.ListBox1.TabIndex = 299
        '
        'TBAnzahlReihen2
        '
        Me.TBAnzahlReihen2.Location = New System.Drawing.Point(657, 501)
        Me.TBAnzahlReihen2.Name = "TBAnzahlReihen2"
        Me.TBAnzahlReihen2.Size = New System.Drawing.Size(216, 20)
        Me.TBAnzahlReihen2.TabIndex = 365
        Me.TBAnzahlReihen2.Text = "Anzahl Reihen : "
        '
        'Button46
        '
        Me.Button46.BackColor = System.Drawing.Color.SpringGreen
        Me.Button46.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button46.Location = New System.Drawing.Point(657, 29)
        Me.Button46.Name = "Button46"
        Me.Button46.Size = New System.Drawing.Size(216, 23)
        Me.Button46.TabIndex = 364
        Me.Button46.Text = "umbauen"
        Me.Button46.UseVisualStyleBackColor = False
        '
        'ListBox2
        '
        Me.ListBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox2.HorizontalScrollbar = True
        Me.ListBox2.ItemHeight = 16
        Me.ListBox2.Location = New System.Drawing.Point(657, 52)
        Me.ListBox2.Name = "ListBox2"
        Me.ListBox2.Size = New System.Drawing.Size(216, 436)
        Me.ListBox2.TabIndex = 363
        '
        'Button1
        '
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button1.Location = New System.Drawing.Point(525, 53)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(39, 23)
        Me.Button1.TabIndex = 381
        Me.Button1.Text = ">>>"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button2.Location = New System.Drawing.Point(525, 85)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(39, 23)
        Me.Button2.TabIndex = 382
        Me.Button2.Text = ">>>"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button3.Location = New System.Drawing.Point(525, 115)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(39, 23)
        Me.Button3.TabIndex = 383
        Me.Button3.Text = ">>>"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button4.Location = New System.Drawing.Point(525, 149)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(39, 23)
        Me.Button4.TabIndex = 384
        Me.Button4.Text = ">>>"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button5.Location = New System.Drawing.Point(525, 184)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(39, 23)
        Me.Button5.TabIndex = 385
        Me.Button5.Text = ">>>"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button6.Location = New System.Drawing.Point(525, 213)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(39, 23)
        Me.Button6.TabIndex = 386
        Me.Button6.Text = ">>>"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button7.Location = New System.Drawing.Point(525, 243)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(39, 23)
        Me.Button7.TabIndex = 387
        Me.Button7.Text = ">>>"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button8.Location = New System.Drawing.Point(525, 277)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(39, 23)
        Me.Button8.TabIndex = 388
        Me.Button8.Text = ">>>"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Button9
        '
        Me.Button9.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button9.Location = New System.Drawing.Point(525, 312)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(39, 23)
        Me.Button9.TabIndex = 389
        Me.Button9.Text = ">>>"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Button10
        '
        Me.Button10.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button10.Location = New System.Drawing.Point(525, 343)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(39, 23)
        Me.Button10.TabIndex = 390
        Me.Button10.Text = ">>>"
        Me.Button10.UseVisualStyleBackColor = True
        '
        'Button11
        '
        Me.Button11.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button11.Location = New System.Drawing.Point(525, 371)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(39, 23)
        Me.Button11.TabIndex = 391
        Me.Button11.Text = ">>>"
        Me.Button11.UseVisualStyleBackColor = True
        '
        'Button12
        '
        Me.Button12.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button12.Location = New System.Drawing.Point(525, 403)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(39, 23)
        Me.Button12.TabIndex = 392
        Me.Button12.Text = ">>>"
        Me.Button12.UseVisualStyleBackColor = True
        '
        'Button13
        '
        Me.Button13.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button13.Location = New System.Drawing.Point(525, 436)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(39, 23)
        Me.Button13.TabIndex = 393
        Me.Button13.Text = ">>>"
        Me.Button13.UseVisualStyleBackColor = True
        '
        'Button14
        '
        Me.Button14.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button14.Location = New System.Drawing.Point(525, 468)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(39, 23)
        Me.Button14.TabIndex = 394
        Me.Button14.Text = ">>>"
        Me.Button14.UseVisualStyleBackColor = True
        Me.Button14.Visible = False
        '
        'Button15
        '
        Me.Button15.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button15.Location = New System.Drawing.Point(525, 500)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(39, 23)
        Me.Button15.TabIndex = 395
        Me.Button15.Text = ">>>"
        Me.Button15.UseVisualStyleBackColor = True
        Me.Button15.Visible = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Olive
        Me.Label4.Cursor = System.Windows.Forms.Cursors.AppStarting
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(454, 150)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(55, 16)
        Me.Label4.TabIndex = 396
        Me.Label4.Tag = "4"
        Me.Label4.Text = "Spiel 04"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Khaki
        Me.Label1.Cursor = System.Windows.Forms.Cursors.AppStarting
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(454, 53)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(55, 16)
        Me.Label1.TabIndex = 397
        Me.Label1.Tag = "1"
        Me.Label1.Text = "Spiel 01"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Yellow
        Me.Label2.Cursor = System.Windows.Forms.Cursors.AppStarting
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(454, 85)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(55, 16)
        Me.Label2.TabIndex = 398
        Me.Label2.Tag = "2"
        Me.Label2.Text = "Spiel 02"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Gold
        Me.Label3.Cursor = System.Windows.Forms.Cursors.AppStarting
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(454, 115)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(55, 16)
        Me.Label3.TabIndex = 399
        Me.Label3.Tag = "3"
        Me.Label3.Text = "Spiel 03"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Salmon
        Me.Label5.Cursor = System.Windows.Forms.Cursors.AppStarting
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(454, 181)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(55, 16)
        Me.Label5.TabIndex = 400
        Me.Label5.Tag = "5"
        Me.Label5.Text = "Spiel 05"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Tomato
        Me.Label6.Cursor = System.Windows.Forms.Cursors.AppStarting
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(454, 211)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(55, 16)
        Me.Label6.TabIndex = 401
        Me.Label6.Tag = "6"
        Me.Label6.Text = "Spiel 06"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.OrangeRed
        Me.Label7.Cursor = System.Windows.Forms.Cursors.AppStarting
        Me.Label7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(454, 245)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(55, 16)
        Me.Label7.TabIndex = 402
        Me.Label7.Tag = "7"
        Me.Label7.Text = "Spiel 07"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.OliveDrab
        Me.Label8.Cursor = System.Windows.Forms.Cursors.AppStarting
        Me.Label8.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(454, 312)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(55, 16)
        Me.Label8.TabIndex = 403
        Me.Label8.Tag = "9"
        Me.Label8.Text = "Spiel 09"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.GreenYellow
        Me.Label9.Cursor = System.Windows.Forms.Cursors.AppStarting
        Me.Label9.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(454, 277)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(55, 16)
        Me.Label9.TabIndex = 404
        Me.Label9.Tag = "8"
        Me.Label9.Text = "Spiel 08"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.DarkOliveGreen
        Me.Label10.Cursor = System.Windows.Forms.Cursors.AppStarting
        Me.Label10.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(454, 339)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(55, 16)
        Me.Label10.TabIndex = 405
        Me.Label10.Tag = "10"
        Me.Label10.Text = "Spiel 10"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.SpringGreen
        Me.Label11.Cursor = System.Windows.Forms.Cursors.AppStarting
        Me.Label11.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(454, 371)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(54, 16)
        Me.Label11.TabIndex = 406
        Me.Label11.Tag = "11"
        Me.Label11.Text = "Spiel 11"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Aquamarine
        Me.Label12.Cursor = System.Windows.Forms.Cursors.AppStarting
        Me.Label12.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(454, 404)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(55, 16)
        Me.Label12.TabIndex = 407
        Me.Label12.Tag = "12"
        Me.Label12.Text = "Spiel 12"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.DarkTurquoise
        Me.Label13.Cursor = System.Windows.Forms.Cursors.AppStarting
        Me.Label13.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(454, 436)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(55, 16)
        Me.Label13.TabIndex = 408
        Me.Label13.Tag = "13"
        Me.Label13.Text = "Spiel 13"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Teal
        Me.Label14.Cursor = System.Windows.Forms.Cursors.AppStarting
        Me.Label14.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(454, 472)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(55, 16)
        Me.Label14.TabIndex = 409
        Me.Label14.Tag = "14"
        Me.Label14.Text = "Spiel 14"
        Me.Label14.Visible = False
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.DarkSlateBlue
        Me.Label15.Cursor = System.Windows.Forms.Cursors.AppStarting
        Me.Label15.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(454, 503)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(55, 16)
        Me.Label15.TabIndex = 410
        Me.Label15.Tag = "15"
        Me.Label15.Text = "Spiel 15"
        Me.Label15.Visible = False
        '
        'T15
        '
        Me.T15.AllowDrop = True
        Me.T15.AutoSize = True
        Me.T15.BackColor = System.Drawing.Color.DarkSlateBlue
        Me.T15.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T15.Location = New System.Drawing.Point(584, 503)
        Me.T15.Name = "T15"
        Me.T15.Size = New System.Drawing.Size(55, 16)
        Me.T15.TabIndex = 425
        Me.T15.Tag = "15"
        Me.T15.Text = "Spiel 15"
        Me.T15.Visible = False
        '
        'T14
        '
        Me.T14.AllowDrop = True
        Me.T14.AutoSize = True
        Me.T14.BackColor = System.Drawing.Color.Teal
        Me.T14.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T14.Location = New System.Drawing.Point(584, 472)
        Me.T14.Name = "T14"
        Me.T14.Size = New System.Drawing.Size(55, 16)
        Me.T14.TabIndex = 424
        Me.T14.Tag = "14"
        Me.T14.Text = "Spiel 14"
        Me.T14.Visible = False
        '
        'T13
        '
        Me.T13.AllowDrop = True
        Me.T13.AutoSize = True
        Me.T13.BackColor = System.Drawing.Color.DarkTurquoise
        Me.T13.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T13.Location = New System.Drawing.Point(584, 436)
        Me.T13.Name = "T13"
        Me.T13.Size = New System.Drawing.Size(55, 16)
        Me.T13.TabIndex = 423
        Me.T13.Tag = "13"
        Me.T13.Text = "Spiel 13"
        '
        'T12
        '
        Me.T12.AllowDrop = True
        Me.T12.AutoSize = True
        Me.T12.BackColor = System.Drawing.Color.Aquamarine
        Me.T12.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T12.Location = New System.Drawing.Point(584, 404)
        Me.T12.Name = "T12"
        Me.T12.Size = New System.Drawing.Size(55, 16)
        Me.T12.TabIndex = 422
        Me.T12.Tag = "12"
        Me.T12.Text = "Spiel 12"
        '
        'T11
        '
        Me.T11.AllowDrop = True
        Me.T11.AutoSize = True
        Me.T11.BackColor = System.Drawing.Color.SpringGreen
        Me.T11.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T11.Location = New System.Drawing.Point(584, 371)
        Me.T11.Name = "T11"
        Me.T11.Size = New System.Drawing.Size(54, 16)
        Me.T11.TabIndex = 421
        Me.T11.Tag = "11"
        Me.T11.Text = "Spiel 11"
        '
        'T10
        '
        Me.T10.AllowDrop = True
        Me.T10.AutoSize = True
        Me.T10.BackColor = System.Drawing.Color.DarkOliveGreen
        Me.T10.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T10.Location = New System.Drawing.Point(584, 339)
        Me.T10.Name = "T10"
        Me.T10.Size = New System.Drawing.Size(55, 16)
        Me.T10.TabIndex = 420
        Me.T10.Tag = "10"
        Me.T10.Text = "Spiel 10"
        '
        'T8
        '
        Me.T8.AllowDrop = True
        Me.T8.AutoSize = True
        Me.T8.BackColor = System.Drawing.Color.GreenYellow
        Me.T8.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T8.Location = New System.Drawing.Point(584, 277)
        Me.T8.Name = "T8"
        Me.T8.Size = New System.Drawing.Size(55, 16)
        Me.T8.TabIndex = 419
        Me.T8.Tag = "8"
        Me.T8.Text = "Spiel 08"
        '
        'T9
        '
        Me.T9.AllowDrop = True
        Me.T9.AutoSize = True
        Me.T9.BackColor = System.Drawing.Color.OliveDrab
        Me.T9.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T9.Location = New System.Drawing.Point(584, 312)
        Me.T9.Name = "T9"
        Me.T9.Size = New System.Drawing.Size(55, 16)
        Me.T9.TabIndex = 418
        Me.T9.Tag = "9"
        Me.T9.Text = "Spiel 09"
        '
        'T7
        '
        Me.T7.AllowDrop = True
        Me.T7.AutoSize = True
        Me.T7.BackColor = System.Drawing.Color.OrangeRed
        Me.T7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T7.Location = New System.Drawing.Point(584, 245)
        Me.T7.Name = "T7"
        Me.T7.Size = New System.Drawing.Size(55, 16)
        Me.T7.TabIndex = 417
        Me.T7.Tag = "7"
        Me.T7.Text = "Spiel 07"
        '
        'T6
        '
        Me.T6.AllowDrop = True
        Me.T6.AutoSize = True
        Me.T6.BackColor = System.Drawing.Color.Tomato
        Me.T6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T6.Location = New System.Drawing.Point(584, 211)
        Me.T6.Name = "T6"
        Me.T6.Size = New System.Drawing.Size(55, 16)
        Me.T6.TabIndex = 416
        Me.T6.Tag = "6"
        Me.T6.Text = "Spiel 06"
        '
        'T5
        '
        Me.T5.AllowDrop = True
        Me.T5.AutoSize = True
        Me.T5.BackColor = System.Drawing.Color.Salmon
        Me.T5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T5.Location = New System.Drawing.Point(584, 181)
        Me.T5.Name = "T5"
        Me.T5.Size = New System.Drawing.Size(55, 16)
        Me.T5.TabIndex = 415
        Me.T5.Tag = "5"
        Me.T5.Text = "Spiel 05"
        '
        'T3
        '
        Me.T3.AllowDrop = True
        Me.T3.AutoSize = True
        Me.T3.BackColor = System.Drawing.Color.Gold
        Me.T3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T3.Location = New System.Drawing.Point(584, 115)
        Me.T3.Name = "T3"
        Me.T3.Size = New System.Drawing.Size(55, 16)
        Me.T3.TabIndex = 414
        Me.T3.Tag = "3"
        Me.T3.Text = "Spiel 03"
        '
        'T2
        '
        Me.T2.AllowDrop = True
        Me.T2.AutoSize = True
        Me.T2.BackColor = System.Drawing.Color.Yellow
        Me.T2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T2.Location = New System.Drawing.Point(584, 85)
        Me.T2.Name = "T2"
        Me.T2.Size = New System.Drawing.Size(55, 16)
        Me.T2.TabIndex = 413
        Me.T2.Tag = "2"
        Me.T2.Text = "Spiel 02"
        '
        'T1
        '
        Me.T1.AllowDrop = True
        Me.T1.AutoSize = True
        Me.T1.BackColor = System.Drawing.Color.Khaki
        Me.T1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T1.Location = New System.Drawing.Point(584, 53)
        Me.T1.Name = "T1"
        Me.T1.Size = New System.Drawing.Size(55, 16)
        Me.T1.TabIndex = 412
        Me.T1.Tag = "1"
        Me.T1.Text = "Spiel 01"
        '
        'T4
        '
        Me.T4.AllowDrop = True
        Me.T4.AutoSize = True
        Me.T4.BackColor = System.Drawing.Color.Olive
        Me.T4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T4.Location = New System.Drawing.Point(584, 150)
        Me.T4.Name = "T4"
        Me.T4.Size = New System.Drawing.Size(55, 16)
        Me.T4.TabIndex = 411
        Me.T4.Tag = "4"
        Me.T4.Text = "Spiel 04"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(20, 534)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(888, 16)
        Me.Label16.TabIndex = 426
        Me.Label16.Text = "Hinweis : mit dem Mauszeiger auf das gewünschte Spiel zeigen , Maustaste drücken " & _
    "und  nach rechts in das neue Spiel ziehen,Drag and Drop Methode"
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox1.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.ForeColor = System.Drawing.Color.Black
        Me.TextBox1.Location = New System.Drawing.Point(878, 444)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(24, 13)
        Me.TextBox1.TabIndex = 487
        Me.TextBox1.TabStop = False
        Me.TextBox1.Text = "13 :"
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TextBox2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox2.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2.ForeColor = System.Drawing.Color.Black
        Me.TextBox2.Location = New System.Drawing.Point(878, 412)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ReadOnly = True
        Me.TextBox2.Size = New System.Drawing.Size(24, 13)
        Me.TextBox2.TabIndex = 486
        Me.TextBox2.TabStop = False
        Me.TextBox2.Text = "12 :"
        Me.TextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox3
        '
        Me.TextBox3.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TextBox3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox3.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox3.ForeColor = System.Drawing.Color.Black
        Me.TextBox3.Location = New System.Drawing.Point(878, 380)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.ReadOnly = True
        Me.TextBox3.Size = New System.Drawing.Size(24, 13)
        Me.TextBox3.TabIndex = 485
        Me.TextBox3.TabStop = False
        Me.TextBox3.Text = "11 :"
        Me.TextBox3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox4
        '
        Me.TextBox4.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TextBox4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox4.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox4.ForeColor = System.Drawing.Color.Black
        Me.TextBox4.Location = New System.Drawing.Point(878, 348)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.ReadOnly = True
        Me.TextBox4.Size = New System.Drawing.Size(24, 13)
        Me.TextBox4.TabIndex = 484
        Me.TextBox4.TabStop = False
        Me.TextBox4.Text = "10 :"
        Me.TextBox4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox5
        '
        Me.TextBox5.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TextBox5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox5.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox5.ForeColor = System.Drawing.Color.Black
        Me.TextBox5.Location = New System.Drawing.Point(878, 316)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.ReadOnly = True
        Me.TextBox5.Size = New System.Drawing.Size(24, 13)
        Me.TextBox5.TabIndex = 483
        Me.TextBox5.TabStop = False
        Me.TextBox5.Text = "09 :"
        Me.TextBox5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox6
        '
        Me.TextBox6.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TextBox6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox6.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox6.ForeColor = System.Drawing.Color.Black
        Me.TextBox6.Location = New System.Drawing.Point(878, 284)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.ReadOnly = True
        Me.TextBox6.Size = New System.Drawing.Size(24, 13)
        Me.TextBox6.TabIndex = 482
        Me.TextBox6.TabStop = False
        Me.TextBox6.Text = "08 :"
        Me.TextBox6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox7
        '
        Me.TextBox7.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TextBox7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox7.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox7.ForeColor = System.Drawing.Color.Black
        Me.TextBox7.Location = New System.Drawing.Point(878, 252)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.ReadOnly = True
        Me.TextBox7.Size = New System.Drawing.Size(24, 13)
        Me.TextBox7.TabIndex = 481
        Me.TextBox7.TabStop = False
        Me.TextBox7.Text = "07 :"
        Me.TextBox7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox8
        '
        Me.TextBox8.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TextBox8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox8.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox8.ForeColor = System.Drawing.Color.Black
        Me.TextBox8.Location = New System.Drawing.Point(878, 220)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.ReadOnly = True
        Me.TextBox8.Size = New System.Drawing.Size(24, 13)
        Me.TextBox8.TabIndex = 480
        Me.TextBox8.TabStop = False
        Me.TextBox8.Text = "06 :"
        Me.TextBox8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox9
        '
        Me.TextBox9.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TextBox9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox9.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox9.ForeColor = System.Drawing.Color.Black
        Me.TextBox9.Location = New System.Drawing.Point(878, 188)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.ReadOnly = True
        Me.TextBox9.Size = New System.Drawing.Size(24, 13)
        Me.TextBox9.TabIndex = 479
        Me.TextBox9.TabStop = False
        Me.TextBox9.Text = "05 :"
        Me.TextBox9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox10
        '
        Me.TextBox10.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TextBox10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox10.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox10.ForeColor = System.Drawing.Color.Black
        Me.TextBox10.Location = New System.Drawing.Point(878, 156)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.ReadOnly = True
        Me.TextBox10.Size = New System.Drawing.Size(24, 13)
        Me.TextBox10.TabIndex = 478
        Me.TextBox10.TabStop = False
        Me.TextBox10.Text = "04 :"
        Me.TextBox10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox11
        '
        Me.TextBox11.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TextBox11.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox11.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox11.ForeColor = System.Drawing.Color.Black
        Me.TextBox11.Location = New System.Drawing.Point(878, 124)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.ReadOnly = True
        Me.TextBox11.Size = New System.Drawing.Size(24, 13)
        Me.TextBox11.TabIndex = 477
        Me.TextBox11.TabStop = False
        Me.TextBox11.Text = "03 :"
        Me.TextBox11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox12
        '
        Me.TextBox12.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TextBox12.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox12.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox12.ForeColor = System.Drawing.Color.Black
        Me.TextBox12.Location = New System.Drawing.Point(878, 92)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.ReadOnly = True
        Me.TextBox12.Size = New System.Drawing.Size(24, 13)
        Me.TextBox12.TabIndex = 476
        Me.TextBox12.TabStop = False
        Me.TextBox12.Text = "02 :"
        Me.TextBox12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox13
        '
        Me.TextBox13.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TextBox13.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox13.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox13.ForeColor = System.Drawing.Color.Black
        Me.TextBox13.Location = New System.Drawing.Point(878, 60)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.ReadOnly = True
        Me.TextBox13.Size = New System.Drawing.Size(24, 13)
        Me.TextBox13.TabIndex = 475
        Me.TextBox13.TabStop = False
        Me.TextBox13.Text = "01 :"
        Me.TextBox13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(1013, 32)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(24, 23)
        Me.Label17.TabIndex = 474
        Me.Label17.Text = "2"
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(965, 32)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(24, 23)
        Me.Label18.TabIndex = 473
        Me.Label18.Text = "0"
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(921, 32)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(16, 23)
        Me.Label19.TabIndex = 472
        Me.Label19.Text = "1"
        '
        'TextBox162
        '
        Me.TextBox162.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox162.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox162.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox162.Location = New System.Drawing.Point(1004, 505)
        Me.TextBox162.Name = "TextBox162"
        Me.TextBox162.ReadOnly = True
        Me.TextBox162.Size = New System.Drawing.Size(48, 22)
        Me.TextBox162.TabIndex = 471
        Me.TextBox162.Text = "0"
        Me.TextBox162.Visible = False
        '
        'TextBox161
        '
        Me.TextBox161.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox161.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox161.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox161.Location = New System.Drawing.Point(956, 505)
        Me.TextBox161.Name = "TextBox161"
        Me.TextBox161.ReadOnly = True
        Me.TextBox161.Size = New System.Drawing.Size(48, 22)
        Me.TextBox161.TabIndex = 470
        Me.TextBox161.Text = "0"
        Me.TextBox161.Visible = False
        '
        'TextBox160
        '
        Me.TextBox160.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox160.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox160.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox160.Location = New System.Drawing.Point(908, 505)
        Me.TextBox160.Name = "TextBox160"
        Me.TextBox160.ReadOnly = True
        Me.TextBox160.Size = New System.Drawing.Size(48, 22)
        Me.TextBox160.TabIndex = 469
        Me.TextBox160.Text = "0"
        Me.TextBox160.Visible = False
        '
        'TextBox159
        '
        Me.TextBox159.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox159.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox159.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox159.Location = New System.Drawing.Point(1004, 473)
        Me.TextBox159.Name = "TextBox159"
        Me.TextBox159.ReadOnly = True
        Me.TextBox159.Size = New System.Drawing.Size(48, 22)
        Me.TextBox159.TabIndex = 468
        Me.TextBox159.Text = "0"
        Me.TextBox159.Visible = False
        '
        'TextBox158
        '
        Me.TextBox158.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox158.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox158.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox158.Location = New System.Drawing.Point(956, 473)
        Me.TextBox158.Name = "TextBox158"
        Me.TextBox158.ReadOnly = True
        Me.TextBox158.Size = New System.Drawing.Size(48, 22)
        Me.TextBox158.TabIndex = 467
        Me.TextBox158.Text = "0"
        Me.TextBox158.Visible = False
        '
        'TextBox157
        '
        Me.TextBox157.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox157.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox157.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox157.Location = New System.Drawing.Point(908, 473)
        Me.TextBox157.Name = "TextBox157"
        Me.TextBox157.ReadOnly = True
        Me.TextBox157.Size = New System.Drawing.Size(48, 22)
        Me.TextBox157.TabIndex = 466
        Me.TextBox157.Text = "0"
        Me.TextBox157.Visible = False
        '
        'TextBox156
        '
        Me.TextBox156.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox156.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox156.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox156.Location = New System.Drawing.Point(1004, 441)
        Me.TextBox156.Name = "TextBox156"
        Me.TextBox156.ReadOnly = True
        Me.TextBox156.Size = New System.Drawing.Size(48, 22)
        Me.TextBox156.TabIndex = 465
        Me.TextBox156.Text = "0"
        '
        'TextBox155
        '
        Me.TextBox155.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox155.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox155.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox155.Location = New System.Drawing.Point(956, 441)
        Me.TextBox155.Name = "TextBox155"
        Me.TextBox155.ReadOnly = True
        Me.TextBox155.Size = New System.Drawing.Size(48, 22)
        Me.TextBox155.TabIndex = 464
        Me.TextBox155.Text = "0"
        '
        'TextBox154
        '
        Me.TextBox154.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox154.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox154.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox154.Location = New System.Drawing.Point(908, 441)
        Me.TextBox154.Name = "TextBox154"
        Me.TextBox154.ReadOnly = True
        Me.TextBox154.Size = New System.Drawing.Size(48, 22)
        Me.TextBox154.TabIndex = 463
        Me.TextBox154.Text = "0"
        '
        'TextBox153
        '
        Me.TextBox153.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox153.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox153.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox153.Location = New System.Drawing.Point(1004, 409)
        Me.TextBox153.Name = "TextBox153"
        Me.TextBox153.ReadOnly = True
        Me.TextBox153.Size = New System.Drawing.Size(48, 22)
        Me.TextBox153.TabIndex = 462
        Me.TextBox153.Text = "0"
        '
        'TextBox152
        '
        Me.TextBox152.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox152.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox152.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox152.Location = New System.Drawing.Point(956, 409)
        Me.TextBox152.Name = "TextBox152"
        Me.TextBox152.ReadOnly = True
        Me.TextBox152.Size = New System.Drawing.Size(48, 22)
        Me.TextBox152.TabIndex = 461
        Me.TextBox152.Text = "0"
        '
        'TextBox151
        '
        Me.TextBox151.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox151.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox151.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox151.Location = New System.Drawing.Point(908, 409)
        Me.TextBox151.Name = "TextBox151"
        Me.TextBox151.ReadOnly = True
        Me.TextBox151.Size = New System.Drawing.Size(48, 22)
        Me.TextBox151.TabIndex = 460
        Me.TextBox151.Text = "0"
        '
        'TextBox150
        '
        Me.TextBox150.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox150.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox150.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox150.Location = New System.Drawing.Point(1004, 377)
        Me.TextBox150.Name = "TextBox150"
        Me.TextBox150.ReadOnly = True
        Me.TextBox150.Size = New System.Drawing.Size(48, 22)
        Me.TextBox150.TabIndex = 459
        Me.TextBox150.Text = "0"
        '
        'TextBox149
        '
        Me.TextBox149.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox149.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox149.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox149.Location = New System.Drawing.Point(956, 377)
        Me.TextBox149.Name = "TextBox149"
        Me.TextBox149.ReadOnly = True
        Me.TextBox149.Size = New System.Drawing.Size(48, 22)
        Me.TextBox149.TabIndex = 458
        Me.TextBox149.Text = "0"
        '
        'TextBox148
        '
        Me.TextBox148.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox148.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox148.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox148.Location = New System.Drawing.Point(908, 377)
        Me.TextBox148.Name = "TextBox148"
        Me.TextBox148.ReadOnly = True
        Me.TextBox148.Size = New System.Drawing.Size(48, 22)
        Me.TextBox148.TabIndex = 457
        Me.TextBox148.Text = "0"
        '
        'TextBox147
        '
        Me.TextBox147.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox147.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox147.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox147.Location = New System.Drawing.Point(1004, 345)
        Me.TextBox147.Name = "TextBox147"
        Me.TextBox147.ReadOnly = True
        Me.TextBox147.Size = New System.Drawing.Size(48, 22)
        Me.TextBox147.TabIndex = 456
        Me.TextBox147.Text = "0"
        '
        'TextBox146
        '
        Me.TextBox146.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox146.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox146.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox146.Location = New System.Drawing.Point(956, 345)
        Me.TextBox146.Name = "TextBox146"
        Me.TextBox146.ReadOnly = True
        Me.TextBox146.Size = New System.Drawing.Size(48, 22)
        Me.TextBox146.TabIndex = 455
        Me.TextBox146.Text = "0"
        '
        'TextBox145
        '
        Me.TextBox145.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox145.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox145.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox145.Location = New System.Drawing.Point(908, 345)
        Me.TextBox145.Name = "TextBox145"
        Me.TextBox145.ReadOnly = True
        Me.TextBox145.Size = New System.Drawing.Size(48, 22)
        Me.TextBox145.TabIndex = 454
        Me.TextBox145.Text = "0"
        '
        'TextBox144
        '
        Me.TextBox144.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox144.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox144.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox144.Location = New System.Drawing.Point(1004, 313)
        Me.TextBox144.Name = "TextBox144"
        Me.TextBox144.ReadOnly = True
        Me.TextBox144.Size = New System.Drawing.Size(48, 22)
        Me.TextBox144.TabIndex = 453
        Me.TextBox144.Text = "0"
        '
        'TextBox143
        '
        Me.TextBox143.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox143.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox143.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox143.Location = New System.Drawing.Point(956, 313)
        Me.TextBox143.Name = "TextBox143"
        Me.TextBox143.ReadOnly = True
        Me.TextBox143.Size = New System.Drawing.Size(48, 22)
        Me.TextBox143.TabIndex = 452
        Me.TextBox143.Text = "0"
        '
        'TextBox142
        '
        Me.TextBox142.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox142.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox142.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox142.Location = New System.Drawing.Point(908, 313)
        Me.TextBox142.Name = "TextBox142"
        Me.TextBox142.ReadOnly = True
        Me.TextBox142.Size = New System.Drawing.Size(48, 22)
        Me.TextBox142.TabIndex = 451
        Me.TextBox142.Text = "0"
        '
        'TextBox141
        '
        Me.TextBox141.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox141.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox141.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox141.Location = New System.Drawing.Point(1004, 281)
        Me.TextBox141.Name = "TextBox141"
        Me.TextBox141.ReadOnly = True
        Me.TextBox141.Size = New System.Drawing.Size(48, 22)
        Me.TextBox141.TabIndex = 450
        Me.TextBox141.Text = "0"
        '
        'TextBox140
        '
        Me.TextBox140.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox140.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox140.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox140.Location = New System.Drawing.Point(956, 281)
        Me.TextBox140.Name = "TextBox140"
        Me.TextBox140.ReadOnly = True
        Me.TextBox140.Size = New System.Drawing.Size(48, 22)
        Me.TextBox140.TabIndex = 449
        Me.TextBox140.Text = "0"
        '
        'TextBox139
        '
        Me.TextBox139.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox139.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox139.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox139.Location = New System.Drawing.Point(908, 281)
        Me.TextBox139.Name = "TextBox139"
        Me.TextBox139.ReadOnly = True
        Me.TextBox139.Size = New System.Drawing.Size(48, 22)
        Me.TextBox139.TabIndex = 448
        Me.TextBox139.Text = "0"
        '
        'TextBox138
        '
        Me.TextBox138.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox138.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox138.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox138.Location = New System.Drawing.Point(1004, 249)
        Me.TextBox138.Name = "TextBox138"
        Me.TextBox138.ReadOnly = True
        Me.TextBox138.Size = New System.Drawing.Size(48, 22)
        Me.TextBox138.TabIndex = 447
        Me.TextBox138.Text = "0"
        '
        'TextBox137
        '
        Me.TextBox137.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox137.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox137.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox137.Location = New System.Drawing.Point(956, 249)
        Me.TextBox137.Name = "TextBox137"
        Me.TextBox137.ReadOnly = True
        Me.TextBox137.Size = New System.Drawing.Size(48, 22)
        Me.TextBox137.TabIndex = 446
        Me.TextBox137.Text = "0"
        '
        'TextBox136
        '
        Me.TextBox136.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox136.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox136.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox136.Location = New System.Drawing.Point(908, 249)
        Me.TextBox136.Name = "TextBox136"
        Me.TextBox136.ReadOnly = True
        Me.TextBox136.Size = New System.Drawing.Size(48, 22)
        Me.TextBox136.TabIndex = 445
        Me.TextBox136.Text = "0"
        '
        'TextBox135
        '
        Me.TextBox135.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox135.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox135.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox135.Location = New System.Drawing.Point(1004, 217)
        Me.TextBox135.Name = "TextBox135"
        Me.TextBox135.ReadOnly = True
        Me.TextBox135.Size = New System.Drawing.Size(48, 22)
        Me.TextBox135.TabIndex = 444
        Me.TextBox135.Text = "0"
        '
        'TextBox134
        '
        Me.TextBox134.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox134.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox134.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox134.Location = New System.Drawing.Point(956, 217)
        Me.TextBox134.Name = "TextBox134"
        Me.TextBox134.ReadOnly = True
        Me.TextBox134.Size = New System.Drawing.Size(48, 22)
        Me.TextBox134.TabIndex = 443
        Me.TextBox134.Text = "0"
        '
        'TextBox133
        '
        Me.TextBox133.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox133.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox133.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox133.Location = New System.Drawing.Point(908, 217)
        Me.TextBox133.Name = "TextBox133"
        Me.TextBox133.ReadOnly = True
        Me.TextBox133.Size = New System.Drawing.Size(48, 22)
        Me.TextBox133.TabIndex = 442
        Me.TextBox133.Text = "0"
        '
        'TextBox132
        '
        Me.TextBox132.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox132.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox132.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox132.Location = New System.Drawing.Point(1004, 185)
        Me.TextBox132.Name = "TextBox132"
        Me.TextBox132.ReadOnly = True
        Me.TextBox132.Size = New System.Drawing.Size(48, 22)
        Me.TextBox132.TabIndex = 441
        Me.TextBox132.Text = "0"
        '
        'TextBox131
        '
        Me.TextBox131.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox131.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox131.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox131.Location = New System.Drawing.Point(956, 185)
        Me.TextBox131.Name = "TextBox131"
        Me.TextBox131.ReadOnly = True
        Me.TextBox131.Size = New System.Drawing.Size(48, 22)
        Me.TextBox131.TabIndex = 440
        Me.TextBox131.Text = "0"
        '
        'TextBox130
        '
        Me.TextBox130.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox130.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox130.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox130.Location = New System.Drawing.Point(908, 185)
        Me.TextBox130.Name = "TextBox130"
        Me.TextBox130.ReadOnly = True
        Me.TextBox130.Size = New System.Drawing.Size(48, 22)
        Me.TextBox130.TabIndex = 439
        Me.TextBox130.Text = "0"
        '
        'TextBox129
        '
        Me.TextBox129.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox129.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox129.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox129.Location = New System.Drawing.Point(1004, 153)
        Me.TextBox129.Name = "TextBox129"
        Me.TextBox129.ReadOnly = True
        Me.TextBox129.Size = New System.Drawing.Size(48, 22)
        Me.TextBox129.TabIndex = 438
        Me.TextBox129.Text = "0"
        '
        'TextBox128
        '
        Me.TextBox128.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox128.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox128.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox128.Location = New System.Drawing.Point(956, 153)
        Me.TextBox128.Name = "TextBox128"
        Me.TextBox128.ReadOnly = True
        Me.TextBox128.Size = New System.Drawing.Size(48, 22)
        Me.TextBox128.TabIndex = 437
        Me.TextBox128.Text = "0"
        '
        'TextBox127
        '
        Me.TextBox127.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox127.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox127.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox127.Location = New System.Drawing.Point(908, 153)
        Me.TextBox127.Name = "TextBox127"
        Me.TextBox127.ReadOnly = True
        Me.TextBox127.Size = New System.Drawing.Size(48, 22)
        Me.TextBox127.TabIndex = 436
        Me.TextBox127.Text = "0"
        '
        'TextBox126
        '
        Me.TextBox126.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox126.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox126.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox126.Location = New System.Drawing.Point(1004, 121)
        Me.TextBox126.Name = "TextBox126"
        Me.TextBox126.ReadOnly = True
        Me.TextBox126.Size = New System.Drawing.Size(48, 22)
        Me.TextBox126.TabIndex = 435
        Me.TextBox126.Text = "0"
        '
        'TextBox125
        '
        Me.TextBox125.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox125.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox125.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox125.Location = New System.Drawing.Point(956, 121)
        Me.TextBox125.Name = "TextBox125"
        Me.TextBox125.ReadOnly = True
        Me.TextBox125.Size = New System.Drawing.Size(48, 22)
        Me.TextBox125.TabIndex = 434
        Me.TextBox125.Text = "0"
        '
        'TextBox124
        '
        Me.TextBox124.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox124.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox124.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox124.Location = New System.Drawing.Point(908, 121)
        Me.TextBox124.Name = "TextBox124"
        Me.TextBox124.ReadOnly = True
        Me.TextBox124.Size = New System.Drawing.Size(48, 22)
        Me.TextBox124.TabIndex = 433
        Me.TextBox124.Text = "0"
        '
        'TextBox123
        '
        Me.TextBox123.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox123.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox123.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox123.Location = New System.Drawing.Point(1004, 89)
        Me.TextBox123.Name = "TextBox123"
        Me.TextBox123.ReadOnly = True
        Me.TextBox123.Size = New System.Drawing.Size(48, 22)
        Me.TextBox123.TabIndex = 432
        Me.TextBox123.Text = "0"
        '
        'TextBox122
        '
        Me.TextBox122.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox122.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox122.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox122.Location = New System.Drawing.Point(956, 89)
        Me.TextBox122.Name = "TextBox122"
        Me.TextBox122.ReadOnly = True
        Me.TextBox122.Size = New System.Drawing.Size(48, 22)
        Me.TextBox122.TabIndex = 431
        Me.TextBox122.Text = "0"
        '
        'TextBox121
        '
        Me.TextBox121.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox121.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox121.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox121.Location = New System.Drawing.Point(908, 89)
        Me.TextBox121.Name = "TextBox121"
        Me.TextBox121.ReadOnly = True
        Me.TextBox121.Size = New System.Drawing.Size(48, 22)
        Me.TextBox121.TabIndex = 430
        Me.TextBox121.Text = "0"
        '
        'TextBox120
        '
        Me.TextBox120.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox120.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox120.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox120.Location = New System.Drawing.Point(1004, 57)
        Me.TextBox120.Name = "TextBox120"
        Me.TextBox120.ReadOnly = True
        Me.TextBox120.Size = New System.Drawing.Size(48, 22)
        Me.TextBox120.TabIndex = 429
        Me.TextBox120.Text = "0"
        '
        'TextBox119
        '
        Me.TextBox119.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox119.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox119.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox119.Location = New System.Drawing.Point(956, 57)
        Me.TextBox119.Name = "TextBox119"
        Me.TextBox119.ReadOnly = True
        Me.TextBox119.Size = New System.Drawing.Size(48, 22)
        Me.TextBox119.TabIndex = 428
        Me.TextBox119.Text = "0"
        '
        'TextBox118
        '
        Me.TextBox118.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox118.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox118.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox118.Location = New System.Drawing.Point(908, 57)
        Me.TextBox118.Name = "TextBox118"
        Me.TextBox118.ReadOnly = True
        Me.TextBox118.Size = New System.Drawing.Size(48, 22)
        Me.TextBox118.TabIndex = 427
        Me.TextBox118.Text = "0"
        '
        'Verschieben
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(1083, 556)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.TextBox4)
        Me.Controls.Add(Me.TextBox5)
        Me.Controls.Add(Me.TextBox6)
        Me.Controls.Add(Me.TextBox7)
        Me.Controls.Add(Me.TextBox8)
        Me.Controls.Add(Me.TextBox9)
        Me.Controls.Add(Me.TextBox10)
        Me.Controls.Add(Me.TextBox11)
        Me.Controls.Add(Me.TextBox12)
        Me.Controls.Add(Me.TextBox13)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.TextBox162)
        Me.Controls.Add(Me.TextBox161)
        Me.Controls.Add(Me.TextBox160)
        Me.Controls.Add(Me.TextBox159)
        Me.Controls.Add(Me.TextBox158)
        Me.Controls.Add(Me.TextBox157)
        Me.Controls.Add(Me.TextBox156)
        Me.Controls.Add(Me.TextBox155)
        Me.Controls.Add(Me.TextBox154)
        Me.Controls.Add(Me.TextBox153)
        Me.Controls.Add(Me.TextBox152)
        Me.Controls.Add(Me.TextBox151)
        Me.Controls.Add(Me.TextBox150)
        Me.Controls.Add(Me.TextBox149)
        Me.Controls.Add(Me.TextBox148)
        Me.Controls.Add(Me.TextBox147)
        Me.Controls.Add(Me.TextBox146)
        Me.Controls.Add(Me.TextBox145)
        Me.Controls.Add(Me.TextBox144)
        Me.Controls.Add(Me.TextBox143)
        Me.Controls.Add(Me.TextBox142)
        Me.Controls.Add(Me.TextBox141)
        Me.Controls.Add(Me.TextBox140)
        Me.Controls.Add(Me.TextBox139)
        Me.Controls.Add(Me.TextBox138)
        Me.Controls.Add(Me.TextBox137)
        Me.Controls.Add(Me.TextBox136)
        Me.Controls.Add(Me.TextBox135)
        Me.Controls.Add(Me.TextBox134)
        Me.Controls.Add(Me.TextBox133)
        Me.Controls.Add(Me.TextBox132)
        Me.Controls.Add(Me.TextBox131)
        Me.Controls.Add(Me.TextBox130)
        Me.Controls.Add(Me.TextBox129)
        Me.Controls.Add(Me.TextBox128)
        Me.Controls.Add(Me.TextBox127)
        Me.Controls.Add(Me.TextBox126)
        Me.Controls.Add(Me.TextBox125)
        Me.Controls.Add(Me.TextBox124)
        Me.Controls.Add(Me.TextBox123)
        Me.Controls.Add(Me.TextBox122)
        Me.Controls.Add(Me.TextBox121)
        Me.Controls.Add(Me.TextBox120)
        Me.Controls.Add(Me.TextBox119)
        Me.Controls.Add(Me.TextBox118)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.T15)
        Me.Controls.Add(Me.T14)
        Me.Controls.Add(Me.T13)
        Me.Controls.Add(Me.T12)
        Me.Controls.Add(Me.T11)
        Me.Controls.Add(Me.T10)
        Me.Controls.Add(Me.T8)
        Me.Controls.Add(Me.T9)
        Me.Controls.Add(Me.T7)
        Me.Controls.Add(Me.T6)
        Me.Controls.Add(Me.T5)
        Me.Controls.Add(Me.T3)
        Me.Controls.Add(Me.T2)
        Me.Controls.Add(Me.T1)
        Me.Controls.Add(Me.T4)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Button15)
        Me.Controls.Add(Me.Button14)
        Me.Controls.Add(Me.Button13)
        Me.Controls.Add(Me.Button12)
        Me.Controls.Add(Me.Button11)
        Me.Controls.Add(Me.Button10)
        Me.Controls.Add(Me.Button9)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.TBAnzahlReihen2)
        Me.Controls.Add(Me.Button46)
        Me.Controls.Add(Me.ListBox2)
        Me.Controls.Add(Me.TextBox16)
        Me.Controls.Add(Me.TextBox17)
        Me.Controls.Add(Me.TextBox63)
        Me.Controls.Add(Me.TextBox64)
        Me.Controls.Add(Me.TextBox65)
        Me.Controls.Add(Me.TextBox66)
        Me.Controls.Add(Me.TextBox67)
        Me.Controls.Add(Me.TextBox68)
        Me.Controls.Add(Me.TextBox69)
        Me.Controls.Add(Me.TextBox70)
        Me.Controls.Add(Me.TextBox71)
        Me.Controls.Add(Me.TextBox72)
        Me.Controls.Add(Me.TextBox73)
        Me.Controls.Add(Me.Label43)
        Me.Controls.Add(Me.Label41)
        Me.Controls.Add(Me.Label40)
        Me.Controls.Add(Me.aktualisiere)
        Me.Controls.Add(Me.TextBox62)
        Me.Controls.Add(Me.TextBox61)
        Me.Controls.Add(Me.TextBox60)
        Me.Controls.Add(Me.TextBox59)
        Me.Controls.Add(Me.TextBox58)
        Me.Controls.Add(Me.TextBox57)
        Me.Controls.Add(Me.TextBox56)
        Me.Controls.Add(Me.TextBox55)
        Me.Controls.Add(Me.TextBox54)
        Me.Controls.Add(Me.TextBox53)
        Me.Controls.Add(Me.TextBox52)
        Me.Controls.Add(Me.TextBox51)
        Me.Controls.Add(Me.TextBox50)
        Me.Controls.Add(Me.TextBox49)
        Me.Controls.Add(Me.TextBox48)
        Me.Controls.Add(Me.TextBox47)
        Me.Controls.Add(Me.TextBox46)
        Me.Controls.Add(Me.TextBox45)
        Me.Controls.Add(Me.TextBox44)
        Me.Controls.Add(Me.TextBox43)
        Me.Controls.Add(Me.TextBox42)
        Me.Controls.Add(Me.TextBox41)
        Me.Controls.Add(Me.TextBox40)
        Me.Controls.Add(Me.TextBox39)
        Me.Controls.Add(Me.TextBox38)
        Me.Controls.Add(Me.TextBox37)
        Me.Controls.Add(Me.TextBox36)
        Me.Controls.Add(Me.TextBox35)
        Me.Controls.Add(Me.TextBox34)
        Me.Controls.Add(Me.TextBox33)
        Me.Controls.Add(Me.TextBox32)
        Me.Controls.Add(Me.TextBox31)
        Me.Controls.Add(Me.TextBox30)
        Me.Controls.Add(Me.TextBox29)
        Me.Controls.Add(Me.TextBox28)
        Me.Controls.Add(Me.TextBox27)
        Me.Controls.Add(Me.TextBox26)
        Me.Controls.Add(Me.TextBox25)
        Me.Controls.Add(Me.TextBox24)
        Me.Controls.Add(Me.TextBox23)
        Me.Controls.Add(Me.TextBox22)
        Me.Controls.Add(Me.TextBox21)
        Me.Controls.Add(Me.TextBox20)
        Me.Controls.Add(Me.TextBox19)
        Me.Controls.Add(Me.TextBox18)
        Me.Controls.Add(Me.TBAnzahlReihen)
        Me.Controls.Add(Me.ListBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Verschieben"
        Me.Text = "Verschieben"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
