Partial Class Quotex_5500_21
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Quotex_5500_21))
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.ListBox2 = New System.Windows.Forms.ListBox()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.ComboBox3 = New System.Windows.Forms.ComboBox()
        Me.ComboBox4 = New System.Windows.Forms.ComboBox()
        Me.ComboBox5 = New System.Windows.Forms.ComboBox()
        Me.ComboBox6 = New System.Windows.Forms.ComboBox()
        Me.ComboBox7 = New System.Windows.Forms.ComboBox()
        Me.ComboBox8 = New System.Windows.Forms.ComboBox()
        Me.ComboBox9 = New System.Windows.Forms.ComboBox()
        Me.ComboBox10 = New System.Windows.Forms.ComboBox()
        Me.ComboBox11 = New System.Windows.Forms.ComboBox()
        Me.ComboBox12 = New System.Windows.Forms.ComboBox()
        Me.ComboBox13 = New System.Windows.Forms.ComboBox()
        Me.ComboBox14 = New System.Windows.Forms.ComboBox()
        Me.ComboBox15 = New System.Windows.Forms.ComboBox()
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown2 = New System.Windows.Forms.NumericUpDown()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TBAnzahlReihen = New System.Windows.Forms.TextBox()
        Me.TBAnzahlReihen2 = New System.Windows.Forms.TextBox()
        Me.Einstellungen_abspeichern = New System.Windows.Forms.Button()
        Me.NumericUpDown3 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown4 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown5 = New System.Windows.Forms.NumericUpDown()
        Me.TextBox15 = New System.Windows.Forms.TextBox()
        Me.TextBox14 = New System.Windows.Forms.TextBox()
        Me.TextBox13 = New System.Windows.Forms.TextBox()
        Me.TextBox12 = New System.Windows.Forms.TextBox()
        Me.TextBox11 = New System.Windows.Forms.TextBox()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.NumericUpDown6 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown7 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown8 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown9 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown10 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown11 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown12 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown13 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown14 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown15 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown16 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown17 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown18 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown19 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown20 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown21 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown22 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown23 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown24 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown25 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown26 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown27 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown28 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown29 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown30 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown31 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown32 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown33 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown34 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown35 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown36 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown37 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown38 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown39 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown40 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown41 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown42 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown43 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown44 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown45 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown46 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown47 = New System.Windows.Forms.NumericUpDown()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.RadioButton4 = New System.Windows.Forms.RadioButton()
        Me.aktualisiere = New System.Windows.Forms.Button()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown47, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ListBox1
        '
        Me.ListBox1.HorizontalScrollbar = True
        Me.ListBox1.Location = New System.Drawing.Point(8, 40)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(176, 446)
        Me.ListBox1.TabIndex = 0
        '
        'ListBox2
        '
        Me.ListBox2.HorizontalScrollbar = True
        Me.ListBox2.Location = New System.Drawing.Point(752, 40)
        Me.ListBox2.Name = "ListBox2"
        Me.ListBox2.Size = New System.Drawing.Size(192, 446)
        Me.ListBox2.TabIndex = 1
        '
        'ComboBox1
        '
        Me.ComboBox1.DisplayMember = "1"
        Me.ComboBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox1.Items.AddRange(New Object() {"JA", "NEIN"})
        Me.ComboBox1.Location = New System.Drawing.Point(496, 40)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(64, 24)
        Me.ComboBox1.TabIndex = 3
        Me.ComboBox1.Text = "JA"
        Me.ComboBox1.ValueMember = "1"
        '
        'ComboBox2
        '
        Me.ComboBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox2.Items.AddRange(New Object() {"JA", "NEIN"})
        Me.ComboBox2.Location = New System.Drawing.Point(496, 72)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(64, 24)
        Me.ComboBox2.TabIndex = 4
        Me.ComboBox2.Text = "JA"
        '
        'ComboBox3
        '
        Me.ComboBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox3.Items.AddRange(New Object() {"JA", "NEIN"})
        Me.ComboBox3.Location = New System.Drawing.Point(496, 104)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(64, 24)
        Me.ComboBox3.TabIndex = 5
        Me.ComboBox3.Text = "JA"
        '
        'ComboBox4
        '
        Me.ComboBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox4.Items.AddRange(New Object() {"JA", "NEIN"})
        Me.ComboBox4.Location = New System.Drawing.Point(496, 136)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.Size = New System.Drawing.Size(64, 24)
        Me.ComboBox4.TabIndex = 6
        Me.ComboBox4.Text = "JA"
        '
        'ComboBox5
        '
        Me.ComboBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox5.Items.AddRange(New Object() {"JA", "NEIN"})
        Me.ComboBox5.Location = New System.Drawing.Point(496, 168)
        Me.ComboBox5.Name = "ComboBox5"
        Me.ComboBox5.Size = New System.Drawing.Size(64, 24)
        Me.ComboBox5.TabIndex = 7
        Me.ComboBox5.Text = "JA"
        '
        'ComboBox6
        '
        Me.ComboBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox6.Items.AddRange(New Object() {"JA", "NEIN"})
        Me.ComboBox6.Location = New System.Drawing.Point(496, 200)
        Me.ComboBox6.Name = "ComboBox6"
        Me.ComboBox6.Size = New System.Drawing.Size(64, 24)
        Me.ComboBox6.TabIndex = 8
        Me.ComboBox6.Text = "JA"
        '
        'ComboBox7
        '
        Me.ComboBox7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox7.Items.AddRange(New Object() {"JA", "NEIN"})
        Me.ComboBox7.Location = New System.Drawing.Point(496, 232)
        Me.ComboBox7.Name = "ComboBox7"
        Me.ComboBox7.Size = New System.Drawing.Size(64, 24)
        Me.ComboBox7.TabIndex = 9
        Me.ComboBox7.Text = "JA"
        '
        'ComboBox8
        '
        Me.ComboBox8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox8.Items.AddRange(New Object() {"JA", "NEIN"})
        Me.ComboBox8.Location = New System.Drawing.Point(496, 264)
        Me.ComboBox8.Name = "ComboBox8"
        Me.ComboBox8.Size = New System.Drawing.Size(64, 24)
        Me.ComboBox8.TabIndex = 10
        Me.ComboBox8.Text = "JA"
        '
        'ComboBox9
        '
        Me.ComboBox9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox9.Items.AddRange(New Object() {"JA", "NEIN"})
        Me.ComboBox9.Location = New System.Drawing.Point(496, 296)
        Me.ComboBox9.Name = "ComboBox9"
        Me.ComboBox9.Size = New System.Drawing.Size(64, 24)
        Me.ComboBox9.TabIndex = 11
        Me.ComboBox9.Text = "JA"
        '
        'ComboBox10
        '
        Me.ComboBox10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox10.Items.AddRange(New Object() {"JA", "NEIN"})
        Me.ComboBox10.Location = New System.Drawing.Point(496, 328)
        Me.ComboBox10.Name = "ComboBox10"
        Me.ComboBox10.Size = New System.Drawing.Size(64, 24)
        Me.ComboBox10.TabIndex = 12
        Me.ComboBox10.Text = "JA"
        '
        'ComboBox11
        '
        Me.ComboBox11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox11.Items.AddRange(New Object() {"JA", "NEIN"})
        Me.ComboBox11.Location = New System.Drawing.Point(496, 360)
        Me.ComboBox11.Name = "ComboBox11"
        Me.ComboBox11.Size = New System.Drawing.Size(64, 24)
        Me.ComboBox11.TabIndex = 13
        Me.ComboBox11.Text = "JA"
        '
        'ComboBox12
        '
        Me.ComboBox12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox12.Items.AddRange(New Object() {"JA", "NEIN"})
        Me.ComboBox12.Location = New System.Drawing.Point(496, 392)
        Me.ComboBox12.Name = "ComboBox12"
        Me.ComboBox12.Size = New System.Drawing.Size(64, 24)
        Me.ComboBox12.TabIndex = 14
        Me.ComboBox12.Text = "JA"
        '
        'ComboBox13
        '
        Me.ComboBox13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox13.Items.AddRange(New Object() {"JA", "NEIN"})
        Me.ComboBox13.Location = New System.Drawing.Point(496, 424)
        Me.ComboBox13.Name = "ComboBox13"
        Me.ComboBox13.Size = New System.Drawing.Size(64, 24)
        Me.ComboBox13.TabIndex = 15
        Me.ComboBox13.Text = "JA"
        '
        'ComboBox14
        '
        Me.ComboBox14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox14.Items.AddRange(New Object() {"JA", "NEIN"})
        Me.ComboBox14.Location = New System.Drawing.Point(496, 456)
        Me.ComboBox14.Name = "ComboBox14"
        Me.ComboBox14.Size = New System.Drawing.Size(64, 24)
        Me.ComboBox14.TabIndex = 16
        Me.ComboBox14.Text = "JA"
        '
        'ComboBox15
        '
        Me.ComboBox15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox15.Items.AddRange(New Object() {"JA", "NEIN"})
        Me.ComboBox15.Location = New System.Drawing.Point(496, 488)
        Me.ComboBox15.Name = "ComboBox15"
        Me.ComboBox15.Size = New System.Drawing.Size(64, 24)
        Me.ComboBox15.TabIndex = 17
        Me.ComboBox15.Text = "JA"
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.DecimalPlaces = 2
        Me.NumericUpDown1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown1.Increment = New Decimal(New Integer() {5, 0, 0, 131072})
        Me.NumericUpDown1.Location = New System.Drawing.Point(192, 40)
        Me.NumericUpDown1.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown1.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.Size = New System.Drawing.Size(64, 26)
        Me.NumericUpDown1.TabIndex = 135
        Me.NumericUpDown1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown1.ThousandsSeparator = True
        Me.NumericUpDown1.Value = New Decimal(New Integer() {205, 0, 0, 131072})
        '
        'NumericUpDown2
        '
        Me.NumericUpDown2.DecimalPlaces = 2
        Me.NumericUpDown2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown2.Increment = New Decimal(New Integer() {5, 0, 0, 131072})
        Me.NumericUpDown2.Location = New System.Drawing.Point(280, 40)
        Me.NumericUpDown2.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown2.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown2.Name = "NumericUpDown2"
        Me.NumericUpDown2.Size = New System.Drawing.Size(64, 26)
        Me.NumericUpDown2.TabIndex = 136
        Me.NumericUpDown2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown2.ThousandsSeparator = True
        Me.NumericUpDown2.Value = New Decimal(New Integer() {200, 0, 0, 131072})
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.SpringGreen
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(576, 160)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(168, 23)
        Me.Button1.TabIndex = 137
        Me.Button1.Text = "berechnen"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(600, 104)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(40, 23)
        Me.Label1.TabIndex = 138
        Me.Label1.Text = "von"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(680, 104)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(40, 23)
        Me.Label2.TabIndex = 139
        Me.Label2.Text = "bis"
        '
        'TBAnzahlReihen
        '
        Me.TBAnzahlReihen.Location = New System.Drawing.Point(8, 496)
        Me.TBAnzahlReihen.Name = "TBAnzahlReihen"
        Me.TBAnzahlReihen.ReadOnly = True
        Me.TBAnzahlReihen.Size = New System.Drawing.Size(176, 20)
        Me.TBAnzahlReihen.TabIndex = 140
        Me.TBAnzahlReihen.Text = "Anzahl Reihen :"
        '
        'TBAnzahlReihen2
        '
        Me.TBAnzahlReihen2.Location = New System.Drawing.Point(752, 496)
        Me.TBAnzahlReihen2.Name = "TBAnzahlReihen2"
        Me.TBAnzahlReihen2.ReadOnly = True
        Me.TBAnzahlReihen2.Size = New System.Drawing.Size(192, 20)
        Me.TBAnzahlReihen2.TabIndex = 142
        Me.TBAnzahlReihen2.Text = "Anzahl Reihen :"
        '
        'Einstellungen_abspeichern
        '
        Me.Einstellungen_abspeichern.BackColor = System.Drawing.Color.Orange
        Me.Einstellungen_abspeichern.Location = New System.Drawing.Point(584, 192)
        Me.Einstellungen_abspeichern.Name = "Einstellungen_abspeichern"
        Me.Einstellungen_abspeichern.Size = New System.Drawing.Size(152, 23)
        Me.Einstellungen_abspeichern.TabIndex = 143
        Me.Einstellungen_abspeichern.Text = "Einstellungen speichern"
        Me.Einstellungen_abspeichern.UseVisualStyleBackColor = False
        '
        'NumericUpDown3
        '
        Me.NumericUpDown3.DecimalPlaces = 2
        Me.NumericUpDown3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown3.Increment = New Decimal(New Integer() {5, 0, 0, 131072})
        Me.NumericUpDown3.Location = New System.Drawing.Point(368, 40)
        Me.NumericUpDown3.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown3.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown3.Name = "NumericUpDown3"
        Me.NumericUpDown3.Size = New System.Drawing.Size(64, 26)
        Me.NumericUpDown3.TabIndex = 144
        Me.NumericUpDown3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown3.ThousandsSeparator = True
        Me.NumericUpDown3.Value = New Decimal(New Integer() {165, 0, 0, 131072})
        '
        'NumericUpDown4
        '
        Me.NumericUpDown4.DecimalPlaces = 2
        Me.NumericUpDown4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown4.Increment = New Decimal(New Integer() {5, 0, 0, 131072})
        Me.NumericUpDown4.Location = New System.Drawing.Point(192, 72)
        Me.NumericUpDown4.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown4.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown4.Name = "NumericUpDown4"
        Me.NumericUpDown4.Size = New System.Drawing.Size(64, 26)
        Me.NumericUpDown4.TabIndex = 145
        Me.NumericUpDown4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown4.ThousandsSeparator = True
        Me.NumericUpDown4.Value = New Decimal(New Integer() {205, 0, 0, 131072})
        '
        'NumericUpDown5
        '
        Me.NumericUpDown5.DecimalPlaces = 2
        Me.NumericUpDown5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown5.Increment = New Decimal(New Integer() {5, 0, 0, 131072})
        Me.NumericUpDown5.Location = New System.Drawing.Point(280, 72)
        Me.NumericUpDown5.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown5.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown5.Name = "NumericUpDown5"
        Me.NumericUpDown5.Size = New System.Drawing.Size(64, 26)
        Me.NumericUpDown5.TabIndex = 146
        Me.NumericUpDown5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown5.ThousandsSeparator = True
        Me.NumericUpDown5.Value = New Decimal(New Integer() {200, 0, 0, 131072})
        '
        'TextBox15
        '
        Me.TextBox15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox15.Location = New System.Drawing.Point(456, 488)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.ReadOnly = True
        Me.TextBox15.Size = New System.Drawing.Size(32, 22)
        Me.TextBox15.TabIndex = 161
        Me.TextBox15.Text = "15 :"
        '
        'TextBox14
        '
        Me.TextBox14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox14.Location = New System.Drawing.Point(456, 456)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.ReadOnly = True
        Me.TextBox14.Size = New System.Drawing.Size(32, 22)
        Me.TextBox14.TabIndex = 160
        Me.TextBox14.Text = "14 :"
        '
        'TextBox13
        '
        Me.TextBox13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox13.Location = New System.Drawing.Point(456, 424)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.ReadOnly = True
        Me.TextBox13.Size = New System.Drawing.Size(32, 22)
        Me.TextBox13.TabIndex = 159
        Me.TextBox13.Text = "13 :"
        '
        'TextBox12
        '
        Me.TextBox12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox12.Location = New System.Drawing.Point(456, 392)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.ReadOnly = True
        Me.TextBox12.Size = New System.Drawing.Size(32, 22)
        Me.TextBox12.TabIndex = 158
        Me.TextBox12.Text = "12 :"
        '
        'TextBox11
        '
        Me.TextBox11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox11.Location = New System.Drawing.Point(456, 360)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.ReadOnly = True
        Me.TextBox11.Size = New System.Drawing.Size(32, 22)
        Me.TextBox11.TabIndex = 157
        Me.TextBox11.Text = "11 :"
        '
        'TextBox10
        '
        Me.TextBox10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox10.Location = New System.Drawing.Point(456, 328)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.ReadOnly = True
        Me.TextBox10.Size = New System.Drawing.Size(32, 22)
        Me.TextBox10.TabIndex = 156
        Me.TextBox10.Text = "10 :"
        '
        'TextBox9
        '
        Me.TextBox9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox9.Location = New System.Drawing.Point(456, 296)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.ReadOnly = True
        Me.TextBox9.Size = New System.Drawing.Size(32, 22)
        Me.TextBox9.TabIndex = 155
        Me.TextBox9.Text = "09 :"
        '
        'TextBox8
        '
        Me.TextBox8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox8.Location = New System.Drawing.Point(456, 264)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.ReadOnly = True
        Me.TextBox8.Size = New System.Drawing.Size(32, 22)
        Me.TextBox8.TabIndex = 154
        Me.TextBox8.Text = "08 :"
        '
        'TextBox7
        '
        Me.TextBox7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox7.Location = New System.Drawing.Point(456, 232)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.ReadOnly = True
        Me.TextBox7.Size = New System.Drawing.Size(32, 22)
        Me.TextBox7.TabIndex = 153
        Me.TextBox7.Text = "07 :"
        '
        'TextBox6
        '
        Me.TextBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox6.Location = New System.Drawing.Point(456, 200)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.ReadOnly = True
        Me.TextBox6.Size = New System.Drawing.Size(32, 22)
        Me.TextBox6.TabIndex = 152
        Me.TextBox6.Text = "06 :"
        '
        'TextBox5
        '
        Me.TextBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox5.Location = New System.Drawing.Point(456, 168)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.ReadOnly = True
        Me.TextBox5.Size = New System.Drawing.Size(32, 22)
        Me.TextBox5.TabIndex = 151
        Me.TextBox5.Text = "05 :"
        '
        'TextBox4
        '
        Me.TextBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox4.Location = New System.Drawing.Point(456, 136)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.ReadOnly = True
        Me.TextBox4.Size = New System.Drawing.Size(32, 22)
        Me.TextBox4.TabIndex = 150
        Me.TextBox4.Text = "04 :"
        '
        'TextBox3
        '
        Me.TextBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox3.Location = New System.Drawing.Point(456, 104)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.ReadOnly = True
        Me.TextBox3.Size = New System.Drawing.Size(32, 22)
        Me.TextBox3.TabIndex = 149
        Me.TextBox3.Text = "03 :"
        '
        'TextBox2
        '
        Me.TextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2.Location = New System.Drawing.Point(456, 72)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ReadOnly = True
        Me.TextBox2.Size = New System.Drawing.Size(32, 22)
        Me.TextBox2.TabIndex = 148
        Me.TextBox2.Text = "02 :"
        '
        'TextBox1
        '
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(456, 40)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(32, 22)
        Me.TextBox1.TabIndex = 147
        Me.TextBox1.Text = "01 :"
        '
        'NumericUpDown6
        '
        Me.NumericUpDown6.DecimalPlaces = 2
        Me.NumericUpDown6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown6.Increment = New Decimal(New Integer() {5, 0, 0, 131072})
        Me.NumericUpDown6.Location = New System.Drawing.Point(368, 72)
        Me.NumericUpDown6.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown6.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown6.Name = "NumericUpDown6"
        Me.NumericUpDown6.Size = New System.Drawing.Size(64, 26)
        Me.NumericUpDown6.TabIndex = 164
        Me.NumericUpDown6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown6.ThousandsSeparator = True
        Me.NumericUpDown6.Value = New Decimal(New Integer() {165, 0, 0, 131072})
        '
        'NumericUpDown7
        '
        Me.NumericUpDown7.DecimalPlaces = 2
        Me.NumericUpDown7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown7.Increment = New Decimal(New Integer() {5, 0, 0, 131072})
        Me.NumericUpDown7.Location = New System.Drawing.Point(192, 104)
        Me.NumericUpDown7.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown7.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown7.Name = "NumericUpDown7"
        Me.NumericUpDown7.Size = New System.Drawing.Size(64, 26)
        Me.NumericUpDown7.TabIndex = 163
        Me.NumericUpDown7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown7.ThousandsSeparator = True
        Me.NumericUpDown7.Value = New Decimal(New Integer() {205, 0, 0, 131072})
        '
        'NumericUpDown8
        '
        Me.NumericUpDown8.DecimalPlaces = 2
        Me.NumericUpDown8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown8.Increment = New Decimal(New Integer() {5, 0, 0, 131072})
        Me.NumericUpDown8.Location = New System.Drawing.Point(280, 104)
        Me.NumericUpDown8.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown8.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown8.Name = "NumericUpDown8"
        Me.NumericUpDown8.Size = New System.Drawing.Size(64, 26)
        Me.NumericUpDown8.TabIndex = 162
        Me.NumericUpDown8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown8.ThousandsSeparator = True
        Me.NumericUpDown8.Value = New Decimal(New Integer() {200, 0, 0, 131072})
        '
        'NumericUpDown9
        '
        Me.NumericUpDown9.DecimalPlaces = 2
        Me.NumericUpDown9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown9.Increment = New Decimal(New Integer() {5, 0, 0, 131072})
        Me.NumericUpDown9.Location = New System.Drawing.Point(368, 104)
        Me.NumericUpDown9.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown9.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown9.Name = "NumericUpDown9"
        Me.NumericUpDown9.Size = New System.Drawing.Size(64, 26)
        Me.NumericUpDown9.TabIndex = 167
        Me.NumericUpDown9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown9.ThousandsSeparator = True
        Me.NumericUpDown9.Value = New Decimal(New Integer() {165, 0, 0, 131072})
        '
        'NumericUpDown10
        '
        Me.NumericUpDown10.DecimalPlaces = 2
        Me.NumericUpDown10.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown10.Increment = New Decimal(New Integer() {5, 0, 0, 131072})
        Me.NumericUpDown10.Location = New System.Drawing.Point(192, 136)
        Me.NumericUpDown10.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown10.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown10.Name = "NumericUpDown10"
        Me.NumericUpDown10.Size = New System.Drawing.Size(64, 26)
        Me.NumericUpDown10.TabIndex = 166
        Me.NumericUpDown10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown10.ThousandsSeparator = True
        Me.NumericUpDown10.Value = New Decimal(New Integer() {205, 0, 0, 131072})
        '
        'NumericUpDown11
        '
        Me.NumericUpDown11.DecimalPlaces = 2
        Me.NumericUpDown11.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown11.Increment = New Decimal(New Integer() {5, 0, 0, 131072})
        Me.NumericUpDown11.Location = New System.Drawing.Point(280, 136)
        Me.NumericUpDown11.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown11.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown11.Name = "NumericUpDown11"
        Me.NumericUpDown11.Size = New System.Drawing.Size(64, 26)
        Me.NumericUpDown11.TabIndex = 165
        Me.NumericUpDown11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown11.ThousandsSeparator = True
        Me.NumericUpDown11.Value = New Decimal(New Integer() {200, 0, 0, 131072})
        '
        'NumericUpDown12
        '
        Me.NumericUpDown12.DecimalPlaces = 2
        Me.NumericUpDown12.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown12.Increment = New Decimal(New Integer() {5, 0, 0, 131072})
        Me.NumericUpDown12.Location = New System.Drawing.Point(368, 136)
        Me.NumericUpDown12.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown12.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown12.Name = "NumericUpDown12"
        Me.NumericUpDown12.Size = New System.Drawing.Size(64, 26)
        Me.NumericUpDown12.TabIndex = 170
        Me.NumericUpDown12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown12.ThousandsSeparator = True
        Me.NumericUpDown12.Value = New Decimal(New Integer() {165, 0, 0, 131072})
        '
        'NumericUpDown13
        '
        Me.NumericUpDown13.DecimalPlaces = 2
        Me.NumericUpDown13.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown13.Increment = New Decimal(New Integer() {5, 0, 0, 131072})
        Me.NumericUpDown13.Location = New System.Drawing.Point(192, 168)
        Me.NumericUpDown13.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown13.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown13.Name = "NumericUpDown13"
        Me.NumericUpDown13.Size = New System.Drawing.Size(64, 26)
        Me.NumericUpDown13.TabIndex = 169
        Me.NumericUpDown13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown13.ThousandsSeparator = True
        Me.NumericUpDown13.Value = New Decimal(New Integer() {205, 0, 0, 131072})
        '
        'NumericUpDown14
        '
        Me.NumericUpDown14.DecimalPlaces = 2
        Me.NumericUpDown14.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown14.Increment = New Decimal(New Integer() {5, 0, 0, 131072})
        Me.NumericUpDown14.Location = New System.Drawing.Point(280, 168)
        Me.NumericUpDown14.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown14.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown14.Name = "NumericUpDown14"
        Me.NumericUpDown14.Size = New System.Drawing.Size(64, 26)
        Me.NumericUpDown14.TabIndex = 168
        Me.NumericUpDown14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown14.ThousandsSeparator = True
        Me.NumericUpDown14.Value = New Decimal(New Integer() {200, 0, 0, 131072})
        '
        'NumericUpDown15
        '
        Me.NumericUpDown15.DecimalPlaces = 2
        Me.NumericUpDown15.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown15.Increment = New Decimal(New Integer() {5, 0, 0, 131072})
        Me.NumericUpDown15.Location = New System.Drawing.Point(368, 168)
        Me.NumericUpDown15.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown15.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown15.Name = "NumericUpDown15"
        Me.NumericUpDown15.Size = New System.Drawing.Size(64, 26)
        Me.NumericUpDown15.TabIndex = 173
        Me.NumericUpDown15.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown15.ThousandsSeparator = True
        Me.NumericUpDown15.Value = New Decimal(New Integer() {165, 0, 0, 131072})
        '
        'NumericUpDown16
        '
        Me.NumericUpDown16.DecimalPlaces = 2
        Me.NumericUpDown16.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown16.Increment = New Decimal(New Integer() {5, 0, 0, 131072})
        Me.NumericUpDown16.Location = New System.Drawing.Point(192, 200)
        Me.NumericUpDown16.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown16.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown16.Name = "NumericUpDown16"
        Me.NumericUpDown16.Size = New System.Drawing.Size(64, 26)
        Me.NumericUpDown16.TabIndex = 172
        Me.NumericUpDown16.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown16.ThousandsSeparator = True
        Me.NumericUpDown16.Value = New Decimal(New Integer() {205, 0, 0, 131072})
        '
        'NumericUpDown17
        '
        Me.NumericUpDown17.DecimalPlaces = 2
        Me.NumericUpDown17.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown17.Increment = New Decimal(New Integer() {5, 0, 0, 131072})
        Me.NumericUpDown17.Location = New System.Drawing.Point(280, 200)
        Me.NumericUpDown17.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown17.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown17.Name = "NumericUpDown17"
        Me.NumericUpDown17.Size = New System.Drawing.Size(64, 26)
        Me.NumericUpDown17.TabIndex = 171
        Me.NumericUpDown17.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown17.ThousandsSeparator = True
        Me.NumericUpDown17.Value = New Decimal(New Integer() {200, 0, 0, 131072})
        '
        'NumericUpDown18
        '
        Me.NumericUpDown18.DecimalPlaces = 2
        Me.NumericUpDown18.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown18.Increment = New Decimal(New Integer() {5, 0, 0, 131072})
        Me.NumericUpDown18.Location = New System.Drawing.Point(368, 200)
        Me.NumericUpDown18.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown18.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown18.Name = "NumericUpDown18"
        Me.NumericUpDown18.Size = New System.Drawing.Size(64, 26)
        Me.NumericUpDown18.TabIndex = 176
        Me.NumericUpDown18.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown18.ThousandsSeparator = True
        Me.NumericUpDown18.Value = New Decimal(New Integer() {165, 0, 0, 131072})
        '
        'NumericUpDown19
        '
        Me.NumericUpDown19.DecimalPlaces = 2
        Me.NumericUpDown19.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown19.Increment = New Decimal(New Integer() {5, 0, 0, 131072})
        Me.NumericUpDown19.Location = New System.Drawing.Point(192, 232)
        Me.NumericUpDown19.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown19.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown19.Name = "NumericUpDown19"
        Me.NumericUpDown19.Size = New System.Drawing.Size(64, 26)
        Me.NumericUpDown19.TabIndex = 175
        Me.NumericUpDown19.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown19.ThousandsSeparator = True
        Me.NumericUpDown19.Value = New Decimal(New Integer() {205, 0, 0, 131072})
        '
        'NumericUpDown20
        '
        Me.NumericUpDown20.DecimalPlaces = 2
        Me.NumericUpDown20.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown20.Increment = New Decimal(New Integer() {5, 0, 0, 131072})
        Me.NumericUpDown20.Location = New System.Drawing.Point(280, 232)
        Me.NumericUpDown20.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown20.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown20.Name = "NumericUpDown20"
        Me.NumericUpDown20.Size = New System.Drawing.Size(64, 26)
        Me.NumericUpDown20.TabIndex = 174
        Me.NumericUpDown20.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown20.ThousandsSeparator = True
        Me.NumericUpDown20.Value = New Decimal(New Integer() {200, 0, 0, 131072})
        '
        'NumericUpDown21
        '
        Me.NumericUpDown21.DecimalPlaces = 2
        Me.NumericUpDown21.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown21.Increment = New Decimal(New Integer() {5, 0, 0, 131072})
        Me.NumericUpDown21.Location = New System.Drawing.Point(368, 232)
        Me.NumericUpDown21.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown21.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown21.Name = "NumericUpDown21"
        Me.NumericUpDown21.Size = New System.Drawing.Size(64, 26)
        Me.NumericUpDown21.TabIndex = 179
        Me.NumericUpDown21.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown21.ThousandsSeparator = True
        Me.NumericUpDown21.Value = New Decimal(New Integer() {165, 0, 0, 131072})
        '
        'NumericUpDown22
        '
        Me.NumericUpDown22.DecimalPlaces = 2
        Me.NumericUpDown22.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown22.Increment = New Decimal(New Integer() {5, 0, 0, 131072})
        Me.NumericUpDown22.Location = New System.Drawing.Point(192, 264)
        Me.NumericUpDown22.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown22.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown22.Name = "NumericUpDown22"
        Me.NumericUpDown22.Size = New System.Drawing.Size(64, 26)
        Me.NumericUpDown22.TabIndex = 178
        Me.NumericUpDown22.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown22.ThousandsSeparator = True
        Me.NumericUpDown22.Value = New Decimal(New Integer() {205, 0, 0, 131072})
        '
        'NumericUpDown23
        '
        Me.NumericUpDown23.DecimalPlaces = 2
        Me.NumericUpDown23.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown23.Increment = New Decimal(New Integer() {5, 0, 0, 131072})
        Me.NumericUpDown23.Location = New System.Drawing.Point(280, 264)
        Me.NumericUpDown23.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown23.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown23.Name = "NumericUpDown23"
        Me.NumericUpDown23.Size = New System.Drawing.Size(64, 26)
        Me.NumericUpDown23.TabIndex = 177
        Me.NumericUpDown23.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown23.ThousandsSeparator = True
        Me.NumericUpDown23.Value = New Decimal(New Integer() {200, 0, 0, 131072})
        '
        'NumericUpDown24
        '
        Me.NumericUpDown24.DecimalPlaces = 2
        Me.NumericUpDown24.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown24.Increment = New Decimal(New Integer() {5, 0, 0, 131072})
        Me.NumericUpDown24.Location = New System.Drawing.Point(368, 264)
        Me.NumericUpDown24.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown24.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown24.Name = "NumericUpDown24"
        Me.NumericUpDown24.Size = New System.Drawing.Size(64, 26)
        Me.NumericUpDown24.TabIndex = 182
        Me.NumericUpDown24.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown24.ThousandsSeparator = True
        Me.NumericUpDown24.Value = New Decimal(New Integer() {165, 0, 0, 131072})
        '
        'NumericUpDown25
        '
        Me.NumericUpDown25.DecimalPlaces = 2
        Me.NumericUpDown25.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown25.Increment = New Decimal(New Integer() {5, 0, 0, 131072})
        Me.NumericUpDown25.Location = New System.Drawing.Point(192, 296)
        Me.NumericUpDown25.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown25.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown25.Name = "NumericUpDown25"
        Me.NumericUpDown25.Size = New System.Drawing.Size(64, 26)
        Me.NumericUpDown25.TabIndex = 181
        Me.NumericUpDown25.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown25.ThousandsSeparator = True
        Me.NumericUpDown25.Value = New Decimal(New Integer() {205, 0, 0, 131072})
        '
        'NumericUpDown26
        '
        Me.NumericUpDown26.DecimalPlaces = 2
        Me.NumericUpDown26.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown26.Increment = New Decimal(New Integer() {5, 0, 0, 131072})
        Me.NumericUpDown26.Location = New System.Drawing.Point(280, 296)
        Me.NumericUpDown26.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown26.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown26.Name = "NumericUpDown26"
        Me.NumericUpDown26.Size = New System.Drawing.Size(64, 26)
        Me.NumericUpDown26.TabIndex = 180
        Me.NumericUpDown26.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown26.ThousandsSeparator = True
        Me.NumericUpDown26.Value = New Decimal(New Integer() {200, 0, 0, 131072})
        '
        'NumericUpDown27
        '
        Me.NumericUpDown27.DecimalPlaces = 2
        Me.NumericUpDown27.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown27.Increment = New Decimal(New Integer() {5, 0, 0, 131072})
        Me.NumericUpDown27.Location = New System.Drawing.Point(368, 296)
        Me.NumericUpDown27.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown27.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown27.Name = "NumericUpDown27"
        Me.NumericUpDown27.Size = New System.Drawing.Size(64, 26)
        Me.NumericUpDown27.TabIndex = 185
        Me.NumericUpDown27.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown27.ThousandsSeparator = True
        Me.NumericUpDown27.Value = New Decimal(New Integer() {165, 0, 0, 131072})
        '
        'NumericUpDown28
        '
        Me.NumericUpDown28.DecimalPlaces = 2
        Me.NumericUpDown28.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown28.Increment = New Decimal(New Integer() {5, 0, 0, 131072})
        Me.NumericUpDown28.Location = New System.Drawing.Point(192, 328)
        Me.NumericUpDown28.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown28.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown28.Name = "NumericUpDown28"
        Me.NumericUpDown28.Size = New System.Drawing.Size(64, 26)
        Me.NumericUpDown28.TabIndex = 184
        Me.NumericUpDown28.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown28.ThousandsSeparator = True
        Me.NumericUpDown28.Value = New Decimal(New Integer() {205, 0, 0, 131072})
        '
        'NumericUpDown29
        '
        Me.NumericUpDown29.DecimalPlaces = 2
        Me.NumericUpDown29.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown29.Increment = New Decimal(New Integer() {5, 0, 0, 131072})
        Me.NumericUpDown29.Location = New System.Drawing.Point(280, 328)
        Me.NumericUpDown29.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown29.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown29.Name = "NumericUpDown29"
        Me.NumericUpDown29.Size = New System.Drawing.Size(64, 26)
        Me.NumericUpDown29.TabIndex = 183
        Me.NumericUpDown29.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown29.ThousandsSeparator = True
        Me.NumericUpDown29.Value = New Decimal(New Integer() {200, 0, 0, 131072})
        '
        'NumericUpDown30
        '
        Me.NumericUpDown30.DecimalPlaces = 2
        Me.NumericUpDown30.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown30.Increment = New Decimal(New Integer() {5, 0, 0, 131072})
        Me.NumericUpDown30.Location = New System.Drawing.Point(368, 328)
        Me.NumericUpDown30.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown30.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown30.Name = "NumericUpDown30"
        Me.NumericUpDown30.Size = New System.Drawing.Size(64, 26)
        Me.NumericUpDown30.TabIndex = 188
        Me.NumericUpDown30.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown30.ThousandsSeparator = True
        Me.NumericUpDown30.Value = New Decimal(New Integer() {165, 0, 0, 131072})
        '
        'NumericUpDown31
        '
        Me.NumericUpDown31.DecimalPlaces = 2
        Me.NumericUpDown31.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown31.Increment = New Decimal(New Integer() {5, 0, 0, 131072})
        Me.NumericUpDown31.Location = New System.Drawing.Point(192, 360)
        Me.NumericUpDown31.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown31.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown31.Name = "NumericUpDown31"
        Me.NumericUpDown31.Size = New System.Drawing.Size(64, 26)
        Me.NumericUpDown31.TabIndex = 187
        Me.NumericUpDown31.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown31.ThousandsSeparator = True
        Me.NumericUpDown31.Value = New Decimal(New Integer() {205, 0, 0, 131072})
        '
        'NumericUpDown32
        '
        Me.NumericUpDown32.DecimalPlaces = 2
        Me.NumericUpDown32.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown32.Increment = New Decimal(New Integer() {5, 0, 0, 131072})
        Me.NumericUpDown32.Location = New System.Drawing.Point(280, 360)
        Me.NumericUpDown32.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown32.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown32.Name = "NumericUpDown32"
        Me.NumericUpDown32.Size = New System.Drawing.Size(64, 26)
        Me.NumericUpDown32.TabIndex = 186
        Me.NumericUpDown32.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown32.ThousandsSeparator = True
        Me.NumericUpDown32.Value = New Decimal(New Integer() {200, 0, 0, 131072})
        '
        'NumericUpDown33
        '
        Me.NumericUpDown33.DecimalPlaces = 2
        Me.NumericUpDown33.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown33.Increment = New Decimal(New Integer() {5, 0, 0, 131072})
        Me.NumericUpDown33.Location = New System.Drawing.Point(368, 360)
        Me.NumericUpDown33.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown33.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown33.Name = "NumericUpDown33"
        Me.NumericUpDown33.Size = New System.Drawing.Size(64, 26)
        Me.NumericUpDown33.TabIndex = 191
        Me.NumericUpDown33.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown33.ThousandsSeparator = True
        Me.NumericUpDown33.Value = New Decimal(New Integer() {165, 0, 0, 131072})
        '
        'NumericUpDown34
        '
        Me.NumericUpDown34.DecimalPlaces = 2
        Me.NumericUpDown34.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown34.Increment = New Decimal(New Integer() {5, 0, 0, 131072})
        Me.NumericUpDown34.Location = New System.Drawing.Point(192, 392)
        Me.NumericUpDown34.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown34.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown34.Name = "NumericUpDown34"
        Me.NumericUpDown34.Size = New System.Drawing.Size(64, 26)
        Me.NumericUpDown34.TabIndex = 190
        Me.NumericUpDown34.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown34.ThousandsSeparator = True
        Me.NumericUpDown34.Value = New Decimal(New Integer() {205, 0, 0, 131072})
        '
        'NumericUpDown35
        '
        Me.NumericUpDown35.DecimalPlaces = 2
        Me.NumericUpDown35.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown35.Increment = New Decimal(New Integer() {5, 0, 0, 131072})
        Me.NumericUpDown35.Location = New System.Drawing.Point(280, 392)
        Me.NumericUpDown35.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown35.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown35.Name = "NumericUpDown35"
        Me.NumericUpDown35.Size = New System.Drawing.Size(64, 26)
        Me.NumericUpDown35.TabIndex = 189
        Me.NumericUpDown35.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown35.ThousandsSeparator = True
        Me.NumericUpDown35.Value = New Decimal(New Integer() {200, 0, 0, 131072})
        '
        'NumericUpDown36
        '
        Me.NumericUpDown36.DecimalPlaces = 2
        Me.NumericUpDown36.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown36.Increment = New Decimal(New Integer() {5, 0, 0, 131072})
        Me.NumericUpDown36.Location = New System.Drawing.Point(368, 392)
        Me.NumericUpDown36.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown36.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown36.Name = "NumericUpDown36"
        Me.NumericUpDown36.Size = New System.Drawing.Size(64, 26)
        Me.NumericUpDown36.TabIndex = 194
        Me.NumericUpDown36.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown36.ThousandsSeparator = True
        Me.NumericUpDown36.Value = New Decimal(New Integer() {165, 0, 0, 131072})
        '
        'NumericUpDown37
        '
        Me.NumericUpDown37.DecimalPlaces = 2
        Me.NumericUpDown37.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown37.Increment = New Decimal(New Integer() {5, 0, 0, 131072})
        Me.NumericUpDown37.Location = New System.Drawing.Point(192, 424)
        Me.NumericUpDown37.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown37.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown37.Name = "NumericUpDown37"
        Me.NumericUpDown37.Size = New System.Drawing.Size(64, 26)
        Me.NumericUpDown37.TabIndex = 193
        Me.NumericUpDown37.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown37.ThousandsSeparator = True
        Me.NumericUpDown37.Value = New Decimal(New Integer() {205, 0, 0, 131072})
        '
        'NumericUpDown38
        '
        Me.NumericUpDown38.DecimalPlaces = 2
        Me.NumericUpDown38.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown38.Increment = New Decimal(New Integer() {5, 0, 0, 131072})
        Me.NumericUpDown38.Location = New System.Drawing.Point(280, 424)
        Me.NumericUpDown38.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown38.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown38.Name = "NumericUpDown38"
        Me.NumericUpDown38.Size = New System.Drawing.Size(64, 26)
        Me.NumericUpDown38.TabIndex = 192
        Me.NumericUpDown38.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown38.ThousandsSeparator = True
        Me.NumericUpDown38.Value = New Decimal(New Integer() {200, 0, 0, 131072})
        '
        'NumericUpDown39
        '
        Me.NumericUpDown39.DecimalPlaces = 2
        Me.NumericUpDown39.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown39.Increment = New Decimal(New Integer() {5, 0, 0, 131072})
        Me.NumericUpDown39.Location = New System.Drawing.Point(368, 424)
        Me.NumericUpDown39.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown39.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown39.Name = "NumericUpDown39"
        Me.NumericUpDown39.Size = New System.Drawing.Size(64, 26)
        Me.NumericUpDown39.TabIndex = 197
        Me.NumericUpDown39.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown39.ThousandsSeparator = True
        Me.NumericUpDown39.Value = New Decimal(New Integer() {165, 0, 0, 131072})
        '
        'NumericUpDown40
        '
        Me.NumericUpDown40.DecimalPlaces = 2
        Me.NumericUpDown40.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown40.Increment = New Decimal(New Integer() {5, 0, 0, 131072})
        Me.NumericUpDown40.Location = New System.Drawing.Point(192, 456)
        Me.NumericUpDown40.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown40.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown40.Name = "NumericUpDown40"
        Me.NumericUpDown40.Size = New System.Drawing.Size(64, 26)
        Me.NumericUpDown40.TabIndex = 196
        Me.NumericUpDown40.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown40.ThousandsSeparator = True
        Me.NumericUpDown40.Value = New Decimal(New Integer() {205, 0, 0, 131072})
        '
        'NumericUpDown41
        '
        Me.NumericUpDown41.DecimalPlaces = 2
        Me.NumericUpDown41.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown41.Increment = New Decimal(New Integer() {5, 0, 0, 131072})
        Me.NumericUpDown41.Location = New System.Drawing.Point(280, 456)
        Me.NumericUpDown41.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown41.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown41.Name = "NumericUpDown41"
        Me.NumericUpDown41.Size = New System.Drawing.Size(64, 26)
        Me.NumericUpDown41.TabIndex = 195
        Me.NumericUpDown41.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown41.ThousandsSeparator = True
        Me.NumericUpDown41.Value = New Decimal(New Integer() {200, 0, 0, 131072})
        '
        'NumericUpDown42
        '
        Me.NumericUpDown42.DecimalPlaces = 2
        Me.NumericUpDown42.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown42.Increment = New Decimal(New Integer() {5, 0, 0, 131072})
        Me.NumericUpDown42.Location = New System.Drawing.Point(368, 456)
        Me.NumericUpDown42.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown42.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown42.Name = "NumericUpDown42"
        Me.NumericUpDown42.Size = New System.Drawing.Size(64, 26)
        Me.NumericUpDown42.TabIndex = 200
        Me.NumericUpDown42.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown42.ThousandsSeparator = True
        Me.NumericUpDown42.Value = New Decimal(New Integer() {165, 0, 0, 131072})
        '
        'NumericUpDown43
        '
        Me.NumericUpDown43.DecimalPlaces = 2
        Me.NumericUpDown43.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown43.Increment = New Decimal(New Integer() {5, 0, 0, 131072})
        Me.NumericUpDown43.Location = New System.Drawing.Point(192, 488)
        Me.NumericUpDown43.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown43.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown43.Name = "NumericUpDown43"
        Me.NumericUpDown43.Size = New System.Drawing.Size(64, 26)
        Me.NumericUpDown43.TabIndex = 199
        Me.NumericUpDown43.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown43.ThousandsSeparator = True
        Me.NumericUpDown43.Value = New Decimal(New Integer() {205, 0, 0, 131072})
        '
        'NumericUpDown44
        '
        Me.NumericUpDown44.DecimalPlaces = 2
        Me.NumericUpDown44.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown44.Increment = New Decimal(New Integer() {5, 0, 0, 131072})
        Me.NumericUpDown44.Location = New System.Drawing.Point(280, 488)
        Me.NumericUpDown44.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown44.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown44.Name = "NumericUpDown44"
        Me.NumericUpDown44.Size = New System.Drawing.Size(64, 26)
        Me.NumericUpDown44.TabIndex = 198
        Me.NumericUpDown44.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown44.ThousandsSeparator = True
        Me.NumericUpDown44.Value = New Decimal(New Integer() {200, 0, 0, 131072})
        '
        'NumericUpDown45
        '
        Me.NumericUpDown45.DecimalPlaces = 2
        Me.NumericUpDown45.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown45.Location = New System.Drawing.Point(368, 488)
        Me.NumericUpDown45.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown45.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown45.Name = "NumericUpDown45"
        Me.NumericUpDown45.Size = New System.Drawing.Size(64, 26)
        Me.NumericUpDown45.TabIndex = 203
        Me.NumericUpDown45.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown45.Value = New Decimal(New Integer() {165, 0, 0, 131072})
        '
        'NumericUpDown46
        '
        Me.NumericUpDown46.DecimalPlaces = 1
        Me.NumericUpDown46.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown46.Location = New System.Drawing.Point(576, 128)
        Me.NumericUpDown46.Maximum = New Decimal(New Integer() {5000000, 0, 0, 0})
        Me.NumericUpDown46.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown46.Name = "NumericUpDown46"
        Me.NumericUpDown46.Size = New System.Drawing.Size(80, 22)
        Me.NumericUpDown46.TabIndex = 202
        Me.NumericUpDown46.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown46.ThousandsSeparator = True
        Me.NumericUpDown46.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown47
        '
        Me.NumericUpDown47.DecimalPlaces = 1
        Me.NumericUpDown47.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown47.Location = New System.Drawing.Point(664, 128)
        Me.NumericUpDown47.Maximum = New Decimal(New Integer() {5000000, 0, 0, 0})
        Me.NumericUpDown47.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown47.Name = "NumericUpDown47"
        Me.NumericUpDown47.Size = New System.Drawing.Size(80, 22)
        Me.NumericUpDown47.TabIndex = 201
        Me.NumericUpDown47.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown47.ThousandsSeparator = True
        Me.NumericUpDown47.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'RadioButton1
        '
        Me.RadioButton1.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton1.Checked = True
        Me.RadioButton1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton1.Location = New System.Drawing.Point(100, 6)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(220, 24)
        Me.RadioButton1.TabIndex = 204
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Tag = "1"
        Me.RadioButton1.Text = "Sportwettenquoten (addiert)"
        Me.RadioButton1.UseVisualStyleBackColor = False
        '
        'RadioButton2
        '
        Me.RadioButton2.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton2.Location = New System.Drawing.Point(594, 7)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(176, 24)
        Me.RadioButton2.TabIndex = 205
        Me.RadioButton2.Tag = "3"
        Me.RadioButton2.Text = "5500 Vorweg Tips"
        Me.RadioButton2.UseVisualStyleBackColor = False
        Me.RadioButton2.Visible = False
        '
        'RadioButton3
        '
        Me.RadioButton3.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton3.Location = New System.Drawing.Point(760, 7)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(168, 24)
        Me.RadioButton3.TabIndex = 206
        Me.RadioButton3.Tag = "4"
        Me.RadioButton3.Text = "21 Experten Tips"
        Me.RadioButton3.UseVisualStyleBackColor = False
        Me.RadioButton3.Visible = False
        '
        'RadioButton4
        '
        Me.RadioButton4.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton4.Location = New System.Drawing.Point(334, 6)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(252, 24)
        Me.RadioButton4.TabIndex = 207
        Me.RadioButton4.Tag = "2"
        Me.RadioButton4.Text = "Sportwettenquoten (multipliziert)"
        Me.RadioButton4.UseVisualStyleBackColor = False
        '
        'aktualisiere
        '
        Me.aktualisiere.BackColor = System.Drawing.Color.SpringGreen
        Me.aktualisiere.Cursor = System.Windows.Forms.Cursors.Hand
        Me.aktualisiere.Image = CType(resources.GetObject("aktualisiere.Image"), System.Drawing.Image)
        Me.aktualisiere.Location = New System.Drawing.Point(8, 16)
        Me.aktualisiere.Name = "aktualisiere"
        Me.aktualisiere.Size = New System.Drawing.Size(40, 23)
        Me.aktualisiere.TabIndex = 208
        Me.aktualisiere.UseVisualStyleBackColor = False
        '
        'Quotex_5500_21
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(948, 525)
        Me.Controls.Add(Me.aktualisiere)
        Me.Controls.Add(Me.RadioButton4)
        Me.Controls.Add(Me.RadioButton3)
        Me.Controls.Add(Me.RadioButton2)
        Me.Controls.Add(Me.RadioButton1)
        Me.Controls.Add(Me.TextBox15)
        Me.Controls.Add(Me.TextBox14)
        Me.Controls.Add(Me.TextBox13)
        Me.Controls.Add(Me.TextBox12)
        Me.Controls.Add(Me.TextBox11)
        Me.Controls.Add(Me.TextBox10)
        Me.Controls.Add(Me.TextBox9)
        Me.Controls.Add(Me.TextBox8)
        Me.Controls.Add(Me.TextBox7)
        Me.Controls.Add(Me.TextBox6)
        Me.Controls.Add(Me.TextBox5)
        Me.Controls.Add(Me.TextBox4)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.TBAnzahlReihen2)
        Me.Controls.Add(Me.TBAnzahlReihen)
        Me.Controls.Add(Me.NumericUpDown45)
        Me.Controls.Add(Me.NumericUpDown46)
        Me.Controls.Add(Me.NumericUpDown47)
        Me.Controls.Add(Me.NumericUpDown42)
        Me.Controls.Add(Me.NumericUpDown43)
        Me.Controls.Add(Me.NumericUpDown44)
        Me.Controls.Add(Me.NumericUpDown39)
        Me.Controls.Add(Me.NumericUpDown40)
        Me.Controls.Add(Me.NumericUpDown41)
        Me.Controls.Add(Me.NumericUpDown36)
        Me.Controls.Add(Me.NumericUpDown37)
        Me.Controls.Add(Me.NumericUpDown38)
        Me.Controls.Add(Me.NumericUpDown33)
        Me.Controls.Add(Me.NumericUpDown34)
        Me.Controls.Add(Me.NumericUpDown35)
        Me.Controls.Add(Me.NumericUpDown30)
        Me.Controls.Add(Me.NumericUpDown31)
        Me.Controls.Add(Me.NumericUpDown32)
        Me.Controls.Add(Me.NumericUpDown27)
        Me.Controls.Add(Me.NumericUpDown28)
        Me.Controls.Add(Me.NumericUpDown29)
        Me.Controls.Add(Me.NumericUpDown24)
        Me.Controls.Add(Me.NumericUpDown25)
        Me.Controls.Add(Me.NumericUpDown26)
        Me.Controls.Add(Me.NumericUpDown21)
        Me.Controls.Add(Me.NumericUpDown22)
        Me.Controls.Add(Me.NumericUpDown23)
        Me.Controls.Add(Me.NumericUpDown18)
        Me.Controls.Add(Me.NumericUpDown19)
        Me.Controls.Add(Me.NumericUpDown20)
        Me.Controls.Add(Me.NumericUpDown15)
        Me.Controls.Add(Me.NumericUpDown16)
        Me.Controls.Add(Me.NumericUpDown17)
        Me.Controls.Add(Me.NumericUpDown12)
        Me.Controls.Add(Me.NumericUpDown13)
        Me.Controls.Add(Me.NumericUpDown14)
        Me.Controls.Add(Me.NumericUpDown9)
        Me.Controls.Add(Me.NumericUpDown10)
        Me.Controls.Add(Me.NumericUpDown11)
        Me.Controls.Add(Me.NumericUpDown6)
        Me.Controls.Add(Me.NumericUpDown7)
        Me.Controls.Add(Me.NumericUpDown8)
        Me.Controls.Add(Me.NumericUpDown5)
        Me.Controls.Add(Me.NumericUpDown4)
        Me.Controls.Add(Me.NumericUpDown3)
        Me.Controls.Add(Me.Einstellungen_abspeichern)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.NumericUpDown2)
        Me.Controls.Add(Me.NumericUpDown1)
        Me.Controls.Add(Me.ComboBox15)
        Me.Controls.Add(Me.ComboBox14)
        Me.Controls.Add(Me.ComboBox13)
        Me.Controls.Add(Me.ComboBox12)
        Me.Controls.Add(Me.ComboBox11)
        Me.Controls.Add(Me.ComboBox10)
        Me.Controls.Add(Me.ComboBox9)
        Me.Controls.Add(Me.ComboBox8)
        Me.Controls.Add(Me.ComboBox7)
        Me.Controls.Add(Me.ComboBox6)
        Me.Controls.Add(Me.ComboBox5)
        Me.Controls.Add(Me.ComboBox4)
        Me.Controls.Add(Me.ComboBox3)
        Me.Controls.Add(Me.ComboBox2)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.ListBox2)
        Me.Controls.Add(Me.ListBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Quotex_5500_21"
        Me.Text = "Aussonderung mit Sportwettenquoten und Vorwegtipps"
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown46, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown47, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
