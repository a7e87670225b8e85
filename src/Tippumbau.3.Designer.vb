Partial Class Tippumbau
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Tippumbau))
        Me.TextBox15 = New System.Windows.Forms.TextBox
        Me.TextBox14 = New System.Windows.Forms.TextBox
        Me.TextBox13 = New System.Windows.Forms.TextBox
        Me.TextBox12 = New System.Windows.Forms.TextBox
        Me.TextBox11 = New System.Windows.Forms.TextBox
        Me.TextBox10 = New System.Windows.Forms.TextBox
        Me.TextBox9 = New System.Windows.Forms.TextBox
        Me.TextBox8 = New System.Windows.Forms.TextBox
        Me.TextBox7 = New System.Windows.Forms.TextBox
        Me.TextBox6 = New System.Windows.Forms.TextBox
        Me.TextBox5 = New System.Windows.Forms.TextBox
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.ListBox1 = New System.Windows.Forms.ListBox
        Me.ListBox2 = New System.Windows.Forms.ListBox
        Me.Button46 = New System.Windows.Forms.Button
        Me.TBAnzahlReihen2 = New System.Windows.Forms.TextBox
        Me.TextBox17 = New System.Windows.Forms.TextBox
        Me.TextBox18 = New System.Windows.Forms.TextBox
        Me.TextBox19 = New System.Windows.Forms.TextBox
        Me.TextBox20 = New System.Windows.Forms.TextBox
        Me.TextBox21 = New System.Windows.Forms.TextBox
        Me.TextBox22 = New System.Windows.Forms.TextBox
        Me.TextBox23 = New System.Windows.Forms.TextBox
        Me.TextBox24 = New System.Windows.Forms.TextBox
        Me.TextBox25 = New System.Windows.Forms.TextBox
        Me.TextBox26 = New System.Windows.Forms.TextBox
        Me.TextBox27 = New System.Windows.Forms.TextBox
        Me.TextBox28 = New System.Windows.Forms.TextBox
        Me.TextBox29 = New System.Windows.Forms.TextBox
        Me.TextBox30 = New System.Windows.Forms.TextBox
        Me.TextBox31 = New System.Windows.Forms.TextBox
        Me.TextBox32 = New System.Windows.Forms.TextBox
        Me.TextBox33 = New System.Windows.Forms.TextBox
        Me.TextBox34 = New System.Windows.Forms.TextBox
        Me.TextBox35 = New System.Windows.Forms.TextBox
        Me.TextBox36 = New System.Windows.Forms.TextBox
        Me.TextBox37 = New System.Windows.Forms.TextBox
        Me.TextBox38 = New System.Windows.Forms.TextBox
        Me.TextBox39 = New System.Windows.Forms.TextBox
        Me.TextBox40 = New System.Windows.Forms.TextBox
        Me.TextBox41 = New System.Windows.Forms.TextBox
        Me.TextBox42 = New System.Windows.Forms.TextBox
        Me.TextBox43 = New System.Windows.Forms.TextBox
        Me.TextBox44 = New System.Windows.Forms.TextBox
        Me.TextBox45 = New System.Windows.Forms.TextBox
        Me.TextBox46 = New System.Windows.Forms.TextBox
        Me.TextBox47 = New System.Windows.Forms.TextBox
        Me.TextBox48 = New System.Windows.Forms.TextBox
        Me.TextBox49 = New System.Windows.Forms.TextBox
        Me.TextBox50 = New System.Windows.Forms.TextBox
        Me.TextBox51 = New System.Windows.Forms.TextBox
        Me.TextBox52 = New System.Windows.Forms.TextBox
        Me.TextBox53 = New System.Windows.Forms.TextBox
        Me.TextBox54 = New System.Windows.Forms.TextBox
        Me.TextBox55 = New System.Windows.Forms.TextBox
        Me.TextBox56 = New System.Windows.Forms.TextBox
        Me.TextBox57 = New System.Windows.Forms.TextBox
        Me.TextBox58 = New System.Windows.Forms.TextBox
        Me.TextBox59 = New System.Windows.Forms.TextBox
        Me.TextBox60 = New System.Windows.Forms.TextBox
        Me.TextBox61 = New System.Windows.Forms.TextBox
        Me.TextBox62 = New System.Windows.Forms.TextBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.PictureBox4 = New System.Windows.Forms.PictureBox
        Me.PictureBox5 = New System.Windows.Forms.PictureBox
        Me.PictureBox6 = New System.Windows.Forms.PictureBox
        Me.PictureBox7 = New System.Windows.Forms.PictureBox
        Me.PictureBox8 = New System.Windows.Forms.PictureBox
        Me.PictureBox9 = New System.Windows.Forms.PictureBox
        Me.PictureBox10 = New System.Windows.Forms.PictureBox
        Me.PictureBox11 = New System.Windows.Forms.PictureBox
        Me.PictureBox12 = New System.Windows.Forms.PictureBox
        Me.PictureBox13 = New System.Windows.Forms.PictureBox
        Me.PictureBox14 = New System.Windows.Forms.PictureBox
        Me.PictureBox15 = New System.Windows.Forms.PictureBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.RadioButton1 = New System.Windows.Forms.RadioButton
        Me.RadioButton2 = New System.Windows.Forms.RadioButton
        Me.RadioButton3 = New System.Windows.Forms.RadioButton
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.RadioButton4 = New System.Windows.Forms.RadioButton
        Me.RadioButton5 = New System.Windows.Forms.RadioButton
        Me.RadioButton6 = New System.Windows.Forms.RadioButton
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.RadioButton7 = New System.Windows.Forms.RadioButton
        Me.RadioButton8 = New System.Windows.Forms.RadioButton
        Me.RadioButton9 = New System.Windows.Forms.RadioButton
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.RadioButton10 = New System.Windows.Forms.RadioButton
        Me.RadioButton11 = New System.Windows.Forms.RadioButton
        Me.RadioButton12 = New System.Windows.Forms.RadioButton
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.RadioButton13 = New System.Windows.Forms.RadioButton
        Me.RadioButton14 = New System.Windows.Forms.RadioButton
        Me.RadioButton15 = New System.Windows.Forms.RadioButton
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.RadioButton16 = New System.Windows.Forms.RadioButton
        Me.RadioButton17 = New System.Windows.Forms.RadioButton
        Me.RadioButton18 = New System.Windows.Forms.RadioButton
        Me.Panel7 = New System.Windows.Forms.Panel
        Me.RadioButton19 = New System.Windows.Forms.RadioButton
        Me.RadioButton20 = New System.Windows.Forms.RadioButton
        Me.RadioButton21 = New System.Windows.Forms.RadioButton
        Me.Panel8 = New System.Windows.Forms.Panel
        Me.RadioButton22 = New System.Windows.Forms.RadioButton
        Me.RadioButton23 = New System.Windows.Forms.RadioButton
        Me.RadioButton24 = New System.Windows.Forms.RadioButton
        Me.Panel9 = New System.Windows.Forms.Panel
        Me.RadioButton25 = New System.Windows.Forms.RadioButton
        Me.RadioButton26 = New System.Windows.Forms.RadioButton
        Me.RadioButton27 = New System.Windows.Forms.RadioButton
        Me.Panel10 = New System.Windows.Forms.Panel
        Me.RadioButton28 = New System.Windows.Forms.RadioButton
        Me.RadioButton29 = New System.Windows.Forms.RadioButton
        Me.RadioButton30 = New System.Windows.Forms.RadioButton
        Me.Panel11 = New System.Windows.Forms.Panel
        Me.RadioButton31 = New System.Windows.Forms.RadioButton
        Me.RadioButton32 = New System.Windows.Forms.RadioButton
        Me.RadioButton33 = New System.Windows.Forms.RadioButton
        Me.Panel12 = New System.Windows.Forms.Panel
        Me.RadioButton34 = New System.Windows.Forms.RadioButton
        Me.RadioButton35 = New System.Windows.Forms.RadioButton
        Me.RadioButton36 = New System.Windows.Forms.RadioButton
        Me.Panel13 = New System.Windows.Forms.Panel
        Me.RadioButton37 = New System.Windows.Forms.RadioButton
        Me.RadioButton38 = New System.Windows.Forms.RadioButton
        Me.RadioButton39 = New System.Windows.Forms.RadioButton
        Me.Panel14 = New System.Windows.Forms.Panel
        Me.RadioButton40 = New System.Windows.Forms.RadioButton
        Me.RadioButton41 = New System.Windows.Forms.RadioButton
        Me.RadioButton42 = New System.Windows.Forms.RadioButton
        Me.Panel15 = New System.Windows.Forms.Panel
        Me.RadioButton43 = New System.Windows.Forms.RadioButton
        Me.RadioButton44 = New System.Windows.Forms.RadioButton
        Me.RadioButton45 = New System.Windows.Forms.RadioButton
        Me.Panel16 = New System.Windows.Forms.Panel
        Me.RadioButton46 = New System.Windows.Forms.RadioButton
        Me.RadioButton47 = New System.Windows.Forms.RadioButton
        Me.RadioButton48 = New System.Windows.Forms.RadioButton
        Me.Panel17 = New System.Windows.Forms.Panel
        Me.RadioButton49 = New System.Windows.Forms.RadioButton
        Me.RadioButton50 = New System.Windows.Forms.RadioButton
        Me.RadioButton51 = New System.Windows.Forms.RadioButton
        Me.Panel18 = New System.Windows.Forms.Panel
        Me.RadioButton52 = New System.Windows.Forms.RadioButton
        Me.RadioButton53 = New System.Windows.Forms.RadioButton
        Me.RadioButton54 = New System.Windows.Forms.RadioButton
        Me.Panel19 = New System.Windows.Forms.Panel
        Me.RadioButton55 = New System.Windows.Forms.RadioButton
        Me.RadioButton56 = New System.Windows.Forms.RadioButton
        Me.RadioButton57 = New System.Windows.Forms.RadioButton
        Me.Panel20 = New System.Windows.Forms.Panel
        Me.RadioButton58 = New System.Windows.Forms.RadioButton
        Me.RadioButton59 = New System.Windows.Forms.RadioButton
        Me.RadioButton60 = New System.Windows.Forms.RadioButton
        Me.Panel21 = New System.Windows.Forms.Panel
        Me.RadioButton61 = New System.Windows.Forms.RadioButton
        Me.RadioButton62 = New System.Windows.Forms.RadioButton
        Me.RadioButton63 = New System.Windows.Forms.RadioButton
        Me.Panel22 = New System.Windows.Forms.Panel
        Me.RadioButton64 = New System.Windows.Forms.RadioButton
        Me.RadioButton65 = New System.Windows.Forms.RadioButton
        Me.RadioButton66 = New System.Windows.Forms.RadioButton
        Me.Panel23 = New System.Windows.Forms.Panel
        Me.RadioButton67 = New System.Windows.Forms.RadioButton
        Me.RadioButton68 = New System.Windows.Forms.RadioButton
        Me.RadioButton69 = New System.Windows.Forms.RadioButton
        Me.Panel24 = New System.Windows.Forms.Panel
        Me.RadioButton70 = New System.Windows.Forms.RadioButton
        Me.RadioButton71 = New System.Windows.Forms.RadioButton
        Me.RadioButton72 = New System.Windows.Forms.RadioButton
        Me.Panel25 = New System.Windows.Forms.Panel
        Me.RadioButton73 = New System.Windows.Forms.RadioButton
        Me.RadioButton74 = New System.Windows.Forms.RadioButton
        Me.RadioButton75 = New System.Windows.Forms.RadioButton
        Me.Panel26 = New System.Windows.Forms.Panel
        Me.RadioButton76 = New System.Windows.Forms.RadioButton
        Me.RadioButton77 = New System.Windows.Forms.RadioButton
        Me.RadioButton78 = New System.Windows.Forms.RadioButton
        Me.Panel27 = New System.Windows.Forms.Panel
        Me.RadioButton79 = New System.Windows.Forms.RadioButton
        Me.RadioButton80 = New System.Windows.Forms.RadioButton
        Me.RadioButton81 = New System.Windows.Forms.RadioButton
        Me.Panel28 = New System.Windows.Forms.Panel
        Me.RadioButton82 = New System.Windows.Forms.RadioButton
        Me.RadioButton83 = New System.Windows.Forms.RadioButton
        Me.RadioButton84 = New System.Windows.Forms.RadioButton
        Me.Panel29 = New System.Windows.Forms.Panel
        Me.RadioButton85 = New System.Windows.Forms.RadioButton
        Me.RadioButton86 = New System.Windows.Forms.RadioButton
        Me.RadioButton87 = New System.Windows.Forms.RadioButton
        Me.Panel30 = New System.Windows.Forms.Panel
        Me.RadioButton88 = New System.Windows.Forms.RadioButton
        Me.RadioButton89 = New System.Windows.Forms.RadioButton
        Me.RadioButton90 = New System.Windows.Forms.RadioButton
        Me.Panel31 = New System.Windows.Forms.Panel
        Me.RadioButton91 = New System.Windows.Forms.RadioButton
        Me.RadioButton92 = New System.Windows.Forms.RadioButton
        Me.RadioButton93 = New System.Windows.Forms.RadioButton
        Me.Panel32 = New System.Windows.Forms.Panel
        Me.RadioButton94 = New System.Windows.Forms.RadioButton
        Me.RadioButton95 = New System.Windows.Forms.RadioButton
        Me.RadioButton96 = New System.Windows.Forms.RadioButton
        Me.Panel33 = New System.Windows.Forms.Panel
        Me.RadioButton97 = New System.Windows.Forms.RadioButton
        Me.RadioButton98 = New System.Windows.Forms.RadioButton
        Me.RadioButton99 = New System.Windows.Forms.RadioButton
        Me.Panel34 = New System.Windows.Forms.Panel
        Me.RadioButton100 = New System.Windows.Forms.RadioButton
        Me.RadioButton101 = New System.Windows.Forms.RadioButton
        Me.RadioButton102 = New System.Windows.Forms.RadioButton
        Me.Panel35 = New System.Windows.Forms.Panel
        Me.RadioButton103 = New System.Windows.Forms.RadioButton
        Me.RadioButton104 = New System.Windows.Forms.RadioButton
        Me.RadioButton105 = New System.Windows.Forms.RadioButton
        Me.Panel36 = New System.Windows.Forms.Panel
        Me.RadioButton106 = New System.Windows.Forms.RadioButton
        Me.RadioButton107 = New System.Windows.Forms.RadioButton
        Me.RadioButton108 = New System.Windows.Forms.RadioButton
        Me.Panel37 = New System.Windows.Forms.Panel
        Me.RadioButton109 = New System.Windows.Forms.RadioButton
        Me.RadioButton110 = New System.Windows.Forms.RadioButton
        Me.RadioButton111 = New System.Windows.Forms.RadioButton
        Me.Panel38 = New System.Windows.Forms.Panel
        Me.RadioButton112 = New System.Windows.Forms.RadioButton
        Me.RadioButton113 = New System.Windows.Forms.RadioButton
        Me.RadioButton114 = New System.Windows.Forms.RadioButton
        Me.Panel39 = New System.Windows.Forms.Panel
        Me.RadioButton115 = New System.Windows.Forms.RadioButton
        Me.RadioButton116 = New System.Windows.Forms.RadioButton
        Me.RadioButton117 = New System.Windows.Forms.RadioButton
        Me.Panel40 = New System.Windows.Forms.Panel
        Me.RadioButton118 = New System.Windows.Forms.RadioButton
        Me.RadioButton119 = New System.Windows.Forms.RadioButton
        Me.RadioButton120 = New System.Windows.Forms.RadioButton
        Me.Panel41 = New System.Windows.Forms.Panel
        Me.RadioButton121 = New System.Windows.Forms.RadioButton
        Me.RadioButton122 = New System.Windows.Forms.RadioButton
        Me.RadioButton123 = New System.Windows.Forms.RadioButton
        Me.Panel42 = New System.Windows.Forms.Panel
        Me.RadioButton124 = New System.Windows.Forms.RadioButton
        Me.RadioButton125 = New System.Windows.Forms.RadioButton
        Me.RadioButton126 = New System.Windows.Forms.RadioButton
        Me.Panel43 = New System.Windows.Forms.Panel
        Me.RadioButton127 = New System.Windows.Forms.RadioButton
        Me.RadioButton128 = New System.Windows.Forms.RadioButton
        Me.RadioButton129 = New System.Windows.Forms.RadioButton
        Me.Panel44 = New System.Windows.Forms.Panel
        Me.RadioButton130 = New System.Windows.Forms.RadioButton
        Me.RadioButton131 = New System.Windows.Forms.RadioButton
        Me.RadioButton132 = New System.Windows.Forms.RadioButton
        Me.Panel45 = New System.Windows.Forms.Panel
        Me.RadioButton133 = New System.Windows.Forms.RadioButton
        Me.RadioButton134 = New System.Windows.Forms.RadioButton
        Me.RadioButton135 = New System.Windows.Forms.RadioButton
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.aktualisiere = New System.Windows.Forms.Button
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.Panel11.SuspendLayout()
        Me.Panel12.SuspendLayout()
        Me.Panel13.SuspendLayout()
        Me.Panel14.SuspendLayout()
        Me.Panel15.SuspendLayout()
        Me.Panel16.SuspendLayout()
        Me.Panel17.SuspendLayout()
        Me.Panel18.SuspendLayout()
        Me.Panel19.SuspendLayout()
        Me.Panel20.SuspendLayout()
        Me.Panel21.SuspendLayout()
        Me.Panel22.SuspendLayout()
        Me.Panel23.SuspendLayout()
        Me.Panel24.SuspendLayout()
        Me.Panel25.SuspendLayout()
        Me.Panel26.SuspendLayout()
        Me.Panel27.SuspendLayout()
        Me.Panel28.SuspendLayout()
        Me.Panel29.SuspendLayout()
        Me.Panel30.SuspendLayout()
        Me.Panel31.SuspendLayout()
        Me.Panel32.SuspendLayout()
        Me.Panel33.SuspendLayout()
        Me.Panel34.SuspendLayout()
        Me.Panel35.SuspendLayout()
        Me.Panel36.SuspendLayout()
        Me.Panel37.SuspendLayout()
        Me.Panel38.SuspendLayout()
        Me.Panel39.SuspendLayout()
        Me.Panel40.SuspendLayout()
        Me.Panel41.SuspendLayout()
        Me.Panel42.SuspendLayout()
        Me.Panel43.SuspendLayout()
        Me.Panel44.SuspendLayout()
        Me.Panel45.SuspendLayout()
        Me.SuspendLayout()
        '
        'TextBox15
        '
        Me.TextBox15.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox15.Location = New System.Drawing.Point(408, 480)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New System.Drawing.Size(32, 22)
        Me.TextBox15.TabIndex = 119
        Me.TextBox15.Text = "15 :"
        '
        'TextBox14
        '
        Me.TextBox14.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox14.Location = New System.Drawing.Point(408, 448)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(32, 22)
        Me.TextBox14.TabIndex = 118
        Me.TextBox14.Text = "14 :"
        '
        'TextBox13
        '
        Me.TextBox13.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox13.Location = New System.Drawing.Point(408, 416)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(32, 22)
        Me.TextBox13.TabIndex = 117
        Me.TextBox13.Text = "13 :"
        '
        'TextBox12
        '
        Me.TextBox12.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox12.Location = New System.Drawing.Point(408, 384)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(32, 22)
        Me.TextBox12.TabIndex = 116
        Me.TextBox12.Text = "12 :"
        '
        'TextBox11
        '
        Me.TextBox11.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox11.Location = New System.Drawing.Point(408, 352)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(32, 22)
        Me.TextBox11.TabIndex = 115
        Me.TextBox11.Text = "11 :"
        '
        'TextBox10
        '
        Me.TextBox10.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox10.Location = New System.Drawing.Point(408, 320)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(32, 22)
        Me.TextBox10.TabIndex = 114
        Me.TextBox10.Text = "10 :"
        '
        'TextBox9
        '
        Me.TextBox9.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox9.Location = New System.Drawing.Point(408, 288)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(32, 22)
        Me.TextBox9.TabIndex = 113
        Me.TextBox9.Text = "09 :"
        '
        'TextBox8
        '
        Me.TextBox8.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox8.Location = New System.Drawing.Point(408, 256)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(32, 22)
        Me.TextBox8.TabIndex = 112
        Me.TextBox8.Text = "08 :"
        '
        'TextBox7
        '
        Me.TextBox7.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox7.Location = New System.Drawing.Point(408, 224)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(32, 22)
        Me.TextBox7.TabIndex = 111
        Me.TextBox7.Text = "07 :"
        '
        'TextBox6
        '
        Me.TextBox6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox6.Location = New System.Drawing.Point(408, 192)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(32, 22)
        Me.TextBox6.TabIndex = 110
        Me.TextBox6.Text = "06 :"
        '
        'TextBox5
        '
        Me.TextBox5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox5.Location = New System.Drawing.Point(408, 160)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(32, 22)
        Me.TextBox5.TabIndex = 109
        Me.TextBox5.Text = "05 :"
        '
        'TextBox4
        '
        Me.TextBox4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox4.Location = New System.Drawing.Point(408, 128)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(32, 22)
        Me.TextBox4.TabIndex = 108
        Me.TextBox4.Text = "04 :"
        '
        'TextBox3
        '
        Me.TextBox3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox3.Location = New System.Drawing.Point(408, 96)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(32, 22)
        Me.TextBox3.TabIndex = 107
        Me.TextBox3.Text = "03 :"
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2.Location = New System.Drawing.Point(408, 64)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(32, 22)
        Me.TextBox2.TabIndex = 106
        Me.TextBox2.Text = "02 :"
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(408, 32)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(32, 22)
        Me.TextBox1.TabIndex = 105
        Me.TextBox1.Text = "01 :"
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "")
        Me.ImageList1.Images.SetKeyName(1, "")
        Me.ImageList1.Images.SetKeyName(2, "")
        Me.ImageList1.Images.SetKeyName(3, "")
        Me.ImageList1.Images.SetKeyName(4, "")
        Me.ImageList1.Images.SetKeyName(5, "")
        Me.ImageList1.Images.SetKeyName(6, "")
        '
        'ListBox1
        '
        Me.ListBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox1.ItemHeight = 16
        Me.ListBox1.Location = New System.Drawing.Point(8, 40)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(232, 436)
        Me.ListBox1.TabIndex = 120
        '
        'ListBox2
        '
        Me.ListBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox2.HorizontalScrollbar = True
        Me.ListBox2.ItemHeight = 16
        Me.ListBox2.Location = New System.Drawing.Point(688, 56)
        Me.ListBox2.Name = "ListBox2"
        Me.ListBox2.Size = New System.Drawing.Size(216, 420)
        Me.ListBox2.TabIndex = 121
        '
        'Button46
        '
        Me.Button46.BackColor = System.Drawing.Color.SpringGreen
        Me.Button46.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button46.Location = New System.Drawing.Point(704, 16)
        Me.Button46.Name = "Button46"
        Me.Button46.Size = New System.Drawing.Size(184, 31)
        Me.Button46.TabIndex = 122
        Me.Button46.Text = "umbauen"
        Me.Button46.UseVisualStyleBackColor = False
        '
        'TBAnzahlReihen2
        '
        Me.TBAnzahlReihen2.Location = New System.Drawing.Point(688, 480)
        Me.TBAnzahlReihen2.Name = "TBAnzahlReihen2"
        Me.TBAnzahlReihen2.Size = New System.Drawing.Size(216, 20)
        Me.TBAnzahlReihen2.TabIndex = 128
        Me.TBAnzahlReihen2.Text = "Anzahl Reihen : "
        '
        'TextBox17
        '
        Me.TextBox17.Location = New System.Drawing.Point(8, 480)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(232, 20)
        Me.TextBox17.TabIndex = 129
        '
        'TextBox18
        '
        Me.TextBox18.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox18.Location = New System.Drawing.Point(264, 32)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.ReadOnly = True
        Me.TextBox18.Size = New System.Drawing.Size(48, 20)
        Me.TextBox18.TabIndex = 130
        Me.TextBox18.Text = "0"
        '
        'TextBox19
        '
        Me.TextBox19.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox19.Location = New System.Drawing.Point(312, 32)
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.ReadOnly = True
        Me.TextBox19.Size = New System.Drawing.Size(48, 20)
        Me.TextBox19.TabIndex = 131
        Me.TextBox19.Text = "0"
        '
        'TextBox20
        '
        Me.TextBox20.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox20.Location = New System.Drawing.Point(360, 32)
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.ReadOnly = True
        Me.TextBox20.Size = New System.Drawing.Size(48, 20)
        Me.TextBox20.TabIndex = 132
        Me.TextBox20.Text = "0"
        '
        'TextBox21
        '
        Me.TextBox21.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox21.Location = New System.Drawing.Point(264, 64)
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.ReadOnly = True
        Me.TextBox21.Size = New System.Drawing.Size(48, 20)
        Me.TextBox21.TabIndex = 133
        Me.TextBox21.Text = "0"
        '
        'TextBox22
        '
        Me.TextBox22.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox22.Location = New System.Drawing.Point(312, 64)
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.ReadOnly = True
        Me.TextBox22.Size = New System.Drawing.Size(48, 20)
        Me.TextBox22.TabIndex = 134
        Me.TextBox22.Text = "0"
        '
        'TextBox23
        '
        Me.TextBox23.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox23.Location = New System.Drawing.Point(360, 64)
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.ReadOnly = True
        Me.TextBox23.Size = New System.Drawing.Size(48, 20)
        Me.TextBox23.TabIndex = 135
        Me.TextBox23.Text = "0"
        '
        'TextBox24
        '
        Me.TextBox24.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox24.Location = New System.Drawing.Point(264, 96)
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.ReadOnly = True
        Me.TextBox24.Size = New System.Drawing.Size(48, 20)
        Me.TextBox24.TabIndex = 136
        Me.TextBox24.Text = "0"
        '
        'TextBox25
        '
        Me.TextBox25.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox25.Location = New System.Drawing.Point(312, 96)
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.ReadOnly = True
        Me.TextBox25.Size = New System.Drawing.Size(48, 20)
        Me.TextBox25.TabIndex = 137
        Me.TextBox25.Text = "0"
        '
        'TextBox26
        '
        Me.TextBox26.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox26.Location = New System.Drawing.Point(360, 96)
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.ReadOnly = True
        Me.TextBox26.Size = New System.Drawing.Size(48, 20)
        Me.TextBox26.TabIndex = 138
        Me.TextBox26.Text = "0"
        '
        'TextBox27
        '
        Me.TextBox27.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox27.Location = New System.Drawing.Point(264, 128)
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.ReadOnly = True
        Me.TextBox27.Size = New System.Drawing.Size(48, 20)
        Me.TextBox27.TabIndex = 139
        Me.TextBox27.Text = "0"
        '
        'TextBox28
        '
        Me.TextBox28.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox28.Location = New System.Drawing.Point(312, 128)
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.ReadOnly = True
        Me.TextBox28.Size = New System.Drawing.Size(48, 20)
        Me.TextBox28.TabIndex = 140
        Me.TextBox28.Text = "0"
        '
        'TextBox29
        '
        Me.TextBox29.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox29.Location = New System.Drawing.Point(360, 128)
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.ReadOnly = True
        Me.TextBox29.Size = New System.Drawing.Size(48, 20)
        Me.TextBox29.TabIndex = 141
        Me.TextBox29.Text = "0"
        '
        'TextBox30
        '
        Me.TextBox30.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox30.Location = New System.Drawing.Point(264, 160)
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.ReadOnly = True
        Me.TextBox30.Size = New System.Drawing.Size(48, 20)
        Me.TextBox30.TabIndex = 142
        Me.TextBox30.Text = "0"
        '
        'TextBox31
        '
        Me.TextBox31.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox31.Location = New System.Drawing.Point(312, 160)
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.ReadOnly = True
        Me.TextBox31.Size = New System.Drawing.Size(48, 20)
        Me.TextBox31.TabIndex = 143
        Me.TextBox31.Text = "0"
        '
        'TextBox32
        '
        Me.TextBox32.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox32.Location = New System.Drawing.Point(360, 160)
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.ReadOnly = True
        Me.TextBox32.Size = New System.Drawing.Size(48, 20)
        Me.TextBox32.TabIndex = 144
        Me.TextBox32.Text = "0"
        '
        'TextBox33
        '
        Me.TextBox33.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox33.Location = New System.Drawing.Point(264, 192)
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.ReadOnly = True
        Me.TextBox33.Size = New System.Drawing.Size(48, 20)
        Me.TextBox33.TabIndex = 145
        Me.TextBox33.Text = "0"
        '
        'TextBox34
        '
        Me.TextBox34.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox34.Location = New System.Drawing.Point(312, 192)
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.ReadOnly = True
        Me.TextBox34.Size = New System.Drawing.Size(48, 20)
        Me.TextBox34.TabIndex = 146
        Me.TextBox34.Text = "0"
        '
        'TextBox35
        '
        Me.TextBox35.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox35.Location = New System.Drawing.Point(360, 192)
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.ReadOnly = True
        Me.TextBox35.Size = New System.Drawing.Size(48, 20)
        Me.TextBox35.TabIndex = 147
        Me.TextBox35.Text = "0"
        '
        'TextBox36
        '
        Me.TextBox36.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox36.Location = New System.Drawing.Point(264, 224)
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.ReadOnly = True
        Me.TextBox36.Size = New System.Drawing.Size(48, 20)
        Me.TextBox36.TabIndex = 148
        Me.TextBox36.Text = "0"
        '
        'TextBox37
        '
        Me.TextBox37.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox37.Location = New System.Drawing.Point(312, 224)
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.ReadOnly = True
        Me.TextBox37.Size = New System.Drawing.Size(48, 20)
        Me.TextBox37.TabIndex = 149
        Me.TextBox37.Text = "0"
        '
        'TextBox38
        '
        Me.TextBox38.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox38.Location = New System.Drawing.Point(360, 224)
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.ReadOnly = True
        Me.TextBox38.Size = New System.Drawing.Size(48, 20)
        Me.TextBox38.TabIndex = 150
        Me.TextBox38.Text = "0"
        '
        'TextBox39
        '
        Me.TextBox39.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox39.Location = New System.Drawing.Point(264, 256)
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.ReadOnly = True
        Me.TextBox39.Size = New System.Drawing.Size(48, 20)
        Me.TextBox39.TabIndex = 151
        Me.TextBox39.Text = "0"
        '
        'TextBox40
        '
        Me.TextBox40.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox40.Location = New System.Drawing.Point(312, 256)
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.ReadOnly = True
        Me.TextBox40.Size = New System.Drawing.Size(48, 20)
        Me.TextBox40.TabIndex = 152
        Me.TextBox40.Text = "0"
        '
        'TextBox41
        '
        Me.TextBox41.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox41.Location = New System.Drawing.Point(360, 256)
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.ReadOnly = True
        Me.TextBox41.Size = New System.Drawing.Size(48, 20)
        Me.TextBox41.TabIndex = 153
        Me.TextBox41.Text = "0"
        '
        'TextBox42
        '
        Me.TextBox42.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox42.Location = New System.Drawing.Point(264, 288)
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.ReadOnly = True
        Me.TextBox42.Size = New System.Drawing.Size(48, 20)
        Me.TextBox42.TabIndex = 154
        Me.TextBox42.Text = "0"
        '
        'TextBox43
        '
        Me.TextBox43.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox43.Location = New System.Drawing.Point(312, 288)
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox43.ReadOnly = True
        Me.TextBox43.Size = New System.Drawing.Size(48, 20)
        Me.TextBox43.TabIndex = 155
        Me.TextBox43.Text = "0"
        '
        'TextBox44
        '
        Me.TextBox44.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox44.Location = New System.Drawing.Point(360, 288)
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox44.ReadOnly = True
        Me.TextBox44.Size = New System.Drawing.Size(48, 20)
        Me.TextBox44.TabIndex = 156
        Me.TextBox44.Text = "0"
        '
        'TextBox45
        '
        Me.TextBox45.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox45.Location = New System.Drawing.Point(264, 320)
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.ReadOnly = True
        Me.TextBox45.Size = New System.Drawing.Size(48, 20)
        Me.TextBox45.TabIndex = 157
        Me.TextBox45.Text = "0"
        '
        'TextBox46
        '
        Me.TextBox46.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox46.Location = New System.Drawing.Point(312, 320)
        Me.TextBox46.Name = "TextBox46"
        Me.TextBox46.ReadOnly = True
        Me.TextBox46.Size = New System.Drawing.Size(48, 20)
        Me.TextBox46.TabIndex = 158
        Me.TextBox46.Text = "0"
        '
        'TextBox47
        '
        Me.TextBox47.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox47.Location = New System.Drawing.Point(360, 320)
        Me.TextBox47.Name = "TextBox47"
        Me.TextBox47.ReadOnly = True
        Me.TextBox47.Size = New System.Drawing.Size(48, 20)
        Me.TextBox47.TabIndex = 159
        Me.TextBox47.Text = "0"
        '
        'TextBox48
        '
        Me.TextBox48.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox48.Location = New System.Drawing.Point(264, 352)
        Me.TextBox48.Name = "TextBox48"
        Me.TextBox48.ReadOnly = True
        Me.TextBox48.Size = New System.Drawing.Size(48, 20)
        Me.TextBox48.TabIndex = 160
        Me.TextBox48.Text = "0"
        '
        'TextBox49
        '
        Me.TextBox49.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox49.Location = New System.Drawing.Point(312, 352)
        Me.TextBox49.Name = "TextBox49"
        Me.TextBox49.ReadOnly = True
        Me.TextBox49.Size = New System.Drawing.Size(48, 20)
        Me.TextBox49.TabIndex = 161
        Me.TextBox49.Text = "0"
        '
        'TextBox50
        '
        Me.TextBox50.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox50.Location = New System.Drawing.Point(360, 352)
        Me.TextBox50.Name = "TextBox50"
        Me.TextBox50.ReadOnly = True
        Me.TextBox50.Size = New System.Drawing.Size(48, 20)
        Me.TextBox50.TabIndex = 162
        Me.TextBox50.Text = "0"
        '
        'TextBox51
        '
        Me.TextBox51.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox51.Location = New System.Drawing.Point(264, 384)
        Me.TextBox51.Name = "TextBox51"
        Me.TextBox51.ReadOnly = True
        Me.TextBox51.Size = New System.Drawing.Size(48, 20)
        Me.TextBox51.TabIndex = 163
        Me.TextBox51.Text = "0"
        '
        'TextBox52
        '
        Me.TextBox52.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox52.Location = New System.Drawing.Point(312, 384)
        Me.TextBox52.Name = "TextBox52"
        Me.TextBox52.ReadOnly = True
        Me.TextBox52.Size = New System.Drawing.Size(48, 20)
        Me.TextBox52.TabIndex = 164
        Me.TextBox52.Text = "0"
        '
        'TextBox53
        '
        Me.TextBox53.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox53.Location = New System.Drawing.Point(360, 384)
        Me.TextBox53.Name = "TextBox53"
        Me.TextBox53.ReadOnly = True
        Me.TextBox53.Size = New System.Drawing.Size(48, 20)
        Me.TextBox53.TabIndex = 165
        Me.TextBox53.Text = "0"
        '
        'TextBox54
        '
        Me.TextBox54.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox54.Location = New System.Drawing.Point(264, 416)
        Me.TextBox54.Name = "TextBox54"
        Me.TextBox54.ReadOnly = True
        Me.TextBox54.Size = New System.Drawing.Size(48, 20)
        Me.TextBox54.TabIndex = 166
        Me.TextBox54.Text = "0"
        '
        'TextBox55
        '
        Me.TextBox55.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox55.Location = New System.Drawing.Point(312, 416)
        Me.TextBox55.Name = "TextBox55"
        Me.TextBox55.ReadOnly = True
        Me.TextBox55.Size = New System.Drawing.Size(48, 20)
        Me.TextBox55.TabIndex = 167
        Me.TextBox55.Text = "0"
        '
        'TextBox56
        '
        Me.TextBox56.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox56.Location = New System.Drawing.Point(360, 416)
        Me.TextBox56.Name = "TextBox56"
        Me.TextBox56.ReadOnly = True
        Me.TextBox56.Size = New System.Drawing.Size(48, 20)
        Me.TextBox56.TabIndex = 168
        Me.TextBox56.Text = "0"
        '
        'TextBox57
        '
        Me.TextBox57.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox57.Location = New System.Drawing.Point(264, 448)
        Me.TextBox57.Name = "TextBox57"
        Me.TextBox57.ReadOnly = True
        Me.TextBox57.Size = New System.Drawing.Size(48, 20)
        Me.TextBox57.TabIndex = 169
        Me.TextBox57.Text = "0"
        '
        'TextBox58
        '
        Me.TextBox58.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox58.Location = New System.Drawing.Point(312, 448)
        Me.TextBox58.Name = "TextBox58"
        Me.TextBox58.ReadOnly = True
        Me.TextBox58.Size = New System.Drawing.Size(48, 20)
        Me.TextBox58.TabIndex = 170
        Me.TextBox58.Text = "0"
        '
        'TextBox59
        '
        Me.TextBox59.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox59.Location = New System.Drawing.Point(360, 448)
        Me.TextBox59.Name = "TextBox59"
        Me.TextBox59.ReadOnly = True
        Me.TextBox59.Size = New System.Drawing.Size(48, 20)
        Me.TextBox59.TabIndex = 171
        Me.TextBox59.Text = "0"
        '
        'TextBox60
        '
        Me.TextBox60.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox60.Location = New System.Drawing.Point(264, 480)
        Me.TextBox60.Name = "TextBox60"
        Me.TextBox60.ReadOnly = True
        Me.TextBox60.Size = New System.Drawing.Size(48, 20)
        Me.TextBox60.TabIndex = 172
        Me.TextBox60.Text = "0"
        '
        'TextBox61
        '
        Me.TextBox61.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox61.Location = New System.Drawing.Point(312, 480)
        Me.TextBox61.Name = "TextBox61"
        Me.TextBox61.ReadOnly = True
        Me.TextBox61.Size = New System.Drawing.Size(48, 20)
        Me.TextBox61.TabIndex = 173
        Me.TextBox61.Text = "0"
        '
        'TextBox62
        '
        Me.TextBox62.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox62.Location = New System.Drawing.Point(360, 480)
        Me.TextBox62.Name = "TextBox62"
        Me.TextBox62.ReadOnly = True
        Me.TextBox62.Size = New System.Drawing.Size(48, 20)
        Me.TextBox62.TabIndex = 174
        Me.TextBox62.Text = "0"
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(448, 40)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(24, 16)
        Me.PictureBox1.TabIndex = 190
        Me.PictureBox1.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(448, 72)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(24, 16)
        Me.PictureBox2.TabIndex = 191
        Me.PictureBox2.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(448, 96)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(24, 16)
        Me.PictureBox3.TabIndex = 192
        Me.PictureBox3.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(448, 128)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(24, 16)
        Me.PictureBox4.TabIndex = 193
        Me.PictureBox4.TabStop = False
        '
        'PictureBox5
        '
        Me.PictureBox5.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox5.Image = CType(resources.GetObject("PictureBox5.Image"), System.Drawing.Image)
        Me.PictureBox5.Location = New System.Drawing.Point(448, 160)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(24, 16)
        Me.PictureBox5.TabIndex = 194
        Me.PictureBox5.TabStop = False
        '
        'PictureBox6
        '
        Me.PictureBox6.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox6.Image = CType(resources.GetObject("PictureBox6.Image"), System.Drawing.Image)
        Me.PictureBox6.Location = New System.Drawing.Point(448, 192)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(24, 16)
        Me.PictureBox6.TabIndex = 195
        Me.PictureBox6.TabStop = False
        '
        'PictureBox7
        '
        Me.PictureBox7.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox7.Image = CType(resources.GetObject("PictureBox7.Image"), System.Drawing.Image)
        Me.PictureBox7.Location = New System.Drawing.Point(448, 224)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(24, 16)
        Me.PictureBox7.TabIndex = 196
        Me.PictureBox7.TabStop = False
        '
        'PictureBox8
        '
        Me.PictureBox8.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox8.Image = CType(resources.GetObject("PictureBox8.Image"), System.Drawing.Image)
        Me.PictureBox8.Location = New System.Drawing.Point(448, 288)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(24, 16)
        Me.PictureBox8.TabIndex = 197
        Me.PictureBox8.TabStop = False
        '
        'PictureBox9
        '
        Me.PictureBox9.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox9.Image = CType(resources.GetObject("PictureBox9.Image"), System.Drawing.Image)
        Me.PictureBox9.Location = New System.Drawing.Point(448, 256)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(24, 16)
        Me.PictureBox9.TabIndex = 198
        Me.PictureBox9.TabStop = False
        '
        'PictureBox10
        '
        Me.PictureBox10.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox10.Image = CType(resources.GetObject("PictureBox10.Image"), System.Drawing.Image)
        Me.PictureBox10.Location = New System.Drawing.Point(448, 320)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(24, 16)
        Me.PictureBox10.TabIndex = 199
        Me.PictureBox10.TabStop = False
        '
        'PictureBox11
        '
        Me.PictureBox11.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox11.Image = CType(resources.GetObject("PictureBox11.Image"), System.Drawing.Image)
        Me.PictureBox11.Location = New System.Drawing.Point(448, 352)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(24, 16)
        Me.PictureBox11.TabIndex = 200
        Me.PictureBox11.TabStop = False
        '
        'PictureBox12
        '
        Me.PictureBox12.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox12.Image = CType(resources.GetObject("PictureBox12.Image"), System.Drawing.Image)
        Me.PictureBox12.Location = New System.Drawing.Point(448, 384)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(24, 16)
        Me.PictureBox12.TabIndex = 201
        Me.PictureBox12.TabStop = False
        '
        'PictureBox13
        '
        Me.PictureBox13.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox13.Image = CType(resources.GetObject("PictureBox13.Image"), System.Drawing.Image)
        Me.PictureBox13.Location = New System.Drawing.Point(448, 416)
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.Size = New System.Drawing.Size(24, 16)
        Me.PictureBox13.TabIndex = 202
        Me.PictureBox13.TabStop = False
        '
        'PictureBox14
        '
        Me.PictureBox14.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox14.Image = CType(resources.GetObject("PictureBox14.Image"), System.Drawing.Image)
        Me.PictureBox14.Location = New System.Drawing.Point(448, 448)
        Me.PictureBox14.Name = "PictureBox14"
        Me.PictureBox14.Size = New System.Drawing.Size(24, 16)
        Me.PictureBox14.TabIndex = 203
        Me.PictureBox14.TabStop = False
        '
        'PictureBox15
        '
        Me.PictureBox15.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox15.Image = CType(resources.GetObject("PictureBox15.Image"), System.Drawing.Image)
        Me.PictureBox15.Location = New System.Drawing.Point(448, 480)
        Me.PictureBox15.Name = "PictureBox15"
        Me.PictureBox15.Size = New System.Drawing.Size(24, 16)
        Me.PictureBox15.TabIndex = 204
        Me.PictureBox15.TabStop = False
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(280, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(16, 23)
        Me.Label1.TabIndex = 205
        Me.Label1.Text = "1"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(328, 8)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(24, 23)
        Me.Label2.TabIndex = 206
        Me.Label2.Text = "0"
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(376, 8)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(24, 23)
        Me.Label3.TabIndex = 207
        Me.Label3.Text = "2"
        '
        'RadioButton1
        '
        Me.RadioButton1.Checked = True
        Me.RadioButton1.Location = New System.Drawing.Point(8, 5)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton1.TabIndex = 0
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = " "
        '
        'RadioButton2
        '
        Me.RadioButton2.Location = New System.Drawing.Point(24, 5)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton2.TabIndex = 1
        Me.RadioButton2.Text = " "
        '
        'RadioButton3
        '
        Me.RadioButton3.Location = New System.Drawing.Point(40, 5)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton3.TabIndex = 2
        Me.RadioButton3.Text = " "
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.Controls.Add(Me.RadioButton1)
        Me.Panel1.Controls.Add(Me.RadioButton2)
        Me.Panel1.Controls.Add(Me.RadioButton3)
        Me.Panel1.Location = New System.Drawing.Point(472, 32)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(64, 24)
        Me.Panel1.TabIndex = 3
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Transparent
        Me.Panel2.Controls.Add(Me.RadioButton4)
        Me.Panel2.Controls.Add(Me.RadioButton5)
        Me.Panel2.Controls.Add(Me.RadioButton6)
        Me.Panel2.Location = New System.Drawing.Point(544, 32)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(64, 24)
        Me.Panel2.TabIndex = 208
        '
        'RadioButton4
        '
        Me.RadioButton4.Location = New System.Drawing.Point(8, 5)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton4.TabIndex = 0
        Me.RadioButton4.Text = " "
        '
        'RadioButton5
        '
        Me.RadioButton5.Checked = True
        Me.RadioButton5.Location = New System.Drawing.Point(24, 5)
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton5.TabIndex = 1
        Me.RadioButton5.TabStop = True
        Me.RadioButton5.Text = " "
        '
        'RadioButton6
        '
        Me.RadioButton6.Location = New System.Drawing.Point(40, 5)
        Me.RadioButton6.Name = "RadioButton6"
        Me.RadioButton6.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton6.TabIndex = 2
        Me.RadioButton6.Text = " "
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Transparent
        Me.Panel3.Controls.Add(Me.RadioButton7)
        Me.Panel3.Controls.Add(Me.RadioButton8)
        Me.Panel3.Controls.Add(Me.RadioButton9)
        Me.Panel3.Location = New System.Drawing.Point(616, 32)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(64, 24)
        Me.Panel3.TabIndex = 209
        '
        'RadioButton7
        '
        Me.RadioButton7.Location = New System.Drawing.Point(8, 5)
        Me.RadioButton7.Name = "RadioButton7"
        Me.RadioButton7.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton7.TabIndex = 0
        Me.RadioButton7.Text = " "
        '
        'RadioButton8
        '
        Me.RadioButton8.Location = New System.Drawing.Point(24, 5)
        Me.RadioButton8.Name = "RadioButton8"
        Me.RadioButton8.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton8.TabIndex = 1
        Me.RadioButton8.Text = " "
        '
        'RadioButton9
        '
        Me.RadioButton9.Checked = True
        Me.RadioButton9.Location = New System.Drawing.Point(40, 5)
        Me.RadioButton9.Name = "RadioButton9"
        Me.RadioButton9.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton9.TabIndex = 2
        Me.RadioButton9.TabStop = True
        Me.RadioButton9.Text = " "
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.Transparent
        Me.Panel4.Controls.Add(Me.RadioButton10)
        Me.Panel4.Controls.Add(Me.RadioButton11)
        Me.Panel4.Controls.Add(Me.RadioButton12)
        Me.Panel4.Location = New System.Drawing.Point(472, 64)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(64, 24)
        Me.Panel4.TabIndex = 210
        '
        'RadioButton10
        '
        Me.RadioButton10.Checked = True
        Me.RadioButton10.Location = New System.Drawing.Point(8, 5)
        Me.RadioButton10.Name = "RadioButton10"
        Me.RadioButton10.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton10.TabIndex = 0
        Me.RadioButton10.TabStop = True
        Me.RadioButton10.Text = " "
        '
        'RadioButton11
        '
        Me.RadioButton11.Location = New System.Drawing.Point(24, 5)
        Me.RadioButton11.Name = "RadioButton11"
        Me.RadioButton11.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton11.TabIndex = 1
        Me.RadioButton11.Text = " "
        '
        'RadioButton12
        '
        Me.RadioButton12.Location = New System.Drawing.Point(40, 5)
        Me.RadioButton12.Name = "RadioButton12"
        Me.RadioButton12.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton12.TabIndex = 2
        Me.RadioButton12.Text = " "
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.Transparent
        Me.Panel5.Controls.Add(Me.RadioButton13)
        Me.Panel5.Controls.Add(Me.RadioButton14)
        Me.Panel5.Controls.Add(Me.RadioButton15)
        Me.Panel5.Location = New System.Drawing.Point(544, 64)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(64, 24)
        Me.Panel5.TabIndex = 211
        '
        'RadioButton13
        '
        Me.RadioButton13.Location = New System.Drawing.Point(8, 5)
        Me.RadioButton13.Name = "RadioButton13"
        Me.RadioButton13.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton13.TabIndex = 0
        Me.RadioButton13.Text = " "
        '
        'RadioButton14
        '
        Me.RadioButton14.Checked = True
        Me.RadioButton14.Location = New System.Drawing.Point(24, 5)
        Me.RadioButton14.Name = "RadioButton14"
        Me.RadioButton14.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton14.TabIndex = 1
        Me.RadioButton14.TabStop = True
        Me.RadioButton14.Text = " "
        '
        'RadioButton15
        '
        Me.RadioButton15.Location = New System.Drawing.Point(40, 5)
        Me.RadioButton15.Name = "RadioButton15"
        Me.RadioButton15.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton15.TabIndex = 2
        Me.RadioButton15.Text = " "
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.Transparent
        Me.Panel6.Controls.Add(Me.RadioButton16)
        Me.Panel6.Controls.Add(Me.RadioButton17)
        Me.Panel6.Controls.Add(Me.RadioButton18)
        Me.Panel6.Location = New System.Drawing.Point(616, 64)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(64, 24)
        Me.Panel6.TabIndex = 212
        '
        'RadioButton16
        '
        Me.RadioButton16.Location = New System.Drawing.Point(8, 5)
        Me.RadioButton16.Name = "RadioButton16"
        Me.RadioButton16.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton16.TabIndex = 0
        Me.RadioButton16.Text = " "
        '
        'RadioButton17
        '
        Me.RadioButton17.Location = New System.Drawing.Point(24, 5)
        Me.RadioButton17.Name = "RadioButton17"
        Me.RadioButton17.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton17.TabIndex = 1
        Me.RadioButton17.Text = " "
        '
        'RadioButton18
        '
        Me.RadioButton18.Checked = True
        Me.RadioButton18.Location = New System.Drawing.Point(40, 5)
        Me.RadioButton18.Name = "RadioButton18"
        Me.RadioButton18.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton18.TabIndex = 2
        Me.RadioButton18.TabStop = True
        Me.RadioButton18.Text = " "
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.Transparent
        Me.Panel7.Controls.Add(Me.RadioButton19)
        Me.Panel7.Controls.Add(Me.RadioButton20)
        Me.Panel7.Controls.Add(Me.RadioButton21)
        Me.Panel7.Location = New System.Drawing.Point(472, 96)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(64, 24)
        Me.Panel7.TabIndex = 213
        '
        'RadioButton19
        '
        Me.RadioButton19.Checked = True
        Me.RadioButton19.Location = New System.Drawing.Point(8, 5)
        Me.RadioButton19.Name = "RadioButton19"
        Me.RadioButton19.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton19.TabIndex = 0
        Me.RadioButton19.TabStop = True
        Me.RadioButton19.Text = " "
        '
        'RadioButton20
        '
        Me.RadioButton20.Location = New System.Drawing.Point(24, 5)
        Me.RadioButton20.Name = "RadioButton20"
        Me.RadioButton20.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton20.TabIndex = 1
        Me.RadioButton20.Text = " "
        '
        'RadioButton21
        '
        Me.RadioButton21.Location = New System.Drawing.Point(40, 5)
        Me.RadioButton21.Name = "RadioButton21"
        Me.RadioButton21.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton21.TabIndex = 2
        Me.RadioButton21.Text = " "
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.Color.Transparent
        Me.Panel8.Controls.Add(Me.RadioButton22)
        Me.Panel8.Controls.Add(Me.RadioButton23)
        Me.Panel8.Controls.Add(Me.RadioButton24)
        Me.Panel8.Location = New System.Drawing.Point(544, 96)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(64, 24)
        Me.Panel8.TabIndex = 214
        '
        'RadioButton22
        '
        Me.RadioButton22.Location = New System.Drawing.Point(8, 5)
        Me.RadioButton22.Name = "RadioButton22"
        Me.RadioButton22.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton22.TabIndex = 0
        Me.RadioButton22.Text = " "
        '
        'RadioButton23
        '
        Me.RadioButton23.Checked = True
        Me.RadioButton23.Location = New System.Drawing.Point(24, 5)
        Me.RadioButton23.Name = "RadioButton23"
        Me.RadioButton23.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton23.TabIndex = 1
        Me.RadioButton23.TabStop = True
        Me.RadioButton23.Text = " "
        '
        'RadioButton24
        '
        Me.RadioButton24.Location = New System.Drawing.Point(40, 5)
        Me.RadioButton24.Name = "RadioButton24"
        Me.RadioButton24.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton24.TabIndex = 2
        Me.RadioButton24.Text = " "
        '
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.Color.Transparent
        Me.Panel9.Controls.Add(Me.RadioButton25)
        Me.Panel9.Controls.Add(Me.RadioButton26)
        Me.Panel9.Controls.Add(Me.RadioButton27)
        Me.Panel9.Location = New System.Drawing.Point(616, 96)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(64, 24)
        Me.Panel9.TabIndex = 215
        '
        'RadioButton25
        '
        Me.RadioButton25.Location = New System.Drawing.Point(8, 5)
        Me.RadioButton25.Name = "RadioButton25"
        Me.RadioButton25.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton25.TabIndex = 0
        Me.RadioButton25.Text = " "
        '
        'RadioButton26
        '
        Me.RadioButton26.Location = New System.Drawing.Point(24, 5)
        Me.RadioButton26.Name = "RadioButton26"
        Me.RadioButton26.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton26.TabIndex = 1
        Me.RadioButton26.Text = " "
        '
        'RadioButton27
        '
        Me.RadioButton27.Checked = True
        Me.RadioButton27.Location = New System.Drawing.Point(40, 5)
        Me.RadioButton27.Name = "RadioButton27"
        Me.RadioButton27.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton27.TabIndex = 2
        Me.RadioButton27.TabStop = True
        Me.RadioButton27.Text = " "
        '
        'Panel10
        '
        Me.Panel10.BackColor = System.Drawing.Color.Transparent
        Me.Panel10.Controls.Add(Me.RadioButton28)
        Me.Panel10.Controls.Add(Me.RadioButton29)
        Me.Panel10.Controls.Add(Me.RadioButton30)
        Me.Panel10.Location = New System.Drawing.Point(472, 128)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(64, 24)
        Me.Panel10.TabIndex = 216
        '
        'RadioButton28
        '
        Me.RadioButton28.Checked = True
        Me.RadioButton28.Location = New System.Drawing.Point(8, 5)
        Me.RadioButton28.Name = "RadioButton28"
        Me.RadioButton28.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton28.TabIndex = 0
        Me.RadioButton28.TabStop = True
        Me.RadioButton28.Text = " "
        '
        'RadioButton29
        '
        Me.RadioButton29.Location = New System.Drawing.Point(24, 5)
        Me.RadioButton29.Name = "RadioButton29"
        Me.RadioButton29.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton29.TabIndex = 1
        Me.RadioButton29.Text = " "
        '
        'RadioButton30
        '
        Me.RadioButton30.Location = New System.Drawing.Point(40, 5)
        Me.RadioButton30.Name = "RadioButton30"
        Me.RadioButton30.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton30.TabIndex = 2
        Me.RadioButton30.Text = " "
        '
        'Panel11
        '
        Me.Panel11.BackColor = System.Drawing.Color.Transparent
        Me.Panel11.Controls.Add(Me.RadioButton31)
        Me.Panel11.Controls.Add(Me.RadioButton32)
        Me.Panel11.Controls.Add(Me.RadioButton33)
        Me.Panel11.Location = New System.Drawing.Point(544, 128)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(64, 24)
        Me.Panel11.TabIndex = 217
        '
        'RadioButton31
        '
        Me.RadioButton31.Location = New System.Drawing.Point(8, 5)
        Me.RadioButton31.Name = "RadioButton31"
        Me.RadioButton31.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton31.TabIndex = 0
        Me.RadioButton31.Text = " "
        '
        'RadioButton32
        '
        Me.RadioButton32.Checked = True
        Me.RadioButton32.Location = New System.Drawing.Point(24, 5)
        Me.RadioButton32.Name = "RadioButton32"
        Me.RadioButton32.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton32.TabIndex = 1
        Me.RadioButton32.TabStop = True
        Me.RadioButton32.Text = " "
        '
        'RadioButton33
        '
        Me.RadioButton33.Location = New System.Drawing.Point(40, 5)
        Me.RadioButton33.Name = "RadioButton33"
        Me.RadioButton33.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton33.TabIndex = 2
        Me.RadioButton33.Text = " "
        '
        'Panel12
        '
        Me.Panel12.BackColor = System.Drawing.Color.Transparent
        Me.Panel12.Controls.Add(Me.RadioButton34)
        Me.Panel12.Controls.Add(Me.RadioButton35)
        Me.Panel12.Controls.Add(Me.RadioButton36)
        Me.Panel12.Location = New System.Drawing.Point(616, 128)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(64, 24)
        Me.Panel12.TabIndex = 218
        '
        'RadioButton34
        '
        Me.RadioButton34.Location = New System.Drawing.Point(8, 5)
        Me.RadioButton34.Name = "RadioButton34"
        Me.RadioButton34.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton34.TabIndex = 0
        Me.RadioButton34.Text = " "
        '
        'RadioButton35
        '
        Me.RadioButton35.Location = New System.Drawing.Point(24, 5)
        Me.RadioButton35.Name = "RadioButton35"
        Me.RadioButton35.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton35.TabIndex = 1
        Me.RadioButton35.Text = " "
        '
        'RadioButton36
        '
        Me.RadioButton36.Checked = True
        Me.RadioButton36.Location = New System.Drawing.Point(40, 5)
        Me.RadioButton36.Name = "RadioButton36"
        Me.RadioButton36.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton36.TabIndex = 2
        Me.RadioButton36.TabStop = True
        Me.RadioButton36.Text = " "
        '
        'Panel13
        '
        Me.Panel13.BackColor = System.Drawing.Color.Transparent
        Me.Panel13.Controls.Add(Me.RadioButton37)
        Me.Panel13.Controls.Add(Me.RadioButton38)
        Me.Panel13.Controls.Add(Me.RadioButton39)
        Me.Panel13.Location = New System.Drawing.Point(472, 160)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(64, 24)
        Me.Panel13.TabIndex = 219
        '
        'RadioButton37
        '
        Me.RadioButton37.Checked = True
        Me.RadioButton37.Location = New System.Drawing.Point(8, 5)
        Me.RadioButton37.Name = "RadioButton37"
        Me.RadioButton37.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton37.TabIndex = 0
        Me.RadioButton37.TabStop = True
        Me.RadioButton37.Text = " "
        '
        'RadioButton38
        '
        Me.RadioButton38.Location = New System.Drawing.Point(24, 5)
        Me.RadioButton38.Name = "RadioButton38"
        Me.RadioButton38.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton38.TabIndex = 1
        Me.RadioButton38.Text = " "
        '
        'RadioButton39
        '
        Me.RadioButton39.Location = New System.Drawing.Point(40, 5)
        Me.RadioButton39.Name = "RadioButton39"
        Me.RadioButton39.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton39.TabIndex = 2
        Me.RadioButton39.Text = " "
        '
        'Panel14
        '
        Me.Panel14.BackColor = System.Drawing.Color.Transparent
        Me.Panel14.Controls.Add(Me.RadioButton40)
        Me.Panel14.Controls.Add(Me.RadioButton41)
        Me.Panel14.Controls.Add(Me.RadioButton42)
        Me.Panel14.Location = New System.Drawing.Point(544, 160)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(64, 24)
        Me.Panel14.TabIndex = 220
        '
        'RadioButton40
        '
        Me.RadioButton40.Location = New System.Drawing.Point(8, 5)
        Me.RadioButton40.Name = "RadioButton40"
        Me.RadioButton40.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton40.TabIndex = 0
        Me.RadioButton40.Text = " "
        '
        'RadioButton41
        '
        Me.RadioButton41.Checked = True
        Me.RadioButton41.Location = New System.Drawing.Point(24, 5)
        Me.RadioButton41.Name = "RadioButton41"
        Me.RadioButton41.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton41.TabIndex = 1
        Me.RadioButton41.TabStop = True
        Me.RadioButton41.Text = " "
        '
        'RadioButton42
        '
        Me.RadioButton42.Location = New System.Drawing.Point(40, 5)
        Me.RadioButton42.Name = "RadioButton42"
        Me.RadioButton42.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton42.TabIndex = 2
        Me.RadioButton42.Text = " "
        '
        'Panel15
        '
        Me.Panel15.BackColor = System.Drawing.Color.Transparent
        Me.Panel15.Controls.Add(Me.RadioButton43)
        Me.Panel15.Controls.Add(Me.RadioButton44)
        Me.Panel15.Controls.Add(Me.RadioButton45)
        Me.Panel15.Location = New System.Drawing.Point(616, 160)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(64, 24)
        Me.Panel15.TabIndex = 221
        '
        'RadioButton43
        '
        Me.RadioButton43.Location = New System.Drawing.Point(8, 5)
        Me.RadioButton43.Name = "RadioButton43"
        Me.RadioButton43.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton43.TabIndex = 0
        Me.RadioButton43.Text = " "
        '
        'RadioButton44
        '
        Me.RadioButton44.Location = New System.Drawing.Point(24, 5)
        Me.RadioButton44.Name = "RadioButton44"
        Me.RadioButton44.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton44.TabIndex = 1
        Me.RadioButton44.Text = " "
        '
        'RadioButton45
        '
        Me.RadioButton45.Checked = True
        Me.RadioButton45.Location = New System.Drawing.Point(40, 5)
        Me.RadioButton45.Name = "RadioButton45"
        Me.RadioButton45.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton45.TabIndex = 2
        Me.RadioButton45.TabStop = True
        Me.RadioButton45.Text = " "
        '
        'Panel16
        '
        Me.Panel16.BackColor = System.Drawing.Color.Transparent
        Me.Panel16.Controls.Add(Me.RadioButton46)
        Me.Panel16.Controls.Add(Me.RadioButton47)
        Me.Panel16.Controls.Add(Me.RadioButton48)
        Me.Panel16.Location = New System.Drawing.Point(472, 192)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(64, 24)
        Me.Panel16.TabIndex = 222
        '
        'RadioButton46
        '
        Me.RadioButton46.Checked = True
        Me.RadioButton46.Location = New System.Drawing.Point(8, 5)
        Me.RadioButton46.Name = "RadioButton46"
        Me.RadioButton46.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton46.TabIndex = 0
        Me.RadioButton46.TabStop = True
        Me.RadioButton46.Text = " "
        '
        'RadioButton47
        '
        Me.RadioButton47.Location = New System.Drawing.Point(24, 5)
        Me.RadioButton47.Name = "RadioButton47"
        Me.RadioButton47.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton47.TabIndex = 1
        Me.RadioButton47.Text = " "
        '
        'RadioButton48
        '
        Me.RadioButton48.Location = New System.Drawing.Point(40, 5)
        Me.RadioButton48.Name = "RadioButton48"
        Me.RadioButton48.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton48.TabIndex = 2
        Me.RadioButton48.Text = " "
        '
        'Panel17
        '
        Me.Panel17.BackColor = System.Drawing.Color.Transparent
        Me.Panel17.Controls.Add(Me.RadioButton49)
        Me.Panel17.Controls.Add(Me.RadioButton50)
        Me.Panel17.Controls.Add(Me.RadioButton51)
        Me.Panel17.Location = New System.Drawing.Point(544, 192)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(64, 24)
        Me.Panel17.TabIndex = 223
        '
        'RadioButton49
        '
        Me.RadioButton49.Location = New System.Drawing.Point(8, 5)
        Me.RadioButton49.Name = "RadioButton49"
        Me.RadioButton49.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton49.TabIndex = 0
        Me.RadioButton49.Text = " "
        '
        'RadioButton50
        '
        Me.RadioButton50.Checked = True
        Me.RadioButton50.Location = New System.Drawing.Point(24, 5)
        Me.RadioButton50.Name = "RadioButton50"
        Me.RadioButton50.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton50.TabIndex = 1
        Me.RadioButton50.TabStop = True
        Me.RadioButton50.Text = " "
        '
        'RadioButton51
        '
        Me.RadioButton51.Location = New System.Drawing.Point(40, 5)
        Me.RadioButton51.Name = "RadioButton51"
        Me.RadioButton51.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton51.TabIndex = 2
        Me.RadioButton51.Text = " "
        '
        'Panel18
        '
        Me.Panel18.BackColor = System.Drawing.Color.Transparent
        Me.Panel18.Controls.Add(Me.RadioButton52)
        Me.Panel18.Controls.Add(Me.RadioButton53)
        Me.Panel18.Controls.Add(Me.RadioButton54)
        Me.Panel18.Location = New System.Drawing.Point(616, 192)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(64, 24)
        Me.Panel18.TabIndex = 224
        '
        'RadioButton52
        '
        Me.RadioButton52.Location = New System.Drawing.Point(8, 5)
        Me.RadioButton52.Name = "RadioButton52"
        Me.RadioButton52.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton52.TabIndex = 0
        Me.RadioButton52.Text = " "
        '
        'RadioButton53
        '
        Me.RadioButton53.Location = New System.Drawing.Point(24, 5)
        Me.RadioButton53.Name = "RadioButton53"
        Me.RadioButton53.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton53.TabIndex = 1
        Me.RadioButton53.Text = " "
        '
        'RadioButton54
        '
        Me.RadioButton54.Checked = True
        Me.RadioButton54.Location = New System.Drawing.Point(40, 5)
        Me.RadioButton54.Name = "RadioButton54"
        Me.RadioButton54.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton54.TabIndex = 2
        Me.RadioButton54.TabStop = True
        Me.RadioButton54.Text = " "
        '
        'Panel19
        '
        Me.Panel19.BackColor = System.Drawing.Color.Transparent
        Me.Panel19.Controls.Add(Me.RadioButton55)
        Me.Panel19.Controls.Add(Me.RadioButton56)
        Me.Panel19.Controls.Add(Me.RadioButton57)
        Me.Panel19.Location = New System.Drawing.Point(472, 224)
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Size = New System.Drawing.Size(64, 24)
        Me.Panel19.TabIndex = 225
        '
        'RadioButton55
        '
        Me.RadioButton55.Checked = True
        Me.RadioButton55.Location = New System.Drawing.Point(8, 5)
        Me.RadioButton55.Name = "RadioButton55"
        Me.RadioButton55.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton55.TabIndex = 0
        Me.RadioButton55.TabStop = True
        Me.RadioButton55.Text = " "
        '
        'RadioButton56
        '
        Me.RadioButton56.Location = New System.Drawing.Point(24, 5)
        Me.RadioButton56.Name = "RadioButton56"
        Me.RadioButton56.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton56.TabIndex = 1
        Me.RadioButton56.Text = " "
        '
        'RadioButton57
        '
        Me.RadioButton57.Location = New System.Drawing.Point(40, 5)
        Me.RadioButton57.Name = "RadioButton57"
        Me.RadioButton57.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton57.TabIndex = 2
        Me.RadioButton57.Text = " "
        '
        'Panel20
        '
        Me.Panel20.BackColor = System.Drawing.Color.Transparent
        Me.Panel20.Controls.Add(Me.RadioButton58)
        Me.Panel20.Controls.Add(Me.RadioButton59)
        Me.Panel20.Controls.Add(Me.RadioButton60)
        Me.Panel20.Location = New System.Drawing.Point(544, 224)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Size = New System.Drawing.Size(64, 24)
        Me.Panel20.TabIndex = 226
        '
        'RadioButton58
        '
        Me.RadioButton58.Location = New System.Drawing.Point(8, 5)
        Me.RadioButton58.Name = "RadioButton58"
        Me.RadioButton58.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton58.TabIndex = 0
        Me.RadioButton58.Text = " "
        '
        'RadioButton59
        '
        Me.RadioButton59.Checked = True
        Me.RadioButton59.Location = New System.Drawing.Point(24, 5)
        Me.RadioButton59.Name = "RadioButton59"
        Me.RadioButton59.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton59.TabIndex = 1
        Me.RadioButton59.TabStop = True
        Me.RadioButton59.Text = " "
        '
        'RadioButton60
        '
        Me.RadioButton60.Location = New System.Drawing.Point(40, 5)
        Me.RadioButton60.Name = "RadioButton60"
        Me.RadioButton60.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton60.TabIndex = 2
        Me.RadioButton60.Text = " "
        '
        'Panel21
        '
        Me.Panel21.BackColor = System.Drawing.Color.Transparent
        Me.Panel21.Controls.Add(Me.RadioButton61)
        Me.Panel21.Controls.Add(Me.RadioButton62)
        Me.Panel21.Controls.Add(Me.RadioButton63)
        Me.Panel21.Location = New System.Drawing.Point(616, 224)
        Me.Panel21.Name = "Panel21"
        Me.Panel21.Size = New System.Drawing.Size(64, 24)
        Me.Panel21.TabIndex = 227
        '
        'RadioButton61
        '
        Me.RadioButton61.Location = New System.Drawing.Point(8, 5)
        Me.RadioButton61.Name = "RadioButton61"
        Me.RadioButton61.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton61.TabIndex = 0
        Me.RadioButton61.Text = " "
        '
        'RadioButton62
        '
        Me.RadioButton62.Location = New System.Drawing.Point(24, 5)
        Me.RadioButton62.Name = "RadioButton62"
        Me.RadioButton62.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton62.TabIndex = 1
        Me.RadioButton62.Text = " "
        '
        'RadioButton63
        '
        Me.RadioButton63.Checked = True
        Me.RadioButton63.Location = New System.Drawing.Point(40, 5)
        Me.RadioButton63.Name = "RadioButton63"
        Me.RadioButton63.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton63.TabIndex = 2
        Me.RadioButton63.TabStop = True
        Me.RadioButton63.Text = " "
        '
        'Panel22
        '
        Me.Panel22.BackColor = System.Drawing.Color.Transparent
        Me.Panel22.Controls.Add(Me.RadioButton64)
        Me.Panel22.Controls.Add(Me.RadioButton65)
        Me.Panel22.Controls.Add(Me.RadioButton66)
        Me.Panel22.Location = New System.Drawing.Point(472, 256)
        Me.Panel22.Name = "Panel22"
        Me.Panel22.Size = New System.Drawing.Size(64, 24)
        Me.Panel22.TabIndex = 228
        '
        'RadioButton64
        '
        Me.RadioButton64.Checked = True
        Me.RadioButton64.Location = New System.Drawing.Point(8, 5)
        Me.RadioButton64.Name = "RadioButton64"
        Me.RadioButton64.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton64.TabIndex = 0
        Me.RadioButton64.TabStop = True
        Me.RadioButton64.Text = " "
        '
        'RadioButton65
        '
        Me.RadioButton65.Location = New System.Drawing.Point(24, 5)
        Me.RadioButton65.Name = "RadioButton65"
        Me.RadioButton65.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton65.TabIndex = 1
        Me.RadioButton65.Text = " "
        '
        'RadioButton66
        '
        Me.RadioButton66.Location = New System.Drawing.Point(40, 5)
        Me.RadioButton66.Name = "RadioButton66"
        Me.RadioButton66.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton66.TabIndex = 2
        Me.RadioButton66.Text = " "
        '
        'Panel23
        '
        Me.Panel23.BackColor = System.Drawing.Color.Transparent
        Me.Panel23.Controls.Add(Me.RadioButton67)
        Me.Panel23.Controls.Add(Me.RadioButton68)
        Me.Panel23.Controls.Add(Me.RadioButton69)
        Me.Panel23.Location = New System.Drawing.Point(544, 256)
        Me.Panel23.Name = "Panel23"
        Me.Panel23.Size = New System.Drawing.Size(64, 24)
        Me.Panel23.TabIndex = 229
        '
        'RadioButton67
        '
        Me.RadioButton67.Location = New System.Drawing.Point(8, 5)
        Me.RadioButton67.Name = "RadioButton67"
        Me.RadioButton67.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton67.TabIndex = 0
        Me.RadioButton67.Text = " "
        '
        'RadioButton68
        '
        Me.RadioButton68.Checked = True
        Me.RadioButton68.Location = New System.Drawing.Point(24, 5)
        Me.RadioButton68.Name = "RadioButton68"
        Me.RadioButton68.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton68.TabIndex = 1
        Me.RadioButton68.TabStop = True
        Me.RadioButton68.Text = " "
        '
        'RadioButton69
        '
        Me.RadioButton69.Location = New System.Drawing.Point(40, 5)
        Me.RadioButton69.Name = "RadioButton69"
        Me.RadioButton69.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton69.TabIndex = 2
        Me.RadioButton69.Text = " "
        '
        'Panel24
        '
        Me.Panel24.BackColor = System.Drawing.Color.Transparent
        Me.Panel24.Controls.Add(Me.RadioButton70)
        Me.Panel24.Controls.Add(Me.RadioButton71)
        Me.Panel24.Controls.Add(Me.RadioButton72)
        Me.Panel24.Location = New System.Drawing.Point(616, 256)
        Me.Panel24.Name = "Panel24"
        Me.Panel24.Size = New System.Drawing.Size(64, 24)
        Me.Panel24.TabIndex = 230
        '
        'RadioButton70
        '
        Me.RadioButton70.Location = New System.Drawing.Point(8, 5)
        Me.RadioButton70.Name = "RadioButton70"
        Me.RadioButton70.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton70.TabIndex = 0
        Me.RadioButton70.Text = " "
        '
        'RadioButton71
        '
        Me.RadioButton71.Location = New System.Drawing.Point(24, 5)
        Me.RadioButton71.Name = "RadioButton71"
        Me.RadioButton71.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton71.TabIndex = 1
        Me.RadioButton71.Text = " "
        '
        'RadioButton72
        '
        Me.RadioButton72.Checked = True
        Me.RadioButton72.Location = New System.Drawing.Point(40, 5)
        Me.RadioButton72.Name = "RadioButton72"
        Me.RadioButton72.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton72.TabIndex = 2
        Me.RadioButton72.TabStop = True
        Me.RadioButton72.Text = " "
        '
        'Panel25
        '
        Me.Panel25.BackColor = System.Drawing.Color.Transparent
        Me.Panel25.Controls.Add(Me.RadioButton73)
        Me.Panel25.Controls.Add(Me.RadioButton74)
        Me.Panel25.Controls.Add(Me.RadioButton75)
        Me.Panel25.Location = New System.Drawing.Point(472, 288)
        Me.Panel25.Name = "Panel25"
        Me.Panel25.Size = New System.Drawing.Size(64, 24)
        Me.Panel25.TabIndex = 231
        '
        'RadioButton73
        '
        Me.RadioButton73.Checked = True
        Me.RadioButton73.Location = New System.Drawing.Point(8, 5)
        Me.RadioButton73.Name = "RadioButton73"
        Me.RadioButton73.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton73.TabIndex = 0
        Me.RadioButton73.TabStop = True
        Me.RadioButton73.Text = " "
        '
        'RadioButton74
        '
        Me.RadioButton74.Location = New System.Drawing.Point(24, 5)
        Me.RadioButton74.Name = "RadioButton74"
        Me.RadioButton74.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton74.TabIndex = 1
        Me.RadioButton74.Text = " "
        '
        'RadioButton75
        '
        Me.RadioButton75.Location = New System.Drawing.Point(40, 5)
        Me.RadioButton75.Name = "RadioButton75"
        Me.RadioButton75.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton75.TabIndex = 2
        Me.RadioButton75.Text = " "
        '
        'Panel26
        '
        Me.Panel26.BackColor = System.Drawing.Color.Transparent
        Me.Panel26.Controls.Add(Me.RadioButton76)
        Me.Panel26.Controls.Add(Me.RadioButton77)
        Me.Panel26.Controls.Add(Me.RadioButton78)
        Me.Panel26.Location = New System.Drawing.Point(544, 288)
        Me.Panel26.Name = "Panel26"
        Me.Panel26.Size = New System.Drawing.Size(64, 24)
        Me.Panel26.TabIndex = 232
        '
        'RadioButton76
        '
        Me.RadioButton76.Location = New System.Drawing.Point(8, 5)
        Me.RadioButton76.Name = "RadioButton76"
        Me.RadioButton76.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton76.TabIndex = 0
        Me.RadioButton76.Text = " "
        '
        'RadioButton77
        '
        Me.RadioButton77.Checked = True
        Me.RadioButton77.Location = New System.Drawing.Point(24, 5)
        Me.RadioButton77.Name = "RadioButton77"
        Me.RadioButton77.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton77.TabIndex = 1
        Me.RadioButton77.TabStop = True
        Me.RadioButton77.Text = " "
        '
        'RadioButton78
        '
        Me.RadioButton78.Location = New System.Drawing.Point(40, 5)
        Me.RadioButton78.Name = "RadioButton78"
        Me.RadioButton78.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton78.TabIndex = 2
        Me.RadioButton78.Text = " "
        '
        'Panel27
        '
        Me.Panel27.BackColor = System.Drawing.Color.Transparent
        Me.Panel27.Controls.Add(Me.RadioButton79)
        Me.Panel27.Controls.Add(Me.RadioButton80)
        Me.Panel27.Controls.Add(Me.RadioButton81)
        Me.Panel27.Location = New System.Drawing.Point(616, 288)
        Me.Panel27.Name = "Panel27"
        Me.Panel27.Size = New System.Drawing.Size(64, 24)
        Me.Panel27.TabIndex = 233
        '
        'RadioButton79
        '
        Me.RadioButton79.Location = New System.Drawing.Point(8, 5)
        Me.RadioButton79.Name = "RadioButton79"
        Me.RadioButton79.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton79.TabIndex = 0
        Me.RadioButton79.Text = " "
        '
        'RadioButton80
        '
        Me.RadioButton80.Location = New System.Drawing.Point(24, 5)
        Me.RadioButton80.Name = "RadioButton80"
        Me.RadioButton80.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton80.TabIndex = 1
        Me.RadioButton80.Text = " "
        '
        'RadioButton81
        '
        Me.RadioButton81.Checked = True
        Me.RadioButton81.Location = New System.Drawing.Point(40, 5)
        Me.RadioButton81.Name = "RadioButton81"
        Me.RadioButton81.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton81.TabIndex = 2
        Me.RadioButton81.TabStop = True
        Me.RadioButton81.Text = " "
        '
        'Panel28
        '
        Me.Panel28.BackColor = System.Drawing.Color.Transparent
        Me.Panel28.Controls.Add(Me.RadioButton82)
        Me.Panel28.Controls.Add(Me.RadioButton83)
        Me.Panel28.Controls.Add(Me.RadioButton84)
        Me.Panel28.Location = New System.Drawing.Point(472, 320)
        Me.Panel28.Name = "Panel28"
        Me.Panel28.Size = New System.Drawing.Size(64, 24)
        Me.Panel28.TabIndex = 234
        '
        'RadioButton82
        '
        Me.RadioButton82.Checked = True
        Me.RadioButton82.Location = New System.Drawing.Point(8, 5)
        Me.RadioButton82.Name = "RadioButton82"
        Me.RadioButton82.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton82.TabIndex = 0
        Me.RadioButton82.TabStop = True
        Me.RadioButton82.Text = " "
        '
        'RadioButton83
        '
        Me.RadioButton83.Location = New System.Drawing.Point(24, 5)
        Me.RadioButton83.Name = "RadioButton83"
        Me.RadioButton83.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton83.TabIndex = 1
        Me.RadioButton83.Text = " "
        '
        'RadioButton84
        '
        Me.RadioButton84.Location = New System.Drawing.Point(40, 5)
        Me.RadioButton84.Name = "RadioButton84"
        Me.RadioButton84.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton84.TabIndex = 2
        Me.RadioButton84.Text = " "
        '
        'Panel29
        '
        Me.Panel29.BackColor = System.Drawing.Color.Transparent
        Me.Panel29.Controls.Add(Me.RadioButton85)
        Me.Panel29.Controls.Add(Me.RadioButton86)
        Me.Panel29.Controls.Add(Me.RadioButton87)
        Me.Panel29.Location = New System.Drawing.Point(544, 320)
        Me.Panel29.Name = "Panel29"
        Me.Panel29.Size = New System.Drawing.Size(64, 24)
        Me.Panel29.TabIndex = 235
        '
        'RadioButton85
        '
        Me.RadioButton85.Location = New System.Drawing.Point(8, 5)
        Me.RadioButton85.Name = "RadioButton85"
        Me.RadioButton85.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton85.TabIndex = 0
        Me.RadioButton85.Text = " "
        '
        'RadioButton86
        '
        Me.RadioButton86.Checked = True
        Me.RadioButton86.Location = New System.Drawing.Point(24, 5)
        Me.RadioButton86.Name = "RadioButton86"
        Me.RadioButton86.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton86.TabIndex = 1
        Me.RadioButton86.TabStop = True
        Me.RadioButton86.Text = " "
        '
        'RadioButton87
        '
        Me.RadioButton87.Location = New System.Drawing.Point(40, 5)
        Me.RadioButton87.Name = "RadioButton87"
        Me.RadioButton87.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton87.TabIndex = 2
        Me.RadioButton87.Text = " "
        '
        'Panel30
        '
        Me.Panel30.BackColor = System.Drawing.Color.Transparent
        Me.Panel30.Controls.Add(Me.RadioButton88)
        Me.Panel30.Controls.Add(Me.RadioButton89)
        Me.Panel30.Controls.Add(Me.RadioButton90)
        Me.Panel30.Location = New System.Drawing.Point(616, 320)
        Me.Panel30.Name = "Panel30"
        Me.Panel30.Size = New System.Drawing.Size(64, 24)
        Me.Panel30.TabIndex = 236
        '
        'RadioButton88
        '
        Me.RadioButton88.Location = New System.Drawing.Point(8, 5)
        Me.RadioButton88.Name = "RadioButton88"
        Me.RadioButton88.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton88.TabIndex = 0
        Me.RadioButton88.Text = " "
        '
        'RadioButton89
        '
        Me.RadioButton89.Location = New System.Drawing.Point(24, 5)
        Me.RadioButton89.Name = "RadioButton89"
        Me.RadioButton89.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton89.TabIndex = 1
        Me.RadioButton89.Text = " "
        '
        'RadioButton90
        '
        Me.RadioButton90.Checked = True
        Me.RadioButton90.Location = New System.Drawing.Point(40, 5)
        Me.RadioButton90.Name = "RadioButton90"
        Me.RadioButton90.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton90.TabIndex = 2
        Me.RadioButton90.TabStop = True
        Me.RadioButton90.Text = " "
        '
        'Panel31
        '
        Me.Panel31.BackColor = System.Drawing.Color.Transparent
        Me.Panel31.Controls.Add(Me.RadioButton91)
        Me.Panel31.Controls.Add(Me.RadioButton92)
        Me.Panel31.Controls.Add(Me.RadioButton93)
        Me.Panel31.Location = New System.Drawing.Point(472, 352)
        Me.Panel31.Name = "Panel31"
        Me.Panel31.Size = New System.Drawing.Size(64, 24)
        Me.Panel31.TabIndex = 237
        '
        'RadioButton91
        '
        Me.RadioButton91.Checked = True
        Me.RadioButton91.Location = New System.Drawing.Point(8, 5)
        Me.RadioButton91.Name = "RadioButton91"
        Me.RadioButton91.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton91.TabIndex = 0
        Me.RadioButton91.TabStop = True
        Me.RadioButton91.Text = " "
        '
        'RadioButton92
        '
        Me.RadioButton92.Location = New System.Drawing.Point(24, 5)
        Me.RadioButton92.Name = "RadioButton92"
        Me.RadioButton92.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton92.TabIndex = 1
        Me.RadioButton92.Text = " "
        '
        'RadioButton93
        '
        Me.RadioButton93.Location = New System.Drawing.Point(40, 5)
        Me.RadioButton93.Name = "RadioButton93"
        Me.RadioButton93.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton93.TabIndex = 2
        Me.RadioButton93.Text = " "
        '
        'Panel32
        '
        Me.Panel32.BackColor = System.Drawing.Color.Transparent
        Me.Panel32.Controls.Add(Me.RadioButton94)
        Me.Panel32.Controls.Add(Me.RadioButton95)
        Me.Panel32.Controls.Add(Me.RadioButton96)
        Me.Panel32.Location = New System.Drawing.Point(544, 352)
        Me.Panel32.Name = "Panel32"
        Me.Panel32.Size = New System.Drawing.Size(64, 24)
        Me.Panel32.TabIndex = 238
        '
        'RadioButton94
        '
        Me.RadioButton94.Location = New System.Drawing.Point(8, 5)
        Me.RadioButton94.Name = "RadioButton94"
        Me.RadioButton94.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton94.TabIndex = 0
        Me.RadioButton94.Text = " "
        '
        'RadioButton95
        '
        Me.RadioButton95.Checked = True
        Me.RadioButton95.Location = New System.Drawing.Point(24, 5)
        Me.RadioButton95.Name = "RadioButton95"
        Me.RadioButton95.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton95.TabIndex = 1
        Me.RadioButton95.TabStop = True
        Me.RadioButton95.Text = " "
        '
        'RadioButton96
        '
        Me.RadioButton96.Location = New System.Drawing.Point(40, 5)
        Me.RadioButton96.Name = "RadioButton96"
        Me.RadioButton96.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton96.TabIndex = 2
        Me.RadioButton96.Text = " "
        '
        'Panel33
        '
        Me.Panel33.BackColor = System.Drawing.Color.Transparent
        Me.Panel33.Controls.Add(Me.RadioButton97)
        Me.Panel33.Controls.Add(Me.RadioButton98)
        Me.Panel33.Controls.Add(Me.RadioButton99)
        Me.Panel33.Location = New System.Drawing.Point(616, 352)
        Me.Panel33.Name = "Panel33"
        Me.Panel33.Size = New System.Drawing.Size(64, 24)
        Me.Panel33.TabIndex = 239
        '
        'RadioButton97
        '
        Me.RadioButton97.Location = New System.Drawing.Point(8, 5)
        Me.RadioButton97.Name = "RadioButton97"
        Me.RadioButton97.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton97.TabIndex = 0
        Me.RadioButton97.Text = " "
        '
        'RadioButton98
        '
        Me.RadioButton98.Location = New System.Drawing.Point(24, 5)
        Me.RadioButton98.Name = "RadioButton98"
        Me.RadioButton98.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton98.TabIndex = 1
        Me.RadioButton98.Text = " "
        '
        'RadioButton99
        '
        Me.RadioButton99.Checked = True
        Me.RadioButton99.Location = New System.Drawing.Point(40, 5)
        Me.RadioButton99.Name = "RadioButton99"
        Me.RadioButton99.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton99.TabIndex = 2
        Me.RadioButton99.TabStop = True
        Me.RadioButton99.Text = " "
        '
        'Panel34
        '
        Me.Panel34.BackColor = System.Drawing.Color.Transparent
        Me.Panel34.Controls.Add(Me.RadioButton100)
        Me.Panel34.Controls.Add(Me.RadioButton101)
        Me.Panel34.Controls.Add(Me.RadioButton102)
        Me.Panel34.Location = New System.Drawing.Point(472, 384)
        Me.Panel34.Name = "Panel34"
        Me.Panel34.Size = New System.Drawing.Size(64, 24)
        Me.Panel34.TabIndex = 240
        '
        'RadioButton100
        '
        Me.RadioButton100.Checked = True
        Me.RadioButton100.Location = New System.Drawing.Point(8, 5)
        Me.RadioButton100.Name = "RadioButton100"
        Me.RadioButton100.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton100.TabIndex = 0
        Me.RadioButton100.TabStop = True
        Me.RadioButton100.Text = " "
        '
        'RadioButton101
        '
        Me.RadioButton101.Location = New System.Drawing.Point(24, 5)
        Me.RadioButton101.Name = "RadioButton101"
        Me.RadioButton101.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton101.TabIndex = 1
        Me.RadioButton101.Text = " "
        '
        'RadioButton102
        '
        Me.RadioButton102.Location = New System.Drawing.Point(40, 5)
        Me.RadioButton102.Name = "RadioButton102"
        Me.RadioButton102.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton102.TabIndex = 2
        Me.RadioButton102.Text = " "
        '
        'Panel35
        '
        Me.Panel35.BackColor = System.Drawing.Color.Transparent
        Me.Panel35.Controls.Add(Me.RadioButton103)
        Me.Panel35.Controls.Add(Me.RadioButton104)
        Me.Panel35.Controls.Add(Me.RadioButton105)
        Me.Panel35.Location = New System.Drawing.Point(544, 384)
        Me.Panel35.Name = "Panel35"
        Me.Panel35.Size = New System.Drawing.Size(64, 24)
        Me.Panel35.TabIndex = 241
        '
        'RadioButton103
        '
        Me.RadioButton103.Location = New System.Drawing.Point(8, 5)
        Me.RadioButton103.Name = "RadioButton103"
        Me.RadioButton103.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton103.TabIndex = 0
        Me.RadioButton103.Text = " "
        '
        'RadioButton104
        '
        Me.RadioButton104.Checked = True
        Me.RadioButton104.Location = New System.Drawing.Point(24, 5)
        Me.RadioButton104.Name = "RadioButton104"
        Me.RadioButton104.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton104.TabIndex = 1
        Me.RadioButton104.TabStop = True
        Me.RadioButton104.Text = " "
        '
        'RadioButton105
        '
        Me.RadioButton105.Location = New System.Drawing.Point(40, 5)
        Me.RadioButton105.Name = "RadioButton105"
        Me.RadioButton105.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton105.TabIndex = 2
        Me.RadioButton105.Text = " "
        '
        'Panel36
        '
        Me.Panel36.BackColor = System.Drawing.Color.Transparent
        Me.Panel36.Controls.Add(Me.RadioButton106)
        Me.Panel36.Controls.Add(Me.RadioButton107)
        Me.Panel36.Controls.Add(Me.RadioButton108)
        Me.Panel36.Location = New System.Drawing.Point(616, 384)
        Me.Panel36.Name = "Panel36"
        Me.Panel36.Size = New System.Drawing.Size(64, 24)
        Me.Panel36.TabIndex = 242
        '
        'RadioButton106
        '
        Me.RadioButton106.Location = New System.Drawing.Point(8, 5)
        Me.RadioButton106.Name = "RadioButton106"
        Me.RadioButton106.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton106.TabIndex = 0
        Me.RadioButton106.Text = " "
        '
        'RadioButton107
        '
        Me.RadioButton107.Location = New System.Drawing.Point(24, 5)
        Me.RadioButton107.Name = "RadioButton107"
        Me.RadioButton107.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton107.TabIndex = 1
        Me.RadioButton107.Text = " "
        '
        'RadioButton108
        '
        Me.RadioButton108.Checked = True
        Me.RadioButton108.Location = New System.Drawing.Point(40, 5)
        Me.RadioButton108.Name = "RadioButton108"
        Me.RadioButton108.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton108.TabIndex = 2
        Me.RadioButton108.TabStop = True
        Me.RadioButton108.Text = " "
        '
        'Panel37
        '
        Me.Panel37.BackColor = System.Drawing.Color.Transparent
        Me.Panel37.Controls.Add(Me.RadioButton109)
        Me.Panel37.Controls.Add(Me.RadioButton110)
        Me.Panel37.Controls.Add(Me.RadioButton111)
        Me.Panel37.Location = New System.Drawing.Point(472, 416)
        Me.Panel37.Name = "Panel37"
        Me.Panel37.Size = New System.Drawing.Size(64, 24)
        Me.Panel37.TabIndex = 243
        '
        'RadioButton109
        '
        Me.RadioButton109.Checked = True
        Me.RadioButton109.Location = New System.Drawing.Point(8, 5)
        Me.RadioButton109.Name = "RadioButton109"
        Me.RadioButton109.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton109.TabIndex = 0
        Me.RadioButton109.TabStop = True
        Me.RadioButton109.Text = " "
        '
        'RadioButton110
        '
        Me.RadioButton110.Location = New System.Drawing.Point(24, 5)
        Me.RadioButton110.Name = "RadioButton110"
        Me.RadioButton110.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton110.TabIndex = 1
        Me.RadioButton110.Text = " "
        '
        'RadioButton111
        '
        Me.RadioButton111.Location = New System.Drawing.Point(40, 5)
        Me.RadioButton111.Name = "RadioButton111"
        Me.RadioButton111.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton111.TabIndex = 2
        Me.RadioButton111.Text = " "
        '
        'Panel38
        '
        Me.Panel38.BackColor = System.Drawing.Color.Transparent
        Me.Panel38.Controls.Add(Me.RadioButton112)
        Me.Panel38.Controls.Add(Me.RadioButton113)
        Me.Panel38.Controls.Add(Me.RadioButton114)
        Me.Panel38.Location = New System.Drawing.Point(544, 416)
        Me.Panel38.Name = "Panel38"
        Me.Panel38.Size = New System.Drawing.Size(64, 24)
        Me.Panel38.TabIndex = 244
        '
        'RadioButton112
        '
        Me.RadioButton112.Location = New System.Drawing.Point(8, 5)
        Me.RadioButton112.Name = "RadioButton112"
        Me.RadioButton112.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton112.TabIndex = 0
        Me.RadioButton112.Text = " "
        '
        'RadioButton113
        '
        Me.RadioButton113.Checked = True
        Me.RadioButton113.Location = New System.Drawing.Point(24, 5)
        Me.RadioButton113.Name = "RadioButton113"
        Me.RadioButton113.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton113.TabIndex = 1
        Me.RadioButton113.TabStop = True
        Me.RadioButton113.Text = " "
        '
        'RadioButton114
        '
        Me.RadioButton114.Location = New System.Drawing.Point(40, 5)
        Me.RadioButton114.Name = "RadioButton114"
        Me.RadioButton114.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton114.TabIndex = 2
        Me.RadioButton114.Text = " "
        '
        'Panel39
        '
        Me.Panel39.BackColor = System.Drawing.Color.Transparent
        Me.Panel39.Controls.Add(Me.RadioButton115)
        Me.Panel39.Controls.Add(Me.RadioButton116)
        Me.Panel39.Controls.Add(Me.RadioButton117)
        Me.Panel39.Location = New System.Drawing.Point(616, 416)
        Me.Panel39.Name = "Panel39"
        Me.Panel39.Size = New System.Drawing.Size(64, 24)
        Me.Panel39.TabIndex = 245
        '
        'RadioButton115
        '
        Me.RadioButton115.Location = New System.Drawing.Point(8, 5)
        Me.RadioButton115.Name = "RadioButton115"
        Me.RadioButton115.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton115.TabIndex = 0
        Me.RadioButton115.Text = " "
        '
        'RadioButton116
        '
        Me.RadioButton116.Location = New System.Drawing.Point(24, 5)
        Me.RadioButton116.Name = "RadioButton116"
        Me.RadioButton116.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton116.TabIndex = 1
        Me.RadioButton116.Text = " "
        '
        'RadioButton117
        '
        Me.RadioButton117.Checked = True
        Me.RadioButton117.Location = New System.Drawing.Point(40, 5)
        Me.RadioButton117.Name = "RadioButton117"
        Me.RadioButton117.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton117.TabIndex = 2
        Me.RadioButton117.TabStop = True
        Me.RadioButton117.Text = " "
        '
        'Panel40
        '
        Me.Panel40.BackColor = System.Drawing.Color.Transparent
        Me.Panel40.Controls.Add(Me.RadioButton118)
        Me.Panel40.Controls.Add(Me.RadioButton119)
        Me.Panel40.Controls.Add(Me.RadioButton120)
        Me.Panel40.Location = New System.Drawing.Point(472, 448)
        Me.Panel40.Name = "Panel40"
        Me.Panel40.Size = New System.Drawing.Size(64, 24)
        Me.Panel40.TabIndex = 246
        '
        'RadioButton118
        '
        Me.RadioButton118.Checked = True
        Me.RadioButton118.Location = New System.Drawing.Point(8, 5)
        Me.RadioButton118.Name = "RadioButton118"
        Me.RadioButton118.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton118.TabIndex = 0
        Me.RadioButton118.TabStop = True
        Me.RadioButton118.Text = "RadioButton1"
        '
        'RadioButton119
        '
        Me.RadioButton119.Location = New System.Drawing.Point(24, 5)
        Me.RadioButton119.Name = "RadioButton119"
        Me.RadioButton119.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton119.TabIndex = 1
        Me.RadioButton119.Text = "RadioButton2"
        '
        'RadioButton120
        '
        Me.RadioButton120.Location = New System.Drawing.Point(40, 5)
        Me.RadioButton120.Name = "RadioButton120"
        Me.RadioButton120.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton120.TabIndex = 2
        Me.RadioButton120.Text = "RadioButton3"
        '
        'Panel41
        '
        Me.Panel41.BackColor = System.Drawing.Color.Transparent
        Me.Panel41.Controls.Add(Me.RadioButton121)
        Me.Panel41.Controls.Add(Me.RadioButton122)
        Me.Panel41.Controls.Add(Me.RadioButton123)
        Me.Panel41.Location = New System.Drawing.Point(544, 448)
        Me.Panel41.Name = "Panel41"
        Me.Panel41.Size = New System.Drawing.Size(64, 24)
        Me.Panel41.TabIndex = 247
        '
        'RadioButton121
        '
        Me.RadioButton121.Location = New System.Drawing.Point(8, 5)
        Me.RadioButton121.Name = "RadioButton121"
        Me.RadioButton121.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton121.TabIndex = 0
        Me.RadioButton121.Text = "RadioButton1"
        '
        'RadioButton122
        '
        Me.RadioButton122.Checked = True
        Me.RadioButton122.Location = New System.Drawing.Point(24, 5)
        Me.RadioButton122.Name = "RadioButton122"
        Me.RadioButton122.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton122.TabIndex = 1
        Me.RadioButton122.TabStop = True
        Me.RadioButton122.Text = "RadioButton2"
        '
        'RadioButton123
        '
        Me.RadioButton123.Location = New System.Drawing.Point(40, 5)
        Me.RadioButton123.Name = "RadioButton123"
        Me.RadioButton123.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton123.TabIndex = 2
        Me.RadioButton123.Text = "RadioButton3"
        '
        'Panel42
        '
        Me.Panel42.BackColor = System.Drawing.Color.Transparent
        Me.Panel42.Controls.Add(Me.RadioButton124)
        Me.Panel42.Controls.Add(Me.RadioButton125)
        Me.Panel42.Controls.Add(Me.RadioButton126)
        Me.Panel42.Location = New System.Drawing.Point(616, 448)
        Me.Panel42.Name = "Panel42"
        Me.Panel42.Size = New System.Drawing.Size(64, 24)
        Me.Panel42.TabIndex = 248
        '
        'RadioButton124
        '
        Me.RadioButton124.Location = New System.Drawing.Point(8, 5)
        Me.RadioButton124.Name = "RadioButton124"
        Me.RadioButton124.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton124.TabIndex = 0
        Me.RadioButton124.Text = "RadioButton1"
        '
        'RadioButton125
        '
        Me.RadioButton125.Location = New System.Drawing.Point(24, 5)
        Me.RadioButton125.Name = "RadioButton125"
        Me.RadioButton125.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton125.TabIndex = 1
        Me.RadioButton125.Text = "RadioButton2"
        '
        'RadioButton126
        '
        Me.RadioButton126.Checked = True
        Me.RadioButton126.Location = New System.Drawing.Point(40, 5)
        Me.RadioButton126.Name = "RadioButton126"
        Me.RadioButton126.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton126.TabIndex = 2
        Me.RadioButton126.TabStop = True
        Me.RadioButton126.Text = "RadioButton3"
        '
        'Panel43
        '
        Me.Panel43.BackColor = System.Drawing.Color.Transparent
        Me.Panel43.Controls.Add(Me.RadioButton127)
        Me.Panel43.Controls.Add(Me.RadioButton128)
        Me.Panel43.Controls.Add(Me.RadioButton129)
        Me.Panel43.Location = New System.Drawing.Point(472, 480)
        Me.Panel43.Name = "Panel43"
        Me.Panel43.Size = New System.Drawing.Size(64, 24)
        Me.Panel43.TabIndex = 249
        '
        'RadioButton127
        '
        Me.RadioButton127.Checked = True
        Me.RadioButton127.Location = New System.Drawing.Point(8, 5)
        Me.RadioButton127.Name = "RadioButton127"
        Me.RadioButton127.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton127.TabIndex = 0
        Me.RadioButton127.TabStop = True
        Me.RadioButton127.Text = "RadioButton1"
        '
        'RadioButton128
        '
        Me.RadioButton128.Location = New System.Drawing.Point(24, 5)
        Me.RadioButton128.Name = "RadioButton128"
        Me.RadioButton128.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton128.TabIndex = 1
        Me.RadioButton128.Text = "RadioButton2"
        '
        'RadioButton129
        '
        Me.RadioButton129.Location = New System.Drawing.Point(40, 5)
        Me.RadioButton129.Name = "RadioButton129"
        Me.RadioButton129.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton129.TabIndex = 2
        Me.RadioButton129.Text = "RadioButton3"
        '
        'Panel44
        '
        Me.Panel44.BackColor = System.Drawing.Color.Transparent
        Me.Panel44.Controls.Add(Me.RadioButton130)
        Me.Panel44.Controls.Add(Me.RadioButton131)
        Me.Panel44.Controls.Add(Me.RadioButton132)
        Me.Panel44.Location = New System.Drawing.Point(544, 480)
        Me.Panel44.Name = "Panel44"
        Me.Panel44.Size = New System.Drawing.Size(64, 24)
        Me.Panel44.TabIndex = 250
        '
        'RadioButton130
        '
        Me.RadioButton130.Location = New System.Drawing.Point(8, 5)
        Me.RadioButton130.Name = "RadioButton130"
        Me.RadioButton130.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton130.TabIndex = 0
        Me.RadioButton130.Text = "RadioButton1"
        '
        'RadioButton131
        '
        Me.RadioButton131.Checked = True
        Me.RadioButton131.Location = New System.Drawing.Point(24, 5)
        Me.RadioButton131.Name = "RadioButton131"
        Me.RadioButton131.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton131.TabIndex = 1
        Me.RadioButton131.TabStop = True
        Me.RadioButton131.Text = "RadioButton2"
        '
        'RadioButton132
        '
        Me.RadioButton132.Location = New System.Drawing.Point(40, 5)
        Me.RadioButton132.Name = "RadioButton132"
        Me.RadioButton132.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton132.TabIndex = 2
        Me.RadioButton132.Text = "RadioButton3"
        '
        'Panel45
        '
        Me.Panel45.BackColor = System.Drawing.Color.Transparent
        Me.Panel45.Controls.Add(Me.RadioButton133)
        Me.Panel45.Controls.Add(Me.RadioButton134)
        Me.Panel45.Controls.Add(Me.RadioButton135)
        Me.Panel45.Location = New System.Drawing.Point(616, 480)
        Me.Panel45.Name = "Panel45"
        Me.Panel45.Size = New System.Drawing.Size(64, 24)
        Me.Panel45.TabIndex = 251
        '
        'RadioButton133
        '
        Me.RadioButton133.Location = New System.Drawing.Point(8, 5)
        Me.RadioButton133.Name = "RadioButton133"
        Me.RadioButton133.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton133.TabIndex = 0
        Me.RadioButton133.Text = "RadioButton1"
        '
        'RadioButton134
        '
        Me.RadioButton134.Location = New System.Drawing.Point(24, 5)
        Me.RadioButton134.Name = "RadioButton134"
        Me.RadioButton134.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton134.TabIndex = 1
        Me.RadioButton134.Text = "RadioButton2"
        '
        'RadioButton135
        '
        Me.RadioButton135.Checked = True
        Me.RadioButton135.Location = New System.Drawing.Point(40, 5)
        Me.RadioButton135.Name = "RadioButton135"
        Me.RadioButton135.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton135.TabIndex = 2
        Me.RadioButton135.TabStop = True
        Me.RadioButton135.Text = "RadioButton3"
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Location = New System.Drawing.Point(480, 16)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(15, 15)
        Me.Label5.TabIndex = 253
        Me.Label5.Text = "1"
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Location = New System.Drawing.Point(496, 16)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(15, 15)
        Me.Label6.TabIndex = 254
        Me.Label6.Text = "0"
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Location = New System.Drawing.Point(512, 16)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(15, 15)
        Me.Label7.TabIndex = 255
        Me.Label7.Text = "2"
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Location = New System.Drawing.Point(552, 16)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(15, 15)
        Me.Label8.TabIndex = 256
        Me.Label8.Text = "1"
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Location = New System.Drawing.Point(568, 16)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(15, 15)
        Me.Label9.TabIndex = 257
        Me.Label9.Text = "0"
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Location = New System.Drawing.Point(584, 16)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(15, 15)
        Me.Label10.TabIndex = 258
        Me.Label10.Text = "2"
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Location = New System.Drawing.Point(624, 16)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(15, 15)
        Me.Label11.TabIndex = 259
        Me.Label11.Text = "1"
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Location = New System.Drawing.Point(640, 16)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(15, 15)
        Me.Label12.TabIndex = 260
        Me.Label12.Text = "0"
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Location = New System.Drawing.Point(656, 16)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(15, 15)
        Me.Label13.TabIndex = 261
        Me.Label13.Text = "2"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(496, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(15, 15)
        Me.Label4.TabIndex = 262
        Me.Label4.Text = "1"
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(568, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(15, 15)
        Me.Label14.TabIndex = 263
        Me.Label14.Text = "0"
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(640, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(15, 15)
        Me.Label15.TabIndex = 264
        Me.Label15.Text = "2"
        '
        'aktualisiere
        '
        Me.aktualisiere.BackColor = System.Drawing.Color.SpringGreen
        Me.aktualisiere.Cursor = System.Windows.Forms.Cursors.Hand
        Me.aktualisiere.Image = CType(resources.GetObject("aktualisiere.Image"), System.Drawing.Image)
        Me.aktualisiere.Location = New System.Drawing.Point(16, 8)
        Me.aktualisiere.Name = "aktualisiere"
        Me.aktualisiere.Size = New System.Drawing.Size(40, 23)
        Me.aktualisiere.TabIndex = 265
        Me.aktualisiere.UseVisualStyleBackColor = False
        '
        'Tippumbau
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(920, 509)
        Me.Controls.Add(Me.aktualisiere)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Panel45)
        Me.Controls.Add(Me.Panel44)
        Me.Controls.Add(Me.Panel43)
        Me.Controls.Add(Me.Panel42)
        Me.Controls.Add(Me.Panel41)
        Me.Controls.Add(Me.Panel40)
        Me.Controls.Add(Me.Panel39)
        Me.Controls.Add(Me.Panel38)
        Me.Controls.Add(Me.Panel37)
        Me.Controls.Add(Me.Panel36)
        Me.Controls.Add(Me.Panel35)
        Me.Controls.Add(Me.Panel34)
        Me.Controls.Add(Me.Panel33)
        Me.Controls.Add(Me.Panel32)
        Me.Controls.Add(Me.Panel31)
        Me.Controls.Add(Me.Panel30)
        Me.Controls.Add(Me.Panel29)
        Me.Controls.Add(Me.Panel28)
        Me.Controls.Add(Me.Panel27)
        Me.Controls.Add(Me.Panel26)
        Me.Controls.Add(Me.Panel25)
        Me.Controls.Add(Me.Panel24)
        Me.Controls.Add(Me.Panel23)
        Me.Controls.Add(Me.Panel22)
        Me.Controls.Add(Me.Panel21)
        Me.Controls.Add(Me.Panel20)
        Me.Controls.Add(Me.Panel19)
        Me.Controls.Add(Me.Panel18)
        Me.Controls.Add(Me.Panel17)
        Me.Controls.Add(Me.Panel16)
        Me.Controls.Add(Me.Panel15)
        Me.Controls.Add(Me.Panel14)
        Me.Controls.Add(Me.Panel13)
        Me.Controls.Add(Me.Panel12)
        Me.Controls.Add(Me.Panel11)
        Me.Controls.Add(Me.Panel10)
        Me.Controls.Add(Me.Panel9)
        Me.Controls.Add(Me.Panel8)
        Me.Controls.Add(Me.Panel7)
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PictureBox15)
        Me.Controls.Add(Me.PictureBox14)
        Me.Controls.Add(Me.PictureBox13)
        Me.Controls.Add(Me.PictureBox12)
        Me.Controls.Add(Me.PictureBox11)
        Me.Controls.Add(Me.PictureBox10)
        Me.Controls.Add(Me.PictureBox9)
        Me.Controls.Add(Me.PictureBox8)
        Me.Controls.Add(Me.PictureBox7)
        Me.Controls.Add(Me.PictureBox6)
        Me.Controls.Add(Me.PictureBox5)
        Me.Controls.Add(Me.PictureBox4)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox1)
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
        Me.Controls.Add(Me.TextBox17)
        Me.Controls.Add(Me.TBAnzahlReihen2)
        Me.Controls.Add(Me.Button46)
        Me.Controls.Add(Me.ListBox2)
        Me.Controls.Add(Me.ListBox1)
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
        Me.Controls.Add(Me.Panel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Tippumbau"
        Me.Text = "Tippumbau"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        Me.Panel8.ResumeLayout(False)
        Me.Panel9.ResumeLayout(False)
        Me.Panel10.ResumeLayout(False)
        Me.Panel11.ResumeLayout(False)
        Me.Panel12.ResumeLayout(False)
        Me.Panel13.ResumeLayout(False)
        Me.Panel14.ResumeLayout(False)
        Me.Panel15.ResumeLayout(False)
        Me.Panel16.ResumeLayout(False)
        Me.Panel17.ResumeLayout(False)
        Me.Panel18.ResumeLayout(False)
        Me.Panel19.ResumeLayout(False)
        Me.Panel20.ResumeLayout(False)
        Me.Panel21.ResumeLayout(False)
        Me.Panel22.ResumeLayout(False)
        Me.Panel23.ResumeLayout(False)
        Me.Panel24.ResumeLayout(False)
        Me.Panel25.ResumeLayout(False)
        Me.Panel26.ResumeLayout(False)
        Me.Panel27.ResumeLayout(False)
        Me.Panel28.ResumeLayout(False)
        Me.Panel29.ResumeLayout(False)
        Me.Panel30.ResumeLayout(False)
        Me.Panel31.ResumeLayout(False)
        Me.Panel32.ResumeLayout(False)
        Me.Panel33.ResumeLayout(False)
        Me.Panel34.ResumeLayout(False)
        Me.Panel35.ResumeLayout(False)
        Me.Panel36.ResumeLayout(False)
        Me.Panel37.ResumeLayout(False)
        Me.Panel38.ResumeLayout(False)
        Me.Panel39.ResumeLayout(False)
        Me.Panel40.ResumeLayout(False)
        Me.Panel41.ResumeLayout(False)
        Me.Panel42.ResumeLayout(False)
        Me.Panel43.ResumeLayout(False)
        Me.Panel44.ResumeLayout(False)
        Me.Panel45.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
