Partial Class Quotex13
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Quotex13))
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.ListBox2 = New System.Windows.Forms.ListBox()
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
        Me.NumericUpDown46 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown47 = New System.Windows.Forms.NumericUpDown()
        Me.aktualisiere = New System.Windows.Forms.Button()
        Me.NumericUpDown40 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown41 = New System.Windows.Forms.NumericUpDown()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.TextBox321 = New System.Windows.Forms.TextBox()
        Me.TextBox322 = New System.Windows.Forms.TextBox()
        Me.TextBox323 = New System.Windows.Forms.TextBox()
        Me.TextBox324 = New System.Windows.Forms.TextBox()
        Me.Button164 = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.CheckBox11 = New System.Windows.Forms.CheckBox()
        Me.NumericUpDown60 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown61 = New System.Windows.Forms.NumericUpDown()
        Me.CheckBox10 = New System.Windows.Forms.CheckBox()
        Me.NumericUpDown58 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown59 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown56 = New System.Windows.Forms.NumericUpDown()
        Me.CheckBox9 = New System.Windows.Forms.CheckBox()
        Me.NumericUpDown57 = New System.Windows.Forms.NumericUpDown()
        Me.CheckBox4 = New System.Windows.Forms.CheckBox()
        Me.NumericUpDown54 = New System.Windows.Forms.NumericUpDown()
        Me.CheckBox8 = New System.Windows.Forms.CheckBox()
        Me.NumericUpDown44 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown55 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown45 = New System.Windows.Forms.NumericUpDown()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.NumericUpDown42 = New System.Windows.Forms.NumericUpDown()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.NumericUpDown43 = New System.Windows.Forms.NumericUpDown()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.CheckBox7 = New System.Windows.Forms.CheckBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.NumericUpDown52 = New System.Windows.Forms.NumericUpDown()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.NumericUpDown53 = New System.Windows.Forms.NumericUpDown()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.NumericUpDown48 = New System.Windows.Forms.NumericUpDown()
        Me.CheckBox5 = New System.Windows.Forms.CheckBox()
        Me.NumericUpDown49 = New System.Windows.Forms.NumericUpDown()
        Me.CheckBox6 = New System.Windows.Forms.CheckBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.NumericUpDown50 = New System.Windows.Forms.NumericUpDown()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.NumericUpDown51 = New System.Windows.Forms.NumericUpDown()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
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
        CType(Me.NumericUpDown46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown41, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel5.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.NumericUpDown60, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown61, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown58, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown59, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown56, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown57, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown54, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown55, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown43, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        CType(Me.NumericUpDown52, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown53, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown49, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown50, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown51, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ListBox1
        '
        Me.ListBox1.HorizontalScrollbar = True
        Me.ListBox1.ItemHeight = 16
        Me.ListBox1.Location = New System.Drawing.Point(12, 59)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(227, 404)
        Me.ListBox1.TabIndex = 0
        '
        'ListBox2
        '
        Me.ListBox2.HorizontalScrollbar = True
        Me.ListBox2.ItemHeight = 16
        Me.ListBox2.Location = New System.Drawing.Point(375, 36)
        Me.ListBox2.Name = "ListBox2"
        Me.ListBox2.Size = New System.Drawing.Size(289, 196)
        Me.ListBox2.TabIndex = 1
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.DecimalPlaces = 2
        Me.NumericUpDown1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown1.Increment = New Decimal(New Integer() {5, 0, 0, 131072})
        Me.NumericUpDown1.Location = New System.Drawing.Point(260, 58)
        Me.NumericUpDown1.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown1.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.Size = New System.Drawing.Size(64, 26)
        Me.NumericUpDown1.TabIndex = 135
        Me.NumericUpDown1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown1.ThousandsSeparator = True
        Me.NumericUpDown1.Value = New Decimal(New Integer() {185, 0, 0, 131072})
        '
        'NumericUpDown2
        '
        Me.NumericUpDown2.DecimalPlaces = 2
        Me.NumericUpDown2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown2.Increment = New Decimal(New Integer() {5, 0, 0, 131072})
        Me.NumericUpDown2.Location = New System.Drawing.Point(367, 58)
        Me.NumericUpDown2.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown2.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown2.Name = "NumericUpDown2"
        Me.NumericUpDown2.Size = New System.Drawing.Size(64, 26)
        Me.NumericUpDown2.TabIndex = 136
        Me.NumericUpDown2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown2.ThousandsSeparator = True
        Me.NumericUpDown2.Value = New Decimal(New Integer() {32, 0, 0, 65536})
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.SpringGreen
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(375, 282)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(211, 28)
        Me.Button1.TabIndex = 137
        Me.Button1.Text = "berechnen"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(37, 170)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(40, 23)
        Me.Label1.TabIndex = 138
        Me.Label1.Text = "von"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(112, 170)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(40, 23)
        Me.Label2.TabIndex = 139
        Me.Label2.Text = "bis"
        '
        'TBAnzahlReihen
        '
        Me.TBAnzahlReihen.Location = New System.Drawing.Point(8, 471)
        Me.TBAnzahlReihen.Name = "TBAnzahlReihen"
        Me.TBAnzahlReihen.ReadOnly = True
        Me.TBAnzahlReihen.Size = New System.Drawing.Size(231, 22)
        Me.TBAnzahlReihen.TabIndex = 140
        Me.TBAnzahlReihen.Text = "Anzahl Reihen :"
        '
        'TBAnzahlReihen2
        '
        Me.TBAnzahlReihen2.Location = New System.Drawing.Point(375, 241)
        Me.TBAnzahlReihen2.Name = "TBAnzahlReihen2"
        Me.TBAnzahlReihen2.ReadOnly = True
        Me.TBAnzahlReihen2.Size = New System.Drawing.Size(139, 22)
        Me.TBAnzahlReihen2.TabIndex = 142
        Me.TBAnzahlReihen2.Text = "Anzahl Reihen :"
        '
        'Einstellungen_abspeichern
        '
        Me.Einstellungen_abspeichern.BackColor = System.Drawing.Color.Orange
        Me.Einstellungen_abspeichern.Location = New System.Drawing.Point(299, 567)
        Me.Einstellungen_abspeichern.Name = "Einstellungen_abspeichern"
        Me.Einstellungen_abspeichern.Size = New System.Drawing.Size(168, 26)
        Me.Einstellungen_abspeichern.TabIndex = 143
        Me.Einstellungen_abspeichern.Text = "Einstellungen speichern"
        Me.Einstellungen_abspeichern.UseVisualStyleBackColor = False
        '
        'NumericUpDown3
        '
        Me.NumericUpDown3.DecimalPlaces = 2
        Me.NumericUpDown3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown3.Increment = New Decimal(New Integer() {5, 0, 0, 131072})
        Me.NumericUpDown3.Location = New System.Drawing.Point(495, 57)
        Me.NumericUpDown3.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown3.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown3.Name = "NumericUpDown3"
        Me.NumericUpDown3.Size = New System.Drawing.Size(64, 26)
        Me.NumericUpDown3.TabIndex = 144
        Me.NumericUpDown3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown3.ThousandsSeparator = True
        Me.NumericUpDown3.Value = New Decimal(New Integer() {255, 0, 0, 131072})
        '
        'NumericUpDown4
        '
        Me.NumericUpDown4.DecimalPlaces = 2
        Me.NumericUpDown4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown4.Increment = New Decimal(New Integer() {5, 0, 0, 131072})
        Me.NumericUpDown4.Location = New System.Drawing.Point(260, 90)
        Me.NumericUpDown4.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown4.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown4.Name = "NumericUpDown4"
        Me.NumericUpDown4.Size = New System.Drawing.Size(64, 26)
        Me.NumericUpDown4.TabIndex = 145
        Me.NumericUpDown4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown4.ThousandsSeparator = True
        Me.NumericUpDown4.Value = New Decimal(New Integer() {185, 0, 0, 131072})
        '
        'NumericUpDown5
        '
        Me.NumericUpDown5.DecimalPlaces = 2
        Me.NumericUpDown5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown5.Increment = New Decimal(New Integer() {5, 0, 0, 131072})
        Me.NumericUpDown5.Location = New System.Drawing.Point(367, 90)
        Me.NumericUpDown5.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown5.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown5.Name = "NumericUpDown5"
        Me.NumericUpDown5.Size = New System.Drawing.Size(64, 26)
        Me.NumericUpDown5.TabIndex = 146
        Me.NumericUpDown5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown5.ThousandsSeparator = True
        Me.NumericUpDown5.Value = New Decimal(New Integer() {32, 0, 0, 65536})
        '
        'NumericUpDown6
        '
        Me.NumericUpDown6.DecimalPlaces = 2
        Me.NumericUpDown6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown6.Increment = New Decimal(New Integer() {5, 0, 0, 131072})
        Me.NumericUpDown6.Location = New System.Drawing.Point(495, 89)
        Me.NumericUpDown6.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown6.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown6.Name = "NumericUpDown6"
        Me.NumericUpDown6.Size = New System.Drawing.Size(64, 26)
        Me.NumericUpDown6.TabIndex = 164
        Me.NumericUpDown6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown6.ThousandsSeparator = True
        Me.NumericUpDown6.Value = New Decimal(New Integer() {255, 0, 0, 131072})
        '
        'NumericUpDown7
        '
        Me.NumericUpDown7.DecimalPlaces = 2
        Me.NumericUpDown7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown7.Increment = New Decimal(New Integer() {5, 0, 0, 131072})
        Me.NumericUpDown7.Location = New System.Drawing.Point(260, 122)
        Me.NumericUpDown7.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown7.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown7.Name = "NumericUpDown7"
        Me.NumericUpDown7.Size = New System.Drawing.Size(64, 26)
        Me.NumericUpDown7.TabIndex = 163
        Me.NumericUpDown7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown7.ThousandsSeparator = True
        Me.NumericUpDown7.Value = New Decimal(New Integer() {185, 0, 0, 131072})
        '
        'NumericUpDown8
        '
        Me.NumericUpDown8.DecimalPlaces = 2
        Me.NumericUpDown8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown8.Increment = New Decimal(New Integer() {5, 0, 0, 131072})
        Me.NumericUpDown8.Location = New System.Drawing.Point(367, 122)
        Me.NumericUpDown8.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown8.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown8.Name = "NumericUpDown8"
        Me.NumericUpDown8.Size = New System.Drawing.Size(64, 26)
        Me.NumericUpDown8.TabIndex = 162
        Me.NumericUpDown8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown8.ThousandsSeparator = True
        Me.NumericUpDown8.Value = New Decimal(New Integer() {32, 0, 0, 65536})
        '
        'NumericUpDown9
        '
        Me.NumericUpDown9.DecimalPlaces = 2
        Me.NumericUpDown9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown9.Increment = New Decimal(New Integer() {5, 0, 0, 131072})
        Me.NumericUpDown9.Location = New System.Drawing.Point(495, 121)
        Me.NumericUpDown9.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown9.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown9.Name = "NumericUpDown9"
        Me.NumericUpDown9.Size = New System.Drawing.Size(64, 26)
        Me.NumericUpDown9.TabIndex = 167
        Me.NumericUpDown9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown9.ThousandsSeparator = True
        Me.NumericUpDown9.Value = New Decimal(New Integer() {255, 0, 0, 131072})
        '
        'NumericUpDown10
        '
        Me.NumericUpDown10.DecimalPlaces = 2
        Me.NumericUpDown10.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown10.Increment = New Decimal(New Integer() {5, 0, 0, 131072})
        Me.NumericUpDown10.Location = New System.Drawing.Point(260, 154)
        Me.NumericUpDown10.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown10.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown10.Name = "NumericUpDown10"
        Me.NumericUpDown10.Size = New System.Drawing.Size(64, 26)
        Me.NumericUpDown10.TabIndex = 166
        Me.NumericUpDown10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown10.ThousandsSeparator = True
        Me.NumericUpDown10.Value = New Decimal(New Integer() {185, 0, 0, 131072})
        '
        'NumericUpDown11
        '
        Me.NumericUpDown11.DecimalPlaces = 2
        Me.NumericUpDown11.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown11.Increment = New Decimal(New Integer() {5, 0, 0, 131072})
        Me.NumericUpDown11.Location = New System.Drawing.Point(367, 154)
        Me.NumericUpDown11.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown11.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown11.Name = "NumericUpDown11"
        Me.NumericUpDown11.Size = New System.Drawing.Size(64, 26)
        Me.NumericUpDown11.TabIndex = 165
        Me.NumericUpDown11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown11.ThousandsSeparator = True
        Me.NumericUpDown11.Value = New Decimal(New Integer() {32, 0, 0, 65536})
        '
        'NumericUpDown12
        '
        Me.NumericUpDown12.DecimalPlaces = 2
        Me.NumericUpDown12.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown12.Increment = New Decimal(New Integer() {5, 0, 0, 131072})
        Me.NumericUpDown12.Location = New System.Drawing.Point(495, 153)
        Me.NumericUpDown12.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown12.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown12.Name = "NumericUpDown12"
        Me.NumericUpDown12.Size = New System.Drawing.Size(64, 26)
        Me.NumericUpDown12.TabIndex = 170
        Me.NumericUpDown12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown12.ThousandsSeparator = True
        Me.NumericUpDown12.Value = New Decimal(New Integer() {255, 0, 0, 131072})
        '
        'NumericUpDown13
        '
        Me.NumericUpDown13.DecimalPlaces = 2
        Me.NumericUpDown13.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown13.Increment = New Decimal(New Integer() {5, 0, 0, 131072})
        Me.NumericUpDown13.Location = New System.Drawing.Point(260, 186)
        Me.NumericUpDown13.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown13.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown13.Name = "NumericUpDown13"
        Me.NumericUpDown13.Size = New System.Drawing.Size(64, 26)
        Me.NumericUpDown13.TabIndex = 169
        Me.NumericUpDown13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown13.ThousandsSeparator = True
        Me.NumericUpDown13.Value = New Decimal(New Integer() {185, 0, 0, 131072})
        '
        'NumericUpDown14
        '
        Me.NumericUpDown14.DecimalPlaces = 2
        Me.NumericUpDown14.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown14.Increment = New Decimal(New Integer() {5, 0, 0, 131072})
        Me.NumericUpDown14.Location = New System.Drawing.Point(367, 186)
        Me.NumericUpDown14.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown14.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown14.Name = "NumericUpDown14"
        Me.NumericUpDown14.Size = New System.Drawing.Size(64, 26)
        Me.NumericUpDown14.TabIndex = 168
        Me.NumericUpDown14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown14.ThousandsSeparator = True
        Me.NumericUpDown14.Value = New Decimal(New Integer() {32, 0, 0, 65536})
        '
        'NumericUpDown15
        '
        Me.NumericUpDown15.DecimalPlaces = 2
        Me.NumericUpDown15.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown15.Increment = New Decimal(New Integer() {5, 0, 0, 131072})
        Me.NumericUpDown15.Location = New System.Drawing.Point(495, 185)
        Me.NumericUpDown15.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown15.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown15.Name = "NumericUpDown15"
        Me.NumericUpDown15.Size = New System.Drawing.Size(64, 26)
        Me.NumericUpDown15.TabIndex = 173
        Me.NumericUpDown15.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown15.ThousandsSeparator = True
        Me.NumericUpDown15.Value = New Decimal(New Integer() {255, 0, 0, 131072})
        '
        'NumericUpDown16
        '
        Me.NumericUpDown16.DecimalPlaces = 2
        Me.NumericUpDown16.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown16.Increment = New Decimal(New Integer() {5, 0, 0, 131072})
        Me.NumericUpDown16.Location = New System.Drawing.Point(260, 218)
        Me.NumericUpDown16.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown16.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown16.Name = "NumericUpDown16"
        Me.NumericUpDown16.Size = New System.Drawing.Size(64, 26)
        Me.NumericUpDown16.TabIndex = 172
        Me.NumericUpDown16.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown16.ThousandsSeparator = True
        Me.NumericUpDown16.Value = New Decimal(New Integer() {185, 0, 0, 131072})
        '
        'NumericUpDown17
        '
        Me.NumericUpDown17.DecimalPlaces = 2
        Me.NumericUpDown17.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown17.Increment = New Decimal(New Integer() {5, 0, 0, 131072})
        Me.NumericUpDown17.Location = New System.Drawing.Point(367, 218)
        Me.NumericUpDown17.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown17.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown17.Name = "NumericUpDown17"
        Me.NumericUpDown17.Size = New System.Drawing.Size(64, 26)
        Me.NumericUpDown17.TabIndex = 171
        Me.NumericUpDown17.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown17.ThousandsSeparator = True
        Me.NumericUpDown17.Value = New Decimal(New Integer() {32, 0, 0, 65536})
        '
        'NumericUpDown18
        '
        Me.NumericUpDown18.DecimalPlaces = 2
        Me.NumericUpDown18.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown18.Increment = New Decimal(New Integer() {5, 0, 0, 131072})
        Me.NumericUpDown18.Location = New System.Drawing.Point(495, 217)
        Me.NumericUpDown18.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown18.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown18.Name = "NumericUpDown18"
        Me.NumericUpDown18.Size = New System.Drawing.Size(64, 26)
        Me.NumericUpDown18.TabIndex = 176
        Me.NumericUpDown18.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown18.ThousandsSeparator = True
        Me.NumericUpDown18.Value = New Decimal(New Integer() {255, 0, 0, 131072})
        '
        'NumericUpDown19
        '
        Me.NumericUpDown19.DecimalPlaces = 2
        Me.NumericUpDown19.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown19.Increment = New Decimal(New Integer() {5, 0, 0, 131072})
        Me.NumericUpDown19.Location = New System.Drawing.Point(260, 250)
        Me.NumericUpDown19.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown19.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown19.Name = "NumericUpDown19"
        Me.NumericUpDown19.Size = New System.Drawing.Size(64, 26)
        Me.NumericUpDown19.TabIndex = 175
        Me.NumericUpDown19.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown19.ThousandsSeparator = True
        Me.NumericUpDown19.Value = New Decimal(New Integer() {185, 0, 0, 131072})
        '
        'NumericUpDown20
        '
        Me.NumericUpDown20.DecimalPlaces = 2
        Me.NumericUpDown20.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown20.Increment = New Decimal(New Integer() {5, 0, 0, 131072})
        Me.NumericUpDown20.Location = New System.Drawing.Point(367, 250)
        Me.NumericUpDown20.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown20.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown20.Name = "NumericUpDown20"
        Me.NumericUpDown20.Size = New System.Drawing.Size(64, 26)
        Me.NumericUpDown20.TabIndex = 174
        Me.NumericUpDown20.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown20.ThousandsSeparator = True
        Me.NumericUpDown20.Value = New Decimal(New Integer() {32, 0, 0, 65536})
        '
        'NumericUpDown21
        '
        Me.NumericUpDown21.DecimalPlaces = 2
        Me.NumericUpDown21.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown21.Increment = New Decimal(New Integer() {5, 0, 0, 131072})
        Me.NumericUpDown21.Location = New System.Drawing.Point(495, 249)
        Me.NumericUpDown21.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown21.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown21.Name = "NumericUpDown21"
        Me.NumericUpDown21.Size = New System.Drawing.Size(64, 26)
        Me.NumericUpDown21.TabIndex = 179
        Me.NumericUpDown21.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown21.ThousandsSeparator = True
        Me.NumericUpDown21.Value = New Decimal(New Integer() {255, 0, 0, 131072})
        '
        'NumericUpDown22
        '
        Me.NumericUpDown22.DecimalPlaces = 2
        Me.NumericUpDown22.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown22.Increment = New Decimal(New Integer() {5, 0, 0, 131072})
        Me.NumericUpDown22.Location = New System.Drawing.Point(260, 282)
        Me.NumericUpDown22.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown22.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown22.Name = "NumericUpDown22"
        Me.NumericUpDown22.Size = New System.Drawing.Size(64, 26)
        Me.NumericUpDown22.TabIndex = 178
        Me.NumericUpDown22.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown22.ThousandsSeparator = True
        Me.NumericUpDown22.Value = New Decimal(New Integer() {185, 0, 0, 131072})
        '
        'NumericUpDown23
        '
        Me.NumericUpDown23.DecimalPlaces = 2
        Me.NumericUpDown23.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown23.Increment = New Decimal(New Integer() {5, 0, 0, 131072})
        Me.NumericUpDown23.Location = New System.Drawing.Point(367, 282)
        Me.NumericUpDown23.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown23.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown23.Name = "NumericUpDown23"
        Me.NumericUpDown23.Size = New System.Drawing.Size(64, 26)
        Me.NumericUpDown23.TabIndex = 177
        Me.NumericUpDown23.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown23.ThousandsSeparator = True
        Me.NumericUpDown23.Value = New Decimal(New Integer() {32, 0, 0, 65536})
        '
        'NumericUpDown24
        '
        Me.NumericUpDown24.DecimalPlaces = 2
        Me.NumericUpDown24.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown24.Increment = New Decimal(New Integer() {5, 0, 0, 131072})
        Me.NumericUpDown24.Location = New System.Drawing.Point(495, 281)
        Me.NumericUpDown24.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown24.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown24.Name = "NumericUpDown24"
        Me.NumericUpDown24.Size = New System.Drawing.Size(64, 26)
        Me.NumericUpDown24.TabIndex = 182
        Me.NumericUpDown24.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown24.ThousandsSeparator = True
        Me.NumericUpDown24.Value = New Decimal(New Integer() {255, 0, 0, 131072})
        '
        'NumericUpDown25
        '
        Me.NumericUpDown25.DecimalPlaces = 2
        Me.NumericUpDown25.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown25.Increment = New Decimal(New Integer() {5, 0, 0, 131072})
        Me.NumericUpDown25.Location = New System.Drawing.Point(260, 314)
        Me.NumericUpDown25.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown25.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown25.Name = "NumericUpDown25"
        Me.NumericUpDown25.Size = New System.Drawing.Size(64, 26)
        Me.NumericUpDown25.TabIndex = 181
        Me.NumericUpDown25.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown25.ThousandsSeparator = True
        Me.NumericUpDown25.Value = New Decimal(New Integer() {185, 0, 0, 131072})
        '
        'NumericUpDown26
        '
        Me.NumericUpDown26.DecimalPlaces = 2
        Me.NumericUpDown26.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown26.Increment = New Decimal(New Integer() {5, 0, 0, 131072})
        Me.NumericUpDown26.Location = New System.Drawing.Point(367, 314)
        Me.NumericUpDown26.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown26.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown26.Name = "NumericUpDown26"
        Me.NumericUpDown26.Size = New System.Drawing.Size(64, 26)
        Me.NumericUpDown26.TabIndex = 180
        Me.NumericUpDown26.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown26.ThousandsSeparator = True
        Me.NumericUpDown26.Value = New Decimal(New Integer() {32, 0, 0, 65536})
        '
        'NumericUpDown27
        '
        Me.NumericUpDown27.DecimalPlaces = 2
        Me.NumericUpDown27.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown27.Increment = New Decimal(New Integer() {5, 0, 0, 131072})
        Me.NumericUpDown27.Location = New System.Drawing.Point(495, 313)
        Me.NumericUpDown27.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown27.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown27.Name = "NumericUpDown27"
        Me.NumericUpDown27.Size = New System.Drawing.Size(64, 26)
        Me.NumericUpDown27.TabIndex = 185
        Me.NumericUpDown27.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown27.ThousandsSeparator = True
        Me.NumericUpDown27.Value = New Decimal(New Integer() {255, 0, 0, 131072})
        '
        'NumericUpDown28
        '
        Me.NumericUpDown28.DecimalPlaces = 2
        Me.NumericUpDown28.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown28.Increment = New Decimal(New Integer() {5, 0, 0, 131072})
        Me.NumericUpDown28.Location = New System.Drawing.Point(260, 346)
        Me.NumericUpDown28.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown28.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown28.Name = "NumericUpDown28"
        Me.NumericUpDown28.Size = New System.Drawing.Size(64, 26)
        Me.NumericUpDown28.TabIndex = 184
        Me.NumericUpDown28.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown28.ThousandsSeparator = True
        Me.NumericUpDown28.Value = New Decimal(New Integer() {185, 0, 0, 131072})
        '
        'NumericUpDown29
        '
        Me.NumericUpDown29.DecimalPlaces = 2
        Me.NumericUpDown29.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown29.Increment = New Decimal(New Integer() {5, 0, 0, 131072})
        Me.NumericUpDown29.Location = New System.Drawing.Point(367, 346)
        Me.NumericUpDown29.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown29.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown29.Name = "NumericUpDown29"
        Me.NumericUpDown29.Size = New System.Drawing.Size(64, 26)
        Me.NumericUpDown29.TabIndex = 183
        Me.NumericUpDown29.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown29.ThousandsSeparator = True
        Me.NumericUpDown29.Value = New Decimal(New Integer() {32, 0, 0, 65536})
        '
        'NumericUpDown30
        '
        Me.NumericUpDown30.DecimalPlaces = 2
        Me.NumericUpDown30.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown30.Increment = New Decimal(New Integer() {5, 0, 0, 131072})
        Me.NumericUpDown30.Location = New System.Drawing.Point(495, 345)
        Me.NumericUpDown30.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown30.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown30.Name = "NumericUpDown30"
        Me.NumericUpDown30.Size = New System.Drawing.Size(64, 26)
        Me.NumericUpDown30.TabIndex = 188
        Me.NumericUpDown30.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown30.ThousandsSeparator = True
        Me.NumericUpDown30.Value = New Decimal(New Integer() {255, 0, 0, 131072})
        '
        'NumericUpDown31
        '
        Me.NumericUpDown31.DecimalPlaces = 2
        Me.NumericUpDown31.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown31.Increment = New Decimal(New Integer() {5, 0, 0, 131072})
        Me.NumericUpDown31.Location = New System.Drawing.Point(260, 378)
        Me.NumericUpDown31.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown31.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown31.Name = "NumericUpDown31"
        Me.NumericUpDown31.Size = New System.Drawing.Size(64, 26)
        Me.NumericUpDown31.TabIndex = 187
        Me.NumericUpDown31.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown31.ThousandsSeparator = True
        Me.NumericUpDown31.Value = New Decimal(New Integer() {185, 0, 0, 131072})
        '
        'NumericUpDown32
        '
        Me.NumericUpDown32.DecimalPlaces = 2
        Me.NumericUpDown32.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown32.Increment = New Decimal(New Integer() {5, 0, 0, 131072})
        Me.NumericUpDown32.Location = New System.Drawing.Point(367, 378)
        Me.NumericUpDown32.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown32.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown32.Name = "NumericUpDown32"
        Me.NumericUpDown32.Size = New System.Drawing.Size(64, 26)
        Me.NumericUpDown32.TabIndex = 186
        Me.NumericUpDown32.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown32.ThousandsSeparator = True
        Me.NumericUpDown32.Value = New Decimal(New Integer() {32, 0, 0, 65536})
        '
        'NumericUpDown33
        '
        Me.NumericUpDown33.DecimalPlaces = 2
        Me.NumericUpDown33.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown33.Increment = New Decimal(New Integer() {5, 0, 0, 131072})
        Me.NumericUpDown33.Location = New System.Drawing.Point(495, 377)
        Me.NumericUpDown33.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown33.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown33.Name = "NumericUpDown33"
        Me.NumericUpDown33.Size = New System.Drawing.Size(64, 26)
        Me.NumericUpDown33.TabIndex = 191
        Me.NumericUpDown33.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown33.ThousandsSeparator = True
        Me.NumericUpDown33.Value = New Decimal(New Integer() {255, 0, 0, 131072})
        '
        'NumericUpDown34
        '
        Me.NumericUpDown34.DecimalPlaces = 2
        Me.NumericUpDown34.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown34.Increment = New Decimal(New Integer() {5, 0, 0, 131072})
        Me.NumericUpDown34.Location = New System.Drawing.Point(260, 410)
        Me.NumericUpDown34.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown34.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown34.Name = "NumericUpDown34"
        Me.NumericUpDown34.Size = New System.Drawing.Size(64, 26)
        Me.NumericUpDown34.TabIndex = 190
        Me.NumericUpDown34.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown34.ThousandsSeparator = True
        Me.NumericUpDown34.Value = New Decimal(New Integer() {185, 0, 0, 131072})
        '
        'NumericUpDown35
        '
        Me.NumericUpDown35.DecimalPlaces = 2
        Me.NumericUpDown35.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown35.Increment = New Decimal(New Integer() {5, 0, 0, 131072})
        Me.NumericUpDown35.Location = New System.Drawing.Point(367, 410)
        Me.NumericUpDown35.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown35.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown35.Name = "NumericUpDown35"
        Me.NumericUpDown35.Size = New System.Drawing.Size(64, 26)
        Me.NumericUpDown35.TabIndex = 189
        Me.NumericUpDown35.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown35.ThousandsSeparator = True
        Me.NumericUpDown35.Value = New Decimal(New Integer() {32, 0, 0, 65536})
        '
        'NumericUpDown36
        '
        Me.NumericUpDown36.DecimalPlaces = 2
        Me.NumericUpDown36.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown36.Increment = New Decimal(New Integer() {5, 0, 0, 131072})
        Me.NumericUpDown36.Location = New System.Drawing.Point(495, 409)
        Me.NumericUpDown36.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown36.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown36.Name = "NumericUpDown36"
        Me.NumericUpDown36.Size = New System.Drawing.Size(64, 26)
        Me.NumericUpDown36.TabIndex = 194
        Me.NumericUpDown36.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown36.ThousandsSeparator = True
        Me.NumericUpDown36.Value = New Decimal(New Integer() {255, 0, 0, 131072})
        '
        'NumericUpDown37
        '
        Me.NumericUpDown37.DecimalPlaces = 2
        Me.NumericUpDown37.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown37.Increment = New Decimal(New Integer() {5, 0, 0, 131072})
        Me.NumericUpDown37.Location = New System.Drawing.Point(260, 442)
        Me.NumericUpDown37.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown37.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown37.Name = "NumericUpDown37"
        Me.NumericUpDown37.Size = New System.Drawing.Size(64, 26)
        Me.NumericUpDown37.TabIndex = 193
        Me.NumericUpDown37.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown37.ThousandsSeparator = True
        Me.NumericUpDown37.Value = New Decimal(New Integer() {185, 0, 0, 131072})
        '
        'NumericUpDown38
        '
        Me.NumericUpDown38.DecimalPlaces = 2
        Me.NumericUpDown38.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown38.Increment = New Decimal(New Integer() {5, 0, 0, 131072})
        Me.NumericUpDown38.Location = New System.Drawing.Point(367, 442)
        Me.NumericUpDown38.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown38.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown38.Name = "NumericUpDown38"
        Me.NumericUpDown38.Size = New System.Drawing.Size(64, 26)
        Me.NumericUpDown38.TabIndex = 192
        Me.NumericUpDown38.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown38.ThousandsSeparator = True
        Me.NumericUpDown38.Value = New Decimal(New Integer() {32, 0, 0, 65536})
        '
        'NumericUpDown39
        '
        Me.NumericUpDown39.DecimalPlaces = 2
        Me.NumericUpDown39.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown39.Increment = New Decimal(New Integer() {5, 0, 0, 131072})
        Me.NumericUpDown39.Location = New System.Drawing.Point(495, 441)
        Me.NumericUpDown39.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown39.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown39.Name = "NumericUpDown39"
        Me.NumericUpDown39.Size = New System.Drawing.Size(64, 26)
        Me.NumericUpDown39.TabIndex = 197
        Me.NumericUpDown39.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown39.ThousandsSeparator = True
        Me.NumericUpDown39.Value = New Decimal(New Integer() {255, 0, 0, 131072})
        '
        'NumericUpDown46
        '
        Me.NumericUpDown46.DecimalPlaces = 1
        Me.NumericUpDown46.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown46.Increment = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.NumericUpDown46.Location = New System.Drawing.Point(40, 196)
        Me.NumericUpDown46.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown46.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown46.Name = "NumericUpDown46"
        Me.NumericUpDown46.Size = New System.Drawing.Size(55, 22)
        Me.NumericUpDown46.TabIndex = 202
        Me.NumericUpDown46.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown46.ThousandsSeparator = True
        Me.NumericUpDown46.Value = New Decimal(New Integer() {27, 0, 0, 0})
        '
        'NumericUpDown47
        '
        Me.NumericUpDown47.DecimalPlaces = 1
        Me.NumericUpDown47.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown47.Increment = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.NumericUpDown47.Location = New System.Drawing.Point(115, 197)
        Me.NumericUpDown47.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown47.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown47.Name = "NumericUpDown47"
        Me.NumericUpDown47.Size = New System.Drawing.Size(56, 22)
        Me.NumericUpDown47.TabIndex = 201
        Me.NumericUpDown47.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown47.ThousandsSeparator = True
        Me.NumericUpDown47.Value = New Decimal(New Integer() {29, 0, 0, 0})
        '
        'aktualisiere
        '
        Me.aktualisiere.BackColor = System.Drawing.Color.SpringGreen
        Me.aktualisiere.Cursor = System.Windows.Forms.Cursors.Hand
        Me.aktualisiere.Image = CType(resources.GetObject("aktualisiere.Image"), System.Drawing.Image)
        Me.aktualisiere.Location = New System.Drawing.Point(8, 34)
        Me.aktualisiere.Name = "aktualisiere"
        Me.aktualisiere.Size = New System.Drawing.Size(40, 23)
        Me.aktualisiere.TabIndex = 208
        Me.aktualisiere.UseVisualStyleBackColor = False
        '
        'NumericUpDown40
        '
        Me.NumericUpDown40.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown40.Increment = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown40.Location = New System.Drawing.Point(40, 36)
        Me.NumericUpDown40.Maximum = New Decimal(New Integer() {5000000, 0, 0, 0})
        Me.NumericUpDown40.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown40.Name = "NumericUpDown40"
        Me.NumericUpDown40.Size = New System.Drawing.Size(80, 22)
        Me.NumericUpDown40.TabIndex = 212
        Me.NumericUpDown40.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown40.ThousandsSeparator = True
        Me.NumericUpDown40.Value = New Decimal(New Integer() {2000, 0, 0, 0})
        '
        'NumericUpDown41
        '
        Me.NumericUpDown41.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown41.Increment = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown41.Location = New System.Drawing.Point(127, 36)
        Me.NumericUpDown41.Maximum = New Decimal(New Integer() {5000000, 0, 0, 0})
        Me.NumericUpDown41.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown41.Name = "NumericUpDown41"
        Me.NumericUpDown41.Size = New System.Drawing.Size(80, 22)
        Me.NumericUpDown41.TabIndex = 211
        Me.NumericUpDown41.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown41.ThousandsSeparator = True
        Me.NumericUpDown41.Value = New Decimal(New Integer() {15000, 0, 0, 0})
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox1.Checked = True
        Me.CheckBox1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox1.Location = New System.Drawing.Point(214, 199)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(55, 20)
        Me.CheckBox1.TabIndex = 213
        Me.CheckBox1.Text = "aktiv"
        Me.CheckBox1.UseVisualStyleBackColor = False
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox2.Checked = True
        Me.CheckBox2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox2.Location = New System.Drawing.Point(213, 39)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(55, 20)
        Me.CheckBox2.TabIndex = 214
        Me.CheckBox2.Text = "aktiv"
        Me.CheckBox2.UseVisualStyleBackColor = False
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.LightSalmon
        Me.Panel5.BackgroundImage = CType(resources.GetObject("Panel5.BackgroundImage"), System.Drawing.Image)
        Me.Panel5.Controls.Add(Me.Label35)
        Me.Panel5.Controls.Add(Me.Label34)
        Me.Panel5.Controls.Add(Me.Label19)
        Me.Panel5.Controls.Add(Me.Label15)
        Me.Panel5.Controls.Add(Me.TextBox321)
        Me.Panel5.Controls.Add(Me.TextBox322)
        Me.Panel5.Controls.Add(Me.TextBox323)
        Me.Panel5.Controls.Add(Me.TextBox324)
        Me.Panel5.Location = New System.Drawing.Point(611, 35)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(224, 272)
        Me.Panel5.TabIndex = 215
        '
        'Label35
        '
        Me.Label35.BackColor = System.Drawing.Color.Transparent
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(19, 184)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(188, 23)
        Me.Label35.TabIndex = 142
        Me.Label35.Text = "Gewinnreihe"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label34
        '
        Me.Label34.BackColor = System.Drawing.Color.Transparent
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(19, 122)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(186, 23)
        Me.Label34.TabIndex = 141
        Me.Label34.Text = "Durchschnitt"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(18, 67)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(187, 23)
        Me.Label19.TabIndex = 140
        Me.Label19.Text = "minimal"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(18, 7)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(187, 23)
        Me.Label15.TabIndex = 139
        Me.Label15.Text = "maximal  ( * / + )"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox321
        '
        Me.TextBox321.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox321.Location = New System.Drawing.Point(16, 33)
        Me.TextBox321.MaxLength = 13
        Me.TextBox321.Name = "TextBox321"
        Me.TextBox321.Size = New System.Drawing.Size(192, 26)
        Me.TextBox321.TabIndex = 3
        '
        'TextBox322
        '
        Me.TextBox322.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox322.Location = New System.Drawing.Point(15, 91)
        Me.TextBox322.MaxLength = 13
        Me.TextBox322.Name = "TextBox322"
        Me.TextBox322.Size = New System.Drawing.Size(192, 26)
        Me.TextBox322.TabIndex = 2
        '
        'TextBox323
        '
        Me.TextBox323.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox323.Location = New System.Drawing.Point(16, 147)
        Me.TextBox323.MaxLength = 13
        Me.TextBox323.Name = "TextBox323"
        Me.TextBox323.Size = New System.Drawing.Size(192, 26)
        Me.TextBox323.TabIndex = 1
        '
        'TextBox324
        '
        Me.TextBox324.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox324.Location = New System.Drawing.Point(16, 208)
        Me.TextBox324.MaxLength = 13
        Me.TextBox324.Name = "TextBox324"
        Me.TextBox324.Size = New System.Drawing.Size(192, 26)
        Me.TextBox324.TabIndex = 4
        '
        'Button164
        '
        Me.Button164.Location = New System.Drawing.Point(299, 596)
        Me.Button164.Name = "Button164"
        Me.Button164.Size = New System.Drawing.Size(168, 29)
        Me.Button164.TabIndex = 20
        Me.Button164.Text = "Analyse"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(10, 198)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(18, 19)
        Me.Label5.TabIndex = 216
        Me.Label5.Text = "+"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(12, 36)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(18, 24)
        Me.Label6.TabIndex = 217
        Me.Label6.Text = "*"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.LightSalmon
        Me.Panel1.BackgroundImage = CType(resources.GetObject("Panel1.BackgroundImage"), System.Drawing.Image)
        Me.Panel1.Controls.Add(Me.Button2)
        Me.Panel1.Controls.Add(Me.TextBox7)
        Me.Panel1.Controls.Add(Me.TextBox6)
        Me.Panel1.Controls.Add(Me.TextBox5)
        Me.Panel1.Controls.Add(Me.TextBox4)
        Me.Panel1.Controls.Add(Me.TBAnzahlReihen2)
        Me.Panel1.Controls.Add(Me.TextBox3)
        Me.Panel1.Controls.Add(Me.TextBox2)
        Me.Panel1.Controls.Add(Me.Label25)
        Me.Panel1.Controls.Add(Me.Label28)
        Me.Panel1.Controls.Add(Me.Label27)
        Me.Panel1.Controls.Add(Me.Label26)
        Me.Panel1.Controls.Add(Me.Label24)
        Me.Panel1.Controls.Add(Me.Label22)
        Me.Panel1.Controls.Add(Me.Label23)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.CheckBox11)
        Me.Panel1.Controls.Add(Me.NumericUpDown60)
        Me.Panel1.Controls.Add(Me.NumericUpDown61)
        Me.Panel1.Controls.Add(Me.CheckBox10)
        Me.Panel1.Controls.Add(Me.NumericUpDown58)
        Me.Panel1.Controls.Add(Me.NumericUpDown59)
        Me.Panel1.Controls.Add(Me.NumericUpDown56)
        Me.Panel1.Controls.Add(Me.CheckBox9)
        Me.Panel1.Controls.Add(Me.NumericUpDown57)
        Me.Panel1.Controls.Add(Me.CheckBox4)
        Me.Panel1.Controls.Add(Me.NumericUpDown54)
        Me.Panel1.Controls.Add(Me.CheckBox8)
        Me.Panel1.Controls.Add(Me.NumericUpDown44)
        Me.Panel1.Controls.Add(Me.NumericUpDown55)
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Controls.Add(Me.NumericUpDown45)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.NumericUpDown42)
        Me.Panel1.Controls.Add(Me.NumericUpDown47)
        Me.Panel1.Controls.Add(Me.CheckBox3)
        Me.Panel1.Controls.Add(Me.CheckBox2)
        Me.Panel1.Controls.Add(Me.NumericUpDown43)
        Me.Panel1.Controls.Add(Me.NumericUpDown46)
        Me.Panel1.Controls.Add(Me.CheckBox1)
        Me.Panel1.Controls.Add(Me.NumericUpDown40)
        Me.Panel1.Controls.Add(Me.NumericUpDown41)
        Me.Panel1.Controls.Add(Me.ListBox2)
        Me.Panel1.Location = New System.Drawing.Point(611, 314)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(689, 329)
        Me.Panel1.TabIndex = 216
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(624, 287)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(40, 23)
        Me.Button2.TabIndex = 309
        Me.Button2.Text = "S"
        '
        'TextBox7
        '
        Me.TextBox7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox7.Location = New System.Drawing.Point(269, 288)
        Me.TextBox7.MaxLength = 13
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(66, 22)
        Me.TextBox7.TabIndex = 237
        '
        'TextBox6
        '
        Me.TextBox6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox6.Location = New System.Drawing.Point(269, 261)
        Me.TextBox6.MaxLength = 13
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(66, 22)
        Me.TextBox6.TabIndex = 236
        '
        'TextBox5
        '
        Me.TextBox5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox5.Location = New System.Drawing.Point(269, 232)
        Me.TextBox5.MaxLength = 13
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(66, 22)
        Me.TextBox5.TabIndex = 235
        '
        'TextBox4
        '
        Me.TextBox4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox4.Location = New System.Drawing.Point(269, 132)
        Me.TextBox4.MaxLength = 13
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(66, 22)
        Me.TextBox4.TabIndex = 234
        '
        'TextBox3
        '
        Me.TextBox3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox3.Location = New System.Drawing.Point(269, 102)
        Me.TextBox3.MaxLength = 13
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(66, 22)
        Me.TextBox3.TabIndex = 233
        '
        'TextBox2
        '
        Me.TextBox2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2.Location = New System.Drawing.Point(269, 73)
        Me.TextBox2.MaxLength = 13
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(66, 22)
        Me.TextBox2.TabIndex = 21
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(3, 290)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(40, 23)
        Me.Label25.TabIndex = 232
        Me.Label25.Text = "min"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label28
        '
        Me.Label28.BackColor = System.Drawing.Color.Transparent
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(174, 288)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(31, 23)
        Me.Label28.TabIndex = 231
        Me.Label28.Text = "%"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label27
        '
        Me.Label27.BackColor = System.Drawing.Color.Transparent
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(174, 262)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(31, 23)
        Me.Label27.TabIndex = 231
        Me.Label27.Text = "%"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.Color.Transparent
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(174, 234)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(31, 23)
        Me.Label26.TabIndex = 231
        Me.Label26.Text = "%"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.Color.Transparent
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(3, 260)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(40, 23)
        Me.Label24.TabIndex = 231
        Me.Label24.Text = "Ø"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(3, 130)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(40, 23)
        Me.Label22.TabIndex = 232
        Me.Label22.Text = "min"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(3, 235)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(40, 23)
        Me.Label23.TabIndex = 230
        Me.Label23.Text = "max"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(3, 100)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(40, 23)
        Me.Label4.TabIndex = 231
        Me.Label4.Text = "Ø"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(3, 75)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(40, 23)
        Me.Label3.TabIndex = 230
        Me.Label3.Text = "max"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CheckBox11
        '
        Me.CheckBox11.AutoSize = True
        Me.CheckBox11.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox11.Checked = True
        Me.CheckBox11.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox11.Location = New System.Drawing.Point(213, 133)
        Me.CheckBox11.Name = "CheckBox11"
        Me.CheckBox11.Size = New System.Drawing.Size(55, 20)
        Me.CheckBox11.TabIndex = 229
        Me.CheckBox11.Text = "aktiv"
        Me.CheckBox11.UseVisualStyleBackColor = False
        '
        'NumericUpDown60
        '
        Me.NumericUpDown60.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown60.Location = New System.Drawing.Point(39, 130)
        Me.NumericUpDown60.Maximum = New Decimal(New Integer() {5000000, 0, 0, 0})
        Me.NumericUpDown60.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown60.Name = "NumericUpDown60"
        Me.NumericUpDown60.Size = New System.Drawing.Size(80, 22)
        Me.NumericUpDown60.TabIndex = 228
        Me.NumericUpDown60.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown60.ThousandsSeparator = True
        Me.NumericUpDown60.Value = New Decimal(New Integer() {300, 0, 0, 0})
        '
        'NumericUpDown61
        '
        Me.NumericUpDown61.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown61.Location = New System.Drawing.Point(127, 130)
        Me.NumericUpDown61.Maximum = New Decimal(New Integer() {5000000, 0, 0, 0})
        Me.NumericUpDown61.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown61.Name = "NumericUpDown61"
        Me.NumericUpDown61.Size = New System.Drawing.Size(80, 22)
        Me.NumericUpDown61.TabIndex = 227
        Me.NumericUpDown61.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown61.ThousandsSeparator = True
        Me.NumericUpDown61.Value = New Decimal(New Integer() {1200, 0, 0, 0})
        '
        'CheckBox10
        '
        Me.CheckBox10.AutoSize = True
        Me.CheckBox10.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox10.Checked = True
        Me.CheckBox10.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox10.Location = New System.Drawing.Point(214, 106)
        Me.CheckBox10.Name = "CheckBox10"
        Me.CheckBox10.Size = New System.Drawing.Size(55, 20)
        Me.CheckBox10.TabIndex = 226
        Me.CheckBox10.Text = "aktiv"
        Me.CheckBox10.UseVisualStyleBackColor = False
        '
        'NumericUpDown58
        '
        Me.NumericUpDown58.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown58.Location = New System.Drawing.Point(39, 101)
        Me.NumericUpDown58.Maximum = New Decimal(New Integer() {5000000, 0, 0, 0})
        Me.NumericUpDown58.Name = "NumericUpDown58"
        Me.NumericUpDown58.Size = New System.Drawing.Size(80, 22)
        Me.NumericUpDown58.TabIndex = 225
        Me.NumericUpDown58.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown58.ThousandsSeparator = True
        '
        'NumericUpDown59
        '
        Me.NumericUpDown59.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown59.Location = New System.Drawing.Point(127, 101)
        Me.NumericUpDown59.Maximum = New Decimal(New Integer() {5000000, 0, 0, 0})
        Me.NumericUpDown59.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown59.Name = "NumericUpDown59"
        Me.NumericUpDown59.Size = New System.Drawing.Size(80, 22)
        Me.NumericUpDown59.TabIndex = 224
        Me.NumericUpDown59.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown59.ThousandsSeparator = True
        Me.NumericUpDown59.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown56
        '
        Me.NumericUpDown56.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown56.Location = New System.Drawing.Point(40, 291)
        Me.NumericUpDown56.Maximum = New Decimal(New Integer() {5000000, 0, 0, 0})
        Me.NumericUpDown56.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown56.Name = "NumericUpDown56"
        Me.NumericUpDown56.Size = New System.Drawing.Size(57, 22)
        Me.NumericUpDown56.TabIndex = 221
        Me.NumericUpDown56.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown56.ThousandsSeparator = True
        Me.NumericUpDown56.Value = New Decimal(New Integer() {110, 0, 0, 0})
        '
        'CheckBox9
        '
        Me.CheckBox9.AutoSize = True
        Me.CheckBox9.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox9.Checked = True
        Me.CheckBox9.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox9.Location = New System.Drawing.Point(214, 294)
        Me.CheckBox9.Name = "CheckBox9"
        Me.CheckBox9.Size = New System.Drawing.Size(55, 20)
        Me.CheckBox9.TabIndex = 223
        Me.CheckBox9.Text = "aktiv"
        Me.CheckBox9.UseVisualStyleBackColor = False
        '
        'NumericUpDown57
        '
        Me.NumericUpDown57.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown57.Location = New System.Drawing.Point(115, 291)
        Me.NumericUpDown57.Maximum = New Decimal(New Integer() {5000000, 0, 0, 0})
        Me.NumericUpDown57.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown57.Name = "NumericUpDown57"
        Me.NumericUpDown57.Size = New System.Drawing.Size(56, 22)
        Me.NumericUpDown57.TabIndex = 222
        Me.NumericUpDown57.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown57.ThousandsSeparator = True
        Me.NumericUpDown57.Value = New Decimal(New Integer() {138, 0, 0, 0})
        '
        'CheckBox4
        '
        Me.CheckBox4.AutoSize = True
        Me.CheckBox4.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox4.Checked = True
        Me.CheckBox4.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox4.Location = New System.Drawing.Point(214, 77)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(55, 20)
        Me.CheckBox4.TabIndex = 213
        Me.CheckBox4.Text = "aktiv"
        Me.CheckBox4.UseVisualStyleBackColor = False
        '
        'NumericUpDown54
        '
        Me.NumericUpDown54.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown54.Location = New System.Drawing.Point(40, 263)
        Me.NumericUpDown54.Maximum = New Decimal(New Integer() {5000000, 0, 0, 0})
        Me.NumericUpDown54.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown54.Name = "NumericUpDown54"
        Me.NumericUpDown54.Size = New System.Drawing.Size(57, 22)
        Me.NumericUpDown54.TabIndex = 218
        Me.NumericUpDown54.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown54.ThousandsSeparator = True
        Me.NumericUpDown54.Value = New Decimal(New Integer() {52, 0, 0, 0})
        '
        'CheckBox8
        '
        Me.CheckBox8.AutoSize = True
        Me.CheckBox8.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox8.Checked = True
        Me.CheckBox8.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox8.Location = New System.Drawing.Point(214, 264)
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.Size = New System.Drawing.Size(55, 20)
        Me.CheckBox8.TabIndex = 220
        Me.CheckBox8.Text = "aktiv"
        Me.CheckBox8.UseVisualStyleBackColor = False
        '
        'NumericUpDown44
        '
        Me.NumericUpDown44.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown44.Location = New System.Drawing.Point(40, 74)
        Me.NumericUpDown44.Maximum = New Decimal(New Integer() {5000000, 0, 0, 0})
        Me.NumericUpDown44.Name = "NumericUpDown44"
        Me.NumericUpDown44.Size = New System.Drawing.Size(79, 22)
        Me.NumericUpDown44.TabIndex = 212
        Me.NumericUpDown44.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown44.ThousandsSeparator = True
        '
        'NumericUpDown55
        '
        Me.NumericUpDown55.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown55.Location = New System.Drawing.Point(115, 263)
        Me.NumericUpDown55.Maximum = New Decimal(New Integer() {5000000, 0, 0, 0})
        Me.NumericUpDown55.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown55.Name = "NumericUpDown55"
        Me.NumericUpDown55.Size = New System.Drawing.Size(56, 22)
        Me.NumericUpDown55.TabIndex = 219
        Me.NumericUpDown55.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown55.ThousandsSeparator = True
        Me.NumericUpDown55.Value = New Decimal(New Integer() {67, 0, 0, 0})
        '
        'NumericUpDown45
        '
        Me.NumericUpDown45.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown45.Location = New System.Drawing.Point(128, 74)
        Me.NumericUpDown45.Maximum = New Decimal(New Integer() {5000000, 0, 0, 0})
        Me.NumericUpDown45.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown45.Name = "NumericUpDown45"
        Me.NumericUpDown45.Size = New System.Drawing.Size(80, 22)
        Me.NumericUpDown45.TabIndex = 211
        Me.NumericUpDown45.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown45.ThousandsSeparator = True
        Me.NumericUpDown45.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(48, 10)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(40, 23)
        Me.Label8.TabIndex = 138
        Me.Label8.Text = "von"
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(128, 10)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(40, 23)
        Me.Label10.TabIndex = 139
        Me.Label10.Text = "bis"
        '
        'NumericUpDown42
        '
        Me.NumericUpDown42.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown42.Location = New System.Drawing.Point(40, 234)
        Me.NumericUpDown42.Maximum = New Decimal(New Integer() {5000000, 0, 0, 0})
        Me.NumericUpDown42.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown42.Name = "NumericUpDown42"
        Me.NumericUpDown42.Size = New System.Drawing.Size(57, 22)
        Me.NumericUpDown42.TabIndex = 201
        Me.NumericUpDown42.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown42.ThousandsSeparator = True
        Me.NumericUpDown42.Value = New Decimal(New Integer() {38, 0, 0, 0})
        '
        'CheckBox3
        '
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox3.Checked = True
        Me.CheckBox3.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox3.Location = New System.Drawing.Point(214, 235)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(55, 20)
        Me.CheckBox3.TabIndex = 214
        Me.CheckBox3.Text = "aktiv"
        Me.CheckBox3.UseVisualStyleBackColor = False
        '
        'NumericUpDown43
        '
        Me.NumericUpDown43.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown43.Location = New System.Drawing.Point(115, 234)
        Me.NumericUpDown43.Maximum = New Decimal(New Integer() {5000000, 0, 0, 0})
        Me.NumericUpDown43.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown43.Name = "NumericUpDown43"
        Me.NumericUpDown43.Size = New System.Drawing.Size(56, 22)
        Me.NumericUpDown43.TabIndex = 202
        Me.NumericUpDown43.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown43.ThousandsSeparator = True
        Me.NumericUpDown43.Value = New Decimal(New Integer() {50, 0, 0, 0})
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.LightSalmon
        Me.Panel3.BackgroundImage = CType(resources.GetObject("Panel3.BackgroundImage"), System.Drawing.Image)
        Me.Panel3.Controls.Add(Me.Label37)
        Me.Panel3.Controls.Add(Me.Label36)
        Me.Panel3.Controls.Add(Me.Label33)
        Me.Panel3.Controls.Add(Me.Label32)
        Me.Panel3.Controls.Add(Me.Label31)
        Me.Panel3.Controls.Add(Me.CheckBox7)
        Me.Panel3.Controls.Add(Me.Label20)
        Me.Panel3.Controls.Add(Me.NumericUpDown52)
        Me.Panel3.Controls.Add(Me.Label21)
        Me.Panel3.Controls.Add(Me.NumericUpDown53)
        Me.Panel3.Controls.Add(Me.Label13)
        Me.Panel3.Controls.Add(Me.Label14)
        Me.Panel3.Controls.Add(Me.Label16)
        Me.Panel3.Controls.Add(Me.NumericUpDown48)
        Me.Panel3.Controls.Add(Me.CheckBox5)
        Me.Panel3.Controls.Add(Me.NumericUpDown49)
        Me.Panel3.Controls.Add(Me.CheckBox6)
        Me.Panel3.Controls.Add(Me.Label17)
        Me.Panel3.Controls.Add(Me.NumericUpDown50)
        Me.Panel3.Controls.Add(Me.Label18)
        Me.Panel3.Controls.Add(Me.NumericUpDown51)
        Me.Panel3.Location = New System.Drawing.Point(855, 35)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(445, 273)
        Me.Panel3.TabIndex = 219
        '
        'Label33
        '
        Me.Label33.BackColor = System.Drawing.Color.Transparent
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(184, 176)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(159, 33)
        Me.Label33.TabIndex = 226
        Me.Label33.Text = "Außenseiter_ höchste  Werte"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label32
        '
        Me.Label32.BackColor = System.Drawing.Color.Transparent
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(181, 109)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(162, 38)
        Me.Label32.TabIndex = 225
        Me.Label32.Text = "2.Wahl  mittlerer  Werte"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label31
        '
        Me.Label31.BackColor = System.Drawing.Color.Transparent
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(181, 60)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(180, 37)
        Me.Label31.TabIndex = 224
        Me.Label31.Text = "Favoriten: niedrigster Wert"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CheckBox7
        '
        Me.CheckBox7.AutoSize = True
        Me.CheckBox7.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox7.Checked = True
        Me.CheckBox7.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox7.Location = New System.Drawing.Point(116, 185)
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Size = New System.Drawing.Size(55, 20)
        Me.CheckBox7.TabIndex = 222
        Me.CheckBox7.Text = "aktiv"
        Me.CheckBox7.UseVisualStyleBackColor = False
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(12, 157)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(40, 23)
        Me.Label20.TabIndex = 218
        Me.Label20.Text = "von"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDown52
        '
        Me.NumericUpDown52.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown52.Location = New System.Drawing.Point(12, 182)
        Me.NumericUpDown52.Maximum = New Decimal(New Integer() {13, 0, 0, 0})
        Me.NumericUpDown52.Name = "NumericUpDown52"
        Me.NumericUpDown52.Size = New System.Drawing.Size(45, 22)
        Me.NumericUpDown52.TabIndex = 221
        Me.NumericUpDown52.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown52.ThousandsSeparator = True
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(63, 156)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(40, 23)
        Me.Label21.TabIndex = 219
        Me.Label21.Text = "bis"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDown53
        '
        Me.NumericUpDown53.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown53.Location = New System.Drawing.Point(66, 182)
        Me.NumericUpDown53.Maximum = New Decimal(New Integer() {13, 0, 0, 0})
        Me.NumericUpDown53.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown53.Name = "NumericUpDown53"
        Me.NumericUpDown53.Size = New System.Drawing.Size(44, 22)
        Me.NumericUpDown53.TabIndex = 220
        Me.NumericUpDown53.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown53.ThousandsSeparator = True
        Me.NumericUpDown53.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(9, 71)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(0, 19)
        Me.Label13.TabIndex = 217
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(14, 46)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(40, 23)
        Me.Label14.TabIndex = 138
        Me.Label14.Text = "von"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(65, 46)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(40, 23)
        Me.Label16.TabIndex = 139
        Me.Label16.Text = "bis"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDown48
        '
        Me.NumericUpDown48.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown48.Location = New System.Drawing.Point(14, 68)
        Me.NumericUpDown48.Maximum = New Decimal(New Integer() {13, 0, 0, 0})
        Me.NumericUpDown48.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown48.Name = "NumericUpDown48"
        Me.NumericUpDown48.Size = New System.Drawing.Size(45, 22)
        Me.NumericUpDown48.TabIndex = 201
        Me.NumericUpDown48.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown48.ThousandsSeparator = True
        Me.NumericUpDown48.Value = New Decimal(New Integer() {9, 0, 0, 0})
        '
        'CheckBox5
        '
        Me.CheckBox5.AutoSize = True
        Me.CheckBox5.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox5.Checked = True
        Me.CheckBox5.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox5.Location = New System.Drawing.Point(120, 71)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(55, 20)
        Me.CheckBox5.TabIndex = 214
        Me.CheckBox5.Text = "aktiv"
        Me.CheckBox5.UseVisualStyleBackColor = False
        '
        'NumericUpDown49
        '
        Me.NumericUpDown49.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown49.Location = New System.Drawing.Point(67, 68)
        Me.NumericUpDown49.Maximum = New Decimal(New Integer() {13, 0, 0, 0})
        Me.NumericUpDown49.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown49.Name = "NumericUpDown49"
        Me.NumericUpDown49.Size = New System.Drawing.Size(45, 22)
        Me.NumericUpDown49.TabIndex = 202
        Me.NumericUpDown49.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown49.ThousandsSeparator = True
        Me.NumericUpDown49.Value = New Decimal(New Integer() {12, 0, 0, 0})
        '
        'CheckBox6
        '
        Me.CheckBox6.AutoSize = True
        Me.CheckBox6.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox6.Checked = True
        Me.CheckBox6.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox6.Location = New System.Drawing.Point(116, 127)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Size = New System.Drawing.Size(55, 20)
        Me.CheckBox6.TabIndex = 213
        Me.CheckBox6.Text = "aktiv"
        Me.CheckBox6.UseVisualStyleBackColor = False
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(10, 99)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(40, 23)
        Me.Label17.TabIndex = 209
        Me.Label17.Text = "von"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDown50
        '
        Me.NumericUpDown50.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown50.Location = New System.Drawing.Point(10, 124)
        Me.NumericUpDown50.Maximum = New Decimal(New Integer() {13, 0, 0, 0})
        Me.NumericUpDown50.Name = "NumericUpDown50"
        Me.NumericUpDown50.Size = New System.Drawing.Size(45, 22)
        Me.NumericUpDown50.TabIndex = 212
        Me.NumericUpDown50.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown50.ThousandsSeparator = True
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(61, 98)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(40, 23)
        Me.Label18.TabIndex = 210
        Me.Label18.Text = "bis"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDown51
        '
        Me.NumericUpDown51.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown51.Location = New System.Drawing.Point(64, 124)
        Me.NumericUpDown51.Maximum = New Decimal(New Integer() {13, 0, 0, 0})
        Me.NumericUpDown51.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown51.Name = "NumericUpDown51"
        Me.NumericUpDown51.Size = New System.Drawing.Size(44, 22)
        Me.NumericUpDown51.TabIndex = 211
        Me.NumericUpDown51.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown51.ThousandsSeparator = True
        Me.NumericUpDown51.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'TextBox1
        '
        Me.TextBox1.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(260, 510)
        Me.TextBox1.MaxLength = 13
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(280, 39)
        Me.TextBox1.TabIndex = 21
        Me.TextBox1.Text = "0012010002111"
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(256, 34)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(80, 19)
        Me.Label7.TabIndex = 216
        Me.Label7.Text = "Heimsieg"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(342, 33)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(125, 19)
        Me.Label9.TabIndex = 217
        Me.Label9.Text = "Unentschieden"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(473, 35)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(113, 19)
        Me.Label11.TabIndex = 223
        Me.Label11.Text = "Auswärtssieg"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(865, 12)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(160, 16)
        Me.Label12.TabIndex = 216
        Me.Label12.Text = "Grundtipp über die Quoten"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.BackColor = System.Drawing.Color.Transparent
        Me.Label29.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(295, 491)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(194, 19)
        Me.Label29.TabIndex = 224
        Me.Label29.Text = "Gewinnreihe für Analyse"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.BackColor = System.Drawing.Color.Transparent
        Me.Label30.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(363, 9)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(96, 19)
        Me.Label30.TabIndex = 225
        Me.Label30.Text = "Quoten für:"
        '
        'Label36
        '
        Me.Label36.BackColor = System.Drawing.Color.Transparent
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(17, 22)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(40, 23)
        Me.Label36.TabIndex = 227
        Me.Label36.Text = "mind."
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label37
        '
        Me.Label37.BackColor = System.Drawing.Color.Transparent
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(64, 22)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(40, 23)
        Me.Label37.TabIndex = 228
        Me.Label37.Text = "max."
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Quotex13
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 15)
        Me.AutoScroll = True
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(1313, 728)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Button164)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.aktualisiere)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.TBAnzahlReihen)
        Me.Controls.Add(Me.NumericUpDown39)
        Me.Controls.Add(Me.Label7)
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
        Me.Controls.Add(Me.NumericUpDown2)
        Me.Controls.Add(Me.NumericUpDown1)
        Me.Controls.Add(Me.ListBox1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Quotex13"
        Me.Text = "Aussonderung durch Sportwettenquoten"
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
        CType(Me.NumericUpDown46, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown47, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown41, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.NumericUpDown60, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown61, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown58, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown59, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown56, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown57, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown54, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown55, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown43, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.NumericUpDown52, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown53, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown49, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown50, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown51, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
